<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddContributions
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
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lnkLoadAll = New System.Windows.Forms.LinkLabel()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.tmrSearcher = New System.Windows.Forms.Timer(Me.components)
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.lblId = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.btnExit = New System.Windows.Forms.Button()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.chkbxCumulative = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.cboDrAccount = New Stimulsoft.Controls.StiComboBox()
        Me.chkbxSSF = New System.Windows.Forms.CheckBox()
        Me.cboAccount = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtEmployeeAmt = New MaskedTextBox.MaskedTextBox()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtEmployerAmt = New MaskedTextBox.MaskedTextBox()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.rbFixedVariation = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.rbPercentVariation = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.chkbxTaxable = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.txtDescription = New MaskedTextBox.MaskedTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtContribution_type = New MaskedTextBox.MaskedTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.lnkSSTiers = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Contribution Types"
        Me.ColumnHeader2.Width = 224
        '
        'lnkLoadAll
        '
        Me.lnkLoadAll.AutoSize = True
        Me.lnkLoadAll.BackColor = System.Drawing.Color.Transparent
        Me.lnkLoadAll.Location = New System.Drawing.Point(12, 9)
        Me.lnkLoadAll.Name = "lnkLoadAll"
        Me.lnkLoadAll.Size = New System.Drawing.Size(45, 13)
        Me.lnkLoadAll.TabIndex = 144
        Me.lnkLoadAll.TabStop = True
        Me.lnkLoadAll.Text = "Load All"
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(362, 389)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(74, 30)
        Me.btnAdd.TabIndex = 141
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'tmrSearcher
        '
        Me.tmrSearcher.Interval = 2000
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(442, 389)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(74, 30)
        Me.btnDelete.TabIndex = 142
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'lblId
        '
        Me.lblId.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblId.Location = New System.Drawing.Point(625, 394)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(56, 20)
        Me.lblId.TabIndex = 146
        Me.lblId.Text = "0"
        Me.lblId.Visible = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.btnExit.Location = New System.Drawing.Point(522, 389)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(80, 30)
        Me.btnExit.TabIndex = 143
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'lblSaveResults
        '
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(491, 5)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(253, 25)
        Me.lblSaveResults.TabIndex = 49
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lblResults)
        Me.KryptonPanel1.Controls.Add(Me.lnkLoadAll)
        Me.KryptonPanel1.Controls.Add(Me.lblSaveResults)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(931, 35)
        Me.KryptonPanel1.TabIndex = 147
        '
        'lblResults
        '
        Me.lblResults.BackColor = System.Drawing.Color.Transparent
        Me.lblResults.Location = New System.Drawing.Point(196, 5)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(237, 25)
        Me.lblResults.TabIndex = 53
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.lnkSSTiers)
        Me.pnlMain.Controls.Add(Me.chkbxCumulative)
        Me.pnlMain.Controls.Add(Me.cboDrAccount)
        Me.pnlMain.Controls.Add(Me.chkbxSSF)
        Me.pnlMain.Controls.Add(Me.cboAccount)
        Me.pnlMain.Controls.Add(Me.KryptonLabel4)
        Me.pnlMain.Controls.Add(Me.txtEmployeeAmt)
        Me.pnlMain.Controls.Add(Me.KryptonLabel3)
        Me.pnlMain.Controls.Add(Me.txtEmployerAmt)
        Me.pnlMain.Controls.Add(Me.KryptonLabel5)
        Me.pnlMain.Controls.Add(Me.KryptonLabel1)
        Me.pnlMain.Controls.Add(Me.KryptonLabel2)
        Me.pnlMain.Controls.Add(Me.rbFixedVariation)
        Me.pnlMain.Controls.Add(Me.rbPercentVariation)
        Me.pnlMain.Controls.Add(Me.chkbxTaxable)
        Me.pnlMain.Controls.Add(Me.txtDescription)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.txtContribution_type)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(306, 40)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(619, 332)
        Me.pnlMain.TabIndex = 140
        '
        'chkbxCumulative
        '
        Me.chkbxCumulative.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxCumulative.Location = New System.Drawing.Point(112, 142)
        Me.chkbxCumulative.Name = "chkbxCumulative"
        Me.chkbxCumulative.Size = New System.Drawing.Size(141, 20)
        Me.chkbxCumulative.TabIndex = 152
        Me.chkbxCumulative.Text = "Employee Cumulative"
        Me.chkbxCumulative.Values.Text = "Employee Cumulative"
        '
        'cboDrAccount
        '
        Me.cboDrAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDrAccount.FormattingEnabled = True
        Me.cboDrAccount.Location = New System.Drawing.Point(146, 303)
        Me.cboDrAccount.Name = "cboDrAccount"
        Me.cboDrAccount.Size = New System.Drawing.Size(462, 21)
        Me.cboDrAccount.Sorted = True
        Me.cboDrAccount.TabIndex = 151
        '
        'chkbxSSF
        '
        Me.chkbxSSF.AutoSize = True
        Me.chkbxSSF.Location = New System.Drawing.Point(337, 16)
        Me.chkbxSSF.Name = "chkbxSSF"
        Me.chkbxSSF.Size = New System.Drawing.Size(46, 17)
        Me.chkbxSSF.TabIndex = 150
        Me.chkbxSSF.Text = "SSF"
        Me.chkbxSSF.UseVisualStyleBackColor = True
        '
        'cboAccount
        '
        Me.cboAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAccount.FormattingEnabled = True
        Me.cboAccount.Location = New System.Drawing.Point(230, 96)
        Me.cboAccount.Name = "cboAccount"
        Me.cboAccount.Size = New System.Drawing.Size(378, 21)
        Me.cboAccount.Sorted = True
        Me.cboAccount.TabIndex = 149
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(8, 96)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(228, 20)
        Me.KryptonLabel4.TabIndex = 148
        Me.KryptonLabel4.Values.Text = "Liability Account (Contribution Payable):"
        '
        'txtEmployeeAmt
        '
        Me.txtEmployeeAmt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmployeeAmt.ForeColor = System.Drawing.Color.Red
        Me.txtEmployeeAmt.Location = New System.Drawing.Point(146, 240)
        Me.txtEmployeeAmt.Masked = MaskedTextBox.Mask.Decimal_Format
        Me.txtEmployeeAmt.Name = "txtEmployeeAmt"
        Me.txtEmployeeAmt.Size = New System.Drawing.Size(107, 21)
        Me.txtEmployeeAmt.TabIndex = 146
        Me.txtEmployeeAmt.Text = "0"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(29, 240)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(121, 20)
        Me.KryptonLabel3.TabIndex = 145
        Me.KryptonLabel3.Values.Text = "Amount (Employee):"
        '
        'txtEmployerAmt
        '
        Me.txtEmployerAmt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmployerAmt.ForeColor = System.Drawing.Color.Red
        Me.txtEmployerAmt.Location = New System.Drawing.Point(146, 267)
        Me.txtEmployerAmt.Masked = MaskedTextBox.Mask.Decimal_Format
        Me.txtEmployerAmt.Name = "txtEmployerAmt"
        Me.txtEmployerAmt.Size = New System.Drawing.Size(107, 21)
        Me.txtEmployerAmt.TabIndex = 147
        Me.txtEmployerAmt.Text = "0"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(18, 303)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(129, 20)
        Me.KryptonLabel5.TabIndex = 144
        Me.KryptonLabel5.Values.Text = "Employer Expense Ac:"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(34, 267)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(116, 20)
        Me.KryptonLabel1.TabIndex = 144
        Me.KryptonLabel1.Values.Text = "Amount(Employer):"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(81, 182)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(62, 20)
        Me.KryptonLabel2.TabIndex = 143
        Me.KryptonLabel2.Values.Text = "Variation:"
        '
        'rbFixedVariation
        '
        Me.rbFixedVariation.Location = New System.Drawing.Point(146, 207)
        Me.rbFixedVariation.Name = "rbFixedVariation"
        Me.rbFixedVariation.Size = New System.Drawing.Size(98, 20)
        Me.rbFixedVariation.TabIndex = 141
        Me.rbFixedVariation.Values.Text = "Fixed Amount"
        '
        'rbPercentVariation
        '
        Me.rbPercentVariation.Checked = True
        Me.rbPercentVariation.Location = New System.Drawing.Point(146, 182)
        Me.rbPercentVariation.Name = "rbPercentVariation"
        Me.rbPercentVariation.Size = New System.Drawing.Size(134, 20)
        Me.rbPercentVariation.TabIndex = 142
        Me.rbPercentVariation.Values.Text = "Percentage of Salary"
        '
        'chkbxTaxable
        '
        Me.chkbxTaxable.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxTaxable.Location = New System.Drawing.Point(351, 136)
        Me.chkbxTaxable.Name = "chkbxTaxable"
        Me.chkbxTaxable.Size = New System.Drawing.Size(65, 20)
        Me.chkbxTaxable.TabIndex = 13
        Me.chkbxTaxable.Text = "Taxable"
        Me.chkbxTaxable.Values.Text = "Taxable"
        Me.chkbxTaxable.Visible = False
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(112, 39)
        Me.txtDescription.Masked = MaskedTextBox.Mask.None
        Me.txtDescription.MaxLength = 100
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(209, 40)
        Me.txtDescription.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(28, 39)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Description:"
        '
        'txtContribution_type
        '
        Me.txtContribution_type.Location = New System.Drawing.Point(112, 13)
        Me.txtContribution_type.Masked = MaskedTextBox.Mask.None
        Me.txtContribution_type.MaxLength = 100
        Me.txtContribution_type.Name = "txtContribution_type"
        Me.txtContribution_type.Size = New System.Drawing.Size(209, 20)
        Me.txtContribution_type.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(59, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Name:"
        '
        'lvResults
        '
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2})
        Me.lvResults.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.Location = New System.Drawing.Point(8, 40)
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(274, 228)
        Me.lvResults.TabIndex = 145
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'lnkSSTiers
        '
        Me.lnkSSTiers.Enabled = False
        Me.lnkSSTiers.Location = New System.Drawing.Point(416, 14)
        Me.lnkSSTiers.Name = "lnkSSTiers"
        Me.lnkSSTiers.Size = New System.Drawing.Size(52, 20)
        Me.lnkSSTiers.TabIndex = 157
        Me.lnkSSTiers.Values.Text = "SS Tiers"
        '
        'AddContributions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(931, 442)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lvResults)
        Me.Name = "AddContributions"
        Me.Text = "Contribution Types"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lnkLoadAll As System.Windows.Forms.LinkLabel
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents tmrSearcher As System.Windows.Forms.Timer
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents txtContribution_type As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents chkbxTaxable As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents txtDescription As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtEmployeeAmt As MaskedTextBox.MaskedTextBox
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtEmployerAmt As MaskedTextBox.MaskedTextBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents rbFixedVariation As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents rbPercentVariation As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents cboAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents chkbxSSF As System.Windows.Forms.CheckBox
    Friend WithEvents cboDrAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents chkbxCumulative As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents lnkSSTiers As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
End Class
