<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UICompanyDeposit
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
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.lblCur = New System.Windows.Forms.Label()
        Me.chkbxPaidByConsignee = New System.Windows.Forms.CheckBox()
        Me.cboRecipient = New Stimulsoft.Controls.StiComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblOldPaymode = New System.Windows.Forms.Label()
        Me.pnlCashInHand = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblCashInHand = New System.Windows.Forms.Label()
        Me.cboCashTransfer = New Stimulsoft.Controls.StiComboBox()
        Me.lblCashTransfer = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlCheque = New System.Windows.Forms.Panel()
        Me.txtChequeNo = New MaskedTextBox.MaskedTextBox()
        Me.cboCashBank = New Stimulsoft.Controls.StiComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.pnlIntoBank = New System.Windows.Forms.Panel()
        Me.lblFound = New System.Windows.Forms.Label()
        Me.lblAmtPaid = New System.Windows.Forms.Label()
        Me.dtpDatePaid = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtAmountPaid = New MaskedTextBox.MaskedTextBox()
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtClientName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtDuration = New MaskedTextBox.MaskedTextBox()
        Me.KryptonSeparator1 = New ComponentFactory.Krypton.Toolkit.KryptonSeparator()
        Me.btnSelectBL = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lnkNewBL = New System.Windows.Forms.LinkLabel()
        Me.txtBillofLading = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rbShippingLine = New System.Windows.Forms.RadioButton()
        Me.cboVendor = New Stimulsoft.Controls.StiComboBox()
        Me.rbAgent = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboDrDeposit = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlMain.SuspendLayout()
        Me.pnlCashInHand.SuspendLayout()
        Me.pnlCheque.SuspendLayout()
        Me.pnlIntoBank.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.KryptonSeparator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.cboDrDeposit)
        Me.pnlMain.Controls.Add(Me.lblCur)
        Me.pnlMain.Controls.Add(Me.KryptonLabel1)
        Me.pnlMain.Controls.Add(Me.chkbxPaidByConsignee)
        Me.pnlMain.Controls.Add(Me.cboRecipient)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.lblOldPaymode)
        Me.pnlMain.Controls.Add(Me.pnlCashInHand)
        Me.pnlMain.Controls.Add(Me.cboCashTransfer)
        Me.pnlMain.Controls.Add(Me.lblCashTransfer)
        Me.pnlMain.Controls.Add(Me.pnlCheque)
        Me.pnlMain.Controls.Add(Me.btnAdd)
        Me.pnlMain.Controls.Add(Me.pnlIntoBank)
        Me.pnlMain.Controls.Add(Me.lblAmtPaid)
        Me.pnlMain.Controls.Add(Me.dtpDatePaid)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.txtAmountPaid)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(12, 191)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(446, 291)
        Me.pnlMain.TabIndex = 88
        '
        'lblCur
        '
        Me.lblCur.AutoSize = True
        Me.lblCur.Location = New System.Drawing.Point(230, 217)
        Me.lblCur.Name = "lblCur"
        Me.lblCur.Size = New System.Drawing.Size(10, 13)
        Me.lblCur.TabIndex = 185
        Me.lblCur.Text = "."
        '
        'chkbxPaidByConsignee
        '
        Me.chkbxPaidByConsignee.AutoSize = True
        Me.chkbxPaidByConsignee.Location = New System.Drawing.Point(3, 2)
        Me.chkbxPaidByConsignee.Name = "chkbxPaidByConsignee"
        Me.chkbxPaidByConsignee.Size = New System.Drawing.Size(115, 17)
        Me.chkbxPaidByConsignee.TabIndex = 184
        Me.chkbxPaidByConsignee.Text = "Paid By Consignee"
        Me.chkbxPaidByConsignee.UseVisualStyleBackColor = True
        '
        'cboRecipient
        '
        Me.cboRecipient.DisplayMember = "id"
        Me.cboRecipient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRecipient.FormattingEnabled = True
        Me.cboRecipient.Location = New System.Drawing.Point(12, 136)
        Me.cboRecipient.Name = "cboRecipient"
        Me.cboRecipient.Size = New System.Drawing.Size(273, 21)
        Me.cboRecipient.Sorted = True
        Me.cboRecipient.TabIndex = 99
        Me.cboRecipient.ValueMember = "id"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 13)
        Me.Label3.TabIndex = 100
        Me.Label3.Text = "Recipient or paid by:"
        '
        'lblOldPaymode
        '
        Me.lblOldPaymode.AutoSize = True
        Me.lblOldPaymode.Location = New System.Drawing.Point(116, 9)
        Me.lblOldPaymode.Name = "lblOldPaymode"
        Me.lblOldPaymode.Size = New System.Drawing.Size(10, 13)
        Me.lblOldPaymode.TabIndex = 98
        Me.lblOldPaymode.Text = "."
        '
        'pnlCashInHand
        '
        Me.pnlCashInHand.Controls.Add(Me.Label26)
        Me.pnlCashInHand.Controls.Add(Me.lblCashInHand)
        Me.pnlCashInHand.Location = New System.Drawing.Point(20, 84)
        Me.pnlCashInHand.Name = "pnlCashInHand"
        Me.pnlCashInHand.Size = New System.Drawing.Size(225, 26)
        Me.pnlCashInHand.TabIndex = 94
        Me.pnlCashInHand.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(9, 7)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(72, 13)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Cash in hand:"
        '
        'lblCashInHand
        '
        Me.lblCashInHand.AutoSize = True
        Me.lblCashInHand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCashInHand.ForeColor = System.Drawing.Color.Red
        Me.lblCashInHand.Location = New System.Drawing.Point(88, 7)
        Me.lblCashInHand.Name = "lblCashInHand"
        Me.lblCashInHand.Size = New System.Drawing.Size(15, 15)
        Me.lblCashInHand.TabIndex = 0
        Me.lblCashInHand.Text = "0"
        '
        'cboCashTransfer
        '
        Me.cboCashTransfer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashTransfer.FormattingEnabled = True
        Me.cboCashTransfer.Location = New System.Drawing.Point(113, 53)
        Me.cboCashTransfer.Name = "cboCashTransfer"
        Me.cboCashTransfer.Size = New System.Drawing.Size(283, 21)
        Me.cboCashTransfer.Sorted = True
        Me.cboCashTransfer.TabIndex = 97
        '
        'lblCashTransfer
        '
        Me.lblCashTransfer.Location = New System.Drawing.Point(3, 53)
        Me.lblCashTransfer.Name = "lblCashTransfer"
        Me.lblCashTransfer.Size = New System.Drawing.Size(112, 20)
        Me.lblCashTransfer.TabIndex = 96
        Me.lblCashTransfer.Values.Text = "Transfer From (Cr):"
        '
        'pnlCheque
        '
        Me.pnlCheque.Controls.Add(Me.txtChequeNo)
        Me.pnlCheque.Controls.Add(Me.cboCashBank)
        Me.pnlCheque.Controls.Add(Me.Label27)
        Me.pnlCheque.Location = New System.Drawing.Point(12, 79)
        Me.pnlCheque.Name = "pnlCheque"
        Me.pnlCheque.Size = New System.Drawing.Size(382, 29)
        Me.pnlCheque.TabIndex = 95
        Me.pnlCheque.Visible = False
        '
        'txtChequeNo
        '
        Me.txtChequeNo.Location = New System.Drawing.Point(262, 6)
        Me.txtChequeNo.Masked = MaskedTextBox.Mask.None
        Me.txtChequeNo.Name = "txtChequeNo"
        Me.txtChequeNo.Size = New System.Drawing.Size(117, 20)
        Me.txtChequeNo.TabIndex = 71
        '
        'cboCashBank
        '
        Me.cboCashBank.DisplayMember = "Cash"
        Me.cboCashBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashBank.FormattingEnabled = True
        Me.cboCashBank.Location = New System.Drawing.Point(101, 5)
        Me.cboCashBank.Name = "cboCashBank"
        Me.cboCashBank.Size = New System.Drawing.Size(153, 21)
        Me.cboCashBank.TabIndex = 86
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(56, 8)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(35, 13)
        Me.Label27.TabIndex = 72
        Me.Label27.Text = "Bank:"
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Enabled = False
        Me.btnAdd.Image = Nothing
        Me.btnAdd.ImageIndex = 1
        Me.btnAdd.Location = New System.Drawing.Point(117, 253)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(240, 31)
        Me.btnAdd.TabIndex = 87
        Me.btnAdd.Text = "&Save Deposit"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'pnlIntoBank
        '
        Me.pnlIntoBank.Controls.Add(Me.lblFound)
        Me.pnlIntoBank.Location = New System.Drawing.Point(269, 171)
        Me.pnlIntoBank.Name = "pnlIntoBank"
        Me.pnlIntoBank.Size = New System.Drawing.Size(166, 25)
        Me.pnlIntoBank.TabIndex = 77
        Me.pnlIntoBank.Visible = False
        '
        'lblFound
        '
        Me.lblFound.AutoSize = True
        Me.lblFound.ForeColor = System.Drawing.Color.Red
        Me.lblFound.Location = New System.Drawing.Point(14, 2)
        Me.lblFound.Name = "lblFound"
        Me.lblFound.Size = New System.Drawing.Size(10, 13)
        Me.lblFound.TabIndex = 95
        Me.lblFound.Text = "."
        Me.lblFound.Visible = False
        '
        'lblAmtPaid
        '
        Me.lblAmtPaid.AutoSize = True
        Me.lblAmtPaid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmtPaid.Location = New System.Drawing.Point(34, 210)
        Me.lblAmtPaid.Name = "lblAmtPaid"
        Me.lblAmtPaid.Size = New System.Drawing.Size(77, 14)
        Me.lblAmtPaid.TabIndex = 80
        Me.lblAmtPaid.Text = "Amount Paid"
        '
        'dtpDatePaid
        '
        Me.dtpDatePaid.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDatePaid.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDatePaid.Location = New System.Drawing.Point(119, 168)
        Me.dtpDatePaid.Name = "dtpDatePaid"
        Me.dtpDatePaid.Size = New System.Drawing.Size(130, 20)
        Me.dtpDatePaid.TabIndex = 79
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(54, 171)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 14)
        Me.Label10.TabIndex = 78
        Me.Label10.Text = "Date Paid:"
        '
        'txtAmountPaid
        '
        Me.txtAmountPaid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountPaid.ForeColor = System.Drawing.Color.Red
        Me.txtAmountPaid.Location = New System.Drawing.Point(117, 210)
        Me.txtAmountPaid.Masked = MaskedTextBox.Mask.decimal_th
        Me.txtAmountPaid.Name = "txtAmountPaid"
        Me.txtAmountPaid.Size = New System.Drawing.Size(107, 26)
        Me.txtAmountPaid.TabIndex = 38
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.Location = New System.Drawing.Point(81, 17)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(101, 21)
        Me.cboCurrency.Sorted = True
        Me.cboCurrency.TabIndex = 183
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cboCurrency)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtClientName)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtDuration)
        Me.GroupBox1.Controls.Add(Me.KryptonSeparator1)
        Me.GroupBox1.Controls.Add(Me.btnSelectBL)
        Me.GroupBox1.Controls.Add(Me.lnkNewBL)
        Me.GroupBox1.Controls.Add(Me.txtBillofLading)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.rbShippingLine)
        Me.GroupBox1.Controls.Add(Me.cboVendor)
        Me.GroupBox1.Controls.Add(Me.rbAgent)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(446, 179)
        Me.GroupBox1.TabIndex = 87
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select vendor"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(8, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 15)
        Me.Label5.TabIndex = 103
        Me.Label5.Text = "Currency:"
        '
        'txtClientName
        '
        Me.txtClientName.BackColor = System.Drawing.Color.White
        Me.txtClientName.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.txtClientName.ForeColor = System.Drawing.Color.Red
        Me.txtClientName.Location = New System.Drawing.Point(60, 77)
        Me.txtClientName.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.txtClientName.Multiline = True
        Me.txtClientName.Name = "txtClientName"
        Me.txtClientName.ReadOnly = True
        Me.txtClientName.Size = New System.Drawing.Size(296, 25)
        Me.txtClientName.TabIndex = 101
        Me.txtClientName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(289, 114)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(81, 13)
        Me.Label2.TabIndex = 100
        Me.Label2.Text = "Duration (days):"
        '
        'txtDuration
        '
        Me.txtDuration.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDuration.ForeColor = System.Drawing.Color.Red
        Me.txtDuration.Location = New System.Drawing.Point(376, 105)
        Me.txtDuration.Masked = MaskedTextBox.Mask.numbers_int
        Me.txtDuration.MaxLength = 3
        Me.txtDuration.Name = "txtDuration"
        Me.txtDuration.Size = New System.Drawing.Size(59, 26)
        Me.txtDuration.TabIndex = 99
        '
        'KryptonSeparator1
        '
        Me.KryptonSeparator1.Location = New System.Drawing.Point(3, 16)
        Me.KryptonSeparator1.Name = "KryptonSeparator1"
        Me.KryptonSeparator1.Size = New System.Drawing.Size(5, 5)
        Me.KryptonSeparator1.TabIndex = 98
        '
        'btnSelectBL
        '
        Me.btnSelectBL.Location = New System.Drawing.Point(281, 26)
        Me.btnSelectBL.Name = "btnSelectBL"
        Me.btnSelectBL.Size = New System.Drawing.Size(155, 32)
        Me.btnSelectBL.TabIndex = 97
        Me.btnSelectBL.Values.Text = "Select BL"
        '
        'lnkNewBL
        '
        Me.lnkNewBL.AutoSize = True
        Me.lnkNewBL.Location = New System.Drawing.Point(366, 10)
        Me.lnkNewBL.Name = "lnkNewBL"
        Me.lnkNewBL.Size = New System.Drawing.Size(73, 13)
        Me.lnkNewBL.TabIndex = 94
        Me.lnkNewBL.TabStop = True
        Me.lnkNewBL.Text = "Enter New BL"
        '
        'txtBillofLading
        '
        Me.txtBillofLading.Location = New System.Drawing.Point(80, 49)
        Me.txtBillofLading.Name = "txtBillofLading"
        Me.txtBillofLading.Size = New System.Drawing.Size(195, 20)
        Me.txtBillofLading.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Bill of Lading:"
        '
        'rbShippingLine
        '
        Me.rbShippingLine.AutoSize = True
        Me.rbShippingLine.Location = New System.Drawing.Point(58, 114)
        Me.rbShippingLine.Name = "rbShippingLine"
        Me.rbShippingLine.Size = New System.Drawing.Size(89, 17)
        Me.rbShippingLine.TabIndex = 0
        Me.rbShippingLine.TabStop = True
        Me.rbShippingLine.Text = "Shipping Line"
        Me.rbShippingLine.UseVisualStyleBackColor = True
        '
        'cboVendor
        '
        Me.cboVendor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVendor.FormattingEnabled = True
        Me.cboVendor.Location = New System.Drawing.Point(60, 144)
        Me.cboVendor.Name = "cboVendor"
        Me.cboVendor.Size = New System.Drawing.Size(291, 21)
        Me.cboVendor.Sorted = True
        Me.cboVendor.TabIndex = 2
        '
        'rbAgent
        '
        Me.rbAgent.AutoSize = True
        Me.rbAgent.Location = New System.Drawing.Point(154, 114)
        Me.rbAgent.Name = "rbAgent"
        Me.rbAgent.Size = New System.Drawing.Size(90, 17)
        Me.rbAgent.TabIndex = 1
        Me.rbAgent.TabStop = True
        Me.rbAgent.Text = "Other Agency"
        Me.rbAgent.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 144)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Apply To:"
        '
        'cboDrDeposit
        '
        Me.cboDrDeposit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDrDeposit.FormattingEnabled = True
        Me.cboDrDeposit.Location = New System.Drawing.Point(193, 26)
        Me.cboDrDeposit.Name = "cboDrDeposit"
        Me.cboDrDeposit.Size = New System.Drawing.Size(241, 21)
        Me.cboDrDeposit.Sorted = True
        Me.cboDrDeposit.TabIndex = 98
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(3, 25)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(184, 20)
        Me.KryptonLabel1.TabIndex = 96
        Me.KryptonLabel1.Values.Text = "Container Deposit Account (Dr):"
        '
        'UICompanyDeposit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(476, 486)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UICompanyDeposit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Company Deposit"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.pnlCashInHand.ResumeLayout(False)
        Me.pnlCashInHand.PerformLayout()
        Me.pnlCheque.ResumeLayout(False)
        Me.pnlCheque.PerformLayout()
        Me.pnlIntoBank.ResumeLayout(False)
        Me.pnlIntoBank.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.KryptonSeparator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents btnAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents lblAmtPaid As System.Windows.Forms.Label
    Friend WithEvents dtpDatePaid As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtAmountPaid As MaskedTextBox.MaskedTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblFound As System.Windows.Forms.Label
    Friend WithEvents lnkNewBL As System.Windows.Forms.LinkLabel
    Friend WithEvents txtBillofLading As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rbShippingLine As System.Windows.Forms.RadioButton
    Friend WithEvents cboVendor As Stimulsoft.Controls.StiComboBox
    Friend WithEvents rbAgent As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pnlIntoBank As System.Windows.Forms.Panel
    Friend WithEvents btnSelectBL As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents pnlCashInHand As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblCashInHand As System.Windows.Forms.Label
    Friend WithEvents cboCashTransfer As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCashTransfer As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pnlCheque As System.Windows.Forms.Panel
    Friend WithEvents txtChequeNo As MaskedTextBox.MaskedTextBox
    Friend WithEvents cboCashBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDuration As MaskedTextBox.MaskedTextBox
    Friend WithEvents KryptonSeparator1 As ComponentFactory.Krypton.Toolkit.KryptonSeparator
    Friend WithEvents lblOldPaymode As System.Windows.Forms.Label
    Friend WithEvents txtClientName As System.Windows.Forms.TextBox
    Friend WithEvents cboRecipient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents chkbxPaidByConsignee As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblCur As System.Windows.Forms.Label
    Friend WithEvents cboDrDeposit As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
