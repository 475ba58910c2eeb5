Partial Class UIShipmentMonitoring
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Label11.Text = "Date Resolved:"
        Me.dtpCCVRDateResolved.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpCCVRDateResolved.Format = Global.System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCCVRDateResolved.Location = New Global.System.Drawing.Point(7, 20)
        Me.dtpCCVRDateResolved.Name = "dtpCCVRDateResolved"
        Me.dtpCCVRDateResolved.Size = New Global.System.Drawing.Size(130, 20)
        Me.dtpCCVRDateResolved.TabIndex = 11
        Me.dtpCCVRDateResolved.Value = New Global.System.DateTime(2001, 1, 1, 21, 15, 0, 0)
        '
        'chkbxPetitionResolved
        '
        Me.chkbxPetitionResolved.AutoSize = True
        Me.chkbxPetitionResolved.BackColor = Global.System.Drawing.Color.Transparent
        Me.chkbxPetitionResolved.Location = New Global.System.Drawing.Point(2, 40)
        Me.chkbxPetitionResolved.Name = "chkbxPetitionResolved"
        Me.chkbxPetitionResolved.Size = New Global.System.Drawing.Size(71, 17)
        Me.chkbxPetitionResolved.TabIndex = 13
        Me.chkbxPetitionResolved.Text = "Resolved"
        Me.chkbxPetitionResolved.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label10.Location = New Global.System.Drawing.Point(225, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New Global.System.Drawing.Size(42, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Details:"
        '
        'txtCCVRPetitionEvidence
        '
        Me.txtCCVRPetitionEvidence.Location = New Global.System.Drawing.Point(222, 47)
        Me.txtCCVRPetitionEvidence.MaxLength = 500
        Me.txtCCVRPetitionEvidence.Multiline = True
        Me.txtCCVRPetitionEvidence.Name = "txtCCVRPetitionEvidence"
        Me.txtCCVRPetitionEvidence.ScrollBars = Global.System.Windows.Forms.ScrollBars.Vertical
        Me.txtCCVRPetitionEvidence.Size = New Global.System.Drawing.Size(180, 38)
        Me.txtCCVRPetitionEvidence.TabIndex = 9
        '
        'lblCCVRStatusLabel
        '
        Me.lblCCVRStatusLabel.AutoSize = True
        Me.lblCCVRStatusLabel.BackColor = Global.System.Drawing.Color.Transparent
        Me.lblCCVRStatusLabel.Location = New Global.System.Drawing.Point(99, 10)
        Me.lblCCVRStatusLabel.Name = "lblCCVRStatusLabel"
        Me.lblCCVRStatusLabel.Size = New Global.System.Drawing.Size(71, 13)
        Me.lblCCVRStatusLabel.TabIndex = 6
        Me.lblCCVRStatusLabel.Text = "Petition Date:"
        '
        'dtpCCVRDatePetitioned
        '
        Me.dtpCCVRDatePetitioned.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpCCVRDatePetitioned.Format = Global.System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCCVRDatePetitioned.Location = New Global.System.Drawing.Point(172, 7)
        Me.dtpCCVRDatePetitioned.Name = "dtpCCVRDatePetitioned"
        Me.dtpCCVRDatePetitioned.Size = New Global.System.Drawing.Size(130, 20)
        Me.dtpCCVRDatePetitioned.TabIndex = 5
        Me.dtpCCVRDatePetitioned.Value = New Global.System.DateTime(2001, 1, 1, 21, 15, 0, 0)
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label6.Font = New Global.System.Drawing.Font("Microsoft Sans Serif", 8.25!, Global.System.Drawing.FontStyle.Bold, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = Global.System.Drawing.Color.DarkGreen
        Me.Label6.Location = New Global.System.Drawing.Point(16, 193)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New Global.System.Drawing.Size(89, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Assessment #:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label7.Location = New Global.System.Drawing.Point(426, 81)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New Global.System.Drawing.Size(52, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Remarks:"
        '
        'txtCCVRRemarks
        '
        Me.txtCCVRRemarks.Location = New Global.System.Drawing.Point(426, 97)
        Me.txtCCVRRemarks.MaxLength = 500
        Me.txtCCVRRemarks.Multiline = True
        Me.txtCCVRRemarks.Name = "txtCCVRRemarks"
        Me.txtCCVRRemarks.ScrollBars = Global.System.Windows.Forms.ScrollBars.Vertical
        Me.txtCCVRRemarks.Size = New Global.System.Drawing.Size(249, 43)
        Me.txtCCVRRemarks.TabIndex = 7
        '
        'txtCCVR
        '
        Me.txtCCVR.Location = New Global.System.Drawing.Point(107, 190)
        Me.txtCCVR.MaxLength = 30
        Me.txtCCVR.Name = "txtCCVR"
        Me.txtCCVR.Size = New Global.System.Drawing.Size(244, 20)
        Me.txtCCVR.TabIndex = 0
        Me.txtCCVR.Text = "X"
        '
        'dtpCCVRReceived
        '
        Me.dtpCCVRReceived.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpCCVRReceived.Enabled = False
        Me.dtpCCVRReceived.Format = Global.System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCCVRReceived.Location = New Global.System.Drawing.Point(533, 193)
        Me.dtpCCVRReceived.Name = "dtpCCVRReceived"
        Me.dtpCCVRReceived.Size = New Global.System.Drawing.Size(130, 20)
        Me.dtpCCVRReceived.TabIndex = 3
        Me.dtpCCVRReceived.Value = New Global.System.DateTime(2001, 1, 1, 17, 31, 0, 0)
        '
        'chkbxCCVRReceived
        '
        Me.chkbxCCVRReceived.AutoSize = True
        Me.chkbxCCVRReceived.BackColor = Global.System.Drawing.Color.Transparent
        Me.chkbxCCVRReceived.Font = New Global.System.Drawing.Font("Microsoft Sans Serif", 8.25!, Global.System.Drawing.FontStyle.Bold, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkbxCCVRReceived.ForeColor = Global.System.Drawing.Color.DarkGreen
        Me.chkbxCCVRReceived.Location = New Global.System.Drawing.Point(378, 193)
        Me.chkbxCCVRReceived.Name = "chkbxCCVRReceived"
        Me.chkbxCCVRReceived.Size = New Global.System.Drawing.Size(150, 17)
        Me.chkbxCCVRReceived.TabIndex = 2
        Me.chkbxCCVRReceived.Text = "Assessment Received"
        Me.chkbxCCVRReceived.UseVisualStyleBackColor = False
        '
        'dtpCCVRDateIssued
        '
        Me.dtpCCVRDateIssued.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpCCVRDateIssued.Format = Global.System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCCVRDateIssued.Location = New Global.System.Drawing.Point(533, 163)
        Me.dtpCCVRDateIssued.Name = "dtpCCVRDateIssued"
        Me.dtpCCVRDateIssued.Size = New Global.System.Drawing.Size(131, 20)
        Me.dtpCCVRDateIssued.TabIndex = 1
        Me.dtpCCVRDateIssued.Value = New Global.System.DateTime(2001, 1, 1, 17, 31, 0, 0)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label8.Location = New Global.System.Drawing.Point(494, 195)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New Global.System.Drawing.Size(33, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Date:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label9.Location = New Global.System.Drawing.Point(459, 167)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New Global.System.Drawing.Size(70, 13)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Date Issued: "
        '
        'btnFCVRAdd
        '
        Me.btnFCVRAdd.BackColor = Global.System.Drawing.Color.Transparent
        Me.btnFCVRAdd.Font = New Global.System.Drawing.Font("Microsoft Sans Serif", 12.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFCVRAdd.Image = Nothing
        Me.btnFCVRAdd.Location = New Global.System.Drawing.Point(695, 135)
        Me.btnFCVRAdd.Name = "btnFCVRAdd"
        Me.btnFCVRAdd.Size = New Global.System.Drawing.Size(215, 46)
        Me.btnFCVRAdd.TabIndex = 89
        Me.btnFCVRAdd.Text = "&Update"
        Me.btnFCVRAdd.UseVisualStyleBackColor = True
        '
        'StiButton3
        '
        Me.StiButton3.BackColor = Global.System.Drawing.Color.Transparent
        Me.StiButton3.Enabled = False
        Me.StiButton3.Image = Nothing
        Me.StiButton3.Location = New Global.System.Drawing.Point(1003, 123)
        Me.StiButton3.Name = "StiButton3"
        Me.StiButton3.Size = New Global.System.Drawing.Size(68, 29)
        Me.StiButton3.TabIndex = 90
        Me.StiButton3.Text = "&Delete"
        Me.StiButton3.UseVisualStyleBackColor = True
        Me.StiButton3.Visible = False
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New Global.System.Drawing.Point(846, 51)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New Global.System.Drawing.Size(64, 16)
        Me.KryptonLabel1.StateNormal.ShortText.Color1 = Global.System.Drawing.Color.Red
        Me.KryptonLabel1.StateNormal.ShortText.Font = New Global.System.Drawing.Font("Microsoft Sans Serif", 8.25!, Global.System.Drawing.FontStyle.Bold, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 12
        Me.KryptonLabel1.Values.Text = "CRITICAL"
        '
        'KryptonLabel19
        '
        Me.KryptonLabel19.Location = New Global.System.Drawing.Point(766, 8)
        Me.KryptonLabel19.Name = "KryptonLabel19"
        Me.KryptonLabel19.Size = New Global.System.Drawing.Size(63, 16)
        Me.KryptonLabel19.StateNormal.ShortText.Color1 = Global.System.Drawing.Color.Gray
        Me.KryptonLabel19.StateNormal.ShortText.Font = New Global.System.Drawing.Font("Microsoft Sans Serif", 8.25!, Global.System.Drawing.FontStyle.Bold, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel19.TabIndex = 12
        Me.KryptonLabel19.Values.Text = "QUERIED"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New Global.System.Drawing.Point(690, 9)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New Global.System.Drawing.Size(63, 16)
        Me.KryptonLabel4.StateNormal.ShortText.Color1 = Global.System.Drawing.Color.Black
        Me.KryptonLabel4.StateNormal.ShortText.Font = New Global.System.Drawing.Font("Microsoft Sans Serif", 8.25!, Global.System.Drawing.FontStyle.Bold, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel4.TabIndex = 11
        Me.KryptonLabel4.Values.Text = "PENDING"
        '
        'krPageCCVRPetitions
        '
        Me.krPageCCVRPetitions.AutoHiddenSlideSize = New Global.System.Drawing.Size(200, 200)
        Me.krPageCCVRPetitions.Controls.Add(Me.lvCCVRPetitionItems)
        Me.krPageCCVRPetitions.Controls.Add(Me.KryptonPanel7)
        Me.krPageCCVRPetitions.Flags = 65534
        Me.krPageCCVRPetitions.LastVisibleSet = True
        Me.krPageCCVRPetitions.MinimumSize = New Global.System.Drawing.Size(50, 50)
        Me.krPageCCVRPetitions.Name = "krPageCCVRPetitions"
        Me.krPageCCVRPetitions.Size = New Global.System.Drawing.Size(1109, 438)
        Me.krPageCCVRPetitions.Text = "Assessment Petitions"
        Me.krPageCCVRPetitions.ToolTipTitle = "Page ToolTip"
        Me.krPageCCVRPetitions.UniqueName = "D6EF55ADD65448A6B68963FAFD8CF212"
        '
        'lvCCVRPetitionItems
        '
        Me.lvCCVRPetitionItems.AllColumns.Add(Me.OlvColumn96)
        Me.lvCCVRPetitionItems.AllColumns.Add(Me.OlvColumn97)
        Me.lvCCVRPetitionItems.AllColumns.Add(Me.OlvColumn98)
        Me.lvCCVRPetitionItems.AllColumns.Add(Me.OlvColumn99)
        Me.lvCCVRPetitionItems.AllColumns.Add(Me.OlvColumn100)
        Me.lvCCVRPetitionItems.AllColumns.Add(Me.OlvColumn101)
        Me.lvCCVRPetitionItems.AllColumns.Add(Me.OlvColumn102)
        Me.lvCCVRPetitionItems.AllColumns.Add(Me.OlvColumn103)
        Me.lvCCVRPetitionItems.AllColumns.Add(Me.OlvColumn104)
        Me.lvCCVRPetitionItems.AllColumns.Add(Me.OlvColumn105)
        Me.lvCCVRPetitionItems.Anchor = Global.System.Windows.Forms.AnchorStyles.Left Or Global.System.Windows.Forms.AnchorStyles.Right Or Global.System.Windows.Forms.AnchorStyles.Top Or Global.System.Windows.Forms.AnchorStyles.Bottom
        Me.lvCCVRPetitionItems.CellEditActivation = Global.BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvCCVRPetitionItems.CellEditEnterChangesRows = True
        Me.lvCCVRPetitionItems.CellEditTabChangesRows = True
        Me.lvCCVRPetitionItems.CellEditUseWholeCell = False
        Me.lvCCVRPetitionItems.Columns.AddRange(New Global.System.Windows.Forms.ColumnHeader() {Me.OlvColumn96, Me.OlvColumn97, Me.OlvColumn98, Me.OlvColumn99, Me.OlvColumn100, Me.OlvColumn101, Me.OlvColumn102, Me.OlvColumn103, Me.OlvColumn104, Me.OlvColumn105})
        Me.lvCCVRPetitionItems.ContextMenuStrip = Me.cmuCCVRPetitions
        Me.lvCCVRPetitionItems.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me.lvCCVRPetitionItems.FullRowSelect = True
        Me.lvCCVRPetitionItems.GridLines = True
        Me.lvCCVRPetitionItems.HideSelection = False
        Me.lvCCVRPetitionItems.HighlightBackgroundColor = Global.System.Drawing.Color.Empty
        Me.lvCCVRPetitionItems.HighlightForegroundColor = Global.System.Drawing.Color.Empty
        Me.lvCCVRPetitionItems.Location = New Global.System.Drawing.Point(2, 5)
        Me.lvCCVRPetitionItems.MultiSelect = False
        Me.lvCCVRPetitionItems.Name = "lvCCVRPetitionItems"
        Me.lvCCVRPetitionItems.ShowGroups = False
        Me.lvCCVRPetitionItems.Size = New Global.System.Drawing.Size(1104, 191)
        Me.lvCCVRPetitionItems.TabIndex = 131
        Me.lvCCVRPetitionItems.UseCellFormatEvents = True
        Me.lvCCVRPetitionItems.UseCompatibleStateImageBehavior = False
        Me.lvCCVRPetitionItems.View = Global.System.Windows.Forms.View.Details
        '
        'OlvColumn96
        '
        Me.OlvColumn96.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn96.Text = "Bill of Lading"
        Me.OlvColumn96.Width = 138
        '
        'OlvColumn97
        '
        Me.OlvColumn97.AspectName = "norrarix.container_status"
        Me.OlvColumn97.Text = "Job"
        '
        'OlvColumn98
        '
        Me.OlvColumn98.AspectName = "client.name"
        Me.OlvColumn98.IsEditable = False
        Me.OlvColumn98.Text = "Client"
        Me.OlvColumn98.Width = 218
        '
        'OlvColumn99
        '
        Me.OlvColumn99.AspectName = "client.phone"
        Me.OlvColumn99.IsEditable = False
        Me.OlvColumn99.Text = "Contact No."
        Me.OlvColumn99.Width = 83
        '
        'OlvColumn100
        '
        Me.OlvColumn100.AspectName = "ClientPackage"
        Me.OlvColumn100.IsEditable = False
        Me.OlvColumn100.Text = "Package"
        Me.OlvColumn100.Width = 151
        '
        'OlvColumn101
        '
        Me.OlvColumn101.AspectName = "norrarix.oceanmaster.ContainerMix"
        Me.OlvColumn101.IsEditable = False
        Me.OlvColumn101.Text = "Containers"
        Me.OlvColumn101.Width = 116
        '
        'OlvColumn102
        '
        Me.OlvColumn102.AspectName = "norrarix.oceanmaster.shippingline.name"
        Me.OlvColumn102.IsEditable = False
        Me.OlvColumn102.Text = "Shipping Line"
        Me.OlvColumn102.Width = 140
        '
        'OlvColumn103
        '
        Me.OlvColumn103.AspectName = "norrarix.trackingstatus"
        Me.OlvColumn103.IsEditable = False
        Me.OlvColumn103.Text = "Status"
        Me.OlvColumn103.Width = 150
        '
        'OlvColumn104
        '
        Me.OlvColumn104.AspectName = "CCVRPetitionDays"
        Me.OlvColumn104.Text = "Days Taken"
        '
        'OlvColumn105
        '
        Me.OlvColumn105.AspectName = "norrarix.oceanmaster.eta"
        Me.OlvColumn105.AspectToStringFormat = "{0:d/M/yyyy}"
        Me.OlvColumn105.Text = "ETA"
        Me.OlvColumn105.Width = 150
        '
        'cmuCCVRPetitions
        '
        Me.cmuCCVRPetitions.Font = New Global.System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuCCVRPetitions.Items.AddRange(New Global.System.Windows.Forms.ToolStripItem() {Me.cmusPetitionCCVR})
        Me.cmuCCVRPetitions.Name = "cmuCCVR"
        Me.cmuCCVRPetitions.Size = New Global.System.Drawing.Size(105, 26)
        '
        'cmusPetitionCCVR
        '
        Me.cmusPetitionCCVR.Name = "cmusPetitionCCVR"
        Me.cmusPetitionCCVR.Size = New Global.System.Drawing.Size(104, 22)
        Me.cmusPetitionCCVR.Text = "CCVR"
        '
        'KryptonPanel7
        '
        Me.KryptonPanel7.Anchor = CType(((Global.System.Windows.Forms.AnchorStyles.Bottom Or Global.System.Windows.Forms.AnchorStyles.Left) _
            Or Global.System.Windows.Forms.AnchorStyles.Right), Global.System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel7.Controls.Add(Me.Panel7)
        Me.KryptonPanel7.Controls.Add(Me.Label56)
        Me.KryptonPanel7.Controls.Add(Me.lvCCVRPetition)
        Me.KryptonPanel7.Controls.Add(Me.chkbxCCVRPetitionListViewBoxes)
        Me.KryptonPanel7.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel7.Controls.Add(Me.KryptonLabel63)
        Me.KryptonPanel7.Controls.Add(Me.LinkLabel1)
        Me.KryptonPanel7.Controls.Add(Me.StiButton1)
        Me.KryptonPanel7.Controls.Add(Me.Panel5)
        Me.KryptonPanel7.Controls.Add(Me.btnCCVRPetitionUpdate)
        Me.KryptonPanel7.Controls.Add(Me.StiButton8)
        Me.KryptonPanel7.Location = New Global.System.Drawing.Point(2, 202)
        Me.KryptonPanel7.Name = "KryptonPanel7"
        Me.KryptonPanel7.Size = New Global.System.Drawing.Size(1102, 230)
        Me.KryptonPanel7.TabIndex = 130
        '
        'Panel7
        '
        Me.Panel7.BackColor = Global.System.Drawing.Color.Red
        Me.Panel7.Location = New Global.System.Drawing.Point(702, 35)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New Global.System.Drawing.Size(19, 16)
        Me.Panel7.TabIndex = 177
        '
        'Label56
        '
        Me.Label56.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label56.Font = New Global.System.Drawing.Font("Arial", 9.0!, Global.System.Drawing.FontStyle.Bold, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = Global.System.Drawing.Color.OliveDrab
        Me.Label56.Location = New Global.System.Drawing.Point(695, 186)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New Global.System.Drawing.Size(373, 41)
        Me.Label56.TabIndex = 94
        '
        'lvCCVRPetition
        '
        Me.lvCCVRPetition.AllColumns.Add(Me.OlvColumn106)
        Me.lvCCVRPetition.AllColumns.Add(Me.OlvColumn107)
        Me.lvCCVRPetition.CellEditUseWholeCell = False
        Me.lvCCVRPetition.Columns.AddRange(New Global.System.Windows.Forms.ColumnHeader() {Me.OlvColumn106, Me.OlvColumn107})
        Me.lvCCVRPetition.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me.lvCCVRPetition.FullRowSelect = True
        Me.lvCCVRPetition.GridLines = True
        Me.lvCCVRPetition.HideSelection = False
        Me.lvCCVRPetition.HighlightBackgroundColor = Global.System.Drawing.Color.Empty
        Me.lvCCVRPetition.HighlightForegroundColor = Global.System.Drawing.Color.Empty
        Me.lvCCVRPetition.Location = New Global.System.Drawing.Point(695, 74)
        Me.lvCCVRPetition.Name = "lvCCVRPetition"
        Me.lvCCVRPetition.ShowGroups = False
        Me.lvCCVRPetition.Size = New Global.System.Drawing.Size(275, 55)
        Me.lvCCVRPetition.TabIndex = 95
        Me.lvCCVRPetition.UseCompatibleStateImageBehavior = False
        Me.lvCCVRPetition.View = Global.System.Windows.Forms.View.Details
        '
        'OlvColumn106
        '
        Me.OlvColumn106.AspectName = "CCVRStatus"
        Me.OlvColumn106.Text = "Assessment Status"
        Me.OlvColumn106.Width = 154
        '
        'OlvColumn107
        '
        Me.OlvColumn107.AspectName = "fcvrnumber"
        Me.OlvColumn107.Text = "Assessment Number"
        Me.OlvColumn107.Width = 122
        '
        'chkbxCCVRPetitionListViewBoxes
        '
        Me.chkbxCCVRPetitionListViewBoxes.LabelStyle = Global.ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxCCVRPetitionListViewBoxes.Location = New Global.System.Drawing.Point(872, 10)
        Me.chkbxCCVRPetitionListViewBoxes.Name = "chkbxCCVRPetitionListViewBoxes"
        Me.chkbxCCVRPetitionListViewBoxes.Size = New Global.System.Drawing.Size(110, 20)
        Me.chkbxCCVRPetitionListViewBoxes.TabIndex = 176
        Me.chkbxCCVRPetitionListViewBoxes.Text = "List Checkboxes"
        Me.chkbxCCVRPetitionListViewBoxes.Values.Text = "List Checkboxes"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New Global.System.Drawing.Point(724, 32)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New Global.System.Drawing.Size(76, 20)
        Me.KryptonLabel3.TabIndex = 175
        Me.KryptonLabel3.Values.Text = "Over 2 Days"
        '
        'KryptonLabel63
        '
        Me.KryptonLabel63.Location = New Global.System.Drawing.Point(696, 11)
        Me.KryptonLabel63.Name = "KryptonLabel63"
        Me.KryptonLabel63.Size = New Global.System.Drawing.Size(137, 20)
        Me.KryptonLabel63.TabIndex = 175
        Me.KryptonLabel63.Values.Text = "Days = Days Petitioned"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = Global.System.Drawing.Color.Transparent
        Me.LinkLabel1.Enabled = False
        Me.LinkLabel1.Font = New Global.System.Drawing.Font("Microsoft Sans Serif", 9.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New Global.System.Drawing.Point(695, 209)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New Global.System.Drawing.Size(151, 16)
        Me.LinkLabel1.TabIndex = 173
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Personnel Handling Job"
        Me.LinkLabel1.Visible = False
        '
        'StiButton1
        '
        Me.StiButton1.BackColor = Global.System.Drawing.Color.Transparent
        Me.StiButton1.Image = Nothing
        Me.StiButton1.Location = New Global.System.Drawing.Point(1000, 132)
        Me.StiButton1.Name = "StiButton1"
        Me.StiButton1.Size = New Global.System.Drawing.Size(68, 29)
        Me.StiButton1.TabIndex = 91
        Me.StiButton1.Text = "&Cancel"
        Me.StiButton1.UseVisualStyleBackColor = True
        Me.StiButton1.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = Global.System.Drawing.Color.Transparent
        Me.Panel5.BorderStyle = Global.System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.lblCCVRPetitionBLs)
        Me.Panel5.Controls.Add(Me.chkbxCCVRPetitionConsigneeEmail)
        Me.Panel5.Controls.Add(Me.txtCCVRPetitionConsigneeEmail)
        Me.Panel5.Controls.Add(Me.KryptonLabel65)
        Me.Panel5.Controls.Add(Me.dtpCCVRPetitionDateUpdated)
        Me.Panel5.Controls.Add(Me.Label57)
        Me.Panel5.Controls.Add(Me.Label58)
        Me.Panel5.Controls.Add(Me.dtpDateIDFSubmittedPetition)
        Me.Panel5.Controls.Add(Me.Label59)
        Me.Panel5.Controls.Add(Me.txtCCVRPetitionOfficer)
        Me.Panel5.Controls.Add(Me.KryptonLabel66)
        Me.Panel5.Controls.Add(Me.cboCCVRPetitionStatus)
        Me.Panel5.Controls.Add(Me.KryptonGroupBox1)
        Me.Panel5.Controls.Add(Me.Label63)
        Me.Panel5.Controls.Add(Me.Label64)
        Me.Panel5.Controls.Add(Me.txtCCVRPetitionRemarks)
        Me.Panel5.Controls.Add(Me.txtCCVRPetition)
        Me.Panel5.Controls.Add(Me.dtpCCVRPetitionReceived)
        Me.Panel5.Controls.Add(Me.chkbxCCVRPetitionAccepted)
        Me.Panel5.Controls.Add(Me.Label65)
        Me.Panel5.Location = New Global.System.Drawing.Point(3, 7)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Global.System.Drawing.Size(682, 216)
        Me.Panel5.TabIndex = 93
        '
        'lblCCVRPetitionBLs
        '
        Me.lblCCVRPetitionBLs.AutoSize = True
        Me.lblCCVRPetitionBLs.Font = New Global.System.Drawing.Font("Microsoft Sans Serif", 10.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCVRPetitionBLs.ForeColor = Global.System.Drawing.Color.Crimson
        Me.lblCCVRPetitionBLs.Location = New Global.System.Drawing.Point(237, 8)
        Me.lblCCVRPetitionBLs.Name = "lblCCVRPetitionBLs"
        Me.lblCCVRPetitionBLs.Size = New Global.System.Drawing.Size(12, 17)
        Me.lblCCVRPetitionBLs.TabIndex = 208
        Me.lblCCVRPetitionBLs.Text = "."
        '
        'chkbxCCVRPetitionConsigneeEmail
        '
        Me.chkbxCCVRPetitionConsigneeEmail.LabelStyle = Global.ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxCCVRPetitionConsigneeEmail.Location = New Global.System.Drawing.Point(594, 142)
        Me.chkbxCCVRPetitionConsigneeEmail.Name = "chkbxCCVRPetitionConsigneeEmail"
        Me.chkbxCCVRPetitionConsigneeEmail.Size = New Global.System.Drawing.Size(83, 20)
        Me.chkbxCCVRPetitionConsigneeEmail.TabIndex = 188
        Me.chkbxCCVRPetitionConsigneeEmail.Text = "Send Email"
        Me.chkbxCCVRPetitionConsigneeEmail.Values.Text = "Send Email"
        '
        'txtCCVRPetitionConsigneeEmail
        '
        Me.txtCCVRPetitionConsigneeEmail.Location = New Global.System.Drawing.Point(468, 142)
        Me.txtCCVRPetitionConsigneeEmail.MaxLength = 45
        Me.txtCCVRPetitionConsigneeEmail.Name = "txtCCVRPetitionConsigneeEmail"
        Me.txtCCVRPetitionConsigneeEmail.ReadOnly = True
        Me.txtCCVRPetitionConsigneeEmail.Size = New Global.System.Drawing.Size(122, 23)
        Me.txtCCVRPetitionConsigneeEmail.StateNormal.Content.Font = New Global.System.Drawing.Font("Microsoft Sans Serif", 8.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCCVRPetitionConsigneeEmail.TabIndex = 187
        '
        'KryptonLabel65
        '
        Me.KryptonLabel65.Location = New Global.System.Drawing.Point(419, 142)
        Me.KryptonLabel65.Name = "KryptonLabel65"
        Me.KryptonLabel65.Size = New Global.System.Drawing.Size(42, 20)
        Me.KryptonLabel65.TabIndex = 186
        Me.KryptonLabel65.Values.Text = "Email:"
        '
        'dtpCCVRPetitionDateUpdated
        '
        Me.dtpCCVRPetitionDateUpdated.CustomFormat = "ddd,dd MMM yyyy"
        Me.dtpCCVRPetitionDateUpdated.Format = Global.System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCCVRPetitionDateUpdated.Location = New Global.System.Drawing.Point(86, 5)
        Me.dtpCCVRPetitionDateUpdated.Name = "dtpCCVRPetitionDateUpdated"
        Me.dtpCCVRPetitionDateUpdated.Size = New Global.System.Drawing.Size(144, 20)
        Me.dtpCCVRPetitionDateUpdated.TabIndex = 180
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label57.Location = New Global.System.Drawing.Point(4, 8)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New Global.System.Drawing.Size(77, 13)
        Me.Label57.TabIndex = 181
        Me.Label57.Text = "Date Updated:"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label58.Location = New Global.System.Drawing.Point(430, 30)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New Global.System.Drawing.Size(100, 13)
        Me.Label58.TabIndex = 174
        Me.Label58.Text = "Date IDF Submitted"
        '
        'dtpDateIDFSubmittedPetition
        '
        Me.dtpDateIDFSubmittedPetition.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateIDFSubmittedPetition.Enabled = False
        Me.dtpDateIDFSubmittedPetition.Format = Global.System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateIDFSubmittedPetition.Location = New Global.System.Drawing.Point(532, 29)
        Me.dtpDateIDFSubmittedPetition.Name = "dtpDateIDFSubmittedPetition"
        Me.dtpDateIDFSubmittedPetition.Size = New Global.System.Drawing.Size(143, 20)
        Me.dtpDateIDFSubmittedPetition.TabIndex = 173
        Me.dtpDateIDFSubmittedPetition.Value = New Global.System.DateTime(2001, 1, 1, 17, 31, 0, 0)
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label59.Location = New Global.System.Drawing.Point(12, 164)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New Global.System.Drawing.Size(94, 13)
        Me.Label59.TabIndex = 172
        Me.Label59.Text = "Reviewing Officer:"
        '
        'txtCCVRPetitionOfficer
        '
        Me.txtCCVRPetitionOfficer.Location = New Global.System.Drawing.Point(107, 162)
        Me.txtCCVRPetitionOfficer.MaxLength = 50
        Me.txtCCVRPetitionOfficer.Name = "txtCCVRPetitionOfficer"
        Me.txtCCVRPetitionOfficer.Size = New Global.System.Drawing.Size(244, 20)
        Me.txtCCVRPetitionOfficer.TabIndex = 171
        Me.txtCCVRPetitionOfficer.Text = "X"
        '
        'KryptonLabel66
        '
        Me.KryptonLabel66.Location = New Global.System.Drawing.Point(361, 2)
        Me.KryptonLabel66.Name = "KryptonLabel66"
        Me.KryptonLabel66.Size = New Global.System.Drawing.Size(51, 18)
        Me.KryptonLabel66.StateNormal.ShortText.Color1 = Global.System.Drawing.Color.Red
        Me.KryptonLabel66.StateNormal.ShortText.Font = New Global.System.Drawing.Font("Microsoft Sans Serif", 9.0!, Global.System.Drawing.FontStyle.Bold, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel66.TabIndex = 170
        Me.KryptonLabel66.Values.Text = "Status:"
        '
        'cboCCVRPetitionStatus
        '
        Me.cboCCVRPetitionStatus.DropDownStyle = Global.System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCCVRPetitionStatus.FormattingEnabled = True
        Me.cboCCVRPetitionStatus.Items.AddRange(New Object() {"ASSESSMENT ACCEPTED", "ASSESSMENT PETITIONED", "ASSESSMENT TO BE PETITIONED", "AWAITING DOCS TO PETITION", "SUPPORTING DOCS SENT"})
        Me.cboCCVRPetitionStatus.Location = New Global.System.Drawing.Point(419, 2)
        Me.cboCCVRPetitionStatus.Name = "cboCCVRPetitionStatus"
        Me.cboCCVRPetitionStatus.Size = New Global.System.Drawing.Size(256, 21)
        Me.cboCCVRPetitionStatus.Sorted = True
        Me.cboCCVRPetitionStatus.TabIndex = 169
        '
        'KryptonGroupBox1
        '
        Me.KryptonGroupBox1.CaptionStyle = Global.ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.KryptonGroupBox1.Location = New Global.System.Drawing.Point(3, 31)
        Me.KryptonGroupBox1.Name = "KryptonGroupBox1"
        '
        'KryptonGroupBox1.Panel
        '
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.pnlCCVRPetitionResolved)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.chkbxCCVRPetitionResolved)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Label61)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.txtCCVRPetitionNumber)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.Label62)
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.dtpCCVRPetitionDate)
        Me.KryptonGroupBox1.Size = New Global.System.Drawing.Size(417, 125)
        Me.KryptonGroupBox1.TabIndex = 9
        Me.KryptonGroupBox1.Text = "Status Details"
        Me.KryptonGroupBox1.Values.Description = "Status Details"
        Me.KryptonGroupBox1.Values.Heading = "Status Details"
        '
        'pnlCCVRPetitionResolved
        '
        Me.pnlCCVRPetitionResolved.BackColor = Global.System.Drawing.Color.Transparent
        Me.pnlCCVRPetitionResolved.Controls.Add(Me.Label60)
        Me.pnlCCVRPetitionResolved.Controls.Add(Me.dtpCCVRPetitionDateResolved)
        Me.pnlCCVRPetitionResolved.Location = New Global.System.Drawing.Point(85, 51)
        Me.pnlCCVRPetitionResolved.Name = "pnlCCVRPetitionResolved"
        Me.pnlCCVRPetitionResolved.Size = New Global.System.Drawing.Size(320, 29)
        Me.pnlCCVRPetitionResolved.TabIndex = 96
        Me.pnlCCVRPetitionResolved.Visible = False
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label60.Location = New Global.System.Drawing.Point(4, 4)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New Global.System.Drawing.Size(81, 13)
        Me.Label60.TabIndex = 12
        Me.Label60.Text = "Date Resolved:"
        '
        'dtpCCVRPetitionDateResolved
        '
        Me.dtpCCVRPetitionDateResolved.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpCCVRPetitionDateResolved.Format = Global.System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCCVRPetitionDateResolved.Location = New Global.System.Drawing.Point(94, 3)
        Me.dtpCCVRPetitionDateResolved.Name = "dtpCCVRPetitionDateResolved"
        Me.dtpCCVRPetitionDateResolved.Size = New Global.System.Drawing.Size(130, 20)
        Me.dtpCCVRPetitionDateResolved.TabIndex = 11
        Me.dtpCCVRPetitionDateResolved.Value = New Global.System.DateTime(2001, 1, 1, 21, 15, 0, 0)
        '
        'chkbxCCVRPetitionResolved
        '
        Me.chkbxCCVRPetitionResolved.AutoSize = True
        Me.chkbxCCVRPetitionResolved.BackColor = Global.System.Drawing.Color.Transparent
        Me.chkbxCCVRPetitionResolved.Location = New Global.System.Drawing.Point(7, 56)
        Me.chkbxCCVRPetitionResolved.Name = "chkbxCCVRPetitionResolved"
        Me.chkbxCCVRPetitionResolved.Size = New Global.System.Drawing.Size(71, 17)
        Me.chkbxCCVRPetitionResolved.TabIndex = 13
        Me.chkbxCCVRPetitionResolved.Text = "Resolved"
        Me.chkbxCCVRPetitionResolved.UseVisualStyleBackColor = False
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label61.Location = New Global.System.Drawing.Point(172, 3)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New Global.System.Drawing.Size(85, 13)
        Me.Label61.TabIndex = 10
        Me.Label61.Text = "Petition Number:"
        '
        'txtCCVRPetitionNumber
        '
        Me.txtCCVRPetitionNumber.Location = New Global.System.Drawing.Point(175, 23)
        Me.txtCCVRPetitionNumber.MaxLength = 500
        Me.txtCCVRPetitionNumber.Name = "txtCCVRPetitionNumber"
        Me.txtCCVRPetitionNumber.ScrollBars = Global.System.Windows.Forms.ScrollBars.Vertical
        Me.txtCCVRPetitionNumber.Size = New Global.System.Drawing.Size(230, 20)
        Me.txtCCVRPetitionNumber.TabIndex = 9
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label62.Location = New Global.System.Drawing.Point(7, 5)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New Global.System.Drawing.Size(71, 13)
        Me.Label62.TabIndex = 6
        Me.Label62.Text = "Petition Date:"
        '
        'dtpCCVRPetitionDate
        '
        Me.dtpCCVRPetitionDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpCCVRPetitionDate.Format = Global.System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCCVRPetitionDate.Location = New Global.System.Drawing.Point(7, 23)
        Me.dtpCCVRPetitionDate.Name = "dtpCCVRPetitionDate"
        Me.dtpCCVRPetitionDate.Size = New Global.System.Drawing.Size(130, 20)
        Me.dtpCCVRPetitionDate.TabIndex = 5
        Me.dtpCCVRPetitionDate.Value = New Global.System.DateTime(2018, 1, 29, 0, 0, 0, 0)
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label63.Location = New Global.System.Drawing.Point(28, 191)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New Global.System.Drawing.Size(76, 13)
        Me.Label63.TabIndex = 1
        Me.Label63.Text = "Assessment #:"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label64.Location = New Global.System.Drawing.Point(426, 57)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New Global.System.Drawing.Size(52, 13)
        Me.Label64.TabIndex = 8
        Me.Label64.Text = "Remarks:"
        '
        'txtCCVRPetitionRemarks
        '
        Me.txtCCVRPetitionRemarks.Location = New Global.System.Drawing.Point(426, 73)
        Me.txtCCVRPetitionRemarks.MaxLength = 500
        Me.txtCCVRPetitionRemarks.Multiline = True
        Me.txtCCVRPetitionRemarks.Name = "txtCCVRPetitionRemarks"
        Me.txtCCVRPetitionRemarks.ScrollBars = Global.System.Windows.Forms.ScrollBars.Vertical
        Me.txtCCVRPetitionRemarks.Size = New Global.System.Drawing.Size(249, 64)
        Me.txtCCVRPetitionRemarks.TabIndex = 7
        '
        'txtCCVRPetition
        '
        Me.txtCCVRPetition.Location = New Global.System.Drawing.Point(107, 190)
        Me.txtCCVRPetition.MaxLength = 30
        Me.txtCCVRPetition.Name = "txtCCVRPetition"
        Me.txtCCVRPetition.Size = New Global.System.Drawing.Size(183, 20)
        Me.txtCCVRPetition.TabIndex = 0
        Me.txtCCVRPetition.Text = "X"
        '
        'dtpCCVRPetitionReceived
        '
        Me.dtpCCVRPetitionReceived.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpCCVRPetitionReceived.Enabled = False
        Me.dtpCCVRPetitionReceived.Format = Global.System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCCVRPetitionReceived.Location = New Global.System.Drawing.Point(533, 193)
        Me.dtpCCVRPetitionReceived.Name = "dtpCCVRPetitionReceived"
        Me.dtpCCVRPetitionReceived.Size = New Global.System.Drawing.Size(130, 20)
        Me.dtpCCVRPetitionReceived.TabIndex = 3
        Me.dtpCCVRPetitionReceived.Value = New Global.System.DateTime(2001, 1, 1, 17, 31, 0, 0)
        '
        'chkbxCCVRPetitionAccepted
        '
        Me.chkbxCCVRPetitionAccepted.AutoSize = True
        Me.chkbxCCVRPetitionAccepted.BackColor = Global.System.Drawing.Color.Transparent
        Me.chkbxCCVRPetitionAccepted.Location = New Global.System.Drawing.Point(357, 193)
        Me.chkbxCCVRPetitionAccepted.Name = "chkbxCCVRPetitionAccepted"
        Me.chkbxCCVRPetitionAccepted.Size = New Global.System.Drawing.Size(131, 17)
        Me.chkbxCCVRPetitionAccepted.TabIndex = 2
        Me.chkbxCCVRPetitionAccepted.Text = "Assessment Accepted"
        Me.chkbxCCVRPetitionAccepted.UseVisualStyleBackColor = False
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label65.Location = New Global.System.Drawing.Point(494, 195)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New Global.System.Drawing.Size(33, 13)
        Me.Label65.TabIndex = 3
        Me.Label65.Text = "Date:"
        '
        'btnCCVRPetitionUpdate
        '
        Me.btnCCVRPetitionUpdate.BackColor = Global.System.Drawing.Color.Transparent
        Me.btnCCVRPetitionUpdate.Font = New Global.System.Drawing.Font("Microsoft Sans Serif", 12.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCCVRPetitionUpdate.Image = Nothing
        Me.btnCCVRPetitionUpdate.Location = New Global.System.Drawing.Point(695, 135)
        Me.btnCCVRPetitionUpdate.Name = "btnCCVRPetitionUpdate"
        Me.btnCCVRPetitionUpdate.Size = New Global.System.Drawing.Size(215, 46)
        Me.btnCCVRPetitionUpdate.TabIndex = 89
        Me.btnCCVRPetitionUpdate.Text = "&Update"
        Me.btnCCVRPetitionUpdate.UseVisualStyleBackColor = True
        '
        'StiButton8
        '
        Me.StiButton8.BackColor = Global.System.Drawing.Color.Transparent
        Me.StiButton8.Enabled = False
        Me.StiButton8.Image = Nothing
        Me.StiButton8.Location = New Global.System.Drawing.Point(1000, 90)
        Me.StiButton8.Name = "StiButton8"
        Me.StiButton8.Size = New Global.System.Drawing.Size(68, 29)
        Me.StiButton8.TabIndex = 90
        Me.StiButton8.Text = "&Delete"
        Me.StiButton8.UseVisualStyleBackColor = True
        Me.StiButton8.Visible = False
        '
        'krPageTrack
        '
        Me.krPageTrack.AutoHiddenSlideSize = New Global.System.Drawing.Size(200, 200)
        Me.krPageTrack.Controls.Add(Me.lvTrack)
        Me.krPageTrack.Controls.Add(Me.KryptonPanel8)
        Me.krPageTrack.Flags = 65534
        Me.krPageTrack.LastVisibleSet = True
        Me.krPageTrack.MinimumSize = New Global.System.Drawing.Size(50, 50)
        Me.krPageTrack.Name = "krPageTrack"
        Me.krPageTrack.Size = New Global.System.Drawing.Size(1109, 438)
        Me.krPageTrack.Text = "Track BL"
        Me.krPageTrack.ToolTipTitle = "Page ToolTip"
        Me.krPageTrack.UniqueName = "6D3AF4AA529D4CC0D583796D3EE8BD87"
        '
        'lvTrack
        '
        Me.lvTrack.AllColumns.Add(Me.OlvColumn108)
        Me.lvTrack.AllColumns.Add(Me.OlvColumn109)
        Me.lvTrack.AllColumns.Add(Me.OlvColumn117)
        Me.lvTrack.AllColumns.Add(Me.OlvColumn110)
        Me.lvTrack.AllColumns.Add(Me.OlvColumn112)
        Me.lvTrack.AllColumns.Add(Me.OlvColumn113)
        Me.lvTrack.AllColumns.Add(Me.OlvColumn114)
        Me.lvTrack.AllColumns.Add(Me.OlvColumn115)
        Me.lvTrack.AllColumns.Add(Me.OlvColumn116)
        Me.lvTrack.Anchor = Global.System.Windows.Forms.AnchorStyles.Left Or Global.System.Windows.Forms.AnchorStyles.Right Or Global.System.Windows.Forms.AnchorStyles.Top Or Global.System.Windows.Forms.AnchorStyles.Bottom
        Me.lvTrack.CellEditActivation = Global.BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvTrack.CellEditEnterChangesRows = True
        Me.lvTrack.CellEditTabChangesRows = True
        Me.lvTrack.CellEditUseWholeCell = False
        Me.lvTrack.Columns.AddRange(New Global.System.Windows.Forms.ColumnHeader() {Me.OlvColumn108, Me.OlvColumn109, Me.OlvColumn117, Me.OlvColumn110, Me.OlvColumn112, Me.OlvColumn113, Me.OlvColumn114, Me.OlvColumn115, Me.OlvColumn116})
        Me.lvTrack.ContextMenuStrip = Me.cmuCCVR
        Me.lvTrack.Cursor = Global.System.Windows.Forms.Cursors.Default
        Me.lvTrack.FullRowSelect = True
        Me.lvTrack.GridLines = True
        Me.lvTrack.HideSelection = False
        Me.lvTrack.HighlightBackgroundColor = Global.System.Drawing.Color.Empty
        Me.lvTrack.HighlightForegroundColor = Global.System.Drawing.Color.Empty
        Me.lvTrack.Location = New Global.System.Drawing.Point(2, 5)
        Me.lvTrack.MultiSelect = False
        Me.lvTrack.Name = "lvTrack"
        Me.lvTrack.ShowGroups = False
        Me.lvTrack.Size = New Global.System.Drawing.Size(1104, 191)
        Me.lvTrack.TabIndex = 131
        Me.lvTrack.UseCellFormatEvents = True
        Me.lvTrack.UseCompatibleStateImageBehavior = False
        Me.lvTrack.View = Global.System.Windows.Forms.View.Details
        '
        'OlvColumn108
        '
        Me.OlvColumn108.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn108.Text = "Bill of Lading"
        Me.OlvColumn108.Width = 138
        '
        'OlvColumn109
        '
        Me.OlvColumn109.AspectName = "norrarix.container_status"
        Me.OlvColumn109.Text = "Job"
        Me.OlvColumn109.Width = 100
        '
        'OlvColumn117
        '
        Me.OlvColumn117.AspectName = "norrarix.oceanmaster.eta"
        Me.OlvColumn117.AspectToStringFormat = "{0:d . MM . yyyy}"
        Me.OlvColumn117.DisplayIndex = 8
        Me.OlvColumn117.Text = "ETA"
        Me.OlvColumn117.Width = 150
        '
        'OlvColumn110
        '
        Me.OlvColumn110.AspectName = "client.name"
        Me.OlvColumn110.DisplayIndex = 2
        Me.OlvColumn110.IsEditable = False
        Me.OlvColumn110.Text = "Client"
        Me.OlvColumn110.Width = 218
        '
        'OlvColumn112
        '
        Me.OlvColumn112.AspectName = "ClientPackage"
        Me.OlvColumn112.DisplayIndex = 3
        Me.OlvColumn112.IsEditable = False
        Me.OlvColumn112.Text = "Package"
        Me.OlvColumn112.Width = 151
        '
        'OlvColumn113
        '
        Me.OlvColumn113.AspectName = "norrarix.oceanmaster.ContainerMix"
        Me.OlvColumn113.DisplayIndex = 4
        Me.OlvColumn113.IsEditable = False
        Me.OlvColumn113.Text = "Containers"
        Me.OlvColumn113.Width = 116
        '
        'OlvColumn114
        '
        Me.OlvColumn114.AspectName = "norrarix.oceanmaster.mastervessel.name"
        Me.OlvColumn114.DisplayIndex = 5
        Me.OlvColumn114.IsEditable = False
        Me.OlvColumn114.Text = "Vessel"
        Me.OlvColumn114.Width = 140
        '
        'OlvColumn115
        '
        Me.OlvColumn115.AspectName = "norrarix.trackingstatus"
        Me.OlvColumn115.DisplayIndex = 6
        Me.OlvColumn115.Text = "Status"
        Me.OlvColumn115.Width = 150
        '
        'OlvColumn116
        '
        Me.OlvColumn116.AspectName = "CCVRDays"
        Me.OlvColumn116.DisplayIndex = 7
        Me.OlvColumn116.Text = "CCVR Days"
        '
        'KryptonPanel8
        '
        Me.KryptonPanel8.Anchor = CType(((Global.System.Windows.Forms.AnchorStyles.Bottom Or Global.System.Windows.Forms.AnchorStyles.Left) _
            Or Global.System.Windows.Forms.AnchorStyles.Right), Global.System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel8.Controls.Add(Me.Label75)
        Me.KryptonPanel8.Controls.Add(Me.lnkTrackCCVR)
        Me.KryptonPanel8.Controls.Add(Me.lnkUnknownETA)
        Me.KryptonPanel8.Controls.Add(Me.Label68)
        Me.KryptonPanel8.Controls.Add(Me.KryptonCheckBox1)
        Me.KryptonPanel8.Controls.Add(Me.LinkLabel2)
        Me.KryptonPanel8.Controls.Add(Me.StiButton2)
        Me.KryptonPanel8.Controls.Add(Me.Panel9)
        Me.KryptonPanel8.Controls.Add(Me.btnTrackUpdate)
        Me.KryptonPanel8.Controls.Add(Me.StiButton10)
        Me.KryptonPanel8.Location = New Global.System.Drawing.Point(2, 202)
        Me.KryptonPanel8.Name = "KryptonPanel8"
        Me.KryptonPanel8.Size = New Global.System.Drawing.Size(1102, 230)
        Me.KryptonPanel8.TabIndex = 130
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = Global.System.Drawing.Color.MidnightBlue
        Me.Label75.Font = New Global.System.Drawing.Font("Microsoft Sans Serif", 11.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = Global.System.Drawing.Color.White
        Me.Label75.Location = New Global.System.Drawing.Point(721, 11)
        Me.Label75.Margin = New Global.System.Windows.Forms.Padding(3)
        Me.Label75.Name = "Label75"
        Me.Label75.Padding = New Global.System.Windows.Forms.Padding(6)
        Me.Label75.Size = New Global.System.Drawing.Size(341, 30)
        Me.Label75.TabIndex = 179
        Me.Label75.Text = "To change only the ETA click on the ETA column"
        '
        'lnkTrackCCVR
        '
        Me.lnkTrackCCVR.AutoSize = True
        Me.lnkTrackCCVR.BackColor = Global.System.Drawing.Color.Transparent
        Me.lnkTrackCCVR.Font = New Global.System.Drawing.Font("Microsoft Sans Serif", 10.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkTrackCCVR.Location = New Global.System.Drawing.Point(726, 90)
        Me.lnkTrackCCVR.Name = "lnkTrackCCVR"
        Me.lnkTrackCCVR.Size = New Global.System.Drawing.Size(114, 17)
        Me.lnkTrackCCVR.TabIndex = 178
        Me.lnkTrackCCVR.TabStop = True
        Me.lnkTrackCCVR.Text = "CCVR / BOE BLs"
        '
        'lnkUnknownETA
        '
        Me.lnkUnknownETA.AutoSize = True
        Me.lnkUnknownETA.BackColor = Global.System.Drawing.Color.Transparent
        Me.lnkUnknownETA.Font = New Global.System.Drawing.Font("Microsoft Sans Serif", 10.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkUnknownETA.Location = New Global.System.Drawing.Point(723, 51)
        Me.lnkUnknownETA.Name = "lnkUnknownETA"
        Me.lnkUnknownETA.Size = New Global.System.Drawing.Size(153, 17)
        Me.lnkUnknownETA.TabIndex = 177
        Me.lnkUnknownETA.TabStop = True
        Me.lnkUnknownETA.Text = "BLs with Unknown ETA"
        '
        'Label68
        '
        Me.Label68.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label68.Font = New Global.System.Drawing.Font("Arial", 9.0!, Global.System.Drawing.FontStyle.Bold, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = Global.System.Drawing.Color.Green
        Me.Label68.Location = New Global.System.Drawing.Point(733, 186)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New Global.System.Drawing.Size(335, 41)
        Me.Label68.TabIndex = 94
        '
        'KryptonCheckBox1
        '
        Me.KryptonCheckBox1.LabelStyle = Global.ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonCheckBox1.Location = New Global.System.Drawing.Point(872, 89)
        Me.KryptonCheckBox1.Name = "KryptonCheckBox1"
        Me.KryptonCheckBox1.Size = New Global.System.Drawing.Size(110, 20)
        Me.KryptonCheckBox1.TabIndex = 176
        Me.KryptonCheckBox1.Text = "List Checkboxes"
        Me.KryptonCheckBox1.Values.Text = "List Checkboxes"
        Me.KryptonCheckBox1.Visible = False
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = Global.System.Drawing.Color.Transparent
        Me.LinkLabel2.Enabled = False
        Me.LinkLabel2.Font = New Global.System.Drawing.Font("Microsoft Sans Serif", 9.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.Location = New Global.System.Drawing.Point(733, 200)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New Global.System.Drawing.Size(151, 16)
        Me.LinkLabel2.TabIndex = 173
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Personnel Handling Job"
        Me.LinkLabel2.Visible = False
        '
        'StiButton2
        '
        Me.StiButton2.BackColor = Global.System.Drawing.Color.Transparent
        Me.StiButton2.Image = Nothing
        Me.StiButton2.Location = New Global.System.Drawing.Point(1003, 157)
        Me.StiButton2.Name = "StiButton2"
        Me.StiButton2.Size = New Global.System.Drawing.Size(68, 29)
        Me.StiButton2.TabIndex = 91
        Me.StiButton2.Text = "&Cancel"
        Me.StiButton2.UseVisualStyleBackColor = True
        Me.StiButton2.Visible = False
        '
        'Panel9
        '
        Me.Panel9.BackColor = Global.System.Drawing.Color.Transparent
        Me.Panel9.BorderStyle = Global.System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.pnlTrackDate)
        Me.Panel9.Controls.Add(Me.KryptonLabel64)
        Me.Panel9.Controls.Add(Me.cboTrackBOEStatus)
        Me.Panel9.Controls.Add(Me.chkbxAllVessels)
        Me.Panel9.Controls.Add(Me.cboShippingLine)
        Me.Panel9.Controls.Add(Me.cboVessel)
        Me.Panel9.Controls.Add(Me.btnShippineline)
        Me.Panel9.Controls.Add(Me.btnVessel)
        Me.Panel9.Controls.Add(Me.lblLine)
        Me.Panel9.Controls.Add(Me.lblVessel)
        Me.Panel9.Controls.Add(Me.cboTrackTerminal)
        Me.Panel9.Controls.Add(Me.btnTrackTerminal)
        Me.Panel9.Controls.Add(Me.Label69)
        Me.Panel9.Controls.Add(Me.dtpTrackETA)
        Me.Panel9.Controls.Add(Me.Label67)
        Me.Panel9.Controls.Add(Me.Label71)
        Me.Panel9.Controls.Add(Me.DateTimePicker3)
        Me.Panel9.Controls.Add(Me.Label77)
        Me.Panel9.Controls.Add(Me.txtTrackRemarks)
        Me.Panel9.Location = New Global.System.Drawing.Point(3, 7)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New Global.System.Drawing.Size(711, 216)
        Me.Panel9.TabIndex = 93
        '
        'pnlTrackDate
        '
        Me.pnlTrackDate.Controls.Add(Me.dtpDateSentForDuty)
        Me.pnlTrackDate.Controls.Add(Me.Label30)
        Me.pnlTrackDate.Location = New Global.System.Drawing.Point(349, 114)
        Me.pnlTrackDate.Name = "pnlTrackDate"
        Me.pnlTrackDate.Size = New Global.System.Drawing.Size(319, 28)
        Me.pnlTrackDate.TabIndex = 205
        Me.pnlTrackDate.Visible = False
        '
        'dtpDateSentForDuty
        '
        Me.dtpDateSentForDuty.CalendarForeColor = Global.System.Drawing.Color.DarkGreen
        Me.dtpDateSentForDuty.CalendarTitleForeColor = Global.System.Drawing.SystemColors.ControlText
        Me.dtpDateSentForDuty.CustomFormat = "dd . MMM. yyyy"
        Me.dtpDateSentForDuty.Font = New Global.System.Drawing.Font("Microsoft Sans Serif", 8.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDateSentForDuty.Format = Global.System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateSentForDuty.Location = New Global.System.Drawing.Point(56, 4)
        Me.dtpDateSentForDuty.Name = "dtpDateSentForDuty"
        Me.dtpDateSentForDuty.Size = New Global.System.Drawing.Size(137, 20)
        Me.dtpDateSentForDuty.TabIndex = 204
        Me.dtpDateSentForDuty.Value = New Global.System.DateTime(2001, 1, 1, 15, 59, 0, 0)
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = Global.System.Drawing.Color.Transparent
        Me.Label30.Font = New Global.System.Drawing.Font("Verdana", 8.25!, Global.System.Drawing.FontStyle.Regular, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New Global.System.Drawing.Point(8, 8)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New Global.System.Drawing.Size(39, 13)
        Me.Label30.TabIndex = 203
        Me.Label30.Text = "Date:"
        '
        'KryptonLabel64
        '
        Me.KryptonLabel64.Location = New Global.System.Drawing.Point(347, 82)
        Me.KryptonLabel64.Name = "KryptonLabel64"
        Me.KryptonLabel64.Size = New Global.System.Drawing.Size(51, 18)
        Me.KryptonLabel64.StateNormal.ShortText.Color1 = Global.System.Drawing.Color.Red
        Me.KryptonLabel64.StateNormal.ShortText.Font = New Global.System.Drawing.Font("Microsoft Sans Serif", 9.0!, Global.System.Drawing.FontStyle.Bold, Global.System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel64.TabIndex = 202
        Me.KryptonLabel64.Values.Text = "Status:"
        '
        'cboTrackBOEStatus
        '
        Me.cboTrackBOEStatus.DropDownStyle = Global.System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTrackBOEStatus.FormattingEnabled = True
        Me.cboTrackBOEStatus.Items.AddRange(New Object() {"", "CCVR RECEIVED & FILED - AWAITING VESSEL", "MANIFEST & FREIGHT STATION READY", "PETITION", "WAITING FOR CCVR", "WAITING FOR FORM 9 PAYMENT", "WAITING FOR FREIGHT STATION", "WAITING FOR VESSEL"})
        Me.cboTrackBOEStatus.Location = New Global.System.Drawing.Point(406, 83)
        Me.cboTrackBOEStatus.Name = "cboTrackBOEStatus"
        Me.cboTrackBOEStatus.Size = New Global.System.Drawing.Size(262, 21)
        Me.cboTrackBOEStatus.Sorted = True
        Me.cboTrackBOEStatus.TabIndex = 201
        '
        'chkbxAllVessels
        '
        Me.chkbxAllVessels.LabelStyle = Global.ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxAllVessels.Location = New Global.System.Drawing.Point(598, 48)
        Me.chkbxAllVessels.Name = "chkbxAllVessels"
        Me.chkbxAllVessels.Size = New Global.System.Drawing.Size(37, 20)
        Me.chkbxAllVessels.TabIndex = 200
        Me.chkbxAllVessels.Text = "All"
        Me.chkbxAllVessels.Values.Text = "All"
        Me.chkbxAllVessels.Visible = False
        '
        'cboShippingLine
        '
        Me.cboShippingLine.AutoCompleteMode = Global.System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboShippingLine.AutoCompleteSource = Global.System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboShippingLine.DropDownStyle = Global.System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShippingLine.FormattingEnabled = True
        Me.cboShippingLine.Location = New Global.System.Drawing.Point(439, 12)
        Me.cboShippingLine.Name = "cboShippingLine"
    End Sub

End Class
