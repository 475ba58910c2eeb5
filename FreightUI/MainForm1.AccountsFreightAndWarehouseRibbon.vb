' Connects ribbon button clicks on the main window to the screens they open, and none of the
' handlers does more than open a window. No data passes between handlers, and this partial class
' keeps no state of its own. Three ways of opening a screen recur. A new instance can be handed to
' showForm. A modal ShowDialog can be run on an instance reached through the screen's name. A
' local instance can be shown modally and then disposed. A few screens open modeless with the main
' window as owner. Some handlers serve several buttons through one Handles clause, while others
' have none and run only if attached with AddHandler.
Imports ADGV
Imports MySql.Data.MySqlClient
Imports LansaVex
Imports Janus.Windows.UI.Dock
Imports FontAwesome.Sharp


Partial Public Class MainForm1
    Inherits Form

    ''' <summary>
    ''' Each click builds a new UIBillofLadingJalritra and passes it to showForm, so no instance is
    ''' reused between clicks; every showForm call in this file follows that pattern.
    ''' </summary>
    Private Sub krbtnBillofLading1_Click(sender As Object, e As EventArgs) Handles krbtnBillofLadingVersion1.Click
        showForm(New UIBillofLadingJalritra())
    End Sub
    Private Sub krbtnDailySummaryFloats_Click(sender As Object, e As EventArgs) Handles krbtnDailySummaryFloats.Click
        showForm(New UINewDailySummary())
    End Sub
    Private Sub krbtnExpBreakdown_Click(sender As Object, e As EventArgs) Handles krbtnExpBreakdown.Click
        showForm(New UIExpensesAnalysis())
    End Sub
    Private Sub krbtnCompExpRpt_Click(sender As Object, e As EventArgs) Handles krbtnCompExpRpt.Click
        showForm(New UIExpenses())
    End Sub
    Private Sub krbtnExpensesDisbursements_Click(sender As Object, e As EventArgs) Handles krbtnExpensesDisbursements.Click
        showForm(New UIMasterExpenses())
    End Sub
    Private Sub krbtnHouseIncomeExpenses_Click(sender As Object, e As EventArgs) Handles krbtnHouseIncomeExpenses.Click
        showForm(New UIClientJobsProfitLoss())
    End Sub

    Private Sub krbtnContainerDisSum_Click(sender As Object, e As EventArgs) Handles krbtnContainerDisSum.Click
        showForm(New UIContainerExpenses())
    End Sub

    Private Sub krbtnCustomerStatement_Click(sender As Object, e As EventArgs) Handles krbtnCustomerStatement.Click
        showForm(New UICustomerStatement())
    End Sub

    ''' <summary>
    ''' There is no Handles clause, so this runs only if something attaches it with AddHandler; the
    ''' kbtnTrialBalance1 handler further down opens the same UITrialBalance screen through its own
    ''' Handles clause.
    ''' </summary>
    Private Sub krbtnTrialBalance_Click(sender As Object, e As EventArgs)
        showForm(New UITrialBalance())
    End Sub

    Private Sub krbtnIncomeStatement_Click(sender As Object, e As EventArgs) Handles krbtnIncomeStatement.Click
        showForm(New UITotalIncomeStatement())
    End Sub

    ''' <summary>
    ''' One handler serves both the debtors button and the clearing debtors button, so both open the
    ''' same UIDebtorsNew screen and any change here affects both.
    ''' </summary>
    Private Sub krbtnDebtors_Click(sender As Object, e As EventArgs) Handles krbtnDebtors.Click, krbtnClearingDebtors.Click
        showForm(New UIDebtorsNew())
    End Sub

    Private Sub krbtnBalanceSheet_Click(sender As Object, e As EventArgs) Handles krbtnBalanceSheet.Click
        showForm(New UIBalanceSheetNew())
    End Sub

    Private Sub krbtnAccountTransactions_Click(sender As Object, e As EventArgs) Handles krbtnACTransactions.Click
        showForm(New UIAccountTransactions())
    End Sub

    Private Sub krbtnRefunds_Click(sender As Object, e As EventArgs) Handles krbtnRefunds.Click
      ' ClientRefunds is reached by its name rather than created with New, so the call goes to the
      ' instance that name resolves to, which is VB's default form instance when it is a form
      ' class. ShowDialog blocks this handler until the window closes. Closing a modal window
      ' hides it without disposing it, so the same window and its contents can come back on the
      ' next click.
      ClientRefunds.ShowDialog()
    End Sub

    ''' <summary>
    ''' There is no Handles clause, so this opens UIManifestList only if it is attached elsewhere.
    ''' </summary>
    Private Sub krbtnManifest_Click(sender As Object, e As EventArgs)
        showForm(New UIManifestList())
    End Sub

    Private Sub krbtnBankStatement_Click(sender As Object, e As EventArgs) Handles krbtnBankStatement.Click
        showForm(New UIBankTransactions())
    End Sub

    Private Sub krBtnDiscount_Click(sender As Object, e As EventArgs) Handles krBtnDiscount1.Click
        ' This is the one handler here that traps exceptions. Anything thrown out of the
        ' ShowDialog call, such as a failure while the name-reached instance is created, is shown
        ' in an error box titled Discounts and does not escape the click. In the other handlers an
        ' exception while opening a screen propagates out of the click handler.
        Try
            UIClientDiscounts.ShowDialog()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Discounts", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub krpBtnBLDisbursementList_Click(sender As Object, e As EventArgs) Handles krpBtnBLDisbursementList.Click
        showForm(New frmMasterExpenseList())
    End Sub
    Private Sub krbtnGeneralLedger_Click(sender As Object, e As EventArgs) Handles krbtnLedgerTransactions.Click
        showForm(New UIGeneralLedger())
    End Sub

    Private Sub KryptonRibbonGroupButton1_Click_1(sender As Object, e As EventArgs) Handles krbtnIncomeTaxRates.Click
        ' This opens the same way as ClientRefunds: a modal dialog on the name-reached instance,
        ' with no Dispose afterwards.
        IncomeTaxRates.ShowDialog()
    End Sub

    Private Sub krbtnLoanBalance_Click(sender As Object, e As EventArgs) Handles krbtnLoanBalance.Click
        showForm(New UIEmployeeTotalLoans())
    End Sub

    Private Sub krbtnEmployeeLoanAccount_Click(sender As Object, e As EventArgs) Handles krbtnEmployeeLoanAccount.Click
        showForm(New UIEmplyeeLoanAccount())
    End Sub

    Private Sub krBtnFreightDoc_Click(sender As Object, e As EventArgs) Handles krBtnFreightDoc.Click
        ' UINewFreight and frmFreight, in the next handler, open modally through their names,
        ' while the freight list screens around them get fresh instances through showForm.
        UINewFreight.ShowDialog()
    End Sub

    Private Sub krBtnRecordFreight_Click(sender As Object, e As EventArgs) Handles krBtnRecordFreight.Click
        frmFreight.ShowDialog()
    End Sub

    Private Sub krFreightInvoice_Click(sender As Object, e As EventArgs) Handles krFreightList.Click
        showForm(New UIFreightList())
    End Sub

    Private Sub krFreightInvoiceList_Click(sender As Object, e As EventArgs) Handles krbtnFreightInvoiceList.Click
        showForm(New UIFreightInvoiceList())
    End Sub

    Private Sub krBtnFreightPaymentList_Click(sender As Object, e As EventArgs) Handles krBtnFreightPaymentList.Click
        showForm(New UIFreightPaymentList())
    End Sub

    Private Sub krbtnFreightPayment_Click(sender As Object, e As EventArgs) Handles krbtnFreightPayment.Click
        frmAcceptFreight.ShowDialog()
    End Sub

    Private Sub krbtnFreightReport_Click(sender As Object, e As EventArgs) Handles krbtnFreightReport.Click
        showForm(New UIFreightReport())
    End Sub

    Private Sub krbtnFreightSetup_Click(sender As Object, e As EventArgs) Handles krbtnFreightSetup.Click
        UIFreightSetup.ShowDialog()
    End Sub

    Private Sub KryptonRibbonGroupButton5_Click_1(sender As Object, e As EventArgs) Handles krbtnBLIncExp.Click
        showForm(New UIContainerExpensesDetails())
    End Sub

    Private Sub krbtnLinePaymentList_Click(sender As Object, e As EventArgs) Handles krbtnLinePaymentList.Click
        showForm(New UILineFreightPaymentList())
    End Sub

    Private Sub krbtnPayPrincipal_Click(sender As Object, e As EventArgs) Handles krBtnPayPrincipal.Click
        UIPayFreightPrincipal.ShowDialog()
    End Sub

    Private Sub krbtnPayLine_Click(sender As Object, e As EventArgs) Handles krbtnPayLine.Click
        UIFreightLinePayments.ShowDialog()
    End Sub

    Private Sub krbtnInHouseReport_Click(sender As Object, e As EventArgs) Handles krbtnInHouseReport.Click
        showForm(New UIFreightReceiptsInHouse())
    End Sub

    Private Sub krbtnOutStandingFreight_Click(sender As Object, e As EventArgs) Handles krbtnOutStandingFreight.Click
        showForm(New UIFreightOutstandingInvoices())
    End Sub

    Private Sub krbtnExportClearing_Click(sender As Object, e As EventArgs) Handles krbtnExportBL.Click
        ' FullLoad is one screen class used in two modes; the string given to its constructor,
        ' Export here and Import in the next handler, is the only difference between the two
        ' buttons.
        showForm(New FullLoad("Export"))
    End Sub

    Private Sub krbtnImportClearing_Click(sender As Object, e As EventArgs) Handles krbtnImportClearing.Click
        showForm(New FullLoad("Import"))
    End Sub

    Private Sub krBtnPendingDocument_Click(sender As Object, e As EventArgs) Handles krBtnPendingDocument.Click
        showForm(New UIFreightPendingDocuments())
    End Sub

    Private Sub kbtnOriginPayments_Click(sender As Object, e As EventArgs) Handles kbtnOriginPayments.Click
        showForm(New UIFreightReceiptsOrigin())
    End Sub

    Private Sub krbtnMasterBL_Click(sender As Object, e As EventArgs) Handles krbtnMasterBL.Click
        showForm(New UIMasterBL())
    End Sub

    Private Sub krbtnLinePayments_Click(sender As Object, e As EventArgs) Handles krbtnLinePayments.Click
        showForm(New UIFreightLinePaymentsRpt())
    End Sub

    Private Sub krbtnQtyInvoice_Click(sender As Object, e As EventArgs) Handles krbtnQtyInvoice.Click
        ' This creates a fresh frmClientInvoiceMCurrency and shows it modeless instead of going
        ' through showForm. Setting Owner to the main window before Show keeps the invoice window
        ' above it and makes it minimize and close with it.
        Dim obj As New frmClientInvoiceMCurrency()
        obj.Owner = Me
        ' Show returns at once, so the handler ends while the invoice window stays open and the
        ' main window remains usable; each click adds another invoice window.
        obj.Show()
    End Sub

    Private Sub krbtnQtyInvoiceList_Click(sender As Object, e As EventArgs) Handles krbtnQtyInvoiceList.Click
        showForm(New UIInvoiceListCurrency())
    End Sub

    Private Sub krbtnEstimateQty_Click(sender As Object, e As EventArgs) Handles krbtnShipmentEstimate.Click
        ' A local UINewEstimate is shown modally and disposed once ShowDialog returns. Closing a
        ' modal window does not dispose it, so the Dispose call releases it here instead of
        ' leaving that to collection. Each click therefore starts with a new estimate window,
        ' unlike the name-reached dialogs.
        Dim o As New UINewEstimate
        o.ShowDialog()
        o.Dispose()
    End Sub

    ''' <summary>
    ''' The transport sales list button and the sale list button share this handler and open the
    ''' same UISaleList screen.
    ''' </summary>
    Private Sub krbtnSaleList_Click(sender As Object, e As EventArgs) Handles krbtnTransportSalesList.Click, krbtnSaleList1.Click
        showForm(New UISaleList())
    End Sub

    Private Sub krbtnTSales_Click(sender As Object, e As EventArgs) Handles krbtnTSales.Click
        showForm(New UIVehicleSales())
    End Sub

    Private Sub krbtnSaleExpAnalysis_Click(sender As Object, e As EventArgs) Handles krbtnSaleExpAnalysis.Click
        showForm(New UIDestinationSales())
    End Sub

    Private Sub krbtnTransportSales_Click(sender As Object, e As EventArgs) Handles krbtnTransportSale.Click
        showForm(New UISales())
    End Sub

    Private Sub krbtnInformationCenter_Click(sender As Object, e As EventArgs) Handles krbtnInformationCenter.Click
        showForm(New UIResourceCenter())
    End Sub

    Private Sub krBtnTransportRates_Click(sender As Object, e As EventArgs) Handles krBtnTransportRates.Click
        ' Both this button and krbtnDestination further down call ShowDialog on UIDestination by
        ' name, so the two buttons open the same screen in the same way.
        UIDestination.ShowDialog()
    End Sub

    Private Sub krbtnContainerDepositList_Click(sender As Object, e As EventArgs) Handles krbtnContainerDepositList.Click
        showForm(New UIOutstandingContainerDeposit())
    End Sub

    Private Sub krbtnOpenInvoices_Click(sender As Object, e As EventArgs) Handles krbtnOpenInvoices.Click
        showForm(New UIFreightOpenInvoices())
    End Sub

    Private Sub krbtnDocsReleased_Click(sender As Object, e As EventArgs) Handles krbtnDocsReleased.Click
        showForm(New UIDocumentsReleased())
    End Sub

    Private Sub krBtnCashRequest_Click(sender As Object, e As EventArgs) Handles krBtnCashRequest.Click
        showForm(New UIPettyCashRequest())
    End Sub

    Private Sub krbtnDocsReceived_Click(sender As Object, e As EventArgs) Handles krbtnDocsReceived.Click
        showForm(New UIFreightDocumentsReceived())
    End Sub


    ''' <summary>
    ''' This handler and the next have no Handles clause, so AddCompanyVehicle and UILogStickers
    ''' open only if the handlers are attached with AddHandler.
    ''' </summary>
    Private Sub krbtnCompanyVehicles_Click(sender As Object, e As EventArgs)
        AddCompanyVehicle.ShowDialog()
    End Sub

    Private Sub krbtnExpiryItems_Click(sender As Object, e As EventArgs)
        UILogStickers.ShowDialog()
    End Sub

    Private Sub krbtnDestination_Click(sender As Object, e As EventArgs) Handles krbtnDestination.Click
        UIDestination.ShowDialog()
    End Sub

    ''' <summary>
    ''' There is no Handles clause, so UIMyReminders opens modally only if this is attached
    ''' elsewhere.
    ''' </summary>
    Private Sub KryptonRibbonGroupButton9_Click(sender As Object, e As EventArgs)
        UIMyReminders.ShowDialog()
    End Sub

    Private Sub krbtnAccounts_Click(sender As Object, e As EventArgs) Handles krbtnAccounts.Click
        showForm(New UIAccountSetup())
    End Sub

    Private Sub krbtnTransportActivity1_Click(sender As Object, e As EventArgs) Handles krbtnTransportActivity1.Click
        LogBookEntry.ShowDialog()
    End Sub

    ''' <summary>
    ''' There is no Handles clause, so StartPageTransport opens only if this is attached elsewhere.
    ''' </summary>
    Private Sub krbtnTransportInfo1_Click(sender As Object, e As EventArgs)
        showForm(New StartPageTransport())
    End Sub

    Private Sub krbtnAdminFee_Click(sender As Object, e As EventArgs) Handles krbtnAdminFee.Click
        UIAcceptProcessingFee.ShowDialog()
    End Sub

    Private Sub krbtnTransInvoice_Click(sender As Object, e As EventArgs) Handles krbtnTransInvoice.Click
        UICreateTransportInvoice.ShowDialog()
    End Sub

    Private Sub krntmTransInvList_Click(sender As Object, e As EventArgs) Handles krntmTransInvList.Click
        showForm(New UIInvoiceListTransport())
    End Sub

    Private Sub krbtnETransportExpenses_Click(sender As Object, e As EventArgs) Handles krbtnETransportExpenses.Click
        UITransportCompanyExpenses.ShowDialog()
    End Sub

    Private Sub krbtnAdminPayList_Click(sender As Object, e As EventArgs) Handles krbtnAdminPayList.Click
        showForm(New UIFreightAdminPaymentList())
    End Sub

    Private Sub krbtnAdminOrigin_Click(sender As Object, e As EventArgs) Handles krbtnAdminOrigin.Click
        showForm(New UIFreightAdminFeeOrigin())
    End Sub

    Private Sub krbtnAdminLocal_Click(sender As Object, e As EventArgs) Handles krbtnAdminLocal.Click
        showForm(New UIFreightAdminFeeReport())
    End Sub

    ''' <summary>
    ''' The asset entry button and the HR asset button share this handler, and both open UINewAssets
    ''' modally through its name.
    ''' </summary>
    Private Sub krbtnAssetEntry_Click(sender As Object, e As EventArgs) Handles krbtnAssetEntry.Click, krbtnHRAsset.Click
        UINewAssets.ShowDialog()

    End Sub
    ''' <summary>
    ''' The asset list button and the HR asset list button share this handler, and each click gets a
    ''' new UIFixedAssets.
    ''' </summary>
    Private Sub krbtnAssetList_Click(sender As Object, e As EventArgs) Handles krbtnAssetList.Click, krbtnHRAssetList.Click
        showForm(New UIFixedAssets)
    End Sub
    ''' <summary>
    ''' There is no Handles clause, so UIPackagesExported opens only if this is attached elsewhere.
    ''' </summary>
    Private Sub KryptonRibbonGroupButton5_Click_2(sender As Object, e As EventArgs)
        showForm(New UIPackagesExported())
    End Sub

    Private Sub krbtnClearingOpenInvoices_Click(sender As Object, e As EventArgs) Handles krbtnClearingOpenInvoices.Click
        showForm(New UIOpenInvoices())
    End Sub

    Private Sub krbtnFreightExpenses_Click(sender As Object, e As EventArgs) Handles krbtnFreightExpenses.Click
        UIPayExpenseFromFreight.ShowDialog()
    End Sub

    Private Sub krbtnBookingList_Click(sender As Object, e As EventArgs) Handles krbtnBookingList.Click
        UIBookingList.ShowDialog()
    End Sub


    Private Sub KryptonRibbonGroupButton7_Click(sender As Object, e As EventArgs) Handles krbtnYardContainers.Click
        showForm(New UIYardContainers())
    End Sub

    Private Sub KryptonRibbonGroupButton6_Click(sender As Object, e As EventArgs) Handles KryptonRibbonGroupButton6.Click
        showForm(New UITerminalContainers())
    End Sub

    Private Sub krbtnContainerAlerts_Click(sender As Object, e As EventArgs) Handles krbtnContainerAlerts.Click
        UIContainerAlerts.ShowDialog()
    End Sub

    Private Sub krbtnFreightExpensesReport_Click(sender As Object, e As EventArgs) Handles krbtnFreightExpensesReport.Click
        showForm(New UIFreightFeeExpenses())
    End Sub

    Private Sub krbtnInvoicesByPeriod_Click(sender As Object, e As EventArgs) Handles krbtnInvoicesByPeriod.Click
        showForm(New UIClientInvoicesByPeriod())
    End Sub

    Private Sub krbtnShipmentBooking_Click(sender As Object, e As EventArgs) Handles krbtnShipmentBooking.Click
        UIShippingLineBooking.ShowDialog()
    End Sub

    Private Sub KryptonRibbonGroupButton7_Click_1(sender As Object, e As EventArgs) Handles KryptonRibbonGroupButton7.Click
        showForm(New UIPaySlip())
    End Sub

    Private Sub krbtnFreightTrialBalance_Click(sender As Object, e As EventArgs) Handles krbtnFreightTrialBalance.Click
        showForm(New UIFreightTrialBalance())
    End Sub

    Private Sub krbtnMoveToShipyard_Click(sender As Object, e As EventArgs) Handles krbtnMoveToShipyard.Click
        showForm(New UITransportToShipyard())
    End Sub

    Private Sub krbtnExportPermit_Click(sender As Object, e As EventArgs) Handles krbtnExportPermit.Click
        showForm(New UIExportPermitContainers())
    End Sub

    Private Sub krbtnYards_Click(sender As Object, e As EventArgs) Handles krbtnYards.Click
        AddYard.ShowDialog()
    End Sub

    Private Sub krbtnShipYard_Click(sender As Object, e As EventArgs) Handles krbtnShipYard.Click
        showForm(New UIShipYardContainers())
    End Sub

    Private Sub krbtnCashBankAcs_Click(sender As Object, e As EventArgs) Handles krbtnCashBankAcs.Click
        showForm(New UIFreightTransactions())
    End Sub

    Private Sub krLinePaymentsDue_Click(sender As Object, e As EventArgs) Handles krLinePaymentsDue.Click
        showForm(New UIFreightLineDue())
    End Sub

    Private Sub krBtnFreightInventory_Click(sender As Object, e As EventArgs) Handles krBtnFreightInventory.Click
        showForm(New UIDocInventory())
    End Sub

    Private Sub krbtnTempJobs_Click(sender As Object, e As EventArgs) Handles krbtnTempJobs.Click
        showForm(New UITemporaryJobs())
    End Sub

    Private Sub kbtnTrialBalance1_Click(sender As Object, e As EventArgs) Handles kbtnTrialBalance1.Click
        ' This opens UITrialBalance, the same screen as the unattached krbtnTrialBalance_Click
        ' near the top; it is the handler the kbtnTrialBalance1 button actually runs through
        ' Handles.
        showForm(New UITrialBalance())
    End Sub

    Private Sub btnAdminInvoice_Click(sender As Object, e As EventArgs) Handles btnAdminInvoice.Click
        showForm(New UIFreightUKAdminInvoice())
    End Sub

    Private Sub krbtnAdminFeeInvList_Click(sender As Object, e As EventArgs) Handles krbtnAdminFeeInvList.Click
        showForm(New UIInvoiceUKAdminFeeList())
    End Sub

    Private Sub KryptonRibbonGroupButton8_Click_1(sender As Object, e As EventArgs) Handles krbtnTransferAdminFreightFees.Click
        frmAcceptUKFreightFees.ShowDialog()
    End Sub

    Private Sub krbtnOpenInvoicesByClient_Click(sender As Object, e As EventArgs) Handles krbtnOpenInvoicesByClient.Click
        showForm(New UIOpenInvoicesClient)
    End Sub

    Private Sub krbtnInvoicePayment_Click(sender As Object, e As EventArgs) Handles krbtnInvoicePayment.Click
        UIClientTransportPayment.ShowDialog()
    End Sub

    Private Sub krbtnTransPaylist_Click(sender As Object, e As EventArgs) Handles krbtnTransPaylist.Click
        showForm(New UITransportPaymentList)
    End Sub

    Private Sub krbtnTransportExpenses_Click(sender As Object, e As EventArgs) Handles krbtnTransportExpenses.Click
        ' frmotherexpenses takes four string arguments, given here as fixed literals. The window
        ' is shown modally and disposed when ShowDialog returns, so each click builds a new window
        ' from the same values.
        Dim obj As New frmotherexpenses("REF", "", "TEMA", "TEMA")
        obj.ShowDialog()
        obj.Dispose()
    End Sub

    Private Sub krbtnDailySummary_Click(sender As Object, e As EventArgs) Handles krbtnDailySummary.Click
        showForm(New UIPettyCashTransactionsTotal)
    End Sub

    Private Sub rbtnOtherIncome_Click(sender As Object, e As EventArgs) Handles krbtnOtherNonFreightIncome.Click
        showForm(New UIOtherIncome)
    End Sub

    Private Sub krbtnOtherIncomeRpt_Click(sender As Object, e As EventArgs) Handles krbtnOtherIncomeRpt.Click
        showForm(New UIOtherIncomeRpt)
    End Sub

    ''' <summary>
    ''' There is no Handles clause; the krbtnWarehouseInventory handler further down opens the same
    ''' UIWarehousePackageItems screen through Handles.
    ''' </summary>
    Private Sub KryptonRibbonGroupButton8_Click_2(sender As Object, e As EventArgs)
        showForm(New UIWarehousePackageItems)
    End Sub

    ''' <summary>
    ''' This handler and the next have no Handles clause, so AddBill and UIPayBills open modally
    ''' only if the handlers are attached elsewhere.
    ''' </summary>
    Private Sub krbtnBills_Click(sender As Object, e As EventArgs)
        AddBill.ShowDialog()
    End Sub

    Private Sub krbtnPayBills_Click(sender As Object, e As EventArgs)
        UIPayBills.ShowDialog()
    End Sub

    Private Sub krbtnFixedAssets_Click(sender As Object, e As EventArgs) Handles krbtnFixedAssets.Click
        showForm(New UIFixedAssetsReport())
    End Sub

    Private Sub krbtnSSTotal_Click(sender As Object, e As EventArgs) Handles krbtnSSTotal.Click
        showForm(New UISSF())
    End Sub

    Private Sub brbtnContributionsRpt_Click(sender As Object, e As EventArgs) Handles brbtnContributionsRpt.Click
        showForm(New UIOtherContributions)
    End Sub

    Private Sub krbtnTeam_Click(sender As Object, e As EventArgs) Handles krbtnjobteam.Click
        ' A local instance is shown modally and disposed on return, the same pattern as the
        ' estimate and other expenses handlers, so each click starts with a fresh window.
        Dim obj As New UINorrarixTeamMembers
        obj.ShowDialog()
        obj.Dispose()
    End Sub

    Private Sub krbtnTask_Click(sender As Object, e As EventArgs) Handles krbtnJobTask.Click
        ' UIProjectTask follows the same create, ShowDialog, Dispose sequence, and Dispose runs
        ' only after the modal window has closed.
        Dim obj As New UIProjectTask
        obj.ShowDialog()
        obj.Dispose()
    End Sub

    ''' <summary>
    ''' The job tasks button and the job tasks report button share this handler, and both open
    ''' UIPendingProjectTasks.
    ''' </summary>
    Private Sub krbtnJobTasks_Click(sender As Object, e As EventArgs) Handles krbtnJobTasks.Click, krbtnJobTasksReport.Click
        showForm(New UIPendingProjectTasks)
    End Sub

    Private Sub krbtnIssues_Click(sender As Object, e As EventArgs) Handles krbtnJobIssues.Click
        showForm(New UIIssuesList)
    End Sub

    ''' <summary>
    ''' The issue report button and the job issues report button share this handler, and both open
    ''' UIIssuesListRpt.
    ''' </summary>
    Private Sub krBthIssueRpt_Click(sender As Object, e As EventArgs) Handles krBthIssueRpt.Click, krbtnJobIssuesReport.Click
        showForm(New UIIssuesListRpt)
    End Sub

    ''' <summary>
    ''' There is no Handles clause. rbtnOtherIncome_Click builds a new UIOtherIncome for showForm,
    ''' while this shows the name-reached UIOtherIncome modally, so the two paths would not share
    ''' one window.
    ''' </summary>
    Private Sub KryptonRibbonGroupButton9_Click_1(sender As Object, e As EventArgs)
        UIOtherIncome.ShowDialog()
    End Sub

    Private Sub krbtnEmpBasic_Click(sender As Object, e As EventArgs) Handles krbtnEmpBasic.Click
        showForm(New UIPayrollSalaries())
    End Sub

    Private Sub krbtnTotalContainers_Click(sender As Object, e As EventArgs) Handles krbtnTotalContainers.Click
        showForm(New UIForwarderShipmentInfo())
    End Sub

    Private Sub krbtnContainersReleased_Click(sender As Object, e As EventArgs) Handles krbtnContainersReleased.Click
        showForm(New UiClientContainersReleased)
    End Sub

    Private Sub krbtnTransportRequest_Click(sender As Object, e As EventArgs) Handles krbtn3rdPartyTransport.Click
        ' A fresh instance is shown modeless with the main window as owner, which has the same
        ' effect as setting Owner before Show in the currency invoice handler; each click opens
        ' another window.
        Dim obj As New UITransportPaymentRequestContainers
       obj.Show(Me)
    End Sub

    Private Sub krbtnBankReconcilliation_Click(sender As Object, e As EventArgs) Handles krbtnBankReconcilliations.Click
        showForm(New UIBankReconciliation)
    End Sub

    Private Sub krbtnMergeClients_Click(sender As Object, e As EventArgs) Handles krbtnMergeCustomers.Click
        showForm(New UIMergeClients)
    End Sub

    ''' <summary>
    ''' There is no Handles clause; krbtnWarehousePackage at the end opens the same AddPackage
    ''' window by name, but passes the main window as owner.
    ''' </summary>
    Private Sub krbtnAddPackage_Click(sender As Object, e As EventArgs)
        AddPackage.ShowDialog()
    End Sub

    Private Sub krbtnWarehousePackages_Click(sender As Object, e As EventArgs) Handles krbtnWarehousePackages.Click
        ' This button and krbtnWarehousePackagesInventory further down each build a new
        ' UIWarehousePackages, so they open separate windows of the same screen.
        showForm(New UIWarehousePackages)
    End Sub

    Private Sub krbtnResetDatabase_Click(sender As Object, e As EventArgs) Handles krbtnResetDatabase.Click
        UIResetDatabase.ShowDialog()
    End Sub

    ''' <summary>
    ''' There is no Handles clause, so UISelectWarehseOutgoingPackages opens only if this is
    ''' attached elsewhere.
    ''' </summary>
    Private Sub krbtnRemovePackages_Click(sender As Object, e As EventArgs)
        showForm(New UISelectWarehseOutgoingPackages)
    End Sub

    Private Sub KryptonRibbonGroupButton23_Click(sender As Object, e As EventArgs) Handles krbtnWarehouseShelf.Click
        UIWarehouseShelf.ShowDialog()
    End Sub

    Private Sub KryptonRibbonGroupButton12_Click(sender As Object, e As EventArgs) Handles krbtnWarehouseInventory.Click
        showForm(New UIWarehousePackageItems)
    End Sub

    Private Sub KryptonRibbonGroupButton22_Click(sender As Object, e As EventArgs) Handles krbtnOutGoingLabel.Click
        ' ShowDialog(Me) makes the main window the owner of the label dialog while it is open,
        ' which keeps the dialog in front of it; the call still blocks until the dialog closes.
        UIOutGoingPackageTag.ShowDialog(Me)
    End Sub

    Private Sub krbtnWarehousePackagesInventory_Click(sender As Object, e As EventArgs) Handles krbtnWarehousePackagesInventory.Click
        showForm(New UIWarehousePackages)
    End Sub

    Private Sub krbtnWarehouseReceiptLabel_Click(sender As Object, e As EventArgs) Handles krbtnWarehouseReceiptLabel.Click
        ' This uses the same owner-passing modal call as the outgoing label dialog, here on the
        ' name-reached UIWarehouseReceiptTag.
        UIWarehouseReceiptTag.ShowDialog(Me)
    End Sub

    Private Sub krbtnCreateWaybill_Click(sender As Object, e As EventArgs) Handles krbtnCreateWaybill.Click
        showForm(New UIWarehouseWaybill)
    End Sub

    Private Sub krbtnWarehousePackage_Click(sender As Object, e As EventArgs) Handles krbtnWarehousePackage.Click
        ' This opens AddPackage modally with the main window as owner; the unattached
        ' krbtnAddPackage_Click above opens the same window by name without an owner.
        AddPackage.ShowDialog(Me)
    End Sub
End Class
