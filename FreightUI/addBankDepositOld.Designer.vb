<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class addBankDepositOld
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
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtAmtDescription = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.chkbxCharges = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chkbxInterest = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.rbSubtract = New System.Windows.Forms.RadioButton()
        Me.rbAdd = New System.Windows.Forms.RadioButton()
        Me.lblBankName = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lvBank = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.txtNewBalance = New MaskedTextBox.MaskedTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lnkReset = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.txtCashInHand = New MaskedTextBox.MaskedTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtTransferAmount = New MaskedTextBox.MaskedTextBox()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.pnlEmpAccount = New System.Windows.Forms.Panel()
        Me.cboEmployee = New Stimulsoft.Controls.StiComboBox()
        Me.lbladdress = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pnlCheque = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtChequeNumber = New System.Windows.Forms.TextBox()
        Me.cboBank = New Stimulsoft.Controls.StiComboBox()
        Me.btnTransfer = New System.Windows.Forms.Button()
        Me.rbEmpToCash = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.rbCashInHandtoBank = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.rbBankToCash = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.pnlEmpAccount.SuspendLayout()
        Me.pnlCheque.SuspendLayout()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(627, 28)
        Me.KryptonHeader1.TabIndex = 0
        Me.KryptonHeader1.Values.Description = "bank balance and cash in hand"
        Me.KryptonHeader1.Values.Heading = "Bank Deposit / Cash "
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 90)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Amount:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.KryptonLabel1)
        Me.GroupBox1.Controls.Add(Me.txtAmtDescription)
        Me.GroupBox1.Controls.Add(Me.chkbxCharges)
        Me.GroupBox1.Controls.Add(Me.chkbxInterest)
        Me.GroupBox1.Controls.Add(Me.rbSubtract)
        Me.GroupBox1.Controls.Add(Me.rbAdd)
        Me.GroupBox1.Controls.Add(Me.lblBankName)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.lvBank)
        Me.GroupBox1.Controls.Add(Me.btnUpdate)
        Me.GroupBox1.Controls.Add(Me.txtNewBalance)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 35)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(504, 258)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Bank Balance"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(274, 170)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(66, 18)
        Me.KryptonLabel1.TabIndex = 10
        Me.KryptonLabel1.Values.Text = "Description:"
        '
        'txtAmtDescription
        '
        Me.txtAmtDescription.Location = New System.Drawing.Point(274, 191)
        Me.txtAmtDescription.MaxLength = 60
        Me.txtAmtDescription.Multiline = True
        Me.txtAmtDescription.Name = "txtAmtDescription"
        Me.txtAmtDescription.Size = New System.Drawing.Size(206, 34)
        Me.txtAmtDescription.TabIndex = 1
        '
        'chkbxCharges
        '
        Me.chkbxCharges.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chkbxCharges.Location = New System.Drawing.Point(174, 239)
        Me.chkbxCharges.Name = "chkbxCharges"
        Me.chkbxCharges.Size = New System.Drawing.Size(87, 18)
        Me.chkbxCharges.TabIndex = 5
        Me.chkbxCharges.Text = "Bank Charges"
        Me.chkbxCharges.Values.Text = "Bank Charges"
        Me.chkbxCharges.Visible = False
        '
        'chkbxInterest
        '
        Me.chkbxInterest.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chkbxInterest.Location = New System.Drawing.Point(68, 239)
        Me.chkbxInterest.Name = "chkbxInterest"
        Me.chkbxInterest.Size = New System.Drawing.Size(58, 18)
        Me.chkbxInterest.TabIndex = 4
        Me.chkbxInterest.Text = "Interest"
        Me.chkbxInterest.Values.Text = "Interest"
        Me.chkbxInterest.Visible = False
        '
        'rbSubtract
        '
        Me.rbSubtract.AutoSize = True
        Me.rbSubtract.Location = New System.Drawing.Point(174, 218)
        Me.rbSubtract.Name = "rbSubtract"
        Me.rbSubtract.Size = New System.Drawing.Size(47, 17)
        Me.rbSubtract.TabIndex = 3
        Me.rbSubtract.TabStop = True
        Me.rbSubtract.Text = "Less"
        Me.rbSubtract.UseVisualStyleBackColor = True
        '
        'rbAdd
        '
        Me.rbAdd.AutoSize = True
        Me.rbAdd.Location = New System.Drawing.Point(68, 218)
        Me.rbAdd.Name = "rbAdd"
        Me.rbAdd.Size = New System.Drawing.Size(44, 17)
        Me.rbAdd.TabIndex = 2
        Me.rbAdd.TabStop = True
        Me.rbAdd.Text = "Add"
        Me.rbAdd.UseVisualStyleBackColor = True
        '
        'lblBankName
        '
        Me.lblBankName.AutoSize = True
        Me.lblBankName.Location = New System.Drawing.Point(66, 170)
        Me.lblBankName.Name = "lblBankName"
        Me.lblBankName.Size = New System.Drawing.Size(10, 13)
        Me.lblBankName.TabIndex = 9
        Me.lblBankName.Text = "."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(27, 170)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Bank:"
        '
        'lvBank
        '
        Me.lvBank.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lvBank.FullRowSelect = True
        Me.lvBank.GridLines = True
        Me.lvBank.HideSelection = False
        Me.lvBank.Location = New System.Drawing.Point(12, 16)
        Me.lvBank.Name = "lvBank"
        Me.lvBank.Size = New System.Drawing.Size(404, 142)
        Me.lvBank.TabIndex = 7
        Me.lvBank.UseCompatibleStateImageBehavior = False
        Me.lvBank.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Bank"
        Me.ColumnHeader1.Width = 142
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Balance"
        Me.ColumnHeader2.Width = 114
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Account Type"
        Me.ColumnHeader3.Width = 142
        '
        'btnUpdate
        '
        Me.btnUpdate.Enabled = False
        Me.btnUpdate.Location = New System.Drawing.Point(382, 231)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(98, 21)
        Me.btnUpdate.TabIndex = 6
        Me.btnUpdate.Text = "&Update"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'txtNewBalance
        '
        Me.txtNewBalance.Enabled = False
        Me.txtNewBalance.Location = New System.Drawing.Point(66, 192)
        Me.txtNewBalance.Masked = MaskedTextBox.Mask.Money
        Me.txtNewBalance.MaxLength = 10
        Me.txtNewBalance.Name = "txtNewBalance"
        Me.txtNewBalance.Size = New System.Drawing.Size(155, 20)
        Me.txtNewBalance.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 195)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Amount:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lnkReset)
        Me.GroupBox3.Controls.Add(Me.txtCashInHand)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Location = New System.Drawing.Point(13, 299)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(504, 63)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Cash in hand"
        '
        'lnkReset
        '
        Me.lnkReset.Location = New System.Drawing.Point(462, 39)
        Me.lnkReset.Name = "lnkReset"
        Me.lnkReset.Size = New System.Drawing.Size(36, 18)
        Me.lnkReset.TabIndex = 37
        Me.lnkReset.Values.Text = "Reset"
        '
        'txtCashInHand
        '
        Me.txtCashInHand.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashInHand.Location = New System.Drawing.Point(80, 19)
        Me.txtCashInHand.Masked = MaskedTextBox.Mask.Money
        Me.txtCashInHand.MaxLength = 10
        Me.txtCashInHand.Name = "txtCashInHand"
        Me.txtCashInHand.ReadOnly = True
        Me.txtCashInHand.Size = New System.Drawing.Size(192, 23)
        Me.txtCashInHand.TabIndex = 35
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(32, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 13)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Cash:"
        '
        'txtTransferAmount
        '
        Me.txtTransferAmount.Enabled = False
        Me.txtTransferAmount.Location = New System.Drawing.Point(64, 87)
        Me.txtTransferAmount.Masked = MaskedTextBox.Mask.Money
        Me.txtTransferAmount.MaxLength = 10
        Me.txtTransferAmount.Name = "txtTransferAmount"
        Me.txtTransferAmount.Size = New System.Drawing.Size(153, 20)
        Me.txtTransferAmount.TabIndex = 3
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'lblSaveResults
        '
        Me.lblSaveResults.AutoSize = True
        Me.lblSaveResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(17, 135)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(0, 15)
        Me.lblSaveResults.TabIndex = 39
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.pnlEmpAccount)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.pnlCheque)
        Me.GroupBox2.Controls.Add(Me.cboBank)
        Me.GroupBox2.Controls.Add(Me.btnTransfer)
        Me.GroupBox2.Controls.Add(Me.rbEmpToCash)
        Me.GroupBox2.Controls.Add(Me.rbCashInHandtoBank)
        Me.GroupBox2.Controls.Add(Me.rbBankToCash)
        Me.GroupBox2.Controls.Add(Me.txtTransferAmount)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(2, 369)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(613, 122)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Transfer "
        '
        'pnlEmpAccount
        '
        Me.pnlEmpAccount.Controls.Add(Me.cboEmployee)
        Me.pnlEmpAccount.Controls.Add(Me.lbladdress)
        Me.pnlEmpAccount.Location = New System.Drawing.Point(6, 40)
        Me.pnlEmpAccount.Name = "pnlEmpAccount"
        Me.pnlEmpAccount.Size = New System.Drawing.Size(375, 41)
        Me.pnlEmpAccount.TabIndex = 94
        Me.pnlEmpAccount.Visible = False
        '
        'cboEmployee
        '
        Me.cboEmployee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEmployee.FormattingEnabled = True
        Me.cboEmployee.Location = New System.Drawing.Point(79, 10)
        Me.cboEmployee.Name = "cboEmployee"
        Me.cboEmployee.Size = New System.Drawing.Size(261, 21)
        Me.cboEmployee.Sorted = True
        Me.cboEmployee.TabIndex = 2
        '
        'lbladdress
        '
        Me.lbladdress.AutoSize = True
        Me.lbladdress.Location = New System.Drawing.Point(5, 10)
        Me.lbladdress.Name = "lbladdress"
        Me.lbladdress.Size = New System.Drawing.Size(56, 13)
        Me.lbladdress.TabIndex = 3
        Me.lbladdress.Text = "Employee:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(22, 51)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 14)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Bank:"
        '
        'pnlCheque
        '
        Me.pnlCheque.Controls.Add(Me.Label3)
        Me.pnlCheque.Controls.Add(Me.txtChequeNumber)
        Me.pnlCheque.Location = New System.Drawing.Point(223, 40)
        Me.pnlCheque.Name = "pnlCheque"
        Me.pnlCheque.Size = New System.Drawing.Size(282, 34)
        Me.pnlCheque.TabIndex = 4
        Me.pnlCheque.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(105, 13)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "Cheque Number:"
        '
        'txtChequeNumber
        '
        Me.txtChequeNumber.Location = New System.Drawing.Point(114, 9)
        Me.txtChequeNumber.MaxLength = 20
        Me.txtChequeNumber.Name = "txtChequeNumber"
        Me.txtChequeNumber.Size = New System.Drawing.Size(160, 20)
        Me.txtChequeNumber.TabIndex = 0
        Me.txtChequeNumber.Text = " "
        '
        'cboBank
        '
        Me.cboBank.DisplayMember = "Cash"
        Me.cboBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBank.FormattingEnabled = True
        Me.cboBank.Items.AddRange(New Object() {"Cheque", "Customer", "Cash"})
        Me.cboBank.Location = New System.Drawing.Point(64, 48)
        Me.cboBank.Name = "cboBank"
        Me.cboBank.Size = New System.Drawing.Size(153, 21)
        Me.cboBank.TabIndex = 2
        '
        'btnTransfer
        '
        Me.btnTransfer.Enabled = False
        Me.btnTransfer.Location = New System.Drawing.Point(223, 87)
        Me.btnTransfer.Name = "btnTransfer"
        Me.btnTransfer.Size = New System.Drawing.Size(75, 23)
        Me.btnTransfer.TabIndex = 5
        Me.btnTransfer.Text = "&Transfer"
        Me.btnTransfer.UseVisualStyleBackColor = True
        '
        'rbEmpToCash
        '
        Me.rbEmpToCash.Location = New System.Drawing.Point(368, 15)
        Me.rbEmpToCash.Name = "rbEmpToCash"
        Me.rbEmpToCash.Size = New System.Drawing.Size(146, 18)
        Me.rbEmpToCash.TabIndex = 1
        Me.rbEmpToCash.Values.Text = "Employee to Cash in Hand"
        '
        'rbCashInHandtoBank
        '
        Me.rbCashInHandtoBank.Location = New System.Drawing.Point(230, 15)
        Me.rbCashInHandtoBank.Name = "rbCashInHandtoBank"
        Me.rbCashInHandtoBank.Size = New System.Drawing.Size(123, 18)
        Me.rbCashInHandtoBank.TabIndex = 1
        Me.rbCashInHandtoBank.Values.Text = "Cash in Hand to Bank"
        '
        'rbBankToCash
        '
        Me.rbBankToCash.Location = New System.Drawing.Point(64, 15)
        Me.rbBankToCash.Name = "rbBankToCash"
        Me.rbBankToCash.Size = New System.Drawing.Size(136, 18)
        Me.rbBankToCash.TabIndex = 0
        Me.rbBankToCash.Values.Text = "Cheque to Cash in Hand"
        '
        'ErrorProvider2
        '
        Me.ErrorProvider2.ContainerControl = Me
        '
        'addBankDeposit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(627, 497)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "addBankDeposit"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Bank Balance"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.pnlEmpAccount.ResumeLayout(False)
        Me.pnlEmpAccount.PerformLayout()
        Me.pnlCheque.ResumeLayout(False)
        Me.pnlCheque.PerformLayout()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNewBalance As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCashInHand As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtTransferAmount As MaskedTextBox.MaskedTextBox
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnTransfer As System.Windows.Forms.Button
    Friend WithEvents rbCashInHandtoBank As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents rbBankToCash As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents txtChequeNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pnlCheque As System.Windows.Forms.Panel
    Friend WithEvents lvBank As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblBankName As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents rbSubtract As System.Windows.Forms.RadioButton
    Friend WithEvents rbAdd As System.Windows.Forms.RadioButton
    Friend WithEvents ErrorProvider2 As System.Windows.Forms.ErrorProvider
    Friend WithEvents chkbxCharges As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents chkbxInterest As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtAmtDescription As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents lnkReset As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents pnlEmpAccount As System.Windows.Forms.Panel
    Friend WithEvents cboEmployee As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lbladdress As System.Windows.Forms.Label
    Friend WithEvents rbEmpToCash As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
End Class
