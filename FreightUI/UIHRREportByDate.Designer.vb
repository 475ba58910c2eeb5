<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIHRREportByDate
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
        Me.dtEmployeesOnLeaveBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsHr = New FreightUI.dsHr()
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.dtGeneralManagerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsPayRollStuff = New FreightUI.dsPayRollStuff()
        Me.dtEmployeesGoingOnLeaveBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer5 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboDate1 = New Stimulsoft.Controls.StiComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpDateFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpDateTo = New System.Windows.Forms.DateTimePicker()
        Me.btnOK = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.dsReports = New FreightUI.dsReports()
        CType(Me.dtEmployeesOnLeaveBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsHr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtGeneralManagerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPayRollStuff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtEmployeesGoingOnLeaveBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtEmployeesOnLeaveBindingSource
        '
        Me.dtEmployeesOnLeaveBindingSource.DataMember = "dtEmployeesOnLeave"
        Me.dtEmployeesOnLeaveBindingSource.DataSource = Me.dsHr
        '
        'dsHr
        '
        Me.dsHr.DataSetName = "dsHr"
        Me.dsHr.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'dtGeneralManagerBindingSource
        '
        Me.dtGeneralManagerBindingSource.DataMember = "dtGeneralManager"
        Me.dtGeneralManagerBindingSource.DataSource = Me.dsPayRollStuff
        '
        'dsPayRollStuff
        '
        Me.dsPayRollStuff.DataSetName = "dsPayRollStuff"
        Me.dsPayRollStuff.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtEmployeesGoingOnLeaveBindingSource
        '
        Me.dtEmployeesGoingOnLeaveBindingSource.DataMember = "dtEmployeesGoingOnLeave"
        Me.dtEmployeesGoingOnLeaveBindingSource.DataSource = Me.dsHr
        '
        'ReportViewer5
        '
        Me.ReportViewer5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dtEmployeesOnLeave"
        ReportDataSource1.Value = Me.dtEmployeesOnLeaveBindingSource
        ReportDataSource2.Name = "dtDates"
        ReportDataSource2.Value = Me.dtDatesBindingSource
        ReportDataSource3.Name = "dtGeneralManager"
        ReportDataSource3.Value = Me.dtGeneralManagerBindingSource
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer5.LocalReport.ReportEmbeddedResource = "Fenrovo_Client.rptHRReportByDate.rdlc"
        Me.ReportViewer5.Location = New System.Drawing.Point(6, 6)
        Me.ReportViewer5.Name = "ReportViewer5"
        Me.ReportViewer5.Size = New System.Drawing.Size(766, 371)
        Me.ReportViewer5.TabIndex = 1
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(10, 15)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(39, 20)
        Me.KryptonLabel2.TabIndex = 124
        Me.KryptonLabel2.Values.Text = "Date:"
        '
        'cboDate1
        '
        Me.cboDate1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate1.FormattingEnabled = True
        Me.cboDate1.Items.AddRange(New Object() {"Today", "Yesterday", "This week", "Last month", "This month", "Next month", "This month to date", "This year"})
        Me.cboDate1.Location = New System.Drawing.Point(55, 14)
        Me.cboDate1.Name = "cboDate1"
        Me.cboDate1.Size = New System.Drawing.Size(209, 21)
        Me.cboDate1.TabIndex = 125
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(477, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 13)
        Me.Label2.TabIndex = 123
        Me.Label2.Text = "Select End Day:"
        '
        'dtpDateFrom
        '
        Me.dtpDateFrom.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDateFrom.CustomFormat = "dd MMM yyyy"
        Me.dtpDateFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateFrom.Location = New System.Drawing.Point(363, 16)
        Me.dtpDateFrom.Margin = New System.Windows.Forms.Padding(20, 3, 3, 3)
        Me.dtpDateFrom.Name = "dtpDateFrom"
        Me.dtpDateFrom.Size = New System.Drawing.Size(108, 20)
        Me.dtpDateFrom.TabIndex = 122
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(270, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 13)
        Me.Label1.TabIndex = 120
        Me.Label1.Text = "Select Start Day:"
        '
        'dtpDateTo
        '
        Me.dtpDateTo.CalendarFont = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDateTo.CustomFormat = "dd MMM yyyy"
        Me.dtpDateTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateTo.Location = New System.Drawing.Point(569, 16)
        Me.dtpDateTo.Margin = New System.Windows.Forms.Padding(20, 3, 3, 3)
        Me.dtpDateTo.Name = "dtpDateTo"
        Me.dtpDateTo.Size = New System.Drawing.Size(122, 20)
        Me.dtpDateTo.TabIndex = 119
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(713, 12)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(59, 25)
        Me.btnOK.TabIndex = 121
        Me.btnOK.Values.Text = "OK"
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
        Me.TabControl1.Location = New System.Drawing.Point(0, 50)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(839, 406)
        Me.TabControl1.TabIndex = 126
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ReportViewer1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(831, 380)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Leave Report"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource4.Name = "dtEmployeesOnLeave"
        ReportDataSource4.Value = Me.dtEmployeesOnLeaveBindingSource
        ReportDataSource5.Name = "dtDates"
        ReportDataSource5.Value = Me.dtDatesBindingSource
        ReportDataSource6.Name = "dtGoingOnLeave"
        ReportDataSource6.Value = Me.dtEmployeesGoingOnLeaveBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptEmployeesOnLeaveByDate.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 6)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(825, 371)
        Me.ReportViewer1.TabIndex = 2
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ReportViewer5)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(775, 380)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Leave Report Narration"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'dsReports
        '
        Me.dsReports.DataSetName = "dsReports"
        Me.dsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UIHRREportByDate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(840, 458)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.KryptonLabel2)
        Me.Controls.Add(Me.cboDate1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.dtpDateFrom)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dtpDateTo)
        Me.Controls.Add(Me.btnOK)
        Me.Name = "UIHRREportByDate"
        Me.Text = "Leave Report By Date"
        CType(Me.dtEmployeesOnLeaveBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsHr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtGeneralManagerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPayRollStuff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtEmployeesGoingOnLeaveBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReportViewer5 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboDate1 As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpDateFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dtpDateTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnOK As ComponentFactory.Krypton.Toolkit.KryptonButton
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtEmployeesOnLeaveBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsHr As FreightUI.dsHr
    Friend WithEvents dtDatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoice As FreightUI.dsInvoice
    Friend WithEvents dtGeneralManagerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsPayRollStuff As FreightUI.dsPayRollStuff
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtEmployeesGoingOnLeaveBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsReports As FreightUI.dsReports
End Class
