<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIFixedAssets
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIFixedAssets))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tbNew = New System.Windows.Forms.ToolStripButton()
        Me.tbEdit = New System.Windows.Forms.ToolStripButton()
        Me.tbDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tbDepreciate = New System.Windows.Forms.ToolStripButton()
        Me.tsRefresh = New System.Windows.Forms.ToolStripButton()
        Me.tbSellAssets = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tbDiscardAsset = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsDiscardedItems = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.tsTxtSearchAsset = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsBtnSearch = New System.Windows.Forms.ToolStripButton()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtNotes = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.lvFixedAssets = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn11 = CType(New BrightIdeasSoftware.OLVColumn(),BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn9 = CType(New BrightIdeasSoftware.OLVColumn(),BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn10 = CType(New BrightIdeasSoftware.OLVColumn(),BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn12 = CType(New BrightIdeasSoftware.OLVColumn(),BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(),BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn13 = CType(New BrightIdeasSoftware.OLVColumn(),BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn14 = CType(New BrightIdeasSoftware.OLVColumn(),BrightIdeasSoftware.OLVColumn)
        Me.ToolStrip1.SuspendLayout
        CType(Me.KryptonPanel1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.KryptonPanel1.SuspendLayout
        CType(Me.lvFixedAssets,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"),System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "1321282413_user-home.ico")
        Me.ImageList1.Images.SetKeyName(1, "1283725877_my_documents.ico")
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9!)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tbNew, Me.tbEdit, Me.tbDelete, Me.ToolStripSeparator2, Me.tbDepreciate, Me.tsRefresh, Me.tbSellAssets, Me.ToolStripSeparator1, Me.tbDiscardAsset, Me.ToolStripSeparator3, Me.tsDiscardedItems, Me.ToolStripSeparator4, Me.ToolStripLabel1, Me.tsTxtSearchAsset, Me.ToolStripSeparator5, Me.tsBtnSearch})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(982, 25)
        Me.ToolStrip1.TabIndex = 4
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tbNew
        '
        Me.tbNew.Image = CType(resources.GetObject("tbNew.Image"),System.Drawing.Image)
        Me.tbNew.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbNew.Name = "tbNew"
        Me.tbNew.Size = New System.Drawing.Size(82, 22)
        Me.tbNew.Text = "New Asset"
        '
        'tbEdit
        '
        Me.tbEdit.Enabled = false
        Me.tbEdit.Image = CType(resources.GetObject("tbEdit.Image"),System.Drawing.Image)
        Me.tbEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbEdit.Name = "tbEdit"
        Me.tbEdit.Size = New System.Drawing.Size(85, 22)
        Me.tbEdit.Text = "Edit Details"
        '
        'tbDelete
        '
        Me.tbDelete.Enabled = false
        Me.tbDelete.Image = CType(resources.GetObject("tbDelete.Image"),System.Drawing.Image)
        Me.tbDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbDelete.Name = "tbDelete"
        Me.tbDelete.Size = New System.Drawing.Size(60, 22)
        Me.tbDelete.Text = "Delete"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tbDepreciate
        '
        Me.tbDepreciate.Enabled = false
        Me.tbDepreciate.Image = CType(resources.GetObject("tbDepreciate.Image"),System.Drawing.Image)
        Me.tbDepreciate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbDepreciate.Name = "tbDepreciate"
        Me.tbDepreciate.Size = New System.Drawing.Size(197, 22)
        Me.tbDepreciate.Text = "Depreciate Asset / Depreciations"
        '
        'tsRefresh
        '
        Me.tsRefresh.Image = CType(resources.GetObject("tsRefresh.Image"),System.Drawing.Image)
        Me.tsRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsRefresh.Name = "tsRefresh"
        Me.tsRefresh.Size = New System.Drawing.Size(145, 22)
        Me.tsRefresh.Text = "Refresh Current Assets"
        '
        'tbSellAssets
        '
        Me.tbSellAssets.Enabled = false
        Me.tbSellAssets.Image = CType(resources.GetObject("tbSellAssets.Image"),System.Drawing.Image)
        Me.tbSellAssets.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbSellAssets.Name = "tbSellAssets"
        Me.tbSellAssets.Size = New System.Drawing.Size(76, 22)
        Me.tbSellAssets.Text = "Sell Asset"
        Me.tbSellAssets.Visible = false
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tbDiscardAsset
        '
        Me.tbDiscardAsset.Image = CType(resources.GetObject("tbDiscardAsset.Image"),System.Drawing.Image)
        Me.tbDiscardAsset.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbDiscardAsset.Name = "tbDiscardAsset"
        Me.tbDiscardAsset.Size = New System.Drawing.Size(149, 22)
        Me.tbDiscardAsset.Text = "Discard Selected Assets"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'tsDiscardedItems
        '
        Me.tsDiscardedItems.Image = CType(resources.GetObject("tsDiscardedItems.Image"),System.Drawing.Image)
        Me.tsDiscardedItems.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsDiscardedItems.Name = "tsDiscardedItems"
        Me.tsDiscardedItems.Size = New System.Drawing.Size(111, 22)
        Me.tsDiscardedItems.Text = "Discarded Items"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(42, 22)
        Me.ToolStripLabel1.Text = "Search"
        '
        'tsTxtSearchAsset
        '
        Me.tsTxtSearchAsset.Font = New System.Drawing.Font("Segoe UI", 9!)
        Me.tsTxtSearchAsset.Name = "tsTxtSearchAsset"
        Me.tsTxtSearchAsset.Size = New System.Drawing.Size(100, 23)
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 25)
        '
        'tsBtnSearch
        '
        Me.tsBtnSearch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsBtnSearch.Image = CType(resources.GetObject("tsBtnSearch.Image"),System.Drawing.Image)
        Me.tsBtnSearch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnSearch.Name = "tsBtnSearch"
        Me.tsBtnSearch.Size = New System.Drawing.Size(23, 20)
        Me.tsBtnSearch.Text = "ToolStripButton1"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.lblResults)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Controls.Add(Me.txtNotes)
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 337)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(980, 72)
        Me.KryptonPanel1.TabIndex = 5
        '
        'lblResults
        '
        Me.lblResults.AutoSize = true
        Me.lblResults.BackColor = System.Drawing.Color.Transparent
        Me.lblResults.ForeColor = System.Drawing.Color.Red
        Me.lblResults.Location = New System.Drawing.Point(761, 9)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(10, 13)
        Me.lblResults.TabIndex = 2
        Me.lblResults.Text = "."
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(5, 3)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(46, 20)
        Me.KryptonLabel1.TabIndex = 1
        Me.KryptonLabel1.Values.Text = "Notes:"
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(58, 3)
        Me.txtNotes.Multiline = true
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(498, 61)
        Me.txtNotes.TabIndex = 0
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'lvFixedAssets
        '
        Me.lvFixedAssets.AllColumns.Add(Me.OlvColumn11)
        Me.lvFixedAssets.AllColumns.Add(Me.OlvColumn9)
        Me.lvFixedAssets.AllColumns.Add(Me.OlvColumn10)
        Me.lvFixedAssets.AllColumns.Add(Me.OlvColumn12)
        Me.lvFixedAssets.AllColumns.Add(Me.OlvColumn1)
        Me.lvFixedAssets.AllColumns.Add(Me.OlvColumn13)
        Me.lvFixedAssets.AllColumns.Add(Me.OlvColumn14)
        Me.lvFixedAssets.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top  _
            Or System.Windows.Forms.AnchorStyles.Bottom)  _
            Or System.Windows.Forms.AnchorStyles.Left)  _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lvFixedAssets.CellEditUseWholeCell = false
        Me.lvFixedAssets.CheckBoxes = true
        Me.lvFixedAssets.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn11, Me.OlvColumn9, Me.OlvColumn10, Me.OlvColumn12, Me.OlvColumn1, Me.OlvColumn13, Me.OlvColumn14})
        Me.lvFixedAssets.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvFixedAssets.Font = New System.Drawing.Font("Tahoma", 8.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lvFixedAssets.FullRowSelect = true
        Me.lvFixedAssets.GridLines = true
        Me.lvFixedAssets.HideSelection = false
        Me.lvFixedAssets.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvFixedAssets.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvFixedAssets.Location = New System.Drawing.Point(2, 28)
        Me.lvFixedAssets.MultiSelect = false
        Me.lvFixedAssets.Name = "lvFixedAssets"
        Me.lvFixedAssets.Size = New System.Drawing.Size(980, 303)
        Me.lvFixedAssets.TabIndex = 24
        Me.lvFixedAssets.UseAlternatingBackColors = true
        Me.lvFixedAssets.UseCellFormatEvents = true
        Me.lvFixedAssets.UseCompatibleStateImageBehavior = false
        Me.lvFixedAssets.View = System.Windows.Forms.View.Details
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "AssetType.Name"
        Me.OlvColumn11.IsEditable = false
        Me.OlvColumn11.Text = "Asset Type"
        Me.OlvColumn11.Width = 1
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "Description"
        Me.OlvColumn9.IsEditable = false
        Me.OlvColumn9.Text = "Fixed Asset"
        Me.OlvColumn9.Width = 150
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "dateAcquired"
        Me.OlvColumn10.AspectToStringFormat = "{0:dd .MMM . yyyy}"
        Me.OlvColumn10.IsEditable = false
        Me.OlvColumn10.Text = "Date Acquired"
        Me.OlvColumn10.Width = 100
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "Dept.name"
        Me.OlvColumn12.AspectToStringFormat = ""
        Me.OlvColumn12.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.OlvColumn12.HeaderForeColor = System.Drawing.Color.Green
        Me.OlvColumn12.IsEditable = false
        Me.OlvColumn12.Text = "Dept"
        Me.OlvColumn12.Width = 150
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "SerialNo"
        Me.OlvColumn1.Text = "Serial No"
        Me.OlvColumn1.Width = 200
        '
        'OlvColumn13
        '
        Me.OlvColumn13.AspectName = "RegistrationNo"
        Me.OlvColumn13.AspectToStringFormat = ""
        Me.OlvColumn13.IsEditable = false
        Me.OlvColumn13.Text = "Registration No"
        Me.OlvColumn13.Width = 150
        '
        'OlvColumn14
        '
        Me.OlvColumn14.AspectName = "AllottedTo.name"
        Me.OlvColumn14.AspectToStringFormat = "{0:#,0.00}"
        Me.OlvColumn14.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.OlvColumn14.HeaderForeColor = System.Drawing.Color.Green
        Me.OlvColumn14.Text = "Staff User"
        Me.OlvColumn14.Width = 150
        '
        'UIFixedAssets
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(982, 410)
        Me.Controls.Add(Me.lvFixedAssets)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.Name = "UIFixedAssets"
        Me.Text = "Fixed Assets Register"
        Me.ToolStrip1.ResumeLayout(false)
        Me.ToolStrip1.PerformLayout
        CType(Me.KryptonPanel1,System.ComponentModel.ISupportInitialize).EndInit
        Me.KryptonPanel1.ResumeLayout(false)
        Me.KryptonPanel1.PerformLayout
        CType(Me.lvFixedAssets,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tbNew As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbDepreciate As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbSellAssets As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtNotes As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents lvFixedAssets As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn11 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn9 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn10 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn12 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn13 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn14 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents tsRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents tbDiscardAsset As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsDiscardedItems As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsTxtSearchAsset As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsBtnSearch As System.Windows.Forms.ToolStripButton
End Class
