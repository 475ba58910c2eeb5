<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UICompanyExpenses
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
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.lblId = New System.Windows.Forms.Label()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.txtExpenseDescription = New System.Windows.Forms.TextBox()
        Me.btnEmployee = New System.Windows.Forms.Button()
        Me.lblCurrency = New System.Windows.Forms.Label()
        Me.lblOldAmountDue = New System.Windows.Forms.Label()
        Me.lblChargeAccount = New System.Windows.Forms.Label()
        Me.btnAddExpenses = New System.Windows.Forms.Button()
        Me.pnlCashInHand = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblCashInHand = New System.Windows.Forms.Label()
        Me.cboRecipient = New Stimulsoft.Controls.StiComboBox()
        Me.cboCashTransfer = New Stimulsoft.Controls.StiComboBox()
        Me.lblCashTransfer = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboExpDescription = New Stimulsoft.Controls.StiComboBox()
        Me.pnlCheque = New System.Windows.Forms.Panel()
        Me.txtChequeNo = New MaskedTextBox.MaskedTextBox()
        Me.cboCashBank = New Stimulsoft.Controls.StiComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.txtAmount = New MaskedTextBox.MaskedTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblCategory = New System.Windows.Forms.Label()
        Me.lblOldPaymode = New System.Windows.Forms.Label()
        Me.btnPayVoucher = New System.Windows.Forms.Button()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.btnExit = New System.Windows.Forms.Button()
        Me.page_reload = New System.Windows.Forms.Timer(Me.components)
        Me.PayVoucherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuPayVoucher = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnOfficeExpenses = New System.Windows.Forms.Button()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.lblTotalExpenses = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tmrSearcher = New System.Windows.Forms.Timer(Me.components)
        Me.pnlCarNumbers = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cboOrigin = New Stimulsoft.Controls.StiComboBox()
        Me.btnDestination = New System.Windows.Forms.Button()
        Me.btnSelectBLTransport = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.txtBLNo = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboDriver = New Stimulsoft.Controls.StiComboBox()
        Me.cboTransClient = New Stimulsoft.Controls.StiComboBox()
        Me.cboDestination = New Stimulsoft.Controls.StiComboBox()
        Me.CboCarNumber = New Stimulsoft.Controls.StiComboBox()
        Me.lvResults1 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        Me.pnlCashInHand.SuspendLayout()
        Me.pnlCheque.SuspendLayout()
        Me.cmuPayVoucher.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCarNumbers.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(259, 306)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(84, 28)
        Me.btnAdd.TabIndex = 114
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(538, 306)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(87, 28)
        Me.btnDelete.TabIndex = 117
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'lblResults
        '
        Me.lblResults.Location = New System.Drawing.Point(-1, 518)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(200, 19)
        Me.lblResults.TabIndex = 121
        '
        'lblSaveResults
        '
        Me.lblSaveResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(2, 232)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(319, 21)
        Me.lblSaveResults.TabIndex = 122
        '
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.Location = New System.Drawing.Point(628, 309)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(15, 13)
        Me.lblId.TabIndex = 120
        Me.lblId.Text = "id"
        Me.lblId.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.cboCurrency)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.txtExpenseDescription)
        Me.pnlMain.Controls.Add(Me.btnEmployee)
        Me.pnlMain.Controls.Add(Me.lblCurrency)
        Me.pnlMain.Controls.Add(Me.lblOldAmountDue)
        Me.pnlMain.Controls.Add(Me.lblChargeAccount)
        Me.pnlMain.Controls.Add(Me.btnAddExpenses)
        Me.pnlMain.Controls.Add(Me.lblSaveResults)
        Me.pnlMain.Controls.Add(Me.pnlCashInHand)
        Me.pnlMain.Controls.Add(Me.cboRecipient)
        Me.pnlMain.Controls.Add(Me.cboCashTransfer)
        Me.pnlMain.Controls.Add(Me.lblCashTransfer)
        Me.pnlMain.Controls.Add(Me.cboExpDescription)
        Me.pnlMain.Controls.Add(Me.pnlCheque)
        Me.pnlMain.Controls.Add(Me.dtpDate)
        Me.pnlMain.Controls.Add(Me.txtAmount)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.lblCategory)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(2, 36)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(778, 259)
        Me.pnlMain.TabIndex = 113
        '
        'txtExpenseDescription
        '
        Me.txtExpenseDescription.Location = New System.Drawing.Point(4, 118)
        Me.txtExpenseDescription.MaxLength = 200
        Me.txtExpenseDescription.Name = "txtExpenseDescription"
        Me.txtExpenseDescription.Size = New System.Drawing.Size(317, 20)
        Me.txtExpenseDescription.TabIndex = 135
        '
        'btnEmployee
        '
        Me.btnEmployee.Location = New System.Drawing.Point(283, 162)
        Me.btnEmployee.Name = "btnEmployee"
        Me.btnEmployee.Size = New System.Drawing.Size(20, 20)
        Me.btnEmployee.TabIndex = 134
        Me.btnEmployee.Text = "+"
        Me.btnEmployee.UseVisualStyleBackColor = True
        '
        'lblCurrency
        '
        Me.lblCurrency.AutoSize = True
        Me.lblCurrency.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrency.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrency.Location = New System.Drawing.Point(283, 198)
        Me.lblCurrency.Name = "lblCurrency"
        Me.lblCurrency.Size = New System.Drawing.Size(11, 16)
        Me.lblCurrency.TabIndex = 133
        Me.lblCurrency.Text = "."
        '
        'lblOldAmountDue
        '
        Me.lblOldAmountDue.AutoSize = True
        Me.lblOldAmountDue.Location = New System.Drawing.Point(350, 164)
        Me.lblOldAmountDue.Name = "lblOldAmountDue"
        Me.lblOldAmountDue.Size = New System.Drawing.Size(13, 13)
        Me.lblOldAmountDue.TabIndex = 1
        Me.lblOldAmountDue.Text = "0"
        '
        'lblChargeAccount
        '
        Me.lblChargeAccount.AutoSize = True
        Me.lblChargeAccount.Location = New System.Drawing.Point(9, 234)
        Me.lblChargeAccount.Name = "lblChargeAccount"
        Me.lblChargeAccount.Size = New System.Drawing.Size(10, 13)
        Me.lblChargeAccount.TabIndex = 131
        Me.lblChargeAccount.Text = "."
        '
        'btnAddExpenses
        '
        Me.btnAddExpenses.Location = New System.Drawing.Point(327, 92)
        Me.btnAddExpenses.Name = "btnAddExpenses"
        Me.btnAddExpenses.Size = New System.Drawing.Size(20, 20)
        Me.btnAddExpenses.TabIndex = 5
        Me.btnAddExpenses.Text = "+"
        Me.btnAddExpenses.UseVisualStyleBackColor = True
        '
        'pnlCashInHand
        '
        Me.pnlCashInHand.Controls.Add(Me.Label26)
        Me.pnlCashInHand.Controls.Add(Me.lblCashInHand)
        Me.pnlCashInHand.Location = New System.Drawing.Point(381, 225)
        Me.pnlCashInHand.Name = "pnlCashInHand"
        Me.pnlCashInHand.Size = New System.Drawing.Size(225, 26)
        Me.pnlCashInHand.TabIndex = 127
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
        'cboRecipient
        '
        Me.cboRecipient.DisplayMember = "id"
        Me.cboRecipient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRecipient.FormattingEnabled = True
        Me.cboRecipient.Location = New System.Drawing.Point(4, 161)
        Me.cboRecipient.Name = "cboRecipient"
        Me.cboRecipient.Size = New System.Drawing.Size(273, 21)
        Me.cboRecipient.Sorted = True
        Me.cboRecipient.TabIndex = 3
        Me.cboRecipient.ValueMember = "id"
        '
        'cboCashTransfer
        '
        Me.cboCashTransfer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashTransfer.FormattingEnabled = True
        Me.cboCashTransfer.Location = New System.Drawing.Point(477, 194)
        Me.cboCashTransfer.Name = "cboCashTransfer"
        Me.cboCashTransfer.Size = New System.Drawing.Size(283, 21)
        Me.cboCashTransfer.Sorted = True
        Me.cboCashTransfer.TabIndex = 130
        '
        'lblCashTransfer
        '
        Me.lblCashTransfer.Location = New System.Drawing.Point(368, 194)
        Me.lblCashTransfer.Name = "lblCashTransfer"
        Me.lblCashTransfer.Size = New System.Drawing.Size(112, 20)
        Me.lblCashTransfer.TabIndex = 129
        Me.lblCashTransfer.Values.Text = "Transfer From (Cr):"
        '
        'cboExpDescription
        '
        Me.cboExpDescription.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboExpDescription.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboExpDescription.DisplayMember = "id"
        Me.cboExpDescription.FormattingEnabled = True
        Me.cboExpDescription.Location = New System.Drawing.Point(5, 91)
        Me.cboExpDescription.Name = "cboExpDescription"
        Me.cboExpDescription.Size = New System.Drawing.Size(316, 21)
        Me.cboExpDescription.Sorted = True
        Me.cboExpDescription.TabIndex = 2
        Me.cboExpDescription.ValueMember = "id"
        '
        'pnlCheque
        '
        Me.pnlCheque.Controls.Add(Me.txtChequeNo)
        Me.pnlCheque.Controls.Add(Me.cboCashBank)
        Me.pnlCheque.Controls.Add(Me.Label27)
        Me.pnlCheque.Location = New System.Drawing.Point(373, 220)
        Me.pnlCheque.Name = "pnlCheque"
        Me.pnlCheque.Size = New System.Drawing.Size(382, 29)
        Me.pnlCheque.TabIndex = 128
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
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(107, 48)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(170, 20)
        Me.dtpDate.TabIndex = 1
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(117, 197)
        Me.txtAmount.Masked = MaskedTextBox.Mask.Double
        Me.txtAmount.MaxLength = 10
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(160, 20)
        Me.txtAmount.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(4, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 13)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Expenses Date:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(1, 145)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 13)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Recipient or paid by:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(2, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(134, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Expenses Description:"
        '
        'lblCategory
        '
        Me.lblCategory.AutoSize = True
        Me.lblCategory.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategory.Location = New System.Drawing.Point(55, 197)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(56, 13)
        Me.lblCategory.TabIndex = 33
        Me.lblCategory.Text = "Amount:"
        '
        'lblOldPaymode
        '
        Me.lblOldPaymode.AutoSize = True
        Me.lblOldPaymode.Location = New System.Drawing.Point(128, 316)
        Me.lblOldPaymode.Name = "lblOldPaymode"
        Me.lblOldPaymode.Size = New System.Drawing.Size(10, 13)
        Me.lblOldPaymode.TabIndex = 132
        Me.lblOldPaymode.Text = "."
        '
        'btnPayVoucher
        '
        Me.btnPayVoucher.Enabled = False
        Me.btnPayVoucher.Location = New System.Drawing.Point(655, 301)
        Me.btnPayVoucher.Name = "btnPayVoucher"
        Me.btnPayVoucher.Size = New System.Drawing.Size(80, 29)
        Me.btnPayVoucher.TabIndex = 118
        Me.btnPayVoucher.Text = "Pay Voucher"
        Me.btnPayVoucher.UseVisualStyleBackColor = True
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(395, 306)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(77, 28)
        Me.btnExit.TabIndex = 115
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'page_reload
        '
        Me.page_reload.Interval = 120000
        '
        'PayVoucherToolStripMenuItem
        '
        Me.PayVoucherToolStripMenuItem.Name = "PayVoucherToolStripMenuItem"
        Me.PayVoucherToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.PayVoucherToolStripMenuItem.Text = "Pay Voucher"
        '
        'cmuPayVoucher
        '
        Me.cmuPayVoucher.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.cmuPayVoucher.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PayVoucherToolStripMenuItem})
        Me.cmuPayVoucher.Name = "cmuPayVoucher"
        Me.cmuPayVoucher.Size = New System.Drawing.Size(137, 26)
        '
        'btnOfficeExpenses
        '
        Me.btnOfficeExpenses.Location = New System.Drawing.Point(545, 514)
        Me.btnOfficeExpenses.Name = "btnOfficeExpenses"
        Me.btnOfficeExpenses.Size = New System.Drawing.Size(108, 36)
        Me.btnOfficeExpenses.TabIndex = 119
        Me.btnOfficeExpenses.Text = "Office Expenses"
        Me.btnOfficeExpenses.UseVisualStyleBackColor = True
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(784, 31)
        Me.KryptonHeader1.TabIndex = 126
        Me.KryptonHeader1.Values.Description = "Company Expenses Account"
        Me.KryptonHeader1.Values.Heading = "Office & Transport Expenses "
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'lblTotalExpenses
        '
        Me.lblTotalExpenses.AutoSize = True
        Me.lblTotalExpenses.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalExpenses.Location = New System.Drawing.Point(424, 519)
        Me.lblTotalExpenses.Name = "lblTotalExpenses"
        Me.lblTotalExpenses.Size = New System.Drawing.Size(14, 15)
        Me.lblTotalExpenses.TabIndex = 125
        Me.lblTotalExpenses.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(325, 518)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 15)
        Me.Label2.TabIndex = 124
        Me.Label2.Text = "Total expenses:"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label1.Location = New System.Drawing.Point(5, 315)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 15)
        Me.Label1.TabIndex = 123
        Me.Label1.Text = "Today's Expenses"
        '
        'tmrSearcher
        '
        Me.tmrSearcher.Interval = 120000
        '
        'pnlCarNumbers
        '
        Me.pnlCarNumbers.Controls.Add(Me.Label20)
        Me.pnlCarNumbers.Controls.Add(Me.cboOrigin)
        Me.pnlCarNumbers.Controls.Add(Me.btnDestination)
        Me.pnlCarNumbers.Controls.Add(Me.btnSelectBLTransport)
        Me.pnlCarNumbers.Controls.Add(Me.txtBLNo)
        Me.pnlCarNumbers.Controls.Add(Me.Label13)
        Me.pnlCarNumbers.Controls.Add(Me.Label6)
        Me.pnlCarNumbers.Controls.Add(Me.Label11)
        Me.pnlCarNumbers.Controls.Add(Me.Label10)
        Me.pnlCarNumbers.Controls.Add(Me.Label4)
        Me.pnlCarNumbers.Controls.Add(Me.cboDriver)
        Me.pnlCarNumbers.Controls.Add(Me.cboTransClient)
        Me.pnlCarNumbers.Controls.Add(Me.cboDestination)
        Me.pnlCarNumbers.Controls.Add(Me.CboCarNumber)
        Me.pnlCarNumbers.Location = New System.Drawing.Point(407, 39)
        Me.pnlCarNumbers.Name = "pnlCarNumbers"
        Me.pnlCarNumbers.Size = New System.Drawing.Size(356, 187)
        Me.pnlCarNumbers.TabIndex = 134
        Me.pnlCarNumbers.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(35, 131)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(46, 13)
        Me.Label20.TabIndex = 107
        Me.Label20.Text = "Origin:"
        '
        'cboOrigin
        '
        Me.cboOrigin.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboOrigin.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboOrigin.DisplayMember = "id"
        Me.cboOrigin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOrigin.FormattingEnabled = True
        Me.cboOrigin.Location = New System.Drawing.Point(87, 131)
        Me.cboOrigin.Name = "cboOrigin"
        Me.cboOrigin.Size = New System.Drawing.Size(216, 21)
        Me.cboOrigin.TabIndex = 106
        Me.cboOrigin.ValueMember = "id"
        '
        'btnDestination
        '
        Me.btnDestination.Location = New System.Drawing.Point(308, 135)
        Me.btnDestination.Name = "btnDestination"
        Me.btnDestination.Size = New System.Drawing.Size(30, 21)
        Me.btnDestination.TabIndex = 105
        Me.btnDestination.Text = "+"
        Me.btnDestination.UseVisualStyleBackColor = True
        '
        'btnSelectBLTransport
        '
        Me.btnSelectBLTransport.Location = New System.Drawing.Point(275, 8)
        Me.btnSelectBLTransport.Name = "btnSelectBLTransport"
        Me.btnSelectBLTransport.Size = New System.Drawing.Size(71, 27)
        Me.btnSelectBLTransport.TabIndex = 104
        Me.btnSelectBLTransport.Values.Text = "Select BL"
        '
        'txtBLNo
        '
        Me.txtBLNo.Location = New System.Drawing.Point(100, 8)
        Me.txtBLNo.Name = "txtBLNo"
        Me.txtBLNo.Size = New System.Drawing.Size(163, 20)
        Me.txtBLNo.TabIndex = 9
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(17, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(79, 13)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "BL No / REF:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(25, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Driver:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(7, 107)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Client:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(4, 162)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 13)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Destination:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Car Number:"
        '
        'cboDriver
        '
        Me.cboDriver.DisplayMember = "id"
        Me.cboDriver.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDriver.FormattingEnabled = True
        Me.cboDriver.Location = New System.Drawing.Point(78, 38)
        Me.cboDriver.Name = "cboDriver"
        Me.cboDriver.Size = New System.Drawing.Size(185, 21)
        Me.cboDriver.Sorted = True
        Me.cboDriver.TabIndex = 0
        Me.cboDriver.ValueMember = "id"
        '
        'cboTransClient
        '
        Me.cboTransClient.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboTransClient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTransClient.DisplayMember = "id"
        Me.cboTransClient.FormattingEnabled = True
        Me.cboTransClient.Location = New System.Drawing.Point(54, 100)
        Me.cboTransClient.Name = "cboTransClient"
        Me.cboTransClient.Size = New System.Drawing.Size(284, 21)
        Me.cboTransClient.TabIndex = 2
        Me.cboTransClient.ValueMember = "id"
        '
        'cboDestination
        '
        Me.cboDestination.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboDestination.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboDestination.DisplayMember = "id"
        Me.cboDestination.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDestination.FormattingEnabled = True
        Me.cboDestination.Location = New System.Drawing.Point(86, 162)
        Me.cboDestination.Name = "cboDestination"
        Me.cboDestination.Size = New System.Drawing.Size(216, 21)
        Me.cboDestination.TabIndex = 2
        Me.cboDestination.ValueMember = "id"
        '
        'CboCarNumber
        '
        Me.CboCarNumber.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CboCarNumber.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CboCarNumber.DisplayMember = "id"
        Me.CboCarNumber.FormattingEnabled = True
        Me.CboCarNumber.Location = New System.Drawing.Point(100, 69)
        Me.CboCarNumber.Name = "CboCarNumber"
        Me.CboCarNumber.Size = New System.Drawing.Size(163, 21)
        Me.CboCarNumber.TabIndex = 1
        Me.CboCarNumber.ValueMember = "id"
        '
        'lvResults1
        '
        Me.lvResults1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.lvResults1.FullRowSelect = True
        Me.lvResults1.GridLines = True
        Me.lvResults1.HideSelection = False
        Me.lvResults1.Location = New System.Drawing.Point(2, 340)
        Me.lvResults1.MultiSelect = False
        Me.lvResults1.Name = "lvResults1"
        Me.lvResults1.Size = New System.Drawing.Size(778, 168)
        Me.lvResults1.TabIndex = 135
        Me.lvResults1.UseCompatibleStateImageBehavior = False
        Me.lvResults1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Expense Description"
        Me.ColumnHeader1.Width = 414
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Amount"
        Me.ColumnHeader6.Width = 102
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Recipient"
        Me.ColumnHeader7.Width = 117
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Entered By"
        Me.ColumnHeader8.Width = 139
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.ForeColor = System.Drawing.Color.Red
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboCurrency.Location = New System.Drawing.Point(107, 15)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(82, 21)
        Me.cboCurrency.TabIndex = 136
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(34, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 15)
        Me.Label8.TabIndex = 137
        Me.Label8.Text = "Currency:"
        '
        'UICompanyExpenses
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 551)
        Me.Controls.Add(Me.pnlCarNumbers)
        Me.Controls.Add(Me.lvResults1)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.lblOldPaymode)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblResults)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.btnPayVoucher)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnOfficeExpenses)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblTotalExpenses)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UICompanyExpenses"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Company Expenses"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.pnlCashInHand.ResumeLayout(False)
        Me.pnlCashInHand.PerformLayout()
        Me.pnlCheque.ResumeLayout(False)
        Me.pnlCheque.PerformLayout()
        Me.cmuPayVoucher.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCarNumbers.ResumeLayout(False)
        Me.pnlCarNumbers.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents btnAddExpenses As System.Windows.Forms.Button
    Friend WithEvents cboRecipient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboExpDescription As Stimulsoft.Controls.StiComboBox
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtAmount As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblCategory As System.Windows.Forms.Label
    Friend WithEvents btnPayVoucher As System.Windows.Forms.Button
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents page_reload As System.Windows.Forms.Timer
    Friend WithEvents PayVoucherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmuPayVoucher As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents btnOfficeExpenses As System.Windows.Forms.Button
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents lblTotalExpenses As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tmrSearcher As System.Windows.Forms.Timer
    Friend WithEvents lblChargeAccount As System.Windows.Forms.Label
    Friend WithEvents pnlCashInHand As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblCashInHand As System.Windows.Forms.Label
    Friend WithEvents cboCashTransfer As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCashTransfer As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pnlCheque As System.Windows.Forms.Panel
    Friend WithEvents txtChequeNo As MaskedTextBox.MaskedTextBox
    Friend WithEvents cboCashBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lblOldAmountDue As System.Windows.Forms.Label
    Friend WithEvents lblOldPaymode As System.Windows.Forms.Label
    Friend WithEvents lblCurrency As System.Windows.Forms.Label
    Friend WithEvents pnlCarNumbers As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cboOrigin As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnDestination As System.Windows.Forms.Button
    Friend WithEvents btnSelectBLTransport As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtBLNo As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboDriver As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboTransClient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboDestination As Stimulsoft.Controls.StiComboBox
    Friend WithEvents CboCarNumber As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnEmployee As System.Windows.Forms.Button
    Friend WithEvents txtExpenseDescription As System.Windows.Forms.TextBox
    Friend WithEvents lvResults1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
