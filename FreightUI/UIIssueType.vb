''' <summary>
''' Lists issue types in lvResults and lets the user add, edit and delete them through
''' LansaVex.issuetype objects. The captions of btnAdd and btnExit hold the form's mode: "&amp;Add"
''' or "&amp;Edit" unlock pnlMain and switch btnAdd to "&amp;Save" or "&amp;Update", which then call
''' saveInfo or updateInfo. Each of these paths ends with btnAdd back at "&amp;Add" and btnExit at
''' "E&amp;xit". Selecting a row copies its name into txtissuetype and its id into lblId, and those
''' two controls are what update and delete read. After an action the list is reloaded, and the
''' worker timer later clears the status labels.
''' </summary>
Public Class UIIssueType
    Private Sub saveInfo()

        ' When the name is blank this returns early, so the panel stays enabled and the captions
        ' stay at "&Save", letting the user correct the entry.
        If Not issueTypeEntered() Then Return

        Dim testobj As New LansaVex.issuetype(0, "")
        testobj.name = txtissuetype.Text
        If testobj.addissuetype = True Then
            lblSaveResults.Text = "Save Successful"
        Else
            lblSaveResults.Text = "Save Unsuccessful"
        End If
        ' Starting worker makes tmrWk_Tick clear the result message on its first tick.
        worker.Start()
        ' These steps return the form to browse mode, matching what btnExit does on cancel.
        cleaner()

        pnlMain.Enabled = False
        lvResults.Enabled = True
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"

    End Sub
    Private Sub select_issuetype()
        Dim counter As Integer = 0
        Dim col As System.Collections.ArrayList
        Dim testobj As New LansaVex.issuetype(0, "")
        lvResults.Items.Clear()
        col = testobj.selectissuetype
        For Each a As LansaVex.issuetype In col
            ' The name becomes the item text and the id goes in SubItems(1), the layout that
            ' lvResults_Click reads back.
            Dim lvItm As New ListViewItem(a.name.ToString, 173)
            lvItm.SubItems.Add(a.issuetypeid.ToString)
            lvResults.Items.Add(lvItm)
            counter += 1
        Next
        ' This picks the singular form only for one record, so 1 shows "1 Record Found" and 0
        ' shows "0 Records Found".
        If counter = 1 Then
            lblResults.Text = 1 & " Record Found"
        Else
            lblResults.Text = counter & " Records Found"
        End If
        worker.Start()
    End Sub

    Private Sub updateInfo()

        If Not issueTypeEntered() Then Return

        Dim testobj As New LansaVex.issuetype(0, "")
        ' lblId is filled by lvResults_Click, so an update acts on the row that was last selected.
        testobj.issuetypeid = lblId.Text
        testobj.name = txtissuetype.Text
        If testobj.editissuetype = True Then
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
        ' Delete is switched off again because this action ends the current selection.
        btnDelete.Enabled = False

    End Sub
    ''' <summary>
    ''' Only an exactly empty string fails the check, so a name made of spaces passes. A valid entry
    ''' also clears any earlier error icon.
    ''' </summary>
    Private Function issueTypeEntered() As Boolean
        If txtissuetype.Text = "" Then
            lblSaveResults.Text = "Please enter issue type"
            worker.Start()
            ErrorProvider1.SetError(txtissuetype, "Please enter issue type")
            Return False
        End If
        ErrorProvider1.SetError(txtissuetype, "")
        Return True
    End Function
    Private Sub deleteInfo()

        Dim testobj As New LansaVex.issuetype(0, "")
        testobj.issuetypeid = lblId.Text
        ' The success message appears only when the result is 1; any other result leaves the label
        ' unchanged.
        If testobj.deleteissuetype = 1 Then
            lblSaveResults.Text = "Delete Successful"

        End If
        lvResults.Enabled = True
        cleaner()

        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        ' The list is reloaded after a delete, so the remaining issue types stay listed.
        select_issuetype()

    End Sub
    Private Sub cleaner()
        txtissuetype.Text = ""

    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The branches compare exact captions, ampersands included, so changing a caption
        ' elsewhere means changing it here too.
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtissuetype.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtissuetype.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()
        End Select
        ' The list is reloaded on every branch, even when the user has only entered add or edit
        ' mode.
        select_issuetype()
    End Sub

    ''' <summary>
    ''' The timer runs once per start because it stops itself after clearing both labels.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        ' The Boolean picks the branch: the "E&xit" caption closes the form, and any other caption
        ' cancels back to browse mode.
        Select Case btnExit.Text = "E&xit"
            Case True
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
        ' SelectedItems(0) throws when no row is selected, and the empty Catch turns such a click
        ' into a no-op.
        Try
            With lvResults.SelectedItems(0)
                txtissuetype.Text = .Text
                lblId.Text = .SubItems(1).Text
            End With
            ' Delete is enabled only when UserGroup equals "Boss".
            If UserGroup = "Boss" Then
                btnDelete.Enabled = True
            End If
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Only a Yes answer deletes.
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Deleteion Confirmation") = MsgBoxResult.Yes Then
            deleteInfo()
        End If

    End Sub

    ''' <summary>
    ''' This skips the "&amp;Edit" step and relies on the preceding click to have filled
    ''' txtissuetype and lblId.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        pnlMain.Enabled = True
        btnAdd.Text = "&Update"
        txtissuetype.Focus()
        btnExit.Text = "&Cancel"
        lvResults.Enabled = False
    End Sub

    Private Sub UIissuetype_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            select_issuetype()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Load Error")

        End Try
    End Sub

    Private Sub lvResults_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        ' PerformClick has no effect while btnDelete is disabled, so the Delete key follows the
        ' same rule as the button.
        If e.KeyCode = Keys.Delete Then
            btnDelete.PerformClick()
        End If
        ' Up and Down change the selection before KeyUp fires, so rerunning the click handler
        ' loads the newly selected row.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            Call lvResults_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Any error raised while reloading is shown in a message box instead of escaping the handler.
    ''' </summary>
    Private Sub lnkLoadAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked

        Try
            select_issuetype()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Load Error")

        End Try

    End Sub
End Class
