<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIAddEmployeeSalary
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
        Me.lblEmployeeCaption = New System.Windows.Forms.Label
        Me.cboEmployee = New Stimulsoft.Controls.StiComboBox
        Me.lblPayGradeCaption = New System.Windows.Forms.Label
        Me.cboPayGrade = New Stimulsoft.Controls.StiComboBox
        Me.lblBasicSalaryCaption = New System.Windows.Forms.Label
        Me.txtBasicSalary = New System.Windows.Forms.TextBox
        Me.lblSSFNoCaption = New System.Windows.Forms.Label
        Me.txtSSFNo = New System.Windows.Forms.TextBox
        Me.lblTierNoCaption = New System.Windows.Forms.Label
        Me.txtTierNo = New System.Windows.Forms.TextBox
        Me.lblBankCaption = New System.Windows.Forms.Label
        Me.cboBank = New Stimulsoft.Controls.StiComboBox
        Me.lblBranchCaption = New System.Windows.Forms.Label
        Me.cboBranch = New Stimulsoft.Controls.StiComboBox
        Me.lblAccountNoCaption = New System.Windows.Forms.Label
        Me.txtAccountNo = New System.Windows.Forms.TextBox
        Me.chkIncomeTax = New System.Windows.Forms.CheckBox
        Me.chkBankPay = New System.Windows.Forms.CheckBox
        Me.chkActive = New System.Windows.Forms.CheckBox
        Me.lblCommentsCaption = New System.Windows.Forms.Label
        Me.txtComments = New System.Windows.Forms.TextBox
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
        Me.ColumnHeader1.Text = "Employee"
        Me.ColumnHeader1.Width = 150
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Basic Salary"
        Me.ColumnHeader2.Width = 80
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "SSF No."
        Me.ColumnHeader3.Width = 70
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Bank"
        Me.ColumnHeader4.Width = 80
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Account No."
        Me.ColumnHeader5.Width = 70
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Active"
        Me.ColumnHeader6.Width = 45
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
        'lblEmployeeCaption
        '
        Me.lblEmployeeCaption.Location = New System.Drawing.Point(6, 13)
        Me.lblEmployeeCaption.Name = "lblEmployeeCaption"
        Me.lblEmployeeCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblEmployeeCaption.Text = "Employee:"
        '
        'cboEmployee
        '
        Me.cboEmployee.Location = New System.Drawing.Point(130, 10)
        Me.cboEmployee.Name = "cboEmployee"
        Me.cboEmployee.Size = New System.Drawing.Size(225, 22)
        Me.cboEmployee.TabIndex = 0
        Me.cboEmployee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblPayGradeCaption
        '
        Me.lblPayGradeCaption.Location = New System.Drawing.Point(6, 43)
        Me.lblPayGradeCaption.Name = "lblPayGradeCaption"
        Me.lblPayGradeCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblPayGradeCaption.Text = "Pay Grade:"
        '
        'cboPayGrade
        '
        Me.cboPayGrade.Location = New System.Drawing.Point(130, 40)
        Me.cboPayGrade.Name = "cboPayGrade"
        Me.cboPayGrade.Size = New System.Drawing.Size(225, 22)
        Me.cboPayGrade.TabIndex = 1
        Me.cboPayGrade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblBasicSalaryCaption
        '
        Me.lblBasicSalaryCaption.Location = New System.Drawing.Point(6, 73)
        Me.lblBasicSalaryCaption.Name = "lblBasicSalaryCaption"
        Me.lblBasicSalaryCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblBasicSalaryCaption.Text = "Basic Salary:"
        '
        'txtBasicSalary
        '
        Me.txtBasicSalary.Location = New System.Drawing.Point(130, 70)
        Me.txtBasicSalary.Name = "txtBasicSalary"
        Me.txtBasicSalary.Size = New System.Drawing.Size(225, 22)
        Me.txtBasicSalary.TabIndex = 2
        '
        'lblSSFNoCaption
        '
        Me.lblSSFNoCaption.Location = New System.Drawing.Point(6, 103)
        Me.lblSSFNoCaption.Name = "lblSSFNoCaption"
        Me.lblSSFNoCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblSSFNoCaption.Text = "SSF No.:"
        '
        'txtSSFNo
        '
        Me.txtSSFNo.Location = New System.Drawing.Point(130, 100)
        Me.txtSSFNo.Name = "txtSSFNo"
        Me.txtSSFNo.Size = New System.Drawing.Size(225, 22)
        Me.txtSSFNo.TabIndex = 3
        '
        'lblTierNoCaption
        '
        Me.lblTierNoCaption.Location = New System.Drawing.Point(6, 133)
        Me.lblTierNoCaption.Name = "lblTierNoCaption"
        Me.lblTierNoCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblTierNoCaption.Text = "Tier No.:"
        '
        'txtTierNo
        '
        Me.txtTierNo.Location = New System.Drawing.Point(130, 130)
        Me.txtTierNo.Name = "txtTierNo"
        Me.txtTierNo.Size = New System.Drawing.Size(225, 22)
        Me.txtTierNo.TabIndex = 4
        '
        'lblBankCaption
        '
        Me.lblBankCaption.Location = New System.Drawing.Point(6, 163)
        Me.lblBankCaption.Name = "lblBankCaption"
        Me.lblBankCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblBankCaption.Text = "Bank:"
        '
        'cboBank
        '
        Me.cboBank.Location = New System.Drawing.Point(130, 160)
        Me.cboBank.Name = "cboBank"
        Me.cboBank.Size = New System.Drawing.Size(225, 22)
        Me.cboBank.TabIndex = 5
        Me.cboBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblBranchCaption
        '
        Me.lblBranchCaption.Location = New System.Drawing.Point(6, 193)
        Me.lblBranchCaption.Name = "lblBranchCaption"
        Me.lblBranchCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblBranchCaption.Text = "Branch:"
        '
        'cboBranch
        '
        Me.cboBranch.Location = New System.Drawing.Point(130, 190)
        Me.cboBranch.Name = "cboBranch"
        Me.cboBranch.Size = New System.Drawing.Size(225, 22)
        Me.cboBranch.TabIndex = 6
        Me.cboBranch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblAccountNoCaption
        '
        Me.lblAccountNoCaption.Location = New System.Drawing.Point(6, 223)
        Me.lblAccountNoCaption.Name = "lblAccountNoCaption"
        Me.lblAccountNoCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblAccountNoCaption.Text = "Account No.:"
        '
        'txtAccountNo
        '
        Me.txtAccountNo.Location = New System.Drawing.Point(130, 220)
        Me.txtAccountNo.Name = "txtAccountNo"
        Me.txtAccountNo.Size = New System.Drawing.Size(225, 22)
        Me.txtAccountNo.TabIndex = 7
        '
        'chkIncomeTax
        '
        Me.chkIncomeTax.Location = New System.Drawing.Point(130, 250)
        Me.chkIncomeTax.Name = "chkIncomeTax"
        Me.chkIncomeTax.Size = New System.Drawing.Size(225, 22)
        Me.chkIncomeTax.TabIndex = 8
        Me.chkIncomeTax.Text = "Pays Income Tax"
        '
        'chkBankPay
        '
        Me.chkBankPay.Location = New System.Drawing.Point(130, 280)
        Me.chkBankPay.Name = "chkBankPay"
        Me.chkBankPay.Size = New System.Drawing.Size(225, 22)
        Me.chkBankPay.TabIndex = 9
        Me.chkBankPay.Text = "Paid Through Bank"
        '
        'chkActive
        '
        Me.chkActive.Location = New System.Drawing.Point(130, 310)
        Me.chkActive.Name = "chkActive"
        Me.chkActive.Size = New System.Drawing.Size(225, 22)
        Me.chkActive.TabIndex = 10
        Me.chkActive.Text = "Active"
        '
        'lblCommentsCaption
        '
        Me.lblCommentsCaption.Location = New System.Drawing.Point(6, 343)
        Me.lblCommentsCaption.Name = "lblCommentsCaption"
        Me.lblCommentsCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblCommentsCaption.Text = "Comments:"
        '
        'txtComments
        '
        Me.txtComments.Location = New System.Drawing.Point(130, 340)
        Me.txtComments.Name = "txtComments"
        Me.txtComments.Size = New System.Drawing.Size(225, 60)
        Me.txtComments.TabIndex = 11
        Me.txtComments.Multiline = True
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.lblEmployeeCaption)
        Me.pnlMain.Controls.Add(Me.cboEmployee)
        Me.pnlMain.Controls.Add(Me.lblPayGradeCaption)
        Me.pnlMain.Controls.Add(Me.cboPayGrade)
        Me.pnlMain.Controls.Add(Me.lblBasicSalaryCaption)
        Me.pnlMain.Controls.Add(Me.txtBasicSalary)
        Me.pnlMain.Controls.Add(Me.lblSSFNoCaption)
        Me.pnlMain.Controls.Add(Me.txtSSFNo)
        Me.pnlMain.Controls.Add(Me.lblTierNoCaption)
        Me.pnlMain.Controls.Add(Me.txtTierNo)
        Me.pnlMain.Controls.Add(Me.lblBankCaption)
        Me.pnlMain.Controls.Add(Me.cboBank)
        Me.pnlMain.Controls.Add(Me.lblBranchCaption)
        Me.pnlMain.Controls.Add(Me.cboBranch)
        Me.pnlMain.Controls.Add(Me.lblAccountNoCaption)
        Me.pnlMain.Controls.Add(Me.txtAccountNo)
        Me.pnlMain.Controls.Add(Me.chkIncomeTax)
        Me.pnlMain.Controls.Add(Me.chkBankPay)
        Me.pnlMain.Controls.Add(Me.chkActive)
        Me.pnlMain.Controls.Add(Me.lblCommentsCaption)
        Me.pnlMain.Controls.Add(Me.txtComments)
        Me.pnlMain.Location = New System.Drawing.Point(520, 40)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(365, 412)
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(520, 462)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(85, 28)
        Me.btnNew.Text = "&New"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(610, 462)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(85, 28)
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(700, 462)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(85, 28)
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(790, 462)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 28)
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'UIAddEmployeeSalary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(895, 536)
        Me.Controls.Add(Me.lblResults)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnExit)
        Me.Name = "UIAddEmployeeSalary"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Employee Salary"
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
    Friend WithEvents lblEmployeeCaption As System.Windows.Forms.Label
    Friend WithEvents cboEmployee As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblPayGradeCaption As System.Windows.Forms.Label
    Friend WithEvents cboPayGrade As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblBasicSalaryCaption As System.Windows.Forms.Label
    Friend WithEvents txtBasicSalary As System.Windows.Forms.TextBox
    Friend WithEvents lblSSFNoCaption As System.Windows.Forms.Label
    Friend WithEvents txtSSFNo As System.Windows.Forms.TextBox
    Friend WithEvents lblTierNoCaption As System.Windows.Forms.Label
    Friend WithEvents txtTierNo As System.Windows.Forms.TextBox
    Friend WithEvents lblBankCaption As System.Windows.Forms.Label
    Friend WithEvents cboBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblBranchCaption As System.Windows.Forms.Label
    Friend WithEvents cboBranch As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblAccountNoCaption As System.Windows.Forms.Label
    Friend WithEvents txtAccountNo As System.Windows.Forms.TextBox
    Friend WithEvents chkIncomeTax As System.Windows.Forms.CheckBox
    Friend WithEvents chkBankPay As System.Windows.Forms.CheckBox
    Friend WithEvents chkActive As System.Windows.Forms.CheckBox
    Friend WithEvents lblCommentsCaption As System.Windows.Forms.Label
    Friend WithEvents txtComments As System.Windows.Forms.TextBox
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
