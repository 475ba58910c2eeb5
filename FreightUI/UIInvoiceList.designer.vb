Partial Class UIInvoiceList
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIInvoiceList))
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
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
        Me.dsFreightBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtInvoiceDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtcreditsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.dtDiscountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DAccounting = New FreightUI.DAccounting()
        Me.dtPackageDescriptionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtTransitPortBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtWaterMarkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DAccountingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtContainersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReports = New FreightUI.dsReports()
        Me.dtpYear = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.lblOHseId = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblClientID = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblresults = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmsEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsPrintDetailedInvoice = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmuPrintCheckedInvoices = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsInvoicePayments = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsDeleteInvoice = New System.Windows.Forms.ToolStripMenuItem()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsCheckBox = New System.Windows.Forms.ToolStripButton()
        Me.tsMultiInvoice = New System.Windows.Forms.ToolStripDropDownButton()
        Me.SimpleInvoieToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.QtyInvoiceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsEditBill = New System.Windows.Forms.ToolStripButton()
        Me.tsPrintInvoice = New System.Windows.Forms.ToolStripButton()
        Me.tsPrint1 = New System.Windows.Forms.ToolStripButton()
        Me.tsReceivePayment = New System.Windows.Forms.ToolStripButton()
        Me.tsInvoicePayments = New System.Windows.Forms.ToolStripButton()
        Me.tsBtnDeleteInvoice = New System.Windows.Forms.ToolStripButton()
        Me.tsDebitNote = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsGenDebNote = New System.Windows.Forms.ToolStripButton()
        Me.tsPrintLX300 = New System.Windows.Forms.ToolStripButton()
        Me.tsApplyWHT = New System.Windows.Forms.ToolStripButton()
        Me.tsDeleteUnpaidInvoice = New System.Windows.Forms.ToolStripButton()
        Me.tsPrintCategory = New System.Windows.Forms.ToolStripButton()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblSearchBL = New System.Windows.Forms.Label()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.txtMasterBillofLading = New System.Windows.Forms.TextBox()
        Me.lnkPendingInvoices = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.cboClients = New Stimulsoft.Controls.StiComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.dsReportsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lvInvoiceList = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn6 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn11 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn7 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn8 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn9 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.lvInvSummary = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn12 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn15 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn16 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn17 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn18 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn10 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtcreditsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDiscountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtPackageDescriptionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtTransitPortBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtWaterMarkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAccountingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtContainersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvInvoiceList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvInvSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dsFreightBindingSource
        '
        Me.dsFreightBindingSource.DataMember = "dsFreight"
        '
        'dtCompanyDetailsBindingSource
        '
        Me.dtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.dtCompanyDetailsBindingSource.DataSource = Me.dsFreight
        '
        'dsFreight
        '
        Me.dsFreight.DataSetName = "dsFreight"
        Me.dsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtInvoiceDetailsBindingSource
        '
        Me.dtInvoiceDetailsBindingSource.DataMember = "dtInvoiceDetails"
        Me.dtInvoiceDetailsBindingSource.DataSource = Me.dsFreight
        '
        'dsInvoiceBindingSource
        '
        Me.dsInvoiceBindingSource.DataMember = "dtTaxes1"
        Me.dsInvoiceBindingSource.DataSource = GetType(FreightUI.dsInvoice)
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
        'dtInvoiceBindingSource
        '
        Me.dtInvoiceBindingSource.DataMember = "dtInvoice"
        Me.dtInvoiceBindingSource.DataSource = Me.dsInvoice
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
        Me.DAccountingBindingSource.DataMember = "dtBankName"
        Me.DAccountingBindingSource.DataSource = GetType(FreightUI.DAccounting)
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
        'dtpYear
        '
        Me.dtpYear.CustomFormat = "MMMM-yyyy"
        Me.dtpYear.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpYear.Location = New System.Drawing.Point(198, 372)
        Me.dtpYear.Name = "dtpYear"
        Me.dtpYear.Size = New System.Drawing.Size(146, 21)
        Me.dtpYear.TabIndex = 0
        Me.dtpYear.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(106, 376)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Select Year:"
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(478, 374)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Search Invoice List:"
        Me.Label2.Visible = False
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(600, 370)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(201, 21)
        Me.txtSearch.TabIndex = 3
        Me.txtSearch.Visible = False
        '
        'lblOHseId
        '
        Me.lblOHseId.AutoSize = True
        Me.lblOHseId.Location = New System.Drawing.Point(139, 423)
        Me.lblOHseId.Name = "lblOHseId"
        Me.lblOHseId.Size = New System.Drawing.Size(45, 15)
        Me.lblOHseId.TabIndex = 2
        Me.lblOHseId.Text = "Label2"
        Me.lblOHseId.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(190, 429)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(51, 15)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "OHseID"
        Me.Label5.Visible = False
        '
        'lblClientID
        '
        Me.lblClientID.AutoSize = True
        Me.lblClientID.Location = New System.Drawing.Point(242, 403)
        Me.lblClientID.Name = "lblClientID"
        Me.lblClientID.Size = New System.Drawing.Size(45, 15)
        Me.lblClientID.TabIndex = 2
        Me.lblClientID.Text = "Label2"
        Me.lblClientID.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(190, 404)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "ClientID"
        Me.Label3.Visible = False
        '
        'lblresults
        '
        Me.lblresults.AutoSize = True
        Me.lblresults.Location = New System.Drawing.Point(139, 403)
        Me.lblresults.Name = "lblresults"
        Me.lblresults.Size = New System.Drawing.Size(45, 15)
        Me.lblresults.TabIndex = 2
        Me.lblresults.Text = "Label2"
        Me.lblresults.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmsEdit, Me.EditToolStripMenuItem, Me.cmsPrintDetailedInvoice, Me.cmuPrintCheckedInvoices, Me.cmsInvoicePayments, Me.cmsDeleteInvoice})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(195, 136)
        '
        'cmsEdit
        '
        Me.cmsEdit.Name = "cmsEdit"
        Me.cmsEdit.Size = New System.Drawing.Size(194, 22)
        Me.cmsEdit.Text = "E&dit"
        Me.cmsEdit.Visible = False
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.EditToolStripMenuItem.Text = "Invoice Details"
        '
        'cmsPrintDetailedInvoice
        '
        Me.cmsPrintDetailedInvoice.Name = "cmsPrintDetailedInvoice"
        Me.cmsPrintDetailedInvoice.Size = New System.Drawing.Size(194, 22)
        Me.cmsPrintDetailedInvoice.Text = "&Print Detailed Invoice"
        '
        'cmuPrintCheckedInvoices
        '
        Me.cmuPrintCheckedInvoices.Name = "cmuPrintCheckedInvoices"
        Me.cmuPrintCheckedInvoices.Size = New System.Drawing.Size(194, 22)
        Me.cmuPrintCheckedInvoices.Text = "Print Checked Invoices"
        Me.cmuPrintCheckedInvoices.Visible = False
        '
        'cmsInvoicePayments
        '
        Me.cmsInvoicePayments.Name = "cmsInvoicePayments"
        Me.cmsInvoicePayments.Size = New System.Drawing.Size(194, 22)
        Me.cmsInvoicePayments.Text = "Invoice Payments"
        '
        'cmsDeleteInvoice
        '
        Me.cmsDeleteInvoice.Name = "cmsDeleteInvoice"
        Me.cmsDeleteInvoice.Size = New System.Drawing.Size(194, 22)
        Me.cmsDeleteInvoice.Text = "De&lete"
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsCheckBox, Me.tsMultiInvoice, Me.tsEditBill, Me.tsPrintInvoice, Me.tsPrint1, Me.tsReceivePayment, Me.tsInvoicePayments, Me.tsBtnDeleteInvoice, Me.tsDebitNote, Me.ToolStripSeparator1, Me.tsGenDebNote, Me.tsPrintLX300, Me.tsApplyWHT, Me.tsDeleteUnpaidInvoice, Me.tsPrintCategory})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 57)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1000, 25)
        Me.ToolStrip1.TabIndex = 6
        Me.ToolStrip1.Text = "Add Bill"
        '
        'tsCheckBox
        '
        Me.tsCheckBox.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsCheckBox.Image = CType(resources.GetObject("tsCheckBox.Image"), System.Drawing.Image)
        Me.tsCheckBox.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsCheckBox.Name = "tsCheckBox"
        Me.tsCheckBox.Size = New System.Drawing.Size(23, 22)
        Me.tsCheckBox.Text = "Show / Hide Checkboxes"
        '
        'tsMultiInvoice
        '
        Me.tsMultiInvoice.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsMultiInvoice.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SimpleInvoieToolStripMenuItem, Me.QtyInvoiceToolStripMenuItem})
        Me.tsMultiInvoice.Image = CType(resources.GetObject("tsMultiInvoice.Image"), System.Drawing.Image)
        Me.tsMultiInvoice.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsMultiInvoice.Name = "tsMultiInvoice"
        Me.tsMultiInvoice.Size = New System.Drawing.Size(29, 22)
        Me.tsMultiInvoice.Text = "ToolStripDropDownButton1"
        '
        'SimpleInvoieToolStripMenuItem
        '
        Me.SimpleInvoieToolStripMenuItem.Name = "SimpleInvoieToolStripMenuItem"
        Me.SimpleInvoieToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.SimpleInvoieToolStripMenuItem.Text = "Simple Invoice"
        '
        'QtyInvoiceToolStripMenuItem
        '
        Me.QtyInvoiceToolStripMenuItem.Name = "QtyInvoiceToolStripMenuItem"
        Me.QtyInvoiceToolStripMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.QtyInvoiceToolStripMenuItem.Text = "Qty Invoice"
        '
        'tsEditBill
        '
        Me.tsEditBill.Enabled = False
        Me.tsEditBill.Image = CType(resources.GetObject("tsEditBill.Image"), System.Drawing.Image)
        Me.tsEditBill.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsEditBill.Name = "tsEditBill"
        Me.tsEditBill.Size = New System.Drawing.Size(103, 22)
        Me.tsEditBill.Text = "Invoice Details"
        '
        'tsPrintInvoice
        '
        Me.tsPrintInvoice.Enabled = False
        Me.tsPrintInvoice.Image = CType(resources.GetObject("tsPrintInvoice.Image"), System.Drawing.Image)
        Me.tsPrintInvoice.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsPrintInvoice.Name = "tsPrintInvoice"
        Me.tsPrintInvoice.Size = New System.Drawing.Size(109, 22)
        Me.tsPrintInvoice.Text = "Invoice Preview"
        '
        'tsPrint1
        '
        Me.tsPrint1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsPrint1.Image = CType(resources.GetObject("tsPrint1.Image"), System.Drawing.Image)
        Me.tsPrint1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsPrint1.Name = "tsPrint1"
        Me.tsPrint1.Size = New System.Drawing.Size(23, 22)
        Me.tsPrint1.Text = "Print 2"
        '
        'tsReceivePayment
        '
        Me.tsReceivePayment.Image = CType(resources.GetObject("tsReceivePayment.Image"), System.Drawing.Image)
        Me.tsReceivePayment.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsReceivePayment.Name = "tsReceivePayment"
        Me.tsReceivePayment.Size = New System.Drawing.Size(117, 22)
        Me.tsReceivePayment.Text = "Receive Payment"
        '
        'tsInvoicePayments
        '
        Me.tsInvoicePayments.Enabled = False
        Me.tsInvoicePayments.Image = CType(resources.GetObject("tsInvoicePayments.Image"), System.Drawing.Image)
        Me.tsInvoicePayments.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsInvoicePayments.Name = "tsInvoicePayments"
        Me.tsInvoicePayments.Size = New System.Drawing.Size(120, 22)
        Me.tsInvoicePayments.Text = "Invoice Payments"
        '
        'tsBtnDeleteInvoice
        '
        Me.tsBtnDeleteInvoice.Image = CType(resources.GetObject("tsBtnDeleteInvoice.Image"), System.Drawing.Image)
        Me.tsBtnDeleteInvoice.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsBtnDeleteInvoice.Name = "tsBtnDeleteInvoice"
        Me.tsBtnDeleteInvoice.Size = New System.Drawing.Size(122, 22)
        Me.tsBtnDeleteInvoice.Text = "Apply Credit Note"
        '
        'tsDebitNote
        '
        Me.tsDebitNote.Enabled = False
        Me.tsDebitNote.Image = CType(resources.GetObject("tsDebitNote.Image"), System.Drawing.Image)
        Me.tsDebitNote.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsDebitNote.Name = "tsDebitNote"
        Me.tsDebitNote.Size = New System.Drawing.Size(84, 22)
        Me.tsDebitNote.Text = "Debit Note"
        Me.tsDebitNote.Visible = False
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tsGenDebNote
        '
        Me.tsGenDebNote.Enabled = False
        Me.tsGenDebNote.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsGenDebNote.Name = "tsGenDebNote"
        Me.tsGenDebNote.Size = New System.Drawing.Size(95, 22)
        Me.tsGenDebNote.Text = "Gen. Debit Note"
        Me.tsGenDebNote.Visible = False
        '
        'tsPrintLX300
        '
        Me.tsPrintLX300.Image = CType(resources.GetObject("tsPrintLX300.Image"), System.Drawing.Image)
        Me.tsPrintLX300.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsPrintLX300.Name = "tsPrintLX300"
        Me.tsPrintLX300.Size = New System.Drawing.Size(89, 22)
        Me.tsPrintLX300.Text = "Print LX 300"
        '
        'tsApplyWHT
        '
        Me.tsApplyWHT.Image = CType(resources.GetObject("tsApplyWHT.Image"), System.Drawing.Image)
        Me.tsApplyWHT.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsApplyWHT.Name = "tsApplyWHT"
        Me.tsApplyWHT.Size = New System.Drawing.Size(87, 22)
        Me.tsApplyWHT.Text = "Apply WHT"
        '
        'tsDeleteUnpaidInvoice
        '
        Me.tsDeleteUnpaidInvoice.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsDeleteUnpaidInvoice.Image = CType(resources.GetObject("tsDeleteUnpaidInvoice.Image"), System.Drawing.Image)
        Me.tsDeleteUnpaidInvoice.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsDeleteUnpaidInvoice.Name = "tsDeleteUnpaidInvoice"
        Me.tsDeleteUnpaidInvoice.Size = New System.Drawing.Size(85, 22)
        Me.tsDeleteUnpaidInvoice.Text = "Delete Invoice"
        '
        'tsPrintCategory
        '
        Me.tsPrintCategory.Image = CType(resources.GetObject("tsPrintCategory.Image"), System.Drawing.Image)
        Me.tsPrintCategory.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsPrintCategory.Name = "tsPrintCategory"
        Me.tsPrintCategory.Size = New System.Drawing.Size(142, 20)
        Me.tsPrintCategory.Text = "Charge Group Invoice"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lblSearchBL)
        Me.KryptonPanel1.Controls.Add(Me.btnOK)
        Me.KryptonPanel1.Controls.Add(Me.txtMasterBillofLading)
        Me.KryptonPanel1.Controls.Add(Me.lnkPendingInvoices)
        Me.KryptonPanel1.Controls.Add(Me.cboClients)
        Me.KryptonPanel1.Controls.Add(Me.Label9)
        Me.KryptonPanel1.Controls.Add(Me.dtpTo)
        Me.KryptonPanel1.Controls.Add(Me.dtpFrom)
        Me.KryptonPanel1.Controls.Add(Me.cboDate)
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Controls.Add(Me.Label6)
        Me.KryptonPanel1.Controls.Add(Me.Label7)
        Me.KryptonPanel1.Controls.Add(Me.Label8)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonPanel1.Size = New System.Drawing.Size(1000, 57)
        Me.KryptonPanel1.TabIndex = 5
        '
        'lblSearchBL
        '
        Me.lblSearchBL.AutoSize = True
        Me.lblSearchBL.BackColor = System.Drawing.Color.Transparent
        Me.lblSearchBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSearchBL.Location = New System.Drawing.Point(746, 11)
        Me.lblSearchBL.Name = "lblSearchBL"
        Me.lblSearchBL.Size = New System.Drawing.Size(157, 13)
        Me.lblSearchBL.TabIndex = 78
        Me.lblSearchBL.Text = "Search BL/AWB/INV NO.:"
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnOK.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOK.ForeColor = System.Drawing.Color.White
        Me.btnOK.Location = New System.Drawing.Point(931, 25)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(57, 25)
        Me.btnOK.TabIndex = 79
        Me.btnOK.Text = "O&K"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'txtMasterBillofLading
        '
        Me.txtMasterBillofLading.Location = New System.Drawing.Point(749, 27)
        Me.txtMasterBillofLading.Name = "txtMasterBillofLading"
        Me.txtMasterBillofLading.Size = New System.Drawing.Size(156, 21)
        Me.txtMasterBillofLading.TabIndex = 77
        '
        'lnkPendingInvoices
        '
        Me.lnkPendingInvoices.Location = New System.Drawing.Point(233, 5)
        Me.lnkPendingInvoices.Name = "lnkPendingInvoices"
        Me.lnkPendingInvoices.Size = New System.Drawing.Size(103, 20)
        Me.lnkPendingInvoices.TabIndex = 7
        Me.lnkPendingInvoices.Values.Text = "Pending Invoices"
        '
        'cboClients
        '
        Me.cboClients.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClients.FormattingEnabled = True
        Me.cboClients.Location = New System.Drawing.Point(446, 26)
        Me.cboClients.Name = "cboClients"
        Me.cboClients.Size = New System.Drawing.Size(286, 22)
        Me.cboClients.TabIndex = 5
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(443, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 15)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Clients:"
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(220, 31)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(132, 20)
        Me.dtpTo.TabIndex = 2
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFrom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(51, 31)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(133, 20)
        Me.dtpFrom.TabIndex = 2
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(51, 3)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(171, 22)
        Me.cboDate.TabIndex = 0
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(358, 29)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(67, 23)
        Me.btnRefresh.TabIndex = 3
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(190, 34)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 15)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "To:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(9, 33)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 15)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "From:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(4, 3)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 15)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Dates:"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 550)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1000, 22)
        Me.StatusStrip1.TabIndex = 7
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ReportViewer1
        '
        ReportDataSource1.Name = "dsFreight_dtInvoice"
        ReportDataSource1.Value = Me.dsFreightBindingSource
        ReportDataSource2.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource2.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource3.Name = "dsFreight_dtInvoiceDetails"
        ReportDataSource3.Value = Me.dtInvoiceDetailsBindingSource
        ReportDataSource4.Name = "dsFreight_dtCurrency"
        ReportDataSource4.Value = Me.dsFreightBindingSource
        ReportDataSource5.Name = "dsInvoice_Taxes"
        ReportDataSource5.Value = Me.dsInvoiceBindingSource
        ReportDataSource6.Name = "dsInvoice_dtcredits"
        ReportDataSource6.Value = Me.dtcreditsBindingSource
        ReportDataSource7.Name = "DAccounting_dtDiscount"
        ReportDataSource7.Value = Me.dtDiscountBindingSource
        ReportDataSource8.Name = "dsInvoice_dtPackageDescription"
        ReportDataSource8.Value = Me.dtPackageDescriptionBindingSource
        ReportDataSource9.Name = "dsInvoice_dtInvoice"
        ReportDataSource9.Value = Me.dtInvoiceBindingSource
        ReportDataSource10.Name = "dsFreight_dtTransitPort"
        ReportDataSource10.Value = Me.dtTransitPortBindingSource
        ReportDataSource11.Name = "dsInvoice_dtWaterMark"
        ReportDataSource11.Value = Me.dtWaterMarkBindingSource
        ReportDataSource12.Name = "DAccounting_dtBankName"
        ReportDataSource12.Value = Me.DAccountingBindingSource
        ReportDataSource13.Name = "dsContainers"
        ReportDataSource13.Value = Me.DtContainersBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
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
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptInvoice.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 489)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(284, 58)
        Me.ReportViewer1.TabIndex = 8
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
        Me.dsReportsBindingSource.DataMember = "dtContainers"
        Me.dsReportsBindingSource.DataSource = GetType(FreightUI.dsReports)
        '
        'lvInvoiceList
        '
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn2)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn3)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn1)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn4)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn5)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn6)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn11)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn7)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn8)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn9)
        Me.lvInvoiceList.AllColumns.Add(Me.OlvColumn10)
        Me.lvInvoiceList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvInvoiceList.CellEditUseWholeCell = False
        Me.lvInvoiceList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn2, Me.OlvColumn3, Me.OlvColumn1, Me.OlvColumn4, Me.OlvColumn5, Me.OlvColumn6, Me.OlvColumn11, Me.OlvColumn7, Me.OlvColumn8, Me.OlvColumn9, Me.OlvColumn10})
        Me.lvInvoiceList.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvInvoiceList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvInvoiceList.FullRowSelect = True
        Me.lvInvoiceList.GridLines = True
        Me.lvInvoiceList.HideSelection = False
        Me.lvInvoiceList.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvInvoiceList.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvInvoiceList.Location = New System.Drawing.Point(0, 85)
        Me.lvInvoiceList.Name = "lvInvoiceList"
        Me.lvInvoiceList.Size = New System.Drawing.Size(1000, 359)
        Me.lvInvoiceList.SortGroupItemsByPrimaryColumn = False
        Me.lvInvoiceList.TabIndex = 126
        Me.lvInvoiceList.UseCompatibleStateImageBehavior = False
        Me.lvInvoiceList.View = System.Windows.Forms.View.Details
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "Currency.currencysymbol"
        Me.OlvColumn2.Text = "Currency"
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "invoicedate"
        Me.OlvColumn3.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn3.Text = "Date"
        Me.OlvColumn3.Width = 100
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "invoicenumber"
        Me.OlvColumn1.Text = "Invoice Number"
        Me.OlvColumn1.Width = 100
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "client.name"
        Me.OlvColumn4.Text = "Client Name"
        Me.OlvColumn4.Width = 189
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "norrarix.billoflading"
        Me.OlvColumn5.Text = "Document #"
        Me.OlvColumn5.Width = 100
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "invoiceamount"
        Me.OlvColumn6.AspectToStringFormat = "{0:N}"
        Me.OlvColumn6.Text = " Invoice Amount"
        Me.OlvColumn6.Width = 100
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "Credit.amountpaid"
        Me.OlvColumn11.AspectToStringFormat = "{0:N}"
        Me.OlvColumn11.Text = "Credit"
        Me.OlvColumn11.Width = 100
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "totalamountpaid"
        Me.OlvColumn7.AspectToStringFormat = "{0:N}"
        Me.OlvColumn7.Text = "Paid"
        Me.OlvColumn7.Width = 100
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "Discount1"
        Me.OlvColumn8.Text = "Discount"
        Me.OlvColumn8.Width = 100
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "TotalAmountDue"
        Me.OlvColumn9.AspectToStringFormat = "{0:N}"
        Me.OlvColumn9.Text = "Amount Due"
        Me.OlvColumn9.Width = 100
        '
        'lvInvSummary
        '
        Me.lvInvSummary.AllColumns.Add(Me.OlvColumn12)
        Me.lvInvSummary.AllColumns.Add(Me.OlvColumn15)
        Me.lvInvSummary.AllColumns.Add(Me.OlvColumn16)
        Me.lvInvSummary.AllColumns.Add(Me.OlvColumn17)
        Me.lvInvSummary.AllColumns.Add(Me.OlvColumn18)
        Me.lvInvSummary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvInvSummary.CellEditUseWholeCell = False
        Me.lvInvSummary.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn12, Me.OlvColumn15, Me.OlvColumn16, Me.OlvColumn17, Me.OlvColumn18})
        Me.lvInvSummary.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvInvSummary.FullRowSelect = True
        Me.lvInvSummary.GridLines = True
        Me.lvInvSummary.HideSelection = False
        Me.lvInvSummary.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvInvSummary.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvInvSummary.Location = New System.Drawing.Point(3, 447)
        Me.lvInvSummary.Name = "lvInvSummary"
        Me.lvInvSummary.ShowGroups = False
        Me.lvInvSummary.Size = New System.Drawing.Size(1000, 99)
        Me.lvInvSummary.TabIndex = 127
        Me.lvInvSummary.UseCompatibleStateImageBehavior = False
        Me.lvInvSummary.View = System.Windows.Forms.View.Details
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "Currency.currencysymbol"
        Me.OlvColumn12.Text = "Currency"
        Me.OlvColumn12.Width = 171
        '
        'OlvColumn15
        '
        Me.OlvColumn15.AspectName = "invoiceamount"
        Me.OlvColumn15.AspectToStringFormat = "{0:N}"
        Me.OlvColumn15.Text = "Total Inv. Amt"
        Me.OlvColumn15.Width = 200
        '
        'OlvColumn16
        '
        Me.OlvColumn16.AspectName = "amoundue"
        Me.OlvColumn16.AspectToStringFormat = "{0:N}"
        Me.OlvColumn16.Text = "Total Amount Due"
        Me.OlvColumn16.Width = 149
        '
        'OlvColumn17
        '
        Me.OlvColumn17.AspectName = "totalamountpaid"
        Me.OlvColumn17.AspectToStringFormat = "{0:N}"
        Me.OlvColumn17.Text = "Total Amount Paid"
        Me.OlvColumn17.Width = 173
        '
        'OlvColumn18
        '
        Me.OlvColumn18.AspectName = "Discount"
        Me.OlvColumn18.AspectToStringFormat = "{0:N}"
        Me.OlvColumn18.Text = "Total Discount"
        Me.OlvColumn18.Width = 116
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "QtyInvoice"
        Me.OlvColumn10.Text = "QtyInv"
        '
        'UIInvoiceList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 572)
        Me.Controls.Add(Me.lvInvSummary)
        Me.Controls.Add(Me.lvInvoiceList)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.dtpYear)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtSearch)
        Me.Controls.Add(Me.lblOHseId)
        Me.Controls.Add(Me.lblresults)
        Me.Controls.Add(Me.lblClientID)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "UIInvoiceList"
        Me.Text = "Invoice List"
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInvoiceDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtcreditsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDiscountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtPackageDescriptionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtTransitPortBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtWaterMarkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAccountingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtContainersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvInvoiceList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvInvSummary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
