<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIAccountSetup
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
        Me.lblAccountNameCaption = New System.Windows.Forms.Label
        Me.txtAccountName = New System.Windows.Forms.TextBox
        Me.lblAccountTypeCaption = New System.Windows.Forms.Label
        Me.cboAccountType = New Stimulsoft.Controls.StiComboBox
        Me.lblSubAccountTypeCaption = New System.Windows.Forms.Label
        Me.txtSubAccountType = New System.Windows.Forms.TextBox
        Me.lblCategoryCaption = New System.Windows.Forms.Label
        Me.cboCategory = New Stimulsoft.Controls.StiComboBox
        Me.lblCurrencyCaption = New System.Windows.Forms.Label
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox
        Me.lblAccountNumberCaption = New System.Windows.Forms.Label
        Me.txtAccountNumber = New System.Windows.Forms.TextBox
        Me.lblBalanceCaption = New System.Windows.Forms.Label
        Me.txtBalance = New System.Windows.Forms.TextBox
        Me.lblDescriptionCaption = New System.Windows.Forms.Label
        Me.txtDescription = New System.Windows.Forms.TextBox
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
        Me.ColumnHeader1.Text = "Account"
        Me.ColumnHeader1.Width = 160
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Type"
        Me.ColumnHeader2.Width = 80
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Number"
        Me.ColumnHeader3.Width = 80
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Balance"
        Me.ColumnHeader4.Width = 80
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Description"
        Me.ColumnHeader5.Width = 100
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
        'lblAccountNameCaption
        '
        Me.lblAccountNameCaption.Location = New System.Drawing.Point(6, 13)
        Me.lblAccountNameCaption.Name = "lblAccountNameCaption"
        Me.lblAccountNameCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblAccountNameCaption.Text = "Account Name:"
        '
        'txtAccountName
        '
        Me.txtAccountName.Location = New System.Drawing.Point(130, 10)
        Me.txtAccountName.Name = "txtAccountName"
        Me.txtAccountName.Size = New System.Drawing.Size(225, 22)
        Me.txtAccountName.TabIndex = 0
        '
        'lblAccountTypeCaption
        '
        Me.lblAccountTypeCaption.Location = New System.Drawing.Point(6, 43)
        Me.lblAccountTypeCaption.Name = "lblAccountTypeCaption"
        Me.lblAccountTypeCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblAccountTypeCaption.Text = "Account Type:"
        '
        'cboAccountType
        '
        Me.cboAccountType.Location = New System.Drawing.Point(130, 40)
        Me.cboAccountType.Name = "cboAccountType"
        Me.cboAccountType.Size = New System.Drawing.Size(225, 22)
        Me.cboAccountType.TabIndex = 1
        Me.cboAccountType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblSubAccountTypeCaption
        '
        Me.lblSubAccountTypeCaption.Location = New System.Drawing.Point(6, 73)
        Me.lblSubAccountTypeCaption.Name = "lblSubAccountTypeCaption"
        Me.lblSubAccountTypeCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblSubAccountTypeCaption.Text = "Sub Account Type:"
        '
        'txtSubAccountType
        '
        Me.txtSubAccountType.Location = New System.Drawing.Point(130, 70)
        Me.txtSubAccountType.Name = "txtSubAccountType"
        Me.txtSubAccountType.Size = New System.Drawing.Size(225, 22)
        Me.txtSubAccountType.TabIndex = 2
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
        'lblCurrencyCaption
        '
        Me.lblCurrencyCaption.Location = New System.Drawing.Point(6, 133)
        Me.lblCurrencyCaption.Name = "lblCurrencyCaption"
        Me.lblCurrencyCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblCurrencyCaption.Text = "Currency:"
        '
        'cboCurrency
        '
        Me.cboCurrency.Location = New System.Drawing.Point(130, 130)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(225, 22)
        Me.cboCurrency.TabIndex = 4
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblAccountNumberCaption
        '
        Me.lblAccountNumberCaption.Location = New System.Drawing.Point(6, 163)
        Me.lblAccountNumberCaption.Name = "lblAccountNumberCaption"
        Me.lblAccountNumberCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblAccountNumberCaption.Text = "Account Number:"
        '
        'txtAccountNumber
        '
        Me.txtAccountNumber.Location = New System.Drawing.Point(130, 160)
        Me.txtAccountNumber.Name = "txtAccountNumber"
        Me.txtAccountNumber.Size = New System.Drawing.Size(225, 22)
        Me.txtAccountNumber.TabIndex = 5
        '
        'lblBalanceCaption
        '
        Me.lblBalanceCaption.Location = New System.Drawing.Point(6, 193)
        Me.lblBalanceCaption.Name = "lblBalanceCaption"
        Me.lblBalanceCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblBalanceCaption.Text = "Opening Balance:"
        '
        'txtBalance
        '
        Me.txtBalance.Location = New System.Drawing.Point(130, 190)
        Me.txtBalance.Name = "txtBalance"
        Me.txtBalance.Size = New System.Drawing.Size(225, 22)
        Me.txtBalance.TabIndex = 6
        '
        'lblDescriptionCaption
        '
        Me.lblDescriptionCaption.Location = New System.Drawing.Point(6, 223)
        Me.lblDescriptionCaption.Name = "lblDescriptionCaption"
        Me.lblDescriptionCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblDescriptionCaption.Text = "Description:"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(130, 220)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(225, 60)
        Me.txtDescription.TabIndex = 7
        Me.txtDescription.Multiline = True
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.lblAccountNameCaption)
        Me.pnlMain.Controls.Add(Me.txtAccountName)
        Me.pnlMain.Controls.Add(Me.lblAccountTypeCaption)
        Me.pnlMain.Controls.Add(Me.cboAccountType)
        Me.pnlMain.Controls.Add(Me.lblSubAccountTypeCaption)
        Me.pnlMain.Controls.Add(Me.txtSubAccountType)
        Me.pnlMain.Controls.Add(Me.lblCategoryCaption)
        Me.pnlMain.Controls.Add(Me.cboCategory)
        Me.pnlMain.Controls.Add(Me.lblCurrencyCaption)
        Me.pnlMain.Controls.Add(Me.cboCurrency)
        Me.pnlMain.Controls.Add(Me.lblAccountNumberCaption)
        Me.pnlMain.Controls.Add(Me.txtAccountNumber)
        Me.pnlMain.Controls.Add(Me.lblBalanceCaption)
        Me.pnlMain.Controls.Add(Me.txtBalance)
        Me.pnlMain.Controls.Add(Me.lblDescriptionCaption)
        Me.pnlMain.Controls.Add(Me.txtDescription)
        Me.pnlMain.Location = New System.Drawing.Point(520, 40)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(365, 292)
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(520, 342)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(85, 28)
        Me.btnNew.Text = "&New"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(610, 342)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(85, 28)
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(700, 342)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(85, 28)
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(790, 342)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 28)
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'UIAccountSetup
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
        Me.Name = "UIAccountSetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Account Setup"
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
    Friend WithEvents lblAccountNameCaption As System.Windows.Forms.Label
    Friend WithEvents txtAccountName As System.Windows.Forms.TextBox
    Friend WithEvents lblAccountTypeCaption As System.Windows.Forms.Label
    Friend WithEvents cboAccountType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblSubAccountTypeCaption As System.Windows.Forms.Label
    Friend WithEvents txtSubAccountType As System.Windows.Forms.TextBox
    Friend WithEvents lblCategoryCaption As System.Windows.Forms.Label
    Friend WithEvents cboCategory As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCurrencyCaption As System.Windows.Forms.Label
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblAccountNumberCaption As System.Windows.Forms.Label
    Friend WithEvents txtAccountNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblBalanceCaption As System.Windows.Forms.Label
    Friend WithEvents txtBalance As System.Windows.Forms.TextBox
    Friend WithEvents lblDescriptionCaption As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
