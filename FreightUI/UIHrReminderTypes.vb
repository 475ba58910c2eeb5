''' <summary>
''' A Windows Forms screen for listing, adding, editing and deleting HR reminder type records
''' through LansaVex.hr_remindertype. The button captions act as the form's mode: btnAdd cycles
''' through &amp;Add, &amp;Save, &amp;Edit and &amp;Update, btnExit switches between E&amp;xit and
''' &amp;Cancel, and the click handlers branch on that text, so any caption change must match the
''' Case strings. Clicking a list row copies its name, description and id into the editor, and lblId
''' carries the id that update and delete parse. After each save, update, delete or list load, the
''' worker timer is started so its tick clears the status labels once.
''' </summary>
Public Class UIHrReminderTypes

    ''' <summary>
    ''' Sets or clears the error icon beside the name box. An empty message removes the icon, so
    ''' calling this before every save or update keeps the icon in step with the current text.
    ''' </summary>
    Private Sub myerrors()
        If txtReminderTypes.Text = "" Then
            ErrorProvider1.SetError(txtReminderTypes, "Please enter track event")
        Else
            ErrorProvider1.SetError(txtReminderTypes, "")
        End If
    End Sub

    Private Sub saveInfo()
        Try
            myerrors()
            ' The check is repeated because myerrors only shows the icon and does not stop the
            ' save.
            If txtReminderTypes.Text = "" Then
                lblSaveResults.Text = "Please enter track event"
                Exit Sub
            End If
            ' Builds a fresh record with id 0. The name is upper-cased, so "leave" is stored as
            ' "LEAVE".
            Dim hrremindertype As New LansaVex.hr_remindertype(0, "", "")
            hrremindertype.Name = txtReminderTypes.Text.ToUpper()
            hrremindertype.hr_remindertypedescription = txtDescription.Text
            If hrremindertype.addhr_remindertype = True Then
                lblSaveResults.Text = "Save Successful"
                cleaner()
                ' On success the editor is locked and the captions are reset, so the next btnAdd
                ' click starts a new add. On failure the form stays in Save mode with the text
                ' kept for a retry.
                pnlMain.Enabled = False
                lvResults.Enabled = True
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
            Else
                lblSaveResults.Text = "Save Unsuccessful"
            End If
            ' Runs on both outcomes, so the result message is cleared after the timer interval.
            worker.Start()
        Catch ex As Exception
            lblSaveResults.Text = "Save Unsuccessful"
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Save Error")
        End Try
    End Sub
    Private Sub select_hr_remindertype()
        Try
            Dim iCount As Integer = 0
            Dim hrremindertype As New LansaVex.hr_remindertype(0, "", "")
            lvResults.Items.Clear()
            ' The list is cleared first and rebuilt from scratch. A Nothing result leaves it empty
            ' and exits before lblResults or the timer are touched.
            Dim ReminderType As ArrayList = hrremindertype.selecthr_remindertype
            If ReminderType Is Nothing Then Exit Sub
            For Each reminderItem As LansaVex.hr_remindertype In ReminderType
                Dim lvitem As ListViewItem
                ' Each row shows the name with image index 173, the description as subitem 1 and
                ' the id as subitem 2. lvResults_Click reads these positions back, so the order
                ' must stay.
                lvitem = New ListViewItem(reminderItem.Name.ToString, 173)
                lvitem.SubItems.Add(reminderItem.hr_remindertypedescription)
                lvitem.SubItems.Add(reminderItem.hr_remindertypeid.ToString)

                lvResults.Items.Add(lvitem)
                iCount = iCount + 1
            Next
            ' Only a count of exactly one gets the singular; 0 gives "0 Records Found".
            If iCount = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = iCount & " Records Found"
            End If
            worker.Start()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Load Error")
        End Try
    End Sub

    Private Sub updateInfo()
        Try
            myerrors()
            If txtReminderTypes.Text = "" Then
                lblSaveResults.Text = "Please enter track event"
                Exit Sub
            End If
            Dim hrremindertype As New LansaVex.hr_remindertype(0, "", "")
            ' CInt throws on an empty or non-numeric label, and the catch then reports Update
            ' Unsuccessful.
            hrremindertype.hr_remindertypeid = CInt(lblId.Text)
            hrremindertype.Name = txtReminderTypes.Text.ToUpper()
            hrremindertype.hr_remindertypedescription = txtDescription.Text
            If hrremindertype.edithr_remindertype = True Then
                lblSaveResults.Text = "Update Successful"
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                btnDelete.Enabled = False
                lvResults.Enabled = True
            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
            worker.Start()
        Catch ex As Exception
            lblSaveResults.Text = "Update Unsuccessful"
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Update Error")
        End Try
    End Sub
    Private Sub deleteInfo()
        Try
            Dim hrremindertype As New LansaVex.hr_remindertype(0, "", "")
            hrremindertype.hr_remindertypeid = CInt(lblId.Text)
            ' Delete counts as successful only when the call returns 1, whereas add and edit
            ' compare with True.
            If hrremindertype.deletehr_remindertype = 1 Then
                lblSaveResults.Text = "Delete Successful"
                ' The list is reloaded before the fields are cleared, so the deleted row
                ' disappears at once.
                select_hr_remindertype()
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                btnDelete.Enabled = False
                lvResults.Enabled = True
            Else
                lblSaveResults.Text = "Delete Unsuccessful"
            End If

            worker.Start()
        Catch ex As Exception
            lblSaveResults.Text = "Delete Unsuccessful"
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Delete Error")
        End Try
    End Sub
    Private Sub cleaner()
        txtReminderTypes.Text = ""
        txtDescription.Text = ""

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtReminderTypes.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtReminderTypes.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()
        End Select
        ' The reload runs after every branch, including the Add and Edit mode switches, and it
        ' restarts the worker timer.
        select_hr_remindertype()
    End Sub

    ''' <summary>
    ''' A one-shot timer: it stops itself after clearing both labels.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Selects on a Boolean. The E&xit caption closes the form, and any other caption cancels
        ' the edit and restores the browse state.
        Select Case btnExit.Text = "E&xit"
            Case True
                Close()
            Case False
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvResults.Enabled = True
                btnDelete.Enabled = False
                select_hr_remindertype()

        End Select

    End Sub

    Private Sub tmrSearcher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSearcher.Tick
        tmrSearcher.Stop()
    End Sub

    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            ' SelectedItems(0) throws when no item is selected. The empty catch swallows this,
            ' leaving the form unchanged.
            Dim lvs As ListViewItem = lvResults.SelectedItems(0)
            txtReminderTypes.Text = lvs.Text
            txtDescription.Text = lvs.SubItems.Item(1).Text
            lblId.Text = lvs.SubItems.Item(2).Text
            lvs = Nothing
            btnDelete.Enabled = True
            ' Switches to Edit mode only. The editor panel stays disabled until btnAdd is clicked.
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deleteion Confirmation") = MsgBoxResult.Yes Then
            deleteInfo()
        End If
    End Sub

    ''' <summary>
    ''' Goes straight to Update mode and skips Edit. It relies on the preceding Click having filled
    ''' the fields and lblId.
    ''' </summary>
    Private Sub lvResults_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        Try
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            txtReminderTypes.Focus()
            btnExit.Text = "&Cancel"
            lvResults.Enabled = False

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Addhr_remindertype_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            components.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills the list when the form first opens. Errors are ignored here because
    ''' select_hr_remindertype already reports its own.
    ''' </summary>
    Private Sub UIhr_remindertype_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            select_hr_remindertype()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkLoadAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            select_hr_remindertype()
        Catch ex As Exception

        End Try
    End Sub
End Class
