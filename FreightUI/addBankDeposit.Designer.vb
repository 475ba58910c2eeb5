Partial Class addBankDeposit
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtForexRate = New MaskedTextBox.MaskedTextBox()
        Me.lvBankList = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.lnkPayrollLiabilities = New System.Windows.Forms.LinkLabel()
        Me.cboBankBankTransfer = New Stimulsoft.Controls.StiComboBox()
        Me.lblCur = New System.Windows.Forms.Label()
        Me.cboFixedAssets = New Stimulsoft.Controls.StiComboBox()
        Me.lblBankStatement = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.btnEditBankTransactions = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.pnlChequeNo = New System.Windows.Forms.Panel()
        Me.txtChequeNumberBankTrans = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboPettyCashEmployee = New Stimulsoft.Controls.StiComboBox()
        Me.lnkNewBank = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lnkBankBalance = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.rbCredit = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.rbDebit = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.CboTransfer = New Stimulsoft.Controls.StiComboBox()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblTransfer = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtAmtDescription = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.lblBankName = New System.Windows.Forms.Label()
        Me.btnUpdate = New System.Windows.Forms.Button()
        Me.txtNewBalance = New MaskedTextBox.MaskedTextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtCashForexRate = New MaskedTextBox.MaskedTextBox()
        Me.cboCashAccounts = New Stimulsoft.Controls.StiComboBox()
        Me.cboCashCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.lblBankCur = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtMoreDetails = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.cboCashBank = New Stimulsoft.Controls.StiComboBox()
        Me.btnCashTransfer = New System.Windows.Forms.Button()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtCashTransferAmt = New MaskedTextBox.MaskedTextBox()
        Me.dtpCashDate = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboCashTransfer = New Stimulsoft.Controls.StiComboBox()
        Me.lblCashTransfer = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.rbCashCredit = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.rbCashDebit = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.lnkCashStatement = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lnkReset = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.txtCashInHand = New MaskedTextBox.MaskedTextBox()
        Me.txtPettyCashAmt = New MaskedTextBox.MaskedTextBox()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtPettyCashVoucher = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.txtPaidOnBehalf = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtPettyCashDetails = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.lnkPettyCashStatement = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtPettyCashBalance = New MaskedTextBox.MaskedTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpPettyCashDate = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboPettyCashTransfer = New Stimulsoft.Controls.StiComboBox()
        Me.lblPettyCashTransfer = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.rbPettyCashCredit = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.btnPettyCashTransfer = New System.Windows.Forms.Button()
        Me.rbPettyCashDebit = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.ErrorProvider2 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblTransCurrency = New System.Windows.Forms.Label()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtTransForexRate = New MaskedTextBox.MaskedTextBox()
        Me.cboTransactionCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lnkDebtorsCreditorsOpenBal = New System.Windows.Forms.LinkLabel()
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
        Me.KryptonLabel15 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.GroupBox1.SuspendLayout()
        CType(Me.lvBankList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlChequeNo.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(993, 31)
        Me.KryptonHeader1.TabIndex = 0
        Me.KryptonHeader1.Values.Description = "Bank, Cash in hand and Petty Cash Transaction"
        Me.KryptonHeader1.Values.Heading = "Account transactions"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.KryptonLabel5)
        Me.GroupBox1.Controls.Add(Me.txtForexRate)
        Me.GroupBox1.Controls.Add(Me.lvBankList)
        Me.GroupBox1.Controls.Add(Me.lnkPayrollLiabilities)
        Me.GroupBox1.Controls.Add(Me.cboBankBankTransfer)
        Me.GroupBox1.Controls.Add(Me.lblCur)
        Me.GroupBox1.Controls.Add(Me.cboFixedAssets)
        Me.GroupBox1.Controls.Add(Me.lblBankStatement)
        Me.GroupBox1.Controls.Add(Me.btnEditBankTransactions)
        Me.GroupBox1.Controls.Add(Me.pnlChequeNo)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel11)
        Me.GroupBox1.Controls.Add(Me.cboPettyCashEmployee)
        Me.GroupBox1.Controls.Add(Me.lnkNewBank)
        Me.GroupBox1.Controls.Add(Me.lnkBankBalance)
        Me.GroupBox1.Controls.Add(Me.rbCredit)
        Me.GroupBox1.Controls.Add(Me.rbDebit)
        Me.GroupBox1.Controls.Add(Me.CboTransfer)
        Me.GroupBox1.Controls.Add(Me.dtpDate)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel4)
        Me.GroupBox1.Controls.Add(Me.lblTransfer)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel3)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel2)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel1)
        Me.GroupBox1.Controls.Add(Me.txtAmtDescription)
        Me.GroupBox1.Controls.Add(Me.lblBankName)
        Me.GroupBox1.Controls.Add(Me.btnUpdate)
        Me.GroupBox1.Controls.Add(Me.txtNewBalance)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(2, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(991, 241)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Bank Transactions"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(481, 34)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(71, 20)
        Me.KryptonLabel5.TabIndex = 128
        Me.KryptonLabel5.Values.Text = "Forex Rate:"
        '
        'txtForexRate
        '
        Me.txtForexRate.Location = New System.Drawing.Point(553, 34)
        Me.txtForexRate.Masked = MaskedTextBox.Mask.Numeric
        Me.txtForexRate.MaxLength = 10
        Me.txtForexRate.Name = "txtForexRate"
        Me.txtForexRate.Size = New System.Drawing.Size(89, 21)
        Me.txtForexRate.TabIndex = 127
        '
        'lvBankList
        '
        Me.lvBankList.AllColumns.Add(Me.OlvColumn2)
        Me.lvBankList.AllColumns.Add(Me.OlvColumn3)
        Me.lvBankList.AllColumns.Add(Me.OlvColumn1)
        Me.lvBankList.CellEditUseWholeCell = False
        Me.lvBankList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn2, Me.OlvColumn3, Me.OlvColumn1})
        Me.lvBankList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvBankList.FullRowSelect = True
        Me.lvBankList.GridLines = True
        Me.lvBankList.HideSelection = False
        Me.lvBankList.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvBankList.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvBankList.Location = New System.Drawing.Point(6, 20)
        Me.lvBankList.Name = "lvBankList"
        Me.lvBankList.Size = New System.Drawing.Size(464, 187)
        Me.lvBankList.SortGroupItemsByPrimaryColumn = False
        Me.lvBankList.TabIndex = 126
        Me.lvBankList.UseCompatibleStateImageBehavior = False
        Me.lvBankList.View = System.Windows.Forms.View.Details
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "Currency.currencysymbol"
        Me.OlvColumn2.Text = "Currency"
        Me.OlvColumn2.Width = 44
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "Name"
        Me.OlvColumn3.Text = "Bank Name"
        Me.OlvColumn3.Width = 264
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "AccountBalance"
        Me.OlvColumn1.AspectToStringFormat = "{0:N}"
        Me.OlvColumn1.Text = "Balance"
        Me.OlvColumn1.Width = 150
        '
        'lnkPayrollLiabilities
        '
        Me.lnkPayrollLiabilities.AutoSize = True
        Me.lnkPayrollLiabilities.Location = New System.Drawing.Point(871, 58)
        Me.lnkPayrollLiabilities.Name = "lnkPayrollLiabilities"
        Me.lnkPayrollLiabilities.Size = New System.Drawing.Size(108, 16)
        Me.lnkPayrollLiabilities.TabIndex = 123
        Me.lnkPayrollLiabilities.TabStop = True
        Me.lnkPayrollLiabilities.Text = "Payroll Liabilities"
        '
        'cboBankBankTransfer
        '
        Me.cboBankBankTransfer.DisplayMember = "Cash"
        Me.cboBankBankTransfer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBankBankTransfer.FormattingEnabled = True
        Me.cboBankBankTransfer.Location = New System.Drawing.Point(781, 113)
        Me.cboBankBankTransfer.Name = "cboBankBankTransfer"
        Me.cboBankBankTransfer.Size = New System.Drawing.Size(169, 22)
        Me.cboBankBankTransfer.TabIndex = 48
        '
        'lblCur
        '
        Me.lblCur.AutoSize = True
        Me.lblCur.Location = New System.Drawing.Point(786, 211)
        Me.lblCur.Name = "lblCur"
        Me.lblCur.Size = New System.Drawing.Size(10, 16)
        Me.lblCur.TabIndex = 23
        Me.lblCur.Text = "."
        '
        'cboFixedAssets
        '
        Me.cboFixedAssets.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFixedAssets.FormattingEnabled = True
        Me.cboFixedAssets.Location = New System.Drawing.Point(823, 167)
        Me.cboFixedAssets.Name = "cboFixedAssets"
        Me.cboFixedAssets.Size = New System.Drawing.Size(110, 22)
        Me.cboFixedAssets.Sorted = True
        Me.cboFixedAssets.TabIndex = 22
        '
        'lblBankStatement
        '
        Me.lblBankStatement.Location = New System.Drawing.Point(304, 213)
        Me.lblBankStatement.Name = "lblBankStatement"
        Me.lblBankStatement.Size = New System.Drawing.Size(101, 18)
        Me.lblBankStatement.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBankStatement.TabIndex = 21
        Me.lblBankStatement.Values.Text = "Bank Statement"
        '
        'btnEditBankTransactions
        '
        Me.btnEditBankTransactions.Location = New System.Drawing.Point(157, 213)
        Me.btnEditBankTransactions.Name = "btnEditBankTransactions"
        Me.btnEditBankTransactions.Size = New System.Drawing.Size(136, 18)
        Me.btnEditBankTransactions.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEditBankTransactions.TabIndex = 20
        Me.btnEditBankTransactions.Values.Text = "Edit Bank Transaction"
        '
        'pnlChequeNo
        '
        Me.pnlChequeNo.Controls.Add(Me.txtChequeNumberBankTrans)
        Me.pnlChequeNo.Controls.Add(Me.KryptonLabel8)
        Me.pnlChequeNo.Location = New System.Drawing.Point(529, 111)
        Me.pnlChequeNo.Name = "pnlChequeNo"
        Me.pnlChequeNo.Size = New System.Drawing.Size(246, 28)
        Me.pnlChequeNo.TabIndex = 19
        '
        'txtChequeNumberBankTrans
        '
        Me.txtChequeNumberBankTrans.Location = New System.Drawing.Point(113, 4)
        Me.txtChequeNumberBankTrans.Name = "txtChequeNumberBankTrans"
        Me.txtChequeNumberBankTrans.Size = New System.Drawing.Size(116, 23)
        Me.txtChequeNumberBankTrans.TabIndex = 17
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(4, 4)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(103, 20)
        Me.KryptonLabel8.TabIndex = 18
        Me.KryptonLabel8.Values.Text = "Cheque Number:"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Location = New System.Drawing.Point(563, 139)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(66, 20)
        Me.KryptonLabel11.TabIndex = 103
        Me.KryptonLabel11.Values.Text = "Employee:"
        '
        'cboPettyCashEmployee
        '
        Me.cboPettyCashEmployee.DisplayMember = "Cash"
        Me.cboPettyCashEmployee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPettyCashEmployee.FormattingEnabled = True
        Me.cboPettyCashEmployee.Location = New System.Drawing.Point(642, 139)
        Me.cboPettyCashEmployee.Name = "cboPettyCashEmployee"
        Me.cboPettyCashEmployee.Size = New System.Drawing.Size(213, 22)
        Me.cboPettyCashEmployee.TabIndex = 102
        '
        'lnkNewBank
        '
        Me.lnkNewBank.Location = New System.Drawing.Point(77, 213)
        Me.lnkNewBank.Name = "lnkNewBank"
        Me.lnkNewBank.Size = New System.Drawing.Size(68, 18)
        Me.lnkNewBank.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkNewBank.TabIndex = 15
        Me.lnkNewBank.Values.Text = "New Bank"
        '
        'lnkBankBalance
        '
        Me.lnkBankBalance.Location = New System.Drawing.Point(6, 213)
        Me.lnkBankBalance.Name = "lnkBankBalance"
        Me.lnkBankBalance.Size = New System.Drawing.Size(56, 18)
        Me.lnkBankBalance.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkBankBalance.TabIndex = 15
        Me.lnkBankBalance.Values.Text = "Refresh"
        '
        'rbCredit
        '
        Me.rbCredit.Enabled = False
        Me.rbCredit.Location = New System.Drawing.Point(680, 58)
        Me.rbCredit.Name = "rbCredit"
        Me.rbCredit.Size = New System.Drawing.Size(162, 16)
        Me.rbCredit.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbCredit.TabIndex = 14
        Me.rbCredit.Values.Text = "Credit (Funds Out of Bank)"
        '
        'rbDebit
        '
        Me.rbDebit.Enabled = False
        Me.rbDebit.Location = New System.Drawing.Point(529, 60)
        Me.rbDebit.Name = "rbDebit"
        Me.rbDebit.Size = New System.Drawing.Size(106, 16)
        Me.rbDebit.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbDebit.TabIndex = 14
        Me.rbDebit.Values.Text = "Debit (Funds In)"
        '
        'CboTransfer
        '
        Me.CboTransfer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboTransfer.FormattingEnabled = True
        Me.CboTransfer.Location = New System.Drawing.Point(611, 82)
        Me.CboTransfer.Name = "CboTransfer"
        Me.CboTransfer.Size = New System.Drawing.Size(368, 22)
        Me.CboTransfer.Sorted = True
        Me.CboTransfer.TabIndex = 13
        '
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "dd, MMM yyyy"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(804, 10)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(141, 21)
        Me.dtpDate.TabIndex = 12
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(478, 13)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(40, 20)
        Me.KryptonLabel4.TabIndex = 10
        Me.KryptonLabel4.Values.Text = "Bank:"
        '
        'lblTransfer
        '
        Me.lblTransfer.Location = New System.Drawing.Point(496, 84)
        Me.lblTransfer.Name = "lblTransfer"
        Me.lblTransfer.Size = New System.Drawing.Size(109, 20)
        Me.lblTransfer.TabIndex = 10
        Me.lblTransfer.Values.Text = "Transfer from (Cr):"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(564, 211)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(57, 20)
        Me.KryptonLabel3.TabIndex = 10
        Me.KryptonLabel3.Values.Text = "Amount:"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(763, 13)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(38, 16)
        Me.KryptonLabel2.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel2.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 10
        Me.KryptonLabel2.Values.Text = "Date:"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(547, 167)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(75, 20)
        Me.KryptonLabel1.TabIndex = 10
        Me.KryptonLabel1.Values.Text = "Description:"
        '
        'txtAmtDescription
        '
        Me.txtAmtDescription.Location = New System.Drawing.Point(626, 167)
        Me.txtAmtDescription.MaxLength = 60
        Me.txtAmtDescription.Multiline = True
        Me.txtAmtDescription.Name = "txtAmtDescription"
        Me.txtAmtDescription.Size = New System.Drawing.Size(191, 34)
        Me.txtAmtDescription.TabIndex = 1
        '
        'lblBankName
        '
        Me.lblBankName.AutoSize = True
        Me.lblBankName.Location = New System.Drawing.Point(524, 15)
        Me.lblBankName.Name = "lblBankName"
        Me.lblBankName.Size = New System.Drawing.Size(10, 16)
        Me.lblBankName.TabIndex = 9
        Me.lblBankName.Text = "."
        '
        'btnUpdate
        '
        Me.btnUpdate.Enabled = False
        Me.btnUpdate.Location = New System.Drawing.Point(826, 210)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(146, 25)
        Me.btnUpdate.TabIndex = 6
        Me.btnUpdate.Text = "&Update Bank Trans."
        Me.btnUpdate.UseVisualStyleBackColor = True
        '
        'txtNewBalance
        '
        Me.txtNewBalance.Enabled = False
        Me.txtNewBalance.Location = New System.Drawing.Point(625, 211)
        Me.txtNewBalance.Masked = MaskedTextBox.Mask.Numeric
        Me.txtNewBalance.MaxLength = 10
        Me.txtNewBalance.Name = "txtNewBalance"
        Me.txtNewBalance.Size = New System.Drawing.Size(155, 21)
        Me.txtNewBalance.TabIndex = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.KryptonLabel10)
        Me.GroupBox3.Controls.Add(Me.txtCashForexRate)
        Me.GroupBox3.Controls.Add(Me.cboCashAccounts)
        Me.GroupBox3.Controls.Add(Me.cboCashCurrency)
        Me.GroupBox3.Controls.Add(Me.lblBankCur)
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
        Me.GroupBox3.Controls.Add(Me.lnkReset)
        Me.GroupBox3.Controls.Add(Me.txtCashInHand)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(2, 279)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(979, 131)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Cash transactions"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(455, 14)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(71, 20)
        Me.KryptonLabel10.TabIndex = 139
        Me.KryptonLabel10.Values.Text = "Forex Rate:"
        '
        'txtCashForexRate
        '
        Me.txtCashForexRate.Location = New System.Drawing.Point(527, 14)
        Me.txtCashForexRate.Masked = MaskedTextBox.Mask.Numeric
        Me.txtCashForexRate.MaxLength = 10
        Me.txtCashForexRate.Name = "txtCashForexRate"
        Me.txtCashForexRate.Size = New System.Drawing.Size(89, 21)
        Me.txtCashForexRate.TabIndex = 138
        '
        'cboCashAccounts
        '
        Me.cboCashAccounts.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboCashAccounts.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboCashAccounts.DisplayMember = "id"
        Me.cboCashAccounts.FormattingEnabled = True
        Me.cboCashAccounts.Location = New System.Drawing.Point(271, 41)
        Me.cboCashAccounts.Name = "cboCashAccounts"
        Me.cboCashAccounts.Size = New System.Drawing.Size(355, 22)
        Me.cboCashAccounts.Sorted = True
        Me.cboCashAccounts.TabIndex = 137
        Me.cboCashAccounts.ValueMember = "id"
        '
        'cboCashCurrency
        '
        Me.cboCashCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashCurrency.ForeColor = System.Drawing.Color.Red
        Me.cboCashCurrency.FormattingEnabled = True
        Me.cboCashCurrency.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboCashCurrency.Location = New System.Drawing.Point(337, 14)
        Me.cboCashCurrency.Name = "cboCashCurrency"
        Me.cboCashCurrency.Size = New System.Drawing.Size(91, 22)
        Me.cboCashCurrency.TabIndex = 104
        '
        'lblBankCur
        '
        Me.lblBankCur.AutoSize = True
        Me.lblBankCur.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBankCur.ForeColor = System.Drawing.Color.Red
        Me.lblBankCur.Location = New System.Drawing.Point(585, 101)
        Me.lblBankCur.Name = "lblBankCur"
        Me.lblBankCur.Size = New System.Drawing.Size(88, 13)
        Me.lblBankCur.TabIndex = 49
        Me.lblBankCur.Text = "Bank Currency"
        Me.lblBankCur.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(228, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 15)
        Me.Label1.TabIndex = 105
        Me.Label1.Text = "Cash Currency:"
        '
        'txtMoreDetails
        '
        Me.txtMoreDetails.Location = New System.Drawing.Point(703, 68)
        Me.txtMoreDetails.Name = "txtMoreDetails"
        Me.txtMoreDetails.Size = New System.Drawing.Size(269, 23)
        Me.txtMoreDetails.TabIndex = 48
        '
        'cboCashBank
        '
        Me.cboCashBank.DisplayMember = "Cash"
        Me.cboCashBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashBank.FormattingEnabled = True
        Me.cboCashBank.Location = New System.Drawing.Point(683, 101)
        Me.cboCashBank.Name = "cboCashBank"
        Me.cboCashBank.Size = New System.Drawing.Size(153, 22)
        Me.cboCashBank.TabIndex = 47
        '
        'btnCashTransfer
        '
        Me.btnCashTransfer.Enabled = False
        Me.btnCashTransfer.Location = New System.Drawing.Point(844, 101)
        Me.btnCashTransfer.Name = "btnCashTransfer"
        Me.btnCashTransfer.Size = New System.Drawing.Size(130, 26)
        Me.btnCashTransfer.TabIndex = 46
        Me.btnCashTransfer.Text = "Update &Cash"
        Me.btnCashTransfer.UseVisualStyleBackColor = True
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(371, 101)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(57, 20)
        Me.KryptonLabel7.TabIndex = 45
        Me.KryptonLabel7.Values.Text = "Amount:"
        '
        'txtCashTransferAmt
        '
        Me.txtCashTransferAmt.Enabled = False
        Me.txtCashTransferAmt.Location = New System.Drawing.Point(429, 101)
        Me.txtCashTransferAmt.Masked = MaskedTextBox.Mask.Numeric
        Me.txtCashTransferAmt.MaxLength = 10
        Me.txtCashTransferAmt.Name = "txtCashTransferAmt"
        Me.txtCashTransferAmt.Size = New System.Drawing.Size(155, 21)
        Me.txtCashTransferAmt.TabIndex = 44
        '
        'dtpCashDate
        '
        Me.dtpCashDate.CustomFormat = "dd, MMM yyyy"
        Me.dtpCashDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCashDate.Location = New System.Drawing.Point(49, 16)
        Me.dtpCashDate.Name = "dtpCashDate"
        Me.dtpCashDate.Size = New System.Drawing.Size(159, 21)
        Me.dtpCashDate.TabIndex = 43
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(4, 16)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(39, 20)
        Me.KryptonLabel6.TabIndex = 42
        Me.KryptonLabel6.Values.Text = "Date:"
        '
        'cboCashTransfer
        '
        Me.cboCashTransfer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashTransfer.FormattingEnabled = True
        Me.cboCashTransfer.Location = New System.Drawing.Point(271, 68)
        Me.cboCashTransfer.Name = "cboCashTransfer"
        Me.cboCashTransfer.Size = New System.Drawing.Size(423, 22)
        Me.cboCashTransfer.Sorted = True
        Me.cboCashTransfer.TabIndex = 41
        '
        'lblCashTransfer
        '
        Me.lblCashTransfer.Location = New System.Drawing.Point(158, 68)
        Me.lblCashTransfer.Name = "lblCashTransfer"
        Me.lblCashTransfer.Size = New System.Drawing.Size(109, 20)
        Me.lblCashTransfer.TabIndex = 40
        Me.lblCashTransfer.Values.Text = "Transfer from (Cr):"
        '
        'rbCashCredit
        '
        Me.rbCashCredit.Location = New System.Drawing.Point(146, 43)
        Me.rbCashCredit.Name = "rbCashCredit"
        Me.rbCashCredit.Size = New System.Drawing.Size(121, 20)
        Me.rbCashCredit.TabIndex = 39
        Me.rbCashCredit.Values.Text = "Credit (CASH Out)"
        '
        'rbCashDebit
        '
        Me.rbCashDebit.Location = New System.Drawing.Point(18, 43)
        Me.rbCashDebit.Name = "rbCashDebit"
        Me.rbCashDebit.Size = New System.Drawing.Size(108, 20)
        Me.rbCashDebit.TabIndex = 38
        Me.rbCashDebit.Values.Text = "Debit (CASH In)"
        '
        'lnkCashStatement
        '
        Me.lnkCashStatement.Location = New System.Drawing.Point(170, 101)
        Me.lnkCashStatement.Name = "lnkCashStatement"
        Me.lnkCashStatement.Size = New System.Drawing.Size(96, 20)
        Me.lnkCashStatement.TabIndex = 37
        Me.lnkCashStatement.Values.Text = "Cash Statement"
        '
        'lnkReset
        '
        Me.lnkReset.Location = New System.Drawing.Point(923, 17)
        Me.lnkReset.Name = "lnkReset"
        Me.lnkReset.Size = New System.Drawing.Size(40, 20)
        Me.lnkReset.TabIndex = 37
        Me.lnkReset.Values.Text = "Reset"
        Me.lnkReset.Visible = False
        '
        'txtCashInHand
        '
        Me.txtCashInHand.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCashInHand.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCashInHand.Location = New System.Drawing.Point(4, 65)
        Me.txtCashInHand.Masked = MaskedTextBox.Mask.Numeric
        Me.txtCashInHand.MaxLength = 10
        Me.txtCashInHand.Name = "txtCashInHand"
        Me.txtCashInHand.Size = New System.Drawing.Size(150, 16)
        Me.txtCashInHand.TabIndex = 35
        '
        'txtPettyCashAmt
        '
        Me.txtPettyCashAmt.Enabled = False
        Me.txtPettyCashAmt.Location = New System.Drawing.Point(210, 106)
        Me.txtPettyCashAmt.Masked = MaskedTextBox.Mask.Numeric
        Me.txtPettyCashAmt.MaxLength = 10
        Me.txtPettyCashAmt.Name = "txtPettyCashAmt"
        Me.txtPettyCashAmt.Size = New System.Drawing.Size(153, 21)
        Me.txtPettyCashAmt.TabIndex = 3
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
        Me.GroupBox2.Controls.Add(Me.KryptonLabel14)
        Me.GroupBox2.Controls.Add(Me.txtPettyCashVoucher)
        Me.GroupBox2.Controls.Add(Me.txtPaidOnBehalf)
        Me.GroupBox2.Controls.Add(Me.KryptonLabel13)
        Me.GroupBox2.Controls.Add(Me.txtPettyCashDetails)
        Me.GroupBox2.Controls.Add(Me.lnkPettyCashStatement)
        Me.GroupBox2.Controls.Add(Me.KryptonLabel12)
        Me.GroupBox2.Controls.Add(Me.txtPettyCashBalance)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.dtpPettyCashDate)
        Me.GroupBox2.Controls.Add(Me.KryptonLabel9)
        Me.GroupBox2.Controls.Add(Me.cboPettyCashTransfer)
        Me.GroupBox2.Controls.Add(Me.lblPettyCashTransfer)
        Me.GroupBox2.Controls.Add(Me.rbPettyCashCredit)
        Me.GroupBox2.Controls.Add(Me.btnPettyCashTransfer)
        Me.GroupBox2.Controls.Add(Me.rbPettyCashDebit)
        Me.GroupBox2.Controls.Add(Me.txtPettyCashAmt)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(2, 522)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(822, 62)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Petty Cash transactions"
        Me.GroupBox2.Visible = False
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Location = New System.Drawing.Point(488, 50)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(50, 20)
        Me.KryptonLabel14.TabIndex = 110
        Me.KryptonLabel14.Values.Text = "Details:"
        '
        'txtPettyCashVoucher
        '
        Me.txtPettyCashVoucher.Location = New System.Drawing.Point(10, 112)
        Me.txtPettyCashVoucher.Name = "txtPettyCashVoucher"
        Me.txtPettyCashVoucher.Size = New System.Drawing.Size(117, 20)
        Me.txtPettyCashVoucher.TabIndex = 109
        Me.txtPettyCashVoucher.Values.Text = "Petty Cash Voucher"
        '
        'txtPaidOnBehalf
        '
        Me.txtPaidOnBehalf.Location = New System.Drawing.Point(568, 75)
        Me.txtPaidOnBehalf.MaxLength = 60
        Me.txtPaidOnBehalf.Multiline = True
        Me.txtPaidOnBehalf.Name = "txtPaidOnBehalf"
        Me.txtPaidOnBehalf.Size = New System.Drawing.Size(244, 21)
        Me.txtPaidOnBehalf.TabIndex = 108
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Location = New System.Drawing.Point(491, 78)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(81, 20)
        Me.KryptonLabel13.TabIndex = 107
        Me.KryptonLabel13.Values.Text = "On behalf of:"
        '
        'txtPettyCashDetails
        '
        Me.txtPettyCashDetails.Location = New System.Drawing.Point(538, 50)
        Me.txtPettyCashDetails.MaxLength = 60
        Me.txtPettyCashDetails.Multiline = True
        Me.txtPettyCashDetails.Name = "txtPettyCashDetails"
        Me.txtPettyCashDetails.Size = New System.Drawing.Size(276, 21)
        Me.txtPettyCashDetails.TabIndex = 106
        '
        'lnkPettyCashStatement
        '
        Me.lnkPettyCashStatement.Location = New System.Drawing.Point(10, 79)
        Me.lnkPettyCashStatement.Name = "lnkPettyCashStatement"
        Me.lnkPettyCashStatement.Size = New System.Drawing.Size(127, 20)
        Me.lnkPettyCashStatement.TabIndex = 105
        Me.lnkPettyCashStatement.Values.Text = "Petty Cash Statement"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Location = New System.Drawing.Point(156, 106)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(57, 20)
        Me.KryptonLabel12.TabIndex = 104
        Me.KryptonLabel12.Values.Text = "Amount:"
        '
        'txtPettyCashBalance
        '
        Me.txtPettyCashBalance.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtPettyCashBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPettyCashBalance.Location = New System.Drawing.Point(79, 20)
        Me.txtPettyCashBalance.Masked = MaskedTextBox.Mask.Numeric
        Me.txtPettyCashBalance.MaxLength = 10
        Me.txtPettyCashBalance.Name = "txtPettyCashBalance"
        Me.txtPettyCashBalance.ReadOnly = True
        Me.txtPettyCashBalance.Size = New System.Drawing.Size(188, 16)
        Me.txtPettyCashBalance.TabIndex = 100
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 13)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "Petty Cash:"
        '
        'dtpPettyCashDate
        '
        Me.dtpPettyCashDate.CustomFormat = "dd, MMM yyyy"
        Me.dtpPettyCashDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPettyCashDate.Location = New System.Drawing.Point(653, 16)
        Me.dtpPettyCashDate.Name = "dtpPettyCashDate"
        Me.dtpPettyCashDate.Size = New System.Drawing.Size(159, 21)
        Me.dtpPettyCashDate.TabIndex = 99
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(616, 16)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(39, 20)
        Me.KryptonLabel9.TabIndex = 98
        Me.KryptonLabel9.Values.Text = "Date:"
        '
        'cboPettyCashTransfer
        '
        Me.cboPettyCashTransfer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPettyCashTransfer.FormattingEnabled = True
        Me.cboPettyCashTransfer.Location = New System.Drawing.Point(209, 49)
        Me.cboPettyCashTransfer.Name = "cboPettyCashTransfer"
        Me.cboPettyCashTransfer.Size = New System.Drawing.Size(276, 22)
        Me.cboPettyCashTransfer.Sorted = True
        Me.cboPettyCashTransfer.TabIndex = 97
        '
        'lblPettyCashTransfer
        '
        Me.lblPettyCashTransfer.Location = New System.Drawing.Point(120, 49)
        Me.lblPettyCashTransfer.Name = "lblPettyCashTransfer"
        Me.lblPettyCashTransfer.Size = New System.Drawing.Size(98, 20)
        Me.lblPettyCashTransfer.TabIndex = 96
        Me.lblPettyCashTransfer.Values.Text = "Transfer To (Dr):"
        '
        'rbPettyCashCredit
        '
        Me.rbPettyCashCredit.Checked = True
        Me.rbPettyCashCredit.Location = New System.Drawing.Point(447, 15)
        Me.rbPettyCashCredit.Name = "rbPettyCashCredit"
        Me.rbPettyCashCredit.Size = New System.Drawing.Size(183, 20)
        Me.rbPettyCashCredit.TabIndex = 95
        Me.rbPettyCashCredit.Values.Text = "Credit Petty Cash (Funds Out)"
        '
        'btnPettyCashTransfer
        '
        Me.btnPettyCashTransfer.Enabled = False
        Me.btnPettyCashTransfer.Location = New System.Drawing.Point(671, 102)
        Me.btnPettyCashTransfer.Name = "btnPettyCashTransfer"
        Me.btnPettyCashTransfer.Size = New System.Drawing.Size(141, 32)
        Me.btnPettyCashTransfer.TabIndex = 5
        Me.btnPettyCashTransfer.Text = "&Record Petty Cash"
        Me.btnPettyCashTransfer.UseVisualStyleBackColor = True
        '
        'rbPettyCashDebit
        '
        Me.rbPettyCashDebit.Location = New System.Drawing.Point(287, 16)
        Me.rbPettyCashDebit.Name = "rbPettyCashDebit"
        Me.rbPettyCashDebit.Size = New System.Drawing.Size(170, 20)
        Me.rbPettyCashDebit.TabIndex = 1
        Me.rbPettyCashDebit.Values.Text = "Debit Petty Cash (Funds In)"
        Me.rbPettyCashDebit.Visible = False
        '
        'ErrorProvider2
        '
        Me.ErrorProvider2.ContainerControl = Me
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblTransCurrency)
        Me.GroupBox4.Controls.Add(Me.KryptonLabel17)
        Me.GroupBox4.Controls.Add(Me.txtTransForexRate)
        Me.GroupBox4.Controls.Add(Me.cboTransactionCurrency)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.lnkDebtorsCreditorsOpenBal)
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
        Me.GroupBox4.Location = New System.Drawing.Point(2, 420)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(979, 88)
        Me.GroupBox4.TabIndex = 40
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Ledger Transactions"
        '
        'lblTransCurrency
        '
        Me.lblTransCurrency.AutoSize = True
        Me.lblTransCurrency.Location = New System.Drawing.Point(910, 13)
        Me.lblTransCurrency.Name = "lblTransCurrency"
        Me.lblTransCurrency.Size = New System.Drawing.Size(10, 13)
        Me.lblTransCurrency.TabIndex = 142
        Me.lblTransCurrency.Text = "."
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Location = New System.Drawing.Point(5, 61)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(71, 20)
        Me.KryptonLabel17.TabIndex = 141
        Me.KryptonLabel17.Values.Text = "Forex Rate:"
        '
        'txtTransForexRate
        '
        Me.txtTransForexRate.Enabled = False
        Me.txtTransForexRate.Location = New System.Drawing.Point(77, 61)
        Me.txtTransForexRate.Masked = MaskedTextBox.Mask.Numeric
        Me.txtTransForexRate.MaxLength = 10
        Me.txtTransForexRate.Name = "txtTransForexRate"
        Me.txtTransForexRate.Size = New System.Drawing.Size(60, 20)
        Me.txtTransForexRate.TabIndex = 140
        '
        'cboTransactionCurrency
        '
        Me.cboTransactionCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTransactionCurrency.ForeColor = System.Drawing.Color.Red
        Me.cboTransactionCurrency.FormattingEnabled = True
        Me.cboTransactionCurrency.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboTransactionCurrency.Location = New System.Drawing.Point(13, 36)
        Me.cboTransactionCurrency.Name = "cboTransactionCurrency"
        Me.cboTransactionCurrency.Size = New System.Drawing.Size(91, 21)
        Me.cboTransactionCurrency.TabIndex = 123
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(10, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(146, 15)
        Me.Label3.TabIndex = 124
        Me.Label3.Text = "Transaction Currency:"
        '
        'lnkDebtorsCreditorsOpenBal
        '
        Me.lnkDebtorsCreditorsOpenBal.AutoSize = True
        Me.lnkDebtorsCreditorsOpenBal.Location = New System.Drawing.Point(600, 66)
        Me.lnkDebtorsCreditorsOpenBal.Name = "lnkDebtorsCreditorsOpenBal"
        Me.lnkDebtorsCreditorsOpenBal.Size = New System.Drawing.Size(76, 13)
        Me.lnkDebtorsCreditorsOpenBal.TabIndex = 122
        Me.lnkDebtorsCreditorsOpenBal.TabStop = True
        Me.lnkDebtorsCreditorsOpenBal.Text = "Journal Report"
        '
        'dtpTransactionDate
        '
        Me.dtpTransactionDate.CustomFormat = "dd, MMM yyyy"
        Me.dtpTransactionDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTransactionDate.Location = New System.Drawing.Point(603, 7)
        Me.dtpTransactionDate.Name = "dtpTransactionDate"
        Me.dtpTransactionDate.Size = New System.Drawing.Size(159, 20)
        Me.dtpTransactionDate.TabIndex = 121
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.Location = New System.Drawing.Point(562, 4)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(39, 20)
        Me.KryptonLabel20.TabIndex = 120
        Me.KryptonLabel20.Values.Text = "Date:"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Location = New System.Drawing.Point(847, 10)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New System.Drawing.Size(57, 20)
        Me.KryptonLabel19.TabIndex = 119
        Me.KryptonLabel19.Values.Text = "Amount:"
        '
        'txtTransactionAmt
        '
        Me.txtTransactionAmt.Enabled = False
        Me.txtTransactionAmt.Location = New System.Drawing.Point(849, 31)
        Me.txtTransactionAmt.Masked = MaskedTextBox.Mask.Numeric
        Me.txtTransactionAmt.MaxLength = 10
        Me.txtTransactionAmt.Name = "txtTransactionAmt"
        Me.txtTransactionAmt.Size = New System.Drawing.Size(126, 20)
        Me.txtTransactionAmt.TabIndex = 118
        '
        'btnLedgerTransaction
        '
        Me.btnLedgerTransaction.Enabled = False
        Me.btnLedgerTransaction.Location = New System.Drawing.Point(849, 56)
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
        Me.CboCrTransaction.Location = New System.Drawing.Point(236, 58)
        Me.CboCrTransaction.Name = "CboCrTransaction"
        Me.CboCrTransaction.Size = New System.Drawing.Size(307, 21)
        Me.CboCrTransaction.Sorted = True
        Me.CboCrTransaction.TabIndex = 114
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Location = New System.Drawing.Point(168, 58)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(69, 20)
        Me.KryptonLabel18.TabIndex = 113
        Me.KryptonLabel18.Values.Text = "Credit (Cr):"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Location = New System.Drawing.Point(553, 31)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(50, 20)
        Me.KryptonLabel16.TabIndex = 112
        Me.KryptonLabel16.Values.Text = "Details:"
        '
        'txtTransactionDetails
        '
        Me.txtTransactionDetails.Location = New System.Drawing.Point(603, 31)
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
        Me.CboDrTransaction.Location = New System.Drawing.Point(236, 30)
        Me.CboDrTransaction.Name = "CboDrTransaction"
        Me.CboDrTransaction.Size = New System.Drawing.Size(307, 21)
        Me.CboDrTransaction.Sorted = True
        Me.CboDrTransaction.TabIndex = 15
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Location = New System.Drawing.Point(170, 30)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(67, 20)
        Me.KryptonLabel15.TabIndex = 14
        Me.KryptonLabel15.Values.Text = "Debit (Dr):"
        '
        'addBankDeposit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(993, 562)
        Me.Controls.Add(Me.GroupBox4)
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
        Me.Text = "Account Transactions"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.lvBankList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlChequeNo.ResumeLayout(False)
        Me.pnlChequeNo.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ErrorProvider2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
