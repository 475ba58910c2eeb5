<Global.System.Serializable(), _
Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIEstimateDebitNote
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
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtEstimateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsOtherExpenses = New FreightUI.dsOtherExpenses()
        Me.dtPackageDescriptionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.rptEstimateDebitNote = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.MySqlDataAdapter2 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.TaxesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtcreditsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtEstimateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtPackageDescriptionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtcreditsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'dtEstimateBindingSource
        '
        Me.dtEstimateBindingSource.DataMember = "dtEstimate"
        Me.dtEstimateBindingSource.DataSource = Me.dsOtherExpenses
        '
        'dsOtherExpenses
        '
        Me.dsOtherExpenses.DataSetName = "dsOtherExpenses"
        Me.dsOtherExpenses.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtPackageDescriptionBindingSource
        '
        Me.dtPackageDescriptionBindingSource.DataMember = "dtPackageDescription"
        Me.dtPackageDescriptionBindingSource.DataSource = Me.dsInvoice
        '
        'dsInvoice
        '
        Me.dsInvoice.DataSetName = "dsInvoice"
        Me.dsInvoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'rptEstimateDebitNote
        '
        Me.rptEstimateDebitNote.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource1.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource2.Name = "dsOtherExpenses_dtEstimate"
        ReportDataSource2.Value = Me.dtEstimateBindingSource
        ReportDataSource3.Name = "dsInvoice_dtPackageDescription"
        ReportDataSource3.Value = Me.dtPackageDescriptionBindingSource
        ReportDataSource4.Name = "dsInvoice_Taxes"
        ReportDataSource4.Value = Me.TaxesBindingSource
        ReportDataSource5.Name = "dsInvoice_dtcredits"
        ReportDataSource5.Value = Me.dtcreditsBindingSource
        Me.rptEstimateDebitNote.LocalReport.DataSources.Add(ReportDataSource1)
        Me.rptEstimateDebitNote.LocalReport.DataSources.Add(ReportDataSource2)
        Me.rptEstimateDebitNote.LocalReport.DataSources.Add(ReportDataSource3)
        Me.rptEstimateDebitNote.LocalReport.DataSources.Add(ReportDataSource4)
        Me.rptEstimateDebitNote.LocalReport.DataSources.Add(ReportDataSource5)
        Me.rptEstimateDebitNote.LocalReport.ReportEmbeddedResource = "FreightUI.rptEstimateDebitNote.rdlc"
        Me.rptEstimateDebitNote.Location = New System.Drawing.Point(0, 0)
        Me.rptEstimateDebitNote.Name = "rptEstimateDebitNote"
        Me.rptEstimateDebitNote.Size = New System.Drawing.Size(660, 511)
        Me.rptEstimateDebitNote.TabIndex = 0
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'MySqlDataAdapter2
        '
        Me.MySqlDataAdapter2.DeleteCommand = Nothing
        Me.MySqlDataAdapter2.InsertCommand = Nothing
        Me.MySqlDataAdapter2.SelectCommand = Nothing
        Me.MySqlDataAdapter2.UpdateCommand = Nothing
        '
        'TaxesBindingSource
        '
        Me.TaxesBindingSource.DataMember = "Taxes"
        Me.TaxesBindingSource.DataSource = Me.dsInvoice
        '
        'dtcreditsBindingSource
        '
        Me.dtcreditsBindingSource.DataMember = "dtcredits"
        Me.dtcreditsBindingSource.DataSource = Me.dsInvoice
        '
        'UIEstimateDebitNote
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(660, 511)
        Me.Controls.Add(Me.rptEstimateDebitNote)
        Me.Name = "UIEstimateDebitNote"
        Me.Text = "Estimate Debit Note"
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtEstimateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtPackageDescriptionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaxesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtcreditsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rptEstimateDebitNote As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtEstimateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsOtherExpenses As FreightUI.dsOtherExpenses
    Friend WithEvents dtPackageDescriptionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoice As FreightUI.dsInvoice
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Private WithEvents MySqlDataAdapter2 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents TaxesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtcreditsBindingSource As System.Windows.Forms.BindingSource
End Class
