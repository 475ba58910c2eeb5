<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIEnterPurchaseOrder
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
        Me.txtTotalOrderAmount = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblTotalOrder = New System.Windows.Forms.Label()
        Me.gbxOrderDetails = New System.Windows.Forms.GroupBox()
        Me.btnSuppliers = New Stimulsoft.Controls.StiButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cboRequests = New Stimulsoft.Controls.StiComboBox()
        Me.dgvOrderDetails = New System.Windows.Forms.DataGridView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.lblDescription = New System.Windows.Forms.Label()
        Me.txtInvoiceNumber = New System.Windows.Forms.TextBox()
        Me.cboOrderType = New Stimulsoft.Controls.StiComboBox()
        Me.dtpPayByDate = New System.Windows.Forms.DateTimePicker()
        Me.lblInvNo = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dtpTransactionDate = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboSupplier = New Stimulsoft.Controls.StiComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnRemoveItem = New System.Windows.Forms.Button()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.pnlTax = New System.Windows.Forms.Panel()
        Me.lblLevyAmt = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboTaxTable = New Stimulsoft.Controls.StiComboBox()
        Me.lblTaxAmt = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblOrderAmt = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lvPurchaseOrders = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn8 = CType(New BrightIdeasSoftware.OLVColumn(),BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn9 = CType(New BrightIdeasSoftware.OLVColumn(),BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(),BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(),BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn10 = CType(New BrightIdeasSoftware.OLVColumn(),BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(),BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(),BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(),BrightIdeasSoftware.OLVColumn)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtOrderDiscount = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnDeliveryTerm = New Stimulsoft.Controls.StiButton()
        Me.cboPaymentTerms = New Stimulsoft.Controls.StiComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnPaymentTerms = New Stimulsoft.Controls.StiButton()
        Me.cboDeliveryTerms = New Stimulsoft.Controls.StiComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lnkTaxDetails = New System.Windows.Forms.LinkLabel()
        Me.btnCancelExpense = New Stimulsoft.Controls.StiButton()
        Me.btnFinalOK = New Stimulsoft.Controls.StiButton()
        Me.lnkItems = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.cboDescription = New ItemComboBoxColumn()
        Me.txtUOM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtCostPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtChargeAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dtpDateNeededBy = New ComponentFactory.Krypton.Toolkit.KryptonDataGridViewDateTimePickerColumn()
        Me.txtStatus = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtOrderID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vChargeID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtUOMID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtOrderDetailID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.chkbxApprove = New System.Windows.Forms.CheckBox()
        Me.gbxOrderDetails.SuspendLayout()
        CType(Me.dgvOrderDetails,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlTax.SuspendLayout
        CType(Me.lvPurchaseOrders,System.ComponentModel.ISupportInitialize).BeginInit
        Me.ContextMenuStrip1.SuspendLayout
        Me.Panel1.SuspendLayout
        Me.SuspendLayout
        '
        'txtTotalOrderAmount
        '
        Me.txtTotalOrderAmount.BackColor = System.Drawing.Color.White
        Me.txtTotalOrderAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtTotalOrderAmount.Location = New System.Drawing.Point(308, 55)
        Me.txtTotalOrderAmount.Name = "txtTotalOrderAmount"
        Me.txtTotalOrderAmount.ReadOnly = true
        Me.txtTotalOrderAmount.Size = New System.Drawing.Size(129, 21)
        Me.txtTotalOrderAmount.TabIndex = 105
        Me.txtTotalOrderAmount.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = true
        Me.Label14.Location = New System.Drawing.Point(236, 59)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(66, 13)
        Me.Label14.TabIndex = 104
        Me.Label14.Text = "Grand Total:"
        '
        'lblTotalOrder
        '
        Me.lblTotalOrder.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblTotalOrder.Location = New System.Drawing.Point(864, 249)
        Me.lblTotalOrder.Name = "lblTotalOrder"
        Me.lblTotalOrder.Size = New System.Drawing.Size(141, 22)
        Me.lblTotalOrder.TabIndex = 100
        Me.lblTotalOrder.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'gbxOrderDetails
        '
        Me.gbxOrderDetails.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.gbxOrderDetails.Controls.Add(Me.btnSuppliers)
        Me.gbxOrderDetails.Controls.Add(Me.chkbxApprove)
        Me.gbxOrderDetails.Controls.Add(Me.Label9)
        Me.gbxOrderDetails.Controls.Add(Me.cboRequests)
        Me.gbxOrderDetails.Controls.Add(Me.dgvOrderDetails)
        Me.gbxOrderDetails.Controls.Add(Me.Label2)
        Me.gbxOrderDetails.Controls.Add(Me.txtDescription)
        Me.gbxOrderDetails.Controls.Add(Me.lblDescription)
        Me.gbxOrderDetails.Controls.Add(Me.txtInvoiceNumber)
        Me.gbxOrderDetails.Controls.Add(Me.cboOrderType)
        Me.gbxOrderDetails.Controls.Add(Me.dtpPayByDate)
        Me.gbxOrderDetails.Controls.Add(Me.lblInvNo)
        Me.gbxOrderDetails.Controls.Add(Me.Label5)
        Me.gbxOrderDetails.Controls.Add(Me.dtpTransactionDate)
        Me.gbxOrderDetails.Controls.Add(Me.Label8)
        Me.gbxOrderDetails.Controls.Add(Me.cboSupplier)
        Me.gbxOrderDetails.Controls.Add(Me.Label4)
        Me.gbxOrderDetails.Enabled = false
        Me.gbxOrderDetails.Location = New System.Drawing.Point(129, 216)
        Me.gbxOrderDetails.Name = "gbxOrderDetails"
        Me.gbxOrderDetails.Size = New System.Drawing.Size(977, 284)
        Me.gbxOrderDetails.TabIndex = 108
        Me.gbxOrderDetails.TabStop = false
        Me.gbxOrderDetails.Text = "Order Details"
        '
        'btnSuppliers
        '
        Me.btnSuppliers.BackColor = System.Drawing.Color.Transparent
        Me.btnSuppliers.Image = Nothing
        Me.btnSuppliers.Location = New System.Drawing.Point(394, 68)
        Me.btnSuppliers.Name = "btnSuppliers"
        Me.btnSuppliers.Size = New System.Drawing.Size(26, 24)
        Me.btnSuppliers.TabIndex = 138
        Me.btnSuppliers.Text = "+"
        Me.btnSuppliers.UseVisualStyleBackColor = true
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Green
        Me.Label9.Location = New System.Drawing.Point(6, 14)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(150, 13)
        Me.Label9.TabIndex = 134
        Me.Label9.Text = "Select Request Ref. No.:"
        Me.Label9.Visible = false
        '
        'cboRequests
        '
        Me.cboRequests.FormattingEnabled = true
        Me.cboRequests.Items.AddRange(New Object() {"STANDARD PO", "CONTRACT PO", "BLANKET PO", "PLANNED PO"})
        Me.cboRequests.Location = New System.Drawing.Point(9, 30)
        Me.cboRequests.Name = "cboRequests"
        Me.cboRequests.Size = New System.Drawing.Size(408, 21)
        Me.cboRequests.TabIndex = 133
        Me.cboRequests.Visible = false
        '
        'dgvOrderDetails
        '
        Me.dgvOrderDetails.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.dgvOrderDetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvOrderDetails.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cboDescription, Me.txtUOM, Me.txtQty, Me.txtCostPrice, Me.txtChargeAmount, Me.dtpDateNeededBy, Me.txtStatus, Me.txtOrderID, Me.vChargeID, Me.txtUOMID, Me.txtOrderDetailID})
        Me.dgvOrderDetails.Location = New System.Drawing.Point(6, 146)
        Me.dgvOrderDetails.Name = "dgvOrderDetails"
        Me.dgvOrderDetails.Size = New System.Drawing.Size(969, 126)
        Me.dgvOrderDetails.TabIndex = 132
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Location = New System.Drawing.Point(591, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 13)
        Me.Label2.TabIndex = 100
        Me.Label2.Text = "P. O . Type:"
        '
        'txtDescription
        '
        Me.txtDescription.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.txtDescription.Location = New System.Drawing.Point(439, 74)
        Me.txtDescription.MaxLength = 400
        Me.txtDescription.Multiline = true
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescription.Size = New System.Drawing.Size(362, 54)
        Me.txtDescription.TabIndex = 0
        '
        'lblDescription
        '
        Me.lblDescription.AutoSize = true
        Me.lblDescription.Location = New System.Drawing.Point(438, 58)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(90, 13)
        Me.lblDescription.TabIndex = 31
        Me.lblDescription.Text = "P. O. Description:"
        '
        'txtInvoiceNumber
        '
        Me.txtInvoiceNumber.Location = New System.Drawing.Point(490, 29)
        Me.txtInvoiceNumber.Name = "txtInvoiceNumber"
        Me.txtInvoiceNumber.Size = New System.Drawing.Size(92, 20)
        Me.txtInvoiceNumber.TabIndex = 71
        '
        'cboOrderType
        '
        Me.cboOrderType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOrderType.FormattingEnabled = true
        Me.cboOrderType.Items.AddRange(New Object() {"STANDARD PO", "CONTRACT PO", "BLANKET PO", "PLANNED PO"})
        Me.cboOrderType.Location = New System.Drawing.Point(661, 26)
        Me.cboOrderType.Name = "cboOrderType"
        Me.cboOrderType.Size = New System.Drawing.Size(140, 21)
        Me.cboOrderType.TabIndex = 99
        '
        'dtpPayByDate
        '
        Me.dtpPayByDate.CustomFormat = "dd / MM / yyyy"
        Me.dtpPayByDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPayByDate.Location = New System.Drawing.Point(278, 108)
        Me.dtpPayByDate.Name = "dtpPayByDate"
        Me.dtpPayByDate.Size = New System.Drawing.Size(139, 20)
        Me.dtpPayByDate.TabIndex = 86
        Me.dtpPayByDate.Visible = false
        '
        'lblInvNo
        '
        Me.lblInvNo.AutoSize = true
        Me.lblInvNo.Location = New System.Drawing.Point(436, 29)
        Me.lblInvNo.Name = "lblInvNo"
        Me.lblInvNo.Size = New System.Drawing.Size(48, 13)
        Me.lblInvNo.TabIndex = 75
        Me.lblInvNo.Text = "P. O No:"
        '
        'Label5
        '
        Me.Label5.AutoSize = true
        Me.Label5.Location = New System.Drawing.Point(208, 108)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 13)
        Me.Label5.TabIndex = 85
        Me.Label5.Text = "Pay By Date:"
        Me.Label5.Visible = false
        '
        'dtpTransactionDate
        '
        Me.dtpTransactionDate.CustomFormat = "dd / MM / yyyy"
        Me.dtpTransactionDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTransactionDate.Location = New System.Drawing.Point(86, 108)
        Me.dtpTransactionDate.Name = "dtpTransactionDate"
        Me.dtpTransactionDate.Size = New System.Drawing.Size(109, 20)
        Me.dtpTransactionDate.TabIndex = 86
        '
        'Label8
        '
        Me.Label8.AutoSize = true
        Me.Label8.Location = New System.Drawing.Point(20, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 13)
        Me.Label8.TabIndex = 85
        Me.Label8.Text = "P. O. Date:"
        '
        'cboSupplier
        '
        Me.cboSupplier.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSupplier.FormattingEnabled = true
        Me.cboSupplier.Location = New System.Drawing.Point(62, 71)
        Me.cboSupplier.Name = "cboSupplier"
        Me.cboSupplier.Size = New System.Drawing.Size(326, 21)
        Me.cboSupplier.Sorted = true
        Me.cboSupplier.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.Location = New System.Drawing.Point(10, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Supplier:"
        '
        'btnRemoveItem
        '
        Me.btnRemoveItem.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.btnRemoveItem.Enabled = false
        Me.btnRemoveItem.Location = New System.Drawing.Point(2, 456)
        Me.btnRemoveItem.Name = "btnRemoveItem"
        Me.btnRemoveItem.Size = New System.Drawing.Size(118, 32)
        Me.btnRemoveItem.TabIndex = 93
        Me.btnRemoveItem.Text = "Remove Item"
        Me.btnRemoveItem.UseVisualStyleBackColor = true
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnAdd.Image = Nothing
        Me.btnAdd.Location = New System.Drawing.Point(2, 221)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(121, 66)
        Me.btnAdd.TabIndex = 76
        Me.btnAdd.Text = "&New Order"
        Me.btnAdd.UseVisualStyleBackColor = true
        '
        'pnlTax
        '
        Me.pnlTax.Controls.Add(Me.lblLevyAmt)
        Me.pnlTax.Controls.Add(Me.KryptonLabel4)
        Me.pnlTax.Controls.Add(Me.KryptonLabel7)
        Me.pnlTax.Controls.Add(Me.cboTaxTable)
        Me.pnlTax.Controls.Add(Me.lblTaxAmt)
        Me.pnlTax.Controls.Add(Me.KryptonLabel3)
        Me.pnlTax.Controls.Add(Me.lblOrderAmt)
        Me.pnlTax.Controls.Add(Me.KryptonLabel1)
        Me.pnlTax.Location = New System.Drawing.Point(6, 8)
        Me.pnlTax.Name = "pnlTax"
        Me.pnlTax.Size = New System.Drawing.Size(666, 28)
        Me.pnlTax.TabIndex = 78
        '
        'lblLevyAmt
        '
        Me.lblLevyAmt.Location = New System.Drawing.Point(605, 2)
        Me.lblLevyAmt.Name = "lblLevyAmt"
        Me.lblLevyAmt.Size = New System.Drawing.Size(17, 20)
        Me.lblLevyAmt.TabIndex = 102
        Me.lblLevyAmt.Values.Text = "0"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(562, 2)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(37, 20)
        Me.KryptonLabel4.TabIndex = 103
        Me.KryptonLabel4.Values.Text = "Levy:"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(186, 4)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(64, 20)
        Me.KryptonLabel7.TabIndex = 101
        Me.KryptonLabel7.Values.Text = "Tax Table:"
        '
        'cboTaxTable
        '
        Me.cboTaxTable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTaxTable.FormattingEnabled = true
        Me.cboTaxTable.Location = New System.Drawing.Point(257, 4)
        Me.cboTaxTable.Name = "cboTaxTable"
        Me.cboTaxTable.Size = New System.Drawing.Size(132, 21)
        Me.cboTaxTable.TabIndex = 100
        '
        'lblTaxAmt
        '
        Me.lblTaxAmt.Location = New System.Drawing.Point(475, 2)
        Me.lblTaxAmt.Name = "lblTaxAmt"
        Me.lblTaxAmt.Size = New System.Drawing.Size(17, 20)
        Me.lblTaxAmt.TabIndex = 0
        Me.lblTaxAmt.Values.Text = "0"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(393, 4)
        Me.KryptonLabel3.Margin = New System.Windows.Forms.Padding(2)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(79, 20)
        Me.KryptonLabel3.TabIndex = 0
        Me.KryptonLabel3.Values.Text = "Tax Amount:"
        '
        'lblOrderAmt
        '
        Me.lblOrderAmt.Location = New System.Drawing.Point(98, 3)
        Me.lblOrderAmt.Name = "lblOrderAmt"
        Me.lblOrderAmt.Size = New System.Drawing.Size(17, 20)
        Me.lblOrderAmt.TabIndex = 0
        Me.lblOrderAmt.Values.Text = "0"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(4, 3)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(88, 20)
        Me.KryptonLabel1.TabIndex = 0
        Me.KryptonLabel1.Values.Text = "Total Amount:"
        '
        'lvPurchaseOrders
        '
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn8)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn9)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn4)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn5)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn10)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn1)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn2)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn3)
        Me.lvPurchaseOrders.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lvPurchaseOrders.CellEditUseWholeCell = false
        Me.lvPurchaseOrders.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn8, Me.OlvColumn9, Me.OlvColumn4, Me.OlvColumn5, Me.OlvColumn10, Me.OlvColumn1, Me.OlvColumn2, Me.OlvColumn3})
        Me.lvPurchaseOrders.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvPurchaseOrders.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvPurchaseOrders.FullRowSelect = true
        Me.lvPurchaseOrders.GridLines = true
        Me.lvPurchaseOrders.HideSelection = false
        Me.lvPurchaseOrders.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvPurchaseOrders.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvPurchaseOrders.Location = New System.Drawing.Point(2, 4)
        Me.lvPurchaseOrders.Name = "lvPurchaseOrders"
        Me.lvPurchaseOrders.ShowGroups = false
        Me.lvPurchaseOrders.Size = New System.Drawing.Size(1104, 206)
        Me.lvPurchaseOrders.TabIndex = 111
        Me.lvPurchaseOrders.UseCompatibleStateImageBehavior = false
        Me.lvPurchaseOrders.View = System.Windows.Forms.View.Details
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "BillDate"
        Me.OlvColumn8.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn8.Text = "Order Date"
        Me.OlvColumn8.Width = 90
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "BillInvoicenumber"
        Me.OlvColumn9.Text = "P. O. Number"
        Me.OlvColumn9.Width = 100
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "PurchaseOrderType"
        Me.OlvColumn4.Text = "P. O. Type"
        Me.OlvColumn4.Width = 130
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "Billdescription"
        Me.OlvColumn5.Text = "Order Description"
        Me.OlvColumn5.Width = 150
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "Supplier.name"
        Me.OlvColumn10.Text = "Supplier"
        Me.OlvColumn10.Width = 294
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "Billamount"
        Me.OlvColumn1.Text = "Total Amt"
        Me.OlvColumn1.Width = 75
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "BillTotalPaid"
        Me.OlvColumn2.Text = "Total Paid"
        Me.OlvColumn2.Width = 76
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "AmountDue"
        Me.OlvColumn3.Text = "Amount Due"
        Me.OlvColumn3.Width = 85
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteOrderToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(141, 26)
        '
        'DeleteOrderToolStripMenuItem
        '
        Me.DeleteOrderToolStripMenuItem.Name = "DeleteOrderToolStripMenuItem"
        Me.DeleteOrderToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.DeleteOrderToolStripMenuItem.Text = "Delete Order"
        '
        'txtOrderDiscount
        '
        Me.txtOrderDiscount.BackColor = System.Drawing.Color.White
        Me.txtOrderDiscount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtOrderDiscount.Location = New System.Drawing.Point(109, 55)
        Me.txtOrderDiscount.Name = "txtOrderDiscount"
        Me.txtOrderDiscount.Size = New System.Drawing.Size(113, 21)
        Me.txtOrderDiscount.TabIndex = 134
        Me.txtOrderDiscount.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Location = New System.Drawing.Point(7, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 13)
        Me.Label3.TabIndex = 133
        Me.Label3.Text = "Discount Amount:"
        '
        'btnDeliveryTerm
        '
        Me.btnDeliveryTerm.BackColor = System.Drawing.Color.Transparent
        Me.btnDeliveryTerm.Image = Nothing
        Me.btnDeliveryTerm.Location = New System.Drawing.Point(925, 15)
        Me.btnDeliveryTerm.Name = "btnDeliveryTerm"
        Me.btnDeliveryTerm.Size = New System.Drawing.Size(26, 24)
        Me.btnDeliveryTerm.TabIndex = 137
        Me.btnDeliveryTerm.Text = "+"
        Me.btnDeliveryTerm.UseVisualStyleBackColor = true
        Me.btnDeliveryTerm.Visible = false
        '
        'cboPaymentTerms
        '
        Me.cboPaymentTerms.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPaymentTerms.FormattingEnabled = true
        Me.cboPaymentTerms.Location = New System.Drawing.Point(758, 55)
        Me.cboPaymentTerms.Name = "cboPaymentTerms"
        Me.cboPaymentTerms.Size = New System.Drawing.Size(161, 21)
        Me.cboPaymentTerms.Sorted = true
        Me.cboPaymentTerms.TabIndex = 135
        Me.cboPaymentTerms.Visible = false
        '
        'Label6
        '
        Me.Label6.AutoSize = true
        Me.Label6.Location = New System.Drawing.Point(672, 57)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(83, 13)
        Me.Label6.TabIndex = 136
        Me.Label6.Text = "Payment Terms:"
        Me.Label6.Visible = false
        '
        'btnPaymentTerms
        '
        Me.btnPaymentTerms.BackColor = System.Drawing.Color.Transparent
        Me.btnPaymentTerms.Image = Nothing
        Me.btnPaymentTerms.Location = New System.Drawing.Point(925, 55)
        Me.btnPaymentTerms.Name = "btnPaymentTerms"
        Me.btnPaymentTerms.Size = New System.Drawing.Size(26, 24)
        Me.btnPaymentTerms.TabIndex = 140
        Me.btnPaymentTerms.Text = "+"
        Me.btnPaymentTerms.UseVisualStyleBackColor = true
        Me.btnPaymentTerms.Visible = false
        '
        'cboDeliveryTerms
        '
        Me.cboDeliveryTerms.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDeliveryTerms.FormattingEnabled = true
        Me.cboDeliveryTerms.Location = New System.Drawing.Point(758, 15)
        Me.cboDeliveryTerms.Name = "cboDeliveryTerms"
        Me.cboDeliveryTerms.Size = New System.Drawing.Size(161, 21)
        Me.cboDeliveryTerms.Sorted = true
        Me.cboDeliveryTerms.TabIndex = 138
        Me.cboDeliveryTerms.Visible = false
        '
        'Label7
        '
        Me.Label7.AutoSize = true
        Me.Label7.Location = New System.Drawing.Point(678, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 13)
        Me.Label7.TabIndex = 139
        Me.Label7.Text = "Delivery Terms:"
        Me.Label7.Visible = false
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.lnkTaxDetails)
        Me.Panel1.Controls.Add(Me.btnCancelExpense)
        Me.Panel1.Controls.Add(Me.btnFinalOK)
        Me.Panel1.Controls.Add(Me.pnlTax)
        Me.Panel1.Controls.Add(Me.btnPaymentTerms)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.cboDeliveryTerms)
        Me.Panel1.Controls.Add(Me.txtTotalOrderAmount)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.btnDeliveryTerm)
        Me.Panel1.Controls.Add(Me.cboPaymentTerms)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtOrderDiscount)
        Me.Panel1.Location = New System.Drawing.Point(2, 508)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1100, 94)
        Me.Panel1.TabIndex = 104
        '
        'lnkTaxDetails
        '
        Me.lnkTaxDetails.AutoSize = True
        Me.lnkTaxDetails.Location = New System.Drawing.Point(260, 39)
        Me.lnkTaxDetails.Name = "lnkTaxDetails"
        Me.lnkTaxDetails.Size = New System.Drawing.Size(25, 13)
        Me.lnkTaxDetails.TabIndex = 143
        Me.lnkTaxDetails.TabStop = True
        Me.lnkTaxDetails.Text = "Tax"
        '
        'btnCancelExpense
        '
        Me.btnCancelExpense.BackColor = System.Drawing.Color.Transparent
        Me.btnCancelExpense.Enabled = false
        Me.btnCancelExpense.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnCancelExpense.Image = Nothing
        Me.btnCancelExpense.ImageIndex = 3
        Me.btnCancelExpense.Location = New System.Drawing.Point(959, 50)
        Me.btnCancelExpense.Name = "btnCancelExpense"
        Me.btnCancelExpense.Size = New System.Drawing.Size(135, 39)
        Me.btnCancelExpense.TabIndex = 142
        Me.btnCancelExpense.Text = "&Cancel Order"
        Me.btnCancelExpense.UseVisualStyleBackColor = true
        '
        'btnFinalOK
        '
        Me.btnFinalOK.BackColor = System.Drawing.Color.Transparent
        Me.btnFinalOK.Enabled = false
        Me.btnFinalOK.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnFinalOK.Image = Nothing
        Me.btnFinalOK.ImageIndex = 5
        Me.btnFinalOK.Location = New System.Drawing.Point(959, 4)
        Me.btnFinalOK.Name = "btnFinalOK"
        Me.btnFinalOK.Size = New System.Drawing.Size(135, 39)
        Me.btnFinalOK.TabIndex = 141
        Me.btnFinalOK.Text = "&Save Order"
        Me.btnFinalOK.UseVisualStyleBackColor = true
        '
        'lnkItems
        '
        Me.lnkItems.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.lnkItems.AutoSize = true
        Me.lnkItems.Location = New System.Drawing.Point(9, 331)
        Me.lnkItems.Name = "lnkItems"
        Me.lnkItems.Size = New System.Drawing.Size(32, 13)
        Me.lnkItems.TabIndex = 104
        Me.lnkItems.TabStop = true
        Me.lnkItems.Text = "Items"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.AutoSize = true
        Me.LinkLabel1.Location = New System.Drawing.Point(9, 369)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(46, 13)
        Me.LinkLabel1.TabIndex = 104
        Me.LinkLabel1.TabStop = true
        Me.LinkLabel1.Text = "Manage"
        Me.LinkLabel1.Visible = false
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.LinkLabel2.AutoSize = true
        Me.LinkLabel2.Location = New System.Drawing.Point(9, 295)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(44, 13)
        Me.LinkLabel2.TabIndex = 133
        Me.LinkLabel2.TabStop = true
        Me.LinkLabel2.Text = "Refresh"
        '
        'cboDescription
        '
        Me.cboDescription.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.cboDescription.HeaderText = "Select Item Description"
        Me.cboDescription.Name = "cboDescription"
        Me.cboDescription.Sorted = true
        Me.cboDescription.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.cboDescription.Width = 300
        '
        'txtUOM
        '
        Me.txtUOM.HeaderText = "Items"
        Me.txtUOM.Name = "txtUOM"
        Me.txtUOM.ReadOnly = true
        Me.txtUOM.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.txtUOM.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.txtUOM.Visible = false
        Me.txtUOM.Width = 130
        '
        'txtQty
        '
        Me.txtQty.HeaderText = "Qty"
        Me.txtQty.Name = "txtQty"
        '
        'txtCostPrice
        '
        Me.txtCostPrice.HeaderText = "Cost Price"
        Me.txtCostPrice.Name = "txtCostPrice"
        '
        'txtChargeAmount
        '
        Me.txtChargeAmount.HeaderText = "Amt"
        Me.txtChargeAmount.Name = "txtChargeAmount"
        Me.txtChargeAmount.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'dtpDateNeededBy
        '
        Me.dtpDateNeededBy.CalendarTodayDate = New Date(2018, 9, 17, 0, 0, 0, 0)
        Me.dtpDateNeededBy.Checked = false
        Me.dtpDateNeededBy.HeaderText = "Date Needed By"
        Me.dtpDateNeededBy.Name = "dtpDateNeededBy"
        Me.dtpDateNeededBy.Width = 100
        '
        'txtStatus
        '
        Me.txtStatus.HeaderText = "Item Status"
        Me.txtStatus.Name = "txtStatus"
        Me.txtStatus.ReadOnly = true
        '
        'txtOrderID
        '
        Me.txtOrderID.HeaderText = "OrderID"
        Me.txtOrderID.Name = "txtOrderID"
        Me.txtOrderID.ReadOnly = true
        Me.txtOrderID.Visible = false
        '
        'vChargeID
        '
        Me.vChargeID.HeaderText = "ChargeID"
        Me.vChargeID.Name = "vChargeID"
        Me.vChargeID.Visible = false
        '
        'txtUOMID
        '
        Me.txtUOMID.HeaderText = "UOMID"
        Me.txtUOMID.Name = "txtUOMID"
        Me.txtUOMID.Visible = false
        '
        'txtOrderDetailID
        '
        Me.txtOrderDetailID.HeaderText = "OrderDetailID"
        Me.txtOrderDetailID.Name = "txtOrderDetailID"
        Me.txtOrderDetailID.ReadOnly = true
        Me.txtOrderDetailID.Visible = false
        '
        'chkbxApprove
        '
        Me.chkbxApprove.AutoSize = true
        Me.chkbxApprove.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.chkbxApprove.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.chkbxApprove.Location = New System.Drawing.Point(818, 27)
        Me.chkbxApprove.Name = "chkbxApprove"
        Me.chkbxApprove.Size = New System.Drawing.Size(99, 20)
        Me.chkbxApprove.TabIndex = 144
        Me.chkbxApprove.Text = "APPROVE"
        Me.chkbxApprove.UseVisualStyleBackColor = true
        '
        'UIEnterPurchaseOrder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1108, 596)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.lnkItems)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lvPurchaseOrders)
        Me.Controls.Add(Me.btnRemoveItem)
        Me.Controls.Add(Me.gbxOrderDetails)
        Me.Controls.Add(Me.lblTotalOrder)
        Me.Controls.Add(Me.btnAdd)
        Me.Name = "UIEnterPurchaseOrder"
        Me.Text = "Enter Purchase Orders / Invoices"
        Me.gbxOrderDetails.ResumeLayout(false)
        Me.gbxOrderDetails.PerformLayout
        CType(Me.dgvOrderDetails,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlTax.ResumeLayout(false)
        Me.pnlTax.PerformLayout
        CType(Me.lvPurchaseOrders,System.ComponentModel.ISupportInitialize).EndInit
        Me.ContextMenuStrip1.ResumeLayout(false)
        Me.Panel1.ResumeLayout(false)
        Me.Panel1.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents txtTotalOrderAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblTotalOrder As System.Windows.Forms.Label
    Friend WithEvents gbxOrderDetails As System.Windows.Forms.GroupBox
    Friend WithEvents btnRemoveItem As System.Windows.Forms.Button
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents pnlTax As System.Windows.Forms.Panel
    Friend WithEvents lblTaxAmt As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblOrderAmt As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpPayByDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboOrderType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents dtpTransactionDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblInvNo As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboSupplier As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceNumber As System.Windows.Forms.TextBox
    Friend WithEvents lvPurchaseOrders As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn8 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn9 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn10 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents dgvOrderDetails As System.Windows.Forms.DataGridView
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents txtOrderDiscount As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnDeliveryTerm As Stimulsoft.Controls.StiButton
    Friend WithEvents cboPaymentTerms As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnPaymentTerms As Stimulsoft.Controls.StiButton
    Friend WithEvents cboDeliveryTerms As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnCancelExpense As Stimulsoft.Controls.StiButton
    Friend WithEvents btnFinalOK As Stimulsoft.Controls.StiButton
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboTaxTable As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lnkItems As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cboRequests As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblLevyAmt As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lnkTaxDetails As System.Windows.Forms.LinkLabel
    Friend WithEvents btnSuppliers As Stimulsoft.Controls.StiButton
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteOrderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cboDescription As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents txtUOM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtQty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtCostPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtChargeAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dtpDateNeededBy As ComponentFactory.Krypton.Toolkit.KryptonDataGridViewDateTimePickerColumn
    Friend WithEvents txtStatus As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtOrderID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vChargeID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtUOMID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtOrderDetailID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chkbxApprove As System.Windows.Forms.CheckBox
End Class
