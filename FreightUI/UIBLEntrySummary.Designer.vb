<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIBLEntrySummary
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
        Me.DtBLJobSummaryInitialBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.dsReportsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBLJobSummaryBOEBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBLJobSummaryComplianceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBLJobSummaryTerminalBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBLJobSummaryDeliveryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBLJobSummaryTerminalBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtTitleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReports = New FreightUI.dsReports()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnPendingNewBLs = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.chkbxAll = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboClient = New Stimulsoft.Controls.StiComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpto = New System.Windows.Forms.DateTimePicker()
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker()
        Me.btnRefresh = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.rptvwrIDFCCVRINCOMPLETE = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DtBLJobSummaryBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreightBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtBLJobSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtBLJobSummaryTerminalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DtBLJobSummaryInitialBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBLJobSummaryBOEBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBLJobSummaryComplianceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBLJobSummaryTerminalBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBLJobSummaryDeliveryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBLJobSummaryTerminalBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTitleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.DtBLJobSummaryBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBLJobSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBLJobSummaryTerminalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtBLJobSummaryInitialBindingSource
        '
        Me.DtBLJobSummaryInitialBindingSource.DataMember = "dtBLJobSummaryInitial"
        Me.DtBLJobSummaryInitialBindingSource.DataSource = Me.dsFreight
        '
        'dsFreight
        '
        Me.dsFreight.DataSetName = "dsFreight"
        Me.dsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtCompanyDetailsBindingSource
        '
        Me.dtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.dtCompanyDetailsBindingSource.DataSource = Me.dsFreight
        '
        'dtDatesBindingSource
        '
        Me.dtDatesBindingSource.DataMember = "dtDates"
        Me.dtDatesBindingSource.DataSource = Me.dsInvoice
        '
        'dsInvoice
        '
        Me.dsInvoice.DataSetName = "dsInvoice"
        Me.dsInvoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dsReportsBindingSource
        '
        Me.dsReportsBindingSource.DataMember = "dsReports"
        '
        'DtBLJobSummaryBOEBindingSource
        '
        Me.DtBLJobSummaryBOEBindingSource.DataMember = "dtBLJobSummaryBOE"
        Me.DtBLJobSummaryBOEBindingSource.DataSource = Me.dsFreight
        '
        'DtBLJobSummaryComplianceBindingSource
        '
        Me.DtBLJobSummaryComplianceBindingSource.DataMember = "dtBLJobSummaryCompliance"
        Me.DtBLJobSummaryComplianceBindingSource.DataSource = Me.dsFreight
        '
        'DtBLJobSummaryTerminalBindingSource2
        '
        Me.DtBLJobSummaryTerminalBindingSource2.DataMember = "dtBLJobSummaryTerminal"
        Me.DtBLJobSummaryTerminalBindingSource2.DataSource = Me.dsFreight
        '
        'DtBLJobSummaryDeliveryBindingSource
        '
        Me.DtBLJobSummaryDeliveryBindingSource.DataMember = "dtBLJobSummaryDelivery"
        Me.DtBLJobSummaryDeliveryBindingSource.DataSource = Me.dsFreight
        '
        'DtBLJobSummaryTerminalBindingSource1
        '
        Me.DtBLJobSummaryTerminalBindingSource1.DataMember = "dtBLJobSummaryTerminal"
        Me.DtBLJobSummaryTerminalBindingSource1.DataSource = Me.dsFreight
        '
        'DtTitleBindingSource
        '
        Me.DtTitleBindingSource.DataMember = "dtTitle"
        Me.DtTitleBindingSource.DataSource = Me.DsReports
        '
        'DsReports
        '
        Me.DsReports.DataSetName = "dsReports"
        Me.DsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.btnPendingNewBLs)
        Me.KryptonPanel1.Controls.Add(Me.chkbxAll)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Controls.Add(Me.cboClient)
        Me.KryptonPanel1.Controls.Add(Me.Label6)
        Me.KryptonPanel1.Controls.Add(Me.cboDate)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.dtpto)
        Me.KryptonPanel1.Controls.Add(Me.dtpfrom)
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Location = New System.Drawing.Point(-1, -1)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(1004, 62)
        Me.KryptonPanel1.TabIndex = 2
        '
        'btnPendingNewBLs
        '
        Me.btnPendingNewBLs.Location = New System.Drawing.Point(471, 5)
        Me.btnPendingNewBLs.Name = "btnPendingNewBLs"
        Me.btnPendingNewBLs.Size = New System.Drawing.Size(94, 51)
        Me.btnPendingNewBLs.TabIndex = 23
        Me.btnPendingNewBLs.Values.Text = "&New BLs "
        '
        'chkbxAll
        '
        Me.chkbxAll.Checked = True
        Me.chkbxAll.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbxAll.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxAll.Location = New System.Drawing.Point(665, 36)
        Me.chkbxAll.Name = "chkbxAll"
        Me.chkbxAll.Size = New System.Drawing.Size(103, 20)
        Me.chkbxAll.TabIndex = 22
        Me.chkbxAll.Text = "All Consignees"
        Me.chkbxAll.Values.Text = "All Consignees"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(578, 5)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(80, 20)
        Me.KryptonLabel1.TabIndex = 20
        Me.KryptonLabel1.Values.Text = "Select Client:"
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(664, 5)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(328, 21)
        Me.cboClient.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 15)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Entry Period:"
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(87, 6)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(217, 21)
        Me.cboDate.TabIndex = 14
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(244, 37)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel3.TabIndex = 13
        Me.KryptonLabel3.Values.Text = "End Date"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(9, 36)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel2.TabIndex = 12
        Me.KryptonLabel2.Values.Text = "Start Date"
        '
        'dtpto
        '
        Me.dtpto.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpto.Location = New System.Drawing.Point(307, 37)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(130, 20)
        Me.dtpto.TabIndex = 10
        '
        'dtpfrom
        '
        Me.dtpfrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpfrom.Location = New System.Drawing.Point(77, 37)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(138, 20)
        Me.dtpfrom.TabIndex = 11
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(312, 4)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(125, 26)
        Me.btnRefresh.TabIndex = 1
        Me.btnRefresh.Values.Text = "&Search Entry Date"
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'rptvwrIDFCCVRINCOMPLETE
        '
        Me.rptvwrIDFCCVRINCOMPLETE.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsFreight_dtBLJobSummaryInitial"
        ReportDataSource1.Value = Me.DtBLJobSummaryInitialBindingSource
        ReportDataSource2.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource2.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource3.Name = "dsInvoice_dtDates"
        ReportDataSource3.Value = Me.dtDatesBindingSource
        ReportDataSource4.Name = "dsTitle"
        ReportDataSource4.Value = Me.dsReportsBindingSource
        Me.rptvwrIDFCCVRINCOMPLETE.LocalReport.DataSources.Add(ReportDataSource1)
        Me.rptvwrIDFCCVRINCOMPLETE.LocalReport.DataSources.Add(ReportDataSource2)
        Me.rptvwrIDFCCVRINCOMPLETE.LocalReport.DataSources.Add(ReportDataSource3)
        Me.rptvwrIDFCCVRINCOMPLETE.LocalReport.DataSources.Add(ReportDataSource4)
        Me.rptvwrIDFCCVRINCOMPLETE.LocalReport.ReportEmbeddedResource = "FreightUI.rptBLEntries.rdlc"
        Me.rptvwrIDFCCVRINCOMPLETE.Location = New System.Drawing.Point(-1, 67)
        Me.rptvwrIDFCCVRINCOMPLETE.Name = "rptvwrIDFCCVRINCOMPLETE"
        Me.rptvwrIDFCCVRINCOMPLETE.Size = New System.Drawing.Size(1004, 385)
        Me.rptvwrIDFCCVRINCOMPLETE.TabIndex = 0
        '
        'DtBLJobSummaryBindingSource1
        '
        Me.DtBLJobSummaryBindingSource1.DataMember = "dtBLJobSummary"
        Me.DtBLJobSummaryBindingSource1.DataSource = Me.dsFreight
        '
        'dsFreightBindingSource
        '
        Me.dsFreightBindingSource.DataMember = "dtBLJobSummary"
        Me.dsFreightBindingSource.DataSource = GetType(FreightUI.dsFreight)
        '
        'dtBLJobSummaryBindingSource
        '
        Me.dtBLJobSummaryBindingSource.DataMember = "dtBLJobSummary"
        Me.dtBLJobSummaryBindingSource.DataSource = Me.dsFreight
        '
        'dtBLJobSummaryTerminalBindingSource
        '
        Me.dtBLJobSummaryTerminalBindingSource.DataMember = "dtBLJobSummaryTerminal"
        Me.dtBLJobSummaryTerminalBindingSource.DataSource = Me.dsFreight
        '
        'UIBLEntrySummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1003, 450)
        Me.Controls.Add(Me.rptvwrIDFCCVRINCOMPLETE)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "UIBLEntrySummary"
        Me.Text = "BL Entries"
        CType(Me.DtBLJobSummaryInitialBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReportsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBLJobSummaryBOEBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBLJobSummaryComplianceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBLJobSummaryTerminalBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBLJobSummaryDeliveryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBLJobSummaryTerminalBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTitleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.DtBLJobSummaryBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreightBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBLJobSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBLJobSummaryTerminalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnRefresh As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents dtBLJobSummaryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As dsFreight
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpto As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpfrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtDatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoice As FreightUI.dsInvoice
    Friend WithEvents cboClient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents DtTitleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsReports As FreightUI.dsReports
    Friend WithEvents dsFreightBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsReportsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtBLJobSummaryBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtBLJobSummaryInitialBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtBLJobSummaryBOEBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtBLJobSummaryComplianceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtBLJobSummaryTerminalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtBLJobSummaryTerminalBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtBLJobSummaryDeliveryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents chkbxAll As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents rptvwrIDFCCVRINCOMPLETE As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DtBLJobSummaryTerminalBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents btnPendingNewBLs As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
