Partial Class UIShipmentMonitoring
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.btnExitMDA.Text = "E&xit"
        Me.btnExitMDA.UseVisualStyleBackColor = True
        '
        'lvMDA
        '
        Me.lvMDA.AllColumns.Add(Me.OlvColumn9)
        Me.lvMDA.AllColumns.Add(Me.OlvColumn10)
        Me.lvMDA.AllColumns.Add(Me.OlvColumn11)
        Me.lvMDA.AllColumns.Add(Me.OlvColumn12)
        Me.lvMDA.AllColumns.Add(Me.OlvColumn13)
        Me.lvMDA.AllColumns.Add(Me.OlvColumn14)
        Me.lvMDA.AllColumns.Add(Me.OlvColumn15)
        Me.lvMDA.AllColumns.Add(Me.OlvColumn16)
        Me.lvMDA.AllColumns.Add(Me.OlvColumn24)
        Me.lvMDA.AllColumns.Add(Me.OlvColumn22)
        Me.lvMDA.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvMDA.CellEditUseWholeCell = False
        Me.lvMDA.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn9, Me.OlvColumn10, Me.OlvColumn11, Me.OlvColumn12, Me.OlvColumn13, Me.OlvColumn14, Me.OlvColumn15, Me.OlvColumn16, Me.OlvColumn24, Me.OlvColumn22})
        Me.lvMDA.ContextMenuStrip = Me.cmusDocument
        Me.lvMDA.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvMDA.FullRowSelect = True
        Me.lvMDA.GridLines = True
        Me.lvMDA.HideSelection = False
        Me.lvMDA.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvMDA.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvMDA.Location = New System.Drawing.Point(2, 3)
        Me.lvMDA.Name = "lvMDA"
        Me.lvMDA.ShowGroups = False
        Me.lvMDA.Size = New System.Drawing.Size(1104, 166)
        Me.lvMDA.TabIndex = 127
        Me.lvMDA.UseCompatibleStateImageBehavior = False
        Me.lvMDA.View = System.Windows.Forms.View.Details
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn9.Text = "Bill of Lading"
        Me.OlvColumn9.Width = 138
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "client.name"
        Me.OlvColumn10.Text = "Client"
        Me.OlvColumn10.Width = 218
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "client.phone"
        Me.OlvColumn11.Text = "Contact No."
        Me.OlvColumn11.Width = 83
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "ClientPackage"
        Me.OlvColumn12.Text = "Package"
        Me.OlvColumn12.Width = 151
        '
        'OlvColumn13
        '
        Me.OlvColumn13.AspectName = "norrarix.oceanmaster.ContainerMix"
        Me.OlvColumn13.Text = "Containers"
        Me.OlvColumn13.Width = 116
        '
        'OlvColumn14
        '
        Me.OlvColumn14.AspectName = "norrarix.oceanmaster.shippingline.name"
        Me.OlvColumn14.Text = "Shipping Line"
        Me.OlvColumn14.Width = 140
        '
        'OlvColumn15
        '
        Me.OlvColumn15.AspectName = "norrarix.oceanmaster.dischargeterminal.name"
        Me.OlvColumn15.Text = "Terminal"
        Me.OlvColumn15.Width = 84
        '
        'OlvColumn16
        '
        Me.OlvColumn16.AspectName = "norrarix.oceanmaster.eta"
        Me.OlvColumn16.AspectToStringFormat = "{0:D}"
        Me.OlvColumn16.Text = "E.T.A"
        Me.OlvColumn16.Width = 94
        '
        'OlvColumn24
        '
        Me.OlvColumn24.AspectName = "norrarix.ApprovedPermits"
        Me.OlvColumn24.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OlvColumn24.HeaderForeColor = System.Drawing.Color.Green
        Me.OlvColumn24.Text = "Permits"
        '
        'OlvColumn22
        '
        Me.OlvColumn22.AspectName = "norrarix.trackingstatus"
        Me.OlvColumn22.Text = "Status"
        Me.OlvColumn22.Width = 150
        '
        'krPageNewShipment
        '
        Me.krPageNewShipment.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageNewShipment.Controls.Add(Me.lvPending)
        Me.krPageNewShipment.Controls.Add(Me.KryptonPanel1)
        Me.krPageNewShipment.Flags = 65534
        Me.krPageNewShipment.LastVisibleSet = True
        Me.krPageNewShipment.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageNewShipment.Name = "krPageNewShipment"
        Me.krPageNewShipment.Size = New System.Drawing.Size(1109, 445)
        Me.krPageNewShipment.Text = "New Shipment for IDF"
        Me.krPageNewShipment.TextTitle = "Ready for IDF"
        Me.krPageNewShipment.ToolTipStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.GroupBoxCaption
        Me.krPageNewShipment.ToolTipTitle = "IDF Items"
        Me.krPageNewShipment.UniqueName = "3D78DC634B604A391E96E2467BC981CA"
        '
        'lvPending
        '
        Me.lvPending.AllColumns.Add(Me.OlvColumn140)
        Me.lvPending.AllColumns.Add(Me.OlvColumn1)
        Me.lvPending.AllColumns.Add(Me.OlvColumn23)
        Me.lvPending.AllColumns.Add(Me.OlvColumn2)
        Me.lvPending.AllColumns.Add(Me.OlvColumn4)
        Me.lvPending.AllColumns.Add(Me.OlvColumn5)
        Me.lvPending.AllColumns.Add(Me.OlvColumn141)
        Me.lvPending.AllColumns.Add(Me.OlvColumn8)
        Me.lvPending.AllColumns.Add(Me.OlvColumn7)
        Me.lvPending.AllColumns.Add(Me.OlvColumn6)
        Me.lvPending.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvPending.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvPending.CellEditUseWholeCell = False
        Me.lvPending.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn140, Me.OlvColumn1, Me.OlvColumn23, Me.OlvColumn2, Me.OlvColumn4, Me.OlvColumn5, Me.OlvColumn141, Me.OlvColumn8, Me.OlvColumn7, Me.OlvColumn6})
        Me.lvPending.ContextMenuStrip = Me.cmuIDF
        Me.lvPending.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvPending.FullRowSelect = True
        Me.lvPending.GridLines = True
        Me.lvPending.HideSelection = False
        Me.lvPending.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvPending.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvPending.Location = New System.Drawing.Point(3, 4)
        Me.lvPending.Name = "lvPending"
        Me.lvPending.ShowGroups = False
        Me.lvPending.Size = New System.Drawing.Size(1104, 260)
        Me.lvPending.TabIndex = 128
        Me.lvPending.UseCompatibleStateImageBehavior = False
        Me.lvPending.View = System.Windows.Forms.View.Details
        '
        'OlvColumn140
        '
        Me.OlvColumn140.AspectName = "norrarix.oceanmaster.stamp"
        Me.OlvColumn140.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn140.Text = "Date Received"
        Me.OlvColumn140.Width = 100
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn1.Text = "Bill of Lading"
        Me.OlvColumn1.Width = 138
        '
        'OlvColumn23
        '
        Me.OlvColumn23.AspectName = "norrarix.container_status"
        Me.OlvColumn23.Text = "Job"
        Me.OlvColumn23.Width = 132
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "client.name"
        Me.OlvColumn2.IsEditable = False
        Me.OlvColumn2.Text = "Client"
        Me.OlvColumn2.Width = 218
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "ClientPackage"
        Me.OlvColumn4.IsEditable = False
        Me.OlvColumn4.Text = "Package"
        Me.OlvColumn4.Width = 151
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "norrarix.oceanmaster.ContainerMix"
        Me.OlvColumn5.IsEditable = False
        Me.OlvColumn5.Text = "Containers"
        Me.OlvColumn5.Width = 116
        '
        'OlvColumn141
        '
        Me.OlvColumn141.AspectName = "norrarix.oceanmaster.mastervessel.name"
        Me.OlvColumn141.Text = "Vessel"
        Me.OlvColumn141.Width = 120
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "norrarix.oceanmaster.eta"
        Me.OlvColumn8.AspectToStringFormat = "{0:d . MM . yyyy}"
        Me.OlvColumn8.IsEditable = False
        Me.OlvColumn8.Text = "E.T.A"
        Me.OlvColumn8.Width = 94
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "norrarix.oceanmaster.dischargeterminal.name"
        Me.OlvColumn7.IsEditable = False
        Me.OlvColumn7.Text = "Terminal"
        Me.OlvColumn7.Width = 84
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "norrarix.oceanmaster.shippingline.name"
        Me.OlvColumn6.IsEditable = False
        Me.OlvColumn6.Text = "Shipping Line"
        Me.OlvColumn6.Width = 140
        '
        'cmuIDF
        '
        Me.cmuIDF.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuIDF.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cAssessment, Me.cmuIDFDeclaration, Me.cmuIDFManifest, Me.cmuIDFSLR, Me.cmuIDFExamination, Me.cmuIDFDelivery, Me.cmuIDFRFB, Me.cmuIDFDelete})
        Me.cmuIDF.Name = "cmuCCVR"
        Me.cmuIDF.Size = New System.Drawing.Size(189, 180)
        '
        'cAssessment
        '
        Me.cAssessment.Name = "cAssessment"
        Me.cAssessment.Size = New System.Drawing.Size(188, 22)
        Me.cAssessment.Text = "Assessment"
        '
        'cmuIDFDeclaration
        '
        Me.cmuIDFDeclaration.Name = "cmuIDFDeclaration"
        Me.cmuIDFDeclaration.Size = New System.Drawing.Size(188, 22)
        Me.cmuIDFDeclaration.Text = "Declaration"
        '
        'cmuIDFManifest
        '
        Me.cmuIDFManifest.Name = "cmuIDFManifest"
        Me.cmuIDFManifest.Size = New System.Drawing.Size(188, 22)
        Me.cmuIDFManifest.Text = "Manifest"
        Me.cmuIDFManifest.Visible = False
        '
        'cmuIDFSLR
        '
        Me.cmuIDFSLR.Name = "cmuIDFSLR"
        Me.cmuIDFSLR.Size = New System.Drawing.Size(188, 22)
        Me.cmuIDFSLR.Text = "Shipping Line Release"
        Me.cmuIDFSLR.Visible = False
        '
        'cmuIDFExamination
        '
        Me.cmuIDFExamination.Name = "cmuIDFExamination"
        Me.cmuIDFExamination.Size = New System.Drawing.Size(188, 22)
        Me.cmuIDFExamination.Text = "Examination"
        Me.cmuIDFExamination.Visible = False
        '
        'cmuIDFDelivery
        '
        Me.cmuIDFDelivery.Name = "cmuIDFDelivery"
        Me.cmuIDFDelivery.Size = New System.Drawing.Size(188, 22)
        Me.cmuIDFDelivery.Text = "Delivery"
        Me.cmuIDFDelivery.Visible = False
        '
        'cmuIDFRFB
        '
        Me.cmuIDFRFB.Name = "cmuIDFRFB"
        Me.cmuIDFRFB.Size = New System.Drawing.Size(188, 22)
        Me.cmuIDFRFB.Text = "Ready For Billing"
        Me.cmuIDFRFB.Visible = False
        '
        'cmuIDFDelete
        '
        Me.cmuIDFDelete.Name = "cmuIDFDelete"
        Me.cmuIDFDelete.Size = New System.Drawing.Size(188, 22)
        Me.cmuIDFDelete.Text = "Delete"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.chkbxIDFCheckboxes)
        Me.KryptonPanel1.Controls.Add(Me.Label43)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel16)
        Me.KryptonPanel1.Controls.Add(Me.txtIDFSearchList)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.btnCancel)
        Me.KryptonPanel1.Controls.Add(Me.btnAdd)
        Me.KryptonPanel1.Controls.Add(Me.btnDelete)
        Me.KryptonPanel1.Controls.Add(Me.lvIDF)
        Me.KryptonPanel1.Controls.Add(Me.pnlMain)
        Me.KryptonPanel1.Controls.Add(Me.lblSaveResults)
        Me.KryptonPanel1.Controls.Add(Me.chkbxShowAll)
        Me.KryptonPanel1.Location = New System.Drawing.Point(3, 269)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(1096, 178)
        Me.KryptonPanel1.TabIndex = 1
        '
        'chkbxIDFCheckboxes
        '
        Me.chkbxIDFCheckboxes.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxIDFCheckboxes.Location = New System.Drawing.Point(955, 3)
        Me.chkbxIDFCheckboxes.Name = "chkbxIDFCheckboxes"
        Me.chkbxIDFCheckboxes.Size = New System.Drawing.Size(110, 20)
        Me.chkbxIDFCheckboxes.TabIndex = 177
        Me.chkbxIDFCheckboxes.Text = "List Checkboxes"
        Me.chkbxIDFCheckboxes.Values.Text = "List Checkboxes"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Location = New System.Drawing.Point(714, 7)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(63, 13)
        Me.Label43.TabIndex = 183
        Me.Label43.Text = "Search List:"
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Location = New System.Drawing.Point(807, 29)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(68, 16)
        Me.KryptonLabel16.StateCommon.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonLabel16.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.StateNormal.ShortText.Color1 = System.Drawing.Color.DeepPink
        Me.KryptonLabel16.TabIndex = 13
        Me.KryptonLabel16.Values.Text = "Incomplete"
        '
        'txtIDFSearchList
        '
        Me.txtIDFSearchList.Location = New System.Drawing.Point(783, 6)
        Me.txtIDFSearchList.MaxLength = 150
        Me.txtIDFSearchList.Name = "txtIDFSearchList"
        Me.txtIDFSearchList.Size = New System.Drawing.Size(148, 20)
        Me.txtIDFSearchList.TabIndex = 182
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(718, 27)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(59, 16)
        Me.KryptonLabel2.StateCommon.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 12
        Me.KryptonLabel2.Values.Text = "Received"
        Me.KryptonLabel2.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.Image = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(996, 103)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(68, 29)
        Me.btnCancel.TabIndex = 10
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        Me.btnCancel.Visible = False
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Image = Nothing
        Me.btnAdd.Location = New System.Drawing.Point(716, 104)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(239, 44)
        Me.btnAdd.TabIndex = 8
        Me.btnAdd.Text = "&Update"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Enabled = False
        Me.btnDelete.Image = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(997, 138)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(68, 29)
        Me.btnDelete.TabIndex = 9
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Visible = False
        '
        'lvIDF
        '
        Me.lvIDF.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvIDF.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.lvIDF.FullRowSelect = True
        Me.lvIDF.HideSelection = False
        Me.lvIDF.Location = New System.Drawing.Point(716, 49)
        Me.lvIDF.Name = "lvIDF"
        Me.lvIDF.Size = New System.Drawing.Size(377, 52)
        Me.lvIDF.TabIndex = 7
        Me.lvIDF.UseCompatibleStateImageBehavior = False
        Me.lvIDF.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Date Updated"
        Me.ColumnHeader1.Width = 66
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "IDF Number"
        Me.ColumnHeader6.Width = 75
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Date Received"
        Me.ColumnHeader7.Width = 92
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Date Submitted"
        Me.ColumnHeader8.Width = 89
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.Label81)
        Me.pnlMain.Controls.Add(Me.txtPONumber)
        Me.pnlMain.Controls.Add(Me.lblIDFBLs)
        Me.pnlMain.Controls.Add(Me.chkbxIDFSendEmail)
        Me.pnlMain.Controls.Add(Me.txtIDFConsigneeEmail)
        Me.pnlMain.Controls.Add(Me.dtpIDFDateUpdated)
        Me.pnlMain.Controls.Add(Me.Label38)
        Me.pnlMain.Controls.Add(Me.dtpDateDocumentReceived)
        Me.pnlMain.Controls.Add(Me.Label32)
        Me.pnlMain.Controls.Add(Me.chkbxIncompleteIDF)
        Me.pnlMain.Controls.Add(Me.txtIDFRemarks)
        Me.pnlMain.Controls.Add(Me.KryptonLabel57)
        Me.pnlMain.Controls.Add(Me.KryptonLabel14)
        Me.pnlMain.Controls.Add(Me.dtpDateInvoiceNumberSubmitted)
        Me.pnlMain.Controls.Add(Me.chkbxInvoiceSubmitted)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtIDF)
        Me.pnlMain.Controls.Add(Me.txtInvoiceNo)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.dtpIDFSubmitted)
        Me.pnlMain.Controls.Add(Me.chkbxSubmitted)
        Me.pnlMain.Controls.Add(Me.dtpIDFReceived)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Location = New System.Drawing.Point(3, 3)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(705, 169)
        Me.pnlMain.TabIndex = 6
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.BackColor = System.Drawing.Color.Transparent
        Me.Label81.Location = New System.Drawing.Point(217, 8)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(44, 13)
        Me.Label81.TabIndex = 212
        Me.Label81.Text = "P. O. #:"
        '
        'txtPONumber
        '
        Me.txtPONumber.Location = New System.Drawing.Point(264, 8)
        Me.txtPONumber.MaxLength = 150
        Me.txtPONumber.Name = "txtPONumber"
        Me.txtPONumber.Size = New System.Drawing.Size(134, 20)
        Me.txtPONumber.TabIndex = 211
        '
        'lblIDFBLs
        '
        Me.lblIDFBLs.AutoSize = True
        Me.lblIDFBLs.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIDFBLs.ForeColor = System.Drawing.Color.Crimson
        Me.lblIDFBLs.Location = New System.Drawing.Point(261, 39)
        Me.lblIDFBLs.Name = "lblIDFBLs"
        Me.lblIDFBLs.Size = New System.Drawing.Size(12, 17)
        Me.lblIDFBLs.TabIndex = 210
        Me.lblIDFBLs.Text = "."
        '
        'chkbxIDFSendEmail
        '
        Me.chkbxIDFSendEmail.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxIDFSendEmail.Location = New System.Drawing.Point(612, 108)
        Me.chkbxIDFSendEmail.Name = "chkbxIDFSendEmail"
        Me.chkbxIDFSendEmail.Size = New System.Drawing.Size(83, 20)
        Me.chkbxIDFSendEmail.TabIndex = 185
        Me.chkbxIDFSendEmail.Text = "Send Email"
        Me.chkbxIDFSendEmail.Values.Text = "Send Email"
        '
        'txtIDFConsigneeEmail
        '
        Me.txtIDFConsigneeEmail.Location = New System.Drawing.Point(468, 108)
        Me.txtIDFConsigneeEmail.MaxLength = 45
        Me.txtIDFConsigneeEmail.Name = "txtIDFConsigneeEmail"
        Me.txtIDFConsigneeEmail.ReadOnly = True
        Me.txtIDFConsigneeEmail.Size = New System.Drawing.Size(131, 23)
        Me.txtIDFConsigneeEmail.TabIndex = 184
        '
        'dtpIDFDateUpdated
        '
        Me.dtpIDFDateUpdated.CustomFormat = "dd MMM yyyy"
        Me.dtpIDFDateUpdated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpIDFDateUpdated.Location = New System.Drawing.Point(91, 6)
        Me.dtpIDFDateUpdated.Name = "dtpIDFDateUpdated"
        Me.dtpIDFDateUpdated.Size = New System.Drawing.Size(108, 20)
        Me.dtpIDFDateUpdated.TabIndex = 180
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Location = New System.Drawing.Point(6, 9)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(77, 13)
        Me.Label38.TabIndex = 181
        Me.Label38.Text = "Date Updated:"
        '
        'dtpDateDocumentReceived
        '
        Me.dtpDateDocumentReceived.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateDocumentReceived.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateDocumentReceived.Location = New System.Drawing.Point(121, 37)
        Me.dtpDateDocumentReceived.Name = "dtpDateDocumentReceived"
        Me.dtpDateDocumentReceived.Size = New System.Drawing.Size(134, 20)
        Me.dtpDateDocumentReceived.TabIndex = 171
        Me.dtpDateDocumentReceived.Value = New Date(2017, 8, 14, 22, 5, 0, 0)
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Location = New System.Drawing.Point(8, 38)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(105, 13)
        Me.Label32.TabIndex = 172
        Me.Label32.Text = "Date Doc. Received"
        '
        'chkbxIncompleteIDF
        '
        Me.chkbxIncompleteIDF.AutoSize = True
        Me.chkbxIncompleteIDF.BackColor = System.Drawing.Color.Transparent
        Me.chkbxIncompleteIDF.Location = New System.Drawing.Point(13, 145)
        Me.chkbxIncompleteIDF.Name = "chkbxIncompleteIDF"
        Me.chkbxIncompleteIDF.Size = New System.Drawing.Size(124, 17)
        Me.chkbxIncompleteIDF.TabIndex = 4
        Me.chkbxIncompleteIDF.Text = "Incomplete IDF Form"
        Me.chkbxIncompleteIDF.UseVisualStyleBackColor = False
        '
        'txtIDFRemarks
        '
        Me.txtIDFRemarks.Location = New System.Drawing.Point(431, 62)
        Me.txtIDFRemarks.MaxLength = 200
        Me.txtIDFRemarks.Multiline = True
        Me.txtIDFRemarks.Name = "txtIDFRemarks"
        Me.txtIDFRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtIDFRemarks.Size = New System.Drawing.Size(266, 39)
        Me.txtIDFRemarks.TabIndex = 169
        '
        'KryptonLabel57
        '
        Me.KryptonLabel57.Location = New System.Drawing.Point(363, 108)
        Me.KryptonLabel57.Name = "KryptonLabel57"
        Me.KryptonLabel57.Size = New System.Drawing.Size(103, 20)
        Me.KryptonLabel57.TabIndex = 170
        Me.KryptonLabel57.Values.Text = "Consignee Email:"
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Location = New System.Drawing.Point(363, 63)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel14.TabIndex = 170
        Me.KryptonLabel14.Values.Text = "Remarks:"
        '
        'dtpDateInvoiceNumberSubmitted
        '
        Me.dtpDateInvoiceNumberSubmitted.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateInvoiceNumberSubmitted.Enabled = False
        Me.dtpDateInvoiceNumberSubmitted.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateInvoiceNumberSubmitted.Location = New System.Drawing.Point(560, 39)
        Me.dtpDateInvoiceNumberSubmitted.Name = "dtpDateInvoiceNumberSubmitted"
        Me.dtpDateInvoiceNumberSubmitted.Size = New System.Drawing.Size(134, 20)
        Me.dtpDateInvoiceNumberSubmitted.TabIndex = 10
        '
        'chkbxInvoiceSubmitted
        '
        Me.chkbxInvoiceSubmitted.AutoSize = True
        Me.chkbxInvoiceSubmitted.BackColor = System.Drawing.Color.Transparent
        Me.chkbxInvoiceSubmitted.Location = New System.Drawing.Point(425, 39)
        Me.chkbxInvoiceSubmitted.Name = "chkbxInvoiceSubmitted"
        Me.chkbxInvoiceSubmitted.Size = New System.Drawing.Size(94, 17)
        Me.chkbxInvoiceSubmitted.TabIndex = 9
        Me.chkbxInvoiceSubmitted.Text = "Inv. Submitted"
        Me.chkbxInvoiceSubmitted.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(524, 39)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(33, 13)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Date:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(425, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Supplier's Invoice #:"
        '
        'txtIDF
        '
        Me.txtIDF.Location = New System.Drawing.Point(121, 66)
        Me.txtIDF.MaxLength = 100
        Me.txtIDF.Name = "txtIDF"
        Me.txtIDF.Size = New System.Drawing.Size(193, 20)
        Me.txtIDF.TabIndex = 0
        '
        'txtInvoiceNo
        '
        Me.txtInvoiceNo.Location = New System.Drawing.Point(533, 8)
        Me.txtInvoiceNo.MaxLength = 150
        Me.txtInvoiceNo.Name = "txtInvoiceNo"
        Me.txtInvoiceNo.Size = New System.Drawing.Size(159, 20)
        Me.txtInvoiceNo.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(46, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "IDF Number:"
        '
        'dtpIDFSubmitted
        '
        Me.dtpIDFSubmitted.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpIDFSubmitted.Enabled = False
        Me.dtpIDFSubmitted.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpIDFSubmitted.Location = New System.Drawing.Point(561, 144)
        Me.dtpIDFSubmitted.Name = "dtpIDFSubmitted"
        Me.dtpIDFSubmitted.Size = New System.Drawing.Size(134, 20)
        Me.dtpIDFSubmitted.TabIndex = 4
        Me.dtpIDFSubmitted.Value = New Date(2001, 1, 1, 22, 5, 0, 0)
        '
        'chkbxSubmitted
        '
        Me.chkbxSubmitted.AutoSize = True
        Me.chkbxSubmitted.BackColor = System.Drawing.Color.Transparent
        Me.chkbxSubmitted.Location = New System.Drawing.Point(196, 146)
        Me.chkbxSubmitted.Name = "chkbxSubmitted"
        Me.chkbxSubmitted.Size = New System.Drawing.Size(165, 17)
        Me.chkbxSubmitted.TabIndex = 3
        Me.chkbxSubmitted.Text = "Form Transmitted / Submitted"
        Me.chkbxSubmitted.UseVisualStyleBackColor = False
        '
        'dtpIDFReceived
        '
        Me.dtpIDFReceived.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpIDFReceived.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpIDFReceived.Location = New System.Drawing.Point(121, 99)
        Me.dtpIDFReceived.Name = "dtpIDFReceived"
        Me.dtpIDFReceived.Size = New System.Drawing.Size(131, 20)
        Me.dtpIDFReceived.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(398, 145)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(161, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Date transmitted for Assessment:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(11, 102)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Date IDF Received:"
        '
        'lblSaveResults
        '
        Me.lblSaveResults.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.GreenYellow
        Me.lblSaveResults.Location = New System.Drawing.Point(714, 150)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(277, 25)
        Me.lblSaveResults.TabIndex = 126
        '
        'chkbxShowAll
        '
        Me.chkbxShowAll.Checked = True
        Me.chkbxShowAll.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbxShowAll.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxShowAll.Location = New System.Drawing.Point(958, 28)
        Me.chkbxShowAll.Name = "chkbxShowAll"
        Me.chkbxShowAll.Size = New System.Drawing.Size(95, 14)
        Me.chkbxShowAll.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkbxShowAll.TabIndex = 110
        Me.chkbxShowAll.Text = "Show All Pending"
        Me.chkbxShowAll.Values.Text = "Show All Pending"
        '
        'krpageCCVR
        '
        Me.krpageCCVR.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krpageCCVR.Controls.Add(Me.lvCCVRPending)
        Me.krpageCCVR.Controls.Add(Me.KryptonPanel2)
        Me.krpageCCVR.Flags = 65534
        Me.krpageCCVR.LastVisibleSet = True
        Me.krpageCCVR.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krpageCCVR.Name = "krpageCCVR"
        Me.krpageCCVR.Size = New System.Drawing.Size(1109, 445)
        Me.krpageCCVR.Text = "Assessment"
        Me.krpageCCVR.ToolTipTitle = "Page ToolTip"
        Me.krpageCCVR.UniqueName = "FE9C9CC2B42148FEBB896A3A3CC8B6BD"
        '
        'lvCCVRPending
        '
        Me.lvCCVRPending.AllColumns.Add(Me.OlvColumn25)
        Me.lvCCVRPending.AllColumns.Add(Me.OlvColumn148)
        Me.lvCCVRPending.AllColumns.Add(Me.OlvColumn41)
        Me.lvCCVRPending.AllColumns.Add(Me.OlvColumn83)
        Me.lvCCVRPending.AllColumns.Add(Me.OlvColumn26)
        Me.lvCCVRPending.AllColumns.Add(Me.OlvColumn28)
        Me.lvCCVRPending.AllColumns.Add(Me.OlvColumn29)
        Me.lvCCVRPending.AllColumns.Add(Me.OlvColumn30)
        Me.lvCCVRPending.AllColumns.Add(Me.OlvColumn70)
        Me.lvCCVRPending.AllColumns.Add(Me.OlvColumn95)
        Me.lvCCVRPending.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvCCVRPending.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvCCVRPending.CellEditEnterChangesRows = True
        Me.lvCCVRPending.CellEditTabChangesRows = True
        Me.lvCCVRPending.CellEditUseWholeCell = False
        Me.lvCCVRPending.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn25, Me.OlvColumn148, Me.OlvColumn41, Me.OlvColumn83, Me.OlvColumn26, Me.OlvColumn28, Me.OlvColumn29, Me.OlvColumn30, Me.OlvColumn70, Me.OlvColumn95})
        Me.lvCCVRPending.ContextMenuStrip = Me.cmuCCVR
        Me.lvCCVRPending.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvCCVRPending.FullRowSelect = True
        Me.lvCCVRPending.GridLines = True
        Me.lvCCVRPending.HideSelection = False
        Me.lvCCVRPending.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvCCVRPending.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvCCVRPending.Location = New System.Drawing.Point(3, 4)
        Me.lvCCVRPending.MultiSelect = False
        Me.lvCCVRPending.Name = "lvCCVRPending"
        Me.lvCCVRPending.ShowGroups = False
        Me.lvCCVRPending.Size = New System.Drawing.Size(1104, 198)
        Me.lvCCVRPending.TabIndex = 129
        Me.lvCCVRPending.UseCellFormatEvents = True
        Me.lvCCVRPending.UseCompatibleStateImageBehavior = False
        Me.lvCCVRPending.View = System.Windows.Forms.View.Details
        '
        'OlvColumn25
        '
        Me.OlvColumn25.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn25.Text = "Bill of Lading"
        Me.OlvColumn25.Width = 138
        '
        'OlvColumn148
        '
        Me.OlvColumn148.AspectName = "norrarix.ClientBLReference"
        Me.OlvColumn148.Text = "BL Reference"
        Me.OlvColumn148.Width = 70
        '
        'OlvColumn41
        '
        Me.OlvColumn41.AspectName = "norrarix.container_status"
        Me.OlvColumn41.Text = "Job"
        '
        'OlvColumn83
        '
        Me.OlvColumn83.AspectName = "norrarix.oceanmaster.eta"
        Me.OlvColumn83.AspectToStringFormat = "{0:d . MM . yyyy}"
        Me.OlvColumn83.Text = "ETA"
        Me.OlvColumn83.Width = 150
        '
        'OlvColumn26
        '
        Me.OlvColumn26.AspectName = "client.name"
        Me.OlvColumn26.IsEditable = False
        Me.OlvColumn26.Text = "Client"
        Me.OlvColumn26.Width = 218
        '
        'OlvColumn28
        '
        Me.OlvColumn28.AspectName = "ClientPackage"
        Me.OlvColumn28.IsEditable = False
        Me.OlvColumn28.Text = "Package"
        Me.OlvColumn28.Width = 151
        '
        'OlvColumn29
        '
        Me.OlvColumn29.AspectName = "norrarix.oceanmaster.ContainerMix"
        Me.OlvColumn29.IsEditable = False
        Me.OlvColumn29.Text = "Containers"
        Me.OlvColumn29.Width = 116
        '
        'OlvColumn30
        '
        Me.OlvColumn30.AspectName = "norrarix.oceanmaster.shippingline.name"
        Me.OlvColumn30.IsEditable = False
        Me.OlvColumn30.Text = "Shipping Line"
        Me.OlvColumn30.Width = 140
        '
        'OlvColumn70
        '
        Me.OlvColumn70.AspectName = "norrarix.trackingstatus"
        Me.OlvColumn70.IsEditable = False
        Me.OlvColumn70.Text = "Status"
        Me.OlvColumn70.Width = 150
        '
        'OlvColumn95
        '
        Me.OlvColumn95.AspectName = "CCVRDays"
        Me.OlvColumn95.Text = "Days"
        '
        'cmuCCVR
        '
        Me.cmuCCVR.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuCCVR.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeclarationToolStripMenuItem, Me.ComplianceToolStripMenuItem, Me.ShippingLineReleaseToolStripMenuItem, Me.ExaminationToolStripMenuItem, Me.DeliveredToolStripMenuItem, Me.ReadyForBillingToolStripMenuItem, Me.BilledToolStripMenuItem})
        Me.cmuCCVR.Name = "cmuCCVR"
        Me.cmuCCVR.Size = New System.Drawing.Size(189, 158)
        '
        'DeclarationToolStripMenuItem
        '
        Me.DeclarationToolStripMenuItem.Name = "DeclarationToolStripMenuItem"
        Me.DeclarationToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.DeclarationToolStripMenuItem.Text = "Declaration"
        '
        'ComplianceToolStripMenuItem
        '
        Me.ComplianceToolStripMenuItem.Name = "ComplianceToolStripMenuItem"
        Me.ComplianceToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.ComplianceToolStripMenuItem.Text = "Compliance"
        '
        'ShippingLineReleaseToolStripMenuItem
        '
        Me.ShippingLineReleaseToolStripMenuItem.Name = "ShippingLineReleaseToolStripMenuItem"
        Me.ShippingLineReleaseToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.ShippingLineReleaseToolStripMenuItem.Text = "Shipping Line Release"
        '
        'ExaminationToolStripMenuItem
        '
        Me.ExaminationToolStripMenuItem.Name = "ExaminationToolStripMenuItem"
        Me.ExaminationToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.ExaminationToolStripMenuItem.Text = "Examination"
        '
        'DeliveredToolStripMenuItem
        '
        Me.DeliveredToolStripMenuItem.Name = "DeliveredToolStripMenuItem"
        Me.DeliveredToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.DeliveredToolStripMenuItem.Text = "Delivery"
        '
        'ReadyForBillingToolStripMenuItem
        '
        Me.ReadyForBillingToolStripMenuItem.Name = "ReadyForBillingToolStripMenuItem"
        Me.ReadyForBillingToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.ReadyForBillingToolStripMenuItem.Text = "Ready For Billing"
        '
        'BilledToolStripMenuItem
        '
        Me.BilledToolStripMenuItem.Name = "BilledToolStripMenuItem"
        Me.BilledToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.BilledToolStripMenuItem.Text = "Billed"
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel2.Controls.Add(Me.lblfcvrsaveResults)
        Me.KryptonPanel2.Controls.Add(Me.lvFCVR)
        Me.KryptonPanel2.Controls.Add(Me.chkbxCCVRListViewBoxes)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel43)
        Me.KryptonPanel2.Controls.Add(Me.lnkCCVRPersonnel)
        Me.KryptonPanel2.Controls.Add(Me.btnFCVRCancel)
        Me.KryptonPanel2.Controls.Add(Me.pnlFCVRMain)
        Me.KryptonPanel2.Controls.Add(Me.btnFCVRAdd)
        Me.KryptonPanel2.Controls.Add(Me.StiButton3)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel19)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel4)
        Me.KryptonPanel2.Location = New System.Drawing.Point(3, 208)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(1102, 230)
        Me.KryptonPanel2.TabIndex = 2
        '
        'lblfcvrsaveResults
        '
        Me.lblfcvrsaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblfcvrsaveResults.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfcvrsaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblfcvrsaveResults.Location = New System.Drawing.Point(695, 186)
        Me.lblfcvrsaveResults.Name = "lblfcvrsaveResults"
        Me.lblfcvrsaveResults.Size = New System.Drawing.Size(373, 41)
        Me.lblfcvrsaveResults.TabIndex = 94
        '
        'lvFCVR
        '
        Me.lvFCVR.AllColumns.Add(Me.OlvColumn34)
        Me.lvFCVR.AllColumns.Add(Me.OlvColumn33)
        Me.lvFCVR.CellEditUseWholeCell = False
        Me.lvFCVR.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn34, Me.OlvColumn33})
        Me.lvFCVR.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvFCVR.FullRowSelect = True
        Me.lvFCVR.GridLines = True
        Me.lvFCVR.HideSelection = False
        Me.lvFCVR.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvFCVR.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvFCVR.Location = New System.Drawing.Point(695, 74)
        Me.lvFCVR.Name = "lvFCVR"
        Me.lvFCVR.ShowGroups = False
        Me.lvFCVR.Size = New System.Drawing.Size(280, 55)
        Me.lvFCVR.TabIndex = 95
        Me.lvFCVR.UseCompatibleStateImageBehavior = False
        Me.lvFCVR.View = System.Windows.Forms.View.Details
        '
        'OlvColumn34
        '
        Me.OlvColumn34.AspectName = "CCVRStatus"
        Me.OlvColumn34.Text = "Assessment Status"
        Me.OlvColumn34.Width = 162
        '
        'OlvColumn33
        '
        Me.OlvColumn33.AspectName = "fcvrnumber"
        Me.OlvColumn33.Text = "Assessment Number"
        Me.OlvColumn33.Width = 107
        '
        'chkbxCCVRListViewBoxes
        '
        Me.chkbxCCVRListViewBoxes.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxCCVRListViewBoxes.Location = New System.Drawing.Point(867, 6)
        Me.chkbxCCVRListViewBoxes.Name = "chkbxCCVRListViewBoxes"
        Me.chkbxCCVRListViewBoxes.Size = New System.Drawing.Size(110, 20)
        Me.chkbxCCVRListViewBoxes.TabIndex = 176
        Me.chkbxCCVRListViewBoxes.Text = "List Checkboxes"
        Me.chkbxCCVRListViewBoxes.Values.Text = "List Checkboxes"
        '
        'KryptonLabel43
        '
        Me.KryptonLabel43.Location = New System.Drawing.Point(691, 47)
        Me.KryptonLabel43.Name = "KryptonLabel43"
        Me.KryptonLabel43.Size = New System.Drawing.Size(159, 20)
        Me.KryptonLabel43.TabIndex = 175
        Me.KryptonLabel43.Values.Text = "Days = Days IDF Submitted"
        '
        'lnkCCVRPersonnel
        '
        Me.lnkCCVRPersonnel.AutoSize = True
        Me.lnkCCVRPersonnel.BackColor = System.Drawing.Color.Transparent
        Me.lnkCCVRPersonnel.Enabled = False
        Me.lnkCCVRPersonnel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkCCVRPersonnel.Location = New System.Drawing.Point(695, 209)
        Me.lnkCCVRPersonnel.Name = "lnkCCVRPersonnel"
        Me.lnkCCVRPersonnel.Size = New System.Drawing.Size(151, 16)
        Me.lnkCCVRPersonnel.TabIndex = 173
        Me.lnkCCVRPersonnel.TabStop = True
        Me.lnkCCVRPersonnel.Text = "Personnel Handling Job"
        Me.lnkCCVRPersonnel.Visible = False
        '
        'btnFCVRCancel
        '
        Me.btnFCVRCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnFCVRCancel.Image = Nothing
        Me.btnFCVRCancel.Location = New System.Drawing.Point(1003, 157)
        Me.btnFCVRCancel.Name = "btnFCVRCancel"
        Me.btnFCVRCancel.Size = New System.Drawing.Size(68, 29)
        Me.btnFCVRCancel.TabIndex = 91
        Me.btnFCVRCancel.Text = "&Cancel"
        Me.btnFCVRCancel.UseVisualStyleBackColor = True
        Me.btnFCVRCancel.Visible = False
        '
        'pnlFCVRMain
        '
        Me.pnlFCVRMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlFCVRMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFCVRMain.Controls.Add(Me.txtClientBLReference)
        Me.pnlFCVRMain.Controls.Add(Me.Label86)
        Me.pnlFCVRMain.Controls.Add(Me.lblCCVRBLs)
        Me.pnlFCVRMain.Controls.Add(Me.chkbxCCVRSendEmail)
        Me.pnlFCVRMain.Controls.Add(Me.txtCCVRConsigneeEmail)
        Me.pnlFCVRMain.Controls.Add(Me.KryptonLabel58)
        Me.pnlFCVRMain.Controls.Add(Me.dtpCCVRDateUpdated)
        Me.pnlFCVRMain.Controls.Add(Me.Label40)
        Me.pnlFCVRMain.Controls.Add(Me.Label31)
        Me.pnlFCVRMain.Controls.Add(Me.dtpDateIDFSubmitted)
        Me.pnlFCVRMain.Controls.Add(Me.Label13)
        Me.pnlFCVRMain.Controls.Add(Me.txtCCVROfficer)
        Me.pnlFCVRMain.Controls.Add(Me.KryptonLabel15)
        Me.pnlFCVRMain.Controls.Add(Me.cboCCVRStatus)
        Me.pnlFCVRMain.Controls.Add(Me.grpbxPetition)
        Me.pnlFCVRMain.Controls.Add(Me.Label6)
        Me.pnlFCVRMain.Controls.Add(Me.Label7)
        Me.pnlFCVRMain.Controls.Add(Me.txtCCVRRemarks)
        Me.pnlFCVRMain.Controls.Add(Me.txtCCVR)
        Me.pnlFCVRMain.Controls.Add(Me.dtpCCVRReceived)
        Me.pnlFCVRMain.Controls.Add(Me.chkbxCCVRReceived)
        Me.pnlFCVRMain.Controls.Add(Me.dtpCCVRDateIssued)
        Me.pnlFCVRMain.Controls.Add(Me.Label8)
        Me.pnlFCVRMain.Controls.Add(Me.Label9)
        Me.pnlFCVRMain.Location = New System.Drawing.Point(3, 7)
        Me.pnlFCVRMain.Name = "pnlFCVRMain"
        Me.pnlFCVRMain.Size = New System.Drawing.Size(682, 216)
        Me.pnlFCVRMain.TabIndex = 93
        '
        'txtClientBLReference
        '
        Me.txtClientBLReference.Location = New System.Drawing.Point(542, 62)
        Me.txtClientBLReference.MaxLength = 12
        Me.txtClientBLReference.Name = "txtClientBLReference"
        Me.txtClientBLReference.Size = New System.Drawing.Size(100, 20)
        Me.txtClientBLReference.TabIndex = 210
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Location = New System.Drawing.Point(443, 64)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(95, 13)
        Me.Label86.TabIndex = 211
        Me.Label86.Text = "Client BL Ref. No.:"
        '
        'lblCCVRBLs
        '
        Me.lblCCVRBLs.AutoSize = True
        Me.lblCCVRBLs.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCVRBLs.ForeColor = System.Drawing.Color.Crimson
        Me.lblCCVRBLs.Location = New System.Drawing.Point(236, 8)
        Me.lblCCVRBLs.Name = "lblCCVRBLs"
        Me.lblCCVRBLs.Size = New System.Drawing.Size(12, 17)
        Me.lblCCVRBLs.TabIndex = 209
        Me.lblCCVRBLs.Text = "."
        '
        'chkbxCCVRSendEmail
        '
        Me.chkbxCCVRSendEmail.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxCCVRSendEmail.Location = New System.Drawing.Point(594, 142)
        Me.chkbxCCVRSendEmail.Name = "chkbxCCVRSendEmail"
        Me.chkbxCCVRSendEmail.Size = New System.Drawing.Size(83, 20)
        Me.chkbxCCVRSendEmail.TabIndex = 188
        Me.chkbxCCVRSendEmail.Text = "Send Email"
        Me.chkbxCCVRSendEmail.Values.Text = "Send Email"
        '
        'txtCCVRConsigneeEmail
        '
        Me.txtCCVRConsigneeEmail.Location = New System.Drawing.Point(468, 142)
        Me.txtCCVRConsigneeEmail.MaxLength = 45
        Me.txtCCVRConsigneeEmail.Name = "txtCCVRConsigneeEmail"
        Me.txtCCVRConsigneeEmail.ReadOnly = True
        Me.txtCCVRConsigneeEmail.Size = New System.Drawing.Size(122, 23)
        Me.txtCCVRConsigneeEmail.StateNormal.Content.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCCVRConsigneeEmail.TabIndex = 187
        '
        'KryptonLabel58
        '
        Me.KryptonLabel58.Location = New System.Drawing.Point(419, 142)
        Me.KryptonLabel58.Name = "KryptonLabel58"
        Me.KryptonLabel58.Size = New System.Drawing.Size(42, 20)
        Me.KryptonLabel58.TabIndex = 186
        Me.KryptonLabel58.Values.Text = "Email:"
        '
        'dtpCCVRDateUpdated
        '
        Me.dtpCCVRDateUpdated.CustomFormat = "ddd,dd MMM yyyy"
        Me.dtpCCVRDateUpdated.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpCCVRDateUpdated.Location = New System.Drawing.Point(86, 5)
        Me.dtpCCVRDateUpdated.Name = "dtpCCVRDateUpdated"
        Me.dtpCCVRDateUpdated.Size = New System.Drawing.Size(144, 20)
        Me.dtpCCVRDateUpdated.TabIndex = 180
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Location = New System.Drawing.Point(4, 8)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(77, 13)
        Me.Label40.TabIndex = 181
        Me.Label40.Text = "Date Updated:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Location = New System.Drawing.Point(395, 30)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(144, 13)
        Me.Label31.TabIndex = 174
        Me.Label31.Text = "Assessment Application Date"
        '
        'dtpDateIDFSubmitted
        '
        Me.dtpDateIDFSubmitted.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateIDFSubmitted.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateIDFSubmitted.Location = New System.Drawing.Point(543, 29)
        Me.dtpDateIDFSubmitted.Name = "dtpDateIDFSubmitted"
        Me.dtpDateIDFSubmitted.Size = New System.Drawing.Size(130, 20)
        Me.dtpDateIDFSubmitted.TabIndex = 173
        Me.dtpDateIDFSubmitted.Value = New Date(2001, 1, 1, 17, 31, 0, 0)
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(4, 165)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(94, 13)
        Me.Label13.TabIndex = 172
        Me.Label13.Text = "Reviewing Officer:"
        '
        'txtCCVROfficer
        '
        Me.txtCCVROfficer.Location = New System.Drawing.Point(107, 162)
        Me.txtCCVROfficer.MaxLength = 50
        Me.txtCCVROfficer.Name = "txtCCVROfficer"
        Me.txtCCVROfficer.Size = New System.Drawing.Size(244, 20)
        Me.txtCCVROfficer.TabIndex = 171
        Me.txtCCVROfficer.Text = "X"
        '
        'KryptonLabel15
        '
        Me.KryptonLabel15.Location = New System.Drawing.Point(295, 3)
        Me.KryptonLabel15.Name = "KryptonLabel15"
        Me.KryptonLabel15.Size = New System.Drawing.Size(124, 18)
        Me.KryptonLabel15.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel15.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel15.TabIndex = 170
        Me.KryptonLabel15.Values.Text = "Assessment Status:"
        '
        'cboCCVRStatus
        '
        Me.cboCCVRStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCCVRStatus.FormattingEnabled = True
        Me.cboCCVRStatus.Items.AddRange(New Object() {"ASSESSMENT CORRECTION", "ASSESSMENT FOR SUBMISSION", "ASSESSMENT IN PROCESS", "ASSESSMENT PENDING", "ASSESSMENT PETITIONED", "ASSESSMENT QUERIED", "ASSESSMENT RECEIVED", "ASSESSMENT RECEIVED - AWAITING VESSEL", "ASSESSMENT SUPPORTING DOCS SENT", "ASSESSMENT TO BE PETITIONED", "ASSESSMENT VERIFICATION", "AWAITING  ASSESSMENT", "AWAITING DOCS TO PETITION", "AWAITING INVOICE", "AWAITING TIN", "AWAITING TIN & INVOICE", "ON HOLD FOR ASSESSMENT", "YET TO FILE FOR ASSESSMENT"})
        Me.cboCCVRStatus.Location = New System.Drawing.Point(419, 2)
        Me.cboCCVRStatus.Name = "cboCCVRStatus"
        Me.cboCCVRStatus.Size = New System.Drawing.Size(256, 21)
        Me.cboCCVRStatus.Sorted = True
        Me.cboCCVRStatus.TabIndex = 169
        '
        'grpbxPetition
        '
        Me.grpbxPetition.CaptionStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.BoldControl
        Me.grpbxPetition.Location = New System.Drawing.Point(3, 46)
        Me.grpbxPetition.Name = "grpbxPetition"
        '
        'grpbxPetition.Panel
        '
        Me.grpbxPetition.Panel.Controls.Add(Me.chkbxCCVRPetitioned)
        Me.grpbxPetition.Panel.Controls.Add(Me.pnlPetitionResolved)
        Me.grpbxPetition.Panel.Controls.Add(Me.chkbxPetitionResolved)
        Me.grpbxPetition.Panel.Controls.Add(Me.Label10)
        Me.grpbxPetition.Panel.Controls.Add(Me.txtCCVRPetitionEvidence)
        Me.grpbxPetition.Panel.Controls.Add(Me.lblCCVRStatusLabel)
        Me.grpbxPetition.Panel.Controls.Add(Me.dtpCCVRDatePetitioned)
        Me.grpbxPetition.Size = New System.Drawing.Size(417, 110)
        Me.grpbxPetition.TabIndex = 9
        Me.grpbxPetition.Text = "Status Details"
        Me.grpbxPetition.Values.Description = "Status Details"
        Me.grpbxPetition.Values.Heading = "Status Details"
        '
        'chkbxCCVRPetitioned
        '
        Me.chkbxCCVRPetitioned.AutoSize = True
        Me.chkbxCCVRPetitioned.BackColor = System.Drawing.Color.Transparent
        Me.chkbxCCVRPetitioned.Location = New System.Drawing.Point(3, 8)
        Me.chkbxCCVRPetitioned.Name = "chkbxCCVRPetitioned"
        Me.chkbxCCVRPetitioned.Size = New System.Drawing.Size(73, 17)
        Me.chkbxCCVRPetitioned.TabIndex = 97
        Me.chkbxCCVRPetitioned.Text = "Petitioned"
        Me.chkbxCCVRPetitioned.UseVisualStyleBackColor = False
        '
        'pnlPetitionResolved
        '
        Me.pnlPetitionResolved.BackColor = System.Drawing.Color.Transparent
        Me.pnlPetitionResolved.Controls.Add(Me.Label11)
        Me.pnlPetitionResolved.Controls.Add(Me.dtpCCVRDateResolved)
        Me.pnlPetitionResolved.Location = New System.Drawing.Point(76, 36)
        Me.pnlPetitionResolved.Name = "pnlPetitionResolved"
        Me.pnlPetitionResolved.Size = New System.Drawing.Size(143, 50)
        Me.pnlPetitionResolved.TabIndex = 96
        Me.pnlPetitionResolved.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(4, 4)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(81, 13)
        Me.Label11.TabIndex = 12
    End Sub

End Class
