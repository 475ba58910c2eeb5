<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UISSF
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
        Dim ReportDataSource9 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource10 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource11 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource12 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource13 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource14 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource15 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource16 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource17 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource18 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource19 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource20 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource21 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource22 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource23 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dtSSFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsPayRollStuff = New FreightUI.dsPayRollStuff()
        Me.dtSalaryDateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtSSFPercentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtSSFPercent1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtSSFoldBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtSSFPercentoldBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtSSFTier2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtSSF1oldBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtSSFPercent1oldBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dtpSalaryDate = New System.Windows.Forms.DateTimePicker()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonPage3 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DtSSFTier2BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtSSFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPayRollStuff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSalaryDateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSSFPercentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSSFPercent1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSSFoldBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSSFPercentoldBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSSFTier2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSSF1oldBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSSFPercent1oldBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage3.SuspendLayout()
        CType(Me.DtSSFTier2BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtSSFBindingSource
        '
        Me.dtSSFBindingSource.DataMember = "dtSSF"
        Me.dtSSFBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dsPayRollStuff
        '
        Me.dsPayRollStuff.DataSetName = "dsPayRollStuff"
        Me.dsPayRollStuff.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtSalaryDateBindingSource
        '
        Me.dtSalaryDateBindingSource.DataMember = "dtSalaryDate"
        Me.dtSalaryDateBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dtCompanyBindingSource
        '
        Me.dtCompanyBindingSource.DataMember = "dtCompany"
        Me.dtCompanyBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dtSSFPercentBindingSource
        '
        Me.dtSSFPercentBindingSource.DataMember = "dtSSFPercent"
        Me.dtSSFPercentBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dtSSFPercent1BindingSource
        '
        Me.dtSSFPercent1BindingSource.DataMember = "dtSSFPercent1"
        Me.dtSSFPercent1BindingSource.DataSource = Me.dsPayRollStuff
        '
        'dtSSFoldBindingSource
        '
        Me.dtSSFoldBindingSource.DataMember = "dtSSFold"
        Me.dtSSFoldBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dtSSFPercentoldBindingSource
        '
        Me.dtSSFPercentoldBindingSource.DataMember = "dtSSFPercentold"
        Me.dtSSFPercentoldBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dtSSFTier2BindingSource
        '
        Me.dtSSFTier2BindingSource.DataMember = "dtSSFTier2"
        Me.dtSSFTier2BindingSource.DataSource = Me.dsPayRollStuff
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
        'dtSSF1oldBindingSource
        '
        Me.dtSSF1oldBindingSource.DataMember = "dtSSF1old"
        Me.dtSSF1oldBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dtSSFPercent1oldBindingSource
        '
        Me.dtSSFPercent1oldBindingSource.DataMember = "dtSSFPercent1old"
        Me.dtSSFPercent1oldBindingSource.DataSource = Me.dsPayRollStuff
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dsPayRollStuff_dtSSF"
        ReportDataSource1.Value = Me.dtSSFBindingSource
        ReportDataSource2.Name = "dsPayRollStuff_dtSalaryDate"
        ReportDataSource2.Value = Me.dtSalaryDateBindingSource
        ReportDataSource3.Name = "dsPayRollStuff_dtCompany"
        ReportDataSource3.Value = Me.dtCompanyBindingSource
        ReportDataSource4.Name = "dsPayRollStuff_dtSSFPercent"
        ReportDataSource4.Value = Me.dtSSFPercentBindingSource
        ReportDataSource5.Name = "dsPayRollStuff_dtSSFPercent1"
        ReportDataSource5.Value = Me.dtSSFPercent1BindingSource
        ReportDataSource6.Name = "dsPayRollStuff_dtSSFold"
        ReportDataSource6.Value = Me.dtSSFoldBindingSource
        ReportDataSource7.Name = "dsPayRollStuff_dtSSFPercentold"
        ReportDataSource7.Value = Me.dtSSFPercentoldBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptSSF.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(824, 388)
        Me.ReportViewer1.TabIndex = 0
        '
        'dtpSalaryDate
        '
        Me.dtpSalaryDate.CustomFormat = "MMMM    yyyy"
        Me.dtpSalaryDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSalaryDate.Location = New System.Drawing.Point(2, 10)
        Me.dtpSalaryDate.Name = "dtpSalaryDate"
        Me.dtpSalaryDate.Size = New System.Drawing.Size(287, 20)
        Me.dtpSalaryDate.TabIndex = 2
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
        Me.Button1.Location = New System.Drawing.Point(311, 9)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "&OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'KryptonNavigator1
        '
        Me.KryptonNavigator1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonNavigator1.Location = New System.Drawing.Point(0, 36)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage1, Me.KryptonPage2, Me.KryptonPage3})
        Me.KryptonNavigator1.SelectedIndex = 0
        Me.KryptonNavigator1.Size = New System.Drawing.Size(826, 415)
        Me.KryptonNavigator1.TabIndex = 4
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
        Me.KryptonPage1.Size = New System.Drawing.Size(824, 388)
        Me.KryptonPage1.Text = "SSNIT CONTRIBUTIONS"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "D019D7C7AE7E4F893E8F086690FF4F24"
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource8.Name = "dsPayRollStuff_dtSSFTier2"
        ReportDataSource8.Value = Me.dtSSFTier2BindingSource
        ReportDataSource9.Name = "dsPayRollStuff_dtSSFPercent1"
        ReportDataSource9.Value = Me.dtSSFPercent1BindingSource
        ReportDataSource10.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource10.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource11.Name = "dsPayRollStuff_dtSalaryDate"
        ReportDataSource11.Value = Me.dtSalaryDateBindingSource
        ReportDataSource12.Name = "dsPayRollStuff_dtCompany"
        ReportDataSource12.Value = Me.dtCompanyBindingSource
        ReportDataSource13.Name = "dsPayRollStuff_dtSSF1old"
        ReportDataSource13.Value = Me.dtSSF1oldBindingSource
        ReportDataSource14.Name = "dsPayRollStuff_dtSSFPercent1old"
        ReportDataSource14.Value = Me.dtSSFPercent1oldBindingSource
        ReportDataSource15.Name = "dsPayRollStuff_dtSSFPercentold"
        ReportDataSource15.Value = Me.dtSSFPercentoldBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource13)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource14)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource15)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "FreightUI.rptSSNITContributions.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(824, 388)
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
        Me.KryptonPage2.Size = New System.Drawing.Size(824, 388)
        Me.KryptonPage2.Text = "SSNIT TIER 2 CONTRIBUTIONS"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "91F754C1E0BF449F138601ECAE92CBCD"
        '
        'KryptonPage3
        '
        Me.KryptonPage3.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage3.Controls.Add(Me.ReportViewer3)
        Me.KryptonPage3.Flags = 65534
        Me.KryptonPage3.LastVisibleSet = True
        Me.KryptonPage3.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage3.Name = "KryptonPage3"
        Me.KryptonPage3.Size = New System.Drawing.Size(824, 388)
        Me.KryptonPage3.Text = "TIER 2 NAME"
        Me.KryptonPage3.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage3.UniqueName = "E857E005BB524C03CF8E0D2AE5167579"
        '
        'ReportViewer3
        '
        Me.ReportViewer3.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource16.Name = "dsPayRollStuff_dtSSFTier2"
        ReportDataSource16.Value = Me.DtSSFTier2BindingSource1
        ReportDataSource17.Name = "dsPayRollStuff_dtSSFPercent1"
        ReportDataSource17.Value = Me.dtSSFPercent1BindingSource
        ReportDataSource18.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource18.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource19.Name = "dsPayRollStuff_dtSalaryDate"
        ReportDataSource19.Value = Me.dtSalaryDateBindingSource
        ReportDataSource20.Name = "dsPayRollStuff_dtCompany"
        ReportDataSource20.Value = Me.dtCompanyBindingSource
        ReportDataSource21.Name = "dsPayRollStuff_dtSSF1old"
        ReportDataSource21.Value = Me.dtSSF1oldBindingSource
        ReportDataSource22.Name = "dsPayRollStuff_dtSSFPercent1old"
        ReportDataSource22.Value = Me.dtSSFPercent1oldBindingSource
        ReportDataSource23.Name = "dsPayRollStuff_dtSSFPercentold"
        ReportDataSource23.Value = Me.dtSSFPercentoldBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource16)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource17)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource18)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource19)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource20)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource21)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource22)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource23)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "FreightUI.rptSSF2ndTier.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(824, 388)
        Me.ReportViewer3.TabIndex = 11
        '
        'DtSSFTier2BindingSource1
        '
        Me.DtSSFTier2BindingSource1.DataMember = "dtSSFTier2"
        Me.DtSSFTier2BindingSource1.DataSource = Me.dsPayRollStuff
        '
        'UISSF
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(827, 449)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.dtpSalaryDate)
        Me.Name = "UISSF"
        Me.Text = "SSF Report"
        CType(Me.dtSSFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPayRollStuff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSalaryDateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSSFPercentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSSFPercent1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSSFoldBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSSFPercentoldBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSSFTier2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSSF1oldBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSSFPercent1oldBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage3.ResumeLayout(False)
        CType(Me.DtSSFTier2BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtSSFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsPayRollStuff As FreightUI.dsPayRollStuff
    Friend WithEvents dtpSalaryDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtSalaryDateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtCompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtSSFPercentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtSSFPercent1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtSSFoldBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtSSFPercentoldBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents KryptonPage1 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents dtSSFTier2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtSSF1oldBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtSSFPercent1oldBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonPage3 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DtSSFTier2BindingSource1 As System.Windows.Forms.BindingSource
End Class
