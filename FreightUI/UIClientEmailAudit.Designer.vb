<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIClientEmailAudit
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
        Me.pnlmain = New System.Windows.Forms.Panel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboClient = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnPriority = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnIssueType = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboPriority = New Stimulsoft.Controls.StiComboBox()
        Me.cboIssueType = New Stimulsoft.Controls.StiComboBox()
        Me.txtReference = New System.Windows.Forms.TextBox()
        Me.txtuser = New System.Windows.Forms.TextBox()
        Me.txtDetails = New System.Windows.Forms.TextBox()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtdate = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblresults = New System.Windows.Forms.Label()
        Me.lblsaveresults = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlmain.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlmain
        '
        Me.pnlmain.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.pnlmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlmain.Controls.Add(Me.KryptonLabel8)
        Me.pnlmain.Controls.Add(Me.cboClient)
        Me.pnlmain.Controls.Add(Me.KryptonLabel7)
        Me.pnlmain.Controls.Add(Me.btnPriority)
        Me.pnlmain.Controls.Add(Me.btnIssueType)
        Me.pnlmain.Controls.Add(Me.KryptonLabel6)
        Me.pnlmain.Controls.Add(Me.KryptonLabel5)
        Me.pnlmain.Controls.Add(Me.cboPriority)
        Me.pnlmain.Controls.Add(Me.cboIssueType)
        Me.pnlmain.Controls.Add(Me.txtReference)
        Me.pnlmain.Controls.Add(Me.txtuser)
        Me.pnlmain.Controls.Add(Me.txtDetails)
        Me.pnlmain.Controls.Add(Me.KryptonLabel4)
        Me.pnlmain.Controls.Add(Me.dtdate)
        Me.pnlmain.Controls.Add(Me.KryptonLabel3)
        Me.pnlmain.Controls.Add(Me.KryptonLabel2)
        Me.pnlmain.Controls.Add(Me.KryptonLabel1)
        Me.pnlmain.Enabled = False
        Me.pnlmain.Location = New System.Drawing.Point(3, 12)
        Me.pnlmain.Name = "pnlmain"
        Me.pnlmain.Size = New System.Drawing.Size(405, 339)
        Me.pnlmain.TabIndex = 0
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(62, 52)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(44, 20)
        Me.KryptonLabel8.TabIndex = 86
        Me.KryptonLabel8.Values.Text = "Client:"
        '
        'cboClient
        '
        Me.cboClient.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cboClient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(112, 52)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(283, 21)
        Me.cboClient.Sorted = True
        Me.cboClient.TabIndex = 85
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(105, 123)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(87, 20)
        Me.KryptonLabel7.TabIndex = 83
        Me.KryptonLabel7.Values.Text = "(BL, CCVR etc)"
        '
        'btnPriority
        '
        Me.btnPriority.Location = New System.Drawing.Point(370, 184)
        Me.btnPriority.Name = "btnPriority"
        Me.btnPriority.Size = New System.Drawing.Size(26, 28)
        Me.btnPriority.TabIndex = 82
        Me.btnPriority.Values.Text = "+"
        '
        'btnIssueType
        '
        Me.btnIssueType.Location = New System.Drawing.Point(285, 96)
        Me.btnIssueType.Name = "btnIssueType"
        Me.btnIssueType.Size = New System.Drawing.Size(32, 32)
        Me.btnIssueType.TabIndex = 82
        Me.btnIssueType.Values.Text = "+"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(57, 184)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(52, 20)
        Me.KryptonLabel6.TabIndex = 81
        Me.KryptonLabel6.Values.Text = "Priority:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(6, 97)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(100, 20)
        Me.KryptonLabel5.TabIndex = 81
        Me.KryptonLabel5.Values.Text = "Document Type:"
        '
        'cboPriority
        '
        Me.cboPriority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPriority.FormattingEnabled = True
        Me.cboPriority.Location = New System.Drawing.Point(111, 184)
        Me.cboPriority.Name = "cboPriority"
        Me.cboPriority.Size = New System.Drawing.Size(253, 21)
        Me.cboPriority.Sorted = True
        Me.cboPriority.TabIndex = 80
        '
        'cboIssueType
        '
        Me.cboIssueType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboIssueType.FormattingEnabled = True
        Me.cboIssueType.Location = New System.Drawing.Point(112, 96)
        Me.cboIssueType.Name = "cboIssueType"
        Me.cboIssueType.Size = New System.Drawing.Size(167, 21)
        Me.cboIssueType.Sorted = True
        Me.cboIssueType.TabIndex = 80
        '
        'txtReference
        '
        Me.txtReference.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtReference.Location = New System.Drawing.Point(111, 149)
        Me.txtReference.Name = "txtReference"
        Me.txtReference.Size = New System.Drawing.Size(141, 20)
        Me.txtReference.TabIndex = 3
        '
        'txtuser
        '
        Me.txtuser.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtuser.Enabled = False
        Me.txtuser.Location = New System.Drawing.Point(105, 298)
        Me.txtuser.Name = "txtuser"
        Me.txtuser.Size = New System.Drawing.Size(141, 20)
        Me.txtuser.TabIndex = 3
        '
        'txtDetails
        '
        Me.txtDetails.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDetails.Location = New System.Drawing.Point(105, 221)
        Me.txtDetails.Multiline = True
        Me.txtDetails.Name = "txtDetails"
        Me.txtDetails.Size = New System.Drawing.Size(270, 59)
        Me.txtDetails.TabIndex = 2
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(44, 149)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(67, 20)
        Me.KryptonLabel4.TabIndex = 0
        Me.KryptonLabel4.Values.Text = "Reference:"
        '
        'dtdate
        '
        Me.dtdate.Location = New System.Drawing.Point(112, 14)
        Me.dtdate.Name = "dtdate"
        Me.dtdate.Size = New System.Drawing.Size(211, 20)
        Me.dtdate.TabIndex = 1
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(60, 298)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(41, 20)
        Me.KryptonLabel3.TabIndex = 0
        Me.KryptonLabel3.Values.Text = "User :"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(25, 221)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(75, 20)
        Me.KryptonLabel2.TabIndex = 0
        Me.KryptonLabel2.Values.Text = "Description:"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(68, 14)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(42, 20)
        Me.KryptonLabel1.TabIndex = 0
        Me.KryptonLabel1.Values.Text = "Date :"
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(333, 373)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 37)
        Me.btnExit.TabIndex = 110
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(243, 373)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 37)
        Me.btnAdd.TabIndex = 108
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lblresults)
        Me.KryptonPanel1.Controls.Add(Me.lblsaveresults)
        Me.KryptonPanel1.Controls.Add(Me.Label2)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 424)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundSheet
        Me.KryptonPanel1.Size = New System.Drawing.Size(414, 35)
        Me.KryptonPanel1.TabIndex = 111
        '
        'lblresults
        '
        Me.lblresults.BackColor = System.Drawing.Color.Transparent
        Me.lblresults.Location = New System.Drawing.Point(74, 5)
        Me.lblresults.Name = "lblresults"
        Me.lblresults.Size = New System.Drawing.Size(197, 22)
        Me.lblresults.TabIndex = 89
        '
        'lblsaveresults
        '
        Me.lblsaveresults.BackColor = System.Drawing.Color.Transparent
        Me.lblsaveresults.Location = New System.Drawing.Point(413, 4)
        Me.lblsaveresults.Name = "lblsaveresults"
        Me.lblsaveresults.Size = New System.Drawing.Size(208, 26)
        Me.lblsaveresults.TabIndex = 88
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(206, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(184, 22)
        Me.Label2.TabIndex = 97
        '
        'UIClientEmailAudit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(414, 459)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.pnlmain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UIClientEmailAudit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Client Email Audit"
        Me.pnlmain.ResumeLayout(False)
        Me.pnlmain.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlmain As System.Windows.Forms.Panel
    Friend WithEvents txtuser As System.Windows.Forms.TextBox
    Friend WithEvents txtDetails As System.Windows.Forms.TextBox
    Friend WithEvents dtdate As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblresults As System.Windows.Forms.Label
    Friend WithEvents lblsaveresults As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboIssueType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboPriority As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnPriority As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnIssueType As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboClient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents txtReference As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
