Partial Class AddMasterOcean
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddMasterOcean))
        Me.UiGroupBox2 = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.cboDestShipsAgent = New Stimulsoft.Controls.StiComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.btnDestinationForwarder = New System.Windows.Forms.Button()
        Me.cboDestForwarder = New Stimulsoft.Controls.StiComboBox()
        Me.btnForwarder = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboLoadingForwarder = New Stimulsoft.Controls.StiComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.cboLoadTerminal = New Stimulsoft.Controls.StiComboBox()
        Me.cboShippingLine = New Stimulsoft.Controls.StiComboBox()
        Me.txtVoyage = New System.Windows.Forms.TextBox()
        Me.lblVoyageNo = New System.Windows.Forms.Label()
        Me.cboPortOfLoading = New Stimulsoft.Controls.StiComboBox()
        Me.cboVessel = New Stimulsoft.Controls.StiComboBox()
        Me.cboPortOfDischarge = New Stimulsoft.Controls.StiComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblVessel = New System.Windows.Forms.Label()
        Me.lblLine = New System.Windows.Forms.Label()
        Me.txtContainerNo = New System.Windows.Forms.TextBox()
        Me.nudNoOfUnits = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dtpETA = New System.Windows.Forms.DateTimePicker()
        Me.dtpSailingDate = New System.Windows.Forms.DateTimePicker()
        Me.txtBillLading = New System.Windows.Forms.TextBox()
        Me.txtBookNo = New System.Windows.Forms.TextBox()
        Me.lblBillNo = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnExit = New Stimulsoft.Controls.StiButton()
        Me.btnDelete = New Stimulsoft.Controls.StiButton()
        Me.pnlEntities = New System.Windows.Forms.Panel()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.txtStatus = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.dtpDateReceived1 = New System.Windows.Forms.DateTimePicker()
        Me.lnkResetDepts = New System.Windows.Forms.LinkLabel()
        Me.cboDept = New Stimulsoft.Controls.StiComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblJobNumber = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.dtpDateReceived = New ComponentFactory.Krypton.Toolkit.KryptonDateTimePicker()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpRotationDate = New System.Windows.Forms.DateTimePicker()
        Me.txtCepsRotation = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.nud40FT = New System.Windows.Forms.NumericUpDown()
        Me.nud20FT = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.nudCars = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtContainerMix = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtBoxFileNo = New System.Windows.Forms.TextBox()
        Me.lnkAddContainers = New System.Windows.Forms.LinkLabel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtVolume = New MaskedTextBox.MaskedTextBox()
        Me.txtGrossWeight = New MaskedTextBox.MaskedTextBox()
        Me.txtSealNumber = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.cboContainerType = New Stimulsoft.Controls.StiComboBox()
        Me.lblContainerNo = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GrpBxRouting = New System.Windows.Forms.GroupBox()
        Me.chkbxAllVessels = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.cboPortofTransit = New Stimulsoft.Controls.StiComboBox()
        Me.txtDischargeTerminalCode = New System.Windows.Forms.TextBox()
        Me.txtDischargePortCode = New System.Windows.Forms.TextBox()
        Me.txtTransitPortCode = New System.Windows.Forms.TextBox()
        Me.btnShippineline = New System.Windows.Forms.Button()
        Me.btnVessel = New System.Windows.Forms.Button()
        Me.btnLoadingPort = New System.Windows.Forms.Button()
        Me.cboDischargeTerminal = New Stimulsoft.Controls.StiComboBox()
        Me.btnAddTerminal = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.tmrSearcher = New System.Windows.Forms.Timer(Me.components)
        Me.Worker = New System.Windows.Forms.Timer(Me.components)
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.lblId = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlSearch = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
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
        Me.rbSailingDate = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.rbETA = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnSearch1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.pnlChageMaster = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.chkbxEstimate = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.rbLCL = New System.Windows.Forms.RadioButton()
        Me.rbFCL = New System.Windows.Forms.RadioButton()
        Me.chkbxAirFreight = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.btnHouseAdd = New Stimulsoft.Controls.StiButton()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.rbFreehand = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.rbPickup = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.rbConsoClearing = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.chkbxImport = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.ContainertypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PortBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox2.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        CType(Me.nudNoOfUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlEntities.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.nud40FT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud20FT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudCars, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GrpBxRouting.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSearch.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.cboDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlChageMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlChageMaster.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.ContainertypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PortBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UiGroupBox2
        '
        Me.UiGroupBox2.BackColor = System.Drawing.Color.White
        Me.UiGroupBox2.Controls.Add(Me.Label24)
        Me.UiGroupBox2.Controls.Add(Me.cboDestShipsAgent)
        Me.UiGroupBox2.Controls.Add(Me.Label26)
        Me.UiGroupBox2.Location = New System.Drawing.Point(370, 293)
        Me.UiGroupBox2.Name = "UiGroupBox2"
        Me.UiGroupBox2.Size = New System.Drawing.Size(329, 69)
        Me.UiGroupBox2.TabIndex = 3
        Me.UiGroupBox2.Text = "Ships Agent"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(3, 16)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(124, 14)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "Destination Ships Agent:"
        '
        'cboDestShipsAgent
        '
        Me.cboDestShipsAgent.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboDestShipsAgent.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboDestShipsAgent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDestShipsAgent.FormattingEnabled = True
        Me.cboDestShipsAgent.Location = New System.Drawing.Point(6, 33)
        Me.cboDestShipsAgent.Name = "cboDestShipsAgent"
        Me.cboDestShipsAgent.Size = New System.Drawing.Size(236, 21)
        Me.cboDestShipsAgent.Sorted = True
        Me.cboDestShipsAgent.TabIndex = 0
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(-59, 63)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(49, 14)
        Me.Label26.TabIndex = 3
        Me.Label26.Text = "Address"
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.BackColor = System.Drawing.Color.White
        Me.UiGroupBox1.Controls.Add(Me.btnDestinationForwarder)
        Me.UiGroupBox1.Controls.Add(Me.cboDestForwarder)
        Me.UiGroupBox1.Controls.Add(Me.btnForwarder)
        Me.UiGroupBox1.Controls.Add(Me.Label7)
        Me.UiGroupBox1.Controls.Add(Me.cboLoadingForwarder)
        Me.UiGroupBox1.Controls.Add(Me.Label21)
        Me.UiGroupBox1.Controls.Add(Me.Label19)
        Me.UiGroupBox1.Location = New System.Drawing.Point(370, 185)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(329, 99)
        Me.UiGroupBox1.TabIndex = 2
        Me.UiGroupBox1.Text = "Forwarding Agents"
        '
        'btnDestinationForwarder
        '
        Me.btnDestinationForwarder.Location = New System.Drawing.Point(248, 74)
        Me.btnDestinationForwarder.Name = "btnDestinationForwarder"
        Me.btnDestinationForwarder.Size = New System.Drawing.Size(26, 21)
        Me.btnDestinationForwarder.TabIndex = 3
        Me.btnDestinationForwarder.Text = "+"
        Me.btnDestinationForwarder.UseVisualStyleBackColor = True
        '
        'cboDestForwarder
        '
        Me.cboDestForwarder.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboDestForwarder.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboDestForwarder.FormattingEnabled = True
        Me.cboDestForwarder.Location = New System.Drawing.Point(6, 74)
        Me.cboDestForwarder.Name = "cboDestForwarder"
        Me.cboDestForwarder.Size = New System.Drawing.Size(236, 21)
        Me.cboDestForwarder.Sorted = True
        Me.cboDestForwarder.TabIndex = 1
        '
        'btnForwarder
        '
        Me.btnForwarder.Location = New System.Drawing.Point(248, 33)
        Me.btnForwarder.Name = "btnForwarder"
        Me.btnForwarder.Size = New System.Drawing.Size(26, 21)
        Me.btnForwarder.TabIndex = 2
        Me.btnForwarder.Text = "+"
        Me.btnForwarder.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(3, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(139, 14)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Origin Forwarder / Shipper:"
        '
        'cboLoadingForwarder
        '
        Me.cboLoadingForwarder.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboLoadingForwarder.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboLoadingForwarder.FormattingEnabled = True
        Me.cboLoadingForwarder.Location = New System.Drawing.Point(4, 33)
        Me.cboLoadingForwarder.Name = "cboLoadingForwarder"
        Me.cboLoadingForwarder.Size = New System.Drawing.Size(238, 21)
        Me.cboLoadingForwarder.Sorted = True
        Me.cboLoadingForwarder.TabIndex = 0
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(3, 57)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(155, 14)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "Destination Forwarder / Agent:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(-59, 63)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(49, 14)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "Address"
        '
        'cboLoadTerminal
        '
        Me.cboLoadTerminal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLoadTerminal.FormattingEnabled = True
        Me.cboLoadTerminal.Location = New System.Drawing.Point(107, 208)
        Me.cboLoadTerminal.Name = "cboLoadTerminal"
        Me.cboLoadTerminal.Size = New System.Drawing.Size(178, 21)
        Me.cboLoadTerminal.Sorted = True
        Me.cboLoadTerminal.TabIndex = 6
        '
        'cboShippingLine
        '
        Me.cboShippingLine.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboShippingLine.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboShippingLine.FormattingEnabled = True
        Me.cboShippingLine.Location = New System.Drawing.Point(108, 16)
        Me.cboShippingLine.Name = "cboShippingLine"
        Me.cboShippingLine.Size = New System.Drawing.Size(195, 21)
        Me.cboShippingLine.Sorted = True
        Me.cboShippingLine.TabIndex = 0
        '
        'txtVoyage
        '
        Me.txtVoyage.Location = New System.Drawing.Point(97, 59)
        Me.txtVoyage.MaxLength = 50
        Me.txtVoyage.Name = "txtVoyage"
        Me.txtVoyage.Size = New System.Drawing.Size(135, 20)
        Me.txtVoyage.TabIndex = 1
        '
        'lblVoyageNo
        '
        Me.lblVoyageNo.AutoSize = True
        Me.lblVoyageNo.BackColor = System.Drawing.Color.White
        Me.lblVoyageNo.Location = New System.Drawing.Point(23, 62)
        Me.lblVoyageNo.Name = "lblVoyageNo"
        Me.lblVoyageNo.Size = New System.Drawing.Size(47, 14)
        Me.lblVoyageNo.TabIndex = 22
        Me.lblVoyageNo.Text = "Voyage:"
        '
        'cboPortOfLoading
        '
        Me.cboPortOfLoading.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboPortOfLoading.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPortOfLoading.FormattingEnabled = True
        Me.cboPortOfLoading.Location = New System.Drawing.Point(108, 80)
        Me.cboPortOfLoading.Name = "cboPortOfLoading"
        Me.cboPortOfLoading.Size = New System.Drawing.Size(195, 21)
        Me.cboPortOfLoading.Sorted = True
        Me.cboPortOfLoading.TabIndex = 2
        '
        'cboVessel
        '
        Me.cboVessel.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboVessel.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboVessel.FormattingEnabled = True
        Me.cboVessel.Location = New System.Drawing.Point(84, 48)
        Me.cboVessel.Name = "cboVessel"
        Me.cboVessel.Size = New System.Drawing.Size(195, 21)
        Me.cboVessel.Sorted = True
        Me.cboVessel.TabIndex = 1
        '
        'cboPortOfDischarge
        '
        Me.cboPortOfDischarge.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboPortOfDischarge.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPortOfDischarge.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPortOfDischarge.FormattingEnabled = True
        Me.cboPortOfDischarge.Location = New System.Drawing.Point(108, 145)
        Me.cboPortOfDischarge.Name = "cboPortOfDischarge"
        Me.cboPortOfDischarge.Size = New System.Drawing.Size(177, 21)
        Me.cboPortOfDischarge.Sorted = True
        Me.cboPortOfDischarge.TabIndex = 4
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(18, 80)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(83, 14)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "Port of Loading:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(9, 208)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(90, 14)
        Me.Label16.TabIndex = 11
        Me.Label16.Text = "Loading Terminal:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(10, 145)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(94, 14)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Port of Discharge:"
        '
        'lblVessel
        '
        Me.lblVessel.AutoSize = True
        Me.lblVessel.BackColor = System.Drawing.Color.White
        Me.lblVessel.Location = New System.Drawing.Point(3, 51)
        Me.lblVessel.Name = "lblVessel"
        Me.lblVessel.Size = New System.Drawing.Size(73, 14)
        Me.lblVessel.TabIndex = 8
        Me.lblVessel.Text = "Vessel Name:"
        '
        'lblLine
        '
        Me.lblLine.AutoSize = True
        Me.lblLine.BackColor = System.Drawing.Color.White
        Me.lblLine.Location = New System.Drawing.Point(26, 19)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(74, 14)
        Me.lblLine.TabIndex = 6
        Me.lblLine.Text = "Shipping Line:"
        '
        'txtContainerNo
        '
        Me.txtContainerNo.Location = New System.Drawing.Point(9, 34)
        Me.txtContainerNo.MaxLength = 30
        Me.txtContainerNo.Name = "txtContainerNo"
        Me.txtContainerNo.Size = New System.Drawing.Size(145, 20)
        Me.txtContainerNo.TabIndex = 0
        '
        'nudNoOfUnits
        '
        Me.nudNoOfUnits.Location = New System.Drawing.Point(521, 65)
        Me.nudNoOfUnits.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.nudNoOfUnits.Name = "nudNoOfUnits"
        Me.nudNoOfUnits.Size = New System.Drawing.Size(67, 20)
        Me.nudNoOfUnits.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(26, 112)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(66, 14)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "Sailing Date:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(494, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 14)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "No. of Containers:"
        '
        'dtpETA
        '
        Me.dtpETA.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpETA.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpETA.Location = New System.Drawing.Point(97, 138)
        Me.dtpETA.Name = "dtpETA"
        Me.dtpETA.Size = New System.Drawing.Size(132, 20)
        Me.dtpETA.TabIndex = 5
        '
        'dtpSailingDate
        '
        Me.dtpSailingDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpSailingDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSailingDate.Location = New System.Drawing.Point(97, 112)
        Me.dtpSailingDate.Name = "dtpSailingDate"
        Me.dtpSailingDate.Size = New System.Drawing.Size(132, 20)
        Me.dtpSailingDate.TabIndex = 4
        '
        'txtBillLading
        '
        Me.txtBillLading.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBillLading.Location = New System.Drawing.Point(97, 34)
        Me.txtBillLading.MaxLength = 50
        Me.txtBillLading.Name = "txtBillLading"
        Me.txtBillLading.Size = New System.Drawing.Size(135, 20)
        Me.txtBillLading.TabIndex = 0
        '
        'txtBookNo
        '
        Me.txtBookNo.Location = New System.Drawing.Point(97, 85)
        Me.txtBookNo.MaxLength = 50
        Me.txtBookNo.Name = "txtBookNo"
        Me.txtBookNo.Size = New System.Drawing.Size(135, 20)
        Me.txtBookNo.TabIndex = 2
        '
        'lblBillNo
        '
        Me.lblBillNo.AutoSize = True
        Me.lblBillNo.BackColor = System.Drawing.Color.White
        Me.lblBillNo.Location = New System.Drawing.Point(5, 34)
        Me.lblBillNo.Name = "lblBillNo"
        Me.lblBillNo.Size = New System.Drawing.Size(87, 14)
        Me.lblBillNo.TabIndex = 10
        Me.lblBillNo.Text = "Bill of Lading No:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(4, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 14)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Booking Number:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(62, 138)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 14)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "ETA:"
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.ImageIndex = 0
        Me.btnAdd.ImageList = Me.ImageList1
        Me.btnAdd.Location = New System.Drawing.Point(11, 88)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(86, 43)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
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
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.ImageIndex = 8
        Me.btnExit.ImageList = Me.ImageList1
        Me.btnExit.Location = New System.Drawing.Point(11, 205)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(86, 43)
        Me.btnExit.TabIndex = 6
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Enabled = False
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageIndex = 1
        Me.btnDelete.ImageList = Me.ImageList1
        Me.btnDelete.Location = New System.Drawing.Point(11, 150)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(86, 43)
        Me.btnDelete.TabIndex = 7
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'pnlEntities
        '
        Me.pnlEntities.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlEntities.BackColor = System.Drawing.Color.AliceBlue
        Me.pnlEntities.Controls.Add(Me.lvResults)
        Me.pnlEntities.Location = New System.Drawing.Point(555, 2)
        Me.pnlEntities.Name = "pnlEntities"
        Me.pnlEntities.Size = New System.Drawing.Size(414, 163)
        Me.pnlEntities.TabIndex = 0
        '
        'lvResults
        '
        Me.lvResults.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvResults.BackColor = System.Drawing.Color.White
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvResults.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(3, 3)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(408, 153)
        Me.lvResults.TabIndex = 0
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Bill of Lading"
        Me.ColumnHeader1.Width = 119
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Job"
        Me.ColumnHeader2.Width = 64
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Port Of Loading"
        Me.ColumnHeader3.Width = 109
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "ETA"
        Me.ColumnHeader4.Width = 102
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.EditToolStripMenuItem, Me.DeleteToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(211, 70)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(210, 22)
        Me.ToolStripMenuItem1.Text = "Add &House Consolidation"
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
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.txtStatus)
        Me.pnlMain.Controls.Add(Me.dtpDateReceived1)
        Me.pnlMain.Controls.Add(Me.lnkResetDepts)
        Me.pnlMain.Controls.Add(Me.cboDept)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.lblJobNumber)
        Me.pnlMain.Controls.Add(Me.Label47)
        Me.pnlMain.Controls.Add(Me.dtpDateReceived)
        Me.pnlMain.Controls.Add(Me.KryptonLabel4)
        Me.pnlMain.Controls.Add(Me.txtVoyage)
        Me.pnlMain.Controls.Add(Me.txtBillLading)
        Me.pnlMain.Controls.Add(Me.txtBookNo)
        Me.pnlMain.Controls.Add(Me.dtpSailingDate)
        Me.pnlMain.Controls.Add(Me.dtpETA)
        Me.pnlMain.Controls.Add(Me.dtpRotationDate)
        Me.pnlMain.Controls.Add(Me.txtCepsRotation)
        Me.pnlMain.Controls.Add(Me.GroupBox2)
        Me.pnlMain.Controls.Add(Me.lblVoyageNo)
        Me.pnlMain.Controls.Add(Me.UiGroupBox2)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.UiGroupBox1)
        Me.pnlMain.Controls.Add(Me.GrpBxRouting)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.lblBillNo)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(4, 168)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(849, 409)
        Me.pnlMain.TabIndex = 0
        '
        'txtStatus
        '
        Me.txtStatus.Location = New System.Drawing.Point(706, 296)
        Me.txtStatus.Multiline = True
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.ReadOnly = True
        Me.txtStatus.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtStatus.Size = New System.Drawing.Size(138, 103)
        Me.txtStatus.StateCommon.Content.Color1 = System.Drawing.Color.Purple
        Me.txtStatus.TabIndex = 91
        '
        'dtpDateReceived1
        '
        Me.dtpDateReceived1.CustomFormat = "dd. MMM . yyyy"
        Me.dtpDateReceived1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateReceived1.Location = New System.Drawing.Point(97, 8)
        Me.dtpDateReceived1.Name = "dtpDateReceived1"
        Me.dtpDateReceived1.Size = New System.Drawing.Size(135, 20)
        Me.dtpDateReceived1.TabIndex = 90
        '
        'lnkResetDepts
        '
        Me.lnkResetDepts.AutoSize = True
        Me.lnkResetDepts.Location = New System.Drawing.Point(786, 234)
        Me.lnkResetDepts.Name = "lnkResetDepts"
        Me.lnkResetDepts.Size = New System.Drawing.Size(60, 14)
        Me.lnkResetDepts.TabIndex = 89
        Me.lnkResetDepts.TabStop = True
        Me.lnkResetDepts.Text = "Reset Dept"
        '
        'cboDept
        '
        Me.cboDept.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboDept.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboDept.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDept.FormattingEnabled = True
        Me.cboDept.Location = New System.Drawing.Point(713, 204)
        Me.cboDept.Name = "cboDept"
        Me.cboDept.Size = New System.Drawing.Size(131, 21)
        Me.cboDept.Sorted = True
        Me.cboDept.TabIndex = 87
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(713, 187)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(54, 14)
        Me.Label11.TabIndex = 88
        Me.Label11.Text = "Job From:"
        '
        'lblJobNumber
        '
        Me.lblJobNumber.AutoSize = True
        Me.lblJobNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJobNumber.ForeColor = System.Drawing.Color.Red
        Me.lblJobNumber.Location = New System.Drawing.Point(467, 375)
        Me.lblJobNumber.Name = "lblJobNumber"
        Me.lblJobNumber.Size = New System.Drawing.Size(11, 16)
        Me.lblJobNumber.TabIndex = 50
        Me.lblJobNumber.Text = "."
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Arial", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Red
        Me.Label47.Location = New System.Drawing.Point(373, 375)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(87, 16)
        Me.Label47.TabIndex = 51
        Me.Label47.Text = "Job Number:"
        '
        'dtpDateReceived
        '
        Me.dtpDateReceived.CalendarTodayDate = New Date(2017, 8, 21, 0, 0, 0, 0)
        Me.dtpDateReceived.CustomFormat = "dd MMM yyyy"
        Me.dtpDateReceived.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateReceived.Location = New System.Drawing.Point(721, 269)
        Me.dtpDateReceived.Name = "dtpDateReceived"
        Me.dtpDateReceived.Size = New System.Drawing.Size(138, 21)
        Me.dtpDateReceived.TabIndex = 45
        Me.dtpDateReceived.Visible = False
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(4, 8)
        Me.KryptonLabel4.Margin = New System.Windows.Forms.Padding(3, 3, 2, 3)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(91, 20)
        Me.KryptonLabel4.TabIndex = 44
        Me.KryptonLabel4.Values.Text = "Date Received:"
        '
        'dtpRotationDate
        '
        Me.dtpRotationDate.CustomFormat = "dd - MMMM - yyyy"
        Me.dtpRotationDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRotationDate.Location = New System.Drawing.Point(629, 150)
        Me.dtpRotationDate.Name = "dtpRotationDate"
        Me.dtpRotationDate.Size = New System.Drawing.Size(153, 20)
        Me.dtpRotationDate.TabIndex = 43
        '
        'txtCepsRotation
        '
        Me.txtCepsRotation.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCepsRotation.Location = New System.Drawing.Point(483, 150)
        Me.txtCepsRotation.MaxLength = 30
        Me.txtCepsRotation.Name = "txtCepsRotation"
        Me.txtCepsRotation.Size = New System.Drawing.Size(129, 20)
        Me.txtCepsRotation.TabIndex = 7
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.nud40FT)
        Me.GroupBox2.Controls.Add(Me.nud20FT)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.nudCars)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.txtContainerMix)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.txtBoxFileNo)
        Me.GroupBox2.Controls.Add(Me.lnkAddContainers)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.nudNoOfUnits)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.txtVolume)
        Me.GroupBox2.Controls.Add(Me.txtGrossWeight)
        Me.GroupBox2.Controls.Add(Me.txtSealNumber)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.cboContainerType)
        Me.GroupBox2.Controls.Add(Me.lblContainerNo)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.txtContainerNo)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(241, 1)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(603, 143)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Container Details"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(494, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(31, 14)
        Me.Label12.TabIndex = 93
        Me.Label12.Text = "40FT"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(365, 21)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(31, 14)
        Me.Label28.TabIndex = 94
        Me.Label28.Text = "20FT"
        '
        'nud40FT
        '
        Me.nud40FT.Location = New System.Drawing.Point(529, 18)
        Me.nud40FT.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.nud40FT.Name = "nud40FT"
        Me.nud40FT.Size = New System.Drawing.Size(67, 20)
        Me.nud40FT.TabIndex = 3
        '
        'nud20FT
        '
        Me.nud20FT.Location = New System.Drawing.Point(401, 18)
        Me.nud20FT.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.nud20FT.Name = "nud20FT"
        Me.nud20FT.Size = New System.Drawing.Size(67, 20)
        Me.nud20FT.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(8, 67)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 14)
        Me.Label8.TabIndex = 54
        Me.Label8.Text = "Cars:"
        '
        'nudCars
        '
        Me.nudCars.Location = New System.Drawing.Point(45, 65)
        Me.nudCars.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudCars.Name = "nudCars"
        Me.nudCars.Size = New System.Drawing.Size(35, 20)
        Me.nudCars.TabIndex = 4
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(339, 91)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(137, 14)
        Me.Label23.TabIndex = 52
        Me.Label23.Text = "(e.g. 20 X 40FT , 3 X 20FT)"
        '
        'txtContainerMix
        '
        Me.txtContainerMix.Location = New System.Drawing.Point(339, 65)
        Me.txtContainerMix.MaxLength = 100
        Me.txtContainerMix.Name = "txtContainerMix"
        Me.txtContainerMix.Size = New System.Drawing.Size(149, 20)
        Me.txtContainerMix.TabIndex = 50
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(339, 47)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 14)
        Me.Label25.TabIndex = 51
        Me.Label25.Text = "Total Container Mix:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(6, 97)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 14)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "Box File No:"
        '
        'txtBoxFileNo
        '
        Me.txtBoxFileNo.Location = New System.Drawing.Point(6, 117)
        Me.txtBoxFileNo.Name = "txtBoxFileNo"
        Me.txtBoxFileNo.Size = New System.Drawing.Size(121, 20)
        Me.txtBoxFileNo.TabIndex = 8
        '
        'lnkAddContainers
        '
        Me.lnkAddContainers.AutoSize = True
        Me.lnkAddContainers.Enabled = False
        Me.lnkAddContainers.Location = New System.Drawing.Point(333, 118)
        Me.lnkAddContainers.Name = "lnkAddContainers"
        Me.lnkAddContainers.Size = New System.Drawing.Size(109, 14)
        Me.lnkAddContainers.TabIndex = 10
        Me.lnkAddContainers.TabStop = True
        Me.lnkAddContainers.Text = "Additional Containers"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(274, 121)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(44, 14)
        Me.Label32.TabIndex = 45
        Me.Label32.Text = "cubic m"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(300, 96)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(18, 14)
        Me.Label31.TabIndex = 44
        Me.Label31.Text = "kg"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(128, 97)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 14)
        Me.Label10.TabIndex = 41
        Me.Label10.Text = "Gross Weight:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(186, 121)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(25, 14)
        Me.Label9.TabIndex = 43
        Me.Label9.Text = "Vol:"
        '
        'txtVolume
        '
        Me.txtVolume.Location = New System.Drawing.Point(215, 118)
        Me.txtVolume.Masked = CType(5, MaskedTextBox.Mask)
        Me.txtVolume.MaxLength = 30
        Me.txtVolume.Name = "txtVolume"
        Me.txtVolume.Size = New System.Drawing.Size(53, 20)
        Me.txtVolume.TabIndex = 9
        '
        'txtGrossWeight
        '
        Me.txtGrossWeight.Location = New System.Drawing.Point(208, 93)
        Me.txtGrossWeight.Masked = CType(5, MaskedTextBox.Mask)
        Me.txtGrossWeight.MaxLength = 10
        Me.txtGrossWeight.Name = "txtGrossWeight"
        Me.txtGrossWeight.Size = New System.Drawing.Size(90, 20)
        Me.txtGrossWeight.TabIndex = 7
        '
        'txtSealNumber
        '
        Me.txtSealNumber.Location = New System.Drawing.Point(225, 67)
        Me.txtSealNumber.MaxLength = 30
        Me.txtSealNumber.Name = "txtSealNumber"
        Me.txtSealNumber.Size = New System.Drawing.Size(93, 20)
        Me.txtSealNumber.TabIndex = 5
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(148, 67)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(71, 14)
        Me.Label30.TabIndex = 37
        Me.Label30.Text = "Seal Number:"
        '
        'cboContainerType
        '
        Me.cboContainerType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboContainerType.FormattingEnabled = True
        Me.cboContainerType.Location = New System.Drawing.Point(169, 32)
        Me.cboContainerType.Name = "cboContainerType"
        Me.cboContainerType.Size = New System.Drawing.Size(149, 21)
        Me.cboContainerType.Sorted = True
        Me.cboContainerType.TabIndex = 1
        '
        'lblContainerNo
        '
        Me.lblContainerNo.AutoSize = True
        Me.lblContainerNo.BackColor = System.Drawing.Color.White
        Me.lblContainerNo.Location = New System.Drawing.Point(6, 17)
        Me.lblContainerNo.Name = "lblContainerNo"
        Me.lblContainerNo.Size = New System.Drawing.Size(96, 14)
        Me.lblContainerNo.TabIndex = 34
        Me.lblContainerNo.Text = "Container Number:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(163, 15)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(85, 14)
        Me.Label29.TabIndex = 33
        Me.Label29.Text = " Container Type:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(390, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 14)
        Me.Label6.TabIndex = 42
        Me.Label6.Text = "CEPS Rotation #:"
        '
        'GrpBxRouting
        '
        Me.GrpBxRouting.Controls.Add(Me.chkbxAllVessels)
        Me.GrpBxRouting.Controls.Add(Me.cboShippingLine)
        Me.GrpBxRouting.Controls.Add(Me.cboPortOfLoading)
        Me.GrpBxRouting.Controls.Add(Me.cboVessel)
        Me.GrpBxRouting.Controls.Add(Me.cboPortofTransit)
        Me.GrpBxRouting.Controls.Add(Me.cboPortOfDischarge)
        Me.GrpBxRouting.Controls.Add(Me.txtDischargeTerminalCode)
        Me.GrpBxRouting.Controls.Add(Me.txtDischargePortCode)
        Me.GrpBxRouting.Controls.Add(Me.txtTransitPortCode)
        Me.GrpBxRouting.Controls.Add(Me.btnShippineline)
        Me.GrpBxRouting.Controls.Add(Me.btnVessel)
        Me.GrpBxRouting.Controls.Add(Me.btnLoadingPort)
        Me.GrpBxRouting.Controls.Add(Me.cboDischargeTerminal)
        Me.GrpBxRouting.Controls.Add(Me.btnAddTerminal)
        Me.GrpBxRouting.Controls.Add(Me.lblLine)
        Me.GrpBxRouting.Controls.Add(Me.cboLoadTerminal)
        Me.GrpBxRouting.Controls.Add(Me.lblVessel)
        Me.GrpBxRouting.Controls.Add(Me.Label18)
        Me.GrpBxRouting.Controls.Add(Me.Label15)
        Me.GrpBxRouting.Controls.Add(Me.Label20)
        Me.GrpBxRouting.Controls.Add(Me.Label17)
        Me.GrpBxRouting.Controls.Add(Me.Label16)
        Me.GrpBxRouting.Location = New System.Drawing.Point(3, 158)
        Me.GrpBxRouting.Name = "GrpBxRouting"
        Me.GrpBxRouting.Size = New System.Drawing.Size(353, 236)
        Me.GrpBxRouting.TabIndex = 1
        Me.GrpBxRouting.TabStop = False
        Me.GrpBxRouting.Text = "Routing Information"
        '
        'chkbxAllVessels
        '
        Me.chkbxAllVessels.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxAllVessels.Location = New System.Drawing.Point(283, 49)
        Me.chkbxAllVessels.Name = "chkbxAllVessels"
        Me.chkbxAllVessels.Size = New System.Drawing.Size(37, 20)
        Me.chkbxAllVessels.TabIndex = 31
        Me.chkbxAllVessels.Text = "All"
        Me.chkbxAllVessels.Values.Text = "All"
        '
        'cboPortofTransit
        '
        Me.cboPortofTransit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPortofTransit.FormattingEnabled = True
        Me.cboPortofTransit.Location = New System.Drawing.Point(108, 111)
        Me.cboPortofTransit.Name = "cboPortofTransit"
        Me.cboPortofTransit.Size = New System.Drawing.Size(177, 21)
        Me.cboPortofTransit.Sorted = True
        Me.cboPortofTransit.TabIndex = 3
        '
        'txtDischargeTerminalCode
        '
        Me.txtDischargeTerminalCode.BackColor = System.Drawing.Color.White
        Me.txtDischargeTerminalCode.Location = New System.Drawing.Point(292, 178)
        Me.txtDischargeTerminalCode.Name = "txtDischargeTerminalCode"
        Me.txtDischargeTerminalCode.ReadOnly = True
        Me.txtDischargeTerminalCode.Size = New System.Drawing.Size(44, 20)
        Me.txtDischargeTerminalCode.TabIndex = 30
        '
        'txtDischargePortCode
        '
        Me.txtDischargePortCode.BackColor = System.Drawing.Color.White
        Me.txtDischargePortCode.Location = New System.Drawing.Point(292, 146)
        Me.txtDischargePortCode.Name = "txtDischargePortCode"
        Me.txtDischargePortCode.ReadOnly = True
        Me.txtDischargePortCode.Size = New System.Drawing.Size(44, 20)
        Me.txtDischargePortCode.TabIndex = 30
        '
        'txtTransitPortCode
        '
        Me.txtTransitPortCode.BackColor = System.Drawing.Color.White
        Me.txtTransitPortCode.Location = New System.Drawing.Point(292, 112)
        Me.txtTransitPortCode.Name = "txtTransitPortCode"
        Me.txtTransitPortCode.ReadOnly = True
        Me.txtTransitPortCode.Size = New System.Drawing.Size(44, 20)
        Me.txtTransitPortCode.TabIndex = 30
        '
        'btnShippineline
        '
        Me.btnShippineline.Location = New System.Drawing.Point(310, 16)
        Me.btnShippineline.Name = "btnShippineline"
        Me.btnShippineline.Size = New System.Drawing.Size(25, 23)
        Me.btnShippineline.TabIndex = 7
        Me.btnShippineline.Text = "+"
        Me.btnShippineline.UseVisualStyleBackColor = True
        '
        'btnVessel
        '
        Me.btnVessel.Location = New System.Drawing.Point(325, 45)
        Me.btnVessel.Name = "btnVessel"
        Me.btnVessel.Size = New System.Drawing.Size(25, 23)
        Me.btnVessel.TabIndex = 8
        Me.btnVessel.Text = "+"
        Me.btnVessel.UseVisualStyleBackColor = True
        '
        'btnLoadingPort
        '
        Me.btnLoadingPort.Location = New System.Drawing.Point(310, 79)
        Me.btnLoadingPort.Name = "btnLoadingPort"
        Me.btnLoadingPort.Size = New System.Drawing.Size(25, 23)
        Me.btnLoadingPort.TabIndex = 9
        Me.btnLoadingPort.Text = "+"
        Me.btnLoadingPort.UseVisualStyleBackColor = True
        '
        'cboDischargeTerminal
        '
        Me.cboDischargeTerminal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDischargeTerminal.FormattingEnabled = True
        Me.cboDischargeTerminal.Location = New System.Drawing.Point(106, 178)
        Me.cboDischargeTerminal.Name = "cboDischargeTerminal"
        Me.cboDischargeTerminal.Size = New System.Drawing.Size(179, 21)
        Me.cboDischargeTerminal.Sorted = True
        Me.cboDischargeTerminal.TabIndex = 5
        '
        'btnAddTerminal
        '
        Me.btnAddTerminal.Enabled = False
        Me.btnAddTerminal.Location = New System.Drawing.Point(310, 209)
        Me.btnAddTerminal.Name = "btnAddTerminal"
        Me.btnAddTerminal.Size = New System.Drawing.Size(26, 21)
        Me.btnAddTerminal.TabIndex = 10
        Me.btnAddTerminal.Text = "+"
        Me.btnAddTerminal.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(26, 114)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(78, 14)
        Me.Label18.TabIndex = 10
        Me.Label18.Text = "Port of Transit:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(4, 178)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(101, 14)
        Me.Label20.TabIndex = 11
        Me.Label20.Text = "Discharge Terminal:"
        '
        'tmrSearcher
        '
        Me.tmrSearcher.Interval = 2000
        '
        'Worker
        '
        Me.Worker.Interval = 3000
        '
        'lblSaveResults
        '
        Me.lblSaveResults.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(13, 190)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(477, 14)
        Me.lblSaveResults.TabIndex = 58
        Me.lblSaveResults.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.Location = New System.Drawing.Point(498, 104)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(13, 14)
        Me.lblId.TabIndex = 59
        Me.lblId.Text = "0"
        Me.lblId.Visible = False
        '
        'lblMessage
        '
        Me.lblMessage.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(361, 150)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(58, 16)
        Me.lblMessage.TabIndex = 63
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'pnlSearch
        '
        Me.pnlSearch.Controls.Add(Me.Label2)
        Me.pnlSearch.Controls.Add(Me.Label1)
        Me.pnlSearch.Controls.Add(Me.txtSearchContainerNo)
        Me.pnlSearch.Controls.Add(Me.txtSearch)
        Me.pnlSearch.Controls.Add(Me.GroupBox1)
        Me.pnlSearch.Controls.Add(Me.btnSearch1)
        Me.pnlSearch.Controls.Add(Me.lblId)
        Me.pnlSearch.Location = New System.Drawing.Point(7, 1)
        Me.pnlSearch.Name = "pnlSearch"
        Me.pnlSearch.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlSearch.Size = New System.Drawing.Size(542, 133)
        Me.pnlSearch.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label2.Location = New System.Drawing.Point(5, 110)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Search Container:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(45, 86)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 15)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Search BL:"
        '
        'txtSearchContainerNo
        '
        Me.txtSearchContainerNo.Location = New System.Drawing.Point(134, 110)
        Me.txtSearchContainerNo.Name = "txtSearchContainerNo"
        Me.txtSearchContainerNo.Size = New System.Drawing.Size(220, 20)
        Me.txtSearchContainerNo.TabIndex = 1
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(134, 86)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(220, 20)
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
        Me.GroupBox1.Controls.Add(Me.rbSailingDate)
        Me.GroupBox1.Controls.Add(Me.dtpTo)
        Me.GroupBox1.Controls.Add(Me.rbETA)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel3)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(534, 73)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sailing Date and ETA"
        '
        'rbEntryDate
        '
        Me.rbEntryDate.Checked = True
        Me.rbEntryDate.Location = New System.Drawing.Point(208, 10)
        Me.rbEntryDate.Name = "rbEntryDate"
        Me.rbEntryDate.Size = New System.Drawing.Size(79, 20)
        Me.rbEntryDate.TabIndex = 7
        Me.rbEntryDate.Values.Text = "Entry Date"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(350, 27)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel2.TabIndex = 5
        Me.KryptonLabel2.Values.Text = "To:"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(216, 28)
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
        Me.cboDate.InputControlStyle = CType(1, ComponentFactory.Krypton.Toolkit.InputControlStyle)
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "Next month", "Next two months", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(5, 49)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(194, 21)
        Me.cboDate.TabIndex = 0
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(216, 49)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(127, 20)
        Me.dtpFrom.TabIndex = 1
        '
        'rbSailingDate
        '
        Me.rbSailingDate.Location = New System.Drawing.Point(91, 12)
        Me.rbSailingDate.Name = "rbSailingDate"
        Me.rbSailingDate.Size = New System.Drawing.Size(88, 20)
        Me.rbSailingDate.TabIndex = 1
        Me.rbSailingDate.Values.Text = "Sailing Date"
        Me.rbSailingDate.Visible = False
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(349, 49)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(121, 20)
        Me.dtpTo.TabIndex = 2
        '
        'rbETA
        '
        Me.rbETA.Location = New System.Drawing.Point(5, 12)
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
        Me.btnSearch1.Enabled = False
        Me.btnSearch1.Location = New System.Drawing.Point(360, 83)
        Me.btnSearch1.Name = "btnSearch1"
        Me.btnSearch1.Size = New System.Drawing.Size(83, 47)
        Me.btnSearch1.TabIndex = 2
        Me.btnSearch1.Values.Text = "Search"
        '
        'lblResults
        '
        Me.lblResults.BackColor = System.Drawing.Color.Transparent
        Me.lblResults.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResults.ForeColor = System.Drawing.Color.Red
        Me.lblResults.Location = New System.Drawing.Point(8, 326)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(95, 73)
        Me.lblResults.TabIndex = 65
        '
        'pnlChageMaster
        '
        Me.pnlChageMaster.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlChageMaster.Controls.Add(Me.chkbxEstimate)
        Me.pnlChageMaster.Controls.Add(Me.rbLCL)
        Me.pnlChageMaster.Controls.Add(Me.rbFCL)
        Me.pnlChageMaster.Controls.Add(Me.chkbxAirFreight)
        Me.pnlChageMaster.Controls.Add(Me.lblResults)
        Me.pnlChageMaster.Controls.Add(Me.btnHouseAdd)
        Me.pnlChageMaster.Controls.Add(Me.btnExit)
        Me.pnlChageMaster.Controls.Add(Me.btnAdd)
        Me.pnlChageMaster.Controls.Add(Me.btnDelete)
        Me.pnlChageMaster.Location = New System.Drawing.Point(859, 169)
        Me.pnlChageMaster.Name = "pnlChageMaster"
        Me.pnlChageMaster.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlChageMaster.Size = New System.Drawing.Size(110, 408)
        Me.pnlChageMaster.TabIndex = 1
        '
        'chkbxEstimate
        '
        Me.chkbxEstimate.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxEstimate.Location = New System.Drawing.Point(11, 62)
        Me.chkbxEstimate.Name = "chkbxEstimate"
        Me.chkbxEstimate.Size = New System.Drawing.Size(70, 20)
        Me.chkbxEstimate.TabIndex = 68
        Me.chkbxEstimate.Text = "Estimate"
        Me.chkbxEstimate.Values.Text = "Estimate"
        '
        'rbLCL
        '
        Me.rbLCL.AutoSize = True
        Me.rbLCL.BackColor = System.Drawing.Color.Transparent
        Me.rbLCL.ForeColor = System.Drawing.Color.Red
        Me.rbLCL.Location = New System.Drawing.Point(61, 37)
        Me.rbLCL.Name = "rbLCL"
        Me.rbLCL.Size = New System.Drawing.Size(44, 18)
        Me.rbLCL.TabIndex = 1
        Me.rbLCL.Text = "LCL"
        Me.rbLCL.UseVisualStyleBackColor = False
        '
        'rbFCL
        '
        Me.rbFCL.AutoSize = True
        Me.rbFCL.BackColor = System.Drawing.Color.Transparent
        Me.rbFCL.Checked = True
        Me.rbFCL.ForeColor = System.Drawing.Color.Red
        Me.rbFCL.Location = New System.Drawing.Point(11, 37)
        Me.rbFCL.Name = "rbFCL"
        Me.rbFCL.Size = New System.Drawing.Size(44, 18)
        Me.rbFCL.TabIndex = 0
        Me.rbFCL.TabStop = True
        Me.rbFCL.Text = "FCL"
        Me.rbFCL.UseVisualStyleBackColor = False
        '
        'chkbxAirFreight
        '
        Me.chkbxAirFreight.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxAirFreight.Location = New System.Drawing.Point(11, 8)
        Me.chkbxAirFreight.Name = "chkbxAirFreight"
        Me.chkbxAirFreight.Size = New System.Drawing.Size(80, 20)
        Me.chkbxAirFreight.TabIndex = 66
        Me.chkbxAirFreight.Text = "Air Freight"
        Me.chkbxAirFreight.Values.Text = "Air Freight"
        '
        'btnHouseAdd
        '
        Me.btnHouseAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnHouseAdd.Enabled = False
        Me.btnHouseAdd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHouseAdd.Image = CType(resources.GetObject("btnHouseAdd.Image"), System.Drawing.Image)
        Me.btnHouseAdd.ImageIndex = 7
        Me.btnHouseAdd.ImageList = Me.ImageList1
        Me.btnHouseAdd.Location = New System.Drawing.Point(11, 265)
        Me.btnHouseAdd.Name = "btnHouseAdd"
        Me.btnHouseAdd.Size = New System.Drawing.Size(86, 52)
        Me.btnHouseAdd.TabIndex = 5
        Me.btnHouseAdd.Text = "Add / Edit House..."
        Me.btnHouseAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btnHouseAdd.UseVisualStyleBackColor = True
        Me.btnHouseAdd.WordWrap = True
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Location = New System.Drawing.Point(4, 608)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.KryptonPanel1.PanelBackStyle = CType(8, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(712, 79)
        Me.KryptonPanel1.TabIndex = 30
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.rbFreehand)
        Me.KryptonPanel2.Controls.Add(Me.rbPickup)
        Me.KryptonPanel2.Controls.Add(Me.rbConsoClearing)
        Me.KryptonPanel2.Controls.Add(Me.chkbxImport)
        Me.KryptonPanel2.Location = New System.Drawing.Point(7, 137)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel2.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel2.Size = New System.Drawing.Size(542, 28)
        Me.KryptonPanel2.TabIndex = 68
        '
        'rbFreehand
        '
        Me.rbFreehand.Location = New System.Drawing.Point(355, 3)
        Me.rbFreehand.Name = "rbFreehand"
        Me.rbFreehand.Size = New System.Drawing.Size(161, 18)
        Me.rbFreehand.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rbFreehand.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbFreehand.TabIndex = 65
        Me.rbFreehand.Values.Text = "FREE HAND SHIPMENT"
        '
        'rbPickup
        '
        Me.rbPickup.Location = New System.Drawing.Point(264, 3)
        Me.rbPickup.Name = "rbPickup"
        Me.rbPickup.Size = New System.Drawing.Size(69, 18)
        Me.rbPickup.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rbPickup.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbPickup.TabIndex = 65
        Me.rbPickup.Values.Text = "PICKUP"
        '
        'rbConsoClearing
        '
        Me.rbConsoClearing.Checked = True
        Me.rbConsoClearing.Location = New System.Drawing.Point(102, 3)
        Me.rbConsoClearing.Name = "rbConsoClearing"
        Me.rbConsoClearing.Size = New System.Drawing.Size(151, 18)
        Me.rbConsoClearing.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.rbConsoClearing.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbConsoClearing.TabIndex = 65
        Me.rbConsoClearing.Values.Text = "CONSO (GROUPAGE)"
        '
        'chkbxImport
        '
        Me.chkbxImport.Checked = True
        Me.chkbxImport.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbxImport.Enabled = False
        Me.chkbxImport.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxImport.Location = New System.Drawing.Point(7, 4)
        Me.chkbxImport.Name = "chkbxImport"
        Me.chkbxImport.Size = New System.Drawing.Size(63, 19)
        Me.chkbxImport.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.chkbxImport.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkbxImport.TabIndex = 64
        Me.chkbxImport.Text = "Import"
        Me.chkbxImport.Values.Text = "Import"
        Me.chkbxImport.Visible = False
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
        'AddMasterOcean
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(979, 688)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Controls.Add(Me.pnlChageMaster)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.pnlSearch)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.pnlEntities)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "AddMasterOcean"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Consolidation Bill of Lading"
        CType(Me.UiGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox2.ResumeLayout(False)
        Me.UiGroupBox2.PerformLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        CType(Me.nudNoOfUnits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlEntities.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.nud40FT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud20FT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudCars, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GrpBxRouting.ResumeLayout(False)
        Me.GrpBxRouting.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSearch.ResumeLayout(False)
        Me.pnlSearch.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.cboDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlChageMaster, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlChageMaster.ResumeLayout(False)
        Me.pnlChageMaster.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        CType(Me.ContainertypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PortBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
