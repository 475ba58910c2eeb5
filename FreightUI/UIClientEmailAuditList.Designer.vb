<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UIClientEmailAuditList
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIClientEmailAuditList))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsNewIssue = New System.Windows.Forms.ToolStripButton()
        Me.tsEdit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsClose = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsPersonalIssues = New System.Windows.Forms.ToolStripButton()
        Me.tsReport = New System.Windows.Forms.ToolStripButton()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpto = New System.Windows.Forms.DateTimePicker()
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker()
        Me.btnAllReports = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtdetails = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboProject = New Stimulsoft.Controls.StiComboBox()
        Me.lvIssueHistory = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn1 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn2 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn3 = New BrightIdeasSoftware.OLVColumn()
        Me.txtHistoryDetails = New System.Windows.Forms.TextBox()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lvAudits = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn11 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn4 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn5 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn6 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn7 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn9 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn10 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn8 = New BrightIdeasSoftware.OLVColumn()
        Me.lblCount = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.lvIssueHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.lvAudits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsNewIssue, Me.tsEdit, Me.ToolStripSeparator1, Me.tsClose, Me.ToolStripSeparator2, Me.tsPersonalIssues, Me.tsReport})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1022, 25)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsNewIssue
        '
        Me.tsNewIssue.Image = CType(resources.GetObject("tsNewIssue.Image"), System.Drawing.Image)
        Me.tsNewIssue.ImageTransparentColor = System.Drawing.Color.Black
        Me.tsNewIssue.Name = "tsNewIssue"
        Me.tsNewIssue.Size = New System.Drawing.Size(118, 22)
        Me.tsNewIssue.Text = "New Mail Audit..."
        '
        'tsEdit
        '
        Me.tsEdit.Enabled = False
        Me.tsEdit.Image = CType(resources.GetObject("tsEdit.Image"), System.Drawing.Image)
        Me.tsEdit.ImageTransparentColor = System.Drawing.Color.Black
        Me.tsEdit.Name = "tsEdit"
        Me.tsEdit.Size = New System.Drawing.Size(111, 22)
        Me.tsEdit.Text = "Edit Email Audit"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsClose
        '
        Me.tsClose.Enabled = False
        Me.tsClose.Image = CType(resources.GetObject("tsClose.Image"), System.Drawing.Image)
        Me.tsClose.ImageTransparentColor = System.Drawing.Color.Black
        Me.tsClose.Name = "tsClose"
        Me.tsClose.Size = New System.Drawing.Size(56, 22)
        Me.tsClose.Text = "Close"
        Me.tsClose.Visible = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tsPersonalIssues
        '
        Me.tsPersonalIssues.Image = CType(resources.GetObject("tsPersonalIssues.Image"), System.Drawing.Image)
        Me.tsPersonalIssues.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsPersonalIssues.Name = "tsPersonalIssues"
        Me.tsPersonalIssues.Size = New System.Drawing.Size(154, 22)
        Me.tsPersonalIssues.Text = "Personal Issues / To Dos"
        Me.tsPersonalIssues.Visible = False
        '
        'tsReport
        '
        Me.tsReport.Image = CType(resources.GetObject("tsReport.Image"), System.Drawing.Image)
        Me.tsReport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsReport.Name = "tsReport"
        Me.tsReport.Size = New System.Drawing.Size(62, 22)
        Me.tsReport.Text = "Report"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.Label1)
        Me.KryptonPanel1.Controls.Add(Me.cboDate)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel5)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel6)
        Me.KryptonPanel1.Controls.Add(Me.dtpto)
        Me.KryptonPanel1.Controls.Add(Me.dtpfrom)
        Me.KryptonPanel1.Controls.Add(Me.btnAllReports)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Controls.Add(Me.txtdetails)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel4)
        Me.KryptonPanel1.Controls.Add(Me.cboProject)
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 25)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.KryptonPanel1.PanelBackStyle = CType(49, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(1022, 79)
        Me.KryptonPanel1.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 15)
        Me.Label1.TabIndex = 92
        Me.Label1.Text = "Dates:"
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(63, 56)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(190, 21)
        Me.cboDate.TabIndex = 91
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(419, 33)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel5.TabIndex = 89
        Me.KryptonLabel5.Values.Text = "End Date"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(259, 32)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel6.TabIndex = 90
        Me.KryptonLabel6.Values.Text = "Start Date"
        '
        'dtpto
        '
        Me.dtpto.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpto.Location = New System.Drawing.Point(419, 56)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(159, 20)
        Me.dtpto.TabIndex = 87
        '
        'dtpfrom
        '
        Me.dtpfrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpfrom.Location = New System.Drawing.Point(259, 56)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(138, 20)
        Me.dtpfrom.TabIndex = 88
        '
        'btnAllReports
        '
        Me.btnAllReports.Location = New System.Drawing.Point(587, 50)
        Me.btnAllReports.Name = "btnAllReports"
        Me.btnAllReports.Size = New System.Drawing.Size(96, 27)
        Me.btnAllReports.TabIndex = 86
        Me.btnAllReports.Values.Text = "&Load"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(702, 21)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(50, 20)
        Me.KryptonLabel1.TabIndex = 85
        Me.KryptonLabel1.Values.Text = "Details:"
        '
        'txtdetails
        '
        Me.txtdetails.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtdetails.Location = New System.Drawing.Point(702, 47)
        Me.txtdetails.Multiline = True
        Me.txtdetails.Name = "txtdetails"
        Me.txtdetails.Size = New System.Drawing.Size(308, 29)
        Me.txtdetails.TabIndex = 84
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(5, 8)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(52, 20)
        Me.KryptonLabel4.TabIndex = 83
        Me.KryptonLabel4.Values.Text = "CLIENT:"
        '
        'cboProject
        '
        Me.cboProject.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboProject.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboProject.FormattingEnabled = True
        Me.cboProject.Location = New System.Drawing.Point(63, 8)
        Me.cboProject.Name = "cboProject"
        Me.cboProject.Size = New System.Drawing.Size(347, 21)
        Me.cboProject.Sorted = True
        Me.cboProject.TabIndex = 82
        '
        'lvIssueHistory
        '
        Me.lvIssueHistory.AllColumns.Add(Me.OlvColumn1)
        Me.lvIssueHistory.AllColumns.Add(Me.OlvColumn2)
        Me.lvIssueHistory.AllColumns.Add(Me.OlvColumn3)
        Me.lvIssueHistory.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvIssueHistory.CellEditUseWholeCell = False
        Me.lvIssueHistory.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {CType(Me.OlvColumn1, System.Windows.Forms.ColumnHeader), CType(Me.OlvColumn2, System.Windows.Forms.ColumnHeader), CType(Me.OlvColumn3, System.Windows.Forms.ColumnHeader)})
        Me.lvIssueHistory.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvIssueHistory.FullRowSelect = True
        Me.lvIssueHistory.GridLines = True
        Me.lvIssueHistory.HideSelection = False
        Me.lvIssueHistory.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvIssueHistory.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvIssueHistory.Location = New System.Drawing.Point(3, 23)
        Me.lvIssueHistory.Name = "lvIssueHistory"
        Me.lvIssueHistory.ShowGroups = False
        Me.lvIssueHistory.Size = New System.Drawing.Size(691, 56)
        Me.lvIssueHistory.TabIndex = 3
        Me.lvIssueHistory.UseCompatibleStateImageBehavior = False
        Me.lvIssueHistory.View = System.Windows.Forms.View.Details
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "MailAuditDate"
        Me.OlvColumn1.AspectToStringFormat = "{0:d/M/yyyy}"
        Me.OlvColumn1.Text = "Audit Date"
        Me.OlvColumn1.Width = 120
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "Details"
        Me.OlvColumn2.Text = "Details"
        Me.OlvColumn2.Width = 350
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "User.Employee.Fullname"
        Me.OlvColumn3.Text = "Updated By"
        Me.OlvColumn3.Width = 150
        '
        'txtHistoryDetails
        '
        Me.txtHistoryDetails.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtHistoryDetails.Location = New System.Drawing.Point(717, 48)
        Me.txtHistoryDetails.Multiline = True
        Me.txtHistoryDetails.Name = "txtHistoryDetails"
        Me.txtHistoryDetails.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtHistoryDetails.Size = New System.Drawing.Size(305, 31)
        Me.txtHistoryDetails.TabIndex = 4
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel2.Controls.Add(Me.lvIssueHistory)
        Me.KryptonPanel2.Controls.Add(Me.txtHistoryDetails)
        Me.KryptonPanel2.Location = New System.Drawing.Point(0, 362)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(1022, 82)
        Me.KryptonPanel2.TabIndex = 5
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(717, 19)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(84, 20)
        Me.KryptonLabel3.TabIndex = 6
        Me.KryptonLabel3.Values.Text = "History Detail"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(5, 3)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(115, 20)
        Me.KryptonLabel2.TabIndex = 5
        Me.KryptonLabel2.Values.Text = "Email Audit History"
        '
        'lvAudits
        '
        Me.lvAudits.AllColumns.Add(Me.OlvColumn11)
        Me.lvAudits.AllColumns.Add(Me.OlvColumn4)
        Me.lvAudits.AllColumns.Add(Me.OlvColumn5)
        Me.lvAudits.AllColumns.Add(Me.OlvColumn6)
        Me.lvAudits.AllColumns.Add(Me.OlvColumn7)
        Me.lvAudits.AllColumns.Add(Me.OlvColumn9)
        Me.lvAudits.AllColumns.Add(Me.OlvColumn10)
        Me.lvAudits.AllColumns.Add(Me.OlvColumn8)
        Me.lvAudits.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvAudits.CellEditUseWholeCell = False
        Me.lvAudits.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {CType(Me.OlvColumn11, System.Windows.Forms.ColumnHeader), CType(Me.OlvColumn4, System.Windows.Forms.ColumnHeader), CType(Me.OlvColumn5, System.Windows.Forms.ColumnHeader), CType(Me.OlvColumn6, System.Windows.Forms.ColumnHeader), CType(Me.OlvColumn7, System.Windows.Forms.ColumnHeader), CType(Me.OlvColumn9, System.Windows.Forms.ColumnHeader), CType(Me.OlvColumn10, System.Windows.Forms.ColumnHeader), CType(Me.OlvColumn8, System.Windows.Forms.ColumnHeader)})
        Me.lvAudits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvAudits.FullRowSelect = True
        Me.lvAudits.GridLines = True
        Me.lvAudits.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvAudits.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvAudits.Location = New System.Drawing.Point(3, 108)
        Me.lvAudits.Name = "lvAudits"
        Me.lvAudits.Size = New System.Drawing.Size(1019, 234)
        Me.lvAudits.TabIndex = 6
        Me.lvAudits.UseCompatibleStateImageBehavior = False
        Me.lvAudits.View = System.Windows.Forms.View.Details
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "User.Employee.Dept.name"
        Me.OlvColumn11.Text = "Dept"
        Me.OlvColumn11.Width = 2
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "MailAuditDate"
        Me.OlvColumn4.AspectToStringFormat = "{0:d/M/yyyy}"
        Me.OlvColumn4.Text = "Mail Date"
        Me.OlvColumn4.Width = 120
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "Client.name"
        Me.OlvColumn5.Text = "Client Name"
        Me.OlvColumn5.Width = 220
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "User.name"
        Me.OlvColumn6.Text = "Entered By"
        Me.OlvColumn6.Width = 150
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "IssueType.name"
        Me.OlvColumn7.Text = "Doc. Type"
        Me.OlvColumn7.Width = 120
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "Reference"
        Me.OlvColumn9.Text = "Reference"
        Me.OlvColumn9.Width = 100
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "Details"
        Me.OlvColumn10.Text = "Details"
        Me.OlvColumn10.Width = 220
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "Priority.name"
        Me.OlvColumn8.Text = "Priority"
        Me.OlvColumn8.Width = 100
        '
        'lblCount
        '
        Me.lblCount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCount.AutoSize = True
        Me.lblCount.Location = New System.Drawing.Point(2, 346)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(13, 13)
        Me.lblCount.TabIndex = 7
        Me.lblCount.Text = "0"
        '
        'UIClientEmailAuditList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1022, 444)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.lvAudits)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "UIClientEmailAuditList"
        Me.Text = "Email Audit List"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.lvIssueHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        CType(Me.lvAudits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents tsEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsClose As System.Windows.Forms.ToolStripButton
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboProject As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtdetails As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents tsNewIssue As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnAllReports As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsPersonalIssues As System.Windows.Forms.ToolStripButton
    Friend WithEvents lvIssueHistory As BrightIdeasSoftware.ObjectListView
    Friend WithEvents txtHistoryDetails As System.Windows.Forms.TextBox
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lvAudits As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn6 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn8 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn11 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn9 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn10 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents tsReport As System.Windows.Forms.ToolStripButton
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpto As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpfrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCount As System.Windows.Forms.Label
End Class
