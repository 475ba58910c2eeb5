Partial Class MainForm1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm1))
        Dim ExplorerBarGroup1 As Janus.Windows.ExplorerBar.ExplorerBarGroup = New Janus.Windows.ExplorerBar.ExplorerBarGroup()
        Dim ExplorerBarItem1 As Janus.Windows.ExplorerBar.ExplorerBarItem = New Janus.Windows.ExplorerBar.ExplorerBarItem()
        Dim ExplorerBarItem2 As Janus.Windows.ExplorerBar.ExplorerBarItem = New Janus.Windows.ExplorerBar.ExplorerBarItem()
        Dim ExplorerBarItem3 As Janus.Windows.ExplorerBar.ExplorerBarItem = New Janus.Windows.ExplorerBar.ExplorerBarItem()
        Dim ExplorerBarItem4 As Janus.Windows.ExplorerBar.ExplorerBarItem = New Janus.Windows.ExplorerBar.ExplorerBarItem()
        Dim ExplorerBarItem5 As Janus.Windows.ExplorerBar.ExplorerBarItem = New Janus.Windows.ExplorerBar.ExplorerBarItem()
        Dim ExplorerBarItem6 As Janus.Windows.ExplorerBar.ExplorerBarItem = New Janus.Windows.ExplorerBar.ExplorerBarItem()
        Dim ExplorerBarItem7 As Janus.Windows.ExplorerBar.ExplorerBarItem = New Janus.Windows.ExplorerBar.ExplorerBarItem()
        Dim ExplorerBarItem8 As Janus.Windows.ExplorerBar.ExplorerBarItem = New Janus.Windows.ExplorerBar.ExplorerBarItem()
        Dim ExplorerBarItem9 As Janus.Windows.ExplorerBar.ExplorerBarItem = New Janus.Windows.ExplorerBar.ExplorerBarItem()
        Dim ExplorerBarItem10 As Janus.Windows.ExplorerBar.ExplorerBarItem = New Janus.Windows.ExplorerBar.ExplorerBarItem()
        Dim ExplorerBarItem11 As Janus.Windows.ExplorerBar.ExplorerBarItem = New Janus.Windows.ExplorerBar.ExplorerBarItem()
        Dim ExplorerBarItem12 As Janus.Windows.ExplorerBar.ExplorerBarItem = New Janus.Windows.ExplorerBar.ExplorerBarItem()
        Dim ExplorerBarItem13 As Janus.Windows.ExplorerBar.ExplorerBarItem = New Janus.Windows.ExplorerBar.ExplorerBarItem()
        Dim ExplorerBarItem14 As Janus.Windows.ExplorerBar.ExplorerBarItem = New Janus.Windows.ExplorerBar.ExplorerBarItem()
        Me.krTabAccountingSetup = New ComponentFactory.Krypton.Ribbon.KryptonRibbonTab()
        Me.krGrpAccountSetup = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup()
        Me.KryptonRibbonGroupLines14 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupLines()
        Me.krbtnAddBank = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.krbtnBankCashBalance = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.KryptonRibbonGroupLines15 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupLines()
        Me.krbtnTaxes = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.krbtnCharges = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.krbtnCurrencies = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.krBtnTransportRates = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.krbtnMergeCharges = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.KryptonRibbonGroupButton19 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.KryptonRibbonGroupTriple11 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple()
        Me.krbtnAccounts = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.KryptonRibbonGroup12 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup()
        Me.KryptonRibbonGroupTriple1 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple()
        Me.krbtnIncomeTaxRates = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.KryptonRibbonGroupSeparator21 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupSeparator()
        Me.KryptonRibbonGroupTriple32 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple()
        Me.krbtnPayrollOptions = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.KryptonRibbonGroupTriple4 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupTriple()
        Me.KryptonRibbonGroupButton2 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.KryptonRibbonGroupButton3 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.KryptonRibbonGroupButton4 = New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupButton()
        Me.tmrBlinking = New System.Windows.Forms.Timer(Me.components)
        CType(Me.pnMain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiPanel0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel0.SuspendLayout()
        CType(Me.uiPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiPanel1.SuspendLayout()
        Me.uiPanel1Container.SuspendLayout()
        CType(Me.ExplorerMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ExplorerMenu.SuspendLayout()
        CType(Me.KryptonPanel4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel4.SuspendLayout()
        CType(Me.pnlCompany, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCompany.SuspendLayout()
        Me.pnlCompanyContainer.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.freightRibbon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnMain
        '
        Me.pnMain.BackColorSplitter = System.Drawing.Color.White
        Me.pnMain.ContainerControl = Me
        Me.pnMain.DefaultPanelSettings.ActiveCaptionFormatStyle.BackgroundImage = CType(resources.GetObject("pnMain.DefaultPanelSettings.ActiveCaptionFormatStyle.BackgroundImage"), System.Drawing.Image)
        Me.pnMain.DefaultPanelSettings.TabStateStyles.SelectedFormatStyle.BackColor = System.Drawing.Color.SkyBlue
        Me.pnMain.TabbedMdi = True
        '
        'uiPanel0
        '
        Me.uiPanel0.Id = New System.Guid("816b2041-7697-48a5-b151-639c2bca80a4")
        '
        'uiPanel1
        '
        Me.uiPanel1.Id = New System.Guid("64c6c735-5fbd-453f-b66e-d74b25ffaa7b")
        Me.uiPanel0.Panels.Add(Me.uiPanel1)
        '
        'pnlCompany
        '
        Me.pnlCompany.Id = New System.Guid("5161ed4c-0848-47af-8e62-768353acf9d2")
        Me.uiPanel0.Panels.Add(Me.pnlCompany)
        Me.pnMain.Panels.Add(Me.uiPanel0)
        Me.pnMain.BeginPanelInfo()
        Me.pnMain.AddDockPanelInfo(New System.Guid("816b2041-7697-48a5-b151-639c2bca80a4"), Janus.Windows.UI.Dock.PanelGroupStyle.OutlookNavigator, Janus.Windows.UI.Dock.PanelDockStyle.Left, True, New System.Drawing.Size(156, 492), True)
        Me.pnMain.AddDockPanelInfo(New System.Guid("64c6c735-5fbd-453f-b66e-d74b25ffaa7b"), New System.Guid("816b2041-7697-48a5-b151-639c2bca80a4"), -1, True)
        Me.pnMain.AddDockPanelInfo(New System.Guid("5161ed4c-0848-47af-8e62-768353acf9d2"), New System.Guid("816b2041-7697-48a5-b151-639c2bca80a4"), -1, True)
        Me.pnMain.EndPanelInfo()
        '
        'uiPanel0
        '
        Me.uiPanel0.AutoHide = True
        Me.uiPanel0.GroupStyle = Janus.Windows.UI.Dock.PanelGroupStyle.OutlookNavigator
        Me.uiPanel0.Location = New System.Drawing.Point(3, 139)
        Me.uiPanel0.Name = "uiPanel0"
        Me.uiPanel0.ShowOutlookNavigatorConfigureMenu = False
        Me.uiPanel0.Size = New System.Drawing.Size(156, 492)
        Me.uiPanel0.StaticGroup = True
        Me.uiPanel0.TabIndex = 4
        Me.uiPanel0.Text = "Panel 0"
        '
        'uiPanel1
        '
        Me.uiPanel1.AutoHideButtonVisible = Janus.Windows.UI.InheritableBoolean.[True]
        Me.uiPanel1.BorderPanel = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiPanel1.InnerContainer = Me.uiPanel1Container
        Me.uiPanel1.Location = New System.Drawing.Point(0, 0)
        Me.uiPanel1.Name = "uiPanel1"
        Me.uiPanel1.Padding = New System.Windows.Forms.Padding(0, 15, 0, 0)
        Me.uiPanel1.Size = New System.Drawing.Size(152, 390)
        Me.uiPanel1.TabIndex = 4
        Me.uiPanel1.Text = "Freight  Menu"
        '
        'uiPanel1Container
        '
        Me.uiPanel1Container.Controls.Add(Me.ExplorerMenu)
        Me.uiPanel1Container.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.uiPanel1Container.Location = New System.Drawing.Point(0, 23)
        Me.uiPanel1Container.Name = "uiPanel1Container"
        Me.uiPanel1Container.Size = New System.Drawing.Size(148, 367)
        Me.uiPanel1Container.TabIndex = 0
        '
        'ExplorerMenu
        '
        Me.ExplorerMenu.BackgroundThemeStyle = Janus.Windows.ExplorerBar.BackgroundThemeStyle.ExplorerBarStylePlusSoftBackground
        Me.ExplorerMenu.BorderStyle = Janus.Windows.ExplorerBar.BorderStyle.Sunken3D
        Me.ExplorerMenu.Controls.Add(Me.KryptonPanel4)
        Me.ExplorerMenu.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ExplorerMenu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ExplorerMenu.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ExplorerBarItem1.Key = "Item1"
        ExplorerBarItem1.Text = "New Customer"
        ExplorerBarItem2.Key = "Item2"
        ExplorerBarItem2.Text = "Customer Invoice"
        ExplorerBarItem3.Key = "Item3"
        ExplorerBarItem3.Text = "Customer Payment"
        ExplorerBarItem4.Key = "Item4"
        ExplorerBarItem4.Text = "Customer Estimate"
        ExplorerBarItem5.Key = "Item5"
        ExplorerBarItem5.Text = "Invoice List"
        ExplorerBarItem6.Key = "Item6"
        ExplorerBarItem6.Text = "Accept Payment"
        ExplorerBarItem7.Key = "Item7"
        ExplorerBarItem7.Text = "CASH REQUEST"
        ExplorerBarItem8.Key = "Item8"
        ExplorerBarItem8.Text = "Email a client"
        ExplorerBarItem9.Key = "Item9"
        ExplorerBarItem9.Text = "Email an agent"
        ExplorerBarItem10.Key = "Item10"
        ExplorerBarItem10.Text = "Employees"
        ExplorerBarItem11.Key = "Item11"
        ExplorerBarItem11.Text = "Customer"
        ExplorerBarItem12.Key = "Item12"
        ExplorerBarItem12.Text = "Customer List"
        ExplorerBarItem13.Key = "Item13"
        ExplorerBarItem13.Text = "Shipping Agent"
        ExplorerBarItem14.Key = "Item14"
        ExplorerBarItem14.Text = "Shipping Line"
        ExplorerBarGroup1.Items.AddRange(New Janus.Windows.ExplorerBar.ExplorerBarItem() {ExplorerBarItem1, ExplorerBarItem2, ExplorerBarItem3, ExplorerBarItem4, ExplorerBarItem5, ExplorerBarItem6, ExplorerBarItem7, ExplorerBarItem8, ExplorerBarItem9, ExplorerBarItem10, ExplorerBarItem11, ExplorerBarItem12, ExplorerBarItem13, ExplorerBarItem14})
        ExplorerBarGroup1.Key = "Group1"
        ExplorerBarGroup1.Text = "Freight Menu"
        Me.ExplorerMenu.Groups.AddRange(New Janus.Windows.ExplorerBar.ExplorerBarGroup() {ExplorerBarGroup1})
        Me.ExplorerMenu.HoverItemFormatStyle.FontUnderline = Janus.Windows.ExplorerBar.TriState.True
        Me.ExplorerMenu.Location = New System.Drawing.Point(0, 0)
        Me.ExplorerMenu.Name = "ExplorerMenu"
        Me.ExplorerMenu.Size = New System.Drawing.Size(148, 367)
        Me.ExplorerMenu.TabIndex = 0
        Me.ExplorerMenu.Text = "ExplorerBar1"
        '
        'KryptonPanel4
        '
        Me.KryptonPanel4.Controls.Add(Me.lblNewReminder)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel4.Controls.Add(Me.lnkNewReminder)
        Me.KryptonPanel4.Controls.Add(Me.lnkNewReminders)
        Me.KryptonPanel4.Controls.Add(Me.lnkReminders)
        Me.KryptonPanel4.Controls.Add(Me.Label15)
        Me.KryptonPanel4.Location = New System.Drawing.Point(5, 327)
        Me.KryptonPanel4.Name = "KryptonPanel4"
        Me.KryptonPanel4.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonPanel4.Size = New System.Drawing.Size(142, 130)
        Me.KryptonPanel4.TabIndex = 19
        '
        'lblNewReminder
        '
        Me.lblNewReminder.AutoSize = True
        Me.lblNewReminder.BackColor = System.Drawing.Color.Transparent
        Me.lblNewReminder.Location = New System.Drawing.Point(114, 104)
        Me.lblNewReminder.Name = "lblNewReminder"
        Me.lblNewReminder.Size = New System.Drawing.Size(14, 15)
        Me.lblNewReminder.TabIndex = 21
        Me.lblNewReminder.Text = "0"
        Me.lblNewReminder.Visible = False
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(1, 52)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(99, 20)
        Me.KryptonLabel3.TabIndex = 18
        Me.KryptonLabel3.Values.Text = "New Reminders:"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(23, 25)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(71, 20)
        Me.KryptonLabel2.TabIndex = 18
        Me.KryptonLabel2.Values.Text = "Reminders:"
        '
        'lnkNewReminder
        '
        Me.lnkNewReminder.Location = New System.Drawing.Point(9, 104)
        Me.lnkNewReminder.Name = "lnkNewReminder"
        Me.lnkNewReminder.Size = New System.Drawing.Size(91, 20)
        Me.lnkNewReminder.TabIndex = 17
        Me.lnkNewReminder.Values.Text = "New Reminder"
        '
        'lnkNewReminders
        '
        Me.lnkNewReminders.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.Custom1
        Me.lnkNewReminders.LinkBehavior = ComponentFactory.Krypton.Toolkit.KryptonLinkBehavior.NeverUnderline
        Me.lnkNewReminders.Location = New System.Drawing.Point(96, 53)
        Me.lnkNewReminders.Name = "lnkNewReminders"
        Me.lnkNewReminders.Size = New System.Drawing.Size(40, 49)
        Me.lnkNewReminders.StateCommon.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkNewReminders.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkNewReminders.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkNewReminders.TabIndex = 16
        Me.lnkNewReminders.Values.Text = "0"
        '
        'lnkReminders
        '
        Me.lnkReminders.Location = New System.Drawing.Point(108, 24)
        Me.lnkReminders.Name = "lnkReminders"
        Me.lnkReminders.Size = New System.Drawing.Size(20, 21)
        Me.lnkReminders.StateCommon.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkReminders.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkReminders.TabIndex = 16
        Me.lnkReminders.Values.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(3, 4)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(98, 16)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "My Reminders"
        '
        'pnlCompany
        '
        Me.pnlCompany.InnerContainer = Me.pnlCompanyContainer
        Me.pnlCompany.Location = New System.Drawing.Point(0, 0)
        Me.pnlCompany.Name = "pnlCompany"
        Me.pnlCompany.Size = New System.Drawing.Size(152, 390)
        Me.pnlCompany.TabIndex = 4
        Me.pnlCompany.Text = "Company Details"
        '
        'pnlCompanyContainer
        '
        Me.pnlCompanyContainer.Controls.Add(Me.Panel1)
        Me.pnlCompanyContainer.Location = New System.Drawing.Point(1, 23)
        Me.pnlCompanyContainer.Name = "pnlCompanyContainer"
        Me.pnlCompanyContainer.Size = New System.Drawing.Size(146, 366)
        Me.pnlCompanyContainer.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblAddress)
        Me.Panel1.Controls.Add(Me.lblPhone)
        Me.Panel1.Controls.Add(Me.lblCompanyName)
        Me.Panel1.Controls.Add(Me.lblCity)
        Me.Panel1.Location = New System.Drawing.Point(3, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(210, 138)
        Me.Panel1.TabIndex = 1
        '
        'lblAddress
        '
        Me.lblAddress.AutoSize = True
        Me.lblAddress.BackColor = System.Drawing.Color.White
        Me.lblAddress.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAddress.Location = New System.Drawing.Point(15, 37)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(39, 14)
        Me.lblAddress.TabIndex = 0
        Me.lblAddress.Text = "Label1"
        '
        'lblPhone
        '
        Me.lblPhone.AutoSize = True
        Me.lblPhone.BackColor = System.Drawing.Color.White
        Me.lblPhone.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhone.Location = New System.Drawing.Point(15, 93)
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.Size = New System.Drawing.Size(39, 14)
        Me.lblPhone.TabIndex = 0
        Me.lblPhone.Text = "Label1"
        '
        'lblCompanyName
        '
        Me.lblCompanyName.AutoSize = True
        Me.lblCompanyName.BackColor = System.Drawing.Color.White
        Me.lblCompanyName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompanyName.Location = New System.Drawing.Point(15, 12)
        Me.lblCompanyName.Name = "lblCompanyName"
        Me.lblCompanyName.Size = New System.Drawing.Size(45, 15)
        Me.lblCompanyName.TabIndex = 0
        Me.lblCompanyName.Text = "Label1"
        '
        'lblCity
        '
        Me.lblCity.AutoSize = True
        Me.lblCity.BackColor = System.Drawing.Color.White
        Me.lblCity.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCity.Location = New System.Drawing.Point(15, 64)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Size = New System.Drawing.Size(39, 14)
        Me.lblCity.TabIndex = 0
        Me.lblCity.Text = "Label1"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Support.ico")
        Me.ImageList1.Images.SetKeyName(1, "CartonFermé.ico")
        Me.ImageList1.Images.SetKeyName(2, "Download.ico")
        Me.ImageList1.Images.SetKeyName(3, "Globe.ico")
        Me.ImageList1.Images.SetKeyName(4, "ship.ico")
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 634)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1054, 22)
        Me.StatusStrip1.TabIndex = 7
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'tsFormStatus
        '
        Me.tsFormStatus.BackColor = System.Drawing.Color.Transparent
        Me.tsFormStatus.Name = "tsFormStatus"
        Me.tsFormStatus.Size = New System.Drawing.Size(39, 17)
        Me.tsFormStatus.Text = "Ready"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(10, 17)
        Me.ToolStripStatusLabel3.Text = "|"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(10, 17)
        Me.ToolStripStatusLabel5.Text = "|"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(85, 17)
        Me.ToolStripStatusLabel2.Text = "                          "
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        Me.ToolStripStatusLabel6.Size = New System.Drawing.Size(64, 17)
        Me.ToolStripStatusLabel6.Text = "                   "
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(13, 17)
        Me.ToolStripStatusLabel4.Text = "||"
        '
        'tslblUsername
        '
        Me.tslblUsername.BackColor = System.Drawing.Color.Transparent
        Me.tslblUsername.Name = "tslblUsername"
        Me.tslblUsername.Size = New System.Drawing.Size(59, 17)
        Me.tslblUsername.Text = "username"
        '
        'hpEpoHelp
        '
        Me.hpEpoHelp.HelpNamespace = "Help\EPOHELP.HLP"
        '
        'tmrreminderCheck
        '
        Me.tmrreminderCheck.Interval = 1000000
        '
        'freightRibbon
        '
        Me.freightRibbon.InDesignHelperMode = True
        Me.freightRibbon.MinimizedMode = True
        Me.freightRibbon.Name = "freightRibbon"
        '
        'freightRibbon.RibbonAppButton
        '
        Me.freightRibbon.RibbonAppButton.AppButtonBaseColorDark = System.Drawing.Color.GreenYellow
        Me.freightRibbon.RibbonAppButton.AppButtonBaseColorLight = System.Drawing.Color.YellowGreen
        Me.freightRibbon.RibbonAppButton.AppButtonMenuItems.AddRange(New ComponentFactory.Krypton.Toolkit.KryptonContextMenuItemBase() {Me.krAppbtnStartpage, Me.krAppBtnPassword, Me.krAppBtnLogoff, Me.krAppBtnExit, Me.krbtnChangeCompanyName})
        Me.freightRibbon.RibbonTabs.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonTab() {Me.krbTabShipment, Me.krTabWarehousing, Me.krTabAccountingOperations, Me.krTabPayroll, Me.krTabShipingReports, Me.krTabFinancialReports, Me.krTabFreight, Me.krtabContainerManagement, Me.krTabTransport, Me.krtabStore, Me.krTabMaintenance, Me.krTabAccountingSetup})
        Me.freightRibbon.SelectedTab = Me.krTabFinancialReports
        Me.freightRibbon.Size = New System.Drawing.Size(1054, 136)
        Me.freightRibbon.StateCommon.RibbonGeneral.GroupSeparatorDark = System.Drawing.Color.YellowGreen
        Me.freightRibbon.StateCommon.RibbonGeneral.RibbonShape = ComponentFactory.Krypton.Toolkit.PaletteRibbonShape.Office2010
        Me.freightRibbon.StateCommon.RibbonGeneral.TabSeparatorColor = System.Drawing.Color.White
        Me.freightRibbon.StateCommon.RibbonGeneral.TextFont = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.freightRibbon.StateCommon.RibbonTab.BackColor1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.freightRibbon.StateNormal.RibbonGroupNormalBorder.BackColor1 = System.Drawing.Color.Transparent
        Me.freightRibbon.StateNormal.RibbonTab.BackColor1 = System.Drawing.Color.Transparent
        Me.freightRibbon.TabIndex = 9
        '
        'krAppbtnStartpage
        '
        Me.krAppbtnStartpage.Text = "Start Page"
        '
        'krAppBtnPassword
        '
        Me.krAppBtnPassword.Text = "Change Password"
        '
        'krAppBtnLogoff
        '
        Me.krAppBtnLogoff.Text = "Log Off"
        '
        'krAppBtnExit
        '
        Me.krAppBtnExit.Text = "Exit"
        '
        'krbtnChangeCompanyName
        '
        Me.krbtnChangeCompanyName.Text = "Change Company"
        Me.krbtnChangeCompanyName.Visible = False
        '
        'krbTabShipment
        '
        Me.krbTabShipment.Groups.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup() {Me.krgrpClearing, Me.krGrpExport, Me.krGrpConsolidation1, Me.krGrpShipmentQuotation, Me.KryptonRibbonGroup2, Me.krGrpSalesPettyExpenses, Me.krgrpFrontShipReport, Me.krGroupDocManagement, Me.krGrpStevedore})
        Me.krbTabShipment.Text = "SHIPMENT"
        '
        'krgrpClearing
        '
        Me.krgrpClearing.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.krGrpImportJob, Me.KryptonRibbonGroupLines41})
        Me.krgrpClearing.TextLine1 = "Import"
        '
        'krGrpImportJob
        '
        Me.krGrpImportJob.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnImportClearing})
        '
        'krbtnImportClearing
        '
        Me.krbtnImportClearing.ImageLarge = CType(resources.GetObject("krbtnImportClearing.ImageLarge"), System.Drawing.Image)
        Me.krbtnImportClearing.ImageSmall = CType(resources.GetObject("krbtnImportClearing.ImageSmall"), System.Drawing.Image)
        Me.krbtnImportClearing.TextLine1 = "Import AWB / BL"
        Me.krbtnImportClearing.ToolTipBody = "All import clearing jobs for one consignee." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Form for BL d" & _
    "etails entry."
        Me.krbtnImportClearing.ToolTipTitle = "Import Jobs"
        '
        'KryptonRibbonGroupLines41
        '
        Me.KryptonRibbonGroupLines41.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.KrbtnQuickEntry, Me.krbtnTagBLDept, Me.krbtnExWhse})
        '
        'KrbtnQuickEntry
        '
        Me.KrbtnQuickEntry.ImageSmall = CType(resources.GetObject("KrbtnQuickEntry.ImageSmall"), System.Drawing.Image)
        Me.KrbtnQuickEntry.TextLine1 = "Quick Entry"
        '
        'krbtnTagBLDept
        '
        Me.krbtnTagBLDept.ImageSmall = CType(resources.GetObject("krbtnTagBLDept.ImageSmall"), System.Drawing.Image)
        Me.krbtnTagBLDept.TextLine1 = "Tag BL Dept"
        Me.krbtnTagBLDept.ToolTipTitle = "Tag a Dept to BLs"
        Me.krbtnTagBLDept.Visible = False
        '
        'krbtnExWhse
        '
        Me.krbtnExWhse.ImageSmall = CType(resources.GetObject("krbtnExWhse.ImageSmall"), System.Drawing.Image)
        Me.krbtnExWhse.TextLine1 = "Ex-WareHse"
        Me.krbtnExWhse.ToolTipTitle = "Enter Ex-Warehousing"
        '
        'krGrpExport
        '
        Me.krGrpExport.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupTriple17, Me.KryptonRibbonGroupSeparator9, Me.krgrpMarketing, Me.KryptonRibbonGroupSeparator10, Me.KryptonRibbonGroupTriple5})
        Me.krGrpExport.TextLine1 = "-"
        '
        'KryptonRibbonGroupTriple17
        '
        Me.KryptonRibbonGroupTriple17.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnEmailAudit})
        '
        'krbtnEmailAudit
        '
        Me.krbtnEmailAudit.ImageLarge = CType(resources.GetObject("krbtnEmailAudit.ImageLarge"), System.Drawing.Image)
        Me.krbtnEmailAudit.ImageSmall = CType(resources.GetObject("krbtnEmailAudit.ImageSmall"), System.Drawing.Image)
        Me.krbtnEmailAudit.TextLine1 = "Email Audit"
        '
        'krgrpMarketing
        '
        Me.krgrpMarketing.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.KryptonRibbonGroupButton12, Me.krbtnMarketingReport})
        Me.krgrpMarketing.Visible = False
        '
        'KryptonRibbonGroupButton12
        '
        Me.KryptonRibbonGroupButton12.ImageLarge = CType(resources.GetObject("KryptonRibbonGroupButton12.ImageLarge"), System.Drawing.Image)
        Me.KryptonRibbonGroupButton12.ImageSmall = CType(resources.GetObject("KryptonRibbonGroupButton12.ImageSmall"), System.Drawing.Image)
        Me.KryptonRibbonGroupButton12.TextLine1 = "Marketing"
        Me.KryptonRibbonGroupButton12.ToolTipTitle = "Marketing Campaigns"
        '
        'krbtnMarketingReport
        '
        Me.krbtnMarketingReport.ImageLarge = CType(resources.GetObject("krbtnMarketingReport.ImageLarge"), System.Drawing.Image)
        Me.krbtnMarketingReport.TextLine1 = "Market Rpt"
        '
        'KryptonRibbonGroupTriple5
        '
        Me.KryptonRibbonGroupTriple5.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnApplyForleave})
        '
        'krbtnApplyForleave
        '
        Me.krbtnApplyForleave.ImageLarge = CType(resources.GetObject("krbtnApplyForleave.ImageLarge"), System.Drawing.Image)
        Me.krbtnApplyForleave.ImageSmall = CType(resources.GetObject("krbtnApplyForleave.ImageSmall"), System.Drawing.Image)
        Me.krbtnApplyForleave.TextLine1 = "Leave Application"
        Me.krbtnApplyForleave.ToolTipTitle = "Apply for Leave"
        '
        'krGrpConsolidation1
        '
        Me.krGrpConsolidation1.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.krGrpConsolidation, Me.KryptonRibbonGroupSeparator14, Me.KryptonRibbonGroupLines9, Me.KryptonRibbonGroupSeparator13})
        Me.krGrpConsolidation1.TextLine1 = "Manage  Consolidation Jobs"
        Me.krGrpConsolidation1.Visible = False
        '
        'krGrpConsolidation
        '
        Me.krGrpConsolidation.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnNewConsolidation, Me.krbtnConsoCustomers, Me.krbtnAddHouse})
        '
        'krbtnNewConsolidation
        '
        Me.krbtnNewConsolidation.ImageLarge = CType(resources.GetObject("krbtnNewConsolidation.ImageLarge"), System.Drawing.Image)
        Me.krbtnNewConsolidation.ImageSmall = CType(resources.GetObject("krbtnNewConsolidation.ImageSmall"), System.Drawing.Image)
        Me.krbtnNewConsolidation.TextLine1 = "Consolidation"
        Me.krbtnNewConsolidation.ToolTipBody = "Form for entering master BL details"
        Me.krbtnNewConsolidation.ToolTipTitle = "Consolidation jobs"
        '
        'krbtnConsoCustomers
        '
        Me.krbtnConsoCustomers.ImageLarge = CType(resources.GetObject("krbtnConsoCustomers.ImageLarge"), System.Drawing.Image)
        Me.krbtnConsoCustomers.ImageSmall = CType(resources.GetObject("krbtnConsoCustomers.ImageSmall"), System.Drawing.Image)
        Me.krbtnConsoCustomers.TextLine1 = "  | Houses"
        Me.krbtnConsoCustomers.ToolTipTitle = "Add Consignees to Master BL"
        '
        'krbtnAddHouse
        '
        Me.krbtnAddHouse.ImageLarge = CType(resources.GetObject("krbtnAddHouse.ImageLarge"), System.Drawing.Image)
        Me.krbtnAddHouse.ImageSmall = CType(resources.GetObject("krbtnAddHouse.ImageSmall"), System.Drawing.Image)
        Me.krbtnAddHouse.TextLine1 = "Cargo"
        '
        'KryptonRibbonGroupLines9
        '
        Me.KryptonRibbonGroupLines9.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.KryptonRibbonGroupButton14, Me.krConsoShipmentReport})
        '
        'KryptonRibbonGroupButton14
        '
        Me.KryptonRibbonGroupButton14.ImageLarge = CType(resources.GetObject("KryptonRibbonGroupButton14.ImageLarge"), System.Drawing.Image)
        Me.KryptonRibbonGroupButton14.ImageSmall = CType(resources.GetObject("KryptonRibbonGroupButton14.ImageSmall"), System.Drawing.Image)
        Me.KryptonRibbonGroupButton14.TextLine1 = "Track Conso Shipment"
        Me.KryptonRibbonGroupButton14.ToolTipBody = "Track Freehand Pickup and Consolidated Shipment"
        Me.KryptonRibbonGroupButton14.ToolTipTitle = "Track Consol Shipment"
        '
        'krConsoShipmentReport
        '
        Me.krConsoShipmentReport.ImageSmall = CType(resources.GetObject("krConsoShipmentReport.ImageSmall"), System.Drawing.Image)
        Me.krConsoShipmentReport.TextLine1 = "Conso Shipment Report"
        Me.krConsoShipmentReport.ToolTipTitle = "Conso Shipment Report"
        '
        'krGrpShipmentQuotation
        '
        Me.krGrpShipmentQuotation.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines1})
        Me.krGrpShipmentQuotation.TextLine1 = "Estimates / Quotations"
        Me.krGrpShipmentQuotation.Visible = False
        '
        'KryptonRibbonGroupLines1
        '
        Me.KryptonRibbonGroupLines1.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnShipmentEstimate, Me.krbtnShipmentQuotation, Me.krbtnShipmentQuotationList})
        '
        'krbtnShipmentEstimate
        '
        Me.krbtnShipmentEstimate.ImageSmall = CType(resources.GetObject("krbtnShipmentEstimate.ImageSmall"), System.Drawing.Image)
        Me.krbtnShipmentEstimate.TextLine1 = "Estimate"
        Me.krbtnShipmentEstimate.ToolTipBody = "Create an estimate. Estimates can be converted to invoices"
        Me.krbtnShipmentEstimate.ToolTipTitle = "Estimates"
        '
        'krbtnShipmentQuotation
        '
        Me.krbtnShipmentQuotation.ImageSmall = CType(resources.GetObject("krbtnShipmentQuotation.ImageSmall"), System.Drawing.Image)
        Me.krbtnShipmentQuotation.TextLine1 = "Quotation"
        Me.krbtnShipmentQuotation.ToolTipBody = "Create currency Price/Qty estimates that have Quantity and Rates. Create for diff" & _
    "erent currencies."
        Me.krbtnShipmentQuotation.ToolTipTitle = "Quotations"
        '
        'krbtnShipmentQuotationList
        '
        Me.krbtnShipmentQuotationList.ImageSmall = CType(resources.GetObject("krbtnShipmentQuotationList.ImageSmall"), System.Drawing.Image)
        Me.krbtnShipmentQuotationList.TextLine1 = "Estimates / Quotation List"
        Me.krbtnShipmentQuotationList.ToolTipBody = "Estimates / Quotation List"
        Me.krbtnShipmentQuotationList.ToolTipTitle = "Quotations"
        '
        'KryptonRibbonGroup2
        '
        Me.KryptonRibbonGroup2.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupTriple8, Me.KryptonRibbonGroupTriple10})
        Me.KryptonRibbonGroup2.TextLine1 = "Locate Shipment Info"
        '
        'KryptonRibbonGroupTriple8
        '
        Me.KryptonRibbonGroupTriple8.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnAssignedJobs, Me.krbtnInfo, Me.krbtnTracking})
        '
        'krbtnAssignedJobs
        '
        Me.krbtnAssignedJobs.ImageLarge = CType(resources.GetObject("krbtnAssignedJobs.ImageLarge"), System.Drawing.Image)
        Me.krbtnAssignedJobs.TextLine1 = "Import Assigned Jobs"
        Me.krbtnAssignedJobs.ToolTipTitle = "Jobs Assiggned to Field Officers"
        Me.krbtnAssignedJobs.Visible = False
        '
        'krbtnInfo
        '
        Me.krbtnInfo.ImageLarge = CType(resources.GetObject("krbtnInfo.ImageLarge"), System.Drawing.Image)
        Me.krbtnInfo.ImageSmall = CType(resources.GetObject("krbtnInfo.ImageSmall"), System.Drawing.Image)
        Me.krbtnInfo.TextLine1 = "Info"
        Me.krbtnInfo.ToolTipBody = "Place to find all entries made." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Serves as a cabinet."
        Me.krbtnInfo.ToolTipTitle = "Find BL information"
        '
        'krbtnTracking
        '
        Me.krbtnTracking.ImageLarge = CType(resources.GetObject("krbtnTracking.ImageLarge"), System.Drawing.Image)
        Me.krbtnTracking.ImageSmall = CType(resources.GetObject("krbtnTracking.ImageSmall"), System.Drawing.Image)
        Me.krbtnTracking.TextLine1 = "Track Port Activities"
        '
        'KryptonRibbonGroupTriple10
        '
        Me.KryptonRibbonGroupTriple10.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnCurrentJobProgress})
        '
        'krbtnCurrentJobProgress
        '
        Me.krbtnCurrentJobProgress.ImageLarge = CType(resources.GetObject("krbtnCurrentJobProgress.ImageLarge"), System.Drawing.Image)
        Me.krbtnCurrentJobProgress.ImageSmall = CType(resources.GetObject("krbtnCurrentJobProgress.ImageSmall"), System.Drawing.Image)
        Me.krbtnCurrentJobProgress.TextLine1 = "Job Progress"
        '
        'krGrpSalesPettyExpenses
        '
        Me.krGrpSalesPettyExpenses.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupTriple6})
        Me.krGrpSalesPettyExpenses.TextLine1 = "Expenses "
        '
        'KryptonRibbonGroupTriple6
        '
        Me.KryptonRibbonGroupTriple6.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krBtnCashRequest})
        '
        'krBtnCashRequest
        '
        Me.krBtnCashRequest.ImageLarge = CType(resources.GetObject("krBtnCashRequest.ImageLarge"), System.Drawing.Image)
        Me.krBtnCashRequest.ImageSmall = CType(resources.GetObject("krBtnCashRequest.ImageSmall"), System.Drawing.Image)
        Me.krBtnCashRequest.TextLine1 = "Expense Request"
        Me.krBtnCashRequest.ToolTipTitle = "Employee Expense Requests"
        '
        'krgrpFrontShipReport
        '
        Me.krgrpFrontShipReport.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupTriple9})
        Me.krgrpFrontShipReport.TextLine1 = "Quick Reports and Letters"
        '
        'KryptonRibbonGroupTriple9
        '
        Me.KryptonRibbonGroupTriple9.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.brbtnArriveNote, Me.KryptonRibbonGroupButton5, Me.krbtnWaybill})
        '
        'brbtnArriveNote
        '
        Me.brbtnArriveNote.ImageLarge = CType(resources.GetObject("brbtnArriveNote.ImageLarge"), System.Drawing.Image)
        Me.brbtnArriveNote.ImageSmall = CType(resources.GetObject("brbtnArriveNote.ImageSmall"), System.Drawing.Image)
        Me.brbtnArriveNote.TextLine1 = "Arrival Note"
        '
        'KryptonRibbonGroupButton5
        '
        Me.KryptonRibbonGroupButton5.ImageLarge = Nothing
        Me.KryptonRibbonGroupButton5.ImageSmall = Nothing
        Me.KryptonRibbonGroupButton5.TextLine1 = "|"
        '
        'krbtnWaybill
        '
        Me.krbtnWaybill.ImageLarge = CType(resources.GetObject("krbtnWaybill.ImageLarge"), System.Drawing.Image)
        Me.krbtnWaybill.ImageSmall = CType(resources.GetObject("krbtnWaybill.ImageSmall"), System.Drawing.Image)
        Me.krbtnWaybill.TextLine1 = "Waybill"
        Me.krbtnWaybill.ToolTipTitle = "Waybill"
        '
        'krGroupDocManagement
        '
        Me.krGroupDocManagement.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupTriple26})
        Me.krGroupDocManagement.TextLine1 = "Doc. Mgt."
        Me.krGroupDocManagement.Visible = False
        '
        'KryptonRibbonGroupTriple26
        '
        Me.KryptonRibbonGroupTriple26.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnDocumentManagement})
        '
        'krbtnDocumentManagement
        '
        Me.krbtnDocumentManagement.ImageLarge = CType(resources.GetObject("krbtnDocumentManagement.ImageLarge"), System.Drawing.Image)
        Me.krbtnDocumentManagement.ImageSmall = CType(resources.GetObject("krbtnDocumentManagement.ImageSmall"), System.Drawing.Image)
        Me.krbtnDocumentManagement.TextLine1 = "Doc. Mgt"
        Me.krbtnDocumentManagement.ToolTipBody = "Scan and attach documents to BL"
        Me.krbtnDocumentManagement.ToolTipTitle = "Document Management"
        '
        'krGrpStevedore
        '
        Me.krGrpStevedore.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupTriple28, Me.KryptonRibbonGroupSeparator17, Me.KryptonRibbonGroupTriple29})
        Me.krGrpStevedore.TextLine1 = "PORT CALL"
        '
        'KryptonRibbonGroupTriple28
        '
        Me.KryptonRibbonGroupTriple28.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnStevedore})
        '
        'krbtnStevedore
        '
        Me.krbtnStevedore.ImageLarge = CType(resources.GetObject("krbtnStevedore.ImageLarge"), System.Drawing.Image)
        Me.krbtnStevedore.ImageSmall = CType(resources.GetObject("krbtnStevedore.ImageSmall"), System.Drawing.Image)
        Me.krbtnStevedore.TextLine1 = "Port Call"
        Me.krbtnStevedore.ToolTipTitle = "Port Call"
        '
        'KryptonRibbonGroupTriple29
        '
        Me.KryptonRibbonGroupTriple29.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.KryptonRibbonGroupButton20})
        '
        'KryptonRibbonGroupButton20
        '
        Me.KryptonRibbonGroupButton20.ImageLarge = CType(resources.GetObject("KryptonRibbonGroupButton20.ImageLarge"), System.Drawing.Image)
        Me.KryptonRibbonGroupButton20.ImageSmall = CType(resources.GetObject("KryptonRibbonGroupButton20.ImageSmall"), System.Drawing.Image)
        Me.KryptonRibbonGroupButton20.TextLine1 = "Report"
        Me.KryptonRibbonGroupButton20.ToolTipTitle = "Port Call - Discharging and Stevedoring"
        Me.KryptonRibbonGroupButton20.Visible = False
        '
        'krTabWarehousing
        '
        Me.krTabWarehousing.Groups.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup() {Me.KryptonRibbonGroup21, Me.KryptonRibbonGroup24, Me.KryptonRibbonGroup26})
        Me.krTabWarehousing.Text = "WAREHOUSING"
        Me.krTabWarehousing.Visible = False
        '
        'KryptonRibbonGroup21
        '
        Me.KryptonRibbonGroup21.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupTriple7, Me.KryptonRibbonGroupSeparator5, Me.KryptonRibbonGroupTriple18, Me.KryptonRibbonGroupSeparator6, Me.KryptonRibbonGroupTriple19, Me.KryptonRibbonGroupSeparator7})
        Me.KryptonRibbonGroup21.TextLine1 = "Package Activities"
        '
        'KryptonRibbonGroupTriple7
        '
        Me.KryptonRibbonGroupTriple7.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnWarehousePackage})
        '
        'krbtnWarehousePackage
        '
        Me.krbtnWarehousePackage.ImageLarge = CType(resources.GetObject("krbtnWarehousePackage.ImageLarge"), System.Drawing.Image)
        Me.krbtnWarehousePackage.TextLine1 = "Add / Edit Package"
        Me.krbtnWarehousePackage.ToolTipTitle = "Enter and Update Package Details"
        '
        'KryptonRibbonGroupTriple18
        '
        Me.KryptonRibbonGroupTriple18.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnSelectOutgoingPackages})
        '
        'krbtnSelectOutgoingPackages
        '
        Me.krbtnSelectOutgoingPackages.ImageLarge = CType(resources.GetObject("krbtnSelectOutgoingPackages.ImageLarge"), System.Drawing.Image)
        Me.krbtnSelectOutgoingPackages.TextLine1 = "Select Outgoing Packages"
        '
        'KryptonRibbonGroupTriple19
        '
        Me.KryptonRibbonGroupTriple19.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnCreateWaybill})
        '
        'krbtnCreateWaybill
        '
        Me.krbtnCreateWaybill.ImageLarge = CType(resources.GetObject("krbtnCreateWaybill.ImageLarge"), System.Drawing.Image)
        Me.krbtnCreateWaybill.TextLine1 = "Create / Print Waybill"
        Me.krbtnCreateWaybill.ToolTipTitle = "Create Customer Waybill"
        '
        'KryptonRibbonGroup24
        '
        Me.KryptonRibbonGroup24.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.krgrpWarehouseInfo})
        Me.KryptonRibbonGroup24.TextLine1 = "Job"
        '
        'krgrpWarehouseInfo
        '
        Me.krgrpWarehouseInfo.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnjobteam, Me.krbtnJobTask, Me.krbtnJobInfo, Me.krbtnDashboad, Me.krbtnJobIssues, Me.krbtnViewOutGoingPackages})
        '
        'krbtnjobteam
        '
        Me.krbtnjobteam.ImageSmall = CType(resources.GetObject("krbtnjobteam.ImageSmall"), System.Drawing.Image)
        Me.krbtnjobteam.TextLine1 = "Job Team"
        Me.krbtnjobteam.ToolTipTitle = "Create a team to do a job"
        '
        'krbtnJobTask
        '
        Me.krbtnJobTask.ImageSmall = CType(resources.GetObject("krbtnJobTask.ImageSmall"), System.Drawing.Image)
        Me.krbtnJobTask.TextLine1 = "Tasks"
        Me.krbtnJobTask.ToolTipTitle = "Enter Employee tasks"
        '
        'krbtnJobInfo
        '
        Me.krbtnJobInfo.ImageSmall = CType(resources.GetObject("krbtnJobInfo.ImageSmall"), System.Drawing.Image)
        Me.krbtnJobInfo.TextLine1 = "Info"
        Me.krbtnJobInfo.ToolTipTitle = "Search Customer info"
        '
        'krbtnDashboad
        '
        Me.krbtnDashboad.ImageSmall = CType(resources.GetObject("krbtnDashboad.ImageSmall"), System.Drawing.Image)
        Me.krbtnDashboad.TextLine1 = "Dashboard"
        Me.krbtnDashboad.ToolTipTitle = "View Startpage or Dashboard"
        '
        'krbtnJobIssues
        '
        Me.krbtnJobIssues.ImageSmall = CType(resources.GetObject("krbtnJobIssues.ImageSmall"), System.Drawing.Image)
        Me.krbtnJobIssues.TextLine1 = "Enter Issues"
        Me.krbtnJobIssues.ToolTipTitle = "Record Job Issues"
        '
        'krbtnViewOutGoingPackages
        '
        Me.krbtnViewOutGoingPackages.ImageSmall = CType(resources.GetObject("krbtnViewOutGoingPackages.ImageSmall"), System.Drawing.Image)
        Me.krbtnViewOutGoingPackages.TextLine1 = "Out Going Pkgs"
        '
        'KryptonRibbonGroup26
        '
        Me.KryptonRibbonGroup26.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.KryptonRibbonGroupLines17, Me.KryptonRibbonGroupLines18, Me.KryptonRibbonGroupSeparator8, Me.krgrpWarehouseIssues})
        Me.KryptonRibbonGroup26.TextLine1 = "Warehouse reports"
        '
        'KryptonRibbonGroupLines17
        '
        Me.KryptonRibbonGroupLines17.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnWarehouseInventory, Me.KryptonRibbonGroupButton13, Me.krbtnWarehousePackagesInventory, Me.KryptonRibbonGroupButton11})
        '
        'krbtnWarehouseInventory
        '
        Me.krbtnWarehouseInventory.ImageSmall = CType(resources.GetObject("krbtnWarehouseInventory.ImageSmall"), System.Drawing.Image)
        Me.krbtnWarehouseInventory.TextLine1 = "Warehouse items Inventory"
        Me.krbtnWarehouseInventory.ToolTipBody = "Report for all Items in packages for clients"
        Me.krbtnWarehouseInventory.ToolTipTitle = "Package Items report"
        '
        'KryptonRibbonGroupButton13
        '
        Me.KryptonRibbonGroupButton13.ImageSmall = CType(resources.GetObject("KryptonRibbonGroupButton13.ImageSmall"), System.Drawing.Image)
        Me.KryptonRibbonGroupButton13.TextLine1 = "Outgoing Packages"
        Me.KryptonRibbonGroupButton13.ToolTipTitle = "Outgoing Packages Report"
        '
        'krbtnWarehousePackagesInventory
        '
        Me.krbtnWarehousePackagesInventory.ImageSmall = CType(resources.GetObject("krbtnWarehousePackagesInventory.ImageSmall"), System.Drawing.Image)
        Me.krbtnWarehousePackagesInventory.TextLine1 = "Warehouse Packages Inventory"
        Me.krbtnWarehousePackagesInventory.ToolTipTitle = "Warehouse Packages Report"
        '
        'KryptonRibbonGroupButton11
        '
        Me.KryptonRibbonGroupButton11.ImageSmall = CType(resources.GetObject("KryptonRibbonGroupButton11.ImageSmall"), System.Drawing.Image)
        Me.KryptonRibbonGroupButton11.TextLine1 = "Warehouse Spaces"
        '
        'KryptonRibbonGroupLines18
        '
        Me.KryptonRibbonGroupLines18.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnWarehouseReceiptLabel, Me.krbtnOutGoingLabel})
        '
        'krbtnWarehouseReceiptLabel
        '
        Me.krbtnWarehouseReceiptLabel.ImageSmall = CType(resources.GetObject("krbtnWarehouseReceiptLabel.ImageSmall"), System.Drawing.Image)
        Me.krbtnWarehouseReceiptLabel.TextLine1 = "Receipt Package Label"
        '
        'krbtnOutGoingLabel
        '
        Me.krbtnOutGoingLabel.ImageSmall = CType(resources.GetObject("krbtnOutGoingLabel.ImageSmall"), System.Drawing.Image)
        Me.krbtnOutGoingLabel.TextLine1 = "Outgoing Package Label"
        '
        'krgrpWarehouseIssues
        '
        Me.krgrpWarehouseIssues.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnJobIssuesReport, Me.krbtnJobTasksReport})
        '
        'krbtnJobIssuesReport
        '
        Me.krbtnJobIssuesReport.ImageSmall = CType(resources.GetObject("krbtnJobIssuesReport.ImageSmall"), System.Drawing.Image)
        Me.krbtnJobIssuesReport.TextLine1 = "Issues"
        Me.krbtnJobIssuesReport.ToolTipTitle = "Issues Report"
        '
        'krbtnJobTasksReport
        '
        Me.krbtnJobTasksReport.ImageSmall = CType(resources.GetObject("krbtnJobTasksReport.ImageSmall"), System.Drawing.Image)
        Me.krbtnJobTasksReport.TextLine1 = "Tasks"
        Me.krbtnJobTasksReport.ToolTipTitle = "Employee Tasks Report"
        '
        'krTabAccountingOperations
        '
        Me.krTabAccountingOperations.Groups.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroup() {Me.krGrpBLTracking, Me.krGrpAccountsReceivable, Me.krGrpAccountsPayable, Me.kkrGrpPayments, Me.krGrpPettyCash, Me.krGrpFixedAssets, Me.krGrpAccountTransactions})
        Me.krTabAccountingOperations.Text = "ACCOUNTING OPERATIONS"
        Me.krTabAccountingOperations.Visible = False
        '
        'krGrpBLTracking
        '
        Me.krGrpBLTracking.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.krbtnBillingStatusUpdates, Me.KryptonRibbonGroupSeparator2, Me.krgrpAccoutingDashBoard})
        Me.krGrpBLTracking.TextLine1 = "BL TRACKING"
        '
        'krbtnBillingStatusUpdates
        '
        Me.krbtnBillingStatusUpdates.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnAccountingBLTracking, Me.KryptonRibbonGroupButton26, Me.krbtnAccountsTrackingReport})
        '
        'krbtnAccountingBLTracking
        '
        Me.krbtnAccountingBLTracking.ImageLarge = CType(resources.GetObject("krbtnAccountingBLTracking.ImageLarge"), System.Drawing.Image)
        Me.krbtnAccountingBLTracking.ImageSmall = CType(resources.GetObject("krbtnAccountingBLTracking.ImageSmall"), System.Drawing.Image)
        Me.krbtnAccountingBLTracking.TextLine1 = "BL Billing Status"
        Me.krbtnAccountingBLTracking.ToolTipTitle = "BL Billing Status"
        '
        'KryptonRibbonGroupButton26
        '
        Me.KryptonRibbonGroupButton26.ImageLarge = Nothing
        Me.KryptonRibbonGroupButton26.ImageSmall = Nothing
        Me.KryptonRibbonGroupButton26.TextLine1 = "|"
        '
        'krbtnAccountsTrackingReport
        '
        Me.krbtnAccountsTrackingReport.ImageLarge = CType(resources.GetObject("krbtnAccountsTrackingReport.ImageLarge"), System.Drawing.Image)
        Me.krbtnAccountsTrackingReport.ImageSmall = CType(resources.GetObject("krbtnAccountsTrackingReport.ImageSmall"), System.Drawing.Image)
        Me.krbtnAccountsTrackingReport.TextLine1 = "BL Track Report"
        Me.krbtnAccountsTrackingReport.ToolTipTitle = "BL Track Report"
        '
        'krgrpAccoutingDashBoard
        '
        Me.krgrpAccoutingDashBoard.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnDashBoard})
        Me.krgrpAccoutingDashBoard.Visible = False
        '
        'krbtnDashBoard
        '
        Me.krbtnDashBoard.ImageLarge = CType(resources.GetObject("krbtnDashBoard.ImageLarge"), System.Drawing.Image)
        Me.krbtnDashBoard.ImageSmall = CType(resources.GetObject("krbtnDashBoard.ImageSmall"), System.Drawing.Image)
        Me.krbtnDashBoard.TextLine1 = "Dash Board"
        Me.krbtnDashBoard.ToolTipTitle = "Accounting Dash Board Summary"
        '
        'krGrpAccountsReceivable
        '
        Me.krGrpAccountsReceivable.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupContainer() {Me.krgrpClearingInvoice, Me.KryptonRibbonGroupSeparator1, Me.krgrpQtyInvoice, Me.KryptonRibbonGroupSeparator32, Me.krGrpEstimate, Me.KryptonRibbonGroupSeparator30, Me.krGrpReceivePayments, Me.KryptonRibbonGroupSeparator35, Me.krGrpReceipts, Me.KryptonRibbonGroupSeparator31, Me.krgrpThirdPartySales, Me.KryptonRibbonGroupSeparator4, Me.krGrpContainerDeposit})
        Me.krGrpAccountsReceivable.TextLine1 = "CUSTOMERS"
        '
        'krgrpClearingInvoice
        '
        Me.krgrpClearingInvoice.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnNewInvoice, Me.krbtnInvoiceList})
        '
        'krbtnNewInvoice
        '
        Me.krbtnNewInvoice.ImageLarge = CType(resources.GetObject("krbtnNewInvoice.ImageLarge"), System.Drawing.Image)
        Me.krbtnNewInvoice.TextLine1 = "New Invoice"
        '
        'krbtnInvoiceList
        '
        Me.krbtnInvoiceList.ImageLarge = CType(resources.GetObject("krbtnInvoiceList.ImageLarge"), System.Drawing.Image)
        Me.krbtnInvoiceList.TextLine1 = "List"
        '
        'krgrpQtyInvoice
        '
        Me.krgrpQtyInvoice.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnQtyInvoice, Me.krbtnQtyInvoiceList})
        '
        'krbtnQtyInvoice
        '
        Me.krbtnQtyInvoice.ImageSmall = CType(resources.GetObject("krbtnQtyInvoice.ImageSmall"), System.Drawing.Image)
        Me.krbtnQtyInvoice.TextLine1 = "Currency / Qty Invoice"
        Me.krbtnQtyInvoice.ToolTipTitle = "Currency / Qty / Price Invoice"
        '
        'krbtnQtyInvoiceList
        '
        Me.krbtnQtyInvoiceList.ImageSmall = CType(resources.GetObject("krbtnQtyInvoiceList.ImageSmall"), System.Drawing.Image)
        Me.krbtnQtyInvoiceList.TextLine1 = "Qty Inv. List"
        Me.krbtnQtyInvoiceList.Visible = False
        '
        'krGrpEstimate
        '
        Me.krGrpEstimate.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnEstimate, Me.krbtnEstimateQty, Me.krbtnEstimateList, Me.krbtnDebitNote, Me.krbtnDebitNoteList})
        Me.krGrpEstimate.Visible = False
        '
        'krbtnEstimate
        '
        Me.krbtnEstimate.ImageSmall = CType(resources.GetObject("krbtnEstimate.ImageSmall"), System.Drawing.Image)
        Me.krbtnEstimate.TextLine1 = "Estimate"
        Me.krbtnEstimate.ToolTipBody = "Create an estimate. Estimates can be converted to invoices"
        Me.krbtnEstimate.ToolTipTitle = "Generate New Estimate"
        '
        'krbtnEstimateQty
        '
        Me.krbtnEstimateQty.ImageSmall = CType(resources.GetObject("krbtnEstimateQty.ImageSmall"), System.Drawing.Image)
        Me.krbtnEstimateQty.TextLine1 = "Quotations"
        Me.krbtnEstimateQty.ToolTipBody = "Create currency Price/Qty estimates that have Quantity and Rates. Create for diff" & _
    "erent currencies."
        Me.krbtnEstimateQty.ToolTipTitle = "Estimate Qty and Currency"
        '
        'krbtnEstimateList
        '
        Me.krbtnEstimateList.ImageSmall = CType(resources.GetObject("krbtnEstimateList.ImageSmall"), System.Drawing.Image)
        Me.krbtnEstimateList.TextLine1 = "Est List"
        Me.krbtnEstimateList.ToolTipBody = "View all estimates created"
        Me.krbtnEstimateList.ToolTipTitle = "Estimate List"
        '
        'krbtnDebitNote
        '
        Me.krbtnDebitNote.TextLine1 = "Debit Note"
        Me.krbtnDebitNote.Visible = False
        '
        'krbtnDebitNoteList
        '
        Me.krbtnDebitNoteList.TextLine1 = "Debit Note List"
        Me.krbtnDebitNoteList.Visible = False
        '
        'krGrpReceivePayments
        '
        Me.krGrpReceivePayments.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnReceivePayment, Me.krbtnPaymentsReceived})
        '
        'krbtnReceivePayment
        '
        Me.krbtnReceivePayment.ImageSmall = CType(resources.GetObject("krbtnReceivePayment.ImageSmall"), System.Drawing.Image)
        Me.krbtnReceivePayment.TextLine1 = "Receive Payments"
        Me.krbtnReceivePayment.ToolTipTitle = "Receive Payments"
        '
        'krbtnPaymentsReceived
        '
        Me.krbtnPaymentsReceived.ImageSmall = CType(resources.GetObject("krbtnPaymentsReceived.ImageSmall"), System.Drawing.Image)
        Me.krbtnPaymentsReceived.TextLine1 = "Payments Received"
        Me.krbtnPaymentsReceived.ToolTipTitle = "Payments Received"
        '
        'krGrpReceipts
        '
        Me.krGrpReceipts.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnDepositList, Me.krbtnRefunds, Me.krBtnDiscount1})
        Me.krGrpReceipts.Visible = False
        '
        'krbtnDepositList
        '
        Me.krbtnDepositList.ImageSmall = CType(resources.GetObject("krbtnDepositList.ImageSmall"), System.Drawing.Image)
        Me.krbtnDepositList.TextLine1 = "Deposit List"
        Me.krbtnDepositList.ToolTipBody = "Deposits made on Jobs"
        Me.krbtnDepositList.ToolTipTitle = "Customer Deposit List"
        '
        'krbtnRefunds
        '
        Me.krbtnRefunds.ImageSmall = CType(resources.GetObject("krbtnRefunds.ImageSmall"), System.Drawing.Image)
        Me.krbtnRefunds.TextLine1 = "Client Deposits"
        Me.krbtnRefunds.ToolTipBody = "Client Current Deposits and Refunds"
        Me.krbtnRefunds.ToolTipTitle = "Client Deposits"
        '
        'krBtnDiscount1
        '
        Me.krBtnDiscount1.ImageSmall = CType(resources.GetObject("krBtnDiscount1.ImageSmall"), System.Drawing.Image)
        Me.krBtnDiscount1.TextLine1 = "Discount"
        Me.krBtnDiscount1.ToolTipBody = "Give Clients discount on invoice"
        Me.krBtnDiscount1.ToolTipTitle = "Discounts"
        '
        'krgrpThirdPartySales
        '
        Me.krgrpThirdPartySales.Items.AddRange(New ComponentFactory.Krypton.Ribbon.KryptonRibbonGroupItem() {Me.krbtnOtherNonFreightIncome, Me.krbtnTransportSales1, Me.krbtnTransportSalesList, Me.krbtn3rdPartyTransport})
        '
        'krbtnOtherNonFreightIncome
        '
        Me.krbtnOtherNonFreightIncome.ImageSmall = CType(resources.GetObject("krbtnOtherNonFreightIncome.ImageSmall"), System.Drawing.Image)
        Me.krbtnOtherNonFreightIncome.TextLine1 = "Other Income"
        Me.krbtnOtherNonFreightIncome.ToolTipBody = "Income from Non Freight Forwarding Activities"

    End Sub


End Class
