<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UITrackingRecords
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
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtBLJobSummaryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtBLInvoiceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BLTrackingBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsTracking = New FreightUI.dsTracking()
        Me.BLTrackingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.lvList = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn2 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn1 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn3 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn4 = New BrightIdeasSoftware.OLVColumn()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBLJobSummaryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtBLInvoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BLTrackingBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsTracking, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BLTrackingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvList, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'BLTrackingBindingSource1
        '
        Me.BLTrackingBindingSource1.DataMember = "BLTracking"
        Me.BLTrackingBindingSource1.DataSource = Me.dsTracking
        '
        'dsTracking
        '
        Me.dsTracking.DataSetName = "dsTracking"
        Me.dsTracking.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BLTrackingBindingSource
        '
        Me.BLTrackingBindingSource.DataMember = "BLTracking"
        Me.BLTrackingBindingSource.DataSource = Me.dsTracking
        '
        'lvList
        '
        Me.lvList.AllColumns.Add(Me.OlvColumn2)
        Me.lvList.AllColumns.Add(Me.OlvColumn1)
        Me.lvList.AllColumns.Add(Me.OlvColumn3)
        Me.lvList.AllColumns.Add(Me.OlvColumn4)
        Me.lvList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvList.CellEditUseWholeCell = False
        Me.lvList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn2, Me.OlvColumn1, Me.OlvColumn3, Me.OlvColumn4})
        Me.lvList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvList.GridLines = True
        Me.lvList.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvList.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvList.Location = New System.Drawing.Point(1, 332)
        Me.lvList.Name = "lvList"
        Me.lvList.ShowGroups = False
        Me.lvList.Size = New System.Drawing.Size(881, 46)
        Me.lvList.TabIndex = 0
        Me.lvList.UseCompatibleStateImageBehavior = False
        Me.lvList.View = System.Windows.Forms.View.Details
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "trackingdate"
        Me.OlvColumn2.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn2.Text = "Tracking date"
        Me.OlvColumn2.Width = 90
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "EventStatus1"
        Me.OlvColumn1.Text = "Status"
        Me.OlvColumn1.Width = 250
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "details"
        Me.OlvColumn3.Text = "Remarks"
        Me.OlvColumn3.Width = 350
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "User.name"
        Me.OlvColumn4.Text = "Staff"
        Me.OlvColumn4.Width = 180
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsFreight_dtCompanyDetails"
        ReportDataSource1.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource2.Name = "dsFreight_dtBLJobSummary"
        ReportDataSource2.Value = Me.dtBLJobSummaryBindingSource
        ReportDataSource3.Name = "dsFreight_dtBLInvoice"
        ReportDataSource3.Value = Me.dtBLInvoiceBindingSource
        ReportDataSource4.Name = "BLTracking"
        ReportDataSource4.Value = Me.BLTrackingBindingSource1
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptBLUpdateTracking.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(1, 1)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(881, 377)
        Me.ReportViewer1.TabIndex = 1
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'UITrackingRecords
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(886, 378)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.lvList)
        Me.Name = "UITrackingRecords"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "BL Tracking Records"
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBLJobSummaryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtBLInvoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLTrackingBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsTracking, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BLTrackingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lvList As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtBLJobSummaryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtBLInvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BLTrackingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsTracking As FreightUI.dsTracking
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents BLTrackingBindingSource1 As System.Windows.Forms.BindingSource
End Class
