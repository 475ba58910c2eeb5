<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIFreightInvoice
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
        Me.dtFreightInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.rptvInvoice = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.MySqlCommand1 = New MySql.Data.MySqlClient.MySqlCommand()
        Me.DtFreightCurrencyRateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCurrencyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtFreightInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtFreightCurrencyRateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurrencyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtFreightInvoiceBindingSource
        '
        Me.dtFreightInvoiceBindingSource.DataMember = "dtFreightInvoice"
        Me.dtFreightInvoiceBindingSource.DataSource = Me.dsFreight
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
        'dtCurrencyBindingSource
        '
        Me.dtCurrencyBindingSource.DataMember = "dtCurrency"
        Me.dtCurrencyBindingSource.DataSource = Me.dsFreight
        '
        'rptvInvoice
        '
        Me.rptvInvoice.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsFreight_dtFreightInvoice"
        ReportDataSource1.Value = Me.dtFreightInvoiceBindingSource
        ReportDataSource2.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource2.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource3.Name = "dsFreight_dtCurrency"
        ReportDataSource3.Value = Me.DtCurrencyBindingSource1
        ReportDataSource4.Name = "dtfreightCurrencyRate"
        ReportDataSource4.Value = Me.DtFreightCurrencyRateBindingSource
        Me.rptvInvoice.LocalReport.DataSources.Add(ReportDataSource1)
        Me.rptvInvoice.LocalReport.DataSources.Add(ReportDataSource2)
        Me.rptvInvoice.LocalReport.DataSources.Add(ReportDataSource3)
        Me.rptvInvoice.LocalReport.DataSources.Add(ReportDataSource4)
        Me.rptvInvoice.LocalReport.ReportEmbeddedResource = "FreightUI.rptFreightInvoice.rdlc"
        Me.rptvInvoice.Location = New System.Drawing.Point(0, 0)
        Me.rptvInvoice.Name = "rptvInvoice"
        Me.rptvInvoice.Size = New System.Drawing.Size(827, 576)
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
        'DtFreightCurrencyRateBindingSource
        '
        Me.DtFreightCurrencyRateBindingSource.DataMember = "dtFreightCurrencyRate"
        Me.DtFreightCurrencyRateBindingSource.DataSource = Me.dsFreight
        '
        'DtCurrencyBindingSource1
        '
        Me.DtCurrencyBindingSource1.DataMember = "dtCurrency"
        Me.DtCurrencyBindingSource1.DataSource = Me.dsFreight
        '
        'UIFreightInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(827, 576)
        Me.Controls.Add(Me.rptvInvoice)
        Me.Name = "UIFreightInvoice"
        Me.Text = "Freight Invoice"
        CType(Me.dtFreightInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtFreightCurrencyRateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurrencyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rptvInvoice As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtFreightInvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents MySqlCommand1 As MySql.Data.MySqlClient.MySqlCommand
    Friend WithEvents dtCurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtFreightCurrencyRateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtCurrencyBindingSource1 As System.Windows.Forms.BindingSource
End Class
