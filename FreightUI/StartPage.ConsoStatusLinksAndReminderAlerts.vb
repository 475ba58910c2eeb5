' Runs the start page's consolidation list, its status links and its pop-up alerts. Clicking a row
' in lvConsolidations, or moving through it with the arrow keys, copies that row's bill text,
' date, master id and container into the form-level fields BoL, adate, vmasterid and contNo. Later
' menu and button handlers read those fields, so a row has to be selected before they run. The
' transfer and discharge buttons record a tracking event against the selected row's master and
' then reload the list, and link labels open other forms. Most handlers have empty Catch blocks,
' so failures such as an empty selection end quietly.
Imports LansaVex
Imports LansaVex.MySqlBase
Imports LansaVex.MainModule

Imports Spire.Barcode

Imports BrightIdeasSoftware
Imports System.Windows.Forms
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports AForge.Controls
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Ribbon
Imports System.Drawing

Imports System.Drawing.Imaging
Imports System.Runtime.InteropServices
Imports LansaVex.FileHandling
Imports MimeKit
Imports MailKit

Partial Public Class StartPage
    Inherits System.Windows.Forms.Form

#Region "Global Variables"
#End Region

    ''' <summary>
    ''' Reads these row columns: 0 is the bill text, 3 the container, 4 a date, 6 a status and 9 the
    ''' master id. The transfer and track buttons are enabled before the Try, so they stay enabled
    ''' even when reading the row fails. With no row selected, SelectedItems(0) throws and the catch
    ''' absorbs it, so the fields keep the values from the previous row.
    ''' </summary>
    Private Sub lvConsolidations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvConsolidations.Click
        btnTransferred.Enabled = True
        btnTrackOnline.Enabled = True
        Try
            Dim selectedcon As ListViewItem = CType(lvConsolidations.SelectedItems(0), ListViewItem)
            BoL = selectedcon.Text
            ' If the column 4 text is not a valid date, this conversion throws and the fields
            ' below it are not updated. vmasterid and contNo then still hold the earlier row's
            ' values, while BoL already holds the new one.
            adate = CType(selectedcon.SubItems(4).Text, Date)
            vmasterid = CType(selectedcon.SubItems(9).Text, Integer)
            contNo = selectedcon.SubItems(3).Text

            ' Both sides are lowercased, so "DISCHARGED / LOADED" also matches. A row already in
            ' that status gets the discharge button disabled, so the button cannot add a second
            ' discharge event for it; transfer stays enabled in both branches.
            If CType(selectedcon.SubItems(6).Text.ToLower, String) = "Discharged / Loaded".ToLower Then

                btnTransferred.Enabled = True
                btnDischarge.Enabled = False
            Else
                btnTransferred.Enabled = True
                btnDischarge.Enabled = True

            End If

            ' The Integer master id is converted to text implicitly, so a master id of 57 gives
            ' the tooltip "57".
            selectedcon.ToolTipText = vmasterid

            Dim consignee As String = ""
            Dim tt As String = ""
            ' Builds a norrarix tied to the selected master; its selectnorrarixs call returns that
            ' master's houses in an ArrayList.
            Dim ocean As New norrarix(0, Nothing, "", New OceanMaster(vmasterid), "")
            Dim houses As ArrayList = ocean.selectnorrarixs
            If houses.Count = 0 Then
                consignee = "No consignee entered"
            Else
                ' Each house adds a line break followed by "name  Notify: notify", and one more
                ' break is added after the loop. For two houses this gives a break, "A  Notify:
                ' X", a break, "B  Notify: Y" and a final break.
                For Each house As norrarix In houses
                    tt = tt & vbCrLf & house.consignee.name & "  Notify: " & house.notify
                Next
                consignee = tt & vbCrLf

            End If
            ' The tooltip is set on the whole list control rather than on one row. It therefore
            ' shows the last selected row's consignees wherever the mouse is over the list.
            ToolTip2.SetToolTip(lvConsolidations, consignee)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub EditInResourceCentreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditInResourceCentreToolStripMenuItem.Click
        ' Opens the resource centre for the date taken from the most recently selected row.
        showForm(New UIResourceCenter(adate))
    End Sub

    Private Sub AccountingNotification()
        Dim Alerts As New notification
        Dim tbl As ArrayList
    End Sub

    Private Sub lnkRefresh_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRefresh.LinkClicked
        ' Refresh reruns these three loaders one after another on each click.
        PendingDutyDelays()
        cargoImporttrack()
        PendingIssues()
    End Sub

    Private Sub lblidfpending_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim f As New frmIDFToSubmit
        f.Show(MainForm1)
    End Sub

    Private Sub lblpending_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblpending.LinkClicked
        showForm(New UIShipmentMonitoring)
    End Sub

    Private Sub lblidfsubmitted_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New frmIDFSubmitted
        frm.Show(MainForm1)
    End Sub

    Private Sub lblfcvrIssued_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New frmFCVRIssued
        frm.Show(MainForm1)
    End Sub

    Private Sub lblfcvrReceived_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New frmFCVRReceived
        frm.Show(MainForm1)
    End Sub

    Private Sub lblendorsed_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim frm As New frmBOEEndorsed
        frm.Show(MainForm1)
    End Sub

    Private Sub lbldutypaid_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New BOEDutyPaid
        frm.Show(MainForm1)
    End Sub

    Private Sub lblCompliance_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New frmCargoAtCompliance
        frm.Show(MainForm1)
    End Sub

    Private Sub lblDeliveryNotAllowed_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New frmNoDeliveryAllowed
        frm.Show(MainForm1)
    End Sub

    Private Sub lblReleased_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New frmCargoReleased
        frm.Show(MainForm1)
    End Sub

    Private Sub lvConsolidations_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvConsolidations.KeyUp
        ' KeyUp fires after the arrow key has already moved the selection. Rerunning the click
        ' logic keeps the shared fields and the tooltip matched to the newly highlighted row.
        If e.KeyCode = System.Windows.Forms.Keys.Down Or e.KeyCode = System.Windows.Forms.Keys.Up Then
            lvConsolidations_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' This handler is wired to btnTransferred, not btnDischarge, and records the "Transferred to
    ''' freight station" event. The ETA check and the master id both read the currently selected
    ''' row, so the event goes to that row's master even when no click has run for it.
    ''' </summary>
    Private Sub btnDischarge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransferred.Click
        Try
            ' The row is blocked only when its column 4 date is later than today. For example, a
            ' row dated tomorrow shows the message and returns, while a row dated today passes
            ' because the comparison is strict.
            If (CDate(Me.lvConsolidations.SelectedItems(0).SubItems(4).Text) > Now.Date) Then
                MsgBox("You cannot transfer shipment that has not arrived", MsgBoxStyle.Exclamation, "Check ETA")
                Return
            End If
            Dim track As New norrarixtracking(0, Nothing, "", "")
            track.eventname = "Transferred"
            track.eventstatus = "Transferred to freight station"
            track.norrarix = New norrarix(0, Nothing, "", New OceanMaster(CType(Me.lvConsolidations.SelectedItems(0).SubItems(9).Text, Integer)))

            ' The list is reloaded and the button disabled only when addomastertracking returns
            ' True. A False result changes nothing and shows no message; the button becomes
            ' enabled again on the next row click.
            If track.addomastertracking Then
                loadconsolidations()
                Me.btnTransferred.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cmnuDischarge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuDischarge.Click
        Try
            ' PerformClick raises Click only when the button can be selected. If btnTransferred is
            ' disabled, this menu item therefore does nothing.
            btnTransferred.PerformClick()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkDelAllowed_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New frmDelAllowed
        frm.Show(MainForm1)
    End Sub

    ''' <summary>
    ''' Uses the same future-date check and message as the transfer handler but records a discharge
    ''' event instead. Its eventname is the same string that the row click handler compares with
    ''' column 6 to disable this button.
    ''' </summary>
    Private Sub btnDischarge_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDischarge.Click
        Try
            If (CDate(Me.lvConsolidations.SelectedItems(0).SubItems(4).Text) > Now.Date) Then
                MsgBox("You cannot transfer shipment that has not arrived", MsgBoxStyle.Exclamation, "Check ETA")
                Return
            End If
            Dim track As New norrarixtracking(0, Nothing, "", "")
            track.eventname = "Discharged / Loaded"
            track.eventstatus = "Discharged / Loaded in port"
            track.norrarix = New norrarix(0, Nothing, "", New OceanMaster(CType(Me.lvConsolidations.SelectedItems(0).SubItems(9).Text, Integer)))
            ' On success the list is reloaded and the discharge button disabled. The next row
            ' click re-enables it unless that row's status is the discharged one.
            If track.addomastertracking Then
                loadconsolidations()
                Me.btnDischarge.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub tsmnuTrackOnline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmnuMasterDoc.Click
        ' Opens the master document view for the bill text of the last selected row.
        showForm(New UIMasterBL(BoL))

    End Sub
    Private Sub btnTrackOnline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTrackOnline.Click
        ' Passes the container from the last selected row together with shpln, which this code
        ' does not set.
        showForm(New UIBrowser(contNo, shpln))
    End Sub
    Private Sub UiTab1_SelectedTabChanged(ByVal sender As Object, ByVal e As Janus.Windows.UI.Tab.TabEventArgs)

    End Sub

    Private Sub lblpending_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lblidfpending_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub lnkidfsubmitted_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub lnkfcvrReceived_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub lnkNewBLFullLoad_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens as a maximised MDI child of MainForm1. Handlers that call Show(MainForm1) instead
        ' open separate owned windows.
        Dim frm As New FullLoad("Import")
        frm.MdiParent = MainForm1
        frm.WindowState = System.Windows.Forms.FormWindowState.Maximized
        frm.Show()
    End Sub


    Private Sub lnkEnterConso_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New AddMasterOcean
        frm.MdiParent = MainForm1
        frm.WindowState = System.Windows.Forms.FormWindowState.Maximized
        frm.Show()
    End Sub

    Private Sub lnkSearchBL_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New UIResourceCenter
        frm.MdiParent = MainForm1
        frm.WindowState = System.Windows.Forms.FormWindowState.Maximized
        frm.Show()
    End Sub

    Private Sub lnkReminders_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Uses the default form instance and shows it modally, so this handler does not return
        ' until the dialog closes.
        UIMyReminders.ShowDialog()
    End Sub
    Private Sub tmrreminderCheck_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrreminderCheck.Tick
        If DatabaseInUse <> "Remote" And remoteDialog = False Then

        End If

    End Sub

    Private Sub lnkNewReminder_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New AddReminder()
        frm.ShowDialog()
    End Sub

    Private Sub lnkViewReport_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New UIDailyReportList
        frm.MdiParent = MainForm1
        frm.WindowState = FormWindowState.Maximized
        frm.Show()
    End Sub

    Private Sub lnkNewReport_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UIDailyReport.ShowDialog()
    End Sub

    Private Sub lnkReminders_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Treats an empty label as zero. Non-numeric text makes CInt throw, the catch absorbs
            ' it, and no popup appears.
            Dim newRem As Integer = CInt(IIf(lblNewReminder.Text = "", 0, lblNewReminder.Text))
            If newRem > 0 Then

                ' Only a count above zero reaches this popup. Its text can be clicked, unlike the
                ' popup in reminderAlert, which uses the same notifier.
                With taskbarNotifier3
                    .NormalTitleColor = Color.Black
                    .HoverTitleColor = Color.Black
                    .NormalContentColor = Color.Yellow
                    .HoverContentColor = Color.White
                    .CloseButtonClickEnabled = True

                    .TitleClickEnabled = False
                    .TextClickEnabled = True
                    .DrawTextFocusRect = False

                    .KeepVisibleOnMouseOver = False
                    .ReShowOnMouseOver = True

                    .Show("Reminder", "You have a new reminder", Integer.Parse("500"), Integer.Parse("10000"), Integer.Parse("200"))

                End With

            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub reminderAlert(ByVal txt As String)
        Try
            ' Uses the same notifier and colours as the new-reminder popup, but shows the caller's
            ' text with title and text clicks both turned off.
            With taskbarNotifier3
                .NormalTitleColor = Color.FromName("Black")
                .HoverTitleColor = Color.Black
                .NormalContentColor = Color.Yellow
                .HoverContentColor = Color.White
                .CloseButtonClickEnabled = True
                .TitleClickEnabled = False
                .TextClickEnabled = False
                .DrawTextFocusRect = False

                .KeepVisibleOnMouseOver = False
                .ReShowOnMouseOver = True

                .Show("Message: ", txt, Integer.Parse("500"), Integer.Parse("10000"), Integer.Parse("200"))

            End With

        Catch ex As Exception
        End Try
    End Sub

    Private Sub reminderAnnouncementAlert(ByVal txt As String)
        Try
            ' Uses taskbarNotifier2, separate from the reminder notifier, and allows both title
            ' and text to be clicked.
            With taskbarNotifier2
                .NormalTitleColor = Color.FromName("Black")
                .HoverTitleColor = Color.Black
                .NormalContentColor = Color.Yellow
                .HoverContentColor = Color.White
                .CloseButtonClickEnabled = True
                .TitleClickEnabled = True
                .TextClickEnabled = True
                .DrawTextFocusRect = False

                .KeepVisibleOnMouseOver = False
                .ReShowOnMouseOver = True

                .Show("Message: ", txt, Integer.Parse("500"), Integer.Parse("10000"), Integer.Parse("200"))

            End With

        Catch ex As Exception
        End Try
    End Sub
    Private Sub reminderEstimateAnnouncement(ByVal txt As String)
        Try
            ' Same settings as the announcement popup, but on taskbarNotifier4.
            With taskbarNotifier4
                .NormalTitleColor = Color.FromName("Black")
                .HoverTitleColor = Color.Black
                .NormalContentColor = Color.Yellow
                .HoverContentColor = Color.White
                .CloseButtonClickEnabled = True
                .TitleClickEnabled = True
                .TextClickEnabled = True
                .DrawTextFocusRect = False

                .KeepVisibleOnMouseOver = False
                .ReShowOnMouseOver = True

                .Show("Message: ", txt, Integer.Parse("500"), Integer.Parse("10000"), Integer.Parse("200"))

            End With

        Catch ex As Exception
        End Try
    End Sub
    Private Sub seen()
        ' Marks the memo held in memoID as seen by the signed-in employee. memoID must already be
        ' set before this runs.
        Dim lc As New memo(memoID)
        lc.ToStaff = New Employee(myEmployeeID)
        lc.MemoSeen()
    End Sub

    Private Sub btnExpected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExpected.Click
        Try
            ' Transfer is disabled before reloading and becomes enabled again only when a row is
            ' clicked.
            btnTransferred.Enabled = False
            loadconsolidations()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lblExamination_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New frmTrackingExamination
        frm.Show(MainForm1)
    End Sub

    Private Sub lnkTrackCargo_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            ' Call New lets a method run on a new object that is not kept in a variable. The
            ' tracking window opens non-modally, owned by MainForm1, for the last selected bill
            ' and master.
            Call New HouseTracking(BoL, 0, vmasterid, "").Show(MainForm1)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkBLNotInvoiced_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Try
            BLNotInvoiced()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkCustomerActivities_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Try
            DayActivities()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkOutstandingInvoices_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        showForm(New UIOpenInvoices())
    End Sub

    Private Sub lnkPendingFreight_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        showForm(New UIFreightPendingDocuments)
    End Sub


    Private Sub lnkMsgRefresh_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub cmuTaskDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmuTaskDetails.Click
        Dim frm As New UIProjectTask(HouseID, myEmployeeID, BoL, taskID, "")
        frm.ShowDialog()
    End Sub

    Private Sub TrackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackToolStripMenuItem.Click
        Try
            ' Same tracking window as the link handler, but modal, so the start page waits until
            ' it closes.
            Dim frm As New HouseTracking(BoL, 0, vmasterid, "")
            frm.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkPendingIssues_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkPendingIssues.LinkClicked
        showForm(New UIIssuesList())
    End Sub

    Private Sub UpdatePackageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdatePackageToolStripMenuItem.Click
        Dim wp As New AddPackage(packageID, 0, 0)
        wp.ShowDialog()
    End Sub

    Private Sub cmuDispatchPackage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmuDispatchPackage.Click
        ' CShort accepts only values from -32768 to 32767; a larger pkgItemID throws an
        ' OverflowException here, outside any Try.
        Dim pkg As New UIDispatchWarehousePackages(outgoingID, CShort(pkgItemID))
        pkg.ShowDialog()
    End Sub

    Private Sub EditMemoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditMemoToolStripMenuItem.Click
        showForm(New UIMemos(memoID))
    End Sub


    Private Sub lvStickerAlert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvStickerAlert.Click
        Try
            ' Column 4 holds the reminder id and column 3 its details. The edit link is enabled
            ' only after both are read; if the id is not numeric, the link and details keep their
            ' earlier state.
            Dim selectedJob As ListViewItem = CType(lvStickerAlert.SelectedItems(0), ListViewItem)
            hrReminderID = CType(selectedJob.SubItems(4).Text, Integer)
            txtHRreminderdetails.Text = selectedJob.SubItems(3).Text
            lnkEditAlert.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkHRReminderRefresh_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkHRReminderRefresh.LinkClicked
        fillHR_ReminderAlerts()
    End Sub

    Private Sub lnkEditAlert_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkEditAlert.LinkClicked

        ' Opens the HR reminder editor for the id saved by the last successful row click.
        Dim frm As New UIHrReminders(hrReminderID)
        frm.ShowDialog()
    End Sub

    Private Sub lnkNewAppointment_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New UIFollowUp()
        frm.ShowDialog()
    End Sub

    Private Sub btnPortActivities_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPortActivities.Click
        showForm(New UIShipmentMonitoring)
    End Sub

    Private Sub lvEmployeesResuming_FormatRow(ByVal sender As Object, ByVal e As BrightIdeasSoftware.FormatRowEventArgs) Handles lvEmployeesResuming.FormatRow
        Try
            ' Colours are applied in order, so a later check can override an earlier one. Zero
            ' days with status "EXCUSE TAKEN" gives green, and zero days with any other status
            ' gives silver. Three days gives blue, and six days keeps the default colour. Minus
            ' two first matches the blue check (at most five and not zero), then the negative
            ' check turns it red. The status comparison is case-sensitive.
            Try
                Dim el As New employeeLeave
                ' The new object is replaced straight away by the row's model. If the model is not
                ' an employeeLeave, the cast throws, the inner catch absorbs it and the row keeps
                ' its default colour.
                el = CType(e.Model, employeeLeave)
                If el.DaysLeft1 = 0 And el.Status = "EXCUSE TAKEN" Then
                    e.Item.ForeColor = Color.Green

                ElseIf el.DaysLeft1 = 0 And el.Status <> "EXCUSE TAKEN" Then
                    e.Item.ForeColor = Color.Silver
                End If


                If el.DaysLeft1 <= 5 And el.DaysLeft1 <> 0 Then
                    e.Item.ForeColor = Color.Blue
                End If
                If el.DaysLeft1 < 0 Then
                    e.Item.ForeColor = Color.Red
                End If
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub
End Class
