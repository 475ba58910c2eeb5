<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIThirdPartyTransportTripsSummary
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
        Dim ReportDataSource21 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource22 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource23 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource24 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource25 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource26 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource27 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.dtThirdPartyTripsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsManagement = New FreightUI.dsManagement()
        Me.dtThirdPartyTripsOutsideBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtThirdPartyTripsOutside10BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReports = New FreightUI.dsReports()
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnAllClients = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboClientDate = New System.Windows.Forms.ComboBox()
        Me.dtpCToDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpCFromDate = New System.Windows.Forms.DateTimePicker()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.DtThirdPartyTripsInSideByMonthBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtThirdPartyTripsInSideByMonthBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtThirdPartyTripsOutsideByMonthBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtThirdPartyTripsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsManagement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtThirdPartyTripsOutsideBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtThirdPartyTripsOutside10BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.DtThirdPartyTripsInSideByMonthBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtThirdPartyTripsInSideByMonthBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtThirdPartyTripsOutsideByMonthBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'dtThirdPartyTripsBindingSource
        '
        Me.dtThirdPartyTripsBindingSource.DataMember = "dtThirdPartyTrips"
        Me.dtThirdPartyTripsBindingSource.DataSource = Me.dsManagement
        '
        'dsManagement
        '
        Me.dsManagement.DataSetName = "dsManagement"
        Me.dsManagement.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtThirdPartyTripsOutsideBindingSource
        '
        Me.dtThirdPartyTripsOutsideBindingSource.DataMember = "dtThirdPartyTripsOutside"
        Me.dtThirdPartyTripsOutsideBindingSource.DataSource = Me.dsManagement
        '
        'DtThirdPartyTripsOutside10BindingSource
        '
        Me.DtThirdPartyTripsOutside10BindingSource.DataMember = "dtThirdPartyTripsOutside10"
        Me.DtThirdPartyTripsOutside10BindingSource.DataSource = Me.dsManagement
        '
        'dsReports
        '
        Me.dsReports.DataSetName = "dsReports"
        Me.dsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer3
        '
        Me.ReportViewer3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource21.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource21.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource22.Name = "dsInvoice_dtDates"
        ReportDataSource22.Value = Me.dtDatesBindingSource
        ReportDataSource23.Name = "dtInsideTrucks"
        ReportDataSource23.Value = Me.dtThirdPartyTripsBindingSource
        ReportDataSource24.Name = "dtOutSideTrucks"
        ReportDataSource24.Value = Me.dtThirdPartyTripsOutsideBindingSource
        ReportDataSource25.Name = "dtOutSide10"
        ReportDataSource25.Value = Me.DtThirdPartyTripsOutside10BindingSource
        ReportDataSource26.Name = "dtInsideTripsByMonth"
        ReportDataSource26.Value = Me.DtThirdPartyTripsInSideByMonthBindingSource1
        ReportDataSource27.Name = "dtOutSideTripsByMonth"
        ReportDataSource27.Value = Me.DtThirdPartyTripsOutsideByMonthBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource21)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource22)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource23)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource24)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource25)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource26)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource27)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "FreightUI.rptTruckThirdPartyTrips.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(0, 51)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(903, 398)
        Me.ReportViewer3.TabIndex = 1
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.btnAllClients)
        Me.KryptonPanel2.Controls.Add(Me.Label1)
        Me.KryptonPanel2.Controls.Add(Me.Label2)
        Me.KryptonPanel2.Controls.Add(Me.Label3)
        Me.KryptonPanel2.Controls.Add(Me.cboClientDate)
        Me.KryptonPanel2.Controls.Add(Me.dtpCToDate)
        Me.KryptonPanel2.Controls.Add(Me.dtpCFromDate)
        Me.KryptonPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonPanel2.Size = New System.Drawing.Size(903, 45)
        Me.KryptonPanel2.TabIndex = 8
        '
        'btnAllClients
        '
        Me.btnAllClients.Location = New System.Drawing.Point(744, 12)
        Me.btnAllClients.Name = "btnAllClients"
        Me.btnAllClients.Size = New System.Drawing.Size(146, 23)
        Me.btnAllClients.TabIndex = 80
        Me.btnAllClients.Text = "Refresh"
        Me.btnAllClients.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(345, 8)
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
        Me.Label2.Location = New System.Drawing.Point(544, 11)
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
        Me.Label3.Size = New System.Drawing.Size(102, 16)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "Date Delivered:"
        '
        'cboClientDate
        '
        Me.cboClientDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClientDate.FormattingEnabled = True
        Me.cboClientDate.Items.AddRange(New Object() {"First Quarter", "Second Quarter", "Third Quarter", "Fourth Quarter", "Today", "Yesterday", "This month", "Last month", "This month to date", "Next month", "Next two months", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboClientDate.Location = New System.Drawing.Point(120, 8)
        Me.cboClientDate.Name = "cboClientDate"
        Me.cboClientDate.Size = New System.Drawing.Size(199, 21)
        Me.cboClientDate.TabIndex = 71
        '
        'dtpCToDate
        '
        Me.dtpCToDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpCToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCToDate.Location = New System.Drawing.Point(578, 11)
        Me.dtpCToDate.Name = "dtpCToDate"
        Me.dtpCToDate.Size = New System.Drawing.Size(129, 20)
        Me.dtpCToDate.TabIndex = 70
        '
        'dtpCFromDate
        '
        Me.dtpCFromDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpCFromDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCFromDate.Location = New System.Drawing.Point(393, 8)
        Me.dtpCFromDate.Name = "dtpCFromDate"
        Me.dtpCFromDate.Size = New System.Drawing.Size(129, 20)
        Me.dtpCFromDate.TabIndex = 69
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'DtThirdPartyTripsInSideByMonthBindingSource
        '
        Me.DtThirdPartyTripsInSideByMonthBindingSource.DataMember = "dtThirdPartyTripsInSideByMonth"
        Me.DtThirdPartyTripsInSideByMonthBindingSource.DataSource = Me.dsManagement
        '
        'DtThirdPartyTripsInSideByMonthBindingSource1
        '
        Me.DtThirdPartyTripsInSideByMonthBindingSource1.DataMember = "dtThirdPartyTripsInSideByMonth"
        Me.DtThirdPartyTripsInSideByMonthBindingSource1.DataSource = Me.dsManagement
        '
        'DtThirdPartyTripsOutsideByMonthBindingSource
        '
        Me.DtThirdPartyTripsOutsideByMonthBindingSource.DataMember = "dtThirdPartyTripsOutsideByMonth"
        Me.DtThirdPartyTripsOutsideByMonthBindingSource.DataSource = Me.dsManagement
        '
        'UIThirdPartyTransportTripsSummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(903, 447)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Controls.Add(Me.ReportViewer3)
        Me.Name = "UIThirdPartyTransportTripsSummary"
        Me.Text = "Container Transport"
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtThirdPartyTripsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsManagement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtThirdPartyTripsOutsideBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtThirdPartyTripsOutside10BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        CType(Me.DtThirdPartyTripsInSideByMonthBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtThirdPartyTripsInSideByMonthBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtThirdPartyTripsOutsideByMonthBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtDatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoice As FreightUI.dsInvoice
    Friend WithEvents dsReports As FreightUI.dsReports
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnAllClients As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboClientDate As System.Windows.Forms.ComboBox
    Friend WithEvents dtpCToDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpCFromDate As System.Windows.Forms.DateTimePicker
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtThirdPartyTripsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsManagement As FreightUI.dsManagement
    Friend WithEvents dtThirdPartyTripsOutsideBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtThirdPartyTripsOutside10BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtThirdPartyTripsInSideByMonthBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtThirdPartyTripsOutsideByMonthBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtThirdPartyTripsInSideByMonthBindingSource As System.Windows.Forms.BindingSource
End Class
