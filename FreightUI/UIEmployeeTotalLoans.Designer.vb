<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIEmployeeTotalLoans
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
        Me.dtEmployeeTotalLoanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsPayRollStuff = New FreightUI.dsPayRollStuff()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        CType(Me.dtEmployeeTotalLoanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPayRollStuff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtEmployeeTotalLoanBindingSource
        '
        Me.dtEmployeeTotalLoanBindingSource.DataMember = "dtEmployeeTotalLoan"
        Me.dtEmployeeTotalLoanBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dsPayRollStuff
        '
        Me.dsPayRollStuff.DataSetName = "dsPayRollStuff"
        Me.dsPayRollStuff.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsPayRollStuff_dtEmployeeTotalLoan"
        ReportDataSource1.Value = Me.dtEmployeeTotalLoanBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptEmployeeTotalLoan.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(850, 403)
        Me.ReportViewer1.TabIndex = 0
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'UIEmployeeTotalLoans
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(850, 403)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIEmployeeTotalLoans"
        Me.Text = "Employee  Loan Balance"
        CType(Me.dtEmployeeTotalLoanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPayRollStuff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtEmployeeTotalLoanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsPayRollStuff As FreightUI.dsPayRollStuff
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
End Class
