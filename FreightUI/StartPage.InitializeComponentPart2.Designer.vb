Partial Class StartPage
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StartPage))
        Me.krbtnExportBLEntry.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.krbtnExportBLEntry.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.White
        Me.krbtnExportBLEntry.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.krbtnExportBLEntry.TabIndex = 25
        Me.krbtnExportBLEntry.Values.Text = "New Export BL Entry"
        Me.pnlContainerDeposit.Controls.Add(Me.lnkContainerDeposits)
        Me.pnlContainerDeposit.Controls.Add(Me.btnContainerDeposit)
        Me.pnlContainerDeposit.Location = New System.Drawing.Point(240, 185)
        Me.pnlContainerDeposit.Name = "pnlContainerDeposit"
        Me.pnlContainerDeposit.Size = New System.Drawing.Size(168, 34)
        Me.pnlContainerDeposit.TabIndex = 24
        Me.pnlContainerDeposit.Visible = False
        '
        'lnkContainerDeposits
        '
        Me.lnkContainerDeposits.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkContainerDeposits.AutoSize = True
        Me.lnkContainerDeposits.BackColor = System.Drawing.Color.Transparent
        Me.lnkContainerDeposits.Font = New System.Drawing.Font("Tahoma", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkContainerDeposits.Location = New System.Drawing.Point(126, 10)
        Me.lnkContainerDeposits.Name = "lnkContainerDeposits"
        Me.lnkContainerDeposits.Size = New System.Drawing.Size(26, 16)
        Me.lnkContainerDeposits.TabIndex = 34
        Me.lnkContainerDeposits.TabStop = True
        Me.lnkContainerDeposits.Text = "List"
        '
        'btnContainerDeposit
        '
        Me.btnContainerDeposit.Location = New System.Drawing.Point(3, 3)
        Me.btnContainerDeposit.Name = "btnContainerDeposit"
        Me.btnContainerDeposit.Size = New System.Drawing.Size(107, 31)
        Me.btnContainerDeposit.TabIndex = 24
        Me.btnContainerDeposit.Values.Text = "ContainerDeposit"
        '
        'krbtnPendingJob
        '
        Me.krbtnPendingJob.Location = New System.Drawing.Point(286, 85)
        Me.krbtnPendingJob.Name = "krbtnPendingJob"
        Me.krbtnPendingJob.Size = New System.Drawing.Size(121, 53)
        Me.krbtnPendingJob.TabIndex = 23
        Me.krbtnPendingJob.Values.Text = "Jobs Location"
        '
        'krbtnBLInfo
        '
        Me.krbtnBLInfo.Location = New System.Drawing.Point(140, 85)
        Me.krbtnBLInfo.Name = "krbtnBLInfo"
        Me.krbtnBLInfo.Size = New System.Drawing.Size(127, 53)
        Me.krbtnBLInfo.TabIndex = 22
        Me.krbtnBLInfo.Values.Text = "Look Up BL Info"
        '
        'krbtnPortActivityTracking
        '
        Me.krbtnPortActivityTracking.Location = New System.Drawing.Point(139, 7)
        Me.krbtnPortActivityTracking.Name = "krbtnPortActivityTracking"
        Me.krbtnPortActivityTracking.Size = New System.Drawing.Size(128, 72)
        Me.krbtnPortActivityTracking.StateNormal.Back.Color1 = System.Drawing.Color.Blue
        Me.krbtnPortActivityTracking.StateNormal.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.krbtnPortActivityTracking.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.White
        Me.krbtnPortActivityTracking.StateNormal.Content.ShortText.Color2 = System.Drawing.Color.White
        Me.krbtnPortActivityTracking.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.krbtnPortActivityTracking.TabIndex = 21
        Me.krbtnPortActivityTracking.Values.Text = "Port Activity Tracking"
        '
        'krbtnLeaveRequest
        '
        Me.krbtnLeaveRequest.Location = New System.Drawing.Point(4, 85)
        Me.krbtnLeaveRequest.Name = "krbtnLeaveRequest"
        Me.krbtnLeaveRequest.Size = New System.Drawing.Size(107, 53)
        Me.krbtnLeaveRequest.TabIndex = 21
        Me.krbtnLeaveRequest.Values.Text = "Leave Request"
        '
        'krbtnExpenseRequest
        '
        Me.krbtnExpenseRequest.Location = New System.Drawing.Point(286, 7)
        Me.krbtnExpenseRequest.Name = "krbtnExpenseRequest"
        Me.krbtnExpenseRequest.Size = New System.Drawing.Size(107, 66)
        Me.krbtnExpenseRequest.TabIndex = 21
        Me.krbtnExpenseRequest.Values.Text = "Expense Request"
        '
        'krbtnNewEntry
        '
        Me.krbtnNewEntry.Location = New System.Drawing.Point(4, 6)
        Me.krbtnNewEntry.Name = "krbtnNewEntry"
        Me.krbtnNewEntry.Size = New System.Drawing.Size(126, 33)
        Me.krbtnNewEntry.StateCommon.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.krbtnNewEntry.StateCommon.Back.Color2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.krbtnNewEntry.StateCommon.Content.ShortText.Color1 = System.Drawing.Color.White
        Me.krbtnNewEntry.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.krbtnNewEntry.TabIndex = 21
        Me.krbtnNewEntry.Values.Text = "New Import BL Entry"
        '
        'KryptonPanel3
        '
        Me.KryptonPanel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel3.Controls.Add(Me.lnkClientRenewals)
        Me.KryptonPanel3.Controls.Add(Me.pnlClearingCommands)
        Me.KryptonPanel3.Location = New System.Drawing.Point(2, 185)
        Me.KryptonPanel3.Name = "KryptonPanel3"
        Me.KryptonPanel3.PanelBackStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel3.Size = New System.Drawing.Size(234, 61)
        Me.KryptonPanel3.StateCommon.Color1 = System.Drawing.Color.White
        Me.KryptonPanel3.StateCommon.Color2 = System.Drawing.Color.White
        Me.KryptonPanel3.TabIndex = 17
        '
        'lnkClientRenewals
        '
        Me.lnkClientRenewals.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkClientRenewals.LabelStyle = CType(3, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.lnkClientRenewals.LinkBehavior = ComponentFactory.Krypton.Toolkit.KryptonLinkBehavior.HoverUnderline
        Me.lnkClientRenewals.Location = New System.Drawing.Point(3, 4)
        Me.lnkClientRenewals.Name = "lnkClientRenewals"
        Me.lnkClientRenewals.OverrideNotVisited.LongText.Color1 = System.Drawing.Color.Magenta
        Me.lnkClientRenewals.OverrideNotVisited.ShortText.Color1 = System.Drawing.Color.Purple
        Me.lnkClientRenewals.PaletteMode = CType(3, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.lnkClientRenewals.Size = New System.Drawing.Size(186, 19)
        Me.lnkClientRenewals.StateCommon.LongText.Color1 = System.Drawing.Color.Red
        Me.lnkClientRenewals.StateCommon.LongText.Color2 = System.Drawing.Color.Red
        Me.lnkClientRenewals.StateCommon.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkClientRenewals.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkClientRenewals.StateCommon.ShortText.Color2 = System.Drawing.Color.Red
        Me.lnkClientRenewals.StateDisabled.LongText.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lnkClientRenewals.StateDisabled.LongText.Color2 = System.Drawing.Color.Red
        Me.lnkClientRenewals.StateDisabled.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkClientRenewals.StateDisabled.ShortText.Color2 = System.Drawing.Color.Red
        Me.lnkClientRenewals.StateNormal.LongText.Color1 = System.Drawing.Color.Red
        Me.lnkClientRenewals.StateNormal.LongText.Color2 = System.Drawing.Color.Red
        Me.lnkClientRenewals.StateNormal.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkClientRenewals.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkClientRenewals.StateNormal.ShortText.Color2 = System.Drawing.Color.Red
        Me.lnkClientRenewals.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkClientRenewals.TabIndex = 21
        Me.lnkClientRenewals.Values.ExtraText = "Client Items Expiring"
        Me.lnkClientRenewals.Values.Text = "Pending"
        '
        'pnlClearingCommands
        '
        Me.pnlClearingCommands.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlClearingCommands.Controls.Add(Me.lblpending)
        Me.pnlClearingCommands.Controls.Add(Me.lnkRefresh)
        Me.pnlClearingCommands.Location = New System.Drawing.Point(1, 32)
        Me.pnlClearingCommands.Name = "pnlClearingCommands"
        Me.pnlClearingCommands.Size = New System.Drawing.Size(229, 26)
        Me.pnlClearingCommands.TabIndex = 20
        '
        'lblpending
        '
        Me.lblpending.LabelStyle = CType(3, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.lblpending.LinkBehavior = ComponentFactory.Krypton.Toolkit.KryptonLinkBehavior.HoverUnderline
        Me.lblpending.Location = New System.Drawing.Point(4, 3)
        Me.lblpending.Name = "lblpending"
        Me.lblpending.OverrideNotVisited.LongText.Color1 = System.Drawing.Color.Magenta
        Me.lblpending.OverrideNotVisited.ShortText.Color1 = System.Drawing.Color.Purple
        Me.lblpending.PaletteMode = CType(3, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.lblpending.Size = New System.Drawing.Size(117, 19)
        Me.lblpending.StateCommon.LongText.Color1 = System.Drawing.Color.Red
        Me.lblpending.StateCommon.LongText.Color2 = System.Drawing.Color.Red
        Me.lblpending.StateCommon.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpending.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblpending.StateCommon.ShortText.Color2 = System.Drawing.Color.Red
        Me.lblpending.StateDisabled.LongText.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblpending.StateDisabled.LongText.Color2 = System.Drawing.Color.Red
        Me.lblpending.StateDisabled.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblpending.StateDisabled.ShortText.Color2 = System.Drawing.Color.Red
        Me.lblpending.StateNormal.LongText.Color1 = System.Drawing.Color.Red
        Me.lblpending.StateNormal.LongText.Color2 = System.Drawing.Color.Red
        Me.lblpending.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblpending.StateNormal.ShortText.Color2 = System.Drawing.Color.Red
        Me.lblpending.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblpending.TabIndex = 16
        Me.lblpending.Values.ExtraText = "New BLs"
        Me.lblpending.Values.Text = "Pending"
        '
        'lnkRefresh
        '
        Me.lnkRefresh.ActiveLinkColor = System.Drawing.Color.Magenta
        Me.lnkRefresh.AutoSize = True
        Me.lnkRefresh.BackColor = System.Drawing.Color.Transparent
        Me.lnkRefresh.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkRefresh.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkRefresh.LinkColor = System.Drawing.Color.Black
        Me.lnkRefresh.Location = New System.Drawing.Point(175, 7)
        Me.lnkRefresh.Name = "lnkRefresh"
        Me.lnkRefresh.Size = New System.Drawing.Size(45, 13)
        Me.lnkRefresh.TabIndex = 1
        Me.lnkRefresh.TabStop = True
        Me.lnkRefresh.Text = "Refresh"
        '
        'lnkDutyDelays
        '
        Me.lnkDutyDelays.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkDutyDelays.LabelStyle = CType(3, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.lnkDutyDelays.LinkBehavior = ComponentFactory.Krypton.Toolkit.KryptonLinkBehavior.HoverUnderline
        Me.lnkDutyDelays.Location = New System.Drawing.Point(239, 228)
        Me.lnkDutyDelays.Name = "lnkDutyDelays"
        Me.lnkDutyDelays.OverrideNotVisited.LongText.Color1 = System.Drawing.Color.Black
        Me.lnkDutyDelays.OverrideNotVisited.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkDutyDelays.OverrideNotVisited.ShortText.Color2 = System.Drawing.Color.Black
        Me.lnkDutyDelays.PaletteMode = CType(3, ComponentFactory.Krypton.Toolkit.PaletteMode)
        Me.lnkDutyDelays.Size = New System.Drawing.Size(170, 19)
        Me.lnkDutyDelays.StateCommon.LongText.Color1 = System.Drawing.Color.Red
        Me.lnkDutyDelays.StateCommon.LongText.Color2 = System.Drawing.Color.Red
        Me.lnkDutyDelays.StateCommon.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDutyDelays.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkDutyDelays.StateCommon.ShortText.Color2 = System.Drawing.Color.Red
        Me.lnkDutyDelays.StateDisabled.LongText.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lnkDutyDelays.StateDisabled.LongText.Color2 = System.Drawing.Color.Red
        Me.lnkDutyDelays.StateDisabled.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkDutyDelays.StateDisabled.ShortText.Color2 = System.Drawing.Color.Red
        Me.lnkDutyDelays.StateNormal.LongText.Color1 = System.Drawing.Color.Red
        Me.lnkDutyDelays.StateNormal.LongText.Color2 = System.Drawing.Color.Red
        Me.lnkDutyDelays.StateNormal.LongText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDutyDelays.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkDutyDelays.StateNormal.ShortText.Color2 = System.Drawing.Color.Red
        Me.lnkDutyDelays.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDutyDelays.TabIndex = 20
        Me.lnkDutyDelays.Values.ExtraText = "Delayed Duty BLs"
        Me.lnkDutyDelays.Values.Text = "Delayed"
        '
        'lblNewReminder
        '
        Me.lblNewReminder.AutoSize = True
        Me.lblNewReminder.Location = New System.Drawing.Point(137, 215)
        Me.lblNewReminder.Name = "lblNewReminder"
        Me.lblNewReminder.Size = New System.Drawing.Size(13, 13)
        Me.lblNewReminder.TabIndex = 20
        Me.lblNewReminder.Text = "0"
        Me.lblNewReminder.Visible = False
        '
        'cmuAssignments
        '
        Me.cmuAssignments.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuAssignments.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmuTaskDetails, Me.tsTaskCompleted})
        Me.cmuAssignments.Name = "cmuAssignments"
        Me.cmuAssignments.Size = New System.Drawing.Size(159, 48)
        '
        'cmuTaskDetails
        '
        Me.cmuTaskDetails.Enabled = False
        Me.cmuTaskDetails.Name = "cmuTaskDetails"
        Me.cmuTaskDetails.Size = New System.Drawing.Size(158, 22)
        Me.cmuTaskDetails.Text = "Edit Details..."
        '
        'tsTaskCompleted
        '
        Me.tsTaskCompleted.Enabled = False
        Me.tsTaskCompleted.Name = "tsTaskCompleted"
        Me.tsTaskCompleted.Size = New System.Drawing.Size(158, 22)
        Me.tsTaskCompleted.Text = "Task Completed"
        '
        'cmuOutgoingItems
        '
        Me.cmuOutgoingItems.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuOutgoingItems.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmuDispatchPackage})
        Me.cmuOutgoingItems.Name = "cmuOutgoingItems"
        Me.cmuOutgoingItems.Size = New System.Drawing.Size(168, 26)
        '
        'cmuDispatchPackage
        '
        Me.cmuDispatchPackage.Name = "cmuDispatchPackage"
        Me.cmuDispatchPackage.Size = New System.Drawing.Size(167, 22)
        Me.cmuDispatchPackage.Text = "Dispatch Package"
        '
        'cmuMemo
        '
        Me.cmuMemo.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuMemo.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditMemoToolStripMenuItem})
        Me.cmuMemo.Name = "cmuMemo"
        Me.cmuMemo.Size = New System.Drawing.Size(133, 26)
        '
        'EditMemoToolStripMenuItem
        '
        Me.EditMemoToolStripMenuItem.Name = "EditMemoToolStripMenuItem"
        Me.EditMemoToolStripMenuItem.Size = New System.Drawing.Size(132, 22)
        Me.EditMemoToolStripMenuItem.Text = "Edit Memo"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.krNavNotifier)
        Me.Panel1.Controls.Add(Me.KryptonPanel2)
        Me.Panel1.Controls.Add(Me.pageHeader)
        Me.Panel1.Controls.Add(Me.picDBase)
        Me.Panel1.Controls.Add(Me.dtState)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(999, 326)
        Me.Panel1.TabIndex = 1
        '
        'krNavNotifier
        '
        Me.krNavNotifier.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.krNavNotifier.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.None
        Me.krNavNotifier.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.krNavNotifier.Location = New System.Drawing.Point(6, 35)
        Me.krNavNotifier.Name = "krNavNotifier"
        Me.krNavNotifier.NavigatorMode = CType(4, ComponentFactory.Krypton.Navigator.NavigatorMode)
        Me.krNavNotifier.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.krpageShipment, Me.krPagePortProcesses, Me.krpageAccounting, Me.krPageExportSummary, Me.krPageMD})
        Me.krNavNotifier.SelectedIndex = 0
        Me.krNavNotifier.Size = New System.Drawing.Size(990, 285)
        Me.krNavNotifier.StateCommon.RibbonGeneral.TextFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.krNavNotifier.StateCommon.Separator.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.krNavNotifier.StateCommon.Tab.Back.Color1 = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.krNavNotifier.StateCommon.Tab.Back.Color2 = System.Drawing.Color.Magenta
        Me.krNavNotifier.StateCommon.Tab.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.krNavNotifier.TabIndex = 17
        Me.krNavNotifier.Text = "KryptonNavigator1"
        '
        'krpageShipment
        '
        Me.krpageShipment.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krpageShipment.Controls.Add(Me.KryptonPanel1)
        Me.krpageShipment.Flags = 65534
        Me.krpageShipment.LastVisibleSet = True
        Me.krpageShipment.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krpageShipment.Name = "krpageShipment"
        Me.krpageShipment.Size = New System.Drawing.Size(988, 256)
        Me.krpageShipment.Text = "EXPECTED SHIPMENT"
        Me.krpageShipment.ToolTipTitle = "Page ToolTip"
        Me.krpageShipment.UniqueName = "1A5D47A4B71A486F18B6FEDB7E8DC066"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lblServerError)
        Me.KryptonPanel1.Controls.Add(Me.lnkCurrentUpdates)
        Me.KryptonPanel1.Controls.Add(Me.btnPortActivities)
        Me.KryptonPanel1.Controls.Add(Me.Label21)
        Me.KryptonPanel1.Controls.Add(Me.lblDatabase)
        Me.KryptonPanel1.Controls.Add(Me.TextBox6)
        Me.KryptonPanel1.Controls.Add(Me.lvConsolidations)
        Me.KryptonPanel1.Controls.Add(Me.Label22)
        Me.KryptonPanel1.Controls.Add(Me.Label12)
        Me.KryptonPanel1.Controls.Add(Me.Label20)
        Me.KryptonPanel1.Controls.Add(Me.TextBox5)
        Me.KryptonPanel1.Controls.Add(Me.lblNo)
        Me.KryptonPanel1.Controls.Add(Me.btnExpected)
        Me.KryptonPanel1.Controls.Add(Me.btnTrackOnline)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Controls.Add(Me.btnDischarge)
        Me.KryptonPanel1.Controls.Add(Me.btnTransferred)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(988, 256)
        Me.KryptonPanel1.TabIndex = 8
        '
        'lblServerError
        '
        Me.lblServerError.AutoSize = True
        Me.lblServerError.Font = New System.Drawing.Font("Tahoma", 12.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblServerError.ForeColor = System.Drawing.Color.Red
        Me.lblServerError.Location = New System.Drawing.Point(6, 229)
        Me.lblServerError.Name = "lblServerError"
        Me.lblServerError.Size = New System.Drawing.Size(15, 21)
        Me.lblServerError.TabIndex = 25
        Me.lblServerError.Text = "."
        '
        'lnkCurrentUpdates
        '
        Me.lnkCurrentUpdates.AutoSize = True
        Me.lnkCurrentUpdates.BackColor = System.Drawing.Color.Transparent
        Me.lnkCurrentUpdates.LinkColor = System.Drawing.Color.Red
        Me.lnkCurrentUpdates.Location = New System.Drawing.Point(16, 205)
        Me.lnkCurrentUpdates.Name = "lnkCurrentUpdates"
        Me.lnkCurrentUpdates.Size = New System.Drawing.Size(87, 13)
        Me.lnkCurrentUpdates.TabIndex = 24
        Me.lnkCurrentUpdates.TabStop = True
        Me.lnkCurrentUpdates.Text = "Current Updates"
        '
        'btnPortActivities
        '
        Me.btnPortActivities.Location = New System.Drawing.Point(5, 163)
        Me.btnPortActivities.Name = "btnPortActivities"
        Me.btnPortActivities.Size = New System.Drawing.Size(131, 37)
        Me.btnPortActivities.StateNormal.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPortActivities.TabIndex = 23
        Me.btnPortActivities.Values.Text = "PORT ACTIVITIES"
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(36, 144)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 13)
        Me.Label21.TabIndex = 22
        Me.Label21.Text = "ETA Due / Overdue"
        '
        'lblDatabase
        '
        Me.lblDatabase.AutoSize = True
        Me.lblDatabase.BackColor = System.Drawing.Color.Transparent
        Me.lblDatabase.Location = New System.Drawing.Point(124, 132)
        Me.lblDatabase.Name = "lblDatabase"
        Me.lblDatabase.Size = New System.Drawing.Size(11, 13)
        Me.lblDatabase.TabIndex = 17
        Me.lblDatabase.Text = "."
        Me.lblDatabase.Visible = False
        '
        'TextBox6
        '
        Me.TextBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox6.BackColor = System.Drawing.Color.Red
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Location = New System.Drawing.Point(14, 144)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(18, 14)
        Me.TextBox6.TabIndex = 21
        '
        'lvConsolidations
        '
        Me.lvConsolidations.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvConsolidations.BackColor = System.Drawing.Color.White
        Me.lvConsolidations.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvConsolidations.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader4, Me.ColumnHeader7, Me.ColumnHeader19, Me.ColumnHeader11})
        Me.lvConsolidations.ContextMenuStrip = Me.ContextMenuStrip2
        Me.lvConsolidations.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvConsolidations.ForeColor = System.Drawing.Color.Black
        Me.lvConsolidations.FullRowSelect = True
        Me.lvConsolidations.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lvConsolidations.HideSelection = False
        Me.lvConsolidations.Location = New System.Drawing.Point(142, 28)
        Me.lvConsolidations.MultiSelect = False
        Me.lvConsolidations.Name = "lvConsolidations"
        Me.lvConsolidations.Size = New System.Drawing.Size(829, 227)
        Me.lvConsolidations.SmallImageList = Me.imgTitle
        Me.lvConsolidations.TabIndex = 1
        Me.lvConsolidations.UseCompatibleStateImageBehavior = False
        Me.lvConsolidations.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Bill of Lading"
        Me.ColumnHeader1.Width = 107
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Vessel"
        Me.ColumnHeader2.Width = 170
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Voyage"
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Container No"
        Me.ColumnHeader5.Width = 110
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "E.T.A / E.T.D"
        Me.ColumnHeader6.Width = 110
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Job"
        Me.ColumnHeader4.Width = 145
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Vessel Status"
        Me.ColumnHeader7.Width = 94
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "Direction"
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Tracking Status"
        Me.ColumnHeader11.Width = 120
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EditInResourceCentreToolStripMenuItem, Me.cmnuDischarge, Me.tsmnuMasterDoc, Me.TrackToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(202, 92)
        '
        'EditInResourceCentreToolStripMenuItem
        '
        Me.EditInResourceCentreToolStripMenuItem.Name = "EditInResourceCentreToolStripMenuItem"
        Me.EditInResourceCentreToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.EditInResourceCentreToolStripMenuItem.Text = "View in Resource Centre"
        '
        'cmnuDischarge
        '
        Me.cmnuDischarge.Name = "cmnuDischarge"
        Me.cmnuDischarge.Size = New System.Drawing.Size(201, 22)
        Me.cmnuDischarge.Text = "Discharge / Load"
        '
        'tsmnuMasterDoc
        '
        Me.tsmnuMasterDoc.Name = "tsmnuMasterDoc"
        Me.tsmnuMasterDoc.Size = New System.Drawing.Size(201, 22)
        Me.tsmnuMasterDoc.Text = "Master Document"
        '
        'TrackToolStripMenuItem
        '
        Me.TrackToolStripMenuItem.Name = "TrackToolStripMenuItem"
        Me.TrackToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.TrackToolStripMenuItem.Text = "Track"
        '
        'imgTitle
        '
        Me.imgTitle.ImageStream = CType(resources.GetObject("imgTitle.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgTitle.TransparentColor = System.Drawing.Color.Transparent
        Me.imgTitle.Images.SetKeyName(0, "127.ico")
        Me.imgTitle.Images.SetKeyName(1, "OpenFolder.png")
        Me.imgTitle.Images.SetKeyName(2, "contactper.png")
        Me.imgTitle.Images.SetKeyName(3, "129.png")
        Me.imgTitle.Images.SetKeyName(4, "1346350094_destroyer.png")
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.ForeColor = System.Drawing.Color.Purple
        Me.Label22.Location = New System.Drawing.Point(761, 3)
        Me.Label22.Name = "Label22"
        Me.Label22.Padding = New System.Windows.Forms.Padding(5)
        Me.Label22.Size = New System.Drawing.Size(210, 23)
        Me.Label22.TabIndex = 13
        Me.Label22.Text = "Click on shipment to see consignees."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.ForeColor = System.Drawing.Color.Purple
        Me.Label12.Location = New System.Drawing.Point(529, 3)
        Me.Label12.Name = "Label12"
        Me.Label12.Padding = New System.Windows.Forms.Padding(5)
        Me.Label12.Size = New System.Drawing.Size(210, 23)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Shipment displayed in RED's ETA is due. "
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(36, 124)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(80, 13)
        Me.Label20.TabIndex = 20
        Me.Label20.Text = "ETA <= 7 days"
        '
        'TextBox5
        '
        Me.TextBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox5.BackColor = System.Drawing.Color.DarkBlue
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Location = New System.Drawing.Point(14, 124)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(18, 14)
        Me.TextBox5.TabIndex = 19
        '
        'lblNo
        '
        Me.lblNo.Location = New System.Drawing.Point(339, 3)
        Me.lblNo.Name = "lblNo"
        Me.lblNo.Size = New System.Drawing.Size(86, 20)
        Me.lblNo.TabIndex = 0
        Me.lblNo.Values.Text = "None entered"
        '
        'btnExpected
        '
        Me.btnExpected.Location = New System.Drawing.Point(18, 5)
        Me.btnExpected.Name = "btnExpected"
        Me.btnExpected.Size = New System.Drawing.Size(109, 25)
        Me.btnExpected.TabIndex = 16
        Me.btnExpected.Values.Text = "Check Expected"
        '
        'btnTrackOnline
        '
        Me.btnTrackOnline.Enabled = False
        Me.btnTrackOnline.Location = New System.Drawing.Point(2, 28)
        Me.btnTrackOnline.Name = "btnTrackOnline"
        Me.btnTrackOnline.Size = New System.Drawing.Size(14, 16)
        Me.btnTrackOnline.TabIndex = 15
        Me.btnTrackOnline.Text = "Track Online"
        Me.btnTrackOnline.UseVisualStyleBackColor = True
        Me.btnTrackOnline.Visible = False
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(136, 5)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(192, 17)
        Me.KryptonLabel1.StateCommon.ShortText.Color1 = System.Drawing.Color.MidnightBlue
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 0
        Me.KryptonLabel1.Values.Text = "Number of expected shipment:"
        '
        'btnDischarge
        '
        Me.btnDischarge.Enabled = False
        Me.btnDischarge.Location = New System.Drawing.Point(12, 34)
        Me.btnDischarge.Name = "btnDischarge"
        Me.btnDischarge.Size = New System.Drawing.Size(115, 40)
        Me.btnDischarge.TabIndex = 10
        Me.btnDischarge.Text = "Discharged / Loaded"
        Me.btnDischarge.UseVisualStyleBackColor = True
        '
        'btnTransferred
        '
        Me.btnTransferred.Enabled = False
        Me.btnTransferred.Location = New System.Drawing.Point(12, 79)
        Me.btnTransferred.Name = "btnTransferred"
        Me.btnTransferred.Size = New System.Drawing.Size(115, 41)
        Me.btnTransferred.TabIndex = 10
        Me.btnTransferred.Text = "Transferred to Terminal"
        Me.btnTransferred.UseVisualStyleBackColor = True
        '
        'krPagePortProcesses
        '
        Me.krPagePortProcesses.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPagePortProcesses.Controls.Add(Me.lnkRefreshImportTrack)
        Me.krPagePortProcesses.Controls.Add(Me.KryptonGroupBox6)
        Me.krPagePortProcesses.Controls.Add(Me.KryptonGroupBox5)
        Me.krPagePortProcesses.Controls.Add(Me.KryptonGroupBox4)
        Me.krPagePortProcesses.Controls.Add(Me.KryptonGroupBox3)
        Me.krPagePortProcesses.Controls.Add(Me.KryptonGroupBox2)
        Me.krPagePortProcesses.Controls.Add(Me.KryptonGroupBox1)
        Me.krPagePortProcesses.Flags = 65534
        Me.krPagePortProcesses.LastVisibleSet = True
        Me.krPagePortProcesses.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPagePortProcesses.Name = "krPagePortProcesses"
        Me.krPagePortProcesses.Size = New System.Drawing.Size(988, 256)
        Me.krPagePortProcesses.Text = "PORT PROCESSES"
        Me.krPagePortProcesses.ToolTipTitle = "Page ToolTip"
        Me.krPagePortProcesses.UniqueName = "5A83D1B9FCF64057F5BEED2470D82061"
        '
        'lnkRefreshImportTrack
        '
        Me.lnkRefreshImportTrack.AutoSize = True
        Me.lnkRefreshImportTrack.Location = New System.Drawing.Point(16, 229)
        Me.lnkRefreshImportTrack.Name = "lnkRefreshImportTrack"
        Me.lnkRefreshImportTrack.Size = New System.Drawing.Size(45, 13)
        Me.lnkRefreshImportTrack.TabIndex = 8
        Me.lnkRefreshImportTrack.TabStop = True
        Me.lnkRefreshImportTrack.Text = "Refresh"
        '
        'KryptonGroupBox6
        '
        Me.KryptonGroupBox6.GroupBackStyle = CType(24, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroupBox6.GroupBorderStyle = CType(33, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroupBox6.Location = New System.Drawing.Point(473, 119)
        Me.KryptonGroupBox6.Name = "KryptonGroupBox6"
        Me.KryptonGroupBox6.PaletteMode = CType(8, ComponentFactory.Krypton.Toolkit.PaletteMode)
        '
        'KryptonGroupBox6.Panel
        '
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.lnkRefreshPortProcess)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.lblNewMonthDeliveries)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.KryptonLabel10)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.KryptonLabel25)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.KryptonLabel26)
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.lblNewDelivery)
        Me.KryptonGroupBox6.Size = New System.Drawing.Size(507, 94)
        Me.KryptonGroupBox6.TabIndex = 7
        Me.KryptonGroupBox6.Values.Heading = ""
        Me.KryptonGroupBox6.Values.ImageTransparentColor = System.Drawing.Color.Black
        '
        'lnkRefreshPortProcess
        '
        Me.lnkRefreshPortProcess.Location = New System.Drawing.Point(445, 60)
        Me.lnkRefreshPortProcess.Name = "lnkRefreshPortProcess"
        Me.lnkRefreshPortProcess.OverrideNotVisited.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkRefreshPortProcess.Size = New System.Drawing.Size(51, 20)
        Me.lnkRefreshPortProcess.StateCommon.ShortText.Color1 = System.Drawing.Color.White
        Me.lnkRefreshPortProcess.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lnkRefreshPortProcess.TabIndex = 6
        Me.lnkRefreshPortProcess.Values.Text = "Refresh"
        '
        'lblNewMonthDeliveries
        '
        Me.lblNewMonthDeliveries.Location = New System.Drawing.Point(167, 68)
        Me.lblNewMonthDeliveries.Name = "lblNewMonthDeliveries"
        Me.lblNewMonthDeliveries.Size = New System.Drawing.Size(17, 17)
        Me.lblNewMonthDeliveries.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewMonthDeliveries.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lblNewMonthDeliveries.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewMonthDeliveries.TabIndex = 5
        Me.lblNewMonthDeliveries.Values.Text = "0"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(3, 68)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(158, 17)
        Me.KryptonLabel10.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonLabel10.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel10.TabIndex = 4
        Me.KryptonLabel10.Values.Text = "DELIVERIES THIS MONTH"
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.Location = New System.Drawing.Point(371, 1)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(128, 17)
        Me.KryptonLabel25.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel25.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel25.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel25.TabIndex = 3
        Me.KryptonLabel25.Values.Text = "IMPORT (TERMINAL)"
        '
        'KryptonLabel26
        '
        Me.KryptonLabel26.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel26.Location = New System.Drawing.Point(7, 39)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.Size = New System.Drawing.Size(304, 20)
        Me.KryptonLabel26.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonLabel26.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.KryptonLabel26.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel26.TabIndex = 1
        Me.KryptonLabel26.Values.Text = "Terminal Rel. / Preventive / Gated Out"
        '
        'lblNewDelivery
        '
        Me.lblNewDelivery.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblNewDelivery.Location = New System.Drawing.Point(7, 4)
        Me.lblNewDelivery.Name = "lblNewDelivery"
        Me.lblNewDelivery.Size = New System.Drawing.Size(60, 31)
        Me.lblNewDelivery.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lblNewDelivery.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.lblNewDelivery.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewDelivery.TabIndex = 1
        Me.lblNewDelivery.Values.Text = "000"
        '
        'KryptonGroupBox5
        '
        Me.KryptonGroupBox5.GroupBackStyle = CType(24, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroupBox5.GroupBorderStyle = CType(33, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroupBox5.Location = New System.Drawing.Point(12, 119)
        Me.KryptonGroupBox5.Name = "KryptonGroupBox5"
        Me.KryptonGroupBox5.PaletteMode = CType(8, ComponentFactory.Krypton.Toolkit.PaletteMode)
        '
        'KryptonGroupBox5.Panel
        '
        Me.KryptonGroupBox5.Panel.Controls.Add(Me.KryptonLabel22)
        Me.KryptonGroupBox5.Panel.Controls.Add(Me.KryptonLabel23)
        Me.KryptonGroupBox5.Panel.Controls.Add(Me.lblNewExam)
        Me.KryptonGroupBox5.Size = New System.Drawing.Size(450, 94)
        Me.KryptonGroupBox5.TabIndex = 6
        Me.KryptonGroupBox5.Values.Heading = ""
        Me.KryptonGroupBox5.Values.ImageTransparentColor = System.Drawing.Color.Black
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Location = New System.Drawing.Point(315, 3)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(128, 17)
        Me.KryptonLabel22.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel22.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel22.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel22.TabIndex = 2
        Me.KryptonLabel22.Values.Text = "IMPORT (TERMINAL)"
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel23.Location = New System.Drawing.Point(5, 40)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(288, 20)
        Me.KryptonLabel23.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonLabel23.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.KryptonLabel23.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel23.TabIndex = 1
        Me.KryptonLabel23.Values.Text = "Shipping Line Release / Examination"
        '
        'lblNewExam
        '
        Me.lblNewExam.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblNewExam.Location = New System.Drawing.Point(4, 1)
        Me.lblNewExam.Name = "lblNewExam"
        Me.lblNewExam.Size = New System.Drawing.Size(121, 31)
        Me.lblNewExam.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lblNewExam.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.lblNewExam.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewExam.TabIndex = 1
        Me.lblNewExam.Values.Text = "0000000"
        '
        'KryptonGroupBox4
        '
        Me.KryptonGroupBox4.GroupBackStyle = CType(24, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroupBox4.GroupBorderStyle = CType(33, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroupBox4.Location = New System.Drawing.Point(706, 12)
        Me.KryptonGroupBox4.Name = "KryptonGroupBox4"
        Me.KryptonGroupBox4.PaletteMode = CType(8, ComponentFactory.Krypton.Toolkit.PaletteMode)
        '
        'KryptonGroupBox4.Panel
        '
        Me.KryptonGroupBox4.Panel.Controls.Add(Me.KryptonLabel21)
        Me.KryptonGroupBox4.Panel.Controls.Add(Me.KryptonLabel16)
        Me.KryptonGroupBox4.Panel.Controls.Add(Me.lblNewCompliance)
        Me.KryptonGroupBox4.Size = New System.Drawing.Size(277, 94)
        Me.KryptonGroupBox4.TabIndex = 5
        Me.KryptonGroupBox4.Values.Heading = ""
        Me.KryptonGroupBox4.Values.ImageTransparentColor = System.Drawing.Color.Black
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.Location = New System.Drawing.Point(212, 3)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(54, 16)
        Me.KryptonLabel21.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel21.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel21.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel21.TabIndex = 4
        Me.KryptonLabel21.Values.Text = "IMPORT"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel16.Location = New System.Drawing.Point(0, 40)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(283, 20)
        Me.KryptonLabel16.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonLabel16.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.KryptonLabel16.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.TabIndex = 1
        Me.KryptonLabel16.Values.Text = "DOC. VERIFICATION / COMPLIANCE"
        '
        'lblNewCompliance
        '
        Me.lblNewCompliance.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblNewCompliance.Location = New System.Drawing.Point(3, 3)
        Me.lblNewCompliance.Name = "lblNewCompliance"
        Me.lblNewCompliance.Size = New System.Drawing.Size(121, 31)
        Me.lblNewCompliance.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lblNewCompliance.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.lblNewCompliance.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewCompliance.TabIndex = 1
        Me.lblNewCompliance.Values.Text = "0000000"
        '
        'KryptonGroupBox3
        '
        Me.KryptonGroupBox3.GroupBackStyle = CType(24, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroupBox3.GroupBorderStyle = CType(33, ComponentFactory.Krypton.Toolkit.PaletteBorderStyle)
        Me.KryptonGroupBox3.Location = New System.Drawing.Point(473, 12)
        Me.KryptonGroupBox3.Name = "KryptonGroupBox3"
        Me.KryptonGroupBox3.PaletteMode = CType(8, ComponentFactory.Krypton.Toolkit.PaletteMode)
        '
        'KryptonGroupBox3.Panel
        '
        Me.KryptonGroupBox3.Panel.Controls.Add(Me.KryptonLabel20)
        Me.KryptonGroupBox3.Panel.Controls.Add(Me.KryptonLabel14)
        Me.KryptonGroupBox3.Panel.Controls.Add(Me.lblNewBOEDuty)
        Me.KryptonGroupBox3.Size = New System.Drawing.Size(217, 94)
        Me.KryptonGroupBox3.TabIndex = 4
        Me.KryptonGroupBox3.Values.Heading = ""
        Me.KryptonGroupBox3.Values.ImageTransparentColor = System.Drawing.Color.Black
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.Location = New System.Drawing.Point(156, 3)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(54, 16)
        Me.KryptonLabel20.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel20.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel20.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel20.TabIndex = 3
        Me.KryptonLabel20.Values.Text = "IMPORT"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.KryptonLabel14.Location = New System.Drawing.Point(3, 46)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(153, 20)
        Me.KryptonLabel14.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.KryptonLabel14.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.KryptonLabel14.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel14.TabIndex = 1
        Me.KryptonLabel14.Values.Text = "Bill of Entry / Duty"
        '
        'lblNewBOEDuty
        '
        Me.lblNewBOEDuty.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalPanel
        Me.lblNewBOEDuty.Location = New System.Drawing.Point(3, 3)
        Me.lblNewBOEDuty.Name = "lblNewBOEDuty"
        Me.lblNewBOEDuty.Size = New System.Drawing.Size(121, 31)
        Me.lblNewBOEDuty.StateNormal.ShortText.Color1 = System.Drawing.Color.White
        Me.lblNewBOEDuty.StateNormal.ShortText.Color2 = System.Drawing.Color.White
        Me.lblNewBOEDuty.StateNormal.ShortText.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewBOEDuty.TabIndex = 1
        Me.lblNewBOEDuty.Values.Text = "0000000"
    End Sub

End Class
