' Runs a Windows form for listing, adding, renaming and deleting account categories through the
' accountcategory class. The caption of btnAdd doubles as the form's mode, and the click handlers
' switch it between Add, Save, Edit and Update. Picking a list row copies the category name into
' the text box and its id into lblId, which updateInfo and deleteInfo then read. After each status
' message, the worker timer is started so the message is cleared on its next tick.
Imports LansaVex
Public Class UIAccountCategorySetup

#Region "Save And Update"
    Private Sub saveInfo()
        ' An empty name stops the save, shows the message in two places and leaves the form in
        ' Save mode.
        If txtAccountCategory.Text = "" Then
            lblSaveResults.Text = "Please enter category name"
            worker.Start()
            ErrorProvider1.SetError(txtAccountCategory, "Please enter category name")
        Else
            ErrorProvider1.SetError(txtAccountCategory, "")
            Dim c As New accountcategory(0, "")
            c.accountCategoryName = txtAccountCategory.Text
            ' On failure the routine exits before cleaner, so the panel stays enabled and the
            ' caption stays "&Save" for another try.
            If c.addaccountcategory() Then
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

    Private Sub select_accountcategory()
        Dim tally As Integer = 0
        Dim category As New accountcategory(0, "")
        lvResults.Items.Clear()
        ' Each record becomes one row whose main text is the name and whose first subitem is the
        ' id. lvResults_Click reads the id back from SubItems(1), so the order of these columns
        ' matters.
        Dim listOfRecords As ArrayList = category.selectaccountcategory()
        For Each b As accountcategory In listOfRecords
            Dim lvItm As ListViewItem
            lvItm = New ListViewItem(b.accountCategoryName.ToString, 173)
            lvItm.SubItems.Add(b.accountcategoryid.ToString)
            lvResults.Items.Add(lvItm)
            tally += 1
        Next
        ' Singular only for exactly one row: 1 gives "1 Record Found", while 0 or 3 give "0
        ' Records Found" and "3 Records Found".
        If tally = 1 Then
            lblResults.Text = 1 & " Record Found"
        Else
            lblResults.Text = tally & " Records Found"
        End If

        worker.Start()
    End Sub

    Private Sub updateInfo()
        Dim c As New accountcategory(0, "")
        If txtAccountCategory.Text = "" Then
            lblSaveResults.Text = "Please enter category name"
            worker.Start()
            ErrorProvider1.SetError(txtAccountCategory, "Please enter category name")
            Exit Sub
        End If
        ErrorProvider1.SetError(txtAccountCategory, "")
        ' lblId holds the id copied from the selected row by lvResults_Click, and CInt turns that
        ' text back into an integer.
        c.accountcategoryid = CInt(lblId.Text)
        c.accountCategoryName = txtAccountCategory.Text
        If c.editaccountcategory() Then
            lblSaveResults.Text = "Update Successful"

        Else
            lblSaveResults.Text = "Update Unsuccessful"
        End If
        ' Success and failure both end here, returning the form to browse mode with Add and Exit
        ' captions.
        lvResults.Enabled = True
        worker.Start()
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
    End Sub

    Private Sub deleteInfo()
        Dim c As New accountcategory(0, "")
        c.accountcategoryid = CInt(lblId.Text)

        Dim result As Integer = c.deleteaccountcategory()
        ' Only a return value of exactly 1 sets a message; any other value leaves lblSaveResults
        ' as it was.
        If result = 1 Then
            lblSaveResults.Text = "Delete Successful"
        End If
        lvResults.Enabled = True
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        ' The list is reloaded after a delete, so the remaining categories stay listed.
        select_accountcategory()
    End Sub

    Private Sub cleaner()
        txtAccountCategory.Text = ""
    End Sub

#End Region

#Region "Click events and Function Calls"
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The match is on the exact caption, ampersand included, so changing any caption text here
        ' or elsewhere breaks the mode switch.
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtAccountCategory.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtAccountCategory.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()
        End Select
        ' This runs after every branch, including the first press of Add or Edit, so the list is
        ' reloaded and the worker timer restarted each time.
        select_accountcategory()
    End Sub

    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        ' Both status labels are cleared once and the timer stops itself, so each message stays
        ' visible for one timer interval.
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Any caption other than "E&xit" means Cancel, which drops the typed text without saving
        ' and returns to browse mode.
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

    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            ' When no row is selected, Item(0) throws, and the Catch leaves the form unchanged.
            With lvResults.SelectedItems.Item(0)
                txtAccountCategory.Text = .Text
                lblId.Text = .SubItems(1).Text
            End With

            btnDelete.Enabled = True
            ' Only the caption changes here. The panel stays disabled until Edit is pressed, which
            ' then turns the caption into "&Update".
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Deleteion Confirmation") = MsgBoxResult.Yes Then
            deleteInfo()
        End If
    End Sub

    Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        pnlMain.Enabled = True
        ' Goes straight to Update mode and relies on the row's fields having already been loaded
        ' by lvResults_Click.
        btnAdd.Text = "&Update"
        txtAccountCategory.Focus()
        btnExit.Text = "&Cancel"
        lvResults.Enabled = False
    End Sub

    Private Sub UIaccountcategory_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            select_accountcategory()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lvResults_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        If e.KeyCode = Windows.Forms.Keys.Delete Then
            ' Going through the button keeps the Delete key behind the same confirmation box.
            btnDelete.PerformClick()
        End If
        ' KeyUp fires after the arrow key has moved the selection, so rerunning the click handler
        ' loads the newly selected row.
        If e.KeyCode = Windows.Forms.Keys.Up Or e.KeyCode = Windows.Forms.Keys.Down Then
            lvResults_Click(sender, e)
        End If
    End Sub

    Private Sub lnkLoadAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            select_accountcategory()
        Catch ex As Exception
        End Try
    End Sub

#End Region

End Class
