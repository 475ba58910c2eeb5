<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIMarketing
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
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblClientname = New System.Windows.Forms.Label()
        Me.lvHistory = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn2 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn12 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn13 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn11 = New BrightIdeasSoftware.OLVColumn()
        Me.lvContactPersons = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn8 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn9 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn10 = New BrightIdeasSoftware.OLVColumn()
        Me.lvCampaigns = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn3 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn1 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn5 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn6 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn7 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn4 = New BrightIdeasSoftware.OLVColumn()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.cboContactMode = New Stimulsoft.Controls.StiComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboContactPerson = New Stimulsoft.Controls.StiComboBox()
        Me.btnNewClient = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.dtpNextFollowupDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpLastFollowUpDate = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboStatus = New Stimulsoft.Controls.StiComboBox()
        Me.dtpContactDate = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboClient = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtProgressStatus = New System.Windows.Forms.TextBox()
        Me.txtContactModeDetails = New System.Windows.Forms.TextBox()
        Me.cboBusinessType = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnExit = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnDelete = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnAdd = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.KryptonPanel3 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.chkbxPeriod = New System.Windows.Forms.CheckBox()
        Me.cboSearchByStatus = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblNoOfCampaigns = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlControls = New System.Windows.Forms.Panel()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.lvHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvContactPersons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvCampaigns, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain.SuspendLayout()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel3.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        Me.pnlControls.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.Label2)
        Me.KryptonPanel1.Controls.Add(Me.lblClientname)
        Me.KryptonPanel1.Controls.Add(Me.lvHistory)
        Me.KryptonPanel1.Controls.Add(Me.lvContactPersons)
        Me.KryptonPanel1.Location = New System.Drawing.Point(566, 312)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(433, 257)
        Me.KryptonPanel1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 91)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 21)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "HISTORY"
        '
        'lblClientname
        '
        Me.lblClientname.AutoSize = True
        Me.lblClientname.BackColor = System.Drawing.Color.Transparent
        Me.lblClientname.Font = New System.Drawing.Font("Segoe UI Semibold", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClientname.Location = New System.Drawing.Point(8, 5)
        Me.lblClientname.Name = "lblClientname"
        Me.lblClientname.Size = New System.Drawing.Size(14, 21)
        Me.lblClientname.TabIndex = 2
        Me.lblClientname.Text = "."
        '
        'lvHistory
        '
        Me.lvHistory.AllColumns.Add(Me.OlvColumn2)
        Me.lvHistory.AllColumns.Add(Me.OlvColumn12)
        Me.lvHistory.AllColumns.Add(Me.OlvColumn13)
        Me.lvHistory.AllColumns.Add(Me.OlvColumn11)
        Me.lvHistory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvHistory.CellEditUseWholeCell = False
        Me.lvHistory.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn2, Me.OlvColumn12, Me.OlvColumn13, Me.OlvColumn11})
        Me.lvHistory.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvHistory.FullRowSelect = True
        Me.lvHistory.GridLines = True
        Me.lvHistory.HideSelection = False
        Me.lvHistory.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvHistory.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvHistory.Location = New System.Drawing.Point(3, 115)
        Me.lvHistory.MultiSelect = False
        Me.lvHistory.Name = "lvHistory"
        Me.lvHistory.ShowGroups = False
        Me.lvHistory.ShowItemCountOnGroups = True
        Me.lvHistory.Size = New System.Drawing.Size(424, 139)
        Me.lvHistory.SpaceBetweenGroups = 2
        Me.lvHistory.TabIndex = 1
        Me.lvHistory.UseCellFormatEvents = True
        Me.lvHistory.UseCompatibleStateImageBehavior = False
        Me.lvHistory.View = System.Windows.Forms.View.Details
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "CampaignStatus"
        Me.OlvColumn2.IsVisible = False
        Me.OlvColumn2.Text = "Status"
        Me.OlvColumn2.Width = 133
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "LastFollowUpDate"
        Me.OlvColumn12.AspectToStringFormat = "{0:D}"
        Me.OlvColumn12.Text = "Last FollowUp Date"
        Me.OlvColumn12.Width = 130
        '
        'OlvColumn13
        '
        Me.OlvColumn13.AspectName = "CampaignStatusDetails"
        Me.OlvColumn13.Text = "Status Details"
        Me.OlvColumn13.Width = 350
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "ContactPerson.contactname"
        Me.OlvColumn11.Text = "Contact Name"
        Me.OlvColumn11.Width = 120
        '
        'lvContactPersons
        '
        Me.lvContactPersons.AllColumns.Add(Me.OlvColumn8)
        Me.lvContactPersons.AllColumns.Add(Me.OlvColumn9)
        Me.lvContactPersons.AllColumns.Add(Me.OlvColumn10)
        Me.lvContactPersons.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvContactPersons.CellEditUseWholeCell = False
        Me.lvContactPersons.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn8, Me.OlvColumn9, Me.OlvColumn10})
        Me.lvContactPersons.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvContactPersons.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvContactPersons.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvContactPersons.Location = New System.Drawing.Point(3, 31)
        Me.lvContactPersons.Name = "lvContactPersons"
        Me.lvContactPersons.ShowGroups = False
        Me.lvContactPersons.Size = New System.Drawing.Size(427, 57)
        Me.lvContactPersons.TabIndex = 0
        Me.lvContactPersons.UseCompatibleStateImageBehavior = False
        Me.lvContactPersons.View = System.Windows.Forms.View.Details
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "contactname"
        Me.OlvColumn8.Text = "Name"
        Me.OlvColumn8.Width = 120
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "contactposition"
        Me.OlvColumn9.Text = "Position"
        Me.OlvColumn9.Width = 120
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "contactNumber"
        Me.OlvColumn10.Text = "Phone #"
        Me.OlvColumn10.Width = 150
        '
        'lvCampaigns
        '
        Me.lvCampaigns.AllColumns.Add(Me.OlvColumn3)
        Me.lvCampaigns.AllColumns.Add(Me.OlvColumn1)
        Me.lvCampaigns.AllColumns.Add(Me.OlvColumn5)
        Me.lvCampaigns.AllColumns.Add(Me.OlvColumn6)
        Me.lvCampaigns.AllColumns.Add(Me.OlvColumn7)
        Me.lvCampaigns.AllColumns.Add(Me.OlvColumn4)
        Me.lvCampaigns.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvCampaigns.CellEditUseWholeCell = False
        Me.lvCampaigns.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn3, Me.OlvColumn1, Me.OlvColumn5, Me.OlvColumn6, Me.OlvColumn7, Me.OlvColumn4})
        Me.lvCampaigns.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvCampaigns.FullRowSelect = True
        Me.lvCampaigns.GridLines = True
        Me.lvCampaigns.HideSelection = False
        Me.lvCampaigns.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvCampaigns.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvCampaigns.Location = New System.Drawing.Point(12, 55)
        Me.lvCampaigns.MultiSelect = False
        Me.lvCampaigns.Name = "lvCampaigns"
        Me.lvCampaigns.ShowItemCountOnGroups = True
        Me.lvCampaigns.Size = New System.Drawing.Size(987, 217)
        Me.lvCampaigns.SpaceBetweenGroups = 2
        Me.lvCampaigns.TabIndex = 0
        Me.lvCampaigns.UseCompatibleStateImageBehavior = False
        Me.lvCampaigns.View = System.Windows.Forms.View.Details
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "CampaignStatus"
        Me.OlvColumn3.IsVisible = False
        Me.OlvColumn3.Text = "Status"
        Me.OlvColumn3.Width = 1
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "client.name"
        Me.OlvColumn1.Text = "Client"
        Me.OlvColumn1.Width = 230
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "user.Employee.CompleteName"
        Me.OlvColumn5.Text = "Employee"
        Me.OlvColumn5.Width = 160
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "LastFollowUpDate"
        Me.OlvColumn6.AspectToStringFormat = "{0:D}"
        Me.OlvColumn6.Text = "Last FollowUp Date"
        Me.OlvColumn6.Width = 130
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "CampaignStatusDetails"
        Me.OlvColumn7.Text = "Status Details"
        Me.OlvColumn7.Width = 400
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "ContactPerson.contactname"
        Me.OlvColumn4.Text = "Contact Name"
        Me.OlvColumn4.Width = 120
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.cboContactMode)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.cboContactPerson)
        Me.pnlMain.Controls.Add(Me.btnNewClient)
        Me.pnlMain.Controls.Add(Me.dtpNextFollowupDate)
        Me.pnlMain.Controls.Add(Me.dtpLastFollowUpDate)
        Me.pnlMain.Controls.Add(Me.KryptonLabel13)
        Me.pnlMain.Controls.Add(Me.KryptonLabel8)
        Me.pnlMain.Controls.Add(Me.cboStatus)
        Me.pnlMain.Controls.Add(Me.dtpContactDate)
        Me.pnlMain.Controls.Add(Me.KryptonLabel6)
        Me.pnlMain.Controls.Add(Me.KryptonLabel5)
        Me.pnlMain.Controls.Add(Me.KryptonLabel4)
        Me.pnlMain.Controls.Add(Me.KryptonLabel1)
        Me.pnlMain.Controls.Add(Me.cboClient)
        Me.pnlMain.Controls.Add(Me.KryptonLabel3)
        Me.pnlMain.Controls.Add(Me.KryptonLabel2)
        Me.pnlMain.Controls.Add(Me.txtProgressStatus)
        Me.pnlMain.Controls.Add(Me.txtContactModeDetails)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(12, 311)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(551, 197)
        Me.pnlMain.TabIndex = 1
        '
        'cboContactMode
        '
        Me.cboContactMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboContactMode.FormattingEnabled = True
        Me.cboContactMode.Items.AddRange(New Object() {"", "VISIT TO CLIENT PREMISES", "PHONE CALL", "EMAIL", "SOCIAL MEDIA", "REFERAL", "WEBSITE", "ADVERT", "OTHER"})
        Me.cboContactMode.Location = New System.Drawing.Point(89, 116)
        Me.cboContactMode.Name = "cboContactMode"
        Me.cboContactMode.Size = New System.Drawing.Size(183, 21)
        Me.cboContactMode.TabIndex = 17
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(11, 91)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(83, 13)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "Contact Person:"
        '
        'cboContactPerson
        '
        Me.cboContactPerson.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboContactPerson.FormattingEnabled = True
        Me.cboContactPerson.Location = New System.Drawing.Point(100, 87)
        Me.cboContactPerson.Name = "cboContactPerson"
        Me.cboContactPerson.Size = New System.Drawing.Size(171, 21)
        Me.cboContactPerson.Sorted = True
        Me.cboContactPerson.TabIndex = 46
        '
        'btnNewClient
        '
        Me.btnNewClient.Location = New System.Drawing.Point(123, 36)
        Me.btnNewClient.Name = "btnNewClient"
        Me.btnNewClient.Size = New System.Drawing.Size(148, 25)
        Me.btnNewClient.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewClient.TabIndex = 20
        Me.btnNewClient.Values.Text = "New Client Details"
        '
        'dtpNextFollowupDate
        '
        Me.dtpNextFollowupDate.CustomFormat = "ddd,dd MMM yyyy"
        Me.dtpNextFollowupDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpNextFollowupDate.Location = New System.Drawing.Point(422, 28)
        Me.dtpNextFollowupDate.Name = "dtpNextFollowupDate"
        Me.dtpNextFollowupDate.Size = New System.Drawing.Size(127, 20)
        Me.dtpNextFollowupDate.TabIndex = 19
        '
        'dtpLastFollowUpDate
        '
        Me.dtpLastFollowUpDate.CustomFormat = "dd MMM yyyy"
        Me.dtpLastFollowUpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpLastFollowUpDate.Location = New System.Drawing.Point(285, 28)
        Me.dtpLastFollowUpDate.Name = "dtpLastFollowUpDate"
        Me.dtpLastFollowUpDate.Size = New System.Drawing.Size(104, 20)
        Me.dtpLastFollowUpDate.TabIndex = 19
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Location = New System.Drawing.Point(422, 6)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(121, 20)
        Me.KryptonLabel13.TabIndex = 18
        Me.KryptonLabel13.Values.Text = "Next Followup Date:"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(285, 6)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(117, 20)
        Me.KryptonLabel8.TabIndex = 18
        Me.KryptonLabel8.Values.Text = "Last Followup Date:"
        '
        'cboStatus
        '
        Me.cboStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStatus.FormattingEnabled = True
        Me.cboStatus.Items.AddRange(New Object() {"", "NEW LEAD", "COLD", "WARM", "HOT", "CLOSED", "UNSUCCESSFUL"})
        Me.cboStatus.Location = New System.Drawing.Point(297, 80)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Size = New System.Drawing.Size(249, 21)
        Me.cboStatus.TabIndex = 17
        '
        'dtpContactDate
        '
        Me.dtpContactDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpContactDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpContactDate.Location = New System.Drawing.Point(118, 10)
        Me.dtpContactDate.Name = "dtpContactDate"
        Me.dtpContactDate.Size = New System.Drawing.Size(161, 20)
        Me.dtpContactDate.TabIndex = 15
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(9, 9)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(111, 20)
        Me.KryptonLabel6.TabIndex = 9
        Me.KryptonLabel6.Values.Text = "First Contact Date:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(9, 141)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(131, 20)
        Me.KryptonLabel5.TabIndex = 10
        Me.KryptonLabel5.Values.Text = "Contact Mode Details:"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(297, 111)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(96, 20)
        Me.KryptonLabel4.TabIndex = 11
        Me.KryptonLabel4.Values.Text = "Progress Notes:"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(315, 56)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(105, 20)
        Me.KryptonLabel1.TabIndex = 12
        Me.KryptonLabel1.Values.Text = "Campaign Status:"
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(9, 63)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(263, 21)
        Me.cboClient.TabIndex = 7
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(3, 117)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(91, 20)
        Me.KryptonLabel3.TabIndex = 12
        Me.KryptonLabel3.Values.Text = "Contact Mode:"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(9, 41)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(44, 20)
        Me.KryptonLabel2.TabIndex = 13
        Me.KryptonLabel2.Values.Text = "Client:"
        '
        'txtProgressStatus
        '
        Me.txtProgressStatus.Location = New System.Drawing.Point(297, 131)
        Me.txtProgressStatus.MaxLength = 300
        Me.txtProgressStatus.Multiline = True
        Me.txtProgressStatus.Name = "txtProgressStatus"
        Me.txtProgressStatus.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtProgressStatus.Size = New System.Drawing.Size(232, 64)
        Me.txtProgressStatus.TabIndex = 16
        '
        'txtContactModeDetails
        '
        Me.txtContactModeDetails.Location = New System.Drawing.Point(9, 161)
        Me.txtContactModeDetails.MaxLength = 150
        Me.txtContactModeDetails.Multiline = True
        Me.txtContactModeDetails.Name = "txtContactModeDetails"
        Me.txtContactModeDetails.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtContactModeDetails.Size = New System.Drawing.Size(262, 32)
        Me.txtContactModeDetails.TabIndex = 14
        '
        'cboBusinessType
        '
        Me.cboBusinessType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBusinessType.FormattingEnabled = True
        Me.cboBusinessType.Items.AddRange(New Object() {"NEW LEAD", "PIPELINE", "CLIENT"})
        Me.cboBusinessType.Location = New System.Drawing.Point(574, 537)
        Me.cboBusinessType.Name = "cboBusinessType"
        Me.cboBusinessType.Size = New System.Drawing.Size(231, 21)
        Me.cboBusinessType.TabIndex = 17
        Me.cboBusinessType.Visible = False
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(564, 511)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(89, 20)
        Me.KryptonLabel7.TabIndex = 12
        Me.KryptonLabel7.Values.Text = "Business Type:"
        Me.KryptonLabel7.Visible = False
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnExit.Location = New System.Drawing.Point(307, 7)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(101, 45)
        Me.btnExit.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.TabIndex = 9
        Me.btnExit.Values.Text = "E&xit"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Enabled = False
        Me.btnDelete.Location = New System.Drawing.Point(165, 7)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(135, 45)
        Me.btnDelete.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.TabIndex = 8
        Me.btnDelete.Values.Text = "&Delete Campaign"
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Location = New System.Drawing.Point(7, 7)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(152, 45)
        Me.btnAdd.StateCommon.Content.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.TabIndex = 7
        Me.btnAdd.Values.Text = "&Add New Campaign"
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'lblSaveResults
        '
        Me.lblSaveResults.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(443, 516)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(104, 45)
        Me.lblSaveResults.TabIndex = 10
        '
        'KryptonPanel3
        '
        Me.KryptonPanel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel3.Controls.Add(Me.chkbxPeriod)
        Me.KryptonPanel3.Controls.Add(Me.cboSearchByStatus)
        Me.KryptonPanel3.Controls.Add(Me.KryptonLabel9)
        Me.KryptonPanel3.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel3.Controls.Add(Me.dtpTo)
        Me.KryptonPanel3.Controls.Add(Me.Label3)
        Me.KryptonPanel3.Controls.Add(Me.dtpFrom)
        Me.KryptonPanel3.Controls.Add(Me.cboDate)
        Me.KryptonPanel3.Controls.Add(Me.Label5)
        Me.KryptonPanel3.Controls.Add(Me.Label6)
        Me.KryptonPanel3.Location = New System.Drawing.Point(12, 1)
        Me.KryptonPanel3.Name = "KryptonPanel3"
        Me.KryptonPanel3.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel3.PanelBackStyle = CType(49, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel3.Size = New System.Drawing.Size(987, 48)
        Me.KryptonPanel3.TabIndex = 11
        '
        'chkbxPeriod
        '
        Me.chkbxPeriod.AutoSize = True
        Me.chkbxPeriod.BackColor = System.Drawing.Color.Transparent
        Me.chkbxPeriod.Location = New System.Drawing.Point(670, 26)
        Me.chkbxPeriod.Name = "chkbxPeriod"
        Me.chkbxPeriod.Size = New System.Drawing.Size(93, 17)
        Me.chkbxPeriod.TabIndex = 20
        Me.chkbxPeriod.Text = "Search Period"
        Me.chkbxPeriod.UseVisualStyleBackColor = False
        '
        'cboSearchByStatus
        '
        Me.cboSearchByStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSearchByStatus.FormattingEnabled = True
        Me.cboSearchByStatus.Items.AddRange(New Object() {"NEW LEAD", "COLD", "WARM", "HOT", "CLOSED", "UNSUCCESSFUL"})
        Me.cboSearchByStatus.Location = New System.Drawing.Point(499, 24)
        Me.cboSearchByStatus.Name = "cboSearchByStatus"
        Me.cboSearchByStatus.Size = New System.Drawing.Size(165, 21)
        Me.cboSearchByStatus.TabIndex = 19
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(499, 3)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(142, 20)
        Me.KryptonLabel9.TabIndex = 18
        Me.KryptonLabel9.Values.Text = "Search Campaign Status"
        '
        'btnRefresh
        '
        Me.btnRefresh.ForeColor = System.Drawing.Color.DarkGreen
        Me.btnRefresh.Location = New System.Drawing.Point(820, 3)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(123, 43)
        Me.btnRefresh.TabIndex = 3
        Me.btnRefresh.Text = "OPEN CAMPAIGNS"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(346, 26)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(129, 20)
        Me.dtpTo.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(316, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 15)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "To:"
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(346, 3)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(130, 20)
        Me.dtpFrom.TabIndex = 1
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(124, 3)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(171, 21)
        Me.cboDate.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(301, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 15)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "From:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(7, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(111, 15)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Last Contact Date:"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel12)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel11)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel10)
        Me.KryptonPanel2.Controls.Add(Me.Panel3)
        Me.KryptonPanel2.Controls.Add(Me.Panel2)
        Me.KryptonPanel2.Controls.Add(Me.Panel1)
        Me.KryptonPanel2.Controls.Add(Me.lblNoOfCampaigns)
        Me.KryptonPanel2.Location = New System.Drawing.Point(12, 276)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(976, 30)
        Me.KryptonPanel2.TabIndex = 12
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Location = New System.Drawing.Point(897, 5)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(42, 20)
        Me.KryptonLabel12.TabIndex = 2
        Me.KryptonLabel12.Values.Text = "COLD"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Location = New System.Drawing.Point(784, 5)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(49, 20)
        Me.KryptonLabel11.TabIndex = 2
        Me.KryptonLabel11.Values.Text = "WARM"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(686, 5)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(35, 20)
        Me.KryptonLabel10.TabIndex = 2
        Me.KryptonLabel10.Values.Text = "HOT"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.DarkBlue
        Me.Panel3.Location = New System.Drawing.Point(865, 6)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(26, 19)
        Me.Panel3.TabIndex = 1
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Orange
        Me.Panel2.Location = New System.Drawing.Point(752, 6)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(26, 19)
        Me.Panel2.TabIndex = 1
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Red
        Me.Panel1.Location = New System.Drawing.Point(654, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(26, 19)
        Me.Panel1.TabIndex = 1
        '
        'lblNoOfCampaigns
        '
        Me.lblNoOfCampaigns.Location = New System.Drawing.Point(10, 5)
        Me.lblNoOfCampaigns.Name = "lblNoOfCampaigns"
        Me.lblNoOfCampaigns.Size = New System.Drawing.Size(17, 20)
        Me.lblNoOfCampaigns.TabIndex = 0
        Me.lblNoOfCampaigns.Values.Text = "0"
        '
        'pnlControls
        '
        Me.pnlControls.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlControls.Controls.Add(Me.btnAdd)
        Me.pnlControls.Controls.Add(Me.btnDelete)
        Me.pnlControls.Controls.Add(Me.btnExit)
        Me.pnlControls.Location = New System.Drawing.Point(12, 510)
        Me.pnlControls.Name = "pnlControls"
        Me.pnlControls.Size = New System.Drawing.Size(425, 55)
        Me.pnlControls.TabIndex = 21
        '
        'UIMarketing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1001, 570)
        Me.Controls.Add(Me.pnlControls)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Controls.Add(Me.KryptonPanel3)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.cboBusinessType)
        Me.Controls.Add(Me.lvCampaigns)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.KryptonLabel7)
        Me.Name = "UIMarketing"
        Me.Text = "Marketing Campaigns"
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.lvHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvContactPersons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvCampaigns, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.KryptonPanel3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel3.ResumeLayout(False)
        Me.KryptonPanel3.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        Me.pnlControls.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lvCampaigns As BrightIdeasSoftware.ObjectListView
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents cboContactMode As Stimulsoft.Controls.StiComboBox
    Friend WithEvents dtpContactDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboClient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtProgressStatus As System.Windows.Forms.TextBox
    Friend WithEvents txtContactModeDetails As System.Windows.Forms.TextBox
    Friend WithEvents cboBusinessType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboStatus As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpLastFollowUpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lvContactPersons As BrightIdeasSoftware.ObjectListView
    Friend WithEvents btnExit As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnDelete As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnAdd As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn6 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents KryptonPanel3 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnNewClient As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents OlvColumn8 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn9 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn10 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents cboSearchByStatus As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblNoOfCampaigns As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel12 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lvHistory As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn12 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn13 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents pnlControls As System.Windows.Forms.Panel
    Friend WithEvents lblClientname As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpNextFollowupDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonLabel13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboContactPerson As Stimulsoft.Controls.StiComboBox
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn11 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents chkbxPeriod As System.Windows.Forms.CheckBox
End Class
