<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIProcessSalary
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
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnReport = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.prgbarProcess = New System.Windows.Forms.ProgressBar()
        Me.btnEmployees = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lvEmpToProcess = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn52 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn51 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn93 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.lnkViewSalary = New System.Windows.Forms.LinkLabel()
        Me.lblSelected = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblCount = New System.Windows.Forms.Label()
        Me.cboDept = New Stimulsoft.Controls.StiComboBox()
        Me.chkSelectAll = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnProcess = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblProcessedCount = New System.Windows.Forms.Label()
        Me.cboDeptProccessed = New Stimulsoft.Controls.StiComboBox()
        Me.chkSelectAllProccessed = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.btnRollBack = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lvProccessed = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lvSalaryAdvance = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.lvLoans = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmuLoans = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.LoanDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpSalaryDate = New System.Windows.Forms.DateTimePicker()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EmployeeDetailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.lvEmpToProcess, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.lvSalaryAdvance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmuLoans.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.btnReport)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.prgbarProcess)
        Me.GroupBox2.Controls.Add(Me.btnEmployees)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.dtpSalaryDate)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1013, 584)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Process Salary"
        '
        'btnReport
        '
        Me.btnReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnReport.Location = New System.Drawing.Point(360, 553)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(138, 28)
        Me.btnReport.TabIndex = 101
        Me.btnReport.Text = "Processed Report"
        Me.btnReport.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 561)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.TabIndex = 100
        Me.Label4.Text = "Processing"
        '
        'prgbarProcess
        '
        Me.prgbarProcess.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.prgbarProcess.Location = New System.Drawing.Point(71, 558)
        Me.prgbarProcess.Name = "prgbarProcess"
        Me.prgbarProcess.Size = New System.Drawing.Size(161, 23)
        Me.prgbarProcess.TabIndex = 99
        '
        'btnEmployees
        '
        Me.btnEmployees.BackColor = System.Drawing.Color.CornflowerBlue
        Me.btnEmployees.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEmployees.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEmployees.ForeColor = System.Drawing.Color.White
        Me.btnEmployees.Location = New System.Drawing.Point(360, 10)
        Me.btnEmployees.Name = "btnEmployees"
        Me.btnEmployees.Size = New System.Drawing.Size(138, 37)
        Me.btnEmployees.TabIndex = 97
        Me.btnEmployees.Text = "&Staff List"
        Me.btnEmployees.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.lvEmpToProcess)
        Me.GroupBox4.Controls.Add(Me.lnkViewSalary)
        Me.GroupBox4.Controls.Add(Me.lblSelected)
        Me.GroupBox4.Controls.Add(Me.KryptonLabel1)
        Me.GroupBox4.Controls.Add(Me.lblCount)
        Me.GroupBox4.Controls.Add(Me.cboDept)
        Me.GroupBox4.Controls.Add(Me.chkSelectAll)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.btnProcess)
        Me.GroupBox4.Location = New System.Drawing.Point(9, 45)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(490, 502)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Employees yet to be processed"
        '
        'lvEmpToProcess
        '
        Me.lvEmpToProcess.AllColumns.Add(Me.OlvColumn52)
        Me.lvEmpToProcess.AllColumns.Add(Me.OlvColumn51)
        Me.lvEmpToProcess.AllColumns.Add(Me.OlvColumn93)
        Me.lvEmpToProcess.AllColumns.Add(Me.OlvColumn2)
        Me.lvEmpToProcess.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvEmpToProcess.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.SingleClick
        Me.lvEmpToProcess.CellEditUseWholeCell = False
        Me.lvEmpToProcess.CheckBoxes = True
        Me.lvEmpToProcess.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn52, Me.OlvColumn51, Me.OlvColumn93, Me.OlvColumn2})
        Me.lvEmpToProcess.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvEmpToProcess.FullRowSelect = True
        Me.lvEmpToProcess.GridLines = True
        Me.lvEmpToProcess.HideSelection = False
        Me.lvEmpToProcess.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvEmpToProcess.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvEmpToProcess.Location = New System.Drawing.Point(6, 46)
        Me.lvEmpToProcess.Name = "lvEmpToProcess"
        Me.lvEmpToProcess.ShowGroups = False
        Me.lvEmpToProcess.Size = New System.Drawing.Size(478, 398)
        Me.lvEmpToProcess.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvEmpToProcess.TabIndex = 134
        Me.lvEmpToProcess.UseCompatibleStateImageBehavior = False
        Me.lvEmpToProcess.View = System.Windows.Forms.View.Details
        '
        'OlvColumn52
        '
        Me.OlvColumn52.AspectName = "employee.CompleteName"
        Me.OlvColumn52.IsEditable = False
        Me.OlvColumn52.Text = "Employee"
        Me.OlvColumn52.Width = 190
        '
        'OlvColumn51
        '
        Me.OlvColumn51.AspectName = "employee.StaffNo"
        Me.OlvColumn51.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn51.IsEditable = False
        Me.OlvColumn51.Text = "Staff No."
        Me.OlvColumn51.Width = 130
        '
        'OlvColumn93
        '
        Me.OlvColumn93.AspectName = "employee.Dept.name"
        Me.OlvColumn93.IsEditable = False
        Me.OlvColumn93.Text = "Dept"
        Me.OlvColumn93.Width = 100
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "DaysAbsent"
        Me.OlvColumn2.Text = "Absent"
        '
        'lnkViewSalary
        '
        Me.lnkViewSalary.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkViewSalary.AutoSize = True
        Me.lnkViewSalary.Location = New System.Drawing.Point(54, 475)
        Me.lnkViewSalary.Name = "lnkViewSalary"
        Me.lnkViewSalary.Size = New System.Drawing.Size(70, 13)
        Me.lnkViewSalary.TabIndex = 93
        Me.lnkViewSalary.TabStop = True
        Me.lnkViewSalary.Text = "View Salaries"
        '
        'lblSelected
        '
        Me.lblSelected.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSelected.Location = New System.Drawing.Point(215, 473)
        Me.lblSelected.Name = "lblSelected"
        Me.lblSelected.Size = New System.Drawing.Size(17, 20)
        Me.lblSelected.TabIndex = 92
        Me.lblSelected.Values.Text = "0"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel1.Location = New System.Drawing.Point(130, 473)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(79, 20)
        Me.KryptonLabel1.TabIndex = 92
        Me.KryptonLabel1.Values.Text = "No. Selected"
        '
        'lblCount
        '
        Me.lblCount.AutoSize = True
        Me.lblCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCount.Location = New System.Drawing.Point(6, 403)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(11, 15)
        Me.lblCount.TabIndex = 91
        Me.lblCount.Text = "."
        '
        'cboDept
        '
        Me.cboDept.DisplayMember = "Cash"
        Me.cboDept.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDept.FormattingEnabled = True
        Me.cboDept.Location = New System.Drawing.Point(212, 19)
        Me.cboDept.Name = "cboDept"
        Me.cboDept.Size = New System.Drawing.Size(272, 21)
        Me.cboDept.TabIndex = 89
        '
        'chkSelectAll
        '
        Me.chkSelectAll.AutoSize = True
        Me.chkSelectAll.Location = New System.Drawing.Point(6, 23)
        Me.chkSelectAll.Name = "chkSelectAll"
        Me.chkSelectAll.Size = New System.Drawing.Size(70, 17)
        Me.chkSelectAll.TabIndex = 4
        Me.chkSelectAll.Text = "Select All"
        Me.chkSelectAll.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(140, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Select Dept:"
        '
        'btnProcess
        '
        Me.btnProcess.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnProcess.BackColor = System.Drawing.Color.DodgerBlue
        Me.btnProcess.Enabled = False
        Me.btnProcess.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProcess.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProcess.ForeColor = System.Drawing.Color.White
        Me.btnProcess.Location = New System.Drawing.Point(291, 450)
        Me.btnProcess.Name = "btnProcess"
        Me.btnProcess.Size = New System.Drawing.Size(193, 46)
        Me.btnProcess.TabIndex = 1
        Me.btnProcess.Text = "&Process Salaries"
        Me.btnProcess.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblProcessedCount)
        Me.GroupBox3.Controls.Add(Me.cboDeptProccessed)
        Me.GroupBox3.Controls.Add(Me.chkSelectAllProccessed)
        Me.GroupBox3.Controls.Add(Me.btnRollBack)
        Me.GroupBox3.Controls.Add(Me.lvProccessed)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Location = New System.Drawing.Point(505, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(490, 239)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Salaries Processed and not paid"
        '
        'lblProcessedCount
        '
        Me.lblProcessedCount.AutoSize = True
        Me.lblProcessedCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcessedCount.Location = New System.Drawing.Point(165, 203)
        Me.lblProcessedCount.Name = "lblProcessedCount"
        Me.lblProcessedCount.Size = New System.Drawing.Size(11, 15)
        Me.lblProcessedCount.TabIndex = 91
        Me.lblProcessedCount.Text = "."
        '
        'cboDeptProccessed
        '
        Me.cboDeptProccessed.DisplayMember = "Cash"
        Me.cboDeptProccessed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDeptProccessed.FormattingEnabled = True
        Me.cboDeptProccessed.Location = New System.Drawing.Point(197, 18)
        Me.cboDeptProccessed.Name = "cboDeptProccessed"
        Me.cboDeptProccessed.Size = New System.Drawing.Size(172, 21)
        Me.cboDeptProccessed.TabIndex = 89
        '
        'chkSelectAllProccessed
        '
        Me.chkSelectAllProccessed.Enabled = False
        Me.chkSelectAllProccessed.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkSelectAllProccessed.Location = New System.Drawing.Point(6, 24)
        Me.chkSelectAllProccessed.Name = "chkSelectAllProccessed"
        Me.chkSelectAllProccessed.Size = New System.Drawing.Size(73, 20)
        Me.chkSelectAllProccessed.TabIndex = 2
        Me.chkSelectAllProccessed.Text = "Select All"
        Me.chkSelectAllProccessed.Values.Text = "Select All"
        '
        'btnRollBack
        '
        Me.btnRollBack.Enabled = False
        Me.btnRollBack.Location = New System.Drawing.Point(6, 203)
        Me.btnRollBack.Name = "btnRollBack"
        Me.btnRollBack.Size = New System.Drawing.Size(133, 26)
        Me.btnRollBack.TabIndex = 1
        Me.btnRollBack.Values.Text = "Rollback Salary"
        '
        'lvProccessed
        '
        Me.lvProccessed.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lvProccessed.CheckBoxes = True
        Me.lvProccessed.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader9, Me.ColumnHeader10})
        Me.lvProccessed.Enabled = False
        Me.lvProccessed.FullRowSelect = True
        Me.lvProccessed.GridLines = True
        Me.lvProccessed.HideSelection = False
        Me.lvProccessed.Location = New System.Drawing.Point(6, 54)
        Me.lvProccessed.Name = "lvProccessed"
        Me.lvProccessed.Size = New System.Drawing.Size(478, 143)
        Me.lvProccessed.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvProccessed.TabIndex = 0
        Me.lvProccessed.UseCompatibleStateImageBehavior = False
        Me.lvProccessed.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Employees already processed"
        Me.ColumnHeader2.Width = 207
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Date Proccessed"
        Me.ColumnHeader3.Width = 140
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "ID"
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Dept"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(125, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Select Dept:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.lvSalaryAdvance)
        Me.GroupBox1.Controls.Add(Me.lvLoans)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Red
        Me.GroupBox1.Location = New System.Drawing.Point(505, 261)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(502, 323)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Deductions"
        '
        'lvSalaryAdvance
        '
        Me.lvSalaryAdvance.AllColumns.Add(Me.OlvColumn1)
        Me.lvSalaryAdvance.AllColumns.Add(Me.OlvColumn3)
        Me.lvSalaryAdvance.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvSalaryAdvance.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvSalaryAdvance.CellEditUseWholeCell = False
        Me.lvSalaryAdvance.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn1, Me.OlvColumn3})
        Me.lvSalaryAdvance.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvSalaryAdvance.FullRowSelect = True
        Me.lvSalaryAdvance.GridLines = True
        Me.lvSalaryAdvance.HideSelection = False
        Me.lvSalaryAdvance.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvSalaryAdvance.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvSalaryAdvance.Location = New System.Drawing.Point(11, 227)
        Me.lvSalaryAdvance.Name = "lvSalaryAdvance"
        Me.lvSalaryAdvance.ShowGroups = False
        Me.lvSalaryAdvance.Size = New System.Drawing.Size(473, 90)
        Me.lvSalaryAdvance.TabIndex = 134
        Me.lvSalaryAdvance.UseCompatibleStateImageBehavior = False
        Me.lvSalaryAdvance.View = System.Windows.Forms.View.Details
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "MyEmployee.Fullname"
        Me.OlvColumn1.Text = "Employee"
        Me.OlvColumn1.Width = 218
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "SalaryAdvanceAmount"
        Me.OlvColumn3.Text = "Salary Advance"
        Me.OlvColumn3.Width = 132
        '
        'lvLoans
        '
        Me.lvLoans.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
        Me.lvLoans.ContextMenuStrip = Me.cmuLoans
        Me.lvLoans.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.lvLoans.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvLoans.FullRowSelect = True
        Me.lvLoans.GridLines = True
        Me.lvLoans.HideSelection = False
        Me.lvLoans.LabelEdit = True
        Me.lvLoans.Location = New System.Drawing.Point(11, 25)
        Me.lvLoans.Name = "lvLoans"
        Me.lvLoans.Size = New System.Drawing.Size(473, 196)
        Me.lvLoans.TabIndex = 0
        Me.lvLoans.UseCompatibleStateImageBehavior = False
        Me.lvLoans.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Amt to deduct"
        Me.ColumnHeader4.Width = 101
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Employee"
        Me.ColumnHeader5.Width = 140
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Loan Amount "
        Me.ColumnHeader6.Width = 95
        '
        'cmuLoans
        '
        Me.cmuLoans.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuLoans.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoanDetailsToolStripMenuItem})
        Me.cmuLoans.Name = "ContextMenuStrip1"
        Me.cmuLoans.Size = New System.Drawing.Size(139, 26)
        '
        'LoanDetailsToolStripMenuItem
        '
        Me.LoanDetailsToolStripMenuItem.Name = "LoanDetailsToolStripMenuItem"
        Me.LoanDetailsToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.LoanDetailsToolStripMenuItem.Text = "Loan Details"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Salary Date (Month and Year):"
        '
        'dtpSalaryDate
        '
        Me.dtpSalaryDate.CustomFormat = "MMMM  yyyy"
        Me.dtpSalaryDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSalaryDate.Location = New System.Drawing.Point(175, 19)
        Me.dtpSalaryDate.Name = "dtpSalaryDate"
        Me.dtpSalaryDate.Size = New System.Drawing.Size(152, 20)
        Me.dtpSalaryDate.TabIndex = 2
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmployeeDetailsToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(165, 26)
        '
        'EmployeeDetailsToolStripMenuItem
        '
        Me.EmployeeDetailsToolStripMenuItem.Name = "EmployeeDetailsToolStripMenuItem"
        Me.EmployeeDetailsToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.EmployeeDetailsToolStripMenuItem.Text = "Employee Details"
        '
        'UIProcessSalary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1030, 590)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "UIProcessSalary"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Process Salary"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.lvEmpToProcess, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.lvSalaryAdvance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuLoans.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents btnProcess As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents dtpSalaryDate As DateTimePicker
    Friend WithEvents chkSelectAll As CheckBox
    Friend WithEvents lvProccessed As ListView
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents lvLoans As ListView
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents cboDept As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents btnEmployees As Button
    Friend WithEvents cboDeptProccessed As Stimulsoft.Controls.StiComboBox
    Friend WithEvents chkSelectAllProccessed As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents btnRollBack As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Label3 As Label
    Friend WithEvents ColumnHeader9 As ColumnHeader
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents Label4 As Label
    Friend WithEvents prgbarProcess As ProgressBar
    Friend WithEvents lblCount As Label
    Friend WithEvents lblProcessedCount As Label
    Friend WithEvents btnReport As Button
    Friend WithEvents lblSelected As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ContextMenuStrip2 As ContextMenuStrip
    Friend WithEvents EmployeeDetailsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents cmuLoans As ContextMenuStrip
    Friend WithEvents LoanDetailsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents lnkViewSalary As LinkLabel
    Friend WithEvents lvEmpToProcess As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn52 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn51 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn93 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lvSalaryAdvance As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
End Class
