<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UISSFSNIT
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
        Dim ReportDataSource24 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dtSSFPercent1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsPayRollStuff = New FreightUI.dsPayRollStuff()
        Me.dtSSF1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCompanyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtSalaryDateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtSSF1oldBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtSSFPercent1oldBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtSSFPercentoldBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBankBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtSSFTier2BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtSSFTier2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.dtpSalaryDate = New System.Windows.Forms.DateTimePicker()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.dsFreight = New FreightUI.dsFreight()
        Me.CboTierAccount = New Stimulsoft.Controls.StiComboBox()
        Me.lblTransfer = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage3 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DtCompanyBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtSSFPercent1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPayRollStuff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSSF1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSalaryDateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSSF1oldBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSSFPercent1oldBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtSSFPercentoldBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBankBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtSSFTier2BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtSSFTier2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage3.SuspendLayout()
        CType(Me.DtCompanyBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtSSFPercent1BindingSource
        '
        Me.dtSSFPercent1BindingSource.DataMember = "dtSSFPercent1"
        Me.dtSSFPercent1BindingSource.DataSource = Me.dsPayRollStuff
        '
        'dsPayRollStuff
        '
        Me.dsPayRollStuff.DataSetName = "dsPayRollStuff"
        Me.dsPayRollStuff.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtSSF1BindingSource
        '
        Me.dtSSF1BindingSource.DataMember = "dtSSF1"
        Me.dtSSF1BindingSource.DataSource = Me.dsPayRollStuff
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
        'dtSSFPercentoldBindingSource
        '
        Me.dtSSFPercentoldBindingSource.DataMember = "dtSSFPercentold"
        Me.dtSSFPercentoldBindingSource.DataSource = Me.dsPayRollStuff
        '
        'DtBankBindingSource
        '
        Me.DtBankBindingSource.DataMember = "dtBank"
        Me.DtBankBindingSource.DataSource = Me.dsPayRollStuff
        '
        'DtSSFTier2BindingSource1
        '
        Me.DtSSFTier2BindingSource1.DataMember = "dtSSFTier2"
        Me.DtSSFTier2BindingSource1.DataSource = Me.dsPayRollStuff
        '
        'DtSSFTier2BindingSource
        '
        Me.DtSSFTier2BindingSource.DataMember = "dtSSFTier2"
        Me.DtSSFTier2BindingSource.DataSource = Me.dsPayRollStuff
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(573, 7)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(148, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "&REPORT"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'dtpSalaryDate
        '
        Me.dtpSalaryDate.CustomFormat = "MMMM    yyyy"
        Me.dtpSalaryDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSalaryDate.Location = New System.Drawing.Point(4, 7)
        Me.dtpSalaryDate.Name = "dtpSalaryDate"
        Me.dtpSalaryDate.Size = New System.Drawing.Size(192, 20)
        Me.dtpSalaryDate.TabIndex = 5
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsPayRollStuff_dtSSFPercent1"
        ReportDataSource1.Value = Me.dtSSFPercent1BindingSource
        ReportDataSource2.Name = "dsPayRollStuff_dtSSF1"
        ReportDataSource2.Value = Me.dtSSF1BindingSource
        ReportDataSource3.Name = "dsPayRollStuff_dtCompany"
        ReportDataSource3.Value = Me.DtCompanyBindingSource1
        ReportDataSource4.Name = "dsPayRollStuff_dtSalaryDate"
        ReportDataSource4.Value = Me.dtSalaryDateBindingSource
        ReportDataSource5.Name = "dsPayRollStuff_dtSSF1old"
        ReportDataSource5.Value = Me.dtSSF1oldBindingSource
        ReportDataSource6.Name = "dsPayRollStuff_dtSSFPercent1old"
        ReportDataSource6.Value = Me.dtSSFPercent1oldBindingSource
        ReportDataSource7.Name = "dsPayRollStuff_dtSSFPercentold"
        ReportDataSource7.Value = Me.dtSSFPercentoldBindingSource
        ReportDataSource8.Name = "dtBank"
        ReportDataSource8.Value = Me.DtBankBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptSSFSSNIT.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 39)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(760, 354)
        Me.ReportViewer1.TabIndex = 4
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'dsFreight
        '
        Me.dsFreight.DataSetName = "dsFreight"
        Me.dsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CboTierAccount
        '
        Me.CboTierAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboTierAccount.FormattingEnabled = True
        Me.CboTierAccount.Location = New System.Drawing.Point(93, 9)
        Me.CboTierAccount.Name = "CboTierAccount"
        Me.CboTierAccount.Size = New System.Drawing.Size(395, 21)
        Me.CboTierAccount.Sorted = True
        Me.CboTierAccount.TabIndex = 128
        '
        'lblTransfer
        '
        Me.lblTransfer.Location = New System.Drawing.Point(8, 10)
        Me.lblTransfer.Name = "lblTransfer"
        Me.lblTransfer.Size = New System.Drawing.Size(79, 20)
        Me.lblTransfer.TabIndex = 127
        Me.lblTransfer.Values.Text = "SELECT TIER:"
        '
        'KryptonNavigator1
        '
        Me.KryptonNavigator1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.KryptonNavigator1.Location = New System.Drawing.Point(0, 37)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage1, Me.KryptonPage2, Me.KryptonPage3})
        Me.KryptonNavigator1.SelectedIndex = 0
        Me.KryptonNavigator1.Size = New System.Drawing.Size(764, 422)
        Me.KryptonNavigator1.TabIndex = 129
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.ReportViewer1)
        Me.KryptonPage1.Controls.Add(Me.CboTierAccount)
        Me.KryptonPage1.Controls.Add(Me.lblTransfer)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(762, 395)
        Me.KryptonPage1.Text = "SELECT TIER"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "B4819533AF684CB7B0AB4D1B65EB59D1"
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Controls.Add(Me.ReportViewer2)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(762, 395)
        Me.KryptonPage2.Text = "SSNIT CONTRIBUTIONS"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "BD27077233B04D855484C2B2A20B0FB5"
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource9.Name = "dsPayRollStuff_dtSSFTier2"
        ReportDataSource9.Value = Me.DtSSFTier2BindingSource1
        ReportDataSource10.Name = "dsPayRollStuff_dtSSFPercent1"
        ReportDataSource10.Value = Me.dtSSFPercent1BindingSource
        ReportDataSource11.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource11.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource12.Name = "dsPayRollStuff_dtSalaryDate"
        ReportDataSource12.Value = Me.dtSalaryDateBindingSource
        ReportDataSource13.Name = "dsPayRollStuff_dtCompany"
        ReportDataSource13.Value = Me.dtCompanyBindingSource
        ReportDataSource14.Name = "dsPayRollStuff_dtSSF1old"
        ReportDataSource14.Value = Me.dtSSF1oldBindingSource
        ReportDataSource15.Name = "dsPayRollStuff_dtSSFPercent1old"
        ReportDataSource15.Value = Me.dtSSFPercent1oldBindingSource
        ReportDataSource16.Name = "dsPayRollStuff_dtSSFPercentold"
        ReportDataSource16.Value = Me.dtSSFPercentoldBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource13)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource14)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource15)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource16)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "FreightUI.rptSSNITContributions.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(762, 395)
        Me.ReportViewer2.TabIndex = 2
        '
        'KryptonPage3
        '
        Me.KryptonPage3.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage3.Controls.Add(Me.ReportViewer3)
        Me.KryptonPage3.Flags = 65534
        Me.KryptonPage3.LastVisibleSet = True
        Me.KryptonPage3.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage3.Name = "KryptonPage3"
        Me.KryptonPage3.Size = New System.Drawing.Size(762, 395)
        Me.KryptonPage3.Text = "TIER 2 NAME"
        Me.KryptonPage3.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage3.UniqueName = "2BF9BCE104A74B61BD9735CD1C141CC4"
        '
        'ReportViewer3
        '
        Me.ReportViewer3.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource17.Name = "dsPayRollStuff_dtSSFTier2"
        ReportDataSource17.Value = Me.DtSSFTier2BindingSource
        ReportDataSource18.Name = "dsPayRollStuff_dtSSFPercent1"
        ReportDataSource18.Value = Me.dtSSFPercent1BindingSource
        ReportDataSource19.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource19.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource20.Name = "dsPayRollStuff_dtSalaryDate"
        ReportDataSource20.Value = Me.dtSalaryDateBindingSource
        ReportDataSource21.Name = "dsPayRollStuff_dtCompany"
        ReportDataSource21.Value = Me.dtCompanyBindingSource
        ReportDataSource22.Name = "dsPayRollStuff_dtSSF1old"
        ReportDataSource22.Value = Me.dtSSF1oldBindingSource
        ReportDataSource23.Name = "dsPayRollStuff_dtSSFPercent1old"
        ReportDataSource23.Value = Me.dtSSFPercent1oldBindingSource
        ReportDataSource24.Name = "dsPayRollStuff_dtSSFPercentold"
        ReportDataSource24.Value = Me.dtSSFPercentoldBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource17)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource18)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource19)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource20)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource21)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource22)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource23)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource24)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "FreightUI.rptSSF2ndTier.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(762, 395)
        Me.ReportViewer3.TabIndex = 11
        '
        'DtCompanyBindingSource1
        '
        Me.DtCompanyBindingSource1.DataMember = "dtCompany"
        Me.DtCompanyBindingSource1.DataSource = Me.dsPayRollStuff
        '
        'UISSFSNIT
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(764, 460)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.dtpSalaryDate)
        Me.Name = "UISSFSNIT"
        Me.Text = "SSF TIER  REPORT"
        CType(Me.dtSSFPercent1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPayRollStuff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSSF1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSalaryDateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSSF1oldBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSSFPercent1oldBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtSSFPercentoldBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBankBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtSSFTier2BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtSSFTier2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        Me.KryptonPage1.PerformLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage3.ResumeLayout(False)
        CType(Me.DtCompanyBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents dtpSalaryDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtSSFPercent1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsPayRollStuff As FreightUI.dsPayRollStuff
    Friend WithEvents dtSSF1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtCompanyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtSalaryDateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtSSF1oldBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtSSFPercent1oldBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtSSFPercentoldBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CboTierAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblTransfer As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents DtBankBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents KryptonPage1 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents KryptonPage3 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DtSSFTier2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtSSFTier2BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtCompanyBindingSource1 As System.Windows.Forms.BindingSource
End Class
