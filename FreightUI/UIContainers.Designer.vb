<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIContainers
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIContainers))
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
        Me.btnAddPkg = New System.Windows.Forms.Button()
        Me.lblmasterid = New System.Windows.Forms.Label()
        Me.cboPackageType = New Stimulsoft.Controls.StiComboBox()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.nudNoOfPkgs = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboStatus = New System.Windows.Forms.ComboBox()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lnkSyncNumbers = New System.Windows.Forms.LinkLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblNoOfUnits = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblNumber = New System.Windows.Forms.Label()
        Me.btnLoadExcel = New System.Windows.Forms.Button()
        Me.lblBOL = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlChageMaster = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnExit = New Stimulsoft.Controls.StiButton()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.btnDelete = New Stimulsoft.Controls.StiButton()
        Me.Worker = New System.Windows.Forms.Timer(Me.components)
        Me.lblId = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.pnlMain.SuspendLayout()
        CType(Me.nudNoOfPkgs, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lvContainers.Location = New System.Drawing.Point(1, 86)
        Me.lvContainers.MultiSelect = False
        Me.lvContainers.Name = "lvContainers"
        Me.lvContainers.Size = New System.Drawing.Size(771, 284)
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
        Me.Label32.Location = New System.Drawing.Point(365, 46)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(44, 13)
        Me.Label32.TabIndex = 57
        Me.Label32.Text = "cubic m"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(228, 77)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(19, 13)
        Me.Label31.TabIndex = 56
        Me.Label31.Text = "kg"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(27, 74)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(74, 13)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "Gross Weight:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(248, 44)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(45, 13)
        Me.Label9.TabIndex = 55
        Me.Label9.Text = "Volume:"
        '
        'txtVolume
        '
        Me.txtVolume.Location = New System.Drawing.Point(300, 44)
        Me.txtVolume.Masked = MaskedTextBox.Mask.Currency
        Me.txtVolume.MaxLength = 30
        Me.txtVolume.Name = "txtVolume"
        Me.txtVolume.Size = New System.Drawing.Size(61, 20)
        Me.txtVolume.TabIndex = 5
        Me.txtVolume.Text = "0"
        '
        'txtGrossWeight
        '
        Me.txtGrossWeight.Location = New System.Drawing.Point(108, 74)
        Me.txtGrossWeight.Masked = MaskedTextBox.Mask.Currency
        Me.txtGrossWeight.MaxLength = 10
        Me.txtGrossWeight.Name = "txtGrossWeight"
        Me.txtGrossWeight.Size = New System.Drawing.Size(116, 20)
        Me.txtGrossWeight.TabIndex = 2
        Me.txtGrossWeight.Text = "0"
        '
        'txtSealNumber
        '
        Me.txtSealNumber.Location = New System.Drawing.Point(300, 5)
        Me.txtSealNumber.MaxLength = 30
        Me.txtSealNumber.Name = "txtSealNumber"
        Me.txtSealNumber.Size = New System.Drawing.Size(96, 20)
        Me.txtSealNumber.TabIndex = 3
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Location = New System.Drawing.Point(253, 5)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(41, 13)
        Me.Label30.TabIndex = 51
        Me.Label30.Text = "Seal #:"
        '
        'cboContainerType
        '
        Me.cboContainerType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboContainerType.FormattingEnabled = True
        Me.cboContainerType.Location = New System.Drawing.Point(108, 40)
        Me.cboContainerType.Name = "cboContainerType"
        Me.cboContainerType.Size = New System.Drawing.Size(116, 21)
        Me.cboContainerType.Sorted = True
        Me.cboContainerType.TabIndex = 1
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(6, 4)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(95, 13)
        Me.Label28.TabIndex = 50
        Me.Label28.Text = "Container Number:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Location = New System.Drawing.Point(16, 40)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(85, 13)
        Me.Label29.TabIndex = 49
        Me.Label29.Text = " Container Type:"
        '
        'txtContainerNo
        '
        Me.txtContainerNo.Location = New System.Drawing.Point(108, 4)
        Me.txtContainerNo.MaxLength = 30
        Me.txtContainerNo.Name = "txtContainerNo"
        Me.txtContainerNo.Size = New System.Drawing.Size(116, 20)
        Me.txtContainerNo.TabIndex = 0
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.btnAddPkg)
        Me.pnlMain.Controls.Add(Me.lblmasterid)
        Me.pnlMain.Controls.Add(Me.cboPackageType)
        Me.pnlMain.Controls.Add(Me.lblSaveResults)
        Me.pnlMain.Controls.Add(Me.txtDescription)
        Me.pnlMain.Controls.Add(Me.nudNoOfPkgs)
        Me.pnlMain.Controls.Add(Me.Label25)
        Me.pnlMain.Controls.Add(Me.Label33)
        Me.pnlMain.Controls.Add(Me.Label34)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.cboStatus)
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
        Me.pnlMain.Location = New System.Drawing.Point(1, 376)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(655, 136)
        Me.pnlMain.TabIndex = 0
        '
        'btnAddPkg
        '
        Me.btnAddPkg.Location = New System.Drawing.Point(633, 3)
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
        Me.lblmasterid.Location = New System.Drawing.Point(14, 169)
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
        Me.cboPackageType.Location = New System.Drawing.Point(506, 4)
        Me.cboPackageType.Name = "cboPackageType"
        Me.cboPackageType.Size = New System.Drawing.Size(116, 21)
        Me.cboPackageType.TabIndex = 93
        '
        'lblSaveResults
        '
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(401, 116)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(284, 13)
        Me.lblSaveResults.TabIndex = 1
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(423, 57)
        Me.txtDescription.MaxLength = 500
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescription.Size = New System.Drawing.Size(213, 53)
        Me.txtDescription.TabIndex = 94
        Me.txtDescription.Text = "Description"
        '
        'nudNoOfPkgs
        '
        Me.nudNoOfPkgs.Location = New System.Drawing.Point(300, 101)
        Me.nudNoOfPkgs.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudNoOfPkgs.Name = "nudNoOfPkgs"
        Me.nudNoOfPkgs.Size = New System.Drawing.Size(86, 20)
        Me.nudNoOfPkgs.TabIndex = 95
        Me.nudNoOfPkgs.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(297, 85)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(92, 13)
        Me.Label25.TabIndex = 98
        Me.Label25.Text = "No. Of Packages:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Location = New System.Drawing.Point(425, 41)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(63, 13)
        Me.Label33.TabIndex = 96
        Me.Label33.Text = "Description:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Location = New System.Drawing.Point(422, 7)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(80, 13)
        Me.Label34.TabIndex = 97
        Me.Label34.Text = "Package Type:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(61, 111)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "Status:"
        '
        'cboStatus
        '
        Me.cboStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStatus.FormattingEnabled = True
        Me.cboStatus.Items.AddRange(New Object() {"FULL", "EMPTY", "TRANSPORT", "DELIVERED", "INTERCHANGE", "LOST", "DAMAGED"})
        Me.cboStatus.Location = New System.Drawing.Point(108, 108)
        Me.cboStatus.MaxDropDownItems = 3
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Size = New System.Drawing.Size(139, 21)
        Me.cboStatus.TabIndex = 6
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lnkSyncNumbers)
        Me.KryptonPanel1.Controls.Add(Me.Label4)
        Me.KryptonPanel1.Controls.Add(Me.lblNoOfUnits)
        Me.KryptonPanel1.Controls.Add(Me.Label1)
        Me.KryptonPanel1.Controls.Add(Me.lblNumber)
        Me.KryptonPanel1.Controls.Add(Me.btnLoadExcel)
        Me.KryptonPanel1.Controls.Add(Me.lblBOL)
        Me.KryptonPanel1.Controls.Add(Me.Label2)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom2
        Me.KryptonPanel1.Size = New System.Drawing.Size(977, 67)
        Me.KryptonPanel1.TabIndex = 59
        '
        'lnkSyncNumbers
        '
        Me.lnkSyncNumbers.AutoSize = True
        Me.lnkSyncNumbers.Location = New System.Drawing.Point(563, 25)
        Me.lnkSyncNumbers.Name = "lnkSyncNumbers"
        Me.lnkSyncNumbers.Size = New System.Drawing.Size(93, 13)
        Me.lnkSyncNumbers.TabIndex = 64
        Me.lnkSyncNumbers.TabStop = True
        Me.lnkSyncNumbers.Text = "SYNC NUMBERS"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(308, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(165, 16)
        Me.Label4.TabIndex = 63
        Me.Label4.Text = "NO OF UNITS ENTERED:"
        '
        'lblNoOfUnits
        '
        Me.lblNoOfUnits.AutoSize = True
        Me.lblNoOfUnits.BackColor = System.Drawing.Color.Transparent
        Me.lblNoOfUnits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoOfUnits.ForeColor = System.Drawing.Color.Red
        Me.lblNoOfUnits.Location = New System.Drawing.Point(482, 12)
        Me.lblNoOfUnits.Name = "lblNoOfUnits"
        Me.lblNoOfUnits.Size = New System.Drawing.Size(15, 16)
        Me.lblNoOfUnits.TabIndex = 62
        Me.lblNoOfUnits.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(308, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 16)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "CONTAINERS ENTERED:"
        '
        'lblNumber
        '
        Me.lblNumber.AutoSize = True
        Me.lblNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumber.ForeColor = System.Drawing.Color.Red
        Me.lblNumber.Location = New System.Drawing.Point(482, 38)
        Me.lblNumber.Name = "lblNumber"
        Me.lblNumber.Size = New System.Drawing.Size(15, 16)
        Me.lblNumber.TabIndex = 60
        Me.lblNumber.Text = "0"
        '
        'btnLoadExcel
        '
        Me.btnLoadExcel.Location = New System.Drawing.Point(809, 3)
        Me.btnLoadExcel.Name = "btnLoadExcel"
        Me.btnLoadExcel.Size = New System.Drawing.Size(156, 35)
        Me.btnLoadExcel.TabIndex = 2
        Me.btnLoadExcel.Text = "Load From MsExcel"
        Me.btnLoadExcel.UseVisualStyleBackColor = True
        '
        'lblBOL
        '
        Me.lblBOL.AutoSize = True
        Me.lblBOL.BackColor = System.Drawing.Color.Transparent
        Me.lblBOL.Font = New System.Drawing.Font("Arial", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBOL.Location = New System.Drawing.Point(117, 18)
        Me.lblBOL.Name = "lblBOL"
        Me.lblBOL.Size = New System.Drawing.Size(54, 16)
        Me.lblBOL.TabIndex = 1
        Me.lblBOL.Text = "Label3"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 17)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Bill of Lading:"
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
        Me.pnlChageMaster.Location = New System.Drawing.Point(669, 376)
        Me.pnlChageMaster.Name = "pnlChageMaster"
        Me.pnlChageMaster.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom2
        Me.pnlChageMaster.Size = New System.Drawing.Size(103, 117)
        Me.pnlChageMaster.TabIndex = 1
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.ImageIndex = 8
        Me.btnExit.ImageList = Me.ImageList1
        Me.btnExit.Location = New System.Drawing.Point(21, 86)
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
        Me.btnAdd.Location = New System.Drawing.Point(21, 12)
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
        Me.btnDelete.Location = New System.Drawing.Point(21, 46)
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
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.BackColor = System.Drawing.Color.Transparent
        Me.lblId.Location = New System.Drawing.Point(656, 395)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(13, 13)
        Me.lblId.TabIndex = 1
        Me.lblId.Text = "0"
        Me.lblId.Visible = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'UIContainers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(977, 522)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.pnlChageMaster)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lvContainers)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UIContainers"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Shipment Containers"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.nudNoOfPkgs, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents cboStatus As System.Windows.Forms.ComboBox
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
    Friend WithEvents lblNumber As System.Windows.Forms.Label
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lnkSyncNumbers As System.Windows.Forms.LinkLabel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblNoOfUnits As System.Windows.Forms.Label
End Class
