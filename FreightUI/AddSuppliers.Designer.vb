<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddSuppliers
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblCategory = New System.Windows.Forms.Label()
        Me.lblFax = New System.Windows.Forms.Label()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.cboSupplierType = New Stimulsoft.Controls.StiComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnContact = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lvContacts = New System.Windows.Forms.ListView()
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cboCountry = New Stimulsoft.Controls.StiComboBox()
        Me.pnlCommands = New System.Windows.Forms.Panel()
        Me.txtEmail = New MaskedTextBox.MaskedTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtFax = New MaskedTextBox.MaskedTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtAddress = New MaskedTextBox.MaskedTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblClientNumber = New System.Windows.Forms.Label()
        Me.pnlClientnumber = New System.Windows.Forms.Panel()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lvResults = New BrightIdeasSoftware.ObjectListView()
        Me.FullnameCol = New BrightIdeasSoftware.OLVColumn()
        Me.TypeCol = New BrightIdeasSoftware.OLVColumn()
        Me.AddressCol = New BrightIdeasSoftware.OLVColumn()
        Me.CityCol = New BrightIdeasSoftware.OLVColumn()
        Me.PhoneCol = New BrightIdeasSoftware.OLVColumn()
        Me.EmailCol = New BrightIdeasSoftware.OLVColumn()
        Me.pnlMain.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlCommands.SuspendLayout()
        Me.pnlClientnumber.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.lvResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtPhone
        '
        Me.txtPhone.Location = New System.Drawing.Point(77, 221)
        Me.txtPhone.Masked = MaskedTextBox.Mask.NONE
        Me.txtPhone.MaxLength = 20
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(186, 22)
        Me.txtPhone.TabIndex = 6
        Me.txtPhone.Text = "x"
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(77, 121)
        Me.txtCity.Masked = MaskedTextBox.Mask.NONE
        Me.txtCity.MaxLength = 25
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(186, 22)
        Me.txtCity.TabIndex = 2
        '
        'btnLoadAll
        '
        Me.btnLoadAll.Draw3DButton = False
        Me.btnLoadAll.DropDownMenu = Nothing
        Me.btnLoadAll.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btnLoadAll.ForeColor = System.Drawing.Color.Blue
        Me.btnLoadAll.Location = New System.Drawing.Point(429, 41)
        Me.btnLoadAll.Name = "btnLoadAll"
        Me.btnLoadAll.Size = New System.Drawing.Size(68, 27)
        Me.btnLoadAll.TabIndex = 59
        Me.btnLoadAll.Text = "Search"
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
        Me.Label4.Location = New System.Drawing.Point(11, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 15)
        Me.Label4.TabIndex = 60
        Me.Label4.Text = "Search :"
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
        Me.btnDelete.Location = New System.Drawing.Point(112, 6)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(66, 34)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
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
        Me.lblId.Location = New System.Drawing.Point(3, 544)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(15, 16)
        Me.lblId.TabIndex = 36
        Me.lblId.Text = "0"
        Me.lblId.Visible = False
        '
        'txtname
        '
        Me.txtname.Location = New System.Drawing.Point(77, 7)
        Me.txtname.Masked = MaskedTextBox.Mask.NONE
        Me.txtname.MaxLength = 100
        Me.txtname.Multiline = True
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(253, 40)
        Me.txtname.TabIndex = 0
        '
        'txtSearcher
        '
        Me.txtSearcher.Location = New System.Drawing.Point(68, 43)
        Me.txtSearcher.MaxLength = 40
        Me.txtSearcher.Name = "txtSearcher"
        Me.txtSearcher.Size = New System.Drawing.Size(355, 22)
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
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(22, 226)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(47, 13)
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
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(17, 159)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 13)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Country:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(39, 126)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 13)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "City:"
        '
        'lblCategory
        '
        Me.lblCategory.AutoSize = True
        Me.lblCategory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategory.Location = New System.Drawing.Point(15, 63)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(56, 13)
        Me.lblCategory.TabIndex = 33
        Me.lblCategory.Text = "Address:"
        '
        'lblFax
        '
        Me.lblFax.AutoSize = True
        Me.lblFax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFax.Location = New System.Drawing.Point(38, 259)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Size = New System.Drawing.Size(31, 13)
        Me.lblFax.TabIndex = 2
        Me.lblFax.Text = "Fax:"
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.cboSupplierType)
        Me.pnlMain.Controls.Add(Me.Panel1)
        Me.pnlMain.Controls.Add(Me.cboCountry)
        Me.pnlMain.Controls.Add(Me.txtEmail)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtFax)
        Me.pnlMain.Controls.Add(Me.Label12)
        Me.pnlMain.Controls.Add(Me.txtPhone)
        Me.pnlMain.Controls.Add(Me.txtCity)
        Me.pnlMain.Controls.Add(Me.txtAddress)
        Me.pnlMain.Controls.Add(Me.txtname)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.lblFax)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.lblCategory)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(706, 38)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(390, 464)
        Me.pnlMain.TabIndex = 2
        '
        'cboSupplierType
        '
        Me.cboSupplierType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSupplierType.FormattingEnabled = True
        Me.cboSupplierType.Items.AddRange(New Object() {"GARAGE", "SUPPLIER", "FUNDING SOURCE"})
        Me.cboSupplierType.Location = New System.Drawing.Point(77, 293)
        Me.cboSupplierType.Name = "cboSupplierType"
        Me.cboSupplierType.Size = New System.Drawing.Size(253, 23)
        Me.cboSupplierType.TabIndex = 95
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.btnContact)
        Me.Panel1.Controls.Add(Me.lvContacts)
        Me.Panel1.Enabled = False
        Me.Panel1.Location = New System.Drawing.Point(3, 322)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(388, 135)
        Me.Panel1.TabIndex = 94
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(5, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 13)
        Me.Label6.TabIndex = 91
        Me.Label6.Text = "Contact Person(s):"
        '
        'btnContact
        '
        Me.btnContact.Location = New System.Drawing.Point(262, 100)
        Me.btnContact.Name = "btnContact"
        Me.btnContact.Size = New System.Drawing.Size(119, 25)
        Me.btnContact.TabIndex = 92
        Me.btnContact.Values.Text = "&Add Contact Person"
        '
        'lvContacts
        '
        Me.lvContacts.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11})
        Me.lvContacts.FullRowSelect = True
        Me.lvContacts.GridLines = True
        Me.lvContacts.Location = New System.Drawing.Point(9, 19)
        Me.lvContacts.Name = "lvContacts"
        Me.lvContacts.Size = New System.Drawing.Size(375, 75)
        Me.lvContacts.TabIndex = 90
        Me.lvContacts.UseCompatibleStateImageBehavior = False
        Me.lvContacts.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Name"
        Me.ColumnHeader9.Width = 157
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Position"
        Me.ColumnHeader10.Width = 111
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
        Me.cboCountry.Location = New System.Drawing.Point(77, 154)
        Me.cboCountry.Name = "cboCountry"
        Me.cboCountry.Size = New System.Drawing.Size(184, 23)
        Me.cboCountry.TabIndex = 3
        '
        'pnlCommands
        '
        Me.pnlCommands.Controls.Add(Me.btnDelete)
        Me.pnlCommands.Controls.Add(Me.btnExit)
        Me.pnlCommands.Controls.Add(Me.btnAdd)
        Me.pnlCommands.Location = New System.Drawing.Point(710, 508)
        Me.pnlCommands.Name = "pnlCommands"
        Me.pnlCommands.Size = New System.Drawing.Size(272, 45)
        Me.pnlCommands.TabIndex = 94
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(77, 188)
        Me.txtEmail.Masked = MaskedTextBox.Mask.NONE
        Me.txtEmail.MaxLength = 30
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(186, 22)
        Me.txtEmail.TabIndex = 5
        Me.txtEmail.Text = "x"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(28, 193)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 13)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "Email:"
        '
        'txtFax
        '
        Me.txtFax.Location = New System.Drawing.Point(77, 254)
        Me.txtFax.Masked = MaskedTextBox.Mask.NONE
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
        Me.Label12.Location = New System.Drawing.Point(309, 409)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(15, 13)
        Me.Label12.TabIndex = 86
        Me.Label12.Text = "*"
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(77, 58)
        Me.txtAddress.Masked = MaskedTextBox.Mask.NONE
        Me.txtAddress.MaxLength = 100
        Me.txtAddress.Multiline = True
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAddress.Size = New System.Drawing.Size(253, 52)
        Me.txtAddress.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(32, 293)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Type:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(28, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Name:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 5)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(83, 16)
        Me.Label17.TabIndex = 92
        Me.Label17.Text = "Supplier ID:"
        '
        'lblClientNumber
        '
        Me.lblClientNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblClientNumber.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClientNumber.ForeColor = System.Drawing.Color.Red
        Me.lblClientNumber.Location = New System.Drawing.Point(111, 4)
        Me.lblClientNumber.Name = "lblClientNumber"
        Me.lblClientNumber.Size = New System.Drawing.Size(153, 26)
        Me.lblClientNumber.TabIndex = 92
        '
        'pnlClientnumber
        '
        Me.pnlClientnumber.BackColor = System.Drawing.Color.Transparent
        Me.pnlClientnumber.Controls.Add(Me.Label17)
        Me.pnlClientnumber.Controls.Add(Me.lblClientNumber)
        Me.pnlClientnumber.Location = New System.Drawing.Point(17, 2)
        Me.pnlClientnumber.Name = "pnlClientnumber"
        Me.pnlClientnumber.Size = New System.Drawing.Size(267, 31)
        Me.pnlClientnumber.TabIndex = 93
        Me.pnlClientnumber.Visible = False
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
        Me.KryptonPanel1.Size = New System.Drawing.Size(1103, 35)
        Me.KryptonPanel1.TabIndex = 95
        '
        'lvResults
        '
        Me.lvResults.AllColumns.Add(Me.FullnameCol)
        Me.lvResults.AllColumns.Add(Me.TypeCol)
        Me.lvResults.AllColumns.Add(Me.AddressCol)
        Me.lvResults.AllColumns.Add(Me.CityCol)
        Me.lvResults.AllColumns.Add(Me.PhoneCol)
        Me.lvResults.AllColumns.Add(Me.EmailCol)
        Me.lvResults.CellEditUseWholeCell = False
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {CType(Me.FullnameCol, System.Windows.Forms.ColumnHeader), CType(Me.TypeCol, System.Windows.Forms.ColumnHeader), CType(Me.AddressCol, System.Windows.Forms.ColumnHeader), CType(Me.CityCol, System.Windows.Forms.ColumnHeader), CType(Me.PhoneCol, System.Windows.Forms.ColumnHeader), CType(Me.EmailCol, System.Windows.Forms.ColumnHeader)})
        Me.lvResults.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvResults.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvResults.Location = New System.Drawing.Point(6, 74)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.ShowGroups = False
        Me.lvResults.Size = New System.Drawing.Size(689, 479)
        Me.lvResults.TabIndex = 97
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.UseFiltering = True
        Me.lvResults.UseHotItem = True
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'FullnameCol
        '
        Me.FullnameCol.AspectName = "name"
        Me.FullnameCol.Text = "Name"
        Me.FullnameCol.Width = 150
        '
        'TypeCol
        '
        Me.TypeCol.AspectName = "Type"
        Me.TypeCol.Text = "Type"
        Me.TypeCol.Width = 120
        '
        'AddressCol
        '
        Me.AddressCol.AspectName = "address"
        Me.AddressCol.Text = "Address"
        Me.AddressCol.Width = 152
        '
        'CityCol
        '
        Me.CityCol.AspectName = "city"
        Me.CityCol.Text = "City"
        Me.CityCol.Width = 79
        '
        'PhoneCol
        '
        Me.PhoneCol.AspectName = "phone"
        Me.PhoneCol.Text = "Phone"
        Me.PhoneCol.Width = 87
        '
        'EmailCol
        '
        Me.EmailCol.AspectName = "email"
        Me.EmailCol.Text = "Email"
        Me.EmailCol.Width = 95
        '
        'AddSuppliers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1103, 569)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.lblId)
        Me.Controls.Add(Me.pnlCommands)
        Me.Controls.Add(Me.btnLoadAll)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtSearcher)
        Me.Controls.Add(Me.pnlMain)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddSuppliers"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add Supplier / Garage / Funding Sources"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlCommands.ResumeLayout(False)
        Me.pnlClientnumber.ResumeLayout(False)
        Me.pnlClientnumber.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        CType(Me.lvResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPhone As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtCity As MaskedTextBox.MaskedTextBox
    Friend WithEvents btnLoadAll As Stimulsoft.Controls.StiToolButton
    Friend WithEvents tmrSearcher As Timer
    Friend WithEvents Label4 As Label
    Friend WithEvents page_reload As Timer
    Friend WithEvents worker As Timer
    Friend WithEvents lblSaveResults As Label
    Friend WithEvents btnDelete As Button
    Friend WithEvents btnAdd As Button
    Friend WithEvents lblId As Label
    Friend WithEvents txtname As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtSearcher As TextBox
    Friend WithEvents lblResults As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents btnExit As Button
    Friend WithEvents Label7 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents lblCategory As Label
    Friend WithEvents lblFax As Label
    Friend WithEvents pnlMain As Panel
    Friend WithEvents Label5 As Label
    Friend WithEvents txtAddress As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtFax As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtEmail As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents cboCountry As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents lblClientNumber As Label
    Friend WithEvents pnlClientnumber As Panel
    Friend WithEvents pnlCommands As Panel
    Friend WithEvents ErrorProvider1 As ErrorProvider
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnContact As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Label6 As Label
    Friend WithEvents lvContacts As ListView
    Friend WithEvents ColumnHeader9 As ColumnHeader
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents ColumnHeader11 As ColumnHeader
    Friend WithEvents Panel1 As Panel
    Private WithEvents lvResults As BrightIdeasSoftware.ObjectListView
    Private WithEvents FullnameCol As BrightIdeasSoftware.OLVColumn
    Private WithEvents AddressCol As BrightIdeasSoftware.OLVColumn
    Private WithEvents CityCol As BrightIdeasSoftware.OLVColumn
    Friend WithEvents PhoneCol As BrightIdeasSoftware.OLVColumn
    Friend WithEvents EmailCol As BrightIdeasSoftware.OLVColumn
    Friend WithEvents cboSupplierType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label3 As Label
    Friend WithEvents TypeCol As BrightIdeasSoftware.OLVColumn
End Class
