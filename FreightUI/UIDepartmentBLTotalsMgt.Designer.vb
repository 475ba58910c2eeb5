<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIDepartmentBLTotalsMgt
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
        Dim ReportDataSource46 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource47 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource48 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource49 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource50 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource51 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource52 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource53 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource54 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource55 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource56 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource57 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource58 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource59 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dtBOELevelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsTracking = New FreightUI.dsTracking()
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.DtDeptExistingBusinessClientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsManagement = New FreightUI.dsManagement()
        Me.DtDeptByMonthOldClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtClearedByNewClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtBOELevel1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtClearedByMonthPeriodClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtDeptEmployeesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtDeptByMonthNewClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtDeptByQuarterNewClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtDeptByQuarterOldClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtDeptByMonthTotal1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtDeptByQuarterTotalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtDeptByAllTotalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtClearedByClientBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtClearedByMonthBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel46 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboDept = New Stimulsoft.Controls.StiComboBox()
        Me.btnAllClients = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboClientDate = New System.Windows.Forms.ComboBox()
        Me.dtpCToDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpCFromDate = New System.Windows.Forms.DateTimePicker()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.DtClearedByClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtBOELevelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsTracking, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDeptExistingBusinessClientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsManagement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDeptByMonthOldClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtClearedByNewClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBOELevel1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtClearedByMonthPeriodClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDeptEmployeesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDeptByMonthNewClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDeptByQuarterNewClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDeptByQuarterOldClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDeptByMonthTotal1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDeptByQuarterTotalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDeptByAllTotalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtClearedByClientBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtClearedByMonthBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.DtClearedByClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtBOELevelBindingSource
        '
        Me.dtBOELevelBindingSource.DataMember = "dtBOELevel"
        Me.dtBOELevelBindingSource.DataSource = Me.dsTracking
        '
        'dsTracking
        '
        Me.dsTracking.DataSetName = "dsTracking"
        Me.dsTracking.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'DtDeptExistingBusinessClientsBindingSource
        '
        Me.DtDeptExistingBusinessClientsBindingSource.DataMember = "dtDeptExistingBusinessClients"
        Me.DtDeptExistingBusinessClientsBindingSource.DataSource = Me.DsManagement
        '
        'DsManagement
        '
        Me.DsManagement.DataSetName = "dsManagement"
        Me.DsManagement.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtDeptByMonthOldClientBindingSource
        '
        Me.DtDeptByMonthOldClientBindingSource.DataMember = "dtDeptByMonthOldClient"
        Me.DtDeptByMonthOldClientBindingSource.DataSource = Me.DsManagement
        '
        'DtClearedByNewClientBindingSource
        '
        Me.DtClearedByNewClientBindingSource.DataMember = "dtClearedByNewClient"
        Me.DtClearedByNewClientBindingSource.DataSource = Me.DsManagement
        '
        'DtBOELevel1BindingSource
        '
        Me.DtBOELevel1BindingSource.DataMember = "dtBOELevel1"
        Me.DtBOELevel1BindingSource.DataSource = Me.dsTracking
        '
        'DtClearedByMonthPeriodClientBindingSource
        '
        Me.DtClearedByMonthPeriodClientBindingSource.DataMember = "dtClearedByMonthPeriodClient"
        Me.DtClearedByMonthPeriodClientBindingSource.DataSource = Me.DsManagement
        '
        'DtDeptEmployeesBindingSource
        '
        Me.DtDeptEmployeesBindingSource.DataMember = "dtDeptEmployees"
        Me.DtDeptEmployeesBindingSource.DataSource = Me.dsTracking
        '
        'DtDeptByMonthNewClientBindingSource
        '
        Me.DtDeptByMonthNewClientBindingSource.DataMember = "dtDeptByMonthNewClient"
        Me.DtDeptByMonthNewClientBindingSource.DataSource = Me.DsManagement
        '
        'DtDeptByQuarterNewClientBindingSource
        '
        Me.DtDeptByQuarterNewClientBindingSource.DataMember = "dtDeptByQuarterNewClient"
        Me.DtDeptByQuarterNewClientBindingSource.DataSource = Me.DsManagement
        '
        'DtDeptByQuarterOldClientBindingSource
        '
        Me.DtDeptByQuarterOldClientBindingSource.DataMember = "dtDeptByQuarterOldClient"
        Me.DtDeptByQuarterOldClientBindingSource.DataSource = Me.DsManagement
        '
        'DtDeptByMonthTotal1BindingSource
        '
        Me.DtDeptByMonthTotal1BindingSource.DataMember = "dtDeptByMonthTotal1"
        Me.DtDeptByMonthTotal1BindingSource.DataSource = Me.DsManagement
        '
        'DtDeptByQuarterTotalBindingSource
        '
        Me.DtDeptByQuarterTotalBindingSource.DataMember = "dtDeptByQuarterTotal"
        Me.DtDeptByQuarterTotalBindingSource.DataSource = Me.DsManagement
        '
        'DtDeptByAllTotalBindingSource
        '
        Me.DtDeptByAllTotalBindingSource.DataMember = "dtDeptByAllTotal"
        Me.DtDeptByAllTotalBindingSource.DataSource = Me.DsManagement
        '
        'DtClearedByClientBindingSource1
        '
        Me.DtClearedByClientBindingSource1.DataMember = "dtClearedByClient"
        Me.DtClearedByClientBindingSource1.DataSource = Me.DsManagement
        '
        'DtClearedByMonthBindingSource
        '
        Me.DtClearedByMonthBindingSource.DataMember = "dtClearedByMonth"
        Me.DtClearedByMonthBindingSource.DataSource = Me.DsManagement
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel46)
        Me.KryptonPanel2.Controls.Add(Me.cboDept)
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
        Me.KryptonPanel2.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelCustom1
        Me.KryptonPanel2.Size = New System.Drawing.Size(1106, 40)
        Me.KryptonPanel2.TabIndex = 8
        '
        'KryptonLabel46
        '
        Me.KryptonLabel46.Location = New System.Drawing.Point(671, 12)
        Me.KryptonLabel46.Name = "KryptonLabel46"
        Me.KryptonLabel46.Size = New System.Drawing.Size(130, 20)
        Me.KryptonLabel46.TabIndex = 126
        Me.KryptonLabel46.Values.Text = "Initiating Department:"
        '
        'cboDept
        '
        Me.cboDept.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDept.FormattingEnabled = True
        Me.cboDept.Location = New System.Drawing.Point(807, 12)
        Me.cboDept.Name = "cboDept"
        Me.cboDept.Size = New System.Drawing.Size(150, 21)
        Me.cboDept.Sorted = True
        Me.cboDept.TabIndex = 125
        '
        'btnAllClients
        '
        Me.btnAllClients.Location = New System.Drawing.Point(978, 10)
        Me.btnAllClients.Name = "btnAllClients"
        Me.btnAllClients.Size = New System.Drawing.Size(116, 27)
        Me.btnAllClients.TabIndex = 80
        Me.btnAllClients.Text = "Refresh"
        Me.btnAllClients.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(295, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 16)
        Me.Label1.TabIndex = 77
        Me.Label1.Text = "From:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(497, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 16)
        Me.Label2.TabIndex = 76
        Me.Label2.Text = "To:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 16)
        Me.Label3.TabIndex = 75
        Me.Label3.Text = "Date Received:"
        '
        'cboClientDate
        '
        Me.cboClientDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClientDate.FormattingEnabled = True
        Me.cboClientDate.Items.AddRange(New Object() {"First Quarter", "Second Quarter", "Third Quarter", "Fourth Quarter", "This year to date", "Today", "Yesterday", "This month", "Last month", "This month to date", "Next month", "Next two months", "This year", "Last year", "Last year to date", "1st half year", "2nd half year", "1st nine months"})
        Me.cboClientDate.Location = New System.Drawing.Point(109, 12)
        Me.cboClientDate.Name = "cboClientDate"
        Me.cboClientDate.Size = New System.Drawing.Size(180, 21)
        Me.cboClientDate.TabIndex = 71
        '
        'dtpCToDate
        '
        Me.dtpCToDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpCToDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCToDate.Location = New System.Drawing.Point(531, 12)
        Me.dtpCToDate.Name = "dtpCToDate"
        Me.dtpCToDate.Size = New System.Drawing.Size(129, 20)
        Me.dtpCToDate.TabIndex = 70
        '
        'dtpCFromDate
        '
        Me.dtpCFromDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpCFromDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCFromDate.Location = New System.Drawing.Point(343, 12)
        Me.dtpCFromDate.Name = "dtpCFromDate"
        Me.dtpCFromDate.Size = New System.Drawing.Size(129, 20)
        Me.dtpCFromDate.TabIndex = 69
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource46.Name = "dsTracking_dtBOE"
        ReportDataSource46.Value = Me.dtBOELevelBindingSource
        ReportDataSource47.Name = "dtDates"
        ReportDataSource47.Value = Me.dtDatesBindingSource
        ReportDataSource48.Name = "dsDeptExistingBusinessClients"
        ReportDataSource48.Value = Me.DtDeptExistingBusinessClientsBindingSource
        ReportDataSource49.Name = "dtDeptByMonthOldClient"
        ReportDataSource49.Value = Me.DtDeptByMonthOldClientBindingSource
        ReportDataSource50.Name = "dtClearedByNewClient"
        ReportDataSource50.Value = Me.DtClearedByNewClientBindingSource
        ReportDataSource51.Name = "dsTrackingBOELevel1"
        ReportDataSource51.Value = Me.DtBOELevel1BindingSource
        ReportDataSource52.Name = "dtClearedByMonthPeriodClient"
        ReportDataSource52.Value = Me.DtClearedByMonthPeriodClientBindingSource
        ReportDataSource53.Name = "dtDeptEmployees"
        ReportDataSource53.Value = Me.DtDeptEmployeesBindingSource
        ReportDataSource54.Name = "dtDeptByMonthNewClient"
        ReportDataSource54.Value = Me.DtDeptByMonthNewClientBindingSource
        ReportDataSource55.Name = "dtDeptByQuarterNewClient"
        ReportDataSource55.Value = Me.DtDeptByQuarterNewClientBindingSource
        ReportDataSource56.Name = "dtDeptByQuarterOldClient"
        ReportDataSource56.Value = Me.DtDeptByQuarterOldClientBindingSource
        ReportDataSource57.Name = "dtDeptByMonthTotal"
        ReportDataSource57.Value = Me.DtDeptByMonthTotal1BindingSource
        ReportDataSource58.Name = "dtDeptByQuarterTotal"
        ReportDataSource58.Value = Me.DtDeptByQuarterTotalBindingSource
        ReportDataSource59.Name = "dtDeptAllTotal"
        ReportDataSource59.Value = Me.DtDeptByAllTotalBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource46)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource47)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource48)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource49)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource50)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource51)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource52)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource53)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource54)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource55)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource56)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource57)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource58)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource59)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptDepartmentBLTotals.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 40)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(1106, 532)
        Me.ReportViewer1.TabIndex = 9
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'DtClearedByClientBindingSource
        '
        Me.DtClearedByClientBindingSource.DataMember = "dtClearedByClient"
        Me.DtClearedByClientBindingSource.DataSource = Me.DsManagement
        '
        'UIDepartmentBLTotalsMgt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1106, 572)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Name = "UIDepartmentBLTotalsMgt"
        Me.Text = "Department Initiated BLs - Management"
        CType(Me.dtBOELevelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsTracking, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDeptExistingBusinessClientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsManagement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDeptByMonthOldClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtClearedByNewClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBOELevel1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtClearedByMonthPeriodClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDeptEmployeesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDeptByMonthNewClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDeptByQuarterNewClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDeptByQuarterOldClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDeptByMonthTotal1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDeptByQuarterTotalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDeptByAllTotalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtClearedByClientBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtClearedByMonthBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        CType(Me.DtClearedByClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel46 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboDept As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnAllClients As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboClientDate As System.Windows.Forms.ComboBox
    Friend WithEvents dtpCToDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpCFromDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtBOELevelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsTracking As FreightUI.dsTracking
    Friend WithEvents dtDatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoice As FreightUI.dsInvoice
    Friend WithEvents DtClearedByClientBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DsManagement As FreightUI.dsManagement
    Friend WithEvents DtClearedByClientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtClearedByMonthBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtClearedByNewClientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtBOELevel1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtClearedByMonthPeriodClientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtDeptExistingBusinessClientsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtDeptEmployeesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtDeptByMonthNewClientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtDeptByQuarterNewClientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtDeptByQuarterOldClientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtDeptByMonthOldClientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtDeptByMonthTotal1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtDeptByQuarterTotalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtDeptByAllTotalBindingSource As System.Windows.Forms.BindingSource
End Class
