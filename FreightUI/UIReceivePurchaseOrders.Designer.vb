<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIReceivePurchaseOrders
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIReceivePurchaseOrders))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnDeleteDetail = New Stimulsoft.Controls.StiButton()
        Me.cboSupplier = New Stimulsoft.Controls.StiComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditPurchaseOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuReceivePastOrder = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lvPurchaseOrders = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn8 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn9 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn13 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn10 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn12 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn15 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.lvBillDetails = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn6 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn7 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn17 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn14 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn16 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn11 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn18 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.btnReceived = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpDateReceived = New System.Windows.Forms.DateTimePicker()
        Me.txtStatusRemarks = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboStore = New Stimulsoft.Controls.StiComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtSRA = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtWayBillNo = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cboReceivedBy = New Stimulsoft.Controls.StiComboBox()
        Me.lblTotalQtyReceived = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblTotalAmt = New System.Windows.Forms.Label()
        Me.lnkAddStore = New System.Windows.Forms.LinkLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lnkRefresh = New System.Windows.Forms.LinkLabel()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.lvPurchaseOrders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvBillDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "File.ico")
        Me.ImageList1.Images.SetKeyName(1, "Yes.ico")
        '
        'btnDeleteDetail
        '
        Me.btnDeleteDetail.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteDetail.BackColor = System.Drawing.Color.Transparent
        Me.btnDeleteDetail.Enabled = False
        Me.btnDeleteDetail.Image = Nothing
        Me.btnDeleteDetail.Location = New System.Drawing.Point(667, 508)
        Me.btnDeleteDetail.Name = "btnDeleteDetail"
        Me.btnDeleteDetail.Size = New System.Drawing.Size(86, 29)
        Me.btnDeleteDetail.TabIndex = 93
        Me.btnDeleteDetail.Text = "De&lete"
        Me.btnDeleteDetail.UseVisualStyleBackColor = True
        Me.btnDeleteDetail.Visible = False
        '
        'cboSupplier
        '
        Me.cboSupplier.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSupplier.FormattingEnabled = True
        Me.cboSupplier.Location = New System.Drawing.Point(293, 19)
        Me.cboSupplier.Name = "cboSupplier"
        Me.cboSupplier.Size = New System.Drawing.Size(141, 21)
        Me.cboSupplier.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(228, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 16)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Supplier:"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditPurchaseOrderToolStripMenuItem, Me.cmuReceivePastOrder})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(179, 48)
        '
        'EditPurchaseOrderToolStripMenuItem
        '
        Me.EditPurchaseOrderToolStripMenuItem.Name = "EditPurchaseOrderToolStripMenuItem"
        Me.EditPurchaseOrderToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.EditPurchaseOrderToolStripMenuItem.Text = "Edit Purchase Order"
        Me.EditPurchaseOrderToolStripMenuItem.Visible = False
        '
        'cmuReceivePastOrder
        '
        Me.cmuReceivePastOrder.Name = "cmuReceivePastOrder"
        Me.cmuReceivePastOrder.Size = New System.Drawing.Size(178, 22)
        Me.cmuReceivePastOrder.Text = "Receive Past Order"
        '
        'lblMessage
        '
        Me.lblMessage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMessage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMessage.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(545, 506)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(116, 29)
        Me.lblMessage.TabIndex = 80
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(552, 16)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(56, 27)
        Me.btnRefresh.TabIndex = 104
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(413, 19)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(132, 20)
        Me.dtpTo.TabIndex = 102
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFrom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(240, 20)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(133, 20)
        Me.dtpFrom.TabIndex = 103
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(383, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 15)
        Me.Label3.TabIndex = 101
        Me.Label3.Text = "To:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(195, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 15)
        Me.Label9.TabIndex = 99
        Me.Label9.Text = "From:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(5, 19)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 15)
        Me.Label11.TabIndex = 100
        Me.Label11.Text = "Dates:"
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(51, 19)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(141, 21)
        Me.cboDate.TabIndex = 98
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cboDate)
        Me.GroupBox2.Controls.Add(Me.btnRefresh)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.dtpTo)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.dtpFrom)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(476, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(614, 43)
        Me.GroupBox2.TabIndex = 105
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Search by Date"
        '
        'lvPurchaseOrders
        '
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn8)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn9)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn4)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn13)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn5)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn10)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn12)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn1)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn2)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn15)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn3)
        Me.lvPurchaseOrders.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvPurchaseOrders.CellEditUseWholeCell = False
        Me.lvPurchaseOrders.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn8, Me.OlvColumn9, Me.OlvColumn4, Me.OlvColumn13, Me.OlvColumn5, Me.OlvColumn10, Me.OlvColumn12, Me.OlvColumn1, Me.OlvColumn2, Me.OlvColumn15, Me.OlvColumn3})
        Me.lvPurchaseOrders.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvPurchaseOrders.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvPurchaseOrders.FullRowSelect = True
        Me.lvPurchaseOrders.GridLines = True
        Me.lvPurchaseOrders.HideSelection = False
        Me.lvPurchaseOrders.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvPurchaseOrders.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvPurchaseOrders.Location = New System.Drawing.Point(3, 72)
        Me.lvPurchaseOrders.MultiSelect = False
        Me.lvPurchaseOrders.Name = "lvPurchaseOrders"
        Me.lvPurchaseOrders.ShowGroups = False
        Me.lvPurchaseOrders.Size = New System.Drawing.Size(1085, 218)
        Me.lvPurchaseOrders.TabIndex = 112
        Me.lvPurchaseOrders.UseCompatibleStateImageBehavior = False
        Me.lvPurchaseOrders.View = System.Windows.Forms.View.Details
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "BillDate"
        Me.OlvColumn8.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn8.Text = "ORDER DATE"
        Me.OlvColumn8.Width = 90
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "BillInvoicenumber"
        Me.OlvColumn9.Text = "P. O. NUMBER"
        Me.OlvColumn9.Width = 100
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "PurchaseOrderType"
        Me.OlvColumn4.Text = "P. O. TYPE"
        Me.OlvColumn4.Width = 107
        '
        'OlvColumn13
        '
        Me.OlvColumn13.AspectName = "BillStatus"
        Me.OlvColumn13.Text = "P. O. STATUS"
        Me.OlvColumn13.Width = 97
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "Billdescription"
        Me.OlvColumn5.Text = "DETAILS / DESCRIPTION"
        Me.OlvColumn5.Width = 150
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "Supplier.name"
        Me.OlvColumn10.Text = "SUPPLIER"
        Me.OlvColumn10.Width = 160
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "Bid.ItemRequest.Station.name"
        Me.OlvColumn12.Text = "STATION"
        Me.OlvColumn12.Width = 110
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "Billamount"
        Me.OlvColumn1.Text = "TOTAL AMT"
        Me.OlvColumn1.Width = 75
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "TaxPaid"
        Me.OlvColumn2.Text = "TOTAL TAX"
        Me.OlvColumn2.Width = 76
        '
        'OlvColumn15
        '
        Me.OlvColumn15.AspectName = "BillTotalDiscount"
        Me.OlvColumn15.Text = "DISCOUNT"
        Me.OlvColumn15.Width = 100
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "AmountDue"
        Me.OlvColumn3.Text = "AMOUNT DUE"
        Me.OlvColumn3.Width = 85
        '
        'lvBillDetails
        '
        Me.lvBillDetails.AllColumns.Add(Me.OlvColumn6)
        Me.lvBillDetails.AllColumns.Add(Me.OlvColumn7)
        Me.lvBillDetails.AllColumns.Add(Me.OlvColumn17)
        Me.lvBillDetails.AllColumns.Add(Me.OlvColumn14)
        Me.lvBillDetails.AllColumns.Add(Me.OlvColumn16)
        Me.lvBillDetails.AllColumns.Add(Me.OlvColumn11)
        Me.lvBillDetails.AllColumns.Add(Me.OlvColumn18)
        Me.lvBillDetails.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvBillDetails.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.SingleClick
        Me.lvBillDetails.CellEditUseWholeCell = False
        Me.lvBillDetails.CheckBoxes = True
        Me.lvBillDetails.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn6, Me.OlvColumn7, Me.OlvColumn17, Me.OlvColumn14, Me.OlvColumn16, Me.OlvColumn11, Me.OlvColumn18})
        Me.lvBillDetails.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvBillDetails.FullRowSelect = True
        Me.lvBillDetails.GridLines = True
        Me.lvBillDetails.HideSelection = False
        Me.lvBillDetails.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvBillDetails.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvBillDetails.Location = New System.Drawing.Point(1, 299)
        Me.lvBillDetails.Name = "lvBillDetails"
        Me.lvBillDetails.ShowGroups = False
        Me.lvBillDetails.Size = New System.Drawing.Size(752, 203)
        Me.lvBillDetails.TabIndex = 113
        Me.lvBillDetails.UseCompatibleStateImageBehavior = False
        Me.lvBillDetails.View = System.Windows.Forms.View.Details
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "mycharge.chargename"
        Me.OlvColumn6.AspectToStringFormat = ""
        Me.OlvColumn6.IsEditable = False
        Me.OlvColumn6.Text = "Item Description"
        Me.OlvColumn6.Width = 250
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "Qty"
        Me.OlvColumn7.IsEditable = False
        Me.OlvColumn7.Text = " Order Qty"
        '
        'OlvColumn17
        '
        Me.OlvColumn17.AspectName = "QtyReceived"
        Me.OlvColumn17.IsEditable = False
        Me.OlvColumn17.Text = "Received"
        '
        'OlvColumn14
        '
        Me.OlvColumn14.AspectName = "NeededByDate"
        Me.OlvColumn14.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn14.IsEditable = False
        Me.OlvColumn14.Text = "Needed By Date"
        Me.OlvColumn14.Width = 120
        '
        'OlvColumn16
        '
        Me.OlvColumn16.AspectName = "BillDetailStatus"
        Me.OlvColumn16.IsEditable = False
        Me.OlvColumn16.Text = "Item Status"
        Me.OlvColumn16.Width = 120
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "QtyLeft"
        Me.OlvColumn11.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OlvColumn11.HeaderForeColor = System.Drawing.Color.Green
        Me.OlvColumn11.HeaderTextAlign = CType(System.Windows.Forms.HorizontalAlignment.Center, System.Windows.Forms.HorizontalAlignment)
        Me.OlvColumn11.Text = "Qty Receiving"
        Me.OlvColumn11.Width = 100
        '
        'OlvColumn18
        '
        Me.OlvColumn18.AspectName = "War"
        Me.OlvColumn18.Text = "Warranty"
        Me.OlvColumn18.Width = 150
        '
        'btnReceived
        '
        Me.btnReceived.Location = New System.Drawing.Point(41, 190)
        Me.btnReceived.Name = "btnReceived"
        Me.btnReceived.Size = New System.Drawing.Size(283, 45)
        Me.btnReceived.TabIndex = 117
        Me.btnReceived.Values.Image = CType(resources.GetObject("btnReceived.Values.Image"), System.Drawing.Image)
        Me.btnReceived.Values.Text = "RECEIVED"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(52, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 15)
        Me.Label2.TabIndex = 121
        Me.Label2.Text = "Date Received:"
        '
        'dtpDateReceived
        '
        Me.dtpDateReceived.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateReceived.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDateReceived.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateReceived.Location = New System.Drawing.Point(149, 5)
        Me.dtpDateReceived.Name = "dtpDateReceived"
        Me.dtpDateReceived.Size = New System.Drawing.Size(181, 20)
        Me.dtpDateReceived.TabIndex = 122
        '
        'txtStatusRemarks
        '
        Me.txtStatusRemarks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStatusRemarks.Location = New System.Drawing.Point(88, 110)
        Me.txtStatusRemarks.MaxLength = 250
        Me.txtStatusRemarks.Multiline = True
        Me.txtStatusRemarks.Name = "txtStatusRemarks"
        Me.txtStatusRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtStatusRemarks.Size = New System.Drawing.Size(240, 40)
        Me.txtStatusRemarks.TabIndex = 123
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(22, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 13)
        Me.Label4.TabIndex = 124
        Me.Label4.Text = "REMARKS"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(1, 47)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(121, 20)
        Me.KryptonLabel1.TabIndex = 125
        Me.KryptonLabel1.Values.Text = "APPROVED ORDERS"
        '
        'cboStore
        '
        Me.cboStore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStore.FormattingEnabled = True
        Me.cboStore.Items.AddRange(New Object() {"PENDING", "APPROVED", "REJECTED", "RECEIVED", "QUERIED"})
        Me.cboStore.Location = New System.Drawing.Point(57, 31)
        Me.cboStore.Name = "cboStore"
        Me.cboStore.Size = New System.Drawing.Size(271, 21)
        Me.cboStore.TabIndex = 126
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 31)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 15)
        Me.Label6.TabIndex = 127
        Me.Label6.Text = "Stores:"
        '
        'txtSRA
        '
        Me.txtSRA.Location = New System.Drawing.Point(57, 78)
        Me.txtSRA.Name = "txtSRA"
        Me.txtSRA.Size = New System.Drawing.Size(100, 20)
        Me.txtSRA.TabIndex = 128
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(2, 81)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(49, 13)
        Me.Label7.TabIndex = 129
        Me.Label7.Text = "SRV No:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(161, 81)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 13)
        Me.Label8.TabIndex = 131
        Me.Label8.Text = "Waybill No:"
        '
        'txtWayBillNo
        '
        Me.txtWayBillNo.Location = New System.Drawing.Point(228, 78)
        Me.txtWayBillNo.Name = "txtWayBillNo"
        Me.txtWayBillNo.Size = New System.Drawing.Size(100, 20)
        Me.txtWayBillNo.TabIndex = 130
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(-1, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 133
        Me.Label1.Text = "Search:"
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(47, 19)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(155, 20)
        Me.txtSearch.TabIndex = 132
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(3, 160)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(77, 15)
        Me.Label10.TabIndex = 135
        Me.Label10.Text = "Received By:"
        '
        'cboReceivedBy
        '
        Me.cboReceivedBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReceivedBy.FormattingEnabled = True
        Me.cboReceivedBy.Items.AddRange(New Object() {"PENDING", "APPROVED", "REJECTED", "RECEIVED", "QUERIED"})
        Me.cboReceivedBy.Location = New System.Drawing.Point(88, 160)
        Me.cboReceivedBy.Name = "cboReceivedBy"
        Me.cboReceivedBy.Size = New System.Drawing.Size(240, 21)
        Me.cboReceivedBy.TabIndex = 134
        '
        'lblTotalQtyReceived
        '
        Me.lblTotalQtyReceived.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTotalQtyReceived.AutoSize = True
        Me.lblTotalQtyReceived.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalQtyReceived.ForeColor = System.Drawing.Color.Blue
        Me.lblTotalQtyReceived.Location = New System.Drawing.Point(259, 511)
        Me.lblTotalQtyReceived.Name = "lblTotalQtyReceived"
        Me.lblTotalQtyReceived.Size = New System.Drawing.Size(13, 18)
        Me.lblTotalQtyReceived.TabIndex = 136
        Me.lblTotalQtyReceived.Text = "."
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(166, 512)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(77, 18)
        Me.Label13.TabIndex = 136
        Me.Label13.Text = "Total Qty"
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(382, 511)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(70, 13)
        Me.Label12.TabIndex = 137
        Me.Label12.Text = "Total Amount"
        Me.Label12.Visible = False
        '
        'lblTotalAmt
        '
        Me.lblTotalAmt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTotalAmt.AutoSize = True
        Me.lblTotalAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalAmt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTotalAmt.Location = New System.Drawing.Point(461, 509)
        Me.lblTotalAmt.Name = "lblTotalAmt"
        Me.lblTotalAmt.Size = New System.Drawing.Size(11, 16)
        Me.lblTotalAmt.TabIndex = 138
        Me.lblTotalAmt.Text = "."
        Me.lblTotalAmt.Visible = False
        '
        'lnkAddStore
        '
        Me.lnkAddStore.AutoSize = True
        Me.lnkAddStore.Location = New System.Drawing.Point(267, 58)
        Me.lnkAddStore.Name = "lnkAddStore"
        Me.lnkAddStore.Size = New System.Drawing.Size(54, 13)
        Me.lnkAddStore.TabIndex = 139
        Me.lnkAddStore.TabStop = True
        Me.lnkAddStore.Text = "Add Store"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.dtpDateReceived)
        Me.Panel1.Controls.Add(Me.btnReceived)
        Me.Panel1.Controls.Add(Me.lnkAddStore)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtStatusRemarks)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.cboStore)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.txtSRA)
        Me.Panel1.Controls.Add(Me.cboReceivedBy)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.txtWayBillNo)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Location = New System.Drawing.Point(755, 296)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(333, 242)
        Me.Panel1.TabIndex = 140
        '
        'lnkRefresh
        '
        Me.lnkRefresh.AutoSize = True
        Me.lnkRefresh.Location = New System.Drawing.Point(213, 51)
        Me.lnkRefresh.Name = "lnkRefresh"
        Me.lnkRefresh.Size = New System.Drawing.Size(77, 13)
        Me.lnkRefresh.TabIndex = 141
        Me.lnkRefresh.TabStop = True
        Me.lnkRefresh.Text = "RFRESH LIST"
        '
        'UIReceivePurchaseOrders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1092, 539)
        Me.Controls.Add(Me.lnkRefresh)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lblTotalAmt)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lblTotalQtyReceived)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtSearch)
        Me.Controls.Add(Me.KryptonLabel1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cboSupplier)
        Me.Controls.Add(Me.lvBillDetails)
        Me.Controls.Add(Me.lvPurchaseOrders)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnDeleteDetail)
        Me.Name = "UIReceivePurchaseOrders"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Receive Purchase Orders"
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.lvPurchaseOrders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvBillDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents cboSupplier As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents btnDeleteDetail As Stimulsoft.Controls.StiButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmuReceivePastOrder As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditPurchaseOrderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lvPurchaseOrders As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn8 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn9 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn10 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lvBillDetails As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn6 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn13 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents btnReceived As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents OlvColumn14 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn15 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpDateReceived As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtStatusRemarks As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboStore As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents OlvColumn16 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtWayBillNo As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtSRA As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cboReceivedBy As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblTotalAmt As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblTotalQtyReceived As System.Windows.Forms.Label
    Friend WithEvents lnkAddStore As System.Windows.Forms.LinkLabel
    Friend WithEvents OlvColumn11 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents OlvColumn12 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lnkRefresh As System.Windows.Forms.LinkLabel
    Friend WithEvents OlvColumn17 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn18 As BrightIdeasSoftware.OLVColumn
End Class
