<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UIFreightOpenInvoices
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dtOpenInvoicesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.dsInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.rbFreight = New System.Windows.Forms.RadioButton()
        Me.rbClearing = New System.Windows.Forms.RadioButton()
        Me.DtDatesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCompanyDetailsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtOpenInvoicesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtOpenInvoicesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDatesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtOpenInvoicesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtOpenInvoicesBindingSource
        '
        Me.dtOpenInvoicesBindingSource.DataMember = "dtOpenInvoices"
        Me.dtOpenInvoicesBindingSource.DataSource = Me.dsInvoice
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
        'dtDatesBindingSource
        '
        Me.dtDatesBindingSource.DataMember = "dtDates"
        Me.dtDatesBindingSource.DataSource = Me.dsInvoice
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsInvoice_dtOpenInvoices"
        ReportDataSource1.Value = Me.DtOpenInvoicesBindingSource1
        ReportDataSource2.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource2.Value = Me.DtCompanyDetailsBindingSource1
        ReportDataSource3.Name = "dsInvoice_dtDates"
        ReportDataSource3.Value = Me.DtDatesBindingSource1
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptFreightOpenInvoices.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 35)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(779, 588)
        Me.ReportViewer1.TabIndex = 4
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'dsInvoiceBindingSource
        '
        Me.dsInvoiceBindingSource.DataMember = "dtOpenInvoices"
        Me.dsInvoiceBindingSource.DataSource = GetType(FreightUI.dsInvoice)
        '
        'rbFreight
        '
        Me.rbFreight.AutoSize = True
        Me.rbFreight.Location = New System.Drawing.Point(103, 12)
        Me.rbFreight.Name = "rbFreight"
        Me.rbFreight.Size = New System.Drawing.Size(57, 17)
        Me.rbFreight.TabIndex = 5
        Me.rbFreight.Text = "Freight"
        Me.rbFreight.UseVisualStyleBackColor = True
        '
        'rbClearing
        '
        Me.rbClearing.AutoSize = True
        Me.rbClearing.Checked = True
        Me.rbClearing.Location = New System.Drawing.Point(12, 12)
        Me.rbClearing.Name = "rbClearing"
        Me.rbClearing.Size = New System.Drawing.Size(63, 17)
        Me.rbClearing.TabIndex = 5
        Me.rbClearing.TabStop = True
        Me.rbClearing.Text = "Clearing"
        Me.rbClearing.UseVisualStyleBackColor = True
        '
        'DtDatesBindingSource1
        '
        Me.DtDatesBindingSource1.DataMember = "dtDates"
        Me.DtDatesBindingSource1.DataSource = Me.dsInvoice
        '
        'DtCompanyDetailsBindingSource1
        '
        Me.DtCompanyDetailsBindingSource1.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource1.DataSource = Me.dsFreight
        '
        'DtOpenInvoicesBindingSource1
        '
        Me.DtOpenInvoicesBindingSource1.DataMember = "dtOpenInvoices"
        Me.DtOpenInvoicesBindingSource1.DataSource = Me.dsInvoice
        '
        'UIFreightOpenInvoices
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(781, 622)
        Me.Controls.Add(Me.rbClearing)
        Me.Controls.Add(Me.rbFreight)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIFreightOpenInvoices"
        Me.Text = "Open Invoices - Freight and clearing"
        CType(Me.dtOpenInvoicesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDatesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtOpenInvoicesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents dsFreight As dsFreight
    Friend WithEvents dsInvoice As dsInvoice
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtOpenInvoicesBindingSource As BindingSource
    Friend WithEvents dtCompanyDetailsBindingSource As BindingSource
    Friend WithEvents dtDatesBindingSource As BindingSource
    Friend WithEvents dsInvoiceBindingSource As BindingSource
    Friend WithEvents rbFreight As RadioButton
    Friend WithEvents rbClearing As RadioButton
    Friend WithEvents DtOpenInvoicesBindingSource1 As BindingSource
    Friend WithEvents DtCompanyDetailsBindingSource1 As BindingSource
    Friend WithEvents DtDatesBindingSource1 As BindingSource
End Class
