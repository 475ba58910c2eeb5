Partial Class UICommodityInvoice
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UICommodityInvoice))
        Me.lblhouseprojectDescription = New System.Windows.Forms.Label()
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
        Me.btnTerm = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.pnlProjectExpenses = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.pnlUsingExpenses = New System.Windows.Forms.Panel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlUseExpenses = New System.Windows.Forms.Panel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnkShowExpenses = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboTerms = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonPanel3 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.nudNoOfPeriods = New System.Windows.Forms.NumericUpDown()
        Me.cboPeriods = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chkbxRecurrentInvoice = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.pnlApplyRates = New System.Windows.Forms.Panel()
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.chkbxRates = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.pnlCharges = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.pnlQty = New System.Windows.Forms.Panel()
        Me.lblStock = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chkbxChangeTax = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblQuantity = New System.Windows.Forms.Label()
        Me.btnTaxTable = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnCharges = New System.Windows.Forms.Button()
        Me.cboTaxTable = New Stimulsoft.Controls.StiComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtChargeRate = New MaskedTextBox.MaskedTextBox()
        Me.cboChargeDescription = New Stimulsoft.Controls.StiComboBox()
        Me.txtQty = New MaskedTextBox.MaskedTextBox()
        Me.txtAmount = New MaskedTextBox.MaskedTextBox()
        Me.lblCurr1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnDelete = New Stimulsoft.Controls.StiButton()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlBalance = New System.Windows.Forms.Panel()
        Me.lnkSetBalance = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblClientBalance = New System.Windows.Forms.Label()
        Me.btnFinalOK = New Stimulsoft.Controls.StiButton()
        Me.btnExit = New Stimulsoft.Controls.StiButton()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.grpbxProject = New System.Windows.Forms.GroupBox()
        Me.lvProjects = New System.Windows.Forms.ListView()
        Me.ColumnHeader7 = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = DirectCast(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lnkCreateInvoice = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.pnlprojectDescription = New System.Windows.Forms.Panel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboCustomers = New Stimulsoft.Controls.StiComboBox()
        Me.lnkNewBL = New System.Windows.Forms.LinkLabel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pnlSupplementary = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.chkbxSupplementary = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtInvoiceNumber = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dtpInvoiceDate = New System.Windows.Forms.DateTimePicker()
        Me.txtProjectDesc = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.lblCustomerName = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnProjectNoOK = New System.Windows.Forms.Button()
        Me.txtProjectNo = New System.Windows.Forms.TextBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.txtInvoiceamount = New System.Windows.Forms.TextBox()
        Me.txtTotalInvoiceAmount = New System.Windows.Forms.TextBox()
        Me.txtInvoiceTax = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.pnlBillDates = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblDueDate = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblLastInvoiceDate = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnkClientDeposits = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpPayDate = New System.Windows.Forms.DateTimePicker()
        Me.pnlUsingEstimate.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        CType(Me.pnlProjectExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlProjectExpenses.SuspendLayout()
        Me.pnlUsingExpenses.SuspendLayout()
        Me.pnlUseExpenses.SuspendLayout()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel3.SuspendLayout()
        CType(Me.nudNoOfPeriods, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPeriods, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlApplyRates.SuspendLayout()
        CType(Me.pnlCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCharges.SuspendLayout()
        Me.pnlQty.SuspendLayout()
        Me.pnlBalance.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.grpbxProject.SuspendLayout()
        Me.pnlprojectDescription.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlSupplementary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSupplementary.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlBillDates, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBillDates.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblhouseprojectDescription
        '
        Me.lblhouseprojectDescription.AutoSize = True
        Me.lblhouseprojectDescription.Location = New System.Drawing.Point(547, 13)
        Me.lblhouseprojectDescription.Name = "lblhouseprojectDescription"
        Me.lblhouseprojectDescription.Size = New System.Drawing.Size(27, 13)
        Me.lblhouseprojectDescription.TabIndex = 81
        Me.lblhouseprojectDescription.Text = "hbol"
        Me.lblhouseprojectDescription.Visible = False
        '
        'pnlUsingEstimate
        '
        Me.pnlUsingEstimate.BackColor = System.Drawing.Color.Transparent
        Me.pnlUsingEstimate.Controls.Add(Me.lblEstimateNo)
        Me.pnlUsingEstimate.Controls.Add(Me.lblUsingEstimate)
        Me.pnlUsingEstimate.ForeColor = System.Drawing.Color.Blue
        Me.pnlUsingEstimate.Location = New System.Drawing.Point(332, 11)
        Me.pnlUsingEstimate.Name = "pnlUsingEstimate"
        Me.pnlUsingEstimate.Size = New System.Drawing.Size(165, 24)
        Me.pnlUsingEstimate.TabIndex = 80
        Me.pnlUsingEstimate.Visible = False
        '
        'lblEstimateNo
        '
        Me.lblEstimateNo.AutoSize = True
        Me.lblEstimateNo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstimateNo.Location = New System.Drawing.Point(123, 3)
        Me.lblEstimateNo.Name = "lblEstimateNo"
        Me.lblEstimateNo.Size = New System.Drawing.Size(28, 13)
        Me.lblEstimateNo.TabIndex = 0
        Me.lblEstimateNo.Text = "nnn"
        '
        'lblUsingEstimate
        '
        Me.lblUsingEstimate.AutoSize = True
        Me.lblUsingEstimate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsingEstimate.Location = New System.Drawing.Point(3, 3)
        Me.lblUsingEstimate.Name = "lblUsingEstimate"
        Me.lblUsingEstimate.Size = New System.Drawing.Size(114, 13)
        Me.lblUsingEstimate.TabIndex = 0
        Me.lblUsingEstimate.Text = "Using Estimate No."
        Me.lblUsingEstimate.Visible = False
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
        Me.Panel1.Location = New System.Drawing.Point(12, 585)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(178, 37)
        Me.Panel1.TabIndex = 85
        Me.Panel1.Visible = False
        '
        'lblInvoiceID
        '
        Me.lblInvoiceID.AutoSize = True
        Me.lblInvoiceID.Location = New System.Drawing.Point(100, 96)
        Me.lblInvoiceID.Name = "lblInvoiceID"
        Me.lblInvoiceID.Size = New System.Drawing.Size(13, 13)
        Me.lblInvoiceID.TabIndex = 76
        Me.lblInvoiceID.Text = "0"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(41, 96)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 13)
        Me.Label16.TabIndex = 76
        Me.Label16.Text = "InvoiceID"
        '
        'lblTaxable
        '
        Me.lblTaxable.AutoSize = True
        Me.lblTaxable.Location = New System.Drawing.Point(146, 68)
        Me.lblTaxable.Name = "lblTaxable"
        Me.lblTaxable.Size = New System.Drawing.Size(13, 13)
        Me.lblTaxable.TabIndex = 75
        Me.lblTaxable.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(106, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 13)
        Me.Label5.TabIndex = 71
        Me.Label5.Text = "ClientId"
        '
        'lblChargeId
        '
        Me.lblChargeId.AutoSize = True
        Me.lblChargeId.Location = New System.Drawing.Point(146, 46)
        Me.lblChargeId.Name = "lblChargeId"
        Me.lblChargeId.Size = New System.Drawing.Size(13, 13)
        Me.lblChargeId.TabIndex = 75
        Me.lblChargeId.Text = "0"
        '
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.Location = New System.Drawing.Point(21, 57)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(65, 13)
        Me.lblId.TabIndex = 73
        Me.lblId.Text = "lblClientBillId"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(92, 68)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(45, 13)
        Me.Label18.TabIndex = 75
        Me.Label18.Text = "Taxable"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 70
        Me.Label3.Text = "ohseid"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(92, 46)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 13)
        Me.Label17.TabIndex = 75
        Me.Label17.Text = "chargeID"
        '
        'lblOceanhseId
        '
        Me.lblOceanhseId.AutoSize = True
        Me.lblOceanhseId.Location = New System.Drawing.Point(56, 22)
        Me.lblOceanhseId.Name = "lblOceanhseId"
        Me.lblOceanhseId.Size = New System.Drawing.Size(13, 13)
        Me.lblOceanhseId.TabIndex = 70
        Me.lblOceanhseId.Text = "0"
        '
        'lblClientId
        '
        Me.lblClientId.AutoSize = True
        Me.lblClientId.Location = New System.Drawing.Point(154, 22)
        Me.lblClientId.Name = "lblClientId"
        Me.lblClientId.Size = New System.Drawing.Size(13, 13)
        Me.lblClientId.TabIndex = 71
        Me.lblClientId.Text = "0"
        '
        'lnkEstimates
        '
        Me.lnkEstimates.AutoSize = True
        Me.lnkEstimates.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkEstimates.Location = New System.Drawing.Point(343, 18)
        Me.lnkEstimates.Name = "lnkEstimates"
        Me.lnkEstimates.Size = New System.Drawing.Size(87, 13)
        Me.lnkEstimates.TabIndex = 78
        Me.lnkEstimates.TabStop = True
        Me.lnkEstimates.Text = "Use Estimates"
        Me.lnkEstimates.Visible = False
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.btnTerm)
        Me.UiGroupBox1.Controls.Add(Me.pnlProjectExpenses)
        Me.UiGroupBox1.Controls.Add(Me.KryptonLabel3)
        Me.UiGroupBox1.Controls.Add(Me.cboTerms)
        Me.UiGroupBox1.Controls.Add(Me.KryptonPanel3)
        Me.UiGroupBox1.Controls.Add(Me.pnlApplyRates)
        Me.UiGroupBox1.Controls.Add(Me.lblhouseprojectDescription)
        Me.UiGroupBox1.Controls.Add(Me.lvResults)
        Me.UiGroupBox1.Controls.Add(Me.Label14)
        Me.UiGroupBox1.Controls.Add(Me.btnAdd)
        Me.UiGroupBox1.Controls.Add(Me.txtNotes)
        Me.UiGroupBox1.Controls.Add(Me.pnlCharges)
        Me.UiGroupBox1.Controls.Add(Me.btnDelete)
        Me.UiGroupBox1.Controls.Add(Me.pnlUsingEstimate)
        Me.UiGroupBox1.Controls.Add(Me.lnkEstimates)
        Me.UiGroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox1.Location = New System.Drawing.Point(8, 173)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(868, 273)
        Me.UiGroupBox1.TabIndex = 3
        Me.UiGroupBox1.Text = "Invoice Charges"
        '
        'btnTerm
        '
        Me.btnTerm.Location = New System.Drawing.Point(833, 173)
        Me.btnTerm.Name = "btnTerm"
        Me.btnTerm.Size = New System.Drawing.Size(31, 25)
        Me.btnTerm.TabIndex = 86
        Me.btnTerm.Values.Text = "+"
        Me.btnTerm.Visible = False
        '
        'pnlProjectExpenses
        '
        Me.pnlProjectExpenses.Controls.Add(Me.pnlUsingExpenses)
        Me.pnlProjectExpenses.Controls.Add(Me.pnlUseExpenses)
        Me.pnlProjectExpenses.Controls.Add(Me.lnkShowExpenses)
        Me.pnlProjectExpenses.Location = New System.Drawing.Point(7, 13)
        Me.pnlProjectExpenses.Name = "pnlProjectExpenses"
        Me.pnlProjectExpenses.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.pnlProjectExpenses.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlProjectExpenses.Size = New System.Drawing.Size(462, 33)
        Me.pnlProjectExpenses.TabIndex = 87
        Me.pnlProjectExpenses.Visible = False
        '
        'pnlUsingExpenses
        '
        Me.pnlUsingExpenses.BackColor = System.Drawing.Color.Transparent
        Me.pnlUsingExpenses.Controls.Add(Me.KryptonLabel8)
        Me.pnlUsingExpenses.Location = New System.Drawing.Point(120, 7)
        Me.pnlUsingExpenses.Name = "pnlUsingExpenses"
        Me.pnlUsingExpenses.Size = New System.Drawing.Size(241, 24)
        Me.pnlUsingExpenses.TabIndex = 3
        Me.pnlUsingExpenses.Visible = False
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(4, 3)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(236, 16)
        Me.KryptonLabel8.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel8.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.TabIndex = 0
        Me.KryptonLabel8.Values.Text = "Invoicing the unpaid expenses for this project"
        '
        'pnlUseExpenses
        '
        Me.pnlUseExpenses.BackColor = System.Drawing.Color.Transparent
        Me.pnlUseExpenses.Controls.Add(Me.KryptonLabel6)
        Me.pnlUseExpenses.Location = New System.Drawing.Point(6, 9)
        Me.pnlUseExpenses.Name = "pnlUseExpenses"
        Me.pnlUseExpenses.Size = New System.Drawing.Size(220, 17)
        Me.pnlUseExpenses.TabIndex = 2
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(3, -2)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(222, 16)
        Me.KryptonLabel6.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel6.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.TabIndex = 0
        Me.KryptonLabel6.Values.Text = "There are unpaid expenses for this project"
        '
        'lnkShowExpenses
        '
        Me.lnkShowExpenses.Location = New System.Drawing.Point(366, 6)
        Me.lnkShowExpenses.Name = "lnkShowExpenses"
        Me.lnkShowExpenses.Size = New System.Drawing.Size(91, 16)
        Me.lnkShowExpenses.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkShowExpenses.TabIndex = 1
        Me.lnkShowExpenses.Values.Text = "Show Expenses"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(702, 161)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(34, 14)
        Me.KryptonLabel3.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 85
        Me.KryptonLabel3.Values.Text = "Term:"
        Me.KryptonLabel3.Visible = False
        '
        'cboTerms
        '
        Me.cboTerms.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTerms.FormattingEnabled = True
        Me.cboTerms.Location = New System.Drawing.Point(702, 178)
        Me.cboTerms.Name = "cboTerms"
        Me.cboTerms.Size = New System.Drawing.Size(126, 21)
        Me.cboTerms.TabIndex = 84
        Me.cboTerms.Visible = False
        '
        'KryptonPanel3
        '
        Me.KryptonPanel3.Controls.Add(Me.nudNoOfPeriods)
        Me.KryptonPanel3.Controls.Add(Me.cboPeriods)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel4)
        Me.KryptonPanel3.Controls.Add(Me.chkbxRecurrentInvoice)
        Me.KryptonPanel3.Location = New System.Drawing.Point(523, 205)
        Me.KryptonPanel3.Name = "KryptonPanel3"
        Me.KryptonPanel3.Size = New System.Drawing.Size(182, 60)
        Me.KryptonPanel3.TabIndex = 74
        '
        'nudNoOfPeriods
        '
        Me.nudNoOfPeriods.Location = New System.Drawing.Point(43, 30)
        Me.nudNoOfPeriods.Name = "nudNoOfPeriods"
        Me.nudNoOfPeriods.Size = New System.Drawing.Size(47, 20)
        Me.nudNoOfPeriods.TabIndex = 8
        Me.nudNoOfPeriods.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'cboPeriods
        '
        Me.cboPeriods.DropBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ControlClient
        Me.cboPeriods.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPeriods.DropDownWidth = 113
        Me.cboPeriods.InputControlStyle = ComponentFactory.Krypton.Toolkit.InputControlStyle.Ribbon
        Me.cboPeriods.Items.AddRange(New Object() {"DAY", "MONTH", "YEAR"})
        Me.cboPeriods.Location = New System.Drawing.Point(95, 30)
        Me.cboPeriods.Name = "cboPeriods"
        Me.cboPeriods.Size = New System.Drawing.Size(86, 21)
        Me.cboPeriods.TabIndex = 6
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(3, 30)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(38, 19)
        Me.KryptonLabel4.TabIndex = 7
        Me.KryptonLabel4.Values.Text = "Every"
        '
        'chkbxRecurrentInvoice
        '
        Me.chkbxRecurrentInvoice.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxRecurrentInvoice.Location = New System.Drawing.Point(3, 2)
        Me.chkbxRecurrentInvoice.Name = "chkbxRecurrentInvoice"
        Me.chkbxRecurrentInvoice.Size = New System.Drawing.Size(113, 19)
        Me.chkbxRecurrentInvoice.TabIndex = 0
        Me.chkbxRecurrentInvoice.Text = "Recurrent Invoice"
        Me.chkbxRecurrentInvoice.Values.Text = "Recurrent Invoice"
        '
        'pnlApplyRates
        '
        Me.pnlApplyRates.Controls.Add(Me.cboCurrency)
        Me.pnlApplyRates.Controls.Add(Me.chkbxRates)
        Me.pnlApplyRates.Controls.Add(Me.Label21)
        Me.pnlApplyRates.Location = New System.Drawing.Point(616, 11)
        Me.pnlApplyRates.Name = "pnlApplyRates"
        Me.pnlApplyRates.Size = New System.Drawing.Size(234, 24)
        Me.pnlApplyRates.TabIndex = 73
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.Location = New System.Drawing.Point(149, 0)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(82, 21)
        Me.cboCurrency.TabIndex = 72
        '
        'chkbxRates
        '
        Me.chkbxRates.AutoSize = True
        Me.chkbxRates.Location = New System.Drawing.Point(3, 2)
        Me.chkbxRates.Name = "chkbxRates"
        Me.chkbxRates.Size = New System.Drawing.Size(83, 17)
        Me.chkbxRates.TabIndex = 72
        Me.chkbxRates.Text = "Apply Rates"
        Me.chkbxRates.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(86, 3)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 13)
        Me.Label21.TabIndex = 73
        Me.Label21.Text = "Currency:"
        '
        'lvResults
        '
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(4, 50)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(516, 219)
        Me.lvResults.TabIndex = 4
        Me.lvResults.UseCompatibleStateImageBehavior = False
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
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(709, 200)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 13)
        Me.Label14.TabIndex = 80
        Me.Label14.Text = "Invoice Notes:"
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Enabled = False
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.ImageIndex = 0
        Me.btnAdd.ImageList = Me.ImageList1
        Me.btnAdd.Location = New System.Drawing.Point(523, 168)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(70, 31)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Add.ico")
        Me.ImageList1.Images.SetKeyName(1, "Error.ico")
        Me.ImageList1.Images.SetKeyName(2, "Yes.ico")
        Me.ImageList1.Images.SetKeyName(3, "Interdit.ico")
        Me.ImageList1.Images.SetKeyName(4, "floppy.ico")
        Me.ImageList1.Images.SetKeyName(5, "save116.ico")
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(711, 216)
        Me.txtNotes.MaxLength = 500
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(150, 49)
        Me.txtNotes.TabIndex = 5
        '
        'pnlCharges
        '
        Me.pnlCharges.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCharges.Controls.Add(Me.pnlQty)
        Me.pnlCharges.Controls.Add(Me.chkbxChangeTax)
        Me.pnlCharges.Controls.Add(Me.Label22)
        Me.pnlCharges.Controls.Add(Me.lblQuantity)
        Me.pnlCharges.Controls.Add(Me.btnTaxTable)
        Me.pnlCharges.Controls.Add(Me.btnCharges)
        Me.pnlCharges.Controls.Add(Me.cboTaxTable)
        Me.pnlCharges.Controls.Add(Me.Label1)
        Me.pnlCharges.Controls.Add(Me.txtChargeRate)
        Me.pnlCharges.Controls.Add(Me.cboChargeDescription)
        Me.pnlCharges.Controls.Add(Me.txtQty)
        Me.pnlCharges.Controls.Add(Me.txtAmount)
        Me.pnlCharges.Controls.Add(Me.lblCurr1)
        Me.pnlCharges.Controls.Add(Me.Label7)
        Me.pnlCharges.Enabled = False
        Me.pnlCharges.Location = New System.Drawing.Point(525, 37)
        Me.pnlCharges.Name = "pnlCharges"
        Me.pnlCharges.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlCharges.Size = New System.Drawing.Size(336, 123)
        Me.pnlCharges.TabIndex = 1
        '
        'pnlQty
        '
        Me.pnlQty.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pnlQty.Controls.Add(Me.lblStock)
        Me.pnlQty.Controls.Add(Me.KryptonLabel9)
        Me.pnlQty.Location = New System.Drawing.Point(9, 70)
        Me.pnlQty.Name = "pnlQty"
        Me.pnlQty.Size = New System.Drawing.Size(116, 24)
        Me.pnlQty.TabIndex = 99
        Me.pnlQty.Visible = False
        '
        'lblStock
        '
        Me.lblStock.Location = New System.Drawing.Point(57, 2)
        Me.lblStock.Name = "lblStock"
        Me.lblStock.Size = New System.Drawing.Size(17, 16)
        Me.lblStock.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblStock.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStock.TabIndex = 9
        Me.lblStock.Values.Text = "0"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(6, 2)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(43, 16)
        Me.KryptonLabel9.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel9.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel9.TabIndex = 8
        Me.KryptonLabel9.Values.Text = "Stock:"
        '
        'chkbxChangeTax
        '
        Me.chkbxChangeTax.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxChangeTax.Location = New System.Drawing.Point(6, 48)
        Me.chkbxChangeTax.Name = "chkbxChangeTax"
        Me.chkbxChangeTax.Size = New System.Drawing.Size(83, 19)
        Me.chkbxChangeTax.TabIndex = 98
        Me.chkbxChangeTax.Text = "Change Tax"
        Me.chkbxChangeTax.Values.Text = "Change Tax"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(141, 78)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(33, 13)
        Me.Label22.TabIndex = 72
        Me.Label22.Text = "Rate:"
        '
        'lblQuantity
        '
        Me.lblQuantity.AutoSize = True
        Me.lblQuantity.BackColor = System.Drawing.Color.Transparent
        Me.lblQuantity.Location = New System.Drawing.Point(3, 103)
        Me.lblQuantity.Name = "lblQuantity"
        Me.lblQuantity.Size = New System.Drawing.Size(78, 13)
        Me.lblQuantity.TabIndex = 72
        Me.lblQuantity.Text = "Qty / Measure:"
        '
        'btnTaxTable
        '
        Me.btnTaxTable.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTaxTable.Location = New System.Drawing.Point(277, 45)
        Me.btnTaxTable.Name = "btnTaxTable"
        Me.btnTaxTable.Size = New System.Drawing.Size(52, 23)
        Me.btnTaxTable.TabIndex = 96
        Me.btnTaxTable.Values.Text = "+"
        '
        'btnCharges
        '
        Me.btnCharges.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCharges.Location = New System.Drawing.Point(263, 0)
        Me.btnCharges.Name = "btnCharges"
        Me.btnCharges.Size = New System.Drawing.Size(69, 23)
        Me.btnCharges.TabIndex = 2
        Me.btnCharges.Text = "+"
        Me.btnCharges.UseVisualStyleBackColor = True
        '
        'cboTaxTable
        '
        Me.cboTaxTable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTaxTable.FormattingEnabled = True
        Me.cboTaxTable.Items.AddRange(New Object() {"Income", "Expenditure", "Assets", "Liability", "Equity"})
        Me.cboTaxTable.Location = New System.Drawing.Point(99, 47)
        Me.cboTaxTable.Name = "cboTaxTable"
        Me.cboTaxTable.Size = New System.Drawing.Size(166, 21)
        Me.cboTaxTable.TabIndex = 94
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(4, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Charge Description:"
        '
        'txtChargeRate
        '
        Me.txtChargeRate.BackColor = System.Drawing.Color.White
        Me.txtChargeRate.Location = New System.Drawing.Point(182, 73)
        Me.txtChargeRate.Masked = MaskedTextBox.Mask.Money
        Me.txtChargeRate.MaxLength = 10
        Me.txtChargeRate.Name = "txtChargeRate"
        Me.txtChargeRate.Size = New System.Drawing.Size(112, 20)
        Me.txtChargeRate.TabIndex = 3
        '
        'cboChargeDescription
        '
        Me.cboChargeDescription.DisplayMember = "ChargeId"
        Me.cboChargeDescription.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboChargeDescription.FormattingEnabled = True
        Me.cboChargeDescription.Items.AddRange(New Object() {"Agency Fee", "Commission", "Custom Duty", "Facilitation Fee", "Storage", "Terminal Charges"})
        Me.cboChargeDescription.Location = New System.Drawing.Point(4, 23)
        Me.cboChargeDescription.Name = "cboChargeDescription"
        Me.cboChargeDescription.Size = New System.Drawing.Size(327, 21)
        Me.cboChargeDescription.Sorted = True
        Me.cboChargeDescription.TabIndex = 1
        Me.cboChargeDescription.ValueMember = "ChargeId"
        '
        'txtQty
        '
        Me.txtQty.Location = New System.Drawing.Point(86, 100)
        Me.txtQty.Masked = MaskedTextBox.Mask.Money
        Me.txtQty.MaxLength = 10
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(40, 20)
        Me.txtQty.TabIndex = 4
        Me.txtQty.Text = "1"
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(182, 98)
        Me.txtAmount.Masked = MaskedTextBox.Mask.Money
        Me.txtAmount.MaxLength = 10
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(112, 20)
        Me.txtAmount.TabIndex = 5
        '
        'lblCurr1
        '
        Me.lblCurr1.AutoSize = True
        Me.lblCurr1.BackColor = System.Drawing.Color.Transparent
        Me.lblCurr1.Location = New System.Drawing.Point(305, 101)
        Me.lblCurr1.Name = "lblCurr1"
        Me.lblCurr1.Size = New System.Drawing.Size(26, 13)
        Me.lblCurr1.TabIndex = 70
        Me.lblCurr1.Text = "Curr"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(135, 101)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 13)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Amount:"
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Enabled = False
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageIndex = 1
        Me.btnDelete.ImageList = Me.ImageList1
        Me.btnDelete.Location = New System.Drawing.Point(600, 168)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(86, 31)
        Me.btnDelete.TabIndex = 3
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(398, 479)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(61, 19)
        Me.KryptonLabel7.TabIndex = 97
        Me.KryptonLabel7.Values.Text = "Tax Table:"
        '
        'pnlBalance
        '
        Me.pnlBalance.Controls.Add(Me.lnkSetBalance)
        Me.pnlBalance.Controls.Add(Me.Label19)
        Me.pnlBalance.Controls.Add(Me.lblClientBalance)
        Me.pnlBalance.Location = New System.Drawing.Point(8, 474)
        Me.pnlBalance.Name = "pnlBalance"
        Me.pnlBalance.Size = New System.Drawing.Size(305, 24)
        Me.pnlBalance.TabIndex = 83
        Me.pnlBalance.Visible = False
        '
        'lnkSetBalance
        '
        Me.lnkSetBalance.Location = New System.Drawing.Point(234, 3)
        Me.lnkSetBalance.Name = "lnkSetBalance"
        Me.lnkSetBalance.Size = New System.Drawing.Size(69, 19)
        Me.lnkSetBalance.TabIndex = 77
        Me.lnkSetBalance.Values.Text = "Set Balance"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(5, 5)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(99, 15)
        Me.Label19.TabIndex = 75
        Me.Label19.Text = "Client's Balance:"
        '
        'lblClientBalance
        '
        Me.lblClientBalance.AutoSize = True
        Me.lblClientBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClientBalance.ForeColor = System.Drawing.Color.Red
        Me.lblClientBalance.Location = New System.Drawing.Point(108, 8)
        Me.lblClientBalance.Name = "lblClientBalance"
        Me.lblClientBalance.Size = New System.Drawing.Size(14, 13)
        Me.lblClientBalance.TabIndex = 76
        Me.lblClientBalance.Text = "0"
        '
        'btnFinalOK
        '
        Me.btnFinalOK.BackColor = System.Drawing.Color.Transparent
        Me.btnFinalOK.Enabled = False
        Me.btnFinalOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFinalOK.Image = CType(resources.GetObject("btnFinalOK.Image"), System.Drawing.Image)
        Me.btnFinalOK.ImageIndex = 5
        Me.btnFinalOK.ImageList = Me.ImageList1
        Me.btnFinalOK.Location = New System.Drawing.Point(623, 448)
        Me.btnFinalOK.Name = "btnFinalOK"
        Me.btnFinalOK.Size = New System.Drawing.Size(131, 31)
        Me.btnFinalOK.TabIndex = 4
        Me.btnFinalOK.Text = "&Save Invoice"
        Me.btnFinalOK.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.ImageIndex = 3
        Me.btnExit.ImageList = Me.ImageList1
        Me.btnExit.Location = New System.Drawing.Point(769, 448)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(108, 31)
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.grpbxProject)
        Me.pnlMain.Location = New System.Drawing.Point(8, 2)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(847, 117)
        Me.pnlMain.TabIndex = 0
        '
        'grpbxProject
        '
        Me.grpbxProject.Controls.Add(Me.lvProjects)
        Me.grpbxProject.Controls.Add(Me.lnkCreateInvoice)
        Me.grpbxProject.Controls.Add(Me.pnlprojectDescription)
        Me.grpbxProject.Controls.Add(Me.PictureBox1)
        Me.grpbxProject.Controls.Add(Me.pnlSupplementary)
        Me.grpbxProject.Location = New System.Drawing.Point(3, 3)
        Me.grpbxProject.Name = "grpbxProject"
        Me.grpbxProject.Size = New System.Drawing.Size(834, 108)
        Me.grpbxProject.TabIndex = 0
        Me.grpbxProject.TabStop = False
        Me.grpbxProject.Text = "Project Details"
        '
        'lvProjects
        '
        Me.lvProjects.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvProjects.BackColor = System.Drawing.Color.White
        Me.lvProjects.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9})
        Me.lvProjects.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvProjects.FullRowSelect = True
        Me.lvProjects.GridLines = True
        Me.lvProjects.HideSelection = False
        Me.lvProjects.Location = New System.Drawing.Point(383, 12)
        Me.lvProjects.MultiSelect = False
        Me.lvProjects.Name = "lvProjects"
        Me.lvProjects.Size = New System.Drawing.Size(444, 84)
        Me.lvProjects.TabIndex = 2
        Me.lvProjects.UseCompatibleStateImageBehavior = False
        Me.lvProjects.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Project Title"
        Me.ColumnHeader7.Width = 210
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Job Number"
        Me.ColumnHeader8.Width = 107
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Product"
        Me.ColumnHeader9.Width = 126
        '
        'lnkCreateInvoice
        '
        Me.lnkCreateInvoice.Location = New System.Drawing.Point(282, 79)
        Me.lnkCreateInvoice.Name = "lnkCreateInvoice"
        Me.lnkCreateInvoice.Size = New System.Drawing.Size(83, 19)
        Me.lnkCreateInvoice.TabIndex = 6
        Me.lnkCreateInvoice.Values.Text = "Create Invoice"
        Me.lnkCreateInvoice.Visible = False
        '
        'pnlprojectDescription
        '
        Me.pnlprojectDescription.Controls.Add(Me.KryptonLabel1)
        Me.pnlprojectDescription.Controls.Add(Me.cboCustomers)
        Me.pnlprojectDescription.Controls.Add(Me.lnkNewBL)
        Me.pnlprojectDescription.Location = New System.Drawing.Point(4, 19)
        Me.pnlprojectDescription.Name = "pnlprojectDescription"
        Me.pnlprojectDescription.Size = New System.Drawing.Size(373, 52)
        Me.pnlprojectDescription.TabIndex = 0
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(63, 19)
        Me.KryptonLabel1.TabIndex = 79
        Me.KryptonLabel1.Values.Text = "Customer:"
        '
        'cboCustomers
        '
        Me.cboCustomers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCustomers.FormattingEnabled = True
        Me.cboCustomers.Location = New System.Drawing.Point(3, 24)
        Me.cboCustomers.Name = "cboCustomers"
        Me.cboCustomers.Size = New System.Drawing.Size(367, 21)
        Me.cboCustomers.Sorted = True
        Me.cboCustomers.TabIndex = 0
        '
        'lnkNewBL
        '
        Me.lnkNewBL.AutoSize = True
        Me.lnkNewBL.Location = New System.Drawing.Point(277, 3)
        Me.lnkNewBL.Name = "lnkNewBL"
        Me.lnkNewBL.Size = New System.Drawing.Size(93, 13)
        Me.lnkNewBL.TabIndex = 93
        Me.lnkNewBL.TabStop = True
        Me.lnkNewBL.Text = "Enter New Project"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(355, 75)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 74
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'pnlSupplementary
        '
        Me.pnlSupplementary.Controls.Add(Me.chkbxSupplementary)
        Me.pnlSupplementary.Location = New System.Drawing.Point(4, 73)
        Me.pnlSupplementary.Name = "pnlSupplementary"
        Me.pnlSupplementary.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.pnlSupplementary.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ControlGroupBox
        Me.pnlSupplementary.Size = New System.Drawing.Size(156, 29)
        Me.pnlSupplementary.TabIndex = 75
        '
        'chkbxSupplementary
        '
        Me.chkbxSupplementary.AutoSize = True
        Me.chkbxSupplementary.BackColor = System.Drawing.Color.Transparent
        Me.chkbxSupplementary.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkbxSupplementary.Location = New System.Drawing.Point(3, 5)
        Me.chkbxSupplementary.Name = "chkbxSupplementary"
        Me.chkbxSupplementary.Size = New System.Drawing.Size(135, 18)
        Me.chkbxSupplementary.TabIndex = 0
        Me.chkbxSupplementary.Text = "Supplementary Invoice"
        Me.chkbxSupplementary.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(16, 125)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 13)
        Me.Label15.TabIndex = 78
        Me.Label15.Text = "Invoice Number:"
        '
        'txtInvoiceNumber
        '
        Me.txtInvoiceNumber.Location = New System.Drawing.Point(107, 125)
        Me.txtInvoiceNumber.MaxLength = 40
        Me.txtInvoiceNumber.Name = "txtInvoiceNumber"
        Me.txtInvoiceNumber.Size = New System.Drawing.Size(134, 20)
        Me.txtInvoiceNumber.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(18, 151)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Invoice Date:"
        '
        'dtpInvoiceDate
        '
        Me.dtpInvoiceDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpInvoiceDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpInvoiceDate.Location = New System.Drawing.Point(98, 151)
        Me.dtpInvoiceDate.Name = "dtpInvoiceDate"
        Me.dtpInvoiceDate.Size = New System.Drawing.Size(143, 20)
        Me.dtpInvoiceDate.TabIndex = 3
        '
        'txtProjectDesc
        '
        Me.txtProjectDesc.Location = New System.Drawing.Point(287, 583)
        Me.txtProjectDesc.Multiline = True
        Me.txtProjectDesc.Name = "txtProjectDesc"
        Me.txtProjectDesc.ReadOnly = True
        Me.txtProjectDesc.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtProjectDesc.Size = New System.Drawing.Size(181, 41)
        Me.txtProjectDesc.TabIndex = 81
        '
        'lblCustomerName
        '
        Me.lblCustomerName.AutoSize = False
        Me.lblCustomerName.Location = New System.Drawing.Point(500, 584)
        Me.lblCustomerName.Name = "lblCustomerName"
        Me.lblCustomerName.Size = New System.Drawing.Size(285, 25)
        Me.lblCustomerName.TabIndex = 80
        Me.lblCustomerName.Values.Text = "KryptonLabel1"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(600, 590)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(83, 13)
        Me.Label13.TabIndex = 75
        Me.Label13.Text = "Project Number:"
        '
        'btnProjectNoOK
        '
        Me.btnProjectNoOK.Location = New System.Drawing.Point(248, 147)
        Me.btnProjectNoOK.Name = "btnProjectNoOK"
        Me.btnProjectNoOK.Size = New System.Drawing.Size(32, 25)
        Me.btnProjectNoOK.TabIndex = 76
        Me.btnProjectNoOK.Text = "O&K"
        Me.btnProjectNoOK.UseVisualStyleBackColor = True
        Me.btnProjectNoOK.Visible = False
        '
        'txtProjectNo
        '
        Me.txtProjectNo.Location = New System.Drawing.Point(687, 587)
        Me.txtProjectNo.Name = "txtProjectNo"
        Me.txtProjectNo.Size = New System.Drawing.Size(156, 20)
        Me.txtProjectNo.TabIndex = 71
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'txtInvoiceamount
        '
        Me.txtInvoiceamount.BackColor = System.Drawing.Color.White
        Me.txtInvoiceamount.Location = New System.Drawing.Point(8, 448)
        Me.txtInvoiceamount.Name = "txtInvoiceamount"
        Me.txtInvoiceamount.ReadOnly = True
        Me.txtInvoiceamount.Size = New System.Drawing.Size(139, 20)
        Me.txtInvoiceamount.TabIndex = 89
        '
        'txtTotalInvoiceAmount
        '
        Me.txtTotalInvoiceAmount.BackColor = System.Drawing.Color.White
        Me.txtTotalInvoiceAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalInvoiceAmount.ForeColor = System.Drawing.Color.Black
        Me.txtTotalInvoiceAmount.Location = New System.Drawing.Point(418, 448)
        Me.txtTotalInvoiceAmount.Name = "txtTotalInvoiceAmount"
        Me.txtTotalInvoiceAmount.ReadOnly = True
        Me.txtTotalInvoiceAmount.Size = New System.Drawing.Size(124, 23)
        Me.txtTotalInvoiceAmount.TabIndex = 90
        Me.txtTotalInvoiceAmount.Text = "0"
        '
        'txtInvoiceTax
        '
        Me.txtInvoiceTax.BackColor = System.Drawing.Color.White
        Me.txtInvoiceTax.Location = New System.Drawing.Point(189, 448)
        Me.txtInvoiceTax.Name = "txtInvoiceTax"
        Me.txtInvoiceTax.ReadOnly = True
        Me.txtInvoiceTax.Size = New System.Drawing.Size(100, 20)
        Me.txtInvoiceTax.TabIndex = 91
        Me.txtInvoiceTax.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(156, 448)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(28, 13)
        Me.Label11.TabIndex = 88
        Me.Label11.Text = "Tax:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(36, 405)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(46, 13)
        Me.Label12.TabIndex = 86
        Me.Label12.Text = "Amount:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(304, 448)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(109, 17)
        Me.Label10.TabIndex = 87
        Me.Label10.Text = "Total Amount:"
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 500)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(875, 30)
        Me.KryptonHeader1.TabIndex = 92
        Me.KryptonHeader1.Values.Description = "Create a new customer invoice"
        Me.KryptonHeader1.Values.Heading = "Customer Invoice"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'pnlBillDates
        '
        Me.pnlBillDates.Controls.Add(Me.lblDueDate)
        Me.pnlBillDates.Controls.Add(Me.KryptonLabel5)
        Me.pnlBillDates.Controls.Add(Me.lblLastInvoiceDate)
        Me.pnlBillDates.Controls.Add(Me.KryptonLabel2)
        Me.pnlBillDates.Location = New System.Drawing.Point(312, 147)
        Me.pnlBillDates.Name = "pnlBillDates"
        Me.pnlBillDates.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.pnlBillDates.PanelBackStyle = CType(49, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlBillDates.Size = New System.Drawing.Size(546, 24)
        Me.pnlBillDates.TabIndex = 93
        Me.pnlBillDates.Visible = False
        '
        'lblDueDate
        '
        Me.lblDueDate.Location = New System.Drawing.Point(374, 3)
        Me.lblDueDate.Name = "lblDueDate"
        Me.lblDueDate.Size = New System.Drawing.Size(14, 16)
        Me.lblDueDate.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblDueDate.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDueDate.TabIndex = 0
        Me.lblDueDate.Values.Text = """"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(278, 3)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(90, 16)
        Me.KryptonLabel5.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 0
        Me.KryptonLabel5.Values.Text = "Next Due Date:"
        '
        'lblLastInvoiceDate
        '
        Me.lblLastInvoiceDate.Location = New System.Drawing.Point(133, 3)
        Me.lblLastInvoiceDate.Name = "lblLastInvoiceDate"
        Me.lblLastInvoiceDate.Size = New System.Drawing.Size(14, 16)
        Me.lblLastInvoiceDate.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblLastInvoiceDate.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLastInvoiceDate.TabIndex = 0
        Me.lblLastInvoiceDate.Values.Text = """"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(28, 3)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(99, 16)
        Me.KryptonLabel2.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 0
        Me.KryptonLabel2.Values.Text = "Last Billing Date:"
        '
        'lnkClientDeposits
        '
        Me.lnkClientDeposits.Location = New System.Drawing.Point(752, 125)
        Me.lnkClientDeposits.Name = "lnkClientDeposits"
        Me.lnkClientDeposits.Size = New System.Drawing.Size(116, 19)
        Me.lnkClientDeposits.TabIndex = 94
        Me.lnkClientDeposits.Values.Text = "View Client Deposits"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(508, 125)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 96
        Me.Label2.Text = "Payment Date:"
        '
        'dtpPayDate
        '
        Me.dtpPayDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpPayDate.Enabled = False
        Me.dtpPayDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPayDate.Location = New System.Drawing.Point(588, 125)
        Me.dtpPayDate.Name = "dtpPayDate"
        Me.dtpPayDate.Size = New System.Drawing.Size(143, 20)
        Me.dtpPayDate.TabIndex = 95
        '
        'UICommodityInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(875, 530)
        Me.ControlBox = False
        Me.Controls.Add(Me.KryptonLabel7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dtpPayDate)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lnkClientDeposits)
        Me.Controls.Add(Me.pnlBillDates)
        Me.Controls.Add(Me.lblCustomerName)
        Me.Controls.Add(Me.pnlBalance)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtInvoiceNumber)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.dtpInvoiceDate)
        Me.Controls.Add(Me.txtProjectDesc)
        Me.Controls.Add(Me.btnProjectNoOK)
        Me.Controls.Add(Me.txtProjectNo)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Controls.Add(Me.btnFinalOK)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.txtInvoiceamount)
        Me.Controls.Add(Me.txtTotalInvoiceAmount)
        Me.Controls.Add(Me.txtInvoiceTax)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.Name = "UICommodityInvoice"
        Me.ShowInTaskbar = False
        Me.Text = "New Client Invoice"
        Me.pnlUsingEstimate.ResumeLayout(False)
        Me.pnlUsingEstimate.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        CType(Me.pnlProjectExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlProjectExpenses.ResumeLayout(False)
        Me.pnlProjectExpenses.PerformLayout()
        Me.pnlUsingExpenses.ResumeLayout(False)
        Me.pnlUsingExpenses.PerformLayout()
        Me.pnlUseExpenses.ResumeLayout(False)
        Me.pnlUseExpenses.PerformLayout()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel3.ResumeLayout(False)
        Me.KryptonPanel3.PerformLayout()
        CType(Me.nudNoOfPeriods, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPeriods, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlApplyRates.ResumeLayout(False)
        Me.pnlApplyRates.PerformLayout()
        CType(Me.pnlCharges, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCharges.ResumeLayout(False)
        Me.pnlCharges.PerformLayout()
        Me.pnlQty.ResumeLayout(False)
        Me.pnlQty.PerformLayout()
        Me.pnlBalance.ResumeLayout(False)
        Me.pnlBalance.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.grpbxProject.ResumeLayout(False)
        Me.grpbxProject.PerformLayout()
        Me.pnlprojectDescription.ResumeLayout(False)
        Me.pnlprojectDescription.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlSupplementary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSupplementary.ResumeLayout(False)
        Me.pnlSupplementary.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlBillDates, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBillDates.ResumeLayout(False)
        Me.pnlBillDates.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
