<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UISalaries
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
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UISalaries))
        Me.DtAllProcessedSalariesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPayRollStuff = New FreightUI.dsPayRollStuff()
        Me.DtCompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtSSFPercentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtTiersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnCancelAsync = New System.Windows.Forms.Button()
        Me.lblProcessResult = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.cmsDeleteInvoice = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsPrintDetailedInvoice = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmsInvoicePayments = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel7 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblResults = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblTotalGross = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblTotalSSF = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblTotalIncomeTax = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblNet = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lvProcessedSalaries = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn52 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn93 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn6 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn7 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn8 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.tsProcessSalaries = New System.Windows.Forms.ToolStripButton()
        Me.tsPrintPaySlip = New System.Windows.Forms.ToolStripButton()
        Me.tsPayment = New System.Windows.Forms.ToolStripButton()
        Me.tsSavePDF = New System.Windows.Forms.ToolStripButton()
        Me.tsEmailEmployee = New System.Windows.Forms.ToolStripButton()
        Me.tsUncheckAll = New System.Windows.Forms.ToolStripButton()
        Me.tsCheckAll = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        CType(Me.DtAllProcessedSalariesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPayRollStuff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtSSFPercentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTiersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.lvProcessedSalaries, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtAllProcessedSalariesBindingSource
        '
        Me.DtAllProcessedSalariesBindingSource.DataMember = "dtAllProcessedSalaries"
        Me.DtAllProcessedSalariesBindingSource.DataSource = Me.DsPayRollStuff
        '
        'DsPayRollStuff
        '
        Me.DsPayRollStuff.DataSetName = "dsPayRollStuff"
        Me.DsPayRollStuff.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtCompanyBindingSource
        '
        Me.DtCompanyBindingSource.DataMember = "dtCompany"
        Me.DtCompanyBindingSource.DataSource = Me.DsPayRollStuff
        '
        'DtCurrencyBindingSource
        '
        Me.DtCurrencyBindingSource.DataMember = "dtCurrency"
        Me.DtCurrencyBindingSource.DataSource = Me.DsPayRollStuff
        '
        'DtSSFPercentBindingSource
        '
        Me.DtSSFPercentBindingSource.DataMember = "dtSSFPercent"
        Me.DtSSFPercentBindingSource.DataSource = Me.DsPayRollStuff
        '
        'DtTiersBindingSource
        '
        Me.DtTiersBindingSource.DataMember = "dtTiers"
        Me.DtTiersBindingSource.DataSource = Me.DsPayRollStuff
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsCheckAll, Me.tsUncheckAll, Me.ToolStripSeparator2, Me.tsProcessSalaries, Me.tsPrintPaySlip, Me.tsPayment, Me.ToolStripSeparator1, Me.tsSavePDF, Me.tsEmailEmployee})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 57)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(942, 25)
        Me.ToolStrip1.TabIndex = 19
        Me.ToolStrip1.Text = "Add Bill"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.Panel1)
        Me.KryptonPanel1.Controls.Add(Me.TextBox1)
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Controls.Add(Me.dtpFrom)
        Me.KryptonPanel1.Controls.Add(Me.Label4)
        Me.KryptonPanel1.Controls.Add(Me.Label7)
        Me.KryptonPanel1.Controls.Add(Me.Label8)
        Me.KryptonPanel1.Controls.Add(Me.cboDate)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonPanel1.Size = New System.Drawing.Size(942, 57)
        Me.KryptonPanel1.TabIndex = 18
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnCancelAsync)
        Me.Panel1.Controls.Add(Me.lblProcessResult)
        Me.Panel1.Location = New System.Drawing.Point(778, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(130, 53)
        Me.Panel1.TabIndex = 6
        '
        'btnCancelAsync
        '
        Me.btnCancelAsync.Location = New System.Drawing.Point(82, 28)
        Me.btnCancelAsync.Name = "btnCancelAsync"
        Me.btnCancelAsync.Size = New System.Drawing.Size(37, 23)
        Me.btnCancelAsync.TabIndex = 1
        Me.btnCancelAsync.Text = "OK"
        Me.btnCancelAsync.UseVisualStyleBackColor = True
        '
        'lblProcessResult
        '
        Me.lblProcessResult.AutoSize = True
        Me.lblProcessResult.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProcessResult.ForeColor = System.Drawing.Color.Red
        Me.lblProcessResult.Location = New System.Drawing.Point(5, 4)
        Me.lblProcessResult.Name = "lblProcessResult"
        Me.lblProcessResult.Size = New System.Drawing.Size(11, 16)
        Me.lblProcessResult.TabIndex = 0
        Me.lblProcessResult.Text = "."
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(701, 22)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(71, 20)
        Me.TextBox1.TabIndex = 4
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(509, 20)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(67, 23)
        Me.btnRefresh.TabIndex = 3
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "MMMM  -  yyyy"
        Me.dtpFrom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(332, 20)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(171, 20)
        Me.dtpFrom.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(622, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 15)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Search List:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(239, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 15)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Salary Date:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 15)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Dates:"
        Me.Label8.Visible = False
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"This month", "Last month", "This year", "Last year"})
        Me.cboDate.Location = New System.Drawing.Point(50, 20)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(183, 21)
        Me.cboDate.TabIndex = 0
        Me.cboDate.Visible = False
        '
        'cmsDeleteInvoice
        '
        Me.cmsDeleteInvoice.Name = "cmsDeleteInvoice"
        Me.cmsDeleteInvoice.Size = New System.Drawing.Size(183, 22)
        Me.cmsDeleteInvoice.Text = "De&lete"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditToolStripMenuItem, Me.cmsPrintDetailedInvoice, Me.cmsInvoicePayments, Me.cmsDeleteInvoice})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(184, 92)
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(183, 22)
        Me.EditToolStripMenuItem.Text = "Invoice Details"
        '
        'cmsPrintDetailedInvoice
        '
        Me.cmsPrintDetailedInvoice.Name = "cmsPrintDetailedInvoice"
        Me.cmsPrintDetailedInvoice.Size = New System.Drawing.Size(183, 22)
        Me.cmsPrintDetailedInvoice.Text = "&Print Detailed Invoice"
        '
        'cmsInvoicePayments
        '
        Me.cmsInvoicePayments.Name = "cmsInvoicePayments"
        Me.cmsInvoicePayments.Size = New System.Drawing.Size(183, 22)
        Me.cmsInvoicePayments.Text = "Invoice Payments"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel7, Me.lblResults, Me.ToolStripStatusLabel1, Me.lblTotalGross, Me.ToolStripStatusLabel3, Me.lblTotalSSF, Me.ToolStripStatusLabel2, Me.lblTotalIncomeTax, Me.ToolStripStatusLabel5, Me.lblNet})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 443)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(942, 22)
        Me.StatusStrip1.TabIndex = 20
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel7
        '
        Me.ToolStripStatusLabel7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripStatusLabel7.Name = "ToolStripStatusLabel7"
        Me.ToolStripStatusLabel7.Size = New System.Drawing.Size(121, 17)
        Me.ToolStripStatusLabel7.Text = "No. Of. Employees:"
        '
        'lblResults
        '
        Me.lblResults.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResults.ForeColor = System.Drawing.Color.Red
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(15, 17)
        Me.lblResults.Text = "0"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(79, 17)
        Me.ToolStripStatusLabel1.Text = "Total Gross:"
        '
        'lblTotalGross
        '
        Me.lblTotalGross.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalGross.ForeColor = System.Drawing.Color.Red
        Me.lblTotalGross.Name = "lblTotalGross"
        Me.lblTotalGross.Size = New System.Drawing.Size(15, 17)
        Me.lblTotalGross.Text = "0"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(68, 17)
        Me.ToolStripStatusLabel3.Text = "Total SSF:"
        '
        'lblTotalSSF
        '
        Me.lblTotalSSF.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalSSF.ForeColor = System.Drawing.Color.Red
        Me.lblTotalSSF.Name = "lblTotalSSF"
        Me.lblTotalSSF.Size = New System.Drawing.Size(15, 17)
        Me.lblTotalSSF.Text = "0"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(116, 17)
        Me.ToolStripStatusLabel2.Text = "Total Income Tax:"
        '
        'lblTotalIncomeTax
        '
        Me.lblTotalIncomeTax.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalIncomeTax.ForeColor = System.Drawing.Color.Red
        Me.lblTotalIncomeTax.Name = "lblTotalIncomeTax"
        Me.lblTotalIncomeTax.Size = New System.Drawing.Size(15, 17)
        Me.lblTotalIncomeTax.Text = "0"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(93, 17)
        Me.ToolStripStatusLabel5.Text = "Total Net Pay:"
        '
        'lblNet
        '
        Me.lblNet.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNet.ForeColor = System.Drawing.Color.Red
        Me.lblNet.Name = "lblNet"
        Me.lblNet.Size = New System.Drawing.Size(15, 17)
        Me.lblNet.Text = "0"
        '
        'lvProcessedSalaries
        '
        Me.lvProcessedSalaries.AllColumns.Add(Me.OlvColumn52)
        Me.lvProcessedSalaries.AllColumns.Add(Me.OlvColumn93)
        Me.lvProcessedSalaries.AllColumns.Add(Me.OlvColumn1)
        Me.lvProcessedSalaries.AllColumns.Add(Me.OlvColumn3)
        Me.lvProcessedSalaries.AllColumns.Add(Me.OlvColumn4)
        Me.lvProcessedSalaries.AllColumns.Add(Me.OlvColumn5)
        Me.lvProcessedSalaries.AllColumns.Add(Me.OlvColumn6)
        Me.lvProcessedSalaries.AllColumns.Add(Me.OlvColumn7)
        Me.lvProcessedSalaries.AllColumns.Add(Me.OlvColumn8)
        Me.lvProcessedSalaries.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lvProcessedSalaries.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.SingleClick
        Me.lvProcessedSalaries.CellEditUseWholeCell = False
        Me.lvProcessedSalaries.CheckBoxes = True
        Me.lvProcessedSalaries.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn52, Me.OlvColumn93, Me.OlvColumn1, Me.OlvColumn3, Me.OlvColumn4, Me.OlvColumn5, Me.OlvColumn6, Me.OlvColumn7, Me.OlvColumn8})
        Me.lvProcessedSalaries.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvProcessedSalaries.FullRowSelect = True
        Me.lvProcessedSalaries.GridLines = True
        Me.lvProcessedSalaries.HideSelection = False
        Me.lvProcessedSalaries.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvProcessedSalaries.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvProcessedSalaries.Location = New System.Drawing.Point(0, 85)
        Me.lvProcessedSalaries.Name = "lvProcessedSalaries"
        Me.lvProcessedSalaries.ShowGroups = False
        Me.lvProcessedSalaries.Size = New System.Drawing.Size(942, 347)
        Me.lvProcessedSalaries.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvProcessedSalaries.TabIndex = 135
        Me.lvProcessedSalaries.UseCompatibleStateImageBehavior = False
        Me.lvProcessedSalaries.View = System.Windows.Forms.View.Details
        '
        'OlvColumn52
        '
        Me.OlvColumn52.AspectName = "employee.CompleteName"
        Me.OlvColumn52.IsEditable = False
        Me.OlvColumn52.Text = "Employee"
        Me.OlvColumn52.Width = 190
        '
        'OlvColumn93
        '
        Me.OlvColumn93.AspectName = "employee.Dept.name"
        Me.OlvColumn93.IsEditable = False
        Me.OlvColumn93.Text = "Dept"
        Me.OlvColumn93.Width = 100
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "basicsalary.basicsalary"
        Me.OlvColumn1.Text = "Basic Salary"
        Me.OlvColumn1.Width = 99
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "Allowance"
        Me.OlvColumn3.Text = "Allowance"
        Me.OlvColumn3.Width = 106
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "ssfdeduction"
        Me.OlvColumn4.Text = "Employee SSF"
        Me.OlvColumn4.Width = 92
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "taxableincome"
        Me.OlvColumn5.Text = "Tax. Income"
        Me.OlvColumn5.Width = 104
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "incometax"
        Me.OlvColumn6.Text = "Employee Tax"
        Me.OlvColumn6.Width = 92
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "loans"
        Me.OlvColumn7.Text = "Loans"
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "takehome"
        Me.OlvColumn8.Text = "Net To Pay"
        Me.OlvColumn8.Width = 84
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsPayRollStuff_dtAllProcessedSalaries"
        ReportDataSource1.Value = Me.DtAllProcessedSalariesBindingSource
        ReportDataSource2.Name = "dsPayRollStuff_dtCompany"
        ReportDataSource2.Value = Me.DtCompanyBindingSource
        ReportDataSource3.Name = "dtCurrency"
        ReportDataSource3.Value = Me.DtCurrencyBindingSource
        ReportDataSource4.Name = "dtSSFPercent"
        ReportDataSource4.Value = Me.DtSSFPercentBindingSource
        ReportDataSource5.Name = "dtTiers"
        ReportDataSource5.Value = Me.DtTiersBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.RptPaySlipAll.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(294, 188)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(534, 74)
        Me.ReportViewer1.TabIndex = 136
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'tsProcessSalaries
        '
        Me.tsProcessSalaries.Image = CType(resources.GetObject("tsProcessSalaries.Image"), System.Drawing.Image)
        Me.tsProcessSalaries.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsProcessSalaries.Name = "tsProcessSalaries"
        Me.tsProcessSalaries.Size = New System.Drawing.Size(109, 22)
        Me.tsProcessSalaries.Text = "Process Salaries"
        '
        'tsPrintPaySlip
        '
        Me.tsPrintPaySlip.Enabled = False
        Me.tsPrintPaySlip.Image = CType(resources.GetObject("tsPrintPaySlip.Image"), System.Drawing.Image)
        Me.tsPrintPaySlip.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsPrintPaySlip.Name = "tsPrintPaySlip"
        Me.tsPrintPaySlip.Size = New System.Drawing.Size(96, 22)
        Me.tsPrintPaySlip.Text = "Print Pay Slip"
        '
        'tsPayment
        '
        Me.tsPayment.Image = CType(resources.GetObject("tsPayment.Image"), System.Drawing.Image)
        Me.tsPayment.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsPayment.Name = "tsPayment"
        Me.tsPayment.Size = New System.Drawing.Size(88, 22)
        Me.tsPayment.Text = "Pay Salaries"
        Me.tsPayment.Visible = False
        '
        'tsSavePDF
        '
        Me.tsSavePDF.Image = CType(resources.GetObject("tsSavePDF.Image"), System.Drawing.Image)
        Me.tsSavePDF.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsSavePDF.Name = "tsSavePDF"
        Me.tsSavePDF.Size = New System.Drawing.Size(134, 22)
        Me.tsSavePDF.Text = "Save Payslips to PDF"
        Me.tsSavePDF.Visible = False
        '
        'tsEmailEmployee
        '
        Me.tsEmailEmployee.Image = CType(resources.GetObject("tsEmailEmployee.Image"), System.Drawing.Image)
        Me.tsEmailEmployee.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsEmailEmployee.Name = "tsEmailEmployee"
        Me.tsEmailEmployee.Size = New System.Drawing.Size(175, 22)
        Me.tsEmailEmployee.Text = "Email Payslips to Employees"
        '
        'tsUncheckAll
        '
        Me.tsUncheckAll.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsUncheckAll.Image = CType(resources.GetObject("tsUncheckAll.Image"), System.Drawing.Image)
        Me.tsUncheckAll.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsUncheckAll.Name = "tsUncheckAll"
        Me.tsUncheckAll.Size = New System.Drawing.Size(23, 22)
        Me.tsUncheckAll.Text = "ToolStripButton1"
        '
        'tsCheckAll
        '
        Me.tsCheckAll.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsCheckAll.Image = CType(resources.GetObject("tsCheckAll.Image"), System.Drawing.Image)
        Me.tsCheckAll.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsCheckAll.Name = "tsCheckAll"
        Me.tsCheckAll.Size = New System.Drawing.Size(23, 22)
        Me.tsCheckAll.Text = "Check All"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'UISalaries
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(942, 465)
        Me.Controls.Add(Me.lvProcessedSalaries)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UISalaries"
        Me.Text = "Salaries"
        CType(Me.DtAllProcessedSalariesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPayRollStuff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtSSFPercentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTiersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.lvProcessedSalaries, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tsPrintPaySlip As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsPayment As System.Windows.Forms.ToolStripButton
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsProcessSalaries As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cmsDeleteInvoice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents EditToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsPrintDetailedInvoice As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmsInvoicePayments As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblTotalGross As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblTotalSSF As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblTotalIncomeTax As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblNet As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel7 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblResults As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsSavePDF As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsEmailEmployee As System.Windows.Forms.ToolStripButton
    Friend WithEvents lvProcessedSalaries As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn52 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn93 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn6 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn8 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnCancelAsync As System.Windows.Forms.Button
    Friend WithEvents lblProcessResult As System.Windows.Forms.Label
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DtAllProcessedSalariesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsPayRollStuff As FreightUI.dsPayRollStuff
    Friend WithEvents DtCompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtCurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtTiersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtSSFPercentBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents tsUncheckAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsCheckAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
End Class
