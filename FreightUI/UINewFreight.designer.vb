Partial Class UINewFreight
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UINewFreight))
        Me.nudUnits = New System.Windows.Forms.NumericUpDown()
        Me.cboContainerType = New Stimulsoft.Controls.StiComboBox()
        Me.nudNoOfPkgs = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.cboPackageType = New Stimulsoft.Controls.StiComboBox()
        Me.btnShippineline = New System.Windows.Forms.Button()
        Me.cboShippingLine = New Stimulsoft.Controls.StiComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.btnForwarder = New System.Windows.Forms.Button()
        Me.cboLoadingForwarder = New Stimulsoft.Controls.StiComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblJobNumber = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.chkboxImport = New System.Windows.Forms.CheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.Worker = New System.Windows.Forms.Timer(Me.components)
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cboPortOfDischarge = New Stimulsoft.Controls.StiComboBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtBillLading = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.cboCategories = New Stimulsoft.Controls.StiComboBox()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.btnAddConsignee = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cboConsignee = New Stimulsoft.Controls.StiComboBox()
        Me.txtContainerNo = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtBookNo = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboPortOfLoading = New Stimulsoft.Controls.StiComboBox()
        Me.cboVessel = New Stimulsoft.Controls.StiComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.pnlEntities = New System.Windows.Forms.Panel()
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSearchContainerNo = New System.Windows.Forms.TextBox()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.btnSearch1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvHouse = New System.Windows.Forms.ListView()
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnExit = New Stimulsoft.Controls.StiButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.btnDelete = New Stimulsoft.Controls.StiButton()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.chkbxTempJob = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.txtBoxFileNo = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnVessel = New System.Windows.Forms.Button()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtVolume = New MaskedTextBox.MaskedTextBox()
        Me.txtGrossWeight = New MaskedTextBox.MaskedTextBox()
        Me.lvPackage = New System.Windows.Forms.ListView()
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnAddPkg = New System.Windows.Forms.Button()
        Me.btnLoadingPort = New System.Windows.Forms.Button()
        Me.dtpDateReceived = New ComponentFactory.Krypton.Toolkit.KryptonDateTimePicker()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpETA = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrSearcher = New System.Windows.Forms.Timer(Me.components)
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtWeight = New MaskedTextBox.MaskedTextBox()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.nudUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudNoOfPkgs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlEntities.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.cboDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'nudUnits
        '
        Me.nudUnits.Location = New System.Drawing.Point(442, 206)
        Me.nudUnits.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.nudUnits.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudUnits.Name = "nudUnits"
        Me.nudUnits.Size = New System.Drawing.Size(57, 20)
        Me.nudUnits.TabIndex = 13
        Me.nudUnits.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cboContainerType
        '
        Me.cboContainerType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboContainerType.FormattingEnabled = True
        Me.cboContainerType.Location = New System.Drawing.Point(287, 206)
        Me.cboContainerType.Name = "cboContainerType"
        Me.cboContainerType.Size = New System.Drawing.Size(149, 21)
        Me.cboContainerType.Sorted = True
        Me.cboContainerType.TabIndex = 12
        '
        'nudNoOfPkgs
        '
        Me.nudNoOfPkgs.Location = New System.Drawing.Point(356, 334)
        Me.nudNoOfPkgs.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudNoOfPkgs.Name = "nudNoOfPkgs"
        Me.nudNoOfPkgs.Size = New System.Drawing.Size(105, 20)
        Me.nudNoOfPkgs.TabIndex = 22
        Me.nudNoOfPkgs.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(282, 336)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(68, 13)
        Me.Label25.TabIndex = 148
        Me.Label25.Text = "No. Of Pkgs:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(282, 292)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(80, 13)
        Me.Label34.TabIndex = 146
        Me.Label34.Text = "Package Type:"
        '
        'cboPackageType
        '
        Me.cboPackageType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboPackageType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPackageType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPackageType.FormattingEnabled = True
        Me.cboPackageType.Location = New System.Drawing.Point(285, 308)
        Me.cboPackageType.Name = "cboPackageType"
        Me.cboPackageType.Size = New System.Drawing.Size(176, 21)
        Me.cboPackageType.TabIndex = 20
        '
        'btnShippineline
        '
        Me.btnShippineline.Location = New System.Drawing.Point(350, 133)
        Me.btnShippineline.Name = "btnShippineline"
        Me.btnShippineline.Size = New System.Drawing.Size(25, 23)
        Me.btnShippineline.TabIndex = 144
        Me.btnShippineline.Text = "+"
        Me.btnShippineline.UseVisualStyleBackColor = True
        '
        'cboShippingLine
        '
        Me.cboShippingLine.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboShippingLine.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboShippingLine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShippingLine.FormattingEnabled = True
        Me.cboShippingLine.Location = New System.Drawing.Point(87, 133)
        Me.cboShippingLine.Name = "cboShippingLine"
        Me.cboShippingLine.Size = New System.Drawing.Size(257, 21)
        Me.cboShippingLine.Sorted = True
        Me.cboShippingLine.TabIndex = 7
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(6, 133)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(74, 13)
        Me.Label8.TabIndex = 143
        Me.Label8.Text = "Shipping Line:"
        '
        'btnForwarder
        '
        Me.btnForwarder.Location = New System.Drawing.Point(350, 100)
        Me.btnForwarder.Name = "btnForwarder"
        Me.btnForwarder.Size = New System.Drawing.Size(26, 21)
        Me.btnForwarder.TabIndex = 141
        Me.btnForwarder.Text = "+"
        Me.btnForwarder.UseVisualStyleBackColor = True
        '
        'cboLoadingForwarder
        '
        Me.cboLoadingForwarder.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboLoadingForwarder.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboLoadingForwarder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLoadingForwarder.FormattingEnabled = True
        Me.cboLoadingForwarder.Location = New System.Drawing.Point(87, 100)
        Me.cboLoadingForwarder.Name = "cboLoadingForwarder"
        Me.cboLoadingForwarder.Size = New System.Drawing.Size(257, 21)
        Me.cboLoadingForwarder.Sorted = True
        Me.cboLoadingForwarder.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(4, 100)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 13)
        Me.Label7.TabIndex = 139
        Me.Label7.Text = "Origin Shipper:"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.Panel1)
        Me.KryptonPanel1.Controls.Add(Me.lblSaveResults)
        Me.KryptonPanel1.Controls.Add(Me.chkboxImport)
        Me.KryptonPanel1.Controls.Add(Me.Label27)
        Me.KryptonPanel1.Controls.Add(Me.lblResults)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonPanel1.Size = New System.Drawing.Size(967, 43)
        Me.KryptonPanel1.TabIndex = 138
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblJobNumber)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Location = New System.Drawing.Point(257, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(166, 38)
        Me.Panel1.TabIndex = 161
        '
        'lblJobNumber
        '
        Me.lblJobNumber.AutoSize = True
        Me.lblJobNumber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJobNumber.ForeColor = System.Drawing.Color.Red
        Me.lblJobNumber.Location = New System.Drawing.Point(55, 11)
        Me.lblJobNumber.Name = "lblJobNumber"
        Me.lblJobNumber.Size = New System.Drawing.Size(10, 15)
        Me.lblJobNumber.TabIndex = 174
        Me.lblJobNumber.Text = "."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(6, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 15)
        Me.Label5.TabIndex = 174
        Me.Label5.Text = "Job #:"
        '
        'lblSaveResults
        '
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(712, 2)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(250, 37)
        Me.lblSaveResults.TabIndex = 160
        Me.lblSaveResults.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkboxImport
        '
        Me.chkboxImport.AutoSize = True
        Me.chkboxImport.BackColor = System.Drawing.Color.Transparent
        Me.chkboxImport.Checked = True
        Me.chkboxImport.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkboxImport.Location = New System.Drawing.Point(12, 12)
        Me.chkboxImport.Name = "chkboxImport"
        Me.chkboxImport.Size = New System.Drawing.Size(55, 17)
        Me.chkboxImport.TabIndex = 106
        Me.chkboxImport.Text = "Import"
        Me.chkboxImport.UseVisualStyleBackColor = False
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label27.Location = New System.Drawing.Point(73, 3)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(173, 34)
        Me.Label27.TabIndex = 107
        Me.Label27.Text = "Freight Forwarding Entry"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblResults
        '
        Me.lblResults.BackColor = System.Drawing.Color.Transparent
        Me.lblResults.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResults.ForeColor = System.Drawing.Color.Red
        Me.lblResults.Location = New System.Drawing.Point(430, 5)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(276, 37)
        Me.lblResults.TabIndex = 137
        '
        'Worker
        '
        Me.Worker.Interval = 3000
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(247, 209)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(34, 13)
        Me.Label29.TabIndex = 150
        Me.Label29.Text = "Type:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(247, 239)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(92, 13)
        Me.Label15.TabIndex = 136
        Me.Label15.Text = "Port of Discharge:"
        '
        'cboPortOfDischarge
        '
        Me.cboPortOfDischarge.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPortOfDischarge.FormattingEnabled = True
        Me.cboPortOfDischarge.Location = New System.Drawing.Point(345, 236)
        Me.cboPortOfDischarge.Name = "cboPortOfDischarge"
        Me.cboPortOfDischarge.Size = New System.Drawing.Size(135, 21)
        Me.cboPortOfDischarge.Sorted = True
        Me.cboPortOfDischarge.TabIndex = 15
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(36, 295)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(63, 13)
        Me.Label33.TabIndex = 135
        Me.Label33.Text = "Description:"
        '
        'txtBillLading
        '
        Me.txtBillLading.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBillLading.Location = New System.Drawing.Point(105, 67)
        Me.txtBillLading.MaxLength = 50
        Me.txtBillLading.Name = "txtBillLading"
        Me.txtBillLading.Size = New System.Drawing.Size(135, 20)
        Me.txtBillLading.TabIndex = 4
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(50, 67)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 13)
        Me.Label11.TabIndex = 134
        Me.Label11.Text = "B/L No.:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(404, 435)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(75, 13)
        Me.Label36.TabIndex = 133
        Me.Label36.Text = "Item Category:"
        '
        'cboCategories
        '
        Me.cboCategories.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCategories.FormattingEnabled = True
        Me.cboCategories.Items.AddRange(New Object() {"COMMERCIAL", "NON COMMERCIAL"})
        Me.cboCategories.Location = New System.Drawing.Point(485, 431)
        Me.cboCategories.Name = "cboCategories"
        Me.cboCategories.Size = New System.Drawing.Size(109, 21)
        Me.cboCategories.TabIndex = 128
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(105, 292)
        Me.txtDescription.MaxLength = 500
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescription.Size = New System.Drawing.Size(171, 57)
        Me.txtDescription.TabIndex = 19
        '
        'btnAddConsignee
        '
        Me.btnAddConsignee.Location = New System.Drawing.Point(477, 261)
        Me.btnAddConsignee.Name = "btnAddConsignee"
        Me.btnAddConsignee.Size = New System.Drawing.Size(22, 23)
        Me.btnAddConsignee.TabIndex = 18
        Me.btnAddConsignee.Text = "+"
        Me.btnAddConsignee.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(4, 206)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(95, 13)
        Me.Label28.TabIndex = 131
        Me.Label28.Text = "Container Number:"
        '
        'cboConsignee
        '
        Me.cboConsignee.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboConsignee.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboConsignee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboConsignee.FormattingEnabled = True
        Me.cboConsignee.Location = New System.Drawing.Point(105, 263)
        Me.cboConsignee.Name = "cboConsignee"
        Me.cboConsignee.Size = New System.Drawing.Size(356, 21)
        Me.cboConsignee.Sorted = True
        Me.cboConsignee.TabIndex = 17
        '
        'txtContainerNo
        '
        Me.txtContainerNo.Location = New System.Drawing.Point(105, 206)
        Me.txtContainerNo.MaxLength = 30
        Me.txtContainerNo.Name = "txtContainerNo"
        Me.txtContainerNo.Size = New System.Drawing.Size(136, 20)
        Me.txtContainerNo.TabIndex = 11
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(39, 266)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 13)
        Me.Label22.TabIndex = 132
        Me.Label22.Text = "Consignee:"
        '
        'txtBookNo
        '
        Me.txtBookNo.Location = New System.Drawing.Point(105, 37)
        Me.txtBookNo.MaxLength = 50
        Me.txtBookNo.Name = "txtBookNo"
        Me.txtBookNo.Size = New System.Drawing.Size(134, 20)
        Me.txtBookNo.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(8, 39)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 13)
        Me.Label4.TabIndex = 154
        Me.Label4.Text = "Booking / File No:"
        '
        'cboPortOfLoading
        '
        Me.cboPortOfLoading.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboPortOfLoading.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPortOfLoading.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPortOfLoading.FormattingEnabled = True
        Me.cboPortOfLoading.Location = New System.Drawing.Point(105, 233)
        Me.cboPortOfLoading.Name = "cboPortOfLoading"
        Me.cboPortOfLoading.Size = New System.Drawing.Size(135, 21)
        Me.cboPortOfLoading.Sorted = True
        Me.cboPortOfLoading.TabIndex = 14
        '
        'cboVessel
        '
        Me.cboVessel.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboVessel.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboVessel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVessel.FormattingEnabled = True
        Me.cboVessel.Location = New System.Drawing.Point(105, 170)
        Me.cboVessel.Name = "cboVessel"
        Me.cboVessel.Size = New System.Drawing.Size(160, 21)
        Me.cboVessel.Sorted = True
        Me.cboVessel.TabIndex = 8
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(30, 173)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 13)
        Me.Label13.TabIndex = 156
        Me.Label13.Text = "Vessel Name:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(21, 233)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(82, 13)
        Me.Label17.TabIndex = 157
        Me.Label17.Text = "Port of Loading:"
        '
        'pnlEntities
        '
        Me.pnlEntities.BackColor = System.Drawing.Color.AliceBlue
        Me.pnlEntities.Controls.Add(Me.GroupBox1)
        Me.pnlEntities.Controls.Add(Me.Label2)
        Me.pnlEntities.Controls.Add(Me.Label1)
        Me.pnlEntities.Controls.Add(Me.txtSearchContainerNo)
        Me.pnlEntities.Controls.Add(Me.txtSearch)
        Me.pnlEntities.Controls.Add(Me.btnSearch1)
        Me.pnlEntities.Controls.Add(Me.lvResults)
        Me.pnlEntities.Location = New System.Drawing.Point(555, 45)
        Me.pnlEntities.Name = "pnlEntities"
        Me.pnlEntities.Size = New System.Drawing.Size(407, 371)
        Me.pnlEntities.TabIndex = 4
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
        Me.GroupBox1.Location = New System.Drawing.Point(4, 70)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(400, 73)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Entry Date and ETA"
        '
        'rbEntryDate
        '
        Me.rbEntryDate.Location = New System.Drawing.Point(65, 11)
        Me.rbEntryDate.Name = "rbEntryDate"
        Me.rbEntryDate.Size = New System.Drawing.Size(76, 19)
        Me.rbEntryDate.TabIndex = 2
        Me.rbEntryDate.Values.Text = "Entry Date"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(180, 36)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(26, 19)
        Me.KryptonLabel2.TabIndex = 5
        Me.KryptonLabel2.Values.Text = "To:"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(167, 11)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(39, 19)
        Me.KryptonLabel1.TabIndex = 5
        Me.KryptonLabel1.Values.Text = "From:"
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(345, 11)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(50, 50)
        Me.btnRefresh.TabIndex = 2
        Me.btnRefresh.Values.Text = "Refresh"
        '
        'cboDate
        '
        Me.cboDate.DropBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundList
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.DropDownWidth = 113
        Me.cboDate.InputControlStyle = ComponentFactory.Krypton.Toolkit.InputControlStyle.Ribbon
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "Next month", "Next two months", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(5, 49)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(154, 21)
        Me.cboDate.TabIndex = 3
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(212, 11)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(127, 20)
        Me.dtpFrom.TabIndex = 0
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(212, 37)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(127, 20)
        Me.dtpTo.TabIndex = 1
        '
        'rbETA
        '
        Me.rbETA.Checked = True
        Me.rbETA.Location = New System.Drawing.Point(5, 11)
        Me.rbETA.Name = "rbETA"
        Me.rbETA.Size = New System.Drawing.Size(42, 19)
        Me.rbETA.TabIndex = 0
        Me.rbETA.Values.Text = "ETA"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(0, 31)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(42, 19)
        Me.KryptonLabel3.TabIndex = 5
        Me.KryptonLabel3.Values.Text = "Dates:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(29, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 14)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Container No:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(23, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 14)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Document No.:"
        '
        'txtSearchContainerNo
        '
        Me.txtSearchContainerNo.Location = New System.Drawing.Point(107, 33)
        Me.txtSearchContainerNo.Name = "txtSearchContainerNo"
        Me.txtSearchContainerNo.Size = New System.Drawing.Size(175, 20)
        Me.txtSearchContainerNo.TabIndex = 1
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(106, 9)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(176, 20)
        Me.txtSearch.TabIndex = 0
        '
        'btnSearch1
        '
        Me.btnSearch1.Enabled = False
        Me.btnSearch1.Location = New System.Drawing.Point(301, 9)
        Me.btnSearch1.Name = "btnSearch1"
        Me.btnSearch1.Size = New System.Drawing.Size(83, 44)
        Me.btnSearch1.TabIndex = 2
        Me.btnSearch1.Values.Text = "Search"
        '
        'lvResults
        '
        Me.lvResults.BackColor = System.Drawing.Color.White
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(3, 153)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(396, 206)
        Me.lvResults.TabIndex = 3
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Doc. Number"
        Me.ColumnHeader1.Width = 87
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Bill of Lading"
        Me.ColumnHeader2.Width = 110
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Client Name"
        Me.ColumnHeader3.Width = 190
        '
        'lvHouse
        '
        Me.lvHouse.BackColor = System.Drawing.Color.White
        Me.lvHouse.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6})
        Me.lvHouse.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvHouse.FullRowSelect = True
        Me.lvHouse.GridLines = True
        Me.lvHouse.HideSelection = False
        Me.lvHouse.Location = New System.Drawing.Point(3, 412)
        Me.lvHouse.MultiSelect = False
        Me.lvHouse.Name = "lvHouse"
        Me.lvHouse.Size = New System.Drawing.Size(50, 46)
        Me.lvHouse.TabIndex = 164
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
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.ImageIndex = 8
        Me.btnExit.ImageList = Me.ImageList1
        Me.btnExit.Location = New System.Drawing.Point(305, 410)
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
        Me.btnAdd.Location = New System.Drawing.Point(121, 410)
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
        Me.btnDelete.Location = New System.Drawing.Point(213, 410)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(86, 43)
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.chkbxTempJob)
        Me.pnlMain.Controls.Add(Me.txtBoxFileNo)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.btnVessel)
        Me.pnlMain.Controls.Add(Me.txtNotes)
        Me.pnlMain.Controls.Add(Me.Label35)
        Me.pnlMain.Controls.Add(Me.txtVolume)
        Me.pnlMain.Controls.Add(Me.txtGrossWeight)
        Me.pnlMain.Controls.Add(Me.lvPackage)
        Me.pnlMain.Controls.Add(Me.Label32)
        Me.pnlMain.Controls.Add(Me.Label31)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.btnAddPkg)
        Me.pnlMain.Controls.Add(Me.btnLoadingPort)
        Me.pnlMain.Controls.Add(Me.dtpDateReceived)
        Me.pnlMain.Controls.Add(Me.KryptonLabel4)
        Me.pnlMain.Controls.Add(Me.dtpETA)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.Label22)
        Me.pnlMain.Controls.Add(Me.txtBookNo)
        Me.pnlMain.Controls.Add(Me.txtContainerNo)
        Me.pnlMain.Controls.Add(Me.cboConsignee)
        Me.pnlMain.Controls.Add(Me.cboPortOfLoading)
        Me.pnlMain.Controls.Add(Me.Label28)
        Me.pnlMain.Controls.Add(Me.cboVessel)
        Me.pnlMain.Controls.Add(Me.btnAddConsignee)
        Me.pnlMain.Controls.Add(Me.Label13)
        Me.pnlMain.Controls.Add(Me.txtDescription)
        Me.pnlMain.Controls.Add(Me.Label17)
        Me.pnlMain.Controls.Add(Me.nudUnits)
        Me.pnlMain.Controls.Add(Me.cboContainerType)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.nudNoOfPkgs)
        Me.pnlMain.Controls.Add(Me.txtBillLading)
        Me.pnlMain.Controls.Add(Me.Label25)
        Me.pnlMain.Controls.Add(Me.Label33)
        Me.pnlMain.Controls.Add(Me.Label34)
        Me.pnlMain.Controls.Add(Me.cboPortOfDischarge)
        Me.pnlMain.Controls.Add(Me.cboPackageType)
        Me.pnlMain.Controls.Add(Me.Label15)
        Me.pnlMain.Controls.Add(Me.btnShippineline)
        Me.pnlMain.Controls.Add(Me.Label29)
        Me.pnlMain.Controls.Add(Me.cboShippingLine)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.cboLoadingForwarder)
        Me.pnlMain.Controls.Add(Me.btnForwarder)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(3, 45)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(546, 359)
        Me.pnlMain.TabIndex = 0
        '
        'chkbxTempJob
        '
        Me.chkbxTempJob.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxTempJob.Location = New System.Drawing.Point(422, 8)
        Me.chkbxTempJob.Name = "chkbxTempJob"
        Me.chkbxTempJob.Size = New System.Drawing.Size(110, 18)
        Me.chkbxTempJob.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.chkbxTempJob.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkbxTempJob.TabIndex = 176
        Me.chkbxTempJob.Text = "Temporary Job"
        Me.chkbxTempJob.Values.Text = "Temporary Job"
        '
        'txtBoxFileNo
        '
        Me.txtBoxFileNo.Location = New System.Drawing.Point(322, 8)
        Me.txtBoxFileNo.Name = "txtBoxFileNo"
        Me.txtBoxFileNo.Size = New System.Drawing.Size(85, 20)
        Me.txtBoxFileNo.TabIndex = 175
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(255, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 13)
        Me.Label6.TabIndex = 174
        Me.Label6.Text = "Box File No:"
        '
        'btnVessel
        '
        Me.btnVessel.Location = New System.Drawing.Point(271, 170)
        Me.btnVessel.Name = "btnVessel"
        Me.btnVessel.Size = New System.Drawing.Size(25, 23)
        Me.btnVessel.TabIndex = 9
        Me.btnVessel.Text = "+"
        Me.btnVessel.UseVisualStyleBackColor = True
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(400, 107)
        Me.txtNotes.MaxLength = 100
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(143, 50)
        Me.txtNotes.TabIndex = 3
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(397, 87)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(103, 13)
        Me.Label35.TabIndex = 173
        Me.Label35.Text = "Notes / Instructions:"
        '
        'txtVolume
        '
        Me.txtVolume.Location = New System.Drawing.Point(455, 40)
        Me.txtVolume.Masked = MaskedTextBox.Mask.Double
        Me.txtVolume.MaxLength = 30
        Me.txtVolume.Name = "txtVolume"
        Me.txtVolume.Size = New System.Drawing.Size(50, 20)
        Me.txtVolume.TabIndex = 5
        Me.txtVolume.Text = "1"
        '
        'txtGrossWeight
        '
        Me.txtGrossWeight.Location = New System.Drawing.Point(322, 39)
        Me.txtGrossWeight.Masked = MaskedTextBox.Mask.Double
        Me.txtGrossWeight.MaxLength = 10
        Me.txtGrossWeight.Name = "txtGrossWeight"
        Me.txtGrossWeight.Size = New System.Drawing.Size(50, 20)
        Me.txtGrossWeight.TabIndex = 2
        Me.txtGrossWeight.Text = "1"
        '
        'lvPackage
        '
        Me.lvPackage.BackColor = System.Drawing.Color.White
        Me.lvPackage.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12})
        Me.lvPackage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvPackage.FullRowSelect = True
        Me.lvPackage.GridLines = True
        Me.lvPackage.HideSelection = False
        Me.lvPackage.Location = New System.Drawing.Point(16, 311)
        Me.lvPackage.MultiSelect = False
        Me.lvPackage.Name = "lvPackage"
        Me.lvPackage.Size = New System.Drawing.Size(42, 45)
        Me.lvPackage.TabIndex = 165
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
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(508, 43)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(33, 13)
        Me.Label32.TabIndex = 171
        Me.Label32.Text = "cu. m"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(375, 42)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(19, 13)
        Me.Label31.TabIndex = 170
        Me.Label31.Text = "kg"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(245, 43)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(74, 13)
        Me.Label10.TabIndex = 168
        Me.Label10.Text = "Gross Weight:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(407, 43)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(45, 13)
        Me.Label9.TabIndex = 169
        Me.Label9.Text = "Volume:"
        '
        'btnAddPkg
        '
        Me.btnAddPkg.Location = New System.Drawing.Point(467, 306)
        Me.btnAddPkg.Name = "btnAddPkg"
        Me.btnAddPkg.Size = New System.Drawing.Size(20, 23)
        Me.btnAddPkg.TabIndex = 21
        Me.btnAddPkg.Text = "+"
        Me.btnAddPkg.UseVisualStyleBackColor = True
        '
        'btnLoadingPort
        '
        Me.btnLoadingPort.Location = New System.Drawing.Point(500, 236)
        Me.btnLoadingPort.Name = "btnLoadingPort"
        Me.btnLoadingPort.Size = New System.Drawing.Size(25, 23)
        Me.btnLoadingPort.TabIndex = 16
        Me.btnLoadingPort.Text = "+"
        Me.btnLoadingPort.UseVisualStyleBackColor = True
        '
        'dtpDateReceived
        '
        Me.dtpDateReceived.CalendarTodayDate = New Date(2012, 12, 19, 0, 0, 0, 0)
        Me.dtpDateReceived.CustomFormat = "dd MMM yyyy"
        Me.dtpDateReceived.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateReceived.Location = New System.Drawing.Point(105, 8)
        Me.dtpDateReceived.Name = "dtpDateReceived"
        Me.dtpDateReceived.Size = New System.Drawing.Size(138, 21)
        Me.dtpDateReceived.TabIndex = 0
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(16, 7)
        Me.KryptonLabel4.Margin = New System.Windows.Forms.Padding(3, 3, 2, 3)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(86, 19)
        Me.KryptonLabel4.TabIndex = 160
        Me.KryptonLabel4.Values.Text = "Date Received:"
        '
        'dtpETA
        '
        Me.dtpETA.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpETA.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpETA.Location = New System.Drawing.Point(356, 170)
        Me.dtpETA.Name = "dtpETA"
        Me.dtpETA.Size = New System.Drawing.Size(142, 20)
        Me.dtpETA.TabIndex = 10
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(319, 173)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 13)
        Me.Label3.TabIndex = 158
        Me.Label3.Text = "ETA:"
        '
        'Timer1
        '
        Me.Timer1.Interval = 3000
        '
        'tmrSearcher
        '
        Me.tmrSearcher.Interval = 2000
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(737, 445)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(19, 13)
        Me.Label37.TabIndex = 162
        Me.Label37.Text = "kg"
        Me.Label37.Visible = False
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(621, 425)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(44, 13)
        Me.Label38.TabIndex = 161
        Me.Label38.Text = "Weight:"
        Me.Label38.Visible = False
        '
        'txtWeight
        '
        Me.txtWeight.Location = New System.Drawing.Point(627, 442)
        Me.txtWeight.Masked = MaskedTextBox.Mask.Double
        Me.txtWeight.MaxLength = 10
        Me.txtWeight.Name = "txtWeight"
        Me.txtWeight.Size = New System.Drawing.Size(106, 20)
        Me.txtWeight.TabIndex = 160
        Me.txtWeight.Visible = False
        '
        'lblMessage
        '
        Me.lblMessage.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(827, 420)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(135, 42)
        Me.lblMessage.TabIndex = 163
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'UINewFreight
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(967, 465)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.txtWeight)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.pnlEntities)
        Me.Controls.Add(Me.lvHouse)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.cboCategories)
        Me.Controls.Add(Me.Label36)
        Me.Name = "UINewFreight"
        Me.Text = "Freight Document Entry"
        CType(Me.nudUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudNoOfPkgs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlEntities.ResumeLayout(False)
        Me.pnlEntities.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.cboDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
