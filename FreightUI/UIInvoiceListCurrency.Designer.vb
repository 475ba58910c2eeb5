<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIInvoiceListCurrency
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIInvoiceListCurrency))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsAddBill = New System.Windows.Forms.ToolStripButton()
        Me.tsEditBill = New System.Windows.Forms.ToolStripButton()
        Me.tsReceivePayment = New System.Windows.Forms.ToolStripButton()
        Me.tsPrintInvoice = New System.Windows.Forms.ToolStripButton()
        Me.tsInvoiceNoRate = New System.Windows.Forms.ToolStripButton()
        Me.tsInvoicePayments = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnDeleteInvoice = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsPrintInvoiceNoQty = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnBulkTransport = New System.Windows.Forms.ToolStripButton()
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
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.lvInvoices = New System.Windows.Forms.ListView()
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsPrintDetailedInvoice = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsInvoicePayments = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsDeleteInvoice = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.lvInvoiceList = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn2 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn3 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn1 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn4 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn5 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn6 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn11 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn7 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn8 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn9 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn10 = New BrightIdeasSoftware.OLVColumn()
        Me.lvInvSummary = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn12 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn15 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn16 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn17 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn18 = New BrightIdeasSoftware.OLVColumn()
        Me.ToolStrip1.SuspendLayout()
        Me.pnlCurrency.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.lvInvoiceList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvInvSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsAddBill, Me.tsEditBill, Me.tsReceivePayment, Me.tsPrintInvoice, Me.tsInvoiceNoRate, Me.tsInvoicePayments, Me.tsBtnDeleteInvoice, Me.ToolStripSeparator1, Me.tsPrintInvoiceNoQty, Me.ToolStripSeparator2, Me.btnBulkTransport})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 66)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(993, 25)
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
        'tsInvoiceNoRate
        '
        Me.tsInvoiceNoRate.Enabled = False
        Me.tsInvoiceNoRate.Image = CType(resources.GetObject("tsInvoiceNoRate.Image"), System.Drawing.Image)
        Me.tsInvoiceNoRate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsInvoiceNoRate.Name = "tsInvoiceNoRate"
        Me.tsInvoiceNoRate.Size = New System.Drawing.Size(146, 22)
        Me.tsInvoiceNoRate.Text = "Print Invoice (No Rate)"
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
        'tsPrintInvoiceNoQty
        '
        Me.tsPrintInvoiceNoQty.Enabled = False
        Me.tsPrintInvoiceNoQty.Image = CType(resources.GetObject("tsPrintInvoiceNoQty.Image"), System.Drawing.Image)
        Me.tsPrintInvoiceNoQty.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsPrintInvoiceNoQty.Name = "tsPrintInvoiceNoQty"
        Me.tsPrintInvoiceNoQty.Size = New System.Drawing.Size(145, 22)
        Me.tsPrintInvoiceNoQty.Text = "Print Invoice (No Qty.)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'btnBulkTransport
        '
        Me.btnBulkTransport.Image = CType(resources.GetObject("btnBulkTransport.Image"), System.Drawing.Image)
        Me.btnBulkTransport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnBulkTransport.Name = "btnBulkTransport"
        Me.btnBulkTransport.Size = New System.Drawing.Size(102, 22)
        Me.btnBulkTransport.Text = "Bulk Transport"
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
        Me.KryptonPanel1.PanelBackStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(993, 66)
        Me.KryptonPanel1.TabIndex = 18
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
        'worker
        '
        Me.worker.Interval = 2000
        '
        'lvInvoices
        '
        Me.lvInvoices.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvInvoices.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader10, Me.ColumnHeader7, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader4, Me.ColumnHeader9, Me.ColumnHeader8})
        Me.lvInvoices.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvInvoices.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvInvoices.FullRowSelect = True
        Me.lvInvoices.GridLines = True
        Me.lvInvoices.HideSelection = False
        Me.lvInvoices.Location = New System.Drawing.Point(0, 94)
        Me.lvInvoices.MultiSelect = False
        Me.lvInvoices.Name = "lvInvoices"
        Me.lvInvoices.Size = New System.Drawing.Size(993, 95)
        Me.lvInvoices.TabIndex = 9
        Me.lvInvoices.UseCompatibleStateImageBehavior = False
        Me.lvInvoices.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Currency"
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Type"
        Me.ColumnHeader7.Width = 79
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Invoice Number"
        Me.ColumnHeader1.Width = 97
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Client Name"
        Me.ColumnHeader2.Width = 135
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "B / L"
        Me.ColumnHeader3.Width = 158
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Invoice Date"
        Me.ColumnHeader5.Width = 78
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Invoice Charge"
        Me.ColumnHeader6.Width = 104
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Amount Paid"
        Me.ColumnHeader4.Width = 82
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Discount"
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Amount Due"
        Me.ColumnHeader8.Width = 76
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditToolStripMenuItem, Me.cmsPrintDetailedInvoice, Me.cmsInvoicePayments, Me.cmsDeleteInvoice})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(187, 92)
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(186, 22)
        Me.EditToolStripMenuItem.Text = "Invoice Details"
        '
        'cmsPrintDetailedInvoice
        '
        Me.cmsPrintDetailedInvoice.Name = "cmsPrintDetailedInvoice"
        Me.cmsPrintDetailedInvoice.Size = New System.Drawing.Size(186, 22)
        Me.cmsPrintDetailedInvoice.Text = "&Print Detailed Invoice"
        '
        'cmsInvoicePayments
        '
        Me.cmsInvoicePayments.Name = "cmsInvoicePayments"
        Me.cmsInvoicePayments.Size = New System.Drawing.Size(186, 22)
        Me.cmsInvoicePayments.Text = "Invoice Payments"
        '
        'cmsDeleteInvoice
        '
        Me.cmsDeleteInvoice.Name = "cmsDeleteInvoice"
        Me.cmsDeleteInvoice.Size = New System.Drawing.Size(186, 22)
        Me.cmsDeleteInvoice.Text = "De&lete"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 495)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(993, 22)
        Me.StatusStrip1.TabIndex = 20
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lvInvoiceList
        '
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn2)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn3)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn1)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn4)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn5)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn6)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn11)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn7)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn8)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn9)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn10)
        Me.lvInvoiceList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvInvoiceList.CellEditUseWholeCell = False
        Me.lvInvoiceList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn2, Me.OlvColumn3, Me.OlvColumn1, Me.OlvColumn4, Me.OlvColumn5, Me.OlvColumn6, Me.OlvColumn11, Me.OlvColumn7, Me.OlvColumn8, Me.OlvColumn9, Me.OlvColumn10})
        Me.lvInvoiceList.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvInvoiceList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvInvoiceList.FullRowSelect = True
        Me.lvInvoiceList.GridLines = True
        Me.lvInvoiceList.HideSelection = False
        Me.lvInvoiceList.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvInvoiceList.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvInvoiceList.Location = New System.Drawing.Point(0, 243)
        Me.lvInvoiceList.Name = "lvInvoiceList"
        Me.lvInvoiceList.Size = New System.Drawing.Size(993, 154)
        Me.lvInvoiceList.SortGroupItemsByPrimaryColumn = False
        Me.lvInvoiceList.TabIndex = 127
        Me.lvInvoiceList.UseCompatibleStateImageBehavior = False
        Me.lvInvoiceList.View = System.Windows.Forms.View.Details
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "Currency.currencysymbol"
        Me.OlvColumn2.Text = "Currency"
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "invoicedate"
        Me.OlvColumn3.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn3.Text = "Date"
        Me.OlvColumn3.Width = 100
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "invoicenumber"
        Me.OlvColumn1.Text = "Invoice Number"
        Me.OlvColumn1.Width = 100
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "client.name"
        Me.OlvColumn4.Text = "Client Name"
        Me.OlvColumn4.Width = 189
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "norrarix.billoflading"
        Me.OlvColumn5.Text = "Document #"
        Me.OlvColumn5.Width = 100
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "invoiceamount"
        Me.OlvColumn6.AspectToStringFormat = "{0:N}"
        Me.OlvColumn6.Text = " Invoice Amount"
        Me.OlvColumn6.Width = 100
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "Credit.amountpaid"
        Me.OlvColumn11.AspectToStringFormat = "{0:N}"
        Me.OlvColumn11.Text = "Credit"
        Me.OlvColumn11.Width = 100
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "totalamountpaid"
        Me.OlvColumn7.AspectToStringFormat = "{0:N}"
        Me.OlvColumn7.Text = "Paid"
        Me.OlvColumn7.Width = 100
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "Discount1"
        Me.OlvColumn8.Text = "Discount"
        Me.OlvColumn8.Width = 100
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "TotalAmountDue"
        Me.OlvColumn9.AspectToStringFormat = "{0:N}"
        Me.OlvColumn9.Text = "Amount Due"
        Me.OlvColumn9.Width = 100
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "invoicestatus"
        Me.OlvColumn10.Text = "Invoice Status"
        Me.OlvColumn10.Width = 200
        '
        'lvInvSummary
        '
        Me.lvInvSummary.AllColumns.Add(Me.OlvColumn12)
        Me.lvInvSummary.AllColumns.Add(Me.OlvColumn15)
        Me.lvInvSummary.AllColumns.Add(Me.OlvColumn16)
        Me.lvInvSummary.AllColumns.Add(Me.OlvColumn17)
        Me.lvInvSummary.AllColumns.Add(Me.OlvColumn18)
        Me.lvInvSummary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvInvSummary.CellEditUseWholeCell = False
        Me.lvInvSummary.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn12, Me.OlvColumn15, Me.OlvColumn16, Me.OlvColumn17, Me.OlvColumn18})
        Me.lvInvSummary.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvInvSummary.FullRowSelect = True
        Me.lvInvSummary.GridLines = True
        Me.lvInvSummary.HideSelection = False
        Me.lvInvSummary.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvInvSummary.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvInvSummary.Location = New System.Drawing.Point(3, 403)
        Me.lvInvSummary.Name = "lvInvSummary"
        Me.lvInvSummary.ShowGroups = False
        Me.lvInvSummary.Size = New System.Drawing.Size(990, 109)
        Me.lvInvSummary.TabIndex = 128
        Me.lvInvSummary.UseCompatibleStateImageBehavior = False
        Me.lvInvSummary.View = System.Windows.Forms.View.Details
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "Currency.currencysymbol"
        Me.OlvColumn12.Text = "Currency"
        Me.OlvColumn12.Width = 171
        '
        'OlvColumn15
        '
        Me.OlvColumn15.AspectName = "invoiceamount"
        Me.OlvColumn15.AspectToStringFormat = "{0:N}"
        Me.OlvColumn15.Text = "Total Inv. Amt"
        Me.OlvColumn15.Width = 200
        '
        'OlvColumn16
        '
        Me.OlvColumn16.AspectName = "amoundue"
        Me.OlvColumn16.AspectToStringFormat = "{0:N}"
        Me.OlvColumn16.Text = "Total Amount Due"
        Me.OlvColumn16.Width = 149
        '
        'OlvColumn17
        '
        Me.OlvColumn17.AspectName = "totalamountpaid"
        Me.OlvColumn17.AspectToStringFormat = "{0:N}"
        Me.OlvColumn17.Text = "Total Amount Paid"
        Me.OlvColumn17.Width = 173
        '
        'OlvColumn18
        '
        Me.OlvColumn18.AspectName = "Discount"
        Me.OlvColumn18.AspectToStringFormat = "{0:N}"
        Me.OlvColumn18.Text = "Total Discount"
        Me.OlvColumn18.Width = 116
        '
        'UIInvoiceListCurrency
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(993, 517)
        Me.Controls.Add(Me.lvInvSummary)
        Me.Controls.Add(Me.lvInvoiceList)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.lvInvoices)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Name = "UIInvoiceListCurrency"
        Me.Text = "Customer Multicurrency Invoice List"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.pnlCurrency.ResumeLayout(False)
        Me.pnlCurrency.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.lvInvoiceList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvInvSummary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsAddBill As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsEditBill As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsReceivePayment As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsBtnDeleteInvoice As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsPrintInvoice As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsInvoicePayments As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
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
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents lvInvoices As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsPrintDetailedInvoice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsInvoicePayments As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsDeleteInvoice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents tsInvoiceNoRate As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsPrintInvoiceNoQty As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnBulkTransport As System.Windows.Forms.ToolStripButton
    Friend WithEvents lvInvoiceList As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn6 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn11 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn8 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn9 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn10 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lvInvSummary As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn12 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn15 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn16 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn17 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn18 As BrightIdeasSoftware.OLVColumn
End Class
