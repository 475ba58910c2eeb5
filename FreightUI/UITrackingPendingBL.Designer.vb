<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UITrackingPendingBL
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
        Me.dtBOELevelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsTracking = New FreightUI.dsTracking()
        Me.DtBOELevelBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboClient = New Stimulsoft.Controls.StiComboBox()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboJobType = New Stimulsoft.Controls.StiComboBox()
        Me.btnAllClients = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnMultiClients = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lvClients = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPage3 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.btnSelectedPending = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lvListClients = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.KryptonPage4 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpUTo = New System.Windows.Forms.DateTimePicker()
        Me.dtpUFrom = New System.Windows.Forms.DateTimePicker()
        Me.ReportViewer4 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.btnDelivered = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lvDelClients = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.KryptonPage5 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboAllClients = New Stimulsoft.Controls.StiComboBox()
        Me.ReportViewer5 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DsSolutionReport = New FreightUI.dsSolutionReport()
        Me.DtBOELevelPendingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.dtBOELevelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsTracking, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBOELevelBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        CType(Me.lvClients, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage3.SuspendLayout()
        CType(Me.lvListClients, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPage4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage4.SuspendLayout()
        CType(Me.lvDelClients, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPage5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage5.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.DsSolutionReport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtBOELevelPendingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsTracking_dtBOELevel"
        ReportDataSource1.Value = Me.dtBOELevelBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptClientPendingJobs.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 41)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ServerReport.BearerToken = Nothing
        Me.ReportViewer1.Size = New System.Drawing.Size(938, 353)
        Me.ReportViewer1.TabIndex = 0
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Controls.Add(Me.cboClient)
        Me.KryptonPanel1.Location = New System.Drawing.Point(3, 3)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(945, 37)
        Me.KryptonPanel1.TabIndex = 3
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(3, 9)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(80, 20)
        Me.KryptonLabel1.TabIndex = 20
        Me.KryptonLabel1.Values.Text = "Select Client:"
        '
        'cboClient
        '
        Me.cboClient.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboClient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(89, 9)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(443, 21)
        Me.cboClient.TabIndex = 17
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
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage1, Me.KryptonPage5, Me.KryptonPage2, Me.KryptonPage3, Me.KryptonPage4})
        Me.KryptonNavigator1.SelectedIndex = 1
        Me.KryptonNavigator1.Size = New System.Drawing.Size(945, 424)
        Me.KryptonNavigator1.TabIndex = 4
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.KryptonPanel1)
        Me.KryptonPage1.Controls.Add(Me.ReportViewer1)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(943, 397)
        Me.KryptonPage1.Text = "Client Shipment"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "E6781848BA424A70DCA0DFAA2902603D"
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Controls.Add(Me.KryptonLabel4)
        Me.KryptonPage2.Controls.Add(Me.cboJobType)
        Me.KryptonPage2.Controls.Add(Me.btnAllClients)
        Me.KryptonPage2.Controls.Add(Me.btnMultiClients)
        Me.KryptonPage2.Controls.Add(Me.lvClients)
        Me.KryptonPage2.Controls.Add(Me.ReportViewer2)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(943, 397)
        Me.KryptonPage2.Text = "All Pending / Selected Clients"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "96D73F358559480649BD88FE7A6E2A90"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel4.Location = New System.Drawing.Point(778, 261)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(62, 20)
        Me.KryptonLabel4.TabIndex = 132
        Me.KryptonLabel4.Values.Text = "Job Type:"
        '
        'cboJobType
        '
        Me.cboJobType.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboJobType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboJobType.FormattingEnabled = True
        Me.cboJobType.Items.AddRange(New Object() {"", "AIR WAYBILL", "BULK/ VESSEL", "FULL CONTAINER", "PART CONTAINER", "WAYBILL"})
        Me.cboJobType.Location = New System.Drawing.Point(778, 285)
        Me.cboJobType.Name = "cboJobType"
        Me.cboJobType.Size = New System.Drawing.Size(161, 21)
        Me.cboJobType.TabIndex = 131
        '
        'btnAllClients
        '
        Me.btnAllClients.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAllClients.Location = New System.Drawing.Point(778, 355)
        Me.btnAllClients.Name = "btnAllClients"
        Me.btnAllClients.Size = New System.Drawing.Size(161, 37)
        Me.btnAllClients.TabIndex = 7
        Me.btnAllClients.Values.Text = "All Clients"
        '
        'btnMultiClients
        '
        Me.btnMultiClients.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMultiClients.Location = New System.Drawing.Point(778, 312)
        Me.btnMultiClients.Name = "btnMultiClients"
        Me.btnMultiClients.Size = New System.Drawing.Size(161, 37)
        Me.btnMultiClients.TabIndex = 6
        Me.btnMultiClients.Values.Text = "Selected Clients"
        '
        'lvClients
        '
        Me.lvClients.AllColumns.Add(Me.OlvColumn1)
        Me.lvClients.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvClients.CellEditUseWholeCell = False
        Me.lvClients.CheckBoxes = True
        Me.lvClients.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn1})
        Me.lvClients.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvClients.FullRowSelect = True
        Me.lvClients.GridLines = True
        Me.lvClients.HideSelection = False
        Me.lvClients.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvClients.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvClients.Location = New System.Drawing.Point(778, 6)
        Me.lvClients.Name = "lvClients"
        Me.lvClients.ShowGroups = False
        Me.lvClients.Size = New System.Drawing.Size(162, 252)
        Me.lvClients.TabIndex = 5
        Me.lvClients.UseCompatibleStateImageBehavior = False
        Me.lvClients.View = System.Windows.Forms.View.Details
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "name"
        Me.OlvColumn1.Text = "Name"
        Me.OlvColumn1.Width = 200
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ReportViewer2.DocumentMapWidth = 75
        ReportDataSource2.Name = "dsTracking_dtBOELevel"
        ReportDataSource2.Value = Me.DtBOELevelBindingSource1
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "FreightUI.rptClientPendingJobsAll.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.ServerReport.BearerToken = Nothing
        Me.ReportViewer2.Size = New System.Drawing.Size(772, 397)
        Me.ReportViewer2.TabIndex = 0
        '
        'KryptonPage3
        '
        Me.KryptonPage3.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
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
        'ReportViewer3
        '
        Me.ReportViewer3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ReportViewer3.DocumentMapWidth = 75
        ReportDataSource3.Name = "dsTracking_dtBOELevel"
        ReportDataSource3.Value = Me.dtBOELevelBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "FreightUI.rptClientPendingBLsWELTAREL.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(3, 0)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.ServerReport.BearerToken = Nothing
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
        Me.lvListClients.HideSelection = False
        Me.lvListClients.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvListClients.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvListClients.Location = New System.Drawing.Point(779, 3)
        Me.lvListClients.Name = "lvListClients"
        Me.lvListClients.ShowGroups = False
        Me.lvListClients.Size = New System.Drawing.Size(162, 345)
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
        'KryptonPage4
        '
        Me.KryptonPage4.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage4.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPage4.Controls.Add(Me.KryptonLabel22)
        Me.KryptonPage4.Controls.Add(Me.dtpUTo)
        Me.KryptonPage4.Controls.Add(Me.dtpUFrom)
        Me.KryptonPage4.Controls.Add(Me.ReportViewer4)
        Me.KryptonPage4.Controls.Add(Me.btnDelivered)
        Me.KryptonPage4.Controls.Add(Me.lvDelClients)
        Me.KryptonPage4.Flags = 65534
        Me.KryptonPage4.LastVisibleSet = True
        Me.KryptonPage4.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage4.Name = "KryptonPage4"
        Me.KryptonPage4.Size = New System.Drawing.Size(943, 397)
        Me.KryptonPage4.Text = "DELIVERED"
        Me.KryptonPage4.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage4.UniqueName = "5875D69EECA54EBB39A426166451A497"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel2.Location = New System.Drawing.Point(778, 32)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(54, 20)
        Me.KryptonLabel2.TabIndex = 113
        Me.KryptonLabel2.Values.Text = "Date to:"
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel22.Location = New System.Drawing.Point(774, 6)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(58, 19)
        Me.KryptonLabel22.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Uighur", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel22.TabIndex = 112
        Me.KryptonLabel22.Values.Text = "Date from:"
        '
        'dtpUTo
        '
        Me.dtpUTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpUTo.CustomFormat = "dd MMM yyyy"
        Me.dtpUTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpUTo.Location = New System.Drawing.Point(836, 35)
        Me.dtpUTo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dtpUTo.Name = "dtpUTo"
        Me.dtpUTo.Size = New System.Drawing.Size(102, 20)
        Me.dtpUTo.TabIndex = 111
        '
        'dtpUFrom
        '
        Me.dtpUFrom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpUFrom.CustomFormat = "dd MMM yyyy"
        Me.dtpUFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpUFrom.Location = New System.Drawing.Point(836, 6)
        Me.dtpUFrom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dtpUFrom.Name = "dtpUFrom"
        Me.dtpUFrom.Size = New System.Drawing.Size(102, 20)
        Me.dtpUFrom.TabIndex = 110
        '
        'ReportViewer4
        '
        Me.ReportViewer4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ReportViewer4.DocumentMapWidth = 75
        ReportDataSource4.Name = "dsTracking_dtBOELevel"
        ReportDataSource4.Value = Me.dtBOELevelBindingSource
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer4.LocalReport.ReportEmbeddedResource = "FreightUI.rptClientPendingBLsWELTARELDelivered.rdlc"
        Me.ReportViewer4.Location = New System.Drawing.Point(2, 3)
        Me.ReportViewer4.Name = "ReportViewer4"
        Me.ReportViewer4.ServerReport.BearerToken = Nothing
        Me.ReportViewer4.Size = New System.Drawing.Size(772, 394)
        Me.ReportViewer4.TabIndex = 12
        '
        'btnDelivered
        '
        Me.btnDelivered.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelivered.Location = New System.Drawing.Point(777, 354)
        Me.btnDelivered.Name = "btnDelivered"
        Me.btnDelivered.Size = New System.Drawing.Size(161, 37)
        Me.btnDelivered.TabIndex = 11
        Me.btnDelivered.Values.Text = "Selected Clients"
        '
        'lvDelClients
        '
        Me.lvDelClients.AllColumns.Add(Me.OlvColumn3)
        Me.lvDelClients.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvDelClients.CellEditUseWholeCell = False
        Me.lvDelClients.CheckBoxes = True
        Me.lvDelClients.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn3})
        Me.lvDelClients.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvDelClients.FullRowSelect = True
        Me.lvDelClients.GridLines = True
        Me.lvDelClients.HideSelection = False
        Me.lvDelClients.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvDelClients.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvDelClients.Location = New System.Drawing.Point(778, 60)
        Me.lvDelClients.Name = "lvDelClients"
        Me.lvDelClients.ShowGroups = False
        Me.lvDelClients.Size = New System.Drawing.Size(162, 288)
        Me.lvDelClients.TabIndex = 10
        Me.lvDelClients.UseCompatibleStateImageBehavior = False
        Me.lvDelClients.View = System.Windows.Forms.View.Details
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "name"
        Me.OlvColumn3.Text = "Name"
        Me.OlvColumn3.Width = 200
        '
        'KryptonPage5
        '
        Me.KryptonPage5.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage5.Controls.Add(Me.KryptonPanel2)
        Me.KryptonPage5.Controls.Add(Me.ReportViewer5)
        Me.KryptonPage5.Flags = 65534
        Me.KryptonPage5.LastVisibleSet = True
        Me.KryptonPage5.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage5.Name = "KryptonPage5"
        Me.KryptonPage5.Size = New System.Drawing.Size(943, 397)
        Me.KryptonPage5.Text = "Client Pending"
        Me.KryptonPage5.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage5.UniqueName = "28C424DFAB2744D94DB9F53A74A74D10"
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel2.Controls.Add(Me.cboAllClients)
        Me.KryptonPanel2.Location = New System.Drawing.Point(-1, 3)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.KryptonPanel2.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel2.Size = New System.Drawing.Size(945, 37)
        Me.KryptonPanel2.TabIndex = 5
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(3, 9)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(80, 20)
        Me.KryptonLabel3.TabIndex = 20
        Me.KryptonLabel3.Values.Text = "Select Client:"
        '
        'cboAllClients
        '
        Me.cboAllClients.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboAllClients.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboAllClients.FormattingEnabled = True
        Me.cboAllClients.Location = New System.Drawing.Point(89, 9)
        Me.cboAllClients.Name = "cboAllClients"
        Me.cboAllClients.Size = New System.Drawing.Size(443, 21)
        Me.cboAllClients.TabIndex = 17
        '
        'ReportViewer5
        '
        Me.ReportViewer5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        ReportDataSource5.Name = "dsTracking_dtBOELevel"
        ReportDataSource5.Value = Me.DtBOELevelPendingBindingSource
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer5.LocalReport.ReportEmbeddedResource = "FreightUI.rptClientPendingJobsSylelin.rdlc"
        Me.ReportViewer5.Location = New System.Drawing.Point(-1, 41)
        Me.ReportViewer5.Name = "ReportViewer5"
        Me.ReportViewer5.ServerReport.BearerToken = Nothing
        Me.ReportViewer5.Size = New System.Drawing.Size(938, 353)
        Me.ReportViewer5.TabIndex = 4
        '
        'DsSolutionReport
        '
        Me.DsSolutionReport.DataSetName = "dsSolutionReport"
        Me.DsSolutionReport.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtBOELevelPendingBindingSource
        '
        Me.DtBOELevelPendingBindingSource.DataMember = "dtBOELevelPending"
        Me.DtBOELevelPendingBindingSource.DataSource = Me.DsSolutionReport
        '
        'UITrackingPendingBL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(945, 424)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Name = "UITrackingPendingBL"
        Me.Text = "Pending BLs"
        CType(Me.dtBOELevelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsTracking, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBOELevelBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        Me.KryptonPage2.PerformLayout()
        CType(Me.lvClients, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage3.ResumeLayout(False)
        CType(Me.lvListClients, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPage4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage4.ResumeLayout(False)
        Me.KryptonPage4.PerformLayout()
        CType(Me.lvDelClients, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPage5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage5.ResumeLayout(False)
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        CType(Me.DsSolutionReport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtBOELevelPendingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents dtBOELevelBindingSource As BindingSource
    Friend WithEvents dsTracking As dsTracking
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboClient As Stimulsoft.Controls.StiComboBox
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents KryptonPage1 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DtBOELevelBindingSource1 As BindingSource
    Friend WithEvents btnMultiClients As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lvClients As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents btnAllClients As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboJobType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonPage3 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents btnSelectedPending As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lvListClients As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents KryptonPage4 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer4 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents btnDelivered As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lvDelClients As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel22 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpUTo As DateTimePicker
    Friend WithEvents dtpUFrom As DateTimePicker
    Friend WithEvents KryptonPage5 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboAllClients As Stimulsoft.Controls.StiComboBox
    Friend WithEvents ReportViewer5 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DtBOELevelPendingBindingSource As BindingSource
    Friend WithEvents DsSolutionReport As dsSolutionReport
End Class
