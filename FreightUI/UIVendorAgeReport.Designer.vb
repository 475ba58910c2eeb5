<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIVendorAgeReport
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
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.DtInvoiceAgeBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReports = New FreightUI.dsReports()
        Me.DtInvoiceAgeByBLBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dtInvoiceAgeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.krPageByClient = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.krPageByBOL = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.dtInvoiceAgeByBLBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtVendorAgeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DtInvoiceAgeBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtInvoiceAgeByBLBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtInvoiceAgeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.krPageByClient, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageByClient.SuspendLayout()
        CType(Me.krPageByBOL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageByBOL.SuspendLayout()
        CType(Me.dtInvoiceAgeByBLBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtVendorAgeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtInvoiceAgeBindingSource1
        '
        Me.DtInvoiceAgeBindingSource1.DataMember = "dtInvoiceAge"
        Me.DtInvoiceAgeBindingSource1.DataSource = Me.dsReports
        '
        'dsReports
        '
        Me.dsReports.DataSetName = "dsReports"
        Me.dsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtInvoiceAgeByBLBindingSource1
        '
        Me.DtInvoiceAgeByBLBindingSource1.DataMember = "dtInvoiceAgeByBL"
        Me.DtInvoiceAgeByBLBindingSource1.DataSource = Me.dsReports
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource3.Name = "DataSet1"
        ReportDataSource3.Value = Me.dtVendorAgeBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptVendorAge.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(835, 374)
        Me.ReportViewer1.TabIndex = 0
        '
        'dtInvoiceAgeBindingSource
        '
        Me.dtInvoiceAgeBindingSource.DataMember = "dtInvoiceAge"
        Me.dtInvoiceAgeBindingSource.DataSource = Me.dsReports
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'KryptonNavigator1
        '
        Me.KryptonNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.krPageByClient, Me.krPageByBOL})
        Me.KryptonNavigator1.SelectedIndex = 0
        Me.KryptonNavigator1.Size = New System.Drawing.Size(837, 401)
        Me.KryptonNavigator1.TabIndex = 1
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'krPageByClient
        '
        Me.krPageByClient.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageByClient.Controls.Add(Me.ReportViewer1)
        Me.krPageByClient.Flags = 65534
        Me.krPageByClient.LastVisibleSet = True
        Me.krPageByClient.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageByClient.Name = "krPageByClient"
        Me.krPageByClient.Size = New System.Drawing.Size(835, 374)
        Me.krPageByClient.Text = "AGING VALUES BY VENDOR"
        Me.krPageByClient.ToolTipTitle = "Page ToolTip"
        Me.krPageByClient.UniqueName = "B606AB918F644EAD23BD5D4214DCBC25"
        '
        'krPageByBOL
        '
        Me.krPageByBOL.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageByBOL.Controls.Add(Me.ReportViewer2)
        Me.krPageByBOL.Flags = 65534
        Me.krPageByBOL.LastVisibleSet = True
        Me.krPageByBOL.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageByBOL.Name = "krPageByBOL"
        Me.krPageByBOL.Size = New System.Drawing.Size(835, 374)
        Me.krPageByBOL.Text = "AGING VALUES BY BOL"
        Me.krPageByBOL.ToolTipTitle = "Page ToolTip"
        Me.krPageByBOL.UniqueName = "04E2FC06FD634344C489FA7B467EA5A5"
        Me.krPageByBOL.Visible = False
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource4.Name = "dtInvoiceAgeByBL"
        ReportDataSource4.Value = Me.DtInvoiceAgeByBLBindingSource1
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "FreightUI.rptInvoiceAgeByBL.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(835, 374)
        Me.ReportViewer2.TabIndex = 1
        '
        'dtInvoiceAgeByBLBindingSource
        '
        Me.dtInvoiceAgeByBLBindingSource.DataMember = "dtInvoiceAgeByBL"
        Me.dtInvoiceAgeByBLBindingSource.DataSource = Me.dsReports
        '
        'dtVendorAgeBindingSource
        '
        Me.dtVendorAgeBindingSource.DataMember = "dtVendorAge"
        Me.dtVendorAgeBindingSource.DataSource = Me.dsReports
        '
        'UIVendorAgeReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(837, 401)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Name = "UIVendorAgeReport"
        Me.Text = "Vendor Age Report"
        CType(Me.DtInvoiceAgeBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtInvoiceAgeByBLBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtInvoiceAgeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.krPageByClient, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageByClient.ResumeLayout(False)
        CType(Me.krPageByBOL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageByBOL.ResumeLayout(False)
        CType(Me.dtInvoiceAgeByBLBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtVendorAgeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtInvoiceAgeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsReports As FreightUI.dsReports
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents DtInvoiceAgeBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents krPageByClient As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents krPageByBOL As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtInvoiceAgeByBLBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtInvoiceAgeByBLBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents dtVendorAgeBindingSource As System.Windows.Forms.BindingSource
End Class
