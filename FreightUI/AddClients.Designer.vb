<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddClients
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
        Me.txtPostCode = New MaskedTextBox.MaskedTextBox()
        Me.txtPhone = New MaskedTextBox.MaskedTextBox()
        Me.txtCity = New MaskedTextBox.MaskedTextBox()
        Me.btnLoadAll = New Stimulsoft.Controls.StiToolButton()
        Me.tmrSearcher = New System.Windows.Forms.Timer(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.page_reload = New System.Windows.Forms.Timer(Me.components)
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.lblId = New System.Windows.Forms.Label()
        Me.txtname = New MaskedTextBox.MaskedTextBox()
        Me.txtSearcher = New System.Windows.Forms.TextBox()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblCategory = New System.Windows.Forms.Label()
        Me.lblFax = New System.Windows.Forms.Label()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.chkbxTempNo = New System.Windows.Forms.CheckBox()
        Me.txtTIN = New MaskedTextBox.MaskedTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.pnlContacts = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnContact = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lvContacts = New System.Windows.Forms.ListView()
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cboCountry = New Stimulsoft.Controls.StiComboBox()
        Me.txtEmail = New MaskedTextBox.MaskedTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtFax = New MaskedTextBox.MaskedTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtAddress = New MaskedTextBox.MaskedTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblClientNumber = New System.Windows.Forms.Label()
        Me.pnlClientnumber = New System.Windows.Forms.Panel()
        Me.txtClientnumber = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.pnlCommands = New System.Windows.Forms.Panel()
        Me.lnkExcelClients = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnBalance = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtAmount = New MaskedTextBox.MaskedTextBox()
        Me.lnkPrintClientList = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.btnCurrentClients = New Stimulsoft.Controls.StiToolButton()
        Me.lvClientList = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn2 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn3 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn1 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn4 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn5 = New BrightIdeasSoftware.OLVColumn()
        Me.pnlMain.SuspendLayout()
        Me.pnlContacts.SuspendLayout()
        Me.pnlClientnumber.SuspendLayout()
        Me.pnlCommands.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.lvClientList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtPostCode
        '
        Me.txtPostCode.Location = New System.Drawing.Point(265, 169)
        Me.txtPostCode.Masked = MaskedTextBox.Mask.None
        Me.txtPostCode.MaxLength = 20
        Me.txtPostCode.Name = "txtPostCode"
        Me.txtPostCode.Size = New System.Drawing.Size(153, 22)
        Me.txtPostCode.TabIndex = 4
        Me.txtPostCode.Text = "x"
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(266, 74)
        Me.txtPhone.Masked = MaskedTextBox.Mask.None
        Me.txtPhone.MaxLength = 20
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(186, 22)
        Me.txtPhone.TabIndex = 6
        Me.txtPhone.Text = "x"
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(77, 151)
        Me.txtCity.Masked = MaskedTextBox.Mask.None
        Me.txtCity.MaxLength = 25
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(171, 22)
        Me.txtCity.TabIndex = 2
        Me.txtCity.Text = "Tema"
        '
        'btnLoadAll
        '
        Me.btnLoadAll.Draw3DButton = False
        Me.btnLoadAll.DropDownMenu = Nothing
        Me.btnLoadAll.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnLoadAll.ForeColor = System.Drawing.Color.Blue
        Me.btnLoadAll.Location = New System.Drawing.Point(312, 39)
        Me.btnLoadAll.Name = "btnLoadAll"
        Me.btnLoadAll.Size = New System.Drawing.Size(102, 27)
        Me.btnLoadAll.TabIndex = 59
        Me.btnLoadAll.Text = "Load Clients"
        Me.btnLoadAll.UseVisualStyleBackColor = True
        '
        'tmrSearcher
        '
        Me.tmrSearcher.Interval = 120000
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(2, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(129, 15)
        Me.Label4.TabIndex = 60
        Me.Label4.Text = "Search Client (Name):"
        '
        'page_reload
        '
        Me.page_reload.Interval = 120000
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'lblSaveResults
        '
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(573, 5)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(200, 23)
        Me.lblSaveResults.TabIndex = 57
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(109, 6)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(66, 34)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Visible = False
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(7, 6)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(78, 34)
        Me.btnAdd.TabIndex = 3
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.Location = New System.Drawing.Point(7, 340)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(15, 16)
        Me.lblId.TabIndex = 36
        Me.lblId.Text = "0"
        Me.lblId.Visible = False
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(77, 7)
        Me.txtname.Masked = MaskedTextBox.Mask.None
        Me.txtname.MaxLength = 100
        Me.txtname.Multiline = True
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(171, 40)
        Me.txtname.TabIndex = 0
        '
        'txtSearcher
        '
        Me.txtSearcher.Location = New System.Drawing.Point(137, 43)
        Me.txtSearcher.MaxLength = 40
        Me.txtSearcher.Name = "txtSearcher"
        Me.txtSearcher.Size = New System.Drawing.Size(169, 22)
        Me.txtSearcher.TabIndex = 0
        '
        'lblResults
        '
        Me.lblResults.BackColor = System.Drawing.Color.Transparent
        Me.lblResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResults.ForeColor = System.Drawing.Color.Red
        Me.lblResults.Location = New System.Drawing.Point(290, 1)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(260, 32)
        Me.lblResults.TabIndex = 56
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(266, 56)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 15)
        Me.Label9.TabIndex = 35
        Me.Label9.Text = "Phone:"
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(201, 6)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(63, 34)
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(19, 185)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 15)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Country:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(262, 151)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(68, 15)
        Me.Label8.TabIndex = 35
        Me.Label8.Text = "Post Code:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(41, 151)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(30, 15)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "City:"
        '
        'lblCategory
        '
        Me.lblCategory.AutoSize = True
        Me.lblCategory.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategory.Location = New System.Drawing.Point(15, 58)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(56, 15)
        Me.lblCategory.TabIndex = 33
        Me.lblCategory.Text = "Address:"
        '
        'lblFax
        '
        Me.lblFax.AutoSize = True
        Me.lblFax.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFax.Location = New System.Drawing.Point(266, 99)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Size = New System.Drawing.Size(29, 15)
        Me.lblFax.TabIndex = 2
        Me.lblFax.Text = "Fax:"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.chkbxTempNo)
        Me.pnlMain.Controls.Add(Me.txtTIN)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.pnlContacts)
        Me.pnlMain.Controls.Add(Me.cboCountry)
        Me.pnlMain.Controls.Add(Me.txtEmail)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtFax)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.txtPhone)
        Me.pnlMain.Controls.Add(Me.txtPostCode)
        Me.pnlMain.Controls.Add(Me.txtCity)
        Me.pnlMain.Controls.Add(Me.txtAddress)
        Me.pnlMain.Controls.Add(Me.txtname)
        Me.pnlMain.Controls.Add(Me.lblId)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Controls.Add(Me.lblFax)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.lblCategory)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(624, 41)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(457, 395)
        Me.pnlMain.TabIndex = 2
        '
        'chkbxTempNo
        '
        Me.chkbxTempNo.AutoSize = True
        Me.chkbxTempNo.ForeColor = System.Drawing.Color.Red
        Me.chkbxTempNo.Location = New System.Drawing.Point(265, 224)
        Me.chkbxTempNo.Name = "chkbxTempNo"
        Me.chkbxTempNo.Size = New System.Drawing.Size(82, 20)
        Me.chkbxTempNo.TabIndex = 98
        Me.chkbxTempNo.Text = "Temp No."
        Me.chkbxTempNo.UseVisualStyleBackColor = True
        Me.chkbxTempNo.Visible = False
        '
        'txtTIN
        '
        Me.txtTIN.Location = New System.Drawing.Point(76, 222)
        Me.txtTIN.Masked = MaskedTextBox.Mask.None
        Me.txtTIN.MaxLength = 20
        Me.txtTIN.Name = "txtTIN"
        Me.txtTIN.Size = New System.Drawing.Size(172, 22)
        Me.txtTIN.TabIndex = 96
        Me.txtTIN.Text = "x"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(41, 226)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 15)
        Me.Label10.TabIndex = 97
        Me.Label10.Text = "TIN:"
        '
        'pnlContacts
        '
        Me.pnlContacts.Controls.Add(Me.Label6)
        Me.pnlContacts.Controls.Add(Me.btnContact)
        Me.pnlContacts.Controls.Add(Me.lvContacts)
        Me.pnlContacts.Location = New System.Drawing.Point(6, 263)
        Me.pnlContacts.Name = "pnlContacts"
        Me.pnlContacts.Size = New System.Drawing.Size(404, 127)
        Me.pnlContacts.TabIndex = 95
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(167, 13)
        Me.Label6.TabIndex = 91
        Me.Label6.Text = "Company Contact Person(s):"
        '
        'btnContact
        '
        Me.btnContact.Enabled = False
        Me.btnContact.Location = New System.Drawing.Point(236, 3)
        Me.btnContact.Name = "btnContact"
        Me.btnContact.Size = New System.Drawing.Size(119, 25)
        Me.btnContact.TabIndex = 92
        Me.btnContact.Values.Text = "&Add Contact Person"
        '
        'lvContacts
        '
        Me.lvContacts.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11})
        Me.lvContacts.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvContacts.FullRowSelect = True
        Me.lvContacts.GridLines = True
        Me.lvContacts.HideSelection = False
        Me.lvContacts.Location = New System.Drawing.Point(9, 33)
        Me.lvContacts.Name = "lvContacts"
        Me.lvContacts.Size = New System.Drawing.Size(346, 85)
        Me.lvContacts.TabIndex = 90
        Me.lvContacts.UseCompatibleStateImageBehavior = False
        Me.lvContacts.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Name"
        Me.ColumnHeader9.Width = 140
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Position"
        Me.ColumnHeader10.Width = 96
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Phone #:"
        Me.ColumnHeader11.Width = 101
        '
        'cboCountry
        '
        Me.cboCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCountry.FormattingEnabled = True
        Me.cboCountry.Location = New System.Drawing.Point(77, 185)
        Me.cboCountry.Name = "cboCountry"
        Me.cboCountry.Size = New System.Drawing.Size(171, 23)
        Me.cboCountry.TabIndex = 3
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(266, 25)
        Me.txtEmail.Masked = MaskedTextBox.Mask.None
        Me.txtEmail.MaxLength = 30
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(186, 22)
        Me.txtEmail.TabIndex = 5
        Me.txtEmail.Text = "x"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(262, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 15)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "Email:"
        '
        'txtFax
        '
        Me.txtFax.Location = New System.Drawing.Point(266, 117)
        Me.txtFax.Masked = MaskedTextBox.Mask.None
        Me.txtFax.MaxLength = 20
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(186, 22)
        Me.txtFax.TabIndex = 7
        Me.txtFax.Text = "x"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(309, 402)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(15, 13)
        Me.Label12.TabIndex = 86
        Me.Label12.Text = "*"
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(77, 58)
        Me.txtAddress.Masked = MaskedTextBox.Mask.None
        Me.txtAddress.MaxLength = 100
        Me.txtAddress.Multiline = True
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAddress.Size = New System.Drawing.Size(171, 81)
        Me.txtAddress.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(27, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 15)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Name:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(2, 5)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(103, 16)
        Me.Label17.TabIndex = 92
        Me.Label17.Text = "Client Number:"
        '
        'lblClientNumber
        '
        Me.lblClientNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblClientNumber.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClientNumber.ForeColor = System.Drawing.Color.Red
        Me.lblClientNumber.Location = New System.Drawing.Point(108, 4)
        Me.lblClientNumber.Name = "lblClientNumber"
        Me.lblClientNumber.Size = New System.Drawing.Size(88, 26)
        Me.lblClientNumber.TabIndex = 92
        '
        'pnlClientnumber
        '
        Me.pnlClientnumber.BackColor = System.Drawing.Color.Transparent
        Me.pnlClientnumber.Controls.Add(Me.txtClientnumber)
        Me.pnlClientnumber.Controls.Add(Me.Label17)
        Me.pnlClientnumber.Controls.Add(Me.lblClientNumber)
        Me.pnlClientnumber.Location = New System.Drawing.Point(1, 2)
        Me.pnlClientnumber.Name = "pnlClientnumber"
        Me.pnlClientnumber.Size = New System.Drawing.Size(283, 31)
        Me.pnlClientnumber.TabIndex = 93
        Me.pnlClientnumber.Visible = False
        '
        'txtClientnumber
        '
        Me.txtClientnumber.Location = New System.Drawing.Point(202, 7)
        Me.txtClientnumber.Name = "txtClientnumber"
        Me.txtClientnumber.Size = New System.Drawing.Size(78, 23)
        Me.txtClientnumber.TabIndex = 93
        Me.txtClientnumber.Visible = False
        '
        'pnlCommands
        '
        Me.pnlCommands.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCommands.Controls.Add(Me.lnkExcelClients)
        Me.pnlCommands.Controls.Add(Me.btnDelete)
        Me.pnlCommands.Controls.Add(Me.btnExit)
        Me.pnlCommands.Controls.Add(Me.btnAdd)
        Me.pnlCommands.Location = New System.Drawing.Point(627, 442)
        Me.pnlCommands.Name = "pnlCommands"
        Me.pnlCommands.Size = New System.Drawing.Size(453, 45)
        Me.pnlCommands.TabIndex = 94
        '
        'lnkExcelClients
        '
        Me.lnkExcelClients.Location = New System.Drawing.Point(329, 9)
        Me.lnkExcelClients.Name = "lnkExcelClients"
        Me.lnkExcelClients.Size = New System.Drawing.Size(121, 20)
        Me.lnkExcelClients.TabIndex = 98
        Me.lnkExcelClients.Values.Text = "Add Multiple Clients"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lblSaveResults)
        Me.KryptonPanel1.Controls.Add(Me.pnlClientnumber)
        Me.KryptonPanel1.Controls.Add(Me.lblResults)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(1085, 35)
        Me.KryptonPanel1.TabIndex = 95
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnBalance)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtAmount)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 455)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(94, 56)
        Me.GroupBox1.TabIndex = 96
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Opening Balance"
        Me.GroupBox1.Visible = False
        '
        'btnBalance
        '
        Me.btnBalance.Location = New System.Drawing.Point(271, 21)
        Me.btnBalance.Name = "btnBalance"
        Me.btnBalance.Size = New System.Drawing.Size(87, 23)
        Me.btnBalance.TabIndex = 7
        Me.btnBalance.Text = "&OK"
        Me.btnBalance.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(11, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 16)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Amount:"
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(79, 21)
        Me.txtAmount.Masked = MaskedTextBox.Mask.My_Money
        Me.txtAmount.MaxLength = 10
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(172, 22)
        Me.txtAmount.TabIndex = 5
        '
        'lnkPrintClientList
        '
        Me.lnkPrintClientList.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkPrintClientList.Location = New System.Drawing.Point(985, 494)
        Me.lnkPrintClientList.Name = "lnkPrintClientList"
        Me.lnkPrintClientList.Size = New System.Drawing.Size(92, 20)
        Me.lnkPrintClientList.TabIndex = 97
        Me.lnkPrintClientList.Values.Text = "Print Client List"
        '
        'btnCurrentClients
        '
        Me.btnCurrentClients.Draw3DButton = False
        Me.btnCurrentClients.DropDownMenu = Nothing
        Me.btnCurrentClients.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnCurrentClients.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCurrentClients.ForeColor = System.Drawing.Color.Blue
        Me.btnCurrentClients.Location = New System.Drawing.Point(420, 41)
        Me.btnCurrentClients.Name = "btnCurrentClients"
        Me.btnCurrentClients.Size = New System.Drawing.Size(198, 23)
        Me.btnCurrentClients.TabIndex = 98
        Me.btnCurrentClients.Text = "Load Current Clients (Past Year)"
        Me.btnCurrentClients.UseVisualStyleBackColor = True
        '
        'lvClientList
        '
        Me.lvClientList.AllColumns.Add(Me.OlvColumn2)
        Me.lvClientList.AllColumns.Add(Me.OlvColumn3)
        Me.lvClientList.AllColumns.Add(Me.OlvColumn1)
        Me.lvClientList.AllColumns.Add(Me.OlvColumn4)
        Me.lvClientList.AllColumns.Add(Me.OlvColumn5)
        Me.lvClientList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvClientList.CellEditUseWholeCell = False
        Me.lvClientList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn2, Me.OlvColumn3, Me.OlvColumn1, Me.OlvColumn4, Me.OlvColumn5})
        Me.lvClientList.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvClientList.Font = New System.Drawing.Font("Arial", 8.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvClientList.FullRowSelect = True
        Me.lvClientList.GridLines = True
        Me.lvClientList.HideSelection = False
        Me.lvClientList.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvClientList.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvClientList.Location = New System.Drawing.Point(1, 74)
        Me.lvClientList.Name = "lvClientList"
        Me.lvClientList.ShowGroups = False
        Me.lvClientList.Size = New System.Drawing.Size(617, 440)
        Me.lvClientList.SortGroupItemsByPrimaryColumn = False
        Me.lvClientList.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvClientList.TabIndex = 126
        Me.lvClientList.UseCompatibleStateImageBehavior = False
        Me.lvClientList.View = System.Windows.Forms.View.Details
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "name"
        Me.OlvColumn2.Text = "Name"
        Me.OlvColumn2.Width = 250
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "TIN"
        Me.OlvColumn3.Text = "TIN"
        Me.OlvColumn3.Width = 130
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "address"
        Me.OlvColumn1.Text = "Address"
        Me.OlvColumn1.Width = 150
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "phone"
        Me.OlvColumn4.Text = "Phone"
        Me.OlvColumn4.Width = 80
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "email"
        Me.OlvColumn5.Text = "Email"
        Me.OlvColumn5.Width = 80
        '
        'AddClients
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1085, 520)
        Me.Controls.Add(Me.lvClientList)
        Me.Controls.Add(Me.btnCurrentClients)
        Me.Controls.Add(Me.lnkPrintClientList)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.pnlCommands)
        Me.Controls.Add(Me.btnLoadAll)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtSearcher)
        Me.Controls.Add(Me.pnlMain)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimizeBox = False
        Me.Name = "AddClients"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Customers"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.pnlContacts.ResumeLayout(False)
        Me.pnlContacts.PerformLayout()
        Me.pnlClientnumber.ResumeLayout(False)
        Me.pnlClientnumber.PerformLayout()
        Me.pnlCommands.ResumeLayout(False)
        Me.pnlCommands.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.lvClientList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPostCode As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtPhone As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtCity As MaskedTextBox.MaskedTextBox
    Friend WithEvents btnLoadAll As Stimulsoft.Controls.StiToolButton
    Friend WithEvents tmrSearcher As System.Windows.Forms.Timer
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents page_reload As System.Windows.Forms.Timer
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents txtname As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtSearcher As System.Windows.Forms.TextBox
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblCategory As System.Windows.Forms.Label
    Friend WithEvents lblFax As System.Windows.Forms.Label
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtAddress As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtFax As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtEmail As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboCountry As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblClientNumber As System.Windows.Forms.Label
    Friend WithEvents pnlClientnumber As System.Windows.Forms.Panel
    Friend WithEvents pnlCommands As System.Windows.Forms.Panel
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtAmount As MaskedTextBox.MaskedTextBox
    Friend WithEvents btnBalance As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtClientnumber As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents lnkPrintClientList As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents pnlContacts As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnContact As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lvContacts As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lnkExcelClients As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents txtTIN As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnCurrentClients As Stimulsoft.Controls.StiToolButton
    Friend WithEvents lvClientList As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents chkbxTempNo As CheckBox
End Class
