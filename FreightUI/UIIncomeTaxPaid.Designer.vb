<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIIncomeTaxPaid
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
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dtIncomeTaxPaidBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsPayRollStuff = New FreightUI.dsPayRollStuff()
        Me.dtCompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtSalaryDateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCurrencyBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtIncomeTaxPaidBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtSalaryDateBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCurrencyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCurrencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsFreight = New FreightUI.dsFreight()
        Me.dsPayRollStuffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreightBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.dtpSalaryDate = New System.Windows.Forms.DateTimePicker()
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        CType(Me.dtIncomeTaxPaidBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPayRollStuff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSalaryDateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurrencyBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtIncomeTaxPaidBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtSalaryDateBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurrencyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPayRollStuffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtIncomeTaxPaidBindingSource
        '
        Me.dtIncomeTaxPaidBindingSource.DataMember = "dtIncomeTaxPaid"
        Me.dtIncomeTaxPaidBindingSource.DataSource = Me.dsPayRollStuff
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
        'dtSalaryDateBindingSource
        '
        Me.dtSalaryDateBindingSource.DataMember = "dtSalaryDate"
        Me.dtSalaryDateBindingSource.DataSource = Me.dsPayRollStuff
        '
        'DtCurrencyBindingSource2
        '
        Me.DtCurrencyBindingSource2.DataMember = "dtCurrency"
        Me.DtCurrencyBindingSource2.DataSource = Me.dsPayRollStuff
        '
        'DtIncomeTaxPaidBindingSource1
        '
        Me.DtIncomeTaxPaidBindingSource1.DataMember = "dtIncomeTaxPaid"
        Me.DtIncomeTaxPaidBindingSource1.DataSource = Me.dsPayRollStuff
        '
        'DtSalaryDateBindingSource1
        '
        Me.DtSalaryDateBindingSource1.DataMember = "dtSalaryDate"
        Me.DtSalaryDateBindingSource1.DataSource = Me.dsPayRollStuff
        '
        'DtCurrencyBindingSource1
        '
        Me.DtCurrencyBindingSource1.DataMember = "dtCurrency"
        Me.DtCurrencyBindingSource1.DataSource = Me.dsPayRollStuff
        '
        'DtCurrencyBindingSource
        '
        Me.DtCurrencyBindingSource.DataMember = "dtCurrency"
        Me.DtCurrencyBindingSource.DataSource = Me.DsFreight
        '
        'DsFreight
        '
        Me.DsFreight.DataSetName = "dsFreight"
        Me.DsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dsPayRollStuffBindingSource
        '
        Me.dsPayRollStuffBindingSource.DataMember = "dsPayRollStuff"
        '
        'dsFreightBindingSource
        '
        Me.dsFreightBindingSource.DataMember = "dsFreight"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsPayRollStuff_dtIncomeTaxPaid"
        ReportDataSource1.Value = Me.dtIncomeTaxPaidBindingSource
        ReportDataSource2.Name = "dsPayRollStuff_dtCompany"
        ReportDataSource2.Value = Me.dtCompanyBindingSource
        ReportDataSource3.Name = "dsPayRollStuff_dtSalaryDate"
        ReportDataSource3.Value = Me.dtSalaryDateBindingSource
        ReportDataSource4.Name = "dsFreight_dtCurrency"
        ReportDataSource4.Value = Me.DtCurrencyBindingSource2
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptIncomeTaxPaid.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(871, 259)
        Me.ReportViewer1.TabIndex = 0
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(310, 11)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "&OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'dtpSalaryDate
        '
        Me.dtpSalaryDate.CustomFormat = "MMMM    yyyy"
        Me.dtpSalaryDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSalaryDate.Location = New System.Drawing.Point(1, 12)
        Me.dtpSalaryDate.Name = "dtpSalaryDate"
        Me.dtpSalaryDate.Size = New System.Drawing.Size(287, 20)
        Me.dtpSalaryDate.TabIndex = 4
        '
        'KryptonNavigator1
        '
        Me.KryptonNavigator1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonNavigator1.Location = New System.Drawing.Point(1, 40)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage1, Me.KryptonPage2})
        Me.KryptonNavigator1.SelectedIndex = 0
        Me.KryptonNavigator1.Size = New System.Drawing.Size(873, 286)
        Me.KryptonNavigator1.TabIndex = 6
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.ReportViewer2)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(871, 259)
        Me.KryptonPage1.Text = "Income Tax Report"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "F253E5762C6640627793BDF2F9CFCC4A"
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource5.Name = "dsPayRollStuff_dtIncomeTaxPaid"
        ReportDataSource5.Value = Me.DtIncomeTaxPaidBindingSource1
        ReportDataSource6.Name = "dsPayRollStuff_dtCompany"
        ReportDataSource6.Value = Me.dtCompanyBindingSource
        ReportDataSource7.Name = "dsPayRollStuff_dtSalaryDate"
        ReportDataSource7.Value = Me.DtSalaryDateBindingSource1
        ReportDataSource8.Name = "dsFreight_dtCurrency"
        ReportDataSource8.Value = Me.DtCurrencyBindingSource1
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "FreightUI.rptIncomeTaxPaidTransG.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(871, 259)
        Me.ReportViewer2.TabIndex = 1
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Controls.Add(Me.ReportViewer1)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(871, 259)
        Me.KryptonPage2.Text = "Income Tax Report 2"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "75A68DB86E50475BDB9E0759860BEB0D"
        '
        'UIIncomeTaxPaid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(874, 326)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.dtpSalaryDate)
        Me.Name = "UIIncomeTaxPaid"
        Me.Text = "Income Tax Paid"
        CType(Me.dtIncomeTaxPaidBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPayRollStuff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSalaryDateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurrencyBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtIncomeTaxPaidBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtSalaryDateBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurrencyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCurrencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPayRollStuffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents dtpSalaryDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtIncomeTaxPaidBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsPayRollStuff As FreightUI.dsPayRollStuff
    Friend WithEvents dtCompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtSalaryDateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtCurrencyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsFreight As FreightUI.dsFreight
    Private WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents KryptonPage1 As ComponentFactory.Krypton.Navigator.KryptonPage
    Private WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dsPayRollStuffBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreightBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents DtIncomeTaxPaidBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtCurrencyBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents DtCurrencyBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtSalaryDateBindingSource1 As System.Windows.Forms.BindingSource
End Class
