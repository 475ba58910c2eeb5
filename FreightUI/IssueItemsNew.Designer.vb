<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IssueItemsNew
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IssueItemsNew))
        Me.pnlIssueItems = New System.Windows.Forms.Panel()
        Me.lnkDenerateRefNo = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.cboDept = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboEmployee = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboLocation = New Stimulsoft.Controls.StiComboBox()
        Me.cboStores = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpDateDispatched = New System.Windows.Forms.DateTimePicker()
        Me.txtRefNo = New System.Windows.Forms.TextBox()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtRequestNo = New System.Windows.Forms.TextBox()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.dgvStockIssues = New System.Windows.Forms.DataGridView()
        Me.cboDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtStock = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtCostPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtChargeAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.vChargeID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtItemDetailID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtOldQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnSupply = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lblQty = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblAmount = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnRemove = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lnkViewItems = New System.Windows.Forms.LinkLabel()
        Me.OlvColumn20 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn1 = New BrightIdeasSoftware.OLVColumn()
        Me.lvCharges = New BrightIdeasSoftware.ObjectListView()
        Me.btnRefreshEmployees = New System.Windows.Forms.LinkLabel()
        Me.pnlIssueItems.SuspendLayout()
        CType(Me.dgvStockIssues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlIssueItems
        '
        Me.pnlIssueItems.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlIssueItems.Controls.Add(Me.btnRefreshEmployees)
        Me.pnlIssueItems.Controls.Add(Me.lnkDenerateRefNo)
        Me.pnlIssueItems.Controls.Add(Me.cboDept)
        Me.pnlIssueItems.Controls.Add(Me.KryptonLabel39)
        Me.pnlIssueItems.Controls.Add(Me.cboEmployee)
        Me.pnlIssueItems.Controls.Add(Me.KryptonLabel40)
        Me.pnlIssueItems.Controls.Add(Me.Label5)
        Me.pnlIssueItems.Controls.Add(Me.KryptonLabel2)
        Me.pnlIssueItems.Controls.Add(Me.cboLocation)
        Me.pnlIssueItems.Controls.Add(Me.cboStores)
        Me.pnlIssueItems.Controls.Add(Me.KryptonLabel7)
        Me.pnlIssueItems.Controls.Add(Me.KryptonLabel5)
        Me.pnlIssueItems.Controls.Add(Me.dtpDateDispatched)
        Me.pnlIssueItems.Controls.Add(Me.txtRefNo)
        Me.pnlIssueItems.Controls.Add(Me.KryptonLabel6)
        Me.pnlIssueItems.Location = New System.Drawing.Point(2, 3)
        Me.pnlIssueItems.Name = "pnlIssueItems"
        Me.pnlIssueItems.Size = New System.Drawing.Size(1068, 64)
        Me.pnlIssueItems.TabIndex = 124
        '
        'lnkDenerateRefNo
        '
        Me.lnkDenerateRefNo.Location = New System.Drawing.Point(1033, 6)
        Me.lnkDenerateRefNo.Name = "lnkDenerateRefNo"
        Me.lnkDenerateRefNo.Size = New System.Drawing.Size(27, 20)
        Me.lnkDenerateRefNo.TabIndex = 226
        Me.lnkDenerateRefNo.Values.Text = "RN"
        '
        'cboDept
        '
        Me.cboDept.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboDept.FormattingEnabled = True
        Me.cboDept.Location = New System.Drawing.Point(82, 34)
        Me.cboDept.Name = "cboDept"
        Me.cboDept.Size = New System.Drawing.Size(277, 21)
        Me.cboDept.TabIndex = 222
        '
        'KryptonLabel39
        '
        Me.KryptonLabel39.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel39.Location = New System.Drawing.Point(35, 34)
        Me.KryptonLabel39.Name = "KryptonLabel39"
        Me.KryptonLabel39.Size = New System.Drawing.Size(41, 20)
        Me.KryptonLabel39.TabIndex = 223
        Me.KryptonLabel39.Values.Text = "DEPT:"
        '
        'cboEmployee
        '
        Me.cboEmployee.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboEmployee.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboEmployee.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboEmployee.FormattingEnabled = True
        Me.cboEmployee.Location = New System.Drawing.Point(82, 5)
        Me.cboEmployee.Name = "cboEmployee"
        Me.cboEmployee.Size = New System.Drawing.Size(323, 21)
        Me.cboEmployee.Sorted = True
        Me.cboEmployee.TabIndex = 221
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel40.Location = New System.Drawing.Point(4, 5)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(72, 20)
        Me.KryptonLabel40.TabIndex = 224
        Me.KryptonLabel40.Values.Text = "EMPLOYEE:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(390, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 13)
        Me.Label5.TabIndex = 225
        Me.Label5.Text = "STAFF:"
        Me.Label5.Visible = False
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel2.Location = New System.Drawing.Point(443, 6)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(72, 20)
        Me.KryptonLabel2.TabIndex = 105
        Me.KryptonLabel2.Values.Text = "LOCATION:"
        '
        'cboLocation
        '
        Me.cboLocation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboLocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLocation.FormattingEnabled = True
        Me.cboLocation.Location = New System.Drawing.Point(521, 5)
        Me.cboLocation.Name = "cboLocation"
        Me.cboLocation.Size = New System.Drawing.Size(290, 21)
        Me.cboLocation.Sorted = True
        Me.cboLocation.TabIndex = 104
        '
        'cboStores
        '
        Me.cboStores.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboStores.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStores.FormattingEnabled = True
        Me.cboStores.Location = New System.Drawing.Point(521, 34)
        Me.cboStores.Name = "cboStores"
        Me.cboStores.Size = New System.Drawing.Size(290, 21)
        Me.cboStores.TabIndex = 102
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel7.Location = New System.Drawing.Point(417, 34)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(98, 20)
        Me.KryptonLabel7.TabIndex = 103
        Me.KryptonLabel7.Values.Text = "ISSUING STORE:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel5.Location = New System.Drawing.Point(819, 35)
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
        Me.dtpDateDispatched.Location = New System.Drawing.Point(907, 35)
        Me.dtpDateDispatched.Name = "dtpDateDispatched"
        Me.dtpDateDispatched.Size = New System.Drawing.Size(133, 20)
        Me.dtpDateDispatched.TabIndex = 127
        '
        'txtRefNo
        '
        Me.txtRefNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtRefNo.Location = New System.Drawing.Point(895, 5)
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Size = New System.Drawing.Size(133, 20)
        Me.txtRefNo.TabIndex = 130
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel6.Location = New System.Drawing.Point(818, 5)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel6.TabIndex = 129
        Me.KryptonLabel6.Values.Text = "SIV/ REF No:"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(646, 85)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(86, 20)
        Me.KryptonLabel4.TabIndex = 230
        Me.KryptonLabel4.Values.Text = "REQUEST NO:"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(325, 85)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(88, 20)
        Me.KryptonLabel1.TabIndex = 229
        Me.KryptonLabel1.Values.Text = "SEARCH ITEM:"
        '
        'txtRequestNo
        '
        Me.txtRequestNo.Location = New System.Drawing.Point(738, 85)
        Me.txtRequestNo.Name = "txtRequestNo"
        Me.txtRequestNo.Size = New System.Drawing.Size(197, 20)
        Me.txtRequestNo.TabIndex = 228
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(419, 85)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(197, 20)
        Me.txtSearch.TabIndex = 227
        '
        'dgvStockIssues
        '
        Me.dgvStockIssues.AllowUserToAddRows = False
        Me.dgvStockIssues.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.dgvStockIssues.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvStockIssues.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cboDescription, Me.txtStock, Me.txtCostPrice, Me.txtQty, Me.txtChargeAmount, Me.vChargeID, Me.txtItemDetailID, Me.txtOldQty})
        Me.dgvStockIssues.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgvStockIssues.Location = New System.Drawing.Point(373, 111)
        Me.dgvStockIssues.MultiSelect = False
        Me.dgvStockIssues.Name = "dgvStockIssues"
        Me.dgvStockIssues.Size = New System.Drawing.Size(688, 362)
        Me.dgvStockIssues.TabIndex = 231
        '
        'cboDescription
        '
        Me.cboDescription.HeaderText = "ITEM DESCRIPTION"
        Me.cboDescription.Name = "cboDescription"
        Me.cboDescription.ReadOnly = True
        Me.cboDescription.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cboDescription.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cboDescription.Width = 300
        '
        'txtStock
        '
        Me.txtStock.HeaderText = "STOCK LEVEL"
        Me.txtStock.Name = "txtStock"
        Me.txtStock.ReadOnly = True
        Me.txtStock.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.txtStock.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.txtStock.Width = 90
        '
        'txtCostPrice
        '
        Me.txtCostPrice.HeaderText = "COST"
        Me.txtCostPrice.Name = "txtCostPrice"
        Me.txtCostPrice.ReadOnly = True
        '
        'txtQty
        '
        Me.txtQty.HeaderText = "QTY"
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Width = 60
        '
        'txtChargeAmount
        '
        Me.txtChargeAmount.HeaderText = "AMOUNT"
        Me.txtChargeAmount.Name = "txtChargeAmount"
        Me.txtChargeAmount.ReadOnly = True
        Me.txtChargeAmount.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.txtChargeAmount.Width = 90
        '
        'vChargeID
        '
        Me.vChargeID.HeaderText = "ChargeID"
        Me.vChargeID.Name = "vChargeID"
        Me.vChargeID.ReadOnly = True
        Me.vChargeID.Visible = False
        Me.vChargeID.Width = 5
        '
        'txtItemDetailID
        '
        Me.txtItemDetailID.HeaderText = "IssueID"
        Me.txtItemDetailID.Name = "txtItemDetailID"
        Me.txtItemDetailID.ReadOnly = True
        Me.txtItemDetailID.Visible = False
        Me.txtItemDetailID.Width = 5
        '
        'txtOldQty
        '
        Me.txtOldQty.HeaderText = "OldQty"
        Me.txtOldQty.Name = "txtOldQty"
        Me.txtOldQty.ReadOnly = True
        Me.txtOldQty.Visible = False
        Me.txtOldQty.Width = 5
        '
        'btnSupply
        '
        Me.btnSupply.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSupply.Location = New System.Drawing.Point(909, 479)
        Me.btnSupply.Name = "btnSupply"
        Me.btnSupply.Size = New System.Drawing.Size(152, 42)
        Me.btnSupply.TabIndex = 232
        Me.btnSupply.Values.Image = CType(resources.GetObject("btnSupply.Values.Image"), System.Drawing.Image)
        Me.btnSupply.Values.Text = "ISSUE"
        '
        'lblQty
        '
        Me.lblQty.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblQty.Location = New System.Drawing.Point(792, 479)
        Me.lblQty.Name = "lblQty"
        Me.lblQty.Size = New System.Drawing.Size(17, 20)
        Me.lblQty.TabIndex = 233
        Me.lblQty.Values.Text = "0"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel3.Location = New System.Drawing.Point(656, 479)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(130, 20)
        Me.KryptonLabel3.TabIndex = 234
        Me.KryptonLabel3.Values.Text = "TOTAL ITEMS ISSUED:"
        '
        'lblAmount
        '
        Me.lblAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblAmount.Location = New System.Drawing.Point(792, 505)
        Me.lblAmount.Name = "lblAmount"
        Me.lblAmount.Size = New System.Drawing.Size(17, 20)
        Me.lblAmount.TabIndex = 235
        Me.lblAmount.Values.Text = "0"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel9.Location = New System.Drawing.Point(681, 505)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(105, 20)
        Me.KryptonLabel9.TabIndex = 236
        Me.KryptonLabel9.Values.Text = "TOTAL AMOUNT:"
        '
        'btnRemove
        '
        Me.btnRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRemove.Location = New System.Drawing.Point(375, 479)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(152, 42)
        Me.btnRemove.TabIndex = 237
        Me.btnRemove.Values.Text = "REMOVE ITEM"
        '
        'lnkViewItems
        '
        Me.lnkViewItems.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkViewItems.AutoSize = True
        Me.lnkViewItems.Location = New System.Drawing.Point(542, 495)
        Me.lnkViewItems.Name = "lnkViewItems"
        Me.lnkViewItems.Size = New System.Drawing.Size(92, 13)
        Me.lnkViewItems.TabIndex = 238
        Me.lnkViewItems.TabStop = True
        Me.lnkViewItems.Text = "View Issued Items"
        '
        'OlvColumn20
        '
        Me.OlvColumn20.AspectName = "chargename"
        Me.OlvColumn20.Text = "ITEMS"
        Me.OlvColumn20.Width = 281
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "Inventory.Qty"
        Me.OlvColumn1.Text = "Stock"
        '
        'lvCharges
        '
        Me.lvCharges.AllColumns.Add(Me.OlvColumn20)
        Me.lvCharges.AllColumns.Add(Me.OlvColumn1)
        Me.lvCharges.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvCharges.CellEditUseWholeCell = False
        Me.lvCharges.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn20, Me.OlvColumn1})
        Me.lvCharges.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvCharges.FullRowSelect = True
        Me.lvCharges.GridLines = True
        Me.lvCharges.HideSelection = False
        Me.lvCharges.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvCharges.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvCharges.Location = New System.Drawing.Point(4, 111)
        Me.lvCharges.MultiSelect = False
        Me.lvCharges.Name = "lvCharges"
        Me.lvCharges.ShowGroups = False
        Me.lvCharges.Size = New System.Drawing.Size(357, 414)
        Me.lvCharges.TabIndex = 226
        Me.lvCharges.UseCompatibleStateImageBehavior = False
        Me.lvCharges.View = System.Windows.Forms.View.Details
        '
        'btnRefreshEmployees
        '
        Me.btnRefreshEmployees.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRefreshEmployees.AutoSize = True
        Me.btnRefreshEmployees.Location = New System.Drawing.Point(411, 8)
        Me.btnRefreshEmployees.Name = "btnRefreshEmployees"
        Me.btnRefreshEmployees.Size = New System.Drawing.Size(15, 13)
        Me.btnRefreshEmployees.TabIndex = 239
        Me.btnRefreshEmployees.TabStop = True
        Me.btnRefreshEmployees.Text = "R"
        '
        'IssueItemsNew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1073, 533)
        Me.Controls.Add(Me.lnkViewItems)
        Me.Controls.Add(Me.btnRemove)
        Me.Controls.Add(Me.lblAmount)
        Me.Controls.Add(Me.KryptonLabel9)
        Me.Controls.Add(Me.lblQty)
        Me.Controls.Add(Me.KryptonLabel3)
        Me.Controls.Add(Me.btnSupply)
        Me.Controls.Add(Me.dgvStockIssues)
        Me.Controls.Add(Me.KryptonLabel4)
        Me.Controls.Add(Me.KryptonLabel1)
        Me.Controls.Add(Me.txtRequestNo)
        Me.Controls.Add(Me.txtSearch)
        Me.Controls.Add(Me.lvCharges)
        Me.Controls.Add(Me.pnlIssueItems)
        Me.Name = "IssueItemsNew"
        Me.Text = "Issue Items"
        Me.pnlIssueItems.ResumeLayout(False)
        Me.pnlIssueItems.PerformLayout()
        CType(Me.dgvStockIssues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvCharges, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlIssueItems As System.Windows.Forms.Panel
    Friend WithEvents cboDept As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel39 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboEmployee As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel40 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboLocation As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboStores As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpDateDispatched As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtRefNo As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtRequestNo As System.Windows.Forms.TextBox
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents dgvStockIssues As System.Windows.Forms.DataGridView
    Friend WithEvents btnSupply As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblQty As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblAmount As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnRemove As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lnkViewItems As System.Windows.Forms.LinkLabel
    Friend WithEvents cboDescription As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtStock As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtCostPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtQty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtChargeAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents vChargeID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtItemDetailID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtOldQty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OlvColumn20 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lvCharges As BrightIdeasSoftware.ObjectListView
    Friend WithEvents lnkDenerateRefNo As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents btnRefreshEmployees As System.Windows.Forms.LinkLabel
End Class
