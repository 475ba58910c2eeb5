Partial Class UIEmployeeNew
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIEmployeeNew))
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
        Me.lblId = New System.Windows.Forms.Label()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.btnLoadAll = New Stimulsoft.Controls.StiToolButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSearcher = New System.Windows.Forms.TextBox()
        Me.navEmployeeDetails = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.krPageContactDetails = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.txtDigitalAddress = New MaskedTextBox.MaskedTextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.KryptonLabel37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtResidentialAddress = New MaskedTextBox.MaskedTextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.KryptonLabel35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel28 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtIDType = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel29 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtEmployeeTIN = New System.Windows.Forms.TextBox()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtEmployeeSSNo = New System.Windows.Forms.TextBox()
        Me.txtIDNo = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtPhone2 = New MaskedTextBox.MaskedTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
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
        Me.KryptonLabel25 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtAddress = New MaskedTextBox.MaskedTextBox()
        Me.txtCity = New MaskedTextBox.MaskedTextBox()
        Me.txtPhone = New MaskedTextBox.MaskedTextBox()
        Me.txtEmail = New MaskedTextBox.MaskedTextBox()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.chkbxSecondaryJob = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chkbxNonResident = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.lnkPositions = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.cboPositionOn1stAppoint = New Stimulsoft.Controls.StiComboBox()
        Me.dtpDateOfCurrentAppoint = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpDate1stAppoint = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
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
        Me.cboDepartment = New Stimulsoft.Controls.StiComboBox()
        Me.dtpDOE = New System.Windows.Forms.DateTimePicker()
        Me.btnDepartment = New System.Windows.Forms.Button()
        Me.cboLocation = New Stimulsoft.Controls.StiComboBox()
        Me.btnLocation = New System.Windows.Forms.Button()
        Me.KryptonLabel31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonPage4 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.dgvAcademic = New System.Windows.Forms.DataGridView()
        Me.txtExaminingAuthority = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtExamsTitle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FromDate = New UIProjectTask.CalendarColumn()
        Me.txtDateAttended = New UIProjectTask.CalendarColumn()
        Me.txtResult = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtExamID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmuExams = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsDeleteExams = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtCertificates = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonPage3 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.dgvProffesion = New System.Windows.Forms.DataGridView()
        Me.txtQualification = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtPIN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtNameOfInstitution = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtDate = New UIProjectTask.CalendarColumn()
        Me.txtProffesionalID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmuProfession = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsProffesion = New System.Windows.Forms.ToolStripMenuItem()
        Me.krPageWorkHistory = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.pnlHistory = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.txtHistoryStaffNo = New System.Windows.Forms.TextBox()
        Me.lnkRefreshWorkHistory = New System.Windows.Forms.LinkLabel()
        Me.KryptonLabel41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnkNewWorkHistory = New System.Windows.Forms.LinkLabel()
        Me.dtpTrackPositionEndDate = New System.Windows.Forms.DateTimePicker()
        Me.btnSaveHistory = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.dtpTrackPositionStartDate = New System.Windows.Forms.DateTimePicker()
        Me.cboTrackEmploymentType = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboTrackPosition = New Stimulsoft.Controls.StiComboBox()
        Me.cboTrackClassification = New Stimulsoft.Controls.StiComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.KryptonLabel38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnTrackEmploymentType = New System.Windows.Forms.Button()
        Me.btnTrackClassification = New System.Windows.Forms.Button()
        Me.olvPositions = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn8 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn9 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn10 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn7 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn11 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn12 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.cmuWorkHistory = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteWorkHistoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.krPagePayroll = New ComponentFactory.Krypton.Navigator.KryptonPage()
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
        Me.txtHometown = New MaskedTextBox.MaskedTextBox()
        Me.KryptonLabel34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.KryptonLabel33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.picSignature = New System.Windows.Forms.PictureBox()
        Me.lnkLoadSignature = New System.Windows.Forms.LinkLabel()
        Me.KryptonLabel26 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtMaidenName = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.pnlPicture = New System.Windows.Forms.Panel()
        Me.lnkOpenCam = New System.Windows.Forms.LinkLabel()
        Me.PicEmployee = New System.Windows.Forms.PictureBox()
        Me.lblloadimg = New System.Windows.Forms.LinkLabel()
        Me.lblfileName = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtMiddleName = New System.Windows.Forms.TextBox()
        Me.KryptonLabel27 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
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
        Me.txtname = New MaskedTextBox.MaskedTextBox()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.page_reload = New System.Windows.Forms.Timer(Me.components)
        Me.lnkActiveEmployees = New System.Windows.Forms.LinkLabel()
        Me.lblTotalEmp = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lvAllEmployees = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn6 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblListNumber = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chkbxSystemEmployee = New System.Windows.Forms.CheckBox()
        Me.ctmPicture.SuspendLayout()
        Me.pnlEmpNo.SuspendLayout()
        Me.pnlCommands.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.navEmployeeDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.navEmployeeDetails.SuspendLayout()
        CType(Me.krPageContactDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageContactDetails.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        Me.pnlTermination.SuspendLayout()
        CType(Me.KryptonPage4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.dgvAcademic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmuExams.SuspendLayout()
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvProffesion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmuProfession.SuspendLayout()
        CType(Me.krPageWorkHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageWorkHistory.SuspendLayout()
        Me.pnlHistory.SuspendLayout()
        CType(Me.olvPositions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmuWorkHistory.SuspendLayout()
        CType(Me.krPagePayroll, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPagePayroll.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.picSignature, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPicture.SuspendLayout()
        CType(Me.PicEmployee, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lblEmpNo.Size = New System.Drawing.Size(11, 16)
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
        Me.lnkRefresh.Location = New System.Drawing.Point(591, 8)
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
        Me.pnlEmpNo.Location = New System.Drawing.Point(133, 656)
        Me.pnlEmpNo.Name = "pnlEmpNo"
        Me.pnlEmpNo.Size = New System.Drawing.Size(78, 0)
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
        Me.btnDelete.Location = New System.Drawing.Point(444, 3)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(66, 33)
        Me.btnDelete.TabIndex = 1
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Visible = False
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.DarkGreen
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.ForeColor = System.Drawing.Color.White
        Me.btnAdd.Location = New System.Drawing.Point(3, 1)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(217, 34)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.Text = "&New Employee Details"
        Me.btnAdd.UseVisualStyleBackColor = False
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
        Me.pnlCommands.Location = New System.Drawing.Point(361, 527)
        Me.pnlCommands.Name = "pnlCommands"
        Me.pnlCommands.Size = New System.Drawing.Size(642, 38)
        Me.pnlCommands.TabIndex = 154
        '
        'lnkLoadExcel
        '
        Me.lnkLoadExcel.AutoSize = True
        Me.lnkLoadExcel.Location = New System.Drawing.Point(529, 13)
        Me.lnkLoadExcel.Name = "lnkLoadExcel"
        Me.lnkLoadExcel.Size = New System.Drawing.Size(60, 13)
        Me.lnkLoadExcel.TabIndex = 3
        Me.lnkLoadExcel.TabStop = True
        Me.lnkLoadExcel.Text = "Load Excel"
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Red
        Me.btnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExit.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.White
        Me.btnExit.Location = New System.Drawing.Point(289, 0)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(115, 34)
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = False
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
        Me.lblResults.Location = New System.Drawing.Point(-649, 2)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(149, 32)
        Me.lblResults.TabIndex = 56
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
        'lblSaveResults
        '
        Me.lblSaveResults.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(7, 534)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(224, 31)
        Me.lblSaveResults.TabIndex = 180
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
        'navEmployeeDetails
        '
        Me.navEmployeeDetails.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.navEmployeeDetails.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.navEmployeeDetails.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.navEmployeeDetails.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.navEmployeeDetails.Location = New System.Drawing.Point(3, 226)
        Me.navEmployeeDetails.Name = "navEmployeeDetails"
        Me.navEmployeeDetails.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.krPageContactDetails, Me.KryptonPage2, Me.KryptonPage4, Me.KryptonPage3, Me.krPageWorkHistory, Me.krPagePayroll})
        Me.navEmployeeDetails.SelectedIndex = 0
        Me.navEmployeeDetails.Size = New System.Drawing.Size(638, 292)
        Me.navEmployeeDetails.TabIndex = 12
        Me.navEmployeeDetails.Text = "KryptonNavigator1"
        '
        'krPageContactDetails
        '
        Me.krPageContactDetails.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageContactDetails.Controls.Add(Me.txtDigitalAddress)
        Me.krPageContactDetails.Controls.Add(Me.Label30)
        Me.krPageContactDetails.Controls.Add(Me.KryptonLabel37)
        Me.krPageContactDetails.Controls.Add(Me.KryptonLabel36)
        Me.krPageContactDetails.Controls.Add(Me.Label29)
        Me.krPageContactDetails.Controls.Add(Me.KryptonLabel16)
        Me.krPageContactDetails.Controls.Add(Me.txtResidentialAddress)
        Me.krPageContactDetails.Controls.Add(Me.GroupBox3)
        Me.krPageContactDetails.Controls.Add(Me.KryptonLabel15)
        Me.krPageContactDetails.Controls.Add(Me.txtPhone2)
        Me.krPageContactDetails.Controls.Add(Me.Label16)
        Me.krPageContactDetails.Controls.Add(Me.Label15)
        Me.krPageContactDetails.Controls.Add(Me.Label7)
        Me.krPageContactDetails.Controls.Add(Me.Label14)
        Me.krPageContactDetails.Controls.Add(Me.Label13)
        Me.krPageContactDetails.Controls.Add(Me.Label11)
        Me.krPageContactDetails.Controls.Add(Me.KryptonLabel6)
        Me.krPageContactDetails.Controls.Add(Me.KryptonLabel5)
        Me.krPageContactDetails.Controls.Add(Me.KryptonLabel3)
        Me.krPageContactDetails.Controls.Add(Me.txtNextOfKinPhone)
        Me.krPageContactDetails.Controls.Add(Me.KryptonLabel4)
        Me.krPageContactDetails.Controls.Add(Me.txtNextOfKin)
        Me.krPageContactDetails.Controls.Add(Me.KryptonLabel9)
        Me.krPageContactDetails.Controls.Add(Me.KryptonLabel25)
        Me.krPageContactDetails.Controls.Add(Me.txtAddress)
        Me.krPageContactDetails.Controls.Add(Me.txtCity)
        Me.krPageContactDetails.Controls.Add(Me.txtPhone)
        Me.krPageContactDetails.Controls.Add(Me.txtEmail)
        Me.krPageContactDetails.Flags = 65534
        Me.krPageContactDetails.LastVisibleSet = True
        Me.krPageContactDetails.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageContactDetails.Name = "krPageContactDetails"
        Me.krPageContactDetails.Size = New System.Drawing.Size(636, 265)
        Me.krPageContactDetails.Text = "Contact Details / ID"
        Me.krPageContactDetails.ToolTipTitle = "Page ToolTip"
        Me.krPageContactDetails.UniqueName = "D6095539F7514EE95085AF6C1F3537D9"
        '
        'txtDigitalAddress
        '
        Me.txtDigitalAddress.Location = New System.Drawing.Point(137, 72)
        Me.txtDigitalAddress.Masked = MaskedTextBox.Mask.None
        Me.txtDigitalAddress.MaxLength = 25
        Me.txtDigitalAddress.Name = "txtDigitalAddress"
        Me.txtDigitalAddress.Size = New System.Drawing.Size(135, 20)
        Me.txtDigitalAddress.TabIndex = 177
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Red
        Me.Label30.Location = New System.Drawing.Point(119, 75)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(15, 13)
        Me.Label30.TabIndex = 176
        Me.Label30.Text = "*"
        '
        'KryptonLabel37
        '
        Me.KryptonLabel37.Location = New System.Drawing.Point(25, 69)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.Size = New System.Drawing.Size(96, 20)
        Me.KryptonLabel37.TabIndex = 175
        Me.KryptonLabel37.Values.Text = "Digital Address:"
        '
        'KryptonLabel36
        '
        Me.KryptonLabel36.Location = New System.Drawing.Point(294, 39)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.Size = New System.Drawing.Size(57, 20)
        Me.KryptonLabel36.TabIndex = 174
        Me.KryptonLabel36.Values.Text = "Address:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Red
        Me.Label29.Location = New System.Drawing.Point(344, 46)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(15, 13)
        Me.Label29.TabIndex = 173
        Me.Label29.Text = "*"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Location = New System.Drawing.Point(286, 13)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel16.TabIndex = 172
        Me.KryptonLabel16.Values.Text = "Residential"
        '
        'txtResidentialAddress
        '
        Me.txtResidentialAddress.Location = New System.Drawing.Point(359, 6)
        Me.txtResidentialAddress.Masked = MaskedTextBox.Mask.None
        Me.txtResidentialAddress.MaxLength = 400
        Me.txtResidentialAddress.Multiline = True
        Me.txtResidentialAddress.Name = "txtResidentialAddress"
        Me.txtResidentialAddress.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtResidentialAddress.Size = New System.Drawing.Size(186, 56)
        Me.txtResidentialAddress.TabIndex = 171
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.White
        Me.GroupBox3.Controls.Add(Me.KryptonLabel35)
        Me.GroupBox3.Controls.Add(Me.KryptonLabel28)
        Me.GroupBox3.Controls.Add(Me.txtIDType)
        Me.GroupBox3.Controls.Add(Me.KryptonLabel29)
        Me.GroupBox3.Controls.Add(Me.Label20)
        Me.GroupBox3.Controls.Add(Me.txtEmployeeTIN)
        Me.GroupBox3.Controls.Add(Me.KryptonLabel2)
        Me.GroupBox3.Controls.Add(Me.KryptonLabel7)
        Me.GroupBox3.Controls.Add(Me.txtEmployeeSSNo)
        Me.GroupBox3.Controls.Add(Me.txtIDNo)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(9, 156)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(619, 100)
        Me.GroupBox3.TabIndex = 170
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Identity"
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.Location = New System.Drawing.Point(377, 21)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(46, 20)
        Me.KryptonLabel35.TabIndex = 170
        Me.KryptonLabel35.Values.Text = "SS No:"
        '
        'KryptonLabel28
        '
        Me.KryptonLabel28.Location = New System.Drawing.Point(334, 61)
        Me.KryptonLabel28.Name = "KryptonLabel28"
        Me.KryptonLabel28.Size = New System.Drawing.Size(95, 20)
        Me.KryptonLabel28.TabIndex = 169
        Me.KryptonLabel28.Values.Text = "Tax ID Number:"
        '
        'txtIDType
        '
        Me.txtIDType.Location = New System.Drawing.Point(141, 21)
        Me.txtIDType.Name = "txtIDType"
        Me.txtIDType.Size = New System.Drawing.Size(176, 23)
        Me.txtIDType.TabIndex = 146
        '
        'KryptonLabel29
        '
        Me.KryptonLabel29.Location = New System.Drawing.Point(24, 82)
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
        Me.Label20.Location = New System.Drawing.Point(9, 87)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(15, 13)
        Me.Label20.TabIndex = 161
        Me.Label20.Text = "*"
        '
        'txtEmployeeTIN
        '
        Me.txtEmployeeTIN.Location = New System.Drawing.Point(435, 60)
        Me.txtEmployeeTIN.MaxLength = 30
        Me.txtEmployeeTIN.Name = "txtEmployeeTIN"
        Me.txtEmployeeTIN.Size = New System.Drawing.Size(176, 22)
        Me.txtEmployeeTIN.TabIndex = 165
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(3, 21)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(135, 20)
        Me.KryptonLabel2.TabIndex = 148
        Me.KryptonLabel2.Values.Text = "ID Type (E.g. Passport):"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(65, 61)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(73, 20)
        Me.KryptonLabel7.TabIndex = 149
        Me.KryptonLabel7.Values.Text = "ID Number:"
        '
        'txtEmployeeSSNo
        '
        Me.txtEmployeeSSNo.Location = New System.Drawing.Point(435, 21)
        Me.txtEmployeeSSNo.MaxLength = 30
        Me.txtEmployeeSSNo.Name = "txtEmployeeSSNo"
        Me.txtEmployeeSSNo.Size = New System.Drawing.Size(176, 22)
        Me.txtEmployeeSSNo.TabIndex = 166
        '
        'txtIDNo
        '
        Me.txtIDNo.Location = New System.Drawing.Point(141, 61)
        Me.txtIDNo.Name = "txtIDNo"
        Me.txtIDNo.Size = New System.Drawing.Size(176, 23)
        Me.txtIDNo.TabIndex = 147
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Location = New System.Drawing.Point(343, 131)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(107, 20)
        Me.KryptonLabel15.TabIndex = 164
        Me.KryptonLabel15.Values.Text = "Office Phone No :"
        '
        'txtPhone2
        '
        Me.txtPhone2.Location = New System.Drawing.Point(452, 134)
        Me.txtPhone2.Masked = MaskedTextBox.Mask.None
        Me.txtPhone2.MaxLength = 20
        Me.txtPhone2.Name = "txtPhone2"
        Me.txtPhone2.Size = New System.Drawing.Size(176, 20)
        Me.txtPhone2.TabIndex = 163
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(436, 101)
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
        Me.Label15.Location = New System.Drawing.Point(119, 140)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(15, 13)
        Me.Label15.TabIndex = 159
        Me.Label15.Text = "*"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(427, 68)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(15, 13)
        Me.Label7.TabIndex = 164
        Me.Label7.Text = "*"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Red
        Me.Label14.Location = New System.Drawing.Point(119, 103)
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
        Me.Label13.Location = New System.Drawing.Point(588, 21)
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
        Me.Label11.Location = New System.Drawing.Point(68, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(15, 13)
        Me.Label11.TabIndex = 156
        Me.Label11.Text = "*"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(550, 16)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(34, 20)
        Me.KryptonLabel6.TabIndex = 155
        Me.KryptonLabel6.Values.Text = "City:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(367, 94)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(68, 20)
        Me.KryptonLabel5.TabIndex = 154
        Me.KryptonLabel5.Values.Text = "Phone No:"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(8, 15)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(58, 20)
        Me.KryptonLabel3.TabIndex = 153
        Me.KryptonLabel3.Values.Text = "P.O. Box:"
        '
        'txtNextOfKinPhone
        '
        Me.txtNextOfKinPhone.Location = New System.Drawing.Point(137, 134)
        Me.txtNextOfKinPhone.Name = "txtNextOfKinPhone"
        Me.txtNextOfKinPhone.Size = New System.Drawing.Size(186, 23)
        Me.txtNextOfKinPhone.TabIndex = 152
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(7, 131)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(119, 20)
        Me.KryptonLabel4.TabIndex = 151
        Me.KryptonLabel4.Values.Text = "Emergency Contact:"
        '
        'txtNextOfKin
        '
        Me.txtNextOfKin.Location = New System.Drawing.Point(137, 100)
        Me.txtNextOfKin.Name = "txtNextOfKin"
        Me.txtNextOfKin.Size = New System.Drawing.Size(186, 23)
        Me.txtNextOfKin.TabIndex = 144
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(9, 100)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(110, 20)
        Me.KryptonLabel9.TabIndex = 150
        Me.KryptonLabel9.Values.Text = "Next of Kin Name:"
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.Location = New System.Drawing.Point(389, 68)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(42, 20)
        Me.KryptonLabel25.TabIndex = 152
        Me.KryptonLabel25.Values.Text = "Email:"
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(86, 11)
        Me.txtAddress.Masked = MaskedTextBox.Mask.None
        Me.txtAddress.MaxLength = 100
        Me.txtAddress.Multiline = True
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAddress.Size = New System.Drawing.Size(186, 54)
        Me.txtAddress.TabIndex = 142
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(550, 42)
        Me.txtCity.Masked = MaskedTextBox.Mask.None
        Me.txtCity.MaxLength = 25
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(82, 20)
        Me.txtCity.TabIndex = 143
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(452, 99)
        Me.txtPhone.Masked = MaskedTextBox.Mask.None
        Me.txtPhone.MaxLength = 20
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(176, 20)
        Me.txtPhone.TabIndex = 145
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(444, 68)
        Me.txtEmail.Masked = MaskedTextBox.Mask.None
        Me.txtEmail.MaxLength = 50
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(176, 20)
        Me.txtEmail.TabIndex = 140
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.AutoScroll = True
        Me.KryptonPage2.Controls.Add(Me.chkbxSecondaryJob)
        Me.KryptonPage2.Controls.Add(Me.chkbxNonResident)
        Me.KryptonPage2.Controls.Add(Me.lnkPositions)
        Me.KryptonPage2.Controls.Add(Me.cboPositionOn1stAppoint)
        Me.KryptonPage2.Controls.Add(Me.dtpDateOfCurrentAppoint)
        Me.KryptonPage2.Controls.Add(Me.KryptonLabel32)
        Me.KryptonPage2.Controls.Add(Me.dtpDate1stAppoint)
        Me.KryptonPage2.Controls.Add(Me.KryptonLabel30)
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
        Me.KryptonPage2.Controls.Add(Me.cboDepartment)
        Me.KryptonPage2.Controls.Add(Me.dtpDOE)
        Me.KryptonPage2.Controls.Add(Me.btnDepartment)
        Me.KryptonPage2.Controls.Add(Me.cboLocation)
        Me.KryptonPage2.Controls.Add(Me.btnLocation)
        Me.KryptonPage2.Controls.Add(Me.KryptonLabel31)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(636, 265)
        Me.KryptonPage2.Text = " Employment Details"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "3973ED0ABED8468EC1B3F6E0CA332C91"
        '
        'chkbxSecondaryJob
        '
        Me.chkbxSecondaryJob.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxSecondaryJob.Location = New System.Drawing.Point(223, 157)
        Me.chkbxSecondaryJob.Name = "chkbxSecondaryJob"
        Me.chkbxSecondaryJob.Size = New System.Drawing.Size(103, 20)
        Me.chkbxSecondaryJob.TabIndex = 198
        Me.chkbxSecondaryJob.Text = "Secondary Job"
        Me.chkbxSecondaryJob.Values.Text = "Secondary Job"
        '
        'chkbxNonResident
        '
        Me.chkbxNonResident.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxNonResident.Location = New System.Drawing.Point(103, 157)
        Me.chkbxNonResident.Name = "chkbxNonResident"
        Me.chkbxNonResident.Size = New System.Drawing.Size(97, 20)
        Me.chkbxNonResident.TabIndex = 197
        Me.chkbxNonResident.Text = "Non Resident"
        Me.chkbxNonResident.Values.Text = "Non Resident"
        '
        'lnkPositions
        '
        Me.lnkPositions.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkPositions.Location = New System.Drawing.Point(538, 2)
        Me.lnkPositions.Name = "lnkPositions"
        Me.lnkPositions.Size = New System.Drawing.Size(85, 20)
        Me.lnkPositions.TabIndex = 196
        Me.lnkPositions.Values.Text = "Add Positions"
        '
        'cboPositionOn1stAppoint
        '
        Me.cboPositionOn1stAppoint.DisplayMember = "id"
        Me.cboPositionOn1stAppoint.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPositionOn1stAppoint.FormattingEnabled = True
        Me.cboPositionOn1stAppoint.Location = New System.Drawing.Point(373, 26)
        Me.cboPositionOn1stAppoint.Name = "cboPositionOn1stAppoint"
        Me.cboPositionOn1stAppoint.Size = New System.Drawing.Size(189, 21)
        Me.cboPositionOn1stAppoint.Sorted = True
        Me.cboPositionOn1stAppoint.TabIndex = 195
        Me.cboPositionOn1stAppoint.ValueMember = "id"
        '
        'dtpDateOfCurrentAppoint
        '
        Me.dtpDateOfCurrentAppoint.CustomFormat = "dd MMM yyyy"
        Me.dtpDateOfCurrentAppoint.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateOfCurrentAppoint.Location = New System.Drawing.Point(377, 131)
        Me.dtpDateOfCurrentAppoint.Name = "dtpDateOfCurrentAppoint"
        Me.dtpDateOfCurrentAppoint.Size = New System.Drawing.Size(140, 20)
        Me.dtpDateOfCurrentAppoint.TabIndex = 194
        Me.dtpDateOfCurrentAppoint.Value = New Date(2001, 1, 1, 0, 0, 0, 0)
        '
        'KryptonLabel32
        '
        Me.KryptonLabel32.Location = New System.Drawing.Point(377, 108)
        Me.KryptonLabel32.Name = "KryptonLabel32"
        Me.KryptonLabel32.Size = New System.Drawing.Size(159, 20)
        Me.KryptonLabel32.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel32.TabIndex = 193
        Me.KryptonLabel32.Values.Text = "Current Position Start Date:"
        '
        'dtpDate1stAppoint
        '
        Me.dtpDate1stAppoint.CustomFormat = "dd MMM yyyy"
        Me.dtpDate1stAppoint.Location = New System.Drawing.Point(118, 5)
        Me.dtpDate1stAppoint.Name = "dtpDate1stAppoint"
        Me.dtpDate1stAppoint.Size = New System.Drawing.Size(203, 20)
        Me.dtpDate1stAppoint.TabIndex = 192
        Me.dtpDate1stAppoint.Value = New Date(2022, 11, 14, 0, 0, 0, 0)
        '
        'KryptonLabel30
        '
        Me.KryptonLabel30.Location = New System.Drawing.Point(373, 5)
        Me.KryptonLabel30.Name = "KryptonLabel30"
        Me.KryptonLabel30.Size = New System.Drawing.Size(127, 20)
        Me.KryptonLabel30.TabIndex = 191
        Me.KryptonLabel30.Values.Text = "Position on 1st App't:"
        '
        'btnPostionClassification
        '
        Me.btnPostionClassification.Location = New System.Drawing.Point(333, 130)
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
        Me.pnlTermination.Location = New System.Drawing.Point(5, 227)
        Me.pnlTermination.Name = "pnlTermination"
        Me.pnlTermination.Size = New System.Drawing.Size(622, 34)
        Me.pnlTermination.TabIndex = 186
        Me.pnlTermination.Visible = False
        '
        'btnTerminationReason
        '
        Me.btnTerminationReason.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTerminationReason.Location = New System.Drawing.Point(591, 3)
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
        Me.dtpTerminationDate.Location = New System.Drawing.Point(115, 6)
        Me.dtpTerminationDate.Name = "dtpTerminationDate"
        Me.dtpTerminationDate.Size = New System.Drawing.Size(100, 20)
        Me.dtpTerminationDate.TabIndex = 182
        Me.dtpTerminationDate.Value = New Date(2001, 1, 1, 15, 28, 0, 0)
        '
        'KryptonLabel24
        '
        Me.KryptonLabel24.Location = New System.Drawing.Point(232, 5)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(53, 20)
        Me.KryptonLabel24.TabIndex = 185
        Me.KryptonLabel24.Values.Text = "Reason:"
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.Location = New System.Drawing.Point(4, 6)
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
        Me.cboTerminationReason.Location = New System.Drawing.Point(292, 5)
        Me.cboTerminationReason.Name = "cboTerminationReason"
        Me.cboTerminationReason.Size = New System.Drawing.Size(293, 21)
        Me.cboTerminationReason.TabIndex = 184
        Me.cboTerminationReason.ValueMember = "id"
        '
        'btnStaffType
        '
        Me.btnStaffType.Location = New System.Drawing.Point(333, 101)
        Me.btnStaffType.Name = "btnStaffType"
        Me.btnStaffType.Size = New System.Drawing.Size(25, 23)
        Me.btnStaffType.TabIndex = 176
        Me.btnStaffType.Text = "+"
        Me.btnStaffType.UseVisualStyleBackColor = True
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Location = New System.Drawing.Point(5, 132)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(88, 20)
        Me.KryptonLabel18.TabIndex = 175
        Me.KryptonLabel18.Values.Text = "Position Class:"
        '
        'cboClassification
        '
        Me.cboClassification.DisplayMember = "id"
        Me.cboClassification.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClassification.FormattingEnabled = True
        Me.cboClassification.Items.AddRange(New Object() {"JUNIOR", "INTERMEDIATE", "SENIOR"})
        Me.cboClassification.Location = New System.Drawing.Point(103, 129)
        Me.cboClassification.Name = "cboClassification"
        Me.cboClassification.Size = New System.Drawing.Size(223, 21)
        Me.cboClassification.TabIndex = 174
        Me.cboClassification.ValueMember = "id"
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Location = New System.Drawing.Point(9, 98)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(93, 20)
        Me.KryptonLabel17.TabIndex = 175
        Me.KryptonLabel17.Values.Text = "Employ. Status:"
        '
        'cboStaffType
        '
        Me.cboStaffType.DisplayMember = "id"
        Me.cboStaffType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStaffType.FormattingEnabled = True
        Me.cboStaffType.Location = New System.Drawing.Point(104, 101)
        Me.cboStaffType.Name = "cboStaffType"
        Me.cboStaffType.Size = New System.Drawing.Size(223, 21)
        Me.cboStaffType.TabIndex = 174
        Me.cboStaffType.ValueMember = "id"
        '
        'cboTitle
        '
        Me.cboTitle.DisplayMember = "id"
        Me.cboTitle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTitle.FormattingEnabled = True
        Me.cboTitle.Location = New System.Drawing.Point(377, 80)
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
        Me.Label25.Location = New System.Drawing.Point(74, 185)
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
        Me.Label24.Location = New System.Drawing.Point(102, 11)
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
        Me.Label23.Location = New System.Drawing.Point(83, 68)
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
        Me.Label22.Location = New System.Drawing.Point(81, 38)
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
        Me.Label21.Location = New System.Drawing.Point(513, 61)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(15, 13)
        Me.Label21.TabIndex = 168
        Me.Label21.Text = "*"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Location = New System.Drawing.Point(5, 177)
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
        Me.cboStaffStatus.Items.AddRange(New Object() {"ACTIVE", "ANNUAL PAID LEAVE", "MATERNITY LEAVE", "CASUAL LEAVE", "SICK LEAVE", "ABSENT", "ABSENT WITH PERMISSION", "OFFICIAL ASSIGNMENT", "INACTIVE", "SYSTEM"})
        Me.cboStaffStatus.Location = New System.Drawing.Point(90, 181)
        Me.cboStaffStatus.Name = "cboStaffStatus"
        Me.cboStaffStatus.Size = New System.Drawing.Size(237, 21)
        Me.cboStaffStatus.TabIndex = 157
        Me.cboStaffStatus.ValueMember = "id"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Location = New System.Drawing.Point(377, 58)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(135, 20)
        Me.KryptonLabel14.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel14.TabIndex = 154
        Me.KryptonLabel14.Values.Text = "Current Position (Title):"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Location = New System.Drawing.Point(6, 37)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(79, 20)
        Me.KryptonLabel13.TabIndex = 153
        Me.KryptonLabel13.Values.Text = "Department:"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Location = New System.Drawing.Point(23, 68)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel12.TabIndex = 152
        Me.KryptonLabel12.Values.Text = "Location:"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Location = New System.Drawing.Point(389, 195)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(89, 20)
        Me.KryptonLabel11.TabIndex = 151
        Me.KryptonLabel11.Values.Text = "Appoint. Date:"
        Me.KryptonLabel11.Visible = False
        '
        'cboDepartment
        '
        Me.cboDepartment.DisplayMember = "id"
        Me.cboDepartment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDepartment.FormattingEnabled = True
        Me.cboDepartment.Location = New System.Drawing.Point(104, 36)
        Me.cboDepartment.Name = "cboDepartment"
        Me.cboDepartment.Size = New System.Drawing.Size(184, 21)
        Me.cboDepartment.TabIndex = 141
        Me.cboDepartment.ValueMember = "id"
        '
        'dtpDOE
        '
        Me.dtpDOE.CustomFormat = "dd MMM yyyy"
        Me.dtpDOE.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDOE.Location = New System.Drawing.Point(484, 194)
        Me.dtpDOE.Name = "dtpDOE"
        Me.dtpDOE.Size = New System.Drawing.Size(108, 20)
        Me.dtpDOE.TabIndex = 144
        Me.dtpDOE.Visible = False
        '
        'btnDepartment
        '
        Me.btnDepartment.Location = New System.Drawing.Point(297, 34)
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
        Me.cboLocation.Location = New System.Drawing.Point(104, 68)
        Me.cboLocation.Name = "cboLocation"
        Me.cboLocation.Size = New System.Drawing.Size(184, 21)
        Me.cboLocation.TabIndex = 142
        Me.cboLocation.ValueMember = "id"
        '
        'btnLocation
        '
        Me.btnLocation.Location = New System.Drawing.Point(297, 68)
        Me.btnLocation.Name = "btnLocation"
        Me.btnLocation.Size = New System.Drawing.Size(24, 23)
        Me.btnLocation.TabIndex = 147
        Me.btnLocation.Text = "+"
        Me.btnLocation.UseVisualStyleBackColor = True
        '
        'KryptonLabel31
        '
        Me.KryptonLabel31.Location = New System.Drawing.Point(6, 7)
        Me.KryptonLabel31.Name = "KryptonLabel31"
        Me.KryptonLabel31.Size = New System.Drawing.Size(106, 20)
        Me.KryptonLabel31.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel31.TabIndex = 190
        Me.KryptonLabel31.Values.Text = "Date of 1st App't:"
        '
        'KryptonPage4
        '
        Me.KryptonPage4.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage4.AutoScroll = True
        Me.KryptonPage4.Controls.Add(Me.GroupBox2)
        Me.KryptonPage4.Controls.Add(Me.txtCertificates)
        Me.KryptonPage4.Flags = 65534
        Me.KryptonPage4.LastVisibleSet = True
        Me.KryptonPage4.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage4.Name = "KryptonPage4"
        Me.KryptonPage4.Size = New System.Drawing.Size(636, 265)
        Me.KryptonPage4.Text = "Academic  Certificates"
        Me.KryptonPage4.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage4.UniqueName = "052416A03EA44BB3A1A6783440E2FD38"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.dgvAcademic)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox2.Location = New System.Drawing.Point(6, 10)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(627, 252)
        Me.GroupBox2.TabIndex = 157
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Academic / School Qualifications"
        '
        'dgvAcademic
        '
        Me.dgvAcademic.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvAcademic.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvAcademic.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.txtExaminingAuthority, Me.txtExamsTitle, Me.FromDate, Me.txtDateAttended, Me.txtResult, Me.txtExamID})
        Me.dgvAcademic.ContextMenuStrip = Me.cmuExams
        Me.dgvAcademic.Location = New System.Drawing.Point(6, 20)
        Me.dgvAcademic.Name = "dgvAcademic"
        Me.dgvAcademic.Size = New System.Drawing.Size(620, 221)
        Me.dgvAcademic.TabIndex = 155
        '
        'txtExaminingAuthority
        '
        Me.txtExaminingAuthority.DataPropertyName = "ExamBody"
        Me.txtExaminingAuthority.HeaderText = "School "
        Me.txtExaminingAuthority.Name = "txtExaminingAuthority"
        Me.txtExaminingAuthority.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.txtExaminingAuthority.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.txtExaminingAuthority.Width = 200
        '
        'txtExamsTitle
        '
        Me.txtExamsTitle.HeaderText = "Qualification"
        Me.txtExamsTitle.Name = "txtExamsTitle"
        Me.txtExamsTitle.Width = 150
        '
        'FromDate
        '
        Me.FromDate.HeaderText = "From"
        Me.FromDate.Name = "FromDate"
        Me.FromDate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'txtDateAttended
        '
        Me.txtDateAttended.HeaderText = "To Date"
        Me.txtDateAttended.Name = "txtDateAttended"
        Me.txtDateAttended.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.txtDateAttended.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'txtResult
        '
        Me.txtResult.HeaderText = "Result"
        Me.txtResult.Name = "txtResult"
        Me.txtResult.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'txtExamID
        '
        Me.txtExamID.HeaderText = "ExamID"
        Me.txtExamID.Name = "txtExamID"
        Me.txtExamID.ReadOnly = True
        Me.txtExamID.Visible = False
        '
        'cmuExams
        '
        Me.cmuExams.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuExams.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsDeleteExams})
        Me.cmuExams.Name = "cmuExams"
        Me.cmuExams.Size = New System.Drawing.Size(108, 26)
        '
        'tsDeleteExams
        '
        Me.tsDeleteExams.Name = "tsDeleteExams"
        Me.tsDeleteExams.Size = New System.Drawing.Size(107, 22)
        Me.tsDeleteExams.Text = "Delete"
        '
        'txtCertificates
        '
        Me.txtCertificates.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCertificates.Location = New System.Drawing.Point(176, 7)
        Me.txtCertificates.Multiline = True
        Me.txtCertificates.Name = "txtCertificates"
        Me.txtCertificates.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCertificates.Size = New System.Drawing.Size(47, 0)
        Me.txtCertificates.TabIndex = 153
        Me.txtCertificates.Text = "x"
        Me.txtCertificates.Visible = False
        '
        'KryptonPage3
        '
        Me.KryptonPage3.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage3.Controls.Add(Me.GroupBox1)
        Me.KryptonPage3.Flags = 65534
        Me.KryptonPage3.LastVisibleSet = True
        Me.KryptonPage3.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage3.Name = "KryptonPage3"
        Me.KryptonPage3.Size = New System.Drawing.Size(636, 265)
        Me.KryptonPage3.Text = "Proffessional Qualifications"
        Me.KryptonPage3.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage3.UniqueName = "3351FDFCC5A448F457865345E2A6B1CA"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.dgvProffesion)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(623, 240)
        Me.GroupBox1.TabIndex = 157
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Proffesional Qualifications / Affiliation"
        '
        'dgvProffesion
        '
        Me.dgvProffesion.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvProffesion.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvProffesion.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.txtQualification, Me.txtPIN, Me.txtNameOfInstitution, Me.txtDate, Me.txtProffesionalID})
        Me.dgvProffesion.ContextMenuStrip = Me.cmuProfession
        Me.dgvProffesion.Location = New System.Drawing.Point(5, 21)
        Me.dgvProffesion.Name = "dgvProffesion"
        Me.dgvProffesion.Size = New System.Drawing.Size(616, 209)
        Me.dgvProffesion.TabIndex = 154
        '
        'txtQualification
        '
        Me.txtQualification.HeaderText = "Proffesional Qualification/Affiliation"
        Me.txtQualification.Name = "txtQualification"
        Me.txtQualification.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.txtQualification.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.txtQualification.Width = 210
        '
        'txtPIN
        '
        Me.txtPIN.HeaderText = "PIN"
        Me.txtPIN.Name = "txtPIN"
        '
        'txtNameOfInstitution
        '
        Me.txtNameOfInstitution.HeaderText = "Name Of Institution"
        Me.txtNameOfInstitution.Name = "txtNameOfInstitution"
        Me.txtNameOfInstitution.Width = 150
        '
        'txtDate
        '
        Me.txtDate.HeaderText = "Date"
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.txtDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'txtProffesionalID
        '
        Me.txtProffesionalID.HeaderText = "ProffesionalID"
        Me.txtProffesionalID.Name = "txtProffesionalID"
        Me.txtProffesionalID.ReadOnly = True
        Me.txtProffesionalID.Visible = False
        '
        'cmuProfession
        '
        Me.cmuProfession.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuProfession.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsProffesion})
        Me.cmuProfession.Name = "cmuProfession"
        Me.cmuProfession.Size = New System.Drawing.Size(108, 26)
        '
        'tsProffesion
        '
        Me.tsProffesion.Name = "tsProffesion"
        Me.tsProffesion.Size = New System.Drawing.Size(107, 22)
        Me.tsProffesion.Text = "Delete"
        '
        'krPageWorkHistory
        '
        Me.krPageWorkHistory.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageWorkHistory.Controls.Add(Me.pnlHistory)
        Me.krPageWorkHistory.Controls.Add(Me.olvPositions)
        Me.krPageWorkHistory.Flags = 65534
        Me.krPageWorkHistory.LastVisibleSet = True
        Me.krPageWorkHistory.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageWorkHistory.Name = "krPageWorkHistory"
        Me.krPageWorkHistory.Size = New System.Drawing.Size(636, 265)
        Me.krPageWorkHistory.Text = "Work History"
        Me.krPageWorkHistory.ToolTipTitle = "Page ToolTip"
        Me.krPageWorkHistory.UniqueName = "DAE3FBE578B44A30C3B348F182C8D6FC"
        '
        'pnlHistory
        '
        Me.pnlHistory.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlHistory.BackColor = System.Drawing.Color.Transparent
        Me.pnlHistory.Controls.Add(Me.Label33)
        Me.pnlHistory.Controls.Add(Me.txtHistoryStaffNo)
        Me.pnlHistory.Controls.Add(Me.lnkRefreshWorkHistory)
        Me.pnlHistory.Controls.Add(Me.KryptonLabel41)
        Me.pnlHistory.Controls.Add(Me.lnkNewWorkHistory)
        Me.pnlHistory.Controls.Add(Me.dtpTrackPositionEndDate)
        Me.pnlHistory.Controls.Add(Me.btnSaveHistory)
        Me.pnlHistory.Controls.Add(Me.Label32)
        Me.pnlHistory.Controls.Add(Me.dtpTrackPositionStartDate)
        Me.pnlHistory.Controls.Add(Me.cboTrackEmploymentType)
        Me.pnlHistory.Controls.Add(Me.KryptonLabel40)
        Me.pnlHistory.Controls.Add(Me.KryptonLabel39)
        Me.pnlHistory.Controls.Add(Me.cboTrackPosition)
        Me.pnlHistory.Controls.Add(Me.cboTrackClassification)
        Me.pnlHistory.Controls.Add(Me.Label31)
        Me.pnlHistory.Controls.Add(Me.KryptonLabel38)
        Me.pnlHistory.Controls.Add(Me.btnTrackEmploymentType)
        Me.pnlHistory.Controls.Add(Me.btnTrackClassification)
        Me.pnlHistory.Enabled = False
        Me.pnlHistory.Location = New System.Drawing.Point(3, 148)
        Me.pnlHistory.Name = "pnlHistory"
        Me.pnlHistory.Size = New System.Drawing.Size(629, 111)
        Me.pnlHistory.TabIndex = 248
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(11, 13)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(52, 13)
        Me.Label33.TabIndex = 250
        Me.Label33.Text = "Staff No.:"
        '
        'txtHistoryStaffNo
        '
        Me.txtHistoryStaffNo.Location = New System.Drawing.Point(68, 10)
        Me.txtHistoryStaffNo.Name = "txtHistoryStaffNo"
        Me.txtHistoryStaffNo.Size = New System.Drawing.Size(230, 20)
        Me.txtHistoryStaffNo.TabIndex = 249
        '
        'lnkRefreshWorkHistory
        '
        Me.lnkRefreshWorkHistory.AutoSize = True
        Me.lnkRefreshWorkHistory.Location = New System.Drawing.Point(361, 4)
        Me.lnkRefreshWorkHistory.Name = "lnkRefreshWorkHistory"
        Me.lnkRefreshWorkHistory.Size = New System.Drawing.Size(44, 13)
        Me.lnkRefreshWorkHistory.TabIndex = 248
        Me.lnkRefreshWorkHistory.TabStop = True
        Me.lnkRefreshWorkHistory.Text = "Refresh"
        '
        'KryptonLabel41
        '
        Me.KryptonLabel41.Location = New System.Drawing.Point(7, 36)
        Me.KryptonLabel41.Name = "KryptonLabel41"
        Me.KryptonLabel41.Size = New System.Drawing.Size(91, 20)
        Me.KryptonLabel41.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel41.TabIndex = 241
        Me.KryptonLabel41.Values.Text = "Position (Title):"
        '
        'lnkNewWorkHistory
        '
        Me.lnkNewWorkHistory.AutoSize = True
        Me.lnkNewWorkHistory.Location = New System.Drawing.Point(320, 4)
        Me.lnkNewWorkHistory.Name = "lnkNewWorkHistory"
        Me.lnkNewWorkHistory.Size = New System.Drawing.Size(29, 13)
        Me.lnkNewWorkHistory.TabIndex = 247
        Me.lnkNewWorkHistory.TabStop = True
        Me.lnkNewWorkHistory.Text = "New"
        '
        'dtpTrackPositionEndDate
        '
        Me.dtpTrackPositionEndDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTrackPositionEndDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTrackPositionEndDate.Location = New System.Drawing.Point(359, 60)
        Me.dtpTrackPositionEndDate.Name = "dtpTrackPositionEndDate"
        Me.dtpTrackPositionEndDate.Size = New System.Drawing.Size(136, 20)
        Me.dtpTrackPositionEndDate.TabIndex = 233
        '
        'btnSaveHistory
        '
        Me.btnSaveHistory.BackColor = System.Drawing.Color.SteelBlue
        Me.btnSaveHistory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveHistory.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveHistory.ForeColor = System.Drawing.Color.White
        Me.btnSaveHistory.Location = New System.Drawing.Point(509, 26)
        Me.btnSaveHistory.Name = "btnSaveHistory"
        Me.btnSaveHistory.Size = New System.Drawing.Size(116, 50)
        Me.btnSaveHistory.TabIndex = 246
        Me.btnSaveHistory.Text = "Save / Update History"
        Me.btnSaveHistory.UseVisualStyleBackColor = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(361, 39)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(92, 13)
        Me.Label32.TabIndex = 234
        Me.Label32.Text = "Position End Date"
        '
        'dtpTrackPositionStartDate
        '
        Me.dtpTrackPositionStartDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTrackPositionStartDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTrackPositionStartDate.Location = New System.Drawing.Point(205, 60)
        Me.dtpTrackPositionStartDate.Name = "dtpTrackPositionStartDate"
        Me.dtpTrackPositionStartDate.Size = New System.Drawing.Size(140, 20)
        Me.dtpTrackPositionStartDate.TabIndex = 245
        Me.dtpTrackPositionStartDate.Value = New Date(2001, 1, 1, 0, 0, 0, 0)
        '
        'cboTrackEmploymentType
        '
        Me.cboTrackEmploymentType.DisplayMember = "id"
        Me.cboTrackEmploymentType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTrackEmploymentType.FormattingEnabled = True
        Me.cboTrackEmploymentType.Location = New System.Drawing.Point(92, 88)
        Me.cboTrackEmploymentType.Name = "cboTrackEmploymentType"
        Me.cboTrackEmploymentType.Size = New System.Drawing.Size(175, 21)
        Me.cboTrackEmploymentType.TabIndex = 236
        Me.cboTrackEmploymentType.ValueMember = "id"
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.Location = New System.Drawing.Point(200, 36)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(115, 20)
        Me.KryptonLabel40.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel40.TabIndex = 244
        Me.KryptonLabel40.Values.Text = "Position Start Date:"
        '
        'KryptonLabel39
        '
        Me.KryptonLabel39.Location = New System.Drawing.Point(0, 87)
        Me.KryptonLabel39.Name = "KryptonLabel39"
        Me.KryptonLabel39.Size = New System.Drawing.Size(86, 20)
        Me.KryptonLabel39.TabIndex = 238
        Me.KryptonLabel39.Values.Text = "Employ. Type:"
        '
        'cboTrackPosition
        '
        Me.cboTrackPosition.DisplayMember = "id"
        Me.cboTrackPosition.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTrackPosition.FormattingEnabled = True
        Me.cboTrackPosition.Location = New System.Drawing.Point(7, 58)
        Me.cboTrackPosition.Name = "cboTrackPosition"
        Me.cboTrackPosition.Size = New System.Drawing.Size(186, 21)
        Me.cboTrackPosition.Sorted = True
        Me.cboTrackPosition.TabIndex = 243
        Me.cboTrackPosition.ValueMember = "id"
        '
        'cboTrackClassification
        '
        Me.cboTrackClassification.DisplayMember = "id"
        Me.cboTrackClassification.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTrackClassification.FormattingEnabled = True
        Me.cboTrackClassification.Items.AddRange(New Object() {"JUNIOR", "INTERMEDIATE", "SENIOR"})
        Me.cboTrackClassification.Location = New System.Drawing.Point(389, 87)
        Me.cboTrackClassification.Name = "cboTrackClassification"
        Me.cboTrackClassification.Size = New System.Drawing.Size(204, 21)
        Me.cboTrackClassification.TabIndex = 235
        Me.cboTrackClassification.ValueMember = "id"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Red
        Me.Label31.Location = New System.Drawing.Point(178, 38)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(15, 13)
        Me.Label31.TabIndex = 242
        Me.Label31.Text = "*"
        '
        'KryptonLabel38
        '
        Me.KryptonLabel38.Location = New System.Drawing.Point(299, 87)
        Me.KryptonLabel38.Name = "KryptonLabel38"
        Me.KryptonLabel38.Size = New System.Drawing.Size(84, 20)
        Me.KryptonLabel38.TabIndex = 237
        Me.KryptonLabel38.Values.Text = "Classification:"
        '
        'btnTrackEmploymentType
        '
        Me.btnTrackEmploymentType.Location = New System.Drawing.Point(273, 87)
        Me.btnTrackEmploymentType.Name = "btnTrackEmploymentType"
        Me.btnTrackEmploymentType.Size = New System.Drawing.Size(25, 23)
        Me.btnTrackEmploymentType.TabIndex = 239
        Me.btnTrackEmploymentType.Text = "+"
        Me.btnTrackEmploymentType.UseVisualStyleBackColor = True
        '
        'btnTrackClassification
        '
        Me.btnTrackClassification.Location = New System.Drawing.Point(597, 86)
        Me.btnTrackClassification.Name = "btnTrackClassification"
        Me.btnTrackClassification.Size = New System.Drawing.Size(27, 23)
        Me.btnTrackClassification.TabIndex = 240
        Me.btnTrackClassification.Text = "+"
        Me.btnTrackClassification.UseVisualStyleBackColor = True
        '
        'olvPositions
        '
        Me.olvPositions.AllColumns.Add(Me.OlvColumn8)
        Me.olvPositions.AllColumns.Add(Me.OlvColumn9)
        Me.olvPositions.AllColumns.Add(Me.OlvColumn10)
        Me.olvPositions.AllColumns.Add(Me.OlvColumn7)
        Me.olvPositions.AllColumns.Add(Me.OlvColumn11)
        Me.olvPositions.AllColumns.Add(Me.OlvColumn12)
        Me.olvPositions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.olvPositions.CellEditUseWholeCell = False
        Me.olvPositions.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn8, Me.OlvColumn9, Me.OlvColumn10, Me.OlvColumn7, Me.OlvColumn11, Me.OlvColumn12})
        Me.olvPositions.ContextMenuStrip = Me.cmuWorkHistory
        Me.olvPositions.Cursor = System.Windows.Forms.Cursors.Default
        Me.olvPositions.FullRowSelect = True
        Me.olvPositions.GridLines = True
        Me.olvPositions.HideSelection = False
        Me.olvPositions.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.olvPositions.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.olvPositions.Location = New System.Drawing.Point(3, 6)
        Me.olvPositions.Name = "olvPositions"
        Me.olvPositions.ShowGroups = False
        Me.olvPositions.Size = New System.Drawing.Size(629, 131)
        Me.olvPositions.TabIndex = 230
        Me.olvPositions.UseCompatibleStateImageBehavior = False
        Me.olvPositions.View = System.Windows.Forms.View.Details
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "PositionStartDate"
        Me.OlvColumn8.AspectToStringFormat = "{0: dd . MMM . yy}"
        Me.OlvColumn8.IsEditable = False
        Me.OlvColumn8.Text = "Position Start Date"
        Me.OlvColumn8.Width = 100
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "StaffType.employeeStaffType"
        Me.OlvColumn9.IsEditable = False
        Me.OlvColumn9.Text = "Staff Type"
        Me.OlvColumn9.Width = 120
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "Position"
        Me.OlvColumn10.IsEditable = False
        Me.OlvColumn10.Text = "Position"
        Me.OlvColumn10.Width = 150
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "Classification.positionclassificationname"
        Me.OlvColumn7.Text = "Pos. Class"
        Me.OlvColumn7.Width = 110
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "PositionEndDate"
        Me.OlvColumn11.AspectToStringFormat = "{0: dd . MMM . yy}"
        Me.OlvColumn11.Text = "Position End Date"
        Me.OlvColumn11.Width = 100
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "StaffId"
        Me.OlvColumn12.Text = "StaffId"
        '
        'cmuWorkHistory
        '
        Me.cmuWorkHistory.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuWorkHistory.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteWorkHistoryToolStripMenuItem})
        Me.cmuWorkHistory.Name = "cmuWorkHistory"
        Me.cmuWorkHistory.Size = New System.Drawing.Size(180, 26)
        '
        'DeleteWorkHistoryToolStripMenuItem
        '
        Me.DeleteWorkHistoryToolStripMenuItem.Name = "DeleteWorkHistoryToolStripMenuItem"
        Me.DeleteWorkHistoryToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.DeleteWorkHistoryToolStripMenuItem.Text = "Delete Work History"
        '
        'krPagePayroll
        '
        Me.krPagePayroll.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPagePayroll.Controls.Add(Me.Label26)
        Me.krPagePayroll.Controls.Add(Me.txtTIN)
        Me.krPagePayroll.Controls.Add(Me.Label27)
        Me.krPagePayroll.Controls.Add(Me.txtSSFNo)
        Me.krPagePayroll.Controls.Add(Me.Label28)
        Me.krPagePayroll.Controls.Add(Me.btnAddBank)
        Me.krPagePayroll.Controls.Add(Me.btnAddBranch)
        Me.krPagePayroll.Controls.Add(Me.cboBranch)
        Me.krPagePayroll.Controls.Add(Me.Label17)
        Me.krPagePayroll.Controls.Add(Me.cboBank1)
        Me.krPagePayroll.Controls.Add(Me.Label18)
        Me.krPagePayroll.Controls.Add(Me.txtAccountNo)
        Me.krPagePayroll.Controls.Add(Me.Label19)
        Me.krPagePayroll.Controls.Add(Me.btnAddPAyGrade)
        Me.krPagePayroll.Controls.Add(Me.cboPayGrade)
        Me.krPagePayroll.Controls.Add(Me.Label9)
        Me.krPagePayroll.Enabled = False
        Me.krPagePayroll.Flags = 65534
        Me.krPagePayroll.LastVisibleSet = True
        Me.krPagePayroll.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPagePayroll.Name = "krPagePayroll"
        Me.krPagePayroll.Size = New System.Drawing.Size(636, 265)
        Me.krPagePayroll.Text = "."
        Me.krPagePayroll.ToolTipTitle = "Page ToolTip"
        Me.krPagePayroll.UniqueName = "A2825586658A4AC12EBB2D0E07561E87"
        Me.krPagePayroll.Visible = False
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
        Me.cboPayGrade.Location = New System.Drawing.Point(90, 14)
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
        Me.pnlMain.BackColor = System.Drawing.Color.White
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.txtHometown)
        Me.pnlMain.Controls.Add(Me.KryptonLabel34)
        Me.pnlMain.Controls.Add(Me.Panel1)
        Me.pnlMain.Controls.Add(Me.KryptonLabel26)
        Me.pnlMain.Controls.Add(Me.txtMaidenName)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.pnlPicture)
        Me.pnlMain.Controls.Add(Me.KryptonLabel10)
        Me.pnlMain.Controls.Add(Me.txtMiddleName)
        Me.pnlMain.Controls.Add(Me.KryptonLabel27)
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
        Me.pnlMain.Controls.Add(Me.txtname)
        Me.pnlMain.Controls.Add(Me.navEmployeeDetails)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(361, 2)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(646, 523)
        Me.pnlMain.TabIndex = 147
        '
        'txtHometown
        '
        Me.txtHometown.Location = New System.Drawing.Point(265, 133)
        Me.txtHometown.Masked = MaskedTextBox.Mask.None
        Me.txtHometown.MaxLength = 100
        Me.txtHometown.Name = "txtHometown"
        Me.txtHometown.Size = New System.Drawing.Size(208, 20)
        Me.txtHometown.TabIndex = 169
        '
        'KryptonLabel34
        '
        Me.KryptonLabel34.Location = New System.Drawing.Point(265, 112)
        Me.KryptonLabel34.Name = "KryptonLabel34"
        Me.KryptonLabel34.Size = New System.Drawing.Size(74, 20)
        Me.KryptonLabel34.TabIndex = 170
        Me.KryptonLabel34.Values.Text = "Hometown:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.KryptonLabel33)
        Me.Panel1.Controls.Add(Me.picSignature)
        Me.Panel1.Controls.Add(Me.lnkLoadSignature)
        Me.Panel1.Location = New System.Drawing.Point(265, 158)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(375, 55)
        Me.Panel1.TabIndex = 168
        '
        'KryptonLabel33
        '
        Me.KryptonLabel33.Location = New System.Drawing.Point(33, 3)
        Me.KryptonLabel33.Name = "KryptonLabel33"
        Me.KryptonLabel33.Size = New System.Drawing.Size(122, 20)
        Me.KryptonLabel33.TabIndex = 147
        Me.KryptonLabel33.Values.Text = "Employee Signature:"
        '
        'picSignature
        '
        Me.picSignature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picSignature.Location = New System.Drawing.Point(168, 3)
        Me.picSignature.Name = "picSignature"
        Me.picSignature.Size = New System.Drawing.Size(204, 31)
        Me.picSignature.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picSignature.TabIndex = 87
        Me.picSignature.TabStop = False
        '
        'lnkLoadSignature
        '
        Me.lnkLoadSignature.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkLoadSignature.AutoSize = True
        Me.lnkLoadSignature.Location = New System.Drawing.Point(248, 37)
        Me.lnkLoadSignature.Name = "lnkLoadSignature"
        Me.lnkLoadSignature.Size = New System.Drawing.Size(111, 13)
        Me.lnkLoadSignature.TabIndex = 0
        Me.lnkLoadSignature.TabStop = True
        Me.lnkLoadSignature.Text = "Load Signature Image"
        '
        'KryptonLabel26
        '
        Me.KryptonLabel26.Location = New System.Drawing.Point(502, 33)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.Size = New System.Drawing.Size(114, 20)
        Me.KryptonLabel26.TabIndex = 167
        Me.KryptonLabel26.Values.Text = "Maiden Name(I/A):"
        '
        'txtMaidenName
        '
        Me.txtMaidenName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMaidenName.Location = New System.Drawing.Point(507, 57)
        Me.txtMaidenName.MaxLength = 20
        Me.txtMaidenName.Name = "txtMaidenName"
        Me.txtMaidenName.Size = New System.Drawing.Size(133, 20)
        Me.txtMaidenName.TabIndex = 166
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(573, 114)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(15, 13)
        Me.Label8.TabIndex = 165
        Me.Label8.Text = "*"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(518, 89)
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
        Me.Label5.Location = New System.Drawing.Point(427, 88)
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
        Me.Label3.Location = New System.Drawing.Point(498, 7)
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
        Me.Label2.Location = New System.Drawing.Point(467, 37)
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
        Me.Label1.Location = New System.Drawing.Point(340, 33)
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
        Me.Label12.Location = New System.Drawing.Point(324, 7)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(15, 13)
        Me.Label12.TabIndex = 158
        Me.Label12.Text = "*"
        '
        'pnlPicture
        '
        Me.pnlPicture.Controls.Add(Me.lnkOpenCam)
        Me.pnlPicture.Controls.Add(Me.PicEmployee)
        Me.pnlPicture.Controls.Add(Me.lblloadimg)
        Me.pnlPicture.Controls.Add(Me.lblfileName)
        Me.pnlPicture.Location = New System.Drawing.Point(2, -1)
        Me.pnlPicture.Name = "pnlPicture"
        Me.pnlPicture.Size = New System.Drawing.Size(239, 218)
        Me.pnlPicture.TabIndex = 144
        '
        'lnkOpenCam
        '
        Me.lnkOpenCam.AutoSize = True
        Me.lnkOpenCam.BackColor = System.Drawing.Color.Transparent
        Me.lnkOpenCam.Location = New System.Drawing.Point(8, 186)
        Me.lnkOpenCam.Name = "lnkOpenCam"
        Me.lnkOpenCam.Size = New System.Drawing.Size(72, 13)
        Me.lnkOpenCam.TabIndex = 88
        Me.lnkOpenCam.TabStop = True
        Me.lnkOpenCam.Text = "Open Camera"
        '
        'PicEmployee
        '
        Me.PicEmployee.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicEmployee.Location = New System.Drawing.Point(3, 3)
        Me.PicEmployee.Name = "PicEmployee"
        Me.PicEmployee.Size = New System.Drawing.Size(233, 180)
        Me.PicEmployee.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicEmployee.TabIndex = 87
        Me.PicEmployee.TabStop = False
        '
        'lblloadimg
        '
        Me.lblloadimg.AutoSize = True
        Me.lblloadimg.Location = New System.Drawing.Point(150, 186)
        Me.lblloadimg.Name = "lblloadimg"
        Me.lblloadimg.Size = New System.Drawing.Size(67, 13)
        Me.lblloadimg.TabIndex = 0
        Me.lblloadimg.TabStop = True
        Me.lblloadimg.Text = "Load Picture"
        '
        'lblfileName
        '
        Me.lblfileName.Location = New System.Drawing.Point(75, 192)
        Me.lblfileName.Name = "lblfileName"
        Me.lblfileName.Size = New System.Drawing.Size(13, 20)
        Me.lblfileName.TabIndex = 157
        Me.lblfileName.Values.Text = "."
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(386, 33)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(87, 20)
        Me.KryptonLabel10.TabIndex = 156
        Me.KryptonLabel10.Values.Text = "Middle Name:"
        '
        'txtMiddleName
        '
        Me.txtMiddleName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMiddleName.Location = New System.Drawing.Point(391, 57)
        Me.txtMiddleName.Name = "txtMiddleName"
        Me.txtMiddleName.Size = New System.Drawing.Size(103, 20)
        Me.txtMiddleName.TabIndex = 135
        '
        'KryptonLabel27
        '
        Me.KryptonLabel27.Location = New System.Drawing.Point(485, 110)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.Size = New System.Drawing.Size(88, 20)
        Me.KryptonLabel27.TabIndex = 155
        Me.KryptonLabel27.Values.Text = "Marital Status:"
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.Location = New System.Drawing.Point(472, 84)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(44, 20)
        Me.KryptonLabel23.TabIndex = 150
        Me.KryptonLabel23.Values.Text = "D.O.B:"
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Location = New System.Drawing.Point(258, 86)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(53, 20)
        Me.KryptonLabel22.TabIndex = 149
        Me.KryptonLabel22.Values.Text = "Gender:"
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.Location = New System.Drawing.Point(270, 30)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(72, 20)
        Me.KryptonLabel21.TabIndex = 148
        Me.KryptonLabel21.Values.Text = "First Name:"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(439, 4)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(61, 20)
        Me.KryptonLabel8.TabIndex = 147
        Me.KryptonLabel8.Values.Text = "Surname:"
        '
        'txtStaffNo
        '
        Me.txtStaffNo.Location = New System.Drawing.Point(341, 4)
        Me.txtStaffNo.Name = "txtStaffNo"
        Me.txtStaffNo.Size = New System.Drawing.Size(92, 23)
        Me.txtStaffNo.TabIndex = 133
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(269, 4)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(58, 20)
        Me.KryptonLabel1.TabIndex = 146
        Me.KryptonLabel1.Values.Text = "Staff No:"
        '
        'dtpDOB
        '
        Me.dtpDOB.CustomFormat = "dd MMM yyyy"
        Me.dtpDOB.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDOB.Location = New System.Drawing.Point(537, 84)
        Me.dtpDOB.Name = "dtpDOB"
        Me.dtpDOB.Size = New System.Drawing.Size(103, 20)
        Me.dtpDOB.TabIndex = 139
        '
        'rbFemale
        '
        Me.rbFemale.AutoSize = True
        Me.rbFemale.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbFemale.Location = New System.Drawing.Point(369, 86)
        Me.rbFemale.Name = "rbFemale"
        Me.rbFemale.Size = New System.Drawing.Size(58, 17)
        Me.rbFemale.TabIndex = 138
        Me.rbFemale.Text = "Female"
        '
        'rbMale
        '
        Me.rbMale.AutoSize = True
        Me.rbMale.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbMale.Location = New System.Drawing.Point(316, 86)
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
        Me.cboMaritalStatus.Location = New System.Drawing.Point(490, 133)
        Me.cboMaritalStatus.Name = "cboMaritalStatus"
        Me.cboMaritalStatus.Size = New System.Drawing.Size(150, 21)
        Me.cboMaritalStatus.Sorted = True
        Me.cboMaritalStatus.TabIndex = 141
        Me.cboMaritalStatus.ValueMember = "id"
        '
        'txtLastname
        '
        Me.txtLastname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLastname.Location = New System.Drawing.Point(519, 4)
        Me.txtLastname.Name = "txtLastname"
        Me.txtLastname.Size = New System.Drawing.Size(122, 20)
        Me.txtLastname.TabIndex = 136
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(270, 56)
        Me.txtname.Masked = MaskedTextBox.Mask.None
        Me.txtname.MaxLength = 100
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(114, 20)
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
        Me.lblTotalEmp.Location = New System.Drawing.Point(287, 18)
        Me.lblTotalEmp.Name = "lblTotalEmp"
        Me.lblTotalEmp.Size = New System.Drawing.Size(19, 19)
        Me.lblTotalEmp.StateNormal.ShortText.Color1 = System.Drawing.Color.Navy
        Me.lblTotalEmp.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalEmp.TabIndex = 228
        Me.lblTotalEmp.Values.Text = "0"
        '
        'lvAllEmployees
        '
        Me.lvAllEmployees.AllColumns.Add(Me.OlvColumn1)
        Me.lvAllEmployees.AllColumns.Add(Me.OlvColumn2)
        Me.lvAllEmployees.AllColumns.Add(Me.OlvColumn4)
        Me.lvAllEmployees.AllColumns.Add(Me.OlvColumn6)
        Me.lvAllEmployees.AllColumns.Add(Me.OlvColumn5)
        Me.lvAllEmployees.AllColumns.Add(Me.OlvColumn3)
        Me.lvAllEmployees.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvAllEmployees.CellEditUseWholeCell = False
        Me.lvAllEmployees.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn1, Me.OlvColumn2, Me.OlvColumn4, Me.OlvColumn6, Me.OlvColumn5, Me.OlvColumn3})
        Me.lvAllEmployees.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvAllEmployees.FullRowSelect = True
        Me.lvAllEmployees.GridLines = True
        Me.lvAllEmployees.HideSelection = False
        Me.lvAllEmployees.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvAllEmployees.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvAllEmployees.Location = New System.Drawing.Point(0, 35)
        Me.lvAllEmployees.Name = "lvAllEmployees"
        Me.lvAllEmployees.Size = New System.Drawing.Size(355, 437)
        Me.lvAllEmployees.TabIndex = 229
        Me.lvAllEmployees.UseCompatibleStateImageBehavior = False
        Me.lvAllEmployees.View = System.Windows.Forms.View.Details
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "Dept.name"
        Me.OlvColumn1.IsEditable = False
        Me.OlvColumn1.Width = 1
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "StaffNo"
        Me.OlvColumn2.IsEditable = False
        Me.OlvColumn2.Text = "Staff #"
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "CompleteName"
        Me.OlvColumn4.IsEditable = False
        Me.OlvColumn4.Text = "Name"
        Me.OlvColumn4.Width = 200
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "Title"
        Me.OlvColumn6.IsEditable = False
        Me.OlvColumn6.Text = "Current Position"
        Me.OlvColumn6.Width = 200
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
        Me.OlvColumn3.IsEditable = False
        Me.OlvColumn3.Text = "Status"
        Me.OlvColumn3.Width = 200
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel2.Controls.Add(Me.lblListNumber)
        Me.KryptonPanel2.Controls.Add(Me.lnkLoadActive)
        Me.KryptonPanel2.Controls.Add(Me.lnkActiveEmployees)
        Me.KryptonPanel2.Controls.Add(Me.lblTotalEmp)
        Me.KryptonPanel2.Location = New System.Drawing.Point(0, 478)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(355, 50)
        Me.KryptonPanel2.TabIndex = 230
        '
        'lblListNumber
        '
        Me.lblListNumber.Location = New System.Drawing.Point(175, 18)
        Me.lblListNumber.Name = "lblListNumber"
        Me.lblListNumber.Size = New System.Drawing.Size(94, 19)
        Me.lblListNumber.StateNormal.ShortText.Color1 = System.Drawing.Color.Navy
        Me.lblListNumber.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblListNumber.TabIndex = 229
        Me.lblListNumber.Values.Text = "ACTIVE LIST"
        '
        'chkbxSystemEmployee
        '
        Me.chkbxSystemEmployee.AutoSize = True
        Me.chkbxSystemEmployee.Location = New System.Drawing.Point(237, 659)
        Me.chkbxSystemEmployee.Name = "chkbxSystemEmployee"
        Me.chkbxSystemEmployee.Size = New System.Drawing.Size(109, 17)
        Me.chkbxSystemEmployee.TabIndex = 231
        Me.chkbxSystemEmployee.Text = "System Employee"
        Me.chkbxSystemEmployee.UseVisualStyleBackColor = True
        Me.chkbxSystemEmployee.Visible = False
        '
        'UIEmployeeNew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1007, 565)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.chkbxSystemEmployee)
        Me.Controls.Add(Me.btnLoadAll)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Controls.Add(Me.pnlEmpNo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lvAllEmployees)
        Me.Controls.Add(Me.txtSearcher)
        Me.Controls.Add(Me.pnlCommands)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.pnlMain)
        Me.Name = "UIEmployeeNew"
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
        CType(Me.navEmployeeDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.navEmployeeDetails.ResumeLayout(False)
        CType(Me.krPageContactDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageContactDetails.ResumeLayout(False)
        Me.krPageContactDetails.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        Me.KryptonPage2.PerformLayout()
        Me.pnlTermination.ResumeLayout(False)
        Me.pnlTermination.PerformLayout()
        CType(Me.KryptonPage4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage4.ResumeLayout(False)
        Me.KryptonPage4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.dgvAcademic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuExams.ResumeLayout(False)
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.dgvProffesion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuProfession.ResumeLayout(False)
        CType(Me.krPageWorkHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageWorkHistory.ResumeLayout(False)
        Me.pnlHistory.ResumeLayout(False)
        Me.pnlHistory.PerformLayout()
        CType(Me.olvPositions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuWorkHistory.ResumeLayout(False)
        CType(Me.krPagePayroll, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPagePayroll.ResumeLayout(False)
        Me.krPagePayroll.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.picSignature, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPicture.ResumeLayout(False)
        Me.pnlPicture.PerformLayout()
        CType(Me.PicEmployee, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvAllEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
