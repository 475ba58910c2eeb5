<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIOpenBalances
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
        Me.dtpOpeningBalanceYear = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.cboStore = New Stimulsoft.Controls.StiComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.prbarBal = New System.Windows.Forms.ProgressBar()
        Me.lvProducts = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn12 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn8 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        CType(Me.lvProducts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtpOpeningBalanceYear
        '
        Me.dtpOpeningBalanceYear.CustomFormat = "dd MMM yyyy"
        Me.dtpOpeningBalanceYear.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpOpeningBalanceYear.Location = New System.Drawing.Point(131, 15)
        Me.dtpOpeningBalanceYear.Name = "dtpOpeningBalanceYear"
        Me.dtpOpeningBalanceYear.Size = New System.Drawing.Size(126, 20)
        Me.dtpOpeningBalanceYear.TabIndex = 115
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 13)
        Me.Label1.TabIndex = 116
        Me.Label1.Text = "Opening Balance Year"
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.Location = New System.Drawing.Point(573, 463)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(167, 34)
        Me.Button1.TabIndex = 117
        Me.Button1.Text = "SET BALANCE"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cboStore
        '
        Me.cboStore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStore.FormattingEnabled = True
        Me.cboStore.Items.AddRange(New Object() {"PENDING", "APPROVED", "REJECTED", "RECEIVED", "QUERIED"})
        Me.cboStore.Location = New System.Drawing.Point(348, 15)
        Me.cboStore.Name = "cboStore"
        Me.cboStore.Size = New System.Drawing.Size(271, 21)
        Me.cboStore.TabIndex = 128
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(294, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 15)
        Me.Label6.TabIndex = 129
        Me.Label6.Text = "Stores:"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(680, 15)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(44, 13)
        Me.LinkLabel1.TabIndex = 130
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Refresh"
        '
        'prbarBal
        '
        Me.prbarBal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.prbarBal.Location = New System.Drawing.Point(12, 474)
        Me.prbarBal.Name = "prbarBal"
        Me.prbarBal.Size = New System.Drawing.Size(231, 23)
        Me.prbarBal.TabIndex = 131
        '
        'lvProducts
        '
        Me.lvProducts.AllColumns.Add(Me.OlvColumn2)
        Me.lvProducts.AllColumns.Add(Me.OlvColumn12)
        Me.lvProducts.AllColumns.Add(Me.OlvColumn8)
        Me.lvProducts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvProducts.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvProducts.CellEditUseWholeCell = False
        Me.lvProducts.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn2, Me.OlvColumn12, Me.OlvColumn8})
        Me.lvProducts.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvProducts.FullRowSelect = True
        Me.lvProducts.GridLines = True
        Me.lvProducts.HideSelection = False
        Me.lvProducts.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvProducts.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvProducts.Location = New System.Drawing.Point(12, 47)
        Me.lvProducts.Name = "lvProducts"
        Me.lvProducts.ShowGroups = False
        Me.lvProducts.Size = New System.Drawing.Size(771, 410)
        Me.lvProducts.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvProducts.TabIndex = 132
        Me.lvProducts.UseCompatibleStateImageBehavior = False
        Me.lvProducts.View = System.Windows.Forms.View.Details
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "ProductItem.chargename"
        Me.OlvColumn2.AspectToStringFormat = ""
        Me.OlvColumn2.IsEditable = False
        Me.OlvColumn2.Text = "Item Description"
        Me.OlvColumn2.Width = 500
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "Qty"
        Me.OlvColumn12.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OlvColumn12.HeaderForeColor = System.Drawing.Color.Green
        Me.OlvColumn12.HeaderTextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OlvColumn12.Text = "Qty"
        Me.OlvColumn12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OlvColumn12.ToolTipText = "Enter Qty"
        Me.OlvColumn12.Width = 143
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "ProductItem.Unitmeasure.chargeunitmeasurename"
        Me.OlvColumn8.IsEditable = False
        Me.OlvColumn8.Text = "Unit"
        Me.OlvColumn8.Width = 120
        '
        'UIOpenBalances
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(821, 505)
        Me.Controls.Add(Me.lvProducts)
        Me.Controls.Add(Me.prbarBal)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.cboStore)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dtpOpeningBalanceYear)
        Me.Name = "UIOpenBalances"
        Me.Text = "Open Balances"
        CType(Me.lvProducts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents dtpOpeningBalanceYear As DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents cboStore As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents prbarBal As ProgressBar
    Friend WithEvents lvProducts As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn12 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn8 As BrightIdeasSoftware.OLVColumn
End Class
