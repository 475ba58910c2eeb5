Partial Class AddHouseOcean
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AddHouseOcean))
        Me.btnExit = New Stimulsoft.Controls.StiButton()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.pnlPackage = New System.Windows.Forms.Panel()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblPackageEntry = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnHidePkg = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.btnSavePkg = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.chkbxShowInTally = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.btnAddPkg = New System.Windows.Forms.Button()
        Me.nudNoOfPkgs = New System.Windows.Forms.NumericUpDown()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtWeight = New MaskedTextBox.MaskedTextBox()
        Me.cboPackageType = New Stimulsoft.Controls.StiComboBox()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.cbofreightPayment = New Stimulsoft.Controls.StiComboBox()
        Me.txtJobDescription = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.chkbxShowInManifest = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblCurrentTotalHseWt = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblConsolidatedGW = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Parties = New System.Windows.Forms.GroupBox()
        Me.btnResetShippers = New System.Windows.Forms.Button()
        Me.btnAddNotifyParty = New System.Windows.Forms.Button()
        Me.btnAddConsignee = New System.Windows.Forms.Button()
        Me.cboConsignee = New Stimulsoft.Controls.StiComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboShippers = New Stimulsoft.Controls.StiComboBox()
        Me.cboNotify = New Stimulsoft.Controls.StiComboBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.rbNotifyClient = New System.Windows.Forms.RadioButton()
        Me.rbNotifyAgent = New System.Windows.Forms.RadioButton()
        Me.lnkChangeStatus = New System.Windows.Forms.LinkLabel()
        Me.txtGrossWeight = New MaskedTextBox.MaskedTextBox()
        Me.txtVolume = New MaskedTextBox.MaskedTextBox()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtBillLading = New System.Windows.Forms.TextBox()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tmrSearcher = New System.Windows.Forms.Timer(Me.components)
        Me.lblId = New System.Windows.Forms.Label()
        Me.Worker = New System.Windows.Forms.Timer(Me.components)
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.btnDelete = New Stimulsoft.Controls.StiButton()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblOceanMasterId = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblOceanMstrBillofLading = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.pnlEntities = New System.Windows.Forms.Panel()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.txtSearcher = New Stimulsoft.Controls.StiTextBox()
        Me.btnLoadAll = New Stimulsoft.Controls.StiToolButton()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddPackagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsNoOfHouses = New System.Windows.Forms.ToolStripStatusLabel()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblContainerNumber = New System.Windows.Forms.Label()
        Me.lblContainertype = New System.Windows.Forms.Label()
        Me.pnlChange = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnAddMorePackage = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.pnlNewBL = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblNotFound = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnBLOK = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtBL = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.chkbxDifferentConsignee = New System.Windows.Forms.CheckBox()
        Me.cboConsignedTo = New Stimulsoft.Controls.StiComboBox()
        Me.pnlMain.SuspendLayout()
        Me.pnlPackage.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.nudNoOfPkgs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.Parties.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.pnlEntities.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.pnlChange, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlChange.SuspendLayout()
        CType(Me.pnlNewBL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNewBL.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.Image = Nothing
        Me.btnExit.Location = New System.Drawing.Point(186, 3)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(54, 29)
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.pnlPackage)
        Me.pnlMain.Controls.Add(Me.Label43)
        Me.pnlMain.Controls.Add(Me.cbofreightPayment)
        Me.pnlMain.Controls.Add(Me.txtJobDescription)
        Me.pnlMain.Controls.Add(Me.Label16)
        Me.pnlMain.Controls.Add(Me.chkbxShowInManifest)
        Me.pnlMain.Controls.Add(Me.GroupBox1)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Parties)
        Me.pnlMain.Controls.Add(Me.lnkChangeStatus)
        Me.pnlMain.Controls.Add(Me.txtGrossWeight)
        Me.pnlMain.Controls.Add(Me.txtVolume)
        Me.pnlMain.Controls.Add(Me.lblStatus)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.Label14)
        Me.pnlMain.Controls.Add(Me.txtBillLading)
        Me.pnlMain.Controls.Add(Me.txtNotes)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.Label22)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlMain.Location = New System.Drawing.Point(375, 37)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(572, 409)
        Me.pnlMain.TabIndex = 1
        '
        'pnlPackage
        '
        Me.pnlPackage.BackColor = System.Drawing.Color.White
        Me.pnlPackage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPackage.Controls.Add(Me.KryptonPanel2)
        Me.pnlPackage.Controls.Add(Me.btnSavePkg)
        Me.pnlPackage.Controls.Add(Me.chkbxShowInTally)
        Me.pnlPackage.Controls.Add(Me.btnAddPkg)
        Me.pnlPackage.Controls.Add(Me.nudNoOfPkgs)
        Me.pnlPackage.Controls.Add(Me.Label31)
        Me.pnlPackage.Controls.Add(Me.Label17)
        Me.pnlPackage.Controls.Add(Me.Label18)
        Me.pnlPackage.Controls.Add(Me.Label19)
        Me.pnlPackage.Controls.Add(Me.Label20)
        Me.pnlPackage.Controls.Add(Me.txtWeight)
        Me.pnlPackage.Controls.Add(Me.cboPackageType)
        Me.pnlPackage.Controls.Add(Me.txtDescription)
        Me.pnlPackage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlPackage.Location = New System.Drawing.Point(245, 223)
        Me.pnlPackage.Name = "pnlPackage"
        Me.pnlPackage.Size = New System.Drawing.Size(302, 198)
        Me.pnlPackage.TabIndex = 75
        Me.pnlPackage.Visible = False
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.lblPackageEntry)
        Me.KryptonPanel2.Controls.Add(Me.btnHidePkg)
        Me.KryptonPanel2.Location = New System.Drawing.Point(-1, -1)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(302, 23)
        Me.KryptonPanel2.TabIndex = 88
        '
        'lblPackageEntry
        '
        Me.lblPackageEntry.Location = New System.Drawing.Point(4, 2)
        Me.lblPackageEntry.Name = "lblPackageEntry"
        Me.lblPackageEntry.Size = New System.Drawing.Size(98, 19)
        Me.lblPackageEntry.StateCommon.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblPackageEntry.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackageEntry.TabIndex = 88
        Me.lblPackageEntry.Values.Text = "Package Entry"
        '
        'btnHidePkg
        '
        Me.btnHidePkg.Location = New System.Drawing.Point(249, 1)
        Me.btnHidePkg.Name = "btnHidePkg"
        Me.btnHidePkg.Size = New System.Drawing.Size(57, 20)
        Me.btnHidePkg.TabIndex = 87
        Me.btnHidePkg.Values.Text = "Hide Me"
        '
        'btnSavePkg
        '
        Me.btnSavePkg.Location = New System.Drawing.Point(215, 155)
        Me.btnSavePkg.Name = "btnSavePkg"
        Me.btnSavePkg.Size = New System.Drawing.Size(80, 32)
        Me.btnSavePkg.TabIndex = 86
        Me.btnSavePkg.Values.Text = "Save Pkg"
        '
        'chkbxShowInTally
        '
        Me.chkbxShowInTally.Checked = True
        Me.chkbxShowInTally.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbxShowInTally.LabelStyle = CType(0, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.chkbxShowInTally.Location = New System.Drawing.Point(70, 120)
        Me.chkbxShowInTally.Name = "chkbxShowInTally"
        Me.chkbxShowInTally.Size = New System.Drawing.Size(92, 20)
        Me.chkbxShowInTally.TabIndex = 85
        Me.chkbxShowInTally.Text = "Show in tally"
        Me.chkbxShowInTally.Values.Text = "Show in tally"
        '
        'btnAddPkg
        '
        Me.btnAddPkg.Location = New System.Drawing.Point(221, 32)
        Me.btnAddPkg.Name = "btnAddPkg"
        Me.btnAddPkg.Size = New System.Drawing.Size(20, 23)
        Me.btnAddPkg.TabIndex = 84
        Me.btnAddPkg.Text = "+"
        Me.btnAddPkg.UseVisualStyleBackColor = True
        '
        'nudNoOfPkgs
        '
        Me.nudNoOfPkgs.Location = New System.Drawing.Point(70, 140)
        Me.nudNoOfPkgs.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudNoOfPkgs.Name = "nudNoOfPkgs"
        Me.nudNoOfPkgs.Size = New System.Drawing.Size(105, 20)
        Me.nudNoOfPkgs.TabIndex = 2
        Me.nudNoOfPkgs.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(185, 169)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(18, 14)
        Me.Label31.TabIndex = 75
        Me.Label31.Text = "kg"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(4, 142)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 14)
        Me.Label17.TabIndex = 74
        Me.Label17.Text = "No. of Pkgs:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(11, 167)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(63, 14)
        Me.Label18.TabIndex = 73
        Me.Label18.Text = "Pkg Weight:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(4, 58)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(64, 14)
        Me.Label19.TabIndex = 67
        Me.Label19.Text = "Description:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(10, 36)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(53, 14)
        Me.Label20.TabIndex = 70
        Me.Label20.Text = "Pkg Type:"
        '
        'txtWeight
        '
        Me.txtWeight.Location = New System.Drawing.Point(79, 166)
        Me.txtWeight.Masked = MaskedTextBox.Mask.ThousandSeperator
        Me.txtWeight.MaxLength = 10
        Me.txtWeight.Name = "txtWeight"
        Me.txtWeight.Size = New System.Drawing.Size(105, 20)
        Me.txtWeight.TabIndex = 3
        '
        'cboPackageType
        '
        Me.cboPackageType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPackageType.FormattingEnabled = True
        Me.cboPackageType.Location = New System.Drawing.Point(70, 33)
        Me.cboPackageType.Name = "cboPackageType"
        Me.cboPackageType.Size = New System.Drawing.Size(142, 21)
        Me.cboPackageType.Sorted = True
        Me.cboPackageType.TabIndex = 0
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(70, 60)
        Me.txtDescription.MaxLength = 500
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescription.Size = New System.Drawing.Size(171, 54)
        Me.txtDescription.TabIndex = 1
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(11, 245)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(75, 14)
        Me.Label43.TabIndex = 78
        Me.Label43.Text = "Freight Terms:"
        '
        'cbofreightPayment
        '
        Me.cbofreightPayment.DisplayMember = "PREPAID"
        Me.cbofreightPayment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbofreightPayment.FormattingEnabled = True
        Me.cbofreightPayment.Items.AddRange(New Object() {"PREPAID", "COLLECT"})
        Me.cbofreightPayment.Location = New System.Drawing.Point(99, 245)
        Me.cbofreightPayment.Name = "cbofreightPayment"
        Me.cbofreightPayment.Size = New System.Drawing.Size(112, 21)
        Me.cbofreightPayment.TabIndex = 77
        '
        'txtJobDescription
        '
        Me.txtJobDescription.Location = New System.Drawing.Point(17, 288)
        Me.txtJobDescription.MaxLength = 100
        Me.txtJobDescription.Multiline = True
        Me.txtJobDescription.Name = "txtJobDescription"
        Me.txtJobDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtJobDescription.Size = New System.Drawing.Size(221, 50)
        Me.txtJobDescription.TabIndex = 75
        Me.txtJobDescription.Text = "CLEARING / D.O RELEASE"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(14, 271)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(84, 14)
        Me.Label16.TabIndex = 76
        Me.Label16.Text = "Job Description:"
        '
        'chkbxShowInManifest
        '
        Me.chkbxShowInManifest.Checked = True
        Me.chkbxShowInManifest.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbxShowInManifest.LabelStyle = CType(0, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.chkbxShowInManifest.Location = New System.Drawing.Point(309, 3)
        Me.chkbxShowInManifest.Name = "chkbxShowInManifest"
        Me.chkbxShowInManifest.Size = New System.Drawing.Size(117, 20)
        Me.chkbxShowInManifest.TabIndex = 74
        Me.chkbxShowInManifest.Text = "Show in manifest"
        Me.chkbxShowInManifest.Values.Text = "Show in manifest"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.White
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.lblCurrentTotalHseWt)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.lblConsolidatedGW)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 161)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(495, 38)
        Me.GroupBox1.TabIndex = 68
        Me.GroupBox1.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(2, 13)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(141, 14)
        Me.Label12.TabIndex = 66
        Me.Label12.Text = "Consolidated Gross Weight:"
        '
        'lblCurrentTotalHseWt
        '
        Me.lblCurrentTotalHseWt.AutoSize = True
        Me.lblCurrentTotalHseWt.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentTotalHseWt.ForeColor = System.Drawing.Color.Red
        Me.lblCurrentTotalHseWt.Location = New System.Drawing.Point(383, 13)
        Me.lblCurrentTotalHseWt.Name = "lblCurrentTotalHseWt"
        Me.lblCurrentTotalHseWt.Size = New System.Drawing.Size(13, 14)
        Me.lblCurrentTotalHseWt.TabIndex = 67
        Me.lblCurrentTotalHseWt.Text = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(258, 14)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(116, 14)
        Me.Label13.TabIndex = 66
        Me.Label13.Text = "Total House G. Weight:"
        '
        'lblConsolidatedGW
        '
        Me.lblConsolidatedGW.AutoSize = True
        Me.lblConsolidatedGW.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsolidatedGW.ForeColor = System.Drawing.Color.Red
        Me.lblConsolidatedGW.Location = New System.Drawing.Point(152, 13)
        Me.lblConsolidatedGW.Name = "lblConsolidatedGW"
        Me.lblConsolidatedGW.Size = New System.Drawing.Size(13, 14)
        Me.lblConsolidatedGW.TabIndex = 67
        Me.lblConsolidatedGW.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(447, 208)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 14)
        Me.Label7.TabIndex = 64
        Me.Label7.Text = "cub.m"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(193, 208)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(18, 14)
        Me.Label2.TabIndex = 64
        Me.Label2.Text = "kg"
        '
        'Parties
        '
        Me.Parties.Controls.Add(Me.chkbxDifferentConsignee)
        Me.Parties.Controls.Add(Me.cboConsignedTo)
        Me.Parties.Controls.Add(Me.btnResetShippers)
        Me.Parties.Controls.Add(Me.btnAddNotifyParty)
        Me.Parties.Controls.Add(Me.btnAddConsignee)
        Me.Parties.Controls.Add(Me.cboConsignee)
        Me.Parties.Controls.Add(Me.Label4)
        Me.Parties.Controls.Add(Me.Label15)
        Me.Parties.Controls.Add(Me.Label5)
        Me.Parties.Controls.Add(Me.cboShippers)
        Me.Parties.Controls.Add(Me.cboNotify)
        Me.Parties.Controls.Add(Me.Panel3)
        Me.Parties.Location = New System.Drawing.Point(4, 25)
        Me.Parties.Name = "Parties"
        Me.Parties.Size = New System.Drawing.Size(563, 134)
        Me.Parties.TabIndex = 4
        Me.Parties.TabStop = False
        Me.Parties.Text = "Parties"
        '
        'btnResetShippers
        '
        Me.btnResetShippers.Location = New System.Drawing.Point(454, 102)
        Me.btnResetShippers.Name = "btnResetShippers"
        Me.btnResetShippers.Size = New System.Drawing.Size(34, 23)
        Me.btnResetShippers.TabIndex = 66
        Me.btnResetShippers.Text = "R"
        Me.btnResetShippers.UseVisualStyleBackColor = True
        '
        'btnAddNotifyParty
        '
        Me.btnAddNotifyParty.Location = New System.Drawing.Point(410, 74)
        Me.btnAddNotifyParty.Name = "btnAddNotifyParty"
        Me.btnAddNotifyParty.Size = New System.Drawing.Size(22, 23)
        Me.btnAddNotifyParty.TabIndex = 65
        Me.btnAddNotifyParty.Text = "+"
        Me.btnAddNotifyParty.UseVisualStyleBackColor = True
        '
        'btnAddConsignee
        '
        Me.btnAddConsignee.Location = New System.Drawing.Point(532, 15)
        Me.btnAddConsignee.Name = "btnAddConsignee"
        Me.btnAddConsignee.Size = New System.Drawing.Size(22, 23)
        Me.btnAddConsignee.TabIndex = 65
        Me.btnAddConsignee.Text = "+"
        Me.btnAddConsignee.UseVisualStyleBackColor = True
        '
        'cboConsignee
        '
        Me.cboConsignee.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboConsignee.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboConsignee.FormattingEnabled = True
        Me.cboConsignee.Location = New System.Drawing.Point(52, 19)
        Me.cboConsignee.Name = "cboConsignee"
        Me.cboConsignee.Size = New System.Drawing.Size(458, 21)
        Me.cboConsignee.Sorted = True
        Me.cboConsignee.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(10, 19)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 14)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "Client:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(4, 105)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(89, 14)
        Me.Label15.TabIndex = 45
        Me.Label15.Text = "Shipper (House):"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(31, 78)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 14)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "Notify:"
        '
        'cboShippers
        '
        Me.cboShippers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShippers.FormattingEnabled = True
        Me.cboShippers.Location = New System.Drawing.Point(118, 102)
        Me.cboShippers.Name = "cboShippers"
        Me.cboShippers.Size = New System.Drawing.Size(330, 21)
        Me.cboShippers.Sorted = True
        Me.cboShippers.TabIndex = 1
        '
        'cboNotify
        '
        Me.cboNotify.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboNotify.FormattingEnabled = True
        Me.cboNotify.Location = New System.Drawing.Point(80, 74)
        Me.cboNotify.Name = "cboNotify"
        Me.cboNotify.Size = New System.Drawing.Size(324, 21)
        Me.cboNotify.Sorted = True
        Me.cboNotify.TabIndex = 1
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.rbNotifyClient)
        Me.Panel3.Controls.Add(Me.rbNotifyAgent)
        Me.Panel3.Location = New System.Drawing.Point(441, 74)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(116, 22)
        Me.Panel3.TabIndex = 64
        '
        'rbNotifyClient
        '
        Me.rbNotifyClient.AutoSize = True
        Me.rbNotifyClient.Checked = True
        Me.rbNotifyClient.Location = New System.Drawing.Point(1, 4)
        Me.rbNotifyClient.Name = "rbNotifyClient"
        Me.rbNotifyClient.Size = New System.Drawing.Size(51, 18)
        Me.rbNotifyClient.TabIndex = 62
        Me.rbNotifyClient.TabStop = True
        Me.rbNotifyClient.Text = "Client"
        Me.rbNotifyClient.UseVisualStyleBackColor = True
        '
        'rbNotifyAgent
        '
        Me.rbNotifyAgent.AutoSize = True
        Me.rbNotifyAgent.Location = New System.Drawing.Point(59, 4)
        Me.rbNotifyAgent.Name = "rbNotifyAgent"
        Me.rbNotifyAgent.Size = New System.Drawing.Size(54, 18)
        Me.rbNotifyAgent.TabIndex = 62
        Me.rbNotifyAgent.Text = "Agent"
        Me.rbNotifyAgent.UseVisualStyleBackColor = True
        '
        'lnkChangeStatus
        '
        Me.lnkChangeStatus.AutoSize = True
        Me.lnkChangeStatus.Enabled = False
        Me.lnkChangeStatus.Location = New System.Drawing.Point(100, 367)
        Me.lnkChangeStatus.Name = "lnkChangeStatus"
        Me.lnkChangeStatus.Size = New System.Drawing.Size(122, 14)
        Me.lnkChangeStatus.TabIndex = 9
        Me.lnkChangeStatus.TabStop = True
        Me.lnkChangeStatus.Text = "Change Tracking Status"
        '
        'txtGrossWeight
        '
        Me.txtGrossWeight.Location = New System.Drawing.Point(100, 205)
        Me.txtGrossWeight.Masked = MaskedTextBox.Mask.ThousandSeperator
        Me.txtGrossWeight.MaxLength = 15
        Me.txtGrossWeight.Name = "txtGrossWeight"
        Me.txtGrossWeight.Size = New System.Drawing.Size(90, 20)
        Me.txtGrossWeight.TabIndex = 5
        Me.txtGrossWeight.Text = "0"
        '
        'txtVolume
        '
        Me.txtVolume.Location = New System.Drawing.Point(354, 205)
        Me.txtVolume.Masked = MaskedTextBox.Mask.ThousandSeperator
        Me.txtVolume.MaxLength = 15
        Me.txtVolume.Name = "txtVolume"
        Me.txtVolume.Size = New System.Drawing.Size(90, 20)
        Me.txtVolume.TabIndex = 6
        Me.txtVolume.Text = "0"
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.ForeColor = System.Drawing.Color.Red
        Me.lblStatus.Location = New System.Drawing.Point(100, 351)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(52, 14)
        Me.lblStatus.TabIndex = 8
        Me.lblStatus.Text = "Expected"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(14, 208)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 14)
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "Gross Weight:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(298, 206)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(45, 14)
        Me.Label9.TabIndex = 47
        Me.Label9.Text = "Volume:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(11, 351)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 14)
        Me.Label14.TabIndex = 46
        Me.Label14.Text = "Tracking Status:"
        '
        'txtBillLading
        '
        Me.txtBillLading.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBillLading.Location = New System.Drawing.Point(100, 2)
        Me.txtBillLading.MaxLength = 50
        Me.txtBillLading.Name = "txtBillLading"
        Me.txtBillLading.Size = New System.Drawing.Size(180, 21)
        Me.txtBillLading.TabIndex = 0
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(301, 265)
        Me.txtNotes.MaxLength = 100
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(191, 70)
        Me.txtNotes.TabIndex = 7
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(5, 5)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 16)
        Me.Label11.TabIndex = 40
        Me.Label11.Text = "Hse B L No:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(298, 245)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(89, 14)
        Me.Label22.TabIndex = 34
        Me.Label22.Text = "Notes / Remarks:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(63, 30)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(82, 14)
        Me.Label23.TabIndex = 49
        Me.Label23.Text = "Container Type:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(50, 47)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(96, 14)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "Container Number:"
        '
        'tmrSearcher
        '
        Me.tmrSearcher.Interval = 2000
        '
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.Location = New System.Drawing.Point(355, 271)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(14, 15)
        Me.lblId.TabIndex = 68
        Me.lblId.Text = "0"
        Me.lblId.Visible = False
        '
        'Worker
        '
        Me.Worker.Interval = 3500
        '
        'lblSaveResults
        '
        Me.lblSaveResults.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(6, 414)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(266, 22)
        Me.lblSaveResults.TabIndex = 67
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Enabled = False
        Me.btnDelete.Image = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(101, 3)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(63, 29)
        Me.btnDelete.TabIndex = 1
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Image = Nothing
        Me.btnAdd.Location = New System.Drawing.Point(10, 3)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(67, 29)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(142, 16)
        Me.Label1.TabIndex = 57
        Me.Label1.Text = "Master Bill of Lading:"
        '
        'lblOceanMasterId
        '
        Me.lblOceanMasterId.AutoSize = True
        Me.lblOceanMasterId.Location = New System.Drawing.Point(544, 524)
        Me.lblOceanMasterId.Name = "lblOceanMasterId"
        Me.lblOceanMasterId.Size = New System.Drawing.Size(14, 15)
        Me.lblOceanMasterId.TabIndex = 70
        Me.lblOceanMasterId.Text = "0"
        Me.lblOceanMasterId.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(462, 524)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 15)
        Me.Label6.TabIndex = 71
        Me.Label6.Text = "OMasreId"
        Me.Label6.Visible = False
        '
        'lblOceanMstrBillofLading
        '
        Me.lblOceanMstrBillofLading.BackColor = System.Drawing.Color.Transparent
        Me.lblOceanMstrBillofLading.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOceanMstrBillofLading.ForeColor = System.Drawing.Color.Blue
        Me.lblOceanMstrBillofLading.Location = New System.Drawing.Point(159, 7)
        Me.lblOceanMstrBillofLading.Name = "lblOceanMstrBillofLading"
        Me.lblOceanMstrBillofLading.Size = New System.Drawing.Size(179, 16)
        Me.lblOceanMstrBillofLading.TabIndex = 57
        Me.lblOceanMstrBillofLading.Text = "."
        '
        'lblMessage
        '
        Me.lblMessage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(6, 443)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(266, 22)
        Me.lblMessage.TabIndex = 72
        '
        'pnlEntities
        '
        Me.pnlEntities.BackColor = System.Drawing.Color.White
        Me.pnlEntities.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlEntities.Controls.Add(Me.lblResults)
        Me.pnlEntities.Controls.Add(Me.txtSearcher)
        Me.pnlEntities.Controls.Add(Me.btnLoadAll)
        Me.pnlEntities.Controls.Add(Me.lvResults)
        Me.pnlEntities.Controls.Add(Me.Label8)
        Me.pnlEntities.Location = New System.Drawing.Point(5, 92)
        Me.pnlEntities.Name = "pnlEntities"
        Me.pnlEntities.Size = New System.Drawing.Size(364, 231)
        Me.pnlEntities.TabIndex = 0
        '
        'lblResults
        '
        Me.lblResults.BackColor = System.Drawing.Color.Transparent
        Me.lblResults.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblResults.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResults.ForeColor = System.Drawing.Color.Red
        Me.lblResults.Location = New System.Drawing.Point(262, 19)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(94, 49)
        Me.lblResults.TabIndex = 11
        Me.lblResults.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSearcher
        '
        Me.txtSearcher.Location = New System.Drawing.Point(3, 20)
        Me.txtSearcher.Name = "txtSearcher"
        Me.txtSearcher.Size = New System.Drawing.Size(253, 21)
        Me.txtSearcher.TabIndex = 0
        '
        'btnLoadAll
        '
        Me.btnLoadAll.Draw3DButton = False
        Me.btnLoadAll.DropDownMenu = Nothing
        Me.btnLoadAll.ForeColor = System.Drawing.Color.Blue
        Me.btnLoadAll.Location = New System.Drawing.Point(3, 47)
        Me.btnLoadAll.Name = "btnLoadAll"
        Me.btnLoadAll.Size = New System.Drawing.Size(125, 20)
        Me.btnLoadAll.TabIndex = 9
        Me.btnLoadAll.Text = "Load All..."
        Me.btnLoadAll.UseVisualStyleBackColor = True
        '
        'lvResults
        '
        Me.lvResults.BackColor = System.Drawing.Color.White
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvResults.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvResults.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(3, 73)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(353, 148)
        Me.lvResults.TabIndex = 1
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Bill of Lading"
        Me.ColumnHeader1.Width = 89
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Consignee"
        Me.ColumnHeader2.Width = 116
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Notify"
        Me.ColumnHeader3.Width = 76
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Status"
        Me.ColumnHeader4.Width = 54
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddPackagesToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(149, 26)
        '
        'AddPackagesToolStripMenuItem
        '
        Me.AddPackagesToolStripMenuItem.Name = "AddPackagesToolStripMenuItem"
        Me.AddPackagesToolStripMenuItem.Size = New System.Drawing.Size(148, 22)
        Me.AddPackagesToolStripMenuItem.Text = "Add Packages"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(3, 1)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(226, 15)
        Me.Label8.TabIndex = 46
        Me.Label8.Text = "Search  House by H/BL or  Client Name:"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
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
        Me.ImageList1.Images.SetKeyName(9, "CartonFermé.ico")
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.tsNoOfHouses})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 497)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(947, 22)
        Me.StatusStrip1.TabIndex = 74
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(110, 17)
        Me.ToolStripStatusLabel1.Text = "Number of Houses:"
        '
        'tsNoOfHouses
        '
        Me.tsNoOfHouses.BackColor = System.Drawing.Color.Transparent
        Me.tsNoOfHouses.Name = "tsNoOfHouses"
        Me.tsNoOfHouses.Size = New System.Drawing.Size(13, 17)
        Me.tsNoOfHouses.Text = "0"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lblContainerNumber)
        Me.KryptonPanel1.Controls.Add(Me.lblContainertype)
        Me.KryptonPanel1.Controls.Add(Me.Label3)
        Me.KryptonPanel1.Controls.Add(Me.Label23)
        Me.KryptonPanel1.Controls.Add(Me.Label1)
        Me.KryptonPanel1.Controls.Add(Me.lblOceanMstrBillofLading)
        Me.KryptonPanel1.Location = New System.Drawing.Point(5, 329)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = CType(3, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(364, 82)
        Me.KryptonPanel1.TabIndex = 75
        '
        'lblContainerNumber
        '
        Me.lblContainerNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblContainerNumber.ForeColor = System.Drawing.Color.Red
        Me.lblContainerNumber.Location = New System.Drawing.Point(163, 48)
        Me.lblContainerNumber.Name = "lblContainerNumber"
        Me.lblContainerNumber.Size = New System.Drawing.Size(179, 13)
        Me.lblContainerNumber.TabIndex = 68
        '
        'lblContainertype
        '
        Me.lblContainertype.BackColor = System.Drawing.Color.Transparent
        Me.lblContainertype.ForeColor = System.Drawing.Color.Red
        Me.lblContainertype.Location = New System.Drawing.Point(160, 31)
        Me.lblContainertype.Name = "lblContainertype"
        Me.lblContainertype.Size = New System.Drawing.Size(179, 13)
        Me.lblContainertype.TabIndex = 68
        '
        'pnlChange
        '
        Me.pnlChange.Controls.Add(Me.btnAddMorePackage)
        Me.pnlChange.Controls.Add(Me.btnAdd)
        Me.pnlChange.Controls.Add(Me.btnDelete)
        Me.pnlChange.Controls.Add(Me.btnExit)
        Me.pnlChange.Location = New System.Drawing.Point(375, 452)
        Me.pnlChange.Name = "pnlChange"
        Me.pnlChange.PanelBackStyle = CType(67, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlChange.Size = New System.Drawing.Size(503, 40)
        Me.pnlChange.TabIndex = 76
        '
        'btnAddMorePackage
        '
        Me.btnAddMorePackage.Location = New System.Drawing.Point(299, 4)
        Me.btnAddMorePackage.Name = "btnAddMorePackage"
        Me.btnAddMorePackage.Size = New System.Drawing.Size(200, 31)
        Me.btnAddMorePackage.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddMorePackage.TabIndex = 3
        Me.btnAddMorePackage.Values.Text = "Add / Edit More Packages"
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(947, 31)
        Me.KryptonHeader1.TabIndex = 77
        Me.KryptonHeader1.Values.Description = "House consignee, notify party,weight and tracking details"
        Me.KryptonHeader1.Values.Heading = "House Details"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(5, 37)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(350, 33)
        Me.KryptonButton1.TabIndex = 81
        Me.KryptonButton1.Values.Text = "Add / Edit Houses for a BL in the system"
        '
        'pnlNewBL
        '
        Me.pnlNewBL.Controls.Add(Me.lblNotFound)
        Me.pnlNewBL.Controls.Add(Me.btnBLOK)
        Me.pnlNewBL.Controls.Add(Me.KryptonLabel1)
        Me.pnlNewBL.Controls.Add(Me.txtBL)
        Me.pnlNewBL.Location = New System.Drawing.Point(5, 76)
        Me.pnlNewBL.Name = "pnlNewBL"
        Me.pnlNewBL.PaletteMode = CType(3, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.pnlNewBL.PanelBackStyle = CType(63, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlNewBL.Size = New System.Drawing.Size(350, 86)
        Me.pnlNewBL.TabIndex = 82
        Me.pnlNewBL.Visible = False
        '
        'lblNotFound
        '
        Me.lblNotFound.Location = New System.Drawing.Point(7, 61)
        Me.lblNotFound.Name = "lblNotFound"
        Me.lblNotFound.Size = New System.Drawing.Size(14, 18)
        Me.lblNotFound.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblNotFound.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotFound.TabIndex = 3
        Me.lblNotFound.Values.Text = "."
        '
        'btnBLOK
        '
        Me.btnBLOK.Location = New System.Drawing.Point(219, 55)
        Me.btnBLOK.Name = "btnBLOK"
        Me.btnBLOK.Size = New System.Drawing.Size(90, 25)
        Me.btnBLOK.TabIndex = 2
        Me.btnBLOK.Values.Text = "&OK"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(7, 30)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(80, 20)
        Me.KryptonLabel1.TabIndex = 1
        Me.KryptonLabel1.Values.Text = "Enter BL No.:"
        '
        'txtBL
        '
        Me.txtBL.Location = New System.Drawing.Point(87, 28)
        Me.txtBL.Name = "txtBL"
        Me.txtBL.Size = New System.Drawing.Size(222, 23)
        Me.txtBL.TabIndex = 0
        '
        'chkbxDifferentConsignee
        '
        Me.chkbxDifferentConsignee.AutoSize = True
        Me.chkbxDifferentConsignee.Location = New System.Drawing.Point(6, 49)
        Me.chkbxDifferentConsignee.Name = "chkbxDifferentConsignee"
        Me.chkbxDifferentConsignee.Size = New System.Drawing.Size(125, 18)
        Me.chkbxDifferentConsignee.TabIndex = 124
        Me.chkbxDifferentConsignee.Text = "Different Consignee:"
        Me.chkbxDifferentConsignee.UseVisualStyleBackColor = True
        '
        'cboConsignedTo
        '
        Me.cboConsignedTo.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboConsignedTo.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboConsignedTo.FormattingEnabled = True
        Me.cboConsignedTo.Location = New System.Drawing.Point(134, 47)
        Me.cboConsignedTo.Name = "cboConsignedTo"
        Me.cboConsignedTo.Size = New System.Drawing.Size(376, 21)
        Me.cboConsignedTo.Sorted = True
        Me.cboConsignedTo.TabIndex = 123
        Me.cboConsignedTo.Visible = False
        '
        'AddHouseOcean
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(947, 519)
        Me.Controls.Add(Me.pnlNewBL)
        Me.Controls.Add(Me.KryptonButton1)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.Controls.Add(Me.pnlChange)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.pnlEntities)
        Me.Controls.Add(Me.lblOceanMasterId)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddHouseOcean"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add House Consolidation"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.pnlPackage.ResumeLayout(False)
        Me.pnlPackage.PerformLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        CType(Me.nudNoOfPkgs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Parties.ResumeLayout(False)
        Me.Parties.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.pnlEntities.ResumeLayout(False)
        Me.pnlEntities.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.pnlChange, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlChange.ResumeLayout(False)
        CType(Me.pnlNewBL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNewBL.ResumeLayout(False)
        Me.pnlNewBL.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
