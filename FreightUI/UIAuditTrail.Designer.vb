<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIAuditTrail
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
        Me.DtAuditTrailBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsDashboard = New FreightUI.dsDashBoard()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.Cbotrailtype = New Stimulsoft.Controls.StiComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboEmployee = New Stimulsoft.Controls.StiComboBox()
        Me.btnget = New System.Windows.Forms.Button()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DtAuditTrailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.lnkEmpRefresh = New System.Windows.Forms.LinkLabel()
        CType(Me.DtAuditTrailBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsDashboard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.DtAuditTrailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtAuditTrailBindingSource1
        '
        Me.DtAuditTrailBindingSource1.DataMember = "dtAuditTrail"
        Me.DtAuditTrailBindingSource1.DataSource = Me.dsDashboard
        '
        'dsDashboard
        '
        Me.dsDashboard.DataSetName = "dsDashboard"
        Me.dsDashboard.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(707, 7)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(139, 20)
        Me.dtpTo.TabIndex = 134
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(687, 10)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 15)
        Me.Label11.TabIndex = 133
        Me.Label11.Text = "To:"
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(522, 7)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(139, 20)
        Me.dtpFrom.TabIndex = 132
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(480, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 15)
        Me.Label5.TabIndex = 131
        Me.Label5.Text = "From:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(186, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(76, 15)
        Me.Label12.TabIndex = 130
        Me.Label12.Text = "Date Period:"
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(268, 7)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(206, 21)
        Me.cboDate.TabIndex = 129
        '
        'Cbotrailtype
        '
        Me.Cbotrailtype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cbotrailtype.FormattingEnabled = True
        Me.Cbotrailtype.Items.AddRange(New Object() {"ALL", "SUCCESSUSRLGIN", "FORMOPEN", "FORMCLOSED", "USRLGOUT", " "})
        Me.Cbotrailtype.Location = New System.Drawing.Point(57, 7)
        Me.Cbotrailtype.Name = "Cbotrailtype"
        Me.Cbotrailtype.Size = New System.Drawing.Size(123, 21)
        Me.Cbotrailtype.TabIndex = 129
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 15)
        Me.Label1.TabIndex = 130
        Me.Label1.Text = "TYPE:"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.lnkEmpRefresh)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.cboEmployee)
        Me.Panel1.Controls.Add(Me.btnget)
        Me.Panel1.Controls.Add(Me.Cbotrailtype)
        Me.Panel1.Controls.Add(Me.dtpTo)
        Me.Panel1.Controls.Add(Me.cboDate)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.dtpFrom)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(880, 60)
        Me.Panel1.TabIndex = 135
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 13)
        Me.Label4.TabIndex = 137
        Me.Label4.Text = "Select employee:"
        '
        'cboEmployee
        '
        Me.cboEmployee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEmployee.FormattingEnabled = True
        Me.cboEmployee.Location = New System.Drawing.Point(97, 39)
        Me.cboEmployee.Name = "cboEmployee"
        Me.cboEmployee.Size = New System.Drawing.Size(319, 21)
        Me.cboEmployee.Sorted = True
        Me.cboEmployee.TabIndex = 136
        '
        'btnget
        '
        Me.btnget.Location = New System.Drawing.Point(723, 34)
        Me.btnget.Name = "btnget"
        Me.btnget.Size = New System.Drawing.Size(123, 23)
        Me.btnget.TabIndex = 135
        Me.btnget.Text = "Get report"
        Me.btnget.UseVisualStyleBackColor = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsAuditTrail"
        ReportDataSource1.Value = Me.DtAuditTrailBindingSource1
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptAudittrail.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 66)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(880, 426)
        Me.ReportViewer1.TabIndex = 136
        '
        'DtAuditTrailBindingSource
        '
        Me.DtAuditTrailBindingSource.DataMember = "dtAuditTrail"
        Me.DtAuditTrailBindingSource.DataSource = Me.dsDashboard
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'lnkEmpRefresh
        '
        Me.lnkEmpRefresh.AutoSize = True
        Me.lnkEmpRefresh.Location = New System.Drawing.Point(422, 42)
        Me.lnkEmpRefresh.Name = "lnkEmpRefresh"
        Me.lnkEmpRefresh.Size = New System.Drawing.Size(15, 13)
        Me.lnkEmpRefresh.TabIndex = 138
        Me.lnkEmpRefresh.TabStop = True
        Me.lnkEmpRefresh.Text = "R"
        '
        'AuditTrail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 494)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "AuditTrail"
        Me.Text = "AuditTrail"
        CType(Me.DtAuditTrailBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsDashboard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.DtAuditTrailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Cbotrailtype As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents dsDashboard As FreightUI.dsDashBoard
    Friend WithEvents DtAuditTrailBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents btnget As System.Windows.Forms.Button
    Friend WithEvents DtAuditTrailBindingSource1 As System.Windows.Forms.BindingSource
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboEmployee As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lnkEmpRefresh As System.Windows.Forms.LinkLabel
End Class
