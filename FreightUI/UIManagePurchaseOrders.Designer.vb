<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIManagePurchaseOrders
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIManagePurchaseOrders))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnDeleteDetail = New Stimulsoft.Controls.StiButton()
        Me.cboSupplier = New Stimulsoft.Controls.StiComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditPurchaseOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuSaveAsPDF = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblID = New System.Windows.Forms.Label()
        Me.lblprojectID = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.lblPayId = New System.Windows.Forms.Label()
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
        Me.OlvColumn8 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn9 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn4 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn13 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn5 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn10 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn1 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn2 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn15 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn3 = New BrightIdeasSoftware.OLVColumn()
        Me.lvpurchaseorderDetails = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn6 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn7 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn11 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn12 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn14 = New BrightIdeasSoftware.OLVColumn()
        Me.cboStatus = New Stimulsoft.Controls.StiComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnApprove = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnQueried = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnReject = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnPrint = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpStatusDate = New System.Windows.Forms.DateTimePicker()
        Me.txtStatusRemarks = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.lnkRefresh = New System.Windows.Forms.LinkLabel()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.lvPurchaseOrders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvpurchaseorderDetails, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.btnDeleteDetail.Location = New System.Drawing.Point(937, 488)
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
        Me.cboSupplier.Location = New System.Drawing.Point(697, 27)
        Me.cboSupplier.Name = "cboSupplier"
        Me.cboSupplier.Size = New System.Drawing.Size(252, 21)
        Me.cboSupplier.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(632, 28)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 16)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Supplier:"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditPurchaseOrderToolStripMenuItem, Me.cmuSaveAsPDF})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(179, 48)
        '
        'EditPurchaseOrderToolStripMenuItem
        '
        Me.EditPurchaseOrderToolStripMenuItem.Name = "EditPurchaseOrderToolStripMenuItem"
        Me.EditPurchaseOrderToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.EditPurchaseOrderToolStripMenuItem.Text = "Edit Purchase Order"
        '
        'cmuSaveAsPDF
        '
        Me.cmuSaveAsPDF.Name = "cmuSaveAsPDF"
        Me.cmuSaveAsPDF.Size = New System.Drawing.Size(178, 22)
        Me.cmuSaveAsPDF.Text = "Save As PDF"
        Me.cmuSaveAsPDF.Visible = False
        '
        'lblID
        '
        Me.lblID.AutoSize = True
        Me.lblID.Location = New System.Drawing.Point(529, 486)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(26, 13)
        Me.lblID.TabIndex = 77
        Me.lblID.Text = "lblId"
        Me.lblID.Visible = False
        '
        'lblprojectID
        '
        Me.lblprojectID.AutoSize = True
        Me.lblprojectID.Location = New System.Drawing.Point(878, 469)
        Me.lblprojectID.Name = "lblprojectID"
        Me.lblprojectID.Size = New System.Drawing.Size(58, 13)
        Me.lblprojectID.TabIndex = 79
        Me.lblprojectID.Text = "lblprojectId"
        Me.lblprojectID.Visible = False
        '
        'lblMessage
        '
        Me.lblMessage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMessage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMessage.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(365, 472)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(87, 19)
        Me.lblMessage.TabIndex = 80
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPayId
        '
        Me.lblPayId.AutoSize = True
        Me.lblPayId.Location = New System.Drawing.Point(840, 486)
        Me.lblPayId.Name = "lblPayId"
        Me.lblPayId.Size = New System.Drawing.Size(34, 13)
        Me.lblPayId.TabIndex = 78
        Me.lblPayId.Text = "PayId"
        Me.lblPayId.Visible = False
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
        Me.GroupBox2.Location = New System.Drawing.Point(3, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(614, 43)
        Me.GroupBox2.TabIndex = 105
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Search by Order Date"
        '
        'lvPurchaseOrders
        '
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn8)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn9)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn4)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn13)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn5)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn10)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn1)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn2)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn15)
        Me.lvPurchaseOrders.AllColumns.Add(Me.OlvColumn3)
        Me.lvPurchaseOrders.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvPurchaseOrders.CellEditUseWholeCell = False
        Me.lvPurchaseOrders.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn8, Me.OlvColumn9, Me.OlvColumn4, Me.OlvColumn13, Me.OlvColumn5, Me.OlvColumn10, Me.OlvColumn1, Me.OlvColumn2, Me.OlvColumn15, Me.OlvColumn3})
        Me.lvPurchaseOrders.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvPurchaseOrders.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvPurchaseOrders.FullRowSelect = True
        Me.lvPurchaseOrders.GridLines = True
        Me.lvPurchaseOrders.HideSelection = False
        Me.lvPurchaseOrders.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvPurchaseOrders.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvPurchaseOrders.Location = New System.Drawing.Point(1, 53)
        Me.lvPurchaseOrders.MultiSelect = False
        Me.lvPurchaseOrders.Name = "lvPurchaseOrders"
        Me.lvPurchaseOrders.ShowGroups = False
        Me.lvPurchaseOrders.Size = New System.Drawing.Size(1085, 259)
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
        'lvpurchaseorderDetails
        '
        Me.lvpurchaseorderDetails.AllColumns.Add(Me.OlvColumn6)
        Me.lvpurchaseorderDetails.AllColumns.Add(Me.OlvColumn7)
        Me.lvpurchaseorderDetails.AllColumns.Add(Me.OlvColumn11)
        Me.lvpurchaseorderDetails.AllColumns.Add(Me.OlvColumn12)
        Me.lvpurchaseorderDetails.AllColumns.Add(Me.OlvColumn14)
        Me.lvpurchaseorderDetails.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvpurchaseorderDetails.CellEditUseWholeCell = False
        Me.lvpurchaseorderDetails.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn6, Me.OlvColumn7, Me.OlvColumn11, Me.OlvColumn12, Me.OlvColumn14})
        Me.lvpurchaseorderDetails.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvpurchaseorderDetails.FullRowSelect = True
        Me.lvpurchaseorderDetails.GridLines = True
        Me.lvpurchaseorderDetails.HideSelection = False
        Me.lvpurchaseorderDetails.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvpurchaseorderDetails.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvpurchaseorderDetails.Location = New System.Drawing.Point(300, 318)
        Me.lvpurchaseorderDetails.Name = "lvpurchaseorderDetails"
        Me.lvpurchaseorderDetails.ShowGroups = False
        Me.lvpurchaseorderDetails.Size = New System.Drawing.Size(786, 148)
        Me.lvpurchaseorderDetails.TabIndex = 113
        Me.lvpurchaseorderDetails.UseCompatibleStateImageBehavior = False
        Me.lvpurchaseorderDetails.View = System.Windows.Forms.View.Details
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "mycharge.chargename"
        Me.OlvColumn6.AspectToStringFormat = ""
        Me.OlvColumn6.Text = "Item Description"
        Me.OlvColumn6.Width = 250
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "Qty"
        Me.OlvColumn7.Text = "Qty"
        Me.OlvColumn7.Width = 100
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "CostPrice"
        Me.OlvColumn11.Text = "Cost Price"
        Me.OlvColumn11.Width = 130
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "chargeamount"
        Me.OlvColumn12.Text = "Amount"
        Me.OlvColumn12.Width = 150
        '
        'OlvColumn14
        '
        Me.OlvColumn14.AspectName = "NeededByDate"
        Me.OlvColumn14.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn14.Text = "Needed By Date"
        Me.OlvColumn14.Width = 150
        '
        'cboStatus
        '
        Me.cboStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStatus.FormattingEnabled = True
        Me.cboStatus.Items.AddRange(New Object() {"PENDING", "APPROVED", "REJECTED", "RECEIVED", "QUERIED"})
        Me.cboStatus.Location = New System.Drawing.Point(958, 26)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Size = New System.Drawing.Size(131, 21)
        Me.cboStatus.TabIndex = 115
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(961, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 15)
        Me.Label1.TabIndex = 116
        Me.Label1.Text = "FILTER BY STATUS:"
        '
        'btnApprove
        '
        Me.btnApprove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnApprove.Location = New System.Drawing.Point(7, 429)
        Me.btnApprove.Name = "btnApprove"
        Me.btnApprove.Size = New System.Drawing.Size(132, 33)
        Me.btnApprove.TabIndex = 117
        Me.btnApprove.Values.Image = CType(resources.GetObject("btnApprove.Values.Image"), System.Drawing.Image)
        Me.btnApprove.Values.Text = "APPROVE"
        '
        'btnQueried
        '
        Me.btnQueried.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnQueried.Location = New System.Drawing.Point(158, 433)
        Me.btnQueried.Name = "btnQueried"
        Me.btnQueried.Size = New System.Drawing.Size(132, 33)
        Me.btnQueried.TabIndex = 118
        Me.btnQueried.Values.Image = CType(resources.GetObject("btnQueried.Values.Image"), System.Drawing.Image)
        Me.btnQueried.Values.Text = "QUERIED"
        '
        'btnReject
        '
        Me.btnReject.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnReject.Location = New System.Drawing.Point(158, 478)
        Me.btnReject.Name = "btnReject"
        Me.btnReject.Size = New System.Drawing.Size(132, 33)
        Me.btnReject.TabIndex = 119
        Me.btnReject.Values.Image = CType(resources.GetObject("btnReject.Values.Image"), System.Drawing.Image)
        Me.btnReject.Values.Text = "REJECT"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(7, 478)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(132, 33)
        Me.btnPrint.TabIndex = 120
        Me.btnPrint.Values.Image = CType(resources.GetObject("btnPrint.Values.Image"), System.Drawing.Image)
        Me.btnPrint.Values.Text = "PRINT"
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 318)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 15)
        Me.Label2.TabIndex = 121
        Me.Label2.Text = "Status Date:"
        '
        'dtpStatusDate
        '
        Me.dtpStatusDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dtpStatusDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpStatusDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpStatusDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStatusDate.Location = New System.Drawing.Point(94, 318)
        Me.dtpStatusDate.Name = "dtpStatusDate"
        Me.dtpStatusDate.Size = New System.Drawing.Size(196, 20)
        Me.dtpStatusDate.TabIndex = 122
        '
        'txtStatusRemarks
        '
        Me.txtStatusRemarks.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtStatusRemarks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtStatusRemarks.Location = New System.Drawing.Point(10, 366)
        Me.txtStatusRemarks.MaxLength = 250
        Me.txtStatusRemarks.Multiline = True
        Me.txtStatusRemarks.Name = "txtStatusRemarks"
        Me.txtStatusRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtStatusRemarks.Size = New System.Drawing.Size(283, 55)
        Me.txtStatusRemarks.TabIndex = 123
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 349)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 13)
        Me.Label4.TabIndex = 124
        Me.Label4.Text = "REMARKS"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(297, 488)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(47, 13)
        Me.LinkLabel2.TabIndex = 125
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Receive"
        Me.LinkLabel2.Visible = False
        '
        'lnkRefresh
        '
        Me.lnkRefresh.AutoSize = True
        Me.lnkRefresh.Location = New System.Drawing.Point(694, 5)
        Me.lnkRefresh.Name = "lnkRefresh"
        Me.lnkRefresh.Size = New System.Drawing.Size(84, 13)
        Me.lnkRefresh.TabIndex = 126
        Me.lnkRefresh.TabStop = True
        Me.lnkRefresh.Text = "REFRESH LIST"
        '
        'UIManagePurchaseOrders
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1092, 516)
        Me.Controls.Add(Me.lnkRefresh)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtStatusRemarks)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dtpStatusDate)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnReject)
        Me.Controls.Add(Me.btnQueried)
        Me.Controls.Add(Me.btnApprove)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cboSupplier)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboStatus)
        Me.Controls.Add(Me.lvpurchaseorderDetails)
        Me.Controls.Add(Me.lvPurchaseOrders)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.btnDeleteDetail)
        Me.Controls.Add(Me.lblID)
        Me.Controls.Add(Me.lblprojectID)
        Me.Controls.Add(Me.lblPayId)
        Me.Name = "UIManagePurchaseOrders"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Manage Purchase Orders"
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.lvPurchaseOrders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvpurchaseorderDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents cboSupplier As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents lblprojectID As System.Windows.Forms.Label
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents lblPayId As System.Windows.Forms.Label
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
    Friend WithEvents cmuSaveAsPDF As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents lvpurchaseorderDetails As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn6 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn11 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn12 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboStatus As Stimulsoft.Controls.StiComboBox
    Friend WithEvents OlvColumn13 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents btnPrint As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnReject As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnQueried As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnApprove As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents OlvColumn14 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn15 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents Label2 As Label
    Friend WithEvents dtpStatusDate As DateTimePicker
    Friend WithEvents txtStatusRemarks As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents LinkLabel2 As LinkLabel
    Friend WithEvents lnkRefresh As LinkLabel
End Class
