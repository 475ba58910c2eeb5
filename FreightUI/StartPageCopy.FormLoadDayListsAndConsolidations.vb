' Builds the start page's dashboard when the form loads and handles its links and consolidation
' buttons. StartPage_Load picks which pages and panels show from the user's role and warehouse
' settings, then runs loaders that query business objects and put the results into list views or
' link labels. Clicking or arrowing through lvConsolidations copies the selected row's bill of
' lading, date, container and master id into shared variables (BoL, adate, contNo, vmasterid). The
' resource-centre, master-document and track-online handlers read those variables, so they act on
' the row last clicked. The transfer and discharge buttons instead read the selected row directly,
' record a tracking event against its master and reload the consolidation list.
Imports LansaVex

Partial Class StartPageCopy
    Inherits System.Windows.Forms.Form

    Private Sub DayActivities()
        Try
            ' Only the final True carries a value here; the object is used just to run the
            ' activity query.
            Dim myprocess As New trackingidf("", "", Nothing, Nothing, Nothing, "", False, Nothing, True, Nothing, Nothing, Nothing)
            ' Both bounds are today's date, so the query covers a single day.
            Dim activities = myprocess.selectActivities(Now.Date, Now.Date)
            For Each trackingidf As trackingidf In activities
                ' The item text joins the master and house bills. For example, master M1 and house
                ' H1 give "M1 ( HSE. BL H1) ".
                Dim jobitem As New ListViewItem(trackingidf.myitem.oceanmaster.billoflading & " ( HSE. BL " & trackingidf.myitem.billoflading & ") ")

                With jobitem.SubItems
                    .Add(trackingidf.myitem.consignee.name)
                    .Add(trackingidf.idfnumber)
                    .Add(trackingidf.invoicenumber)
                End With
                ' Tag keeps the whole tracking object with the item, not just the displayed text.
                jobitem.Tag = trackingidf

            Next
        Catch ex As Exception
        End Try
    End Sub
    Private Sub myAssignments()
        Try
            ' The team task carries only an employee built from myEmployeeID with the "ON DUTY"
            ' text; selectEmployeeTasks works from that employee.
            Dim selectedtask As New projecttaskTeam(Nothing, New employee(myEmployeeID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False))
            ' The list is cleared before the query, so an empty or missing result leaves it empty
            ' rather than showing the previous tasks.
            lvAssignment.Items.Clear()
            Dim alltasks = selectedtask.selectEmployeeTasks
            If alltasks Is Nothing OrElse alltasks.Count = 0 Then Exit Sub
            For Each teamtask As projecttaskTeam In alltasks

                Dim jobitem As New ListViewItem(teamtask.projecttask.TaskName)

                With jobitem.SubItems
                    .Add(teamtask.projecttask.Norrarix.billoflading)
                    .Add(teamtask.projecttask.Norrarix.consignee.name)
                    ' The three colour rules test disjoint date ranges (overdue, due today, due
                    ' later), so at most one applies. Red needs both an end date before today and
                    ' less than 100 percent complete, so an overdue task that is already finished
                    ' keeps the default colour.
                    If (teamtask.projecttask.percentComplete < 100) And (teamtask.projecttask.taskEnd < Today.Date) Then
                        ' UseItemStyleForSubItems makes every subitem, including those added
                        ' below, take the item's colour, so a whole row is coloured.
                        jobitem.UseItemStyleForSubItems = True
                        jobitem.ForeColor = Color.Red
                    End If
                    If (teamtask.projecttask.taskEnd = Today.Date) Then
                        jobitem.UseItemStyleForSubItems = True
                        jobitem.ForeColor = Color.DarkGreen
                    End If
                    ' DateDiff counts whole days from today to the end date. An end date 3 days
                    ' ahead gives 3 and is coloured blue. An end date 6 days ahead gives 6 and
                    ' gets no colour. Today gives 0 and is left to the green rule above.
                    If DateDiff(DateInterval.Day, Now.Date, teamtask.projecttask.taskEnd) <= 5 And DateDiff(DateInterval.Day, Now.Date, teamtask.projecttask.taskEnd) > 0 Then
                        jobitem.UseItemStyleForSubItems = True
                        jobitem.ForeColor = Color.Blue
                    End If
                    .Add(teamtask.projecttask.percentComplete)
                    .Add(teamtask.myemployee.Fullname)
                    ' The end date is shown as text such as "Mon, 05 Feb 2024", so it cannot be
                    ' sorted or parsed back as a date without reparsing.
                    .Add(teamtask.projecttask.taskEnd.ToString("ddd, dd MMM yyyy"))
                    .Add(teamtask.myemployee.Status)
                    ' TaskId and norrarixid land at subitem indexes 7 and 8, counting the item
                    ' text as 0. Readers of this list depend on those positions.
                    .Add(teamtask.projecttask.TaskId)
                    .Add(teamtask.projecttask.Norrarix.norrarixid)
                End With
                lvAssignment.Items.Add(jobitem)
            Next
        Catch ex As Exception
        End Try
    End Sub
    Private Sub LatestPackages()
        Dim processpacks As New package(Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", Nothing, "", Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing)
        ' The current packages are handed to the list view in one SetObjects call, which replaces
        ' the rows it shows.
        Dim packsres = processpacks.selectCurrentpackages
        lvPackages.SetObjects(packsres)
    End Sub
    Private Sub OutGoingPackages()
        ' Apart from the 1, the constructor arguments are empty; the object only runs the
        ' outgoing-package query.
        Dim processpacks As New outgoingitem(Nothing, "", Nothing, 1, Nothing, Nothing, Nothing, False, Nothing, "", Nothing, Nothing, Nothing)
        Dim packsres = processpacks.SelectAllOutGoingPackages
        lvOutgoingPackages.SetObjects(packsres)
    End Sub
    Private Sub PendingIssues()
        Dim dresult As Integer = 0
        ' The issue carries a User built from myuserid, so the pending count is computed for the
        ' signed-in user.
        Dim mytask As New Issue(Nothing, Nothing, "", New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, False)
        dresult = mytask.SelectPendingIssue
        ' The integer count is converted implicitly to its text for the link label.
        lnkPendingIssues.Text = dresult
    End Sub
    Private Sub PendingDutyDelays()
        Dim dresult As Integer = 0
        ' No user is attached here, unlike PendingIssues, so the delay count comes from
        ' SelectPendingDelays without a user filter on this object.
        Dim mytask As New Issue(Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        dresult = mytask.SelectPendingDelays
        lnkDutyDelays.Text = dresult
    End Sub
    Private Sub ClientRenewals()
        Dim iresult As Integer = 0
        Dim mytask As New clientrenewalitem(Nothing, Nothing, Nothing, Nothing, Nothing, " ", Nothing, Nothing, Nothing)
        iresult = mytask.SelectClientrenewalitemAlertsCount
        lnkClientRenewals.Text = iresult
    End Sub
    Private Sub EmployeesResuming()
        Try
            Dim mytask As New employeeLeave(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, "", "", Nothing, Nothing, "", Nothing, Nothing)
            ' Any failure in the query or binding is discarded, and the resuming list keeps
            ' whatever it showed before.
            Dim employeestasks = mytask.selectemployeeResuming
            lvEmployeesResuming.SetObjects(employeestasks)

        Catch ex As Exception
        End Try
    End Sub
    Private Sub lnkNewMemo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkNewMemo.LinkClicked
        Dim nmemo As New UIMemos
        showForm(nmemo)
    End Sub
    Private Sub lnkLoadMemos_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadMemos.LinkClicked
        loadMemos()
    End Sub
    Private Sub StartPage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the exact text "Stevedore" shows the port-call button. Any other value hides it.
        If StevedoreUse = "Stevedore" Then
            krbtnDirPortCall.Visible = True
        Else
            krbtnDirPortCall.Visible = False
        End If
        ' When Export is off, the shipment page is selected. If MD or GM is set, the block below
        ' then selects the MD page instead, so the later assignment decides the opening page.
        If Export = True Then
            krPageExportSummary.Visible = True
            cargoExporttrack()

        Else
            krPageExportSummary.Visible = False
            krNavNotifier.SelectedPage = krpageShipment
        End If

        If (MD = True Or GM = True) Then
            krPageMD.Visible = True
            cargoImporttrackDirector()

            krNavNotifier.SelectedPage = krPageMD
        Else
            krPageMD.Visible = False

        End If
        ' GM users still see the MD page from the block above but lose the expenses and invoices
        ' panels and the employees button.
        If GM Then
            krpnlExpenses.Visible = False
            krpnlInvoices.Visible = False
            btnDirEmployees.Visible = False
        End If
        ' These loaders run outside the Try below, in a fixed order, and each fills its own
        ' control.
        fillHR_ReminderAlerts()
        cargoImporttrack()
        loadMemos()
        PendingIssues()
        ClientRenewals()
        DueFollowUps()
        PendingDutyDelays()
        ' The HR leave page and its resuming list load only for HR, the Boss or Frontdesk groups,
        ' or department heads.
        If Hr = True Or UserGroup = "Boss" Or UserGroup = "Frontdesk" Or deptHead = True Then
            krPageHRLeave.Visible = True
            EmployeesResuming()
        End If

        If UserGroup = "Accounts" Or UserGroup = "Accounting" Or Accounts = True Then
            ' The marketing-estimates timer starts only for accounting users. Its tick handler
            ' does the work later, not here.
            tmrMarketingEstimates.Start()
        End If

        ' Every step inside this Try shares one handler, so an exception in any step skips all
        ' steps after it, including the database label and the warehouse page setup.
        Try
            pageHeader.Text = "Welcome, " & myUserFullName & " : " & Format(Now, "dddd, MMMM dd, yyyy")
            If WarehouseUse <> "WarehouseExclusive" Then
                ' Warehouse-exclusive setups never load consolidations, and their shipment page is
                ' removed further down.
                loadconsolidations()
            End If
            AccountingNotification()

            tmrreminderCheck.Start()
            reminders()

            myAssignments()
            lblDatabase.Text = conn.mydatabase
            ' Each warehouse mode fixes which pages exist. Exclusive removes the shipment page and
            ' hides clearing commands. None removes the warehouse page. Clearing keeps both and
            ' loads the package lists. Any other value changes no pages.
            If WarehouseUse = "WarehouseExclusive" Then
                krpageShipment.Visible = False
                krpageOutGoingPackages.Visible = True
                krNavNotifier.Pages.Remove(krpageShipment)
                krPagePortProcesses.Visible = False
                LatestPackages()
                krpageWarehouse.Visible = True
                OutGoingPackages()
                pnlClearingCommands.Visible = False
            ElseIf WarehouseUse = "WarehouseNone" Then
                krpageWarehouse.Visible = False
                krNavNotifier.Pages.Remove(krpageWarehouse)
                krpageShipment.Visible = True
                krpageOutGoingPackages.Visible = False
            ElseIf WarehouseUse = "WarehouseClearing" Then
                LatestPackages()
                krpageWarehouse.Visible = True
                OutGoingPackages()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The buttons are enabled before the row is read. If nothing is selected, SelectedItems(0)
    ''' throws, the catch discards it, and the buttons stay enabled with the shared variables
    ''' unchanged.
    ''' </summary>
    Private Sub lvConsolidations_Click(sender As Object, e As EventArgs) Handles lvConsolidations.Click
        btnTransferred.Enabled = True
        btnTrackOnline.Enabled = True
        Try
            ' Column layout read here: item text is the bill of lading, subitem 3 is the
            ' container, 4 is the date, 6 is the status and 9 is the master id.
            Dim selectedcoso As ListViewItem = lvConsolidations.SelectedItems(0)
            BoL = selectedcoso.Text
            adate = selectedcoso.SubItems(4).Text
            vmasterid = selectedcoso.SubItems(9).Text
            contNo = selectedcoso.SubItems(3).Text
            ' The status is compared case-insensitively with the same text that
            ' btnDischarge_Click_1 records as its event name. A row already at that status
            ' therefore cannot be discharged again but can still be transferred.
            If selectedcoso.SubItems(6).Text.ToLower = "Discharged / Loaded".ToLower Then
                btnTransferred.Enabled = True
                btnDischarge.Enabled = False
            Else
                btnTransferred.Enabled = True
                btnDischarge.Enabled = True
            End If
            selectedcoso.ToolTipText = vmasterid
            ' The cargo query is keyed by the master id taken from column 9. The other arguments
            ' are fixed filler values.
            Dim cargo As New norrarix(Nothing, Nothing, "", New OceanMaster(vmasterid, Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", 7), "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, Nothing, Nothing, Nothing, Nothing, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            Dim I As String = ""
            Dim party = cargo.selectnorrarixs
            ' With no house records, the tooltip says so. Otherwise it lists one line per house as
            ' "consignee  Notify: notify", each line starting with a line break.
            If party.Count = 0 Then
                ToolTip2.SetToolTip(lvConsolidations, "No consignee entered")
            Else
                For Each house As norrarix In party
                    I = I & vbCrLf & house.consignee.name & "  Notify: " & house.notify
                Next
                ToolTip2.SetToolTip(lvConsolidations, I & vbCrLf)

            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub EditInResourceCentreToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditInResourceCentreToolStripMenuItem.Click
        ' The resource centre opens with adate, the column-4 text of the row last clicked in
        ' lvConsolidations.
        Dim ResourceCenter As New UIResourceCenter(adate)
        showForm(ResourceCenter)
    End Sub
    Private Sub AccountingNotification()
        Dim mynot As New notification
        ' The notifications are fetched into a local and not shown by this method.
        Dim notifications = mynot.accountingNotifications
    End Sub

    Private Sub lnkRefresh_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRefresh.LinkClicked
        ' Refresh reruns only these five loaders. Consolidations, packages, renewals and HR lists
        ' keep what they showed.
        PendingDutyDelays()
        reminders()
        myAssignments()
        cargoImporttrack()
        PendingIssues()
    End Sub

    Private Sub lblidfpending_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim nwindow As New frmIDFToSubmit
        ' Passing MainForm1 as owner keeps the window above the main form and minimises it with
        ' the main form.
        nwindow.Show(MainForm1)
    End Sub

    Private Sub lblpending_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblpending.LinkClicked
        Dim serv As New UIShipmentMonitoring
        showForm(serv)
    End Sub

    Private Sub lblidfsubmitted_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim nwindow As New frmIDFSubmitted
        nwindow.Show(MainForm1)
    End Sub

    Private Sub lblfcvrIssued_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim nwindow As New frmFCVRIssued
        nwindow.Show(MainForm1)

    End Sub

    Private Sub lblfcvrReceived_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim nwindow As New frmFCVRReceived
        nwindow.Show(MainForm1)
    End Sub

    Private Sub lblendorsed_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim nwindow As New frmBOEEndorsed
        nwindow.Show(MainForm1)
    End Sub

    Private Sub lbldutypaid_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim nwindow As New BOEDutyPaid
        nwindow.Show(MainForm1)
    End Sub

    Private Sub lblCompliance_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim nwindow As New frmCargoAtCompliance
        nwindow.Show(MainForm1)
    End Sub

    Private Sub lblDeliveryNotAllowed_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim nwindow As New frmNoDeliveryAllowed
        nwindow.Show(MainForm1)
    End Sub

    Private Sub lblReleased_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim nwindow As New frmCargoReleased
        nwindow.Show(MainForm1)
    End Sub


    Private Sub lvConsolidations_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvConsolidations.KeyUp
        ' Arrow keys move the selection without a click, so the click handler is rerun on key
        ' release to keep the shared variables and buttons in step with the newly selected row.
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then
            lvConsolidations_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Although named for discharge, this handles btnTransferred and records the "Transferred"
    ''' event.
    ''' </summary>
    Private Sub btnDischarge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTransferred.Click
        Try
            ' The column-4 date is parsed with CDate and compared with today. An ETA of tomorrow
            ' is refused, while an ETA of today passes. Text that cannot be parsed, or having no
            ' selected row, throws and reaches the message in the catch.
            If CDate(lvConsolidations.SelectedItems(0).SubItems(4).Text) > Now.Date Then
                MsgBox("You cannot transfer shipment that has not arrived", MsgBoxStyle.Exclamation, "Check ETA")
                Exit Sub
            End If

            Dim Tracker As New norrarixtracking(Nothing, Nothing, "", "", Nothing, "", "", 1, Nothing, Nothing)
            Tracker.eventname = "Transferred"
            Tracker.eventstatus = "Transferred to freight station"
            ' The master id is read from the selected row's column 9, the row whose ETA was
            ' checked above.
            Tracker.norrarix = New norrarix(Nothing, Nothing, "", New OceanMaster(CType(lvConsolidations.SelectedItems(0).SubItems(9).Text, Integer), Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", 7), "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, Nothing, Nothing, Nothing, Nothing, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            ' The list reloads and the button is disabled only when addomastertracking reports
            ' success. A False result leaves both unchanged and shows no message.
            If Tracker.addomastertracking Then
                loadconsolidations()
                btnTransferred.Enabled = False
            End If
        Catch ex As Exception
            MsgBox("The transfer could not be recorded: " & ex.Message, MsgBoxStyle.Exclamation, "Transfer")
        End Try
    End Sub

    Private Sub cmnuDischarge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuDischarge.Click
        Try
            ' PerformClick raises the transfer handler only when btnTransferred can be selected,
            ' so the menu obeys the button's enabled state.
            btnTransferred.PerformClick()
        Catch ex As Exception
        End Try
    End Sub


    Private Sub lnkDelAllowed_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim nwindow As New frmDelAllowed
        nwindow.Show(MainForm1)
    End Sub

    Private Sub btnDischarge_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDischarge.Click
        Try
            ' Same ETA rule as the transfer handler. An unparsable date or a missing selection is
            ' discarded silently by the catch here.
            If CDate(lvConsolidations.SelectedItems(0).SubItems(4).Text) > Now.Date Then
                MsgBox("You cannot transfer shipment that has not arrived", MsgBoxStyle.Exclamation, "Check ETA")
                Exit Sub
            End If
            Dim Tracker As New norrarixtracking(Nothing, Nothing, "", "", Nothing, "", "", 1, Nothing, Nothing)
            ' This event name is the text lvConsolidations_Click compares with column 6 to decide
            ' whether discharge stays enabled.
            Tracker.eventname = "Discharged / Loaded"
            Tracker.eventstatus = "Discharged / Loaded in port"
            Tracker.norrarix = New norrarix(Nothing, Nothing, "", New OceanMaster(CType(lvConsolidations.SelectedItems(0).SubItems(9).Text, Integer), Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", 7), "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, Nothing, Nothing, Nothing, Nothing, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            If Tracker.addomastertracking Then
                loadconsolidations()
                btnDischarge.Enabled = False
            End If
        Catch ex As Exception
        End Try
    End Sub


    Private Sub tsmnuTrackOnline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmnuMasterDoc.Click

        ' BoL holds the bill of lading from the row last clicked, so the master document shown
        ' depends on that earlier click.
        Dim nob As New UIMasterBL(BoL)
        showForm(nob)
    End Sub

    Private Sub btnTrackOnline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTrackOnline.Click

        ' contNo comes from column 3 of the last clicked row. shpln is passed as it stands and is
        ' not set in this code.
        Dim bb As New UIBrowser(contNo, shpln)
        showForm(bb)
    End Sub

    Private Sub UiTab1_SelectedTabChanged(ByVal sender As Object, ByVal e As Janus.Windows.UI.Tab.TabEventArgs)


    End Sub

    Private Sub lblpending_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lblidfpending_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lnkidfsubmitted_LinkClicked(sender As Object, e As EventArgs)

    End Sub

    Private Sub lnkfcvrReceived_LinkClicked(sender As Object, e As EventArgs)

    End Sub

    Private Sub lnkNewBLFullLoad_LinkClicked(sender As Object, e As EventArgs)
        Dim fl As New FullLoad("Import")
        ' The form opens as a maximised MDI child of MainForm1 rather than as an owned window like
        ' the links above.
        fl.MdiParent = MainForm1
        fl.WindowState = FormWindowState.Maximized
        fl.Show()
    End Sub


    Private Sub lnkEnterConso_LinkClicked(sender As Object, e As EventArgs)
        ' Same MDI child setup as the full-load link, opening the master ocean entry form
        ' maximised.
        Dim oShipment As New AddMasterOcean
        oShipment.MdiParent = MainForm1
        oShipment.WindowState = FormWindowState.Maximized
        oShipment.Show()
    End Sub


End Class
