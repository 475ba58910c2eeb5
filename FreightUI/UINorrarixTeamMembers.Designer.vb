<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UINorrarixTeamMembers
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UINorrarixTeamMembers))
        Me.btnExit = New Stimulsoft.Controls.StiButton()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.Parties = New System.Windows.Forms.GroupBox()
        Me.lblroledescription = New System.Windows.Forms.Label()
        Me.pnlClient = New System.Windows.Forms.Panel()
        Me.btnAddContactPerson = New System.Windows.Forms.Button()
        Me.cboContactPerson = New Stimulsoft.Controls.StiComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.rbOtherContacts = New System.Windows.Forms.RadioButton()
        Me.rbCompany = New System.Windows.Forms.RadioButton()
        Me.btnAddNotifyParty = New System.Windows.Forms.Button()
        Me.btnAddConsignee = New System.Windows.Forms.Button()
        Me.cboEmployee = New Stimulsoft.Controls.StiComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboRole = New Stimulsoft.Controls.StiComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tmrSearcher = New System.Windows.Forms.Timer(Me.components)
        Me.lblId = New System.Windows.Forms.Label()
        Me.Worker = New System.Windows.Forms.Timer(Me.components)
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.btnDelete = New Stimulsoft.Controls.StiButton()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblprojectId = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblJobNumber = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.pnlEntities = New System.Windows.Forms.Panel()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddPackagesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tsNoOfHouses = New System.Windows.Forms.ToolStripStatusLabel()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblClient = New System.Windows.Forms.Label()
        Me.lblProjectTitle = New System.Windows.Forms.Label()
        Me.pnlControls = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.KryptonButton1 = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.pnlNewBL = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnCancel = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.krbtnSelectProject = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lblNotFound = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnBLOK = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtNorrarixNo = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.pnlMain.SuspendLayout()
        Me.Parties.SuspendLayout()
        Me.pnlClient.SuspendLayout()
        Me.pnlEntities.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.pnlControls, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlControls.SuspendLayout()
        CType(Me.pnlNewBL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNewBL.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.Image = Nothing
        Me.btnExit.Location = New System.Drawing.Point(186, 3)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(54, 29)
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.Parties)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlMain.Location = New System.Drawing.Point(375, 37)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(477, 213)
        Me.pnlMain.TabIndex = 1
        '
        'Parties
        '
        Me.Parties.Controls.Add(Me.lblroledescription)
        Me.Parties.Controls.Add(Me.pnlClient)
        Me.Parties.Controls.Add(Me.rbOtherContacts)
        Me.Parties.Controls.Add(Me.rbCompany)
        Me.Parties.Controls.Add(Me.btnAddNotifyParty)
        Me.Parties.Controls.Add(Me.btnAddConsignee)
        Me.Parties.Controls.Add(Me.cboEmployee)
        Me.Parties.Controls.Add(Me.Label4)
        Me.Parties.Controls.Add(Me.Label5)
        Me.Parties.Controls.Add(Me.cboRole)
        Me.Parties.Location = New System.Drawing.Point(4, 25)
        Me.Parties.Name = "Parties"
        Me.Parties.Size = New System.Drawing.Size(463, 160)
        Me.Parties.TabIndex = 4
        Me.Parties.TabStop = False
        Me.Parties.Text = "Member"
        '
        'lblroledescription
        '
        Me.lblroledescription.AutoSize = True
        Me.lblroledescription.Location = New System.Drawing.Point(93, 139)
        Me.lblroledescription.Name = "lblroledescription"
        Me.lblroledescription.Size = New System.Drawing.Size(10, 14)
        Me.lblroledescription.TabIndex = 66
        Me.lblroledescription.Text = "."
        '
        'pnlClient
        '
        Me.pnlClient.Controls.Add(Me.btnAddContactPerson)
        Me.pnlClient.Controls.Add(Me.cboContactPerson)
        Me.pnlClient.Controls.Add(Me.Label2)
        Me.pnlClient.Location = New System.Drawing.Point(4, 71)
        Me.pnlClient.Name = "pnlClient"
        Me.pnlClient.Size = New System.Drawing.Size(440, 34)
        Me.pnlClient.TabIndex = 72
        Me.pnlClient.Visible = False
        '
        'btnAddContactPerson
        '
        Me.btnAddContactPerson.Location = New System.Drawing.Point(408, 4)
        Me.btnAddContactPerson.Name = "btnAddContactPerson"
        Me.btnAddContactPerson.Size = New System.Drawing.Size(22, 23)
        Me.btnAddContactPerson.TabIndex = 71
        Me.btnAddContactPerson.Text = "+"
        Me.btnAddContactPerson.UseVisualStyleBackColor = True
        '
        'cboContactPerson
        '
        Me.cboContactPerson.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboContactPerson.FormattingEnabled = True
        Me.cboContactPerson.Location = New System.Drawing.Point(92, 4)
        Me.cboContactPerson.Name = "cboContactPerson"
        Me.cboContactPerson.Size = New System.Drawing.Size(308, 21)
        Me.cboContactPerson.Sorted = True
        Me.cboContactPerson.TabIndex = 69
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(3, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 14)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "Contact Person:"
        '
        'rbOtherContacts
        '
        Me.rbOtherContacts.AutoSize = True
        Me.rbOtherContacts.Location = New System.Drawing.Point(331, 13)
        Me.rbOtherContacts.Name = "rbOtherContacts"
        Me.rbOtherContacts.Size = New System.Drawing.Size(89, 18)
        Me.rbOtherContacts.TabIndex = 68
        Me.rbOtherContacts.Text = "Other Agents"
        Me.rbOtherContacts.UseVisualStyleBackColor = True
        '
        'rbCompany
        '
        Me.rbCompany.AutoSize = True
        Me.rbCompany.Checked = True
        Me.rbCompany.Location = New System.Drawing.Point(170, 15)
        Me.rbCompany.Name = "rbCompany"
        Me.rbCompany.Size = New System.Drawing.Size(125, 18)
        Me.rbCompany.TabIndex = 67
        Me.rbCompany.TabStop = True
        Me.rbCompany.Text = "Company Employees"
        Me.rbCompany.UseVisualStyleBackColor = True
        '
        'btnAddNotifyParty
        '
        Me.btnAddNotifyParty.Location = New System.Drawing.Point(435, 111)
        Me.btnAddNotifyParty.Name = "btnAddNotifyParty"
        Me.btnAddNotifyParty.Size = New System.Drawing.Size(22, 23)
        Me.btnAddNotifyParty.TabIndex = 65
        Me.btnAddNotifyParty.Text = "+"
        Me.btnAddNotifyParty.UseVisualStyleBackColor = True
        '
        'btnAddConsignee
        '
        Me.btnAddConsignee.Location = New System.Drawing.Point(435, 42)
        Me.btnAddConsignee.Name = "btnAddConsignee"
        Me.btnAddConsignee.Size = New System.Drawing.Size(22, 23)
        Me.btnAddConsignee.TabIndex = 65
        Me.btnAddConsignee.Text = "+"
        Me.btnAddConsignee.UseVisualStyleBackColor = True
        '
        'cboEmployee
        '
        Me.cboEmployee.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboEmployee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEmployee.FormattingEnabled = True
        Me.cboEmployee.Location = New System.Drawing.Point(91, 43)
        Me.cboEmployee.Name = "cboEmployee"
        Me.cboEmployee.Size = New System.Drawing.Size(338, 21)
        Me.cboEmployee.Sorted = True
        Me.cboEmployee.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(4, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 14)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "Select member:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(18, 109)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(68, 14)
        Me.Label5.TabIndex = 45
        Me.Label5.Text = "Assign Role:"
        '
        'cboRole
        '
        Me.cboRole.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboRole.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRole.FormattingEnabled = True
        Me.cboRole.Location = New System.Drawing.Point(92, 113)
        Me.cboRole.Name = "cboRole"
        Me.cboRole.Size = New System.Drawing.Size(337, 21)
        Me.cboRole.Sorted = True
        Me.cboRole.TabIndex = 1
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(4, 31)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(84, 14)
        Me.Label23.TabIndex = 49
        Me.Label23.Text = "Job Description:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(7, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 14)
        Me.Label3.TabIndex = 59
        Me.Label3.Text = "Client:"
        '
        'tmrSearcher
        '
        Me.tmrSearcher.Interval = 2000
        '
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.Location = New System.Drawing.Point(375, 253)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(14, 15)
        Me.lblId.TabIndex = 68
        Me.lblId.Text = "0"
        Me.lblId.Visible = False
        '
        'Worker
        '
        Me.Worker.Interval = 3500
        '
        'lblSaveResults
        '
        Me.lblSaveResults.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(6, 414)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(266, 22)
        Me.lblSaveResults.TabIndex = 67
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Enabled = False
        Me.btnDelete.Image = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(101, 3)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(63, 29)
        Me.btnDelete.TabIndex = 1
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Image = Nothing
        Me.btnAdd.Location = New System.Drawing.Point(10, 3)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(67, 29)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(7, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 16)
        Me.Label1.TabIndex = 57
        Me.Label1.Text = "Bill Of Lading:"
        '
        'lblprojectId
        '
        Me.lblprojectId.AutoSize = True
        Me.lblprojectId.Location = New System.Drawing.Point(544, 524)
        Me.lblprojectId.Name = "lblprojectId"
        Me.lblprojectId.Size = New System.Drawing.Size(14, 15)
        Me.lblprojectId.TabIndex = 70
        Me.lblprojectId.Text = "0"
        Me.lblprojectId.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(462, 524)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 15)
        Me.Label6.TabIndex = 71
        Me.Label6.Text = "OMasreId"
        Me.Label6.Visible = False
        '
        'lblJobNumber
        '
        Me.lblJobNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblJobNumber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJobNumber.ForeColor = System.Drawing.Color.Blue
        Me.lblJobNumber.Location = New System.Drawing.Point(112, 7)
        Me.lblJobNumber.Name = "lblJobNumber"
        Me.lblJobNumber.Size = New System.Drawing.Size(179, 16)
        Me.lblJobNumber.TabIndex = 57
        Me.lblJobNumber.Text = "."
        '
        'lblMessage
        '
        Me.lblMessage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(6, 443)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(266, 22)
        Me.lblMessage.TabIndex = 72
        '
        'pnlEntities
        '
        Me.pnlEntities.BackColor = System.Drawing.Color.White
        Me.pnlEntities.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlEntities.Controls.Add(Me.lvResults)
        Me.pnlEntities.Location = New System.Drawing.Point(5, 92)
        Me.pnlEntities.Name = "pnlEntities"
        Me.pnlEntities.Size = New System.Drawing.Size(364, 160)
        Me.pnlEntities.TabIndex = 0
        '
        'lvResults
        '
        Me.lvResults.BackColor = System.Drawing.Color.White
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lvResults.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvResults.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(3, 6)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(353, 148)
        Me.lvResults.TabIndex = 1
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Team Member"
        Me.ColumnHeader1.Width = 167
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Role"
        Me.ColumnHeader2.Width = 174
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddPackagesToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(121, 26)
        '
        'AddPackagesToolStripMenuItem
        '
        Me.AddPackagesToolStripMenuItem.Name = "AddPackagesToolStripMenuItem"
        Me.AddPackagesToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.AddPackagesToolStripMenuItem.Text = "Add Task"
        '
        'lblResults
        '
        Me.lblResults.BackColor = System.Drawing.Color.Transparent
        Me.lblResults.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblResults.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResults.ForeColor = System.Drawing.Color.Red
        Me.lblResults.Location = New System.Drawing.Point(375, 306)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(477, 38)
        Me.lblResults.TabIndex = 11
        Me.lblResults.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Add.ico")
        Me.ImageList1.Images.SetKeyName(1, "Error.ico")
        Me.ImageList1.Images.SetKeyName(2, "Yes.ico")
        Me.ImageList1.Images.SetKeyName(3, "Interdit.ico")
        Me.ImageList1.Images.SetKeyName(4, "floppy.ico")
        Me.ImageList1.Images.SetKeyName(5, "save116.ico")
        Me.ImageList1.Images.SetKeyName(6, "files_edit.ico")
        Me.ImageList1.Images.SetKeyName(7, "home.ico")
        Me.ImageList1.Images.SetKeyName(8, "folder_downloads.ico")
        Me.ImageList1.Images.SetKeyName(9, "CartonFermé.ico")
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.tsNoOfHouses})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 365)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(857, 22)
        Me.StatusStrip1.TabIndex = 74
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(110, 17)
        Me.ToolStripStatusLabel1.Text = "Number of Houses:"
        '
        'tsNoOfHouses
        '
        Me.tsNoOfHouses.BackColor = System.Drawing.Color.Transparent
        Me.tsNoOfHouses.Name = "tsNoOfHouses"
        Me.tsNoOfHouses.Size = New System.Drawing.Size(13, 17)
        Me.tsNoOfHouses.Text = "0"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lblClient)
        Me.KryptonPanel1.Controls.Add(Me.lblProjectTitle)
        Me.KryptonPanel1.Controls.Add(Me.Label3)
        Me.KryptonPanel1.Controls.Add(Me.Label23)
        Me.KryptonPanel1.Controls.Add(Me.Label1)
        Me.KryptonPanel1.Controls.Add(Me.lblJobNumber)
        Me.KryptonPanel1.Location = New System.Drawing.Point(5, 262)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(364, 100)
        Me.KryptonPanel1.TabIndex = 75
        '
        'lblClient
        '
        Me.lblClient.BackColor = System.Drawing.Color.Transparent
        Me.lblClient.ForeColor = System.Drawing.Color.Red
        Me.lblClient.Location = New System.Drawing.Point(49, 53)
        Me.lblClient.Name = "lblClient"
        Me.lblClient.Size = New System.Drawing.Size(312, 44)
        Me.lblClient.TabIndex = 68
        '
        'lblProjectTitle
        '
        Me.lblProjectTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblProjectTitle.ForeColor = System.Drawing.Color.Red
        Me.lblProjectTitle.Location = New System.Drawing.Point(94, 31)
        Me.lblProjectTitle.Name = "lblProjectTitle"
        Me.lblProjectTitle.Size = New System.Drawing.Size(263, 13)
        Me.lblProjectTitle.TabIndex = 68
        '
        'pnlControls
        '
        Me.pnlControls.Controls.Add(Me.btnAdd)
        Me.pnlControls.Controls.Add(Me.btnDelete)
        Me.pnlControls.Controls.Add(Me.btnExit)
        Me.pnlControls.Location = New System.Drawing.Point(375, 263)
        Me.pnlControls.Name = "pnlControls"
        Me.pnlControls.PanelBackStyle = CType(67, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlControls.Size = New System.Drawing.Size(477, 40)
        Me.pnlControls.TabIndex = 76
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(857, 31)
        Me.KryptonHeader1.TabIndex = 77
        Me.KryptonHeader1.Values.Description = "Teams"
        Me.KryptonHeader1.Values.Heading = "Clearing Team Members"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'KryptonButton1
        '
        Me.KryptonButton1.Location = New System.Drawing.Point(5, 37)
        Me.KryptonButton1.Name = "KryptonButton1"
        Me.KryptonButton1.Size = New System.Drawing.Size(357, 33)
        Me.KryptonButton1.TabIndex = 81
        Me.KryptonButton1.Values.Text = "SELECT Job / BL and add team members"
        '
        'pnlNewBL
        '
        Me.pnlNewBL.Controls.Add(Me.btnCancel)
        Me.pnlNewBL.Controls.Add(Me.krbtnSelectProject)
        Me.pnlNewBL.Controls.Add(Me.lblNotFound)
        Me.pnlNewBL.Controls.Add(Me.btnBLOK)
        Me.pnlNewBL.Controls.Add(Me.KryptonLabel1)
        Me.pnlNewBL.Controls.Add(Me.txtNorrarixNo)
        Me.pnlNewBL.Location = New System.Drawing.Point(9, 76)
        Me.pnlNewBL.Name = "pnlNewBL"
        Me.pnlNewBL.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.pnlNewBL.PanelBackStyle = CType(63, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlNewBL.Size = New System.Drawing.Size(360, 110)
        Me.pnlNewBL.TabIndex = 82
        Me.pnlNewBL.Visible = False
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(205, 76)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(61, 25)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Values.Text = "Cancel"
        '
        'krbtnSelectProject
        '
        Me.krbtnSelectProject.Location = New System.Drawing.Point(88, 16)
        Me.krbtnSelectProject.Name = "krbtnSelectProject"
        Me.krbtnSelectProject.Size = New System.Drawing.Size(94, 25)
        Me.krbtnSelectProject.TabIndex = 4
        Me.krbtnSelectProject.Values.Text = "Select Job"
        '
        'lblNotFound
        '
        Me.lblNotFound.Location = New System.Drawing.Point(7, 61)
        Me.lblNotFound.Name = "lblNotFound"
        Me.lblNotFound.Size = New System.Drawing.Size(14, 18)
        Me.lblNotFound.StateCommon.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblNotFound.StateCommon.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNotFound.TabIndex = 3
        Me.lblNotFound.Values.Text = "."
        '
        'btnBLOK
        '
        Me.btnBLOK.Location = New System.Drawing.Point(88, 76)
        Me.btnBLOK.Name = "btnBLOK"
        Me.btnBLOK.Size = New System.Drawing.Size(53, 25)
        Me.btnBLOK.TabIndex = 2
        Me.btnBLOK.Values.Text = "&OK"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(3, 47)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(79, 20)
        Me.KryptonLabel1.TabIndex = 1
        Me.KryptonLabel1.Values.Text = "BL / Job No.:"
        '
        'txtNorrarixNo
        '
        Me.txtNorrarixNo.Location = New System.Drawing.Point(88, 47)
        Me.txtNorrarixNo.Name = "txtNorrarixNo"
        Me.txtNorrarixNo.Size = New System.Drawing.Size(178, 20)
        Me.txtNorrarixNo.TabIndex = 0
        '
        'UINorrarixTeamMembers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(857, 387)
        Me.Controls.Add(Me.lblResults)
        Me.Controls.Add(Me.pnlNewBL)
        Me.Controls.Add(Me.KryptonButton1)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.pnlControls)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.pnlEntities)
        Me.Controls.Add(Me.lblprojectId)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UINorrarixTeamMembers"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BIll Of Lading ClearingTeam Members / Related Parties"
        Me.pnlMain.ResumeLayout(False)
        Me.Parties.ResumeLayout(False)
        Me.Parties.PerformLayout()
        Me.pnlClient.ResumeLayout(False)
        Me.pnlClient.PerformLayout()
        Me.pnlEntities.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.pnlControls, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlControls.ResumeLayout(False)
        CType(Me.pnlNewBL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNewBL.ResumeLayout(False)
        Me.pnlNewBL.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnExit As Stimulsoft.Controls.StiButton
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tmrSearcher As System.Windows.Forms.Timer
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents Worker As System.Windows.Forms.Timer
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents btnDelete As Stimulsoft.Controls.StiButton
    Friend WithEvents btnAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblprojectId As System.Windows.Forms.Label
    Friend WithEvents cboEmployee As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboRole As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Parties As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblJobNumber As System.Windows.Forms.Label
    Friend WithEvents btnAddConsignee As System.Windows.Forms.Button
    Friend WithEvents btnAddNotifyParty As System.Windows.Forms.Button
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents pnlEntities As System.Windows.Forms.Panel
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AddPackagesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tsNoOfHouses As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents pnlControls As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents lblProjectTitle As System.Windows.Forms.Label
    Friend WithEvents lblClient As System.Windows.Forms.Label
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents pnlNewBL As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtNorrarixNo As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents btnBLOK As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblNotFound As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents krbtnSelectProject As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnCancel As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblroledescription As System.Windows.Forms.Label
    Friend WithEvents rbOtherContacts As System.Windows.Forms.RadioButton
    Friend WithEvents rbCompany As System.Windows.Forms.RadioButton
    Friend WithEvents pnlClient As System.Windows.Forms.Panel
    Friend WithEvents btnAddContactPerson As System.Windows.Forms.Button
    Friend WithEvents cboContactPerson As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
