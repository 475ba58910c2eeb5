Partial Class HouseTracking
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.krpHdrCargoTracking = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.pnlEntities = New System.Windows.Forms.Panel()
        Me.lblShipDetails = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnSelectBL = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnSearch = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.txtBL = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.lnkMasterReset = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lblMasterID = New System.Windows.Forms.Label()
        Me.lvMasterTrack = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lvHouseCargo = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.tpIDF = New Janus.Windows.UI.Tab.UITabPage()
        Me.pnlCategory = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblInspection = New System.Windows.Forms.Label()
        Me.btnCancel = New Stimulsoft.Controls.StiButton()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtIDF = New System.Windows.Forms.TextBox()
        Me.txtInvoiceNo = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dtpIDFSubmitted = New System.Windows.Forms.DateTimePicker()
        Me.chkbxSubmitted = New System.Windows.Forms.CheckBox()
        Me.dtpIDFReceived = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.btnDelete = New Stimulsoft.Controls.StiButton()
        Me.lvIDF = New System.Windows.Forms.ListView()
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.UiTab1 = New Janus.Windows.UI.Tab.UITab()
        Me.tpFCVR = New Janus.Windows.UI.Tab.UITabPage()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lblfcvrsaveResults = New System.Windows.Forms.Label()
        Me.lvFCVR = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnFCVRCancel = New Stimulsoft.Controls.StiButton()
        Me.pnlFCVRMain = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtFCVR = New System.Windows.Forms.TextBox()
        Me.dtpFCVRReceived = New System.Windows.Forms.DateTimePicker()
        Me.chkbxFCVRReceived = New System.Windows.Forms.CheckBox()
        Me.dtpFCVRDate = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnFCVRAdd = New Stimulsoft.Controls.StiButton()
        Me.StiButton3 = New Stimulsoft.Controls.StiButton()
        Me.tpBOE = New Janus.Windows.UI.Tab.UITabPage()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblBOESaveResults = New System.Windows.Forms.Label()
        Me.lvBOE = New System.Windows.Forms.ListView()
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader22 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnBOECancel = New Stimulsoft.Controls.StiButton()
        Me.pnlBOEMain = New System.Windows.Forms.Panel()
        Me.txtDutyAmount = New MaskedTextBox.MaskedTextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtBOE = New System.Windows.Forms.TextBox()
        Me.dtpDutyPaid = New System.Windows.Forms.DateTimePicker()
        Me.chkbxDutyPaid = New System.Windows.Forms.CheckBox()
        Me.dtpEndorsed = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnBOEAdd = New Stimulsoft.Controls.StiButton()
        Me.StiButton4 = New Stimulsoft.Controls.StiButton()
        Me.tpCompliance = New Janus.Windows.UI.Tab.UITabPage()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.btnComplianceCancel = New Stimulsoft.Controls.StiButton()
        Me.pnlComplianceMain = New System.Windows.Forms.Panel()
        Me.lvCompliance = New System.Windows.Forms.ListView()
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblcomplianceSaveResults = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txtDeliveryReason = New System.Windows.Forms.TextBox()
        Me.rbDelNo = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.rbDelYes = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.dtpComplianceDate = New System.Windows.Forms.DateTimePicker()
        Me.rbExam = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.txtComplianceOfficer = New System.Windows.Forms.TextBox()
        Me.rbScan = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.txtExamOfficer = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnComplianceAdd = New Stimulsoft.Controls.StiButton()
        Me.StiButton5 = New Stimulsoft.Controls.StiButton()
        Me.tpReleaseExam = New Janus.Windows.UI.Tab.UITabPage()
        Me.btnRelCancel = New Stimulsoft.Controls.StiButton()
        Me.btnRelAdd = New Stimulsoft.Controls.StiButton()
        Me.btnRelDelete = New Stimulsoft.Controls.StiButton()
        Me.pnlRelMain = New System.Windows.Forms.Panel()
        Me.pnlTerminalEmployee = New System.Windows.Forms.Panel()
        Me.chkbxAllEmployees = New System.Windows.Forms.CheckBox()
        Me.cboTeammemberPnl = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.chkbxEndDate = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chkbxExamStart = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chkbxTerminalRelease = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chkbxShipRelease = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.lblRelExamSaveInfo = New System.Windows.Forms.Label()
        Me.txtRelIssues = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.rbExamination = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.rbScanning = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.lvRel = New System.Windows.Forms.ListView()
        Me.ColumnHeader19 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader20 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader21 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.dtpExamEndDate = New ComponentFactory.Krypton.Toolkit.KryptonDateTimePicker()
        Me.dtpShipRelDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpExamStartDate = New ComponentFactory.Krypton.Toolkit.KryptonDateTimePicker()
        Me.dtpTerminalRelDate = New System.Windows.Forms.DateTimePicker()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tpRelease = New Janus.Windows.UI.Tab.UITabPage()
        Me.lblReleaseSaveResults = New System.Windows.Forms.Label()
        Me.lvRelease = New System.Windows.Forms.ListView()
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnReleaseCancel = New Stimulsoft.Controls.StiButton()
        Me.pnlReleaseMain = New System.Windows.Forms.Panel()
        Me.dtpDateDelivered = New System.Windows.Forms.DateTimePicker()
        Me.chkbxDelivered = New System.Windows.Forms.CheckBox()
        Me.dtpDateReleased = New System.Windows.Forms.DateTimePicker()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btnReleaseAdd = New Stimulsoft.Controls.StiButton()
        Me.StiButton6 = New Stimulsoft.Controls.StiButton()
        Me.Worker = New System.Windows.Forms.Timer(Me.components)
        Me.pnlEntities.SuspendLayout()
        Me.tpIDF.SuspendLayout()
        Me.pnlCategory.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTab1.SuspendLayout()
        Me.tpFCVR.SuspendLayout()
        Me.pnlFCVRMain.SuspendLayout()
        Me.tpBOE.SuspendLayout()
        Me.pnlBOEMain.SuspendLayout()
        Me.tpCompliance.SuspendLayout()
        Me.pnlComplianceMain.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.tpReleaseExam.SuspendLayout()
        Me.pnlRelMain.SuspendLayout()
        Me.pnlTerminalEmployee.SuspendLayout()
        Me.tpRelease.SuspendLayout()
        Me.pnlReleaseMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'krpHdrCargoTracking
        '
        Me.krpHdrCargoTracking.Dock = System.Windows.Forms.DockStyle.Top
        Me.krpHdrCargoTracking.Location = New System.Drawing.Point(0, 0)
        Me.krpHdrCargoTracking.Name = "krpHdrCargoTracking"
        Me.krpHdrCargoTracking.Size = New System.Drawing.Size(893, 31)
        Me.krpHdrCargoTracking.TabIndex = 0
        Me.krpHdrCargoTracking.Values.Description = "Track house cargo"
        Me.krpHdrCargoTracking.Values.Heading = "Cargo Tracking"
        Me.krpHdrCargoTracking.Values.Image = Nothing
        '
        'pnlEntities
        '
        Me.pnlEntities.BackColor = System.Drawing.Color.White
        Me.pnlEntities.Controls.Add(Me.lblShipDetails)
        Me.pnlEntities.Controls.Add(Me.btnSelectBL)
        Me.pnlEntities.Controls.Add(Me.btnSearch)
        Me.pnlEntities.Controls.Add(Me.txtBL)
        Me.pnlEntities.Controls.Add(Me.lnkMasterReset)
        Me.pnlEntities.Controls.Add(Me.lblMasterID)
        Me.pnlEntities.Controls.Add(Me.lvMasterTrack)
        Me.pnlEntities.Controls.Add(Me.KryptonLabel2)
        Me.pnlEntities.Controls.Add(Me.KryptonLabel3)
        Me.pnlEntities.Controls.Add(Me.KryptonLabel1)
        Me.pnlEntities.Controls.Add(Me.lvHouseCargo)
        Me.pnlEntities.Location = New System.Drawing.Point(12, 34)
        Me.pnlEntities.Name = "pnlEntities"
        Me.pnlEntities.Size = New System.Drawing.Size(657, 212)
        Me.pnlEntities.TabIndex = 75
        '
        'lblShipDetails
        '
        Me.lblShipDetails.Location = New System.Drawing.Point(115, 106)
        Me.lblShipDetails.Name = "lblShipDetails"
        Me.lblShipDetails.Size = New System.Drawing.Size(14, 18)
        Me.lblShipDetails.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShipDetails.TabIndex = 100
        Me.lblShipDetails.Values.Text = "."
        '
        'btnSelectBL
        '
        Me.btnSelectBL.Location = New System.Drawing.Point(411, 6)
        Me.btnSelectBL.Name = "btnSelectBL"
        Me.btnSelectBL.Size = New System.Drawing.Size(167, 31)
        Me.btnSelectBL.TabIndex = 99
        Me.btnSelectBL.Values.Text = "Select BL"
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(294, 6)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(72, 31)
        Me.btnSearch.TabIndex = 6
        Me.btnSearch.Values.Text = "Search BL"
        '
        'txtBL
        '
        Me.txtBL.Location = New System.Drawing.Point(115, 8)
        Me.txtBL.Name = "txtBL"
        Me.txtBL.Size = New System.Drawing.Size(160, 20)
        Me.txtBL.TabIndex = 5
        '
        'lnkMasterReset
        '
        Me.lnkMasterReset.Location = New System.Drawing.Point(610, 11)
        Me.lnkMasterReset.Name = "lnkMasterReset"
        Me.lnkMasterReset.Size = New System.Drawing.Size(40, 20)
        Me.lnkMasterReset.TabIndex = 4
        Me.lnkMasterReset.Values.Text = "Reset"
        '
        'lblMasterID
        '
        Me.lblMasterID.AutoSize = True
        Me.lblMasterID.Location = New System.Drawing.Point(637, 87)
        Me.lblMasterID.Name = "lblMasterID"
        Me.lblMasterID.Size = New System.Drawing.Size(13, 13)
        Me.lblMasterID.TabIndex = 3
        Me.lblMasterID.Text = "0"
        Me.lblMasterID.Visible = False
        '
        'lvMasterTrack
        '
        Me.lvMasterTrack.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader5})
        Me.lvMasterTrack.Location = New System.Drawing.Point(115, 43)
        Me.lvMasterTrack.Name = "lvMasterTrack"
        Me.lvMasterTrack.Size = New System.Drawing.Size(394, 57)
        Me.lvMasterTrack.TabIndex = 2
        Me.lvMasterTrack.UseCompatibleStateImageBehavior = False
        Me.lvMasterTrack.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Status"
        Me.ColumnHeader4.Width = 201
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Date"
        Me.ColumnHeader5.Width = 172
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(20, 124)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(89, 18)
        Me.KryptonLabel2.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel2.TabIndex = 1
        Me.KryptonLabel2.Values.Text = "Cargo Status:"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(35, 8)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(74, 18)
        Me.KryptonLabel3.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel3.TabIndex = 1
        Me.KryptonLabel3.Values.Text = "Search BL:"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(1, 43)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(108, 18)
        Me.KryptonLabel1.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel1.TabIndex = 1
        Me.KryptonLabel1.Values.Text = "Shipment Status:"
        '
        'lvHouseCargo
        '
        Me.lvHouseCargo.BackColor = System.Drawing.Color.White
        Me.lvHouseCargo.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lvHouseCargo.FullRowSelect = True
        Me.lvHouseCargo.GridLines = True
        Me.lvHouseCargo.Location = New System.Drawing.Point(115, 133)
        Me.lvHouseCargo.Name = "lvHouseCargo"
        Me.lvHouseCargo.Size = New System.Drawing.Size(533, 75)
        Me.lvHouseCargo.TabIndex = 0
        Me.lvHouseCargo.UseCompatibleStateImageBehavior = False
        Me.lvHouseCargo.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Cargo Category"
        Me.ColumnHeader1.Width = 142
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Package Description"
        Me.ColumnHeader2.Width = 380
        '
        'tpIDF
        '
        Me.tpIDF.Controls.Add(Me.pnlCategory)
        Me.tpIDF.Controls.Add(Me.btnCancel)
        Me.tpIDF.Controls.Add(Me.pnlMain)
        Me.tpIDF.Controls.Add(Me.btnAdd)
        Me.tpIDF.Controls.Add(Me.lblSaveResults)
        Me.tpIDF.Controls.Add(Me.btnDelete)
        Me.tpIDF.Controls.Add(Me.lvIDF)
        Me.tpIDF.Location = New System.Drawing.Point(1, 21)
        Me.tpIDF.Name = "tpIDF"
        Me.tpIDF.PanelFormatStyle.BackColor = System.Drawing.Color.White
        Me.tpIDF.Size = New System.Drawing.Size(879, 295)
        Me.tpIDF.TabIndex = 0
        Me.tpIDF.Text = "Enter IDF Details"
        '
        'pnlCategory
        '
        Me.pnlCategory.BackColor = System.Drawing.Color.Transparent
        Me.pnlCategory.Controls.Add(Me.Label20)
        Me.pnlCategory.Controls.Add(Me.Label5)
        Me.pnlCategory.Controls.Add(Me.lblInspection)
        Me.pnlCategory.Location = New System.Drawing.Point(3, 3)
        Me.pnlCategory.Name = "pnlCategory"
        Me.pnlCategory.Size = New System.Drawing.Size(873, 31)
        Me.pnlCategory.TabIndex = 4
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(564, 6)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(274, 16)
        Me.Label20.TabIndex = 85
        Me.Label20.Text = "Enter details of Import Declaration Form (IDF)"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(269, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(263, 13)
        Me.Label5.TabIndex = 84
        Me.Label5.Text = "Commercial Goods require IDF Number and Inspection"
        '
        'lblInspection
        '
        Me.lblInspection.AutoSize = True
        Me.lblInspection.BackColor = System.Drawing.Color.Transparent
        Me.lblInspection.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInspection.ForeColor = System.Drawing.Color.Red
        Me.lblInspection.Location = New System.Drawing.Point(11, 6)
        Me.lblInspection.Name = "lblInspection"
        Me.lblInspection.Size = New System.Drawing.Size(11, 15)
        Me.lblInspection.TabIndex = 83
        Me.lblInspection.Text = "."
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.Image = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(209, 236)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(68, 29)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.txtIDF)
        Me.pnlMain.Controls.Add(Me.txtInvoiceNo)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.dtpIDFSubmitted)
        Me.pnlMain.Controls.Add(Me.chkbxSubmitted)
        Me.pnlMain.Controls.Add(Me.dtpIDFReceived)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(3, 40)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(429, 168)
        Me.pnlMain.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(3, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(103, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Supplier's Invoice #:"
        '
        'txtIDF
        '
        Me.txtIDF.Location = New System.Drawing.Point(93, 5)
        Me.txtIDF.MaxLength = 100
        Me.txtIDF.Name = "txtIDF"
        Me.txtIDF.Size = New System.Drawing.Size(331, 20)
        Me.txtIDF.TabIndex = 0
        '
        'txtInvoiceNo
        '
        Me.txtInvoiceNo.Location = New System.Drawing.Point(112, 39)
        Me.txtInvoiceNo.MaxLength = 30
        Me.txtInvoiceNo.Name = "txtInvoiceNo"
        Me.txtInvoiceNo.Size = New System.Drawing.Size(151, 20)
        Me.txtInvoiceNo.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(23, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "IDF Number"
        '
        'dtpIDFSubmitted
        '
        Me.dtpIDFSubmitted.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpIDFSubmitted.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpIDFSubmitted.Location = New System.Drawing.Point(91, 139)
        Me.dtpIDFSubmitted.Name = "dtpIDFSubmitted"
        Me.dtpIDFSubmitted.Size = New System.Drawing.Size(143, 20)
        Me.dtpIDFSubmitted.TabIndex = 4
        '
        'chkbxSubmitted
        '
        Me.chkbxSubmitted.AutoSize = True
        Me.chkbxSubmitted.BackColor = System.Drawing.Color.Transparent
        Me.chkbxSubmitted.Location = New System.Drawing.Point(91, 111)
        Me.chkbxSubmitted.Name = "chkbxSubmitted"
        Me.chkbxSubmitted.Size = New System.Drawing.Size(73, 17)
        Me.chkbxSubmitted.TabIndex = 3
        Me.chkbxSubmitted.Text = "Submitted"
        Me.chkbxSubmitted.UseVisualStyleBackColor = False
        '
        'dtpIDFReceived
        '
        Me.dtpIDFReceived.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpIDFReceived.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpIDFReceived.Location = New System.Drawing.Point(91, 73)
        Me.dtpIDFReceived.Name = "dtpIDFReceived"
        Me.dtpIDFReceived.Size = New System.Drawing.Size(143, 20)
        Me.dtpIDFReceived.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(4, 143)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(83, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Date Submitted:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(5, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(82, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Date Received:"
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Image = Nothing
        Me.btnAdd.Location = New System.Drawing.Point(42, 236)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(68, 29)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'lblSaveResults
        '
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(438, 152)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(132, 41)
        Me.lblSaveResults.TabIndex = 80
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Enabled = False
        Me.btnDelete.Image = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(126, 236)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(68, 29)
        Me.btnDelete.TabIndex = 1
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Visible = False
        '
        'lvIDF
        '
        Me.lvIDF.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.lvIDF.FullRowSelect = True
        Me.lvIDF.Location = New System.Drawing.Point(438, 40)
        Me.lvIDF.Name = "lvIDF"
        Me.lvIDF.Size = New System.Drawing.Size(406, 85)
        Me.lvIDF.TabIndex = 3
        Me.lvIDF.UseCompatibleStateImageBehavior = False
        Me.lvIDF.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "IDF Number"
        Me.ColumnHeader6.Width = 213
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
        'UiTab1
        '
        Me.UiTab1.Controls.Add(Me.tpIDF)
        Me.UiTab1.Controls.Add(Me.tpFCVR)
        Me.UiTab1.Controls.Add(Me.tpBOE)
        Me.UiTab1.Controls.Add(Me.tpCompliance)
        Me.UiTab1.Controls.Add(Me.tpReleaseExam)
        Me.UiTab1.Controls.Add(Me.tpRelease)
        Me.UiTab1.Location = New System.Drawing.Point(0, 252)
        Me.UiTab1.Name = "UiTab1"
        Me.UiTab1.SelectedIndex = 3
        Me.UiTab1.Size = New System.Drawing.Size(881, 317)
        Me.UiTab1.TabIndex = 0
        Me.UiTab1.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tpIDF, Me.tpFCVR, Me.tpBOE, Me.tpCompliance, Me.tpReleaseExam, Me.tpRelease})
        Me.UiTab1.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'tpFCVR
        '
        Me.tpFCVR.Controls.Add(Me.Label21)
        Me.tpFCVR.Controls.Add(Me.lblfcvrsaveResults)
        Me.tpFCVR.Controls.Add(Me.lvFCVR)
        Me.tpFCVR.Controls.Add(Me.btnFCVRCancel)
        Me.tpFCVR.Controls.Add(Me.pnlFCVRMain)
        Me.tpFCVR.Controls.Add(Me.btnFCVRAdd)
        Me.tpFCVR.Controls.Add(Me.StiButton3)
        Me.tpFCVR.Location = New System.Drawing.Point(1, 21)
        Me.tpFCVR.Name = "tpFCVR"
        Me.tpFCVR.Size = New System.Drawing.Size(879, 295)
        Me.tpFCVR.TabIndex = 1
        Me.tpFCVR.Text = "Inspection Report (CCVR)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(8, 9)
        Me.Label21.Name = "Label21"
        Me.Label21.Padding = New System.Windows.Forms.Padding(4)
        Me.Label21.Size = New System.Drawing.Size(698, 21)
        Me.Label21.TabIndex = 89
        Me.Label21.Text = "Customs Document Verification, System Validation, cargo Classification and Valuat" & _
    "ion, Risk Assessment and quality assurance, cargo verification."
        '
        'lblfcvrsaveResults
        '
        Me.lblfcvrsaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblfcvrsaveResults.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblfcvrsaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblfcvrsaveResults.Location = New System.Drawing.Point(282, 156)
        Me.lblfcvrsaveResults.Name = "lblfcvrsaveResults"
        Me.lblfcvrsaveResults.Size = New System.Drawing.Size(132, 41)
        Me.lblfcvrsaveResults.TabIndex = 88
        '
        'lvFCVR
        '
        Me.lvFCVR.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3, Me.ColumnHeader9, Me.ColumnHeader10})
        Me.lvFCVR.FullRowSelect = True
        Me.lvFCVR.Location = New System.Drawing.Point(285, 41)
        Me.lvFCVR.Name = "lvFCVR"
        Me.lvFCVR.Size = New System.Drawing.Size(280, 85)
        Me.lvFCVR.TabIndex = 3
        Me.lvFCVR.UseCompatibleStateImageBehavior = False
        Me.lvFCVR.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "CCVR Number"
        Me.ColumnHeader3.Width = 92
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Date Issued"
        Me.ColumnHeader9.Width = 92
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Date Received"
        Me.ColumnHeader10.Width = 89
        '
        'btnFCVRCancel
        '
        Me.btnFCVRCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnFCVRCancel.Image = Nothing
        Me.btnFCVRCancel.Location = New System.Drawing.Point(168, 225)
        Me.btnFCVRCancel.Name = "btnFCVRCancel"
        Me.btnFCVRCancel.Size = New System.Drawing.Size(68, 29)
        Me.btnFCVRCancel.TabIndex = 2
        Me.btnFCVRCancel.Text = "&Cancel"
        Me.btnFCVRCancel.UseVisualStyleBackColor = True
        '
        'pnlFCVRMain
        '
        Me.pnlFCVRMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlFCVRMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlFCVRMain.Controls.Add(Me.Label6)
        Me.pnlFCVRMain.Controls.Add(Me.txtFCVR)
        Me.pnlFCVRMain.Controls.Add(Me.dtpFCVRReceived)
        Me.pnlFCVRMain.Controls.Add(Me.chkbxFCVRReceived)
        Me.pnlFCVRMain.Controls.Add(Me.dtpFCVRDate)
        Me.pnlFCVRMain.Controls.Add(Me.Label8)
        Me.pnlFCVRMain.Controls.Add(Me.Label9)
        Me.pnlFCVRMain.Enabled = False
        Me.pnlFCVRMain.Location = New System.Drawing.Point(3, 40)
        Me.pnlFCVRMain.Name = "pnlFCVRMain"
        Me.pnlFCVRMain.Size = New System.Drawing.Size(270, 168)
        Me.pnlFCVRMain.TabIndex = 4
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(10, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(257, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Customs Classification and Valuation Report Number:"
        '
        'txtFCVR
        '
        Me.txtFCVR.Location = New System.Drawing.Point(13, 27)
        Me.txtFCVR.MaxLength = 30
        Me.txtFCVR.Name = "txtFCVR"
        Me.txtFCVR.Size = New System.Drawing.Size(172, 20)
        Me.txtFCVR.TabIndex = 0
        '
        'dtpFCVRReceived
        '
        Me.dtpFCVRReceived.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFCVRReceived.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFCVRReceived.Location = New System.Drawing.Point(92, 136)
        Me.dtpFCVRReceived.Name = "dtpFCVRReceived"
        Me.dtpFCVRReceived.Size = New System.Drawing.Size(143, 20)
        Me.dtpFCVRReceived.TabIndex = 3
        '
        'chkbxFCVRReceived
        '
        Me.chkbxFCVRReceived.AutoSize = True
        Me.chkbxFCVRReceived.BackColor = System.Drawing.Color.Transparent
        Me.chkbxFCVRReceived.Checked = True
        Me.chkbxFCVRReceived.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbxFCVRReceived.Location = New System.Drawing.Point(92, 103)
        Me.chkbxFCVRReceived.Name = "chkbxFCVRReceived"
        Me.chkbxFCVRReceived.Size = New System.Drawing.Size(72, 17)
        Me.chkbxFCVRReceived.TabIndex = 2
        Me.chkbxFCVRReceived.Text = "Received"
        Me.chkbxFCVRReceived.UseVisualStyleBackColor = False
        '
        'dtpFCVRDate
        '
        Me.dtpFCVRDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFCVRDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFCVRDate.Location = New System.Drawing.Point(92, 67)
        Me.dtpFCVRDate.Name = "dtpFCVRDate"
        Me.dtpFCVRDate.Size = New System.Drawing.Size(143, 20)
        Me.dtpFCVRDate.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(6, 136)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(82, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Date Received:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(18, 71)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(70, 13)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "Date Issued: "
        '
        'btnFCVRAdd
        '
        Me.btnFCVRAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnFCVRAdd.Image = Nothing
        Me.btnFCVRAdd.Location = New System.Drawing.Point(1, 225)
        Me.btnFCVRAdd.Name = "btnFCVRAdd"
        Me.btnFCVRAdd.Size = New System.Drawing.Size(68, 29)
        Me.btnFCVRAdd.TabIndex = 0
        Me.btnFCVRAdd.Text = "&Add"
        Me.btnFCVRAdd.UseVisualStyleBackColor = True
        '
        'StiButton3
        '
        Me.StiButton3.BackColor = System.Drawing.Color.Transparent
        Me.StiButton3.Enabled = False
        Me.StiButton3.Image = Nothing
        Me.StiButton3.Location = New System.Drawing.Point(85, 225)
        Me.StiButton3.Name = "StiButton3"
        Me.StiButton3.Size = New System.Drawing.Size(68, 29)
        Me.StiButton3.TabIndex = 1
        Me.StiButton3.Text = "&Delete"
        Me.StiButton3.UseVisualStyleBackColor = True
        Me.StiButton3.Visible = False
        '
        'tpBOE
        '
        Me.tpBOE.Controls.Add(Me.Label22)
        Me.tpBOE.Controls.Add(Me.lblBOESaveResults)
        Me.tpBOE.Controls.Add(Me.lvBOE)
        Me.tpBOE.Controls.Add(Me.btnBOECancel)
        Me.tpBOE.Controls.Add(Me.pnlBOEMain)
        Me.tpBOE.Controls.Add(Me.btnBOEAdd)
        Me.tpBOE.Controls.Add(Me.StiButton4)
        Me.tpBOE.Location = New System.Drawing.Point(1, 21)
        Me.tpBOE.Name = "tpBOE"
        Me.tpBOE.Size = New System.Drawing.Size(879, 295)
        Me.tpBOE.TabIndex = 2
        Me.tpBOE.Text = "BOE (GC-NET) / DUTY Details"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(3, 6)
        Me.Label22.Name = "Label22"
        Me.Label22.Padding = New System.Windows.Forms.Padding(5)
        Me.Label22.Size = New System.Drawing.Size(750, 23)
        Me.Label22.TabIndex = 90
        Me.Label22.Text = "Custom House Agent submits a custom declaration on the cargo electronically to th" & _
    "e GC-Net. When entry is validated a Declaration Document is generated."
        '
        'lblBOESaveResults
        '
        Me.lblBOESaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblBOESaveResults.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBOESaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblBOESaveResults.Location = New System.Drawing.Point(606, 174)
        Me.lblBOESaveResults.Name = "lblBOESaveResults"
        Me.lblBOESaveResults.Size = New System.Drawing.Size(132, 41)
        Me.lblBOESaveResults.TabIndex = 89
        '
        'lvBOE
        '
        Me.lvBOE.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader22})
        Me.lvBOE.FullRowSelect = True
        Me.lvBOE.Location = New System.Drawing.Point(438, 40)
        Me.lvBOE.Name = "lvBOE"
        Me.lvBOE.Size = New System.Drawing.Size(438, 85)
        Me.lvBOE.TabIndex = 8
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
        Me.btnBOECancel.Location = New System.Drawing.Point(209, 236)
        Me.btnBOECancel.Name = "btnBOECancel"
        Me.btnBOECancel.Size = New System.Drawing.Size(68, 29)
        Me.btnBOECancel.TabIndex = 7
        Me.btnBOECancel.Text = "&Cancel"
        Me.btnBOECancel.UseVisualStyleBackColor = True
        '
        'pnlBOEMain
        '
        Me.pnlBOEMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlBOEMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBOEMain.Controls.Add(Me.txtDutyAmount)
        Me.pnlBOEMain.Controls.Add(Me.Label25)
        Me.pnlBOEMain.Controls.Add(Me.Label23)
        Me.pnlBOEMain.Controls.Add(Me.Label7)
        Me.pnlBOEMain.Controls.Add(Me.txtBOE)
        Me.pnlBOEMain.Controls.Add(Me.dtpDutyPaid)
        Me.pnlBOEMain.Controls.Add(Me.chkbxDutyPaid)
        Me.pnlBOEMain.Controls.Add(Me.dtpEndorsed)
        Me.pnlBOEMain.Controls.Add(Me.Label10)
        Me.pnlBOEMain.Controls.Add(Me.Label11)
        Me.pnlBOEMain.Enabled = False
        Me.pnlBOEMain.Location = New System.Drawing.Point(3, 40)
        Me.pnlBOEMain.Name = "pnlBOEMain"
        Me.pnlBOEMain.Size = New System.Drawing.Size(429, 190)
        Me.pnlBOEMain.TabIndex = 9
        '
        'txtDutyAmount
        '
        Me.txtDutyAmount.Location = New System.Drawing.Point(113, 158)
        Me.txtDutyAmount.Masked = MaskedTextBox.Mask.Decimal
        Me.txtDutyAmount.Name = "txtDutyAmount"
        Me.txtDutyAmount.Size = New System.Drawing.Size(143, 20)
        Me.txtDutyAmount.TabIndex = 38
        Me.txtDutyAmount.Text = "0"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(39, 161)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(71, 13)
        Me.Label25.TabIndex = 39
        Me.Label25.Text = "Duty Amount:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(191, 92)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(198, 13)
        Me.Label23.TabIndex = 4
        Me.Label23.Text = "(Duty Amount on Declaration Document)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(28, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(107, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "BOE / Declaration #:"
        '
        'txtBOE
        '
        Me.txtBOE.Location = New System.Drawing.Point(31, 22)
        Me.txtBOE.MaxLength = 30
        Me.txtBOE.Name = "txtBOE"
        Me.txtBOE.Size = New System.Drawing.Size(188, 20)
        Me.txtBOE.TabIndex = 0
        '
        'dtpDutyPaid
        '
        Me.dtpDutyPaid.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDutyPaid.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDutyPaid.Location = New System.Drawing.Point(113, 125)
        Me.dtpDutyPaid.Name = "dtpDutyPaid"
        Me.dtpDutyPaid.Size = New System.Drawing.Size(143, 20)
        Me.dtpDutyPaid.TabIndex = 3
        '
        'chkbxDutyPaid
        '
        Me.chkbxDutyPaid.AutoSize = True
        Me.chkbxDutyPaid.BackColor = System.Drawing.Color.Transparent
        Me.chkbxDutyPaid.Location = New System.Drawing.Point(113, 92)
        Me.chkbxDutyPaid.Name = "chkbxDutyPaid"
        Me.chkbxDutyPaid.Size = New System.Drawing.Size(72, 17)
        Me.chkbxDutyPaid.TabIndex = 2
        Me.chkbxDutyPaid.Text = "Duty Paid"
        Me.chkbxDutyPaid.UseVisualStyleBackColor = False
        '
        'dtpEndorsed
        '
        Me.dtpEndorsed.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpEndorsed.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpEndorsed.Location = New System.Drawing.Point(113, 56)
        Me.dtpEndorsed.Name = "dtpEndorsed"
        Me.dtpEndorsed.Size = New System.Drawing.Size(143, 20)
        Me.dtpEndorsed.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(28, 125)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(82, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Date Duty Paid:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Location = New System.Drawing.Point(29, 60)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(81, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Date Endorsed:"
        '
        'btnBOEAdd
        '
        Me.btnBOEAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnBOEAdd.Image = Nothing
        Me.btnBOEAdd.Location = New System.Drawing.Point(42, 236)
        Me.btnBOEAdd.Name = "btnBOEAdd"
        Me.btnBOEAdd.Size = New System.Drawing.Size(68, 29)
        Me.btnBOEAdd.TabIndex = 5
        Me.btnBOEAdd.Text = "&Add"
        Me.btnBOEAdd.UseVisualStyleBackColor = True
        '
        'StiButton4
        '
        Me.StiButton4.BackColor = System.Drawing.Color.Transparent
        Me.StiButton4.Enabled = False
        Me.StiButton4.Image = Nothing
        Me.StiButton4.Location = New System.Drawing.Point(126, 236)
        Me.StiButton4.Name = "StiButton4"
        Me.StiButton4.Size = New System.Drawing.Size(68, 29)
        Me.StiButton4.TabIndex = 6
        Me.StiButton4.Text = "&Delete"
        Me.StiButton4.UseVisualStyleBackColor = True
        Me.StiButton4.Visible = False
        '
        'tpCompliance
        '
        Me.tpCompliance.Controls.Add(Me.Label24)
        Me.tpCompliance.Controls.Add(Me.btnComplianceCancel)
        Me.tpCompliance.Controls.Add(Me.pnlComplianceMain)
        Me.tpCompliance.Controls.Add(Me.btnComplianceAdd)
        Me.tpCompliance.Controls.Add(Me.StiButton5)
        Me.tpCompliance.Location = New System.Drawing.Point(1, 21)
        Me.tpCompliance.Name = "tpCompliance"
        Me.tpCompliance.Size = New System.Drawing.Size(879, 295)
        Me.tpCompliance.TabIndex = 3
        Me.tpCompliance.Text = "Compliance Details"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(9, 3)
        Me.Label24.Name = "Label24"
        Me.Label24.Padding = New System.Windows.Forms.Padding(5)
        Me.Label24.Size = New System.Drawing.Size(534, 23)
        Me.Label24.TabIndex = 4
        Me.Label24.Text = "Hard copy of Declaration, Bank Receipt, Bill of Lading are submitted for verifica" & _
    "tion at the Compliance Section"
        '
        'btnComplianceCancel
        '
        Me.btnComplianceCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnComplianceCancel.Image = Nothing
        Me.btnComplianceCancel.Location = New System.Drawing.Point(227, 262)
        Me.btnComplianceCancel.Name = "btnComplianceCancel"
        Me.btnComplianceCancel.Size = New System.Drawing.Size(68, 29)
        Me.btnComplianceCancel.TabIndex = 3
        Me.btnComplianceCancel.Text = "&Cancel"
        Me.btnComplianceCancel.UseVisualStyleBackColor = True
        '
        'pnlComplianceMain
        '
        Me.pnlComplianceMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlComplianceMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlComplianceMain.Controls.Add(Me.lvCompliance)
        Me.pnlComplianceMain.Controls.Add(Me.lblcomplianceSaveResults)
        Me.pnlComplianceMain.Controls.Add(Me.GroupBox2)
        Me.pnlComplianceMain.Enabled = False
        Me.pnlComplianceMain.Location = New System.Drawing.Point(3, 31)
        Me.pnlComplianceMain.Name = "pnlComplianceMain"
        Me.pnlComplianceMain.Size = New System.Drawing.Size(857, 229)
        Me.pnlComplianceMain.TabIndex = 0
        '
        'lvCompliance
        '
        Me.lvCompliance.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16})
        Me.lvCompliance.FullRowSelect = True
        Me.lvCompliance.Location = New System.Drawing.Point(300, 13)
        Me.lvCompliance.Name = "lvCompliance"
        Me.lvCompliance.Size = New System.Drawing.Size(358, 61)
        Me.lvCompliance.TabIndex = 4
        Me.lvCompliance.UseCompatibleStateImageBehavior = False
        Me.lvCompliance.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Compliance Date"
        Me.ColumnHeader14.Width = 93
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "Compliance Officer"
        Me.ColumnHeader15.Width = 160
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "Delivery Allowed"
        Me.ColumnHeader16.Width = 101
        '
        'lblcomplianceSaveResults
        '
        Me.lblcomplianceSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblcomplianceSaveResults.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcomplianceSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblcomplianceSaveResults.Location = New System.Drawing.Point(309, 98)
        Me.lblcomplianceSaveResults.Name = "lblcomplianceSaveResults"
        Me.lblcomplianceSaveResults.Size = New System.Drawing.Size(346, 54)
        Me.lblcomplianceSaveResults.TabIndex = 95
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Panel3)
        Me.GroupBox2.Controls.Add(Me.dtpComplianceDate)
        Me.GroupBox2.Controls.Add(Me.rbExam)
        Me.GroupBox2.Controls.Add(Me.txtComplianceOfficer)
        Me.GroupBox2.Controls.Add(Me.rbScan)
        Me.GroupBox2.Controls.Add(Me.txtExamOfficer)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(284, 202)
        Me.GroupBox2.TabIndex = 97
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "."
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(11, 17)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(91, 13)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "Compliance Date:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Location = New System.Drawing.Point(31, 94)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(70, 13)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "Exam Officer:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Location = New System.Drawing.Point(14, 123)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(88, 13)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "Delivery Allowed:"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.txtDeliveryReason)
        Me.Panel3.Controls.Add(Me.rbDelNo)
        Me.Panel3.Controls.Add(Me.rbDelYes)
        Me.Panel3.Location = New System.Drawing.Point(104, 116)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(168, 80)
        Me.Panel3.TabIndex = 5
        '
        'txtDeliveryReason
        '
        Me.txtDeliveryReason.Location = New System.Drawing.Point(8, 30)
        Me.txtDeliveryReason.Multiline = True
        Me.txtDeliveryReason.Name = "txtDeliveryReason"
        Me.txtDeliveryReason.Size = New System.Drawing.Size(157, 39)
        Me.txtDeliveryReason.TabIndex = 2
        Me.txtDeliveryReason.Visible = False
        '
        'rbDelNo
        '
        Me.rbDelNo.Location = New System.Drawing.Point(68, 5)
        Me.rbDelNo.Name = "rbDelNo"
        Me.rbDelNo.Size = New System.Drawing.Size(39, 20)
        Me.rbDelNo.TabIndex = 1
        Me.rbDelNo.Values.Text = "No"
        '
        'rbDelYes
        '
        Me.rbDelYes.Location = New System.Drawing.Point(8, 5)
        Me.rbDelYes.Name = "rbDelYes"
        Me.rbDelYes.Size = New System.Drawing.Size(41, 20)
        Me.rbDelYes.TabIndex = 0
        Me.rbDelYes.Values.Text = "Yes"
        '
        'dtpComplianceDate
        '
        Me.dtpComplianceDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpComplianceDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpComplianceDate.Location = New System.Drawing.Point(105, 17)
        Me.dtpComplianceDate.Name = "dtpComplianceDate"
        Me.dtpComplianceDate.Size = New System.Drawing.Size(143, 20)
        Me.dtpComplianceDate.TabIndex = 0
        '
        'rbExam
        '
        Me.rbExam.Location = New System.Drawing.Point(172, 71)
        Me.rbExam.Name = "rbExam"
        Me.rbExam.Size = New System.Drawing.Size(89, 20)
        Me.rbExam.TabIndex = 3
        Me.rbExam.Values.Text = "Examination"
        '
        'txtComplianceOfficer
        '
        Me.txtComplianceOfficer.Location = New System.Drawing.Point(105, 43)
        Me.txtComplianceOfficer.MaxLength = 30
        Me.txtComplianceOfficer.Name = "txtComplianceOfficer"
        Me.txtComplianceOfficer.Size = New System.Drawing.Size(167, 20)
        Me.txtComplianceOfficer.TabIndex = 1
        '
        'rbScan
        '
        Me.rbScan.Location = New System.Drawing.Point(112, 71)
        Me.rbScan.Name = "rbScan"
        Me.rbScan.Size = New System.Drawing.Size(48, 20)
        Me.rbScan.TabIndex = 2
        Me.rbScan.Values.Text = "Scan"
        '
        'txtExamOfficer
        '
        Me.txtExamOfficer.Location = New System.Drawing.Point(104, 91)
        Me.txtExamOfficer.MaxLength = 30
        Me.txtExamOfficer.Name = "txtExamOfficer"
        Me.txtExamOfficer.Size = New System.Drawing.Size(167, 20)
        Me.txtExamOfficer.TabIndex = 4
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(3, 46)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(99, 13)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Compliance Officer:"
        '
        'btnComplianceAdd
        '
        Me.btnComplianceAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnComplianceAdd.Image = Nothing
        Me.btnComplianceAdd.Location = New System.Drawing.Point(60, 262)
        Me.btnComplianceAdd.Name = "btnComplianceAdd"
        Me.btnComplianceAdd.Size = New System.Drawing.Size(68, 29)
        Me.btnComplianceAdd.TabIndex = 1
        Me.btnComplianceAdd.Text = "&Add"
        Me.btnComplianceAdd.UseVisualStyleBackColor = True
        '
        'StiButton5
        '
        Me.StiButton5.BackColor = System.Drawing.Color.Transparent
        Me.StiButton5.Enabled = False
        Me.StiButton5.Image = Nothing
        Me.StiButton5.Location = New System.Drawing.Point(144, 262)
        Me.StiButton5.Name = "StiButton5"
        Me.StiButton5.Size = New System.Drawing.Size(68, 29)
        Me.StiButton5.TabIndex = 2
        Me.StiButton5.Text = "&Delete"
        Me.StiButton5.UseVisualStyleBackColor = True
        Me.StiButton5.Visible = False
        '
        'tpReleaseExam
        '
        Me.tpReleaseExam.Controls.Add(Me.btnRelCancel)
        Me.tpReleaseExam.Controls.Add(Me.btnRelAdd)
        Me.tpReleaseExam.Controls.Add(Me.btnRelDelete)
        Me.tpReleaseExam.Controls.Add(Me.pnlRelMain)
        Me.tpReleaseExam.Location = New System.Drawing.Point(1, 21)
        Me.tpReleaseExam.Name = "tpReleaseExam"
        Me.tpReleaseExam.Size = New System.Drawing.Size(879, 295)
        Me.tpReleaseExam.TabIndex = 4
        Me.tpReleaseExam.Text = "Examination && Release "
        '
        'btnRelCancel
        '
        Me.btnRelCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnRelCancel.Image = Nothing
        Me.btnRelCancel.Location = New System.Drawing.Point(195, 259)
        Me.btnRelCancel.Name = "btnRelCancel"
        Me.btnRelCancel.Size = New System.Drawing.Size(68, 29)
        Me.btnRelCancel.TabIndex = 101
        Me.btnRelCancel.Text = "&Cancel"
        Me.btnRelCancel.UseVisualStyleBackColor = True
        '
        'btnRelAdd
        '
        Me.btnRelAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnRelAdd.Image = Nothing
        Me.btnRelAdd.Location = New System.Drawing.Point(28, 259)
        Me.btnRelAdd.Name = "btnRelAdd"
        Me.btnRelAdd.Size = New System.Drawing.Size(68, 29)
        Me.btnRelAdd.TabIndex = 99
        Me.btnRelAdd.Text = "&Add"
        Me.btnRelAdd.UseVisualStyleBackColor = True
        '
        'btnRelDelete
        '
        Me.btnRelDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnRelDelete.Enabled = False
        Me.btnRelDelete.Image = Nothing
        Me.btnRelDelete.Location = New System.Drawing.Point(112, 259)
        Me.btnRelDelete.Name = "btnRelDelete"
        Me.btnRelDelete.Size = New System.Drawing.Size(68, 29)
        Me.btnRelDelete.TabIndex = 100
        Me.btnRelDelete.Text = "&Delete"
        Me.btnRelDelete.UseVisualStyleBackColor = True
        Me.btnRelDelete.Visible = False
        '
        'pnlRelMain
        '
        Me.pnlRelMain.Controls.Add(Me.pnlTerminalEmployee)
        Me.pnlRelMain.Controls.Add(Me.chkbxEndDate)
        Me.pnlRelMain.Controls.Add(Me.chkbxExamStart)
        Me.pnlRelMain.Controls.Add(Me.chkbxTerminalRelease)
        Me.pnlRelMain.Controls.Add(Me.chkbxShipRelease)
        Me.pnlRelMain.Controls.Add(Me.lblRelExamSaveInfo)
        Me.pnlRelMain.Controls.Add(Me.txtRelIssues)
        Me.pnlRelMain.Controls.Add(Me.rbExamination)
        Me.pnlRelMain.Controls.Add(Me.rbScanning)
        Me.pnlRelMain.Controls.Add(Me.lvRel)
        Me.pnlRelMain.Controls.Add(Me.KryptonLabel5)
        Me.pnlRelMain.Controls.Add(Me.Label17)
        Me.pnlRelMain.Controls.Add(Me.dtpExamEndDate)
        Me.pnlRelMain.Controls.Add(Me.dtpShipRelDate)
        Me.pnlRelMain.Controls.Add(Me.dtpExamStartDate)
        Me.pnlRelMain.Controls.Add(Me.dtpTerminalRelDate)
        Me.pnlRelMain.Controls.Add(Me.Label12)
        Me.pnlRelMain.Enabled = False
        Me.pnlRelMain.Location = New System.Drawing.Point(11, 13)
        Me.pnlRelMain.Name = "pnlRelMain"
        Me.pnlRelMain.Size = New System.Drawing.Size(844, 240)
        Me.pnlRelMain.TabIndex = 98
        '
        'pnlTerminalEmployee
        '
        Me.pnlTerminalEmployee.Controls.Add(Me.chkbxAllEmployees)
        Me.pnlTerminalEmployee.Controls.Add(Me.cboTeammemberPnl)
        Me.pnlTerminalEmployee.Controls.Add(Me.KryptonLabel4)
        Me.pnlTerminalEmployee.Location = New System.Drawing.Point(17, 101)
        Me.pnlTerminalEmployee.Name = "pnlTerminalEmployee"
        Me.pnlTerminalEmployee.Size = New System.Drawing.Size(396, 58)
        Me.pnlTerminalEmployee.TabIndex = 99
        Me.pnlTerminalEmployee.Visible = False
        '
        'chkbxAllEmployees
        '
        Me.chkbxAllEmployees.AutoSize = True
        Me.chkbxAllEmployees.Location = New System.Drawing.Point(101, 34)
        Me.chkbxAllEmployees.Name = "chkbxAllEmployees"
        Me.chkbxAllEmployees.Size = New System.Drawing.Size(91, 17)
        Me.chkbxAllEmployees.TabIndex = 123
        Me.chkbxAllEmployees.Text = "All Employees"
        Me.chkbxAllEmployees.UseVisualStyleBackColor = True
        '
        'cboTeammemberPnl
        '
        Me.cboTeammemberPnl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTeammemberPnl.FormattingEnabled = True
        Me.cboTeammemberPnl.Location = New System.Drawing.Point(101, 5)
        Me.cboTeammemberPnl.Name = "cboTeammemberPnl"
        Me.cboTeammemberPnl.Size = New System.Drawing.Size(279, 21)
        Me.cboTeammemberPnl.TabIndex = 122
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(3, 6)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(93, 20)
        Me.KryptonLabel4.TabIndex = 121
        Me.KryptonLabel4.Values.Text = "Team Member:"
        '
        'chkbxEndDate
        '
        Me.chkbxEndDate.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxEndDate.Location = New System.Drawing.Point(486, 69)
        Me.chkbxEndDate.Name = "chkbxEndDate"
        Me.chkbxEndDate.Size = New System.Drawing.Size(138, 20)
        Me.chkbxEndDate.TabIndex = 98
        Me.chkbxEndDate.Text = "Exam/Scan End Date:"
        Me.chkbxEndDate.Values.Text = "Exam/Scan End Date:"
        '
        'chkbxExamStart
        '
        Me.chkbxExamStart.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxExamStart.Location = New System.Drawing.Point(486, 32)
        Me.chkbxExamStart.Name = "chkbxExamStart"
        Me.chkbxExamStart.Size = New System.Drawing.Size(143, 20)
        Me.chkbxExamStart.TabIndex = 98
        Me.chkbxExamStart.Text = "Exam/Scan Start Date:"
        Me.chkbxExamStart.Values.Text = "Exam/Scan Start Date:"
        '
        'chkbxTerminalRelease
        '
        Me.chkbxTerminalRelease.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxTerminalRelease.Location = New System.Drawing.Point(18, 71)
        Me.chkbxTerminalRelease.Name = "chkbxTerminalRelease"
        Me.chkbxTerminalRelease.Size = New System.Drawing.Size(197, 20)
        Me.chkbxTerminalRelease.TabIndex = 97
        Me.chkbxTerminalRelease.Text = "Terminal Release (Charges Paid)"
        Me.chkbxTerminalRelease.Values.Text = "Terminal Release (Charges Paid)"
        '
        'chkbxShipRelease
        '
        Me.chkbxShipRelease.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxShipRelease.Location = New System.Drawing.Point(5, 29)
        Me.chkbxShipRelease.Name = "chkbxShipRelease"
        Me.chkbxShipRelease.Size = New System.Drawing.Size(211, 20)
        Me.chkbxShipRelease.TabIndex = 97
        Me.chkbxShipRelease.Text = "Shipingline Release (Charges Paid)"
        Me.chkbxShipRelease.Values.Text = "Shipingline Release (Charges Paid)"
        '
        'lblRelExamSaveInfo
        '
        Me.lblRelExamSaveInfo.BackColor = System.Drawing.Color.Transparent
        Me.lblRelExamSaveInfo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRelExamSaveInfo.ForeColor = System.Drawing.Color.Red
        Me.lblRelExamSaveInfo.Location = New System.Drawing.Point(408, 165)
        Me.lblRelExamSaveInfo.Name = "lblRelExamSaveInfo"
        Me.lblRelExamSaveInfo.Size = New System.Drawing.Size(238, 61)
        Me.lblRelExamSaveInfo.TabIndex = 96
        '
        'txtRelIssues
        '
        Me.txtRelIssues.Location = New System.Drawing.Point(442, 123)
        Me.txtRelIssues.Multiline = True
        Me.txtRelIssues.Name = "txtRelIssues"
        Me.txtRelIssues.Size = New System.Drawing.Size(215, 39)
        Me.txtRelIssues.TabIndex = 16
        '
        'rbExamination
        '
        Me.rbExamination.Enabled = False
        Me.rbExamination.Location = New System.Drawing.Point(469, 6)
        Me.rbExamination.Name = "rbExamination"
        Me.rbExamination.Size = New System.Drawing.Size(89, 20)
        Me.rbExamination.TabIndex = 15
        Me.rbExamination.Values.Text = "Examination"
        '
        'rbScanning
        '
        Me.rbScanning.Enabled = False
        Me.rbScanning.Location = New System.Drawing.Point(379, 6)
        Me.rbScanning.Name = "rbScanning"
        Me.rbScanning.Size = New System.Drawing.Size(48, 20)
        Me.rbScanning.TabIndex = 15
        Me.rbScanning.Values.Text = "Scan"
        '
        'lvRel
        '
        Me.lvRel.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader19, Me.ColumnHeader20, Me.ColumnHeader21})
        Me.lvRel.FullRowSelect = True
        Me.lvRel.Location = New System.Drawing.Point(26, 179)
        Me.lvRel.Name = "lvRel"
        Me.lvRel.Size = New System.Drawing.Size(376, 61)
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
        'ColumnHeader21
        '
        Me.ColumnHeader21.Text = "Exam Start Date"
        Me.ColumnHeader21.Width = 101
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(442, 97)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(46, 20)
        Me.KryptonLabel5.TabIndex = 13
        Me.KryptonLabel5.Values.Text = "Issues:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Location = New System.Drawing.Point(254, 32)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(33, 13)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "Date:"
        '
        'dtpExamEndDate
        '
        Me.dtpExamEndDate.CalendarTodayDate = New Date(2011, 8, 17, 0, 0, 0, 0)
        Me.dtpExamEndDate.CustomFormat = "dd MMM yyyy"
        Me.dtpExamEndDate.Enabled = False
        Me.dtpExamEndDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpExamEndDate.Location = New System.Drawing.Point(630, 68)
        Me.dtpExamEndDate.Name = "dtpExamEndDate"
        Me.dtpExamEndDate.Size = New System.Drawing.Size(118, 21)
        Me.dtpExamEndDate.TabIndex = 12
        '
        'dtpShipRelDate
        '
        Me.dtpShipRelDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpShipRelDate.Enabled = False
        Me.dtpShipRelDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpShipRelDate.Location = New System.Drawing.Point(293, 33)
        Me.dtpShipRelDate.Name = "dtpShipRelDate"
        Me.dtpShipRelDate.Size = New System.Drawing.Size(134, 20)
        Me.dtpShipRelDate.TabIndex = 6
        '
        'dtpExamStartDate
        '
        Me.dtpExamStartDate.CalendarTodayDate = New Date(2011, 8, 17, 0, 0, 0, 0)
        Me.dtpExamStartDate.CustomFormat = "dd MMM yyyy"
        Me.dtpExamStartDate.Enabled = False
        Me.dtpExamStartDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpExamStartDate.Location = New System.Drawing.Point(630, 32)
        Me.dtpExamStartDate.Name = "dtpExamStartDate"
        Me.dtpExamStartDate.Size = New System.Drawing.Size(118, 21)
        Me.dtpExamStartDate.TabIndex = 11
        '
        'dtpTerminalRelDate
        '
        Me.dtpTerminalRelDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTerminalRelDate.Enabled = False
        Me.dtpTerminalRelDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTerminalRelDate.Location = New System.Drawing.Point(293, 71)
        Me.dtpTerminalRelDate.Name = "dtpTerminalRelDate"
        Me.dtpTerminalRelDate.Size = New System.Drawing.Size(134, 20)
        Me.dtpTerminalRelDate.TabIndex = 9
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Location = New System.Drawing.Point(242, 71)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(33, 13)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "Date:"
        '
        'tpRelease
        '
        Me.tpRelease.Controls.Add(Me.lblReleaseSaveResults)
        Me.tpRelease.Controls.Add(Me.lvRelease)
        Me.tpRelease.Controls.Add(Me.btnReleaseCancel)
        Me.tpRelease.Controls.Add(Me.pnlReleaseMain)
        Me.tpRelease.Controls.Add(Me.btnReleaseAdd)
        Me.tpRelease.Controls.Add(Me.StiButton6)
        Me.tpRelease.Location = New System.Drawing.Point(1, 21)
        Me.tpRelease.Name = "tpRelease"
        Me.tpRelease.Size = New System.Drawing.Size(879, 295)
        Me.tpRelease.TabIndex = 5
        Me.tpRelease.Text = "Delivery"
        '
        'lblReleaseSaveResults
        '
        Me.lblReleaseSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblReleaseSaveResults.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReleaseSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblReleaseSaveResults.Location = New System.Drawing.Point(428, 171)
        Me.lblReleaseSaveResults.Name = "lblReleaseSaveResults"
        Me.lblReleaseSaveResults.Size = New System.Drawing.Size(132, 41)
        Me.lblReleaseSaveResults.TabIndex = 94
        '
        'lvRelease
        '
        Me.lvRelease.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader17, Me.ColumnHeader18})
        Me.lvRelease.FullRowSelect = True
        Me.lvRelease.Location = New System.Drawing.Point(305, 40)
        Me.lvRelease.Name = "lvRelease"
        Me.lvRelease.Size = New System.Drawing.Size(258, 85)
        Me.lvRelease.TabIndex = 92
        Me.lvRelease.UseCompatibleStateImageBehavior = False
        Me.lvRelease.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "Date Released"
        Me.ColumnHeader17.Width = 140
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "Delivered"
        Me.ColumnHeader18.Width = 92
        '
        'btnReleaseCancel
        '
        Me.btnReleaseCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnReleaseCancel.Image = Nothing
        Me.btnReleaseCancel.Location = New System.Drawing.Point(209, 236)
        Me.btnReleaseCancel.Name = "btnReleaseCancel"
        Me.btnReleaseCancel.Size = New System.Drawing.Size(68, 29)
        Me.btnReleaseCancel.TabIndex = 91
        Me.btnReleaseCancel.Text = "&Cancel"
        Me.btnReleaseCancel.UseVisualStyleBackColor = True
        '
        'pnlReleaseMain
        '
        Me.pnlReleaseMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlReleaseMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlReleaseMain.Controls.Add(Me.dtpDateDelivered)
        Me.pnlReleaseMain.Controls.Add(Me.chkbxDelivered)
        Me.pnlReleaseMain.Controls.Add(Me.dtpDateReleased)
        Me.pnlReleaseMain.Controls.Add(Me.Label18)
        Me.pnlReleaseMain.Controls.Add(Me.Label19)
        Me.pnlReleaseMain.Enabled = False
        Me.pnlReleaseMain.Location = New System.Drawing.Point(3, 40)
        Me.pnlReleaseMain.Name = "pnlReleaseMain"
        Me.pnlReleaseMain.Size = New System.Drawing.Size(296, 168)
        Me.pnlReleaseMain.TabIndex = 93
        '
        'dtpDateDelivered
        '
        Me.dtpDateDelivered.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateDelivered.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateDelivered.Location = New System.Drawing.Point(122, 106)
        Me.dtpDateDelivered.Name = "dtpDateDelivered"
        Me.dtpDateDelivered.Size = New System.Drawing.Size(169, 20)
        Me.dtpDateDelivered.TabIndex = 3
        '
        'chkbxDelivered
        '
        Me.chkbxDelivered.AutoSize = True
        Me.chkbxDelivered.BackColor = System.Drawing.Color.Transparent
        Me.chkbxDelivered.Location = New System.Drawing.Point(122, 57)
        Me.chkbxDelivered.Name = "chkbxDelivered"
        Me.chkbxDelivered.Size = New System.Drawing.Size(71, 17)
        Me.chkbxDelivered.TabIndex = 2
        Me.chkbxDelivered.Text = "Delivered"
        Me.chkbxDelivered.UseVisualStyleBackColor = False
        '
        'dtpDateReleased
        '
        Me.dtpDateReleased.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateReleased.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateReleased.Location = New System.Drawing.Point(122, 10)
        Me.dtpDateReleased.Name = "dtpDateReleased"
        Me.dtpDateReleased.Size = New System.Drawing.Size(170, 20)
        Me.dtpDateReleased.TabIndex = 1
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Location = New System.Drawing.Point(35, 106)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(81, 13)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "Date Delivered:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(35, 14)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(81, 13)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "Date Released:"
        '
        'btnReleaseAdd
        '
        Me.btnReleaseAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnReleaseAdd.Image = Nothing
        Me.btnReleaseAdd.Location = New System.Drawing.Point(42, 236)
        Me.btnReleaseAdd.Name = "btnReleaseAdd"
        Me.btnReleaseAdd.Size = New System.Drawing.Size(68, 29)
        Me.btnReleaseAdd.TabIndex = 89
        Me.btnReleaseAdd.Text = "&Add"
        Me.btnReleaseAdd.UseVisualStyleBackColor = True
        '
        'StiButton6
        '
        Me.StiButton6.BackColor = System.Drawing.Color.Transparent
        Me.StiButton6.Enabled = False
        Me.StiButton6.Image = Nothing
        Me.StiButton6.Location = New System.Drawing.Point(126, 236)
        Me.StiButton6.Name = "StiButton6"
        Me.StiButton6.Size = New System.Drawing.Size(68, 29)
        Me.StiButton6.TabIndex = 90
        Me.StiButton6.Text = "&Delete"
        Me.StiButton6.UseVisualStyleBackColor = True
        Me.StiButton6.Visible = False
        '
        'Worker
        '
        Me.Worker.Interval = 2500
        '
        'HouseTracking
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(893, 573)
        Me.Controls.Add(Me.pnlEntities)
        Me.Controls.Add(Me.UiTab1)
        Me.Controls.Add(Me.krpHdrCargoTracking)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "HouseTracking"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Shipment Tracking"
        Me.pnlEntities.ResumeLayout(False)
        Me.pnlEntities.PerformLayout()
        Me.tpIDF.ResumeLayout(False)
        Me.pnlCategory.ResumeLayout(False)
        Me.pnlCategory.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTab1.ResumeLayout(False)
        Me.tpFCVR.ResumeLayout(False)
        Me.tpFCVR.PerformLayout()
        Me.pnlFCVRMain.ResumeLayout(False)
        Me.pnlFCVRMain.PerformLayout()
        Me.tpBOE.ResumeLayout(False)
        Me.tpBOE.PerformLayout()
        Me.pnlBOEMain.ResumeLayout(False)
        Me.pnlBOEMain.PerformLayout()
        Me.tpCompliance.ResumeLayout(False)
        Me.tpCompliance.PerformLayout()
        Me.pnlComplianceMain.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.tpReleaseExam.ResumeLayout(False)
        Me.pnlRelMain.ResumeLayout(False)
        Me.pnlRelMain.PerformLayout()
        Me.pnlTerminalEmployee.ResumeLayout(False)
        Me.pnlTerminalEmployee.PerformLayout()
        Me.tpRelease.ResumeLayout(False)
        Me.pnlReleaseMain.ResumeLayout(False)
        Me.pnlReleaseMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
