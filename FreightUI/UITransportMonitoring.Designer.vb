Partial Class UITransportMonitoring
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UITransportMonitoring))
        Me.krNavShipment = New ComponentFactory.Krypton.Docking.KryptonDockableNavigator()
        Me.krPageDelivery = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.lvDeliveryPending = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn59 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn60 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn62 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn63 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn66 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn56 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn123 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn143 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.cmuDelivery = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmusDeliveryExamination = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KryptonPanel5 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lvPackages = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn32 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn73 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn71 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.lvContainers = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn74 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn75 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.btnReleaseCancel = New Stimulsoft.Controls.StiButton()
        Me.StiButton6 = New Stimulsoft.Controls.StiButton()
        Me.btnReleaseAdd = New Stimulsoft.Controls.StiButton()
        Me.lvRelease1 = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn67 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn68 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn69 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.lblReleaseSaveResults = New System.Windows.Forms.Label()
        Me.pnlReleaseMain = New System.Windows.Forms.Panel()
        Me.txtDriver = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dtpDepartureDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpATABorderDate = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dtpPreAlertDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpLoadDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpTransitDate = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpDocCompleteDate = New System.Windows.Forms.DateTimePicker()
        Me.lblBLsReleased = New System.Windows.Forms.Label()
        Me.KryptonGroupBox6 = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpEmptyReturnDate = New System.Windows.Forms.DateTimePicker()
        Me.cboDeliveryStatus = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtDeliveryRemarks = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.dtpATAFPODate = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpDateDelivered = New System.Windows.Forms.DateTimePicker()
        Me.chkbxDelivered = New System.Windows.Forms.CheckBox()
        Me.txtFinalDestination = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cmusDocument = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddDocumentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.imageListSmall = New System.Windows.Forms.ImageList(Me.components)
        Me.cmuIDF = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cAssessment = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuIDFDeclaration = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuIDFManifest = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuIDFSLR = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuIDFExamination = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuIDFDelivery = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuIDFRFB = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuIDFDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuCCVR = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeclarationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComplianceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShippingLineReleaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExaminationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeliveredToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReadyForBillingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BilledToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuCCVRPetitions = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmusPetitionCCVR = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuBOE_1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClientBillPaidToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuBOE = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmusBOECCVR = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuCompliance = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmusComplianceDeclaration = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmusAccountsBillCom = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuShippingLine = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmnuShipBLDetails = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuShipCompliance = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuShipExam = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuShipDelivery = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuShipClientDetails = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuExamination = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmusExamShippingLine = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnSelectBL = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.OlvColumn27 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.txtBL = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.lnkInfo = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lnkConsigneeInfo = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lnkBLInfo = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lnkDelays = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.dtpETAMonth = New System.Windows.Forms.DateTimePicker()
        Me.btnETAMonth = New System.Windows.Forms.Button()
        Me.lblTrackBL = New System.Windows.Forms.LinkLabel()
        Me.lnkContainers = New System.Windows.Forms.LinkLabel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.lnkNewConsoBL = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.txtTruckNumber = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        CType(Me.krNavShipment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krNavShipment.SuspendLayout()
        CType(Me.krPageDelivery, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageDelivery.SuspendLayout()
        CType(Me.lvDeliveryPending, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmuDelivery.SuspendLayout()
        CType(Me.KryptonPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.lvPackages, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvContainers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvRelease1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlReleaseMain.SuspendLayout()
        CType(Me.KryptonGroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroupBox6.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox6.Panel.SuspendLayout()
        Me.KryptonGroupBox6.SuspendLayout()
        Me.cmusDocument.SuspendLayout()
        Me.cmuIDF.SuspendLayout()
        Me.cmuCCVR.SuspendLayout()
        Me.cmuCCVRPetitions.SuspendLayout()
        Me.cmuBOE_1.SuspendLayout()
        Me.cmuBOE.SuspendLayout()
        Me.cmuCompliance.SuspendLayout()
        Me.cmuShippingLine.SuspendLayout()
        Me.cmuExamination.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.SuspendLayout()
        '
        'krNavShipment
        '
        Me.krNavShipment.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.krNavShipment.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.Context
        Me.krNavShipment.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.krNavShipment.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.krNavShipment.Location = New System.Drawing.Point(2, 39)
        Me.krNavShipment.Name = "krNavShipment"
        Me.krNavShipment.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupInside
        Me.krNavShipment.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundList
        Me.krNavShipment.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.krPageDelivery})
        Me.krNavShipment.SelectedIndex = 0
        Me.krNavShipment.Size = New System.Drawing.Size(1111, 470)
        Me.krNavShipment.TabIndex = 1
        Me.krNavShipment.Text = "Shipment monitoring"
        Me.krNavShipment.ToolTips.AllowPageToolTips = True
        '
        'krPageDelivery
        '
        Me.krPageDelivery.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageDelivery.Controls.Add(Me.lvDeliveryPending)
        Me.krPageDelivery.Controls.Add(Me.KryptonPanel5)
        Me.krPageDelivery.Flags = 65534
        Me.krPageDelivery.LastVisibleSet = True
        Me.krPageDelivery.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageDelivery.Name = "krPageDelivery"
        Me.krPageDelivery.Size = New System.Drawing.Size(1109, 438)
        Me.krPageDelivery.Text = "Delivery Details"
        Me.krPageDelivery.ToolTipTitle = "Page ToolTip"
        Me.krPageDelivery.UniqueName = "B1FE9702525B49A228BED2C1453CAC5E"
        '
        'lvDeliveryPending
        '
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn59)
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn60)
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn62)
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn63)
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn66)
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn56)
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn123)
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn143)
        Me.lvDeliveryPending.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvDeliveryPending.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvDeliveryPending.CellEditUseWholeCell = False
        Me.lvDeliveryPending.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn59, Me.OlvColumn60, Me.OlvColumn62, Me.OlvColumn63, Me.OlvColumn66, Me.OlvColumn56, Me.OlvColumn123, Me.OlvColumn143})
        Me.lvDeliveryPending.ContextMenuStrip = Me.cmuDelivery
        Me.lvDeliveryPending.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvDeliveryPending.FullRowSelect = True
        Me.lvDeliveryPending.GridLines = True
        Me.lvDeliveryPending.HideSelection = False
        Me.lvDeliveryPending.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvDeliveryPending.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvDeliveryPending.Location = New System.Drawing.Point(6, 4)
        Me.lvDeliveryPending.Name = "lvDeliveryPending"
        Me.lvDeliveryPending.ShowGroups = False
        Me.lvDeliveryPending.Size = New System.Drawing.Size(1104, 142)
        Me.lvDeliveryPending.TabIndex = 133
        Me.lvDeliveryPending.UseCellFormatEvents = True
        Me.lvDeliveryPending.UseCompatibleStateImageBehavior = False
        Me.lvDeliveryPending.View = System.Windows.Forms.View.Details
        '
        'OlvColumn59
        '
        Me.OlvColumn59.AspectName = "client.name"
        Me.OlvColumn59.IsEditable = False
        Me.OlvColumn59.Text = "Client"
        Me.OlvColumn59.Width = 218
        '
        'OlvColumn60
        '
        Me.OlvColumn60.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn60.Text = "Bill of Lading"
        Me.OlvColumn60.Width = 138
        '
        'OlvColumn62
        '
        Me.OlvColumn62.AspectName = "ClientPackage"
        Me.OlvColumn62.IsEditable = False
        Me.OlvColumn62.Text = "Package"
        Me.OlvColumn62.Width = 151
        '
        'OlvColumn63
        '
        Me.OlvColumn63.AspectName = "norrarix.oceanmaster.ContainerMix"
        Me.OlvColumn63.IsEditable = False
        Me.OlvColumn63.Text = "Containers"
        Me.OlvColumn63.Width = 116
        '
        'OlvColumn66
        '
        Me.OlvColumn66.AspectName = "norrarix.trackingstatus"
        Me.OlvColumn66.IsEditable = False
        Me.OlvColumn66.Text = "Status / Remarks"
        Me.OlvColumn66.Width = 150
        '
        'OlvColumn56
        '
        Me.OlvColumn56.AspectName = "norrarix.oceanmaster.eta"
        Me.OlvColumn56.AspectToStringFormat = "{0:d . MM . yyyy}"
        Me.OlvColumn56.Text = "E.T.A"
        Me.OlvColumn56.Width = 120
        '
        'OlvColumn123
        '
        Me.OlvColumn123.AspectName = "norrarix.DaysInPort"
        Me.OlvColumn123.Text = "Days In Port"
        '
        'OlvColumn143
        '
        Me.OlvColumn143.AspectName = "norrarix.DaysInDemurrage"
        Me.OlvColumn143.Text = "Demur. Days"
        Me.OlvColumn143.Width = 80
        '
        'cmuDelivery
        '
        Me.cmuDelivery.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuDelivery.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmusDeliveryExamination, Me.ToolStripMenuItem26})
        Me.cmuDelivery.Name = "cmuCCVR"
        Me.cmuDelivery.Size = New System.Drawing.Size(163, 48)
        '
        'cmusDeliveryExamination
        '
        Me.cmusDeliveryExamination.Name = "cmusDeliveryExamination"
        Me.cmusDeliveryExamination.Size = New System.Drawing.Size(162, 22)
        Me.cmusDeliveryExamination.Text = "Examination"
        Me.cmusDeliveryExamination.Visible = False
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(162, 22)
        Me.ToolStripMenuItem26.Text = "Ready For Billing"
        '
        'KryptonPanel5
        '
        Me.KryptonPanel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel5.Controls.Add(Me.Panel4)
        Me.KryptonPanel5.Controls.Add(Me.lvRelease1)
        Me.KryptonPanel5.Controls.Add(Me.lblReleaseSaveResults)
        Me.KryptonPanel5.Controls.Add(Me.pnlReleaseMain)
        Me.KryptonPanel5.Controls.Add(Me.btnReleaseAdd)
        Me.KryptonPanel5.Location = New System.Drawing.Point(5, 152)
        Me.KryptonPanel5.Name = "KryptonPanel5"
        Me.KryptonPanel5.Size = New System.Drawing.Size(1100, 285)
        Me.KryptonPanel5.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.Controls.Add(Me.lvPackages)
        Me.Panel4.Controls.Add(Me.lvContainers)
        Me.Panel4.Controls.Add(Me.btnReleaseCancel)
        Me.Panel4.Controls.Add(Me.StiButton6)
        Me.Panel4.Location = New System.Drawing.Point(725, 68)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(373, 142)
        Me.Panel4.TabIndex = 110
        '
        'lvPackages
        '
        Me.lvPackages.AllColumns.Add(Me.OlvColumn32)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn73)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn71)
        Me.lvPackages.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvPackages.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvPackages.CellEditUseWholeCell = False
        Me.lvPackages.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn32, Me.OlvColumn73, Me.OlvColumn71})
        Me.lvPackages.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvPackages.FullRowSelect = True
        Me.lvPackages.GridLines = True
        Me.lvPackages.HideSelection = False
        Me.lvPackages.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvPackages.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvPackages.Location = New System.Drawing.Point(4, 48)
        Me.lvPackages.Name = "lvPackages"
        Me.lvPackages.ShowGroups = False
        Me.lvPackages.Size = New System.Drawing.Size(360, 77)
        Me.lvPackages.TabIndex = 108
        Me.lvPackages.UseCompatibleStateImageBehavior = False
        Me.lvPackages.View = System.Windows.Forms.View.Details
        '
        'OlvColumn32
        '
        Me.OlvColumn32.AspectName = "VehicleNumber"
        Me.OlvColumn32.IsEditable = False
        Me.OlvColumn32.Text = "Vehicle"
        Me.OlvColumn32.Width = 118
        '
        'OlvColumn73
        '
        Me.OlvColumn73.AspectName = "DriverName"
        Me.OlvColumn73.IsEditable = False
        Me.OlvColumn73.Text = "Driver"
        Me.OlvColumn73.Width = 91
        '
        'OlvColumn71
        '
        Me.OlvColumn71.AspectName = "NoOfPkgs"
        Me.OlvColumn71.IsEditable = False
        Me.OlvColumn71.Text = "Driver Contact"
        Me.OlvColumn71.Width = 146
        '
        'lvContainers
        '
        Me.lvContainers.AllColumns.Add(Me.OlvColumn74)
        Me.lvContainers.AllColumns.Add(Me.OlvColumn75)
        Me.lvContainers.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.SingleClick
        Me.lvContainers.CellEditUseWholeCell = False
        Me.lvContainers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn74, Me.OlvColumn75})
        Me.lvContainers.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvContainers.FullRowSelect = True
        Me.lvContainers.GridLines = True
        Me.lvContainers.HideSelection = False
        Me.lvContainers.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvContainers.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvContainers.Location = New System.Drawing.Point(5, 10)
        Me.lvContainers.Name = "lvContainers"
        Me.lvContainers.ShowGroups = False
        Me.lvContainers.Size = New System.Drawing.Size(252, 29)
        Me.lvContainers.TabIndex = 108
        Me.lvContainers.UseCompatibleStateImageBehavior = False
        Me.lvContainers.View = System.Windows.Forms.View.Details
        '
        'OlvColumn74
        '
        Me.OlvColumn74.AspectName = "containerNumber"
        Me.OlvColumn74.IsEditable = False
        Me.OlvColumn74.Text = "Container Number"
        Me.OlvColumn74.Width = 131
        '
        'OlvColumn75
        '
        Me.OlvColumn75.AspectName = "containerStatus"
        Me.OlvColumn75.Text = "Status"
        Me.OlvColumn75.Width = 113
        '
        'btnReleaseCancel
        '
        Me.btnReleaseCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnReleaseCancel.Image = Nothing
        Me.btnReleaseCancel.Location = New System.Drawing.Point(269, 9)
        Me.btnReleaseCancel.Name = "btnReleaseCancel"
        Me.btnReleaseCancel.Size = New System.Drawing.Size(68, 29)
        Me.btnReleaseCancel.TabIndex = 97
        Me.btnReleaseCancel.Text = "&Cancel"
        Me.btnReleaseCancel.UseVisualStyleBackColor = True
        Me.btnReleaseCancel.Visible = False
        '
        'StiButton6
        '
        Me.StiButton6.BackColor = System.Drawing.Color.Transparent
        Me.StiButton6.Enabled = False
        Me.StiButton6.Image = Nothing
        Me.StiButton6.Location = New System.Drawing.Point(346, 10)
        Me.StiButton6.Name = "StiButton6"
        Me.StiButton6.Size = New System.Drawing.Size(68, 29)
        Me.StiButton6.TabIndex = 96
        Me.StiButton6.Text = "&Delete"
        Me.StiButton6.UseVisualStyleBackColor = True
        Me.StiButton6.Visible = False
        '
        'btnReleaseAdd
        '
        Me.btnReleaseAdd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReleaseAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnReleaseAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReleaseAdd.Image = Nothing
        Me.btnReleaseAdd.Location = New System.Drawing.Point(730, 223)
        Me.btnReleaseAdd.Name = "btnReleaseAdd"
        Me.btnReleaseAdd.Size = New System.Drawing.Size(359, 42)
        Me.btnReleaseAdd.TabIndex = 95
        Me.btnReleaseAdd.Text = "&Update Details"
        Me.btnReleaseAdd.UseVisualStyleBackColor = True
        '
        'lvRelease1
        '
        Me.lvRelease1.AllColumns.Add(Me.OlvColumn67)
        Me.lvRelease1.AllColumns.Add(Me.OlvColumn68)
        Me.lvRelease1.AllColumns.Add(Me.OlvColumn69)
        Me.lvRelease1.CellEditUseWholeCell = False
        Me.lvRelease1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn67, Me.OlvColumn68, Me.OlvColumn69})
        Me.lvRelease1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvRelease1.FullRowSelect = True
        Me.lvRelease1.HideSelection = False
        Me.lvRelease1.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvRelease1.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvRelease1.Location = New System.Drawing.Point(725, 4)
        Me.lvRelease1.Name = "lvRelease1"
        Me.lvRelease1.ShowGroups = False
        Me.lvRelease1.Size = New System.Drawing.Size(375, 57)
        Me.lvRelease1.TabIndex = 107
        Me.lvRelease1.UseCompatibleStateImageBehavior = False
        Me.lvRelease1.View = System.Windows.Forms.View.Details
        '
        'OlvColumn67
        '
        Me.OlvColumn67.AspectName = "PreAlertDate"
        Me.OlvColumn67.Text = "Pre AlertDate"
        Me.OlvColumn67.Width = 103
        '
        'OlvColumn68
        '
        Me.OlvColumn68.AspectName = "LoadDate"
        Me.OlvColumn68.Text = "Load Date"
        Me.OlvColumn68.Width = 89
        '
        'OlvColumn69
        '
        Me.OlvColumn69.AspectName = "DepartureDate"
        Me.OlvColumn69.Text = "Departure"
        Me.OlvColumn69.Width = 150
        '
        'lblReleaseSaveResults
        '
        Me.lblReleaseSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblReleaseSaveResults.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReleaseSaveResults.ForeColor = System.Drawing.Color.LimeGreen
        Me.lblReleaseSaveResults.Location = New System.Drawing.Point(939, 77)
        Me.lblReleaseSaveResults.Name = "lblReleaseSaveResults"
        Me.lblReleaseSaveResults.Size = New System.Drawing.Size(129, 28)
        Me.lblReleaseSaveResults.TabIndex = 100
        '
        'pnlReleaseMain
        '
        Me.pnlReleaseMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlReleaseMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlReleaseMain.Controls.Add(Me.txtTruckNumber)
        Me.pnlReleaseMain.Controls.Add(Me.txtDriver)
        Me.pnlReleaseMain.Controls.Add(Me.KryptonLabel6)
        Me.pnlReleaseMain.Controls.Add(Me.KryptonLabel3)
        Me.pnlReleaseMain.Controls.Add(Me.DateTimePicker1)
        Me.pnlReleaseMain.Controls.Add(Me.Label6)
        Me.pnlReleaseMain.Controls.Add(Me.dtpDepartureDate)
        Me.pnlReleaseMain.Controls.Add(Me.dtpATABorderDate)
        Me.pnlReleaseMain.Controls.Add(Me.KryptonLabel5)
        Me.pnlReleaseMain.Controls.Add(Me.KryptonLabel2)
        Me.pnlReleaseMain.Controls.Add(Me.Label4)
        Me.pnlReleaseMain.Controls.Add(Me.dtpPreAlertDate)
        Me.pnlReleaseMain.Controls.Add(Me.dtpLoadDate)
        Me.pnlReleaseMain.Controls.Add(Me.dtpTransitDate)
        Me.pnlReleaseMain.Controls.Add(Me.KryptonLabel4)
        Me.pnlReleaseMain.Controls.Add(Me.Label41)
        Me.pnlReleaseMain.Controls.Add(Me.KryptonLabel1)
        Me.pnlReleaseMain.Controls.Add(Me.KryptonLabel38)
        Me.pnlReleaseMain.Controls.Add(Me.dtpDocCompleteDate)
        Me.pnlReleaseMain.Controls.Add(Me.lblBLsReleased)
        Me.pnlReleaseMain.Controls.Add(Me.KryptonGroupBox6)
        Me.pnlReleaseMain.Controls.Add(Me.txtFinalDestination)
        Me.pnlReleaseMain.Controls.Add(Me.KryptonLabel36)
        Me.pnlReleaseMain.Location = New System.Drawing.Point(0, 3)
        Me.pnlReleaseMain.Name = "pnlReleaseMain"
        Me.pnlReleaseMain.Size = New System.Drawing.Size(724, 280)
        Me.pnlReleaseMain.TabIndex = 99
        '
        'txtDriver
        '
        Me.txtDriver.Location = New System.Drawing.Point(401, 34)
        Me.txtDriver.Name = "txtDriver"
        Me.txtDriver.Size = New System.Drawing.Size(305, 23)
        Me.txtDriver.TabIndex = 215
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(304, 98)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(97, 20)
        Me.KryptonLabel6.TabIndex = 214
        Me.KryptonLabel6.Values.Text = "Final Destiation:"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(3, 64)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(127, 20)
        Me.KryptonLabel3.TabIndex = 212
        Me.KryptonLabel3.Values.Text = "Doc Completed Date:"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "ddd, dd MMM yyyy"
        Me.DateTimePicker1.Enabled = False
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(138, 64)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(143, 20)
        Me.DateTimePicker1.TabIndex = 211
        Me.DateTimePicker1.Value = New Date(2001, 1, 1, 18, 44, 0, 0)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(305, 37)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(106, 13)
        Me.Label6.TabIndex = 129
        Me.Label6.Text = "Driver / Number:"
        '
        'dtpDepartureDate
        '
        Me.dtpDepartureDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDepartureDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDepartureDate.Location = New System.Drawing.Point(517, 98)
        Me.dtpDepartureDate.Name = "dtpDepartureDate"
        Me.dtpDepartureDate.Size = New System.Drawing.Size(143, 20)
        Me.dtpDepartureDate.TabIndex = 209
        Me.dtpDepartureDate.Value = New Date(2001, 1, 1, 18, 44, 0, 0)
        '
        'dtpATABorderDate
        '
        Me.dtpATABorderDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpATABorderDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpATABorderDate.Location = New System.Drawing.Point(517, 126)
        Me.dtpATABorderDate.Name = "dtpATABorderDate"
        Me.dtpATABorderDate.Size = New System.Drawing.Size(143, 20)
        Me.dtpATABorderDate.TabIndex = 209
        Me.dtpATABorderDate.Value = New Date(2001, 1, 1, 18, 44, 0, 0)
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(414, 97)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(97, 20)
        Me.KryptonLabel5.TabIndex = 210
        Me.KryptonLabel5.Values.Text = "Departure Date:"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(404, 125)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(105, 20)
        Me.KryptonLabel2.TabIndex = 210
        Me.KryptonLabel2.Values.Text = "ATA Border Date:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(303, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(92, 13)
        Me.Label4.TabIndex = 128
        Me.Label4.Text = "Truck Number:"
        '
        'dtpPreAlertDate
        '
        Me.dtpPreAlertDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpPreAlertDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPreAlertDate.Location = New System.Drawing.Point(138, 3)
        Me.dtpPreAlertDate.Name = "dtpPreAlertDate"
        Me.dtpPreAlertDate.Size = New System.Drawing.Size(143, 20)
        Me.dtpPreAlertDate.TabIndex = 184
        Me.dtpPreAlertDate.Visible = False
        '
        'dtpLoadDate
        '
        Me.dtpLoadDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpLoadDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpLoadDate.Location = New System.Drawing.Point(138, 90)
        Me.dtpLoadDate.Name = "dtpLoadDate"
        Me.dtpLoadDate.Size = New System.Drawing.Size(143, 20)
        Me.dtpLoadDate.TabIndex = 4
        Me.dtpLoadDate.Value = New Date(2001, 1, 1, 18, 44, 0, 0)
        '
        'dtpTransitDate
        '
        Me.dtpTransitDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTransitDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTransitDate.Location = New System.Drawing.Point(138, 116)
        Me.dtpTransitDate.Name = "dtpTransitDate"
        Me.dtpTransitDate.Size = New System.Drawing.Size(143, 20)
        Me.dtpTransitDate.TabIndex = 4
        Me.dtpTransitDate.Value = New Date(2001, 1, 1, 18, 44, 0, 0)
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(63, 90)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(69, 20)
        Me.KryptonLabel4.TabIndex = 108
        Me.KryptonLabel4.Values.Text = "Load Date:"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Location = New System.Drawing.Point(54, 6)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(76, 13)
        Me.Label41.TabIndex = 185
        Me.Label41.Text = "Pre Alert Date:"
        Me.Label41.Visible = False
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(51, 116)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(79, 20)
        Me.KryptonLabel1.TabIndex = 108
        Me.KryptonLabel1.Values.Text = "Transit Date:"
        '
        'KryptonLabel38
        '
        Me.KryptonLabel38.Location = New System.Drawing.Point(3, 35)
        Me.KryptonLabel38.Name = "KryptonLabel38"
        Me.KryptonLabel38.Size = New System.Drawing.Size(127, 20)
        Me.KryptonLabel38.TabIndex = 108
        Me.KryptonLabel38.Values.Text = "Doc Completed Date:"
        '
        'dtpDocCompleteDate
        '
        Me.dtpDocCompleteDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDocCompleteDate.Enabled = False
        Me.dtpDocCompleteDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDocCompleteDate.Location = New System.Drawing.Point(138, 35)
        Me.dtpDocCompleteDate.Name = "dtpDocCompleteDate"
        Me.dtpDocCompleteDate.Size = New System.Drawing.Size(143, 20)
        Me.dtpDocCompleteDate.TabIndex = 102
        Me.dtpDocCompleteDate.Value = New Date(2001, 1, 1, 18, 44, 0, 0)
        '
        'lblBLsReleased
        '
        Me.lblBLsReleased.AutoSize = True
        Me.lblBLsReleased.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBLsReleased.ForeColor = System.Drawing.Color.Crimson
        Me.lblBLsReleased.Location = New System.Drawing.Point(301, 6)
        Me.lblBLsReleased.Name = "lblBLsReleased"
        Me.lblBLsReleased.Size = New System.Drawing.Size(12, 17)
        Me.lblBLsReleased.TabIndex = 104
        Me.lblBLsReleased.Text = "."
        '
        'KryptonGroupBox6
        '
        Me.KryptonGroupBox6.Location = New System.Drawing.Point(6, 142)
        Me.KryptonGroupBox6.Name = "KryptonGroupBox6"
        '
        'KryptonGroupBox6.Panel
        '
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.Label1)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.dtpEmptyReturnDate)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.cboDeliveryStatus)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.KryptonLabel39)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.Label27)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.txtDeliveryRemarks)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.dtpATAFPODate)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.KryptonLabel35)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.KryptonLabel37)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.dtpDateDelivered)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.chkbxDelivered)
        Me.KryptonGroupBox6.Size = New System.Drawing.Size(713, 132)
        Me.KryptonGroupBox6.TabIndex = 103
        Me.KryptonGroupBox6.Text = "Delivery"
        Me.KryptonGroupBox6.Values.Heading = "Delivery"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(569, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 127
        Me.Label1.Text = "Empty Return Date:"
        '
        'dtpEmptyReturnDate
        '
        Me.dtpEmptyReturnDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpEmptyReturnDate.Enabled = False
        Me.dtpEmptyReturnDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEmptyReturnDate.Location = New System.Drawing.Point(572, 65)
        Me.dtpEmptyReturnDate.Name = "dtpEmptyReturnDate"
        Me.dtpEmptyReturnDate.Size = New System.Drawing.Size(134, 20)
        Me.dtpEmptyReturnDate.TabIndex = 126
        '
        'cboDeliveryStatus
        '
        Me.cboDeliveryStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDeliveryStatus.FormattingEnabled = True
        Me.cboDeliveryStatus.Items.AddRange(New Object() {"", "DIRECT", "FREEZONE", "WAREHOUSE"})
        Me.cboDeliveryStatus.Location = New System.Drawing.Point(103, 37)
        Me.cboDeliveryStatus.Name = "cboDeliveryStatus"
        Me.cboDeliveryStatus.Size = New System.Drawing.Size(377, 21)
        Me.cboDeliveryStatus.TabIndex = 125
        '
        'KryptonLabel39
        '
        Me.KryptonLabel39.Location = New System.Drawing.Point(3, 38)
        Me.KryptonLabel39.Name = "KryptonLabel39"
        Me.KryptonLabel39.Size = New System.Drawing.Size(94, 20)
        Me.KryptonLabel39.TabIndex = 112
        Me.KryptonLabel39.Values.Text = "Delivery Status:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(569, 6)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(78, 13)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "ATA FPODate:"
        '
        'txtDeliveryRemarks
        '
        Me.txtDeliveryRemarks.Location = New System.Drawing.Point(103, 70)
        Me.txtDeliveryRemarks.Multiline = True
        Me.txtDeliveryRemarks.Name = "txtDeliveryRemarks"
        Me.txtDeliveryRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDeliveryRemarks.Size = New System.Drawing.Size(377, 35)
        Me.txtDeliveryRemarks.TabIndex = 105
        '
        'dtpATAFPODate
        '
        Me.dtpATAFPODate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpATAFPODate.Enabled = False
        Me.dtpATAFPODate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpATAFPODate.Location = New System.Drawing.Point(572, 22)
        Me.dtpATAFPODate.Name = "dtpATAFPODate"
        Me.dtpATAFPODate.Size = New System.Drawing.Size(134, 20)
        Me.dtpATAFPODate.TabIndex = 1
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.Location = New System.Drawing.Point(4, 75)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(107, 20)
        Me.KryptonLabel35.TabIndex = 104
        Me.KryptonLabel35.Values.Text = "Delivery Remarks:"
        '
        'KryptonLabel37
        '
        Me.KryptonLabel37.Location = New System.Drawing.Point(103, 6)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.Size = New System.Drawing.Size(94, 20)
        Me.KryptonLabel37.TabIndex = 107
        Me.KryptonLabel37.Values.Text = "Date Delivered:"
        '
        'dtpDateDelivered
        '
        Me.dtpDateDelivered.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateDelivered.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateDelivered.Location = New System.Drawing.Point(199, 6)
        Me.dtpDateDelivered.Name = "dtpDateDelivered"
        Me.dtpDateDelivered.Size = New System.Drawing.Size(132, 20)
        Me.dtpDateDelivered.TabIndex = 3
        Me.dtpDateDelivered.Value = New Date(2001, 1, 1, 18, 44, 0, 0)
        '
        'chkbxDelivered
        '
        Me.chkbxDelivered.AutoSize = True
        Me.chkbxDelivered.BackColor = System.Drawing.Color.Transparent
        Me.chkbxDelivered.Location = New System.Drawing.Point(29, 8)
        Me.chkbxDelivered.Name = "chkbxDelivered"
        Me.chkbxDelivered.Size = New System.Drawing.Size(71, 17)
        Me.chkbxDelivered.TabIndex = 2
        Me.chkbxDelivered.Text = "Delivered"
        Me.chkbxDelivered.UseVisualStyleBackColor = False
        '
        'txtFinalDestination
        '
        Me.txtFinalDestination.Location = New System.Drawing.Point(435, 68)
        Me.txtFinalDestination.Name = "txtFinalDestination"
        Me.txtFinalDestination.Size = New System.Drawing.Size(225, 23)
        Me.txtFinalDestination.TabIndex = 105
        '
        'KryptonLabel36
        '
        Me.KryptonLabel36.Location = New System.Drawing.Point(332, 68)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.Size = New System.Drawing.Size(97, 20)
        Me.KryptonLabel36.TabIndex = 104
        Me.KryptonLabel36.Values.Text = "Final Destiation:"
        '
        'cmusDocument
        '
        Me.cmusDocument.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmusDocument.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddDocumentToolStripMenuItem})
        Me.cmusDocument.Name = "cmusDocument"
        Me.cmusDocument.Size = New System.Drawing.Size(156, 26)
        '
        'AddDocumentToolStripMenuItem
        '
        Me.AddDocumentToolStripMenuItem.Name = "AddDocumentToolStripMenuItem"
        Me.AddDocumentToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.AddDocumentToolStripMenuItem.Text = "Add Document"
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
        'cmuIDF
        '
        Me.cmuIDF.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuIDF.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cAssessment, Me.cmuIDFDeclaration, Me.cmuIDFManifest, Me.cmuIDFSLR, Me.cmuIDFExamination, Me.cmuIDFDelivery, Me.cmuIDFRFB, Me.cmuIDFDelete})
        Me.cmuIDF.Name = "cmuCCVR"
        Me.cmuIDF.Size = New System.Drawing.Size(189, 180)
        '
        'cAssessment
        '
        Me.cAssessment.Name = "cAssessment"
        Me.cAssessment.Size = New System.Drawing.Size(188, 22)
        Me.cAssessment.Text = "Assessment"
        Me.cAssessment.Visible = False
        '
        'cmuIDFDeclaration
        '
        Me.cmuIDFDeclaration.Name = "cmuIDFDeclaration"
        Me.cmuIDFDeclaration.Size = New System.Drawing.Size(188, 22)
        Me.cmuIDFDeclaration.Text = "Declaration"
        '
        'cmuIDFManifest
        '
        Me.cmuIDFManifest.Name = "cmuIDFManifest"
        Me.cmuIDFManifest.Size = New System.Drawing.Size(188, 22)
        Me.cmuIDFManifest.Text = "Manifest"
        Me.cmuIDFManifest.Visible = False
        '
        'cmuIDFSLR
        '
        Me.cmuIDFSLR.Name = "cmuIDFSLR"
        Me.cmuIDFSLR.Size = New System.Drawing.Size(188, 22)
        Me.cmuIDFSLR.Text = "Shipping Line Release"
        Me.cmuIDFSLR.Visible = False
        '
        'cmuIDFExamination
        '
        Me.cmuIDFExamination.Name = "cmuIDFExamination"
        Me.cmuIDFExamination.Size = New System.Drawing.Size(188, 22)
        Me.cmuIDFExamination.Text = "Examination"
        Me.cmuIDFExamination.Visible = False
        '
        'cmuIDFDelivery
        '
        Me.cmuIDFDelivery.Name = "cmuIDFDelivery"
        Me.cmuIDFDelivery.Size = New System.Drawing.Size(188, 22)
        Me.cmuIDFDelivery.Text = "Delivery"
        Me.cmuIDFDelivery.Visible = False
        '
        'cmuIDFRFB
        '
        Me.cmuIDFRFB.Name = "cmuIDFRFB"
        Me.cmuIDFRFB.Size = New System.Drawing.Size(188, 22)
        Me.cmuIDFRFB.Text = "Ready For Billing"
        Me.cmuIDFRFB.Visible = False
        '
        'cmuIDFDelete
        '
        Me.cmuIDFDelete.Name = "cmuIDFDelete"
        Me.cmuIDFDelete.Size = New System.Drawing.Size(188, 22)
        Me.cmuIDFDelete.Text = "Delete"
        '
        'cmuCCVR
        '
        Me.cmuCCVR.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuCCVR.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeclarationToolStripMenuItem, Me.ComplianceToolStripMenuItem, Me.ShippingLineReleaseToolStripMenuItem, Me.ExaminationToolStripMenuItem, Me.DeliveredToolStripMenuItem, Me.ReadyForBillingToolStripMenuItem, Me.BilledToolStripMenuItem})
        Me.cmuCCVR.Name = "cmuCCVR"
        Me.cmuCCVR.Size = New System.Drawing.Size(189, 158)
        '
        'DeclarationToolStripMenuItem
        '
        Me.DeclarationToolStripMenuItem.Name = "DeclarationToolStripMenuItem"
        Me.DeclarationToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.DeclarationToolStripMenuItem.Text = "Declaration"
        '
        'ComplianceToolStripMenuItem
        '
        Me.ComplianceToolStripMenuItem.Name = "ComplianceToolStripMenuItem"
        Me.ComplianceToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.ComplianceToolStripMenuItem.Text = "Compliance"
        '
        'ShippingLineReleaseToolStripMenuItem
        '
        Me.ShippingLineReleaseToolStripMenuItem.Name = "ShippingLineReleaseToolStripMenuItem"
        Me.ShippingLineReleaseToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.ShippingLineReleaseToolStripMenuItem.Text = "Shipping Line Release"
        '
        'ExaminationToolStripMenuItem
        '
        Me.ExaminationToolStripMenuItem.Name = "ExaminationToolStripMenuItem"
        Me.ExaminationToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.ExaminationToolStripMenuItem.Text = "Examination"
        '
        'DeliveredToolStripMenuItem
        '
        Me.DeliveredToolStripMenuItem.Name = "DeliveredToolStripMenuItem"
        Me.DeliveredToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.DeliveredToolStripMenuItem.Text = "Delivery"
        '
        'ReadyForBillingToolStripMenuItem
        '
        Me.ReadyForBillingToolStripMenuItem.Name = "ReadyForBillingToolStripMenuItem"
        Me.ReadyForBillingToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.ReadyForBillingToolStripMenuItem.Text = "Ready For Billing"
        '
        'BilledToolStripMenuItem
        '
        Me.BilledToolStripMenuItem.Name = "BilledToolStripMenuItem"
        Me.BilledToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.BilledToolStripMenuItem.Text = "Billed"
        '
        'cmuCCVRPetitions
        '
        Me.cmuCCVRPetitions.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuCCVRPetitions.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmusPetitionCCVR})
        Me.cmuCCVRPetitions.Name = "cmuCCVR"
        Me.cmuCCVRPetitions.Size = New System.Drawing.Size(105, 26)
        '
        'cmusPetitionCCVR
        '
        Me.cmusPetitionCCVR.Name = "cmusPetitionCCVR"
        Me.cmusPetitionCCVR.Size = New System.Drawing.Size(104, 22)
        Me.cmusPetitionCCVR.Text = "CCVR"
        '
        'cmuBOE_1
        '
        Me.cmuBOE_1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuBOE_1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteToolStripMenuItem, Me.ClientBillPaidToolStripMenuItem})
        Me.cmuBOE_1.Name = "cmuBOE_1"
        Me.cmuBOE_1.Size = New System.Drawing.Size(151, 48)
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete"
        '
        'ClientBillPaidToolStripMenuItem
        '
        Me.ClientBillPaidToolStripMenuItem.Name = "ClientBillPaidToolStripMenuItem"
        Me.ClientBillPaidToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.ClientBillPaidToolStripMenuItem.Text = "Client Bill Paid"
        '
        'cmuBOE
        '
        Me.cmuBOE.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuBOE.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmusBOECCVR, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7})
        Me.cmuBOE.Name = "cmuCCVR"
        Me.cmuBOE.Size = New System.Drawing.Size(189, 158)
        '
        'cmusBOECCVR
        '
        Me.cmusBOECCVR.Name = "cmusBOECCVR"
        Me.cmusBOECCVR.Size = New System.Drawing.Size(188, 22)
        Me.cmusBOECCVR.Text = "CCVR"
        Me.cmusBOECCVR.Visible = False
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem2.Text = "Compliance"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem3.Text = "Shipping Line Release"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem4.Text = "Examination"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem5.Text = "Delivery"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem6.Text = "Ready For Billing"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem7.Text = "Billed"
        '
        'cmuCompliance
        '
        Me.cmuCompliance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuCompliance.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmusComplianceDeclaration, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.cmusAccountsBillCom})
        Me.cmuCompliance.Name = "cmuCCVR"
        Me.cmuCompliance.Size = New System.Drawing.Size(189, 114)
        '
        'cmusComplianceDeclaration
        '
        Me.cmusComplianceDeclaration.Name = "cmusComplianceDeclaration"
        Me.cmusComplianceDeclaration.Size = New System.Drawing.Size(188, 22)
        Me.cmusComplianceDeclaration.Text = "Declaration"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem16.Text = "Shipping Line Release"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem17.Text = "Examination"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem18.Text = "Delivery"
        Me.ToolStripMenuItem18.Visible = False
        '
        'cmusAccountsBillCom
        '
        Me.cmusAccountsBillCom.Name = "cmusAccountsBillCom"
        Me.cmusAccountsBillCom.Size = New System.Drawing.Size(188, 22)
        Me.cmusAccountsBillCom.Text = "Billed"
        Me.cmusAccountsBillCom.Visible = False
        '
        'cmuShippingLine
        '
        Me.cmuShippingLine.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuShippingLine.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmnuShipBLDetails, Me.cmnuShipCompliance, Me.cmnuShipExam, Me.cmnuShipDelivery, Me.cmnuShipClientDetails})
        Me.cmuShippingLine.Name = "cmuCCVR"
        Me.cmuShippingLine.Size = New System.Drawing.Size(144, 114)
        '
        'cmnuShipBLDetails
        '
        Me.cmnuShipBLDetails.Name = "cmnuShipBLDetails"
        Me.cmnuShipBLDetails.Size = New System.Drawing.Size(143, 22)
        Me.cmnuShipBLDetails.Text = "Declaration"
        Me.cmnuShipBLDetails.Visible = False
        '
        'cmnuShipCompliance
        '
        Me.cmnuShipCompliance.Name = "cmnuShipCompliance"
        Me.cmnuShipCompliance.Size = New System.Drawing.Size(143, 22)
        Me.cmnuShipCompliance.Text = "Compliance"
        Me.cmnuShipCompliance.Visible = False
        '
        'cmnuShipExam
        '
        Me.cmnuShipExam.Name = "cmnuShipExam"
        Me.cmnuShipExam.Size = New System.Drawing.Size(143, 22)
        Me.cmnuShipExam.Text = "Examination"
        '
        'cmnuShipDelivery
        '
        Me.cmnuShipDelivery.Name = "cmnuShipDelivery"
        Me.cmnuShipDelivery.Size = New System.Drawing.Size(143, 22)
        Me.cmnuShipDelivery.Text = "Delivery"
        Me.cmnuShipDelivery.Visible = False
        '
        'cmnuShipClientDetails
        '
        Me.cmnuShipClientDetails.Name = "cmnuShipClientDetails"
        Me.cmnuShipClientDetails.Size = New System.Drawing.Size(143, 22)
        Me.cmnuShipClientDetails.Text = "Client Details"
        '
        'cmuExamination
        '
        Me.cmuExamination.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuExamination.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmusExamShippingLine, Me.ToolStripMenuItem23, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25})
        Me.cmuExamination.Name = "cmuCCVR"
        Me.cmuExamination.Size = New System.Drawing.Size(189, 92)
        '
        'cmusExamShippingLine
        '
        Me.cmusExamShippingLine.Name = "cmusExamShippingLine"
        Me.cmusExamShippingLine.Size = New System.Drawing.Size(188, 22)
        Me.cmusExamShippingLine.Text = "Shipping Line Release"
        Me.cmusExamShippingLine.Visible = False
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem23.Text = "Delivery"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem24.Text = "Ready For Billing"
        Me.ToolStripMenuItem24.Visible = False
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem25.Text = "Billed"
        Me.ToolStripMenuItem25.Visible = False
        '
        'btnSelectBL
        '
        Me.btnSelectBL.Location = New System.Drawing.Point(205, 0)
        Me.btnSelectBL.Name = "btnSelectBL"
        Me.btnSelectBL.Size = New System.Drawing.Size(83, 26)
        Me.btnSelectBL.TabIndex = 103
        Me.btnSelectBL.Values.Text = "Select BL"
        '
        'OlvColumn27
        '
        Me.OlvColumn27.AspectName = "client.phone"
        Me.OlvColumn27.IsEditable = False
        Me.OlvColumn27.Text = "Contact No."
        Me.OlvColumn27.Width = 83
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'txtBL
        '
        Me.txtBL.Location = New System.Drawing.Point(84, 3)
        Me.txtBL.Name = "txtBL"
        Me.txtBL.Size = New System.Drawing.Size(119, 23)
        Me.txtBL.TabIndex = 101
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.Location = New System.Drawing.Point(4, 3)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(74, 18)
        Me.KryptonLabel40.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel40.TabIndex = 100
        Me.KryptonLabel40.Values.Text = "Search BL:"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'lnkInfo
        '
        Me.lnkInfo.Location = New System.Drawing.Point(1037, 1)
        Me.lnkInfo.Name = "lnkInfo"
        Me.lnkInfo.Size = New System.Drawing.Size(32, 20)
        Me.lnkInfo.TabIndex = 111
        Me.lnkInfo.Values.Text = "Info"
        '
        'lnkConsigneeInfo
        '
        Me.lnkConsigneeInfo.Location = New System.Drawing.Point(464, 9)
        Me.lnkConsigneeInfo.Name = "lnkConsigneeInfo"
        Me.lnkConsigneeInfo.Size = New System.Drawing.Size(93, 20)
        Me.lnkConsigneeInfo.TabIndex = 112
        Me.lnkConsigneeInfo.Values.Text = "Consignee Info"
        '
        'lnkBLInfo
        '
        Me.lnkBLInfo.Location = New System.Drawing.Point(557, 9)
        Me.lnkBLInfo.Name = "lnkBLInfo"
        Me.lnkBLInfo.Size = New System.Drawing.Size(48, 20)
        Me.lnkBLInfo.TabIndex = 113
        Me.lnkBLInfo.Values.Text = "BL Info"
        '
        'lnkDelays
        '
        Me.lnkDelays.Location = New System.Drawing.Point(1071, 1)
        Me.lnkDelays.Name = "lnkDelays"
        Me.lnkDelays.OverrideNotVisited.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkDelays.OverrideNotVisited.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDelays.Size = New System.Drawing.Size(65, 19)
        Me.lnkDelays.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkDelays.StateCommon.ShortText.Color2 = System.Drawing.Color.Red
        Me.lnkDelays.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkDelays.StateNormal.ShortText.Color2 = System.Drawing.Color.Red
        Me.lnkDelays.TabIndex = 115
        Me.lnkDelays.Values.Text = "DELAYS"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label66)
        Me.Panel8.Controls.Add(Me.dtpETAMonth)
        Me.Panel8.Controls.Add(Me.btnETAMonth)
        Me.Panel8.Location = New System.Drawing.Point(291, -2)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(170, 31)
        Me.Panel8.TabIndex = 116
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
        Me.dtpETAMonth.Size = New System.Drawing.Size(51, 20)
        Me.dtpETAMonth.TabIndex = 12
        '
        'btnETAMonth
        '
        Me.btnETAMonth.Location = New System.Drawing.Point(130, 5)
        Me.btnETAMonth.Name = "btnETAMonth"
        Me.btnETAMonth.Size = New System.Drawing.Size(35, 23)
        Me.btnETAMonth.TabIndex = 11
        Me.btnETAMonth.Text = "OK"
        Me.btnETAMonth.UseVisualStyleBackColor = True
        '
        'lblTrackBL
        '
        Me.lblTrackBL.AutoSize = True
        Me.lblTrackBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTrackBL.LinkColor = System.Drawing.Color.Green
        Me.lblTrackBL.Location = New System.Drawing.Point(696, 12)
        Me.lblTrackBL.Name = "lblTrackBL"
        Me.lblTrackBL.Size = New System.Drawing.Size(110, 13)
        Me.lblTrackBL.TabIndex = 117
        Me.lblTrackBL.TabStop = True
        Me.lblTrackBL.Text = "Track BL Updates"
        '
        'lnkContainers
        '
        Me.lnkContainers.AutoSize = True
        Me.lnkContainers.Location = New System.Drawing.Point(816, 12)
        Me.lnkContainers.Name = "lnkContainers"
        Me.lnkContainers.Size = New System.Drawing.Size(57, 13)
        Me.lnkContainers.TabIndex = 118
        Me.lnkContainers.TabStop = True
        Me.lnkContainers.Text = "Containers"
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.txtBL)
        Me.Panel12.Controls.Add(Me.KryptonLabel40)
        Me.Panel12.Controls.Add(Me.lnkInfo)
        Me.Panel12.Controls.Add(Me.lnkConsigneeInfo)
        Me.Panel12.Controls.Add(Me.lnkBLInfo)
        Me.Panel12.Controls.Add(Me.lnkDelays)
        Me.Panel12.Controls.Add(Me.Panel8)
        Me.Panel12.Controls.Add(Me.btnSelectBL)
        Me.Panel12.Controls.Add(Me.lnkContainers)
        Me.Panel12.Controls.Add(Me.lblTrackBL)
        Me.Panel12.Location = New System.Drawing.Point(2, 2)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(995, 33)
        Me.Panel12.TabIndex = 119
        '
        'lnkNewConsoBL
        '
        Me.lnkNewConsoBL.Location = New System.Drawing.Point(1009, 11)
        Me.lnkNewConsoBL.Name = "lnkNewConsoBL"
        Me.lnkNewConsoBL.Size = New System.Drawing.Size(89, 20)
        Me.lnkNewConsoBL.TabIndex = 120
        Me.lnkNewConsoBL.Values.Text = "New Conso BL"
        '
        'txtTruckNumber
        '
        Me.txtTruckNumber.Location = New System.Drawing.Point(401, 3)
        Me.txtTruckNumber.Name = "txtTruckNumber"
        Me.txtTruckNumber.Size = New System.Drawing.Size(305, 23)
        Me.txtTruckNumber.TabIndex = 216
        '
        'UITransportMonitoring
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1117, 513)
        Me.Controls.Add(Me.lnkNewConsoBL)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.krNavShipment)
        Me.Name = "UITransportMonitoring"
        Me.Text = "Shipment Monitoring"
        CType(Me.krNavShipment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krNavShipment.ResumeLayout(False)
        CType(Me.krPageDelivery, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageDelivery.ResumeLayout(False)
        CType(Me.lvDeliveryPending, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuDelivery.ResumeLayout(False)
        CType(Me.KryptonPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.lvPackages, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvContainers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvRelease1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlReleaseMain.ResumeLayout(False)
        Me.pnlReleaseMain.PerformLayout()
        CType(Me.KryptonGroupBox6.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox6.Panel.ResumeLayout(False)
        Me.KryptonGroupBox6.Panel.PerformLayout()
        CType(Me.KryptonGroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox6.ResumeLayout(False)
        Me.cmusDocument.ResumeLayout(False)
        Me.cmuIDF.ResumeLayout(False)
        Me.cmuCCVR.ResumeLayout(False)
        Me.cmuCCVRPetitions.ResumeLayout(False)
        Me.cmuBOE_1.ResumeLayout(False)
        Me.cmuBOE.ResumeLayout(False)
        Me.cmuCompliance.ResumeLayout(False)
        Me.cmuShippingLine.ResumeLayout(False)
        Me.cmuExamination.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
