<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIDayBook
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
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.dtDayBookPettyCashPaymentsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DAccounting = New FreightUI.DAccounting()
        Me.dtDayBookPettyCashTransactionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MySqlDataAdapter2 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        CType(Me.dtDayBookPettyCashPaymentsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDayBookPettyCashTransactionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DAccounting_dtDayBookPettyCashPayments"
        ReportDataSource1.Value = Me.dtDayBookPettyCashPaymentsBindingSource
        ReportDataSource2.Name = "DAccounting_dtDayBookPettyCashTransactions"
        ReportDataSource2.Value = Me.dtDayBookPettyCashTransactionsBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptDayBook.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(926, 622)
        Me.ReportViewer1.TabIndex = 0
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'dtDayBookPettyCashPaymentsBindingSource
        '
        Me.dtDayBookPettyCashPaymentsBindingSource.DataMember = "dtDayBookPettyCashPayments"
        Me.dtDayBookPettyCashPaymentsBindingSource.DataSource = Me.DAccounting
        '
        'DAccounting
        '
        Me.DAccounting.DataSetName = "DAccounting"
        Me.DAccounting.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtDayBookPettyCashTransactionsBindingSource
        '
        Me.dtDayBookPettyCashTransactionsBindingSource.DataMember = "dtDayBookPettyCashTransactions"
        Me.dtDayBookPettyCashTransactionsBindingSource.DataSource = Me.DAccounting
        '
        'MySqlDataAdapter2
        '
        Me.MySqlDataAdapter2.DeleteCommand = Nothing
        Me.MySqlDataAdapter2.InsertCommand = Nothing
        Me.MySqlDataAdapter2.SelectCommand = Nothing
        Me.MySqlDataAdapter2.UpdateCommand = Nothing
        '
        'UIDayBook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(926, 622)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIDayBook"
        Me.Text = "UIDayBook"
        CType(Me.dtDayBookPettyCashPaymentsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DAccounting, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDayBookPettyCashTransactionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtDayBookPettyCashPaymentsBindingSource As BindingSource
    Friend WithEvents DAccounting As FreightUI.DAccounting
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtDayBookPettyCashTransactionsBindingSource As BindingSource
    Private WithEvents MySqlDataAdapter2 As MySql.Data.MySqlClient.MySqlDataAdapter
End Class
