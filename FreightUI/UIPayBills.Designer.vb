<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIPayBills
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIPayBills))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtBillCurRate = New MaskedTextBox.MaskedTextBox()
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.pnlWitholdingTax = New System.Windows.Forms.Panel()
        Me.cboWitholdingTaxAccount = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtWHTAmount = New MaskedTextBox.MaskedTextBox()
        Me.lblWHTAmount = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lnkWithholdingTax = New System.Windows.Forms.LinkLabel()
        Me.pnlCashInHand = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblCashInHand = New System.Windows.Forms.Label()
        Me.pnlPettyCash = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblPettyCash = New System.Windows.Forms.Label()
        Me.cboCashTransfer = New Stimulsoft.Controls.StiComboBox()
        Me.lblCashTransfer = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlCheque = New System.Windows.Forms.Panel()
        Me.lnkAddBank = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.txtChequeNumber = New MaskedTextBox.MaskedTextBox()
        Me.cboCashBank = New Stimulsoft.Controls.StiComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.pnlAmtToPay = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblAmountDue = New System.Windows.Forms.Label()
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
        Me.txtAmountPaid = New MaskedTextBox.MaskedTextBox()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.cboVendor = New Stimulsoft.Controls.StiComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblID = New System.Windows.Forms.Label()
        Me.StiGroupBox1 = New Stimulsoft.Controls.StiGroupBox()
        Me.lvBills = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn9 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn8 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn7 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn10 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.lblMasterID = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.lblPayId = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cboAccountsPayable = New Stimulsoft.Controls.StiComboBox()
        Me.GroupBox1.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.pnlWitholdingTax.SuspendLayout()
        Me.pnlCashInHand.SuspendLayout()
        Me.pnlPettyCash.SuspendLayout()
        Me.pnlCheque.SuspendLayout()
        Me.pnlAmtToPay.SuspendLayout()
        Me.pnlAmountDue.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnlAmountpaid.SuspendLayout()
        Me.StiGroupBox1.SuspendLayout()
        CType(Me.lvBills, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.KryptonLabel3)
        Me.GroupBox1.Controls.Add(Me.txtBillCurRate)
        Me.GroupBox1.Controls.Add(Me.cboCurrency)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.pnlMain)
        Me.GroupBox1.Controls.Add(Me.cboVendor)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.dtpDatePaid)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Location = New System.Drawing.Point(1, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(413, 453)
        Me.GroupBox1.TabIndex = 74
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Bill Details"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(174, 11)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(49, 20)
        Me.KryptonLabel3.TabIndex = 191
        Me.KryptonLabel3.Values.Text = "FxRate:"
        '
        'txtBillCurRate
        '
        Me.txtBillCurRate.Location = New System.Drawing.Point(174, 34)
        Me.txtBillCurRate.Masked = MaskedTextBox.Mask.Numeric
        Me.txtBillCurRate.MaxLength = 10
        Me.txtBillCurRate.Name = "txtBillCurRate"
        Me.txtBillCurRate.Size = New System.Drawing.Size(56, 20)
        Me.txtBillCurRate.TabIndex = 190
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.ForeColor = System.Drawing.Color.Red
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboCurrency.Location = New System.Drawing.Point(73, 19)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(82, 21)
        Me.cboCurrency.TabIndex = 140
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(0, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 15)
        Me.Label8.TabIndex = 141
        Me.Label8.Text = "Currency:"
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.pnlWitholdingTax)
        Me.pnlMain.Controls.Add(Me.pnlCashInHand)
        Me.pnlMain.Controls.Add(Me.pnlPettyCash)
        Me.pnlMain.Controls.Add(Me.cboCashTransfer)
        Me.pnlMain.Controls.Add(Me.lblCashTransfer)
        Me.pnlMain.Controls.Add(Me.pnlCheque)
        Me.pnlMain.Controls.Add(Me.pnlAmtToPay)
        Me.pnlMain.Controls.Add(Me.lblAmtPaid)
        Me.pnlMain.Controls.Add(Me.pnlAmountDue)
        Me.pnlMain.Controls.Add(Me.Panel2)
        Me.pnlMain.Controls.Add(Me.pnlAmountpaid)
        Me.pnlMain.Controls.Add(Me.txtAmountPaid)
        Me.pnlMain.Controls.Add(Me.btnAdd)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(2, 89)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(405, 358)
        Me.pnlMain.TabIndex = 12
        '
        'pnlWitholdingTax
        '
        Me.pnlWitholdingTax.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlWitholdingTax.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pnlWitholdingTax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlWitholdingTax.Controls.Add(Me.cboWitholdingTaxAccount)
        Me.pnlWitholdingTax.Controls.Add(Me.KryptonLabel7)
        Me.pnlWitholdingTax.Controls.Add(Me.txtWHTAmount)
        Me.pnlWitholdingTax.Controls.Add(Me.lblWHTAmount)
        Me.pnlWitholdingTax.Controls.Add(Me.Label3)
        Me.pnlWitholdingTax.Controls.Add(Me.lnkWithholdingTax)
        Me.pnlWitholdingTax.Location = New System.Drawing.Point(7, 148)
        Me.pnlWitholdingTax.Name = "pnlWitholdingTax"
        Me.pnlWitholdingTax.Size = New System.Drawing.Size(384, 90)
        Me.pnlWitholdingTax.TabIndex = 93
        '
        'cboWitholdingTaxAccount
        '
        Me.cboWitholdingTaxAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWitholdingTaxAccount.FormattingEnabled = True
        Me.cboWitholdingTaxAccount.Location = New System.Drawing.Point(113, 34)
        Me.cboWitholdingTaxAccount.Name = "cboWitholdingTaxAccount"
        Me.cboWitholdingTaxAccount.Size = New System.Drawing.Size(258, 21)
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
        Me.txtWHTAmount.Location = New System.Drawing.Point(113, 3)
        Me.txtWHTAmount.Masked = MaskedTextBox.Mask.Numeric
        Me.txtWHTAmount.Name = "txtWHTAmount"
        Me.txtWHTAmount.Size = New System.Drawing.Size(150, 26)
        Me.txtWHTAmount.TabIndex = 97
        '
        'lblWHTAmount
        '
        Me.lblWHTAmount.AutoSize = True
        Me.lblWHTAmount.Location = New System.Drawing.Point(333, 60)
        Me.lblWHTAmount.Name = "lblWHTAmount"
        Me.lblWHTAmount.Size = New System.Drawing.Size(13, 13)
        Me.lblWHTAmount.TabIndex = 94
        Me.lblWHTAmount.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(32, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 13)
        Me.Label3.TabIndex = 95
        Me.Label3.Text = "WHT Amount:"
        '
        'lnkWithholdingTax
        '
        Me.lnkWithholdingTax.AutoSize = True
        Me.lnkWithholdingTax.Enabled = False
        Me.lnkWithholdingTax.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkWithholdingTax.LinkColor = System.Drawing.Color.Red
        Me.lnkWithholdingTax.Location = New System.Drawing.Point(113, 65)
        Me.lnkWithholdingTax.Name = "lnkWithholdingTax"
        Me.lnkWithholdingTax.Size = New System.Drawing.Size(148, 18)
        Me.lnkWithholdingTax.TabIndex = 93
        Me.lnkWithholdingTax.TabStop = True
        Me.lnkWithholdingTax.Text = "Apply WithholdingTax"
        '
        'pnlCashInHand
        '
        Me.pnlCashInHand.Controls.Add(Me.Label9)
        Me.pnlCashInHand.Controls.Add(Me.lblCashInHand)
        Me.pnlCashInHand.Location = New System.Drawing.Point(18, 100)
        Me.pnlCashInHand.Name = "pnlCashInHand"
        Me.pnlCashInHand.Size = New System.Drawing.Size(225, 26)
        Me.pnlCashInHand.TabIndex = 86
        Me.pnlCashInHand.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(9, 7)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Cash in hand:"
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
        'pnlPettyCash
        '
        Me.pnlPettyCash.Controls.Add(Me.Label1)
        Me.pnlPettyCash.Controls.Add(Me.lblPettyCash)
        Me.pnlPettyCash.Location = New System.Drawing.Point(26, 107)
        Me.pnlPettyCash.Name = "pnlPettyCash"
        Me.pnlPettyCash.Size = New System.Drawing.Size(225, 26)
        Me.pnlPettyCash.TabIndex = 87
        Me.pnlPettyCash.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Petty Cash:"
        '
        'lblPettyCash
        '
        Me.lblPettyCash.AutoSize = True
        Me.lblPettyCash.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPettyCash.ForeColor = System.Drawing.Color.Red
        Me.lblPettyCash.Location = New System.Drawing.Point(88, 7)
        Me.lblPettyCash.Name = "lblPettyCash"
        Me.lblPettyCash.Size = New System.Drawing.Size(15, 15)
        Me.lblPettyCash.TabIndex = 0
        Me.lblPettyCash.Text = "0"
        '
        'cboCashTransfer
        '
        Me.cboCashTransfer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashTransfer.FormattingEnabled = True
        Me.cboCashTransfer.Location = New System.Drawing.Point(112, 66)
        Me.cboCashTransfer.Name = "cboCashTransfer"
        Me.cboCashTransfer.Size = New System.Drawing.Size(283, 21)
        Me.cboCashTransfer.Sorted = True
        Me.cboCashTransfer.TabIndex = 88
        '
        'lblCashTransfer
        '
        Me.lblCashTransfer.Location = New System.Drawing.Point(2, 66)
        Me.lblCashTransfer.Name = "lblCashTransfer"
        Me.lblCashTransfer.Size = New System.Drawing.Size(109, 20)
        Me.lblCashTransfer.TabIndex = 85
        Me.lblCashTransfer.Values.Text = "Transfer from (Cr):"
        '
        'pnlCheque
        '
        Me.pnlCheque.Controls.Add(Me.lnkAddBank)
        Me.pnlCheque.Controls.Add(Me.txtChequeNumber)
        Me.pnlCheque.Controls.Add(Me.cboCashBank)
        Me.pnlCheque.Controls.Add(Me.Label12)
        Me.pnlCheque.Location = New System.Drawing.Point(3, 92)
        Me.pnlCheque.Name = "pnlCheque"
        Me.pnlCheque.Size = New System.Drawing.Size(397, 29)
        Me.pnlCheque.TabIndex = 84
        Me.pnlCheque.Visible = False
        '
        'lnkAddBank
        '
        Me.lnkAddBank.Location = New System.Drawing.Point(376, 5)
        Me.lnkAddBank.Name = "lnkAddBank"
        Me.lnkAddBank.Size = New System.Drawing.Size(19, 20)
        Me.lnkAddBank.TabIndex = 87
        Me.lnkAddBank.Values.Text = "+"
        '
        'txtChequeNumber
        '
        Me.txtChequeNumber.Location = New System.Drawing.Point(257, 6)
        Me.txtChequeNumber.Masked = MaskedTextBox.Mask.AlphabeticUpper
        Me.txtChequeNumber.Name = "txtChequeNumber"
        Me.txtChequeNumber.Size = New System.Drawing.Size(117, 20)
        Me.txtChequeNumber.TabIndex = 71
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
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(56, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(35, 13)
        Me.Label12.TabIndex = 72
        Me.Label12.Text = "Bank:"
        '
        'pnlAmtToPay
        '
        Me.pnlAmtToPay.Controls.Add(Me.Label7)
        Me.pnlAmtToPay.Controls.Add(Me.lblAmountDue)
        Me.pnlAmtToPay.Location = New System.Drawing.Point(4, 274)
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
        'lblAmtPaid
        '
        Me.lblAmtPaid.AutoSize = True
        Me.lblAmtPaid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmtPaid.Location = New System.Drawing.Point(270, 259)
        Me.lblAmtPaid.Name = "lblAmtPaid"
        Me.lblAmtPaid.Size = New System.Drawing.Size(107, 19)
        Me.lblAmtPaid.TabIndex = 80
        Me.lblAmtPaid.Text = "Amount Paid"
        '
        'pnlAmountDue
        '
        Me.pnlAmountDue.Controls.Add(Me.Label2)
        Me.pnlAmountDue.Controls.Add(Me.lblOldAmountdue)
        Me.pnlAmountDue.Location = New System.Drawing.Point(4, 3)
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
        Me.dtpDatePaid.Location = New System.Drawing.Point(252, 36)
        Me.dtpDatePaid.Name = "dtpDatePaid"
        Me.dtpDatePaid.Size = New System.Drawing.Size(130, 20)
        Me.dtpDatePaid.TabIndex = 79
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(249, 16)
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
        'txtAmountPaid
        '
        Me.txtAmountPaid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountPaid.ForeColor = System.Drawing.Color.Red
        Me.txtAmountPaid.Location = New System.Drawing.Point(270, 283)
        Me.txtAmountPaid.Masked = MaskedTextBox.Mask.Numeric
        Me.txtAmountPaid.Name = "txtAmountPaid"
        Me.txtAmountPaid.Size = New System.Drawing.Size(125, 26)
        Me.txtAmountPaid.TabIndex = 38
        Me.txtAmountPaid.Text = "0"
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Enabled = False
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.ImageIndex = 1
        Me.btnAdd.ImageList = Me.ImageList1
        Me.btnAdd.Location = New System.Drawing.Point(62, 315)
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
        'cboVendor
        '
        Me.cboVendor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVendor.FormattingEnabled = True
        Me.cboVendor.Location = New System.Drawing.Point(126, 62)
        Me.cboVendor.Name = "cboVendor"
        Me.cboVendor.Size = New System.Drawing.Size(268, 21)
        Me.cboVendor.TabIndex = 7
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(11, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(107, 16)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Choose Vendor:"
        '
        'lblID
        '
        Me.lblID.AutoSize = True
        Me.lblID.Location = New System.Drawing.Point(758, 288)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(26, 13)
        Me.lblID.TabIndex = 77
        Me.lblID.Text = "lblId"
        Me.lblID.Visible = False
        '
        'StiGroupBox1
        '
        Me.StiGroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StiGroupBox1.Controls.Add(Me.lvBills)
        Me.StiGroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.StiGroupBox1.Location = New System.Drawing.Point(423, 4)
        Me.StiGroupBox1.Name = "StiGroupBox1"
        Me.StiGroupBox1.Padding = New System.Windows.Forms.Padding(6, 17, 6, 6)
        Me.StiGroupBox1.Size = New System.Drawing.Size(578, 385)
        Me.StiGroupBox1.TabIndex = 76
        Me.StiGroupBox1.Text = "Bill Details"
        '
        'lvBills
        '
        Me.lvBills.AllColumns.Add(Me.OlvColumn9)
        Me.lvBills.AllColumns.Add(Me.OlvColumn5)
        Me.lvBills.AllColumns.Add(Me.OlvColumn4)
        Me.lvBills.AllColumns.Add(Me.OlvColumn1)
        Me.lvBills.AllColumns.Add(Me.OlvColumn8)
        Me.lvBills.AllColumns.Add(Me.OlvColumn7)
        Me.lvBills.AllColumns.Add(Me.OlvColumn10)
        Me.lvBills.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                Or System.Windows.Forms.AnchorStyles.Left) _
                Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvBills.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvBills.CellEditUseWholeCell = False
        Me.lvBills.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn9, Me.OlvColumn5, Me.OlvColumn4, Me.OlvColumn1, Me.OlvColumn8, Me.OlvColumn7, Me.OlvColumn10})
        Me.lvBills.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvBills.FullRowSelect = True
        Me.lvBills.GridLines = True
        Me.lvBills.HideSelection = False
        Me.lvBills.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvBills.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvBills.Location = New System.Drawing.Point(6, 20)
        Me.lvBills.Name = "lvBills"
        Me.lvBills.Size = New System.Drawing.Size(562, 347)
        Me.lvBills.TabIndex = 133
        Me.lvBills.UseCompatibleStateImageBehavior = False
        Me.lvBills.View = System.Windows.Forms.View.Details
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "Currency.currencysymbol"
        Me.OlvColumn9.AspectToStringFormat = ""
        Me.OlvColumn9.IsEditable = False
        Me.OlvColumn9.Text = "Cur"
        Me.OlvColumn9.Width = 39
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "Billchargetype.chargename"
        Me.OlvColumn5.Text = "Charge"
        Me.OlvColumn5.Width = 119
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "BillDate"
        Me.OlvColumn4.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn4.Text = "Date"
        Me.OlvColumn4.Width = 100
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "BillInvoicenumber"
        Me.OlvColumn1.Text = "Bill Ref#"
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "Billamount"
        Me.OlvColumn8.IsEditable = False
        Me.OlvColumn8.Text = "Bill Amount"
        Me.OlvColumn8.Width = 80
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "BillTotalPaid"
        Me.OlvColumn7.IsEditable = False
        Me.OlvColumn7.Text = "Paid"
        Me.OlvColumn7.Width = 90
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "billbalance"
        Me.OlvColumn10.Text = "Balance"
        Me.OlvColumn10.Width = 100
        '
        'lblMasterID
        '
        Me.lblMasterID.AutoSize = True
        Me.lblMasterID.Location = New System.Drawing.Point(452, 315)
        Me.lblMasterID.Name = "lblMasterID"
        Me.lblMasterID.Size = New System.Drawing.Size(58, 13)
        Me.lblMasterID.TabIndex = 79
        Me.lblMasterID.Text = "lblMasterId"
        Me.lblMasterID.Visible = False
        '
        'lblMessage
        '
        Me.lblMessage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMessage.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(452, 287)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(291, 20)
        Me.lblMessage.TabIndex = 80
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lblMessage.Visible = False
        '
        'lblPayId
        '
        Me.lblPayId.AutoSize = True
        Me.lblPayId.Location = New System.Drawing.Point(799, 290)
        Me.lblPayId.Name = "lblPayId"
        Me.lblPayId.Size = New System.Drawing.Size(34, 13)
        Me.lblPayId.TabIndex = 78
        Me.lblPayId.Text = "PayId"
        Me.lblPayId.Visible = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(433, 406)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(105, 15)
        Me.Label17.TabIndex = 88
        Me.Label17.Text = "Account Payable:"
        '
        'cboAccountsPayable
        '
        Me.cboAccountsPayable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAccountsPayable.FormattingEnabled = True
        Me.cboAccountsPayable.Location = New System.Drawing.Point(433, 424)
        Me.cboAccountsPayable.Name = "cboAccountsPayable"
        Me.cboAccountsPayable.Size = New System.Drawing.Size(465, 21)
        Me.cboAccountsPayable.TabIndex = 89
        '
        'UIPayBills
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1013, 463)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.cboAccountsPayable)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblID)
        Me.Controls.Add(Me.StiGroupBox1)
        Me.Controls.Add(Me.lblMasterID)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.lblPayId)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UIPayBills"
        Me.ShowInTaskbar = False
        Me.Text = "Pay Bills"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.pnlWitholdingTax.ResumeLayout(False)
        Me.pnlWitholdingTax.PerformLayout()
        Me.pnlCashInHand.ResumeLayout(False)
        Me.pnlCashInHand.PerformLayout()
        Me.pnlPettyCash.ResumeLayout(False)
        Me.pnlPettyCash.PerformLayout()
        Me.pnlCheque.ResumeLayout(False)
        Me.pnlCheque.PerformLayout()
        Me.pnlAmtToPay.ResumeLayout(False)
        Me.pnlAmtToPay.PerformLayout()
        Me.pnlAmountDue.ResumeLayout(False)
        Me.pnlAmountDue.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnlAmountpaid.ResumeLayout(False)
        Me.pnlAmountpaid.PerformLayout()
        Me.StiGroupBox1.ResumeLayout(False)
        CType(Me.lvBills, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents cboVendor As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents lblID As Label
    Friend WithEvents StiGroupBox1 As Stimulsoft.Controls.StiGroupBox
    Friend WithEvents lblMasterID As Label
    Friend WithEvents lblMessage As Label
    Friend WithEvents lblPayId As Label
    Friend WithEvents ErrorProvider1 As ErrorProvider
    Friend WithEvents pnlMain As Panel
    Friend WithEvents pnlAmtToPay As Panel
    Friend WithEvents Label7 As Label
    Friend WithEvents lblAmountDue As Label
    Friend WithEvents lblAmtPaid As Label
    Friend WithEvents pnlAmountDue As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents lblOldAmountdue As Label
    Friend WithEvents dtpDatePaid As DateTimePicker
    Friend WithEvents Label10 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label19 As Label
    Friend WithEvents lblInvoiceAmount As Label
    Friend WithEvents pnlAmountpaid As Panel
    Friend WithEvents Label4 As Label
    Friend WithEvents lblAmountPaid As Label
    Friend WithEvents txtAmountPaid As MaskedTextBox.MaskedTextBox
    Friend WithEvents btnAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents pnlPettyCash As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents lblPettyCash As Label
    Friend WithEvents pnlCashInHand As Panel
    Friend WithEvents Label9 As Label
    Friend WithEvents lblCashInHand As Label
    Friend WithEvents cboCashTransfer As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCashTransfer As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents MaskedTextBox1 As MaskedTextBox.MaskedTextBox
    Friend WithEvents cboCashBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents pnlCheque As System.Windows.Forms.Panel
    Friend WithEvents txtChequeNumber As MaskedTextBox.MaskedTextBox
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtBillCurRate As MaskedTextBox.MaskedTextBox
    Friend WithEvents lvBills As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn9 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn8 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn10 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lnkAddBank As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents pnlWitholdingTax As System.Windows.Forms.Panel
    Friend WithEvents cboWitholdingTaxAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtWHTAmount As MaskedTextBox.MaskedTextBox
    Friend WithEvents lblWHTAmount As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lnkWithholdingTax As System.Windows.Forms.LinkLabel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cboAccountsPayable As Stimulsoft.Controls.StiComboBox
End Class
