Partial Class UITransportEntry
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UITransportEntry))
        Me.cboPackageType = New Stimulsoft.Controls.StiComboBox()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.cboConsignee = New Stimulsoft.Controls.StiComboBox()
        Me.cboNotify = New Stimulsoft.Controls.StiComboBox()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.lvPackage = New System.Windows.Forms.ListView()
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lvHouse = New System.Windows.Forms.ListView()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.nudNoOfPkgs = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.btnAddNotifyParty = New System.Windows.Forms.Button()
        Me.btnAddConsignee = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.nudNoOfUnits = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtContainerNo = New System.Windows.Forms.TextBox()
        Me.lnkAddContainers = New System.Windows.Forms.LinkLabel()
        Me.cboContainerType = New Stimulsoft.Controls.StiComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtBillLading = New System.Windows.Forms.TextBox()
        Me.dtpSailingDate = New System.Windows.Forms.DateTimePicker()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.lnkExistingBL = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.GrpBxRouting = New System.Windows.Forms.GroupBox()
        Me.chkbxEditLicense = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chkbxEditDriver = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboEmployees = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CboCarNumber = New Stimulsoft.Controls.StiComboBox()
        Me.cboLicenseNo = New Stimulsoft.Controls.StiComboBox()
        Me.cboDriver = New Stimulsoft.Controls.StiComboBox()
        Me.cboPortOfDischarge = New Stimulsoft.Controls.StiComboBox()
        Me.cboPortOfLoading = New Stimulsoft.Controls.StiComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.pnlEntities = New System.Windows.Forms.Panel()
        Me.btnExit = New Stimulsoft.Controls.StiButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.btnDelete = New Stimulsoft.Controls.StiButton()
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlSearch = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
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
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnSearch1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lblId = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.tmrSearcher = New System.Windows.Forms.Timer(Me.components)
        Me.Worker = New System.Windows.Forms.Timer(Me.components)
        Me.ContainertypeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PortBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.nudNoOfPkgs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudNoOfUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.GrpBxRouting.SuspendLayout()
        Me.pnlEntities.SuspendLayout()
        CType(Me.pnlSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSearch.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.cboDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.ContainertypeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PortBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboPackageType
        '
        Me.cboPackageType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPackageType.FormattingEnabled = True
        Me.cboPackageType.Location = New System.Drawing.Point(89, 91)
        Me.cboPackageType.Name = "cboPackageType"
        Me.cboPackageType.Size = New System.Drawing.Size(171, 21)
        Me.cboPackageType.TabIndex = 7
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(89, 122)
        Me.txtDescription.MaxLength = 500
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescription.Size = New System.Drawing.Size(171, 53)
        Me.txtDescription.TabIndex = 8
        '
        'cboConsignee
        '
        Me.cboConsignee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboConsignee.FormattingEnabled = True
        Me.cboConsignee.Location = New System.Drawing.Point(74, 21)
        Me.cboConsignee.Name = "cboConsignee"
        Me.cboConsignee.Size = New System.Drawing.Size(326, 21)
        Me.cboConsignee.Sorted = True
        Me.cboConsignee.TabIndex = 1
        '
        'cboNotify
        '
        Me.cboNotify.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNotify.FormattingEnabled = True
        Me.cboNotify.Location = New System.Drawing.Point(76, 52)
        Me.cboNotify.Name = "cboNotify"
        Me.cboNotify.Size = New System.Drawing.Size(324, 21)
        Me.cboNotify.Sorted = True
        Me.cboNotify.TabIndex = 3
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.BackColor = System.Drawing.Color.White
        Me.UiGroupBox1.Controls.Add(Me.cboPackageType)
        Me.UiGroupBox1.Controls.Add(Me.txtDescription)
        Me.UiGroupBox1.Controls.Add(Me.cboConsignee)
        Me.UiGroupBox1.Controls.Add(Me.cboNotify)
        Me.UiGroupBox1.Controls.Add(Me.Label37)
        Me.UiGroupBox1.Controls.Add(Me.txtNotes)
        Me.UiGroupBox1.Controls.Add(Me.lvPackage)
        Me.UiGroupBox1.Controls.Add(Me.lvHouse)
        Me.UiGroupBox1.Controls.Add(Me.Label35)
        Me.UiGroupBox1.Controls.Add(Me.nudNoOfPkgs)
        Me.UiGroupBox1.Controls.Add(Me.Label25)
        Me.UiGroupBox1.Controls.Add(Me.Label33)
        Me.UiGroupBox1.Controls.Add(Me.Label34)
        Me.UiGroupBox1.Controls.Add(Me.btnAddNotifyParty)
        Me.UiGroupBox1.Controls.Add(Me.btnAddConsignee)
        Me.UiGroupBox1.Controls.Add(Me.Label22)
        Me.UiGroupBox1.Controls.Add(Me.Label23)
        Me.UiGroupBox1.Controls.Add(Me.Label19)
        Me.UiGroupBox1.Location = New System.Drawing.Point(354, 99)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(474, 227)
        Me.UiGroupBox1.TabIndex = 6
        Me.UiGroupBox1.Text = "Consignee Details / Package Description"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(395, 159)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(19, 13)
        Me.Label37.TabIndex = 91
        Me.Label37.Text = "kg"
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(313, 91)
        Me.txtNotes.MaxLength = 100
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(158, 53)
        Me.txtNotes.TabIndex = 6
        '
        'lvPackage
        '
        Me.lvPackage.BackColor = System.Drawing.Color.White
        Me.lvPackage.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12})
        Me.lvPackage.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvPackage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvPackage.FullRowSelect = True
        Me.lvPackage.GridLines = True
        Me.lvPackage.HideSelection = False
        Me.lvPackage.Location = New System.Drawing.Point(293, 110)
        Me.lvPackage.MultiSelect = False
        Me.lvPackage.Name = "lvPackage"
        Me.lvPackage.Size = New System.Drawing.Size(92, 65)
        Me.lvPackage.TabIndex = 84
        Me.lvPackage.UseCompatibleStateImageBehavior = False
        Me.lvPackage.View = System.Windows.Forms.View.Details
        Me.lvPackage.Visible = False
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
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.EditToolStripMenuItem, Me.DeleteToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(208, 70)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(207, 22)
        Me.ToolStripMenuItem1.Text = "Add &House Consolidation"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.EditToolStripMenuItem.Text = "E&dit"
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(207, 22)
        Me.DeleteToolStripMenuItem.Text = "Del&ete"
        '
        'lvHouse
        '
        Me.lvHouse.BackColor = System.Drawing.Color.White
        Me.lvHouse.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.lvHouse.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvHouse.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvHouse.FullRowSelect = True
        Me.lvHouse.GridLines = True
        Me.lvHouse.HideSelection = False
        Me.lvHouse.Location = New System.Drawing.Point(327, 110)
        Me.lvHouse.MultiSelect = False
        Me.lvHouse.Name = "lvHouse"
        Me.lvHouse.Size = New System.Drawing.Size(101, 70)
        Me.lvHouse.TabIndex = 83
        Me.lvHouse.UseCompatibleStateImageBehavior = False
        Me.lvHouse.View = System.Windows.Forms.View.Details
        Me.lvHouse.Visible = False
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
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(274, 91)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(38, 13)
        Me.Label35.TabIndex = 82
        Me.Label35.Text = "Notes:"
        '
        'nudNoOfPkgs
        '
        Me.nudNoOfPkgs.Location = New System.Drawing.Point(98, 195)
        Me.nudNoOfPkgs.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudNoOfPkgs.Name = "nudNoOfPkgs"
        Me.nudNoOfPkgs.Size = New System.Drawing.Size(105, 20)
        Me.nudNoOfPkgs.TabIndex = 9
        Me.nudNoOfPkgs.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(3, 195)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(92, 13)
        Me.Label25.TabIndex = 80
        Me.Label25.Text = "No. Of Packages:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(19, 122)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(63, 13)
        Me.Label33.TabIndex = 78
        Me.Label33.Text = "Description:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(5, 94)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(80, 13)
        Me.Label34.TabIndex = 79
        Me.Label34.Text = "Package Type:"
        '
        'btnAddNotifyParty
        '
        Me.btnAddNotifyParty.Location = New System.Drawing.Point(406, 52)
        Me.btnAddNotifyParty.Name = "btnAddNotifyParty"
        Me.btnAddNotifyParty.Size = New System.Drawing.Size(22, 23)
        Me.btnAddNotifyParty.TabIndex = 4
        Me.btnAddNotifyParty.Text = "+"
        Me.btnAddNotifyParty.UseVisualStyleBackColor = True
        '
        'btnAddConsignee
        '
        Me.btnAddConsignee.Location = New System.Drawing.Point(406, 21)
        Me.btnAddConsignee.Name = "btnAddConsignee"
        Me.btnAddConsignee.Size = New System.Drawing.Size(22, 23)
        Me.btnAddConsignee.TabIndex = 2
        Me.btnAddConsignee.Text = "+"
        Me.btnAddConsignee.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(4, 24)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 13)
        Me.Label22.TabIndex = 68
        Me.Label22.Text = "Consignee:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(27, 56)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(37, 13)
        Me.Label23.TabIndex = 69
        Me.Label23.Text = "Notify:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(-59, 63)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(45, 13)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Address"
        '
        'nudNoOfUnits
        '
        Me.nudNoOfUnits.Location = New System.Drawing.Point(426, 35)
        Me.nudNoOfUnits.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudNoOfUnits.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudNoOfUnits.Name = "nudNoOfUnits"
        Me.nudNoOfUnits.Size = New System.Drawing.Size(67, 20)
        Me.nudNoOfUnits.TabIndex = 5
        Me.nudNoOfUnits.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.nudNoOfUnits)
        Me.GroupBox2.Controls.Add(Me.txtContainerNo)
        Me.GroupBox2.Controls.Add(Me.lnkAddContainers)
        Me.GroupBox2.Controls.Add(Me.cboContainerType)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Location = New System.Drawing.Point(277, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(536, 91)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Container Details"
        '
        'txtContainerNo
        '
        Me.txtContainerNo.Location = New System.Drawing.Point(9, 37)
        Me.txtContainerNo.MaxLength = 30
        Me.txtContainerNo.Name = "txtContainerNo"
        Me.txtContainerNo.Size = New System.Drawing.Size(145, 20)
        Me.txtContainerNo.TabIndex = 0
        '
        'lnkAddContainers
        '
        Me.lnkAddContainers.AutoSize = True
        Me.lnkAddContainers.Enabled = False
        Me.lnkAddContainers.Location = New System.Drawing.Point(6, 66)
        Me.lnkAddContainers.Name = "lnkAddContainers"
        Me.lnkAddContainers.Size = New System.Drawing.Size(106, 13)
        Me.lnkAddContainers.TabIndex = 6
        Me.lnkAddContainers.TabStop = True
        Me.lnkAddContainers.Text = "Additional Containers"
        '
        'cboContainerType
        '
        Me.cboContainerType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboContainerType.FormattingEnabled = True
        Me.cboContainerType.Location = New System.Drawing.Point(183, 34)
        Me.cboContainerType.Name = "cboContainerType"
        Me.cboContainerType.Size = New System.Drawing.Size(149, 21)
        Me.cboContainerType.Sorted = True
        Me.cboContainerType.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(355, 37)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 13)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "No. of Units:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(6, 20)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(95, 13)
        Me.Label28.TabIndex = 34
        Me.Label28.Text = "Container Number:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(177, 17)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(85, 13)
        Me.Label29.TabIndex = 33
        Me.Label29.Text = " Container Type:"
        '
        'txtBillLading
        '
        Me.txtBillLading.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBillLading.Location = New System.Drawing.Point(108, 34)
        Me.txtBillLading.MaxLength = 50
        Me.txtBillLading.Name = "txtBillLading"
        Me.txtBillLading.Size = New System.Drawing.Size(150, 20)
        Me.txtBillLading.TabIndex = 0
        '
        'dtpSailingDate
        '
        Me.dtpSailingDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpSailingDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSailingDate.Location = New System.Drawing.Point(108, 66)
        Me.dtpSailingDate.Name = "dtpSailingDate"
        Me.dtpSailingDate.Size = New System.Drawing.Size(132, 20)
        Me.dtpSailingDate.TabIndex = 3
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.lnkExistingBL)
        Me.pnlMain.Controls.Add(Me.txtBillLading)
        Me.pnlMain.Controls.Add(Me.dtpSailingDate)
        Me.pnlMain.Controls.Add(Me.GroupBox2)
        Me.pnlMain.Controls.Add(Me.UiGroupBox1)
        Me.pnlMain.Controls.Add(Me.GrpBxRouting)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(5, 161)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(833, 339)
        Me.pnlMain.TabIndex = 79
        '
        'lnkExistingBL
        '
        Me.lnkExistingBL.Location = New System.Drawing.Point(3, 6)
        Me.lnkExistingBL.Name = "lnkExistingBL"
        Me.lnkExistingBL.Size = New System.Drawing.Size(182, 20)
        Me.lnkExistingBL.TabIndex = 21
        Me.lnkExistingBL.Values.Text = "Existing Shipment Bill of Lading"
        '
        'GrpBxRouting
        '
        Me.GrpBxRouting.Controls.Add(Me.chkbxEditLicense)
        Me.GrpBxRouting.Controls.Add(Me.chkbxEditDriver)
        Me.GrpBxRouting.Controls.Add(Me.KryptonLabel7)
        Me.GrpBxRouting.Controls.Add(Me.cboEmployees)
        Me.GrpBxRouting.Controls.Add(Me.KryptonLabel4)
        Me.GrpBxRouting.Controls.Add(Me.KryptonLabel5)
        Me.GrpBxRouting.Controls.Add(Me.KryptonLabel6)
        Me.GrpBxRouting.Controls.Add(Me.CboCarNumber)
        Me.GrpBxRouting.Controls.Add(Me.cboLicenseNo)
        Me.GrpBxRouting.Controls.Add(Me.cboDriver)
        Me.GrpBxRouting.Controls.Add(Me.cboPortOfDischarge)
        Me.GrpBxRouting.Controls.Add(Me.cboPortOfLoading)
        Me.GrpBxRouting.Controls.Add(Me.Label20)
        Me.GrpBxRouting.Controls.Add(Me.Label17)
        Me.GrpBxRouting.Location = New System.Drawing.Point(0, 99)
        Me.GrpBxRouting.Name = "GrpBxRouting"
        Me.GrpBxRouting.Size = New System.Drawing.Size(343, 227)
        Me.GrpBxRouting.TabIndex = 5
        Me.GrpBxRouting.TabStop = False
        Me.GrpBxRouting.Text = "Routing Information"
        '
        'chkbxEditLicense
        '
        Me.chkbxEditLicense.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxEditLicense.Location = New System.Drawing.Point(295, 135)
        Me.chkbxEditLicense.Name = "chkbxEditLicense"
        Me.chkbxEditLicense.Size = New System.Drawing.Size(44, 20)
        Me.chkbxEditLicense.TabIndex = 22
        Me.chkbxEditLicense.Text = "Edit"
        Me.chkbxEditLicense.Values.Text = "Edit"
        '
        'chkbxEditDriver
        '
        Me.chkbxEditDriver.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxEditDriver.Location = New System.Drawing.Point(296, 103)
        Me.chkbxEditDriver.Name = "chkbxEditDriver"
        Me.chkbxEditDriver.Size = New System.Drawing.Size(44, 20)
        Me.chkbxEditDriver.TabIndex = 21
        Me.chkbxEditDriver.Text = "Edit"
        Me.chkbxEditDriver.Values.Text = "Edit"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(29, 199)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel7.TabIndex = 19
        Me.KryptonLabel7.Values.Text = "Loaded By:"
        '
        'cboEmployees
        '
        Me.cboEmployees.DisplayMember = "Cash"
        Me.cboEmployees.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEmployees.FormattingEnabled = True
        Me.cboEmployees.Items.AddRange(New Object() {"Cheque", "Cash in hand"})
        Me.cboEmployees.Location = New System.Drawing.Point(101, 200)
        Me.cboEmployees.Name = "cboEmployees"
        Me.cboEmployees.Size = New System.Drawing.Size(231, 21)
        Me.cboEmployees.TabIndex = 20
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(26, 161)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(84, 20)
        Me.KryptonLabel4.TabIndex = 15
        Me.KryptonLabel4.Values.Text = "Veh. Reg. No:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(1, 131)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(109, 20)
        Me.KryptonLabel5.TabIndex = 16
        Me.KryptonLabel5.Values.Text = "Driver License No:"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(28, 99)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(82, 20)
        Me.KryptonLabel6.TabIndex = 13
        Me.KryptonLabel6.Values.Text = "Driver Name:"
        '
        'CboCarNumber
        '
        Me.CboCarNumber.DisplayMember = "Cash"
        Me.CboCarNumber.FormattingEnabled = True
        Me.CboCarNumber.Location = New System.Drawing.Point(116, 161)
        Me.CboCarNumber.Name = "CboCarNumber"
        Me.CboCarNumber.Size = New System.Drawing.Size(145, 21)
        Me.CboCarNumber.TabIndex = 18
        '
        'cboLicenseNo
        '
        Me.cboLicenseNo.DisplayMember = "Cash"
        Me.cboLicenseNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboLicenseNo.FormattingEnabled = True
        Me.cboLicenseNo.Location = New System.Drawing.Point(116, 131)
        Me.cboLicenseNo.Name = "cboLicenseNo"
        Me.cboLicenseNo.Size = New System.Drawing.Size(177, 21)
        Me.cboLicenseNo.TabIndex = 17
        '
        'cboDriver
        '
        Me.cboDriver.DisplayMember = "Cash"
        Me.cboDriver.FormattingEnabled = True
        Me.cboDriver.Location = New System.Drawing.Point(116, 99)
        Me.cboDriver.Name = "cboDriver"
        Me.cboDriver.Size = New System.Drawing.Size(177, 21)
        Me.cboDriver.TabIndex = 14
        '
        'cboPortOfDischarge
        '
        Me.cboPortOfDischarge.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cboPortOfDischarge.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPortOfDischarge.FormattingEnabled = True
        Me.cboPortOfDischarge.Location = New System.Drawing.Point(116, 56)
        Me.cboPortOfDischarge.Name = "cboPortOfDischarge"
        Me.cboPortOfDischarge.Size = New System.Drawing.Size(187, 21)
        Me.cboPortOfDischarge.Sorted = True
        Me.cboPortOfDischarge.TabIndex = 10
        '
        'cboPortOfLoading
        '
        Me.cboPortOfLoading.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboPortOfLoading.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPortOfLoading.FormattingEnabled = True
        Me.cboPortOfLoading.Location = New System.Drawing.Point(116, 24)
        Me.cboPortOfLoading.Name = "cboPortOfLoading"
        Me.cboPortOfLoading.Size = New System.Drawing.Size(195, 21)
        Me.cboPortOfLoading.Sorted = True
        Me.cboPortOfLoading.TabIndex = 4
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(47, 56)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(63, 13)
        Me.Label20.TabIndex = 11
        Me.Label20.Text = "Destination:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(73, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(37, 13)
        Me.Label17.TabIndex = 12
        Me.Label17.Text = "Origin:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(3, 37)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(99, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "B/L No. / Ref. No.:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(66, 66)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(33, 13)
        Me.Label14.TabIndex = 20
        Me.Label14.Text = "Date:"
        '
        'lvResults
        '
        Me.lvResults.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvResults.BackColor = System.Drawing.Color.White
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lvResults.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(3, 3)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(273, 110)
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
        Me.ColumnHeader2.Text = "Cont. No."
        Me.ColumnHeader2.Width = 91
        '
        'pnlEntities
        '
        Me.pnlEntities.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlEntities.BackColor = System.Drawing.Color.AliceBlue
        Me.pnlEntities.Controls.Add(Me.lvResults)
        Me.pnlEntities.Controls.Add(Me.btnExit)
        Me.pnlEntities.Controls.Add(Me.btnAdd)
        Me.pnlEntities.Controls.Add(Me.btnDelete)
        Me.pnlEntities.Location = New System.Drawing.Point(582, -2)
        Me.pnlEntities.Name = "pnlEntities"
        Me.pnlEntities.Size = New System.Drawing.Size(279, 162)
        Me.pnlEntities.TabIndex = 77
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.ImageIndex = 8
        Me.btnExit.ImageList = Me.ImageList1
        Me.btnExit.Location = New System.Drawing.Point(187, 115)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(86, 43)
        Me.btnExit.TabIndex = 3
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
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
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.ImageIndex = 0
        Me.btnAdd.ImageList = Me.ImageList1
        Me.btnAdd.Location = New System.Drawing.Point(3, 115)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(86, 43)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Enabled = False
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageIndex = 1
        Me.btnDelete.ImageList = Me.ImageList1
        Me.btnDelete.Location = New System.Drawing.Point(95, 115)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(86, 43)
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label2.Location = New System.Drawing.Point(0, 110)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(130, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Search Container No.:"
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
        Me.pnlSearch.Location = New System.Drawing.Point(5, -4)
        Me.pnlSearch.Name = "pnlSearch"
        Me.pnlSearch.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlSearch.Size = New System.Drawing.Size(542, 133)
        Me.pnlSearch.TabIndex = 76
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Label1.Location = New System.Drawing.Point(10, 86)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 15)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Search BL / Ref. No.:"
        '
        'txtSearchContainerNo
        '
        Me.txtSearchContainerNo.Location = New System.Drawing.Point(141, 110)
        Me.txtSearchContainerNo.Name = "txtSearchContainerNo"
        Me.txtSearchContainerNo.Size = New System.Drawing.Size(220, 20)
        Me.txtSearchContainerNo.TabIndex = 2
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(142, 86)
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
        Me.GroupBox1.Controls.Add(Me.KryptonLabel3)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(534, 73)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sailing Date and ETA"
        Me.GroupBox1.Visible = False
        '
        'rbEntryDate
        '
        Me.rbEntryDate.Location = New System.Drawing.Point(131, 10)
        Me.rbEntryDate.Name = "rbEntryDate"
        Me.rbEntryDate.Size = New System.Drawing.Size(79, 20)
        Me.rbEntryDate.TabIndex = 2
        Me.rbEntryDate.Values.Text = "Entry Date"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(350, 28)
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
        Me.btnRefresh.TabIndex = 6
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
        Me.cboDate.Size = New System.Drawing.Size(194, 21)
        Me.cboDate.TabIndex = 3
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(216, 49)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(127, 20)
        Me.dtpFrom.TabIndex = 4
        '
        'rbSailingDate
        '
        Me.rbSailingDate.Location = New System.Drawing.Point(6, 10)
        Me.rbSailingDate.Name = "rbSailingDate"
        Me.rbSailingDate.Size = New System.Drawing.Size(48, 20)
        Me.rbSailingDate.TabIndex = 1
        Me.rbSailingDate.Values.Text = "Date"
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(349, 49)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(121, 20)
        Me.dtpTo.TabIndex = 5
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
        Me.btnSearch1.Location = New System.Drawing.Point(368, 83)
        Me.btnSearch1.Name = "btnSearch1"
        Me.btnSearch1.Size = New System.Drawing.Size(83, 47)
        Me.btnSearch1.TabIndex = 3
        Me.btnSearch1.Values.Text = "Search"
        '
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.Location = New System.Drawing.Point(498, 104)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(13, 13)
        Me.lblId.TabIndex = 59
        Me.lblId.Text = "0"
        Me.lblId.Visible = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'lblMessage
        '
        Me.lblMessage.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(393, 134)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(175, 24)
        Me.lblMessage.TabIndex = 81
        '
        'lblResults
        '
        Me.lblResults.BackColor = System.Drawing.Color.Transparent
        Me.lblResults.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResults.ForeColor = System.Drawing.Color.Red
        Me.lblResults.Location = New System.Drawing.Point(125, 1)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(221, 24)
        Me.lblResults.TabIndex = 65
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.lblResults)
        Me.KryptonPanel2.Location = New System.Drawing.Point(5, 131)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.KryptonPanel2.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel2.Size = New System.Drawing.Size(542, 29)
        Me.KryptonPanel2.TabIndex = 78
        '
        'tmrSearcher
        '
        Me.tmrSearcher.Interval = 2000
        '
        'Worker
        '
        Me.Worker.Interval = 3000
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
        'UITransportEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(873, 506)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.pnlEntities)
        Me.Controls.Add(Me.pnlSearch)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Name = "UITransportEntry"
        Me.Text = "Transport Entry"
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.nudNoOfPkgs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudNoOfUnits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.GrpBxRouting.ResumeLayout(False)
        Me.GrpBxRouting.PerformLayout()
        Me.pnlEntities.ResumeLayout(False)
        CType(Me.pnlSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSearch.ResumeLayout(False)
        Me.pnlSearch.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.cboDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        CType(Me.ContainertypeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PortBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
