<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIAddMDAPermitName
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
        Me.components = New System.ComponentModel.Container
        Me.btnExit = New Stimulsoft.Controls.StiButton
        Me.pnlMain = New System.Windows.Forms.Panel
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtDetails = New System.Windows.Forms.TextBox
        Me.cboMDAs = New Stimulsoft.Controls.StiComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtPermitName = New System.Windows.Forms.TextBox
        Me.btnAdd = New Stimulsoft.Controls.StiButton
        Me.btnDelete = New Stimulsoft.Controls.StiButton
        Me.lblSaveResults = New System.Windows.Forms.Label
        Me.Worker = New System.Windows.Forms.Timer(Me.components)
        Me.lvResults = New BrightIdeasSoftware.ObjectListView
        Me.OlvColumn1 = New BrightIdeasSoftware.OLVColumn
        Me.OlvColumn2 = New BrightIdeasSoftware.OLVColumn
        Me.OlvColumn3 = New BrightIdeasSoftware.OLVColumn
        Me.btnAddMDACompany = New System.Windows.Forms.Button
        Me.pnlMain.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.lvResults, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.Image = Nothing
        Me.btnExit.Location = New System.Drawing.Point(412, 279)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(68, 29)
        Me.btnExit.TabIndex = 4
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.GroupBox1)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(12, 197)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(369, 166)
        Me.pnlMain.TabIndex = 75
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnAddMDACompany)
        Me.GroupBox1.Controls.Add(Me.txtDetails)
        Me.GroupBox1.Controls.Add(Me.cboMDAs)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtPermitName)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(359, 161)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'txtDetails
        '
        Me.txtDetails.Location = New System.Drawing.Point(102, 81)
        Me.txtDetails.MaxLength = 100
        Me.txtDetails.Multiline = True
        Me.txtDetails.Name = "txtDetails"
        Me.txtDetails.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDetails.Size = New System.Drawing.Size(200, 41)
        Me.txtDetails.TabIndex = 3
        '
        'cboMDAs
        '
        Me.cboMDAs.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMDAs.FormattingEnabled = True
        Me.cboMDAs.Location = New System.Drawing.Point(102, 20)
        Me.cboMDAs.Name = "cboMDAs"
        Me.cboMDAs.Size = New System.Drawing.Size(200, 22)
        Me.cboMDAs.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(3, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 15)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Permit Name:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(47, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 15)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "Details:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(56, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 15)
        Me.Label11.TabIndex = 40
        Me.Label11.Text = "MDA:"
        '
        'txtPermitName
        '
        Me.txtPermitName.Location = New System.Drawing.Point(102, 51)
        Me.txtPermitName.MaxLength = 70
        Me.txtPermitName.Name = "txtPermitName"
        Me.txtPermitName.Size = New System.Drawing.Size(200, 21)
        Me.txtPermitName.TabIndex = 1
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Image = Nothing
        Me.btnAdd.Location = New System.Drawing.Point(412, 197)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(68, 29)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Enabled = False
        Me.btnDelete.Image = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(412, 238)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(68, 29)
        Me.btnDelete.TabIndex = 3
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'lblSaveResults
        '
        Me.lblSaveResults.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(412, 315)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(77, 41)
        Me.lblSaveResults.TabIndex = 76
        '
        'Worker
        '
        Me.Worker.Interval = 2500
        '
        'lvResults
        '
        Me.lvResults.AllColumns.Add(Me.OlvColumn1)
        Me.lvResults.AllColumns.Add(Me.OlvColumn2)
        Me.lvResults.AllColumns.Add(Me.OlvColumn3)
        Me.lvResults.CellEditUseWholeCell = False
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn1, Me.OlvColumn2, Me.OlvColumn3})
        Me.lvResults.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvResults.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvResults.Location = New System.Drawing.Point(4, 12)
        Me.lvResults.Name = "lvResults"
        Me.lvResults.ShowGroups = False
        Me.lvResults.Size = New System.Drawing.Size(532, 148)
        Me.lvResults.TabIndex = 77
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "PermitName"
        Me.OlvColumn1.Text = "Permit Name"
        Me.OlvColumn1.Width = 148
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "MDA.name"
        Me.OlvColumn2.Text = "MDA"
        Me.OlvColumn2.Width = 169
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "PermitDetails"
        Me.OlvColumn3.Text = "Permit Details"
        Me.OlvColumn3.Width = 283
        '
        'btnAddMDACompany
        '
        Me.btnAddMDACompany.Location = New System.Drawing.Point(322, 20)
        Me.btnAddMDACompany.Name = "btnAddMDACompany"
        Me.btnAddMDACompany.Size = New System.Drawing.Size(20, 23)
        Me.btnAddMDACompany.TabIndex = 188
        Me.btnAddMDACompany.Text = "+"
        Me.btnAddMDACompany.UseVisualStyleBackColor = True
        '
        'UIAddMDAPermitName
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(545, 375)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.pnlMain)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UIAddMDAPermitName"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add MDA Permits Names"
        Me.pnlMain.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.lvResults, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnExit As Stimulsoft.Controls.StiButton
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents cboMDAs As Stimulsoft.Controls.StiComboBox
    Friend WithEvents txtPermitName As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents btnDelete As Stimulsoft.Controls.StiButton
    Friend WithEvents btnAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDetails As System.Windows.Forms.TextBox
    Friend WithEvents Worker As System.Windows.Forms.Timer
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lvResults As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents btnAddMDACompany As System.Windows.Forms.Button
End Class
