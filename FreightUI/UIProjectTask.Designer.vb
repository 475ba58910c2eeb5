<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIProjectTask
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIProjectTask))
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"trackingidf", "IDF Activities"}, -1)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"trackingfcvr", "CCVR Operations"}, -1)
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"trackingbillofentry", "Bill of Entry activities"}, -1)
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"trackingcompliance", "Compliance activities"}, -1)
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"trackingexamination", "Shippingline Release and Terminal Release (Cleared) activities"}, -1)
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"trackingrelease", "Final Release and Delivery activities"}, -1)
        Me.pnlmain = New System.Windows.Forms.Panel()
        Me.chkbxAllEmployees = New System.Windows.Forms.CheckBox()
        Me.cboTeammemberPnl = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chkbxAddtoAll = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cbotaskType = New Stimulsoft.Controls.StiComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnTask = New System.Windows.Forms.Button()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboTask = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpStartDate = New System.Windows.Forms.DateTimePicker()
        Me.txtProgress = New MaskedTextBox.MaskedTextBox()
        Me.txtDuration1 = New MaskedTextBox.MaskedTextBox()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpEndDate = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtCost = New System.Windows.Forms.TextBox()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboCostCenter = New Stimulsoft.Controls.StiComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnDeleteSubTask = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.dgvSubTask = New System.Windows.Forms.DataGridView()
        Me.lblSelectProject = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnSelectBL = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblSearchBL = New System.Windows.Forms.Label()
        Me.cboHseBL = New Stimulsoft.Controls.StiComboBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.txtProjName = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtMasterBillofLading = New System.Windows.Forms.TextBox()
        Me.lblresults = New System.Windows.Forms.Label()
        Me.lblsaveresults = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lvresults = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.pnlAssignees = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnRemove = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lnkProjectMembers = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.btnAddTeamMember = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.cboEmployees = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lvTaskTeam = New System.Windows.Forms.ListView()
        Me.Assignees = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.pnlNewBL = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.krbtnSelectProject = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lblNotFound = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnBLOK = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtProjectNo = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.pnlmain.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgvSubTask, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlAssignees, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlAssignees.SuspendLayout()
        CType(Me.pnlNewBL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNewBL.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlmain
        '
        Me.pnlmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlmain.Controls.Add(Me.chkbxAllEmployees)
        Me.pnlmain.Controls.Add(Me.cboTeammemberPnl)
        Me.pnlmain.Controls.Add(Me.KryptonLabel4)
        Me.pnlmain.Controls.Add(Me.chkbxAddtoAll)
        Me.pnlmain.Controls.Add(Me.GroupBox2)
        Me.pnlmain.Location = New System.Drawing.Point(431, 87)
        Me.pnlmain.Name = "pnlmain"
        Me.pnlmain.Size = New System.Drawing.Size(531, 192)
        Me.pnlmain.TabIndex = 0
        '
        'chkbxAllEmployees
        '
        Me.chkbxAllEmployees.AutoSize = True
        Me.chkbxAllEmployees.Location = New System.Drawing.Point(247, 171)
        Me.chkbxAllEmployees.Name = "chkbxAllEmployees"
        Me.chkbxAllEmployees.Size = New System.Drawing.Size(91, 17)
        Me.chkbxAllEmployees.TabIndex = 120
        Me.chkbxAllEmployees.Text = "All Employees"
        Me.chkbxAllEmployees.UseVisualStyleBackColor = True
        Me.chkbxAllEmployees.Visible = False
        '
        'cboTeammemberPnl
        '
        Me.cboTeammemberPnl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTeammemberPnl.FormattingEnabled = True
        Me.cboTeammemberPnl.Location = New System.Drawing.Point(247, 141)
        Me.cboTeammemberPnl.Name = "cboTeammemberPnl"
        Me.cboTeammemberPnl.Size = New System.Drawing.Size(279, 21)
        Me.cboTeammemberPnl.TabIndex = 118
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(122, 143)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(128, 20)
        Me.KryptonLabel4.TabIndex = 117
        Me.KryptonLabel4.Values.Text = "Select Team Member:"
        '
        'chkbxAddtoAll
        '
        Me.chkbxAddtoAll.AutoSize = True
        Me.chkbxAddtoAll.Location = New System.Drawing.Point(7, 143)
        Me.chkbxAddtoAll.Name = "chkbxAddtoAll"
        Me.chkbxAddtoAll.Size = New System.Drawing.Size(113, 17)
        Me.chkbxAddtoAll.TabIndex = 116
        Me.chkbxAddtoAll.Text = "All Team Members"
        Me.chkbxAddtoAll.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cbotaskType)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.btnTask)
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.CheckBox1)
        Me.GroupBox2.Controls.Add(Me.KryptonLabel10)
        Me.GroupBox2.Controls.Add(Me.cboTask)
        Me.GroupBox2.Controls.Add(Me.KryptonLabel1)
        Me.GroupBox2.Controls.Add(Me.KryptonLabel3)
        Me.GroupBox2.Controls.Add(Me.dtpStartDate)
        Me.GroupBox2.Controls.Add(Me.txtProgress)
        Me.GroupBox2.Controls.Add(Me.txtDuration1)
        Me.GroupBox2.Controls.Add(Me.KryptonLabel12)
        Me.GroupBox2.Controls.Add(Me.dtpEndDate)
        Me.GroupBox2.Controls.Add(Me.KryptonLabel11)
        Me.GroupBox2.Controls.Add(Me.KryptonLabel7)
        Me.GroupBox2.Controls.Add(Me.KryptonLabel6)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(523, 134)
        Me.GroupBox2.TabIndex = 115
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Task"
        '
        'cbotaskType
        '
        Me.cbotaskType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cbotaskType.FormattingEnabled = True
        Me.cbotaskType.Location = New System.Drawing.Point(108, 52)
        Me.cbotaskType.Name = "cbotaskType"
        Me.cbotaskType.Size = New System.Drawing.Size(296, 21)
        Me.cbotaskType.Sorted = True
        Me.cbotaskType.TabIndex = 73
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(4, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 13)
        Me.Label1.TabIndex = 74
        Me.Label1.Text = "Task Process Link:"
        '
        'btnTask
        '
        Me.btnTask.Location = New System.Drawing.Point(410, 12)
        Me.btnTask.Name = "btnTask"
        Me.btnTask.Size = New System.Drawing.Size(21, 23)
        Me.btnTask.TabIndex = 55
        Me.btnTask.Text = "+"
        Me.btnTask.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.Color.White
        Me.CheckBox2.Location = New System.Drawing.Point(107, 111)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(63, 19)
        Me.CheckBox2.TabIndex = 54
        Me.CheckBox2.Text = "Billed"
        Me.CheckBox2.UseVisualStyleBackColor = False
        Me.CheckBox2.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.Color.White
        Me.CheckBox1.Location = New System.Drawing.Point(9, 111)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(75, 19)
        Me.CheckBox1.TabIndex = 53
        Me.CheckBox1.Text = "Billable"
        Me.CheckBox1.UseVisualStyleBackColor = False
        Me.CheckBox1.Visible = False
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(6, 16)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(73, 20)
        Me.KryptonLabel10.TabIndex = 0
        Me.KryptonLabel10.Values.Text = "Task Name:"
        '
        'cboTask
        '
        Me.cboTask.FormattingEnabled = True
        Me.cboTask.Location = New System.Drawing.Point(80, 14)
        Me.cboTask.Name = "cboTask"
        Me.cboTask.Size = New System.Drawing.Size(324, 21)
        Me.cboTask.TabIndex = 47
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(7, 85)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(68, 20)
        Me.KryptonLabel1.TabIndex = 0
        Me.KryptonLabel1.Values.Text = "Start Date:"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(355, 85)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(61, 20)
        Me.KryptonLabel3.TabIndex = 0
        Me.KryptonLabel3.Values.Text = "Duration:"
        '
        'dtpStartDate
        '
        Me.dtpStartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpStartDate.Location = New System.Drawing.Point(77, 85)
        Me.dtpStartDate.Name = "dtpStartDate"
        Me.dtpStartDate.Size = New System.Drawing.Size(90, 20)
        Me.dtpStartDate.TabIndex = 1
        '
        'txtProgress
        '
        Me.txtProgress.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProgress.ForeColor = System.Drawing.Color.Red
        Me.txtProgress.Location = New System.Drawing.Point(441, 37)
        Me.txtProgress.Masked = MaskedTextBox.Mask.Numeric
        Me.txtProgress.Name = "txtProgress"
        Me.txtProgress.Size = New System.Drawing.Size(42, 26)
        Me.txtProgress.TabIndex = 46
        '
        'txtDuration1
        '
        Me.txtDuration1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDuration1.ForeColor = System.Drawing.Color.Red
        Me.txtDuration1.Location = New System.Drawing.Point(416, 85)
        Me.txtDuration1.Masked = MaskedTextBox.Mask.Numeric
        Me.txtDuration1.Name = "txtDuration1"
        Me.txtDuration1.Size = New System.Drawing.Size(64, 26)
        Me.txtDuration1.TabIndex = 45
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Location = New System.Drawing.Point(482, 85)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(35, 20)
        Me.KryptonLabel12.TabIndex = 7
        Me.KryptonLabel12.Values.Text = "days"
        '
        'dtpEndDate
        '
        Me.dtpEndDate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.dtpEndDate.CustomFormat = "dd/MM/yyyy"
        Me.dtpEndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpEndDate.Location = New System.Drawing.Point(237, 85)
        Me.dtpEndDate.Name = "dtpEndDate"
        Me.dtpEndDate.Size = New System.Drawing.Size(99, 20)
        Me.dtpEndDate.TabIndex = 1
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Location = New System.Drawing.Point(496, 37)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(21, 20)
        Me.KryptonLabel11.TabIndex = 7
        Me.KryptonLabel11.Values.Text = "%"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(173, 85)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(63, 20)
        Me.KryptonLabel7.TabIndex = 0
        Me.KryptonLabel7.Values.Text = "End Date:"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(437, 12)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel6.TabIndex = 7
        Me.KryptonLabel6.Values.Text = "Progress:"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(385, 89)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(38, 20)
        Me.KryptonLabel8.TabIndex = 0
        Me.KryptonLabel8.Values.Text = "Cost:"
        Me.KryptonLabel8.Visible = False
        '
        'txtCost
        '
        Me.txtCost.Location = New System.Drawing.Point(425, 88)
        Me.txtCost.MaxLength = 30
        Me.txtCost.Name = "txtCost"
        Me.txtCost.Size = New System.Drawing.Size(94, 20)
        Me.txtCost.TabIndex = 3
        Me.txtCost.Visible = False
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(0, 88)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(77, 20)
        Me.KryptonLabel5.TabIndex = 5
        Me.KryptonLabel5.Values.Text = "Cost Center:"
        Me.KryptonLabel5.Visible = False
        '
        'cboCostCenter
        '
        Me.cboCostCenter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCostCenter.FormattingEnabled = True
        Me.cboCostCenter.Location = New System.Drawing.Point(79, 88)
        Me.cboCostCenter.Name = "cboCostCenter"
        Me.cboCostCenter.Size = New System.Drawing.Size(305, 21)
        Me.cboCostCenter.TabIndex = 6
        Me.cboCostCenter.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnDeleteSubTask)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.dgvSubTask)
        Me.GroupBox1.Controls.Add(Me.cboCostCenter)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel5)
        Me.GroupBox1.Controls.Add(Me.txtCost)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel8)
        Me.GroupBox1.Location = New System.Drawing.Point(438, 480)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(522, 49)
        Me.GroupBox1.TabIndex = 49
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sub Tasks"
        Me.GroupBox1.Visible = False
        '
        'btnDeleteSubTask
        '
        Me.btnDeleteSubTask.Location = New System.Drawing.Point(438, 127)
        Me.btnDeleteSubTask.Name = "btnDeleteSubTask"
        Me.btnDeleteSubTask.Size = New System.Drawing.Size(75, 23)
        Me.btnDeleteSubTask.TabIndex = 50
        Me.btnDeleteSubTask.Text = "Delete"
        Me.btnDeleteSubTask.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(6, 118)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(127, 29)
        Me.Button1.TabIndex = 49
        Me.Button1.Text = "Save Sub Task"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'dgvSubTask
        '
        Me.dgvSubTask.BackgroundColor = System.Drawing.Color.Gainsboro
        Me.dgvSubTask.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvSubTask.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSubTask.Location = New System.Drawing.Point(5, 19)
        Me.dgvSubTask.Name = "dgvSubTask"
        Me.dgvSubTask.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgvSubTask.Size = New System.Drawing.Size(510, 48)
        Me.dgvSubTask.TabIndex = 48
        '
        'lblSelectProject
        '
        Me.lblSelectProject.Location = New System.Drawing.Point(419, 40)
        Me.lblSelectProject.Name = "lblSelectProject"
        Me.lblSelectProject.Size = New System.Drawing.Size(84, 20)
        Me.lblSelectProject.TabIndex = 0
        Me.lblSelectProject.Values.Text = "Select House:"
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(885, 285)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 37)
        Me.btnExit.TabIndex = 110
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(431, 289)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(117, 28)
        Me.btnAdd.TabIndex = 108
        Me.btnAdd.Text = "&Save"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.btnSelectBL)
        Me.KryptonPanel1.Controls.Add(Me.PictureBox1)
        Me.KryptonPanel1.Controls.Add(Me.lblSearchBL)
        Me.KryptonPanel1.Controls.Add(Me.cboHseBL)
        Me.KryptonPanel1.Controls.Add(Me.btnOK)
        Me.KryptonPanel1.Controls.Add(Me.txtProjName)
        Me.KryptonPanel1.Controls.Add(Me.lblSelectProject)
        Me.KryptonPanel1.Controls.Add(Me.txtMasterBillofLading)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(965, 75)
        Me.KryptonPanel1.TabIndex = 111
        '
        'btnSelectBL
        '
        Me.btnSelectBL.Location = New System.Drawing.Point(790, 10)
        Me.btnSelectBL.Name = "btnSelectBL"
        Me.btnSelectBL.Size = New System.Drawing.Size(167, 25)
        Me.btnSelectBL.TabIndex = 98
        Me.btnSelectBL.Values.Text = "Select BL"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(934, 39)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 93
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'lblSearchBL
        '
        Me.lblSearchBL.AutoSize = True
        Me.lblSearchBL.BackColor = System.Drawing.Color.Transparent
        Me.lblSearchBL.Location = New System.Drawing.Point(394, 16)
        Me.lblSearchBL.Name = "lblSearchBL"
        Me.lblSearchBL.Size = New System.Drawing.Size(105, 13)
        Me.lblSearchBL.TabIndex = 75
        Me.lblSearchBL.Text = "Ocean Bill of Lading:"
        '
        'cboHseBL
        '
        Me.cboHseBL.FormattingEnabled = True
        Me.cboHseBL.Location = New System.Drawing.Point(505, 40)
        Me.cboHseBL.Name = "cboHseBL"
        Me.cboHseBL.Size = New System.Drawing.Size(423, 21)
        Me.cboHseBL.TabIndex = 92
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(738, 9)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(32, 25)
        Me.btnOK.TabIndex = 76
        Me.btnOK.Text = "O&K"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'txtProjName
        '
        Me.txtProjName.Location = New System.Drawing.Point(3, 12)
        Me.txtProjName.Name = "txtProjName"
        Me.txtProjName.Size = New System.Drawing.Size(15, 19)
        Me.txtProjName.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProjName.TabIndex = 90
        Me.txtProjName.Values.Text = "."
        '
        'txtMasterBillofLading
        '
        Me.txtMasterBillofLading.Location = New System.Drawing.Point(505, 12)
        Me.txtMasterBillofLading.Name = "txtMasterBillofLading"
        Me.txtMasterBillofLading.Size = New System.Drawing.Size(213, 20)
        Me.txtMasterBillofLading.TabIndex = 71
        '
        'lblresults
        '
        Me.lblresults.BackColor = System.Drawing.Color.Transparent
        Me.lblresults.Location = New System.Drawing.Point(115, 485)
        Me.lblresults.Name = "lblresults"
        Me.lblresults.Size = New System.Drawing.Size(197, 22)
        Me.lblresults.TabIndex = 89
        '
        'lblsaveresults
        '
        Me.lblsaveresults.BackColor = System.Drawing.Color.Transparent
        Me.lblsaveresults.Location = New System.Drawing.Point(435, 444)
        Me.lblsaveresults.Name = "lblsaveresults"
        Me.lblsaveresults.Size = New System.Drawing.Size(319, 22)
        Me.lblsaveresults.TabIndex = 88
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(754, 449)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 22)
        Me.Label2.TabIndex = 97
        '
        'lvresults
        '
        Me.lvresults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvresults.FullRowSelect = True
        Me.lvresults.GridLines = True
        Me.lvresults.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lvresults.Location = New System.Drawing.Point(6, 17)
        Me.lvresults.Name = "lvresults"
        Me.lvresults.Size = New System.Drawing.Size(413, 205)
        Me.lvresults.TabIndex = 112
        Me.lvresults.UseCompatibleStateImageBehavior = False
        Me.lvresults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Task Name"
        Me.ColumnHeader1.Width = 142
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Start Date"
        Me.ColumnHeader2.Width = 89
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "End Date"
        Me.ColumnHeader3.Width = 95
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "% Complete"
        Me.ColumnHeader4.Width = 71
        '
        'pnlAssignees
        '
        Me.pnlAssignees.Controls.Add(Me.btnRemove)
        Me.pnlAssignees.Controls.Add(Me.lnkProjectMembers)
        Me.pnlAssignees.Controls.Add(Me.btnAddTeamMember)
        Me.pnlAssignees.Controls.Add(Me.cboEmployees)
        Me.pnlAssignees.Controls.Add(Me.KryptonLabel13)
        Me.pnlAssignees.Controls.Add(Me.lvTaskTeam)
        Me.pnlAssignees.Enabled = False
        Me.pnlAssignees.Location = New System.Drawing.Point(0, 324)
        Me.pnlAssignees.Name = "pnlAssignees"
        Me.pnlAssignees.Size = New System.Drawing.Size(425, 158)
        Me.pnlAssignees.TabIndex = 113
        '
        'btnRemove
        '
        Me.btnRemove.Enabled = False
        Me.btnRemove.Location = New System.Drawing.Point(20, 127)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(111, 25)
        Me.btnRemove.TabIndex = 9
        Me.btnRemove.Values.Text = "Remove"
        '
        'lnkProjectMembers
        '
        Me.lnkProjectMembers.Enabled = False
        Me.lnkProjectMembers.LinkBehavior = ComponentFactory.Krypton.Toolkit.KryptonLinkBehavior.HoverUnderline
        Me.lnkProjectMembers.Location = New System.Drawing.Point(141, 32)
        Me.lnkProjectMembers.Name = "lnkProjectMembers"
        Me.lnkProjectMembers.Size = New System.Drawing.Size(136, 20)
        Me.lnkProjectMembers.TabIndex = 8
        Me.lnkProjectMembers.Values.Text = "Project Team Members"
        '
        'btnAddTeamMember
        '
        Me.btnAddTeamMember.Enabled = False
        Me.btnAddTeamMember.Location = New System.Drawing.Point(305, 31)
        Me.btnAddTeamMember.Name = "btnAddTeamMember"
        Me.btnAddTeamMember.Size = New System.Drawing.Size(111, 25)
        Me.btnAddTeamMember.TabIndex = 7
        Me.btnAddTeamMember.Values.Text = "Assign Task"
        '
        'cboEmployees
        '
        Me.cboEmployees.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEmployees.FormattingEnabled = True
        Me.cboEmployees.Location = New System.Drawing.Point(137, 6)
        Me.cboEmployees.Name = "cboEmployees"
        Me.cboEmployees.Size = New System.Drawing.Size(279, 21)
        Me.cboEmployees.TabIndex = 6
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Location = New System.Drawing.Point(9, 9)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(128, 20)
        Me.KryptonLabel13.TabIndex = 5
        Me.KryptonLabel13.Values.Text = "Select Team Member:"
        '
        'lvTaskTeam
        '
        Me.lvTaskTeam.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Assignees})
        Me.lvTaskTeam.GridLines = True
        Me.lvTaskTeam.Location = New System.Drawing.Point(137, 63)
        Me.lvTaskTeam.Name = "lvTaskTeam"
        Me.lvTaskTeam.Size = New System.Drawing.Size(279, 89)
        Me.lvTaskTeam.TabIndex = 0
        Me.lvTaskTeam.UseCompatibleStateImageBehavior = False
        Me.lvTaskTeam.View = System.Windows.Forms.View.Details
        '
        'Assignees
        '
        Me.Assignees.Text = "Task Assignees"
        Me.Assignees.Width = 236
        '
        'pnlNewBL
        '
        Me.pnlNewBL.Controls.Add(Me.krbtnSelectProject)
        Me.pnlNewBL.Controls.Add(Me.lblNotFound)
        Me.pnlNewBL.Controls.Add(Me.btnBLOK)
        Me.pnlNewBL.Controls.Add(Me.KryptonLabel14)
        Me.pnlNewBL.Controls.Add(Me.txtProjectNo)
        Me.pnlNewBL.Location = New System.Drawing.Point(4, 103)
        Me.pnlNewBL.Name = "pnlNewBL"
        Me.pnlNewBL.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.pnlNewBL.PanelBackStyle = CType(63, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlNewBL.Size = New System.Drawing.Size(364, 61)
        Me.pnlNewBL.TabIndex = 114
        Me.pnlNewBL.Visible = False
        '
        'krbtnSelectProject
        '
        Me.krbtnSelectProject.Location = New System.Drawing.Point(255, 4)
        Me.krbtnSelectProject.Name = "krbtnSelectProject"
        Me.krbtnSelectProject.Size = New System.Drawing.Size(105, 25)
        Me.krbtnSelectProject.TabIndex = 4
        Me.krbtnSelectProject.Values.Text = "Select Project"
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
        Me.btnBLOK.Location = New System.Drawing.Point(197, 32)
        Me.btnBLOK.Name = "btnBLOK"
        Me.btnBLOK.Size = New System.Drawing.Size(53, 25)
        Me.btnBLOK.TabIndex = 2
        Me.btnBLOK.Values.Text = "&OK"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Location = New System.Drawing.Point(4, 8)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(74, 20)
        Me.KryptonLabel14.TabIndex = 1
        Me.KryptonLabel14.Values.Text = "Project No.:"
        '
        'txtProjectNo
        '
        Me.txtProjectNo.Location = New System.Drawing.Point(68, 6)
        Me.txtProjectNo.Name = "txtProjectNo"
        Me.txtProjectNo.Size = New System.Drawing.Size(182, 20)
        Me.txtProjectNo.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lvresults)
        Me.GroupBox3.Location = New System.Drawing.Point(2, 81)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(423, 235)
        Me.GroupBox3.TabIndex = 115
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "TASK LIST"
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.Location = New System.Drawing.Point(677, 289)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 33)
        Me.btnDelete.TabIndex = 116
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'ListView1
        '
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6})
        Me.ListView1.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6})
        Me.ListView1.Location = New System.Drawing.Point(431, 328)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(519, 138)
        Me.ListView1.TabIndex = 117
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Task Process Link"
        Me.ColumnHeader5.Width = 113
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Activities"
        Me.ColumnHeader6.Width = 390
        '
        'UIProjectTask
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(965, 510)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.lblresults)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblsaveresults)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.pnlNewBL)
        Me.Controls.Add(Me.pnlAssignees)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.pnlmain)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UIProjectTask"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Task Entry Form"
        Me.pnlmain.ResumeLayout(False)
        Me.pnlmain.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.dgvSubTask, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlAssignees, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlAssignees.ResumeLayout(False)
        Me.pnlAssignees.PerformLayout()
        CType(Me.pnlNewBL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNewBL.ResumeLayout(False)
        Me.pnlNewBL.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlmain As System.Windows.Forms.Panel
    Friend WithEvents dtpStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblresults As System.Windows.Forms.Label
    Friend WithEvents lblsaveresults As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblSelectProject As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lvresults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboCostCenter As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpEndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtCost As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel12 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtDuration1 As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtProgress As MaskedTextBox.MaskedTextBox
    Friend WithEvents pnlAssignees As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnAddTeamMember As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cboEmployees As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lvTaskTeam As System.Windows.Forms.ListView
    Friend WithEvents Assignees As System.Windows.Forms.ColumnHeader
    Friend WithEvents lnkProjectMembers As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents txtProjName As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pnlNewBL As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents krbtnSelectProject As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblNotFound As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnBLOK As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtProjectNo As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents cboTask As Stimulsoft.Controls.StiComboBox
    Friend WithEvents dgvSubTask As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnDeleteSubTask As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents cboTeammemberPnl As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents chkbxAddtoAll As System.Windows.Forms.CheckBox
    Friend WithEvents btnRemove As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkbxAllEmployees As System.Windows.Forms.CheckBox
    Friend WithEvents btnTask As System.Windows.Forms.Button
    Friend WithEvents lblSearchBL As System.Windows.Forms.Label
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents txtMasterBillofLading As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cboHseBL As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnSelectBL As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cbotaskType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
End Class
