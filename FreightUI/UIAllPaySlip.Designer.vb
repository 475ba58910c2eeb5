<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIAllPaySlip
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
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dtAllProcessedSalariesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsPayRollStuff = New FreightUI.dsPayRollStuff()
        Me.dtCompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsInvoice = New FreightUI.dsInvoice()
        Me.DtSSFPercentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtTiersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        CType(Me.dtAllProcessedSalariesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPayRollStuff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtSSFPercentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTiersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtAllProcessedSalariesBindingSource
        '
        Me.dtAllProcessedSalariesBindingSource.DataMember = "dtAllProcessedSalaries"
        Me.dtAllProcessedSalariesBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dsPayRollStuff
        '
        Me.dsPayRollStuff.DataSetName = "dsPayRollStuff"
        Me.dsPayRollStuff.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtCompanyBindingSource
        '
        Me.dtCompanyBindingSource.DataMember = "dtCompany"
        Me.dtCompanyBindingSource.DataSource = Me.dsPayRollStuff
        '
        'DtCurrencyBindingSource
        '
        Me.DtCurrencyBindingSource.DataMember = "dtCurrency"
        Me.DtCurrencyBindingSource.DataSource = Me.DsInvoice
        '
        'DsInvoice
        '
        Me.DsInvoice.DataSetName = "dsInvoice"
        Me.DsInvoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtSSFPercentBindingSource
        '
        Me.DtSSFPercentBindingSource.DataMember = "dtSSFPercent"
        Me.DtSSFPercentBindingSource.DataSource = Me.dsPayRollStuff
        '
        'DtTiersBindingSource
        '
        Me.DtTiersBindingSource.DataMember = "dtTiers"
        Me.DtTiersBindingSource.DataSource = Me.dsPayRollStuff
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource4.Name = "dsPayRollStuff_dtAllProcessedSalaries"
        ReportDataSource4.Value = Me.dtAllProcessedSalariesBindingSource
        ReportDataSource5.Name = "dsPayRollStuff_dtCompany"
        ReportDataSource5.Value = Me.dtCompanyBindingSource
        ReportDataSource6.Name = "dtCurrency"
        ReportDataSource6.Value = Me.DtCurrencyBindingSource
        ReportDataSource7.Name = "dtSSFPercent"
        ReportDataSource7.Value = Me.DtSSFPercentBindingSource
        ReportDataSource8.Name = "dtTiers"
        ReportDataSource8.Value = Me.DtTiersBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.RptPaySlipAllRpt.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(-1, 41)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(756, 374)
        Me.ReportViewer1.TabIndex = 0
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(393, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "&OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "MMMM   yyyyy"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(171, 12)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(200, 20)
        Me.dtpDate.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(151, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Select Salary Month and Year:"
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'UIAllPaySlip
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(755, 415)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.dtpDate)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIAllPaySlip"
        Me.Text = "All Pay Slip"
        CType(Me.dtAllProcessedSalariesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPayRollStuff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtSSFPercentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTiersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtAllProcessedSalariesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsPayRollStuff As FreightUI.dsPayRollStuff
    Friend WithEvents dtCompanyBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents DtCurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsInvoice As FreightUI.dsInvoice
    Friend WithEvents DtSSFPercentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtTiersBindingSource As System.Windows.Forms.BindingSource
End Class
