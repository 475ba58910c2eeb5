<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UITransportCompanyExpenses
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
        Me.pnlYard = New System.Windows.Forms.Panel()
        Me.pnlYardClient = New System.Windows.Forms.Panel()
        Me.lblYardClient = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnSelectBLYard = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.txtBLYard = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cboContainer = New Stimulsoft.Controls.StiComboBox()
        Me.lblOldPaymode = New System.Windows.Forms.Label()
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
        Me.btnPayVoucher = New System.Windows.Forms.Button()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.btnExit = New System.Windows.Forms.Button()
        Me.page_reload = New System.Windows.Forms.Timer(Me.components)
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.PayVoucherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.cmuPayVoucher = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.btnOfficeExpenses = New System.Windows.Forms.Button()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.lblTotalExpenses = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tmrSearcher = New System.Windows.Forms.Timer(Me.components)
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        Me.pnlYard.SuspendLayout()
        Me.pnlYardClient.SuspendLayout()
        Me.pnlCashInHand.SuspendLayout()
        Me.pnlCheque.SuspendLayout()
        Me.cmuPayVoucher.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.lblResults.Location = New System.Drawing.Point(252, 514)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(287, 19)
        Me.lblResults.TabIndex = 121
        '
        'lblSaveResults
        '
        Me.lblSaveResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(3, 211)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(275, 21)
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
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.pnlYard)
        Me.pnlMain.Controls.Add(Me.lblOldPaymode)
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
        Me.pnlMain.Size = New System.Drawing.Size(781, 259)
        Me.pnlMain.TabIndex = 113
        '
        'pnlYard
        '
        Me.pnlYard.Controls.Add(Me.pnlYardClient)
        Me.pnlYard.Controls.Add(Me.btnSelectBLYard)
        Me.pnlYard.Controls.Add(Me.txtBLYard)
        Me.pnlYard.Controls.Add(Me.Label14)
        Me.pnlYard.Controls.Add(Me.Label16)
        Me.pnlYard.Controls.Add(Me.cboContainer)
        Me.pnlYard.Location = New System.Drawing.Point(386, 11)
        Me.pnlYard.Name = "pnlYard"
        Me.pnlYard.Size = New System.Drawing.Size(384, 138)
        Me.pnlYard.TabIndex = 138
        Me.pnlYard.Visible = False
        '
        'pnlYardClient
        '
        Me.pnlYardClient.Controls.Add(Me.lblYardClient)
        Me.pnlYardClient.Location = New System.Drawing.Point(11, 45)
        Me.pnlYardClient.Name = "pnlYardClient"
        Me.pnlYardClient.Size = New System.Drawing.Size(364, 26)
        Me.pnlYardClient.TabIndex = 114
        Me.pnlYardClient.Visible = False
        '
        'lblYardClient
        '
        Me.lblYardClient.Location = New System.Drawing.Point(3, 4)
        Me.lblYardClient.Name = "lblYardClient"
        Me.lblYardClient.Size = New System.Drawing.Size(89, 20)
        Me.lblYardClient.TabIndex = 0
        Me.lblYardClient.Values.Text = "KryptonLabel1"
        '
        'btnSelectBLYard
        '
        Me.btnSelectBLYard.Location = New System.Drawing.Point(263, 14)
        Me.btnSelectBLYard.Name = "btnSelectBLYard"
        Me.btnSelectBLYard.Size = New System.Drawing.Size(112, 27)
        Me.btnSelectBLYard.TabIndex = 111
        Me.btnSelectBLYard.Values.Text = "Select Logistics"
        '
        'txtBLYard
        '
        Me.txtBLYard.Location = New System.Drawing.Point(76, 16)
        Me.txtBLYard.Name = "txtBLYard"
        Me.txtBLYard.Size = New System.Drawing.Size(163, 20)
        Me.txtBLYard.TabIndex = 110
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(10, 19)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(60, 13)
        Me.Label14.TabIndex = 109
        Me.Label14.Text = "Logistics:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(1, 77)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(68, 13)
        Me.Label16.TabIndex = 107
        Me.Label16.Text = "Container:"
        '
        'cboContainer
        '
        Me.cboContainer.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboContainer.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboContainer.DisplayMember = "id"
        Me.cboContainer.FormattingEnabled = True
        Me.cboContainer.Location = New System.Drawing.Point(76, 74)
        Me.cboContainer.Name = "cboContainer"
        Me.cboContainer.Size = New System.Drawing.Size(216, 21)
        Me.cboContainer.TabIndex = 106
        Me.cboContainer.ValueMember = "id"
        '
        'lblOldPaymode
        '
        Me.lblOldPaymode.AutoSize = True
        Me.lblOldPaymode.Location = New System.Drawing.Point(412, 6)
        Me.lblOldPaymode.Name = "lblOldPaymode"
        Me.lblOldPaymode.Size = New System.Drawing.Size(10, 13)
        Me.lblOldPaymode.TabIndex = 132
        Me.lblOldPaymode.Text = "."
        '
        'lblOldAmountDue
        '
        Me.lblOldAmountDue.AutoSize = True
        Me.lblOldAmountDue.Location = New System.Drawing.Point(12, 158)
        Me.lblOldAmountDue.Name = "lblOldAmountDue"
        Me.lblOldAmountDue.Size = New System.Drawing.Size(13, 13)
        Me.lblOldAmountDue.TabIndex = 1
        Me.lblOldAmountDue.Text = "0"
        '
        'lblChargeAccount
        '
        Me.lblChargeAccount.AutoSize = True
        Me.lblChargeAccount.Location = New System.Drawing.Point(3, 238)
        Me.lblChargeAccount.Name = "lblChargeAccount"
        Me.lblChargeAccount.Size = New System.Drawing.Size(90, 13)
        Me.lblChargeAccount.TabIndex = 131
        Me.lblChargeAccount.Text = "lblchargeAccount"
        Me.lblChargeAccount.Visible = False
        '
        'btnAddExpenses
        '
        Me.btnAddExpenses.Location = New System.Drawing.Point(258, 70)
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
        Me.pnlCashInHand.Location = New System.Drawing.Point(366, 195)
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
        Me.cboRecipient.Location = New System.Drawing.Point(5, 140)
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
        Me.cboCashTransfer.Location = New System.Drawing.Point(462, 164)
        Me.cboCashTransfer.Name = "cboCashTransfer"
        Me.cboCashTransfer.Size = New System.Drawing.Size(308, 21)
        Me.cboCashTransfer.Sorted = True
        Me.cboCashTransfer.TabIndex = 130
        '
        'lblCashTransfer
        '
        Me.lblCashTransfer.Location = New System.Drawing.Point(353, 164)
        Me.lblCashTransfer.Name = "lblCashTransfer"
        Me.lblCashTransfer.Size = New System.Drawing.Size(112, 20)
        Me.lblCashTransfer.TabIndex = 129
        Me.lblCashTransfer.Values.Text = "Transfer From (Cr):"
        '
        'cboExpDescription
        '
        Me.cboExpDescription.DisplayMember = "id"
        Me.cboExpDescription.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExpDescription.FormattingEnabled = True
        Me.cboExpDescription.Location = New System.Drawing.Point(5, 93)
        Me.cboExpDescription.Name = "cboExpDescription"
        Me.cboExpDescription.Size = New System.Drawing.Size(273, 21)
        Me.cboExpDescription.Sorted = True
        Me.cboExpDescription.TabIndex = 2
        Me.cboExpDescription.ValueMember = "id"
        '
        'pnlCheque
        '
        Me.pnlCheque.Controls.Add(Me.txtChequeNo)
        Me.pnlCheque.Controls.Add(Me.cboCashBank)
        Me.pnlCheque.Controls.Add(Me.Label27)
        Me.pnlCheque.Location = New System.Drawing.Point(358, 190)
        Me.pnlCheque.Name = "pnlCheque"
        Me.pnlCheque.Size = New System.Drawing.Size(382, 29)
        Me.pnlCheque.TabIndex = 128
        Me.pnlCheque.Visible = False
        '
        'txtChequeNo
        '
        Me.txtChequeNo.Location = New System.Drawing.Point(262, 6)
        Me.txtChequeNo.Masked = MaskedTextBox.Mask.No_Mask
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
        Me.dtpDate.Location = New System.Drawing.Point(107, 36)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(170, 20)
        Me.dtpDate.TabIndex = 1
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(118, 176)
        Me.txtAmount.Masked = MaskedTextBox.Mask.Decimal1
        Me.txtAmount.MaxLength = 10
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(160, 20)
        Me.txtAmount.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(4, 40)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 13)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Expenses Date:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(2, 124)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 13)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Recipient or paid by:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(2, 77)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(134, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Expenses Description:"
        '
        'lblCategory
        '
        Me.lblCategory.AutoSize = True
        Me.lblCategory.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategory.Location = New System.Drawing.Point(56, 176)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(56, 13)
        Me.lblCategory.TabIndex = 33
        Me.lblCategory.Text = "Amount:"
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
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Amount"
        Me.ColumnHeader3.Width = 126
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Recipient"
        Me.ColumnHeader4.Width = 129
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Expense Description"
        Me.ColumnHeader2.Width = 301
        '
        'PayVoucherToolStripMenuItem
        '
        Me.PayVoucherToolStripMenuItem.Name = "PayVoucherToolStripMenuItem"
        Me.PayVoucherToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
        Me.PayVoucherToolStripMenuItem.Text = "Pay Voucher"
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Entered By"
        Me.ColumnHeader5.Width = 159
        '
        'lvResults
        '
        Me.lvResults.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.lvResults.ContextMenuStrip = Me.cmuPayVoucher
        Me.lvResults.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(0, 336)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(777, 167)
        Me.lvResults.TabIndex = 116
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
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
        Me.btnOfficeExpenses.Location = New System.Drawing.Point(665, 509)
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
        Me.KryptonHeader1.Size = New System.Drawing.Size(789, 31)
        Me.KryptonHeader1.TabIndex = 126
        Me.KryptonHeader1.Values.Description = "Company Transport Expenses Account"
        Me.KryptonHeader1.Values.Heading = "Transport Expenses"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'lblTotalExpenses
        '
        Me.lblTotalExpenses.AutoSize = True
        Me.lblTotalExpenses.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalExpenses.Location = New System.Drawing.Point(124, 506)
        Me.lblTotalExpenses.Name = "lblTotalExpenses"
        Me.lblTotalExpenses.Size = New System.Drawing.Size(14, 15)
        Me.lblTotalExpenses.TabIndex = 125
        Me.lblTotalExpenses.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 506)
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
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.ForeColor = System.Drawing.Color.Red
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboCurrency.Location = New System.Drawing.Point(107, 6)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(91, 21)
        Me.cboCurrency.TabIndex = 139
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(34, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 15)
        Me.Label4.TabIndex = 140
        Me.Label4.Text = "Currency:"
        '
        'UITransportCompanyExpenses
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(789, 551)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.lblResults)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.btnPayVoucher)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.Controls.Add(Me.btnOfficeExpenses)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblTotalExpenses)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UITransportCompanyExpenses"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Company Transport Expenses"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.pnlYard.ResumeLayout(False)
        Me.pnlYard.PerformLayout()
        Me.pnlYardClient.ResumeLayout(False)
        Me.pnlYardClient.PerformLayout()
        Me.pnlCashInHand.ResumeLayout(False)
        Me.pnlCashInHand.PerformLayout()
        Me.pnlCheque.ResumeLayout(False)
        Me.pnlCheque.PerformLayout()
        Me.cmuPayVoucher.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents PayVoucherToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvResults As System.Windows.Forms.ListView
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
    Friend WithEvents pnlYard As System.Windows.Forms.Panel
    Friend WithEvents pnlYardClient As System.Windows.Forms.Panel
    Friend WithEvents lblYardClient As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnSelectBLYard As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtBLYard As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents cboContainer As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
