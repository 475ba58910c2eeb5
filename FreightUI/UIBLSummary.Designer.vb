<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIBLSummary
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
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtBLJobSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtBLInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnSelectBL = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnOK = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.txtBL = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.DsTracking = New FreightUI.dsTracking()
        Me.BLTrackingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BLTrackingBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBLJobSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBLInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.DsTracking, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BLTrackingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BLTrackingBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'dtBLJobSummaryBindingSource
        '
        Me.dtBLJobSummaryBindingSource.DataMember = "dtBLJobSummary"
        Me.dtBLJobSummaryBindingSource.DataSource = Me.dsFreight
        '
        'dtBLInvoiceBindingSource
        '
        Me.dtBLInvoiceBindingSource.DataMember = "dtBLInvoice"
        Me.dtBLInvoiceBindingSource.DataSource = Me.dsFreight
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource4.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource4.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource5.Name = "dsFreight_dtBLJobSummary"
        ReportDataSource5.Value = Me.dtBLJobSummaryBindingSource
        ReportDataSource6.Name = "dsFreight_dtBLInvoice"
        ReportDataSource6.Value = Me.dtBLInvoiceBindingSource
        ReportDataSource7.Name = "BLTracking"
        ReportDataSource7.Value = Me.BLTrackingBindingSource1
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptBLSummary.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 54)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(954, 431)
        Me.ReportViewer1.TabIndex = 0
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.btnSelectBL)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Controls.Add(Me.btnOK)
        Me.KryptonPanel1.Controls.Add(Me.txtBL)
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonPanel1.Size = New System.Drawing.Size(953, 53)
        Me.KryptonPanel1.TabIndex = 1
        '
        'btnSelectBL
        '
        Me.btnSelectBL.Location = New System.Drawing.Point(686, 8)
        Me.btnSelectBL.Name = "btnSelectBL"
        Me.btnSelectBL.Size = New System.Drawing.Size(83, 26)
        Me.btnSelectBL.TabIndex = 104
        Me.btnSelectBL.Values.Text = "Select BL"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(12, 12)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(269, 20)
        Me.KryptonLabel1.TabIndex = 2
        Me.KryptonLabel1.Values.Text = "Bill of Lading / Declaration No (HBL for Conso.):"
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(471, 8)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(108, 31)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Values.Text = "&Search"
        '
        'txtBL
        '
        Me.txtBL.Location = New System.Drawing.Point(285, 12)
        Me.txtBL.Name = "txtBL"
        Me.txtBL.Size = New System.Drawing.Size(170, 23)
        Me.txtBL.TabIndex = 0
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'DsTracking
        '
        Me.DsTracking.DataSetName = "dsTracking"
        Me.DsTracking.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BLTrackingBindingSource
        '
        Me.BLTrackingBindingSource.DataMember = "BLTracking"
        Me.BLTrackingBindingSource.DataSource = Me.DsTracking
        '
        'BLTrackingBindingSource1
        '
        Me.BLTrackingBindingSource1.DataMember = "BLTracking"
        Me.BLTrackingBindingSource1.DataSource = Me.DsTracking
        '
        'UIBLSummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(953, 489)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "UIBLSummary"
        Me.Text = "Job Summary for a Client"
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBLJobSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBLInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.DsTracking, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLTrackingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLTrackingBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnOK As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtBL As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtBLJobSummaryBindingSource As System.Windows.Forms.BindingSource
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtBLInvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnSelectBL As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents BLTrackingBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DsTracking As FreightUI.dsTracking
    Friend WithEvents BLTrackingBindingSource As System.Windows.Forms.BindingSource
End Class
