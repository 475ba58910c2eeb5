<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIAddProductItems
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
        Me.components = New System.ComponentModel.Container
        Me.lblResults = New System.Windows.Forms.Label
        Me.lblSaveResults = New System.Windows.Forms.Label
        Me.lblId = New System.Windows.Forms.Label
        Me.lvResults = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.lblNameCaption = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.lblProductCodeCaption = New System.Windows.Forms.Label
        Me.txtProductCode = New System.Windows.Forms.TextBox
        Me.lblChargeTypeCaption = New System.Windows.Forms.Label
        Me.cboChargeType = New Stimulsoft.Controls.StiComboBox
        Me.lblCategoryCaption = New System.Windows.Forms.Label
        Me.cboCategory = New Stimulsoft.Controls.StiComboBox
        Me.lblUnitCaption = New System.Windows.Forms.Label
        Me.cboUnit = New Stimulsoft.Controls.StiComboBox
        Me.lblPriceCaption = New System.Windows.Forms.Label
        Me.txtPrice = New System.Windows.Forms.TextBox
        Me.lblCurrencyCaption = New System.Windows.Forms.Label
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox
        Me.lblTaxTableCaption = New System.Windows.Forms.Label
        Me.cboTaxTable = New Stimulsoft.Controls.StiComboBox
        Me.lblCostPriceCaption = New System.Windows.Forms.Label
        Me.txtCostPrice = New System.Windows.Forms.TextBox
        Me.lblQtyCaption = New System.Windows.Forms.Label
        Me.txtQty = New System.Windows.Forms.TextBox
        Me.lblReorderLevelCaption = New System.Windows.Forms.Label
        Me.txtReorderLevel = New System.Windows.Forms.TextBox
        Me.lblAccountCaption = New System.Windows.Forms.Label
        Me.cboAccount = New Stimulsoft.Controls.StiComboBox
        Me.lblCostAccountCaption = New System.Windows.Forms.Label
        Me.cboCostAccount = New Stimulsoft.Controls.StiComboBox
        Me.pnlMain = New System.Windows.Forms.Panel
        Me.btnNew = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblResults
        '
        Me.lblResults.Location = New System.Drawing.Point(12, 496)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(237, 20)
        '
        'lblSaveResults
        '
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(250, 496)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(300, 20)
        '
        'lblId
        '
        Me.lblId.Location = New System.Drawing.Point(820, 496)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(40, 20)
        Me.lblId.Text = "0"
        Me.lblId.Visible = False
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Item"
        Me.ColumnHeader1.Width = 170
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Code"
        Me.ColumnHeader2.Width = 80
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Kind"
        Me.ColumnHeader3.Width = 70
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Price"
        Me.ColumnHeader4.Width = 70
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Unit"
        Me.ColumnHeader5.Width = 80
        '
        'lvResults
        '
        Me.lvResults.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(12, 40)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(500, 450)
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'lblNameCaption
        '
        Me.lblNameCaption.Location = New System.Drawing.Point(6, 13)
        Me.lblNameCaption.Name = "lblNameCaption"
        Me.lblNameCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblNameCaption.Text = "Item Name:"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(130, 10)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(225, 22)
        Me.txtName.TabIndex = 0
        '
        'lblProductCodeCaption
        '
        Me.lblProductCodeCaption.Location = New System.Drawing.Point(6, 43)
        Me.lblProductCodeCaption.Name = "lblProductCodeCaption"
        Me.lblProductCodeCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblProductCodeCaption.Text = "Product Code:"
        '
        'txtProductCode
        '
        Me.txtProductCode.Location = New System.Drawing.Point(130, 40)
        Me.txtProductCode.Name = "txtProductCode"
        Me.txtProductCode.Size = New System.Drawing.Size(225, 22)
        Me.txtProductCode.TabIndex = 1
        '
        'lblChargeTypeCaption
        '
        Me.lblChargeTypeCaption.Location = New System.Drawing.Point(6, 73)
        Me.lblChargeTypeCaption.Name = "lblChargeTypeCaption"
        Me.lblChargeTypeCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblChargeTypeCaption.Text = "Kind:"
        '
        'cboChargeType
        '
        Me.cboChargeType.Location = New System.Drawing.Point(130, 70)
        Me.cboChargeType.Name = "cboChargeType"
        Me.cboChargeType.Size = New System.Drawing.Size(225, 22)
        Me.cboChargeType.TabIndex = 2
        Me.cboChargeType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblCategoryCaption
        '
        Me.lblCategoryCaption.Location = New System.Drawing.Point(6, 103)
        Me.lblCategoryCaption.Name = "lblCategoryCaption"
        Me.lblCategoryCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblCategoryCaption.Text = "Category:"
        '
        'cboCategory
        '
        Me.cboCategory.Location = New System.Drawing.Point(130, 100)
        Me.cboCategory.Name = "cboCategory"
        Me.cboCategory.Size = New System.Drawing.Size(225, 22)
        Me.cboCategory.TabIndex = 3
        Me.cboCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblUnitCaption
        '
        Me.lblUnitCaption.Location = New System.Drawing.Point(6, 133)
        Me.lblUnitCaption.Name = "lblUnitCaption"
        Me.lblUnitCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblUnitCaption.Text = "Unit:"
        '
        'cboUnit
        '
        Me.cboUnit.Location = New System.Drawing.Point(130, 130)
        Me.cboUnit.Name = "cboUnit"
        Me.cboUnit.Size = New System.Drawing.Size(225, 22)
        Me.cboUnit.TabIndex = 4
        Me.cboUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblPriceCaption
        '
        Me.lblPriceCaption.Location = New System.Drawing.Point(6, 163)
        Me.lblPriceCaption.Name = "lblPriceCaption"
        Me.lblPriceCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblPriceCaption.Text = "Selling Price:"
        '
        'txtPrice
        '
        Me.txtPrice.Location = New System.Drawing.Point(130, 160)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Size = New System.Drawing.Size(225, 22)
        Me.txtPrice.TabIndex = 5
        '
        'lblCurrencyCaption
        '
        Me.lblCurrencyCaption.Location = New System.Drawing.Point(6, 193)
        Me.lblCurrencyCaption.Name = "lblCurrencyCaption"
        Me.lblCurrencyCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblCurrencyCaption.Text = "Currency:"
        '
        'cboCurrency
        '
        Me.cboCurrency.Location = New System.Drawing.Point(130, 190)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(225, 22)
        Me.cboCurrency.TabIndex = 6
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblTaxTableCaption
        '
        Me.lblTaxTableCaption.Location = New System.Drawing.Point(6, 223)
        Me.lblTaxTableCaption.Name = "lblTaxTableCaption"
        Me.lblTaxTableCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblTaxTableCaption.Text = "Tax Table:"
        '
        'cboTaxTable
        '
        Me.cboTaxTable.Location = New System.Drawing.Point(130, 220)
        Me.cboTaxTable.Name = "cboTaxTable"
        Me.cboTaxTable.Size = New System.Drawing.Size(225, 22)
        Me.cboTaxTable.TabIndex = 7
        Me.cboTaxTable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblCostPriceCaption
        '
        Me.lblCostPriceCaption.Location = New System.Drawing.Point(6, 253)
        Me.lblCostPriceCaption.Name = "lblCostPriceCaption"
        Me.lblCostPriceCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblCostPriceCaption.Text = "Cost Price:"
        '
        'txtCostPrice
        '
        Me.txtCostPrice.Location = New System.Drawing.Point(130, 250)
        Me.txtCostPrice.Name = "txtCostPrice"
        Me.txtCostPrice.Size = New System.Drawing.Size(225, 22)
        Me.txtCostPrice.TabIndex = 8
        '
        'lblQtyCaption
        '
        Me.lblQtyCaption.Location = New System.Drawing.Point(6, 283)
        Me.lblQtyCaption.Name = "lblQtyCaption"
        Me.lblQtyCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblQtyCaption.Text = "Quantity:"
        '
        'txtQty
        '
        Me.txtQty.Location = New System.Drawing.Point(130, 280)
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(225, 22)
        Me.txtQty.TabIndex = 9
        '
        'lblReorderLevelCaption
        '
        Me.lblReorderLevelCaption.Location = New System.Drawing.Point(6, 313)
        Me.lblReorderLevelCaption.Name = "lblReorderLevelCaption"
        Me.lblReorderLevelCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblReorderLevelCaption.Text = "Reorder Level:"
        '
        'txtReorderLevel
        '
        Me.txtReorderLevel.Location = New System.Drawing.Point(130, 310)
        Me.txtReorderLevel.Name = "txtReorderLevel"
        Me.txtReorderLevel.Size = New System.Drawing.Size(225, 22)
        Me.txtReorderLevel.TabIndex = 10
        '
        'lblAccountCaption
        '
        Me.lblAccountCaption.Location = New System.Drawing.Point(6, 343)
        Me.lblAccountCaption.Name = "lblAccountCaption"
        Me.lblAccountCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblAccountCaption.Text = "Income Account:"
        '
        'cboAccount
        '
        Me.cboAccount.Location = New System.Drawing.Point(130, 340)
        Me.cboAccount.Name = "cboAccount"
        Me.cboAccount.Size = New System.Drawing.Size(225, 22)
        Me.cboAccount.TabIndex = 11
        Me.cboAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblCostAccountCaption
        '
        Me.lblCostAccountCaption.Location = New System.Drawing.Point(6, 373)
        Me.lblCostAccountCaption.Name = "lblCostAccountCaption"
        Me.lblCostAccountCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblCostAccountCaption.Text = "Cost Account:"
        '
        'cboCostAccount
        '
        Me.cboCostAccount.Location = New System.Drawing.Point(130, 370)
        Me.cboCostAccount.Name = "cboCostAccount"
        Me.cboCostAccount.Size = New System.Drawing.Size(225, 22)
        Me.cboCostAccount.TabIndex = 12
        Me.cboCostAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.lblNameCaption)
        Me.pnlMain.Controls.Add(Me.txtName)
        Me.pnlMain.Controls.Add(Me.lblProductCodeCaption)
        Me.pnlMain.Controls.Add(Me.txtProductCode)
        Me.pnlMain.Controls.Add(Me.lblChargeTypeCaption)
        Me.pnlMain.Controls.Add(Me.cboChargeType)
        Me.pnlMain.Controls.Add(Me.lblCategoryCaption)
        Me.pnlMain.Controls.Add(Me.cboCategory)
        Me.pnlMain.Controls.Add(Me.lblUnitCaption)
        Me.pnlMain.Controls.Add(Me.cboUnit)
        Me.pnlMain.Controls.Add(Me.lblPriceCaption)
        Me.pnlMain.Controls.Add(Me.txtPrice)
        Me.pnlMain.Controls.Add(Me.lblCurrencyCaption)
        Me.pnlMain.Controls.Add(Me.cboCurrency)
        Me.pnlMain.Controls.Add(Me.lblTaxTableCaption)
        Me.pnlMain.Controls.Add(Me.cboTaxTable)
        Me.pnlMain.Controls.Add(Me.lblCostPriceCaption)
        Me.pnlMain.Controls.Add(Me.txtCostPrice)
        Me.pnlMain.Controls.Add(Me.lblQtyCaption)
        Me.pnlMain.Controls.Add(Me.txtQty)
        Me.pnlMain.Controls.Add(Me.lblReorderLevelCaption)
        Me.pnlMain.Controls.Add(Me.txtReorderLevel)
        Me.pnlMain.Controls.Add(Me.lblAccountCaption)
        Me.pnlMain.Controls.Add(Me.cboAccount)
        Me.pnlMain.Controls.Add(Me.lblCostAccountCaption)
        Me.pnlMain.Controls.Add(Me.cboCostAccount)
        Me.pnlMain.Location = New System.Drawing.Point(520, 40)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(365, 404)
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(520, 454)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(85, 28)
        Me.btnNew.Text = "&New"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(610, 454)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(85, 28)
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(700, 454)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(85, 28)
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(790, 454)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 28)
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'UIAddProductItems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(895, 528)
        Me.Controls.Add(Me.lblResults)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnExit)
        Me.Name = "UIAddProductItems"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Product Items"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblNameCaption As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents lblProductCodeCaption As System.Windows.Forms.Label
    Friend WithEvents txtProductCode As System.Windows.Forms.TextBox
    Friend WithEvents lblChargeTypeCaption As System.Windows.Forms.Label
    Friend WithEvents cboChargeType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCategoryCaption As System.Windows.Forms.Label
    Friend WithEvents cboCategory As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblUnitCaption As System.Windows.Forms.Label
    Friend WithEvents cboUnit As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblPriceCaption As System.Windows.Forms.Label
    Friend WithEvents txtPrice As System.Windows.Forms.TextBox
    Friend WithEvents lblCurrencyCaption As System.Windows.Forms.Label
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblTaxTableCaption As System.Windows.Forms.Label
    Friend WithEvents cboTaxTable As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCostPriceCaption As System.Windows.Forms.Label
    Friend WithEvents txtCostPrice As System.Windows.Forms.TextBox
    Friend WithEvents lblQtyCaption As System.Windows.Forms.Label
    Friend WithEvents txtQty As System.Windows.Forms.TextBox
    Friend WithEvents lblReorderLevelCaption As System.Windows.Forms.Label
    Friend WithEvents txtReorderLevel As System.Windows.Forms.TextBox
    Friend WithEvents lblAccountCaption As System.Windows.Forms.Label
    Friend WithEvents cboAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCostAccountCaption As System.Windows.Forms.Label
    Friend WithEvents cboCostAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
