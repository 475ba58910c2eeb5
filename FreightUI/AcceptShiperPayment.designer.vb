Partial Class AcceptShiperPayment
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AcceptShiperPayment))
        Me.lblTotalInvDue = New System.Windows.Forms.Label()
        Me.lblTotalDiscount = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pnlContainerNo = New System.Windows.Forms.Panel()
        Me.txtMasterBillofLading = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.chkboxDeposit = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.pnlCurAmtToPay = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblCurAmtSymbol = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblCurAmtToPay = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtPayNotes = New System.Windows.Forms.TextBox()
        Me.pnlCashSave = New System.Windows.Forms.Panel()
        Me.cboBank = New Stimulsoft.Controls.StiComboBox()
        Me.rbCashInHand = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.rbPettyCash = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.rbBank = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.pnlIntoBank = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboBankInto = New Stimulsoft.Controls.StiComboBox()
        Me.pnlAmtToPay = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblAmountDue = New System.Windows.Forms.Label()
        Me.lblPayMode = New System.Windows.Forms.Label()
        Me.pnlHouseNotFound = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblAmtPaid = New System.Windows.Forms.Label()
        Me.pnlAmountDue = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblOldAmountdue = New System.Windows.Forms.Label()
        Me.dtpDatePaid = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblInvoiceAmount = New System.Windows.Forms.Label()
        Me.pnlAmountpaid = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblAmountPaid = New System.Windows.Forms.Label()
        Me.pnlCheque = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtBank = New MaskedTextBox.MaskedTextBox()
        Me.txtChequeNumber = New MaskedTextBox.MaskedTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtAmountPaid = New MaskedTextBox.MaskedTextBox()
        Me.cboPayMode = New Stimulsoft.Controls.StiComboBox()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.pnlChange = New System.Windows.Forms.Panel()
        Me.txtChange = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblCboClientName = New System.Windows.Forms.Label()
        Me.pnlshippername = New System.Windows.Forms.Panel()
        Me.txtShipperName = New System.Windows.Forms.TextBox()
        Me.cboShipper = New Stimulsoft.Controls.StiComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblTotalDue = New System.Windows.Forms.Label()
        Me.lblTotInvText = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblInvoiceID = New System.Windows.Forms.Label()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.lvInvoices = New System.Windows.Forms.ListView()
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.tpOpenInvoice = New Janus.Windows.UI.Tab.UITabPage()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblInvoiceDiscount = New System.Windows.Forms.Label()
        Me.StiGroupBox1 = New Stimulsoft.Controls.StiGroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lnkCustomerCredits = New System.Windows.Forms.LinkLabel()
        Me.pnlPrevoiuscredits = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblPreviouscredit = New System.Windows.Forms.Label()
        Me.lblID = New System.Windows.Forms.Label()
        Me.UiTab1 = New Janus.Windows.UI.Tab.UITab()
        Me.tpPreviousPayments = New Janus.Windows.UI.Tab.UITabPage()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.tpPreviousDeposits = New Janus.Windows.UI.Tab.UITabPage()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lvCreditpayments = New System.Windows.Forms.ListView()
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblInvoiceNo = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblPayId = New System.Windows.Forms.Label()
        Me.lblOHseID = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblClientId = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblCredits = New System.Windows.Forms.Label()
        Me.btnReceipt = New Stimulsoft.Controls.StiButton()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.txtCurrencyAmount = New MaskedTextBox.MaskedTextBox()
        Me.lblCurrencyName = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblEnterCurAmount = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblRate = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlCurrency = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.cboShippers = New Stimulsoft.Controls.StiComboBox()
        Me.GroupBox1.SuspendLayout()
        Me.pnlContainerNo.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        CType(Me.pnlCurAmtToPay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCurAmtToPay.SuspendLayout()
        Me.pnlCashSave.SuspendLayout()
        Me.pnlIntoBank.SuspendLayout()
        Me.pnlAmtToPay.SuspendLayout()
        Me.pnlHouseNotFound.SuspendLayout()
        Me.pnlAmountDue.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnlAmountpaid.SuspendLayout()
        Me.pnlCheque.SuspendLayout()
        Me.pnlChange.SuspendLayout()
        Me.pnlshippername.SuspendLayout()
        Me.tpOpenInvoice.SuspendLayout()
        Me.StiGroupBox1.SuspendLayout()
        Me.pnlPrevoiuscredits.SuspendLayout()
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTab1.SuspendLayout()
        Me.tpPreviousPayments.SuspendLayout()
        Me.tpPreviousDeposits.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlCurrency, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCurrency.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTotalInvDue
        '
        Me.lblTotalInvDue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalInvDue.Location = New System.Drawing.Point(283, 195)
        Me.lblTotalInvDue.Name = "lblTotalInvDue"
        Me.lblTotalInvDue.Size = New System.Drawing.Size(117, 23)
        Me.lblTotalInvDue.TabIndex = 79
        Me.lblTotalInvDue.Visible = False
        '
        'lblTotalDiscount
        '
        Me.lblTotalDiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalDiscount.Location = New System.Drawing.Point(109, 195)
        Me.lblTotalDiscount.Name = "lblTotalDiscount"
        Me.lblTotalDiscount.Size = New System.Drawing.Size(20, 23)
        Me.lblTotalDiscount.TabIndex = 80
        Me.lblTotalDiscount.Text = "0"
        Me.lblTotalDiscount.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(169, 198)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(110, 15)
        Me.Label24.TabIndex = 77
        Me.Label24.Text = "Total Amount Due:"
        Me.Label24.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cboShipper)
        Me.GroupBox1.Controls.Add(Me.pnlContainerNo)
        Me.GroupBox1.Controls.Add(Me.chkboxDeposit)
        Me.GroupBox1.Controls.Add(Me.lblCboClientName)
        Me.GroupBox1.Controls.Add(Me.pnlshippername)
        Me.GroupBox1.Controls.Add(Me.pnlMain)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 32)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(405, 409)
        Me.GroupBox1.TabIndex = 76
        Me.GroupBox1.TabStop = False
        '
        'pnlContainerNo
        '
        Me.pnlContainerNo.Controls.Add(Me.txtMasterBillofLading)
        Me.pnlContainerNo.Controls.Add(Me.Label21)
        Me.pnlContainerNo.Location = New System.Drawing.Point(97, 11)
        Me.pnlContainerNo.Name = "pnlContainerNo"
        Me.pnlContainerNo.Size = New System.Drawing.Size(275, 30)
        Me.pnlContainerNo.TabIndex = 82
        Me.pnlContainerNo.Visible = False
        '
        'txtMasterBillofLading
        '
        Me.txtMasterBillofLading.Location = New System.Drawing.Point(91, 5)
        Me.txtMasterBillofLading.Name = "txtMasterBillofLading"
        Me.txtMasterBillofLading.Size = New System.Drawing.Size(181, 20)
        Me.txtMasterBillofLading.TabIndex = 81
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(22, 8)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(66, 14)
        Me.Label21.TabIndex = 80
        Me.Label21.Text = "Master BL:"
        '
        'chkboxDeposit
        '
        Me.chkboxDeposit.Location = New System.Drawing.Point(22, 15)
        Me.chkboxDeposit.Name = "chkboxDeposit"
        Me.chkboxDeposit.Size = New System.Drawing.Size(67, 18)
        Me.chkboxDeposit.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkboxDeposit.TabIndex = 12
        Me.chkboxDeposit.Text = "Deposit"
        Me.chkboxDeposit.Values.ExtraText = ""
        Me.chkboxDeposit.Values.Image = Nothing
        Me.chkboxDeposit.Values.Text = "Deposit"
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.pnlCurAmtToPay)
        Me.pnlMain.Controls.Add(Me.txtPayNotes)
        Me.pnlMain.Controls.Add(Me.pnlCashSave)
        Me.pnlMain.Controls.Add(Me.pnlIntoBank)
        Me.pnlMain.Controls.Add(Me.pnlAmtToPay)
        Me.pnlMain.Controls.Add(Me.lblPayMode)
        Me.pnlMain.Controls.Add(Me.pnlHouseNotFound)
        Me.pnlMain.Controls.Add(Me.lblAmtPaid)
        Me.pnlMain.Controls.Add(Me.pnlAmountDue)
        Me.pnlMain.Controls.Add(Me.dtpDatePaid)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.Panel2)
        Me.pnlMain.Controls.Add(Me.pnlAmountpaid)
        Me.pnlMain.Controls.Add(Me.pnlCheque)
        Me.pnlMain.Controls.Add(Me.txtAmountPaid)
        Me.pnlMain.Controls.Add(Me.cboPayMode)
        Me.pnlMain.Controls.Add(Me.btnAdd)
        Me.pnlMain.Controls.Add(Me.Label26)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.pnlChange)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(3, 69)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(396, 335)
        Me.pnlMain.TabIndex = 11
        '
        'pnlCurAmtToPay
        '
        Me.pnlCurAmtToPay.Controls.Add(Me.lblCurAmtSymbol)
        Me.pnlCurAmtToPay.Controls.Add(Me.lblCurAmtToPay)
        Me.pnlCurAmtToPay.Location = New System.Drawing.Point(255, 133)
        Me.pnlCurAmtToPay.Name = "pnlCurAmtToPay"
        Me.pnlCurAmtToPay.Size = New System.Drawing.Size(136, 25)
        Me.pnlCurAmtToPay.TabIndex = 84
        Me.pnlCurAmtToPay.Visible = False
        '
        'lblCurAmtSymbol
        '
        Me.lblCurAmtSymbol.Location = New System.Drawing.Point(5, 3)
        Me.lblCurAmtSymbol.Name = "lblCurAmtSymbol"
        Me.lblCurAmtSymbol.Size = New System.Drawing.Size(18, 18)
        Me.lblCurAmtSymbol.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurAmtSymbol.TabIndex = 1
        Me.lblCurAmtSymbol.Text = "$"
        Me.lblCurAmtSymbol.Values.ExtraText = ""
        Me.lblCurAmtSymbol.Values.Image = Nothing
        Me.lblCurAmtSymbol.Values.Text = "$"
        '
        'lblCurAmtToPay
        '
        Me.lblCurAmtToPay.Location = New System.Drawing.Point(43, 3)
        Me.lblCurAmtToPay.Name = "lblCurAmtToPay"
        Me.lblCurAmtToPay.Size = New System.Drawing.Size(18, 18)
        Me.lblCurAmtToPay.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurAmtToPay.TabIndex = 0
        Me.lblCurAmtToPay.Text = "0"
        Me.lblCurAmtToPay.Values.ExtraText = ""
        Me.lblCurAmtToPay.Values.Image = Nothing
        Me.lblCurAmtToPay.Values.Text = "0"
        '
        'txtPayNotes
        '
        Me.txtPayNotes.Location = New System.Drawing.Point(118, 254)
        Me.txtPayNotes.MaxLength = 50
        Me.txtPayNotes.Multiline = True
        Me.txtPayNotes.Name = "txtPayNotes"
        Me.txtPayNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPayNotes.Size = New System.Drawing.Size(250, 37)
        Me.txtPayNotes.TabIndex = 83
        '
        'pnlCashSave
        '
        Me.pnlCashSave.Controls.Add(Me.cboBank)
        Me.pnlCashSave.Controls.Add(Me.rbCashInHand)
        Me.pnlCashSave.Controls.Add(Me.rbPettyCash)
        Me.pnlCashSave.Controls.Add(Me.rbBank)
        Me.pnlCashSave.Location = New System.Drawing.Point(12, 96)
        Me.pnlCashSave.Name = "pnlCashSave"
        Me.pnlCashSave.Size = New System.Drawing.Size(346, 30)
        Me.pnlCashSave.TabIndex = 76
        Me.pnlCashSave.Visible = False
        '
        'cboBank
        '
        Me.cboBank.DisplayMember = "Cash"
        Me.cboBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBank.FormattingEnabled = True
        Me.cboBank.Items.AddRange(New Object() {"Cheque", "Customer", "Cash"})
        Me.cboBank.Location = New System.Drawing.Point(149, 5)
        Me.cboBank.Name = "cboBank"
        Me.cboBank.Size = New System.Drawing.Size(105, 21)
        Me.cboBank.TabIndex = 86
        '
        'rbCashInHand
        '
        Me.rbCashInHand.Checked = True
        Me.rbCashInHand.Location = New System.Drawing.Point(4, 5)
        Me.rbCashInHand.Name = "rbCashInHand"
        Me.rbCashInHand.Size = New System.Drawing.Size(87, 19)
        Me.rbCashInHand.TabIndex = 1
        Me.rbCashInHand.Text = "Cash in hand"
        Me.rbCashInHand.Values.ExtraText = ""
        Me.rbCashInHand.Values.Image = Nothing
        Me.rbCashInHand.Values.Text = "Cash in hand"
        '
        'rbPettyCash
        '
        Me.rbPettyCash.Location = New System.Drawing.Point(260, 5)
        Me.rbPettyCash.Name = "rbPettyCash"
        Me.rbPettyCash.Size = New System.Drawing.Size(75, 19)
        Me.rbPettyCash.TabIndex = 0
        Me.rbPettyCash.Text = "Petty Cash"
        Me.rbPettyCash.Values.ExtraText = ""
        Me.rbPettyCash.Values.Image = Nothing
        Me.rbPettyCash.Values.Text = "Petty Cash"
        '
        'rbBank
        '
        Me.rbBank.Location = New System.Drawing.Point(98, 5)
        Me.rbBank.Name = "rbBank"
        Me.rbBank.Size = New System.Drawing.Size(46, 19)
        Me.rbBank.TabIndex = 0
        Me.rbBank.Text = "Bank"
        Me.rbBank.Values.ExtraText = ""
        Me.rbBank.Values.Image = Nothing
        Me.rbBank.Values.Text = "Bank"
        '
        'pnlIntoBank
        '
        Me.pnlIntoBank.Controls.Add(Me.Label5)
        Me.pnlIntoBank.Controls.Add(Me.cboBankInto)
        Me.pnlIntoBank.Location = New System.Drawing.Point(235, 69)
        Me.pnlIntoBank.Name = "pnlIntoBank"
        Me.pnlIntoBank.Size = New System.Drawing.Size(166, 25)
        Me.pnlIntoBank.TabIndex = 77
        Me.pnlIntoBank.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(4, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 88
        Me.Label5.Text = "Pay Into:"
        '
        'cboBankInto
        '
        Me.cboBankInto.DisplayMember = "Cash"
        Me.cboBankInto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBankInto.FormattingEnabled = True
        Me.cboBankInto.Location = New System.Drawing.Point(53, 1)
        Me.cboBankInto.Name = "cboBankInto"
        Me.cboBankInto.Size = New System.Drawing.Size(105, 21)
        Me.cboBankInto.TabIndex = 87
        '
        'pnlAmtToPay
        '
        Me.pnlAmtToPay.Controls.Add(Me.Label7)
        Me.pnlAmtToPay.Controls.Add(Me.lblAmountDue)
        Me.pnlAmtToPay.Location = New System.Drawing.Point(4, 170)
        Me.pnlAmtToPay.Name = "pnlAmtToPay"
        Me.pnlAmtToPay.Size = New System.Drawing.Size(245, 30)
        Me.pnlAmtToPay.TabIndex = 81
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(21, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 14)
        Me.Label7.TabIndex = 80
        Me.Label7.Text = "Amount to Pay:"
        '
        'lblAmountDue
        '
        Me.lblAmountDue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblAmountDue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblAmountDue.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmountDue.ForeColor = System.Drawing.Color.Red
        Me.lblAmountDue.Location = New System.Drawing.Point(114, 4)
        Me.lblAmountDue.Name = "lblAmountDue"
        Me.lblAmountDue.Size = New System.Drawing.Size(128, 23)
        Me.lblAmountDue.TabIndex = 72
        Me.lblAmountDue.Text = "0"
        '
        'lblPayMode
        '
        Me.lblPayMode.AutoSize = True
        Me.lblPayMode.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPayMode.ForeColor = System.Drawing.Color.Red
        Me.lblPayMode.Location = New System.Drawing.Point(253, 177)
        Me.lblPayMode.Name = "lblPayMode"
        Me.lblPayMode.Size = New System.Drawing.Size(84, 15)
        Me.lblPayMode.TabIndex = 82
        Me.lblPayMode.Text = "Deposit Made"
        Me.lblPayMode.Visible = False
        '
        'pnlHouseNotFound
        '
        Me.pnlHouseNotFound.Controls.Add(Me.Label22)
        Me.pnlHouseNotFound.Location = New System.Drawing.Point(255, 169)
        Me.pnlHouseNotFound.Name = "pnlHouseNotFound"
        Me.pnlHouseNotFound.Size = New System.Drawing.Size(109, 31)
        Me.pnlHouseNotFound.TabIndex = 76
        Me.pnlHouseNotFound.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Red
        Me.Label22.Location = New System.Drawing.Point(5, 6)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(99, 15)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "House not found"
        '
        'lblAmtPaid
        '
        Me.lblAmtPaid.AutoSize = True
        Me.lblAmtPaid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmtPaid.Location = New System.Drawing.Point(3, 219)
        Me.lblAmtPaid.Name = "lblAmtPaid"
        Me.lblAmtPaid.Size = New System.Drawing.Size(77, 14)
        Me.lblAmtPaid.TabIndex = 80
        Me.lblAmtPaid.Text = "Amount Paid"
        '
        'pnlAmountDue
        '
        Me.pnlAmountDue.Controls.Add(Me.Label2)
        Me.pnlAmountDue.Controls.Add(Me.lblOldAmountdue)
        Me.pnlAmountDue.Location = New System.Drawing.Point(4, 32)
        Me.pnlAmountDue.Name = "pnlAmountDue"
        Me.pnlAmountDue.Size = New System.Drawing.Size(208, 32)
        Me.pnlAmountDue.TabIndex = 76
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 14)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Amount Due:"
        '
        'lblOldAmountdue
        '
        Me.lblOldAmountdue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOldAmountdue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOldAmountdue.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOldAmountdue.ForeColor = System.Drawing.Color.Red
        Me.lblOldAmountdue.Location = New System.Drawing.Point(96, 4)
        Me.lblOldAmountdue.Name = "lblOldAmountdue"
        Me.lblOldAmountdue.Size = New System.Drawing.Size(105, 23)
        Me.lblOldAmountdue.TabIndex = 72
        Me.lblOldAmountdue.Text = "0"
        '
        'dtpDatePaid
        '
        Me.dtpDatePaid.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDatePaid.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDatePaid.Location = New System.Drawing.Point(119, 134)
        Me.dtpDatePaid.Name = "dtpDatePaid"
        Me.dtpDatePaid.Size = New System.Drawing.Size(130, 20)
        Me.dtpDatePaid.TabIndex = 79
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(54, 137)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 14)
        Me.Label10.TabIndex = 78
        Me.Label10.Text = "Date Paid:"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.lblInvoiceAmount)
        Me.Panel2.Location = New System.Drawing.Point(218, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(146, 28)
        Me.Panel2.TabIndex = 74
        Me.Panel2.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(3, 6)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(84, 13)
        Me.Label19.TabIndex = 73
        Me.Label19.Text = "Invoice Amount:"
        '
        'lblInvoiceAmount
        '
        Me.lblInvoiceAmount.AutoSize = True
        Me.lblInvoiceAmount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvoiceAmount.ForeColor = System.Drawing.Color.Blue
        Me.lblInvoiceAmount.Location = New System.Drawing.Point(91, 6)
        Me.lblInvoiceAmount.Name = "lblInvoiceAmount"
        Me.lblInvoiceAmount.Size = New System.Drawing.Size(14, 15)
        Me.lblInvoiceAmount.TabIndex = 73
        Me.lblInvoiceAmount.Text = "0"
        '
        'pnlAmountpaid
        '
        Me.pnlAmountpaid.Controls.Add(Me.Label4)
        Me.pnlAmountpaid.Controls.Add(Me.lblAmountPaid)
        Me.pnlAmountpaid.Location = New System.Drawing.Point(219, 32)
        Me.pnlAmountpaid.Name = "pnlAmountpaid"
        Me.pnlAmountpaid.Size = New System.Drawing.Size(142, 28)
        Me.pnlAmountpaid.TabIndex = 74
        Me.pnlAmountpaid.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 13)
        Me.Label4.TabIndex = 73
        Me.Label4.Text = "Amount Paid:"
        '
        'lblAmountPaid
        '
        Me.lblAmountPaid.AutoSize = True
        Me.lblAmountPaid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmountPaid.ForeColor = System.Drawing.Color.Blue
        Me.lblAmountPaid.Location = New System.Drawing.Point(73, 6)
        Me.lblAmountPaid.Name = "lblAmountPaid"
        Me.lblAmountPaid.Size = New System.Drawing.Size(14, 15)
        Me.lblAmountPaid.TabIndex = 73
        Me.lblAmountPaid.Text = "0"
        '
        'pnlCheque
        '
        Me.pnlCheque.Controls.Add(Me.Label6)
        Me.pnlCheque.Controls.Add(Me.txtBank)
        Me.pnlCheque.Controls.Add(Me.txtChequeNumber)
        Me.pnlCheque.Controls.Add(Me.Label1)
        Me.pnlCheque.Location = New System.Drawing.Point(9, 98)
        Me.pnlCheque.Name = "pnlCheque"
        Me.pnlCheque.Size = New System.Drawing.Size(382, 29)
        Me.pnlCheque.TabIndex = 71
        Me.pnlCheque.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(228, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 13)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "Bank:"
        '
        'txtBank
        '
        Me.txtBank.Location = New System.Drawing.Point(263, 5)
        Me.txtBank.Masked = MaskedTextBox.Mask.AlphaNumericNoSpace
        Me.txtBank.Name = "txtBank"
        Me.txtBank.Size = New System.Drawing.Size(85, 20)
        Me.txtBank.TabIndex = 71
        '
        'txtChequeNumber
        '
        Me.txtChequeNumber.Location = New System.Drawing.Point(108, 5)
        Me.txtChequeNumber.Masked = MaskedTextBox.Mask.AlphaNumericNoSpace
        Me.txtChequeNumber.Name = "txtChequeNumber"
        Me.txtChequeNumber.Size = New System.Drawing.Size(117, 20)
        Me.txtChequeNumber.TabIndex = 71
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(39, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "Cheque No.:"
        '
        'txtAmountPaid
        '
        Me.txtAmountPaid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountPaid.ForeColor = System.Drawing.Color.Red
        Me.txtAmountPaid.Location = New System.Drawing.Point(117, 215)
        Me.txtAmountPaid.Masked = MaskedTextBox.Mask.Decimal
        Me.txtAmountPaid.Name = "txtAmountPaid"
        Me.txtAmountPaid.Size = New System.Drawing.Size(107, 26)
        Me.txtAmountPaid.TabIndex = 38
        '
        'cboPayMode
        '
        Me.cboPayMode.DisplayMember = "Cash"
        Me.cboPayMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayMode.FormattingEnabled = True
        Me.cboPayMode.Items.AddRange(New Object() {"Cheque", "Cash", "Deposit"})
        Me.cboPayMode.Location = New System.Drawing.Point(117, 72)
        Me.cboPayMode.Name = "cboPayMode"
        Me.cboPayMode.Size = New System.Drawing.Size(117, 21)
        Me.cboPayMode.TabIndex = 67
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Enabled = False
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.ImageIndex = 1
        Me.btnAdd.ImageList = Me.ImageList1
        Me.btnAdd.Location = New System.Drawing.Point(118, 298)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(240, 31)
        Me.btnAdd.TabIndex = 68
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
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(6, 254)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(93, 14)
        Me.Label26.TabIndex = 5
        Me.Label26.Text = "Payment Notes:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 14)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Mode of Payment:"
        '
        'pnlChange
        '
        Me.pnlChange.Controls.Add(Me.txtChange)
        Me.pnlChange.Controls.Add(Me.Label8)
        Me.pnlChange.Location = New System.Drawing.Point(226, 214)
        Me.pnlChange.Name = "pnlChange"
        Me.pnlChange.Size = New System.Drawing.Size(142, 30)
        Me.pnlChange.TabIndex = 77
        Me.pnlChange.Visible = False
        '
        'txtChange
        '
        Me.txtChange.BackColor = System.Drawing.Color.White
        Me.txtChange.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChange.Location = New System.Drawing.Point(65, 2)
        Me.txtChange.Name = "txtChange"
        Me.txtChange.ReadOnly = True
        Me.txtChange.Size = New System.Drawing.Size(74, 26)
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
        'lblCboClientName
        '
        Me.lblCboClientName.AutoSize = True
        Me.lblCboClientName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCboClientName.Location = New System.Drawing.Point(3, 45)
        Me.lblCboClientName.Name = "lblCboClientName"
        Me.lblCboClientName.Size = New System.Drawing.Size(100, 15)
        Me.lblCboClientName.TabIndex = 6
        Me.lblCboClientName.Text = "Choose Shipper:"
        '
        'pnlshippername
        '
        Me.pnlshippername.Controls.Add(Me.txtShipperName)
        Me.pnlshippername.Location = New System.Drawing.Point(5, 44)
        Me.pnlshippername.Name = "pnlshippername"
        Me.pnlshippername.Size = New System.Drawing.Size(363, 59)
        Me.pnlshippername.TabIndex = 77
        Me.pnlshippername.Visible = False
        '
        'txtShipperName
        '
        Me.txtShipperName.BackColor = System.Drawing.Color.White
        Me.txtShipperName.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShipperName.ForeColor = System.Drawing.Color.Red
        Me.txtShipperName.Location = New System.Drawing.Point(3, 10)
        Me.txtShipperName.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.txtShipperName.Multiline = True
        Me.txtShipperName.Name = "txtShipperName"
        Me.txtShipperName.ReadOnly = True
        Me.txtShipperName.Size = New System.Drawing.Size(357, 46)
        Me.txtShipperName.TabIndex = 76
        Me.txtShipperName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cboShipper
        '
        Me.cboShipper.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShipper.FormattingEnabled = True
        Me.cboShipper.Location = New System.Drawing.Point(104, 40)
        Me.cboShipper.Name = "cboShipper"
        Me.cboShipper.Size = New System.Drawing.Size(261, 21)
        Me.cboShipper.TabIndex = 7
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(14, 198)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(91, 15)
        Me.Label25.TabIndex = 78
        Me.Label25.Text = "Total Discount:"
        Me.Label25.Visible = False
        '
        'lblTotalDue
        '
        Me.lblTotalDue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalDue.Location = New System.Drawing.Point(277, 157)
        Me.lblTotalDue.Name = "lblTotalDue"
        Me.lblTotalDue.Size = New System.Drawing.Size(117, 23)
        Me.lblTotalDue.TabIndex = 76
        '
        'lblTotInvText
        '
        Me.lblTotInvText.AutoSize = True
        Me.lblTotInvText.BackColor = System.Drawing.Color.Transparent
        Me.lblTotInvText.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotInvText.Location = New System.Drawing.Point(208, 139)
        Me.lblTotInvText.Name = "lblTotInvText"
        Me.lblTotInvText.Size = New System.Drawing.Size(88, 15)
        Me.lblTotInvText.TabIndex = 76
        Me.lblTotInvText.Text = "Total Invoices:"
        '
        'lblMessage
        '
        Me.lblMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblMessage.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(255, 178)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(129, 20)
        Me.lblMessage.TabIndex = 73
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(1, 143)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(47, 13)
        Me.Label13.TabIndex = 75
        Me.Label13.Text = "NOTES:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(228, 301)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(61, 13)
        Me.Label14.TabIndex = 72
        Me.Label14.Text = "lblInvoiceId"
        Me.Label14.Visible = False
        '
        'lblInvoiceID
        '
        Me.lblInvoiceID.AutoSize = True
        Me.lblInvoiceID.Location = New System.Drawing.Point(293, 301)
        Me.lblInvoiceID.Name = "lblInvoiceID"
        Me.lblInvoiceID.Size = New System.Drawing.Size(13, 13)
        Me.lblInvoiceID.TabIndex = 72
        Me.lblInvoiceID.Text = "0"
        Me.lblInvoiceID.Visible = False
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Invoice Number"
        Me.ColumnHeader4.Width = 107
        '
        'txtNotes
        '
        Me.txtNotes.BackColor = System.Drawing.Color.White
        Me.txtNotes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNotes.Location = New System.Drawing.Point(4, 157)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ReadOnly = True
        Me.txtNotes.Size = New System.Drawing.Size(159, 41)
        Me.txtNotes.TabIndex = 74
        '
        'lvInvoices
        '
        Me.lvInvoices.BackColor = System.Drawing.Color.White
        Me.lvInvoices.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader9, Me.ColumnHeader11, Me.ColumnHeader10})
        Me.lvInvoices.FullRowSelect = True
        Me.lvInvoices.GridLines = True
        Me.lvInvoices.Location = New System.Drawing.Point(1, 2)
        Me.lvInvoices.MultiSelect = False
        Me.lvInvoices.Name = "lvInvoices"
        Me.lvInvoices.Size = New System.Drawing.Size(399, 131)
        Me.lvInvoices.TabIndex = 73
        Me.lvInvoices.UseCompatibleStateImageBehavior = False
        Me.lvInvoices.View = System.Windows.Forms.View.Details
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
        'tpOpenInvoice
        '
        Me.tpOpenInvoice.Controls.Add(Me.lblTotalInvDue)
        Me.tpOpenInvoice.Controls.Add(Me.lblTotalDiscount)
        Me.tpOpenInvoice.Controls.Add(Me.Label24)
        Me.tpOpenInvoice.Controls.Add(Me.Label25)
        Me.tpOpenInvoice.Controls.Add(Me.lblTotalDue)
        Me.tpOpenInvoice.Controls.Add(Me.lblTotInvText)
        Me.tpOpenInvoice.Controls.Add(Me.lblMessage)
        Me.tpOpenInvoice.Controls.Add(Me.Label13)
        Me.tpOpenInvoice.Controls.Add(Me.txtNotes)
        Me.tpOpenInvoice.Controls.Add(Me.lvInvoices)
        Me.tpOpenInvoice.Location = New System.Drawing.Point(1, 21)
        Me.tpOpenInvoice.Name = "tpOpenInvoice"
        Me.tpOpenInvoice.Size = New System.Drawing.Size(403, 222)
        Me.tpOpenInvoice.TabIndex = 0
        Me.tpOpenInvoice.Text = "Open Invoices"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 7)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 13)
        Me.Label11.TabIndex = 72
        Me.Label11.Text = "lblOHseId"
        '
        'lblInvoiceDiscount
        '
        Me.lblInvoiceDiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvoiceDiscount.Location = New System.Drawing.Point(150, 299)
        Me.lblInvoiceDiscount.Name = "lblInvoiceDiscount"
        Me.lblInvoiceDiscount.Size = New System.Drawing.Size(117, 15)
        Me.lblInvoiceDiscount.TabIndex = 78
        Me.lblInvoiceDiscount.Text = "0"
        '
        'StiGroupBox1
        '
        Me.StiGroupBox1.Controls.Add(Me.cboShippers)
        Me.StiGroupBox1.Controls.Add(Me.lblInvoiceDiscount)
        Me.StiGroupBox1.Controls.Add(Me.Label23)
        Me.StiGroupBox1.Controls.Add(Me.lnkCustomerCredits)
        Me.StiGroupBox1.Controls.Add(Me.pnlPrevoiuscredits)
        Me.StiGroupBox1.Controls.Add(Me.lblID)
        Me.StiGroupBox1.Controls.Add(Me.UiTab1)
        Me.StiGroupBox1.Controls.Add(Me.Panel1)
        Me.StiGroupBox1.Controls.Add(Me.Label14)
        Me.StiGroupBox1.Controls.Add(Me.lblInvoiceID)
        Me.StiGroupBox1.Controls.Add(Me.Label16)
        Me.StiGroupBox1.Controls.Add(Me.lblCredits)
        Me.StiGroupBox1.Controls.Add(Me.btnReceipt)
        Me.StiGroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.StiGroupBox1.Location = New System.Drawing.Point(422, 38)
        Me.StiGroupBox1.Name = "StiGroupBox1"
        Me.StiGroupBox1.Padding = New System.Windows.Forms.Padding(6, 17, 6, 6)
        Me.StiGroupBox1.Size = New System.Drawing.Size(425, 359)
        Me.StiGroupBox1.TabIndex = 77
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(45, 299)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(103, 15)
        Me.Label23.TabIndex = 77
        Me.Label23.Text = "Invoice Discount:"
        '
        'lnkCustomerCredits
        '
        Me.lnkCustomerCredits.AutoSize = True
        Me.lnkCustomerCredits.Location = New System.Drawing.Point(326, 265)
        Me.lnkCustomerCredits.Name = "lnkCustomerCredits"
        Me.lnkCustomerCredits.Size = New System.Drawing.Size(78, 13)
        Me.lnkCustomerCredits.TabIndex = 76
        Me.lnkCustomerCredits.TabStop = True
        Me.lnkCustomerCredits.Text = "Shipper Credits"
        '
        'pnlPrevoiuscredits
        '
        Me.pnlPrevoiuscredits.Controls.Add(Me.Label18)
        Me.pnlPrevoiuscredits.Controls.Add(Me.lblPreviouscredit)
        Me.pnlPrevoiuscredits.Location = New System.Drawing.Point(8, 272)
        Me.pnlPrevoiuscredits.Name = "pnlPrevoiuscredits"
        Me.pnlPrevoiuscredits.Size = New System.Drawing.Size(280, 22)
        Me.pnlPrevoiuscredits.TabIndex = 75
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(3, 6)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(150, 14)
        Me.Label18.TabIndex = 73
        Me.Label18.Text = "Shipper's previous credit:"
        '
        'lblPreviouscredit
        '
        Me.lblPreviouscredit.AutoSize = True
        Me.lblPreviouscredit.Location = New System.Drawing.Point(154, 6)
        Me.lblPreviouscredit.Name = "lblPreviouscredit"
        Me.lblPreviouscredit.Size = New System.Drawing.Size(13, 13)
        Me.lblPreviouscredit.TabIndex = 73
        Me.lblPreviouscredit.Text = "0"
        '
        'lblID
        '
        Me.lblID.AutoSize = True
        Me.lblID.Location = New System.Drawing.Point(8, 331)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(13, 13)
        Me.lblID.TabIndex = 72
        Me.lblID.Text = "0"
        Me.lblID.Visible = False
        '
        'UiTab1
        '
        Me.UiTab1.Controls.Add(Me.tpOpenInvoice)
        Me.UiTab1.Controls.Add(Me.tpPreviousPayments)
        Me.UiTab1.Controls.Add(Me.tpPreviousDeposits)
        Me.UiTab1.Location = New System.Drawing.Point(9, 6)
        Me.UiTab1.Name = "UiTab1"
        Me.UiTab1.SelectedIndex = 0
        Me.UiTab1.Size = New System.Drawing.Size(405, 244)
        Me.UiTab1.TabIndex = 74
        Me.UiTab1.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tpOpenInvoice, Me.tpPreviousPayments, Me.tpPreviousDeposits})
        Me.UiTab1.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'tpPreviousPayments
        '
        Me.tpPreviousPayments.Controls.Add(Me.lvResults)
        Me.tpPreviousPayments.Location = New System.Drawing.Point(1, 21)
        Me.tpPreviousPayments.Name = "tpPreviousPayments"
        Me.tpPreviousPayments.Size = New System.Drawing.Size(403, 202)
        Me.tpPreviousPayments.TabIndex = 1
        Me.tpPreviousPayments.Text = "Previous Invoice Payments"
        '
        'lvResults
        '
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader5})
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.Location = New System.Drawing.Point(3, 3)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(384, 152)
        Me.lvResults.TabIndex = 4
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Invoice Number"
        Me.ColumnHeader8.Width = 93
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "House Bill of Lading"
        Me.ColumnHeader1.Width = 115
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Invoice Amount"
        Me.ColumnHeader2.Width = 97
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = " Amount Due"
        Me.ColumnHeader3.Width = 105
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Amount Paid"
        Me.ColumnHeader5.Width = 107
        '
        'tpPreviousDeposits
        '
        Me.tpPreviousDeposits.Controls.Add(Me.Label15)
        Me.tpPreviousDeposits.Controls.Add(Me.lvCreditpayments)
        Me.tpPreviousDeposits.Location = New System.Drawing.Point(1, 21)
        Me.tpPreviousDeposits.Name = "tpPreviousDeposits"
        Me.tpPreviousDeposits.Size = New System.Drawing.Size(403, 202)
        Me.tpPreviousDeposits.TabIndex = 2
        Me.tpPreviousDeposits.Text = "Previous Deposits"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(3, 171)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(108, 13)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "Last ten (10) deposits"
        '
        'lvCreditpayments
        '
        Me.lvCreditpayments.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15})
        Me.lvCreditpayments.FullRowSelect = True
        Me.lvCreditpayments.GridLines = True
        Me.lvCreditpayments.Location = New System.Drawing.Point(2, 1)
        Me.lvCreditpayments.MultiSelect = False
        Me.lvCreditpayments.Name = "lvCreditpayments"
        Me.lvCreditpayments.Size = New System.Drawing.Size(385, 165)
        Me.lvCreditpayments.TabIndex = 5
        Me.lvCreditpayments.UseCompatibleStateImageBehavior = False
        Me.lvCreditpayments.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Number"
        Me.ColumnHeader12.Width = 93
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "Amount"
        Me.ColumnHeader13.Width = 76
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Payment Mode"
        Me.ColumnHeader14.Width = 97
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "Date Paid"
        Me.ColumnHeader15.Width = 105
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.lblInvoiceNo)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.lblPayId)
        Me.Panel1.Controls.Add(Me.lblOHseID)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.lblClientId)
        Me.Panel1.Location = New System.Drawing.Point(27, 324)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(92, 26)
        Me.Panel1.TabIndex = 74
        Me.Panel1.Visible = False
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
        Me.Label9.Size = New System.Drawing.Size(42, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Inv No:"
        '
        'lblPayId
        '
        Me.lblPayId.AutoSize = True
        Me.lblPayId.Location = New System.Drawing.Point(304, 31)
        Me.lblPayId.Name = "lblPayId"
        Me.lblPayId.Size = New System.Drawing.Size(34, 13)
        Me.lblPayId.TabIndex = 72
        Me.lblPayId.Text = "PayId"
        Me.lblPayId.Visible = False
        '
        'lblOHseID
        '
        Me.lblOHseID.AutoSize = True
        Me.lblOHseID.Location = New System.Drawing.Point(74, 7)
        Me.lblOHseID.Name = "lblOHseID"
        Me.lblOHseID.Size = New System.Drawing.Size(13, 13)
        Me.lblOHseID.TabIndex = 72
        Me.lblOHseID.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(117, 13)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 13)
        Me.Label12.TabIndex = 72
        Me.Label12.Text = "clientid"
        '
        'lblClientId
        '
        Me.lblClientId.AutoSize = True
        Me.lblClientId.Location = New System.Drawing.Point(117, 32)
        Me.lblClientId.Name = "lblClientId"
        Me.lblClientId.Size = New System.Drawing.Size(40, 13)
        Me.lblClientId.TabIndex = 72
        Me.lblClientId.Text = "clientid"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(11, 255)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(148, 14)
        Me.Label16.TabIndex = 73
        Me.Label16.Text = "Shipper's available credit:"
        '
        'lblCredits
        '
        Me.lblCredits.AutoSize = True
        Me.lblCredits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCredits.ForeColor = System.Drawing.Color.Red
        Me.lblCredits.Location = New System.Drawing.Point(164, 255)
        Me.lblCredits.Name = "lblCredits"
        Me.lblCredits.Size = New System.Drawing.Size(13, 14)
        Me.lblCredits.TabIndex = 73
        Me.lblCredits.Text = "0"
        '
        'btnReceipt
        '
        Me.btnReceipt.BackColor = System.Drawing.Color.Transparent
        Me.btnReceipt.Enabled = False
        Me.btnReceipt.Image = CType(resources.GetObject("btnReceipt.Image"), System.Drawing.Image)
        Me.btnReceipt.ImageIndex = 0
        Me.btnReceipt.ImageList = Me.ImageList1
        Me.btnReceipt.Location = New System.Drawing.Point(317, 301)
        Me.btnReceipt.Name = "btnReceipt"
        Me.btnReceipt.Size = New System.Drawing.Size(103, 51)
        Me.btnReceipt.TabIndex = 70
        Me.btnReceipt.Text = "&Receipt"
        Me.btnReceipt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnReceipt.UseVisualStyleBackColor = True
        Me.btnReceipt.Visible = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(857, 29)
        Me.KryptonHeader1.TabIndex = 78
        Me.KryptonHeader1.Text = "Shipper Payments"
        Me.KryptonHeader1.Values.Description = "Receive Shipper Payments and Deposits"
        Me.KryptonHeader1.Values.Heading = "Shipper Payments"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'txtCurrencyAmount
        '
        Me.txtCurrencyAmount.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurrencyAmount.ForeColor = System.Drawing.Color.Red
        Me.txtCurrencyAmount.Location = New System.Drawing.Point(141, 30)
        Me.txtCurrencyAmount.Masked = MaskedTextBox.Mask.Decimal
        Me.txtCurrencyAmount.Name = "txtCurrencyAmount"
        Me.txtCurrencyAmount.Size = New System.Drawing.Size(107, 26)
        Me.txtCurrencyAmount.TabIndex = 39
        '
        'lblCurrencyName
        '
        Me.lblCurrencyName.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.GroupBoxCaption
        Me.lblCurrencyName.Location = New System.Drawing.Point(6, 4)
        Me.lblCurrencyName.Name = "lblCurrencyName"
        Me.lblCurrencyName.Size = New System.Drawing.Size(90, 25)
        Me.lblCurrencyName.TabIndex = 0
        Me.lblCurrencyName.Text = "KryptonLabel1"
        Me.lblCurrencyName.Values.ExtraText = ""
        Me.lblCurrencyName.Values.Image = Nothing
        Me.lblCurrencyName.Values.Text = "KryptonLabel1"
        '
        'lblEnterCurAmount
        '
        Me.lblEnterCurAmount.Location = New System.Drawing.Point(27, 33)
        Me.lblEnterCurAmount.Name = "lblEnterCurAmount"
        Me.lblEnterCurAmount.Size = New System.Drawing.Size(79, 19)
        Me.lblEnterCurAmount.TabIndex = 1
        Me.lblEnterCurAmount.Text = "Enter Amount"
        Me.lblEnterCurAmount.Values.ExtraText = ""
        Me.lblEnterCurAmount.Values.Image = Nothing
        Me.lblEnterCurAmount.Values.Text = "Enter Amount"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(140, 5)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(121, 19)
        Me.KryptonLabel1.TabIndex = 0
        Me.KryptonLabel1.Text = "Invoice Currency Rate:"
        Me.KryptonLabel1.Values.ExtraText = ""
        Me.KryptonLabel1.Values.Image = Nothing
        Me.KryptonLabel1.Values.Text = "Invoice Currency Rate:"
        '
        'lblRate
        '
        Me.lblRate.Location = New System.Drawing.Point(267, 5)
        Me.lblRate.Name = "lblRate"
        Me.lblRate.Size = New System.Drawing.Size(16, 19)
        Me.lblRate.TabIndex = 0
        Me.lblRate.Text = "0"
        Me.lblRate.Values.ExtraText = ""
        Me.lblRate.Values.Image = Nothing
        Me.lblRate.Values.Text = "0"
        '
        'pnlCurrency
        '
        Me.pnlCurrency.Controls.Add(Me.txtCurrencyAmount)
        Me.pnlCurrency.Controls.Add(Me.lblCurrencyName)
        Me.pnlCurrency.Controls.Add(Me.lblEnterCurAmount)
        Me.pnlCurrency.Controls.Add(Me.KryptonLabel1)
        Me.pnlCurrency.Controls.Add(Me.lblRate)
        Me.pnlCurrency.Location = New System.Drawing.Point(425, 403)
        Me.pnlCurrency.Name = "pnlCurrency"
        Me.pnlCurrency.Size = New System.Drawing.Size(347, 61)
        Me.pnlCurrency.TabIndex = 79
        Me.pnlCurrency.Visible = False
        '
        'cboShippers
        '
        Me.cboShippers.DisplayMember = "Cash"
        Me.cboShippers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShippers.FormattingEnabled = True
        Me.cboShippers.Location = New System.Drawing.Point(162, 323)
        Me.cboShippers.Name = "cboShippers"
        Me.cboShippers.Size = New System.Drawing.Size(105, 21)
        Me.cboShippers.TabIndex = 86
        '
        'AcceptShiperPayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(857, 464)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.StiGroupBox1)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.Controls.Add(Me.pnlCurrency)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "AcceptShiperPayment"
        Me.Text = "AcceptShiperPayment"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlContainerNo.ResumeLayout(False)
        Me.pnlContainerNo.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.pnlCurAmtToPay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCurAmtToPay.ResumeLayout(False)
        Me.pnlCurAmtToPay.PerformLayout()
        Me.pnlCashSave.ResumeLayout(False)
        Me.pnlCashSave.PerformLayout()
        Me.pnlIntoBank.ResumeLayout(False)
        Me.pnlIntoBank.PerformLayout()
        Me.pnlAmtToPay.ResumeLayout(False)
        Me.pnlAmtToPay.PerformLayout()
        Me.pnlHouseNotFound.ResumeLayout(False)
        Me.pnlHouseNotFound.PerformLayout()
        Me.pnlAmountDue.ResumeLayout(False)
        Me.pnlAmountDue.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnlAmountpaid.ResumeLayout(False)
        Me.pnlAmountpaid.PerformLayout()
        Me.pnlCheque.ResumeLayout(False)
        Me.pnlCheque.PerformLayout()
        Me.pnlChange.ResumeLayout(False)
        Me.pnlChange.PerformLayout()
        Me.pnlshippername.ResumeLayout(False)
        Me.pnlshippername.PerformLayout()
        Me.tpOpenInvoice.ResumeLayout(False)
        Me.tpOpenInvoice.PerformLayout()
        Me.StiGroupBox1.ResumeLayout(False)
        Me.StiGroupBox1.PerformLayout()
        Me.pnlPrevoiuscredits.ResumeLayout(False)
        Me.pnlPrevoiuscredits.PerformLayout()
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTab1.ResumeLayout(False)
        Me.tpPreviousPayments.ResumeLayout(False)
        Me.tpPreviousDeposits.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlCurrency, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCurrency.ResumeLayout(False)
        Me.pnlCurrency.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
