Partial Class AcceptPayment
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AcceptPayment))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.cboDepositAccount = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnCurRate = New System.Windows.Forms.Button()
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.txtBillCurRate = New MaskedTextBox.MaskedTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.cboTransferFrom = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboTransferTo = New Stimulsoft.Controls.StiComboBox()
        Me.chkbxDebitNote = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtTransferAmount = New MaskedTextBox.MaskedTextBox()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lnkClients = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lvClients = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.pnlHouseBL = New System.Windows.Forms.Panel()
        Me.btnSelectBL = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnNewBL = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.txtHouseBL = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.chkboxDeposit = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.pnlCheque = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtChequeNo = New MaskedTextBox.MaskedTextBox()
        Me.cboCashBank = New Stimulsoft.Controls.StiComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.pnlPaymode = New System.Windows.Forms.Panel()
        Me.cboCashTransfer = New Stimulsoft.Controls.StiComboBox()
        Me.lblCashTransfer = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtDrForexRate = New MaskedTextBox.MaskedTextBox()
        Me.pnlCashInHand = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblCashInHand = New System.Windows.Forms.Label()
        Me.txtAmountPaid = New MaskedTextBox.MaskedTextBox()
        Me.txtPayNotes = New System.Windows.Forms.TextBox()
        Me.pnlAmtToPay = New System.Windows.Forms.Panel()
        Me.lblCurrency = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblAmountDue = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.pnlHouseNotFound = New System.Windows.Forms.Panel()
        Me.lblPayMode = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblAmtPaid = New System.Windows.Forms.Label()
        Me.pnlAmountDue = New System.Windows.Forms.Panel()
        Me.lblOldAmountdue = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpDatePaid = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.pnlInvAmount = New System.Windows.Forms.Panel()
        Me.lblInvoiceAmount = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.pnlAmountpaid = New System.Windows.Forms.Panel()
        Me.lblAmountPaid = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.lblPaymentNotes = New System.Windows.Forms.Label()
        Me.pnlChange = New System.Windows.Forms.Panel()
        Me.txtChange = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cboCreditAccount = New Stimulsoft.Controls.StiComboBox()
        Me.lblAccountDep = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlClientname = New System.Windows.Forms.Panel()
        Me.txtClientName = New System.Windows.Forms.TextBox()
        Me.lblClientNo = New System.Windows.Forms.Label()
        Me.pnlWitholdingTax = New System.Windows.Forms.Panel()
        Me.cboWitholdingTaxAccount = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtWHTAmount = New MaskedTextBox.MaskedTextBox()
        Me.chkbxWithholdingInvoices = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.lblWHTAmount = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lnkWithholdingTax = New System.Windows.Forms.LinkLabel()
        Me.pnlDebitNote = New System.Windows.Forms.Panel()
        Me.lvDebitNotes = New System.Windows.Forms.ListView()
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chkbxHideDB = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chkbxAccount = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.cboClient = New Stimulsoft.Controls.StiComboBox()
        Me.lblCboClientName = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblInvoiceNo = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblPayId = New System.Windows.Forms.Label()
        Me.lblOHseID = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblClientId = New System.Windows.Forms.Label()
        Me.lblID = New System.Windows.Forms.Label()
        Me.btnReceipt = New Stimulsoft.Controls.StiButton()
        Me.grpInvoiceList = New Stimulsoft.Controls.StiGroupBox()
        Me.lvInvSummary = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn12 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn15 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn16 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn17 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn18 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblTotalInvDue = New System.Windows.Forms.Label()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.lblTotalDiscount = New System.Windows.Forms.Label()
        Me.lblInvoiceID = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblTotalDue = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.pnlInvoices = New System.Windows.Forms.Panel()
        Me.dtpInvoiceDate = New System.Windows.Forms.DateTimePicker()
        Me.chkbxSelectInvoices = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.lvInvoiceList = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn11 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn6 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn7 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn8 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.pnlACTotDepsNBal = New System.Windows.Forms.Panel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblDeposits = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblCurBal = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblInvoiceDiscount = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lnkCustomerCredits = New System.Windows.Forms.LinkLabel()
        Me.pnlPrevoiuscredits = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblPreviouscredit = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblCredits = New System.Windows.Forms.Label()
        Me.lvInvoices = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.lvClients, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHouseBL.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.pnlCheque.SuspendLayout()
        Me.pnlPaymode.SuspendLayout()
        Me.pnlCashInHand.SuspendLayout()
        Me.pnlAmtToPay.SuspendLayout()
        Me.pnlHouseNotFound.SuspendLayout()
        Me.pnlAmountDue.SuspendLayout()
        Me.pnlInvAmount.SuspendLayout()
        Me.pnlAmountpaid.SuspendLayout()
        Me.pnlChange.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.pnlClientname.SuspendLayout()
        Me.pnlWitholdingTax.SuspendLayout()
        Me.pnlDebitNote.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.grpInvoiceList, System.Windows.Forms.Control).SuspendLayout()
        CType(Me.lvInvSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.pnlInvoices.SuspendLayout()
        CType(Me.lvInvoiceList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlACTotDepsNBal.SuspendLayout()
        Me.pnlPrevoiuscredits.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.KryptonLabel9)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel8)
        Me.GroupBox1.Controls.Add(Me.Panel4)
        Me.GroupBox1.Controls.Add(Me.btnCurRate)
        Me.GroupBox1.Controls.Add(Me.cboCurrency)
        Me.GroupBox1.Controls.Add(Me.txtBillCurRate)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.lnkClients)
        Me.GroupBox1.Controls.Add(Me.lvClients)
        Me.GroupBox1.Controls.Add(Me.pnlHouseBL)
        Me.GroupBox1.Controls.Add(Me.chkboxDeposit)
        Me.GroupBox1.Controls.Add(Me.pnlMain)
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.pnlClientname)
        Me.GroupBox1.Controls.Add(Me.lblClientNo)
        Me.GroupBox1.Location = New System.Drawing.Point(4, -3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(631, 563)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(426, 11)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(49, 20)
        Me.KryptonLabel9.TabIndex = 132
        Me.KryptonLabel9.Values.Text = "FxRate:"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(513, 259)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(91, 20)
        Me.KryptonLabel8.TabIndex = 130
        Me.KryptonLabel8.Values.Text = "Forex Rate(Dr):"
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.Controls.Add(Me.cboDepositAccount)
        Me.Panel4.Controls.Add(Me.KryptonLabel1)
        Me.Panel4.Location = New System.Drawing.Point(24, 500)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(607, 30)
        Me.Panel4.TabIndex = 103
        '
        'cboDepositAccount
        '
        Me.cboDepositAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDepositAccount.FormattingEnabled = True
        Me.cboDepositAccount.Location = New System.Drawing.Point(108, 3)
        Me.cboDepositAccount.Name = "cboDepositAccount"
        Me.cboDepositAccount.Size = New System.Drawing.Size(483, 21)
        Me.cboDepositAccount.Sorted = True
        Me.cboDepositAccount.TabIndex = 93
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(9, 3)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(89, 19)
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 92
        Me.KryptonLabel1.Values.Text = "Deposit A/C:"
        '
        'btnCurRate
        '
        Me.btnCurRate.Location = New System.Drawing.Point(548, 9)
        Me.btnCurRate.Name = "btnCurRate"
        Me.btnCurRate.Size = New System.Drawing.Size(77, 23)
        Me.btnCurRate.TabIndex = 102
        Me.btnCurRate.Text = "New / Rate"
        Me.btnCurRate.UseVisualStyleBackColor = True
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.ForeColor = System.Drawing.Color.Red
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboCurrency.Location = New System.Drawing.Point(329, 11)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(91, 21)
        Me.cboCurrency.TabIndex = 100
        '
        'txtBillCurRate
        '
        Me.txtBillCurRate.Location = New System.Drawing.Point(480, 11)
        Me.txtBillCurRate.Masked = MaskedTextBox.Mask.Price
        Me.txtBillCurRate.MaxLength = 10
        Me.txtBillCurRate.Name = "txtBillCurRate"
        Me.txtBillCurRate.Size = New System.Drawing.Size(62, 20)
        Me.txtBillCurRate.TabIndex = 131
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(256, 11)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 15)
        Me.Label5.TabIndex = 101
        Me.Label5.Text = "Currency:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.KryptonButton1)
        Me.GroupBox2.Controls.Add(Me.cboTransferFrom)
        Me.GroupBox2.Controls.Add(Me.KryptonLabel6)
        Me.GroupBox2.Controls.Add(Me.cboTransferTo)
        Me.GroupBox2.Controls.Add(Me.chkbxDebitNote)
        Me.GroupBox2.Controls.Add(Me.KryptonLabel5)
        Me.GroupBox2.Controls.Add(Me.txtTransferAmount)
        Me.GroupBox2.Controls.Add(Me.KryptonLabel3)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 407)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(246, 74)
        Me.GroupBox2.TabIndex = 99
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Transfer Deposit"
        Me.GroupBox2.Visible = False
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(96, 123)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(68, 25)
        Me.KryptonButton1.TabIndex = 99
        Me.KryptonButton1.Values.Text = "Transfer"
        '
        'cboTransferFrom
        '
        Me.cboTransferFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboTransferFrom.DisplayMember = "Cash"
        Me.cboTransferFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTransferFrom.FormattingEnabled = True
        Me.cboTransferFrom.Location = New System.Drawing.Point(96, -52)
        Me.cboTransferFrom.Name = "cboTransferFrom"
        Me.cboTransferFrom.Size = New System.Drawing.Size(144, 21)
        Me.cboTransferFrom.TabIndex = 93
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel6.Location = New System.Drawing.Point(3, -53)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(87, 20)
        Me.KryptonLabel6.TabIndex = 98
        Me.KryptonLabel6.Values.Text = "Transfer from:"
        '
        'cboTransferTo
        '
        Me.cboTransferTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboTransferTo.DisplayMember = "Cash"
        Me.cboTransferTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTransferTo.FormattingEnabled = True
        Me.cboTransferTo.Location = New System.Drawing.Point(96, -20)
        Me.cboTransferTo.Name = "cboTransferTo"
        Me.cboTransferTo.Size = New System.Drawing.Size(144, 21)
        Me.cboTransferTo.TabIndex = 94
        '
        'chkbxDebitNote
        '
        Me.chkbxDebitNote.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternateControl
        Me.chkbxDebitNote.Location = New System.Drawing.Point(16, 15)
        Me.chkbxDebitNote.Name = "chkbxDebitNote"
        Me.chkbxDebitNote.Size = New System.Drawing.Size(64, 16)
        Me.chkbxDebitNote.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkbxDebitNote.TabIndex = 80
        Me.chkbxDebitNote.Text = "DBNote"
        Me.chkbxDebitNote.Values.Text = "DBNote"
        Me.chkbxDebitNote.Visible = False
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel5.Location = New System.Drawing.Point(16, -22)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(74, 20)
        Me.KryptonLabel5.TabIndex = 97
        Me.KryptonLabel5.Values.Text = "Transfer To:"
        '
        'txtTransferAmount
        '
        Me.txtTransferAmount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTransferAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTransferAmount.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransferAmount.ForeColor = System.Drawing.Color.Red
        Me.txtTransferAmount.Location = New System.Drawing.Point(96, 7)
        Me.txtTransferAmount.Masked = MaskedTextBox.Mask.Price
        Me.txtTransferAmount.Name = "txtTransferAmount"
        Me.txtTransferAmount.Size = New System.Drawing.Size(144, 26)
        Me.txtTransferAmount.TabIndex = 95
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel3.Location = New System.Drawing.Point(7, 9)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(83, 20)
        Me.KryptonLabel3.TabIndex = 96
        Me.KryptonLabel3.Values.Text = "Transfer Amt:"
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 32)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(99, 14)
        Me.Label17.TabIndex = 73
        Me.Label17.Text = "Client's Number:"
        '
        'lnkClients
        '
        Me.lnkClients.Location = New System.Drawing.Point(6, 11)
        Me.lnkClients.Name = "lnkClients"
        Me.lnkClients.Size = New System.Drawing.Size(91, 20)
        Me.lnkClients.TabIndex = 83
        Me.lnkClients.Values.Text = "Refresh Clients"
        '
        'lvClients
        '
        Me.lvClients.AllColumns.Add(Me.OlvColumn1)
        Me.lvClients.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvClients.CellEditUseWholeCell = False
        Me.lvClients.CheckBoxes = True
        Me.lvClients.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn1})
        Me.lvClients.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvClients.FullRowSelect = True
        Me.lvClients.GridLines = True
        Me.lvClients.HideSelection = False
        Me.lvClients.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvClients.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvClients.Location = New System.Drawing.Point(2, 36)
        Me.lvClients.Name = "lvClients"
        Me.lvClients.ShowGroups = False
        Me.lvClients.Size = New System.Drawing.Size(271, 364)
        Me.lvClients.TabIndex = 81
        Me.lvClients.UseCompatibleStateImageBehavior = False
        Me.lvClients.View = System.Windows.Forms.View.Details
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "name"
        Me.OlvColumn1.Text = "Name"
        Me.OlvColumn1.Width = 250
        '
        'pnlHouseBL
        '
        Me.pnlHouseBL.Controls.Add(Me.btnSelectBL)
        Me.pnlHouseBL.Controls.Add(Me.btnNewBL)
        Me.pnlHouseBL.Controls.Add(Me.txtHouseBL)
        Me.pnlHouseBL.Controls.Add(Me.Label21)
        Me.pnlHouseBL.Location = New System.Drawing.Point(277, 39)
        Me.pnlHouseBL.Name = "pnlHouseBL"
        Me.pnlHouseBL.Size = New System.Drawing.Size(350, 63)
        Me.pnlHouseBL.TabIndex = 1
        Me.pnlHouseBL.Visible = False
        '
        'btnSelectBL
        '
        Me.btnSelectBL.Location = New System.Drawing.Point(134, 33)
        Me.btnSelectBL.Name = "btnSelectBL"
        Me.btnSelectBL.Size = New System.Drawing.Size(87, 25)
        Me.btnSelectBL.TabIndex = 97
        Me.btnSelectBL.Values.Text = "Select BL"
        '
        'btnNewBL
        '
        Me.btnNewBL.Location = New System.Drawing.Point(231, 33)
        Me.btnNewBL.Name = "btnNewBL"
        Me.btnNewBL.Size = New System.Drawing.Size(68, 25)
        Me.btnNewBL.TabIndex = 81
        Me.btnNewBL.Values.Text = "New BL"
        '
        'txtHouseBL
        '
        Me.txtHouseBL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHouseBL.Location = New System.Drawing.Point(134, 5)
        Me.txtHouseBL.Name = "txtHouseBL"
        Me.txtHouseBL.Size = New System.Drawing.Size(164, 20)
        Me.txtHouseBL.TabIndex = 0
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(20, 7)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(103, 14)
        Me.Label21.TabIndex = 80
        Me.Label21.Text = "BL  / Job Number:"
        '
        'chkboxDeposit
        '
        Me.chkboxDeposit.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternateControl
        Me.chkboxDeposit.Location = New System.Drawing.Point(113, 11)
        Me.chkboxDeposit.Name = "chkboxDeposit"
        Me.chkboxDeposit.Size = New System.Drawing.Size(110, 18)
        Me.chkboxDeposit.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkboxDeposit.TabIndex = 0
        Me.chkboxDeposit.Text = "Accept Deposit"
        Me.chkboxDeposit.Values.Text = "Accept Deposit"
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.pnlCheque)
        Me.pnlMain.Controls.Add(Me.pnlPaymode)
        Me.pnlMain.Controls.Add(Me.txtDrForexRate)
        Me.pnlMain.Controls.Add(Me.pnlCashInHand)
        Me.pnlMain.Controls.Add(Me.txtAmountPaid)
        Me.pnlMain.Controls.Add(Me.txtPayNotes)
        Me.pnlMain.Controls.Add(Me.pnlAmtToPay)
        Me.pnlMain.Controls.Add(Me.pnlHouseNotFound)
        Me.pnlMain.Controls.Add(Me.lblAmtPaid)
        Me.pnlMain.Controls.Add(Me.pnlAmountDue)
        Me.pnlMain.Controls.Add(Me.dtpDatePaid)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.pnlInvAmount)
        Me.pnlMain.Controls.Add(Me.pnlAmountpaid)
        Me.pnlMain.Controls.Add(Me.btnAdd)
        Me.pnlMain.Controls.Add(Me.lblPaymentNotes)
        Me.pnlMain.Controls.Add(Me.pnlChange)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(277, 114)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(350, 384)
        Me.pnlMain.TabIndex = 2
        '
        'pnlCheque
        '
        Me.pnlCheque.Controls.Add(Me.Label3)
        Me.pnlCheque.Controls.Add(Me.txtChequeNo)
        Me.pnlCheque.Controls.Add(Me.cboCashBank)
        Me.pnlCheque.Controls.Add(Me.Label27)
        Me.pnlCheque.Location = New System.Drawing.Point(3, 140)
        Me.pnlCheque.Name = "pnlCheque"
        Me.pnlCheque.Size = New System.Drawing.Size(210, 54)
        Me.pnlCheque.TabIndex = 91
        Me.pnlCheque.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 14)
        Me.Label3.TabIndex = 87
        Me.Label3.Text = "Cheq.No:"
        '
        'txtChequeNo
        '
        Me.txtChequeNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtChequeNo.Location = New System.Drawing.Point(61, 31)
        Me.txtChequeNo.Masked = MaskedTextBox.Mask.Alpha
        Me.txtChequeNo.Name = "txtChequeNo"
        Me.txtChequeNo.Size = New System.Drawing.Size(137, 20)
        Me.txtChequeNo.TabIndex = 71
        '
        'cboCashBank
        '
        Me.cboCashBank.DisplayMember = "Cash"
        Me.cboCashBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashBank.FormattingEnabled = True
        Me.cboCashBank.Location = New System.Drawing.Point(45, 7)
        Me.cboCashBank.Name = "cboCashBank"
        Me.cboCashBank.Size = New System.Drawing.Size(153, 21)
        Me.cboCashBank.TabIndex = 86
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(8, 7)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(34, 14)
        Me.Label27.TabIndex = 72
        Me.Label27.Text = "Bank:"
        '
        'pnlPaymode
        '
        Me.pnlPaymode.Controls.Add(Me.cboCashTransfer)
        Me.pnlPaymode.Controls.Add(Me.lblCashTransfer)
        Me.pnlPaymode.Location = New System.Drawing.Point(-2, 92)
        Me.pnlPaymode.Name = "pnlPaymode"
        Me.pnlPaymode.Size = New System.Drawing.Size(346, 46)
        Me.pnlPaymode.TabIndex = 76
        '
        'cboCashTransfer
        '
        Me.cboCashTransfer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashTransfer.FormattingEnabled = True
        Me.cboCashTransfer.Location = New System.Drawing.Point(5, 21)
        Me.cboCashTransfer.Name = "cboCashTransfer"
        Me.cboCashTransfer.Size = New System.Drawing.Size(338, 21)
        Me.cboCashTransfer.Sorted = True
        Me.cboCashTransfer.TabIndex = 93
        '
        'lblCashTransfer
        '
        Me.lblCashTransfer.Location = New System.Drawing.Point(9, 3)
        Me.lblCashTransfer.Name = "lblCashTransfer"
        Me.lblCashTransfer.Size = New System.Drawing.Size(98, 20)
        Me.lblCashTransfer.TabIndex = 92
        Me.lblCashTransfer.Values.Text = "Transfer To (Dr):"
        '
        'txtDrForexRate
        '
        Me.txtDrForexRate.Location = New System.Drawing.Point(240, 166)
        Me.txtDrForexRate.Masked = MaskedTextBox.Mask.Price
        Me.txtDrForexRate.MaxLength = 10
        Me.txtDrForexRate.Name = "txtDrForexRate"
        Me.txtDrForexRate.Size = New System.Drawing.Size(89, 20)
        Me.txtDrForexRate.TabIndex = 129
        '
        'pnlCashInHand
        '
        Me.pnlCashInHand.Controls.Add(Me.Label26)
        Me.pnlCashInHand.Controls.Add(Me.lblCashInHand)
        Me.pnlCashInHand.Location = New System.Drawing.Point(3, 161)
        Me.pnlCashInHand.Name = "pnlCashInHand"
        Me.pnlCashInHand.Size = New System.Drawing.Size(225, 26)
        Me.pnlCashInHand.TabIndex = 90
        Me.pnlCashInHand.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(9, 7)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(73, 14)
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
        'txtAmountPaid
        '
        Me.txtAmountPaid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmountPaid.Enabled = False
        Me.txtAmountPaid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountPaid.ForeColor = System.Drawing.Color.Red
        Me.txtAmountPaid.Location = New System.Drawing.Point(124, 273)
        Me.txtAmountPaid.Masked = MaskedTextBox.Mask.Price
        Me.txtAmountPaid.Name = "txtAmountPaid"
        Me.txtAmountPaid.Size = New System.Drawing.Size(205, 26)
        Me.txtAmountPaid.TabIndex = 5
        '
        'txtPayNotes
        '
        Me.txtPayNotes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPayNotes.Location = New System.Drawing.Point(124, 305)
        Me.txtPayNotes.MaxLength = 50
        Me.txtPayNotes.Multiline = True
        Me.txtPayNotes.Name = "txtPayNotes"
        Me.txtPayNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPayNotes.Size = New System.Drawing.Size(220, 37)
        Me.txtPayNotes.TabIndex = 6
        '
        'pnlAmtToPay
        '
        Me.pnlAmtToPay.Controls.Add(Me.lblCurrency)
        Me.pnlAmtToPay.Controls.Add(Me.lblAmountDue)
        Me.pnlAmtToPay.Controls.Add(Me.Label7)
        Me.pnlAmtToPay.Location = New System.Drawing.Point(0, 227)
        Me.pnlAmtToPay.Name = "pnlAmtToPay"
        Me.pnlAmtToPay.Size = New System.Drawing.Size(344, 35)
        Me.pnlAmtToPay.TabIndex = 81
        '
        'lblCurrency
        '
        Me.lblCurrency.Location = New System.Drawing.Point(101, 6)
        Me.lblCurrency.Name = "lblCurrency"
        Me.lblCurrency.Size = New System.Drawing.Size(29, 20)
        Me.lblCurrency.TabIndex = 93
        Me.lblCurrency.Values.Text = "Cur"
        '
        'lblAmountDue
        '
        Me.lblAmountDue.AutoSize = True
        Me.lblAmountDue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblAmountDue.Font = New System.Drawing.Font("Verdana", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmountDue.ForeColor = System.Drawing.Color.Red
        Me.lblAmountDue.Location = New System.Drawing.Point(136, 6)
        Me.lblAmountDue.Name = "lblAmountDue"
        Me.lblAmountDue.Size = New System.Drawing.Size(18, 17)
        Me.lblAmountDue.TabIndex = 72
        Me.lblAmountDue.Text = "0"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 14)
        Me.Label7.TabIndex = 80
        Me.Label7.Text = "Amount to Pay:"
        '
        'pnlHouseNotFound
        '
        Me.pnlHouseNotFound.Controls.Add(Me.lblPayMode)
        Me.pnlHouseNotFound.Controls.Add(Me.Label22)
        Me.pnlHouseNotFound.Location = New System.Drawing.Point(235, 3)
        Me.pnlHouseNotFound.Name = "pnlHouseNotFound"
        Me.pnlHouseNotFound.Size = New System.Drawing.Size(109, 36)
        Me.pnlHouseNotFound.TabIndex = 76
        Me.pnlHouseNotFound.Visible = False
        '
        'lblPayMode
        '
        Me.lblPayMode.AutoSize = True
        Me.lblPayMode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPayMode.ForeColor = System.Drawing.Color.Red
        Me.lblPayMode.Location = New System.Drawing.Point(10, 16)
        Me.lblPayMode.Name = "lblPayMode"
        Me.lblPayMode.Size = New System.Drawing.Size(84, 15)
        Me.lblPayMode.TabIndex = 82
        Me.lblPayMode.Text = "Deposit Made"
        Me.lblPayMode.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Red
        Me.Label22.Location = New System.Drawing.Point(3, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(99, 15)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "House not found"
        '
        'lblAmtPaid
        '
        Me.lblAmtPaid.AutoSize = True
        Me.lblAmtPaid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmtPaid.Location = New System.Drawing.Point(9, 277)
        Me.lblAmtPaid.Name = "lblAmtPaid"
        Me.lblAmtPaid.Size = New System.Drawing.Size(77, 14)
        Me.lblAmtPaid.TabIndex = 80
        Me.lblAmtPaid.Text = "Amount Paid"
        '
        'pnlAmountDue
        '
        Me.pnlAmountDue.Controls.Add(Me.lblOldAmountdue)
        Me.pnlAmountDue.Controls.Add(Me.Label2)
        Me.pnlAmountDue.Location = New System.Drawing.Point(4, 32)
        Me.pnlAmountDue.Name = "pnlAmountDue"
        Me.pnlAmountDue.Size = New System.Drawing.Size(277, 32)
        Me.pnlAmountDue.TabIndex = 76
        '
        'lblOldAmountdue
        '
        Me.lblOldAmountdue.AutoSize = True
        Me.lblOldAmountdue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOldAmountdue.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOldAmountdue.ForeColor = System.Drawing.Color.Red
        Me.lblOldAmountdue.Location = New System.Drawing.Point(96, 4)
        Me.lblOldAmountdue.Name = "lblOldAmountdue"
        Me.lblOldAmountdue.Size = New System.Drawing.Size(17, 16)
        Me.lblOldAmountdue.TabIndex = 72
        Me.lblOldAmountdue.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 14)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Amount Due:"
        '
        'dtpDatePaid
        '
        Me.dtpDatePaid.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDatePaid.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDatePaid.Location = New System.Drawing.Point(119, 200)
        Me.dtpDatePaid.Name = "dtpDatePaid"
        Me.dtpDatePaid.Size = New System.Drawing.Size(130, 20)
        Me.dtpDatePaid.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(48, 203)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 14)
        Me.Label10.TabIndex = 78
        Me.Label10.Text = "Date Paid:"
        '
        'pnlInvAmount
        '
        Me.pnlInvAmount.Controls.Add(Me.lblInvoiceAmount)
        Me.pnlInvAmount.Controls.Add(Me.Label19)
        Me.pnlInvAmount.Location = New System.Drawing.Point(3, 3)
        Me.pnlInvAmount.Name = "pnlInvAmount"
        Me.pnlInvAmount.Size = New System.Drawing.Size(195, 28)
        Me.pnlInvAmount.TabIndex = 74
        '
        'lblInvoiceAmount
        '
        Me.lblInvoiceAmount.AutoSize = True
        Me.lblInvoiceAmount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvoiceAmount.ForeColor = System.Drawing.Color.Blue
        Me.lblInvoiceAmount.Location = New System.Drawing.Point(101, 6)
        Me.lblInvoiceAmount.Name = "lblInvoiceAmount"
        Me.lblInvoiceAmount.Size = New System.Drawing.Size(14, 15)
        Me.lblInvoiceAmount.TabIndex = 73
        Me.lblInvoiceAmount.Text = "0"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(3, 6)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(83, 14)
        Me.Label19.TabIndex = 73
        Me.Label19.Text = "Invoice Amount:"
        '
        'pnlAmountpaid
        '
        Me.pnlAmountpaid.Controls.Add(Me.lblAmountPaid)
        Me.pnlAmountpaid.Controls.Add(Me.Label4)
        Me.pnlAmountpaid.Location = New System.Drawing.Point(5, 63)
        Me.pnlAmountpaid.Name = "pnlAmountpaid"
        Me.pnlAmountpaid.Size = New System.Drawing.Size(260, 28)
        Me.pnlAmountpaid.TabIndex = 74
        Me.pnlAmountpaid.Visible = False
        '
        'lblAmountPaid
        '
        Me.lblAmountPaid.AutoSize = True
        Me.lblAmountPaid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmountPaid.ForeColor = System.Drawing.Color.Blue
        Me.lblAmountPaid.Location = New System.Drawing.Point(83, 6)
        Me.lblAmountPaid.Name = "lblAmountPaid"
        Me.lblAmountPaid.Size = New System.Drawing.Size(14, 15)
        Me.lblAmountPaid.TabIndex = 73
        Me.lblAmountPaid.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 14)
        Me.Label4.TabIndex = 73
        Me.Label4.Text = "Amount Paid:"
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Enabled = False
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.ImageIndex = 1
        Me.btnAdd.ImageList = Me.ImageList1
        Me.btnAdd.Location = New System.Drawing.Point(124, 349)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(209, 27)
        Me.btnAdd.TabIndex = 7
        Me.btnAdd.Text = "&Save Payment"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "File.ico")
        Me.ImageList1.Images.SetKeyName(1, "Yes.ico")
        '
        'lblPaymentNotes
        '
        Me.lblPaymentNotes.AutoSize = True
        Me.lblPaymentNotes.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaymentNotes.Location = New System.Drawing.Point(12, 305)
        Me.lblPaymentNotes.Name = "lblPaymentNotes"
        Me.lblPaymentNotes.Size = New System.Drawing.Size(93, 14)
        Me.lblPaymentNotes.TabIndex = 5
        Me.lblPaymentNotes.Text = "Payment Notes:"
        '
        'pnlChange
        '
        Me.pnlChange.Controls.Add(Me.txtChange)
        Me.pnlChange.Controls.Add(Me.Label8)
        Me.pnlChange.Location = New System.Drawing.Point(3, 347)
        Me.pnlChange.Name = "pnlChange"
        Me.pnlChange.Size = New System.Drawing.Size(119, 30)
        Me.pnlChange.TabIndex = 77
        Me.pnlChange.Visible = False
        '
        'txtChange
        '
        Me.txtChange.BackColor = System.Drawing.Color.White
        Me.txtChange.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChange.Location = New System.Drawing.Point(65, 2)
        Me.txtChange.Name = "txtChange"
        Me.txtChange.ReadOnly = True
        Me.txtChange.Size = New System.Drawing.Size(51, 21)
        Me.txtChange.TabIndex = 75
        Me.txtChange.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(4, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 16)
        Me.Label8.TabIndex = 76
        Me.Label8.Text = "Change:"
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.Controls.Add(Me.cboCreditAccount)
        Me.Panel3.Controls.Add(Me.lblAccountDep)
        Me.Panel3.Location = New System.Drawing.Point(6, 533)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(625, 30)
        Me.Panel3.TabIndex = 93
        '
        'cboCreditAccount
        '
        Me.cboCreditAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCreditAccount.FormattingEnabled = True
        Me.cboCreditAccount.Location = New System.Drawing.Point(108, 3)
        Me.cboCreditAccount.Name = "cboCreditAccount"
        Me.cboCreditAccount.Size = New System.Drawing.Size(483, 21)
        Me.cboCreditAccount.Sorted = True
        Me.cboCreditAccount.TabIndex = 93
        '
        'lblAccountDep
        '
        Me.lblAccountDep.Location = New System.Drawing.Point(5, 3)
        Me.lblAccountDep.Name = "lblAccountDep"
        Me.lblAccountDep.Size = New System.Drawing.Size(93, 19)
        Me.lblAccountDep.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccountDep.TabIndex = 92
        Me.lblAccountDep.Values.Text = "Account (Cr):"
        '
        'pnlClientname
        '
        Me.pnlClientname.Controls.Add(Me.txtClientName)
        Me.pnlClientname.Location = New System.Drawing.Point(276, 80)
        Me.pnlClientname.Name = "pnlClientname"
        Me.pnlClientname.Size = New System.Drawing.Size(350, 34)
        Me.pnlClientname.TabIndex = 77
        Me.pnlClientname.Visible = False
        '
        'txtClientName
        '
        Me.txtClientName.BackColor = System.Drawing.Color.White
        Me.txtClientName.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClientName.ForeColor = System.Drawing.Color.Red
        Me.txtClientName.Location = New System.Drawing.Point(3, 5)
        Me.txtClientName.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.txtClientName.Multiline = True
        Me.txtClientName.Name = "txtClientName"
        Me.txtClientName.ReadOnly = True
        Me.txtClientName.Size = New System.Drawing.Size(342, 25)
        Me.txtClientName.TabIndex = 76
        Me.txtClientName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblClientNo
        '
        Me.lblClientNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblClientNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClientNo.ForeColor = System.Drawing.Color.Red
        Me.lblClientNo.Location = New System.Drawing.Point(471, 530)
        Me.lblClientNo.Name = "lblClientNo"
        Me.lblClientNo.Size = New System.Drawing.Size(87, 14)
        Me.lblClientNo.TabIndex = 73
        '
        'pnlWitholdingTax
        '
        Me.pnlWitholdingTax.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlWitholdingTax.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pnlWitholdingTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlWitholdingTax.Controls.Add(Me.cboWitholdingTaxAccount)
        Me.pnlWitholdingTax.Controls.Add(Me.KryptonLabel7)
        Me.pnlWitholdingTax.Controls.Add(Me.txtWHTAmount)
        Me.pnlWitholdingTax.Controls.Add(Me.chkbxWithholdingInvoices)
        Me.pnlWitholdingTax.Controls.Add(Me.lblWHTAmount)
        Me.pnlWitholdingTax.Controls.Add(Me.Label1)
        Me.pnlWitholdingTax.Controls.Add(Me.lnkWithholdingTax)
        Me.pnlWitholdingTax.Location = New System.Drawing.Point(8, 469)
        Me.pnlWitholdingTax.Name = "pnlWitholdingTax"
        Me.pnlWitholdingTax.Size = New System.Drawing.Size(529, 77)
        Me.pnlWitholdingTax.TabIndex = 92
        '
        'cboWitholdingTaxAccount
        '
        Me.cboWitholdingTaxAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWitholdingTaxAccount.FormattingEnabled = True
        Me.cboWitholdingTaxAccount.Location = New System.Drawing.Point(123, 34)
        Me.cboWitholdingTaxAccount.Name = "cboWitholdingTaxAccount"
        Me.cboWitholdingTaxAccount.Size = New System.Drawing.Size(399, 21)
        Me.cboWitholdingTaxAccount.Sorted = True
        Me.cboWitholdingTaxAccount.TabIndex = 99
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(6, 34)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(103, 20)
        Me.KryptonLabel7.TabIndex = 98
        Me.KryptonLabel7.Values.Text = "Withholding Acc:"
        '
        'txtWHTAmount
        '
        Me.txtWHTAmount.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWHTAmount.ForeColor = System.Drawing.Color.Red
        Me.txtWHTAmount.Location = New System.Drawing.Point(216, 4)
        Me.txtWHTAmount.Masked = MaskedTextBox.Mask.Price
        Me.txtWHTAmount.Name = "txtWHTAmount"
        Me.txtWHTAmount.Size = New System.Drawing.Size(150, 26)
        Me.txtWHTAmount.TabIndex = 97
        '
        'chkbxWithholdingInvoices
        '
        Me.chkbxWithholdingInvoices.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternateControl
        Me.chkbxWithholdingInvoices.Location = New System.Drawing.Point(4, 4)
        Me.chkbxWithholdingInvoices.Name = "chkbxWithholdingInvoices"
        Me.chkbxWithholdingInvoices.Size = New System.Drawing.Size(133, 20)
        Me.chkbxWithholdingInvoices.TabIndex = 96
        Me.chkbxWithholdingInvoices.Text = "Select WHT Invoices"
        Me.chkbxWithholdingInvoices.Values.Text = "Select WHT Invoices"
        Me.chkbxWithholdingInvoices.Visible = False
        '
        'lblWHTAmount
        '
        Me.lblWHTAmount.AutoSize = True
        Me.lblWHTAmount.Location = New System.Drawing.Point(333, 60)
        Me.lblWHTAmount.Name = "lblWHTAmount"
        Me.lblWHTAmount.Size = New System.Drawing.Size(13, 14)
        Me.lblWHTAmount.TabIndex = 94
        Me.lblWHTAmount.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(143, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 14)
        Me.Label1.TabIndex = 95
        Me.Label1.Text = "WHT Amount:"
        '
        'lnkWithholdingTax
        '
        Me.lnkWithholdingTax.AutoSize = True
        Me.lnkWithholdingTax.Enabled = False
        Me.lnkWithholdingTax.Location = New System.Drawing.Point(215, 58)
        Me.lnkWithholdingTax.Name = "lnkWithholdingTax"
        Me.lnkWithholdingTax.Size = New System.Drawing.Size(110, 14)
        Me.lnkWithholdingTax.TabIndex = 93
        Me.lnkWithholdingTax.TabStop = True
        Me.lnkWithholdingTax.Text = "Apply WithholdingTax"
        '
        'pnlDebitNote
        '
        Me.pnlDebitNote.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlDebitNote.Controls.Add(Me.lvDebitNotes)
        Me.pnlDebitNote.Controls.Add(Me.chkbxHideDB)
        Me.pnlDebitNote.Location = New System.Drawing.Point(406, 496)
        Me.pnlDebitNote.Name = "pnlDebitNote"
        Me.pnlDebitNote.Size = New System.Drawing.Size(128, 46)
        Me.pnlDebitNote.TabIndex = 82
        Me.pnlDebitNote.Visible = False
        '
        'lvDebitNotes
        '
        Me.lvDebitNotes.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader19})
        Me.lvDebitNotes.FullRowSelect = True
        Me.lvDebitNotes.GridLines = True
        Me.lvDebitNotes.HideSelection = False
        Me.lvDebitNotes.Location = New System.Drawing.Point(6, 8)
        Me.lvDebitNotes.Name = "lvDebitNotes"
        Me.lvDebitNotes.Size = New System.Drawing.Size(122, 38)
        Me.lvDebitNotes.TabIndex = 0
        Me.lvDebitNotes.UseCompatibleStateImageBehavior = False
        Me.lvDebitNotes.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "Deb. #"
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "Amount"
        Me.ColumnHeader17.Width = 104
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "Amt Paid"
        Me.ColumnHeader18.Width = 113
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "Amt Due"
        Me.ColumnHeader19.Width = 110
        '
        'chkbxHideDB
        '
        Me.chkbxHideDB.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternateControl
        Me.chkbxHideDB.Location = New System.Drawing.Point(4, 62)
        Me.chkbxHideDB.Name = "chkbxHideDB"
        Me.chkbxHideDB.Size = New System.Drawing.Size(49, 20)
        Me.chkbxHideDB.TabIndex = 1
        Me.chkbxHideDB.Text = "Hide"
        Me.chkbxHideDB.Values.Text = "Hide"
        '
        'chkbxAccount
        '
        Me.chkbxAccount.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternateControl
        Me.chkbxAccount.Location = New System.Drawing.Point(5, 7)
        Me.chkbxAccount.Name = "chkbxAccount"
        Me.chkbxAccount.Size = New System.Drawing.Size(59, 16)
        Me.chkbxAccount.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkbxAccount.TabIndex = 78
        Me.chkbxAccount.Text = "On A/c"
        Me.chkbxAccount.Values.Text = "On A/c"
        Me.chkbxAccount.Visible = False
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(211, 561)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(319, 21)
        Me.cboClient.TabIndex = 7
        Me.cboClient.Visible = False
        '
        'lblCboClientName
        '
        Me.lblCboClientName.AutoSize = True
        Me.lblCboClientName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCboClientName.Location = New System.Drawing.Point(117, 563)
        Me.lblCboClientName.Name = "lblCboClientName"
        Me.lblCboClientName.Size = New System.Drawing.Size(88, 15)
        Me.lblCboClientName.TabIndex = 6
        Me.lblCboClientName.Text = "Choose Client:"
        Me.lblCboClientName.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.lblInvoiceNo)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.lblPayId)
        Me.Panel1.Controls.Add(Me.lblOHseID)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.lblClientId)
        Me.Panel1.Location = New System.Drawing.Point(12, 439)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(48, 26)
        Me.Panel1.TabIndex = 74
        Me.Panel1.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(3, 7)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(22, 14)
        Me.Label11.TabIndex = 72
        Me.Label11.Text = "HId"
        '
        'lblInvoiceNo
        '
        Me.lblInvoiceNo.AutoSize = True
        Me.lblInvoiceNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvoiceNo.ForeColor = System.Drawing.Color.Blue
        Me.lblInvoiceNo.Location = New System.Drawing.Point(224, 30)
        Me.lblInvoiceNo.Name = "lblInvoiceNo"
        Me.lblInvoiceNo.Size = New System.Drawing.Size(62, 15)
        Me.lblInvoiceNo.TabIndex = 8
        Me.lblInvoiceNo.Text = "InvoiceNo"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(181, 31)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 14)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Inv No:"
        '
        'lblPayId
        '
        Me.lblPayId.AutoSize = True
        Me.lblPayId.Location = New System.Drawing.Point(304, 31)
        Me.lblPayId.Name = "lblPayId"
        Me.lblPayId.Size = New System.Drawing.Size(33, 14)
        Me.lblPayId.TabIndex = 72
        Me.lblPayId.Text = "PayId"
        Me.lblPayId.Visible = False
        '
        'lblOHseID
        '
        Me.lblOHseID.AutoSize = True
        Me.lblOHseID.Location = New System.Drawing.Point(25, 7)
        Me.lblOHseID.Name = "lblOHseID"
        Me.lblOHseID.Size = New System.Drawing.Size(13, 14)
        Me.lblOHseID.TabIndex = 72
        Me.lblOHseID.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(117, 13)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 14)
        Me.Label12.TabIndex = 72
        Me.Label12.Text = "clientid"
        '
        'lblClientId
        '
        Me.lblClientId.AutoSize = True
        Me.lblClientId.Location = New System.Drawing.Point(117, 32)
        Me.lblClientId.Name = "lblClientId"
        Me.lblClientId.Size = New System.Drawing.Size(40, 14)
        Me.lblClientId.TabIndex = 72
        Me.lblClientId.Text = "clientid"
        '
        'lblID
        '
        Me.lblID.AutoSize = True
        Me.lblID.Location = New System.Drawing.Point(18, 345)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(13, 14)
        Me.lblID.TabIndex = 72
        Me.lblID.Text = "0"
        Me.lblID.Visible = False
        '
        'btnReceipt
        '
        Me.btnReceipt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnReceipt.BackColor = System.Drawing.Color.Transparent
        Me.btnReceipt.Enabled = False
        Me.btnReceipt.Image = CType(resources.GetObject("btnReceipt.Image"), System.Drawing.Image)
        Me.btnReceipt.ImageIndex = 0
        Me.btnReceipt.ImageList = Me.ImageList1
        Me.btnReceipt.Location = New System.Drawing.Point(362, 396)
        Me.btnReceipt.Name = "btnReceipt"
        Me.btnReceipt.Size = New System.Drawing.Size(58, 51)
        Me.btnReceipt.TabIndex = 70
        Me.btnReceipt.Text = "&Receipt"
        Me.btnReceipt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnReceipt.UseVisualStyleBackColor = True
        Me.btnReceipt.Visible = False
        '
        'grpInvoiceList
        '
        Me.grpInvoiceList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpInvoiceList.Controls.Add(Me.pnlWitholdingTax)
        Me.grpInvoiceList.Controls.Add(Me.lvInvSummary)
        Me.grpInvoiceList.Controls.Add(Me.Panel2)
        Me.grpInvoiceList.Controls.Add(Me.pnlInvoices)
        Me.grpInvoiceList.Controls.Add(Me.pnlDebitNote)
        Me.grpInvoiceList.Controls.Add(Me.pnlACTotDepsNBal)
        Me.grpInvoiceList.Controls.Add(Me.lblInvoiceDiscount)
        Me.grpInvoiceList.Controls.Add(Me.Label23)
        Me.grpInvoiceList.Controls.Add(Me.lnkCustomerCredits)
        Me.grpInvoiceList.Controls.Add(Me.pnlPrevoiuscredits)
        Me.grpInvoiceList.Controls.Add(Me.lblID)
        Me.grpInvoiceList.Controls.Add(Me.Panel1)
        Me.grpInvoiceList.Controls.Add(Me.Label16)
        Me.grpInvoiceList.Controls.Add(Me.lblCredits)
        Me.grpInvoiceList.Controls.Add(Me.btnReceipt)
        Me.grpInvoiceList.ForeColor = System.Drawing.Color.Blue
        Me.grpInvoiceList.Location = New System.Drawing.Point(641, 6)
        Me.grpInvoiceList.Name = "grpInvoiceList"
        Me.grpInvoiceList.Padding = New System.Windows.Forms.Padding(6, 17, 6, 6)
        Me.grpInvoiceList.Size = New System.Drawing.Size(549, 551)
        Me.grpInvoiceList.TabIndex = 71
        '
        'lvInvSummary
        '
        Me.lvInvSummary.AllColumns.Add(Me.OlvColumn12)
        Me.lvInvSummary.AllColumns.Add(Me.OlvColumn15)
        Me.lvInvSummary.AllColumns.Add(Me.OlvColumn16)
        Me.lvInvSummary.AllColumns.Add(Me.OlvColumn17)
        Me.lvInvSummary.AllColumns.Add(Me.OlvColumn18)
        Me.lvInvSummary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvInvSummary.CellEditUseWholeCell = False
        Me.lvInvSummary.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn12, Me.OlvColumn15, Me.OlvColumn16, Me.OlvColumn17, Me.OlvColumn18})
        Me.lvInvSummary.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvInvSummary.FullRowSelect = True
        Me.lvInvSummary.GridLines = True
        Me.lvInvSummary.HideSelection = False
        Me.lvInvSummary.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvInvSummary.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvInvSummary.Location = New System.Drawing.Point(8, 308)
        Me.lvInvSummary.Name = "lvInvSummary"
        Me.lvInvSummary.ShowGroups = False
        Me.lvInvSummary.Size = New System.Drawing.Size(540, 82)
        Me.lvInvSummary.TabIndex = 82
        Me.lvInvSummary.UseCompatibleStateImageBehavior = False
        Me.lvInvSummary.View = System.Windows.Forms.View.Details
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "Currency.currencysymbol"
        Me.OlvColumn12.Text = "Currency"
        '
        'OlvColumn15
        '
        Me.OlvColumn15.AspectName = "invoiceamount"
        Me.OlvColumn15.Text = "Total Inv. Amt"
        Me.OlvColumn15.Width = 89
        '
        'OlvColumn16
        '
        Me.OlvColumn16.AspectName = "amoundue"
        Me.OlvColumn16.Text = "Total Amount Due"
        Me.OlvColumn16.Width = 109
        '
        'OlvColumn17
        '
        Me.OlvColumn17.AspectName = "totalamountpaid"
        Me.OlvColumn17.Text = "Total Amount Paid"
        Me.OlvColumn17.Width = 100
        '
        'OlvColumn18
        '
        Me.OlvColumn18.AspectName = "Discount"
        Me.OlvColumn18.Text = "Total Discount"
        Me.OlvColumn18.Width = 116
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.lblTotalInvDue)
        Me.Panel2.Controls.Add(Me.txtNotes)
        Me.Panel2.Controls.Add(Me.lblTotalDiscount)
        Me.Panel2.Controls.Add(Me.lblInvoiceID)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.lblTotalDue)
        Me.Panel2.Controls.Add(Me.lblMessage)
        Me.Panel2.Location = New System.Drawing.Point(8, 242)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(536, 63)
        Me.Panel2.TabIndex = 75
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(159, 5)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(75, 14)
        Me.Label20.TabIndex = 76
        Me.Label20.Text = "Total Invoices:"
        '
        'lblTotalInvDue
        '
        Me.lblTotalInvDue.AutoSize = True
        Me.lblTotalInvDue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalInvDue.Location = New System.Drawing.Point(240, 43)
        Me.lblTotalInvDue.Name = "lblTotalInvDue"
        Me.lblTotalInvDue.Size = New System.Drawing.Size(15, 16)
        Me.lblTotalInvDue.TabIndex = 79
        Me.lblTotalInvDue.Text = "0"
        '
        'txtNotes
        '
        Me.txtNotes.BackColor = System.Drawing.Color.White
        Me.txtNotes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNotes.Location = New System.Drawing.Point(3, 23)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ReadOnly = True
        Me.txtNotes.Size = New System.Drawing.Size(131, 36)
        Me.txtNotes.TabIndex = 74
        '
        'lblTotalDiscount
        '
        Me.lblTotalDiscount.AutoSize = True
        Me.lblTotalDiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalDiscount.Location = New System.Drawing.Point(241, 22)
        Me.lblTotalDiscount.Name = "lblTotalDiscount"
        Me.lblTotalDiscount.Size = New System.Drawing.Size(15, 16)
        Me.lblTotalDiscount.TabIndex = 80
        Me.lblTotalDiscount.Text = "0"
        '
        'lblInvoiceID
        '
        Me.lblInvoiceID.AutoSize = True
        Me.lblInvoiceID.Location = New System.Drawing.Point(118, 48)
        Me.lblInvoiceID.Name = "lblInvoiceID"
        Me.lblInvoiceID.Size = New System.Drawing.Size(13, 14)
        Me.lblInvoiceID.TabIndex = 72
        Me.lblInvoiceID.Text = "0"
        Me.lblInvoiceID.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(140, 45)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(93, 14)
        Me.Label24.TabIndex = 77
        Me.Label24.Text = "Total Amount Due:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(53, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(59, 14)
        Me.Label14.TabIndex = 72
        Me.Label14.Text = "lblInvoiceId"
        Me.Label14.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(159, 25)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(77, 14)
        Me.Label25.TabIndex = 78
        Me.Label25.Text = "Total Discount:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(6, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(44, 14)
        Me.Label13.TabIndex = 75
        Me.Label13.Text = "NOTES:"
        '
        'lblTotalDue
        '
        Me.lblTotalDue.AutoSize = True
        Me.lblTotalDue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalDue.Location = New System.Drawing.Point(240, 3)
        Me.lblTotalDue.Name = "lblTotalDue"
        Me.lblTotalDue.Size = New System.Drawing.Size(15, 16)
        Me.lblTotalDue.TabIndex = 76
        Me.lblTotalDue.Text = "0"
        '
        'lblMessage
        '
        Me.lblMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblMessage.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(23, 101)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(129, 20)
        Me.lblMessage.TabIndex = 73
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pnlInvoices
        '
        Me.pnlInvoices.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlInvoices.Controls.Add(Me.dtpInvoiceDate)
        Me.pnlInvoices.Controls.Add(Me.chkbxSelectInvoices)
        Me.pnlInvoices.Controls.Add(Me.lvInvoiceList)
        Me.pnlInvoices.Controls.Add(Me.chkbxAccount)
        Me.pnlInvoices.Location = New System.Drawing.Point(8, 3)
        Me.pnlInvoices.Name = "pnlInvoices"
        Me.pnlInvoices.Size = New System.Drawing.Size(536, 230)
        Me.pnlInvoices.TabIndex = 81
        '
        'dtpInvoiceDate
        '
        Me.dtpInvoiceDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpInvoiceDate.CustomFormat = "yyyy"
        Me.dtpInvoiceDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpInvoiceDate.Location = New System.Drawing.Point(424, 5)
        Me.dtpInvoiceDate.Name = "dtpInvoiceDate"
        Me.dtpInvoiceDate.Size = New System.Drawing.Size(73, 20)
        Me.dtpInvoiceDate.TabIndex = 79
        '
        'chkbxSelectInvoices
        '
        Me.chkbxSelectInvoices.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternateControl
        Me.chkbxSelectInvoices.Location = New System.Drawing.Point(117, 3)
        Me.chkbxSelectInvoices.Name = "chkbxSelectInvoices"
        Me.chkbxSelectInvoices.Size = New System.Drawing.Size(103, 20)
        Me.chkbxSelectInvoices.TabIndex = 75
        Me.chkbxSelectInvoices.Text = "Select Invoices"
        Me.chkbxSelectInvoices.Values.Text = "Select Invoices"
        Me.chkbxSelectInvoices.Visible = False
        '
        'lvInvoiceList
        '
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn11)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn2)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn3)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn4)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn5)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn6)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn7)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn8)
        Me.lvInvoiceList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvInvoiceList.CellEditUseWholeCell = False
        Me.lvInvoiceList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn11, Me.OlvColumn2, Me.OlvColumn3, Me.OlvColumn4, Me.OlvColumn5, Me.OlvColumn6, Me.OlvColumn7, Me.OlvColumn8})
        Me.lvInvoiceList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvInvoiceList.FullRowSelect = True
        Me.lvInvoiceList.GridLines = True
        Me.lvInvoiceList.HideSelection = False
        Me.lvInvoiceList.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvInvoiceList.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvInvoiceList.Location = New System.Drawing.Point(3, 31)
        Me.lvInvoiceList.MultiSelect = False
        Me.lvInvoiceList.Name = "lvInvoiceList"
        Me.lvInvoiceList.Size = New System.Drawing.Size(530, 192)
        Me.lvInvoiceList.TabIndex = 74
        Me.lvInvoiceList.UseCompatibleStateImageBehavior = False
        Me.lvInvoiceList.View = System.Windows.Forms.View.Details
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "Currency.currencysymbol"
        Me.OlvColumn11.Text = "Currency"
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "invoicenumber"
        Me.OlvColumn2.Text = "Invoice number"
        Me.OlvColumn2.Width = 100
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "norrarix.billoflading"
        Me.OlvColumn3.Text = "BL"
        Me.OlvColumn3.Width = 80
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "invoiceamount"
        Me.OlvColumn4.Text = "Inv. Amt"
        Me.OlvColumn4.Width = 89
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "amoundue"
        Me.OlvColumn5.Text = "Amount Due"
        Me.OlvColumn5.Width = 89
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "totalamountpaid"
        Me.OlvColumn6.Text = "Amount Paid"
        Me.OlvColumn6.Width = 100
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "wht"
        Me.OlvColumn7.Text = "WHTax"
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "invoicedate"
        Me.OlvColumn8.AspectToStringFormat = "{0:dd . MM. yyyy}"
        Me.OlvColumn8.Text = "Inv Date"
        Me.OlvColumn8.Width = 99
        '
        'pnlACTotDepsNBal
        '
        Me.pnlACTotDepsNBal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlACTotDepsNBal.Controls.Add(Me.KryptonLabel4)
        Me.pnlACTotDepsNBal.Controls.Add(Me.lblDeposits)
        Me.pnlACTotDepsNBal.Controls.Add(Me.lblCurBal)
        Me.pnlACTotDepsNBal.Controls.Add(Me.KryptonLabel2)
        Me.pnlACTotDepsNBal.Location = New System.Drawing.Point(402, 397)
        Me.pnlACTotDepsNBal.Name = "pnlACTotDepsNBal"
        Me.pnlACTotDepsNBal.Size = New System.Drawing.Size(135, 69)
        Me.pnlACTotDepsNBal.TabIndex = 79
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(4, 2)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(90, 20)
        Me.KryptonLabel4.TabIndex = 0
        Me.KryptonLabel4.Values.Text = "Curr. Deposits:"
        '
        'lblDeposits
        '
        Me.lblDeposits.Location = New System.Drawing.Point(9, 20)
        Me.lblDeposits.Name = "lblDeposits"
        Me.lblDeposits.Size = New System.Drawing.Size(17, 20)
        Me.lblDeposits.TabIndex = 0
        Me.lblDeposits.Values.Text = "0"
        '
        'lblCurBal
        '
        Me.lblCurBal.Location = New System.Drawing.Point(10, 57)
        Me.lblCurBal.Name = "lblCurBal"
        Me.lblCurBal.Size = New System.Drawing.Size(16, 16)
        Me.lblCurBal.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblCurBal.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurBal.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurBal.TabIndex = 0
        Me.lblCurBal.Values.Text = "0"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(4, 39)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(82, 16)
        Me.KryptonLabel2.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 0
        Me.KryptonLabel2.Values.Text = "Curr. Balance:"
        '
        'lblInvoiceDiscount
        '
        Me.lblInvoiceDiscount.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblInvoiceDiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvoiceDiscount.Location = New System.Drawing.Point(175, 440)
        Me.lblInvoiceDiscount.Name = "lblInvoiceDiscount"
        Me.lblInvoiceDiscount.Size = New System.Drawing.Size(103, 15)
        Me.lblInvoiceDiscount.TabIndex = 78
        Me.lblInvoiceDiscount.Text = "0"
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(59, 440)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(103, 15)
        Me.Label23.TabIndex = 77
        Me.Label23.Text = "Invoice Discount:"
        '
        'lnkCustomerCredits
        '
        Me.lnkCustomerCredits.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkCustomerCredits.AutoSize = True
        Me.lnkCustomerCredits.Location = New System.Drawing.Point(429, 418)
        Me.lnkCustomerCredits.Name = "lnkCustomerCredits"
        Me.lnkCustomerCredits.Size = New System.Drawing.Size(90, 14)
        Me.lnkCustomerCredits.TabIndex = 76
        Me.lnkCustomerCredits.TabStop = True
        Me.lnkCustomerCredits.Text = "Customer Credits"
        Me.lnkCustomerCredits.Visible = False
        '
        'pnlPrevoiuscredits
        '
        Me.pnlPrevoiuscredits.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlPrevoiuscredits.Controls.Add(Me.Label18)
        Me.pnlPrevoiuscredits.Controls.Add(Me.lblPreviouscredit)
        Me.pnlPrevoiuscredits.Location = New System.Drawing.Point(10, 414)
        Me.pnlPrevoiuscredits.Name = "pnlPrevoiuscredits"
        Me.pnlPrevoiuscredits.Size = New System.Drawing.Size(253, 22)
        Me.pnlPrevoiuscredits.TabIndex = 75
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(3, 6)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(149, 14)
        Me.Label18.TabIndex = 73
        Me.Label18.Text = "Client's previous deposit:"
        '
        'lblPreviouscredit
        '
        Me.lblPreviouscredit.AutoSize = True
        Me.lblPreviouscredit.Location = New System.Drawing.Point(159, 6)
        Me.lblPreviouscredit.Name = "lblPreviouscredit"
        Me.lblPreviouscredit.Size = New System.Drawing.Size(13, 14)
        Me.lblPreviouscredit.TabIndex = 73
        Me.lblPreviouscredit.Text = "0"
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(13, 397)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(147, 14)
        Me.Label16.TabIndex = 73
        Me.Label16.Text = "Client's available deposit:"
        '
        'lblCredits
        '
        Me.lblCredits.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblCredits.AutoSize = True
        Me.lblCredits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCredits.ForeColor = System.Drawing.Color.Red
        Me.lblCredits.Location = New System.Drawing.Point(175, 397)
        Me.lblCredits.Name = "lblCredits"
        Me.lblCredits.Size = New System.Drawing.Size(13, 14)
        Me.lblCredits.TabIndex = 73
        Me.lblCredits.Text = "0"
        '
        'lvInvoices
        '
        Me.lvInvoices.BackColor = System.Drawing.Color.White
        Me.lvInvoices.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader9, Me.ColumnHeader11, Me.ColumnHeader10})
        Me.lvInvoices.FullRowSelect = True
        Me.lvInvoices.GridLines = True
        Me.lvInvoices.HideSelection = False
        Me.lvInvoices.Location = New System.Drawing.Point(171, 600)
        Me.lvInvoices.MultiSelect = False
        Me.lvInvoices.Name = "lvInvoices"
        Me.lvInvoices.Size = New System.Drawing.Size(485, 46)
        Me.lvInvoices.TabIndex = 73
        Me.lvInvoices.UseCompatibleStateImageBehavior = False
        Me.lvInvoices.View = System.Windows.Forms.View.Details
        Me.lvInvoices.Visible = False
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Invoice Number"
        Me.ColumnHeader4.Width = 96
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "House B/L"
        Me.ColumnHeader6.Width = 78
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Invoice Amount"
        Me.ColumnHeader7.Width = 103
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Amount Due"
        Me.ColumnHeader9.Width = 81
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Total Paid"
        Me.ColumnHeader11.Width = 69
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Invoice Date"
        Me.ColumnHeader10.Width = 104
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.ForeColor = System.Drawing.Color.Green
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "Invoice Details"
        '
        'AcceptPayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1191, 561)
        Me.Controls.Add(Me.lvInvoices)
        Me.Controls.Add(Me.grpInvoiceList)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.cboClient)
        Me.Controls.Add(Me.lblCboClientName)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimizeBox = False
        Me.Name = "AcceptPayment"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Receive Client Payment"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.lvClients, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHouseBL.ResumeLayout(False)
        Me.pnlHouseBL.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.pnlCheque.ResumeLayout(False)
        Me.pnlCheque.PerformLayout()
        Me.pnlPaymode.ResumeLayout(False)
        Me.pnlPaymode.PerformLayout()
        Me.pnlCashInHand.ResumeLayout(False)
        Me.pnlCashInHand.PerformLayout()
        Me.pnlAmtToPay.ResumeLayout(False)
        Me.pnlAmtToPay.PerformLayout()
        Me.pnlHouseNotFound.ResumeLayout(False)
        Me.pnlHouseNotFound.PerformLayout()
        Me.pnlAmountDue.ResumeLayout(False)
        Me.pnlAmountDue.PerformLayout()
        Me.pnlInvAmount.ResumeLayout(False)
        Me.pnlInvAmount.PerformLayout()
        Me.pnlAmountpaid.ResumeLayout(False)
        Me.pnlAmountpaid.PerformLayout()
        Me.pnlChange.ResumeLayout(False)
        Me.pnlChange.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.pnlClientname.ResumeLayout(False)
        Me.pnlClientname.PerformLayout()
        Me.pnlWitholdingTax.ResumeLayout(False)
        Me.pnlWitholdingTax.PerformLayout()
        Me.pnlDebitNote.ResumeLayout(False)
        Me.pnlDebitNote.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.grpInvoiceList, System.Windows.Forms.Control).ResumeLayout(False)
        CType(Me.grpInvoiceList, System.Windows.Forms.Control).PerformLayout()
        CType(Me.lvInvSummary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnlInvoices.ResumeLayout(False)
        Me.pnlInvoices.PerformLayout()
        CType(Me.lvInvoiceList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlACTotDepsNBal.ResumeLayout(False)
        Me.pnlACTotDepsNBal.PerformLayout()
        Me.pnlPrevoiuscredits.ResumeLayout(False)
        Me.pnlPrevoiuscredits.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
