Partial Class FullLoad
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>  _
    Private Sub InitializeComponent()
        Me.components = New ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(FullLoad))
        Me.txtDischargeTerminalCode = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GrpBxRouting = New System.Windows.Forms.GroupBox()
        Me.chkbxAllVessels = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.txtVoyage = New System.Windows.Forms.TextBox()
        Me.cboTransitPort = New Stimulsoft.Controls.StiComboBox()
        Me.cboLoadingForwarder = New Stimulsoft.Controls.StiComboBox()
        Me.cboDischargeTerminal = New Stimulsoft.Controls.StiComboBox()
        Me.cboShippingLine = New Stimulsoft.Controls.StiComboBox()
        Me.cboPortOfLoading = New Stimulsoft.Controls.StiComboBox()
        Me.cboVessel = New Stimulsoft.Controls.StiComboBox()
        Me.lblVoyageNo = New System.Windows.Forms.Label()
        Me.cboPortOfDischarge = New Stimulsoft.Controls.StiComboBox()
        Me.cboDestForwarder = New Stimulsoft.Controls.StiComboBox()
        Me.btnDestinationForwarder = New System.Windows.Forms.Button()
        Me.txtDischargePortCode = New System.Windows.Forms.TextBox()
        Me.btnForwarder = New System.Windows.Forms.Button()
        Me.btnShippineline = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnVessel = New System.Windows.Forms.Button()
        Me.btnLoadingPort = New System.Windows.Forms.Button()
        Me.btnAddTerminal = New System.Windows.Forms.Button()
        Me.lblLine = New System.Windows.Forms.Label()
        Me.lblVessel = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblId = New System.Windows.Forms.Label()
        Me.pnlSearch = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtJobNo = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSearchContainerNo = New System.Windows.Forms.TextBox()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbEntryDate = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnRefresh = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.cboDate = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.rbETA = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnSearch1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.rbSailingDate = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.Worker = New System.Windows.Forms.Timer(Me.components)
        Me.tmrSearcher = New System.Windows.Forms.Timer(Me.components)
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.chkbxEstimate = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.cboJobType = New Stimulsoft.Controls.StiComboBox()
        Me.chkbxImport = New System.Windows.Forms.CheckBox()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lnkAddContainers = New System.Windows.Forms.LinkLabel()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnExit = New Stimulsoft.Controls.StiButton()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.btnDelete = New Stimulsoft.Controls.StiButton()
        Me.txtVolume = New MaskedTextBox.MaskedTextBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtContainerNo = New System.Windows.Forms.TextBox()
        Me.txtCepsRotation = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lnkListCars = New System.Windows.Forms.LinkLabel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtFreeDays = New MaskedTextBox.MaskedTextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.nudCars = New System.Windows.Forms.NumericUpDown()
        Me.nud40FT = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.nud20FT = New System.Windows.Forms.NumericUpDown()
        Me.txtContainerMix = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtGrossWeight = New MaskedTextBox.MaskedTextBox()
        Me.txtSealNumber = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.cboContainerType = New Stimulsoft.Controls.StiComboBox()
        Me.lblContainerNo = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.nudNoOfUnits = New System.Windows.Forms.NumericUpDown()
        Me.lblNoOfContainers = New System.Windows.Forms.Label()
        Me.lnkTerminalContainers = New System.Windows.Forms.LinkLabel()
        Me.dtpRotationDate = New System.Windows.Forms.DateTimePicker()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnAddPkg = New System.Windows.Forms.Button()
        Me.cboPackageType = New Stimulsoft.Controls.StiComboBox()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.cboConsignee = New Stimulsoft.Controls.StiComboBox()
        Me.cboNotify = New Stimulsoft.Controls.StiComboBox()
        Me.btnAddPackages = New System.Windows.Forms.Button()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtWeight = New MaskedTextBox.MaskedTextBox()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.lvItems = New System.Windows.Forms.ListView()
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnItems = New Stimulsoft.Controls.StiButton()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.cboCategories = New Stimulsoft.Controls.StiComboBox()
        Me.lvPackage = New System.Windows.Forms.ListView()
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvHouse = New System.Windows.Forms.ListView()
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label35 = New System.Windows.Forms.Label()
        Me.nudNoOfPkgs = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.btnAddNotifyParty = New System.Windows.Forms.Button()
        Me.btnAddConsignee = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.rbNotifyClient = New System.Windows.Forms.RadioButton()
        Me.rbNotifyAgent = New System.Windows.Forms.RadioButton()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.txtDeliveryTo = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.lblBLJobNumber = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtStatus = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.cboJobAttribute = New Stimulsoft.Controls.StiComboBox()
        Me.cboDept = New Stimulsoft.Controls.StiComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.dtpDateReceived1 = New System.Windows.Forms.DateTimePicker()
        Me.chkbxETA = New System.Windows.Forms.CheckBox()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chkbxDifferentConsignee = New System.Windows.Forms.CheckBox()
        Me.cboConsignedTo = New Stimulsoft.Controls.StiComboBox()
        Me.cboIncotem = New Stimulsoft.Controls.StiComboBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtClientBLReference = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.btnCategory = New System.Windows.Forms.Button()
        Me.txtJobDescription = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lnkPackageItems = New System.Windows.Forms.LinkLabel()
        Me.lnkMorePkgs = New System.Windows.Forms.LinkLabel()
        Me.txtBoxFileNo = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.lblJobNumber = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtBillLading = New System.Windows.Forms.TextBox()
        Me.txtBookNo = New System.Windows.Forms.TextBox()
        Me.dtpSailingDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpETA = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblBillNo = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtDeclarationNo = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.dtpDateReceived = New ComponentFactory.Krypton.Toolkit.KryptonDateTimePicker()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.pnlEntities = New System.Windows.Forms.Panel()
        Me.btnMultiEntry = New Stimulsoft.Controls.StiButton()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.pnlInvisibles = New System.Windows.Forms.Panel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.cboDestShipsAgent = New Stimulsoft.Controls.StiComboBox()
        Me.cboLoadTerminal = New Stimulsoft.Controls.StiComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtTransitPortCode = New System.Windows.Forms.TextBox()
        Me.cboPortofTransit = New Stimulsoft.Controls.StiComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.pnlChageMaster = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnHouseAdd = New Stimulsoft.Controls.StiButton()
        Me.ContainertypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PortBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GrpBxRouting.SuspendLayout()
        CType(Me.pnlSearch,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlSearch.SuspendLayout
        Me.GroupBox1.SuspendLayout
        CType(Me.cboDate,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.KryptonPanel2,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonPanel2.SuspendLayout
        CType(Me.ErrorProvider1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox2.SuspendLayout
        CType(Me.nudCars,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.nud40FT,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.nud20FT,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.nudNoOfUnits,System.ComponentModel.ISupportInitialize).BeginInit
        Me.ContextMenuStrip1.SuspendLayout
        CType(Me.nudNoOfPkgs,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel3.SuspendLayout
        Me.pnlMain.SuspendLayout
        Me.GroupBox3.SuspendLayout
        Me.pnlEntities.SuspendLayout
        CType(Me.KryptonPanel1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonPanel1.SuspendLayout
        Me.pnlInvisibles.SuspendLayout
        Me.GroupBox4.SuspendLayout
        CType(Me.pnlChageMaster,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlChageMaster.SuspendLayout
        CType(Me.ContainertypeBindingSource,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PortBindingSource,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'txtDischargeTerminalCode
        '
        Me.txtDischargeTerminalCode.BackColor = System.Drawing.Color.White
        Me.txtDischargeTerminalCode.Location = New System.Drawing.Point(300, 144)
        Me.txtDischargeTerminalCode.Name = "txtDischargeTerminalCode"
        Me.txtDischargeTerminalCode.ReadOnly = true
        Me.txtDischargeTerminalCode.Size = New System.Drawing.Size(35, 20)
        Me.txtDischargeTerminalCode.TabIndex = 30
        '
        'Label6
        '
        Me.Label6.AutoSize = true
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(798, 68)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 13)
        Me.Label6.TabIndex = 42
        Me.Label6.Text = "CEPS Rotation:"
        '
        'GrpBxRouting
        '
        Me.GrpBxRouting.Controls.Add(Me.chkbxAllVessels)
        Me.GrpBxRouting.Controls.Add(Me.txtVoyage)
        Me.GrpBxRouting.Controls.Add(Me.cboTransitPort)
        Me.GrpBxRouting.Controls.Add(Me.cboLoadingForwarder)
        Me.GrpBxRouting.Controls.Add(Me.cboDischargeTerminal)
        Me.GrpBxRouting.Controls.Add(Me.cboShippingLine)
        Me.GrpBxRouting.Controls.Add(Me.cboPortOfLoading)
        Me.GrpBxRouting.Controls.Add(Me.cboVessel)
        Me.GrpBxRouting.Controls.Add(Me.lblVoyageNo)
        Me.GrpBxRouting.Controls.Add(Me.cboPortOfDischarge)
        Me.GrpBxRouting.Controls.Add(Me.cboDestForwarder)
        Me.GrpBxRouting.Controls.Add(Me.btnDestinationForwarder)
        Me.GrpBxRouting.Controls.Add(Me.txtDischargeTerminalCode)
        Me.GrpBxRouting.Controls.Add(Me.txtDischargePortCode)
        Me.GrpBxRouting.Controls.Add(Me.btnForwarder)
        Me.GrpBxRouting.Controls.Add(Me.btnShippineline)
        Me.GrpBxRouting.Controls.Add(Me.Label7)
        Me.GrpBxRouting.Controls.Add(Me.btnVessel)
        Me.GrpBxRouting.Controls.Add(Me.btnLoadingPort)
        Me.GrpBxRouting.Controls.Add(Me.btnAddTerminal)
        Me.GrpBxRouting.Controls.Add(Me.lblLine)
        Me.GrpBxRouting.Controls.Add(Me.lblVessel)
        Me.GrpBxRouting.Controls.Add(Me.Label15)
        Me.GrpBxRouting.Controls.Add(Me.Label20)
        Me.GrpBxRouting.Controls.Add(Me.Label27)
        Me.GrpBxRouting.Controls.Add(Me.Label17)
        Me.GrpBxRouting.Controls.Add(Me.Label21)
        Me.GrpBxRouting.Location = New System.Drawing.Point(5, 141)
        Me.GrpBxRouting.Name = "GrpBxRouting"
        Me.GrpBxRouting.Size = New System.Drawing.Size(397, 249)
        Me.GrpBxRouting.TabIndex = 6
        Me.GrpBxRouting.TabStop = false
        Me.GrpBxRouting.Text = "Routing Information"
        '
        'chkbxAllVessels
        '
        Me.chkbxAllVessels.LabelStyle = CType(0, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.chkbxAllVessels.Location = New System.Drawing.Point(266, 42)
        Me.chkbxAllVessels.Name = "chkbxAllVessels"
        Me.chkbxAllVessels.Size = New System.Drawing.Size(37, 20)
        Me.chkbxAllVessels.TabIndex = 32
        Me.chkbxAllVessels.Text = "All"
        Me.chkbxAllVessels.Values.Text = "All"
        '
        'txtVoyage
        '
        Me.txtVoyage.Location = New System.Drawing.Point(343, 44)
        Me.txtVoyage.MaxLength = 50
        Me.txtVoyage.Name = "txtVoyage"
        Me.txtVoyage.Size = New System.Drawing.Size(50, 20)
        Me.txtVoyage.TabIndex = 9
        '
        'cboTransitPort
        '
        Me.cboTransitPort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTransitPort.FormattingEnabled = true
        Me.cboTransitPort.Location = New System.Drawing.Point(106, 92)
        Me.cboTransitPort.Name = "cboTransitPort"
        Me.cboTransitPort.Size = New System.Drawing.Size(187, 21)
        Me.cboTransitPort.Sorted = true
        Me.cboTransitPort.TabIndex = 6
        '
        'cboLoadingForwarder
        '
        Me.cboLoadingForwarder.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboLoadingForwarder.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboLoadingForwarder.FormattingEnabled = true
        Me.cboLoadingForwarder.Location = New System.Drawing.Point(5, 185)
        Me.cboLoadingForwarder.Name = "cboLoadingForwarder"
        Me.cboLoadingForwarder.Size = New System.Drawing.Size(281, 21)
        Me.cboLoadingForwarder.Sorted = true
        Me.cboLoadingForwarder.TabIndex = 10
        '
        'cboDischargeTerminal
        '
        Me.cboDischargeTerminal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDischargeTerminal.FormattingEnabled = true
        Me.cboDischargeTerminal.Location = New System.Drawing.Point(107, 144)
        Me.cboDischargeTerminal.Name = "cboDischargeTerminal"
        Me.cboDischargeTerminal.Size = New System.Drawing.Size(187, 21)
        Me.cboDischargeTerminal.Sorted = true
        Me.cboDischargeTerminal.TabIndex = 9
        '
        'cboShippingLine
        '
        Me.cboShippingLine.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboShippingLine.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboShippingLine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShippingLine.FormattingEnabled = true
        Me.cboShippingLine.Location = New System.Drawing.Point(107, 16)
        Me.cboShippingLine.Name = "cboShippingLine"
        Me.cboShippingLine.Size = New System.Drawing.Size(195, 21)
        Me.cboShippingLine.Sorted = true
        Me.cboShippingLine.TabIndex = 1
        '
        'cboPortOfLoading
        '
        Me.cboPortOfLoading.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboPortOfLoading.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPortOfLoading.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPortOfLoading.FormattingEnabled = true
        Me.cboPortOfLoading.Location = New System.Drawing.Point(106, 69)
        Me.cboPortOfLoading.Name = "cboPortOfLoading"
        Me.cboPortOfLoading.Size = New System.Drawing.Size(195, 21)
        Me.cboPortOfLoading.Sorted = true
        Me.cboPortOfLoading.TabIndex = 4
        '
        'cboVessel
        '
        Me.cboVessel.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboVessel.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboVessel.FormattingEnabled = true
        Me.cboVessel.Location = New System.Drawing.Point(84, 42)
        Me.cboVessel.Name = "cboVessel"
        Me.cboVessel.Size = New System.Drawing.Size(176, 21)
        Me.cboVessel.Sorted = true
        Me.cboVessel.TabIndex = 3
        '
        'lblVoyageNo
        '
        Me.lblVoyageNo.AutoSize = true
        Me.lblVoyageNo.BackColor = System.Drawing.Color.White
        Me.lblVoyageNo.Location = New System.Drawing.Point(343, 28)
        Me.lblVoyageNo.Name = "lblVoyageNo"
        Me.lblVoyageNo.Size = New System.Drawing.Size(48, 13)
        Me.lblVoyageNo.TabIndex = 22
        Me.lblVoyageNo.Text = "Voy. No:"
        '
        'cboPortOfDischarge
        '
        Me.cboPortOfDischarge.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboPortOfDischarge.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPortOfDischarge.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPortOfDischarge.FormattingEnabled = true
        Me.cboPortOfDischarge.Location = New System.Drawing.Point(106, 116)
        Me.cboPortOfDischarge.Name = "cboPortOfDischarge"
        Me.cboPortOfDischarge.Size = New System.Drawing.Size(188, 21)
        Me.cboPortOfDischarge.Sorted = true
        Me.cboPortOfDischarge.TabIndex = 7
        '
        'cboDestForwarder
        '
        Me.cboDestForwarder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDestForwarder.FormattingEnabled = true
        Me.cboDestForwarder.Location = New System.Drawing.Point(5, 227)
        Me.cboDestForwarder.Name = "cboDestForwarder"
        Me.cboDestForwarder.Size = New System.Drawing.Size(281, 21)
        Me.cboDestForwarder.Sorted = true
        Me.cboDestForwarder.TabIndex = 11
        '
        'btnDestinationForwarder
        '
        Me.btnDestinationForwarder.Location = New System.Drawing.Point(308, 228)
        Me.btnDestinationForwarder.Name = "btnDestinationForwarder"
        Me.btnDestinationForwarder.Size = New System.Drawing.Size(26, 21)
        Me.btnDestinationForwarder.TabIndex = 13
        Me.btnDestinationForwarder.Text = "+"
        Me.btnDestinationForwarder.UseVisualStyleBackColor = true
        '
        'txtDischargePortCode
        '
        Me.txtDischargePortCode.BackColor = System.Drawing.Color.White
        Me.txtDischargePortCode.Location = New System.Drawing.Point(300, 116)
        Me.txtDischargePortCode.Name = "txtDischargePortCode"
        Me.txtDischargePortCode.ReadOnly = true
        Me.txtDischargePortCode.Size = New System.Drawing.Size(35, 20)
        Me.txtDischargePortCode.TabIndex = 8
        '
        'btnForwarder
        '
        Me.btnForwarder.Location = New System.Drawing.Point(308, 187)
        Me.btnForwarder.Name = "btnForwarder"
        Me.btnForwarder.Size = New System.Drawing.Size(26, 21)
        Me.btnForwarder.TabIndex = 12
        Me.btnForwarder.Text = "+"
        Me.btnForwarder.UseVisualStyleBackColor = true
        '
        'btnShippineline
        '
        Me.btnShippineline.Location = New System.Drawing.Point(309, 16)
        Me.btnShippineline.Name = "btnShippineline"
        Me.btnShippineline.Size = New System.Drawing.Size(25, 23)
        Me.btnShippineline.TabIndex = 2
        Me.btnShippineline.Text = "+"
        Me.btnShippineline.UseVisualStyleBackColor = true
        '
        'Label7
        '
        Me.Label7.AutoSize = true
        Me.Label7.Location = New System.Drawing.Point(5, 169)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(134, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Origin Forwarder / Shipper:"
        '
        'btnVessel
        '
        Me.btnVessel.Location = New System.Drawing.Point(309, 42)
        Me.btnVessel.Name = "btnVessel"
        Me.btnVessel.Size = New System.Drawing.Size(25, 23)
        Me.btnVessel.TabIndex = 3
        Me.btnVessel.Text = "+"
        Me.btnVessel.UseVisualStyleBackColor = true
        '
        'btnLoadingPort
        '
        Me.btnLoadingPort.Location = New System.Drawing.Point(309, 68)
        Me.btnLoadingPort.Name = "btnLoadingPort"
        Me.btnLoadingPort.Size = New System.Drawing.Size(25, 23)
        Me.btnLoadingPort.TabIndex = 5
        Me.btnLoadingPort.Text = "+"
        Me.btnLoadingPort.UseVisualStyleBackColor = true
        '
        'btnAddTerminal
        '
        Me.btnAddTerminal.Location = New System.Drawing.Point(338, 143)
        Me.btnAddTerminal.Name = "btnAddTerminal"
        Me.btnAddTerminal.Size = New System.Drawing.Size(26, 21)
        Me.btnAddTerminal.TabIndex = 9
        Me.btnAddTerminal.Text = "+"
        Me.btnAddTerminal.UseVisualStyleBackColor = true
        '
        'lblLine
        '
        Me.lblLine.AutoSize = true
        Me.lblLine.BackColor = System.Drawing.Color.White
        Me.lblLine.Location = New System.Drawing.Point(30, 16)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(70, 13)
        Me.lblLine.TabIndex = 6
        Me.lblLine.Text = "Shipping line:"
        '
        'lblVessel
        '
        Me.lblVessel.AutoSize = true
        Me.lblVessel.BackColor = System.Drawing.Color.White
        Me.lblVessel.Location = New System.Drawing.Point(4, 45)
        Me.lblVessel.Name = "lblVessel"
        Me.lblVessel.Size = New System.Drawing.Size(67, 13)
        Me.lblVessel.TabIndex = 8
        Me.lblVessel.Text = "Vesel Name:"
        '
        'Label15
        '
        Me.Label15.AutoSize = true
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(40, 117)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 13)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Destination:"
        '
        'Label20
        '
        Me.Label20.AutoSize = true
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(5, 144)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(101, 13)
        Me.Label20.TabIndex = 11
        Me.Label20.Text = "Discharge Terminal:"
        '
        'Label27
        '
        Me.Label27.AutoSize = true
        Me.Label27.BackColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(28, 92)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(76, 13)
        Me.Label27.TabIndex = 12
        Me.Label27.Text = "Port of Transit:"
        '
        'Label17
        '
        Me.Label17.AutoSize = true
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(66, 69)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(37, 13)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "Origin:"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(5, 211)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(215, 18)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "Destination Forwarder / Clearing Agent:"
        '
        'lblId
        '
        Me.lblId.AutoSize = true
        Me.lblId.Location = New System.Drawing.Point(5, 93)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(13, 13)
        Me.lblId.TabIndex = 59
        Me.lblId.Text = "0"
        Me.lblId.Visible = false
        '
        'pnlSearch
        '
        Me.pnlSearch.Controls.Add(Me.Label48)
        Me.pnlSearch.Controls.Add(Me.txtJobNo)
        Me.pnlSearch.Controls.Add(Me.Label2)
        Me.pnlSearch.Controls.Add(Me.Label1)
        Me.pnlSearch.Controls.Add(Me.txtSearchContainerNo)
        Me.pnlSearch.Controls.Add(Me.txtSearch)
        Me.pnlSearch.Controls.Add(Me.GroupBox1)
        Me.pnlSearch.Controls.Add(Me.btnSearch1)
        Me.pnlSearch.Controls.Add(Me.lblId)
        Me.pnlSearch.Location = New System.Drawing.Point(7, 0)
        Me.pnlSearch.Name = "pnlSearch"
        Me.pnlSearch.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlSearch.Size = New System.Drawing.Size(542, 133)
        Me.pnlSearch.TabIndex = 0
        '
        'Label48
        '
        Me.Label48.AutoSize = true
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label48.Location = New System.Drawing.Point(354, 88)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(81, 13)
        Me.Label48.TabIndex = 61
        Me.Label48.Text = "Search Job No."
        '
        'txtJobNo
        '
        Me.txtJobNo.Location = New System.Drawing.Point(441, 84)
        Me.txtJobNo.Name = "txtJobNo"
        Me.txtJobNo.Size = New System.Drawing.Size(96, 20)
        Me.txtJobNo.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label2.Location = New System.Drawing.Point(8, 110)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 14)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Search Container:"
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(41, 89)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 14)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Search BL:"
        '
        'txtSearchContainerNo
        '
        Me.txtSearchContainerNo.Location = New System.Drawing.Point(108, 110)
        Me.txtSearchContainerNo.Name = "txtSearchContainerNo"
        Me.txtSearchContainerNo.Size = New System.Drawing.Size(150, 20)
        Me.txtSearchContainerNo.TabIndex = 2
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(108, 86)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(150, 20)
        Me.txtSearch.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.rbEntryDate)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel2)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel1)
        Me.GroupBox1.Controls.Add(Me.btnRefresh)
        Me.GroupBox1.Controls.Add(Me.cboDate)
        Me.GroupBox1.Controls.Add(Me.dtpFrom)
        Me.GroupBox1.Controls.Add(Me.dtpTo)
        Me.GroupBox1.Controls.Add(Me.rbETA)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel3)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(534, 73)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = false
        Me.GroupBox1.Text = "Sailing Date and ETA"
        '
        'rbEntryDate
        '
        Me.rbEntryDate.Checked = true
        Me.rbEntryDate.Location = New System.Drawing.Point(205, 9)
        Me.rbEntryDate.Name = "rbEntryDate"
        Me.rbEntryDate.Size = New System.Drawing.Size(79, 20)
        Me.rbEntryDate.TabIndex = 2
        Me.rbEntryDate.Values.Text = "Entry Date"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(341, 28)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel2.TabIndex = 5
        Me.KryptonLabel2.Values.Text = "To:"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(207, 28)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(41, 20)
        Me.KryptonLabel1.TabIndex = 5
        Me.KryptonLabel1.Values.Text = "From:"
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(476, 19)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(50, 50)
        Me.btnRefresh.TabIndex = 3
        Me.btnRefresh.Values.Text = "Refresh"
        '
        'cboDate
        '
        Me.cboDate.DropBackStyle = CType(0, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.DropDownWidth = 113
        Me.cboDate.InputControlStyle = ComponentFactory.Krypton.Toolkit.InputControlStyle.Ribbon
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "Next month", "Next two months", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(5, 49)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(187, 21)
        Me.cboDate.TabIndex = 0
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(198, 49)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(136, 20)
        Me.dtpFrom.TabIndex = 1
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(340, 49)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(128, 20)
        Me.dtpTo.TabIndex = 2
        '
        'rbETA
        '
        Me.rbETA.Location = New System.Drawing.Point(5, 11)
        Me.rbETA.Name = "rbETA"
        Me.rbETA.Size = New System.Drawing.Size(43, 20)
        Me.rbETA.TabIndex = 0
        Me.rbETA.Values.Text = "ETA"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(0, 31)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(44, 20)
        Me.KryptonLabel3.TabIndex = 5
        Me.KryptonLabel3.Values.Text = "Dates:"
        '
        'btnSearch1
        '
        Me.btnSearch1.Enabled = false
        Me.btnSearch1.Location = New System.Drawing.Point(267, 84)
        Me.btnSearch1.Name = "btnSearch1"
        Me.btnSearch1.Size = New System.Drawing.Size(83, 47)
        Me.btnSearch1.TabIndex = 3
        Me.btnSearch1.Values.Text = "Search"
        '
        'rbSailingDate
        '
        Me.rbSailingDate.Location = New System.Drawing.Point(10, 585)
        Me.rbSailingDate.Name = "rbSailingDate"
        Me.rbSailingDate.Size = New System.Drawing.Size(88, 20)
        Me.rbSailingDate.TabIndex = 1
        Me.rbSailingDate.Values.Text = "Sailing Date"
        Me.rbSailingDate.Visible = false
        '
        'Worker
        '
        Me.Worker.Interval = 3000
        '
        'tmrSearcher
        '
        Me.tmrSearcher.Interval = 2000
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.chkbxEstimate)
        Me.KryptonPanel2.Controls.Add(Me.Label42)
        Me.KryptonPanel2.Controls.Add(Me.cboJobType)
        Me.KryptonPanel2.Controls.Add(Me.chkbxImport)
        Me.KryptonPanel2.Location = New System.Drawing.Point(5, 135)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.KryptonPanel2.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel2.Size = New System.Drawing.Size(542, 29)
        Me.KryptonPanel2.TabIndex = 1
        '
        'chkbxEstimate
        '
        Me.chkbxEstimate.LabelStyle = CType(0, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.chkbxEstimate.Location = New System.Drawing.Point(461, 4)
        Me.chkbxEstimate.Name = "chkbxEstimate"
        Me.chkbxEstimate.Size = New System.Drawing.Size(70, 20)
        Me.chkbxEstimate.TabIndex = 90
        Me.chkbxEstimate.Text = "Estimate"
        Me.chkbxEstimate.Values.Text = "Estimate"
        '
        'Label42
        '
        Me.Label42.AutoSize = true
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label42.Location = New System.Drawing.Point(62, 8)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(121, 13)
        Me.Label42.TabIndex = 89
        Me.Label42.Text = "SELECT JOB TYPE:"
        '
        'cboJobType
        '
        Me.cboJobType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboJobType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboJobType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboJobType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.cboJobType.FormattingEnabled = true
        Me.cboJobType.Items.AddRange(New Object() {"AIR WAYBILL", "BULK/VESSEL", "FULL CONTAINER", "PART CONTAINER", "VEHICLE", "VEHICLE", "WAYBILL"})
        Me.cboJobType.Location = New System.Drawing.Point(187, 5)
        Me.cboJobType.Name = "cboJobType"
        Me.cboJobType.Size = New System.Drawing.Size(209, 22)
        Me.cboJobType.Sorted = true
        Me.cboJobType.TabIndex = 88
        '
        'chkbxImport
        '
        Me.chkbxImport.AutoSize = true
        Me.chkbxImport.BackColor = System.Drawing.Color.Transparent
        Me.chkbxImport.Checked = true
        Me.chkbxImport.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbxImport.Enabled = false
        Me.chkbxImport.Location = New System.Drawing.Point(4, 7)
        Me.chkbxImport.Name = "chkbxImport"
        Me.chkbxImport.Size = New System.Drawing.Size(55, 17)
        Me.chkbxImport.TabIndex = 0
        Me.chkbxImport.Text = "Import"
        Me.chkbxImport.UseVisualStyleBackColor = false
        '
        'lblResults
        '
        Me.lblResults.BackColor = System.Drawing.Color.Transparent
        Me.lblResults.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblResults.ForeColor = System.Drawing.Color.Red
        Me.lblResults.Location = New System.Drawing.Point(862, 295)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(138, 43)
        Me.lblResults.TabIndex = 65
        '
        'Label32
        '
        Me.Label32.AutoSize = true
        Me.Label32.Location = New System.Drawing.Point(287, 44)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(33, 13)
        Me.Label32.TabIndex = 45
        Me.Label32.Text = "cu. m"
        '
        'Label31
        '
        Me.Label31.AutoSize = true
        Me.Label31.Location = New System.Drawing.Point(287, 11)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(19, 13)
        Me.Label31.TabIndex = 44
        Me.Label31.Text = "kg"
        '
        'Label10
        '
        Me.Label10.AutoSize = true
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(155, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 13)
        Me.Label10.TabIndex = 41
        Me.Label10.Text = "G. Weight:"
        '
        'lnkAddContainers
        '
        Me.lnkAddContainers.AutoSize = true
        Me.lnkAddContainers.LinkColor = System.Drawing.SystemColors.Highlight
        Me.lnkAddContainers.Location = New System.Drawing.Point(356, 78)
        Me.lnkAddContainers.Name = "lnkAddContainers"
        Me.lnkAddContainers.Size = New System.Drawing.Size(106, 13)
        Me.lnkAddContainers.TabIndex = 6
        Me.lnkAddContainers.TabStop = true
        Me.lnkAddContainers.Text = "Additional Containers"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"),System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Add.ico")
        Me.ImageList1.Images.SetKeyName(1, "Error.ico")
        Me.ImageList1.Images.SetKeyName(2, "Yes.ico")
        Me.ImageList1.Images.SetKeyName(3, "Interdit.ico")
        Me.ImageList1.Images.SetKeyName(4, "floppy.ico")
        Me.ImageList1.Images.SetKeyName(5, "save116.ico")
        Me.ImageList1.Images.SetKeyName(6, "files_edit.ico")
        Me.ImageList1.Images.SetKeyName(7, "home.ico")
        Me.ImageList1.Images.SetKeyName(8, "folder_downloads.ico")
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"),System.Drawing.Image)
        Me.btnExit.ImageIndex = 8
        Me.btnExit.ImageList = Me.ImageList1
        Me.btnExit.Location = New System.Drawing.Point(187, 115)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(86, 43)
        Me.btnExit.TabIndex = 3
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = true
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"),System.Drawing.Image)
        Me.btnAdd.ImageIndex = 0
        Me.btnAdd.ImageList = Me.ImageList1
        Me.btnAdd.Location = New System.Drawing.Point(3, 115)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(86, 43)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = true
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Enabled = false
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"),System.Drawing.Image)
        Me.btnDelete.ImageIndex = 1
        Me.btnDelete.ImageList = Me.ImageList1
        Me.btnDelete.Location = New System.Drawing.Point(95, 115)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(86, 43)
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = true
        '
        'txtVolume
        '
        Me.txtVolume.Location = New System.Drawing.Point(214, 40)
        Me.txtVolume.Masked = MaskedTextBox.Mask.Decimalnumbers
        Me.txtVolume.MaxLength = 30
        Me.txtVolume.Name = "txtVolume"
        Me.txtVolume.Size = New System.Drawing.Size(67, 20)
        Me.txtVolume.TabIndex = 3
        Me.txtVolume.Text = "1"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Label9
        '
        Me.Label9.AutoSize = true
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(168, 43)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(45, 13)
        Me.Label9.TabIndex = 43
        Me.Label9.Text = "Volume:"
        '
        'txtContainerNo
        '
        Me.txtContainerNo.Location = New System.Drawing.Point(6, 92)
        Me.txtContainerNo.MaxLength = 12
        Me.txtContainerNo.Name = "txtContainerNo"
        Me.txtContainerNo.Size = New System.Drawing.Size(144, 20)
        Me.txtContainerNo.TabIndex = 0
        '
        'txtCepsRotation
        '
        Me.txtCepsRotation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtCepsRotation.Location = New System.Drawing.Point(883, 65)
        Me.txtCepsRotation.MaxLength = 30
        Me.txtCepsRotation.Name = "txtCepsRotation"
        Me.txtCepsRotation.Size = New System.Drawing.Size(118, 20)
        Me.txtCepsRotation.TabIndex = 7
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lnkListCars)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.txtFreeDays)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.nudCars)
        Me.GroupBox2.Controls.Add(Me.nud40FT)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.nud20FT)
        Me.GroupBox2.Controls.Add(Me.txtContainerMix)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.txtVolume)
        Me.GroupBox2.Controls.Add(Me.txtGrossWeight)
        Me.GroupBox2.Controls.Add(Me.txtSealNumber)
        Me.GroupBox2.Controls.Add(Me.txtContainerNo)
        Me.GroupBox2.Controls.Add(Me.lnkAddContainers)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.cboContainerType)
        Me.GroupBox2.Controls.Add(Me.lblContainerNo)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.GroupBox2.Location = New System.Drawing.Point(243, 24)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(554, 119)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = false
        Me.GroupBox2.Text = "Container Details"
        '
        'lnkListCars
        '
        Me.lnkListCars.AutoSize = true
        Me.lnkListCars.Enabled = false
        Me.lnkListCars.LinkColor = System.Drawing.SystemColors.Highlight
        Me.lnkListCars.Location = New System.Drawing.Point(501, 101)
        Me.lnkListCars.Name = "lnkListCars"
        Me.lnkListCars.Size = New System.Drawing.Size(47, 13)
        Me.lnkListCars.TabIndex = 187
        Me.lnkListCars.TabStop = true
        Me.lnkListCars.Text = "List Cars"
        '
        'Label44
        '
        Me.Label44.AutoSize = true
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Location = New System.Drawing.Point(461, 41)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(58, 13)
        Me.Label44.TabIndex = 186
        Me.Label44.Text = "Free Days:"
        '
        'Label43
        '
        Me.Label43.AutoSize = true
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Location = New System.Drawing.Point(469, 20)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(50, 13)
        Me.Label43.TabIndex = 186
        Me.Label43.Text = "Demurrg."
        '
        'txtFreeDays
        '
        Me.txtFreeDays.Location = New System.Drawing.Point(523, 30)
        Me.txtFreeDays.Masked = MaskedTextBox.Mask.Numeric
        Me.txtFreeDays.Name = "txtFreeDays"
        Me.txtFreeDays.Size = New System.Drawing.Size(30, 20)
        Me.txtFreeDays.TabIndex = 185
        Me.txtFreeDays.Text = "7"
        '
        'Label26
        '
        Me.Label26.AutoSize = true
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(297, 98)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(32, 13)
        Me.Label26.TabIndex = 89
        Me.Label26.Text = "40FT"
        '
        'Label5
        '
        Me.Label5.AutoSize = true
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(416, 97)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 13)
        Me.Label5.TabIndex = 51
        Me.Label5.Text = "Cars:"
        '
        'Label28
        '
        Me.Label28.AutoSize = true
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(168, 99)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(32, 13)
        Me.Label28.TabIndex = 90
        Me.Label28.Text = "20FT"
        '
        'nudCars
        '
        Me.nudCars.Location = New System.Drawing.Point(451, 95)
        Me.nudCars.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudCars.Name = "nudCars"
        Me.nudCars.Size = New System.Drawing.Size(45, 20)
        Me.nudCars.TabIndex = 50
        '
        'nud40FT
        '
        Me.nud40FT.Location = New System.Drawing.Point(332, 96)
        Me.nud40FT.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nud40FT.Name = "nud40FT"
        Me.nud40FT.Size = New System.Drawing.Size(67, 20)
        Me.nud40FT.TabIndex = 88
        '
        'Label13
        '
        Me.Label13.AutoSize = true
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label13.Location = New System.Drawing.Point(324, 56)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(133, 13)
        Me.Label13.TabIndex = 49
        Me.Label13.Text = "(e.g. 20 X 40FT , 3 X 20FT)"
        '
        'nud20FT
        '
        Me.nud20FT.Location = New System.Drawing.Point(204, 96)
        Me.nud20FT.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nud20FT.Name = "nud20FT"
        Me.nud20FT.Size = New System.Drawing.Size(67, 20)
        Me.nud20FT.TabIndex = 87
        '
        'txtContainerMix
        '
        Me.txtContainerMix.Location = New System.Drawing.Point(327, 33)
        Me.txtContainerMix.MaxLength = 100
        Me.txtContainerMix.Name = "txtContainerMix"
        Me.txtContainerMix.Size = New System.Drawing.Size(128, 20)
        Me.txtContainerMix.TabIndex = 47
        '
        'Label12
        '
        Me.Label12.AutoSize = true
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(324, 15)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(101, 13)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = "Total Container Mix:"
        '
        'txtGrossWeight
        '
        Me.txtGrossWeight.Location = New System.Drawing.Point(214, 8)
        Me.txtGrossWeight.Masked = MaskedTextBox.Mask.Decimalnumbers
        Me.txtGrossWeight.MaxLength = 10
        Me.txtGrossWeight.Name = "txtGrossWeight"
        Me.txtGrossWeight.Size = New System.Drawing.Size(67, 20)
        Me.txtGrossWeight.TabIndex = 2
        Me.txtGrossWeight.Text = "1"
        '
        'txtSealNumber
        '
        Me.txtSealNumber.Location = New System.Drawing.Point(229, 71)
        Me.txtSealNumber.MaxLength = 30
        Me.txtSealNumber.Name = "txtSealNumber"
        Me.txtSealNumber.Size = New System.Drawing.Size(90, 20)
        Me.txtSealNumber.TabIndex = 4
        '
        'Label30
        '
        Me.Label30.AutoSize = true
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(157, 73)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(71, 13)
        Me.Label30.TabIndex = 37
        Me.Label30.Text = "Seal Number:"
        '
        'cboContainerType
        '
        Me.cboContainerType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboContainerType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboContainerType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboContainerType.FormattingEnabled = true
        Me.cboContainerType.Location = New System.Drawing.Point(6, 43)
        Me.cboContainerType.Name = "cboContainerType"
        Me.cboContainerType.Size = New System.Drawing.Size(144, 21)
        Me.cboContainerType.Sorted = true
        Me.cboContainerType.TabIndex = 1
        '
        'lblContainerNo
        '
        Me.lblContainerNo.AutoSize = true
        Me.lblContainerNo.BackColor = System.Drawing.Color.White
        Me.lblContainerNo.Location = New System.Drawing.Point(6, 75)
        Me.lblContainerNo.Name = "lblContainerNo"
        Me.lblContainerNo.Size = New System.Drawing.Size(95, 13)
        Me.lblContainerNo.TabIndex = 34
        Me.lblContainerNo.Text = "Container Number:"
        '
        'Label29
        '
        Me.Label29.AutoSize = true
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(6, 26)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(112, 13)
        Me.Label29.TabIndex = 33
        Me.Label29.Text = " Container Type / Car:"
        '
        'nudNoOfUnits
        '
        Me.nudNoOfUnits.Location = New System.Drawing.Point(899, 10)
        Me.nudNoOfUnits.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.nudNoOfUnits.Name = "nudNoOfUnits"
        Me.nudNoOfUnits.ReadOnly = true
        Me.nudNoOfUnits.Size = New System.Drawing.Size(101, 20)
        Me.nudNoOfUnits.TabIndex = 5
        '
        'lblNoOfContainers
        '
        Me.lblNoOfContainers.AutoSize = true
        Me.lblNoOfContainers.BackColor = System.Drawing.Color.White
        Me.lblNoOfContainers.Location = New System.Drawing.Point(803, 12)
        Me.lblNoOfContainers.Name = "lblNoOfContainers"
        Me.lblNoOfContainers.Size = New System.Drawing.Size(92, 13)
        Me.lblNoOfContainers.TabIndex = 19
        Me.lblNoOfContainers.Text = "No. of Containers:"
        '
        'lnkTerminalContainers
        '
        Me.lnkTerminalContainers.AutoSize = true
        Me.lnkTerminalContainers.Enabled = false
        Me.lnkTerminalContainers.LinkColor = System.Drawing.SystemColors.Highlight
        Me.lnkTerminalContainers.Location = New System.Drawing.Point(503, 7)
        Me.lnkTerminalContainers.Name = "lnkTerminalContainers"
        Me.lnkTerminalContainers.Size = New System.Drawing.Size(119, 13)
        Me.lnkTerminalContainers.TabIndex = 46
        Me.lnkTerminalContainers.TabStop = true
        Me.lnkTerminalContainers.Text = "Use Booked Containers"
        '
        'dtpRotationDate
        '
        Me.dtpRotationDate.CustomFormat = "dd/MM/yyyy"
        Me.dtpRotationDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRotationDate.Location = New System.Drawing.Point(883, 91)
        Me.dtpRotationDate.Name = "dtpRotationDate"
        Me.dtpRotationDate.Size = New System.Drawing.Size(118, 20)
        Me.dtpRotationDate.TabIndex = 8
        '
        'Label39
        '
        Me.Label39.AutoSize = true
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(801, 97)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(76, 13)
        Me.Label39.TabIndex = 42
        Me.Label39.Text = "Rotation Date:"
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(7, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Booking / File No:"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(210, 22)
        Me.ToolStripMenuItem1.Text = "Add &House Consolidation"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.EditToolStripMenuItem, Me.DeleteToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(211, 70)
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.EditToolStripMenuItem.Text = "E&dit"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.DeleteToolStripMenuItem.Text = "Del&ete"
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "ETA"
        Me.ColumnHeader4.Width = 102
        '
        'btnAddPkg
        '
        Me.btnAddPkg.Location = New System.Drawing.Point(216, 126)
        Me.btnAddPkg.Name = "btnAddPkg"
        Me.btnAddPkg.Size = New System.Drawing.Size(20, 23)
        Me.btnAddPkg.TabIndex = 92
        Me.btnAddPkg.Text = "+"
        Me.btnAddPkg.UseVisualStyleBackColor = true
        '
        'cboPackageType
        '
        Me.cboPackageType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboPackageType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPackageType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPackageType.FormattingEnabled = true
        Me.cboPackageType.Location = New System.Drawing.Point(63, 127)
        Me.cboPackageType.Name = "cboPackageType"
        Me.cboPackageType.Size = New System.Drawing.Size(147, 21)
        Me.cboPackageType.Sorted = true
        Me.cboPackageType.TabIndex = 6
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(99, 182)
        Me.txtDescription.MaxLength = 500
        Me.txtDescription.Multiline = true
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescription.Size = New System.Drawing.Size(135, 53)
        Me.txtDescription.TabIndex = 7
        '
        'cboConsignee
        '
        Me.cboConsignee.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboConsignee.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboConsignee.FormattingEnabled = true
        Me.cboConsignee.Location = New System.Drawing.Point(76, 17)
        Me.cboConsignee.Name = "cboConsignee"
        Me.cboConsignee.Size = New System.Drawing.Size(326, 21)
        Me.cboConsignee.Sorted = true
        Me.cboConsignee.TabIndex = 1
        '
        'cboNotify
        '
        Me.cboNotify.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboNotify.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboNotify.FormattingEnabled = true
        Me.cboNotify.Location = New System.Drawing.Point(78, 72)
        Me.cboNotify.Name = "cboNotify"
        Me.cboNotify.Size = New System.Drawing.Size(324, 21)
        Me.cboNotify.Sorted = true
        Me.cboNotify.TabIndex = 3
        '
        'btnAddPackages
        '
        Me.btnAddPackages.Enabled = false
        Me.btnAddPackages.Location = New System.Drawing.Point(149, 566)
        Me.btnAddPackages.Name = "btnAddPackages"
        Me.btnAddPackages.Size = New System.Drawing.Size(138, 28)
        Me.btnAddPackages.TabIndex = 12
        Me.btnAddPackages.Text = "More Packages..."
        Me.btnAddPackages.UseVisualStyleBackColor = true
        Me.btnAddPackages.Visible = false
        '
        'Label37
        '
        Me.Label37.AutoSize = true
        Me.Label37.Location = New System.Drawing.Point(227, 160)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(19, 13)
        Me.Label37.TabIndex = 91
        Me.Label37.Text = "kg"
        '
        'Label38
        '
        Me.Label38.AutoSize = true
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(150, 160)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(24, 13)
        Me.Label38.TabIndex = 90
        Me.Label38.Text = "Wt:"
        '
        'txtWeight
        '
        Me.txtWeight.Location = New System.Drawing.Point(177, 156)
        Me.txtWeight.Masked = MaskedTextBox.Mask.Decimalnumbers
        Me.txtWeight.MaxLength = 10
        Me.txtWeight.Name = "txtWeight"
        Me.txtWeight.Size = New System.Drawing.Size(46, 20)
        Me.txtWeight.TabIndex = 8
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(925, 585)
        Me.txtNotes.MaxLength = 500
        Me.txtNotes.Multiline = true
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(113, 23)
        Me.txtNotes.TabIndex = 5
        Me.txtNotes.Visible = false
        '
        'lvItems
        '
        Me.lvItems.BackColor = System.Drawing.Color.FromArgb(CType(CType(255,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.lvItems.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16})
        Me.lvItems.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lvItems.FullRowSelect = true
        Me.lvItems.GridLines = true
        Me.lvItems.HideSelection = false
        Me.lvItems.Location = New System.Drawing.Point(656, 566)
        Me.lvItems.Name = "lvItems"
        Me.lvItems.Size = New System.Drawing.Size(99, 29)
        Me.lvItems.TabIndex = 10
        Me.lvItems.UseCompatibleStateImageBehavior = false
        Me.lvItems.View = System.Windows.Forms.View.Details
        Me.lvItems.Visible = false
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "Name"
        Me.ColumnHeader13.Width = 96
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Description"
        Me.ColumnHeader14.Width = 204
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "Quantity"
        Me.ColumnHeader15.Width = 58
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "Item Category"
        Me.ColumnHeader16.Width = 155
        '
        'btnItems
        '
        Me.btnItems.BackColor = System.Drawing.Color.Transparent
        Me.btnItems.Enabled = false
        Me.btnItems.Image = Nothing
        Me.btnItems.Location = New System.Drawing.Point(290, 566)
        Me.btnItems.Name = "btnItems"
        Me.btnItems.Size = New System.Drawing.Size(108, 29)
        Me.btnItems.TabIndex = 13
        Me.btnItems.Text = "&Items..."
        Me.btnItems.UseVisualStyleBackColor = true
        Me.btnItems.Visible = false
        '
        'Label36
        '
        Me.Label36.AutoSize = true
        Me.Label36.Location = New System.Drawing.Point(1, 246)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(98, 13)
        Me.Label36.TabIndex = 86
        Me.Label36.Text = "Package Category:"
        '
        'cboCategories
        '
        Me.cboCategories.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCategories.FormattingEnabled = true
        Me.cboCategories.Items.AddRange(New Object() {"COMMERCIAL", "NON COMMERCIAL"})
        Me.cboCategories.Location = New System.Drawing.Point(100, 243)
        Me.cboCategories.Name = "cboCategories"
        Me.cboCategories.Size = New System.Drawing.Size(150, 21)
        Me.cboCategories.Sorted = true
        Me.cboCategories.TabIndex = 11
        '
        'lvPackage
        '
        Me.lvPackage.BackColor = System.Drawing.Color.White
        Me.lvPackage.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12})
        Me.lvPackage.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvPackage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lvPackage.FullRowSelect = true
        Me.lvPackage.GridLines = true
        Me.lvPackage.HideSelection = false
        Me.lvPackage.Location = New System.Drawing.Point(862, 566)
        Me.lvPackage.MultiSelect = false
        Me.lvPackage.Name = "lvPackage"
        Me.lvPackage.Size = New System.Drawing.Size(55, 65)
        Me.lvPackage.TabIndex = 84
        Me.lvPackage.UseCompatibleStateImageBehavior = false
        Me.lvPackage.View = System.Windows.Forms.View.Details
        Me.lvPackage.Visible = false
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Client"
        Me.ColumnHeader9.Width = 77
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Package Type"
        Me.ColumnHeader10.Width = 86
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Package Description"
        Me.ColumnHeader11.Width = 175
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Status"
        Me.ColumnHeader12.Width = 88
        '
        'lvHouse
        '
        Me.lvHouse.BackColor = System.Drawing.Color.White
        Me.lvHouse.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.lvHouse.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvHouse.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lvHouse.FullRowSelect = true
        Me.lvHouse.GridLines = true
        Me.lvHouse.HideSelection = false
        Me.lvHouse.Location = New System.Drawing.Point(758, 578)
        Me.lvHouse.MultiSelect = false
        Me.lvHouse.Name = "lvHouse"
        Me.lvHouse.Size = New System.Drawing.Size(101, 11)
        Me.lvHouse.TabIndex = 83
        Me.lvHouse.UseCompatibleStateImageBehavior = false
        Me.lvHouse.View = System.Windows.Forms.View.Details
        Me.lvHouse.Visible = false
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Bill of Lading"
        Me.ColumnHeader5.Width = 89
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Consignee"
        Me.ColumnHeader6.Width = 116
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Notify"
        Me.ColumnHeader7.Width = 76
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Status"
        Me.ColumnHeader8.Width = 54
        '
        'Label35
        '
        Me.Label35.AutoSize = true
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(922, 568)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(38, 13)
        Me.Label35.TabIndex = 82
        Me.Label35.Text = "Notes:"
        Me.Label35.Visible = false
        '
        'nudNoOfPkgs
        '
        Me.nudNoOfPkgs.Location = New System.Drawing.Point(74, 155)
        Me.nudNoOfPkgs.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudNoOfPkgs.Name = "nudNoOfPkgs"
        Me.nudNoOfPkgs.Size = New System.Drawing.Size(65, 20)
        Me.nudNoOfPkgs.TabIndex = 9
        Me.nudNoOfPkgs.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label25
        '
        Me.Label25.AutoSize = true
        Me.Label25.Location = New System.Drawing.Point(5, 157)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(68, 13)
        Me.Label25.TabIndex = 80
        Me.Label25.Text = "No. Of Pkgs:"
        '
        'Label33
        '
        Me.Label33.AutoSize = true
        Me.Label33.BackColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(8, 183)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(88, 13)
        Me.Label33.TabIndex = 78
        Me.Label33.Text = "Pkg. Description:"
        '
        'Label34
        '
        Me.Label34.AutoSize = true
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(4, 130)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(56, 13)
        Me.Label34.TabIndex = 79
        Me.Label34.Text = "Pkg Type:"
        '
        'btnAddNotifyParty
        '
        Me.btnAddNotifyParty.Location = New System.Drawing.Point(408, 72)
        Me.btnAddNotifyParty.Name = "btnAddNotifyParty"
        Me.btnAddNotifyParty.Size = New System.Drawing.Size(22, 23)
        Me.btnAddNotifyParty.TabIndex = 4
        Me.btnAddNotifyParty.Text = "+"
        Me.btnAddNotifyParty.UseVisualStyleBackColor = true
        '
        'btnAddConsignee
        '
        Me.btnAddConsignee.Location = New System.Drawing.Point(408, 17)
        Me.btnAddConsignee.Name = "btnAddConsignee"
        Me.btnAddConsignee.Size = New System.Drawing.Size(22, 23)
        Me.btnAddConsignee.TabIndex = 2
        Me.btnAddConsignee.Text = "+"
        Me.btnAddConsignee.UseVisualStyleBackColor = true
        '
        'Label22
        '
        Me.Label22.AutoSize = true
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(34, 18)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(36, 13)
        Me.Label22.TabIndex = 68
        Me.Label22.Text = "Client:"
        '
        'Label23
        '
        Me.Label23.AutoSize = true
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(29, 76)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(37, 13)
        Me.Label23.TabIndex = 69
        Me.Label23.Text = "Notify:"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.rbNotifyClient)
        Me.Panel3.Controls.Add(Me.rbNotifyAgent)
        Me.Panel3.Location = New System.Drawing.Point(78, 100)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(145, 22)
        Me.Panel3.TabIndex = 5
        '
        'rbNotifyClient
        '
        Me.rbNotifyClient.AutoSize = true
        Me.rbNotifyClient.Checked = true
        Me.rbNotifyClient.Location = New System.Drawing.Point(1, 1)
        Me.rbNotifyClient.Name = "rbNotifyClient"
        Me.rbNotifyClient.Size = New System.Drawing.Size(51, 17)
        Me.rbNotifyClient.TabIndex = 0
        Me.rbNotifyClient.TabStop = true
        Me.rbNotifyClient.Text = "Client"
        Me.rbNotifyClient.UseVisualStyleBackColor = true
        '
        'rbNotifyAgent
        '
        Me.rbNotifyAgent.AutoSize = true
        Me.rbNotifyAgent.Location = New System.Drawing.Point(59, 1)
        Me.rbNotifyAgent.Name = "rbNotifyAgent"
        Me.rbNotifyAgent.Size = New System.Drawing.Size(53, 17)
        Me.rbNotifyAgent.TabIndex = 1
        Me.rbNotifyAgent.Text = "Agent"
        Me.rbNotifyAgent.UseVisualStyleBackColor = true
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.txtDeliveryTo)
        Me.pnlMain.Controls.Add(Me.Label50)
        Me.pnlMain.Controls.Add(Me.Label49)
        Me.pnlMain.Controls.Add(Me.lblBLJobNumber)
        Me.pnlMain.Controls.Add(Me.Button1)
        Me.pnlMain.Controls.Add(Me.Label51)
        Me.pnlMain.Controls.Add(Me.txtStatus)
        Me.pnlMain.Controls.Add(Me.Label41)
        Me.pnlMain.Controls.Add(Me.cboJobAttribute)
        Me.pnlMain.Controls.Add(Me.cboDept)
        Me.pnlMain.Controls.Add(Me.Label19)
        Me.pnlMain.Controls.Add(Me.dtpDateReceived1)
        Me.pnlMain.Controls.Add(Me.chkbxETA)
        Me.pnlMain.Controls.Add(Me.lnkTerminalContainers)
        Me.pnlMain.Controls.Add(Me.lblSaveResults)
        Me.pnlMain.Controls.Add(Me.GroupBox3)
        Me.pnlMain.Controls.Add(Me.nudNoOfUnits)
        Me.pnlMain.Controls.Add(Me.txtBoxFileNo)
        Me.pnlMain.Controls.Add(Me.lblNoOfContainers)
        Me.pnlMain.Controls.Add(Me.dtpRotationDate)
        Me.pnlMain.Controls.Add(Me.lblResults)
        Me.pnlMain.Controls.Add(Me.Label39)
        Me.pnlMain.Controls.Add(Me.Label40)
        Me.pnlMain.Controls.Add(Me.txtCepsRotation)
        Me.pnlMain.Controls.Add(Me.lblJobNumber)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label47)
        Me.pnlMain.Controls.Add(Me.KryptonLabel4)
        Me.pnlMain.Controls.Add(Me.txtBillLading)
        Me.pnlMain.Controls.Add(Me.txtBookNo)
        Me.pnlMain.Controls.Add(Me.dtpSailingDate)
        Me.pnlMain.Controls.Add(Me.dtpETA)
        Me.pnlMain.Controls.Add(Me.GroupBox2)
        Me.pnlMain.Controls.Add(Me.GrpBxRouting)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.lblBillNo)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Enabled = false
        Me.pnlMain.Location = New System.Drawing.Point(4, 165)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(1009, 424)
        Me.pnlMain.TabIndex = 2
        '
        'txtDeliveryTo
        '
        Me.txtDeliveryTo.Location = New System.Drawing.Point(690, 4)
        Me.txtDeliveryTo.MaxLength = 12
        Me.txtDeliveryTo.Name = "txtDeliveryTo"
        Me.txtDeliveryTo.Size = New System.Drawing.Size(100, 20)
        Me.txtDeliveryTo.TabIndex = 119
        '
        'Label50
        '
        Me.Label50.AutoSize = true
        Me.Label50.BackColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(897, 272)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(60, 13)
        Me.Label50.TabIndex = 121
        Me.Label50.Text = "Consignee:"
        Me.Label50.Visible = false
        '
        'Label49
        '
        Me.Label49.AutoSize = true
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(624, 8)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(64, 13)
        Me.Label49.TabIndex = 120
        Me.Label49.Text = "Delivery To:"
        '
        'lblBLJobNumber
        '
        Me.lblBLJobNumber.AutoSize = true
        Me.lblBLJobNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblBLJobNumber.ForeColor = System.Drawing.Color.Red
        Me.lblBLJobNumber.Location = New System.Drawing.Point(296, 0)
        Me.lblBLJobNumber.Name = "lblBLJobNumber"
        Me.lblBLJobNumber.Size = New System.Drawing.Size(10, 13)
        Me.lblBLJobNumber.TabIndex = 90
        Me.lblBLJobNumber.Text = "."
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(867, 267)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(22, 23)
        Me.Button1.TabIndex = 120
        Me.Button1.Text = "+"
        Me.Button1.UseVisualStyleBackColor = true
        Me.Button1.Visible = false
        '
        'Label51
        '
        Me.Label51.AutoSize = true
        Me.Label51.Location = New System.Drawing.Point(204, 3)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(92, 13)
        Me.Label51.TabIndex = 91
        Me.Label51.Text = "Hse. Job Number:"
        '
        'txtStatus
        '
        Me.txtStatus.Location = New System.Drawing.Point(862, 192)
        Me.txtStatus.Multiline = true
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.ReadOnly = true
        Me.txtStatus.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtStatus.Size = New System.Drawing.Size(138, 70)
        Me.txtStatus.StateCommon.Content.Color1 = System.Drawing.Color.Purple
        Me.txtStatus.TabIndex = 89
        '
        'Label41
        '
        Me.Label41.AutoSize = true
        Me.Label41.BackColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(864, 146)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(69, 13)
        Me.Label41.TabIndex = 88
        Me.Label41.Text = "Job Attribute:"
        '
        'cboJobAttribute
        '
        Me.cboJobAttribute.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboJobAttribute.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboJobAttribute.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboJobAttribute.FormattingEnabled = true
        Me.cboJobAttribute.Items.AddRange(New Object() {"", "COURIER", "FREE HAND SHIPMENT", "PICKUP"})
        Me.cboJobAttribute.Location = New System.Drawing.Point(864, 162)
        Me.cboJobAttribute.Name = "cboJobAttribute"
        Me.cboJobAttribute.Size = New System.Drawing.Size(136, 21)
        Me.cboJobAttribute.Sorted = true
        Me.cboJobAttribute.TabIndex = 87
        '
        'cboDept
        '
        Me.cboDept.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboDept.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboDept.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDept.FormattingEnabled = true
        Me.cboDept.Location = New System.Drawing.Point(864, 119)
        Me.cboDept.Name = "cboDept"
        Me.cboDept.Size = New System.Drawing.Size(136, 21)
        Me.cboDept.Sorted = true
        Me.cboDept.TabIndex = 85
        '
        'Label19
        '
        Me.Label19.AutoSize = true
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(805, 119)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(53, 13)
        Me.Label19.TabIndex = 86
        Me.Label19.Text = "Job From:"
        '
        'dtpDateReceived1
        '
        Me.dtpDateReceived1.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateReceived1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateReceived1.Location = New System.Drawing.Point(103, 22)
        Me.dtpDateReceived1.Name = "dtpDateReceived1"
        Me.dtpDateReceived1.Size = New System.Drawing.Size(132, 20)
        Me.dtpDateReceived1.TabIndex = 84
        '
        'chkbxETA
        '
        Me.chkbxETA.AutoSize = true
        Me.chkbxETA.Location = New System.Drawing.Point(198, 125)
        Me.chkbxETA.Name = "chkbxETA"
        Me.chkbxETA.Size = New System.Drawing.Size(41, 17)
        Me.chkbxETA.TabIndex = 77
        Me.chkbxETA.Text = "NA"
        Me.chkbxETA.UseVisualStyleBackColor = true
        '
        'lblSaveResults
        '
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(865, 348)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(137, 43)
        Me.lblSaveResults.TabIndex = 74
        Me.lblSaveResults.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkbxDifferentConsignee)
        Me.GroupBox3.Controls.Add(Me.cboConsignedTo)
        Me.GroupBox3.Controls.Add(Me.cboIncotem)
        Me.GroupBox3.Controls.Add(Me.Label46)
        Me.GroupBox3.Controls.Add(Me.txtClientBLReference)
        Me.GroupBox3.Controls.Add(Me.Label45)
        Me.GroupBox3.Controls.Add(Me.btnCategory)
        Me.GroupBox3.Controls.Add(Me.txtJobDescription)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.lnkPackageItems)
        Me.GroupBox3.Controls.Add(Me.lnkMorePkgs)
        Me.GroupBox3.Controls.Add(Me.btnAddPkg)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Controls.Add(Me.cboPackageType)
        Me.GroupBox3.Controls.Add(Me.Panel3)
        Me.GroupBox3.Controls.Add(Me.txtDescription)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.cboConsignee)
        Me.GroupBox3.Controls.Add(Me.btnAddConsignee)
        Me.GroupBox3.Controls.Add(Me.cboNotify)
        Me.GroupBox3.Controls.Add(Me.btnAddNotifyParty)
        Me.GroupBox3.Controls.Add(Me.Label34)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.Label33)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Controls.Add(Me.Label25)
        Me.GroupBox3.Controls.Add(Me.txtWeight)
        Me.GroupBox3.Controls.Add(Me.nudNoOfPkgs)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.cboCategories)
        Me.GroupBox3.Location = New System.Drawing.Point(406, 147)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(455, 268)
        Me.GroupBox3.TabIndex = 52
        Me.GroupBox3.TabStop = false
        Me.GroupBox3.Text = "Consignee Details / Package Description"
        '
        'chkbxDifferentConsignee
        '
        Me.chkbxDifferentConsignee.AutoSize = true
        Me.chkbxDifferentConsignee.Location = New System.Drawing.Point(4, 47)
        Me.chkbxDifferentConsignee.Name = "chkbxDifferentConsignee"
        Me.chkbxDifferentConsignee.Size = New System.Drawing.Size(122, 17)
        Me.chkbxDifferentConsignee.TabIndex = 122
        Me.chkbxDifferentConsignee.Text = "Different Consignee:"
        Me.chkbxDifferentConsignee.UseVisualStyleBackColor = true
        '
        'cboConsignedTo
        '
        Me.cboConsignedTo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboConsignedTo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboConsignedTo.FormattingEnabled = true
        Me.cboConsignedTo.Location = New System.Drawing.Point(132, 45)
        Me.cboConsignedTo.Name = "cboConsignedTo"
        Me.cboConsignedTo.Size = New System.Drawing.Size(318, 21)
        Me.cboConsignedTo.Sorted = true
        Me.cboConsignedTo.TabIndex = 119
        Me.cboConsignedTo.Visible = false
        '
        'cboIncotem
        '
        Me.cboIncotem.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboIncotem.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboIncotem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboIncotem.FormattingEnabled = true
        Me.cboIncotem.Items.AddRange(New Object() {"", "CFR", "CIF", "CIP", "CPT", "DAP", "DDP", "DPU", "EXW", "FAS", "FCA(a)", "FCA(b)", "FOB"})
        Me.cboIncotem.Location = New System.Drawing.Point(345, 228)
        Me.cboIncotem.Name = "cboIncotem"
        Me.cboIncotem.Size = New System.Drawing.Size(94, 21)
        Me.cboIncotem.Sorted = true
        Me.cboIncotem.TabIndex = 117
        '
        'Label46
        '
        Me.Label46.AutoSize = true
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(294, 231)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(48, 13)
        Me.Label46.TabIndex = 118
        Me.Label46.Text = "Incotem:"
        '
        'txtClientBLReference
        '
        Me.txtClientBLReference.Location = New System.Drawing.Point(340, 101)
        Me.txtClientBLReference.MaxLength = 12
        Me.txtClientBLReference.Name = "txtClientBLReference"
        Me.txtClientBLReference.Size = New System.Drawing.Size(100, 20)
        Me.txtClientBLReference.TabIndex = 115
        '
        'Label45
        '
        Me.Label45.AutoSize = true
        Me.Label45.BackColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(241, 103)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(95, 13)
        Me.Label45.TabIndex = 116
        Me.Label45.Text = "Client BL Ref. No.:"
        '
        'btnCategory
        '
        Me.btnCategory.Location = New System.Drawing.Point(256, 243)
        Me.btnCategory.Name = "btnCategory"
        Me.btnCategory.Size = New System.Drawing.Size(20, 23)
        Me.btnCategory.TabIndex = 114
        Me.btnCategory.Text = "+"
        Me.btnCategory.UseVisualStyleBackColor = true
        '
        'txtJobDescription
        '
        Me.txtJobDescription.Location = New System.Drawing.Point(251, 153)
        Me.txtJobDescription.MaxLength = 600
        Me.txtJobDescription.Multiline = true
        Me.txtJobDescription.Name = "txtJobDescription"
        Me.txtJobDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtJobDescription.Size = New System.Drawing.Size(196, 69)
        Me.txtJobDescription.TabIndex = 95
        Me.txtJobDescription.Text = "CLEARING"
        '
        'Label8
        '
        Me.Label8.AutoSize = true
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(248, 136)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(157, 13)
        Me.Label8.TabIndex = 96
        Me.Label8.Text = "Job Description / Service Type:"
        '
        'lnkPackageItems
        '
        Me.lnkPackageItems.AutoSize = true
        Me.lnkPackageItems.Enabled = false
        Me.lnkPackageItems.LinkColor = System.Drawing.SystemColors.Highlight
        Me.lnkPackageItems.Location = New System.Drawing.Point(368, 253)
        Me.lnkPackageItems.Name = "lnkPackageItems"
        Me.lnkPackageItems.Size = New System.Drawing.Size(78, 13)
        Me.lnkPackageItems.TabIndex = 94
        Me.lnkPackageItems.TabStop = true
        Me.lnkPackageItems.Text = "Package Items"
        '
        'lnkMorePkgs
        '
        Me.lnkMorePkgs.AutoSize = true
        Me.lnkMorePkgs.Enabled = false
        Me.lnkMorePkgs.LinkColor = System.Drawing.SystemColors.Highlight
        Me.lnkMorePkgs.Location = New System.Drawing.Point(280, 254)
        Me.lnkMorePkgs.Name = "lnkMorePkgs"
        Me.lnkMorePkgs.Size = New System.Drawing.Size(82, 13)
        Me.lnkMorePkgs.TabIndex = 93
        Me.lnkMorePkgs.TabStop = true
        Me.lnkMorePkgs.Text = "More Packages"
        '
        'txtBoxFileNo
        '
        Me.txtBoxFileNo.Location = New System.Drawing.Point(883, 38)
        Me.txtBoxFileNo.MaxLength = 50
        Me.txtBoxFileNo.Name = "txtBoxFileNo"
        Me.txtBoxFileNo.Size = New System.Drawing.Size(119, 20)
        Me.txtBoxFileNo.TabIndex = 50
        '
        'Label40
        '
        Me.Label40.AutoSize = true
        Me.Label40.BackColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(805, 40)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(75, 13)
        Me.Label40.TabIndex = 51
        Me.Label40.Text = "Box / File No.:"
        '
        'lblJobNumber
        '
        Me.lblJobNumber.AutoSize = true
        Me.lblJobNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblJobNumber.ForeColor = System.Drawing.Color.Red
        Me.lblJobNumber.Location = New System.Drawing.Point(94, 4)
        Me.lblJobNumber.Name = "lblJobNumber"
        Me.lblJobNumber.Size = New System.Drawing.Size(10, 13)
        Me.lblJobNumber.TabIndex = 0
        Me.lblJobNumber.Text = "."
        '
        'Label47
        '
        Me.Label47.AutoSize = true
        Me.Label47.Location = New System.Drawing.Point(28, 4)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(67, 13)
        Me.Label47.TabIndex = 49
        Me.Label47.Text = "Job Number:"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(9, 21)
        Me.KryptonLabel4.Margin = New System.Windows.Forms.Padding(3, 3, 2, 3)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(91, 20)
        Me.KryptonLabel4.TabIndex = 21
        Me.KryptonLabel4.Values.Text = "Date Received:"
        '
        'txtBillLading
        '
        Me.txtBillLading.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtBillLading.Location = New System.Drawing.Point(104, 70)
        Me.txtBillLading.MaxLength = 50
        Me.txtBillLading.Name = "txtBillLading"
        Me.txtBillLading.Size = New System.Drawing.Size(135, 20)
        Me.txtBillLading.TabIndex = 3
        '
        'txtBookNo
        '
        Me.txtBookNo.Location = New System.Drawing.Point(104, 46)
        Me.txtBookNo.MaxLength = 50
        Me.txtBookNo.Name = "txtBookNo"
        Me.txtBookNo.Size = New System.Drawing.Size(135, 20)
        Me.txtBookNo.TabIndex = 2
        '
        'dtpSailingDate
        '
        Me.dtpSailingDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpSailingDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSailingDate.Location = New System.Drawing.Point(104, 97)
        Me.dtpSailingDate.Name = "dtpSailingDate"
        Me.dtpSailingDate.Size = New System.Drawing.Size(132, 20)
        Me.dtpSailingDate.TabIndex = 4
        '
        'dtpETA
        '
        Me.dtpETA.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpETA.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpETA.Location = New System.Drawing.Point(60, 123)
        Me.dtpETA.Name = "dtpETA"
        Me.dtpETA.Size = New System.Drawing.Size(132, 20)
        Me.dtpETA.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(23, 126)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "ETA:"
        '
        'lblBillNo
        '
        Me.lblBillNo.AutoSize = true
        Me.lblBillNo.BackColor = System.Drawing.Color.White
        Me.lblBillNo.Location = New System.Drawing.Point(13, 74)
        Me.lblBillNo.Name = "lblBillNo"
        Me.lblBillNo.Size = New System.Drawing.Size(87, 13)
        Me.lblBillNo.TabIndex = 1
        Me.lblBillNo.Text = "Bill of Lading No:"
        '
        'Label14
        '
        Me.Label14.AutoSize = true
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(26, 99)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(74, 13)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "Leaving Date:"
        '
        'txtDeclarationNo
        '
        Me.txtDeclarationNo.Location = New System.Drawing.Point(511, 575)
        Me.txtDeclarationNo.MaxLength = 50
        Me.txtDeclarationNo.Name = "txtDeclarationNo"
        Me.txtDeclarationNo.Size = New System.Drawing.Size(121, 20)
        Me.txtDeclarationNo.TabIndex = 75
        Me.txtDeclarationNo.Visible = false
        '
        'Label11
        '
        Me.Label11.AutoSize = true
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(428, 578)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(84, 13)
        Me.Label11.TabIndex = 76
        Me.Label11.Text = "Declaration No.:"
        Me.Label11.Visible = false
        '
        'dtpDateReceived
        '
        Me.dtpDateReceived.CalendarShowToday = false
        Me.dtpDateReceived.CalendarTodayDate = New Date(0L)
        Me.dtpDateReceived.CustomFormat = "dd MMM yyyy"
        Me.dtpDateReceived.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateReceived.Location = New System.Drawing.Point(4, 567)
        Me.dtpDateReceived.Name = "dtpDateReceived"
        Me.dtpDateReceived.Size = New System.Drawing.Size(138, 21)
        Me.dtpDateReceived.TabIndex = 1
        Me.dtpDateReceived.Visible = false
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Port Of Loading"
        Me.ColumnHeader3.Width = 109
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Job"
        Me.ColumnHeader2.Width = 107
        '
        'pnlEntities
        '
        Me.pnlEntities.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.pnlEntities.BackColor = System.Drawing.Color.AliceBlue
        Me.pnlEntities.Controls.Add(Me.btnMultiEntry)
        Me.pnlEntities.Controls.Add(Me.lvResults)
        Me.pnlEntities.Controls.Add(Me.btnExit)
        Me.pnlEntities.Controls.Add(Me.btnAdd)
        Me.pnlEntities.Controls.Add(Me.btnDelete)
        Me.pnlEntities.Location = New System.Drawing.Point(550, 2)
        Me.pnlEntities.Name = "pnlEntities"
        Me.pnlEntities.Size = New System.Drawing.Size(466, 162)
        Me.pnlEntities.TabIndex = 3
        '
        'btnMultiEntry
        '
        Me.btnMultiEntry.BackColor = System.Drawing.Color.Transparent
        Me.btnMultiEntry.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnMultiEntry.Image = CType(resources.GetObject("btnMultiEntry.Image"),System.Drawing.Image)
        Me.btnMultiEntry.ImageIndex = 4
        Me.btnMultiEntry.ImageList = Me.ImageList1
        Me.btnMultiEntry.Location = New System.Drawing.Point(326, 114)
        Me.btnMultiEntry.Name = "btnMultiEntry"
        Me.btnMultiEntry.Size = New System.Drawing.Size(86, 43)
        Me.btnMultiEntry.TabIndex = 76
        Me.btnMultiEntry.Text = "&Multi"
        Me.btnMultiEntry.UseVisualStyleBackColor = true
        '
        'lvResults
        '
        Me.lvResults.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lvResults.BackColor = System.Drawing.Color.White
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvResults.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvResults.FullRowSelect = true
        Me.lvResults.GridLines = true
        Me.lvResults.HideSelection = false
        Me.lvResults.Location = New System.Drawing.Point(3, 3)
        Me.lvResults.MultiSelect = false
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(460, 110)
        Me.lvResults.TabIndex = 0
        Me.lvResults.UseCompatibleStateImageBehavior = false
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Bill of Lading"
        Me.ColumnHeader1.Width = 119
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.pnlInvisibles)
        Me.KryptonPanel1.Controls.Add(Me.pnlChageMaster)
        Me.KryptonPanel1.Location = New System.Drawing.Point(6, 611)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        Me.KryptonPanel1.PanelBackStyle = CType(8, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(819, 38)
        Me.KryptonPanel1.TabIndex = 73
        '
        'pnlInvisibles
        '
        Me.pnlInvisibles.Controls.Add(Me.GroupBox4)
        Me.pnlInvisibles.Controls.Add(Me.cboLoadTerminal)
        Me.pnlInvisibles.Controls.Add(Me.Label16)
        Me.pnlInvisibles.Controls.Add(Me.txtTransitPortCode)
        Me.pnlInvisibles.Controls.Add(Me.cboPortofTransit)
        Me.pnlInvisibles.Controls.Add(Me.Label18)
        Me.pnlInvisibles.Location = New System.Drawing.Point(314, 10)
        Me.pnlInvisibles.Name = "pnlInvisibles"
        Me.pnlInvisibles.Size = New System.Drawing.Size(385, 154)
        Me.pnlInvisibles.TabIndex = 75
        Me.pnlInvisibles.Visible = false
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.cboDestShipsAgent)
        Me.GroupBox4.Location = New System.Drawing.Point(32, 73)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(322, 65)
        Me.GroupBox4.TabIndex = 31
        Me.GroupBox4.TabStop = false
        Me.GroupBox4.Text = "GroupBox4"
        '
        'Label24
        '
        Me.Label24.AutoSize = true
        Me.Label24.Location = New System.Drawing.Point(27, 13)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(123, 13)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "Destination Ships Agent:"
        '
        'cboDestShipsAgent
        '
        Me.cboDestShipsAgent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDestShipsAgent.FormattingEnabled = true
        Me.cboDestShipsAgent.Location = New System.Drawing.Point(30, 30)
        Me.cboDestShipsAgent.Name = "cboDestShipsAgent"
        Me.cboDestShipsAgent.Size = New System.Drawing.Size(236, 21)
        Me.cboDestShipsAgent.TabIndex = 0
        '
        'cboLoadTerminal
        '
        Me.cboLoadTerminal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLoadTerminal.FormattingEnabled = true
        Me.cboLoadTerminal.Location = New System.Drawing.Point(137, 6)
        Me.cboLoadTerminal.Name = "cboLoadTerminal"
        Me.cboLoadTerminal.Size = New System.Drawing.Size(196, 21)
        Me.cboLoadTerminal.Sorted = true
        Me.cboLoadTerminal.TabIndex = 3
        '
        'Label16
        '
        Me.Label16.AutoSize = true
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(11, 12)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(123, 13)
        Me.Label16.TabIndex = 11
        Me.Label16.Text = "Loading pier or Terminal:"
        '
        'txtTransitPortCode
        '
        Me.txtTransitPortCode.BackColor = System.Drawing.Color.White
        Me.txtTransitPortCode.Location = New System.Drawing.Point(358, 36)
        Me.txtTransitPortCode.Name = "txtTransitPortCode"
        Me.txtTransitPortCode.ReadOnly = true
        Me.txtTransitPortCode.Size = New System.Drawing.Size(19, 20)
        Me.txtTransitPortCode.TabIndex = 30
        '
        'cboPortofTransit
        '
        Me.cboPortofTransit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPortofTransit.FormattingEnabled = true
        Me.cboPortofTransit.Location = New System.Drawing.Point(137, 36)
        Me.cboPortofTransit.Name = "cboPortofTransit"
        Me.cboPortofTransit.Size = New System.Drawing.Size(196, 21)
        Me.cboPortofTransit.Sorted = true
        Me.cboPortofTransit.TabIndex = 4
        '
        'Label18
        '
        Me.Label18.AutoSize = true
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(57, 39)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(76, 13)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "Port of Transit:"
        '
        'pnlChageMaster
        '
        Me.pnlChageMaster.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.pnlChageMaster.Controls.Add(Me.btnHouseAdd)
        Me.pnlChageMaster.Location = New System.Drawing.Point(701, 9)
        Me.pnlChageMaster.Name = "pnlChageMaster"
        Me.pnlChageMaster.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlChageMaster.Size = New System.Drawing.Size(213, 38)
        Me.pnlChageMaster.TabIndex = 72
        Me.pnlChageMaster.Visible = false
        '
        'btnHouseAdd
        '
        Me.btnHouseAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnHouseAdd.Enabled = false
        Me.btnHouseAdd.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnHouseAdd.Image = CType(resources.GetObject("btnHouseAdd.Image"),System.Drawing.Image)
        Me.btnHouseAdd.ImageIndex = 7
        Me.btnHouseAdd.ImageList = Me.ImageList1
        Me.btnHouseAdd.Location = New System.Drawing.Point(14, 26)
        Me.btnHouseAdd.Name = "btnHouseAdd"
        Me.btnHouseAdd.Size = New System.Drawing.Size(86, 70)
        Me.btnHouseAdd.TabIndex = 3
        Me.btnHouseAdd.Text = "Add / Edit House..."
        Me.btnHouseAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnHouseAdd.UseVisualStyleBackColor = true
        Me.btnHouseAdd.WordWrap = true
        '
        'ContainertypeBindingSource
        '
        Me.ContainertypeBindingSource.DataSource = GetType(LansaVex.containertype)
        Me.ContainertypeBindingSource.Filter = "select * from containertypes"
        '
        'PortBindingSource
        '
        Me.PortBindingSource.DataSource = GetType(LansaVex.port)
        '
        'FullLoad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1017, 615)
        Me.Controls.Add(Me.pnlSearch)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.txtDeclarationNo)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.rbSailingDate)
        Me.Controls.Add(Me.pnlEntities)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.lvPackage)
        Me.Controls.Add(Me.lvItems)
        Me.Controls.Add(Me.btnAddPackages)
        Me.Controls.Add(Me.btnItems)
        Me.Controls.Add(Me.dtpDateReceived)
        Me.Controls.Add(Me.lvHouse)
        Me.Controls.Add(Me.txtNotes)
        Me.Controls.Add(Me.Label35)
        Me.Name = "FullLoad"
        Me.Text = "Full Load Shipment"
        Me.GrpBxRouting.ResumeLayout(false)
        Me.GrpBxRouting.PerformLayout
        CType(Me.pnlSearch,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlSearch.ResumeLayout(false)
        Me.pnlSearch.PerformLayout
        Me.GroupBox1.ResumeLayout(false)
        Me.GroupBox1.PerformLayout
        CType(Me.cboDate,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.KryptonPanel2,System.ComponentModel.ISupportInitialize).EndInit
        Me.KryptonPanel2.ResumeLayout(false)
        Me.KryptonPanel2.PerformLayout
        CType(Me.ErrorProvider1,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox2.ResumeLayout(false)
        Me.GroupBox2.PerformLayout
        CType(Me.nudCars,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.nud40FT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.nud20FT,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.nudNoOfUnits,System.ComponentModel.ISupportInitialize).EndInit
        Me.ContextMenuStrip1.ResumeLayout(false)
        CType(Me.nudNoOfPkgs,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel3.ResumeLayout(false)
        Me.Panel3.PerformLayout
        Me.pnlMain.ResumeLayout(false)
        Me.pnlMain.PerformLayout
        Me.GroupBox3.ResumeLayout(false)
        Me.GroupBox3.PerformLayout
        Me.pnlEntities.ResumeLayout(false)
        CType(Me.KryptonPanel1,System.ComponentModel.ISupportInitialize).EndInit
        Me.KryptonPanel1.ResumeLayout(false)
        Me.pnlInvisibles.ResumeLayout(false)
        Me.pnlInvisibles.PerformLayout
        Me.GroupBox4.ResumeLayout(false)
        Me.GroupBox4.PerformLayout
        CType(Me.pnlChageMaster,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlChageMaster.ResumeLayout(false)
        CType(Me.ContainertypeBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PortBindingSource,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub

End Class
