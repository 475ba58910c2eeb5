<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UIForwarderShipmentInfo
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.DtTotalContainersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReports = New FreightUI.dsReports()
        Me.dtShipmentInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.cboFDates = New System.Windows.Forms.ComboBox()
        Me.dtpFdateto = New System.Windows.Forms.DateTimePicker()
        Me.dtpFdatefrom = New System.Windows.Forms.DateTimePicker()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.cboClients = New Stimulsoft.Controls.StiComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnRefreshClient = New System.Windows.Forms.Button()
        Me.cboClientDate = New System.Windows.Forms.ComboBox()
        Me.dtpCToDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpCFromDate = New System.Windows.Forms.DateTimePicker()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtTotalContainersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtShipmentInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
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
        'DtTotalContainersBindingSource
        '
        Me.DtTotalContainersBindingSource.DataMember = "dtTotalContainers"
        Me.DtTotalContainersBindingSource.DataSource = Me.DsReports
        '
        'DsReports
        '
        Me.DsReports.DataSetName = "dsReports"
        Me.DsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtShipmentInfoBindingSource
        '
        Me.dtShipmentInfoBindingSource.DataMember = "dtShipmentInfo"
        Me.dtShipmentInfoBindingSource.DataSource = Me.dsFreight
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.Label35)
        Me.KryptonPanel1.Controls.Add(Me.Label34)
        Me.KryptonPanel1.Controls.Add(Me.Label33)
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Controls.Add(Me.cboFDates)
        Me.KryptonPanel1.Controls.Add(Me.dtpFdateto)
        Me.KryptonPanel1.Controls.Add(Me.dtpFdatefrom)
        Me.KryptonPanel1.Location = New System.Drawing.Point(2, 3)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonPanel1.Size = New System.Drawing.Size(905, 45)
        Me.KryptonPanel1.TabIndex = 6
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(421, 12)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(42, 16)
        Me.Label35.TabIndex = 77
        Me.Label35.Text = "From:"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(624, 12)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(28, 16)
        Me.Label34.TabIndex = 76
        Me.Label34.Text = "To:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(12, 15)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(120, 16)
        Me.Label33.TabIndex = 75
        Me.Label33.Text = "ETA Date Periods:"
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(814, 12)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(79, 22)
        Me.btnRefresh.TabIndex = 74
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'cboFDates
        '
        Me.cboFDates.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFDates.FormattingEnabled = True
        Me.cboFDates.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "Next month", "Next two months", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboFDates.Location = New System.Drawing.Point(138, 12)
        Me.cboFDates.Name = "cboFDates"
        Me.cboFDates.Size = New System.Drawing.Size(182, 21)
        Me.cboFDates.TabIndex = 71
        '
        'dtpFdateto
        '
        Me.dtpFdateto.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFdateto.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFdateto.Location = New System.Drawing.Point(658, 12)
        Me.dtpFdateto.Name = "dtpFdateto"
        Me.dtpFdateto.Size = New System.Drawing.Size(140, 20)
        Me.dtpFdateto.TabIndex = 70
        '
        'dtpFdatefrom
        '
        Me.dtpFdatefrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFdatefrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFdatefrom.Location = New System.Drawing.Point(469, 12)
        Me.dtpFdatefrom.Name = "dtpFdatefrom"
        Me.dtpFdatefrom.Size = New System.Drawing.Size(140, 20)
        Me.dtpFdatefrom.TabIndex = 69
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource3.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource3.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource4.Name = "dsInvoice_dtDates"
        ReportDataSource4.Value = Me.dtDatesBindingSource
        ReportDataSource5.Name = "dtReports_dtTotalContainers"
        ReportDataSource5.Value = Me.DtTotalContainersBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptShipmentInfo.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 50)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(922, 358)
        Me.ReportViewer1.TabIndex = 7
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(1, 1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(933, 437)
        Me.TabControl1.TabIndex = 8
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ReportViewer1)
        Me.TabPage1.Controls.Add(Me.KryptonPanel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(925, 411)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Total Containers Summary"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ReportViewer2)
        Me.TabPage2.Controls.Add(Me.KryptonPanel2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(925, 411)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Total Containers Per Client"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource6.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource6.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource1.Name = "dsInvoice_dtDates"
        ReportDataSource1.Value = Me.dtDatesBindingSource
        ReportDataSource2.Name = "dtReports_dtTotalContainers"
        ReportDataSource2.Value = Me.DtTotalContainersBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "FreightUI.rptShipmentContainers.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(6, 71)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(916, 334)
        Me.ReportViewer2.TabIndex = 78
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.cboClients)
        Me.KryptonPanel2.Controls.Add(Me.Label9)
        Me.KryptonPanel2.Controls.Add(Me.Label1)
        Me.KryptonPanel2.Controls.Add(Me.Label2)
        Me.KryptonPanel2.Controls.Add(Me.Label3)
        Me.KryptonPanel2.Controls.Add(Me.btnRefreshClient)
        Me.KryptonPanel2.Controls.Add(Me.cboClientDate)
        Me.KryptonPanel2.Controls.Add(Me.dtpCToDate)
        Me.KryptonPanel2.Controls.Add(Me.dtpCFromDate)
        Me.KryptonPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel2.Location = New System.Drawing.Point(3, 3)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonPanel2.Size = New System.Drawing.Size(919, 62)
        Me.KryptonPanel2.TabIndex = 7
        '
        'cboClients
        '
        Me.cboClients.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClients.FormattingEnabled = True
        Me.cboClients.Location = New System.Drawing.Point(461, 31)
        Me.cboClients.Name = "cboClients"
        Me.cboClients.Size = New System.Drawing.Size(347, 21)
        Me.cboClients.TabIndex = 78
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(458, 11)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 15)
        Me.Label9.TabIndex = 79
        Me.Label9.Text = "Clients:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(238, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 16)
        Me.Label1.TabIndex = 77
        Me.Label1.Text = "From:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(252, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 16)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "To:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 16)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "ETA Date Periods:"
        '
        'btnRefreshClient
        '
        Me.btnRefreshClient.Location = New System.Drawing.Point(814, 12)
        Me.btnRefreshClient.Name = "btnRefreshClient"
        Me.btnRefreshClient.Size = New System.Drawing.Size(79, 40)
        Me.btnRefreshClient.TabIndex = 74
        Me.btnRefreshClient.Text = "Refresh"
        Me.btnRefreshClient.UseVisualStyleBackColor = True
        '
        'cboClientDate
        '
        Me.cboClientDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClientDate.FormattingEnabled = True
        Me.cboClientDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "Next month", "Next two months", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboClientDate.Location = New System.Drawing.Point(15, 31)
        Me.cboClientDate.Name = "cboClientDate"
        Me.cboClientDate.Size = New System.Drawing.Size(182, 21)
        Me.cboClientDate.TabIndex = 71
        '
        'dtpCToDate
        '
        Me.dtpCToDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpCToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCToDate.Location = New System.Drawing.Point(286, 37)
        Me.dtpCToDate.Name = "dtpCToDate"
        Me.dtpCToDate.Size = New System.Drawing.Size(140, 20)
        Me.dtpCToDate.TabIndex = 70
        '
        'dtpCFromDate
        '
        Me.dtpCFromDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpCFromDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCFromDate.Location = New System.Drawing.Point(286, 11)
        Me.dtpCFromDate.Name = "dtpCFromDate"
        Me.dtpCFromDate.Size = New System.Drawing.Size(140, 20)
        Me.dtpCFromDate.TabIndex = 69
        '
        'UIForwarderShipmentInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(933, 441)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "UIForwarderShipmentInfo"
        Me.Text = "Total Containers Imported / Exported"
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtTotalContainersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtShipmentInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents Label35 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents btnRefresh As Button
    Friend WithEvents cboFDates As ComboBox
    Friend WithEvents dtpFdateto As DateTimePicker
    Friend WithEvents dtpFdatefrom As DateTimePicker
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtCompanyDetailsBindingSource As BindingSource
    Friend WithEvents dsFreight As dsFreight
    Friend WithEvents dtShipmentInfoBindingSource As BindingSource
    Friend WithEvents dtDatesBindingSource As BindingSource
    Friend WithEvents dsInvoice As dsInvoice
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents DtTotalContainersBindingSource As BindingSource
    Friend WithEvents DsReports As dsReports
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents btnRefreshClient As Button
    Friend WithEvents cboClientDate As ComboBox
    Friend WithEvents dtpCToDate As DateTimePicker
    Friend WithEvents dtpCFromDate As DateTimePicker
    Friend WithEvents cboClients As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label9 As Label
End Class
