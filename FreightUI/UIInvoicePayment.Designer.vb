<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIInvoicePayment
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
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dtClientPaymentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtcreditsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtPackageItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtPackageVehiclesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.DtCompanyDetailsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCurrencyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtcreditsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtPackageItemsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtPackageVehiclesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtClientPaymentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtcreditsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtPackageItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtPackageVehiclesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurrencyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtcreditsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtPackageItemsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtPackageVehiclesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtClientPaymentBindingSource
        '
        Me.dtClientPaymentBindingSource.DataMember = "dtClientPayment"
        Me.dtClientPaymentBindingSource.DataSource = Me.dsInvoice
        '
        'dsInvoice
        '
        Me.dsInvoice.DataSetName = "dsInvoice"
        Me.dsInvoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'dtCurrencyBindingSource
        '
        Me.dtCurrencyBindingSource.DataMember = "dtCurrency"
        Me.dtCurrencyBindingSource.DataSource = Me.dsFreight
        '
        'dtcreditsBindingSource
        '
        Me.dtcreditsBindingSource.DataMember = "dtcredits"
        Me.dtcreditsBindingSource.DataSource = Me.dsInvoice
        '
        'dtPackageItemsBindingSource
        '
        Me.dtPackageItemsBindingSource.DataMember = "dtPackageItems"
        Me.dtPackageItemsBindingSource.DataSource = Me.dsFreight
        '
        'dtPackageVehiclesBindingSource
        '
        Me.dtPackageVehiclesBindingSource.DataMember = "dtPackageVehicles"
        Me.dtPackageVehiclesBindingSource.DataSource = Me.dsFreight
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dtClientPayment"
        ReportDataSource1.Value = Me.dtClientPaymentBindingSource
        ReportDataSource2.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource2.Value = Me.DtCompanyDetailsBindingSource1
        ReportDataSource3.Name = "dsFreight_dtCurrency"
        ReportDataSource3.Value = Me.DtCurrencyBindingSource1
        ReportDataSource4.Name = "dsInvoice_dtcredits"
        ReportDataSource4.Value = Me.DtcreditsBindingSource1
        ReportDataSource5.Name = "dsFreight_dtPackageItems"
        ReportDataSource5.Value = Me.DtPackageItemsBindingSource1
        ReportDataSource6.Name = "dsFreight_dtPackageVehicles"
        ReportDataSource6.Value = Me.DtPackageVehiclesBindingSource1
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.Report3.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(797, 510)
        Me.ReportViewer1.TabIndex = 0
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'DtCompanyDetailsBindingSource1
        '
        Me.DtCompanyDetailsBindingSource1.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource1.DataSource = Me.dsFreight
        '
        'DtCurrencyBindingSource1
        '
        Me.DtCurrencyBindingSource1.DataMember = "dtCurrency"
        Me.DtCurrencyBindingSource1.DataSource = Me.dsFreight
        '
        'DtcreditsBindingSource1
        '
        Me.DtcreditsBindingSource1.DataMember = "dtcredits"
        Me.DtcreditsBindingSource1.DataSource = Me.dsInvoice
        '
        'DtPackageItemsBindingSource1
        '
        Me.DtPackageItemsBindingSource1.DataMember = "dtPackageItems"
        Me.DtPackageItemsBindingSource1.DataSource = Me.dsFreight
        '
        'DtPackageVehiclesBindingSource1
        '
        Me.DtPackageVehiclesBindingSource1.DataMember = "dtPackageVehicles"
        Me.DtPackageVehiclesBindingSource1.DataSource = Me.dsFreight
        '
        'UIInvoicePayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(797, 510)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIInvoicePayment"
        Me.Text = "Invoice Payment"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.dtClientPaymentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtcreditsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtPackageItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtPackageVehiclesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurrencyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtcreditsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtPackageItemsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtPackageVehiclesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtClientPaymentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoice As FreightUI.dsInvoice
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtCurrencyBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtcreditsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtPackageItemsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtPackageVehiclesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtCompanyDetailsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtCurrencyBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtcreditsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtPackageItemsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtPackageVehiclesBindingSource1 As System.Windows.Forms.BindingSource
End Class
