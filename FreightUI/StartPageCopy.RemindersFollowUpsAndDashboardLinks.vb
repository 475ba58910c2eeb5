' Links, buttons, timers and list clicks on the start page open other forms, refresh the reminder,
' memo, follow-up, task and HR alert lists, and show taskbar pop-up alerts. List-view click
' handlers copy values from fixed sub-item columns of the clicked row into form-level fields such
' as memoID, HouseID, BoL, taskID, hrReminderID and the follow-up fields. Menu items and links
' that open detail dialogs later read those same fields, so a row must be clicked before its
' action runs. Timer ticks re-run reminders, loadMemos, fillHR_ReminderAlerts and
' checkMarketingEstimates. DueFollowUps writes lvFollowUps rows in a column order that
' lvFollowUps_Click reads back by index.
Option Explicit On
Imports LansaVex
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Engine
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Navigator
Imports ComponentFactory.Krypton.Ribbon
Imports ComponentFactory.Krypton.Workspace
Imports WindowsApplication1
Imports FreightUI.StartPage

Partial Public Class StartPageCopy
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the resource center as a maximized MDI child of MainForm1 and shows it non-modally, so
    ''' the start page stays usable; MdiParent is set before Show so the form opens inside the main
    ''' window.
    ''' </summary>
    Private Sub lnkSearchBL_LinkClicked(sender As Object, e As EventArgs)

        Dim UIBL As New UIResourceCenter
        UIBL.MdiParent = MainForm1
        UIBL.WindowState() = FormWindowState.Maximized
        UIBL.Show()

    End Sub

    Private Sub lnkReminders_LinkClicked(sender As Object, e As EventArgs) Handles lnkReminders.LinkClicked

        ' Uses Visual Basic's default instance of UIMyReminders and shows it modally, so the start
        ' page waits until it closes.
        UIMyReminders.ShowDialog()

    End Sub


    Private Sub tmrreminderCheck_Tick(sender As Object, e As EventArgs) Handles tmrreminderCheck.Tick


        ' reminders runs before loadMemos on every tick, so both lists are refreshed at the same
        ' interval.
        Call reminders()

        Call loadMemos()
    End Sub

    ''' <summary>
    ''' Shows txt in the taskbarNotifier3 pop-up under the title "Message: ". Title and text clicks
    ''' are off here, so only the close button responds. Any exception is caught so that a failed
    ''' pop-up does not stop the caller.
    ''' </summary>
    Private Sub reminderAlert(txt As String)
        Try
            With taskbarNotifier3
                .NormalTitleColor = Color.FromName("Black")
                .HoverTitleColor = Color.Black
                .HoverContentColor = Color.White
                .NormalContentColor = Color.Yellow
                .CloseButtonClickEnabled = True
                .TitleClickEnabled = False
                .TextClickEnabled = False
                .DrawTextFocusRect = False
                .KeepVisibleOnMouseOver = False
                .ReShowOnMouseOver = True
                ' Integer.Parse on the literal strings yields the constants 500, 10000 and 200,
                ' the same three values every pop-up in this class passes.
                .Show("Message: ", txt, Integer.Parse("500"),
                      Integer.Parse("10000"),
                      Integer.Parse("200"))
            End With

        Catch ex As Exception

        End Try
    End Sub
    Private Sub lnkNewReminder_LinkClicked(sender As Object, e As EventArgs) Handles lnkNewReminder.LinkClicked

        Dim appoint As New AddReminder
        appoint.ShowDialog()


    End Sub

    Private Sub lnkViewReport_LinkClicked(sender As Object, e As EventArgs) Handles lnkViewReport.LinkClicked

        Dim UIDailyreport As New UIDailyReportList
        UIDailyreport.MdiParent = MainForm1
        UIDailyreport.WindowState() = FormWindowState.Maximized
        UIDailyreport.Show()

    End Sub

    Private Sub lnkNewReport_LinkClicked(sender As Object, e As EventArgs) Handles lnkNewReport.LinkClicked

        UIDailyReport.ShowDialog()

    End Sub

    ''' <summary>
    ''' Runs whenever the reminders link text changes. lblNewReminder is read as a count: IIf maps
    ''' an empty label to 0 before CInt, so "" gives no pop-up and "3" gives 3 &gt; 0 and a pop-up;
    ''' text CInt cannot convert throws, the Catch takes it, and no pop-up shows.
    ''' </summary>
    Private Sub lnkReminders_TextChanged(sender As Object, e As EventArgs) Handles lnkReminders.TextChanged
        Try

            If CInt(IIf(lblNewReminder.Text = "", 0, lblNewReminder.Text)) > 0 Then
                Dim content As String = "You have a new reminder"
                With taskbarNotifier3
                    .NormalTitleColor = Color.Black
                    .HoverTitleColor = Color.Black
                    .HoverContentColor = Color.White
                    .NormalContentColor = Color.Yellow
                    .CloseButtonClickEnabled = True
                    .TitleClickEnabled = False
                    ' Unlike reminderAlert, the text of this pop-up is clickable, although it also
                    ' uses taskbarNotifier3.
                    .TextClickEnabled = True
                    .DrawTextFocusRect = False
                    .KeepVisibleOnMouseOver = False
                    .ReShowOnMouseOver = True
                    .Show("Reminder", content, Integer.Parse("500"),
                          Integer.Parse("10000"),
                          Integer.Parse("200"))

                End With
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same styling as reminderAlert but on taskbarNotifier2, with title and text clicks enabled; a
    ''' separate notifier instance keeps this alert's settings apart from the others.
    ''' </summary>
    Private Sub reminderAnnouncementAlert(txt As String)
        Try
            With taskbarNotifier2
                .NormalTitleColor = Color.FromName("Black")
                .HoverTitleColor = Color.Black
                .HoverContentColor = Color.White
                .NormalContentColor = Color.Yellow
                .CloseButtonClickEnabled = True
                .TitleClickEnabled = True
                .TextClickEnabled = True
                .DrawTextFocusRect = False
                .KeepVisibleOnMouseOver = False
                .ReShowOnMouseOver = True
                .Show("Message: ", txt, Integer.Parse("500"),
                      Integer.Parse("10000"),
                      Integer.Parse("200"))

            End With
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Estimate announcements use their own notifier, taskbarNotifier4, configured like
    ''' reminderAnnouncementAlert with clickable title and text.
    ''' </summary>
    Private Sub reminderEstimateAnnouncement(txt As String)
        Try
            With taskbarNotifier4
                .NormalTitleColor = Color.FromName("Black")
                .HoverTitleColor = Color.Black
                .HoverContentColor = Color.White
                .NormalContentColor = Color.Yellow
                .CloseButtonClickEnabled = True
                .TitleClickEnabled = True
                .TextClickEnabled = True
                .DrawTextFocusRect = False
                .KeepVisibleOnMouseOver = False
                .ReShowOnMouseOver = True
                .Show("Message: ", txt, Integer.Parse("500"),
                      Integer.Parse("10000"),
                      Integer.Parse("200"))

            End With
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Calls MemoSeen on a memo object that carries only memoID and a ToStaff employee built from
    ''' myEmployeeID with status "ON DUTY"; the remaining constructor arguments are empty, False or
    ''' Nothing. memoID must already be set, as lvMemos_Click does before calling this.
    ''' </summary>
    Private Sub seen()
        Dim memo As New memo(memoID, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing, "", False, Nothing, "", "", Nothing, False)
        memo.ToStaff = New employee(myEmployeeID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
        memo.MemoSeen()
    End Sub
    ''' <summary>
    ''' Column 3 of the clicked row holds the memo ID. The order is needed: mark the memo seen, show
    ''' its report modally, dispose the dialog (a modal form is not disposed on close), then reload
    ''' memos so the list reflects the change. With no selected row, SelectedItems(0) throws and the
    ''' Catch leaves everything unchanged.
    ''' </summary>
    Private Sub lvMemos_Click(sender As Object, e As EventArgs) Handles lvMemos.Click
        Try
            Dim itm As ListViewItem = lvMemos.SelectedItems(0)
            memoID = itm.SubItems(3).Text
            itm = Nothing
            Call seen()
            Dim UImemo As New UIMemoRpt(memoID)
            UImemo.ShowDialog()
            UImemo.Dispose()
            Call loadMemos()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Disables btnTransferred, then reloads consolidations before refreshing reminders.
    ''' </summary>
    Private Sub btnExpected_Click(sender As Object, e As EventArgs) Handles btnExpected.Click
        Try
            btnTransferred.Enabled = False

            Call loadconsolidations()
            Call reminders()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the tracking form non-modally with MainForm1 as owner, so it stays above the main
    ''' window.
    ''' </summary>
    Private Sub lblExamination_LinkClicked(sender As Object, e As EventArgs)
        Dim track As New frmTrackingExamination
        track.Show(MainForm1)

    End Sub

    Private Sub lnkTrackCargo_LinkClicked(sender As Object, e As EventArgs)
        Try
            ' Builds and shows the tracking form in one statement, non-modally and owned by
            ' MainForm1, from the current BoL and vmasterid fields.
            Call New HouseTracking(BoL, 0, vmasterid, "").Show(MainForm1)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub lnkBLNotInvoiced_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Try
            ' The Try here only keeps an exception from BLNotInvoiced from reaching the link
            ' event.
            Call BLNotInvoiced()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub lnkCustomerActivities_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Try
            Call DayActivities()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub lnkOutstandingInvoices_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        ' Each click passes a new UIOpenInvoices instance to showForm.
        Call showForm(New UIOpenInvoices)
    End Sub

    Private Sub lnkPendingFreight_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Call showForm(New UIFreightPendingDocuments)
    End Sub

    Private Sub lnkMsgRefresh_LinkClicked(sender As Object, e As EventArgs) Handles lnkMsgRefresh.LinkClicked
        Call reminders()
    End Sub

    ''' <summary>
    ''' Toggles the link's visibility on each tick, so it blinks with one full on-off cycle every
    ''' two timer intervals.
    ''' </summary>
    Private Sub tmrBlinking_Tick(sender As Object, e As EventArgs) Handles tmrBlinking.Tick

        lnkNewReminders.Visible = Not lnkNewReminders.Visible

    End Sub

    Private Sub cmuTaskDetails_Click(sender As Object, e As EventArgs) Handles cmuTaskDetails.Click
        ' Builds the task dialog from HouseID, BoL and taskID, which lvAssignment_Click copies
        ' from the selected assignment row.
        Dim projectTskd As New UIProjectTask(HouseID, myEmployeeID, BoL, taskID, "")

        projectTskd.ShowDialog()

    End Sub

    ''' <summary>
    ''' Enables the task details and completion menu items, then copies from the selected row:
    ''' column 8 to HouseID, column 1 to BoL, column 7 to taskID.
    ''' </summary>
    Private Sub lvAssignment_Click(sender As Object, e As EventArgs) Handles lvAssignment.Click
        Try

            cmuTaskDetails.Enabled = True
            tsTaskCompleted.Enabled = True
            Dim itm As ListViewItem = lvAssignment.SelectedItems(0)
            HouseID = itm.SubItems(8).Text
            BoL = itm.SubItems(1).Text
            taskID = itm.SubItems(7).Text
            itm = Nothing

        Catch ex As Exception

        End Try

    End Sub

    Private Sub tsTaskCompleted_Click(sender As Object, e As EventArgs) Handles tsTaskCompleted.Click
        ' The task is built from taskID before asking; it is closed only after a Yes answer. If
        ' CloseTask returns True the assignment list is reloaded; otherwise the list is left as it
        ' was.
        Dim task As New task(taskID, "", "")
        Dim Res As Integer = MsgBox("Are you sure the task has been completed?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Completion Confirmation")
        If Res = MsgBoxResult.Yes Then
            If task.CloseTask = True Then
                Call MyAssignments()
            End If
        End If

    End Sub

    Private Sub TrackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TrackToolStripMenuItem.Click
        Try
            ' Modal version of the tracking view, using the same BoL and vmasterid values as
            ' lnkTrackCargo_LinkClicked.
            Dim track As New HouseTracking(BoL, 0, vmasterid, "")

            track.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub lnkPendingIssues_LinkClicked(sender As Object, e As EventArgs) Handles lnkPendingIssues.LinkClicked
        Call showForm(New UIIssuesList)
    End Sub

    Private Sub UpdatePackageToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UpdatePackageToolStripMenuItem.Click
        ' Opens the package dialog for the form-level packageID, passing 0 for the other two
        ' arguments.
        Dim package As New AddPackage(packageID, 0, 0)

        package.ShowDialog()
    End Sub

    Private Sub lnkrefreshPackage_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkrefreshPackage.LinkClicked
        LatestPackages()
    End Sub

    Private Sub cmuDispatchPackage_Click(sender As Object, e As EventArgs) Handles cmuDispatchPackage.Click
        ' Dispatch uses the form-level outgoingID and pkgItemID, so both must refer to the
        ' intended outgoing item first.
        Dim pkgdelivery As New UIDispatchWarehousePackages(outgoingID, pkgItemID)

        pkgdelivery.ShowDialog()
    End Sub

    Private Sub lnkRefreshOutgoingItem_LinkClicked(sender As Object, e As EventArgs) Handles lnkRefreshOutgoingItem.LinkClicked

        OutGoingPackages()

    End Sub

    Private Sub EditMemoToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EditMemoToolStripMenuItem.Click
        ' Edits the memo whose ID lvMemos_Click last stored in memoID.
        Call showForm(New UIMemos(memoID))
    End Sub


    ''' <summary>
    ''' Column 4 of the clicked sticker row is the HR reminder ID and column 3 its details text; the
    ''' edit link is enabled only after both are stored.
    ''' </summary>
    Private Sub lvStickerAlert_Click(sender As Object, e As EventArgs) Handles lvStickerAlert.Click
        Try
            Dim itm As ListViewItem = lvStickerAlert.SelectedItems(0)
            hrReminderID = itm.SubItems(4).Text
            txtHRreminderdetails.Text = itm.SubItems(3).Text
            itm = Nothing
            lnkEditAlert.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkHRReminderRefresh_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkHRReminderRefresh.LinkClicked
        Call fillHR_ReminderAlerts()
    End Sub

    Private Sub lnkEditAlert_LinkClicked(sender As Object, e As EventArgs) Handles lnkEditAlert.LinkClicked
        ' Opens the HR reminder editor for the ID stored by lvStickerAlert_Click;
        ' lnkNewAlert_LinkClicked instead uses the default instance without an ID.
        Dim hr As New UIHrReminders(hrReminderID)
        hr.ShowDialog()
    End Sub
    Private Sub lnkNewAppointment_LinkClicked(sender As Object, e As EventArgs) Handles lnkNewAppointment.LinkClicked
        ' Parameterless constructor, for a new follow-up; editing goes through the nine-argument
        ' constructor in lvFollowUps_DoubleClick.
        Dim AppointmentReminder As New UIFollowUp
        AppointmentReminder.ShowDialog()
    End Sub

    Private Sub btnPortActivities_Click(sender As Object, e As EventArgs) Handles btnPortActivities.Click

        ' Opens the same shipment monitoring form as krbtnMDPortProcess_Click.
        Call showForm(New UIShipmentMonitoring)
    End Sub

    ''' <summary>
    ''' Colors each ObjectListView row from the model's DaysLeft1. The tests run in sequence and
    ''' later ones override: 0 gives green, 1 to 5 gives blue, and any negative value first gets
    ''' blue from the second test and then red. For example, 3 is blue, -2 is red, and 6 keeps the
    ''' default color. A model that is not an employeeLeave throws on assignment and the row is left
    ''' unformatted.
    ''' </summary>
    Private Sub lvEmployeesResuming_FormatRow(sender As Object, e As BrightIdeasSoftware.FormatRowEventArgs) Handles lvEmployeesResuming.FormatRow
        Try
            Try
                Dim leave As New employeeLeave(0, Nothing, 0, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, "", "", Nothing, 0, "", Nothing, Nothing)
                leave = e.Model
                If leave.DaysLeft1 = 0 Then
                    CType(e.Item, ListViewItem).ForeColor = Color.Green
                End If
                If leave.DaysLeft1 <= 5 And leave.DaysLeft1 <> 0 Then
                    CType(e.Item, ListViewItem).ForeColor = Color.Blue
                End If
                If leave.DaysLeft1 < 0 Then
                    CType(e.Item, ListViewItem).ForeColor = Color.Red
                End If
            Catch ex As Exception

            End Try
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkRefreshEmployeeLeave_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkRefreshEmployeeLeave.LinkClicked
        Try
            Call EmployeesResuming()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Does nothing itself; the edit action runs in lvFollowUps_DoubleClick, which also handles
    ''' lnkEditAppointments.Click.
    ''' </summary>
    Private Sub lnkEditAppointments_LinkClicked(sender As Object, e As EventArgs) Handles lnkEditAppointments.LinkClicked

    End Sub

    Private Sub lnkFollowUp_LinkClicked(sender As Object, e As EventArgs) Handles lnkFollowUp.LinkClicked
        Call DueFollowUps()

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    Private Sub TextBox12_TextChanged(sender As Object, e As EventArgs) Handles TextBox12.TextChanged

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click

    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click

    End Sub

    Private Sub Label10_Click(sender As Object, e As EventArgs) Handles Label10.Click

    End Sub

    Private Sub TextBox13_TextChanged(sender As Object, e As EventArgs) Handles TextBox13.TextChanged

    End Sub

    Private Sub TextBox14_TextChanged(sender As Object, e As EventArgs) Handles TextBox14.TextChanged

    End Sub

    Private Sub TextBox15_TextChanged(sender As Object, e As EventArgs) Handles TextBox15.TextChanged

    End Sub

    Private Sub lvFollowUps_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvFollowUps.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Loads follow-ups for the current employee (myEmployeeID) into lvFollowUps. The edit link is
    ''' disabled and the list cleared first, so no stale row can be edited. When DueFollowUps
    ''' returns Nothing or an empty list, the list stays empty.
    ''' </summary>
    Private Sub DueFollowUps()
        Try
            Dim followup As New Clientfollowup(0, Nothing, Nothing, Nothing, Nothing, New employee(myEmployeeID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), "", Nothing, "")
            Dim followups As ArrayList


            lnkEditAppointments.Enabled = False
            lvFollowUps.Items.Clear()
            followups = followup.DueFollowUps
            If followups Is Nothing OrElse followups.Count = 0 Then
            Else
                ' The loop reuses the followup variable, so after it ends that variable refers to
                ' the last item, not the query object.
                For Each followup In followups
                    ' Column layout, read back by lvFollowUps_Click: 0 purpose, 1 date and time, 2
                    ' client, 3 contact, 4 employee, 5 purpose, 6 response, 7 follow ID, 8 contact
                    ' number, 9 client name and number, 10 client ID, 11 next contact date, 12
                    ' contact date, 13 employee. Adding or moving an Add shifts these indexes.
                    Dim li As New ListViewItem(followup.Purpose)
                    With li.SubItems
                        .Add(followup.NextContactDate.ToString("dd MMM yyyy") + " : " + followup.AppointTime.ToString)
                        .Add(followup.Client.name)
                        Dim datete As Integer = DateDiff(DateInterval.Day, followup.NextContactDate, Now.Date)
                        ' A difference of at least -7 days catches any next contact up to seven
                        ' days ahead or already past, marking the row red with an "Almost Due"
                        ' tooltip; later tests may recolor it but keep the tooltip.
                        If DateDiff(DateInterval.Day, followup.NextContactDate, Now.Date) >= -7 Then
                            li.UseItemStyleForSubItems = True
                            li.ForeColor = Color.Red
                            li.ToolTipText = "Almost Due"
                        End If

                        If followup.NextContactDate < Today.Date Then
                            li.UseItemStyleForSubItems = True
                            li.ForeColor = Color.Red

                        End If

                        ' Example with today as reference: a follow-up due today is first red,
                        ' then LawnGreen here; one due yesterday stays red; one due in 3 days
                        ' turns blue below; one due in 6 days stays red; one due in 10 days keeps
                        ' the default color and has no tooltip.
                        If followup.NextContactDate = Today.Date Then
                            li.UseItemStyleForSubItems = True
                            li.ForeColor = Color.LawnGreen

                        End If
                        ' Blue covers only dates 1 to 5 days ahead, so it overrides the red set
                        ' above for those rows.
                        If DateDiff(DateInterval.Day, Now.Date, followup.NextContactDate) <= 5 And DateDiff(DateInterval.Day, Now.Date, followup.NextContactDate) > 0 Then
                            li.UseItemStyleForSubItems = True
                            li.ForeColor = Color.Blue
                        End If
                        .Add(followup.ContactPersonId.contactname)
                        .Add(followup.Employee.LastName + ", " + followup.Employee.Name + " " + followup.Employee.Middlename + "( " + followup.Employee.Dept.name + " )")

                        .Add(followup.Purpose)
                        .Add(followup.Response)
                        .Add(followup.FollowId)
                        .Add(followup.ContactPersonId.contactNumber)
                        .Add(followup.Client.name + " [ " + followup.Client.clientnumber + " ]")
                        .Add(followup.Client.clientid)
                        .Add(followup.NextContactDate)
                        .Add(followup.ContactDate)
                        .Add(followup.Employee.LastName + ", " + followup.Employee.Name + " " + followup.Employee.Middlename + "( " + followup.Employee.Dept.name + " )")
                    End With

                    lvFollowUps.Items.Add(li)
                Next
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Copies the clicked row's columns into the form-level follow-up fields using the layout from
    ''' DueFollowUps, then enables the edit link.
    ''' </summary>
    Private Sub lvFollowUps_Click(sender As Object, e As EventArgs) Handles lvFollowUps.Click
        Dim ItemX As ListViewItem = lvFollowUps.SelectedItems(0)
        ClientID = ItemX.SubItems(10).Text
        Purpose = ItemX.SubItems(0).Text
        contact = ItemX.SubItems(3).Text
        emp = ItemX.SubItems(4).Text
        contDate = ItemX.SubItems(12).Text
        NcontDate = ItemX.SubItems(11).Text
        FollowupResponse = ItemX.SubItems(6).Text
        followID = ItemX.SubItems(7).Text
        clName = ItemX.SubItems(9).Text
        ItemX = Nothing
        lnkEditAppointments.Enabled = True
    End Sub

    ''' <summary>
    ''' Relies on fields set by lvFollowUps_Click; a double-click on a row raises Click before
    ''' DoubleClick, so the fields match that row.
    ''' </summary>
    Private Sub lvFollowUps_DoubleClick(sender As Object, e As EventArgs) Handles lnkEditAppointments.Click, lvFollowUps.DoubleClick
        Try

            Dim UiFollowUp As New UIFollowUp(clName, ClientID, Purpose, contact, emp, contDate, NcontDate, FollowupResponse, followID)
            UiFollowUp.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkCurrentUpdates_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkCurrentUpdates.LinkClicked
        Call showForm(New UICurrentClearingUpdate)
    End Sub

    Private Sub lnkRefreshPortProcess_LinkClicked(sender As Object, e As EventArgs) Handles lnkRefreshPortProcess.LinkClicked
        Call cargoImporttrack()
    End Sub

    Private Sub lnkNewAlert_LinkClicked(sender As Object, e As EventArgs) Handles lnkNewAlert.LinkClicked
        ' Only department heads, HR users or the "Boss" group can open the alert editor; anyone
        ' else gets no form and no message.
        If DeptHead = True Or Hr = True Or UserGroup = "Boss" Then
            UIHrReminders.ShowDialog()
        End If
    End Sub

    Private Sub tmrAnnouncements_Tick(sender As Object, e As EventArgs) Handles tmrAnnouncements.Tick
        ' Periodically reloads the HR reminder alerts, the same list
        ' lnkHRReminderRefresh_LinkClicked reloads by hand.
        fillHR_ReminderAlerts()
    End Sub

    Private Sub lnkRefreshExport_LinkClicked(sender As Object, e As EventArgs) Handles lnkRefreshExport.LinkClicked
        Call cargoExporttrack()
    End Sub

    Private Sub tmrMarketingEstimates_Tick(sender As Object, e As EventArgs) Handles tmrMarketingEstimates.Tick
        Call checkMarketingEstimates()
    End Sub

    Private Sub lnkClientRenewals_LinkClicked(sender As Object, e As EventArgs) Handles lnkClientRenewals.LinkClicked
        ' Shows the default instance of the renewals form modally.
        UIClientItemRenewalsAlerts.ShowDialog()
    End Sub

    Private Sub lnkDutyDelays_LinkClicked(sender As Object, e As EventArgs) Handles lnkDutyDelays.LinkClicked

        Call showForm(New UIClearingDelays)

    End Sub

    Private Sub krLnkOutGoingCheques_LinkClicked(sender As Object, e As EventArgs) Handles krLnkOutGoingCheques.LinkClicked
        Call showForm(New UIOutGoingCheques)
    End Sub

    Private Sub krLnkNewBLEntries_LinkClicked(sender As Object, e As EventArgs) Handles krLnkNewBLEntries.LinkClicked
        Call showForm(New UIBLEntrySummary)
    End Sub

    Private Sub krLnkPendingBLs_LinkClicked(sender As Object, e As EventArgs) Handles krLnkPendingBLs.LinkClicked
        showForm(New UITrackingPendingBL)

    End Sub

    Private Sub krLnkCheckBLStatus_LinkClicked(sender As Object, e As EventArgs) Handles krLnkCheckBLStatus.LinkClicked
        Call showForm(New UIBLSummary)
    End Sub

    Private Sub krLnkDeptJobs_LinkClicked(sender As Object, e As EventArgs) Handles krLnkDeptJobs.LinkClicked
        Call showForm(New UITrackingContainers)

    End Sub

    Private Sub krLnkClearedContainers_LinkClicked(sender As Object, e As EventArgs) Handles krLnkClearedContainers.LinkClicked
        Call showForm(New UiClientContainersReleased)

    End Sub

    Private Sub krLnkTerminalContainers_LinkClicked(sender As Object, e As EventArgs) Handles krLnkTerminalContainers.LinkClicked
        Call showForm(New UIContainersAtTerminal)

    End Sub

    Private Sub krLnkContainerDeposits_LinkClicked(sender As Object, e As EventArgs) Handles krLnkContainerDeposits.LinkClicked
        Call showForm(New UIOutstandingContainerDeposit)

    End Sub



    Private Sub btnDirDemurrageBLs_Click(sender As Object, e As EventArgs) Handles btnDirDemurrageBLs.Click
        Dim demurage As New UIDemmurage
        Call showForm(demurage)
    End Sub

    Private Sub krLnkPettyCashReport_LinkClicked(sender As Object, e As EventArgs) Handles krLnkPettyCashReport.LinkClicked
        Call showForm(New UIPettyCashTransactionsTotal)
    End Sub

    Private Sub KryptonLinkLabel2_LinkClicked(sender As Object, e As EventArgs) Handles KryptonLinkLabel2.LinkClicked
        Call showForm(New UIOpenInvoicesClient)
    End Sub

    Private Sub KryptonLinkLabel14_LinkClicked(sender As Object, e As EventArgs) Handles KryptonLinkLabel14.LinkClicked
        Call showForm(New UIInvoiceAgeReport)
    End Sub

    Private Sub KryptonLinkLabel11_LinkClicked(sender As Object, e As EventArgs) Handles KryptonLinkLabel11.LinkClicked
        Call showForm(New UIDebtors)
    End Sub

    Private Sub btnDirEmployees_Click(sender As Object, e As EventArgs) Handles btnDirEmployees.Click
        Call showForm(New UIEmployee)
    End Sub

    Private Sub krLnkCashReport_LinkClicked(sender As Object, e As EventArgs) Handles krLnkCashReport.LinkClicked
        ' The "Cash" argument selects which account's transactions the report opens with.
        Call showForm(New UIAccountTransactions("Cash"))
    End Sub

    Private Sub krbtnMDPortProcess_Click(sender As Object, e As EventArgs) Handles krbtnMDPortProcess.Click
        Call showForm(New UIShipmentMonitoring)
    End Sub

    Private Sub krbtnDirPortCall_Click(sender As Object, e As EventArgs) Handles krbtnDirPortCall.Click
        Call showForm(New UIPortCalls)
    End Sub
End Class
