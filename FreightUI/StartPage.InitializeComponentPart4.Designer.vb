Imports Janus.Windows.ExplorerBar
Imports Janus.Windows.UI.Dock
Partial Class StartPage
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StartPage))
        Dim ExplorerBarGroup1 As ExplorerBarGroup = New ExplorerBarGroup()
        '
        'KryptonGroupBox10
        '
        Me.KryptonGroupBox10.GroupBackStyle = CType(24, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroupBox10.GroupBorderStyle = CType(33, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroupBox10.Location = New System.Drawing.Point(470, 28)
        Me.KryptonGroupBox10.Name = "KryptonGroupBox10"
        Me.KryptonGroupBox10.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        '
        'KryptonGroupBox10.Panel
        '
        Me.KryptonGroupBox10.Panel.Controls.Add(Me.KryptonLabel28)
        Me.KryptonGroupBox10.Panel.Controls.Add(Me.KryptonLabel29)
        Me.KryptonGroupBox10.Panel.Controls.Add(Me.lblExportCustoms)
        Me.KryptonGroupBox10.Size = New System.Drawing.Size(217, 94)
        Me.KryptonGroupBox10.TabIndex = 10
        Me.KryptonGroupBox10.Values.Heading = ""
        Me.KryptonGroupBox10.Values.ImageTransparentColor = System.Drawing.Color.Black
        '
        'KryptonLabel28
        '
        Me.KryptonLabel28.Location = New System.Drawing.Point(156, 3)
        Me.KryptonLabel28.Name = "KryptonLabel28"
        Me.KryptonLabel28.Size = New System.Drawing.Size(57, 16)
        Me.KryptonLabel28.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel28.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel28.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel28.TabIndex = 3
        Me.KryptonLabel28.Values.Text = "EXPORT"
        '
        'KryptonLabel29
        '
        Me.KryptonLabel29.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel29.Location = New System.Drawing.Point(3, 46)
        Me.KryptonLabel29.Name = "KryptonLabel29"
        Me.KryptonLabel29.Size = New System.Drawing.Size(188, 20)
        Me.KryptonLabel29.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonLabel29.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.KryptonLabel29.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel29.TabIndex = 1
        Me.KryptonLabel29.Values.Text = "Under Customs Release"
        '
        'lblExportCustoms
        '
        Me.lblExportCustoms.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblExportCustoms.Location = New System.Drawing.Point(3, 3)
        Me.lblExportCustoms.Name = "lblExportCustoms"
        Me.lblExportCustoms.Size = New System.Drawing.Size(121, 31)
        Me.lblExportCustoms.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lblExportCustoms.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.lblExportCustoms.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExportCustoms.TabIndex = 1
        Me.lblExportCustoms.Values.Text = "0000000"
        '
        'KryptonGroupBox11
        '
        Me.KryptonGroupBox11.GroupBackStyle = CType(24, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroupBox11.GroupBorderStyle = CType(33, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroupBox11.Location = New System.Drawing.Point(242, 28)
        Me.KryptonGroupBox11.Name = "KryptonGroupBox11"
        Me.KryptonGroupBox11.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        '
        'KryptonGroupBox11.Panel
        '
        Me.KryptonGroupBox11.Panel.Controls.Add(Me.KryptonLabel31)
        Me.KryptonGroupBox11.Panel.Controls.Add(Me.KryptonLabel32)
        Me.KryptonGroupBox11.Panel.Controls.Add(Me.lblExportLoaded)
        Me.KryptonGroupBox11.Size = New System.Drawing.Size(217, 94)
        Me.KryptonGroupBox11.TabIndex = 9
        Me.KryptonGroupBox11.Values.Heading = ""
        Me.KryptonGroupBox11.Values.ImageTransparentColor = System.Drawing.Color.Black
        '
        'KryptonLabel31
        '
        Me.KryptonLabel31.Location = New System.Drawing.Point(156, 3)
        Me.KryptonLabel31.Name = "KryptonLabel31"
        Me.KryptonLabel31.Size = New System.Drawing.Size(57, 16)
        Me.KryptonLabel31.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel31.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel31.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel31.TabIndex = 3
        Me.KryptonLabel31.Values.Text = "EXPORT"
        '
        'KryptonLabel32
        '
        Me.KryptonLabel32.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel32.Location = New System.Drawing.Point(6, 46)
        Me.KryptonLabel32.Name = "KryptonLabel32"
        Me.KryptonLabel32.Size = New System.Drawing.Size(202, 20)
        Me.KryptonLabel32.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonLabel32.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.KryptonLabel32.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel32.TabIndex = 1
        Me.KryptonLabel32.Values.Text = "Newly Loaded Containers"
        '
        'lblExportLoaded
        '
        Me.lblExportLoaded.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblExportLoaded.Location = New System.Drawing.Point(3, 3)
        Me.lblExportLoaded.Name = "lblExportLoaded"
        Me.lblExportLoaded.Size = New System.Drawing.Size(121, 31)
        Me.lblExportLoaded.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lblExportLoaded.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.lblExportLoaded.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExportLoaded.TabIndex = 1
        Me.lblExportLoaded.Values.Text = "0000000"
        '
        'KryptonGroupBox12
        '
        Me.KryptonGroupBox12.GroupBackStyle = CType(24, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroupBox12.GroupBorderStyle = CType(33, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroupBox12.Location = New System.Drawing.Point(9, 28)
        Me.KryptonGroupBox12.Name = "KryptonGroupBox12"
        Me.KryptonGroupBox12.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        '
        'KryptonGroupBox12.Panel
        '
        Me.KryptonGroupBox12.Panel.Controls.Add(Me.KryptonLabel34)
        Me.KryptonGroupBox12.Panel.Controls.Add(Me.KryptonLabel35)
        Me.KryptonGroupBox12.Panel.Controls.Add(Me.lblExportEmptyContainers)
        Me.KryptonGroupBox12.Size = New System.Drawing.Size(217, 94)
        Me.KryptonGroupBox12.TabIndex = 8
        Me.KryptonGroupBox12.Values.Heading = ""
        Me.KryptonGroupBox12.Values.ImageTransparentColor = System.Drawing.Color.Black
        '
        'KryptonLabel34
        '
        Me.KryptonLabel34.Location = New System.Drawing.Point(161, 3)
        Me.KryptonLabel34.Name = "KryptonLabel34"
        Me.KryptonLabel34.Size = New System.Drawing.Size(57, 16)
        Me.KryptonLabel34.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel34.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel34.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel34.TabIndex = 2
        Me.KryptonLabel34.Values.Text = "EXPORT"
        '
        'KryptonLabel35
        '
        Me.KryptonLabel35.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonLabel35.Location = New System.Drawing.Point(4, 46)
        Me.KryptonLabel35.Name = "KryptonLabel35"
        Me.KryptonLabel35.Size = New System.Drawing.Size(193, 20)
        Me.KryptonLabel35.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonLabel35.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.KryptonLabel35.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel35.TabIndex = 1
        Me.KryptonLabel35.Values.Text = "Containers to be Loaded"
        '
        'lblExportEmptyContainers
        '
        Me.lblExportEmptyContainers.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.lblExportEmptyContainers.Location = New System.Drawing.Point(4, 3)
        Me.lblExportEmptyContainers.Name = "lblExportEmptyContainers"
        Me.lblExportEmptyContainers.Size = New System.Drawing.Size(121, 31)
        Me.lblExportEmptyContainers.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lblExportEmptyContainers.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.lblExportEmptyContainers.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExportEmptyContainers.TabIndex = 1
        Me.lblExportEmptyContainers.Values.Text = "0000000"
        '
        'krPageMD
        '
        Me.krPageMD.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageMD.Controls.Add(Me.KryptonPanel6)
        Me.krPageMD.Flags = 65534
        Me.krPageMD.LastVisibleSet = True
        Me.krPageMD.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageMD.Name = "krPageMD"
        Me.krPageMD.Size = New System.Drawing.Size(988, 256)
        Me.krPageMD.Text = "MD DASHBOARD"
        Me.krPageMD.ToolTipTitle = "Page ToolTip"
        Me.krPageMD.UniqueName = "969031D3097A4E14ABA8433F0C6C1433"
        Me.krPageMD.Visible = False
        '
        'KryptonPanel6
        '
        Me.KryptonPanel6.Controls.Add(Me.KryptonButton2)
        Me.KryptonPanel6.Controls.Add(Me.KryptonButton1)
        Me.KryptonPanel6.Controls.Add(Me.btnProdDashboard)
        Me.KryptonPanel6.Controls.Add(Me.lnkDirRefresh)
        Me.KryptonPanel6.Controls.Add(Me.krbtnDirPortCall)
        Me.KryptonPanel6.Controls.Add(Me.btnDirEmployees)
        Me.KryptonPanel6.Controls.Add(Me.btnDirDemurrageBLs)
        Me.KryptonPanel6.Controls.Add(Me.KryptonPanel17)
        Me.KryptonPanel6.Controls.Add(Me.KryptonPanel18)
        Me.KryptonPanel6.Controls.Add(Me.KryptonPanel19)
        Me.KryptonPanel6.Controls.Add(Me.krpnlInvoices)
        Me.KryptonPanel6.Controls.Add(Me.krpnlExpenses)
        Me.KryptonPanel6.Controls.Add(Me.KryptonPanel13)
        Me.KryptonPanel6.Controls.Add(Me.KryptonPanel14)
        Me.KryptonPanel6.Controls.Add(Me.KryptonPanel11)
        Me.KryptonPanel6.Controls.Add(Me.krbtnMDPortProcess)
        Me.KryptonPanel6.Controls.Add(Me.KryptonPanel8)
        Me.KryptonPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel6.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel6.Name = "KryptonPanel6"
        Me.KryptonPanel6.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.KryptonPanel6.PanelBackStyle = CType(0, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel6.Size = New System.Drawing.Size(988, 256)
        Me.KryptonPanel6.StateNormal.Color1 = System.Drawing.Color.Black
        Me.KryptonPanel6.TabIndex = 0
        '
        'KryptonButton2
        '
        Me.KryptonButton2.Location = New System.Drawing.Point(727, 157)
        Me.KryptonButton2.Name = "KryptonButton2"
        Me.KryptonButton2.Size = New System.Drawing.Size(251, 39)
        Me.KryptonButton2.TabIndex = 22
        Me.KryptonButton2.Values.Text = "I M P O R T   S U M M A R Y"
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(727, 209)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(251, 39)
        Me.KryptonButton1.TabIndex = 21
        Me.KryptonButton1.Values.Text = "Y E A R L Y   S U M M A R Y"
        '
        'btnProdDashboard
        '
        Me.btnProdDashboard.Location = New System.Drawing.Point(728, 102)
        Me.btnProdDashboard.Name = "btnProdDashboard"
        Me.btnProdDashboard.Size = New System.Drawing.Size(251, 39)
        Me.btnProdDashboard.TabIndex = 20
        Me.btnProdDashboard.Values.Text = "P R O D U C T I V I T Y   D A S H B O A R D"
        '
        'lnkDirRefresh
        '
        Me.lnkDirRefresh.AutoSize = True
        Me.lnkDirRefresh.BackColor = System.Drawing.Color.Transparent
        Me.lnkDirRefresh.Font = New System.Drawing.Font("Tahoma", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDirRefresh.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkDirRefresh.LinkColor = System.Drawing.Color.White
        Me.lnkDirRefresh.Location = New System.Drawing.Point(15, 10)
        Me.lnkDirRefresh.Name = "lnkDirRefresh"
        Me.lnkDirRefresh.Size = New System.Drawing.Size(61, 17)
        Me.lnkDirRefresh.TabIndex = 19
        Me.lnkDirRefresh.TabStop = True
        Me.lnkDirRefresh.Text = "Refresh"
        '
        'krbtnDirPortCall
        '
        Me.krbtnDirPortCall.Location = New System.Drawing.Point(10, 95)
        Me.krbtnDirPortCall.Name = "krbtnDirPortCall"
        Me.krbtnDirPortCall.Size = New System.Drawing.Size(145, 36)
        Me.krbtnDirPortCall.TabIndex = 18
        Me.krbtnDirPortCall.Values.Text = "Bulk Vessel Port Calls"
        '
        'btnDirEmployees
        '
        Me.btnDirEmployees.Location = New System.Drawing.Point(12, 209)
        Me.btnDirEmployees.Name = "btnDirEmployees"
        Me.btnDirEmployees.Size = New System.Drawing.Size(143, 39)
        Me.btnDirEmployees.TabIndex = 17
        Me.btnDirEmployees.Values.Text = "Employees"
        '
        'btnDirDemurrageBLs
        '
        Me.btnDirDemurrageBLs.Location = New System.Drawing.Point(11, 155)
        Me.btnDirDemurrageBLs.Name = "btnDirDemurrageBLs"
        Me.btnDirDemurrageBLs.Size = New System.Drawing.Size(143, 39)
        Me.btnDirDemurrageBLs.TabIndex = 16
        Me.btnDirDemurrageBLs.Values.Text = "Demurrage Prone BLs"
        '
        'KryptonPanel17
        '
        Me.KryptonPanel17.Controls.Add(Me.krLnkContainerDeposits)
        Me.KryptonPanel17.Location = New System.Drawing.Point(461, 179)
        Me.KryptonPanel17.Name = "KryptonPanel17"
        Me.KryptonPanel17.Size = New System.Drawing.Size(251, 35)
        Me.KryptonPanel17.StateNormal.Color1 = System.Drawing.Color.White
        Me.KryptonPanel17.TabIndex = 14
        '
        'krLnkContainerDeposits
        '
        Me.krLnkContainerDeposits.Location = New System.Drawing.Point(26, 8)
        Me.krLnkContainerDeposits.Name = "krLnkContainerDeposits"
        Me.krLnkContainerDeposits.Size = New System.Drawing.Size(114, 20)
        Me.krLnkContainerDeposits.TabIndex = 1
        Me.krLnkContainerDeposits.Values.Text = "Container Deposits"
        '
        'KryptonPanel18
        '
        Me.KryptonPanel18.Controls.Add(Me.lblDirTotalContainersAtTerminal)
        Me.KryptonPanel18.Controls.Add(Me.Label28)
        Me.KryptonPanel18.Controls.Add(Me.krLnkTerminalContainers)
        Me.KryptonPanel18.Location = New System.Drawing.Point(463, 127)
        Me.KryptonPanel18.Name = "KryptonPanel18"
        Me.KryptonPanel18.Size = New System.Drawing.Size(249, 49)
        Me.KryptonPanel18.StateNormal.Color1 = System.Drawing.Color.White
        Me.KryptonPanel18.TabIndex = 15
        '
        'lblDirTotalContainersAtTerminal
        '
        Me.lblDirTotalContainersAtTerminal.AutoSize = True
        Me.lblDirTotalContainersAtTerminal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirTotalContainersAtTerminal.ForeColor = System.Drawing.Color.Red
        Me.lblDirTotalContainersAtTerminal.Location = New System.Drawing.Point(184, 3)
        Me.lblDirTotalContainersAtTerminal.Name = "lblDirTotalContainersAtTerminal"
        Me.lblDirTotalContainersAtTerminal.Size = New System.Drawing.Size(19, 19)
        Me.lblDirTotalContainersAtTerminal.TabIndex = 7
        Me.lblDirTotalContainersAtTerminal.Text = "0"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Navy
        Me.Label28.Location = New System.Drawing.Point(7, 8)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(174, 14)
        Me.Label28.TabIndex = 4
        Me.Label28.Text = "Containers at the Terminal:"
        '
        'krLnkTerminalContainers
        '
        Me.krLnkTerminalContainers.Location = New System.Drawing.Point(22, 27)
        Me.krLnkTerminalContainers.Name = "krLnkTerminalContainers"
        Me.krLnkTerminalContainers.Size = New System.Drawing.Size(184, 20)
        Me.krLnkTerminalContainers.TabIndex = 1
        Me.krLnkTerminalContainers.Values.Text = "View Containers at the Terminal"
        '
        'KryptonPanel19
        '
        Me.KryptonPanel19.Controls.Add(Me.lblAWBReceived)
        Me.KryptonPanel19.Controls.Add(Me.Label35)
        Me.KryptonPanel19.Controls.Add(Me.lblDirContainersCleared)
        Me.KryptonPanel19.Controls.Add(Me.Label27)
        Me.KryptonPanel19.Controls.Add(Me.krLnkClearedContainers)
        Me.KryptonPanel19.Location = New System.Drawing.Point(463, 9)
        Me.KryptonPanel19.Name = "KryptonPanel19"
        Me.KryptonPanel19.Size = New System.Drawing.Size(249, 111)
        Me.KryptonPanel19.StateNormal.Color1 = System.Drawing.Color.White
        Me.KryptonPanel19.TabIndex = 12
        '
        'lblAWBReceived
        '
        Me.lblAWBReceived.AutoSize = True
        Me.lblAWBReceived.BackColor = System.Drawing.Color.Transparent
        Me.lblAWBReceived.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAWBReceived.ForeColor = System.Drawing.Color.Red
        Me.lblAWBReceived.Location = New System.Drawing.Point(192, 10)
        Me.lblAWBReceived.Name = "lblAWBReceived"
        Me.lblAWBReceived.Size = New System.Drawing.Size(19, 19)
        Me.lblAWBReceived.TabIndex = 8
        Me.lblAWBReceived.Text = "0"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label35.Location = New System.Drawing.Point(2, 10)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(186, 16)
        Me.Label35.TabIndex = 7
        Me.Label35.Text = "AWBs Received this Month:"
        '
        'lblDirContainersCleared
        '
        Me.lblDirContainersCleared.AutoSize = True
        Me.lblDirContainersCleared.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirContainersCleared.ForeColor = System.Drawing.Color.Red
        Me.lblDirContainersCleared.Location = New System.Drawing.Point(210, 67)
        Me.lblDirContainersCleared.Name = "lblDirContainersCleared"
        Me.lblDirContainersCleared.Size = New System.Drawing.Size(19, 19)
        Me.lblDirContainersCleared.TabIndex = 6
        Me.lblDirContainersCleared.Text = "0"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Navy
        Me.Label27.Location = New System.Drawing.Point(9, 69)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(198, 14)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "Containers Cleared this Month:"
        '
        'krLnkClearedContainers
        '
        Me.krLnkClearedContainers.Location = New System.Drawing.Point(11, 86)
        Me.krLnkClearedContainers.Name = "krLnkClearedContainers"
        Me.krLnkClearedContainers.Size = New System.Drawing.Size(143, 20)
        Me.krLnkClearedContainers.TabIndex = 1
        Me.krLnkClearedContainers.Values.Text = "View Containers Cleared"
        '
        'krpnlInvoices
        '
        Me.krpnlInvoices.Controls.Add(Me.KryptonLinkLabel14)
        Me.krpnlInvoices.Controls.Add(Me.KryptonLinkLabel11)
        Me.krpnlInvoices.Controls.Add(Me.KryptonLinkLabel2)
        Me.krpnlInvoices.Location = New System.Drawing.Point(730, 58)
        Me.krpnlInvoices.Name = "krpnlInvoices"
        Me.krpnlInvoices.Size = New System.Drawing.Size(249, 26)
        Me.krpnlInvoices.StateNormal.Color1 = System.Drawing.Color.White
        Me.krpnlInvoices.TabIndex = 11
        '
        'KryptonLinkLabel14
        '
        Me.KryptonLinkLabel14.Location = New System.Drawing.Point(151, 5)
        Me.KryptonLinkLabel14.Name = "KryptonLinkLabel14"
        Me.KryptonLinkLabel14.Size = New System.Drawing.Size(91, 20)
        Me.KryptonLinkLabel14.TabIndex = 3
        Me.KryptonLinkLabel14.Values.Text = "Invoice By Age"
        '
        'KryptonLinkLabel11
        '
        Me.KryptonLinkLabel11.Location = New System.Drawing.Point(12, 35)
        Me.KryptonLinkLabel11.Name = "KryptonLinkLabel11"
        Me.KryptonLinkLabel11.Size = New System.Drawing.Size(54, 20)
        Me.KryptonLinkLabel11.TabIndex = 2
        Me.KryptonLinkLabel11.Values.Text = "Debtors"
        '
        'KryptonLinkLabel2
        '
        Me.KryptonLinkLabel2.Location = New System.Drawing.Point(12, 5)
        Me.KryptonLinkLabel2.Name = "KryptonLinkLabel2"
        Me.KryptonLinkLabel2.Size = New System.Drawing.Size(88, 20)
        Me.KryptonLinkLabel2.TabIndex = 1
        Me.KryptonLinkLabel2.Values.Text = "Open Invoices"
        '
        'krpnlExpenses
        '
        Me.krpnlExpenses.Controls.Add(Me.krLnkOutGoingCheques)
        Me.krpnlExpenses.Controls.Add(Me.krLnkCashReport)
        Me.krpnlExpenses.Controls.Add(Me.krLnkPettyCashReport)
        Me.krpnlExpenses.Location = New System.Drawing.Point(729, 9)
        Me.krpnlExpenses.Name = "krpnlExpenses"
        Me.krpnlExpenses.Size = New System.Drawing.Size(248, 41)
        Me.krpnlExpenses.StateNormal.Color1 = System.Drawing.Color.White
        Me.krpnlExpenses.TabIndex = 8
        '
        'krLnkOutGoingCheques
        '
        Me.krLnkOutGoingCheques.Location = New System.Drawing.Point(136, 3)
        Me.krLnkOutGoingCheques.Name = "krLnkOutGoingCheques"
        Me.krLnkOutGoingCheques.Size = New System.Drawing.Size(113, 20)
        Me.krLnkOutGoingCheques.TabIndex = 1
        Me.krLnkOutGoingCheques.Values.Text = "Outgoing Cheques"
        '
        'krLnkCashReport
        '
        Me.krLnkCashReport.Location = New System.Drawing.Point(6, 38)
        Me.krLnkCashReport.Name = "krLnkCashReport"
        Me.krLnkCashReport.Size = New System.Drawing.Size(77, 20)
        Me.krLnkCashReport.TabIndex = 1
        Me.krLnkCashReport.Values.Text = "Cash Report"
        '
        'krLnkPettyCashReport
        '
        Me.krLnkPettyCashReport.Location = New System.Drawing.Point(5, 3)
        Me.krLnkPettyCashReport.Name = "krLnkPettyCashReport"
        Me.krLnkPettyCashReport.Size = New System.Drawing.Size(108, 20)
        Me.krLnkPettyCashReport.TabIndex = 1
        Me.krLnkPettyCashReport.Values.Text = "Petty Cash Report"
        '
        'KryptonPanel13
        '
        Me.KryptonPanel13.Controls.Add(Me.krLnkDeptJobs)
        Me.KryptonPanel13.Location = New System.Drawing.Point(172, 224)
        Me.KryptonPanel13.Name = "KryptonPanel13"
        Me.KryptonPanel13.Size = New System.Drawing.Size(272, 31)
        Me.KryptonPanel13.StateNormal.Color1 = System.Drawing.Color.White
        Me.KryptonPanel13.TabIndex = 2
        '
        'krLnkDeptJobs
        '
        Me.krLnkDeptJobs.Location = New System.Drawing.Point(5, 5)
        Me.krLnkDeptJobs.Name = "krLnkDeptJobs"
        Me.krLnkDeptJobs.Size = New System.Drawing.Size(125, 20)
        Me.krLnkDeptJobs.TabIndex = 1
        Me.krLnkDeptJobs.Values.Text = "Current Jobs By Dept"
        '
        'KryptonPanel14
        '
        Me.KryptonPanel14.Controls.Add(Me.krLnkCheckBLStatus)
        Me.KryptonPanel14.Location = New System.Drawing.Point(459, 217)
        Me.KryptonPanel14.Name = "KryptonPanel14"
        Me.KryptonPanel14.Size = New System.Drawing.Size(253, 36)
        Me.KryptonPanel14.StateNormal.Color1 = System.Drawing.Color.White
        Me.KryptonPanel14.TabIndex = 2
        '
        'krLnkCheckBLStatus
        '
        Me.krLnkCheckBLStatus.Location = New System.Drawing.Point(28, 8)
        Me.krLnkCheckBLStatus.Name = "krLnkCheckBLStatus"
        Me.krLnkCheckBLStatus.Size = New System.Drawing.Size(121, 20)
        Me.krLnkCheckBLStatus.TabIndex = 1
        Me.krLnkCheckBLStatus.Values.Text = "Check Status of a BL"
        '
        'KryptonPanel11
        '
        Me.KryptonPanel11.Controls.Add(Me.lnkDirPendingBLIDFCCVR)
        Me.KryptonPanel11.Controls.Add(Me.lblDirPendingBLs)
        Me.KryptonPanel11.Controls.Add(Me.Label29)
        Me.KryptonPanel11.Controls.Add(Me.krLnkPendingBLs)
        Me.KryptonPanel11.Location = New System.Drawing.Point(172, 135)
        Me.KryptonPanel11.Name = "KryptonPanel11"
        Me.KryptonPanel11.Size = New System.Drawing.Size(272, 84)
        Me.KryptonPanel11.StateNormal.Color1 = System.Drawing.Color.White
        Me.KryptonPanel11.TabIndex = 7
        '
        'lnkDirPendingBLIDFCCVR
        '
        Me.lnkDirPendingBLIDFCCVR.Location = New System.Drawing.Point(61, 55)
        Me.lnkDirPendingBLIDFCCVR.Name = "lnkDirPendingBLIDFCCVR"
        Me.lnkDirPendingBLIDFCCVR.Size = New System.Drawing.Size(148, 20)
        Me.lnkDirPendingBLIDFCCVR.TabIndex = 7
        Me.lnkDirPendingBLIDFCCVR.Values.Text = "View Pending BLs (Dates)"
        '
        'lblDirPendingBLs
        '
        Me.lblDirPendingBLs.AutoSize = True
        Me.lblDirPendingBLs.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirPendingBLs.ForeColor = System.Drawing.Color.Red
        Me.lblDirPendingBLs.Location = New System.Drawing.Point(138, 3)
        Me.lblDirPendingBLs.Name = "lblDirPendingBLs"
        Me.lblDirPendingBLs.Size = New System.Drawing.Size(19, 19)
        Me.lblDirPendingBLs.TabIndex = 6
        Me.lblDirPendingBLs.Text = "0"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Navy
        Me.Label29.Location = New System.Drawing.Point(11, 7)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(121, 14)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "Total Pending BLs:"
        '
        'krLnkPendingBLs
        '
        Me.krLnkPendingBLs.Location = New System.Drawing.Point(61, 31)
        Me.krLnkPendingBLs.Name = "krLnkPendingBLs"
        Me.krLnkPendingBLs.Size = New System.Drawing.Size(106, 20)
        Me.krLnkPendingBLs.TabIndex = 1
        Me.krLnkPendingBLs.Values.Text = "View Pending BLs"
        '
        'krbtnMDPortProcess
        '
        Me.krbtnMDPortProcess.Location = New System.Drawing.Point(11, 45)
        Me.krbtnMDPortProcess.Name = "krbtnMDPortProcess"
        Me.krbtnMDPortProcess.Size = New System.Drawing.Size(144, 39)
        Me.krbtnMDPortProcess.TabIndex = 3
        Me.krbtnMDPortProcess.Values.Text = "Port Processes"
        '
        'KryptonPanel8
        '
        Me.KryptonPanel8.Controls.Add(Me.lblDirPARTReceived)
        Me.KryptonPanel8.Controls.Add(Me.Label34)
        Me.KryptonPanel8.Controls.Add(Me.lblDir40FTReceived)
        Me.KryptonPanel8.Controls.Add(Me.Label33)
        Me.KryptonPanel8.Controls.Add(Me.lblDir20FTReceived)
        Me.KryptonPanel8.Controls.Add(Me.Label31)
        Me.KryptonPanel8.Controls.Add(Me.lblDirBLReceivedMonth)
        Me.KryptonPanel8.Controls.Add(Me.Label26)
        Me.KryptonPanel8.Controls.Add(Me.krLnkNewBLEntries)
        Me.KryptonPanel8.Location = New System.Drawing.Point(172, 9)
        Me.KryptonPanel8.Name = "KryptonPanel8"
        Me.KryptonPanel8.PanelBackStyle = CType(74, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel8.Size = New System.Drawing.Size(274, 122)
        Me.KryptonPanel8.StateNormal.Color1 = System.Drawing.Color.White
        Me.KryptonPanel8.TabIndex = 0
        '
        'lblDirPARTReceived
        '
        Me.lblDirPARTReceived.AutoSize = True
        Me.lblDirPARTReceived.BackColor = System.Drawing.Color.Transparent
        Me.lblDirPARTReceived.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirPARTReceived.ForeColor = System.Drawing.Color.Red
        Me.lblDirPARTReceived.Location = New System.Drawing.Point(186, 80)
        Me.lblDirPARTReceived.Name = "lblDirPARTReceived"
        Me.lblDirPARTReceived.Size = New System.Drawing.Size(19, 19)
        Me.lblDirPARTReceived.TabIndex = 9
        Me.lblDirPARTReceived.Text = "0"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label34.Location = New System.Drawing.Point(2, 80)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(182, 16)
        Me.Label34.TabIndex = 8
        Me.Label34.Text = "PART Received this Month:"
        '
        'lblDir40FTReceived
        '
        Me.lblDir40FTReceived.AutoSize = True
        Me.lblDir40FTReceived.BackColor = System.Drawing.Color.Transparent
        Me.lblDir40FTReceived.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDir40FTReceived.ForeColor = System.Drawing.Color.Red
        Me.lblDir40FTReceived.Location = New System.Drawing.Point(184, 30)
        Me.lblDir40FTReceived.Name = "lblDir40FTReceived"
        Me.lblDir40FTReceived.Size = New System.Drawing.Size(19, 19)
        Me.lblDir40FTReceived.TabIndex = 7
        Me.lblDir40FTReceived.Text = "0"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label33.Location = New System.Drawing.Point(0, 30)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(177, 16)
        Me.Label33.TabIndex = 6
        Me.Label33.Text = "40FT Received this Month:"
        '
        'lblDir20FTReceived
        '
        Me.lblDir20FTReceived.AutoSize = True
        Me.lblDir20FTReceived.BackColor = System.Drawing.Color.Transparent
        Me.lblDir20FTReceived.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDir20FTReceived.ForeColor = System.Drawing.Color.Red
        Me.lblDir20FTReceived.Location = New System.Drawing.Point(184, 55)
        Me.lblDir20FTReceived.Name = "lblDir20FTReceived"
        Me.lblDir20FTReceived.Size = New System.Drawing.Size(19, 19)
        Me.lblDir20FTReceived.TabIndex = 5
        Me.lblDir20FTReceived.Text = "0"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label31.Location = New System.Drawing.Point(0, 55)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(177, 16)
        Me.Label31.TabIndex = 4
        Me.Label31.Text = "20FT Received this Month:"
        '
        'lblDirBLReceivedMonth
        '
        Me.lblDirBLReceivedMonth.AutoSize = True
        Me.lblDirBLReceivedMonth.BackColor = System.Drawing.Color.Transparent
        Me.lblDirBLReceivedMonth.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirBLReceivedMonth.ForeColor = System.Drawing.Color.Red
        Me.lblDirBLReceivedMonth.Location = New System.Drawing.Point(184, 7)
        Me.lblDirBLReceivedMonth.Name = "lblDirBLReceivedMonth"
        Me.lblDirBLReceivedMonth.Size = New System.Drawing.Size(19, 19)
        Me.lblDirBLReceivedMonth.TabIndex = 3
        Me.lblDirBLReceivedMonth.Text = "0"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label26.Location = New System.Drawing.Point(7, 7)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(170, 16)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "BLs Received this Month:"
        '
        'krLnkNewBLEntries
        '
        Me.krLnkNewBLEntries.Location = New System.Drawing.Point(61, 98)
        Me.krLnkNewBLEntries.Name = "krLnkNewBLEntries"
        Me.krLnkNewBLEntries.Size = New System.Drawing.Size(121, 20)
        Me.krLnkNewBLEntries.TabIndex = 1
        Me.krLnkNewBLEntries.Values.Text = "View New BL Entries"
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.PictureBox3)
        Me.KryptonPanel2.Location = New System.Drawing.Point(3, 3)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel2.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel2.Size = New System.Drawing.Size(143, 26)
        Me.KryptonPanel2.StateCommon.Color1 = System.Drawing.Color.White
        Me.KryptonPanel2.StateCommon.Color2 = System.Drawing.Color.White
        Me.KryptonPanel2.TabIndex = 12
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(143, 26)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 10
        Me.PictureBox3.TabStop = False
        '
        'pageHeader
        '
        Me.pageHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pageHeader.AutoSize = False
        Me.pageHeader.HeaderStyle = ComponentFactory.Krypton.Toolkit.HeaderStyle.Calendar
        Me.pageHeader.Location = New System.Drawing.Point(152, 3)
        Me.pageHeader.Name = "pageHeader"
        Me.pageHeader.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Silver
        Me.pageHeader.Size = New System.Drawing.Size(844, 28)
        Me.pageHeader.StateCommon.Back.Color1 = System.Drawing.Color.Transparent
        Me.pageHeader.StateCommon.Back.Color2 = System.Drawing.Color.Transparent
        Me.pageHeader.StateCommon.Content.LongText.Color1 = System.Drawing.Color.Black
        Me.pageHeader.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.DarkMagenta
        Me.pageHeader.StateCommon.Content.ShortText.Color2 = System.Drawing.Color.Magenta
        Me.pageHeader.StateNormal.Content.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pageHeader.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pageHeader.TabIndex = 11
        Me.pageHeader.Values.Description = "Freight Management System"
        Me.pageHeader.Values.Heading = "KryptonHeader1"
        Me.pageHeader.Values.Image = Nothing
        '
        'picDBase
        '
        Me.picDBase.Image = CType(resources.GetObject("picDBase.Image"), System.Drawing.Image)
        Me.picDBase.Location = New System.Drawing.Point(93, 337)
        Me.picDBase.Name = "picDBase"
        Me.picDBase.Size = New System.Drawing.Size(25, 29)
        Me.picDBase.TabIndex = 9
        Me.picDBase.TabStop = False
        Me.picDBase.Visible = False
        '
        'dtState
        '
        Me.dtState.AutoSize = True
        Me.dtState.BackColor = System.Drawing.Color.Transparent
        Me.dtState.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtState.ForeColor = System.Drawing.Color.Navy
        Me.dtState.Location = New System.Drawing.Point(3, 343)
        Me.dtState.Name = "dtState"
        Me.dtState.Size = New System.Drawing.Size(88, 13)
        Me.dtState.TabIndex = 7
        Me.dtState.Text = "Not connected"
        Me.dtState.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Navy
        Me.Label3.Location = New System.Drawing.Point(3, 307)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Database State:"
        Me.Label3.Visible = False
        '
        'cmuPackages
        '
        Me.cmuPackages.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuPackages.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UpdatePackageToolStripMenuItem})
        Me.cmuPackages.Name = "cmuPackages"
        Me.cmuPackages.Size = New System.Drawing.Size(160, 26)
        '
        'UpdatePackageToolStripMenuItem
        '
        Me.UpdatePackageToolStripMenuItem.Name = "UpdatePackageToolStripMenuItem"
        Me.UpdatePackageToolStripMenuItem.Size = New System.Drawing.Size(159, 22)
        Me.UpdatePackageToolStripMenuItem.Text = "Update Package"
        '
        'ExplorerBar1
        '
        Me.ExplorerBar1.Columns = 2
        Me.ExplorerBar1.Controls.Add(Me.ExplorerBarContainerControl1)
        Me.ExplorerBar1.Controls.Add(Me.ExplorerBarContainerControl2)
        Me.ExplorerBar1.Controls.Add(Me.ExplorerBarContainerControl3)
        Me.ExplorerBar1.Dock = System.Windows.Forms.DockStyle.Fill
        ExplorerBarGroup1.Container = True
        ExplorerBarGroup1.ContainerControl = Me.ExplorerBarContainerControl3
        ExplorerBarGroup1.ContainerHeight = 279
        ExplorerBarGroup1.Icon = CType(resources.GetObject("ExplorerBarGroup1.Icon"), System.Drawing.Icon)
        ExplorerBarGroup1.Key = "Group1"
        ExplorerBarGroup1.Text = "Office Activities"
        Me.ExplorerBar1.Groups.AddRange(New Janus.Windows.ExplorerBar.ExplorerBarGroup() {ExplorerBarGroup1})
        Me.ExplorerBar1.HoverItemFormatStyle.FontUnderline = Janus.Windows.ExplorerBar.TriState.[True]
        Me.ExplorerBar1.ImageList = Me.imgTitle
        Me.ExplorerBar1.Location = New System.Drawing.Point(0, 0)
        Me.ExplorerBar1.Name = "ExplorerBar1"
        Me.ExplorerBar1.Size = New System.Drawing.Size(999, 323)
        Me.ExplorerBar1.TabIndex = 1
        Me.ExplorerBar1.Text = "ExplorerBar1"
        Me.ExplorerBar1.WatermarkImage.Image = CType(resources.GetObject("ExplorerBar1.WatermarkImage.Image"), System.Drawing.Image)
        Me.ExplorerBar1.WatermarkImage.MaskColor = System.Drawing.Color.White
        Me.ExplorerBar1.WatermarkImage.Size = New System.Drawing.Size(64, 64)
        '
        'ExplorerBarContainerControl1
        '
        Me.ExplorerBarContainerControl1.Location = New System.Drawing.Point(1, 0)
        Me.ExplorerBarContainerControl1.Name = "ExplorerBarContainerControl1"
        Me.ExplorerBarContainerControl1.Size = New System.Drawing.Size(15, 0)
        Me.ExplorerBarContainerControl1.TabIndex = 1
        '
        'ExplorerBarContainerControl2
        '
        Me.ExplorerBarContainerControl2.Location = New System.Drawing.Point(0, 0)
        Me.ExplorerBarContainerControl2.Name = "ExplorerBarContainerControl2"
        Me.ExplorerBarContainerControl2.Size = New System.Drawing.Size(0, 0)
        Me.ExplorerBarContainerControl2.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ExplorerBar1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 326)
    End Sub
End Class
