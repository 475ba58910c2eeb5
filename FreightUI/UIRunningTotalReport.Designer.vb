<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIRunningTotalReport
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
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource9 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource10 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource11 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource12 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.DtRunningTotalBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsLogistics = New FreightUI.dsLogistics()
        Me.DtCompanyDetailsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsReports = New FreightUI.dsReports()
        Me.DtReportTitleBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsPurchaseOrder = New FreightUI.dsPurchaseOrder()
        Me.DtDatesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtRunningTotalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtReportTitleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtRunningTotalBalancesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DtRunningTotalBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lnkAllProducts = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.cboReportItem = New Stimulsoft.Controls.StiComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.KryptonPage1 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonPage2 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.chkbxCheckAll = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.lvCharges = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn20 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.KryptonPage3 = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.chkbxStockCharges = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.lnkCalculateStock = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lvStockCharges = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.DtRunningTotalBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DtRunningTotalBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsLogistics, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtReportTitleBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsPurchaseOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtDatesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtRunningTotalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtReportTitleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtRunningTotalBalancesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtRunningTotalBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage1.SuspendLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage2.SuspendLayout()
        CType(Me.lvCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPage3.SuspendLayout()
        CType(Me.lvStockCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DtRunningTotalBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DtRunningTotalBindingSource3
        '
        Me.DtRunningTotalBindingSource3.DataMember = "dtRunningTotal"
        Me.DtRunningTotalBindingSource3.DataSource = Me.dsLogistics
        '
        'dsLogistics
        '
        Me.dsLogistics.DataSetName = "dsLogistics"
        Me.dsLogistics.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtCompanyDetailsBindingSource1
        '
        Me.DtCompanyDetailsBindingSource1.DataMember = "dtCompanyDetails"
        Me.DtCompanyDetailsBindingSource1.DataSource = Me.dsReports
        '
        'dsReports
        '
        Me.dsReports.DataSetName = "dsReports"
        Me.dsReports.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtReportTitleBindingSource1
        '
        Me.DtReportTitleBindingSource1.DataMember = "dtReportTitle"
        Me.DtReportTitleBindingSource1.DataSource = Me.dsPurchaseOrder
        '
        'dsPurchaseOrder
        '
        Me.dsPurchaseOrder.DataSetName = "dsPurchaseOrder"
        Me.dsPurchaseOrder.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DtDatesBindingSource1
        '
        Me.DtDatesBindingSource1.DataMember = "dtDates"
        Me.DtDatesBindingSource1.DataSource = Me.dsReports
        '
        'dtRunningTotalBindingSource
        '
        Me.dtRunningTotalBindingSource.DataMember = "dtRunningTotal"
        Me.dtRunningTotalBindingSource.DataSource = Me.dsLogistics
        '
        'dtCompanyDetailsBindingSource
        '
        Me.dtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.dtCompanyDetailsBindingSource.DataSource = Me.dsReports
        '
        'dtReportTitleBindingSource
        '
        Me.dtReportTitleBindingSource.DataMember = "dtReportTitle"
        Me.dtReportTitleBindingSource.DataSource = Me.dsPurchaseOrder
        '
        'dtDatesBindingSource
        '
        Me.dtDatesBindingSource.DataMember = "dtDates"
        Me.dtDatesBindingSource.DataSource = Me.dsReports
        '
        'DtRunningTotalBalancesBindingSource
        '
        Me.DtRunningTotalBalancesBindingSource.DataMember = "dtRunningTotalBalances"
        Me.DtRunningTotalBalancesBindingSource.DataSource = Me.dsLogistics
        '
        'DtRunningTotalBindingSource1
        '
        Me.DtRunningTotalBindingSource1.DataMember = "dtRunningTotal"
        Me.DtRunningTotalBindingSource1.DataSource = Me.dsLogistics
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        ReportDataSource1.Name = "dsRunningTotalBalances"
        ReportDataSource1.Value = Me.DtRunningTotalBindingSource3
        ReportDataSource2.Name = "dsCompany"
        ReportDataSource2.Value = Me.DtCompanyDetailsBindingSource1
        ReportDataSource3.Name = "dsHeader"
        ReportDataSource3.Value = Me.DtReportTitleBindingSource1
        ReportDataSource4.Name = "dsDates"
        ReportDataSource4.Value = Me.DtDatesBindingSource1
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptRunningTotalBalances.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(3, 32)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(971, 372)
        Me.ReportViewer1.TabIndex = 153
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.cboDate)
        Me.KryptonPanel2.Controls.Add(Me.dtpTo)
        Me.KryptonPanel2.Controls.Add(Me.Label6)
        Me.KryptonPanel2.Controls.Add(Me.Label8)
        Me.KryptonPanel2.Controls.Add(Me.dtpFrom)
        Me.KryptonPanel2.Controls.Add(Me.Label7)
        Me.KryptonPanel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel2.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel2.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel2.Size = New System.Drawing.Size(979, 33)
        Me.KryptonPanel2.TabIndex = 154
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(60, 6)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(239, 21)
        Me.cboDate.TabIndex = 4
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(572, 6)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(132, 20)
        Me.dtpTo.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(542, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 15)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "To:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 15)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Dates:"
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFrom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(385, 7)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(133, 20)
        Me.dtpFrom.TabIndex = 9
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(340, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 15)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "From:"
        '
        'lnkAllProducts
        '
        Me.lnkAllProducts.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkAllProducts.Location = New System.Drawing.Point(854, 378)
        Me.lnkAllProducts.Name = "lnkAllProducts"
        Me.lnkAllProducts.Size = New System.Drawing.Size(112, 20)
        Me.lnkAllProducts.TabIndex = 14
        Me.lnkAllProducts.Values.Text = "SELECTED REPORT"
        '
        'cboReportItem
        '
        Me.cboReportItem.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboReportItem.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboReportItem.FormattingEnabled = True
        Me.cboReportItem.Location = New System.Drawing.Point(55, 5)
        Me.cboReportItem.Name = "cboReportItem"
        Me.cboReportItem.Size = New System.Drawing.Size(353, 21)
        Me.cboReportItem.Sorted = True
        Me.cboReportItem.TabIndex = 13
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 15)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Items:"
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(414, 5)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(67, 23)
        Me.btnRefresh.TabIndex = 10
        Me.btnRefresh.Text = "Report"
        Me.btnRefresh.UseVisualStyleBackColor = True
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
        Me.KryptonNavigator1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonNavigator1.Location = New System.Drawing.Point(0, 33)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.KryptonPage1, Me.KryptonPage2, Me.KryptonPage3})
        Me.KryptonNavigator1.SelectedIndex = 0
        Me.KryptonNavigator1.Size = New System.Drawing.Size(979, 434)
        Me.KryptonNavigator1.TabIndex = 155
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'KryptonPage1
        '
        Me.KryptonPage1.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage1.Controls.Add(Me.cboReportItem)
        Me.KryptonPage1.Controls.Add(Me.Label1)
        Me.KryptonPage1.Controls.Add(Me.ReportViewer1)
        Me.KryptonPage1.Controls.Add(Me.btnRefresh)
        Me.KryptonPage1.Flags = 65534
        Me.KryptonPage1.LastVisibleSet = True
        Me.KryptonPage1.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage1.Name = "KryptonPage1"
        Me.KryptonPage1.Size = New System.Drawing.Size(977, 407)
        Me.KryptonPage1.Text = "SINGLE ITEMS"
        Me.KryptonPage1.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage1.UniqueName = "3CE8F1066A2C4DD5CF819FEFB1CEEB0D"
        '
        'KryptonPage2
        '
        Me.KryptonPage2.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage2.Controls.Add(Me.chkbxCheckAll)
        Me.KryptonPage2.Controls.Add(Me.lnkAllProducts)
        Me.KryptonPage2.Controls.Add(Me.ReportViewer2)
        Me.KryptonPage2.Controls.Add(Me.lvCharges)
        Me.KryptonPage2.Flags = 65534
        Me.KryptonPage2.LastVisibleSet = True
        Me.KryptonPage2.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage2.Name = "KryptonPage2"
        Me.KryptonPage2.Size = New System.Drawing.Size(977, 407)
        Me.KryptonPage2.Text = "MULTI ITEMS"
        Me.KryptonPage2.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage2.UniqueName = "C5B0860F5B99499F94A2EE8DA276D967"
        '
        'chkbxCheckAll
        '
        Me.chkbxCheckAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkbxCheckAll.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxCheckAll.Location = New System.Drawing.Point(725, 378)
        Me.chkbxCheckAll.Name = "chkbxCheckAll"
        Me.chkbxCheckAll.Size = New System.Drawing.Size(86, 20)
        Me.chkbxCheckAll.TabIndex = 230
        Me.chkbxCheckAll.Text = "SELECT ALL"
        Me.chkbxCheckAll.Values.Text = "SELECT ALL"
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewer2.DocumentMapWidth = 1
        ReportDataSource5.Name = "dsRunningTotal"
        ReportDataSource5.Value = Me.dtRunningTotalBindingSource
        ReportDataSource6.Name = "dsCompany"
        ReportDataSource6.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource7.Name = "dsHeader"
        ReportDataSource7.Value = Me.dtReportTitleBindingSource
        ReportDataSource8.Name = "dsDates"
        ReportDataSource8.Value = Me.dtDatesBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "FreightUI.rptRunningTotalsMultiple.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(718, 401)
        Me.ReportViewer2.TabIndex = 228
        '
        'lvCharges
        '
        Me.lvCharges.AllColumns.Add(Me.OlvColumn20)
        Me.lvCharges.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvCharges.CellEditUseWholeCell = False
        Me.lvCharges.CheckBoxes = True
        Me.lvCharges.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn20})
        Me.lvCharges.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvCharges.FullRowSelect = True
        Me.lvCharges.GridLines = True
        Me.lvCharges.HideSelection = False
        Me.lvCharges.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvCharges.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvCharges.Location = New System.Drawing.Point(727, 3)
        Me.lvCharges.MultiSelect = False
        Me.lvCharges.Name = "lvCharges"
        Me.lvCharges.ShowGroups = False
        Me.lvCharges.Size = New System.Drawing.Size(247, 364)
        Me.lvCharges.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvCharges.TabIndex = 227
        Me.lvCharges.UseCompatibleStateImageBehavior = False
        Me.lvCharges.View = System.Windows.Forms.View.Details
        '
        'OlvColumn20
        '
        Me.OlvColumn20.AspectName = "chargename"
        Me.OlvColumn20.Text = "ITEMS"
        Me.OlvColumn20.Width = 235
        '
        'KryptonPage3
        '
        Me.KryptonPage3.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.KryptonPage3.Controls.Add(Me.chkbxStockCharges)
        Me.KryptonPage3.Controls.Add(Me.lnkCalculateStock)
        Me.KryptonPage3.Controls.Add(Me.lvStockCharges)
        Me.KryptonPage3.Controls.Add(Me.ReportViewer3)
        Me.KryptonPage3.Flags = 65534
        Me.KryptonPage3.LastVisibleSet = True
        Me.KryptonPage3.MinimumSize = New System.Drawing.Size(50, 50)
        Me.KryptonPage3.Name = "KryptonPage3"
        Me.KryptonPage3.Size = New System.Drawing.Size(977, 407)
        Me.KryptonPage3.Text = "STOCK AS AT"
        Me.KryptonPage3.ToolTipTitle = "Page ToolTip"
        Me.KryptonPage3.UniqueName = "A0489446220B42B89387F645F9C5F25C"
        '
        'chkbxStockCharges
        '
        Me.chkbxStockCharges.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkbxStockCharges.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxStockCharges.Location = New System.Drawing.Point(723, 378)
        Me.chkbxStockCharges.Name = "chkbxStockCharges"
        Me.chkbxStockCharges.Size = New System.Drawing.Size(86, 20)
        Me.chkbxStockCharges.TabIndex = 233
        Me.chkbxStockCharges.Text = "SELECT ALL"
        Me.chkbxStockCharges.Values.Text = "SELECT ALL"
        '
        'lnkCalculateStock
        '
        Me.lnkCalculateStock.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkCalculateStock.Location = New System.Drawing.Point(852, 378)
        Me.lnkCalculateStock.Name = "lnkCalculateStock"
        Me.lnkCalculateStock.Size = New System.Drawing.Size(112, 20)
        Me.lnkCalculateStock.TabIndex = 231
        Me.lnkCalculateStock.Values.Text = "SELECTED REPORT"
        '
        'lvStockCharges
        '
        Me.lvStockCharges.AllColumns.Add(Me.OlvColumn1)
        Me.lvStockCharges.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvStockCharges.CellEditUseWholeCell = False
        Me.lvStockCharges.CheckBoxes = True
        Me.lvStockCharges.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn1})
        Me.lvStockCharges.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvStockCharges.FullRowSelect = True
        Me.lvStockCharges.GridLines = True
        Me.lvStockCharges.HideSelection = False
        Me.lvStockCharges.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvStockCharges.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvStockCharges.Location = New System.Drawing.Point(725, 3)
        Me.lvStockCharges.MultiSelect = False
        Me.lvStockCharges.Name = "lvStockCharges"
        Me.lvStockCharges.ShowGroups = False
        Me.lvStockCharges.Size = New System.Drawing.Size(247, 364)
        Me.lvStockCharges.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvStockCharges.TabIndex = 232
        Me.lvStockCharges.UseCompatibleStateImageBehavior = False
        Me.lvStockCharges.View = System.Windows.Forms.View.Details
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "chargename"
        Me.OlvColumn1.Text = "ITEMS"
        Me.OlvColumn1.Width = 235
        '
        'ReportViewer3
        '
        Me.ReportViewer3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ReportViewer3.DocumentMapWidth = 1
        ReportDataSource9.Name = "dsRunningTotalBalances"
        ReportDataSource9.Value = Me.DtRunningTotalBalancesBindingSource
        ReportDataSource10.Name = "dsCompany"
        ReportDataSource10.Value = Me.dtCompanyDetailsBindingSource
        ReportDataSource11.Name = "dsHeader"
        ReportDataSource11.Value = Me.dtReportTitleBindingSource
        ReportDataSource12.Name = "dsDates"
        ReportDataSource12.Value = Me.dtDatesBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "FreightUI.rptRunningTotalBalances.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(3, 3)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(714, 401)
        Me.ReportViewer3.TabIndex = 229
        '
        'DtRunningTotalBindingSource2
        '
        Me.DtRunningTotalBindingSource2.DataMember = "dtRunningTotal"
        Me.DtRunningTotalBindingSource2.DataSource = Me.dsLogistics
        '
        'UIRunningTotalReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(979, 469)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Name = "UIRunningTotalReport"
        Me.Text = "Running Total Report"
        CType(Me.DtRunningTotalBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsLogistics, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtCompanyDetailsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsReports, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtReportTitleBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsPurchaseOrder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtDatesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtRunningTotalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtReportTitleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtRunningTotalBalancesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtRunningTotalBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        Me.KryptonPage1.PerformLayout()
        CType(Me.KryptonPage2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage2.ResumeLayout(False)
        Me.KryptonPage2.PerformLayout()
        CType(Me.lvCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage3.ResumeLayout(False)
        Me.KryptonPage3.PerformLayout()
        CType(Me.lvStockCharges, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DtRunningTotalBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents cboReportItem As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents dtRunningTotalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsLogistics As FreightUI.dsLogistics
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsReports As FreightUI.dsReports
    Friend WithEvents dtReportTitleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsPurchaseOrder As FreightUI.dsPurchaseOrder
    Friend WithEvents dtDatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtRunningTotalBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents lnkAllProducts As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents KryptonPage1 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPage2 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents lvCharges As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn20 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents chkbxCheckAll As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonPage3 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents chkbxStockCharges As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents lnkCalculateStock As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents lvStockCharges As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents DtRunningTotalBalancesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DtRunningTotalBindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents DtRunningTotalBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents DtCompanyDetailsBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtReportTitleBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DtDatesBindingSource1 As System.Windows.Forms.BindingSource
End Class
