<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIStoreinventory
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIStoreinventory))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditPurchaseOrderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuSaveAsPDF = New System.Windows.Forms.ToolStripMenuItem()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.lvInventory = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn8 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn10 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn9 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn13 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboStore = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.lnkRefresh = New System.Windows.Forms.LinkLabel()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.txtCalcPeriod = New MaskedTextBox.MaskedTextBox()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnkCalculateMetrics = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.bgWorker = New System.ComponentModel.BackgroundWorker()
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn6 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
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
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'lvInventory
        '
        Me.lvInventory.AllColumns.Add(Me.OlvColumn4)
        Me.lvInventory.AllColumns.Add(Me.OlvColumn8)
        Me.lvInventory.AllColumns.Add(Me.OlvColumn10)
        Me.lvInventory.AllColumns.Add(Me.OlvColumn9)
        Me.lvInventory.AllColumns.Add(Me.OlvColumn13)
        Me.lvInventory.AllColumns.Add(Me.OlvColumn5)
        Me.lvInventory.AllColumns.Add(Me.OlvColumn1)
        Me.lvInventory.AllColumns.Add(Me.OlvColumn2)
        Me.lvInventory.AllColumns.Add(Me.OlvColumn3)
        Me.lvInventory.AllColumns.Add(Me.OlvColumn6)
        Me.lvInventory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvInventory.CellEditUseWholeCell = False
        Me.lvInventory.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn4, Me.OlvColumn8, Me.OlvColumn10, Me.OlvColumn9, Me.OlvColumn13, Me.OlvColumn5, Me.OlvColumn1, Me.OlvColumn2, Me.OlvColumn3, Me.OlvColumn6})
        Me.lvInventory.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvInventory.FullRowSelect = True
        Me.lvInventory.GridLines = True
        Me.lvInventory.HideSelection = False
        Me.lvInventory.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvInventory.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvInventory.Location = New System.Drawing.Point(1, 42)
        Me.lvInventory.MultiSelect = False
        Me.lvInventory.Name = "lvInventory"
        Me.lvInventory.ShowGroups = False
        Me.lvInventory.Size = New System.Drawing.Size(1085, 473)
        Me.lvInventory.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvInventory.TabIndex = 112
        Me.lvInventory.UseCompatibleStateImageBehavior = False
        Me.lvInventory.View = System.Windows.Forms.View.Details
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "ProductItem.chargename"
        Me.OlvColumn4.Text = "Item Description"
        Me.OlvColumn4.Width = 192
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "Category.name"
        Me.OlvColumn8.AspectToStringFormat = ""
        Me.OlvColumn8.Text = "Category"
        Me.OlvColumn8.Width = 120
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "ProductItem.ProductCode"
        Me.OlvColumn10.Text = "Code"
        Me.OlvColumn10.Width = 90
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "Qty"
        Me.OlvColumn9.Text = "Qty"
        Me.OlvColumn9.Width = 45
        '
        'OlvColumn13
        '
        Me.OlvColumn13.AspectName = "ReorderLevel"
        Me.OlvColumn13.Text = "Reorder Level"
        Me.OlvColumn13.Width = 80
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "CostPrice"
        Me.OlvColumn5.Text = "Last Cost Price"
        Me.OlvColumn5.Width = 87
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "LastStockDate"
        Me.OlvColumn1.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn1.Text = "Last Stock Date"
        Me.OlvColumn1.Width = 89
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "Supplier.name"
        Me.OlvColumn2.Text = "Last Supplier"
        Me.OlvColumn2.Width = 183
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(3, 8)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(92, 20)
        Me.KryptonLabel7.TabIndex = 103
        Me.KryptonLabel7.Values.Text = "SELECT STORE:"
        '
        'cboStore
        '
        Me.cboStore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStore.FormattingEnabled = True
        Me.cboStore.Location = New System.Drawing.Point(100, 8)
        Me.cboStore.Name = "cboStore"
        Me.cboStore.Size = New System.Drawing.Size(214, 21)
        Me.cboStore.TabIndex = 102
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(326, 7)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(58, 20)
        Me.KryptonLabel1.TabIndex = 103
        Me.KryptonLabel1.Values.Text = "SEARCH:"
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(390, 8)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(132, 20)
        Me.txtSearch.TabIndex = 113
        '
        'lnkRefresh
        '
        Me.lnkRefresh.AutoSize = True
        Me.lnkRefresh.Location = New System.Drawing.Point(528, 9)
        Me.lnkRefresh.Name = "lnkRefresh"
        Me.lnkRefresh.Size = New System.Drawing.Size(44, 13)
        Me.lnkRefresh.TabIndex = 115
        Me.lnkRefresh.TabStop = True
        Me.lnkRefresh.Text = "Refresh"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.txtCalcPeriod)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.lnkCalculateMetrics)
        Me.KryptonPanel1.Location = New System.Drawing.Point(605, 7)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(425, 29)
        Me.KryptonPanel1.TabIndex = 118
        '
        'txtCalcPeriod
        '
        Me.txtCalcPeriod.Location = New System.Drawing.Point(365, 3)
        Me.txtCalcPeriod.Masked = MaskedTextBox.Mask.Numeric
        Me.txtCalcPeriod.Name = "txtCalcPeriod"
        Me.txtCalcPeriod.Size = New System.Drawing.Size(35, 20)
        Me.txtCalcPeriod.TabIndex = 148
        Me.txtCalcPeriod.Text = "6"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(187, 4)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(175, 20)
        Me.KryptonLabel2.TabIndex = 1
        Me.KryptonLabel2.Values.Text = "Avg. Mthly Issues Calc. Period:"
        '
        'lnkCalculateMetrics
        '
        Me.lnkCalculateMetrics.Location = New System.Drawing.Point(7, 5)
        Me.lnkCalculateMetrics.Name = "lnkCalculateMetrics"
        Me.lnkCalculateMetrics.Size = New System.Drawing.Size(158, 20)
        Me.lnkCalculateMetrics.TabIndex = 0
        Me.lnkCalculateMetrics.Values.Text = "Calculate Inventory Metrics"
        '
        'bgWorker
        '
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "AvgMthlyIssue"
        Me.OlvColumn3.Text = "Avg. Mthly Issue"
        Me.OlvColumn3.Width = 97
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "MaxStockQty"
        Me.OlvColumn6.Text = "Max. Stock Qty"
        Me.OlvColumn6.Width = 92
        '
        'UIStoreinventory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1092, 516)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.lnkRefresh)
        Me.Controls.Add(Me.txtSearch)
        Me.Controls.Add(Me.KryptonLabel1)
        Me.Controls.Add(Me.KryptonLabel7)
        Me.Controls.Add(Me.cboStore)
        Me.Controls.Add(Me.lvInventory)
        Me.Name = "UIStoreinventory"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Stores & Inventory"
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents ErrorProvider1 As ErrorProvider
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents cmuSaveAsPDF As ToolStripMenuItem
    Friend WithEvents EditPurchaseOrderToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents lvInventory As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn8 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn9 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn10 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn13 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboStore As Stimulsoft.Controls.StiComboBox
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents txtSearch As TextBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lnkRefresh As LinkLabel
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents txtCalcPeriod As MaskedTextBox.MaskedTextBox
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lnkCalculateMetrics As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents bgWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn6 As BrightIdeasSoftware.OLVColumn
End Class
