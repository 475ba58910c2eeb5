Partial Class UIShipmentMonitoring
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Me.pnlDemurrage.Controls.Add(Me.lblDemmurrageDays)
        Me.pnlDemurrage.Controls.Add(Me.txtDemmurageCharges)
        Me.pnlDemurrage.Location = New System.Drawing.Point(4, 40)
        Me.pnlDemurrage.Name = "pnlDemurrage"
        Me.pnlDemurrage.Size = New System.Drawing.Size(717, 27)
        Me.pnlDemurrage.TabIndex = 196
        '
        'KryptonLabel68
        '
        Me.KryptonLabel68.Location = New System.Drawing.Point(440, 4)
        Me.KryptonLabel68.Name = "KryptonLabel68"
        Me.KryptonLabel68.Size = New System.Drawing.Size(89, 20)
        Me.KryptonLabel68.TabIndex = 207
        Me.KryptonLabel68.Values.Text = "Company Amt"
        '
        'txtDemurragePaidByCompany
        '
        Me.txtDemurragePaidByCompany.Location = New System.Drawing.Point(534, 1)
        Me.txtDemurragePaidByCompany.Masked = MaskedTextBox.Mask.Money
        Me.txtDemurragePaidByCompany.Name = "txtDemurragePaidByCompany"
        Me.txtDemurragePaidByCompany.Size = New System.Drawing.Size(67, 20)
        Me.txtDemurragePaidByCompany.TabIndex = 206
        Me.txtDemurragePaidByCompany.Text = "0"
        '
        'KryptonLabel67
        '
        Me.KryptonLabel67.Location = New System.Drawing.Point(282, 3)
        Me.KryptonLabel67.Name = "KryptonLabel67"
        Me.KryptonLabel67.Size = New System.Drawing.Size(71, 20)
        Me.KryptonLabel67.TabIndex = 205
        Me.KryptonLabel67.Values.Text = "Client Amt:"
        '
        'txtDemurragePaidByConsignee
        '
        Me.txtDemurragePaidByConsignee.Location = New System.Drawing.Point(359, 3)
        Me.txtDemurragePaidByConsignee.Masked = MaskedTextBox.Mask.Money
        Me.txtDemurragePaidByConsignee.Name = "txtDemurragePaidByConsignee"
        Me.txtDemurragePaidByConsignee.Size = New System.Drawing.Size(81, 20)
        Me.txtDemurragePaidByConsignee.TabIndex = 204
        Me.txtDemurragePaidByConsignee.Text = "0"
        '
        'dtpDateDemurragePaid
        '
        Me.dtpDateDemurragePaid.CustomFormat = "dd . MM . yyyy"
        Me.dtpDateDemurragePaid.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateDemurragePaid.Location = New System.Drawing.Point(607, 3)
        Me.dtpDateDemurragePaid.Name = "dtpDateDemurragePaid"
        Me.dtpDateDemurragePaid.Size = New System.Drawing.Size(105, 20)
        Me.dtpDateDemurragePaid.TabIndex = 203
        Me.dtpDateDemurragePaid.Value = New Date(2001, 1, 1, 17, 15, 0, 0)
        '
        'KryptonLabel53
        '
        Me.KryptonLabel53.Location = New System.Drawing.Point(-4, 3)
        Me.KryptonLabel53.Name = "KryptonLabel53"
        Me.KryptonLabel53.Size = New System.Drawing.Size(82, 20)
        Me.KryptonLabel53.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel53.TabIndex = 193
        Me.KryptonLabel53.Values.Text = "Demur. Days:"
        '
        'KryptonLabel54
        '
        Me.KryptonLabel54.Location = New System.Drawing.Point(107, 3)
        Me.KryptonLabel54.Name = "KryptonLabel54"
        Me.KryptonLabel54.Size = New System.Drawing.Size(101, 20)
        Me.KryptonLabel54.TabIndex = 198
        Me.KryptonLabel54.Values.Text = "Demurrage Amt:"
        '
        'lblDemmurrageDays
        '
        Me.lblDemmurrageDays.Location = New System.Drawing.Point(82, 3)
        Me.lblDemmurrageDays.Name = "lblDemmurrageDays"
        Me.lblDemmurrageDays.Size = New System.Drawing.Size(17, 20)
        Me.lblDemmurrageDays.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblDemmurrageDays.TabIndex = 192
        Me.lblDemmurrageDays.Values.Text = "0"
        '
        'txtDemmurageCharges
        '
        Me.txtDemmurageCharges.Location = New System.Drawing.Point(214, 3)
        Me.txtDemmurageCharges.Masked = MaskedTextBox.Mask.Money
        Me.txtDemmurageCharges.Name = "txtDemmurageCharges"
        Me.txtDemmurageCharges.Size = New System.Drawing.Size(70, 20)
        Me.txtDemmurageCharges.TabIndex = 98
        Me.txtDemmurageCharges.Text = "0"
        '
        'txtShippingLineCharges
        '
        Me.txtShippingLineCharges.Location = New System.Drawing.Point(214, 140)
        Me.txtShippingLineCharges.Masked = MaskedTextBox.Mask.Money
        Me.txtShippingLineCharges.Name = "txtShippingLineCharges"
        Me.txtShippingLineCharges.Size = New System.Drawing.Size(89, 20)
        Me.txtShippingLineCharges.TabIndex = 98
        Me.txtShippingLineCharges.Text = "0"
        '
        'dtpShippingLineETA
        '
        Me.dtpShippingLineETA.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpShippingLineETA.Enabled = False
        Me.dtpShippingLineETA.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpShippingLineETA.Location = New System.Drawing.Point(256, 6)
        Me.dtpShippingLineETA.Name = "dtpShippingLineETA"
        Me.dtpShippingLineETA.Size = New System.Drawing.Size(134, 20)
        Me.dtpShippingLineETA.TabIndex = 194
        Me.dtpShippingLineETA.Value = New Date(2001, 1, 1, 17, 32, 0, 0)
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.KryptonLabel49)
        Me.Panel6.Controls.Add(Me.cboShippingLineEmployee)
        Me.Panel6.Location = New System.Drawing.Point(0, 98)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(425, 32)
        Me.Panel6.TabIndex = 175
        '
        'KryptonLabel49
        '
        Me.KryptonLabel49.Location = New System.Drawing.Point(6, 5)
        Me.KryptonLabel49.Name = "KryptonLabel49"
        Me.KryptonLabel49.Size = New System.Drawing.Size(96, 20)
        Me.KryptonLabel49.TabIndex = 124
        Me.KryptonLabel49.Values.Text = "Field Operative:"
        '
        'cboShippingLineEmployee
        '
        Me.cboShippingLineEmployee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShippingLineEmployee.FormattingEnabled = True
        Me.cboShippingLineEmployee.Location = New System.Drawing.Point(112, 5)
        Me.cboShippingLineEmployee.Name = "cboShippingLineEmployee"
        Me.cboShippingLineEmployee.Size = New System.Drawing.Size(298, 21)
        Me.cboShippingLineEmployee.TabIndex = 122
        '
        'chkbxShippingLineChargesPaid
        '
        Me.chkbxShippingLineChargesPaid.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxShippingLineChargesPaid.Location = New System.Drawing.Point(326, 140)
        Me.chkbxShippingLineChargesPaid.Name = "chkbxShippingLineChargesPaid"
        Me.chkbxShippingLineChargesPaid.Size = New System.Drawing.Size(203, 20)
        Me.chkbxShippingLineChargesPaid.TabIndex = 97
        Me.chkbxShippingLineChargesPaid.Text = "Shipingline Release Charges Paid"
        Me.chkbxShippingLineChargesPaid.Values.Text = "Shipingline Release Charges Paid"
        '
        'dtpShippingReleaseDateChagesPaid
        '
        Me.dtpShippingReleaseDateChagesPaid.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpShippingReleaseDateChagesPaid.Enabled = False
        Me.dtpShippingReleaseDateChagesPaid.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpShippingReleaseDateChagesPaid.Location = New System.Drawing.Point(583, 140)
        Me.dtpShippingReleaseDateChagesPaid.Name = "dtpShippingReleaseDateChagesPaid"
        Me.dtpShippingReleaseDateChagesPaid.Size = New System.Drawing.Size(134, 20)
        Me.dtpShippingReleaseDateChagesPaid.TabIndex = 6
        Me.dtpShippingReleaseDateChagesPaid.Value = New Date(2001, 1, 1, 17, 32, 0, 0)
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Location = New System.Drawing.Point(206, 6)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(46, 13)
        Me.Label50.TabIndex = 195
        Me.Label50.Text = "E. T. A.:"
        '
        'chkbxDORelease
        '
        Me.chkbxDORelease.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxDORelease.Location = New System.Drawing.Point(582, 175)
        Me.chkbxDORelease.Name = "chkbxDORelease"
        Me.chkbxDORelease.Size = New System.Drawing.Size(95, 20)
        Me.chkbxDORelease.TabIndex = 193
        Me.chkbxDORelease.Text = "D. O. Release "
        Me.chkbxDORelease.Values.Text = "D. O. Release "
        '
        'cboShipingLineStatus
        '
        Me.cboShipingLineStatus.FormattingEnabled = True
        Me.cboShipingLineStatus.Location = New System.Drawing.Point(59, 72)
        Me.cboShipingLineStatus.MaxLength = 100
        Me.cboShipingLineStatus.Name = "cboShipingLineStatus"
        Me.cboShipingLineStatus.Size = New System.Drawing.Size(639, 21)
        Me.cboShipingLineStatus.Sorted = True
        Me.cboShipingLineStatus.TabIndex = 192
        '
        'KryptonLabel51
        '
        Me.KryptonLabel51.Location = New System.Drawing.Point(9, 71)
        Me.KryptonLabel51.Name = "KryptonLabel51"
        Me.KryptonLabel51.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel51.TabIndex = 191
        Me.KryptonLabel51.Values.Text = "Status:"
        '
        'StiComboBox1
        '
        Me.StiComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StiComboBox1.FormattingEnabled = True
        Me.StiComboBox1.Location = New System.Drawing.Point(688, 176)
        Me.StiComboBox1.Name = "StiComboBox1"
        Me.StiComboBox1.Size = New System.Drawing.Size(32, 21)
        Me.StiComboBox1.Sorted = True
        Me.StiComboBox1.TabIndex = 188
        Me.StiComboBox1.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(698, 72)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(26, 21)
        Me.Button1.TabIndex = 189
        Me.Button1.Text = "+"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'dtpDateShippiglineUpdated
        '
        Me.dtpDateShippiglineUpdated.CustomFormat = "dd . MM . yyyy"
        Me.dtpDateShippiglineUpdated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateShippiglineUpdated.Location = New System.Drawing.Point(83, 4)
        Me.dtpDateShippiglineUpdated.Name = "dtpDateShippiglineUpdated"
        Me.dtpDateShippiglineUpdated.Size = New System.Drawing.Size(115, 20)
        Me.dtpDateShippiglineUpdated.TabIndex = 186
        Me.dtpDateShippiglineUpdated.Visible = False
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Location = New System.Drawing.Point(1, 6)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(77, 13)
        Me.Label49.TabIndex = 187
        Me.Label49.Text = "Date Updated:"
        Me.Label49.Visible = False
        '
        'txtShippingLineRemarks
        '
        Me.txtShippingLineRemarks.Location = New System.Drawing.Point(147, 166)
        Me.txtShippingLineRemarks.Multiline = True
        Me.txtShippingLineRemarks.Name = "txtShippingLineRemarks"
        Me.txtShippingLineRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtShippingLineRemarks.Size = New System.Drawing.Size(411, 31)
        Me.txtShippingLineRemarks.TabIndex = 16
        '
        'KryptonLabel50
        '
        Me.KryptonLabel50.Location = New System.Drawing.Point(6, 167)
        Me.KryptonLabel50.Name = "KryptonLabel50"
        Me.KryptonLabel50.Size = New System.Drawing.Size(137, 20)
        Me.KryptonLabel50.TabIndex = 13
        Me.KryptonLabel50.Values.Text = "Shipping Line Remarks:"
        '
        'lblShipLineSaveInfo
        '
        Me.lblShipLineSaveInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblShipLineSaveInfo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShipLineSaveInfo.ForeColor = System.Drawing.Color.Red
        Me.lblShipLineSaveInfo.Location = New System.Drawing.Point(750, 184)
        Me.lblShipLineSaveInfo.Name = "lblShipLineSaveInfo"
        Me.lblShipLineSaveInfo.Size = New System.Drawing.Size(235, 31)
        Me.lblShipLineSaveInfo.TabIndex = 96
        '
        'krPageExamination
        '
        Me.krPageExamination.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageExamination.Controls.Add(Me.lvExaminationPending)
        Me.krPageExamination.Controls.Add(Me.pnlExaminationRelease)
        Me.krPageExamination.Flags = 65534
        Me.krPageExamination.LastVisibleSet = True
        Me.krPageExamination.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageExamination.Name = "krPageExamination"
        Me.krPageExamination.Size = New System.Drawing.Size(1109, 445)
        Me.krPageExamination.Text = "Examination "
        Me.krPageExamination.ToolTipTitle = "Page ToolTip"
        Me.krPageExamination.UniqueName = "D64381E28C294F743CBB084061D8A5C4"
        '
        'lvExaminationPending
        '
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn52)
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn51)
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn149)
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn93)
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn53)
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn54)
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn55)
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn57)
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn76)
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn58)
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn119)
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn122)
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn142)
        Me.lvExaminationPending.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvExaminationPending.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvExaminationPending.CellEditUseWholeCell = False
        Me.lvExaminationPending.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn52, Me.OlvColumn51, Me.OlvColumn149, Me.OlvColumn93, Me.OlvColumn53, Me.OlvColumn54, Me.OlvColumn55, Me.OlvColumn57, Me.OlvColumn76, Me.OlvColumn58, Me.OlvColumn119, Me.OlvColumn122, Me.OlvColumn142})
        Me.lvExaminationPending.ContextMenuStrip = Me.cmuExamination
        Me.lvExaminationPending.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvExaminationPending.FullRowSelect = True
        Me.lvExaminationPending.GridLines = True
        Me.lvExaminationPending.HideSelection = False
        Me.lvExaminationPending.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvExaminationPending.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvExaminationPending.Location = New System.Drawing.Point(6, 5)
        Me.lvExaminationPending.Name = "lvExaminationPending"
        Me.lvExaminationPending.ShowGroups = False
        Me.lvExaminationPending.Size = New System.Drawing.Size(1104, 214)
        Me.lvExaminationPending.TabIndex = 132
        Me.lvExaminationPending.UseCompatibleStateImageBehavior = False
        Me.lvExaminationPending.View = System.Windows.Forms.View.Details
        '
        'OlvColumn52
        '
        Me.OlvColumn52.AspectName = "client.name"
        Me.OlvColumn52.Text = "Client"
        Me.OlvColumn52.Width = 218
        '
        'OlvColumn51
        '
        Me.OlvColumn51.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn51.Text = "Bill of Lading"
        Me.OlvColumn51.Width = 138
        '
        'OlvColumn149
        '
        Me.OlvColumn149.AspectName = "norrarix.ClientBLReference"
        Me.OlvColumn149.Text = "Ref. No"
        '
        'OlvColumn93
        '
        Me.OlvColumn93.AspectName = "norrarix.container_status"
        Me.OlvColumn93.Text = "Job"
        '
        'OlvColumn53
        '
        Me.OlvColumn53.AspectName = "client.phone"
        Me.OlvColumn53.Text = "Contact No."
        Me.OlvColumn53.Width = 83
        '
        'OlvColumn54
        '
        Me.OlvColumn54.AspectName = "ClientPackage"
        Me.OlvColumn54.Text = "Package"
        Me.OlvColumn54.Width = 151
        '
        'OlvColumn55
        '
        Me.OlvColumn55.AspectName = "norrarix.oceanmaster.ContainerMix"
        Me.OlvColumn55.Text = "Containers"
        Me.OlvColumn55.Width = 116
        '
        'OlvColumn57
        '
        Me.OlvColumn57.AspectName = "norrarix.oceanmaster.dischargeterminal.name"
        Me.OlvColumn57.Text = "Terminal"
        Me.OlvColumn57.Width = 84
        '
        'OlvColumn76
        '
        Me.OlvColumn76.AspectName = "norrarix.Exm.Employee.CompleteName"
        Me.OlvColumn76.Text = "P. Handling Job"
        Me.OlvColumn76.Width = 110
        '
        'OlvColumn58
        '
        Me.OlvColumn58.AspectName = "norrarix.trackingstatus"
        Me.OlvColumn58.Text = "Status / Remarks"
        Me.OlvColumn58.Width = 180
        '
        'OlvColumn119
        '
        Me.OlvColumn119.AspectName = "norrarix.oceanmaster.eta"
        Me.OlvColumn119.AspectToStringFormat = "{0:d . MM . yyyy}"
        Me.OlvColumn119.Text = "ETA"
        Me.OlvColumn119.Width = 120
        '
        'OlvColumn122
        '
        Me.OlvColumn122.AspectName = "norrarix.DaysInPort"
        Me.OlvColumn122.Text = "Days In Port"
        Me.OlvColumn122.Width = 80
        '
        'OlvColumn142
        '
        Me.OlvColumn142.AspectName = "norrarix.DaysInDemurrage"
        Me.OlvColumn142.Text = "Dem. Days"
        '
        'cmuExamination
        '
        Me.cmuExamination.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuExamination.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmusExamShippingLine, Me.ToolStripMenuItem23, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25})
        Me.cmuExamination.Name = "cmuCCVR"
        Me.cmuExamination.Size = New System.Drawing.Size(189, 92)
        '
        'cmusExamShippingLine
        '
        Me.cmusExamShippingLine.Name = "cmusExamShippingLine"
        Me.cmusExamShippingLine.Size = New System.Drawing.Size(188, 22)
        Me.cmusExamShippingLine.Text = "Shipping Line Release"
        Me.cmusExamShippingLine.Visible = False
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem23.Text = "Delivery"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem24.Text = "Ready For Billing"
        Me.ToolStripMenuItem24.Visible = False
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem25.Text = "Billed"
        Me.ToolStripMenuItem25.Visible = False
        '
        'pnlExaminationRelease
        '
        Me.pnlExaminationRelease.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlExaminationRelease.Controls.Add(Me.lnkStandByEmpExam)
        Me.pnlExaminationRelease.Controls.Add(Me.btnRelAdd)
        Me.pnlExaminationRelease.Controls.Add(Me.Label72)
        Me.pnlExaminationRelease.Controls.Add(Me.chkbxExaminationCheckboxes)
        Me.pnlExaminationRelease.Controls.Add(Me.Label54)
        Me.pnlExaminationRelease.Controls.Add(Me.btnRelCancel)
        Me.pnlExaminationRelease.Controls.Add(Me.btnRelDelete)
        Me.pnlExaminationRelease.Controls.Add(Me.pnlRelMain)
        Me.pnlExaminationRelease.Controls.Add(Me.lblRelExamSaveInfo)
        Me.pnlExaminationRelease.Controls.Add(Me.lvRel)
        Me.pnlExaminationRelease.Location = New System.Drawing.Point(5, 227)
        Me.pnlExaminationRelease.Name = "pnlExaminationRelease"
        Me.pnlExaminationRelease.Size = New System.Drawing.Size(1100, 212)
        Me.pnlExaminationRelease.TabIndex = 0
        '
        'lnkStandByEmpExam
        '
        Me.lnkStandByEmpExam.Location = New System.Drawing.Point(940, 147)
        Me.lnkStandByEmpExam.Name = "lnkStandByEmpExam"
        Me.lnkStandByEmpExam.Size = New System.Drawing.Size(132, 20)
        Me.lnkStandByEmpExam.TabIndex = 205
        Me.lnkStandByEmpExam.Values.Text = "STANDBY EMPLOYEES"
        '
        'btnRelAdd
        '
        Me.btnRelAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnRelAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRelAdd.Image = Nothing
        Me.btnRelAdd.Location = New System.Drawing.Point(922, 96)
        Me.btnRelAdd.Name = "btnRelAdd"
        Me.btnRelAdd.Size = New System.Drawing.Size(174, 48)
        Me.btnRelAdd.TabIndex = 103
        Me.btnRelAdd.Text = "&Update"
        Me.btnRelAdd.UseVisualStyleBackColor = True
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.BackColor = System.Drawing.Color.DarkMagenta
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(926, 7)
        Me.Label72.Name = "Label72"
        Me.Label72.Padding = New System.Windows.Forms.Padding(5)
        Me.Label72.Size = New System.Drawing.Size(78, 23)
        Me.Label72.TabIndex = 204
        Me.Label72.Text = "Demurrage"
        '
        'chkbxExaminationCheckboxes
        '
        Me.chkbxExaminationCheckboxes.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxExaminationCheckboxes.Location = New System.Drawing.Point(929, 77)
        Me.chkbxExaminationCheckboxes.Name = "chkbxExaminationCheckboxes"
        Me.chkbxExaminationCheckboxes.Size = New System.Drawing.Size(110, 20)
        Me.chkbxExaminationCheckboxes.TabIndex = 203
        Me.chkbxExaminationCheckboxes.Text = "List Checkboxes"
        Me.chkbxExaminationCheckboxes.Values.Text = "List Checkboxes"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Red
        Me.Label54.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label54.Location = New System.Drawing.Point(1009, 7)
        Me.Label54.Name = "Label54"
        Me.Label54.Padding = New System.Windows.Forms.Padding(5)
        Me.Label54.Size = New System.Drawing.Size(63, 23)
        Me.Label54.TabIndex = 175
        Me.Label54.Text = "URGENT"
        '
        'btnRelCancel
        '
        Me.btnRelCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnRelCancel.Image = Nothing
        Me.btnRelCancel.Location = New System.Drawing.Point(1083, 4)
        Me.btnRelCancel.Name = "btnRelCancel"
        Me.btnRelCancel.Size = New System.Drawing.Size(68, 29)
        Me.btnRelCancel.TabIndex = 105
        Me.btnRelCancel.Text = "&Cancel"
        Me.btnRelCancel.UseVisualStyleBackColor = True
        Me.btnRelCancel.Visible = False
        '
        'btnRelDelete
        '
        Me.btnRelDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnRelDelete.Enabled = False
        Me.btnRelDelete.Image = Nothing
        Me.btnRelDelete.Location = New System.Drawing.Point(1089, 8)
        Me.btnRelDelete.Name = "btnRelDelete"
        Me.btnRelDelete.Size = New System.Drawing.Size(68, 29)
        Me.btnRelDelete.TabIndex = 104
        Me.btnRelDelete.Text = "&Delete"
        Me.btnRelDelete.UseVisualStyleBackColor = True
        Me.btnRelDelete.Visible = False
        '
        'pnlRelMain
        '
        Me.pnlRelMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlRelMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRelMain.Controls.Add(Me.KryptonLabel81)
        Me.pnlRelMain.Controls.Add(Me.txtExaminationRemarks)
        Me.pnlRelMain.Controls.Add(Me.cboExamStatus)
        Me.pnlRelMain.Controls.Add(Me.chkbxSaturday)
        Me.pnlRelMain.Controls.Add(Me.Panel10)
        Me.pnlRelMain.Controls.Add(Me.chkbxExamMDAInspection)
        Me.pnlRelMain.Controls.Add(Me.dtpExaminationDateMDAInspection)
        Me.pnlRelMain.Controls.Add(Me.lnkExamDemurrageInfo)
        Me.pnlRelMain.Controls.Add(Me.lblExamBLs)
        Me.pnlRelMain.Controls.Add(Me.KryptonLabel28)
        Me.pnlRelMain.Controls.Add(Me.cboExamDestination)
        Me.pnlRelMain.Controls.Add(Me.chkbxExamReadyForBilling)
        Me.pnlRelMain.Controls.Add(Me.chkbxExamSendEmail)
        Me.pnlRelMain.Controls.Add(Me.txtExamConsigneeEmail)
        Me.pnlRelMain.Controls.Add(Me.KryptonLabel62)
        Me.pnlRelMain.Controls.Add(Me.dtpExamEndDate1)
        Me.pnlRelMain.Controls.Add(Me.chkbxPostTerminalExam)
        Me.pnlRelMain.Controls.Add(Me.dtpExamStartDate1)
        Me.pnlRelMain.Controls.Add(Me.cboDischargeTerminal)
        Me.pnlRelMain.Controls.Add(Me.chkbxExamStart)
        Me.pnlRelMain.Controls.Add(Me.chkbxEndDate)
        Me.pnlRelMain.Controls.Add(Me.btnAddTerminal)
        Me.pnlRelMain.Controls.Add(Me.Label45)
        Me.pnlRelMain.Controls.Add(Me.dtpExamDateUpdated)
        Me.pnlRelMain.Controls.Add(Me.btnSearch)
        Me.pnlRelMain.Controls.Add(Me.Label42)
        Me.pnlRelMain.Controls.Add(Me.Label34)
        Me.pnlRelMain.Controls.Add(Me.txtTerminalCharges)
        Me.pnlRelMain.Controls.Add(Me.pnlTerminalEmployee)
        Me.pnlRelMain.Controls.Add(Me.KryptonGroupBox3)
        Me.pnlRelMain.Controls.Add(Me.Label24)
        Me.pnlRelMain.Controls.Add(Me.dtpTerminalRelDate)
        Me.pnlRelMain.Controls.Add(Me.rbExamination)
        Me.pnlRelMain.Controls.Add(Me.chkbxTerminalRelease)
        Me.pnlRelMain.Controls.Add(Me.rbScanning)
        Me.pnlRelMain.Controls.Add(Me.KryptonLabel34)
        Me.pnlRelMain.Location = New System.Drawing.Point(2, 7)
        Me.pnlRelMain.Name = "pnlRelMain"
        Me.pnlRelMain.Size = New System.Drawing.Size(918, 198)
        Me.pnlRelMain.TabIndex = 102
        '
        'KryptonLabel81
        '
        Me.KryptonLabel81.Location = New System.Drawing.Point(298, 57)
        Me.KryptonLabel81.Name = "KryptonLabel81"
        Me.KryptonLabel81.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel81.TabIndex = 212
        Me.KryptonLabel81.Values.Text = "Remarks:"
        '
        'txtExaminationRemarks
        '
        Me.txtExaminationRemarks.Location = New System.Drawing.Point(364, 56)
        Me.txtExaminationRemarks.MaxLength = 500
        Me.txtExaminationRemarks.Multiline = True
        Me.txtExaminationRemarks.Name = "txtExaminationRemarks"
        Me.txtExaminationRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtExaminationRemarks.Size = New System.Drawing.Size(541, 37)
        Me.txtExaminationRemarks.StateNormal.Content.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExaminationRemarks.TabIndex = 211
        '
        'cboExamStatus
        '
        Me.cboExamStatus.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboExamStatus.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboExamStatus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cboExamStatus.FormattingEnabled = True
        Me.cboExamStatus.Location = New System.Drawing.Point(51, 56)
        Me.cboExamStatus.MaxLength = 400
        Me.cboExamStatus.Name = "cboExamStatus"
        Me.cboExamStatus.Size = New System.Drawing.Size(224, 21)
        Me.cboExamStatus.Sorted = True
        Me.cboExamStatus.TabIndex = 210
        '
        'chkbxSaturday
        '
        Me.chkbxSaturday.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxSaturday.Location = New System.Drawing.Point(607, 110)
        Me.chkbxSaturday.Name = "chkbxSaturday"
        Me.chkbxSaturday.Size = New System.Drawing.Size(133, 18)
        Me.chkbxSaturday.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.chkbxSaturday.StateCommon.ShortText.Color2 = System.Drawing.Color.Red
        Me.chkbxSaturday.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkbxSaturday.TabIndex = 209
        Me.chkbxSaturday.Text = " Finishing Saturday"
        Me.chkbxSaturday.Values.Text = " Finishing Saturday"
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.KryptonLabel71)
        Me.Panel10.Controls.Add(Me.txtDemurrageExamPaidByCompany)
        Me.Panel10.Controls.Add(Me.KryptonLabel72)
        Me.Panel10.Controls.Add(Me.txtDemurrageExamPaidByConsignee)
        Me.Panel10.Controls.Add(Me.dtpDateDemurrageExamPaid)
        Me.Panel10.Controls.Add(Me.KryptonLabel73)
        Me.Panel10.Controls.Add(Me.KryptonLabel74)
        Me.Panel10.Controls.Add(Me.lblExamDemmurrageDays)
        Me.Panel10.Controls.Add(Me.txtDemurrageExamAmt)
        Me.Panel10.Location = New System.Drawing.Point(4, 25)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(717, 27)
        Me.Panel10.TabIndex = 208
        Me.Panel10.Visible = False
        '
        'KryptonLabel71
        '
        Me.KryptonLabel71.Location = New System.Drawing.Point(440, 4)
        Me.KryptonLabel71.Name = "KryptonLabel71"
        Me.KryptonLabel71.Size = New System.Drawing.Size(89, 20)
        Me.KryptonLabel71.TabIndex = 207
        Me.KryptonLabel71.Values.Text = "Company Amt"
        '
        'txtDemurrageExamPaidByCompany
        '
        Me.txtDemurrageExamPaidByCompany.Location = New System.Drawing.Point(534, 1)
        Me.txtDemurrageExamPaidByCompany.Masked = MaskedTextBox.Mask.Money
        Me.txtDemurrageExamPaidByCompany.Name = "txtDemurrageExamPaidByCompany"
        Me.txtDemurrageExamPaidByCompany.Size = New System.Drawing.Size(67, 20)
        Me.txtDemurrageExamPaidByCompany.TabIndex = 206
        Me.txtDemurrageExamPaidByCompany.Text = "0"
        '
        'KryptonLabel72
        '
        Me.KryptonLabel72.Location = New System.Drawing.Point(282, 3)
        Me.KryptonLabel72.Name = "KryptonLabel72"
        Me.KryptonLabel72.Size = New System.Drawing.Size(71, 20)
        Me.KryptonLabel72.TabIndex = 205
        Me.KryptonLabel72.Values.Text = "Client Amt:"
        '
        'txtDemurrageExamPaidByConsignee
        '
        Me.txtDemurrageExamPaidByConsignee.Location = New System.Drawing.Point(359, 3)
        Me.txtDemurrageExamPaidByConsignee.Masked = MaskedTextBox.Mask.Money
        Me.txtDemurrageExamPaidByConsignee.Name = "txtDemurrageExamPaidByConsignee"
        Me.txtDemurrageExamPaidByConsignee.Size = New System.Drawing.Size(81, 20)
        Me.txtDemurrageExamPaidByConsignee.TabIndex = 204
        Me.txtDemurrageExamPaidByConsignee.Text = "0"
        '
        'dtpDateDemurrageExamPaid
        '
        Me.dtpDateDemurrageExamPaid.CustomFormat = "dd . MM . yyyy"
        Me.dtpDateDemurrageExamPaid.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateDemurrageExamPaid.Location = New System.Drawing.Point(607, 3)
        Me.dtpDateDemurrageExamPaid.Name = "dtpDateDemurrageExamPaid"
        Me.dtpDateDemurrageExamPaid.Size = New System.Drawing.Size(105, 20)
        Me.dtpDateDemurrageExamPaid.TabIndex = 203
        Me.dtpDateDemurrageExamPaid.Value = New Date(2001, 1, 1, 17, 15, 0, 0)
        '
        'KryptonLabel73
        '
        Me.KryptonLabel73.Location = New System.Drawing.Point(-3, 3)
        Me.KryptonLabel73.Name = "KryptonLabel73"
        Me.KryptonLabel73.Size = New System.Drawing.Size(82, 20)
        Me.KryptonLabel73.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel73.TabIndex = 193
        Me.KryptonLabel73.Values.Text = "Demur. Days:"
        '
        'KryptonLabel74
        '
        Me.KryptonLabel74.Location = New System.Drawing.Point(107, 3)
        Me.KryptonLabel74.Name = "KryptonLabel74"
        Me.KryptonLabel74.Size = New System.Drawing.Size(101, 20)
        Me.KryptonLabel74.TabIndex = 198
        Me.KryptonLabel74.Values.Text = "Demurrage Amt:"
        '
        'lblExamDemmurrageDays
        '
        Me.lblExamDemmurrageDays.Location = New System.Drawing.Point(82, 3)
        Me.lblExamDemmurrageDays.Name = "lblExamDemmurrageDays"
        Me.lblExamDemmurrageDays.Size = New System.Drawing.Size(17, 20)
        Me.lblExamDemmurrageDays.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblExamDemmurrageDays.TabIndex = 192
        Me.lblExamDemmurrageDays.Values.Text = "0"
        '
        'txtDemurrageExamAmt
        '
        Me.txtDemurrageExamAmt.Location = New System.Drawing.Point(214, 3)
        Me.txtDemurrageExamAmt.Masked = MaskedTextBox.Mask.Money
        Me.txtDemurrageExamAmt.Name = "txtDemurrageExamAmt"
        Me.txtDemurrageExamAmt.Size = New System.Drawing.Size(70, 20)
        Me.txtDemurrageExamAmt.TabIndex = 98
        Me.txtDemurrageExamAmt.Text = "0"
        '
        'chkbxExamMDAInspection
        '
        Me.chkbxExamMDAInspection.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxExamMDAInspection.Location = New System.Drawing.Point(705, 137)
        Me.chkbxExamMDAInspection.Name = "chkbxExamMDAInspection"
        Me.chkbxExamMDAInspection.Size = New System.Drawing.Size(111, 20)
        Me.chkbxExamMDAInspection.TabIndex = 101
        Me.chkbxExamMDAInspection.Text = "MDA Inspection"
        Me.chkbxExamMDAInspection.Values.Text = "MDA Inspection"
        '
        'dtpExaminationDateMDAInspection
        '
        Me.dtpExaminationDateMDAInspection.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpExaminationDateMDAInspection.Enabled = False
        Me.dtpExaminationDateMDAInspection.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpExaminationDateMDAInspection.Location = New System.Drawing.Point(704, 159)
        Me.dtpExaminationDateMDAInspection.Name = "dtpExaminationDateMDAInspection"
        Me.dtpExaminationDateMDAInspection.Size = New System.Drawing.Size(134, 20)
        Me.dtpExaminationDateMDAInspection.TabIndex = 102
        Me.dtpExaminationDateMDAInspection.Value = New Date(2001, 1, 1, 17, 32, 0, 0)
        '
        'lnkExamDemurrageInfo
        '
        Me.lnkExamDemurrageInfo.AutoSize = True
        Me.lnkExamDemurrageInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkExamDemurrageInfo.LinkColor = System.Drawing.Color.Red
        Me.lnkExamDemurrageInfo.Location = New System.Drawing.Point(468, 4)
        Me.lnkExamDemurrageInfo.Name = "lnkExamDemurrageInfo"
        Me.lnkExamDemurrageInfo.Size = New System.Drawing.Size(217, 17)
        Me.lnkExamDemurrageInfo.TabIndex = 207
        Me.lnkExamDemurrageInfo.TabStop = True
        Me.lnkExamDemurrageInfo.Text = "DEMURRAGE INFORMATION"
        Me.lnkExamDemurrageInfo.Visible = False
        '
        'lblExamBLs
        '
        Me.lblExamBLs.AutoSize = True
        Me.lblExamBLs.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExamBLs.ForeColor = System.Drawing.Color.Crimson
        Me.lblExamBLs.Location = New System.Drawing.Point(155, 4)
        Me.lblExamBLs.Name = "lblExamBLs"
        Me.lblExamBLs.Size = New System.Drawing.Size(12, 17)
        Me.lblExamBLs.TabIndex = 198
        Me.lblExamBLs.Text = "."
        '
        'KryptonLabel28
        '
        Me.KryptonLabel28.Location = New System.Drawing.Point(335, 110)
        Me.KryptonLabel28.Name = "KryptonLabel28"
        Me.KryptonLabel28.Size = New System.Drawing.Size(75, 20)
        Me.KryptonLabel28.TabIndex = 197
        Me.KryptonLabel28.Values.Text = "Destination:"
        '
        'cboExamDestination
        '
        Me.cboExamDestination.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExamDestination.FormattingEnabled = True
        Me.cboExamDestination.Items.AddRange(New Object() {"", "DIRECT", "FREEZONE", "WAREHOUSE"})
        Me.cboExamDestination.Location = New System.Drawing.Point(415, 109)
        Me.cboExamDestination.Name = "cboExamDestination"
        Me.cboExamDestination.Size = New System.Drawing.Size(160, 21)
        Me.cboExamDestination.TabIndex = 196
        '
        'chkbxExamReadyForBilling
        '
        Me.chkbxExamReadyForBilling.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxExamReadyForBilling.Location = New System.Drawing.Point(769, 109)
        Me.chkbxExamReadyForBilling.Name = "chkbxExamReadyForBilling"
        Me.chkbxExamReadyForBilling.Size = New System.Drawing.Size(118, 20)
        Me.chkbxExamReadyForBilling.TabIndex = 195
        Me.chkbxExamReadyForBilling.Text = " Ready For Billing"
        Me.chkbxExamReadyForBilling.Values.Text = " Ready For Billing"
        '
        'chkbxExamSendEmail
        '
        Me.chkbxExamSendEmail.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxExamSendEmail.Location = New System.Drawing.Point(378, 169)
        Me.chkbxExamSendEmail.Name = "chkbxExamSendEmail"
        Me.chkbxExamSendEmail.Size = New System.Drawing.Size(83, 20)
        Me.chkbxExamSendEmail.TabIndex = 194
        Me.chkbxExamSendEmail.Text = "Send Email"
        Me.chkbxExamSendEmail.Values.Text = "Send Email"
        '
        'txtExamConsigneeEmail
        '
        Me.txtExamConsigneeEmail.Location = New System.Drawing.Point(250, 169)
        Me.txtExamConsigneeEmail.MaxLength = 45
        Me.txtExamConsigneeEmail.Name = "txtExamConsigneeEmail"
        Me.txtExamConsigneeEmail.ReadOnly = True
        Me.txtExamConsigneeEmail.Size = New System.Drawing.Size(122, 23)
        Me.txtExamConsigneeEmail.StateNormal.Content.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExamConsigneeEmail.TabIndex = 193
        '
        'KryptonLabel62
        '
        Me.KryptonLabel62.Location = New System.Drawing.Point(205, 169)
        Me.KryptonLabel62.Name = "KryptonLabel62"
        Me.KryptonLabel62.Size = New System.Drawing.Size(42, 20)
        Me.KryptonLabel62.TabIndex = 192
        Me.KryptonLabel62.Values.Text = "Email:"
        '
        'dtpExamEndDate1
        '
        Me.dtpExamEndDate1.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpExamEndDate1.Enabled = False
        Me.dtpExamEndDate1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpExamEndDate1.Location = New System.Drawing.Point(149, 113)
        Me.dtpExamEndDate1.Name = "dtpExamEndDate1"
        Me.dtpExamEndDate1.Size = New System.Drawing.Size(134, 20)
        Me.dtpExamEndDate1.TabIndex = 103
        Me.dtpExamEndDate1.Value = New Date(2001, 1, 1, 17, 32, 0, 0)
        '
        'chkbxPostTerminalExam
        '
        Me.chkbxPostTerminalExam.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxPostTerminalExam.Location = New System.Drawing.Point(287, 4)
        Me.chkbxPostTerminalExam.Name = "chkbxPostTerminalExam"
        Me.chkbxPostTerminalExam.Size = New System.Drawing.Size(172, 20)
        Me.chkbxPostTerminalExam.TabIndex = 191
        Me.chkbxPostTerminalExam.Text = "Advance Terminal Payment"
        Me.chkbxPostTerminalExam.Values.Text = "Advance Terminal Payment"
        Me.chkbxPostTerminalExam.Visible = False
        '
        'dtpExamStartDate1
        '
        Me.dtpExamStartDate1.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpExamStartDate1.Enabled = False
        Me.dtpExamStartDate1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpExamStartDate1.Location = New System.Drawing.Point(149, 85)
        Me.dtpExamStartDate1.Name = "dtpExamStartDate1"
        Me.dtpExamStartDate1.Size = New System.Drawing.Size(134, 20)
        Me.dtpExamStartDate1.TabIndex = 99
        Me.dtpExamStartDate1.Value = New Date(2001, 1, 1, 17, 32, 0, 0)
        '
        'cboDischargeTerminal
        '
        Me.cboDischargeTerminal.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDischargeTerminal.FormattingEnabled = True
        Me.cboDischargeTerminal.Location = New System.Drawing.Point(53, 170)
        Me.cboDischargeTerminal.Name = "cboDischargeTerminal"
        Me.cboDischargeTerminal.Size = New System.Drawing.Size(105, 21)
        Me.cboDischargeTerminal.Sorted = True
        Me.cboDischargeTerminal.TabIndex = 188
        '
        'chkbxExamStart
        '
        Me.chkbxExamStart.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxExamStart.Location = New System.Drawing.Point(5, 85)
        Me.chkbxExamStart.Name = "chkbxExamStart"
        Me.chkbxExamStart.Size = New System.Drawing.Size(143, 20)
        Me.chkbxExamStart.TabIndex = 98
        Me.chkbxExamStart.Text = "Exam/Scan Start Date:"
        Me.chkbxExamStart.Values.Text = "Exam/Scan Start Date:"
        '
        'chkbxEndDate
        '
        Me.chkbxEndDate.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxEndDate.Location = New System.Drawing.Point(5, 113)
        Me.chkbxEndDate.Name = "chkbxEndDate"
        Me.chkbxEndDate.Size = New System.Drawing.Size(138, 20)
        Me.chkbxEndDate.TabIndex = 98
        Me.chkbxEndDate.Text = "Exam/Scan End Date:"
        Me.chkbxEndDate.Values.Text = "Exam/Scan End Date:"
        '
        'btnAddTerminal
        '
        Me.btnAddTerminal.Location = New System.Drawing.Point(166, 170)
        Me.btnAddTerminal.Name = "btnAddTerminal"
        Me.btnAddTerminal.Size = New System.Drawing.Size(26, 21)
        Me.btnAddTerminal.TabIndex = 189
        Me.btnAddTerminal.Text = "+"
        Me.btnAddTerminal.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Location = New System.Drawing.Point(2, 172)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(50, 13)
        Me.Label45.TabIndex = 190
        Me.Label45.Text = "Terminal:"
        '
        'dtpExamDateUpdated
        '
        Me.dtpExamDateUpdated.Location = New System.Drawing.Point(248, 4)
        Me.dtpExamDateUpdated.Name = "dtpExamDateUpdated"
        Me.dtpExamDateUpdated.Size = New System.Drawing.Size(29, 20)
        Me.dtpExamDateUpdated.TabIndex = 186
        Me.dtpExamDateUpdated.Visible = False
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(833, 3)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(72, 24)
        Me.btnSearch.TabIndex = 102
        Me.btnSearch.Values.Text = "Search BL"
        Me.btnSearch.Visible = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Location = New System.Drawing.Point(168, 4)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(77, 13)
        Me.Label42.TabIndex = 187
        Me.Label42.Text = "Date Updated:"
        Me.Label42.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Location = New System.Drawing.Point(465, 171)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(92, 13)
        Me.Label34.TabIndex = 177
        Me.Label34.Text = "Terminal Charges:"
        '
        'txtTerminalCharges
        '
        Me.txtTerminalCharges.Location = New System.Drawing.Point(563, 167)
        Me.txtTerminalCharges.Masked = MaskedTextBox.Mask.Money
        Me.txtTerminalCharges.Name = "txtTerminalCharges"
        Me.txtTerminalCharges.Size = New System.Drawing.Size(92, 20)
        Me.txtTerminalCharges.TabIndex = 176
        Me.txtTerminalCharges.Text = "0"
        '
        'pnlTerminalEmployee
        '
        Me.pnlTerminalEmployee.Controls.Add(Me.KryptonLabel44)
        Me.pnlTerminalEmployee.Controls.Add(Me.cboExaminationEmployee)
        Me.pnlTerminalEmployee.Location = New System.Drawing.Point(3, 140)
        Me.pnlTerminalEmployee.Name = "pnlTerminalEmployee"
        Me.pnlTerminalEmployee.Size = New System.Drawing.Size(308, 24)
        Me.pnlTerminalEmployee.TabIndex = 175
        '
        'KryptonLabel44
        '
        Me.KryptonLabel44.Location = New System.Drawing.Point(4, 3)
        Me.KryptonLabel44.Name = "KryptonLabel44"
        Me.KryptonLabel44.Size = New System.Drawing.Size(96, 20)
        Me.KryptonLabel44.TabIndex = 124
        Me.KryptonLabel44.Values.Text = "Field Operative:"
        '
        'cboExaminationEmployee
        '
        Me.cboExaminationEmployee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboExaminationEmployee.FormattingEnabled = True
        Me.cboExaminationEmployee.Location = New System.Drawing.Point(99, 3)
        Me.cboExaminationEmployee.Name = "cboExaminationEmployee"
        Me.cboExaminationEmployee.Size = New System.Drawing.Size(206, 21)
        Me.cboExaminationEmployee.TabIndex = 122
        '
        'KryptonGroupBox3
        '
        Me.KryptonGroupBox3.Location = New System.Drawing.Point(222, 191)
        Me.KryptonGroupBox3.Name = "KryptonGroupBox3"
        '
        'KryptonGroupBox3.Panel
        '
        Me.KryptonGroupBox3.Panel.Controls.Add(Me.Label33)
        Me.KryptonGroupBox3.Panel.Controls.Add(Me.txtShippinlineCharges)
        Me.KryptonGroupBox3.Panel.Controls.Add(Me.chkbxShipRelease)
        Me.KryptonGroupBox3.Panel.Controls.Add(Me.dtpShipRelDate)
        Me.KryptonGroupBox3.Panel.Controls.Add(Me.Label22)
        Me.KryptonGroupBox3.Size = New System.Drawing.Size(214, 35)
        Me.KryptonGroupBox3.TabIndex = 102
        Me.KryptonGroupBox3.Text = "Release Charges"
        Me.KryptonGroupBox3.Values.Heading = "Release Charges"
        Me.KryptonGroupBox3.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Location = New System.Drawing.Point(7, 36)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(112, 13)
        Me.Label33.TabIndex = 99
        Me.Label33.Text = "Shipping line Charges:"
        '
        'txtShippinlineCharges
        '
        Me.txtShippinlineCharges.Location = New System.Drawing.Point(125, 32)
        Me.txtShippinlineCharges.Masked = MaskedTextBox.Mask.Money
        Me.txtShippinlineCharges.Name = "txtShippinlineCharges"
        Me.txtShippinlineCharges.Size = New System.Drawing.Size(143, 20)
        Me.txtShippinlineCharges.TabIndex = 98
        Me.txtShippinlineCharges.Text = "0"
        '
        'chkbxShipRelease
        '
        Me.chkbxShipRelease.Checked = True
        Me.chkbxShipRelease.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbxShipRelease.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxShipRelease.Location = New System.Drawing.Point(4, 6)
        Me.chkbxShipRelease.Name = "chkbxShipRelease"
        Me.chkbxShipRelease.Size = New System.Drawing.Size(211, 20)
        Me.chkbxShipRelease.TabIndex = 97
        Me.chkbxShipRelease.Text = "Shipingline Release (Charges Paid)"
        Me.chkbxShipRelease.Values.Text = "Shipingline Release (Charges Paid)"
        '
        'dtpShipRelDate
        '
        Me.dtpShipRelDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpShipRelDate.Enabled = False
        Me.dtpShipRelDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpShipRelDate.Location = New System.Drawing.Point(259, 8)
        Me.dtpShipRelDate.Name = "dtpShipRelDate"
        Me.dtpShipRelDate.Size = New System.Drawing.Size(134, 20)
        Me.dtpShipRelDate.TabIndex = 6
        Me.dtpShipRelDate.Value = New Date(2001, 1, 1, 17, 32, 0, 0)
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(220, 8)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(33, 13)
        Me.Label22.TabIndex = 7
        Me.Label22.Text = "Date:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(515, 140)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(33, 13)
        Me.Label24.TabIndex = 8
        Me.Label24.Text = "Date:"
        '
        'dtpTerminalRelDate
        '
        Me.dtpTerminalRelDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTerminalRelDate.Enabled = False
        Me.dtpTerminalRelDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTerminalRelDate.Location = New System.Drawing.Point(553, 137)
        Me.dtpTerminalRelDate.Name = "dtpTerminalRelDate"
        Me.dtpTerminalRelDate.Size = New System.Drawing.Size(134, 20)
        Me.dtpTerminalRelDate.TabIndex = 9
        Me.dtpTerminalRelDate.Value = New Date(2001, 1, 1, 17, 32, 0, 0)
        '
        'rbExamination
        '
        Me.rbExamination.Enabled = False
        Me.rbExamination.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.rbExamination.Location = New System.Drawing.Point(54, 4)
        Me.rbExamination.Name = "rbExamination"
        Me.rbExamination.Size = New System.Drawing.Size(95, 20)
        Me.rbExamination.TabIndex = 15
        Me.rbExamination.Values.Text = "Examination"
        '
        'chkbxTerminalRelease
        '
        Me.chkbxTerminalRelease.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxTerminalRelease.Location = New System.Drawing.Point(319, 138)
        Me.chkbxTerminalRelease.Name = "chkbxTerminalRelease"
        Me.chkbxTerminalRelease.Size = New System.Drawing.Size(197, 20)
        Me.chkbxTerminalRelease.TabIndex = 97
        Me.chkbxTerminalRelease.Text = "Terminal Release (Charges Paid)"
        Me.chkbxTerminalRelease.Values.Text = "Terminal Release (Charges Paid)"
        '
        'rbScanning
        '
        Me.rbScanning.Enabled = False
        Me.rbScanning.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.rbScanning.Location = New System.Drawing.Point(3, 4)
        Me.rbScanning.Name = "rbScanning"
        Me.rbScanning.Size = New System.Drawing.Size(49, 20)
        Me.rbScanning.TabIndex = 15
        Me.rbScanning.Values.Text = "Scan"
        '
        'KryptonLabel34
        '
        Me.KryptonLabel34.Location = New System.Drawing.Point(3, 58)
        Me.KryptonLabel34.Name = "KryptonLabel34"
        Me.KryptonLabel34.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel34.TabIndex = 13
        Me.KryptonLabel34.Values.Text = "Status:"
    End Sub

End Class
