<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UICompany
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtname = New MaskedTextBox.MaskedTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboCountry = New Stimulsoft.Controls.StiComboBox()
        Me.txtEmail = New MaskedTextBox.MaskedTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtAddress = New MaskedTextBox.MaskedTextBox()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.txtFax = New MaskedTextBox.MaskedTextBox()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblId = New System.Windows.Forms.Label()
        Me.lblFax = New System.Windows.Forms.Label()
        Me.lblCategory = New System.Windows.Forms.Label()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.lblfileName = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlPicture = New System.Windows.Forms.Panel()
        Me.PicStudent = New System.Windows.Forms.PictureBox()
        Me.lblloadimg = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtVATRegNo = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSSNO = New MaskedTextBox.MaskedTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtTierNo = New System.Windows.Forms.TextBox()
        Me.txtSSFileNo = New System.Windows.Forms.TextBox()
        Me.txtTaxFileNo = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtIncomeTaxNo = New System.Windows.Forms.TextBox()
        Me.cboCompanyDefault = New System.Windows.Forms.ComboBox()
        Me.lblCompanyDefault = New System.Windows.Forms.Label()
        Me.txtSlogan = New MaskedTextBox.MaskedTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPhone = New MaskedTextBox.MaskedTextBox()
        Me.txtCity = New MaskedTextBox.MaskedTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tmrSearcher = New System.Windows.Forms.Timer(Me.components)
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.page_reload = New System.Windows.Forms.Timer(Me.components)
        Me.btnExit = New System.Windows.Forms.Button()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.txtGPSCode = New MaskedTextBox.MaskedTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.pnlMain.SuspendLayout()
        Me.pnlPicture.SuspendLayout()
        CType(Me.PicStudent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(430, 11)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(47, 13)
        Me.Label9.TabIndex = 35
        Me.Label9.Text = "Phone:"
        '
        'txtname
        '
        Me.txtname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtname.Location = New System.Drawing.Point(87, 9)
        Me.txtname.Masked = MaskedTextBox.Mask.None
        Me.txtname.MaxLength = 100
        Me.txtname.Multiline = True
        Me.txtname.Name = "txtname"
        Me.txtname.Size = New System.Drawing.Size(258, 45)
        Me.txtname.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(20, 238)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(58, 13)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Country:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(43, 208)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "City:"
        '
        'cboCountry
        '
        Me.cboCountry.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCountry.FormattingEnabled = True
        Me.cboCountry.Location = New System.Drawing.Point(87, 235)
        Me.cboCountry.Name = "cboCountry"
        Me.cboCountry.Size = New System.Drawing.Size(158, 21)
        Me.cboCountry.TabIndex = 3
        '
        'txtEmail
        '
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmail.Location = New System.Drawing.Point(483, 73)
        Me.txtEmail.Masked = MaskedTextBox.Mask.None
        Me.txtEmail.MaxLength = 50
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(160, 20)
        Me.txtEmail.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(434, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "Email:"
        '
        'txtAddress
        '
        Me.txtAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAddress.Location = New System.Drawing.Point(87, 60)
        Me.txtAddress.Masked = MaskedTextBox.Mask.None
        Me.txtAddress.MaxLength = 400
        Me.txtAddress.Multiline = True
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtAddress.Size = New System.Drawing.Size(273, 74)
        Me.txtAddress.TabIndex = 1
        '
        'lblSaveResults
        '
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(12, 10)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(259, 20)
        Me.lblSaveResults.TabIndex = 69
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnDelete.Enabled = False
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(403, 454)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(61, 30)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Visible = False
        '
        'txtFax
        '
        Me.txtFax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFax.Location = New System.Drawing.Point(483, 41)
        Me.txtFax.Masked = MaskedTextBox.Mask.None
        Me.txtFax.MaxLength = 50
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(160, 20)
        Me.txtFax.TabIndex = 5
        '
        'lvResults
        '
        Me.lvResults.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader1, Me.ColumnHeader5, Me.ColumnHeader8, Me.ColumnHeader4, Me.ColumnHeader7})
        Me.lvResults.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(484, 416)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(193, 51)
        Me.lvResults.TabIndex = 1
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        Me.lvResults.Visible = False
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Name"
        Me.ColumnHeader2.Width = 112
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Address"
        Me.ColumnHeader3.Width = 79
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "City"
        Me.ColumnHeader1.Width = 77
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Country"
        Me.ColumnHeader5.Width = 100
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Phone"
        Me.ColumnHeader8.Width = 104
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Fax"
        Me.ColumnHeader4.Width = 62
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Email"
        '
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.Location = New System.Drawing.Point(6, 27)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(15, 14)
        Me.lblId.TabIndex = 36
        Me.lblId.Text = "id"
        '
        'lblFax
        '
        Me.lblFax.AutoSize = True
        Me.lblFax.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFax.Location = New System.Drawing.Point(445, 44)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Size = New System.Drawing.Size(34, 13)
        Me.lblFax.TabIndex = 2
        Me.lblFax.Text = "Cell:"
        '
        'lblCategory
        '
        Me.lblCategory.AutoSize = True
        Me.lblCategory.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCategory.Location = New System.Drawing.Point(20, 59)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(58, 13)
        Me.lblCategory.TabIndex = 33
        Me.lblCategory.Text = "Address:"
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(208, 454)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(61, 30)
        Me.btnAdd.TabIndex = 3
        Me.btnAdd.Text = "&Edit"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'pnlMain
        '
        Me.pnlMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.txtGPSCode)
        Me.pnlMain.Controls.Add(Me.Label11)
        Me.pnlMain.Controls.Add(Me.pnlPicture)
        Me.pnlMain.Controls.Add(Me.GroupBox1)
        Me.pnlMain.Controls.Add(Me.cboCompanyDefault)
        Me.pnlMain.Controls.Add(Me.lblCompanyDefault)
        Me.pnlMain.Controls.Add(Me.txtSlogan)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.cboCountry)
        Me.pnlMain.Controls.Add(Me.txtEmail)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.txtFax)
        Me.pnlMain.Controls.Add(Me.txtPhone)
        Me.pnlMain.Controls.Add(Me.txtCity)
        Me.pnlMain.Controls.Add(Me.txtAddress)
        Me.pnlMain.Controls.Add(Me.txtname)
        Me.pnlMain.Controls.Add(Me.lblId)
        Me.pnlMain.Controls.Add(Me.Label9)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.lblFax)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.lblCategory)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(0, 44)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(941, 404)
        Me.pnlMain.TabIndex = 2
        '
        'lblfileName
        '
        Me.lblfileName.Location = New System.Drawing.Point(755, 15)
        Me.lblfileName.Name = "lblfileName"
        Me.lblfileName.Size = New System.Drawing.Size(13, 20)
        Me.lblfileName.TabIndex = 126
        Me.lblfileName.Values.Text = "."
        '
        'pnlPicture
        '
        Me.pnlPicture.Controls.Add(Me.PicStudent)
        Me.pnlPicture.Controls.Add(Me.lblloadimg)
        Me.pnlPicture.Location = New System.Drawing.Point(692, 3)
        Me.pnlPicture.Name = "pnlPicture"
        Me.pnlPicture.Size = New System.Drawing.Size(236, 227)
        Me.pnlPicture.TabIndex = 106
        '
        'PicStudent
        '
        Me.PicStudent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicStudent.Location = New System.Drawing.Point(3, 3)
        Me.PicStudent.Name = "PicStudent"
        Me.PicStudent.Size = New System.Drawing.Size(230, 168)
        Me.PicStudent.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicStudent.TabIndex = 87
        Me.PicStudent.TabStop = False
        '
        'lblloadimg
        '
        Me.lblloadimg.AutoSize = True
        Me.lblloadimg.Location = New System.Drawing.Point(138, 203)
        Me.lblloadimg.Name = "lblloadimg"
        Me.lblloadimg.Size = New System.Drawing.Size(58, 14)
        Me.lblloadimg.TabIndex = 0
        Me.lblloadimg.TabStop = True
        Me.lblloadimg.Text = "Load Logo"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblfileName)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtVATRegNo)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtSSNO)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtTierNo)
        Me.GroupBox1.Controls.Add(Me.txtSSFileNo)
        Me.GroupBox1.Controls.Add(Me.txtTaxFileNo)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.txtIncomeTaxNo)
        Me.GroupBox1.Location = New System.Drawing.Point(-4, 280)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(872, 101)
        Me.GroupBox1.TabIndex = 101
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "TAX && S.S. NUMBERS"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(503, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 14)
        Me.Label6.TabIndex = 101
        Me.Label6.Text = "VAT Reg. No:"
        '
        'txtVATRegNo
        '
        Me.txtVATRegNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtVATRegNo.Location = New System.Drawing.Point(577, 21)
        Me.txtVATRegNo.Name = "txtVATRegNo"
        Me.txtVATRegNo.Size = New System.Drawing.Size(129, 20)
        Me.txtVATRegNo.TabIndex = 100
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(512, 65)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 14)
        Me.Label10.TabIndex = 99
        Me.Label10.Text = "Tier 2 No:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(252, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(59, 14)
        Me.Label4.TabIndex = 99
        Me.Label4.Text = "SS File No:"
        '
        'txtSSNO
        '
        Me.txtSSNO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSSNO.Location = New System.Drawing.Point(98, 61)
        Me.txtSSNO.Masked = MaskedTextBox.Mask.None
        Me.txtSSNO.MaxLength = 200
        Me.txtSSNO.Name = "txtSSNO"
        Me.txtSSNO.Size = New System.Drawing.Size(133, 20)
        Me.txtSSNO.TabIndex = 52
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(249, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(62, 14)
        Me.Label8.TabIndex = 99
        Me.Label8.Text = "Tax File No:"
        '
        'txtTierNo
        '
        Me.txtTierNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTierNo.Location = New System.Drawing.Point(577, 63)
        Me.txtTierNo.Name = "txtTierNo"
        Me.txtTierNo.Size = New System.Drawing.Size(129, 20)
        Me.txtTierNo.TabIndex = 98
        '
        'txtSSFileNo
        '
        Me.txtSSFileNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSSFileNo.Location = New System.Drawing.Point(317, 67)
        Me.txtSSFileNo.Name = "txtSSFileNo"
        Me.txtSSFileNo.Size = New System.Drawing.Size(129, 20)
        Me.txtSSFileNo.TabIndex = 98
        '
        'txtTaxFileNo
        '
        Me.txtTaxFileNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTaxFileNo.Location = New System.Drawing.Point(317, 21)
        Me.txtTaxFileNo.Name = "txtTaxFileNo"
        Me.txtTaxFileNo.Size = New System.Drawing.Size(129, 20)
        Me.txtTaxFileNo.TabIndex = 98
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(9, 21)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(84, 14)
        Me.Label13.TabIndex = 96
        Me.Label13.Text = "Tax ID. No (TIN):"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(20, 67)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 14)
        Me.Label14.TabIndex = 97
        Me.Label14.Text = "S.Security No:"
        '
        'txtIncomeTaxNo
        '
        Me.txtIncomeTaxNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtIncomeTaxNo.Location = New System.Drawing.Point(101, 19)
        Me.txtIncomeTaxNo.Name = "txtIncomeTaxNo"
        Me.txtIncomeTaxNo.Size = New System.Drawing.Size(129, 20)
        Me.txtIncomeTaxNo.TabIndex = 94
        '
        'cboCompanyDefault
        '
        Me.cboCompanyDefault.FormattingEnabled = True
        Me.cboCompanyDefault.Items.AddRange(New Object() {"SEA FREIGHT", "AIR FREIGHT", "BOTH"})
        Me.cboCompanyDefault.Location = New System.Drawing.Point(483, 115)
        Me.cboCompanyDefault.Name = "cboCompanyDefault"
        Me.cboCompanyDefault.Size = New System.Drawing.Size(122, 22)
        Me.cboCompanyDefault.TabIndex = 51
        '
        'lblCompanyDefault
        '
        Me.lblCompanyDefault.AutoSize = True
        Me.lblCompanyDefault.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompanyDefault.Location = New System.Drawing.Point(366, 116)
        Me.lblCompanyDefault.Name = "lblCompanyDefault"
        Me.lblCompanyDefault.Size = New System.Drawing.Size(112, 13)
        Me.lblCompanyDefault.TabIndex = 50
        Me.lblCompanyDefault.Text = "Company Default:"
        '
        'txtSlogan
        '
        Me.txtSlogan.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSlogan.Location = New System.Drawing.Point(444, 161)
        Me.txtSlogan.Masked = MaskedTextBox.Mask.None
        Me.txtSlogan.MaxLength = 200
        Me.txtSlogan.Name = "txtSlogan"
        Me.txtSlogan.Size = New System.Drawing.Size(243, 20)
        Me.txtSlogan.TabIndex = 47
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(388, 163)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 13)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "Slogan:"
        '
        'txtPhone
        '
        Me.txtPhone.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPhone.Location = New System.Drawing.Point(483, 9)
        Me.txtPhone.Masked = MaskedTextBox.Mask.None
        Me.txtPhone.MaxLength = 50
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(160, 20)
        Me.txtPhone.TabIndex = 4
        '
        'txtCity
        '
        Me.txtCity.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtCity.Location = New System.Drawing.Point(87, 204)
        Me.txtCity.Masked = MaskedTextBox.Mask.None
        Me.txtCity.MaxLength = 50
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(160, 20)
        Me.txtCity.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(33, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Name:"
        '
        'tmrSearcher
        '
        Me.tmrSearcher.Interval = 120000
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'page_reload
        '
        Me.page_reload.Interval = 120000
        '
        'btnExit
        '
        Me.btnExit.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(306, 454)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(61, 30)
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lblSaveResults)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(941, 38)
        Me.KryptonPanel1.TabIndex = 75
        '
        'txtGPSCode
        '
        Me.txtGPSCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGPSCode.Location = New System.Drawing.Point(87, 146)
        Me.txtGPSCode.Masked = MaskedTextBox.Mask.None
        Me.txtGPSCode.MaxLength = 400
        Me.txtGPSCode.Multiline = True
        Me.txtGPSCode.Name = "txtGPSCode"
        Me.txtGPSCode.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtGPSCode.Size = New System.Drawing.Size(273, 45)
        Me.txtGPSCode.TabIndex = 107
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 146)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(70, 13)
        Me.Label11.TabIndex = 108
        Me.Label11.Text = "GPS Code:"
        '
        'UICompany
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(941, 495)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.lvResults)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UICompany"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Company Details"
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.pnlPicture.ResumeLayout(False)
        Me.pnlPicture.PerformLayout()
        CType(Me.PicStudent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtname As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboCountry As Stimulsoft.Controls.StiComboBox
    Friend WithEvents txtEmail As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtAddress As MaskedTextBox.MaskedTextBox
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents txtFax As MaskedTextBox.MaskedTextBox
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents lblFax As System.Windows.Forms.Label
    Friend WithEvents lblCategory As System.Windows.Forms.Label
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents txtPhone As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtCity As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tmrSearcher As System.Windows.Forms.Timer
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents page_reload As System.Windows.Forms.Timer
    Friend WithEvents btnExit As Button

    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel

    Friend WithEvents txtSlogan As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents lblCompanyDefault As Label
    Friend WithEvents cboCompanyDefault As ComboBox
    Friend WithEvents txtSSNO As MaskedTextBox.MaskedTextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents txtSSFileNo As TextBox
    Friend WithEvents txtTaxFileNo As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents txtIncomeTaxNo As TextBox
    Friend WithEvents pnlPicture As Panel
    Friend WithEvents PicStudent As PictureBox
    Friend WithEvents lblloadimg As LinkLabel
    Friend WithEvents lblfileName As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label6 As Label
    Friend WithEvents txtVATRegNo As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents txtTierNo As TextBox
    Friend WithEvents txtGPSCode As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label11 As Label
End Class
