Partial Class UIShipmentConsoMonitoring
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIShipmentConsoMonitoring))
        Me.krNavShipment = New ComponentFactory.Krypton.Docking.KryptonDockableNavigator()
        Me.krPageFreehand = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.lvFreeHandPending = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn8 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn2 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn51 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn1 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn52 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn54 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn3 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn4 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn58 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn5 = New BrightIdeasSoftware.OLVColumn()
        Me.cmuOptions = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditMasterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditHouseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditPackageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ManifestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DOReleaseLetterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToUnstuffingShippinglineToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InternalDeliveryOrderNoteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InternalDeliveryOrderLetterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuNewInvoice = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlExaminationRelease = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lnkClient = New System.Windows.Forms.LinkLabel()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chkbxShowAll = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonLabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lvFHS = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn6 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn7 = New BrightIdeasSoftware.OLVColumn()
        Me.btnFHSCancel = New Stimulsoft.Controls.StiButton()
        Me.btnFHSAdd = New Stimulsoft.Controls.StiButton()
        Me.btnFHSDelete = New Stimulsoft.Controls.StiButton()
        Me.pnlRelMain = New System.Windows.Forms.Panel()
        Me.lblFreehandBLs = New System.Windows.Forms.Label()
        Me.dtpFreehandChargesPaid = New System.Windows.Forms.DateTimePicker()
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.txtHandlingCharges = New MaskedTextBox.MaskedTextBox()
        Me.txtFreightAmount = New MaskedTextBox.MaskedTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dtpDateUpdated = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chkbxToBeClearedByCompany = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chkbxQuotationSent = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chkbxReadyForBilling = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.dtpFreeHandETA = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chkbxDel = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.pnlDateReceived = New System.Windows.Forms.Panel()
        Me.dtpDateFileReceived = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chkbxManifestSent = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.cboFreeHandEmployee = New Stimulsoft.Controls.StiComboBox()
        Me.dtpDateManifestSent = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel44 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chkbxFreehandPaid = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.dtpIntDelOrder = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chkbxIntDelOrder = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.cboFreeHandStatus = New Stimulsoft.Controls.StiComboBox()
        Me.txtFreehandRemarks = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblRelExamSaveInfo = New System.Windows.Forms.Label()
        Me.krPagePickup = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.lvPickUpPending1 = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn9 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn10 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn11 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn12 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn13 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn14 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn15 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn16 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn17 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn18 = New BrightIdeasSoftware.OLVColumn()
        Me.cmuPickUp = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmuPickupEditMaster = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuPickupEditHouse = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuPickupEditPackage = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuPickupClientDetails = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuPickupEditManifest = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuPickupDOReleaseLetter = New System.Windows.Forms.ToolStripMenuItem()
        Me.KryptonPanel5 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lvPickup = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn67 = New BrightIdeasSoftware.OLVColumn()
        Me.lblPickupSaveResults = New System.Windows.Forms.Label()
        Me.pnlPickupMain = New System.Windows.Forms.Panel()
        Me.lblPickUpBLs = New System.Windows.Forms.Label()
        Me.chkbxPickUpQuotationSent = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.dtpPickUpIntDelOrder = New System.Windows.Forms.DateTimePicker()
        Me.cboPickUpCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.txtPickUpHandlingCharges = New MaskedTextBox.MaskedTextBox()
        Me.txtPickUpFreightAmount = New MaskedTextBox.MaskedTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPickUpRemarks = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboPickUpType = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel46 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chkbxPickupChargesPaid = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.dtpDateBooked = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chkbxPickUpBooked = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chkbxDocsReceived = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.cboPickupStatus = New Stimulsoft.Controls.StiComboBox()
        Me.chkbxDropConfirmed = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonLabel35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpDatePickupDocReceived = New System.Windows.Forms.DateTimePicker()
        Me.cboPickUpEmployee = New Stimulsoft.Controls.StiComboBox()
        Me.dtpPickupDate = New System.Windows.Forms.DateTimePicker()
        Me.txtBookingNo = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.dtpPickupETA = New System.Windows.Forms.DateTimePicker()
        Me.chkbxPickupDORelease = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chkbxPickup = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chkbxPickupManifestSent = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chkbxPickUpCompanyClearing = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtPickUpLocation = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.dtpPickupETD = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnPickupCancel = New Stimulsoft.Controls.StiButton()
        Me.btnPickupAdd = New Stimulsoft.Controls.StiButton()
        Me.StiButton6 = New Stimulsoft.Controls.StiButton()
        Me.krPageConsoLead = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.StiComboBox1 = New Stimulsoft.Controls.StiComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dtpConsoLeadDateReceived = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lvConsoLead = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn19 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn20 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn21 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn22 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn23 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn24 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn25 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn26 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn27 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn28 = New BrightIdeasSoftware.OLVColumn()
        Me.krPageGroupage = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.lvGroupage = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn29 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn30 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn31 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn32 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn33 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn34 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn35 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn36 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn37 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn38 = New BrightIdeasSoftware.OLVColumn()
        Me.imageListSmall = New System.Windows.Forms.ImageList(Me.components)
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.btnSelectBL = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnSearch = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.txtBL = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnCritical = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.dtpUTo = New System.Windows.Forms.DateTimePicker()
        Me.dtpUFrom = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnkRefresh = New System.Windows.Forms.LinkLabel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.dtpETAMonth = New System.Windows.Forms.DateTimePicker()
        Me.btnETAMonth = New System.Windows.Forms.Button()
        Me.lnlTrackUpdates = New System.Windows.Forms.LinkLabel()
        Me.Manifest1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HouseBLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.krNavShipment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krNavShipment.SuspendLayout()
        CType(Me.krPageFreehand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageFreehand.SuspendLayout()
        CType(Me.lvFreeHandPending, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmuOptions.SuspendLayout()
        CType(Me.pnlExaminationRelease, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlExaminationRelease.SuspendLayout()
        CType(Me.lvFHS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRelMain.SuspendLayout()
        Me.pnlDateReceived.SuspendLayout()
        CType(Me.krPagePickup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPagePickup.SuspendLayout()
        CType(Me.lvPickUpPending1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmuPickUp.SuspendLayout()
        CType(Me.KryptonPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel5.SuspendLayout()
        CType(Me.lvPickup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPickupMain.SuspendLayout()
        CType(Me.krPageConsoLead, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageConsoLead.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.lvConsoLead, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.krPageGroupage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageGroupage.SuspendLayout()
        CType(Me.lvGroupage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.SuspendLayout()
        '
        'krNavShipment
        '
        Me.krNavShipment.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.krNavShipment.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.krNavShipment.Location = New System.Drawing.Point(2, 32)
        Me.krNavShipment.Name = "krNavShipment"
        Me.krNavShipment.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupInside
        Me.krNavShipment.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundList
        Me.krNavShipment.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.krPageFreehand, Me.krPagePickup, Me.krPageConsoLead, Me.krPageGroupage})
        Me.krNavShipment.SelectedIndex = 0
        Me.krNavShipment.Size = New System.Drawing.Size(1047, 501)
        Me.krNavShipment.TabIndex = 1
        Me.krNavShipment.Text = "Shipment monitoring"
        '
        'krPageFreehand
        '
        Me.krPageFreehand.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageFreehand.Controls.Add(Me.lvFreeHandPending)
        Me.krPageFreehand.Controls.Add(Me.pnlExaminationRelease)
        Me.krPageFreehand.Flags = 65534
        Me.krPageFreehand.LastVisibleSet = True
        Me.krPageFreehand.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageFreehand.Name = "krPageFreehand"
        Me.krPageFreehand.Size = New System.Drawing.Size(1045, 469)
        Me.krPageFreehand.Text = "FREE HAND SHIPMENT"
        Me.krPageFreehand.ToolTipTitle = "Page ToolTip"
        Me.krPageFreehand.UniqueName = "D64381E28C294F743CBB084061D8A5C4"
        '
        'lvFreeHandPending
        '
        Me.lvFreeHandPending.AllColumns.Add(Me.OlvColumn8)
        Me.lvFreeHandPending.AllColumns.Add(Me.OlvColumn2)
        Me.lvFreeHandPending.AllColumns.Add(Me.OlvColumn51)
        Me.lvFreeHandPending.AllColumns.Add(Me.OlvColumn1)
        Me.lvFreeHandPending.AllColumns.Add(Me.OlvColumn52)
        Me.lvFreeHandPending.AllColumns.Add(Me.OlvColumn54)
        Me.lvFreeHandPending.AllColumns.Add(Me.OlvColumn3)
        Me.lvFreeHandPending.AllColumns.Add(Me.OlvColumn4)
        Me.lvFreeHandPending.AllColumns.Add(Me.OlvColumn58)
        Me.lvFreeHandPending.AllColumns.Add(Me.OlvColumn5)
        Me.lvFreeHandPending.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvFreeHandPending.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvFreeHandPending.CellEditUseWholeCell = False
        Me.lvFreeHandPending.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn8, Me.OlvColumn2, Me.OlvColumn51, Me.OlvColumn1, Me.OlvColumn52, Me.OlvColumn54, Me.OlvColumn3, Me.OlvColumn4, Me.OlvColumn58, Me.OlvColumn5})
        Me.lvFreeHandPending.ContextMenuStrip = Me.cmuOptions
        Me.lvFreeHandPending.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvFreeHandPending.FullRowSelect = True
        Me.lvFreeHandPending.GridLines = True
        Me.lvFreeHandPending.HideSelection = False
        Me.lvFreeHandPending.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvFreeHandPending.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvFreeHandPending.Location = New System.Drawing.Point(6, 5)
        Me.lvFreeHandPending.Name = "lvFreeHandPending"
        Me.lvFreeHandPending.ShowItemCountOnGroups = True
        Me.lvFreeHandPending.Size = New System.Drawing.Size(1040, 280)
        Me.lvFreeHandPending.Sorting = System.Windows.Forms.SortOrder.Descending
        Me.lvFreeHandPending.TabIndex = 132
        Me.lvFreeHandPending.UseCompatibleStateImageBehavior = False
        Me.lvFreeHandPending.View = System.Windows.Forms.View.Details
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "norrarix.TrackingConso.MonthDocsReceived"
        Me.OlvColumn8.AspectToStringFormat = "{0:yyyy/M/d}"
        Me.OlvColumn8.Text = "Month"
        Me.OlvColumn8.Width = 2
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "norrarix.DateDocReceived"
        Me.OlvColumn2.AspectToStringFormat = "{0:d/M/yyyy}"
        Me.OlvColumn2.Text = "DATE RECVD"
        Me.OlvColumn2.Width = 127
        '
        'OlvColumn51
        '
        Me.OlvColumn51.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn51.Text = "MBL NO."
        Me.OlvColumn51.Width = 138
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "norrarix.billoflading"
        Me.OlvColumn1.Text = "HBL NO."
        Me.OlvColumn1.Width = 100
        '
        'OlvColumn52
        '
        Me.OlvColumn52.AspectName = "client.name"
        Me.OlvColumn52.Text = "CONSIGNEE'S NAME"
        Me.OlvColumn52.Width = 218
        '
        'OlvColumn54
        '
        Me.OlvColumn54.AspectName = "ClientPackage"
        Me.OlvColumn54.Text = "CARGO DESCRIPTION"
        Me.OlvColumn54.Width = 171
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "norrarix.oceanmaster.mastervessel.name"
        Me.OlvColumn3.Text = "VESSEL/FLIGHT"
        Me.OlvColumn3.Width = 120
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "norrarix.oceanmaster.eta"
        Me.OlvColumn4.AspectToStringFormat = "{0:d/M/yyyy}"
        Me.OlvColumn4.Text = "ETA"
        Me.OlvColumn4.Width = 120
        '
        'OlvColumn58
        '
        Me.OlvColumn58.AspectName = "norrarix.trackingstatus"
        Me.OlvColumn58.Text = "Status / Remarks"
        Me.OlvColumn58.Width = 250
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "norrarix.oceanmaster.portofloading.name"
        Me.OlvColumn5.Text = "COUNTRY"
        '
        'cmuOptions
        '
        Me.cmuOptions.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuOptions.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditMasterToolStripMenuItem, Me.EditHouseToolStripMenuItem, Me.EditPackageToolStripMenuItem, Me.ClientDetailsToolStripMenuItem, Me.ManifestToolStripMenuItem, Me.DOReleaseLetterToolStripMenuItem, Me.ToUnstuffingShippinglineToolStripMenuItem, Me.InternalDeliveryOrderNoteToolStripMenuItem, Me.InternalDeliveryOrderLetterToolStripMenuItem, Me.cmuNewInvoice, Me.Manifest1ToolStripMenuItem, Me.HouseBLToolStripMenuItem})
        Me.cmuOptions.Name = "cmuOptions"
        Me.cmuOptions.Size = New System.Drawing.Size(256, 290)
        '
        'EditMasterToolStripMenuItem
        '
        Me.EditMasterToolStripMenuItem.Name = "EditMasterToolStripMenuItem"
        Me.EditMasterToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.EditMasterToolStripMenuItem.Text = "Edit Master"
        '
        'EditHouseToolStripMenuItem
        '
        Me.EditHouseToolStripMenuItem.Name = "EditHouseToolStripMenuItem"
        Me.EditHouseToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.EditHouseToolStripMenuItem.Text = "Edit House"
        '
        'EditPackageToolStripMenuItem
        '
        Me.EditPackageToolStripMenuItem.Name = "EditPackageToolStripMenuItem"
        Me.EditPackageToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.EditPackageToolStripMenuItem.Text = "Edit Package"
        '
        'ClientDetailsToolStripMenuItem
        '
        Me.ClientDetailsToolStripMenuItem.Name = "ClientDetailsToolStripMenuItem"
        Me.ClientDetailsToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.ClientDetailsToolStripMenuItem.Text = "Client Details"
        '
        'ManifestToolStripMenuItem
        '
        Me.ManifestToolStripMenuItem.Name = "ManifestToolStripMenuItem"
        Me.ManifestToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.ManifestToolStripMenuItem.Text = "Manifest"
        '
        'DOReleaseLetterToolStripMenuItem
        '
        Me.DOReleaseLetterToolStripMenuItem.Name = "DOReleaseLetterToolStripMenuItem"
        Me.DOReleaseLetterToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.DOReleaseLetterToolStripMenuItem.Text = "D/O Release Letter"
        '
        'ToUnstuffingShippinglineToolStripMenuItem
        '
        Me.ToUnstuffingShippinglineToolStripMenuItem.Name = "ToUnstuffingShippinglineToolStripMenuItem"
        Me.ToUnstuffingShippinglineToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.ToUnstuffingShippinglineToolStripMenuItem.Text = "Unstuffing (Shipping Line Release)"
        '
        'InternalDeliveryOrderNoteToolStripMenuItem
        '
        Me.InternalDeliveryOrderNoteToolStripMenuItem.Name = "InternalDeliveryOrderNoteToolStripMenuItem"
        Me.InternalDeliveryOrderNoteToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.InternalDeliveryOrderNoteToolStripMenuItem.Text = "Internal Delivery Order Note"
        '
        'InternalDeliveryOrderLetterToolStripMenuItem
        '
        Me.InternalDeliveryOrderLetterToolStripMenuItem.Name = "InternalDeliveryOrderLetterToolStripMenuItem"
        Me.InternalDeliveryOrderLetterToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.InternalDeliveryOrderLetterToolStripMenuItem.Text = "Internal Delivery Order Letter"
        '
        'cmuNewInvoice
        '
        Me.cmuNewInvoice.Name = "cmuNewInvoice"
        Me.cmuNewInvoice.Size = New System.Drawing.Size(255, 22)
        Me.cmuNewInvoice.Text = "New Invoice"
        Me.cmuNewInvoice.Visible = False
        '
        'pnlExaminationRelease
        '
        Me.pnlExaminationRelease.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlExaminationRelease.Controls.Add(Me.lnkClient)
        Me.pnlExaminationRelease.Controls.Add(Me.KryptonLabel10)
        Me.pnlExaminationRelease.Controls.Add(Me.KryptonLabel9)
        Me.pnlExaminationRelease.Controls.Add(Me.chkbxShowAll)
        Me.pnlExaminationRelease.Controls.Add(Me.KryptonLabel27)
        Me.pnlExaminationRelease.Controls.Add(Me.KryptonLabel18)
        Me.pnlExaminationRelease.Controls.Add(Me.KryptonLabel7)
        Me.pnlExaminationRelease.Controls.Add(Me.lvFHS)
        Me.pnlExaminationRelease.Controls.Add(Me.btnFHSCancel)
        Me.pnlExaminationRelease.Controls.Add(Me.btnFHSAdd)
        Me.pnlExaminationRelease.Controls.Add(Me.btnFHSDelete)
        Me.pnlExaminationRelease.Controls.Add(Me.pnlRelMain)
        Me.pnlExaminationRelease.Controls.Add(Me.lblRelExamSaveInfo)
        Me.pnlExaminationRelease.Location = New System.Drawing.Point(5, 291)
        Me.pnlExaminationRelease.Name = "pnlExaminationRelease"
        Me.pnlExaminationRelease.Size = New System.Drawing.Size(1036, 177)
        Me.pnlExaminationRelease.TabIndex = 0
        '
        'lnkClient
        '
        Me.lnkClient.AutoSize = True
        Me.lnkClient.BackColor = System.Drawing.Color.Transparent
        Me.lnkClient.Location = New System.Drawing.Point(948, 88)
        Me.lnkClient.Name = "lnkClient"
        Me.lnkClient.Size = New System.Drawing.Size(33, 13)
        Me.lnkClient.TabIndex = 181
        Me.lnkClient.TabStop = True
        Me.lnkClient.Text = "Client"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(749, 88)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(92, 16)
        Me.KryptonLabel10.StateNormal.ShortText.Color1 = System.Drawing.Color.LightSeaGreen
        Me.KryptonLabel10.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.TabIndex = 180
        Me.KryptonLabel10.Values.Text = "PENDING REL."
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(864, 88)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(60, 16)
        Me.KryptonLabel9.StateNormal.ShortText.Color1 = System.Drawing.Color.Green
        Me.KryptonLabel9.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.TabIndex = 180
        Me.KryptonLabel9.Values.Text = "D.O REL."
        '
        'chkbxShowAll
        '
        Me.chkbxShowAll.Checked = True
        Me.chkbxShowAll.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbxShowAll.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxShowAll.Location = New System.Drawing.Point(910, 121)
        Me.chkbxShowAll.Name = "chkbxShowAll"
        Me.chkbxShowAll.Size = New System.Drawing.Size(95, 14)
        Me.chkbxShowAll.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkbxShowAll.TabIndex = 110
        Me.chkbxShowAll.Text = "Show All Pending"
        Me.chkbxShowAll.Values.Text = "Show All Pending"
        Me.chkbxShowAll.Visible = False
        '
        'KryptonLabel27
        '
        Me.KryptonLabel27.Location = New System.Drawing.Point(928, 66)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.Size = New System.Drawing.Size(98, 16)
        Me.KryptonLabel27.StateNormal.ShortText.Color1 = System.Drawing.Color.DarkOrange
        Me.KryptonLabel27.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel27.TabIndex = 179
        Me.KryptonLabel27.Values.Text = "CHARGES PAID"
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Location = New System.Drawing.Point(835, 68)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(69, 16)
        Me.KryptonLabel18.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(0, 0, 192)
        Me.KryptonLabel18.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel18.TabIndex = 177
        Me.KryptonLabel18.Values.Text = "MANIFEST"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(750, 68)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(79, 16)
        Me.KryptonLabel7.StateNormal.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel7.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.TabIndex = 178
        Me.KryptonLabel7.Values.Text = "AWAIT. VSL."
        '
        'lvFHS
        '
        Me.lvFHS.AllColumns.Add(Me.OlvColumn6)
        Me.lvFHS.AllColumns.Add(Me.OlvColumn7)
        Me.lvFHS.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvFHS.CellEditUseWholeCell = False
        Me.lvFHS.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn6, Me.OlvColumn7})
        Me.lvFHS.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvFHS.FullRowSelect = True
        Me.lvFHS.GridLines = True
        Me.lvFHS.HideSelection = False
        Me.lvFHS.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvFHS.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvFHS.Location = New System.Drawing.Point(755, 4)
        Me.lvFHS.Name = "lvFHS"
        Me.lvFHS.ShowGroups = False
        Me.lvFHS.Size = New System.Drawing.Size(278, 57)
        Me.lvFHS.TabIndex = 106
        Me.lvFHS.UseCompatibleStateImageBehavior = False
        Me.lvFHS.View = System.Windows.Forms.View.Details
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "DateUpdated"
        Me.OlvColumn6.AspectToStringFormat = "{0:D}"
        Me.OlvColumn6.Text = "Date Updated"
        Me.OlvColumn6.Width = 191
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "DateDocsReceived"
        Me.OlvColumn7.AspectToStringFormat = "{0:D}"
        Me.OlvColumn7.Text = "Date Docs Received"
        '
        'btnFHSCancel
        '
        Me.btnFHSCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnFHSCancel.Image = Nothing
        Me.btnFHSCancel.Location = New System.Drawing.Point(962, 110)
        Me.btnFHSCancel.Name = "btnFHSCancel"
        Me.btnFHSCancel.Size = New System.Drawing.Size(68, 29)
        Me.btnFHSCancel.TabIndex = 105
        Me.btnFHSCancel.Text = "&Cancel"
        Me.btnFHSCancel.UseVisualStyleBackColor = True
        '
        'btnFHSAdd
        '
        Me.btnFHSAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnFHSAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFHSAdd.Image = Nothing
        Me.btnFHSAdd.Location = New System.Drawing.Point(752, 110)
        Me.btnFHSAdd.Name = "btnFHSAdd"
        Me.btnFHSAdd.Size = New System.Drawing.Size(152, 37)
        Me.btnFHSAdd.TabIndex = 103
        Me.btnFHSAdd.Text = "&Update"
        Me.btnFHSAdd.UseVisualStyleBackColor = True
        '
        'btnFHSDelete
        '
        Me.btnFHSDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnFHSDelete.Enabled = False
        Me.btnFHSDelete.Image = Nothing
        Me.btnFHSDelete.Location = New System.Drawing.Point(962, 141)
        Me.btnFHSDelete.Name = "btnFHSDelete"
        Me.btnFHSDelete.Size = New System.Drawing.Size(68, 29)
        Me.btnFHSDelete.TabIndex = 104
        Me.btnFHSDelete.Text = "&Delete"
        Me.btnFHSDelete.UseVisualStyleBackColor = True
        Me.btnFHSDelete.Visible = False
        '
        'pnlRelMain
        '
        Me.pnlRelMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlRelMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRelMain.Controls.Add(Me.lblFreehandBLs)
        Me.pnlRelMain.Controls.Add(Me.dtpFreehandChargesPaid)
        Me.pnlRelMain.Controls.Add(Me.cboCurrency)
        Me.pnlRelMain.Controls.Add(Me.txtHandlingCharges)
        Me.pnlRelMain.Controls.Add(Me.txtFreightAmount)
        Me.pnlRelMain.Controls.Add(Me.Label1)
        Me.pnlRelMain.Controls.Add(Me.Label4)
        Me.pnlRelMain.Controls.Add(Me.dtpDateUpdated)
        Me.pnlRelMain.Controls.Add(Me.KryptonLabel8)
        Me.pnlRelMain.Controls.Add(Me.chkbxToBeClearedByCompany)
        Me.pnlRelMain.Controls.Add(Me.chkbxQuotationSent)
        Me.pnlRelMain.Controls.Add(Me.chkbxReadyForBilling)
        Me.pnlRelMain.Controls.Add(Me.dtpFreeHandETA)
        Me.pnlRelMain.Controls.Add(Me.KryptonLabel6)
        Me.pnlRelMain.Controls.Add(Me.chkbxDel)
        Me.pnlRelMain.Controls.Add(Me.pnlDateReceived)
        Me.pnlRelMain.Controls.Add(Me.chkbxManifestSent)
        Me.pnlRelMain.Controls.Add(Me.cboFreeHandEmployee)
        Me.pnlRelMain.Controls.Add(Me.dtpDateManifestSent)
        Me.pnlRelMain.Controls.Add(Me.KryptonLabel44)
        Me.pnlRelMain.Controls.Add(Me.chkbxFreehandPaid)
        Me.pnlRelMain.Controls.Add(Me.dtpIntDelOrder)
        Me.pnlRelMain.Controls.Add(Me.KryptonLabel1)
        Me.pnlRelMain.Controls.Add(Me.chkbxIntDelOrder)
        Me.pnlRelMain.Controls.Add(Me.cboFreeHandStatus)
        Me.pnlRelMain.Controls.Add(Me.txtFreehandRemarks)
        Me.pnlRelMain.Controls.Add(Me.KryptonLabel34)
        Me.pnlRelMain.Location = New System.Drawing.Point(3, 3)
        Me.pnlRelMain.Name = "pnlRelMain"
        Me.pnlRelMain.Size = New System.Drawing.Size(741, 170)
        Me.pnlRelMain.TabIndex = 102
        '
        'lblFreehandBLs
        '
        Me.lblFreehandBLs.AutoSize = True
        Me.lblFreehandBLs.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFreehandBLs.ForeColor = System.Drawing.Color.Crimson
        Me.lblFreehandBLs.Location = New System.Drawing.Point(194, 92)
        Me.lblFreehandBLs.Name = "lblFreehandBLs"
        Me.lblFreehandBLs.Size = New System.Drawing.Size(12, 17)
        Me.lblFreehandBLs.TabIndex = 211
        Me.lblFreehandBLs.Text = "."
        '
        'dtpFreehandChargesPaid
        '
        Me.dtpFreehandChargesPaid.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFreehandChargesPaid.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFreehandChargesPaid.Location = New System.Drawing.Point(111, 147)
        Me.dtpFreehandChargesPaid.Name = "dtpFreehandChargesPaid"
        Me.dtpFreehandChargesPaid.Size = New System.Drawing.Size(132, 20)
        Me.dtpFreehandChargesPaid.TabIndex = 194
        Me.dtpFreehandChargesPaid.Value = New Date(2017, 10, 12, 0, 0, 0, 0)
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.Location = New System.Drawing.Point(117, 37)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(63, 21)
        Me.cboCurrency.Sorted = True
        Me.cboCurrency.TabIndex = 193
        '
        'txtHandlingCharges
        '
        Me.txtHandlingCharges.Location = New System.Drawing.Point(369, 38)
        Me.txtHandlingCharges.Masked = MaskedTextBox.Mask.Decimal
        Me.txtHandlingCharges.Name = "txtHandlingCharges"
        Me.txtHandlingCharges.Size = New System.Drawing.Size(80, 20)
        Me.txtHandlingCharges.TabIndex = 191
        '
        'txtFreightAmount
        '
        Me.txtFreightAmount.Location = New System.Drawing.Point(185, 37)
        Me.txtFreightAmount.Masked = MaskedTextBox.Mask.Decimal
        Me.txtFreightAmount.Name = "txtFreightAmount"
        Me.txtFreightAmount.Size = New System.Drawing.Size(80, 20)
        Me.txtFreightAmount.TabIndex = 191
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(269, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 13)
        Me.Label1.TabIndex = 192
        Me.Label1.Text = "Handling Charges:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(1, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(111, 13)
        Me.Label4.TabIndex = 192
        Me.Label4.Text = "Freight Amount (+HC):"
        '
        'dtpDateUpdated
        '
        Me.dtpDateUpdated.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateUpdated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateUpdated.Location = New System.Drawing.Point(64, 6)
        Me.dtpDateUpdated.Name = "dtpDateUpdated"
        Me.dtpDateUpdated.Size = New System.Drawing.Size(132, 20)
        Me.dtpDateUpdated.TabIndex = 189
        Me.dtpDateUpdated.Value = New Date(2017, 10, 12, 0, 0, 0, 0)
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(2, 7)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel8.TabIndex = 190
        Me.KryptonLabel8.Values.Text = "Updated:"
        '
        'chkbxToBeClearedByCompany
        '
        Me.chkbxToBeClearedByCompany.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxToBeClearedByCompany.Location = New System.Drawing.Point(417, 115)
        Me.chkbxToBeClearedByCompany.Name = "chkbxToBeClearedByCompany"
        Me.chkbxToBeClearedByCompany.Size = New System.Drawing.Size(124, 20)
        Me.chkbxToBeClearedByCompany.TabIndex = 188
        Me.chkbxToBeClearedByCompany.Text = "Company Clearing"
        Me.chkbxToBeClearedByCompany.Values.Text = "Company Clearing"
        '
        'chkbxQuotationSent
        '
        Me.chkbxQuotationSent.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxQuotationSent.Location = New System.Drawing.Point(276, 117)
        Me.chkbxQuotationSent.Name = "chkbxQuotationSent"
        Me.chkbxQuotationSent.Size = New System.Drawing.Size(107, 20)
        Me.chkbxQuotationSent.TabIndex = 187
        Me.chkbxQuotationSent.Text = "Quotation Sent"
        Me.chkbxQuotationSent.Values.Text = "Quotation Sent"
        '
        'chkbxReadyForBilling
        '
        Me.chkbxReadyForBilling.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxReadyForBilling.Location = New System.Drawing.Point(602, 144)
        Me.chkbxReadyForBilling.Name = "chkbxReadyForBilling"
        Me.chkbxReadyForBilling.Size = New System.Drawing.Size(112, 20)
        Me.chkbxReadyForBilling.TabIndex = 186
        Me.chkbxReadyForBilling.Text = "Ready for Billing"
        Me.chkbxReadyForBilling.Values.Text = "Ready for Billing"
        Me.chkbxReadyForBilling.Visible = False
        '
        'dtpFreeHandETA
        '
        Me.dtpFreeHandETA.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFreeHandETA.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFreeHandETA.Location = New System.Drawing.Point(48, 89)
        Me.dtpFreeHandETA.Name = "dtpFreeHandETA"
        Me.dtpFreeHandETA.Size = New System.Drawing.Size(132, 20)
        Me.dtpFreeHandETA.TabIndex = 183
        Me.dtpFreeHandETA.Value = New Date(2001, 1, 1, 18, 44, 0, 0)
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(2, 90)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(39, 20)
        Me.KryptonLabel6.TabIndex = 184
        Me.KryptonLabel6.Values.Text = "E.T.A:"
        '
        'chkbxDel
        '
        Me.chkbxDel.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxDel.Location = New System.Drawing.Point(676, 38)
        Me.chkbxDel.Name = "chkbxDel"
        Me.chkbxDel.Size = New System.Drawing.Size(59, 20)
        Me.chkbxDel.TabIndex = 182
        Me.chkbxDel.Text = "Delete"
        Me.chkbxDel.Values.Text = "Delete"
        Me.chkbxDel.Visible = False
        '
        'pnlDateReceived
        '
        Me.pnlDateReceived.Controls.Add(Me.dtpDateFileReceived)
        Me.pnlDateReceived.Controls.Add(Me.KryptonLabel2)
        Me.pnlDateReceived.Location = New System.Drawing.Point(503, 3)
        Me.pnlDateReceived.Name = "pnlDateReceived"
        Me.pnlDateReceived.Size = New System.Drawing.Size(238, 31)
        Me.pnlDateReceived.TabIndex = 181
        '
        'dtpDateFileReceived
        '
        Me.dtpDateFileReceived.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateFileReceived.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateFileReceived.Location = New System.Drawing.Point(99, 6)
        Me.dtpDateFileReceived.Name = "dtpDateFileReceived"
        Me.dtpDateFileReceived.Size = New System.Drawing.Size(134, 20)
        Me.dtpDateFileReceived.TabIndex = 6
        Me.dtpDateFileReceived.Value = New Date(2001, 1, 1, 17, 32, 0, 0)
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(4, 6)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(91, 20)
        Me.KryptonLabel2.TabIndex = 179
        Me.KryptonLabel2.Values.Text = "Date Received:"
        '
        'chkbxManifestSent
        '
        Me.chkbxManifestSent.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxManifestSent.Location = New System.Drawing.Point(10, 117)
        Me.chkbxManifestSent.Name = "chkbxManifestSent"
        Me.chkbxManifestSent.Size = New System.Drawing.Size(98, 20)
        Me.chkbxManifestSent.TabIndex = 101
        Me.chkbxManifestSent.Text = "Manifest Sent"
        Me.chkbxManifestSent.Values.Text = "Manifest Sent"
        '
        'cboFreeHandEmployee
        '
        Me.cboFreeHandEmployee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFreeHandEmployee.FormattingEnabled = True
        Me.cboFreeHandEmployee.Location = New System.Drawing.Point(291, 8)
        Me.cboFreeHandEmployee.Name = "cboFreeHandEmployee"
        Me.cboFreeHandEmployee.Size = New System.Drawing.Size(203, 21)
        Me.cboFreeHandEmployee.TabIndex = 122
        '
        'dtpDateManifestSent
        '
        Me.dtpDateManifestSent.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateManifestSent.Enabled = False
        Me.dtpDateManifestSent.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateManifestSent.Location = New System.Drawing.Point(115, 117)
        Me.dtpDateManifestSent.Name = "dtpDateManifestSent"
        Me.dtpDateManifestSent.Size = New System.Drawing.Size(134, 20)
        Me.dtpDateManifestSent.TabIndex = 102
        Me.dtpDateManifestSent.Value = New Date(2001, 1, 1, 17, 32, 0, 0)
        '
        'KryptonLabel44
        '
        Me.KryptonLabel44.Location = New System.Drawing.Point(211, 9)
        Me.KryptonLabel44.Name = "KryptonLabel44"
        Me.KryptonLabel44.Size = New System.Drawing.Size(74, 20)
        Me.KryptonLabel44.TabIndex = 121
        Me.KryptonLabel44.Values.Text = "Initiated By:"
        '
        'chkbxFreehandPaid
        '
        Me.chkbxFreehandPaid.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxFreehandPaid.Location = New System.Drawing.Point(10, 144)
        Me.chkbxFreehandPaid.Name = "chkbxFreehandPaid"
        Me.chkbxFreehandPaid.Size = New System.Drawing.Size(95, 20)
        Me.chkbxFreehandPaid.TabIndex = 98
        Me.chkbxFreehandPaid.Text = "Charges Paid"
        Me.chkbxFreehandPaid.Values.Text = "Charges Paid"
        '
        'dtpIntDelOrder
        '
        Me.dtpIntDelOrder.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpIntDelOrder.Enabled = False
        Me.dtpIntDelOrder.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpIntDelOrder.Location = New System.Drawing.Point(417, 147)
        Me.dtpIntDelOrder.Name = "dtpIntDelOrder"
        Me.dtpIntDelOrder.Size = New System.Drawing.Size(134, 20)
        Me.dtpIntDelOrder.TabIndex = 99
        Me.dtpIntDelOrder.Value = New Date(2001, 1, 1, 17, 32, 0, 0)
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(0, 63)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(106, 20)
        Me.KryptonLabel1.TabIndex = 179
        Me.KryptonLabel1.Values.Text = "Free Hand Status:"
        '
        'chkbxIntDelOrder
        '
        Me.chkbxIntDelOrder.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxIntDelOrder.Location = New System.Drawing.Point(275, 145)
        Me.chkbxIntDelOrder.Name = "chkbxIntDelOrder"
        Me.chkbxIntDelOrder.Size = New System.Drawing.Size(136, 20)
        Me.chkbxIntDelOrder.TabIndex = 98
        Me.chkbxIntDelOrder.Text = "Internal D.O. Release"
        Me.chkbxIntDelOrder.Values.Text = "Internal D.O. Release"
        '
        'cboFreeHandStatus
        '
        Me.cboFreeHandStatus.FormattingEnabled = True
        Me.cboFreeHandStatus.Items.AddRange(New Object() {"AWAITING VESSEL", "CLEARED BY COMPANY", "PENDING RELEASE"})
        Me.cboFreeHandStatus.Location = New System.Drawing.Point(115, 63)
        Me.cboFreeHandStatus.Name = "cboFreeHandStatus"
        Me.cboFreeHandStatus.Size = New System.Drawing.Size(289, 21)
        Me.cboFreeHandStatus.Sorted = True
        Me.cboFreeHandStatus.TabIndex = 178
        '
        'txtFreehandRemarks
        '
        Me.txtFreehandRemarks.Location = New System.Drawing.Point(471, 67)
        Me.txtFreehandRemarks.Multiline = True
        Me.txtFreehandRemarks.Name = "txtFreehandRemarks"
        Me.txtFreehandRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtFreehandRemarks.Size = New System.Drawing.Size(263, 44)
        Me.txtFreehandRemarks.TabIndex = 16
        '
        'KryptonLabel34
        '
        Me.KryptonLabel34.Location = New System.Drawing.Point(471, 45)
        Me.KryptonLabel34.Name = "KryptonLabel34"
        Me.KryptonLabel34.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel34.TabIndex = 13
        Me.KryptonLabel34.Values.Text = "Remarks:"
        '
        'lblRelExamSaveInfo
        '
        Me.lblRelExamSaveInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblRelExamSaveInfo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRelExamSaveInfo.ForeColor = System.Drawing.Color.Green
        Me.lblRelExamSaveInfo.Location = New System.Drawing.Point(750, 148)
        Me.lblRelExamSaveInfo.Name = "lblRelExamSaveInfo"
        Me.lblRelExamSaveInfo.Size = New System.Drawing.Size(232, 26)
        Me.lblRelExamSaveInfo.TabIndex = 96
        '
        'krPagePickup
        '
        Me.krPagePickup.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPagePickup.Controls.Add(Me.lvPickUpPending1)
        Me.krPagePickup.Controls.Add(Me.KryptonPanel5)
        Me.krPagePickup.Flags = 65534
        Me.krPagePickup.LastVisibleSet = True
        Me.krPagePickup.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPagePickup.Name = "krPagePickup"
        Me.krPagePickup.Size = New System.Drawing.Size(1045, 469)
        Me.krPagePickup.Text = "PICK UP"
        Me.krPagePickup.ToolTipTitle = "Page ToolTip"
        Me.krPagePickup.UniqueName = "B1FE9702525B49A228BED2C1453CAC5E"
        '
        'lvPickUpPending1
        '
        Me.lvPickUpPending1.AllColumns.Add(Me.OlvColumn9)
        Me.lvPickUpPending1.AllColumns.Add(Me.OlvColumn10)
        Me.lvPickUpPending1.AllColumns.Add(Me.OlvColumn11)
        Me.lvPickUpPending1.AllColumns.Add(Me.OlvColumn12)
        Me.lvPickUpPending1.AllColumns.Add(Me.OlvColumn13)
        Me.lvPickUpPending1.AllColumns.Add(Me.OlvColumn14)
        Me.lvPickUpPending1.AllColumns.Add(Me.OlvColumn15)
        Me.lvPickUpPending1.AllColumns.Add(Me.OlvColumn16)
        Me.lvPickUpPending1.AllColumns.Add(Me.OlvColumn17)
        Me.lvPickUpPending1.AllColumns.Add(Me.OlvColumn18)
        Me.lvPickUpPending1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvPickUpPending1.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvPickUpPending1.CellEditUseWholeCell = False
        Me.lvPickUpPending1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn9, Me.OlvColumn10, Me.OlvColumn11, Me.OlvColumn12, Me.OlvColumn13, Me.OlvColumn14, Me.OlvColumn15, Me.OlvColumn16, Me.OlvColumn17, Me.OlvColumn18})
        Me.lvPickUpPending1.ContextMenuStrip = Me.cmuPickUp
        Me.lvPickUpPending1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvPickUpPending1.FullRowSelect = True
        Me.lvPickUpPending1.GridLines = True
        Me.lvPickUpPending1.HideSelection = False
        Me.lvPickUpPending1.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvPickUpPending1.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvPickUpPending1.Location = New System.Drawing.Point(6, 5)
        Me.lvPickUpPending1.Name = "lvPickUpPending1"
        Me.lvPickUpPending1.ShowItemCountOnGroups = True
        Me.lvPickUpPending1.Size = New System.Drawing.Size(1040, 245)
        Me.lvPickUpPending1.Sorting = System.Windows.Forms.SortOrder.Descending
        Me.lvPickUpPending1.TabIndex = 134
        Me.lvPickUpPending1.UseCompatibleStateImageBehavior = False
        Me.lvPickUpPending1.View = System.Windows.Forms.View.Details
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "norrarix.TrackingConso.MonthDocsReceived"
        Me.OlvColumn9.AspectToStringFormat = "{0:d/M/yyyy}"
        Me.OlvColumn9.Text = "Month"
        Me.OlvColumn9.Width = 2
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "norrarix.DateDocReceived"
        Me.OlvColumn10.AspectToStringFormat = "{0:d/M/yyyy}"
        Me.OlvColumn10.Text = "DATE RECVD"
        Me.OlvColumn10.Width = 127
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn11.Text = "MBL NO."
        Me.OlvColumn11.Width = 138
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "norrarix.billoflading"
        Me.OlvColumn12.Text = "HBL NO."
        Me.OlvColumn12.Width = 100
        '
        'OlvColumn13
        '
        Me.OlvColumn13.AspectName = "client.name"
        Me.OlvColumn13.Text = "CONSIGNEE'S NAME"
        Me.OlvColumn13.Width = 218
        '
        'OlvColumn14
        '
        Me.OlvColumn14.AspectName = "ClientPackage"
        Me.OlvColumn14.Text = "CARGO DESCRIPTION"
        Me.OlvColumn14.Width = 171
        '
        'OlvColumn15
        '
        Me.OlvColumn15.AspectName = "norrarix.oceanmaster.mastervessel.name"
        Me.OlvColumn15.Text = "VESSEL/FLIGHT"
        Me.OlvColumn15.Width = 120
        '
        'OlvColumn16
        '
        Me.OlvColumn16.AspectName = "norrarix.oceanmaster.eta"
        Me.OlvColumn16.AspectToStringFormat = "{0:d/M/yyyy}"
        Me.OlvColumn16.Text = "ETA"
        Me.OlvColumn16.Width = 120
        '
        'OlvColumn17
        '
        Me.OlvColumn17.AspectName = "norrarix.trackingstatus"
        Me.OlvColumn17.Text = "Status / Remarks"
        Me.OlvColumn17.Width = 250
        '
        'OlvColumn18
        '
        Me.OlvColumn18.AspectName = "norrarix.oceanmaster.portofloading.name"
        Me.OlvColumn18.Text = "COUNTRY"
        '
        'cmuPickUp
        '
        Me.cmuPickUp.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuPickUp.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmuPickupEditMaster, Me.cmuPickupEditHouse, Me.cmuPickupEditPackage, Me.cmuPickupClientDetails, Me.cmuPickupEditManifest, Me.cmuPickupDOReleaseLetter})
        Me.cmuPickUp.Name = "cmuOptions"
        Me.cmuPickUp.Size = New System.Drawing.Size(172, 136)
        '
        'cmuPickupEditMaster
        '
        Me.cmuPickupEditMaster.Name = "cmuPickupEditMaster"
        Me.cmuPickupEditMaster.Size = New System.Drawing.Size(171, 22)
        Me.cmuPickupEditMaster.Text = "Edit Master"
        '
        'cmuPickupEditHouse
        '
        Me.cmuPickupEditHouse.Name = "cmuPickupEditHouse"
        Me.cmuPickupEditHouse.Size = New System.Drawing.Size(171, 22)
        Me.cmuPickupEditHouse.Text = "Edit House"
        '
        'cmuPickupEditPackage
        '
        Me.cmuPickupEditPackage.Name = "cmuPickupEditPackage"
        Me.cmuPickupEditPackage.Size = New System.Drawing.Size(171, 22)
        Me.cmuPickupEditPackage.Text = "Edit Package"
        '
        'cmuPickupClientDetails
        '
        Me.cmuPickupClientDetails.Name = "cmuPickupClientDetails"
        Me.cmuPickupClientDetails.Size = New System.Drawing.Size(171, 22)
        Me.cmuPickupClientDetails.Text = "Client Details"
        '
        'cmuPickupEditManifest
        '
        Me.cmuPickupEditManifest.Name = "cmuPickupEditManifest"
        Me.cmuPickupEditManifest.Size = New System.Drawing.Size(171, 22)
        Me.cmuPickupEditManifest.Text = "Manifest"
        '
        'cmuPickupDOReleaseLetter
        '
        Me.cmuPickupDOReleaseLetter.Name = "cmuPickupDOReleaseLetter"
        Me.cmuPickupDOReleaseLetter.Size = New System.Drawing.Size(171, 22)
        Me.cmuPickupDOReleaseLetter.Text = "D/O Release Letter"
        '
        'KryptonPanel5
        '
        Me.KryptonPanel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel5.Controls.Add(Me.lvPickup)
        Me.KryptonPanel5.Controls.Add(Me.lblPickupSaveResults)
        Me.KryptonPanel5.Controls.Add(Me.pnlPickupMain)
        Me.KryptonPanel5.Controls.Add(Me.btnPickupCancel)
        Me.KryptonPanel5.Controls.Add(Me.btnPickupAdd)
        Me.KryptonPanel5.Controls.Add(Me.StiButton6)
        Me.KryptonPanel5.Location = New System.Drawing.Point(5, 246)
        Me.KryptonPanel5.Name = "KryptonPanel5"
        Me.KryptonPanel5.Size = New System.Drawing.Size(1036, 218)
        Me.KryptonPanel5.TabIndex = 0
        '
        'lvPickup
        '
        Me.lvPickup.AllColumns.Add(Me.OlvColumn67)
        Me.lvPickup.CellEditUseWholeCell = False
        Me.lvPickup.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn67})
        Me.lvPickup.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvPickup.FullRowSelect = True
        Me.lvPickup.HideSelection = False
        Me.lvPickup.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvPickup.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvPickup.Location = New System.Drawing.Point(798, 34)
        Me.lvPickup.Name = "lvPickup"
        Me.lvPickup.ShowGroups = False
        Me.lvPickup.Size = New System.Drawing.Size(205, 67)
        Me.lvPickup.TabIndex = 107
        Me.lvPickup.UseCompatibleStateImageBehavior = False
        Me.lvPickup.View = System.Windows.Forms.View.Details
        '
        'OlvColumn67
        '
        Me.OlvColumn67.AspectName = "DateDocsReceived"
        Me.OlvColumn67.AspectToStringFormat = "{0:D}"
        Me.OlvColumn67.Text = "Date Docs. Received"
        Me.OlvColumn67.Width = 195
        '
        'lblPickupSaveResults
        '
        Me.lblPickupSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblPickupSaveResults.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPickupSaveResults.ForeColor = System.Drawing.Color.GreenYellow
        Me.lblPickupSaveResults.Location = New System.Drawing.Point(798, 192)
        Me.lblPickupSaveResults.Name = "lblPickupSaveResults"
        Me.lblPickupSaveResults.Size = New System.Drawing.Size(221, 19)
        Me.lblPickupSaveResults.TabIndex = 100
        '
        'pnlPickupMain
        '
        Me.pnlPickupMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlPickupMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPickupMain.Controls.Add(Me.lblPickUpBLs)
        Me.pnlPickupMain.Controls.Add(Me.chkbxPickUpQuotationSent)
        Me.pnlPickupMain.Controls.Add(Me.dtpPickUpIntDelOrder)
        Me.pnlPickupMain.Controls.Add(Me.cboPickUpCurrency)
        Me.pnlPickupMain.Controls.Add(Me.txtPickUpHandlingCharges)
        Me.pnlPickupMain.Controls.Add(Me.txtPickUpFreightAmount)
        Me.pnlPickupMain.Controls.Add(Me.Label2)
        Me.pnlPickupMain.Controls.Add(Me.Label3)
        Me.pnlPickupMain.Controls.Add(Me.txtPickUpRemarks)
        Me.pnlPickupMain.Controls.Add(Me.KryptonLabel11)
        Me.pnlPickupMain.Controls.Add(Me.cboPickUpType)
        Me.pnlPickupMain.Controls.Add(Me.KryptonLabel46)
        Me.pnlPickupMain.Controls.Add(Me.KryptonLabel5)
        Me.pnlPickupMain.Controls.Add(Me.chkbxPickupChargesPaid)
        Me.pnlPickupMain.Controls.Add(Me.dtpDateBooked)
        Me.pnlPickupMain.Controls.Add(Me.KryptonLabel4)
        Me.pnlPickupMain.Controls.Add(Me.chkbxPickUpBooked)
        Me.pnlPickupMain.Controls.Add(Me.chkbxDocsReceived)
        Me.pnlPickupMain.Controls.Add(Me.cboPickupStatus)
        Me.pnlPickupMain.Controls.Add(Me.chkbxDropConfirmed)
        Me.pnlPickupMain.Controls.Add(Me.KryptonLabel35)
        Me.pnlPickupMain.Controls.Add(Me.dtpDatePickupDocReceived)
        Me.pnlPickupMain.Controls.Add(Me.cboPickUpEmployee)
        Me.pnlPickupMain.Controls.Add(Me.dtpPickupDate)
        Me.pnlPickupMain.Controls.Add(Me.txtBookingNo)
        Me.pnlPickupMain.Controls.Add(Me.dtpPickupETA)
        Me.pnlPickupMain.Controls.Add(Me.chkbxPickupDORelease)
        Me.pnlPickupMain.Controls.Add(Me.chkbxPickup)
        Me.pnlPickupMain.Controls.Add(Me.chkbxPickupManifestSent)
        Me.pnlPickupMain.Controls.Add(Me.chkbxPickUpCompanyClearing)
        Me.pnlPickupMain.Controls.Add(Me.KryptonLabel3)
        Me.pnlPickupMain.Controls.Add(Me.txtPickUpLocation)
        Me.pnlPickupMain.Controls.Add(Me.dtpPickupETD)
        Me.pnlPickupMain.Controls.Add(Me.KryptonLabel37)
        Me.pnlPickupMain.Controls.Add(Me.KryptonLabel33)
        Me.pnlPickupMain.Location = New System.Drawing.Point(4, 3)
        Me.pnlPickupMain.Name = "pnlPickupMain"
        Me.pnlPickupMain.Size = New System.Drawing.Size(788, 209)
        Me.pnlPickupMain.TabIndex = 99
        '
        'lblPickUpBLs
        '
        Me.lblPickUpBLs.AutoSize = True
        Me.lblPickUpBLs.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPickUpBLs.ForeColor = System.Drawing.Color.Crimson
        Me.lblPickUpBLs.Location = New System.Drawing.Point(568, 10)
        Me.lblPickUpBLs.Name = "lblPickUpBLs"
        Me.lblPickUpBLs.Size = New System.Drawing.Size(12, 17)
        Me.lblPickUpBLs.TabIndex = 212
        Me.lblPickUpBLs.Text = "."
        '
        'chkbxPickUpQuotationSent
        '
        Me.chkbxPickUpQuotationSent.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxPickUpQuotationSent.Location = New System.Drawing.Point(10, 163)
        Me.chkbxPickUpQuotationSent.Name = "chkbxPickUpQuotationSent"
        Me.chkbxPickUpQuotationSent.Size = New System.Drawing.Size(107, 20)
        Me.chkbxPickUpQuotationSent.TabIndex = 200
        Me.chkbxPickUpQuotationSent.Text = "Quotation Sent"
        Me.chkbxPickUpQuotationSent.Values.Text = "Quotation Sent"
        '
        'dtpPickUpIntDelOrder
        '
        Me.dtpPickUpIntDelOrder.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpPickUpIntDelOrder.Enabled = False
        Me.dtpPickUpIntDelOrder.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPickUpIntDelOrder.Location = New System.Drawing.Point(648, 183)
        Me.dtpPickUpIntDelOrder.Name = "dtpPickUpIntDelOrder"
        Me.dtpPickUpIntDelOrder.Size = New System.Drawing.Size(134, 20)
        Me.dtpPickUpIntDelOrder.TabIndex = 199
        Me.dtpPickUpIntDelOrder.Value = New Date(2001, 1, 1, 17, 32, 0, 0)
        '
        'cboPickUpCurrency
        '
        Me.cboPickUpCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPickUpCurrency.FormattingEnabled = True
        Me.cboPickUpCurrency.Location = New System.Drawing.Point(348, 76)
        Me.cboPickUpCurrency.Name = "cboPickUpCurrency"
        Me.cboPickUpCurrency.Size = New System.Drawing.Size(63, 21)
        Me.cboPickUpCurrency.Sorted = True
        Me.cboPickUpCurrency.TabIndex = 198
        '
        'txtPickUpHandlingCharges
        '
        Me.txtPickUpHandlingCharges.Location = New System.Drawing.Point(613, 76)
        Me.txtPickUpHandlingCharges.Masked = MaskedTextBox.Mask.Decimal
        Me.txtPickUpHandlingCharges.Name = "txtPickUpHandlingCharges"
        Me.txtPickUpHandlingCharges.Size = New System.Drawing.Size(80, 20)
        Me.txtPickUpHandlingCharges.TabIndex = 194
        '
        'txtPickUpFreightAmount
        '
        Me.txtPickUpFreightAmount.Location = New System.Drawing.Point(416, 76)
        Me.txtPickUpFreightAmount.Masked = MaskedTextBox.Mask.Decimal
        Me.txtPickUpFreightAmount.Name = "txtPickUpFreightAmount"
        Me.txtPickUpFreightAmount.Size = New System.Drawing.Size(88, 20)
        Me.txtPickUpFreightAmount.TabIndex = 195
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(513, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 13)
        Me.Label2.TabIndex = 196
        Me.Label2.Text = "Handling Charges:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(232, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(111, 13)
        Me.Label3.TabIndex = 197
        Me.Label3.Text = "Freight Amount (+HC):"
        '
        'txtPickUpRemarks
        '
        Me.txtPickUpRemarks.Location = New System.Drawing.Point(184, 168)
        Me.txtPickUpRemarks.Multiline = True
        Me.txtPickUpRemarks.Name = "txtPickUpRemarks"
        Me.txtPickUpRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPickUpRemarks.Size = New System.Drawing.Size(341, 35)
        Me.txtPickUpRemarks.TabIndex = 188
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Location = New System.Drawing.Point(123, 186)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel11.TabIndex = 187
        Me.KryptonLabel11.Values.Text = "Remarks:"
        '
        'cboPickUpType
        '
        Me.cboPickUpType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPickUpType.FormattingEnabled = True
        Me.cboPickUpType.Items.AddRange(New Object() {"FOB", "EX-WORKS", "CIF"})
        Me.cboPickUpType.Location = New System.Drawing.Point(192, 40)
        Me.cboPickUpType.Name = "cboPickUpType"
        Me.cboPickUpType.Size = New System.Drawing.Size(142, 21)
        Me.cboPickUpType.TabIndex = 186
        '
        'KryptonLabel46
        '
        Me.KryptonLabel46.Location = New System.Drawing.Point(9, 6)
        Me.KryptonLabel46.Name = "KryptonLabel46"
        Me.KryptonLabel46.Size = New System.Drawing.Size(74, 20)
        Me.KryptonLabel46.TabIndex = 123
        Me.KryptonLabel46.Values.Text = "Initiated By:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(123, 40)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel5.TabIndex = 185
        Me.KryptonLabel5.Values.Text = "Drop Type:"
        '
        'chkbxPickupChargesPaid
        '
        Me.chkbxPickupChargesPaid.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxPickupChargesPaid.Location = New System.Drawing.Point(611, 108)
        Me.chkbxPickupChargesPaid.Name = "chkbxPickupChargesPaid"
        Me.chkbxPickupChargesPaid.Size = New System.Drawing.Size(95, 20)
        Me.chkbxPickupChargesPaid.TabIndex = 103
        Me.chkbxPickupChargesPaid.Text = "Charges Paid"
        Me.chkbxPickupChargesPaid.Values.Text = "Charges Paid"
        '
        'dtpDateBooked
        '
        Me.dtpDateBooked.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateBooked.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateBooked.Location = New System.Drawing.Point(71, 76)
        Me.dtpDateBooked.Name = "dtpDateBooked"
        Me.dtpDateBooked.Size = New System.Drawing.Size(134, 20)
        Me.dtpDateBooked.TabIndex = 102
        Me.dtpDateBooked.Value = New Date(2001, 1, 1, 18, 44, 0, 0)
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(10, 138)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(86, 20)
        Me.KryptonLabel4.TabIndex = 126
        Me.KryptonLabel4.Values.Text = "Pickup Status:"
        '
        'chkbxPickUpBooked
        '
        Me.chkbxPickUpBooked.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxPickUpBooked.Location = New System.Drawing.Point(4, 76)
        Me.chkbxPickUpBooked.Name = "chkbxPickUpBooked"
        Me.chkbxPickUpBooked.Size = New System.Drawing.Size(65, 20)
        Me.chkbxPickUpBooked.TabIndex = 103
        Me.chkbxPickUpBooked.Text = "Booked"
        Me.chkbxPickUpBooked.Values.Text = "Booked"
        '
        'chkbxDocsReceived
        '
        Me.chkbxDocsReceived.Checked = True
        Me.chkbxDocsReceived.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbxDocsReceived.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxDocsReceived.Location = New System.Drawing.Point(314, 7)
        Me.chkbxDocsReceived.Name = "chkbxDocsReceived"
        Me.chkbxDocsReceived.Size = New System.Drawing.Size(108, 20)
        Me.chkbxDocsReceived.TabIndex = 108
        Me.chkbxDocsReceived.Text = "Docs. Received:"
        Me.chkbxDocsReceived.Values.Text = "Docs. Received:"
        '
        'cboPickupStatus
        '
        Me.cboPickupStatus.FormattingEnabled = True
        Me.cboPickupStatus.Location = New System.Drawing.Point(99, 138)
        Me.cboPickupStatus.Name = "cboPickupStatus"
        Me.cboPickupStatus.Size = New System.Drawing.Size(277, 21)
        Me.cboPickupStatus.TabIndex = 125
        '
        'chkbxDropConfirmed
        '
        Me.chkbxDropConfirmed.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxDropConfirmed.Location = New System.Drawing.Point(9, 40)
        Me.chkbxDropConfirmed.Name = "chkbxDropConfirmed"
        Me.chkbxDropConfirmed.Size = New System.Drawing.Size(112, 20)
        Me.chkbxDropConfirmed.TabIndex = 102
        Me.chkbxDropConfirmed.Text = "Drop Confirmed"
        Me.chkbxDropConfirmed.Values.Text = "Drop Confirmed"
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.Location = New System.Drawing.Point(5, 108)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel35.TabIndex = 104
        Me.KryptonLabel35.Values.Text = "Booking No:"
        '
        'dtpDatePickupDocReceived
        '
        Me.dtpDatePickupDocReceived.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDatePickupDocReceived.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDatePickupDocReceived.Location = New System.Drawing.Point(428, 7)
        Me.dtpDatePickupDocReceived.Name = "dtpDatePickupDocReceived"
        Me.dtpDatePickupDocReceived.Size = New System.Drawing.Size(134, 20)
        Me.dtpDatePickupDocReceived.TabIndex = 1
        '
        'cboPickUpEmployee
        '
        Me.cboPickUpEmployee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPickUpEmployee.Enabled = False
        Me.cboPickUpEmployee.FormattingEnabled = True
        Me.cboPickUpEmployee.Location = New System.Drawing.Point(89, 6)
        Me.cboPickUpEmployee.Name = "cboPickUpEmployee"
        Me.cboPickUpEmployee.Size = New System.Drawing.Size(198, 21)
        Me.cboPickUpEmployee.TabIndex = 124
        '
        'dtpPickupDate
        '
        Me.dtpPickupDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpPickupDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPickupDate.Location = New System.Drawing.Point(428, 40)
        Me.dtpPickupDate.Name = "dtpPickupDate"
        Me.dtpPickupDate.Size = New System.Drawing.Size(134, 20)
        Me.dtpPickupDate.TabIndex = 4
        Me.dtpPickupDate.Value = New Date(2001, 1, 1, 18, 44, 0, 0)
        '
        'txtBookingNo
        '
        Me.txtBookingNo.Location = New System.Drawing.Point(89, 108)
        Me.txtBookingNo.Name = "txtBookingNo"
        Me.txtBookingNo.Size = New System.Drawing.Size(113, 23)
        Me.txtBookingNo.TabIndex = 105
        '
        'dtpPickupETA
        '
        Me.dtpPickupETA.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpPickupETA.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPickupETA.Location = New System.Drawing.Point(435, 108)
        Me.dtpPickupETA.Name = "dtpPickupETA"
        Me.dtpPickupETA.Size = New System.Drawing.Size(132, 20)
        Me.dtpPickupETA.TabIndex = 3
        Me.dtpPickupETA.Value = New Date(2001, 1, 1, 18, 44, 0, 0)
        '
        'chkbxPickupDORelease
        '
        Me.chkbxPickupDORelease.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxPickupDORelease.Location = New System.Drawing.Point(531, 183)
        Me.chkbxPickupDORelease.Name = "chkbxPickupDORelease"
        Me.chkbxPickupDORelease.Size = New System.Drawing.Size(115, 20)
        Me.chkbxPickupDORelease.TabIndex = 110
        Me.chkbxPickupDORelease.Text = "Int. D.O. Release:"
        Me.chkbxPickupDORelease.Values.Text = "Int. D.O. Release:"
        '
        'chkbxPickup
        '
        Me.chkbxPickup.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxPickup.Location = New System.Drawing.Point(362, 40)
        Me.chkbxPickup.Name = "chkbxPickup"
        Me.chkbxPickup.Size = New System.Drawing.Size(60, 20)
        Me.chkbxPickup.TabIndex = 110
        Me.chkbxPickup.Text = "Pickup"
        Me.chkbxPickup.Values.Text = "Pickup"
        '
        'chkbxPickupManifestSent
        '
        Me.chkbxPickupManifestSent.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxPickupManifestSent.Location = New System.Drawing.Point(10, 185)
        Me.chkbxPickupManifestSent.Name = "chkbxPickupManifestSent"
        Me.chkbxPickupManifestSent.Size = New System.Drawing.Size(98, 20)
        Me.chkbxPickupManifestSent.TabIndex = 110
        Me.chkbxPickupManifestSent.Text = "Manifest Sent"
        Me.chkbxPickupManifestSent.Values.Text = "Manifest Sent"
        '
        'chkbxPickUpCompanyClearing
        '
        Me.chkbxPickUpCompanyClearing.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxPickUpCompanyClearing.Location = New System.Drawing.Point(648, 148)
        Me.chkbxPickUpCompanyClearing.Name = "chkbxPickUpCompanyClearing"
        Me.chkbxPickUpCompanyClearing.Size = New System.Drawing.Size(124, 20)
        Me.chkbxPickUpCompanyClearing.TabIndex = 101
        Me.chkbxPickUpCompanyClearing.Text = "Company Clearing"
        Me.chkbxPickUpCompanyClearing.Values.Text = "Company Clearing"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(389, 108)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(39, 20)
        Me.KryptonLabel3.TabIndex = 107
        Me.KryptonLabel3.Values.Text = "E.T.A:"
        '
        'txtPickUpLocation
        '
        Me.txtPickUpLocation.Location = New System.Drawing.Point(658, 44)
        Me.txtPickUpLocation.Name = "txtPickUpLocation"
        Me.txtPickUpLocation.Size = New System.Drawing.Size(125, 23)
        Me.txtPickUpLocation.TabIndex = 105
        '
        'dtpPickupETD
        '
        Me.dtpPickupETD.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpPickupETD.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPickupETD.Location = New System.Drawing.Point(254, 108)
        Me.dtpPickupETD.Name = "dtpPickupETD"
        Me.dtpPickupETD.Size = New System.Drawing.Size(132, 20)
        Me.dtpPickupETD.TabIndex = 3
        Me.dtpPickupETD.Value = New Date(2017, 10, 30, 0, 0, 0, 0)
        '
        'KryptonLabel37
        '
        Me.KryptonLabel37.Location = New System.Drawing.Point(208, 108)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.Size = New System.Drawing.Size(40, 20)
        Me.KryptonLabel37.TabIndex = 107
        Me.KryptonLabel37.Values.Text = "E.T.D:"
        '
        'KryptonLabel33
        '
        Me.KryptonLabel33.Location = New System.Drawing.Point(595, 44)
        Me.KryptonLabel33.Name = "KryptonLabel33"
        Me.KryptonLabel33.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel33.TabIndex = 104
        Me.KryptonLabel33.Values.Text = "Location:"
        '
        'btnPickupCancel
        '
        Me.btnPickupCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnPickupCancel.Image = Nothing
        Me.btnPickupCancel.Location = New System.Drawing.Point(968, 104)
        Me.btnPickupCancel.Name = "btnPickupCancel"
        Me.btnPickupCancel.Size = New System.Drawing.Size(68, 29)
        Me.btnPickupCancel.TabIndex = 97
        Me.btnPickupCancel.Text = "&Cancel"
        Me.btnPickupCancel.UseVisualStyleBackColor = True
        Me.btnPickupCancel.Visible = False
        '
        'btnPickupAdd
        '
        Me.btnPickupAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnPickupAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPickupAdd.Image = Nothing
        Me.btnPickupAdd.Location = New System.Drawing.Point(801, 116)
        Me.btnPickupAdd.Name = "btnPickupAdd"
        Me.btnPickupAdd.Size = New System.Drawing.Size(158, 56)
        Me.btnPickupAdd.TabIndex = 95
        Me.btnPickupAdd.Text = "&Update"
        Me.btnPickupAdd.UseVisualStyleBackColor = True
        '
        'StiButton6
        '
        Me.StiButton6.BackColor = System.Drawing.Color.Transparent
        Me.StiButton6.Enabled = False
        Me.StiButton6.Image = Nothing
        Me.StiButton6.Location = New System.Drawing.Point(965, 137)
        Me.StiButton6.Name = "StiButton6"
        Me.StiButton6.Size = New System.Drawing.Size(68, 29)
        Me.StiButton6.TabIndex = 96
        Me.StiButton6.Text = "&Delete"
        Me.StiButton6.UseVisualStyleBackColor = True
        Me.StiButton6.Visible = False
        '
        'krPageConsoLead
        '
        Me.krPageConsoLead.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageConsoLead.Controls.Add(Me.Panel1)
        Me.krPageConsoLead.Controls.Add(Me.lvConsoLead)
        Me.krPageConsoLead.Flags = 65534
        Me.krPageConsoLead.LastVisibleSet = True
        Me.krPageConsoLead.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageConsoLead.Name = "krPageConsoLead"
        Me.krPageConsoLead.Size = New System.Drawing.Size(1045, 469)
        Me.krPageConsoLead.Text = "IMPORT OVERSEAS LEAD"
        Me.krPageConsoLead.ToolTipTitle = "Page ToolTip"
        Me.krPageConsoLead.UniqueName = "A960147ABA7B4142B396499179A2A135"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.KryptonLabel13)
        Me.Panel1.Controls.Add(Me.StiComboBox1)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.dtpConsoLeadDateReceived)
        Me.Panel1.Controls.Add(Me.KryptonLabel12)
        Me.Panel1.Location = New System.Drawing.Point(3, 412)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1040, 54)
        Me.Panel1.TabIndex = 182
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Location = New System.Drawing.Point(296, 9)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(106, 20)
        Me.KryptonLabel13.TabIndex = 214
        Me.KryptonLabel13.Values.Text = "Free Hand Status:"
        '
        'StiComboBox1
        '
        Me.StiComboBox1.FormattingEnabled = True
        Me.StiComboBox1.Items.AddRange(New Object() {"AWAITING VESSEL", "CLEARED BY COMPANY", "PENDING RELEASE"})
        Me.StiComboBox1.Location = New System.Drawing.Point(411, 9)
        Me.StiComboBox1.Name = "StiComboBox1"
        Me.StiComboBox1.Size = New System.Drawing.Size(289, 21)
        Me.StiComboBox1.Sorted = True
        Me.StiComboBox1.TabIndex = 213
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Crimson
        Me.Label5.Location = New System.Drawing.Point(258, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(12, 17)
        Me.Label5.TabIndex = 212
        Me.Label5.Text = "."
        '
        'dtpConsoLeadDateReceived
        '
        Me.dtpConsoLeadDateReceived.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpConsoLeadDateReceived.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpConsoLeadDateReceived.Location = New System.Drawing.Point(99, 6)
        Me.dtpConsoLeadDateReceived.Name = "dtpConsoLeadDateReceived"
        Me.dtpConsoLeadDateReceived.Size = New System.Drawing.Size(134, 20)
        Me.dtpConsoLeadDateReceived.TabIndex = 6
        Me.dtpConsoLeadDateReceived.Value = New Date(2001, 1, 1, 17, 32, 0, 0)
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Location = New System.Drawing.Point(4, 6)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(91, 20)
        Me.KryptonLabel12.TabIndex = 179
        Me.KryptonLabel12.Values.Text = "Date Received:"
        '
        'lvConsoLead
        '
        Me.lvConsoLead.AllColumns.Add(Me.OlvColumn19)
        Me.lvConsoLead.AllColumns.Add(Me.OlvColumn20)
        Me.lvConsoLead.AllColumns.Add(Me.OlvColumn21)
        Me.lvConsoLead.AllColumns.Add(Me.OlvColumn22)
        Me.lvConsoLead.AllColumns.Add(Me.OlvColumn23)
        Me.lvConsoLead.AllColumns.Add(Me.OlvColumn24)
        Me.lvConsoLead.AllColumns.Add(Me.OlvColumn25)
        Me.lvConsoLead.AllColumns.Add(Me.OlvColumn26)
        Me.lvConsoLead.AllColumns.Add(Me.OlvColumn27)
        Me.lvConsoLead.AllColumns.Add(Me.OlvColumn28)
        Me.lvConsoLead.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvConsoLead.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvConsoLead.CellEditUseWholeCell = False
        Me.lvConsoLead.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn19, Me.OlvColumn20, Me.OlvColumn21, Me.OlvColumn22, Me.OlvColumn23, Me.OlvColumn24, Me.OlvColumn25, Me.OlvColumn26, Me.OlvColumn27, Me.OlvColumn28})
        Me.lvConsoLead.ContextMenuStrip = Me.cmuOptions
        Me.lvConsoLead.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvConsoLead.FullRowSelect = True
        Me.lvConsoLead.GridLines = True
        Me.lvConsoLead.HideSelection = False
        Me.lvConsoLead.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvConsoLead.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvConsoLead.Location = New System.Drawing.Point(2, 3)
        Me.lvConsoLead.Name = "lvConsoLead"
        Me.lvConsoLead.ShowItemCountOnGroups = True
        Me.lvConsoLead.Size = New System.Drawing.Size(1040, 406)
        Me.lvConsoLead.Sorting = System.Windows.Forms.SortOrder.Descending
        Me.lvConsoLead.TabIndex = 133
        Me.lvConsoLead.UseCompatibleStateImageBehavior = False
        Me.lvConsoLead.View = System.Windows.Forms.View.Details
        '
        'OlvColumn19
        '
        Me.OlvColumn19.AspectName = "norrarix.TrackingConso.MonthDocsReceived"
        Me.OlvColumn19.AspectToStringFormat = "{0:d/M/yyyy}"
        Me.OlvColumn19.Text = "Month"
        Me.OlvColumn19.Width = 2
        '
        'OlvColumn20
        '
        Me.OlvColumn20.AspectName = "norrarix.DateDocReceived"
        Me.OlvColumn20.AspectToStringFormat = "{0:d/M/yyyy}"
        Me.OlvColumn20.Text = "DATE RECVD"
        Me.OlvColumn20.Width = 127
        '
        'OlvColumn21
        '
        Me.OlvColumn21.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn21.Text = "MBL NO."
        Me.OlvColumn21.Width = 138
        '
        'OlvColumn22
        '
        Me.OlvColumn22.AspectName = "norrarix.billoflading"
        Me.OlvColumn22.Text = "HBL NO."
        Me.OlvColumn22.Width = 100
        '
        'OlvColumn23
        '
        Me.OlvColumn23.AspectName = "client.name"
        Me.OlvColumn23.Text = "CONSIGNEE'S NAME"
        Me.OlvColumn23.Width = 218
        '
        'OlvColumn24
        '
        Me.OlvColumn24.AspectName = "ClientPackage"
        Me.OlvColumn24.Text = "CARGO DESCRIPTION"
        Me.OlvColumn24.Width = 171
        '
        'OlvColumn25
        '
        Me.OlvColumn25.AspectName = "norrarix.oceanmaster.mastervessel.name"
        Me.OlvColumn25.Text = "VESSEL/FLIGHT"
        Me.OlvColumn25.Width = 120
        '
        'OlvColumn26
        '
        Me.OlvColumn26.AspectName = "norrarix.oceanmaster.eta"
        Me.OlvColumn26.AspectToStringFormat = "{0:d/M/yyyy}"
        Me.OlvColumn26.Text = "ETA"
        Me.OlvColumn26.Width = 120
        '
        'OlvColumn27
        '
        Me.OlvColumn27.AspectName = "norrarix.trackingstatus"
        Me.OlvColumn27.Text = "STATUS / REMARKS"
        Me.OlvColumn27.Width = 250
        '
        'OlvColumn28
        '
        Me.OlvColumn28.AspectName = "norrarix.oceanmaster.portofloading.name"
        Me.OlvColumn28.Text = "COUNTRY"
        '
        'krPageGroupage
        '
        Me.krPageGroupage.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageGroupage.Controls.Add(Me.lvGroupage)
        Me.krPageGroupage.Flags = 65534
        Me.krPageGroupage.LastVisibleSet = True
        Me.krPageGroupage.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageGroupage.Name = "krPageGroupage"
        Me.krPageGroupage.Size = New System.Drawing.Size(1045, 469)
        Me.krPageGroupage.Text = "GROUPAGE SHIPMENT"
        Me.krPageGroupage.ToolTipTitle = "Page ToolTip"
        Me.krPageGroupage.UniqueName = "79C40CAE2A5B435B5CB0F012ECA2C53E"
        '
        'lvGroupage
        '
        Me.lvGroupage.AllColumns.Add(Me.OlvColumn29)
        Me.lvGroupage.AllColumns.Add(Me.OlvColumn30)
        Me.lvGroupage.AllColumns.Add(Me.OlvColumn31)
        Me.lvGroupage.AllColumns.Add(Me.OlvColumn32)
        Me.lvGroupage.AllColumns.Add(Me.OlvColumn33)
        Me.lvGroupage.AllColumns.Add(Me.OlvColumn34)
        Me.lvGroupage.AllColumns.Add(Me.OlvColumn35)
        Me.lvGroupage.AllColumns.Add(Me.OlvColumn36)
        Me.lvGroupage.AllColumns.Add(Me.OlvColumn37)
        Me.lvGroupage.AllColumns.Add(Me.OlvColumn38)
        Me.lvGroupage.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvGroupage.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvGroupage.CellEditUseWholeCell = False
        Me.lvGroupage.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn29, Me.OlvColumn30, Me.OlvColumn31, Me.OlvColumn32, Me.OlvColumn33, Me.OlvColumn34, Me.OlvColumn35, Me.OlvColumn36, Me.OlvColumn37, Me.OlvColumn38})
        Me.lvGroupage.ContextMenuStrip = Me.cmuOptions
        Me.lvGroupage.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvGroupage.FullRowSelect = True
        Me.lvGroupage.GridLines = True
        Me.lvGroupage.HideSelection = False
        Me.lvGroupage.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvGroupage.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvGroupage.Location = New System.Drawing.Point(2, 3)
        Me.lvGroupage.Name = "lvGroupage"
        Me.lvGroupage.ShowItemCountOnGroups = True
        Me.lvGroupage.Size = New System.Drawing.Size(1040, 415)
        Me.lvGroupage.Sorting = System.Windows.Forms.SortOrder.Descending
        Me.lvGroupage.TabIndex = 133
        Me.lvGroupage.UseCompatibleStateImageBehavior = False
        Me.lvGroupage.View = System.Windows.Forms.View.Details
        '
        'OlvColumn29
        '
        Me.OlvColumn29.AspectName = "norrarix.TrackingConso.MonthDocsReceived"
        Me.OlvColumn29.AspectToStringFormat = "{0:d/M/yyyy}"
        Me.OlvColumn29.Text = "Month"
        Me.OlvColumn29.Width = 2
        '
        'OlvColumn30
        '
        Me.OlvColumn30.AspectName = "norrarix.DateDocReceived"
        Me.OlvColumn30.AspectToStringFormat = "{0:d/M/yyyy}"
        Me.OlvColumn30.Text = "DATE RECVD"
        Me.OlvColumn30.Width = 127
        '
        'OlvColumn31
        '
        Me.OlvColumn31.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn31.Text = "MBL NO."
        Me.OlvColumn31.Width = 138
        '
        'OlvColumn32
        '
        Me.OlvColumn32.AspectName = "norrarix.billoflading"
        Me.OlvColumn32.Text = "HBL NO."
        Me.OlvColumn32.Width = 100
        '
        'OlvColumn33
        '
        Me.OlvColumn33.AspectName = "client.name"
        Me.OlvColumn33.Text = "CONSIGNEE'S NAME"
        Me.OlvColumn33.Width = 218
        '
        'OlvColumn34
        '
        Me.OlvColumn34.AspectName = "ClientPackage"
        Me.OlvColumn34.Text = "CARGO DESCRIPTION"
        Me.OlvColumn34.Width = 171
        '
        'OlvColumn35
        '
        Me.OlvColumn35.AspectName = "norrarix.oceanmaster.mastervessel.name"
        Me.OlvColumn35.Text = "VESSEL/FLIGHT"
        Me.OlvColumn35.Width = 120
        '
        'OlvColumn36
        '
        Me.OlvColumn36.AspectName = "norrarix.oceanmaster.eta"
        Me.OlvColumn36.AspectToStringFormat = "{0:d/M/yyyy}"
        Me.OlvColumn36.Text = "ETA"
        Me.OlvColumn36.Width = 120
        '
        'OlvColumn37
        '
        Me.OlvColumn37.AspectName = "norrarix.trackingstatus"
        Me.OlvColumn37.Text = "Status / Remarks"
        Me.OlvColumn37.Width = 250
        '
        'OlvColumn38
        '
        Me.OlvColumn38.AspectName = "norrarix.oceanmaster.portofloading.name"
        Me.OlvColumn38.Text = "COUNTRY"
        '
        'imageListSmall
        '
        Me.imageListSmall.ImageStream = CType(resources.GetObject("imageListSmall.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imageListSmall.TransparentColor = System.Drawing.Color.Transparent
        Me.imageListSmall.Images.SetKeyName(0, "compass")
        Me.imageListSmall.Images.SetKeyName(1, "down")
        Me.imageListSmall.Images.SetKeyName(2, "user")
        Me.imageListSmall.Images.SetKeyName(3, "find")
        Me.imageListSmall.Images.SetKeyName(4, "folder")
        Me.imageListSmall.Images.SetKeyName(5, "movie")
        Me.imageListSmall.Images.SetKeyName(6, "music")
        Me.imageListSmall.Images.SetKeyName(7, "no")
        Me.imageListSmall.Images.SetKeyName(8, "readonly")
        Me.imageListSmall.Images.SetKeyName(9, "public")
        Me.imageListSmall.Images.SetKeyName(10, "recycle")
        Me.imageListSmall.Images.SetKeyName(11, "spanner")
        Me.imageListSmall.Images.SetKeyName(12, "star")
        Me.imageListSmall.Images.SetKeyName(13, "tick")
        Me.imageListSmall.Images.SetKeyName(14, "archive")
        Me.imageListSmall.Images.SetKeyName(15, "system")
        Me.imageListSmall.Images.SetKeyName(16, "hidden")
        Me.imageListSmall.Images.SetKeyName(17, "temporary")
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'btnSelectBL
        '
        Me.btnSelectBL.Location = New System.Drawing.Point(285, 5)
        Me.btnSelectBL.Name = "btnSelectBL"
        Me.btnSelectBL.Size = New System.Drawing.Size(62, 24)
        Me.btnSelectBL.TabIndex = 103
        Me.btnSelectBL.Values.Text = "Select BL"
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(238, 5)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(39, 24)
        Me.btnSearch.TabIndex = 102
        Me.btnSearch.Values.Text = "Search BL"
        '
        'txtBL
        '
        Me.txtBL.Location = New System.Drawing.Point(84, 7)
        Me.txtBL.Name = "txtBL"
        Me.txtBL.Size = New System.Drawing.Size(147, 23)
        Me.txtBL.TabIndex = 101
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.Location = New System.Drawing.Point(4, 7)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(74, 18)
        Me.KryptonLabel40.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel40.TabIndex = 100
        Me.KryptonLabel40.Values.Text = "Search BL:"
        '
        'btnCritical
        '
        Me.btnCritical.Location = New System.Drawing.Point(896, 2)
        Me.btnCritical.Name = "btnCritical"
        Me.btnCritical.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.btnCritical.Size = New System.Drawing.Size(150, 24)
        Me.btnCritical.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.White
        Me.btnCritical.TabIndex = 104
        Me.btnCritical.Values.Image = CType(resources.GetObject("btnCritical.Values.Image"), System.Drawing.Image)
        Me.btnCritical.Values.Text = "Urgent / Critical Job"
        '
        'dtpUTo
        '
        Me.dtpUTo.CustomFormat = "dd MMM yyyy"
        Me.dtpUTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpUTo.Location = New System.Drawing.Point(553, 7)
        Me.dtpUTo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dtpUTo.Name = "dtpUTo"
        Me.dtpUTo.Size = New System.Drawing.Size(102, 20)
        Me.dtpUTo.TabIndex = 106
        '
        'dtpUFrom
        '
        Me.dtpUFrom.CustomFormat = "dd MMM yyyy"
        Me.dtpUFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpUFrom.Location = New System.Drawing.Point(446, 7)
        Me.dtpUFrom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dtpUFrom.Name = "dtpUFrom"
        Me.dtpUFrom.Size = New System.Drawing.Size(102, 20)
        Me.dtpUFrom.TabIndex = 105
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Location = New System.Drawing.Point(351, 7)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(91, 20)
        Me.KryptonLabel22.TabIndex = 109
        Me.KryptonLabel22.Values.Text = "Date Received:"
        '
        'lnkRefresh
        '
        Me.lnkRefresh.AutoSize = True
        Me.lnkRefresh.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkRefresh.Location = New System.Drawing.Point(846, 10)
        Me.lnkRefresh.Name = "lnkRefresh"
        Me.lnkRefresh.Size = New System.Drawing.Size(16, 13)
        Me.lnkRefresh.TabIndex = 111
        Me.lnkRefresh.TabStop = True
        Me.lnkRefresh.Text = "R"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label66)
        Me.Panel8.Controls.Add(Me.dtpETAMonth)
        Me.Panel8.Controls.Add(Me.btnETAMonth)
        Me.Panel8.Location = New System.Drawing.Point(662, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(178, 31)
        Me.Panel8.TabIndex = 117
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(5, 7)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(64, 13)
        Me.Label66.TabIndex = 13
        Me.Label66.Text = "ETA Month:"
        '
        'dtpETAMonth
        '
        Me.dtpETAMonth.CustomFormat = "MMM"
        Me.dtpETAMonth.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpETAMonth.Location = New System.Drawing.Point(75, 5)
        Me.dtpETAMonth.Name = "dtpETAMonth"
        Me.dtpETAMonth.Size = New System.Drawing.Size(57, 20)
        Me.dtpETAMonth.TabIndex = 12
        '
        'btnETAMonth
        '
        Me.btnETAMonth.Location = New System.Drawing.Point(135, 4)
        Me.btnETAMonth.Name = "btnETAMonth"
        Me.btnETAMonth.Size = New System.Drawing.Size(35, 23)
        Me.btnETAMonth.TabIndex = 11
        Me.btnETAMonth.Text = "OK"
        Me.btnETAMonth.UseVisualStyleBackColor = True
        '
        'lnlTrackUpdates
        '
        Me.lnlTrackUpdates.AutoSize = True
        Me.lnlTrackUpdates.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnlTrackUpdates.Location = New System.Drawing.Point(875, 10)
        Me.lnlTrackUpdates.Name = "lnlTrackUpdates"
        Me.lnlTrackUpdates.Size = New System.Drawing.Size(15, 13)
        Me.lnlTrackUpdates.TabIndex = 118
        Me.lnlTrackUpdates.TabStop = True
        Me.lnlTrackUpdates.Text = "T"
        '
        'Manifest1ToolStripMenuItem
        '
        Me.Manifest1ToolStripMenuItem.Name = "Manifest1ToolStripMenuItem"
        Me.Manifest1ToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.Manifest1ToolStripMenuItem.Text = "Manifest 1"
        '
        'HouseBLToolStripMenuItem
        '
        Me.HouseBLToolStripMenuItem.Name = "HouseBLToolStripMenuItem"
        Me.HouseBLToolStripMenuItem.Size = New System.Drawing.Size(255, 22)
        Me.HouseBLToolStripMenuItem.Text = "House BL"
        '
        'UIShipmentConsoMonitoring
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1050, 537)
        Me.Controls.Add(Me.lnlTrackUpdates)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.lnkRefresh)
        Me.Controls.Add(Me.KryptonLabel22)
        Me.Controls.Add(Me.dtpUTo)
        Me.Controls.Add(Me.dtpUFrom)
        Me.Controls.Add(Me.btnCritical)
        Me.Controls.Add(Me.btnSelectBL)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.txtBL)
        Me.Controls.Add(Me.KryptonLabel40)
        Me.Controls.Add(Me.krNavShipment)
        Me.Name = "UIShipmentConsoMonitoring"
        Me.Text = "Shipment Conso. Monitoring"
        CType(Me.krNavShipment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krNavShipment.ResumeLayout(False)
        CType(Me.krPageFreehand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageFreehand.ResumeLayout(False)
        CType(Me.lvFreeHandPending, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuOptions.ResumeLayout(False)
        CType(Me.pnlExaminationRelease, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlExaminationRelease.ResumeLayout(False)
        Me.pnlExaminationRelease.PerformLayout()
        CType(Me.lvFHS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRelMain.ResumeLayout(False)
        Me.pnlRelMain.PerformLayout()
        Me.pnlDateReceived.ResumeLayout(False)
        Me.pnlDateReceived.PerformLayout()
        CType(Me.krPagePickup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPagePickup.ResumeLayout(False)
        CType(Me.lvPickUpPending1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuPickUp.ResumeLayout(False)
        CType(Me.KryptonPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel5.ResumeLayout(False)
        CType(Me.lvPickup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPickupMain.ResumeLayout(False)
        Me.pnlPickupMain.PerformLayout()
        CType(Me.krPageConsoLead, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageConsoLead.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.lvConsoLead, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.krPageGroupage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageGroupage.ResumeLayout(False)
        CType(Me.lvGroupage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
