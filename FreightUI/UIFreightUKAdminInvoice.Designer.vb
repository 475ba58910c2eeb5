<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIFreightUKAdminInvoice
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.DtFreightInvoiceBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.DtCompanyDetailsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreightBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.rptvInvoice = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.MySqlCommand1 = New MySql.Data.MySqlClient.MySqlCommand()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.rbFreightCommission = New System.Windows.Forms.RadioButton()
        Me.rbAdminFeeInvoice = New System.Windows.Forms.RadioButton()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.dtpInvoiceDate = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboClients = New Stimulsoft.Controls.StiComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dtFreightInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCurrencyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtFreightCurrencyRateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DtFreightInvoiceBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.dtFreightInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurrencyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtFreightCurrencyRateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtFreightInvoiceBindingSource1
        '
        Me.DtFreightInvoiceBindingSource1.DataMember = "dtFreightInvoice"
        Me.DtFreightInvoiceBindingSource1.DataSource = Me.dsFreight
        '
        'dsFreight
        '
        Me.dsFreight.DataSetName = "dsFreight"
        Me.dsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtCompanyDetailsBindingSource1
        '
        Me.DtCompanyDetailsBindingSource1.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource1.DataSource = Me.dsFreight
        '
        'dsFreightBindingSource
        '
        Me.dsFreightBindingSource.DataMember = "dtFreightInvoice"
        Me.dsFreightBindingSource.DataSource = GetType(FreightUI.dsFreight)
        '
        'rptvInvoice
        '
        Me.rptvInvoice.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsFreight_dtFreightInvoice"
        ReportDataSource1.Value = Me.DtFreightInvoiceBindingSource1
        ReportDataSource2.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource2.Value = Me.DtCompanyDetailsBindingSource1
        ReportDataSource3.Name = "dsFreight_dtCurrency"
        ReportDataSource3.Value = Me.DtCurrencyBindingSource1
        ReportDataSource4.Name = "dtfreightCurrencyRate"
        ReportDataSource4.Value = Me.DtFreightCurrencyRateBindingSource
        Me.rptvInvoice.LocalReport.DataSources.Add(ReportDataSource1)
        Me.rptvInvoice.LocalReport.DataSources.Add(ReportDataSource2)
        Me.rptvInvoice.LocalReport.DataSources.Add(ReportDataSource3)
        Me.rptvInvoice.LocalReport.DataSources.Add(ReportDataSource4)
        Me.rptvInvoice.LocalReport.ReportEmbeddedResource = "FreightUI.rptFreightUKAdminInvoice.rdlc"
        Me.rptvInvoice.Location = New System.Drawing.Point(0, 72)
        Me.rptvInvoice.Name = "rptvInvoice"
        Me.rptvInvoice.Size = New System.Drawing.Size(915, 504)
        Me.rptvInvoice.TabIndex = 0
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Me.MySqlCommand1
        Me.MySqlDataAdapter1.SelectCommand = Me.MySqlCommand1
        Me.MySqlDataAdapter1.UpdateCommand = Me.MySqlCommand1
        '
        'MySqlCommand1
        '
        Me.MySqlCommand1.CacheAge = 0
        Me.MySqlCommand1.Connection = Nothing
        Me.MySqlCommand1.EnableCaching = False
        Me.MySqlCommand1.Transaction = Nothing
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.Button1)
        Me.KryptonPanel1.Controls.Add(Me.rbFreightCommission)
        Me.KryptonPanel1.Controls.Add(Me.rbAdminFeeInvoice)
        Me.KryptonPanel1.Controls.Add(Me.LinkLabel1)
        Me.KryptonPanel1.Controls.Add(Me.dtpInvoiceDate)
        Me.KryptonPanel1.Controls.Add(Me.Label1)
        Me.KryptonPanel1.Controls.Add(Me.cboClients)
        Me.KryptonPanel1.Controls.Add(Me.Label9)
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Controls.Add(Me.dtpFrom)
        Me.KryptonPanel1.Controls.Add(Me.Label5)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel1.PanelBackStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(915, 73)
        Me.KryptonPanel1.TabIndex = 28
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(687, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(103, 23)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "Print"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'rbFreightCommission
        '
        Me.rbFreightCommission.AutoSize = True
        Me.rbFreightCommission.BackColor = System.Drawing.Color.Transparent
        Me.rbFreightCommission.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbFreightCommission.Location = New System.Drawing.Point(193, 11)
        Me.rbFreightCommission.Name = "rbFreightCommission"
        Me.rbFreightCommission.Size = New System.Drawing.Size(243, 20)
        Me.rbFreightCommission.TabIndex = 12
        Me.rbFreightCommission.TabStop = True
        Me.rbFreightCommission.Text = "Freight Commission && Doc. Fee"
        Me.rbFreightCommission.UseVisualStyleBackColor = False
        '
        'rbAdminFeeInvoice
        '
        Me.rbAdminFeeInvoice.AutoSize = True
        Me.rbAdminFeeInvoice.BackColor = System.Drawing.Color.Transparent
        Me.rbAdminFeeInvoice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbAdminFeeInvoice.Location = New System.Drawing.Point(12, 11)
        Me.rbAdminFeeInvoice.Name = "rbAdminFeeInvoice"
        Me.rbAdminFeeInvoice.Size = New System.Drawing.Size(154, 20)
        Me.rbAdminFeeInvoice.TabIndex = 12
        Me.rbAdminFeeInvoice.TabStop = True
        Me.rbAdminFeeInvoice.Text = "Admin Fee Invoice"
        Me.rbAdminFeeInvoice.UseVisualStyleBackColor = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Location = New System.Drawing.Point(837, 12)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(66, 13)
        Me.LinkLabel1.TabIndex = 11
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "List Invoices"
        Me.LinkLabel1.Visible = False
        '
        'dtpInvoiceDate
        '
        Me.dtpInvoiceDate.CustomFormat = "dd MMM yyyy"
        Me.dtpInvoiceDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpInvoiceDate.Location = New System.Drawing.Point(545, 11)
        Me.dtpInvoiceDate.Name = "dtpInvoiceDate"
        Me.dtpInvoiceDate.Size = New System.Drawing.Size(118, 20)
        Me.dtpInvoiceDate.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(461, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 15)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Invoice Date:"
        '
        'cboClients
        '
        Me.cboClients.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cboClients.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboClients.FormattingEnabled = True
        Me.cboClients.Location = New System.Drawing.Point(70, 45)
        Me.cboClients.Name = "cboClients"
        Me.cboClients.Size = New System.Drawing.Size(286, 21)
        Me.cboClients.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(15, 45)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 15)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Clients:"
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(687, 41)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(103, 23)
        Me.btnRefresh.TabIndex = 4
        Me.btnRefresh.Text = "Generate"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "dd MMM yyyy"
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(525, 43)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(156, 20)
        Me.dtpFrom.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(378, 45)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(144, 16)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Select Freight Month:"
        '
        'dtFreightInvoiceBindingSource
        '
        Me.dtFreightInvoiceBindingSource.DataMember = "dtFreightInvoice"
        Me.dtFreightInvoiceBindingSource.DataSource = Me.dsFreight
        '
        'dtCompanyDetailsBindingSource
        '
        Me.dtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.dtCompanyDetailsBindingSource.DataSource = Me.dsFreight
        '
        'DtCurrencyBindingSource1
        '
        Me.DtCurrencyBindingSource1.DataMember = "dtCurrency"
        Me.DtCurrencyBindingSource1.DataSource = Me.dsFreight
        '
        'DtFreightCurrencyRateBindingSource
        '
        Me.DtFreightCurrencyRateBindingSource.DataMember = "dtFreightCurrencyRate"
        Me.DtFreightCurrencyRateBindingSource.DataSource = Me.dsFreight
        '
        'dtCurrencyBindingSource
        '
        Me.dtCurrencyBindingSource.DataMember = "dtCurrency"
        Me.dtCurrencyBindingSource.DataSource = Me.dsFreight
        '
        'UIFreightUKAdminInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(915, 576)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.rptvInvoice)
        Me.Name = "UIFreightUKAdminInvoice"
        Me.Text = "Freight Principal Admin Fee Invoice"
        CType(Me.DtFreightInvoiceBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.dtFreightInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurrencyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtFreightCurrencyRateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rptvInvoice As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtFreightInvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents MySqlCommand1 As MySql.Data.MySqlClient.MySqlCommand
    Friend WithEvents dtCurrencyBindingSource As BindingSource
    Friend WithEvents DtFreightCurrencyRateBindingSource As BindingSource
    Friend WithEvents DtCurrencyBindingSource1 As BindingSource
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents dtpFrom As DateTimePicker
    Friend WithEvents Label5 As Label
    Friend WithEvents btnRefresh As Button
    Friend WithEvents cboClients As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents dtpInvoiceDate As DateTimePicker
    Friend WithEvents Label1 As Label
    Friend WithEvents dsFreightBindingSource As BindingSource
    Friend WithEvents DtFreightInvoiceBindingSource1 As BindingSource
    Friend WithEvents DtCompanyDetailsBindingSource1 As BindingSource
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents rbFreightCommission As RadioButton
    Friend WithEvents rbAdminFeeInvoice As RadioButton
    Friend WithEvents Button1 As Button
End Class
