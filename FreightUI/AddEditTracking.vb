' Runs a form for viewing and keeping the tracking events of one house record, and for showing and
' resetting the tracking of its master record. The constructors put the bill of lading and ids
' into labels, and every data call reads its keys back from those labels. The btnAdd caption works
' as a state machine: Add leads to Save and then saveInfo, and a list click sets Edit, which leads
' to Update and then updateInfo. After each change the list is reloaded, the editor is reset, and
' the Worker timer clears the result message on its first tick.
Imports LansaVex
Public Class AddEditTracking
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Stores the house id and bill of lading in labels, and later calls build their norrarix keys
    ''' from lblOHseId; lblMasterID keeps its designer text here.
    ''' </summary>
    Public Sub New(ByVal billoflading As String, ByVal houseid As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        lblOHseId.Text = houseid
        lblHseBL.Text = billoflading
    End Sub
    ''' <summary>
    ''' The only overload that sets lblMasterID, which loadmasterstatus and the master reset read to
    ''' build their OceanMaster.
    ''' </summary>
    Public Sub New(ByVal billoflading As String, ByVal houseid As Integer, ByVal masterid As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        lblOHseId.Text = houseid
        lblHseBL.Text = billoflading
        lblMasterID.Text = masterid
    End Sub
    ''' <summary>
    ''' Adds a new tracking row for the house in lblOHseId; btnAdd_Click has already refused an
    ''' empty event name.
    ''' </summary>
    Private Sub saveInfo()
        Try
            Dim newct As New norrarixtracking(0, Nothing, "", "", Nothing, "", "", 1, Nothing, Nothing)

            Dim update_status As New norrarix(lblOHseId.Text, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

            Dim currSts As New norrarix(0, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

            Dim curruser As New [User](myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)

            ' Copies the editor fields into the new record, and its norrarix is keyed by the first
            ' constructor argument taken from lblOHseId.
            newct.eventname = cbotrackevents.Text
            newct.eventstatus = txtEventStatus.Text
            newct.trackingdate = dtpEventDate.Value
            newct.norrarix = update_status
            newct.details = txtDetails.Text
            newct.User = New [User](myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)

            currSts.norrarixid = update_status.norrarixid
            currSts.trackingstatus = cbotrackevents.Text

            Dim curct As New norrarixtracking(0, Nothing, "", "", Nothing, "", "", 1, Nothing, Nothing)

            ' On success the chosen event name goes to trackingEvent, which FormClosing later
            ' writes to AddHouseOcean; after a failure only the message changes, so the form stays
            ' in Save mode.
            If Not newct.addnorrarixtracking1() Then
                Me.lblSaveResults.Text = "Save Unsuccessful"
            Else
                Me.lblSaveResults.Text = "Save Successful"
                trackingEvent = Me.cbotrackevents.Text
                Me.Worker.Start()
                fill_Listview()
                cleaner()
                Me.pnlMain.Enabled = False
                Me.btnAdd.Text = "&Add"
                Me.btnExit.Text = "E&xit"
                Me.Worker.Start()
                Me.lvResults.Enabled = True
                Me.btnDelete.Enabled = False
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Saves the edited row through editnorrarixtracking, using the same field mapping as saveInfo.
    ''' </summary>
    Private Sub updateInfo()
        Dim updct As New norrarixtracking(0, Nothing, "", "", Nothing, "", "", 1, Nothing, Nothing)

        Dim update_status As New norrarix(lblOHseId.Text, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

        Dim updsts As New norrarix(0, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

        Dim curruser As New [User](myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)

        updct.eventname = cbotrackevents.Text
        updct.eventstatus = txtEventStatus.Text
        updct.trackingdate = dtpEventDate.Value
        updct.norrarix = update_status
        updct.details = txtDetails.Text
        updsts.norrarixid = update_status.norrarixid
        updsts.trackingstatus = cbotrackevents.Text

        ' On failure it exits before the reset below, so the panel stays enabled and the caption
        ' stays Update, letting the user retry.
        If updct.editnorrarixtracking() Then
            Me.lblSaveResults.Text = "Update Successful"
            Me.Worker.Start()
        Else
            Me.lblSaveResults.Text = "Update Unsuccessful"
            Exit Sub
        End If
        ' Puts the form back to browsing: list enabled, editor disabled, captions Add and Exit,
        ' delete off.
        Me.lvResults.Enabled = True
        fill_Listview()
        Me.Worker.Start()
        cleaner()
        Me.pnlMain.Enabled = False
        Me.btnAdd.Text = "&Add"
        Me.btnExit.Text = "E&xit"
        Me.btnDelete.Enabled = False
    End Sub
    ''' <summary>
    ''' Deletes the row that matches the house key in lblOHseId and the event name in
    ''' cbotrackevents.
    ''' </summary>
    Private Sub deleteInfo()
        Try
            Dim delct As New norrarixtracking(0, New norrarix(lblOHseId.Text, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing), cbotrackevents.Text, "", Nothing, "", "", 1, Nothing, Nothing)

            ' A return value of 0 counts as failure; any other value counts as success.
            If delct.deletenorrarixtracking() = 0 Then
                Me.lblSaveResults.Text = "Delete Unsuccessful"
            Else
                Me.lblSaveResults.Text = "Delete Successful"
            End If
            Me.lvResults.Enabled = True
            cleaner()
            Me.pnlMain.Enabled = False
            Me.btnAdd.Text = "&Add"
            Me.btnExit.Text = "E&xit"
            Me.btnDelete.Enabled = False
            fill_Listview()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clears only the status and details boxes, so the event combo and date keep their last
    ''' values.
    ''' </summary>
    Private Sub cleaner()
        Me.txtDetails.Text = ""
        Me.txtEventStatus.Text = ""
    End Sub
    ''' <summary>
    ''' Chooses the action from the button's current caption, since the same button starts, saves
    ''' and updates an entry.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Select Case Me.btnAdd.Text
            ' Enters add mode and locks the list, so a click cannot load another row into the
            ' editor during entry.
            Case Is = "&Add"
                Me.cbotrackevents.Enabled = True
                Me.pnlMain.Enabled = True
                Me.btnAdd.Text = "&Save"
                Me.txtEventStatus.Focus()
                Me.btnExit.Text = "&Cancel"
                Me.lvResults.Enabled = False

            ' The Edit caption comes only from lvResults_Click, which has already filled the
            ' editor from the selected row.
            Case Is = "&Edit"
                Me.pnlMain.Enabled = True
                Me.btnAdd.Text = "&Update"
                Me.txtEventStatus.Focus()
                Me.btnExit.Text = "&Cancel"
                Me.lvResults.Enabled = False

            Case Is = "&Update"
                updateInfo()

            Case Is = "&Save"
                If Me.cbotrackevents.Text = "" Then
                    MsgBox("Please select track event", , "Track Event")
                    Exit Sub
                End If

                saveInfo()
        End Select

    End Sub

    ''' <summary>
    ''' Rebuilds lvResults from selecthousetracking for the house in lblOHseId, clearing the list
    ''' first so repeated calls do not add duplicates.
    ''' </summary>
    Private Sub fill_Listview()
        Try
            Dim gettracking As New norrarixtracking(0, Nothing, "", "", Nothing, "", "", 1, Nothing, Nothing)

            Dim hsedetails As New norrarix(lblOHseId.Text, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

            Me.lvResults.Items.Clear()
            gettracking.norrarix = hsedetails

            Dim result As ArrayList = gettracking.selecthousetracking

            For Each hsetrack As norrarixtracking In result
                ' The column order is eventname, eventstatus, trackingdate, details, norrarixid,
                ' and lvResults_Click reads SubItems 1 to 4 by the same positions.
                Dim item As New ListViewItem(hsetrack.eventname.ToString)
                With item.SubItems
                    .Add(hsetrack.eventstatus.ToString)
                    ' The date is stored as text, and lvResults_Click turns it back into a date
                    ' with CDate.
                    .Add(hsetrack.trackingdate)
                    .Add(hsetrack.details)
                    .Add(hsetrack.norrarix.norrarixid)
                End With

                ' Keeps the whole tracking object on the row, though the handlers here read only
                ' the text columns.
                item.Tag = hsetrack
                Me.lvResults.Items.Add(item)
            Next
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Loads the selected row into the editor. With nothing selected, Item(0) throws and the empty
    ''' Catch leaves the form as it was.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            Dim lvhtrack As ListViewItem
            lvhtrack = Me.lvResults.SelectedItems.Item(0)
            Me.cbotrackevents.Text = lvhtrack.Text
            Me.txtEventStatus.Text = lvhtrack.SubItems(1).Text
            Me.dtpEventDate.Value = CDate(lvhtrack.SubItems(2).Text)
            Me.txtDetails.Text = lvhtrack.SubItems(3).Text
            ' Overwrites lblOHseId with the row's norrarixid, so later save, update, delete and
            ' refresh calls use this value.
            lblOHseId.Text = lvhtrack.SubItems(4).Text
            lvhtrack = Nothing
            ' The event name is locked while editing, because delete looks the row up by that
            ' name.
            Me.cbotrackevents.Enabled = False
            ' Only the Admin and Super User groups can delete; every other group can edit but
            ' never gets the delete button.
            If UserGroup = "Admin" Or UserGroup = "Super User" Then
                Me.btnDelete.Enabled = True
            End If
            Me.btnAdd.Text = "&Edit"
            Me.btnExit.Text = "&Cancel"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fills the event combo, shows the master reset link only for Admin, then loads the master and
    ''' house lists.
    ''' </summary>
    Private Sub AddEditTracking_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sti As New loadsticombos
        sti.loadtrackevents(Me.cbotrackevents)
        If UserGroup = "Admin" Then lnkMasterReset.Visible = True Else lnkMasterReset.Visible = False
        loadmasterstatus()
        fill_Listview()
    End Sub

    ''' <summary>
    ''' Lists the status and date of each tracking entry of the master in lblMasterID. The list is
    ''' not cleared first, so it runs once, from Load.
    ''' </summary>
    Private Sub loadmasterstatus()
        Try
            Dim oct As New norrarixtracking(0, Nothing, "", "", Nothing, "", "", 1, Nothing, Nothing)

            Dim ohs As New norrarix(0, Nothing, "", New OceanMaster(lblMasterID.Text, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            oct.norrarix = ohs
            Dim res As ArrayList = oct.selectoceanmastertracking

            For Each octrack As norrarixtracking In res
                Dim item As New ListViewItem(octrack.eventstatus)
                item.SubItems.Add(octrack.trackingdate)
                lvMasterTrack.Items.Add(item)
            Next

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Compares the caption with the Exit caption. The first case closes the form, and the second
    ''' cancels the current add or edit and restores the browsing state.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Select Case Me.btnExit.Text = "E&xit"
            Case 1
                Me.Close()
            Case 0
                cleaner()
                Me.pnlMain.Enabled = False
                Me.btnAdd.Text = "&Add"
                Me.btnExit.Text = "E&xit"
                Me.lvResults.Enabled = True
                Me.btnDelete.Enabled = False
                Me.cbotrackevents.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' Worker is started after each save, update or delete. Its first tick blanks the result
    ''' message and stops the timer, so the message stays up for about one interval.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Worker.Tick
        Me.lblSaveResults.Text = ""
        Me.Worker.Stop()
    End Sub

    ''' <summary>
    ''' Copies trackingEvent to the status label of the AddHouseOcean default instance, so that form
    ''' shows the last event saved in this session.
    ''' </summary>
    Private Sub AddEditTracking_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        AddHouseOcean.lblStatus.Text = trackingEvent
        AddHouseOcean.Refresh()
    End Sub

    ''' <summary>
    ''' Reloads the event choices each time the combo is clicked or gets focus.
    ''' </summary>
    Private Sub cbotrackevents_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbotrackevents.Click, cbotrackevents.GotFocus
        Dim sti As New loadsticombos
        sti.loadtrackevents(Me.cbotrackevents)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' The check for RECEIVED BY CLIENT runs only after the user confirms, and it blocks the
        ' delete of that status whatever the user group.
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Deletion Confirmation") = MsgBoxResult.Yes Then
            If Me.cbotrackevents.Text = "RECEIVED BY CLIENT" Then
                MsgBox("Cannot delete this status", MsgBoxStyle.Critical, "Status Needed")
                Exit Sub
            End If
            Try
                deleteInfo()
            Catch ex As Exception

            End Try
            ' Starts the timer even when deleteInfo failed, so any result message is cleared after
            ' one tick.
            Me.Worker.Start()
        End If
    End Sub

    ''' <summary>
    ''' Reruns the click handler after an arrow key moves the selection, so the editor follows
    ''' keyboard navigation.
    ''' </summary>
    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        If (e.KeyCode = Keys.Up) Or (e.KeyCode = Keys.Down) Then
            lvResults_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Removes all tracking for the master in lblMasterID after the user confirms, and the link is
    ''' visible only to Admin.
    ''' </summary>
    Private Sub lnkMasterReset_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnkMasterReset.LinkClicked
        Try
            If MsgBox("This will delete all master tracking information, do you want to continue?", MsgBoxStyle.YesNo, "Reset Master Tracking") = MsgBoxResult.Yes Then
                Dim masterd As New OceanMaster(lblMasterID.Text, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)

                ' A return value of exactly 1 counts as success and clears the master list; any
                ' other value shows a generic error box.
                If masterd.resetmastertracking() = 1 Then lvMasterTrack.Items.Clear() Else MsgBox("Error", MsgBoxStyle.Information, "Error")
            Else : Exit Sub
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
