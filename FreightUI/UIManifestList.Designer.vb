<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIManifestList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIManifestList))
        Me.lvManifest = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PrintDetailedInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsPlainManifest = New System.Windows.Forms.ToolStripButton()
        Me.tsPrintManifest = New System.Windows.Forms.ToolStripButton()
        Me.tsManifestLess = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsManifestShippers = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsManifestWt = New System.Windows.Forms.ToolStripButton()
        Me.tsMoreBLs = New System.Windows.Forms.ToolStripButton()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnSelectBL = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.txtHseBillofLading = New System.Windows.Forms.TextBox()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.stLblNumber = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lvBLs = New System.Windows.Forms.ListBox()
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lvManifest
        '
        Me.lvManifest.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvManifest.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader4, Me.ColumnHeader3})
        Me.lvManifest.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvManifest.FullRowSelect = True
        Me.lvManifest.GridLines = True
        Me.lvManifest.HideSelection = False
        Me.lvManifest.Location = New System.Drawing.Point(0, 79)
        Me.lvManifest.Name = "lvManifest"
        Me.lvManifest.Size = New System.Drawing.Size(979, 459)
        Me.lvManifest.TabIndex = 0
        Me.lvManifest.UseCompatibleStateImageBehavior = False
        Me.lvManifest.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Master Bill of Lading"
        Me.ColumnHeader1.Width = 207
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "ETA"
        Me.ColumnHeader2.Width = 173
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Loading Port"
        Me.ColumnHeader5.Width = 134
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Shipping Line"
        Me.ColumnHeader6.Width = 166
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Voyage"
        Me.ColumnHeader4.Width = 118
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Container Number"
        Me.ColumnHeader3.Width = 154
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintDetailedInvoiceToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(193, 26)
        '
        'PrintDetailedInvoiceToolStripMenuItem
        '
        Me.PrintDetailedInvoiceToolStripMenuItem.Name = "PrintDetailedInvoiceToolStripMenuItem"
        Me.PrintDetailedInvoiceToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.PrintDetailedInvoiceToolStripMenuItem.Text = "&Print Detailed Manifest"
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsPlainManifest, Me.tsPrintManifest, Me.tsManifestLess, Me.ToolStripSeparator1, Me.tsManifestShippers, Me.ToolStripSeparator2, Me.tsManifestWt, Me.tsMoreBLs})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 51)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(979, 25)
        Me.ToolStrip1.TabIndex = 25
        Me.ToolStrip1.Text = "Add Bill"
        '
        'tsPlainManifest
        '
        Me.tsPlainManifest.Image = CType(resources.GetObject("tsPlainManifest.Image"), System.Drawing.Image)
        Me.tsPlainManifest.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsPlainManifest.Name = "tsPlainManifest"
        Me.tsPlainManifest.Size = New System.Drawing.Size(102, 22)
        Me.tsPlainManifest.Text = "Plain Manifest"
        '
        'tsPrintManifest
        '
        Me.tsPrintManifest.Enabled = False
        Me.tsPrintManifest.Image = CType(resources.GetObject("tsPrintManifest.Image"), System.Drawing.Image)
        Me.tsPrintManifest.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsPrintManifest.Name = "tsPrintManifest"
        Me.tsPrintManifest.Size = New System.Drawing.Size(101, 22)
        Me.tsPrintManifest.Text = "Print Manifest"
        '
        'tsManifestLess
        '
        Me.tsManifestLess.Enabled = False
        Me.tsManifestLess.Image = CType(resources.GetObject("tsManifestLess.Image"), System.Drawing.Image)
        Me.tsManifestLess.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsManifestLess.Name = "tsManifestLess"
        Me.tsManifestLess.Size = New System.Drawing.Size(126, 22)
        Me.tsManifestLess.Text = "Print Manifest Less"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsManifestShippers
        '
        Me.tsManifestShippers.Image = CType(resources.GetObject("tsManifestShippers.Image"), System.Drawing.Image)
        Me.tsManifestShippers.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsManifestShippers.Name = "tsManifestShippers"
        Me.tsManifestShippers.Size = New System.Drawing.Size(152, 22)
        Me.tsManifestShippers.Text = "Print Manifest & Shippers"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tsManifestWt
        '
        Me.tsManifestWt.Image = CType(resources.GetObject("tsManifestWt.Image"), System.Drawing.Image)
        Me.tsManifestWt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsManifestWt.Name = "tsManifestWt"
        Me.tsManifestWt.Size = New System.Drawing.Size(179, 22)
        Me.tsManifestWt.Text = "Manifest with Net / Gross Wt"
        '
        'tsMoreBLs
        '
        Me.tsMoreBLs.Image = CType(resources.GetObject("tsMoreBLs.Image"), System.Drawing.Image)
        Me.tsMoreBLs.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsMoreBLs.Name = "tsMoreBLs"
        Me.tsMoreBLs.Size = New System.Drawing.Size(104, 22)
        Me.tsMoreBLs.Text = "Combined BLs"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.btnSelectBL)
        Me.KryptonPanel1.Controls.Add(Me.btnOK)
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Controls.Add(Me.Label4)
        Me.KryptonPanel1.Controls.Add(Me.dtpTo)
        Me.KryptonPanel1.Controls.Add(Me.txtHseBillofLading)
        Me.KryptonPanel1.Controls.Add(Me.dtpFrom)
        Me.KryptonPanel1.Controls.Add(Me.Label3)
        Me.KryptonPanel1.Controls.Add(Me.Label5)
        Me.KryptonPanel1.Controls.Add(Me.Label6)
        Me.KryptonPanel1.Controls.Add(Me.cboDate)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonPanel1.Size = New System.Drawing.Size(979, 51)
        Me.KryptonPanel1.TabIndex = 24
        '
        'btnSelectBL
        '
        Me.btnSelectBL.Location = New System.Drawing.Point(131, 0)
        Me.btnSelectBL.Name = "btnSelectBL"
        Me.btnSelectBL.Size = New System.Drawing.Size(92, 24)
        Me.btnSelectBL.TabIndex = 109
        Me.btnSelectBL.Values.Text = "Select BL"
        '
        'btnOK
        '
        Me.btnOK.Enabled = False
        Me.btnOK.Location = New System.Drawing.Point(164, 28)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(59, 20)
        Me.btnOK.TabIndex = 107
        Me.btnOK.Text = "O&K"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(886, 12)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(67, 23)
        Me.btnRefresh.TabIndex = 3
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(9, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(89, 15)
        Me.Label4.TabIndex = 108
        Me.Label4.Text = "Master BL No.:"
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(735, 12)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(131, 20)
        Me.dtpTo.TabIndex = 2
        '
        'txtHseBillofLading
        '
        Me.txtHseBillofLading.Location = New System.Drawing.Point(12, 28)
        Me.txtHseBillofLading.Name = "txtHseBillofLading"
        Me.txtHseBillofLading.Size = New System.Drawing.Size(146, 20)
        Me.txtHseBillofLading.TabIndex = 106
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(566, 12)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(133, 20)
        Me.dtpFrom.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(705, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 15)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "To:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(521, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 15)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "From:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(300, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 15)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Dates:"
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(349, 12)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(166, 21)
        Me.cboDate.TabIndex = 0
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.stLblNumber})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 541)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(979, 22)
        Me.StatusStrip1.TabIndex = 26
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'stLblNumber
        '
        Me.stLblNumber.Name = "stLblNumber"
        Me.stLblNumber.Size = New System.Drawing.Size(13, 17)
        Me.stLblNumber.Text = "0"
        '
        'lvBLs
        '
        Me.lvBLs.FormattingEnabled = True
        Me.lvBLs.Location = New System.Drawing.Point(26, 375)
        Me.lvBLs.Name = "lvBLs"
        Me.lvBLs.Size = New System.Drawing.Size(176, 147)
        Me.lvBLs.TabIndex = 27
        '
        'ToolTip2
        '
        Me.ToolTip2.AutoPopDelay = 9000
        Me.ToolTip2.InitialDelay = 500
        Me.ToolTip2.ReshowDelay = 100
        '
        'UIManifestList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(979, 563)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.lvManifest)
        Me.Controls.Add(Me.lvBLs)
        Me.Name = "UIManifestList"
        Me.Text = "Manifest List"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lvManifest As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PrintDetailedInvoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsPrintManifest As System.Windows.Forms.ToolStripButton
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents stLblNumber As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsManifestShippers As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsManifestWt As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lvBLs As System.Windows.Forms.ListBox
    Friend WithEvents tsMoreBLs As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsManifestLess As System.Windows.Forms.ToolStripButton
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents tsPlainManifest As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents btnSelectBL As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnOK As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents txtHseBillofLading As TextBox
End Class
