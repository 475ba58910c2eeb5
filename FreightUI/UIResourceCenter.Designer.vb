Partial Class UIResourceCenter
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIResourceCenter))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lvBLList = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn3 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn1 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn25 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn83 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn30 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn2 = New BrightIdeasSoftware.OLVColumn()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnExpected = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtSearchContainerNo = New System.Windows.Forms.TextBox()
        Me.btnSearch = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.rbEntryDate = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.rbETA = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.cboConsignee = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnRefresh = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.cboDate = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.pnlWarehouse = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lnkAddWarehouse = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblWarehouseError = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnWArehsepanel = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnOK = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.cboWarehouse = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonPanel6 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblETA = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.lblNoOfUnits = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lblContainerType = New System.Windows.Forms.Label()
        Me.lblContainerNumber = New System.Windows.Forms.Label()
        Me.lnkAddContainers = New System.Windows.Forms.LinkLabel()
        Me.lblTerminal = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.lblPort = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.btnEditHouse = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lnkChangeStatus = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblBillNo = New System.Windows.Forms.Label()
        Me.lblForwardingAgent = New System.Windows.Forms.Label()
        Me.lblMasterBillofLading = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblVessel = New System.Windows.Forms.Label()
        Me.lblVesselName = New System.Windows.Forms.Label()
        Me.cboDirection = New System.Windows.Forms.ComboBox()
        Me.lblBoxFileNo = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.lvMaster = New System.Windows.Forms.ListView()
        Me.ColumnHeader20 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader21 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader23 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader28 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader24 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader27 = New System.Windows.Forms.ColumnHeader()
        Me.ctMnuMasterRem = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmnuEnterTrackingItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblHouseAlert = New System.Windows.Forms.Label()
        Me.btnSearch1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lblMasterId = New System.Windows.Forms.Label()
        Me.txtMasterSearch = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.mytab = New Janus.Windows.UI.Tab.UITab()
        Me.UiTabPage1 = New Janus.Windows.UI.Tab.UITabPage()
        Me.KryptonPanel9 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblJobNNo2 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.lblDateReceived = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.lblJobNumber = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.lblEntry = New System.Windows.Forms.Label()
        Me.lnkCustomerSummary = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.btnUpdateNote = New System.Windows.Forms.Button()
        Me.lblNotes = New System.Windows.Forms.TextBox()
        Me.lblContainerStatus = New System.Windows.Forms.Label()
        Me.lblHouseStatus = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblHouseId = New System.Windows.Forms.Label()
        Me.lblNotify = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.lblShipper = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.lblConsignee = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblBillOfLading = New System.Windows.Forms.Label()
        Me.tabTeam = New Janus.Windows.UI.Tab.UITabPage()
        Me.lvAssignment = New System.Windows.Forms.ListView()
        Me.ColumnHeader57 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader53 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader56 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader58 = New System.Windows.Forms.ColumnHeader()
        Me.UiTabPage2 = New Janus.Windows.UI.Tab.UITabPage()
        Me.lnkMoreCargo = New System.Windows.Forms.LinkLabel()
        Me.lblItemId = New System.Windows.Forms.Label()
        Me.lvPackages = New System.Windows.Forms.ListView()
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader44 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader19 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader18 = New System.Windows.Forms.ColumnHeader()
        Me.btnVehicleDetails = New Stimulsoft.Controls.StiButton()
        Me.lblPackageID = New System.Windows.Forms.Label()
        Me.lblVehicleCat = New System.Windows.Forms.Label()
        Me.lvItems = New System.Windows.Forms.ListView()
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader13 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader25 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader26 = New System.Windows.Forms.ColumnHeader()
        Me.tabTracking = New Janus.Windows.UI.Tab.UITabPage()
        Me.lnkFreshHouseTracking = New System.Windows.Forms.LinkLabel()
        Me.lnkMasterReset = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lvMasterTracking = New System.Windows.Forms.ListView()
        Me.ColumnHeader38 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader43 = New System.Windows.Forms.ColumnHeader()
        Me.pnlUnstuffWarehouse = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.pnlChangeWarehouse = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblChangeWarehouseError = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnWarehouseCancel = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnChangeWarehouse = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.cboChangeWarehouse = New Stimulsoft.Controls.StiComboBox()
        Me.lnkChangeWarehouse = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblWarehouse = New System.Windows.Forms.Label()
        Me.btnTrackCargo = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnRefreshTrackList = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnTrackHouse = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lvTracking = New System.Windows.Forms.ListView()
        Me.ColumnHeader15 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader14 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader16 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader17 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader49 = New System.Windows.Forms.ColumnHeader()
        Me.lblTrackingId = New System.Windows.Forms.Label()
        Me.tabClientcharges = New Janus.Windows.UI.Tab.UITabPage()
        Me.pnlInvDetailsCurrency = New System.Windows.Forms.Panel()
        Me.lblCurrency = New System.Windows.Forms.Label()
        Me.lblRate = New System.Windows.Forms.Label()
        Me.lblRate1 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtInvoiceTax1 = New System.Windows.Forms.TextBox()
        Me.txtTotalInvoiceAmount1 = New System.Windows.Forms.TextBox()
        Me.txtInvoiceamount1 = New System.Windows.Forms.TextBox()
        Me.lvInvDetCurrency = New System.Windows.Forms.ListView()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader42 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader45 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader46 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader47 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader48 = New System.Windows.Forms.ColumnHeader()
        Me.pnlCharges = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtInvoiceTax = New System.Windows.Forms.TextBox()
        Me.txtTotalInvoiceAmount = New System.Windows.Forms.TextBox()
        Me.txtInvoiceamount = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lvCharges = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.lblTotalOwedbyClient = New System.Windows.Forms.Label()
        Me.lblInvoiceID = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.lsbxClients = New System.Windows.Forms.ListBox()
        Me.lblClientDeposit = New System.Windows.Forms.Label()
        Me.lblTotalDue = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.lvInvoices = New System.Windows.Forms.ListView()
        Me.ColumnHeader54 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader29 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader30 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader31 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader32 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader()
        Me.lblClientID = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tabMasterExpenses = New Janus.Windows.UI.Tab.UITabPage()
        Me.lnkNewExpense = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.pnlIncome = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblTotalUnpaidInvoices = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonPanel5 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblProfit = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblNoOfInvoices = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblTotalInvoiceTax = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblForwarderdeposit = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblTotalDiscount = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblTotalIncome = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblCompanyRefund = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblClientRefund = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblNoOfHouses = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblTotalExpenses = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonPanel4 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblLabelFordwDep = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.rbShippingline = New System.Windows.Forms.RadioButton()
        Me.rbAgents = New System.Windows.Forms.RadioButton()
        Me.lvMasterCharges = New System.Windows.Forms.ListView()
        Me.ColumnHeader37 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader39 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader40 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader41 = New System.Windows.Forms.ColumnHeader()
        Me.UiTabPage4 = New Janus.Windows.UI.Tab.UITabPage()
        Me.chkbxAllAgents = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.lblContainersTransitImports = New System.Windows.Forms.Label()
        Me.lblContainersTransitExports = New System.Windows.Forms.Label()
        Me.lblTransitContainers = New System.Windows.Forms.Label()
        Me.lblShipmentImports = New System.Windows.Forms.Label()
        Me.lblShipmentExports = New System.Windows.Forms.Label()
        Me.lblShipmentTransitImports = New System.Windows.Forms.Label()
        Me.lblNoShipment = New System.Windows.Forms.Label()
        Me.lblShipmentTransitExports = New System.Windows.Forms.Label()
        Me.lblContainersImports = New System.Windows.Forms.Label()
        Me.lblTransitShipment = New System.Windows.Forms.Label()
        Me.lblContainersExports = New System.Windows.Forms.Label()
        Me.lblContainersSent = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.btnForwarderRefresh = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cboForwarders = New Stimulsoft.Controls.StiComboBox()
        Me.cboFDates = New System.Windows.Forms.ComboBox()
        Me.dtpFdateto = New System.Windows.Forms.DateTimePicker()
        Me.dtpFdatefrom = New System.Windows.Forms.DateTimePicker()
        Me.tabPageDocuments = New Janus.Windows.UI.Tab.UITabPage()
        Me.KryptonPanel10 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lvHouseDocs = New System.Windows.Forms.ListView()
        Me.KryptonPanel3 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lvHouse = New System.Windows.Forms.ListView()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ctMnuReminder = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddReminderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Worker = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsNoOfHouses = New System.Windows.Forms.ToolStripStatusLabel()
        Me.UiTabPage5 = New Janus.Windows.UI.Tab.UITabPage()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader22 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader33 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader34 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader35 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader36 = New System.Windows.Forms.ColumnHeader()
        Me.tmrHouseAlert = New System.Windows.Forms.Timer(Me.components)
        Me.tmrHouseAlert2 = New System.Windows.Forms.Timer(Me.components)
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.UiTabPage3 = New Janus.Windows.UI.Tab.UITabPage()
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonComboBox1 = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox2.SuspendLayout
        CType(Me.lvBLList,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonPanel2,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonPanel2.SuspendLayout
        Me.GroupBox3.SuspendLayout
        CType(Me.cboDate,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonPanel1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonPanel1.SuspendLayout
        CType(Me.pnlWarehouse,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlWarehouse.SuspendLayout
        CType(Me.KryptonPanel6,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonPanel6.SuspendLayout
        Me.ctMnuMasterRem.SuspendLayout
        Me.GroupBox1.SuspendLayout
        CType(Me.mytab,System.ComponentModel.ISupportInitialize).BeginInit
        Me.mytab.SuspendLayout
        Me.UiTabPage1.SuspendLayout
        CType(Me.KryptonPanel9,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonPanel9.SuspendLayout
        Me.tabTeam.SuspendLayout
        Me.UiTabPage2.SuspendLayout
        Me.tabTracking.SuspendLayout
        CType(Me.pnlUnstuffWarehouse,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlUnstuffWarehouse.SuspendLayout
        CType(Me.pnlChangeWarehouse,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlChangeWarehouse.SuspendLayout
        Me.tabClientcharges.SuspendLayout
        Me.pnlInvDetailsCurrency.SuspendLayout
        Me.pnlCharges.SuspendLayout
        Me.tabMasterExpenses.SuspendLayout
        CType(Me.pnlIncome,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlIncome.SuspendLayout
        CType(Me.KryptonPanel5,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonPanel4,System.ComponentModel.ISupportInitialize).BeginInit
        Me.UiTabPage4.SuspendLayout
        Me.tabPageDocuments.SuspendLayout
        CType(Me.KryptonPanel10,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonPanel10.SuspendLayout
        CType(Me.KryptonPanel3,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonPanel3.SuspendLayout
        Me.ctMnuReminder.SuspendLayout
        Me.StatusStrip1.SuspendLayout
        Me.UiTabPage5.SuspendLayout
        Me.UiTabPage3.SuspendLayout
        CType(Me.KryptonComboBox1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.lvBLList)
        Me.GroupBox2.Controls.Add(Me.KryptonPanel2)
        Me.GroupBox2.Controls.Add(Me.KryptonPanel1)
        Me.GroupBox2.Location = New System.Drawing.Point(2, 29)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox2.Size = New System.Drawing.Size(997, 254)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = false
        Me.GroupBox2.Text = "Master Bill of Lading"
        '
        'lvBLList
        '
        Me.lvBLList.AllColumns.Add(Me.OlvColumn3)
        Me.lvBLList.AllColumns.Add(Me.OlvColumn1)
        Me.lvBLList.AllColumns.Add(Me.OlvColumn25)
        Me.lvBLList.AllColumns.Add(Me.OlvColumn83)
        Me.lvBLList.AllColumns.Add(Me.OlvColumn30)
        Me.lvBLList.AllColumns.Add(Me.OlvColumn2)
        Me.lvBLList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.lvBLList.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvBLList.CellEditEnterChangesRows = true
        Me.lvBLList.CellEditTabChangesRows = true
        Me.lvBLList.CellEditUseWholeCell = false
        Me.lvBLList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn3, Me.OlvColumn1, Me.OlvColumn25, Me.OlvColumn83, Me.OlvColumn30, Me.OlvColumn2})
        Me.lvBLList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvBLList.FullRowSelect = true
        Me.lvBLList.GridLines = true
        Me.lvBLList.HideSelection = false
        Me.lvBLList.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvBLList.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvBLList.Location = New System.Drawing.Point(4, 119)
        Me.lvBLList.MultiSelect = false
        Me.lvBLList.Name = "lvBLList"
        Me.lvBLList.ShowGroups = false
        Me.lvBLList.Size = New System.Drawing.Size(522, 125)
        Me.lvBLList.TabIndex = 130
        Me.lvBLList.UseCellFormatEvents = true
        Me.lvBLList.UseCompatibleStateImageBehavior = false
        Me.lvBLList.View = System.Windows.Forms.View.Details
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "JobNumber"
        Me.OlvColumn3.Text = "Job #"
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "direction"
        Me.OlvColumn1.Text = "Direction"
        '
        'OlvColumn25
        '
        Me.OlvColumn25.AspectName = "billoflading"
        Me.OlvColumn25.Text = "Bill of Lading"
        Me.OlvColumn25.Width = 138
        '
        'OlvColumn83
        '
        Me.OlvColumn83.AspectName = "eta"
        Me.OlvColumn83.AspectToStringFormat = "{0:d . MM . yy}"
        Me.OlvColumn83.Text = "ETA"
        Me.OlvColumn83.Width = 70
        '
        'OlvColumn30
        '
        Me.OlvColumn30.AspectName = "shippingline.name"
        Me.OlvColumn30.IsEditable = false
        Me.OlvColumn30.Text = "Shipping Line"
        Me.OlvColumn30.Width = 140
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "JobType"
        Me.OlvColumn2.Text = "Job Type"
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel2.AutoSize = true
        Me.KryptonPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.KryptonPanel2.Controls.Add(Me.btnExpected)
        Me.KryptonPanel2.Controls.Add(Me.Label22)
        Me.KryptonPanel2.Controls.Add(Me.txtSearchContainerNo)
        Me.KryptonPanel2.Controls.Add(Me.btnSearch)
        Me.KryptonPanel2.Controls.Add(Me.GroupBox3)
        Me.KryptonPanel2.Location = New System.Drawing.Point(4, 19)
        Me.KryptonPanel2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel2.Size = New System.Drawing.Size(521, 94)
        Me.KryptonPanel2.TabIndex = 0
        '
        'btnExpected
        '
        Me.btnExpected.Location = New System.Drawing.Point(431, 67)
        Me.btnExpected.Name = "btnExpected"
        Me.btnExpected.Size = New System.Drawing.Size(85, 24)
        Me.btnExpected.TabIndex = 9
        Me.btnExpected.Values.Text = "All Expected"
        '
        'Label22
        '
        Me.Label22.AutoSize = true
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(8, 72)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(194, 15)
        Me.Label22.TabIndex = 8
        Me.Label22.Text = "BL / Container / Doc. No/ JOB NO.:"
        '
        'txtSearchContainerNo
        '
        Me.txtSearchContainerNo.Location = New System.Drawing.Point(217, 69)
        Me.txtSearchContainerNo.Name = "txtSearchContainerNo"
        Me.txtSearchContainerNo.Size = New System.Drawing.Size(136, 20)
        Me.txtSearchContainerNo.TabIndex = 6
        '
        'btnSearch
        '
        Me.btnSearch.Enabled = false
        Me.btnSearch.Location = New System.Drawing.Point(363, 67)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(54, 24)
        Me.btnSearch.TabIndex = 7
        Me.btnSearch.Values.Text = "Search"
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.rbEntryDate)
        Me.GroupBox3.Controls.Add(Me.cboDirection)
        Me.GroupBox3.Controls.Add(Me.rbETA)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Controls.Add(Me.dtpTo)
        Me.GroupBox3.Controls.Add(Me.dtpFrom)
        Me.GroupBox3.Controls.Add(Me.cboConsignee)
        Me.GroupBox3.Controls.Add(Me.KryptonLabel2)
        Me.GroupBox3.Controls.Add(Me.KryptonLabel1)
        Me.GroupBox3.Controls.Add(Me.btnRefresh)
        Me.GroupBox3.Controls.Add(Me.cboDate)
        Me.GroupBox3.Controls.Add(Me.KryptonLabel3)
        Me.GroupBox3.Location = New System.Drawing.Point(4, -3)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox3.Size = New System.Drawing.Size(513, 69)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = false
        Me.GroupBox3.Text = " ETA"
        '
        'rbEntryDate
        '
        Me.rbEntryDate.Location = New System.Drawing.Point(111, 7)
        Me.rbEntryDate.Name = "rbEntryDate"
        Me.rbEntryDate.Size = New System.Drawing.Size(79, 20)
        Me.rbEntryDate.TabIndex = 10
        Me.rbEntryDate.Values.Text = "Entry Date"
        '
        'rbETA
        '
        Me.rbETA.Checked = true
        Me.rbETA.Location = New System.Drawing.Point(54, 8)
        Me.rbETA.Name = "rbETA"
        Me.rbETA.Size = New System.Drawing.Size(43, 20)
        Me.rbETA.TabIndex = 8
        Me.rbETA.Values.Text = "ETA"
        '
        'Label38
        '
        Me.Label38.AutoSize = true
        Me.Label38.ForeColor = System.Drawing.Color.Red
        Me.Label38.Location = New System.Drawing.Point(116, 51)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(94, 14)
        Me.Label38.TabIndex = 7
        Me.Label38.Text = "Select Consignee:"
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "dd MMM yyyy"
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(338, 25)
        Me.dtpTo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(102, 20)
        Me.dtpTo.TabIndex = 3
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "dd MMM yyyy"
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(212, 25)
        Me.dtpFrom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(110, 20)
        Me.dtpFrom.TabIndex = 2
        '
        'cboConsignee
        '
        Me.cboConsignee.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboConsignee.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboConsignee.FormattingEnabled = true
        Me.cboConsignee.Location = New System.Drawing.Point(212, 48)
        Me.cboConsignee.Name = "cboConsignee"
        Me.cboConsignee.Size = New System.Drawing.Size(293, 21)
        Me.cboConsignee.TabIndex = 6
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(338, 7)
        Me.KryptonLabel2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel2.TabIndex = 5
        Me.KryptonLabel2.Values.Text = "To:"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(212, 7)
        Me.KryptonLabel1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(41, 20)
        Me.KryptonLabel1.TabIndex = 5
        Me.KryptonLabel1.Values.Text = "From:"
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(448, 17)
        Me.btnRefresh.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(62, 28)
        Me.btnRefresh.TabIndex = 4
        Me.btnRefresh.Values.Text = "Refresh"
        '
        'cboDate
        '
        Me.cboDate.DropBackStyle = CType(0, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.DropDownWidth = 113
        Me.cboDate.InputControlStyle = ComponentFactory.Krypton.Toolkit.InputControlStyle.Ribbon
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "Next month", "Next two months", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(7, 28)
        Me.cboDate.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(198, 21)
        Me.cboDate.TabIndex = 1
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(7, 8)
        Me.KryptonLabel3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(44, 20)
        Me.KryptonLabel3.TabIndex = 5
        Me.KryptonLabel3.Values.Text = "Dates:"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.pnlWarehouse)
        Me.KryptonPanel1.Controls.Add(Me.KryptonPanel6)
        Me.KryptonPanel1.Controls.Add(Me.lblTerminal)
        Me.KryptonPanel1.Controls.Add(Me.Label5)
        Me.KryptonPanel1.Controls.Add(Me.Label43)
        Me.KryptonPanel1.Controls.Add(Me.txtSearch)
        Me.KryptonPanel1.Controls.Add(Me.lblPort)
        Me.KryptonPanel1.Controls.Add(Me.Label42)
        Me.KryptonPanel1.Controls.Add(Me.btnEditHouse)
        Me.KryptonPanel1.Controls.Add(Me.lnkChangeStatus)
        Me.KryptonPanel1.Controls.Add(Me.Label7)
        Me.KryptonPanel1.Controls.Add(Me.Label20)
        Me.KryptonPanel1.Controls.Add(Me.lblBillNo)
        Me.KryptonPanel1.Controls.Add(Me.lblForwardingAgent)
        Me.KryptonPanel1.Controls.Add(Me.lblMasterBillofLading)
        Me.KryptonPanel1.Controls.Add(Me.lblStatus)
        Me.KryptonPanel1.Controls.Add(Me.lblVessel)
        Me.KryptonPanel1.Controls.Add(Me.lblVesselName)
        Me.KryptonPanel1.Location = New System.Drawing.Point(533, 6)
        Me.KryptonPanel1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(464, 241)
        Me.KryptonPanel1.TabIndex = 2
        '
        'pnlWarehouse
        '
        Me.pnlWarehouse.Controls.Add(Me.lnkAddWarehouse)
        Me.pnlWarehouse.Controls.Add(Me.Label18)
        Me.pnlWarehouse.Controls.Add(Me.lblWarehouseError)
        Me.pnlWarehouse.Controls.Add(Me.btnWArehsepanel)
        Me.pnlWarehouse.Controls.Add(Me.btnOK)
        Me.pnlWarehouse.Controls.Add(Me.cboWarehouse)
        Me.pnlWarehouse.Location = New System.Drawing.Point(242, 98)
        Me.pnlWarehouse.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.pnlWarehouse.Name = "pnlWarehouse"
        Me.pnlWarehouse.PanelBackStyle = CType(62, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlWarehouse.Size = New System.Drawing.Size(222, 113)
        Me.pnlWarehouse.TabIndex = 1
        Me.pnlWarehouse.Visible = false
        '
        'lnkAddWarehouse
        '
        Me.lnkAddWarehouse.Location = New System.Drawing.Point(3, 81)
        Me.lnkAddWarehouse.Name = "lnkAddWarehouse"
        Me.lnkAddWarehouse.Size = New System.Drawing.Size(100, 20)
        Me.lnkAddWarehouse.TabIndex = 64
        Me.lnkAddWarehouse.Values.Text = "New Warehouse"
        '
        'Label18
        '
        Me.Label18.AutoSize = true
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(9, 3)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(103, 14)
        Me.Label18.TabIndex = 63
        Me.Label18.Text = "Choose Warehouse"
        '
        'lblWarehouseError
        '
        Me.lblWarehouseError.Location = New System.Drawing.Point(2, 46)
        Me.lblWarehouseError.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblWarehouseError.Name = "lblWarehouseError"
        Me.lblWarehouseError.Size = New System.Drawing.Size(37, 20)
        Me.lblWarehouseError.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblWarehouseError.TabIndex = 60
        Me.lblWarehouseError.Values.Text = "Error"
        Me.lblWarehouseError.Visible = false
        '
        'btnWArehsepanel
        '
        Me.btnWArehsepanel.Location = New System.Drawing.Point(153, 84)
        Me.btnWArehsepanel.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnWArehsepanel.Name = "btnWArehsepanel"
        Me.btnWArehsepanel.Size = New System.Drawing.Size(61, 29)
        Me.btnWArehsepanel.TabIndex = 59
        Me.btnWArehsepanel.Values.Text = "&Cancel"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(153, 44)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(60, 29)
        Me.btnOK.TabIndex = 59
        Me.btnOK.Values.Text = "O&K"
        '
        'cboWarehouse
        '
        Me.cboWarehouse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWarehouse.FormattingEnabled = true
        Me.cboWarehouse.Location = New System.Drawing.Point(12, 19)
        Me.cboWarehouse.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cboWarehouse.Name = "cboWarehouse"
        Me.cboWarehouse.Size = New System.Drawing.Size(202, 21)
        Me.cboWarehouse.TabIndex = 58
        '
        'KryptonPanel6
        '
        Me.KryptonPanel6.Controls.Add(Me.lblETA)
        Me.KryptonPanel6.Controls.Add(Me.Label26)
        Me.KryptonPanel6.Controls.Add(Me.Label52)
        Me.KryptonPanel6.Controls.Add(Me.lblNoOfUnits)
        Me.KryptonPanel6.Controls.Add(Me.Label48)
        Me.KryptonPanel6.Controls.Add(Me.Label23)
        Me.KryptonPanel6.Controls.Add(Me.lblContainerType)
        Me.KryptonPanel6.Controls.Add(Me.lblContainerNumber)
        Me.KryptonPanel6.Controls.Add(Me.lnkAddContainers)
        Me.KryptonPanel6.Location = New System.Drawing.Point(262, 3)
        Me.KryptonPanel6.Name = "KryptonPanel6"
        Me.KryptonPanel6.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonPanel6.PanelBackStyle = CType(6, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel6.Size = New System.Drawing.Size(193, 205)
        Me.KryptonPanel6.TabIndex = 11
        '
        'lblETA
        '
        Me.lblETA.BackColor = System.Drawing.Color.Transparent
        Me.lblETA.Location = New System.Drawing.Point(52, 164)
        Me.lblETA.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblETA.Name = "lblETA"
        Me.lblETA.Size = New System.Drawing.Size(123, 17)
        Me.lblETA.TabIndex = 9
        '
        'Label26
        '
        Me.Label26.AutoSize = true
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label26.Location = New System.Drawing.Point(7, 165)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(35, 16)
        Me.Label26.TabIndex = 10
        Me.Label26.Text = "ETA:"
        '
        'Label52
        '
        Me.Label52.AutoSize = true
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Location = New System.Drawing.Point(4, 100)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(66, 14)
        Me.Label52.TabIndex = 8
        Me.Label52.Text = "No: of Units:"
        '
        'lblNoOfUnits
        '
        Me.lblNoOfUnits.AutoSize = true
        Me.lblNoOfUnits.BackColor = System.Drawing.Color.Transparent
        Me.lblNoOfUnits.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblNoOfUnits.ForeColor = System.Drawing.Color.Red
        Me.lblNoOfUnits.Location = New System.Drawing.Point(75, 101)
        Me.lblNoOfUnits.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNoOfUnits.Name = "lblNoOfUnits"
        Me.lblNoOfUnits.Size = New System.Drawing.Size(10, 15)
        Me.lblNoOfUnits.TabIndex = 0
        Me.lblNoOfUnits.Text = "."
        '
        'Label48
        '
        Me.Label48.AutoSize = true
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Blue
        Me.Label48.Location = New System.Drawing.Point(2, 48)
        Me.Label48.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(93, 14)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "Container Type:"
        '
        'Label23
        '
        Me.Label23.AutoSize = true
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Blue
        Me.Label23.Location = New System.Drawing.Point(4, 6)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(81, 14)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Container No:"
        '
        'lblContainerType
        '
        Me.lblContainerType.BackColor = System.Drawing.Color.Transparent
        Me.lblContainerType.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblContainerType.Location = New System.Drawing.Point(3, 66)
        Me.lblContainerType.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblContainerType.Name = "lblContainerType"
        Me.lblContainerType.Size = New System.Drawing.Size(121, 24)
        Me.lblContainerType.TabIndex = 0
        '
        'lblContainerNumber
        '
        Me.lblContainerNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblContainerNumber.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblContainerNumber.Location = New System.Drawing.Point(7, 20)
        Me.lblContainerNumber.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblContainerNumber.Name = "lblContainerNumber"
        Me.lblContainerNumber.Size = New System.Drawing.Size(117, 27)
        Me.lblContainerNumber.TabIndex = 0
        '
        'lnkAddContainers
        '
        Me.lnkAddContainers.AutoSize = true
        Me.lnkAddContainers.BackColor = System.Drawing.Color.Transparent
        Me.lnkAddContainers.Location = New System.Drawing.Point(52, 132)
        Me.lnkAddContainers.Name = "lnkAddContainers"
        Me.lnkAddContainers.Size = New System.Drawing.Size(40, 14)
        Me.lnkAddContainers.TabIndex = 7
        Me.lnkAddContainers.TabStop = true
        Me.lnkAddContainers.Text = "More..."
        '
        'lblTerminal
        '
        Me.lblTerminal.BackColor = System.Drawing.Color.Transparent
        Me.lblTerminal.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblTerminal.Location = New System.Drawing.Point(88, 35)
        Me.lblTerminal.Name = "lblTerminal"
        Me.lblTerminal.Size = New System.Drawing.Size(157, 21)
        Me.lblTerminal.TabIndex = 10
        '
        'Label5
        '
        Me.Label5.AutoSize = true
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label5.Location = New System.Drawing.Point(246, 217)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 15)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Search List:"
        Me.Label5.Visible = false
        '
        'Label43
        '
        Me.Label43.AutoSize = true
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Blue
        Me.Label43.Location = New System.Drawing.Point(26, 37)
        Me.Label43.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(60, 13)
        Me.Label43.TabIndex = 9
        Me.Label43.Text = "Terminal:"
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(322, 215)
        Me.txtSearch.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(68, 20)
        Me.txtSearch.TabIndex = 1
        Me.txtSearch.Visible = false
        '
        'lblPort
        '
        Me.lblPort.BackColor = System.Drawing.Color.Transparent
        Me.lblPort.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblPort.Location = New System.Drawing.Point(92, 151)
        Me.lblPort.Name = "lblPort"
        Me.lblPort.Size = New System.Drawing.Size(128, 23)
        Me.lblPort.TabIndex = 10
        '
        'Label42
        '
        Me.Label42.AutoSize = true
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Blue
        Me.Label42.Location = New System.Drawing.Point(52, 161)
        Me.Label42.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(34, 13)
        Me.Label42.TabIndex = 9
        Me.Label42.Text = "Port:"
        '
        'btnEditHouse
        '
        Me.btnEditHouse.Enabled = false
        Me.btnEditHouse.Location = New System.Drawing.Point(6, 211)
        Me.btnEditHouse.Name = "btnEditHouse"
        Me.btnEditHouse.Size = New System.Drawing.Size(103, 26)
        Me.btnEditHouse.TabIndex = 8
        Me.btnEditHouse.Values.Text = "&Edit House"
        '
        'lnkChangeStatus
        '
        Me.lnkChangeStatus.Enabled = false
        Me.lnkChangeStatus.LinkBehavior = ComponentFactory.Krypton.Toolkit.KryptonLinkBehavior.HoverUnderline
        Me.lnkChangeStatus.Location = New System.Drawing.Point(116, 215)
        Me.lnkChangeStatus.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lnkChangeStatus.Name = "lnkChangeStatus"
        Me.lnkChangeStatus.Size = New System.Drawing.Size(89, 20)
        Me.lnkChangeStatus.TabIndex = 1
        Me.lnkChangeStatus.Values.Text = "Change Status"
        '
        'Label7
        '
        Me.Label7.AutoSize = true
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(39, 192)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Status:"
        '
        'Label20
        '
        Me.Label20.AutoSize = true
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Blue
        Me.Label20.Location = New System.Drawing.Point(42, 68)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(44, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Agent:"
        '
        'lblBillNo
        '
        Me.lblBillNo.AutoSize = true
        Me.lblBillNo.BackColor = System.Drawing.Color.Transparent
        Me.lblBillNo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblBillNo.ForeColor = System.Drawing.Color.Blue
        Me.lblBillNo.Location = New System.Drawing.Point(6, 6)
        Me.lblBillNo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblBillNo.Name = "lblBillNo"
        Me.lblBillNo.Size = New System.Drawing.Size(80, 13)
        Me.lblBillNo.TabIndex = 0
        Me.lblBillNo.Text = "Bill of Lading:"
        '
        'lblForwardingAgent
        '
        Me.lblForwardingAgent.BackColor = System.Drawing.Color.Transparent
        Me.lblForwardingAgent.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblForwardingAgent.Location = New System.Drawing.Point(88, 71)
        Me.lblForwardingAgent.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblForwardingAgent.Name = "lblForwardingAgent"
        Me.lblForwardingAgent.Size = New System.Drawing.Size(169, 33)
        Me.lblForwardingAgent.TabIndex = 0
        '
        'lblMasterBillofLading
        '
        Me.lblMasterBillofLading.BackColor = System.Drawing.Color.Transparent
        Me.lblMasterBillofLading.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblMasterBillofLading.ForeColor = System.Drawing.Color.Red
        Me.lblMasterBillofLading.Location = New System.Drawing.Point(85, 7)
        Me.lblMasterBillofLading.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMasterBillofLading.Name = "lblMasterBillofLading"
        Me.lblMasterBillofLading.Size = New System.Drawing.Size(169, 14)
        Me.lblMasterBillofLading.TabIndex = 0
        '
        'lblStatus
        '
        Me.lblStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblStatus.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblStatus.Location = New System.Drawing.Point(85, 192)
        Me.lblStatus.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(157, 19)
        Me.lblStatus.TabIndex = 0
        '
        'lblVessel
        '
        Me.lblVessel.AutoSize = true
        Me.lblVessel.BackColor = System.Drawing.Color.Transparent
        Me.lblVessel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblVessel.ForeColor = System.Drawing.Color.Blue
        Me.lblVessel.Location = New System.Drawing.Point(40, 130)
        Me.lblVessel.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblVessel.Name = "lblVessel"
        Me.lblVessel.Size = New System.Drawing.Size(46, 13)
        Me.lblVessel.TabIndex = 0
        Me.lblVessel.Text = "Vessel:"
        '
        'lblVesselName
        '
        Me.lblVesselName.BackColor = System.Drawing.Color.Transparent
        Me.lblVesselName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblVesselName.Location = New System.Drawing.Point(90, 130)
        Me.lblVesselName.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblVesselName.Name = "lblVesselName"
        Me.lblVesselName.Size = New System.Drawing.Size(130, 19)
        Me.lblVesselName.TabIndex = 0
        '
        'cboDirection
        '
        Me.cboDirection.FormattingEnabled = true
        Me.cboDirection.Items.AddRange(New Object() {"All", "Import", "Export"})
        Me.cboDirection.Location = New System.Drawing.Point(7, 50)
        Me.cboDirection.Name = "cboDirection"
        Me.cboDirection.Size = New System.Drawing.Size(55, 22)
        Me.cboDirection.TabIndex = 16
        Me.cboDirection.Text = "All"
        '
        'lblBoxFileNo
        '
        Me.lblBoxFileNo.AutoSize = true
        Me.lblBoxFileNo.BackColor = System.Drawing.Color.Transparent
        Me.lblBoxFileNo.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblBoxFileNo.ForeColor = System.Drawing.Color.Red
        Me.lblBoxFileNo.Location = New System.Drawing.Point(567, 191)
        Me.lblBoxFileNo.Name = "lblBoxFileNo"
        Me.lblBoxFileNo.Size = New System.Drawing.Size(11, 16)
        Me.lblBoxFileNo.TabIndex = 13
        Me.lblBoxFileNo.Text = "."
        '
        'Label61
        '
        Me.Label61.AutoSize = true
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Red
        Me.Label61.Location = New System.Drawing.Point(567, 162)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(91, 16)
        Me.Label61.TabIndex = 12
        Me.Label61.Text = "BOX FILE NO:"
        '
        'lvMaster
        '
        Me.lvMaster.BackColor = System.Drawing.Color.White
        Me.lvMaster.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader20, Me.ColumnHeader21, Me.ColumnHeader23, Me.ColumnHeader28, Me.ColumnHeader24, Me.ColumnHeader27})
        Me.lvMaster.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lvMaster.FullRowSelect = true
        Me.lvMaster.GridLines = true
        Me.lvMaster.HideSelection = false
        Me.lvMaster.LabelEdit = true
        Me.lvMaster.Location = New System.Drawing.Point(558, 142)
        Me.lvMaster.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lvMaster.Name = "lvMaster"
        Me.lvMaster.Size = New System.Drawing.Size(96, 56)
        Me.lvMaster.TabIndex = 1
        Me.lvMaster.UseCompatibleStateImageBehavior = false
        Me.lvMaster.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "Bill of Lading No."
        Me.ColumnHeader20.Width = 92
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "Document No."
        Me.ColumnHeader21.Width = 122
        '
        'ColumnHeader23
        '
        Me.ColumnHeader23.Text = "VOY"
        Me.ColumnHeader23.Width = 102
        '
        'ColumnHeader28
        '
        Me.ColumnHeader28.Text = "ETA"
        Me.ColumnHeader28.Width = 94
        '
        'ColumnHeader24
        '
        Me.ColumnHeader24.Text = "Shipping Line"
        Me.ColumnHeader24.Width = 106
        '
        'ColumnHeader27
        '
        Me.ColumnHeader27.Text = "Forwarding Agent"
        Me.ColumnHeader27.Width = 148
        '
        'ctMnuMasterRem
        '
        Me.ctMnuMasterRem.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ctMnuMasterRem.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmnuEnterTrackingItem})
        Me.ctMnuMasterRem.Name = "ctMnuMasterRem"
        Me.ctMnuMasterRem.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.ctMnuMasterRem.Size = New System.Drawing.Size(211, 26)
        '
        'tsmnuEnterTrackingItem
        '
        Me.tsmnuEnterTrackingItem.Name = "tsmnuEnterTrackingItem"
        Me.tsmnuEnterTrackingItem.Size = New System.Drawing.Size(210, 22)
        Me.tsmnuEnterTrackingItem.Text = "Enter Port Activity Tracking"
        '
        'lblHouseAlert
        '
        Me.lblHouseAlert.AutoSize = true
        Me.lblHouseAlert.BackColor = System.Drawing.Color.Transparent
        Me.lblHouseAlert.Font = New System.Drawing.Font("Arial", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblHouseAlert.ForeColor = System.Drawing.Color.Red
        Me.lblHouseAlert.Location = New System.Drawing.Point(279, 212)
        Me.lblHouseAlert.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHouseAlert.Name = "lblHouseAlert"
        Me.lblHouseAlert.Size = New System.Drawing.Size(268, 19)
        Me.lblHouseAlert.TabIndex = 2
        Me.lblHouseAlert.Text = "PLEASE ENTER HOUSE DETAILS"
        Me.lblHouseAlert.Visible = false
        '
        'btnSearch1
        '
        Me.btnSearch1.Location = New System.Drawing.Point(229, 734)
        Me.btnSearch1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnSearch1.Name = "btnSearch1"
        Me.btnSearch1.Size = New System.Drawing.Size(77, 29)
        Me.btnSearch1.TabIndex = 4
        Me.btnSearch1.Values.Text = "Search"
        Me.btnSearch1.Visible = false
        '
        'lblMasterId
        '
        Me.lblMasterId.AutoSize = true
        Me.lblMasterId.Location = New System.Drawing.Point(294, 66)
        Me.lblMasterId.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMasterId.Name = "lblMasterId"
        Me.lblMasterId.Size = New System.Drawing.Size(13, 13)
        Me.lblMasterId.TabIndex = 60
        Me.lblMasterId.Text = "0"
        Me.lblMasterId.Visible = false
        '
        'txtMasterSearch
        '
        Me.txtMasterSearch.Location = New System.Drawing.Point(235, 775)
        Me.txtMasterSearch.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtMasterSearch.Name = "txtMasterSearch"
        Me.txtMasterSearch.Size = New System.Drawing.Size(323, 20)
        Me.txtMasterSearch.TabIndex = 0
        Me.txtMasterSearch.Visible = false
        '
        'Label8
        '
        Me.Label8.AutoSize = true
        Me.Label8.Location = New System.Drawing.Point(236, 751)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(154, 14)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Search for a Master Shipment:"
        Me.Label8.Visible = false
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.mytab)
        Me.GroupBox1.Controls.Add(Me.KryptonPanel3)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 282)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.GroupBox1.Size = New System.Drawing.Size(995, 279)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = false
        Me.GroupBox1.Text = "Consignee Details"
        '
        'mytab
        '
        Me.mytab.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.mytab.Controls.Add(Me.UiTabPage1)
        Me.mytab.Controls.Add(Me.tabTeam)
        Me.mytab.Controls.Add(Me.UiTabPage2)
        Me.mytab.Controls.Add(Me.tabTracking)
        Me.mytab.Controls.Add(Me.tabClientcharges)
        Me.mytab.Controls.Add(Me.tabMasterExpenses)
        Me.mytab.Controls.Add(Me.UiTabPage4)
        Me.mytab.Controls.Add(Me.tabPageDocuments)
        Me.mytab.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.mytab.Location = New System.Drawing.Point(300, 13)
        Me.mytab.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.mytab.Name = "mytab"
        Me.mytab.SelectedIndex = 0
        Me.mytab.Size = New System.Drawing.Size(687, 261)
        Me.mytab.TabIndex = 117
        Me.mytab.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage1, Me.tabTeam, Me.UiTabPage2, Me.tabTracking, Me.tabClientcharges, Me.tabMasterExpenses, Me.UiTabPage4, Me.tabPageDocuments})
        Me.mytab.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'UiTabPage1
        '
        Me.UiTabPage1.Controls.Add(Me.KryptonPanel9)
        Me.UiTabPage1.Controls.Add(Me.lnkCustomerSummary)
        Me.UiTabPage1.Controls.Add(Me.btnUpdateNote)
        Me.UiTabPage1.Controls.Add(Me.lblNotes)
        Me.UiTabPage1.Controls.Add(Me.lblBoxFileNo)
        Me.UiTabPage1.Controls.Add(Me.lblContainerStatus)
        Me.UiTabPage1.Controls.Add(Me.lblHouseStatus)
        Me.UiTabPage1.Controls.Add(Me.Label61)
        Me.UiTabPage1.Controls.Add(Me.lblHouseAlert)
        Me.UiTabPage1.Controls.Add(Me.Label15)
        Me.UiTabPage1.Controls.Add(Me.lblHouseId)
        Me.UiTabPage1.Controls.Add(Me.lblNotify)
        Me.UiTabPage1.Controls.Add(Me.Label2)
        Me.UiTabPage1.Controls.Add(Me.Label41)
        Me.UiTabPage1.Controls.Add(Me.lblShipper)
        Me.UiTabPage1.Controls.Add(Me.Label44)
        Me.UiTabPage1.Controls.Add(Me.lblConsignee)
        Me.UiTabPage1.Controls.Add(Me.Label24)
        Me.UiTabPage1.Controls.Add(Me.Label9)
        Me.UiTabPage1.Controls.Add(Me.Label10)
        Me.UiTabPage1.Controls.Add(Me.lblBillOfLading)
        Me.UiTabPage1.Icon = CType(resources.GetObject("UiTabPage1.Icon"),System.Drawing.Icon)
        Me.UiTabPage1.Location = New System.Drawing.Point(1, 23)
        Me.UiTabPage1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.UiTabPage1.Name = "UiTabPage1"
        Me.UiTabPage1.Size = New System.Drawing.Size(685, 237)
        Me.UiTabPage1.TabIndex = 0
        Me.UiTabPage1.Text = "General Info"
        '
        'KryptonPanel9
        '
        Me.KryptonPanel9.Controls.Add(Me.Label16)
        Me.KryptonPanel9.Controls.Add(Me.lblJobNNo2)
        Me.KryptonPanel9.Controls.Add(Me.Label73)
        Me.KryptonPanel9.Controls.Add(Me.lblDateReceived)
        Me.KryptonPanel9.Controls.Add(Me.Label69)
        Me.KryptonPanel9.Controls.Add(Me.lblJobNumber)
        Me.KryptonPanel9.Controls.Add(Me.Label67)
        Me.KryptonPanel9.Controls.Add(Me.lblEntry)
        Me.KryptonPanel9.Location = New System.Drawing.Point(462, 5)
        Me.KryptonPanel9.Name = "KryptonPanel9"
        Me.KryptonPanel9.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Black
        Me.KryptonPanel9.PanelBackStyle = CType(49, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel9.Size = New System.Drawing.Size(220, 115)
        Me.KryptonPanel9.TabIndex = 65
        '
        'Label16
        '
        Me.Label16.AutoSize = true
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label16.Location = New System.Drawing.Point(8, 70)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(91, 16)
        Me.Label16.TabIndex = 70
        Me.Label16.Text = "Job Number 2:"
        '
        'lblJobNNo2
        '
        Me.lblJobNNo2.AutoSize = true
        Me.lblJobNNo2.BackColor = System.Drawing.Color.Transparent
        Me.lblJobNNo2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblJobNNo2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lblJobNNo2.Location = New System.Drawing.Point(104, 70)
        Me.lblJobNNo2.Name = "lblJobNNo2"
        Me.lblJobNNo2.Size = New System.Drawing.Size(10, 14)
        Me.lblJobNNo2.TabIndex = 69
        Me.lblJobNNo2.Text = "."
        '
        'Label73
        '
        Me.Label73.AutoSize = true
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label73.Location = New System.Drawing.Point(4, 93)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(94, 16)
        Me.Label73.TabIndex = 68
        Me.Label73.Text = "Date Received:"
        '
        'lblDateReceived
        '
        Me.lblDateReceived.AutoSize = true
        Me.lblDateReceived.BackColor = System.Drawing.Color.Transparent
        Me.lblDateReceived.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblDateReceived.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lblDateReceived.Location = New System.Drawing.Point(105, 91)
        Me.lblDateReceived.Name = "lblDateReceived"
        Me.lblDateReceived.Size = New System.Drawing.Size(10, 14)
        Me.lblDateReceived.TabIndex = 67
        Me.lblDateReceived.Text = "."
        '
        'Label69
        '
        Me.Label69.AutoSize = true
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label69.Location = New System.Drawing.Point(17, 41)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(80, 16)
        Me.Label69.TabIndex = 66
        Me.Label69.Text = "Job Number:"
        '
        'lblJobNumber
        '
        Me.lblJobNumber.AutoSize = true
        Me.lblJobNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblJobNumber.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblJobNumber.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lblJobNumber.Location = New System.Drawing.Point(104, 41)
        Me.lblJobNumber.Name = "lblJobNumber"
        Me.lblJobNumber.Size = New System.Drawing.Size(10, 14)
        Me.lblJobNumber.TabIndex = 65
        Me.lblJobNumber.Text = "."
        '
        'Label67
        '
        Me.Label67.AutoSize = true
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label67.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label67.Location = New System.Drawing.Point(3, 5)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(71, 14)
        Me.Label67.TabIndex = 64
        Me.Label67.Text = "BL Entry By:"
        '
        'lblEntry
        '
        Me.lblEntry.AutoSize = true
        Me.lblEntry.BackColor = System.Drawing.Color.Transparent
        Me.lblEntry.Font = New System.Drawing.Font("Arial", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblEntry.ForeColor = System.Drawing.Color.SaddleBrown
        Me.lblEntry.Location = New System.Drawing.Point(5, 21)
        Me.lblEntry.Name = "lblEntry"
        Me.lblEntry.Size = New System.Drawing.Size(11, 16)
        Me.lblEntry.TabIndex = 64
        Me.lblEntry.Text = "."
        '
        'lnkCustomerSummary
        '
        Me.lnkCustomerSummary.Location = New System.Drawing.Point(462, 136)
        Me.lnkCustomerSummary.Name = "lnkCustomerSummary"
        Me.lnkCustomerSummary.Size = New System.Drawing.Size(170, 18)
        Me.lnkCustomerSummary.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lnkCustomerSummary.TabIndex = 63
        Me.lnkCustomerSummary.Values.Text = "Customer Clearing Summary"
        '
        'btnUpdateNote
        '
        Me.btnUpdateNote.Enabled = false
        Me.btnUpdateNote.Location = New System.Drawing.Point(129, 211)
        Me.btnUpdateNote.Name = "btnUpdateNote"
        Me.btnUpdateNote.Size = New System.Drawing.Size(109, 23)
        Me.btnUpdateNote.TabIndex = 62
        Me.btnUpdateNote.Text = "&Edit Note"
        Me.btnUpdateNote.UseVisualStyleBackColor = true
        '
        'lblNotes
        '
        Me.lblNotes.Location = New System.Drawing.Point(129, 160)
        Me.lblNotes.Multiline = true
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.ReadOnly = true
        Me.lblNotes.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.lblNotes.Size = New System.Drawing.Size(420, 49)
        Me.lblNotes.TabIndex = 61
        '
        'lblContainerStatus
        '
        Me.lblContainerStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblContainerStatus.Location = New System.Drawing.Point(126, 135)
        Me.lblContainerStatus.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblContainerStatus.Name = "lblContainerStatus"
        Me.lblContainerStatus.Size = New System.Drawing.Size(243, 17)
        Me.lblContainerStatus.TabIndex = 0
        '
        'lblHouseStatus
        '
        Me.lblHouseStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lblHouseStatus.BackColor = System.Drawing.Color.Transparent
        Me.lblHouseStatus.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblHouseStatus.ForeColor = System.Drawing.Color.Red
        Me.lblHouseStatus.Location = New System.Drawing.Point(64, 105)
        Me.lblHouseStatus.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHouseStatus.Name = "lblHouseStatus"
        Me.lblHouseStatus.Size = New System.Drawing.Size(395, 26)
        Me.lblHouseStatus.TabIndex = 0
        '
        'Label15
        '
        Me.Label15.AutoSize = true
        Me.Label15.Location = New System.Drawing.Point(7, 212)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 13)
        Me.Label15.TabIndex = 60
        Me.Label15.Text = "HouseId"
        Me.Label15.Visible = false
        '
        'lblHouseId
        '
        Me.lblHouseId.AutoSize = true
        Me.lblHouseId.Location = New System.Drawing.Point(61, 212)
        Me.lblHouseId.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblHouseId.Name = "lblHouseId"
        Me.lblHouseId.Size = New System.Drawing.Size(13, 13)
        Me.lblHouseId.TabIndex = 60
        Me.lblHouseId.Text = "0"
        Me.lblHouseId.Visible = false
        '
        'lblNotify
        '
        Me.lblNotify.BackColor = System.Drawing.Color.Transparent
        Me.lblNotify.Location = New System.Drawing.Point(126, 75)
        Me.lblNotify.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblNotify.Name = "lblNotify"
        Me.lblNotify.Size = New System.Drawing.Size(213, 17)
        Me.lblNotify.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label2.Location = New System.Drawing.Point(53, 12)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Shipper:"
        '
        'Label41
        '
        Me.Label41.AutoSize = true
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label41.Location = New System.Drawing.Point(67, 160)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(50, 16)
        Me.Label41.TabIndex = 0
        Me.Label41.Text = "Memo:"
        '
        'lblShipper
        '
        Me.lblShipper.AutoSize = true
        Me.lblShipper.BackColor = System.Drawing.Color.Transparent
        Me.lblShipper.Location = New System.Drawing.Point(126, 14)
        Me.lblShipper.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblShipper.Name = "lblShipper"
        Me.lblShipper.Size = New System.Drawing.Size(41, 13)
        Me.lblShipper.TabIndex = 0
        Me.lblShipper.Text = "shipper"
        '
        'Label44
        '
        Me.Label44.AutoSize = true
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label44.Location = New System.Drawing.Point(24, 134)
        Me.Label44.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(83, 16)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "Importance:"
        '
        'lblConsignee
        '
        Me.lblConsignee.BackColor = System.Drawing.Color.Transparent
        Me.lblConsignee.Location = New System.Drawing.Point(126, 44)
        Me.lblConsignee.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblConsignee.Name = "lblConsignee"
        Me.lblConsignee.Size = New System.Drawing.Size(265, 17)
        Me.lblConsignee.TabIndex = 0
        '
        'Label24
        '
        Me.Label24.AutoSize = true
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label24.Location = New System.Drawing.Point(7, 104)
        Me.Label24.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(50, 16)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Status:"
        '
        'Label9
        '
        Me.Label9.AutoSize = true
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label9.Location = New System.Drawing.Point(36, 44)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(78, 16)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Consignee:"
        '
        'Label10
        '
        Me.Label10.AutoSize = true
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label10.Location = New System.Drawing.Point(67, 75)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 16)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Notify:"
        '
        'lblBillOfLading
        '
        Me.lblBillOfLading.BackColor = System.Drawing.Color.Transparent
        Me.lblBillOfLading.Location = New System.Drawing.Point(7, 192)
        Me.lblBillOfLading.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblBillOfLading.Name = "lblBillOfLading"
        Me.lblBillOfLading.Size = New System.Drawing.Size(108, 17)
        Me.lblBillOfLading.TabIndex = 0
        '
        'tabTeam
        '
        Me.tabTeam.Controls.Add(Me.lvAssignment)
        Me.tabTeam.Location = New System.Drawing.Point(1, 23)
        Me.tabTeam.Name = "tabTeam"
        Me.tabTeam.Size = New System.Drawing.Size(685, 237)
        Me.tabTeam.TabIndex = 7
        Me.tabTeam.TabVisible = false
        Me.tabTeam.Text = "Team members"
        '
        'lvAssignment
        '
        Me.lvAssignment.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lvAssignment.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader57, Me.ColumnHeader53, Me.ColumnHeader56, Me.ColumnHeader58})
        Me.lvAssignment.FullRowSelect = true
        Me.lvAssignment.HideSelection = false
        Me.lvAssignment.Location = New System.Drawing.Point(3, 12)
        Me.lvAssignment.Name = "lvAssignment"
        Me.lvAssignment.Size = New System.Drawing.Size(679, 167)
        Me.lvAssignment.TabIndex = 2
        Me.lvAssignment.UseCompatibleStateImageBehavior = false
        Me.lvAssignment.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader57
        '
        Me.ColumnHeader57.Text = "Employee"
        Me.ColumnHeader57.Width = 144
        '
        'ColumnHeader53
        '
        Me.ColumnHeader53.Text = "Task"
        Me.ColumnHeader53.Width = 310
        '
        'ColumnHeader56
        '
        Me.ColumnHeader56.Text = "% Complete"
        Me.ColumnHeader56.Width = 74
        '
        'ColumnHeader58
        '
        Me.ColumnHeader58.Text = "End Date"
        Me.ColumnHeader58.Width = 96
        '
        'UiTabPage2
        '
        Me.UiTabPage2.Controls.Add(Me.lnkMoreCargo)
        Me.UiTabPage2.Controls.Add(Me.lblItemId)
        Me.UiTabPage2.Controls.Add(Me.lvPackages)
        Me.UiTabPage2.Controls.Add(Me.btnVehicleDetails)
        Me.UiTabPage2.Controls.Add(Me.lblPackageID)
        Me.UiTabPage2.Controls.Add(Me.lblVehicleCat)
        Me.UiTabPage2.Controls.Add(Me.lvItems)
        Me.UiTabPage2.Controls.Add(Me.lvMaster)
        Me.UiTabPage2.Icon = CType(resources.GetObject("UiTabPage2.Icon"),System.Drawing.Icon)
        Me.UiTabPage2.Location = New System.Drawing.Point(1, 23)
        Me.UiTabPage2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.UiTabPage2.Name = "UiTabPage2"
        Me.UiTabPage2.Size = New System.Drawing.Size(685, 237)
        Me.UiTabPage2.TabIndex = 1
        Me.UiTabPage2.Text = "Packages (Cargo)"
        '
        'lnkMoreCargo
        '
        Me.lnkMoreCargo.BackColor = System.Drawing.Color.Transparent
        Me.lnkMoreCargo.Location = New System.Drawing.Point(555, 12)
        Me.lnkMoreCargo.Name = "lnkMoreCargo"
        Me.lnkMoreCargo.Size = New System.Drawing.Size(73, 65)
        Me.lnkMoreCargo.TabIndex = 95
        Me.lnkMoreCargo.TabStop = true
        Me.lnkMoreCargo.Text = "More Containers..."
        '
        'lblItemId
        '
        Me.lblItemId.AutoSize = true
        Me.lblItemId.Location = New System.Drawing.Point(7, 221)
        Me.lblItemId.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblItemId.Name = "lblItemId"
        Me.lblItemId.Size = New System.Drawing.Size(38, 13)
        Me.lblItemId.TabIndex = 94
        Me.lblItemId.Text = "ItemID"
        Me.lblItemId.Visible = false
        '
        'lvPackages
        '
        Me.lvPackages.BackColor = System.Drawing.Color.White
        Me.lvPackages.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader44, Me.ColumnHeader19, Me.ColumnHeader18})
        Me.lvPackages.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lvPackages.FullRowSelect = true
        Me.lvPackages.GridLines = true
        Me.lvPackages.HideSelection = false
        Me.lvPackages.Location = New System.Drawing.Point(3, 2)
        Me.lvPackages.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lvPackages.Name = "lvPackages"
        Me.lvPackages.Size = New System.Drawing.Size(544, 100)
        Me.lvPackages.TabIndex = 1
        Me.lvPackages.UseCompatibleStateImageBehavior = false
        Me.lvPackages.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Package Type"
        Me.ColumnHeader9.Width = 79
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Package Description"
        Me.ColumnHeader10.Width = 190
        '
        'ColumnHeader44
        '
        Me.ColumnHeader44.Text = "No."
        Me.ColumnHeader44.Width = 66
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "Status"
        Me.ColumnHeader19.Width = 91
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "Place of Delivery"
        Me.ColumnHeader18.Width = 112
        '
        'btnVehicleDetails
        '
        Me.btnVehicleDetails.BackColor = System.Drawing.Color.Transparent
        Me.btnVehicleDetails.Image = Nothing
        Me.btnVehicleDetails.Location = New System.Drawing.Point(327, 215)
        Me.btnVehicleDetails.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnVehicleDetails.Name = "btnVehicleDetails"
        Me.btnVehicleDetails.Size = New System.Drawing.Size(136, 19)
        Me.btnVehicleDetails.TabIndex = 93
        Me.btnVehicleDetails.Text = "&Vehicle Details"
        Me.btnVehicleDetails.UseVisualStyleBackColor = true
        Me.btnVehicleDetails.Visible = false
        Me.btnVehicleDetails.WordWrap = true
        '
        'lblPackageID
        '
        Me.lblPackageID.AutoSize = true
        Me.lblPackageID.Location = New System.Drawing.Point(119, 221)
        Me.lblPackageID.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPackageID.Name = "lblPackageID"
        Me.lblPackageID.Size = New System.Drawing.Size(26, 13)
        Me.lblPackageID.TabIndex = 60
        Me.lblPackageID.Text = "lblId"
        Me.lblPackageID.Visible = false
        '
        'lblVehicleCat
        '
        Me.lblVehicleCat.AutoSize = true
        Me.lblVehicleCat.Location = New System.Drawing.Point(69, 221)
        Me.lblVehicleCat.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblVehicleCat.Name = "lblVehicleCat"
        Me.lblVehicleCat.Size = New System.Drawing.Size(41, 13)
        Me.lblVehicleCat.TabIndex = 92
        Me.lblVehicleCat.Text = "vehCat"
        Me.lblVehicleCat.Visible = false
        '
        'lvItems
        '
        Me.lvItems.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lvItems.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader25, Me.ColumnHeader26})
        Me.lvItems.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lvItems.FullRowSelect = true
        Me.lvItems.GridLines = true
        Me.lvItems.HideSelection = false
        Me.lvItems.Location = New System.Drawing.Point(4, 108)
        Me.lvItems.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lvItems.Name = "lvItems"
        Me.lvItems.Size = New System.Drawing.Size(544, 101)
        Me.lvItems.TabIndex = 85
        Me.lvItems.UseCompatibleStateImageBehavior = false
        Me.lvItems.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Name"
        Me.ColumnHeader12.Width = 96
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "Description"
        Me.ColumnHeader13.Width = 175
        '
        'ColumnHeader25
        '
        Me.ColumnHeader25.Text = "Quantity"
        Me.ColumnHeader25.Width = 58
        '
        'ColumnHeader26
        '
        Me.ColumnHeader26.Text = "Item Category"
        Me.ColumnHeader26.Width = 123
        '
        'tabTracking
        '
        Me.tabTracking.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.tabTracking.Controls.Add(Me.lnkFreshHouseTracking)
        Me.tabTracking.Controls.Add(Me.lnkMasterReset)
        Me.tabTracking.Controls.Add(Me.lvMasterTracking)
        Me.tabTracking.Controls.Add(Me.pnlUnstuffWarehouse)
        Me.tabTracking.Controls.Add(Me.btnTrackCargo)
        Me.tabTracking.Controls.Add(Me.btnRefreshTrackList)
        Me.tabTracking.Controls.Add(Me.btnTrackHouse)
        Me.tabTracking.Controls.Add(Me.Label14)
        Me.tabTracking.Controls.Add(Me.lvTracking)
        Me.tabTracking.Controls.Add(Me.lblTrackingId)
        Me.tabTracking.Controls.Add(Me.lblMasterId)
        Me.tabTracking.Icon = CType(resources.GetObject("tabTracking.Icon"),System.Drawing.Icon)
        Me.tabTracking.Location = New System.Drawing.Point(1, 23)
        Me.tabTracking.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tabTracking.Name = "tabTracking"
        Me.tabTracking.Size = New System.Drawing.Size(685, 237)
        Me.tabTracking.TabIndex = 2
        Me.tabTracking.Text = "Job Tracking "
        '
        'lnkFreshHouseTracking
        '
        Me.lnkFreshHouseTracking.AutoSize = true
        Me.lnkFreshHouseTracking.BackColor = System.Drawing.Color.Transparent
        Me.lnkFreshHouseTracking.Location = New System.Drawing.Point(636, 3)
        Me.lnkFreshHouseTracking.Name = "lnkFreshHouseTracking"
        Me.lnkFreshHouseTracking.Size = New System.Drawing.Size(44, 13)
        Me.lnkFreshHouseTracking.TabIndex = 62
        Me.lnkFreshHouseTracking.TabStop = true
        Me.lnkFreshHouseTracking.Text = "Refresh"
        '
        'lnkMasterReset
        '
        Me.lnkMasterReset.Location = New System.Drawing.Point(295, 3)
        Me.lnkMasterReset.Name = "lnkMasterReset"
        Me.lnkMasterReset.Orientation = ComponentFactory.Krypton.Toolkit.VisualOrientation.Left
        Me.lnkMasterReset.Size = New System.Drawing.Size(20, 40)
        Me.lnkMasterReset.TabIndex = 61
        Me.lnkMasterReset.Values.Text = "Reset"
        Me.lnkMasterReset.Visible = false
        '
        'lvMasterTracking
        '
        Me.lvMasterTracking.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader38, Me.ColumnHeader43})
        Me.lvMasterTracking.FullRowSelect = true
        Me.lvMasterTracking.HideSelection = false
        Me.lvMasterTracking.Location = New System.Drawing.Point(7, 2)
        Me.lvMasterTracking.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lvMasterTracking.Name = "lvMasterTracking"
        Me.lvMasterTracking.Size = New System.Drawing.Size(286, 60)
        Me.lvMasterTracking.TabIndex = 11
        Me.lvMasterTracking.UseCompatibleStateImageBehavior = false
        Me.lvMasterTracking.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader38
        '
        Me.ColumnHeader38.Text = "Shipment Status"
        Me.ColumnHeader38.Width = 153
        '
        'ColumnHeader43
        '
        Me.ColumnHeader43.Text = "Date Entered"
        Me.ColumnHeader43.Width = 119
        '
        'pnlUnstuffWarehouse
        '
        Me.pnlUnstuffWarehouse.Controls.Add(Me.pnlChangeWarehouse)
        Me.pnlUnstuffWarehouse.Controls.Add(Me.lnkChangeWarehouse)
        Me.pnlUnstuffWarehouse.Controls.Add(Me.Label13)
        Me.pnlUnstuffWarehouse.Controls.Add(Me.lblWarehouse)
        Me.pnlUnstuffWarehouse.Location = New System.Drawing.Point(316, 3)
        Me.pnlUnstuffWarehouse.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.pnlUnstuffWarehouse.Name = "pnlUnstuffWarehouse"
        Me.pnlUnstuffWarehouse.PanelBackStyle = CType(22, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlUnstuffWarehouse.Size = New System.Drawing.Size(204, 21)
        Me.pnlUnstuffWarehouse.TabIndex = 10
        Me.pnlUnstuffWarehouse.Visible = false
        '
        'pnlChangeWarehouse
        '
        Me.pnlChangeWarehouse.Controls.Add(Me.KryptonLabel11)
        Me.pnlChangeWarehouse.Controls.Add(Me.lblChangeWarehouseError)
        Me.pnlChangeWarehouse.Controls.Add(Me.btnWarehouseCancel)
        Me.pnlChangeWarehouse.Controls.Add(Me.btnChangeWarehouse)
        Me.pnlChangeWarehouse.Controls.Add(Me.cboChangeWarehouse)
        Me.pnlChangeWarehouse.Location = New System.Drawing.Point(22, 2)
        Me.pnlChangeWarehouse.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.pnlChangeWarehouse.Name = "pnlChangeWarehouse"
        Me.pnlChangeWarehouse.PanelBackStyle = CType(62, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlChangeWarehouse.Size = New System.Drawing.Size(168, 84)
        Me.pnlChangeWarehouse.TabIndex = 1
        Me.pnlChangeWarehouse.Visible = false
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Location = New System.Drawing.Point(11, 3)
        Me.KryptonLabel11.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(114, 20)
        Me.KryptonLabel11.TabIndex = 61
        Me.KryptonLabel11.Values.Text = "Choose warehouse"
        '
        'lblChangeWarehouseError
        '
        Me.lblChangeWarehouseError.Location = New System.Drawing.Point(5, 49)
        Me.lblChangeWarehouseError.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblChangeWarehouseError.Name = "lblChangeWarehouseError"
        Me.lblChangeWarehouseError.Size = New System.Drawing.Size(37, 20)
        Me.lblChangeWarehouseError.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblChangeWarehouseError.TabIndex = 60
        Me.lblChangeWarehouseError.Values.Text = "Error"
        Me.lblChangeWarehouseError.Visible = false
        '
        'btnWarehouseCancel
        '
        Me.btnWarehouseCancel.Location = New System.Drawing.Point(118, 51)
        Me.btnWarehouseCancel.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnWarehouseCancel.Name = "btnWarehouseCancel"
        Me.btnWarehouseCancel.Size = New System.Drawing.Size(49, 25)
        Me.btnWarehouseCancel.TabIndex = 59
        Me.btnWarehouseCancel.Values.Text = "&Cancel"
        '
        'btnChangeWarehouse
        '
        Me.btnChangeWarehouse.Location = New System.Drawing.Point(61, 52)
        Me.btnChangeWarehouse.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnChangeWarehouse.Name = "btnChangeWarehouse"
        Me.btnChangeWarehouse.Size = New System.Drawing.Size(54, 23)
        Me.btnChangeWarehouse.TabIndex = 59
        Me.btnChangeWarehouse.Values.Text = "O&K"
        '
        'cboChangeWarehouse
        '
        Me.cboChangeWarehouse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboChangeWarehouse.FormattingEnabled = true
        Me.cboChangeWarehouse.Location = New System.Drawing.Point(12, 26)
        Me.cboChangeWarehouse.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cboChangeWarehouse.Name = "cboChangeWarehouse"
        Me.cboChangeWarehouse.Size = New System.Drawing.Size(150, 21)
        Me.cboChangeWarehouse.TabIndex = 58
        '
        'lnkChangeWarehouse
        '
        Me.lnkChangeWarehouse.Location = New System.Drawing.Point(118, 58)
        Me.lnkChangeWarehouse.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lnkChangeWarehouse.Name = "lnkChangeWarehouse"
        Me.lnkChangeWarehouse.Size = New System.Drawing.Size(52, 20)
        Me.lnkChangeWarehouse.TabIndex = 7
        Me.lnkChangeWarehouse.Values.Text = "Change"
        '
        'Label13
        '
        Me.Label13.AutoSize = true
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(4, 6)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(147, 18)
        Me.Label13.TabIndex = 5
        Me.Label13.Text = "Unstuff Warehouse:"
        '
        'lblWarehouse
        '
        Me.lblWarehouse.AutoSize = true
        Me.lblWarehouse.BackColor = System.Drawing.Color.Transparent
        Me.lblWarehouse.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblWarehouse.Location = New System.Drawing.Point(8, 28)
        Me.lblWarehouse.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblWarehouse.Name = "lblWarehouse"
        Me.lblWarehouse.Size = New System.Drawing.Size(69, 16)
        Me.lblWarehouse.TabIndex = 6
        Me.lblWarehouse.Text = "warehouse"
        '
        'btnTrackCargo
        '
        Me.btnTrackCargo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnTrackCargo.Location = New System.Drawing.Point(405, 208)
        Me.btnTrackCargo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnTrackCargo.Name = "btnTrackCargo"
        Me.btnTrackCargo.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.btnTrackCargo.Size = New System.Drawing.Size(215, 26)
        Me.btnTrackCargo.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnTrackCargo.TabIndex = 0
        Me.btnTrackCargo.Values.Text = "Clearing Processes / Activities."
        '
        'btnRefreshTrackList
        '
        Me.btnRefreshTrackList.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnRefreshTrackList.Location = New System.Drawing.Point(304, 208)
        Me.btnRefreshTrackList.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnRefreshTrackList.Name = "btnRefreshTrackList"
        Me.btnRefreshTrackList.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.btnRefreshTrackList.Size = New System.Drawing.Size(93, 26)
        Me.btnRefreshTrackList.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnRefreshTrackList.TabIndex = 0
        Me.btnRefreshTrackList.Values.Text = "Refresh List"
        '
        'btnTrackHouse
        '
        Me.btnTrackHouse.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.btnTrackHouse.Location = New System.Drawing.Point(198, 209)
        Me.btnTrackHouse.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.btnTrackHouse.Name = "btnTrackHouse"
        Me.btnTrackHouse.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.btnTrackHouse.Size = New System.Drawing.Size(95, 26)
        Me.btnTrackHouse.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnTrackHouse.TabIndex = 0
        Me.btnTrackHouse.Values.Text = "Trac&k  Events"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 5.5!)
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(1, 208)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(189, 26)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "CLICK ON UNSTUFFED INTO WAREHOUSE TO SEE THE WAREHOUSE"
        '
        'lvTracking
        '
        Me.lvTracking.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lvTracking.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader15, Me.ColumnHeader14, Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader49})
        Me.lvTracking.FullRowSelect = true
        Me.lvTracking.GridLines = true
        Me.lvTracking.HideSelection = false
        Me.lvTracking.Location = New System.Drawing.Point(7, 66)
        Me.lvTracking.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lvTracking.MultiSelect = false
        Me.lvTracking.Name = "lvTracking"
        Me.lvTracking.Size = New System.Drawing.Size(678, 139)
        Me.lvTracking.TabIndex = 4
        Me.lvTracking.UseCompatibleStateImageBehavior = false
        Me.lvTracking.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "Event Name"
        Me.ColumnHeader15.Width = 133
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Status/Number"
        Me.ColumnHeader14.Width = 119
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "Date"
        Me.ColumnHeader16.Width = 104
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "Details"
        Me.ColumnHeader17.Width = 216
        '
        'ColumnHeader49
        '
        Me.ColumnHeader49.Text = "Entered By"
        Me.ColumnHeader49.Width = 112
        '
        'lblTrackingId
        '
        Me.lblTrackingId.AutoSize = true
        Me.lblTrackingId.Location = New System.Drawing.Point(159, 213)
        Me.lblTrackingId.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblTrackingId.Name = "lblTrackingId"
        Me.lblTrackingId.Size = New System.Drawing.Size(68, 13)
        Me.lblTrackingId.TabIndex = 5
        Me.lblTrackingId.Text = "lblTrackingId"
        Me.lblTrackingId.Visible = false
        '
        'tabClientcharges
        '
        Me.tabClientcharges.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.tabClientcharges.Controls.Add(Me.pnlInvDetailsCurrency)
        Me.tabClientcharges.Controls.Add(Me.pnlCharges)
        Me.tabClientcharges.Controls.Add(Me.lblTotalOwedbyClient)
        Me.tabClientcharges.Controls.Add(Me.lblInvoiceID)
        Me.tabClientcharges.Controls.Add(Me.Label40)
        Me.tabClientcharges.Controls.Add(Me.Label39)
        Me.tabClientcharges.Controls.Add(Me.lsbxClients)
        Me.tabClientcharges.Controls.Add(Me.lblClientDeposit)
        Me.tabClientcharges.Controls.Add(Me.lblTotalDue)
        Me.tabClientcharges.Controls.Add(Me.Label37)
        Me.tabClientcharges.Controls.Add(Me.lvInvoices)
        Me.tabClientcharges.Controls.Add(Me.lblClientID)
        Me.tabClientcharges.Controls.Add(Me.lblMessage)
        Me.tabClientcharges.Controls.Add(Me.Label12)
        Me.tabClientcharges.Icon = CType(resources.GetObject("tabClientcharges.Icon"),System.Drawing.Icon)
        Me.tabClientcharges.Location = New System.Drawing.Point(1, 23)
        Me.tabClientcharges.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tabClientcharges.Name = "tabClientcharges"
        Me.tabClientcharges.Size = New System.Drawing.Size(685, 237)
        Me.tabClientcharges.TabIndex = 3
        Me.tabClientcharges.Text = "Charges"
        '
        'pnlInvDetailsCurrency
        '
        Me.pnlInvDetailsCurrency.Controls.Add(Me.lblCurrency)
        Me.pnlInvDetailsCurrency.Controls.Add(Me.lblRate)
        Me.pnlInvDetailsCurrency.Controls.Add(Me.lblRate1)
        Me.pnlInvDetailsCurrency.Controls.Add(Me.Label45)
        Me.pnlInvDetailsCurrency.Controls.Add(Me.Label46)
        Me.pnlInvDetailsCurrency.Controls.Add(Me.Label47)
        Me.pnlInvDetailsCurrency.Controls.Add(Me.txtInvoiceTax1)
        Me.pnlInvDetailsCurrency.Controls.Add(Me.txtTotalInvoiceAmount1)
        Me.pnlInvDetailsCurrency.Controls.Add(Me.txtInvoiceamount1)
        Me.pnlInvDetailsCurrency.Controls.Add(Me.lvInvDetCurrency)
        Me.pnlInvDetailsCurrency.Location = New System.Drawing.Point(4, 114)
        Me.pnlInvDetailsCurrency.Name = "pnlInvDetailsCurrency"
        Me.pnlInvDetailsCurrency.Size = New System.Drawing.Size(545, 119)
        Me.pnlInvDetailsCurrency.TabIndex = 93
        Me.pnlInvDetailsCurrency.Visible = false
        '
        'lblCurrency
        '
        Me.lblCurrency.AutoSize = true
        Me.lblCurrency.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblCurrency.ForeColor = System.Drawing.Color.Red
        Me.lblCurrency.Location = New System.Drawing.Point(4, 104)
        Me.lblCurrency.Name = "lblCurrency"
        Me.lblCurrency.Size = New System.Drawing.Size(13, 14)
        Me.lblCurrency.TabIndex = 107
        Me.lblCurrency.Text = "0"
        '
        'lblRate
        '
        Me.lblRate.AutoSize = true
        Me.lblRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblRate.ForeColor = System.Drawing.Color.Red
        Me.lblRate.Location = New System.Drawing.Point(71, 104)
        Me.lblRate.Name = "lblRate"
        Me.lblRate.Size = New System.Drawing.Size(13, 14)
        Me.lblRate.TabIndex = 107
        Me.lblRate.Text = "0"
        '
        'lblRate1
        '
        Me.lblRate1.AutoSize = true
        Me.lblRate1.Location = New System.Drawing.Point(35, 103)
        Me.lblRate1.Name = "lblRate1"
        Me.lblRate1.Size = New System.Drawing.Size(33, 13)
        Me.lblRate1.TabIndex = 107
        Me.lblRate1.Text = "Rate:"
        '
        'Label45
        '
        Me.Label45.AutoSize = true
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Location = New System.Drawing.Point(253, 101)
        Me.Label45.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(28, 13)
        Me.Label45.TabIndex = 105
        Me.Label45.Text = "Tax:"
        '
        'Label46
        '
        Me.Label46.AutoSize = true
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Location = New System.Drawing.Point(112, 101)
        Me.Label46.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(46, 13)
        Me.Label46.TabIndex = 104
        Me.Label46.Text = "Amount:"
        '
        'Label47
        '
        Me.Label47.AutoSize = true
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label47.Location = New System.Drawing.Point(374, 101)
        Me.Label47.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(83, 14)
        Me.Label47.TabIndex = 106
        Me.Label47.Text = "Total Amount:"
        '
        'txtInvoiceTax1
        '
        Me.txtInvoiceTax1.BackColor = System.Drawing.Color.White
        Me.txtInvoiceTax1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtInvoiceTax1.Location = New System.Drawing.Point(283, 101)
        Me.txtInvoiceTax1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtInvoiceTax1.Name = "txtInvoiceTax1"
        Me.txtInvoiceTax1.ReadOnly = true
        Me.txtInvoiceTax1.Size = New System.Drawing.Size(82, 13)
        Me.txtInvoiceTax1.TabIndex = 103
        '
        'txtTotalInvoiceAmount1
        '
        Me.txtTotalInvoiceAmount1.BackColor = System.Drawing.Color.White
        Me.txtTotalInvoiceAmount1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalInvoiceAmount1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtTotalInvoiceAmount1.Location = New System.Drawing.Point(465, 101)
        Me.txtTotalInvoiceAmount1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtTotalInvoiceAmount1.Name = "txtTotalInvoiceAmount1"
        Me.txtTotalInvoiceAmount1.ReadOnly = true
        Me.txtTotalInvoiceAmount1.Size = New System.Drawing.Size(71, 13)
        Me.txtTotalInvoiceAmount1.TabIndex = 102
        '
        'txtInvoiceamount1
        '
        Me.txtInvoiceamount1.BackColor = System.Drawing.Color.White
        Me.txtInvoiceamount1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtInvoiceamount1.Location = New System.Drawing.Point(160, 101)
        Me.txtInvoiceamount1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtInvoiceamount1.Name = "txtInvoiceamount1"
        Me.txtInvoiceamount1.ReadOnly = true
        Me.txtInvoiceamount1.Size = New System.Drawing.Size(68, 13)
        Me.txtInvoiceamount1.TabIndex = 101
        '
        'lvInvDetCurrency
        '
        Me.lvInvDetCurrency.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader42, Me.ColumnHeader45, Me.ColumnHeader46, Me.ColumnHeader47, Me.ColumnHeader48})
        Me.lvInvDetCurrency.FullRowSelect = true
        Me.lvInvDetCurrency.GridLines = true
        Me.lvInvDetCurrency.HideSelection = false
        Me.lvInvDetCurrency.Location = New System.Drawing.Point(3, 3)
        Me.lvInvDetCurrency.MultiSelect = false
        Me.lvInvDetCurrency.Name = "lvInvDetCurrency"
        Me.lvInvDetCurrency.Size = New System.Drawing.Size(526, 96)
        Me.lvInvDetCurrency.TabIndex = 88
        Me.lvInvDetCurrency.UseCompatibleStateImageBehavior = false
        Me.lvInvDetCurrency.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Charge Description"
        Me.ColumnHeader8.Width = 184
        '
        'ColumnHeader42
        '
        Me.ColumnHeader42.Text = "Rate"
        Me.ColumnHeader42.Width = 56
        '
        'ColumnHeader45
        '
        Me.ColumnHeader45.Text = "Qty / Measure"
        Me.ColumnHeader45.Width = 54
        '
        'ColumnHeader46
        '
        Me.ColumnHeader46.Text = "Charge Amount"
        Me.ColumnHeader46.Width = 90
        '
        'ColumnHeader47
        '
        Me.ColumnHeader47.Text = "Tax"
        Me.ColumnHeader47.Width = 53
        '
        'ColumnHeader48
        '
        Me.ColumnHeader48.Text = "Total Amount"
        Me.ColumnHeader48.Width = 80
        '
        'pnlCharges
        '
        Me.pnlCharges.Controls.Add(Me.Label11)
        Me.pnlCharges.Controls.Add(Me.Label3)
        Me.pnlCharges.Controls.Add(Me.Label4)
        Me.pnlCharges.Controls.Add(Me.txtInvoiceTax)
        Me.pnlCharges.Controls.Add(Me.txtTotalInvoiceAmount)
        Me.pnlCharges.Controls.Add(Me.txtInvoiceamount)
        Me.pnlCharges.Controls.Add(Me.Label21)
        Me.pnlCharges.Controls.Add(Me.Label19)
        Me.pnlCharges.Controls.Add(Me.lvCharges)
        Me.pnlCharges.Location = New System.Drawing.Point(2, 126)
        Me.pnlCharges.Name = "pnlCharges"
        Me.pnlCharges.Size = New System.Drawing.Size(541, 110)
        Me.pnlCharges.TabIndex = 94
        '
        'Label11
        '
        Me.Label11.AutoSize = true
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(171, 94)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(28, 13)
        Me.Label11.TabIndex = 105
        Me.Label11.Text = "Tax:"
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(37, 94)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 104
        Me.Label3.Text = "Amount:"
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(294, 94)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 13)
        Me.Label4.TabIndex = 106
        Me.Label4.Text = "Total Amount:"
        '
        'txtInvoiceTax
        '
        Me.txtInvoiceTax.BackColor = System.Drawing.Color.White
        Me.txtInvoiceTax.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtInvoiceTax.Location = New System.Drawing.Point(201, 94)
        Me.txtInvoiceTax.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtInvoiceTax.Name = "txtInvoiceTax"
        Me.txtInvoiceTax.ReadOnly = true
        Me.txtInvoiceTax.Size = New System.Drawing.Size(82, 13)
        Me.txtInvoiceTax.TabIndex = 103
        '
        'txtTotalInvoiceAmount
        '
        Me.txtTotalInvoiceAmount.BackColor = System.Drawing.Color.White
        Me.txtTotalInvoiceAmount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTotalInvoiceAmount.Location = New System.Drawing.Point(369, 94)
        Me.txtTotalInvoiceAmount.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtTotalInvoiceAmount.Name = "txtTotalInvoiceAmount"
        Me.txtTotalInvoiceAmount.ReadOnly = true
        Me.txtTotalInvoiceAmount.Size = New System.Drawing.Size(71, 13)
        Me.txtTotalInvoiceAmount.TabIndex = 102
        '
        'txtInvoiceamount
        '
        Me.txtInvoiceamount.BackColor = System.Drawing.Color.White
        Me.txtInvoiceamount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtInvoiceamount.Location = New System.Drawing.Point(85, 94)
        Me.txtInvoiceamount.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtInvoiceamount.Name = "txtInvoiceamount"
        Me.txtInvoiceamount.ReadOnly = true
        Me.txtInvoiceamount.Size = New System.Drawing.Size(68, 13)
        Me.txtInvoiceamount.TabIndex = 101
        '
        'Label21
        '
        Me.Label21.AutoSize = true
        Me.Label21.Location = New System.Drawing.Point(445, 9)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(90, 13)
        Me.Label21.TabIndex = 89
        Me.Label21.Text = "OPEN INVOICES"
        '
        'Label19
        '
        Me.Label19.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label19.Location = New System.Drawing.Point(445, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(83, 67)
        Me.Label19.TabIndex = 88
        Me.Label19.Text = "Click on an invoice to show the details"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'lvCharges
        '
        Me.lvCharges.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvCharges.GridLines = true
        Me.lvCharges.HideSelection = false
        Me.lvCharges.Location = New System.Drawing.Point(7, 5)
        Me.lvCharges.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lvCharges.Name = "lvCharges"
        Me.lvCharges.Size = New System.Drawing.Size(429, 88)
        Me.lvCharges.TabIndex = 10
        Me.lvCharges.UseCompatibleStateImageBehavior = false
        Me.lvCharges.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Charge Description"
        Me.ColumnHeader1.Width = 153
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Charge"
        Me.ColumnHeader2.Width = 102
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Tax"
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Total Charge"
        Me.ColumnHeader4.Width = 87
        '
        'lblTotalOwedbyClient
        '
        Me.lblTotalOwedbyClient.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblTotalOwedbyClient.ForeColor = System.Drawing.Color.Red
        Me.lblTotalOwedbyClient.Location = New System.Drawing.Point(412, 95)
        Me.lblTotalOwedbyClient.Name = "lblTotalOwedbyClient"
        Me.lblTotalOwedbyClient.Size = New System.Drawing.Size(131, 17)
        Me.lblTotalOwedbyClient.TabIndex = 92
        Me.lblTotalOwedbyClient.Text = "0"
        '
        'lblInvoiceID
        '
        Me.lblInvoiceID.AutoSize = true
        Me.lblInvoiceID.Location = New System.Drawing.Point(508, 215)
        Me.lblInvoiceID.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblInvoiceID.Name = "lblInvoiceID"
        Me.lblInvoiceID.Size = New System.Drawing.Size(43, 13)
        Me.lblInvoiceID.TabIndex = 86
        Me.lblInvoiceID.Text = "lblInvID"
        Me.lblInvoiceID.Visible = false
        '
        'Label40
        '
        Me.Label40.AutoSize = true
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label40.Location = New System.Drawing.Point(167, 95)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(52, 14)
        Me.Label40.TabIndex = 91
        Me.Label40.Text = "Deposit:"
        '
        'Label39
        '
        Me.Label39.AutoSize = true
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label39.Location = New System.Drawing.Point(4, 95)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(52, 14)
        Me.Label39.TabIndex = 90
        Me.Label39.Text = "Inv. Due:"
        '
        'lsbxClients
        '
        Me.lsbxClients.FormattingEnabled = true
        Me.lsbxClients.ItemHeight = 14
        Me.lsbxClients.Location = New System.Drawing.Point(476, 200)
        Me.lsbxClients.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lsbxClients.Name = "lsbxClients"
        Me.lsbxClients.Size = New System.Drawing.Size(22, 18)
        Me.lsbxClients.TabIndex = 17
        Me.lsbxClients.Visible = false
        '
        'lblClientDeposit
        '
        Me.lblClientDeposit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblClientDeposit.ForeColor = System.Drawing.Color.Red
        Me.lblClientDeposit.Location = New System.Drawing.Point(223, 95)
        Me.lblClientDeposit.Name = "lblClientDeposit"
        Me.lblClientDeposit.Size = New System.Drawing.Size(113, 17)
        Me.lblClientDeposit.TabIndex = 89
        Me.lblClientDeposit.Text = "0"
        '
        'lblTotalDue
        '
        Me.lblTotalDue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblTotalDue.ForeColor = System.Drawing.Color.Red
        Me.lblTotalDue.Location = New System.Drawing.Point(63, 95)
        Me.lblTotalDue.Name = "lblTotalDue"
        Me.lblTotalDue.Size = New System.Drawing.Size(96, 17)
        Me.lblTotalDue.TabIndex = 88
        Me.lblTotalDue.Text = "0"
        '
        'Label37
        '
        Me.Label37.AutoSize = true
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label37.Location = New System.Drawing.Point(349, 95)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(59, 14)
        Me.Label37.TabIndex = 88
        Me.Label37.Text = "Curr. Bal.:"
        '
        'lvInvoices
        '
        Me.lvInvoices.BackColor = System.Drawing.Color.White
        Me.lvInvoices.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader54, Me.ColumnHeader5, Me.ColumnHeader29, Me.ColumnHeader30, Me.ColumnHeader31, Me.ColumnHeader32, Me.ColumnHeader11})
        Me.lvInvoices.FullRowSelect = true
        Me.lvInvoices.GridLines = true
        Me.lvInvoices.HideSelection = false
        Me.lvInvoices.Location = New System.Drawing.Point(0, 2)
        Me.lvInvoices.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lvInvoices.MultiSelect = false
        Me.lvInvoices.Name = "lvInvoices"
        Me.lvInvoices.Size = New System.Drawing.Size(678, 90)
        Me.lvInvoices.TabIndex = 74
        Me.lvInvoices.UseCompatibleStateImageBehavior = false
        Me.lvInvoices.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader54
        '
        Me.ColumnHeader54.Text = "Curr"
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Invoice Number"
        Me.ColumnHeader5.Width = 107
        '
        'ColumnHeader29
        '
        Me.ColumnHeader29.Text = "Amount"
        Me.ColumnHeader29.Width = 76
        '
        'ColumnHeader30
        '
        Me.ColumnHeader30.Text = "Amount Due"
        Me.ColumnHeader30.Width = 81
        '
        'ColumnHeader31
        '
        Me.ColumnHeader31.Text = "Total Paid"
        Me.ColumnHeader31.Width = 69
        '
        'ColumnHeader32
        '
        Me.ColumnHeader32.Text = "Invoice Date"
        Me.ColumnHeader32.Width = 104
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "H BL"
        Me.ColumnHeader11.Width = 133
        '
        'lblClientID
        '
        Me.lblClientID.AutoSize = true
        Me.lblClientID.BackColor = System.Drawing.Color.Transparent
        Me.lblClientID.Location = New System.Drawing.Point(452, 218)
        Me.lblClientID.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblClientID.Name = "lblClientID"
        Me.lblClientID.Size = New System.Drawing.Size(54, 13)
        Me.lblClientID.TabIndex = 19
        Me.lblClientID.Text = "lblClientID"
        Me.lblClientID.Visible = false
        '
        'lblMessage
        '
        Me.lblMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblMessage.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(193, 5)
        Me.lblMessage.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(485, 17)
        Me.lblMessage.TabIndex = 18
        '
        'Label12
        '
        Me.Label12.AutoSize = true
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label12.Location = New System.Drawing.Point(398, 216)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(46, 15)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "Clients"
        Me.Label12.Visible = false
        '
        'tabMasterExpenses
        '
        Me.tabMasterExpenses.Controls.Add(Me.lnkNewExpense)
        Me.tabMasterExpenses.Controls.Add(Me.pnlIncome)
        Me.tabMasterExpenses.Controls.Add(Me.rbShippingline)
        Me.tabMasterExpenses.Controls.Add(Me.rbAgents)
        Me.tabMasterExpenses.Controls.Add(Me.lvMasterCharges)
        Me.tabMasterExpenses.Icon = CType(resources.GetObject("tabMasterExpenses.Icon"),System.Drawing.Icon)
        Me.tabMasterExpenses.Location = New System.Drawing.Point(1, 23)
        Me.tabMasterExpenses.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.tabMasterExpenses.Name = "tabMasterExpenses"
        Me.tabMasterExpenses.Size = New System.Drawing.Size(685, 237)
        Me.tabMasterExpenses.TabIndex = 4
        Me.tabMasterExpenses.Text = "Disbursements"
        '
        'lnkNewExpense
        '
        Me.lnkNewExpense.LinkBehavior = ComponentFactory.Krypton.Toolkit.KryptonLinkBehavior.HoverUnderline
        Me.lnkNewExpense.Location = New System.Drawing.Point(360, 3)
        Me.lnkNewExpense.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lnkNewExpense.Name = "lnkNewExpense"
        Me.lnkNewExpense.OverrideVisited.ShortText.Color1 = System.Drawing.Color.Blue
        Me.lnkNewExpense.OverrideVisited.ShortText.Color2 = System.Drawing.Color.Blue
        Me.lnkNewExpense.Size = New System.Drawing.Size(114, 20)
        Me.lnkNewExpense.TabIndex = 9
        Me.lnkNewExpense.Values.Text = "New Disbursement"
        '
        'pnlIncome
        '
        Me.pnlIncome.Controls.Add(Me.lblTotalUnpaidInvoices)
        Me.pnlIncome.Controls.Add(Me.KryptonPanel5)
        Me.pnlIncome.Controls.Add(Me.lblProfit)
        Me.pnlIncome.Controls.Add(Me.lblNoOfInvoices)
        Me.pnlIncome.Controls.Add(Me.lblTotalInvoiceTax)
        Me.pnlIncome.Controls.Add(Me.lblForwarderdeposit)
        Me.pnlIncome.Controls.Add(Me.lblTotalDiscount)
        Me.pnlIncome.Controls.Add(Me.lblTotalIncome)
        Me.pnlIncome.Controls.Add(Me.lblCompanyRefund)
        Me.pnlIncome.Controls.Add(Me.lblClientRefund)
        Me.pnlIncome.Controls.Add(Me.lblNoOfHouses)
        Me.pnlIncome.Controls.Add(Me.lblTotalExpenses)
        Me.pnlIncome.Controls.Add(Me.KryptonLabel9)
        Me.pnlIncome.Controls.Add(Me.KryptonPanel4)
        Me.pnlIncome.Controls.Add(Me.KryptonLabel7)
        Me.pnlIncome.Controls.Add(Me.KryptonLabel13)
        Me.pnlIncome.Controls.Add(Me.lblLabelFordwDep)
        Me.pnlIncome.Controls.Add(Me.KryptonLabel16)
        Me.pnlIncome.Controls.Add(Me.KryptonLabel6)
        Me.pnlIncome.Controls.Add(Me.KryptonLabel8)
        Me.pnlIncome.Controls.Add(Me.KryptonLabel17)
        Me.pnlIncome.Controls.Add(Me.KryptonLabel10)
        Me.pnlIncome.Controls.Add(Me.KryptonLabel5)
        Me.pnlIncome.Controls.Add(Me.KryptonLabel4)
        Me.pnlIncome.Location = New System.Drawing.Point(4, 124)
        Me.pnlIncome.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.pnlIncome.Name = "pnlIncome"
        Me.pnlIncome.PanelBackStyle = CType(71, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlIncome.Size = New System.Drawing.Size(497, 110)
        Me.pnlIncome.TabIndex = 8
        '
        'lblTotalUnpaidInvoices
        '
        Me.lblTotalUnpaidInvoices.Location = New System.Drawing.Point(400, 90)
        Me.lblTotalUnpaidInvoices.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblTotalUnpaidInvoices.Name = "lblTotalUnpaidInvoices"
        Me.lblTotalUnpaidInvoices.Size = New System.Drawing.Size(15, 14)
        Me.lblTotalUnpaidInvoices.StateNormal.ShortText.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblTotalUnpaidInvoices.TabIndex = 6
        Me.lblTotalUnpaidInvoices.Values.Text = "0"
        '
        'KryptonPanel5
        '
        Me.KryptonPanel5.Location = New System.Drawing.Point(492, 2)
        Me.KryptonPanel5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.KryptonPanel5.Name = "KryptonPanel5"
        Me.KryptonPanel5.Size = New System.Drawing.Size(2, 100)
        Me.KryptonPanel5.TabIndex = 7
        '
        'lblProfit
        '
        Me.lblProfit.Location = New System.Drawing.Point(153, 91)
        Me.lblProfit.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblProfit.Name = "lblProfit"
        Me.lblProfit.Size = New System.Drawing.Size(15, 14)
        Me.lblProfit.StateNormal.ShortText.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblProfit.TabIndex = 6
        Me.lblProfit.Values.Text = "0"
        '
        'lblNoOfInvoices
        '
        Me.lblNoOfInvoices.Location = New System.Drawing.Point(400, 69)
        Me.lblNoOfInvoices.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblNoOfInvoices.Name = "lblNoOfInvoices"
        Me.lblNoOfInvoices.Size = New System.Drawing.Size(15, 14)
        Me.lblNoOfInvoices.StateNormal.ShortText.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblNoOfInvoices.TabIndex = 6
        Me.lblNoOfInvoices.Values.Text = "0"
        '
        'lblTotalInvoiceTax
        '
        Me.lblTotalInvoiceTax.Location = New System.Drawing.Point(153, 74)
        Me.lblTotalInvoiceTax.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblTotalInvoiceTax.Name = "lblTotalInvoiceTax"
        Me.lblTotalInvoiceTax.Size = New System.Drawing.Size(15, 14)
        Me.lblTotalInvoiceTax.StateNormal.ShortText.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblTotalInvoiceTax.TabIndex = 6
        Me.lblTotalInvoiceTax.Values.Text = "0"
        '
        'lblForwarderdeposit
        '
        Me.lblForwarderdeposit.Location = New System.Drawing.Point(153, 24)
        Me.lblForwarderdeposit.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblForwarderdeposit.Name = "lblForwarderdeposit"
        Me.lblForwarderdeposit.Size = New System.Drawing.Size(15, 14)
        Me.lblForwarderdeposit.StateNormal.ShortText.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblForwarderdeposit.TabIndex = 6
        Me.lblForwarderdeposit.Values.Text = "0"
        '
        'lblTotalDiscount
        '
        Me.lblTotalDiscount.Location = New System.Drawing.Point(153, 59)
        Me.lblTotalDiscount.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblTotalDiscount.Name = "lblTotalDiscount"
        Me.lblTotalDiscount.Size = New System.Drawing.Size(15, 14)
        Me.lblTotalDiscount.StateNormal.ShortText.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblTotalDiscount.TabIndex = 6
        Me.lblTotalDiscount.Values.Text = "0"
        '
        'lblTotalIncome
        '
        Me.lblTotalIncome.Location = New System.Drawing.Point(153, 41)
        Me.lblTotalIncome.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblTotalIncome.Name = "lblTotalIncome"
        Me.lblTotalIncome.Size = New System.Drawing.Size(15, 14)
        Me.lblTotalIncome.StateNormal.ShortText.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblTotalIncome.TabIndex = 6
        Me.lblTotalIncome.Values.Text = "0"
        '
        'lblCompanyRefund
        '
        Me.lblCompanyRefund.Location = New System.Drawing.Point(400, 9)
        Me.lblCompanyRefund.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblCompanyRefund.Name = "lblCompanyRefund"
        Me.lblCompanyRefund.Size = New System.Drawing.Size(15, 14)
        Me.lblCompanyRefund.StateNormal.ShortText.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblCompanyRefund.TabIndex = 6
        Me.lblCompanyRefund.Values.Text = "0"
        Me.lblCompanyRefund.Visible = false
        '
        'lblClientRefund
        '
        Me.lblClientRefund.Location = New System.Drawing.Point(400, 29)
        Me.lblClientRefund.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblClientRefund.Name = "lblClientRefund"
        Me.lblClientRefund.Size = New System.Drawing.Size(15, 14)
        Me.lblClientRefund.StateNormal.ShortText.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblClientRefund.TabIndex = 6
        Me.lblClientRefund.Values.Text = "0"
        '
        'lblNoOfHouses
        '
        Me.lblNoOfHouses.Location = New System.Drawing.Point(400, 49)
        Me.lblNoOfHouses.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblNoOfHouses.Name = "lblNoOfHouses"
        Me.lblNoOfHouses.Size = New System.Drawing.Size(15, 14)
        Me.lblNoOfHouses.StateNormal.ShortText.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblNoOfHouses.TabIndex = 6
        Me.lblNoOfHouses.Values.Text = "0"
        '
        'lblTotalExpenses
        '
        Me.lblTotalExpenses.Location = New System.Drawing.Point(153, 4)
        Me.lblTotalExpenses.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblTotalExpenses.Name = "lblTotalExpenses"
        Me.lblTotalExpenses.Size = New System.Drawing.Size(15, 14)
        Me.lblTotalExpenses.StateNormal.ShortText.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblTotalExpenses.TabIndex = 6
        Me.lblTotalExpenses.Values.Text = "0"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(290, 90)
        Me.KryptonLabel9.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(101, 14)
        Me.KryptonLabel9.StateNormal.ShortText.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KryptonLabel9.TabIndex = 5
        Me.KryptonLabel9.Values.Text = "Total Unpaid Invoices:"
        '
        'KryptonPanel4
        '
        Me.KryptonPanel4.Location = New System.Drawing.Point(236, 2)
        Me.KryptonPanel4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.KryptonPanel4.Name = "KryptonPanel4"
        Me.KryptonPanel4.Size = New System.Drawing.Size(2, 100)
        Me.KryptonPanel4.TabIndex = 4
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(80, 91)
        Me.KryptonLabel7.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(72, 14)
        Me.KryptonLabel7.StateNormal.ShortText.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KryptonLabel7.TabIndex = 3
        Me.KryptonLabel7.Values.Text = "Profit / Income:"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Location = New System.Drawing.Point(11, 74)
        Me.KryptonLabel13.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(141, 14)
        Me.KryptonLabel13.StateNormal.ShortText.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KryptonLabel13.TabIndex = 2
        Me.KryptonLabel13.Values.Text = "Total Taxes on Invoices Raised:"
        '
        'lblLabelFordwDep
        '
        Me.lblLabelFordwDep.Location = New System.Drawing.Point(64, 24)
        Me.lblLabelFordwDep.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lblLabelFordwDep.Name = "lblLabelFordwDep"
        Me.lblLabelFordwDep.Size = New System.Drawing.Size(88, 14)
        Me.lblLabelFordwDep.StateNormal.ShortText.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblLabelFordwDep.TabIndex = 2
        Me.lblLabelFordwDep.Values.Text = "Forwarder Deposit:"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Location = New System.Drawing.Point(81, 59)
        Me.KryptonLabel16.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(71, 14)
        Me.KryptonLabel16.StateNormal.ShortText.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KryptonLabel16.TabIndex = 2
        Me.KryptonLabel16.Values.Text = "Total Discount:"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(53, 41)
        Me.KryptonLabel6.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(99, 14)
        Me.KryptonLabel6.StateNormal.ShortText.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KryptonLabel6.TabIndex = 2
        Me.KryptonLabel6.Values.Text = "Total Invoice Amount:"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(242, 69)
        Me.KryptonLabel8.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(145, 14)
        Me.KryptonLabel8.StateNormal.ShortText.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KryptonLabel8.TabIndex = 1
        Me.KryptonLabel8.Values.Text = "No. of Invoices (Houses) Raised:"
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Location = New System.Drawing.Point(276, 8)
        Me.KryptonLabel17.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(115, 14)
        Me.KryptonLabel17.StateNormal.ShortText.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KryptonLabel17.TabIndex = 1
        Me.KryptonLabel17.Values.Text = "Refunds from companies:"
        Me.KryptonLabel17.Visible = false
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(309, 28)
        Me.KryptonLabel10.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(83, 14)
        Me.KryptonLabel10.StateNormal.ShortText.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KryptonLabel10.TabIndex = 1
        Me.KryptonLabel10.Values.Text = "Refund to Clients:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(320, 48)
        Me.KryptonLabel5.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(71, 14)
        Me.KryptonLabel5.StateNormal.ShortText.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KryptonLabel5.TabIndex = 1
        Me.KryptonLabel5.Values.Text = "No. of Houses:"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(55, 4)
        Me.KryptonLabel4.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(97, 14)
        Me.KryptonLabel4.StateCommon.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KryptonLabel4.StateCommon.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonLabel4.StateNormal.ShortText.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.KryptonLabel4.TabIndex = 0
        Me.KryptonLabel4.Values.Text = "Total Disbursements:"
        '
        'rbShippingline
        '
        Me.rbShippingline.AutoSize = true
        Me.rbShippingline.BackColor = System.Drawing.Color.Transparent
        Me.rbShippingline.Checked = true
        Me.rbShippingline.Location = New System.Drawing.Point(4, 7)
        Me.rbShippingline.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.rbShippingline.Name = "rbShippingline"
        Me.rbShippingline.Size = New System.Drawing.Size(95, 18)
        Me.rbShippingline.TabIndex = 7
        Me.rbShippingline.TabStop = true
        Me.rbShippingline.Text = "Shipping Lines"
        Me.rbShippingline.UseVisualStyleBackColor = false
        Me.rbShippingline.Visible = false
        '
        'rbAgents
        '
        Me.rbAgents.AutoSize = true
        Me.rbAgents.BackColor = System.Drawing.Color.Transparent
        Me.rbAgents.Location = New System.Drawing.Point(144, 7)
        Me.rbAgents.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.rbAgents.Name = "rbAgents"
        Me.rbAgents.Size = New System.Drawing.Size(187, 18)
        Me.rbAgents.TabIndex = 6
        Me.rbAgents.TabStop = true
        Me.rbAgents.Text = "Shipping Agents / Other Agencies"
        Me.rbAgents.UseVisualStyleBackColor = false
        Me.rbAgents.Visible = false
        '
        'lvMasterCharges
        '
        Me.lvMasterCharges.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader37, Me.ColumnHeader39, Me.ColumnHeader40, Me.ColumnHeader41})
        Me.lvMasterCharges.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lvMasterCharges.FullRowSelect = true
        Me.lvMasterCharges.GridLines = true
        Me.lvMasterCharges.HideSelection = false
        Me.lvMasterCharges.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.lvMasterCharges.Location = New System.Drawing.Point(3, 25)
        Me.lvMasterCharges.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lvMasterCharges.MultiSelect = false
        Me.lvMasterCharges.Name = "lvMasterCharges"
        Me.lvMasterCharges.Size = New System.Drawing.Size(502, 95)
        Me.lvMasterCharges.TabIndex = 2
        Me.lvMasterCharges.UseCompatibleStateImageBehavior = false
        Me.lvMasterCharges.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader37
        '
        Me.ColumnHeader37.Text = "Invoice"
        Me.ColumnHeader37.Width = 76
        '
        'ColumnHeader39
        '
        Me.ColumnHeader39.Text = "Vendor"
        Me.ColumnHeader39.Width = 219
        '
        'ColumnHeader40
        '
        Me.ColumnHeader40.Text = "Bill Date"
        Me.ColumnHeader40.Width = 89
        '
        'ColumnHeader41
        '
        Me.ColumnHeader41.Text = "Invoice Amount"
        Me.ColumnHeader41.Width = 105
        '
        'UiTabPage4
        '
        Me.UiTabPage4.Controls.Add(Me.chkbxAllAgents)
        Me.UiTabPage4.Controls.Add(Me.lblContainersTransitImports)
        Me.UiTabPage4.Controls.Add(Me.lblContainersTransitExports)
        Me.UiTabPage4.Controls.Add(Me.lblTransitContainers)
        Me.UiTabPage4.Controls.Add(Me.lblShipmentImports)
        Me.UiTabPage4.Controls.Add(Me.lblShipmentExports)
        Me.UiTabPage4.Controls.Add(Me.lblShipmentTransitImports)
        Me.UiTabPage4.Controls.Add(Me.lblNoShipment)
        Me.UiTabPage4.Controls.Add(Me.lblShipmentTransitExports)
        Me.UiTabPage4.Controls.Add(Me.lblContainersImports)
        Me.UiTabPage4.Controls.Add(Me.lblTransitShipment)
        Me.UiTabPage4.Controls.Add(Me.lblContainersExports)
        Me.UiTabPage4.Controls.Add(Me.lblContainersSent)
        Me.UiTabPage4.Controls.Add(Me.Label36)
        Me.UiTabPage4.Controls.Add(Me.Label28)
        Me.UiTabPage4.Controls.Add(Me.Label27)
        Me.UiTabPage4.Controls.Add(Me.Label35)
        Me.UiTabPage4.Controls.Add(Me.Label31)
        Me.UiTabPage4.Controls.Add(Me.Label34)
        Me.UiTabPage4.Controls.Add(Me.Label29)
        Me.UiTabPage4.Controls.Add(Me.Label33)
        Me.UiTabPage4.Controls.Add(Me.Label30)
        Me.UiTabPage4.Controls.Add(Me.btnForwarderRefresh)
        Me.UiTabPage4.Controls.Add(Me.Label32)
        Me.UiTabPage4.Controls.Add(Me.Label25)
        Me.UiTabPage4.Controls.Add(Me.cboForwarders)
        Me.UiTabPage4.Controls.Add(Me.cboFDates)
        Me.UiTabPage4.Controls.Add(Me.dtpFdateto)
        Me.UiTabPage4.Controls.Add(Me.dtpFdatefrom)
        Me.UiTabPage4.Location = New System.Drawing.Point(1, 23)
        Me.UiTabPage4.Name = "UiTabPage4"
        Me.UiTabPage4.Size = New System.Drawing.Size(685, 237)
        Me.UiTabPage4.TabIndex = 5
        Me.UiTabPage4.Text = "Forwarder Shipment"
        '
        'chkbxAllAgents
        '
        Me.chkbxAllAgents.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxAllAgents.Location = New System.Drawing.Point(462, 7)
        Me.chkbxAllAgents.Name = "chkbxAllAgents"
        Me.chkbxAllAgents.Size = New System.Drawing.Size(79, 20)
        Me.chkbxAllAgents.TabIndex = 68
        Me.chkbxAllAgents.Text = "All Agents"
        Me.chkbxAllAgents.Values.Text = "All Agents"
        '
        'lblContainersTransitImports
        '
        Me.lblContainersTransitImports.AutoSize = true
        Me.lblContainersTransitImports.BackColor = System.Drawing.Color.Transparent
        Me.lblContainersTransitImports.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblContainersTransitImports.Location = New System.Drawing.Point(262, 212)
        Me.lblContainersTransitImports.Name = "lblContainersTransitImports"
        Me.lblContainersTransitImports.Size = New System.Drawing.Size(14, 15)
        Me.lblContainersTransitImports.TabIndex = 61
        Me.lblContainersTransitImports.Text = "0"
        '
        'lblContainersTransitExports
        '
        Me.lblContainersTransitExports.AutoSize = true
        Me.lblContainersTransitExports.BackColor = System.Drawing.Color.Transparent
        Me.lblContainersTransitExports.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblContainersTransitExports.Location = New System.Drawing.Point(342, 212)
        Me.lblContainersTransitExports.Name = "lblContainersTransitExports"
        Me.lblContainersTransitExports.Size = New System.Drawing.Size(14, 15)
        Me.lblContainersTransitExports.TabIndex = 61
        Me.lblContainersTransitExports.Text = "0"
        '
        'lblTransitContainers
        '
        Me.lblTransitContainers.AutoSize = true
        Me.lblTransitContainers.BackColor = System.Drawing.Color.Transparent
        Me.lblTransitContainers.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblTransitContainers.Location = New System.Drawing.Point(428, 212)
        Me.lblTransitContainers.Name = "lblTransitContainers"
        Me.lblTransitContainers.Size = New System.Drawing.Size(14, 15)
        Me.lblTransitContainers.TabIndex = 61
        Me.lblTransitContainers.Text = "0"
        '
        'lblShipmentImports
        '
        Me.lblShipmentImports.AutoSize = true
        Me.lblShipmentImports.BackColor = System.Drawing.Color.Transparent
        Me.lblShipmentImports.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblShipmentImports.Location = New System.Drawing.Point(262, 146)
        Me.lblShipmentImports.Name = "lblShipmentImports"
        Me.lblShipmentImports.Size = New System.Drawing.Size(14, 15)
        Me.lblShipmentImports.TabIndex = 61
        Me.lblShipmentImports.Text = "0"
        '
        'lblShipmentExports
        '
        Me.lblShipmentExports.AutoSize = true
        Me.lblShipmentExports.BackColor = System.Drawing.Color.Transparent
        Me.lblShipmentExports.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblShipmentExports.Location = New System.Drawing.Point(342, 146)
        Me.lblShipmentExports.Name = "lblShipmentExports"
        Me.lblShipmentExports.Size = New System.Drawing.Size(14, 15)
        Me.lblShipmentExports.TabIndex = 61
        Me.lblShipmentExports.Text = "0"
        '
        'lblShipmentTransitImports
        '
        Me.lblShipmentTransitImports.AutoSize = true
        Me.lblShipmentTransitImports.BackColor = System.Drawing.Color.Transparent
        Me.lblShipmentTransitImports.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblShipmentTransitImports.Location = New System.Drawing.Point(262, 191)
        Me.lblShipmentTransitImports.Name = "lblShipmentTransitImports"
        Me.lblShipmentTransitImports.Size = New System.Drawing.Size(14, 15)
        Me.lblShipmentTransitImports.TabIndex = 61
        Me.lblShipmentTransitImports.Text = "0"
        '
        'lblNoShipment
        '
        Me.lblNoShipment.AutoSize = true
        Me.lblNoShipment.BackColor = System.Drawing.Color.Transparent
        Me.lblNoShipment.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblNoShipment.Location = New System.Drawing.Point(428, 146)
        Me.lblNoShipment.Name = "lblNoShipment"
        Me.lblNoShipment.Size = New System.Drawing.Size(14, 15)
        Me.lblNoShipment.TabIndex = 61
        Me.lblNoShipment.Text = "0"
        '
        'lblShipmentTransitExports
        '
        Me.lblShipmentTransitExports.AutoSize = true
        Me.lblShipmentTransitExports.BackColor = System.Drawing.Color.Transparent
        Me.lblShipmentTransitExports.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblShipmentTransitExports.Location = New System.Drawing.Point(342, 191)
        Me.lblShipmentTransitExports.Name = "lblShipmentTransitExports"
        Me.lblShipmentTransitExports.Size = New System.Drawing.Size(14, 15)
        Me.lblShipmentTransitExports.TabIndex = 61
        Me.lblShipmentTransitExports.Text = "0"
        '
        'lblContainersImports
        '
        Me.lblContainersImports.AutoSize = true
        Me.lblContainersImports.BackColor = System.Drawing.Color.Transparent
        Me.lblContainersImports.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblContainersImports.Location = New System.Drawing.Point(262, 168)
        Me.lblContainersImports.Name = "lblContainersImports"
        Me.lblContainersImports.Size = New System.Drawing.Size(14, 15)
        Me.lblContainersImports.TabIndex = 61
        Me.lblContainersImports.Text = "0"
        '
        'lblTransitShipment
        '
        Me.lblTransitShipment.AutoSize = true
        Me.lblTransitShipment.BackColor = System.Drawing.Color.Transparent
        Me.lblTransitShipment.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblTransitShipment.Location = New System.Drawing.Point(428, 191)
        Me.lblTransitShipment.Name = "lblTransitShipment"
        Me.lblTransitShipment.Size = New System.Drawing.Size(14, 15)
        Me.lblTransitShipment.TabIndex = 61
        Me.lblTransitShipment.Text = "0"
        '
        'lblContainersExports
        '
        Me.lblContainersExports.AutoSize = true
        Me.lblContainersExports.BackColor = System.Drawing.Color.Transparent
        Me.lblContainersExports.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblContainersExports.Location = New System.Drawing.Point(342, 168)
        Me.lblContainersExports.Name = "lblContainersExports"
        Me.lblContainersExports.Size = New System.Drawing.Size(14, 15)
        Me.lblContainersExports.TabIndex = 61
        Me.lblContainersExports.Text = "0"
        '
        'lblContainersSent
        '
        Me.lblContainersSent.AutoSize = true
        Me.lblContainersSent.BackColor = System.Drawing.Color.Transparent
        Me.lblContainersSent.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblContainersSent.Location = New System.Drawing.Point(428, 168)
        Me.lblContainersSent.Name = "lblContainersSent"
        Me.lblContainersSent.Size = New System.Drawing.Size(14, 15)
        Me.lblContainersSent.TabIndex = 61
        Me.lblContainersSent.Text = "0"
        '
        'Label36
        '
        Me.Label36.AutoSize = true
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Red
        Me.Label36.Location = New System.Drawing.Point(391, 113)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(89, 15)
        Me.Label36.TabIndex = 67
        Me.Label36.Text = "Total Shipment"
        '
        'Label28
        '
        Me.Label28.AutoSize = true
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Red
        Me.Label28.Location = New System.Drawing.Point(327, 113)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(48, 15)
        Me.Label28.TabIndex = 67
        Me.Label28.Text = "Exports"
        '
        'Label27
        '
        Me.Label27.AutoSize = true
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Red
        Me.Label27.Location = New System.Drawing.Point(248, 113)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(49, 15)
        Me.Label27.TabIndex = 67
        Me.Label27.Text = "Imports"
        '
        'Label35
        '
        Me.Label35.AutoSize = true
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Location = New System.Drawing.Point(393, 27)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(33, 13)
        Me.Label35.TabIndex = 65
        Me.Label35.Text = "From:"
        '
        'Label31
        '
        Me.Label31.AutoSize = true
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label31.Location = New System.Drawing.Point(3, 212)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(234, 15)
        Me.Label31.TabIndex = 61
        Me.Label31.Text = "Number of containers in transit shipment:"
        '
        'Label34
        '
        Me.Label34.AutoSize = true
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Location = New System.Drawing.Point(215, 29)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(23, 13)
        Me.Label34.TabIndex = 64
        Me.Label34.Text = "To:"
        '
        'Label29
        '
        Me.Label29.AutoSize = true
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label29.Location = New System.Drawing.Point(40, 169)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(197, 15)
        Me.Label29.TabIndex = 61
        Me.Label29.Text = "Number of containers in shipment:"
        '
        'Label33
        '
        Me.Label33.AutoSize = true
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Location = New System.Drawing.Point(9, 27)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(71, 13)
        Me.Label33.TabIndex = 63
        Me.Label33.Text = "Date Periods:"
        '
        'Label30
        '
        Me.Label30.AutoSize = true
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label30.Location = New System.Drawing.Point(114, 146)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(123, 15)
        Me.Label30.TabIndex = 61
        Me.Label30.Text = "Number of shipment:"
        '
        'btnForwarderRefresh
        '
        Me.btnForwarderRefresh.Location = New System.Drawing.Point(457, 70)
        Me.btnForwarderRefresh.Name = "btnForwarderRefresh"
        Me.btnForwarderRefresh.Size = New System.Drawing.Size(79, 22)
        Me.btnForwarderRefresh.TabIndex = 62
        Me.btnForwarderRefresh.Text = "Refresh"
        Me.btnForwarderRefresh.UseVisualStyleBackColor = true
        '
        'Label32
        '
        Me.Label32.AutoSize = true
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label32.Location = New System.Drawing.Point(64, 191)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(173, 15)
        Me.Label32.TabIndex = 61
        Me.Label32.Text = "Number of shipment in transit:"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(9, 7)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(130, 13)
        Me.Label25.TabIndex = 60
        Me.Label25.Text = "Select Origin Forwarder:"
        '
        'cboForwarders
        '
        Me.cboForwarders.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboForwarders.FormattingEnabled = true
        Me.cboForwarders.Location = New System.Drawing.Point(142, 4)
        Me.cboForwarders.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.cboForwarders.Name = "cboForwarders"
        Me.cboForwarders.Size = New System.Drawing.Size(314, 21)
        Me.cboForwarders.TabIndex = 59
        '
        'cboFDates
        '
        Me.cboFDates.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFDates.FormattingEnabled = true
        Me.cboFDates.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "Next month", "Next two months", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboFDates.Location = New System.Drawing.Point(12, 44)
        Me.cboFDates.Name = "cboFDates"
        Me.cboFDates.Size = New System.Drawing.Size(182, 22)
        Me.cboFDates.TabIndex = 2
        '
        'dtpFdateto
        '
        Me.dtpFdateto.CustomFormat = "dd MMM yyyy"
        Me.dtpFdateto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFdateto.Location = New System.Drawing.Point(396, 44)
        Me.dtpFdateto.Name = "dtpFdateto"
        Me.dtpFdateto.Size = New System.Drawing.Size(140, 20)
        Me.dtpFdateto.TabIndex = 1
        '
        'dtpFdatefrom
        '
        Me.dtpFdatefrom.CustomFormat = "dd MMM yyyy"
        Me.dtpFdatefrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFdatefrom.Location = New System.Drawing.Point(218, 46)
        Me.dtpFdatefrom.Name = "dtpFdatefrom"
        Me.dtpFdatefrom.Size = New System.Drawing.Size(140, 20)
        Me.dtpFdatefrom.TabIndex = 0
        '
        'tabPageDocuments
        '
        Me.tabPageDocuments.Controls.Add(Me.KryptonPanel10)
        Me.tabPageDocuments.Location = New System.Drawing.Point(1, 23)
        Me.tabPageDocuments.Name = "tabPageDocuments"
        Me.tabPageDocuments.Size = New System.Drawing.Size(685, 237)
        Me.tabPageDocuments.TabIndex = 8
        Me.tabPageDocuments.Text = "Documents"
        '
        'KryptonPanel10
        '
        Me.KryptonPanel10.Controls.Add(Me.lvHouseDocs)
        Me.KryptonPanel10.Location = New System.Drawing.Point(11, 12)
        Me.KryptonPanel10.Name = "KryptonPanel10"
        Me.KryptonPanel10.Size = New System.Drawing.Size(358, 222)
        Me.KryptonPanel10.TabIndex = 5
        '
        'lvHouseDocs
        '
        Me.lvHouseDocs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lvHouseDocs.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lvHouseDocs.HideSelection = false
        Me.lvHouseDocs.Location = New System.Drawing.Point(6, 5)
        Me.lvHouseDocs.MultiSelect = false
        Me.lvHouseDocs.Name = "lvHouseDocs"
        Me.lvHouseDocs.ShowItemToolTips = true
        Me.lvHouseDocs.Size = New System.Drawing.Size(339, 214)
        Me.lvHouseDocs.TabIndex = 0
        Me.lvHouseDocs.UseCompatibleStateImageBehavior = false
        '
        'KryptonPanel3
        '
        Me.KryptonPanel3.Controls.Add(Me.lvHouse)
        Me.KryptonPanel3.Location = New System.Drawing.Point(2, 14)
        Me.KryptonPanel3.Name = "KryptonPanel3"
        Me.KryptonPanel3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.KryptonPanel3.PanelBackStyle = CType(7, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel3.Size = New System.Drawing.Size(292, 259)
        Me.KryptonPanel3.TabIndex = 119
        '
        'lvHouse
        '
        Me.lvHouse.AutoArrange = false
        Me.lvHouse.BackColor = System.Drawing.Color.White
        Me.lvHouse.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader6})
        Me.lvHouse.ContextMenuStrip = Me.ctMnuReminder
        Me.lvHouse.FullRowSelect = true
        Me.lvHouse.GridLines = true
        Me.lvHouse.HideSelection = false
        Me.lvHouse.LabelEdit = true
        Me.lvHouse.Location = New System.Drawing.Point(6, 66)
        Me.lvHouse.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.lvHouse.Name = "lvHouse"
        Me.lvHouse.Size = New System.Drawing.Size(285, 190)
        Me.lvHouse.TabIndex = 0
        Me.lvHouse.UseCompatibleStateImageBehavior = false
        Me.lvHouse.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "H. Bill of Lading"
        Me.ColumnHeader7.Width = 105
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Consignee"
        Me.ColumnHeader6.Width = 173
        '
        'ctMnuReminder
        '
        Me.ctMnuReminder.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ctMnuReminder.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddReminderToolStripMenuItem})
        Me.ctMnuReminder.Name = "ctMnuReminder"
        Me.ctMnuReminder.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ctMnuReminder.Size = New System.Drawing.Size(148, 26)
        '
        'AddReminderToolStripMenuItem
        '
        Me.AddReminderToolStripMenuItem.Name = "AddReminderToolStripMenuItem"
        Me.AddReminderToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.AddReminderToolStripMenuItem.Text = "Add Reminder"
        '
        'Worker
        '
        Me.Worker.Interval = 2500
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 50
        Me.ToolTip1.ReshowDelay = 100
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.tsNoOfHouses})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 561)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 17, 0)
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(1003, 22)
        Me.StatusStrip1.TabIndex = 6
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(49, 17)
        Me.ToolStripStatusLabel1.Text = "Houses:"
        '
        'tsNoOfHouses
        '
        Me.tsNoOfHouses.BackColor = System.Drawing.Color.Transparent
        Me.tsNoOfHouses.Name = "tsNoOfHouses"
        Me.tsNoOfHouses.Size = New System.Drawing.Size(13, 17)
        Me.tsNoOfHouses.Text = "0"
        '
        'UiTabPage5
        '
        Me.UiTabPage5.Controls.Add(Me.lvResults)
        Me.UiTabPage5.Location = New System.Drawing.Point(1, 23)
        Me.UiTabPage5.Name = "UiTabPage5"
        Me.UiTabPage5.Size = New System.Drawing.Size(585, 261)
        Me.UiTabPage5.TabIndex = 4
        Me.UiTabPage5.Text = "Master Charges"
        '
        'lvResults
        '
        Me.lvResults.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader22, Me.ColumnHeader33, Me.ColumnHeader34, Me.ColumnHeader35, Me.ColumnHeader36})
        Me.lvResults.FullRowSelect = true
        Me.lvResults.GridLines = true
        Me.lvResults.HideSelection = false
        Me.lvResults.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.lvResults.Location = New System.Drawing.Point(3, 3)
        Me.lvResults.MultiSelect = false
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(575, 122)
        Me.lvResults.TabIndex = 2
        Me.lvResults.UseCompatibleStateImageBehavior = false
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "Invoice"
        Me.ColumnHeader22.Width = 84
        '
        'ColumnHeader33
        '
        Me.ColumnHeader33.Text = "Bill of Lading"
        Me.ColumnHeader33.Width = 99
        '
        'ColumnHeader34
        '
        Me.ColumnHeader34.Text = "Vendor"
        Me.ColumnHeader34.Width = 176
        '
        'ColumnHeader35
        '
        Me.ColumnHeader35.Text = "Bill Date"
        Me.ColumnHeader35.Width = 96
        '
        'ColumnHeader36
        '
        Me.ColumnHeader36.Text = "Amount Due"
        Me.ColumnHeader36.Width = 108
        '
        'tmrHouseAlert
        '
        Me.tmrHouseAlert.Interval = 2000
        '
        'tmrHouseAlert2
        '
        Me.tmrHouseAlert2.Interval = 2000
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(1003, 31)
        Me.KryptonHeader1.TabIndex = 9
        Me.KryptonHeader1.Values.Description = "Find bill of lading and consignee information and track shipment"
        Me.KryptonHeader1.Values.Heading = "Resource Centre"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'UiTabPage3
        '
        Me.UiTabPage3.Controls.Add(Me.KryptonLabel15)
        Me.UiTabPage3.Controls.Add(Me.KryptonComboBox1)
        Me.UiTabPage3.Controls.Add(Me.KryptonLabel14)
        Me.UiTabPage3.Controls.Add(Me.KryptonLabel12)
        Me.UiTabPage3.Controls.Add(Me.KryptonButton1)
        Me.UiTabPage3.Controls.Add(Me.DateTimePicker1)
        Me.UiTabPage3.Controls.Add(Me.DateTimePicker2)
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 23)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(552, 237)
        Me.UiTabPage3.TabIndex = 5
        Me.UiTabPage3.Text = "New Tab"
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Location = New System.Drawing.Point(343, 58)
        Me.KryptonLabel15.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel15.TabIndex = 5
        Me.KryptonLabel15.Values.Text = "To:"
        '
        'KryptonComboBox1
        '
        Me.KryptonComboBox1.DropBackStyle = CType(0, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KryptonComboBox1.DropDownWidth = 113
        Me.KryptonComboBox1.InputControlStyle = ComponentFactory.Krypton.Toolkit.InputControlStyle.Ribbon
        Me.KryptonComboBox1.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "Next month", "Next two months", "This year", "This year to date", "Last year", "Last year to date"})
        Me.KryptonComboBox1.Location = New System.Drawing.Point(12, 76)
        Me.KryptonComboBox1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.KryptonComboBox1.Name = "KryptonComboBox1"
        Me.KryptonComboBox1.Size = New System.Drawing.Size(198, 21)
        Me.KryptonComboBox1.TabIndex = 1
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Location = New System.Drawing.Point(217, 58)
        Me.KryptonLabel14.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(41, 20)
        Me.KryptonLabel14.TabIndex = 5
        Me.KryptonLabel14.Values.Text = "From:"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Location = New System.Drawing.Point(12, 58)
        Me.KryptonLabel12.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(44, 20)
        Me.KryptonLabel12.TabIndex = 5
        Me.KryptonLabel12.Values.Text = "Dates:"
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(448, 17)
        Me.KryptonButton1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(62, 40)
        Me.KryptonButton1.TabIndex = 4
        Me.KryptonButton1.Values.Text = "Refresh"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "dd MMM yyyy"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(343, 77)
        Me.DateTimePicker1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(102, 20)
        Me.DateTimePicker1.TabIndex = 3
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.CustomFormat = "dd MMM yyyy"
        Me.DateTimePicker2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker2.Location = New System.Drawing.Point(217, 77)
        Me.DateTimePicker2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(110, 20)
        Me.DateTimePicker2.TabIndex = 2
        '
        'UIResourceCenter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 14!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = true
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1003, 583)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnSearch1)
        Me.Controls.Add(Me.txtMasterSearch)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MinimizeBox = false
        Me.Name = "UIResourceCenter"
        Me.Text = "Resource Centre"
        Me.GroupBox2.ResumeLayout(false)
        Me.GroupBox2.PerformLayout
        CType(Me.lvBLList,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.KryptonPanel2,System.ComponentModel.ISupportInitialize).EndInit
        Me.KryptonPanel2.ResumeLayout(false)
        Me.KryptonPanel2.PerformLayout
        Me.GroupBox3.ResumeLayout(false)
        Me.GroupBox3.PerformLayout
        CType(Me.cboDate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.KryptonPanel1,System.ComponentModel.ISupportInitialize).EndInit
        Me.KryptonPanel1.ResumeLayout(false)
        Me.KryptonPanel1.PerformLayout
        CType(Me.pnlWarehouse,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlWarehouse.ResumeLayout(false)
        Me.pnlWarehouse.PerformLayout
        CType(Me.KryptonPanel6,System.ComponentModel.ISupportInitialize).EndInit
        Me.KryptonPanel6.ResumeLayout(false)
        Me.KryptonPanel6.PerformLayout
        Me.ctMnuMasterRem.ResumeLayout(false)
        Me.GroupBox1.ResumeLayout(false)
        CType(Me.mytab,System.ComponentModel.ISupportInitialize).EndInit
        Me.mytab.ResumeLayout(false)
        Me.UiTabPage1.ResumeLayout(false)
        Me.UiTabPage1.PerformLayout
        CType(Me.KryptonPanel9,System.ComponentModel.ISupportInitialize).EndInit
        Me.KryptonPanel9.ResumeLayout(false)
        Me.KryptonPanel9.PerformLayout
        Me.tabTeam.ResumeLayout(false)
        Me.UiTabPage2.ResumeLayout(false)
        Me.UiTabPage2.PerformLayout
        Me.tabTracking.ResumeLayout(false)
        Me.tabTracking.PerformLayout
        CType(Me.pnlUnstuffWarehouse,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlUnstuffWarehouse.ResumeLayout(false)
        Me.pnlUnstuffWarehouse.PerformLayout
        CType(Me.pnlChangeWarehouse,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlChangeWarehouse.ResumeLayout(false)
        Me.pnlChangeWarehouse.PerformLayout
        Me.tabClientcharges.ResumeLayout(false)
        Me.tabClientcharges.PerformLayout
        Me.pnlInvDetailsCurrency.ResumeLayout(false)
        Me.pnlInvDetailsCurrency.PerformLayout
        Me.pnlCharges.ResumeLayout(false)
        Me.pnlCharges.PerformLayout
        Me.tabMasterExpenses.ResumeLayout(false)
        Me.tabMasterExpenses.PerformLayout
        CType(Me.pnlIncome,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlIncome.ResumeLayout(false)
        Me.pnlIncome.PerformLayout
        CType(Me.KryptonPanel5,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.KryptonPanel4,System.ComponentModel.ISupportInitialize).EndInit
        Me.UiTabPage4.ResumeLayout(false)
        Me.UiTabPage4.PerformLayout
        Me.tabPageDocuments.ResumeLayout(false)
        CType(Me.KryptonPanel10,System.ComponentModel.ISupportInitialize).EndInit
        Me.KryptonPanel10.ResumeLayout(false)
        CType(Me.KryptonPanel3,System.ComponentModel.ISupportInitialize).EndInit
        Me.KryptonPanel3.ResumeLayout(false)
        Me.ctMnuReminder.ResumeLayout(false)
        Me.StatusStrip1.ResumeLayout(false)
        Me.StatusStrip1.PerformLayout
        Me.UiTabPage5.ResumeLayout(false)
        Me.UiTabPage3.ResumeLayout(false)
        Me.UiTabPage3.PerformLayout
        CType(Me.KryptonComboBox1,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
End Class
