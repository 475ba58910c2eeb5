<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIPaySlip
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
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dtEmployeeDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsPayRollStuff = New FreightUI.dsPayRollStuff()
        Me.dtAllowancesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDeductionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtSalariesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtSalaryDateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        CType(Me.dtEmployeeDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPayRollStuff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtAllowancesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDeductionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSalariesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSalaryDateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtEmployeeDetailsBindingSource
        '
        Me.dtEmployeeDetailsBindingSource.DataMember = "dtEmployeeDetails"
        Me.dtEmployeeDetailsBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dsPayRollStuff
        '
        Me.dsPayRollStuff.DataSetName = "dsPayRollStuff"
        Me.dsPayRollStuff.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtAllowancesBindingSource
        '
        Me.dtAllowancesBindingSource.DataMember = "dtAllowances"
        Me.dtAllowancesBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dtDeductionBindingSource
        '
        Me.dtDeductionBindingSource.DataMember = "dtDeduction"
        Me.dtDeductionBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dtSalariesBindingSource
        '
        Me.dtSalariesBindingSource.DataMember = "dtSalaries"
        Me.dtSalariesBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dtCompanyBindingSource
        '
        Me.dtCompanyBindingSource.DataMember = "dtCompany"
        Me.dtCompanyBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dtSalaryDateBindingSource
        '
        Me.dtSalaryDateBindingSource.DataMember = "dtSalaryDate"
        Me.dtSalaryDateBindingSource.DataSource = Me.dsPayRollStuff
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsPayRollStuff_dtEmployeeDetails"
        ReportDataSource1.Value = Me.dtEmployeeDetailsBindingSource
        ReportDataSource2.Name = "dsPayRollStuff_dtAllowances"
        ReportDataSource2.Value = Me.dtAllowancesBindingSource
        ReportDataSource3.Name = "dsPayRollStuff_dtDeduction"
        ReportDataSource3.Value = Me.dtDeductionBindingSource
        ReportDataSource4.Name = "dsPayRollStuff_dtSalaries"
        ReportDataSource4.Value = Me.dtSalariesBindingSource
        ReportDataSource5.Name = "dsPayRollStuff_dtCompany"
        ReportDataSource5.Value = Me.dtCompanyBindingSource
        ReportDataSource6.Name = "dsPayRollStuff_dtSalaryDate"
        ReportDataSource6.Value = Me.dtSalaryDateBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptPaySlip.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(828, 437)
        Me.ReportViewer1.TabIndex = 0
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'UIPaySlip
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(828, 437)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIPaySlip"
        Me.Text = "Pay Slip"
        CType(Me.dtEmployeeDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPayRollStuff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtAllowancesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDeductionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSalariesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSalaryDateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtEmployeeDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsPayRollStuff As FreightUI.dsPayRollStuff
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtAllowancesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDeductionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtSalariesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtCompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtSalaryDateBindingSource As System.Windows.Forms.BindingSource
End Class
