<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIRequests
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIRequests))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditPurchaseOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteRequestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.lvRequisitions = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn8 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn10 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.lvBillDetails = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn6 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn7 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn11 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn15 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn13 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn12 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpRequestStatusDate = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboRequestStatus = New Stimulsoft.Controls.StiComboBox()
        Me.btnUpdateRequest = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lnkRequest = New System.Windows.Forms.LinkLabel()
        Me.lnkRefresh = New System.Windows.Forms.LinkLabel()
        Me.lnkCreateNewRequestWithQtyToBid = New System.Windows.Forms.LinkLabel()
        Me.pnlIssueItems = New System.Windows.Forms.Panel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboReceivedBy = New Stimulsoft.Controls.StiComboBox()
        Me.lblQty = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboStores = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpDateDispatched = New System.Windows.Forms.DateTimePicker()
        Me.txtRefNo = New System.Windows.Forms.TextBox()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnSupply = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chkbxCanBeMet = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.lblQtyToBid = New System.Windows.Forms.Label()
        Me.btnApprove = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvRequisitions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvBillDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlIssueItems.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "File.ico")
        Me.ImageList1.Images.SetKeyName(1, "Yes.ico")
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditPurchaseOrderToolStripMenuItem, Me.DeleteRequestToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(172, 48)
        '
        'EditPurchaseOrderToolStripMenuItem
        '
        Me.EditPurchaseOrderToolStripMenuItem.Name = "EditPurchaseOrderToolStripMenuItem"
        Me.EditPurchaseOrderToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.EditPurchaseOrderToolStripMenuItem.Text = "Edit Request Items"
        '
        'DeleteRequestToolStripMenuItem
        '
        Me.DeleteRequestToolStripMenuItem.Name = "DeleteRequestToolStripMenuItem"
        Me.DeleteRequestToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.DeleteRequestToolStripMenuItem.Text = "Delete Request"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'lvRequisitions
        '
        Me.lvRequisitions.AllColumns.Add(Me.OlvColumn5)
        Me.lvRequisitions.AllColumns.Add(Me.OlvColumn8)
        Me.lvRequisitions.AllColumns.Add(Me.OlvColumn4)
        Me.lvRequisitions.AllColumns.Add(Me.OlvColumn1)
        Me.lvRequisitions.AllColumns.Add(Me.OlvColumn3)
        Me.lvRequisitions.AllColumns.Add(Me.OlvColumn10)
        Me.lvRequisitions.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvRequisitions.CellEditUseWholeCell = False
        Me.lvRequisitions.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn5, Me.OlvColumn8, Me.OlvColumn4, Me.OlvColumn1, Me.OlvColumn3, Me.OlvColumn10})
        Me.lvRequisitions.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvRequisitions.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvRequisitions.FullRowSelect = True
        Me.lvRequisitions.GridLines = True
        Me.lvRequisitions.HideSelection = False
        Me.lvRequisitions.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvRequisitions.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvRequisitions.Location = New System.Drawing.Point(1, 26)
        Me.lvRequisitions.MultiSelect = False
        Me.lvRequisitions.Name = "lvRequisitions"
        Me.lvRequisitions.Size = New System.Drawing.Size(1085, 248)
        Me.lvRequisitions.TabIndex = 112
        Me.lvRequisitions.UseCompatibleStateImageBehavior = False
        Me.lvRequisitions.View = System.Windows.Forms.View.Details
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "ItemRequestStatus"
        Me.OlvColumn5.Text = "Request Status"
        Me.OlvColumn5.Width = 150
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "ItemRequestDate"
        Me.OlvColumn8.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn8.IsEditable = False
        Me.OlvColumn8.Text = "Date Requested"
        Me.OlvColumn8.Width = 90
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "ItemRequestNumber"
        Me.OlvColumn4.IsEditable = False
        Me.OlvColumn4.Text = "Request No"
        Me.OlvColumn4.Width = 107
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "Station.name"
        Me.OlvColumn10.IsEditable = False
        Me.OlvColumn10.Text = "Location"
        Me.OlvColumn10.Width = 150
        '
        'lvBillDetails
        '
        Me.lvBillDetails.AllColumns.Add(Me.OlvColumn6)
        Me.lvBillDetails.AllColumns.Add(Me.OlvColumn2)
        Me.lvBillDetails.AllColumns.Add(Me.OlvColumn7)
        Me.lvBillDetails.AllColumns.Add(Me.OlvColumn11)
        Me.lvBillDetails.AllColumns.Add(Me.OlvColumn15)
        Me.lvBillDetails.AllColumns.Add(Me.OlvColumn13)
        Me.lvBillDetails.AllColumns.Add(Me.OlvColumn12)
        Me.lvBillDetails.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvBillDetails.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvBillDetails.CellEditUseWholeCell = False
        Me.lvBillDetails.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn6, Me.OlvColumn2, Me.OlvColumn7, Me.OlvColumn11, Me.OlvColumn15, Me.OlvColumn13, Me.OlvColumn12})
        Me.lvBillDetails.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvBillDetails.FullRowSelect = True
        Me.lvBillDetails.GridLines = True
        Me.lvBillDetails.HideSelection = False
        Me.lvBillDetails.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvBillDetails.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvBillDetails.Location = New System.Drawing.Point(300, 277)
        Me.lvBillDetails.Name = "lvBillDetails"
        Me.lvBillDetails.ShowGroups = False
        Me.lvBillDetails.Size = New System.Drawing.Size(786, 157)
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
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "mycharge.Inventory.Qty"
        Me.OlvColumn2.IsEditable = False
        Me.OlvColumn2.Text = "Qty In Stock"
        Me.OlvColumn2.Width = 73
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "Qty"
        Me.OlvColumn7.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OlvColumn7.IsEditable = False
        Me.OlvColumn7.Text = "Qty Req."
        Me.OlvColumn7.Width = 70
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "QtyInWords"
        Me.OlvColumn11.IsEditable = False
        Me.OlvColumn11.Text = "Qty In Words"
        Me.OlvColumn11.Width = 130
        '
        'OlvColumn15
        '
        Me.OlvColumn15.AspectName = "QtyIssued"
        Me.OlvColumn15.Text = "Qty Issued"
        Me.OlvColumn15.Width = 70
        '
        'OlvColumn13
        '
        Me.OlvColumn13.AspectName = "QtyToBid"
        Me.OlvColumn13.Text = "Qty Left"
        Me.OlvColumn13.Width = 69
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "QtyToIssue"
        Me.OlvColumn12.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OlvColumn12.HeaderForeColor = System.Drawing.Color.Green
        Me.OlvColumn12.HeaderTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OlvColumn12.Text = "Issuing Now"
        Me.OlvColumn12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OlvColumn12.ToolTipText = "Enter Qty"
        Me.OlvColumn12.Width = 70
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(5, 3)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(93, 20)
        Me.KryptonLabel1.TabIndex = 124
        Me.KryptonLabel1.Values.Text = "REQUISITIONS:"
        '
        'dtpRequestStatusDate
        '
        Me.dtpRequestStatusDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dtpRequestStatusDate.CustomFormat = "dd . MM . yyyy"
        Me.dtpRequestStatusDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpRequestStatusDate.Location = New System.Drawing.Point(103, 355)
        Me.dtpRequestStatusDate.Name = "dtpRequestStatusDate"
        Me.dtpRequestStatusDate.Size = New System.Drawing.Size(169, 20)
        Me.dtpRequestStatusDate.TabIndex = 125
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel4.Location = New System.Drawing.Point(9, 355)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(88, 20)
        Me.KryptonLabel4.TabIndex = 126
        Me.KryptonLabel4.Values.Text = "STATUS DATE:"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel8.Location = New System.Drawing.Point(2, 283)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(110, 20)
        Me.KryptonLabel8.TabIndex = 132
        Me.KryptonLabel8.Values.Text = "REQUEST STATUS:"
        '
        'cboRequestStatus
        '
        Me.cboRequestStatus.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboRequestStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRequestStatus.FormattingEnabled = True
        Me.cboRequestStatus.Items.AddRange(New Object() {"CAN BE MET BY STOCK", "PENDING"})
        Me.cboRequestStatus.Location = New System.Drawing.Point(8, 306)
        Me.cboRequestStatus.Name = "cboRequestStatus"
        Me.cboRequestStatus.Size = New System.Drawing.Size(286, 21)
        Me.cboRequestStatus.Sorted = True
        Me.cboRequestStatus.TabIndex = 133
        '
        'btnUpdateRequest
        '
        Me.btnUpdateRequest.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUpdateRequest.Enabled = False
        Me.btnUpdateRequest.Location = New System.Drawing.Point(6, 444)
        Me.btnUpdateRequest.Name = "btnUpdateRequest"
        Me.btnUpdateRequest.Size = New System.Drawing.Size(168, 60)
        Me.btnUpdateRequest.TabIndex = 136
        Me.btnUpdateRequest.Values.Image = CType(resources.GetObject("btnUpdateRequest.Values.Image"), System.Drawing.Image)
        Me.btnUpdateRequest.Values.Text = "UPDATE REQUEST"
        '
        'lnkRequest
        '
        Me.lnkRequest.AutoSize = True
        Me.lnkRequest.Location = New System.Drawing.Point(150, 7)
        Me.lnkRequest.Name = "lnkRequest"
        Me.lnkRequest.Size = New System.Drawing.Size(72, 13)
        Me.lnkRequest.TabIndex = 138
        Me.lnkRequest.TabStop = True
        Me.lnkRequest.Text = "New Request"
        '
        'lnkRefresh
        '
        Me.lnkRefresh.AutoSize = True
        Me.lnkRefresh.Location = New System.Drawing.Point(287, 7)
        Me.lnkRefresh.Name = "lnkRefresh"
        Me.lnkRefresh.Size = New System.Drawing.Size(44, 13)
        Me.lnkRefresh.TabIndex = 139
        Me.lnkRefresh.TabStop = True
        Me.lnkRefresh.Text = "Refresh"
        '
        'lnkCreateNewRequestWithQtyToBid
        '
        Me.lnkCreateNewRequestWithQtyToBid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkCreateNewRequestWithQtyToBid.AutoSize = True
        Me.lnkCreateNewRequestWithQtyToBid.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkCreateNewRequestWithQtyToBid.Location = New System.Drawing.Point(574, 483)
        Me.lnkCreateNewRequestWithQtyToBid.Name = "lnkCreateNewRequestWithQtyToBid"
        Me.lnkCreateNewRequestWithQtyToBid.Size = New System.Drawing.Size(260, 16)
        Me.lnkCreateNewRequestWithQtyToBid.TabIndex = 140
        Me.lnkCreateNewRequestWithQtyToBid.TabStop = True
        Me.lnkCreateNewRequestWithQtyToBid.Text = "Create New Request with Remaining Items"
        Me.lnkCreateNewRequestWithQtyToBid.Visible = False
        '
        'pnlIssueItems
        '
        Me.pnlIssueItems.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlIssueItems.Controls.Add(Me.KryptonLabel2)
        Me.pnlIssueItems.Controls.Add(Me.cboReceivedBy)
        Me.pnlIssueItems.Controls.Add(Me.lblQty)
        Me.pnlIssueItems.Controls.Add(Me.KryptonLabel3)
        Me.pnlIssueItems.Controls.Add(Me.cboStores)
        Me.pnlIssueItems.Controls.Add(Me.KryptonLabel7)
        Me.pnlIssueItems.Controls.Add(Me.KryptonLabel5)
        Me.pnlIssueItems.Controls.Add(Me.dtpDateDispatched)
        Me.pnlIssueItems.Controls.Add(Me.txtRefNo)
        Me.pnlIssueItems.Controls.Add(Me.KryptonLabel6)
        Me.pnlIssueItems.Location = New System.Drawing.Point(518, 370)
        Me.pnlIssueItems.Name = "pnlIssueItems"
        Me.pnlIssueItems.Size = New System.Drawing.Size(28, 15)
        Me.pnlIssueItems.TabIndex = 141
        Me.pnlIssueItems.Visible = False
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(5, 7)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(84, 20)
        Me.KryptonLabel2.TabIndex = 105
        Me.KryptonLabel2.Values.Text = "RECEIVED BY:"
        '
        'cboReceivedBy
        '
        Me.cboReceivedBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboReceivedBy.FormattingEnabled = True
        Me.cboReceivedBy.Location = New System.Drawing.Point(95, 7)
        Me.cboReceivedBy.Name = "cboReceivedBy"
        Me.cboReceivedBy.Size = New System.Drawing.Size(214, 21)
        Me.cboReceivedBy.Sorted = True
        Me.cboReceivedBy.TabIndex = 104
        '
        'lblQty
        '
        Me.lblQty.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblQty.Location = New System.Drawing.Point(554, -12)
        Me.lblQty.Name = "lblQty"
        Me.lblQty.Size = New System.Drawing.Size(17, 20)
        Me.lblQty.TabIndex = 0
        Me.lblQty.Values.Text = "0"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel3.Location = New System.Drawing.Point(545, -37)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(92, 20)
        Me.KryptonLabel3.TabIndex = 0
        Me.KryptonLabel3.Values.Text = "TOTAL ISSUED:"
        '
        'cboStores
        '
        Me.cboStores.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboStores.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStores.FormattingEnabled = True
        Me.cboStores.Location = New System.Drawing.Point(114, -12)
        Me.cboStores.Name = "cboStores"
        Me.cboStores.Size = New System.Drawing.Size(195, 21)
        Me.cboStores.TabIndex = 102
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel7.Location = New System.Drawing.Point(8, -12)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(98, 20)
        Me.KryptonLabel7.TabIndex = 103
        Me.KryptonLabel7.Values.Text = "ISSUING STORE:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel5.Location = New System.Drawing.Point(312, -12)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(86, 20)
        Me.KryptonLabel5.TabIndex = 128
        Me.KryptonLabel5.Values.Text = "DATE ISSUED:"
        '
        'dtpDateDispatched
        '
        Me.dtpDateDispatched.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dtpDateDispatched.CustomFormat = "dd . MM . yyyy"
        Me.dtpDateDispatched.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateDispatched.Location = New System.Drawing.Point(400, -12)
        Me.dtpDateDispatched.Name = "dtpDateDispatched"
        Me.dtpDateDispatched.Size = New System.Drawing.Size(133, 20)
        Me.dtpDateDispatched.TabIndex = 127
        '
        'txtRefNo
        '
        Me.txtRefNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtRefNo.Location = New System.Drawing.Point(400, -38)
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Size = New System.Drawing.Size(133, 20)
        Me.txtRefNo.TabIndex = 130
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel6.Location = New System.Drawing.Point(313, -39)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel6.TabIndex = 129
        Me.KryptonLabel6.Values.Text = "SIV/ REF No:"
        '
        'btnSupply
        '
        Me.btnSupply.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSupply.Location = New System.Drawing.Point(904, 446)
        Me.btnSupply.Name = "btnSupply"
        Me.btnSupply.Size = New System.Drawing.Size(182, 52)
        Me.btnSupply.TabIndex = 119
        Me.btnSupply.Values.Image = CType(resources.GetObject("btnSupply.Values.Image"), System.Drawing.Image)
        Me.btnSupply.Values.Text = "ISSUE"
        Me.btnSupply.Visible = False
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Location = New System.Drawing.Point(103, 283)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(6, 2)
        Me.KryptonLabel11.TabIndex = 142
        Me.KryptonLabel11.Values.Text = ""
        '
        'chkbxCanBeMet
        '
        Me.chkbxCanBeMet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkbxCanBeMet.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxCanBeMet.Location = New System.Drawing.Point(132, 283)
        Me.chkbxCanBeMet.Name = "chkbxCanBeMet"
        Me.chkbxCanBeMet.Size = New System.Drawing.Size(142, 18)
        Me.chkbxCanBeMet.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkbxCanBeMet.TabIndex = 143
        Me.chkbxCanBeMet.Text = "Can be met by Stores"
        Me.chkbxCanBeMet.Values.Text = "Can be met by Stores"
        Me.chkbxCanBeMet.Visible = False
        '
        'lblQtyToBid
        '
        Me.lblQtyToBid.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblQtyToBid.AutoSize = True
        Me.lblQtyToBid.Location = New System.Drawing.Point(540, 485)
        Me.lblQtyToBid.Name = "lblQtyToBid"
        Me.lblQtyToBid.Size = New System.Drawing.Size(13, 13)
        Me.lblQtyToBid.TabIndex = 144
        Me.lblQtyToBid.Text = "0"
        Me.lblQtyToBid.Visible = False
        '
        'btnApprove
        '
        Me.btnApprove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnApprove.Enabled = False
        Me.btnApprove.Location = New System.Drawing.Point(300, 444)
        Me.btnApprove.Name = "btnApprove"
        Me.btnApprove.Size = New System.Drawing.Size(175, 60)
        Me.btnApprove.TabIndex = 145
        Me.btnApprove.Values.Text = "APPROVE"
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "Employee.FullName"
        Me.OlvColumn1.Text = "Employee"
        Me.OlvColumn1.Width = 300
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "Department.name"
        Me.OlvColumn3.Text = "Department"
        Me.OlvColumn3.Width = 150
        '
        'UIRequests
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1092, 516)
        Me.Controls.Add(Me.lvBillDetails)
        Me.Controls.Add(Me.btnApprove)
        Me.Controls.Add(Me.lblQtyToBid)
        Me.Controls.Add(Me.chkbxCanBeMet)
        Me.Controls.Add(Me.KryptonLabel11)
        Me.Controls.Add(Me.pnlIssueItems)
        Me.Controls.Add(Me.lnkCreateNewRequestWithQtyToBid)
        Me.Controls.Add(Me.lnkRefresh)
        Me.Controls.Add(Me.lnkRequest)
        Me.Controls.Add(Me.btnUpdateRequest)
        Me.Controls.Add(Me.btnSupply)
        Me.Controls.Add(Me.cboRequestStatus)
        Me.Controls.Add(Me.KryptonLabel8)
        Me.Controls.Add(Me.KryptonLabel4)
        Me.Controls.Add(Me.dtpRequestStatusDate)
        Me.Controls.Add(Me.KryptonLabel1)
        Me.Controls.Add(Me.lvRequisitions)
        Me.Name = "UIRequests"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Requests"
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvRequisitions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvBillDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlIssueItems.ResumeLayout(False)
        Me.pnlIssueItems.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents EditPurchaseOrderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lvRequisitions As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn8 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn10 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lvBillDetails As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn6 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn11 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn12 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpRequestStatusDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboRequestStatus As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnUpdateRequest As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents OlvColumn13 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn15 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lnkRequest As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkRefresh As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkCreateNewRequestWithQtyToBid As System.Windows.Forms.LinkLabel
    Friend WithEvents DeleteRequestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlIssueItems As System.Windows.Forms.Panel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboReceivedBy As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblQty As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboStores As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpDateDispatched As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtRefNo As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnSupply As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents chkbxCanBeMet As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonLabel11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblQtyToBid As System.Windows.Forms.Label
    Friend WithEvents btnApprove As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
End Class
