<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIAddcharges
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
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.lblChargeNameCaption = New System.Windows.Forms.Label
        Me.txtChargeName = New System.Windows.Forms.TextBox
        Me.lblTypeCaption = New System.Windows.Forms.Label
        Me.cboType = New Stimulsoft.Controls.StiComboBox
        Me.chkTaxable = New System.Windows.Forms.CheckBox
        Me.lblTaxTableCaption = New System.Windows.Forms.Label
        Me.cboTaxTable = New Stimulsoft.Controls.StiComboBox
        Me.lblRateCaption = New System.Windows.Forms.Label
        Me.txtRate = New System.Windows.Forms.TextBox
        Me.lblCurrencyCaption = New System.Windows.Forms.Label
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox
        Me.lblWhtCaption = New System.Windows.Forms.Label
        Me.txtWht = New System.Windows.Forms.TextBox
        Me.lblUnitCaption = New System.Windows.Forms.Label
        Me.cboUnit = New Stimulsoft.Controls.StiComboBox
        Me.lblAccountCaption = New System.Windows.Forms.Label
        Me.cboAccount = New Stimulsoft.Controls.StiComboBox
        Me.chkBillable = New System.Windows.Forms.CheckBox
        Me.lblBillableAccountCaption = New System.Windows.Forms.Label
        Me.cboBillableAccount = New Stimulsoft.Controls.StiComboBox
        Me.lblCategoryCaption = New System.Windows.Forms.Label
        Me.cboCategory = New Stimulsoft.Controls.StiComboBox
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
        Me.ColumnHeader1.Text = "Charge"
        Me.ColumnHeader1.Width = 150
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Type"
        Me.ColumnHeader2.Width = 40
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Rate"
        Me.ColumnHeader3.Width = 70
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Currency"
        Me.ColumnHeader4.Width = 60
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Unit"
        Me.ColumnHeader5.Width = 60
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Account"
        Me.ColumnHeader6.Width = 110
        '
        'lvResults
        '
        Me.lvResults.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6})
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
        'lblChargeNameCaption
        '
        Me.lblChargeNameCaption.Location = New System.Drawing.Point(6, 13)
        Me.lblChargeNameCaption.Name = "lblChargeNameCaption"
        Me.lblChargeNameCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblChargeNameCaption.Text = "Charge Name:"
        '
        'txtChargeName
        '
        Me.txtChargeName.Location = New System.Drawing.Point(130, 10)
        Me.txtChargeName.Name = "txtChargeName"
        Me.txtChargeName.Size = New System.Drawing.Size(225, 22)
        Me.txtChargeName.TabIndex = 0
        '
        'lblTypeCaption
        '
        Me.lblTypeCaption.Location = New System.Drawing.Point(6, 43)
        Me.lblTypeCaption.Name = "lblTypeCaption"
        Me.lblTypeCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblTypeCaption.Text = "Type:"
        '
        'cboType
        '
        Me.cboType.Location = New System.Drawing.Point(130, 40)
        Me.cboType.Name = "cboType"
        Me.cboType.Size = New System.Drawing.Size(225, 22)
        Me.cboType.TabIndex = 1
        Me.cboType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'chkTaxable
        '
        Me.chkTaxable.Location = New System.Drawing.Point(130, 70)
        Me.chkTaxable.Name = "chkTaxable"
        Me.chkTaxable.Size = New System.Drawing.Size(225, 22)
        Me.chkTaxable.TabIndex = 2
        Me.chkTaxable.Text = "Taxable"
        '
        'lblTaxTableCaption
        '
        Me.lblTaxTableCaption.Location = New System.Drawing.Point(6, 103)
        Me.lblTaxTableCaption.Name = "lblTaxTableCaption"
        Me.lblTaxTableCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblTaxTableCaption.Text = "Tax Table:"
        '
        'cboTaxTable
        '
        Me.cboTaxTable.Location = New System.Drawing.Point(130, 100)
        Me.cboTaxTable.Name = "cboTaxTable"
        Me.cboTaxTable.Size = New System.Drawing.Size(225, 22)
        Me.cboTaxTable.TabIndex = 3
        Me.cboTaxTable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblRateCaption
        '
        Me.lblRateCaption.Location = New System.Drawing.Point(6, 133)
        Me.lblRateCaption.Name = "lblRateCaption"
        Me.lblRateCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblRateCaption.Text = "Rate:"
        '
        'txtRate
        '
        Me.txtRate.Location = New System.Drawing.Point(130, 130)
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Size = New System.Drawing.Size(225, 22)
        Me.txtRate.TabIndex = 4
        '
        'lblCurrencyCaption
        '
        Me.lblCurrencyCaption.Location = New System.Drawing.Point(6, 163)
        Me.lblCurrencyCaption.Name = "lblCurrencyCaption"
        Me.lblCurrencyCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblCurrencyCaption.Text = "Currency:"
        '
        'cboCurrency
        '
        Me.cboCurrency.Location = New System.Drawing.Point(130, 160)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(225, 22)
        Me.cboCurrency.TabIndex = 5
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblWhtCaption
        '
        Me.lblWhtCaption.Location = New System.Drawing.Point(6, 193)
        Me.lblWhtCaption.Name = "lblWhtCaption"
        Me.lblWhtCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblWhtCaption.Text = "Withholding %:"
        '
        'txtWht
        '
        Me.txtWht.Location = New System.Drawing.Point(130, 190)
        Me.txtWht.Name = "txtWht"
        Me.txtWht.Size = New System.Drawing.Size(225, 22)
        Me.txtWht.TabIndex = 6
        '
        'lblUnitCaption
        '
        Me.lblUnitCaption.Location = New System.Drawing.Point(6, 223)
        Me.lblUnitCaption.Name = "lblUnitCaption"
        Me.lblUnitCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblUnitCaption.Text = "Unit:"
        '
        'cboUnit
        '
        Me.cboUnit.Location = New System.Drawing.Point(130, 220)
        Me.cboUnit.Name = "cboUnit"
        Me.cboUnit.Size = New System.Drawing.Size(225, 22)
        Me.cboUnit.TabIndex = 7
        Me.cboUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblAccountCaption
        '
        Me.lblAccountCaption.Location = New System.Drawing.Point(6, 253)
        Me.lblAccountCaption.Name = "lblAccountCaption"
        Me.lblAccountCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblAccountCaption.Text = "Account:"
        '
        'cboAccount
        '
        Me.cboAccount.Location = New System.Drawing.Point(130, 250)
        Me.cboAccount.Name = "cboAccount"
        Me.cboAccount.Size = New System.Drawing.Size(225, 22)
        Me.cboAccount.TabIndex = 8
        Me.cboAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'chkBillable
        '
        Me.chkBillable.Location = New System.Drawing.Point(130, 280)
        Me.chkBillable.Name = "chkBillable"
        Me.chkBillable.Size = New System.Drawing.Size(225, 22)
        Me.chkBillable.TabIndex = 9
        Me.chkBillable.Text = "Billable"
        '
        'lblBillableAccountCaption
        '
        Me.lblBillableAccountCaption.Location = New System.Drawing.Point(6, 313)
        Me.lblBillableAccountCaption.Name = "lblBillableAccountCaption"
        Me.lblBillableAccountCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblBillableAccountCaption.Text = "Billable Account:"
        '
        'cboBillableAccount
        '
        Me.cboBillableAccount.Location = New System.Drawing.Point(130, 310)
        Me.cboBillableAccount.Name = "cboBillableAccount"
        Me.cboBillableAccount.Size = New System.Drawing.Size(225, 22)
        Me.cboBillableAccount.TabIndex = 10
        Me.cboBillableAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblCategoryCaption
        '
        Me.lblCategoryCaption.Location = New System.Drawing.Point(6, 343)
        Me.lblCategoryCaption.Name = "lblCategoryCaption"
        Me.lblCategoryCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblCategoryCaption.Text = "Category:"
        '
        'cboCategory
        '
        Me.cboCategory.Location = New System.Drawing.Point(130, 340)
        Me.cboCategory.Name = "cboCategory"
        Me.cboCategory.Size = New System.Drawing.Size(225, 22)
        Me.cboCategory.TabIndex = 11
        Me.cboCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.lblChargeNameCaption)
        Me.pnlMain.Controls.Add(Me.txtChargeName)
        Me.pnlMain.Controls.Add(Me.lblTypeCaption)
        Me.pnlMain.Controls.Add(Me.cboType)
        Me.pnlMain.Controls.Add(Me.chkTaxable)
        Me.pnlMain.Controls.Add(Me.lblTaxTableCaption)
        Me.pnlMain.Controls.Add(Me.cboTaxTable)
        Me.pnlMain.Controls.Add(Me.lblRateCaption)
        Me.pnlMain.Controls.Add(Me.txtRate)
        Me.pnlMain.Controls.Add(Me.lblCurrencyCaption)
        Me.pnlMain.Controls.Add(Me.cboCurrency)
        Me.pnlMain.Controls.Add(Me.lblWhtCaption)
        Me.pnlMain.Controls.Add(Me.txtWht)
        Me.pnlMain.Controls.Add(Me.lblUnitCaption)
        Me.pnlMain.Controls.Add(Me.cboUnit)
        Me.pnlMain.Controls.Add(Me.lblAccountCaption)
        Me.pnlMain.Controls.Add(Me.cboAccount)
        Me.pnlMain.Controls.Add(Me.chkBillable)
        Me.pnlMain.Controls.Add(Me.lblBillableAccountCaption)
        Me.pnlMain.Controls.Add(Me.cboBillableAccount)
        Me.pnlMain.Controls.Add(Me.lblCategoryCaption)
        Me.pnlMain.Controls.Add(Me.cboCategory)
        Me.pnlMain.Location = New System.Drawing.Point(520, 40)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(365, 374)
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(520, 424)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(85, 28)
        Me.btnNew.Text = "&New"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(610, 424)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(85, 28)
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(700, 424)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(85, 28)
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(790, 424)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 28)
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'UIAddcharges
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(895, 525)
        Me.Controls.Add(Me.lblResults)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnExit)
        Me.Name = "UIAddcharges"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Charges"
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
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblChargeNameCaption As System.Windows.Forms.Label
    Friend WithEvents txtChargeName As System.Windows.Forms.TextBox
    Friend WithEvents lblTypeCaption As System.Windows.Forms.Label
    Friend WithEvents cboType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents chkTaxable As System.Windows.Forms.CheckBox
    Friend WithEvents lblTaxTableCaption As System.Windows.Forms.Label
    Friend WithEvents cboTaxTable As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblRateCaption As System.Windows.Forms.Label
    Friend WithEvents txtRate As System.Windows.Forms.TextBox
    Friend WithEvents lblCurrencyCaption As System.Windows.Forms.Label
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblWhtCaption As System.Windows.Forms.Label
    Friend WithEvents txtWht As System.Windows.Forms.TextBox
    Friend WithEvents lblUnitCaption As System.Windows.Forms.Label
    Friend WithEvents cboUnit As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblAccountCaption As System.Windows.Forms.Label
    Friend WithEvents cboAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents chkBillable As System.Windows.Forms.CheckBox
    Friend WithEvents lblBillableAccountCaption As System.Windows.Forms.Label
    Friend WithEvents cboBillableAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCategoryCaption As System.Windows.Forms.Label
    Friend WithEvents cboCategory As Stimulsoft.Controls.StiComboBox
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
