<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIBLSummaries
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
        Me.dtBLJobSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.DtTitleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReports = New FreightUI.dsReports()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnNotDelivered = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.rbEntryDate = New System.Windows.Forms.RadioButton()
        Me.rbETA = New System.Windows.Forms.RadioButton()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnExpected = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.cboClient = New Stimulsoft.Controls.StiComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpto = New System.Windows.Forms.DateTimePicker()
        Me.dtpfrom = New System.Windows.Forms.DateTimePicker()
        Me.btnRefresh = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.chkbxPending = New System.Windows.Forms.CheckBox()
        CType(Me.dtBLJobSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTitleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtBLJobSummaryBindingSource
        '
        Me.dtBLJobSummaryBindingSource.DataMember = "dtBLJobSummary"
        Me.dtBLJobSummaryBindingSource.DataSource = Me.dsFreight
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
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsFreight_dtBLJobSummary"
        ReportDataSource1.Value = Me.dtBLJobSummaryBindingSource
        ReportDataSource2.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource2.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource3.Name = "dsInvoice_dtDates"
        ReportDataSource3.Value = Me.dtDatesBindingSource
        ReportDataSource4.Name = "dsTitle"
        ReportDataSource4.Value = Me.DtTitleBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptBLSummaries.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(-1, 62)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1004, 388)
        Me.ReportViewer1.TabIndex = 0
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.chkbxPending)
        Me.KryptonPanel1.Controls.Add(Me.btnNotDelivered)
        Me.KryptonPanel1.Controls.Add(Me.rbEntryDate)
        Me.KryptonPanel1.Controls.Add(Me.rbETA)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Controls.Add(Me.btnExpected)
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
        'btnNotDelivered
        '
        Me.btnNotDelivered.Location = New System.Drawing.Point(900, 32)
        Me.btnNotDelivered.Name = "btnNotDelivered"
        Me.btnNotDelivered.Size = New System.Drawing.Size(94, 26)
        Me.btnNotDelivered.TabIndex = 22
        Me.btnNotDelivered.Values.Text = "Not Delivered"
        '
        'rbEntryDate
        '
        Me.rbEntryDate.AutoSize = True
        Me.rbEntryDate.BackColor = System.Drawing.Color.Transparent
        Me.rbEntryDate.Location = New System.Drawing.Point(69, 8)
        Me.rbEntryDate.Name = "rbEntryDate"
        Me.rbEntryDate.Size = New System.Drawing.Size(94, 17)
        Me.rbEntryDate.TabIndex = 21
        Me.rbEntryDate.Text = "ENTRY DATE"
        Me.rbEntryDate.UseVisualStyleBackColor = False
        '
        'rbETA
        '
        Me.rbETA.AutoSize = True
        Me.rbETA.BackColor = System.Drawing.Color.Transparent
        Me.rbETA.Checked = True
        Me.rbETA.Location = New System.Drawing.Point(13, 8)
        Me.rbETA.Name = "rbETA"
        Me.rbETA.Size = New System.Drawing.Size(46, 17)
        Me.rbETA.TabIndex = 21
        Me.rbETA.TabStop = True
        Me.rbETA.Text = "ETA"
        Me.rbETA.UseVisualStyleBackColor = False
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(622, 5)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(80, 20)
        Me.KryptonLabel1.TabIndex = 20
        Me.KryptonLabel1.Values.Text = "Select Client:"
        '
        'btnExpected
        '
        Me.btnExpected.Location = New System.Drawing.Point(702, 33)
        Me.btnExpected.Name = "btnExpected"
        Me.btnExpected.Size = New System.Drawing.Size(178, 26)
        Me.btnExpected.TabIndex = 19
        Me.btnExpected.Values.Text = "Search &Expected Shipment"
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(702, 6)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(292, 21)
        Me.cboClient.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(169, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(43, 15)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Dates:"
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(221, 6)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(217, 21)
        Me.cboDate.TabIndex = 14
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(221, 40)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel3.TabIndex = 13
        Me.KryptonLabel3.Values.Text = "End Date"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(9, 38)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel2.TabIndex = 12
        Me.KryptonLabel2.Values.Text = "Start Date"
        '
        'dtpto
        '
        Me.dtpto.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpto.Location = New System.Drawing.Point(284, 40)
        Me.dtpto.Name = "dtpto"
        Me.dtpto.Size = New System.Drawing.Size(130, 20)
        Me.dtpto.TabIndex = 10
        '
        'dtpfrom
        '
        Me.dtpfrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpfrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpfrom.Location = New System.Drawing.Point(77, 39)
        Me.dtpfrom.Name = "dtpfrom"
        Me.dtpfrom.Size = New System.Drawing.Size(138, 20)
        Me.dtpfrom.TabIndex = 11
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(438, 31)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(102, 26)
        Me.btnRefresh.TabIndex = 1
        Me.btnRefresh.Values.Text = "&Search Date"
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'chkbxPending
        '
        Me.chkbxPending.AutoSize = True
        Me.chkbxPending.BackColor = System.Drawing.Color.Transparent
        Me.chkbxPending.Checked = True
        Me.chkbxPending.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbxPending.Location = New System.Drawing.Point(444, 8)
        Me.chkbxPending.Name = "chkbxPending"
        Me.chkbxPending.Size = New System.Drawing.Size(107, 17)
        Me.chkbxPending.TabIndex = 23
        Me.chkbxPending.Text = "PENDING FILES"
        Me.chkbxPending.UseVisualStyleBackColor = False
        '
        'UIBLSummaries
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1003, 450)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIBLSummaries"
        Me.Text = "BL Summaries"
        CType(Me.dtBLJobSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTitleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnRefresh As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents dtBLJobSummaryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents Label6 As Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpto As DateTimePicker
    Friend WithEvents dtpfrom As DateTimePicker
    Friend WithEvents dtCompanyDetailsBindingSource As BindingSource
    Friend WithEvents dtDatesBindingSource As BindingSource
    Friend WithEvents dsInvoice As dsInvoice
    Friend WithEvents cboClient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnExpected As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents DtTitleBindingSource As BindingSource
    Friend WithEvents DsReports As dsReports
    Friend WithEvents rbEntryDate As RadioButton
    Friend WithEvents rbETA As RadioButton
    Friend WithEvents btnNotDelivered As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents chkbxPending As CheckBox
End Class
