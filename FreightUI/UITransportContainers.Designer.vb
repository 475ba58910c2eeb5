<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UITransportContainers
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UITransportContainers))
        Me.lvContainers = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtVolume = New MaskedTextBox.MaskedTextBox()
        Me.txtGrossWeight = New MaskedTextBox.MaskedTextBox()
        Me.txtSealNumber = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.cboContainerType = New Stimulsoft.Controls.StiComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.txtContainerNo = New System.Windows.Forms.TextBox()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.cboStatus1 = New Stimulsoft.Controls.StiComboBox()
        Me.lblPlentyDescription = New System.Windows.Forms.Label()
        Me.lblPlentyStatus = New System.Windows.Forms.Label()
        Me.lblPlentyPkgType = New System.Windows.Forms.Label()
        Me.lblPlentyCType = New System.Windows.Forms.Label()
        Me.btnAddPkg = New System.Windows.Forms.Button()
        Me.lblmasterid = New System.Windows.Forms.Label()
        Me.cboPackageType = New Stimulsoft.Controls.StiComboBox()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.nudNoOfPkgs = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pnlYard = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonGroupBox1 = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cboDestYard = New Stimulsoft.Controls.StiComboBox()
        Me.btnYard = New System.Windows.Forms.Button()
        Me.nudNoOfDays = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dtpDateReceived = New System.Windows.Forms.DateTimePicker()
        Me.btnVehicles = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lblId = New System.Windows.Forms.Label()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnLoadExcel = New System.Windows.Forms.Button()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.lblBOL = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlChageMaster = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnExit = New Stimulsoft.Controls.StiButton()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.btnDelete = New Stimulsoft.Controls.StiButton()
        Me.Worker = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.chkbxSelectAll = New System.Windows.Forms.CheckBox()
        Me.lblSelected = New System.Windows.Forms.Label()
        Me.lnkSyncNumbers = New System.Windows.Forms.LinkLabel()
        Me.pnlMain.SuspendLayout()
        CType(Me.nudNoOfPkgs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlYard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlYard.SuspendLayout()
        CType(Me.KryptonGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroupBox1.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox1.Panel.SuspendLayout()
        Me.KryptonGroupBox1.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.pnlChageMaster, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlChageMaster.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lvContainers
        '
        Me.lvContainers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader4, Me.ColumnHeader8, Me.ColumnHeader7, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader9})
        Me.lvContainers.FullRowSelect = True
        Me.lvContainers.GridLines = True
        Me.lvContainers.HideSelection = False
        Me.lvContainers.Location = New System.Drawing.Point(1, 68)
        Me.lvContainers.MultiSelect = False
        Me.lvContainers.Name = "lvContainers"
        Me.lvContainers.Size = New System.Drawing.Size(771, 214)
        Me.lvContainers.TabIndex = 2
        Me.lvContainers.UseCompatibleStateImageBehavior = False
        Me.lvContainers.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Container Number"
        Me.ColumnHeader1.Width = 121
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Container Type"
        Me.ColumnHeader5.Width = 110
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Seal Number"
        Me.ColumnHeader6.Width = 90
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Gross Weight"
        Me.ColumnHeader4.Width = 83
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Volume"
        Me.ColumnHeader8.Width = 63
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Status"
        Me.ColumnHeader7.Width = 54
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Package Type"
        Me.ColumnHeader2.Width = 90
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Description"
        Me.ColumnHeader3.Width = 92
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Qty"
        Me.ColumnHeader9.Width = 57
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(363, 51)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(44, 13)
        Me.Label32.TabIndex = 57
        Me.Label32.Text = "cubic m"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(226, 82)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(19, 13)
        Me.Label31.TabIndex = 56
        Me.Label31.Text = "kg"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(25, 79)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(74, 13)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "Gross Weight:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(246, 49)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(45, 13)
        Me.Label9.TabIndex = 55
        Me.Label9.Text = "Volume:"
        '
        'txtVolume
        '
        Me.txtVolume.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVolume.Location = New System.Drawing.Point(298, 49)
        Me.txtVolume.Masked = CType(5, MaskedTextBox.Mask)
        Me.txtVolume.MaxLength = 30
        Me.txtVolume.Name = "txtVolume"
        Me.txtVolume.Size = New System.Drawing.Size(61, 20)
        Me.txtVolume.TabIndex = 5
        Me.txtVolume.Text = "0"
        '
        'txtGrossWeight
        '
        Me.txtGrossWeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGrossWeight.Location = New System.Drawing.Point(106, 79)
        Me.txtGrossWeight.Masked = CType(5, MaskedTextBox.Mask)
        Me.txtGrossWeight.MaxLength = 10
        Me.txtGrossWeight.Name = "txtGrossWeight"
        Me.txtGrossWeight.Size = New System.Drawing.Size(116, 20)
        Me.txtGrossWeight.TabIndex = 2
        Me.txtGrossWeight.Text = "0"
        '
        'txtSealNumber
        '
        Me.txtSealNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSealNumber.Location = New System.Drawing.Point(280, 9)
        Me.txtSealNumber.MaxLength = 30
        Me.txtSealNumber.Name = "txtSealNumber"
        Me.txtSealNumber.Size = New System.Drawing.Size(96, 20)
        Me.txtSealNumber.TabIndex = 3
        Me.txtSealNumber.Text = "NA"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(233, 9)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(41, 13)
        Me.Label30.TabIndex = 51
        Me.Label30.Text = "Seal #:"
        '
        'cboContainerType
        '
        Me.cboContainerType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboContainerType.FormattingEnabled = True
        Me.cboContainerType.Location = New System.Drawing.Point(106, 45)
        Me.cboContainerType.Name = "cboContainerType"
        Me.cboContainerType.Size = New System.Drawing.Size(116, 21)
        Me.cboContainerType.Sorted = True
        Me.cboContainerType.TabIndex = 1
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(4, 9)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(95, 13)
        Me.Label28.TabIndex = 50
        Me.Label28.Text = "Container Number:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Location = New System.Drawing.Point(14, 45)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(85, 13)
        Me.Label29.TabIndex = 49
        Me.Label29.Text = " Container Type:"
        '
        'txtContainerNo
        '
        Me.txtContainerNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtContainerNo.Location = New System.Drawing.Point(106, 9)
        Me.txtContainerNo.MaxLength = 30
        Me.txtContainerNo.Name = "txtContainerNo"
        Me.txtContainerNo.Size = New System.Drawing.Size(116, 20)
        Me.txtContainerNo.TabIndex = 0
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.cboStatus1)
        Me.pnlMain.Controls.Add(Me.lblPlentyDescription)
        Me.pnlMain.Controls.Add(Me.lblPlentyStatus)
        Me.pnlMain.Controls.Add(Me.lblPlentyPkgType)
        Me.pnlMain.Controls.Add(Me.lblPlentyCType)
        Me.pnlMain.Controls.Add(Me.btnAddPkg)
        Me.pnlMain.Controls.Add(Me.lblmasterid)
        Me.pnlMain.Controls.Add(Me.cboPackageType)
        Me.pnlMain.Controls.Add(Me.txtDescription)
        Me.pnlMain.Controls.Add(Me.nudNoOfPkgs)
        Me.pnlMain.Controls.Add(Me.Label25)
        Me.pnlMain.Controls.Add(Me.Label33)
        Me.pnlMain.Controls.Add(Me.Label34)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.cboContainerType)
        Me.pnlMain.Controls.Add(Me.Label32)
        Me.pnlMain.Controls.Add(Me.txtContainerNo)
        Me.pnlMain.Controls.Add(Me.Label29)
        Me.pnlMain.Controls.Add(Me.Label28)
        Me.pnlMain.Controls.Add(Me.Label31)
        Me.pnlMain.Controls.Add(Me.txtGrossWeight)
        Me.pnlMain.Controls.Add(Me.txtVolume)
        Me.pnlMain.Controls.Add(Me.Label30)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.txtSealNumber)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(0, 290)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(772, 139)
        Me.pnlMain.TabIndex = 0
        '
        'cboStatus1
        '
        Me.cboStatus1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboStatus1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboStatus1.FormattingEnabled = True
        Me.cboStatus1.Location = New System.Drawing.Point(66, 108)
        Me.cboStatus1.Name = "cboStatus1"
        Me.cboStatus1.Size = New System.Drawing.Size(388, 21)
        Me.cboStatus1.TabIndex = 171
        '
        'lblPlentyDescription
        '
        Me.lblPlentyDescription.AutoSize = True
        Me.lblPlentyDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlentyDescription.ForeColor = System.Drawing.Color.Red
        Me.lblPlentyDescription.Location = New System.Drawing.Point(753, 61)
        Me.lblPlentyDescription.Name = "lblPlentyDescription"
        Me.lblPlentyDescription.Size = New System.Drawing.Size(13, 16)
        Me.lblPlentyDescription.TabIndex = 105
        Me.lblPlentyDescription.Text = "*"
        Me.lblPlentyDescription.Visible = False
        '
        'lblPlentyStatus
        '
        Me.lblPlentyStatus.AutoSize = True
        Me.lblPlentyStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlentyStatus.ForeColor = System.Drawing.Color.Red
        Me.lblPlentyStatus.Location = New System.Drawing.Point(500, 111)
        Me.lblPlentyStatus.Name = "lblPlentyStatus"
        Me.lblPlentyStatus.Size = New System.Drawing.Size(13, 16)
        Me.lblPlentyStatus.TabIndex = 104
        Me.lblPlentyStatus.Text = "*"
        Me.lblPlentyStatus.Visible = False
        '
        'lblPlentyPkgType
        '
        Me.lblPlentyPkgType.AutoSize = True
        Me.lblPlentyPkgType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlentyPkgType.ForeColor = System.Drawing.Color.Red
        Me.lblPlentyPkgType.Location = New System.Drawing.Point(725, 10)
        Me.lblPlentyPkgType.Name = "lblPlentyPkgType"
        Me.lblPlentyPkgType.Size = New System.Drawing.Size(13, 16)
        Me.lblPlentyPkgType.TabIndex = 103
        Me.lblPlentyPkgType.Text = "*"
        Me.lblPlentyPkgType.Visible = False
        '
        'lblPlentyCType
        '
        Me.lblPlentyCType.AutoSize = True
        Me.lblPlentyCType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPlentyCType.ForeColor = System.Drawing.Color.Red
        Me.lblPlentyCType.Location = New System.Drawing.Point(226, 47)
        Me.lblPlentyCType.Name = "lblPlentyCType"
        Me.lblPlentyCType.Size = New System.Drawing.Size(13, 16)
        Me.lblPlentyCType.TabIndex = 100
        Me.lblPlentyCType.Text = "*"
        Me.lblPlentyCType.Visible = False
        '
        'btnAddPkg
        '
        Me.btnAddPkg.Location = New System.Drawing.Point(744, 9)
        Me.btnAddPkg.Name = "btnAddPkg"
        Me.btnAddPkg.Size = New System.Drawing.Size(20, 23)
        Me.btnAddPkg.TabIndex = 99
        Me.btnAddPkg.Text = "+"
        Me.btnAddPkg.UseVisualStyleBackColor = True
        '
        'lblmasterid
        '
        Me.lblmasterid.AutoSize = True
        Me.lblmasterid.BackColor = System.Drawing.Color.Transparent
        Me.lblmasterid.Location = New System.Drawing.Point(14, 127)
        Me.lblmasterid.Name = "lblmasterid"
        Me.lblmasterid.Size = New System.Drawing.Size(46, 13)
        Me.lblmasterid.TabIndex = 1
        Me.lblmasterid.Text = "masterid"
        Me.lblmasterid.Visible = False
        '
        'cboPackageType
        '
        Me.cboPackageType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboPackageType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPackageType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPackageType.FormattingEnabled = True
        Me.cboPackageType.Location = New System.Drawing.Point(607, 10)
        Me.cboPackageType.Name = "cboPackageType"
        Me.cboPackageType.Size = New System.Drawing.Size(117, 21)
        Me.cboPackageType.TabIndex = 93
        '
        'txtDescription
        '
        Me.txtDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescription.Location = New System.Drawing.Point(534, 60)
        Me.txtDescription.MaxLength = 500
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescription.Size = New System.Drawing.Size(213, 39)
        Me.txtDescription.TabIndex = 94
        Me.txtDescription.Text = "NE"
        '
        'nudNoOfPkgs
        '
        Me.nudNoOfPkgs.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.nudNoOfPkgs.Location = New System.Drawing.Point(640, 109)
        Me.nudNoOfPkgs.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudNoOfPkgs.Name = "nudNoOfPkgs"
        Me.nudNoOfPkgs.Size = New System.Drawing.Size(105, 20)
        Me.nudNoOfPkgs.TabIndex = 95
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(545, 111)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(92, 13)
        Me.Label25.TabIndex = 98
        Me.Label25.Text = "No. Of Packages:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Location = New System.Drawing.Point(532, 44)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(63, 13)
        Me.Label33.TabIndex = 96
        Me.Label33.Text = "Description:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Location = New System.Drawing.Point(521, 13)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(80, 13)
        Me.Label34.TabIndex = 97
        Me.Label34.Text = "Package Type:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 109)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "Status:"
        '
        'pnlYard
        '
        Me.pnlYard.Controls.Add(Me.KryptonGroupBox1)
        Me.pnlYard.Controls.Add(Me.btnVehicles)
        Me.pnlYard.Enabled = False
        Me.pnlYard.Location = New System.Drawing.Point(1, 435)
        Me.pnlYard.Name = "pnlYard"
        Me.pnlYard.Size = New System.Drawing.Size(771, 127)
        Me.pnlYard.TabIndex = 170
        '
        'KryptonGroupBox1
        '
        Me.KryptonGroupBox1.CaptionOverlap = 1.0R
        Me.KryptonGroupBox1.CaptionStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonGroupBox1.GroupBackStyle = CType(0, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroupBox1.GroupBorderStyle = CType(50, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroupBox1.Location = New System.Drawing.Point(4, 6)
        Me.KryptonGroupBox1.Name = "KryptonGroupBox1"
        Me.KryptonGroupBox1.PaletteMode = CType(7, ComponentFactory.Krypton.Toolkit.PaletteMode)
        '
        'KryptonGroupBox1.Panel
        '
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Label7)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.cboDestYard)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.btnYard)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.nudNoOfDays)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Label1)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Label4)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.dtpDateReceived)
        Me.KryptonGroupBox1.Size = New System.Drawing.Size(550, 114)
        Me.KryptonGroupBox1.TabIndex = 171
        Me.KryptonGroupBox1.Text = "EMPTY CONTAINER OPERATIONS"
        Me.KryptonGroupBox1.Values.Heading = "EMPTY CONTAINER OPERATIONS"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(8, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(91, 15)
        Me.Label7.TabIndex = 165
        Me.Label7.Text = "Date Received:"
        '
        'cboDestYard
        '
        Me.cboDestYard.DisplayMember = "id"
        Me.cboDestYard.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDestYard.FormattingEnabled = True
        Me.cboDestYard.Location = New System.Drawing.Point(10, 58)
        Me.cboDestYard.Name = "cboDestYard"
        Me.cboDestYard.Size = New System.Drawing.Size(246, 21)
        Me.cboDestYard.Sorted = True
        Me.cboDestYard.TabIndex = 163
        Me.cboDestYard.ValueMember = "id"
        '
        'btnYard
        '
        Me.btnYard.Location = New System.Drawing.Point(275, 57)
        Me.btnYard.Name = "btnYard"
        Me.btnYard.Size = New System.Drawing.Size(25, 21)
        Me.btnYard.TabIndex = 167
        Me.btnYard.Text = "+"
        Me.btnYard.UseVisualStyleBackColor = True
        '
        'nudNoOfDays
        '
        Me.nudNoOfDays.Location = New System.Drawing.Point(454, 8)
        Me.nudNoOfDays.Name = "nudNoOfDays"
        Me.nudNoOfDays.Size = New System.Drawing.Size(51, 22)
        Me.nudNoOfDays.TabIndex = 168
        Me.nudNoOfDays.Value = New Decimal(New Integer() {14, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(314, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(129, 13)
        Me.Label1.TabIndex = 169
        Me.Label1.Text = "No. of Days To Keep:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(225, 13)
        Me.Label4.TabIndex = 164
        Me.Label4.Text = "Checked Empty Container Dest. Yard:"
        '
        'dtpDateReceived
        '
        Me.dtpDateReceived.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateReceived.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDateReceived.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateReceived.Location = New System.Drawing.Point(105, 10)
        Me.dtpDateReceived.Name = "dtpDateReceived"
        Me.dtpDateReceived.Size = New System.Drawing.Size(151, 20)
        Me.dtpDateReceived.TabIndex = 166
        '
        'btnVehicles
        '
        Me.btnVehicles.Location = New System.Drawing.Point(560, 34)
        Me.btnVehicles.Name = "btnVehicles"
        Me.btnVehicles.Size = New System.Drawing.Size(204, 71)
        Me.btnVehicles.TabIndex = 196
        Me.btnVehicles.Values.Text = "Select Vehicle && Destination Yard"
        '
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.BackColor = System.Drawing.Color.Transparent
        Me.lblId.Location = New System.Drawing.Point(712, 445)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(13, 13)
        Me.lblId.TabIndex = 1
        Me.lblId.Text = "0"
        Me.lblId.Visible = False
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lnkSyncNumbers)
        Me.KryptonPanel1.Controls.Add(Me.btnLoadExcel)
        Me.KryptonPanel1.Controls.Add(Me.lblSaveResults)
        Me.KryptonPanel1.Controls.Add(Me.lblBOL)
        Me.KryptonPanel1.Controls.Add(Me.Label2)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(900, 45)
        Me.KryptonPanel1.TabIndex = 59
        '
        'btnLoadExcel
        '
        Me.btnLoadExcel.Location = New System.Drawing.Point(549, 7)
        Me.btnLoadExcel.Name = "btnLoadExcel"
        Me.btnLoadExcel.Size = New System.Drawing.Size(212, 35)
        Me.btnLoadExcel.TabIndex = 2
        Me.btnLoadExcel.Text = "Load From MsExcel"
        Me.btnLoadExcel.UseVisualStyleBackColor = True
        '
        'lblSaveResults
        '
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(301, 9)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(237, 27)
        Me.lblSaveResults.TabIndex = 1
        '
        'lblBOL
        '
        Me.lblBOL.AutoSize = True
        Me.lblBOL.BackColor = System.Drawing.Color.Transparent
        Me.lblBOL.Font = New System.Drawing.Font("Arial", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBOL.Location = New System.Drawing.Point(91, 16)
        Me.lblBOL.Name = "lblBOL"
        Me.lblBOL.Size = New System.Drawing.Size(0, 16)
        Me.lblBOL.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 17)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "REF. NO:"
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
        'pnlChageMaster
        '
        Me.pnlChageMaster.Controls.Add(Me.btnExit)
        Me.pnlChageMaster.Controls.Add(Me.btnAdd)
        Me.pnlChageMaster.Controls.Add(Me.btnDelete)
        Me.pnlChageMaster.Location = New System.Drawing.Point(778, 290)
        Me.pnlChageMaster.Name = "pnlChageMaster"
        Me.pnlChageMaster.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlChageMaster.Size = New System.Drawing.Size(103, 141)
        Me.pnlChageMaster.TabIndex = 1
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.ImageIndex = 8
        Me.btnExit.ImageList = Me.ImageList1
        Me.btnExit.Location = New System.Drawing.Point(14, 95)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(74, 25)
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.ImageIndex = 0
        Me.btnAdd.ImageList = Me.ImageList1
        Me.btnAdd.Location = New System.Drawing.Point(14, 21)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(74, 25)
        Me.btnAdd.TabIndex = 0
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
        Me.btnDelete.Location = New System.Drawing.Point(14, 58)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(74, 25)
        Me.btnDelete.TabIndex = 1
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'Worker
        '
        Me.Worker.Interval = 3000
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'chkbxSelectAll
        '
        Me.chkbxSelectAll.AutoSize = True
        Me.chkbxSelectAll.Location = New System.Drawing.Point(5, 48)
        Me.chkbxSelectAll.Name = "chkbxSelectAll"
        Me.chkbxSelectAll.Size = New System.Drawing.Size(56, 17)
        Me.chkbxSelectAll.TabIndex = 61
        Me.chkbxSelectAll.Text = "Select"
        Me.chkbxSelectAll.UseVisualStyleBackColor = True
        Me.chkbxSelectAll.Visible = False
        '
        'lblSelected
        '
        Me.lblSelected.AutoSize = True
        Me.lblSelected.Location = New System.Drawing.Point(786, 68)
        Me.lblSelected.Name = "lblSelected"
        Me.lblSelected.Size = New System.Drawing.Size(13, 13)
        Me.lblSelected.TabIndex = 62
        Me.lblSelected.Text = "0"
        '
        'lnkSyncNumbers
        '
        Me.lnkSyncNumbers.AutoSize = True
        Me.lnkSyncNumbers.BackColor = System.Drawing.Color.Transparent
        Me.lnkSyncNumbers.Location = New System.Drawing.Point(795, 15)
        Me.lnkSyncNumbers.Name = "lnkSyncNumbers"
        Me.lnkSyncNumbers.Size = New System.Drawing.Size(93, 13)
        Me.lnkSyncNumbers.TabIndex = 65
        Me.lnkSyncNumbers.TabStop = True
        Me.lnkSyncNumbers.Text = "SYNC NUMBERS"
        '
        'UITransportContainers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(900, 567)
        Me.Controls.Add(Me.lblSelected)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.pnlYard)
        Me.Controls.Add(Me.chkbxSelectAll)
        Me.Controls.Add(Me.pnlChageMaster)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lvContainers)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UITransportContainers"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transport Shipment Containers"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.nudNoOfPkgs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlYard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlYard.ResumeLayout(False)
        CType(Me.KryptonGroupBox1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox1.Panel.ResumeLayout(False)
        Me.KryptonGroupBox1.Panel.PerformLayout()
        CType(Me.KryptonGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox1.ResumeLayout(False)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.pnlChageMaster, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlChageMaster.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lvContainers As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtVolume As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtGrossWeight As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtSealNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents cboContainerType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtContainerNo As System.Windows.Forms.TextBox
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblBOL As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblmasterid As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents pnlChageMaster As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnExit As Stimulsoft.Controls.StiButton
    Friend WithEvents btnAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents btnDelete As Stimulsoft.Controls.StiButton
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Worker As System.Windows.Forms.Timer
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents btnAddPkg As System.Windows.Forms.Button
    Friend WithEvents cboPackageType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents nudNoOfPkgs As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnLoadExcel As System.Windows.Forms.Button
    Friend WithEvents chkbxSelectAll As System.Windows.Forms.CheckBox
    Friend WithEvents lblSelected As System.Windows.Forms.Label
    Friend WithEvents lblPlentyDescription As System.Windows.Forms.Label
    Friend WithEvents lblPlentyStatus As System.Windows.Forms.Label
    Friend WithEvents lblPlentyPkgType As System.Windows.Forms.Label
    Friend WithEvents lblPlentyCType As System.Windows.Forms.Label
    Friend WithEvents btnYard As System.Windows.Forms.Button
    Friend WithEvents nudNoOfDays As ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboDestYard As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtpDateReceived As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents pnlYard As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnVehicles As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cboStatus1 As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonGroupBox1 As ComponentFactory.Krypton.Toolkit.KryptonGroupBox
    Friend WithEvents lnkSyncNumbers As LinkLabel
End Class
