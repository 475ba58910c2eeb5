<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIFreightOutstandingInvoices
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
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.rptvInvoice = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dsFreightBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFreight = New FreightUI.dsFreight()
        Me.DtFreightInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtFreightInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'rptvInvoice
        '
        Me.rptvInvoice.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource2.Name = "dsInvoice"
        ReportDataSource2.Value = Me.DtFreightInvoiceBindingSource
        Me.rptvInvoice.LocalReport.DataSources.Add(ReportDataSource2)
        Me.rptvInvoice.LocalReport.ReportEmbeddedResource = "FreightUI.rptFreightInvoicesOutstanding.rdlc"
        Me.rptvInvoice.Location = New System.Drawing.Point(0, 0)
        Me.rptvInvoice.Name = "rptvInvoice"
        Me.rptvInvoice.Size = New System.Drawing.Size(923, 448)
        Me.rptvInvoice.TabIndex = 1
        '
        'dsFreightBindingSource
        '
        Me.dsFreightBindingSource.DataMember = "dtFreightInvoice"
        Me.dsFreightBindingSource.DataSource = GetType(FreightUI.dsFreight)
        '
        'DsFreight
        '
        Me.DsFreight.DataSetName = "dsFreight"
        Me.DsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtFreightInvoiceBindingSource
        '
        Me.DtFreightInvoiceBindingSource.DataMember = "dtFreightInvoice"
        Me.DtFreightInvoiceBindingSource.DataSource = Me.DsFreight
        '
        'UIFreightOutstandingInvoices
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(923, 448)
        Me.Controls.Add(Me.rptvInvoice)
        Me.Name = "UIFreightOutstandingInvoices"
        Me.Text = "Outstanding Freight Invoices"
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtFreightInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents rptvInvoice As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dsFreightBindingSource As BindingSource
    Friend WithEvents DtFreightInvoiceBindingSource As BindingSource
    Friend WithEvents DsFreight As dsFreight
End Class
