<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIClearingDelays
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
        Me.lvClearingDelays = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn96 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn98 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn101 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn105 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn9 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn103 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn10 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.KryptonNavigator1 = New ComponentFactory.Krypton.Navigator.KryptonNavigator()
        Me.krPageCCVRDelays = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.KryptonPanel6 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.lblCCVRBLs = New System.Windows.Forms.Label()
        Me.chkbxShippinglineCheckboxes = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.btnAddShipLineRelase = New Stimulsoft.Controls.StiButton()
        Me.pnlShippingLine = New System.Windows.Forms.Panel()
        Me.cboCCVRDelayReason = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel51 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtDelayUpdate = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel50 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblShipLineSaveInfo = New System.Windows.Forms.Label()
        Me.krPageDutyDelays = New ComponentFactory.Krypton.Navigator.KryptonPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.lblDutyBLs = New System.Windows.Forms.Label()
        Me.KryptonCheckBox1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.StiButton1 = New Stimulsoft.Controls.StiButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cboDutyDelayReason = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtDutyDelayReasonUpdate = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lvDutyDelay = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn8 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn7 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        CType(Me.lvClearingDelays, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonNavigator1.SuspendLayout()
        CType(Me.krPageCCVRDelays, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageCCVRDelays.SuspendLayout()
        CType(Me.KryptonPanel6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel6.SuspendLayout()
        Me.pnlShippingLine.SuspendLayout()
        CType(Me.krPageDutyDelays, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.krPageDutyDelays.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.lvDutyDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lvClearingDelays
        '
        Me.lvClearingDelays.AllColumns.Add(Me.OlvColumn96)
        Me.lvClearingDelays.AllColumns.Add(Me.OlvColumn98)
        Me.lvClearingDelays.AllColumns.Add(Me.OlvColumn101)
        Me.lvClearingDelays.AllColumns.Add(Me.OlvColumn105)
        Me.lvClearingDelays.AllColumns.Add(Me.OlvColumn9)
        Me.lvClearingDelays.AllColumns.Add(Me.OlvColumn103)
        Me.lvClearingDelays.AllColumns.Add(Me.OlvColumn10)
        Me.lvClearingDelays.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvClearingDelays.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvClearingDelays.CellEditEnterChangesRows = True
        Me.lvClearingDelays.CellEditTabChangesRows = True
        Me.lvClearingDelays.CellEditUseWholeCell = False
        Me.lvClearingDelays.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn96, Me.OlvColumn98, Me.OlvColumn101, Me.OlvColumn105, Me.OlvColumn9, Me.OlvColumn103, Me.OlvColumn10})
        Me.lvClearingDelays.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvClearingDelays.FullRowSelect = True
        Me.lvClearingDelays.GridLines = True
        Me.lvClearingDelays.HideSelection = False
        Me.lvClearingDelays.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvClearingDelays.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvClearingDelays.Location = New System.Drawing.Point(3, 37)
        Me.lvClearingDelays.MultiSelect = False
        Me.lvClearingDelays.Name = "lvClearingDelays"
        Me.lvClearingDelays.ShowGroups = False
        Me.lvClearingDelays.Size = New System.Drawing.Size(1130, 284)
        Me.lvClearingDelays.TabIndex = 132
        Me.lvClearingDelays.UseCellFormatEvents = True
        Me.lvClearingDelays.UseCompatibleStateImageBehavior = False
        Me.lvClearingDelays.View = System.Windows.Forms.View.Details
        '
        'OlvColumn96
        '
        Me.OlvColumn96.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn96.Text = "Bill of Lading"
        Me.OlvColumn96.Width = 138
        '
        'OlvColumn98
        '
        Me.OlvColumn98.AspectName = "client.name"
        Me.OlvColumn98.IsEditable = False
        Me.OlvColumn98.Text = "Client"
        Me.OlvColumn98.Width = 218
        '
        'OlvColumn101
        '
        Me.OlvColumn101.AspectName = "norrarix.oceanmaster.ContainerMix"
        Me.OlvColumn101.IsEditable = False
        Me.OlvColumn101.Text = "Containers"
        Me.OlvColumn101.Width = 116
        '
        'OlvColumn105
        '
        Me.OlvColumn105.AspectName = "norrarix.fcvr.datereceived"
        Me.OlvColumn105.AspectToStringFormat = "{0:d . MM . yyyy}"
        Me.OlvColumn105.Text = "Assessment Date"
        Me.OlvColumn105.Width = 120
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "norrarix.CCVRDelayDays"
        Me.OlvColumn9.Text = "Delay Days"
        Me.OlvColumn9.Width = 90
        '
        'OlvColumn103
        '
        Me.OlvColumn103.AspectName = "norrarix.trackingstatus"
        Me.OlvColumn103.IsEditable = False
        Me.OlvColumn103.Text = "BL Status"
        Me.OlvColumn103.Width = 150
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "norrarix.DelayReason"
        Me.OlvColumn10.Text = "Delay Reason"
        Me.OlvColumn10.Width = 250
        '
        'KryptonNavigator1
        '
        Me.KryptonNavigator1.Button.CloseButtonDisplay = ComponentFactory.Krypton.Navigator.ButtonDisplay.Hide
        Me.KryptonNavigator1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KryptonNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonNavigator1.Name = "KryptonNavigator1"
        Me.KryptonNavigator1.Pages.AddRange(New ComponentFactory.Krypton.Navigator.KryptonPage() {Me.krPageCCVRDelays, Me.krPageDutyDelays})
        Me.KryptonNavigator1.SelectedIndex = 0
        Me.KryptonNavigator1.Size = New System.Drawing.Size(1137, 480)
        Me.KryptonNavigator1.TabIndex = 133
        Me.KryptonNavigator1.Text = "KryptonNavigator1"
        '
        'krPageCCVRDelays
        '
        Me.krPageCCVRDelays.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageCCVRDelays.Controls.Add(Me.Label3)
        Me.krPageCCVRDelays.Controls.Add(Me.KryptonPanel6)
        Me.krPageCCVRDelays.Controls.Add(Me.lvClearingDelays)
        Me.krPageCCVRDelays.Flags = 65534
        Me.krPageCCVRDelays.LastVisibleSet = True
        Me.krPageCCVRDelays.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageCCVRDelays.Name = "krPageCCVRDelays"
        Me.krPageCCVRDelays.Size = New System.Drawing.Size(1135, 453)
        Me.krPageCCVRDelays.Text = "DELAYS AFTER ASSESSMENT"
        Me.krPageCCVRDelays.ToolTipTitle = "Page ToolTip"
        Me.krPageCCVRDelays.UniqueName = "BC15484353C54C59FAA2692CAE900EA7"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkRed
        Me.Label3.Location = New System.Drawing.Point(5, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(481, 17)
        Me.Label3.TabIndex = 138
        Me.Label3.Text = "Bill of Ladings taking more than 3 days after Assessment  but Duty not paid"
        '
        'KryptonPanel6
        '
        Me.KryptonPanel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel6.Controls.Add(Me.LinkLabel1)
        Me.KryptonPanel6.Controls.Add(Me.lblCCVRBLs)
        Me.KryptonPanel6.Controls.Add(Me.chkbxShippinglineCheckboxes)
        Me.KryptonPanel6.Controls.Add(Me.btnAddShipLineRelase)
        Me.KryptonPanel6.Controls.Add(Me.pnlShippingLine)
        Me.KryptonPanel6.Controls.Add(Me.lblShipLineSaveInfo)
        Me.KryptonPanel6.Location = New System.Drawing.Point(3, 327)
        Me.KryptonPanel6.Name = "KryptonPanel6"
        Me.KryptonPanel6.Size = New System.Drawing.Size(1129, 123)
        Me.KryptonPanel6.TabIndex = 134
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Location = New System.Drawing.Point(1077, 5)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(44, 13)
        Me.LinkLabel1.TabIndex = 211
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Refresh"
        '
        'lblCCVRBLs
        '
        Me.lblCCVRBLs.AutoSize = True
        Me.lblCCVRBLs.BackColor = System.Drawing.Color.Transparent
        Me.lblCCVRBLs.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCVRBLs.ForeColor = System.Drawing.Color.Crimson
        Me.lblCCVRBLs.Location = New System.Drawing.Point(740, 8)
        Me.lblCCVRBLs.Name = "lblCCVRBLs"
        Me.lblCCVRBLs.Size = New System.Drawing.Size(12, 17)
        Me.lblCCVRBLs.TabIndex = 210
        Me.lblCCVRBLs.Text = "."
        '
        'chkbxShippinglineCheckboxes
        '
        Me.chkbxShippinglineCheckboxes.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxShippinglineCheckboxes.Location = New System.Drawing.Point(1015, 74)
        Me.chkbxShippinglineCheckboxes.Name = "chkbxShippinglineCheckboxes"
        Me.chkbxShippinglineCheckboxes.Size = New System.Drawing.Size(110, 20)
        Me.chkbxShippinglineCheckboxes.TabIndex = 202
        Me.chkbxShippinglineCheckboxes.Text = "List Checkboxes"
        Me.chkbxShippinglineCheckboxes.Values.Text = "List Checkboxes"
        Me.chkbxShippinglineCheckboxes.Visible = False
        '
        'btnAddShipLineRelase
        '
        Me.btnAddShipLineRelase.BackColor = System.Drawing.Color.Transparent
        Me.btnAddShipLineRelase.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddShipLineRelase.Image = Nothing
        Me.btnAddShipLineRelase.Location = New System.Drawing.Point(743, 34)
        Me.btnAddShipLineRelase.Name = "btnAddShipLineRelase"
        Me.btnAddShipLineRelase.Size = New System.Drawing.Size(211, 61)
        Me.btnAddShipLineRelase.TabIndex = 103
        Me.btnAddShipLineRelase.Text = "&Update"
        Me.btnAddShipLineRelase.UseVisualStyleBackColor = True
        '
        'pnlShippingLine
        '
        Me.pnlShippingLine.BackColor = System.Drawing.Color.Transparent
        Me.pnlShippingLine.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlShippingLine.Controls.Add(Me.cboCCVRDelayReason)
        Me.pnlShippingLine.Controls.Add(Me.KryptonLabel51)
        Me.pnlShippingLine.Controls.Add(Me.txtDelayUpdate)
        Me.pnlShippingLine.Controls.Add(Me.KryptonLabel50)
        Me.pnlShippingLine.Location = New System.Drawing.Point(5, 5)
        Me.pnlShippingLine.Name = "pnlShippingLine"
        Me.pnlShippingLine.Size = New System.Drawing.Size(729, 104)
        Me.pnlShippingLine.TabIndex = 102
        '
        'cboCCVRDelayReason
        '
        Me.cboCCVRDelayReason.FormattingEnabled = True
        Me.cboCCVRDelayReason.Location = New System.Drawing.Point(106, 16)
        Me.cboCCVRDelayReason.MaxLength = 100
        Me.cboCCVRDelayReason.Name = "cboCCVRDelayReason"
        Me.cboCCVRDelayReason.Size = New System.Drawing.Size(605, 21)
        Me.cboCCVRDelayReason.Sorted = True
        Me.cboCCVRDelayReason.TabIndex = 192
        '
        'KryptonLabel51
        '
        Me.KryptonLabel51.Location = New System.Drawing.Point(7, 16)
        Me.KryptonLabel51.Name = "KryptonLabel51"
        Me.KryptonLabel51.Size = New System.Drawing.Size(92, 20)
        Me.KryptonLabel51.TabIndex = 191
        Me.KryptonLabel51.Values.Text = "Delay Reasons:"
        '
        'txtDelayUpdate
        '
        Me.txtDelayUpdate.Location = New System.Drawing.Point(106, 57)
        Me.txtDelayUpdate.Multiline = True
        Me.txtDelayUpdate.Name = "txtDelayUpdate"
        Me.txtDelayUpdate.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDelayUpdate.Size = New System.Drawing.Size(604, 31)
        Me.txtDelayUpdate.TabIndex = 16
        '
        'KryptonLabel50
        '
        Me.KryptonLabel50.Location = New System.Drawing.Point(12, 60)
        Me.KryptonLabel50.Name = "KryptonLabel50"
        Me.KryptonLabel50.Size = New System.Drawing.Size(87, 20)
        Me.KryptonLabel50.TabIndex = 13
        Me.KryptonLabel50.Values.Text = "Delay Update:"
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
        'krPageDutyDelays
        '
        Me.krPageDutyDelays.AutoHiddenSlideSize = New System.Drawing.Size(200, 200)
        Me.krPageDutyDelays.Controls.Add(Me.Label2)
        Me.krPageDutyDelays.Controls.Add(Me.KryptonPanel1)
        Me.krPageDutyDelays.Controls.Add(Me.lvDutyDelay)
        Me.krPageDutyDelays.Flags = 65534
        Me.krPageDutyDelays.LastVisibleSet = True
        Me.krPageDutyDelays.MinimumSize = New System.Drawing.Size(50, 50)
        Me.krPageDutyDelays.Name = "krPageDutyDelays"
        Me.krPageDutyDelays.Size = New System.Drawing.Size(1135, 453)
        Me.krPageDutyDelays.Text = "DELAYS AFTER DUTY"
        Me.krPageDutyDelays.ToolTipTitle = "Page ToolTip"
        Me.krPageDutyDelays.UniqueName = "B0F4F0AEEA814A410F8F6C991AAD6104"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkRed
        Me.Label2.Location = New System.Drawing.Point(5, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(313, 17)
        Me.Label2.TabIndex = 137
        Me.Label2.Text = "BLs taking more than 3 days after Duty Payment"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.LinkLabel2)
        Me.KryptonPanel1.Controls.Add(Me.lblDutyBLs)
        Me.KryptonPanel1.Controls.Add(Me.KryptonCheckBox1)
        Me.KryptonPanel1.Controls.Add(Me.StiButton1)
        Me.KryptonPanel1.Controls.Add(Me.Panel1)
        Me.KryptonPanel1.Controls.Add(Me.Label1)
        Me.KryptonPanel1.Location = New System.Drawing.Point(2, 327)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(1129, 123)
        Me.KryptonPanel1.TabIndex = 136
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel2.Location = New System.Drawing.Point(1078, 12)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(44, 13)
        Me.LinkLabel2.TabIndex = 212
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Refresh"
        '
        'lblDutyBLs
        '
        Me.lblDutyBLs.AutoSize = True
        Me.lblDutyBLs.BackColor = System.Drawing.Color.Transparent
        Me.lblDutyBLs.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDutyBLs.ForeColor = System.Drawing.Color.Crimson
        Me.lblDutyBLs.Location = New System.Drawing.Point(741, 14)
        Me.lblDutyBLs.Name = "lblDutyBLs"
        Me.lblDutyBLs.Size = New System.Drawing.Size(12, 17)
        Me.lblDutyBLs.TabIndex = 211
        Me.lblDutyBLs.Text = "."
        '
        'KryptonCheckBox1
        '
        Me.KryptonCheckBox1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonCheckBox1.Location = New System.Drawing.Point(1012, 82)
        Me.KryptonCheckBox1.Name = "KryptonCheckBox1"
        Me.KryptonCheckBox1.Size = New System.Drawing.Size(110, 20)
        Me.KryptonCheckBox1.TabIndex = 202
        Me.KryptonCheckBox1.Text = "List Checkboxes"
        Me.KryptonCheckBox1.Values.Text = "List Checkboxes"
        Me.KryptonCheckBox1.Visible = False
        '
        'StiButton1
        '
        Me.StiButton1.BackColor = System.Drawing.Color.Transparent
        Me.StiButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StiButton1.Image = Nothing
        Me.StiButton1.Location = New System.Drawing.Point(740, 41)
        Me.StiButton1.Name = "StiButton1"
        Me.StiButton1.Size = New System.Drawing.Size(211, 61)
        Me.StiButton1.TabIndex = 103
        Me.StiButton1.Text = "&Update"
        Me.StiButton1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.cboDutyDelayReason)
        Me.Panel1.Controls.Add(Me.KryptonLabel1)
        Me.Panel1.Controls.Add(Me.txtDutyDelayReasonUpdate)
        Me.Panel1.Controls.Add(Me.KryptonLabel2)
        Me.Panel1.Location = New System.Drawing.Point(5, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(729, 104)
        Me.Panel1.TabIndex = 102
        '
        'cboDutyDelayReason
        '
        Me.cboDutyDelayReason.FormattingEnabled = True
        Me.cboDutyDelayReason.Location = New System.Drawing.Point(106, 16)
        Me.cboDutyDelayReason.MaxLength = 100
        Me.cboDutyDelayReason.Name = "cboDutyDelayReason"
        Me.cboDutyDelayReason.Size = New System.Drawing.Size(605, 21)
        Me.cboDutyDelayReason.Sorted = True
        Me.cboDutyDelayReason.TabIndex = 192
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(7, 14)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(92, 20)
        Me.KryptonLabel1.TabIndex = 191
        Me.KryptonLabel1.Values.Text = "Delay Reasons:"
        '
        'txtDutyDelayReasonUpdate
        '
        Me.txtDutyDelayReasonUpdate.Location = New System.Drawing.Point(106, 57)
        Me.txtDutyDelayReasonUpdate.Multiline = True
        Me.txtDutyDelayReasonUpdate.Name = "txtDutyDelayReasonUpdate"
        Me.txtDutyDelayReasonUpdate.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDutyDelayReasonUpdate.Size = New System.Drawing.Size(458, 31)
        Me.txtDutyDelayReasonUpdate.TabIndex = 16
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(12, 58)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(92, 20)
        Me.KryptonLabel2.TabIndex = 13
        Me.KryptonLabel2.Values.Text = "Delay Updates:"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(750, 184)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(235, 31)
        Me.Label1.TabIndex = 96
        '
        'lvDutyDelay
        '
        Me.lvDutyDelay.AllColumns.Add(Me.OlvColumn1)
        Me.lvDutyDelay.AllColumns.Add(Me.OlvColumn3)
        Me.lvDutyDelay.AllColumns.Add(Me.OlvColumn5)
        Me.lvDutyDelay.AllColumns.Add(Me.OlvColumn8)
        Me.lvDutyDelay.AllColumns.Add(Me.OlvColumn2)
        Me.lvDutyDelay.AllColumns.Add(Me.OlvColumn7)
        Me.lvDutyDelay.AllColumns.Add(Me.OlvColumn4)
        Me.lvDutyDelay.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvDutyDelay.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvDutyDelay.CellEditEnterChangesRows = True
        Me.lvDutyDelay.CellEditTabChangesRows = True
        Me.lvDutyDelay.CellEditUseWholeCell = False
        Me.lvDutyDelay.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn1, Me.OlvColumn3, Me.OlvColumn5, Me.OlvColumn8, Me.OlvColumn2, Me.OlvColumn7, Me.OlvColumn4})
        Me.lvDutyDelay.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvDutyDelay.FullRowSelect = True
        Me.lvDutyDelay.GridLines = True
        Me.lvDutyDelay.HideSelection = False
        Me.lvDutyDelay.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvDutyDelay.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvDutyDelay.Location = New System.Drawing.Point(2, 37)
        Me.lvDutyDelay.MultiSelect = False
        Me.lvDutyDelay.Name = "lvDutyDelay"
        Me.lvDutyDelay.ShowGroups = False
        Me.lvDutyDelay.Size = New System.Drawing.Size(1130, 284)
        Me.lvDutyDelay.TabIndex = 135
        Me.lvDutyDelay.UseCellFormatEvents = True
        Me.lvDutyDelay.UseCompatibleStateImageBehavior = False
        Me.lvDutyDelay.View = System.Windows.Forms.View.Details
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn1.Text = "Bill of Lading"
        Me.OlvColumn1.Width = 138
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "client.name"
        Me.OlvColumn3.IsEditable = False
        Me.OlvColumn3.Text = "Client"
        Me.OlvColumn3.Width = 218
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "norrarix.oceanmaster.ContainerMix"
        Me.OlvColumn5.IsEditable = False
        Me.OlvColumn5.Text = "Containers"
        Me.OlvColumn5.Width = 116
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "norrarix.boe.datedutypaid"
        Me.OlvColumn8.AspectToStringFormat = "{0:d . MM . yyyy}"
        Me.OlvColumn8.Text = "Duty Date"
        Me.OlvColumn8.Width = 150
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "norrarix.DutyDelayDays"
        Me.OlvColumn2.Text = "Days Delayed"
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "norrarix.trackingstatus"
        Me.OlvColumn7.IsEditable = False
        Me.OlvColumn7.Text = "BL Status"
        Me.OlvColumn7.Width = 150
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "norrarix.DelayReason"
        Me.OlvColumn4.Text = "Delay Reason"
        Me.OlvColumn4.Width = 250
        '
        'UIClearingDelays
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1137, 480)
        Me.Controls.Add(Me.KryptonNavigator1)
        Me.Name = "UIClearingDelays"
        Me.Text = "Clearing Delays"
        CType(Me.lvClearingDelays, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonNavigator1.ResumeLayout(False)
        CType(Me.krPageCCVRDelays, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageCCVRDelays.ResumeLayout(False)
        Me.krPageCCVRDelays.PerformLayout()
        CType(Me.KryptonPanel6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel6.ResumeLayout(False)
        Me.KryptonPanel6.PerformLayout()
        Me.pnlShippingLine.ResumeLayout(False)
        Me.pnlShippingLine.PerformLayout()
        CType(Me.krPageDutyDelays, System.ComponentModel.ISupportInitialize).EndInit()
        Me.krPageDutyDelays.ResumeLayout(False)
        Me.krPageDutyDelays.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.lvDutyDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lvClearingDelays As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn96 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn98 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn101 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn103 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn105 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents KryptonNavigator1 As ComponentFactory.Krypton.Navigator.KryptonNavigator
    Friend WithEvents krPageCCVRDelays As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents krPageDutyDelays As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonCheckBox1 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents StiButton1 As Stimulsoft.Controls.StiButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cboDutyDelayReason As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtDutyDelayReasonUpdate As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lvDutyDelay As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn8 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn9 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents KryptonPanel6 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblCCVRBLs As Label
    Friend WithEvents chkbxShippinglineCheckboxes As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents btnAddShipLineRelase As Stimulsoft.Controls.StiButton
    Friend WithEvents pnlShippingLine As Panel
    Friend WithEvents cboCCVRDelayReason As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel51 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtDelayUpdate As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel50 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblShipLineSaveInfo As Label
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents lblDutyBLs As Label
    Friend WithEvents OlvColumn10 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents LinkLabel2 As LinkLabel
End Class
