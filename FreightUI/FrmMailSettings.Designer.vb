Imports ComponentFactory.Krypton.Toolkit

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMailSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMailSettings))
        Me.GroupBoxMain = New System.Windows.Forms.GroupBox()
        Me.CheckBoxSMTPSSLMode = New System.Windows.Forms.CheckBox()
        Me.TextBoxIMAPServer = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CheckBoxIMAPSSLMode = New System.Windows.Forms.CheckBox()
        Me.TextBoxPassword = New System.Windows.Forms.TextBox()
        Me.LabelPassword = New System.Windows.Forms.Label()
        Me.TextBoxUserID = New System.Windows.Forms.TextBox()
        Me.LabelUserID = New System.Windows.Forms.Label()
        Me.TextBoxEMailAddress = New System.Windows.Forms.TextBox()
        Me.LabelMailAddress = New System.Windows.Forms.Label()
        Me.TextBoxDisplayName = New System.Windows.Forms.TextBox()
        Me.LabelDisplayName = New System.Windows.Forms.Label()
        Me.LabelOut = New System.Windows.Forms.Label()
        Me.TextBoxSMTPOutPort = New System.Windows.Forms.TextBox()
        Me.TextBoxIMAPInPort = New System.Windows.Forms.TextBox()
        Me.LabelIn = New System.Windows.Forms.Label()
        Me.TextBoxSMTPMailServer = New System.Windows.Forms.TextBox()
        Me.LabelMailServer = New System.Windows.Forms.Label()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonApply = New System.Windows.Forms.Button()
        Me.GroupBoxMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBoxMain
        '
        Me.GroupBoxMain.Controls.Add(Me.CheckBoxSMTPSSLMode)
        Me.GroupBoxMain.Controls.Add(Me.TextBoxIMAPServer)
        Me.GroupBoxMain.Controls.Add(Me.Label1)
        Me.GroupBoxMain.Controls.Add(Me.KryptonLabel1)
        Me.GroupBoxMain.Controls.Add(Me.CheckBoxIMAPSSLMode)
        Me.GroupBoxMain.Controls.Add(Me.TextBoxPassword)
        Me.GroupBoxMain.Controls.Add(Me.LabelPassword)
        Me.GroupBoxMain.Controls.Add(Me.TextBoxUserID)
        Me.GroupBoxMain.Controls.Add(Me.LabelUserID)
        Me.GroupBoxMain.Controls.Add(Me.TextBoxEMailAddress)
        Me.GroupBoxMain.Controls.Add(Me.LabelMailAddress)
        Me.GroupBoxMain.Controls.Add(Me.TextBoxDisplayName)
        Me.GroupBoxMain.Controls.Add(Me.LabelDisplayName)
        Me.GroupBoxMain.Controls.Add(Me.LabelOut)
        Me.GroupBoxMain.Controls.Add(Me.TextBoxSMTPOutPort)
        Me.GroupBoxMain.Controls.Add(Me.TextBoxIMAPInPort)
        Me.GroupBoxMain.Controls.Add(Me.LabelIn)
        Me.GroupBoxMain.Controls.Add(Me.TextBoxSMTPMailServer)
        Me.GroupBoxMain.Controls.Add(Me.LabelMailServer)
        Me.GroupBoxMain.Location = New System.Drawing.Point(8, 0)
        Me.GroupBoxMain.Name = "GroupBoxMain"
        Me.GroupBoxMain.Size = New System.Drawing.Size(376, 311)
        Me.GroupBoxMain.TabIndex = 0
        Me.GroupBoxMain.TabStop = False
        '
        'CheckBoxSMTPSSLMode
        '
        Me.CheckBoxSMTPSSLMode.AutoSize = True
        Me.CheckBoxSMTPSSLMode.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxSMTPSSLMode.Checked = True
        Me.CheckBoxSMTPSSLMode.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxSMTPSSLMode.Location = New System.Drawing.Point(13, 75)
        Me.CheckBoxSMTPSSLMode.Name = "CheckBoxSMTPSSLMode"
        Me.CheckBoxSMTPSSLMode.Size = New System.Drawing.Size(167, 18)
        Me.CheckBoxSMTPSSLMode.TabIndex = 18
        Me.CheckBoxSMTPSSLMode.Text = "SMTP SSL Mode             "
        Me.CheckBoxSMTPSSLMode.UseVisualStyleBackColor = True
        '
        'TextBoxIMAPServer
        '
        Me.TextBoxIMAPServer.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBoxIMAPServer.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.TextBoxIMAPServer.Location = New System.Drawing.Point(130, 114)
        Me.TextBoxIMAPServer.MaxLength = 100
        Me.TextBoxIMAPServer.Name = "TextBoxIMAPServer"
        Me.TextBoxIMAPServer.Size = New System.Drawing.Size(240, 22)
        Me.TextBoxIMAPServer.TabIndex = 17
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 114)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 14)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "IMAP Mail Server"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(184, 47)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(81, 20)
        Me.KryptonLabel1.TabIndex = 15
        Me.KryptonLabel1.Values.Text = "(SMTP - 587)"
        '
        'CheckBoxIMAPSSLMode
        '
        Me.CheckBoxIMAPSSLMode.AutoSize = True
        Me.CheckBoxIMAPSSLMode.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CheckBoxIMAPSSLMode.Checked = True
        Me.CheckBoxIMAPSSLMode.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxIMAPSSLMode.Location = New System.Drawing.Point(13, 175)
        Me.CheckBoxIMAPSSLMode.Name = "CheckBoxIMAPSSLMode"
        Me.CheckBoxIMAPSSLMode.Size = New System.Drawing.Size(164, 18)
        Me.CheckBoxIMAPSSLMode.TabIndex = 14
        Me.CheckBoxIMAPSSLMode.Text = "IMAP SSL Mode             "
        Me.CheckBoxIMAPSSLMode.UseVisualStyleBackColor = True
        '
        'TextBoxPassword
        '
        Me.TextBoxPassword.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBoxPassword.Font = New System.Drawing.Font("Wingdings 2", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.TextBoxPassword.ForeColor = System.Drawing.Color.Red
        Me.TextBoxPassword.Location = New System.Drawing.Point(130, 283)
        Me.TextBoxPassword.MaxLength = 100
        Me.TextBoxPassword.Name = "TextBoxPassword"
        Me.TextBoxPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(174)
        Me.TextBoxPassword.Size = New System.Drawing.Size(240, 23)
        Me.TextBoxPassword.TabIndex = 13
        '
        'LabelPassword
        '
        Me.LabelPassword.AutoSize = True
        Me.LabelPassword.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPassword.Location = New System.Drawing.Point(10, 283)
        Me.LabelPassword.Name = "LabelPassword"
        Me.LabelPassword.Size = New System.Drawing.Size(58, 14)
        Me.LabelPassword.TabIndex = 12
        Me.LabelPassword.Text = "Password"
        '
        'TextBoxUserID
        '
        Me.TextBoxUserID.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBoxUserID.Location = New System.Drawing.Point(130, 259)
        Me.TextBoxUserID.MaxLength = 100
        Me.TextBoxUserID.Name = "TextBoxUserID"
        Me.TextBoxUserID.Size = New System.Drawing.Size(240, 22)
        Me.TextBoxUserID.TabIndex = 11
        '
        'LabelUserID
        '
        Me.LabelUserID.AutoSize = True
        Me.LabelUserID.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelUserID.Location = New System.Drawing.Point(10, 259)
        Me.LabelUserID.Name = "LabelUserID"
        Me.LabelUserID.Size = New System.Drawing.Size(47, 14)
        Me.LabelUserID.TabIndex = 10
        Me.LabelUserID.Text = "User ID"
        '
        'TextBoxEMailAddress
        '
        Me.TextBoxEMailAddress.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBoxEMailAddress.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.TextBoxEMailAddress.Location = New System.Drawing.Point(130, 227)
        Me.TextBoxEMailAddress.MaxLength = 100
        Me.TextBoxEMailAddress.Name = "TextBoxEMailAddress"
        Me.TextBoxEMailAddress.Size = New System.Drawing.Size(240, 22)
        Me.TextBoxEMailAddress.TabIndex = 9
        '
        'LabelMailAddress
        '
        Me.LabelMailAddress.AutoSize = True
        Me.LabelMailAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMailAddress.Location = New System.Drawing.Point(10, 227)
        Me.LabelMailAddress.Name = "LabelMailAddress"
        Me.LabelMailAddress.Size = New System.Drawing.Size(73, 14)
        Me.LabelMailAddress.TabIndex = 8
        Me.LabelMailAddress.Text = "Mail Address"
        '
        'TextBoxDisplayName
        '
        Me.TextBoxDisplayName.Location = New System.Drawing.Point(130, 203)
        Me.TextBoxDisplayName.MaxLength = 100
        Me.TextBoxDisplayName.Name = "TextBoxDisplayName"
        Me.TextBoxDisplayName.Size = New System.Drawing.Size(240, 22)
        Me.TextBoxDisplayName.TabIndex = 7
        '
        'LabelDisplayName
        '
        Me.LabelDisplayName.AutoSize = True
        Me.LabelDisplayName.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDisplayName.Location = New System.Drawing.Point(10, 203)
        Me.LabelDisplayName.Name = "LabelDisplayName"
        Me.LabelDisplayName.Size = New System.Drawing.Size(78, 14)
        Me.LabelDisplayName.TabIndex = 6
        Me.LabelDisplayName.Text = "Display Name"
        '
        'LabelOut
        '
        Me.LabelOut.AutoSize = True
        Me.LabelOut.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelOut.Location = New System.Drawing.Point(8, 47)
        Me.LabelOut.Name = "LabelOut"
        Me.LabelOut.Size = New System.Drawing.Size(104, 14)
        Me.LabelOut.TabIndex = 4
        Me.LabelOut.Text = "Outgoing Port No"
        '
        'TextBoxSMTPOutPort
        '
        Me.TextBoxSMTPOutPort.Location = New System.Drawing.Point(128, 47)
        Me.TextBoxSMTPOutPort.MaxLength = 5
        Me.TextBoxSMTPOutPort.Name = "TextBoxSMTPOutPort"
        Me.TextBoxSMTPOutPort.Size = New System.Drawing.Size(44, 22)
        Me.TextBoxSMTPOutPort.TabIndex = 5
        Me.TextBoxSMTPOutPort.Text = "587"
        '
        'TextBoxIMAPInPort
        '
        Me.TextBoxIMAPInPort.Location = New System.Drawing.Point(130, 147)
        Me.TextBoxIMAPInPort.MaxLength = 5
        Me.TextBoxIMAPInPort.Name = "TextBoxIMAPInPort"
        Me.TextBoxIMAPInPort.Size = New System.Drawing.Size(44, 22)
        Me.TextBoxIMAPInPort.TabIndex = 3
        Me.TextBoxIMAPInPort.Text = "993"
        '
        'LabelIn
        '
        Me.LabelIn.AutoSize = True
        Me.LabelIn.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelIn.Location = New System.Drawing.Point(10, 147)
        Me.LabelIn.Name = "LabelIn"
        Me.LabelIn.Size = New System.Drawing.Size(113, 14)
        Me.LabelIn.TabIndex = 2
        Me.LabelIn.Text = "Incomming Port No"
        '
        'TextBoxSMTPMailServer
        '
        Me.TextBoxSMTPMailServer.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBoxSMTPMailServer.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.TextBoxSMTPMailServer.Location = New System.Drawing.Point(128, 16)
        Me.TextBoxSMTPMailServer.MaxLength = 100
        Me.TextBoxSMTPMailServer.Name = "TextBoxSMTPMailServer"
        Me.TextBoxSMTPMailServer.Size = New System.Drawing.Size(240, 22)
        Me.TextBoxSMTPMailServer.TabIndex = 1
        '
        'LabelMailServer
        '
        Me.LabelMailServer.AutoSize = True
        Me.LabelMailServer.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMailServer.Location = New System.Drawing.Point(8, 16)
        Me.LabelMailServer.Name = "LabelMailServer"
        Me.LabelMailServer.Size = New System.Drawing.Size(100, 14)
        Me.LabelMailServer.TabIndex = 0
        Me.LabelMailServer.Text = "SMTP Mail Server"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(192, 317)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(96, 32)
        Me.ButtonCancel.TabIndex = 1
        Me.ButtonCancel.Text = "&Cancel"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'ButtonApply
        '
        Me.ButtonApply.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ButtonApply.Location = New System.Drawing.Point(288, 317)
        Me.ButtonApply.Name = "ButtonApply"
        Me.ButtonApply.Size = New System.Drawing.Size(96, 32)
        Me.ButtonApply.TabIndex = 2
        Me.ButtonApply.Text = "&Apply"
        Me.ButtonApply.UseVisualStyleBackColor = True
        '
        'FrmMailSettings
        '
        Me.AcceptButton = Me.ButtonApply
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(390, 361)
        Me.Controls.Add(Me.ButtonApply)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.GroupBoxMain)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmMailSettings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Mail Settings"
        Me.GroupBoxMain.ResumeLayout(False)
        Me.GroupBoxMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBoxMain As System.Windows.Forms.GroupBox
    Friend WithEvents LabelMailServer As System.Windows.Forms.Label
    Friend WithEvents TextBoxSMTPMailServer As System.Windows.Forms.TextBox
    Friend WithEvents LabelOut As System.Windows.Forms.Label
    Friend WithEvents TextBoxSMTPOutPort As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxIMAPInPort As System.Windows.Forms.TextBox
    Friend WithEvents LabelIn As System.Windows.Forms.Label
    Friend WithEvents TextBoxDisplayName As System.Windows.Forms.TextBox
    Friend WithEvents LabelDisplayName As System.Windows.Forms.Label
    Friend WithEvents TextBoxPassword As System.Windows.Forms.TextBox
    Friend WithEvents LabelPassword As System.Windows.Forms.Label
    Friend WithEvents TextBoxUserID As System.Windows.Forms.TextBox
    Friend WithEvents LabelUserID As System.Windows.Forms.Label
    Friend WithEvents LabelMailAddress As System.Windows.Forms.Label
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonApply As System.Windows.Forms.Button
    Friend WithEvents TextBoxEMailAddress As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxIMAPSSLMode As System.Windows.Forms.CheckBox
    Friend WithEvents KryptonLabel1 As KryptonLabel
    Friend WithEvents TextBoxIMAPServer As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents CheckBoxSMTPSSLMode As CheckBox
End Class
