<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIDashBoard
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
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource9 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource10 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource11 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource12 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.DtCCVRBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsDashBoard = New FreightUI.dsDashBoard()
        Me.DtStaffUpdatesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtSafeCCVRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtOperationStaffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtImportClientsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtOperationStaffYearBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtShiplineStaffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtCCVRToClearedBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtShortagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboDepartment = New Stimulsoft.Controls.StiComboBox()
        Me.dtCCVRBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtStaffUpdatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsManagement = New FreightUI.dsManagement()
        Me.DtAirByStaffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DtCCVRBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsDashBoard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtStaffUpdatesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtSafeCCVRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtOperationStaffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtImportClientsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtOperationStaffYearBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtShiplineStaffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCCVRToClearedBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtShortagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCCVRBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtStaffUpdatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsManagement, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtAirByStaffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtCCVRBindingSource1
        '
        Me.DtCCVRBindingSource1.DataMember = "dtCCVR"
        Me.DtCCVRBindingSource1.DataSource = Me.dsDashBoard
        '
        'dsDashBoard
        '
        Me.dsDashBoard.DataSetName = "dsDashBoard"
        Me.dsDashBoard.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtStaffUpdatesBindingSource1
        '
        Me.DtStaffUpdatesBindingSource1.DataMember = "dtStaffUpdates"
        Me.DtStaffUpdatesBindingSource1.DataSource = Me.dsDashBoard
        '
        'DtSafeCCVRBindingSource
        '
        Me.DtSafeCCVRBindingSource.DataMember = "dtSafeCCVR"
        Me.DtSafeCCVRBindingSource.DataSource = Me.dsDashBoard
        '
        'DtOperationStaffBindingSource
        '
        Me.DtOperationStaffBindingSource.DataMember = "dtOperationStaff"
        Me.DtOperationStaffBindingSource.DataSource = Me.dsDashBoard
        '
        'DtImportClientsBindingSource
        '
        Me.DtImportClientsBindingSource.DataMember = "dtImportClients"
        Me.DtImportClientsBindingSource.DataSource = Me.dsDashBoard
        '
        'DtOperationStaffYearBindingSource
        '
        Me.DtOperationStaffYearBindingSource.DataMember = "dtOperationStaffYear"
        Me.DtOperationStaffYearBindingSource.DataSource = Me.dsDashBoard
        '
        'DtShiplineStaffBindingSource
        '
        Me.DtShiplineStaffBindingSource.DataMember = "dtShiplineStaff"
        Me.DtShiplineStaffBindingSource.DataSource = Me.dsDashBoard
        '
        'DtCCVRToClearedBindingSource
        '
        Me.DtCCVRToClearedBindingSource.DataMember = "dtCCVRToCleared"
        Me.DtCCVRToClearedBindingSource.DataSource = Me.dsDashBoard
        '
        'DtShortagesBindingSource
        '
        Me.DtShortagesBindingSource.DataMember = "dtShortages"
        Me.DtShortagesBindingSource.DataSource = Me.dsDashBoard
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'ReportViewer3
        '
        Me.ReportViewer3.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource3.Name = "dtCCVR"
        ReportDataSource3.Value = Me.DtCCVRBindingSource1
        ReportDataSource4.Name = "dtStaffUpdates"
        ReportDataSource4.Value = Me.DtStaffUpdatesBindingSource1
        ReportDataSource5.Name = "dtCCVRStatus"
        ReportDataSource5.Value = Me.DtSafeCCVRBindingSource
        ReportDataSource6.Name = "dtOperationStaff"
        ReportDataSource6.Value = Me.DtOperationStaffBindingSource
        ReportDataSource7.Name = "dtImportClients"
        ReportDataSource7.Value = Me.DtImportClientsBindingSource
        ReportDataSource8.Name = "dtOperationStaffYear"
        ReportDataSource8.Value = Me.DtOperationStaffYearBindingSource
        ReportDataSource9.Name = "dtShipline"
        ReportDataSource9.Value = Me.DtShiplineStaffBindingSource
        ReportDataSource10.Name = "dtCCVRToCleared"
        ReportDataSource10.Value = Me.DtCCVRToClearedBindingSource
        ReportDataSource11.Name = "dtShortages"
        ReportDataSource11.Value = Me.DtShortagesBindingSource
        ReportDataSource12.Name = "dtAirByStaff"
        ReportDataSource12.Value = Me.DtAirByStaffBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "FreightUI.rptDashBoard.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(1028, 576)
        Me.ReportViewer3.TabIndex = 10
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Location = New System.Drawing.Point(652, 3)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(107, 20)
        Me.KryptonLabel13.TabIndex = 155
        Me.KryptonLabel13.Values.Text = "Staff Department:"
        '
        'cboDepartment
        '
        Me.cboDepartment.DisplayMember = "id"
        Me.cboDepartment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDepartment.FormattingEnabled = True
        Me.cboDepartment.Location = New System.Drawing.Point(766, 2)
        Me.cboDepartment.Name = "cboDepartment"
        Me.cboDepartment.Size = New System.Drawing.Size(209, 21)
        Me.cboDepartment.TabIndex = 154
        Me.cboDepartment.ValueMember = "id"
        '
        'dtCCVRBindingSource
        '
        Me.dtCCVRBindingSource.DataMember = "dtCCVR"
        Me.dtCCVRBindingSource.DataSource = Me.dsDashBoard
        '
        'dtStaffUpdatesBindingSource
        '
        Me.dtStaffUpdatesBindingSource.DataMember = "dtStaffUpdates"
        Me.dtStaffUpdatesBindingSource.DataSource = Me.dsDashBoard
        '
        'DsManagement
        '
        Me.DsManagement.DataSetName = "dsManagement"
        Me.DsManagement.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtAirByStaffBindingSource
        '
        Me.DtAirByStaffBindingSource.DataMember = "dtAirByStaff"
        Me.DtAirByStaffBindingSource.DataSource = Me.DsManagement
        '
        'UIDashBoard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1028, 576)
        Me.Controls.Add(Me.KryptonLabel13)
        Me.Controls.Add(Me.cboDepartment)
        Me.Controls.Add(Me.ReportViewer3)
        Me.Name = "UIDashBoard"
        Me.Text = "UIDashBoard"
        CType(Me.DtCCVRBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsDashBoard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtStaffUpdatesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtSafeCCVRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtOperationStaffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtImportClientsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtOperationStaffYearBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtShiplineStaffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCCVRToClearedBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtShortagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCCVRBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtStaffUpdatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsManagement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtAirByStaffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtCCVRBindingSource As BindingSource
    Friend WithEvents dsDashBoard As dsDashBoard
    Friend WithEvents dtStaffUpdatesBindingSource As BindingSource
    Friend WithEvents DtCCVRBindingSource1 As BindingSource
    Friend WithEvents DtStaffUpdatesBindingSource1 As BindingSource
    Friend WithEvents KryptonLabel13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboDepartment As Stimulsoft.Controls.StiComboBox
    Friend WithEvents DtSafeCCVRBindingSource As BindingSource
    Friend WithEvents DtOperationStaffBindingSource As BindingSource
    Friend WithEvents DtImportClientsBindingSource As BindingSource
    Friend WithEvents DtOperationStaffYearBindingSource As BindingSource
    Friend WithEvents DtShiplineStaffBindingSource As BindingSource
    Friend WithEvents DtCCVRToClearedBindingSource As BindingSource
    Friend WithEvents DtShortagesBindingSource As BindingSource
    Friend WithEvents DtAirByStaffBindingSource As BindingSource
    Friend WithEvents DsManagement As dsManagement
End Class
