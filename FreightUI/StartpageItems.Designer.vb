<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StartpageItems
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StartpageItems))
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.lvActivities = New System.Windows.Forms.ListView()
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.UiTab1 = New Janus.Windows.UI.Tab.UITab()
        Me.UiTabPage3 = New Janus.Windows.UI.Tab.UITabPage()
        Me.jnpageJobsProgress = New Janus.Windows.UI.Tab.UITabPage()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblExamination = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblReleased = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lnkDelAllowed = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblDeliveryNotAllowed = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lblCompliance = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lbldutypaid = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lblendorsed = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.jnpageIDF = New Janus.Windows.UI.Tab.UITabPage()
        Me.jnpageOutgoingPackages = New Janus.Windows.UI.Tab.UITabPage()
        Me.krpageWarehouse = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.krPagePortProcesses = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.krpageShipment = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.krNavNotifier = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.krPageActivities = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.krpageAccounting = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.KryptonPanel6 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.pnlNotifications = New System.Windows.Forms.Panel()
        Me.pnlCustomerActivity = New System.Windows.Forms.Panel()
        Me.lnkCustomerActivities = New System.Windows.Forms.LinkLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlAccountingNotification = New System.Windows.Forms.Panel()
        Me.pnlPendingFreight = New System.Windows.Forms.Panel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnkPendingFreight = New System.Windows.Forms.LinkLabel()
        Me.lnkOutstandingInvoices = New System.Windows.Forms.LinkLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnkBLNotInvoiced = New System.Windows.Forms.LinkLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonHeader2 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.lvNotInvoiced = New System.Windows.Forms.ListView()
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTab1.SuspendLayout()
        Me.jnpageJobsProgress.SuspendLayout()
        CType(Me.krpageWarehouse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.krPagePortProcesses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.krpageShipment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.krNavNotifier, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krNavNotifier.SuspendLayout()
        CType(Me.krPageActivities, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.krpageAccounting, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krpageAccounting.SuspendLayout()
        CType(Me.KryptonPanel6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel6.SuspendLayout()
        Me.pnlNotifications.SuspendLayout()
        Me.pnlCustomerActivity.SuspendLayout()
        Me.pnlAccountingNotification.SuspendLayout()
        Me.pnlPendingFreight.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Location = New System.Drawing.Point(12, 25)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(290, 31)
        Me.KryptonHeader1.TabIndex = 19
        Me.KryptonHeader1.Values.Description = ""
        Me.KryptonHeader1.Values.Heading = "DAILY CUSTOMER ACTIVITIES"
        Me.KryptonHeader1.Values.Image = CType(resources.GetObject("KryptonHeader1.Values.Image"), System.Drawing.Image)
        '
        'lvActivities
        '
        Me.lvActivities.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvActivities.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader15, Me.ColumnHeader14, Me.ColumnHeader16, Me.ColumnHeader17})
        Me.lvActivities.Location = New System.Drawing.Point(12, 55)
        Me.lvActivities.Name = "lvActivities"
        Me.lvActivities.Size = New System.Drawing.Size(986, 69)
        Me.lvActivities.TabIndex = 18
        Me.lvActivities.UseCompatibleStateImageBehavior = False
        Me.lvActivities.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "Bill of Lading"
        Me.ColumnHeader15.Width = 178
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Client Name"
        Me.ColumnHeader14.Width = 147
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "Activity"
        Me.ColumnHeader16.Width = 128
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "Details"
        Me.ColumnHeader17.Width = 488
        '
        'UiTab1
        '
        Me.UiTab1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.UiTab1.BackColor = System.Drawing.Color.LightGray
        Me.UiTab1.Controls.Add(Me.UiTabPage3)
        Me.UiTab1.Controls.Add(Me.jnpageJobsProgress)
        Me.UiTab1.Controls.Add(Me.jnpageIDF)
        Me.UiTab1.Controls.Add(Me.jnpageOutgoingPackages)
        Me.UiTab1.Location = New System.Drawing.Point(187, 150)
        Me.UiTab1.Name = "UiTab1"
        Me.UiTab1.SelectedIndex = 0
        Me.UiTab1.Size = New System.Drawing.Size(548, 101)
        Me.UiTab1.TabIndex = 20
        Me.UiTab1.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.UiTabPage3, Me.jnpageJobsProgress, Me.jnpageIDF, Me.jnpageOutgoingPackages})
        Me.UiTab1.TabsStateStyles.FormatStyle.FontBold = Janus.Windows.UI.TriState.[True]
        Me.UiTab1.TabsStateStyles.SelectedFormatStyle.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.UiTab1.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.OneNote2003
        '
        'UiTabPage3
        '
        Me.UiTabPage3.AutoScroll = True
        Me.UiTabPage3.Location = New System.Drawing.Point(1, 21)
        Me.UiTabPage3.Name = "UiTabPage3"
        Me.UiTabPage3.Size = New System.Drawing.Size(544, 77)
        Me.UiTabPage3.TabIndex = 2
        Me.UiTabPage3.Text = "Tasks Pending - Office and Clearing"
        '
        'jnpageJobsProgress
        '
        Me.jnpageJobsProgress.AutoScroll = True
        Me.jnpageJobsProgress.Controls.Add(Me.KryptonLabel8)
        Me.jnpageJobsProgress.Controls.Add(Me.Label17)
        Me.jnpageJobsProgress.Controls.Add(Me.lblExamination)
        Me.jnpageJobsProgress.Controls.Add(Me.Label9)
        Me.jnpageJobsProgress.Controls.Add(Me.lblReleased)
        Me.jnpageJobsProgress.Controls.Add(Me.Label6)
        Me.jnpageJobsProgress.Controls.Add(Me.Label14)
        Me.jnpageJobsProgress.Controls.Add(Me.Label7)
        Me.jnpageJobsProgress.Controls.Add(Me.lnkDelAllowed)
        Me.jnpageJobsProgress.Controls.Add(Me.Label8)
        Me.jnpageJobsProgress.Controls.Add(Me.Label11)
        Me.jnpageJobsProgress.Controls.Add(Me.lblDeliveryNotAllowed)
        Me.jnpageJobsProgress.Controls.Add(Me.lblCompliance)
        Me.jnpageJobsProgress.Controls.Add(Me.lbldutypaid)
        Me.jnpageJobsProgress.Controls.Add(Me.lblendorsed)
        Me.jnpageJobsProgress.Location = New System.Drawing.Point(1, 22)
        Me.jnpageJobsProgress.Name = "jnpageJobsProgress"
        Me.jnpageJobsProgress.PanelFormatStyle.BackColor = System.Drawing.Color.AliceBlue
        Me.jnpageJobsProgress.Size = New System.Drawing.Size(544, 225)
        Me.jnpageJobsProgress.TabIndex = 0
        Me.jnpageJobsProgress.TabVisible = False
        Me.jnpageJobsProgress.Text = "Jobs in Progress - Declaration, Compliance && Release Details"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(4, 14)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(641, 18)
        Me.KryptonLabel8.StateCommon.ShortText.Color1 = System.Drawing.Color.SteelBlue
        Me.KryptonLabel8.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel8.TabIndex = 28
        Me.KryptonLabel8.Values.Text = "Jobs in Progress - Tracking the Pending Documents and Cargo for the Bill Of Ladin" & _
    "gs at the various clearing stages"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Gray
        Me.Label17.Location = New System.Drawing.Point(325, 82)
        Me.Label17.Name = "Label17"
        Me.Label17.Padding = New System.Windows.Forms.Padding(6)
        Me.Label17.Size = New System.Drawing.Size(189, 25)
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "Shipingline Release and Exam:"
        '
        'lblExamination
        '
        Me.lblExamination.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblExamination.LinkBehavior = ComponentFactory.Krypton.Toolkit.KryptonLinkBehavior.HoverUnderline
        Me.lblExamination.Location = New System.Drawing.Point(520, 86)
        Me.lblExamination.Name = "lblExamination"
        Me.lblExamination.OverrideNotVisited.ShortText.Color1 = System.Drawing.Color.DarkMagenta
        Me.lblExamination.Size = New System.Drawing.Size(57, 18)
        Me.lblExamination.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExamination.TabIndex = 27
        Me.lblExamination.Values.Text = "Refresh"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Location = New System.Drawing.Point(340, 119)
        Me.Label9.Name = "Label9"
        Me.Label9.Padding = New System.Windows.Forms.Padding(6)
        Me.Label9.Size = New System.Drawing.Size(174, 25)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "Released but not delivered:"
        '
        'lblReleased
        '
        Me.lblReleased.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblReleased.LinkBehavior = ComponentFactory.Krypton.Toolkit.KryptonLinkBehavior.HoverUnderline
        Me.lblReleased.Location = New System.Drawing.Point(520, 122)
        Me.lblReleased.Name = "lblReleased"
        Me.lblReleased.OverrideNotVisited.ShortText.Color1 = System.Drawing.Color.DarkMagenta
        Me.lblReleased.Size = New System.Drawing.Size(57, 18)
        Me.lblReleased.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReleased.TabIndex = 25
        Me.lblReleased.Values.Text = "Refresh"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Gray
        Me.Label6.Location = New System.Drawing.Point(24, 41)
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New System.Windows.Forms.Padding(6)
        Me.Label6.Size = New System.Drawing.Size(248, 25)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "Declarations Endorsed but duty not paid:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.Location = New System.Drawing.Point(399, 41)
        Me.Label14.Name = "Label14"
        Me.Label14.Padding = New System.Windows.Forms.Padding(6)
        Me.Label14.Size = New System.Drawing.Size(115, 25)
        Me.Label14.TabIndex = 22
        Me.Label14.Text = "Delivery allowed:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Gray
        Me.Label7.Location = New System.Drawing.Point(9, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New System.Windows.Forms.Padding(6)
        Me.Label7.Size = New System.Drawing.Size(222, 25)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Duty paid and ready for compliance:"
        '
        'lnkDelAllowed
        '
        Me.lnkDelAllowed.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lnkDelAllowed.LinkBehavior = ComponentFactory.Krypton.Toolkit.KryptonLinkBehavior.HoverUnderline
        Me.lnkDelAllowed.Location = New System.Drawing.Point(520, 44)
        Me.lnkDelAllowed.Name = "lnkDelAllowed"
        Me.lnkDelAllowed.OverrideNotVisited.ShortText.Color1 = System.Drawing.Color.DarkMagenta
        Me.lnkDelAllowed.Size = New System.Drawing.Size(57, 18)
        Me.lnkDelAllowed.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDelAllowed.TabIndex = 20
        Me.lnkDelAllowed.Values.Text = "Refresh"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Gray
        Me.Label8.Location = New System.Drawing.Point(94, 119)
        Me.Label8.Name = "Label8"
        Me.Label8.Padding = New System.Windows.Forms.Padding(6)
        Me.Label8.Size = New System.Drawing.Size(137, 25)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Cargo at compliance:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Gray
        Me.Label11.Location = New System.Drawing.Point(94, 158)
        Me.Label11.Name = "Label11"
        Me.Label11.Padding = New System.Windows.Forms.Padding(6)
        Me.Label11.Size = New System.Drawing.Size(137, 25)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Delivery not allowed:"
        '
        'lblDeliveryNotAllowed
        '
        Me.lblDeliveryNotAllowed.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblDeliveryNotAllowed.LinkBehavior = ComponentFactory.Krypton.Toolkit.KryptonLinkBehavior.HoverUnderline
        Me.lblDeliveryNotAllowed.Location = New System.Drawing.Point(237, 163)
        Me.lblDeliveryNotAllowed.Name = "lblDeliveryNotAllowed"
        Me.lblDeliveryNotAllowed.OverrideNotVisited.ShortText.Color1 = System.Drawing.Color.DarkMagenta
        Me.lblDeliveryNotAllowed.Size = New System.Drawing.Size(57, 18)
        Me.lblDeliveryNotAllowed.StateCommon.ShortText.Color1 = System.Drawing.Color.Magenta
        Me.lblDeliveryNotAllowed.StateCommon.ShortText.Color2 = System.Drawing.Color.Magenta
        Me.lblDeliveryNotAllowed.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDeliveryNotAllowed.TabIndex = 21
        Me.lblDeliveryNotAllowed.Values.Text = "Refresh"
        '
        'lblCompliance
        '
        Me.lblCompliance.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblCompliance.LinkBehavior = ComponentFactory.Krypton.Toolkit.KryptonLinkBehavior.HoverUnderline
        Me.lblCompliance.Location = New System.Drawing.Point(237, 119)
        Me.lblCompliance.Name = "lblCompliance"
        Me.lblCompliance.OverrideNotVisited.ShortText.Color1 = System.Drawing.Color.DarkMagenta
        Me.lblCompliance.Size = New System.Drawing.Size(57, 18)
        Me.lblCompliance.StateCommon.ShortText.Color1 = System.Drawing.Color.Magenta
        Me.lblCompliance.StateCommon.ShortText.Color2 = System.Drawing.Color.Magenta
        Me.lblCompliance.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompliance.TabIndex = 17
        Me.lblCompliance.Values.Text = "Refresh"
        '
        'lbldutypaid
        '
        Me.lbldutypaid.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lbldutypaid.LinkBehavior = ComponentFactory.Krypton.Toolkit.KryptonLinkBehavior.HoverUnderline
        Me.lbldutypaid.Location = New System.Drawing.Point(237, 84)
        Me.lbldutypaid.Name = "lbldutypaid"
        Me.lbldutypaid.OverrideNotVisited.ShortText.Color1 = System.Drawing.Color.DarkMagenta
        Me.lbldutypaid.Size = New System.Drawing.Size(57, 18)
        Me.lbldutypaid.StateCommon.ShortText.Color1 = System.Drawing.Color.Magenta
        Me.lbldutypaid.StateCommon.ShortText.Color2 = System.Drawing.Color.Magenta
        Me.lbldutypaid.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbldutypaid.TabIndex = 18
        Me.lbldutypaid.Values.Text = "Refresh"
        '
        'lblendorsed
        '
        Me.lblendorsed.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblendorsed.LinkBehavior = ComponentFactory.Krypton.Toolkit.KryptonLinkBehavior.HoverUnderline
        Me.lblendorsed.Location = New System.Drawing.Point(278, 47)
        Me.lblendorsed.Name = "lblendorsed"
        Me.lblendorsed.OverrideNotVisited.ShortText.Color1 = System.Drawing.Color.DarkMagenta
        Me.lblendorsed.Size = New System.Drawing.Size(57, 18)
        Me.lblendorsed.StateCommon.LongText.Color1 = System.Drawing.Color.Magenta
        Me.lblendorsed.StateCommon.ShortText.Color1 = System.Drawing.Color.Magenta
        Me.lblendorsed.StateCommon.ShortText.Color2 = System.Drawing.Color.Magenta
        Me.lblendorsed.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblendorsed.TabIndex = 19
        Me.lblendorsed.Values.Text = "Refresh"
        '
        'jnpageIDF
        '
        Me.jnpageIDF.Location = New System.Drawing.Point(1, 22)
        Me.jnpageIDF.Name = "jnpageIDF"
        Me.jnpageIDF.PanelFormatStyle.BackColor = System.Drawing.Color.AliceBlue
        Me.jnpageIDF.Size = New System.Drawing.Size(544, 225)
        Me.jnpageIDF.TabIndex = 1
        Me.jnpageIDF.Text = "Meetings and Follow Ups"
        '
        'jnpageOutgoingPackages
        '
        Me.jnpageOutgoingPackages.Location = New System.Drawing.Point(1, 22)
        Me.jnpageOutgoingPackages.Name = "jnpageOutgoingPackages"
        Me.jnpageOutgoingPackages.Size = New System.Drawing.Size(544, 76)
        Me.jnpageOutgoingPackages.TabIndex = 3
        Me.jnpageOutgoingPackages.Text = "Outgoing Packages"
        '
        'krpageWarehouse
        '
        Me.krpageWarehouse.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krpageWarehouse.Flags = 65534
        Me.krpageWarehouse.LastVisibleSet = True
        Me.krpageWarehouse.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krpageWarehouse.Name = "krpageWarehouse"
        Me.krpageWarehouse.Size = New System.Drawing.Size(664, 184)
        Me.krpageWarehouse.Text = "Warehouse Packages"
        Me.krpageWarehouse.ToolTipTitle = "Page ToolTip"
        Me.krpageWarehouse.UniqueName = "34FE2901622344D2609C91DEA2814038"
        Me.krpageWarehouse.Visible = False
        '
        'krPagePortProcesses
        '
        Me.krPagePortProcesses.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPagePortProcesses.Flags = 65534
        Me.krPagePortProcesses.LastVisibleSet = True
        Me.krPagePortProcesses.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPagePortProcesses.Name = "krPagePortProcesses"
        Me.krPagePortProcesses.Size = New System.Drawing.Size(943, 279)
        Me.krPagePortProcesses.Text = "PORT PROCESSES"
        Me.krPagePortProcesses.ToolTipTitle = "Page ToolTip"
        Me.krPagePortProcesses.UniqueName = "5A83D1B9FCF64057F5BEED2470D82061"
        '
        'krpageShipment
        '
        Me.krpageShipment.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krpageShipment.Flags = 65534
        Me.krpageShipment.LastVisibleSet = True
        Me.krpageShipment.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krpageShipment.Name = "krpageShipment"
        Me.krpageShipment.Size = New System.Drawing.Size(943, 279)
        Me.krpageShipment.Text = "EXPECTED SHIPMENT"
        Me.krpageShipment.ToolTipTitle = "Page ToolTip"
        Me.krpageShipment.UniqueName = "1A5D47A4B71A486F18B6FEDB7E8DC066"
        '
        'krNavNotifier
        '
        Me.krNavNotifier.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.krNavNotifier.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.krNavNotifier.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.krNavNotifier.Location = New System.Drawing.Point(62, 35)
        Me.krNavNotifier.Name = "krNavNotifier"
        Me.krNavNotifier.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupOutside
        Me.krNavNotifier.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.krpageShipment, Me.krPagePortProcesses, Me.krPageActivities, Me.krpageAccounting, Me.krpageWarehouse})
        Me.krNavNotifier.SelectedIndex = 1
        Me.krNavNotifier.Size = New System.Drawing.Size(945, 308)
        Me.krNavNotifier.StateCommon.RibbonGeneral.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.krNavNotifier.StateCommon.Separator.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.krNavNotifier.StateCommon.Tab.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.krNavNotifier.StateCommon.Tab.Back.Color2 = System.Drawing.Color.Magenta
        Me.krNavNotifier.StateCommon.Tab.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.krNavNotifier.TabIndex = 21
        Me.krNavNotifier.Text = "KryptonNavigator1"
        '
        'krPageActivities
        '
        Me.krPageActivities.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageActivities.Flags = 65534
        Me.krPageActivities.LastVisibleSet = True
        Me.krPageActivities.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageActivities.Name = "krPageActivities"
        Me.krPageActivities.Size = New System.Drawing.Size(943, 279)
        Me.krPageActivities.Text = ""
        Me.krPageActivities.TextTitle = "."
        Me.krPageActivities.ToolTipTitle = "Page ToolTip"
        Me.krPageActivities.UniqueName = "59F82EAD3A674A40F7A68CDF340C6F79"
        Me.krPageActivities.Visible = False
        '
        'krpageAccounting
        '
        Me.krpageAccounting.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krpageAccounting.Controls.Add(Me.KryptonPanel6)
        Me.krpageAccounting.Controls.Add(Me.KryptonHeader2)
        Me.krpageAccounting.Controls.Add(Me.lvNotInvoiced)
        Me.krpageAccounting.Flags = 65534
        Me.krpageAccounting.LastVisibleSet = True
        Me.krpageAccounting.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krpageAccounting.Name = "krpageAccounting"
        Me.krpageAccounting.Size = New System.Drawing.Size(943, 279)
        Me.krpageAccounting.Text = "."
        Me.krpageAccounting.ToolTipTitle = "Page ToolTip"
        Me.krpageAccounting.UniqueName = "09EC95A26849497669AEFB5B94D90511"
        Me.krpageAccounting.Visible = False
        '
        'KryptonPanel6
        '
        Me.KryptonPanel6.Controls.Add(Me.pnlNotifications)
        Me.KryptonPanel6.Controls.Add(Me.pnlAccountingNotification)
        Me.KryptonPanel6.Location = New System.Drawing.Point(85, 200)
        Me.KryptonPanel6.Name = "KryptonPanel6"
        Me.KryptonPanel6.Size = New System.Drawing.Size(770, 35)
        Me.KryptonPanel6.TabIndex = 22
        Me.KryptonPanel6.Visible = False
        '
        'pnlNotifications
        '
        Me.pnlNotifications.BackColor = System.Drawing.Color.Transparent
        Me.pnlNotifications.Controls.Add(Me.pnlCustomerActivity)
        Me.pnlNotifications.Location = New System.Drawing.Point(1, 2)
        Me.pnlNotifications.Name = "pnlNotifications"
        Me.pnlNotifications.Size = New System.Drawing.Size(184, 33)
        Me.pnlNotifications.TabIndex = 1
        '
        'pnlCustomerActivity
        '
        Me.pnlCustomerActivity.BackColor = System.Drawing.Color.Transparent
        Me.pnlCustomerActivity.Controls.Add(Me.lnkCustomerActivities)
        Me.pnlCustomerActivity.Controls.Add(Me.KryptonLabel5)
        Me.pnlCustomerActivity.Location = New System.Drawing.Point(7, 4)
        Me.pnlCustomerActivity.Name = "pnlCustomerActivity"
        Me.pnlCustomerActivity.Size = New System.Drawing.Size(172, 23)
        Me.pnlCustomerActivity.TabIndex = 2
        '
        'lnkCustomerActivities
        '
        Me.lnkCustomerActivities.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkCustomerActivities.AutoSize = True
        Me.lnkCustomerActivities.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lnkCustomerActivities.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkCustomerActivities.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkCustomerActivities.LinkColor = System.Drawing.Color.Red
        Me.lnkCustomerActivities.Location = New System.Drawing.Point(123, 3)
        Me.lnkCustomerActivities.Name = "lnkCustomerActivities"
        Me.lnkCustomerActivities.Padding = New System.Windows.Forms.Padding(2)
        Me.lnkCustomerActivities.Size = New System.Drawing.Size(32, 17)
        Me.lnkCustomerActivities.TabIndex = 1
        Me.lnkCustomerActivities.TabStop = True
        Me.lnkCustomerActivities.Text = "100"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(4, 2)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(120, 18)
        Me.KryptonLabel5.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel5.TabIndex = 0
        Me.KryptonLabel5.Values.Text = "Customer Activities:"
        '
        'pnlAccountingNotification
        '
        Me.pnlAccountingNotification.BackColor = System.Drawing.Color.Transparent
        Me.pnlAccountingNotification.Controls.Add(Me.pnlPendingFreight)
        Me.pnlAccountingNotification.Controls.Add(Me.lnkOutstandingInvoices)
        Me.pnlAccountingNotification.Controls.Add(Me.KryptonLabel6)
        Me.pnlAccountingNotification.Controls.Add(Me.lnkBLNotInvoiced)
        Me.pnlAccountingNotification.Controls.Add(Me.KryptonLabel4)
        Me.pnlAccountingNotification.Location = New System.Drawing.Point(190, 3)
        Me.pnlAccountingNotification.Name = "pnlAccountingNotification"
        Me.pnlAccountingNotification.Size = New System.Drawing.Size(567, 31)
        Me.pnlAccountingNotification.TabIndex = 0
        '
        'pnlPendingFreight
        '
        Me.pnlPendingFreight.Controls.Add(Me.KryptonLabel7)
        Me.pnlPendingFreight.Controls.Add(Me.lnkPendingFreight)
        Me.pnlPendingFreight.Location = New System.Drawing.Point(375, 3)
        Me.pnlPendingFreight.Name = "pnlPendingFreight"
        Me.pnlPendingFreight.Size = New System.Drawing.Size(184, 25)
        Me.pnlPendingFreight.TabIndex = 4
        Me.pnlPendingFreight.Visible = False
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(3, 4)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(133, 18)
        Me.KryptonLabel7.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel7.TabIndex = 2
        Me.KryptonLabel7.Values.Text = "Pending Freight Docs:"
        '
        'lnkPendingFreight
        '
        Me.lnkPendingFreight.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkPendingFreight.AutoSize = True
        Me.lnkPendingFreight.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lnkPendingFreight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkPendingFreight.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkPendingFreight.LinkColor = System.Drawing.Color.Red
        Me.lnkPendingFreight.Location = New System.Drawing.Point(146, 5)
        Me.lnkPendingFreight.Name = "lnkPendingFreight"
        Me.lnkPendingFreight.Padding = New System.Windows.Forms.Padding(2)
        Me.lnkPendingFreight.Size = New System.Drawing.Size(32, 17)
        Me.lnkPendingFreight.TabIndex = 3
        Me.lnkPendingFreight.TabStop = True
        Me.lnkPendingFreight.Text = "100"
        '
        'lnkOutstandingInvoices
        '
        Me.lnkOutstandingInvoices.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkOutstandingInvoices.AutoSize = True
        Me.lnkOutstandingInvoices.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lnkOutstandingInvoices.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkOutstandingInvoices.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkOutstandingInvoices.LinkColor = System.Drawing.Color.Red
        Me.lnkOutstandingInvoices.Location = New System.Drawing.Point(317, 8)
        Me.lnkOutstandingInvoices.Name = "lnkOutstandingInvoices"
        Me.lnkOutstandingInvoices.Padding = New System.Windows.Forms.Padding(2)
        Me.lnkOutstandingInvoices.Size = New System.Drawing.Size(32, 17)
        Me.lnkOutstandingInvoices.TabIndex = 1
        Me.lnkOutstandingInvoices.TabStop = True
        Me.lnkOutstandingInvoices.Text = "100"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(154, 5)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(158, 18)
        Me.KryptonLabel6.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel6.TabIndex = 0
        Me.KryptonLabel6.Values.Text = "Pending Clearing Invoices:"
        '
        'lnkBLNotInvoiced
        '
        Me.lnkBLNotInvoiced.ActiveLinkColor = System.Drawing.Color.White
        Me.lnkBLNotInvoiced.AutoSize = True
        Me.lnkBLNotInvoiced.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lnkBLNotInvoiced.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkBLNotInvoiced.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkBLNotInvoiced.LinkColor = System.Drawing.Color.Red
        Me.lnkBLNotInvoiced.Location = New System.Drawing.Point(115, 6)
        Me.lnkBLNotInvoiced.Name = "lnkBLNotInvoiced"
        Me.lnkBLNotInvoiced.Padding = New System.Windows.Forms.Padding(2)
        Me.lnkBLNotInvoiced.Size = New System.Drawing.Size(32, 17)
        Me.lnkBLNotInvoiced.TabIndex = 1
        Me.lnkBLNotInvoiced.TabStop = True
        Me.lnkBLNotInvoiced.Text = "100"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(7, 5)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(101, 18)
        Me.KryptonLabel4.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.TabIndex = 0
        Me.KryptonLabel4.Values.Text = "BL Not Invoiced:"
        '
        'KryptonHeader2
        '
        Me.KryptonHeader2.Location = New System.Drawing.Point(-19, 43)
        Me.KryptonHeader2.Name = "KryptonHeader2"
        Me.KryptonHeader2.Size = New System.Drawing.Size(318, 31)
        Me.KryptonHeader2.TabIndex = 21
        Me.KryptonHeader2.Values.Description = ""
        Me.KryptonHeader2.Values.Heading = "BILL OF LADINGS NOT INVOICED"
        Me.KryptonHeader2.Values.Image = CType(resources.GetObject("KryptonHeader2.Values.Image"), System.Drawing.Image)
        '
        'lvNotInvoiced
        '
        Me.lvNotInvoiced.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvNotInvoiced.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader18, Me.ColumnHeader12, Me.ColumnHeader13})
        Me.lvNotInvoiced.FullRowSelect = True
        Me.lvNotInvoiced.GridLines = True
        Me.lvNotInvoiced.Location = New System.Drawing.Point(-20, 74)
        Me.lvNotInvoiced.Name = "lvNotInvoiced"
        Me.lvNotInvoiced.Size = New System.Drawing.Size(982, 110)
        Me.lvNotInvoiced.TabIndex = 20
        Me.lvNotInvoiced.UseCompatibleStateImageBehavior = False
        Me.lvNotInvoiced.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Bill Of Lading"
        Me.ColumnHeader8.Width = 99
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "House BL"
        Me.ColumnHeader9.Width = 90
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Client name"
        Me.ColumnHeader10.Width = 225
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Container Number"
        Me.ColumnHeader11.Width = 105
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "ETA"
        Me.ColumnHeader18.Width = 79
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Port of Loading"
        Me.ColumnHeader12.Width = 94
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "Entered By"
        Me.ColumnHeader13.Width = 94
        '
        'StartpageItems
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1019, 369)
        Me.Controls.Add(Me.krNavNotifier)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.Controls.Add(Me.lvActivities)
        Me.Controls.Add(Me.UiTab1)
        Me.Name = "StartpageItems"
        Me.Text = "StartpageItems"
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTab1.ResumeLayout(False)
        Me.jnpageJobsProgress.ResumeLayout(False)
        Me.jnpageJobsProgress.PerformLayout()
        CType(Me.krpageWarehouse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.krPagePortProcesses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.krpageShipment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.krNavNotifier, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krNavNotifier.ResumeLayout(False)
        CType(Me.krPageActivities, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.krpageAccounting, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krpageAccounting.ResumeLayout(False)
        Me.krpageAccounting.PerformLayout()
        CType(Me.KryptonPanel6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel6.ResumeLayout(False)
        Me.pnlNotifications.ResumeLayout(False)
        Me.pnlCustomerActivity.ResumeLayout(False)
        Me.pnlCustomerActivity.PerformLayout()
        Me.pnlAccountingNotification.ResumeLayout(False)
        Me.pnlAccountingNotification.PerformLayout()
        Me.pnlPendingFreight.ResumeLayout(False)
        Me.pnlPendingFreight.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents lvActivities As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader16 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader17 As System.Windows.Forms.ColumnHeader
    Friend WithEvents UiTab1 As Janus.Windows.UI.Tab.UITab
    Friend WithEvents UiTabPage3 As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents jnpageJobsProgress As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblExamination As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblReleased As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lnkDelAllowed As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblDeliveryNotAllowed As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents lblCompliance As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents lbldutypaid As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents lblendorsed As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents jnpageIDF As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents jnpageOutgoingPackages As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents krpageWarehouse As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents krPagePortProcesses As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents krpageShipment As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents krNavNotifier As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents krPageActivities As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents krpageAccounting As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPanel6 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents pnlNotifications As System.Windows.Forms.Panel
    Friend WithEvents pnlCustomerActivity As System.Windows.Forms.Panel
    Friend WithEvents lnkCustomerActivities As System.Windows.Forms.LinkLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pnlAccountingNotification As System.Windows.Forms.Panel
    Friend WithEvents pnlPendingFreight As System.Windows.Forms.Panel
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lnkPendingFreight As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkOutstandingInvoices As System.Windows.Forms.LinkLabel
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lnkBLNotInvoiced As System.Windows.Forms.LinkLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonHeader2 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents lvNotInvoiced As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader18 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
End Class
