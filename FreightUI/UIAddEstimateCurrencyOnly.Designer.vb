Partial Class UIAddEstimateCurrencyOnly
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIAddEstimateCurrencyOnly))
        Me.lblhousebilloflading = New System.Windows.Forms.Label()
        Me.chkbxWHT1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboTaxTable = New Stimulsoft.Controls.StiComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.pnlBillOfLading = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnContainerNo = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.txtContainerNumber = New System.Windows.Forms.TextBox()
        Me.txtMasterBillofLading = New System.Windows.Forms.TextBox()
        Me.KryptonRadioButton1 = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.btnShipment = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.rbETA = New System.Windows.Forms.RadioButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.rbBL = New System.Windows.Forms.RadioButton()
        Me.cboHseBL = New Stimulsoft.Controls.StiComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlETA = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.dtpETA = New System.Windows.Forms.DateTimePicker()
        Me.lnkNewBL = New System.Windows.Forms.LinkLabel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.lnkConvertor = New System.Windows.Forms.LinkLabel()
        Me.txtEstimateNumber = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.dtpEstimateDate = New System.Windows.Forms.DateTimePicker()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblQuantity = New System.Windows.Forms.Label()
        Me.btnCharges = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtChargeRate = New MaskedTextBox.MaskedTextBox()
        Me.cboChargeDescription = New Stimulsoft.Controls.StiComboBox()
        Me.txtQty = New MaskedTextBox.MaskedTextBox()
        Me.txtEstimateamount = New System.Windows.Forms.TextBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.txtTotalEstimateAmount = New System.Windows.Forms.TextBox()
        Me.txtEstimateTax = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.dtpValidityDate = New System.Windows.Forms.DateTimePicker()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lblTaxable = New System.Windows.Forms.Label()
        Me.btnExit = New Stimulsoft.Controls.StiButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblInvoiceID = New System.Windows.Forms.Label()
        Me.lblChargeId = New System.Windows.Forms.Label()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmuDetailsMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MoveUoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveDownToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.pnlCharges = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtAmount = New MaskedTextBox.MaskedTextBox()
        Me.lblCurr1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnDelete = New Stimulsoft.Controls.StiButton()
        Me.pnlApplyRates = New System.Windows.Forms.Panel()
        Me.btnCurRate = New System.Windows.Forms.Button()
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.chkbxRates = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblId = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblOceanhseId = New System.Windows.Forms.Label()
        Me.lblClientId = New System.Windows.Forms.Label()
        Me.btnFinalOK = New Stimulsoft.Controls.StiButton()
        Me.btnNewCustomers = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnEstimateJobs = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.txtContactPerson = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lvClearingBilling = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn59 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn60 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn64 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn4 = New BrightIdeasSoftware.OLVColumn()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboClient = New Stimulsoft.Controls.StiComboBox()
        Me.txtLevy = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.chkbxAddBankCharges = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.lnkBankChargeRate = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lvPortCallDischarge = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn2 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn3 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn1 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn5 = New BrightIdeasSoftware.OLVColumn()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtFreightBuying = New MaskedTextBox.MaskedTextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtFreightSelling = New MaskedTextBox.MaskedTextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txtAgentProfitShare = New MaskedTextBox.MaskedTextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lblFreightMargin = New System.Windows.Forms.Label()
        Me.GroupBox2.SuspendLayout()
        Me.pnlBillOfLading.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlETA.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        Me.cmuDetailsMenu.SuspendLayout()
        CType(Me.pnlCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCharges.SuspendLayout()
        Me.pnlApplyRates.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.lvClearingBilling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvPortCallDischarge, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblhousebilloflading
        '
        Me.lblhousebilloflading.AutoSize = True
        Me.lblhousebilloflading.Location = New System.Drawing.Point(531, 15)
        Me.lblhousebilloflading.Name = "lblhousebilloflading"
        Me.lblhousebilloflading.Size = New System.Drawing.Size(27, 13)
        Me.lblhousebilloflading.TabIndex = 81
        Me.lblhousebilloflading.Text = "hbol"
        Me.lblhousebilloflading.Visible = False
        '
        'chkbxWHT1
        '
        Me.chkbxWHT1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxWHT1.Location = New System.Drawing.Point(378, 132)
        Me.chkbxWHT1.Name = "chkbxWHT1"
        Me.chkbxWHT1.Size = New System.Drawing.Size(106, 20)
        Me.chkbxWHT1.TabIndex = 100
        Me.chkbxWHT1.Text = "Witholding Tax"
        Me.chkbxWHT1.Values.Text = "Witholding Tax"
        Me.chkbxWHT1.Visible = False
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(255, 105)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(64, 20)
        Me.KryptonLabel7.TabIndex = 99
        Me.KryptonLabel7.Values.Text = "Tax Table:"
        '
        'cboTaxTable
        '
        Me.cboTaxTable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTaxTable.FormattingEnabled = True
        Me.cboTaxTable.Location = New System.Drawing.Point(321, 105)
        Me.cboTaxTable.Name = "cboTaxTable"
        Me.cboTaxTable.Size = New System.Drawing.Size(163, 21)
        Me.cboTaxTable.TabIndex = 98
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
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.pnlETA)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(352, 133)
        Me.GroupBox2.TabIndex = 73
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ocean Master Details"
        '
        'pnlBillOfLading
        '
        Me.pnlBillOfLading.Controls.Add(Me.Label4)
        Me.pnlBillOfLading.Controls.Add(Me.Label13)
        Me.pnlBillOfLading.Controls.Add(Me.btnContainerNo)
        Me.pnlBillOfLading.Controls.Add(Me.btnOK)
        Me.pnlBillOfLading.Controls.Add(Me.txtContainerNumber)
        Me.pnlBillOfLading.Controls.Add(Me.txtMasterBillofLading)
        Me.pnlBillOfLading.Location = New System.Drawing.Point(19, 32)
        Me.pnlBillOfLading.Name = "pnlBillOfLading"
        Me.pnlBillOfLading.Size = New System.Drawing.Size(306, 52)
        Me.pnlBillOfLading.TabIndex = 73
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(38, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 13)
        Me.Label4.TabIndex = 75
        Me.Label4.Text = "Container No:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(4, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(105, 13)
        Me.Label13.TabIndex = 75
        Me.Label13.Text = "Ocean Bill of Lading:"
        '
        'btnContainerNo
        '
        Me.btnContainerNo.Location = New System.Drawing.Point(274, 27)
        Me.btnContainerNo.Name = "btnContainerNo"
        Me.btnContainerNo.Size = New System.Drawing.Size(32, 25)
        Me.btnContainerNo.TabIndex = 76
        Me.btnContainerNo.Text = "O&K"
        Me.btnContainerNo.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(274, 1)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(32, 25)
        Me.btnOK.TabIndex = 76
        Me.btnOK.Text = "O&K"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'txtContainerNumber
        '
        Me.txtContainerNumber.Location = New System.Drawing.Point(115, 28)
        Me.txtContainerNumber.Name = "txtContainerNumber"
        Me.txtContainerNumber.Size = New System.Drawing.Size(156, 20)
        Me.txtContainerNumber.TabIndex = 71
        '
        'txtMasterBillofLading
        '
        Me.txtMasterBillofLading.Location = New System.Drawing.Point(115, 2)
        Me.txtMasterBillofLading.Name = "txtMasterBillofLading"
        Me.txtMasterBillofLading.Size = New System.Drawing.Size(156, 20)
        Me.txtMasterBillofLading.TabIndex = 71
        '
        'KryptonRadioButton1
        '
        Me.KryptonRadioButton1.Location = New System.Drawing.Point(350, 61)
        Me.KryptonRadioButton1.Name = "KryptonRadioButton1"
        Me.KryptonRadioButton1.Size = New System.Drawing.Size(101, 20)
        Me.KryptonRadioButton1.TabIndex = 78
        Me.KryptonRadioButton1.Values.Text = "Non Shipment"
        Me.KryptonRadioButton1.Visible = False
        '
        'btnShipment
        '
        Me.btnShipment.Location = New System.Drawing.Point(350, 19)
        Me.btnShipment.Name = "btnShipment"
        Me.btnShipment.Size = New System.Drawing.Size(75, 20)
        Me.btnShipment.TabIndex = 78
        Me.btnShipment.Values.Text = "Shipment"
        Me.btnShipment.Visible = False
        '
        'dtpTo
        '
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpTo.Location = New System.Drawing.Point(259, 9)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(62, 20)
        Me.dtpTo.TabIndex = 72
        Me.dtpTo.Visible = False
        '
        'dtpFrom
        '
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFrom.Location = New System.Drawing.Point(205, 9)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(48, 20)
        Me.dtpFrom.TabIndex = 71
        Me.dtpFrom.Visible = False
        '
        'rbETA
        '
        Me.rbETA.AutoSize = True
        Me.rbETA.Location = New System.Drawing.Point(157, 12)
        Me.rbETA.Name = "rbETA"
        Me.rbETA.Size = New System.Drawing.Size(46, 17)
        Me.rbETA.TabIndex = 77
        Me.rbETA.TabStop = True
        Me.rbETA.Text = "ETA"
        Me.rbETA.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(293, 105)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 74
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'rbBL
        '
        Me.rbBL.AutoSize = True
        Me.rbBL.Checked = True
        Me.rbBL.Location = New System.Drawing.Point(23, 13)
        Me.rbBL.Name = "rbBL"
        Me.rbBL.Size = New System.Drawing.Size(120, 17)
        Me.rbBL.TabIndex = 76
        Me.rbBL.TabStop = True
        Me.rbBL.Text = "Ocean Bill of Lading"
        Me.rbBL.UseVisualStyleBackColor = True
        '
        'cboHseBL
        '
        Me.cboHseBL.FormattingEnabled = True
        Me.cboHseBL.Location = New System.Drawing.Point(19, 107)
        Me.cboHseBL.Name = "cboHseBL"
        Me.cboHseBL.Size = New System.Drawing.Size(259, 21)
        Me.cboHseBL.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(193, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Enter/Select House Bill of Lading:"
        '
        'pnlETA
        '
        Me.pnlETA.Controls.Add(Me.Label20)
        Me.pnlETA.Controls.Add(Me.cboDate)
        Me.pnlETA.Controls.Add(Me.Label8)
        Me.pnlETA.Controls.Add(Me.dtpETA)
        Me.pnlETA.Location = New System.Drawing.Point(27, 31)
        Me.pnlETA.Name = "pnlETA"
        Me.pnlETA.Size = New System.Drawing.Size(314, 53)
        Me.pnlETA.TabIndex = 75
        Me.pnlETA.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(99, 27)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(43, 15)
        Me.Label20.TabIndex = 70
        Me.Label20.Text = "Dates:"
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date"})
        Me.cboDate.Location = New System.Drawing.Point(148, 27)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(163, 21)
        Me.cboDate.TabIndex = 69
        '
        'Label8
        '
        Me.Label8.AutoSize = True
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
        'lnkNewBL
        '
        Me.lnkNewBL.AutoSize = True
        Me.lnkNewBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkNewBL.Location = New System.Drawing.Point(217, 9)
        Me.lnkNewBL.Name = "lnkNewBL"
        Me.lnkNewBL.Size = New System.Drawing.Size(165, 16)
        Me.lnkNewBL.TabIndex = 108
        Me.lnkNewBL.TabStop = True
        Me.lnkNewBL.Text = "Enter New BL / Job Details"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(739, 205)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(38, 13)
        Me.Label14.TabIndex = 80
        Me.Label14.Text = "Notes:"
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(783, 205)
        Me.txtNotes.MaxLength = 400
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(233, 34)
        Me.txtNotes.TabIndex = 79
        '
        'lnkConvertor
        '
        Me.lnkConvertor.AutoSize = True
        Me.lnkConvertor.BackColor = System.Drawing.Color.Transparent
        Me.lnkConvertor.Location = New System.Drawing.Point(940, 588)
        Me.lnkConvertor.Name = "lnkConvertor"
        Me.lnkConvertor.Size = New System.Drawing.Size(88, 13)
        Me.lnkConvertor.TabIndex = 73
        Me.lnkConvertor.TabStop = True
        Me.lnkConvertor.Text = "Money Convertor"
        Me.lnkConvertor.Visible = False
        '
        'txtEstimateNumber
        '
        Me.txtEstimateNumber.Location = New System.Drawing.Point(472, 280)
        Me.txtEstimateNumber.MaxLength = 40
        Me.txtEstimateNumber.Name = "txtEstimateNumber"
        Me.txtEstimateNumber.Size = New System.Drawing.Size(100, 20)
        Me.txtEstimateNumber.TabIndex = 79
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(14, 86)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(70, 13)
        Me.Label22.TabIndex = 72
        Me.Label22.Text = "Charge Rate:"
        '
        'dtpEstimateDate
        '
        Me.dtpEstimateDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpEstimateDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEstimateDate.Location = New System.Drawing.Point(17, 160)
        Me.dtpEstimateDate.Name = "dtpEstimateDate"
        Me.dtpEstimateDate.Size = New System.Drawing.Size(137, 20)
        Me.dtpEstimateDate.TabIndex = 78
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(469, 263)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(90, 13)
        Me.Label15.TabIndex = 78
        Me.Label15.Text = "Estimate Number:"
        '
        'lblQuantity
        '
        Me.lblQuantity.AutoSize = True
        Me.lblQuantity.BackColor = System.Drawing.Color.Transparent
        Me.lblQuantity.Location = New System.Drawing.Point(254, 85)
        Me.lblQuantity.Name = "lblQuantity"
        Me.lblQuantity.Size = New System.Drawing.Size(63, 13)
        Me.lblQuantity.TabIndex = 72
        Me.lblQuantity.Text = "Qty / Mov't:"
        '
        'btnCharges
        '
        Me.btnCharges.Location = New System.Drawing.Point(455, 3)
        Me.btnCharges.Name = "btnCharges"
        Me.btnCharges.Size = New System.Drawing.Size(23, 23)
        Me.btnCharges.TabIndex = 71
        Me.btnCharges.Text = "+"
        Me.btnCharges.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(6, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Charge Description:"
        '
        'txtChargeRate
        '
        Me.txtChargeRate.BackColor = System.Drawing.Color.White
        Me.txtChargeRate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtChargeRate.Location = New System.Drawing.Point(91, 83)
        Me.txtChargeRate.Masked = MaskedTextBox.Mask.NumericOnly
        Me.txtChargeRate.MaxLength = 10
        Me.txtChargeRate.Name = "txtChargeRate"
        Me.txtChargeRate.Size = New System.Drawing.Size(115, 20)
        Me.txtChargeRate.TabIndex = 4
        '
        'cboChargeDescription
        '
        Me.cboChargeDescription.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboChargeDescription.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboChargeDescription.DisplayMember = "ChargeId"
        Me.cboChargeDescription.FormattingEnabled = True
        Me.cboChargeDescription.Location = New System.Drawing.Point(6, 31)
        Me.cboChargeDescription.Name = "cboChargeDescription"
        Me.cboChargeDescription.Size = New System.Drawing.Size(472, 21)
        Me.cboChargeDescription.Sorted = True
        Me.cboChargeDescription.TabIndex = 3
        Me.cboChargeDescription.ValueMember = "ChargeId"
        '
        'txtQty
        '
        Me.txtQty.Location = New System.Drawing.Point(321, 82)
        Me.txtQty.Masked = MaskedTextBox.Mask.NumericOnly
        Me.txtQty.MaxLength = 10
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(67, 20)
        Me.txtQty.TabIndex = 4
        Me.txtQty.Text = "1"
        '
        'txtEstimateamount
        '
        Me.txtEstimateamount.BackColor = System.Drawing.Color.White
        Me.txtEstimateamount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEstimateamount.Location = New System.Drawing.Point(53, 555)
        Me.txtEstimateamount.Name = "txtEstimateamount"
        Me.txtEstimateamount.ReadOnly = True
        Me.txtEstimateamount.Size = New System.Drawing.Size(100, 20)
        Me.txtEstimateamount.TabIndex = 104
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'txtTotalEstimateAmount
        '
        Me.txtTotalEstimateAmount.BackColor = System.Drawing.Color.White
        Me.txtTotalEstimateAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalEstimateAmount.Location = New System.Drawing.Point(473, 555)
        Me.txtTotalEstimateAmount.Name = "txtTotalEstimateAmount"
        Me.txtTotalEstimateAmount.ReadOnly = True
        Me.txtTotalEstimateAmount.Size = New System.Drawing.Size(86, 20)
        Me.txtTotalEstimateAmount.TabIndex = 105
        Me.txtTotalEstimateAmount.Text = "0"
        '
        'txtEstimateTax
        '
        Me.txtEstimateTax.BackColor = System.Drawing.Color.White
        Me.txtEstimateTax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEstimateTax.Location = New System.Drawing.Point(310, 555)
        Me.txtEstimateTax.Name = "txtEstimateTax"
        Me.txtEstimateTax.ReadOnly = True
        Me.txtEstimateTax.Size = New System.Drawing.Size(75, 20)
        Me.txtEstimateTax.TabIndex = 106
        Me.txtEstimateTax.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(279, 555)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 13)
        Me.Label11.TabIndex = 103
        Me.Label11.Text = "Tax:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(3, 555)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(53, 13)
        Me.Label12.TabIndex = 101
        Me.Label12.Text = "Amount:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(388, 555)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(86, 13)
        Me.Label10.TabIndex = 102
        Me.Label10.Text = "Total Amount:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(14, 143)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Estimate Date:"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.dtpValidityDate)
        Me.pnlMain.Controls.Add(Me.Label28)
        Me.pnlMain.Controls.Add(Me.dtpEstimateDate)
        Me.pnlMain.Controls.Add(Me.GroupBox2)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Location = New System.Drawing.Point(1, 35)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(381, 188)
        Me.pnlMain.TabIndex = 96
        '
        'dtpValidityDate
        '
        Me.dtpValidityDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpValidityDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpValidityDate.Location = New System.Drawing.Point(175, 160)
        Me.dtpValidityDate.Name = "dtpValidityDate"
        Me.dtpValidityDate.Size = New System.Drawing.Size(137, 20)
        Me.dtpValidityDate.TabIndex = 80
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(172, 143)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(69, 13)
        Me.Label28.TabIndex = 79
        Me.Label28.Text = "Validity Date:"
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
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.ImageIndex = 3
        Me.btnExit.ImageList = Me.ImageList1
        Me.btnExit.Location = New System.Drawing.Point(829, 555)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(180, 31)
        Me.btnExit.TabIndex = 98
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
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
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(41, 96)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 13)
        Me.Label16.TabIndex = 76
        Me.Label16.Text = "InvoiceID"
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
        'lblInvoiceID
        '
        Me.lblInvoiceID.AutoSize = True
        Me.lblInvoiceID.Location = New System.Drawing.Point(100, 96)
        Me.lblInvoiceID.Name = "lblInvoiceID"
        Me.lblInvoiceID.Size = New System.Drawing.Size(13, 13)
        Me.lblInvoiceID.TabIndex = 76
        Me.lblInvoiceID.Text = "0"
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
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.Label14)
        Me.UiGroupBox1.Controls.Add(Me.lblhousebilloflading)
        Me.UiGroupBox1.Controls.Add(Me.txtNotes)
        Me.UiGroupBox1.Controls.Add(Me.lvResults)
        Me.UiGroupBox1.Controls.Add(Me.btnAdd)
        Me.UiGroupBox1.Controls.Add(Me.pnlCharges)
        Me.UiGroupBox1.Controls.Add(Me.btnDelete)
        Me.UiGroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox1.Location = New System.Drawing.Point(-7, 305)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(1019, 244)
        Me.UiGroupBox1.TabIndex = 99
        Me.UiGroupBox1.Text = "Invoice Details"
        '
        'lvResults
        '
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader2, Me.ColumnHeader7, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvResults.ContextMenuStrip = Me.cmuDetailsMenu
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(10, 15)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(516, 216)
        Me.lvResults.TabIndex = 71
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
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Levy"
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
        Me.cmuDetailsMenu.Font = New System.Drawing.Font("Segoe UI", 9.0!)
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
        Me.btnAdd.Enabled = False
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.ImageIndex = 0
        Me.btnAdd.ImageList = Me.ImageList1
        Me.btnAdd.Location = New System.Drawing.Point(527, 205)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(86, 31)
        Me.btnAdd.TabIndex = 73
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'pnlCharges
        '
        Me.pnlCharges.Controls.Add(Me.txtDescription)
        Me.pnlCharges.Controls.Add(Me.Label19)
        Me.pnlCharges.Controls.Add(Me.chkbxWHT1)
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
        Me.pnlCharges.Enabled = False
        Me.pnlCharges.Location = New System.Drawing.Point(529, 45)
        Me.pnlCharges.Name = "pnlCharges"
        Me.pnlCharges.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.pnlCharges.Size = New System.Drawing.Size(487, 154)
        Me.pnlCharges.TabIndex = 72
        '
        'txtDescription
        '
        Me.txtDescription.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDescription.Location = New System.Drawing.Point(6, 57)
        Me.txtDescription.MaxLength = 249
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(472, 20)
        Me.txtDescription.TabIndex = 102
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Red
        Me.Label19.Location = New System.Drawing.Point(5, 110)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(249, 13)
        Me.Label19.TabIndex = 101
        Me.Label19.Text = "Please make sure exchange rate is correct"
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(73, 130)
        Me.txtAmount.Masked = MaskedTextBox.Mask.NumericOnly
        Me.txtAmount.MaxLength = 10
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(133, 20)
        Me.txtAmount.TabIndex = 4
        '
        'lblCurr1
        '
        Me.lblCurr1.AutoSize = True
        Me.lblCurr1.BackColor = System.Drawing.Color.Transparent
        Me.lblCurr1.Location = New System.Drawing.Point(222, 134)
        Me.lblCurr1.Name = "lblCurr1"
        Me.lblCurr1.Size = New System.Drawing.Size(26, 13)
        Me.lblCurr1.TabIndex = 70
        Me.lblCurr1.Text = "Curr"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(16, 134)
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
        Me.btnDelete.Location = New System.Drawing.Point(619, 205)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(86, 31)
        Me.btnDelete.TabIndex = 74
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'pnlApplyRates
        '
        Me.pnlApplyRates.Controls.Add(Me.btnCurRate)
        Me.pnlApplyRates.Controls.Add(Me.cboCurrency)
        Me.pnlApplyRates.Controls.Add(Me.chkbxRates)
        Me.pnlApplyRates.Controls.Add(Me.Label21)
        Me.pnlApplyRates.Location = New System.Drawing.Point(6, 272)
        Me.pnlApplyRates.Name = "pnlApplyRates"
        Me.pnlApplyRates.Size = New System.Drawing.Size(457, 30)
        Me.pnlApplyRates.TabIndex = 73
        '
        'btnCurRate
        '
        Me.btnCurRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCurRate.ForeColor = System.Drawing.Color.Red
        Me.btnCurRate.Location = New System.Drawing.Point(341, 2)
        Me.btnCurRate.Name = "btnCurRate"
        Me.btnCurRate.Size = New System.Drawing.Size(88, 23)
        Me.btnCurRate.TabIndex = 74
        Me.btnCurRate.Text = "Change Rate"
        Me.btnCurRate.UseVisualStyleBackColor = True
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboCurrency.ForeColor = System.Drawing.Color.Red
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.Location = New System.Drawing.Point(248, 3)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(82, 22)
        Me.cboCurrency.TabIndex = 72
        '
        'chkbxRates
        '
        Me.chkbxRates.AutoSize = True
        Me.chkbxRates.Checked = True
        Me.chkbxRates.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbxRates.Location = New System.Drawing.Point(12, 8)
        Me.chkbxRates.Name = "chkbxRates"
        Me.chkbxRates.Size = New System.Drawing.Size(105, 17)
        Me.chkbxRates.TabIndex = 72
        Me.chkbxRates.Text = "Apply Cur. Rates"
        Me.chkbxRates.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Red
        Me.Label21.Location = New System.Drawing.Point(123, 6)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(120, 15)
        Me.Label21.TabIndex = 73
        Me.Label21.Text = "Change Currency:"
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
        Me.Panel1.Location = New System.Drawing.Point(-3, 599)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(178, 29)
        Me.Panel1.TabIndex = 100
        Me.Panel1.Visible = False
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
        'btnFinalOK
        '
        Me.btnFinalOK.BackColor = System.Drawing.Color.Transparent
        Me.btnFinalOK.Enabled = False
        Me.btnFinalOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFinalOK.Image = CType(resources.GetObject("btnFinalOK.Image"), System.Drawing.Image)
        Me.btnFinalOK.ImageIndex = 5
        Me.btnFinalOK.ImageList = Me.ImageList1
        Me.btnFinalOK.Location = New System.Drawing.Point(613, 555)
        Me.btnFinalOK.Name = "btnFinalOK"
        Me.btnFinalOK.Size = New System.Drawing.Size(163, 31)
        Me.btnFinalOK.TabIndex = 97
        Me.btnFinalOK.Text = "&Save Quotation"
        Me.btnFinalOK.UseVisualStyleBackColor = True
        '
        'btnNewCustomers
        '
        Me.btnNewCustomers.Location = New System.Drawing.Point(391, 11)
        Me.btnNewCustomers.Name = "btnNewCustomers"
        Me.btnNewCustomers.Size = New System.Drawing.Size(87, 35)
        Me.btnNewCustomers.TabIndex = 110
        Me.btnNewCustomers.Values.Text = "Recent Jobs"
        '
        'btnEstimateJobs
        '
        Me.btnEstimateJobs.Location = New System.Drawing.Point(843, 11)
        Me.btnEstimateJobs.Name = "btnEstimateJobs"
        Me.btnEstimateJobs.Size = New System.Drawing.Size(145, 35)
        Me.btnEstimateJobs.TabIndex = 111
        Me.btnEstimateJobs.Values.Text = "Estimate Jobs"
        '
        'txtContactPerson
        '
        Me.txtContactPerson.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtContactPerson.Location = New System.Drawing.Point(6, 247)
        Me.txtContactPerson.MaxLength = 249
        Me.txtContactPerson.Name = "txtContactPerson"
        Me.txtContactPerson.Size = New System.Drawing.Size(338, 20)
        Me.txtContactPerson.TabIndex = 112
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(3, 227)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(83, 13)
        Me.Label23.TabIndex = 113
        Me.Label23.Text = "Contact Person:"
        '
        'lvClearingBilling
        '
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn59)
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn60)
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn64)
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn4)
        Me.lvClearingBilling.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvClearingBilling.CellEditUseWholeCell = False
        Me.lvClearingBilling.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn59, Me.OlvColumn60, Me.OlvColumn64, Me.OlvColumn4})
        Me.lvClearingBilling.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvClearingBilling.FullRowSelect = True
        Me.lvClearingBilling.GridLines = True
        Me.lvClearingBilling.HideSelection = False
        Me.lvClearingBilling.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvClearingBilling.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvClearingBilling.Location = New System.Drawing.Point(391, 54)
        Me.lvClearingBilling.Name = "lvClearingBilling"
        Me.lvClearingBilling.ShowGroups = False
        Me.lvClearingBilling.Size = New System.Drawing.Size(625, 115)
        Me.lvClearingBilling.TabIndex = 136
        Me.lvClearingBilling.UseCompatibleStateImageBehavior = False
        Me.lvClearingBilling.View = System.Windows.Forms.View.Details
        '
        'OlvColumn59
        '
        Me.OlvColumn59.AspectName = "norrarix.consignee.name"
        Me.OlvColumn59.IsEditable = False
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
        Me.OlvColumn64.IsEditable = False
        Me.OlvColumn64.Text = "JOB TYPE"
        Me.OlvColumn64.Width = 99
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "norrarix.oceanmaster.ContainerMix"
        Me.OlvColumn4.IsEditable = False
        Me.OlvColumn4.Text = "Containers"
        Me.OlvColumn4.Width = 125
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(484, 2)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel6.TabIndex = 139
        Me.KryptonLabel6.Values.Text = "Select Client"
        '
        'cboClient
        '
        Me.cboClient.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboClient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(485, 25)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(298, 21)
        Me.cboClient.TabIndex = 138
        '
        'txtLevy
        '
        Me.txtLevy.BackColor = System.Drawing.Color.White
        Me.txtLevy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLevy.Location = New System.Drawing.Point(194, 555)
        Me.txtLevy.Name = "txtLevy"
        Me.txtLevy.ReadOnly = True
        Me.txtLevy.Size = New System.Drawing.Size(75, 20)
        Me.txtLevy.TabIndex = 141
        Me.txtLevy.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(157, 555)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 13)
        Me.Label9.TabIndex = 140
        Me.Label9.Text = "Levy:"
        '
        'chkbxAddBankCharges
        '
        Me.chkbxAddBankCharges.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxAddBankCharges.Location = New System.Drawing.Point(384, 581)
        Me.chkbxAddBankCharges.Name = "chkbxAddBankCharges"
        Me.chkbxAddBankCharges.Size = New System.Drawing.Size(180, 20)
        Me.chkbxAddBankCharges.TabIndex = 142
        Me.chkbxAddBankCharges.Text = "Add Bank Charges to Invoice"
        Me.chkbxAddBankCharges.Values.Text = "Add Bank Charges to Invoice"
        '
        'lnkBankChargeRate
        '
        Me.lnkBankChargeRate.Location = New System.Drawing.Point(568, 581)
        Me.lnkBankChargeRate.Name = "lnkBankChargeRate"
        Me.lnkBankChargeRate.Size = New System.Drawing.Size(27, 20)
        Me.lnkBankChargeRate.TabIndex = 143
        Me.lnkBankChargeRate.Values.Text = "0%"
        '
        'lvPortCallDischarge
        '
        Me.lvPortCallDischarge.AllColumns.Add(Me.OlvColumn2)
        Me.lvPortCallDischarge.AllColumns.Add(Me.OlvColumn3)
        Me.lvPortCallDischarge.AllColumns.Add(Me.OlvColumn1)
        Me.lvPortCallDischarge.AllColumns.Add(Me.OlvColumn5)
        Me.lvPortCallDischarge.CellEditUseWholeCell = False
        Me.lvPortCallDischarge.CheckBoxes = True
        Me.lvPortCallDischarge.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn2, Me.OlvColumn3, Me.OlvColumn1, Me.OlvColumn5})
        Me.lvPortCallDischarge.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvPortCallDischarge.FullRowSelect = True
        Me.lvPortCallDischarge.GridLines = True
        Me.lvPortCallDischarge.HideSelection = False
        Me.lvPortCallDischarge.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvPortCallDischarge.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvPortCallDischarge.Location = New System.Drawing.Point(391, 178)
        Me.lvPortCallDischarge.Name = "lvPortCallDischarge"
        Me.lvPortCallDischarge.ShowGroups = False
        Me.lvPortCallDischarge.Size = New System.Drawing.Size(625, 45)
        Me.lvPortCallDischarge.SortGroupItemsByPrimaryColumn = False
        Me.lvPortCallDischarge.TabIndex = 144
        Me.lvPortCallDischarge.UseCompatibleStateImageBehavior = False
        Me.lvPortCallDischarge.View = System.Windows.Forms.View.Details
        Me.lvPortCallDischarge.Visible = False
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
        Me.OlvColumn1.Width = 314
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "deliverydate"
        Me.OlvColumn5.AspectToStringFormat = "{0: dd . MM . yy}"
        Me.OlvColumn5.Text = "Date Disc"
        Me.OlvColumn5.Width = 101
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(585, 287)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(77, 13)
        Me.Label24.TabIndex = 146
        Me.Label24.Text = "Freight Buying:"
        '
        'txtFreightBuying
        '
        Me.txtFreightBuying.BackColor = System.Drawing.Color.White
        Me.txtFreightBuying.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFreightBuying.Location = New System.Drawing.Point(668, 287)
        Me.txtFreightBuying.Masked = MaskedTextBox.Mask.NumericOnly
        Me.txtFreightBuying.MaxLength = 10
        Me.txtFreightBuying.Name = "txtFreightBuying"
        Me.txtFreightBuying.Size = New System.Drawing.Size(115, 20)
        Me.txtFreightBuying.TabIndex = 145
        Me.txtFreightBuying.Text = "0"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Location = New System.Drawing.Point(586, 263)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(76, 13)
        Me.Label25.TabIndex = 148
        Me.Label25.Text = "Freight Selling:"
        '
        'txtFreightSelling
        '
        Me.txtFreightSelling.BackColor = System.Drawing.Color.White
        Me.txtFreightSelling.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFreightSelling.Location = New System.Drawing.Point(668, 263)
        Me.txtFreightSelling.Masked = MaskedTextBox.Mask.NumericOnly
        Me.txtFreightSelling.MaxLength = 10
        Me.txtFreightSelling.Name = "txtFreightSelling"
        Me.txtFreightSelling.Size = New System.Drawing.Size(115, 20)
        Me.txtFreightSelling.TabIndex = 147
        Me.txtFreightSelling.Text = "0"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Location = New System.Drawing.Point(799, 263)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(96, 13)
        Me.Label26.TabIndex = 150
        Me.Label26.Text = "Agent Profit Share:"
        '
        'txtAgentProfitShare
        '
        Me.txtAgentProfitShare.BackColor = System.Drawing.Color.White
        Me.txtAgentProfitShare.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAgentProfitShare.Location = New System.Drawing.Point(900, 263)
        Me.txtAgentProfitShare.Masked = MaskedTextBox.Mask.NumericOnly
        Me.txtAgentProfitShare.MaxLength = 10
        Me.txtAgentProfitShare.Name = "txtAgentProfitShare"
        Me.txtAgentProfitShare.Size = New System.Drawing.Size(115, 20)
        Me.txtAgentProfitShare.TabIndex = 149
        Me.txtAgentProfitShare.Text = "0"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(853, 289)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(42, 13)
        Me.Label27.TabIndex = 151
        Me.Label27.Text = "Margin:"
        '
        'lblFreightMargin
        '
        Me.lblFreightMargin.AutoSize = True
        Me.lblFreightMargin.BackColor = System.Drawing.Color.Transparent
        Me.lblFreightMargin.Location = New System.Drawing.Point(901, 289)
        Me.lblFreightMargin.Name = "lblFreightMargin"
        Me.lblFreightMargin.Size = New System.Drawing.Size(13, 13)
        Me.lblFreightMargin.TabIndex = 152
        Me.lblFreightMargin.Text = "0"
        '
        'UIAddEstimateCurrencyOnly
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1040, 604)
        Me.Controls.Add(Me.txtEstimateNumber)
        Me.Controls.Add(Me.pnlApplyRates)
        Me.Controls.Add(Me.lblFreightMargin)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.txtAgentProfitShare)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.txtFreightSelling)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.txtFreightBuying)
        Me.Controls.Add(Me.lvPortCallDischarge)
        Me.Controls.Add(Me.lnkBankChargeRate)
        Me.Controls.Add(Me.chkbxAddBankCharges)
        Me.Controls.Add(Me.txtLevy)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.KryptonLabel6)
        Me.Controls.Add(Me.cboClient)
        Me.Controls.Add(Me.lvClearingBilling)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.txtContactPerson)
        Me.Controls.Add(Me.btnEstimateJobs)
        Me.Controls.Add(Me.btnNewCustomers)
        Me.Controls.Add(Me.txtEstimateamount)
        Me.Controls.Add(Me.lnkConvertor)
        Me.Controls.Add(Me.txtTotalEstimateAmount)
        Me.Controls.Add(Me.txtEstimateTax)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lnkNewBL)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnFinalOK)
        Me.Name = "UIAddEstimateCurrencyOnly"
        Me.Text = "New Estimate Qty"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.pnlBillOfLading.ResumeLayout(False)
        Me.pnlBillOfLading.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlETA.ResumeLayout(False)
        Me.pnlETA.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.cmuDetailsMenu.ResumeLayout(False)
        CType(Me.pnlCharges, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCharges.ResumeLayout(False)
        Me.pnlCharges.PerformLayout()
        Me.pnlApplyRates.ResumeLayout(False)
        Me.pnlApplyRates.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.lvClearingBilling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvPortCallDischarge, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
