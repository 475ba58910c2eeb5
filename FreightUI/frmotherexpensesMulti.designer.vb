Partial Class frmotherexpensesMulti
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmuPayVoucher = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PayVoucherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblId = New System.Windows.Forms.Label()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.pnlCarNumbers = New System.Windows.Forms.Panel()
        Me.pnlInterchange = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtInterchange = New System.Windows.Forms.TextBox()
        Me.chkbxCompanytruck = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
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
        Me.pnlCustomerAccount = New System.Windows.Forms.Panel()
        Me.chkbxGeneralExpense = New System.Windows.Forms.CheckBox()
        Me.btnSelectBL = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnNew = New System.Windows.Forms.Button()
        Me.txtHouseBL = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.pnlClientname = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbAirline = New System.Windows.Forms.RadioButton()
        Me.rbShippingLine = New System.Windows.Forms.RadioButton()
        Me.btnAgency = New System.Windows.Forms.Button()
        Me.cboVendor = New Stimulsoft.Controls.StiComboBox()
        Me.rbAgent = New System.Windows.Forms.RadioButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.pnlHouseNotFound = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtClientName = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblResultsText = New System.Windows.Forms.Label()
        Me.pnlContainers = New System.Windows.Forms.Panel()
        Me.txtContainerNumber = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lnkAddBLContainer = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lvContainers = New System.Windows.Forms.ListView()
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader()
        Me.lblContainers = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblSelected = New System.Windows.Forms.Label()
        Me.txtVoucherNo = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.pnlYard = New System.Windows.Forms.Panel()
        Me.pnlYardClient = New System.Windows.Forms.Panel()
        Me.lblYardClient = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cboYardDestination = New Stimulsoft.Controls.StiComboBox()
        Me.btnSelectBLYard = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.txtBLYard = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.cboYard = New Stimulsoft.Controls.StiComboBox()
        Me.cboContainer = New Stimulsoft.Controls.StiComboBox()
        Me.txtPettycashDescription = New System.Windows.Forms.TextBox()
        Me.btnAddExpenses = New System.Windows.Forms.Button()
        Me.cboRecipient = New Stimulsoft.Controls.StiComboBox()
        Me.cboExpDescription = New Stimulsoft.Controls.StiComboBox()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.txtAmount = New MaskedTextBox.MaskedTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblCategory = New System.Windows.Forms.Label()
        Me.pnlOperationalExpenses = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblOpExpensesClient = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnOperationalExpenseBL = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.txtOpExpensesBL = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lvMultiExpenses = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn1 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn2 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn74 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn75 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn3 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn4 = New BrightIdeasSoftware.OLVColumn()
        Me.pnlBill = New System.Windows.Forms.Panel()
        Me.rbPayBill = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.lblOldAmountDue = New System.Windows.Forms.Label()
        Me.lvBills = New System.Windows.Forms.ListView()
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader()
        Me.tmrSearcher = New System.Windows.Forms.Timer(Me.components)
        Me.page_reload = New System.Windows.Forms.Timer(Me.components)
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblTotalExpenses = New System.Windows.Forms.Label()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.lblCurrentBalance = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnCashFloat = New System.Windows.Forms.Button()
        Me.btnChargesDescription = New System.Windows.Forms.Button()
        Me.btnOfficeExpenses = New System.Windows.Forms.Button()
        Me.btnPayVoucher = New System.Windows.Forms.Button()
        Me.lnkBalance = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.pnlCashInHand = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblCashInHand = New System.Windows.Forms.Label()
        Me.cboCashTransfer = New Stimulsoft.Controls.StiComboBox()
        Me.lblCashTransfer = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlCheque = New System.Windows.Forms.Panel()
        Me.txtChequeNo = New MaskedTextBox.MaskedTextBox()
        Me.cboCashBank = New Stimulsoft.Controls.StiComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.pnlTransferFrom = New System.Windows.Forms.Panel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ExpenseDescription = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column1 = New ComponentFactory.Krypton.Toolkit.KryptonDataGridViewComboBoxColumn()
        Me.cmuPayVoucher.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.pnlCarNumbers.SuspendLayout()
        Me.pnlInterchange.SuspendLayout()
        Me.pnlCustomerAccount.SuspendLayout()
        Me.pnlClientname.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlHouseNotFound.SuspendLayout()
        Me.pnlContainers.SuspendLayout()
        Me.pnlYard.SuspendLayout()
        Me.pnlYardClient.SuspendLayout()
        Me.pnlOperationalExpenses.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.lvMultiExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBill.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCashInHand.SuspendLayout()
        Me.pnlCheque.SuspendLayout()
        Me.pnlTransferFrom.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lvResults
        '
        Me.lvResults.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader1, Me.ColumnHeader5})
        Me.lvResults.ContextMenuStrip = Me.cmuPayVoucher
        Me.lvResults.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.Location = New System.Drawing.Point(9, 463)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(701, 68)
        Me.lvResults.TabIndex = 3
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Expense Description"
        Me.ColumnHeader2.Width = 207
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
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Customer Account"
        Me.ColumnHeader1.Width = 115
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Entered By"
        Me.ColumnHeader5.Width = 111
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
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.Location = New System.Drawing.Point(6, 268)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(15, 13)
        Me.lblId.TabIndex = 67
        Me.lblId.Text = "id"
        Me.lblId.Visible = False
        '
        'lblSaveResults
        '
        Me.lblSaveResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(8, 559)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(319, 21)
        Me.lblSaveResults.TabIndex = 69
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(720, 434)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(87, 28)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(9, 285)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(84, 28)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'lblResults
        '
        Me.lblResults.Location = New System.Drawing.Point(720, 512)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(287, 19)
        Me.lblResults.TabIndex = 68
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(112, 285)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(77, 28)
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.pnlCarNumbers)
        Me.pnlMain.Controls.Add(Me.pnlCustomerAccount)
        Me.pnlMain.Controls.Add(Me.pnlContainers)
        Me.pnlMain.Controls.Add(Me.txtVoucherNo)
        Me.pnlMain.Controls.Add(Me.Label23)
        Me.pnlMain.Controls.Add(Me.pnlYard)
        Me.pnlMain.Controls.Add(Me.txtPettycashDescription)
        Me.pnlMain.Controls.Add(Me.btnAddExpenses)
        Me.pnlMain.Controls.Add(Me.cboRecipient)
        Me.pnlMain.Controls.Add(Me.cboExpDescription)
        Me.pnlMain.Controls.Add(Me.dtpDate)
        Me.pnlMain.Controls.Add(Me.txtAmount)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.lblCategory)
        Me.pnlMain.Controls.Add(Me.pnlOperationalExpenses)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(6, 37)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(1059, 228)
        Me.pnlMain.TabIndex = 0
        '
        'pnlCarNumbers
        '
        Me.pnlCarNumbers.Controls.Add(Me.pnlInterchange)
        Me.pnlCarNumbers.Controls.Add(Me.chkbxCompanytruck)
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
        Me.pnlCarNumbers.Location = New System.Drawing.Point(415, 13)
        Me.pnlCarNumbers.Name = "pnlCarNumbers"
        Me.pnlCarNumbers.Size = New System.Drawing.Size(397, 210)
        Me.pnlCarNumbers.TabIndex = 6
        Me.pnlCarNumbers.Visible = False
        '
        'pnlInterchange
        '
        Me.pnlInterchange.Controls.Add(Me.Label25)
        Me.pnlInterchange.Controls.Add(Me.txtInterchange)
        Me.pnlInterchange.Location = New System.Drawing.Point(3, 183)
        Me.pnlInterchange.Name = "pnlInterchange"
        Me.pnlInterchange.Size = New System.Drawing.Size(291, 27)
        Me.pnlInterchange.TabIndex = 116
        Me.pnlInterchange.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(3, 4)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(81, 13)
        Me.Label25.TabIndex = 114
        Me.Label25.Text = "Interchange:"
        '
        'txtInterchange
        '
        Me.txtInterchange.Location = New System.Drawing.Point(88, 2)
        Me.txtInterchange.MaxLength = 60
        Me.txtInterchange.Name = "txtInterchange"
        Me.txtInterchange.Size = New System.Drawing.Size(163, 20)
        Me.txtInterchange.TabIndex = 115
        '
        'chkbxCompanytruck
        '
        Me.chkbxCompanytruck.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxCompanytruck.Location = New System.Drawing.Point(284, 70)
        Me.chkbxCompanytruck.Name = "chkbxCompanytruck"
        Me.chkbxCompanytruck.Size = New System.Drawing.Size(109, 20)
        Me.chkbxCompanytruck.TabIndex = 113
        Me.chkbxCompanytruck.Text = "Company Truck"
        Me.chkbxCompanytruck.Values.Text = "Company Truck"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(35, 129)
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
        Me.cboOrigin.Location = New System.Drawing.Point(87, 129)
        Me.cboOrigin.Name = "cboOrigin"
        Me.cboOrigin.Size = New System.Drawing.Size(216, 21)
        Me.cboOrigin.TabIndex = 106
        Me.cboOrigin.ValueMember = "id"
        '
        'btnDestination
        '
        Me.btnDestination.Location = New System.Drawing.Point(310, 128)
        Me.btnDestination.Name = "btnDestination"
        Me.btnDestination.Size = New System.Drawing.Size(30, 21)
        Me.btnDestination.TabIndex = 105
        Me.btnDestination.Text = "+"
        Me.btnDestination.UseVisualStyleBackColor = True
        '
        'btnSelectBLTransport
        '
        Me.btnSelectBLTransport.Location = New System.Drawing.Point(294, 11)
        Me.btnSelectBLTransport.Name = "btnSelectBLTransport"
        Me.btnSelectBLTransport.Size = New System.Drawing.Size(71, 27)
        Me.btnSelectBLTransport.TabIndex = 104
        Me.btnSelectBLTransport.Values.Text = "Select BL"
        '
        'txtBLNo
        '
        Me.txtBLNo.Location = New System.Drawing.Point(96, 9)
        Me.txtBLNo.MaxLength = 60
        Me.txtBLNo.Name = "txtBLNo"
        Me.txtBLNo.Size = New System.Drawing.Size(163, 20)
        Me.txtBLNo.TabIndex = 9
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(13, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(79, 13)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "BL No / REF:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(44, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Driver:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(5, 98)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Client:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(4, 157)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 13)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Destination:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Car Number:"
        '
        'cboDriver
        '
        Me.cboDriver.DisplayMember = "id"
        Me.cboDriver.FormattingEnabled = True
        Me.cboDriver.Location = New System.Drawing.Point(96, 39)
        Me.cboDriver.Name = "cboDriver"
        Me.cboDriver.Size = New System.Drawing.Size(172, 21)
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
        Me.cboTransClient.Location = New System.Drawing.Point(54, 98)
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
        Me.cboDestination.Location = New System.Drawing.Point(86, 157)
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
        Me.CboCarNumber.Location = New System.Drawing.Point(96, 70)
        Me.CboCarNumber.Name = "CboCarNumber"
        Me.CboCarNumber.Size = New System.Drawing.Size(172, 21)
        Me.CboCarNumber.TabIndex = 1
        Me.CboCarNumber.ValueMember = "id"
        '
        'pnlCustomerAccount
        '
        Me.pnlCustomerAccount.Controls.Add(Me.chkbxGeneralExpense)
        Me.pnlCustomerAccount.Controls.Add(Me.btnSelectBL)
        Me.pnlCustomerAccount.Controls.Add(Me.btnNew)
        Me.pnlCustomerAccount.Controls.Add(Me.txtHouseBL)
        Me.pnlCustomerAccount.Controls.Add(Me.Label21)
        Me.pnlCustomerAccount.Controls.Add(Me.pnlClientname)
        Me.pnlCustomerAccount.Controls.Add(Me.Label8)
        Me.pnlCustomerAccount.Controls.Add(Me.lblResultsText)
        Me.pnlCustomerAccount.Location = New System.Drawing.Point(343, 3)
        Me.pnlCustomerAccount.Name = "pnlCustomerAccount"
        Me.pnlCustomerAccount.Size = New System.Drawing.Size(380, 165)
        Me.pnlCustomerAccount.TabIndex = 7
        Me.pnlCustomerAccount.Visible = False
        '
        'chkbxGeneralExpense
        '
        Me.chkbxGeneralExpense.AutoSize = True
        Me.chkbxGeneralExpense.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkbxGeneralExpense.Location = New System.Drawing.Point(133, 4)
        Me.chkbxGeneralExpense.Name = "chkbxGeneralExpense"
        Me.chkbxGeneralExpense.Size = New System.Drawing.Size(107, 17)
        Me.chkbxGeneralExpense.TabIndex = 97
        Me.chkbxGeneralExpense.Text = "General Expense"
        Me.chkbxGeneralExpense.UseVisualStyleBackColor = True
        '
        'btnSelectBL
        '
        Me.btnSelectBL.Location = New System.Drawing.Point(268, 27)
        Me.btnSelectBL.Name = "btnSelectBL"
        Me.btnSelectBL.Size = New System.Drawing.Size(107, 27)
        Me.btnSelectBL.TabIndex = 96
        Me.btnSelectBL.Values.Text = "Select BL"
        '
        'btnNew
        '
        Me.btnNew.Location = New System.Drawing.Point(243, 4)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(111, 20)
        Me.btnNew.TabIndex = 36
        Me.btnNew.Text = "New Entry"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'txtHouseBL
        '
        Me.txtHouseBL.Location = New System.Drawing.Point(35, 27)
        Me.txtHouseBL.Name = "txtHouseBL"
        Me.txtHouseBL.Size = New System.Drawing.Size(204, 20)
        Me.txtHouseBL.TabIndex = 0
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(5, 30)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(27, 14)
        Me.Label21.TabIndex = 95
        Me.Label21.Text = " BL:"
        '
        'pnlClientname
        '
        Me.pnlClientname.Controls.Add(Me.GroupBox1)
        Me.pnlClientname.Controls.Add(Me.pnlHouseNotFound)
        Me.pnlClientname.Controls.Add(Me.txtClientName)
        Me.pnlClientname.Location = New System.Drawing.Point(9, 57)
        Me.pnlClientname.Name = "pnlClientname"
        Me.pnlClientname.Size = New System.Drawing.Size(342, 104)
        Me.pnlClientname.TabIndex = 94
        Me.pnlClientname.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbAirline)
        Me.GroupBox1.Controls.Add(Me.rbShippingLine)
        Me.GroupBox1.Controls.Add(Me.btnAgency)
        Me.GroupBox1.Controls.Add(Me.cboVendor)
        Me.GroupBox1.Controls.Add(Me.rbAgent)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 31)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(316, 67)
        Me.GroupBox1.TabIndex = 94
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select vendor"
        '
        'rbAirline
        '
        Me.rbAirline.AutoSize = True
        Me.rbAirline.Location = New System.Drawing.Point(8, 15)
        Me.rbAirline.Name = "rbAirline"
        Me.rbAirline.Size = New System.Drawing.Size(60, 17)
        Me.rbAirline.TabIndex = 38
        Me.rbAirline.TabStop = True
        Me.rbAirline.Text = "Air Line"
        Me.rbAirline.UseVisualStyleBackColor = True
        '
        'rbShippingLine
        '
        Me.rbShippingLine.AutoSize = True
        Me.rbShippingLine.Location = New System.Drawing.Point(78, 15)
        Me.rbShippingLine.Name = "rbShippingLine"
        Me.rbShippingLine.Size = New System.Drawing.Size(89, 17)
        Me.rbShippingLine.TabIndex = 0
        Me.rbShippingLine.TabStop = True
        Me.rbShippingLine.Text = "Shipping Line"
        Me.rbShippingLine.UseVisualStyleBackColor = True
        '
        'btnAgency
        '
        Me.btnAgency.Location = New System.Drawing.Point(280, 13)
        Me.btnAgency.Name = "btnAgency"
        Me.btnAgency.Size = New System.Drawing.Size(30, 21)
        Me.btnAgency.TabIndex = 37
        Me.btnAgency.Text = "+"
        Me.btnAgency.UseVisualStyleBackColor = True
        '
        'cboVendor
        '
        Me.cboVendor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVendor.FormattingEnabled = True
        Me.cboVendor.Location = New System.Drawing.Point(78, 39)
        Me.cboVendor.Name = "cboVendor"
        Me.cboVendor.Size = New System.Drawing.Size(233, 21)
        Me.cboVendor.Sorted = True
        Me.cboVendor.TabIndex = 2
        '
        'rbAgent
        '
        Me.rbAgent.AutoSize = True
        Me.rbAgent.Location = New System.Drawing.Point(177, 15)
        Me.rbAgent.Name = "rbAgent"
        Me.rbAgent.Size = New System.Drawing.Size(90, 17)
        Me.rbAgent.TabIndex = 1
        Me.rbAgent.TabStop = True
        Me.rbAgent.Text = "Other Agency"
        Me.rbAgent.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(20, 45)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(52, 13)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Apply To:"
        '
        'pnlHouseNotFound
        '
        Me.pnlHouseNotFound.Controls.Add(Me.Label22)
        Me.pnlHouseNotFound.Location = New System.Drawing.Point(275, 3)
        Me.pnlHouseNotFound.Name = "pnlHouseNotFound"
        Me.pnlHouseNotFound.Size = New System.Drawing.Size(64, 26)
        Me.pnlHouseNotFound.TabIndex = 93
        Me.pnlHouseNotFound.Visible = False
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.Red
        Me.Label22.Location = New System.Drawing.Point(5, 3)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(55, 13)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Not Found"
        '
        'txtClientName
        '
        Me.txtClientName.BackColor = System.Drawing.Color.White
        Me.txtClientName.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.txtClientName.ForeColor = System.Drawing.Color.Red
        Me.txtClientName.Location = New System.Drawing.Point(3, 5)
        Me.txtClientName.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.txtClientName.Multiline = True
        Me.txtClientName.Name = "txtClientName"
        Me.txtClientName.ReadOnly = True
        Me.txtClientName.Size = New System.Drawing.Size(266, 25)
        Me.txtClientName.TabIndex = 76
        Me.txtClientName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(6, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(121, 15)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "Customer  Details"
        '
        'lblResultsText
        '
        Me.lblResultsText.AutoSize = True
        Me.lblResultsText.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultsText.ForeColor = System.Drawing.Color.Red
        Me.lblResultsText.Location = New System.Drawing.Point(16, 130)
        Me.lblResultsText.Name = "lblResultsText"
        Me.lblResultsText.Size = New System.Drawing.Size(0, 13)
        Me.lblResultsText.TabIndex = 5
        '
        'pnlContainers
        '
        Me.pnlContainers.Controls.Add(Me.txtContainerNumber)
        Me.pnlContainers.Controls.Add(Me.Label28)
        Me.pnlContainers.Controls.Add(Me.lnkAddBLContainer)
        Me.pnlContainers.Controls.Add(Me.lvContainers)
        Me.pnlContainers.Controls.Add(Me.lblContainers)
        Me.pnlContainers.Controls.Add(Me.Label24)
        Me.pnlContainers.Controls.Add(Me.lblSelected)
        Me.pnlContainers.Location = New System.Drawing.Point(818, 5)
        Me.pnlContainers.Name = "pnlContainers"
        Me.pnlContainers.Size = New System.Drawing.Size(236, 211)
        Me.pnlContainers.TabIndex = 136
        '
        'txtContainerNumber
        '
        Me.txtContainerNumber.Location = New System.Drawing.Point(10, 156)
        Me.txtContainerNumber.MaxLength = 60
        Me.txtContainerNumber.Name = "txtContainerNumber"
        Me.txtContainerNumber.Size = New System.Drawing.Size(215, 20)
        Me.txtContainerNumber.TabIndex = 116
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(7, 137)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(87, 13)
        Me.Label28.TabIndex = 115
        Me.Label28.Text = "Container No:"
        '
        'lnkAddBLContainer
        '
        Me.lnkAddBLContainer.Location = New System.Drawing.Point(30, 184)
        Me.lnkAddBLContainer.Name = "lnkAddBLContainer"
        Me.lnkAddBLContainer.Size = New System.Drawing.Size(106, 20)
        Me.lnkAddBLContainer.TabIndex = 114
        Me.lnkAddBLContainer.Values.Text = "Add BL Container"
        '
        'lvContainers
        '
        Me.lvContainers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvContainers.CheckBoxes = True
        Me.lvContainers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader9})
        Me.lvContainers.GridLines = True
        Me.lvContainers.Location = New System.Drawing.Point(5, 6)
        Me.lvContainers.Name = "lvContainers"
        Me.lvContainers.Size = New System.Drawing.Size(220, 121)
        Me.lvContainers.TabIndex = 111
        Me.lvContainers.UseCompatibleStateImageBehavior = False
        Me.lvContainers.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Container Numbers"
        Me.ColumnHeader9.Width = 205
        '
        'lblContainers
        '
        Me.lblContainers.AutoSize = True
        Me.lblContainers.Location = New System.Drawing.Point(7, 184)
        Me.lblContainers.Name = "lblContainers"
        Me.lblContainers.Size = New System.Drawing.Size(13, 13)
        Me.lblContainers.TabIndex = 112
        Me.lblContainers.Text = "0"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(143, 184)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(52, 13)
        Me.Label24.TabIndex = 112
        Me.Label24.Text = "Selected:"
        '
        'lblSelected
        '
        Me.lblSelected.AutoSize = True
        Me.lblSelected.Location = New System.Drawing.Point(201, 184)
        Me.lblSelected.Name = "lblSelected"
        Me.lblSelected.Size = New System.Drawing.Size(13, 13)
        Me.lblSelected.TabIndex = 112
        Me.lblSelected.Text = "0"
        '
        'txtVoucherNo
        '
        Me.txtVoucherNo.Location = New System.Drawing.Point(106, 48)
        Me.txtVoucherNo.MaxLength = 30
        Me.txtVoucherNo.Name = "txtVoucherNo"
        Me.txtVoucherNo.Size = New System.Drawing.Size(170, 20)
        Me.txtVoucherNo.TabIndex = 139
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(11, 50)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(88, 13)
        Me.Label23.TabIndex = 138
        Me.Label23.Text = "VOUCHER No:"
        '
        'pnlYard
        '
        Me.pnlYard.Controls.Add(Me.pnlYardClient)
        Me.pnlYard.Controls.Add(Me.Label17)
        Me.pnlYard.Controls.Add(Me.cboYardDestination)
        Me.pnlYard.Controls.Add(Me.btnSelectBLYard)
        Me.pnlYard.Controls.Add(Me.txtBLYard)
        Me.pnlYard.Controls.Add(Me.Label14)
        Me.pnlYard.Controls.Add(Me.Label15)
        Me.pnlYard.Controls.Add(Me.Label16)
        Me.pnlYard.Controls.Add(Me.cboYard)
        Me.pnlYard.Controls.Add(Me.cboContainer)
        Me.pnlYard.Location = New System.Drawing.Point(336, 11)
        Me.pnlYard.Name = "pnlYard"
        Me.pnlYard.Size = New System.Drawing.Size(461, 138)
        Me.pnlYard.TabIndex = 136
        Me.pnlYard.Visible = False
        '
        'pnlYardClient
        '
        Me.pnlYardClient.Controls.Add(Me.lblYardClient)
        Me.pnlYardClient.Location = New System.Drawing.Point(11, 45)
        Me.pnlYardClient.Name = "pnlYardClient"
        Me.pnlYardClient.Size = New System.Drawing.Size(436, 26)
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
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(264, 98)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(76, 13)
        Me.Label17.TabIndex = 113
        Me.Label17.Text = "Destination:"
        '
        'cboYardDestination
        '
        Me.cboYardDestination.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboYardDestination.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboYardDestination.DisplayMember = "id"
        Me.cboYardDestination.FormattingEnabled = True
        Me.cboYardDestination.Location = New System.Drawing.Point(266, 114)
        Me.cboYardDestination.Name = "cboYardDestination"
        Me.cboYardDestination.Size = New System.Drawing.Size(194, 21)
        Me.cboYardDestination.TabIndex = 112
        Me.cboYardDestination.ValueMember = "id"
        '
        'btnSelectBLYard
        '
        Me.btnSelectBLYard.Location = New System.Drawing.Point(263, 14)
        Me.btnSelectBLYard.Name = "btnSelectBLYard"
        Me.btnSelectBLYard.Size = New System.Drawing.Size(71, 27)
        Me.btnSelectBLYard.TabIndex = 111
        Me.btnSelectBLYard.Values.Text = "Select BL"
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
        Me.Label14.Location = New System.Drawing.Point(28, 18)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 13)
        Me.Label14.TabIndex = 109
        Me.Label14.Text = "BL No:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(36, 82)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(38, 13)
        Me.Label15.TabIndex = 108
        Me.Label15.Text = "Yard:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(5, 117)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(68, 13)
        Me.Label16.TabIndex = 107
        Me.Label16.Text = "Container:"
        '
        'cboYard
        '
        Me.cboYard.DisplayMember = "id"
        Me.cboYard.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYard.FormattingEnabled = True
        Me.cboYard.Location = New System.Drawing.Point(79, 77)
        Me.cboYard.Name = "cboYard"
        Me.cboYard.Size = New System.Drawing.Size(163, 21)
        Me.cboYard.Sorted = True
        Me.cboYard.TabIndex = 105
        Me.cboYard.ValueMember = "id"
        '
        'cboContainer
        '
        Me.cboContainer.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboContainer.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboContainer.DisplayMember = "id"
        Me.cboContainer.FormattingEnabled = True
        Me.cboContainer.Location = New System.Drawing.Point(80, 114)
        Me.cboContainer.Name = "cboContainer"
        Me.cboContainer.Size = New System.Drawing.Size(163, 21)
        Me.cboContainer.TabIndex = 106
        Me.cboContainer.ValueMember = "id"
        '
        'txtPettycashDescription
        '
        Me.txtPettycashDescription.Location = New System.Drawing.Point(4, 119)
        Me.txtPettycashDescription.MaxLength = 200
        Me.txtPettycashDescription.Name = "txtPettycashDescription"
        Me.txtPettycashDescription.Size = New System.Drawing.Size(272, 20)
        Me.txtPettycashDescription.TabIndex = 38
        '
        'btnAddExpenses
        '
        Me.btnAddExpenses.Location = New System.Drawing.Point(290, 88)
        Me.btnAddExpenses.Name = "btnAddExpenses"
        Me.btnAddExpenses.Size = New System.Drawing.Size(30, 20)
        Me.btnAddExpenses.TabIndex = 5
        Me.btnAddExpenses.Text = "+"
        Me.btnAddExpenses.UseVisualStyleBackColor = True
        '
        'cboRecipient
        '
        Me.cboRecipient.DisplayMember = "id"
        Me.cboRecipient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRecipient.FormattingEnabled = True
        Me.cboRecipient.Location = New System.Drawing.Point(4, 164)
        Me.cboRecipient.Name = "cboRecipient"
        Me.cboRecipient.Size = New System.Drawing.Size(273, 21)
        Me.cboRecipient.Sorted = True
        Me.cboRecipient.TabIndex = 3
        Me.cboRecipient.ValueMember = "id"
        '
        'cboExpDescription
        '
        Me.cboExpDescription.DisplayMember = "id"
        Me.cboExpDescription.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExpDescription.FormattingEnabled = True
        Me.cboExpDescription.Location = New System.Drawing.Point(4, 88)
        Me.cboExpDescription.Name = "cboExpDescription"
        Me.cboExpDescription.Size = New System.Drawing.Size(273, 21)
        Me.cboExpDescription.Sorted = True
        Me.cboExpDescription.TabIndex = 2
        Me.cboExpDescription.ValueMember = "id"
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
        Me.txtAmount.Location = New System.Drawing.Point(117, 200)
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
        Me.Label7.Location = New System.Drawing.Point(3, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 13)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Expenses Date:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(1, 148)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 13)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Recipient or paid by:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(1, 72)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(134, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Expenses Description:"
        '
        'lblCategory
        '
        Me.lblCategory.AutoSize = True
        Me.lblCategory.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategory.Location = New System.Drawing.Point(55, 200)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(56, 13)
        Me.lblCategory.TabIndex = 33
        Me.lblCategory.Text = "Amount:"
        '
        'pnlOperationalExpenses
        '
        Me.pnlOperationalExpenses.Controls.Add(Me.Label19)
        Me.pnlOperationalExpenses.Controls.Add(Me.Panel3)
        Me.pnlOperationalExpenses.Controls.Add(Me.btnOperationalExpenseBL)
        Me.pnlOperationalExpenses.Controls.Add(Me.txtOpExpensesBL)
        Me.pnlOperationalExpenses.Controls.Add(Me.Label18)
        Me.pnlOperationalExpenses.Location = New System.Drawing.Point(325, 29)
        Me.pnlOperationalExpenses.Name = "pnlOperationalExpenses"
        Me.pnlOperationalExpenses.Size = New System.Drawing.Size(446, 78)
        Me.pnlOperationalExpenses.TabIndex = 137
        Me.pnlOperationalExpenses.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(23, 18)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(70, 13)
        Me.Label19.TabIndex = 119
        Me.Label19.Text = "Bill of Lading:"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lblOpExpensesClient)
        Me.Panel3.Location = New System.Drawing.Point(14, 45)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(387, 26)
        Me.Panel3.TabIndex = 118
        Me.Panel3.Visible = False
        '
        'lblOpExpensesClient
        '
        Me.lblOpExpensesClient.Location = New System.Drawing.Point(3, 4)
        Me.lblOpExpensesClient.Name = "lblOpExpensesClient"
        Me.lblOpExpensesClient.Size = New System.Drawing.Size(89, 20)
        Me.lblOpExpensesClient.TabIndex = 0
        Me.lblOpExpensesClient.Values.Text = "KryptonLabel1"
        '
        'btnOperationalExpenseBL
        '
        Me.btnOperationalExpenseBL.Location = New System.Drawing.Point(284, 13)
        Me.btnOperationalExpenseBL.Name = "btnOperationalExpenseBL"
        Me.btnOperationalExpenseBL.Size = New System.Drawing.Size(71, 27)
        Me.btnOperationalExpenseBL.TabIndex = 117
        Me.btnOperationalExpenseBL.Values.Text = "Select BL"
        '
        'txtOpExpensesBL
        '
        Me.txtOpExpensesBL.Location = New System.Drawing.Point(97, 15)
        Me.txtOpExpensesBL.Name = "txtOpExpensesBL"
        Me.txtOpExpensesBL.Size = New System.Drawing.Size(163, 20)
        Me.txtOpExpensesBL.TabIndex = 116
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(-124, 15)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(45, 13)
        Me.Label18.TabIndex = 115
        Me.Label18.Text = "BL No:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lvMultiExpenses)
        Me.Panel1.Location = New System.Drawing.Point(316, 271)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(761, 113)
        Me.Panel1.TabIndex = 140
        '
        'lvMultiExpenses
        '
        Me.lvMultiExpenses.AllColumns.Add(Me.OlvColumn1)
        Me.lvMultiExpenses.AllColumns.Add(Me.OlvColumn2)
        Me.lvMultiExpenses.AllColumns.Add(Me.OlvColumn74)
        Me.lvMultiExpenses.AllColumns.Add(Me.OlvColumn75)
        Me.lvMultiExpenses.AllColumns.Add(Me.OlvColumn3)
        Me.lvMultiExpenses.AllColumns.Add(Me.OlvColumn4)
        Me.lvMultiExpenses.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.SingleClick
        Me.lvMultiExpenses.CellEditUseWholeCell = False
        Me.lvMultiExpenses.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn1, Me.OlvColumn2, Me.OlvColumn74, Me.OlvColumn75, Me.OlvColumn3, Me.OlvColumn4})
        Me.lvMultiExpenses.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvMultiExpenses.FullRowSelect = True
        Me.lvMultiExpenses.GridLines = True
        Me.lvMultiExpenses.HideSelection = False
        Me.lvMultiExpenses.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvMultiExpenses.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvMultiExpenses.Location = New System.Drawing.Point(3, 3)
        Me.lvMultiExpenses.Name = "lvMultiExpenses"
        Me.lvMultiExpenses.ShowGroups = False
        Me.lvMultiExpenses.Size = New System.Drawing.Size(753, 100)
        Me.lvMultiExpenses.TabIndex = 109
        Me.lvMultiExpenses.UseCompatibleStateImageBehavior = False
        Me.lvMultiExpenses.View = System.Windows.Forms.View.Details
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "myexpensedescription.chargename"
        Me.OlvColumn1.Text = "Expense Description"
        Me.OlvColumn1.Width = 300
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "BillofLading"
        Me.OlvColumn2.Text = "Bill Of Lading"
        Me.OlvColumn2.Width = 100
        '
        'OlvColumn74
        '
        Me.OlvColumn74.AspectName = "containerNumber"
        Me.OlvColumn74.Text = "Container Number"
        Me.OlvColumn74.Width = 113
        '
        'OlvColumn75
        '
        Me.OlvColumn75.AspectName = "Vendor"
        Me.OlvColumn75.Text = "Vendor"
        Me.OlvColumn75.Width = 113
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "Amount"
        Me.OlvColumn3.Text = "Amount"
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "myexpensedescription.chargename"
        Me.OlvColumn4.Width = 79
        '
        'pnlBill
        '
        Me.pnlBill.Controls.Add(Me.rbPayBill)
        Me.pnlBill.Controls.Add(Me.lblOldAmountDue)
        Me.pnlBill.Controls.Add(Me.lvBills)
        Me.pnlBill.Location = New System.Drawing.Point(729, 539)
        Me.pnlBill.Name = "pnlBill"
        Me.pnlBill.Size = New System.Drawing.Size(353, 38)
        Me.pnlBill.TabIndex = 36
        Me.pnlBill.Visible = False
        '
        'rbPayBill
        '
        Me.rbPayBill.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.rbPayBill.Location = New System.Drawing.Point(5, 5)
        Me.rbPayBill.Name = "rbPayBill"
        Me.rbPayBill.Size = New System.Drawing.Size(85, 20)
        Me.rbPayBill.TabIndex = 2
        Me.rbPayBill.Text = "Pay this bill"
        Me.rbPayBill.Values.Text = "Pay this bill"
        '
        'lblOldAmountDue
        '
        Me.lblOldAmountDue.AutoSize = True
        Me.lblOldAmountDue.Location = New System.Drawing.Point(25, 122)
        Me.lblOldAmountDue.Name = "lblOldAmountDue"
        Me.lblOldAmountDue.Size = New System.Drawing.Size(13, 13)
        Me.lblOldAmountDue.TabIndex = 1
        Me.lblOldAmountDue.Text = "0"
        '
        'lvBills
        '
        Me.lvBills.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader6, Me.ColumnHeader7})
        Me.lvBills.GridLines = True
        Me.lvBills.Location = New System.Drawing.Point(5, 27)
        Me.lvBills.Name = "lvBills"
        Me.lvBills.Size = New System.Drawing.Size(352, 89)
        Me.lvBills.TabIndex = 0
        Me.lvBills.UseCompatibleStateImageBehavior = False
        Me.lvBills.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Bill From"
        Me.ColumnHeader8.Width = 178
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Bill Amount"
        Me.ColumnHeader6.Width = 97
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Bill Date"
        Me.ColumnHeader7.Width = 68
        '
        'tmrSearcher
        '
        Me.tmrSearcher.Interval = 120000
        '
        'page_reload
        '
        Me.page_reload.Interval = 120000
        '
        'worker
        '
        Me.worker.Interval = 2000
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
        Me.Label1.Location = New System.Drawing.Point(11, 329)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 15)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "Expenses"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(91, 539)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(151, 15)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "Total petty cash expenses:"
        '
        'lblTotalExpenses
        '
        Me.lblTotalExpenses.AutoSize = True
        Me.lblTotalExpenses.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalExpenses.Location = New System.Drawing.Point(252, 541)
        Me.lblTotalExpenses.Name = "lblTotalExpenses"
        Me.lblTotalExpenses.Size = New System.Drawing.Size(14, 15)
        Me.lblTotalExpenses.TabIndex = 71
        Me.lblTotalExpenses.Text = "0"
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(1077, 31)
        Me.KryptonHeader1.TabIndex = 90
        Me.KryptonHeader1.Values.Description = "Petty Cash Transactions"
        Me.KryptonHeader1.Values.Heading = "Petty Cash Expenses "
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'lblCurrentBalance
        '
        Me.lblCurrentBalance.AutoSize = True
        Me.lblCurrentBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentBalance.ForeColor = System.Drawing.Color.Red
        Me.lblCurrentBalance.Location = New System.Drawing.Point(209, 310)
        Me.lblCurrentBalance.Name = "lblCurrentBalance"
        Me.lblCurrentBalance.Size = New System.Drawing.Size(15, 15)
        Me.lblCurrentBalance.TabIndex = 92
        Me.lblCurrentBalance.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(206, 291)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(98, 15)
        Me.Label9.TabIndex = 91
        Me.Label9.Text = "Current Balance:"
        '
        'btnCashFloat
        '
        Me.btnCashFloat.Location = New System.Drawing.Point(545, 541)
        Me.btnCashFloat.Name = "btnCashFloat"
        Me.btnCashFloat.Size = New System.Drawing.Size(115, 36)
        Me.btnCashFloat.TabIndex = 8
        Me.btnCashFloat.Text = "Cash Float"
        Me.btnCashFloat.UseVisualStyleBackColor = True
        '
        'btnChargesDescription
        '
        Me.btnChargesDescription.Location = New System.Drawing.Point(459, 541)
        Me.btnChargesDescription.Name = "btnChargesDescription"
        Me.btnChargesDescription.Size = New System.Drawing.Size(76, 36)
        Me.btnChargesDescription.TabIndex = 7
        Me.btnChargesDescription.Text = "Customer Charges"
        Me.btnChargesDescription.UseVisualStyleBackColor = True
        '
        'btnOfficeExpenses
        '
        Me.btnOfficeExpenses.Location = New System.Drawing.Point(369, 541)
        Me.btnOfficeExpenses.Name = "btnOfficeExpenses"
        Me.btnOfficeExpenses.Size = New System.Drawing.Size(76, 36)
        Me.btnOfficeExpenses.TabIndex = 6
        Me.btnOfficeExpenses.Text = "Office Expenses"
        Me.btnOfficeExpenses.UseVisualStyleBackColor = True
        Me.btnOfficeExpenses.Visible = False
        '
        'btnPayVoucher
        '
        Me.btnPayVoucher.Enabled = False
        Me.btnPayVoucher.Location = New System.Drawing.Point(723, 390)
        Me.btnPayVoucher.Name = "btnPayVoucher"
        Me.btnPayVoucher.Size = New System.Drawing.Size(80, 29)
        Me.btnPayVoucher.TabIndex = 5
        Me.btnPayVoucher.Text = "Pay Voucher"
        Me.btnPayVoucher.UseVisualStyleBackColor = True
        '
        'lnkBalance
        '
        Me.lnkBalance.Location = New System.Drawing.Point(206, 327)
        Me.lnkBalance.Name = "lnkBalance"
        Me.lnkBalance.Size = New System.Drawing.Size(100, 20)
        Me.lnkBalance.TabIndex = 93
        Me.lnkBalance.Values.Text = "Increase Balance"
        '
        'pnlCashInHand
        '
        Me.pnlCashInHand.Controls.Add(Me.Label26)
        Me.pnlCashInHand.Controls.Add(Me.lblCashInHand)
        Me.pnlCashInHand.Location = New System.Drawing.Point(15, 41)
        Me.pnlCashInHand.Name = "pnlCashInHand"
        Me.pnlCashInHand.Size = New System.Drawing.Size(225, 26)
        Me.pnlCashInHand.TabIndex = 131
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
        Me.cboCashTransfer.Location = New System.Drawing.Point(107, 10)
        Me.cboCashTransfer.Name = "cboCashTransfer"
        Me.cboCashTransfer.Size = New System.Drawing.Size(283, 21)
        Me.cboCashTransfer.Sorted = True
        Me.cboCashTransfer.TabIndex = 134
        '
        'lblCashTransfer
        '
        Me.lblCashTransfer.Location = New System.Drawing.Point(5, 10)
        Me.lblCashTransfer.Name = "lblCashTransfer"
        Me.lblCashTransfer.Size = New System.Drawing.Size(112, 20)
        Me.lblCashTransfer.TabIndex = 133
        Me.lblCashTransfer.Values.Text = "Transfer From (Cr):"
        '
        'pnlCheque
        '
        Me.pnlCheque.Controls.Add(Me.txtChequeNo)
        Me.pnlCheque.Controls.Add(Me.cboCashBank)
        Me.pnlCheque.Controls.Add(Me.Label27)
        Me.pnlCheque.Location = New System.Drawing.Point(7, 36)
        Me.pnlCheque.Name = "pnlCheque"
        Me.pnlCheque.Size = New System.Drawing.Size(382, 29)
        Me.pnlCheque.TabIndex = 132
        Me.pnlCheque.Visible = False
        '
        'txtChequeNo
        '
        Me.txtChequeNo.Location = New System.Drawing.Point(262, 6)
        Me.txtChequeNo.Masked = MaskedTextBox.Mask.Integer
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
        'pnlTransferFrom
        '
        Me.pnlTransferFrom.Controls.Add(Me.pnlCashInHand)
        Me.pnlTransferFrom.Controls.Add(Me.pnlCheque)
        Me.pnlTransferFrom.Controls.Add(Me.cboCashTransfer)
        Me.pnlTransferFrom.Controls.Add(Me.lblCashTransfer)
        Me.pnlTransferFrom.Location = New System.Drawing.Point(859, 427)
        Me.pnlTransferFrom.Name = "pnlTransferFrom"
        Me.pnlTransferFrom.Size = New System.Drawing.Size(150, 53)
        Me.pnlTransferFrom.TabIndex = 135
        Me.pnlTransferFrom.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ExpenseDescription, Me.Column1})
        Me.DataGridView1.Location = New System.Drawing.Point(38, 366)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(521, 150)
        Me.DataGridView1.TabIndex = 141
        '
        'ExpenseDescription
        '
        Me.ExpenseDescription.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.ExpenseDescription.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExpenseDescription.HeaderText = "Expense Description"
        Me.ExpenseDescription.Name = "ExpenseDescription"
        Me.ExpenseDescription.Sorted = True
        Me.ExpenseDescription.Width = 300
        '
        'Column1
        '
        Me.Column1.DropDownWidth = 121
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 100
        '
        'frmotherexpensesMulti
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1077, 583)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnlTransferFrom)
        Me.Controls.Add(Me.pnlBill)
        Me.Controls.Add(Me.btnOfficeExpenses)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.Controls.Add(Me.lnkBalance)
        Me.Controls.Add(Me.btnPayVoucher)
        Me.Controls.Add(Me.btnChargesDescription)
        Me.Controls.Add(Me.btnCashFloat)
        Me.Controls.Add(Me.lblTotalExpenses)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblCurrentBalance)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.lblResults)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnDelete)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmotherexpensesMulti"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Petty Cash Expenses"
        Me.cmuPayVoucher.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.pnlCarNumbers.ResumeLayout(False)
        Me.pnlCarNumbers.PerformLayout()
        Me.pnlInterchange.ResumeLayout(False)
        Me.pnlInterchange.PerformLayout()
        Me.pnlCustomerAccount.ResumeLayout(False)
        Me.pnlCustomerAccount.PerformLayout()
        Me.pnlClientname.ResumeLayout(False)
        Me.pnlClientname.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlHouseNotFound.ResumeLayout(False)
        Me.pnlContainers.ResumeLayout(False)
        Me.pnlContainers.PerformLayout()
        Me.pnlYard.ResumeLayout(False)
        Me.pnlYard.PerformLayout()
        Me.pnlYardClient.ResumeLayout(False)
        Me.pnlYardClient.PerformLayout()
        Me.pnlOperationalExpenses.ResumeLayout(False)
        Me.pnlOperationalExpenses.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.lvMultiExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBill.ResumeLayout(False)
        Me.pnlBill.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCashInHand.ResumeLayout(False)
        Me.pnlCashInHand.PerformLayout()
        Me.pnlCheque.ResumeLayout(False)
        Me.pnlCheque.PerformLayout()
        Me.pnlTransferFrom.ResumeLayout(False)
        Me.pnlTransferFrom.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
