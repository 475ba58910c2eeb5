<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIDepartmentBLs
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
        Me.lvEmployees = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn6 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn7 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnPendingNewBLs = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.chkbxAll = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboClient = New Stimulsoft.Controls.StiComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpto = New System.Windows.Forms.DateTimePicker()
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker()
        Me.btnRefresh = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboDept = New Stimulsoft.Controls.StiComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.lnkReset = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.cboStaff = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnkResetStaff = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        CType(Me.lvEmployees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lvEmployees
        '
        Me.lvEmployees.AllColumns.Add(Me.OlvColumn2)
        Me.lvEmployees.AllColumns.Add(Me.OlvColumn1)
        Me.lvEmployees.AllColumns.Add(Me.OlvColumn5)
        Me.lvEmployees.AllColumns.Add(Me.OlvColumn6)
        Me.lvEmployees.AllColumns.Add(Me.OlvColumn3)
        Me.lvEmployees.AllColumns.Add(Me.OlvColumn4)
        Me.lvEmployees.AllColumns.Add(Me.OlvColumn7)
        Me.lvEmployees.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvEmployees.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvEmployees.CellEditUseWholeCell = False
        Me.lvEmployees.CheckBoxes = True
        Me.lvEmployees.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn2, Me.OlvColumn1, Me.OlvColumn5, Me.OlvColumn6, Me.OlvColumn3, Me.OlvColumn4, Me.OlvColumn7})
        Me.lvEmployees.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvEmployees.FullRowSelect = True
        Me.lvEmployees.GridLines = True
        Me.lvEmployees.HideSelection = False
        Me.lvEmployees.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvEmployees.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvEmployees.Location = New System.Drawing.Point(3, 70)
        Me.lvEmployees.MultiSelect = False
        Me.lvEmployees.Name = "lvEmployees"
        Me.lvEmployees.ShowGroups = False
        Me.lvEmployees.Size = New System.Drawing.Size(1015, 392)
        Me.lvEmployees.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvEmployees.TabIndex = 179
        Me.lvEmployees.UseCompatibleStateImageBehavior = False
        Me.lvEmployees.View = System.Windows.Forms.View.Details
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "consignee.name"
        Me.OlvColumn2.IsEditable = False
        Me.OlvColumn2.Text = "Consignee"
        Me.OlvColumn2.Width = 200
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "oceanmaster.billoflading"
        Me.OlvColumn1.Text = "Bill Of Lading"
        Me.OlvColumn1.Width = 150
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "oceanmaster.stamp"
        Me.OlvColumn5.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn5.Text = "Date Received"
        Me.OlvColumn5.Width = 100
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "oceanmaster.JobType"
        Me.OlvColumn6.Text = "Job Type"
        Me.OlvColumn6.Width = 120
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "oceanmaster.Dept.name"
        Me.OlvColumn3.Text = "Dept"
        Me.OlvColumn3.Width = 120
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "trackingstatus"
        Me.OlvColumn4.Text = "Status"
        Me.OlvColumn4.Width = 300
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "oceanmaster.ContainerMix"
        Me.OlvColumn7.Text = "Containers"
        Me.OlvColumn7.Width = 150
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.btnPendingNewBLs)
        Me.KryptonPanel1.Controls.Add(Me.chkbxAll)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Controls.Add(Me.cboClient)
        Me.KryptonPanel1.Controls.Add(Me.Label6)
        Me.KryptonPanel1.Controls.Add(Me.cboDate)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.dtpto)
        Me.KryptonPanel1.Controls.Add(Me.dtpfrom)
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Location = New System.Drawing.Point(3, 2)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonPanel1.Size = New System.Drawing.Size(1015, 62)
        Me.KryptonPanel1.TabIndex = 181
        '
        'btnPendingNewBLs
        '
        Me.btnPendingNewBLs.Location = New System.Drawing.Point(471, 5)
        Me.btnPendingNewBLs.Name = "btnPendingNewBLs"
        Me.btnPendingNewBLs.Size = New System.Drawing.Size(94, 51)
        Me.btnPendingNewBLs.TabIndex = 23
        Me.btnPendingNewBLs.Values.Text = "&New BLs "
        '
        'chkbxAll
        '
        Me.chkbxAll.Checked = True
        Me.chkbxAll.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbxAll.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxAll.Location = New System.Drawing.Point(665, 36)
        Me.chkbxAll.Name = "chkbxAll"
        Me.chkbxAll.Size = New System.Drawing.Size(103, 20)
        Me.chkbxAll.TabIndex = 22
        Me.chkbxAll.Text = "All Consignees"
        Me.chkbxAll.Values.Text = "All Consignees"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(578, 5)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(80, 20)
        Me.KryptonLabel1.TabIndex = 20
        Me.KryptonLabel1.Values.Text = "Select Client:"
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(664, 5)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(328, 21)
        Me.cboClient.Sorted = True
        Me.cboClient.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 15)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Entry Period:"
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(87, 6)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(217, 21)
        Me.cboDate.TabIndex = 14
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(244, 37)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel3.TabIndex = 13
        Me.KryptonLabel3.Values.Text = "End Date"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(9, 36)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel2.TabIndex = 12
        Me.KryptonLabel2.Values.Text = "Start Date"
        '
        'dtpto
        '
        Me.dtpto.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpto.Location = New System.Drawing.Point(307, 37)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(130, 20)
        Me.dtpto.TabIndex = 10
        '
        'dtpfrom
        '
        Me.dtpfrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpfrom.Location = New System.Drawing.Point(77, 37)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(138, 20)
        Me.dtpfrom.TabIndex = 11
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(312, 4)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(125, 26)
        Me.btnRefresh.TabIndex = 1
        Me.btnRefresh.Values.Text = "&Search Entry Date"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel4.Location = New System.Drawing.Point(3, 468)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(160, 20)
        Me.KryptonLabel4.TabIndex = 183
        Me.KryptonLabel4.Values.Text = "Apply Dept to Selected BLs:"
        '
        'cboDept
        '
        Me.cboDept.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboDept.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDept.Enabled = False
        Me.cboDept.FormattingEnabled = True
        Me.cboDept.Location = New System.Drawing.Point(169, 468)
        Me.cboDept.Name = "cboDept"
        Me.cboDept.Size = New System.Drawing.Size(328, 21)
        Me.cboDept.Sorted = True
        Me.cboDept.TabIndex = 182
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(914, 500)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(93, 23)
        Me.Button1.TabIndex = 184
        Me.Button1.Text = "Record"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lnkReset
        '
        Me.lnkReset.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkReset.Enabled = False
        Me.lnkReset.Location = New System.Drawing.Point(169, 503)
        Me.lnkReset.Name = "lnkReset"
        Me.lnkReset.Size = New System.Drawing.Size(47, 20)
        Me.lnkReset.TabIndex = 185
        Me.lnkReset.Values.Text = "Cancel"
        '
        'cboStaff
        '
        Me.cboStaff.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboStaff.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStaff.FormattingEnabled = True
        Me.cboStaff.Location = New System.Drawing.Point(679, 468)
        Me.cboStaff.Name = "cboStaff"
        Me.cboStaff.Size = New System.Drawing.Size(328, 21)
        Me.cboStaff.Sorted = True
        Me.cboStaff.TabIndex = 186
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel5.Location = New System.Drawing.Point(635, 468)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(38, 20)
        Me.KryptonLabel5.TabIndex = 187
        Me.KryptonLabel5.Values.Text = "Staff:"
        '
        'lnkResetStaff
        '
        Me.lnkResetStaff.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkResetStaff.Location = New System.Drawing.Point(679, 500)
        Me.lnkResetStaff.Name = "lnkResetStaff"
        Me.lnkResetStaff.Size = New System.Drawing.Size(68, 20)
        Me.lnkResetStaff.TabIndex = 188
        Me.lnkResetStaff.Values.Text = "Reset Staff"
        '
        'UIDepartmentBLs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1019, 530)
        Me.Controls.Add(Me.lnkResetStaff)
        Me.Controls.Add(Me.KryptonLabel5)
        Me.Controls.Add(Me.cboStaff)
        Me.Controls.Add(Me.lnkReset)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.KryptonLabel4)
        Me.Controls.Add(Me.cboDept)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.lvEmployees)
        Me.Name = "UIDepartmentBLs"
        Me.Text = "Record Department BLs"
        CType(Me.lvEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lvEmployees As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnPendingNewBLs As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents chkbxAll As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboClient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpto As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpfrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnRefresh As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn6 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboDept As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lnkReset As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents cboStaff As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lnkResetStaff As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
End Class
