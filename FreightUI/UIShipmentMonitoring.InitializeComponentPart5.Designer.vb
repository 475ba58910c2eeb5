Partial Class UIShipmentMonitoring
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.cboShippingLine.Size = New System.Drawing.Size(195, 21)
        Me.cboShippingLine.Sorted = True
        Me.cboShippingLine.TabIndex = 194
        Me.cboVessel.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboVessel.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboVessel.FormattingEnabled = True
        Me.cboVessel.Location = New System.Drawing.Point(439, 48)
        Me.cboVessel.Name = "cboVessel"
        Me.cboVessel.Size = New System.Drawing.Size(153, 21)
        Me.cboVessel.Sorted = True
        Me.cboVessel.TabIndex = 196
        '
        'btnShippineline
        '
        Me.btnShippineline.Location = New System.Drawing.Point(641, 12)
        Me.btnShippineline.Name = "btnShippineline"
        Me.btnShippineline.Size = New System.Drawing.Size(25, 23)
        Me.btnShippineline.TabIndex = 195
        Me.btnShippineline.Text = "+"
        Me.btnShippineline.UseVisualStyleBackColor = True
        '
        'btnVessel
        '
        Me.btnVessel.Location = New System.Drawing.Point(641, 48)
        Me.btnVessel.Name = "btnVessel"
        Me.btnVessel.Size = New System.Drawing.Size(25, 23)
        Me.btnVessel.TabIndex = 197
        Me.btnVessel.Text = "+"
        Me.btnVessel.UseVisualStyleBackColor = True
        '
        'lblLine
        '
        Me.lblLine.AutoSize = True
        Me.lblLine.BackColor = System.Drawing.Color.Transparent
        Me.lblLine.Location = New System.Drawing.Point(362, 12)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(70, 13)
        Me.lblLine.TabIndex = 198
        Me.lblLine.Text = "Shipping line:"
        '
        'lblVessel
        '
        Me.lblVessel.AutoSize = True
        Me.lblVessel.BackColor = System.Drawing.Color.Transparent
        Me.lblVessel.Location = New System.Drawing.Point(365, 50)
        Me.lblVessel.Name = "lblVessel"
        Me.lblVessel.Size = New System.Drawing.Size(67, 13)
        Me.lblVessel.TabIndex = 199
        Me.lblVessel.Text = "Vesel Name:"
        '
        'cboTrackTerminal
        '
        Me.cboTrackTerminal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTrackTerminal.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboTrackTerminal.FormattingEnabled = True
        Me.cboTrackTerminal.Location = New System.Drawing.Point(117, 96)
        Me.cboTrackTerminal.Name = "cboTrackTerminal"
        Me.cboTrackTerminal.Size = New System.Drawing.Size(146, 22)
        Me.cboTrackTerminal.Sorted = True
        Me.cboTrackTerminal.TabIndex = 191
        '
        'btnTrackTerminal
        '
        Me.btnTrackTerminal.Location = New System.Drawing.Point(270, 96)
        Me.btnTrackTerminal.Name = "btnTrackTerminal"
        Me.btnTrackTerminal.Size = New System.Drawing.Size(26, 21)
        Me.btnTrackTerminal.TabIndex = 192
        Me.btnTrackTerminal.Text = "+"
        Me.btnTrackTerminal.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.BackColor = System.Drawing.Color.Transparent
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(50, 98)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(63, 16)
        Me.Label69.TabIndex = 193
        Me.Label69.Text = "Terminal:"
        '
        'dtpTrackETA
        '
        Me.dtpTrackETA.CalendarForeColor = System.Drawing.Color.DarkGreen
        Me.dtpTrackETA.CalendarTitleForeColor = System.Drawing.SystemColors.ControlText
        Me.dtpTrackETA.CustomFormat = "dd . MMM. yyyy"
        Me.dtpTrackETA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpTrackETA.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTrackETA.Location = New System.Drawing.Point(119, 56)
        Me.dtpTrackETA.Name = "dtpTrackETA"
        Me.dtpTrackETA.Size = New System.Drawing.Size(137, 21)
        Me.dtpTrackETA.TabIndex = 181
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Verdana", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(5, 58)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(110, 16)
        Me.Label67.TabIndex = 180
        Me.Label67.Text = "Date Of Arrival:"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.Transparent
        Me.Label71.Location = New System.Drawing.Point(13, 16)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(100, 13)
        Me.Label71.TabIndex = 174
        Me.Label71.Text = "Date IDF Submitted"
        '
        'DateTimePicker3
        '
        Me.DateTimePicker3.CustomFormat = "ddd, dd MMM yyyy"
        Me.DateTimePicker3.Enabled = False
        Me.DateTimePicker3.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker3.Location = New System.Drawing.Point(115, 15)
        Me.DateTimePicker3.Name = "DateTimePicker3"
        Me.DateTimePicker3.Size = New System.Drawing.Size(143, 20)
        Me.DateTimePicker3.TabIndex = 173
        Me.DateTimePicker3.Value = New Date(2001, 1, 1, 17, 31, 0, 0)
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Location = New System.Drawing.Point(59, 145)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(52, 13)
        Me.Label77.TabIndex = 8
        Me.Label77.Text = "Remarks:"
        '
        'txtTrackRemarks
        '
        Me.txtTrackRemarks.Location = New System.Drawing.Point(117, 147)
        Me.txtTrackRemarks.MaxLength = 500
        Me.txtTrackRemarks.Multiline = True
        Me.txtTrackRemarks.Name = "txtTrackRemarks"
        Me.txtTrackRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTrackRemarks.Size = New System.Drawing.Size(551, 53)
        Me.txtTrackRemarks.TabIndex = 7
        '
        'btnTrackUpdate
        '
        Me.btnTrackUpdate.BackColor = System.Drawing.Color.Transparent
        Me.btnTrackUpdate.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTrackUpdate.Image = Nothing
        Me.btnTrackUpdate.Location = New System.Drawing.Point(727, 133)
        Me.btnTrackUpdate.Name = "btnTrackUpdate"
        Me.btnTrackUpdate.Size = New System.Drawing.Size(215, 46)
        Me.btnTrackUpdate.TabIndex = 89
        Me.btnTrackUpdate.Text = "&Update"
        Me.btnTrackUpdate.UseVisualStyleBackColor = True
        '
        'StiButton10
        '
        Me.StiButton10.BackColor = System.Drawing.Color.Transparent
        Me.StiButton10.Enabled = False
        Me.StiButton10.Image = Nothing
        Me.StiButton10.Location = New System.Drawing.Point(1003, 123)
        Me.StiButton10.Name = "StiButton10"
        Me.StiButton10.Size = New System.Drawing.Size(68, 29)
        Me.StiButton10.TabIndex = 90
        Me.StiButton10.Text = "&Delete"
        Me.StiButton10.UseVisualStyleBackColor = True
        Me.StiButton10.Visible = False
        '
        'krPageBOE
        '
        Me.krPageBOE.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageBOE.Controls.Add(Me.lvBOEStatus)
        Me.krPageBOE.Controls.Add(Me.KryptonPanel4)
        Me.krPageBOE.Flags = 65534
        Me.krPageBOE.LastVisibleSet = True
        Me.krPageBOE.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageBOE.Name = "krPageBOE"
        Me.krPageBOE.Size = New System.Drawing.Size(1109, 445)
        Me.krPageBOE.Text = "BOE  / Duty Payment"
        Me.krPageBOE.ToolTipTitle = "Page ToolTip"
        Me.krPageBOE.UniqueName = "24C055FB044648AADF96B1F7B109713C"
        '
        'lvBOEStatus
        '
        Me.lvBOEStatus.AllColumns.Add(Me.OlvColumn35)
        Me.lvBOEStatus.AllColumns.Add(Me.OlvColumn89)
        Me.lvBOEStatus.AllColumns.Add(Me.OlvColumn151)
        Me.lvBOEStatus.AllColumns.Add(Me.OlvColumn36)
        Me.lvBOEStatus.AllColumns.Add(Me.OlvColumn37)
        Me.lvBOEStatus.AllColumns.Add(Me.OlvColumn38)
        Me.lvBOEStatus.AllColumns.Add(Me.OlvColumn39)
        Me.lvBOEStatus.AllColumns.Add(Me.OlvColumn40)
        Me.lvBOEStatus.AllColumns.Add(Me.OlvColumn42)
        Me.lvBOEStatus.AllColumns.Add(Me.OlvColumn91)
        Me.lvBOEStatus.AllColumns.Add(Me.OlvColumn125)
        Me.lvBOEStatus.AllColumns.Add(Me.OlvColumn124)
        Me.lvBOEStatus.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lvBOEStatus.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvBOEStatus.CellEditUseWholeCell = False
        Me.lvBOEStatus.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn35, Me.OlvColumn89, Me.OlvColumn151, Me.OlvColumn36, Me.OlvColumn37, Me.OlvColumn38, Me.OlvColumn39, Me.OlvColumn40, Me.OlvColumn42, Me.OlvColumn91, Me.OlvColumn125, Me.OlvColumn124})
        Me.lvBOEStatus.ContextMenuStrip = Me.cmuBOE
        Me.lvBOEStatus.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvBOEStatus.FullRowSelect = True
        Me.lvBOEStatus.GridLines = True
        Me.lvBOEStatus.HideSelection = False
        Me.lvBOEStatus.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvBOEStatus.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvBOEStatus.Location = New System.Drawing.Point(3, 2)
        Me.lvBOEStatus.Name = "lvBOEStatus"
        Me.lvBOEStatus.ShowGroups = False
        Me.lvBOEStatus.Size = New System.Drawing.Size(1104, 187)
        Me.lvBOEStatus.TabIndex = 130
        Me.lvBOEStatus.UseCellFormatEvents = True
        Me.lvBOEStatus.UseCompatibleStateImageBehavior = False
        Me.lvBOEStatus.View = System.Windows.Forms.View.Details
        '
        'OlvColumn35
        '
        Me.OlvColumn35.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn35.Text = "Bill of Lading"
        Me.OlvColumn35.Width = 138
        '
        'OlvColumn89
        '
        Me.OlvColumn89.AspectName = "norrarix.container_status"
        Me.OlvColumn89.Text = "Job"
        '
        'OlvColumn151
        '
        Me.OlvColumn151.AspectName = "norrarix.ClientBLReference"
        Me.OlvColumn151.Text = "BL Ref."
        '
        'OlvColumn36
        '
        Me.OlvColumn36.AspectName = "client.name"
        Me.OlvColumn36.IsEditable = False
        Me.OlvColumn36.Text = "Client"
        Me.OlvColumn36.Width = 218
        '
        'OlvColumn37
        '
        Me.OlvColumn37.AspectName = "client.phone"
        Me.OlvColumn37.IsEditable = False
        Me.OlvColumn37.Text = "Contact No."
        Me.OlvColumn37.Width = 83
        '
        'OlvColumn38
        '
        Me.OlvColumn38.AspectName = "ClientPackage"
        Me.OlvColumn38.IsEditable = False
        Me.OlvColumn38.Text = "Package"
        Me.OlvColumn38.Width = 151
        '
        'OlvColumn39
        '
        Me.OlvColumn39.AspectName = "norrarix.oceanmaster.ContainerMix"
        Me.OlvColumn39.IsEditable = False
        Me.OlvColumn39.Text = "Containers"
        Me.OlvColumn39.Width = 116
        '
        'OlvColumn40
        '
        Me.OlvColumn40.AspectName = "norrarix.oceanmaster.shippingline.name"
        Me.OlvColumn40.IsEditable = False
        Me.OlvColumn40.Text = "Shipping Line"
        Me.OlvColumn40.Width = 140
        '
        'OlvColumn42
        '
        Me.OlvColumn42.AspectName = "norrarix.oceanmaster.eta"
        Me.OlvColumn42.AspectToStringFormat = "{0:d . MM . yyyy}"
        Me.OlvColumn42.IsEditable = False
        Me.OlvColumn42.Text = "E.T.A"
        Me.OlvColumn42.Width = 120
        '
        'OlvColumn91
        '
        Me.OlvColumn91.AspectName = "norrarix.trackingstatus"
        Me.OlvColumn91.Text = "Status"
        Me.OlvColumn91.Width = 150
        '
        'OlvColumn125
        '
        Me.OlvColumn125.AspectName = "norrarix.boe.DutyPaidBy.Fullname"
        Me.OlvColumn125.Text = "Personnel Handling"
        Me.OlvColumn125.Width = 100
        '
        'OlvColumn124
        '
        Me.OlvColumn124.AspectName = "norrarix.DaysInPort"
        Me.OlvColumn124.Text = "Days In Port"
        '
        'cmuBOE_1
        '
        Me.cmuBOE_1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuBOE_1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteToolStripMenuItem, Me.ClientBillPaidToolStripMenuItem})
        Me.cmuBOE_1.Name = "cmuBOE_1"
        Me.cmuBOE_1.Size = New System.Drawing.Size(151, 48)
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete"
        '
        'ClientBillPaidToolStripMenuItem
        '
        Me.ClientBillPaidToolStripMenuItem.Name = "ClientBillPaidToolStripMenuItem"
        Me.ClientBillPaidToolStripMenuItem.Size = New System.Drawing.Size(150, 22)
        Me.ClientBillPaidToolStripMenuItem.Text = "Client Bill Paid"
        '
        'KryptonPanel4
        '
        Me.KryptonPanel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel4.Controls.Add(Me.pnlBOEMain)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLabel31)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLabel30)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLabel27)
        Me.KryptonPanel4.Controls.Add(Me.chkbxBOESendEmail)
        Me.KryptonPanel4.Controls.Add(Me.Label26)
        Me.KryptonPanel4.Controls.Add(Me.txtBOEConsigneeEmail)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLabel59)
        Me.KryptonPanel4.Controls.Add(Me.Label28)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLabel18)
        Me.KryptonPanel4.Controls.Add(Me.chkbxBOECheckboxes)
        Me.KryptonPanel4.Controls.Add(Me.nudDays)
        Me.KryptonPanel4.Controls.Add(Me.lblBOESaveResults)
        Me.KryptonPanel4.Controls.Add(Me.lvBOE)
        Me.KryptonPanel4.Controls.Add(Me.btnBOECancel)
        Me.KryptonPanel4.Controls.Add(Me.txtOfficeTrackingNo)
        Me.KryptonPanel4.Controls.Add(Me.btnBOEAdd)
        Me.KryptonPanel4.Controls.Add(Me.StiButton4)
        Me.KryptonPanel4.Controls.Add(Me.KryptonLabel22)
        Me.KryptonPanel4.Controls.Add(Me.dtpUTo)
        Me.KryptonPanel4.Controls.Add(Me.dtpUFrom)
        Me.KryptonPanel4.Location = New System.Drawing.Point(3, 192)
        Me.KryptonPanel4.Name = "KryptonPanel4"
        Me.KryptonPanel4.Size = New System.Drawing.Size(1104, 250)
        Me.KryptonPanel4.TabIndex = 0
        '
        'pnlBOEMain
        '
        Me.pnlBOEMain.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.pnlBOEMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlBOEMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBOEMain.Controls.Add(Me.dgvOrderDetails)
        Me.pnlBOEMain.Controls.Add(Me.lnkVehicles)
        Me.pnlBOEMain.Controls.Add(Me.lvVehicles)
        Me.pnlBOEMain.Controls.Add(Me.GroupBox1)
        Me.pnlBOEMain.Controls.Add(Me.lblBOEBLs)
        Me.pnlBOEMain.Controls.Add(Me.txtOfficeTrackingNo1)
        Me.pnlBOEMain.Controls.Add(Me.dtpBOEDateUpdated)
        Me.pnlBOEMain.Controls.Add(Me.Label37)
        Me.pnlBOEMain.Controls.Add(Me.pnl)
        Me.pnlBOEMain.Controls.Add(Me.Label36)
        Me.pnlBOEMain.Controls.Add(Me.KryptonLabel48)
        Me.pnlBOEMain.Controls.Add(Me.cboBOEStatus)
        Me.pnlBOEMain.Controls.Add(Me.Panel3)
        Me.pnlBOEMain.Controls.Add(Me.pnlDutyPaid)
        Me.pnlBOEMain.Controls.Add(Me.Label18)
        Me.pnlBOEMain.Controls.Add(Me.txtBOERemarks)
        Me.pnlBOEMain.Controls.Add(Me.chkbxBOEUnifiedManifest)
        Me.pnlBOEMain.Controls.Add(Me.Label23)
        Me.pnlBOEMain.Controls.Add(Me.Label14)
        Me.pnlBOEMain.Controls.Add(Me.txtBOE)
        Me.pnlBOEMain.Controls.Add(Me.chkbxDutyPaid)
        Me.pnlBOEMain.Controls.Add(Me.dtpEndorsed)
        Me.pnlBOEMain.Controls.Add(Me.Label16)
        Me.pnlBOEMain.Location = New System.Drawing.Point(3, 7)
        Me.pnlBOEMain.Name = "pnlBOEMain"
        Me.pnlBOEMain.Size = New System.Drawing.Size(894, 242)
        Me.pnlBOEMain.TabIndex = 94
        '
        'dgvOrderDetails
        '
        Me.dgvOrderDetails.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvOrderDetails.BackgroundColor = System.Drawing.Color.White
        Me.dgvOrderDetails.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgvOrderDetails.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgvOrderDetails.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvOrderDetails.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.txtEntryNo, Me.dtpPostEntryDate, Me.txtRemarks, Me.txtReasonCode, Me.txtPostEntryID, Me.cboStaff})
        Me.dgvOrderDetails.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgvOrderDetails.GridColor = System.Drawing.SystemColors.Control
        Me.dgvOrderDetails.Location = New System.Drawing.Point(605, 154)
        Me.dgvOrderDetails.MultiSelect = False
        Me.dgvOrderDetails.Name = "dgvOrderDetails"
        Me.dgvOrderDetails.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.dgvOrderDetails.Size = New System.Drawing.Size(283, 80)
        Me.dgvOrderDetails.TabIndex = 211
        '
        'txtEntryNo
        '
        Me.txtEntryNo.HeaderText = "Post Entry No."
        Me.txtEntryNo.Name = "txtEntryNo"
        Me.txtEntryNo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.txtEntryNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'dtpPostEntryDate
        '
        Me.dtpPostEntryDate.HeaderText = "Post E. Date"
        Me.dtpPostEntryDate.Name = "dtpPostEntryDate"
        Me.dtpPostEntryDate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dtpPostEntryDate.Width = 80
        '
        'txtRemarks
        '
        Me.txtRemarks.HeaderText = "Remarks / Reasons"
        Me.txtRemarks.Name = "txtRemarks"
        Me.txtRemarks.Width = 150
        '
        'txtReasonCode
        '
        Me.txtReasonCode.HeaderText = "Reason Code"
        Me.txtReasonCode.Name = "txtReasonCode"
        '
        'txtPostEntryID
        '
        Me.txtPostEntryID.HeaderText = "EntryID"
        Me.txtPostEntryID.Name = "txtPostEntryID"
        Me.txtPostEntryID.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.txtPostEntryID.Visible = False
        '
        'cboStaff
        '
        Me.cboStaff.HeaderText = "Staff"
        Me.cboStaff.Name = "cboStaff"
        '
        'lnkVehicles
        '
        Me.lnkVehicles.Location = New System.Drawing.Point(888, 36)
        Me.lnkVehicles.Name = "lnkVehicles"
        Me.lnkVehicles.Size = New System.Drawing.Size(55, 20)
        Me.lnkVehicles.TabIndex = 209
        Me.lnkVehicles.Values.Text = "Vehicles"
        '
        'lvVehicles
        '
        Me.lvVehicles.AllColumns.Add(Me.OlvColumn144)
        Me.lvVehicles.AllColumns.Add(Me.OlvColumn145)
        Me.lvVehicles.AllColumns.Add(Me.OlvColumn146)
        Me.lvVehicles.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.lvVehicles.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvVehicles.CellEditUseWholeCell = False
        Me.lvVehicles.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn144, Me.OlvColumn145, Me.OlvColumn146})
        Me.lvVehicles.ContextMenuStrip = Me.cmuBOE_1
        Me.lvVehicles.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvVehicles.FullRowSelect = True
        Me.lvVehicles.GridLines = True
        Me.lvVehicles.HideSelection = False
        Me.lvVehicles.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvVehicles.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvVehicles.Location = New System.Drawing.Point(603, 61)
        Me.lvVehicles.Name = "lvVehicles"
        Me.lvVehicles.ShowGroups = False
        Me.lvVehicles.Size = New System.Drawing.Size(289, 93)
        Me.lvVehicles.TabIndex = 131
        Me.lvVehicles.UseCellFormatEvents = True
        Me.lvVehicles.UseCompatibleStateImageBehavior = False
        Me.lvVehicles.View = System.Windows.Forms.View.Details
        Me.lvVehicles.Visible = False
        '
        'OlvColumn144
        '
        Me.OlvColumn144.AspectName = "VehicleDetails"
        Me.OlvColumn144.IsEditable = False
        Me.OlvColumn144.Text = "Vehicle"
        Me.OlvColumn144.Width = 138
        '
        'OlvColumn145
        '
        Me.OlvColumn145.AspectName = "AssessedFOB"
        Me.OlvColumn145.Text = "Assesed FOB"
        Me.OlvColumn145.Width = 102
        '
        'OlvColumn146
        '
        Me.OlvColumn146.AspectName = "DutyAmount"
        Me.OlvColumn146.Text = "Duty"
        Me.OlvColumn146.Width = 120
        '
        'cmuBOE
        '
        Me.cmuBOE.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuBOE.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmusBOECCVR, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7})
        Me.cmuBOE.Name = "cmuCCVR"
        Me.cmuBOE.Size = New System.Drawing.Size(189, 158)
        '
        'cmusBOECCVR
        '
        Me.cmusBOECCVR.Name = "cmusBOECCVR"
        Me.cmusBOECCVR.Size = New System.Drawing.Size(188, 22)
        Me.cmusBOECCVR.Text = "CCVR"
        Me.cmusBOECCVR.Visible = False
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem2.Text = "Compliance"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem3.Text = "Shipping Line Release"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem4.Text = "Examination"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem5.Text = "Delivery"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem6.Text = "Ready For Billing"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem7.Text = "Billed"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.dtpDutyOffenseDate)
        Me.GroupBox1.Controls.Add(Me.Label82)
        Me.GroupBox1.Controls.Add(Me.txtPenaltyRaised)
        Me.GroupBox1.Controls.Add(Me.Label78)
        Me.GroupBox1.Controls.Add(Me.txtCoreOffence)
        Me.GroupBox1.Controls.Add(Me.Label76)
        Me.GroupBox1.Controls.Add(Me.txtDutyDifference)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Red
        Me.GroupBox1.Location = New System.Drawing.Point(305, 134)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(298, 89)
        Me.GroupBox1.TabIndex = 208
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Duty Offences"
        '
        'dtpDutyOffenseDate
        '
        Me.dtpDutyOffenseDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDutyOffenseDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDutyOffenseDate.Location = New System.Drawing.Point(162, 67)
        Me.dtpDutyOffenseDate.Name = "dtpDutyOffenseDate"
        Me.dtpDutyOffenseDate.Size = New System.Drawing.Size(130, 20)
        Me.dtpDutyOffenseDate.TabIndex = 214
        Me.dtpDutyOffenseDate.Value = New Date(2001, 1, 1, 0, 0, 0, 0)
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.BackColor = System.Drawing.Color.Transparent
        Me.Label82.Location = New System.Drawing.Point(4, 48)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(81, 13)
        Me.Label82.TabIndex = 213
        Me.Label82.Text = "Penalty Raised:"
        '
        'txtPenaltyRaised
        '
        Me.txtPenaltyRaised.Location = New System.Drawing.Point(91, 45)
        Me.txtPenaltyRaised.MaxLength = 30
        Me.txtPenaltyRaised.Name = "txtPenaltyRaised"
        Me.txtPenaltyRaised.Size = New System.Drawing.Size(201, 20)
        Me.txtPenaltyRaised.TabIndex = 212
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Location = New System.Drawing.Point(12, 17)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(73, 13)
        Me.Label78.TabIndex = 211
        Me.Label78.Text = "Core Offence:"
        '
        'txtCoreOffence
        '
        Me.txtCoreOffence.Location = New System.Drawing.Point(91, 13)
        Me.txtCoreOffence.MaxLength = 200
        Me.txtCoreOffence.Multiline = True
        Me.txtCoreOffence.Name = "txtCoreOffence"
        Me.txtCoreOffence.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCoreOffence.Size = New System.Drawing.Size(201, 29)
        Me.txtCoreOffence.TabIndex = 210
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(5, 71)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(51, 13)
        Me.Label76.TabIndex = 209
        Me.Label76.Text = "Duty Diff:"
        '
        'txtDutyDifference
        '
        Me.txtDutyDifference.Location = New System.Drawing.Point(62, 67)
        Me.txtDutyDifference.Masked = MaskedTextBox.Mask.[Decimal]
        Me.txtDutyDifference.Name = "txtDutyDifference"
        Me.txtDutyDifference.Size = New System.Drawing.Size(86, 20)
        Me.txtDutyDifference.TabIndex = 208
        Me.txtDutyDifference.Text = "0"
        '
        'lblBOEBLs
        '
        Me.lblBOEBLs.AutoSize = True
        Me.lblBOEBLs.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBOEBLs.ForeColor = System.Drawing.Color.Crimson
        Me.lblBOEBLs.Location = New System.Drawing.Point(473, 4)
        Me.lblBOEBLs.Name = "lblBOEBLs"
        Me.lblBOEBLs.Size = New System.Drawing.Size(12, 17)
        Me.lblBOEBLs.TabIndex = 207
        Me.lblBOEBLs.Text = "."
        '
        'txtOfficeTrackingNo1
        '
        Me.txtOfficeTrackingNo1.Location = New System.Drawing.Point(408, 5)
        Me.txtOfficeTrackingNo1.Masked = MaskedTextBox.Mask.Digit
        Me.txtOfficeTrackingNo1.Name = "txtOfficeTrackingNo1"
        Me.txtOfficeTrackingNo1.Size = New System.Drawing.Size(64, 20)
        Me.txtOfficeTrackingNo1.TabIndex = 192
        '
        'dtpBOEDateUpdated
        '
        Me.dtpBOEDateUpdated.CustomFormat = "dd. MMM. yyyy"
        Me.dtpBOEDateUpdated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpBOEDateUpdated.Location = New System.Drawing.Point(86, 6)
        Me.dtpBOEDateUpdated.Name = "dtpBOEDateUpdated"
        Me.dtpBOEDateUpdated.Size = New System.Drawing.Size(107, 20)
        Me.dtpBOEDateUpdated.TabIndex = 179
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Location = New System.Drawing.Point(4, 9)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(77, 13)
        Me.Label37.TabIndex = 179
        Me.Label37.Text = "Date Updated:"
        '
        'pnl
        '
        Me.pnl.Controls.Add(Me.dtpDutyAdviceDate)
        Me.pnl.Controls.Add(Me.Label35)
        Me.pnl.Location = New System.Drawing.Point(530, 2)
        Me.pnl.Name = "pnl"
        Me.pnl.Size = New System.Drawing.Size(251, 26)
        Me.pnl.TabIndex = 184
        '
        'dtpDutyAdviceDate
        '
        Me.dtpDutyAdviceDate.CalendarForeColor = System.Drawing.Color.Red
        Me.dtpDutyAdviceDate.CalendarTitleForeColor = System.Drawing.Color.Red
        Me.dtpDutyAdviceDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDutyAdviceDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDutyAdviceDate.Location = New System.Drawing.Point(111, 2)
        Me.dtpDutyAdviceDate.Name = "dtpDutyAdviceDate"
        Me.dtpDutyAdviceDate.Size = New System.Drawing.Size(134, 20)
        Me.dtpDutyAdviceDate.TabIndex = 178
        Me.dtpDutyAdviceDate.Value = New Date(2001, 1, 1, 22, 5, 0, 0)
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Location = New System.Drawing.Point(9, 4)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(94, 13)
        Me.Label35.TabIndex = 179
        Me.Label35.Text = "Duty Advice Date:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Location = New System.Drawing.Point(311, 6)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(96, 13)
        Me.Label36.TabIndex = 183
        Me.Label36.Text = " Office Tracking #:"
        '
        'KryptonLabel48
        '
        Me.KryptonLabel48.Location = New System.Drawing.Point(-1, 30)
        Me.KryptonLabel48.Name = "KryptonLabel48"
        Me.KryptonLabel48.Size = New System.Drawing.Size(51, 18)
        Me.KryptonLabel48.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel48.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel48.TabIndex = 181
        Me.KryptonLabel48.Values.Text = "Status:"
        '
        'cboBOEStatus
        '
        Me.cboBOEStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBOEStatus.FormattingEnabled = True
        Me.cboBOEStatus.Items.AddRange(New Object() {"ASSESSMENT RECEIVED", "ASSESSMENT RECEIVED - AWAITING VESSEL", "AWAITING CARGO ARRIVAL", "AWAITING CHEQUES", "AWAITING DUTY ASSESSMENT", "AWAITING DUTY PAYMENT", "AWAITING EXEMPTIONS", "AWAITING RESPONSE", "AWAITING VESSEL", "DUTY ADVICE", "DUTY ASSESMENT DONE", "DUTY PAID", "FOR PAYMENT"})
        Me.cboBOEStatus.Location = New System.Drawing.Point(52, 30)
        Me.cboBOEStatus.Name = "cboBOEStatus"
        Me.cboBOEStatus.Size = New System.Drawing.Size(251, 21)
        Me.cboBOEStatus.Sorted = True
        Me.cboBOEStatus.TabIndex = 180
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.cboDutyPaidBy)
        Me.Panel3.Controls.Add(Me.KryptonLabel80)
        Me.Panel3.Controls.Add(Me.cboDutyPersonnel)
        Me.Panel3.Controls.Add(Me.KryptonLabel47)
        Me.Panel3.Location = New System.Drawing.Point(3, 132)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(300, 58)
        Me.Panel3.TabIndex = 177
        '
        'cboDutyPaidBy
        '
        Me.cboDutyPaidBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDutyPaidBy.FormattingEnabled = True
        Me.cboDutyPaidBy.Items.AddRange(New Object() {"", "CONSIGNEE", "COMPANY"})
        Me.cboDutyPaidBy.Location = New System.Drawing.Point(100, 3)
        Me.cboDutyPaidBy.Name = "cboDutyPaidBy"
        Me.cboDutyPaidBy.Size = New System.Drawing.Size(168, 21)
        Me.cboDutyPaidBy.TabIndex = 124
        '
        'KryptonLabel80
        '
        Me.KryptonLabel80.Location = New System.Drawing.Point(10, 5)
        Me.KryptonLabel80.Name = "KryptonLabel80"
        Me.KryptonLabel80.Size = New System.Drawing.Size(82, 20)
        Me.KryptonLabel80.TabIndex = 123
        Me.KryptonLabel80.Values.Text = "Duty Paid By:"
        '
        'cboDutyPersonnel
        '
        Me.cboDutyPersonnel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDutyPersonnel.FormattingEnabled = True
        Me.cboDutyPersonnel.Location = New System.Drawing.Point(99, 30)
        Me.cboDutyPersonnel.Name = "cboDutyPersonnel"
        Me.cboDutyPersonnel.Size = New System.Drawing.Size(193, 21)
        Me.cboDutyPersonnel.TabIndex = 122
        '
        'KryptonLabel47
        '
        Me.KryptonLabel47.Location = New System.Drawing.Point(1, 32)
        Me.KryptonLabel47.Name = "KryptonLabel47"
        Me.KryptonLabel47.Size = New System.Drawing.Size(96, 20)
        Me.KryptonLabel47.TabIndex = 121
        Me.KryptonLabel47.Values.Text = "Field Employee:"
        '
        'pnlDutyPaid
        '
        Me.pnlDutyPaid.Controls.Add(Me.lnkExchangeRate)
        Me.pnlDutyPaid.Controls.Add(Me.Label84)
        Me.pnlDutyPaid.Controls.Add(Me.txtDutyCurrencyRate)
        Me.pnlDutyPaid.Controls.Add(Me.cboFOBCurrency)
        Me.pnlDutyPaid.Controls.Add(Me.Label83)
        Me.pnlDutyPaid.Controls.Add(Me.txtFOB)
        Me.pnlDutyPaid.Controls.Add(Me.cboCurrency)
        Me.pnlDutyPaid.Controls.Add(Me.dtpDutyPaid)
        Me.pnlDutyPaid.Controls.Add(Me.Label15)
        Me.pnlDutyPaid.Controls.Add(Me.Label25)
        Me.pnlDutyPaid.Controls.Add(Me.txtDutyAmount)
        Me.pnlDutyPaid.Location = New System.Drawing.Point(1, 76)
        Me.pnlDutyPaid.Name = "pnlDutyPaid"
        Me.pnlDutyPaid.Size = New System.Drawing.Size(590, 55)
        Me.pnlDutyPaid.TabIndex = 46
        Me.pnlDutyPaid.Visible = False
        '
        'lnkExchangeRate
        '
        Me.lnkExchangeRate.Location = New System.Drawing.Point(168, 30)
        Me.lnkExchangeRate.Name = "lnkExchangeRate"
        Me.lnkExchangeRate.Size = New System.Drawing.Size(35, 20)
        Me.lnkExchangeRate.TabIndex = 209
        Me.lnkExchangeRate.Values.Text = "Rate"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(11, 34)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(78, 13)
        Me.Label84.TabIndex = 186
        Me.Label84.Text = "Currency Rate:"
        '
        'txtDutyCurrencyRate
        '
        Me.txtDutyCurrencyRate.Location = New System.Drawing.Point(93, 31)
        Me.txtDutyCurrencyRate.Masked = MaskedTextBox.Mask.[Decimal]
        Me.txtDutyCurrencyRate.Name = "txtDutyCurrencyRate"
        Me.txtDutyCurrencyRate.Size = New System.Drawing.Size(69, 20)
        Me.txtDutyCurrencyRate.TabIndex = 185
        Me.txtDutyCurrencyRate.Text = "4.8"
        '
        'cboFOBCurrency
        '
        Me.cboFOBCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFOBCurrency.FormattingEnabled = True
        Me.cboFOBCurrency.Location = New System.Drawing.Point(522, 32)
        Me.cboFOBCurrency.Name = "cboFOBCurrency"
        Me.cboFOBCurrency.Size = New System.Drawing.Size(63, 21)
        Me.cboFOBCurrency.Sorted = True
        Me.cboFOBCurrency.TabIndex = 184
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(283, 35)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(106, 13)
        Me.Label83.TabIndex = 183
        Me.Label83.Text = "Total Assessed FOB:"
        '
        'txtFOB
        '
        Me.txtFOB.Location = New System.Drawing.Point(395, 33)
        Me.txtFOB.Masked = MaskedTextBox.Mask.[Decimal]
        Me.txtFOB.Name = "txtFOB"
        Me.txtFOB.Size = New System.Drawing.Size(121, 20)
        Me.txtFOB.TabIndex = 182
        Me.txtFOB.Text = "0"
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.Location = New System.Drawing.Point(523, 6)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(63, 21)
        Me.cboCurrency.Sorted = True
        Me.cboCurrency.TabIndex = 181
        '
        'dtpDutyPaid
        '
        Me.dtpDutyPaid.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDutyPaid.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDutyPaid.Location = New System.Drawing.Point(94, 7)
        Me.dtpDutyPaid.Name = "dtpDutyPaid"
        Me.dtpDutyPaid.Size = New System.Drawing.Size(143, 20)
        Me.dtpDutyPaid.TabIndex = 3
        Me.dtpDutyPaid.Value = New Date(2001, 1, 1, 19, 37, 0, 0)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(7, 11)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(78, 13)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "Date Fee Paid:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(253, 11)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(135, 13)
        Me.Label25.TabIndex = 39
        Me.Label25.Text = "Duty Amount (Total for BL):"
        '
        'txtDutyAmount
        '
        Me.txtDutyAmount.Location = New System.Drawing.Point(396, 7)
        Me.txtDutyAmount.Masked = MaskedTextBox.Mask.[Decimal]
        Me.txtDutyAmount.Name = "txtDutyAmount"
        Me.txtDutyAmount.Size = New System.Drawing.Size(121, 20)
        Me.txtDutyAmount.TabIndex = 38
        Me.txtDutyAmount.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(3, 198)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(52, 13)
        Me.Label18.TabIndex = 45
        Me.Label18.Text = "Remarks:"
        '
        'txtBOERemarks
        '
        Me.txtBOERemarks.Location = New System.Drawing.Point(61, 194)
        Me.txtBOERemarks.MaxLength = 200
        Me.txtBOERemarks.Multiline = True
        Me.txtBOERemarks.Name = "txtBOERemarks"
        Me.txtBOERemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBOERemarks.Size = New System.Drawing.Size(234, 44)
        Me.txtBOERemarks.TabIndex = 41
        '
        'chkbxBOEUnifiedManifest
        '
        Me.chkbxBOEUnifiedManifest.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxBOEUnifiedManifest.Location = New System.Drawing.Point(198, 5)
        Me.chkbxBOEUnifiedManifest.Name = "chkbxBOEUnifiedManifest"
        Me.chkbxBOEUnifiedManifest.Size = New System.Drawing.Size(113, 20)
        Me.chkbxBOEUnifiedManifest.TabIndex = 40
        Me.chkbxBOEUnifiedManifest.Text = "Unified Manifest"
        Me.chkbxBOEUnifiedManifest.Values.Text = "Unified Manifest"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(161, 57)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(198, 13)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "(Duty Amount on Declaration Document)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(545, 37)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(107, 13)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "BOE / Declaration #:"
        '
        'txtBOE
        '
        Me.txtBOE.Location = New System.Drawing.Point(658, 37)
        Me.txtBOE.MaxLength = 30
        Me.txtBOE.Name = "txtBOE"
        Me.txtBOE.Size = New System.Drawing.Size(115, 20)
        Me.txtBOE.TabIndex = 0
        '
        'chkbxDutyPaid
        '
        Me.chkbxDutyPaid.AutoSize = True
        Me.chkbxDutyPaid.BackColor = System.Drawing.Color.Transparent
        Me.chkbxDutyPaid.Location = New System.Drawing.Point(3, 56)
        Me.chkbxDutyPaid.Name = "chkbxDutyPaid"
        Me.chkbxDutyPaid.Size = New System.Drawing.Size(156, 17)
        Me.chkbxDutyPaid.TabIndex = 2
        Me.chkbxDutyPaid.Text = "Duty / Processing Fee Paid"
        Me.chkbxDutyPaid.UseVisualStyleBackColor = False
        '
        'dtpEndorsed
        '
        Me.dtpEndorsed.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpEndorsed.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEndorsed.Location = New System.Drawing.Point(403, 30)
        Me.dtpEndorsed.Name = "dtpEndorsed"
        Me.dtpEndorsed.Size = New System.Drawing.Size(130, 20)
        Me.dtpEndorsed.TabIndex = 1
        Me.dtpEndorsed.Value = New Date(2001, 1, 1, 18, 18, 0, 0)
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(318, 34)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(81, 13)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "Date Endorsed:"
        '
        'KryptonLabel31
        '
        Me.KryptonLabel31.Location = New System.Drawing.Point(865, 33)
        Me.KryptonLabel31.Name = "KryptonLabel31"
        Me.KryptonLabel31.Size = New System.Drawing.Size(70, 16)
        Me.KryptonLabel31.StateNormal.ShortText.Color1 = System.Drawing.Color.DarkRed
        Me.KryptonLabel31.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel31.TabIndex = 177
        Me.KryptonLabel31.Values.Text = "VESSEL IN"
        '
        'KryptonLabel30
        '
        Me.KryptonLabel30.Location = New System.Drawing.Point(868, 55)
        Me.KryptonLabel30.Name = "KryptonLabel30"
        Me.KryptonLabel30.Size = New System.Drawing.Size(104, 16)
        Me.KryptonLabel30.StateNormal.ShortText.Color1 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KryptonLabel30.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel30.TabIndex = 176
        Me.KryptonLabel30.Values.Text = "BOE ENDORSED"
        Me.KryptonLabel30.Visible = False
        '
        'KryptonLabel27
        '
        Me.KryptonLabel27.Location = New System.Drawing.Point(862, 7)
        Me.KryptonLabel27.Name = "KryptonLabel27"
        Me.KryptonLabel27.Size = New System.Drawing.Size(125, 20)
        Me.KryptonLabel27.StateNormal.ShortText.Color1 = System.Drawing.Color.DarkOliveGreen
        Me.KryptonLabel27.TabIndex = 184
        Me.KryptonLabel27.Values.Text = "AWAITING CHEQUES"
        '
        'chkbxBOESendEmail
        '
        Me.chkbxBOESendEmail.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxBOESendEmail.Location = New System.Drawing.Point(982, 217)
        Me.chkbxBOESendEmail.Name = "chkbxBOESendEmail"
        Me.chkbxBOESendEmail.Size = New System.Drawing.Size(83, 20)
        Me.chkbxBOESendEmail.TabIndex = 191
        Me.chkbxBOESendEmail.Text = "Send Email"
        Me.chkbxBOESendEmail.Values.Text = "Send Email"
        Me.chkbxBOESendEmail.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(1004, 9)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(61, 13)
        Me.Label26.TabIndex = 10
        Me.Label26.Text = "days in port"
        Me.Label26.Visible = False
        '
        'txtBOEConsigneeEmail
        '
        Me.txtBOEConsigneeEmail.Location = New System.Drawing.Point(856, 209)
        Me.txtBOEConsigneeEmail.MaxLength = 45
        Me.txtBOEConsigneeEmail.Name = "txtBOEConsigneeEmail"
        Me.txtBOEConsigneeEmail.ReadOnly = True
        Me.txtBOEConsigneeEmail.Size = New System.Drawing.Size(122, 23)
        Me.txtBOEConsigneeEmail.StateNormal.Content.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBOEConsigneeEmail.TabIndex = 190
        Me.txtBOEConsigneeEmail.Visible = False
        '
        'KryptonLabel59
        '
        Me.KryptonLabel59.Location = New System.Drawing.Point(812, 209)
        Me.KryptonLabel59.Name = "KryptonLabel59"
        Me.KryptonLabel59.Size = New System.Drawing.Size(42, 20)
        Me.KryptonLabel59.TabIndex = 189
        Me.KryptonLabel59.Values.Text = "Email:"
        Me.KryptonLabel59.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(836, 8)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(30, 13)
        Me.Label28.TabIndex = 9
        Me.Label28.Text = "Over"
        Me.Label28.Visible = False
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel18.Location = New System.Drawing.Point(898, 32)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(111, 20)
        Me.KryptonLabel18.StateNormal.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonLabel18.TabIndex = 183
        Me.KryptonLabel18.Values.Text = "AWAITING VESSEL"
        '
        'chkbxBOECheckboxes
        '
        Me.chkbxBOECheckboxes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkbxBOECheckboxes.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxBOECheckboxes.Location = New System.Drawing.Point(953, 219)
        Me.chkbxBOECheckboxes.Name = "chkbxBOECheckboxes"
        Me.chkbxBOECheckboxes.Size = New System.Drawing.Size(110, 20)
        Me.chkbxBOECheckboxes.TabIndex = 179
        Me.chkbxBOECheckboxes.Text = "List Checkboxes"
        Me.chkbxBOECheckboxes.Values.Text = "List Checkboxes"
        '
        'nudDays
        '
        Me.nudDays.Location = New System.Drawing.Point(869, 6)
        Me.nudDays.Minimum = New Decimal(New Integer() {60, 0, 0, -2147483648})
        Me.nudDays.Name = "nudDays"
        Me.nudDays.Size = New System.Drawing.Size(45, 20)
        Me.nudDays.TabIndex = 8
        Me.nudDays.Value = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudDays.Visible = False
        '
        'lblBOESaveResults
        '
        Me.lblBOESaveResults.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBOESaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblBOESaveResults.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBOESaveResults.ForeColor = System.Drawing.Color.YellowGreen
        Me.lblBOESaveResults.Location = New System.Drawing.Point(903, 220)
        Me.lblBOESaveResults.Name = "lblBOESaveResults"
        Me.lblBOESaveResults.Size = New System.Drawing.Size(196, 23)
        Me.lblBOESaveResults.TabIndex = 95
        '
        'lvBOE
        '
        Me.lvBOE.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvBOE.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader22})
        Me.lvBOE.FullRowSelect = True
        Me.lvBOE.HideSelection = False
        Me.lvBOE.Location = New System.Drawing.Point(903, 80)
        Me.lvBOE.Name = "lvBOE"
        Me.lvBOE.Size = New System.Drawing.Size(198, 59)
        Me.lvBOE.TabIndex = 93
        Me.lvBOE.UseCompatibleStateImageBehavior = False
        Me.lvBOE.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "BOE Number"
        Me.ColumnHeader11.Width = 92
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Date Endorsed"
        Me.ColumnHeader12.Width = 92
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "Date Duty Paid"
        Me.ColumnHeader13.Width = 89
        '
        'ColumnHeader22
        '
        Me.ColumnHeader22.Text = "Duty Amount"
        Me.ColumnHeader22.Width = 155
        '
        'btnBOECancel
        '
        Me.btnBOECancel.BackColor = System.Drawing.Color.Transparent
        Me.btnBOECancel.Image = Nothing
        Me.btnBOECancel.Location = New System.Drawing.Point(997, 113)
        Me.btnBOECancel.Name = "btnBOECancel"
        Me.btnBOECancel.Size = New System.Drawing.Size(68, 29)
        Me.btnBOECancel.TabIndex = 92
        Me.btnBOECancel.Text = "&Cancel"
        Me.btnBOECancel.UseVisualStyleBackColor = True
        Me.btnBOECancel.Visible = False
        '
        'txtOfficeTrackingNo
        '
        Me.txtOfficeTrackingNo.Location = New System.Drawing.Point(624, 210)
        Me.txtOfficeTrackingNo.MaxLength = 30
        Me.txtOfficeTrackingNo.Name = "txtOfficeTrackingNo"
        Me.txtOfficeTrackingNo.Size = New System.Drawing.Size(65, 20)
        Me.txtOfficeTrackingNo.TabIndex = 182
        Me.txtOfficeTrackingNo.Visible = False
        '
        'btnBOEAdd
        '
        Me.btnBOEAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnBOEAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnBOEAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBOEAdd.Image = Nothing
        Me.btnBOEAdd.Location = New System.Drawing.Point(916, 152)
        Me.btnBOEAdd.Name = "btnBOEAdd"
        Me.btnBOEAdd.Size = New System.Drawing.Size(141, 60)
        Me.btnBOEAdd.TabIndex = 90
        Me.btnBOEAdd.Text = "&Update"
        Me.btnBOEAdd.UseVisualStyleBackColor = True
        '
        'StiButton4
        '
        Me.StiButton4.BackColor = System.Drawing.Color.Transparent
        Me.StiButton4.Enabled = False
        Me.StiButton4.Image = Nothing
        Me.StiButton4.Location = New System.Drawing.Point(996, 75)
        Me.StiButton4.Name = "StiButton4"
        Me.StiButton4.Size = New System.Drawing.Size(68, 29)
        Me.StiButton4.TabIndex = 91
        Me.StiButton4.Text = "&Delete"
        Me.StiButton4.UseVisualStyleBackColor = True
        Me.StiButton4.Visible = False
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Location = New System.Drawing.Point(870, 173)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(89, 20)
        Me.KryptonLabel22.TabIndex = 109
        Me.KryptonLabel22.Values.Text = "Date Updated:"
        Me.KryptonLabel22.Visible = False
        '
        'dtpUTo
        '
        Me.dtpUTo.CustomFormat = "dd MMM yyyy"
        Me.dtpUTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpUTo.Location = New System.Drawing.Point(961, 146)
        Me.dtpUTo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dtpUTo.Name = "dtpUTo"
        Me.dtpUTo.Size = New System.Drawing.Size(102, 20)
        Me.dtpUTo.TabIndex = 106
        Me.dtpUTo.Visible = False
        '
        'dtpUFrom
        '
        Me.dtpUFrom.CustomFormat = "dd MMM yyyy"
        Me.dtpUFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpUFrom.Location = New System.Drawing.Point(960, 181)
        Me.dtpUFrom.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.dtpUFrom.Name = "dtpUFrom"
        Me.dtpUFrom.Size = New System.Drawing.Size(102, 20)
        Me.dtpUFrom.TabIndex = 105
        Me.dtpUFrom.Visible = False
        '
        'krPageCompliance
        '
        Me.krPageCompliance.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageCompliance.Controls.Add(Me.lvCompliancePending)
    End Sub

End Class
