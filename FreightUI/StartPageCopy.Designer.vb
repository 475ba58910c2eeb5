Partial Class StartPageCopy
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
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lvAssignment = New System.Windows.Forms.ListView()
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader22 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader23 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader24 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader25 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmuAssignments = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmuTaskDetails = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsTaskCompleted = New System.Windows.Forms.ToolStripMenuItem()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.krpageOutGoingPackages = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.lnkRefreshOutgoingItem = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lvOutgoingPackages = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn7 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn11 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn8 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn16 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn9 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn10 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn18 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.cmuOutgoingItems = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmuDispatchPackage = New System.Windows.Forms.ToolStripMenuItem()
        Me.KryptonPage3 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.lnkEditAppointments = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lnkNewAppointment = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lnkFollowUp = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.lvFollowUps = New System.Windows.Forms.ListView()
        Me.ColumnHeader26 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader27 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader28 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader29 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader33 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader34 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.krpageAnnouncements = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.txtHRreminderdetails = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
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
        Me.krPageHRLeave = New ComponentFactory.Krypton.Navigator.KryptonPage()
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
        Me.OlvColumn13 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn14 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn17 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.KryptonPanel7 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lnkDutyDelays = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lnkNewMemo = New System.Windows.Forms.LinkLabel()
        Me.KryptonPanel5 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lnkViewReport = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lnkNewReport = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonPanel4 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lnkMsgRefresh = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnkNewReminder = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lnkNewReminders = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lnkReminders = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.KryptonPanel3 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lnkClientRenewals = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.pnlClearingCommands = New System.Windows.Forms.Panel()
        Me.lblpending = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lnkPendingIssues = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lnkRefresh = New System.Windows.Forms.LinkLabel()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.KryptonHeader3 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.lnkLoadMemos = New System.Windows.Forms.LinkLabel()
        Me.lvMemos = New System.Windows.Forms.ListView()
        Me.ColumnHeader30 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader32 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader31 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmuMemo = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditMemoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblNewReminder = New System.Windows.Forms.Label()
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
        Me.krpageWarehouse = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.lnkrefreshPackage = New System.Windows.Forms.LinkLabel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lvPackages = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn6 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.cmuPackages = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.UpdatePackageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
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
        Me.lblDirContainersReceived = New System.Windows.Forms.Label()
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
        Me.ExplorerBarContainerControl3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        Me.cmuAssignments.SuspendLayout()
        CType(Me.krpageOutGoingPackages, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krpageOutGoingPackages.SuspendLayout()
        CType(Me.lvOutgoingPackages, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmuOutgoingItems.SuspendLayout()
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage3.SuspendLayout()
        CType(Me.krpageAnnouncements, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krpageAnnouncements.SuspendLayout()
        CType(Me.krPageHRLeave, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageHRLeave.SuspendLayout()
        CType(Me.lvEmployeesResuming, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel7.SuspendLayout()
        CType(Me.KryptonPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel5.SuspendLayout()
        CType(Me.KryptonPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel4.SuspendLayout()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel3.SuspendLayout()
        Me.pnlClearingCommands.SuspendLayout()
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
        CType(Me.krpageWarehouse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krpageWarehouse.SuspendLayout()
        CType(Me.lvPackages, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmuPackages.SuspendLayout()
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
        CType(Me.ExplorerBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExplorerBar1.SuspendLayout()
        Me.Panel2.SuspendLayout()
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
        Me.KryptonNavigator1.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.KryptonNavigator1.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.KryptonNavigator1.Location = New System.Drawing.Point(414, 14)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridHeaderColumnSheet
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage1, Me.krpageOutGoingPackages, Me.KryptonPage3, Me.krpageAnnouncements, Me.krPageHRLeave})
        Me.KryptonNavigator1.SelectedIndex = 3
        Me.KryptonNavigator1.Size = New System.Drawing.Size(562, 250)
        Me.KryptonNavigator1.TabIndex = 23
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.Label1)
        Me.KryptonPage1.Controls.Add(Me.lvAssignment)
        Me.KryptonPage1.Controls.Add(Me.TextBox4)
        Me.KryptonPage1.Controls.Add(Me.TextBox1)
        Me.KryptonPage1.Controls.Add(Me.Label13)
        Me.KryptonPage1.Controls.Add(Me.TextBox2)
        Me.KryptonPage1.Controls.Add(Me.Label18)
        Me.KryptonPage1.Controls.Add(Me.TextBox3)
        Me.KryptonPage1.Controls.Add(Me.Label19)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(560, 223)
        Me.KryptonPage1.Text = "EMPLOYEE TASKS PENDING"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "CB95309B7DE24BA993932AF9EFB00D8C"
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(473, 197)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Finish Today"
        '
        'lvAssignment
        '
        Me.lvAssignment.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvAssignment.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader20, Me.ColumnHeader21, Me.ColumnHeader22, Me.ColumnHeader23, Me.ColumnHeader24, Me.ColumnHeader25, Me.ColumnHeader8})
        Me.lvAssignment.ContextMenuStrip = Me.cmuAssignments
        Me.lvAssignment.FullRowSelect = True
        Me.lvAssignment.GridLines = True
        Me.lvAssignment.HideSelection = False
        Me.lvAssignment.Location = New System.Drawing.Point(3, 5)
        Me.lvAssignment.Name = "lvAssignment"
        Me.lvAssignment.Size = New System.Drawing.Size(555, 187)
        Me.lvAssignment.TabIndex = 1
        Me.lvAssignment.UseCompatibleStateImageBehavior = False
        Me.lvAssignment.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "Task"
        Me.ColumnHeader20.Width = 141
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "Bill of Lading"
        Me.ColumnHeader21.Width = 141
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "Client"
        Me.ColumnHeader22.Width = 141
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "% Complete"
        Me.ColumnHeader23.Width = 74
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.Text = "Employee"
        Me.ColumnHeader24.Width = 144
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "End Date"
        Me.ColumnHeader25.Width = 96
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Employee Status"
        '
        'cmuAssignments
        '
        Me.cmuAssignments.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuAssignments.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmuTaskDetails, Me.tsTaskCompleted})
        Me.cmuAssignments.Name = "cmuAssignments"
        Me.cmuAssignments.Size = New System.Drawing.Size(160, 48)
        '
        'cmuTaskDetails
        '
        Me.cmuTaskDetails.Enabled = False
        Me.cmuTaskDetails.Name = "cmuTaskDetails"
        Me.cmuTaskDetails.Size = New System.Drawing.Size(159, 22)
        Me.cmuTaskDetails.Text = "Edit Details..."
        '
        'tsTaskCompleted
        '
        Me.tsTaskCompleted.Enabled = False
        Me.tsTaskCompleted.Name = "tsTaskCompleted"
        Me.tsTaskCompleted.Size = New System.Drawing.Size(159, 22)
        Me.tsTaskCompleted.Text = "Task Completed"
        '
        'TextBox4
        '
        Me.TextBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox4.BackColor = System.Drawing.Color.DarkGreen
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.ForeColor = System.Drawing.Color.Blue
        Me.TextBox4.Location = New System.Drawing.Point(450, 197)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(18, 14)
        Me.TextBox4.TabIndex = 16
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.BackColor = System.Drawing.Color.Red
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Location = New System.Drawing.Point(64, 197)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(18, 14)
        Me.TextBox1.TabIndex = 10
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(218, 197)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(113, 13)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "Finish date <= 5 days"
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.BackColor = System.Drawing.Color.Black
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Location = New System.Drawing.Point(351, 198)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(18, 14)
        Me.TextBox2.TabIndex = 11
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(374, 198)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(66, 13)
        Me.Label18.TabIndex = 14
        Me.Label18.Text = "On schedule"
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.BackColor = System.Drawing.Color.DarkBlue
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Location = New System.Drawing.Point(196, 197)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(18, 14)
        Me.TextBox3.TabIndex = 12
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(86, 198)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(96, 13)
        Me.Label19.TabIndex = 13
        Me.Label19.Text = "Finish date passed"
        '
        'krpageOutGoingPackages
        '
        Me.krpageOutGoingPackages.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krpageOutGoingPackages.Controls.Add(Me.lnkRefreshOutgoingItem)
        Me.krpageOutGoingPackages.Controls.Add(Me.lvOutgoingPackages)
        Me.krpageOutGoingPackages.Flags = 65534
        Me.krpageOutGoingPackages.LastVisibleSet = True
        Me.krpageOutGoingPackages.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krpageOutGoingPackages.Name = "krpageOutGoingPackages"
        Me.krpageOutGoingPackages.Size = New System.Drawing.Size(560, 223)
        Me.krpageOutGoingPackages.Text = "OUTGOING PACKAGES"
        Me.krpageOutGoingPackages.ToolTipTitle = "Page ToolTip"
        Me.krpageOutGoingPackages.UniqueName = "2A78F86283244F646090EE1AFCEF9B8C"
        '
        'lnkRefreshOutgoingItem
        '
        Me.lnkRefreshOutgoingItem.Location = New System.Drawing.Point(12, 5)
        Me.lnkRefreshOutgoingItem.Name = "lnkRefreshOutgoingItem"
        Me.lnkRefreshOutgoingItem.Size = New System.Drawing.Size(51, 20)
        Me.lnkRefreshOutgoingItem.TabIndex = 114
        Me.lnkRefreshOutgoingItem.Values.Text = "Refresh"
        '
        'lvOutgoingPackages
        '
        Me.lvOutgoingPackages.AllColumns.Add(Me.OlvColumn7)
        Me.lvOutgoingPackages.AllColumns.Add(Me.OlvColumn11)
        Me.lvOutgoingPackages.AllColumns.Add(Me.OlvColumn8)
        Me.lvOutgoingPackages.AllColumns.Add(Me.OlvColumn16)
        Me.lvOutgoingPackages.AllColumns.Add(Me.OlvColumn9)
        Me.lvOutgoingPackages.AllColumns.Add(Me.OlvColumn10)
        Me.lvOutgoingPackages.AllColumns.Add(Me.OlvColumn18)
        Me.lvOutgoingPackages.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvOutgoingPackages.CellEditUseWholeCell = False
        Me.lvOutgoingPackages.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn7, Me.OlvColumn11, Me.OlvColumn8, Me.OlvColumn16, Me.OlvColumn9, Me.OlvColumn10, Me.OlvColumn18})
        Me.lvOutgoingPackages.ContextMenuStrip = Me.cmuOutgoingItems
        Me.lvOutgoingPackages.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvOutgoingPackages.FullRowSelect = True
        Me.lvOutgoingPackages.GridLines = True
        Me.lvOutgoingPackages.HideSelection = False
        Me.lvOutgoingPackages.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvOutgoingPackages.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvOutgoingPackages.Location = New System.Drawing.Point(3, 28)
        Me.lvOutgoingPackages.Name = "lvOutgoingPackages"
        Me.lvOutgoingPackages.Size = New System.Drawing.Size(563, 192)
        Me.lvOutgoingPackages.TabIndex = 113
        Me.lvOutgoingPackages.UseCompatibleStateImageBehavior = False
        Me.lvOutgoingPackages.UseHotControls = False
        Me.lvOutgoingPackages.View = System.Windows.Forms.View.Details
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "myitem.package.client.name"
        Me.OlvColumn7.Text = "Client Name"
        Me.OlvColumn7.Width = 117
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "CargoReleaseNo"
        Me.OlvColumn11.Text = "Cargo Release #"
        Me.OlvColumn11.Width = 101
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "PackageNItems"
        Me.OlvColumn8.Text = "Package Description"
        Me.OlvColumn8.Width = 269
        '
        'OlvColumn16
        '
        Me.OlvColumn16.AspectName = "OutgoingQty"
        Me.OlvColumn16.Text = "Outgoing Qty"
        Me.OlvColumn16.Width = 84
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "Waybill.WaybillNumber"
        Me.OlvColumn9.AspectToStringFormat = ""
        Me.OlvColumn9.Text = "Waybill"
        Me.OlvColumn9.Width = 120
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "Invoice.clientinvoiceid"
        Me.OlvColumn10.Text = "InvoiceID"
        '
        'OlvColumn18
        '
        Me.OlvColumn18.AspectName = "myitem.Itemid"
        Me.OlvColumn18.Text = "ItemID"
        '
        'cmuOutgoingItems
        '
        Me.cmuOutgoingItems.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuOutgoingItems.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmuDispatchPackage})
        Me.cmuOutgoingItems.Name = "cmuOutgoingItems"
        Me.cmuOutgoingItems.Size = New System.Drawing.Size(168, 26)
        '
        'cmuDispatchPackage
        '
        Me.cmuDispatchPackage.Name = "cmuDispatchPackage"
        Me.cmuDispatchPackage.Size = New System.Drawing.Size(167, 22)
        Me.cmuDispatchPackage.Text = "Dispatch Package"
        '
        'KryptonPage3
        '
        Me.KryptonPage3.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage3.Controls.Add(Me.lnkEditAppointments)
        Me.KryptonPage3.Controls.Add(Me.lnkNewAppointment)
        Me.KryptonPage3.Controls.Add(Me.lnkFollowUp)
        Me.KryptonPage3.Controls.Add(Me.Label2)
        Me.KryptonPage3.Controls.Add(Me.TextBox12)
        Me.KryptonPage3.Controls.Add(Me.Label4)
        Me.KryptonPage3.Controls.Add(Me.Label5)
        Me.KryptonPage3.Controls.Add(Me.Label10)
        Me.KryptonPage3.Controls.Add(Me.TextBox13)
        Me.KryptonPage3.Controls.Add(Me.TextBox14)
        Me.KryptonPage3.Controls.Add(Me.TextBox15)
        Me.KryptonPage3.Controls.Add(Me.lvFollowUps)
        Me.KryptonPage3.Flags = 65534
        Me.KryptonPage3.LastVisibleSet = True
        Me.KryptonPage3.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage3.Name = "KryptonPage3"
        Me.KryptonPage3.Size = New System.Drawing.Size(560, 223)
        Me.KryptonPage3.Text = "NEW / OLD CLIENT FOLLOW UP"
        Me.KryptonPage3.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage3.UniqueName = "A0067B1AB58A457B0288114A97D5F046"
        '
        'lnkEditAppointments
        '
        Me.lnkEditAppointments.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkEditAppointments.Enabled = False
        Me.lnkEditAppointments.Location = New System.Drawing.Point(160, 159)
        Me.lnkEditAppointments.Name = "lnkEditAppointments"
        Me.lnkEditAppointments.Size = New System.Drawing.Size(133, 20)
        Me.lnkEditAppointments.TabIndex = 108
        Me.lnkEditAppointments.Values.Text = "EDIT APPOINTMENT ..."
        '
        'lnkNewAppointment
        '
        Me.lnkNewAppointment.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkNewAppointment.Location = New System.Drawing.Point(7, 159)
        Me.lnkNewAppointment.Name = "lnkNewAppointment"
        Me.lnkNewAppointment.Size = New System.Drawing.Size(49, 20)
        Me.lnkNewAppointment.TabIndex = 107
        Me.lnkNewAppointment.Values.Text = "NEW ..."
        '
        'lnkFollowUp
        '
        Me.lnkFollowUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkFollowUp.Location = New System.Drawing.Point(496, 159)
        Me.lnkFollowUp.Name = "lnkFollowUp"
        Me.lnkFollowUp.Size = New System.Drawing.Size(59, 20)
        Me.lnkFollowUp.TabIndex = 106
        Me.lnkFollowUp.Values.Text = "REFRESH"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(404, 197)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 13)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "Follow-up Today"
        '
        'TextBox12
        '
        Me.TextBox12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox12.BackColor = System.Drawing.Color.LawnGreen
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.ForeColor = System.Drawing.Color.Blue
        Me.TextBox12.Location = New System.Drawing.Point(383, 196)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(18, 14)
        Me.TextBox12.TabIndex = 104
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(156, 197)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 13)
        Me.Label4.TabIndex = 103
        Me.Label4.Text = "Date <= 5 days"
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(289, 197)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 13)
        Me.Label5.TabIndex = 102
        Me.Label5.Text = "Future Follow-up"
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(37, 197)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(65, 13)
        Me.Label10.TabIndex = 101
        Me.Label10.Text = "Date in Past"
        '
        'TextBox13
        '
        Me.TextBox13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox13.BackColor = System.Drawing.Color.DarkBlue
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.Location = New System.Drawing.Point(134, 196)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.ReadOnly = True
        Me.TextBox13.Size = New System.Drawing.Size(18, 14)
        Me.TextBox13.TabIndex = 100
        '
        'TextBox14
        '
        Me.TextBox14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox14.BackColor = System.Drawing.Color.Black
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.Location = New System.Drawing.Point(266, 196)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(18, 14)
        Me.TextBox14.TabIndex = 99
        '
        'TextBox15
        '
        Me.TextBox15.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox15.BackColor = System.Drawing.Color.Red
        Me.TextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox15.Location = New System.Drawing.Point(15, 196)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(18, 14)
        Me.TextBox15.TabIndex = 98
        '
        'lvFollowUps
        '
        Me.lvFollowUps.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvFollowUps.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader26, Me.ColumnHeader27, Me.ColumnHeader28, Me.ColumnHeader29, Me.ColumnHeader33, Me.ColumnHeader34})
        Me.lvFollowUps.FullRowSelect = True
        Me.lvFollowUps.HideSelection = False
        Me.lvFollowUps.Location = New System.Drawing.Point(7, 8)
        Me.lvFollowUps.MultiSelect = False
        Me.lvFollowUps.Name = "lvFollowUps"
        Me.lvFollowUps.Size = New System.Drawing.Size(547, 145)
        Me.lvFollowUps.TabIndex = 2
        Me.lvFollowUps.UseCompatibleStateImageBehavior = False
        Me.lvFollowUps.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "PURPOSE"
        Me.ColumnHeader26.Width = 125
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = "Appointment Date / Time"
        Me.ColumnHeader27.Width = 159
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "CLIENT"
        Me.ColumnHeader28.Width = 195
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Text = "CONTACT PERSON"
        Me.ColumnHeader29.Width = 161
        '
        'ColumnHeader33
        '
        Me.ColumnHeader33.Text = "STAFF"
        Me.ColumnHeader33.Width = 143
        '
        'ColumnHeader34
        '
        Me.ColumnHeader34.Text = "PURPOSE"
        '
        'krpageAnnouncements
        '
        Me.krpageAnnouncements.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krpageAnnouncements.Controls.Add(Me.txtHRreminderdetails)
        Me.krpageAnnouncements.Controls.Add(Me.Label11)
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
        Me.krpageAnnouncements.Text = "UPCOMING COMPANY ACTIVITIES"
        Me.krpageAnnouncements.ToolTipTitle = "Page ToolTip"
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
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()

    End Sub

End Class
