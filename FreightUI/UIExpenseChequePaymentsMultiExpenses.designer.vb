Partial Class UIExpenseChequePaymentsMultiExpenses
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.cmuPayVoucher = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PayVoucherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblId = New System.Windows.Forms.Label()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.btnCurRate = New System.Windows.Forms.Button()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtBillCurRate = New MaskedTextBox.MaskedTextBox()
        Me.pnlCarNumbers = New System.Windows.Forms.Panel()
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
        Me.cboTransClient = New Stimulsoft.Controls.StiComboBox()
        Me.cboDestination = New Stimulsoft.Controls.StiComboBox()
        Me.cboDriver = New Stimulsoft.Controls.StiComboBox()
        Me.CboCarNumber = New Stimulsoft.Controls.StiComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.rbOtherRecipient = New System.Windows.Forms.RadioButton()
        Me.rbStaff = New System.Windows.Forms.RadioButton()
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
        Me.grpbxGeneralVendor = New System.Windows.Forms.GroupBox()
        Me.btnGeneralVendor = New System.Windows.Forms.Button()
        Me.CboGeneralVendor = New Stimulsoft.Controls.StiComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.txtVoucherNo = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtPettycashDescription = New System.Windows.Forms.TextBox()
        Me.btnRecipient = New System.Windows.Forms.Button()
        Me.btnAddExpenses = New System.Windows.Forms.Button()
        Me.cboRecipient = New Stimulsoft.Controls.StiComboBox()
        Me.cboExpDescription = New Stimulsoft.Controls.StiComboBox()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.txtAmount = New MaskedTextBox.MaskedTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblCategory = New System.Windows.Forms.Label()
        Me.pnlBill = New System.Windows.Forms.Panel()
        Me.rbPayBill = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.lblOldAmountDue = New System.Windows.Forms.Label()
        Me.lvBills = New System.Windows.Forms.ListView()
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.tmrSearcher = New System.Windows.Forms.Timer(Me.components)
        Me.page_reload = New System.Windows.Forms.Timer(Me.components)
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblTotalExpenses = New System.Windows.Forms.Label()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.btnCashFloat = New System.Windows.Forms.Button()
        Me.btnChargesDescription = New System.Windows.Forms.Button()
        Me.btnOfficeExpenses = New System.Windows.Forms.Button()
        Me.btnPayVoucher = New System.Windows.Forms.Button()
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
        Me.lblExchangeRate = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLinkLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lblCur = New System.Windows.Forms.Label()
        Me.lvAccountsCur = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn15 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn16 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn7 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn6 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.cboExpenseDescriptions = New ItemComboBoxColumn()
        Me.ExpId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cboStaff = New ItemComboBoxColumn()
        Me.txtStaffId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtExpenseAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cboPayeePaid = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.txtPayeeId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtBoL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtClientId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtOhId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtOmId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.chkbxCompanyCar = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.cboCarNumberToUse = New ItemComboBoxColumn()
        Me.txtCarId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cboTruckOrigin = New ItemComboBoxColumn()
        Me.txtOriginId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cboTruckDestination = New ItemComboBoxColumn()
        Me.txtDestinationId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmuPayVoucher.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.pnlCarNumbers.SuspendLayout()
        Me.pnlCustomerAccount.SuspendLayout()
        Me.pnlClientname.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlHouseNotFound.SuspendLayout()
        Me.grpbxGeneralVendor.SuspendLayout()
        Me.pnlBill.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCashInHand.SuspendLayout()
        Me.pnlCheque.SuspendLayout()
        Me.pnlTransferFrom.SuspendLayout()
        CType(Me.lvAccountsCur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmuPayVoucher
        '
        Me.cmuPayVoucher.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.cmuPayVoucher.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PayVoucherToolStripMenuItem})
        Me.cmuPayVoucher.Name = "cmuPayVoucher"
        Me.cmuPayVoucher.Size = New System.Drawing.Size(137, 26)
        '
        'PayVoucherToolStripMenuItem
        '
        Me.PayVoucherToolStripMenuItem.Name = "PayVoucherToolStripMenuItem"
        Me.PayVoucherToolStripMenuItem.Size = New System.Drawing.Size(136, 22)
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
        Me.lblSaveResults.Location = New System.Drawing.Point(875, 310)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(246, 57)
        Me.lblSaveResults.TabIndex = 69
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(1032, 401)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(103, 57)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(631, 295)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(99, 74)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'lblResults
        '
        Me.lblResults.Location = New System.Drawing.Point(722, 471)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(287, 19)
        Me.lblResults.TabIndex = 68
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(751, 316)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(103, 51)
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.DataGridView1)
        Me.pnlMain.Controls.Add(Me.btnCurRate)
        Me.pnlMain.Controls.Add(Me.KryptonLabel9)
        Me.pnlMain.Controls.Add(Me.txtBillCurRate)
        Me.pnlMain.Controls.Add(Me.pnlCarNumbers)
        Me.pnlMain.Controls.Add(Me.Label30)
        Me.pnlMain.Controls.Add(Me.rbOtherRecipient)
        Me.pnlMain.Controls.Add(Me.rbStaff)
        Me.pnlMain.Controls.Add(Me.grpbxGeneralVendor)
        Me.pnlMain.Controls.Add(Me.cboCurrency)
        Me.pnlMain.Controls.Add(Me.txtVoucherNo)
        Me.pnlMain.Controls.Add(Me.Label23)
        Me.pnlMain.Controls.Add(Me.txtPettycashDescription)
        Me.pnlMain.Controls.Add(Me.btnRecipient)
        Me.pnlMain.Controls.Add(Me.btnAddExpenses)
        Me.pnlMain.Controls.Add(Me.cboRecipient)
        Me.pnlMain.Controls.Add(Me.cboExpDescription)
        Me.pnlMain.Controls.Add(Me.dtpDate)
        Me.pnlMain.Controls.Add(Me.txtAmount)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.lblCategory)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(6, 37)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(1137, 252)
        Me.pnlMain.TabIndex = 0
        '
        'btnCurRate
        '
        Me.btnCurRate.Location = New System.Drawing.Point(334, -1)
        Me.btnCurRate.Name = "btnCurRate"
        Me.btnCurRate.Size = New System.Drawing.Size(47, 36)
        Me.btnCurRate.TabIndex = 192
        Me.btnCurRate.Text = "New / Rate"
        Me.btnCurRate.UseVisualStyleBackColor = True
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(212, 1)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(49, 20)
        Me.KryptonLabel9.TabIndex = 191
        Me.KryptonLabel9.Values.Text = "FxRate:"
        '
        'txtBillCurRate
        '
        Me.txtBillCurRate.Location = New System.Drawing.Point(266, 1)
        Me.txtBillCurRate.Masked = MaskedTextBox.Mask.Numbers
        Me.txtBillCurRate.MaxLength = 10
        Me.txtBillCurRate.Name = "txtBillCurRate"
        Me.txtBillCurRate.Size = New System.Drawing.Size(62, 20)
        Me.txtBillCurRate.TabIndex = 190
        '
        'pnlCarNumbers
        '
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
        Me.pnlCarNumbers.Controls.Add(Me.cboTransClient)
        Me.pnlCarNumbers.Controls.Add(Me.cboDestination)
        Me.pnlCarNumbers.Controls.Add(Me.cboDriver)
        Me.pnlCarNumbers.Controls.Add(Me.CboCarNumber)
        Me.pnlCarNumbers.Location = New System.Drawing.Point(799, 13)
        Me.pnlCarNumbers.Name = "pnlCarNumbers"
        Me.pnlCarNumbers.Size = New System.Drawing.Size(381, 210)
        Me.pnlCarNumbers.TabIndex = 6
        Me.pnlCarNumbers.Visible = False
        '
        'chkbxCompanytruck
        '
        Me.chkbxCompanytruck.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxCompanytruck.Location = New System.Drawing.Point(266, 40)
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
        Me.Label20.Location = New System.Drawing.Point(35, 132)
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
        Me.cboOrigin.Location = New System.Drawing.Point(87, 132)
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
        Me.btnSelectBLTransport.Location = New System.Drawing.Point(277, 3)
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
        Me.txtBLNo.Size = New System.Drawing.Size(156, 20)
        Me.txtBLNo.TabIndex = 9
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(9, 12)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(79, 13)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "BL No / REF:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(40, 73)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Driver:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(5, 101)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Client:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(4, 163)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 13)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Destination:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Car Number:"
        '
        'cboTransClient
        '
        Me.cboTransClient.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboTransClient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTransClient.DisplayMember = "id"
        Me.cboTransClient.FormattingEnabled = True
        Me.cboTransClient.Location = New System.Drawing.Point(54, 101)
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
        Me.cboDestination.Location = New System.Drawing.Point(86, 163)
        Me.cboDestination.Name = "cboDestination"
        Me.cboDestination.Size = New System.Drawing.Size(216, 21)
        Me.cboDestination.TabIndex = 2
        Me.cboDestination.ValueMember = "id"
        '
        'cboDriver
        '
        Me.cboDriver.DisplayMember = "id"
        Me.cboDriver.FormattingEnabled = True
        Me.cboDriver.Location = New System.Drawing.Point(96, 74)
        Me.cboDriver.Name = "cboDriver"
        Me.cboDriver.Size = New System.Drawing.Size(172, 21)
        Me.cboDriver.Sorted = True
        Me.cboDriver.TabIndex = 0
        Me.cboDriver.ValueMember = "id"
        '
        'CboCarNumber
        '
        Me.CboCarNumber.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CboCarNumber.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CboCarNumber.DisplayMember = "id"
        Me.CboCarNumber.FormattingEnabled = True
        Me.CboCarNumber.Location = New System.Drawing.Point(96, 40)
        Me.CboCarNumber.Name = "CboCarNumber"
        Me.CboCarNumber.Size = New System.Drawing.Size(163, 21)
        Me.CboCarNumber.TabIndex = 1
        Me.CboCarNumber.ValueMember = "id"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Red
        Me.Label30.Location = New System.Drawing.Point(31, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(67, 15)
        Me.Label30.TabIndex = 186
        Me.Label30.Text = "Currency:"
        '
        'rbOtherRecipient
        '
        Me.rbOtherRecipient.AutoSize = True
        Me.rbOtherRecipient.Location = New System.Drawing.Point(224, 182)
        Me.rbOtherRecipient.Name = "rbOtherRecipient"
        Me.rbOtherRecipient.Size = New System.Drawing.Size(51, 17)
        Me.rbOtherRecipient.TabIndex = 184
        Me.rbOtherRecipient.TabStop = True
        Me.rbOtherRecipient.Text = "Other"
        Me.rbOtherRecipient.UseVisualStyleBackColor = True
        '
        'rbStaff
        '
        Me.rbStaff.AutoSize = True
        Me.rbStaff.Location = New System.Drawing.Point(114, 182)
        Me.rbStaff.Name = "rbStaff"
        Me.rbStaff.Size = New System.Drawing.Size(47, 17)
        Me.rbStaff.TabIndex = 183
        Me.rbStaff.TabStop = True
        Me.rbStaff.Text = "Staff"
        Me.rbStaff.UseVisualStyleBackColor = True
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
        Me.pnlCustomerAccount.Location = New System.Drawing.Point(97, 388)
        Me.pnlCustomerAccount.Name = "pnlCustomerAccount"
        Me.pnlCustomerAccount.Size = New System.Drawing.Size(396, 216)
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
        Me.pnlClientname.Location = New System.Drawing.Point(4, 98)
        Me.pnlClientname.Name = "pnlClientname"
        Me.pnlClientname.Size = New System.Drawing.Size(389, 104)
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
        Me.GroupBox1.Location = New System.Drawing.Point(4, 31)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(318, 67)
        Me.GroupBox1.TabIndex = 94
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select vendor / Payee"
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
        Me.cboVendor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboVendor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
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
        Me.pnlHouseNotFound.Location = New System.Drawing.Point(327, 40)
        Me.pnlHouseNotFound.Name = "pnlHouseNotFound"
        Me.pnlHouseNotFound.Size = New System.Drawing.Size(59, 26)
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
        Me.txtClientName.Size = New System.Drawing.Size(376, 25)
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
        'grpbxGeneralVendor
        '
        Me.grpbxGeneralVendor.Controls.Add(Me.btnGeneralVendor)
        Me.grpbxGeneralVendor.Controls.Add(Me.CboGeneralVendor)
        Me.grpbxGeneralVendor.Controls.Add(Me.Label9)
        Me.grpbxGeneralVendor.Location = New System.Drawing.Point(421, 174)
        Me.grpbxGeneralVendor.Name = "grpbxGeneralVendor"
        Me.grpbxGeneralVendor.Size = New System.Drawing.Size(315, 67)
        Me.grpbxGeneralVendor.TabIndex = 140
        Me.grpbxGeneralVendor.TabStop = False
        Me.grpbxGeneralVendor.Text = "Select Payee"
        Me.grpbxGeneralVendor.Visible = False
        '
        'btnGeneralVendor
        '
        Me.btnGeneralVendor.Location = New System.Drawing.Point(245, 9)
        Me.btnGeneralVendor.Name = "btnGeneralVendor"
        Me.btnGeneralVendor.Size = New System.Drawing.Size(30, 21)
        Me.btnGeneralVendor.TabIndex = 38
        Me.btnGeneralVendor.Text = "+"
        Me.btnGeneralVendor.UseVisualStyleBackColor = True
        '
        'CboGeneralVendor
        '
        Me.CboGeneralVendor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboGeneralVendor.FormattingEnabled = True
        Me.CboGeneralVendor.Location = New System.Drawing.Point(6, 36)
        Me.CboGeneralVendor.Name = "CboGeneralVendor"
        Me.CboGeneralVendor.Size = New System.Drawing.Size(304, 21)
        Me.CboGeneralVendor.Sorted = True
        Me.CboGeneralVendor.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(15, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 13)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Apply To:"
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.Location = New System.Drawing.Point(105, 0)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(101, 21)
        Me.cboCurrency.Sorted = True
        Me.cboCurrency.TabIndex = 182
        '
        'txtVoucherNo
        '
        Me.txtVoucherNo.Location = New System.Drawing.Point(106, 57)
        Me.txtVoucherNo.MaxLength = 30
        Me.txtVoucherNo.Name = "txtVoucherNo"
        Me.txtVoucherNo.Size = New System.Drawing.Size(170, 20)
        Me.txtVoucherNo.TabIndex = 139
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(11, 59)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(88, 13)
        Me.Label23.TabIndex = 138
        Me.Label23.Text = "VOUCHER No:"
        '
        'txtPettycashDescription
        '
        Me.txtPettycashDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPettycashDescription.Location = New System.Drawing.Point(2, 126)
        Me.txtPettycashDescription.MaxLength = 200
        Me.txtPettycashDescription.Name = "txtPettycashDescription"
        Me.txtPettycashDescription.Size = New System.Drawing.Size(272, 20)
        Me.txtPettycashDescription.TabIndex = 38
        '
        'btnRecipient
        '
        Me.btnRecipient.Location = New System.Drawing.Point(290, 179)
        Me.btnRecipient.Name = "btnRecipient"
        Me.btnRecipient.Size = New System.Drawing.Size(30, 21)
        Me.btnRecipient.TabIndex = 37
        Me.btnRecipient.Text = "+"
        Me.btnRecipient.UseVisualStyleBackColor = True
        Me.btnRecipient.Visible = False
        '
        'btnAddExpenses
        '
        Me.btnAddExpenses.Location = New System.Drawing.Point(167, 97)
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
        Me.cboRecipient.Location = New System.Drawing.Point(4, 202)
        Me.cboRecipient.Name = "cboRecipient"
        Me.cboRecipient.Size = New System.Drawing.Size(273, 21)
        Me.cboRecipient.Sorted = True
        Me.cboRecipient.TabIndex = 3
        Me.cboRecipient.ValueMember = "id"
        '
        'cboExpDescription
        '
        Me.cboExpDescription.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboExpDescription.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboExpDescription.DisplayMember = "id"
        Me.cboExpDescription.FormattingEnabled = True
        Me.cboExpDescription.Location = New System.Drawing.Point(4, 97)
        Me.cboExpDescription.Name = "cboExpDescription"
        Me.cboExpDescription.Size = New System.Drawing.Size(157, 21)
        Me.cboExpDescription.Sorted = True
        Me.cboExpDescription.TabIndex = 2
        Me.cboExpDescription.ValueMember = "id"
        '
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(106, 30)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(170, 20)
        Me.dtpDate.TabIndex = 1
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(64, 228)
        Me.txtAmount.Masked = MaskedTextBox.Mask.Numbers
        Me.txtAmount.MaxLength = 10
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(160, 20)
        Me.txtAmount.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 34)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(97, 13)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Expenses Date:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(1, 180)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Recipient:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(1, 81)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(134, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Expenses Description:"
        '
        'lblCategory
        '
        Me.lblCategory.AutoSize = True
        Me.lblCategory.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategory.Location = New System.Drawing.Point(2, 230)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(56, 13)
        Me.lblCategory.TabIndex = 33
        Me.lblCategory.Text = "Amount:"
        '
        'pnlBill
        '
        Me.pnlBill.Controls.Add(Me.rbPayBill)
        Me.pnlBill.Controls.Add(Me.lblOldAmountDue)
        Me.pnlBill.Controls.Add(Me.lvBills)
        Me.pnlBill.Location = New System.Drawing.Point(778, 498)
        Me.pnlBill.Name = "pnlBill"
        Me.pnlBill.Size = New System.Drawing.Size(353, 76)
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
        Me.lvBills.HideSelection = False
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
        Me.Label1.Location = New System.Drawing.Point(9, 379)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 15)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "Expenses"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 563)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 15)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "Total Cheque expenses:"
        Me.Label2.Visible = False
        '
        'lblTotalExpenses
        '
        Me.lblTotalExpenses.AutoSize = True
        Me.lblTotalExpenses.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalExpenses.Location = New System.Drawing.Point(219, 563)
        Me.lblTotalExpenses.Name = "lblTotalExpenses"
        Me.lblTotalExpenses.Size = New System.Drawing.Size(14, 15)
        Me.lblTotalExpenses.TabIndex = 71
        Me.lblTotalExpenses.Text = "0"
        Me.lblTotalExpenses.Visible = False
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(1143, 31)
        Me.KryptonHeader1.TabIndex = 90
        Me.KryptonHeader1.Values.Description = ""
        Me.KryptonHeader1.Values.Heading = "Cheque / Cash Expenses "
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'btnCashFloat
        '
        Me.btnCashFloat.Location = New System.Drawing.Point(546, 568)
        Me.btnCashFloat.Name = "btnCashFloat"
        Me.btnCashFloat.Size = New System.Drawing.Size(115, 36)
        Me.btnCashFloat.TabIndex = 8
        Me.btnCashFloat.Text = "Cash Float"
        Me.btnCashFloat.UseVisualStyleBackColor = True
        Me.btnCashFloat.Visible = False
        '
        'btnChargesDescription
        '
        Me.btnChargesDescription.Location = New System.Drawing.Point(460, 568)
        Me.btnChargesDescription.Name = "btnChargesDescription"
        Me.btnChargesDescription.Size = New System.Drawing.Size(76, 36)
        Me.btnChargesDescription.TabIndex = 7
        Me.btnChargesDescription.Text = "Customer Charges"
        Me.btnChargesDescription.UseVisualStyleBackColor = True
        Me.btnChargesDescription.Visible = False
        '
        'btnOfficeExpenses
        '
        Me.btnOfficeExpenses.Location = New System.Drawing.Point(370, 568)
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
        Me.btnPayVoucher.Location = New System.Drawing.Point(1041, 366)
        Me.btnPayVoucher.Name = "btnPayVoucher"
        Me.btnPayVoucher.Size = New System.Drawing.Size(80, 29)
        Me.btnPayVoucher.TabIndex = 5
        Me.btnPayVoucher.Text = "Pay Voucher"
        Me.btnPayVoucher.UseVisualStyleBackColor = True
        Me.btnPayVoucher.Visible = False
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
        Me.cboCashTransfer.Location = New System.Drawing.Point(123, 10)
        Me.cboCashTransfer.Name = "cboCashTransfer"
        Me.cboCashTransfer.Size = New System.Drawing.Size(407, 21)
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
        Me.pnlCheque.Size = New System.Drawing.Size(516, 29)
        Me.pnlCheque.TabIndex = 132
        Me.pnlCheque.Visible = False
        '
        'txtChequeNo
        '
        Me.txtChequeNo.Location = New System.Drawing.Point(393, 6)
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
        Me.cboCashBank.Size = New System.Drawing.Size(286, 21)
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
        Me.pnlTransferFrom.Controls.Add(Me.lblExchangeRate)
        Me.pnlTransferFrom.Controls.Add(Me.KryptonLabel1)
        Me.pnlTransferFrom.Controls.Add(Me.KryptonLinkLabel1)
        Me.pnlTransferFrom.Controls.Add(Me.pnlCashInHand)
        Me.pnlTransferFrom.Controls.Add(Me.pnlCheque)
        Me.pnlTransferFrom.Controls.Add(Me.cboCashTransfer)
        Me.pnlTransferFrom.Controls.Add(Me.lblCashTransfer)
        Me.pnlTransferFrom.Location = New System.Drawing.Point(6, 295)
        Me.pnlTransferFrom.Name = "pnlTransferFrom"
        Me.pnlTransferFrom.Size = New System.Drawing.Size(619, 76)
        Me.pnlTransferFrom.TabIndex = 135
        '
        'lblExchangeRate
        '
        Me.lblExchangeRate.Location = New System.Drawing.Point(561, 26)
        Me.lblExchangeRate.Name = "lblExchangeRate"
        Me.lblExchangeRate.Size = New System.Drawing.Size(18, 18)
        Me.lblExchangeRate.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExchangeRate.TabIndex = 136
        Me.lblExchangeRate.Values.Text = "1"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(540, 3)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(68, 20)
        Me.KryptonLabel1.TabIndex = 136
        Me.KryptonLabel1.Values.Text = "Exch. Rate:"
        '
        'KryptonLinkLabel1
        '
        Me.KryptonLinkLabel1.Location = New System.Drawing.Point(529, 52)
        Me.KryptonLinkLabel1.Name = "KryptonLinkLabel1"
        Me.KryptonLinkLabel1.Size = New System.Drawing.Size(85, 20)
        Me.KryptonLinkLabel1.TabIndex = 135
        Me.KryptonLinkLabel1.Values.Text = "Change Rates"
        '
        'lblCur
        '
        Me.lblCur.AutoSize = True
        Me.lblCur.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCur.Location = New System.Drawing.Point(158, 563)
        Me.lblCur.Name = "lblCur"
        Me.lblCur.Size = New System.Drawing.Size(10, 15)
        Me.lblCur.TabIndex = 136
        Me.lblCur.Text = "."
        Me.lblCur.Visible = False
        '
        'lvAccountsCur
        '
        Me.lvAccountsCur.AllColumns.Add(Me.OlvColumn1)
        Me.lvAccountsCur.AllColumns.Add(Me.OlvColumn15)
        Me.lvAccountsCur.AllColumns.Add(Me.OlvColumn16)
        Me.lvAccountsCur.AllColumns.Add(Me.OlvColumn2)
        Me.lvAccountsCur.AllColumns.Add(Me.OlvColumn3)
        Me.lvAccountsCur.AllColumns.Add(Me.OlvColumn7)
        Me.lvAccountsCur.AllColumns.Add(Me.OlvColumn5)
        Me.lvAccountsCur.AllColumns.Add(Me.OlvColumn6)
        Me.lvAccountsCur.AllColumns.Add(Me.OlvColumn4)
        Me.lvAccountsCur.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvAccountsCur.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvAccountsCur.CellEditUseWholeCell = False
        Me.lvAccountsCur.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn1, Me.OlvColumn15, Me.OlvColumn16, Me.OlvColumn2, Me.OlvColumn3, Me.OlvColumn7, Me.OlvColumn5, Me.OlvColumn6, Me.OlvColumn4})
        Me.lvAccountsCur.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvAccountsCur.FullRowSelect = True
        Me.lvAccountsCur.GridLines = True
        Me.lvAccountsCur.HideSelection = False
        Me.lvAccountsCur.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvAccountsCur.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvAccountsCur.Location = New System.Drawing.Point(9, 525)
        Me.lvAccountsCur.Name = "lvAccountsCur"
        Me.lvAccountsCur.ShowGroups = False
        Me.lvAccountsCur.Size = New System.Drawing.Size(1016, 59)
        Me.lvAccountsCur.TabIndex = 211
        Me.lvAccountsCur.UseCompatibleStateImageBehavior = False
        Me.lvAccountsCur.View = System.Windows.Forms.View.Details
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "myexpensedescription.chargecombo"
        Me.OlvColumn1.Text = "Expense Description"
        Me.OlvColumn1.Width = 205
        '
        'OlvColumn15
        '
        Me.OlvColumn15.AspectName = "expenseamount"
        Me.OlvColumn15.IsEditable = False
        Me.OlvColumn15.Text = "Amount"
        Me.OlvColumn15.Width = 122
        '
        'OlvColumn16
        '
        Me.OlvColumn16.AspectName = "recipient.CompleteName"
        Me.OlvColumn16.IsEditable = False
        Me.OlvColumn16.Text = "Recipient"
        Me.OlvColumn16.Width = 137
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "myexpensedescription.Account.accountName"
        Me.OlvColumn2.Text = "Account"
        Me.OlvColumn2.Width = 111
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "expenseuser.name"
        Me.OlvColumn3.Text = "Entered By"
        Me.OlvColumn3.Width = 109
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "BillofLading"
        Me.OlvColumn7.Text = "BoL"
        Me.OlvColumn7.Width = 100
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "ExpenseDriver.Driver"
        Me.OlvColumn5.Text = "Driver"
        Me.OlvColumn5.Width = 143
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "ExpenseDriver.CarNumber"
        Me.OlvColumn6.Text = "Vehicle"
        Me.OlvColumn6.Width = 89
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "FlagInfo"
        Me.OlvColumn4.Text = "Flag"
        Me.OlvColumn4.Width = 248
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cboExpenseDescriptions, Me.ExpId, Me.Description, Me.cboStaff, Me.txtStaffId, Me.txtExpenseAmount, Me.cboPayeePaid, Me.txtPayeeId, Me.txtBoL, Me.txtClientId, Me.txtOhId, Me.txtOmId, Me.chkbxCompanyCar, Me.cboCarNumberToUse, Me.txtCarId, Me.cboTruckOrigin, Me.txtOriginId, Me.cboTruckDestination, Me.txtDestinationId})
        Me.DataGridView1.Location = New System.Drawing.Point(14, 28)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(1020, 118)
        Me.DataGridView1.TabIndex = 194
        '
        'cboExpenseDescriptions
        '
        Me.cboExpenseDescriptions.HeaderText = "Expense"
        Me.cboExpenseDescriptions.Name = "cboExpenseDescriptions"
        '
        'ExpId
        '
        Me.ExpId.HeaderText = "ExpId"
        Me.ExpId.Name = "ExpId"
        '
        'Description
        '
        Me.Description.HeaderText = "Description"
        Me.Description.Name = "Description"
        '
        'cboStaff
        '
        Me.cboStaff.HeaderText = "Staff"
        Me.cboStaff.Name = "cboStaff"
        '
        'txtStaffId
        '
        Me.txtStaffId.HeaderText = "StaffId"
        Me.txtStaffId.Name = "txtStaffId"
        '
        'txtExpenseAmount
        '
        Me.txtExpenseAmount.HeaderText = "Amount"
        Me.txtExpenseAmount.Name = "txtExpenseAmount"
        '
        'cboPayeePaid
        '
        Me.cboPayeePaid.HeaderText = "Payee"
        Me.cboPayeePaid.Name = "cboPayeePaid"
        '
        'txtPayeeId
        '
        Me.txtPayeeId.HeaderText = "PayeeId"
        Me.txtPayeeId.Name = "txtPayeeId"
        '
        'txtBoL
        '
        Me.txtBoL.HeaderText = "BoL"
        Me.txtBoL.Name = "txtBoL"
        '
        'txtClientId
        '
        Me.txtClientId.HeaderText = "ClientId"
        Me.txtClientId.Name = "txtClientId"
        '
        'txtOhId
        '
        Me.txtOhId.HeaderText = "OhId"
        Me.txtOhId.Name = "txtOhId"
        '
        'txtOmId
        '
        Me.txtOmId.HeaderText = "OmId"
        Me.txtOmId.Name = "txtOmId"
        '
        'chkbxCompanyCar
        '
        Me.chkbxCompanyCar.HeaderText = "CompanyCar"
        Me.chkbxCompanyCar.Name = "chkbxCompanyCar"
        '
        'cboCarNumberToUse
        '
        Me.cboCarNumberToUse.HeaderText = "Car Number"
        Me.cboCarNumberToUse.Name = "cboCarNumberToUse"
        '
        'txtCarId
        '
        Me.txtCarId.HeaderText = "CarId"
        Me.txtCarId.Name = "txtCarId"
        '
        'cboTruckOrigin
        '
        Me.cboTruckOrigin.HeaderText = "Origin"
        Me.cboTruckOrigin.Name = "cboTruckOrigin"
        '
        'txtOriginId
        '
        Me.txtOriginId.HeaderText = "OriginId"
        Me.txtOriginId.Name = "txtOriginId"
        '
        'cboTruckDestination
        '
        Me.cboTruckDestination.HeaderText = "Destination"
        Me.cboTruckDestination.Name = "cboTruckDestination"
        '
        'txtDestinationId
        '
        Me.txtDestinationId.HeaderText = "DestinationId"
        Me.txtDestinationId.Name = "txtDestinationId"
        '
        'UIExpenseChequePaymentsMultiExpenses
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1143, 583)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.lvAccountsCur)
        Me.Controls.Add(Me.lblCur)
        Me.Controls.Add(Me.pnlTransferFrom)
        Me.Controls.Add(Me.pnlBill)
        Me.Controls.Add(Me.btnOfficeExpenses)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.Controls.Add(Me.pnlCustomerAccount)
        Me.Controls.Add(Me.btnPayVoucher)
        Me.Controls.Add(Me.btnChargesDescription)
        Me.Controls.Add(Me.btnCashFloat)
        Me.Controls.Add(Me.lblTotalExpenses)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.lblResults)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnDelete)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UIExpenseChequePaymentsMultiExpenses"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Multi Cheque Expenses"
        Me.cmuPayVoucher.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.pnlCarNumbers.ResumeLayout(False)
        Me.pnlCarNumbers.PerformLayout()
        Me.pnlCustomerAccount.ResumeLayout(False)
        Me.pnlCustomerAccount.PerformLayout()
        Me.pnlClientname.ResumeLayout(False)
        Me.pnlClientname.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlHouseNotFound.ResumeLayout(False)
        Me.grpbxGeneralVendor.ResumeLayout(False)
        Me.grpbxGeneralVendor.PerformLayout()
        Me.pnlBill.ResumeLayout(False)
        Me.pnlBill.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCashInHand.ResumeLayout(False)
        Me.pnlCashInHand.PerformLayout()
        Me.pnlCheque.ResumeLayout(False)
        Me.pnlCheque.PerformLayout()
        Me.pnlTransferFrom.ResumeLayout(False)
        Me.pnlTransferFrom.PerformLayout()
        CType(Me.lvAccountsCur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
