<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UICompanies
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
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.panCompanyDataSource = New System.Windows.Forms.Panel()
        Me.btnNewCompany = New System.Windows.Forms.Button()
        Me.chkShow = New System.Windows.Forms.CheckBox()
        Me.rbSelected = New System.Windows.Forms.RadioButton()
        Me.rbDefault = New System.Windows.Forms.RadioButton()
        Me.lstVw = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chkDefault = New System.Windows.Forms.CheckBox()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.panCompanyDataSource.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.SystemColors.Control
        Me.btnExit.Location = New System.Drawing.Point(308, 214)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(120, 32)
        Me.btnExit.TabIndex = 7
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel.Location = New System.Drawing.Point(231, 220)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(112, 32)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        Me.btnCancel.Visible = False
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.SystemColors.Control
        Me.btnSave.Enabled = False
        Me.btnSave.Location = New System.Drawing.Point(4, 214)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(120, 32)
        Me.btnSave.TabIndex = 5
        Me.btnSave.Text = "Select"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'panCompanyDataSource
        '
        Me.panCompanyDataSource.BackColor = System.Drawing.Color.White
        Me.panCompanyDataSource.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panCompanyDataSource.Controls.Add(Me.btnCancel)
        Me.panCompanyDataSource.Controls.Add(Me.btnNewCompany)
        Me.panCompanyDataSource.Controls.Add(Me.chkShow)
        Me.panCompanyDataSource.Controls.Add(Me.rbSelected)
        Me.panCompanyDataSource.Controls.Add(Me.rbDefault)
        Me.panCompanyDataSource.Controls.Add(Me.lstVw)
        Me.panCompanyDataSource.Controls.Add(Me.chkDefault)
        Me.panCompanyDataSource.Location = New System.Drawing.Point(4, 48)
        Me.panCompanyDataSource.Name = "panCompanyDataSource"
        Me.panCompanyDataSource.Size = New System.Drawing.Size(424, 152)
        Me.panCompanyDataSource.TabIndex = 8
        '
        'btnNewCompany
        '
        Me.btnNewCompany.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNewCompany.Location = New System.Drawing.Point(302, 165)
        Me.btnNewCompany.Name = "btnNewCompany"
        Me.btnNewCompany.Size = New System.Drawing.Size(112, 32)
        Me.btnNewCompany.TabIndex = 7
        Me.btnNewCompany.Text = "New Company"
        Me.btnNewCompany.Visible = False
        '
        'chkShow
        '
        Me.chkShow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkShow.Location = New System.Drawing.Point(8, 224)
        Me.chkShow.Name = "chkShow"
        Me.chkShow.Size = New System.Drawing.Size(144, 28)
        Me.chkShow.TabIndex = 6
        Me.chkShow.Text = "Show At Startup"
        Me.chkShow.Visible = False
        '
        'rbSelected
        '
        Me.rbSelected.Enabled = False
        Me.rbSelected.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbSelected.Location = New System.Drawing.Point(8, 169)
        Me.rbSelected.Name = "rbSelected"
        Me.rbSelected.Size = New System.Drawing.Size(192, 24)
        Me.rbSelected.TabIndex = 5
        Me.rbSelected.Text = "Selected Company"
        Me.rbSelected.Visible = False
        '
        'rbDefault
        '
        Me.rbDefault.Checked = True
        Me.rbDefault.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.rbDefault.Location = New System.Drawing.Point(8, 7)
        Me.rbDefault.Name = "rbDefault"
        Me.rbDefault.Size = New System.Drawing.Size(376, 24)
        Me.rbDefault.TabIndex = 4
        Me.rbDefault.TabStop = True
        Me.rbDefault.Text = "Previous Company"
        Me.rbDefault.Visible = False
        '
        'lstVw
        '
        Me.lstVw.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lstVw.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lstVw.FullRowSelect = True
        Me.lstVw.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lstVw.Location = New System.Drawing.Point(8, 31)
        Me.lstVw.Name = "lstVw"
        Me.lstVw.Size = New System.Drawing.Size(406, 95)
        Me.lstVw.TabIndex = 3
        Me.lstVw.UseCompatibleStateImageBehavior = False
        Me.lstVw.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Company"
        Me.ColumnHeader1.Width = 361
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "SEL"
        Me.ColumnHeader2.Width = 40
        '
        'chkDefault
        '
        Me.chkDefault.Checked = True
        Me.chkDefault.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDefault.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chkDefault.Location = New System.Drawing.Point(8, 199)
        Me.chkDefault.Name = "chkDefault"
        Me.chkDefault.Size = New System.Drawing.Size(192, 22)
        Me.chkDefault.TabIndex = 2
        Me.chkDefault.Text = "Set Selected Company As Default"
        Me.chkDefault.Visible = False
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(437, 30)
        Me.KryptonHeader1.TabIndex = 9
        Me.KryptonHeader1.Values.Description = "Company"
        Me.KryptonHeader1.Values.Heading = "Select Company"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'UICompanies
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(437, 257)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.panCompanyDataSource)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UICompanies"
        Me.Text = "Companies"
        Me.panCompanyDataSource.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnExit As Button
    Friend WithEvents btnCancel As Button
    Friend WithEvents btnSave As Button
    Friend WithEvents panCompanyDataSource As Panel
    Friend WithEvents btnNewCompany As Button
    Friend WithEvents chkShow As CheckBox
    Friend WithEvents rbSelected As RadioButton
    Friend WithEvents rbDefault As RadioButton
    Friend WithEvents lstVw As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents chkDefault As CheckBox
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
End Class
