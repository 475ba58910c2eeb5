<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIMemoType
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
      Me.lvResults = New System.Windows.Forms.ListView()
      Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
      Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
      Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
      Me.btnExit = New System.Windows.Forms.Button()
      Me.btnAdd = New System.Windows.Forms.Button()
      Me.btnDelete = New System.Windows.Forms.Button()
      Me.pnlmain = New System.Windows.Forms.Panel()
      Me.txtMemoText1 = New System.Windows.Forms.TextBox()
      Me.Label1 = New System.Windows.Forms.Label()
      Me.txtMemoText = New System.Windows.Forms.TextBox()
      Me.txtName = New System.Windows.Forms.TextBox()
      Me.lbladdress = New System.Windows.Forms.Label()
      Me.lblchargeDescription = New System.Windows.Forms.Label()
      Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
      Me.lblresults = New System.Windows.Forms.Label()
      Me.lblsaveresults = New System.Windows.Forms.Label()
      Me.worker = New System.Windows.Forms.Timer(Me.components)
      Me.page_reload = New System.Windows.Forms.Timer(Me.components)
      Me.trmsearcher = New System.Windows.Forms.Timer(Me.components)
      Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
      Me.chkbxRequestApproval = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
      Me.KryptonCheckBox1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
      Me.pnlmain.SuspendLayout()
      CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.KryptonPanel1.SuspendLayout()
      CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
      Me.SuspendLayout()
      '
      'lvResults
      '
      Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader1, Me.ColumnHeader3})
      Me.lvResults.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lvResults.FullRowSelect = True
      Me.lvResults.GridLines = True
      Me.lvResults.Location = New System.Drawing.Point(12, 44)
      Me.lvResults.Name = "lvResults"
      Me.lvResults.Size = New System.Drawing.Size(561, 101)
      Me.lvResults.TabIndex = 0
      Me.lvResults.UseCompatibleStateImageBehavior = False
      Me.lvResults.View = System.Windows.Forms.View.Details
      '
      'ColumnHeader2
      '
      Me.ColumnHeader2.Text = "Memo Type"
      Me.ColumnHeader2.Width = 149
      '
      'ColumnHeader1
      '
      Me.ColumnHeader1.Text = "Text 1"
      Me.ColumnHeader1.Width = 164
      '
      'ColumnHeader3
      '
      Me.ColumnHeader3.Text = "Text 2"
      Me.ColumnHeader3.Width = 240
      '
      'btnExit
      '
      Me.btnExit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.btnExit.Location = New System.Drawing.Point(331, 412)
      Me.btnExit.Name = "btnExit"
      Me.btnExit.Size = New System.Drawing.Size(75, 30)
      Me.btnExit.TabIndex = 3
      Me.btnExit.Text = "Cance&l"
      Me.btnExit.UseVisualStyleBackColor = True
      '
      'btnAdd
      '
      Me.btnAdd.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.btnAdd.Location = New System.Drawing.Point(157, 412)
      Me.btnAdd.Name = "btnAdd"
      Me.btnAdd.Size = New System.Drawing.Size(75, 30)
      Me.btnAdd.TabIndex = 1
      Me.btnAdd.Text = "&Add"
      Me.btnAdd.UseVisualStyleBackColor = True
      '
      'btnDelete
      '
      Me.btnDelete.Enabled = False
      Me.btnDelete.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.btnDelete.Location = New System.Drawing.Point(239, 412)
      Me.btnDelete.Name = "btnDelete"
      Me.btnDelete.Size = New System.Drawing.Size(75, 30)
      Me.btnDelete.TabIndex = 2
      Me.btnDelete.Text = "&Delete"
      Me.btnDelete.UseVisualStyleBackColor = True
      '
      'pnlmain
      '
      Me.pnlmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
      Me.pnlmain.Controls.Add(Me.KryptonCheckBox1)
      Me.pnlmain.Controls.Add(Me.chkbxRequestApproval)
      Me.pnlmain.Controls.Add(Me.txtMemoText1)
      Me.pnlmain.Controls.Add(Me.Label1)
      Me.pnlmain.Controls.Add(Me.txtMemoText)
      Me.pnlmain.Controls.Add(Me.txtName)
      Me.pnlmain.Controls.Add(Me.lbladdress)
      Me.pnlmain.Controls.Add(Me.lblchargeDescription)
      Me.pnlmain.Enabled = False
      Me.pnlmain.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.pnlmain.Location = New System.Drawing.Point(12, 161)
      Me.pnlmain.Name = "pnlmain"
      Me.pnlmain.Size = New System.Drawing.Size(549, 245)
      Me.pnlmain.TabIndex = 1
      '
      'txtMemoText1
      '
      Me.txtMemoText1.Location = New System.Drawing.Point(115, 113)
      Me.txtMemoText1.MaxLength = 200
      Me.txtMemoText1.Multiline = True
      Me.txtMemoText1.Name = "txtMemoText1"
      Me.txtMemoText1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
      Me.txtMemoText1.Size = New System.Drawing.Size(429, 69)
      Me.txtMemoText1.TabIndex = 125
      '
      'Label1
      '
      Me.Label1.AutoSize = True
      Me.Label1.Location = New System.Drawing.Point(54, 116)
      Me.Label1.Name = "Label1"
      Me.Label1.Size = New System.Drawing.Size(57, 13)
      Me.Label1.TabIndex = 124
      Me.Label1.Text = "Content:"
      '
      'txtMemoText
      '
      Me.txtMemoText.Location = New System.Drawing.Point(115, 38)
      Me.txtMemoText.MaxLength = 200
      Me.txtMemoText.Multiline = True
      Me.txtMemoText.Name = "txtMemoText"
      Me.txtMemoText.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
      Me.txtMemoText.Size = New System.Drawing.Size(429, 69)
      Me.txtMemoText.TabIndex = 1
      '
      'txtName
      '
      Me.txtName.Location = New System.Drawing.Point(115, 11)
      Me.txtName.MaxLength = 100
      Me.txtName.Name = "txtName"
      Me.txtName.Size = New System.Drawing.Size(429, 21)
      Me.txtName.TabIndex = 0
      '
      'lbladdress
      '
      Me.lbladdress.AutoSize = True
      Me.lbladdress.Location = New System.Drawing.Point(31, 11)
      Me.lbladdress.Name = "lbladdress"
      Me.lbladdress.Size = New System.Drawing.Size(78, 13)
      Me.lbladdress.TabIndex = 1
      Me.lbladdress.Text = "Memo Type:"
      '
      'lblchargeDescription
      '
      Me.lblchargeDescription.AutoSize = True
      Me.lblchargeDescription.Location = New System.Drawing.Point(57, 41)
      Me.lblchargeDescription.Name = "lblchargeDescription"
      Me.lblchargeDescription.Size = New System.Drawing.Size(55, 13)
      Me.lblchargeDescription.TabIndex = 0
      Me.lblchargeDescription.Text = "Subject:"
      '
      'KryptonPanel1
      '
      Me.KryptonPanel1.Controls.Add(Me.lblresults)
      Me.KryptonPanel1.Controls.Add(Me.lblsaveresults)
      Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
      Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
      Me.KryptonPanel1.Name = "KryptonPanel1"
      Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.HeaderSecondary
      Me.KryptonPanel1.Size = New System.Drawing.Size(573, 35)
      Me.KryptonPanel1.TabIndex = 125
      '
      'lblresults
      '
      Me.lblresults.BackColor = System.Drawing.Color.Transparent
      Me.lblresults.Location = New System.Drawing.Point(258, 4)
      Me.lblresults.Name = "lblresults"
      Me.lblresults.Size = New System.Drawing.Size(165, 26)
      Me.lblresults.TabIndex = 122
      '
      'lblsaveresults
      '
      Me.lblsaveresults.BackColor = System.Drawing.Color.Transparent
      Me.lblsaveresults.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
      Me.lblsaveresults.ForeColor = System.Drawing.Color.Red
      Me.lblsaveresults.Location = New System.Drawing.Point(3, 4)
      Me.lblsaveresults.Name = "lblsaveresults"
      Me.lblsaveresults.Size = New System.Drawing.Size(229, 21)
      Me.lblsaveresults.TabIndex = 121
      '
      'worker
      '
      Me.worker.Interval = 2000
      '
      'page_reload
      '
      Me.page_reload.Interval = 120000
      '
      'trmsearcher
      '
      Me.trmsearcher.Interval = 120000
      '
      'ErrorProvider1
      '
      Me.ErrorProvider1.ContainerControl = Me
      '
      'chkbxRequestApproval
      '
      Me.chkbxRequestApproval.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
      Me.chkbxRequestApproval.Location = New System.Drawing.Point(115, 188)
      Me.chkbxRequestApproval.Name = "chkbxRequestApproval"
      Me.chkbxRequestApproval.Size = New System.Drawing.Size(112, 19)
      Me.chkbxRequestApproval.TabIndex = 126
      Me.chkbxRequestApproval.Text = "Request Approval"
      Me.chkbxRequestApproval.Values.Text = "Request Approval"
      '
      'KryptonCheckBox1
      '
      Me.KryptonCheckBox1.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
      Me.KryptonCheckBox1.Location = New System.Drawing.Point(115, 213)
      Me.KryptonCheckBox1.Name = "KryptonCheckBox1"
      Me.KryptonCheckBox1.Size = New System.Drawing.Size(112, 19)
      Me.KryptonCheckBox1.TabIndex = 127
      Me.KryptonCheckBox1.Text = "Request Approval"
      Me.KryptonCheckBox1.Values.Text = "Request Approval"
      Me.KryptonCheckBox1.Visible = False
      '
      'UIMemoType
      '
      Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
      Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
      Me.BackColor = System.Drawing.Color.White
      Me.ClientSize = New System.Drawing.Size(573, 454)
      Me.Controls.Add(Me.KryptonPanel1)
      Me.Controls.Add(Me.lvResults)
      Me.Controls.Add(Me.btnExit)
      Me.Controls.Add(Me.btnAdd)
      Me.Controls.Add(Me.pnlmain)
      Me.Controls.Add(Me.btnDelete)
      Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
      Me.Name = "UIMemoType"
      Me.Text = "Memo Definitions"
      Me.pnlmain.ResumeLayout(False)
      Me.pnlmain.PerformLayout()
      CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
      Me.KryptonPanel1.ResumeLayout(False)
      CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
      Me.ResumeLayout(False)

    End Sub
  Friend WithEvents lvResults As System.Windows.Forms.ListView
  Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
  Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
  Friend WithEvents btnExit As System.Windows.Forms.Button
  Friend WithEvents btnAdd As System.Windows.Forms.Button
  Friend WithEvents btnDelete As System.Windows.Forms.Button
  Friend WithEvents pnlmain As System.Windows.Forms.Panel
  Friend WithEvents txtName As System.Windows.Forms.TextBox
  Friend WithEvents lbladdress As System.Windows.Forms.Label
  Friend WithEvents lblchargeDescription As System.Windows.Forms.Label
  Friend WithEvents txtMemoText As System.Windows.Forms.TextBox
  Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
  Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
  Friend WithEvents lblresults As System.Windows.Forms.Label
  Friend WithEvents lblsaveresults As System.Windows.Forms.Label
  Friend WithEvents worker As System.Windows.Forms.Timer
  Friend WithEvents page_reload As System.Windows.Forms.Timer
  Friend WithEvents trmsearcher As System.Windows.Forms.Timer
  Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
  Friend WithEvents txtMemoText1 As System.Windows.Forms.TextBox
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents chkbxRequestApproval As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
  Friend WithEvents KryptonCheckBox1 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
End Class
