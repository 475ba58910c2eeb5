Partial Class UIShipmentMonitoring
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIShipmentMonitoring))
        CType(Me.krPageCompliance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageCompliance.SuspendLayout()
        CType(Me.lvCompliancePending, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmuCompliance.SuspendLayout()
        CType(Me.pnlCompliance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCompliance.SuspendLayout()
        Me.pnlComplianceMain.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnlScanOrExamination.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlDeliveryAllowed.SuspendLayout()
        CType(Me.krPageShippingLine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageShippingLine.SuspendLayout()
        CType(Me.lvShippingLine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmuShippingLine.SuspendLayout()
        CType(Me.KryptonPanel6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel6.SuspendLayout()
        CType(Me.lvShippingLineRel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlShippingLine.SuspendLayout()
        CType(Me.nudFreeDays, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDemurrage.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.krPageExamination, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageExamination.SuspendLayout()
        CType(Me.lvExaminationPending, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmuExamination.SuspendLayout()
        CType(Me.pnlExaminationRelease, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlExaminationRelease.SuspendLayout()
        Me.pnlRelMain.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.pnlTerminalEmployee.SuspendLayout()
        CType(Me.KryptonGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroupBox3.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox3.Panel.SuspendLayout()
        Me.KryptonGroupBox3.SuspendLayout()
        CType(Me.krPageDelivery, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageDelivery.SuspendLayout()
        CType(Me.lvDeliveryPending, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmuDelivery.SuspendLayout()
        CType(Me.KryptonPanel5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.lvPackages, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvContainersLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvContainers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvRelease1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlReleaseMain.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.KryptonGroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonGroupBox6.Panel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox6.Panel.SuspendLayout()
        Me.KryptonGroupBox6.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.SuspendLayout()
        '
        'krNavShipment
        '
        Me.krNavShipment.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.krNavShipment.Button.ButtonDisplayLogic = ComponentFactory.Krypton.Navigator.ButtonDisplayLogic.Context
        Me.krNavShipment.Button.CloseButtonAction = ComponentFactory.Krypton.Navigator.CloseButtonAction.None
        Me.krNavShipment.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.krNavShipment.Location = New System.Drawing.Point(2, 39)
        Me.krNavShipment.Name = "krNavShipment"
        Me.krNavShipment.NavigatorMode = ComponentFactory.Krypton.Navigator.NavigatorMode.BarCheckButtonGroupInside
        Me.krNavShipment.PageBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridHeaderColumnList
        Me.krNavShipment.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.krPageNewBLs, Me.krtabPgMDA, Me.krPageNewShipment, Me.krpageCCVR, Me.krPageCCVRPetitions, Me.krPageTrack, Me.krPageBOE, Me.krPageCompliance, Me.krPageShippingLine, Me.krPageExamination, Me.krPageDelivery})
        Me.krNavShipment.SelectedIndex = 0
        Me.krNavShipment.Size = New System.Drawing.Size(1111, 477)
        Me.krNavShipment.TabIndex = 1
        Me.krNavShipment.Text = "Shipment monitoring"
        Me.krNavShipment.ToolTips.AllowPageToolTips = True
        '
        'krPageNewBLs
        '
        Me.krPageNewBLs.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageNewBLs.Controls.Add(Me.lvNewBL)
        Me.krPageNewBLs.Controls.Add(Me.KryptonPanel9)
        Me.krPageNewBLs.Flags = 65534
        Me.krPageNewBLs.LastVisibleSet = True
        Me.krPageNewBLs.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageNewBLs.Name = "krPageNewBLs"
        Me.krPageNewBLs.Size = New System.Drawing.Size(1109, 445)
        Me.krPageNewBLs.Text = "New BLs"
        Me.krPageNewBLs.ToolTipTitle = "Page ToolTip"
        Me.krPageNewBLs.UniqueName = "3ECE8819A1F745FBDB8ACCC2CA492A9A"
        '
        'lvNewBL
        '
        Me.lvNewBL.AllColumns.Add(Me.OlvColumn127)
        Me.lvNewBL.AllColumns.Add(Me.OlvColumn152)
        Me.lvNewBL.AllColumns.Add(Me.OlvColumn128)
        Me.lvNewBL.AllColumns.Add(Me.OlvColumn129)
        Me.lvNewBL.AllColumns.Add(Me.OlvColumn130)
        Me.lvNewBL.AllColumns.Add(Me.OlvColumn131)
        Me.lvNewBL.AllColumns.Add(Me.OlvColumn133)
        Me.lvNewBL.AllColumns.Add(Me.OlvColumn132)
        Me.lvNewBL.AllColumns.Add(Me.OlvColumn135)
        Me.lvNewBL.AllColumns.Add(Me.OlvColumn134)
        Me.lvNewBL.AllColumns.Add(Me.OlvColumn138)
        Me.lvNewBL.AllColumns.Add(Me.OlvColumn3)
        Me.lvNewBL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvNewBL.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvNewBL.CellEditUseWholeCell = False
        Me.lvNewBL.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn127, Me.OlvColumn152, Me.OlvColumn128, Me.OlvColumn129, Me.OlvColumn130, Me.OlvColumn131, Me.OlvColumn133, Me.OlvColumn132, Me.OlvColumn135, Me.OlvColumn134, Me.OlvColumn138, Me.OlvColumn3})
        Me.lvNewBL.ContextMenuStrip = Me.cmusDocument
        Me.lvNewBL.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvNewBL.FullRowSelect = True
        Me.lvNewBL.GridLines = True
        Me.lvNewBL.HideSelection = False
        Me.lvNewBL.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvNewBL.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvNewBL.Location = New System.Drawing.Point(2, 1)
        Me.lvNewBL.Name = "lvNewBL"
        Me.lvNewBL.ShowGroups = False
        Me.lvNewBL.Size = New System.Drawing.Size(1104, 260)
        Me.lvNewBL.TabIndex = 130
        Me.lvNewBL.UseCompatibleStateImageBehavior = False
        Me.lvNewBL.View = System.Windows.Forms.View.Details
        '
        'OlvColumn127
        '
        Me.OlvColumn127.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn127.Text = "Bill of Lading"
        Me.OlvColumn127.Width = 138
        '
        'OlvColumn152
        '
        Me.OlvColumn152.AspectName = "norrarix.oceanmaster.JobNumber"
        Me.OlvColumn152.Text = "Job No"
        Me.OlvColumn152.Width = 100
        '
        'OlvColumn128
        '
        Me.OlvColumn128.AspectName = "norrarix.container_status"
        Me.OlvColumn128.Text = "Job"
        Me.OlvColumn128.Width = 132
        '
        'OlvColumn129
        '
        Me.OlvColumn129.AspectName = "client.name"
        Me.OlvColumn129.IsEditable = False
        Me.OlvColumn129.Text = "Client"
        Me.OlvColumn129.Width = 218
        '
        'OlvColumn130
        '
        Me.OlvColumn130.AspectName = "client.phone"
        Me.OlvColumn130.IsEditable = False
        Me.OlvColumn130.Text = "Contact No."
        Me.OlvColumn130.Width = 83
        '
        'OlvColumn131
        '
        Me.OlvColumn131.AspectName = "ClientPackage"
        Me.OlvColumn131.IsEditable = False
        Me.OlvColumn131.Text = "Package"
        Me.OlvColumn131.Width = 151
        '
        'OlvColumn133
        '
        Me.OlvColumn133.AspectName = "norrarix.oceanmaster.shippingline.name"
        Me.OlvColumn133.IsEditable = False
        Me.OlvColumn133.Text = "Shipping Line"
        Me.OlvColumn133.Width = 140
        '
        'OlvColumn132
        '
        Me.OlvColumn132.AspectName = "norrarix.oceanmaster.ContainerMix"
        Me.OlvColumn132.IsEditable = False
        Me.OlvColumn132.Text = "Containers"
        Me.OlvColumn132.Width = 116
        '
        'OlvColumn135
        '
        Me.OlvColumn135.AspectName = "norrarix.oceanmaster.eta"
        Me.OlvColumn135.AspectToStringFormat = "{0:d . MM . yyyy}"
        Me.OlvColumn135.IsEditable = False
        Me.OlvColumn135.Text = "E.T.A"
        Me.OlvColumn135.Width = 94
        '
        'OlvColumn134
        '
        Me.OlvColumn134.AspectName = "norrarix.DateDocReceived"
        Me.OlvColumn134.AspectToStringFormat = "{0:d . MM . yyyy}"
        Me.OlvColumn134.Text = "Date Received"
        Me.OlvColumn134.Width = 120
        '
        'OlvColumn138
        '
        Me.OlvColumn138.AspectName = "norrarix.NewBLDelayDays"
        Me.OlvColumn138.Text = "Days"
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "norrarix.oceanmaster.status"
        Me.OlvColumn3.Text = "Status"
        '
        'cmusDocument
        '
        Me.cmusDocument.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmusDocument.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddDocumentToolStripMenuItem})
        Me.cmusDocument.Name = "cmusDocument"
        Me.cmusDocument.Size = New System.Drawing.Size(156, 26)
        '
        'AddDocumentToolStripMenuItem
        '
        Me.AddDocumentToolStripMenuItem.Name = "AddDocumentToolStripMenuItem"
        Me.AddDocumentToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.AddDocumentToolStripMenuItem.Text = "Add Document"
        '
        'KryptonPanel9
        '
        Me.KryptonPanel9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel9.Controls.Add(Me.btnCleared)
        Me.KryptonPanel9.Controls.Add(Me.dtpNewETA)
        Me.KryptonPanel9.Controls.Add(Me.Label85)
        Me.KryptonPanel9.Controls.Add(Me.lnkRefreshNewBLsReceived)
        Me.KryptonPanel9.Controls.Add(Me.chkbxNewBL)
        Me.KryptonPanel9.Controls.Add(Me.Label70)
        Me.KryptonPanel9.Controls.Add(Me.TextBox1)
        Me.KryptonPanel9.Controls.Add(Me.StiButton9)
        Me.KryptonPanel9.Controls.Add(Me.btnUpdateNewBL)
        Me.KryptonPanel9.Controls.Add(Me.StiButton12)
        Me.KryptonPanel9.Controls.Add(Me.pnlNewBL)
        Me.KryptonPanel9.Controls.Add(Me.lblNewBLsUpdateText)
        Me.KryptonPanel9.Controls.Add(Me.KryptonCheckBox4)
        Me.KryptonPanel9.Location = New System.Drawing.Point(2, 266)
        Me.KryptonPanel9.Name = "KryptonPanel9"
        Me.KryptonPanel9.Size = New System.Drawing.Size(1096, 178)
        Me.KryptonPanel9.TabIndex = 129
        '
        'btnCleared
        '
        Me.btnCleared.BackColor = System.Drawing.Color.Red
        Me.btnCleared.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCleared.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCleared.ForeColor = System.Drawing.Color.White
        Me.btnCleared.Location = New System.Drawing.Point(959, 36)
        Me.btnCleared.Name = "btnCleared"
        Me.btnCleared.Size = New System.Drawing.Size(132, 42)
        Me.btnCleared.TabIndex = 219
        Me.btnCleared.Text = "CLEARED"
        Me.btnCleared.UseVisualStyleBackColor = False
        Me.btnCleared.Visible = False
        '
        'dtpNewETA
        '
        Me.dtpNewETA.CustomFormat = "dd . MMM . yyyy"
        Me.dtpNewETA.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpNewETA.Location = New System.Drawing.Point(797, 34)
        Me.dtpNewETA.Name = "dtpNewETA"
        Me.dtpNewETA.Size = New System.Drawing.Size(119, 20)
        Me.dtpNewETA.TabIndex = 218
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(727, 37)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(64, 13)
        Me.Label85.TabIndex = 217
        Me.Label85.Text = "New ETA:"
        '
        'lnkRefreshNewBLsReceived
        '
        Me.lnkRefreshNewBLsReceived.AutoSize = True
        Me.lnkRefreshNewBLsReceived.BackColor = System.Drawing.Color.Transparent
        Me.lnkRefreshNewBLsReceived.Location = New System.Drawing.Point(720, 8)
        Me.lnkRefreshNewBLsReceived.Name = "lnkRefreshNewBLsReceived"
        Me.lnkRefreshNewBLsReceived.Size = New System.Drawing.Size(63, 13)
        Me.lnkRefreshNewBLsReceived.TabIndex = 216
        Me.lnkRefreshNewBLsReceived.TabStop = True
        Me.lnkRefreshNewBLsReceived.Text = "Refresh List"
        '
        'chkbxNewBL
        '
        Me.chkbxNewBL.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxNewBL.Location = New System.Drawing.Point(959, 8)
        Me.chkbxNewBL.Name = "chkbxNewBL"
        Me.chkbxNewBL.Size = New System.Drawing.Size(121, 20)
        Me.chkbxNewBL.TabIndex = 177
        Me.chkbxNewBL.Text = "Show Checkboxes"
        Me.chkbxNewBL.Values.Text = "Show Checkboxes"
        Me.chkbxNewBL.Visible = False
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Location = New System.Drawing.Point(728, 61)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(63, 13)
        Me.Label70.TabIndex = 183
        Me.Label70.Text = "Search List:"
        Me.Label70.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(797, 60)
        Me.TextBox1.MaxLength = 150
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(148, 20)
        Me.TextBox1.TabIndex = 182
        Me.TextBox1.Visible = False
        '
        'StiButton9
        '
        Me.StiButton9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.StiButton9.BackColor = System.Drawing.Color.Transparent
        Me.StiButton9.Image = Nothing
        Me.StiButton9.Location = New System.Drawing.Point(996, 103)
        Me.StiButton9.Name = "StiButton9"
        Me.StiButton9.Size = New System.Drawing.Size(68, 29)
        Me.StiButton9.TabIndex = 10
        Me.StiButton9.Text = "&Cancel"
        Me.StiButton9.UseVisualStyleBackColor = True
        Me.StiButton9.Visible = False
        '
        'btnUpdateNewBL
        '
        Me.btnUpdateNewBL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnUpdateNewBL.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdateNewBL.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateNewBL.Image = Nothing
        Me.btnUpdateNewBL.Location = New System.Drawing.Point(716, 91)
        Me.btnUpdateNewBL.Name = "btnUpdateNewBL"
        Me.btnUpdateNewBL.Size = New System.Drawing.Size(239, 44)
        Me.btnUpdateNewBL.TabIndex = 8
        Me.btnUpdateNewBL.Text = "&Update"
        Me.btnUpdateNewBL.UseVisualStyleBackColor = True
        '
        'StiButton12
        '
        Me.StiButton12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.StiButton12.BackColor = System.Drawing.Color.Transparent
        Me.StiButton12.Enabled = False
        Me.StiButton12.Image = Nothing
        Me.StiButton12.Location = New System.Drawing.Point(997, 138)
        Me.StiButton12.Name = "StiButton12"
        Me.StiButton12.Size = New System.Drawing.Size(68, 29)
        Me.StiButton12.TabIndex = 9
        Me.StiButton12.Text = "&Delete"
        Me.StiButton12.UseVisualStyleBackColor = True
        Me.StiButton12.Visible = False
        '
        'pnlNewBL
        '
        Me.pnlNewBL.BackColor = System.Drawing.Color.Transparent
        Me.pnlNewBL.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlNewBL.Controls.Add(Me.lnkAddDocumentTypes)
        Me.pnlNewBL.Controls.Add(Me.lvHouseDocuments)
        Me.pnlNewBL.Controls.Add(Me.dtpDateNewBLReceived)
        Me.pnlNewBL.Controls.Add(Me.KryptonLabel69)
        Me.pnlNewBL.Controls.Add(Me.cboNewBLStatus)
        Me.pnlNewBL.Controls.Add(Me.lblNoOfNewFiles)
        Me.pnlNewBL.Controls.Add(Me.Label74)
        Me.pnlNewBL.Controls.Add(Me.txtNewBLRemarks)
        Me.pnlNewBL.Controls.Add(Me.KryptonLabel70)
        Me.pnlNewBL.Controls.Add(Me.dtpDateNewBLSentForDocumentation)
        Me.pnlNewBL.Controls.Add(Me.chkbxNewBLDateSentForDocumentation)
        Me.pnlNewBL.Controls.Add(Me.dtpDateFinalDocumentReceived)
        Me.pnlNewBL.Controls.Add(Me.Label79)
        Me.pnlNewBL.Controls.Add(Me.Label80)
        Me.pnlNewBL.Location = New System.Drawing.Point(3, 3)
        Me.pnlNewBL.Name = "pnlNewBL"
        Me.pnlNewBL.Size = New System.Drawing.Size(705, 169)
        Me.pnlNewBL.TabIndex = 6
        '
        'lnkAddDocumentTypes
        '
        Me.lnkAddDocumentTypes.AutoSize = True
        Me.lnkAddDocumentTypes.Location = New System.Drawing.Point(375, 3)
        Me.lnkAddDocumentTypes.Name = "lnkAddDocumentTypes"
        Me.lnkAddDocumentTypes.Size = New System.Drawing.Size(110, 13)
        Me.lnkAddDocumentTypes.TabIndex = 215
        Me.lnkAddDocumentTypes.TabStop = True
        Me.lnkAddDocumentTypes.Text = "Add Document Types"
        '
        'lvHouseDocuments
        '
        Me.lvHouseDocuments.AllColumns.Add(Me.OlvColumn136)
        Me.lvHouseDocuments.AllColumns.Add(Me.OlvColumn137)
        Me.lvHouseDocuments.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvHouseDocuments.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.SingleClick
        Me.lvHouseDocuments.CellEditUseWholeCell = False
        Me.lvHouseDocuments.CheckBoxes = True
        Me.lvHouseDocuments.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn136, Me.OlvColumn137})
        Me.lvHouseDocuments.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvHouseDocuments.FullRowSelect = True
        Me.lvHouseDocuments.HideSelection = False
        Me.lvHouseDocuments.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvHouseDocuments.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvHouseDocuments.Location = New System.Drawing.Point(377, 21)
        Me.lvHouseDocuments.Name = "lvHouseDocuments"
        Me.lvHouseDocuments.ShowGroups = False
        Me.lvHouseDocuments.Size = New System.Drawing.Size(309, 118)
        Me.lvHouseDocuments.TabIndex = 214
        Me.lvHouseDocuments.TriggerCellOverEventsWhenOverHeader = False
        Me.lvHouseDocuments.UseCompatibleStateImageBehavior = False
        Me.lvHouseDocuments.UseHotControls = False
        Me.lvHouseDocuments.View = System.Windows.Forms.View.Details
        '
        'OlvColumn136
        '
        Me.OlvColumn136.AspectName = "HouseDocument.name"
        Me.OlvColumn136.IsEditable = False
        Me.OlvColumn136.Text = "Document"
        Me.OlvColumn136.Width = 162
        '
        'OlvColumn137
        '
        Me.OlvColumn137.AspectName = "DateReceived"
        Me.OlvColumn137.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn137.Text = "Date Received"
        Me.OlvColumn137.Width = 113
        '
        'dtpDateNewBLReceived
        '
        Me.dtpDateNewBLReceived.CustomFormat = "dd . MMM . yyyy"
        Me.dtpDateNewBLReceived.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateNewBLReceived.Location = New System.Drawing.Point(137, 7)
        Me.dtpDateNewBLReceived.Name = "dtpDateNewBLReceived"
        Me.dtpDateNewBLReceived.Size = New System.Drawing.Size(192, 20)
        Me.dtpDateNewBLReceived.TabIndex = 213
        '
        'KryptonLabel69
        '
        Me.KryptonLabel69.Location = New System.Drawing.Point(7, 36)
        Me.KryptonLabel69.Name = "KryptonLabel69"
        Me.KryptonLabel69.Size = New System.Drawing.Size(51, 18)
        Me.KryptonLabel69.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel69.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel69.TabIndex = 212
        Me.KryptonLabel69.Values.Text = "Status:"
        '
        'cboNewBLStatus
        '
        Me.cboNewBLStatus.FormattingEnabled = True
        Me.cboNewBLStatus.Location = New System.Drawing.Point(65, 36)
        Me.cboNewBLStatus.Name = "cboNewBLStatus"
        Me.cboNewBLStatus.Size = New System.Drawing.Size(266, 21)
        Me.cboNewBLStatus.Sorted = True
        Me.cboNewBLStatus.TabIndex = 211
        '
        'lblNoOfNewFiles
        '
        Me.lblNoOfNewFiles.AutoSize = True
        Me.lblNoOfNewFiles.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNoOfNewFiles.ForeColor = System.Drawing.Color.Crimson
        Me.lblNoOfNewFiles.Location = New System.Drawing.Point(495, 1)
        Me.lblNoOfNewFiles.Name = "lblNoOfNewFiles"
        Me.lblNoOfNewFiles.Size = New System.Drawing.Size(12, 17)
        Me.lblNoOfNewFiles.TabIndex = 210
        Me.lblNoOfNewFiles.Text = "."
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(8, 11)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(127, 13)
        Me.Label74.TabIndex = 172
        Me.Label74.Text = "Date Doc. Received:"
        '
        'txtNewBLRemarks
        '
        Me.txtNewBLRemarks.Location = New System.Drawing.Point(65, 66)
        Me.txtNewBLRemarks.MaxLength = 300
        Me.txtNewBLRemarks.Multiline = True
        Me.txtNewBLRemarks.Name = "txtNewBLRemarks"
        Me.txtNewBLRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNewBLRemarks.Size = New System.Drawing.Size(266, 68)
        Me.txtNewBLRemarks.TabIndex = 169
        '
        'KryptonLabel70
        '
        Me.KryptonLabel70.Location = New System.Drawing.Point(6, 66)
        Me.KryptonLabel70.Name = "KryptonLabel70"
        Me.KryptonLabel70.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel70.TabIndex = 170
        Me.KryptonLabel70.Values.Text = "Remarks:"
        '
        'dtpDateNewBLSentForDocumentation
        '
        Me.dtpDateNewBLSentForDocumentation.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateNewBLSentForDocumentation.Enabled = False
        Me.dtpDateNewBLSentForDocumentation.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateNewBLSentForDocumentation.Location = New System.Drawing.Point(557, 143)
        Me.dtpDateNewBLSentForDocumentation.Name = "dtpDateNewBLSentForDocumentation"
        Me.dtpDateNewBLSentForDocumentation.Size = New System.Drawing.Size(128, 20)
        Me.dtpDateNewBLSentForDocumentation.TabIndex = 4
        Me.dtpDateNewBLSentForDocumentation.Value = New Date(2001, 1, 1, 22, 5, 0, 0)
        '
        'chkbxNewBLDateSentForDocumentation
        '
        Me.chkbxNewBLDateSentForDocumentation.AutoSize = True
        Me.chkbxNewBLDateSentForDocumentation.BackColor = System.Drawing.Color.Transparent
        Me.chkbxNewBLDateSentForDocumentation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkbxNewBLDateSentForDocumentation.Location = New System.Drawing.Point(378, 147)
        Me.chkbxNewBLDateSentForDocumentation.Name = "chkbxNewBLDateSentForDocumentation"
        Me.chkbxNewBLDateSentForDocumentation.Size = New System.Drawing.Size(179, 17)
        Me.chkbxNewBLDateSentForDocumentation.TabIndex = 3
        Me.chkbxNewBLDateSentForDocumentation.Text = "BL Sent for Documentation"
        Me.chkbxNewBLDateSentForDocumentation.UseVisualStyleBackColor = False
        '
        'dtpDateFinalDocumentReceived
        '
        Me.dtpDateFinalDocumentReceived.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateFinalDocumentReceived.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateFinalDocumentReceived.Location = New System.Drawing.Point(199, 141)
        Me.dtpDateFinalDocumentReceived.Name = "dtpDateFinalDocumentReceived"
        Me.dtpDateFinalDocumentReceived.Size = New System.Drawing.Size(130, 20)
        Me.dtpDateFinalDocumentReceived.TabIndex = 2
        Me.dtpDateFinalDocumentReceived.Value = New Date(2001, 1, 1, 15, 33, 0, 0)
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.BackColor = System.Drawing.Color.Transparent
        Me.Label79.Location = New System.Drawing.Point(484, 144)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(33, 13)
        Me.Label79.TabIndex = 8
        Me.Label79.Text = "Date:"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.Location = New System.Drawing.Point(2, 144)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(194, 13)
        Me.Label80.TabIndex = 7
        Me.Label80.Text = "Date Final Documents Received:"
        '
        'lblNewBLsUpdateText
        '
        Me.lblNewBLsUpdateText.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNewBLsUpdateText.BackColor = System.Drawing.Color.Transparent
        Me.lblNewBLsUpdateText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewBLsUpdateText.ForeColor = System.Drawing.Color.OliveDrab
        Me.lblNewBLsUpdateText.Location = New System.Drawing.Point(714, 138)
        Me.lblNewBLsUpdateText.Name = "lblNewBLsUpdateText"
        Me.lblNewBLsUpdateText.Size = New System.Drawing.Size(256, 37)
        Me.lblNewBLsUpdateText.TabIndex = 126
        '
        'KryptonCheckBox4
        '
        Me.KryptonCheckBox4.Checked = True
        Me.KryptonCheckBox4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.KryptonCheckBox4.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonCheckBox4.Location = New System.Drawing.Point(727, 76)
        Me.KryptonCheckBox4.Name = "KryptonCheckBox4"
        Me.KryptonCheckBox4.Size = New System.Drawing.Size(95, 14)
        Me.KryptonCheckBox4.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonCheckBox4.TabIndex = 110
        Me.KryptonCheckBox4.Text = "Show All Pending"
        Me.KryptonCheckBox4.Values.Text = "Show All Pending"
        Me.KryptonCheckBox4.Visible = False
        '
        'krtabPgMDA
        '
        Me.krtabPgMDA.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krtabPgMDA.Controls.Add(Me.KryptonPanel3)
        Me.krtabPgMDA.Controls.Add(Me.lvMDA)
        Me.krtabPgMDA.Flags = 65534
        Me.krtabPgMDA.LastVisibleSet = True
        Me.krtabPgMDA.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krtabPgMDA.Name = "krtabPgMDA"
        Me.krtabPgMDA.Size = New System.Drawing.Size(1109, 445)
        Me.krtabPgMDA.Text = "MDA /Permits"
        Me.krtabPgMDA.ToolTipTitle = "Page ToolTip"
        Me.krtabPgMDA.UniqueName = "5FE49287A9794690119A2E9CF9E569C6"
        '
        'KryptonPanel3
        '
        Me.KryptonPanel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel3.Controls.Add(Me.Label44)
        Me.KryptonPanel3.Controls.Add(Me.txtPermitSearchList)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel23)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel26)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel25)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel24)
        Me.KryptonPanel3.Controls.Add(Me.btnMDASaveUCR)
        Me.KryptonPanel3.Controls.Add(Me.lvPermits)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel21)
        Me.KryptonPanel3.Controls.Add(Me.txtMDAUCR)
        Me.KryptonPanel3.Controls.Add(Me.lblResults)
        Me.KryptonPanel3.Controls.Add(Me.Label5)
        Me.KryptonPanel3.Controls.Add(Me.txtMDASupplierInvoice)
        Me.KryptonPanel3.Controls.Add(Me.btnDeleteMDA)
        Me.KryptonPanel3.Controls.Add(Me.pnlMDA)
        Me.KryptonPanel3.Controls.Add(Me.btnAddMDA)
        Me.KryptonPanel3.Controls.Add(Me.btnExitMDA)
        Me.KryptonPanel3.Location = New System.Drawing.Point(5, 172)
        Me.KryptonPanel3.Name = "KryptonPanel3"
        Me.KryptonPanel3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        Me.KryptonPanel3.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ButtonLowProfile
        Me.KryptonPanel3.Size = New System.Drawing.Size(1100, 270)
        Me.KryptonPanel3.TabIndex = 189
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Location = New System.Drawing.Point(745, 9)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(63, 13)
        Me.Label44.TabIndex = 185
        Me.Label44.Text = "Search List:"
        '
        'txtPermitSearchList
        '
        Me.txtPermitSearchList.Location = New System.Drawing.Point(814, 5)
        Me.txtPermitSearchList.MaxLength = 150
        Me.txtPermitSearchList.Name = "txtPermitSearchList"
        Me.txtPermitSearchList.Size = New System.Drawing.Size(159, 20)
        Me.txtPermitSearchList.TabIndex = 184
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.Location = New System.Drawing.Point(973, 236)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(89, 16)
        Me.KryptonLabel23.StateCommon.ShortText.Color1 = System.Drawing.Color.Blue
        Me.KryptonLabel23.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel23.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel23.TabIndex = 183
        Me.KryptonLabel23.Values.Text = "Permit Queried"
        '
        'KryptonLabel26
        '
        Me.KryptonLabel26.Location = New System.Drawing.Point(887, 236)
        Me.KryptonLabel26.Name = "KryptonLabel26"
        Me.KryptonLabel26.Size = New System.Drawing.Size(60, 16)
        Me.KryptonLabel26.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel26.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel26.StateNormal.ShortText.Color1 = System.Drawing.Color.Green
        Me.KryptonLabel26.TabIndex = 182
        Me.KryptonLabel26.Values.Text = "Approved"
        '
        'KryptonLabel25
        '
        Me.KryptonLabel25.Location = New System.Drawing.Point(808, 237)
        Me.KryptonLabel25.Name = "KryptonLabel25"
        Me.KryptonLabel25.Size = New System.Drawing.Size(53, 16)
        Me.KryptonLabel25.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel25.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel25.TabIndex = 182
        Me.KryptonLabel25.Values.Text = "Pending"
        '
        'KryptonLabel24
        '
        Me.KryptonLabel24.Location = New System.Drawing.Point(625, 8)
        Me.KryptonLabel24.Name = "KryptonLabel24"
        Me.KryptonLabel24.Size = New System.Drawing.Size(53, 16)
        Me.KryptonLabel24.StateCommon.ShortText.Color1 = System.Drawing.Color.Black
        Me.KryptonLabel24.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel24.TabIndex = 179
        Me.KryptonLabel24.Values.Text = "Pending"
        '
        'btnMDASaveUCR
        '
        Me.btnMDASaveUCR.Location = New System.Drawing.Point(470, 3)
        Me.btnMDASaveUCR.Name = "btnMDASaveUCR"
        Me.btnMDASaveUCR.Size = New System.Drawing.Size(58, 46)
        Me.btnMDASaveUCR.TabIndex = 178
        Me.btnMDASaveUCR.Values.Text = "Record"
        '
        'lvPermits
        '
        Me.lvPermits.AllColumns.Add(Me.OlvColumn20)
        Me.lvPermits.AllColumns.Add(Me.OlvColumn17)
        Me.lvPermits.AllColumns.Add(Me.OlvColumn18)
        Me.lvPermits.AllColumns.Add(Me.OlvColumn19)
        Me.lvPermits.AllColumns.Add(Me.OlvColumn21)
        Me.lvPermits.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvPermits.CellEditUseWholeCell = False
        Me.lvPermits.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn20, Me.OlvColumn17, Me.OlvColumn18, Me.OlvColumn19, Me.OlvColumn21})
        Me.lvPermits.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvPermits.FullRowSelect = True
        Me.lvPermits.GridLines = True
        Me.lvPermits.GroupImageList = Me.imageListSmall
        Me.lvPermits.HideSelection = False
        Me.lvPermits.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvPermits.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvPermits.Location = New System.Drawing.Point(631, 31)
        Me.lvPermits.MultiSelect = False
        Me.lvPermits.Name = "lvPermits"
        Me.lvPermits.Size = New System.Drawing.Size(460, 178)
        Me.lvPermits.SmallImageList = Me.imageListSmall
        Me.lvPermits.TabIndex = 128
        Me.lvPermits.UseCompatibleStateImageBehavior = False
        Me.lvPermits.View = System.Windows.Forms.View.Details
        '
        'OlvColumn20
        '
        Me.OlvColumn20.AspectName = "PermitStatus"
        Me.OlvColumn20.IsVisible = False
        Me.OlvColumn20.Text = ""
        Me.OlvColumn20.Width = 0
        '
        'OlvColumn17
        '
        Me.OlvColumn17.AspectName = "Permit.PermitName"
        Me.OlvColumn17.Text = "Permit"
        Me.OlvColumn17.Width = 122
        '
        'OlvColumn18
        '
        Me.OlvColumn18.AspectName = "DateApplied"
        Me.OlvColumn18.AspectToStringFormat = "{0:ddd, MMM d, yyyy}"
        Me.OlvColumn18.Text = "Date Applied"
        Me.OlvColumn18.Width = 113
        '
        'OlvColumn19
        '
        Me.OlvColumn19.AspectName = "permitDate"
        Me.OlvColumn19.AspectToStringFormat = "{0:ddd, MMM d, yyyy}"
        Me.OlvColumn19.Text = "Permit Date"
        Me.OlvColumn19.Width = 100
        '
        'OlvColumn21
        '
        Me.OlvColumn21.AspectName = "permitNumber"
        Me.OlvColumn21.Text = "Number"
        '
        'imageListSmall
        '
        Me.imageListSmall.ImageStream = CType(resources.GetObject("imageListSmall.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imageListSmall.TransparentColor = System.Drawing.Color.Transparent
        Me.imageListSmall.Images.SetKeyName(0, "compass")
        Me.imageListSmall.Images.SetKeyName(1, "down")
        Me.imageListSmall.Images.SetKeyName(2, "user")
        Me.imageListSmall.Images.SetKeyName(3, "find")
        Me.imageListSmall.Images.SetKeyName(4, "folder")
        Me.imageListSmall.Images.SetKeyName(5, "movie")
        Me.imageListSmall.Images.SetKeyName(6, "music")
        Me.imageListSmall.Images.SetKeyName(7, "no")
        Me.imageListSmall.Images.SetKeyName(8, "readonly")
        Me.imageListSmall.Images.SetKeyName(9, "public")
        Me.imageListSmall.Images.SetKeyName(10, "recycle")
        Me.imageListSmall.Images.SetKeyName(11, "spanner")
        Me.imageListSmall.Images.SetKeyName(12, "star")
        Me.imageListSmall.Images.SetKeyName(13, "tick")
        Me.imageListSmall.Images.SetKeyName(14, "archive")
        Me.imageListSmall.Images.SetKeyName(15, "system")
        Me.imageListSmall.Images.SetKeyName(16, "hidden")
        Me.imageListSmall.Images.SetKeyName(17, "temporary")
        '
        'KryptonLabel21
        '
        Me.KryptonLabel21.Location = New System.Drawing.Point(4, 31)
        Me.KryptonLabel21.Name = "KryptonLabel21"
        Me.KryptonLabel21.Size = New System.Drawing.Size(215, 20)
        Me.KryptonLabel21.TabIndex = 177
        Me.KryptonLabel21.Values.ExtraText = "UCR"
        Me.KryptonLabel21.Values.Text = "Unique Consignment Reference:"
        '
        'txtMDAUCR
        '
        Me.txtMDAUCR.Location = New System.Drawing.Point(228, 30)
        Me.txtMDAUCR.MaxLength = 30
        Me.txtMDAUCR.Name = "txtMDAUCR"
        Me.txtMDAUCR.Size = New System.Drawing.Size(236, 20)
        Me.txtMDAUCR.TabIndex = 8
        '
        'lblResults
        '
        Me.lblResults.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblResults.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblResults.Location = New System.Drawing.Point(549, 214)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(226, 52)
        Me.lblResults.TabIndex = 125
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(4, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(103, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Supplier's Invoice #:"
        '
        'txtMDASupplierInvoice
        '
        Me.txtMDASupplierInvoice.Location = New System.Drawing.Point(113, 4)
        Me.txtMDASupplierInvoice.MaxLength = 150
        Me.txtMDASupplierInvoice.Name = "txtMDASupplierInvoice"
        Me.txtMDASupplierInvoice.Size = New System.Drawing.Size(351, 20)
        Me.txtMDASupplierInvoice.TabIndex = 6
        '
        'btnDeleteMDA
        '
        Me.btnDeleteMDA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteMDA.Enabled = False
        Me.btnDeleteMDA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteMDA.Location = New System.Drawing.Point(549, 124)
        Me.btnDeleteMDA.Name = "btnDeleteMDA"
        Me.btnDeleteMDA.Size = New System.Drawing.Size(77, 31)
        Me.btnDeleteMDA.TabIndex = 123
        Me.btnDeleteMDA.Text = "&Delete"
        Me.btnDeleteMDA.UseVisualStyleBackColor = True
        '
        'pnlMDA
        '
        Me.pnlMDA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMDA.BackColor = System.Drawing.Color.White
        Me.pnlMDA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMDA.Controls.Add(Me.lblPermitDateSatus)
        Me.pnlMDA.Controls.Add(Me.btnAddMDAPermit)
        Me.pnlMDA.Controls.Add(Me.pnlPermit)
        Me.pnlMDA.Controls.Add(Me.cboPermitName)
        Me.pnlMDA.Controls.Add(Me.KryptonLabel13)
        Me.pnlMDA.Controls.Add(Me.dtpDateApplied)
        Me.pnlMDA.Controls.Add(Me.txtPermitRemarks)
        Me.pnlMDA.Controls.Add(Me.KryptonLabel20)
        Me.pnlMDA.Controls.Add(Me.KryptonLabel6)
        Me.pnlMDA.Controls.Add(Me.KryptonLabel12)
        Me.pnlMDA.Controls.Add(Me.cboPermitMDA)
        Me.pnlMDA.Controls.Add(Me.lblCompanyCode)
        Me.pnlMDA.Controls.Add(Me.KryptonLabel7)
        Me.pnlMDA.Controls.Add(Me.KryptonLabel5)
        Me.pnlMDA.Controls.Add(Me.txtDeclarationNo)
        Me.pnlMDA.Controls.Add(Me.txtPermitDetails)
        Me.pnlMDA.Controls.Add(Me.KryptonLabel8)
        Me.pnlMDA.Controls.Add(Me.KryptonLabel9)
        Me.pnlMDA.Controls.Add(Me.cboPermitStatus)
        Me.pnlMDA.Controls.Add(Me.KryptonLabel17)
        Me.pnlMDA.Location = New System.Drawing.Point(3, 56)
        Me.pnlMDA.Name = "pnlMDA"
        Me.pnlMDA.Size = New System.Drawing.Size(540, 211)
        Me.pnlMDA.TabIndex = 1
        '
        'lblPermitDateSatus
        '
        Me.lblPermitDateSatus.AutoSize = True
        Me.lblPermitDateSatus.ForeColor = System.Drawing.Color.Red
        Me.lblPermitDateSatus.Location = New System.Drawing.Point(384, 63)
        Me.lblPermitDateSatus.Name = "lblPermitDateSatus"
        Me.lblPermitDateSatus.Size = New System.Drawing.Size(13, 13)
        Me.lblPermitDateSatus.TabIndex = 188
        Me.lblPermitDateSatus.Text = ".."
        '
        'btnAddMDAPermit
        '
        Me.btnAddMDAPermit.Location = New System.Drawing.Point(252, 102)
        Me.btnAddMDAPermit.Name = "btnAddMDAPermit"
        Me.btnAddMDAPermit.Size = New System.Drawing.Size(20, 23)
        Me.btnAddMDAPermit.TabIndex = 187
        Me.btnAddMDAPermit.Text = "+"
        Me.btnAddMDAPermit.UseVisualStyleBackColor = True
        '
        'pnlPermit
        '
        Me.pnlPermit.Controls.Add(Me.KryptonLabel10)
        Me.pnlPermit.Controls.Add(Me.dtpPermitDate)
        Me.pnlPermit.Controls.Add(Me.KryptonLabel11)
        Me.pnlPermit.Controls.Add(Me.txtPermitNo)
        Me.pnlPermit.Location = New System.Drawing.Point(276, 141)
        Me.pnlPermit.Name = "pnlPermit"
        Me.pnlPermit.Size = New System.Drawing.Size(259, 60)
        Me.pnlPermit.TabIndex = 186
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(20, 5)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel10.TabIndex = 158
        Me.KryptonLabel10.Values.Text = "Permit Date:"
        '
        'dtpPermitDate
        '
        Me.dtpPermitDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpPermitDate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpPermitDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPermitDate.Location = New System.Drawing.Point(104, 5)
        Me.dtpPermitDate.Name = "dtpPermitDate"
        Me.dtpPermitDate.Size = New System.Drawing.Size(151, 20)
        Me.dtpPermitDate.TabIndex = 8
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Location = New System.Drawing.Point(4, 35)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(97, 20)
        Me.KryptonLabel11.TabIndex = 158
        Me.KryptonLabel11.Values.Text = "Permit Number:"
        '
        'txtPermitNo
        '
        Me.txtPermitNo.Location = New System.Drawing.Point(103, 35)
        Me.txtPermitNo.Name = "txtPermitNo"
        Me.txtPermitNo.Size = New System.Drawing.Size(150, 20)
        Me.txtPermitNo.TabIndex = 1
        '
        'cboPermitName
        '
        Me.cboPermitName.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPermitName.FormattingEnabled = True
        Me.cboPermitName.Location = New System.Drawing.Point(93, 102)
        Me.cboPermitName.Name = "cboPermitName"
        Me.cboPermitName.Size = New System.Drawing.Size(152, 21)
        Me.cboPermitName.Sorted = True
        Me.cboPermitName.TabIndex = 185
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Location = New System.Drawing.Point(4, 40)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(84, 20)
        Me.KryptonLabel13.TabIndex = 184
        Me.KryptonLabel13.Values.Text = "Date Applied:"
        '
        'dtpDateApplied
        '
        Me.dtpDateApplied.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateApplied.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDateApplied.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateApplied.Location = New System.Drawing.Point(94, 40)
        Me.dtpDateApplied.Name = "dtpDateApplied"
        Me.dtpDateApplied.Size = New System.Drawing.Size(151, 20)
        Me.dtpDateApplied.TabIndex = 183
        '
        'txtPermitRemarks
        '
        Me.txtPermitRemarks.Location = New System.Drawing.Point(376, 80)
        Me.txtPermitRemarks.Multiline = True
        Me.txtPermitRemarks.Name = "txtPermitRemarks"
        Me.txtPermitRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPermitRemarks.Size = New System.Drawing.Size(151, 53)
        Me.txtPermitRemarks.TabIndex = 181
        '
        'KryptonLabel20
        '
        Me.KryptonLabel20.Location = New System.Drawing.Point(321, 110)
        Me.KryptonLabel20.Name = "KryptonLabel20"
        Me.KryptonLabel20.Size = New System.Drawing.Size(49, 20)
        Me.KryptonLabel20.TabIndex = 182
        Me.KryptonLabel20.Values.Text = " Issues:"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(305, 81)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(65, 20)
        Me.KryptonLabel6.TabIndex = 182
        Me.KryptonLabel6.Values.Text = "Remarks /"
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Location = New System.Drawing.Point(41, 74)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(46, 20)
        Me.KryptonLabel12.TabIndex = 180
        Me.KryptonLabel12.Values.Text = "M.D.A:"
        '
        'cboPermitMDA
        '
        Me.cboPermitMDA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPermitMDA.FormattingEnabled = True
        Me.cboPermitMDA.Location = New System.Drawing.Point(92, 73)
        Me.cboPermitMDA.Name = "cboPermitMDA"
        Me.cboPermitMDA.Size = New System.Drawing.Size(152, 21)
        Me.cboPermitMDA.Sorted = True
        Me.cboPermitMDA.TabIndex = 179
        '
        'lblCompanyCode
        '
        Me.lblCompanyCode.AutoSize = True
        Me.lblCompanyCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompanyCode.ForeColor = System.Drawing.Color.Red
        Me.lblCompanyCode.Location = New System.Drawing.Point(109, 6)
        Me.lblCompanyCode.Name = "lblCompanyCode"
        Me.lblCompanyCode.Size = New System.Drawing.Size(10, 16)
        Me.lblCompanyCode.TabIndex = 178
        Me.lblCompanyCode.Text = "."
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(3, 3)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(97, 20)
        Me.KryptonLabel7.TabIndex = 177
        Me.KryptonLabel7.Values.Text = "Company Code:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(4, 98)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(85, 20)
        Me.KryptonLabel5.TabIndex = 176
        Me.KryptonLabel5.Values.Text = "Permit Name:"
        '
        'txtDeclarationNo
        '
        Me.txtDeclarationNo.Location = New System.Drawing.Point(380, 4)
        Me.txtDeclarationNo.Name = "txtDeclarationNo"
        Me.txtDeclarationNo.Size = New System.Drawing.Size(151, 20)
        Me.txtDeclarationNo.TabIndex = 172
        '
        'txtPermitDetails
        '
        Me.txtPermitDetails.Location = New System.Drawing.Point(93, 131)
        Me.txtPermitDetails.Multiline = True
        Me.txtPermitDetails.Name = "txtPermitDetails"
        Me.txtPermitDetails.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPermitDetails.Size = New System.Drawing.Size(151, 66)
        Me.txtPermitDetails.TabIndex = 10
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(38, 131)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(50, 20)
        Me.KryptonLabel8.TabIndex = 168
        Me.KryptonLabel8.Values.Text = "Details:"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(328, 37)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel9.TabIndex = 168
        Me.KryptonLabel9.Values.Text = "Status:"
        '
        'cboPermitStatus
        '
        Me.cboPermitStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPermitStatus.FormattingEnabled = True
        Me.cboPermitStatus.Items.AddRange(New Object() {"APPROVED", "PENDING", "QUERIED"})
        Me.cboPermitStatus.Location = New System.Drawing.Point(379, 36)
        Me.cboPermitStatus.Name = "cboPermitStatus"
        Me.cboPermitStatus.Size = New System.Drawing.Size(152, 21)
        Me.cboPermitStatus.Sorted = True
        Me.cboPermitStatus.TabIndex = 9
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Location = New System.Drawing.Point(280, 5)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(98, 20)
        Me.KryptonLabel17.TabIndex = 158
        Me.KryptonLabel17.Values.Text = "Declaration No.:"
        '
        'btnAddMDA
        '
        Me.btnAddMDA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddMDA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddMDA.Location = New System.Drawing.Point(552, 58)
        Me.btnAddMDA.Name = "btnAddMDA"
        Me.btnAddMDA.Size = New System.Drawing.Size(75, 59)
        Me.btnAddMDA.TabIndex = 122
        Me.btnAddMDA.Text = "&Update"
        Me.btnAddMDA.UseVisualStyleBackColor = True
        '
        'btnExitMDA
        '
        Me.btnExitMDA.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnExitMDA.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitMDA.Location = New System.Drawing.Point(549, 178)
        Me.btnExitMDA.Name = "btnExitMDA"
        Me.btnExitMDA.Size = New System.Drawing.Size(75, 31)
        Me.btnExitMDA.TabIndex = 124

    End Sub

End Class
