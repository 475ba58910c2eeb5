Partial Class StartPage
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ExplorerBarContainerControl3 = New Janus.Windows.ExplorerBar.ExplorerBarContainerControl()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.krPageHRLeave = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.lnkRefreshEmployeeLeave = New System.Windows.Forms.LinkLabel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lvEmployeesResuming = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn15 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn12 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn19 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn13 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn20 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn14 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn17 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.krpageAnnouncements = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.txtHRreminderdetails = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lnkPendingIssues = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.lnkHRReminderRefresh = New System.Windows.Forms.LinkLabel()
        Me.lnkEditAlert = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lnkNewAlert = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lvStickerAlert = New System.Windows.Forms.ListView()
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader35 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.KryptonPanel7 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.krbtnExportBLEntry = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.pnlContainerDeposit = New System.Windows.Forms.Panel()
        Me.lnkContainerDeposits = New System.Windows.Forms.LinkLabel()
        Me.btnContainerDeposit = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.krbtnPendingJob = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.krbtnBLInfo = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.krbtnPortActivityTracking = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.krbtnLeaveRequest = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.krbtnExpenseRequest = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.krbtnNewEntry = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonPanel3 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lnkClientRenewals = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.pnlClearingCommands = New System.Windows.Forms.Panel()
        Me.lblpending = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lnkRefresh = New System.Windows.Forms.LinkLabel()
        Me.lnkDutyDelays = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lblNewReminder = New System.Windows.Forms.Label()
        Me.cmuAssignments = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmuTaskDetails = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsTaskCompleted = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuOutgoingItems = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmuDispatchPackage = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuMemo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditMemoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.krNavNotifier = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.krpageShipment = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblServerError = New System.Windows.Forms.Label()
        Me.lnkCurrentUpdates = New System.Windows.Forms.LinkLabel()
        Me.btnPortActivities = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblDatabase = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.lvConsolidations = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditInResourceCentreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuDischarge = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmnuMasterDoc = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.imgTitle = New System.Windows.Forms.ImageList(Me.components)
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.lblNo = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnExpected = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnTrackOnline = New System.Windows.Forms.Button()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnDischarge = New System.Windows.Forms.Button()
        Me.btnTransferred = New System.Windows.Forms.Button()
        Me.krPagePortProcesses = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.lnkRefreshImportTrack = New System.Windows.Forms.LinkLabel()
        Me.KryptonGroupBox6 = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox()
        Me.lnkRefreshPortProcess = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lblNewMonthDeliveries = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblNewDelivery = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonGroupBox5 = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox()
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblNewExam = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonGroupBox4 = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox()
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblNewCompliance = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonGroupBox3 = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox()
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblNewBOEDuty = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonGroupBox2 = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox()
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblNewCCVR = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonGroupBox1 = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox()
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblNewIDF = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.krpageAccounting = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.mnubtnPayLiabilities = New FontAwesome.Sharp.IconButton()
        Me.pnlAccountsReceivable1 = New System.Windows.Forms.Panel()
        Me.mnubtnPaymentReceipts = New FontAwesome.Sharp.IconButton()
        Me.mnubtnReceivePayment = New FontAwesome.Sharp.IconButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.mnubtnJobProfitabilityAnalysis = New FontAwesome.Sharp.IconButton()
        Me.mnubtnClientPendingInvoices = New FontAwesome.Sharp.IconButton()
        Me.mnubtnDebtors = New FontAwesome.Sharp.IconButton()
        Me.mnubtnTrialBalance = New FontAwesome.Sharp.IconButton()
        Me.pnlAccountsPayable = New System.Windows.Forms.Panel()
        Me.mnubtnPayBills = New FontAwesome.Sharp.IconButton()
        Me.mnubtnExpenses = New FontAwesome.Sharp.IconButton()
        Me.mnubtnVendorCenter = New FontAwesome.Sharp.IconButton()
        Me.mnubtnBills = New FontAwesome.Sharp.IconButton()
        Me.pnlAccountsReceivable = New System.Windows.Forms.Panel()
        Me.lnkMnuQtyInvoice = New System.Windows.Forms.LinkLabel()
        Me.lnkMnuQtyEstimate = New System.Windows.Forms.LinkLabel()
        Me.mnubtnNewEstimate = New FontAwesome.Sharp.IconButton()
        Me.mnubtnEstimateList = New FontAwesome.Sharp.IconButton()
        Me.mnubtnNewInvoice = New FontAwesome.Sharp.IconButton()
        Me.mnubtnInvoiceList = New FontAwesome.Sharp.IconButton()
        Me.mnubtnCustomerCenter = New FontAwesome.Sharp.IconButton()
        Me.krPageExportSummary = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonGroupBox7 = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox()
        Me.lnkRefreshExport = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lblExportShipped = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonGroupBox8 = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblExportShipside = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonGroupBox9 = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblExportAwaitingShipment = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonGroupBox10 = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox()
        Me.KryptonLabel28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblExportCustoms = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonGroupBox11 = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox()
        Me.KryptonLabel31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblExportLoaded = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonGroupBox12 = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox()
        Me.KryptonLabel34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblExportEmptyContainers = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.krPageMD = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonPanel6 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonButton2 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnProdDashboard = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lnkDirRefresh = New System.Windows.Forms.LinkLabel()
        Me.krbtnDirPortCall = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnDirEmployees = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnDirDemurrageBLs = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonPanel17 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.krLnkContainerDeposits = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonPanel18 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblDirTotalContainersAtTerminal = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.krLnkTerminalContainers = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonPanel19 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblAWBReceived = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.lblDirContainersCleared = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.krLnkClearedContainers = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.krpnlInvoices = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLinkLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLinkLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.krpnlExpenses = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.krLnkOutGoingCheques = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.krLnkCashReport = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.krLnkPettyCashReport = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonPanel13 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.krLnkDeptJobs = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonPanel14 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.krLnkCheckBLStatus = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonPanel11 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lnkDirPendingBLIDFCCVR = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lblDirPendingBLs = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.krLnkPendingBLs = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.krbtnMDPortProcess = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonPanel8 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblDirPARTReceived = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.lblDir40FTReceived = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.lblDir20FTReceived = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lblDirBLReceivedMonth = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.krLnkNewBLEntries = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.pageHeader = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.picDBase = New System.Windows.Forms.PictureBox()
        Me.dtState = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmuPackages = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.UpdatePackageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ExplorerBar1 = New Janus.Windows.ExplorerBar.ExplorerBar()
        Me.ExplorerBarContainerControl1 = New Janus.Windows.ExplorerBar.ExplorerBarContainerControl()
        Me.ExplorerBarContainerControl2 = New Janus.Windows.ExplorerBar.ExplorerBarContainerControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.tmrreminderCheck = New System.Windows.Forms.Timer(Me.components)
        Me.tmrBlinking = New System.Windows.Forms.Timer(Me.components)
        Me.tmrAnnouncements = New System.Windows.Forms.Timer(Me.components)
        Me.tmrMarketingEstimates = New System.Windows.Forms.Timer(Me.components)
        Me.tmrAnnouncement = New System.Windows.Forms.Timer(Me.components)
        Me.cmuInvoice = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NormalInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuantityInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.krbtnAllShipmentPending = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.ExplorerBarContainerControl3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.krPageHRLeave, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageHRLeave.SuspendLayout()
        CType(Me.lvEmployeesResuming, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.krpageAnnouncements, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krpageAnnouncements.SuspendLayout()
        CType(Me.KryptonPanel7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel7.SuspendLayout()
        Me.pnlContainerDeposit.SuspendLayout()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel3.SuspendLayout()
        Me.pnlClearingCommands.SuspendLayout()
        Me.cmuAssignments.SuspendLayout()
        Me.cmuOutgoingItems.SuspendLayout()
        Me.cmuMemo.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.krNavNotifier, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krNavNotifier.SuspendLayout()
        CType(Me.krpageShipment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krpageShipment.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.krPagePortProcesses, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPagePortProcesses.SuspendLayout()
        CType(Me.KryptonGroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroupBox6.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox6.Panel.SuspendLayout()
        Me.KryptonGroupBox6.SuspendLayout()
        CType(Me.KryptonGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroupBox5.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox5.Panel.SuspendLayout()
        Me.KryptonGroupBox5.SuspendLayout()
        CType(Me.KryptonGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroupBox4.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox4.Panel.SuspendLayout()
        Me.KryptonGroupBox4.SuspendLayout()
        CType(Me.KryptonGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroupBox3.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox3.Panel.SuspendLayout()
        Me.KryptonGroupBox3.SuspendLayout()
        CType(Me.KryptonGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroupBox2.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox2.Panel.SuspendLayout()
        Me.KryptonGroupBox2.SuspendLayout()
        CType(Me.KryptonGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroupBox1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox1.Panel.SuspendLayout()
        Me.KryptonGroupBox1.SuspendLayout()
        CType(Me.krpageAccounting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krpageAccounting.SuspendLayout()
        Me.pnlAccountsReceivable1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.pnlAccountsPayable.SuspendLayout()
        Me.pnlAccountsReceivable.SuspendLayout()
        CType(Me.krPageExportSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageExportSummary.SuspendLayout()
        CType(Me.KryptonGroupBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroupBox7.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox7.Panel.SuspendLayout()
        Me.KryptonGroupBox7.SuspendLayout()
        CType(Me.KryptonGroupBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroupBox8.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox8.Panel.SuspendLayout()
        Me.KryptonGroupBox8.SuspendLayout()
        CType(Me.KryptonGroupBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroupBox9.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox9.Panel.SuspendLayout()
        Me.KryptonGroupBox9.SuspendLayout()
        CType(Me.KryptonGroupBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroupBox10.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox10.Panel.SuspendLayout()
        Me.KryptonGroupBox10.SuspendLayout()
        CType(Me.KryptonGroupBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroupBox11.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox11.Panel.SuspendLayout()
        Me.KryptonGroupBox11.SuspendLayout()
        CType(Me.KryptonGroupBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroupBox12.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox12.Panel.SuspendLayout()
        Me.KryptonGroupBox12.SuspendLayout()
        CType(Me.krPageMD, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageMD.SuspendLayout()
        CType(Me.KryptonPanel6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel6.SuspendLayout()
        CType(Me.KryptonPanel17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel17.SuspendLayout()
        CType(Me.KryptonPanel18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel18.SuspendLayout()
        CType(Me.KryptonPanel19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel19.SuspendLayout()
        CType(Me.krpnlInvoices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krpnlInvoices.SuspendLayout()
        CType(Me.krpnlExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krpnlExpenses.SuspendLayout()
        CType(Me.KryptonPanel13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel13.SuspendLayout()
        CType(Me.KryptonPanel14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel14.SuspendLayout()
        CType(Me.KryptonPanel11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel11.SuspendLayout()
        CType(Me.KryptonPanel8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel8.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDBase, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmuPackages.SuspendLayout()
        CType(Me.ExplorerBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExplorerBar1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.cmuInvoice.SuspendLayout()
        Me.SuspendLayout()
        '
        'ExplorerBarContainerControl3
        '
        Me.ExplorerBarContainerControl3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ExplorerBarContainerControl3.Controls.Add(Me.GroupBox1)
        Me.ExplorerBarContainerControl3.Location = New System.Drawing.Point(9, 33)
        Me.ExplorerBarContainerControl3.Name = "ExplorerBarContainerControl3"
        Me.ExplorerBarContainerControl3.Size = New System.Drawing.Size(981, 278)
        Me.ExplorerBarContainerControl3.TabIndex = 3
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.KryptonNavigator1)
        Me.GroupBox1.Controls.Add(Me.KryptonPanel7)
        Me.GroupBox1.Controls.Add(Me.lblNewReminder)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(2, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(976, 270)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'KryptonNavigator1
        '
        Me.KryptonNavigator1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KryptonNavigator1.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.KryptonNavigator1.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.KryptonNavigator1.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.KryptonNavigator1.Location = New System.Drawing.Point(414, 14)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridHeaderColumnSheet
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.krPageHRLeave, Me.krpageAnnouncements})
        Me.KryptonNavigator1.SelectedIndex = 0
        Me.KryptonNavigator1.Size = New System.Drawing.Size(562, 250)
        Me.KryptonNavigator1.TabIndex = 23
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'krPageHRLeave
        '
        Me.krPageHRLeave.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageHRLeave.Controls.Add(Me.Label30)
        Me.krPageHRLeave.Controls.Add(Me.TextBox22)
        Me.krPageHRLeave.Controls.Add(Me.lnkRefreshEmployeeLeave)
        Me.krPageHRLeave.Controls.Add(Me.Label8)
        Me.krPageHRLeave.Controls.Add(Me.TextBox18)
        Me.krPageHRLeave.Controls.Add(Me.TextBox19)
        Me.krPageHRLeave.Controls.Add(Me.Label9)
        Me.krPageHRLeave.Controls.Add(Me.TextBox20)
        Me.krPageHRLeave.Controls.Add(Me.Label17)
        Me.krPageHRLeave.Controls.Add(Me.TextBox21)
        Me.krPageHRLeave.Controls.Add(Me.Label25)
        Me.krPageHRLeave.Controls.Add(Me.lvEmployeesResuming)
        Me.krPageHRLeave.Flags = 65534
        Me.krPageHRLeave.LastVisibleSet = True
        Me.krPageHRLeave.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageHRLeave.Name = "krPageHRLeave"
        Me.krPageHRLeave.Size = New System.Drawing.Size(560, 223)
        Me.krPageHRLeave.Text = "EMPLOYEE LEAVE"
        Me.krPageHRLeave.ToolTipTitle = "Page ToolTip"
        Me.krPageHRLeave.UniqueName = "7667DD3812FC4352C8B935009EE147EB"
        '
        'Label30
        '
        Me.Label30.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(459, 198)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(45, 13)
        Me.Label30.TabIndex = 28
        Me.Label30.Text = "Pending"
        '
        'TextBox22
        '
        Me.TextBox22.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox22.BackColor = System.Drawing.Color.Gray
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox22.ForeColor = System.Drawing.Color.White
        Me.TextBox22.Location = New System.Drawing.Point(436, 198)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(18, 14)
        Me.TextBox22.TabIndex = 27
        '
        'lnkRefreshEmployeeLeave
        '
        Me.lnkRefreshEmployeeLeave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkRefreshEmployeeLeave.AutoSize = True
        Me.lnkRefreshEmployeeLeave.BackColor = System.Drawing.Color.Transparent
        Me.lnkRefreshEmployeeLeave.Location = New System.Drawing.Point(509, 200)
        Me.lnkRefreshEmployeeLeave.Name = "lnkRefreshEmployeeLeave"
        Me.lnkRefreshEmployeeLeave.Size = New System.Drawing.Size(45, 13)
        Me.lnkRefreshEmployeeLeave.TabIndex = 26
        Me.lnkRefreshEmployeeLeave.TabStop = True
        Me.lnkRefreshEmployeeLeave.Text = "Refresh"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(357, 198)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(78, 13)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "Resume Today"
        '
        'TextBox18
        '
        Me.TextBox18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox18.BackColor = System.Drawing.Color.DarkGreen
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox18.ForeColor = System.Drawing.Color.Blue
        Me.TextBox18.Location = New System.Drawing.Point(334, 198)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(18, 14)
        Me.TextBox18.TabIndex = 24
        '
        'TextBox19
        '
        Me.TextBox19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox19.BackColor = System.Drawing.Color.Red
        Me.TextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox19.Location = New System.Drawing.Point(9, 201)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(18, 14)
        Me.TextBox19.TabIndex = 18
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(142, 201)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 13)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "End date <= 5 days"
        '
        'TextBox20
        '
        Me.TextBox20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox20.BackColor = System.Drawing.Color.Black
        Me.TextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox20.Location = New System.Drawing.Point(246, 199)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(18, 14)
        Me.TextBox20.TabIndex = 19
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(269, 199)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(57, 13)
        Me.Label17.TabIndex = 22
        Me.Label17.Text = "< 30 Days"
        '
        'TextBox21
        '
        Me.TextBox21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox21.BackColor = System.Drawing.Color.DarkBlue
        Me.TextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox21.Location = New System.Drawing.Point(120, 201)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(18, 14)
        Me.TextBox21.TabIndex = 20
        '
        'Label25
        '
        Me.Label25.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(31, 202)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(87, 13)
        Me.Label25.TabIndex = 21
        Me.Label25.Text = "End date passed"
        '
        'lvEmployeesResuming
        '
        Me.lvEmployeesResuming.AllColumns.Add(Me.OlvColumn15)
        Me.lvEmployeesResuming.AllColumns.Add(Me.OlvColumn12)
        Me.lvEmployeesResuming.AllColumns.Add(Me.OlvColumn19)
        Me.lvEmployeesResuming.AllColumns.Add(Me.OlvColumn13)
        Me.lvEmployeesResuming.AllColumns.Add(Me.OlvColumn20)
        Me.lvEmployeesResuming.AllColumns.Add(Me.OlvColumn14)
        Me.lvEmployeesResuming.AllColumns.Add(Me.OlvColumn17)
        Me.lvEmployeesResuming.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvEmployeesResuming.CellEditUseWholeCell = False
        Me.lvEmployeesResuming.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn15, Me.OlvColumn12, Me.OlvColumn19, Me.OlvColumn13, Me.OlvColumn20, Me.OlvColumn14, Me.OlvColumn17})
        Me.lvEmployeesResuming.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvEmployeesResuming.FullRowSelect = True
        Me.lvEmployeesResuming.GridLines = True
        Me.lvEmployeesResuming.HideSelection = False
        Me.lvEmployeesResuming.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvEmployeesResuming.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvEmployeesResuming.Location = New System.Drawing.Point(2, 5)
        Me.lvEmployeesResuming.Name = "lvEmployeesResuming"
        Me.lvEmployeesResuming.ShowGroups = False
        Me.lvEmployeesResuming.Size = New System.Drawing.Size(552, 185)
        Me.lvEmployeesResuming.TabIndex = 0
        Me.lvEmployeesResuming.UseCellFormatEvents = True
        Me.lvEmployeesResuming.UseCompatibleStateImageBehavior = False
        Me.lvEmployeesResuming.View = System.Windows.Forms.View.Details
        '
        'OlvColumn15
        '
        Me.OlvColumn15.AspectName = "employee.Dept.name"
        Me.OlvColumn15.Text = "Dept"
        Me.OlvColumn15.Width = 101
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "employee.CompleteName"
        Me.OlvColumn12.Text = "Employee Name"
        Me.OlvColumn12.Width = 171
        '
        'OlvColumn19
        '
        Me.OlvColumn19.AspectName = "LeaveDate"
        Me.OlvColumn19.AspectToStringFormat = "{0:D}"
        Me.OlvColumn19.Text = "Leave Start"
        Me.OlvColumn19.Width = 180
        '
        'OlvColumn13
        '
        Me.OlvColumn13.AspectName = "LeaveEnd"
        Me.OlvColumn13.AspectToStringFormat = "{0:D}"
        Me.OlvColumn13.Text = "Resume Date"
        Me.OlvColumn13.Width = 180
        '
        'OlvColumn20
        '
        Me.OlvColumn20.AspectName = "Status"
        Me.OlvColumn20.Text = "Status"
        Me.OlvColumn20.Width = 120
        '
        'OlvColumn14
        '
        Me.OlvColumn14.AspectName = "DaysLeft1"
        Me.OlvColumn14.Text = "Days Left"
        Me.OlvColumn14.Width = 95
        '
        'OlvColumn17
        '
        Me.OlvColumn17.AspectName = "ContactNumber"
        Me.OlvColumn17.Text = "Contact Number"
        Me.OlvColumn17.Width = 80
        '
        'krpageAnnouncements
        '
        Me.krpageAnnouncements.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krpageAnnouncements.Controls.Add(Me.txtHRreminderdetails)
        Me.krpageAnnouncements.Controls.Add(Me.Label11)
        Me.krpageAnnouncements.Controls.Add(Me.lnkPendingIssues)
        Me.krpageAnnouncements.Controls.Add(Me.TextBox10)
        Me.krpageAnnouncements.Controls.Add(Me.Label6)
        Me.krpageAnnouncements.Controls.Add(Me.Label7)
        Me.krpageAnnouncements.Controls.Add(Me.Label14)
        Me.krpageAnnouncements.Controls.Add(Me.TextBox11)
        Me.krpageAnnouncements.Controls.Add(Me.TextBox16)
        Me.krpageAnnouncements.Controls.Add(Me.TextBox17)
        Me.krpageAnnouncements.Controls.Add(Me.lnkHRReminderRefresh)
        Me.krpageAnnouncements.Controls.Add(Me.lnkEditAlert)
        Me.krpageAnnouncements.Controls.Add(Me.lnkNewAlert)
        Me.krpageAnnouncements.Controls.Add(Me.lvStickerAlert)
        Me.krpageAnnouncements.Flags = 65534
        Me.krpageAnnouncements.LastVisibleSet = True
        Me.krpageAnnouncements.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krpageAnnouncements.Name = "krpageAnnouncements"
        Me.krpageAnnouncements.Size = New System.Drawing.Size(560, 223)
        Me.krpageAnnouncements.StateCommon.Page.Color1 = System.Drawing.SystemColors.Control
        Me.krpageAnnouncements.StateCommon.Tab.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.krpageAnnouncements.Text = "COMPANY ACTIVITIES"
        Me.krpageAnnouncements.TextDescription = "UPCOMING COMPANY ACTIVITIES"
        Me.krpageAnnouncements.TextTitle = "COMPANY ACTIVITIES"
        Me.krpageAnnouncements.ToolTipBody = "Announcements, birthdays, holidays, reminders"
        Me.krpageAnnouncements.ToolTipTitle = "COMPANY ACTIVITIES"
        Me.krpageAnnouncements.UniqueName = "5DE9CE6F433346C729AC74995BC5B3EB"
        '
        'txtHRreminderdetails
        '
        Me.txtHRreminderdetails.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtHRreminderdetails.Location = New System.Drawing.Point(8, 133)
        Me.txtHRreminderdetails.Multiline = True
        Me.txtHRreminderdetails.Name = "txtHRreminderdetails"
        Me.txtHRreminderdetails.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHRreminderdetails.Size = New System.Drawing.Size(544, 34)
        Me.txtHRreminderdetails.TabIndex = 42
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(396, 203)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(76, 13)
        Me.Label11.TabIndex = 41
        Me.Label11.Text = "Activity Today"
        '
        'lnkPendingIssues
        '
        Me.lnkPendingIssues.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkPendingIssues.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.TitleControl
        Me.lnkPendingIssues.LinkBehavior = ComponentFactory.Krypton.Toolkit.KryptonLinkBehavior.HoverUnderline
        Me.lnkPendingIssues.Location = New System.Drawing.Point(359, 172)
        Me.lnkPendingIssues.Name = "lnkPendingIssues"
        Me.lnkPendingIssues.OverrideNotVisited.LongText.Color1 = System.Drawing.Color.Magenta
        Me.lnkPendingIssues.OverrideNotVisited.ShortText.Color1 = System.Drawing.Color.Purple
        Me.lnkPendingIssues.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.lnkPendingIssues.Size = New System.Drawing.Size(164, 19)
        Me.lnkPendingIssues.StateCommon.LongText.Color1 = System.Drawing.Color.Red
        Me.lnkPendingIssues.StateCommon.LongText.Color2 = System.Drawing.Color.Red
        Me.lnkPendingIssues.StateCommon.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkPendingIssues.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkPendingIssues.StateCommon.ShortText.Color2 = System.Drawing.Color.Red
        Me.lnkPendingIssues.StateDisabled.LongText.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lnkPendingIssues.StateDisabled.LongText.Color2 = System.Drawing.Color.Red
        Me.lnkPendingIssues.StateDisabled.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkPendingIssues.StateDisabled.ShortText.Color2 = System.Drawing.Color.Red
        Me.lnkPendingIssues.StateNormal.LongText.Color1 = System.Drawing.Color.Red
        Me.lnkPendingIssues.StateNormal.LongText.Color2 = System.Drawing.Color.Red
        Me.lnkPendingIssues.StateNormal.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkPendingIssues.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkPendingIssues.StateNormal.ShortText.Color2 = System.Drawing.Color.Red
        Me.lnkPendingIssues.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkPendingIssues.TabIndex = 19
        Me.lnkPendingIssues.Values.ExtraText = "Pending Issue(s)"
        Me.lnkPendingIssues.Values.Text = "Pending"
        Me.lnkPendingIssues.Visible = False
        '
        'TextBox10
        '
        Me.TextBox10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox10.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox10.ForeColor = System.Drawing.Color.Blue
        Me.TextBox10.Location = New System.Drawing.Point(375, 202)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(18, 14)
        Me.TextBox10.TabIndex = 40
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(148, 203)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 13)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "Date <= 5 days"
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(281, 203)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 13)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "Future Activity"
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(29, 203)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 13)
        Me.Label14.TabIndex = 37
        Me.Label14.Text = "Date passed"
        '
        'TextBox11
        '
        Me.TextBox11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox11.BackColor = System.Drawing.Color.DarkBlue
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.Location = New System.Drawing.Point(126, 202)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(18, 14)
        Me.TextBox11.TabIndex = 36
        '
        'TextBox16
        '
        Me.TextBox16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox16.BackColor = System.Drawing.Color.Black
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox16.Location = New System.Drawing.Point(258, 202)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(18, 14)
        Me.TextBox16.TabIndex = 35
        '
        'TextBox17
        '
        Me.TextBox17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox17.BackColor = System.Drawing.Color.Red
        Me.TextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox17.Location = New System.Drawing.Point(7, 202)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(18, 14)
        Me.TextBox17.TabIndex = 34
        '
        'lnkHRReminderRefresh
        '
        Me.lnkHRReminderRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkHRReminderRefresh.AutoSize = True
        Me.lnkHRReminderRefresh.BackColor = System.Drawing.Color.Transparent
        Me.lnkHRReminderRefresh.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkHRReminderRefresh.Location = New System.Drawing.Point(3, 171)
        Me.lnkHRReminderRefresh.Name = "lnkHRReminderRefresh"
        Me.lnkHRReminderRefresh.Size = New System.Drawing.Size(60, 16)
        Me.lnkHRReminderRefresh.TabIndex = 33
        Me.lnkHRReminderRefresh.TabStop = True
        Me.lnkHRReminderRefresh.Text = "REFRESH"
        '
        'lnkEditAlert
        '
        Me.lnkEditAlert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkEditAlert.Enabled = False
        Me.lnkEditAlert.Location = New System.Drawing.Point(215, 170)
        Me.lnkEditAlert.Name = "lnkEditAlert"
        Me.lnkEditAlert.Size = New System.Drawing.Size(92, 20)
        Me.lnkEditAlert.TabIndex = 31
        Me.lnkEditAlert.Values.Text = "VIEW ACTIVITY"
        '
        'lnkNewAlert
        '
        Me.lnkNewAlert.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkNewAlert.Location = New System.Drawing.Point(104, 170)
        Me.lnkNewAlert.Name = "lnkNewAlert"
        Me.lnkNewAlert.Size = New System.Drawing.Size(91, 20)
        Me.lnkNewAlert.TabIndex = 32
        Me.lnkNewAlert.Values.Text = "NEW ACTIVITY"
        '
        'lvStickerAlert
        '
        Me.lvStickerAlert.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvStickerAlert.BackColor = System.Drawing.Color.White
        Me.lvStickerAlert.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvStickerAlert.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader35})
        Me.lvStickerAlert.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvStickerAlert.ForeColor = System.Drawing.Color.Black
        Me.lvStickerAlert.FullRowSelect = True
        Me.lvStickerAlert.HideSelection = False
        Me.lvStickerAlert.Location = New System.Drawing.Point(8, 3)
        Me.lvStickerAlert.Name = "lvStickerAlert"
        Me.lvStickerAlert.Size = New System.Drawing.Size(544, 124)
        Me.lvStickerAlert.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvStickerAlert.TabIndex = 17
        Me.lvStickerAlert.UseCompatibleStateImageBehavior = False
        Me.lvStickerAlert.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Date"
        Me.ColumnHeader9.Width = 119
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Activity"
        Me.ColumnHeader10.Width = 256
        '
        'ColumnHeader35
        '
        Me.ColumnHeader35.Text = "Venue"
        Me.ColumnHeader35.Width = 164
        '
        'KryptonPanel7
        '
        Me.KryptonPanel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel7.Controls.Add(Me.krbtnAllShipmentPending)
        Me.KryptonPanel7.Controls.Add(Me.krbtnExportBLEntry)
        Me.KryptonPanel7.Controls.Add(Me.pnlContainerDeposit)
        Me.KryptonPanel7.Controls.Add(Me.krbtnPendingJob)
        Me.KryptonPanel7.Controls.Add(Me.krbtnBLInfo)
        Me.KryptonPanel7.Controls.Add(Me.krbtnPortActivityTracking)
        Me.KryptonPanel7.Controls.Add(Me.krbtnLeaveRequest)
        Me.KryptonPanel7.Controls.Add(Me.krbtnExpenseRequest)
        Me.KryptonPanel7.Controls.Add(Me.krbtnNewEntry)
        Me.KryptonPanel7.Controls.Add(Me.KryptonPanel3)
        Me.KryptonPanel7.Controls.Add(Me.lnkDutyDelays)
        Me.KryptonPanel7.Location = New System.Drawing.Point(1, 14)
        Me.KryptonPanel7.Name = "KryptonPanel7"
        Me.KryptonPanel7.Size = New System.Drawing.Size(412, 250)
        Me.KryptonPanel7.TabIndex = 22
        '
        'krbtnExportBLEntry
        '
        Me.krbtnExportBLEntry.Location = New System.Drawing.Point(5, 46)
        Me.krbtnExportBLEntry.Name = "krbtnExportBLEntry"
        Me.krbtnExportBLEntry.Size = New System.Drawing.Size(125, 33)
        Me.krbtnExportBLEntry.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        '
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        '
    End Sub

End Class
