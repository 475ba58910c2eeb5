<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIFixedAssetReportList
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
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dsReportsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreightBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DAccountingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtFixedAssetsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReports = New FreightUI.dsReports()
        Me.DtCompanyDetailsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.DtDatesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.DtBankNameBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DAccounting = New FreightUI.DAccounting()
        Me.dtBankAccountBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCashAccountBFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtBankNameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DsFreightBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtFixedAssetsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCompanyDetailsBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAccountingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtFixedAssetsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDatesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBankNameBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBankAccountBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCashAccountBFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBankNameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFreightBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtFixedAssetsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyDetailsBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dsReportsBindingSource
        '
        Me.dsReportsBindingSource.DataMember = "dtFixedAssets"
        Me.dsReportsBindingSource.DataSource = GetType(FreightUI.dsReports)
        '
        'dsFreightBindingSource
        '
        Me.dsFreightBindingSource.DataMember = "dtCompanyDetails"
        Me.dsFreightBindingSource.DataSource = GetType(FreightUI.dsFreight)
        '
        'dsInvoiceBindingSource
        '
        Me.dsInvoiceBindingSource.DataMember = "dsInvoice"
        '
        'DAccountingBindingSource
        '
        Me.DAccountingBindingSource.DataMember = "DAccounting"
        '
        'DtFixedAssetsBindingSource
        '
        Me.DtFixedAssetsBindingSource.DataMember = "dtFixedAssets"
        Me.DtFixedAssetsBindingSource.DataSource = Me.DsReports
        '
        'DsReports
        '
        Me.DsReports.DataSetName = "dsReports"
        Me.DsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtCompanyDetailsBindingSource1
        '
        Me.DtCompanyDetailsBindingSource1.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource1.DataSource = Me.dsFreight
        '
        'dsFreight
        '
        Me.dsFreight.DataSetName = "dsFreight"
        Me.dsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtDatesBindingSource1
        '
        Me.DtDatesBindingSource1.DataMember = "dtDates"
        Me.DtDatesBindingSource1.DataSource = Me.dsInvoice
        '
        'dsInvoice
        '
        Me.dsInvoice.DataSetName = "dsInvoice"
        Me.dsInvoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtBankNameBindingSource1
        '
        Me.DtBankNameBindingSource1.DataMember = "dtBankName"
        Me.DtBankNameBindingSource1.DataSource = Me.DAccounting
        '
        'DAccounting
        '
        Me.DAccounting.DataSetName = "DAccounting"
        Me.DAccounting.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtBankAccountBindingSource
        '
        Me.dtBankAccountBindingSource.DataMember = "dtBankAccount"
        Me.dtBankAccountBindingSource.DataSource = Me.DAccounting
        '
        'dtCashAccountBFBindingSource
        '
        Me.dtCashAccountBFBindingSource.DataMember = "dtCashAccountBF"
        Me.dtCashAccountBFBindingSource.DataSource = Me.DAccounting
        '
        'dtCompanyDetailsBindingSource
        '
        Me.dtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.dtCompanyDetailsBindingSource.DataSource = Me.dsFreight
        '
        'dtDatesBindingSource
        '
        Me.dtDatesBindingSource.DataMember = "dtDates"
        Me.dtDatesBindingSource.DataSource = Me.dsInvoice
        '
        'dtBankNameBindingSource
        '
        Me.dtBankNameBindingSource.DataMember = "dtBankName"
        Me.dtBankNameBindingSource.DataSource = Me.DAccounting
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
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsReports_dtFixedAssets"
        ReportDataSource1.Value = Me.DtFixedAssetsBindingSource1
        ReportDataSource2.Name = "dtCompanyDetails"
        ReportDataSource2.Value = Me.DtCompanyDetailsBindingSource2
        ReportDataSource3.Name = "dsInvoice_dtDates"
        ReportDataSource3.Value = Me.dsInvoiceBindingSource
        ReportDataSource4.Name = "DAccounting_dtAssetRange"
        ReportDataSource4.Value = Me.DAccountingBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptFixedAssetsList.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 1)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(795, 521)
        Me.ReportViewer1.TabIndex = 2
        '
        'DsFreightBindingSource1
        '
        Me.DsFreightBindingSource1.DataSource = Me.dsFreight
        Me.DsFreightBindingSource1.Position = 0
        '
        'DtFixedAssetsBindingSource1
        '
        Me.DtFixedAssetsBindingSource1.DataMember = "dtFixedAssets"
        Me.DtFixedAssetsBindingSource1.DataSource = Me.DsReports
        '
        'DtCompanyDetailsBindingSource2
        '
        Me.DtCompanyDetailsBindingSource2.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource2.DataSource = Me.dsFreight
        '
        'UIFixedAssetReportList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(795, 523)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIFixedAssetReportList"
        Me.Text = "Fixed Asset List"
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAccountingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtFixedAssetsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDatesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBankNameBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBankAccountBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCashAccountBFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBankNameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFreightBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtFixedAssetsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyDetailsBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtBankAccountBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DAccounting As FreightUI.DAccounting
    Friend WithEvents dtCashAccountBFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtDatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoice As FreightUI.dsInvoice
    Friend WithEvents dtBankNameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsReportsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreightBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtFixedAssetsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsReports As FreightUI.dsReports
    Friend WithEvents DtCompanyDetailsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DsFreightBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtDatesBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtBankNameBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DAccountingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtFixedAssetsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtCompanyDetailsBindingSource2 As System.Windows.Forms.BindingSource
End Class
