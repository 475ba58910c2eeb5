<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UISundryDebtors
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
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.dtSundryDebtorsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsOtherExpenses = New FreightUI.dsOtherExpenses()
        Me.dtSundryDebtorsShippersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtSundryCreditorsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtSundryDebtors1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSundryDebtorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSundryDebtorsShippersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSundryCreditorsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSundryDebtors1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsOtherExpenses_dtSundryDebtors"
        ReportDataSource1.Value = Me.dtSundryDebtorsBindingSource
        ReportDataSource2.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource2.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource3.Name = "dsOtherExpenses_dtSundryDebtorsShippers"
        ReportDataSource3.Value = Me.dtSundryDebtorsShippersBindingSource
        ReportDataSource4.Name = "dsOtherExpenses_dtSundryCreditors"
        ReportDataSource4.Value = Me.dtSundryCreditorsBindingSource
        ReportDataSource5.Name = "dsOtherExpenses_dtSundryDebtors1"
        ReportDataSource5.Value = Me.dtSundryDebtors1BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptSundryDebtors.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(800, 571)
        Me.ReportViewer1.TabIndex = 0
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'dtSundryDebtorsBindingSource
        '
        Me.dtSundryDebtorsBindingSource.DataMember = "dtSundryDebtors"
        Me.dtSundryDebtorsBindingSource.DataSource = Me.dsOtherExpenses
        '
        'dsOtherExpenses
        '
        Me.dsOtherExpenses.DataSetName = "dsOtherExpenses"
        Me.dsOtherExpenses.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtSundryDebtorsShippersBindingSource
        '
        Me.dtSundryDebtorsShippersBindingSource.DataMember = "dtSundryDebtorsShippers"
        Me.dtSundryDebtorsShippersBindingSource.DataSource = Me.dsOtherExpenses
        '
        'dtSundryCreditorsBindingSource
        '
        Me.dtSundryCreditorsBindingSource.DataMember = "dtSundryCreditors"
        Me.dtSundryCreditorsBindingSource.DataSource = Me.dsOtherExpenses
        '
        'dtSundryDebtors1BindingSource
        '
        Me.dtSundryDebtors1BindingSource.DataMember = "dtSundryDebtors1"
        Me.dtSundryDebtors1BindingSource.DataSource = Me.dsOtherExpenses
        '
        'UISundryDebtors
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 571)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UISundryDebtors"
        Me.Text = "Sundry Debtors"
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSundryDebtorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSundryDebtorsShippersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSundryCreditorsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSundryDebtors1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtSundryDebtorsBindingSource As BindingSource
    Friend WithEvents dsOtherExpenses As FreightUI.dsOtherExpenses
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtCompanyDetailsBindingSource As BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtSundryDebtorsShippersBindingSource As BindingSource
    Friend WithEvents dtSundryCreditorsBindingSource As BindingSource
    Friend WithEvents dtSundryDebtors1BindingSource As BindingSource
End Class
