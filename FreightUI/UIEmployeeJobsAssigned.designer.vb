<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIEmployeeJobsAssigned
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
        Me.lvDeliveryPending = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn59 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn60 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn94 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn61 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn62 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn63 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn65 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn48 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn64 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn66 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn56 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn123 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn143 = New BrightIdeasSoftware.OLVColumn()
        Me.KryptonPanel5 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lvPackages = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn32 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn73 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn71 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn72 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn147 = New BrightIdeasSoftware.OLVColumn()
        Me.lvContainersLeft = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn78 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn79 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn80 = New BrightIdeasSoftware.OLVColumn()
        Me.lvContainers = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn74 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn75 = New BrightIdeasSoftware.OLVColumn()
        Me.btnReleaseCancel = New Stimulsoft.Controls.StiButton()
        Me.StiButton6 = New Stimulsoft.Controls.StiButton()
        Me.btnReleaseAdd = New Stimulsoft.Controls.StiButton()
        Me.lvRelease1 = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn67 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn68 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn69 = New BrightIdeasSoftware.OLVColumn()
        Me.lblReleaseSaveResults = New System.Windows.Forms.Label()
        Me.pnlReleaseMain = New System.Windows.Forms.Panel()
        Me.lnkRefreshList = New System.Windows.Forms.LinkLabel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.lblRelDemmurrageDays = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel76 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtDemurrageDeliveryPaidByCompany = New MaskedTextBox.MaskedTextBox()
        Me.KryptonLabel77 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtDemurrageDeliveryPaidByConsignee = New MaskedTextBox.MaskedTextBox()
        Me.dtpDateDemurrageDeliveryPaid = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel78 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel79 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtDemmurageDeliveryCharges = New MaskedTextBox.MaskedTextBox()
        Me.txtGateOutRemarks = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.dtpDeliveryDateUpdated = New System.Windows.Forms.DateTimePicker()
        Me.dtpGateOut = New System.Windows.Forms.DateTimePicker()
        Me.chkbxGatedOut = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtReleasePreventiveRemarks = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel38 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.dtpReleasePreventiveDate = New System.Windows.Forms.DateTimePicker()
        Me.chkbxReleasePreventive = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.dtpDelDateReleased = New System.Windows.Forms.DateTimePicker()
        Me.lblBLsReleased = New System.Windows.Forms.Label()
        Me.KryptonGroupBox6 = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox()
        Me.dtpDateClosed = New System.Windows.Forms.DateTimePicker()
        Me.cboDeliveryEmployee = New Stimulsoft.Controls.StiComboBox()
        Me.cboDeliveryPlace = New Stimulsoft.Controls.StiComboBox()
        Me.chkbxDeliveryBilled = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.lblNoOfDaysSinceDutyPaid = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel46 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLinkLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLabel41 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblDateDutyPaid = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnkWarehousePackages = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.chkbxWarehouse = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chkbxCompanyDelivery = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonLabel37 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtDeliveryRemarks = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.txtDeliveryWaybillNo = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.txtDeliveryReceivedBy = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel36 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel35 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chkbxDeliveryReadyForBilling = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonLabel33 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chkbxDelivered = New System.Windows.Forms.CheckBox()
        Me.dtpDateDelivered = New System.Windows.Forms.DateTimePicker()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.lvDeliveryPending, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.lvPackages, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvContainersLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvContainers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvRelease1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlReleaseMain.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.KryptonGroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroupBox6.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox6.Panel.SuspendLayout()
        Me.KryptonGroupBox6.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lvDeliveryPending
        '
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn59)
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn60)
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn94)
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn61)
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn62)
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn63)
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn65)
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn48)
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn64)
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn66)
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn56)
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn123)
        Me.lvDeliveryPending.AllColumns.Add(Me.OlvColumn143)
        Me.lvDeliveryPending.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvDeliveryPending.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvDeliveryPending.CellEditUseWholeCell = False
        Me.lvDeliveryPending.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn59, Me.OlvColumn60, Me.OlvColumn94, Me.OlvColumn61, Me.OlvColumn62, Me.OlvColumn63, Me.OlvColumn65, Me.OlvColumn48, Me.OlvColumn64, Me.OlvColumn66, Me.OlvColumn56, Me.OlvColumn123, Me.OlvColumn143})
        Me.lvDeliveryPending.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvDeliveryPending.FullRowSelect = True
        Me.lvDeliveryPending.GridLines = True
        Me.lvDeliveryPending.HideSelection = False
        Me.lvDeliveryPending.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvDeliveryPending.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvDeliveryPending.Location = New System.Drawing.Point(2, 4)
        Me.lvDeliveryPending.Name = "lvDeliveryPending"
        Me.lvDeliveryPending.ShowGroups = False
        Me.lvDeliveryPending.Size = New System.Drawing.Size(1104, 255)
        Me.lvDeliveryPending.TabIndex = 135
        Me.lvDeliveryPending.UseCellFormatEvents = True
        Me.lvDeliveryPending.UseCompatibleStateImageBehavior = False
        Me.lvDeliveryPending.View = System.Windows.Forms.View.Details
        '
        'OlvColumn59
        '
        Me.OlvColumn59.AspectName = "client.name"
        Me.OlvColumn59.IsEditable = False
        Me.OlvColumn59.Text = "Client"
        Me.OlvColumn59.Width = 218
        '
        'OlvColumn60
        '
        Me.OlvColumn60.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn60.Text = "Bill of Lading"
        Me.OlvColumn60.Width = 138
        '
        'OlvColumn94
        '
        Me.OlvColumn94.AspectName = "norrarix.container_status"
        Me.OlvColumn94.Text = "Job"
        '
        'OlvColumn61
        '
        Me.OlvColumn61.AspectName = "client.phone"
        Me.OlvColumn61.IsEditable = False
        Me.OlvColumn61.Text = "Contact No."
        Me.OlvColumn61.Width = 83
        '
        'OlvColumn62
        '
        Me.OlvColumn62.AspectName = "ClientPackage"
        Me.OlvColumn62.IsEditable = False
        Me.OlvColumn62.Text = "Package"
        Me.OlvColumn62.Width = 151
        '
        'OlvColumn63
        '
        Me.OlvColumn63.AspectName = "norrarix.oceanmaster.ContainerMix"
        Me.OlvColumn63.IsEditable = False
        Me.OlvColumn63.Text = "Containers"
        Me.OlvColumn63.Width = 116
        '
        'OlvColumn65
        '
        Me.OlvColumn65.AspectName = "norrarix.oceanmaster.dischargeterminal.name"
        Me.OlvColumn65.IsEditable = False
        Me.OlvColumn65.Text = "Terminal"
        Me.OlvColumn65.Width = 84
        '
        'OlvColumn48
        '
        Me.OlvColumn48.AspectName = "norrarix.boe.datedutypaid"
        Me.OlvColumn48.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn48.Text = "Date Duty Paid"
        Me.OlvColumn48.Width = 100
        '
        'OlvColumn64
        '
        Me.OlvColumn64.AspectName = "norrarix.rel.Employee.CompleteName"
        Me.OlvColumn64.IsEditable = False
        Me.OlvColumn64.Text = "P. Handling Job"
        Me.OlvColumn64.Width = 110
        '
        'OlvColumn66
        '
        Me.OlvColumn66.AspectName = "norrarix.trackingstatus"
        Me.OlvColumn66.IsEditable = False
        Me.OlvColumn66.Text = "Status / Remarks"
        Me.OlvColumn66.Width = 150
        '
        'OlvColumn56
        '
        Me.OlvColumn56.AspectName = "norrarix.oceanmaster.eta"
        Me.OlvColumn56.AspectToStringFormat = "{0:d . MM . yyyy}"
        Me.OlvColumn56.Text = "E.T.A"
        Me.OlvColumn56.Width = 120
        '
        'OlvColumn123
        '
        Me.OlvColumn123.AspectName = "norrarix.DaysInPort"
        Me.OlvColumn123.Text = "Days In Port"
        '
        'OlvColumn143
        '
        Me.OlvColumn143.AspectName = "norrarix.DaysInDemurrage"
        Me.OlvColumn143.Text = "Demur. Days"
        Me.OlvColumn143.Width = 80
        '
        'KryptonPanel5
        '
        Me.KryptonPanel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel5.Controls.Add(Me.Label73)
        Me.KryptonPanel5.Controls.Add(Me.Label47)
        Me.KryptonPanel5.Controls.Add(Me.Label46)
        Me.KryptonPanel5.Controls.Add(Me.Panel4)
        Me.KryptonPanel5.Controls.Add(Me.lvRelease1)
        Me.KryptonPanel5.Controls.Add(Me.lblReleaseSaveResults)
        Me.KryptonPanel5.Controls.Add(Me.pnlReleaseMain)
        Me.KryptonPanel5.Location = New System.Drawing.Point(1, 265)
        Me.KryptonPanel5.Name = "KryptonPanel5"
        Me.KryptonPanel5.Size = New System.Drawing.Size(1100, 285)
        Me.KryptonPanel5.TabIndex = 134
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.DarkMagenta
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(1000, 53)
        Me.Label73.Name = "Label73"
        Me.Label73.Padding = New System.Windows.Forms.Padding(5)
        Me.Label73.Size = New System.Drawing.Size(78, 23)
        Me.Label73.TabIndex = 205
        Me.Label73.Text = "Demurrage"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Green
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(919, 52)
        Me.Label47.Name = "Label47"
        Me.Label47.Padding = New System.Windows.Forms.Padding(5)
        Me.Label47.Size = New System.Drawing.Size(78, 23)
        Me.Label47.TabIndex = 111
        Me.Label47.Text = "DELIVERED"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Red
        Me.Label46.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label46.Location = New System.Drawing.Point(850, 52)
        Me.Label46.Name = "Label46"
        Me.Label46.Padding = New System.Windows.Forms.Padding(5)
        Me.Label46.Size = New System.Drawing.Size(63, 23)
        Me.Label46.TabIndex = 111
        Me.Label46.Text = "URGENT"
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.Controls.Add(Me.lvPackages)
        Me.Panel4.Controls.Add(Me.lvContainersLeft)
        Me.Panel4.Controls.Add(Me.lvContainers)
        Me.Panel4.Controls.Add(Me.btnReleaseCancel)
        Me.Panel4.Controls.Add(Me.StiButton6)
        Me.Panel4.Controls.Add(Me.btnReleaseAdd)
        Me.Panel4.Location = New System.Drawing.Point(725, 88)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(373, 195)
        Me.Panel4.TabIndex = 110
        '
        'lvPackages
        '
        Me.lvPackages.AllColumns.Add(Me.OlvColumn32)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn73)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn71)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn72)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn147)
        Me.lvPackages.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvPackages.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvPackages.CellEditUseWholeCell = False
        Me.lvPackages.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn32, Me.OlvColumn73, Me.OlvColumn71, Me.OlvColumn72, Me.OlvColumn147})
        Me.lvPackages.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvPackages.FullRowSelect = True
        Me.lvPackages.GridLines = True
        Me.lvPackages.HideSelection = False
        Me.lvPackages.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvPackages.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvPackages.Location = New System.Drawing.Point(9, 58)
        Me.lvPackages.Name = "lvPackages"
        Me.lvPackages.ShowGroups = False
        Me.lvPackages.Size = New System.Drawing.Size(360, 80)
        Me.lvPackages.TabIndex = 108
        Me.lvPackages.UseCompatibleStateImageBehavior = False
        Me.lvPackages.View = System.Windows.Forms.View.Details
        '
        'OlvColumn32
        '
        Me.OlvColumn32.AspectName = "description"
        Me.OlvColumn32.IsEditable = False
        Me.OlvColumn32.Text = "Description"
        Me.OlvColumn32.Width = 118
        '
        'OlvColumn73
        '
        Me.OlvColumn73.AspectName = "packagetype"
        Me.OlvColumn73.IsEditable = False
        Me.OlvColumn73.Text = "Pkg. Type"
        '
        'OlvColumn71
        '
        Me.OlvColumn71.AspectName = "NoOfPkgs"
        Me.OlvColumn71.IsEditable = False
        Me.OlvColumn71.Text = "# Pkgs"
        Me.OlvColumn71.Width = 50
        '
        'OlvColumn72
        '
        Me.OlvColumn72.AspectName = "Shortages"
        Me.OlvColumn72.Text = "Shortages"
        '
        'OlvColumn147
        '
        Me.OlvColumn147.AspectName = "PackageRemarks"
        Me.OlvColumn147.Text = "Pkg. Remarks"
        Me.OlvColumn147.Width = 280
        '
        'lvContainersLeft
        '
        Me.lvContainersLeft.AllColumns.Add(Me.OlvColumn78)
        Me.lvContainersLeft.AllColumns.Add(Me.OlvColumn79)
        Me.lvContainersLeft.AllColumns.Add(Me.OlvColumn80)
        Me.lvContainersLeft.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvContainersLeft.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvContainersLeft.CellEditUseWholeCell = False
        Me.lvContainersLeft.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn78, Me.OlvColumn79, Me.OlvColumn80})
        Me.lvContainersLeft.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvContainersLeft.FullRowSelect = True
        Me.lvContainersLeft.GridLines = True
        Me.lvContainersLeft.HideSelection = False
        Me.lvContainersLeft.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvContainersLeft.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvContainersLeft.Location = New System.Drawing.Point(9, 144)
        Me.lvContainersLeft.Name = "lvContainersLeft"
        Me.lvContainersLeft.ShowGroups = False
        Me.lvContainersLeft.Size = New System.Drawing.Size(194, 46)
        Me.lvContainersLeft.TabIndex = 109
        Me.lvContainersLeft.UseCompatibleStateImageBehavior = False
        Me.lvContainersLeft.View = System.Windows.Forms.View.Details
        '
        'OlvColumn78
        '
        Me.OlvColumn78.AspectName = "noofunits"
        Me.OlvColumn78.IsEditable = False
        Me.OlvColumn78.Text = "NoOfUnits"
        Me.OlvColumn78.Width = 63
        '
        'OlvColumn79
        '
        Me.OlvColumn79.AspectName = "ContainersDelivered"
        Me.OlvColumn79.Text = "Qty. Delivered"
        Me.OlvColumn79.Width = 100
        '
        'OlvColumn80
        '
        Me.OlvColumn80.AspectName = "ContainersLeft"
        Me.OlvColumn80.Text = "Qty Left"
        Me.OlvColumn80.Width = 79
        '
        'lvContainers
        '
        Me.lvContainers.AllColumns.Add(Me.OlvColumn74)
        Me.lvContainers.AllColumns.Add(Me.OlvColumn75)
        Me.lvContainers.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.SingleClick
        Me.lvContainers.CellEditUseWholeCell = False
        Me.lvContainers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn74, Me.OlvColumn75})
        Me.lvContainers.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvContainers.FullRowSelect = True
        Me.lvContainers.GridLines = True
        Me.lvContainers.HideSelection = False
        Me.lvContainers.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvContainers.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvContainers.Location = New System.Drawing.Point(9, 4)
        Me.lvContainers.Name = "lvContainers"
        Me.lvContainers.ShowGroups = False
        Me.lvContainers.Size = New System.Drawing.Size(252, 53)
        Me.lvContainers.TabIndex = 108
        Me.lvContainers.UseCompatibleStateImageBehavior = False
        Me.lvContainers.View = System.Windows.Forms.View.Details
        '
        'OlvColumn74
        '
        Me.OlvColumn74.AspectName = "containerNumber"
        Me.OlvColumn74.IsEditable = False
        Me.OlvColumn74.Text = "Container Number"
        Me.OlvColumn74.Width = 113
        '
        'OlvColumn75
        '
        Me.OlvColumn75.AspectName = "containerStatus"
        Me.OlvColumn75.Text = "Status"
        Me.OlvColumn75.Width = 113
        '
        'btnReleaseCancel
        '
        Me.btnReleaseCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnReleaseCancel.Image = Nothing
        Me.btnReleaseCancel.Location = New System.Drawing.Point(269, 9)
        Me.btnReleaseCancel.Name = "btnReleaseCancel"
        Me.btnReleaseCancel.Size = New System.Drawing.Size(68, 29)
        Me.btnReleaseCancel.TabIndex = 97
        Me.btnReleaseCancel.Text = "&Cancel"
        Me.btnReleaseCancel.UseVisualStyleBackColor = True
        Me.btnReleaseCancel.Visible = False
        '
        'StiButton6
        '
        Me.StiButton6.BackColor = System.Drawing.Color.Transparent
        Me.StiButton6.Enabled = False
        Me.StiButton6.Image = Nothing
        Me.StiButton6.Location = New System.Drawing.Point(346, 10)
        Me.StiButton6.Name = "StiButton6"
        Me.StiButton6.Size = New System.Drawing.Size(68, 29)
        Me.StiButton6.TabIndex = 96
        Me.StiButton6.Text = "&Delete"
        Me.StiButton6.UseVisualStyleBackColor = True
        Me.StiButton6.Visible = False
        '
        'btnReleaseAdd
        '
        Me.btnReleaseAdd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnReleaseAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnReleaseAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReleaseAdd.Image = Nothing
        Me.btnReleaseAdd.Location = New System.Drawing.Point(210, 144)
        Me.btnReleaseAdd.Name = "btnReleaseAdd"
        Me.btnReleaseAdd.Size = New System.Drawing.Size(158, 42)
        Me.btnReleaseAdd.TabIndex = 95
        Me.btnReleaseAdd.Text = "&Update Details"
        Me.btnReleaseAdd.UseVisualStyleBackColor = True
        '
        'lvRelease1
        '
        Me.lvRelease1.AllColumns.Add(Me.OlvColumn67)
        Me.lvRelease1.AllColumns.Add(Me.OlvColumn68)
        Me.lvRelease1.AllColumns.Add(Me.OlvColumn69)
        Me.lvRelease1.CellEditUseWholeCell = False
        Me.lvRelease1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn67, Me.OlvColumn68, Me.OlvColumn69})
        Me.lvRelease1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvRelease1.FullRowSelect = True
        Me.lvRelease1.HideSelection = False
        Me.lvRelease1.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvRelease1.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvRelease1.Location = New System.Drawing.Point(725, 4)
        Me.lvRelease1.Name = "lvRelease1"
        Me.lvRelease1.ShowGroups = False
        Me.lvRelease1.Size = New System.Drawing.Size(257, 39)
        Me.lvRelease1.TabIndex = 107
        Me.lvRelease1.UseCompatibleStateImageBehavior = False
        Me.lvRelease1.View = System.Windows.Forms.View.Details
        '
        'OlvColumn67
        '
        Me.OlvColumn67.AspectName = "releasedate"
        Me.OlvColumn67.Text = "Date Released"
        Me.OlvColumn67.Width = 103
        '
        'OlvColumn68
        '
        Me.OlvColumn68.AspectName = "GatedOut"
        Me.OlvColumn68.Text = "Gated Out"
        Me.OlvColumn68.Width = 89
        '
        'OlvColumn69
        '
        Me.OlvColumn69.AspectName = "delivered"
        Me.OlvColumn69.Text = "Delivered"
        '
        'lblReleaseSaveResults
        '
        Me.lblReleaseSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblReleaseSaveResults.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReleaseSaveResults.ForeColor = System.Drawing.Color.LimeGreen
        Me.lblReleaseSaveResults.Location = New System.Drawing.Point(939, 77)
        Me.lblReleaseSaveResults.Name = "lblReleaseSaveResults"
        Me.lblReleaseSaveResults.Size = New System.Drawing.Size(129, 28)
        Me.lblReleaseSaveResults.TabIndex = 100
        '
        'pnlReleaseMain
        '
        Me.pnlReleaseMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlReleaseMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlReleaseMain.Controls.Add(Me.lnkRefreshList)
        Me.pnlReleaseMain.Controls.Add(Me.Panel11)
        Me.pnlReleaseMain.Controls.Add(Me.txtGateOutRemarks)
        Me.pnlReleaseMain.Controls.Add(Me.dtpDeliveryDateUpdated)
        Me.pnlReleaseMain.Controls.Add(Me.dtpGateOut)
        Me.pnlReleaseMain.Controls.Add(Me.chkbxGatedOut)
        Me.pnlReleaseMain.Controls.Add(Me.Label41)
        Me.pnlReleaseMain.Controls.Add(Me.txtReleasePreventiveRemarks)
        Me.pnlReleaseMain.Controls.Add(Me.KryptonLabel38)
        Me.pnlReleaseMain.Controls.Add(Me.Label27)
        Me.pnlReleaseMain.Controls.Add(Me.dtpReleasePreventiveDate)
        Me.pnlReleaseMain.Controls.Add(Me.chkbxReleasePreventive)
        Me.pnlReleaseMain.Controls.Add(Me.dtpDelDateReleased)
        Me.pnlReleaseMain.Controls.Add(Me.lblBLsReleased)
        Me.pnlReleaseMain.Controls.Add(Me.KryptonGroupBox6)
        Me.pnlReleaseMain.Location = New System.Drawing.Point(0, 3)
        Me.pnlReleaseMain.Name = "pnlReleaseMain"
        Me.pnlReleaseMain.Size = New System.Drawing.Size(724, 280)
        Me.pnlReleaseMain.TabIndex = 99
        '
        'lnkRefreshList
        '
        Me.lnkRefreshList.AutoSize = True
        Me.lnkRefreshList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkRefreshList.Location = New System.Drawing.Point(633, 9)
        Me.lnkRefreshList.Name = "lnkRefreshList"
        Me.lnkRefreshList.Size = New System.Drawing.Size(77, 16)
        Me.lnkRefreshList.TabIndex = 210
        Me.lnkRefreshList.TabStop = True
        Me.lnkRefreshList.Text = "Refresh List"
        '
        'Panel11
        '
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.lblRelDemmurrageDays)
        Me.Panel11.Controls.Add(Me.KryptonLabel76)
        Me.Panel11.Controls.Add(Me.txtDemurrageDeliveryPaidByCompany)
        Me.Panel11.Controls.Add(Me.KryptonLabel77)
        Me.Panel11.Controls.Add(Me.txtDemurrageDeliveryPaidByConsignee)
        Me.Panel11.Controls.Add(Me.dtpDateDemurrageDeliveryPaid)
        Me.Panel11.Controls.Add(Me.KryptonLabel78)
        Me.Panel11.Controls.Add(Me.KryptonLabel79)
        Me.Panel11.Controls.Add(Me.txtDemmurageDeliveryCharges)
        Me.Panel11.ForeColor = System.Drawing.Color.Red
        Me.Panel11.Location = New System.Drawing.Point(2, 33)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(717, 27)
        Me.Panel11.TabIndex = 209
        '
        'lblRelDemmurrageDays
        '
        Me.lblRelDemmurrageDays.Location = New System.Drawing.Point(75, 3)
        Me.lblRelDemmurrageDays.Name = "lblRelDemmurrageDays"
        Me.lblRelDemmurrageDays.Size = New System.Drawing.Size(17, 20)
        Me.lblRelDemmurrageDays.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblRelDemmurrageDays.TabIndex = 192
        Me.lblRelDemmurrageDays.Values.Text = "0"
        '
        'KryptonLabel76
        '
        Me.KryptonLabel76.Location = New System.Drawing.Point(442, 4)
        Me.KryptonLabel76.Name = "KryptonLabel76"
        Me.KryptonLabel76.Size = New System.Drawing.Size(89, 20)
        Me.KryptonLabel76.TabIndex = 207
        Me.KryptonLabel76.Values.Text = "Company Amt"
        '
        'txtDemurrageDeliveryPaidByCompany
        '
        Me.txtDemurrageDeliveryPaidByCompany.Location = New System.Drawing.Point(534, 1)
        Me.txtDemurrageDeliveryPaidByCompany.Masked = MaskedTextBox.Mask.Numeric
        Me.txtDemurrageDeliveryPaidByCompany.Name = "txtDemurrageDeliveryPaidByCompany"
        Me.txtDemurrageDeliveryPaidByCompany.Size = New System.Drawing.Size(67, 20)
        Me.txtDemurrageDeliveryPaidByCompany.TabIndex = 206
        Me.txtDemurrageDeliveryPaidByCompany.Text = "0"
        '
        'KryptonLabel77
        '
        Me.KryptonLabel77.Location = New System.Drawing.Point(285, 3)
        Me.KryptonLabel77.Name = "KryptonLabel77"
        Me.KryptonLabel77.Size = New System.Drawing.Size(71, 20)
        Me.KryptonLabel77.TabIndex = 205
        Me.KryptonLabel77.Values.Text = "Client Amt:"
        '
        'txtDemurrageDeliveryPaidByConsignee
        '
        Me.txtDemurrageDeliveryPaidByConsignee.Location = New System.Drawing.Point(359, 3)
        Me.txtDemurrageDeliveryPaidByConsignee.Masked = MaskedTextBox.Mask.Numeric
        Me.txtDemurrageDeliveryPaidByConsignee.Name = "txtDemurrageDeliveryPaidByConsignee"
        Me.txtDemurrageDeliveryPaidByConsignee.Size = New System.Drawing.Size(81, 20)
        Me.txtDemurrageDeliveryPaidByConsignee.TabIndex = 204
        Me.txtDemurrageDeliveryPaidByConsignee.Text = "0"
        '
        'dtpDateDemurrageDeliveryPaid
        '
        Me.dtpDateDemurrageDeliveryPaid.CustomFormat = "dd . MM . yyyy"
        Me.dtpDateDemurrageDeliveryPaid.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateDemurrageDeliveryPaid.Location = New System.Drawing.Point(607, 3)
        Me.dtpDateDemurrageDeliveryPaid.Name = "dtpDateDemurrageDeliveryPaid"
        Me.dtpDateDemurrageDeliveryPaid.Size = New System.Drawing.Size(105, 20)
        Me.dtpDateDemurrageDeliveryPaid.TabIndex = 203
        Me.dtpDateDemurrageDeliveryPaid.Value = New Date(2001, 1, 1, 17, 15, 0, 0)
        '
        'KryptonLabel78
        '
        Me.KryptonLabel78.Location = New System.Drawing.Point(-3, 3)
        Me.KryptonLabel78.Name = "KryptonLabel78"
        Me.KryptonLabel78.Size = New System.Drawing.Size(82, 20)
        Me.KryptonLabel78.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel78.TabIndex = 193
        Me.KryptonLabel78.Values.Text = "Demur. Days:"
        '
        'KryptonLabel79
        '
        Me.KryptonLabel79.Location = New System.Drawing.Point(110, 3)
        Me.KryptonLabel79.Name = "KryptonLabel79"
        Me.KryptonLabel79.Size = New System.Drawing.Size(101, 20)
        Me.KryptonLabel79.TabIndex = 198
        Me.KryptonLabel79.Values.Text = "Demurrage Amt:"
        '
        'txtDemmurageDeliveryCharges
        '
        Me.txtDemmurageDeliveryCharges.Location = New System.Drawing.Point(214, 3)
        Me.txtDemmurageDeliveryCharges.Masked = MaskedTextBox.Mask.Numeric
        Me.txtDemmurageDeliveryCharges.Name = "txtDemmurageDeliveryCharges"
        Me.txtDemmurageDeliveryCharges.Size = New System.Drawing.Size(70, 20)
        Me.txtDemmurageDeliveryCharges.TabIndex = 98
        Me.txtDemmurageDeliveryCharges.Text = "0"
        '
        'txtGateOutRemarks
        '
        Me.txtGateOutRemarks.Location = New System.Drawing.Point(247, 104)
        Me.txtGateOutRemarks.MaxLength = 500
        Me.txtGateOutRemarks.Multiline = True
        Me.txtGateOutRemarks.Name = "txtGateOutRemarks"
        Me.txtGateOutRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtGateOutRemarks.Size = New System.Drawing.Size(230, 26)
        Me.txtGateOutRemarks.TabIndex = 109
        '
        'dtpDeliveryDateUpdated
        '
        Me.dtpDeliveryDateUpdated.Location = New System.Drawing.Point(82, 3)
        Me.dtpDeliveryDateUpdated.Name = "dtpDeliveryDateUpdated"
        Me.dtpDeliveryDateUpdated.Size = New System.Drawing.Size(200, 20)
        Me.dtpDeliveryDateUpdated.TabIndex = 184
        Me.dtpDeliveryDateUpdated.Visible = False
        '
        'dtpGateOut
        '
        Me.dtpGateOut.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpGateOut.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpGateOut.Location = New System.Drawing.Point(87, 105)
        Me.dtpGateOut.Name = "dtpGateOut"
        Me.dtpGateOut.Size = New System.Drawing.Size(143, 20)
        Me.dtpGateOut.TabIndex = 4
        Me.dtpGateOut.Value = New Date(2001, 1, 1, 18, 44, 0, 0)
        '
        'chkbxGatedOut
        '
        Me.chkbxGatedOut.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chkbxGatedOut.Location = New System.Drawing.Point(1, 105)
        Me.chkbxGatedOut.Name = "chkbxGatedOut"
        Me.chkbxGatedOut.Size = New System.Drawing.Size(80, 20)
        Me.chkbxGatedOut.TabIndex = 102
        Me.chkbxGatedOut.Text = "Gated Out"
        Me.chkbxGatedOut.Values.Text = "Gated Out"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Location = New System.Drawing.Point(2, 5)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(77, 13)
        Me.Label41.TabIndex = 185
        Me.Label41.Text = "Date Updated:"
        Me.Label41.Visible = False
        '
        'txtReleasePreventiveRemarks
        '
        Me.txtReleasePreventiveRemarks.Location = New System.Drawing.Point(299, 76)
        Me.txtReleasePreventiveRemarks.MaxLength = 500
        Me.txtReleasePreventiveRemarks.Multiline = True
        Me.txtReleasePreventiveRemarks.Name = "txtReleasePreventiveRemarks"
        Me.txtReleasePreventiveRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtReleasePreventiveRemarks.Size = New System.Drawing.Size(180, 22)
        Me.txtReleasePreventiveRemarks.TabIndex = 106
        '
        'KryptonLabel38
        '
        Me.KryptonLabel38.Location = New System.Drawing.Point(228, 73)
        Me.KryptonLabel38.Name = "KryptonLabel38"
        Me.KryptonLabel38.Size = New System.Drawing.Size(72, 20)
        Me.KryptonLabel38.TabIndex = 108
        Me.KryptonLabel38.Values.Text = "Prev. Rmks:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Location = New System.Drawing.Point(507, 87)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(124, 13)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "Terminal Released Date:"
        '
        'dtpReleasePreventiveDate
        '
        Me.dtpReleasePreventiveDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpReleasePreventiveDate.Enabled = False
        Me.dtpReleasePreventiveDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpReleasePreventiveDate.Location = New System.Drawing.Point(85, 71)
        Me.dtpReleasePreventiveDate.Name = "dtpReleasePreventiveDate"
        Me.dtpReleasePreventiveDate.Size = New System.Drawing.Size(134, 20)
        Me.dtpReleasePreventiveDate.TabIndex = 102
        Me.dtpReleasePreventiveDate.Value = New Date(2001, 1, 1, 18, 44, 0, 0)
        '
        'chkbxReleasePreventive
        '
        Me.chkbxReleasePreventive.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chkbxReleasePreventive.Location = New System.Drawing.Point(1, 70)
        Me.chkbxReleasePreventive.Name = "chkbxReleasePreventive"
        Me.chkbxReleasePreventive.Size = New System.Drawing.Size(80, 20)
        Me.chkbxReleasePreventive.TabIndex = 101
        Me.chkbxReleasePreventive.Text = "Preventive"
        Me.chkbxReleasePreventive.Values.Text = "Preventive"
        '
        'dtpDelDateReleased
        '
        Me.dtpDelDateReleased.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDelDateReleased.Enabled = False
        Me.dtpDelDateReleased.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDelDateReleased.Location = New System.Drawing.Point(510, 110)
        Me.dtpDelDateReleased.Name = "dtpDelDateReleased"
        Me.dtpDelDateReleased.Size = New System.Drawing.Size(134, 20)
        Me.dtpDelDateReleased.TabIndex = 1
        '
        'lblBLsReleased
        '
        Me.lblBLsReleased.AutoSize = True
        Me.lblBLsReleased.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBLsReleased.ForeColor = System.Drawing.Color.Crimson
        Me.lblBLsReleased.Location = New System.Drawing.Point(301, 6)
        Me.lblBLsReleased.Name = "lblBLsReleased"
        Me.lblBLsReleased.Size = New System.Drawing.Size(12, 17)
        Me.lblBLsReleased.TabIndex = 104
        Me.lblBLsReleased.Text = "."
        '
        'KryptonGroupBox6
        '
        Me.KryptonGroupBox6.Location = New System.Drawing.Point(6, 130)
        Me.KryptonGroupBox6.Name = "KryptonGroupBox6"
        '
        'KryptonGroupBox6.Panel
        '
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.dtpDateClosed)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.cboDeliveryEmployee)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.cboDeliveryPlace)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.chkbxDeliveryBilled)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.lblNoOfDaysSinceDutyPaid)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.KryptonLabel46)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.KryptonLinkLabel1)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.KryptonLabel41)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.lblDateDutyPaid)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.KryptonLabel39)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.lnkWarehousePackages)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.chkbxWarehouse)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.chkbxCompanyDelivery)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.KryptonLabel37)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.txtDeliveryRemarks)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.txtDeliveryWaybillNo)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.txtDeliveryReceivedBy)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.KryptonLabel36)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.KryptonLabel35)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.chkbxDeliveryReadyForBilling)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.KryptonLabel33)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.chkbxDelivered)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.dtpDateDelivered)
        Me.KryptonGroupBox6.Size = New System.Drawing.Size(713, 144)
        Me.KryptonGroupBox6.TabIndex = 103
        Me.KryptonGroupBox6.Text = "Delivery"
        Me.KryptonGroupBox6.Values.Heading = "Delivery"
        '
        'dtpDateClosed
        '
        Me.dtpDateClosed.CustomFormat = "dd . MM . yyyy"
        Me.dtpDateClosed.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateClosed.Location = New System.Drawing.Point(601, 5)
        Me.dtpDateClosed.Name = "dtpDateClosed"
        Me.dtpDateClosed.Size = New System.Drawing.Size(105, 20)
        Me.dtpDateClosed.TabIndex = 204
        Me.dtpDateClosed.Value = New Date(2001, 1, 1, 17, 15, 0, 0)
        '
        'cboDeliveryEmployee
        '
        Me.cboDeliveryEmployee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDeliveryEmployee.FormattingEnabled = True
        Me.cboDeliveryEmployee.Location = New System.Drawing.Point(508, 74)
        Me.cboDeliveryEmployee.Name = "cboDeliveryEmployee"
        Me.cboDeliveryEmployee.Size = New System.Drawing.Size(198, 21)
        Me.cboDeliveryEmployee.TabIndex = 124
        '
        'cboDeliveryPlace
        '
        Me.cboDeliveryPlace.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDeliveryPlace.FormattingEnabled = True
        Me.cboDeliveryPlace.Items.AddRange(New Object() {"", "DIRECT", "FREEZONE", "WAREHOUSE"})
        Me.cboDeliveryPlace.Location = New System.Drawing.Point(314, 28)
        Me.cboDeliveryPlace.Name = "cboDeliveryPlace"
        Me.cboDeliveryPlace.Size = New System.Drawing.Size(134, 21)
        Me.cboDeliveryPlace.TabIndex = 125
        '
        'chkbxDeliveryBilled
        '
        Me.chkbxDeliveryBilled.Enabled = False
        Me.chkbxDeliveryBilled.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chkbxDeliveryBilled.Location = New System.Drawing.Point(649, 55)
        Me.chkbxDeliveryBilled.Name = "chkbxDeliveryBilled"
        Me.chkbxDeliveryBilled.Size = New System.Drawing.Size(53, 20)
        Me.chkbxDeliveryBilled.TabIndex = 109
        Me.chkbxDeliveryBilled.Text = "Billed"
        Me.chkbxDeliveryBilled.Values.Text = "Billed"
        Me.chkbxDeliveryBilled.Visible = False
        '
        'lblNoOfDaysSinceDutyPaid
        '
        Me.lblNoOfDaysSinceDutyPaid.Location = New System.Drawing.Point(350, 4)
        Me.lblNoOfDaysSinceDutyPaid.Name = "lblNoOfDaysSinceDutyPaid"
        Me.lblNoOfDaysSinceDutyPaid.Size = New System.Drawing.Size(21, 20)
        Me.lblNoOfDaysSinceDutyPaid.TabIndex = 112
        Me.lblNoOfDaysSinceDutyPaid.Values.Text = "...."
        '
        'KryptonLabel46
        '
        Me.KryptonLabel46.Location = New System.Drawing.Point(508, 57)
        Me.KryptonLabel46.Name = "KryptonLabel46"
        Me.KryptonLabel46.Size = New System.Drawing.Size(96, 20)
        Me.KryptonLabel46.TabIndex = 123
        Me.KryptonLabel46.Values.Text = "Field Operative:"
        '
        'KryptonLinkLabel1
        '
        Me.KryptonLinkLabel1.Location = New System.Drawing.Point(604, 35)
        Me.KryptonLinkLabel1.Name = "KryptonLinkLabel1"
        Me.KryptonLinkLabel1.Size = New System.Drawing.Size(98, 20)
        Me.KryptonLinkLabel1.TabIndex = 106
        Me.KryptonLinkLabel1.Values.Text = "Proof of Receipt"
        '
        'KryptonLabel41
        '
        Me.KryptonLabel41.Location = New System.Drawing.Point(192, 4)
        Me.KryptonLabel41.Name = "KryptonLabel41"
        Me.KryptonLabel41.Size = New System.Drawing.Size(167, 20)
        Me.KryptonLabel41.TabIndex = 112
        Me.KryptonLabel41.Values.Text = "No. Of Days Since Duty Paid:"
        '
        'lblDateDutyPaid
        '
        Me.lblDateDutyPaid.Location = New System.Drawing.Point(107, 4)
        Me.lblDateDutyPaid.Name = "lblDateDutyPaid"
        Me.lblDateDutyPaid.Size = New System.Drawing.Size(19, 20)
        Me.lblDateDutyPaid.TabIndex = 112
        Me.lblDateDutyPaid.Values.Text = "..."
        '
        'KryptonLabel39
        '
        Me.KryptonLabel39.Location = New System.Drawing.Point(3, 4)
        Me.KryptonLabel39.Name = "KryptonLabel39"
        Me.KryptonLabel39.Size = New System.Drawing.Size(95, 20)
        Me.KryptonLabel39.TabIndex = 112
        Me.KryptonLabel39.Values.Text = "Date Duty Paid:"
        '
        'lnkWarehousePackages
        '
        Me.lnkWarehousePackages.Location = New System.Drawing.Point(489, 96)
        Me.lnkWarehousePackages.Name = "lnkWarehousePackages"
        Me.lnkWarehousePackages.Size = New System.Drawing.Size(150, 20)
        Me.lnkWarehousePackages.TabIndex = 111
        Me.lnkWarehousePackages.Values.Text = "Packages and Warehouse"
        '
        'chkbxWarehouse
        '
        Me.chkbxWarehouse.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chkbxWarehouse.Location = New System.Drawing.Point(389, 5)
        Me.chkbxWarehouse.Name = "chkbxWarehouse"
        Me.chkbxWarehouse.Size = New System.Drawing.Size(85, 20)
        Me.chkbxWarehouse.TabIndex = 110
        Me.chkbxWarehouse.Text = "Warehouse"
        Me.chkbxWarehouse.Values.Text = "Warehouse"
        '
        'chkbxCompanyDelivery
        '
        Me.chkbxCompanyDelivery.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chkbxCompanyDelivery.Location = New System.Drawing.Point(451, 29)
        Me.chkbxCompanyDelivery.Name = "chkbxCompanyDelivery"
        Me.chkbxCompanyDelivery.Size = New System.Drawing.Size(123, 20)
        Me.chkbxCompanyDelivery.TabIndex = 108
        Me.chkbxCompanyDelivery.Text = "Company Delivery"
        Me.chkbxCompanyDelivery.Values.Text = "Company Delivery"
        '
        'KryptonLabel37
        '
        Me.KryptonLabel37.Location = New System.Drawing.Point(79, 29)
        Me.KryptonLabel37.Name = "KryptonLabel37"
        Me.KryptonLabel37.Size = New System.Drawing.Size(94, 20)
        Me.KryptonLabel37.TabIndex = 107
        Me.KryptonLabel37.Values.Text = "Date Delivered:"
        '
        'txtDeliveryRemarks
        '
        Me.txtDeliveryRemarks.Location = New System.Drawing.Point(106, 82)
        Me.txtDeliveryRemarks.Multiline = True
        Me.txtDeliveryRemarks.Name = "txtDeliveryRemarks"
        Me.txtDeliveryRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDeliveryRemarks.Size = New System.Drawing.Size(377, 35)
        Me.txtDeliveryRemarks.TabIndex = 105
        '
        'txtDeliveryWaybillNo
        '
        Me.txtDeliveryWaybillNo.Location = New System.Drawing.Point(346, 52)
        Me.txtDeliveryWaybillNo.Name = "txtDeliveryWaybillNo"
        Me.txtDeliveryWaybillNo.Size = New System.Drawing.Size(154, 23)
        Me.txtDeliveryWaybillNo.TabIndex = 105
        '
        'txtDeliveryReceivedBy
        '
        Me.txtDeliveryReceivedBy.Location = New System.Drawing.Point(91, 52)
        Me.txtDeliveryReceivedBy.Name = "txtDeliveryReceivedBy"
        Me.txtDeliveryReceivedBy.Size = New System.Drawing.Size(165, 23)
        Me.txtDeliveryReceivedBy.TabIndex = 105
        '
        'KryptonLabel36
        '
        Me.KryptonLabel36.Location = New System.Drawing.Point(268, 50)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.Size = New System.Drawing.Size(73, 20)
        Me.KryptonLabel36.TabIndex = 104
        Me.KryptonLabel36.Values.Text = "Waybill No:"
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.Location = New System.Drawing.Point(4, 82)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(107, 20)
        Me.KryptonLabel35.TabIndex = 104
        Me.KryptonLabel35.Values.Text = "Delivery Remarks:"
        '
        'chkbxDeliveryReadyForBilling
        '
        Me.chkbxDeliveryReadyForBilling.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.chkbxDeliveryReadyForBilling.Location = New System.Drawing.Point(484, 5)
        Me.chkbxDeliveryReadyForBilling.Name = "chkbxDeliveryReadyForBilling"
        Me.chkbxDeliveryReadyForBilling.Size = New System.Drawing.Size(112, 20)
        Me.chkbxDeliveryReadyForBilling.TabIndex = 103
        Me.chkbxDeliveryReadyForBilling.Text = "Ready for Billing"
        Me.chkbxDeliveryReadyForBilling.Values.Text = "Ready for Billing"
        '
        'KryptonLabel33
        '
        Me.KryptonLabel33.Location = New System.Drawing.Point(9, 53)
        Me.KryptonLabel33.Name = "KryptonLabel33"
        Me.KryptonLabel33.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel33.TabIndex = 104
        Me.KryptonLabel33.Values.Text = "Received By:"
        '
        'chkbxDelivered
        '
        Me.chkbxDelivered.AutoSize = True
        Me.chkbxDelivered.BackColor = System.Drawing.Color.Transparent
        Me.chkbxDelivered.Location = New System.Drawing.Point(5, 31)
        Me.chkbxDelivered.Name = "chkbxDelivered"
        Me.chkbxDelivered.Size = New System.Drawing.Size(71, 17)
        Me.chkbxDelivered.TabIndex = 2
        Me.chkbxDelivered.Text = "Delivered"
        Me.chkbxDelivered.UseVisualStyleBackColor = False
        '
        'dtpDateDelivered
        '
        Me.dtpDateDelivered.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateDelivered.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateDelivered.Location = New System.Drawing.Point(175, 29)
        Me.dtpDateDelivered.Name = "dtpDateDelivered"
        Me.dtpDateDelivered.Size = New System.Drawing.Size(132, 20)
        Me.dtpDateDelivered.TabIndex = 3
        Me.dtpDateDelivered.Value = New Date(2001, 1, 1, 18, 44, 0, 0)
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'UIEmployeeJobsAssigned
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1107, 554)
        Me.Controls.Add(Me.lvDeliveryPending)
        Me.Controls.Add(Me.KryptonPanel5)
        Me.Name = "UIEmployeeJobsAssigned"
        Me.Text = "Employee Jobs Assigned"
        CType(Me.lvDeliveryPending, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel5.ResumeLayout(False)
        Me.KryptonPanel5.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.lvPackages, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvContainersLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvContainers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvRelease1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlReleaseMain.ResumeLayout(False)
        Me.pnlReleaseMain.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.KryptonGroupBox6.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox6.Panel.ResumeLayout(False)
        Me.KryptonGroupBox6.Panel.PerformLayout()
        CType(Me.KryptonGroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox6.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lvDeliveryPending As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn59 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn60 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn94 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn61 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn62 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn63 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn65 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn48 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn64 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn66 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn56 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn123 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn143 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents KryptonPanel5 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lvPackages As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn32 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn73 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn71 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn72 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn147 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lvContainersLeft As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn78 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn79 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn80 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lvContainers As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn74 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn75 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents btnReleaseCancel As Stimulsoft.Controls.StiButton
    Friend WithEvents StiButton6 As Stimulsoft.Controls.StiButton
    Friend WithEvents btnReleaseAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents lvRelease1 As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn67 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn68 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn69 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lblReleaseSaveResults As System.Windows.Forms.Label
    Friend WithEvents pnlReleaseMain As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents lblRelDemmurrageDays As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel76 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtDemurrageDeliveryPaidByCompany As MaskedTextBox.MaskedTextBox
    Friend WithEvents KryptonLabel77 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtDemurrageDeliveryPaidByConsignee As MaskedTextBox.MaskedTextBox
    Friend WithEvents dtpDateDemurrageDeliveryPaid As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonLabel78 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel79 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtDemmurageDeliveryCharges As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtGateOutRemarks As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents dtpDeliveryDateUpdated As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpGateOut As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkbxGatedOut As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txtReleasePreventiveRemarks As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel38 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents dtpReleasePreventiveDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkbxReleasePreventive As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents dtpDelDateReleased As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblBLsReleased As System.Windows.Forms.Label
    Friend WithEvents KryptonGroupBox6 As ComponentFactory.Krypton.Toolkit.KryptonGroupBox
    Friend WithEvents dtpDateClosed As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboDeliveryEmployee As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboDeliveryPlace As Stimulsoft.Controls.StiComboBox
    Friend WithEvents chkbxDeliveryBilled As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents lblNoOfDaysSinceDutyPaid As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel46 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLinkLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLabel41 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblDateDutyPaid As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel39 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lnkWarehousePackages As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents chkbxWarehouse As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents chkbxCompanyDelivery As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonLabel37 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtDeliveryRemarks As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents txtDeliveryWaybillNo As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents txtDeliveryReceivedBy As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel36 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel35 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents chkbxDeliveryReadyForBilling As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonLabel33 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents chkbxDelivered As System.Windows.Forms.CheckBox
    Friend WithEvents dtpDateDelivered As System.Windows.Forms.DateTimePicker
    Friend WithEvents lnkRefreshList As System.Windows.Forms.LinkLabel
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
