<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIClientTransportPayment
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIClientTransportPayment))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pnlClientname = New System.Windows.Forms.Panel()
        Me.txtClientName = New System.Windows.Forms.TextBox()
        Me.chkbxDebitNote = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chkboxDeposit = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.pnlCashInHand = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblCashInHand = New System.Windows.Forms.Label()
        Me.cboCashTransfer = New Stimulsoft.Controls.StiComboBox()
        Me.lblCashTransfer = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlCheque = New System.Windows.Forms.Panel()
        Me.txtChequeNo = New MaskedTextBox.MaskedTextBox()
        Me.cboCashBank = New Stimulsoft.Controls.StiComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.pnlCurAmtToPay = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblCurAmtSymbol = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblCurAmtToPay = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtPayNotes = New System.Windows.Forms.TextBox()
        Me.pnlAmtToPay = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblAmountDue = New System.Windows.Forms.Label()
        Me.lblPayMode = New System.Windows.Forms.Label()
        Me.lblAmtPaid = New System.Windows.Forms.Label()
        Me.pnlAmountDue = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblOldAmountdue = New System.Windows.Forms.Label()
        Me.lblClientNo = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.dtpDatePaid = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.pnlAmountpaid = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblAmountPaid = New System.Windows.Forms.Label()
        Me.txtAmountPaid = New MaskedTextBox.MaskedTextBox()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.lblPaymentNotes = New System.Windows.Forms.Label()
        Me.cboClient = New Stimulsoft.Controls.StiComboBox()
        Me.lblCboClientName = New System.Windows.Forms.Label()
        Me.pnlInvAmount = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblInvoiceAmount = New System.Windows.Forms.Label()
        Me.tpOpenInvoice = New Janus.Windows.UI.Tab.UITabPage()
        Me.pnlInvoices = New System.Windows.Forms.Panel()
        Me.lvInvoices = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblTotalDue = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblInvoiceID = New System.Windows.Forms.Label()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.pnlACTotDepsNBal = New System.Windows.Forms.Panel()
        Me.lblCurBal = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblInvoiceNo = New System.Windows.Forms.Label()
        Me.StiGroupBox1 = New Stimulsoft.Controls.StiGroupBox()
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
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblPayId = New System.Windows.Forms.Label()
        Me.lblOHseID = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblClientId = New System.Windows.Forms.Label()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.chkbxWHT = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.chkbxAccount = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.pnlWitholdingTax = New System.Windows.Forms.Panel()
        Me.cboWitholdingTaxAccount = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtWHTAmount = New MaskedTextBox.MaskedTextBox()
        Me.chkbxWithholdingInvoices = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.lblWHTAmount = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lnkWithholdingTax = New System.Windows.Forms.LinkLabel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.cboCreditAccount = New Stimulsoft.Controls.StiComboBox()
        Me.lblAccountDep = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.GroupBox1.SuspendLayout()
        Me.pnlClientname.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.pnlCashInHand.SuspendLayout()
        Me.pnlCheque.SuspendLayout()
        CType(Me.pnlCurAmtToPay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCurAmtToPay.SuspendLayout()
        Me.pnlAmtToPay.SuspendLayout()
        Me.pnlAmountDue.SuspendLayout()
        Me.pnlAmountpaid.SuspendLayout()
        Me.pnlInvAmount.SuspendLayout()
        Me.tpOpenInvoice.SuspendLayout()
        Me.pnlInvoices.SuspendLayout()
        Me.pnlACTotDepsNBal.SuspendLayout()
        Me.StiGroupBox1.SuspendLayout()
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTab1.SuspendLayout()
        Me.tpPreviousPayments.SuspendLayout()
        Me.tpPreviousDeposits.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlWitholdingTax.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.pnlClientname)
        Me.GroupBox1.Controls.Add(Me.chkbxDebitNote)
        Me.GroupBox1.Controls.Add(Me.chkboxDeposit)
        Me.GroupBox1.Controls.Add(Me.pnlMain)
        Me.GroupBox1.Controls.Add(Me.cboClient)
        Me.GroupBox1.Controls.Add(Me.lblCboClientName)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(405, 488)
        Me.GroupBox1.TabIndex = 83
        Me.GroupBox1.TabStop = False
        '
        'pnlClientname
        '
        Me.pnlClientname.Controls.Add(Me.txtClientName)
        Me.pnlClientname.Location = New System.Drawing.Point(9, 58)
        Me.pnlClientname.Name = "pnlClientname"
        Me.pnlClientname.Size = New System.Drawing.Size(382, 47)
        Me.pnlClientname.TabIndex = 77
        Me.pnlClientname.Visible = False
        '
        'txtClientName
        '
        Me.txtClientName.BackColor = System.Drawing.Color.White
        Me.txtClientName.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClientName.ForeColor = System.Drawing.Color.Red
        Me.txtClientName.Location = New System.Drawing.Point(3, 6)
        Me.txtClientName.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.txtClientName.Multiline = True
        Me.txtClientName.Name = "txtClientName"
        Me.txtClientName.ReadOnly = True
        Me.txtClientName.Size = New System.Drawing.Size(357, 34)
        Me.txtClientName.TabIndex = 76
        Me.txtClientName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'chkbxDebitNote
        '
        Me.chkbxDebitNote.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxDebitNote.Location = New System.Drawing.Point(140, 10)
        Me.chkbxDebitNote.Name = "chkbxDebitNote"
        Me.chkbxDebitNote.Size = New System.Drawing.Size(187, 16)
        Me.chkbxDebitNote.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkbxDebitNote.TabIndex = 80
        Me.chkbxDebitNote.Text = "Accumulated Invoices Payment"
        Me.chkbxDebitNote.Values.Text = "Accumulated Invoices Payment"
        Me.chkbxDebitNote.Visible = False
        '
        'chkboxDeposit
        '
        Me.chkboxDeposit.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkboxDeposit.Location = New System.Drawing.Point(4, 10)
        Me.chkboxDeposit.Name = "chkboxDeposit"
        Me.chkboxDeposit.Size = New System.Drawing.Size(121, 18)
        Me.chkboxDeposit.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkboxDeposit.TabIndex = 0
        Me.chkboxDeposit.Text = "Deposit Payment"
        Me.chkboxDeposit.Values.Text = "Deposit Payment"
        Me.chkboxDeposit.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.pnlCashInHand)
        Me.pnlMain.Controls.Add(Me.cboCashTransfer)
        Me.pnlMain.Controls.Add(Me.lblCashTransfer)
        Me.pnlMain.Controls.Add(Me.pnlCheque)
        Me.pnlMain.Controls.Add(Me.pnlCurAmtToPay)
        Me.pnlMain.Controls.Add(Me.txtPayNotes)
        Me.pnlMain.Controls.Add(Me.pnlAmtToPay)
        Me.pnlMain.Controls.Add(Me.lblPayMode)
        Me.pnlMain.Controls.Add(Me.lblAmtPaid)
        Me.pnlMain.Controls.Add(Me.pnlAmountDue)
        Me.pnlMain.Controls.Add(Me.lblClientNo)
        Me.pnlMain.Controls.Add(Me.Label17)
        Me.pnlMain.Controls.Add(Me.dtpDatePaid)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.pnlAmountpaid)
        Me.pnlMain.Controls.Add(Me.txtAmountPaid)
        Me.pnlMain.Controls.Add(Me.btnAdd)
        Me.pnlMain.Controls.Add(Me.lblPaymentNotes)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(3, 107)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(396, 332)
        Me.pnlMain.TabIndex = 2
        '
        'pnlCashInHand
        '
        Me.pnlCashInHand.Controls.Add(Me.Label26)
        Me.pnlCashInHand.Controls.Add(Me.lblCashInHand)
        Me.pnlCashInHand.Location = New System.Drawing.Point(15, 98)
        Me.pnlCashInHand.Name = "pnlCashInHand"
        Me.pnlCashInHand.Size = New System.Drawing.Size(225, 26)
        Me.pnlCashInHand.TabIndex = 89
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
        Me.cboCashTransfer.Location = New System.Drawing.Point(104, 63)
        Me.cboCashTransfer.Name = "cboCashTransfer"
        Me.cboCashTransfer.Size = New System.Drawing.Size(283, 21)
        Me.cboCashTransfer.Sorted = True
        Me.cboCashTransfer.TabIndex = 90
        '
        'lblCashTransfer
        '
        Me.lblCashTransfer.Location = New System.Drawing.Point(10, 63)
        Me.lblCashTransfer.Name = "lblCashTransfer"
        Me.lblCashTransfer.Size = New System.Drawing.Size(98, 20)
        Me.lblCashTransfer.TabIndex = 88
        Me.lblCashTransfer.Values.Text = "Transfer To (Dr):"
        '
        'pnlCheque
        '
        Me.pnlCheque.Controls.Add(Me.txtChequeNo)
        Me.pnlCheque.Controls.Add(Me.cboCashBank)
        Me.pnlCheque.Controls.Add(Me.Label27)
        Me.pnlCheque.Location = New System.Drawing.Point(4, 89)
        Me.pnlCheque.Name = "pnlCheque"
        Me.pnlCheque.Size = New System.Drawing.Size(382, 29)
        Me.pnlCheque.TabIndex = 87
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
        'pnlCurAmtToPay
        '
        Me.pnlCurAmtToPay.Controls.Add(Me.lblCurAmtSymbol)
        Me.pnlCurAmtToPay.Controls.Add(Me.lblCurAmtToPay)
        Me.pnlCurAmtToPay.Location = New System.Drawing.Point(263, 128)
        Me.pnlCurAmtToPay.Name = "pnlCurAmtToPay"
        Me.pnlCurAmtToPay.Size = New System.Drawing.Size(127, 25)
        Me.pnlCurAmtToPay.TabIndex = 84
        Me.pnlCurAmtToPay.Visible = False
        '
        'lblCurAmtSymbol
        '
        Me.lblCurAmtSymbol.Location = New System.Drawing.Point(3, 3)
        Me.lblCurAmtSymbol.Name = "lblCurAmtSymbol"
        Me.lblCurAmtSymbol.Size = New System.Drawing.Size(37, 18)
        Me.lblCurAmtSymbol.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurAmtSymbol.TabIndex = 1
        Me.lblCurAmtSymbol.Values.Text = "GH$"
        '
        'lblCurAmtToPay
        '
        Me.lblCurAmtToPay.Location = New System.Drawing.Point(39, 3)
        Me.lblCurAmtToPay.Name = "lblCurAmtToPay"
        Me.lblCurAmtToPay.Size = New System.Drawing.Size(18, 18)
        Me.lblCurAmtToPay.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurAmtToPay.TabIndex = 0
        Me.lblCurAmtToPay.Values.Text = "0"
        '
        'txtPayNotes
        '
        Me.txtPayNotes.Location = New System.Drawing.Point(122, 248)
        Me.txtPayNotes.MaxLength = 50
        Me.txtPayNotes.Multiline = True
        Me.txtPayNotes.Name = "txtPayNotes"
        Me.txtPayNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPayNotes.Size = New System.Drawing.Size(250, 37)
        Me.txtPayNotes.TabIndex = 6
        '
        'pnlAmtToPay
        '
        Me.pnlAmtToPay.Controls.Add(Me.Label7)
        Me.pnlAmtToPay.Controls.Add(Me.lblAmountDue)
        Me.pnlAmtToPay.Location = New System.Drawing.Point(4, 170)
        Me.pnlAmtToPay.Name = "pnlAmtToPay"
        Me.pnlAmtToPay.Size = New System.Drawing.Size(245, 37)
        Me.pnlAmtToPay.TabIndex = 81
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(21, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 14)
        Me.Label7.TabIndex = 80
        Me.Label7.Text = "Amount to Pay:"
        '
        'lblAmountDue
        '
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
        Me.lblPayMode.Location = New System.Drawing.Point(292, 182)
        Me.lblPayMode.Name = "lblPayMode"
        Me.lblPayMode.Size = New System.Drawing.Size(84, 15)
        Me.lblPayMode.TabIndex = 82
        Me.lblPayMode.Text = "Deposit Made"
        Me.lblPayMode.Visible = False
        '
        'lblAmtPaid
        '
        Me.lblAmtPaid.AutoSize = True
        Me.lblAmtPaid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmtPaid.Location = New System.Drawing.Point(7, 217)
        Me.lblAmtPaid.Name = "lblAmtPaid"
        Me.lblAmtPaid.Size = New System.Drawing.Size(77, 14)
        Me.lblAmtPaid.TabIndex = 80
        Me.lblAmtPaid.Text = "Amount Paid"
        '
        'pnlAmountDue
        '
        Me.pnlAmountDue.Controls.Add(Me.Label2)
        Me.pnlAmountDue.Controls.Add(Me.lblOldAmountdue)
        Me.pnlAmountDue.Location = New System.Drawing.Point(4, 25)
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
        'lblClientNo
        '
        Me.lblClientNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClientNo.ForeColor = System.Drawing.Color.Red
        Me.lblClientNo.Location = New System.Drawing.Point(107, 5)
        Me.lblClientNo.Name = "lblClientNo"
        Me.lblClientNo.Size = New System.Drawing.Size(105, 14)
        Me.lblClientNo.TabIndex = 73
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(4, 7)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(99, 14)
        Me.Label17.TabIndex = 73
        Me.Label17.Text = "Client's Number:"
        Me.Label17.Visible = False
        '
        'dtpDatePaid
        '
        Me.dtpDatePaid.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDatePaid.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDatePaid.Location = New System.Drawing.Point(119, 146)
        Me.dtpDatePaid.Name = "dtpDatePaid"
        Me.dtpDatePaid.Size = New System.Drawing.Size(130, 20)
        Me.dtpDatePaid.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(54, 149)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 14)
        Me.Label10.TabIndex = 78
        Me.Label10.Text = "Date Paid:"
        '
        'pnlAmountpaid
        '
        Me.pnlAmountpaid.Controls.Add(Me.Label4)
        Me.pnlAmountpaid.Controls.Add(Me.lblAmountPaid)
        Me.pnlAmountpaid.Location = New System.Drawing.Point(219, 30)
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
        'txtAmountPaid
        '
        Me.txtAmountPaid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountPaid.ForeColor = System.Drawing.Color.Red
        Me.txtAmountPaid.Location = New System.Drawing.Point(121, 213)
        Me.txtAmountPaid.Masked = MaskedTextBox.Mask.Decimal
        Me.txtAmountPaid.Name = "txtAmountPaid"
        Me.txtAmountPaid.Size = New System.Drawing.Size(107, 26)
        Me.txtAmountPaid.TabIndex = 5
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Enabled = False
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.ImageIndex = 1
        Me.btnAdd.ImageList = Me.ImageList1
        Me.btnAdd.Location = New System.Drawing.Point(121, 287)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(240, 31)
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
        Me.lblPaymentNotes.Location = New System.Drawing.Point(10, 248)
        Me.lblPaymentNotes.Name = "lblPaymentNotes"
        Me.lblPaymentNotes.Size = New System.Drawing.Size(93, 14)
        Me.lblPaymentNotes.TabIndex = 5
        Me.lblPaymentNotes.Text = "Payment Notes:"
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(97, 32)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(275, 21)
        Me.cboClient.TabIndex = 7
        '
        'lblCboClientName
        '
        Me.lblCboClientName.AutoSize = True
        Me.lblCboClientName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCboClientName.Location = New System.Drawing.Point(3, 34)
        Me.lblCboClientName.Name = "lblCboClientName"
        Me.lblCboClientName.Size = New System.Drawing.Size(88, 15)
        Me.lblCboClientName.TabIndex = 6
        Me.lblCboClientName.Text = "Choose Client:"
        '
        'pnlInvAmount
        '
        Me.pnlInvAmount.Controls.Add(Me.Label19)
        Me.pnlInvAmount.Controls.Add(Me.lblInvoiceAmount)
        Me.pnlInvAmount.Location = New System.Drawing.Point(234, 314)
        Me.pnlInvAmount.Name = "pnlInvAmount"
        Me.pnlInvAmount.Size = New System.Drawing.Size(173, 28)
        Me.pnlInvAmount.TabIndex = 74
        Me.pnlInvAmount.Visible = False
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
        Me.lblInvoiceAmount.Location = New System.Drawing.Point(90, 6)
        Me.lblInvoiceAmount.Name = "lblInvoiceAmount"
        Me.lblInvoiceAmount.Size = New System.Drawing.Size(14, 15)
        Me.lblInvoiceAmount.TabIndex = 73
        Me.lblInvoiceAmount.Text = "0"
        '
        'tpOpenInvoice
        '
        Me.tpOpenInvoice.Controls.Add(Me.pnlInvoices)
        Me.tpOpenInvoice.Controls.Add(Me.lblTotalDue)
        Me.tpOpenInvoice.Controls.Add(Me.Label20)
        Me.tpOpenInvoice.Controls.Add(Me.lblMessage)
        Me.tpOpenInvoice.Controls.Add(Me.Label13)
        Me.tpOpenInvoice.Controls.Add(Me.Label14)
        Me.tpOpenInvoice.Controls.Add(Me.lblInvoiceID)
        Me.tpOpenInvoice.Controls.Add(Me.txtNotes)
        Me.tpOpenInvoice.Location = New System.Drawing.Point(1, 21)
        Me.tpOpenInvoice.Name = "tpOpenInvoice"
        Me.tpOpenInvoice.Size = New System.Drawing.Size(492, 238)
        Me.tpOpenInvoice.TabIndex = 0
        Me.tpOpenInvoice.Text = "Open Invoices"
        '
        'pnlInvoices
        '
        Me.pnlInvoices.Controls.Add(Me.lvInvoices)
        Me.pnlInvoices.Location = New System.Drawing.Point(0, 3)
        Me.pnlInvoices.Name = "pnlInvoices"
        Me.pnlInvoices.Size = New System.Drawing.Size(489, 151)
        Me.pnlInvoices.TabIndex = 81
        '
        'lvInvoices
        '
        Me.lvInvoices.BackColor = System.Drawing.Color.White
        Me.lvInvoices.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader9, Me.ColumnHeader11, Me.ColumnHeader10})
        Me.lvInvoices.FullRowSelect = True
        Me.lvInvoices.GridLines = True
        Me.lvInvoices.HideSelection = False
        Me.lvInvoices.Location = New System.Drawing.Point(3, 3)
        Me.lvInvoices.MultiSelect = False
        Me.lvInvoices.Name = "lvInvoices"
        Me.lvInvoices.Size = New System.Drawing.Size(483, 145)
        Me.lvInvoices.TabIndex = 73
        Me.lvInvoices.UseCompatibleStateImageBehavior = False
        Me.lvInvoices.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Invoice Number"
        Me.ColumnHeader4.Width = 107
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Destination"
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
        'lblTotalDue
        '
        Me.lblTotalDue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalDue.Location = New System.Drawing.Point(283, 157)
        Me.lblTotalDue.Name = "lblTotalDue"
        Me.lblTotalDue.Size = New System.Drawing.Size(117, 23)
        Me.lblTotalDue.TabIndex = 76
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(188, 158)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(87, 15)
        Me.Label20.TabIndex = 76
        Me.Label20.Text = "Total Invoices:"
        '
        'lblMessage
        '
        Me.lblMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblMessage.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(210, 188)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(187, 20)
        Me.lblMessage.TabIndex = 73
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(1, 160)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(47, 13)
        Me.Label13.TabIndex = 75
        Me.Label13.Text = "NOTES:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(3, 188)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(61, 13)
        Me.Label14.TabIndex = 72
        Me.Label14.Text = "lblInvoiceId"
        Me.Label14.Visible = False
        '
        'lblInvoiceID
        '
        Me.lblInvoiceID.AutoSize = True
        Me.lblInvoiceID.Location = New System.Drawing.Point(70, 189)
        Me.lblInvoiceID.Name = "lblInvoiceID"
        Me.lblInvoiceID.Size = New System.Drawing.Size(13, 13)
        Me.lblInvoiceID.TabIndex = 72
        Me.lblInvoiceID.Text = "0"
        Me.lblInvoiceID.Visible = False
        '
        'txtNotes
        '
        Me.txtNotes.BackColor = System.Drawing.Color.White
        Me.txtNotes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNotes.Location = New System.Drawing.Point(51, 160)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ReadOnly = True
        Me.txtNotes.Size = New System.Drawing.Size(131, 41)
        Me.txtNotes.TabIndex = 74
        '
        'pnlACTotDepsNBal
        '
        Me.pnlACTotDepsNBal.Controls.Add(Me.lblCurBal)
        Me.pnlACTotDepsNBal.Controls.Add(Me.KryptonLabel2)
        Me.pnlACTotDepsNBal.Location = New System.Drawing.Point(9, 272)
        Me.pnlACTotDepsNBal.Name = "pnlACTotDepsNBal"
        Me.pnlACTotDepsNBal.Size = New System.Drawing.Size(401, 35)
        Me.pnlACTotDepsNBal.TabIndex = 79
        '
        'lblCurBal
        '
        Me.lblCurBal.Location = New System.Drawing.Point(198, 4)
        Me.lblCurBal.Name = "lblCurBal"
        Me.lblCurBal.Size = New System.Drawing.Size(19, 19)
        Me.lblCurBal.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblCurBal.StateCommon.ShortText.Color2 = System.Drawing.Color.Red
        Me.lblCurBal.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurBal.TabIndex = 0
        Me.lblCurBal.Values.Text = "0"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(20, 3)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(155, 19)
        Me.KryptonLabel2.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel2.StateCommon.ShortText.Color2 = System.Drawing.Color.Red
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 0
        Me.KryptonLabel2.Values.Text = "Client Current Balance:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(3, 7)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 13)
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
        'StiGroupBox1
        '
        Me.StiGroupBox1.Controls.Add(Me.pnlACTotDepsNBal)
        Me.StiGroupBox1.Controls.Add(Me.lblID)
        Me.StiGroupBox1.Controls.Add(Me.UiTab1)
        Me.StiGroupBox1.Controls.Add(Me.Panel1)
        Me.StiGroupBox1.Controls.Add(Me.pnlInvAmount)
        Me.StiGroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.StiGroupBox1.Location = New System.Drawing.Point(415, 70)
        Me.StiGroupBox1.Name = "StiGroupBox1"
        Me.StiGroupBox1.Padding = New System.Windows.Forms.Padding(6, 17, 6, 6)
        Me.StiGroupBox1.Size = New System.Drawing.Size(515, 342)
        Me.StiGroupBox1.TabIndex = 84
        '
        'lblID
        '
        Me.lblID.AutoSize = True
        Me.lblID.Location = New System.Drawing.Point(80, 316)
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
        Me.UiTab1.Size = New System.Drawing.Size(494, 260)
        Me.UiTab1.TabIndex = 74
        Me.UiTab1.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tpOpenInvoice, Me.tpPreviousPayments, Me.tpPreviousDeposits})
        Me.UiTab1.VisualStyle = CType(1, Janus.Windows.UI.Tab.TabVisualStyle)
        '
        'tpPreviousPayments
        '
        Me.tpPreviousPayments.Controls.Add(Me.lvResults)
        Me.tpPreviousPayments.Location = New System.Drawing.Point(1, 21)
        Me.tpPreviousPayments.Name = "tpPreviousPayments"
        Me.tpPreviousPayments.Size = New System.Drawing.Size(409, 238)
        Me.tpPreviousPayments.TabIndex = 1
        Me.tpPreviousPayments.TabVisible = False
        Me.tpPreviousPayments.Text = "Previous Invoice Payments"
        '
        'lvResults
        '
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader5})
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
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
        Me.tpPreviousDeposits.Size = New System.Drawing.Size(409, 238)
        Me.tpPreviousDeposits.TabIndex = 2
        Me.tpPreviousDeposits.TabVisible = False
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
        Me.lvCreditpayments.HideSelection = False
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
        Me.Panel1.Location = New System.Drawing.Point(6, 313)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(48, 26)
        Me.Panel1.TabIndex = 74
        Me.Panel1.Visible = False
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
        Me.lblOHseID.Location = New System.Drawing.Point(25, 7)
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
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(944, 31)
        Me.KryptonHeader1.TabIndex = 85
        Me.KryptonHeader1.Values.Description = "Receive Invoice Payments and Deposits"
        Me.KryptonHeader1.Values.Heading = "Customer Payments"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'chkbxWHT
        '
        Me.chkbxWHT.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxWHT.Location = New System.Drawing.Point(698, 45)
        Me.chkbxWHT.Name = "chkbxWHT"
        Me.chkbxWHT.Size = New System.Drawing.Size(143, 20)
        Me.chkbxWHT.TabIndex = 89
        Me.chkbxWHT.Text = "Takes WithholdingTax"
        Me.chkbxWHT.Values.Text = "Takes WithholdingTax"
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
        'chkbxAccount
        '
        Me.chkbxAccount.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxAccount.Location = New System.Drawing.Point(421, 48)
        Me.chkbxAccount.Name = "chkbxAccount"
        Me.chkbxAccount.Size = New System.Drawing.Size(190, 16)
        Me.chkbxAccount.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkbxAccount.TabIndex = 87
        Me.chkbxAccount.Text = "A/c Payment (Clear all Invoices)"
        Me.chkbxAccount.Values.Text = "A/c Payment (Clear all Invoices)"
        Me.chkbxAccount.Visible = False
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
        Me.pnlWitholdingTax.Location = New System.Drawing.Point(415, 427)
        Me.pnlWitholdingTax.Name = "pnlWitholdingTax"
        Me.pnlWitholdingTax.Size = New System.Drawing.Size(529, 77)
        Me.pnlWitholdingTax.TabIndex = 93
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
        Me.txtWHTAmount.Masked = MaskedTextBox.Mask.Decimal
        Me.txtWHTAmount.Name = "txtWHTAmount"
        Me.txtWHTAmount.Size = New System.Drawing.Size(150, 26)
        Me.txtWHTAmount.TabIndex = 97
        '
        'chkbxWithholdingInvoices
        '
        Me.chkbxWithholdingInvoices.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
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
        Me.lblWHTAmount.Size = New System.Drawing.Size(13, 13)
        Me.lblWHTAmount.TabIndex = 94
        Me.lblWHTAmount.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(143, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 13)
        Me.Label1.TabIndex = 95
        Me.Label1.Text = "WHT Amount:"
        '
        'lnkWithholdingTax
        '
        Me.lnkWithholdingTax.AutoSize = True
        Me.lnkWithholdingTax.Enabled = False
        Me.lnkWithholdingTax.Location = New System.Drawing.Point(215, 58)
        Me.lnkWithholdingTax.Name = "lnkWithholdingTax"
        Me.lnkWithholdingTax.Size = New System.Drawing.Size(110, 13)
        Me.lnkWithholdingTax.TabIndex = 93
        Me.lnkWithholdingTax.TabStop = True
        Me.lnkWithholdingTax.Text = "Apply WithholdingTax"
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.Controls.Add(Me.cboCreditAccount)
        Me.Panel3.Controls.Add(Me.lblAccountDep)
        Me.Panel3.Location = New System.Drawing.Point(12, 451)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(387, 30)
        Me.Panel3.TabIndex = 94
        '
        'cboCreditAccount
        '
        Me.cboCreditAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCreditAccount.FormattingEnabled = True
        Me.cboCreditAccount.Location = New System.Drawing.Point(108, 3)
        Me.cboCreditAccount.Name = "cboCreditAccount"
        Me.cboCreditAccount.Size = New System.Drawing.Size(271, 21)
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
        'UIClientTransportPayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(944, 520)
        Me.Controls.Add(Me.pnlWitholdingTax)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.StiGroupBox1)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.Controls.Add(Me.chkbxWHT)
        Me.Controls.Add(Me.chkbxAccount)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UIClientTransportPayment"
        Me.Text = "Client Transport Payment"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlClientname.ResumeLayout(False)
        Me.pnlClientname.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.pnlCashInHand.ResumeLayout(False)
        Me.pnlCashInHand.PerformLayout()
        Me.pnlCheque.ResumeLayout(False)
        Me.pnlCheque.PerformLayout()
        CType(Me.pnlCurAmtToPay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCurAmtToPay.ResumeLayout(False)
        Me.pnlCurAmtToPay.PerformLayout()
        Me.pnlAmtToPay.ResumeLayout(False)
        Me.pnlAmtToPay.PerformLayout()
        Me.pnlAmountDue.ResumeLayout(False)
        Me.pnlAmountDue.PerformLayout()
        Me.pnlAmountpaid.ResumeLayout(False)
        Me.pnlAmountpaid.PerformLayout()
        Me.pnlInvAmount.ResumeLayout(False)
        Me.pnlInvAmount.PerformLayout()
        Me.tpOpenInvoice.ResumeLayout(False)
        Me.tpOpenInvoice.PerformLayout()
        Me.pnlInvoices.ResumeLayout(False)
        Me.pnlACTotDepsNBal.ResumeLayout(False)
        Me.pnlACTotDepsNBal.PerformLayout()
        Me.StiGroupBox1.ResumeLayout(False)
        Me.StiGroupBox1.PerformLayout()
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTab1.ResumeLayout(False)
        Me.tpPreviousPayments.ResumeLayout(False)
        Me.tpPreviousDeposits.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlWitholdingTax.ResumeLayout(False)
        Me.pnlWitholdingTax.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents pnlClientname As System.Windows.Forms.Panel
    Friend WithEvents txtClientName As System.Windows.Forms.TextBox
    Friend WithEvents chkbxDebitNote As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents chkboxDeposit As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents pnlCurAmtToPay As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblCurAmtSymbol As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblCurAmtToPay As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtPayNotes As System.Windows.Forms.TextBox
    Friend WithEvents pnlAmtToPay As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblAmountDue As System.Windows.Forms.Label
    Friend WithEvents lblPayMode As System.Windows.Forms.Label
    Friend WithEvents lblAmtPaid As System.Windows.Forms.Label
    Friend WithEvents pnlAmountDue As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblOldAmountdue As System.Windows.Forms.Label
    Friend WithEvents lblClientNo As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents dtpDatePaid As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents pnlInvAmount As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblInvoiceAmount As System.Windows.Forms.Label
    Friend WithEvents pnlAmountpaid As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblAmountPaid As System.Windows.Forms.Label
    Friend WithEvents txtAmountPaid As MaskedTextBox.MaskedTextBox
    Friend WithEvents btnAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents lblPaymentNotes As System.Windows.Forms.Label
    Friend WithEvents cboClient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCboClientName As System.Windows.Forms.Label
    Friend WithEvents tpOpenInvoice As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents pnlInvoices As System.Windows.Forms.Panel
    Friend WithEvents lvInvoices As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblTotalDue As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblInvoiceID As System.Windows.Forms.Label
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents pnlACTotDepsNBal As System.Windows.Forms.Panel
    Friend WithEvents lblCurBal As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblInvoiceNo As System.Windows.Forms.Label
    Friend WithEvents StiGroupBox1 As Stimulsoft.Controls.StiGroupBox
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents UiTab1 As Janus.Windows.UI.Tab.UITab
    Friend WithEvents tpPreviousPayments As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents tpPreviousDeposits As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lvCreditpayments As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblPayId As System.Windows.Forms.Label
    Friend WithEvents lblOHseID As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblClientId As System.Windows.Forms.Label
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents chkbxWHT As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents chkbxAccount As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents pnlCashInHand As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblCashInHand As System.Windows.Forms.Label
    Friend WithEvents cboCashTransfer As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCashTransfer As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pnlCheque As System.Windows.Forms.Panel
    Friend WithEvents txtChequeNo As MaskedTextBox.MaskedTextBox
    Friend WithEvents cboCashBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents pnlWitholdingTax As System.Windows.Forms.Panel
    Friend WithEvents cboWitholdingTaxAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtWHTAmount As MaskedTextBox.MaskedTextBox
    Friend WithEvents chkbxWithholdingInvoices As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents lblWHTAmount As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lnkWithholdingTax As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents cboCreditAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblAccountDep As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
