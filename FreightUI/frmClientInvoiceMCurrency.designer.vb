Partial Class frmClientInvoiceMCurrency
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClientInvoiceMCurrency))
        Me.lblhousebilloflading = New System.Windows.Forms.Label()
        Me.pnlUsingEstimate = New System.Windows.Forms.Panel()
        Me.lblEstimateNo = New System.Windows.Forms.Label()
        Me.lblUsingEstimate = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblInvoiceID = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblTaxable = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblChargeId = New System.Windows.Forms.Label()
        Me.lblId = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblOceanhseId = New System.Windows.Forms.Label()
        Me.lblClientId = New System.Windows.Forms.Label()
        Me.lnkEstimates = New System.Windows.Forms.LinkLabel()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.cboTermsOfSale = New Stimulsoft.Controls.StiComboBox()
        Me.cboAccountsReceivable = New Stimulsoft.Controls.StiComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lnkBankChargeRate = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.chkbxAddBankCharges = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chkbxBreakDown = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.dgvBreakDownDetails = New System.Windows.Forms.DataGridView()
        Me.cboBreakdownDescription = New ItemComboBoxColumn()
        Me.txtPercentage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtBreakDownAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtDetailID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnlBalance = New System.Windows.Forms.Panel()
        Me.lnkSetBalance = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblClientBalance = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.cmuDetailsMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MoveUoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveDownToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlCharges = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.txtDetails = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboTaxTable = New Stimulsoft.Controls.StiComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblQuantity = New System.Windows.Forms.Label()
        Me.btnCharges = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtChargeRate = New MaskedTextBox.MaskedTextBox()
        Me.cboChargeDescription = New Stimulsoft.Controls.StiComboBox()
        Me.txtQty = New MaskedTextBox.MaskedTextBox()
        Me.txtAmount = New MaskedTextBox.MaskedTextBox()
        Me.lblCurr1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnDelete = New Stimulsoft.Controls.StiButton()
        Me.pnlApplyRates = New System.Windows.Forms.Panel()
        Me.lblCurrencyRate = New System.Windows.Forms.Label()
        Me.btnCurRate = New System.Windows.Forms.Button()
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.chkbxRates = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lnkConvertor = New System.Windows.Forms.LinkLabel()
        Me.chkbxWHT1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.btnFinalOK = New Stimulsoft.Controls.StiButton()
        Me.btnExit = New Stimulsoft.Controls.StiButton()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.dtpInvoiceDueDate = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtInvoiceNumber = New System.Windows.Forms.TextBox()
        Me.dtpInvoiceDate = New System.Windows.Forms.DateTimePicker()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.pnlSupplementary = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.chkbxSupplementary = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.pnlBillOfLading = New System.Windows.Forms.Panel()
        Me.lblSearchBL = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.txtMasterBillofLading = New System.Windows.Forms.TextBox()
        Me.KryptonRadioButton1 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.btnShipment = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.rbETA = New System.Windows.Forms.RadioButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.rbBL = New System.Windows.Forms.RadioButton()
        Me.cboHseBL = New Stimulsoft.Controls.StiComboBox()
        Me.lblEnterHseBL = New System.Windows.Forms.Label()
        Me.pnlETA = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.dtpETA = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.txtInvoiceamount = New System.Windows.Forms.TextBox()
        Me.txtTotalInvoiceAmount = New System.Windows.Forms.TextBox()
        Me.txtInvoiceTax = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lnkNewBL = New System.Windows.Forms.LinkLabel()
        Me.lvCustomers = New System.Windows.Forms.ListView()
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.colBillOfLading = CType(New System.Windows.Forms.ColumnHeader(),System.Windows.Forms.ColumnHeader)
        Me.btnNewCustomers = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lvClearingBilling = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn59 = CType(New BrightIdeasSoftware.OLVColumn(),BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn60 = CType(New BrightIdeasSoftware.OLVColumn(),BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn64 = CType(New BrightIdeasSoftware.OLVColumn(),BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(),BrightIdeasSoftware.OLVColumn)
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboClient = New Stimulsoft.Controls.StiComboBox()
        Me.txtLevy = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lvPortCallDischarge = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(),BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(),BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(),BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(),BrightIdeasSoftware.OLVColumn)
        Me.Invoice = CType(New BrightIdeasSoftware.OLVColumn(),BrightIdeasSoftware.OLVColumn)
        Me.Label24 = New System.Windows.Forms.Label()
        Me.cboTerms = New Stimulsoft.Controls.StiComboBox()
        Me.btnAddTerm = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lnkDocs = New System.Windows.Forms.LinkLabel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.cboBank1 = New Stimulsoft.Controls.StiComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblHseBL = New System.Windows.Forms.Label()
        Me.lblClientName = New System.Windows.Forms.Label()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtBillCurRate = New MaskedTextBox.MaskedTextBox()
        Me.pnlUsingEstimate.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.UiGroupBox1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.UiGroupBox1.SuspendLayout
        CType(Me.dgvBreakDownDetails,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlBalance.SuspendLayout
        Me.cmuDetailsMenu.SuspendLayout
        CType(Me.pnlCharges,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlCharges.SuspendLayout
        Me.pnlApplyRates.SuspendLayout
        Me.pnlMain.SuspendLayout
        CType(Me.pnlSupplementary,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlSupplementary.SuspendLayout
        Me.GroupBox2.SuspendLayout
        Me.pnlBillOfLading.SuspendLayout
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlETA.SuspendLayout
        CType(Me.ErrorProvider1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lvClearingBilling,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.lvPortCallDischarge,System.ComponentModel.ISupportInitialize).BeginInit
        Me.Panel2.SuspendLayout
        Me.SuspendLayout
        '
        'lblhousebilloflading
        '
        Me.lblhousebilloflading.AutoSize = true
        Me.lblhousebilloflading.Location = New System.Drawing.Point(530, 16)
        Me.lblhousebilloflading.Name = "lblhousebilloflading"
        Me.lblhousebilloflading.Size = New System.Drawing.Size(27, 13)
        Me.lblhousebilloflading.TabIndex = 81
        Me.lblhousebilloflading.Text = "hbol"
        Me.lblhousebilloflading.Visible = false
        '
        'pnlUsingEstimate
        '
        Me.pnlUsingEstimate.BackColor = System.Drawing.Color.Transparent
        Me.pnlUsingEstimate.Controls.Add(Me.lblEstimateNo)
        Me.pnlUsingEstimate.Controls.Add(Me.lblUsingEstimate)
        Me.pnlUsingEstimate.ForeColor = System.Drawing.Color.Blue
        Me.pnlUsingEstimate.Location = New System.Drawing.Point(316, 18)
        Me.pnlUsingEstimate.Name = "pnlUsingEstimate"
        Me.pnlUsingEstimate.Size = New System.Drawing.Size(211, 19)
        Me.pnlUsingEstimate.TabIndex = 80
        Me.pnlUsingEstimate.Visible = false
        '
        'lblEstimateNo
        '
        Me.lblEstimateNo.AutoSize = true
        Me.lblEstimateNo.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblEstimateNo.Location = New System.Drawing.Point(135, 3)
        Me.lblEstimateNo.Name = "lblEstimateNo"
        Me.lblEstimateNo.Size = New System.Drawing.Size(31, 14)
        Me.lblEstimateNo.TabIndex = 0
        Me.lblEstimateNo.Text = "nnn"
        '
        'lblUsingEstimate
        '
        Me.lblUsingEstimate.AutoSize = true
        Me.lblUsingEstimate.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblUsingEstimate.Location = New System.Drawing.Point(3, 3)
        Me.lblUsingEstimate.Name = "lblUsingEstimate"
        Me.lblUsingEstimate.Size = New System.Drawing.Size(126, 14)
        Me.lblUsingEstimate.TabIndex = 0
        Me.lblUsingEstimate.Text = "Using Estimate No."
        Me.lblUsingEstimate.Visible = false
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblInvoiceID)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.lblTaxable)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.lblChargeId)
        Me.Panel1.Controls.Add(Me.lblId)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.lblOceanhseId)
        Me.Panel1.Controls.Add(Me.lblClientId)
        Me.Panel1.Location = New System.Drawing.Point(12, 566)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(178, 37)
        Me.Panel1.TabIndex = 85
        Me.Panel1.Visible = false
        '
        'lblInvoiceID
        '
        Me.lblInvoiceID.AutoSize = true
        Me.lblInvoiceID.Location = New System.Drawing.Point(100, 96)
        Me.lblInvoiceID.Name = "lblInvoiceID"
        Me.lblInvoiceID.Size = New System.Drawing.Size(13, 13)
        Me.lblInvoiceID.TabIndex = 76
        Me.lblInvoiceID.Text = "0"
        '
        'Label16
        '
        Me.Label16.AutoSize = true
        Me.Label16.Location = New System.Drawing.Point(41, 96)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 13)
        Me.Label16.TabIndex = 76
        Me.Label16.Text = "InvoiceID"
        '
        'lblTaxable
        '
        Me.lblTaxable.AutoSize = true
        Me.lblTaxable.Location = New System.Drawing.Point(146, 68)
        Me.lblTaxable.Name = "lblTaxable"
        Me.lblTaxable.Size = New System.Drawing.Size(13, 13)
        Me.lblTaxable.TabIndex = 75
        Me.lblTaxable.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = true
        Me.Label5.Location = New System.Drawing.Point(106, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 13)
        Me.Label5.TabIndex = 71
        Me.Label5.Text = "ClientId"
        '
        'lblChargeId
        '
        Me.lblChargeId.AutoSize = true
        Me.lblChargeId.Location = New System.Drawing.Point(146, 46)
        Me.lblChargeId.Name = "lblChargeId"
        Me.lblChargeId.Size = New System.Drawing.Size(13, 13)
        Me.lblChargeId.TabIndex = 75
        Me.lblChargeId.Text = "0"
        '
        'lblId
        '
        Me.lblId.AutoSize = true
        Me.lblId.Location = New System.Drawing.Point(21, 57)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(65, 13)
        Me.lblId.TabIndex = 73
        Me.lblId.Text = "lblClientBillId"
        '
        'Label18
        '
        Me.Label18.AutoSize = true
        Me.Label18.Location = New System.Drawing.Point(92, 68)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(45, 13)
        Me.Label18.TabIndex = 75
        Me.Label18.Text = "Taxable"
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Location = New System.Drawing.Point(14, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 70
        Me.Label3.Text = "ohseid"
        '
        'Label17
        '
        Me.Label17.AutoSize = true
        Me.Label17.Location = New System.Drawing.Point(92, 46)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 13)
        Me.Label17.TabIndex = 75
        Me.Label17.Text = "chargeID"
        '
        'lblOceanhseId
        '
        Me.lblOceanhseId.AutoSize = true
        Me.lblOceanhseId.Location = New System.Drawing.Point(56, 22)
        Me.lblOceanhseId.Name = "lblOceanhseId"
        Me.lblOceanhseId.Size = New System.Drawing.Size(13, 13)
        Me.lblOceanhseId.TabIndex = 70
        Me.lblOceanhseId.Text = "0"
        '
        'lblClientId
        '
        Me.lblClientId.AutoSize = true
        Me.lblClientId.Location = New System.Drawing.Point(154, 22)
        Me.lblClientId.Name = "lblClientId"
        Me.lblClientId.Size = New System.Drawing.Size(13, 13)
        Me.lblClientId.TabIndex = 71
        Me.lblClientId.Text = "0"
        '
        'lnkEstimates
        '
        Me.lnkEstimates.AutoSize = true
        Me.lnkEstimates.Font = New System.Drawing.Font("Verdana", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lnkEstimates.Location = New System.Drawing.Point(406, 13)
        Me.lnkEstimates.Name = "lnkEstimates"
        Me.lnkEstimates.Size = New System.Drawing.Size(97, 14)
        Me.lnkEstimates.TabIndex = 78
        Me.lnkEstimates.TabStop = true
        Me.lnkEstimates.Text = "Use Estimates"
        Me.lnkEstimates.Visible = false
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.Label27)
        Me.UiGroupBox1.Controls.Add(Me.cboTermsOfSale)
        Me.UiGroupBox1.Controls.Add(Me.cboAccountsReceivable)
        Me.UiGroupBox1.Controls.Add(Me.Label9)
        Me.UiGroupBox1.Controls.Add(Me.lnkBankChargeRate)
        Me.UiGroupBox1.Controls.Add(Me.chkbxAddBankCharges)
        Me.UiGroupBox1.Controls.Add(Me.chkbxBreakDown)
        Me.UiGroupBox1.Controls.Add(Me.dgvBreakDownDetails)
        Me.UiGroupBox1.Controls.Add(Me.pnlBalance)
        Me.UiGroupBox1.Controls.Add(Me.Label14)
        Me.UiGroupBox1.Controls.Add(Me.txtNotes)
        Me.UiGroupBox1.Controls.Add(Me.lblhousebilloflading)
        Me.UiGroupBox1.Controls.Add(Me.lnkEstimates)
        Me.UiGroupBox1.Controls.Add(Me.lvResults)
        Me.UiGroupBox1.Controls.Add(Me.btnAdd)
        Me.UiGroupBox1.Controls.Add(Me.pnlCharges)
        Me.UiGroupBox1.Controls.Add(Me.btnDelete)
        Me.UiGroupBox1.Controls.Add(Me.pnlUsingEstimate)
        Me.UiGroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.UiGroupBox1.Location = New System.Drawing.Point(8, 248)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(1055, 286)
        Me.UiGroupBox1.TabIndex = 84
        Me.UiGroupBox1.Text = "Invoice Details"
        '
        'Label27
        '
        Me.Label27.AutoSize = true
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label27.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label27.Location = New System.Drawing.Point(403, 199)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(95, 14)
        Me.Label27.TabIndex = 149
        Me.Label27.Text = "TERMS OF SALE:"
        '
        'cboTermsOfSale
        '
        Me.cboTermsOfSale.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTermsOfSale.ForeColor = System.Drawing.Color.Red
        Me.cboTermsOfSale.FormattingEnabled = true
        Me.cboTermsOfSale.Items.AddRange(New Object() {"", "INCOTERMS", "EX-WORKS", "FREE CARRIER (FCA)", "FREE ON BOARD (FOB)", "COST NETT FREIGHT (CNF)", "COST INSURANCE AND FREIGHT (CIF)", "DELIVERED AT TERMINAL (DAT)", "DELIVERED AT PLACE (DAP)", "FULL CONTAINER LOAD (FCL)", "LESS CONTAINER LOAD (LCL)", "TRANSIT SHIPMENT", "TRANSIT SHIPMENT - TBL"})
        Me.cboTermsOfSale.Location = New System.Drawing.Point(404, 214)
        Me.cboTermsOfSale.Name = "cboTermsOfSale"
        Me.cboTermsOfSale.Size = New System.Drawing.Size(190, 21)
        Me.cboTermsOfSale.TabIndex = 148
        '
        'cboAccountsReceivable
        '
        Me.cboAccountsReceivable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAccountsReceivable.ForeColor = System.Drawing.Color.Red
        Me.cboAccountsReceivable.FormattingEnabled = true
        Me.cboAccountsReceivable.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboAccountsReceivable.Location = New System.Drawing.Point(328, 262)
        Me.cboAccountsReceivable.Name = "cboAccountsReceivable"
        Me.cboAccountsReceivable.Size = New System.Drawing.Size(498, 21)
        Me.cboAccountsReceivable.TabIndex = 147
        '
        'Label9
        '
        Me.Label9.AutoSize = true
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label9.Location = New System.Drawing.Point(325, 241)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(137, 16)
        Me.Label9.TabIndex = 146
        Me.Label9.Text = "Account Receivable:"
        '
        'lnkBankChargeRate
        '
        Me.lnkBankChargeRate.Location = New System.Drawing.Point(1012, 256)
        Me.lnkBankChargeRate.Name = "lnkBankChargeRate"
        Me.lnkBankChargeRate.Size = New System.Drawing.Size(27, 20)
        Me.lnkBankChargeRate.TabIndex = 145
        Me.lnkBankChargeRate.Values.Text = "0%"
        '
        'chkbxAddBankCharges
        '
        Me.chkbxAddBankCharges.LabelStyle = CType(0, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.chkbxAddBankCharges.Location = New System.Drawing.Point(833, 260)
        Me.chkbxAddBankCharges.Name = "chkbxAddBankCharges"
        Me.chkbxAddBankCharges.Size = New System.Drawing.Size(180, 20)
        Me.chkbxAddBankCharges.TabIndex = 144
        Me.chkbxAddBankCharges.Text = "Add Bank Charges to Invoice"
        Me.chkbxAddBankCharges.Values.Text = "Add Bank Charges to Invoice"
        '
        'chkbxBreakDown
        '
        Me.chkbxBreakDown.LabelStyle = CType(0, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.chkbxBreakDown.Location = New System.Drawing.Point(307, 207)
        Me.chkbxBreakDown.Name = "chkbxBreakDown"
        Me.chkbxBreakDown.Size = New System.Drawing.Size(86, 20)
        Me.chkbxBreakDown.TabIndex = 134
        Me.chkbxBreakDown.Text = "BreakDown"
        Me.chkbxBreakDown.Values.Text = "BreakDown"
        '
        'dgvBreakDownDetails
        '
        Me.dgvBreakDownDetails.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvBreakDownDetails.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvBreakDownDetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvBreakDownDetails.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cboBreakdownDescription, Me.txtPercentage, Me.txtBreakDownAmt, Me.txtDetailID})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvBreakDownDetails.DefaultCellStyle = DataGridViewCellStyle2
        Me.dgvBreakDownDetails.Location = New System.Drawing.Point(7, 198)
        Me.dgvBreakDownDetails.Name = "dgvBreakDownDetails"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvBreakDownDetails.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.dgvBreakDownDetails.Size = New System.Drawing.Size(290, 85)
        Me.dgvBreakDownDetails.TabIndex = 133
        Me.dgvBreakDownDetails.Visible = false
        '
        'cboBreakdownDescription
        '
        Me.cboBreakdownDescription.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.cboBreakdownDescription.HeaderText = "Breakdown Description"
        Me.cboBreakdownDescription.Name = "cboBreakdownDescription"
        Me.cboBreakdownDescription.Sorted = true
        Me.cboBreakdownDescription.Width = 300
        '
        'txtPercentage
        '
        Me.txtPercentage.HeaderText = "%tage"
        Me.txtPercentage.Name = "txtPercentage"
        Me.txtPercentage.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.txtPercentage.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.[NotSortable]
        Me.txtPercentage.Width = 50
        '
        'txtBreakDownAmt
        '
        Me.txtBreakDownAmt.HeaderText = "Amount"
        Me.txtBreakDownAmt.Name = "txtBreakDownAmt"
        '
        'txtDetailID
        '
        Me.txtDetailID.HeaderText = "DetailID"
        Me.txtDetailID.Name = "txtDetailID"
        Me.txtDetailID.ReadOnly = true
        Me.txtDetailID.Visible = false
        '
        'pnlBalance
        '
        Me.pnlBalance.Controls.Add(Me.lnkSetBalance)
        Me.pnlBalance.Controls.Add(Me.Label19)
        Me.pnlBalance.Controls.Add(Me.lblClientBalance)
        Me.pnlBalance.Location = New System.Drawing.Point(7, 15)
        Me.pnlBalance.Name = "pnlBalance"
        Me.pnlBalance.Size = New System.Drawing.Size(305, 24)
        Me.pnlBalance.TabIndex = 83
        Me.pnlBalance.Visible = false
        '
        'lnkSetBalance
        '
        Me.lnkSetBalance.Location = New System.Drawing.Point(234, 3)
        Me.lnkSetBalance.Name = "lnkSetBalance"
        Me.lnkSetBalance.Size = New System.Drawing.Size(73, 20)
        Me.lnkSetBalance.TabIndex = 77
        Me.lnkSetBalance.Values.Text = "Set Balance"
        '
        'Label19
        '
        Me.Label19.AutoSize = true
        Me.Label19.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label19.Location = New System.Drawing.Point(5, 5)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(99, 15)
        Me.Label19.TabIndex = 75
        Me.Label19.Text = "Client's Balance:"
        '
        'lblClientBalance
        '
        Me.lblClientBalance.AutoSize = true
        Me.lblClientBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblClientBalance.ForeColor = System.Drawing.Color.Red
        Me.lblClientBalance.Location = New System.Drawing.Point(108, 8)
        Me.lblClientBalance.Name = "lblClientBalance"
        Me.lblClientBalance.Size = New System.Drawing.Size(14, 13)
        Me.lblClientBalance.TabIndex = 76
        Me.lblClientBalance.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = true
        Me.Label14.Location = New System.Drawing.Point(850, 214)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(38, 13)
        Me.Label14.TabIndex = 80
        Me.Label14.Text = "Notes:"
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(889, 208)
        Me.txtNotes.MaxLength = 100
        Me.txtNotes.Multiline = true
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(143, 49)
        Me.txtNotes.TabIndex = 79
        '
        'lvResults
        '
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader2, Me.ColumnHeader8, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvResults.ContextMenuStrip = Me.cmuDetailsMenu
        Me.lvResults.FullRowSelect = true
        Me.lvResults.GridLines = true
        Me.lvResults.HideSelection = false
        Me.lvResults.Location = New System.Drawing.Point(7, 43)
        Me.lvResults.MultiSelect = false
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(587, 149)
        Me.lvResults.TabIndex = 71
        Me.lvResults.UseCompatibleStateImageBehavior = false
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Charge Description"
        Me.ColumnHeader1.Width = 184
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Rate"
        Me.ColumnHeader5.Width = 56
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Qty / Measure"
        Me.ColumnHeader6.Width = 54
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Charge Amount"
        Me.ColumnHeader2.Width = 90
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Levy"
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Tax"
        Me.ColumnHeader3.Width = 53
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Total Amount"
        Me.ColumnHeader4.Width = 80
        '
        'cmuDetailsMenu
        '
        Me.cmuDetailsMenu.Font = New System.Drawing.Font("Segoe UI", 9!)
        Me.cmuDetailsMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoveUoToolStripMenuItem, Me.MoveDownToolStripMenuItem})
        Me.cmuDetailsMenu.Name = "cmuDetailsMenu"
        Me.cmuDetailsMenu.Size = New System.Drawing.Size(139, 48)
        '
        'MoveUoToolStripMenuItem
        '
        Me.MoveUoToolStripMenuItem.Name = "MoveUoToolStripMenuItem"
        Me.MoveUoToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.MoveUoToolStripMenuItem.Text = "Move Up"
        '
        'MoveDownToolStripMenuItem
        '
        Me.MoveDownToolStripMenuItem.Name = "MoveDownToolStripMenuItem"
        Me.MoveDownToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.MoveDownToolStripMenuItem.Text = "Move Down"
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Enabled = false
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"),System.Drawing.Image)
        Me.btnAdd.ImageIndex = 0
        Me.btnAdd.ImageList = Me.ImageList1
        Me.btnAdd.Location = New System.Drawing.Point(605, 208)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(86, 31)
        Me.btnAdd.TabIndex = 73
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = true
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"),System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Add.ico")
        Me.ImageList1.Images.SetKeyName(1, "Error.ico")
        Me.ImageList1.Images.SetKeyName(2, "Yes.ico")
        Me.ImageList1.Images.SetKeyName(3, "Interdit.ico")
        Me.ImageList1.Images.SetKeyName(4, "floppy.ico")
        Me.ImageList1.Images.SetKeyName(5, "save116.ico")
        '
        'pnlCharges
        '
        Me.pnlCharges.Controls.Add(Me.txtDetails)
        Me.pnlCharges.Controls.Add(Me.Label23)
        Me.pnlCharges.Controls.Add(Me.KryptonLabel7)
        Me.pnlCharges.Controls.Add(Me.cboTaxTable)
        Me.pnlCharges.Controls.Add(Me.Label22)
        Me.pnlCharges.Controls.Add(Me.lblQuantity)
        Me.pnlCharges.Controls.Add(Me.btnCharges)
        Me.pnlCharges.Controls.Add(Me.Label1)
        Me.pnlCharges.Controls.Add(Me.txtChargeRate)
        Me.pnlCharges.Controls.Add(Me.cboChargeDescription)
        Me.pnlCharges.Controls.Add(Me.txtQty)
        Me.pnlCharges.Controls.Add(Me.txtAmount)
        Me.pnlCharges.Controls.Add(Me.lblCurr1)
        Me.pnlCharges.Controls.Add(Me.Label7)
        Me.pnlCharges.Enabled = false
        Me.pnlCharges.Location = New System.Drawing.Point(600, 21)
        Me.pnlCharges.Name = "pnlCharges"
        Me.pnlCharges.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlCharges.Size = New System.Drawing.Size(437, 181)
        Me.pnlCharges.TabIndex = 72
        '
        'txtDetails
        '
        Me.txtDetails.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDetails.Location = New System.Drawing.Point(4, 59)
        Me.txtDetails.Name = "txtDetails"
        Me.txtDetails.Size = New System.Drawing.Size(420, 20)
        Me.txtDetails.TabIndex = 105
        '
        'Label23
        '
        Me.Label23.AutoSize = true
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Red
        Me.Label23.Location = New System.Drawing.Point(3, 82)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(249, 13)
        Me.Label23.TabIndex = 102
        Me.Label23.Text = "Please make sure exchange rate is correct"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(151, 8)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(64, 20)
        Me.KryptonLabel7.TabIndex = 99
        Me.KryptonLabel7.Values.Text = "Tax Table:"
        '
        'cboTaxTable
        '
        Me.cboTaxTable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTaxTable.FormattingEnabled = true
        Me.cboTaxTable.Location = New System.Drawing.Point(218, 7)
        Me.cboTaxTable.Name = "cboTaxTable"
        Me.cboTaxTable.Size = New System.Drawing.Size(163, 21)
        Me.cboTaxTable.TabIndex = 98
        '
        'Label22
        '
        Me.Label22.AutoSize = true
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label22.Location = New System.Drawing.Point(4, 118)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(116, 15)
        Me.Label22.TabIndex = 72
        Me.Label22.Text = "Rate / Unit Price:"
        '
        'lblQuantity
        '
        Me.lblQuantity.AutoSize = true
        Me.lblQuantity.BackColor = System.Drawing.Color.Transparent
        Me.lblQuantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblQuantity.Location = New System.Drawing.Point(232, 118)
        Me.lblQuantity.Name = "lblQuantity"
        Me.lblQuantity.Size = New System.Drawing.Size(91, 15)
        Me.lblQuantity.TabIndex = 72
        Me.lblQuantity.Text = "Qty / M'ment:"
        '
        'btnCharges
        '
        Me.btnCharges.Location = New System.Drawing.Point(401, 4)
        Me.btnCharges.Name = "btnCharges"
        Me.btnCharges.Size = New System.Drawing.Size(23, 23)
        Me.btnCharges.TabIndex = 71
        Me.btnCharges.Text = "+"
        Me.btnCharges.UseVisualStyleBackColor = true
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(3, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Charge Description:"
        '
        'txtChargeRate
        '
        Me.txtChargeRate.BackColor = System.Drawing.Color.White
        Me.txtChargeRate.Location = New System.Drawing.Point(123, 118)
        Me.txtChargeRate.Masked = MaskedTextBox.Mask.Money
        Me.txtChargeRate.MaxLength = 10
        Me.txtChargeRate.Name = "txtChargeRate"
        Me.txtChargeRate.Size = New System.Drawing.Size(96, 20)
        Me.txtChargeRate.TabIndex = 4
        '
        'cboChargeDescription
        '
        Me.cboChargeDescription.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboChargeDescription.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboChargeDescription.DisplayMember = "ChargeId"
        Me.cboChargeDescription.FormattingEnabled = true
        Me.cboChargeDescription.Location = New System.Drawing.Point(3, 32)
        Me.cboChargeDescription.Name = "cboChargeDescription"
        Me.cboChargeDescription.Size = New System.Drawing.Size(421, 21)
        Me.cboChargeDescription.Sorted = true
        Me.cboChargeDescription.TabIndex = 3
        Me.cboChargeDescription.ValueMember = "ChargeId"
        '
        'txtQty
        '
        Me.txtQty.Location = New System.Drawing.Point(328, 118)
        Me.txtQty.Masked = MaskedTextBox.Mask.Money
        Me.txtQty.MaxLength = 10
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(96, 20)
        Me.txtQty.TabIndex = 4
        Me.txtQty.Text = "1"
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(99, 151)
        Me.txtAmount.Masked = MaskedTextBox.Mask.Money
        Me.txtAmount.MaxLength = 10
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.ReadOnly = true
        Me.txtAmount.Size = New System.Drawing.Size(111, 20)
        Me.txtAmount.TabIndex = 4
        '
        'lblCurr1
        '
        Me.lblCurr1.AutoSize = true
        Me.lblCurr1.BackColor = System.Drawing.Color.Transparent
        Me.lblCurr1.ForeColor = System.Drawing.Color.Red
        Me.lblCurr1.Location = New System.Drawing.Point(216, 155)
        Me.lblCurr1.Name = "lblCurr1"
        Me.lblCurr1.Size = New System.Drawing.Size(26, 13)
        Me.lblCurr1.TabIndex = 70
        Me.lblCurr1.Text = "Curr"
        '
        'Label7
        '
        Me.Label7.AutoSize = true
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label7.Location = New System.Drawing.Point(34, 153)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(59, 15)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Amount:"
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Enabled = false
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"),System.Drawing.Image)
        Me.btnDelete.ImageIndex = 1
        Me.btnDelete.ImageList = Me.ImageList1
        Me.btnDelete.Location = New System.Drawing.Point(697, 208)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(86, 31)
        Me.btnDelete.TabIndex = 74
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = true
        '
        'pnlApplyRates
        '
        Me.pnlApplyRates.Controls.Add(Me.KryptonLabel9)
        Me.pnlApplyRates.Controls.Add(Me.txtBillCurRate)
        Me.pnlApplyRates.Controls.Add(Me.lblCurrencyRate)
        Me.pnlApplyRates.Controls.Add(Me.btnCurRate)
        Me.pnlApplyRates.Controls.Add(Me.cboCurrency)
        Me.pnlApplyRates.Controls.Add(Me.chkbxRates)
        Me.pnlApplyRates.Controls.Add(Me.Label21)
        Me.pnlApplyRates.Location = New System.Drawing.Point(8, 190)
        Me.pnlApplyRates.Name = "pnlApplyRates"
        Me.pnlApplyRates.Size = New System.Drawing.Size(631, 32)
        Me.pnlApplyRates.TabIndex = 73
        '
        'lblCurrencyRate
        '
        Me.lblCurrencyRate.AutoSize = true
        Me.lblCurrencyRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblCurrencyRate.ForeColor = System.Drawing.Color.Red
        Me.lblCurrencyRate.Location = New System.Drawing.Point(356, 8)
        Me.lblCurrencyRate.Name = "lblCurrencyRate"
        Me.lblCurrencyRate.Size = New System.Drawing.Size(15, 15)
        Me.lblCurrencyRate.TabIndex = 76
        Me.lblCurrencyRate.Text = "1"
        '
        'btnCurRate
        '
        Me.btnCurRate.Location = New System.Drawing.Point(512, 5)
        Me.btnCurRate.Name = "btnCurRate"
        Me.btnCurRate.Size = New System.Drawing.Size(82, 23)
        Me.btnCurRate.TabIndex = 75
        Me.btnCurRate.Text = "Change Rate"
        Me.btnCurRate.UseVisualStyleBackColor = true
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.ForeColor = System.Drawing.Color.Red
        Me.cboCurrency.FormattingEnabled = true
        Me.cboCurrency.Location = New System.Drawing.Point(267, 6)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(82, 21)
        Me.cboCurrency.TabIndex = 72
        '
        'chkbxRates
        '
        Me.chkbxRates.AutoSize = true
        Me.chkbxRates.Checked = true
        Me.chkbxRates.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbxRates.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.chkbxRates.Location = New System.Drawing.Point(8, 7)
        Me.chkbxRates.Name = "chkbxRates"
        Me.chkbxRates.Size = New System.Drawing.Size(115, 19)
        Me.chkbxRates.TabIndex = 72
        Me.chkbxRates.Text = "Apply Cur. Rates"
        Me.chkbxRates.UseVisualStyleBackColor = true
        '
        'Label21
        '
        Me.Label21.AutoSize = true
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(144, 7)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(120, 15)
        Me.Label21.TabIndex = 73
        Me.Label21.Text = "Change Currency:"
        '
        'lnkConvertor
        '
        Me.lnkConvertor.AutoSize = true
        Me.lnkConvertor.BackColor = System.Drawing.Color.Transparent
        Me.lnkConvertor.Location = New System.Drawing.Point(349, 222)
        Me.lnkConvertor.Name = "lnkConvertor"
        Me.lnkConvertor.Size = New System.Drawing.Size(88, 13)
        Me.lnkConvertor.TabIndex = 73
        Me.lnkConvertor.TabStop = true
        Me.lnkConvertor.Text = "Money Convertor"
        Me.lnkConvertor.Visible = false
        '
        'chkbxWHT1
        '
        Me.chkbxWHT1.LabelStyle = CType(0, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.chkbxWHT1.Location = New System.Drawing.Point(973, 540)
        Me.chkbxWHT1.Name = "chkbxWHT1"
        Me.chkbxWHT1.Size = New System.Drawing.Size(106, 20)
        Me.chkbxWHT1.TabIndex = 100
        Me.chkbxWHT1.Text = "Witholding Tax"
        Me.chkbxWHT1.Values.Text = "Witholding Tax"
        Me.chkbxWHT1.Visible = false
        '
        'btnFinalOK
        '
        Me.btnFinalOK.BackColor = System.Drawing.Color.Transparent
        Me.btnFinalOK.Enabled = false
        Me.btnFinalOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnFinalOK.Image = CType(resources.GetObject("btnFinalOK.Image"),System.Drawing.Image)
        Me.btnFinalOK.ImageIndex = 5
        Me.btnFinalOK.ImageList = Me.ImageList1
        Me.btnFinalOK.Location = New System.Drawing.Point(649, 534)
        Me.btnFinalOK.Name = "btnFinalOK"
        Me.btnFinalOK.Size = New System.Drawing.Size(129, 31)
        Me.btnFinalOK.TabIndex = 82
        Me.btnFinalOK.Text = "&Save Invoice"
        Me.btnFinalOK.UseVisualStyleBackColor = true
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"),System.Drawing.Image)
        Me.btnExit.ImageIndex = 3
        Me.btnExit.ImageList = Me.ImageList1
        Me.btnExit.Location = New System.Drawing.Point(802, 534)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(165, 31)
        Me.btnExit.TabIndex = 83
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = true
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.dtpInvoiceDueDate)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtInvoiceNumber)
        Me.pnlMain.Controls.Add(Me.dtpInvoiceDate)
        Me.pnlMain.Controls.Add(Me.Label15)
        Me.pnlMain.Controls.Add(Me.pnlSupplementary)
        Me.pnlMain.Controls.Add(Me.GroupBox2)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Location = New System.Drawing.Point(8, 2)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(445, 181)
        Me.pnlMain.TabIndex = 81
        '
        'dtpInvoiceDueDate
        '
        Me.dtpInvoiceDueDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpInvoiceDueDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpInvoiceDueDate.Location = New System.Drawing.Point(300, 117)
        Me.dtpInvoiceDueDate.Name = "dtpInvoiceDueDate"
        Me.dtpInvoiceDueDate.Size = New System.Drawing.Size(128, 20)
        Me.dtpInvoiceDueDate.TabIndex = 81
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.Location = New System.Drawing.Point(238, 117)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 13)
        Me.Label4.TabIndex = 80
        Me.Label4.Text = "Due Date:"
        '
        'txtInvoiceNumber
        '
        Me.txtInvoiceNumber.Location = New System.Drawing.Point(96, 148)
        Me.txtInvoiceNumber.MaxLength = 40
        Me.txtInvoiceNumber.Name = "txtInvoiceNumber"
        Me.txtInvoiceNumber.Size = New System.Drawing.Size(134, 20)
        Me.txtInvoiceNumber.TabIndex = 79
        '
        'dtpInvoiceDate
        '
        Me.dtpInvoiceDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpInvoiceDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpInvoiceDate.Location = New System.Drawing.Point(82, 117)
        Me.dtpInvoiceDate.Name = "dtpInvoiceDate"
        Me.dtpInvoiceDate.Size = New System.Drawing.Size(128, 20)
        Me.dtpInvoiceDate.TabIndex = 78
        '
        'Label15
        '
        Me.Label15.AutoSize = true
        Me.Label15.Location = New System.Drawing.Point(5, 151)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 13)
        Me.Label15.TabIndex = 78
        Me.Label15.Text = "Invoice Number:"
        '
        'pnlSupplementary
        '
        Me.pnlSupplementary.Controls.Add(Me.chkbxSupplementary)
        Me.pnlSupplementary.Location = New System.Drawing.Point(300, 149)
        Me.pnlSupplementary.Name = "pnlSupplementary"
        Me.pnlSupplementary.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.pnlSupplementary.PanelBackStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlSupplementary.Size = New System.Drawing.Size(134, 29)
        Me.pnlSupplementary.TabIndex = 75
        '
        'chkbxSupplementary
        '
        Me.chkbxSupplementary.AutoSize = true
        Me.chkbxSupplementary.BackColor = System.Drawing.Color.Transparent
        Me.chkbxSupplementary.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.chkbxSupplementary.Location = New System.Drawing.Point(3, 3)
        Me.chkbxSupplementary.Name = "chkbxSupplementary"
        Me.chkbxSupplementary.Size = New System.Drawing.Size(135, 18)
        Me.chkbxSupplementary.TabIndex = 0
        Me.chkbxSupplementary.Text = "Supplementary Invoice"
        Me.chkbxSupplementary.UseVisualStyleBackColor = false
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.pnlBillOfLading)
        Me.GroupBox2.Controls.Add(Me.KryptonRadioButton1)
        Me.GroupBox2.Controls.Add(Me.btnShipment)
        Me.GroupBox2.Controls.Add(Me.dtpTo)
        Me.GroupBox2.Controls.Add(Me.dtpFrom)
        Me.GroupBox2.Controls.Add(Me.rbETA)
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Controls.Add(Me.rbBL)
        Me.GroupBox2.Controls.Add(Me.cboHseBL)
        Me.GroupBox2.Controls.Add(Me.lblEnterHseBL)
        Me.GroupBox2.Controls.Add(Me.pnlETA)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(407, 111)
        Me.GroupBox2.TabIndex = 73
        Me.GroupBox2.TabStop = false
        Me.GroupBox2.Text = "Ocean Master Details"
        '
        'pnlBillOfLading
        '
        Me.pnlBillOfLading.Controls.Add(Me.lblSearchBL)
        Me.pnlBillOfLading.Controls.Add(Me.btnOK)
        Me.pnlBillOfLading.Controls.Add(Me.txtMasterBillofLading)
        Me.pnlBillOfLading.Location = New System.Drawing.Point(6, 32)
        Me.pnlBillOfLading.Name = "pnlBillOfLading"
        Me.pnlBillOfLading.Size = New System.Drawing.Size(395, 31)
        Me.pnlBillOfLading.TabIndex = 73
        '
        'lblSearchBL
        '
        Me.lblSearchBL.AutoSize = true
        Me.lblSearchBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblSearchBL.Location = New System.Drawing.Point(11, 6)
        Me.lblSearchBL.Name = "lblSearchBL"
        Me.lblSearchBL.Size = New System.Drawing.Size(159, 13)
        Me.lblSearchBL.TabIndex = 75
        Me.lblSearchBL.Text = "Search BL/AWB/JOB NO.:"
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.White
        Me.btnOK.Location = New System.Drawing.Point(343, 3)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(42, 25)
        Me.btnOK.TabIndex = 76
        Me.btnOK.Text = "O&K"
        Me.btnOK.UseVisualStyleBackColor = false
        '
        'txtMasterBillofLading
        '
        Me.txtMasterBillofLading.Location = New System.Drawing.Point(180, 6)
        Me.txtMasterBillofLading.Name = "txtMasterBillofLading"
        Me.txtMasterBillofLading.Size = New System.Drawing.Size(156, 20)
        Me.txtMasterBillofLading.TabIndex = 71
        '
        'KryptonRadioButton1
        '
        Me.KryptonRadioButton1.Location = New System.Drawing.Point(359, 34)
        Me.KryptonRadioButton1.Name = "KryptonRadioButton1"
        Me.KryptonRadioButton1.Size = New System.Drawing.Size(101, 20)
        Me.KryptonRadioButton1.TabIndex = 78
        Me.KryptonRadioButton1.Values.Text = "Non Shipment"
        Me.KryptonRadioButton1.Visible = false
        '
        'btnShipment
        '
        Me.btnShipment.Location = New System.Drawing.Point(359, 9)
        Me.btnShipment.Name = "btnShipment"
        Me.btnShipment.Size = New System.Drawing.Size(75, 20)
        Me.btnShipment.TabIndex = 78
        Me.btnShipment.Values.Text = "Shipment"
        Me.btnShipment.Visible = false
        '
        'dtpTo
        '
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpTo.Location = New System.Drawing.Point(259, 9)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(62, 20)
        Me.dtpTo.TabIndex = 72
        Me.dtpTo.Visible = false
        '
        'dtpFrom
        '
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFrom.Location = New System.Drawing.Point(205, 9)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(48, 20)
        Me.dtpFrom.TabIndex = 71
        Me.dtpFrom.Visible = false
        '
        'rbETA
        '
        Me.rbETA.AutoSize = true
        Me.rbETA.Location = New System.Drawing.Point(157, 12)
        Me.rbETA.Name = "rbETA"
        Me.rbETA.Size = New System.Drawing.Size(46, 17)
        Me.rbETA.TabIndex = 77
        Me.rbETA.TabStop = true
        Me.rbETA.Text = "ETA"
        Me.rbETA.UseVisualStyleBackColor = true
        Me.rbETA.Visible = false
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"),System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(362, 84)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 74
        Me.PictureBox1.TabStop = false
        Me.PictureBox1.Visible = false
        '
        'rbBL
        '
        Me.rbBL.AutoSize = true
        Me.rbBL.Checked = true
        Me.rbBL.Location = New System.Drawing.Point(23, 13)
        Me.rbBL.Name = "rbBL"
        Me.rbBL.Size = New System.Drawing.Size(68, 17)
        Me.rbBL.TabIndex = 76
        Me.rbBL.TabStop = true
        Me.rbBL.Text = "BL/AWB"
        Me.rbBL.UseVisualStyleBackColor = true
        '
        'cboHseBL
        '
        Me.cboHseBL.FormattingEnabled = true
        Me.cboHseBL.Location = New System.Drawing.Point(19, 84)
        Me.cboHseBL.Name = "cboHseBL"
        Me.cboHseBL.Size = New System.Drawing.Size(334, 21)
        Me.cboHseBL.TabIndex = 1
        '
        'lblEnterHseBL
        '
        Me.lblEnterHseBL.AutoSize = true
        Me.lblEnterHseBL.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblEnterHseBL.Location = New System.Drawing.Point(20, 66)
        Me.lblEnterHseBL.Name = "lblEnterHseBL"
        Me.lblEnterHseBL.Size = New System.Drawing.Size(193, 15)
        Me.lblEnterHseBL.TabIndex = 5
        Me.lblEnterHseBL.Text = "Enter/Select House Bill of Lading:"
        '
        'pnlETA
        '
        Me.pnlETA.Controls.Add(Me.Label20)
        Me.pnlETA.Controls.Add(Me.cboDate)
        Me.pnlETA.Controls.Add(Me.Label8)
        Me.pnlETA.Controls.Add(Me.dtpETA)
        Me.pnlETA.Location = New System.Drawing.Point(392, 60)
        Me.pnlETA.Name = "pnlETA"
        Me.pnlETA.Size = New System.Drawing.Size(10, 53)
        Me.pnlETA.TabIndex = 75
        Me.pnlETA.Visible = false
        '
        'Label20
        '
        Me.Label20.AutoSize = true
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label20.Location = New System.Drawing.Point(99, 27)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(43, 15)
        Me.Label20.TabIndex = 70
        Me.Label20.Text = "Dates:"
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = true
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date"})
        Me.cboDate.Location = New System.Drawing.Point(148, 27)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(163, 21)
        Me.cboDate.TabIndex = 69
        '
        'Label8
        '
        Me.Label8.AutoSize = true
        Me.Label8.Location = New System.Drawing.Point(5, 4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(136, 13)
        Me.Label8.TabIndex = 68
        Me.Label8.Text = "Choose Consolidation ETA:"
        '
        'dtpETA
        '
        Me.dtpETA.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpETA.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpETA.Location = New System.Drawing.Point(148, 1)
        Me.dtpETA.Name = "dtpETA"
        Me.dtpETA.Size = New System.Drawing.Size(163, 20)
        Me.dtpETA.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = true
        Me.Label6.Location = New System.Drawing.Point(5, 117)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Invoice Date:"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'txtInvoiceamount
        '
        Me.txtInvoiceamount.BackColor = System.Drawing.Color.White
        Me.txtInvoiceamount.Location = New System.Drawing.Point(86, 542)
        Me.txtInvoiceamount.Name = "txtInvoiceamount"
        Me.txtInvoiceamount.ReadOnly = true
        Me.txtInvoiceamount.Size = New System.Drawing.Size(100, 20)
        Me.txtInvoiceamount.TabIndex = 89
        '
        'txtTotalInvoiceAmount
        '
        Me.txtTotalInvoiceAmount.BackColor = System.Drawing.Color.White
        Me.txtTotalInvoiceAmount.Location = New System.Drawing.Point(536, 542)
        Me.txtTotalInvoiceAmount.Name = "txtTotalInvoiceAmount"
        Me.txtTotalInvoiceAmount.ReadOnly = true
        Me.txtTotalInvoiceAmount.Size = New System.Drawing.Size(87, 20)
        Me.txtTotalInvoiceAmount.TabIndex = 90
        Me.txtTotalInvoiceAmount.Text = "0"
        '
        'txtInvoiceTax
        '
        Me.txtInvoiceTax.BackColor = System.Drawing.Color.White
        Me.txtInvoiceTax.Location = New System.Drawing.Point(364, 542)
        Me.txtInvoiceTax.Name = "txtInvoiceTax"
        Me.txtInvoiceTax.ReadOnly = true
        Me.txtInvoiceTax.Size = New System.Drawing.Size(85, 20)
        Me.txtInvoiceTax.TabIndex = 91
        Me.txtInvoiceTax.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = true
        Me.Label11.Location = New System.Drawing.Point(333, 542)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(28, 13)
        Me.Label11.TabIndex = 88
        Me.Label11.Text = "Tax:"
        '
        'Label12
        '
        Me.Label12.AutoSize = true
        Me.Label12.Location = New System.Drawing.Point(36, 542)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(46, 13)
        Me.Label12.TabIndex = 86
        Me.Label12.Text = "Amount:"
        '
        'Label10
        '
        Me.Label10.AutoSize = true
        Me.Label10.Location = New System.Drawing.Point(462, 542)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 13)
        Me.Label10.TabIndex = 87
        Me.Label10.Text = "Total Amount:"
        '
        'lnkNewBL
        '
        Me.lnkNewBL.AutoSize = true
        Me.lnkNewBL.Location = New System.Drawing.Point(8, 230)
        Me.lnkNewBL.Name = "lnkNewBL"
        Me.lnkNewBL.Size = New System.Drawing.Size(73, 13)
        Me.lnkNewBL.TabIndex = 93
        Me.lnkNewBL.TabStop = true
        Me.lnkNewBL.Text = "Enter New BL"
        '
        'lvCustomers
        '
        Me.lvCustomers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.colBillOfLading})
        Me.lvCustomers.FullRowSelect = true
        Me.lvCustomers.GridLines = true
        Me.lvCustomers.HideSelection = false
        Me.lvCustomers.Location = New System.Drawing.Point(916, 190)
        Me.lvCustomers.Name = "lvCustomers"
        Me.lvCustomers.Size = New System.Drawing.Size(137, 32)
        Me.lvCustomers.TabIndex = 110
        Me.lvCustomers.UseCompatibleStateImageBehavior = false
        Me.lvCustomers.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Customer Name"
        Me.ColumnHeader7.Width = 245
        '
        'colBillOfLading
        '
        Me.colBillOfLading.Text = "Bill of Lading"
        Me.colBillOfLading.Width = 110
        '
        'btnNewCustomers
        '
        Me.btnNewCustomers.Location = New System.Drawing.Point(910, 2)
        Me.btnNewCustomers.Name = "btnNewCustomers"
        Me.btnNewCustomers.Size = New System.Drawing.Size(153, 28)
        Me.btnNewCustomers.TabIndex = 111
        Me.btnNewCustomers.Values.Text = "Load Current Customers"
        '
        'lvClearingBilling
        '
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn59)
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn60)
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn64)
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn4)
        Me.lvClearingBilling.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.lvClearingBilling.CellEditUseWholeCell = false
        Me.lvClearingBilling.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn59, Me.OlvColumn60, Me.OlvColumn64, Me.OlvColumn4})
        Me.lvClearingBilling.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvClearingBilling.FullRowSelect = true
        Me.lvClearingBilling.GridLines = true
        Me.lvClearingBilling.HideSelection = false
        Me.lvClearingBilling.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvClearingBilling.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvClearingBilling.Location = New System.Drawing.Point(462, 35)
        Me.lvClearingBilling.Name = "lvClearingBilling"
        Me.lvClearingBilling.ShowGroups = false
        Me.lvClearingBilling.Size = New System.Drawing.Size(601, 97)
        Me.lvClearingBilling.TabIndex = 136
        Me.lvClearingBilling.UseCompatibleStateImageBehavior = false
        Me.lvClearingBilling.View = System.Windows.Forms.View.Details
        '
        'OlvColumn59
        '
        Me.OlvColumn59.AspectName = "norrarix.consignee.name"
        Me.OlvColumn59.IsEditable = false
        Me.OlvColumn59.Text = "CONSIGNEE"
        Me.OlvColumn59.Width = 218
        '
        'OlvColumn60
        '
        Me.OlvColumn60.AspectName = "norrarix.billoflading"
        Me.OlvColumn60.Text = "B/L NO."
        Me.OlvColumn60.Width = 138
        '
        'OlvColumn64
        '
        Me.OlvColumn64.AspectName = "norrarix.oceanmaster.JobType"
        Me.OlvColumn64.IsEditable = false
        Me.OlvColumn64.Text = "JOB TYPE"
        Me.OlvColumn64.Width = 99
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "norrarix.oceanmaster.ContainerMix"
        Me.OlvColumn4.IsEditable = false
        Me.OlvColumn4.Text = "Containers"
        Me.OlvColumn4.Width = 125
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(500, 5)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel6.TabIndex = 139
        Me.KryptonLabel6.Values.Text = "Select Client"
        '
        'cboClient
        '
        Me.cboClient.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboClient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboClient.FormattingEnabled = true
        Me.cboClient.Location = New System.Drawing.Point(579, 5)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(311, 21)
        Me.cboClient.TabIndex = 138
        '
        'txtLevy
        '
        Me.txtLevy.BackColor = System.Drawing.Color.White
        Me.txtLevy.Location = New System.Drawing.Point(247, 542)
        Me.txtLevy.Name = "txtLevy"
        Me.txtLevy.ReadOnly = true
        Me.txtLevy.Size = New System.Drawing.Size(68, 20)
        Me.txtLevy.TabIndex = 141
        Me.txtLevy.Text = "0"
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Location = New System.Drawing.Point(210, 542)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 140
        Me.Label2.Text = "Levy:"
        '
        'lvPortCallDischarge
        '
        Me.lvPortCallDischarge.AllColumns.Add(Me.OlvColumn2)
        Me.lvPortCallDischarge.AllColumns.Add(Me.OlvColumn3)
        Me.lvPortCallDischarge.AllColumns.Add(Me.OlvColumn1)
        Me.lvPortCallDischarge.AllColumns.Add(Me.OlvColumn5)
        Me.lvPortCallDischarge.AllColumns.Add(Me.Invoice)
        Me.lvPortCallDischarge.CellEditUseWholeCell = false
        Me.lvPortCallDischarge.CheckBoxes = true
        Me.lvPortCallDischarge.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn2, Me.OlvColumn3, Me.OlvColumn1, Me.OlvColumn5, Me.Invoice})
        Me.lvPortCallDischarge.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvPortCallDischarge.FullRowSelect = true
        Me.lvPortCallDischarge.GridLines = true
        Me.lvPortCallDischarge.HideSelection = false
        Me.lvPortCallDischarge.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvPortCallDischarge.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvPortCallDischarge.Location = New System.Drawing.Point(462, 172)
        Me.lvPortCallDischarge.Name = "lvPortCallDischarge"
        Me.lvPortCallDischarge.ShowGroups = false
        Me.lvPortCallDischarge.Size = New System.Drawing.Size(601, 17)
        Me.lvPortCallDischarge.SortGroupItemsByPrimaryColumn = false
        Me.lvPortCallDischarge.TabIndex = 145
        Me.lvPortCallDischarge.UseCompatibleStateImageBehavior = false
        Me.lvPortCallDischarge.View = System.Windows.Forms.View.Details
        Me.lvPortCallDischarge.Visible = false
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "Portcall.PortCallNumber"
        Me.OlvColumn2.Text = "Call No."
        Me.OlvColumn2.Width = 100
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "TonnageDischarged"
        Me.OlvColumn3.Text = "Ton. Disc."
        Me.OlvColumn3.Width = 100
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "description"
        Me.OlvColumn1.Text = "Description"
        Me.OlvColumn1.Width = 310
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "deliverydate"
        Me.OlvColumn5.AspectToStringFormat = "{0: dd . MM . yy}"
        Me.OlvColumn5.Text = "Date Disc"
        Me.OlvColumn5.Width = 101
        '
        'Invoice
        '
        Me.Invoice.AspectName = "SerialNumber"
        Me.Invoice.Width = 100
        '
        'Label24
        '
        Me.Label24.AutoSize = true
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label24.Location = New System.Drawing.Point(117, 228)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(70, 14)
        Me.Label24.TabIndex = 147
        Me.Label24.Text = "PAY TERMS:"
        '
        'cboTerms
        '
        Me.cboTerms.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTerms.ForeColor = System.Drawing.Color.Red
        Me.cboTerms.FormattingEnabled = true
        Me.cboTerms.Location = New System.Drawing.Point(190, 228)
        Me.cboTerms.Name = "cboTerms"
        Me.cboTerms.Size = New System.Drawing.Size(125, 21)
        Me.cboTerms.TabIndex = 146
        '
        'btnAddTerm
        '
        Me.btnAddTerm.Location = New System.Drawing.Point(320, 224)
        Me.btnAddTerm.Name = "btnAddTerm"
        Me.btnAddTerm.Size = New System.Drawing.Size(20, 25)
        Me.btnAddTerm.TabIndex = 148
        Me.btnAddTerm.Values.Text = "+"
        '
        'lnkDocs
        '
        Me.lnkDocs.AutoSize = true
        Me.lnkDocs.BackColor = System.Drawing.Color.Transparent
        Me.lnkDocs.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lnkDocs.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkDocs.Location = New System.Drawing.Point(717, 200)
        Me.lnkDocs.Name = "lnkDocs"
        Me.lnkDocs.Size = New System.Drawing.Size(109, 16)
        Me.lnkDocs.TabIndex = 149
        Me.lnkDocs.TabStop = true
        Me.lnkDocs.Text = "BL DOCUMENTS"
        '
        'Label13
        '
        Me.Label13.AutoSize = true
        Me.Label13.Location = New System.Drawing.Point(628, 230)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(86, 13)
        Me.Label13.TabIndex = 151
        Me.Label13.Text = "Bank to Pay Into"
        '
        'cboBank1
        '
        Me.cboBank1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBank1.ForeColor = System.Drawing.Color.Red
        Me.cboBank1.FormattingEnabled = true
        Me.cboBank1.Location = New System.Drawing.Point(720, 225)
        Me.cboBank1.Name = "cboBank1"
        Me.cboBank1.Size = New System.Drawing.Size(247, 21)
        Me.cboBank1.TabIndex = 152
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.LightBlue
        Me.Panel2.Controls.Add(Me.lblHseBL)
        Me.Panel2.Controls.Add(Me.lblClientName)
        Me.Panel2.Location = New System.Drawing.Point(462, 138)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(600, 46)
        Me.Panel2.TabIndex = 153
        '
        'lblHseBL
        '
        Me.lblHseBL.AutoSize = true
        Me.lblHseBL.Location = New System.Drawing.Point(18, 28)
        Me.lblHseBL.Name = "lblHseBL"
        Me.lblHseBL.Size = New System.Drawing.Size(20, 13)
        Me.lblHseBL.TabIndex = 1
        Me.lblHseBL.Text = "BL"
        '
        'lblClientName
        '
        Me.lblClientName.AutoSize = true
        Me.lblClientName.Location = New System.Drawing.Point(15, 4)
        Me.lblClientName.Name = "lblClientName"
        Me.lblClientName.Size = New System.Drawing.Size(22, 13)
        Me.lblClientName.TabIndex = 0
        Me.lblClientName.Text = "CN"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(389, 5)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(49, 20)
        Me.KryptonLabel9.TabIndex = 134
        Me.KryptonLabel9.Values.Text = "FxRate:"
        '
        'txtBillCurRate
        '
        Me.txtBillCurRate.Location = New System.Drawing.Point(443, 5)
        Me.txtBillCurRate.Masked = MaskedTextBox.Mask.Money
        Me.txtBillCurRate.MaxLength = 10
        Me.txtBillCurRate.Name = "txtBillCurRate"
        Me.txtBillCurRate.Size = New System.Drawing.Size(62, 20)
        Me.txtBillCurRate.TabIndex = 133
        '
        'frmClientInvoiceMCurrency
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1063, 572)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.cboBank1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lnkDocs)
        Me.Controls.Add(Me.btnAddTerm)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.cboTerms)
        Me.Controls.Add(Me.lvPortCallDischarge)
        Me.Controls.Add(Me.txtLevy)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Controls.Add(Me.KryptonLabel6)
        Me.Controls.Add(Me.cboClient)
        Me.Controls.Add(Me.lvClearingBilling)
        Me.Controls.Add(Me.btnNewCustomers)
        Me.Controls.Add(Me.pnlApplyRates)
        Me.Controls.Add(Me.chkbxWHT1)
        Me.Controls.Add(Me.lvCustomers)
        Me.Controls.Add(Me.lnkNewBL)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnFinalOK)
        Me.Controls.Add(Me.lnkConvertor)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.txtInvoiceamount)
        Me.Controls.Add(Me.txtTotalInvoiceAmount)
        Me.Controls.Add(Me.txtInvoiceTax)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = false
        Me.Name = "frmClientInvoiceMCurrency"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Invoice Multi-Currency"
        Me.pnlUsingEstimate.ResumeLayout(false)
        Me.pnlUsingEstimate.PerformLayout
        Me.Panel1.ResumeLayout(false)
        Me.Panel1.PerformLayout
        CType(Me.UiGroupBox1,System.ComponentModel.ISupportInitialize).EndInit
        Me.UiGroupBox1.ResumeLayout(false)
        Me.UiGroupBox1.PerformLayout
        CType(Me.dgvBreakDownDetails,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlBalance.ResumeLayout(false)
        Me.pnlBalance.PerformLayout
        Me.cmuDetailsMenu.ResumeLayout(false)
        CType(Me.pnlCharges,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlCharges.ResumeLayout(false)
        Me.pnlCharges.PerformLayout
        Me.pnlApplyRates.ResumeLayout(false)
        Me.pnlApplyRates.PerformLayout
        Me.pnlMain.ResumeLayout(false)
        Me.pnlMain.PerformLayout
        CType(Me.pnlSupplementary,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlSupplementary.ResumeLayout(false)
        Me.pnlSupplementary.PerformLayout
        Me.GroupBox2.ResumeLayout(false)
        Me.GroupBox2.PerformLayout
        Me.pnlBillOfLading.ResumeLayout(false)
        Me.pnlBillOfLading.PerformLayout
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlETA.ResumeLayout(false)
        Me.pnlETA.PerformLayout
        CType(Me.ErrorProvider1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lvClearingBilling,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.lvPortCallDischarge,System.ComponentModel.ISupportInitialize).EndInit
        Me.Panel2.ResumeLayout(false)
        Me.Panel2.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
End Class
