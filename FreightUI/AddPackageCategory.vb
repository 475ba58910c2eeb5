' Lists, adds, edits and deletes package category records through the packageCategory class from
' LansaVex. The caption of btnAdd acts as the mode: Add or Edit unlocks pnlMain and switches the
' caption to Save or Update, and the next click runs saveInfo or updateInfo, which set the caption
' back to Add on success. Each btnAdd click ends by reloading the list. Clicking a row copies its
' name and id into the text box and lblId, which updateInfo and deleteInfo read back. The worker
' timer clears the status labels on its next tick and stops itself.
Imports LansaVex
Public Class AddPackageCategory
    
    ''' <summary>
    ''' Shows or clears the error icon on the text box. A name of only spaces counts as empty, and
    ''' an empty message removes the icon.
    ''' </summary>
    Private Sub myerrors()
        If txtpackageCategory.Text.Trim = "" Then
            ErrorProvider1.SetError(txtpackageCategory, "Please enter container type")
        Else
            ErrorProvider1.SetError(Me.txtpackageCategory, "")
        End If
    End Sub
    
    Private Sub saveInfo()
        myerrors()
        ' Save and update check the trimmed text again after myerrors. A blank name never reaches
        ' the data call; only the status label changes, and the form stays in Save mode.
        If txtpackageCategory.Text.Trim = "" Then
            lblSaveResults.Text = "Please Enter Container Type"
        Else
            Dim mypackageCategory As New LansaVex.packageCategory(0, "")
            ' The name is stored trimmed and upper-cased, so "  box " is saved as "BOX".
            mypackageCategory.packageCategoryname = txtpackageCategory.Text.ToUpper.Trim
            If mypackageCategory.addpackageCategory() Then
                lblSaveResults.Text = "Save Successful"
            Else
                lblSaveResults.Text = "Save Unsuccessful"
            End If
            ' Starting worker here makes the result message disappear on the timer's next tick.
            ' The form then returns to its locked Add state with the list enabled.
            worker.Start()
            cleaner()
            pnlMain.Enabled = False
            lvResults.Enabled = True
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
        End If
    End Sub
    Private Sub select_packageCategory()
        ' count picks the wording: one row gives "1 Record Found"; zero or two give "0 Records
        ' Found" or "2 Records Found".
        Dim count As Integer = 0
        Dim mypackageCategory As New packageCategory(0, "")
        lvResults.Items.Clear()
        Dim mycategories As ArrayList = mypackageCategory.selectpackageCategories()
        For Each eachcategory As packageCategory In mycategories
            ' Each row shows the name with image index 173 and keeps the id in the second column,
            ' which lvResults_Click copies into lblId.
            Dim item As New ListViewItem(eachcategory.packageCategoryname.ToString, 173)
            item.SubItems.Add(eachcategory.packageCategoryid.ToString)
            lvResults.Items.Add(item)
            count += 1
        Next
        If count = 1 Then
            lblResults.Text = 1 & " Record Found"
        Else
            lblResults.Text = count & " Records Found"
        End If
        worker.Start()
    End Sub
    Private Sub updateInfo()
        myerrors()
        If txtpackageCategory.Text.Trim = "" Then
            lblSaveResults.Text = "Please Enter Container Type"
        Else
            Dim mypackageCategory As New packageCategory(0, "")
            ' The id comes from lblId, which lvResults_Click fills. CInt throws if the label does
            ' not hold a number.
            mypackageCategory.packageCategoryid = CInt(lblId.Text)
            mypackageCategory.packageCategoryname = txtpackageCategory.Text.ToUpper.Trim
            If mypackageCategory.editpackageCategory() Then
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
        End If
    End Sub

    Private Sub deleteInfo()
        Try
            Dim mypackageCategory As New packageCategory(0, "")
            mypackageCategory.packageCategoryid = CInt(lblId.Text)
            ' Only a return of exactly 1 counts as success here, while add and edit return a
            ' Boolean. Any exception from the delete or the reload is shown in a message box.
            If mypackageCategory.deletepackageCategory() = 1 Then
                lblSaveResults.Text = "Delete Successful"
            Else
                lblSaveResults.Text = "Delete Unsuccessful"
            End If
            lvResults.Enabled = True
            cleaner()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False
            ' The list is reloaded after a delete, so the remaining categories stay listed.
            Me.select_packageCategory()
        Catch ex As Exception
            lblSaveResults.Text = "Delete Unsuccessful"
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Delete Error")

        End Try
    End Sub

    Private Sub cleaner()
        txtpackageCategory.Text = ""
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The caption text, ampersand access key included, selects the action. Any caption set
        ' elsewhere must match these cases exactly.
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtpackageCategory.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtpackageCategory.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()
        End Select
        ' The list reloads after every branch, even when only entering Add or Edit mode, and this
        ' restarts the worker timer.
        Me.select_packageCategory()
    End Sub

    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Any caption other than Exit means an add or edit is open, so it is cancelled without
        ' saving and the form is reset.
        Select Case btnExit.Text = "E&xit"
            Case True
                Me.Close()
            Case False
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

    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            ' With no selected item, SelectedItems(0) throws and the empty Catch skips the rest,
            ' so the captions and delete button stay unchanged.
            With lvResults.SelectedItems(0)
                txtpackageCategory.Text = .Text
                lblId.Text = .SubItems(1).Text

            End With
            btnDelete.Enabled = True
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Only Yes leads to deleteInfo; No does nothing.
        Dim answer As Integer = MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Deleteion Confirmation")
        Select Case answer
            Case MsgBoxResult.Yes
                deleteInfo()
            Case MsgBoxResult.No
        End Select
    End Sub

    ''' <summary>
    ''' Goes straight to Update mode and skips the Edit step; the text box and lblId hold whatever
    ''' the Click handler last copied from a row.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            txtpackageCategory.Focus()
            btnExit.Text = "&Cancel"
            lvResults.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills the list once when the form opens and shows any data error in a message box.
    ''' </summary>
    Private Sub UIpackageCategory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.select_packageCategory()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Load Error")

        End Try
    End Sub

    ''' <summary>
    ''' Reloads the full list and ignores any error.
    ''' </summary>
    Private Sub lnkLoadAll_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            Me.select_packageCategory()
        Catch ex As Exception

        End Try
    End Sub

End Class
