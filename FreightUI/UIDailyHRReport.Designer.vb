<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIDailyHRReport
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
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource9 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource10 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.DtEmployeesOnLeaveBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsHr = New FreightUI.dsHr()
        Me.DtDatesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.DtGeneralManagerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsPayRollStuff = New FreightUI.dsPayRollStuff()
        Me.DtEmployeesOnLeave1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtEmployeesOnLeaveBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.dtpToDate = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnLetter = New System.Windows.Forms.Button()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.rptVwSalary = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.DtEmployeesOnLeaveBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsHr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDatesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtGeneralManagerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsPayRollStuff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtEmployeesOnLeave1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtEmployeesOnLeaveBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'DtEmployeesOnLeaveBindingSource1
        '
        Me.DtEmployeesOnLeaveBindingSource1.DataMember = "dtEmployeesOnLeave"
        Me.DtEmployeesOnLeaveBindingSource1.DataSource = Me.dsHr
        '
        'dsHr
        '
        Me.dsHr.DataSetName = "dsHr"
        Me.dsHr.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtDatesBindingSource1
        '
        Me.DtDatesBindingSource1.DataMember = "dtDates"
        Me.DtDatesBindingSource1.DataSource = Me.dsInvoice
        '
        'dsInvoice
        '
        Me.dsInvoice.DataSetName = "dsInvoice"
        Me.dsInvoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtGeneralManagerBindingSource
        '
        Me.DtGeneralManagerBindingSource.DataMember = "dtGeneralManager"
        Me.DtGeneralManagerBindingSource.DataSource = Me.DsPayRollStuff
        '
        'DsPayRollStuff
        '
        Me.DsPayRollStuff.DataSetName = "dsPayRollStuff"
        Me.DsPayRollStuff.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtEmployeesOnLeave1BindingSource
        '
        Me.DtEmployeesOnLeave1BindingSource.DataMember = "dtEmployeesOnLeave1"
        Me.DtEmployeesOnLeave1BindingSource.DataSource = Me.dsHr
        '
        'dtDatesBindingSource
        '
        Me.dtDatesBindingSource.DataMember = "dtDates"
        Me.dtDatesBindingSource.DataSource = Me.dsInvoice
        '
        'dtEmployeesOnLeaveBindingSource
        '
        Me.dtEmployeesOnLeaveBindingSource.DataMember = "dtEmployeesOnLeave"
        Me.dtEmployeesOnLeaveBindingSource.DataSource = Me.dsHr
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.dtpToDate)
        Me.KryptonPanel1.Controls.Add(Me.Label1)
        Me.KryptonPanel1.Controls.Add(Me.dtpDate)
        Me.KryptonPanel1.Controls.Add(Me.Label2)
        Me.KryptonPanel1.Controls.Add(Me.btnLetter)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(945, 36)
        Me.KryptonPanel1.TabIndex = 0
        '
        'dtpToDate
        '
        Me.dtpToDate.Location = New System.Drawing.Point(371, 7)
        Me.dtpToDate.Name = "dtpToDate"
        Me.dtpToDate.Size = New System.Drawing.Size(219, 20)
        Me.dtpToDate.TabIndex = 99
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(342, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 15)
        Me.Label1.TabIndex = 98
        Me.Label1.Text = "To:"
        '
        'dtpDate
        '
        Me.dtpDate.Location = New System.Drawing.Point(52, 7)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(235, 20)
        Me.dtpDate.TabIndex = 97
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 15)
        Me.Label2.TabIndex = 93
        Me.Label2.Text = "From:"
        '
        'btnLetter
        '
        Me.btnLetter.Location = New System.Drawing.Point(758, 5)
        Me.btnLetter.Name = "btnLetter"
        Me.btnLetter.Size = New System.Drawing.Size(175, 28)
        Me.btnLetter.TabIndex = 52
        Me.btnLetter.Text = "REFRESH"
        Me.btnLetter.UseVisualStyleBackColor = True
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'rptVwSalary
        '
        Me.rptVwSalary.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource5.Name = "dtEmployeesOnLeave"
        ReportDataSource5.Value = Me.DtEmployeesOnLeaveBindingSource1
        ReportDataSource6.Name = "dtDates"
        ReportDataSource6.Value = Me.DtDatesBindingSource1
        ReportDataSource7.Name = "dtGeneralManager"
        ReportDataSource7.Value = Me.DtGeneralManagerBindingSource
        Me.rptVwSalary.LocalReport.DataSources.Add(ReportDataSource5)
        Me.rptVwSalary.LocalReport.DataSources.Add(ReportDataSource6)
        Me.rptVwSalary.LocalReport.DataSources.Add(ReportDataSource7)
        Me.rptVwSalary.LocalReport.ReportEmbeddedResource = "FreightUI.rptDailyHRReport.rdlc"
        Me.rptVwSalary.Location = New System.Drawing.Point(0, 0)
        Me.rptVwSalary.Name = "rptVwSalary"
        Me.rptVwSalary.Size = New System.Drawing.Size(943, 437)
        Me.rptVwSalary.TabIndex = 2
        '
        'KryptonNavigator1
        '
        Me.KryptonNavigator1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonNavigator1.Location = New System.Drawing.Point(0, 42)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage1, Me.KryptonPage2})
        Me.KryptonNavigator1.SelectedIndex = 0
        Me.KryptonNavigator1.Size = New System.Drawing.Size(945, 464)
        Me.KryptonNavigator1.TabIndex = 3
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.rptVwSalary)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(943, 437)
        Me.KryptonPage1.Text = "Daily Report"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "2D1B2FF8FEAE4A0DFF9586E49EA2E229"
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Controls.Add(Me.ReportViewer1)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(943, 437)
        Me.KryptonPage2.Text = "Report by Period"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "3E54B10ED4C045CDCDA313935FB84172"
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource8.Name = "dtEmployeesOnLeave1"
        ReportDataSource8.Value = Me.DtEmployeesOnLeave1BindingSource
        ReportDataSource9.Name = "dtDates"
        ReportDataSource9.Value = Me.dtDatesBindingSource
        ReportDataSource10.Name = "dtGeneralManager"
        ReportDataSource10.Value = Me.DtGeneralManagerBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptPeriodicAttendanceHRReport1.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(943, 437)
        Me.ReportViewer1.TabIndex = 3
        '
        'UIDailyHRReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(945, 504)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Name = "UIDailyHRReport"
        Me.Text = "Attendance Report"
        CType(Me.DtEmployeesOnLeaveBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsHr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDatesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtGeneralManagerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsPayRollStuff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtEmployeesOnLeave1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtEmployeesOnLeaveBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnLetter As Button
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtpDate As DateTimePicker
    Friend WithEvents Label2 As Label
    Friend WithEvents rptVwSalary As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtEmployeesOnLeaveBindingSource As BindingSource
    Friend WithEvents dsHr As dsHr
    Friend WithEvents dtDatesBindingSource As BindingSource
    Friend WithEvents dsInvoice As dsInvoice
    Friend WithEvents DtEmployeesOnLeaveBindingSource1 As BindingSource
    Friend WithEvents DtDatesBindingSource1 As BindingSource
    Friend WithEvents DtGeneralManagerBindingSource As BindingSource
    Friend WithEvents DsPayRollStuff As dsPayRollStuff
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents KryptonPage1 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DtEmployeesOnLeave1BindingSource As BindingSource
    Friend WithEvents dtpToDate As DateTimePicker
    Friend WithEvents Label1 As Label
End Class
