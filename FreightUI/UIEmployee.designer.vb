Partial Class UIEmployee
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIEmployee))
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblEmpNo = New System.Windows.Forms.Label()
        Me.ctmPicture = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuAddPicture = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRemovePicture = New System.Windows.Forms.ToolStripMenuItem()
        Me.Dialog = New System.Windows.Forms.OpenFileDialog()
        Me.lnkRefresh = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.pnlEmpNo = New System.Windows.Forms.Panel()
        Me.tmrSearcher = New System.Windows.Forms.Timer(Me.components)
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.pnlCommands = New System.Windows.Forms.Panel()
        Me.lnkLoadExcel = New System.Windows.Forms.LinkLabel()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.IconsList = New System.Windows.Forms.ImageList(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.lblId = New System.Windows.Forms.Label()
        Me.btnLoadAll = New Stimulsoft.Controls.StiToolButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSearcher = New System.Windows.Forms.TextBox()
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonLabel29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtNextOfKinPhone = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtNextOfKin = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtDriverLicense = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtPassportNo = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtAddress = New MaskedTextBox.MaskedTextBox()
        Me.txtCity = New MaskedTextBox.MaskedTextBox()
        Me.txtPhone = New MaskedTextBox.MaskedTextBox()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.btnPostionClassification = New System.Windows.Forms.Button()
        Me.pnlTermination = New System.Windows.Forms.Panel()
        Me.btnTerminationReason = New System.Windows.Forms.Button()
        Me.dtpTerminationDate = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel24 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboTerminationReason = New Stimulsoft.Controls.StiComboBox()
        Me.btnStaffType = New System.Windows.Forms.Button()
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboClassification = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboStaffType = New Stimulsoft.Controls.StiComboBox()
        Me.cboTitle = New Stimulsoft.Controls.StiComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboStaffStatus = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtCertificates = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboDepartment = New Stimulsoft.Controls.StiComboBox()
        Me.dtpDOE = New System.Windows.Forms.DateTimePicker()
        Me.btnDepartment = New System.Windows.Forms.Button()
        Me.cboLocation = New Stimulsoft.Controls.StiComboBox()
        Me.btnLocation = New System.Windows.Forms.Button()
        Me.KryptonPage3 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtTIN = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txtSSFNo = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.btnAddBank = New System.Windows.Forms.Button()
        Me.btnAddBranch = New System.Windows.Forms.Button()
        Me.cboBranch = New Stimulsoft.Controls.StiComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cboBank1 = New Stimulsoft.Controls.StiComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtAccountNo = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btnAddPAyGrade = New System.Windows.Forms.Button()
        Me.cboPayGrade = New Stimulsoft.Controls.StiComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lnkLoadActive = New System.Windows.Forms.LinkLabel()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblfileName = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlPicture = New System.Windows.Forms.Panel()
        Me.PicStudent = New System.Windows.Forms.PictureBox()
        Me.lblloadimg = New System.Windows.Forms.LinkLabel()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtMiddleName = New System.Windows.Forms.TextBox()
        Me.KryptonLabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel21 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtStaffNo = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpDOB = New System.Windows.Forms.DateTimePicker()
        Me.rbFemale = New System.Windows.Forms.RadioButton()
        Me.rbMale = New System.Windows.Forms.RadioButton()
        Me.cboMaritalStatus = New Stimulsoft.Controls.StiComboBox()
        Me.txtLastname = New System.Windows.Forms.TextBox()
        Me.txtEmail = New MaskedTextBox.MaskedTextBox()
        Me.txtname = New MaskedTextBox.MaskedTextBox()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.page_reload = New System.Windows.Forms.Timer(Me.components)
        Me.lnkActiveEmployees = New System.Windows.Forms.LinkLabel()
        Me.lblTotalEmp = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lvAllEmployees = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.ctmPicture.SuspendLayout()
        Me.pnlEmpNo.SuspendLayout()
        Me.pnlCommands.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        Me.pnlTermination.SuspendLayout()
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage3.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.pnlPicture.SuspendLayout()
        CType(Me.PicStudent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvAllEmployees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(12, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(86, 15)
        Me.Label10.TabIndex = 87
        Me.Label10.Text = "Employee #:"
        '
        'lblEmpNo
        '
        Me.lblEmpNo.AutoSize = True
        Me.lblEmpNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmpNo.ForeColor = System.Drawing.Color.Red
        Me.lblEmpNo.Location = New System.Drawing.Point(109, 12)
        Me.lblEmpNo.Name = "lblEmpNo"
        Me.lblEmpNo.Size = New System.Drawing.Size(12, 16)
        Me.lblEmpNo.TabIndex = 87
        Me.lblEmpNo.Text = "."
        '
        'ctmPicture
        '
        Me.ctmPicture.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ctmPicture.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAddPicture, Me.mnuRemovePicture})
        Me.ctmPicture.Name = "ctmPicture"
        Me.ctmPicture.Size = New System.Drawing.Size(153, 48)
        '
        'mnuAddPicture
        '
        Me.mnuAddPicture.Name = "mnuAddPicture"
        Me.mnuAddPicture.Size = New System.Drawing.Size(152, 22)
        Me.mnuAddPicture.Text = "Add Picture"
        '
        'mnuRemovePicture
        '
        Me.mnuRemovePicture.Name = "mnuRemovePicture"
        Me.mnuRemovePicture.Size = New System.Drawing.Size(152, 22)
        Me.mnuRemovePicture.Text = "Remove Picture"
        '
        'lnkRefresh
        '
        Me.lnkRefresh.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkRefresh.Location = New System.Drawing.Point(549, 8)
        Me.lnkRefresh.Name = "lnkRefresh"
        Me.lnkRefresh.Size = New System.Drawing.Size(51, 20)
        Me.lnkRefresh.TabIndex = 156
        Me.lnkRefresh.Values.Text = "Refresh"
        Me.lnkRefresh.Visible = False
        '
        'pnlEmpNo
        '
        Me.pnlEmpNo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlEmpNo.Controls.Add(Me.Label10)
        Me.pnlEmpNo.Controls.Add(Me.lblEmpNo)
        Me.pnlEmpNo.Location = New System.Drawing.Point(227, 96)
        Me.pnlEmpNo.Name = "pnlEmpNo"
        Me.pnlEmpNo.Size = New System.Drawing.Size(134, 59)
        Me.pnlEmpNo.TabIndex = 181
        Me.pnlEmpNo.Visible = False
        '
        'tmrSearcher
        '
        Me.tmrSearcher.Interval = 120000
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(355, 2)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(66, 34)
        Me.btnDelete.TabIndex = 1
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Visible = False
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(7, 4)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(115, 34)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'pnlCommands
        '
        Me.pnlCommands.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCommands.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pnlCommands.Controls.Add(Me.lnkLoadExcel)
        Me.pnlCommands.Controls.Add(Me.btnDelete)
        Me.pnlCommands.Controls.Add(Me.lnkRefresh)
        Me.pnlCommands.Controls.Add(Me.btnExit)
        Me.pnlCommands.Controls.Add(Me.btnAdd)
        Me.pnlCommands.Location = New System.Drawing.Point(361, 494)
        Me.pnlCommands.Name = "pnlCommands"
        Me.pnlCommands.Size = New System.Drawing.Size(642, 41)
        Me.pnlCommands.TabIndex = 154
        '
        'lnkLoadExcel
        '
        Me.lnkLoadExcel.AutoSize = True
        Me.lnkLoadExcel.Location = New System.Drawing.Point(446, 15)
        Me.lnkLoadExcel.Name = "lnkLoadExcel"
        Me.lnkLoadExcel.Size = New System.Drawing.Size(60, 13)
        Me.lnkLoadExcel.TabIndex = 3
        Me.lnkLoadExcel.TabStop = True
        Me.lnkLoadExcel.Text = "Load Excel"
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(191, 4)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(115, 34)
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'IconsList
        '
        Me.IconsList.ImageStream = CType(resources.GetObject("IconsList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.IconsList.TransparentColor = System.Drawing.Color.Transparent
        Me.IconsList.Images.SetKeyName(0, "1282141431_Profile.ico")
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lblResults)
        Me.KryptonPanel1.Controls.Add(Me.lblSaveResults)
        Me.KryptonPanel1.Controls.Add(Me.lblId)
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 501)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(355, 35)
        Me.KryptonPanel1.TabIndex = 159
        '
        'lblResults
        '
        Me.lblResults.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblResults.BackColor = System.Drawing.Color.Transparent
        Me.lblResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResults.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblResults.Location = New System.Drawing.Point(-649, 3)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(149, 32)
        Me.lblResults.TabIndex = 56
        '
        'lblSaveResults
        '
        Me.lblSaveResults.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(-485, 3)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(177, 25)
        Me.lblSaveResults.TabIndex = 180
        '
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.Location = New System.Drawing.Point(9, 15)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(13, 13)
        Me.lblId.TabIndex = 169
        Me.lblId.Text = "0"
        Me.lblId.Visible = False
        '
        'btnLoadAll
        '
        Me.btnLoadAll.Draw3DButton = False
        Me.btnLoadAll.DropDownMenu = Nothing
        Me.btnLoadAll.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnLoadAll.ForeColor = System.Drawing.Color.Blue
        Me.btnLoadAll.Location = New System.Drawing.Point(282, 8)
        Me.btnLoadAll.Name = "btnLoadAll"
        Me.btnLoadAll.Size = New System.Drawing.Size(73, 27)
        Me.btnLoadAll.TabIndex = 1
        Me.btnLoadAll.Text = "Search"
        Me.btnLoadAll.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(7, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 15)
        Me.Label4.TabIndex = 100
        Me.Label4.Text = "Search Employee:"
        '
        'txtSearcher
        '
        Me.txtSearcher.Location = New System.Drawing.Point(122, 12)
        Me.txtSearcher.MaxLength = 40
        Me.txtSearcher.Name = "txtSearcher"
        Me.txtSearcher.Size = New System.Drawing.Size(144, 20)
        Me.txtSearcher.TabIndex = 0
        '
        'KryptonNavigator1
        '
        Me.KryptonNavigator1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonNavigator1.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.KryptonNavigator1.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.KryptonNavigator1.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.KryptonNavigator1.Location = New System.Drawing.Point(3, 171)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage1, Me.KryptonPage2, Me.KryptonPage3})
        Me.KryptonNavigator1.SelectedIndex = 1
        Me.KryptonNavigator1.Size = New System.Drawing.Size(638, 310)
        Me.KryptonNavigator1.TabIndex = 12
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.KryptonLabel29)
        Me.KryptonPage1.Controls.Add(Me.Label20)
        Me.KryptonPage1.Controls.Add(Me.Label16)
        Me.KryptonPage1.Controls.Add(Me.Label15)
        Me.KryptonPage1.Controls.Add(Me.Label14)
        Me.KryptonPage1.Controls.Add(Me.Label13)
        Me.KryptonPage1.Controls.Add(Me.Label11)
        Me.KryptonPage1.Controls.Add(Me.KryptonLabel6)
        Me.KryptonPage1.Controls.Add(Me.KryptonLabel5)
        Me.KryptonPage1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPage1.Controls.Add(Me.txtNextOfKinPhone)
        Me.KryptonPage1.Controls.Add(Me.KryptonLabel4)
        Me.KryptonPage1.Controls.Add(Me.txtNextOfKin)
        Me.KryptonPage1.Controls.Add(Me.KryptonLabel9)
        Me.KryptonPage1.Controls.Add(Me.txtDriverLicense)
        Me.KryptonPage1.Controls.Add(Me.KryptonLabel7)
        Me.KryptonPage1.Controls.Add(Me.txtPassportNo)
        Me.KryptonPage1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPage1.Controls.Add(Me.txtAddress)
        Me.KryptonPage1.Controls.Add(Me.txtCity)
        Me.KryptonPage1.Controls.Add(Me.txtPhone)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(636, 283)
        Me.KryptonPage1.Text = "Contact Details"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "D6095539F7514EE95085AF6C1F3537D9"
        '
        'KryptonLabel29
        '
        Me.KryptonLabel29.Location = New System.Drawing.Point(425, 138)
        Me.KryptonLabel29.Name = "KryptonLabel29"
        Me.KryptonLabel29.Size = New System.Drawing.Size(88, 20)
        Me.KryptonLabel29.TabIndex = 162
        Me.KryptonLabel29.Values.Text = "Entry required"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Red
        Me.Label20.Location = New System.Drawing.Point(403, 140)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(15, 13)
        Me.Label20.TabIndex = 161
        Me.Label20.Text = "*"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(425, 10)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(15, 13)
        Me.Label16.TabIndex = 160
        Me.Label16.Text = "*"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Red
        Me.Label15.Location = New System.Drawing.Point(116, 134)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(15, 13)
        Me.Label15.TabIndex = 159
        Me.Label15.Text = "*"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(116, 98)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(15, 13)
        Me.Label14.TabIndex = 158
        Me.Label14.Text = "*"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(116, 60)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(15, 13)
        Me.Label13.TabIndex = 157
        Me.Label13.Text = "*"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(116, 13)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(15, 13)
        Me.Label11.TabIndex = 156
        Me.Label11.Text = "*"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(78, 58)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(34, 20)
        Me.KryptonLabel6.TabIndex = 155
        Me.KryptonLabel6.Values.Text = "City:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(355, 7)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(68, 20)
        Me.KryptonLabel5.TabIndex = 154
        Me.KryptonLabel5.Values.Text = "Phone No:"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(56, 12)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(57, 20)
        Me.KryptonLabel3.TabIndex = 153
        Me.KryptonLabel3.Values.Text = "Address:"
        '
        'txtNextOfKinPhone
        '
        Me.txtNextOfKinPhone.Location = New System.Drawing.Point(134, 129)
        Me.txtNextOfKinPhone.Name = "txtNextOfKinPhone"
        Me.txtNextOfKinPhone.Size = New System.Drawing.Size(186, 23)
        Me.txtNextOfKinPhone.TabIndex = 152
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(4, 132)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(112, 20)
        Me.KryptonLabel4.TabIndex = 151
        Me.KryptonLabel4.Values.Text = "Next of Kin Phone:"
        '
        'txtNextOfKin
        '
        Me.txtNextOfKin.Location = New System.Drawing.Point(134, 94)
        Me.txtNextOfKin.Name = "txtNextOfKin"
        Me.txtNextOfKin.Size = New System.Drawing.Size(186, 23)
        Me.txtNextOfKin.TabIndex = 144
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(6, 96)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(110, 20)
        Me.KryptonLabel9.TabIndex = 150
        Me.KryptonLabel9.Values.Text = "Next of Kin Name:"
        '
        'txtDriverLicense
        '
        Me.txtDriverLicense.Location = New System.Drawing.Point(459, 77)
        Me.txtDriverLicense.Name = "txtDriverLicense"
        Me.txtDriverLicense.Size = New System.Drawing.Size(138, 23)
        Me.txtDriverLicense.TabIndex = 147
        Me.txtDriverLicense.Visible = False
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(386, 77)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(73, 20)
        Me.KryptonLabel7.TabIndex = 149
        Me.KryptonLabel7.Values.Text = "ID Number:"
        Me.KryptonLabel7.Visible = False
        '
        'txtPassportNo
        '
        Me.txtPassportNo.Location = New System.Drawing.Point(459, 44)
        Me.txtPassportNo.Name = "txtPassportNo"
        Me.txtPassportNo.Size = New System.Drawing.Size(138, 23)
        Me.txtPassportNo.TabIndex = 146
        Me.txtPassportNo.Visible = False
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(329, 45)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(135, 20)
        Me.KryptonLabel2.TabIndex = 148
        Me.KryptonLabel2.Values.Text = "ID Type (E.g. Passport):"
        Me.KryptonLabel2.Visible = False
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(134, 8)
        Me.txtAddress.Masked = MaskedTextBox.Mask.Undefined
        Me.txtAddress.MaxLength = 100
        Me.txtAddress.Multiline = True
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAddress.Size = New System.Drawing.Size(186, 33)
        Me.txtAddress.TabIndex = 142
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(134, 58)
        Me.txtCity.Masked = MaskedTextBox.Mask.Undefined
        Me.txtCity.MaxLength = 25
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(186, 20)
        Me.txtCity.TabIndex = 143
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(440, 9)
        Me.txtPhone.Masked = MaskedTextBox.Mask.Undefined
        Me.txtPhone.MaxLength = 20
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(155, 20)
        Me.txtPhone.TabIndex = 145
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Controls.Add(Me.btnPostionClassification)
        Me.KryptonPage2.Controls.Add(Me.pnlTermination)
        Me.KryptonPage2.Controls.Add(Me.btnStaffType)
        Me.KryptonPage2.Controls.Add(Me.KryptonLabel18)
        Me.KryptonPage2.Controls.Add(Me.cboClassification)
        Me.KryptonPage2.Controls.Add(Me.KryptonLabel17)
        Me.KryptonPage2.Controls.Add(Me.cboStaffType)
        Me.KryptonPage2.Controls.Add(Me.cboTitle)
        Me.KryptonPage2.Controls.Add(Me.Label25)
        Me.KryptonPage2.Controls.Add(Me.Label24)
        Me.KryptonPage2.Controls.Add(Me.Label23)
        Me.KryptonPage2.Controls.Add(Me.Label22)
        Me.KryptonPage2.Controls.Add(Me.Label21)
        Me.KryptonPage2.Controls.Add(Me.KryptonLabel19)
        Me.KryptonPage2.Controls.Add(Me.cboStaffStatus)
        Me.KryptonPage2.Controls.Add(Me.KryptonLabel14)
        Me.KryptonPage2.Controls.Add(Me.KryptonLabel13)
        Me.KryptonPage2.Controls.Add(Me.KryptonLabel12)
        Me.KryptonPage2.Controls.Add(Me.KryptonLabel11)
        Me.KryptonPage2.Controls.Add(Me.txtCertificates)
        Me.KryptonPage2.Controls.Add(Me.KryptonLabel15)
        Me.KryptonPage2.Controls.Add(Me.KryptonLabel16)
        Me.KryptonPage2.Controls.Add(Me.cboDepartment)
        Me.KryptonPage2.Controls.Add(Me.dtpDOE)
        Me.KryptonPage2.Controls.Add(Me.btnDepartment)
        Me.KryptonPage2.Controls.Add(Me.cboLocation)
        Me.KryptonPage2.Controls.Add(Me.btnLocation)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(636, 283)
        Me.KryptonPage2.Text = "Employment Details"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "3973ED0ABED8468EC1B3F6E0CA332C91"
        '
        'btnPostionClassification
        '
        Me.btnPostionClassification.Location = New System.Drawing.Point(370, 153)
        Me.btnPostionClassification.Name = "btnPostionClassification"
        Me.btnPostionClassification.Size = New System.Drawing.Size(27, 23)
        Me.btnPostionClassification.TabIndex = 187
        Me.btnPostionClassification.Text = "+"
        Me.btnPostionClassification.UseVisualStyleBackColor = True
        '
        'pnlTermination
        '
        Me.pnlTermination.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlTermination.Controls.Add(Me.btnTerminationReason)
        Me.pnlTermination.Controls.Add(Me.dtpTerminationDate)
        Me.pnlTermination.Controls.Add(Me.KryptonLabel24)
        Me.pnlTermination.Controls.Add(Me.KryptonLabel20)
        Me.pnlTermination.Controls.Add(Me.cboTerminationReason)
        Me.pnlTermination.Location = New System.Drawing.Point(7, 211)
        Me.pnlTermination.Name = "pnlTermination"
        Me.pnlTermination.Size = New System.Drawing.Size(622, 69)
        Me.pnlTermination.TabIndex = 186
        Me.pnlTermination.Visible = False
        '
        'btnTerminationReason
        '
        Me.btnTerminationReason.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTerminationReason.Location = New System.Drawing.Point(591, 5)
        Me.btnTerminationReason.Name = "btnTerminationReason"
        Me.btnTerminationReason.Size = New System.Drawing.Size(27, 23)
        Me.btnTerminationReason.TabIndex = 188
        Me.btnTerminationReason.Text = "+"
        Me.btnTerminationReason.UseVisualStyleBackColor = True
        '
        'dtpTerminationDate
        '
        Me.dtpTerminationDate.CustomFormat = "dd MMM yyyy"
        Me.dtpTerminationDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTerminationDate.Location = New System.Drawing.Point(137, 8)
        Me.dtpTerminationDate.Name = "dtpTerminationDate"
        Me.dtpTerminationDate.Size = New System.Drawing.Size(146, 20)
        Me.dtpTerminationDate.TabIndex = 182
        Me.dtpTerminationDate.Value = New Date(2001, 1, 1, 15, 28, 0, 0)
        '
        'KryptonLabel24
        '
        Me.KryptonLabel24.Location = New System.Drawing.Point(5, 38)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(122, 20)
        Me.KryptonLabel24.TabIndex = 185
        Me.KryptonLabel24.Values.Text = "Termination Reason:"
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.Location = New System.Drawing.Point(19, 11)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(108, 20)
        Me.KryptonLabel20.TabIndex = 183
        Me.KryptonLabel20.Values.Text = "Termination Date:"
        '
        'cboTerminationReason
        '
        Me.cboTerminationReason.DisplayMember = "id"
        Me.cboTerminationReason.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTerminationReason.FormattingEnabled = True
        Me.cboTerminationReason.Location = New System.Drawing.Point(138, 35)
        Me.cboTerminationReason.Name = "cboTerminationReason"
        Me.cboTerminationReason.Size = New System.Drawing.Size(480, 21)
        Me.cboTerminationReason.TabIndex = 184
        Me.cboTerminationReason.ValueMember = "id"
        '
        'btnStaffType
        '
        Me.btnStaffType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnStaffType.Location = New System.Drawing.Point(339, 124)
        Me.btnStaffType.Name = "btnStaffType"
        Me.btnStaffType.Size = New System.Drawing.Size(25, 23)
        Me.btnStaffType.TabIndex = 176
        Me.btnStaffType.Text = "+"
        Me.btnStaffType.UseVisualStyleBackColor = True
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Location = New System.Drawing.Point(4, 154)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(131, 20)
        Me.KryptonLabel18.TabIndex = 175
        Me.KryptonLabel18.Values.Text = "Position Classification:"
        '
        'cboClassification
        '
        Me.cboClassification.DisplayMember = "id"
        Me.cboClassification.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClassification.FormattingEnabled = True
        Me.cboClassification.Items.AddRange(New Object() {"JUNIOR", "INTERMEDIATE", "SENIOR"})
        Me.cboClassification.Location = New System.Drawing.Point(141, 154)
        Me.cboClassification.Name = "cboClassification"
        Me.cboClassification.Size = New System.Drawing.Size(223, 21)
        Me.cboClassification.TabIndex = 174
        Me.cboClassification.ValueMember = "id"
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Location = New System.Drawing.Point(4, 128)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(119, 20)
        Me.KryptonLabel17.TabIndex = 175
        Me.KryptonLabel17.Values.Text = "Employment Status:"
        '
        'cboStaffType
        '
        Me.cboStaffType.DisplayMember = "id"
        Me.cboStaffType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStaffType.FormattingEnabled = True
        Me.cboStaffType.Location = New System.Drawing.Point(124, 124)
        Me.cboStaffType.Name = "cboStaffType"
        Me.cboStaffType.Size = New System.Drawing.Size(209, 21)
        Me.cboStaffType.TabIndex = 174
        Me.cboStaffType.ValueMember = "id"
        '
        'cboTitle
        '
        Me.cboTitle.DisplayMember = "id"
        Me.cboTitle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTitle.FormattingEnabled = True
        Me.cboTitle.Items.AddRange(New Object() {"ACCOUNTANT", "ACCOUNTS OFFICER", "ACCOUNTS SUPERVISOR", "ADMINISTRATOR", "ASST MANAGER", "ASST. ACCOUNTS OFFICER", "ASST. DIRECTOR", "AUDITOR", "CASHIER", "CEO", "CFO", "CHIEF ACCOUNTANT", "CLEANER", "CLEANER/ OFFICE ASSISTANT", "CLIENT EXECUTIVE", "CONSOLIDATION MANAGER", "CONSOLIDATION OFFICER", "CONSOLIDATION SUPERVISOR", "COO", "COURIER", "CTO", "DELIVERY CLERK", "DIRECTOR", "DIRECTOR GENERAL", "DIRECTOR OF OPERATIONS", "DISPATCH RIDER", "DRIVER", "EMPLOYEE", "EXECUTIVE DIRECTOR", "EXECUTIVE SECRETARY", "EXPORT DIRECTOR", "EXPORT MANAGER", "EXPORT OFFICER", "EXPORT SUPERVISOR", "FIELD OFFICER", "FIELD OPERATIVE", "FINANCE MANAGER", "FRONT DESK OFFICER", "FRONT DESK PERSONNEL", "GC-NET MANAGERESS", "GC-NET OFFICER", "GC-NET OPERATOR", "GC-NET SUPERVISOR", "GENERAL MANAGER", "HARBOUR SUPERVISOR", "HUMAN RESOURCE DIRECTOR", "HUMAN RESOURCE MANAGER", "HUMAN RESOURCE OFFICER", "IMPORTS MANAGER", "IMPORTS SUPERVISOR", "IT", "IT MANAGER", "IT OFFICER", "LOGISTICS OFFICER", "LOGISTICS OPERATOR", "MANAGER", "MANAGERESS", "MANAGING DIRECTOR", "MARKETING EXECUTIVE", "MARKETING OFFICER", "MESSENGER", "OFFICE MANAGER", "OFFICE MANAGER", "OPERATIONS", "OPERATIONS OFFICER", "OPERATIONS SUPERVISOR", "OPRATIONS DIRECTOR", "P. A.", "PORT OFFICER", "PORT OPERATIVE", "RECEPTIONIST", "RELEASE CLERK", "SALES MANAGER", "SALES REPRESENTATIVE", "SALES/MARKETING MGR", "SALES/MARKETING SUPERVISOR", "SECRETARY", "SECURITY OFFICER", "SOCIAL NETWORK EDITOR", "TRANSPORT MANAGER", "TRANSPORT OFFICER", "TRANSPORT SUPERVISOR", "TYPIST"})
        Me.cboTitle.Location = New System.Drawing.Point(106, 34)
        Me.cboTitle.Name = "cboTitle"
        Me.cboTitle.Size = New System.Drawing.Size(186, 21)
        Me.cboTitle.Sorted = True
        Me.cboTitle.TabIndex = 173
        Me.cboTitle.ValueMember = "id"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Red
        Me.Label25.Location = New System.Drawing.Point(81, 193)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(15, 13)
        Me.Label25.TabIndex = 172
        Me.Label25.Text = "*"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Red
        Me.Label24.Location = New System.Drawing.Point(118, 7)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(15, 13)
        Me.Label24.TabIndex = 171
        Me.Label24.Text = "*"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Red
        Me.Label23.Location = New System.Drawing.Point(85, 100)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(15, 13)
        Me.Label23.TabIndex = 170
        Me.Label23.Text = "*"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Red
        Me.Label22.Location = New System.Drawing.Point(83, 66)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(15, 13)
        Me.Label22.TabIndex = 169
        Me.Label22.Text = "*"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(87, 31)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(15, 13)
        Me.Label21.TabIndex = 168
        Me.Label21.Text = "*"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Location = New System.Drawing.Point(12, 187)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(72, 20)
        Me.KryptonLabel19.TabIndex = 158
        Me.KryptonLabel19.Values.Text = "Availability:"
        '
        'cboStaffStatus
        '
        Me.cboStaffStatus.DisplayMember = "id"
        Me.cboStaffStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStaffStatus.Enabled = False
        Me.cboStaffStatus.FormattingEnabled = True
        Me.cboStaffStatus.Items.AddRange(New Object() {"ACTIVE", "ANNUAL PAID LEAVE", "MATERNITY LEAVE", "CASUAL LEAVE", "SICK LEAVE", "ABSENT", "ABSENT WITH PERMISSION", "OFFICIAL ASSIGNMENT", "INACTIVE"})
        Me.cboStaffStatus.Location = New System.Drawing.Point(103, 184)
        Me.cboStaffStatus.Name = "cboStaffStatus"
        Me.cboStaffStatus.Size = New System.Drawing.Size(220, 21)
        Me.cboStaffStatus.TabIndex = 157
        Me.cboStaffStatus.ValueMember = "id"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Location = New System.Drawing.Point(4, 30)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(91, 20)
        Me.KryptonLabel14.TabIndex = 154
        Me.KryptonLabel14.Values.Text = "Position (Title):"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Location = New System.Drawing.Point(8, 65)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(79, 20)
        Me.KryptonLabel13.TabIndex = 153
        Me.KryptonLabel13.Values.Text = "Department:"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Location = New System.Drawing.Point(25, 97)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel12.TabIndex = 152
        Me.KryptonLabel12.Values.Text = "Location:"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Location = New System.Drawing.Point(7, 5)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(111, 20)
        Me.KryptonLabel11.TabIndex = 151
        Me.KryptonLabel11.Values.Text = "Employment Date:"
        '
        'txtCertificates
        '
        Me.txtCertificates.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCertificates.Location = New System.Drawing.Point(405, 3)
        Me.txtCertificates.Multiline = True
        Me.txtCertificates.Name = "txtCertificates"
        Me.txtCertificates.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCertificates.Size = New System.Drawing.Size(224, 202)
        Me.txtCertificates.TabIndex = 150
        Me.txtCertificates.Text = "x"
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Location = New System.Drawing.Point(328, 23)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(74, 20)
        Me.KryptonLabel15.TabIndex = 149
        Me.KryptonLabel15.Values.Text = "Certificates:"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Location = New System.Drawing.Point(309, 5)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(93, 20)
        Me.KryptonLabel16.TabIndex = 149
        Me.KryptonLabel16.Values.Text = "Qualifications /"
        '
        'cboDepartment
        '
        Me.cboDepartment.DisplayMember = "id"
        Me.cboDepartment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDepartment.FormattingEnabled = True
        Me.cboDepartment.Location = New System.Drawing.Point(106, 64)
        Me.cboDepartment.Name = "cboDepartment"
        Me.cboDepartment.Size = New System.Drawing.Size(143, 21)
        Me.cboDepartment.TabIndex = 141
        Me.cboDepartment.ValueMember = "id"
        '
        'dtpDOE
        '
        Me.dtpDOE.CustomFormat = "dd MMM yyyy"
        Me.dtpDOE.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDOE.Location = New System.Drawing.Point(139, 5)
        Me.dtpDOE.Name = "dtpDOE"
        Me.dtpDOE.Size = New System.Drawing.Size(108, 20)
        Me.dtpDOE.TabIndex = 144
        '
        'btnDepartment
        '
        Me.btnDepartment.Location = New System.Drawing.Point(255, 63)
        Me.btnDepartment.Name = "btnDepartment"
        Me.btnDepartment.Size = New System.Drawing.Size(24, 23)
        Me.btnDepartment.TabIndex = 148
        Me.btnDepartment.Text = "+"
        Me.btnDepartment.UseVisualStyleBackColor = True
        '
        'cboLocation
        '
        Me.cboLocation.DisplayMember = "id"
        Me.cboLocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLocation.FormattingEnabled = True
        Me.cboLocation.Location = New System.Drawing.Point(106, 94)
        Me.cboLocation.Name = "cboLocation"
        Me.cboLocation.Size = New System.Drawing.Size(143, 21)
        Me.cboLocation.TabIndex = 142
        Me.cboLocation.ValueMember = "id"
        '
        'btnLocation
        '
        Me.btnLocation.Location = New System.Drawing.Point(256, 95)
        Me.btnLocation.Name = "btnLocation"
        Me.btnLocation.Size = New System.Drawing.Size(24, 23)
        Me.btnLocation.TabIndex = 147
        Me.btnLocation.Text = "+"
        Me.btnLocation.UseVisualStyleBackColor = True
        '
        'KryptonPage3
        '
        Me.KryptonPage3.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage3.Controls.Add(Me.Label26)
        Me.KryptonPage3.Controls.Add(Me.txtTIN)
        Me.KryptonPage3.Controls.Add(Me.Label27)
        Me.KryptonPage3.Controls.Add(Me.txtSSFNo)
        Me.KryptonPage3.Controls.Add(Me.Label28)
        Me.KryptonPage3.Controls.Add(Me.btnAddBank)
        Me.KryptonPage3.Controls.Add(Me.btnAddBranch)
        Me.KryptonPage3.Controls.Add(Me.cboBranch)
        Me.KryptonPage3.Controls.Add(Me.Label17)
        Me.KryptonPage3.Controls.Add(Me.cboBank1)
        Me.KryptonPage3.Controls.Add(Me.Label18)
        Me.KryptonPage3.Controls.Add(Me.txtAccountNo)
        Me.KryptonPage3.Controls.Add(Me.Label19)
        Me.KryptonPage3.Controls.Add(Me.btnAddPAyGrade)
        Me.KryptonPage3.Controls.Add(Me.cboPayGrade)
        Me.KryptonPage3.Controls.Add(Me.Label9)
        Me.KryptonPage3.Flags = 65534
        Me.KryptonPage3.LastVisibleSet = True
        Me.KryptonPage3.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage3.Name = "KryptonPage3"
        Me.KryptonPage3.Size = New System.Drawing.Size(636, 231)
        Me.KryptonPage3.Text = "Payroll Info"
        Me.KryptonPage3.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage3.UniqueName = "A2825586658A4AC12EBB2D0E07561E87"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Red
        Me.Label26.Location = New System.Drawing.Point(453, 43)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(167, 13)
        Me.Label26.TabIndex = 139
        Me.Label26.Text = "If No SSNIT leave BLANK"
        '
        'txtTIN
        '
        Me.txtTIN.Location = New System.Drawing.Point(454, 77)
        Me.txtTIN.MaxLength = 30
        Me.txtTIN.Name = "txtTIN"
        Me.txtTIN.Size = New System.Drawing.Size(176, 20)
        Me.txtTIN.TabIndex = 135
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(380, 80)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(62, 13)
        Me.Label27.TabIndex = 137
        Me.Label27.Text = "Tax ID. No:"
        '
        'txtSSFNo
        '
        Me.txtSSFNo.Location = New System.Drawing.Point(454, 12)
        Me.txtSSFNo.MaxLength = 30
        Me.txtSSFNo.Name = "txtSSFNo"
        Me.txtSSFNo.Size = New System.Drawing.Size(176, 20)
        Me.txtSSFNo.TabIndex = 136
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(395, 12)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(47, 13)
        Me.Label28.TabIndex = 138
        Me.Label28.Text = "SSF No:"
        '
        'btnAddBank
        '
        Me.btnAddBank.Location = New System.Drawing.Point(298, 58)
        Me.btnAddBank.Name = "btnAddBank"
        Me.btnAddBank.Size = New System.Drawing.Size(25, 23)
        Me.btnAddBank.TabIndex = 53
        Me.btnAddBank.Text = "+"
        Me.btnAddBank.UseVisualStyleBackColor = True
        '
        'btnAddBranch
        '
        Me.btnAddBranch.Location = New System.Drawing.Point(298, 95)
        Me.btnAddBranch.Name = "btnAddBranch"
        Me.btnAddBranch.Size = New System.Drawing.Size(25, 23)
        Me.btnAddBranch.TabIndex = 55
        Me.btnAddBranch.Text = "+"
        Me.btnAddBranch.UseVisualStyleBackColor = True
        '
        'cboBranch
        '
        Me.cboBranch.DisplayMember = "id"
        Me.cboBranch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBranch.FormattingEnabled = True
        Me.cboBranch.Location = New System.Drawing.Point(116, 95)
        Me.cboBranch.Name = "cboBranch"
        Me.cboBranch.Size = New System.Drawing.Size(176, 21)
        Me.cboBranch.TabIndex = 54
        Me.cboBranch.ValueMember = "id"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(30, 97)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 15)
        Me.Label17.TabIndex = 58
        Me.Label17.Text = "Bank Branch:"
        '
        'cboBank1
        '
        Me.cboBank1.DisplayMember = "id"
        Me.cboBank1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBank1.FormattingEnabled = True
        Me.cboBank1.Location = New System.Drawing.Point(116, 58)
        Me.cboBank1.Name = "cboBank1"
        Me.cboBank1.Size = New System.Drawing.Size(176, 21)
        Me.cboBank1.TabIndex = 52
        Me.cboBank1.ValueMember = "id"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(14, 60)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(96, 15)
        Me.Label18.TabIndex = 59
        Me.Label18.Text = "Employee Bank:"
        '
        'txtAccountNo
        '
        Me.txtAccountNo.Location = New System.Drawing.Point(116, 129)
        Me.txtAccountNo.MaxLength = 30
        Me.txtAccountNo.Name = "txtAccountNo"
        Me.txtAccountNo.Size = New System.Drawing.Size(176, 20)
        Me.txtAccountNo.TabIndex = 56
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(34, 132)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(67, 13)
        Me.Label19.TabIndex = 57
        Me.Label19.Text = "Account No:"
        '
        'btnAddPAyGrade
        '
        Me.btnAddPAyGrade.Location = New System.Drawing.Point(298, 13)
        Me.btnAddPAyGrade.Name = "btnAddPAyGrade"
        Me.btnAddPAyGrade.Size = New System.Drawing.Size(25, 23)
        Me.btnAddPAyGrade.TabIndex = 50
        Me.btnAddPAyGrade.Text = "+"
        Me.btnAddPAyGrade.UseVisualStyleBackColor = True
        '
        'cboPayGrade
        '
        Me.cboPayGrade.DisplayMember = "id"
        Me.cboPayGrade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayGrade.FormattingEnabled = True
        Me.cboPayGrade.Location = New System.Drawing.Point(77, 14)
        Me.cboPayGrade.Name = "cboPayGrade"
        Me.cboPayGrade.Size = New System.Drawing.Size(202, 21)
        Me.cboPayGrade.TabIndex = 49
        Me.cboPayGrade.ValueMember = "id"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 15)
        Me.Label9.TabIndex = 51
        Me.Label9.Text = "Pay Grade:"
        '
        'lnkLoadActive
        '
        Me.lnkLoadActive.AutoSize = True
        Me.lnkLoadActive.BackColor = System.Drawing.Color.Transparent
        Me.lnkLoadActive.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkLoadActive.Location = New System.Drawing.Point(10, 9)
        Me.lnkLoadActive.Name = "lnkLoadActive"
        Me.lnkLoadActive.Size = New System.Drawing.Size(118, 13)
        Me.lnkLoadActive.TabIndex = 226
        Me.lnkLoadActive.TabStop = True
        Me.lnkLoadActive.Text = "Load Active Employees"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.lblfileName)
        Me.pnlMain.Controls.Add(Me.pnlPicture)
        Me.pnlMain.Controls.Add(Me.pnlEmpNo)
        Me.pnlMain.Controls.Add(Me.KryptonLabel10)
        Me.pnlMain.Controls.Add(Me.txtMiddleName)
        Me.pnlMain.Controls.Add(Me.KryptonLabel27)
        Me.pnlMain.Controls.Add(Me.KryptonLabel28)
        Me.pnlMain.Controls.Add(Me.KryptonLabel25)
        Me.pnlMain.Controls.Add(Me.KryptonLabel23)
        Me.pnlMain.Controls.Add(Me.KryptonLabel22)
        Me.pnlMain.Controls.Add(Me.KryptonLabel21)
        Me.pnlMain.Controls.Add(Me.KryptonLabel8)
        Me.pnlMain.Controls.Add(Me.txtStaffNo)
        Me.pnlMain.Controls.Add(Me.KryptonLabel1)
        Me.pnlMain.Controls.Add(Me.dtpDOB)
        Me.pnlMain.Controls.Add(Me.rbFemale)
        Me.pnlMain.Controls.Add(Me.rbMale)
        Me.pnlMain.Controls.Add(Me.cboMaritalStatus)
        Me.pnlMain.Controls.Add(Me.txtLastname)
        Me.pnlMain.Controls.Add(Me.txtEmail)
        Me.pnlMain.Controls.Add(Me.txtname)
        Me.pnlMain.Controls.Add(Me.KryptonNavigator1)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(361, 2)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(646, 486)
        Me.pnlMain.TabIndex = 147
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(490, 111)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(15, 13)
        Me.Label8.TabIndex = 165
        Me.Label8.Text = "*"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(214, 111)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(15, 13)
        Me.Label7.TabIndex = 164
        Me.Label7.Text = "*"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(481, 56)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(15, 13)
        Me.Label6.TabIndex = 163
        Me.Label6.Text = "*"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(338, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(15, 13)
        Me.Label5.TabIndex = 162
        Me.Label5.Text = "*"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(496, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(15, 13)
        Me.Label3.TabIndex = 161
        Me.Label3.Text = "*"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(379, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 13)
        Me.Label2.TabIndex = 160
        Me.Label2.Text = "*"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(239, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 13)
        Me.Label1.TabIndex = 159
        Me.Label1.Text = "*"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(69, 5)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(15, 13)
        Me.Label12.TabIndex = 158
        Me.Label12.Text = "*"
        '
        'lblfileName
        '
        Me.lblfileName.Location = New System.Drawing.Point(154, 92)
        Me.lblfileName.Name = "lblfileName"
        Me.lblfileName.Size = New System.Drawing.Size(13, 20)
        Me.lblfileName.TabIndex = 157
        Me.lblfileName.Values.Text = "."
        '
        'pnlPicture
        '
        Me.pnlPicture.Controls.Add(Me.PicStudent)
        Me.pnlPicture.Controls.Add(Me.lblloadimg)
        Me.pnlPicture.Location = New System.Drawing.Point(14, 73)
        Me.pnlPicture.Name = "pnlPicture"
        Me.pnlPicture.Size = New System.Drawing.Size(140, 92)
        Me.pnlPicture.TabIndex = 144
        Me.pnlPicture.Visible = False
        '
        'PicStudent
        '
        Me.PicStudent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicStudent.Location = New System.Drawing.Point(3, 3)
        Me.PicStudent.Name = "PicStudent"
        Me.PicStudent.Size = New System.Drawing.Size(131, 89)
        Me.PicStudent.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicStudent.TabIndex = 87
        Me.PicStudent.TabStop = False
        '
        'lblloadimg
        '
        Me.lblloadimg.AutoSize = True
        Me.lblloadimg.Location = New System.Drawing.Point(65, 150)
        Me.lblloadimg.Name = "lblloadimg"
        Me.lblloadimg.Size = New System.Drawing.Size(67, 13)
        Me.lblloadimg.TabIndex = 0
        Me.lblloadimg.TabStop = True
        Me.lblloadimg.Text = "Load Picture"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(298, 3)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(87, 20)
        Me.KryptonLabel10.TabIndex = 156
        Me.KryptonLabel10.Values.Text = "Middle Name:"
        '
        'txtMiddleName
        '
        Me.txtMiddleName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMiddleName.Location = New System.Drawing.Point(303, 27)
        Me.txtMiddleName.Name = "txtMiddleName"
        Me.txtMiddleName.Size = New System.Drawing.Size(103, 20)
        Me.txtMiddleName.TabIndex = 135
        '
        'KryptonLabel27
        '
        Me.KryptonLabel27.Location = New System.Drawing.Point(400, 107)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.Size = New System.Drawing.Size(88, 20)
        Me.KryptonLabel27.TabIndex = 155
        Me.KryptonLabel27.Values.Text = "Marital Status:"
        '
        'KryptonLabel28
        '
        Me.KryptonLabel28.Location = New System.Drawing.Point(8, 28)
        Me.KryptonLabel28.Name = "KryptonLabel28"
        Me.KryptonLabel28.Size = New System.Drawing.Size(51, 20)
        Me.KryptonLabel28.TabIndex = 153
        Me.KryptonLabel28.Values.Text = "Picture:"
        Me.KryptonLabel28.Visible = False
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.Location = New System.Drawing.Point(173, 107)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(42, 20)
        Me.KryptonLabel25.TabIndex = 152
        Me.KryptonLabel25.Values.Text = "Email:"
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.Location = New System.Drawing.Point(401, 56)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(82, 20)
        Me.KryptonLabel23.TabIndex = 150
        Me.KryptonLabel23.Values.Text = "Date of Birth:"
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Location = New System.Drawing.Point(169, 73)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(53, 20)
        Me.KryptonLabel22.TabIndex = 149
        Me.KryptonLabel22.Values.Text = "Gender:"
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.Location = New System.Drawing.Point(169, 3)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(72, 20)
        Me.KryptonLabel21.TabIndex = 148
        Me.KryptonLabel21.Values.Text = "First Name:"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(427, 2)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(71, 20)
        Me.KryptonLabel8.TabIndex = 147
        Me.KryptonLabel8.Values.Text = "Last Name:"
        '
        'txtStaffNo
        '
        Me.txtStaffNo.Location = New System.Drawing.Point(90, 2)
        Me.txtStaffNo.Name = "txtStaffNo"
        Me.txtStaffNo.Size = New System.Drawing.Size(56, 23)
        Me.txtStaffNo.TabIndex = 133
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(14, 2)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(58, 20)
        Me.KryptonLabel1.TabIndex = 146
        Me.KryptonLabel1.Values.Text = "Staff No:"
        '
        'dtpDOB
        '
        Me.dtpDOB.CustomFormat = "dd MMM yyyy"
        Me.dtpDOB.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDOB.Location = New System.Drawing.Point(402, 80)
        Me.dtpDOB.Name = "dtpDOB"
        Me.dtpDOB.Size = New System.Drawing.Size(161, 20)
        Me.dtpDOB.TabIndex = 139
        '
        'rbFemale
        '
        Me.rbFemale.AutoSize = True
        Me.rbFemale.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbFemale.Location = New System.Drawing.Point(280, 73)
        Me.rbFemale.Name = "rbFemale"
        Me.rbFemale.Size = New System.Drawing.Size(58, 17)
        Me.rbFemale.TabIndex = 138
        Me.rbFemale.Text = "Female"
        '
        'rbMale
        '
        Me.rbMale.AutoSize = True
        Me.rbMale.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbMale.Location = New System.Drawing.Point(227, 73)
        Me.rbMale.Name = "rbMale"
        Me.rbMale.Size = New System.Drawing.Size(47, 17)
        Me.rbMale.TabIndex = 137
        Me.rbMale.Text = "Male"
        '
        'cboMaritalStatus
        '
        Me.cboMaritalStatus.DisplayMember = "id"
        Me.cboMaritalStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMaritalStatus.FormattingEnabled = True
        Me.cboMaritalStatus.Items.AddRange(New Object() {"DIVORCED", "MARRIED", "OTHER", "SEPERATED", "SINGLE", "WIDOWED"})
        Me.cboMaritalStatus.Location = New System.Drawing.Point(401, 130)
        Me.cboMaritalStatus.Name = "cboMaritalStatus"
        Me.cboMaritalStatus.Size = New System.Drawing.Size(162, 21)
        Me.cboMaritalStatus.Sorted = True
        Me.cboMaritalStatus.TabIndex = 141
        Me.cboMaritalStatus.ValueMember = "id"
        '
        'txtLastname
        '
        Me.txtLastname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLastname.Location = New System.Drawing.Point(432, 26)
        Me.txtLastname.Name = "txtLastname"
        Me.txtLastname.Size = New System.Drawing.Size(173, 20)
        Me.txtLastname.TabIndex = 136
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(175, 131)
        Me.txtEmail.Masked = MaskedTextBox.Mask.Undefined
        Me.txtEmail.MaxLength = 30
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(186, 20)
        Me.txtEmail.TabIndex = 140
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(169, 26)
        Me.txtname.Masked = MaskedTextBox.Mask.Undefined
        Me.txtname.MaxLength = 100
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(113, 20)
        Me.txtname.TabIndex = 134
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'page_reload
        '
        Me.page_reload.Interval = 120000
        '
        'lnkActiveEmployees
        '
        Me.lnkActiveEmployees.AutoSize = True
        Me.lnkActiveEmployees.BackColor = System.Drawing.Color.Transparent
        Me.lnkActiveEmployees.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkActiveEmployees.Location = New System.Drawing.Point(10, 32)
        Me.lnkActiveEmployees.Name = "lnkActiveEmployees"
        Me.lnkActiveEmployees.Size = New System.Drawing.Size(126, 13)
        Me.lnkActiveEmployees.TabIndex = 227
        Me.lnkActiveEmployees.TabStop = True
        Me.lnkActiveEmployees.Text = "Load Inactive Employees"
        '
        'lblTotalEmp
        '
        Me.lblTotalEmp.Location = New System.Drawing.Point(278, 4)
        Me.lblTotalEmp.Name = "lblTotalEmp"
        Me.lblTotalEmp.Size = New System.Drawing.Size(17, 20)
        Me.lblTotalEmp.TabIndex = 228
        Me.lblTotalEmp.Values.Text = "0"
        '
        'lvAllEmployees
        '
        Me.lvAllEmployees.AllColumns.Add(Me.OlvColumn1)
        Me.lvAllEmployees.AllColumns.Add(Me.OlvColumn2)
        Me.lvAllEmployees.AllColumns.Add(Me.OlvColumn4)
        Me.lvAllEmployees.AllColumns.Add(Me.OlvColumn5)
        Me.lvAllEmployees.AllColumns.Add(Me.OlvColumn3)
        Me.lvAllEmployees.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvAllEmployees.CellEditUseWholeCell = False
        Me.lvAllEmployees.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn1, Me.OlvColumn2, Me.OlvColumn4, Me.OlvColumn5, Me.OlvColumn3})
        Me.lvAllEmployees.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvAllEmployees.FullRowSelect = True
        Me.lvAllEmployees.GridLines = True
        Me.lvAllEmployees.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvAllEmployees.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvAllEmployees.Location = New System.Drawing.Point(0, 35)
        Me.lvAllEmployees.Name = "lvAllEmployees"
        Me.lvAllEmployees.Size = New System.Drawing.Size(355, 408)
        Me.lvAllEmployees.TabIndex = 229
        Me.lvAllEmployees.UseCompatibleStateImageBehavior = False
        Me.lvAllEmployees.View = System.Windows.Forms.View.Details
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "Dept.name"
        Me.OlvColumn1.Width = 1
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "StaffNo"
        Me.OlvColumn2.Text = "Staff #"
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "CompleteName"
        Me.OlvColumn4.Text = "Name"
        Me.OlvColumn4.Width = 200
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "phone"
        Me.OlvColumn5.Text = "Phone"
        Me.OlvColumn5.Width = 150
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "Status"
        Me.OlvColumn3.Text = "Status"
        Me.OlvColumn3.Width = 200
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel2.Controls.Add(Me.lnkLoadActive)
        Me.KryptonPanel2.Controls.Add(Me.lnkActiveEmployees)
        Me.KryptonPanel2.Controls.Add(Me.lblTotalEmp)
        Me.KryptonPanel2.Location = New System.Drawing.Point(0, 449)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(355, 50)
        Me.KryptonPanel2.TabIndex = 230
        '
        'UIEmployee
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1007, 536)
        Me.Controls.Add(Me.btnLoadAll)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lvAllEmployees)
        Me.Controls.Add(Me.txtSearcher)
        Me.Controls.Add(Me.pnlCommands)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.pnlMain)
        Me.Name = "UIEmployee"
        Me.Text = "Employees"
        Me.ctmPicture.ResumeLayout(False)
        Me.pnlEmpNo.ResumeLayout(False)
        Me.pnlEmpNo.PerformLayout()
        Me.pnlCommands.ResumeLayout(False)
        Me.pnlCommands.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        Me.KryptonPage1.PerformLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        Me.KryptonPage2.PerformLayout()
        Me.pnlTermination.ResumeLayout(False)
        Me.pnlTermination.PerformLayout()
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage3.ResumeLayout(False)
        Me.KryptonPage3.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.pnlPicture.ResumeLayout(False)
        Me.pnlPicture.PerformLayout()
        CType(Me.PicStudent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvAllEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
