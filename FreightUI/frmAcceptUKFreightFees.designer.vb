<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAcceptUKFreightFees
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAcceptUKFreightFees))
        Me.lblAmountDue = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.cboTransferToBank = New Stimulsoft.Controls.StiComboBox()
        Me.CboTransferFrom = New Stimulsoft.Controls.StiComboBox()
        Me.lblTransfer = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.pnlLocalConvert = New System.Windows.Forms.Panel()
        Me.lblLocalCurrency = New System.Windows.Forms.Label()
        Me.lblConvertedAmtDue = New System.Windows.Forms.Label()
        Me.lblFreightCurrency = New System.Windows.Forms.Label()
        Me.pnlCheque = New System.Windows.Forms.Panel()
        Me.lblCurr1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblChequeAmount = New System.Windows.Forms.Label()
        Me.pnlCashInHand = New System.Windows.Forms.Panel()
        Me.lblCurr2 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblCashInHand = New System.Windows.Forms.Label()
        Me.pnlLocalBank = New System.Windows.Forms.Panel()
        Me.cboCashBank = New Stimulsoft.Controls.StiComboBox()
        Me.txtChequeNo = New MaskedTextBox.MaskedTextBox()
        Me.lblCurrency = New System.Windows.Forms.Label()
        Me.cboCashTransfer = New Stimulsoft.Controls.StiComboBox()
        Me.lblCashTransfer = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlAmountDue = New System.Windows.Forms.Panel()
        Me.lblOldAmountdue = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblClientNo = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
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
        Me.lblAmtPaid = New System.Windows.Forms.Label()
        Me.lnkBank = New System.Windows.Forms.LinkLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblInvoiceNo = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblInvoiceID = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblPayId = New System.Windows.Forms.Label()
        Me.lblOHseID = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblClientId = New System.Windows.Forms.Label()
        Me.lblCredits = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblID = New System.Windows.Forms.Label()
        Me.StiGroupBox1 = New Stimulsoft.Controls.StiGroupBox()
        Me.lvFreight = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.pnlPrevoiuscredits = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblPreviouscredit = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.btnReceipt = New Stimulsoft.Controls.StiButton()
        Me.GroupBox1.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.pnlLocalConvert.SuspendLayout()
        Me.pnlCheque.SuspendLayout()
        Me.pnlCashInHand.SuspendLayout()
        Me.pnlLocalBank.SuspendLayout()
        Me.pnlAmountDue.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnlAmountpaid.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.StiGroupBox1.SuspendLayout()
        Me.pnlPrevoiuscredits.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblAmountDue
        '
        Me.lblAmountDue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAmountDue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblAmountDue.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmountDue.ForeColor = System.Drawing.Color.Red
        Me.lblAmountDue.Location = New System.Drawing.Point(59, 22)
        Me.lblAmountDue.Name = "lblAmountDue"
        Me.lblAmountDue.Size = New System.Drawing.Size(91, 23)
        Me.lblAmountDue.TabIndex = 84
        Me.lblAmountDue.Text = "0"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pnlMain)
        Me.GroupBox1.Location = New System.Drawing.Point(2, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(462, 481)
        Me.GroupBox1.TabIndex = 85
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Freight Billing Details"
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.cboTransferToBank)
        Me.pnlMain.Controls.Add(Me.CboTransferFrom)
        Me.pnlMain.Controls.Add(Me.lblTransfer)
        Me.pnlMain.Controls.Add(Me.GroupBox2)
        Me.pnlMain.Controls.Add(Me.pnlCheque)
        Me.pnlMain.Controls.Add(Me.pnlCashInHand)
        Me.pnlMain.Controls.Add(Me.pnlLocalBank)
        Me.pnlMain.Controls.Add(Me.lblCurrency)
        Me.pnlMain.Controls.Add(Me.cboCashTransfer)
        Me.pnlMain.Controls.Add(Me.lblCashTransfer)
        Me.pnlMain.Controls.Add(Me.pnlAmountDue)
        Me.pnlMain.Controls.Add(Me.lblClientNo)
        Me.pnlMain.Controls.Add(Me.Label17)
        Me.pnlMain.Controls.Add(Me.dtpDatePaid)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.Panel2)
        Me.pnlMain.Controls.Add(Me.pnlAmountpaid)
        Me.pnlMain.Controls.Add(Me.txtAmountPaid)
        Me.pnlMain.Controls.Add(Me.btnAdd)
        Me.pnlMain.Controls.Add(Me.lblAmtPaid)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(6, 20)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(450, 455)
        Me.pnlMain.TabIndex = 11
        '
        'cboTransferToBank
        '
        Me.cboTransferToBank.DisplayMember = "Cash"
        Me.cboTransferToBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTransferToBank.FormattingEnabled = True
        Me.cboTransferToBank.Location = New System.Drawing.Point(226, 131)
        Me.cboTransferToBank.Name = "cboTransferToBank"
        Me.cboTransferToBank.Size = New System.Drawing.Size(216, 21)
        Me.cboTransferToBank.TabIndex = 103
        '
        'CboTransferFrom
        '
        Me.CboTransferFrom.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboTransferFrom.FormattingEnabled = True
        Me.CboTransferFrom.Location = New System.Drawing.Point(113, 103)
        Me.CboTransferFrom.Name = "CboTransferFrom"
        Me.CboTransferFrom.Size = New System.Drawing.Size(329, 21)
        Me.CboTransferFrom.Sorted = True
        Me.CboTransferFrom.TabIndex = 102
        '
        'lblTransfer
        '
        Me.lblTransfer.Location = New System.Drawing.Point(5, 103)
        Me.lblTransfer.Name = "lblTransfer"
        Me.lblTransfer.Size = New System.Drawing.Size(104, 19)
        Me.lblTransfer.TabIndex = 101
        Me.lblTransfer.Values.Text = "Transfer from (Cr):"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.pnlLocalConvert)
        Me.GroupBox2.Controls.Add(Me.lblAmountDue)
        Me.GroupBox2.Controls.Add(Me.lblFreightCurrency)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(274, 346)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(156, 98)
        Me.GroupBox2.TabIndex = 99
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Amount Due"
        '
        'pnlLocalConvert
        '
        Me.pnlLocalConvert.Controls.Add(Me.lblLocalCurrency)
        Me.pnlLocalConvert.Controls.Add(Me.lblConvertedAmtDue)
        Me.pnlLocalConvert.Location = New System.Drawing.Point(9, 60)
        Me.pnlLocalConvert.Name = "pnlLocalConvert"
        Me.pnlLocalConvert.Size = New System.Drawing.Size(145, 30)
        Me.pnlLocalConvert.TabIndex = 99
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
        Me.lblConvertedAmtDue.Size = New System.Drawing.Size(91, 23)
        Me.lblConvertedAmtDue.TabIndex = 102
        Me.lblConvertedAmtDue.Text = "0"
        '
        'lblFreightCurrency
        '
        Me.lblFreightCurrency.AutoSize = True
        Me.lblFreightCurrency.Location = New System.Drawing.Point(25, 25)
        Me.lblFreightCurrency.Name = "lblFreightCurrency"
        Me.lblFreightCurrency.Size = New System.Drawing.Size(11, 16)
        Me.lblFreightCurrency.TabIndex = 103
        Me.lblFreightCurrency.Text = "."
        '
        'pnlCheque
        '
        Me.pnlCheque.Controls.Add(Me.lblCurr1)
        Me.pnlCheque.Controls.Add(Me.Label6)
        Me.pnlCheque.Controls.Add(Me.lblChequeAmount)
        Me.pnlCheque.Location = New System.Drawing.Point(126, 262)
        Me.pnlCheque.Name = "pnlCheque"
        Me.pnlCheque.Size = New System.Drawing.Size(179, 29)
        Me.pnlCheque.TabIndex = 95
        Me.pnlCheque.Visible = False
        '
        'lblCurr1
        '
        Me.lblCurr1.AutoSize = True
        Me.lblCurr1.Location = New System.Drawing.Point(16, 9)
        Me.lblCurr1.Name = "lblCurr1"
        Me.lblCurr1.Size = New System.Drawing.Size(10, 13)
        Me.lblCurr1.TabIndex = 101
        Me.lblCurr1.Text = "."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(38, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "A/C:"
        '
        'lblChequeAmount
        '
        Me.lblChequeAmount.AutoSize = True
        Me.lblChequeAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChequeAmount.ForeColor = System.Drawing.Color.Red
        Me.lblChequeAmount.Location = New System.Drawing.Point(77, 6)
        Me.lblChequeAmount.Name = "lblChequeAmount"
        Me.lblChequeAmount.Size = New System.Drawing.Size(15, 15)
        Me.lblChequeAmount.TabIndex = 2
        Me.lblChequeAmount.Text = "0"
        '
        'pnlCashInHand
        '
        Me.pnlCashInHand.Controls.Add(Me.lblCurr2)
        Me.pnlCashInHand.Controls.Add(Me.Label26)
        Me.pnlCashInHand.Controls.Add(Me.lblCashInHand)
        Me.pnlCashInHand.Location = New System.Drawing.Point(104, 257)
        Me.pnlCashInHand.Name = "pnlCashInHand"
        Me.pnlCashInHand.Size = New System.Drawing.Size(202, 26)
        Me.pnlCashInHand.TabIndex = 94
        Me.pnlCashInHand.Visible = False
        '
        'lblCurr2
        '
        Me.lblCurr2.AutoSize = True
        Me.lblCurr2.Location = New System.Drawing.Point(30, 6)
        Me.lblCurr2.Name = "lblCurr2"
        Me.lblCurr2.Size = New System.Drawing.Size(10, 13)
        Me.lblCurr2.TabIndex = 102
        Me.lblCurr2.Text = "."
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(48, 7)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(39, 13)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "CASH:"
        '
        'lblCashInHand
        '
        Me.lblCashInHand.AutoSize = True
        Me.lblCashInHand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCashInHand.ForeColor = System.Drawing.Color.Red
        Me.lblCashInHand.Location = New System.Drawing.Point(96, 5)
        Me.lblCashInHand.Name = "lblCashInHand"
        Me.lblCashInHand.Size = New System.Drawing.Size(15, 15)
        Me.lblCashInHand.TabIndex = 0
        Me.lblCashInHand.Text = "0"
        '
        'pnlLocalBank
        '
        Me.pnlLocalBank.Controls.Add(Me.cboCashBank)
        Me.pnlLocalBank.Controls.Add(Me.txtChequeNo)
        Me.pnlLocalBank.Location = New System.Drawing.Point(101, 207)
        Me.pnlLocalBank.Name = "pnlLocalBank"
        Me.pnlLocalBank.Size = New System.Drawing.Size(332, 26)
        Me.pnlLocalBank.TabIndex = 99
        Me.pnlLocalBank.Visible = False
        '
        'cboCashBank
        '
        Me.cboCashBank.DisplayMember = "Cash"
        Me.cboCashBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashBank.FormattingEnabled = True
        Me.cboCashBank.Location = New System.Drawing.Point(3, 3)
        Me.cboCashBank.Name = "cboCashBank"
        Me.cboCashBank.Size = New System.Drawing.Size(195, 21)
        Me.cboCashBank.TabIndex = 86
        '
        'txtChequeNo
        '
        Me.txtChequeNo.Location = New System.Drawing.Point(218, 3)
        Me.txtChequeNo.Masked = MaskedTextBox.Mask.None
        Me.txtChequeNo.Name = "txtChequeNo"
        Me.txtChequeNo.Size = New System.Drawing.Size(111, 20)
        Me.txtChequeNo.TabIndex = 71
        '
        'lblCurrency
        '
        Me.lblCurrency.AutoSize = True
        Me.lblCurrency.Location = New System.Drawing.Point(96, 373)
        Me.lblCurrency.Name = "lblCurrency"
        Me.lblCurrency.Size = New System.Drawing.Size(10, 13)
        Me.lblCurrency.TabIndex = 100
        Me.lblCurrency.Text = "."
        '
        'cboCashTransfer
        '
        Me.cboCashTransfer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashTransfer.FormattingEnabled = True
        Me.cboCashTransfer.Location = New System.Drawing.Point(101, 175)
        Me.cboCashTransfer.Name = "cboCashTransfer"
        Me.cboCashTransfer.Size = New System.Drawing.Size(329, 21)
        Me.cboCashTransfer.Sorted = True
        Me.cboCashTransfer.TabIndex = 97
        '
        'lblCashTransfer
        '
        Me.lblCashTransfer.Location = New System.Drawing.Point(5, 175)
        Me.lblCashTransfer.Name = "lblCashTransfer"
        Me.lblCashTransfer.Size = New System.Drawing.Size(93, 19)
        Me.lblCashTransfer.TabIndex = 96
        Me.lblCashTransfer.Values.Text = "Transfer To (Dr):"
        '
        'pnlAmountDue
        '
        Me.pnlAmountDue.Controls.Add(Me.lblOldAmountdue)
        Me.pnlAmountDue.Controls.Add(Me.Label2)
        Me.pnlAmountDue.Location = New System.Drawing.Point(15, 35)
        Me.pnlAmountDue.Name = "pnlAmountDue"
        Me.pnlAmountDue.Size = New System.Drawing.Size(202, 26)
        Me.pnlAmountDue.TabIndex = 76
        '
        'lblOldAmountdue
        '
        Me.lblOldAmountdue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOldAmountdue.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOldAmountdue.ForeColor = System.Drawing.Color.Red
        Me.lblOldAmountdue.Location = New System.Drawing.Point(104, 6)
        Me.lblOldAmountdue.Name = "lblOldAmountdue"
        Me.lblOldAmountdue.Size = New System.Drawing.Size(91, 16)
        Me.lblOldAmountdue.TabIndex = 73
        Me.lblOldAmountdue.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(29, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Amount Due:"
        '
        'lblClientNo
        '
        Me.lblClientNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClientNo.ForeColor = System.Drawing.Color.Red
        Me.lblClientNo.Location = New System.Drawing.Point(120, 5)
        Me.lblClientNo.Name = "lblClientNo"
        Me.lblClientNo.Size = New System.Drawing.Size(80, 14)
        Me.lblClientNo.TabIndex = 73
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(35, 4)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(83, 13)
        Me.Label17.TabIndex = 73
        Me.Label17.Text = "Client's Number:"
        '
        'dtpDatePaid
        '
        Me.dtpDatePaid.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDatePaid.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDatePaid.Location = New System.Drawing.Point(90, 342)
        Me.dtpDatePaid.Name = "dtpDatePaid"
        Me.dtpDatePaid.Size = New System.Drawing.Size(130, 20)
        Me.dtpDatePaid.TabIndex = 79
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(31, 345)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(57, 13)
        Me.Label10.TabIndex = 78
        Me.Label10.Text = "Date Paid:"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.lblInvoiceAmount)
        Me.Panel2.Location = New System.Drawing.Point(223, 0)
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
        Me.pnlAmountpaid.Location = New System.Drawing.Point(224, 36)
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
        Me.lblAmountPaid.Location = New System.Drawing.Point(79, 6)
        Me.lblAmountPaid.Name = "lblAmountPaid"
        Me.lblAmountPaid.Size = New System.Drawing.Size(14, 15)
        Me.lblAmountPaid.TabIndex = 73
        Me.lblAmountPaid.Text = "0"
        '
        'txtAmountPaid
        '
        Me.txtAmountPaid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountPaid.ForeColor = System.Drawing.Color.Red
        Me.txtAmountPaid.Location = New System.Drawing.Point(140, 373)
        Me.txtAmountPaid.Masked = MaskedTextBox.Mask.Currency
        Me.txtAmountPaid.Name = "txtAmountPaid"
        Me.txtAmountPaid.Size = New System.Drawing.Size(129, 26)
        Me.txtAmountPaid.TabIndex = 38
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Enabled = False
        Me.btnAdd.Image = Nothing
        Me.btnAdd.ImageIndex = 1
        Me.btnAdd.Location = New System.Drawing.Point(140, 411)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(128, 31)
        Me.btnAdd.TabIndex = 68
        Me.btnAdd.Text = "&Save Payment"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'lblAmtPaid
        '
        Me.lblAmtPaid.AutoSize = True
        Me.lblAmtPaid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmtPaid.Location = New System.Drawing.Point(5, 373)
        Me.lblAmtPaid.Name = "lblAmtPaid"
        Me.lblAmtPaid.Size = New System.Drawing.Size(77, 14)
        Me.lblAmtPaid.TabIndex = 35
        Me.lblAmtPaid.Text = "Amount Paid"
        '
        'lnkBank
        '
        Me.lnkBank.AutoSize = True
        Me.lnkBank.Location = New System.Drawing.Point(875, 376)
        Me.lnkBank.Name = "lnkBank"
        Me.lnkBank.Size = New System.Drawing.Size(29, 13)
        Me.lnkBank.TabIndex = 87
        Me.lnkBank.TabStop = True
        Me.lnkBank.Text = "New"
        Me.lnkBank.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.lblInvoiceNo)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.lblInvoiceID)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.lblPayId)
        Me.Panel1.Controls.Add(Me.lblOHseID)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.lblClientId)
        Me.Panel1.Location = New System.Drawing.Point(758, 202)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(265, 54)
        Me.Panel1.TabIndex = 91
        Me.Panel1.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 13)
        Me.Label11.TabIndex = 72
        Me.Label11.Text = "lblOHseId"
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
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(181, 12)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(61, 13)
        Me.Label14.TabIndex = 94
        Me.Label14.Text = "lblInvoiceId"
        Me.Label14.Visible = False
        '
        'lblInvoiceID
        '
        Me.lblInvoiceID.AutoSize = True
        Me.lblInvoiceID.Location = New System.Drawing.Point(246, 12)
        Me.lblInvoiceID.Name = "lblInvoiceID"
        Me.lblInvoiceID.Size = New System.Drawing.Size(13, 13)
        Me.lblInvoiceID.TabIndex = 93
        Me.lblInvoiceID.Text = "0"
        Me.lblInvoiceID.Visible = False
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
        Me.lblOHseID.Location = New System.Drawing.Point(16, 32)
        Me.lblOHseID.Name = "lblOHseID"
        Me.lblOHseID.Size = New System.Drawing.Size(53, 13)
        Me.lblOHseID.TabIndex = 72
        Me.lblOHseID.Text = "lblOHseId"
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
        'lblCredits
        '
        Me.lblCredits.AutoSize = True
        Me.lblCredits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCredits.ForeColor = System.Drawing.Color.Red
        Me.lblCredits.Location = New System.Drawing.Point(660, 264)
        Me.lblCredits.Name = "lblCredits"
        Me.lblCredits.Size = New System.Drawing.Size(13, 14)
        Me.lblCredits.TabIndex = 89
        Me.lblCredits.Text = "0"
        Me.lblCredits.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(512, 264)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(141, 14)
        Me.Label16.TabIndex = 90
        Me.Label16.Text = "Client's available credits"
        Me.Label16.Visible = False
        '
        'lblID
        '
        Me.lblID.AutoSize = True
        Me.lblID.Location = New System.Drawing.Point(799, 280)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(26, 13)
        Me.lblID.TabIndex = 88
        Me.lblID.Text = "lblId"
        Me.lblID.Visible = False
        '
        'StiGroupBox1
        '
        Me.StiGroupBox1.Controls.Add(Me.lvFreight)
        Me.StiGroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.StiGroupBox1.Location = New System.Drawing.Point(470, 12)
        Me.StiGroupBox1.Name = "StiGroupBox1"
        Me.StiGroupBox1.Padding = New System.Windows.Forms.Padding(6, 17, 6, 6)
        Me.StiGroupBox1.Size = New System.Drawing.Size(602, 185)
        Me.StiGroupBox1.TabIndex = 87
        Me.StiGroupBox1.Text = "Freight Invoice"
        '
        'lvFreight
        '
        Me.lvFreight.BackColor = System.Drawing.Color.White
        Me.lvFreight.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader16, Me.ColumnHeader17, Me.ColumnHeader18, Me.ColumnHeader20, Me.ColumnHeader19, Me.ColumnHeader21, Me.ColumnHeader2})
        Me.lvFreight.FullRowSelect = True
        Me.lvFreight.GridLines = True
        Me.lvFreight.Location = New System.Drawing.Point(3, 20)
        Me.lvFreight.MultiSelect = False
        Me.lvFreight.Name = "lvFreight"
        Me.lvFreight.Size = New System.Drawing.Size(585, 153)
        Me.lvFreight.TabIndex = 74
        Me.lvFreight.UseCompatibleStateImageBehavior = False
        Me.lvFreight.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Curr."
        Me.ColumnHeader1.Width = 44
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "Type"
        Me.ColumnHeader16.Width = 107
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "Client Name"
        Me.ColumnHeader17.Width = 87
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "Invoice Amount"
        Me.ColumnHeader18.Width = 103
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "Total Paid"
        Me.ColumnHeader20.Width = 74
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "Amount Due"
        Me.ColumnHeader19.Width = 81
        '
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "Invoice Date"
        Me.ColumnHeader21.Width = 104
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Fee Period"
        '
        'pnlPrevoiuscredits
        '
        Me.pnlPrevoiuscredits.Controls.Add(Me.Label18)
        Me.pnlPrevoiuscredits.Controls.Add(Me.lblPreviouscredit)
        Me.pnlPrevoiuscredits.Location = New System.Drawing.Point(509, 284)
        Me.pnlPrevoiuscredits.Name = "pnlPrevoiuscredits"
        Me.pnlPrevoiuscredits.Size = New System.Drawing.Size(228, 22)
        Me.pnlPrevoiuscredits.TabIndex = 92
        Me.pnlPrevoiuscredits.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(3, 6)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(143, 14)
        Me.Label18.TabIndex = 73
        Me.Label18.Text = "Client's previous credits"
        '
        'lblPreviouscredit
        '
        Me.lblPreviouscredit.AutoSize = True
        Me.lblPreviouscredit.Location = New System.Drawing.Point(151, 6)
        Me.lblPreviouscredit.Name = "lblPreviouscredit"
        Me.lblPreviouscredit.Size = New System.Drawing.Size(13, 13)
        Me.lblPreviouscredit.TabIndex = 73
        Me.lblPreviouscredit.Text = "0"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "File.ico")
        Me.ImageList1.Images.SetKeyName(1, "Yes.ico")
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'lblMessage
        '
        Me.lblMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblMessage.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(837, 260)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(186, 34)
        Me.lblMessage.TabIndex = 95
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(476, 205)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(47, 13)
        Me.Label13.TabIndex = 97
        Me.Label13.Text = "NOTES:"
        '
        'txtNotes
        '
        Me.txtNotes.BackColor = System.Drawing.Color.White
        Me.txtNotes.Location = New System.Drawing.Point(530, 203)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ReadOnly = True
        Me.txtNotes.Size = New System.Drawing.Size(220, 47)
        Me.txtNotes.TabIndex = 96
        '
        'btnReceipt
        '
        Me.btnReceipt.BackColor = System.Drawing.Color.Transparent
        Me.btnReceipt.Enabled = False
        Me.btnReceipt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReceipt.Image = CType(resources.GetObject("btnReceipt.Image"), System.Drawing.Image)
        Me.btnReceipt.ImageIndex = 0
        Me.btnReceipt.ImageList = Me.ImageList1
        Me.btnReceipt.Location = New System.Drawing.Point(877, 266)
        Me.btnReceipt.Name = "btnReceipt"
        Me.btnReceipt.Size = New System.Drawing.Size(146, 36)
        Me.btnReceipt.TabIndex = 98
        Me.btnReceipt.Text = "&Receipt"
        Me.btnReceipt.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnReceipt.UseVisualStyleBackColor = True
        '
        'frmAcceptUKFreightFees
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1070, 505)
        Me.Controls.Add(Me.lnkBank)
        Me.Controls.Add(Me.btnReceipt)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtNotes)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblCredits)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.lblID)
        Me.Controls.Add(Me.StiGroupBox1)
        Me.Controls.Add(Me.pnlPrevoiuscredits)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmAcceptUKFreightFees"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transfer Admin Fee and Freight Commission  Fees"
        Me.GroupBox1.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.pnlLocalConvert.ResumeLayout(False)
        Me.pnlLocalConvert.PerformLayout()
        Me.pnlCheque.ResumeLayout(False)
        Me.pnlCheque.PerformLayout()
        Me.pnlCashInHand.ResumeLayout(False)
        Me.pnlCashInHand.PerformLayout()
        Me.pnlLocalBank.ResumeLayout(False)
        Me.pnlLocalBank.PerformLayout()
        Me.pnlAmountDue.ResumeLayout(False)
        Me.pnlAmountDue.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnlAmountpaid.ResumeLayout(False)
        Me.pnlAmountpaid.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.StiGroupBox1.ResumeLayout(False)
        Me.pnlPrevoiuscredits.ResumeLayout(False)
        Me.pnlPrevoiuscredits.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblAmountDue As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents pnlAmountDue As System.Windows.Forms.Panel
    Friend WithEvents lblOldAmountdue As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblClientNo As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents dtpDatePaid As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblInvoiceAmount As System.Windows.Forms.Label
    Friend WithEvents pnlAmountpaid As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblAmountPaid As System.Windows.Forms.Label
    Friend WithEvents txtAmountPaid As MaskedTextBox.MaskedTextBox
    Friend WithEvents btnAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents lblAmtPaid As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblInvoiceNo As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblPayId As System.Windows.Forms.Label
    Friend WithEvents lblOHseID As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblClientId As System.Windows.Forms.Label
    Friend WithEvents lblCredits As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents StiGroupBox1 As Stimulsoft.Controls.StiGroupBox
    Friend WithEvents lvFreight As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader16 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader17 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader18 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader19 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader20 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader21 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pnlPrevoiuscredits As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblPreviouscredit As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblInvoiceID As System.Windows.Forms.Label
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents btnReceipt As Stimulsoft.Controls.StiButton
    Friend WithEvents pnlCashInHand As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblCashInHand As System.Windows.Forms.Label
    Friend WithEvents cboCashTransfer As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCashTransfer As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pnlCheque As System.Windows.Forms.Panel
    Friend WithEvents txtChequeNo As MaskedTextBox.MaskedTextBox
    Friend WithEvents cboCashBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblCurrency As System.Windows.Forms.Label
    Friend WithEvents lnkBank As System.Windows.Forms.LinkLabel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblChequeAmount As System.Windows.Forms.Label
    Friend WithEvents pnlLocalBank As System.Windows.Forms.Panel
    Friend WithEvents lblCurr1 As System.Windows.Forms.Label
    Friend WithEvents lblCurr2 As System.Windows.Forms.Label
    Friend WithEvents lblConvertedAmtDue As System.Windows.Forms.Label
    Friend WithEvents lblLocalCurrency As System.Windows.Forms.Label
    Friend WithEvents lblFreightCurrency As System.Windows.Forms.Label
    Friend WithEvents pnlLocalConvert As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cboTransferToBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents CboTransferFrom As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblTransfer As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
