<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIPayExpenseFromFreight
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
        Me.pnlMain1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.pnlLocalBank = New System.Windows.Forms.Panel()
        Me.cboCashBank = New Stimulsoft.Controls.StiComboBox()
        Me.txtChequeNo = New MaskedTextBox.MaskedTextBox()
        Me.pnlCashInHand = New System.Windows.Forms.Panel()
        Me.lblCurr1 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblCashInHand = New System.Windows.Forms.Label()
        Me.pnlCheque = New System.Windows.Forms.Panel()
        Me.lblCurr2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblChequeAmount = New System.Windows.Forms.Label()
        Me.pnlNewBank = New System.Windows.Forms.Panel()
        Me.lnkBank = New System.Windows.Forms.LinkLabel()
        Me.cboCashTransfer = New Stimulsoft.Controls.StiComboBox()
        Me.lblCashTransfer = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblCurrency = New System.Windows.Forms.Label()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.lblRate = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlLocalConvert = New System.Windows.Forms.Panel()
        Me.lblLocalCurrency = New System.Windows.Forms.Label()
        Me.lblConvertedAmtDue = New System.Windows.Forms.Label()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.lblOldAmountDue = New System.Windows.Forms.Label()
        Me.lblChargeAccount = New System.Windows.Forms.Label()
        Me.btnAddExpenses = New System.Windows.Forms.Button()
        Me.cboRecipient = New Stimulsoft.Controls.StiComboBox()
        Me.cboExpDescription = New Stimulsoft.Controls.StiComboBox()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.txtAmount = New MaskedTextBox.MaskedTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblCategory = New System.Windows.Forms.Label()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.lblId = New System.Windows.Forms.Label()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnExit = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblTotalExpenses = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.cmuPayVoucher = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PayVoucherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tmrSearcher = New System.Windows.Forms.Timer(Me.components)
        Me.page_reload = New System.Windows.Forms.Timer(Me.components)
        Me.lblResults = New System.Windows.Forms.Label()
        CType(Me.pnlMain1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain1.SuspendLayout()
        Me.pnlLocalBank.SuspendLayout()
        Me.pnlCashInHand.SuspendLayout()
        Me.pnlCheque.SuspendLayout()
        Me.pnlNewBank.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlLocalConvert.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmuPayVoucher.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlMain1
        '
        Me.pnlMain1.Controls.Add(Me.pnlLocalBank)
        Me.pnlMain1.Controls.Add(Me.pnlCashInHand)
        Me.pnlMain1.Controls.Add(Me.pnlCheque)
        Me.pnlMain1.Controls.Add(Me.pnlNewBank)
        Me.pnlMain1.Controls.Add(Me.cboCashTransfer)
        Me.pnlMain1.Controls.Add(Me.lblCashTransfer)
        Me.pnlMain1.Location = New System.Drawing.Point(350, 12)
        Me.pnlMain1.Name = "pnlMain1"
        Me.pnlMain1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
        Me.pnlMain1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.pnlMain1.Size = New System.Drawing.Size(401, 152)
        Me.pnlMain1.TabIndex = 7
        '
        'pnlLocalBank
        '
        Me.pnlLocalBank.BackColor = System.Drawing.Color.Transparent
        Me.pnlLocalBank.Controls.Add(Me.cboCashBank)
        Me.pnlLocalBank.Controls.Add(Me.txtChequeNo)
        Me.pnlLocalBank.Location = New System.Drawing.Point(64, 41)
        Me.pnlLocalBank.Name = "pnlLocalBank"
        Me.pnlLocalBank.Size = New System.Drawing.Size(332, 26)
        Me.pnlLocalBank.TabIndex = 116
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
        Me.txtChequeNo.Masked = MaskedTextBox.Mask.MaskNone
        Me.txtChequeNo.Name = "txtChequeNo"
        Me.txtChequeNo.Size = New System.Drawing.Size(111, 20)
        Me.txtChequeNo.TabIndex = 71
        '
        'pnlCashInHand
        '
        Me.pnlCashInHand.Controls.Add(Me.lblCurr1)
        Me.pnlCashInHand.Controls.Add(Me.Label26)
        Me.pnlCashInHand.Controls.Add(Me.lblCashInHand)
        Me.pnlCashInHand.Location = New System.Drawing.Point(78, 85)
        Me.pnlCashInHand.Name = "pnlCashInHand"
        Me.pnlCashInHand.Size = New System.Drawing.Size(207, 26)
        Me.pnlCashInHand.TabIndex = 114
        Me.pnlCashInHand.Visible = False
        '
        'lblCurr1
        '
        Me.lblCurr1.AutoSize = True
        Me.lblCurr1.BackColor = System.Drawing.Color.Transparent
        Me.lblCurr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurr1.ForeColor = System.Drawing.Color.Red
        Me.lblCurr1.Location = New System.Drawing.Point(2, 3)
        Me.lblCurr1.Name = "lblCurr1"
        Me.lblCurr1.Size = New System.Drawing.Size(12, 17)
        Me.lblCurr1.TabIndex = 112
        Me.lblCurr1.Text = "."
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(20, 7)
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
        Me.lblCashInHand.Location = New System.Drawing.Point(70, 5)
        Me.lblCashInHand.Name = "lblCashInHand"
        Me.lblCashInHand.Size = New System.Drawing.Size(15, 15)
        Me.lblCashInHand.TabIndex = 0
        Me.lblCashInHand.Text = "0"
        '
        'pnlCheque
        '
        Me.pnlCheque.Controls.Add(Me.lblCurr2)
        Me.pnlCheque.Controls.Add(Me.Label1)
        Me.pnlCheque.Controls.Add(Me.lblChequeAmount)
        Me.pnlCheque.Location = New System.Drawing.Point(68, 77)
        Me.pnlCheque.Name = "pnlCheque"
        Me.pnlCheque.Size = New System.Drawing.Size(209, 29)
        Me.pnlCheque.TabIndex = 115
        Me.pnlCheque.Visible = False
        '
        'lblCurr2
        '
        Me.lblCurr2.AutoSize = True
        Me.lblCurr2.BackColor = System.Drawing.Color.Transparent
        Me.lblCurr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurr2.ForeColor = System.Drawing.Color.Red
        Me.lblCurr2.Location = New System.Drawing.Point(3, 6)
        Me.lblCurr2.Name = "lblCurr2"
        Me.lblCurr2.Size = New System.Drawing.Size(12, 17)
        Me.lblCurr2.TabIndex = 111
        Me.lblCurr2.Text = "."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(27, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "A/C:"
        '
        'lblChequeAmount
        '
        Me.lblChequeAmount.AutoSize = True
        Me.lblChequeAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChequeAmount.ForeColor = System.Drawing.Color.Red
        Me.lblChequeAmount.Location = New System.Drawing.Point(69, 6)
        Me.lblChequeAmount.Name = "lblChequeAmount"
        Me.lblChequeAmount.Size = New System.Drawing.Size(15, 15)
        Me.lblChequeAmount.TabIndex = 2
        Me.lblChequeAmount.Text = "0"
        '
        'pnlNewBank
        '
        Me.pnlNewBank.BackColor = System.Drawing.Color.Transparent
        Me.pnlNewBank.Controls.Add(Me.lnkBank)
        Me.pnlNewBank.Location = New System.Drawing.Point(355, 79)
        Me.pnlNewBank.Name = "pnlNewBank"
        Me.pnlNewBank.Size = New System.Drawing.Size(38, 27)
        Me.pnlNewBank.TabIndex = 112
        Me.pnlNewBank.Visible = False
        '
        'lnkBank
        '
        Me.lnkBank.AutoSize = True
        Me.lnkBank.Location = New System.Drawing.Point(3, 9)
        Me.lnkBank.Name = "lnkBank"
        Me.lnkBank.Size = New System.Drawing.Size(29, 13)
        Me.lnkBank.TabIndex = 87
        Me.lnkBank.TabStop = True
        Me.lnkBank.Text = "New"
        '
        'cboCashTransfer
        '
        Me.cboCashTransfer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashTransfer.FormattingEnabled = True
        Me.cboCashTransfer.Location = New System.Drawing.Point(115, 10)
        Me.cboCashTransfer.Name = "cboCashTransfer"
        Me.cboCashTransfer.Size = New System.Drawing.Size(283, 21)
        Me.cboCashTransfer.Sorted = True
        Me.cboCashTransfer.TabIndex = 103
        '
        'lblCashTransfer
        '
        Me.lblCashTransfer.Location = New System.Drawing.Point(4, 10)
        Me.lblCashTransfer.Name = "lblCashTransfer"
        Me.lblCashTransfer.Size = New System.Drawing.Size(106, 19)
        Me.lblCashTransfer.TabIndex = 102
        Me.lblCashTransfer.Values.Text = "Transfer From (Cr):"
        '
        'lblCurrency
        '
        Me.lblCurrency.AutoSize = True
        Me.lblCurrency.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrency.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrency.ForeColor = System.Drawing.Color.Red
        Me.lblCurrency.Location = New System.Drawing.Point(197, 180)
        Me.lblCurrency.Name = "lblCurrency"
        Me.lblCurrency.Size = New System.Drawing.Size(12, 17)
        Me.lblCurrency.TabIndex = 110
        Me.lblCurrency.Text = "."
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.Panel1)
        Me.pnlMain.Controls.Add(Me.pnlLocalConvert)
        Me.pnlMain.Controls.Add(Me.txtDescription)
        Me.pnlMain.Controls.Add(Me.lblOldAmountDue)
        Me.pnlMain.Controls.Add(Me.pnlMain1)
        Me.pnlMain.Controls.Add(Me.lblCurrency)
        Me.pnlMain.Controls.Add(Me.lblChargeAccount)
        Me.pnlMain.Controls.Add(Me.btnAddExpenses)
        Me.pnlMain.Controls.Add(Me.cboRecipient)
        Me.pnlMain.Controls.Add(Me.cboExpDescription)
        Me.pnlMain.Controls.Add(Me.dtpDate)
        Me.pnlMain.Controls.Add(Me.txtAmount)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.lblCategory)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(5, 2)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(756, 218)
        Me.pnlMain.TabIndex = 114
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Controls.Add(Me.lblRate)
        Me.Panel1.Controls.Add(Me.KryptonLabel1)
        Me.Panel1.Location = New System.Drawing.Point(550, 177)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(204, 39)
        Me.Panel1.TabIndex = 135
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(127, 12)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(70, 13)
        Me.LinkLabel1.TabIndex = 105
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Change Rate"
        '
        'lblRate
        '
        Me.lblRate.Location = New System.Drawing.Point(49, 10)
        Me.lblRate.Name = "lblRate"
        Me.lblRate.Size = New System.Drawing.Size(17, 19)
        Me.lblRate.TabIndex = 104
        Me.lblRate.Values.Text = "1"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(4, 11)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(39, 19)
        Me.KryptonLabel1.TabIndex = 103
        Me.KryptonLabel1.Values.Text = "RATE:"
        '
        'pnlLocalConvert
        '
        Me.pnlLocalConvert.Controls.Add(Me.lblLocalCurrency)
        Me.pnlLocalConvert.Controls.Add(Me.lblConvertedAmtDue)
        Me.pnlLocalConvert.Location = New System.Drawing.Point(316, 177)
        Me.pnlLocalConvert.Name = "pnlLocalConvert"
        Me.pnlLocalConvert.Size = New System.Drawing.Size(205, 30)
        Me.pnlLocalConvert.TabIndex = 134
        Me.pnlLocalConvert.Visible = False
        '
        'lblLocalCurrency
        '
        Me.lblLocalCurrency.AutoSize = True
        Me.lblLocalCurrency.Location = New System.Drawing.Point(13, 9)
        Me.lblLocalCurrency.Name = "lblLocalCurrency"
        Me.lblLocalCurrency.Size = New System.Drawing.Size(10, 13)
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
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(3, 95)
        Me.txtDescription.MaxLength = 50
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(341, 20)
        Me.txtDescription.TabIndex = 133
        '
        'lblOldAmountDue
        '
        Me.lblOldAmountDue.AutoSize = True
        Me.lblOldAmountDue.Location = New System.Drawing.Point(3, 200)
        Me.lblOldAmountDue.Name = "lblOldAmountDue"
        Me.lblOldAmountDue.Size = New System.Drawing.Size(13, 13)
        Me.lblOldAmountDue.TabIndex = 1
        Me.lblOldAmountDue.Text = "0"
        '
        'lblChargeAccount
        '
        Me.lblChargeAccount.AutoSize = True
        Me.lblChargeAccount.Location = New System.Drawing.Point(413, 237)
        Me.lblChargeAccount.Name = "lblChargeAccount"
        Me.lblChargeAccount.Size = New System.Drawing.Size(10, 13)
        Me.lblChargeAccount.TabIndex = 131
        Me.lblChargeAccount.Text = "."
        '
        'btnAddExpenses
        '
        Me.btnAddExpenses.Location = New System.Drawing.Point(324, 42)
        Me.btnAddExpenses.Name = "btnAddExpenses"
        Me.btnAddExpenses.Size = New System.Drawing.Size(20, 20)
        Me.btnAddExpenses.TabIndex = 5
        Me.btnAddExpenses.Text = "+"
        Me.btnAddExpenses.UseVisualStyleBackColor = True
        Me.btnAddExpenses.Visible = False
        '
        'cboRecipient
        '
        Me.cboRecipient.DisplayMember = "id"
        Me.cboRecipient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRecipient.FormattingEnabled = True
        Me.cboRecipient.Location = New System.Drawing.Point(4, 143)
        Me.cboRecipient.Name = "cboRecipient"
        Me.cboRecipient.Size = New System.Drawing.Size(273, 21)
        Me.cboRecipient.Sorted = True
        Me.cboRecipient.TabIndex = 3
        Me.cboRecipient.ValueMember = "id"
        Me.cboRecipient.Visible = False
        '
        'cboExpDescription
        '
        Me.cboExpDescription.DisplayMember = "id"
        Me.cboExpDescription.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExpDescription.FormattingEnabled = True
        Me.cboExpDescription.Location = New System.Drawing.Point(4, 68)
        Me.cboExpDescription.Name = "cboExpDescription"
        Me.cboExpDescription.Size = New System.Drawing.Size(340, 21)
        Me.cboExpDescription.Sorted = True
        Me.cboExpDescription.TabIndex = 2
        Me.cboExpDescription.ValueMember = "id"
        Me.cboExpDescription.Visible = False
        '
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(106, 11)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(170, 20)
        Me.dtpDate.TabIndex = 1
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(72, 179)
        Me.txtAmount.Masked = MaskedTextBox.Mask.Currency
        Me.txtAmount.MaxLength = 10
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(119, 20)
        Me.txtAmount.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 13)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Expenses Date:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(1, 127)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(126, 13)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "Recipient or paid by:"
        Me.Label5.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(1, 52)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(134, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Expenses Description:"
        '
        'lblCategory
        '
        Me.lblCategory.AutoSize = True
        Me.lblCategory.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategory.Location = New System.Drawing.Point(6, 179)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(56, 13)
        Me.lblCategory.TabIndex = 33
        Me.lblCategory.Text = "Amount:"
        '
        'lblSaveResults
        '
        Me.lblSaveResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(478, 435)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(283, 21)
        Me.lblSaveResults.TabIndex = 122
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(316, 226)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(84, 28)
        Me.btnAdd.TabIndex = 126
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(595, 226)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(87, 28)
        Me.btnDelete.TabIndex = 129
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.Location = New System.Drawing.Point(742, 237)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(15, 13)
        Me.lblId.TabIndex = 131
        Me.lblId.Text = "id"
        Me.lblId.Visible = False
        '
        'lvResults
        '
        Me.lvResults.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader5, Me.ColumnHeader1})
        Me.lvResults.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.Location = New System.Drawing.Point(8, 256)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(753, 168)
        Me.lvResults.TabIndex = 128
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Expense Description"
        Me.ColumnHeader2.Width = 370
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Amount"
        Me.ColumnHeader3.Width = 126
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Entered By"
        Me.ColumnHeader5.Width = 159
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Pay Mode"
        Me.ColumnHeader1.Width = 85
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(452, 226)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(77, 28)
        Me.btnExit.TabIndex = 127
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Location = New System.Drawing.Point(7, 234)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(280, 16)
        Me.Label2.TabIndex = 132
        Me.Label2.Text = "Today's Expenses from Freight Liability"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(283, 427)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 15)
        Me.Label3.TabIndex = 133
        Me.Label3.Text = "Total expenses:"
        '
        'lblTotalExpenses
        '
        Me.lblTotalExpenses.AutoSize = True
        Me.lblTotalExpenses.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalExpenses.Location = New System.Drawing.Point(383, 427)
        Me.lblTotalExpenses.Name = "lblTotalExpenses"
        Me.lblTotalExpenses.Size = New System.Drawing.Size(14, 15)
        Me.lblTotalExpenses.TabIndex = 134
        Me.lblTotalExpenses.Text = "0"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'cmuPayVoucher
        '
        Me.cmuPayVoucher.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.cmuPayVoucher.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PayVoucherToolStripMenuItem})
        Me.cmuPayVoucher.Name = "cmuPayVoucher"
        Me.cmuPayVoucher.Size = New System.Drawing.Size(138, 26)
        '
        'PayVoucherToolStripMenuItem
        '
        Me.PayVoucherToolStripMenuItem.Name = "PayVoucherToolStripMenuItem"
        Me.PayVoucherToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.PayVoucherToolStripMenuItem.Text = "Pay Voucher"
        '
        'tmrSearcher
        '
        Me.tmrSearcher.Interval = 120000
        '
        'page_reload
        '
        Me.page_reload.Interval = 120000
        '
        'lblResults
        '
        Me.lblResults.Location = New System.Drawing.Point(6, 427)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(271, 38)
        Me.lblResults.TabIndex = 136
        '
        'UIPayExpenseFromFreight
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(769, 465)
        Me.Controls.Add(Me.lblResults)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.lblTotalExpenses)
        Me.Controls.Add(Me.pnlMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UIPayExpenseFromFreight"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Pay Expenses fron Freight"
        CType(Me.pnlMain1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain1.ResumeLayout(False)
        Me.pnlMain1.PerformLayout()
        Me.pnlLocalBank.ResumeLayout(False)
        Me.pnlLocalBank.PerformLayout()
        Me.pnlCashInHand.ResumeLayout(False)
        Me.pnlCashInHand.PerformLayout()
        Me.pnlCheque.ResumeLayout(False)
        Me.pnlCheque.PerformLayout()
        Me.pnlNewBank.ResumeLayout(False)
        Me.pnlNewBank.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlLocalConvert.ResumeLayout(False)
        Me.pnlLocalConvert.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuPayVoucher.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlMain1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents cboCashTransfer As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCashTransfer As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblCurrency As System.Windows.Forms.Label
    Friend WithEvents pnlNewBank As System.Windows.Forms.Panel
    Friend WithEvents lnkBank As System.Windows.Forms.LinkLabel
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents lblOldAmountDue As System.Windows.Forms.Label
    Friend WithEvents lblChargeAccount As System.Windows.Forms.Label
    Friend WithEvents btnAddExpenses As System.Windows.Forms.Button
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents cboRecipient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboExpDescription As Stimulsoft.Controls.StiComboBox
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtAmount As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblCategory As System.Windows.Forms.Label
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblTotalExpenses As System.Windows.Forms.Label
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents cmuPayVoucher As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PayVoucherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tmrSearcher As System.Windows.Forms.Timer
    Friend WithEvents page_reload As System.Windows.Forms.Timer
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pnlCashInHand As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblCashInHand As System.Windows.Forms.Label
    Friend WithEvents pnlCheque As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblChequeAmount As System.Windows.Forms.Label
    Friend WithEvents lblCurr1 As System.Windows.Forms.Label
    Friend WithEvents lblCurr2 As System.Windows.Forms.Label
    Friend WithEvents pnlLocalBank As System.Windows.Forms.Panel
    Friend WithEvents cboCashBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents txtChequeNo As MaskedTextBox.MaskedTextBox
    Friend WithEvents pnlLocalConvert As System.Windows.Forms.Panel
    Friend WithEvents lblLocalCurrency As System.Windows.Forms.Label
    Friend WithEvents lblConvertedAmtDue As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblRate As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
