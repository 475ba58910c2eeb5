Partial Class UILeaveManagement
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.KryptonLabel37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblMaxDays = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnkAddLeave = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lnkCancelLeave = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLabel35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblDays = New System.Windows.Forms.Label()
        Me.KryptonLabel34 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtLeaveNotes = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.KryptonLabel32 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboRelievedBy = New Stimulsoft.Controls.StiComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.KryptonLabel31 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpLeaveEndDate = New System.Windows.Forms.DateTimePicker()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.KryptonLabel30 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpLeaveDate = New System.Windows.Forms.DateTimePicker()
        Me.lvEmployeeLeave = New System.Windows.Forms.ListView()
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmuDeleteExcuseTaken = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsDeleteExcuseTaken = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.dtpResumeDate = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtContactNumber = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.lnkDeleteLeave = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lnkRefreshApplications = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboExcuseType = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlEmployee = New System.Windows.Forms.Panel()
        Me.cboEmployees = New Stimulsoft.Controls.StiComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblExcuseTypeAccrued = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lvPending = New System.Windows.Forms.ListView()
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.grpLeaveDetails = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.lvPending1 = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn9 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn16 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn14 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn6 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn8 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn7 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn13 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn17 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.btnLeaveTaken = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnUnApprove = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnAuthorize = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnUnAuthorize = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnApprove = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lnkRefreshPending = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlEmployeesOnLeave = New System.Windows.Forms.Panel()
        Me.pnlResume = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblDaysSpent = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnResumed = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpResumptionDate = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lvOnLeave = New System.Windows.Forms.ListView()
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lnkRefreshOnLeave = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lblTotalOnLeave = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.krPageDailyPermissions = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.lnkLoadPermissions = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.btnSavePermission = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpPermissionDate = New System.Windows.Forms.DateTimePicker()
        Me.txtPermisionNote = New System.Windows.Forms.TextBox()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lvPermissions = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn10 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn11 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn12 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn15 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.cmuPermission = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeletePermissionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboPermissions = New Stimulsoft.Controls.StiComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cboPermissionsEmployees = New Stimulsoft.Controls.StiComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.krPageEmployeesOnLeave = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.cmuDeleteExcuseTaken.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlEmployee.SuspendLayout()
        Me.grpLeaveDetails.SuspendLayout()
        CType(Me.lvPending1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlEmployeesOnLeave.SuspendLayout()
        CType(Me.pnlResume, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlResume.SuspendLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.krPageDailyPermissions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageDailyPermissions.SuspendLayout()
        CType(Me.lvPermissions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmuPermission.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.krPageEmployeesOnLeave, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageEmployeesOnLeave.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonLabel37
        '
        Me.KryptonLabel37.Location = New System.Drawing.Point(12, 190)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.Size = New System.Drawing.Size(167, 20)
        Me.KryptonLabel37.TabIndex = 172
        Me.KryptonLabel37.Values.Text = "Total days taken this year for "
        '
        'lblMaxDays
        '
        Me.lblMaxDays.Location = New System.Drawing.Point(576, 190)
        Me.lblMaxDays.Name = "lblMaxDays"
        Me.lblMaxDays.Size = New System.Drawing.Size(17, 20)
        Me.lblMaxDays.TabIndex = 171
        Me.lblMaxDays.Values.Text = "0"
        '
        'lnkAddLeave
        '
        Me.lnkAddLeave.Enabled = False
        Me.lnkAddLeave.Location = New System.Drawing.Point(110, 186)
        Me.lnkAddLeave.Name = "lnkAddLeave"
        Me.lnkAddLeave.Size = New System.Drawing.Size(36, 20)
        Me.lnkAddLeave.TabIndex = 170
        Me.lnkAddLeave.Values.Text = "Save"
        '
        'lnkCancelLeave
        '
        Me.lnkCancelLeave.Enabled = False
        Me.lnkCancelLeave.Location = New System.Drawing.Point(236, 186)
        Me.lnkCancelLeave.Name = "lnkCancelLeave"
        Me.lnkCancelLeave.Size = New System.Drawing.Size(47, 20)
        Me.lnkCancelLeave.TabIndex = 169
        Me.lnkCancelLeave.Values.Text = "Cancel"
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.Location = New System.Drawing.Point(265, 3)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(37, 20)
        Me.KryptonLabel35.TabIndex = 168
        Me.KryptonLabel35.Values.Text = "Days"
        '
        'lblDays
        '
        Me.lblDays.AutoSize = True
        Me.lblDays.BackColor = System.Drawing.Color.Transparent
        Me.lblDays.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDays.ForeColor = System.Drawing.Color.Red
        Me.lblDays.Location = New System.Drawing.Point(271, 34)
        Me.lblDays.Name = "lblDays"
        Me.lblDays.Size = New System.Drawing.Size(15, 13)
        Me.lblDays.TabIndex = 167
        Me.lblDays.Text = "0"
        '
        'KryptonLabel34
        '
        Me.KryptonLabel34.Location = New System.Drawing.Point(58, 120)
        Me.KryptonLabel34.Name = "KryptonLabel34"
        Me.KryptonLabel34.Size = New System.Drawing.Size(46, 20)
        Me.KryptonLabel34.TabIndex = 166
        Me.KryptonLabel34.Values.Text = "Notes:"
        '
        'txtLeaveNotes
        '
        Me.txtLeaveNotes.Location = New System.Drawing.Point(110, 120)
        Me.txtLeaveNotes.Multiline = True
        Me.txtLeaveNotes.Name = "txtLeaveNotes"
        Me.txtLeaveNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLeaveNotes.Size = New System.Drawing.Size(207, 31)
        Me.txtLeaveNotes.TabIndex = 165
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Red
        Me.Label32.Location = New System.Drawing.Point(89, 164)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(15, 13)
        Me.Label32.TabIndex = 164
        Me.Label32.Text = "*"
        '
        'KryptonLabel32
        '
        Me.KryptonLabel32.Location = New System.Drawing.Point(13, 162)
        Me.KryptonLabel32.Name = "KryptonLabel32"
        Me.KryptonLabel32.Size = New System.Drawing.Size(76, 20)
        Me.KryptonLabel32.TabIndex = 163
        Me.KryptonLabel32.Values.Text = "Relieved By:"
        '
        'cboRelievedBy
        '
        Me.cboRelievedBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRelievedBy.FormattingEnabled = True
        Me.cboRelievedBy.Location = New System.Drawing.Point(109, 161)
        Me.cboRelievedBy.Name = "cboRelievedBy"
        Me.cboRelievedBy.Size = New System.Drawing.Size(208, 21)
        Me.cboRelievedBy.TabIndex = 162
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Red
        Me.Label31.Location = New System.Drawing.Point(106, 32)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(15, 13)
        Me.Label31.TabIndex = 161
        Me.Label31.Text = "*"
        '
        'KryptonLabel31
        '
        Me.KryptonLabel31.Location = New System.Drawing.Point(5, 32)
        Me.KryptonLabel31.Name = "KryptonLabel31"
        Me.KryptonLabel31.Size = New System.Drawing.Size(115, 20)
        Me.KryptonLabel31.TabIndex = 160
        Me.KryptonLabel31.Values.Text = "End Day (Inclusive):"
        '
        'dtpLeaveEndDate
        '
        Me.dtpLeaveEndDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpLeaveEndDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpLeaveEndDate.Location = New System.Drawing.Point(127, 32)
        Me.dtpLeaveEndDate.Name = "dtpLeaveEndDate"
        Me.dtpLeaveEndDate.Size = New System.Drawing.Size(133, 20)
        Me.dtpLeaveEndDate.TabIndex = 159
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Red
        Me.Label30.Location = New System.Drawing.Point(106, 9)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(15, 13)
        Me.Label30.TabIndex = 158
        Me.Label30.Text = "*"
        '
        'KryptonLabel30
        '
        Me.KryptonLabel30.Location = New System.Drawing.Point(34, 3)
        Me.KryptonLabel30.Name = "KryptonLabel30"
        Me.KryptonLabel30.Size = New System.Drawing.Size(63, 20)
        Me.KryptonLabel30.TabIndex = 157
        Me.KryptonLabel30.Values.Text = "Start Day:"
        '
        'dtpLeaveDate
        '
        Me.dtpLeaveDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpLeaveDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpLeaveDate.Location = New System.Drawing.Point(127, 3)
        Me.dtpLeaveDate.Name = "dtpLeaveDate"
        Me.dtpLeaveDate.Size = New System.Drawing.Size(131, 20)
        Me.dtpLeaveDate.TabIndex = 156
        '
        'lvEmployeeLeave
        '
        Me.lvEmployeeLeave.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvEmployeeLeave.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader17, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader5})
        Me.lvEmployeeLeave.ContextMenuStrip = Me.cmuDeleteExcuseTaken
        Me.lvEmployeeLeave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvEmployeeLeave.FullRowSelect = True
        Me.lvEmployeeLeave.GridLines = True
        Me.lvEmployeeLeave.HideSelection = False
        Me.lvEmployeeLeave.Location = New System.Drawing.Point(8, 45)
        Me.lvEmployeeLeave.MultiSelect = False
        Me.lvEmployeeLeave.Name = "lvEmployeeLeave"
        Me.lvEmployeeLeave.Size = New System.Drawing.Size(740, 137)
        Me.lvEmployeeLeave.TabIndex = 155
        Me.lvEmployeeLeave.UseCompatibleStateImageBehavior = False
        Me.lvEmployeeLeave.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "Excuse Type"
        Me.ColumnHeader17.Width = 123
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Excuse Date"
        Me.ColumnHeader3.Width = 75
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Date End"
        Me.ColumnHeader4.Width = 74
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Entered By - Date & Time "
        Me.ColumnHeader6.Width = 280
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Days"
        Me.ColumnHeader7.Width = 40
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Status"
        Me.ColumnHeader5.Width = 140
        '
        'cmuDeleteExcuseTaken
        '
        Me.cmuDeleteExcuseTaken.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuDeleteExcuseTaken.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsDeleteExcuseTaken})
        Me.cmuDeleteExcuseTaken.Name = "cmuDeleteExcuseTaken"
        Me.cmuDeleteExcuseTaken.Size = New System.Drawing.Size(180, 26)
        '
        'tsDeleteExcuseTaken
        '
        Me.tsDeleteExcuseTaken.Name = "tsDeleteExcuseTaken"
        Me.tsDeleteExcuseTaken.Size = New System.Drawing.Size(179, 22)
        Me.tsDeleteExcuseTaken.Text = "Delete Excuse Taken"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.lnkRefreshApplications)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel19)
        Me.GroupBox1.Controls.Add(Me.cboExcuseType)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel5)
        Me.GroupBox1.Controls.Add(Me.pnlEmployee)
        Me.GroupBox1.Controls.Add(Me.lvEmployeeLeave)
        Me.GroupBox1.Controls.Add(Me.lblExcuseTypeAccrued)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel37)
        Me.GroupBox1.Controls.Add(Me.lblMaxDays)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1085, 227)
        Me.GroupBox1.TabIndex = 173
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Record Status"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.KryptonLabel30)
        Me.Panel1.Controls.Add(Me.dtpResumeDate)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.KryptonLabel8)
        Me.Panel1.Controls.Add(Me.KryptonLabel32)
        Me.Panel1.Controls.Add(Me.txtLeaveNotes)
        Me.Panel1.Controls.Add(Me.cboRelievedBy)
        Me.Panel1.Controls.Add(Me.KryptonLabel6)
        Me.Panel1.Controls.Add(Me.KryptonLabel34)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.txtContactNumber)
        Me.Panel1.Controls.Add(Me.lblDays)
        Me.Panel1.Controls.Add(Me.KryptonLabel31)
        Me.Panel1.Controls.Add(Me.KryptonLabel35)
        Me.Panel1.Controls.Add(Me.dtpLeaveEndDate)
        Me.Panel1.Controls.Add(Me.lnkCancelLeave)
        Me.Panel1.Controls.Add(Me.lnkDeleteLeave)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.dtpLeaveDate)
        Me.Panel1.Controls.Add(Me.lnkAddLeave)
        Me.Panel1.Location = New System.Drawing.Point(754, 10)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(324, 211)
        Me.Panel1.TabIndex = 182
        '
        'dtpResumeDate
        '
        Me.dtpResumeDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpResumeDate.Enabled = False
        Me.dtpResumeDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpResumeDate.Location = New System.Drawing.Point(127, 64)
        Me.dtpResumeDate.Name = "dtpResumeDate"
        Me.dtpResumeDate.Size = New System.Drawing.Size(133, 20)
        Me.dtpResumeDate.TabIndex = 180
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(35, 64)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(88, 20)
        Me.KryptonLabel8.TabIndex = 181
        Me.KryptonLabel8.Values.Text = "Resume Day():"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(29, 90)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(75, 20)
        Me.KryptonLabel6.TabIndex = 178
        Me.KryptonLabel6.Values.Text = "Contact No:"
        '
        'txtContactNumber
        '
        Me.txtContactNumber.Location = New System.Drawing.Point(127, 90)
        Me.txtContactNumber.MaxLength = 30
        Me.txtContactNumber.Name = "txtContactNumber"
        Me.txtContactNumber.Size = New System.Drawing.Size(133, 23)
        Me.txtContactNumber.TabIndex = 177
        '
        'lnkDeleteLeave
        '
        Me.lnkDeleteLeave.Enabled = False
        Me.lnkDeleteLeave.Location = New System.Drawing.Point(166, 186)
        Me.lnkDeleteLeave.Name = "lnkDeleteLeave"
        Me.lnkDeleteLeave.Size = New System.Drawing.Size(46, 20)
        Me.lnkDeleteLeave.TabIndex = 169
        Me.lnkDeleteLeave.Values.Text = "Delete"
        '
        'lnkRefreshApplications
        '
        Me.lnkRefreshApplications.Location = New System.Drawing.Point(639, 188)
        Me.lnkRefreshApplications.Name = "lnkRefreshApplications"
        Me.lnkRefreshApplications.Size = New System.Drawing.Size(51, 20)
        Me.lnkRefreshApplications.TabIndex = 179
        Me.lnkRefreshApplications.Values.Text = "Refresh"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Red
        Me.Label25.Location = New System.Drawing.Point(481, 18)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(15, 13)
        Me.Label25.TabIndex = 177
        Me.Label25.Text = "*"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Location = New System.Drawing.Point(402, 16)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(79, 20)
        Me.KryptonLabel19.TabIndex = 176
        Me.KryptonLabel19.Values.Text = "Excuse Type:"
        '
        'cboExcuseType
        '
        Me.cboExcuseType.DisplayMember = "id"
        Me.cboExcuseType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExcuseType.FormattingEnabled = True
        Me.cboExcuseType.Location = New System.Drawing.Point(501, 14)
        Me.cboExcuseType.Name = "cboExcuseType"
        Me.cboExcuseType.Size = New System.Drawing.Size(247, 21)
        Me.cboExcuseType.TabIndex = 175
        Me.cboExcuseType.ValueMember = "id"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(452, 190)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(118, 18)
        Me.KryptonLabel5.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel5.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 176
        Me.KryptonLabel5.Values.Text = "Maximum Allowed:"
        '
        'pnlEmployee
        '
        Me.pnlEmployee.Controls.Add(Me.cboEmployees)
        Me.pnlEmployee.Controls.Add(Me.Label1)
        Me.pnlEmployee.Location = New System.Drawing.Point(6, 10)
        Me.pnlEmployee.Name = "pnlEmployee"
        Me.pnlEmployee.Size = New System.Drawing.Size(392, 34)
        Me.pnlEmployee.TabIndex = 175
        Me.pnlEmployee.Visible = False
        '
        'cboEmployees
        '
        Me.cboEmployees.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEmployees.FormattingEnabled = True
        Me.cboEmployees.Location = New System.Drawing.Point(84, 6)
        Me.cboEmployees.Name = "cboEmployees"
        Me.cboEmployees.Size = New System.Drawing.Size(299, 21)
        Me.cboEmployees.Sorted = True
        Me.cboEmployees.TabIndex = 173
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 15)
        Me.Label1.TabIndex = 174
        Me.Label1.Text = "Employee:"
        '
        'lblExcuseTypeAccrued
        '
        Me.lblExcuseTypeAccrued.Location = New System.Drawing.Point(182, 190)
        Me.lblExcuseTypeAccrued.Name = "lblExcuseTypeAccrued"
        Me.lblExcuseTypeAccrued.Size = New System.Drawing.Size(14, 18)
        Me.lblExcuseTypeAccrued.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblExcuseTypeAccrued.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExcuseTypeAccrued.TabIndex = 172
        Me.lblExcuseTypeAccrued.Values.Text = "."
        '
        'lvPending
        '
        Me.lvPending.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvPending.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader14, Me.ColumnHeader16, Me.ColumnHeader18})
        Me.lvPending.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvPending.FullRowSelect = True
        Me.lvPending.GridLines = True
        Me.lvPending.HideSelection = False
        Me.lvPending.Location = New System.Drawing.Point(753, 444)
        Me.lvPending.MultiSelect = False
        Me.lvPending.Name = "lvPending"
        Me.lvPending.Size = New System.Drawing.Size(57, 35)
        Me.lvPending.TabIndex = 156
        Me.lvPending.UseCompatibleStateImageBehavior = False
        Me.lvPending.View = System.Windows.Forms.View.Details
        Me.lvPending.Visible = False
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Employee (Dept)"
        Me.ColumnHeader8.Width = 163
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Leave Date"
        Me.ColumnHeader1.Width = 80
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Date End"
        Me.ColumnHeader2.Width = 85
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Reason"
        Me.ColumnHeader9.Width = 171
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Days"
        Me.ColumnHeader10.Width = 43
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Approved By"
        Me.ColumnHeader14.Width = 174
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "Status"
        Me.ColumnHeader16.Width = 108
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "Excuse Type"
        Me.ColumnHeader18.Width = 107
        '
        'grpLeaveDetails
        '
        Me.grpLeaveDetails.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpLeaveDetails.Controls.Add(Me.Label8)
        Me.grpLeaveDetails.Controls.Add(Me.TextBox18)
        Me.grpLeaveDetails.Controls.Add(Me.lvPending1)
        Me.grpLeaveDetails.Controls.Add(Me.btnLeaveTaken)
        Me.grpLeaveDetails.Controls.Add(Me.btnUnApprove)
        Me.grpLeaveDetails.Controls.Add(Me.btnAuthorize)
        Me.grpLeaveDetails.Controls.Add(Me.btnUnAuthorize)
        Me.grpLeaveDetails.Controls.Add(Me.btnApprove)
        Me.grpLeaveDetails.Controls.Add(Me.lnkRefreshPending)
        Me.grpLeaveDetails.Controls.Add(Me.KryptonLabel1)
        Me.grpLeaveDetails.Location = New System.Drawing.Point(3, 238)
        Me.grpLeaveDetails.Name = "grpLeaveDetails"
        Me.grpLeaveDetails.Size = New System.Drawing.Size(1092, 274)
        Me.grpLeaveDetails.TabIndex = 174
        Me.grpLeaveDetails.TabStop = False
        Me.grpLeaveDetails.Text = "Excuse Details"
        Me.grpLeaveDetails.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.Location = New System.Drawing.Point(705, 31)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(190, 13)
        Me.Label8.TabIndex = 187
        Me.Label8.Text = "Leave Date Due - Click Excuse Taken"
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.Red
        Me.TextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox18.ForeColor = System.Drawing.Color.Blue
        Me.TextBox18.Location = New System.Drawing.Point(682, 31)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(18, 13)
        Me.TextBox18.TabIndex = 186
        '
        'lvPending1
        '
        Me.lvPending1.AllColumns.Add(Me.OlvColumn1)
        Me.lvPending1.AllColumns.Add(Me.OlvColumn2)
        Me.lvPending1.AllColumns.Add(Me.OlvColumn9)
        Me.lvPending1.AllColumns.Add(Me.OlvColumn3)
        Me.lvPending1.AllColumns.Add(Me.OlvColumn4)
        Me.lvPending1.AllColumns.Add(Me.OlvColumn16)
        Me.lvPending1.AllColumns.Add(Me.OlvColumn14)
        Me.lvPending1.AllColumns.Add(Me.OlvColumn5)
        Me.lvPending1.AllColumns.Add(Me.OlvColumn6)
        Me.lvPending1.AllColumns.Add(Me.OlvColumn8)
        Me.lvPending1.AllColumns.Add(Me.OlvColumn7)
        Me.lvPending1.AllColumns.Add(Me.OlvColumn13)
        Me.lvPending1.AllColumns.Add(Me.OlvColumn17)
        Me.lvPending1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvPending1.CellEditUseWholeCell = False
        Me.lvPending1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn1, Me.OlvColumn2, Me.OlvColumn9, Me.OlvColumn3, Me.OlvColumn4, Me.OlvColumn16, Me.OlvColumn14, Me.OlvColumn5, Me.OlvColumn6, Me.OlvColumn8, Me.OlvColumn7, Me.OlvColumn13, Me.OlvColumn17})
        Me.lvPending1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvPending1.FullRowSelect = True
        Me.lvPending1.GridLines = True
        Me.lvPending1.HideSelection = False
        Me.lvPending1.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvPending1.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvPending1.Location = New System.Drawing.Point(1, 51)
        Me.lvPending1.Name = "lvPending1"
        Me.lvPending1.Size = New System.Drawing.Size(1086, 217)
        Me.lvPending1.TabIndex = 176
        Me.lvPending1.UseCompatibleStateImageBehavior = False
        Me.lvPending1.View = System.Windows.Forms.View.Details
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "ExcuseType"
        Me.OlvColumn1.Text = "Excuse Type"
        Me.OlvColumn1.Width = 123
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "employee.CompleteName"
        Me.OlvColumn2.Text = "Employee"
        Me.OlvColumn2.Width = 150
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "employee.Dept.name"
        Me.OlvColumn9.Text = "Dept."
        Me.OlvColumn9.Width = 100
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "LeaveDate"
        Me.OlvColumn3.AspectToStringFormat = "{0:ddd, d MMM yy}"
        Me.OlvColumn3.Text = "Excuse Date"
        Me.OlvColumn3.Width = 123
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "LeaveEnd"
        Me.OlvColumn4.AspectToStringFormat = "{0:ddd, d MMM yy}"
        Me.OlvColumn4.Text = "End Date"
        Me.OlvColumn4.Width = 120
        '
        'OlvColumn16
        '
        Me.OlvColumn16.AspectName = "ResumeDate"
        Me.OlvColumn16.AspectToStringFormat = "{0:ddd, d MMM yy}"
        Me.OlvColumn16.Text = "Resume Date"
        Me.OlvColumn16.Width = 123
        '
        'OlvColumn14
        '
        Me.OlvColumn14.AspectName = "DateEntered"
        Me.OlvColumn14.Text = "Entered By & Date Entered"
        Me.OlvColumn14.Width = 150
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "Notes"
        Me.OlvColumn5.Text = "Reason / Notes"
        Me.OlvColumn5.Width = 100
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "noOfDays"
        Me.OlvColumn6.Text = "Days"
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "Status"
        Me.OlvColumn8.Text = "Status"
        Me.OlvColumn8.Width = 120
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "approvedBy.CompleteName"
        Me.OlvColumn7.Text = "Approved By"
        Me.OlvColumn7.Width = 150
        '
        'OlvColumn13
        '
        Me.OlvColumn13.AspectName = "AuthorizedBy.CompleteName"
        Me.OlvColumn13.Text = "Authorized By"
        Me.OlvColumn13.Width = 110
        '
        'OlvColumn17
        '
        Me.OlvColumn17.AspectName = "EmployeeReliever.CompleteName"
        Me.OlvColumn17.Text = "Reliever"
        Me.OlvColumn17.Width = 100
        '
        'btnLeaveTaken
        '
        Me.btnLeaveTaken.Enabled = False
        Me.btnLeaveTaken.Location = New System.Drawing.Point(552, 13)
        Me.btnLeaveTaken.Name = "btnLeaveTaken"
        Me.btnLeaveTaken.Size = New System.Drawing.Size(123, 32)
        Me.btnLeaveTaken.TabIndex = 184
        Me.btnLeaveTaken.Values.Text = "Excuse Taken"
        '
        'btnUnApprove
        '
        Me.btnUnApprove.Location = New System.Drawing.Point(251, 19)
        Me.btnUnApprove.Name = "btnUnApprove"
        Me.btnUnApprove.Size = New System.Drawing.Size(80, 25)
        Me.btnUnApprove.TabIndex = 183
        Me.btnUnApprove.Values.Text = "Unapprove"
        Me.btnUnApprove.Visible = False
        '
        'btnAuthorize
        '
        Me.btnAuthorize.Location = New System.Drawing.Point(354, 19)
        Me.btnAuthorize.Name = "btnAuthorize"
        Me.btnAuthorize.Size = New System.Drawing.Size(80, 25)
        Me.btnAuthorize.TabIndex = 182
        Me.btnAuthorize.Values.Text = "Authorize"
        Me.btnAuthorize.Visible = False
        '
        'btnUnAuthorize
        '
        Me.btnUnAuthorize.Location = New System.Drawing.Point(457, 19)
        Me.btnUnAuthorize.Name = "btnUnAuthorize"
        Me.btnUnAuthorize.Size = New System.Drawing.Size(80, 25)
        Me.btnUnAuthorize.TabIndex = 181
        Me.btnUnAuthorize.Values.Text = "Unauthorize"
        Me.btnUnAuthorize.Visible = False
        '
        'btnApprove
        '
        Me.btnApprove.Location = New System.Drawing.Point(148, 19)
        Me.btnApprove.Name = "btnApprove"
        Me.btnApprove.Size = New System.Drawing.Size(80, 25)
        Me.btnApprove.TabIndex = 180
        Me.btnApprove.Values.Text = "Approve"
        Me.btnApprove.Visible = False
        '
        'lnkRefreshPending
        '
        Me.lnkRefreshPending.Location = New System.Drawing.Point(903, 24)
        Me.lnkRefreshPending.Name = "lnkRefreshPending"
        Me.lnkRefreshPending.Size = New System.Drawing.Size(100, 20)
        Me.lnkRefreshPending.TabIndex = 175
        Me.lnkRefreshPending.Values.Text = "Refresh Pending"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(4, 19)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(136, 21)
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 157
        Me.KryptonLabel1.Values.Text = "Excuse Requests"
        '
        'pnlEmployeesOnLeave
        '
        Me.pnlEmployeesOnLeave.Controls.Add(Me.pnlResume)
        Me.pnlEmployeesOnLeave.Controls.Add(Me.KryptonLabel2)
        Me.pnlEmployeesOnLeave.Controls.Add(Me.lvOnLeave)
        Me.pnlEmployeesOnLeave.Controls.Add(Me.lnkRefreshOnLeave)
        Me.pnlEmployeesOnLeave.Controls.Add(Me.lblTotalOnLeave)
        Me.pnlEmployeesOnLeave.Controls.Add(Me.KryptonLabel3)
        Me.pnlEmployeesOnLeave.Controls.Add(Me.lvPending)
        Me.pnlEmployeesOnLeave.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlEmployeesOnLeave.Location = New System.Drawing.Point(0, 0)
        Me.pnlEmployeesOnLeave.Name = "pnlEmployeesOnLeave"
        Me.pnlEmployeesOnLeave.Size = New System.Drawing.Size(1090, 514)
        Me.pnlEmployeesOnLeave.TabIndex = 185
        Me.pnlEmployeesOnLeave.Visible = False
        '
        'pnlResume
        '
        Me.pnlResume.Controls.Add(Me.KryptonLabel4)
        Me.pnlResume.Controls.Add(Me.lblDaysSpent)
        Me.pnlResume.Controls.Add(Me.btnResumed)
        Me.pnlResume.Controls.Add(Me.KryptonLabel7)
        Me.pnlResume.Controls.Add(Me.dtpResumptionDate)
        Me.pnlResume.Location = New System.Drawing.Point(728, 38)
        Me.pnlResume.Name = "pnlResume"
        Me.pnlResume.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        Me.pnlResume.Size = New System.Drawing.Size(268, 177)
        Me.pnlResume.TabIndex = 181
        Me.pnlResume.Visible = False
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(6, 23)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(112, 20)
        Me.KryptonLabel4.TabIndex = 179
        Me.KryptonLabel4.Values.Text = "End Day(Inclusive):"
        '
        'lblDaysSpent
        '
        Me.lblDaysSpent.Location = New System.Drawing.Point(87, 55)
        Me.lblDaysSpent.Name = "lblDaysSpent"
        Me.lblDaysSpent.Size = New System.Drawing.Size(17, 20)
        Me.lblDaysSpent.TabIndex = 180
        Me.lblDaysSpent.Values.Text = "0"
        '
        'btnResumed
        '
        Me.btnResumed.Location = New System.Drawing.Point(14, 81)
        Me.btnResumed.Name = "btnResumed"
        Me.btnResumed.Size = New System.Drawing.Size(224, 52)
        Me.btnResumed.TabIndex = 177
        Me.btnResumed.Values.Text = "Resumed"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(7, 55)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(74, 20)
        Me.KryptonLabel7.TabIndex = 180
        Me.KryptonLabel7.Values.Text = "Days Spent:"
        '
        'dtpResumptionDate
        '
        Me.dtpResumptionDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpResumptionDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpResumptionDate.Location = New System.Drawing.Point(124, 23)
        Me.dtpResumptionDate.Name = "dtpResumptionDate"
        Me.dtpResumptionDate.Size = New System.Drawing.Size(131, 20)
        Me.dtpResumptionDate.TabIndex = 178
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel2.Location = New System.Drawing.Point(6, 9)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(314, 20)
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 159
        Me.KryptonLabel2.Values.ExtraText = "(Those who have not resumed)"
        Me.KryptonLabel2.Values.Text = "Employees on Leave"
        '
        'lvOnLeave
        '
        Me.lvOnLeave.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvOnLeave.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvOnLeave.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader15, Me.ColumnHeader19})
        Me.lvOnLeave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvOnLeave.FullRowSelect = True
        Me.lvOnLeave.GridLines = True
        Me.lvOnLeave.HideSelection = False
        Me.lvOnLeave.Location = New System.Drawing.Point(4, 35)
        Me.lvOnLeave.MultiSelect = False
        Me.lvOnLeave.Name = "lvOnLeave"
        Me.lvOnLeave.Size = New System.Drawing.Size(718, 476)
        Me.lvOnLeave.TabIndex = 158
        Me.lvOnLeave.UseCompatibleStateImageBehavior = False
        Me.lvOnLeave.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Employee (Dept)"
        Me.ColumnHeader11.Width = 163
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Leave Date"
        Me.ColumnHeader12.Width = 80
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "Date End"
        Me.ColumnHeader13.Width = 100
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "Days Left"
        Me.ColumnHeader15.Width = 82
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "Excuse Type"
        Me.ColumnHeader19.Width = 182
        '
        'lnkRefreshOnLeave
        '
        Me.lnkRefreshOnLeave.Location = New System.Drawing.Point(622, 8)
        Me.lnkRefreshOnLeave.Name = "lnkRefreshOnLeave"
        Me.lnkRefreshOnLeave.Size = New System.Drawing.Size(105, 20)
        Me.lnkRefreshOnLeave.TabIndex = 176
        Me.lnkRefreshOnLeave.Values.Text = "Refresh On Leave"
        '
        'lblTotalOnLeave
        '
        Me.lblTotalOnLeave.Location = New System.Drawing.Point(471, 10)
        Me.lblTotalOnLeave.Name = "lblTotalOnLeave"
        Me.lblTotalOnLeave.Size = New System.Drawing.Size(17, 20)
        Me.lblTotalOnLeave.TabIndex = 173
        Me.lblTotalOnLeave.Values.Text = "0"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(355, 8)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(110, 20)
        Me.KryptonLabel3.TabIndex = 174
        Me.KryptonLabel3.Values.Text = "Number on Leave:"
        '
        'KryptonNavigator1
        '
        Me.KryptonNavigator1.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.KryptonNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage1, Me.krPageDailyPermissions, Me.krPageEmployeesOnLeave})
        Me.KryptonNavigator1.SelectedIndex = 0
        Me.KryptonNavigator1.Size = New System.Drawing.Size(1092, 541)
        Me.KryptonNavigator1.TabIndex = 175
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.GroupBox1)
        Me.KryptonPage1.Controls.Add(Me.grpLeaveDetails)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(1090, 514)
        Me.KryptonPage1.Text = "Pending Leave"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "23B785D0D96846ED4CAB8EA5ECA651D6"
        '
        'krPageDailyPermissions
        '
        Me.krPageDailyPermissions.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageDailyPermissions.Controls.Add(Me.lnkLoadPermissions)
        Me.krPageDailyPermissions.Controls.Add(Me.btnSavePermission)
        Me.krPageDailyPermissions.Controls.Add(Me.KryptonLabel11)
        Me.krPageDailyPermissions.Controls.Add(Me.dtpPermissionDate)
        Me.krPageDailyPermissions.Controls.Add(Me.txtPermisionNote)
        Me.krPageDailyPermissions.Controls.Add(Me.KryptonLabel10)
        Me.krPageDailyPermissions.Controls.Add(Me.lvPermissions)
        Me.krPageDailyPermissions.Controls.Add(Me.Label2)
        Me.krPageDailyPermissions.Controls.Add(Me.KryptonLabel9)
        Me.krPageDailyPermissions.Controls.Add(Me.cboPermissions)
        Me.krPageDailyPermissions.Controls.Add(Me.Panel2)
        Me.krPageDailyPermissions.Flags = 65534
        Me.krPageDailyPermissions.LastVisibleSet = True
        Me.krPageDailyPermissions.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageDailyPermissions.Name = "krPageDailyPermissions"
        Me.krPageDailyPermissions.Size = New System.Drawing.Size(1090, 514)
        Me.krPageDailyPermissions.Text = "Daily Permissions"
        Me.krPageDailyPermissions.ToolTipTitle = "Page ToolTip"
        Me.krPageDailyPermissions.UniqueName = "A407D55D8C3D46CC4A8BD4084167A1EF"
        Me.krPageDailyPermissions.Visible = False
        '
        'lnkLoadPermissions
        '
        Me.lnkLoadPermissions.Location = New System.Drawing.Point(1027, 3)
        Me.lnkLoadPermissions.Name = "lnkLoadPermissions"
        Me.lnkLoadPermissions.Size = New System.Drawing.Size(37, 20)
        Me.lnkLoadPermissions.TabIndex = 189
        Me.lnkLoadPermissions.Values.Text = "Load"
        '
        'btnSavePermission
        '
        Me.btnSavePermission.Location = New System.Drawing.Point(970, 42)
        Me.btnSavePermission.Name = "btnSavePermission"
        Me.btnSavePermission.Size = New System.Drawing.Size(109, 57)
        Me.btnSavePermission.TabIndex = 188
        Me.btnSavePermission.Values.Text = "Save"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Location = New System.Drawing.Point(58, 12)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(34, 20)
        Me.KryptonLabel11.TabIndex = 186
        Me.KryptonLabel11.Values.Text = "Day:"
        '
        'dtpPermissionDate
        '
        Me.dtpPermissionDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpPermissionDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPermissionDate.Location = New System.Drawing.Point(95, 13)
        Me.dtpPermissionDate.Name = "dtpPermissionDate"
        Me.dtpPermissionDate.Size = New System.Drawing.Size(163, 20)
        Me.dtpPermissionDate.TabIndex = 185
        '
        'txtPermisionNote
        '
        Me.txtPermisionNote.Location = New System.Drawing.Point(460, 8)
        Me.txtPermisionNote.MaxLength = 250
        Me.txtPermisionNote.Multiline = True
        Me.txtPermisionNote.Name = "txtPermisionNote"
        Me.txtPermisionNote.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPermisionNote.Size = New System.Drawing.Size(448, 89)
        Me.txtPermisionNote.TabIndex = 183
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(408, 10)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(46, 20)
        Me.KryptonLabel10.TabIndex = 184
        Me.KryptonLabel10.Values.Text = "Notes:"
        '
        'lvPermissions
        '
        Me.lvPermissions.AllColumns.Add(Me.OlvColumn10)
        Me.lvPermissions.AllColumns.Add(Me.OlvColumn11)
        Me.lvPermissions.AllColumns.Add(Me.OlvColumn12)
        Me.lvPermissions.AllColumns.Add(Me.OlvColumn15)
        Me.lvPermissions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvPermissions.CellEditUseWholeCell = False
        Me.lvPermissions.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn10, Me.OlvColumn11, Me.OlvColumn12, Me.OlvColumn15})
        Me.lvPermissions.ContextMenuStrip = Me.cmuPermission
        Me.lvPermissions.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvPermissions.FullRowSelect = True
        Me.lvPermissions.GridLines = True
        Me.lvPermissions.HideSelection = False
        Me.lvPermissions.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvPermissions.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvPermissions.Location = New System.Drawing.Point(2, 132)
        Me.lvPermissions.MultiSelect = False
        Me.lvPermissions.Name = "lvPermissions"
        Me.lvPermissions.Size = New System.Drawing.Size(1080, 371)
        Me.lvPermissions.TabIndex = 182
        Me.lvPermissions.UseCompatibleStateImageBehavior = False
        Me.lvPermissions.View = System.Windows.Forms.View.Details
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "ExcuseType"
        Me.OlvColumn10.Text = "Excuse Type"
        Me.OlvColumn10.Width = 123
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "employee.CompleteName"
        Me.OlvColumn11.Text = "Employee"
        Me.OlvColumn11.Width = 150
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "employee.Dept.name"
        Me.OlvColumn12.Text = "Dept."
        Me.OlvColumn12.Width = 100
        '
        'OlvColumn15
        '
        Me.OlvColumn15.AspectName = "Notes"
        Me.OlvColumn15.Text = "Reason / Notes"
        Me.OlvColumn15.Width = 600
        '
        'cmuPermission
        '
        Me.cmuPermission.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuPermission.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeletePermissionToolStripMenuItem})
        Me.cmuPermission.Name = "cmuPermission"
        Me.cmuPermission.Size = New System.Drawing.Size(169, 26)
        '
        'DeletePermissionToolStripMenuItem
        '
        Me.DeletePermissionToolStripMenuItem.Name = "DeletePermissionToolStripMenuItem"
        Me.DeletePermissionToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.DeletePermissionToolStripMenuItem.Text = "Delete Permission"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(87, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 13)
        Me.Label2.TabIndex = 181
        Me.Label2.Text = "*"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(8, 80)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(79, 20)
        Me.KryptonLabel9.TabIndex = 180
        Me.KryptonLabel9.Values.Text = "Excuse Type:"
        '
        'cboPermissions
        '
        Me.cboPermissions.DisplayMember = "id"
        Me.cboPermissions.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPermissions.FormattingEnabled = True
        Me.cboPermissions.Location = New System.Drawing.Point(107, 78)
        Me.cboPermissions.Name = "cboPermissions"
        Me.cboPermissions.Size = New System.Drawing.Size(287, 21)
        Me.cboPermissions.TabIndex = 178
        Me.cboPermissions.ValueMember = "id"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.cboPermissionsEmployees)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(11, 38)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(392, 34)
        Me.Panel2.TabIndex = 179
        '
        'cboPermissionsEmployees
        '
        Me.cboPermissionsEmployees.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPermissionsEmployees.FormattingEnabled = True
        Me.cboPermissionsEmployees.Location = New System.Drawing.Point(84, 6)
        Me.cboPermissionsEmployees.Name = "cboPermissionsEmployees"
        Me.cboPermissionsEmployees.Size = New System.Drawing.Size(299, 21)
        Me.cboPermissionsEmployees.Sorted = True
        Me.cboPermissionsEmployees.TabIndex = 173
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 15)
        Me.Label3.TabIndex = 174
        Me.Label3.Text = "Employee:"
        '
        'krPageEmployeesOnLeave
        '
        Me.krPageEmployeesOnLeave.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageEmployeesOnLeave.Controls.Add(Me.pnlEmployeesOnLeave)
        Me.krPageEmployeesOnLeave.Flags = 65534
        Me.krPageEmployeesOnLeave.LastVisibleSet = True
        Me.krPageEmployeesOnLeave.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageEmployeesOnLeave.Name = "krPageEmployeesOnLeave"
        Me.krPageEmployeesOnLeave.Size = New System.Drawing.Size(1090, 514)
        Me.krPageEmployeesOnLeave.Text = "Employees On Leave"
        Me.krPageEmployeesOnLeave.ToolTipTitle = "Page ToolTip"
        Me.krPageEmployeesOnLeave.UniqueName = "39B160FF7EF841D47FAE3B12541953D9"
        Me.krPageEmployeesOnLeave.Visible = False
        '
        'UILeaveManagement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1092, 541)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Name = "UILeaveManagement"
        Me.Text = "Employee Status Management"
        Me.cmuDeleteExcuseTaken.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlEmployee.ResumeLayout(False)
        Me.pnlEmployee.PerformLayout()
        Me.grpLeaveDetails.ResumeLayout(False)
        Me.grpLeaveDetails.PerformLayout()
        CType(Me.lvPending1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlEmployeesOnLeave.ResumeLayout(False)
        Me.pnlEmployeesOnLeave.PerformLayout()
        CType(Me.pnlResume, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlResume.ResumeLayout(False)
        Me.pnlResume.PerformLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.krPageDailyPermissions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageDailyPermissions.ResumeLayout(False)
        Me.krPageDailyPermissions.PerformLayout()
        CType(Me.lvPermissions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuPermission.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.krPageEmployeesOnLeave, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageEmployeesOnLeave.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
