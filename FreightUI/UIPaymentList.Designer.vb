<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIPaymentList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIPaymentList))
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PrintReceiptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsEditPaymentDate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsAcceptPayment = New System.Windows.Forms.ToolStripButton()
        Me.tsReceipt = New System.Windows.Forms.ToolStripButton()
        Me.tsWarehouseReceipt = New System.Windows.Forms.ToolStripButton()
        Me.tsReceiptLX300 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsDeletePayment = New System.Windows.Forms.ToolStripButton()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.pnlDate = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnChangeDate = New System.Windows.Forms.Button()
        Me.dtpNewDate = New System.Windows.Forms.DateTimePicker()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.tsLblNumber = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lvInvoiceList = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn12 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn11 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn6 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn7 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn10 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn9 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn13 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.pnlDate.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.lvInvoiceList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintReceiptToolStripMenuItem, Me.tsEditPaymentDate})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(172, 48)
        '
        'PrintReceiptToolStripMenuItem
        '
        Me.PrintReceiptToolStripMenuItem.Name = "PrintReceiptToolStripMenuItem"
        Me.PrintReceiptToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.PrintReceiptToolStripMenuItem.Text = "Print Receipt"
        '
        'tsEditPaymentDate
        '
        Me.tsEditPaymentDate.Name = "tsEditPaymentDate"
        Me.tsEditPaymentDate.Size = New System.Drawing.Size(171, 22)
        Me.tsEditPaymentDate.Text = "Edit Payment Date"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsAcceptPayment, Me.tsReceipt, Me.tsWarehouseReceipt, Me.tsReceiptLX300, Me.ToolStripSeparator1, Me.tsDeletePayment})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 57)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1001, 25)
        Me.ToolStrip1.TabIndex = 23
        Me.ToolStrip1.Text = "Add Bill"
        '
        'tsAcceptPayment
        '
        Me.tsAcceptPayment.Image = CType(resources.GetObject("tsAcceptPayment.Image"), System.Drawing.Image)
        Me.tsAcceptPayment.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsAcceptPayment.Name = "tsAcceptPayment"
        Me.tsAcceptPayment.Size = New System.Drawing.Size(117, 22)
        Me.tsAcceptPayment.Text = "Receive Payment"
        '
        'tsReceipt
        '
        Me.tsReceipt.Enabled = False
        Me.tsReceipt.Image = CType(resources.GetObject("tsReceipt.Image"), System.Drawing.Image)
        Me.tsReceipt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsReceipt.Name = "tsReceipt"
        Me.tsReceipt.Size = New System.Drawing.Size(94, 22)
        Me.tsReceipt.Text = "Print Receipt"
        '
        'tsWarehouseReceipt
        '
        Me.tsWarehouseReceipt.Enabled = False
        Me.tsWarehouseReceipt.Image = CType(resources.GetObject("tsWarehouseReceipt.Image"), System.Drawing.Image)
        Me.tsWarehouseReceipt.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsWarehouseReceipt.Name = "tsWarehouseReceipt"
        Me.tsWarehouseReceipt.Size = New System.Drawing.Size(128, 22)
        Me.tsWarehouseReceipt.Text = "Warehouse Receipt"
        Me.tsWarehouseReceipt.Visible = False
        '
        'tsReceiptLX300
        '
        Me.tsReceiptLX300.Image = CType(resources.GetObject("tsReceiptLX300.Image"), System.Drawing.Image)
        Me.tsReceiptLX300.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsReceiptLX300.Name = "tsReceiptLX300"
        Me.tsReceiptLX300.Size = New System.Drawing.Size(131, 22)
        Me.tsReceiptLX300.Text = "Print Receipt LX 300"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsDeletePayment
        '
        Me.tsDeletePayment.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsDeletePayment.Enabled = False
        Me.tsDeletePayment.Image = CType(resources.GetObject("tsDeletePayment.Image"), System.Drawing.Image)
        Me.tsDeletePayment.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsDeletePayment.Name = "tsDeletePayment"
        Me.tsDeletePayment.Size = New System.Drawing.Size(86, 22)
        Me.tsDeletePayment.Text = "Delete Receipt"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.btnSearch)
        Me.KryptonPanel1.Controls.Add(Me.pnlDate)
        Me.KryptonPanel1.Controls.Add(Me.txtSearch)
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Controls.Add(Me.dtpTo)
        Me.KryptonPanel1.Controls.Add(Me.dtpFrom)
        Me.KryptonPanel1.Controls.Add(Me.Label4)
        Me.KryptonPanel1.Controls.Add(Me.Label3)
        Me.KryptonPanel1.Controls.Add(Me.Label5)
        Me.KryptonPanel1.Controls.Add(Me.Label6)
        Me.KryptonPanel1.Controls.Add(Me.cboDate)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ButtonAlternate
        Me.KryptonPanel1.Size = New System.Drawing.Size(1001, 57)
        Me.KryptonPanel1.TabIndex = 22
        '
        'pnlDate
        '
        Me.pnlDate.BackColor = System.Drawing.Color.Transparent
        Me.pnlDate.Controls.Add(Me.Label7)
        Me.pnlDate.Controls.Add(Me.btnChangeDate)
        Me.pnlDate.Controls.Add(Me.dtpNewDate)
        Me.pnlDate.Location = New System.Drawing.Point(968, 12)
        Me.pnlDate.Name = "pnlDate"
        Me.pnlDate.Size = New System.Drawing.Size(272, 36)
        Me.pnlDate.TabIndex = 5
        Me.pnlDate.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Payment Date:"
        '
        'btnChangeDate
        '
        Me.btnChangeDate.Location = New System.Drawing.Point(225, 6)
        Me.btnChangeDate.Name = "btnChangeDate"
        Me.btnChangeDate.Size = New System.Drawing.Size(38, 23)
        Me.btnChangeDate.TabIndex = 1
        Me.btnChangeDate.Text = "OK"
        Me.btnChangeDate.UseVisualStyleBackColor = True
        '
        'dtpNewDate
        '
        Me.dtpNewDate.CustomFormat = "dd MMM yyyy"
        Me.dtpNewDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpNewDate.Location = New System.Drawing.Point(99, 7)
        Me.dtpNewDate.Name = "dtpNewDate"
        Me.dtpNewDate.Size = New System.Drawing.Size(110, 20)
        Me.dtpNewDate.TabIndex = 0
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(648, 28)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(223, 20)
        Me.txtSearch.TabIndex = 4
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(537, 9)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(81, 45)
        Me.btnRefresh.TabIndex = 3
        Me.btnRefresh.Text = "Search Date"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "dd MMM yyyy"
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(409, 21)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(107, 20)
        Me.dtpTo.TabIndex = 2
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "dd MMM yyyy"
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(240, 21)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(128, 20)
        Me.dtpFrom.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(645, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(226, 15)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Search By AWB/BL/Inv.No/ Client Name:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(379, 24)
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
        Me.Label5.Location = New System.Drawing.Point(195, 23)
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
        Me.Label6.Location = New System.Drawing.Point(5, 21)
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
        Me.cboDate.Location = New System.Drawing.Point(54, 21)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(135, 21)
        Me.cboDate.TabIndex = 0
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsLblNumber})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 593)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1001, 22)
        Me.StatusStrip1.TabIndex = 24
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tsLblNumber
        '
        Me.tsLblNumber.Name = "tsLblNumber"
        Me.tsLblNumber.Size = New System.Drawing.Size(13, 17)
        Me.tsLblNumber.Text = "0"
        '
        'lvInvoiceList
        '
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn12)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn11)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn1)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn6)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn2)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn4)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn5)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn7)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn10)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn9)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn13)
        Me.lvInvoiceList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvInvoiceList.CellEditUseWholeCell = False
        Me.lvInvoiceList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn12, Me.OlvColumn11, Me.OlvColumn1, Me.OlvColumn6, Me.OlvColumn2, Me.OlvColumn4, Me.OlvColumn5, Me.OlvColumn7, Me.OlvColumn10, Me.OlvColumn9, Me.OlvColumn13})
        Me.lvInvoiceList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvInvoiceList.FullRowSelect = True
        Me.lvInvoiceList.GridLines = True
        Me.lvInvoiceList.HideSelection = False
        Me.lvInvoiceList.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvInvoiceList.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvInvoiceList.Location = New System.Drawing.Point(0, 85)
        Me.lvInvoiceList.MultiSelect = False
        Me.lvInvoiceList.Name = "lvInvoiceList"
        Me.lvInvoiceList.ShowGroups = False
        Me.lvInvoiceList.Size = New System.Drawing.Size(1001, 505)
        Me.lvInvoiceList.TabIndex = 75
        Me.lvInvoiceList.UseCompatibleStateImageBehavior = False
        Me.lvInvoiceList.View = System.Windows.Forms.View.Details
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "datepaid"
        Me.OlvColumn12.AspectToStringFormat = "{0:dd . MMM . yyyy}"
        Me.OlvColumn12.Text = "Date Paid"
        Me.OlvColumn12.Width = 120
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "Currency.currencysymbol"
        Me.OlvColumn11.Text = "Currency"
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "Client.name"
        Me.OlvColumn1.Text = "Client Name"
        Me.OlvColumn1.Width = 200
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "invoice.norrarix.billoflading"
        Me.OlvColumn6.Text = "Bill of Lading"
        Me.OlvColumn6.Width = 150
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "invoice.invoicenumber"
        Me.OlvColumn2.Text = "Invoice number"
        Me.OlvColumn2.Width = 100
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "invoice.invoiceamount"
        Me.OlvColumn4.Text = "Inv. Amt"
        Me.OlvColumn4.Width = 89
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "invoice.amoundue"
        Me.OlvColumn5.Text = "Amount Due"
        Me.OlvColumn5.Width = 89
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "WithHoldingTax"
        Me.OlvColumn7.AspectToStringFormat = ""
        Me.OlvColumn7.Text = "WHTax"
        Me.OlvColumn7.Width = 100
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "Receiptnumber"
        Me.OlvColumn10.Text = "Receipt Number"
        Me.OlvColumn10.Width = 120
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "amountpaid"
        Me.OlvColumn9.AspectToStringFormat = ""
        Me.OlvColumn9.Text = "Amount Paid"
        Me.OlvColumn9.Width = 150
        '
        'OlvColumn13
        '
        Me.OlvColumn13.AspectName = "paymentmode"
        Me.OlvColumn13.Text = "Payment Mode"
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(877, 9)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(81, 45)
        Me.btnSearch.TabIndex = 6
        Me.btnSearch.Text = "Search Item"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'UIPaymentList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1001, 615)
        Me.Controls.Add(Me.lvInvoiceList)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "UIPaymentList"
        Me.Text = "Receipt List"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.pnlDate.ResumeLayout(False)
        Me.pnlDate.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.lvInvoiceList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents PrintReceiptToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents tsAcceptPayment As ToolStripButton
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents txtSearch As TextBox
    Friend WithEvents btnRefresh As Button
    Friend WithEvents dtpTo As DateTimePicker
    Friend WithEvents dtpFrom As DateTimePicker
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents tsLblNumber As ToolStripStatusLabel
    Friend WithEvents tsReceipt As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsReceiptLX300 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsDeletePayment As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlDate As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnChangeDate As System.Windows.Forms.Button
    Friend WithEvents dtpNewDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents tsEditPaymentDate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsWarehouseReceipt As ToolStripButton
    Friend WithEvents lvInvoiceList As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn11 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn12 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn10 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn9 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn13 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn6 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents btnSearch As Button
End Class
