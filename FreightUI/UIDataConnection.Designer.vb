<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIDataConnection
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
        Me.gbDatasourceInfo = New System.Windows.Forms.GroupBox()
        Me.rbXML = New System.Windows.Forms.RadioButton()
        Me.rbRegistry = New System.Windows.Forms.RadioButton()
        Me.lkbClear = New System.Windows.Forms.LinkLabel()
        Me.lkbTestConnection = New System.Windows.Forms.LinkLabel()
        Me.groupBox2 = New System.Windows.Forms.GroupBox()
        Me.label4 = New System.Windows.Forms.Label()
        Me.txtPassword = New Stimulsoft.Controls.StiTextBox()
        Me.label5 = New System.Windows.Forms.Label()
        Me.txtUsername = New Stimulsoft.Controls.StiTextBox()
        Me.txtPort = New Stimulsoft.Controls.StiTextBox()
        Me.txtAddress = New Stimulsoft.Controls.StiTextBox()
        Me.txtDatabase = New Stimulsoft.Controls.StiTextBox()
        Me.label3 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.tmrSaving = New System.Windows.Forms.Timer(Me.components)
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.lblClearRemote = New System.Windows.Forms.LinkLabel()
        Me.lbltextRemote = New System.Windows.Forms.LinkLabel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtRemotePassword = New Stimulsoft.Controls.StiTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtRemoteUsername = New Stimulsoft.Controls.StiTextBox()
        Me.txtRemotePort = New Stimulsoft.Controls.StiTextBox()
        Me.txtremotehost = New Stimulsoft.Controls.StiTextBox()
        Me.txtRemoteDatabase = New Stimulsoft.Controls.StiTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.lnkClearDoc = New System.Windows.Forms.LinkLabel()
        Me.lnkDocTest = New System.Windows.Forms.LinkLabel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtDocPassword = New Stimulsoft.Controls.StiTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtDocUsername = New Stimulsoft.Controls.StiTextBox()
        Me.txtDocPort = New Stimulsoft.Controls.StiTextBox()
        Me.txtDochost = New Stimulsoft.Controls.StiTextBox()
        Me.txtDocDB = New Stimulsoft.Controls.StiTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.gbDatasourceInfo.SuspendLayout()
        Me.groupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbDatasourceInfo
        '
        Me.gbDatasourceInfo.BackColor = System.Drawing.Color.Transparent
        Me.gbDatasourceInfo.Controls.Add(Me.rbXML)
        Me.gbDatasourceInfo.Controls.Add(Me.rbRegistry)
        Me.gbDatasourceInfo.Controls.Add(Me.lkbClear)
        Me.gbDatasourceInfo.Controls.Add(Me.lkbTestConnection)
        Me.gbDatasourceInfo.Controls.Add(Me.groupBox2)
        Me.gbDatasourceInfo.Controls.Add(Me.txtPort)
        Me.gbDatasourceInfo.Controls.Add(Me.txtAddress)
        Me.gbDatasourceInfo.Controls.Add(Me.txtDatabase)
        Me.gbDatasourceInfo.Controls.Add(Me.label3)
        Me.gbDatasourceInfo.Controls.Add(Me.label2)
        Me.gbDatasourceInfo.Controls.Add(Me.label1)
        Me.gbDatasourceInfo.Location = New System.Drawing.Point(12, 12)
        Me.gbDatasourceInfo.Name = "gbDatasourceInfo"
        Me.gbDatasourceInfo.Size = New System.Drawing.Size(326, 299)
        Me.gbDatasourceInfo.TabIndex = 2
        Me.gbDatasourceInfo.TabStop = False
        Me.gbDatasourceInfo.Text = "Local Datasource Information"
        '
        'rbXML
        '
        Me.rbXML.AutoSize = True
        Me.rbXML.Checked = True
        Me.rbXML.Location = New System.Drawing.Point(102, 20)
        Me.rbXML.Name = "rbXML"
        Me.rbXML.Size = New System.Drawing.Size(71, 19)
        Me.rbXML.TabIndex = 31
        Me.rbXML.TabStop = True
        Me.rbXML.Text = "XML File"
        Me.rbXML.UseVisualStyleBackColor = True
        '
        'rbRegistry
        '
        Me.rbRegistry.AutoSize = True
        Me.rbRegistry.Location = New System.Drawing.Point(194, 20)
        Me.rbRegistry.Name = "rbRegistry"
        Me.rbRegistry.Size = New System.Drawing.Size(70, 19)
        Me.rbRegistry.TabIndex = 31
        Me.rbRegistry.Text = "Registry"
        Me.rbRegistry.UseVisualStyleBackColor = True
        Me.rbRegistry.Visible = False
        '
        'lkbClear
        '
        Me.lkbClear.AutoSize = True
        Me.lkbClear.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkbClear.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lkbClear.Location = New System.Drawing.Point(212, 267)
        Me.lkbClear.Name = "lkbClear"
        Me.lkbClear.Size = New System.Drawing.Size(76, 18)
        Me.lkbClear.TabIndex = 4
        Me.lkbClear.TabStop = True
        Me.lkbClear.Text = "[ Clear ]"
        '
        'lkbTestConnection
        '
        Me.lkbTestConnection.AutoSize = True
        Me.lkbTestConnection.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkbTestConnection.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lkbTestConnection.Location = New System.Drawing.Point(30, 267)
        Me.lkbTestConnection.Name = "lkbTestConnection"
        Me.lkbTestConnection.Size = New System.Drawing.Size(167, 18)
        Me.lkbTestConnection.TabIndex = 4
        Me.lkbTestConnection.TabStop = True
        Me.lkbTestConnection.Text = "[ Test Connection ]"
        '
        'groupBox2
        '
        Me.groupBox2.Controls.Add(Me.label4)
        Me.groupBox2.Controls.Add(Me.txtPassword)
        Me.groupBox2.Controls.Add(Me.label5)
        Me.groupBox2.Controls.Add(Me.txtUsername)
        Me.groupBox2.Location = New System.Drawing.Point(6, 159)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Size = New System.Drawing.Size(305, 100)
        Me.groupBox2.TabIndex = 3
        Me.groupBox2.TabStop = False
        Me.groupBox2.Text = "User Authentication"
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Location = New System.Drawing.Point(28, 29)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(66, 15)
        Me.label4.TabIndex = 0
        Me.label4.Text = "Username"
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(96, 69)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtPassword.Size = New System.Drawing.Size(186, 21)
        Me.txtPassword.TabIndex = 32
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Location = New System.Drawing.Point(31, 69)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(63, 15)
        Me.label5.TabIndex = 0
        Me.label5.Text = "Password"
        '
        'txtUsername
        '
        Me.txtUsername.Location = New System.Drawing.Point(96, 29)
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.Size = New System.Drawing.Size(186, 21)
        Me.txtUsername.TabIndex = 31
        Me.txtUsername.Text = "root"
        '
        'txtPort
        '
        Me.txtPort.Location = New System.Drawing.Point(102, 131)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(186, 21)
        Me.txtPort.TabIndex = 30
        Me.txtPort.Text = "3307"
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(102, 61)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(186, 21)
        Me.txtAddress.TabIndex = 29
        Me.txtAddress.Text = "localhost"
        '
        'txtDatabase
        '
        Me.txtDatabase.Location = New System.Drawing.Point(102, 98)
        Me.txtDatabase.Name = "txtDatabase"
        Me.txtDatabase.Size = New System.Drawing.Size(186, 21)
        Me.txtDatabase.TabIndex = 2
        Me.txtDatabase.Text = "elritra"
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Location = New System.Drawing.Point(65, 131)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(29, 15)
        Me.label3.TabIndex = 0
        Me.label3.Text = "Port"
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Location = New System.Drawing.Point(33, 98)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(61, 15)
        Me.label2.TabIndex = 0
        Me.label2.Text = "Database"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(12, 61)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(81, 15)
        Me.label1.TabIndex = 0
        Me.label1.Text = "Host Address"
        '
        'tmrSaving
        '
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(66, 317)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 3
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(308, 317)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 4
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.lblClearRemote)
        Me.GroupBox1.Controls.Add(Me.lbltextRemote)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.txtRemotePort)
        Me.GroupBox1.Controls.Add(Me.txtremotehost)
        Me.GroupBox1.Controls.Add(Me.txtRemoteDatabase)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Location = New System.Drawing.Point(348, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(326, 299)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Remote Datasource Information"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(102, 20)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(71, 19)
        Me.RadioButton1.TabIndex = 31
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "XML File"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(191, 20)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(70, 19)
        Me.RadioButton2.TabIndex = 31
        Me.RadioButton2.Text = "Registry"
        Me.RadioButton2.UseVisualStyleBackColor = True
        Me.RadioButton2.Visible = False
        '
        'lblClearRemote
        '
        Me.lblClearRemote.AutoSize = True
        Me.lblClearRemote.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClearRemote.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lblClearRemote.Location = New System.Drawing.Point(215, 267)
        Me.lblClearRemote.Name = "lblClearRemote"
        Me.lblClearRemote.Size = New System.Drawing.Size(76, 18)
        Me.lblClearRemote.TabIndex = 4
        Me.lblClearRemote.TabStop = True
        Me.lblClearRemote.Text = "[ Clear ]"
        '
        'lbltextRemote
        '
        Me.lbltextRemote.AutoSize = True
        Me.lbltextRemote.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltextRemote.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lbltextRemote.Location = New System.Drawing.Point(33, 267)
        Me.lbltextRemote.Name = "lbltextRemote"
        Me.lbltextRemote.Size = New System.Drawing.Size(167, 18)
        Me.lbltextRemote.TabIndex = 4
        Me.lbltextRemote.TabStop = True
        Me.lbltextRemote.Text = "[ Test Connection ]"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.txtRemotePassword)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.txtRemoteUsername)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 159)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(297, 100)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "User Authentication"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(28, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 15)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Username"
        '
        'txtRemotePassword
        '
        Me.txtRemotePassword.Location = New System.Drawing.Point(96, 69)
        Me.txtRemotePassword.Name = "txtRemotePassword"
        Me.txtRemotePassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtRemotePassword.Size = New System.Drawing.Size(179, 21)
        Me.txtRemotePassword.TabIndex = 32
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(31, 69)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 15)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Password"
        '
        'txtRemoteUsername
        '
        Me.txtRemoteUsername.Location = New System.Drawing.Point(96, 29)
        Me.txtRemoteUsername.Name = "txtRemoteUsername"
        Me.txtRemoteUsername.Size = New System.Drawing.Size(179, 21)
        Me.txtRemoteUsername.TabIndex = 31
        Me.txtRemoteUsername.Text = "root"
        '
        'txtRemotePort
        '
        Me.txtRemotePort.Location = New System.Drawing.Point(102, 131)
        Me.txtRemotePort.Name = "txtRemotePort"
        Me.txtRemotePort.Size = New System.Drawing.Size(179, 21)
        Me.txtRemotePort.TabIndex = 30
        Me.txtRemotePort.Text = "3307"
        '
        'txtremotehost
        '
        Me.txtremotehost.Location = New System.Drawing.Point(102, 61)
        Me.txtremotehost.Name = "txtremotehost"
        Me.txtremotehost.Size = New System.Drawing.Size(179, 21)
        Me.txtremotehost.TabIndex = 29
        Me.txtremotehost.Text = "localhost"
        '
        'txtRemoteDatabase
        '
        Me.txtRemoteDatabase.Location = New System.Drawing.Point(102, 98)
        Me.txtRemoteDatabase.Name = "txtRemoteDatabase"
        Me.txtRemoteDatabase.Size = New System.Drawing.Size(179, 21)
        Me.txtRemoteDatabase.TabIndex = 2
        Me.txtRemoteDatabase.Text = "elritra"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(65, 131)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 15)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Port"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(33, 98)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 15)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Database"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 61)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(81, 15)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Host Address"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.RadioButton3)
        Me.GroupBox4.Controls.Add(Me.RadioButton4)
        Me.GroupBox4.Controls.Add(Me.lnkClearDoc)
        Me.GroupBox4.Controls.Add(Me.lnkDocTest)
        Me.GroupBox4.Controls.Add(Me.GroupBox5)
        Me.GroupBox4.Controls.Add(Me.txtDocPort)
        Me.GroupBox4.Controls.Add(Me.txtDochost)
        Me.GroupBox4.Controls.Add(Me.txtDocDB)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Location = New System.Drawing.Point(693, 21)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(326, 299)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Document Management Connections"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Location = New System.Drawing.Point(102, 20)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(71, 19)
        Me.RadioButton3.TabIndex = 31
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "XML File"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(191, 20)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(70, 19)
        Me.RadioButton4.TabIndex = 31
        Me.RadioButton4.Text = "Registry"
        Me.RadioButton4.UseVisualStyleBackColor = True
        Me.RadioButton4.Visible = False
        '
        'lnkClearDoc
        '
        Me.lnkClearDoc.AutoSize = True
        Me.lnkClearDoc.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkClearDoc.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkClearDoc.Location = New System.Drawing.Point(215, 267)
        Me.lnkClearDoc.Name = "lnkClearDoc"
        Me.lnkClearDoc.Size = New System.Drawing.Size(76, 18)
        Me.lnkClearDoc.TabIndex = 4
        Me.lnkClearDoc.TabStop = True
        Me.lnkClearDoc.Text = "[ Clear ]"
        '
        'lnkDocTest
        '
        Me.lnkDocTest.AutoSize = True
        Me.lnkDocTest.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkDocTest.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkDocTest.Location = New System.Drawing.Point(33, 267)
        Me.lnkDocTest.Name = "lnkDocTest"
        Me.lnkDocTest.Size = New System.Drawing.Size(167, 18)
        Me.lnkDocTest.TabIndex = 4
        Me.lnkDocTest.TabStop = True
        Me.lnkDocTest.Text = "[ Test Connection ]"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.txtDocPassword)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.txtDocUsername)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 159)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(297, 100)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "User Authentication"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(28, 29)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(66, 15)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Username"
        '
        'txtDocPassword
        '
        Me.txtDocPassword.Location = New System.Drawing.Point(96, 69)
        Me.txtDocPassword.Name = "txtDocPassword"
        Me.txtDocPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(35)
        Me.txtDocPassword.Size = New System.Drawing.Size(179, 21)
        Me.txtDocPassword.TabIndex = 32
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(31, 69)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(63, 15)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Password"
        '
        'txtDocUsername
        '
        Me.txtDocUsername.Location = New System.Drawing.Point(96, 29)
        Me.txtDocUsername.Name = "txtDocUsername"
        Me.txtDocUsername.Size = New System.Drawing.Size(179, 21)
        Me.txtDocUsername.TabIndex = 31
        Me.txtDocUsername.Text = "root"
        '
        'txtDocPort
        '
        Me.txtDocPort.Location = New System.Drawing.Point(102, 131)
        Me.txtDocPort.Name = "txtDocPort"
        Me.txtDocPort.Size = New System.Drawing.Size(179, 21)
        Me.txtDocPort.TabIndex = 30
        Me.txtDocPort.Text = "3307"
        '
        'txtDochost
        '
        Me.txtDochost.Location = New System.Drawing.Point(102, 61)
        Me.txtDochost.Name = "txtDochost"
        Me.txtDochost.Size = New System.Drawing.Size(179, 21)
        Me.txtDochost.TabIndex = 29
        Me.txtDochost.Text = "localhost"
        '
        'txtDocDB
        '
        Me.txtDocDB.Location = New System.Drawing.Point(102, 98)
        Me.txtDocDB.Name = "txtDocDB"
        Me.txtDocDB.Size = New System.Drawing.Size(179, 21)
        Me.txtDocDB.TabIndex = 2
        Me.txtDocDB.Text = "documentmanagement"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(65, 131)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 15)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Port"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(33, 98)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(61, 15)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Database"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 61)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(81, 15)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Host Address"
        '
        'UIDataConnection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1039, 352)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.gbDatasourceInfo)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UIDataConnection"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Database Connection"
        Me.gbDatasourceInfo.ResumeLayout(False)
        Me.gbDatasourceInfo.PerformLayout()
        Me.groupBox2.ResumeLayout(False)
        Me.groupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents gbDatasourceInfo As System.Windows.Forms.GroupBox
    Private WithEvents lkbClear As System.Windows.Forms.LinkLabel
    Private WithEvents lkbTestConnection As System.Windows.Forms.LinkLabel
    Private WithEvents groupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents txtPassword As Stimulsoft.Controls.StiTextBox
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents txtUsername As Stimulsoft.Controls.StiTextBox
    Private WithEvents txtPort As Stimulsoft.Controls.StiTextBox
    Private WithEvents txtAddress As Stimulsoft.Controls.StiTextBox
    Private WithEvents txtDatabase As Stimulsoft.Controls.StiTextBox
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents tmrSaving As System.Windows.Forms.Timer
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents rbXML As System.Windows.Forms.RadioButton
    Friend WithEvents rbRegistry As System.Windows.Forms.RadioButton
    Private WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Private WithEvents lblClearRemote As System.Windows.Forms.LinkLabel
    Private WithEvents lbltextRemote As System.Windows.Forms.LinkLabel
    Private WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Private WithEvents Label6 As System.Windows.Forms.Label
    Private WithEvents txtRemotePassword As Stimulsoft.Controls.StiTextBox
    Private WithEvents Label7 As System.Windows.Forms.Label
    Private WithEvents txtRemoteUsername As Stimulsoft.Controls.StiTextBox
    Private WithEvents txtRemotePort As Stimulsoft.Controls.StiTextBox
    Private WithEvents txtremotehost As Stimulsoft.Controls.StiTextBox
    Private WithEvents txtRemoteDatabase As Stimulsoft.Controls.StiTextBox
    Private WithEvents Label8 As System.Windows.Forms.Label
    Private WithEvents Label9 As System.Windows.Forms.Label
    Private WithEvents Label10 As System.Windows.Forms.Label
    Private WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Private WithEvents lnkClearDoc As System.Windows.Forms.LinkLabel
    Private WithEvents lnkDocTest As System.Windows.Forms.LinkLabel
    Private WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Private WithEvents Label11 As System.Windows.Forms.Label
    Private WithEvents txtDocPassword As Stimulsoft.Controls.StiTextBox
    Private WithEvents Label12 As System.Windows.Forms.Label
    Private WithEvents txtDocUsername As Stimulsoft.Controls.StiTextBox
    Private WithEvents txtDocPort As Stimulsoft.Controls.StiTextBox
    Private WithEvents txtDochost As Stimulsoft.Controls.StiTextBox
    Private WithEvents txtDocDB As Stimulsoft.Controls.StiTextBox
    Private WithEvents Label13 As System.Windows.Forms.Label
    Private WithEvents Label14 As System.Windows.Forms.Label
    Private WithEvents Label15 As System.Windows.Forms.Label
End Class
