Partial Class UICreditNote
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UICreditNote))
        Me.dtInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New dsFreight()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtInvoiceDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreightBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtcreditsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New dsInvoice()
        Me.dtDiscountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DAccounting = New DAccounting()
        Me.dtPackageDescriptionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtTransitPortBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtWaterMarkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DAccountingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtContainersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReports = New dsReports()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblClientname = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnkUpdateBL = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lblDescription = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblContainers = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboClient = New Stimulsoft.Controls.StiComboBox()
        Me.txtInvoiceNumber = New System.Windows.Forms.TextBox()
        Me.dtpInvoiceDate = New System.Windows.Forms.DateTimePicker()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pnlSupplementary = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.chkbxClearAll = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.lblCurr1 = New System.Windows.Forms.Label()
        Me.txtAmount = New MaskedTextBox.MaskedTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboChargeDescription = New Stimulsoft.Controls.StiComboBox()
        Me.btnCharges = New System.Windows.Forms.Button()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnDelete = New Stimulsoft.Controls.StiButton()
        Me.btnExit = New Stimulsoft.Controls.StiButton()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.cboDepositAccount = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lvInvoiceList = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn11 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.pnlCharges1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.txtDetails = New System.Windows.Forms.TextBox()
        Me.pnlCarNumber = New System.Windows.Forms.Panel()
        Me.cboCarNumber = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chkbxIncl = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboTaxTable = New Stimulsoft.Controls.StiComboBox()
        Me.chkbxWHT1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.pnlBalance = New System.Windows.Forms.Panel()
        Me.lblClientBalance = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblhousebilloflading = New System.Windows.Forms.Label()
        Me.btnFinalOK = New Stimulsoft.Controls.StiButton()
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
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtInvoiceTax = New System.Windows.Forms.TextBox()
        Me.txtInvoiceamount = New System.Windows.Forms.TextBox()
        Me.txtTotalInvoiceAmount = New System.Windows.Forms.TextBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.dsReportsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtLevy = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cboAccountsReceivable = New Stimulsoft.Controls.StiComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblInvoiceAmountDue = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        CType(Me.dtInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtcreditsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDiscountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtPackageDescriptionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTransitPortBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtWaterMarkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAccountingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtContainersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.pnlSupplementary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.lvInvoiceList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlCharges1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCharges1.SuspendLayout()
        Me.pnlCarNumber.SuspendLayout()
        Me.pnlBalance.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtInvoiceBindingSource
        '
        Me.dtInvoiceBindingSource.DataMember = "dtInvoice"
        Me.dtInvoiceBindingSource.DataSource = Me.dsFreight
        '
        'dsFreight
        '
        Me.dsFreight.DataSetName = "dsFreight"
        Me.dsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtCompanyDetailsBindingSource
        '
        Me.dtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.dtCompanyDetailsBindingSource.DataSource = Me.dsFreight
        '
        'dtInvoiceDetailsBindingSource
        '
        Me.dtInvoiceDetailsBindingSource.DataMember = "dtInvoiceDetails"
        Me.dtInvoiceDetailsBindingSource.DataSource = Me.dsFreight
        '
        'dsFreightBindingSource
        '
        Me.dsFreightBindingSource.DataMember = "dsFreight"
        '
        'dsInvoiceBindingSource
        '
        Me.dsInvoiceBindingSource.DataMember = "dsInvoice"
        '
        'dtcreditsBindingSource
        '
        Me.dtcreditsBindingSource.DataMember = "dtcredits"
        Me.dtcreditsBindingSource.DataSource = Me.dsInvoice
        '
        'dsInvoice
        '
        Me.dsInvoice.DataSetName = "dsInvoice"
        Me.dsInvoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtDiscountBindingSource
        '
        Me.dtDiscountBindingSource.DataMember = "dtDiscount"
        Me.dtDiscountBindingSource.DataSource = Me.DAccounting
        '
        'DAccounting
        '
        Me.DAccounting.DataSetName = "DAccounting"
        Me.DAccounting.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtPackageDescriptionBindingSource
        '
        Me.dtPackageDescriptionBindingSource.DataMember = "dtPackageDescription"
        Me.dtPackageDescriptionBindingSource.DataSource = Me.dsInvoice
        '
        'dtTransitPortBindingSource
        '
        Me.dtTransitPortBindingSource.DataMember = "dtTransitPort"
        Me.dtTransitPortBindingSource.DataSource = Me.dsFreight
        '
        'dtWaterMarkBindingSource
        '
        Me.dtWaterMarkBindingSource.DataMember = "dtWaterMark"
        Me.dtWaterMarkBindingSource.DataSource = Me.dsInvoice
        '
        'DAccountingBindingSource
        '
        Me.DAccountingBindingSource.DataMember = "DAccounting"
        '
        'DtContainersBindingSource
        '
        Me.DtContainersBindingSource.DataMember = "dtContainers"
        Me.DtContainersBindingSource.DataSource = Me.DsReports
        '
        'DsReports
        '
        Me.DsReports.DataSetName = "dsReports"
        Me.DsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.KryptonPanel2)
        Me.pnlMain.Controls.Add(Me.KryptonLabel6)
        Me.pnlMain.Controls.Add(Me.cboClient)
        Me.pnlMain.Controls.Add(Me.txtInvoiceNumber)
        Me.pnlMain.Controls.Add(Me.dtpInvoiceDate)
        Me.pnlMain.Controls.Add(Me.Label15)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Location = New System.Drawing.Point(8, 31)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(1036, 102)
        Me.pnlMain.TabIndex = 4
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.lblClientname)
        Me.KryptonPanel2.Controls.Add(Me.lnkUpdateBL)
        Me.KryptonPanel2.Controls.Add(Me.lblDescription)
        Me.KryptonPanel2.Controls.Add(Me.lblContainers)
        Me.KryptonPanel2.Location = New System.Drawing.Point(635, 6)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(392, 55)
        Me.KryptonPanel2.TabIndex = 138
        '
        'lblClientname
        '
        Me.lblClientname.Location = New System.Drawing.Point(13, 31)
        Me.lblClientname.Name = "lblClientname"
        Me.lblClientname.Size = New System.Drawing.Size(44, 18)
        Me.lblClientname.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClientname.TabIndex = 9
        Me.lblClientname.Values.Text = "Client"
        '
        'lnkUpdateBL
        '
        Me.lnkUpdateBL.Enabled = False
        Me.lnkUpdateBL.Location = New System.Drawing.Point(291, 31)
        Me.lnkUpdateBL.Name = "lnkUpdateBL"
        Me.lnkUpdateBL.Size = New System.Drawing.Size(67, 20)
        Me.lnkUpdateBL.TabIndex = 8
        Me.lnkUpdateBL.Values.Text = "Update BL"
        '
        'lblDescription
        '
        Me.lblDescription.Location = New System.Drawing.Point(117, 5)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(73, 20)
        Me.lblDescription.TabIndex = 7
        Me.lblDescription.Values.Text = "Description"
        '
        'lblContainers
        '
        Me.lblContainers.Location = New System.Drawing.Point(9, 5)
        Me.lblContainers.Name = "lblContainers"
        Me.lblContainers.Size = New System.Drawing.Size(83, 20)
        Me.lblContainers.TabIndex = 4
        Me.lblContainers.Values.Text = "ContainerMix"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(8, 24)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel6.TabIndex = 137
        Me.KryptonLabel6.Values.Text = "Select Client"
        '
        'cboClient
        '
        Me.cboClient.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboClient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(102, 24)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(311, 21)
        Me.cboClient.TabIndex = 136
        '
        'txtInvoiceNumber
        '
        Me.txtInvoiceNumber.Location = New System.Drawing.Point(919, 69)
        Me.txtInvoiceNumber.MaxLength = 40
        Me.txtInvoiceNumber.Name = "txtInvoiceNumber"
        Me.txtInvoiceNumber.Size = New System.Drawing.Size(104, 20)
        Me.txtInvoiceNumber.TabIndex = 3
        '
        'dtpInvoiceDate
        '
        Me.dtpInvoiceDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpInvoiceDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpInvoiceDate.Location = New System.Drawing.Point(710, 70)
        Me.dtpInvoiceDate.Name = "dtpInvoiceDate"
        Me.dtpInvoiceDate.Size = New System.Drawing.Size(137, 20)
        Me.dtpInvoiceDate.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label15.Location = New System.Drawing.Point(853, 72)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 14)
        Me.Label15.TabIndex = 78
        Me.Label15.Text = "NOTE #:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label6.Location = New System.Drawing.Point(632, 69)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 14)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "NOTE. DATE:"
        '
        'pnlSupplementary
        '
        Me.pnlSupplementary.Location = New System.Drawing.Point(808, 139)
        Me.pnlSupplementary.Name = "pnlSupplementary"
        Me.pnlSupplementary.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.pnlSupplementary.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.pnlSupplementary.Size = New System.Drawing.Size(236, 31)
        Me.pnlSupplementary.TabIndex = 75
        '
        'chkbxClearAll
        '
        Me.chkbxClearAll.AutoSize = True
        Me.chkbxClearAll.BackColor = System.Drawing.Color.Transparent
        Me.chkbxClearAll.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkbxClearAll.Location = New System.Drawing.Point(767, 117)
        Me.chkbxClearAll.Name = "chkbxClearAll"
        Me.chkbxClearAll.Size = New System.Drawing.Size(182, 18)
        Me.chkbxClearAll.TabIndex = 0
        Me.chkbxClearAll.Text = "Clear Invoices Due for Client"
        Me.chkbxClearAll.UseVisualStyleBackColor = False
        Me.chkbxClearAll.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(579, 141)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(38, 14)
        Me.Label14.TabIndex = 80
        Me.Label14.Text = "Notes:"
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(623, 141)
        Me.txtNotes.MaxLength = 100
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(326, 46)
        Me.txtNotes.TabIndex = 5
        '
        'lblCurr1
        '
        Me.lblCurr1.AutoSize = True
        Me.lblCurr1.BackColor = System.Drawing.Color.Transparent
        Me.lblCurr1.Location = New System.Drawing.Point(105, 106)
        Me.lblCurr1.Name = "lblCurr1"
        Me.lblCurr1.Size = New System.Drawing.Size(28, 14)
        Me.lblCurr1.TabIndex = 70
        Me.lblCurr1.Text = "Curr"
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(734, 89)
        Me.txtAmount.Masked = MaskedTextBox.Mask.Price
        Me.txtAmount.MaxLength = 10
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(205, 20)
        Me.txtAmount.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(4, 86)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 14)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Amount:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(4, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 14)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Charge Description:"
        '
        'cboChargeDescription
        '
        Me.cboChargeDescription.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboChargeDescription.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboChargeDescription.DisplayMember = "ChargeId"
        Me.cboChargeDescription.FormattingEnabled = True
        Me.cboChargeDescription.Items.AddRange(New Object() {"Agency Fee", "Commission", "Custom Duty", "Facilitation Fee", "Storage", "Terminal Charges"})
        Me.cboChargeDescription.Location = New System.Drawing.Point(4, 25)
        Me.cboChargeDescription.Name = "cboChargeDescription"
        Me.cboChargeDescription.Size = New System.Drawing.Size(408, 21)
        Me.cboChargeDescription.Sorted = True
        Me.cboChargeDescription.TabIndex = 0
        Me.cboChargeDescription.ValueMember = "ChargeId"
        '
        'btnCharges
        '
        Me.btnCharges.Location = New System.Drawing.Point(389, 1)
        Me.btnCharges.Name = "btnCharges"
        Me.btnCharges.Size = New System.Drawing.Size(23, 23)
        Me.btnCharges.TabIndex = 2
        Me.btnCharges.Text = "+"
        Me.btnCharges.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Enabled = False
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.ImageIndex = 0
        Me.btnAdd.ImageList = Me.ImageList1
        Me.btnAdd.Location = New System.Drawing.Point(8, 24)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(86, 31)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        Me.btnAdd.Visible = False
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
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Enabled = False
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageIndex = 1
        Me.btnDelete.ImageList = Me.ImageList1
        Me.btnDelete.Location = New System.Drawing.Point(109, 24)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(86, 31)
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Visible = False
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.ImageIndex = 3
        Me.btnExit.ImageList = Me.ImageList1
        Me.btnExit.Location = New System.Drawing.Point(887, 490)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(157, 36)
        Me.btnExit.TabIndex = 3
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.chkbxClearAll)
        Me.UiGroupBox1.Controls.Add(Me.lblInvoiceAmountDue)
        Me.UiGroupBox1.Controls.Add(Me.Label8)
        Me.UiGroupBox1.Controls.Add(Me.Panel4)
        Me.UiGroupBox1.Controls.Add(Me.lvInvoiceList)
        Me.UiGroupBox1.Controls.Add(Me.pnlCharges1)
        Me.UiGroupBox1.Controls.Add(Me.pnlBalance)
        Me.UiGroupBox1.Controls.Add(Me.lblhousebilloflading)
        Me.UiGroupBox1.Controls.Add(Me.Label14)
        Me.UiGroupBox1.Controls.Add(Me.txtNotes)
        Me.UiGroupBox1.Controls.Add(Me.txtAmount)
        Me.UiGroupBox1.Controls.Add(Me.btnAdd)
        Me.UiGroupBox1.Controls.Add(Me.btnDelete)
        Me.UiGroupBox1.Location = New System.Drawing.Point(8, 171)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(1036, 313)
        Me.UiGroupBox1.TabIndex = 1
        Me.UiGroupBox1.Text = "Invoice Details"
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.Controls.Add(Me.cboDepositAccount)
        Me.Panel4.Controls.Add(Me.cboAccountsReceivable)
        Me.Panel4.Controls.Add(Me.Label22)
        Me.Panel4.Controls.Add(Me.KryptonLabel8)
        Me.Panel4.Location = New System.Drawing.Point(473, 208)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(536, 66)
        Me.Panel4.TabIndex = 105
        '
        'cboDepositAccount
        '
        Me.cboDepositAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDepositAccount.FormattingEnabled = True
        Me.cboDepositAccount.Location = New System.Drawing.Point(150, 3)
        Me.cboDepositAccount.Name = "cboDepositAccount"
        Me.cboDepositAccount.Size = New System.Drawing.Size(362, 21)
        Me.cboDepositAccount.Sorted = True
        Me.cboDepositAccount.TabIndex = 93
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(37, 5)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(97, 19)
        Me.KryptonLabel8.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.TabIndex = 92
        Me.KryptonLabel8.Values.Text = "Revenue A/C:"
        '
        'lvInvoiceList
        '
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn11)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn4)
        Me.lvInvoiceList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvInvoiceList.CellEditUseWholeCell = False
        Me.lvInvoiceList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn11, Me.OlvColumn4})
        Me.lvInvoiceList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvInvoiceList.FullRowSelect = True
        Me.lvInvoiceList.GridLines = True
        Me.lvInvoiceList.HideSelection = False
        Me.lvInvoiceList.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvInvoiceList.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvInvoiceList.Location = New System.Drawing.Point(8, 89)
        Me.lvInvoiceList.MultiSelect = False
        Me.lvInvoiceList.Name = "lvInvoiceList"
        Me.lvInvoiceList.ShowGroups = False
        Me.lvInvoiceList.Size = New System.Drawing.Size(461, 220)
        Me.lvInvoiceList.TabIndex = 83
        Me.lvInvoiceList.UseCompatibleStateImageBehavior = False
        Me.lvInvoiceList.View = System.Windows.Forms.View.Details
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "DetailDescription"
        Me.OlvColumn11.Text = "Item Description"
        Me.OlvColumn11.Width = 293
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "chargeamount"
        Me.OlvColumn4.Text = "Amount"
        Me.OlvColumn4.Width = 150
        '
        'pnlCharges1
        '
        Me.pnlCharges1.Controls.Add(Me.txtDetails)
        Me.pnlCharges1.Controls.Add(Me.pnlCarNumber)
        Me.pnlCharges1.Controls.Add(Me.chkbxIncl)
        Me.pnlCharges1.Controls.Add(Me.KryptonLabel7)
        Me.pnlCharges1.Controls.Add(Me.cboTaxTable)
        Me.pnlCharges1.Controls.Add(Me.chkbxWHT1)
        Me.pnlCharges1.Controls.Add(Me.Label1)
        Me.pnlCharges1.Controls.Add(Me.Label7)
        Me.pnlCharges1.Controls.Add(Me.btnCharges)
        Me.pnlCharges1.Controls.Add(Me.lblCurr1)
        Me.pnlCharges1.Controls.Add(Me.cboChargeDescription)
        Me.pnlCharges1.Enabled = False
        Me.pnlCharges1.Location = New System.Drawing.Point(212, 10)
        Me.pnlCharges1.Name = "pnlCharges1"
        Me.pnlCharges1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.pnlCharges1.Size = New System.Drawing.Size(342, 61)
        Me.pnlCharges1.TabIndex = 0
        Me.pnlCharges1.Visible = False
        '
        'txtDetails
        '
        Me.txtDetails.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDetails.Location = New System.Drawing.Point(4, 55)
        Me.txtDetails.Name = "txtDetails"
        Me.txtDetails.Size = New System.Drawing.Size(410, 20)
        Me.txtDetails.TabIndex = 1
        '
        'pnlCarNumber
        '
        Me.pnlCarNumber.BackColor = System.Drawing.Color.Transparent
        Me.pnlCarNumber.Controls.Add(Me.cboCarNumber)
        Me.pnlCarNumber.Controls.Add(Me.KryptonLabel1)
        Me.pnlCarNumber.Location = New System.Drawing.Point(406, 52)
        Me.pnlCarNumber.Name = "pnlCarNumber"
        Me.pnlCarNumber.Size = New System.Drawing.Size(33, 24)
        Me.pnlCarNumber.TabIndex = 103
        Me.pnlCarNumber.Visible = False
        '
        'cboCarNumber
        '
        Me.cboCarNumber.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCarNumber.FormattingEnabled = True
        Me.cboCarNumber.Location = New System.Drawing.Point(96, 1)
        Me.cboCarNumber.Name = "cboCarNumber"
        Me.cboCarNumber.Size = New System.Drawing.Size(59, 21)
        Me.cboCarNumber.TabIndex = 103
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(7, 4)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(82, 16)
        Me.KryptonLabel1.StateCommon.ShortText.Color1 = System.Drawing.Color.Navy
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 102
        Me.KryptonLabel1.Values.Text = "Veh. Number:"
        '
        'chkbxIncl
        '
        Me.chkbxIncl.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternateControl
        Me.chkbxIncl.Location = New System.Drawing.Point(220, 106)
        Me.chkbxIncl.Name = "chkbxIncl"
        Me.chkbxIncl.Size = New System.Drawing.Size(92, 20)
        Me.chkbxIncl.TabIndex = 102
        Me.chkbxIncl.Text = "Tax Inclusive"
        Me.chkbxIncl.Values.Text = "Tax Inclusive"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(212, 82)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(64, 20)
        Me.KryptonLabel7.TabIndex = 101
        Me.KryptonLabel7.Values.Text = "Tax Table:"
        '
        'cboTaxTable
        '
        Me.cboTaxTable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTaxTable.FormattingEnabled = True
        Me.cboTaxTable.Location = New System.Drawing.Point(276, 80)
        Me.cboTaxTable.Name = "cboTaxTable"
        Me.cboTaxTable.Size = New System.Drawing.Size(163, 21)
        Me.cboTaxTable.TabIndex = 100
        '
        'chkbxWHT1
        '
        Me.chkbxWHT1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternateControl
        Me.chkbxWHT1.Location = New System.Drawing.Point(327, 105)
        Me.chkbxWHT1.Name = "chkbxWHT1"
        Me.chkbxWHT1.Size = New System.Drawing.Size(106, 20)
        Me.chkbxWHT1.TabIndex = 3
        Me.chkbxWHT1.Text = "Witholding Tax"
        Me.chkbxWHT1.Values.Text = "Witholding Tax"
        Me.chkbxWHT1.Visible = False
        '
        'pnlBalance
        '
        Me.pnlBalance.Controls.Add(Me.lblClientBalance)
        Me.pnlBalance.Controls.Add(Me.Label19)
        Me.pnlBalance.Location = New System.Drawing.Point(577, 27)
        Me.pnlBalance.Name = "pnlBalance"
        Me.pnlBalance.Size = New System.Drawing.Size(429, 40)
        Me.pnlBalance.TabIndex = 82
        Me.pnlBalance.Visible = False
        '
        'lblClientBalance
        '
        Me.lblClientBalance.AutoSize = True
        Me.lblClientBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClientBalance.ForeColor = System.Drawing.Color.Red
        Me.lblClientBalance.Location = New System.Drawing.Point(162, 11)
        Me.lblClientBalance.Name = "lblClientBalance"
        Me.lblClientBalance.Size = New System.Drawing.Size(14, 13)
        Me.lblClientBalance.TabIndex = 76
        Me.lblClientBalance.Text = "0"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(2, 9)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(154, 15)
        Me.Label19.TabIndex = 75
        Me.Label19.Text = "Client's Total Balance Due:"
        '
        'lblhousebilloflading
        '
        Me.lblhousebilloflading.AutoSize = True
        Me.lblhousebilloflading.Location = New System.Drawing.Point(912, 10)
        Me.lblhousebilloflading.Name = "lblhousebilloflading"
        Me.lblhousebilloflading.Size = New System.Drawing.Size(27, 14)
        Me.lblhousebilloflading.TabIndex = 81
        Me.lblhousebilloflading.Text = "hbol"
        Me.lblhousebilloflading.Visible = False
        '
        'btnFinalOK
        '
        Me.btnFinalOK.BackColor = System.Drawing.Color.Transparent
        Me.btnFinalOK.Enabled = False
        Me.btnFinalOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFinalOK.Image = CType(resources.GetObject("btnFinalOK.Image"), System.Drawing.Image)
        Me.btnFinalOK.ImageIndex = 5
        Me.btnFinalOK.ImageList = Me.ImageList1
        Me.btnFinalOK.Location = New System.Drawing.Point(631, 490)
        Me.btnFinalOK.Name = "btnFinalOK"
        Me.btnFinalOK.Size = New System.Drawing.Size(223, 54)
        Me.btnFinalOK.TabIndex = 2
        Me.btnFinalOK.Text = "&Apply Credit Note"
        Me.btnFinalOK.UseVisualStyleBackColor = True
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
        Me.Panel1.Location = New System.Drawing.Point(7, 547)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(178, 37)
        Me.Panel1.TabIndex = 77
        Me.Panel1.Visible = False
        '
        'lblInvoiceID
        '
        Me.lblInvoiceID.AutoSize = True
        Me.lblInvoiceID.Location = New System.Drawing.Point(100, 96)
        Me.lblInvoiceID.Name = "lblInvoiceID"
        Me.lblInvoiceID.Size = New System.Drawing.Size(13, 14)
        Me.lblInvoiceID.TabIndex = 76
        Me.lblInvoiceID.Text = "0"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(41, 96)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(50, 14)
        Me.Label16.TabIndex = 76
        Me.Label16.Text = "InvoiceID"
        '
        'lblTaxable
        '
        Me.lblTaxable.AutoSize = True
        Me.lblTaxable.Location = New System.Drawing.Point(146, 68)
        Me.lblTaxable.Name = "lblTaxable"
        Me.lblTaxable.Size = New System.Drawing.Size(13, 14)
        Me.lblTaxable.TabIndex = 75
        Me.lblTaxable.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(106, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 14)
        Me.Label5.TabIndex = 71
        Me.Label5.Text = "ClientId"
        '
        'lblChargeId
        '
        Me.lblChargeId.AutoSize = True
        Me.lblChargeId.Location = New System.Drawing.Point(146, 46)
        Me.lblChargeId.Name = "lblChargeId"
        Me.lblChargeId.Size = New System.Drawing.Size(13, 14)
        Me.lblChargeId.TabIndex = 75
        Me.lblChargeId.Text = "0"
        '
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.Location = New System.Drawing.Point(21, 57)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(64, 14)
        Me.lblId.TabIndex = 73
        Me.lblId.Text = "lblClientBillId"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(92, 68)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(44, 14)
        Me.Label18.TabIndex = 75
        Me.Label18.Text = "Taxable"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 14)
        Me.Label3.TabIndex = 70
        Me.Label3.Text = "ohseid"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(92, 46)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(50, 14)
        Me.Label17.TabIndex = 75
        Me.Label17.Text = "chargeID"
        '
        'lblOceanhseId
        '
        Me.lblOceanhseId.AutoSize = True
        Me.lblOceanhseId.Location = New System.Drawing.Point(56, 22)
        Me.lblOceanhseId.Name = "lblOceanhseId"
        Me.lblOceanhseId.Size = New System.Drawing.Size(13, 14)
        Me.lblOceanhseId.TabIndex = 70
        Me.lblOceanhseId.Text = "0"
        '
        'lblClientId
        '
        Me.lblClientId.AutoSize = True
        Me.lblClientId.Location = New System.Drawing.Point(154, 22)
        Me.lblClientId.Name = "lblClientId"
        Me.lblClientId.Size = New System.Drawing.Size(13, 14)
        Me.lblClientId.TabIndex = 71
        Me.lblClientId.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(260, 496)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(111, 16)
        Me.Label10.TabIndex = 78
        Me.Label10.Text = "Invoice Amount:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(29, 543)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(27, 14)
        Me.Label11.TabIndex = 78
        Me.Label11.Text = "Tax:"
        Me.Label11.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(7, 491)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 14)
        Me.Label12.TabIndex = 78
        Me.Label12.Text = "Amount:"
        Me.Label12.Visible = False
        '
        'txtInvoiceTax
        '
        Me.txtInvoiceTax.BackColor = System.Drawing.Color.White
        Me.txtInvoiceTax.Location = New System.Drawing.Point(60, 543)
        Me.txtInvoiceTax.Name = "txtInvoiceTax"
        Me.txtInvoiceTax.ReadOnly = True
        Me.txtInvoiceTax.Size = New System.Drawing.Size(100, 20)
        Me.txtInvoiceTax.TabIndex = 79
        Me.txtInvoiceTax.Text = "0"
        Me.txtInvoiceTax.Visible = False
        '
        'txtInvoiceamount
        '
        Me.txtInvoiceamount.BackColor = System.Drawing.Color.White
        Me.txtInvoiceamount.Location = New System.Drawing.Point(62, 491)
        Me.txtInvoiceamount.Name = "txtInvoiceamount"
        Me.txtInvoiceamount.ReadOnly = True
        Me.txtInvoiceamount.Size = New System.Drawing.Size(100, 20)
        Me.txtInvoiceamount.TabIndex = 5
        Me.txtInvoiceamount.Visible = False
        '
        'txtTotalInvoiceAmount
        '
        Me.txtTotalInvoiceAmount.BackColor = System.Drawing.Color.White
        Me.txtTotalInvoiceAmount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalInvoiceAmount.Location = New System.Drawing.Point(377, 496)
        Me.txtTotalInvoiceAmount.Name = "txtTotalInvoiceAmount"
        Me.txtTotalInvoiceAmount.ReadOnly = True
        Me.txtTotalInvoiceAmount.Size = New System.Drawing.Size(100, 22)
        Me.txtTotalInvoiceAmount.TabIndex = 79
        Me.txtTotalInvoiceAmount.Text = "0"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(1054, 31)
        Me.KryptonHeader1.TabIndex = 80
        Me.KryptonHeader1.Values.Description = "Create a new customer credit document"
        Me.KryptonHeader1.Values.Heading = "Customer Credit Note"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'dsReportsBindingSource
        '
        Me.dsReportsBindingSource.DataMember = "dsReports"
        '
        'txtLevy
        '
        Me.txtLevy.BackColor = System.Drawing.Color.White
        Me.txtLevy.Location = New System.Drawing.Point(60, 517)
        Me.txtLevy.Name = "txtLevy"
        Me.txtLevy.ReadOnly = True
        Me.txtLevy.Size = New System.Drawing.Size(83, 20)
        Me.txtLevy.TabIndex = 88
        Me.txtLevy.Text = "0"
        Me.txtLevy.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 517)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 14)
        Me.Label9.TabIndex = 87
        Me.Label9.Text = "Levy:"
        Me.Label9.Visible = False
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.ForeColor = System.Drawing.Color.Red
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboCurrency.Location = New System.Drawing.Point(82, 144)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(103, 21)
        Me.cboCurrency.TabIndex = 74
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label4.Location = New System.Drawing.Point(9, 145)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 15)
        Me.Label4.TabIndex = 75
        Me.Label4.Text = "Currency:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(11, 39)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(138, 16)
        Me.Label22.TabIndex = 90
        Me.Label22.Text = "Account Receivable:"
        '
        'cboAccountsReceivable
        '
        Me.cboAccountsReceivable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAccountsReceivable.ForeColor = System.Drawing.Color.Red
        Me.cboAccountsReceivable.FormattingEnabled = True
        Me.cboAccountsReceivable.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboAccountsReceivable.Location = New System.Drawing.Point(150, 37)
        Me.cboAccountsReceivable.Name = "cboAccountsReceivable"
        Me.cboAccountsReceivable.Size = New System.Drawing.Size(362, 21)
        Me.cboAccountsReceivable.TabIndex = 91
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label24.Location = New System.Drawing.Point(673, 142)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(10, 14)
        Me.Label24.TabIndex = 95
        Me.Label24.Text = " "
        '
        'lblInvoiceAmountDue
        '
        Me.lblInvoiceAmountDue.AutoSize = True
        Me.lblInvoiceAmountDue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvoiceAmountDue.ForeColor = System.Drawing.Color.Red
        Me.lblInvoiceAmountDue.Location = New System.Drawing.Point(731, 72)
        Me.lblInvoiceAmountDue.Name = "lblInvoiceAmountDue"
        Me.lblInvoiceAmountDue.Size = New System.Drawing.Size(14, 13)
        Me.lblInvoiceAmountDue.TabIndex = 107
        Me.lblInvoiceAmountDue.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(611, 91)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(116, 15)
        Me.Label8.TabIndex = 106
        Me.Label8.Text = "Credit Note Amount:"
        '
        'UICreditNote
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1054, 554)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.cboCurrency)
        Me.Controls.Add(Me.txtLevy)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.Controls.Add(Me.txtInvoiceamount)
        Me.Controls.Add(Me.pnlSupplementary)
        Me.Controls.Add(Me.txtTotalInvoiceAmount)
        Me.Controls.Add(Me.txtInvoiceTax)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Controls.Add(Me.btnFinalOK)
        Me.Controls.Add(Me.pnlMain)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UICreditNote"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Credit Note"
        CType(Me.dtInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtcreditsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDiscountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtPackageDescriptionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTransitPortBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtWaterMarkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAccountingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtContainersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        CType(Me.pnlSupplementary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.lvInvoiceList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlCharges1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCharges1.ResumeLayout(False)
        Me.pnlCharges1.PerformLayout()
        Me.pnlCarNumber.ResumeLayout(False)
        Me.pnlCarNumber.PerformLayout()
        Me.pnlBalance.ResumeLayout(False)
        Me.pnlBalance.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
