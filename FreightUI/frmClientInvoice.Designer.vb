Partial Class frmClientInvoice
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClientInvoice))
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource9 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource10 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource11 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource12 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource13 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource14 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource15 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dtInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtInvoiceDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreightBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtcreditsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.dtDiscountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DAccounting = New FreightUI.DAccounting()
        Me.dtPackageDescriptionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtTransitPortBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtWaterMarkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DAccountingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtContainersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReports = New FreightUI.dsReports()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lnkDocs = New System.Windows.Forms.LinkLabel()
        Me.lblClientname = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnkUpdateBL = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lblDescription = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblContainers = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboClient = New Stimulsoft.Controls.StiComboBox()
        Me.lvClearingBilling = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn59 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn60 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn64 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn4 = New BrightIdeasSoftware.OLVColumn()
        Me.btnNewBL = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnNewCustomers = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.pnlHouseBL = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblHseBLNo = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblDateEntered = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblContainerNo = New System.Windows.Forms.Label()
        Me.lvCustomers = New System.Windows.Forms.ListView()
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.txtInvoiceNumber = New System.Windows.Forms.TextBox()
        Me.lnkNewBLDetail = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.dtpInvoiceDate = New System.Windows.Forms.DateTimePicker()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cboHseBL = New Stimulsoft.Controls.StiComboBox()
        Me.rbDebitNote = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.rbInvoice = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pnlBillOfLading = New System.Windows.Forms.Panel()
        Me.txtMasterBillofLading = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pnlSupplementary = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.chkbxSupplementary = New System.Windows.Forms.CheckBox()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.pnlETA = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.dtpETA = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtEntryNo = New System.Windows.Forms.TextBox()
        Me.lblCurr1 = New System.Windows.Forms.Label()
        Me.txtAmount = New MaskedTextBox.MaskedTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboChargeDescription = New Stimulsoft.Controls.StiComboBox()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmuDetailsMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MoveUoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveDownToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnCharges = New System.Windows.Forms.Button()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnDelete = New Stimulsoft.Controls.StiButton()
        Me.btnExit = New Stimulsoft.Controls.StiButton()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.lblTransport = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlCharges1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.txtDetails = New System.Windows.Forms.TextBox()
        Me.pnlCarNumber = New System.Windows.Forms.Panel()
        Me.cboCarNumber = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chkbxIncl = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboTaxTable = New Stimulsoft.Controls.StiComboBox()
        Me.chkbxWHT1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.lnkDelivered1 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.pnlBalance = New System.Windows.Forms.Panel()
        Me.lnkAddDeposit = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblDeposits = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblClientBalance = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblhousebilloflading = New System.Windows.Forms.Label()
        Me.pnlUsingEstimate = New System.Windows.Forms.Panel()
        Me.lblEstimateNo = New System.Windows.Forms.Label()
        Me.lblUsingEstimate = New System.Windows.Forms.Label()
        Me.lnkEstimates = New System.Windows.Forms.LinkLabel()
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
        Me.KryptonLinkLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lblWHT1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsReportsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtLevy = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.cboAccountsReceivable = New Stimulsoft.Controls.StiComboBox()
        Me.dtpDueDate = New System.Windows.Forms.DateTimePicker()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.cboTerms = New Stimulsoft.Controls.StiComboBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.btnAddTerm = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.cboDepositAccount = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboAttention = New Stimulsoft.Controls.StiComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.CboInvoiceType = New Stimulsoft.Controls.StiComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lnkAddContact = New System.Windows.Forms.LinkLabel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.cboTermsOfSale = New Stimulsoft.Controls.StiComboBox()
        Me.lblRate = New System.Windows.Forms.Label()
        Me.lnkRate = New System.Windows.Forms.LinkLabel()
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
        CType(Me.lvClearingBilling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.pnlHouseBL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHouseBL.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBillOfLading.SuspendLayout()
        CType(Me.pnlSupplementary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSupplementary.SuspendLayout()
        Me.pnlETA.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.cmuDetailsMenu.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        CType(Me.pnlCharges1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCharges1.SuspendLayout()
        Me.pnlCarNumber.SuspendLayout()
        Me.pnlBalance.SuspendLayout()
        Me.pnlUsingEstimate.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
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
        Me.pnlMain.Controls.Add(Me.lvClearingBilling)
        Me.pnlMain.Controls.Add(Me.btnNewBL)
        Me.pnlMain.Controls.Add(Me.btnNewCustomers)
        Me.pnlMain.Controls.Add(Me.KryptonPanel1)
        Me.pnlMain.Controls.Add(Me.lvCustomers)
        Me.pnlMain.Controls.Add(Me.txtInvoiceNumber)
        Me.pnlMain.Controls.Add(Me.lnkNewBLDetail)
        Me.pnlMain.Controls.Add(Me.dtpInvoiceDate)
        Me.pnlMain.Controls.Add(Me.Label15)
        Me.pnlMain.Controls.Add(Me.GroupBox2)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Location = New System.Drawing.Point(8, 31)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(1036, 190)
        Me.pnlMain.TabIndex = 4
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.lnkDocs)
        Me.KryptonPanel2.Controls.Add(Me.lblClientname)
        Me.KryptonPanel2.Controls.Add(Me.lnkUpdateBL)
        Me.KryptonPanel2.Controls.Add(Me.lblDescription)
        Me.KryptonPanel2.Controls.Add(Me.lblContainers)
        Me.KryptonPanel2.Location = New System.Drawing.Point(631, 98)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(392, 55)
        Me.KryptonPanel2.TabIndex = 138
        '
        'lnkDocs
        '
        Me.lnkDocs.AutoSize = True
        Me.lnkDocs.BackColor = System.Drawing.Color.Transparent
        Me.lnkDocs.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDocs.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkDocs.Location = New System.Drawing.Point(281, 34)
        Me.lnkDocs.Name = "lnkDocs"
        Me.lnkDocs.Size = New System.Drawing.Size(109, 16)
        Me.lnkDocs.TabIndex = 10
        Me.lnkDocs.TabStop = True
        Me.lnkDocs.Text = "BL DOCUMENTS"
        '
        'lblClientname
        '
        Me.lblClientname.Location = New System.Drawing.Point(7, 31)
        Me.lblClientname.Name = "lblClientname"
        Me.lblClientname.Size = New System.Drawing.Size(44, 18)
        Me.lblClientname.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClientname.TabIndex = 9
        Me.lblClientname.Values.Text = "Client"
        '
        'lnkUpdateBL
        '
        Me.lnkUpdateBL.Enabled = False
        Me.lnkUpdateBL.Location = New System.Drawing.Point(322, 3)
        Me.lnkUpdateBL.Name = "lnkUpdateBL"
        Me.lnkUpdateBL.Size = New System.Drawing.Size(67, 20)
        Me.lnkUpdateBL.TabIndex = 8
        Me.lnkUpdateBL.Values.Text = "Update BL"
        '
        'lblDescription
        '
        Me.lblDescription.Location = New System.Drawing.Point(93, 5)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(73, 20)
        Me.lblDescription.TabIndex = 7
        Me.lblDescription.Values.Text = "Description"
        '
        'lblContainers
        '
        Me.lblContainers.Location = New System.Drawing.Point(4, 5)
        Me.lblContainers.Name = "lblContainers"
        Me.lblContainers.Size = New System.Drawing.Size(83, 20)
        Me.lblContainers.TabIndex = 4
        Me.lblContainers.Values.Text = "ContainerMix"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(314, 3)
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
        Me.cboClient.Location = New System.Drawing.Point(314, 26)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(311, 21)
        Me.cboClient.TabIndex = 136
        '
        'lvClearingBilling
        '
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn59)
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn60)
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn64)
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn4)
        Me.lvClearingBilling.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvClearingBilling.CellEditUseWholeCell = False
        Me.lvClearingBilling.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn59, Me.OlvColumn60, Me.OlvColumn64, Me.OlvColumn4})
        Me.lvClearingBilling.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvClearingBilling.FullRowSelect = True
        Me.lvClearingBilling.GridLines = True
        Me.lvClearingBilling.HideSelection = False
        Me.lvClearingBilling.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvClearingBilling.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvClearingBilling.Location = New System.Drawing.Point(8, 53)
        Me.lvClearingBilling.Name = "lvClearingBilling"
        Me.lvClearingBilling.ShowGroups = False
        Me.lvClearingBilling.Size = New System.Drawing.Size(599, 125)
        Me.lvClearingBilling.TabIndex = 135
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
        'btnNewBL
        '
        Me.btnNewBL.Location = New System.Drawing.Point(7, 7)
        Me.btnNewBL.Name = "btnNewBL"
        Me.btnNewBL.Size = New System.Drawing.Size(128, 31)
        Me.btnNewBL.TabIndex = 82
        Me.btnNewBL.Values.Text = "New Bill of Lading"
        '
        'btnNewCustomers
        '
        Me.btnNewCustomers.Location = New System.Drawing.Point(148, 6)
        Me.btnNewCustomers.Name = "btnNewCustomers"
        Me.btnNewCustomers.Size = New System.Drawing.Size(160, 35)
        Me.btnNewCustomers.TabIndex = 0
        Me.btnNewCustomers.Values.Text = "Load Current Customers"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.pnlHouseBL)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.lblContainerNo)
        Me.KryptonPanel1.Location = New System.Drawing.Point(381, 58)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.KryptonPanel1.PanelBackStyle = CType(73, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(145, 35)
        Me.KryptonPanel1.TabIndex = 81
        '
        'pnlHouseBL
        '
        Me.pnlHouseBL.Controls.Add(Me.KryptonLabel5)
        Me.pnlHouseBL.Controls.Add(Me.lblHseBLNo)
        Me.pnlHouseBL.Controls.Add(Me.KryptonLabel3)
        Me.pnlHouseBL.Controls.Add(Me.lblDateEntered)
        Me.pnlHouseBL.Location = New System.Drawing.Point(3, 43)
        Me.pnlHouseBL.Name = "pnlHouseBL"
        Me.pnlHouseBL.Size = New System.Drawing.Size(133, 100)
        Me.pnlHouseBL.StateCommon.Color1 = System.Drawing.Color.Transparent
        Me.pnlHouseBL.TabIndex = 13
        Me.pnlHouseBL.Visible = False
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(9, 51)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(93, 18)
        Me.KryptonLabel5.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 12
        Me.KryptonLabel5.Values.Text = "House BL No.:"
        '
        'lblHseBLNo
        '
        Me.lblHseBLNo.Location = New System.Drawing.Point(10, 77)
        Me.lblHseBLNo.Name = "lblHseBLNo"
        Me.lblHseBLNo.Size = New System.Drawing.Size(17, 18)
        Me.lblHseBLNo.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHseBLNo.TabIndex = 12
        Me.lblHseBLNo.Values.Text = "d"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(10, 4)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(108, 18)
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 12
        Me.KryptonLabel3.Values.Text = "Date BL Entered:"
        '
        'lblDateEntered
        '
        Me.lblDateEntered.Location = New System.Drawing.Point(11, 26)
        Me.lblDateEntered.Name = "lblDateEntered"
        Me.lblDateEntered.Size = New System.Drawing.Size(17, 18)
        Me.lblDateEntered.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateEntered.TabIndex = 12
        Me.lblDateEntered.Values.Text = "d"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(7, 3)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(115, 18)
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 12
        Me.KryptonLabel2.Values.Text = "Container Number:"
        '
        'lblContainerNo
        '
        Me.lblContainerNo.AutoSize = True
        Me.lblContainerNo.BackColor = System.Drawing.Color.Transparent
        Me.lblContainerNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContainerNo.ForeColor = System.Drawing.Color.Blue
        Me.lblContainerNo.Location = New System.Drawing.Point(9, 23)
        Me.lblContainerNo.Name = "lblContainerNo"
        Me.lblContainerNo.Size = New System.Drawing.Size(23, 15)
        Me.lblContainerNo.TabIndex = 8
        Me.lblContainerNo.Text = "CN"
        '
        'lvCustomers
        '
        Me.lvCustomers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6})
        Me.lvCustomers.FullRowSelect = True
        Me.lvCustomers.GridLines = True
        Me.lvCustomers.HideSelection = False
        Me.lvCustomers.Location = New System.Drawing.Point(7, 55)
        Me.lvCustomers.Name = "lvCustomers"
        Me.lvCustomers.Size = New System.Drawing.Size(368, 53)
        Me.lvCustomers.TabIndex = 2
        Me.lvCustomers.UseCompatibleStateImageBehavior = False
        Me.lvCustomers.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Customer Name"
        Me.ColumnHeader5.Width = 266
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Bill of Lading"
        Me.ColumnHeader6.Width = 95
        '
        'txtInvoiceNumber
        '
        Me.txtInvoiceNumber.Location = New System.Drawing.Point(919, 161)
        Me.txtInvoiceNumber.MaxLength = 40
        Me.txtInvoiceNumber.Name = "txtInvoiceNumber"
        Me.txtInvoiceNumber.Size = New System.Drawing.Size(104, 20)
        Me.txtInvoiceNumber.TabIndex = 3
        '
        'lnkNewBLDetail
        '
        Me.lnkNewBLDetail.Location = New System.Drawing.Point(7, 98)
        Me.lnkNewBLDetail.Name = "lnkNewBLDetail"
        Me.lnkNewBLDetail.Size = New System.Drawing.Size(106, 17)
        Me.lnkNewBLDetail.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkNewBLDetail.TabIndex = 11
        Me.lnkNewBLDetail.Values.Text = "New Bill of Lading"
        '
        'dtpInvoiceDate
        '
        Me.dtpInvoiceDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpInvoiceDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpInvoiceDate.Location = New System.Drawing.Point(710, 162)
        Me.dtpInvoiceDate.Name = "dtpInvoiceDate"
        Me.dtpInvoiceDate.Size = New System.Drawing.Size(137, 20)
        Me.dtpInvoiceDate.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label15.Location = New System.Drawing.Point(853, 164)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(62, 14)
        Me.Label15.TabIndex = 78
        Me.Label15.Text = "INVOICE #:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cboHseBL)
        Me.GroupBox2.Controls.Add(Me.rbDebitNote)
        Me.GroupBox2.Controls.Add(Me.rbInvoice)
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Controls.Add(Me.pnlBillOfLading)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(631, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(387, 90)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Customer Search"
        '
        'cboHseBL
        '
        Me.cboHseBL.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboHseBL.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboHseBL.FormattingEnabled = True
        Me.cboHseBL.Location = New System.Drawing.Point(9, 62)
        Me.cboHseBL.Name = "cboHseBL"
        Me.cboHseBL.Size = New System.Drawing.Size(342, 21)
        Me.cboHseBL.TabIndex = 0
        '
        'rbDebitNote
        '
        Me.rbDebitNote.Location = New System.Drawing.Point(299, 40)
        Me.rbDebitNote.Name = "rbDebitNote"
        Me.rbDebitNote.Size = New System.Drawing.Size(83, 20)
        Me.rbDebitNote.TabIndex = 78
        Me.rbDebitNote.Values.Text = "Debit Note"
        Me.rbDebitNote.Visible = False
        '
        'rbInvoice
        '
        Me.rbInvoice.Checked = True
        Me.rbInvoice.Location = New System.Drawing.Point(215, 38)
        Me.rbInvoice.Name = "rbInvoice"
        Me.rbInvoice.Size = New System.Drawing.Size(61, 20)
        Me.rbInvoice.TabIndex = 78
        Me.rbInvoice.Values.Text = "Invoice"
        Me.rbInvoice.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(357, 61)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 74
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'pnlBillOfLading
        '
        Me.pnlBillOfLading.Controls.Add(Me.txtMasterBillofLading)
        Me.pnlBillOfLading.Controls.Add(Me.Label13)
        Me.pnlBillOfLading.Controls.Add(Me.btnOK)
        Me.pnlBillOfLading.Location = New System.Drawing.Point(6, 13)
        Me.pnlBillOfLading.Name = "pnlBillOfLading"
        Me.pnlBillOfLading.Size = New System.Drawing.Size(367, 23)
        Me.pnlBillOfLading.TabIndex = 73
        '
        'txtMasterBillofLading
        '
        Me.txtMasterBillofLading.Location = New System.Drawing.Point(164, 2)
        Me.txtMasterBillofLading.Name = "txtMasterBillofLading"
        Me.txtMasterBillofLading.Size = New System.Drawing.Size(156, 20)
        Me.txtMasterBillofLading.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(4, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(148, 15)
        Me.Label13.TabIndex = 75
        Me.Label13.Text = "BL / AWB / Client Ref. No.:"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(323, 1)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(32, 25)
        Me.btnOK.TabIndex = 76
        Me.btnOK.Text = "O&K"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(193, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Enter/Select House Bill of Lading:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label6.Location = New System.Drawing.Point(646, 161)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 14)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "INV. DATE:"
        '
        'pnlSupplementary
        '
        Me.pnlSupplementary.Controls.Add(Me.chkbxSupplementary)
        Me.pnlSupplementary.Location = New System.Drawing.Point(968, 272)
        Me.pnlSupplementary.Name = "pnlSupplementary"
        Me.pnlSupplementary.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.pnlSupplementary.PanelBackStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlSupplementary.Size = New System.Drawing.Size(236, 31)
        Me.pnlSupplementary.TabIndex = 75
        '
        'chkbxSupplementary
        '
        Me.chkbxSupplementary.AutoSize = True
        Me.chkbxSupplementary.BackColor = System.Drawing.Color.Transparent
        Me.chkbxSupplementary.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkbxSupplementary.Location = New System.Drawing.Point(5, 3)
        Me.chkbxSupplementary.Name = "chkbxSupplementary"
        Me.chkbxSupplementary.Size = New System.Drawing.Size(219, 18)
        Me.chkbxSupplementary.TabIndex = 0
        Me.chkbxSupplementary.Text = "Supplementary Invoice (Debit Note)"
        Me.chkbxSupplementary.UseVisualStyleBackColor = False
        '
        'dtpTo
        '
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpTo.Location = New System.Drawing.Point(996, 354)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(62, 20)
        Me.dtpTo.TabIndex = 72
        Me.dtpTo.Visible = False
        '
        'dtpFrom
        '
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFrom.Location = New System.Drawing.Point(976, 358)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(48, 20)
        Me.dtpFrom.TabIndex = 71
        Me.dtpFrom.Visible = False
        '
        'pnlETA
        '
        Me.pnlETA.Controls.Add(Me.Label20)
        Me.pnlETA.Controls.Add(Me.cboDate)
        Me.pnlETA.Controls.Add(Me.Label8)
        Me.pnlETA.Controls.Add(Me.dtpETA)
        Me.pnlETA.Location = New System.Drawing.Point(1002, 332)
        Me.pnlETA.Name = "pnlETA"
        Me.pnlETA.Size = New System.Drawing.Size(29, 31)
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
        Me.cboDate.TabIndex = 0
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(5, 4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(136, 14)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Choose Consolidation ETA:"
        '
        'dtpETA
        '
        Me.dtpETA.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpETA.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpETA.Location = New System.Drawing.Point(148, 1)
        Me.dtpETA.Name = "dtpETA"
        Me.dtpETA.Size = New System.Drawing.Size(163, 20)
        Me.dtpETA.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(752, 178)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(38, 14)
        Me.Label14.TabIndex = 80
        Me.Label14.Text = "Notes:"
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(794, 178)
        Me.txtNotes.MaxLength = 100
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(154, 38)
        Me.txtNotes.TabIndex = 5
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.txtEntryNo)
        Me.Panel2.Location = New System.Drawing.Point(666, 479)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(40, 20)
        Me.Panel2.TabIndex = 81
        Me.Panel2.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(13, 4)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(75, 14)
        Me.Label21.TabIndex = 78
        Me.Label21.Text = "Entry Number:"
        '
        'txtEntryNo
        '
        Me.txtEntryNo.Location = New System.Drawing.Point(11, 22)
        Me.txtEntryNo.MaxLength = 40
        Me.txtEntryNo.Name = "txtEntryNo"
        Me.txtEntryNo.Size = New System.Drawing.Size(156, 20)
        Me.txtEntryNo.TabIndex = 79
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
        Me.txtAmount.Location = New System.Drawing.Point(4, 103)
        Me.txtAmount.Masked = MaskedTextBox.Mask.DecimalNumber
        Me.txtAmount.MaxLength = 10
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(95, 20)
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
        'lvResults
        '
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader7, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvResults.ContextMenuStrip = Me.cmuDetailsMenu
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(7, 43)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(496, 170)
        Me.lvResults.TabIndex = 71
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Charge Description"
        Me.ColumnHeader1.Width = 242
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Charge Amount"
        Me.ColumnHeader2.Width = 102
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Levy"
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Tax"
        Me.ColumnHeader3.Width = 63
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
        Me.btnAdd.Location = New System.Drawing.Point(512, 182)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(86, 31)
        Me.btnAdd.TabIndex = 1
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
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Enabled = False
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageIndex = 1
        Me.btnDelete.ImageList = Me.ImageList1
        Me.btnDelete.Location = New System.Drawing.Point(649, 182)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(86, 31)
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.ImageIndex = 3
        Me.btnExit.ImageList = Me.ImageList1
        Me.btnExit.Location = New System.Drawing.Point(915, 518)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(116, 31)
        Me.btnExit.TabIndex = 3
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.lblTransport)
        Me.UiGroupBox1.Controls.Add(Me.pnlCharges1)
        Me.UiGroupBox1.Controls.Add(Me.lnkDelivered1)
        Me.UiGroupBox1.Controls.Add(Me.pnlBalance)
        Me.UiGroupBox1.Controls.Add(Me.lblhousebilloflading)
        Me.UiGroupBox1.Controls.Add(Me.pnlUsingEstimate)
        Me.UiGroupBox1.Controls.Add(Me.Label14)
        Me.UiGroupBox1.Controls.Add(Me.lnkEstimates)
        Me.UiGroupBox1.Controls.Add(Me.txtNotes)
        Me.UiGroupBox1.Controls.Add(Me.lvResults)
        Me.UiGroupBox1.Controls.Add(Me.btnAdd)
        Me.UiGroupBox1.Controls.Add(Me.btnDelete)
        Me.UiGroupBox1.Location = New System.Drawing.Point(8, 254)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(954, 221)
        Me.UiGroupBox1.TabIndex = 1
        Me.UiGroupBox1.Text = "Invoice Details"
        '
        'lblTransport
        '
        Me.lblTransport.Location = New System.Drawing.Point(764, 12)
        Me.lblTransport.Name = "lblTransport"
        Me.lblTransport.Size = New System.Drawing.Size(21, 23)
        Me.lblTransport.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransport.TabIndex = 83
        Me.lblTransport.Values.Text = "d"
        Me.lblTransport.Visible = False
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
        Me.pnlCharges1.Controls.Add(Me.txtAmount)
        Me.pnlCharges1.Controls.Add(Me.cboChargeDescription)
        Me.pnlCharges1.Enabled = False
        Me.pnlCharges1.Location = New System.Drawing.Point(509, 41)
        Me.pnlCharges1.Name = "pnlCharges1"
        Me.pnlCharges1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.pnlCharges1.Size = New System.Drawing.Size(442, 131)
        Me.pnlCharges1.TabIndex = 0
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
        Me.chkbxIncl.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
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
        Me.chkbxWHT1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxWHT1.Location = New System.Drawing.Point(327, 105)
        Me.chkbxWHT1.Name = "chkbxWHT1"
        Me.chkbxWHT1.Size = New System.Drawing.Size(106, 20)
        Me.chkbxWHT1.TabIndex = 3
        Me.chkbxWHT1.Text = "Witholding Tax"
        Me.chkbxWHT1.Values.Text = "Witholding Tax"
        Me.chkbxWHT1.Visible = False
        '
        'lnkDelivered1
        '
        Me.lnkDelivered1.Location = New System.Drawing.Point(811, 12)
        Me.lnkDelivered1.Name = "lnkDelivered1"
        Me.lnkDelivered1.Size = New System.Drawing.Size(98, 20)
        Me.lnkDelivered1.TabIndex = 1
        Me.lnkDelivered1.Values.Text = "Cargo Delivered"
        '
        'pnlBalance
        '
        Me.pnlBalance.Controls.Add(Me.lnkAddDeposit)
        Me.pnlBalance.Controls.Add(Me.KryptonLabel4)
        Me.pnlBalance.Controls.Add(Me.lblDeposits)
        Me.pnlBalance.Controls.Add(Me.lblClientBalance)
        Me.pnlBalance.Controls.Add(Me.Label19)
        Me.pnlBalance.Location = New System.Drawing.Point(7, 13)
        Me.pnlBalance.Name = "pnlBalance"
        Me.pnlBalance.Size = New System.Drawing.Size(514, 24)
        Me.pnlBalance.TabIndex = 82
        Me.pnlBalance.Visible = False
        '
        'lnkAddDeposit
        '
        Me.lnkAddDeposit.Location = New System.Drawing.Point(433, 1)
        Me.lnkAddDeposit.Name = "lnkAddDeposit"
        Me.lnkAddDeposit.Size = New System.Drawing.Size(78, 20)
        Me.lnkAddDeposit.TabIndex = 85
        Me.lnkAddDeposit.Values.Text = "Add Deposit"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(225, 1)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(90, 20)
        Me.KryptonLabel4.TabIndex = 77
        Me.KryptonLabel4.Values.Text = "Curr. Deposits:"
        '
        'lblDeposits
        '
        Me.lblDeposits.Location = New System.Drawing.Point(325, 1)
        Me.lblDeposits.Name = "lblDeposits"
        Me.lblDeposits.Size = New System.Drawing.Size(17, 20)
        Me.lblDeposits.TabIndex = 78
        Me.lblDeposits.Values.Text = "0"
        '
        'lblClientBalance
        '
        Me.lblClientBalance.AutoSize = True
        Me.lblClientBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClientBalance.ForeColor = System.Drawing.Color.Red
        Me.lblClientBalance.Location = New System.Drawing.Point(123, 6)
        Me.lblClientBalance.Name = "lblClientBalance"
        Me.lblClientBalance.Size = New System.Drawing.Size(14, 13)
        Me.lblClientBalance.TabIndex = 76
        Me.lblClientBalance.Text = "0"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(3, 6)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(99, 15)
        Me.Label19.TabIndex = 75
        Me.Label19.Text = "Client's Balance:"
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
        'pnlUsingEstimate
        '
        Me.pnlUsingEstimate.BackColor = System.Drawing.Color.Transparent
        Me.pnlUsingEstimate.Controls.Add(Me.lblEstimateNo)
        Me.pnlUsingEstimate.Controls.Add(Me.lblUsingEstimate)
        Me.pnlUsingEstimate.ForeColor = System.Drawing.Color.Blue
        Me.pnlUsingEstimate.Location = New System.Drawing.Point(584, 11)
        Me.pnlUsingEstimate.Name = "pnlUsingEstimate"
        Me.pnlUsingEstimate.Size = New System.Drawing.Size(211, 25)
        Me.pnlUsingEstimate.TabIndex = 0
        Me.pnlUsingEstimate.Visible = False
        '
        'lblEstimateNo
        '
        Me.lblEstimateNo.AutoSize = True
        Me.lblEstimateNo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstimateNo.Location = New System.Drawing.Point(145, 4)
        Me.lblEstimateNo.Name = "lblEstimateNo"
        Me.lblEstimateNo.Size = New System.Drawing.Size(31, 14)
        Me.lblEstimateNo.TabIndex = 0
        Me.lblEstimateNo.Text = "nnn"
        '
        'lblUsingEstimate
        '
        Me.lblUsingEstimate.AutoSize = True
        Me.lblUsingEstimate.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsingEstimate.Location = New System.Drawing.Point(10, 3)
        Me.lblUsingEstimate.Name = "lblUsingEstimate"
        Me.lblUsingEstimate.Size = New System.Drawing.Size(126, 14)
        Me.lblUsingEstimate.TabIndex = 0
        Me.lblUsingEstimate.Text = "Using Estimate No."
        '
        'lnkEstimates
        '
        Me.lnkEstimates.AutoSize = True
        Me.lnkEstimates.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkEstimates.LinkColor = System.Drawing.Color.MidnightBlue
        Me.lnkEstimates.Location = New System.Drawing.Point(550, 16)
        Me.lnkEstimates.Name = "lnkEstimates"
        Me.lnkEstimates.Size = New System.Drawing.Size(153, 18)
        Me.lnkEstimates.TabIndex = 78
        Me.lnkEstimates.TabStop = True
        Me.lnkEstimates.Text = "Use Expenditure"
        Me.lnkEstimates.Visible = False
        '
        'btnFinalOK
        '
        Me.btnFinalOK.BackColor = System.Drawing.Color.Transparent
        Me.btnFinalOK.Enabled = False
        Me.btnFinalOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFinalOK.Image = CType(resources.GetObject("btnFinalOK.Image"), System.Drawing.Image)
        Me.btnFinalOK.ImageIndex = 5
        Me.btnFinalOK.ImageList = Me.ImageList1
        Me.btnFinalOK.Location = New System.Drawing.Point(737, 515)
        Me.btnFinalOK.Name = "btnFinalOK"
        Me.btnFinalOK.Size = New System.Drawing.Size(163, 36)
        Me.btnFinalOK.TabIndex = 2
        Me.btnFinalOK.Text = "&Save Invoice"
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
        Me.Panel1.Location = New System.Drawing.Point(7, 521)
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
        Me.Label10.Location = New System.Drawing.Point(461, 481)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(95, 16)
        Me.Label10.TabIndex = 78
        Me.Label10.Text = "Total Amount:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(314, 481)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(27, 14)
        Me.Label11.TabIndex = 78
        Me.Label11.Text = "Tax:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(7, 481)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(47, 14)
        Me.Label12.TabIndex = 78
        Me.Label12.Text = "Amount:"
        '
        'txtInvoiceTax
        '
        Me.txtInvoiceTax.BackColor = System.Drawing.Color.White
        Me.txtInvoiceTax.Location = New System.Drawing.Point(345, 481)
        Me.txtInvoiceTax.Name = "txtInvoiceTax"
        Me.txtInvoiceTax.ReadOnly = True
        Me.txtInvoiceTax.Size = New System.Drawing.Size(100, 20)
        Me.txtInvoiceTax.TabIndex = 79
        Me.txtInvoiceTax.Text = "0"
        '
        'txtInvoiceamount
        '
        Me.txtInvoiceamount.BackColor = System.Drawing.Color.White
        Me.txtInvoiceamount.Location = New System.Drawing.Point(62, 481)
        Me.txtInvoiceamount.Name = "txtInvoiceamount"
        Me.txtInvoiceamount.ReadOnly = True
        Me.txtInvoiceamount.Size = New System.Drawing.Size(100, 20)
        Me.txtInvoiceamount.TabIndex = 5
        '
        'txtTotalInvoiceAmount
        '
        Me.txtTotalInvoiceAmount.BackColor = System.Drawing.Color.White
        Me.txtTotalInvoiceAmount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalInvoiceAmount.Location = New System.Drawing.Point(561, 479)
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
        Me.KryptonHeader1.Size = New System.Drawing.Size(1047, 31)
        Me.KryptonHeader1.TabIndex = 80
        Me.KryptonHeader1.Values.Description = "Create a new customer invoice"
        Me.KryptonHeader1.Values.Heading = "Customer Invoice"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'KryptonLinkLabel1
        '
        Me.KryptonLinkLabel1.Location = New System.Drawing.Point(733, 480)
        Me.KryptonLinkLabel1.Name = "KryptonLinkLabel1"
        Me.KryptonLinkLabel1.Size = New System.Drawing.Size(100, 20)
        Me.KryptonLinkLabel1.TabIndex = 84
        Me.KryptonLinkLabel1.Values.Text = "Withholding Tax"
        Me.KryptonLinkLabel1.Visible = False
        '
        'lblWHT1
        '
        Me.lblWHT1.Location = New System.Drawing.Point(489, 536)
        Me.lblWHT1.Name = "lblWHT1"
        Me.lblWHT1.Size = New System.Drawing.Size(17, 20)
        Me.lblWHT1.TabIndex = 85
        Me.lblWHT1.Values.Text = "0"
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'ReportViewer1
        '
        Me.ReportViewer1.DocumentMapWidth = 8
        ReportDataSource4.Name = "dsFreight_dtInvoice"
        ReportDataSource4.Value = Me.dtInvoiceBindingSource
        ReportDataSource5.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource5.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource6.Name = "dsFreight_dtInvoiceDetails"
        ReportDataSource6.Value = Me.dtInvoiceDetailsBindingSource
        ReportDataSource7.Name = "dsFreight_dtCurrency"
        ReportDataSource7.Value = Me.dsFreightBindingSource
        ReportDataSource8.Name = "dsInvoice_Taxes"
        ReportDataSource8.Value = Me.dsInvoiceBindingSource
        ReportDataSource9.Name = "dsInvoice_dtcredits"
        ReportDataSource9.Value = Me.dtcreditsBindingSource
        ReportDataSource10.Name = "DAccounting_dtDiscount"
        ReportDataSource10.Value = Me.dtDiscountBindingSource
        ReportDataSource11.Name = "dsInvoice_dtPackageDescription"
        ReportDataSource11.Value = Me.dtPackageDescriptionBindingSource
        ReportDataSource12.Name = "dsFreight_dtTransitPort"
        ReportDataSource12.Value = Me.dtTransitPortBindingSource
        ReportDataSource13.Name = "dsInvoice_dtWaterMark"
        ReportDataSource13.Value = Me.dtWaterMarkBindingSource
        ReportDataSource14.Name = "DAccounting_dtBankName"
        ReportDataSource14.Value = Me.DAccountingBindingSource
        ReportDataSource15.Name = "dsContainers"
        ReportDataSource15.Value = Me.DtContainersBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource13)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource14)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource15)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptInvoice.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(968, 317)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(162, 24)
        Me.ReportViewer1.TabIndex = 86
        Me.ReportViewer1.Visible = False
        '
        'dsReportsBindingSource
        '
        Me.dsReportsBindingSource.DataMember = "dsReports"
        '
        'txtLevy
        '
        Me.txtLevy.BackColor = System.Drawing.Color.White
        Me.txtLevy.Location = New System.Drawing.Point(213, 481)
        Me.txtLevy.Name = "txtLevy"
        Me.txtLevy.ReadOnly = True
        Me.txtLevy.Size = New System.Drawing.Size(83, 20)
        Me.txtLevy.TabIndex = 88
        Me.txtLevy.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(169, 481)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 14)
        Me.Label9.TabIndex = 87
        Me.Label9.Text = "Levy:"
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.ForeColor = System.Drawing.Color.Red
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboCurrency.Location = New System.Drawing.Point(515, 222)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(82, 21)
        Me.cboCurrency.TabIndex = 74
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label4.Location = New System.Drawing.Point(466, 222)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 75
        Me.Label4.Text = "CURR:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(206, 530)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(137, 16)
        Me.Label22.TabIndex = 90
        Me.Label22.Text = "Account Receivable:"
        '
        'cboAccountsReceivable
        '
        Me.cboAccountsReceivable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAccountsReceivable.ForeColor = System.Drawing.Color.Red
        Me.cboAccountsReceivable.FormattingEnabled = True
        Me.cboAccountsReceivable.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboAccountsReceivable.Location = New System.Drawing.Point(345, 531)
        Me.cboAccountsReceivable.Name = "cboAccountsReceivable"
        Me.cboAccountsReceivable.Size = New System.Drawing.Size(383, 21)
        Me.cboAccountsReceivable.TabIndex = 91
        '
        'dtpDueDate
        '
        Me.dtpDueDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDueDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDueDate.Location = New System.Drawing.Point(898, 225)
        Me.dtpDueDate.Name = "dtpDueDate"
        Me.dtpDueDate.Size = New System.Drawing.Size(137, 20)
        Me.dtpDueDate.TabIndex = 92
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label23.Location = New System.Drawing.Point(832, 225)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(60, 14)
        Me.Label23.TabIndex = 93
        Me.Label23.Text = "DUE DATE:"
        '
        'cboTerms
        '
        Me.cboTerms.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTerms.ForeColor = System.Drawing.Color.Red
        Me.cboTerms.FormattingEnabled = True
        Me.cboTerms.Location = New System.Drawing.Point(676, 225)
        Me.cboTerms.Name = "cboTerms"
        Me.cboTerms.Size = New System.Drawing.Size(125, 21)
        Me.cboTerms.TabIndex = 94
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label24.Location = New System.Drawing.Point(603, 225)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(70, 14)
        Me.Label24.TabIndex = 95
        Me.Label24.Text = "PAY TERMS:"
        '
        'btnAddTerm
        '
        Me.btnAddTerm.Location = New System.Drawing.Point(807, 225)
        Me.btnAddTerm.Name = "btnAddTerm"
        Me.btnAddTerm.Size = New System.Drawing.Size(20, 25)
        Me.btnAddTerm.TabIndex = 96
        Me.btnAddTerm.Values.Text = "+"
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.Controls.Add(Me.cboDepositAccount)
        Me.Panel4.Controls.Add(Me.KryptonLabel8)
        Me.Panel4.Location = New System.Drawing.Point(213, 500)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(518, 30)
        Me.Panel4.TabIndex = 104
        '
        'cboDepositAccount
        '
        Me.cboDepositAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDepositAccount.FormattingEnabled = True
        Me.cboDepositAccount.Location = New System.Drawing.Point(132, 3)
        Me.cboDepositAccount.Name = "cboDepositAccount"
        Me.cboDepositAccount.Size = New System.Drawing.Size(383, 21)
        Me.cboDepositAccount.Sorted = True
        Me.cboDepositAccount.TabIndex = 93
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(42, 5)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(89, 19)
        Me.KryptonLabel8.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.TabIndex = 92
        Me.KryptonLabel8.Values.Text = "Deposit A/C:"
        '
        'cboAttention
        '
        Me.cboAttention.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAttention.ForeColor = System.Drawing.Color.Red
        Me.cboAttention.FormattingEnabled = True
        Me.cboAttention.Location = New System.Drawing.Point(317, 222)
        Me.cboAttention.Name = "cboAttention"
        Me.cboAttention.Size = New System.Drawing.Size(145, 21)
        Me.cboAttention.TabIndex = 105
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label25.Location = New System.Drawing.Point(241, 225)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(69, 13)
        Me.Label25.TabIndex = 106
        Me.Label25.Text = "CONTACT:"
        '
        'CboInvoiceType
        '
        Me.CboInvoiceType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboInvoiceType.ForeColor = System.Drawing.Color.Red
        Me.CboInvoiceType.FormattingEnabled = True
        Me.CboInvoiceType.Items.AddRange(New Object() {"INVOICE", "INTERIM INVOICE", "RECURRING INVOICE", "REIMBURSEMENT INVOICE", "CUSTOMS BOND INVOICE", "FINAL INVOICE", "SUPPLEMENTARY INVOICE"})
        Me.CboInvoiceType.Location = New System.Drawing.Point(75, 225)
        Me.CboInvoiceType.Name = "CboInvoiceType"
        Me.CboInvoiceType.Size = New System.Drawing.Size(157, 21)
        Me.CboInvoiceType.TabIndex = 107
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Red
        Me.Label26.Location = New System.Drawing.Point(7, 225)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(62, 12)
        Me.Label26.TabIndex = 108
        Me.Label26.Text = "INV. TYPE:"
        '
        'lnkAddContact
        '
        Me.lnkAddContact.AutoSize = True
        Me.lnkAddContact.Location = New System.Drawing.Point(359, 246)
        Me.lnkAddContact.Name = "lnkAddContact"
        Me.lnkAddContact.Size = New System.Drawing.Size(67, 14)
        Me.lnkAddContact.TabIndex = 109
        Me.lnkAddContact.TabStop = True
        Me.lnkAddContact.Text = "Add Contact"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label27.Location = New System.Drawing.Point(853, 477)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(95, 14)
        Me.Label27.TabIndex = 111
        Me.Label27.Text = "TERMS OF SALE:"
        '
        'cboTermsOfSale
        '
        Me.cboTermsOfSale.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTermsOfSale.ForeColor = System.Drawing.Color.Red
        Me.cboTermsOfSale.FormattingEnabled = True
        Me.cboTermsOfSale.Items.AddRange(New Object() {"", "INCOTERMS", "EX-WORKS", "FREE CARRIER (FCA)", "FREE ON BOARD (FOB)", "COST NETT FREIGHT (CNF)", "COST INSURANCE AND FREIGHT (CIF)", "DELIVERED AT TERMINAL (DAT)", "DELIVERED AT PLACE (DAP)", "FULL CONTAINER LOAD (FCL)", "LESS CONTAINER LOAD (LCL)", "TRANSIT SHIPMENT", "TRANSIT SHIPMENT - TBL"})
        Me.cboTermsOfSale.Location = New System.Drawing.Point(854, 492)
        Me.cboTermsOfSale.Name = "cboTermsOfSale"
        Me.cboTermsOfSale.Size = New System.Drawing.Size(190, 21)
        Me.cboTermsOfSale.TabIndex = 110
        '
        'lblRate
        '
        Me.lblRate.AutoSize = True
        Me.lblRate.ForeColor = System.Drawing.Color.Red
        Me.lblRate.Location = New System.Drawing.Point(514, 246)
        Me.lblRate.Name = "lblRate"
        Me.lblRate.Size = New System.Drawing.Size(13, 14)
        Me.lblRate.TabIndex = 112
        Me.lblRate.Text = "1"
        '
        'lnkRate
        '
        Me.lnkRate.AutoSize = True
        Me.lnkRate.Location = New System.Drawing.Point(471, 244)
        Me.lnkRate.Name = "lnkRate"
        Me.lnkRate.Size = New System.Drawing.Size(29, 14)
        Me.lnkRate.TabIndex = 113
        Me.lnkRate.TabStop = True
        Me.lnkRate.Text = "Rate"
        '
        'frmClientInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1047, 554)
        Me.ControlBox = False
        Me.Controls.Add(Me.lnkRate)
        Me.Controls.Add(Me.lblRate)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.cboTermsOfSale)
        Me.Controls.Add(Me.lnkAddContact)
        Me.Controls.Add(Me.CboInvoiceType)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.cboAttention)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.btnAddTerm)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.cboTerms)
        Me.Controls.Add(Me.dtpDueDate)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.cboAccountsReceivable)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.cboCurrency)
        Me.Controls.Add(Me.txtLevy)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.dtpTo)
        Me.Controls.Add(Me.dtpFrom)
        Me.Controls.Add(Me.lblWHT1)
        Me.Controls.Add(Me.KryptonLinkLabel1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.Controls.Add(Me.txtInvoiceamount)
        Me.Controls.Add(Me.pnlETA)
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
        Me.Name = "frmClientInvoice"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Invoice"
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
        CType(Me.lvClearingBilling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.pnlHouseBL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHouseBL.ResumeLayout(False)
        Me.pnlHouseBL.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBillOfLading.ResumeLayout(False)
        Me.pnlBillOfLading.PerformLayout()
        CType(Me.pnlSupplementary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSupplementary.ResumeLayout(False)
        Me.pnlSupplementary.PerformLayout()
        Me.pnlETA.ResumeLayout(False)
        Me.pnlETA.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.cmuDetailsMenu.ResumeLayout(False)
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        CType(Me.pnlCharges1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCharges1.ResumeLayout(False)
        Me.pnlCharges1.PerformLayout()
        Me.pnlCarNumber.ResumeLayout(False)
        Me.pnlCarNumber.PerformLayout()
        Me.pnlBalance.ResumeLayout(False)
        Me.pnlBalance.PerformLayout()
        Me.pnlUsingEstimate.ResumeLayout(False)
        Me.pnlUsingEstimate.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
