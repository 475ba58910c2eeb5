<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIIssues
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
        Me.chkbxPersonal = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnPriority = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnIssueType = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboPriority = New Stimulsoft.Controls.StiComboBox()
        Me.cboIssueType = New Stimulsoft.Controls.StiComboBox()
        Me.cboProject = New Stimulsoft.Controls.StiComboBox()
        Me.txtuser = New System.Windows.Forms.TextBox()
        Me.txtDetails = New System.Windows.Forms.TextBox()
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
        Me.pnlmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlmain.Controls.Add(Me.chkbxPersonal)
        Me.pnlmain.Controls.Add(Me.KryptonLabel7)
        Me.pnlmain.Controls.Add(Me.btnPriority)
        Me.pnlmain.Controls.Add(Me.btnIssueType)
        Me.pnlmain.Controls.Add(Me.KryptonLabel6)
        Me.pnlmain.Controls.Add(Me.KryptonLabel5)
        Me.pnlmain.Controls.Add(Me.KryptonLabel4)
        Me.pnlmain.Controls.Add(Me.cboPriority)
        Me.pnlmain.Controls.Add(Me.cboIssueType)
        Me.pnlmain.Controls.Add(Me.cboProject)
        Me.pnlmain.Controls.Add(Me.txtuser)
        Me.pnlmain.Controls.Add(Me.txtDetails)
        Me.pnlmain.Controls.Add(Me.dtdate)
        Me.pnlmain.Controls.Add(Me.KryptonLabel3)
        Me.pnlmain.Controls.Add(Me.KryptonLabel2)
        Me.pnlmain.Controls.Add(Me.KryptonLabel1)
        Me.pnlmain.Enabled = False
        Me.pnlmain.Location = New System.Drawing.Point(8, 2)
        Me.pnlmain.Name = "pnlmain"
        Me.pnlmain.Size = New System.Drawing.Size(652, 275)
        Me.pnlmain.TabIndex = 0
        '
        'chkbxPersonal
        '
        Me.chkbxPersonal.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxPersonal.Location = New System.Drawing.Point(353, 116)
        Me.chkbxPersonal.Name = "chkbxPersonal"
        Me.chkbxPersonal.Size = New System.Drawing.Size(70, 20)
        Me.chkbxPersonal.TabIndex = 84
        Me.chkbxPersonal.Text = "Personal"
        Me.chkbxPersonal.Values.Text = "Personal"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(70, 103)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(203, 20)
        Me.KryptonLabel7.TabIndex = 83
        Me.KryptonLabel7.Values.Text = "(Operational, Payment, To Dos, etc)"
        '
        'btnPriority
        '
        Me.btnPriority.Location = New System.Drawing.Point(609, 66)
        Me.btnPriority.Name = "btnPriority"
        Me.btnPriority.Size = New System.Drawing.Size(32, 32)
        Me.btnPriority.TabIndex = 82
        Me.btnPriority.Values.Text = "+"
        '
        'btnIssueType
        '
        Me.btnIssueType.Location = New System.Drawing.Point(249, 53)
        Me.btnIssueType.Name = "btnIssueType"
        Me.btnIssueType.Size = New System.Drawing.Size(32, 32)
        Me.btnIssueType.TabIndex = 82
        Me.btnIssueType.Values.Text = "+"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(294, 76)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(52, 20)
        Me.KryptonLabel6.TabIndex = 81
        Me.KryptonLabel6.Values.Text = "Priority:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(3, 64)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel5.TabIndex = 81
        Me.KryptonLabel5.Values.Text = "Issue Type:"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(297, 21)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(57, 20)
        Me.KryptonLabel4.TabIndex = 81
        Me.KryptonLabel4.Values.Text = "BL / Job:"
        '
        'cboPriority
        '
        Me.cboPriority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPriority.FormattingEnabled = True
        Me.cboPriority.Location = New System.Drawing.Point(348, 76)
        Me.cboPriority.Name = "cboPriority"
        Me.cboPriority.Size = New System.Drawing.Size(253, 21)
        Me.cboPriority.Sorted = True
        Me.cboPriority.TabIndex = 80
        '
        'cboIssueType
        '
        Me.cboIssueType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboIssueType.FormattingEnabled = True
        Me.cboIssueType.Location = New System.Drawing.Point(76, 64)
        Me.cboIssueType.Name = "cboIssueType"
        Me.cboIssueType.Size = New System.Drawing.Size(167, 21)
        Me.cboIssueType.Sorted = True
        Me.cboIssueType.TabIndex = 80
        '
        'cboProject
        '
        Me.cboProject.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboProject.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboProject.FormattingEnabled = True
        Me.cboProject.Location = New System.Drawing.Point(360, 18)
        Me.cboProject.Name = "cboProject"
        Me.cboProject.Size = New System.Drawing.Size(283, 21)
        Me.cboProject.Sorted = True
        Me.cboProject.TabIndex = 80
        '
        'txtuser
        '
        Me.txtuser.Enabled = False
        Me.txtuser.Location = New System.Drawing.Point(86, 229)
        Me.txtuser.Name = "txtuser"
        Me.txtuser.Size = New System.Drawing.Size(141, 20)
        Me.txtuser.TabIndex = 3
        '
        'txtDetails
        '
        Me.txtDetails.Location = New System.Drawing.Point(86, 146)
        Me.txtDetails.Multiline = True
        Me.txtDetails.Name = "txtDetails"
        Me.txtDetails.Size = New System.Drawing.Size(556, 59)
        Me.txtDetails.TabIndex = 2
        '
        'dtdate
        '
        Me.dtdate.Location = New System.Drawing.Point(70, 17)
        Me.dtdate.Name = "dtdate"
        Me.dtdate.Size = New System.Drawing.Size(211, 20)
        Me.dtdate.TabIndex = 1
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(41, 229)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(41, 20)
        Me.KryptonLabel3.TabIndex = 0
        Me.KryptonLabel3.Values.Text = "User :"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(5, 141)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(79, 20)
        Me.KryptonLabel2.TabIndex = 0
        Me.KryptonLabel2.Values.Text = "Issue Detail :"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(26, 17)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(42, 20)
        Me.KryptonLabel1.TabIndex = 0
        Me.KryptonLabel1.Values.Text = "Date :"
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(98, 283)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 37)
        Me.btnExit.TabIndex = 110
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(8, 283)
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
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 326)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonPanel1.Size = New System.Drawing.Size(664, 35)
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
        'UIIssues
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(664, 361)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.pnlmain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UIIssues"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Issues Entry Form"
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
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboProject As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboIssueType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboPriority As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnPriority As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnIssueType As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents chkbxPersonal As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
End Class
