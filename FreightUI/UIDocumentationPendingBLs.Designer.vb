<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIDocumentationPendingBLs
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
        Me.dtBOELevelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsTracking = New FreightUI.dsTracking()
        Me.DtBOELevelBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.KryptonPage3 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.chkSelectAll = New System.Windows.Forms.CheckBox()
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.btnSelectedPending = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lvListClients = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        CType(Me.dtBOELevelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsTracking, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBOELevelBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage3.SuspendLayout()
        CType(Me.lvListClients, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'DtBOELevelBindingSource1
        '
        Me.DtBOELevelBindingSource1.DataMember = "dtBOELevel"
        Me.DtBOELevelBindingSource1.DataSource = Me.dsTracking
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
        Me.KryptonNavigator1.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.KryptonNavigator1.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.KryptonNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage3})
        Me.KryptonNavigator1.SelectedIndex = 0
        Me.KryptonNavigator1.Size = New System.Drawing.Size(945, 424)
        Me.KryptonNavigator1.TabIndex = 4
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'KryptonPage3
        '
        Me.KryptonPage3.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage3.Controls.Add(Me.chkSelectAll)
        Me.KryptonPage3.Controls.Add(Me.ReportViewer3)
        Me.KryptonPage3.Controls.Add(Me.btnSelectedPending)
        Me.KryptonPage3.Controls.Add(Me.lvListClients)
        Me.KryptonPage3.Flags = 65534
        Me.KryptonPage3.LastVisibleSet = True
        Me.KryptonPage3.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage3.Name = "KryptonPage3"
        Me.KryptonPage3.Size = New System.Drawing.Size(943, 397)
        Me.KryptonPage3.Text = "PENDING CLIENTS "
        Me.KryptonPage3.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage3.UniqueName = "B95B5819A36749679D84291E311644CA"
        '
        'chkSelectAll
        '
        Me.chkSelectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkSelectAll.AutoSize = True
        Me.chkSelectAll.BackColor = System.Drawing.Color.Transparent
        Me.chkSelectAll.Location = New System.Drawing.Point(778, 330)
        Me.chkSelectAll.Name = "chkSelectAll"
        Me.chkSelectAll.Size = New System.Drawing.Size(71, 17)
        Me.chkSelectAll.TabIndex = 10
        Me.chkSelectAll.Text = "Check All"
        Me.chkSelectAll.UseVisualStyleBackColor = False
        '
        'ReportViewer3
        '
        Me.ReportViewer3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewer3.DocumentMapWidth = 75
        ReportDataSource1.Name = "dsTracking_dtBOELevel"
        ReportDataSource1.Value = Me.dtBOELevelBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "FreightUI.rptDocumentationPendingJobs.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(3, 0)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(772, 397)
        Me.ReportViewer3.TabIndex = 9
        '
        'btnSelectedPending
        '
        Me.btnSelectedPending.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelectedPending.Location = New System.Drawing.Point(778, 354)
        Me.btnSelectedPending.Name = "btnSelectedPending"
        Me.btnSelectedPending.Size = New System.Drawing.Size(161, 37)
        Me.btnSelectedPending.TabIndex = 8
        Me.btnSelectedPending.Values.Text = "Selected Clients"
        '
        'lvListClients
        '
        Me.lvListClients.AllColumns.Add(Me.OlvColumn2)
        Me.lvListClients.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvListClients.CellEditUseWholeCell = False
        Me.lvListClients.CheckBoxes = True
        Me.lvListClients.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn2})
        Me.lvListClients.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvListClients.FullRowSelect = True
        Me.lvListClients.GridLines = True
        Me.lvListClients.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvListClients.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvListClients.Location = New System.Drawing.Point(779, 3)
        Me.lvListClients.Name = "lvListClients"
        Me.lvListClients.ShowGroups = False
        Me.lvListClients.Size = New System.Drawing.Size(162, 321)
        Me.lvListClients.TabIndex = 7
        Me.lvListClients.UseCompatibleStateImageBehavior = False
        Me.lvListClients.View = System.Windows.Forms.View.Details
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "name"
        Me.OlvColumn2.Text = "Name"
        Me.OlvColumn2.Width = 200
        '
        'UIDocumentationPendingBLs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(945, 424)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Name = "UIDocumentationPendingBLs"
        Me.Text = "Documentation Pending BLs"
        CType(Me.dtBOELevelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsTracking, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBOELevelBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage3.ResumeLayout(False)
        Me.KryptonPage3.PerformLayout()
        CType(Me.lvListClients, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dtBOELevelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsTracking As FreightUI.dsTracking
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents DtBOELevelBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonPage3 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents btnSelectedPending As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lvListClients As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents chkSelectAll As System.Windows.Forms.CheckBox
End Class
