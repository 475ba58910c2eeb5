Partial Class AddPackage
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddPackage))
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblNorraRixId = New System.Windows.Forms.Label()
        Me.btnExit = New Stimulsoft.Controls.StiButton()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.btnCategory = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblSpaceStatus = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtPackagesLeft = New MaskedTextBox.MaskedTextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblUnitMeasure = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtNoOfLocations = New MaskedTextBox.MaskedTextBox()
        Me.lnkShelfCode = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.cboShelf = New Stimulsoft.Controls.StiComboBox()
        Me.cboPlaceofDelivery = New Stimulsoft.Controls.StiComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cboSupplier = New Stimulsoft.Controls.StiComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtSerialNo = New MaskedTextBox.MaskedTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.dtpDateReceived = New System.Windows.Forms.DateTimePicker()
        Me.lnkNewWarehouse = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.cboWarehouse = New Stimulsoft.Controls.StiComboBox()
        Me.chkbxShowInTally = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.btnAddPkg = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cboCategories = New Stimulsoft.Controls.StiComboBox()
        Me.nudNoOfPkgs = New System.Windows.Forms.NumericUpDown()
        Me.lblCurr = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtValue = New MaskedTextBox.MaskedTextBox()
        Me.txtWeight = New MaskedTextBox.MaskedTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboPackageType = New Stimulsoft.Controls.StiComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.txtRemarks = New System.Windows.Forms.TextBox()
        Me.txtPlaceofDelivery = New MaskedTextBox.MaskedTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboPackageStatus = New Stimulsoft.Controls.StiComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblTotalPkgWt = New System.Windows.Forms.Label()
        Me.lblHseWt = New System.Windows.Forms.Label()
        Me.cboClients = New Stimulsoft.Controls.StiComboBox()
        Me.lblPackagelId = New System.Windows.Forms.Label()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.pnlEntities = New System.Windows.Forms.Panel()
        Me.chkbxAllPackages = New System.Windows.Forms.CheckBox()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.txtSearcher = New Stimulsoft.Controls.StiTextBox()
        Me.btnLoadAll = New Stimulsoft.Controls.StiToolButton()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddItemsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PackageItemsCollectedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnDeletePackage = New Stimulsoft.Controls.StiButton()
        Me.btnAddPackage = New Stimulsoft.Controls.StiButton()
        Me.lvItems = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lnkClientPackageReceipt = New System.Windows.Forms.LinkLabel()
        Me.pnlWarehouse = New System.Windows.Forms.Panel()
        Me.lnkInvoice = New System.Windows.Forms.LinkLabel()
        Me.lnkOutgoingpkgs = New System.Windows.Forms.LinkLabel()
        Me.btnBulkItems = New System.Windows.Forms.Button()
        Me.BindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.dgvItems = New System.Windows.Forms.DataGridView()
        Me.lblVehicleCat = New System.Windows.Forms.Label()
        Me.lblItemId = New System.Windows.Forms.Label()
        Me.pnlItemBtns = New System.Windows.Forms.Panel()
        Me.btnItemAdd = New Stimulsoft.Controls.StiButton()
        Me.btnVehicleDetails = New Stimulsoft.Controls.StiButton()
        Me.btnItemDelete = New Stimulsoft.Controls.StiButton()
        Me.lblNoItems = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lnkWarehouseReceipt = New System.Windows.Forms.LinkLabel()
        Me.Worker = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnMultiPackages = New Stimulsoft.Controls.StiButton()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblBL = New System.Windows.Forms.Label()
        Me.pnlNewBL = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cboHseBL = New Stimulsoft.Controls.StiComboBox()
        Me.lnkDelivered1 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lblNotFound = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnBLOK = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtBL = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.txtConsignee = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsNoOfPackages = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.stlblTotalNoPkgs = New System.Windows.Forms.ToolStripStatusLabel()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.pnlMain.SuspendLayout()
        CType(Me.nudNoOfPkgs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlEntities.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlWarehouse.SuspendLayout()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlItemBtns.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.pnlNewBL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNewBL.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(729, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 13)
        Me.Label6.TabIndex = 83
        Me.Label6.Text = "OHseId"
        Me.Label6.Visible = False
        '
        'lblNorraRixId
        '
        Me.lblNorraRixId.AutoSize = True
        Me.lblNorraRixId.Location = New System.Drawing.Point(773, 27)
        Me.lblNorraRixId.Name = "lblNorraRixId"
        Me.lblNorraRixId.Size = New System.Drawing.Size(13, 13)
        Me.lblNorraRixId.TabIndex = 82
        Me.lblNorraRixId.Text = "0"
        Me.lblNorraRixId.Visible = False
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.Image = Nothing
        Me.btnExit.Location = New System.Drawing.Point(682, 359)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(79, 29)
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.BackColor = System.Drawing.Color.White
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.btnCategory)
        Me.pnlMain.Controls.Add(Me.Label20)
        Me.pnlMain.Controls.Add(Me.lblSpaceStatus)
        Me.pnlMain.Controls.Add(Me.Label19)
        Me.pnlMain.Controls.Add(Me.txtPackagesLeft)
        Me.pnlMain.Controls.Add(Me.Label21)
        Me.pnlMain.Controls.Add(Me.lblUnitMeasure)
        Me.pnlMain.Controls.Add(Me.Label18)
        Me.pnlMain.Controls.Add(Me.txtNoOfLocations)
        Me.pnlMain.Controls.Add(Me.lnkShelfCode)
        Me.pnlMain.Controls.Add(Me.cboShelf)
        Me.pnlMain.Controls.Add(Me.cboPlaceofDelivery)
        Me.pnlMain.Controls.Add(Me.Label16)
        Me.pnlMain.Controls.Add(Me.cboSupplier)
        Me.pnlMain.Controls.Add(Me.Label15)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.txtSerialNo)
        Me.pnlMain.Controls.Add(Me.Label13)
        Me.pnlMain.Controls.Add(Me.dtpDateReceived)
        Me.pnlMain.Controls.Add(Me.lnkNewWarehouse)
        Me.pnlMain.Controls.Add(Me.cboWarehouse)
        Me.pnlMain.Controls.Add(Me.chkbxShowInTally)
        Me.pnlMain.Controls.Add(Me.btnAddPkg)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.cboCategories)
        Me.pnlMain.Controls.Add(Me.nudNoOfPkgs)
        Me.pnlMain.Controls.Add(Me.lblCurr)
        Me.pnlMain.Controls.Add(Me.Label31)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label22)
        Me.pnlMain.Controls.Add(Me.Label23)
        Me.pnlMain.Controls.Add(Me.txtValue)
        Me.pnlMain.Controls.Add(Me.txtWeight)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.cboPackageType)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.txtDescription)
        Me.pnlMain.Controls.Add(Me.txtRemarks)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlMain.Location = New System.Drawing.Point(502, 41)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(575, 313)
        Me.pnlMain.TabIndex = 2
        '
        'btnCategory
        '
        Me.btnCategory.Location = New System.Drawing.Point(257, 283)
        Me.btnCategory.Name = "btnCategory"
        Me.btnCategory.Size = New System.Drawing.Size(20, 23)
        Me.btnCategory.TabIndex = 113
        Me.btnCategory.Text = "+"
        Me.btnCategory.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Red
        Me.Label20.Location = New System.Drawing.Point(307, 97)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(82, 14)
        Me.Label20.TabIndex = 112
        Me.Label20.Text = "SPACE STATUS"
        '
        'lblSpaceStatus
        '
        Me.lblSpaceStatus.AutoSize = True
        Me.lblSpaceStatus.ForeColor = System.Drawing.Color.Red
        Me.lblSpaceStatus.Location = New System.Drawing.Point(395, 96)
        Me.lblSpaceStatus.Name = "lblSpaceStatus"
        Me.lblSpaceStatus.Size = New System.Drawing.Size(10, 14)
        Me.lblSpaceStatus.TabIndex = 111
        Me.lblSpaceStatus.Text = "."
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(226, 205)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(49, 14)
        Me.Label19.TabIndex = 110
        Me.Label19.Text = "Qty Left:"
        '
        'txtPackagesLeft
        '
        Me.txtPackagesLeft.Location = New System.Drawing.Point(278, 206)
        Me.txtPackagesLeft.Masked = MaskedTextBox.Mask.DecimalNo
        Me.txtPackagesLeft.MaxLength = 10
        Me.txtPackagesLeft.Name = "txtPackagesLeft"
        Me.txtPackagesLeft.Size = New System.Drawing.Size(50, 20)
        Me.txtPackagesLeft.TabIndex = 109
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(316, 116)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(73, 14)
        Me.Label21.TabIndex = 108
        Me.Label21.Text = "Unit Measure:"
        '
        'lblUnitMeasure
        '
        Me.lblUnitMeasure.AutoSize = True
        Me.lblUnitMeasure.ForeColor = System.Drawing.Color.Red
        Me.lblUnitMeasure.Location = New System.Drawing.Point(395, 116)
        Me.lblUnitMeasure.Name = "lblUnitMeasure"
        Me.lblUnitMeasure.Size = New System.Drawing.Size(10, 14)
        Me.lblUnitMeasure.TabIndex = 107
        Me.lblUnitMeasure.Text = "."
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(321, 145)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(68, 14)
        Me.Label18.TabIndex = 105
        Me.Label18.Text = "No. Of Units:"
        '
        'txtNoOfLocations
        '
        Me.txtNoOfLocations.Location = New System.Drawing.Point(395, 145)
        Me.txtNoOfLocations.Masked = MaskedTextBox.Mask.RealNumbers
        Me.txtNoOfLocations.MaxLength = 10
        Me.txtNoOfLocations.Name = "txtNoOfLocations"
        Me.txtNoOfLocations.Size = New System.Drawing.Size(83, 20)
        Me.txtNoOfLocations.TabIndex = 104
        Me.txtNoOfLocations.Text = "1"
        '
        'lnkShelfCode
        '
        Me.lnkShelfCode.Location = New System.Drawing.Point(461, 76)
        Me.lnkShelfCode.Name = "lnkShelfCode"
        Me.lnkShelfCode.Size = New System.Drawing.Size(76, 14)
        Me.lnkShelfCode.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkShelfCode.StateDisabled.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkShelfCode.TabIndex = 103
        Me.lnkShelfCode.Values.Text = "New Shelf Code"
        '
        'cboShelf
        '
        Me.cboShelf.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboShelf.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShelf.FormattingEnabled = True
        Me.cboShelf.Items.AddRange(New Object() {"COMMERCIAL", "NON COMMERCIAL"})
        Me.cboShelf.Location = New System.Drawing.Point(395, 52)
        Me.cboShelf.Name = "cboShelf"
        Me.cboShelf.Size = New System.Drawing.Size(144, 21)
        Me.cboShelf.TabIndex = 102
        '
        'cboPlaceofDelivery
        '
        Me.cboPlaceofDelivery.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboPlaceofDelivery.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPlaceofDelivery.FormattingEnabled = True
        Me.cboPlaceofDelivery.Location = New System.Drawing.Point(359, 285)
        Me.cboPlaceofDelivery.Name = "cboPlaceofDelivery"
        Me.cboPlaceofDelivery.Size = New System.Drawing.Size(180, 21)
        Me.cboPlaceofDelivery.Sorted = True
        Me.cboPlaceofDelivery.TabIndex = 101
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(308, 255)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(49, 14)
        Me.Label16.TabIndex = 100
        Me.Label16.Text = "Supplier:"
        '
        'cboSupplier
        '
        Me.cboSupplier.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboSupplier.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSupplier.FormattingEnabled = True
        Me.cboSupplier.Items.AddRange(New Object() {"COMMERCIAL", "NON COMMERCIAL"})
        Me.cboSupplier.Location = New System.Drawing.Point(359, 252)
        Me.cboSupplier.Name = "cboSupplier"
        Me.cboSupplier.Size = New System.Drawing.Size(180, 21)
        Me.cboSupplier.TabIndex = 99
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(273, 55)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(119, 14)
        Me.Label15.TabIndex = 98
        Me.Label15.Text = "Shelf No / Bin Location:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(42, 69)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 14)
        Me.Label14.TabIndex = 96
        Me.Label14.Text = "Serial No:"
        '
        'txtSerialNo
        '
        Me.txtSerialNo.Location = New System.Drawing.Point(101, 69)
        Me.txtSerialNo.Masked = MaskedTextBox.Mask.AlphabetsNumbersandSpecial
        Me.txtSerialNo.MaxLength = 10
        Me.txtSerialNo.Name = "txtSerialNo"
        Me.txtSerialNo.Size = New System.Drawing.Size(106, 20)
        Me.txtSerialNo.TabIndex = 95
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(19, 36)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 14)
        Me.Label13.TabIndex = 94
        Me.Label13.Text = "Date Received:"
        '
        'dtpDateReceived
        '
        Me.dtpDateReceived.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateReceived.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateReceived.Location = New System.Drawing.Point(103, 36)
        Me.dtpDateReceived.Name = "dtpDateReceived"
        Me.dtpDateReceived.Size = New System.Drawing.Size(142, 20)
        Me.dtpDateReceived.TabIndex = 93
        '
        'lnkNewWarehouse
        '
        Me.lnkNewWarehouse.Location = New System.Drawing.Point(461, 27)
        Me.lnkNewWarehouse.Name = "lnkNewWarehouse"
        Me.lnkNewWarehouse.Size = New System.Drawing.Size(78, 14)
        Me.lnkNewWarehouse.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkNewWarehouse.StateDisabled.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkNewWarehouse.TabIndex = 92
        Me.lnkNewWarehouse.Values.Text = "New Warehouse"
        '
        'cboWarehouse
        '
        Me.cboWarehouse.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboWarehouse.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboWarehouse.FormattingEnabled = True
        Me.cboWarehouse.Location = New System.Drawing.Point(359, 4)
        Me.cboWarehouse.Name = "cboWarehouse"
        Me.cboWarehouse.Size = New System.Drawing.Size(180, 21)
        Me.cboWarehouse.Sorted = True
        Me.cboWarehouse.TabIndex = 91
        '
        'chkbxShowInTally
        '
        Me.chkbxShowInTally.Checked = True
        Me.chkbxShowInTally.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbxShowInTally.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chkbxShowInTally.Location = New System.Drawing.Point(9, 169)
        Me.chkbxShowInTally.Name = "chkbxShowInTally"
        Me.chkbxShowInTally.Size = New System.Drawing.Size(46, 20)
        Me.chkbxShowInTally.TabIndex = 85
        Me.chkbxShowInTally.Text = "tally"
        Me.chkbxShowInTally.Values.Text = "tally"
        Me.chkbxShowInTally.Visible = False
        '
        'btnAddPkg
        '
        Me.btnAddPkg.Location = New System.Drawing.Point(251, 4)
        Me.btnAddPkg.Name = "btnAddPkg"
        Me.btnAddPkg.Size = New System.Drawing.Size(20, 23)
        Me.btnAddPkg.TabIndex = 84
        Me.btnAddPkg.Text = "+"
        Me.btnAddPkg.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(0, 288)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(98, 14)
        Me.Label11.TabIndex = 83
        Me.Label11.Text = "Package Category:"
        '
        'cboCategories
        '
        Me.cboCategories.Cursor = System.Windows.Forms.Cursors.Default
        Me.cboCategories.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCategories.FormattingEnabled = True
        Me.cboCategories.Location = New System.Drawing.Point(101, 285)
        Me.cboCategories.Name = "cboCategories"
        Me.cboCategories.Size = New System.Drawing.Size(154, 21)
        Me.cboCategories.TabIndex = 82
        '
        'nudNoOfPkgs
        '
        Me.nudNoOfPkgs.Location = New System.Drawing.Point(107, 203)
        Me.nudNoOfPkgs.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudNoOfPkgs.Name = "nudNoOfPkgs"
        Me.nudNoOfPkgs.Size = New System.Drawing.Size(105, 20)
        Me.nudNoOfPkgs.TabIndex = 2
        Me.nudNoOfPkgs.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblCurr
        '
        Me.lblCurr.AutoSize = True
        Me.lblCurr.Location = New System.Drawing.Point(215, 235)
        Me.lblCurr.Name = "lblCurr"
        Me.lblCurr.Size = New System.Drawing.Size(10, 14)
        Me.lblCurr.TabIndex = 75
        Me.lblCurr.Text = "."
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(237, 262)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(22, 14)
        Me.Label31.TabIndex = 75
        Me.Label31.Text = "KG"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(4, 205)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 14)
        Me.Label7.TabIndex = 74
        Me.Label7.Text = "Declared Quantity:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(13, 235)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(81, 14)
        Me.Label1.TabIndex = 73
        Me.Label1.Text = "Package Value:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(56, 259)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 14)
        Me.Label5.TabIndex = 73
        Me.Label5.Text = "Weight:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(6, 96)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 14)
        Me.Label22.TabIndex = 67
        Me.Label22.Text = "Description:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(19, 7)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(77, 14)
        Me.Label23.TabIndex = 70
        Me.Label23.Text = "Package Type:"
        '
        'txtValue
        '
        Me.txtValue.Location = New System.Drawing.Point(107, 230)
        Me.txtValue.Masked = MaskedTextBox.Mask.RealNumbers
        Me.txtValue.MaxLength = 10
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Size = New System.Drawing.Size(117, 20)
        Me.txtValue.TabIndex = 3
        Me.txtValue.Text = "0"
        '
        'txtWeight
        '
        Me.txtWeight.Location = New System.Drawing.Point(107, 259)
        Me.txtWeight.Masked = MaskedTextBox.Mask.RealNumbers
        Me.txtWeight.MaxLength = 10
        Me.txtWeight.Name = "txtWeight"
        Me.txtWeight.Size = New System.Drawing.Size(124, 20)
        Me.txtWeight.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(303, 182)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 14)
        Me.Label3.TabIndex = 71
        Me.Label3.Text = "Remarks:"
        '
        'cboPackageType
        '
        Me.cboPackageType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPackageType.FormattingEnabled = True
        Me.cboPackageType.Location = New System.Drawing.Point(103, 4)
        Me.cboPackageType.Name = "cboPackageType"
        Me.cboPackageType.Size = New System.Drawing.Size(142, 21)
        Me.cboPackageType.Sorted = True
        Me.cboPackageType.TabIndex = 0
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(288, 6)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(66, 14)
        Me.Label12.TabIndex = 69
        Me.Label12.Text = "Warehouse:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(279, 288)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(78, 14)
        Me.Label10.TabIndex = 69
        Me.Label10.Text = "Delivery Place:"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(76, 97)
        Me.txtDescription.MaxLength = 500
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescription.Size = New System.Drawing.Size(221, 99)
        Me.txtDescription.TabIndex = 1
        '
        'txtRemarks
        '
        Me.txtRemarks.Location = New System.Drawing.Point(359, 185)
        Me.txtRemarks.MaxLength = 200
        Me.txtRemarks.Multiline = True
        Me.txtRemarks.Name = "txtRemarks"
        Me.txtRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtRemarks.Size = New System.Drawing.Size(180, 58)
        Me.txtRemarks.TabIndex = 4
        '
        'txtPlaceofDelivery
        '
        Me.txtPlaceofDelivery.Location = New System.Drawing.Point(843, 359)
        Me.txtPlaceofDelivery.Masked = MaskedTextBox.Mask.AlphabetsNumbersandSpecial
        Me.txtPlaceofDelivery.MaxLength = 80
        Me.txtPlaceofDelivery.Name = "txtPlaceofDelivery"
        Me.txtPlaceofDelivery.Size = New System.Drawing.Size(108, 20)
        Me.txtPlaceofDelivery.TabIndex = 5
        Me.txtPlaceofDelivery.Visible = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(225, 366)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 15)
        Me.Label2.TabIndex = 72
        Me.Label2.Text = "Package Status:"
        '
        'cboPackageStatus
        '
        Me.cboPackageStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboPackageStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPackageStatus.FormattingEnabled = True
        Me.cboPackageStatus.Items.AddRange(New Object() {"In Good Condition", "Tampered With", "Lost", "Delivered"})
        Me.cboPackageStatus.Location = New System.Drawing.Point(322, 363)
        Me.cboPackageStatus.Name = "cboPackageStatus"
        Me.cboPackageStatus.Size = New System.Drawing.Size(170, 22)
        Me.cboPackageStatus.TabIndex = 6
        Me.cboPackageStatus.Visible = False
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(17, 370)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 12)
        Me.Label9.TabIndex = 78
        Me.Label9.Text = "Hse Wt:"
        Me.Label9.Visible = False
        '
        'lblTotalPkgWt
        '
        Me.lblTotalPkgWt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTotalPkgWt.AutoSize = True
        Me.lblTotalPkgWt.Location = New System.Drawing.Point(121, 367)
        Me.lblTotalPkgWt.Name = "lblTotalPkgWt"
        Me.lblTotalPkgWt.Size = New System.Drawing.Size(68, 15)
        Me.lblTotalPkgWt.TabIndex = 77
        Me.lblTotalPkgWt.Text = "TotalPkgWt"
        Me.lblTotalPkgWt.Visible = False
        '
        'lblHseWt
        '
        Me.lblHseWt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblHseWt.AutoSize = True
        Me.lblHseWt.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHseWt.ForeColor = System.Drawing.Color.Red
        Me.lblHseWt.Location = New System.Drawing.Point(63, 370)
        Me.lblHseWt.Name = "lblHseWt"
        Me.lblHseWt.Size = New System.Drawing.Size(34, 12)
        Me.lblHseWt.TabIndex = 76
        Me.lblHseWt.Text = "HseWt"
        Me.lblHseWt.Visible = False
        '
        'cboClients
        '
        Me.cboClients.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClients.FormattingEnabled = True
        Me.cboClients.Location = New System.Drawing.Point(468, 12)
        Me.cboClients.Name = "cboClients"
        Me.cboClients.Size = New System.Drawing.Size(84, 22)
        Me.cboClients.Sorted = True
        Me.cboClients.TabIndex = 1
        Me.cboClients.Visible = False
        '
        'lblPackagelId
        '
        Me.lblPackagelId.AutoSize = True
        Me.lblPackagelId.Location = New System.Drawing.Point(763, 134)
        Me.lblPackagelId.Name = "lblPackagelId"
        Me.lblPackagelId.Size = New System.Drawing.Size(14, 15)
        Me.lblPackagelId.TabIndex = 80
        Me.lblPackagelId.Text = "0"
        Me.lblPackagelId.Visible = False
        '
        'lblSaveResults
        '
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(868, 104)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(165, 45)
        Me.lblSaveResults.TabIndex = 79
        '
        'pnlEntities
        '
        Me.pnlEntities.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlEntities.BackColor = System.Drawing.Color.White
        Me.pnlEntities.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlEntities.Controls.Add(Me.chkbxAllPackages)
        Me.pnlEntities.Controls.Add(Me.lblResults)
        Me.pnlEntities.Controls.Add(Me.txtSearcher)
        Me.pnlEntities.Controls.Add(Me.btnLoadAll)
        Me.pnlEntities.Controls.Add(Me.lvResults)
        Me.pnlEntities.Location = New System.Drawing.Point(7, 103)
        Me.pnlEntities.Name = "pnlEntities"
        Me.pnlEntities.Size = New System.Drawing.Size(489, 254)
        Me.pnlEntities.TabIndex = 0
        '
        'chkbxAllPackages
        '
        Me.chkbxAllPackages.AutoSize = True
        Me.chkbxAllPackages.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkbxAllPackages.Location = New System.Drawing.Point(3, 26)
        Me.chkbxAllPackages.Name = "chkbxAllPackages"
        Me.chkbxAllPackages.Size = New System.Drawing.Size(88, 18)
        Me.chkbxAllPackages.TabIndex = 12
        Me.chkbxAllPackages.Text = "All Packages"
        Me.chkbxAllPackages.UseVisualStyleBackColor = True
        '
        'lblResults
        '
        Me.lblResults.BackColor = System.Drawing.Color.Transparent
        Me.lblResults.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblResults.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResults.ForeColor = System.Drawing.Color.Red
        Me.lblResults.Location = New System.Drawing.Point(334, 2)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(98, 35)
        Me.lblResults.TabIndex = 11
        Me.lblResults.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSearcher
        '
        Me.txtSearcher.Location = New System.Drawing.Point(3, 1)
        Me.txtSearcher.Name = "txtSearcher"
        Me.txtSearcher.Size = New System.Drawing.Size(253, 21)
        Me.txtSearcher.TabIndex = 0
        '
        'btnLoadAll
        '
        Me.btnLoadAll.Draw3DButton = False
        Me.btnLoadAll.DropDownMenu = Nothing
        Me.btnLoadAll.ForeColor = System.Drawing.Color.Blue
        Me.btnLoadAll.Location = New System.Drawing.Point(262, 3)
        Me.btnLoadAll.Name = "btnLoadAll"
        Me.btnLoadAll.Size = New System.Drawing.Size(52, 20)
        Me.btnLoadAll.TabIndex = 1
        Me.btnLoadAll.Text = "Search"
        Me.btnLoadAll.UseVisualStyleBackColor = True
        '
        'lvResults
        '
        Me.lvResults.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvResults.BackColor = System.Drawing.Color.White
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader8, Me.ColumnHeader2, Me.ColumnHeader9})
        Me.lvResults.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvResults.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(3, 45)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(481, 199)
        Me.lvResults.TabIndex = 0
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Pkg. Serial No."
        Me.ColumnHeader1.Width = 86
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Package Type"
        Me.ColumnHeader8.Width = 90
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Package Description"
        Me.ColumnHeader2.Width = 175
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Status"
        Me.ColumnHeader9.Width = 98
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddItemsToolStripMenuItem, Me.PackageItemsCollectedToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(204, 48)
        '
        'AddItemsToolStripMenuItem
        '
        Me.AddItemsToolStripMenuItem.Name = "AddItemsToolStripMenuItem"
        Me.AddItemsToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.AddItemsToolStripMenuItem.Text = "Add Items"
        '
        'PackageItemsCollectedToolStripMenuItem
        '
        Me.PackageItemsCollectedToolStripMenuItem.Name = "PackageItemsCollectedToolStripMenuItem"
        Me.PackageItemsCollectedToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.PackageItemsCollectedToolStripMenuItem.Text = "Package Items Collected"
        '
        'btnDeletePackage
        '
        Me.btnDeletePackage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDeletePackage.BackColor = System.Drawing.Color.Transparent
        Me.btnDeletePackage.Enabled = False
        Me.btnDeletePackage.Image = Nothing
        Me.btnDeletePackage.Location = New System.Drawing.Point(604, 359)
        Me.btnDeletePackage.Name = "btnDeletePackage"
        Me.btnDeletePackage.Size = New System.Drawing.Size(69, 29)
        Me.btnDeletePackage.TabIndex = 4
        Me.btnDeletePackage.Text = "&Delete"
        Me.btnDeletePackage.UseVisualStyleBackColor = True
        '
        'btnAddPackage
        '
        Me.btnAddPackage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddPackage.BackColor = System.Drawing.Color.Transparent
        Me.btnAddPackage.Image = Nothing
        Me.btnAddPackage.Location = New System.Drawing.Point(501, 359)
        Me.btnAddPackage.Name = "btnAddPackage"
        Me.btnAddPackage.Size = New System.Drawing.Size(97, 29)
        Me.btnAddPackage.TabIndex = 3
        Me.btnAddPackage.Text = "&Add Package"
        Me.btnAddPackage.UseVisualStyleBackColor = True
        '
        'lvItems
        '
        Me.lvItems.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lvItems.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader7})
        Me.lvItems.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvItems.FullRowSelect = True
        Me.lvItems.GridLines = True
        Me.lvItems.Location = New System.Drawing.Point(957, 319)
        Me.lvItems.Name = "lvItems"
        Me.lvItems.Size = New System.Drawing.Size(294, 122)
        Me.lvItems.TabIndex = 84
        Me.lvItems.UseCompatibleStateImageBehavior = False
        Me.lvItems.View = System.Windows.Forms.View.Details
        Me.lvItems.Visible = False
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Name"
        Me.ColumnHeader3.Width = 96
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Description"
        Me.ColumnHeader4.Width = 204
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Quantity"
        Me.ColumnHeader5.Width = 58
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Item Category"
        Me.ColumnHeader7.Width = 155
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.lnkClientPackageReceipt)
        Me.GroupBox1.Controls.Add(Me.pnlWarehouse)
        Me.GroupBox1.Controls.Add(Me.btnBulkItems)
        Me.GroupBox1.Controls.Add(Me.BindingNavigator)
        Me.GroupBox1.Controls.Add(Me.lblSaveResults)
        Me.GroupBox1.Controls.Add(Me.dgvItems)
        Me.GroupBox1.Controls.Add(Me.lblVehicleCat)
        Me.GroupBox1.Controls.Add(Me.lblItemId)
        Me.GroupBox1.Controls.Add(Me.pnlItemBtns)
        Me.GroupBox1.Controls.Add(Me.lblNoItems)
        Me.GroupBox1.Controls.Add(Me.cboClients)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.lblPackagelId)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(7, 399)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1044, 157)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Package Items and category"
        '
        'lnkClientPackageReceipt
        '
        Me.lnkClientPackageReceipt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkClientPackageReceipt.AutoSize = True
        Me.lnkClientPackageReceipt.Location = New System.Drawing.Point(891, 22)
        Me.lnkClientPackageReceipt.Name = "lnkClientPackageReceipt"
        Me.lnkClientPackageReceipt.Size = New System.Drawing.Size(135, 15)
        Me.lnkClientPackageReceipt.TabIndex = 95
        Me.lnkClientPackageReceipt.TabStop = True
        Me.lnkClientPackageReceipt.Text = "Client Package Receipt"
        '
        'pnlWarehouse
        '
        Me.pnlWarehouse.Controls.Add(Me.lnkInvoice)
        Me.pnlWarehouse.Controls.Add(Me.lnkOutgoingpkgs)
        Me.pnlWarehouse.Location = New System.Drawing.Point(872, 60)
        Me.pnlWarehouse.Name = "pnlWarehouse"
        Me.pnlWarehouse.Size = New System.Drawing.Size(160, 38)
        Me.pnlWarehouse.TabIndex = 94
        Me.pnlWarehouse.Visible = False
        '
        'lnkInvoice
        '
        Me.lnkInvoice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkInvoice.AutoSize = True
        Me.lnkInvoice.Location = New System.Drawing.Point(67, 5)
        Me.lnkInvoice.Name = "lnkInvoice"
        Me.lnkInvoice.Size = New System.Drawing.Size(45, 15)
        Me.lnkInvoice.TabIndex = 92
        Me.lnkInvoice.TabStop = True
        Me.lnkInvoice.Text = "Invoice"
        '
        'lnkOutgoingpkgs
        '
        Me.lnkOutgoingpkgs.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkOutgoingpkgs.AutoSize = True
        Me.lnkOutgoingpkgs.Location = New System.Drawing.Point(30, 19)
        Me.lnkOutgoingpkgs.Name = "lnkOutgoingpkgs"
        Me.lnkOutgoingpkgs.Size = New System.Drawing.Size(88, 15)
        Me.lnkOutgoingpkgs.TabIndex = 93
        Me.lnkOutgoingpkgs.TabStop = True
        Me.lnkOutgoingpkgs.Text = "Outgoing Pkgs"
        '
        'btnBulkItems
        '
        Me.btnBulkItems.Location = New System.Drawing.Point(573, 10)
        Me.btnBulkItems.Name = "btnBulkItems"
        Me.btnBulkItems.Size = New System.Drawing.Size(93, 30)
        Me.btnBulkItems.TabIndex = 3
        Me.btnBulkItems.Text = "Bulk Items..."
        Me.btnBulkItems.UseVisualStyleBackColor = True
        Me.btnBulkItems.Visible = False
        '
        'BindingNavigator
        '
        Me.BindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindingNavigator.BindingSource = Me.BindingSource1
        Me.BindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindingNavigator.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.SaveToolStripButton, Me.toolStripSeparator, Me.toolStripSeparator1})
        Me.BindingNavigator.Location = New System.Drawing.Point(2, 19)
        Me.BindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator.Name = "BindingNavigator"
        Me.BindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator.Size = New System.Drawing.Size(290, 25)
        Me.BindingNavigator.TabIndex = 93
        Me.BindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton.Text = "&Save"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'dgvItems
        '
        Me.dgvItems.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvItems.Location = New System.Drawing.Point(1, 46)
        Me.dgvItems.Name = "dgvItems"
        Me.dgvItems.Size = New System.Drawing.Size(665, 103)
        Me.dgvItems.TabIndex = 92
        '
        'lblVehicleCat
        '
        Me.lblVehicleCat.AutoSize = True
        Me.lblVehicleCat.Location = New System.Drawing.Point(672, 122)
        Me.lblVehicleCat.Name = "lblVehicleCat"
        Me.lblVehicleCat.Size = New System.Drawing.Size(45, 15)
        Me.lblVehicleCat.TabIndex = 91
        Me.lblVehicleCat.Text = "vehCat"
        Me.lblVehicleCat.Visible = False
        '
        'lblItemId
        '
        Me.lblItemId.AutoSize = True
        Me.lblItemId.Location = New System.Drawing.Point(672, 134)
        Me.lblItemId.Name = "lblItemId"
        Me.lblItemId.Size = New System.Drawing.Size(43, 15)
        Me.lblItemId.TabIndex = 90
        Me.lblItemId.Text = "ItemID"
        Me.lblItemId.Visible = False
        '
        'pnlItemBtns
        '
        Me.pnlItemBtns.Controls.Add(Me.btnItemAdd)
        Me.pnlItemBtns.Controls.Add(Me.btnVehicleDetails)
        Me.pnlItemBtns.Controls.Add(Me.btnItemDelete)
        Me.pnlItemBtns.Enabled = False
        Me.pnlItemBtns.Location = New System.Drawing.Point(757, 19)
        Me.pnlItemBtns.Name = "pnlItemBtns"
        Me.pnlItemBtns.Size = New System.Drawing.Size(105, 130)
        Me.pnlItemBtns.TabIndex = 89
        '
        'btnItemAdd
        '
        Me.btnItemAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnItemAdd.Enabled = False
        Me.btnItemAdd.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnItemAdd.ForeColor = System.Drawing.Color.Red
        Me.btnItemAdd.Image = Nothing
        Me.btnItemAdd.Location = New System.Drawing.Point(3, 6)
        Me.btnItemAdd.Name = "btnItemAdd"
        Me.btnItemAdd.Size = New System.Drawing.Size(69, 38)
        Me.btnItemAdd.TabIndex = 0
        Me.btnItemAdd.Text = "&Items..."
        Me.btnItemAdd.UseVisualStyleBackColor = True
        '
        'btnVehicleDetails
        '
        Me.btnVehicleDetails.BackColor = System.Drawing.Color.Transparent
        Me.btnVehicleDetails.Enabled = False
        Me.btnVehicleDetails.Image = Nothing
        Me.btnVehicleDetails.Location = New System.Drawing.Point(3, 85)
        Me.btnVehicleDetails.Name = "btnVehicleDetails"
        Me.btnVehicleDetails.Size = New System.Drawing.Size(93, 29)
        Me.btnVehicleDetails.TabIndex = 2
        Me.btnVehicleDetails.Text = "&Vehicle Details"
        Me.btnVehicleDetails.UseVisualStyleBackColor = True
        '
        'btnItemDelete
        '
        Me.btnItemDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnItemDelete.Enabled = False
        Me.btnItemDelete.Image = Nothing
        Me.btnItemDelete.Location = New System.Drawing.Point(3, 50)
        Me.btnItemDelete.Name = "btnItemDelete"
        Me.btnItemDelete.Size = New System.Drawing.Size(93, 29)
        Me.btnItemDelete.TabIndex = 1
        Me.btnItemDelete.Text = "&Delete Item"
        Me.btnItemDelete.UseVisualStyleBackColor = True
        '
        'lblNoItems
        '
        Me.lblNoItems.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblNoItems.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoItems.Location = New System.Drawing.Point(675, 46)
        Me.lblNoItems.Name = "lblNoItems"
        Me.lblNoItems.Size = New System.Drawing.Size(76, 72)
        Me.lblNoItems.TabIndex = 88
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(722, 134)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 15)
        Me.Label4.TabIndex = 80
        Me.Label4.Text = "PkgId"
        Me.Label4.Visible = False
        '
        'lnkWarehouseReceipt
        '
        Me.lnkWarehouseReceipt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkWarehouseReceipt.AutoSize = True
        Me.lnkWarehouseReceipt.Location = New System.Drawing.Point(901, 366)
        Me.lnkWarehouseReceipt.Name = "lnkWarehouseReceipt"
        Me.lnkWarehouseReceipt.Size = New System.Drawing.Size(123, 15)
        Me.lnkWarehouseReceipt.TabIndex = 91
        Me.lnkWarehouseReceipt.TabStop = True
        Me.lnkWarehouseReceipt.Text = "Package Receipt Tag"
        '
        'Worker
        '
        Me.Worker.Interval = 2500
        '
        'Timer1
        '
        Me.Timer1.Interval = 2000
        '
        'Timer2
        '
        Me.Timer2.Interval = 2500
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.lnkWarehouseReceipt)
        Me.GroupBox2.Controls.Add(Me.btnMultiPackages)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.lblBL)
        Me.GroupBox2.Controls.Add(Me.pnlNewBL)
        Me.GroupBox2.Controls.Add(Me.txtConsignee)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.lblHseWt)
        Me.GroupBox2.Controls.Add(Me.pnlMain)
        Me.GroupBox2.Controls.Add(Me.lblTotalPkgWt)
        Me.GroupBox2.Controls.Add(Me.pnlEntities)
        Me.GroupBox2.Controls.Add(Me.cboPackageStatus)
        Me.GroupBox2.Controls.Add(Me.btnDeletePackage)
        Me.GroupBox2.Controls.Add(Me.btnAddPackage)
        Me.GroupBox2.Controls.Add(Me.btnExit)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(0, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1083, 391)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Package Details"
        '
        'btnMultiPackages
        '
        Me.btnMultiPackages.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnMultiPackages.BackColor = System.Drawing.Color.Transparent
        Me.btnMultiPackages.Image = Nothing
        Me.btnMultiPackages.Location = New System.Drawing.Point(776, 360)
        Me.btnMultiPackages.Name = "btnMultiPackages"
        Me.btnMultiPackages.Size = New System.Drawing.Size(109, 29)
        Me.btnMultiPackages.TabIndex = 94
        Me.btnMultiPackages.Text = "&Multi Packages..."
        Me.btnMultiPackages.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Red
        Me.Label24.Location = New System.Drawing.Point(857, 17)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(49, 15)
        Me.Label24.TabIndex = 84
        Me.Label24.Text = "Job No:"
        '
        'lblBL
        '
        Me.lblBL.AutoSize = True
        Me.lblBL.ForeColor = System.Drawing.Color.Red
        Me.lblBL.Location = New System.Drawing.Point(912, 17)
        Me.lblBL.Name = "lblBL"
        Me.lblBL.Size = New System.Drawing.Size(10, 15)
        Me.lblBL.TabIndex = 84
        Me.lblBL.Text = "."
        '
        'pnlNewBL
        '
        Me.pnlNewBL.Controls.Add(Me.Label17)
        Me.pnlNewBL.Controls.Add(Me.cboHseBL)
        Me.pnlNewBL.Controls.Add(Me.lnkDelivered1)
        Me.pnlNewBL.Controls.Add(Me.lblNotFound)
        Me.pnlNewBL.Controls.Add(Me.btnBLOK)
        Me.pnlNewBL.Controls.Add(Me.KryptonLabel1)
        Me.pnlNewBL.Controls.Add(Me.txtBL)
        Me.pnlNewBL.Location = New System.Drawing.Point(8, 20)
        Me.pnlNewBL.Name = "pnlNewBL"
        Me.pnlNewBL.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.pnlNewBL.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.pnlNewBL.Size = New System.Drawing.Size(489, 79)
        Me.pnlNewBL.TabIndex = 83
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 32)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(256, 14)
        Me.Label17.TabIndex = 109
        Me.Label17.Text = "Select Client to List Clients Packages in Warehouse:"
        '
        'cboHseBL
        '
        Me.cboHseBL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHseBL.FormattingEnabled = True
        Me.cboHseBL.Location = New System.Drawing.Point(9, 51)
        Me.cboHseBL.Name = "cboHseBL"
        Me.cboHseBL.Size = New System.Drawing.Size(351, 22)
        Me.cboHseBL.Sorted = True
        Me.cboHseBL.TabIndex = 108
        '
        'lnkDelivered1
        '
        Me.lnkDelivered1.Location = New System.Drawing.Point(395, 7)
        Me.lnkDelivered1.Name = "lnkDelivered1"
        Me.lnkDelivered1.Size = New System.Drawing.Size(78, 19)
        Me.lnkDelivered1.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDelivered1.TabIndex = 4
        Me.lnkDelivered1.Values.Text = "New Client"
        '
        'lblNotFound
        '
        Me.lblNotFound.Location = New System.Drawing.Point(366, 49)
        Me.lblNotFound.Name = "lblNotFound"
        Me.lblNotFound.Size = New System.Drawing.Size(14, 18)
        Me.lblNotFound.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblNotFound.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotFound.TabIndex = 3
        Me.lblNotFound.Values.Text = "."
        '
        'btnBLOK
        '
        Me.btnBLOK.Location = New System.Drawing.Point(280, 7)
        Me.btnBLOK.Name = "btnBLOK"
        Me.btnBLOK.Size = New System.Drawing.Size(50, 25)
        Me.btnBLOK.TabIndex = 2
        Me.btnBLOK.Values.Text = "&OK"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(9, 7)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(79, 20)
        Me.KryptonLabel1.TabIndex = 1
        Me.KryptonLabel1.Values.Text = "BL / Job No.:"
        '
        'txtBL
        '
        Me.txtBL.Location = New System.Drawing.Point(95, 7)
        Me.txtBL.Name = "txtBL"
        Me.txtBL.Size = New System.Drawing.Size(170, 20)
        Me.txtBL.TabIndex = 0
        '
        'txtConsignee
        '
        Me.txtConsignee.BackColor = System.Drawing.Color.White
        Me.txtConsignee.Location = New System.Drawing.Point(547, 11)
        Me.txtConsignee.Multiline = True
        Me.txtConsignee.Name = "txtConsignee"
        Me.txtConsignee.ReadOnly = True
        Me.txtConsignee.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtConsignee.Size = New System.Drawing.Size(289, 24)
        Me.txtConsignee.TabIndex = 76
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(499, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(42, 15)
        Me.Label8.TabIndex = 81
        Me.Label8.Text = "Client:"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.tsNoOfPackages, Me.ToolStripStatusLabel2, Me.ToolStripStatusLabel3, Me.stlblTotalNoPkgs})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 561)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1083, 22)
        Me.StatusStrip1.TabIndex = 90
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(163, 17)
        Me.ToolStripStatusLabel1.Text = "Number of Distinct Packages:"
        '
        'tsNoOfPackages
        '
        Me.tsNoOfPackages.BackColor = System.Drawing.Color.Transparent
        Me.tsNoOfPackages.Name = "tsNoOfPackages"
        Me.tsNoOfPackages.Size = New System.Drawing.Size(13, 17)
        Me.tsNoOfPackages.Text = "0"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel2.Text = " |"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(101, 17)
        Me.ToolStripStatusLabel3.Text = "Total No of Pkgs: "
        '
        'stlblTotalNoPkgs
        '
        Me.stlblTotalNoPkgs.BackColor = System.Drawing.Color.Transparent
        Me.stlblTotalNoPkgs.Name = "stlblTotalNoPkgs"
        Me.stlblTotalNoPkgs.Size = New System.Drawing.Size(13, 17)
        Me.stlblTotalNoPkgs.Text = "0"
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'AddPackage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1083, 583)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lblNorraRixId)
        Me.Controls.Add(Me.lvItems)
        Me.Controls.Add(Me.txtPlaceofDelivery)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "AddPackage"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ocean House Packages"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.nudNoOfPkgs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlEntities.ResumeLayout(False)
        Me.pnlEntities.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlWarehouse.ResumeLayout(False)
        Me.pnlWarehouse.PerformLayout()
        CType(Me.BindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator.ResumeLayout(False)
        Me.BindingNavigator.PerformLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlItemBtns.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.pnlNewBL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNewBL.ResumeLayout(False)
        Me.pnlNewBL.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
