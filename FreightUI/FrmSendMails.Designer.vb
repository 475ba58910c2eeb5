<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSendMails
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSendMails))
        Me.LabelTo = New System.Windows.Forms.Label
        Me.TextBoxTo = New System.Windows.Forms.TextBox
        Me.LabelBcc = New System.Windows.Forms.Label
        Me.TextBoxBcc = New System.Windows.Forms.TextBox
        Me.LabelSubject = New System.Windows.Forms.Label
        Me.TextBoxSubject = New System.Windows.Forms.TextBox
        Me.LabelEmailMessage = New System.Windows.Forms.Label
        Me.PictureBoxAnimate = New System.Windows.Forms.PictureBox
        Me.ButtonSend = New System.Windows.Forms.Button
        Me.ButtonClear = New System.Windows.Forms.Button
        Me.TextBoxCc = New System.Windows.Forms.TextBox
        Me.LabelCc = New System.Windows.Forms.Label
        Me.LabelDocName = New System.Windows.Forms.Label
        Me.LinkLabelAdd = New System.Windows.Forms.LinkLabel
        Me.LinkLabelRemove = New System.Windows.Forms.LinkLabel
        Me.BWorker = New System.ComponentModel.BackgroundWorker
        Me.OpenFile = New System.Windows.Forms.OpenFileDialog
        Me.TextBoxMail = New System.Windows.Forms.TextBox
        Me.cboTo = New Stimulsoft.Controls.StiComboBox
        Me.lblMailgroup = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        CType(Me.PictureBoxAnimate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LabelTo
        '
        Me.LabelTo.AutoSize = True
        Me.LabelTo.Location = New System.Drawing.Point(8, 8)
        Me.LabelTo.Name = "LabelTo"
        Me.LabelTo.Size = New System.Drawing.Size(30, 14)
        Me.LabelTo.TabIndex = 0
        Me.LabelTo.Text = "&To :"
        '
        'TextBoxTo
        '
        Me.TextBoxTo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.TextBoxTo.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.TextBoxTo.Location = New System.Drawing.Point(48, 8)
        Me.TextBoxTo.MaxLength = 10000
        Me.TextBoxTo.Name = "TextBoxTo"
        Me.TextBoxTo.Size = New System.Drawing.Size(375, 22)
        Me.TextBoxTo.TabIndex = 1
        '
        'LabelBcc
        '
        Me.LabelBcc.AutoSize = True
        Me.LabelBcc.Location = New System.Drawing.Point(8, 43)
        Me.LabelBcc.Name = "LabelBcc"
        Me.LabelBcc.Size = New System.Drawing.Size(34, 14)
        Me.LabelBcc.TabIndex = 2
        Me.LabelBcc.Text = "&Bcc :"
        '
        'TextBoxBcc
        '
        Me.TextBoxBcc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxBcc.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.TextBoxBcc.Location = New System.Drawing.Point(48, 43)
        Me.TextBoxBcc.MaxLength = 10000
        Me.TextBoxBcc.Name = "TextBoxBcc"
        Me.TextBoxBcc.Size = New System.Drawing.Size(375, 22)
        Me.TextBoxBcc.TabIndex = 2
        '
        'LabelSubject
        '
        Me.LabelSubject.AutoSize = True
        Me.LabelSubject.Location = New System.Drawing.Point(8, 112)
        Me.LabelSubject.Name = "LabelSubject"
        Me.LabelSubject.Size = New System.Drawing.Size(61, 14)
        Me.LabelSubject.TabIndex = 6
        Me.LabelSubject.Text = "S&ubject :-"
        '
        'TextBoxSubject
        '
        Me.TextBoxSubject.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxSubject.Location = New System.Drawing.Point(72, 112)
        Me.TextBoxSubject.MaxLength = 10000
        Me.TextBoxSubject.Name = "TextBoxSubject"
        Me.TextBoxSubject.Size = New System.Drawing.Size(650, 22)
        Me.TextBoxSubject.TabIndex = 4
        '
        'LabelEmailMessage
        '
        Me.LabelEmailMessage.AutoSize = True
        Me.LabelEmailMessage.ForeColor = System.Drawing.Color.Blue
        Me.LabelEmailMessage.Location = New System.Drawing.Point(13, 141)
        Me.LabelEmailMessage.Name = "LabelEmailMessage"
        Me.LabelEmailMessage.Size = New System.Drawing.Size(92, 14)
        Me.LabelEmailMessage.TabIndex = 8
        Me.LabelEmailMessage.Text = "Email Message :"
        '
        'PictureBoxAnimate
        '
        Me.PictureBoxAnimate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBoxAnimate.Image = CType(resources.GetObject("PictureBoxAnimate.Image"), System.Drawing.Image)
        Me.PictureBoxAnimate.Location = New System.Drawing.Point(16, 524)
        Me.PictureBoxAnimate.Name = "PictureBoxAnimate"
        Me.PictureBoxAnimate.Size = New System.Drawing.Size(258, 88)
        Me.PictureBoxAnimate.TabIndex = 8
        Me.PictureBoxAnimate.TabStop = False
        '
        'ButtonSend
        '
        Me.ButtonSend.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonSend.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ButtonSend.Enabled = False
        Me.ButtonSend.Image = CType(resources.GetObject("ButtonSend.Image"), System.Drawing.Image)
        Me.ButtonSend.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ButtonSend.Location = New System.Drawing.Point(521, 524)
        Me.ButtonSend.Name = "ButtonSend"
        Me.ButtonSend.Size = New System.Drawing.Size(80, 88)
        Me.ButtonSend.TabIndex = 7
        Me.ButtonSend.Text = "    &Send"
        Me.ButtonSend.UseVisualStyleBackColor = True
        '
        'ButtonClear
        '
        Me.ButtonClear.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonClear.Location = New System.Drawing.Point(632, 526)
        Me.ButtonClear.Name = "ButtonClear"
        Me.ButtonClear.Size = New System.Drawing.Size(96, 32)
        Me.ButtonClear.TabIndex = 8
        Me.ButtonClear.Text = "&Clear"
        Me.ButtonClear.UseVisualStyleBackColor = True
        '
        'TextBoxCc
        '
        Me.TextBoxCc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxCc.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.TextBoxCc.Location = New System.Drawing.Point(48, 76)
        Me.TextBoxCc.MaxLength = 10000
        Me.TextBoxCc.Name = "TextBoxCc"
        Me.TextBoxCc.Size = New System.Drawing.Size(675, 22)
        Me.TextBoxCc.TabIndex = 3
        '
        'LabelCc
        '
        Me.LabelCc.AutoSize = True
        Me.LabelCc.Location = New System.Drawing.Point(8, 76)
        Me.LabelCc.Name = "LabelCc"
        Me.LabelCc.Size = New System.Drawing.Size(32, 14)
        Me.LabelCc.TabIndex = 4
        Me.LabelCc.Text = "&Cc :-"
        '
        'LabelDocName
        '
        Me.LabelDocName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelDocName.AutoSize = True
        Me.LabelDocName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDocName.Location = New System.Drawing.Point(80, 528)
        Me.LabelDocName.Name = "LabelDocName"
        Me.LabelDocName.Size = New System.Drawing.Size(100, 13)
        Me.LabelDocName.TabIndex = 10
        Me.LabelDocName.Text = "Document Name"
        '
        'LinkLabelAdd
        '
        Me.LinkLabelAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelAdd.AutoSize = True
        Me.LinkLabelAdd.Location = New System.Drawing.Point(88, 544)
        Me.LinkLabelAdd.Name = "LinkLabelAdd"
        Me.LinkLabelAdd.Size = New System.Drawing.Size(29, 14)
        Me.LinkLabelAdd.TabIndex = 6
        Me.LinkLabelAdd.TabStop = True
        Me.LinkLabelAdd.Text = "Add"
        '
        'LinkLabelRemove
        '
        Me.LinkLabelRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LinkLabelRemove.AutoSize = True
        Me.LinkLabelRemove.Location = New System.Drawing.Point(123, 545)
        Me.LinkLabelRemove.Name = "LinkLabelRemove"
        Me.LinkLabelRemove.Size = New System.Drawing.Size(51, 14)
        Me.LinkLabelRemove.TabIndex = 9
        Me.LinkLabelRemove.TabStop = True
        Me.LinkLabelRemove.Text = "Remove"
        '
        'BWorker
        '
        Me.BWorker.WorkerReportsProgress = True
        Me.BWorker.WorkerSupportsCancellation = True
        '
        'OpenFile
        '
        Me.OpenFile.FileName = "OpenFileDialog1"
        '
        'TextBoxMail
        '
        Me.TextBoxMail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxMail.Location = New System.Drawing.Point(16, 163)
        Me.TextBoxMail.Multiline = True
        Me.TextBoxMail.Name = "TextBoxMail"
        Me.TextBoxMail.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxMail.Size = New System.Drawing.Size(712, 350)
        Me.TextBoxMail.TabIndex = 5
        '
        'cboTo
        '
        Me.cboTo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboTo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTo.FormattingEnabled = True
        Me.cboTo.Location = New System.Drawing.Point(125, 2)
        Me.cboTo.Name = "cboTo"
        Me.cboTo.Size = New System.Drawing.Size(172, 27)
        Me.cboTo.Sorted = True
        Me.cboTo.TabIndex = 0
        '
        'lblMailgroup
        '
        Me.lblMailgroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMailgroup.AutoSize = True
        Me.lblMailgroup.Location = New System.Drawing.Point(17, 6)
        Me.lblMailgroup.Name = "lblMailgroup"
        Me.lblMailgroup.Size = New System.Drawing.Size(46, 18)
        Me.lblMailgroup.TabIndex = 16
        Me.lblMailgroup.Text = "Select"
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.Teal
        Me.Panel1.Controls.Add(Me.lblMailgroup)
        Me.Panel1.Controls.Add(Me.cboTo)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel1.Location = New System.Drawing.Point(434, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(300, 29)
        Me.Panel1.TabIndex = 0
        '
        'FrmSendMails
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(742, 616)
        Me.Controls.Add(Me.ButtonClear)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TextBoxMail)
        Me.Controls.Add(Me.LinkLabelRemove)
        Me.Controls.Add(Me.LinkLabelAdd)
        Me.Controls.Add(Me.LabelDocName)
        Me.Controls.Add(Me.TextBoxCc)
        Me.Controls.Add(Me.LabelCc)
        Me.Controls.Add(Me.ButtonSend)
        Me.Controls.Add(Me.PictureBoxAnimate)
        Me.Controls.Add(Me.LabelEmailMessage)
        Me.Controls.Add(Me.TextBoxSubject)
        Me.Controls.Add(Me.LabelSubject)
        Me.Controls.Add(Me.TextBoxBcc)
        Me.Controls.Add(Me.LabelBcc)
        Me.Controls.Add(Me.TextBoxTo)
        Me.Controls.Add(Me.LabelTo)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmSendMails"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mail Sender"
        CType(Me.PictureBoxAnimate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelTo As System.Windows.Forms.Label
    Friend WithEvents TextBoxTo As System.Windows.Forms.TextBox
    Friend WithEvents LabelBcc As System.Windows.Forms.Label
    Friend WithEvents TextBoxBcc As System.Windows.Forms.TextBox
    Friend WithEvents LabelSubject As System.Windows.Forms.Label
    Friend WithEvents TextBoxSubject As System.Windows.Forms.TextBox
    Friend WithEvents LabelEmailMessage As System.Windows.Forms.Label
    Friend WithEvents PictureBoxAnimate As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonSend As System.Windows.Forms.Button
    Friend WithEvents ButtonClear As System.Windows.Forms.Button
    Friend WithEvents TextBoxCc As System.Windows.Forms.TextBox
    Friend WithEvents LabelCc As System.Windows.Forms.Label
    Friend WithEvents LabelDocName As System.Windows.Forms.Label
    Friend WithEvents LinkLabelAdd As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabelRemove As System.Windows.Forms.LinkLabel
    Friend WithEvents BWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents OpenFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents TextBoxMail As System.Windows.Forms.TextBox
    Friend WithEvents cboTo As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblMailgroup As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
End Class
