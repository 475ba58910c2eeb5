' Lets the user list, add, rename and delete car type records, using the LansaVex cartype class
' for every data call. The captions of btnAdd and btnExit act as the form's mode: the click
' handlers branch on that text, and each action sets it again. A row clicked in lvResults fills
' txtCarType and lblId, and lblId is what updateInfo and deleteInfo send back. Each worker.Start
' makes the next worker tick blank both status labels.
Imports LansaVex

Public Class addcartype
    ''' <summary>
    ''' An empty name stops here with a label message and an error icon. A failed add returns early
    ''' and keeps the Save/Cancel mode so the user can retry, while a successful add goes back to
    ''' browse mode.
    ''' </summary>
    Private Sub saveInfo()
        Dim new_carttype As LansaVex.cartype
        If txtCarType.Text = "" Then
            lblSaveResults.Text = "Please enter car make"
            worker.Start()
            ErrorProvider1.SetError(txtCarType, "Please enter car make")
        Else
            ErrorProvider1.SetError(txtCarType, "")
            ' The constructor gets 0 and an empty string, and only name is set before addcartype
            ' runs.
            new_carttype = New LansaVex.cartype(0, "")
            new_carttype.name = txtCarType.Text
            If new_carttype.addcartype = True Then
                lblSaveResults.Text = "Save Successful"
            Else
                lblSaveResults.Text = "Save Unsuccessful"
                worker.Start()
                Exit Sub
            End If
            worker.Start()
            cleaner()
            pnlMain.Enabled = False
            lvResults.Enabled = True
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
        End If
    End Sub
    ''' <summary>
    ''' Each row shows the name as its text and keeps the id in subitem 1. lvResults_Click later
    ''' copies that id into lblId.
    ''' </summary>
    Private Sub select_cartype()
        Dim result As ArrayList
        Dim totalRows As Integer
        totalRows = 0
        Dim mycartype = New LansaVex.cartype(0, "")
        lvResults.Items.Clear()
        result = mycartype.selectcartype
        ' selectcartype has already shown its error when it returns Nothing.
        If result Is Nothing Then Exit Sub
        For Each acartype As LansaVex.cartype In result
            ' The 173 is an image index into the list view's image list.
            Dim myItem As New ListViewItem(acartype.name.ToString, 173)
            myItem.SubItems.Add(acartype.cartypeid.ToString)
            lvResults.Items.Add(myItem)
            totalRows += 1
        Next
        ' For example, one row gives "1 Record Found", while zero or three rows give "0 Records
        ' Found" or "3 Records Found".
        If totalRows = 1 Then
            lblResults.Text = 1 & " Record Found"
        Else
            lblResults.Text = totalRows & " Records Found"
        End If
        worker.Start()
    End Sub
    ''' <summary>
    ''' This returns to browse mode whether editcartype succeeds or not. Only an empty name keeps
    ''' the form in edit mode.
    ''' </summary>
    Private Sub updateInfo()
        If txtCarType.Text = "" Then
            lblSaveResults.Text = "Please enter car make"
            worker.Start()
            ErrorProvider1.SetError(txtCarType, "Please enter car make")
            Exit Sub
        End If
        ErrorProvider1.SetError(txtCarType, "")
        Dim edit_cartype As New LansaVex.cartype(0, "")
        ' lblId holds the text copied from subitem 1 of the row last clicked.
        Dim mycartypeid As Integer = CInt(lblId.Text)
        edit_cartype.cartypeid = mycartypeid
        edit_cartype.name = txtCarType.Text
        If edit_cartype.editcartype = True Then
            lblSaveResults.Text = "Update Successful"
        Else
            lblSaveResults.Text = "Update Unsuccessful"
        End If
        lvResults.Enabled = True
        worker.Start()
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
    End Sub
    ''' <summary>
    ''' Only a return value of 1 sets the success message, and any other value leaves the label as
    ''' it was.
    ''' </summary>
    Private Sub deleteInfo()
        Dim new_carttype As New LansaVex.cartype(0, "")
        Dim mycartypeid As Integer = CInt(lblId.Text)
        new_carttype.cartypeid = mycartypeid
        Dim result As Integer = new_carttype.deletecartype
        If result = 1 Then
            lblSaveResults.Text = "Delete Successful"
        End If
        lvResults.Enabled = True
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        ' The list is reloaded after a delete, so the remaining car types stay listed.
        select_cartype()
    End Sub
    Private Sub cleaner()
        txtCarType.Text = ""
    End Sub
    ''' <summary>
    ''' The caption chooses the action. "&amp;Add" and "&amp;Edit" enter edit mode and disable the
    ''' list so the selection cannot change mid-edit. "&amp;Save" and "&amp;Update" write the
    ''' record.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtCarType.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtCarType.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()
        End Select
        ' The list is reloaded after every branch, including the ones that only switch mode.
        select_cartype()
    End Sub
    ''' <summary>
    ''' Each tick blanks both labels and then stops the timer, so every Start causes a single
    ''' clearing.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub
    ''' <summary>
    ''' The "E&amp;xit" caption closes the form. Any other caption acts as Cancel: it empties the
    ''' text box and restores browse mode, but lblId keeps its value.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Select Case btnExit.Text
            Case "E&xit"
                Me.Close()
            Case Else
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvResults.Enabled = True
                btnDelete.Enabled = False
        End Select
    End Sub
    Private Sub tmrSearcher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSearcher.Tick
        tmrSearcher.Stop()
    End Sub
    ''' <summary>
    ''' SelectedItems.Item(0) throws when nothing is selected, and the empty Catch ignores that
    ''' case. Delete is enabled only when ModMain.UserGroup is "Admin".
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            With lvResults.SelectedItems.Item(0)
                txtCarType.Text = .Text
                lblId.Text = (.SubItems(1)).Text
            End With
            If ModMain.UserGroup = "Admin" Then
                btnDelete.Enabled = True
            End If
            ' With the "&Edit" caption, the next btnAdd click enters edit mode, which then becomes
            ' "&Update".
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception
        End Try
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim response As Integer = MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo + MsgBoxStyle.Question, _
                                         "Deleteion Confirmation")
        If response = MsgBoxResult.Yes Then
            deleteInfo()
        End If
    End Sub
    ''' <summary>
    ''' A double-click goes straight to Update mode, relying on the Click event before it to have
    ''' loaded the row.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        pnlMain.Enabled = True
        btnAdd.Text = "&Update"
        txtCarType.Focus()
        btnExit.Text = "&Cancel"
        lvResults.Enabled = False
    End Sub
    ''' <summary>
    ''' Errors during the first load are swallowed, so the form still opens.
    ''' </summary>
    Private Sub UIcartype_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            select_cartype()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        If e.KeyCode = Keys.Delete Then
            ' PerformClick routes the key press through the confirmation dialog in
            ' btnDelete_Click.
            btnDelete.PerformClick()
        End If
        ' Reloading on Up and Down keeps the text box and lblId in step with keyboard selection.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvResults_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' This reloads the full list on demand, ignoring any error.
    ''' </summary>
    Private Sub lnkLoadAll_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            select_cartype()
        Catch ex As Exception

        End Try
    End Sub
End Class
