<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIProcessSalaryOld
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
        Me.lnkViewSalary = New System.Windows.Forms.LinkLabel()
        Me.lblSelected = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblCount = New System.Windows.Forms.Label()
        Me.cboDept = New Stimulsoft.Controls.StiComboBox()
        Me.lvEmployees = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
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
        Me.lvEmpToProcess = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn52 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn51 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn93 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.cmuLoans.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.lvEmpToProcess, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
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
        Me.GroupBox2.Size = New System.Drawing.Size(1013, 487)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Process Salary"
        '
        'btnReport
        '
        Me.btnReport.Location = New System.Drawing.Point(745, 441)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(138, 36)
        Me.btnReport.TabIndex = 101
        Me.btnReport.Text = "Processed Report"
        Me.btnReport.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(505, 437)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 13)
        Me.Label4.TabIndex = 100
        Me.Label4.Text = "Processing"
        '
        'prgbarProcess
        '
        Me.prgbarProcess.Location = New System.Drawing.Point(505, 454)
        Me.prgbarProcess.Name = "prgbarProcess"
        Me.prgbarProcess.Size = New System.Drawing.Size(161, 23)
        Me.prgbarProcess.TabIndex = 99
        '
        'btnEmployees
        '
        Me.btnEmployees.Location = New System.Drawing.Point(360, 16)
        Me.btnEmployees.Name = "btnEmployees"
        Me.btnEmployees.Size = New System.Drawing.Size(75, 23)
        Me.btnEmployees.TabIndex = 97
        Me.btnEmployees.Text = "&Staff List"
        Me.btnEmployees.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lvEmpToProcess)
        Me.GroupBox4.Controls.Add(Me.lnkViewSalary)
        Me.GroupBox4.Controls.Add(Me.lblSelected)
        Me.GroupBox4.Controls.Add(Me.KryptonLabel1)
        Me.GroupBox4.Controls.Add(Me.lblCount)
        Me.GroupBox4.Controls.Add(Me.cboDept)
        Me.GroupBox4.Controls.Add(Me.lvEmployees)
        Me.GroupBox4.Controls.Add(Me.chkSelectAll)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.btnProcess)
        Me.GroupBox4.Location = New System.Drawing.Point(9, 45)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(490, 432)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Employees yet to be processed"
        '
        'lnkViewSalary
        '
        Me.lnkViewSalary.AutoSize = True
        Me.lnkViewSalary.Location = New System.Drawing.Point(136, 405)
        Me.lnkViewSalary.Name = "lnkViewSalary"
        Me.lnkViewSalary.Size = New System.Drawing.Size(70, 13)
        Me.lnkViewSalary.TabIndex = 93
        Me.lnkViewSalary.TabStop = True
        Me.lnkViewSalary.Text = "View Salaries"
        '
        'lblSelected
        '
        Me.lblSelected.Location = New System.Drawing.Point(297, 403)
        Me.lblSelected.Name = "lblSelected"
        Me.lblSelected.Size = New System.Drawing.Size(17, 20)
        Me.lblSelected.TabIndex = 92
        Me.lblSelected.Values.Text = "0"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(212, 403)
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
        'lvEmployees
        '
        Me.lvEmployees.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lvEmployees.CheckBoxes = True
        Me.lvEmployees.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.lvEmployees.FullRowSelect = True
        Me.lvEmployees.GridLines = True
        Me.lvEmployees.HideSelection = False
        Me.lvEmployees.Location = New System.Drawing.Point(6, 54)
        Me.lvEmployees.Name = "lvEmployees"
        Me.lvEmployees.Size = New System.Drawing.Size(478, 135)
        Me.lvEmployees.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvEmployees.TabIndex = 0
        Me.lvEmployees.UseCompatibleStateImageBehavior = False
        Me.lvEmployees.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Employees not processed"
        Me.ColumnHeader1.Width = 272
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Emp#"
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Dept"
        Me.ColumnHeader8.Width = 140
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
        Me.btnProcess.Enabled = False
        Me.btnProcess.Location = New System.Drawing.Point(345, 396)
        Me.btnProcess.Name = "btnProcess"
        Me.btnProcess.Size = New System.Drawing.Size(139, 30)
        Me.btnProcess.TabIndex = 1
        Me.btnProcess.Text = "&Process Salaries"
        Me.btnProcess.UseVisualStyleBackColor = True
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
        Me.chkSelectAllProccessed.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternateControl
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
        Me.GroupBox1.Controls.Add(Me.lvLoans)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Red
        Me.GroupBox1.Location = New System.Drawing.Point(505, 261)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(490, 171)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Loan Deductions"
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
        Me.lvLoans.Size = New System.Drawing.Size(473, 140)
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
        'lvEmpToProcess
        '
        Me.lvEmpToProcess.AllColumns.Add(Me.OlvColumn52)
        Me.lvEmpToProcess.AllColumns.Add(Me.OlvColumn51)
        Me.lvEmpToProcess.AllColumns.Add(Me.OlvColumn93)
        Me.lvEmpToProcess.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvEmpToProcess.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvEmpToProcess.CellEditUseWholeCell = False
        Me.lvEmpToProcess.CheckBoxes = True
        Me.lvEmpToProcess.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn52, Me.OlvColumn51, Me.OlvColumn93})
        Me.lvEmpToProcess.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvEmpToProcess.FullRowSelect = True
        Me.lvEmpToProcess.GridLines = True
        Me.lvEmpToProcess.HideSelection = False
        Me.lvEmpToProcess.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvEmpToProcess.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvEmpToProcess.Location = New System.Drawing.Point(6, 195)
        Me.lvEmpToProcess.Name = "lvEmpToProcess"
        Me.lvEmpToProcess.ShowGroups = False
        Me.lvEmpToProcess.Size = New System.Drawing.Size(478, 169)
        Me.lvEmpToProcess.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvEmpToProcess.TabIndex = 134
        Me.lvEmpToProcess.UseCompatibleStateImageBehavior = False
        Me.lvEmpToProcess.View = System.Windows.Forms.View.Details
        '
        'OlvColumn52
        '
        Me.OlvColumn52.AspectName = "employee.CompleteName"
        Me.OlvColumn52.Text = "Employee"
        Me.OlvColumn52.Width = 218
        '
        'OlvColumn51
        '
        Me.OlvColumn51.AspectName = "employee.StaffNo"
        Me.OlvColumn51.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn51.Text = "Staff No."
        Me.OlvColumn51.Width = 138
        '
        'OlvColumn93
        '
        Me.OlvColumn93.AspectName = "employee.Dept.name"
        Me.OlvColumn93.Text = "Dept"
        Me.OlvColumn93.Width = 100
        '
        'UIProcessSalary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1030, 561)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UIProcessSalary"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Process Salary"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.cmuLoans.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.lvEmpToProcess, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lvEmployees As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnProcess As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpSalaryDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkSelectAll As System.Windows.Forms.CheckBox
    Friend WithEvents lvProccessed As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvLoans As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cboDept As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnEmployees As System.Windows.Forms.Button
    Friend WithEvents cboDeptProccessed As Stimulsoft.Controls.StiComboBox
    Friend WithEvents chkSelectAllProccessed As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents btnRollBack As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents prgbarProcess As System.Windows.Forms.ProgressBar
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents lblProcessedCount As System.Windows.Forms.Label
    Friend WithEvents btnReport As System.Windows.Forms.Button
    Friend WithEvents lblSelected As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents EmployeeDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmuLoans As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents LoanDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lnkViewSalary As System.Windows.Forms.LinkLabel
    Friend WithEvents lvEmpToProcess As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn52 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn51 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn93 As BrightIdeasSoftware.OLVColumn
End Class
