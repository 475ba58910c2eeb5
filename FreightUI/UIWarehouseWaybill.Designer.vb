<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIWarehouseWaybill
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pnlMain = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.txtDestination = New System.Windows.Forms.TextBox()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtRemarks = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lvPackages = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn10 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn11 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn12 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn9 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.cmuWaybillPackages = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RemovePAckageFromWaybillToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cboLicenseNo = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboEmployees = New Stimulsoft.Controls.StiComboBox()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lnkOutGoingItems = New System.Windows.Forms.LinkLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboConsignee = New Stimulsoft.Controls.StiComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.txtBillofLading = New System.Windows.Forms.TextBox()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnGenerateWaybill = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.lvWaybill = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn6 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn8 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn7 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn14 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn18 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn17 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn13 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        CType(Me.pnlMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.lvPackages, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmuWaybillPackages.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.lvWaybill, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtDestination)
        Me.pnlMain.Controls.Add(Me.KryptonLabel9)
        Me.pnlMain.Controls.Add(Me.KryptonLabel2)
        Me.pnlMain.Controls.Add(Me.txtRemarks)
        Me.pnlMain.Controls.Add(Me.GroupBox1)
        Me.pnlMain.Controls.Add(Me.cboLicenseNo)
        Me.pnlMain.Controls.Add(Me.KryptonLabel7)
        Me.pnlMain.Controls.Add(Me.KryptonLabel6)
        Me.pnlMain.Controls.Add(Me.KryptonLabel5)
        Me.pnlMain.Controls.Add(Me.cboEmployees)
        Me.pnlMain.Controls.Add(Me.dtpDate)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(0, 74)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.pnlMain.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.pnlMain.Size = New System.Drawing.Size(1011, 202)
        Me.pnlMain.TabIndex = 0
        '
        'txtDestination
        '
        Me.txtDestination.Location = New System.Drawing.Point(776, 112)
        Me.txtDestination.Name = "txtDestination"
        Me.txtDestination.Size = New System.Drawing.Size(210, 20)
        Me.txtDestination.TabIndex = 9
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel9.Location = New System.Drawing.Point(689, 111)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(75, 20)
        Me.KryptonLabel9.TabIndex = 0
        Me.KryptonLabel9.Values.Text = "Destination:"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel2.Location = New System.Drawing.Point(694, 45)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(109, 20)
        Me.KryptonLabel2.TabIndex = 0
        Me.KryptonLabel2.Values.Text = "Driver License No:"
        '
        'txtRemarks
        '
        Me.txtRemarks.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtRemarks.Location = New System.Drawing.Point(770, 145)
        Me.txtRemarks.MaxLength = 100
        Me.txtRemarks.Multiline = True
        Me.txtRemarks.Name = "txtRemarks"
        Me.txtRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtRemarks.Size = New System.Drawing.Size(216, 48)
        Me.txtRemarks.TabIndex = 8
        Me.txtRemarks.Text = "IN GOOD CONDITION"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.lvPackages)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(680, 189)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Outgoing Package Details"
        '
        'lvPackages
        '
        Me.lvPackages.AllColumns.Add(Me.OlvColumn5)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn2)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn10)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn3)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn1)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn11)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn12)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn9)
        Me.lvPackages.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvPackages.CellEditUseWholeCell = False
        Me.lvPackages.CheckBoxes = True
        Me.lvPackages.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn5, Me.OlvColumn2, Me.OlvColumn10, Me.OlvColumn3, Me.OlvColumn1, Me.OlvColumn11, Me.OlvColumn12, Me.OlvColumn9})
        Me.lvPackages.ContextMenuStrip = Me.cmuWaybillPackages
        Me.lvPackages.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvPackages.EmptyListMsg = "No outgoing packages or not paid for"
        Me.lvPackages.GridLines = True
        Me.lvPackages.HideSelection = False
        Me.lvPackages.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvPackages.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvPackages.Location = New System.Drawing.Point(6, 19)
        Me.lvPackages.Name = "lvPackages"
        Me.lvPackages.ShowGroups = False
        Me.lvPackages.Size = New System.Drawing.Size(666, 164)
        Me.lvPackages.TabIndex = 113
        Me.lvPackages.UseCompatibleStateImageBehavior = False
        Me.lvPackages.UseHotControls = False
        Me.lvPackages.View = System.Windows.Forms.View.Details
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "CargoReleaseNo"
        Me.OlvColumn5.Text = "Cargo Release #"
        Me.OlvColumn5.Width = 101
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "PackageNItems"
        Me.OlvColumn2.Text = "Package Description"
        Me.OlvColumn2.Width = 185
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "OutgoingQty"
        Me.OlvColumn10.Text = "Outgoing Qty"
        Me.OlvColumn10.Width = 78
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "myitem.package.DateReceived.Date"
        Me.OlvColumn3.AspectToStringFormat = "{0:D} "
        Me.OlvColumn3.Text = "Date Received"
        Me.OlvColumn3.Width = 112
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "myitem.package.SerialNumber"
        Me.OlvColumn1.Text = "Pkg. Receipt No"
        Me.OlvColumn1.Width = 117
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "outgoingitemID"
        Me.OlvColumn11.Text = "OutgoingID"
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "myitem.Itemid"
        Me.OlvColumn12.Text = "ItemID"
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "myitem.package.norrarix.norrarixid"
        Me.OlvColumn9.Text = "ohid"
        '
        'cmuWaybillPackages
        '
        Me.cmuWaybillPackages.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuWaybillPackages.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RemovePAckageFromWaybillToolStripMenuItem})
        Me.cmuWaybillPackages.Name = "cmuWaybillPackages"
        Me.cmuWaybillPackages.Size = New System.Drawing.Size(236, 26)
        '
        'RemovePAckageFromWaybillToolStripMenuItem
        '
        Me.RemovePAckageFromWaybillToolStripMenuItem.Name = "RemovePAckageFromWaybillToolStripMenuItem"
        Me.RemovePAckageFromWaybillToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.RemovePAckageFromWaybillToolStripMenuItem.Text = "Remove Package from Waybill"
        '
        'cboLicenseNo
        '
        Me.cboLicenseNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboLicenseNo.DisplayMember = "Cash"
        Me.cboLicenseNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboLicenseNo.FormattingEnabled = True
        Me.cboLicenseNo.Location = New System.Drawing.Point(812, 43)
        Me.cboLicenseNo.Name = "cboLicenseNo"
        Me.cboLicenseNo.Size = New System.Drawing.Size(174, 21)
        Me.cboLicenseNo.TabIndex = 1
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel7.Location = New System.Drawing.Point(704, 144)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel7.TabIndex = 0
        Me.KryptonLabel7.Values.Text = "Remarks:"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel6.Location = New System.Drawing.Point(694, 78)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel6.TabIndex = 0
        Me.KryptonLabel6.Values.Text = "Loaded By:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel5.Location = New System.Drawing.Point(727, 12)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(82, 20)
        Me.KryptonLabel5.TabIndex = 0
        Me.KryptonLabel5.Values.Text = "Waybill Date:"
        '
        'cboEmployees
        '
        Me.cboEmployees.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboEmployees.DisplayMember = "Cash"
        Me.cboEmployees.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEmployees.FormattingEnabled = True
        Me.cboEmployees.Items.AddRange(New Object() {"Cheque", "Cash in hand"})
        Me.cboEmployees.Location = New System.Drawing.Point(770, 77)
        Me.cboEmployees.Name = "cboEmployees"
        Me.cboEmployees.Size = New System.Drawing.Size(216, 21)
        Me.cboEmployees.TabIndex = 6
        '
        'dtpDate
        '
        Me.dtpDate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtpDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(815, 10)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(171, 20)
        Me.dtpDate.TabIndex = 5
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.lnkOutGoingItems)
        Me.Panel1.Controls.Add(Me.KryptonLabel4)
        Me.Panel1.Controls.Add(Me.cboConsignee)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.btnRefresh)
        Me.Panel1.Controls.Add(Me.txtBillofLading)
        Me.Panel1.Location = New System.Drawing.Point(3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(544, 64)
        Me.Panel1.TabIndex = 11
        '
        'lnkOutGoingItems
        '
        Me.lnkOutGoingItems.AutoSize = True
        Me.lnkOutGoingItems.Location = New System.Drawing.Point(428, 43)
        Me.lnkOutGoingItems.Name = "lnkOutGoingItems"
        Me.lnkOutGoingItems.Size = New System.Drawing.Size(101, 13)
        Me.lnkOutGoingItems.TabIndex = 4
        Me.lnkOutGoingItems.TabStop = True
        Me.lnkOutGoingItems.Text = "Outgoing Packages"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(15, 36)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(44, 20)
        Me.KryptonLabel4.TabIndex = 0
        Me.KryptonLabel4.Values.Text = "Client:"
        '
        'cboConsignee
        '
        Me.cboConsignee.DisplayMember = "Cash"
        Me.cboConsignee.FormattingEnabled = True
        Me.cboConsignee.Location = New System.Drawing.Point(65, 34)
        Me.cboConsignee.Name = "cboConsignee"
        Me.cboConsignee.Size = New System.Drawing.Size(263, 21)
        Me.cboConsignee.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Bill of Lading:"
        Me.Label1.Visible = False
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(348, 33)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(53, 23)
        Me.btnRefresh.TabIndex = 2
        Me.btnRefresh.Text = "&Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'txtBillofLading
        '
        Me.txtBillofLading.Location = New System.Drawing.Point(112, 5)
        Me.txtBillofLading.Name = "txtBillofLading"
        Me.txtBillofLading.Size = New System.Drawing.Size(216, 20)
        Me.txtBillofLading.TabIndex = 1
        Me.txtBillofLading.Visible = False
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Enabled = False
        Me.btnPrint.Location = New System.Drawing.Point(905, 32)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(106, 34)
        Me.btnPrint.TabIndex = 9
        Me.btnPrint.Text = "Print Waybill"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnGenerateWaybill
        '
        Me.btnGenerateWaybill.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGenerateWaybill.Location = New System.Drawing.Point(553, 35)
        Me.btnGenerateWaybill.Name = "btnGenerateWaybill"
        Me.btnGenerateWaybill.Size = New System.Drawing.Size(109, 31)
        Me.btnGenerateWaybill.TabIndex = 7
        Me.btnGenerateWaybill.Text = "&New Waybill"
        Me.btnGenerateWaybill.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Enabled = False
        Me.btnDelete.Location = New System.Drawing.Point(676, 35)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(96, 31)
        Me.btnDelete.TabIndex = 12
        Me.btnDelete.Text = "&Delete Waybill"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.Location = New System.Drawing.Point(791, 34)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(96, 31)
        Me.btnExit.TabIndex = 13
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'lvWaybill
        '
        Me.lvWaybill.AllColumns.Add(Me.OlvColumn6)
        Me.lvWaybill.AllColumns.Add(Me.OlvColumn8)
        Me.lvWaybill.AllColumns.Add(Me.OlvColumn7)
        Me.lvWaybill.AllColumns.Add(Me.OlvColumn14)
        Me.lvWaybill.AllColumns.Add(Me.OlvColumn18)
        Me.lvWaybill.AllColumns.Add(Me.OlvColumn17)
        Me.lvWaybill.AllColumns.Add(Me.OlvColumn13)
        Me.lvWaybill.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvWaybill.CellEditUseWholeCell = False
        Me.lvWaybill.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn6, Me.OlvColumn8, Me.OlvColumn7, Me.OlvColumn14, Me.OlvColumn18, Me.OlvColumn17, Me.OlvColumn13})
        Me.lvWaybill.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvWaybill.EmptyListMsg = ""
        Me.lvWaybill.FullRowSelect = True
        Me.lvWaybill.GridLines = True
        Me.lvWaybill.HideSelection = False
        Me.lvWaybill.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvWaybill.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvWaybill.Location = New System.Drawing.Point(3, 282)
        Me.lvWaybill.Name = "lvWaybill"
        Me.lvWaybill.ShowGroups = False
        Me.lvWaybill.Size = New System.Drawing.Size(900, 302)
        Me.lvWaybill.TabIndex = 114
        Me.lvWaybill.UseCompatibleStateImageBehavior = False
        Me.lvWaybill.UseHotControls = False
        Me.lvWaybill.View = System.Windows.Forms.View.Details
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "WaybillNumber"
        Me.OlvColumn6.Text = "Waybill #"
        Me.OlvColumn6.Width = 101
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "wblDate"
        Me.OlvColumn8.AspectToStringFormat = "{0:D} "
        Me.OlvColumn8.Text = "Waybill Date"
        Me.OlvColumn8.Width = 111
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "client.name"
        Me.OlvColumn7.Text = "Client Name"
        Me.OlvColumn7.Width = 185
        '
        'OlvColumn14
        '
        Me.OlvColumn14.AspectName = "LoadedBy.Fullname"
        Me.OlvColumn14.Text = "Loaded By"
        Me.OlvColumn14.Width = 186
        '
        'OlvColumn18
        '
        Me.OlvColumn18.AspectName = "norrarix.oceanmaster.JobNumber"
        Me.OlvColumn18.Text = "Job Number"
        Me.OlvColumn18.Width = 98
        '
        'OlvColumn17
        '
        Me.OlvColumn17.AspectName = "waybillid"
        Me.OlvColumn17.Text = "ID"
        Me.OlvColumn17.Width = 65
        '
        'OlvColumn13
        '
        Me.OlvColumn13.AspectName = "user.name"
        Me.OlvColumn13.Text = "Created By"
        Me.OlvColumn13.Width = 145
        '
        'lblSaveResults
        '
        Me.lblSaveResults.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(909, 282)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(102, 281)
        Me.lblSaveResults.TabIndex = 115
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'UIWarehouseWaybill
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1011, 585)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.lvWaybill)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnGenerateWaybill)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "UIWarehouseWaybill"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Way bill"
        CType(Me.pnlMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.lvPackages, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuWaybillPackages.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.lvWaybill, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlMain As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents cboEmployees As Stimulsoft.Controls.StiComboBox
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboLicenseNo As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnGenerateWaybill As System.Windows.Forms.Button
    Friend WithEvents txtRemarks As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboConsignee As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents txtBillofLading As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lvPackages As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn10 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn11 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn12 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn9 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents txtDestination As System.Windows.Forms.TextBox
    Friend WithEvents lvWaybill As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn6 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn8 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn14 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn18 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn17 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn13 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents lnkOutGoingItems As System.Windows.Forms.LinkLabel
    Friend WithEvents cmuWaybillPackages As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RemovePAckageFromWaybillToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
