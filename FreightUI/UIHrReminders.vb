''' <summary>
''' HR activity reminders: type, venue, next reminder date, asset concerned and details.
''' </summary>
Public Class UIHrReminders
    ''' <summary>
    ''' Zero means no reminder is opened on load. Only the second constructor sets a value.
    ''' </summary>
    Private reminderID As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Opens the form on one reminder (from the start page), ready to be edited.
    ''' </summary>
    Public Sub New(ByVal pReminderID As Integer)
        InitializeComponent()
        ' The id is only stored here. UIHrReminders_Load uses it after the combos and the list are
        ' filled.
        reminderID = pReminderID
    End Sub

    ''' <summary>
    ''' Reloads the list of existing rows; each row keeps its object in Tag for the row click.
    ''' </summary>
    Private Sub loadList()
        Try
            Dim iCount As Integer = 0
            lvResults.Items.Clear()
            Dim obj As LansaVex.hr_reminder = New LansaVex.hr_reminder

            ' An exception while querying or filling rows ends the reload with a message box,
            ' leaving the rows already added and the old count label.
            For Each r As LansaVex.hr_reminder In obj.selectAllhr_reminders()
                Dim lvitem As New ListViewItem(CStr(r.hr_remindertype.Name) & "")
                lvitem.SubItems.Add(CStr(r.venue) & "")
                ' Dates are shown with ToShortDateString, that is, in the current culture's short
                ' date format.
                lvitem.SubItems.Add(CStr(r.NextReminderDate.ToShortDateString) & "")
                lvitem.SubItems.Add(CStr(r.LastRenewedDate.ToShortDateString) & "")
                lvitem.SubItems.Add(CStr(r.Details) & "")
                ' Tag holds the hr_reminder object, which lvResults_Click and btnDelete_Click cast
                ' back.
                lvitem.Tag = r
                lvResults.Items.Add(lvitem)
                iCount = iCount + 1
            Next
            If iCount = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = iCount & " Records Found"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cleaner()
        ' lblId "0" puts Save in add mode. The reminder type combo is not cleared and keeps its
        ' last selection.
        lblId.Text = "0"
        txtVenue.Text = ""
        txtDetails.Text = ""
        dtpNextReminder.Value = Today
        dtpLastRenewed.Value = Today
        ' SelectedIndex -1 means no asset, which btnSave_Click sends as a new fixedasset.
        cboAsset.SelectedIndex = -1
        chkItemFinished.Checked = False
        btnDelete.Enabled = False
    End Sub

    ''' <summary>
    ''' Saves the fields: a new row when lblId is 0, else the row last clicked in the list.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' The activity type and the details are required. The venue may be empty.
            If cboReminderType.SelectedIndex < 0 Then
                MsgBox("Please select the activity type", MsgBoxStyle.Exclamation)
                cboReminderType.Focus()
                Exit Sub
            End If
            If txtDetails.Text.Trim = "" Then
                MsgBox("Please enter the details", MsgBoxStyle.Exclamation)
                txtDetails.Focus()
                Exit Sub
            End If
            Dim obj As LansaVex.hr_reminder = New LansaVex.hr_reminder
            obj.HrReminderID = CInt(lblId.Text)
            obj.hr_remindertype = CType(cboReminderType.SelectedItem, LansaVex.hr_remindertype)
            obj.venue = txtVenue.Text
            ' .Date drops the time part, so only the calendar day is saved.
            obj.NextReminderDate = dtpNextReminder.Value.Date
            obj.LastRenewedDate = dtpLastRenewed.Value.Date
            ' The asset is optional; the class reads its id, so no asset is sent as id 0.
            If cboAsset.SelectedIndex < 0 Then
                obj.Asset = New LansaVex.fixedasset()
            Else
                obj.Asset = CType(cboAsset.SelectedItem, LansaVex.fixedasset)
            End If
            obj.Details = txtDetails.Text
            ' ItemFinished is stored as 1 or 0. showRow ticks the box only for exactly 1.
            obj.ItemFinished = CShort(If(chkItemFinished.Checked, 1, 0))
            Dim ok As Boolean
            ' The add result is read as a count, where nonzero means success. The edit result is
            ' converted straight to Boolean; if it is numeric, any nonzero value becomes True, so
            ' zero means failure in both branches.
            If lblId.Text = "0" Then
                ok = obj.addActivityhr_reminder() <> 0
            Else
                ok = obj.editvenuehr_remindertype()
            End If
            If ok Then
                lblSaveResults.Text = "Save Successful"
                cleaner()
                loadList()
            Else
                lblSaveResults.Text = "Save Unsuccessful"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
                Dim obj As LansaVex.hr_reminder = CType(lvResults.SelectedItems(0).Tag, LansaVex.hr_reminder)
                ' Any nonzero result counts as success. Zero leaves the form and the list
                ' unchanged.
                If obj.deleteCompanyhr_reminder() <> 0 Then
                    lblSaveResults.Text = "Delete Successful"
                    ' cleaner resets lblId to "0", so a later Save adds a new row instead of
                    ' editing the deleted id.
                    cleaner()
                    loadList()
                Else
                    lblSaveResults.Text = "Delete Unsuccessful"
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the fields from the row clicked, so Save updates that row.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            Dim r As LansaVex.hr_reminder = CType(lvResults.SelectedItems(0).Tag, LansaVex.hr_reminder)
            showRow(r)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub showRow(ByVal r As LansaVex.hr_reminder)
        ' Writing the row's id into lblId switches btnSave_Click to edit this reminder.
        lblId.Text = CStr(r.HrReminderID)
        pickItem(cboReminderType, r.hr_remindertype)
        txtVenue.Text = r.venue
        ' Setting a DateTimePicker below its MinDate throws. Checking against Date.MinValue means
        ' an unset date leaves the picker at its current value instead of failing.
        If r.NextReminderDate > Date.MinValue Then dtpNextReminder.Value = r.NextReminderDate
        If r.LastRenewedDate > Date.MinValue Then dtpLastRenewed.Value = r.LastRenewedDate
        ' A row whose asset is Nothing or matches no combo entry leaves cboAsset as it was.
        pickItem(cboAsset, r.Asset)
        txtDetails.Text = r.Details
        chkItemFinished.Checked = (r.ItemFinished = 1)
        btnDelete.Enabled = True
    End Sub

    ''' <summary>
    ''' Selects in cbo the item that shows as item does, or else the one with the same value
    ''' (ValueMember), e.g. a row's employee read without all the parts of its name.
    ''' </summary>
    Private Sub pickItem(ByVal cbo As ComboBox, ByVal item As Object)
        If item Is Nothing Then Exit Sub
        Dim idx As Integer = cbo.FindStringExact(cbo.GetItemText(item))
        ' If text matching fails, entries are compared by the ValueMember property. The last equal
        ' entry wins, and any exception while reading ends the search with whatever index was
        ' found.
        If idx < 0 AndAlso cbo.ValueMember <> "" Then
            Try
                Dim v As String = CStr(CallByName(item, cbo.ValueMember, CallType.Get))
                For i As Integer = 0 To cbo.Items.Count - 1
                    If CStr(CallByName(cbo.Items(i), cbo.ValueMember, CallType.Get)) = v Then idx = i
                Next
            Catch ex As Exception
            End Try
        End If
        ' When nothing matched, the combo keeps its current selection.
        If idx >= 0 Then cbo.SelectedIndex = idx
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        cleaner()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub UIHrReminders_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim cb As New loadsticombos
            ' Both combos are filled before cleaner and showRow. cleaner's index reset and
            ' pickItem's matching need the items to be there.
            cb.loadHrReminderTypes(cboReminderType)
            cb.loadFixedAssets(cboAsset)
            cleaner()
            loadList()
            ' When the form was opened on a reminder, it is fetched by id and shown in edit mode.
            ' If several rows come back, the last one shown wins; if none do, the form stays in
            ' add mode.
            If reminderID > 0 Then
                Dim rem1 As New LansaVex.hr_reminder
                rem1.HrReminderID = reminderID
                For Each r As LansaVex.hr_reminder In rem1.selectHRActivityRemindersByID()
                    showRow(r)
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
