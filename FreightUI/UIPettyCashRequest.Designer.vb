Partial Class UIPettyCashRequest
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
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmuPayVoucher = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PayVoucherToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblId = New System.Windows.Forms.Label()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.pnlCustomerAccount = New System.Windows.Forms.Panel()
        Me.cboHouseBL = New Stimulsoft.Controls.StiComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblNoOfContainers = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnNew = New System.Windows.Forms.Button()
        Me.txtHouseBL = New System.Windows.Forms.TextBox()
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
        Me.pnlOperationalExpenses = New System.Windows.Forms.Panel()
        Me.lblContainerType = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblNoOfContainersOps = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.pnlOPExpClient = New System.Windows.Forms.Panel()
        Me.lblOpExpensesClient = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnOperationalExpenseBL = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.txtOpExpensesBL = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.chkbxBillable = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtBillCurRate = New MaskedTextBox.MaskedTextBox()
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.pnlCarNumbers = New System.Windows.Forms.Panel()
        Me.chkbxCompanytruck = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.pnlInterchange = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtInterchange = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cboOrigin = New Stimulsoft.Controls.StiComboBox()
        Me.btnDestination = New System.Windows.Forms.Button()
        Me.btnCarBL = New ComponentFactory.Krypton.Toolkit.KryptonButton()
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
        Me.txtVoucherNo = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.pnlBill = New System.Windows.Forms.Panel()
        Me.rbPayBill = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.lblOldAmountDue = New System.Windows.Forms.Label()
        Me.lvBills = New System.Windows.Forms.ListView()
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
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
        Me.lblResultsText = New System.Windows.Forms.Label()
        Me.tmrSearcher = New System.Windows.Forms.Timer(Me.components)
        Me.page_reload = New System.Windows.Forms.Timer(Me.components)
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblTotalExpenses = New System.Windows.Forms.Label()
        Me.btnPayVoucher = New System.Windows.Forms.Button()
        Me.btnApprove = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnPay = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.pnlPettyCashBalance = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lnkBalance = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lblCurrentBalance = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblTotalToPay = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnViewPaid = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnTrackJob = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnAuthorize = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.pnlContainers = New System.Windows.Forms.Panel()
        Me.txtContainerNumber = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lnkAddBLContainer = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lvContainers = New System.Windows.Forms.ListView()
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblContainers = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblSelected = New System.Windows.Forms.Label()
        Me.dtpPaymentDate = New System.Windows.Forms.DateTimePicker()
        Me.lblPaymentDate = New System.Windows.Forms.Label()
        Me.chkbxAll = New System.Windows.Forms.CheckBox()
        Me.lnkReversePayment = New System.Windows.Forms.LinkLabel()
        Me.lvAccountsCur = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn15 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn16 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn8 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn9 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn6 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn7 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn10 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.pnlTransferFrom = New System.Windows.Forms.Panel()
        Me.cboCashTransfer = New Stimulsoft.Controls.StiComboBox()
        Me.pnlCashInHand = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblCashInHand = New System.Windows.Forms.Label()
        Me.pnlCheque = New System.Windows.Forms.Panel()
        Me.txtChequeNo = New MaskedTextBox.MaskedTextBox()
        Me.cboCashBank = New Stimulsoft.Controls.StiComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblCashTransfer = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnRefreshList = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.pnlDatePaid = New System.Windows.Forms.Panel()
        Me.cmuPayVoucher.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.pnlCustomerAccount.SuspendLayout()
        Me.pnlClientname.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlHouseNotFound.SuspendLayout()
        Me.pnlOperationalExpenses.SuspendLayout()
        Me.pnlOPExpClient.SuspendLayout()
        Me.pnlCarNumbers.SuspendLayout()
        Me.pnlInterchange.SuspendLayout()
        Me.pnlBill.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlPettyCashBalance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPettyCashBalance.SuspendLayout()
        Me.pnlContainers.SuspendLayout()
        CType(Me.lvAccountsCur, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTransferFrom.SuspendLayout()
        Me.pnlCashInHand.SuspendLayout()
        Me.pnlCheque.SuspendLayout()
        Me.pnlDatePaid.SuspendLayout()
        Me.SuspendLayout()
        '
        'lvResults
        '
        Me.lvResults.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvResults.CheckBoxes = True
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader1, Me.ColumnHeader5, Me.ColumnHeader9})
        Me.lvResults.ContextMenuStrip = Me.cmuPayVoucher
        Me.lvResults.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(1048, 505)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(44, 38)
        Me.lvResults.TabIndex = 3
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        Me.lvResults.Visible = False
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Expense Description"
        Me.ColumnHeader2.Width = 319
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Amount"
        Me.ColumnHeader3.Width = 82
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Recipient"
        Me.ColumnHeader4.Width = 113
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "STATUS"
        Me.ColumnHeader1.Width = 76
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Entered By"
        Me.ColumnHeader5.Width = 85
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Flag"
        Me.ColumnHeader9.Width = 302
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
        Me.lblId.Location = New System.Drawing.Point(1072, 228)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(15, 13)
        Me.lblId.TabIndex = 67
        Me.lblId.Text = "id"
        Me.lblId.Visible = False
        '
        'lblSaveResults
        '
        Me.lblSaveResults.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSaveResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(6, 570)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(178, 21)
        Me.lblSaveResults.TabIndex = 69
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(323, 268)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(80, 35)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(10, 268)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(127, 40)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'lblResults
        '
        Me.lblResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResults.ForeColor = System.Drawing.Color.Red
        Me.lblResults.Location = New System.Drawing.Point(705, 561)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(287, 19)
        Me.lblResults.TabIndex = 68
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(183, 270)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(103, 33)
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.pnlCustomerAccount)
        Me.pnlMain.Controls.Add(Me.pnlOperationalExpenses)
        Me.pnlMain.Controls.Add(Me.chkbxBillable)
        Me.pnlMain.Controls.Add(Me.KryptonLabel9)
        Me.pnlMain.Controls.Add(Me.txtBillCurRate)
        Me.pnlMain.Controls.Add(Me.cboCurrency)
        Me.pnlMain.Controls.Add(Me.Label30)
        Me.pnlMain.Controls.Add(Me.pnlCarNumbers)
        Me.pnlMain.Controls.Add(Me.txtVoucherNo)
        Me.pnlMain.Controls.Add(Me.Label23)
        Me.pnlMain.Controls.Add(Me.pnlBill)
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
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(9, 34)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(734, 232)
        Me.pnlMain.TabIndex = 0
        '
        'pnlCustomerAccount
        '
        Me.pnlCustomerAccount.Controls.Add(Me.cboHouseBL)
        Me.pnlCustomerAccount.Controls.Add(Me.Label21)
        Me.pnlCustomerAccount.Controls.Add(Me.lblNoOfContainers)
        Me.pnlCustomerAccount.Controls.Add(Me.KryptonLabel1)
        Me.pnlCustomerAccount.Controls.Add(Me.btnNew)
        Me.pnlCustomerAccount.Controls.Add(Me.txtHouseBL)
        Me.pnlCustomerAccount.Controls.Add(Me.pnlClientname)
        Me.pnlCustomerAccount.Controls.Add(Me.Label8)
        Me.pnlCustomerAccount.Location = New System.Drawing.Point(343, 3)
        Me.pnlCustomerAccount.Name = "pnlCustomerAccount"
        Me.pnlCustomerAccount.Size = New System.Drawing.Size(378, 190)
        Me.pnlCustomerAccount.TabIndex = 7
        Me.pnlCustomerAccount.Visible = False
        '
        'cboHouseBL
        '
        Me.cboHouseBL.ForeColor = System.Drawing.Color.Red
        Me.cboHouseBL.FormattingEnabled = True
        Me.cboHouseBL.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboHouseBL.Location = New System.Drawing.Point(61, 27)
        Me.cboHouseBL.Name = "cboHouseBL"
        Me.cboHouseBL.Size = New System.Drawing.Size(124, 21)
        Me.cboHouseBL.TabIndex = 103
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(11, 28)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(51, 14)
        Me.Label21.TabIndex = 102
        Me.Label21.Text = "AWB/BL:"
        '
        'lblNoOfContainers
        '
        Me.lblNoOfContainers.Location = New System.Drawing.Point(119, 166)
        Me.lblNoOfContainers.Name = "lblNoOfContainers"
        Me.lblNoOfContainers.Size = New System.Drawing.Size(17, 20)
        Me.lblNoOfContainers.TabIndex = 98
        Me.lblNoOfContainers.Values.Text = "0"
        Me.lblNoOfContainers.Visible = False
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(10, 166)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(109, 20)
        Me.KryptonLabel1.TabIndex = 97
        Me.KryptonLabel1.Values.Text = "No. of Containers:"
        Me.KryptonLabel1.Visible = False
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
        Me.txtHouseBL.Location = New System.Drawing.Point(192, 30)
        Me.txtHouseBL.Name = "txtHouseBL"
        Me.txtHouseBL.Size = New System.Drawing.Size(165, 20)
        Me.txtHouseBL.TabIndex = 0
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
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(6, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(171, 15)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "Customer Account Details"
        '
        'pnlOperationalExpenses
        '
        Me.pnlOperationalExpenses.Controls.Add(Me.lblContainerType)
        Me.pnlOperationalExpenses.Controls.Add(Me.lblNoOfContainersOps)
        Me.pnlOperationalExpenses.Controls.Add(Me.KryptonLabel3)
        Me.pnlOperationalExpenses.Controls.Add(Me.Label19)
        Me.pnlOperationalExpenses.Controls.Add(Me.pnlOPExpClient)
        Me.pnlOperationalExpenses.Controls.Add(Me.btnOperationalExpenseBL)
        Me.pnlOperationalExpenses.Controls.Add(Me.txtOpExpensesBL)
        Me.pnlOperationalExpenses.Controls.Add(Me.Label18)
        Me.pnlOperationalExpenses.Location = New System.Drawing.Point(326, 53)
        Me.pnlOperationalExpenses.Name = "pnlOperationalExpenses"
        Me.pnlOperationalExpenses.Size = New System.Drawing.Size(368, 109)
        Me.pnlOperationalExpenses.TabIndex = 138
        Me.pnlOperationalExpenses.Visible = False
        '
        'lblContainerType
        '
        Me.lblContainerType.Location = New System.Drawing.Point(168, 82)
        Me.lblContainerType.Name = "lblContainerType"
        Me.lblContainerType.Size = New System.Drawing.Size(13, 20)
        Me.lblContainerType.TabIndex = 99
        Me.lblContainerType.Values.Text = "."
        '
        'lblNoOfContainersOps
        '
        Me.lblNoOfContainersOps.Location = New System.Drawing.Point(126, 82)
        Me.lblNoOfContainersOps.Name = "lblNoOfContainersOps"
        Me.lblNoOfContainersOps.Size = New System.Drawing.Size(17, 20)
        Me.lblNoOfContainersOps.TabIndex = 121
        Me.lblNoOfContainersOps.Values.Text = "0"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(17, 82)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(109, 20)
        Me.KryptonLabel3.TabIndex = 120
        Me.KryptonLabel3.Values.Text = "No. of Containers:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(17, 19)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(70, 13)
        Me.Label19.TabIndex = 119
        Me.Label19.Text = "Bill of Lading:"
        '
        'pnlOPExpClient
        '
        Me.pnlOPExpClient.Controls.Add(Me.lblOpExpensesClient)
        Me.pnlOPExpClient.Location = New System.Drawing.Point(6, 45)
        Me.pnlOPExpClient.Name = "pnlOPExpClient"
        Me.pnlOPExpClient.Size = New System.Drawing.Size(353, 26)
        Me.pnlOPExpClient.TabIndex = 118
        Me.pnlOPExpClient.Visible = False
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
        Me.btnOperationalExpenseBL.Location = New System.Drawing.Point(290, 11)
        Me.btnOperationalExpenseBL.Name = "btnOperationalExpenseBL"
        Me.btnOperationalExpenseBL.Size = New System.Drawing.Size(71, 27)
        Me.btnOperationalExpenseBL.TabIndex = 117
        Me.btnOperationalExpenseBL.Values.Text = "Select BL"
        '
        'txtOpExpensesBL
        '
        Me.txtOpExpensesBL.Location = New System.Drawing.Point(91, 16)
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
        'chkbxBillable
        '
        Me.chkbxBillable.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxBillable.Location = New System.Drawing.Point(180, 85)
        Me.chkbxBillable.Name = "chkbxBillable"
        Me.chkbxBillable.Size = New System.Drawing.Size(94, 20)
        Me.chkbxBillable.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.chkbxBillable.TabIndex = 150
        Me.chkbxBillable.Text = "Billable (BoL)"
        Me.chkbxBillable.Values.Text = "Billable (BoL)"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(180, 5)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(49, 20)
        Me.KryptonLabel9.TabIndex = 148
        Me.KryptonLabel9.Values.Text = "FxRate:"
        '
        'txtBillCurRate
        '
        Me.txtBillCurRate.Location = New System.Drawing.Point(234, 5)
        Me.txtBillCurRate.Masked = MaskedTextBox.Mask.Float_Positive
        Me.txtBillCurRate.MaxLength = 10
        Me.txtBillCurRate.Name = "txtBillCurRate"
        Me.txtBillCurRate.Size = New System.Drawing.Size(62, 20)
        Me.txtBillCurRate.TabIndex = 147
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.ForeColor = System.Drawing.Color.Red
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboCurrency.Location = New System.Drawing.Point(83, 6)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(91, 21)
        Me.cboCurrency.TabIndex = 144
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Red
        Me.Label30.Location = New System.Drawing.Point(10, 6)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(67, 15)
        Me.Label30.TabIndex = 145
        Me.Label30.Text = "Currency:"
        '
        'pnlCarNumbers
        '
        Me.pnlCarNumbers.Controls.Add(Me.chkbxCompanytruck)
        Me.pnlCarNumbers.Controls.Add(Me.pnlInterchange)
        Me.pnlCarNumbers.Controls.Add(Me.Label20)
        Me.pnlCarNumbers.Controls.Add(Me.cboOrigin)
        Me.pnlCarNumbers.Controls.Add(Me.btnDestination)
        Me.pnlCarNumbers.Controls.Add(Me.btnCarBL)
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
        Me.pnlCarNumbers.Location = New System.Drawing.Point(350, 2)
        Me.pnlCarNumbers.Name = "pnlCarNumbers"
        Me.pnlCarNumbers.Size = New System.Drawing.Size(341, 204)
        Me.pnlCarNumbers.TabIndex = 6
        Me.pnlCarNumbers.Visible = False
        '
        'chkbxCompanytruck
        '
        Me.chkbxCompanytruck.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxCompanytruck.Location = New System.Drawing.Point(235, 67)
        Me.chkbxCompanytruck.Name = "chkbxCompanytruck"
        Me.chkbxCompanytruck.Size = New System.Drawing.Size(109, 20)
        Me.chkbxCompanytruck.TabIndex = 118
        Me.chkbxCompanytruck.Text = "Company Truck"
        Me.chkbxCompanytruck.Values.Text = "Company Truck"
        '
        'pnlInterchange
        '
        Me.pnlInterchange.Controls.Add(Me.Label25)
        Me.pnlInterchange.Controls.Add(Me.txtInterchange)
        Me.pnlInterchange.Location = New System.Drawing.Point(13, 176)
        Me.pnlInterchange.Name = "pnlInterchange"
        Me.pnlInterchange.Size = New System.Drawing.Size(291, 27)
        Me.pnlInterchange.TabIndex = 117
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
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(48, 126)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(46, 13)
        Me.Label20.TabIndex = 109
        Me.Label20.Text = "Origin:"
        '
        'cboOrigin
        '
        Me.cboOrigin.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboOrigin.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboOrigin.DisplayMember = "id"
        Me.cboOrigin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOrigin.FormattingEnabled = True
        Me.cboOrigin.Location = New System.Drawing.Point(100, 122)
        Me.cboOrigin.Name = "cboOrigin"
        Me.cboOrigin.Size = New System.Drawing.Size(216, 21)
        Me.cboOrigin.TabIndex = 108
        Me.cboOrigin.ValueMember = "id"
        '
        'btnDestination
        '
        Me.btnDestination.Location = New System.Drawing.Point(305, 149)
        Me.btnDestination.Name = "btnDestination"
        Me.btnDestination.Size = New System.Drawing.Size(30, 21)
        Me.btnDestination.TabIndex = 105
        Me.btnDestination.Text = "+"
        Me.btnDestination.UseVisualStyleBackColor = True
        '
        'btnCarBL
        '
        Me.btnCarBL.Location = New System.Drawing.Point(253, 9)
        Me.btnCarBL.Name = "btnCarBL"
        Me.btnCarBL.Size = New System.Drawing.Size(71, 27)
        Me.btnCarBL.TabIndex = 104
        Me.btnCarBL.Values.Text = "Select BL"
        '
        'txtBLNo
        '
        Me.txtBLNo.Location = New System.Drawing.Point(78, 9)
        Me.txtBLNo.Name = "txtBLNo"
        Me.txtBLNo.Size = New System.Drawing.Size(163, 20)
        Me.txtBLNo.TabIndex = 9
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(30, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 13)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "BL No:"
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
        Me.Label11.Location = New System.Drawing.Point(7, 96)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Client:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(18, 149)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 13)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Destination:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 67)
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
        Me.cboDriver.Size = New System.Drawing.Size(163, 21)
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
        Me.cboTransClient.Location = New System.Drawing.Point(54, 96)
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
        Me.cboDestination.FormattingEnabled = True
        Me.cboDestination.Location = New System.Drawing.Point(100, 149)
        Me.cboDestination.Name = "cboDestination"
        Me.cboDestination.Size = New System.Drawing.Size(199, 21)
        Me.cboDestination.TabIndex = 2
        Me.cboDestination.ValueMember = "id"
        '
        'CboCarNumber
        '
        Me.CboCarNumber.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CboCarNumber.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CboCarNumber.DisplayMember = "id"
        Me.CboCarNumber.FormattingEnabled = True
        Me.CboCarNumber.Location = New System.Drawing.Point(100, 67)
        Me.CboCarNumber.Name = "CboCarNumber"
        Me.CboCarNumber.Size = New System.Drawing.Size(130, 21)
        Me.CboCarNumber.TabIndex = 1
        Me.CboCarNumber.ValueMember = "id"
        '
        'txtVoucherNo
        '
        Me.txtVoucherNo.Location = New System.Drawing.Point(106, 56)
        Me.txtVoucherNo.MaxLength = 30
        Me.txtVoucherNo.Name = "txtVoucherNo"
        Me.txtVoucherNo.Size = New System.Drawing.Size(170, 20)
        Me.txtVoucherNo.TabIndex = 141
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(11, 58)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(88, 13)
        Me.Label23.TabIndex = 140
        Me.Label23.Text = "VOUCHER No:"
        '
        'pnlBill
        '
        Me.pnlBill.Controls.Add(Me.rbPayBill)
        Me.pnlBill.Controls.Add(Me.lblOldAmountDue)
        Me.pnlBill.Controls.Add(Me.lvBills)
        Me.pnlBill.Location = New System.Drawing.Point(337, 35)
        Me.pnlBill.Name = "pnlBill"
        Me.pnlBill.Size = New System.Drawing.Size(360, 140)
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
        'txtPettycashDescription
        '
        Me.txtPettycashDescription.Location = New System.Drawing.Point(4, 138)
        Me.txtPettycashDescription.MaxLength = 200
        Me.txtPettycashDescription.Name = "txtPettycashDescription"
        Me.txtPettycashDescription.Size = New System.Drawing.Size(272, 20)
        Me.txtPettycashDescription.TabIndex = 38
        '
        'btnAddExpenses
        '
        Me.btnAddExpenses.Location = New System.Drawing.Point(290, 107)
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
        Me.cboRecipient.Location = New System.Drawing.Point(4, 177)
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
        Me.cboExpDescription.Location = New System.Drawing.Point(4, 107)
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
        Me.dtpDate.Location = New System.Drawing.Point(106, 30)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(170, 20)
        Me.dtpDate.TabIndex = 1
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(117, 208)
        Me.txtAmount.Masked = MaskedTextBox.Mask.Float_Positive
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
        Me.Label3.Location = New System.Drawing.Point(1, 161)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(126, 13)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "Recipient or paid by:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(1, 90)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(134, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Expenses Description:"
        '
        'lblCategory
        '
        Me.lblCategory.AutoSize = True
        Me.lblCategory.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategory.Location = New System.Drawing.Point(55, 208)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(56, 13)
        Me.lblCategory.TabIndex = 33
        Me.lblCategory.Text = "Amount:"
        '
        'lblResultsText
        '
        Me.lblResultsText.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblResultsText.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResultsText.ForeColor = System.Drawing.Color.Green
        Me.lblResultsText.Location = New System.Drawing.Point(686, 567)
        Me.lblResultsText.Name = "lblResultsText"
        Me.lblResultsText.Size = New System.Drawing.Size(268, 21)
        Me.lblResultsText.TabIndex = 5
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
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(201, 570)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 15)
        Me.Label2.TabIndex = 71
        Me.Label2.Text = "TOTAL EXPENSES:"
        '
        'lblTotalExpenses
        '
        Me.lblTotalExpenses.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTotalExpenses.AutoSize = True
        Me.lblTotalExpenses.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalExpenses.Location = New System.Drawing.Point(320, 570)
        Me.lblTotalExpenses.Name = "lblTotalExpenses"
        Me.lblTotalExpenses.Size = New System.Drawing.Size(14, 15)
        Me.lblTotalExpenses.TabIndex = 71
        Me.lblTotalExpenses.Text = "0"
        '
        'btnPayVoucher
        '
        Me.btnPayVoucher.Enabled = False
        Me.btnPayVoucher.Location = New System.Drawing.Point(1019, 506)
        Me.btnPayVoucher.Name = "btnPayVoucher"
        Me.btnPayVoucher.Size = New System.Drawing.Size(23, 29)
        Me.btnPayVoucher.TabIndex = 5
        Me.btnPayVoucher.Text = "Pay Voucher"
        Me.btnPayVoucher.UseVisualStyleBackColor = True
        Me.btnPayVoucher.Visible = False
        '
        'btnApprove
        '
        Me.btnApprove.Enabled = False
        Me.btnApprove.Location = New System.Drawing.Point(6, 314)
        Me.btnApprove.Name = "btnApprove"
        Me.btnApprove.Size = New System.Drawing.Size(99, 31)
        Me.btnApprove.TabIndex = 91
        Me.btnApprove.Values.Text = "APPROVE"
        Me.btnApprove.Visible = False
        '
        'btnPay
        '
        Me.btnPay.Enabled = False
        Me.btnPay.Location = New System.Drawing.Point(844, 315)
        Me.btnPay.Name = "btnPay"
        Me.btnPay.Size = New System.Drawing.Size(119, 30)
        Me.btnPay.TabIndex = 92
        Me.btnPay.Values.Text = "PAY"
        Me.btnPay.Visible = False
        '
        'pnlPettyCashBalance
        '
        Me.pnlPettyCashBalance.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlPettyCashBalance.Controls.Add(Me.lnkBalance)
        Me.pnlPettyCashBalance.Controls.Add(Me.lblCurrentBalance)
        Me.pnlPettyCashBalance.Controls.Add(Me.Label9)
        Me.pnlPettyCashBalance.Location = New System.Drawing.Point(30, 48)
        Me.pnlPettyCashBalance.Name = "pnlPettyCashBalance"
        Me.pnlPettyCashBalance.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.pnlPettyCashBalance.Size = New System.Drawing.Size(335, 25)
        Me.pnlPettyCashBalance.TabIndex = 93
        Me.pnlPettyCashBalance.Visible = False
        '
        'lnkBalance
        '
        Me.lnkBalance.Location = New System.Drawing.Point(232, 3)
        Me.lnkBalance.Name = "lnkBalance"
        Me.lnkBalance.Size = New System.Drawing.Size(100, 20)
        Me.lnkBalance.TabIndex = 96
        Me.lnkBalance.Values.Text = "Increase Balance"
        '
        'lblCurrentBalance
        '
        Me.lblCurrentBalance.AutoSize = True
        Me.lblCurrentBalance.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrentBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentBalance.ForeColor = System.Drawing.Color.Red
        Me.lblCurrentBalance.Location = New System.Drawing.Point(107, 5)
        Me.lblCurrentBalance.Name = "lblCurrentBalance"
        Me.lblCurrentBalance.Size = New System.Drawing.Size(15, 15)
        Me.lblCurrentBalance.TabIndex = 95
        Me.lblCurrentBalance.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(3, 5)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(98, 15)
        Me.Label9.TabIndex = 94
        Me.Label9.Text = "Current Balance:"
        '
        'lblTotalToPay
        '
        Me.lblTotalToPay.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTotalToPay.AutoSize = True
        Me.lblTotalToPay.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalToPay.Location = New System.Drawing.Point(497, 569)
        Me.lblTotalToPay.Name = "lblTotalToPay"
        Me.lblTotalToPay.Size = New System.Drawing.Size(14, 15)
        Me.lblTotalToPay.TabIndex = 95
        Me.lblTotalToPay.Text = "0"
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(405, 569)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(87, 15)
        Me.Label14.TabIndex = 94
        Me.Label14.Text = "TOTAL TO PAY:"
        '
        'btnViewPaid
        '
        Me.btnViewPaid.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnViewPaid.Location = New System.Drawing.Point(991, 272)
        Me.btnViewPaid.Name = "btnViewPaid"
        Me.btnViewPaid.Size = New System.Drawing.Size(97, 40)
        Me.btnViewPaid.TabIndex = 97
        Me.btnViewPaid.Values.Text = "VIEW" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PAID"
        Me.btnViewPaid.Visible = False
        '
        'btnTrackJob
        '
        Me.btnTrackJob.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTrackJob.Location = New System.Drawing.Point(1009, 202)
        Me.btnTrackJob.Name = "btnTrackJob"
        Me.btnTrackJob.Size = New System.Drawing.Size(71, 26)
        Me.btnTrackJob.TabIndex = 98
        Me.btnTrackJob.Values.Text = "Track Job"
        '
        'btnAuthorize
        '
        Me.btnAuthorize.Enabled = False
        Me.btnAuthorize.Location = New System.Drawing.Point(159, 313)
        Me.btnAuthorize.Name = "btnAuthorize"
        Me.btnAuthorize.Size = New System.Drawing.Size(99, 32)
        Me.btnAuthorize.TabIndex = 99
        Me.btnAuthorize.Values.Text = "AUTHORIZE"
        Me.btnAuthorize.Visible = False
        '
        'pnlContainers
        '
        Me.pnlContainers.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlContainers.Controls.Add(Me.txtContainerNumber)
        Me.pnlContainers.Controls.Add(Me.Label28)
        Me.pnlContainers.Controls.Add(Me.lnkAddBLContainer)
        Me.pnlContainers.Controls.Add(Me.lvContainers)
        Me.pnlContainers.Controls.Add(Me.lblContainers)
        Me.pnlContainers.Controls.Add(Me.Label24)
        Me.pnlContainers.Controls.Add(Me.lblSelected)
        Me.pnlContainers.Location = New System.Drawing.Point(749, 34)
        Me.pnlContainers.Name = "pnlContainers"
        Me.pnlContainers.Size = New System.Drawing.Size(236, 211)
        Me.pnlContainers.TabIndex = 137
        '
        'txtContainerNumber
        '
        Me.txtContainerNumber.Location = New System.Drawing.Point(6, 158)
        Me.txtContainerNumber.MaxLength = 60
        Me.txtContainerNumber.Name = "txtContainerNumber"
        Me.txtContainerNumber.Size = New System.Drawing.Size(215, 20)
        Me.txtContainerNumber.TabIndex = 118
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(3, 139)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(87, 13)
        Me.Label28.TabIndex = 117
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
        Me.lvContainers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader16})
        Me.lvContainers.GridLines = True
        Me.lvContainers.HideSelection = False
        Me.lvContainers.Location = New System.Drawing.Point(5, 6)
        Me.lvContainers.Name = "lvContainers"
        Me.lvContainers.Size = New System.Drawing.Size(220, 128)
        Me.lvContainers.TabIndex = 111
        Me.lvContainers.UseCompatibleStateImageBehavior = False
        Me.lvContainers.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "Container Numbers"
        Me.ColumnHeader16.Width = 205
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
        'dtpPaymentDate
        '
        Me.dtpPaymentDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpPaymentDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPaymentDate.Location = New System.Drawing.Point(16, 20)
        Me.dtpPaymentDate.Name = "dtpPaymentDate"
        Me.dtpPaymentDate.Size = New System.Drawing.Size(117, 20)
        Me.dtpPaymentDate.TabIndex = 138
        '
        'lblPaymentDate
        '
        Me.lblPaymentDate.AutoSize = True
        Me.lblPaymentDate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaymentDate.Location = New System.Drawing.Point(13, 4)
        Me.lblPaymentDate.Name = "lblPaymentDate"
        Me.lblPaymentDate.Size = New System.Drawing.Size(93, 13)
        Me.lblPaymentDate.TabIndex = 139
        Me.lblPaymentDate.Text = "Payment Date:"
        '
        'chkbxAll
        '
        Me.chkbxAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkbxAll.AutoSize = True
        Me.chkbxAll.Location = New System.Drawing.Point(594, 570)
        Me.chkbxAll.Name = "chkbxAll"
        Me.chkbxAll.Size = New System.Drawing.Size(70, 17)
        Me.chkbxAll.TabIndex = 140
        Me.chkbxAll.Text = "Select All"
        Me.chkbxAll.UseVisualStyleBackColor = True
        '
        'lnkReversePayment
        '
        Me.lnkReversePayment.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkReversePayment.AutoSize = True
        Me.lnkReversePayment.Location = New System.Drawing.Point(988, 253)
        Me.lnkReversePayment.Name = "lnkReversePayment"
        Me.lnkReversePayment.Size = New System.Drawing.Size(91, 13)
        Me.lnkReversePayment.TabIndex = 141
        Me.lnkReversePayment.TabStop = True
        Me.lnkReversePayment.Text = "Reverse Payment"
        Me.lnkReversePayment.Visible = False
        '
        'lvAccountsCur
        '
        Me.lvAccountsCur.AllColumns.Add(Me.OlvColumn1)
        Me.lvAccountsCur.AllColumns.Add(Me.OlvColumn15)
        Me.lvAccountsCur.AllColumns.Add(Me.OlvColumn16)
        Me.lvAccountsCur.AllColumns.Add(Me.OlvColumn2)
        Me.lvAccountsCur.AllColumns.Add(Me.OlvColumn3)
        Me.lvAccountsCur.AllColumns.Add(Me.OlvColumn5)
        Me.lvAccountsCur.AllColumns.Add(Me.OlvColumn8)
        Me.lvAccountsCur.AllColumns.Add(Me.OlvColumn9)
        Me.lvAccountsCur.AllColumns.Add(Me.OlvColumn6)
        Me.lvAccountsCur.AllColumns.Add(Me.OlvColumn7)
        Me.lvAccountsCur.AllColumns.Add(Me.OlvColumn4)
        Me.lvAccountsCur.AllColumns.Add(Me.OlvColumn10)
        Me.lvAccountsCur.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvAccountsCur.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvAccountsCur.CellEditUseWholeCell = False
        Me.lvAccountsCur.CheckBoxes = True
        Me.lvAccountsCur.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn1, Me.OlvColumn15, Me.OlvColumn16, Me.OlvColumn2, Me.OlvColumn3, Me.OlvColumn5, Me.OlvColumn8, Me.OlvColumn9, Me.OlvColumn6, Me.OlvColumn7, Me.OlvColumn4, Me.OlvColumn10})
        Me.lvAccountsCur.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvAccountsCur.FullRowSelect = True
        Me.lvAccountsCur.GridLines = True
        Me.lvAccountsCur.HideSelection = False
        Me.lvAccountsCur.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvAccountsCur.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvAccountsCur.Location = New System.Drawing.Point(0, 352)
        Me.lvAccountsCur.Name = "lvAccountsCur"
        Me.lvAccountsCur.ShowGroups = False
        Me.lvAccountsCur.Size = New System.Drawing.Size(1087, 206)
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
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "Norrarix.billoflading"
        Me.OlvColumn5.Text = "BoL"
        Me.OlvColumn5.Width = 100
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "Norrarix.consignee.name"
        Me.OlvColumn8.Text = "Client"
        Me.OlvColumn8.Width = 150
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "RequestStatus"
        Me.OlvColumn9.Text = "Request Status"
        Me.OlvColumn9.Width = 100
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "ExpenseDriver.Driver"
        Me.OlvColumn6.Text = "Driver"
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "CarNum"
        Me.OlvColumn7.Text = "Veh. No"
        Me.OlvColumn7.Width = 80
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "FlagInfo"
        Me.OlvColumn4.Text = "Flag"
        Me.OlvColumn4.Width = 248
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "Norrarix.ClientBLReference"
        Me.OlvColumn10.Text = "Client Reference"
        Me.OlvColumn10.Width = 100
        '
        'pnlTransferFrom
        '
        Me.pnlTransferFrom.Controls.Add(Me.pnlPettyCashBalance)
        Me.pnlTransferFrom.Controls.Add(Me.cboCashTransfer)
        Me.pnlTransferFrom.Controls.Add(Me.pnlCashInHand)
        Me.pnlTransferFrom.Controls.Add(Me.pnlCheque)
        Me.pnlTransferFrom.Controls.Add(Me.lblCashTransfer)
        Me.pnlTransferFrom.Location = New System.Drawing.Point(427, 272)
        Me.pnlTransferFrom.Name = "pnlTransferFrom"
        Me.pnlTransferFrom.Size = New System.Drawing.Size(406, 76)
        Me.pnlTransferFrom.TabIndex = 212
        Me.pnlTransferFrom.Visible = False
        '
        'cboCashTransfer
        '
        Me.cboCashTransfer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashTransfer.FormattingEnabled = True
        Me.cboCashTransfer.Location = New System.Drawing.Point(117, 10)
        Me.cboCashTransfer.Name = "cboCashTransfer"
        Me.cboCashTransfer.Size = New System.Drawing.Size(283, 21)
        Me.cboCashTransfer.Sorted = True
        Me.cboCashTransfer.TabIndex = 134
        '
        'pnlCashInHand
        '
        Me.pnlCashInHand.Controls.Add(Me.Label26)
        Me.pnlCashInHand.Controls.Add(Me.lblCashInHand)
        Me.pnlCashInHand.Location = New System.Drawing.Point(25, 41)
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
        'pnlCheque
        '
        Me.pnlCheque.Controls.Add(Me.txtChequeNo)
        Me.pnlCheque.Controls.Add(Me.cboCashBank)
        Me.pnlCheque.Controls.Add(Me.Label27)
        Me.pnlCheque.Location = New System.Drawing.Point(17, 36)
        Me.pnlCheque.Name = "pnlCheque"
        Me.pnlCheque.Size = New System.Drawing.Size(382, 29)
        Me.pnlCheque.TabIndex = 132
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
        'lblCashTransfer
        '
        Me.lblCashTransfer.Location = New System.Drawing.Point(13, 10)
        Me.lblCashTransfer.Name = "lblCashTransfer"
        Me.lblCashTransfer.Size = New System.Drawing.Size(112, 20)
        Me.lblCashTransfer.TabIndex = 133
        Me.lblCashTransfer.Values.Text = "Transfer From (Cr):"
        '
        'btnRefreshList
        '
        Me.btnRefreshList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefreshList.Location = New System.Drawing.Point(991, 318)
        Me.btnRefreshList.Name = "btnRefreshList"
        Me.btnRefreshList.Size = New System.Drawing.Size(97, 26)
        Me.btnRefreshList.TabIndex = 213
        Me.btnRefreshList.Values.Text = "REFRESH"
        '
        'pnlDatePaid
        '
        Me.pnlDatePaid.Controls.Add(Me.lblPaymentDate)
        Me.pnlDatePaid.Controls.Add(Me.dtpPaymentDate)
        Me.pnlDatePaid.Location = New System.Drawing.Point(837, 263)
        Me.pnlDatePaid.Name = "pnlDatePaid"
        Me.pnlDatePaid.Size = New System.Drawing.Size(145, 46)
        Me.pnlDatePaid.TabIndex = 214
        Me.pnlDatePaid.Visible = False
        '
        'UIPettyCashRequest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1092, 596)
        Me.Controls.Add(Me.pnlDatePaid)
        Me.Controls.Add(Me.btnRefreshList)
        Me.Controls.Add(Me.pnlTransferFrom)
        Me.Controls.Add(Me.lvAccountsCur)
        Me.Controls.Add(Me.lnkReversePayment)
        Me.Controls.Add(Me.chkbxAll)
        Me.Controls.Add(Me.pnlContainers)
        Me.Controls.Add(Me.btnAuthorize)
        Me.Controls.Add(Me.btnTrackJob)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.btnViewPaid)
        Me.Controls.Add(Me.lblTotalToPay)
        Me.Controls.Add(Me.btnApprove)
        Me.Controls.Add(Me.lblResultsText)
        Me.Controls.Add(Me.btnPayVoucher)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.btnPay)
        Me.Controls.Add(Me.lblTotalExpenses)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.lblResults)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnDelete)
        Me.Name = "UIPettyCashRequest"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Staff Expenses Requests"
        Me.cmuPayVoucher.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.pnlCustomerAccount.ResumeLayout(False)
        Me.pnlCustomerAccount.PerformLayout()
        Me.pnlClientname.ResumeLayout(False)
        Me.pnlClientname.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlHouseNotFound.ResumeLayout(False)
        Me.pnlOperationalExpenses.ResumeLayout(False)
        Me.pnlOperationalExpenses.PerformLayout()
        Me.pnlOPExpClient.ResumeLayout(False)
        Me.pnlOPExpClient.PerformLayout()
        Me.pnlCarNumbers.ResumeLayout(False)
        Me.pnlCarNumbers.PerformLayout()
        Me.pnlInterchange.ResumeLayout(False)
        Me.pnlInterchange.PerformLayout()
        Me.pnlBill.ResumeLayout(False)
        Me.pnlBill.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlPettyCashBalance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPettyCashBalance.ResumeLayout(False)
        Me.pnlPettyCashBalance.PerformLayout()
        Me.pnlContainers.ResumeLayout(False)
        Me.pnlContainers.PerformLayout()
        CType(Me.lvAccountsCur, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTransferFrom.ResumeLayout(False)
        Me.pnlTransferFrom.PerformLayout()
        Me.pnlCashInHand.ResumeLayout(False)
        Me.pnlCashInHand.PerformLayout()
        Me.pnlCheque.ResumeLayout(False)
        Me.pnlCheque.PerformLayout()
        Me.pnlDatePaid.ResumeLayout(False)
        Me.pnlDatePaid.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
