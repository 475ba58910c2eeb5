<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmDocumentManagement
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Node1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Doc1")
        Dim Node2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Doc2")
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Container Number", New System.Windows.Forms.TreeNode() {Node1, Node2})
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDocumentManagement))
        Me.tvMaster = New System.Windows.Forms.TreeView()
        Me.imglstMasterDocs = New System.Windows.Forms.ImageList(Me.components)
        Me.KryptonPanel6 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lvHouseDocs = New System.Windows.Forms.ListView()
        Me.PicDocument = New System.Windows.Forms.PictureBox()
        Me.pnlDetails = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblVendor = New System.Windows.Forms.TextBox()
        Me.lblDescription = New System.Windows.Forms.TextBox()
        Me.lblDocType = New System.Windows.Forms.Label()
        Me.lblDocNumber = New System.Windows.Forms.Label()
        Me.btnNewDocument = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonPanel7 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsRotateLeft = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.tsZoomIn = New System.Windows.Forms.ToolStripButton()
        Me.tsZoomOut = New System.Windows.Forms.ToolStripButton()
        Me.tsBestfit = New System.Windows.Forms.ToolStripButton()
        Me.tsSave = New System.Windows.Forms.ToolStripButton()
        Me.tsPrint = New System.Windows.Forms.ToolStripButton()
        Me.tsNewDoc = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsShowDetails = New System.Windows.Forms.ToolStripButton()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnSelectBL = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnSearch = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.txtBL = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lvPending = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddDocumentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.prntImage = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.pnlimg = New System.Windows.Forms.Panel()
        CType(Me.KryptonPanel6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel6.SuspendLayout()
        CType(Me.PicDocument, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDetails.SuspendLayout()
        CType(Me.KryptonPanel7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel7.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.lvPending, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.pnlimg.SuspendLayout()
        Me.SuspendLayout()
        '
        'tvMaster
        '
        Me.tvMaster.Location = New System.Drawing.Point(0, 574)
        Me.tvMaster.Name = "tvMaster"
        Node1.Name = "Node1"
        Node1.Text = "Doc1"
        Node2.Name = "Node2"
        Node2.Text = "Doc2"
        TreeNode1.Name = "Node0"
        TreeNode1.Text = "Container Number"
        Me.tvMaster.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode1})
        Me.tvMaster.Size = New System.Drawing.Size(148, 37)
        Me.tvMaster.TabIndex = 8
        Me.tvMaster.Visible = False
        '
        'imglstMasterDocs
        '
        Me.imglstMasterDocs.ImageStream = CType(resources.GetObject("imglstMasterDocs.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imglstMasterDocs.TransparentColor = System.Drawing.Color.Transparent
        Me.imglstMasterDocs.Images.SetKeyName(0, "rc_tif.ico")
        Me.imglstMasterDocs.Images.SetKeyName(1, "document.ico")
        Me.imglstMasterDocs.Images.SetKeyName(2, "UtilityText.ico")
        '
        'KryptonPanel6
        '
        Me.KryptonPanel6.Controls.Add(Me.lvHouseDocs)
        Me.KryptonPanel6.Location = New System.Drawing.Point(5, 302)
        Me.KryptonPanel6.Name = "KryptonPanel6"
        Me.KryptonPanel6.Size = New System.Drawing.Size(276, 250)
        Me.KryptonPanel6.TabIndex = 4
        '
        'lvHouseDocs
        '
        Me.lvHouseDocs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvHouseDocs.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvHouseDocs.HideSelection = False
        Me.lvHouseDocs.LargeImageList = Me.imglstMasterDocs
        Me.lvHouseDocs.Location = New System.Drawing.Point(6, 5)
        Me.lvHouseDocs.MultiSelect = False
        Me.lvHouseDocs.Name = "lvHouseDocs"
        Me.lvHouseDocs.ShowItemToolTips = True
        Me.lvHouseDocs.Size = New System.Drawing.Size(257, 211)
        Me.lvHouseDocs.SmallImageList = Me.imglstMasterDocs
        Me.lvHouseDocs.TabIndex = 0
        Me.lvHouseDocs.UseCompatibleStateImageBehavior = False
        '
        'PicDocument
        '
        Me.PicDocument.BackColor = System.Drawing.Color.White
        Me.PicDocument.Location = New System.Drawing.Point(130, 34)
        Me.PicDocument.MinimumSize = New System.Drawing.Size(300, 400)
        Me.PicDocument.Name = "PicDocument"
        Me.PicDocument.Size = New System.Drawing.Size(456, 410)
        Me.PicDocument.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicDocument.TabIndex = 9
        Me.PicDocument.TabStop = False
        '
        'pnlDetails
        '
        Me.pnlDetails.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlDetails.Controls.Add(Me.lblVendor)
        Me.pnlDetails.Controls.Add(Me.lblDescription)
        Me.pnlDetails.Controls.Add(Me.lblDocType)
        Me.pnlDetails.Controls.Add(Me.lblDocNumber)
        Me.pnlDetails.Controls.Add(Me.btnNewDocument)
        Me.pnlDetails.Controls.Add(Me.KryptonLabel5)
        Me.pnlDetails.Controls.Add(Me.KryptonLabel4)
        Me.pnlDetails.Controls.Add(Me.KryptonLabel3)
        Me.pnlDetails.Controls.Add(Me.KryptonLabel2)
        Me.pnlDetails.Location = New System.Drawing.Point(845, 271)
        Me.pnlDetails.Name = "pnlDetails"
        Me.pnlDetails.Size = New System.Drawing.Size(151, 283)
        Me.pnlDetails.TabIndex = 10
        Me.pnlDetails.Visible = False
        '
        'lblVendor
        '
        Me.lblVendor.BackColor = System.Drawing.Color.White
        Me.lblVendor.Location = New System.Drawing.Point(9, 62)
        Me.lblVendor.Multiline = True
        Me.lblVendor.Name = "lblVendor"
        Me.lblVendor.ReadOnly = True
        Me.lblVendor.Size = New System.Drawing.Size(132, 33)
        Me.lblVendor.TabIndex = 5
        '
        'lblDescription
        '
        Me.lblDescription.BackColor = System.Drawing.Color.White
        Me.lblDescription.Location = New System.Drawing.Point(11, 156)
        Me.lblDescription.Multiline = True
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.ReadOnly = True
        Me.lblDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.lblDescription.Size = New System.Drawing.Size(130, 80)
        Me.lblDescription.TabIndex = 4
        '
        'lblDocType
        '
        Me.lblDocType.BackColor = System.Drawing.Color.Transparent
        Me.lblDocType.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDocType.Location = New System.Drawing.Point(9, 111)
        Me.lblDocType.Name = "lblDocType"
        Me.lblDocType.Size = New System.Drawing.Size(132, 23)
        Me.lblDocType.TabIndex = 3
        '
        'lblDocNumber
        '
        Me.lblDocNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblDocNumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDocNumber.Location = New System.Drawing.Point(9, 20)
        Me.lblDocNumber.Name = "lblDocNumber"
        Me.lblDocNumber.Size = New System.Drawing.Size(132, 23)
        Me.lblDocNumber.TabIndex = 3
        '
        'btnNewDocument
        '
        Me.btnNewDocument.Location = New System.Drawing.Point(9, 236)
        Me.btnNewDocument.Name = "btnNewDocument"
        Me.btnNewDocument.Size = New System.Drawing.Size(130, 44)
        Me.btnNewDocument.TabIndex = 1
        Me.btnNewDocument.Values.Text = "New Document"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(5, 92)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(100, 20)
        Me.KryptonLabel5.TabIndex = 0
        Me.KryptonLabel5.Values.Text = "Document Type:"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(5, 45)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel4.TabIndex = 0
        Me.KryptonLabel4.Values.Text = "Company:"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(5, 137)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(75, 20)
        Me.KryptonLabel3.TabIndex = 0
        Me.KryptonLabel3.Values.Text = "Description:"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(5, 3)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(118, 20)
        Me.KryptonLabel2.TabIndex = 0
        Me.KryptonLabel2.Values.Text = "Document Number:"
        '
        'KryptonPanel7
        '
        Me.KryptonPanel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel7.Controls.Add(Me.ToolStrip1)
        Me.KryptonPanel7.Location = New System.Drawing.Point(299, 2)
        Me.KryptonPanel7.Name = "KryptonPanel7"
        Me.KryptonPanel7.Size = New System.Drawing.Size(697, 37)
        Me.KryptonPanel7.TabIndex = 11
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsRotateLeft, Me.ToolStripButton2, Me.tsZoomIn, Me.tsZoomOut, Me.tsBestfit, Me.tsSave, Me.tsPrint, Me.tsNewDoc, Me.ToolStripSeparator1, Me.tsShowDetails})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, -1)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(592, 38)
        Me.ToolStrip1.TabIndex = 9
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsRotateLeft
        '
        Me.tsRotateLeft.Image = CType(resources.GetObject("tsRotateLeft.Image"), System.Drawing.Image)
        Me.tsRotateLeft.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsRotateLeft.Name = "tsRotateLeft"
        Me.tsRotateLeft.Size = New System.Drawing.Size(68, 35)
        Me.tsRotateLeft.Text = "Rotate Left"
        Me.tsRotateLeft.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(76, 35)
        Me.ToolStripButton2.Text = "Rotate Right"
        Me.ToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsZoomIn
        '
        Me.tsZoomIn.Image = CType(resources.GetObject("tsZoomIn.Image"), System.Drawing.Image)
        Me.tsZoomIn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsZoomIn.Name = "tsZoomIn"
        Me.tsZoomIn.Size = New System.Drawing.Size(56, 35)
        Me.tsZoomIn.Text = "Zoom In"
        Me.tsZoomIn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsZoomOut
        '
        Me.tsZoomOut.Image = CType(resources.GetObject("tsZoomOut.Image"), System.Drawing.Image)
        Me.tsZoomOut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsZoomOut.Name = "tsZoomOut"
        Me.tsZoomOut.Size = New System.Drawing.Size(66, 35)
        Me.tsZoomOut.Text = "Zoom Out"
        Me.tsZoomOut.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsBestfit
        '
        Me.tsBestfit.Image = CType(resources.GetObject("tsBestfit.Image"), System.Drawing.Image)
        Me.tsBestfit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBestfit.Name = "tsBestfit"
        Me.tsBestfit.Size = New System.Drawing.Size(49, 35)
        Me.tsBestfit.Text = "Best Fit"
        Me.tsBestfit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsSave
        '
        Me.tsSave.Image = CType(resources.GetObject("tsSave.Image"), System.Drawing.Image)
        Me.tsSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsSave.Name = "tsSave"
        Me.tsSave.Size = New System.Drawing.Size(35, 35)
        Me.tsSave.Text = "Save"
        Me.tsSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsPrint
        '
        Me.tsPrint.Image = CType(resources.GetObject("tsPrint.Image"), System.Drawing.Image)
        Me.tsPrint.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsPrint.Name = "tsPrint"
        Me.tsPrint.Size = New System.Drawing.Size(36, 35)
        Me.tsPrint.Text = "Print"
        Me.tsPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'tsNewDoc
        '
        Me.tsNewDoc.Image = CType(resources.GetObject("tsNewDoc.Image"), System.Drawing.Image)
        Me.tsNewDoc.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsNewDoc.Name = "tsNewDoc"
        Me.tsNewDoc.Size = New System.Drawing.Size(94, 35)
        Me.tsNewDoc.Text = "New Document"
        Me.tsNewDoc.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 38)
        '
        'tsShowDetails
        '
        Me.tsShowDetails.Image = CType(resources.GetObject("tsShowDetails.Image"), System.Drawing.Image)
        Me.tsShowDetails.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsShowDetails.Name = "tsShowDetails"
        Me.tsShowDetails.Size = New System.Drawing.Size(94, 35)
        Me.tsShowDetails.Text = "Show Details"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.btnSelectBL)
        Me.KryptonPanel1.Controls.Add(Me.btnSearch)
        Me.KryptonPanel1.Controls.Add(Me.txtBL)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel40)
        Me.KryptonPanel1.Controls.Add(Me.lvPending)
        Me.KryptonPanel1.Controls.Add(Me.KryptonPanel6)
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(293, 568)
        Me.KryptonPanel1.TabIndex = 3
        '
        'btnSelectBL
        '
        Me.btnSelectBL.Location = New System.Drawing.Point(168, 45)
        Me.btnSelectBL.Name = "btnSelectBL"
        Me.btnSelectBL.Size = New System.Drawing.Size(92, 24)
        Me.btnSelectBL.TabIndex = 134
        Me.btnSelectBL.Values.Text = "Select BL"
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(87, 45)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(72, 24)
        Me.btnSearch.TabIndex = 133
        Me.btnSearch.Values.Text = "Search BL"
        '
        'txtBL
        '
        Me.txtBL.Location = New System.Drawing.Point(134, 12)
        Me.txtBL.Name = "txtBL"
        Me.txtBL.Size = New System.Drawing.Size(147, 23)
        Me.txtBL.TabIndex = 132
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.Location = New System.Drawing.Point(7, 12)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(117, 18)
        Me.KryptonLabel40.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel40.TabIndex = 131
        Me.KryptonLabel40.Values.Text = "Search BL / Client:"
        '
        'lvPending
        '
        Me.lvPending.AllColumns.Add(Me.OlvColumn1)
        Me.lvPending.AllColumns.Add(Me.OlvColumn2)
        Me.lvPending.AllColumns.Add(Me.OlvColumn5)
        Me.lvPending.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvPending.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvPending.CellEditUseWholeCell = False
        Me.lvPending.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn1, Me.OlvColumn2, Me.OlvColumn5})
        Me.lvPending.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvPending.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvPending.FullRowSelect = True
        Me.lvPending.GridLines = True
        Me.lvPending.HideSelection = False
        Me.lvPending.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvPending.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvPending.Location = New System.Drawing.Point(5, 79)
        Me.lvPending.Name = "lvPending"
        Me.lvPending.ShowGroups = False
        Me.lvPending.Size = New System.Drawing.Size(287, 200)
        Me.lvPending.TabIndex = 130
        Me.lvPending.UseCompatibleStateImageBehavior = False
        Me.lvPending.View = System.Windows.Forms.View.Details
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn1.Text = "Bill of Lading"
        Me.OlvColumn1.Width = 138
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "client.name"
        Me.OlvColumn2.IsEditable = False
        Me.OlvColumn2.Text = "Client"
        Me.OlvColumn2.Width = 218
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "norrarix.oceanmaster.ContainerMix"
        Me.OlvColumn5.IsEditable = False
        Me.OlvColumn5.Text = "Containers"
        Me.OlvColumn5.Width = 116
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddDocumentToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(159, 26)
        '
        'AddDocumentToolStripMenuItem
        '
        Me.AddDocumentToolStripMenuItem.Name = "AddDocumentToolStripMenuItem"
        Me.AddDocumentToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.AddDocumentToolStripMenuItem.Text = "Add  Document"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'pnlimg
        '
        Me.pnlimg.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlimg.AutoScroll = True
        Me.pnlimg.BackColor = System.Drawing.Color.Black
        Me.pnlimg.Controls.Add(Me.PicDocument)
        Me.pnlimg.Location = New System.Drawing.Point(299, 45)
        Me.pnlimg.Name = "pnlimg"
        Me.pnlimg.Size = New System.Drawing.Size(697, 566)
        Me.pnlimg.TabIndex = 12
        '
        'frmDocumentManagement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1008, 617)
        Me.Controls.Add(Me.pnlDetails)
        Me.Controls.Add(Me.pnlimg)
        Me.Controls.Add(Me.KryptonPanel7)
        Me.Controls.Add(Me.tvMaster)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDocumentManagement"
        Me.Text = "Shipment Document"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.KryptonPanel6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel6.ResumeLayout(False)
        CType(Me.PicDocument, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDetails.ResumeLayout(False)
        Me.pnlDetails.PerformLayout()
        CType(Me.KryptonPanel7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel7.ResumeLayout(False)
        Me.KryptonPanel7.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.lvPending, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.pnlimg.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tvMaster As System.Windows.Forms.TreeView
    Friend WithEvents KryptonPanel6 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lvHouseDocs As System.Windows.Forms.ListView
    Friend WithEvents imglstMasterDocs As System.Windows.Forms.ImageList
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsRotateLeft As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlDetails As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents tsZoomIn As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsZoomOut As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents KryptonPanel7 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents PicDocument As System.Windows.Forms.PictureBox
    Friend WithEvents tsNewDoc As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnNewDocument As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents tsBestfit As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblDocType As System.Windows.Forms.Label
    Friend WithEvents lblDocNumber As System.Windows.Forms.Label
    Friend WithEvents prntImage As System.Drawing.Printing.PrintDocument
    Friend WithEvents tsPrint As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents lblDescription As System.Windows.Forms.TextBox
    Friend WithEvents lblVendor As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsShowDetails As System.Windows.Forms.ToolStripButton
    Friend WithEvents pnlimg As System.Windows.Forms.Panel
    Friend WithEvents lvPending As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents txtBL As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel40 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnSelectBL As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnSearch As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents AddDocumentToolStripMenuItem As ToolStripMenuItem
End Class
