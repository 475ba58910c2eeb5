Partial Class MainForm1
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm1))
        Me.krbtnVendorAgeReport1.TextLine1 = "Vendor Age Report"
        Me.krbtnVendorAgeReport1.ToolTipTitle = "Vendor Age Report"
        Me.krbtnBillsBalancesList.ImageSmall = CType(resources.GetObject("krbtnBillsBalancesList.ImageSmall"), System.Drawing.Image)
        Me.krbtnBillsBalancesList.TextLine1 = "Bills By Period"
        Me.krbtnBillsBalancesList.ToolTipBody = "Bill Balances and Payments"
        Me.krbtnBillsBalancesList.ToolTipTitle = "Bills By Period"
        Me.krTabFreight.Groups.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup() {Me.KryptonRibbonGroup20, Me.krgrpFreightAccountingInvoice, Me.krgrpFreightAccountingReceipts, Me.krgrpFreightAccountingPayLine, Me.krgrpAccounting4, Me.grpDocsReport, Me.KryptonRibbonGroup25, Me.grpFinancial, Me.KryptonRibbonGroup10, Me.KryptonRibbonGroup13})
        Me.krTabFreight.Text = "FREIGHT"
        Me.krTabFreight.Visible = False
        Me.KryptonRibbonGroup20.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupTriple2})
        Me.KryptonRibbonGroup20.TextLine1 = "Freight Document"
        Me.KryptonRibbonGroupTriple2.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krBtnFreightDoc})
        Me.krBtnFreightDoc.ImageLarge = CType(resources.GetObject("krBtnFreightDoc.ImageLarge"), System.Drawing.Image)
        Me.krBtnFreightDoc.TextLine1 = "Document"
        Me.krBtnFreightDoc.ToolTipTitle = "Record new freight document"
        Me.krgrpFreightAccountingInvoice.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines25})
        Me.krgrpFreightAccountingInvoice.TextLine1 = "Freights and Invoices"
        Me.KryptonRibbonGroupLines25.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krBtnRecordFreight, Me.krFreightList, Me.krbtnFreightInvoiceList, Me.krBtnFreightInventory, Me.btnAdminInvoice, Me.krbtnAdminFeeInvList, Me.krbtnTransferAdminFreightFees})
        Me.krBtnRecordFreight.ImageSmall = CType(resources.GetObject("krBtnRecordFreight.ImageSmall"), System.Drawing.Image)
        Me.krBtnRecordFreight.TextLine1 = "New Freight"
        Me.krFreightList.ImageSmall = CType(resources.GetObject("krFreightList.ImageSmall"), System.Drawing.Image)
        Me.krFreightList.TextLine1 = "List"
        Me.krFreightList.ToolTipTitle = "Freight List"
        Me.krbtnFreightInvoiceList.ImageSmall = CType(resources.GetObject("krbtnFreightInvoiceList.ImageSmall"), System.Drawing.Image)
        Me.krbtnFreightInvoiceList.TextLine1 = "Invoice List"
        Me.krbtnFreightInvoiceList.ToolTipTitle = "Freight Invoice List"
        Me.krBtnFreightInventory.ImageSmall = CType(resources.GetObject("krBtnFreightInventory.ImageSmall"), System.Drawing.Image)
        Me.krBtnFreightInventory.TextLine1 = "Inventory"
        Me.krBtnFreightInventory.ToolTipBody = "Freight Document Status report in Files, using Box File Numbers"
        Me.krBtnFreightInventory.ToolTipTitle = "Inventory or Status of Freight Documents"
        Me.btnAdminInvoice.ImageSmall = CType(resources.GetObject("btnAdminInvoice.ImageSmall"), System.Drawing.Image)
        Me.btnAdminInvoice.TextLine1 = "Admin / Comm. Invoice"
        Me.btnAdminInvoice.ToolTipBody = "For admin fees collected at origin"
        Me.btnAdminInvoice.ToolTipTitle = "Principal Admin Fee Invoice"
        Me.krbtnAdminFeeInvList.ImageSmall = CType(resources.GetObject("krbtnAdminFeeInvList.ImageSmall"), System.Drawing.Image)
        Me.krbtnAdminFeeInvList.TextLine1 = "Fees Inv. List"
        Me.krbtnAdminFeeInvList.ToolTipTitle = "Admin / Freight Commision Fee Invoice"
        Me.krbtnTransferAdminFreightFees.ImageSmall = CType(resources.GetObject("krbtnTransferAdminFreightFees.ImageSmall"), System.Drawing.Image)
        Me.krbtnTransferAdminFreightFees.TextLine1 = "Fee Transfer "
        Me.krbtnTransferAdminFreightFees.ToolTipTitle = "Admin / Freight Commission Fee Transfer"
        Me.krgrpFreightAccountingReceipts.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines13})
        Me.krgrpFreightAccountingReceipts.TextLine1 = "Payment Receipts"
        Me.KryptonRibbonGroupLines13.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnFreightPayment, Me.krBtnFreightPaymentList, Me.krbtnAdminFee, Me.krbtnAdminPayList})
        Me.krbtnFreightPayment.ImageSmall = CType(resources.GetObject("krbtnFreightPayment.ImageSmall"), System.Drawing.Image)
        Me.krbtnFreightPayment.TextLine1 = "Receipt"
        Me.krbtnFreightPayment.ToolTipTitle = "Receive Freight Payment"
        Me.krBtnFreightPaymentList.ImageSmall = CType(resources.GetObject("krBtnFreightPaymentList.ImageSmall"), System.Drawing.Image)
        Me.krBtnFreightPaymentList.TextLine1 = "Receipt List"
        Me.krbtnAdminFee.ImageSmall = CType(resources.GetObject("krbtnAdminFee.ImageSmall"), System.Drawing.Image)
        Me.krbtnAdminFee.TextLine1 = "Admin Fee"
        Me.krbtnAdminFee.ToolTipTitle = "Administration Fee"
        Me.krbtnAdminPayList.ImageSmall = CType(resources.GetObject("krbtnAdminPayList.ImageSmall"), System.Drawing.Image)
        Me.krbtnAdminPayList.TextLine1 = "Admin Pay List"
        Me.krgrpFreightAccountingPayLine.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines10})
        Me.krgrpFreightAccountingPayLine.TextLine1 = "Line and Principal Payments"
        Me.KryptonRibbonGroupLines10.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnPayLine, Me.krBtnPayPrincipal, Me.krbtnLinePaymentList, Me.krbtnFreightExpenses})
        Me.krbtnPayLine.ImageSmall = CType(resources.GetObject("krbtnPayLine.ImageSmall"), System.Drawing.Image)
        Me.krbtnPayLine.TextLine1 = "Pay Line"
        Me.krbtnPayLine.ToolTipTitle = "Pay Line Fee"
        Me.krBtnPayPrincipal.ImageSmall = CType(resources.GetObject("krBtnPayPrincipal.ImageSmall"), System.Drawing.Image)
        Me.krBtnPayPrincipal.TextLine1 = "Pay Principal"
        Me.krBtnPayPrincipal.ToolTipTitle = "Pay Principal"
        Me.krbtnLinePaymentList.ImageSmall = CType(resources.GetObject("krbtnLinePaymentList.ImageSmall"), System.Drawing.Image)
        Me.krbtnLinePaymentList.TextLine1 = "Line Pay List"
        Me.krbtnLinePaymentList.ToolTipBody = "Line freight Payment List"
        Me.krbtnLinePaymentList.ToolTipTitle = "Line Freight List"
        Me.krbtnFreightExpenses.ImageSmall = CType(resources.GetObject("krbtnFreightExpenses.ImageSmall"), System.Drawing.Image)
        Me.krbtnFreightExpenses.TextLine1 = "Use Freight"
        Me.krbtnFreightExpenses.ToolTipBody = "Spend Freight Money for Office"
        Me.krbtnFreightExpenses.ToolTipTitle = "Spend Freight Money"
        Me.krgrpAccounting4.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines26})
        Me.krgrpAccounting4.TextLine1 = "Freight Reports"
        Me.KryptonRibbonGroupLines26.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnFreightReport, Me.krbtnLinePayments, Me.kbtnOriginPayments, Me.krbtnInHouseReport, Me.krbtnOutStandingFreight, Me.krbtnAdminOrigin, Me.krbtnAdminLocal, Me.krbtnFreightExpensesReport, Me.krLinePaymentsDue, Me.krbtnTempJobs})
        Me.krbtnFreightReport.ImageSmall = CType(resources.GetObject("krbtnFreightReport.ImageSmall"), System.Drawing.Image)
        Me.krbtnFreightReport.TextLine1 = "Freight Receipts"
        Me.krbtnFreightReport.ToolTipTitle = "Cash and Bank Freight Payments"
        Me.krbtnLinePayments.ImageSmall = CType(resources.GetObject("krbtnLinePayments.ImageSmall"), System.Drawing.Image)
        Me.krbtnLinePayments.TextLine1 = "Line / Other  Payments"
        Me.krbtnLinePayments.ToolTipTitle = "Freight Line payments"
        Me.kbtnOriginPayments.ImageSmall = CType(resources.GetObject("kbtnOriginPayments.ImageSmall"), System.Drawing.Image)
        Me.kbtnOriginPayments.TextLine1 = "Origin Receipts"
        Me.kbtnOriginPayments.ToolTipTitle = "Freight Payments done at source"
        Me.krbtnInHouseReport.ImageSmall = CType(resources.GetObject("krbtnInHouseReport.ImageSmall"), System.Drawing.Image)
        Me.krbtnInHouseReport.TextLine1 = "In-house"
        Me.krbtnInHouseReport.ToolTipBody = "In House Freight Report"
        Me.krbtnInHouseReport.ToolTipTitle = "Office reports"
        Me.krbtnOutStandingFreight.ImageSmall = CType(resources.GetObject("krbtnOutStandingFreight.ImageSmall"), System.Drawing.Image)
        Me.krbtnOutStandingFreight.TextLine1 = "Outstanding Invoices"
        Me.krbtnOutStandingFreight.ToolTipBody = "Outstanding freight invoices"
        Me.krbtnOutStandingFreight.ToolTipTitle = "Outstanding invoices"
        Me.krbtnAdminOrigin.ImageSmall = CType(resources.GetObject("krbtnAdminOrigin.ImageSmall"), System.Drawing.Image)
        Me.krbtnAdminOrigin.TextLine1 = "Admin Origin"
        Me.krbtnAdminOrigin.ToolTipBody = "Administration charges paid at source"
        Me.krbtnAdminOrigin.ToolTipTitle = "Admmin Fee at Origin"
        Me.krbtnAdminLocal.ImageSmall = CType(resources.GetObject("krbtnAdminLocal.ImageSmall"), System.Drawing.Image)
        Me.krbtnAdminLocal.TextLine1 = "Admin Local"
        Me.krbtnAdminLocal.ToolTipBody = "Administration charges paid at destination"
        Me.krbtnAdminLocal.ToolTipTitle = "Admin Paid Locally"
        Me.krbtnFreightExpensesReport.ImageSmall = CType(resources.GetObject("krbtnFreightExpensesReport.ImageSmall"), System.Drawing.Image)
        Me.krbtnFreightExpensesReport.TextLine1 = "Transactions"
        Me.krbtnFreightExpensesReport.ToolTipTitle = "Transactions from Freight"
        Me.krLinePaymentsDue.ImageSmall = CType(resources.GetObject("krLinePaymentsDue.ImageSmall"), System.Drawing.Image)
        Me.krLinePaymentsDue.TextLine1 = "Line Pay Due"
        Me.krLinePaymentsDue.ToolTipBody = "Shippingline payments due to the lines."
        Me.krLinePaymentsDue.ToolTipTitle = "Line Payments Due"
        Me.krbtnTempJobs.ImageSmall = CType(resources.GetObject("krbtnTempJobs.ImageSmall"), System.Drawing.Image)
        Me.krbtnTempJobs.TextLine1 = "Temp. Jobs"
        Me.krbtnTempJobs.ToolTipBody = "Money Deposited for Future jobs"
        Me.krbtnTempJobs.ToolTipTitle = "Temporary Receipts"
        Me.grpDocsReport.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines28})
        Me.grpDocsReport.TextLine1 = "Documents Reports"
        Me.KryptonRibbonGroupLines28.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krBtnPendingDocument, Me.krbtnInformationCenter, Me.krbtnDocsReleased, Me.krbtnDocsReceived})
        Me.krBtnPendingDocument.ImageSmall = CType(resources.GetObject("krBtnPendingDocument.ImageSmall"), System.Drawing.Image)
        Me.krBtnPendingDocument.TextLine1 = "Pending"
        Me.krBtnPendingDocument.ToolTipTitle = "Pending Documents"
        Me.krbtnInformationCenter.ImageSmall = CType(resources.GetObject("krbtnInformationCenter.ImageSmall"), System.Drawing.Image)
        Me.krbtnInformationCenter.TextLine1 = "Information"
        Me.krbtnInformationCenter.ToolTipTitle = "Information"
        Me.krbtnDocsReleased.ImageSmall = CType(resources.GetObject("krbtnDocsReleased.ImageSmall"), System.Drawing.Image)
        Me.krbtnDocsReleased.TextLine1 = "Released"
        Me.krbtnDocsReleased.ToolTipTitle = "Documents Released"
        Me.krbtnDocsReceived.ImageSmall = CType(resources.GetObject("krbtnDocsReceived.ImageSmall"), System.Drawing.Image)
        Me.krbtnDocsReceived.TextLine1 = "Received"
        Me.krbtnDocsReceived.ToolTipTitle = "Documents received"
        Me.KryptonRibbonGroup25.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines27})
        Me.KryptonRibbonGroup25.TextLine1 = "Settings"
        Me.KryptonRibbonGroupLines27.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnFreightSetup, Me.krbtnCashBankAcs})
        Me.krbtnFreightSetup.ImageSmall = CType(resources.GetObject("krbtnFreightSetup.ImageSmall"), System.Drawing.Image)
        Me.krbtnFreightSetup.TextLine1 = "Freight Setup"
        Me.krbtnFreightSetup.ToolTipTitle = "Freight Setup"
        Me.krbtnCashBankAcs.ImageSmall = CType(resources.GetObject("krbtnCashBankAcs.ImageSmall"), System.Drawing.Image)
        Me.krbtnCashBankAcs.TextLine1 = "Cash & Bank A/Cs"
        Me.krbtnCashBankAcs.ToolTipBody = "Transfer Account Balance between Accounts"
        Me.krbtnCashBankAcs.ToolTipTitle = "Transfer Between Accounts"
        Me.grpFinancial.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines39})
        Me.grpFinancial.TextLine1 = "Financial"
        Me.KryptonRibbonGroupLines39.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnFreightTrialBalance, Me.KryptonRibbonGroupButton10})
        Me.krbtnFreightTrialBalance.ImageSmall = CType(resources.GetObject("krbtnFreightTrialBalance.ImageSmall"), System.Drawing.Image)
        Me.krbtnFreightTrialBalance.TextLine1 = "Trial Balance"
        Me.krbtnFreightTrialBalance.ToolTipTitle = "Freight Trial Balance"
        Me.KryptonRibbonGroupButton10.Visible = False
        Me.krtabContainerManagement.Groups.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup() {Me.krGrpTransportActivity, Me.KryptonRibbonGroup3, Me.krGrpTransportExpenses, Me.krGrpContainerInvoice})
        Me.krtabContainerManagement.Text = "EXPORT"
        Me.krtabContainerManagement.Visible = False
        Me.krGrpTransportActivity.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupTriple13, Me.KryptonRibbonGroupLines32, Me.KryptonRibbonGroupTriple14, Me.KryptonRibbonGroupSeparator16, Me.KryptonRibbonGroupTriple27})
        Me.krGrpTransportActivity.TextLine1 = "Daily Activities"
        Me.KryptonRibbonGroupTriple13.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnTransportActivity1})
        Me.krbtnTransportActivity1.ImageLarge = CType(resources.GetObject("krbtnTransportActivity1.ImageLarge"), System.Drawing.Image)
        Me.krbtnTransportActivity1.TextLine1 = "Log Export Activity"
        Me.krbtnTransportActivity1.ToolTipTitle = "Client Transport or Export Jobs & Empty Container Booking"
        Me.KryptonRibbonGroupTriple27.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnExportBL})
        Me.krbtnExportBL.ImageLarge = CType(resources.GetObject("krbtnExportBL.ImageLarge"), System.Drawing.Image)
        Me.krbtnExportBL.TextLine1 = "Add Export AWB/BL"
        Me.krbtnExportBL.ToolTipTitle = "Enter Prepared Airwall Biils or Bill of Lading"
        Me.KryptonRibbonGroup3.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupTriple25, Me.KryptonRibbonGroupLines38, Me.KryptonRibbonGroupSeparator15, Me.KryptonRibbonGroupLines31})
        Me.KryptonRibbonGroup3.TextLine1 = "Container Management"
        Me.KryptonRibbonGroupTriple25.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnContainerActivities})
        Me.krbtnContainerActivities.ImageLarge = CType(resources.GetObject("krbtnContainerActivities.ImageLarge"), System.Drawing.Image)
        Me.krbtnContainerActivities.ImageSmall = CType(resources.GetObject("krbtnContainerActivities.ImageSmall"), System.Drawing.Image)
        Me.krbtnContainerActivities.TextLine1 = "Shipping Activities"
        Me.krbtnContainerActivities.ToolTipBody = "Terminal & Shipside container activities"
        Me.krbtnContainerActivities.ToolTipTitle = "Terminal & Shipside activity status"
        Me.KryptonRibbonGroupLines38.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnBookingList, Me.krbtnYardContainers, Me.krbtnShipmentBooking, Me.krbtnExportPermit, Me.KryptonRibbonGroupButton6, Me.krbtnMoveToShipyard, Me.krbtnShipYard, Me.krbtnContainerAlerts})
        Me.krbtnBookingList.ImageSmall = CType(resources.GetObject("krbtnBookingList.ImageSmall"), System.Drawing.Image)
        Me.krbtnBookingList.TextLine1 = "Booking List"
        Me.krbtnBookingList.ToolTipBody = "Distribute booked empty containers to yards and clients"
        Me.krbtnBookingList.ToolTipTitle = "Empty Booking List"
        Me.krbtnYardContainers.ImageSmall = CType(resources.GetObject("krbtnYardContainers.ImageSmall"), System.Drawing.Image)
        Me.krbtnYardContainers.TextLine1 = "Yard"
        Me.krbtnYardContainers.ToolTipTitle = "Containers in yards"
        Me.krbtnShipmentBooking.ImageSmall = CType(resources.GetObject("krbtnShipmentBooking.ImageSmall"), System.Drawing.Image)
        Me.krbtnShipmentBooking.TextLine1 = "Shipment Booking"
        Me.krbtnShipmentBooking.ToolTipTitle = "Shipment Booking"
        Me.krbtnShipmentBooking.Visible = False
        Me.krbtnExportPermit.ImageSmall = CType(resources.GetObject("krbtnExportPermit.ImageSmall"), System.Drawing.Image)
        Me.krbtnExportPermit.TextLine1 = "Export Permit"
        Me.krbtnExportPermit.ToolTipBody = "Only containers with export permits go through the Gate-In to The shipyard."
        Me.krbtnExportPermit.ToolTipTitle = "Export Permit"
        Me.krbtnExportPermit.Visible = False
        Me.KryptonRibbonGroupButton6.ImageSmall = CType(resources.GetObject("KryptonRibbonGroupButton6.ImageSmall"), System.Drawing.Image)
        Me.KryptonRibbonGroupButton6.TextLine1 = "Terminal"
        Me.KryptonRibbonGroupButton6.ToolTipTitle = "Containers at the terminal"
        Me.krbtnMoveToShipyard.ImageSmall = CType(resources.GetObject("krbtnMoveToShipyard.ImageSmall"), System.Drawing.Image)
        Me.krbtnMoveToShipyard.TextLine1 = "Gate-In"
        Me.krbtnMoveToShipyard.ToolTipBody = "Move Containers with Permit to Shipyard"
        Me.krbtnMoveToShipyard.ToolTipTitle = "Gate-In Moving containers to Shipyard"
        Me.krbtnMoveToShipyard.Visible = False
        Me.krbtnShipYard.ImageSmall = CType(resources.GetObject("krbtnShipYard.ImageSmall"), System.Drawing.Image)
        Me.krbtnShipYard.TextLine1 = "Shipyard"
        Me.krbtnShipYard.ToolTipBody = "Containers in the Shipyard"
        Me.krbtnShipYard.ToolTipTitle = "Ship Yard"
        Me.krbtnContainerAlerts.ImageSmall = CType(resources.GetObject("krbtnContainerAlerts.ImageSmall"), System.Drawing.Image)
        Me.krbtnContainerAlerts.TextLine1 = "Container Alerts"
        Me.krbtnContainerAlerts.ToolTipTitle = "Container Alerts"
        Me.KryptonRibbonGroupLines31.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.KryptonRibbonGroupButton17, Me.KryptonRibbonGroupButton18})
        Me.KryptonRibbonGroupButton17.ImageLarge = CType(resources.GetObject("KryptonRibbonGroupButton17.ImageLarge"), System.Drawing.Image)
        Me.KryptonRibbonGroupButton17.ImageSmall = CType(resources.GetObject("KryptonRibbonGroupButton17.ImageSmall"), System.Drawing.Image)
        Me.KryptonRibbonGroupButton17.TextLine1 = "Shipment Report"
        Me.KryptonRibbonGroupButton17.ToolTipBody = "Pending Export Shipment && Shipped"
        Me.KryptonRibbonGroupButton17.ToolTipTitle = "Shipment Report"
        Me.KryptonRibbonGroupButton18.ImageSmall = CType(resources.GetObject("KryptonRibbonGroupButton18.ImageSmall"), System.Drawing.Image)
        Me.KryptonRibbonGroupButton18.TextLine1 = "Booking Reports"
        Me.KryptonRibbonGroupButton18.Visible = False
        Me.krGrpTransportExpenses.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines36})
        Me.krGrpTransportExpenses.TextLine1 = "Expenses"
        Me.KryptonRibbonGroupLines36.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnETransportExpenses, Me.krbtnTransportExpenses})
        Me.krbtnETransportExpenses.ImageSmall = CType(resources.GetObject("krbtnETransportExpenses.ImageSmall"), System.Drawing.Image)
        Me.krbtnETransportExpenses.TextLine1 = "Container / Yard Expenses"
        Me.krbtnTransportExpenses.ImageSmall = CType(resources.GetObject("krbtnTransportExpenses.ImageSmall"), System.Drawing.Image)
        Me.krbtnTransportExpenses.TextLine1 = "Transport Petty Cash"
        Me.krbtnTransportExpenses.ToolTipTitle = "Petty Cash for Transport"
        Me.krGrpContainerInvoice.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines33, Me.KryptonRibbonGroupLines34, Me.KryptonRibbonGroupLines35})
        Me.krGrpContainerInvoice.TextLine1 = "Transport Invoice"
        Me.KryptonRibbonGroupLines33.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnTransInvoice, Me.krntmTransInvList})
        Me.krbtnTransInvoice.ImageSmall = CType(resources.GetObject("krbtnTransInvoice.ImageSmall"), System.Drawing.Image)
        Me.krbtnTransInvoice.TextLine1 = "Transport Invoice"
        Me.krntmTransInvList.ImageSmall = CType(resources.GetObject("krntmTransInvList.ImageSmall"), System.Drawing.Image)
        Me.krntmTransInvList.TextLine1 = " Invoice List"
        Me.KryptonRibbonGroupLines34.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnTransportSale, Me.krbtnSaleList1})
        Me.krbtnTransportSale.ImageSmall = CType(resources.GetObject("krbtnTransportSale.ImageSmall"), System.Drawing.Image)
        Me.krbtnTransportSale.TextLine1 = "Sale"
        Me.krbtnSaleList1.ImageSmall = CType(resources.GetObject("krbtnSaleList1.ImageSmall"), System.Drawing.Image)
        Me.krbtnSaleList1.TextLine1 = "Sale List"
        Me.KryptonRibbonGroupLines35.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnInvoicePayment, Me.krbtnTransPaylist})
        Me.krbtnInvoicePayment.ImageSmall = CType(resources.GetObject("krbtnInvoicePayment.ImageSmall"), System.Drawing.Image)
        Me.krbtnInvoicePayment.TextLine1 = "Invoice Receipts"
        Me.krbtnInvoicePayment.ToolTipTitle = "Transport Invoice Receipts"
        Me.krbtnTransPaylist.ImageSmall = CType(resources.GetObject("krbtnTransPaylist.ImageSmall"), System.Drawing.Image)
        Me.krbtnTransPaylist.TextLine1 = "Receipt List"
        Me.krbtnTransPaylist.Visible = False
        Me.krTabTransport.Groups.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup() {Me.KryptonRibbonGroup1, Me.KryptonRibbonGroup4, Me.grpTransportAccounting, Me.KryptonRibbonGroup5, Me.KryptonRibbonGroup6})
        Me.krTabTransport.Text = "TRANSPORT"
        Me.KryptonRibbonGroup1.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupTriple20, Me.KryptonRibbonGroupSeparator11, Me.KryptonRibbonGroupTriple22, Me.KryptonRibbonGroupSeparator12, Me.KryptonRibbonGroupTriple21, Me.KryptonRibbonGroupSeparator18, Me.KryptonRibbonGroupTriple30})
        Me.KryptonRibbonGroup1.TextLine1 = "Vehicles"
        Me.KryptonRibbonGroupTriple20.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.KryptonRibbonGroupButton15, Me.KryptonRibbonGroupButton24, Me.krbtnOutsideTrucks})
        Me.KryptonRibbonGroupButton15.ImageLarge = CType(resources.GetObject("KryptonRibbonGroupButton15.ImageLarge"), System.Drawing.Image)
        Me.KryptonRibbonGroupButton15.ImageSmall = CType(resources.GetObject("KryptonRibbonGroupButton15.ImageSmall"), System.Drawing.Image)
        Me.KryptonRibbonGroupButton15.TextLine1 = "Company Vehicles"
        Me.KryptonRibbonGroupButton24.ImageLarge = Nothing
        Me.KryptonRibbonGroupButton24.ImageSmall = Nothing
        Me.KryptonRibbonGroupButton24.TextLine1 = "|"
        Me.krbtnOutsideTrucks.ImageLarge = CType(resources.GetObject("krbtnOutsideTrucks.ImageLarge"), System.Drawing.Image)
        Me.krbtnOutsideTrucks.TextLine1 = "Out side Trucks"
        Me.KryptonRibbonGroupTriple22.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.KryptonRibbonGroupButton16})
        Me.KryptonRibbonGroupButton16.ImageLarge = CType(resources.GetObject("KryptonRibbonGroupButton16.ImageLarge"), System.Drawing.Image)
        Me.KryptonRibbonGroupButton16.ImageSmall = CType(resources.GetObject("KryptonRibbonGroupButton16.ImageSmall"), System.Drawing.Image)
        Me.KryptonRibbonGroupButton16.TextLine1 = "Veh. Renewals Items"
        Me.KryptonRibbonGroupTriple21.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnItemsExpiring})
        Me.krbtnItemsExpiring.ImageLarge = CType(resources.GetObject("krbtnItemsExpiring.ImageLarge"), System.Drawing.Image)
        Me.krbtnItemsExpiring.ImageSmall = CType(resources.GetObject("krbtnItemsExpiring.ImageSmall"), System.Drawing.Image)
        Me.krbtnItemsExpiring.TextLine1 = "Renewal Items"
        Me.KryptonRibbonGroupTriple30.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnTransportedContainers})
        Me.krbtnTransportedContainers.ImageLarge = CType(resources.GetObject("krbtnTransportedContainers.ImageLarge"), System.Drawing.Image)
        Me.krbtnTransportedContainers.ImageSmall = CType(resources.GetObject("krbtnTransportedContainers.ImageSmall"), System.Drawing.Image)
        Me.krbtnTransportedContainers.TextLine1 = "Port Containers"
        Me.KryptonRibbonGroup4.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupTriple23, Me.KryptonRibbonGroupSeparator23, Me.KryptonRibbonGroupTriple33, Me.KryptonRibbonGroupSeparator28, Me.KryptonRibbonGroupTriple31, Me.KryptonRibbonGroupSeparator3, Me.KryptonRibbonGroupTriple39})
        Me.KryptonRibbonGroup4.TextLine1 = "Activities"
        Me.KryptonRibbonGroupTriple23.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnTransportLogBook})
        Me.krbtnTransportLogBook.ImageLarge = CType(resources.GetObject("krbtnTransportLogBook.ImageLarge"), System.Drawing.Image)
        Me.krbtnTransportLogBook.TextLine1 = "Log Activities"
        Me.KryptonRibbonGroupTriple33.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnTruckTrip})
        Me.krbtnTruckTrip.ImageLarge = CType(resources.GetObject("krbtnTruckTrip.ImageLarge"), System.Drawing.Image)
        Me.krbtnTruckTrip.ImageSmall = CType(resources.GetObject("krbtnTruckTrip.ImageSmall"), System.Drawing.Image)
        Me.krbtnTruckTrip.TextLine1 = "Update Truck Trips"
        Me.KryptonRibbonGroupTriple31.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.KryptonRibbonGroupButton22})
        Me.KryptonRibbonGroupButton22.ImageLarge = CType(resources.GetObject("KryptonRibbonGroupButton22.ImageLarge"), System.Drawing.Image)
        Me.KryptonRibbonGroupButton22.ImageSmall = CType(resources.GetObject("KryptonRibbonGroupButton22.ImageSmall"), System.Drawing.Image)
        Me.KryptonRibbonGroupButton22.TextLine1 = "Interchange / Waybill"
        Me.KryptonRibbonGroupTriple39.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnTransportBillDispatch})
        Me.krbtnTransportBillDispatch.ImageLarge = CType(resources.GetObject("krbtnTransportBillDispatch.ImageLarge"), System.Drawing.Image)
        Me.krbtnTransportBillDispatch.ImageSmall = CType(resources.GetObject("krbtnTransportBillDispatch.ImageSmall"), System.Drawing.Image)
        Me.krbtnTransportBillDispatch.TextLine1 = "Bill Dispatch"
        Me.grpTransportAccounting.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines8})
        Me.grpTransportAccounting.TextLine1 = "Accounting"
        Me.grpTransportAccounting.Visible = False
        Me.KryptonRibbonGroupLines8.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.btnTransportInvoice1, Me.btnTransportInvoiceList1, Me.btnReceiveTransportPayment1, Me.btnTransportPaymentList1})
        Me.btnTransportInvoice1.ImageSmall = CType(resources.GetObject("btnTransportInvoice1.ImageSmall"), System.Drawing.Image)
        Me.btnTransportInvoice1.TextLine1 = "Transport Invoice"
        Me.btnTransportInvoice1.ToolTipTitle = "TransportInvoice"
        Me.btnTransportInvoiceList1.ImageSmall = CType(resources.GetObject("btnTransportInvoiceList1.ImageSmall"), System.Drawing.Image)
        Me.btnTransportInvoiceList1.TextLine1 = "Invoice List"
        Me.btnTransportInvoiceList1.ToolTipTitle = "Transport Invoice List"
        Me.btnReceiveTransportPayment1.ImageSmall = CType(resources.GetObject("btnReceiveTransportPayment1.ImageSmall"), System.Drawing.Image)
        Me.btnReceiveTransportPayment1.TextLine1 = "Receive Payment"
        Me.btnReceiveTransportPayment1.ToolTipTitle = "Receive Transport Payment"
        Me.btnTransportPaymentList1.ImageSmall = CType(resources.GetObject("btnTransportPaymentList1.ImageSmall"), System.Drawing.Image)
        Me.btnTransportPaymentList1.TextLine1 = "Payment List"
        Me.btnTransportPaymentList1.ToolTipTitle = "Transport Payment List"
        Me.KryptonRibbonGroup5.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupTriple24})
        Me.KryptonRibbonGroup5.TextLine1 = "Transport Page"
        Me.KryptonRibbonGroupTriple24.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnTransportPage})
        Me.krbtnTransportPage.ImageLarge = CType(resources.GetObject("krbtnTransportPage.ImageLarge"), System.Drawing.Image)
        Me.krbtnTransportPage.ImageSmall = CType(resources.GetObject("krbtnTransportPage.ImageSmall"), System.Drawing.Image)
        Me.krbtnTransportPage.TextLine1 = "Transport Page"
        Me.krbtnTransportPage.TextLine2 = "Vehicle Locations, Issues & Renewals"
        Me.KryptonRibbonGroup6.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines19, Me.KryptonRibbonGroupSeparator24, Me.KryptonRibbonGroupLines42})
        Me.KryptonRibbonGroup6.TextLine1 = "Reports"
        Me.KryptonRibbonGroupLines19.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnVehicleDetailRpt})
        Me.krbtnVehicleDetailRpt.ImageSmall = CType(resources.GetObject("krbtnVehicleDetailRpt.ImageSmall"), System.Drawing.Image)
        Me.krbtnVehicleDetailRpt.TextLine1 = "Vehicle Details"
        Me.KryptonRibbonGroupLines42.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnTruckTripReport, Me.krbtnTruckInterchangeTrips, Me.KryptonRibbonGroupButton23})
        Me.krbtnTruckTripReport.ImageSmall = CType(resources.GetObject("krbtnTruckTripReport.ImageSmall"), System.Drawing.Image)
        Me.krbtnTruckTripReport.TextLine1 = "Truck Trips"
        Me.krbtnTruckTripReport.ToolTipTitle = "Truck Trips Report"
        Me.krbtnTruckInterchangeTrips.ImageSmall = CType(resources.GetObject("krbtnTruckInterchangeTrips.ImageSmall"), System.Drawing.Image)
        Me.krbtnTruckInterchangeTrips.TextLine1 = "Driver Allowance Interchange"
        Me.KryptonRibbonGroupButton23.ImageSmall = CType(resources.GetObject("KryptonRibbonGroupButton23.ImageSmall"), System.Drawing.Image)
        Me.KryptonRibbonGroupButton23.TextLine1 = "Interchange / Waybill Report"
        Me.krtabStore.Groups.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup() {Me.KryptonRibbonGroup23, Me.krgrpPurchases, Me.krgrpReceivePurchases, Me.krgrpStoreStock, Me.krgrpStoreAdmin, Me.krgrpStoreReports})
        Me.krtabStore.Text = "STORE"
        Me.KryptonRibbonGroup23.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines46})
        Me.KryptonRibbonGroup23.TextLine1 = "ITEM REQUEST"
        Me.KryptonRibbonGroupLines46.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnRequest, Me.krbtnListRequests})
        Me.krbtnRequest.ImageSmall = CType(resources.GetObject("krbtnRequest.ImageSmall"), System.Drawing.Image)
        Me.krbtnRequest.TextLine1 = "Request"
        Me.krbtnListRequests.ImageSmall = CType(resources.GetObject("krbtnListRequests.ImageSmall"), System.Drawing.Image)
        Me.krbtnListRequests.TextLine1 = "List Requests"
        Me.krgrpPurchases.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupTriple34, Me.KryptonRibbonGroupSeparator25, Me.KryptonRibbonGroupTriple37})
        Me.krgrpPurchases.TextLine1 = "PURCHASES"
        Me.KryptonRibbonGroupTriple34.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnEnterPurchaseOrder})
        Me.krbtnEnterPurchaseOrder.ImageLarge = CType(resources.GetObject("krbtnEnterPurchaseOrder.ImageLarge"), System.Drawing.Image)
        Me.krbtnEnterPurchaseOrder.ImageSmall = CType(resources.GetObject("krbtnEnterPurchaseOrder.ImageSmall"), System.Drawing.Image)
        Me.krbtnEnterPurchaseOrder.TextLine1 = "New Purchase Order"
        Me.KryptonRibbonGroupTriple37.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnManagePurchaseOrders})
        Me.krbtnManagePurchaseOrders.ImageLarge = CType(resources.GetObject("krbtnManagePurchaseOrders.ImageLarge"), System.Drawing.Image)
        Me.krbtnManagePurchaseOrders.TextLine1 = "Manage / Approve"
        Me.krgrpReceivePurchases.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupTriple35, Me.KryptonRibbonGroupSeparator26, Me.KryptonRibbonGroupTriple36, Me.KryptonRibbonGroupSeparator27, Me.KryptonRibbonGroupTriple38})
        Me.krgrpReceivePurchases.TextLine1 = "RECEIVE PURCHASES / ISSUE "
        Me.KryptonRibbonGroupTriple35.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnReceivePurchaseOrders})
        Me.krbtnReceivePurchaseOrders.ImageLarge = CType(resources.GetObject("krbtnReceivePurchaseOrders.ImageLarge"), System.Drawing.Image)
        Me.krbtnReceivePurchaseOrders.TextLine1 = "Receive Purchases"
        Me.KryptonRibbonGroupTriple36.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnIssueItems})
        Me.krbtnIssueItems.ImageLarge = CType(resources.GetObject("krbtnIssueItems.ImageLarge"), System.Drawing.Image)
        Me.krbtnIssueItems.TextLine1 = "Issue Items"
        Me.KryptonRibbonGroupTriple38.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnItemsIssued})
        Me.krbtnItemsIssued.ImageLarge = CType(resources.GetObject("krbtnItemsIssued.ImageLarge"), System.Drawing.Image)
        Me.krbtnItemsIssued.TextLine1 = "Items Issued"
        Me.krgrpStoreStock.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines44})
        Me.krgrpStoreStock.TextLine1 = "STOCK"
        Me.KryptonRibbonGroupLines44.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnOpeningBalances, Me.krbtnInventory})
        Me.krbtnOpeningBalances.ImageSmall = CType(resources.GetObject("krbtnOpeningBalances.ImageSmall"), System.Drawing.Image)
        Me.krbtnOpeningBalances.TextLine1 = "Opening Balances"
        Me.krbtnInventory.ImageSmall = CType(resources.GetObject("krbtnInventory.ImageSmall"), System.Drawing.Image)
        Me.krbtnInventory.TextLine1 = "Inventory"
        Me.krgrpStoreAdmin.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines43})
        Me.krgrpStoreAdmin.TextLine1 = "ADMIN"
        Me.KryptonRibbonGroupLines43.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnProductItems, Me.krbtnSuppliers})
        Me.krbtnProductItems.ImageSmall = CType(resources.GetObject("krbtnProductItems.ImageSmall"), System.Drawing.Image)
        Me.krbtnProductItems.TextLine1 = "Items"
        Me.krbtnSuppliers.ImageSmall = CType(resources.GetObject("krbtnSuppliers.ImageSmall"), System.Drawing.Image)
        Me.krbtnSuppliers.TextLine1 = "Suppliers"
        Me.krgrpStoreReports.Image = CType(resources.GetObject("krgrpStoreReports.Image"), System.Drawing.Image)
        Me.krgrpStoreReports.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines45})
        Me.krgrpStoreReports.TextLine1 = "REPORTS"
        Me.KryptonRibbonGroupLines45.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnPurchases, Me.krbtnStockIssues, Me.krbtnRuningTotals})
        Me.krbtnPurchases.ImageSmall = CType(resources.GetObject("krbtnPurchases.ImageSmall"), System.Drawing.Image)
        Me.krbtnPurchases.TextLine1 = "Purchases Report"
        Me.krbtnStockIssues.ImageSmall = CType(resources.GetObject("krbtnStockIssues.ImageSmall"), System.Drawing.Image)
        Me.krbtnStockIssues.TextLine1 = "Stock Issues"
        Me.krbtnRuningTotals.ImageSmall = CType(resources.GetObject("krbtnRuningTotals.ImageSmall"), System.Drawing.Image)
        Me.krbtnRuningTotals.TextLine1 = "Running Totals"
        Me.krTabMaintenance.Groups.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup() {Me.krGrpCompanyDetails, Me.KryptonRibbonGroup11, Me.krGrpSystem, Me.KryptonRibbonGroup14})
        Me.krTabMaintenance.Text = "Shipping / Company Setup"
        Me.krTabMaintenance.Visible = False
    End Sub
#End Region
End Class
