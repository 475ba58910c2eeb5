Partial Class UIShipmentMonitoring
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Me.krPageCompliance.Controls.Add(Me.pnlCompliance)
        Me.krPageCompliance.Flags = 65534
        Me.krPageCompliance.LastVisibleSet = True
        Me.krPageCompliance.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageCompliance.Name = "krPageCompliance"
        Me.krPageCompliance.Size = New System.Drawing.Size(1109, 445)
        Me.krPageCompliance.Text = "Verification /Manifest Matching"
        Me.krPageCompliance.ToolTipTitle = "Page ToolTip"
        Me.krPageCompliance.UniqueName = "7962A84D345F4F575D97BFF23386C183"
        '
        'lvCompliancePending
        '
        Me.lvCompliancePending.AllColumns.Add(Me.OlvColumn43)
        Me.lvCompliancePending.AllColumns.Add(Me.OlvColumn90)
        Me.lvCompliancePending.AllColumns.Add(Me.OlvColumn44)
        Me.lvCompliancePending.AllColumns.Add(Me.OlvColumn45)
        Me.lvCompliancePending.AllColumns.Add(Me.OlvColumn46)
        Me.lvCompliancePending.AllColumns.Add(Me.OlvColumn49)
        Me.lvCompliancePending.AllColumns.Add(Me.OlvColumn47)
        Me.lvCompliancePending.AllColumns.Add(Me.OlvColumn31)
        Me.lvCompliancePending.AllColumns.Add(Me.OlvColumn50)
        Me.lvCompliancePending.AllColumns.Add(Me.OlvColumn111)
        Me.lvCompliancePending.AllColumns.Add(Me.OlvColumn120)
        Me.lvCompliancePending.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvCompliancePending.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvCompliancePending.CellEditUseWholeCell = False
        Me.lvCompliancePending.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn43, Me.OlvColumn90, Me.OlvColumn44, Me.OlvColumn45, Me.OlvColumn46, Me.OlvColumn49, Me.OlvColumn47, Me.OlvColumn31, Me.OlvColumn50, Me.OlvColumn111, Me.OlvColumn120})
        Me.lvCompliancePending.ContextMenuStrip = Me.cmuCompliance
        Me.lvCompliancePending.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvCompliancePending.FullRowSelect = True
        Me.lvCompliancePending.GridLines = True
        Me.lvCompliancePending.HideSelection = False
        Me.lvCompliancePending.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvCompliancePending.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvCompliancePending.Location = New System.Drawing.Point(3, 2)
        Me.lvCompliancePending.Name = "lvCompliancePending"
        Me.lvCompliancePending.ShowGroups = False
        Me.lvCompliancePending.Size = New System.Drawing.Size(1104, 198)
        Me.lvCompliancePending.TabIndex = 131
        Me.lvCompliancePending.UseCellFormatEvents = True
        Me.lvCompliancePending.UseCompatibleStateImageBehavior = False
        Me.lvCompliancePending.View = System.Windows.Forms.View.Details
        '
        'OlvColumn43
        '
        Me.OlvColumn43.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn43.Text = "Bill of Lading"
        Me.OlvColumn43.Width = 138
        '
        'OlvColumn90
        '
        Me.OlvColumn90.AspectName = "norrarix.container_status"
        Me.OlvColumn90.Text = "Job"
        '
        'OlvColumn44
        '
        Me.OlvColumn44.AspectName = "client.name"
        Me.OlvColumn44.IsEditable = False
        Me.OlvColumn44.Text = "Client"
        Me.OlvColumn44.Width = 180
        '
        'OlvColumn45
        '
        Me.OlvColumn45.AspectName = "client.phone"
        Me.OlvColumn45.IsEditable = False
        Me.OlvColumn45.Text = "Contact No."
        Me.OlvColumn45.Width = 83
        '
        'OlvColumn46
        '
        Me.OlvColumn46.AspectName = "ClientPackage"
        Me.OlvColumn46.IsEditable = False
        Me.OlvColumn46.Text = "Package"
        Me.OlvColumn46.Width = 145
        '
        'OlvColumn49
        '
        Me.OlvColumn49.AspectName = "norrarix.boe.datedutypaid"
        Me.OlvColumn49.AspectToStringFormat = "{0:D}"
        Me.OlvColumn49.IsEditable = False
        Me.OlvColumn49.Text = "Date Duty Paid"
        Me.OlvColumn49.Width = 153
        '
        'OlvColumn47
        '
        Me.OlvColumn47.AspectName = "norrarix.oceanmaster.ContainerMix"
        Me.OlvColumn47.IsEditable = False
        Me.OlvColumn47.Text = "Containers"
        Me.OlvColumn47.Width = 99
        '
        'OlvColumn31
        '
        Me.OlvColumn31.AspectName = "norrarix.com.Employee.CompleteName"
        Me.OlvColumn31.Text = "P. Handling"
        Me.OlvColumn31.Width = 134
        '
        'OlvColumn50
        '
        Me.OlvColumn50.AspectName = "norrarix.trackingstatus"
        Me.OlvColumn50.IsEditable = False
        Me.OlvColumn50.Text = "Status"
        Me.OlvColumn50.Width = 170
        '
        'OlvColumn111
        '
        Me.OlvColumn111.AspectName = "norrarix.oceanmaster.eta"
        Me.OlvColumn111.AspectToStringFormat = "{0:d . MM . yyyy}"
        Me.OlvColumn111.Text = "ETA"
        Me.OlvColumn111.Width = 120
        '
        'OlvColumn120
        '
        Me.OlvColumn120.AspectName = "norrarix.DaysInPort"
        Me.OlvColumn120.Text = "Days In Port"
        '
        'cmuCompliance
        '
        Me.cmuCompliance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuCompliance.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmusComplianceDeclaration, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.cmusAccountsBillCom})
        Me.cmuCompliance.Name = "cmuCCVR"
        Me.cmuCompliance.Size = New System.Drawing.Size(189, 114)
        '
        'cmusComplianceDeclaration
        '
        Me.cmusComplianceDeclaration.Name = "cmusComplianceDeclaration"
        Me.cmusComplianceDeclaration.Size = New System.Drawing.Size(188, 22)
        Me.cmusComplianceDeclaration.Text = "Declaration"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem16.Text = "Shipping Line Release"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem17.Text = "Examination"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem18.Text = "Delivery"
        Me.ToolStripMenuItem18.Visible = False
        '
        'cmusAccountsBillCom
        '
        Me.cmusAccountsBillCom.Name = "cmusAccountsBillCom"
        Me.cmusAccountsBillCom.Size = New System.Drawing.Size(188, 22)
        Me.cmusAccountsBillCom.Text = "Billed"
        Me.cmusAccountsBillCom.Visible = False
        '
        'pnlCompliance
        '
        Me.pnlCompliance.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCompliance.Controls.Add(Me.chkbxComplianceCheckboxes)
        Me.pnlCompliance.Controls.Add(Me.Label55)
        Me.pnlCompliance.Controls.Add(Me.Label29)
        Me.pnlCompliance.Controls.Add(Me.lblcomplianceSaveResults)
        Me.pnlCompliance.Controls.Add(Me.lvCompliance)
        Me.pnlCompliance.Controls.Add(Me.btnComplianceCancel)
        Me.pnlCompliance.Controls.Add(Me.pnlComplianceMain)
        Me.pnlCompliance.Controls.Add(Me.btnComplianceAdd)
        Me.pnlCompliance.Controls.Add(Me.StiButton5)
        Me.pnlCompliance.Controls.Add(Me.KryptonLabel42)
        Me.pnlCompliance.Location = New System.Drawing.Point(3, 201)
        Me.pnlCompliance.Name = "pnlCompliance"
        Me.pnlCompliance.Size = New System.Drawing.Size(1103, 240)
        Me.pnlCompliance.TabIndex = 0
        '
        'chkbxComplianceCheckboxes
        '
        Me.chkbxComplianceCheckboxes.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxComplianceCheckboxes.Location = New System.Drawing.Point(888, 24)
        Me.chkbxComplianceCheckboxes.Name = "chkbxComplianceCheckboxes"
        Me.chkbxComplianceCheckboxes.Size = New System.Drawing.Size(110, 20)
        Me.chkbxComplianceCheckboxes.TabIndex = 178
        Me.chkbxComplianceCheckboxes.Text = "List Checkboxes"
        Me.chkbxComplianceCheckboxes.Values.Text = "List Checkboxes"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Red
        Me.Label55.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label55.Location = New System.Drawing.Point(1002, 80)
        Me.Label55.Name = "Label55"
        Me.Label55.Padding = New System.Windows.Forms.Padding(5)
        Me.Label55.Size = New System.Drawing.Size(63, 23)
        Me.Label55.TabIndex = 174
        Me.Label55.Text = "URGENT"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(737, 9)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(133, 13)
        Me.Label29.TabIndex = 96
        Me.Label29.Text = "AWAITING COMPLIANCE"
        '
        'lblcomplianceSaveResults
        '
        Me.lblcomplianceSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblcomplianceSaveResults.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcomplianceSaveResults.ForeColor = System.Drawing.Color.GreenYellow
        Me.lblcomplianceSaveResults.Location = New System.Drawing.Point(765, 199)
        Me.lblcomplianceSaveResults.Name = "lblcomplianceSaveResults"
        Me.lblcomplianceSaveResults.Size = New System.Drawing.Size(166, 36)
        Me.lblcomplianceSaveResults.TabIndex = 95
        '
        'lvCompliance
        '
        Me.lvCompliance.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader14, Me.ColumnHeader15})
        Me.lvCompliance.FullRowSelect = True
        Me.lvCompliance.HideSelection = False
        Me.lvCompliance.Location = New System.Drawing.Point(731, 53)
        Me.lvCompliance.Name = "lvCompliance"
        Me.lvCompliance.Size = New System.Drawing.Size(253, 66)
        Me.lvCompliance.TabIndex = 4
        Me.lvCompliance.UseCompatibleStateImageBehavior = False
        Me.lvCompliance.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Compliance Date"
        Me.ColumnHeader14.Width = 111
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "Compliance Officer"
        Me.ColumnHeader15.Width = 111
        '
        'btnComplianceCancel
        '
        Me.btnComplianceCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnComplianceCancel.Image = Nothing
        Me.btnComplianceCancel.Location = New System.Drawing.Point(1002, 123)
        Me.btnComplianceCancel.Name = "btnComplianceCancel"
        Me.btnComplianceCancel.Size = New System.Drawing.Size(68, 29)
        Me.btnComplianceCancel.TabIndex = 7
        Me.btnComplianceCancel.Text = "&Cancel"
        Me.btnComplianceCancel.UseVisualStyleBackColor = True
        Me.btnComplianceCancel.Visible = False
        '
        'pnlComplianceMain
        '
        Me.pnlComplianceMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlComplianceMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlComplianceMain.Controls.Add(Me.chkbxComSendEmail)
        Me.pnlComplianceMain.Controls.Add(Me.txtComConsigneeEmail)
        Me.pnlComplianceMain.Controls.Add(Me.KryptonLabel60)
        Me.pnlComplianceMain.Controls.Add(Me.Panel2)
        Me.pnlComplianceMain.Controls.Add(Me.dtpComplianceOrderRequested)
        Me.pnlComplianceMain.Controls.Add(Me.dtpComplianceDateDOIssued)
        Me.pnlComplianceMain.Controls.Add(Me.chkbxDOIssued)
        Me.pnlComplianceMain.Controls.Add(Me.chkbxComplianceDeliveryOrderRequested)
        Me.pnlComplianceMain.Controls.Add(Me.KryptonLabel32)
        Me.pnlComplianceMain.Controls.Add(Me.pnlScanOrExamination)
        Me.pnlComplianceMain.Controls.Add(Me.txtDeliveryReason)
        Me.pnlComplianceMain.Controls.Add(Me.KryptonLabel29)
        Me.pnlComplianceMain.Controls.Add(Me.cboComplianceStatus)
        Me.pnlComplianceMain.Controls.Add(Me.Panel1)
        Me.pnlComplianceMain.Controls.Add(Me.Label19)
        Me.pnlComplianceMain.Controls.Add(Me.Label21)
        Me.pnlComplianceMain.Controls.Add(Me.pnlDeliveryAllowed)
        Me.pnlComplianceMain.Controls.Add(Me.txtExamOfficer)
        Me.pnlComplianceMain.Controls.Add(Me.txtComplianceOfficer)
        Me.pnlComplianceMain.Location = New System.Drawing.Point(6, 6)
        Me.pnlComplianceMain.Name = "pnlComplianceMain"
        Me.pnlComplianceMain.Size = New System.Drawing.Size(720, 229)
        Me.pnlComplianceMain.TabIndex = 4
        '
        'chkbxComSendEmail
        '
        Me.chkbxComSendEmail.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxComSendEmail.Location = New System.Drawing.Point(624, 182)
        Me.chkbxComSendEmail.Name = "chkbxComSendEmail"
        Me.chkbxComSendEmail.Size = New System.Drawing.Size(83, 20)
        Me.chkbxComSendEmail.TabIndex = 194
        Me.chkbxComSendEmail.Text = "Send Email"
        Me.chkbxComSendEmail.Values.Text = "Send Email"
        '
        'txtComConsigneeEmail
        '
        Me.txtComConsigneeEmail.Location = New System.Drawing.Point(447, 182)
        Me.txtComConsigneeEmail.MaxLength = 45
        Me.txtComConsigneeEmail.Name = "txtComConsigneeEmail"
        Me.txtComConsigneeEmail.ReadOnly = True
        Me.txtComConsigneeEmail.Size = New System.Drawing.Size(173, 23)
        Me.txtComConsigneeEmail.StateNormal.Content.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComConsigneeEmail.TabIndex = 193
        '
        'KryptonLabel60
        '
        Me.KryptonLabel60.Location = New System.Drawing.Point(402, 185)
        Me.KryptonLabel60.Name = "KryptonLabel60"
        Me.KryptonLabel60.Size = New System.Drawing.Size(42, 20)
        Me.KryptonLabel60.TabIndex = 192
        Me.KryptonLabel60.Values.Text = "Email:"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.KryptonLabel45)
        Me.Panel2.Controls.Add(Me.cboCompliancePersonnel)
        Me.Panel2.Location = New System.Drawing.Point(383, 146)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(335, 29)
        Me.Panel2.TabIndex = 176
        '
        'KryptonLabel45
        '
        Me.KryptonLabel45.Location = New System.Drawing.Point(3, 5)
        Me.KryptonLabel45.Name = "KryptonLabel45"
        Me.KryptonLabel45.Size = New System.Drawing.Size(96, 20)
        Me.KryptonLabel45.TabIndex = 124
        Me.KryptonLabel45.Values.Text = "Field Operative:"
        '
        'cboCompliancePersonnel
        '
        Me.cboCompliancePersonnel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCompliancePersonnel.FormattingEnabled = True
        Me.cboCompliancePersonnel.Location = New System.Drawing.Point(105, 3)
        Me.cboCompliancePersonnel.Name = "cboCompliancePersonnel"
        Me.cboCompliancePersonnel.Size = New System.Drawing.Size(219, 21)
        Me.cboCompliancePersonnel.Sorted = True
        Me.cboCompliancePersonnel.TabIndex = 122
        '
        'dtpComplianceOrderRequested
        '
        Me.dtpComplianceOrderRequested.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpComplianceOrderRequested.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpComplianceOrderRequested.Location = New System.Drawing.Point(140, 206)
        Me.dtpComplianceOrderRequested.Name = "dtpComplianceOrderRequested"
        Me.dtpComplianceOrderRequested.Size = New System.Drawing.Size(160, 20)
        Me.dtpComplianceOrderRequested.TabIndex = 174
        Me.dtpComplianceOrderRequested.Value = New Date(2001, 1, 1, 23, 9, 0, 0)
        '
        'dtpComplianceDateDOIssued
        '
        Me.dtpComplianceDateDOIssued.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpComplianceDateDOIssued.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpComplianceDateDOIssued.Location = New System.Drawing.Point(553, 205)
        Me.dtpComplianceDateDOIssued.Name = "dtpComplianceDateDOIssued"
        Me.dtpComplianceDateDOIssued.Size = New System.Drawing.Size(138, 20)
        Me.dtpComplianceDateDOIssued.TabIndex = 173
        Me.dtpComplianceDateDOIssued.Value = New Date(2001, 1, 1, 23, 9, 0, 0)
        Me.dtpComplianceDateDOIssued.Visible = False
        '
        'chkbxDOIssued
        '
        Me.chkbxDOIssued.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxDOIssued.Location = New System.Drawing.Point(338, 203)
        Me.chkbxDOIssued.Name = "chkbxDOIssued"
        Me.chkbxDOIssued.Size = New System.Drawing.Size(212, 20)
        Me.chkbxDOIssued.TabIndex = 96
        Me.chkbxDOIssued.Text = "D. O Issued (ShippingLine Release)"
        Me.chkbxDOIssued.Values.Text = "D. O Issued (ShippingLine Release)"
        Me.chkbxDOIssued.Visible = False
        '
        'chkbxComplianceDeliveryOrderRequested
        '
        Me.chkbxComplianceDeliveryOrderRequested.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxComplianceDeliveryOrderRequested.Location = New System.Drawing.Point(2, 206)
        Me.chkbxComplianceDeliveryOrderRequested.Name = "chkbxComplianceDeliveryOrderRequested"
        Me.chkbxComplianceDeliveryOrderRequested.Size = New System.Drawing.Size(122, 20)
        Me.chkbxComplianceDeliveryOrderRequested.TabIndex = 96
        Me.chkbxComplianceDeliveryOrderRequested.Text = "Manifest Matched"
        Me.chkbxComplianceDeliveryOrderRequested.Values.Text = "Manifest Matched"
        '
        'KryptonLabel32
        '
        Me.KryptonLabel32.Location = New System.Drawing.Point(2, 145)
        Me.KryptonLabel32.Name = "KryptonLabel32"
        Me.KryptonLabel32.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel32.TabIndex = 172
        Me.KryptonLabel32.Values.Text = "Remarks:"
        '
        'pnlScanOrExamination
        '
        Me.pnlScanOrExamination.Controls.Add(Me.rbComplianceScan)
        Me.pnlScanOrExamination.Controls.Add(Me.rbComplianceExam)
        Me.pnlScanOrExamination.Location = New System.Drawing.Point(426, 78)
        Me.pnlScanOrExamination.Name = "pnlScanOrExamination"
        Me.pnlScanOrExamination.Size = New System.Drawing.Size(177, 29)
        Me.pnlScanOrExamination.TabIndex = 171
        Me.pnlScanOrExamination.Visible = False
        '
        'rbComplianceScan
        '
        Me.rbComplianceScan.Location = New System.Drawing.Point(13, 4)
        Me.rbComplianceScan.Name = "rbComplianceScan"
        Me.rbComplianceScan.Size = New System.Drawing.Size(48, 20)
        Me.rbComplianceScan.TabIndex = 2
        Me.rbComplianceScan.Values.Text = "Scan"
        '
        'rbComplianceExam
        '
        Me.rbComplianceExam.Location = New System.Drawing.Point(73, 3)
        Me.rbComplianceExam.Name = "rbComplianceExam"
        Me.rbComplianceExam.Size = New System.Drawing.Size(89, 20)
        Me.rbComplianceExam.TabIndex = 3
        Me.rbComplianceExam.Values.Text = "Examination"
        '
        'txtDeliveryReason
        '
        Me.txtDeliveryReason.Location = New System.Drawing.Point(68, 144)
        Me.txtDeliveryReason.MaxLength = 200
        Me.txtDeliveryReason.Multiline = True
        Me.txtDeliveryReason.Name = "txtDeliveryReason"
        Me.txtDeliveryReason.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDeliveryReason.Size = New System.Drawing.Size(308, 58)
        Me.txtDeliveryReason.TabIndex = 2
        '
        'KryptonLabel29
        '
        Me.KryptonLabel29.Location = New System.Drawing.Point(0, 80)
        Me.KryptonLabel29.Name = "KryptonLabel29"
        Me.KryptonLabel29.Size = New System.Drawing.Size(71, 20)
        Me.KryptonLabel29.TabIndex = 170
        Me.KryptonLabel29.Values.Text = "BoE Status:"
        '
        'cboComplianceStatus
        '
        Me.cboComplianceStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboComplianceStatus.FormattingEnabled = True
        Me.cboComplianceStatus.Location = New System.Drawing.Point(74, 81)
        Me.cboComplianceStatus.Name = "cboComplianceStatus"
        Me.cboComplianceStatus.Size = New System.Drawing.Size(343, 21)
        Me.cboComplianceStatus.Sorted = True
        Me.cboComplianceStatus.TabIndex = 169
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblComplianceBLs)
        Me.Panel1.Controls.Add(Me.dtpComDateUpdated)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.rbHighRiskBOE)
        Me.Panel1.Controls.Add(Me.rbLowRiskBOE)
        Me.Panel1.Controls.Add(Me.dtpComplianceDate)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Location = New System.Drawing.Point(2, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(712, 46)
        Me.Panel1.TabIndex = 6
        '
        'lblComplianceBLs
        '
        Me.lblComplianceBLs.AutoSize = True
        Me.lblComplianceBLs.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblComplianceBLs.ForeColor = System.Drawing.Color.Crimson
        Me.lblComplianceBLs.Location = New System.Drawing.Point(483, 3)
        Me.lblComplianceBLs.Name = "lblComplianceBLs"
        Me.lblComplianceBLs.Size = New System.Drawing.Size(12, 17)
        Me.lblComplianceBLs.TabIndex = 206
        Me.lblComplianceBLs.Text = "."
        '
        'dtpComDateUpdated
        '
        Me.dtpComDateUpdated.Location = New System.Drawing.Point(85, 9)
        Me.dtpComDateUpdated.Name = "dtpComDateUpdated"
        Me.dtpComDateUpdated.Size = New System.Drawing.Size(200, 20)
        Me.dtpComDateUpdated.TabIndex = 182
        Me.dtpComDateUpdated.Visible = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Location = New System.Drawing.Point(5, 11)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(77, 13)
        Me.Label39.TabIndex = 183
        Me.Label39.Text = "Date Updated:"
        Me.Label39.Visible = False
        '
        'rbHighRiskBOE
        '
        Me.rbHighRiskBOE.Location = New System.Drawing.Point(300, 23)
        Me.rbHighRiskBOE.Name = "rbHighRiskBOE"
        Me.rbHighRiskBOE.Size = New System.Drawing.Size(182, 20)
        Me.rbHighRiskBOE.TabIndex = 0
        Me.rbHighRiskBOE.Values.Text = "Higher-risk BoE (Compliance)"
        '
        'rbLowRiskBOE
        '
        Me.rbLowRiskBOE.Checked = True
        Me.rbLowRiskBOE.Location = New System.Drawing.Point(300, 2)
        Me.rbLowRiskBOE.Name = "rbLowRiskBOE"
        Me.rbLowRiskBOE.Size = New System.Drawing.Size(92, 20)
        Me.rbLowRiskBOE.TabIndex = 0
        Me.rbLowRiskBOE.Values.Text = "Low-risk BoE"
        '
        'dtpComplianceDate
        '
        Me.dtpComplianceDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpComplianceDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpComplianceDate.Location = New System.Drawing.Point(577, 22)
        Me.dtpComplianceDate.Name = "dtpComplianceDate"
        Me.dtpComplianceDate.Size = New System.Drawing.Size(133, 20)
        Me.dtpComplianceDate.TabIndex = 0
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(483, 26)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(88, 13)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "Verification Date:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(307, 120)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(70, 13)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "Exam Officer:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Location = New System.Drawing.Point(4, 59)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(99, 13)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "Compliance Officer:"
        Me.Label21.Visible = False
        '
        'pnlDeliveryAllowed
        '
        Me.pnlDeliveryAllowed.Controls.Add(Me.rbDelNo)
        Me.pnlDeliveryAllowed.Controls.Add(Me.rbDelYes)
        Me.pnlDeliveryAllowed.Controls.Add(Me.Label20)
        Me.pnlDeliveryAllowed.Location = New System.Drawing.Point(4, 114)
        Me.pnlDeliveryAllowed.Name = "pnlDeliveryAllowed"
        Me.pnlDeliveryAllowed.Size = New System.Drawing.Size(214, 23)
        Me.pnlDeliveryAllowed.TabIndex = 5
        '
        'rbDelNo
        '
        Me.rbDelNo.Location = New System.Drawing.Point(165, 1)
        Me.rbDelNo.Name = "rbDelNo"
        Me.rbDelNo.Size = New System.Drawing.Size(39, 20)
        Me.rbDelNo.TabIndex = 1
        Me.rbDelNo.Values.Text = "No"
        '
        'rbDelYes
        '
        Me.rbDelYes.Location = New System.Drawing.Point(105, 2)
        Me.rbDelYes.Name = "rbDelYes"
        Me.rbDelYes.Size = New System.Drawing.Size(41, 20)
        Me.rbDelYes.TabIndex = 0
        Me.rbDelYes.Values.Text = "Yes"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Location = New System.Drawing.Point(6, 4)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(88, 13)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "Delivery Allowed:"
        '
        'txtExamOfficer
        '
        Me.txtExamOfficer.Location = New System.Drawing.Point(383, 117)
        Me.txtExamOfficer.MaxLength = 30
        Me.txtExamOfficer.Name = "txtExamOfficer"
        Me.txtExamOfficer.Size = New System.Drawing.Size(228, 20)
        Me.txtExamOfficer.TabIndex = 4
        Me.txtExamOfficer.Text = "X"
        '
        'txtComplianceOfficer
        '
        Me.txtComplianceOfficer.Location = New System.Drawing.Point(106, 56)
        Me.txtComplianceOfficer.MaxLength = 30
        Me.txtComplianceOfficer.Name = "txtComplianceOfficer"
        Me.txtComplianceOfficer.Size = New System.Drawing.Size(311, 20)
        Me.txtComplianceOfficer.TabIndex = 1
        Me.txtComplianceOfficer.Text = "X"
        Me.txtComplianceOfficer.Visible = False
        '
        'btnComplianceAdd
        '
        Me.btnComplianceAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnComplianceAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnComplianceAdd.Image = Nothing
        Me.btnComplianceAdd.Location = New System.Drawing.Point(731, 126)
        Me.btnComplianceAdd.Name = "btnComplianceAdd"
        Me.btnComplianceAdd.Size = New System.Drawing.Size(187, 65)
        Me.btnComplianceAdd.TabIndex = 5
        Me.btnComplianceAdd.Text = "&Update"
        Me.btnComplianceAdd.UseVisualStyleBackColor = True
        '
        'StiButton5
        '
        Me.StiButton5.BackColor = System.Drawing.Color.Transparent
        Me.StiButton5.Enabled = False
        Me.StiButton5.Image = Nothing
        Me.StiButton5.Location = New System.Drawing.Point(1002, 165)
        Me.StiButton5.Name = "StiButton5"
        Me.StiButton5.Size = New System.Drawing.Size(68, 29)
        Me.StiButton5.TabIndex = 6
        Me.StiButton5.Text = "&Delete"
        Me.StiButton5.UseVisualStyleBackColor = True
        Me.StiButton5.Visible = False
        '
        'KryptonLabel42
        '
        Me.KryptonLabel42.Location = New System.Drawing.Point(730, 55)
        Me.KryptonLabel42.Name = "KryptonLabel42"
        Me.KryptonLabel42.Size = New System.Drawing.Size(244, 20)
        Me.KryptonLabel42.TabIndex = 173
        Me.KryptonLabel42.Values.Text = "Days = Verification Date to D.O. Issue Date"
        Me.KryptonLabel42.Visible = False
        '
        'krPageShippingLine
        '
        Me.krPageShippingLine.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageShippingLine.Controls.Add(Me.lvShippingLine)
        Me.krPageShippingLine.Controls.Add(Me.KryptonPanel6)
        Me.krPageShippingLine.Flags = 65534
        Me.krPageShippingLine.LastVisibleSet = True
        Me.krPageShippingLine.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageShippingLine.Name = "krPageShippingLine"
        Me.krPageShippingLine.Size = New System.Drawing.Size(1109, 445)
        Me.krPageShippingLine.Text = "Line Release"
        Me.krPageShippingLine.ToolTipTitle = "Page ToolTip"
        Me.krPageShippingLine.UniqueName = "3CEC529EA9CA4A46DCB2BAC38298B75F"
        '
        'lvShippingLine
        '
        Me.lvShippingLine.AllColumns.Add(Me.OlvColumn77)
        Me.lvShippingLine.AllColumns.Add(Me.OlvColumn81)
        Me.lvShippingLine.AllColumns.Add(Me.OlvColumn150)
        Me.lvShippingLine.AllColumns.Add(Me.OlvColumn92)
        Me.lvShippingLine.AllColumns.Add(Me.OlvColumn82)
        Me.lvShippingLine.AllColumns.Add(Me.OlvColumn84)
        Me.lvShippingLine.AllColumns.Add(Me.OlvColumn126)
        Me.lvShippingLine.AllColumns.Add(Me.OlvColumn85)
        Me.lvShippingLine.AllColumns.Add(Me.OlvColumn86)
        Me.lvShippingLine.AllColumns.Add(Me.OlvColumn87)
        Me.lvShippingLine.AllColumns.Add(Me.OlvColumn118)
        Me.lvShippingLine.AllColumns.Add(Me.OlvColumn121)
        Me.lvShippingLine.AllColumns.Add(Me.OlvColumn139)
        Me.lvShippingLine.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvShippingLine.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvShippingLine.CellEditUseWholeCell = False
        Me.lvShippingLine.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn77, Me.OlvColumn81, Me.OlvColumn150, Me.OlvColumn92, Me.OlvColumn82, Me.OlvColumn84, Me.OlvColumn126, Me.OlvColumn85, Me.OlvColumn86, Me.OlvColumn87, Me.OlvColumn118, Me.OlvColumn121, Me.OlvColumn139})
        Me.lvShippingLine.ContextMenuStrip = Me.cmuShippingLine
        Me.lvShippingLine.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvShippingLine.FullRowSelect = True
        Me.lvShippingLine.GridLines = True
        Me.lvShippingLine.HideSelection = False
        Me.lvShippingLine.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvShippingLine.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvShippingLine.Location = New System.Drawing.Point(3, 3)
        Me.lvShippingLine.Name = "lvShippingLine"
        Me.lvShippingLine.ShowGroups = False
        Me.lvShippingLine.Size = New System.Drawing.Size(1104, 218)
        Me.lvShippingLine.TabIndex = 134
        Me.lvShippingLine.UseCellFormatEvents = True
        Me.lvShippingLine.UseCompatibleStateImageBehavior = False
        Me.lvShippingLine.View = System.Windows.Forms.View.Details
        '
        'OlvColumn77
        '
        Me.OlvColumn77.AspectName = "client.name"
        Me.OlvColumn77.Text = "Client"
        Me.OlvColumn77.Width = 218
        '
        'OlvColumn81
        '
        Me.OlvColumn81.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn81.Text = "Bill of Lading"
        Me.OlvColumn81.Width = 138
        '
        'OlvColumn150
        '
        Me.OlvColumn150.AspectName = "norrarix.ClientBLReference"
        Me.OlvColumn150.Text = "Ref. No"
        '
        'OlvColumn92
        '
        Me.OlvColumn92.AspectName = "norrarix.container_status"
        Me.OlvColumn92.Text = "Job"
        '
        'OlvColumn82
        '
        Me.OlvColumn82.AspectName = "client.phone"
        Me.OlvColumn82.Text = "Contact No."
        Me.OlvColumn82.Width = 83
        '
        'OlvColumn84
        '
        Me.OlvColumn84.AspectName = "norrarix.oceanmaster.ContainerMix"
        Me.OlvColumn84.Text = "Containers"
        Me.OlvColumn84.Width = 116
        '
        'OlvColumn126
        '
        Me.OlvColumn126.AspectName = "ClientPackage"
        Me.OlvColumn126.Text = "Package"
        Me.OlvColumn126.Width = 150
        '
        'OlvColumn85
        '
        Me.OlvColumn85.AspectName = "norrarix.oceanmaster.shippingline.name"
        Me.OlvColumn85.Text = "Shipping Line"
        Me.OlvColumn85.Width = 100
        '
        'OlvColumn86
        '
        Me.OlvColumn86.AspectName = "norrarix.ShipLine.Employee.CompleteName"
        Me.OlvColumn86.Text = "P. Handling Job"
        Me.OlvColumn86.Width = 110
        '
        'OlvColumn87
        '
        Me.OlvColumn87.AspectName = "norrarix.trackingstatus"
        Me.OlvColumn87.Text = "Status / Remarks"
        Me.OlvColumn87.Width = 350
        '
        'OlvColumn118
        '
        Me.OlvColumn118.AspectName = "norrarix.oceanmaster.eta"
        Me.OlvColumn118.AspectToStringFormat = "{0:d . MM . yyyy}"
        Me.OlvColumn118.Text = "ETA"
        Me.OlvColumn118.Width = 120
        '
        'OlvColumn121
        '
        Me.OlvColumn121.AspectName = "norrarix.DaysInPort"
        Me.OlvColumn121.Text = "Days in Port"
        '
        'OlvColumn139
        '
        Me.OlvColumn139.AspectName = "norrarix.DaysInDemurrage"
        Me.OlvColumn139.Text = "Dem. Days"
        '
        'cmuShippingLine
        '
        Me.cmuShippingLine.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuShippingLine.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmnuShipBLDetails, Me.cmnuShipCompliance, Me.cmnuShipExam, Me.cmnuShipDelivery, Me.cmnuShipClientDetails})
        Me.cmuShippingLine.Name = "cmuCCVR"
        Me.cmuShippingLine.Size = New System.Drawing.Size(144, 114)
        '
        'cmnuShipBLDetails
        '
        Me.cmnuShipBLDetails.Name = "cmnuShipBLDetails"
        Me.cmnuShipBLDetails.Size = New System.Drawing.Size(143, 22)
        Me.cmnuShipBLDetails.Text = "Declaration"
        Me.cmnuShipBLDetails.Visible = False
        '
        'cmnuShipCompliance
        '
        Me.cmnuShipCompliance.Name = "cmnuShipCompliance"
        Me.cmnuShipCompliance.Size = New System.Drawing.Size(143, 22)
        Me.cmnuShipCompliance.Text = "Compliance"
        Me.cmnuShipCompliance.Visible = False
        '
        'cmnuShipExam
        '
        Me.cmnuShipExam.Name = "cmnuShipExam"
        Me.cmnuShipExam.Size = New System.Drawing.Size(143, 22)
        Me.cmnuShipExam.Text = "Examination"
        '
        'cmnuShipDelivery
        '
        Me.cmnuShipDelivery.Name = "cmnuShipDelivery"
        Me.cmnuShipDelivery.Size = New System.Drawing.Size(143, 22)
        Me.cmnuShipDelivery.Text = "Delivery"
        Me.cmnuShipDelivery.Visible = False
        '
        'cmnuShipClientDetails
        '
        Me.cmnuShipClientDetails.Name = "cmnuShipClientDetails"
        Me.cmnuShipClientDetails.Size = New System.Drawing.Size(143, 22)
        Me.cmnuShipClientDetails.Text = "Client Details"
        '
        'KryptonPanel6
        '
        Me.KryptonPanel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel6.Controls.Add(Me.lnkShpStandByEmployee)
        Me.KryptonPanel6.Controls.Add(Me.chkbxShippinglineCheckboxes)
        Me.KryptonPanel6.Controls.Add(Me.cboDemurrageCurrency)
        Me.KryptonPanel6.Controls.Add(Me.Label53)
        Me.KryptonPanel6.Controls.Add(Me.Label52)
        Me.KryptonPanel6.Controls.Add(Me.Label51)
        Me.KryptonPanel6.Controls.Add(Me.Label48)
        Me.KryptonPanel6.Controls.Add(Me.lvShippingLineRel)
        Me.KryptonPanel6.Controls.Add(Me.btnShippingLineExit)
        Me.KryptonPanel6.Controls.Add(Me.btnAddShipLineRelase)
        Me.KryptonPanel6.Controls.Add(Me.StiButton7)
        Me.KryptonPanel6.Controls.Add(Me.pnlShippingLine)
        Me.KryptonPanel6.Controls.Add(Me.lblShipLineSaveInfo)
        Me.KryptonPanel6.Location = New System.Drawing.Point(2, 223)
        Me.KryptonPanel6.Name = "KryptonPanel6"
        Me.KryptonPanel6.Size = New System.Drawing.Size(1100, 216)
        Me.KryptonPanel6.TabIndex = 133
        '
        'lnkShpStandByEmployee
        '
        Me.lnkShpStandByEmployee.Location = New System.Drawing.Point(968, 130)
        Me.lnkShpStandByEmployee.Name = "lnkShpStandByEmployee"
        Me.lnkShpStandByEmployee.Size = New System.Drawing.Size(132, 20)
        Me.lnkShpStandByEmployee.TabIndex = 203
        Me.lnkShpStandByEmployee.Values.Text = "STANDBY EMPLOYEES"
        '
        'chkbxShippinglineCheckboxes
        '
        Me.chkbxShippinglineCheckboxes.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxShippinglineCheckboxes.Location = New System.Drawing.Point(741, 6)
        Me.chkbxShippinglineCheckboxes.Name = "chkbxShippinglineCheckboxes"
        Me.chkbxShippinglineCheckboxes.Size = New System.Drawing.Size(110, 20)
        Me.chkbxShippinglineCheckboxes.TabIndex = 202
        Me.chkbxShippinglineCheckboxes.Text = "List Checkboxes"
        Me.chkbxShippinglineCheckboxes.Values.Text = "List Checkboxes"
        '
        'cboDemurrageCurrency
        '
        Me.cboDemurrageCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDemurrageCurrency.FormattingEnabled = True
        Me.cboDemurrageCurrency.Location = New System.Drawing.Point(997, 4)
        Me.cboDemurrageCurrency.Name = "cboDemurrageCurrency"
        Me.cboDemurrageCurrency.Size = New System.Drawing.Size(63, 21)
        Me.cboDemurrageCurrency.Sorted = True
        Me.cboDemurrageCurrency.TabIndex = 202
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Red
        Me.Label53.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.Label53.Location = New System.Drawing.Point(1081, 31)
        Me.Label53.Name = "Label53"
        Me.Label53.Padding = New System.Windows.Forms.Padding(5)
        Me.Label53.Size = New System.Drawing.Size(63, 23)
        Me.Label53.TabIndex = 112
        Me.Label53.Text = "URGENT"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Green
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(949, 33)
        Me.Label52.Name = "Label52"
        Me.Label52.Padding = New System.Windows.Forms.Padding(5)
        Me.Label52.Size = New System.Drawing.Size(120, 23)
        Me.Label52.TabIndex = 109
        Me.Label52.Text = "Line Charges Paid"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Blue
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(829, 33)
        Me.Label51.Name = "Label51"
        Me.Label51.Padding = New System.Windows.Forms.Padding(5)
        Me.Label51.Size = New System.Drawing.Size(107, 23)
        Me.Label51.TabIndex = 109
        Me.Label51.Text = "Demurrage Paid"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.DarkMagenta
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(740, 33)
        Me.Label48.Name = "Label48"
        Me.Label48.Padding = New System.Windows.Forms.Padding(5)
        Me.Label48.Size = New System.Drawing.Size(78, 23)
        Me.Label48.TabIndex = 109
        Me.Label48.Text = "Demurrage"
        '
        'lvShippingLineRel
        '
        Me.lvShippingLineRel.AllColumns.Add(Me.OlvColumn88)
        Me.lvShippingLineRel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvShippingLineRel.CellEditUseWholeCell = False
        Me.lvShippingLineRel.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn88})
        Me.lvShippingLineRel.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvShippingLineRel.FullRowSelect = True
        Me.lvShippingLineRel.HideSelection = False
        Me.lvShippingLineRel.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvShippingLineRel.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvShippingLineRel.Location = New System.Drawing.Point(741, 60)
        Me.lvShippingLineRel.Name = "lvShippingLineRel"
        Me.lvShippingLineRel.ShowGroups = False
        Me.lvShippingLineRel.Size = New System.Drawing.Size(344, 52)
        Me.lvShippingLineRel.TabIndex = 108
        Me.lvShippingLineRel.UseCompatibleStateImageBehavior = False
        Me.lvShippingLineRel.View = System.Windows.Forms.View.Details
        '
        'OlvColumn88
        '
        Me.OlvColumn88.AspectName = "DateUpdated"
        Me.OlvColumn88.Text = "Date Updated"
        Me.OlvColumn88.Width = 154
        '
        'btnShippingLineExit
        '
        Me.btnShippingLineExit.BackColor = System.Drawing.Color.Transparent
        Me.btnShippingLineExit.Image = Nothing
        Me.btnShippingLineExit.Location = New System.Drawing.Point(1075, 7)
        Me.btnShippingLineExit.Name = "btnShippingLineExit"
        Me.btnShippingLineExit.Size = New System.Drawing.Size(68, 29)
        Me.btnShippingLineExit.TabIndex = 105
        Me.btnShippingLineExit.Text = "&Cancel"
        Me.btnShippingLineExit.UseVisualStyleBackColor = True
        Me.btnShippingLineExit.Visible = False
        '
        'btnAddShipLineRelase
        '
        Me.btnAddShipLineRelase.BackColor = System.Drawing.Color.Transparent
        Me.btnAddShipLineRelase.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddShipLineRelase.Image = Nothing
        Me.btnAddShipLineRelase.Location = New System.Drawing.Point(742, 120)
        Me.btnAddShipLineRelase.Name = "btnAddShipLineRelase"
        Me.btnAddShipLineRelase.Size = New System.Drawing.Size(211, 61)
        Me.btnAddShipLineRelase.TabIndex = 103
        Me.btnAddShipLineRelase.Text = "&Update"
        Me.btnAddShipLineRelase.UseVisualStyleBackColor = True
        '
        'StiButton7
        '
        Me.StiButton7.BackColor = System.Drawing.Color.Transparent
        Me.StiButton7.Enabled = False
        Me.StiButton7.Image = Nothing
        Me.StiButton7.Location = New System.Drawing.Point(1081, 28)
        Me.StiButton7.Name = "StiButton7"
        Me.StiButton7.Size = New System.Drawing.Size(68, 29)
        Me.StiButton7.TabIndex = 104
        Me.StiButton7.Text = "&Delete"
        Me.StiButton7.UseVisualStyleBackColor = True
        Me.StiButton7.Visible = False
        '
        'pnlShippingLine
        '
        Me.pnlShippingLine.BackColor = System.Drawing.Color.Transparent
        Me.pnlShippingLine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlShippingLine.Controls.Add(Me.KryptonLabel75)
        Me.pnlShippingLine.Controls.Add(Me.btnSetDemFreeDays)
        Me.pnlShippingLine.Controls.Add(Me.nudFreeDays)
        Me.pnlShippingLine.Controls.Add(Me.lnkDemurrageInfo)
        Me.pnlShippingLine.Controls.Add(Me.lblShippingLineBLs)
        Me.pnlShippingLine.Controls.Add(Me.chkbxShipLineSendEmail)
        Me.pnlShippingLine.Controls.Add(Me.txtShipLineConsigneeEmail)
        Me.pnlShippingLine.Controls.Add(Me.KryptonLabel61)
        Me.pnlShippingLine.Controls.Add(Me.cboShippingLineChargesCurrency)
        Me.pnlShippingLine.Controls.Add(Me.KryptonLabel56)
        Me.pnlShippingLine.Controls.Add(Me.KryptonLabel55)
        Me.pnlShippingLine.Controls.Add(Me.KryptonLabel52)
        Me.pnlShippingLine.Controls.Add(Me.pnlDemurrage)
        Me.pnlShippingLine.Controls.Add(Me.txtShippingLineCharges)
        Me.pnlShippingLine.Controls.Add(Me.dtpShippingLineETA)
        Me.pnlShippingLine.Controls.Add(Me.Panel6)
        Me.pnlShippingLine.Controls.Add(Me.chkbxShippingLineChargesPaid)
        Me.pnlShippingLine.Controls.Add(Me.dtpShippingReleaseDateChagesPaid)
        Me.pnlShippingLine.Controls.Add(Me.Label50)
        Me.pnlShippingLine.Controls.Add(Me.chkbxDORelease)
        Me.pnlShippingLine.Controls.Add(Me.cboShipingLineStatus)
        Me.pnlShippingLine.Controls.Add(Me.KryptonLabel51)
        Me.pnlShippingLine.Controls.Add(Me.StiComboBox1)
        Me.pnlShippingLine.Controls.Add(Me.Button1)
        Me.pnlShippingLine.Controls.Add(Me.dtpDateShippiglineUpdated)
        Me.pnlShippingLine.Controls.Add(Me.Label49)
        Me.pnlShippingLine.Controls.Add(Me.txtShippingLineRemarks)
        Me.pnlShippingLine.Controls.Add(Me.KryptonLabel50)
        Me.pnlShippingLine.Location = New System.Drawing.Point(5, 5)
        Me.pnlShippingLine.Name = "pnlShippingLine"
        Me.pnlShippingLine.Size = New System.Drawing.Size(729, 205)
        Me.pnlShippingLine.TabIndex = 102
        '
        'KryptonLabel75
        '
        Me.KryptonLabel75.Location = New System.Drawing.Point(536, 19)
        Me.KryptonLabel75.Name = "KryptonLabel75"
        Me.KryptonLabel75.Size = New System.Drawing.Size(87, 20)
        Me.KryptonLabel75.TabIndex = 209
        Me.KryptonLabel75.Values.Text = "Set Free Days:"
        '
        'btnSetDemFreeDays
        '
        Me.btnSetDemFreeDays.Location = New System.Drawing.Point(679, 17)
        Me.btnSetDemFreeDays.Name = "btnSetDemFreeDays"
        Me.btnSetDemFreeDays.Size = New System.Drawing.Size(40, 23)
        Me.btnSetDemFreeDays.TabIndex = 208
        Me.btnSetDemFreeDays.Text = "OK"
        Me.btnSetDemFreeDays.UseVisualStyleBackColor = True
        '
        'nudFreeDays
        '
        Me.nudFreeDays.Location = New System.Drawing.Point(626, 19)
        Me.nudFreeDays.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.nudFreeDays.Name = "nudFreeDays"
        Me.nudFreeDays.Size = New System.Drawing.Size(47, 20)
        Me.nudFreeDays.TabIndex = 207
        Me.nudFreeDays.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'lnkDemurrageInfo
        '
        Me.lnkDemurrageInfo.AutoSize = True
        Me.lnkDemurrageInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDemurrageInfo.LinkColor = System.Drawing.Color.Red
        Me.lnkDemurrageInfo.Location = New System.Drawing.Point(509, 3)
        Me.lnkDemurrageInfo.Name = "lnkDemurrageInfo"
        Me.lnkDemurrageInfo.Size = New System.Drawing.Size(212, 16)
        Me.lnkDemurrageInfo.TabIndex = 206
        Me.lnkDemurrageInfo.TabStop = True
        Me.lnkDemurrageInfo.Text = "DEMURRAGE INFORMATION"
        '
        'lblShippingLineBLs
        '
        Me.lblShippingLineBLs.AutoSize = True
        Me.lblShippingLineBLs.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShippingLineBLs.ForeColor = System.Drawing.Color.Crimson
        Me.lblShippingLineBLs.Location = New System.Drawing.Point(396, 6)
        Me.lblShippingLineBLs.Name = "lblShippingLineBLs"
        Me.lblShippingLineBLs.Size = New System.Drawing.Size(12, 17)
        Me.lblShippingLineBLs.TabIndex = 205
        Me.lblShippingLineBLs.Text = "."
        '
        'chkbxShipLineSendEmail
        '
        Me.chkbxShipLineSendEmail.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxShipLineSendEmail.Location = New System.Drawing.Point(633, 107)
        Me.chkbxShipLineSendEmail.Name = "chkbxShipLineSendEmail"
        Me.chkbxShipLineSendEmail.Size = New System.Drawing.Size(83, 20)
        Me.chkbxShipLineSendEmail.TabIndex = 204
        Me.chkbxShipLineSendEmail.Text = "Send Email"
        Me.chkbxShipLineSendEmail.Values.Text = "Send Email"
        '
        'txtShipLineConsigneeEmail
        '
        Me.txtShipLineConsigneeEmail.Location = New System.Drawing.Point(481, 107)
        Me.txtShipLineConsigneeEmail.MaxLength = 45
        Me.txtShipLineConsigneeEmail.Name = "txtShipLineConsigneeEmail"
        Me.txtShipLineConsigneeEmail.ReadOnly = True
        Me.txtShipLineConsigneeEmail.Size = New System.Drawing.Size(148, 23)
        Me.txtShipLineConsigneeEmail.StateNormal.Content.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtShipLineConsigneeEmail.TabIndex = 203
        '
        'KryptonLabel61
        '
        Me.KryptonLabel61.Location = New System.Drawing.Point(437, 106)
        Me.KryptonLabel61.Name = "KryptonLabel61"
        Me.KryptonLabel61.Size = New System.Drawing.Size(42, 20)
        Me.KryptonLabel61.TabIndex = 202
        Me.KryptonLabel61.Values.Text = "Email:"
        '
        'cboShippingLineChargesCurrency
        '
        Me.cboShippingLineChargesCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShippingLineChargesCurrency.FormattingEnabled = True
        Me.cboShippingLineChargesCurrency.Location = New System.Drawing.Point(147, 140)
        Me.cboShippingLineChargesCurrency.Name = "cboShippingLineChargesCurrency"
        Me.cboShippingLineChargesCurrency.Size = New System.Drawing.Size(63, 21)
        Me.cboShippingLineChargesCurrency.Sorted = True
        Me.cboShippingLineChargesCurrency.TabIndex = 201
        '
        'KryptonLabel56
        '
        Me.KryptonLabel56.Location = New System.Drawing.Point(6, 140)
        Me.KryptonLabel56.Name = "KryptonLabel56"
        Me.KryptonLabel56.Size = New System.Drawing.Size(135, 20)
        Me.KryptonLabel56.TabIndex = 200
        Me.KryptonLabel56.Values.Text = "Shipping Line Charges:"
        '
        'KryptonLabel55
        '
        Me.KryptonLabel55.Location = New System.Drawing.Point(13, 186)
        Me.KryptonLabel55.Name = "KryptonLabel55"
        Me.KryptonLabel55.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel55.TabIndex = 199
        Me.KryptonLabel55.Values.Text = "Terminal:"
        Me.KryptonLabel55.Visible = False
        '
        'KryptonLabel52
        '
        Me.KryptonLabel52.Location = New System.Drawing.Point(541, 140)
        Me.KryptonLabel52.Name = "KryptonLabel52"
        Me.KryptonLabel52.Size = New System.Drawing.Size(39, 20)
        Me.KryptonLabel52.TabIndex = 197
        Me.KryptonLabel52.Values.Text = "Date:"
        '
        'pnlDemurrage
        '
        Me.pnlDemurrage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlDemurrage.Controls.Add(Me.KryptonLabel68)
        Me.pnlDemurrage.Controls.Add(Me.txtDemurragePaidByCompany)
        Me.pnlDemurrage.Controls.Add(Me.KryptonLabel67)
        Me.pnlDemurrage.Controls.Add(Me.txtDemurragePaidByConsignee)
        Me.pnlDemurrage.Controls.Add(Me.dtpDateDemurragePaid)
        Me.pnlDemurrage.Controls.Add(Me.KryptonLabel53)
        Me.pnlDemurrage.Controls.Add(Me.KryptonLabel54)
    End Sub

End Class
