<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIAddEmployeeContributions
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
        Me.lblEmployeeCaption = New System.Windows.Forms.Label
        Me.cboEmployee = New Stimulsoft.Controls.StiComboBox
        Me.lblContributionCaption = New System.Windows.Forms.Label
        Me.cboContribution = New Stimulsoft.Controls.StiComboBox
        Me.lblEmployeeAmountCaption = New System.Windows.Forms.Label
        Me.txtEmployeeAmount = New System.Windows.Forms.TextBox
        Me.lblEmployerAmountCaption = New System.Windows.Forms.Label
        Me.txtEmployerAmount = New System.Windows.Forms.TextBox
        Me.lblVariationCaption = New System.Windows.Forms.Label
        Me.cboVariation = New Stimulsoft.Controls.StiComboBox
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
        Me.ColumnHeader2.Text = "Deduction"
        Me.ColumnHeader2.Width = 130
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Employee Amt"
        Me.ColumnHeader3.Width = 80
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Employer Amt"
        Me.ColumnHeader4.Width = 80
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Variation"
        Me.ColumnHeader5.Width = 60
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
        'lblContributionCaption
        '
        Me.lblContributionCaption.Location = New System.Drawing.Point(6, 43)
        Me.lblContributionCaption.Name = "lblContributionCaption"
        Me.lblContributionCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblContributionCaption.Text = "Deduction:"
        '
        'cboContribution
        '
        Me.cboContribution.Location = New System.Drawing.Point(130, 40)
        Me.cboContribution.Name = "cboContribution"
        Me.cboContribution.Size = New System.Drawing.Size(225, 22)
        Me.cboContribution.TabIndex = 1
        Me.cboContribution.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'lblEmployeeAmountCaption
        '
        Me.lblEmployeeAmountCaption.Location = New System.Drawing.Point(6, 73)
        Me.lblEmployeeAmountCaption.Name = "lblEmployeeAmountCaption"
        Me.lblEmployeeAmountCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblEmployeeAmountCaption.Text = "Employee Amount:"
        '
        'txtEmployeeAmount
        '
        Me.txtEmployeeAmount.Location = New System.Drawing.Point(130, 70)
        Me.txtEmployeeAmount.Name = "txtEmployeeAmount"
        Me.txtEmployeeAmount.Size = New System.Drawing.Size(225, 22)
        Me.txtEmployeeAmount.TabIndex = 2
        '
        'lblEmployerAmountCaption
        '
        Me.lblEmployerAmountCaption.Location = New System.Drawing.Point(6, 103)
        Me.lblEmployerAmountCaption.Name = "lblEmployerAmountCaption"
        Me.lblEmployerAmountCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblEmployerAmountCaption.Text = "Employer Amount:"
        '
        'txtEmployerAmount
        '
        Me.txtEmployerAmount.Location = New System.Drawing.Point(130, 100)
        Me.txtEmployerAmount.Name = "txtEmployerAmount"
        Me.txtEmployerAmount.Size = New System.Drawing.Size(225, 22)
        Me.txtEmployerAmount.TabIndex = 3
        '
        'lblVariationCaption
        '
        Me.lblVariationCaption.Location = New System.Drawing.Point(6, 133)
        Me.lblVariationCaption.Name = "lblVariationCaption"
        Me.lblVariationCaption.Size = New System.Drawing.Size(120, 18)
        Me.lblVariationCaption.Text = "Variation:"
        '
        'cboVariation
        '
        Me.cboVariation.Location = New System.Drawing.Point(130, 130)
        Me.cboVariation.Name = "cboVariation"
        Me.cboVariation.Size = New System.Drawing.Size(225, 22)
        Me.cboVariation.TabIndex = 4
        Me.cboVariation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.lblEmployeeCaption)
        Me.pnlMain.Controls.Add(Me.cboEmployee)
        Me.pnlMain.Controls.Add(Me.lblContributionCaption)
        Me.pnlMain.Controls.Add(Me.cboContribution)
        Me.pnlMain.Controls.Add(Me.lblEmployeeAmountCaption)
        Me.pnlMain.Controls.Add(Me.txtEmployeeAmount)
        Me.pnlMain.Controls.Add(Me.lblEmployerAmountCaption)
        Me.pnlMain.Controls.Add(Me.txtEmployerAmount)
        Me.pnlMain.Controls.Add(Me.lblVariationCaption)
        Me.pnlMain.Controls.Add(Me.cboVariation)
        Me.pnlMain.Location = New System.Drawing.Point(520, 40)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(365, 164)
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(520, 214)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(85, 28)
        Me.btnNew.Text = "&New"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(610, 214)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(85, 28)
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Location = New System.Drawing.Point(700, 214)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(85, 28)
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(790, 214)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(85, 28)
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'UIAddEmployeeContributions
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
        Me.Name = "UIAddEmployeeContributions"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Staff Deductions"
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
    Friend WithEvents lblEmployeeCaption As System.Windows.Forms.Label
    Friend WithEvents cboEmployee As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblContributionCaption As System.Windows.Forms.Label
    Friend WithEvents cboContribution As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblEmployeeAmountCaption As System.Windows.Forms.Label
    Friend WithEvents txtEmployeeAmount As System.Windows.Forms.TextBox
    Friend WithEvents lblEmployerAmountCaption As System.Windows.Forms.Label
    Friend WithEvents txtEmployerAmount As System.Windows.Forms.TextBox
    Friend WithEvents lblVariationCaption As System.Windows.Forms.Label
    Friend WithEvents cboVariation As Stimulsoft.Controls.StiComboBox
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents btnNew As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
