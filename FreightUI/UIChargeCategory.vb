' Runs a window for listing, adding, renaming and deleting charge categories through the
' ChargeCategory class. The captions of btnAdd and btnExit act as the form's mode: btnAdd_Click
' reads its own caption to choose between unlocking the edit panel and saving, and btnExit_Click
' reads its caption to choose between closing and cancelling. Every path that ends an edit resets
' both captions, locks pnlMain, re-enables the list and reloads it. The worker timer is started
' after a status message is shown and clears both status labels on its first tick.
Imports LansaVex
Public Class UIChargeCategory

    Private Sub saveInfo()
        ' An empty name leaves the form in Save mode with the panel still enabled, so the user can
        ' type a name and press Save again.
        If txtChargeCategory.Text = "" Then
            lblSaveResults.Text = "Please enter category name"
            worker.Start()
            ErrorProvider1.SetError(txtChargeCategory, "Please enter category")
            Exit Sub
        End If
        ErrorProvider1.SetError(txtChargeCategory, "")

        Dim category As New ChargeCategory(0, "")
        category.ChargeCategoryName = Me.txtChargeCategory.Text()
        ' On failure the method exits before the reset below, so the typed name and Save mode are
        ' kept for a retry.
        If category.addChargeCategory() = True Then
            lblSaveResults.Text = "Save Successful"

        Else
            lblSaveResults.Text = "Save Unsuccessful"
            worker.Start()
            Exit Sub
        End If

        worker.Start()
        Me.cleaner()
        Me.pnlMain.Enabled = False 'disable or freeze pnlMain to stop editing
        lvResults.Enabled = True
        Me.btnAdd.Text = "&Add"
        Me.btnExit.Text = "E&xit"

    End Sub

    ''' <summary>
    ''' Refills lvResults from the stored categories: each row's text is the name and SubItems(1)
    ''' holds the id, which lvResults_Click copies into lblId. Any exception is swallowed, which
    ''' leaves the list cleared or partly filled and sets no count.
    ''' </summary>
    Private Sub select_ChargeCategory()
        Dim loopCount As Integer = 0
        Dim arrListChargeCategory As ArrayList
        Dim category As New ChargeCategory(0, "")
        Me.lvResults.Items.Clear()

        Try
            arrListChargeCategory = category.selectChargeCategory()
            Dim lvItem As ListViewItem

            For Each obj As ChargeCategory In arrListChargeCategory
                lvItem = New ListViewItem(obj.ChargeCategoryName.ToString(), 173)
                lvItem.SubItems.Add(obj.ChargeCategoryid.ToString())
                lvResults.Items.Add(lvItem)
                loopCount += 1
            Next

            ' Picks singular or plural wording: 1 gives "1 Record Found", while 0 or 3 give "0
            ' Records Found" or "3 Records Found".
            If loopCount = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = loopCount & " Records Found"

            End If
            worker.Start()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub updateInfo()
        If txtChargeCategory.Text = "" Then
            lblSaveResults.Text = "Please enter category name"
            worker.Start()
            ErrorProvider1.SetError(txtChargeCategory, "Please enter category")
            Exit Sub
        End If
        ErrorProvider1.SetError(txtChargeCategory, "")

        Dim category As New ChargeCategory(0, "")
        ' lblId holds the id of the row last picked in lvResults_Click, so that row is the one
        ' renamed.
        category.ChargeCategoryid = CInt(lblId.Text())
        category.ChargeCategoryName = Me.txtChargeCategory.Text()


        If category.editChargeCategory() = True Then
            lblSaveResults.Text = "Update Successful"

        Else
            lblSaveResults.Text = "Update Unsuccessful"
        End If

        ' Unlike saveInfo, the form is reset whether or not the update succeeded.
        lvResults.Enabled = True
        worker.Start()
        Me.cleaner()
        Me.pnlMain.Enabled = False 'disable or freeze pnlMain to stop editing
        Me.btnAdd.Text = "&Add"
        Me.btnExit.Text = "E&xit"
        btnDelete.Enabled = False

    End Sub

    Private Sub deleteInfo()
        Dim category As New ChargeCategory(0, "")
        category.ChargeCategoryid = CInt(lblId.Text())

        ' deleteChargeCategory returns a number, and only a result of exactly 1 shows the success
        ' message.
        If category.deleteChargeCategory() = 1 Then
            lblSaveResults.Text = "Delete Successful"

        End If

        lvResults.Enabled = True
        Me.cleaner()
        Me.pnlMain.Enabled = False 'disable or freeze pnlMain to stop editing
        Me.btnAdd.Text = "&Add"
        Me.btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        ' The list is reloaded after a delete, so the remaining categories stay listed.
        select_ChargeCategory()

    End Sub

    Private Sub cleaner()
        txtChargeCategory.Text = ""
    End Sub
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Add and Edit only unlock the panel and switch the caption, while Update and Save write
        ' to storage.
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True 'activate pnlmain in order to put in values
                btnAdd.Text = "&Save"
                txtChargeCategory.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Edit"
                pnlMain.Enabled = True 'activate pnlmain in order to put in values
                btnAdd.Text = "&Update"
                txtChargeCategory.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()

        End Select

        ' Runs after every case, so the list is reloaded even when only entering Add or Edit mode.
        select_ChargeCategory()
    End Sub

    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        ' Stopping here makes each worker.Start a single delayed clearing of the status labels.
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Exit closes the form, while Cancel drops any typed text and returns to browsing without
        ' saving.
        Select Case btnExit.Text() = "E&xit"
            Case True
                Me.Close()
            Case False
                Me.cleaner()
                Me.pnlMain.Enabled = False
                Me.btnAdd.Text = "&Add"
                Me.btnExit.Text = "E&xit"
                lvResults.Enabled = True
                btnDelete.Enabled = False
        End Select
    End Sub

    Private Sub tmrSearcher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSearcher.Tick
        tmrSearcher.Stop()
    End Sub

    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            Dim lstItem As ListViewItem

            ' SelectedItems(0) throws when no row is selected; the empty Catch makes such a click
            ' do nothing.
            lstItem = lvResults.SelectedItems(0)
            txtChargeCategory.Text = lstItem.Text
            lblId.Text = lstItem.SubItems(1).Text
            lstItem = Nothing

            btnDelete.Enabled = True
            ' Setting Edit means the next Add click unlocks the panel rather than saving.
            Me.btnAdd.Text = "&Edit"
            Me.btnExit.Text = "&Cancel"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Deleteion Confirmation") = MsgBoxResult.Yes Then
            Me.deleteInfo()
        End If
    End Sub

    Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        ' Enters Update mode directly, relying on the click that precedes the double-click to have
        ' loaded the row's name and id.
        pnlMain.Enabled = True
        btnAdd.Text = "&Update"
        txtChargeCategory.Focus()
        btnExit.Text = "&Cancel"
        lvResults.Enabled = False
    End Sub

    Private Sub UIChargeCategory_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            select_ChargeCategory()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        If e.KeyCode = Keys.Delete Then
            ' PerformClick does nothing while btnDelete is disabled, so the Delete key only
            ' deletes after a row has been picked.
            btnDelete.PerformClick()
        End If
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            ' Arrow keys move the selection, so the click handler is reused to load the newly
            ' selected row.
            lvResults_Click(sender, e)
        End If
    End Sub

    Private Sub lnkLoadAll_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            select_ChargeCategory()
        Catch ex As Exception

        End Try
    End Sub
End Class
