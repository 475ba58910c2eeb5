' Package type records go through the packagetype class. saveInfo, updateInfo and deleteInfo each
' build a packagetype from txtname or the id held in lblId, call its add, edit or delete method,
' and report the outcome in lblSaveResults. Each then refills the list and returns the form to its
' idle state through reset. Selecting a row copies its name and id into those fields, where
' updateInfo and deleteInfo read them. fill_Listview and reset start the worker timer, whose tick
' blanks the result labels, so messages clear after one interval.
Imports LansaVex
''' <summary>
''' Lists, adds, edits and deletes package types. The btnAdd and btnExit captions hold the form's
''' mode, as in AddPort. A saved name is left in NewBillofLading for the calling form.
''' </summary>
Public Class AddPackageType
    Private Sub saveInfo()
        If txtname.Text.Trim = "" Then
            MsgBox("Please enter the package type", MsgBoxStyle.Exclamation, "Value Required")
            txtname.Focus()
            Exit Sub
        End If
        ' The name is trimmed and upper-cased, so " box " is stored as "BOX". Id 0 marks a new
        ' record.
        Dim p As New packagetype(0, txtname.Text.Trim.ToUpper)
        ' This is set before the add call, so NewBillofLading holds the name even when the save
        ' fails.
        NewBillofLading = p.packagetypename
        If p.addpackagetype Then
            lblSaveResults.Text = "Save Successful"
        Else
            lblSaveResults.Text = "Save Unsuccessful"
        End If
        ' The saved name is passed as the search value when the list is refilled.
        fill_Listview(p.packagetypename)
        reset()
    End Sub
    Private Sub updateInfo()
        If txtname.Text.Trim = "" Then
            MsgBox("Please enter the package type", MsgBoxStyle.Exclamation, "Value Required")
            txtname.Focus()
            Exit Sub
        End If
        ' lblId holds "0" after reset, or the id of the selected row. CInt throws if the text is
        ' not numeric.
        Dim p As New packagetype(CInt(lblId.Text), txtname.Text.Trim.ToUpper)
        If p.editpackagetype Then
            lblSaveResults.Text = "Update Successful"
        Else
            lblSaveResults.Text = "Update Unsuccessful"
        End If
        fill_Listview(p.packagetypename)
        reset()
    End Sub
    Private Sub deleteInfo()
        Dim p As New packagetype(CInt(lblId.Text))
        ' A result of zero counts as failure, and any other value counts as success.
        If p.deletepackagetype = 0 Then
            lblSaveResults.Text = "Delete Unsuccessful"
        Else
            lblSaveResults.Text = "Delete Successful"
        End If
        fill_Listview(" ")
        reset()
    End Sub
    Private Sub fill_Listview(ByVal value As String)
        Dim i As Integer = 0
        lvResults.Items.Clear()
        Dim tlist As ArrayList = New packagetype().searchpackagetype(value)
        ' A Nothing result becomes an empty list, so the loop adds no rows and the label reads "0
        ' Records Found".
        If tlist Is Nothing Then tlist = New ArrayList
        For Each p As packagetype In tlist
            Dim lv1 As New ListViewItem(p.packagetypename)
            lv1.SubItems.Add(p.packagetypeid.ToString)
            lv1.Tag = p
            lvResults.Items.Add(lv1)
            i += 1
        Next
        ' i counts the rows added, giving "1 Record Found" for one row and, for example, "3
        ' Records Found" for three.
        If i = 1 Then
            lblResults.Text = 1 & " Record Found"
        Else
            lblResults.Text = i & " Records Found"
        End If
        worker.Start()
    End Sub
    Private Sub reset()
        txtname.Text = ""
        lblId.Text = "0"
        ' The name stays locked until Add or Edit enables pnlMain again.
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        lvResults.Enabled = True
        txtSearcher.Enabled = True
        btnLoadAll.Enabled = True
        worker.Start()
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The cases include the ampersand access-key marker, so they must match the captions
        ' exactly, including the one set by lvResults_Click.
        Select Case btnAdd.Text
            Case "&Add"
                txtname.Text = ""
                lblId.Text = "0"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                txtSearcher.Enabled = False
                btnLoadAll.Enabled = False
                txtname.Focus()
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                txtname.Focus()
            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()
        End Select
    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Any other caption means an add or edit is pending, and reset discards it.
        If btnExit.Text = "E&xit" Then
            Me.Close()
        Else
            reset()
        End If
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", vbYesNo + vbQuestion, "Deletion Confirmation") = MsgBoxResult.Yes Then
            ' Exceptions from the delete path, such as a failed CInt, are shown in a message box
            ' instead of escaping the handler.
            Try
                deleteInfo()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click
        If lvResults.SelectedItems.Count = 0 Then Exit Sub
        With lvResults.SelectedItems(0)
            txtname.Text = .Text
            ' Sub-item 1 holds the id that fill_Listview added after the name.
            lblId.Text = .SubItems(1).Text
        End With
        ' As in AddPort, only the Admin and Accounts groups may delete.
        btnDelete.Enabled = UserGroup = "Admin" Or UserGroup = "Accounts"
        ' This sends the next btnAdd click to the "&Edit" case.
        btnAdd.Text = "&Edit"
        btnExit.Text = "&Cancel"
    End Sub
    Private Sub btnLoadAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadAll.Click
        fill_Listview(txtSearcher.Text.Trim)
    End Sub
    Private Sub txtSearcher_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSearcher.KeyUp
        ' Enter in the search box runs the same search as the Load All button.
        If e.KeyCode = Keys.Enter Then btnLoadAll.PerformClick()
    End Sub
    Private Sub worker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        ' Stopping the timer makes each Start clear the labels once.
        worker.Stop()
    End Sub
    Private Sub AddPackageType_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        fill_Listview(" ")
    End Sub
End Class
