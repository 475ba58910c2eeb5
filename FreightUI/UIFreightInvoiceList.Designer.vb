<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIFreightInvoiceList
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIFreightInvoiceList))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsAddBill = New System.Windows.Forms.ToolStripButton
        Me.tsReceivePayment = New System.Windows.Forms.ToolStripButton
        Me.tsBtnDeleteInvoice = New System.Windows.Forms.ToolStripButton
        Me.tsPrintInvoice = New System.Windows.Forms.ToolStripButton
        Me.PrintDetailedInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel
        Me.btnSearchDocNo = New System.Windows.Forms.Button
        Me.txtSearch = New System.Windows.Forms.TextBox
        Me.btnRefresh = New System.Windows.Forms.Button
        Me.dtpTo = New System.Windows.Forms.DateTimePicker
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.cboDate = New Stimulsoft.Controls.StiComboBox
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.lvInvoices = New System.Windows.Forms.ListView
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblOHseId = New System.Windows.Forms.Label
        Me.lblresults = New System.Windows.Forms.Label
        Me.lblClientID = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStrip1.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsAddBill, Me.tsReceivePayment, Me.tsBtnDeleteInvoice, Me.tsPrintInvoice})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 57)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(970, 25)
        Me.ToolStrip1.TabIndex = 19
        Me.ToolStrip1.Text = "Add Bill"
        '
        'tsAddBill
        '
        Me.tsAddBill.Image = CType(resources.GetObject("tsAddBill.Image"), System.Drawing.Image)
        Me.tsAddBill.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsAddBill.Name = "tsAddBill"
        Me.tsAddBill.Size = New System.Drawing.Size(92, 22)
        Me.tsAddBill.Text = "New Invoice"
        Me.tsAddBill.Visible = False
        '
        'tsReceivePayment
        '
        Me.tsReceivePayment.Image = CType(resources.GetObject("tsReceivePayment.Image"), System.Drawing.Image)
        Me.tsReceivePayment.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsReceivePayment.Name = "tsReceivePayment"
        Me.tsReceivePayment.Size = New System.Drawing.Size(117, 22)
        Me.tsReceivePayment.Text = "Receive Payment"
        '
        'tsBtnDeleteInvoice
        '
        Me.tsBtnDeleteInvoice.Enabled = False
        Me.tsBtnDeleteInvoice.Image = CType(resources.GetObject("tsBtnDeleteInvoice.Image"), System.Drawing.Image)
        Me.tsBtnDeleteInvoice.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnDeleteInvoice.Name = "tsBtnDeleteInvoice"
        Me.tsBtnDeleteInvoice.Size = New System.Drawing.Size(101, 22)
        Me.tsBtnDeleteInvoice.Text = "Delete Invoice"
        Me.tsBtnDeleteInvoice.Visible = False
        '
        'tsPrintInvoice
        '
        Me.tsPrintInvoice.Enabled = False
        Me.tsPrintInvoice.Image = CType(resources.GetObject("tsPrintInvoice.Image"), System.Drawing.Image)
        Me.tsPrintInvoice.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsPrintInvoice.Name = "tsPrintInvoice"
        Me.tsPrintInvoice.Size = New System.Drawing.Size(133, 22)
        Me.tsPrintInvoice.Text = "Print Freight Invoice"
        '
        'PrintDetailedInvoiceToolStripMenuItem
        '
        Me.PrintDetailedInvoiceToolStripMenuItem.Name = "PrintDetailedInvoiceToolStripMenuItem"
        Me.PrintDetailedInvoiceToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.PrintDetailedInvoiceToolStripMenuItem.Text = "&Print Detailed Invoice"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.btnSearchDocNo)
        Me.KryptonPanel1.Controls.Add(Me.txtSearch)
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Controls.Add(Me.dtpTo)
        Me.KryptonPanel1.Controls.Add(Me.dtpFrom)
        Me.KryptonPanel1.Controls.Add(Me.Label4)
        Me.KryptonPanel1.Controls.Add(Me.Label6)
        Me.KryptonPanel1.Controls.Add(Me.Label7)
        Me.KryptonPanel1.Controls.Add(Me.Label8)
        Me.KryptonPanel1.Controls.Add(Me.cboDate)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonPanel1.Size = New System.Drawing.Size(970, 57)
        Me.KryptonPanel1.TabIndex = 18
        '
        'btnSearchDocNo
        '
        Me.btnSearchDocNo.Location = New System.Drawing.Point(889, 10)
        Me.btnSearchDocNo.Name = "btnSearchDocNo"
        Me.btnSearchDocNo.Size = New System.Drawing.Size(75, 23)
        Me.btnSearchDocNo.TabIndex = 5
        Me.btnSearchDocNo.Text = "Search"
        Me.btnSearchDocNo.UseVisualStyleBackColor = True
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(684, 12)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(193, 20)
        Me.txtSearch.TabIndex = 4
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(459, 30)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(67, 23)
        Me.btnRefresh.TabIndex = 3
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(290, 30)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(151, 20)
        Me.dtpTo.TabIndex = 2
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(290, 4)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(151, 20)
        Me.dtpFrom.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(578, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(97, 15)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Search Doc. No:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(260, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 15)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "To:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(245, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 15)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "From:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(79, 15)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Invoice Date:"
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(90, 19)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(149, 21)
        Me.cboDate.TabIndex = 0
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.DeleteToolStripMenuItem.Text = "De&lete"
        Me.DeleteToolStripMenuItem.Visible = False
        '
        'lvInvoices
        '
        Me.lvInvoices.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvInvoices.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader9, Me.ColumnHeader3, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader4, Me.ColumnHeader8})
        Me.lvInvoices.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvInvoices.FullRowSelect = True
        Me.lvInvoices.GridLines = True
        Me.lvInvoices.HideSelection = False
        Me.lvInvoices.Location = New System.Drawing.Point(0, 85)
        Me.lvInvoices.MultiSelect = False
        Me.lvInvoices.Name = "lvInvoices"
        Me.lvInvoices.Size = New System.Drawing.Size(964, 519)
        Me.lvInvoices.TabIndex = 10
        Me.lvInvoices.UseCompatibleStateImageBehavior = False
        Me.lvInvoices.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Type"
        Me.ColumnHeader7.Width = 92
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Doc. Number"
        Me.ColumnHeader1.Width = 108
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Client Name"
        Me.ColumnHeader2.Width = 135
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Container No"
        Me.ColumnHeader9.Width = 103
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "B / L"
        Me.ColumnHeader3.Width = 125
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Invoice Date"
        Me.ColumnHeader5.Width = 99
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Invoice Charge"
        Me.ColumnHeader6.Width = 104
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Amount Paid"
        Me.ColumnHeader4.Width = 106
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Amount Due"
        Me.ColumnHeader8.Width = 84
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintDetailedInvoiceToolStripMenuItem, Me.DeleteToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(187, 48)
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(863, 531)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 13)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "ClientID"
        Me.Label3.Visible = False
        '
        'lblOHseId
        '
        Me.lblOHseId.AutoSize = True
        Me.lblOHseId.Location = New System.Drawing.Point(812, 550)
        Me.lblOHseId.Name = "lblOHseId"
        Me.lblOHseId.Size = New System.Drawing.Size(39, 13)
        Me.lblOHseId.TabIndex = 11
        Me.lblOHseId.Text = "Label2"
        Me.lblOHseId.Visible = False
        '
        'lblresults
        '
        Me.lblresults.AutoSize = True
        Me.lblresults.Location = New System.Drawing.Point(812, 530)
        Me.lblresults.Name = "lblresults"
        Me.lblresults.Size = New System.Drawing.Size(39, 13)
        Me.lblresults.TabIndex = 13
        Me.lblresults.Text = "Label2"
        Me.lblresults.Visible = False
        '
        'lblClientID
        '
        Me.lblClientID.AutoSize = True
        Me.lblClientID.Location = New System.Drawing.Point(915, 530)
        Me.lblClientID.Name = "lblClientID"
        Me.lblClientID.Size = New System.Drawing.Size(39, 13)
        Me.lblClientID.TabIndex = 12
        Me.lblClientID.Text = "Label2"
        Me.lblClientID.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(863, 556)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "OHseID"
        Me.Label5.Visible = False
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 607)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(970, 22)
        Me.StatusStrip1.TabIndex = 20
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'UIFreightInvoiceList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(970, 629)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.lvInvoices)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblOHseId)
        Me.Controls.Add(Me.lblresults)
        Me.Controls.Add(Me.lblClientID)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "UIFreightInvoiceList"
        Me.Text = "Freight Invoice List"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsAddBill As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsReceivePayment As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnDeleteInvoice As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintDetailedInvoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lvInvoices As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblOHseId As System.Windows.Forms.Label
    Friend WithEvents lblresults As System.Windows.Forms.Label
    Friend WithEvents lblClientID As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents tsPrintInvoice As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnSearchDocNo As System.Windows.Forms.Button
End Class
