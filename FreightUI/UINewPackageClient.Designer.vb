<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UINewPackageClient
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.cboCategories = New Stimulsoft.Controls.StiComboBox()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.btnAddConsignee = New System.Windows.Forms.Button()
        Me.cboConsignee = New Stimulsoft.Controls.StiComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtBillLading = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.btnSave = New Stimulsoft.Controls.StiButton()
        Me.chkboxImport = New System.Windows.Forms.CheckBox()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.Worker = New System.Windows.Forms.Timer(Me.components)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.cboPackageType = New Stimulsoft.Controls.StiComboBox()
        Me.nudNoOfPkgs = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtDeclarationNumber = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnAddPkg = New System.Windows.Forms.Button()
        Me.lblWR = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudNoOfPkgs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(62, 339)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(75, 13)
        Me.Label36.TabIndex = 96
        Me.Label36.Text = "Item Category:"
        '
        'cboCategories
        '
        Me.cboCategories.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCategories.FormattingEnabled = True
        Me.cboCategories.Items.AddRange(New Object() {"COMMERCIAL", "NON COMMERCIAL"})
        Me.cboCategories.Location = New System.Drawing.Point(143, 335)
        Me.cboCategories.Name = "cboCategories"
        Me.cboCategories.Size = New System.Drawing.Size(204, 21)
        Me.cboCategories.TabIndex = 5
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(143, 138)
        Me.txtDescription.MaxLength = 500
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescription.Size = New System.Drawing.Size(356, 57)
        Me.txtDescription.TabIndex = 4
        '
        'btnAddConsignee
        '
        Me.btnAddConsignee.Location = New System.Drawing.Point(515, 101)
        Me.btnAddConsignee.Name = "btnAddConsignee"
        Me.btnAddConsignee.Size = New System.Drawing.Size(22, 23)
        Me.btnAddConsignee.TabIndex = 3
        Me.btnAddConsignee.Text = "+"
        Me.btnAddConsignee.UseVisualStyleBackColor = True
        '
        'cboConsignee
        '
        Me.cboConsignee.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboConsignee.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboConsignee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboConsignee.FormattingEnabled = True
        Me.cboConsignee.Location = New System.Drawing.Point(143, 103)
        Me.cboConsignee.Name = "cboConsignee"
        Me.cboConsignee.Size = New System.Drawing.Size(356, 21)
        Me.cboConsignee.Sorted = True
        Me.cboConsignee.TabIndex = 2
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(101, 106)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(36, 13)
        Me.Label22.TabIndex = 95
        Me.Label22.Text = "Client:"
        '
        'txtBillLading
        '
        Me.txtBillLading.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBillLading.Location = New System.Drawing.Point(143, 58)
        Me.txtBillLading.MaxLength = 50
        Me.txtBillLading.Name = "txtBillLading"
        Me.txtBillLading.Size = New System.Drawing.Size(135, 20)
        Me.txtBillLading.TabIndex = 0
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(87, 61)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 13)
        Me.Label11.TabIndex = 98
        Me.Label11.Text = "JOB No.:"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(74, 141)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(63, 13)
        Me.Label33.TabIndex = 99
        Me.Label33.Text = "Description:"
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Image = Nothing
        Me.btnSave.ImageIndex = 0
        Me.btnSave.Location = New System.Drawing.Point(143, 373)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(86, 43)
        Me.btnSave.TabIndex = 8
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'chkboxImport
        '
        Me.chkboxImport.AutoSize = True
        Me.chkboxImport.BackColor = System.Drawing.Color.Transparent
        Me.chkboxImport.Checked = True
        Me.chkboxImport.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkboxImport.Location = New System.Drawing.Point(563, 60)
        Me.chkboxImport.Name = "chkboxImport"
        Me.chkboxImport.Size = New System.Drawing.Size(55, 17)
        Me.chkboxImport.TabIndex = 106
        Me.chkboxImport.Text = "Import"
        Me.chkboxImport.UseVisualStyleBackColor = False
        Me.chkboxImport.Visible = False
        '
        'lblResults
        '
        Me.lblResults.BackColor = System.Drawing.Color.Transparent
        Me.lblResults.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResults.ForeColor = System.Drawing.Color.Red
        Me.lblResults.Location = New System.Drawing.Point(324, 6)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(276, 37)
        Me.lblResults.TabIndex = 108
        '
        'Worker
        '
        Me.Worker.Interval = 3000
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(618, 43)
        Me.KryptonPanel1.TabIndex = 109
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(57, 247)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(80, 13)
        Me.Label34.TabIndex = 117
        Me.Label34.Text = "Package Type:"
        '
        'cboPackageType
        '
        Me.cboPackageType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboPackageType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPackageType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPackageType.FormattingEnabled = True
        Me.cboPackageType.Location = New System.Drawing.Point(143, 247)
        Me.cboPackageType.Name = "cboPackageType"
        Me.cboPackageType.Size = New System.Drawing.Size(176, 21)
        Me.cboPackageType.TabIndex = 116
        '
        'nudNoOfPkgs
        '
        Me.nudNoOfPkgs.Location = New System.Drawing.Point(143, 291)
        Me.nudNoOfPkgs.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudNoOfPkgs.Name = "nudNoOfPkgs"
        Me.nudNoOfPkgs.Size = New System.Drawing.Size(105, 20)
        Me.nudNoOfPkgs.TabIndex = 118
        Me.nudNoOfPkgs.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(69, 293)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(68, 13)
        Me.Label25.TabIndex = 119
        Me.Label25.Text = "No. Of Pkgs:"
        '
        'txtDeclarationNumber
        '
        Me.txtDeclarationNumber.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeclarationNumber.Location = New System.Drawing.Point(409, 58)
        Me.txtDeclarationNumber.MaxLength = 50
        Me.txtDeclarationNumber.Name = "txtDeclarationNumber"
        Me.txtDeclarationNumber.Size = New System.Drawing.Size(135, 20)
        Me.txtDeclarationNumber.TabIndex = 126
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(319, 58)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 13)
        Me.Label1.TabIndex = 127
        Me.Label1.Text = "Declaration No.:"
        '
        'btnAddPkg
        '
        Me.btnAddPkg.Location = New System.Drawing.Point(327, 247)
        Me.btnAddPkg.Name = "btnAddPkg"
        Me.btnAddPkg.Size = New System.Drawing.Size(20, 23)
        Me.btnAddPkg.TabIndex = 128
        Me.btnAddPkg.Text = "+"
        Me.btnAddPkg.UseVisualStyleBackColor = True
        '
        'lblWR
        '
        Me.lblWR.AutoSize = True
        Me.lblWR.ForeColor = System.Drawing.Color.Red
        Me.lblWR.Location = New System.Drawing.Point(219, 218)
        Me.lblWR.Name = "lblWR"
        Me.lblWR.Size = New System.Drawing.Size(26, 13)
        Me.lblWR.TabIndex = 129
        Me.lblWR.Text = "WR"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(11, 218)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(202, 13)
        Me.Label2.TabIndex = 117
        Me.Label2.Text = "Warehouse Receipt No. / Serial Number:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(144, 81)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(147, 13)
        Me.Label4.TabIndex = 131
        Me.Label4.Text = "Leave Blank for Auto Number"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(406, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(147, 13)
        Me.Label3.TabIndex = 132
        Me.Label3.Text = "Leave Blank for Auto Number"
        '
        'UINewPackageClient
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(618, 440)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblWR)
        Me.Controls.Add(Me.btnAddPkg)
        Me.Controls.Add(Me.chkboxImport)
        Me.Controls.Add(Me.txtDeclarationNumber)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.nudNoOfPkgs)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.cboPackageType)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.lblResults)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.txtBillLading)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.cboCategories)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.btnAddConsignee)
        Me.Controls.Add(Me.cboConsignee)
        Me.Controls.Add(Me.Label22)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UINewPackageClient"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "New Package Client"
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudNoOfPkgs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label36 As Label
    Friend WithEvents cboCategories As Stimulsoft.Controls.StiComboBox
    Friend WithEvents txtDescription As TextBox
    Friend WithEvents btnAddConsignee As Button
    Friend WithEvents cboConsignee As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label22 As Label
    Friend WithEvents txtBillLading As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents btnSave As Stimulsoft.Controls.StiButton
    Friend WithEvents chkboxImport As CheckBox
    Friend WithEvents lblResults As Label
    Friend WithEvents Worker As Timer
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents Label34 As Label
    Friend WithEvents cboPackageType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents nudNoOfPkgs As NumericUpDown
    Friend WithEvents Label25 As Label
    Friend WithEvents txtDeclarationNumber As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents btnAddPkg As Button
    Friend WithEvents lblWR As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
End Class
