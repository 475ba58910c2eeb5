' Routes menu-item, ribbon-button and link clicks on the main window to the application's other
' screens. Each handler opens one screen in one of three ways. It can create a new instance and
' show it modally with ShowDialog, or create a new instance and pass it to showForm. Or it can
' show the Visual Basic default instance of a form class modally, which reuses one object across
' clicks until that object is disposed. The handlers share no fields, so the only state carried
' from one click to the next lives in those default instances. Handlers with a Handles clause are
' bound to their controls here; the rest run only once attached to an event with AddHandler.
Partial Public Class MainForm1
    Inherits System.Windows.Forms.Form

    Private Sub mnuDeductionTypes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Each click builds a new AddDeductions and shows it modally, so the handler blocks until
        ' the dialog closes and every opening starts from a freshly constructed form.
        Dim per As New AddDeductions
        per.ShowDialog()
    End Sub

    Private Sub mnuIncomeTaxRates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim rate As New IncomeTaxRates
        rate.ShowDialog()

    End Sub

    Private Sub mnuEmployeeSalary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim salary As New UIAddEmployeeSalary
        salary.ShowDialog()
    End Sub

    Private Sub mnuEmployeeDeductions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim deductions As New UIEmployeeDeductionClaims
        deductions.ShowDialog()
    End Sub

    Private Sub mnuEmployeeAllowances_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim allow As New UIEmployeeAllowances
        allow.ShowDialog()
    End Sub

    Private Sub mnuEnterEmployeeLoan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The menu path builds a new UIAddEmployeeLoan each time, whereas krbtnLoans_Click shows
        ' the class's default instance, so the two entry points never share form state.
        Dim loan As New UIAddEmployeeLoan
        loan.ShowDialog()
    End Sub

    Private Sub mnuEmployeeLoanRepayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A new UILoanPayment is built here, while krbtnLoanPayment_Click reuses the default
        ' instance of the same class, so values left in one are not seen by the other.
        Dim loanP As New UILoanPayment
        loanP.ShowDialog()
    End Sub

    ''' <summary>
    ''' Bound to the krbtnExWarehousing ribbon button despite its menu-style name. It opens the same
    ''' report class as krbtnExWarehousingRpt_Click and ReExportReportToolStripMenuItem_Click.
    ''' </summary>
    Private Sub mnuPackageReExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnExWarehousing.Click
        showForm(New UIReExportRpt)
    End Sub

    Private Sub krbTabShipmentReExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub mnuDiscount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim disc As New UIClientDiscounts
        disc.ShowDialog()
    End Sub

    Private Sub mnuBill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim bll As New AddProductBill
        bll.ShowDialog()
    End Sub

    Private Sub mnuPayBills_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim PB As New UIPayBills
        PB.ShowDialog()

    End Sub

    ''' <summary>
    ''' Both krbtnIDF and krbtnIDFReport route to this handler, so either button hands a new UIIDF
    ''' to showForm.
    ''' </summary>
    Private Sub mnuIDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnIDF.Click, krbtnIDFReport.Click
        showForm(New UIIDF)
    End Sub

    Private Sub mnuProcessSalaries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' UIProcessSalary is shown modally here, but krbtnProcessSalary_Click passes a new
        ' instance to showForm, so the same screen is reached in two display modes.
        Dim Pros As New UIProcessSalary
        Pros.ShowDialog()
    End Sub

    Private Sub mnuRptSalaries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIPayrollSalaries)
    End Sub

    Private Sub mnuLocations_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim loc As New UILocation
        loc.ShowDialog()
    End Sub

    Private Sub mnDepartments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim dept As New UIDept
        dept.ShowDialog()
    End Sub

    Private Sub mnuEmployeeBanks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The menu builds a new UIEmpBank, while krbtnBanks_Click shows the default instance, so
        ' bank data typed into one does not carry to the other.
        Dim bnk As New UIEmpBank
        bnk.ShowDialog()
    End Sub

    Private Sub mnuViewSalaries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UISalaries)
    End Sub

    Private Sub mnuProcesPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' A new UIProcessPayments is created per click here, unlike krbtnProcessPayments_Click,
        ' which reuses the default instance.
        Dim frmview As New UIProcessPayments
        frmview.ShowDialog()
    End Sub

    Private Sub mnuBankPayments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIBankLetters)
    End Sub

    Private Sub mnuBankBranch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' UIAddBankBranch is the form's default instance, not a new object. ShowDialog hides
        ' rather than disposes a form on close, so the next click shows the same object with its
        ' controls as last left, unless the form resets them itself.
        UIAddBankBranch.ShowDialog()
    End Sub

    Private Sub mnuSSFPayments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UISSF)
    End Sub

    Private Sub mnuIncomeTax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIIncomeTaxPaid)

    End Sub

    Private Sub mnuEmpBasic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIRptSalaries)
    End Sub

    Private Sub mnuShipExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIExpensesOnContainer)
    End Sub

    Private Sub mnuEmployeeLoanAccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIEmplyeeLoanAccount)
    End Sub

    Private Sub mnuLoanBalance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        showForm(New UIEmployeeTotalLoans)
    End Sub

    Private Sub mnuLedgerAgency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIDisbursements)
    End Sub

    Private Sub WwwwwToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Creates its own UIReExport, so it shares nothing with
        ' RecordExportDetailsToolStripMenuItem_Click, which shows the default instance of the same
        ' class.
        Dim re As New UIReExport
        re.ShowDialog()
    End Sub

    Private Sub PackageReExportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Does exactly what WwwwwToolStripMenuItem_Click does, so the two menu items lead to
        ' identical, independent dialogs.
        Dim re As New UIReExport
        re.ShowDialog()
    End Sub

    Private Sub RecordPackageCollectionToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Same behaviour as RecordPackageCollectionToolStripMenuItem_Click: a fresh UIGoodsReceipt
        ' shown modally.
        Dim gp As New UIGoodsReceipt
        gp.ShowDialog()
    End Sub

    Private Sub RecordPackageCollectionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim gp As New UIGoodsReceipt
        gp.ShowDialog()
    End Sub

    Private Sub tsmnuReminder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The default UIMyReminders is also shown by lnkReminders_LinkClicked, so the menu and the
        ' link open the same reused object.
        UIMyReminders.ShowDialog()
    End Sub

    Private Sub mnuTerminalDelOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIDeliveryOrderTerminal)
    End Sub

    Private Sub mnuMMyCurrencies_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnCurrencies.Click
        ' Bound to krbtnCurrencies, and uses the default instance, so currency edits left in the
        ' dialog are still there on the next click.
        UIManageCurrency.ShowDialog()
    End Sub

    Private Sub mnuMultiInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' frmClientInvoiceMCurrency is the default instance, shown as an MDI child. Assigning
        ' MdiParent requires this window to be an MDI container, or WinForms throws. Because Show
        ' is modeless, closing the child disposes it, and the next access to the default instance
        ' yields a new form.
        frmClientInvoiceMCurrency.MdiParent = Me
        ' Set before Show so a child left minimized or maximized by an earlier click reappears at
        ' normal size.
        frmClientInvoiceMCurrency.WindowState = FormWindowState.Normal
        frmClientInvoiceMCurrency.Show()
    End Sub

    Private Sub mnuCompanyRefunds_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UICompanyRefunds.ShowDialog()
    End Sub

    Private Sub mnuInvoiceListCurrency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIInvoiceListCurrency)
    End Sub

    Private Sub mnuNewShipperInv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Unlike the client multi-currency invoice, which opens as an MDI child, this shipper
        ' invoice opens modally from its default instance.
        frmShipperInvoiceMCurrency.ShowDialog()
    End Sub

    Private Sub mnuShipperRefund_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ShipperRefunds.ShowDialog()
    End Sub

    Private Sub mnuShipperPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AcceptShiperPayment.ShowDialog()
    End Sub

    Private Sub mnuShipperPayList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIShipperPaymentList)
    End Sub

    Private Sub mnuWayBill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New UIWaybill
        ' Show(Me) makes the main window the owner of a modeless UIWaybill, so it stays in front
        ' of this form and is minimized and closed with it. Each click adds another independent
        ' waybill window.
        frm.Show(Me)
    End Sub

    Private Sub mnuLetters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnLetterss.Click
        ' UISubmissionLetter1 is also opened by mnuUnstuffLetter_Click, so both entries lead to
        ' the same screen class.
        showForm(New UISubmissionLetter1)
    End Sub

    Private Sub mnuInvList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnInvoiceList.Click
        ' Any exception thrown while constructing UIInvoiceList or inside showForm is caught and
        ' shown in an error box titled Invoice List, instead of escaping the click handler.
        Try
            showForm(New UIInvoiceList)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, "Invoice List", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub mnuShipperStatement_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIShipperStatement)
    End Sub

    Private Sub mnuDemurrageWaiver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnDemurrageWaiver.Click
        showForm(New UIWaiver)
    End Sub

    Private Sub mnuUnstuffLetter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UISubmissionLetter1)
    End Sub

    Private Sub mnuUndertakingLetter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnUndertakingLetter.Click
        showForm(New UIUndertakingLetter)
    End Sub

    Private Sub mnuVersion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnVersion.Click
        ' Bound to krbtnVersion; SofwareVersions is the default instance, so it is constructed
        ' only on first use or after disposal.
        SofwareVersions.ShowDialog()
    End Sub

    Private Sub mnuShipperInvList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIShipperInvoiceList)
    End Sub

    Private Sub mnuRefundRecords_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIShippingRefunds)
    End Sub

    Private Sub mnuCompanyDeposits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub mnuRecCompanyDeposit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' krbtnNewDeposit_Click shows this same default UICompanyDeposit, so the menu and the
        ' ribbon open one shared object.
        UICompanyDeposit.ShowDialog()
    End Sub

    Private Sub mnuListCompanyDeposit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' krbtnDeposits_Click opens the same record screen, though each click builds its own
        ' instance.
        showForm(New UICompanyRefundsRecord)
    End Sub

    Private Sub mnurptLedgerCompDep_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UICompanyDepositRefund)
    End Sub

    Private Sub mnuSSF1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UISSFSNIT)
    End Sub

    Private Sub mnuSSF2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UISSFSSNIT2)
    End Sub

    Private Sub mnuPayRollSoft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UISoftCopy)
    End Sub

    Private Sub mnuHseBLLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIBillofLadingJalritra)
    End Sub

    Private Sub lnkNewReminder_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkNewReminder.LinkClicked
        Dim reminder As New AddReminder
        reminder.ShowDialog()
        ' ShowDialog does not dispose a form when it closes, so this Dispose, run after the modal
        ' call returns, releases the one-off reminder form's window and controls.
        reminder.Dispose()
    End Sub

    Private Sub lnkReminders_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkReminders.LinkClicked
        UIMyReminders.ShowDialog()
    End Sub

    Private Sub tsTermDelOrderLX300_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnTermDelOrderLX300.Click
        ' Bound to krbtnTermDelOrderLX300, while mnuTerminalDelOrder_Click opens the separate
        ' UIDeliveryOrderTerminal class.
        showForm(New UIDelivryOrderTerminalLX300)
    End Sub

    Private Sub mnuInteDelOrderLX300_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnInteDelOrderLX300.Click
        showForm(New UIDeliveryNote)
    End Sub

    ''' <summary>
    ''' mnuHseBLLogo_Click opens the same UIBillofLadingJalritra.
    ''' </summary>
    Private Sub mnuBillofLading1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIBillofLadingJalritra)
    End Sub

    Private Sub mnuShippingLineLedger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIShippinglineExpensesLedger)
    End Sub

    Private Sub SaleListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UISaleList)
    End Sub

    Private Sub mnuProcessedSalCat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim proc As New UIProccessedSalaries
        ' The local only carries the new instance into showForm; KryptonRibbonGroupButton5_Click
        ' opens the same class directly.
        showForm(proc)
    End Sub

    Private Sub mnuDebitNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIClientDebitNote)
    End Sub

    Private Sub mnuTransportSalesReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIVehicleSales)
    End Sub

    Private Sub mnuConvertor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UIConvertor.ShowDialog()
    End Sub

    Private Sub mnuChargesLedger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIChargesLedger)
    End Sub

    Private Sub mnuArrivalNotice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIArrivalNotice)
    End Sub

    Private Sub mnuDisbursementLedger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' mnuAllShipDisbursements_Click opens this same ledger class, so the two menu items are
        ' equivalent.
        showForm(New UIShippingDisbursementLedger)
    End Sub

    Private Sub mnuAllShipDisbursements_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIShippingDisbursementLedger)
    End Sub

    Private Sub mnuChooseCompany_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' krbtnCompany_Click shows this same default UICompanies, so a company choice made in one
        ' is visible through the other.
        UICompanies.ShowDialog()
    End Sub

    Private Sub mnuNewDebitNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shares the default UINewDebitNote with krbtnNewDebitNote_Click. The list screen
        ' UIClientDebitNote has three separate entry points: mnuDebitNotes, mnuViewDebitNote and
        ' krbtnViewDebitNoteList.
        UINewDebitNote.ShowDialog()
    End Sub

    Private Sub mnuViewDebitNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIClientDebitNote)
    End Sub

    Private Sub mnuAddHouses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The default AddHouseOcean is also shown by krbConsoHouses_Click, so both reach the same
        ' object.
        AddHouseOcean.ShowDialog()
    End Sub

    Private Sub mnuPackageItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UIWarehousePackageItems.ShowDialog()
    End Sub

    Private Sub mnuCompanyExpenses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnExpenses.Click
        UICompanyExpenses.ShowDialog()
    End Sub

    Private Sub mnuCompExpRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIExpensesSummary)
    End Sub

    Private Sub SetupDriversToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' krbtnExportDrivers_Click shows this same default pkgSetExpDrivers.
        pkgSetExpDrivers.ShowDialog()
    End Sub

    Private Sub RecordExportDetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Shows the default UIReExport, a different object from the new instances created by the
        ' two other re-export menu handlers.
        UIReExport.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIExpensesByMonth)
    End Sub

    Private Sub krbtnFullLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' FullLoad receives its mode as a string. krbtnTransport_Click opens the same class with
        ' "Export", so the argument is the only difference between the two screens.
        showForm(New FullLoad("Import"))

    End Sub

    Private Sub krbbtnConsolidation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnNewConsolidation.Click
        ' Bound to krbtnNewConsolidation; a new AddMasterOcean is handed to showForm rather than
        ' shown modally.
        showForm(New AddMasterOcean)
    End Sub

    Private Sub krbConsoHouses_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnConsoCustomers.Click
        ' Bound to krbtnConsoCustomers; reuses the default AddHouseOcean, like mnuAddHouses_Click.
        AddHouseOcean.ShowDialog()
    End Sub

    ''' <summary>
    ''' Shared by krbtnInfo and krbtnJobInfo, so both buttons always open the same screen.
    ''' </summary>
    Private Sub krbtnInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnInfo.Click, krbtnJobInfo.Click
        showForm(New UIResourceCenter)
    End Sub

    Private Sub krbtnConsoPackages_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The True argument goes to an AddPackage constructor. This new instance is separate from
        ' the default AddPackage that krbtnTrackCargo_Click shows, so state set on one does not
        ' carry to the other.
        Dim scrnAddPackage As New AddPackage(True)

        scrnAddPackage.ShowDialog()

    End Sub

    Private Sub brbtnArriveNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles brbtnArriveNote.Click
        ' Opens the same arrival-notice class as mnuArrivalNotice_Click.
        showForm(New UIArrivalNotice)
    End Sub

    Private Sub krbtnNewDeposit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnNewDeposit.Click
        UICompanyDeposit.ShowDialog()
    End Sub

    Private Sub krbtnDeposits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnDeposits.Click
        showForm(New UICompanyRefundsRecord)
    End Sub

    Private Sub mnuAllPaySlips_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIAllPaySlip)
    End Sub

    Private Sub krbtnBanks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnBanks.Click
        ' Uses the default UIEmpBank, unlike mnuEmployeeBanks_Click, which builds a new one.
        UIEmpBank.ShowDialog()
    End Sub

    Private Sub krbtnAllowances_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnAllowances.Click
        AddAllowances.ShowDialog()
    End Sub

    Private Sub krbtnDeductions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnDeductions.Click
        AddContributions.ShowDialog()
    End Sub

    Private Sub krbtnRptPaySlip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnRptPaySlip.Click, krbtnHRPaySlip.Click
        ' krbtnRptPaySlip and krbtnHRPaySlip both route here, and mnuAllPaySlips_Click opens the
        ' same class.
        showForm(New UIAllPaySlip)
    End Sub

    Private Sub krbtnStaffDeductions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnStaffDeductions.Click
        showForm(New UIAddEmployeeContributions)
    End Sub

    Private Sub krbtnStaffAllowances_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnStaffAllowances.Click
        ' Shows the default UIEmployeeAllowances, whereas mnuEmployeeAllowances_Click creates a
        ' fresh instance.
        UIEmployeeAllowances.ShowDialog()
    End Sub

    Private Sub krbtnStaffSalaries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnStaffSalaries.Click
        showForm(New UIEmployeeSalarySetup)
    End Sub

    Private Sub krbtnProcessSalary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnProcessSalary.Click
        ' Hands UIProcessSalary to showForm, whereas mnuProcessSalaries_Click shows it modally.
        showForm(New UIProcessSalary)
    End Sub

    Private Sub krbtnProcessPayments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnProcessPayments.Click
        ' Default instance, not shared with mnuProcesPayment_Click's new UIProcessPayments.
        UIProcessPayments.ShowDialog()
    End Sub

    Private Sub krbtnLoans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnLoans.Click
        ' Default UIAddEmployeeLoan, distinct from the new instance built by
        ' mnuEnterEmployeeLoan_Click.
        UIAddEmployeeLoan.ShowDialog()
    End Sub

    Private Sub krbtnLoanPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnLoanPayments.Click
        ' Default UILoanPayment, distinct from the new instance built by
        ' mnuEmployeeLoanRepayment_Click.
        UILoanPayment.ShowDialog()
    End Sub

    Private Sub krbtnRptProcessed_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnRptProcessed.Click
        showForm(New UIPrintedPayRoll)
    End Sub

    Private Sub KryptonRibbonGroupButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnRptProcessedCategorized.Click, krbtnHRProccessedRpt.Click
        ' Handles both krbtnRptProcessedCategorized and krbtnHRProccessedRpt.
        showForm(New UIProccessedSalaries)
    End Sub

    Private Sub krbtnRptFirstTier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnRptFirstTier.Click
        ' Opens the same class as mnuSSF1_Click.
        showForm(New UISSFSNIT)
    End Sub

    Private Sub krbtnBankLetters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnBankLetters.Click
        showForm(New UIBankLetters)
    End Sub

    Private Sub krbtnIncomeTax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnRptIncomeTax.Click
        showForm(New UIIncomeTaxPaid)
    End Sub

    Private Sub krbtnExportDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIExWarehousing)
    End Sub

    Private Sub krbtnExportDrivers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        pkgSetExpDrivers.ShowDialog()
    End Sub

    Private Sub krbtnExWarehousingRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIReExportRpt)
    End Sub

    Private Sub krbtnViewDebitNoteList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnDebitNoteList.Click
        showForm(New UIClientDebitNote)
    End Sub

    Private Sub krbtnNewDebitNote_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnDebitNote.Click
        UINewDebitNote.ShowDialog()
    End Sub

    Private Sub mnuExpensesDisbursements_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIDisbursements)
    End Sub

    Private Sub mnuSocialSecurityRates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UIPayrollSocialSecurityTiers.ShowDialog()
    End Sub

    Private Sub mnuChargeTaxes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UITaxableCharges)
    End Sub

    Private Sub mnuTransportation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UITransportEntry)
    End Sub

    Private Sub krbtnTransport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The same FullLoad class as krbtnFullLoad_Click, but built with "Export" instead of
        ' "Import".
        showForm(New FullLoad("Export"))
    End Sub

    Private Sub mnuBLTerms_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UITerms)
    End Sub

    Private Sub mnuCustBLSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnCustBLSummary.Click
        showForm(New UIBLSummary)
    End Sub

    Private Sub mnuPeriodicClearingSummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnPeriodicClearingSummary.Click
        ' Opens UIBLSummaries, a different class from the UIBLSummary opened by
        ' mnuCustBLSummary_Click.
        showForm(New UIBLSummaries)
    End Sub

    Private Sub mnuJobProgress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnJobProgress.Click
        showForm(New UITrackingContainers)
    End Sub

    Private Sub mnuVehicleExpBreakdown_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIVehicleExpensesBreakdown)
    End Sub

    Private Sub VehicleNamesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        AddVehicleMake.ShowDialog()
    End Sub

    Private Sub SetupExportVehiclesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UIReExportVehicles.ShowDialog()
    End Sub

    Private Sub ReExportReportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UIReExportRpt)
    End Sub

    Private Sub krbtnTrackCargo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnAddHouse.Click
        Try
            ' Bound to krbtnAddHouse. Accessing the default AddPackage constructs it on first use
            ' or after disposal, so errors from creating or opening the form are caught and shown
            ' in a box titled Add Package.
            AddPackage.ShowDialog()
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, "Add Package", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub mnuDailySummaryFloats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        showForm(New UINewDailySummary)
    End Sub

    Private Sub krbtnTransactions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnAccountTransactions.Click
        ' Bound to krbtnAccountTransactions; shows the default addBankDeposit.
        addBankDeposit.ShowDialog()
    End Sub

    Private Sub krbtnWarehouse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnWarehouse.Click
        addwarehouse.ShowDialog()
    End Sub

    Private Sub krbtnAgents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnAgents.Click
        AddAgent.ShowDialog()
    End Sub

    Private Sub krbtnVessels_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnVessels.Click
        AddVessel.ShowDialog()
    End Sub

    Private Sub krbtnClients_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnCustomers.Click
        ' Unlike the other setup buttons around it, which open modal default instances, customers
        ' open through showForm with a new AddClients.
        showForm(New AddClients)
    End Sub

    Private Sub krbtnPort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnPort.Click
        Dim prt As New AddPort
        prt.ShowDialog()
        ' Disposing once the modal call returns frees this one-off AddPort, since ShowDialog
        ' closes forms without disposing them.
        prt.Dispose()

    End Sub

    Private Sub krbtnTrackingEvents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnTrackingEvents.Click
        Try
            ' Errors from creating or opening the default AddTrackEvent are caught and shown under
            ' the title Tracking Events.
            AddTrackEvent.ShowDialog()
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message, "Tracking Events", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub krbtnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnActivate.Click
        ' My.Forms is written out because, inside a Form and with case-insensitive names, a bare
        ' activate would resolve to the inherited Activate method rather than the default instance
        ' of the activate form.
        My.Forms.activate.ShowDialog()
    End Sub

    Private Sub krbtnCompany_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnCompany.Click
        ' Shares the default UICompanies with mnuChooseCompany_Click.
        UICompanies.ShowDialog()
    End Sub

    Private Sub KryptonRibbonGroupButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnTracking.Click
        ' Bound to krbtnTracking despite its generic name.
        showForm(New UIShipmentMonitoring)
    End Sub

    Private Sub krbtnExportImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles krbtnExportImport.Click
        ' Hands a new ExportContainers to showForm on each click.
        showForm(New ExportContainers)

    End Sub
End Class
