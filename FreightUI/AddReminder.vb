''' <summary>
''' A Windows form for creating, viewing, editing and replying to reminders, and for choosing which
''' users each reminder goes to. The constructor chosen sets the starting mode, and Load then fills
''' the user list and ticks the current user's row. If the reminder id is still 0, Load also
''' switches the form to new-reminder mode. btnAdd works as a state machine keyed on its caption:
''' New Reminder, Edit, Update and Save. Save and Update store the reminder through LansaVex, then
''' link each ticked user by the id in column 3. Result messages go to lblSaveResults, and the
''' Worker timer clears them on its next tick.
''' </summary>
Public Class AddReminder
    ''' <summary>
    ''' The current user, built from myuserid and myUserName. It becomes the reminder's owner on
    ''' save, and Load and the select-all fallback read its id.
    ''' </summary>
    Dim auser As New LansaVex.User(myuserid, "", myUserName, "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    Dim ohid As Int32 = 0
    Dim omid As Integer = 0
    Dim remDetails As String
    Dim hsebl As String
    ''' <summary>
    ''' 0 means no stored reminder yet; Load uses that to choose new-reminder mode. The third and
    ''' fourth constructors set it, and saveinfo sets it from the stored row.
    ''' </summary>
    Dim remID As Int32
    Dim masterBL As String
    Dim consignee As String

    Public Sub New()
        InitializeComponent()
        txtRemDetails.Text = ""
        dtpRemDate.Value = Now.Date
    End Sub


    ''' <summary>
    ''' Pre-fills the details from the shipment. For example, cust "C", hbl "H1" and MBL "M1" give
    ''' "Reminder for C H1M1", with no space between the two bill numbers. remID stays 0, so Load
    ''' keeps new-reminder mode.
    ''' </summary>
    Public Sub New(ByVal hseid As Integer, ByVal hbl As String, ByVal MBL As String, ByVal cust As String)
        InitializeComponent()
        ohid = hseid
        hsebl = hbl
        masterBL = MBL
        consignee = cust
        btnAdd.Text = "&Save"
        txtRemDetails.Text = "Reminder for " + cust + " " + hbl + MBL
    End Sub

    ''' <summary>
    ''' Shows an existing reminder read-only. The disabled panel and the Edit caption mean a click
    ''' on btnAdd is needed before anything can change.
    ''' </summary>
    Public Sub New(ByVal rid As Integer, ByVal rdetails As String, ByVal rdate As Date)
        InitializeComponent()
        txtRemDetails.Text = rdetails
        dtpRemDate.Value = rdate
        remID = rid
        btnAdd.Text = "&Edit"
        pnlMain.Enabled = False
    End Sub

    ''' <summary>
    ''' Opens a received reminder. From, the sender label and Reply are shown only when remBy
    ''' differs from the current user name, so people cannot reply to their own reminders.
    ''' </summary>
    Public Sub New(ByVal rid As Integer, ByVal rdetails As String, ByVal rdate As Date, ByVal remBy As String, ByVal det As String)
        InitializeComponent()
        lblRemBy.Text = remBy

        txtRemDetails.Text = rdetails
        dtpRemDate.Value = rdate
        remID = rid
        pnlMain.Enabled = True
        If remBy = myUserName Then
            lnkReply.Visible = False
            lblRemBy.Visible = False
            lblFrom.Visible = False
        Else
            lnkReply.Visible = True
            lblRemBy.Visible = True
            lblFrom.Visible = True
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The caption is the state, so every caption set elsewhere must match one of these cases
        ' exactly, ampersand included.
        Select Case btnAdd.Text
            Case "&New Reminder"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                btnCancel.Text = "&Cancel"
                lblFrom.Visible = False
                lblRemBy.Visible = False
                lnkReply.Visible = False
                KryptonHeader1.Text = "New Reminder"
                ' Rows match on display name (the item text), so only the current user's row stays
                ' ticked.
                For n As Integer = 0 To lvUsers.Items.Count - 1
                    If lvUsers.Items(n).Text = myUserFullName Then
                        lvUsers.Items(n).Checked = True
                    Else
                        lvUsers.Items(n).Checked = False
                    End If
                Next
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                btnCancel.Text = "&Cancel"
                ' Editing always restarts the due date at today.
                dtpRemDate.Value = Now.Date
            Case "&Update"
                UpdateInfo()
            Case "&Save"
                ' Save is refused when the only ticked row is the current user, so a reminder must
                ' reach at least one other person. Two or more ticked rows always pass.
                For n As Integer = 0 To lvUsers.Items.Count - 1
                    If lvUsers.CheckedItems.Count = 1 Then
                        If lvUsers.Items(n).Text = myUserFullName AndAlso lvUsers.Items(n).Checked Then
                            MsgBox("Please select person to send the message to")
                            Exit Sub
                        End If
                    End If
                Next
                saveinfo()
        End Select

    End Sub

    ''' <summary>
    ''' saveinfo calls this only when the date equals today, so in that path the date picker gets
    ''' the "due today" question.
    ''' </summary>
    Private Sub errors()
        If dtpRemDate.Value = Now.Date Then
            ErrorProvider1.SetError(dtpRemDate, "Is the reminder due today?")
        Else
            ErrorProvider1.SetError(dtpRemDate, CStr(Now.Date))
        End If
    End Sub

    Private Sub fill_ListviewUser()
        Dim uCount As Int32 = 0
        Dim uList As ArrayList
        Dim auser As New LansaVex.User(0, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
        lvUsers.Items.Clear()
        uList = auser.selectusers()
        For Each au As LansaVex.User In uList
            ' Columns are name (item text), user name, group, then the user id as text in
            ' SubItems(3). Every other method parses that id with CInt.
            Dim lsu As New ListViewItem(au.name.ToString)
            lsu.SubItems.Add(au.UserName)
            lsu.SubItems.Add(au.usergroup)
            lsu.SubItems.Add(CStr(au.userid))
            ' The whole User object is kept in Tag, although the shown methods read only the id
            ' column.
            lsu.Tag = au
            lvUsers.Items.Add(lsu)
            uCount += 1
        Next
        Worker.Start()
    End Sub


    Private Sub saveinfo()
        ' Empty details block the save. The message is cleared by the timer.
        If txtRemDetails.Text = "" Then
            lblSaveResults.Text = "Please enter details"
            Worker.Start()
            Exit Sub
        End If
        ' A due date of today is still saved. The ErrorProvider only flags it.
        If dtpRemDate.Value = Now.Date Then
            errors()

        End If
        Try
            Dim arem As New LansaVex.reminder(0, "", "", Date.MinValue, Date.MinValue, Nothing, False)
            Dim remUser As New LansaVex.User(0, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
            Dim selecteditms As Int32
            Dim i As Integer = 0
            With arem
                ' Details are stored upper-cased and shown back that way after a save.
                .reminderDetails = txtRemDetails.Text.ToUpper
                .reminderDate = dtpRemDate.Value.Date
                .myUser = auser
            End With
            ' addreminder returns the stored reminder, which carries the new id, or Nothing; the
            ' Nothing branch reports "Not saved".
            arem = arem.addreminder()
            If arem IsNot Nothing Then
                'get Reminder id from above and use it in the add reminder table
                Do
                    For Each user As ListViewItem In lvUsers.CheckedItems
                        With remUser
                            remID = arem.reminderid
                            ' The user id is read from column 3 of the i-th ticked row.
                            selecteditms = CInt(lvUsers.CheckedItems.Item(i).SubItems(3).Text)
                            remUser.addReminderuser(remID, selecteditms)
                        End With
                        i += 1
                    Next
                Loop Until i = lvUsers.CheckedItems.Count

                lblSaveResults.Text = "Save successful"
                txtRemDetails.Text = arem.reminderDetails
                dtpRemDate.Value = arem.reminderDate.Date
                pnlMain.Enabled = False
                ' After a save the form shows the stored values read-only, and the caption leads
                ' to the edit path next.
                btnAdd.Text = "&Edit"
            Else
                lblSaveResults.Text = "Not saved"
            End If
            Worker.Start()
        Catch ex As Exception
            ' When an exception occurs, the timer is not started here, and the form keeps its
            ' state.
            MsgBox("Not saved: " & ex.Message, MsgBoxStyle.Exclamation, "Reminder")
        End Try

    End Sub

    ''' <summary>
    ''' Overwrites the details and date of the reminder held in remID. Then it links the ticked
    ''' users again in the same way as saveinfo, and resets to a blank new-reminder state.
    ''' </summary>
    Private Sub UpdateInfo()
        Try
            Dim arem As New LansaVex.reminder(0, "", "", Date.MinValue, Date.MinValue, Nothing, False)
            ' This local User hides the auser field and is only used to call addReminderuser.
            Dim auser As New LansaVex.User(0, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
            Dim selecteditms As Int32
            Dim i = 0
            With arem
                .reminderid = remID
                .reminderDetails = txtRemDetails.Text.ToUpper
                .reminderDate = dtpRemDate.Value.Date
            End With
            ' editreminder reports success as a Boolean; on False, no users are linked.
            If arem.editreminder = True Then
                Do
                    For Each user As ListViewItem In lvUsers.CheckedItems
                        With auser
                            selecteditms = CInt(lvUsers.CheckedItems.Item(i).SubItems(3).Text)
                            auser.addReminderuser(remID, selecteditms)
                        End With
                        i += 1
                    Next
                Loop Until i = lvUsers.CheckedItems.Count

                lblSaveResults.Text = "Update successful"
                txtRemDetails.Text = ""
                dtpRemDate.Value = Now.Date
                pnlMain.Enabled = False
                btnAdd.Text = "&New Reminder"
            Else
                lblSaveResults.Text = "Not updated"
            End If
            Worker.Start()
        Catch ex As Exception
            MsgBox("Not updated: " & ex.Message, MsgBoxStyle.Exclamation, "Reminder")
        End Try

    End Sub

    Private Sub cleaner()
        txtRemDetails.Text = ""
        dtpRemDate.Value = Now.Date
    End Sub

    ''' <summary>
    ''' The timer starts after each result message; on its first tick the label is cleared and the
    ''' timer stops, so each message shows for one interval.
    ''' </summary>
    Private Sub Worker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Worker.Tick
        lblSaveResults.Text = ""
        Worker.Stop()
    End Sub

    Private Sub chkSelectAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSelectAll.CheckedChanged
        Try
            Dim i As Integer
            ' au is replaced by auser on the next line, so the id used is the current user's.
            Dim au As New LansaVex.User(0, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
            au = auser
            Dim auid As Int32 = au.userid
            If chkSelectAll.Checked Then

                Dim item As New ListViewItem()

                For i = 0 To lvUsers.Items.Count - 1
                    lvUsers.Items(i).Checked = True
                Next
            ElseIf Not chkSelectAll.Checked Then

                ' Un-ticking Select All clears every row and then re-ticks only the row whose id
                ' column equals the current user's id. The sender always stays a recipient.
                For i = 0 To lvUsers.Items.Count - 1
                    lvUsers.Items(i).Checked = False
                    lvUsers.Items(i).Selected = False
                Next
                For i = 0 To lvUsers.Items.Count - 1
                    If CInt(lvUsers.Items(i).SubItems(3).Text) = auid Then
                        lvUsers.Items(i).Checked = True
                    Else
                        lvUsers.Items(i).Checked = False
                    End If
                Next
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Load runs after whichever constructor was used. For a new reminder (no reminder id) it sets
    ''' the Save caption, an enabled panel and hidden From/Reply controls.
    ''' </summary>
    Private Sub AddReminder_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim AddUserID As Integer
        Dim loadUser As New LansaVex.User(0, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
        loadUser = auser
        ' The id comes from selectuserID on the current user, not from myuserid directly, and is
        ' matched against column 3 once the list is filled.
        loadUser = loadUser.selectuserID()
        AddUserID = loadUser.userid
        ' The list must be filled before the tick loop below, or there are no rows to tick.
        fill_ListviewUser()

        For n As Integer = 0 To lvUsers.Items.Count - 1
            If CInt(lvUsers.Items(n).SubItems(3).Text) = AddUserID Then
                lvUsers.Items(n).Checked = True
            Else
                lvUsers.Items(n).Checked = False
            End If
        Next
        If remID = 0 Then
            pnlMain.Enabled = True
            btnAdd.Text = "&Save"
            btnCancel.Text = "&Cancel"
            lblFrom.Visible = False
            lblRemBy.Visible = False
            lnkReply.Visible = False
            KryptonHeader1.Text = "New Reminder"
        End If
    End Sub

    Private Sub dtpRemDate_CloseUp(sender As Object, e As EventArgs) Handles dtpRemDate.CloseUp
        ' Only the date part is compared, so any time today is allowed; an earlier day resets to
        ' today.
        If dtpRemDate.Value.Date < Now.Date Then
            MsgBox("Reminder cannot be inthe past", MsgBoxStyle.Information, "Reminder")
            dtpRemDate.Value = Now.Date
        Else
            Exit Sub
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' An Exit caption closes the form. Any other caption counts as Cancel and returns to the
        ' idle New Reminder state.
        Select Case btnCancel.Text
            Case "E&xit"
                Me.Close()
            Case Else
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&New Reminder"
                btnCancel.Text = "E&xit"
        End Select

    End Sub

    Private Sub lnkReply_LinkClicked(sender As Object, e As EventArgs) Handles lnkReply.LinkClicked
        Try
            ' Enlarges the form to height 416 for the reply.
            Me.Height = 416
            btnAdd.Text = "&Save"
            ' A blank line goes in front so the reply is typed above the original text. Disabling
            ' the link stops the text being prefixed again.
            txtRemDetails.Text = vbCrLf + txtRemDetails.Text
            lnkReply.Enabled = False
            dtpRemDate.Value = Now.Date
            For a As Integer = 0 To lvUsers.Items.Count - 1

                ' The sender's row (its display name equals lblRemBy) and the current user's row
                ' are ticked, so the Save check (at least one other person) passes.
                If lvUsers.Items(a).Text = lblRemBy.Text Or lvUsers.Items(a).Text = myUserFullName Then
                    lvUsers.Items(a).Checked = True
                Else
                    lvUsers.Items(a).Checked = False
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub


End Class
