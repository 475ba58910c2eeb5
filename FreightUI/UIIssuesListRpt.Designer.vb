<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIIssuesListRpt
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIIssuesListRpt))
    Me.DtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.DsFreight = New FreightUI.dsFreight()
    Me.DtIssuesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.DsReports = New FreightUI.dsReports()
    Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
    Me.GroupBox1 = New System.Windows.Forms.GroupBox()
    Me.cboProject = New Stimulsoft.Controls.StiComboBox()
    Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
    Me.btnAllReports = New ComponentFactory.Krypton.Toolkit.KryptonButton()
    Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
    Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
    CType(Me.DtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DtIssuesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DsReports, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.KryptonPanel1.SuspendLayout()
    Me.GroupBox1.SuspendLayout()
    Me.SuspendLayout()
    '
    'DtCompanyDetailsBindingSource
    '
    Me.DtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
    Me.DtCompanyDetailsBindingSource.DataSource = Me.DsFreight
    '
    'DsFreight
    '
    Me.DsFreight.DataSetName = "dsFreight"
    Me.DsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'DtIssuesBindingSource
    '
    Me.DtIssuesBindingSource.DataMember = "dtIssues"
    Me.DtIssuesBindingSource.DataSource = Me.DsReports
    '
    'DsReports
    '
    Me.DsReports.DataSetName = "dsReports"
    Me.DsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'KryptonPanel1
    '
    Me.KryptonPanel1.Controls.Add(Me.GroupBox1)
    Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
    Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
    Me.KryptonPanel1.Name = "KryptonPanel1"
    Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
    Me.KryptonPanel1.Size = New System.Drawing.Size(930, 63)
    Me.KryptonPanel1.TabIndex = 2
    '
    'GroupBox1
    '
    Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
    Me.GroupBox1.Controls.Add(Me.cboProject)
    Me.GroupBox1.Controls.Add(Me.KryptonLabel2)
    Me.GroupBox1.Controls.Add(Me.btnAllReports)
    Me.GroupBox1.Location = New System.Drawing.Point(7, 3)
    Me.GroupBox1.Name = "GroupBox1"
    Me.GroupBox1.Size = New System.Drawing.Size(915, 52)
    Me.GroupBox1.TabIndex = 11
    Me.GroupBox1.TabStop = False
    '
    'cboProject
    '
    Me.cboProject.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cboProject.FormattingEnabled = True
    Me.cboProject.Location = New System.Drawing.Point(69, 17)
    Me.cboProject.Name = "cboProject"
    Me.cboProject.Size = New System.Drawing.Size(406, 21)
    Me.cboProject.Sorted = True
    Me.cboProject.TabIndex = 16
    '
    'KryptonLabel2
    '
    Me.KryptonLabel2.Location = New System.Drawing.Point(6, 17)
    Me.KryptonLabel2.Name = "KryptonLabel2"
    Me.KryptonLabel2.Size = New System.Drawing.Size(57, 20)
    Me.KryptonLabel2.TabIndex = 15
    Me.KryptonLabel2.Values.Text = "BL / Job:"
    '
    'btnAllReports
    '
    Me.btnAllReports.Location = New System.Drawing.Point(495, 14)
    Me.btnAllReports.Name = "btnAllReports"
    Me.btnAllReports.Size = New System.Drawing.Size(96, 27)
    Me.btnAllReports.TabIndex = 4
    Me.btnAllReports.Values.Text = "&Load All"
    '
    'ReportViewer1
    '
    Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    ReportDataSource1.Name = "dtCompany"
    ReportDataSource1.Value = Me.DtCompanyDetailsBindingSource
    ReportDataSource2.Name = "dtIssues"
    ReportDataSource2.Value = Me.DtIssuesBindingSource
    Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
    Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptIssues.rdlc"
    Me.ReportViewer1.Location = New System.Drawing.Point(0, 64)
    Me.ReportViewer1.Name = "ReportViewer1"
    Me.ReportViewer1.Size = New System.Drawing.Size(930, 437)
    Me.ReportViewer1.TabIndex = 3
    '
    'MySqlDataAdapter1
    '
    Me.MySqlDataAdapter1.DeleteCommand = Nothing
    Me.MySqlDataAdapter1.InsertCommand = Nothing
    Me.MySqlDataAdapter1.SelectCommand = Nothing
    Me.MySqlDataAdapter1.UpdateCommand = Nothing
    '
    'UIIssuesListRpt
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(930, 505)
    Me.Controls.Add(Me.ReportViewer1)
    Me.Controls.Add(Me.KryptonPanel1)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "UIIssuesListRpt"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = "Issues List"
    CType(Me.DtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DsFreight, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DtIssuesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DsReports, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.KryptonPanel1.ResumeLayout(False)
    Me.GroupBox1.ResumeLayout(False)
    Me.GroupBox1.PerformLayout()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
  Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnAllReports As ComponentFactory.Krypton.Toolkit.KryptonButton
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboProject As Stimulsoft.Controls.StiComboBox
    Friend WithEvents DtCompanyDetailsBindingSource As BindingSource
    Friend WithEvents DsFreight As FreightUI.dsFreight
    Friend WithEvents DtIssuesBindingSource As BindingSource
    Friend WithEvents DsReports As FreightUI.dsReports
  End Class
