Partial Class StartPageCopy
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StartPage))
        Dim ExplorerBarGroup1 As Janus.Windows.ExplorerBar.ExplorerBarGroup = New Janus.Windows.ExplorerBar.ExplorerBarGroup()
        Me.KryptonGroupBox11.PaletteMode = CType(8, ComponentFactory.Krypton.Toolkit.PaletteMode)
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
        Me.KryptonLabel32.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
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
        Me.lblExportLoaded.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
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
        Me.KryptonGroupBox12.PaletteMode = CType(8, ComponentFactory.Krypton.Toolkit.PaletteMode)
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
        Me.KryptonLabel35.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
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
        Me.lblExportEmptyContainers.LabelStyle = CType(1, ComponentFactory.Krypton.Toolkit.LabelStyle)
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
        Me.KryptonPanel6.PaletteMode = CType(6, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.KryptonPanel6.PanelBackStyle = CType(0, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel6.Size = New System.Drawing.Size(988, 256)
        Me.KryptonPanel6.StateNormal.Color1 = System.Drawing.Color.Black
        Me.KryptonPanel6.TabIndex = 0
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
        Me.KryptonPanel17.Location = New System.Drawing.Point(461, 175)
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
        Me.KryptonPanel18.Location = New System.Drawing.Point(463, 104)
        Me.KryptonPanel18.Name = "KryptonPanel18"
        Me.KryptonPanel18.Size = New System.Drawing.Size(249, 65)
        Me.KryptonPanel18.StateNormal.Color1 = System.Drawing.Color.White
        Me.KryptonPanel18.TabIndex = 15
        '
        'lblDirTotalContainersAtTerminal
        '
        Me.lblDirTotalContainersAtTerminal.AutoSize = True
        Me.lblDirTotalContainersAtTerminal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirTotalContainersAtTerminal.ForeColor = System.Drawing.Color.Red
        Me.lblDirTotalContainersAtTerminal.Location = New System.Drawing.Point(183, 5)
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
        Me.krLnkTerminalContainers.Location = New System.Drawing.Point(22, 40)
        Me.krLnkTerminalContainers.Name = "krLnkTerminalContainers"
        Me.krLnkTerminalContainers.Size = New System.Drawing.Size(184, 20)
        Me.krLnkTerminalContainers.TabIndex = 1
        Me.krLnkTerminalContainers.Values.Text = "View Containers at the Terminal"
        '
        'KryptonPanel19
        '
        Me.KryptonPanel19.Controls.Add(Me.lblDirContainersCleared)
        Me.KryptonPanel19.Controls.Add(Me.Label27)
        Me.KryptonPanel19.Controls.Add(Me.krLnkClearedContainers)
        Me.KryptonPanel19.Location = New System.Drawing.Point(463, 9)
        Me.KryptonPanel19.Name = "KryptonPanel19"
        Me.KryptonPanel19.Size = New System.Drawing.Size(249, 87)
        Me.KryptonPanel19.StateNormal.Color1 = System.Drawing.Color.White
        Me.KryptonPanel19.TabIndex = 12
        '
        'lblDirContainersCleared
        '
        Me.lblDirContainersCleared.AutoSize = True
        Me.lblDirContainersCleared.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirContainersCleared.ForeColor = System.Drawing.Color.Red
        Me.lblDirContainersCleared.Location = New System.Drawing.Point(206, 10)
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
        Me.Label27.Location = New System.Drawing.Point(5, 12)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(198, 14)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "Containers Cleared this Month:"
        '
        'krLnkClearedContainers
        '
        Me.krLnkClearedContainers.Location = New System.Drawing.Point(45, 55)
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
        Me.krpnlInvoices.Location = New System.Drawing.Point(730, 98)
        Me.krpnlInvoices.Name = "krpnlInvoices"
        Me.krpnlInvoices.Size = New System.Drawing.Size(249, 112)
        Me.krpnlInvoices.StateNormal.Color1 = System.Drawing.Color.White
        Me.krpnlInvoices.TabIndex = 11
        '
        'KryptonLinkLabel14
        '
        Me.KryptonLinkLabel14.Location = New System.Drawing.Point(151, 10)
        Me.KryptonLinkLabel14.Name = "KryptonLinkLabel14"
        Me.KryptonLinkLabel14.Size = New System.Drawing.Size(91, 20)
        Me.KryptonLinkLabel14.TabIndex = 3
        Me.KryptonLinkLabel14.Values.Text = "Invoice By Age"
        '
        'KryptonLinkLabel11
        '
        Me.KryptonLinkLabel11.Location = New System.Drawing.Point(12, 40)
        Me.KryptonLinkLabel11.Name = "KryptonLinkLabel11"
        Me.KryptonLinkLabel11.Size = New System.Drawing.Size(54, 20)
        Me.KryptonLinkLabel11.TabIndex = 2
        Me.KryptonLinkLabel11.Values.Text = "Debtors"
        '
        'KryptonLinkLabel2
        '
        Me.KryptonLinkLabel2.Location = New System.Drawing.Point(12, 10)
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
        Me.krpnlExpenses.Size = New System.Drawing.Size(248, 73)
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
        Me.KryptonPanel13.Location = New System.Drawing.Point(172, 220)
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
        Me.KryptonPanel11.Location = New System.Drawing.Point(172, 104)
        Me.KryptonPanel11.Name = "KryptonPanel11"
        Me.KryptonPanel11.Size = New System.Drawing.Size(272, 99)
        Me.KryptonPanel11.StateNormal.Color1 = System.Drawing.Color.White
        Me.KryptonPanel11.TabIndex = 7
        '
        'lnkDirPendingBLIDFCCVR
        '
        Me.lnkDirPendingBLIDFCCVR.Location = New System.Drawing.Point(61, 71)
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
        Me.lblDirPendingBLs.Location = New System.Drawing.Point(138, 5)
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
        Me.Label29.Location = New System.Drawing.Point(11, 9)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(121, 14)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "Total Pending BLs:"
        '
        'krLnkPendingBLs
        '
        Me.krLnkPendingBLs.Location = New System.Drawing.Point(61, 37)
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
        Me.KryptonPanel8.Controls.Add(Me.lblDirContainersReceived)
        Me.KryptonPanel8.Controls.Add(Me.Label31)
        Me.KryptonPanel8.Controls.Add(Me.lblDirBLReceivedMonth)
        Me.KryptonPanel8.Controls.Add(Me.Label26)
        Me.KryptonPanel8.Controls.Add(Me.krLnkNewBLEntries)
        Me.KryptonPanel8.Location = New System.Drawing.Point(172, 9)
        Me.KryptonPanel8.Name = "KryptonPanel8"
        Me.KryptonPanel8.PanelBackStyle = CType(74, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel8.Size = New System.Drawing.Size(274, 87)
        Me.KryptonPanel8.StateNormal.Color1 = System.Drawing.Color.White
        Me.KryptonPanel8.TabIndex = 0
        '
        'lblDirContainersReceived
        '
        Me.lblDirContainersReceived.AutoSize = True
        Me.lblDirContainersReceived.BackColor = System.Drawing.Color.Transparent
        Me.lblDirContainersReceived.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirContainersReceived.ForeColor = System.Drawing.Color.Red
        Me.lblDirContainersReceived.Location = New System.Drawing.Point(225, 31)
        Me.lblDirContainersReceived.Name = "lblDirContainersReceived"
        Me.lblDirContainersReceived.Size = New System.Drawing.Size(19, 19)
        Me.lblDirContainersReceived.TabIndex = 5
        Me.lblDirContainersReceived.Text = "0"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.MidnightBlue
        Me.Label31.Location = New System.Drawing.Point(0, 34)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(219, 16)
        Me.Label31.TabIndex = 4
        Me.Label31.Text = "Containers Received this Month:"
        '
        'lblDirBLReceivedMonth
        '
        Me.lblDirBLReceivedMonth.AutoSize = True
        Me.lblDirBLReceivedMonth.BackColor = System.Drawing.Color.Transparent
        Me.lblDirBLReceivedMonth.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirBLReceivedMonth.ForeColor = System.Drawing.Color.Red
        Me.lblDirBLReceivedMonth.Location = New System.Drawing.Point(226, 5)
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
        Me.Label26.Location = New System.Drawing.Point(49, 7)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(171, 16)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "BLs Received this Month:"
        '
        'krLnkNewBLEntries
        '
        Me.krLnkNewBLEntries.Location = New System.Drawing.Point(61, 57)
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
        Me.KryptonPanel2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalOffice2003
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
        Me.pageHeader.HeaderStyle = CType(5, ComponentFactory.Krypton.Toolkit.HeaderStyle)
        Me.pageHeader.Location = New System.Drawing.Point(152, 3)
        Me.pageHeader.Name = "pageHeader"
        Me.pageHeader.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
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
        ExplorerBarGroup1.Expanded = False
        ExplorerBarGroup1.Icon = CType(resources.GetObject("ExplorerBarGroup1.Icon"), System.Drawing.Icon)
        ExplorerBarGroup1.Key = "Group1"
        ExplorerBarGroup1.Text = "Office Activities"
        Me.ExplorerBar1.Groups.AddRange(New Janus.Windows.ExplorerBar.ExplorerBarGroup() {ExplorerBarGroup1})
        Me.ExplorerBar1.HoverItemFormatStyle.FontUnderline = CType(2, Janus.Windows.ExplorerBar.TriState)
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
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(999, 323)
        Me.Panel2.TabIndex = 2
        '
        'ToolTip2
        '
        Me.ToolTip2.AutoPopDelay = 9000
        Me.ToolTip2.InitialDelay = 500
        Me.ToolTip2.ReshowDelay = 100
        '
        'tmrreminderCheck
        '
        Me.tmrreminderCheck.Interval = 900000
        '
        'tmrBlinking
        '
        Me.tmrBlinking.Interval = 1000
        '
        'tmrAnnouncements
        '
        Me.tmrAnnouncements.Interval = 900000
        '
        'tmrMarketingEstimates
        '
        Me.tmrMarketingEstimates.Interval = 900000
        '
        'StartPage
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(999, 649)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "StartPage"
        Me.Text = "Dashboard"
        Me.ExplorerBarContainerControl3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.KryptonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage1.ResumeLayout(False)
        Me.KryptonPage1.PerformLayout()
        Me.cmuAssignments.ResumeLayout(False)
        CType(Me.krpageOutGoingPackages, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krpageOutGoingPackages.ResumeLayout(False)
        Me.krpageOutGoingPackages.PerformLayout()
        CType(Me.lvOutgoingPackages, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuOutgoingItems.ResumeLayout(False)
        CType(Me.KryptonPage3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPage3.ResumeLayout(False)
        Me.KryptonPage3.PerformLayout()
        CType(Me.krpageAnnouncements, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krpageAnnouncements.ResumeLayout(False)
        Me.krpageAnnouncements.PerformLayout()
        CType(Me.krPageHRLeave, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageHRLeave.ResumeLayout(False)
        Me.krPageHRLeave.PerformLayout()
        CType(Me.lvEmployeesResuming, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel7.ResumeLayout(False)
        Me.KryptonPanel7.PerformLayout()
        CType(Me.KryptonPanel5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel5.ResumeLayout(False)
        Me.KryptonPanel5.PerformLayout()
        CType(Me.KryptonPanel4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel4.ResumeLayout(False)
        Me.KryptonPanel4.PerformLayout()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel3.ResumeLayout(False)
        Me.KryptonPanel3.PerformLayout()
        Me.pnlClearingCommands.ResumeLayout(False)
        Me.pnlClearingCommands.PerformLayout()
        Me.cmuMemo.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.krNavNotifier, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krNavNotifier.ResumeLayout(False)
        CType(Me.krpageShipment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krpageShipment.ResumeLayout(False)
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.krPagePortProcesses, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPagePortProcesses.ResumeLayout(False)
        CType(Me.KryptonGroupBox6.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox6.Panel.ResumeLayout(False)
        Me.KryptonGroupBox6.Panel.PerformLayout()
        CType(Me.KryptonGroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox6.ResumeLayout(False)
        CType(Me.KryptonGroupBox5.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox5.Panel.ResumeLayout(False)
        Me.KryptonGroupBox5.Panel.PerformLayout()
        CType(Me.KryptonGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox5.ResumeLayout(False)
        CType(Me.KryptonGroupBox4.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox4.Panel.ResumeLayout(False)
        Me.KryptonGroupBox4.Panel.PerformLayout()
        CType(Me.KryptonGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox4.ResumeLayout(False)
        CType(Me.KryptonGroupBox3.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox3.Panel.ResumeLayout(False)
        Me.KryptonGroupBox3.Panel.PerformLayout()
        CType(Me.KryptonGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox3.ResumeLayout(False)
        CType(Me.KryptonGroupBox2.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox2.Panel.ResumeLayout(False)
        Me.KryptonGroupBox2.Panel.PerformLayout()
        CType(Me.KryptonGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox2.ResumeLayout(False)
        CType(Me.KryptonGroupBox1.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox1.Panel.ResumeLayout(False)
        Me.KryptonGroupBox1.Panel.PerformLayout()
        CType(Me.KryptonGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox1.ResumeLayout(False)
        CType(Me.krpageWarehouse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krpageWarehouse.ResumeLayout(False)
        Me.krpageWarehouse.PerformLayout()
        CType(Me.lvPackages, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuPackages.ResumeLayout(False)
        CType(Me.krPageExportSummary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageExportSummary.ResumeLayout(False)
        CType(Me.KryptonGroupBox7.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox7.Panel.ResumeLayout(False)
        Me.KryptonGroupBox7.Panel.PerformLayout()
        CType(Me.KryptonGroupBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox7.ResumeLayout(False)
        CType(Me.KryptonGroupBox8.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox8.Panel.ResumeLayout(False)
        Me.KryptonGroupBox8.Panel.PerformLayout()
        CType(Me.KryptonGroupBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox8.ResumeLayout(False)
        CType(Me.KryptonGroupBox9.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox9.Panel.ResumeLayout(False)
        Me.KryptonGroupBox9.Panel.PerformLayout()
        CType(Me.KryptonGroupBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox9.ResumeLayout(False)
        CType(Me.KryptonGroupBox10.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox10.Panel.ResumeLayout(False)
        Me.KryptonGroupBox10.Panel.PerformLayout()
        CType(Me.KryptonGroupBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox10.ResumeLayout(False)
        CType(Me.KryptonGroupBox11.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox11.Panel.ResumeLayout(False)
        Me.KryptonGroupBox11.Panel.PerformLayout()
        CType(Me.KryptonGroupBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox11.ResumeLayout(False)
        CType(Me.KryptonGroupBox12.Panel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox12.Panel.ResumeLayout(False)
        Me.KryptonGroupBox12.Panel.PerformLayout()
        CType(Me.KryptonGroupBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox12.ResumeLayout(False)
        CType(Me.krPageMD, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageMD.ResumeLayout(False)
        CType(Me.KryptonPanel6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel6.ResumeLayout(False)
        Me.KryptonPanel6.PerformLayout()
        CType(Me.KryptonPanel17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel17.ResumeLayout(False)
        Me.KryptonPanel17.PerformLayout()
        CType(Me.KryptonPanel18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel18.ResumeLayout(False)
        Me.KryptonPanel18.PerformLayout()
        CType(Me.KryptonPanel19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel19.ResumeLayout(False)
        Me.KryptonPanel19.PerformLayout()
        CType(Me.krpnlInvoices, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krpnlInvoices.ResumeLayout(False)
        Me.krpnlInvoices.PerformLayout()
        CType(Me.krpnlExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krpnlExpenses.ResumeLayout(False)
        Me.krpnlExpenses.PerformLayout()
        CType(Me.KryptonPanel13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel13.ResumeLayout(False)
        Me.KryptonPanel13.PerformLayout()
        CType(Me.KryptonPanel14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel14.ResumeLayout(False)
        Me.KryptonPanel14.PerformLayout()
        CType(Me.KryptonPanel11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel11.ResumeLayout(False)
        Me.KryptonPanel11.PerformLayout()
        CType(Me.KryptonPanel8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel8.ResumeLayout(False)
        Me.KryptonPanel8.PerformLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExplorerBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ExplorerBar1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
