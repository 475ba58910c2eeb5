' Backs the start page's dashboard: link and button handlers open the matching forms or dialogs or
' reload tracking lists, and one handler shades cells in the employee-leave list. The Load handler
' runs first. It reads the user's role flags (Accounts, MD, GM, Export and others) and the
' DatabaseInUse setting to show or hide pages, panels and buttons, then fills the lists that
' apply. Whenever DatabaseInUse is "Remote", the loading of tracking, leave, consolidation and
' accounting data is skipped, though role-based visibility is still applied. Several menu entries
' open the same form, so changing a form's constructor means checking every handler that creates
' it.
Imports System.Data.OleDb
Imports LansaVex
Imports MySql.Data.MySqlClient
Partial Public Class StartPage
    Inherits System.Windows.Forms.Form

    Private Sub lnkRefreshEmployeeLeave_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkRefreshEmployeeLeave.LinkClicked
        Try
            ' Any exception from the reload is caught and discarded, so a click that fails shows
            ' no message.
            Me.EmployeesResuming()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub lnkEditAppointments_LinkClicked(sender As Object, e As EventArgs)

    End Sub


    Private Sub lnkFollowUp_LinkClicked(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox12_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub Label10_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox13_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox14_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox15_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub lvFollowUps_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub lvFollowUps_DoubleClick(sender As Object, e As EventArgs)
        Try
            Dim followupframe As New UIFollowUp(clName, ClientID, Purpose, contact, emp, contDate, NcontDate, FollowupResponse, followID)
            followupframe.ShowDialog()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub lnkCurrentUpdates_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkCurrentUpdates.LinkClicked
        ''Tracking the current containers with clearing agents
        showForm(New UICurrentClearingUpdate)
    End Sub

    Private Sub lnkRefreshPortProcess_LinkClicked(sender As Object, e As EventArgs) Handles lnkRefreshPortProcess.LinkClicked
        ' lnkRefreshImportTrack (below) calls the same cargoImporttrack, so both links refresh the
        ' same import tracking.
        cargoImporttrack()
    End Sub


    Private Sub lnkNewAlert_LinkClicked(sender As Object, e As EventArgs) Handles lnkNewAlert.LinkClicked
        ' Comparison binds tighter than Or, so this reads DeptHead Or Hr Or (UserGroup = "Boss");
        ' any other user clicks the link and nothing opens, with no message.
        If DeptHead Or Hr Or UserGroup = "Boss" Then UIHrReminders.ShowDialog()
    End Sub
    Private Sub tmrAnnouncements_Tick(sender As Object, e As EventArgs) Handles tmrAnnouncements.Tick
        ' Runs on every tick of tmrAnnouncements, so the HR reminder alerts are reloaded once per
        ' timer interval for as long as the timer runs.
        fillHR_ReminderAlerts()
    End Sub

    Private Sub lnkRefreshExport_LinkClicked(sender As Object, e As EventArgs) Handles lnkRefreshExport.LinkClicked
        cargoExporttrack()
    End Sub

    Private Sub tmrMarketingEstimates_Tick(sender As Object, e As EventArgs) Handles tmrMarketingEstimates.Tick
        If DatabaseInUse <> "Remote" Then

        End If
    End Sub

    Private Sub lnkClientRenewals_LinkClicked(sender As Object, e As EventArgs) Handles lnkClientRenewals.LinkClicked
        UIClientItemRenewalsAlerts.ShowDialog()

    End Sub

    Private Sub lnkDutyDelays_LinkClicked(sender As Object, e As EventArgs) Handles lnkDutyDelays.LinkClicked
        showForm(New UIClearingDelays)
    End Sub

    Private Sub krLnkOutGoingCheques_LinkClicked(sender As Object, e As EventArgs) Handles krLnkOutGoingCheques.LinkClicked
        showForm(New UIOutGoingCheques)
    End Sub

    Private Sub krLnkNewBLEntries_LinkClicked(sender As Object, e As EventArgs) Handles krLnkNewBLEntries.LinkClicked
        showForm(New UIBLEntrySummary)
    End Sub

    Private Sub krLnkPendingBLs_LinkClicked(sender As Object, e As EventArgs) Handles krLnkPendingBLs.LinkClicked
        showForm(New UITrackingPendingBL)
    End Sub

    Private Sub krLnkCheckBLStatus_LinkClicked(sender As Object, e As EventArgs) Handles krLnkCheckBLStatus.LinkClicked
        showForm(New UIBLSummary)
    End Sub

    Private Sub krLnkDeptJobs_LinkClicked(sender As Object, e As EventArgs) Handles krLnkDeptJobs.LinkClicked
        ' krbtnPendingJob_Click opens UITrackingContainers too, so both entries lead to the same
        ' form.
        showForm(New UITrackingContainers)
    End Sub

    Private Sub krLnkClearedContainers_LinkClicked(sender As Object, e As EventArgs) Handles krLnkClearedContainers.LinkClicked
        showForm(New UiClientContainersReleased)
    End Sub

    Private Sub krLnkTerminalContainers_LinkClicked(sender As Object, e As EventArgs) Handles krLnkTerminalContainers.LinkClicked
        showForm(New UIContainersAtTerminal)

    End Sub

    Private Sub krLnkContainerDeposits_LinkClicked(sender As Object, e As EventArgs) Handles krLnkContainerDeposits.LinkClicked
        showForm(New UIOutstandingContainerDeposit)
    End Sub

    Private Sub btnDirDemurrageBLs_Click(sender As Object, e As EventArgs) Handles btnDirDemurrageBLs.Click
        showForm(New UIDemmurage)
    End Sub

    Private Sub krLnkPettyCashReport_LinkClicked(sender As Object, e As EventArgs) Handles krLnkPettyCashReport.LinkClicked
        showForm(New UIPettyCashTransactionsTotal)
    End Sub

    Private Sub KryptonLinkLabel2_LinkClicked(sender As Object, e As EventArgs) Handles KryptonLinkLabel2.LinkClicked
        ' mnubtnClientPendingInvoices_Click in the accounting region opens the same
        ' UIOpenInvoicesClient form.
        showForm(New UIOpenInvoicesClient)
    End Sub

    Private Sub KryptonLinkLabel14_LinkClicked(sender As Object, e As EventArgs) Handles KryptonLinkLabel14.LinkClicked
        showForm(New UIInvoiceAgeReport)
    End Sub

    Private Sub KryptonLinkLabel11_LinkClicked(sender As Object, e As EventArgs) Handles KryptonLinkLabel11.LinkClicked
        showForm(New UIDebtors)
    End Sub

    Private Sub btnDirEmployees_Click(sender As Object, e As EventArgs) Handles btnDirEmployees.Click
        showForm(New UIEmployee)
    End Sub

    Private Sub krLnkCashReport_LinkClicked(sender As Object, e As EventArgs) Handles krLnkCashReport.LinkClicked
        ' The "Cash" argument picks which account's transactions the form shows; other account
        ' reports would pass a different name to the same form.
        showForm(New UIAccountTransactions("Cash"))
    End Sub

    Private Sub krbtnMDPortProcess_Click(sender As Object, e As EventArgs) Handles krbtnMDPortProcess.Click
        ' krbtnPortActivityTracking_Click opens UIShipmentMonitoring as well; only that button is
        ' hidden for release and delivery clerks in Load.
        showForm(New UIShipmentMonitoring)
    End Sub

    Private Sub krbtnDirPortCall_Click(sender As Object, e As EventArgs) Handles krbtnDirPortCall.Click
        showForm(New UIPortCalls)
    End Sub

    Private Sub lnkDirRefresh_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkDirRefresh.LinkClicked
        ' Uses the director variant of import tracking, the one Load fills for MD or GM users on a
        ' non-remote database.
        cargoImporttrackDirector()

    End Sub

    Private Sub lnkDirPendingBLIDFCCVR_LinkClicked(sender As Object, e As EventArgs) Handles lnkDirPendingBLIDFCCVR.LinkClicked
        showForm(New UIPendingBLs)
    End Sub

    ''Checkering Employees on Leave for Final Day and Highlighting Them
    Private Sub lvEmployeesResuming_FormatCell(sender As Object, e As BrightIdeasSoftware.FormatCellEventArgs) Handles lvEmployeesResuming.FormatCell
        ' FormatCell fires cell by cell, so this check limits the shading to OlvColumn14. The
        ' CType below assumes every row model is an employeeLeave and would throw on any other
        ' type.
        If e.ColumnIndex = Me.OlvColumn14.Index Then
            Dim empLeave As employeeLeave = CType(e.Model, employeeLeave)
            ' Only rows on their last day (DaysLeft1 = 0) are marked, and not when the status is
            ' exactly "EXCUSE TAKEN". The back colour is gray and the fore colour white, so the cell
            ' shows as a gray highlight.
            If empLeave.DaysLeft1 = 0 And empLeave.Status <> "EXCUSE TAKEN" Then
                CType(e.SubItem, System.Windows.Forms.ListViewItem.ListViewSubItem).BackColor = System.Drawing.Color.Gray
                CType(e.SubItem, System.Windows.Forms.ListViewItem.ListViewSubItem).ForeColor = System.Drawing.Color.White

            End If

        End If

    End Sub

    Private Sub krpageAnnouncements_Enter(sender As Object, e As EventArgs) Handles krpageAnnouncements.Enter
        ' Entering the announcements page stops tmrAnnouncement. That is a different timer from
        ' tmrAnnouncements, whose Tick reloads the HR reminders and is not stopped here.
        tmrAnnouncement.Stop()
    End Sub

    Private Sub btnProdDashboard_Click(sender As Object, e As EventArgs) Handles btnProdDashboard.Click
        showForm(New UIDashBoard)

    End Sub

    Private Sub KryptonButton2_Click(sender As Object, e As EventArgs) Handles KryptonButton2.Click
        showForm(New UIContainersByClient)
    End Sub

    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles KryptonButton1.Click
        showForm(New UIYearlyReports)
    End Sub

    Private Sub krbtnNewEntry_Click(sender As Object, e As EventArgs) Handles krbtnNewEntry.Click
        ' With no argument FullLoad opens for a new entry. krbtnExportBLEntry_Click passes
        ' "Export" to the same form.
        showForm(New FullLoad)
    End Sub

    Private Sub krbtnPortActivityTracking_Click(sender As Object, e As EventArgs) Handles krbtnPortActivityTracking.Click
        showForm(New UIShipmentMonitoring)
    End Sub

    Private Sub krbtnExpenseRequest_Click(sender As Object, e As EventArgs) Handles krbtnExpenseRequest.Click
        showForm(New UIPettyCashRequest)
    End Sub

    Private Sub krbtnLeaveRequest_Click(sender As Object, e As EventArgs) Handles krbtnLeaveRequest.Click
        showForm(New UILeaveManagement)
    End Sub

    Private Sub krbtnBLInfo_Click(sender As Object, e As EventArgs) Handles krbtnBLInfo.Click
        showForm(New UIResourceCenter)
    End Sub

    Private Sub krbtnPendingJob_Click(sender As Object, e As EventArgs) Handles krbtnPendingJob.Click
        showForm(New UITrackingContainers)
    End Sub

    Private Sub btnContainerDeposit_Click(sender As Object, e As EventArgs) Handles btnContainerDeposit.Click
        UICompanyDeposit.ShowDialog()
    End Sub

    Private Sub lnkContainerDeposits_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkContainerDeposits.LinkClicked
        showForm(New UICompanyRefundsRecord)
    End Sub

    Private Sub krbtnExportBLEntry_Click(sender As Object, e As EventArgs) Handles krbtnExportBLEntry.Click
        ' Same FullLoad form as the new-entry button, with "Export" passed to its constructor.
        showForm(New FullLoad("Export"))
    End Sub

    ''' <summary>
    ''' The method name does not match the control. It is the Handles clause that ties it to
    ''' mnubtnTrialBalance, and the same is true of IconButton2_Click below.
    ''' </summary>
    Private Sub IconButton3_Click(sender As Object, e As EventArgs) Handles mnubtnTrialBalance.Click
        showForm(New UITrialBalance)
    End Sub

    Private Sub IconButton2_Click(sender As Object, e As EventArgs) Handles mnubtnCustomerCenter.Click
        showForm(New UIClientInfo)
    End Sub

    Private Sub lnkRefreshImportTrack_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkRefreshImportTrack.LinkClicked
        cargoImporttrack()
    End Sub

#Region "accountingModule"
    Private Sub mnubtnNewEstimate_Click(sender As Object, e As EventArgs) Handles mnubtnNewEstimate.Click
        Dim frmAddEstimate As New UINewEstimate
        ' ShowDialog blocks until the estimate form is closed, unlike the forms opened with Show.
        frmAddEstimate.ShowDialog()
    End Sub
    Private Sub mnubtnInvoiceList_Click(sender As Object, e As EventArgs) Handles mnubtnInvoiceList.Click
        showForm(New UIInvoiceList)
    End Sub

    Private Sub mnubtnNewInvoice_Click(sender As Object, e As EventArgs) Handles mnubtnNewInvoice.Click
        frmClientInvoice.Show()
    End Sub
    Private Sub lnkMnuQtyInvoice_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkMnuQtyInvoice.LinkClicked
        Dim frmAddInvoice As New frmClientInvoiceMCurrency
        ' As an owned form, the invoice stays in front of MainForm1 and is minimized and closed
        ' along with it. Show returns at once, so the user can go on working in other windows.
        frmAddInvoice.Owner = MainForm1
        frmAddInvoice.Show()
    End Sub
    Private Sub lnkMnuQtyEstimate_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkMnuQtyEstimate.LinkClicked
        Dim frmAddEstimate As New UIAddEstimateCurrencyOnly
        frmAddEstimate.ShowDialog()
    End Sub
    Private Sub mnubtnEstimateList_Click(sender As Object, e As EventArgs) Handles mnubtnEstimateList.Click
        showForm(New UIEstimateList)
    End Sub
    Private Sub mnubtnReceivePayment_Click(sender As Object, e As EventArgs) Handles mnubtnReceivePayment.Click
        showForm(New AcceptPaymentMulti)
    End Sub
    Private Sub mnubtnPaymentReceipts_Click(sender As Object, e As EventArgs) Handles mnubtnPaymentReceipts.Click
        showForm(New UIPaymentList)
    End Sub

    Private Sub mnubtnBills_Click(sender As Object, e As EventArgs) Handles mnubtnBills.Click
        showForm(New AddBill)
    End Sub

    Private Sub mnubtnPayBills_Click(sender As Object, e As EventArgs) Handles mnubtnPayBills.Click
        UIPayBills.ShowDialog()
    End Sub

    Private Sub mnubtnExpenses_Click(sender As Object, e As EventArgs) Handles mnubtnExpenses.Click
        Dim frmAddExpense As New UIExpenseChequePayments
        frmAddExpense.ShowDialog()
    End Sub

    Private Sub mnubtnVendorCenter_Click(sender As Object, e As EventArgs) Handles mnubtnVendorCenter.Click
        showForm(New UIVendorCenter)
    End Sub

    Private Sub mnubtnPayLiabilities_Click(sender As Object, e As EventArgs) Handles mnubtnPayLiabilities.Click
        addBankDeposit.ShowDialog()
    End Sub

    Private Sub mnubtnDebtors_Click(sender As Object, e As EventArgs) Handles mnubtnDebtors.Click
        showForm(New UIDebtorsNew)


    End Sub

    ''Pending Invoices
    Private Sub mnubtnClientPendingInvoices_Click(sender As Object, e As EventArgs) Handles mnubtnClientPendingInvoices.Click
        showForm(New UIOpenInvoicesClient)
    End Sub
    Private Sub mnubtnJobProfitabilityAnalysis_Click(sender As Object, e As EventArgs) Handles mnubtnJobProfitabilityAnalysis.Click
        showForm(New UIClientJobsProfitLoss)
    End Sub

    Private Sub krbtnAllShipmentPending_Click(sender As Object, e As EventArgs) Handles krbtnAllShipmentPending.Click
        ' krLnkPendingBLs_LinkClicked opens the same UITrackingPendingBL form.
        showForm(New UITrackingPendingBL)
    End Sub

#End Region

    ''' <summary>
    ''' Async Sub lets the form appear while the awaited loaders run on pool threads. Everything
    ''' before the first Await still runs on the UI thread and delays the first paint. An exception
    ''' from a loader is rethrown at its Await and reported by the Catch below.
    ''' </summary>
    Private Async Sub StartPage_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The receivable and payable panels are only checked inside this block, so a user with
        ' AccountsReceivable but without Accounts does not get the panel. These lines only ever
        ' set Visible to True; otherwise the controls keep the visibility they already had.
        If Accounts Then


            Me.krpageAccounting.Visible = True
            ''if Accounts Receivable
            If AccountsReceivable Then
                Me.pnlAccountsReceivable.Visible = True
                Me.pnlAccountsReceivable1.Visible = True

            End If
            ''if Accounts Payable
            If AccountsPayable Then
                Me.pnlAccountsPayable.Visible = True

            End If

        End If
        ''if blEntry
        If BLEntry Then
            Me.krbtnNewEntry.Visible = True

        End If
        ''If releaseClerk | DeliveryClerk
        If ReleaseClerk Or DeliveryClerk Then
            ' Release and delivery clerks lose the port-activity button only. krbtnMDPortProcess,
            ' which opens the same monitoring form, is not changed here.
            Me.krbtnPortActivityTracking.Visible = False
        End If
        ' The match is exact and case-sensitive, so any other StevedoreUse value, empty included,
        ' hides the port-call button.
        If StevedoreUse = "Stevedore" Then
            Me.krbtnDirPortCall.Visible = True
        Else
            Me.krbtnDirPortCall.Visible = False
        End If
        ' With a remote database neither branch changes anything: the export page keeps its
        ' visibility and the selected page stays as it was.
        If Export Then

            If DatabaseInUse <> "Remote" Then
                Me.krPageExportSummary.Visible = True
                cargoExporttrack()
            End If
        Else
            If DatabaseInUse <> "Remote" Then
                Me.krPageExportSummary.Visible = False
                ' A later step can override this choice. A non-export MD on a local database ends
                ' on krPageMD, because that assignment comes further down.
                Me.krNavNotifier.SelectedPage = Me.krpageShipment
            End If

        End If

        ' And binds tighter than Or, so this is (MD And local) Or (GM And local), the same as (MD
        ' Or GM) on a non-remote database. Example: GM = True, MD = False, DatabaseInUse = "Local"
        ' gives False Or True, so the director page is shown and loaded.
        If MD And DatabaseInUse <> "Remote" Or GM And DatabaseInUse <> "Remote" Then
            Me.krPageMD.Visible = True
            cargoImporttrackDirector()
            Me.krNavNotifier.SelectedPage = Me.krPageMD
            ''if MD
            Me.krpnlInvoices.Visible = False


        ElseIf MD Or GM Then
            Me.krPageMD.Visible = True

        End If
        ' This runs after the MD/GM block, so a GM always loses the expenses panel, invoices panel
        ' and employees button, whatever the database.
        If GM Then
            Me.krpnlExpenses.Visible = False
            Me.krpnlInvoices.Visible = False
            Me.btnDirEmployees.Visible = False

        End If

        ' DeptHead users reach this call too, and so does a remote database, because it is not
        ' gated on DatabaseInUse.
        If GM Or DeptHead Then
            ''List delayed pending BLs for GM or DH
            TerminalReleaseDelayedBLs()
        End If
        ' Both branches set the deposit panel, so its visibility always follows ContainerDeposits,
        ' unlike the accounting panels above.
        If ContainerDeposits Then
            ''if ContainerDeposits
            Me.pnlContainerDeposit.Visible = True

        Else
            Me.pnlContainerDeposit.Visible = False
        End If
        If DatabaseInUse <> "Remote" Then
            ' Import tracking and the resuming-employees list are filled only on a non-remote
            ' database, and only here at load; afterwards the refresh links reload them.
            cargoImporttrack()
            EmployeesResuming()

        End If


        ' The timer is started only for these groups or the Accounts flag and ticks from then on;
        ' it is not stopped anywhere in this file.
        If UserGroup = "Accounts" Or UserGroup = "Accounting" Or Accounts Then
            tmrMarketingEstimates.Start()


        End If

        Try
            ' Format with "dddd, MMMM dd, yyyy" gives the full weekday name, full month name,
            ' two-digit day and four-digit year in the current culture.
            Me.pageHeader.Text = "Welcome, " & myUserFullName & " : " & Format(Now(), "dddd, MMMM dd, yyyy")

            ' Warehouse-exclusive installs skip the consolidation loader but still reach the
            ' accounting notification step below.
            If WarehouseUse = "WarehouseExclusive" Then
                '' we can add exclusive functions for warehouse UI here
            Else

                If DatabaseInUse <> "Remote" Then

                    ''This is the menu option for import consolidations
                    Await System.Threading.Tasks.Task.Run(Sub() loadconsolidations())

                End If
            End If

            If DatabaseInUse <> "Remote" Then
                Await System.Threading.Tasks.Task.Run(Sub() AccountingNotification())

            End If

            ' This is reached only if both awaited loaders, or the branches that skip them,
            ' finished without an exception.
            Me.lblDatabase.Text = conn.mydatabase
        Catch ex As Exception
            ' Only the exception message is shown. Whatever was set up before the failure stays in
            ' place.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
