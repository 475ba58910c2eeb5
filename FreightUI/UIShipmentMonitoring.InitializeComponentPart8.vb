Imports System.ComponentModel
Imports System
Imports System.Data.SqlClient
Imports System.Collections.Generic
Imports System.Windows.Forms
Imports System.Drawing
Imports BrightIdeasSoftware
Imports ComponentFactory.Krypton.Toolkit
Partial Public Class UIShipmentMonitoring
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIShipmentMonitoring))
        Me.lblRelExamSaveInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblRelExamSaveInfo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRelExamSaveInfo.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblRelExamSaveInfo.Location = New System.Drawing.Point(921, 176)
        Me.lblRelExamSaveInfo.Name = "lblRelExamSaveInfo"
        Me.lblRelExamSaveInfo.Size = New System.Drawing.Size(175, 34)
        Me.lblRelExamSaveInfo.TabIndex = 96
        '
        'lvRel
        '
        Me.lvRel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvRel.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader19, Me.ColumnHeader20})
        Me.lvRel.FullRowSelect = True
        Me.lvRel.HideSelection = False
        Me.lvRel.Location = New System.Drawing.Point(929, 32)
        Me.lvRel.Name = "lvRel"
        Me.lvRel.Size = New System.Drawing.Size(167, 42)
        Me.lvRel.TabIndex = 14
        Me.lvRel.UseCompatibleStateImageBehavior = False
        Me.lvRel.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader19
        '
        Me.ColumnHeader19.Text = "Shippingline Date"
        Me.ColumnHeader19.Width = 111
        '
        'ColumnHeader20
        '
        Me.ColumnHeader20.Text = "Terminal Date"
        Me.ColumnHeader20.Width = 140
        '
        'krPageDelivery
        '
        Me.krPageDelivery.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageDelivery.Controls.Add(Me.lvDeliveryPending)
        Me.krPageDelivery.Controls.Add(Me.KryptonPanel5)
        Me.krPageDelivery.Flags = 65534
        Me.krPageDelivery.LastVisibleSet = True
        Me.krPageDelivery.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageDelivery.Name = "krPageDelivery"
        Me.krPageDelivery.Size = New System.Drawing.Size(1109, 445)
        Me.krPageDelivery.Text = "Delivery Details"
        Me.krPageDelivery.ToolTipTitle = "Page ToolTip"
        Me.krPageDelivery.UniqueName = "B1FE9702525B49A228BED2C1453CAC5E"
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
        Me.lvDeliveryPending.ContextMenuStrip = Me.cmuDelivery
        Me.lvDeliveryPending.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvDeliveryPending.FullRowSelect = True
        Me.lvDeliveryPending.GridLines = True
        Me.lvDeliveryPending.HideSelection = False
        Me.lvDeliveryPending.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvDeliveryPending.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvDeliveryPending.Location = New System.Drawing.Point(6, 4)
        Me.lvDeliveryPending.Name = "lvDeliveryPending"
        Me.lvDeliveryPending.ShowGroups = False
        Me.lvDeliveryPending.Size = New System.Drawing.Size(1104, 149)
        Me.lvDeliveryPending.TabIndex = 133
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
        'cmuDelivery
        '
        Me.cmuDelivery.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuDelivery.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmusDeliveryExamination, Me.ToolStripMenuItem26})
        Me.cmuDelivery.Name = "cmuCCVR"
        Me.cmuDelivery.Size = New System.Drawing.Size(163, 48)
        '
        'cmusDeliveryExamination
        '
        Me.cmusDeliveryExamination.Name = "cmusDeliveryExamination"
        Me.cmusDeliveryExamination.Size = New System.Drawing.Size(162, 22)
        Me.cmusDeliveryExamination.Text = "Examination"
        Me.cmusDeliveryExamination.Visible = False
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(162, 22)
        Me.ToolStripMenuItem26.Text = "Ready For Billing"
        '
        'KryptonPanel5
        '
        Me.KryptonPanel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel5.Controls.Add(Me.Label73)
        Me.KryptonPanel5.Controls.Add(Me.chkbxDeliveryCheckboxes)
        Me.KryptonPanel5.Controls.Add(Me.Label47)
        Me.KryptonPanel5.Controls.Add(Me.Label46)
        Me.KryptonPanel5.Controls.Add(Me.Panel4)
        Me.KryptonPanel5.Controls.Add(Me.lvRelease1)
        Me.KryptonPanel5.Controls.Add(Me.lblReleaseSaveResults)
        Me.KryptonPanel5.Controls.Add(Me.pnlReleaseMain)
        Me.KryptonPanel5.Location = New System.Drawing.Point(5, 159)
        Me.KryptonPanel5.Name = "KryptonPanel5"
        Me.KryptonPanel5.Size = New System.Drawing.Size(1100, 285)
        Me.KryptonPanel5.TabIndex = 0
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
        'chkbxDeliveryCheckboxes
        '
        Me.chkbxDeliveryCheckboxes.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxDeliveryCheckboxes.Location = New System.Drawing.Point(726, 54)
        Me.chkbxDeliveryCheckboxes.Name = "chkbxDeliveryCheckboxes"
        Me.chkbxDeliveryCheckboxes.Size = New System.Drawing.Size(110, 20)
        Me.chkbxDeliveryCheckboxes.TabIndex = 204
        Me.chkbxDeliveryCheckboxes.Text = "List Checkboxes"
        Me.chkbxDeliveryCheckboxes.Values.Text = "List Checkboxes"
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
        Me.pnlReleaseMain.Controls.Add(Me.Panel11)
        Me.pnlReleaseMain.Controls.Add(Me.txtGateOutRemarks)
        Me.pnlReleaseMain.Controls.Add(Me.dtpDeliveryDateUpdated)
        Me.pnlReleaseMain.Controls.Add(Me.dtpGateOut)
        Me.pnlReleaseMain.Controls.Add(Me.chkbxGatedOut)
        Me.pnlReleaseMain.Controls.Add(Me.Label41)
        Me.pnlReleaseMain.Controls.Add(Me.txtReleasePreventiveRemarks)
        Me.pnlReleaseMain.Controls.Add(Me.KryptonLabel38)
        Me.pnlReleaseMain.Controls.Add(Me.lnkDeliveryDemurrageInfo)
        Me.pnlReleaseMain.Controls.Add(Me.Label27)
        Me.pnlReleaseMain.Controls.Add(Me.lnkWarehousePackages)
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
        Me.txtDemurrageDeliveryPaidByCompany.Masked = Global.MaskedTextBox.Mask.Decimal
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
        Me.txtDemurrageDeliveryPaidByConsignee.Masked = Global.MaskedTextBox.Mask.Decimal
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
        Me.txtDemmurageDeliveryCharges.Masked = Global.MaskedTextBox.Mask.Decimal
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
        Me.chkbxGatedOut.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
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
        'lnkDeliveryDemurrageInfo
        '
        Me.lnkDeliveryDemurrageInfo.AutoSize = True
        Me.lnkDeliveryDemurrageInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDeliveryDemurrageInfo.LinkColor = System.Drawing.Color.Blue
        Me.lnkDeliveryDemurrageInfo.Location = New System.Drawing.Point(603, 2)
        Me.lnkDeliveryDemurrageInfo.Name = "lnkDeliveryDemurrageInfo"
        Me.lnkDeliveryDemurrageInfo.Size = New System.Drawing.Size(113, 16)
        Me.lnkDeliveryDemurrageInfo.TabIndex = 208
        Me.lnkDeliveryDemurrageInfo.TabStop = True
        Me.lnkDeliveryDemurrageInfo.Text = "Demurrage Info"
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
        'lnkWarehousePackages
        '
        Me.lnkWarehousePackages.Location = New System.Drawing.Point(447, 2)
        Me.lnkWarehousePackages.Name = "lnkWarehousePackages"
        Me.lnkWarehousePackages.Size = New System.Drawing.Size(150, 20)
        Me.lnkWarehousePackages.TabIndex = 111
        Me.lnkWarehousePackages.Values.Text = "Packages and Warehouse"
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
        Me.chkbxReleasePreventive.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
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
        Me.KryptonGroupBox6.Panel.Controls.Add(Me.lnkWaybill)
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
        'lnkWaybill
        '
        Me.lnkWaybill.AutoSize = True
        Me.lnkWaybill.BackColor = System.Drawing.Color.Transparent
        Me.lnkWaybill.Location = New System.Drawing.Point(419, 57)
        Me.lnkWaybill.Name = "lnkWaybill"
        Me.lnkWaybill.Size = New System.Drawing.Size(41, 13)
        Me.lnkWaybill.TabIndex = 205
        Me.lnkWaybill.TabStop = True
        Me.lnkWaybill.Text = "Waybill"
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
        Me.cboDeliveryEmployee.Location = New System.Drawing.Point(508, 92)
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
        Me.chkbxDeliveryBilled.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxDeliveryBilled.Location = New System.Drawing.Point(649, 57)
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
        Me.KryptonLabel46.Location = New System.Drawing.Point(508, 75)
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
        'chkbxWarehouse
        '
        Me.chkbxWarehouse.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxWarehouse.Location = New System.Drawing.Point(389, 5)
        Me.chkbxWarehouse.Name = "chkbxWarehouse"
        Me.chkbxWarehouse.Size = New System.Drawing.Size(85, 20)
        Me.chkbxWarehouse.TabIndex = 110
        Me.chkbxWarehouse.Text = "Warehouse"
        Me.chkbxWarehouse.Values.Text = "Warehouse"
        '
        'chkbxCompanyDelivery
        '
        Me.chkbxCompanyDelivery.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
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
        Me.txtDeliveryRemarks.Size = New System.Drawing.Size(353, 35)
        Me.txtDeliveryRemarks.TabIndex = 105
        '
        'txtDeliveryWaybillNo
        '
        Me.txtDeliveryWaybillNo.Location = New System.Drawing.Point(331, 52)
        Me.txtDeliveryWaybillNo.Name = "txtDeliveryWaybillNo"
        Me.txtDeliveryWaybillNo.Size = New System.Drawing.Size(23, 23)
        Me.txtDeliveryWaybillNo.TabIndex = 105
        Me.txtDeliveryWaybillNo.Visible = False
        '
        'txtDeliveryReceivedBy
        '
        Me.txtDeliveryReceivedBy.Location = New System.Drawing.Point(85, 52)
        Me.txtDeliveryReceivedBy.Name = "txtDeliveryReceivedBy"
        Me.txtDeliveryReceivedBy.Size = New System.Drawing.Size(165, 23)
        Me.txtDeliveryReceivedBy.TabIndex = 105
        '
        'KryptonLabel36
        '
        Me.KryptonLabel36.Location = New System.Drawing.Point(253, 50)
        Me.KryptonLabel36.Name = "KryptonLabel36"
        Me.KryptonLabel36.Size = New System.Drawing.Size(73, 20)
        Me.KryptonLabel36.TabIndex = 104
        Me.KryptonLabel36.Values.Text = "Waybill No:"
        Me.KryptonLabel36.Visible = False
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
        Me.chkbxDeliveryReadyForBilling.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxDeliveryReadyForBilling.Location = New System.Drawing.Point(484, 5)
        Me.chkbxDeliveryReadyForBilling.Name = "chkbxDeliveryReadyForBilling"
        Me.chkbxDeliveryReadyForBilling.Size = New System.Drawing.Size(112, 20)
        Me.chkbxDeliveryReadyForBilling.TabIndex = 103
        Me.chkbxDeliveryReadyForBilling.Text = "Ready for Billing"
        Me.chkbxDeliveryReadyForBilling.Values.Text = "Ready for Billing"
        '
        'KryptonLabel33
        '
        Me.KryptonLabel33.Location = New System.Drawing.Point(4, 53)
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
        'btnSelectBL
        '
        Me.btnSelectBL.Location = New System.Drawing.Point(205, 0)
        Me.btnSelectBL.Name = "btnSelectBL"
        Me.btnSelectBL.Size = New System.Drawing.Size(83, 26)
        Me.btnSelectBL.TabIndex = 103
        Me.btnSelectBL.Values.Text = "Select BL"
        '
        'OlvColumn27
        '
        Me.OlvColumn27.AspectName = "client.phone"
        Me.OlvColumn27.IsEditable = False
        Me.OlvColumn27.Text = "Contact No."
        Me.OlvColumn27.Width = 83
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'txtBL
        '
        Me.txtBL.Location = New System.Drawing.Point(84, 3)
        Me.txtBL.Name = "txtBL"
        Me.txtBL.Size = New System.Drawing.Size(119, 23)
        Me.txtBL.TabIndex = 101
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.Location = New System.Drawing.Point(4, 3)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(74, 18)
        Me.KryptonLabel40.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel40.TabIndex = 100
        Me.KryptonLabel40.Values.Text = "Search BL:"
        '
        'btnCritical
        '
        Me.btnCritical.Location = New System.Drawing.Point(887, 1)
        Me.btnCritical.Name = "btnCritical"
        Me.btnCritical.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleOrange
        Me.btnCritical.Size = New System.Drawing.Size(137, 24)
        Me.btnCritical.StateNormal.Content.ShortText.Color1 = System.Drawing.Color.White
        Me.btnCritical.TabIndex = 104
        Me.btnCritical.Values.Image = CType(resources.GetObject("btnCritical.Values.Image"), System.Drawing.Image)
        Me.btnCritical.Values.Text = "Urgent / Critical Job"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'lnkInfo
        '
        Me.lnkInfo.Location = New System.Drawing.Point(1037, 1)
        Me.lnkInfo.Name = "lnkInfo"
        Me.lnkInfo.Size = New System.Drawing.Size(32, 20)
        Me.lnkInfo.TabIndex = 111
        Me.lnkInfo.Values.Text = "Info"
        '
        'lnkConsigneeInfo
        '
        Me.lnkConsigneeInfo.Location = New System.Drawing.Point(462, 9)
        Me.lnkConsigneeInfo.Name = "lnkConsigneeInfo"
        Me.lnkConsigneeInfo.Size = New System.Drawing.Size(68, 20)
        Me.lnkConsigneeInfo.TabIndex = 112
        Me.lnkConsigneeInfo.Values.Text = "Consignee"
        '
        'lnkBLInfo
        '
        Me.lnkBLInfo.Location = New System.Drawing.Point(534, 9)
        Me.lnkBLInfo.Name = "lnkBLInfo"
        Me.lnkBLInfo.Size = New System.Drawing.Size(48, 20)
        Me.lnkBLInfo.TabIndex = 113
        Me.lnkBLInfo.Values.Text = "BL Info"
        '
        'lnkNewBL
        '
        Me.lnkNewBL.Location = New System.Drawing.Point(588, 9)
        Me.lnkNewBL.Name = "lnkNewBL"
        Me.lnkNewBL.Size = New System.Drawing.Size(83, 20)
        Me.lnkNewBL.TabIndex = 114
        Me.lnkNewBL.Values.Text = "Enter New BL"
        '
        'lnkDelays
        '
        Me.lnkDelays.Location = New System.Drawing.Point(1071, 1)
        Me.lnkDelays.Name = "lnkDelays"
        Me.lnkDelays.OverrideNotVisited.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkDelays.OverrideNotVisited.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDelays.Size = New System.Drawing.Size(65, 19)
        Me.lnkDelays.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkDelays.StateCommon.ShortText.Color2 = System.Drawing.Color.Red
        Me.lnkDelays.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.lnkDelays.StateNormal.ShortText.Color2 = System.Drawing.Color.Red
        Me.lnkDelays.TabIndex = 115
        Me.lnkDelays.Values.Text = "DELAYS"
        '
        'Panel8
        '
        Me.Panel8.Controls.Add(Me.Label66)
        Me.Panel8.Controls.Add(Me.dtpETAMonth)
        Me.Panel8.Controls.Add(Me.btnETAMonth)
        Me.Panel8.Location = New System.Drawing.Point(289, -2)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(170, 31)
        Me.Panel8.TabIndex = 116
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(5, 7)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(64, 13)
        Me.Label66.TabIndex = 13

    End Sub

#End Region

End Class
