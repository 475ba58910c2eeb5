<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UIFreightTransactions
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.txtMoreDetails = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.cboCashBank = New Stimulsoft.Controls.StiComboBox()
        Me.btnCashTransfer = New System.Windows.Forms.Button()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblCashTransfer = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pnlBankRate = New System.Windows.Forms.Panel()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtBankRate = New MaskedTextBox.MaskedTextBox()
        Me.pnlLocalConvert = New System.Windows.Forms.Panel()
        Me.lblLocalCurrency = New System.Windows.Forms.Label()
        Me.lblConvertedAmtDue = New System.Windows.Forms.Label()
        Me.lblGCurr = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblBankName = New System.Windows.Forms.Label()
        Me.pnlDrCr = New System.Windows.Forms.Panel()
        Me.rbDebit = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.rbCredit = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.lblPCurr = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblCurrency = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblGHC = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnkAddBank = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboTransferToBank = New Stimulsoft.Controls.StiComboBox()
        Me.cboFixedAssets = New Stimulsoft.Controls.StiComboBox()
        Me.lblBankStatement = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.pnlChequeNo = New System.Windows.Forms.Panel()
        Me.txtChequeNumberBankTrans = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblPounds = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnkBankBalance = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CboTransfer = New Stimulsoft.Controls.StiComboBox()
        Me.lvBank = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.lblTransfer = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtAmtDescription = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.txtNewBalance = New MaskedTextBox.MaskedTextBox()
        Me.pnlBalance = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblBankBalance = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cboCashTransfer = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtCashTransferAmt = New MaskedTextBox.MaskedTextBox()
        Me.dtpCashDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpTransactionDate = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel20 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel19 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtTransactionAmt = New MaskedTextBox.MaskedTextBox()
        Me.btnLedgerTransaction = New System.Windows.Forms.Button()
        Me.CboCrTransaction = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtTransactionDetails = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.CboDrTransaction = New Stimulsoft.Controls.StiComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.txtCashInHand = New MaskedTextBox.MaskedTextBox()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblCashTransfer1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblLocalCashCurrency = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboCashType = New Stimulsoft.Controls.StiComboBox()
        Me.txtLocalFrieghtCash = New MaskedTextBox.MaskedTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rbCashCredit = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.rbCashDebit = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.lnkCashStatement = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.pnlBankRate.SuspendLayout()
        Me.pnlLocalConvert.SuspendLayout()
        Me.pnlDrCr.SuspendLayout()
        Me.pnlChequeNo.SuspendLayout()
        CType(Me.pnlBalance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBalance.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtMoreDetails
        '
        Me.txtMoreDetails.Location = New System.Drawing.Point(541, 80)
        Me.txtMoreDetails.Name = "txtMoreDetails"
        Me.txtMoreDetails.Size = New System.Drawing.Size(269, 20)
        Me.txtMoreDetails.TabIndex = 48
        '
        'cboCashBank
        '
        Me.cboCashBank.DisplayMember = "Cash"
        Me.cboCashBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashBank.FormattingEnabled = True
        Me.cboCashBank.Location = New System.Drawing.Point(513, 109)
        Me.cboCashBank.Name = "cboCashBank"
        Me.cboCashBank.Size = New System.Drawing.Size(153, 22)
        Me.cboCashBank.TabIndex = 47
        '
        'btnCashTransfer
        '
        Me.btnCashTransfer.Enabled = False
        Me.btnCashTransfer.Location = New System.Drawing.Point(682, 106)
        Me.btnCashTransfer.Name = "btnCashTransfer"
        Me.btnCashTransfer.Size = New System.Drawing.Size(130, 26)
        Me.btnCashTransfer.TabIndex = 46
        Me.btnCashTransfer.Text = "Update &Cash"
        Me.btnCashTransfer.UseVisualStyleBackColor = True
        '
        'lblSaveResults
        '
        Me.lblSaveResults.AutoSize = True
        Me.lblSaveResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(12, 97)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(0, 15)
        Me.lblSaveResults.TabIndex = 45
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(291, 109)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(54, 19)
        Me.KryptonLabel7.TabIndex = 45
        Me.KryptonLabel7.Values.Text = "Amount:"
        '
        'lblCashTransfer
        '
        Me.lblCashTransfer.Location = New System.Drawing.Point(4, 80)
        Me.lblCashTransfer.Name = "lblCashTransfer"
        Me.lblCashTransfer.Size = New System.Drawing.Size(104, 19)
        Me.lblCashTransfer.TabIndex = 40
        Me.lblCashTransfer.Values.Text = "Transfer from (Cr):"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pnlBankRate)
        Me.GroupBox1.Controls.Add(Me.pnlLocalConvert)
        Me.GroupBox1.Controls.Add(Me.lblGCurr)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel4)
        Me.GroupBox1.Controls.Add(Me.lblBankName)
        Me.GroupBox1.Controls.Add(Me.pnlDrCr)
        Me.GroupBox1.Controls.Add(Me.lblPCurr)
        Me.GroupBox1.Controls.Add(Me.lblCurrency)
        Me.GroupBox1.Controls.Add(Me.lblGHC)
        Me.GroupBox1.Controls.Add(Me.lnkAddBank)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel10)
        Me.GroupBox1.Controls.Add(Me.cboTransferToBank)
        Me.GroupBox1.Controls.Add(Me.cboFixedAssets)
        Me.GroupBox1.Controls.Add(Me.lblBankStatement)
        Me.GroupBox1.Controls.Add(Me.pnlChequeNo)
        Me.GroupBox1.Controls.Add(Me.lblPounds)
        Me.GroupBox1.Controls.Add(Me.lnkBankBalance)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel5)
        Me.GroupBox1.Controls.Add(Me.CboTransfer)
        Me.GroupBox1.Controls.Add(Me.lvBank)
        Me.GroupBox1.Controls.Add(Me.dtpDate)
        Me.GroupBox1.Controls.Add(Me.lblTransfer)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel3)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel2)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel1)
        Me.GroupBox1.Controls.Add(Me.txtAmtDescription)
        Me.GroupBox1.Controls.Add(Me.btnUpdate)
        Me.GroupBox1.Controls.Add(Me.txtNewBalance)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 33)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(989, 256)
        Me.GroupBox1.TabIndex = 41
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Bank Transactions"
        '
        'pnlBankRate
        '
        Me.pnlBankRate.Controls.Add(Me.KryptonLabel9)
        Me.pnlBankRate.Controls.Add(Me.txtBankRate)
        Me.pnlBankRate.Location = New System.Drawing.Point(770, 179)
        Me.pnlBankRate.Name = "pnlBankRate"
        Me.pnlBankRate.Size = New System.Drawing.Size(151, 38)
        Me.pnlBankRate.TabIndex = 103
        Me.pnlBankRate.Visible = False
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(7, 10)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(64, 19)
        Me.KryptonLabel9.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel9.TabIndex = 103
        Me.KryptonLabel9.Values.Text = "Bank Rate:"
        '
        'txtBankRate
        '
        Me.txtBankRate.Location = New System.Drawing.Point(80, 8)
        Me.txtBankRate.Masked = MaskedTextBox.Mask.SixDigitCurrencyWithSign
        Me.txtBankRate.MaxLength = 10
        Me.txtBankRate.Name = "txtBankRate"
        Me.txtBankRate.Size = New System.Drawing.Size(53, 21)
        Me.txtBankRate.TabIndex = 102
        Me.txtBankRate.Text = "1"
        '
        'pnlLocalConvert
        '
        Me.pnlLocalConvert.Controls.Add(Me.lblLocalCurrency)
        Me.pnlLocalConvert.Controls.Add(Me.lblConvertedAmtDue)
        Me.pnlLocalConvert.Location = New System.Drawing.Point(544, 216)
        Me.pnlLocalConvert.Name = "pnlLocalConvert"
        Me.pnlLocalConvert.Size = New System.Drawing.Size(205, 30)
        Me.pnlLocalConvert.TabIndex = 101
        Me.pnlLocalConvert.Visible = False
        '
        'lblLocalCurrency
        '
        Me.lblLocalCurrency.AutoSize = True
        Me.lblLocalCurrency.Location = New System.Drawing.Point(16, 7)
        Me.lblLocalCurrency.Name = "lblLocalCurrency"
        Me.lblLocalCurrency.Size = New System.Drawing.Size(11, 16)
        Me.lblLocalCurrency.TabIndex = 104
        Me.lblLocalCurrency.Text = "."
        '
        'lblConvertedAmtDue
        '
        Me.lblConvertedAmtDue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConvertedAmtDue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblConvertedAmtDue.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConvertedAmtDue.ForeColor = System.Drawing.Color.Red
        Me.lblConvertedAmtDue.Location = New System.Drawing.Point(50, 4)
        Me.lblConvertedAmtDue.Name = "lblConvertedAmtDue"
        Me.lblConvertedAmtDue.Size = New System.Drawing.Size(152, 23)
        Me.lblConvertedAmtDue.TabIndex = 102
        Me.lblConvertedAmtDue.Text = "0"
        '
        'lblGCurr
        '
        Me.lblGCurr.Location = New System.Drawing.Point(335, 165)
        Me.lblGCurr.Name = "lblGCurr"
        Me.lblGCurr.Size = New System.Drawing.Size(13, 19)
        Me.lblGCurr.TabIndex = 99
        Me.lblGCurr.Values.Text = "."
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(6, 128)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(38, 19)
        Me.KryptonLabel4.TabIndex = 51
        Me.KryptonLabel4.Values.Text = "Bank:"
        '
        'lblBankName
        '
        Me.lblBankName.AutoSize = True
        Me.lblBankName.Location = New System.Drawing.Point(10, 150)
        Me.lblBankName.Name = "lblBankName"
        Me.lblBankName.Size = New System.Drawing.Size(11, 16)
        Me.lblBankName.TabIndex = 50
        Me.lblBankName.Text = "."
        '
        'pnlDrCr
        '
        Me.pnlDrCr.Controls.Add(Me.rbDebit)
        Me.pnlDrCr.Controls.Add(Me.rbCredit)
        Me.pnlDrCr.Enabled = False
        Me.pnlDrCr.Location = New System.Drawing.Point(564, 56)
        Me.pnlDrCr.Name = "pnlDrCr"
        Me.pnlDrCr.Size = New System.Drawing.Size(409, 27)
        Me.pnlDrCr.TabIndex = 100
        '
        'rbDebit
        '
        Me.rbDebit.Location = New System.Drawing.Point(6, 5)
        Me.rbDebit.Name = "rbDebit"
        Me.rbDebit.Size = New System.Drawing.Size(123, 19)
        Me.rbDebit.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbDebit.TabIndex = 14
        Me.rbDebit.Values.Text = "Debit (Funds In)"
        '
        'rbCredit
        '
        Me.rbCredit.Location = New System.Drawing.Point(172, 5)
        Me.rbCredit.Name = "rbCredit"
        Me.rbCredit.Size = New System.Drawing.Size(138, 19)
        Me.rbCredit.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCredit.TabIndex = 14
        Me.rbCredit.Values.Text = "Credit (Funds Out)"
        '
        'lblPCurr
        '
        Me.lblPCurr.Location = New System.Drawing.Point(335, 132)
        Me.lblPCurr.Name = "lblPCurr"
        Me.lblPCurr.Size = New System.Drawing.Size(13, 19)
        Me.lblPCurr.TabIndex = 98
        Me.lblPCurr.Values.Text = "."
        '
        'lblCurrency
        '
        Me.lblCurrency.Location = New System.Drawing.Point(560, 185)
        Me.lblCurrency.Name = "lblCurrency"
        Me.lblCurrency.Size = New System.Drawing.Size(13, 19)
        Me.lblCurrency.TabIndex = 97
        Me.lblCurrency.Values.Text = "."
        '
        'lblGHC
        '
        Me.lblGHC.Location = New System.Drawing.Point(370, 165)
        Me.lblGHC.Name = "lblGHC"
        Me.lblGHC.Size = New System.Drawing.Size(17, 19)
        Me.lblGHC.TabIndex = 53
        Me.lblGHC.Values.Text = "0"
        '
        'lnkAddBank
        '
        Me.lnkAddBank.Location = New System.Drawing.Point(84, 212)
        Me.lnkAddBank.Name = "lnkAddBank"
        Me.lnkAddBank.Size = New System.Drawing.Size(66, 18)
        Me.lnkAddBank.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkAddBank.TabIndex = 96
        Me.lnkAddBank.Values.Text = "Add Bank"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(240, 165)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(89, 19)
        Me.KryptonLabel10.TabIndex = 52
        Me.KryptonLabel10.Values.Text = "Accounts Total:"
        '
        'cboTransferToBank
        '
        Me.cboTransferToBank.DisplayMember = "Cash"
        Me.cboTransferToBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTransferToBank.FormattingEnabled = True
        Me.cboTransferToBank.Location = New System.Drawing.Point(717, 114)
        Me.cboTransferToBank.Name = "cboTransferToBank"
        Me.cboTransferToBank.Size = New System.Drawing.Size(259, 22)
        Me.cboTransferToBank.TabIndex = 95
        '
        'cboFixedAssets
        '
        Me.cboFixedAssets.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFixedAssets.FormattingEnabled = True
        Me.cboFixedAssets.Location = New System.Drawing.Point(816, 151)
        Me.cboFixedAssets.Name = "cboFixedAssets"
        Me.cboFixedAssets.Size = New System.Drawing.Size(160, 22)
        Me.cboFixedAssets.Sorted = True
        Me.cboFixedAssets.TabIndex = 22
        Me.cboFixedAssets.Visible = False
        '
        'lblBankStatement
        '
        Me.lblBankStatement.Location = New System.Drawing.Point(178, 212)
        Me.lblBankStatement.Name = "lblBankStatement"
        Me.lblBankStatement.Size = New System.Drawing.Size(102, 18)
        Me.lblBankStatement.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBankStatement.TabIndex = 21
        Me.lblBankStatement.Values.Text = "Bank Statement"
        '
        'pnlChequeNo
        '
        Me.pnlChequeNo.Controls.Add(Me.txtChequeNumberBankTrans)
        Me.pnlChequeNo.Controls.Add(Me.KryptonLabel8)
        Me.pnlChequeNo.Location = New System.Drawing.Point(471, 110)
        Me.pnlChequeNo.Name = "pnlChequeNo"
        Me.pnlChequeNo.Size = New System.Drawing.Size(238, 28)
        Me.pnlChequeNo.TabIndex = 19
        '
        'txtChequeNumberBankTrans
        '
        Me.txtChequeNumberBankTrans.Location = New System.Drawing.Point(106, 4)
        Me.txtChequeNumberBankTrans.Name = "txtChequeNumberBankTrans"
        Me.txtChequeNumberBankTrans.Size = New System.Drawing.Size(129, 20)
        Me.txtChequeNumberBankTrans.TabIndex = 17
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(5, 4)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(98, 19)
        Me.KryptonLabel8.TabIndex = 18
        Me.KryptonLabel8.Values.Text = "Cheque Number:"
        '
        'lblPounds
        '
        Me.lblPounds.Location = New System.Drawing.Point(370, 132)
        Me.lblPounds.Name = "lblPounds"
        Me.lblPounds.Size = New System.Drawing.Size(17, 19)
        Me.lblPounds.TabIndex = 49
        Me.lblPounds.Values.Text = "0"
        '
        'lnkBankBalance
        '
        Me.lnkBankBalance.Location = New System.Drawing.Point(8, 212)
        Me.lnkBankBalance.Name = "lnkBankBalance"
        Me.lnkBankBalance.Size = New System.Drawing.Size(55, 18)
        Me.lnkBankBalance.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkBankBalance.TabIndex = 15
        Me.lnkBankBalance.Values.Text = "Refresh"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(240, 132)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(89, 19)
        Me.KryptonLabel5.TabIndex = 48
        Me.KryptonLabel5.Values.Text = "Accounts Total:"
        '
        'CboTransfer
        '
        Me.CboTransfer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboTransfer.Enabled = False
        Me.CboTransfer.FormattingEnabled = True
        Me.CboTransfer.Location = New System.Drawing.Point(572, 86)
        Me.CboTransfer.Name = "CboTransfer"
        Me.CboTransfer.Size = New System.Drawing.Size(404, 22)
        Me.CboTransfer.Sorted = True
        Me.CboTransfer.TabIndex = 13
        '
        'lvBank
        '
        Me.lvBank.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvBank.FullRowSelect = True
        Me.lvBank.GridLines = True
        Me.lvBank.HideSelection = False
        Me.lvBank.Location = New System.Drawing.Point(6, 20)
        Me.lvBank.Name = "lvBank"
        Me.lvBank.Size = New System.Drawing.Size(462, 102)
        Me.lvBank.TabIndex = 47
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
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Curr"
        '
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "dd, MMM yyyy"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(564, 20)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(141, 21)
        Me.dtpDate.TabIndex = 12
        '
        'lblTransfer
        '
        Me.lblTransfer.Location = New System.Drawing.Point(465, 86)
        Me.lblTransfer.Name = "lblTransfer"
        Me.lblTransfer.Size = New System.Drawing.Size(104, 19)
        Me.lblTransfer.TabIndex = 10
        Me.lblTransfer.Values.Text = "Transfer from (Cr):"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(500, 186)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(54, 19)
        Me.KryptonLabel3.TabIndex = 10
        Me.KryptonLabel3.Values.Text = "Amount:"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(521, 23)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(38, 16)
        Me.KryptonLabel2.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel2.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 10
        Me.KryptonLabel2.Values.Text = "Date:"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(519, 142)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(71, 19)
        Me.KryptonLabel1.TabIndex = 10
        Me.KryptonLabel1.Values.Text = "Description:"
        '
        'txtAmtDescription
        '
        Me.txtAmtDescription.Location = New System.Drawing.Point(593, 142)
        Me.txtAmtDescription.MaxLength = 60
        Me.txtAmtDescription.Multiline = True
        Me.txtAmtDescription.Name = "txtAmtDescription"
        Me.txtAmtDescription.Size = New System.Drawing.Size(206, 34)
        Me.txtAmtDescription.TabIndex = 1
        '
        'btnUpdate
        '
        Me.btnUpdate.Enabled = False
        Me.btnUpdate.Location = New System.Drawing.Point(846, 220)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(130, 25)
        Me.btnUpdate.TabIndex = 6
        Me.btnUpdate.Text = "&Update"
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'txtNewBalance
        '
        Me.txtNewBalance.Enabled = False
        Me.txtNewBalance.Location = New System.Drawing.Point(594, 186)
        Me.txtNewBalance.Masked = MaskedTextBox.Mask.SixDigitCurrencyWithSign
        Me.txtNewBalance.MaxLength = 10
        Me.txtNewBalance.Name = "txtNewBalance"
        Me.txtNewBalance.Size = New System.Drawing.Size(155, 21)
        Me.txtNewBalance.TabIndex = 0
        '
        'pnlBalance
        '
        Me.pnlBalance.Controls.Add(Me.lblBankBalance)
        Me.pnlBalance.Controls.Add(Me.Label9)
        Me.pnlBalance.Location = New System.Drawing.Point(833, 316)
        Me.pnlBalance.Name = "pnlBalance"
        Me.pnlBalance.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.pnlBalance.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ControlGroupBox
        Me.pnlBalance.Size = New System.Drawing.Size(162, 54)
        Me.pnlBalance.TabIndex = 94
        '
        'lblBankBalance
        '
        Me.lblBankBalance.AutoSize = True
        Me.lblBankBalance.BackColor = System.Drawing.Color.Transparent
        Me.lblBankBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBankBalance.ForeColor = System.Drawing.Color.Red
        Me.lblBankBalance.Location = New System.Drawing.Point(3, 31)
        Me.lblBankBalance.Name = "lblBankBalance"
        Me.lblBankBalance.Size = New System.Drawing.Size(15, 15)
        Me.lblBankBalance.TabIndex = 95
        Me.lblBankBalance.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(3, 7)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(151, 17)
        Me.Label9.TabIndex = 94
        Me.Label9.Text = "Foreign Bank Balance:"
        '
        'cboCashTransfer
        '
        Me.cboCashTransfer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashTransfer.Enabled = False
        Me.cboCashTransfer.FormattingEnabled = True
        Me.cboCashTransfer.Location = New System.Drawing.Point(110, 80)
        Me.cboCashTransfer.Name = "cboCashTransfer"
        Me.cboCashTransfer.Size = New System.Drawing.Size(423, 22)
        Me.cboCashTransfer.Sorted = True
        Me.cboCashTransfer.TabIndex = 41
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(301, 13)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(37, 19)
        Me.KryptonLabel6.TabIndex = 42
        Me.KryptonLabel6.Values.Text = "Date:"
        '
        'txtCashTransferAmt
        '
        Me.txtCashTransferAmt.Enabled = False
        Me.txtCashTransferAmt.Location = New System.Drawing.Point(350, 109)
        Me.txtCashTransferAmt.Masked = MaskedTextBox.Mask.SixDigitCurrencyWithSign
        Me.txtCashTransferAmt.MaxLength = 10
        Me.txtCashTransferAmt.Name = "txtCashTransferAmt"
        Me.txtCashTransferAmt.Size = New System.Drawing.Size(155, 21)
        Me.txtCashTransferAmt.TabIndex = 44
        '
        'dtpCashDate
        '
        Me.dtpCashDate.CustomFormat = "dd, MMM yyyy"
        Me.dtpCashDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCashDate.Location = New System.Drawing.Point(344, 12)
        Me.dtpCashDate.Name = "dtpCashDate"
        Me.dtpCashDate.Size = New System.Drawing.Size(126, 21)
        Me.dtpCashDate.TabIndex = 43
        '
        'dtpTransactionDate
        '
        Me.dtpTransactionDate.CustomFormat = "dd, MMM yyyy"
        Me.dtpTransactionDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTransactionDate.Location = New System.Drawing.Point(441, 9)
        Me.dtpTransactionDate.Name = "dtpTransactionDate"
        Me.dtpTransactionDate.Size = New System.Drawing.Size(159, 20)
        Me.dtpTransactionDate.TabIndex = 121
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.Location = New System.Drawing.Point(400, 10)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(37, 19)
        Me.KryptonLabel20.TabIndex = 120
        Me.KryptonLabel20.Values.Text = "Date:"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Location = New System.Drawing.Point(685, 12)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(54, 19)
        Me.KryptonLabel19.TabIndex = 119
        Me.KryptonLabel19.Values.Text = "Amount:"
        '
        'txtTransactionAmt
        '
        Me.txtTransactionAmt.Enabled = False
        Me.txtTransactionAmt.Location = New System.Drawing.Point(687, 33)
        Me.txtTransactionAmt.Masked = MaskedTextBox.Mask.SixDigitCurrencyWithSign
        Me.txtTransactionAmt.MaxLength = 10
        Me.txtTransactionAmt.Name = "txtTransactionAmt"
        Me.txtTransactionAmt.Size = New System.Drawing.Size(126, 20)
        Me.txtTransactionAmt.TabIndex = 118
        '
        'btnLedgerTransaction
        '
        Me.btnLedgerTransaction.Enabled = False
        Me.btnLedgerTransaction.Location = New System.Drawing.Point(687, 65)
        Me.btnLedgerTransaction.Name = "btnLedgerTransaction"
        Me.btnLedgerTransaction.Size = New System.Drawing.Size(127, 25)
        Me.btnLedgerTransaction.TabIndex = 117
        Me.btnLedgerTransaction.Text = "Record &Trans"
        Me.btnLedgerTransaction.UseVisualStyleBackColor = True
        '
        'CboCrTransaction
        '
        Me.CboCrTransaction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboCrTransaction.FormattingEnabled = True
        Me.CboCrTransaction.Location = New System.Drawing.Point(74, 67)
        Me.CboCrTransaction.Name = "CboCrTransaction"
        Me.CboCrTransaction.Size = New System.Drawing.Size(307, 21)
        Me.CboCrTransaction.Sorted = True
        Me.CboCrTransaction.TabIndex = 114
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Location = New System.Drawing.Point(6, 68)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(65, 19)
        Me.KryptonLabel18.TabIndex = 113
        Me.KryptonLabel18.Values.Text = "Credit (Cr):"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Location = New System.Drawing.Point(391, 40)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(48, 19)
        Me.KryptonLabel16.TabIndex = 112
        Me.KryptonLabel16.Values.Text = "Details:"
        '
        'txtTransactionDetails
        '
        Me.txtTransactionDetails.Location = New System.Drawing.Point(441, 40)
        Me.txtTransactionDetails.MaxLength = 60
        Me.txtTransactionDetails.Multiline = True
        Me.txtTransactionDetails.Name = "txtTransactionDetails"
        Me.txtTransactionDetails.Size = New System.Drawing.Size(238, 21)
        Me.txtTransactionDetails.TabIndex = 111
        '
        'CboDrTransaction
        '
        Me.CboDrTransaction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboDrTransaction.FormattingEnabled = True
        Me.CboDrTransaction.Location = New System.Drawing.Point(74, 27)
        Me.CboDrTransaction.Name = "CboDrTransaction"
        Me.CboDrTransaction.Size = New System.Drawing.Size(307, 21)
        Me.CboDrTransaction.Sorted = True
        Me.CboDrTransaction.TabIndex = 15
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.dtpTransactionDate)
        Me.GroupBox4.Controls.Add(Me.KryptonLabel20)
        Me.GroupBox4.Controls.Add(Me.KryptonLabel19)
        Me.GroupBox4.Controls.Add(Me.txtTransactionAmt)
        Me.GroupBox4.Controls.Add(Me.btnLedgerTransaction)
        Me.GroupBox4.Controls.Add(Me.CboCrTransaction)
        Me.GroupBox4.Controls.Add(Me.KryptonLabel18)
        Me.GroupBox4.Controls.Add(Me.KryptonLabel16)
        Me.GroupBox4.Controls.Add(Me.txtTransactionDetails)
        Me.GroupBox4.Controls.Add(Me.CboDrTransaction)
        Me.GroupBox4.Controls.Add(Me.KryptonLabel15)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 463)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(820, 100)
        Me.GroupBox4.TabIndex = 46
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Ledger Transactions"
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Location = New System.Drawing.Point(8, 27)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(63, 19)
        Me.KryptonLabel15.TabIndex = 14
        Me.KryptonLabel15.Values.Text = "Debit (Dr):"
        '
        'ErrorProvider2
        '
        Me.ErrorProvider2.ContainerControl = Me
        '
        'txtCashInHand
        '
        Me.txtCashInHand.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCashInHand.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashInHand.Location = New System.Drawing.Point(170, 20)
        Me.txtCashInHand.Masked = MaskedTextBox.Mask.SixDigitCurrencyWithSign
        Me.txtCashInHand.MaxLength = 10
        Me.txtCashInHand.Name = "txtCashInHand"
        Me.txtCashInHand.ReadOnly = True
        Me.txtCashInHand.Size = New System.Drawing.Size(113, 23)
        Me.txtCashInHand.TabIndex = 35
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(1007, 30)
        Me.KryptonHeader1.TabIndex = 42
        Me.KryptonHeader1.Values.Description = "Bank, Cash"
        Me.KryptonHeader1.Values.Heading = "Account transactions"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.lblCashTransfer1)
        Me.GroupBox3.Controls.Add(Me.lblLocalCashCurrency)
        Me.GroupBox3.Controls.Add(Me.cboCashType)
        Me.GroupBox3.Controls.Add(Me.txtLocalFrieghtCash)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.txtMoreDetails)
        Me.GroupBox3.Controls.Add(Me.cboCashBank)
        Me.GroupBox3.Controls.Add(Me.btnCashTransfer)
        Me.GroupBox3.Controls.Add(Me.KryptonLabel7)
        Me.GroupBox3.Controls.Add(Me.txtCashTransferAmt)
        Me.GroupBox3.Controls.Add(Me.dtpCashDate)
        Me.GroupBox3.Controls.Add(Me.KryptonLabel6)
        Me.GroupBox3.Controls.Add(Me.cboCashTransfer)
        Me.GroupBox3.Controls.Add(Me.lblCashTransfer)
        Me.GroupBox3.Controls.Add(Me.rbCashCredit)
        Me.GroupBox3.Controls.Add(Me.rbCashDebit)
        Me.GroupBox3.Controls.Add(Me.lnkCashStatement)
        Me.GroupBox3.Controls.Add(Me.txtCashInHand)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(6, 310)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(821, 142)
        Me.GroupBox3.TabIndex = 44
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Cash transactions"
        '
        'lblCashTransfer1
        '
        Me.lblCashTransfer1.Location = New System.Drawing.Point(314, 52)
        Me.lblCashTransfer1.Name = "lblCashTransfer1"
        Me.lblCashTransfer1.Size = New System.Drawing.Size(104, 19)
        Me.lblCashTransfer1.TabIndex = 99
        Me.lblCashTransfer1.Values.Text = "Transfer from (Cr):"
        '
        'lblLocalCashCurrency
        '
        Me.lblLocalCashCurrency.Location = New System.Drawing.Point(126, 51)
        Me.lblLocalCashCurrency.Name = "lblLocalCashCurrency"
        Me.lblLocalCashCurrency.Size = New System.Drawing.Size(13, 19)
        Me.lblLocalCashCurrency.TabIndex = 98
        Me.lblLocalCashCurrency.Values.Text = "."
        '
        'cboCashType
        '
        Me.cboCashType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashType.FormattingEnabled = True
        Me.cboCashType.Location = New System.Drawing.Point(424, 50)
        Me.cboCashType.Name = "cboCashType"
        Me.cboCashType.Size = New System.Drawing.Size(385, 22)
        Me.cboCashType.Sorted = True
        Me.cboCashType.TabIndex = 51
        '
        'txtLocalFrieghtCash
        '
        Me.txtLocalFrieghtCash.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLocalFrieghtCash.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLocalFrieghtCash.Location = New System.Drawing.Point(170, 49)
        Me.txtLocalFrieghtCash.Masked = MaskedTextBox.Mask.SixDigitCurrencyWithSign
        Me.txtLocalFrieghtCash.MaxLength = 10
        Me.txtLocalFrieghtCash.Name = "txtLocalFrieghtCash"
        Me.txtLocalFrieghtCash.ReadOnly = True
        Me.txtLocalFrieghtCash.Size = New System.Drawing.Size(113, 23)
        Me.txtLocalFrieghtCash.TabIndex = 49
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 52)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(117, 13)
        Me.Label1.TabIndex = 50
        Me.Label1.Text = "Local Freight Cash:"
        '
        'rbCashCredit
        '
        Me.rbCashCredit.Location = New System.Drawing.Point(636, 12)
        Me.rbCashCredit.Name = "rbCashCredit"
        Me.rbCashCredit.Size = New System.Drawing.Size(138, 19)
        Me.rbCashCredit.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCashCredit.TabIndex = 39
        Me.rbCashCredit.Values.Text = "Credit (Funds Out)"
        '
        'rbCashDebit
        '
        Me.rbCashDebit.Location = New System.Drawing.Point(486, 12)
        Me.rbCashDebit.Name = "rbCashDebit"
        Me.rbCashDebit.Size = New System.Drawing.Size(123, 19)
        Me.rbCashDebit.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCashDebit.TabIndex = 38
        Me.rbCashDebit.Values.Text = "Debit (Funds In)"
        '
        'lnkCashStatement
        '
        Me.lnkCashStatement.Location = New System.Drawing.Point(8, 112)
        Me.lnkCashStatement.Name = "lnkCashStatement"
        Me.lnkCashStatement.Size = New System.Drawing.Size(91, 19)
        Me.lnkCashStatement.TabIndex = 37
        Me.lnkCashStatement.Values.Text = "Cash Statement"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(31, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 13)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "Sterling Cash:"
        '
        'UIFreightTransactions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1007, 565)
        Me.Controls.Add(Me.pnlBalance)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Name = "UIFreightTransactions"
        Me.Text = "Freight Cash Transactions"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlBankRate.ResumeLayout(False)
        Me.pnlBankRate.PerformLayout()
        Me.pnlLocalConvert.ResumeLayout(False)
        Me.pnlLocalConvert.PerformLayout()
        Me.pnlDrCr.ResumeLayout(False)
        Me.pnlDrCr.PerformLayout()
        Me.pnlChequeNo.ResumeLayout(False)
        Me.pnlChequeNo.PerformLayout()
        CType(Me.pnlBalance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBalance.ResumeLayout(False)
        Me.pnlBalance.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtMoreDetails As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents cboCashBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnCashTransfer As System.Windows.Forms.Button
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cboFixedAssets As Stimulsoft.Controls.StiComboBox
    Friend WithEvents pnlChequeNo As System.Windows.Forms.Panel
    Friend WithEvents txtChequeNumberBankTrans As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lnkBankBalance As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents rbCredit As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents rbDebit As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents CboTransfer As Stimulsoft.Controls.StiComboBox
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblTransfer As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtAmtDescription As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents txtNewBalance As MaskedTextBox.MaskedTextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents dtpTransactionDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonLabel20 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel19 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtTransactionAmt As MaskedTextBox.MaskedTextBox
    Friend WithEvents btnLedgerTransaction As System.Windows.Forms.Button
    Friend WithEvents CboCrTransaction As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel18 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel16 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtTransactionDetails As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents CboDrTransaction As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel15 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtCashTransferAmt As MaskedTextBox.MaskedTextBox
    Friend WithEvents dtpCashDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboCashTransfer As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCashTransfer As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents rbCashCredit As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents rbCashDebit As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents lnkCashStatement As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents txtCashInHand As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents ErrorProvider2 As System.Windows.Forms.ErrorProvider
    Friend WithEvents pnlBalance As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblBankBalance As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblBankStatement As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents lvBank As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblPounds As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblBankName As System.Windows.Forms.Label
    Friend WithEvents cboTransferToBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lnkAddBank As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents lblCurrency As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblGHC As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblGCurr As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblPCurr As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pnlDrCr As System.Windows.Forms.Panel
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pnlLocalConvert As System.Windows.Forms.Panel
    Friend WithEvents lblLocalCurrency As System.Windows.Forms.Label
    Friend WithEvents lblConvertedAmtDue As System.Windows.Forms.Label
    Friend WithEvents cboCashType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents txtLocalFrieghtCash As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblLocalCashCurrency As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pnlBankRate As System.Windows.Forms.Panel
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtBankRate As MaskedTextBox.MaskedTextBox
    Friend WithEvents lblCashTransfer1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
