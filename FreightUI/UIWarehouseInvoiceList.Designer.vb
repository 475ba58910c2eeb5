<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIWarehouseInvoiceList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIWarehouseInvoiceList))
        Me.lvInvoices = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn1 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn5 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn2 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn3 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn4 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn7 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn8 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn9 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn10 = New BrightIdeasSoftware.OLVColumn()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsAddBill = New System.Windows.Forms.ToolStripButton()
        Me.tsEditBill = New System.Windows.Forms.ToolStripButton()
        Me.tsReceivePayment = New System.Windows.Forms.ToolStripButton()
        Me.tsPrintInvoice = New System.Windows.Forms.ToolStripButton()
        Me.tsInvoicePayments = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnDeleteInvoice = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.pnlCurrency = New System.Windows.Forms.Panel()
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.OlvColumn6 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn11 = New BrightIdeasSoftware.OLVColumn()
        CType(Me.lvInvoices, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.pnlCurrency.SuspendLayout()
        Me.SuspendLayout()
        '
        'lvInvoices
        '
        Me.lvInvoices.AllColumns.Add(Me.OlvColumn1)
        Me.lvInvoices.AllColumns.Add(Me.OlvColumn5)
        Me.lvInvoices.AllColumns.Add(Me.OlvColumn2)
        Me.lvInvoices.AllColumns.Add(Me.OlvColumn3)
        Me.lvInvoices.AllColumns.Add(Me.OlvColumn4)
        Me.lvInvoices.AllColumns.Add(Me.OlvColumn7)
        Me.lvInvoices.AllColumns.Add(Me.OlvColumn8)
        Me.lvInvoices.AllColumns.Add(Me.OlvColumn9)
        Me.lvInvoices.AllColumns.Add(Me.OlvColumn10)
        Me.lvInvoices.AllColumns.Add(Me.OlvColumn6)
        Me.lvInvoices.AllColumns.Add(Me.OlvColumn11)
        Me.lvInvoices.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvInvoices.CellEditUseWholeCell = False
        Me.lvInvoices.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn1, Me.OlvColumn5, Me.OlvColumn2, Me.OlvColumn3, Me.OlvColumn4, Me.OlvColumn7, Me.OlvColumn8, Me.OlvColumn9, Me.OlvColumn10, Me.OlvColumn6, Me.OlvColumn11})
        Me.lvInvoices.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvInvoices.FullRowSelect = True
        Me.lvInvoices.HideSelection = False
        Me.lvInvoices.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvInvoices.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvInvoices.Location = New System.Drawing.Point(-1, 94)
        Me.lvInvoices.Name = "lvInvoices"
        Me.lvInvoices.ShowGroups = False
        Me.lvInvoices.Size = New System.Drawing.Size(1135, 301)
        Me.lvInvoices.TabIndex = 0
        Me.lvInvoices.UseCompatibleStateImageBehavior = False
        Me.lvInvoices.View = System.Windows.Forms.View.Details
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "client.name"
        Me.OlvColumn1.Text = "Client Name"
        Me.OlvColumn1.Width = 140
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "norrarix.billoflading"
        Me.OlvColumn5.Text = "Job No"
        Me.OlvColumn5.Width = 113
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "invoicenumber"
        Me.OlvColumn2.Text = "Invoice Number"
        Me.OlvColumn2.Width = 96
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "invoicedate"
        Me.OlvColumn3.Text = "Invoice Date"
        Me.OlvColumn3.Width = 117
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "invoiceamount"
        Me.OlvColumn4.Text = "Inv. Amount"
        Me.OlvColumn4.Width = 120
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "Discount"
        Me.OlvColumn7.Text = "Discount"
        Me.OlvColumn7.Width = 92
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "totalamount"
        Me.OlvColumn8.Text = "Total  Amt"
        Me.OlvColumn8.Width = 100
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "totalamountpaid"
        Me.OlvColumn9.Text = "Amount Paid"
        Me.OlvColumn9.Width = 91
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "amoundue"
        Me.OlvColumn10.Text = "Amount Due"
        Me.OlvColumn10.Width = 108
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsAddBill, Me.tsEditBill, Me.tsReceivePayment, Me.tsPrintInvoice, Me.tsInvoicePayments, Me.tsBtnDeleteInvoice, Me.ToolStripSeparator1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 66)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1135, 25)
        Me.ToolStrip1.TabIndex = 21
        Me.ToolStrip1.Text = "Add Bill"
        '
        'tsAddBill
        '
        Me.tsAddBill.Image = CType(resources.GetObject("tsAddBill.Image"), System.Drawing.Image)
        Me.tsAddBill.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsAddBill.Name = "tsAddBill"
        Me.tsAddBill.Size = New System.Drawing.Size(92, 22)
        Me.tsAddBill.Text = "New Invoice"
        '
        'tsEditBill
        '
        Me.tsEditBill.Enabled = False
        Me.tsEditBill.Image = CType(resources.GetObject("tsEditBill.Image"), System.Drawing.Image)
        Me.tsEditBill.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsEditBill.Name = "tsEditBill"
        Me.tsEditBill.Size = New System.Drawing.Size(103, 22)
        Me.tsEditBill.Text = "Invoice Details"
        Me.tsEditBill.Visible = False
        '
        'tsReceivePayment
        '
        Me.tsReceivePayment.Image = CType(resources.GetObject("tsReceivePayment.Image"), System.Drawing.Image)
        Me.tsReceivePayment.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsReceivePayment.Name = "tsReceivePayment"
        Me.tsReceivePayment.Size = New System.Drawing.Size(117, 22)
        Me.tsReceivePayment.Text = "Receive Payment"
        '
        'tsPrintInvoice
        '
        Me.tsPrintInvoice.Enabled = False
        Me.tsPrintInvoice.Image = CType(resources.GetObject("tsPrintInvoice.Image"), System.Drawing.Image)
        Me.tsPrintInvoice.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsPrintInvoice.Name = "tsPrintInvoice"
        Me.tsPrintInvoice.Size = New System.Drawing.Size(93, 22)
        Me.tsPrintInvoice.Text = "Print Invoice"
        '
        'tsInvoicePayments
        '
        Me.tsInvoicePayments.Enabled = False
        Me.tsInvoicePayments.Image = CType(resources.GetObject("tsInvoicePayments.Image"), System.Drawing.Image)
        Me.tsInvoicePayments.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsInvoicePayments.Name = "tsInvoicePayments"
        Me.tsInvoicePayments.Size = New System.Drawing.Size(120, 22)
        Me.tsInvoicePayments.Text = "Invoice Payments"
        Me.tsInvoicePayments.Visible = False
        '
        'tsBtnDeleteInvoice
        '
        Me.tsBtnDeleteInvoice.Enabled = False
        Me.tsBtnDeleteInvoice.Image = CType(resources.GetObject("tsBtnDeleteInvoice.Image"), System.Drawing.Image)
        Me.tsBtnDeleteInvoice.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnDeleteInvoice.Name = "tsBtnDeleteInvoice"
        Me.tsBtnDeleteInvoice.Size = New System.Drawing.Size(101, 22)
        Me.tsBtnDeleteInvoice.Text = "Delete Invoice"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.pnlCurrency)
        Me.KryptonPanel1.Controls.Add(Me.TextBox1)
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
        Me.KryptonPanel1.Size = New System.Drawing.Size(1135, 66)
        Me.KryptonPanel1.TabIndex = 20
        '
        'pnlCurrency
        '
        Me.pnlCurrency.BackColor = System.Drawing.Color.Transparent
        Me.pnlCurrency.Controls.Add(Me.cboCurrency)
        Me.pnlCurrency.Controls.Add(Me.Label21)
        Me.pnlCurrency.Location = New System.Drawing.Point(3, 51)
        Me.pnlCurrency.Name = "pnlCurrency"
        Me.pnlCurrency.Size = New System.Drawing.Size(186, 12)
        Me.pnlCurrency.TabIndex = 5
        Me.pnlCurrency.Visible = False
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.Location = New System.Drawing.Point(66, 3)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(91, 21)
        Me.cboCurrency.TabIndex = 74
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(3, 6)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 13)
        Me.Label21.TabIndex = 75
        Me.Label21.Text = "Currency:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(701, 22)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(149, 20)
        Me.TextBox1.TabIndex = 4
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(547, 20)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(67, 23)
        Me.btnRefresh.TabIndex = 3
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(409, 21)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(132, 20)
        Me.dtpTo.TabIndex = 2
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFrom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(240, 21)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(133, 20)
        Me.dtpFrom.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(622, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 15)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Search List:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(379, 24)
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
        Me.Label7.Location = New System.Drawing.Point(195, 23)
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
        Me.Label8.Location = New System.Drawing.Point(5, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 15)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Dates:"
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(48, 20)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(141, 21)
        Me.cboDate.TabIndex = 0
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "Currency.currencysymbol"
        Me.OlvColumn6.Text = "Cur"
        Me.OlvColumn6.Width = 44
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "totalamountcurrency"
        Me.OlvColumn11.Text = "Cur. Amount"
        Me.OlvColumn11.Width = 80
        '
        'UIWarehouseInvoiceList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1135, 395)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.lvInvoices)
        Me.Name = "UIWarehouseInvoiceList"
        Me.Text = "Warehouse Invoice List"
        CType(Me.lvInvoices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.pnlCurrency.ResumeLayout(False)
        Me.pnlCurrency.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lvInvoices As BrightIdeasSoftware.ObjectListView
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsAddBill As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsEditBill As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsReceivePayment As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsPrintInvoice As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsInvoicePayments As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnDeleteInvoice As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents pnlCurrency As System.Windows.Forms.Panel
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn8 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn9 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn10 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn6 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn11 As BrightIdeasSoftware.OLVColumn
End Class
