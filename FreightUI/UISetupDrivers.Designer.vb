<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UISetupDrivers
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
        Me.cboDriver = New Stimulsoft.Controls.StiComboBox()
        Me.StiComboBox1 = New Stimulsoft.Controls.StiComboBox()
        Me.StiComboBox2 = New Stimulsoft.Controls.StiComboBox()
        Me.StiComboBox3 = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtLicenceNo = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.cboVehicle = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.dtpDateAssigned = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlCarNumbers = New System.Windows.Forms.Panel()
        Me.txtBLNo = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.StiComboBox4 = New Stimulsoft.Controls.StiComboBox()
        Me.cboTransClient = New Stimulsoft.Controls.StiComboBox()
        Me.cboDestination = New Stimulsoft.Controls.StiComboBox()
        Me.CboCarNumber = New Stimulsoft.Controls.StiComboBox()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.pnlCarNumbers.SuspendLayout()
        Me.SuspendLayout()
        '
        'cboDriver
        '
        Me.cboDriver.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDriver.FormattingEnabled = True
        Me.cboDriver.Location = New System.Drawing.Point(117, 18)
        Me.cboDriver.Name = "cboDriver"
        Me.cboDriver.Size = New System.Drawing.Size(210, 21)
        Me.cboDriver.TabIndex = 4
        '
        'StiComboBox1
        '
        Me.StiComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StiComboBox1.FormattingEnabled = True
        Me.StiComboBox1.Location = New System.Drawing.Point(340, 484)
        Me.StiComboBox1.Name = "StiComboBox1"
        Me.StiComboBox1.Size = New System.Drawing.Size(210, 21)
        Me.StiComboBox1.TabIndex = 5
        '
        'StiComboBox2
        '
        Me.StiComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StiComboBox2.FormattingEnabled = True
        Me.StiComboBox2.Location = New System.Drawing.Point(340, 422)
        Me.StiComboBox2.Name = "StiComboBox2"
        Me.StiComboBox2.Size = New System.Drawing.Size(210, 21)
        Me.StiComboBox2.TabIndex = 6
        '
        'StiComboBox3
        '
        Me.StiComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StiComboBox3.FormattingEnabled = True
        Me.StiComboBox3.Location = New System.Drawing.Point(40, 469)
        Me.StiComboBox3.Name = "StiComboBox3"
        Me.StiComboBox3.Size = New System.Drawing.Size(210, 21)
        Me.StiComboBox3.TabIndex = 7
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(39, 18)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(75, 19)
        Me.KryptonLabel1.TabIndex = 8
        Me.KryptonLabel1.Text = "Select Driver:"
        Me.KryptonLabel1.Values.ExtraText = ""
        Me.KryptonLabel1.Values.Image = Nothing
        Me.KryptonLabel1.Values.Text = "Select Driver:"
        '
        'txtLicenceNo
        '
        Me.txtLicenceNo.Location = New System.Drawing.Point(387, 16)
        Me.txtLicenceNo.Name = "txtLicenceNo"
        Me.txtLicenceNo.Size = New System.Drawing.Size(163, 21)
        Me.txtLicenceNo.TabIndex = 9
        '
        'cboVehicle
        '
        Me.cboVehicle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVehicle.FormattingEnabled = True
        Me.cboVehicle.Location = New System.Drawing.Point(118, 65)
        Me.cboVehicle.Name = "cboVehicle"
        Me.cboVehicle.Size = New System.Drawing.Size(210, 21)
        Me.cboVehicle.TabIndex = 4
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(34, 65)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(81, 19)
        Me.KryptonLabel2.TabIndex = 8
        Me.KryptonLabel2.Text = "Select Vehicle:"
        Me.KryptonLabel2.Values.ExtraText = ""
        Me.KryptonLabel2.Values.Image = Nothing
        Me.KryptonLabel2.Values.Text = "Select Vehicle:"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.DateTimePicker1)
        Me.KryptonPanel1.Controls.Add(Me.cboDriver)
        Me.KryptonPanel1.Controls.Add(Me.txtLicenceNo)
        Me.KryptonPanel1.Controls.Add(Me.cboVehicle)
        Me.KryptonPanel1.Controls.Add(Me.dtpDateAssigned)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Location = New System.Drawing.Point(12, 8)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonPanel1.Size = New System.Drawing.Size(569, 138)
        Me.KryptonPanel1.TabIndex = 10
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(117, 100)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(200, 20)
        Me.DateTimePicker1.TabIndex = 10
        '
        'dtpDateAssigned
        '
        Me.dtpDateAssigned.Location = New System.Drawing.Point(31, 100)
        Me.dtpDateAssigned.Name = "dtpDateAssigned"
        Me.dtpDateAssigned.Size = New System.Drawing.Size(85, 19)
        Me.dtpDateAssigned.TabIndex = 8
        Me.dtpDateAssigned.Text = "Date Assigned:"
        Me.dtpDateAssigned.Values.ExtraText = ""
        Me.dtpDateAssigned.Values.Image = Nothing
        Me.dtpDateAssigned.Values.Text = "Date Assigned:"
        '
        'pnlCarNumbers
        '
        Me.pnlCarNumbers.Controls.Add(Me.txtBLNo)
        Me.pnlCarNumbers.Controls.Add(Me.Label13)
        Me.pnlCarNumbers.Controls.Add(Me.Label6)
        Me.pnlCarNumbers.Controls.Add(Me.Label11)
        Me.pnlCarNumbers.Controls.Add(Me.Label10)
        Me.pnlCarNumbers.Controls.Add(Me.Label4)
        Me.pnlCarNumbers.Controls.Add(Me.StiComboBox4)
        Me.pnlCarNumbers.Controls.Add(Me.cboTransClient)
        Me.pnlCarNumbers.Controls.Add(Me.cboDestination)
        Me.pnlCarNumbers.Controls.Add(Me.CboCarNumber)
        Me.pnlCarNumbers.Location = New System.Drawing.Point(12, 173)
        Me.pnlCarNumbers.Name = "pnlCarNumbers"
        Me.pnlCarNumbers.Size = New System.Drawing.Size(455, 168)
        Me.pnlCarNumbers.TabIndex = 11
        Me.pnlCarNumbers.Visible = False
        '
        'txtBLNo
        '
        Me.txtBLNo.Location = New System.Drawing.Point(99, 9)
        Me.txtBLNo.Name = "txtBLNo"
        Me.txtBLNo.Size = New System.Drawing.Size(163, 20)
        Me.txtBLNo.TabIndex = 9
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(51, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 13)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "BL No:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(46, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Driver:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(50, 107)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Client:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(19, 142)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 13)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Destination:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 78)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Car Number:"
        '
        'StiComboBox4
        '
        Me.StiComboBox4.DisplayMember = "id"
        Me.StiComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.StiComboBox4.FormattingEnabled = True
        Me.StiComboBox4.Location = New System.Drawing.Point(99, 38)
        Me.StiComboBox4.Name = "StiComboBox4"
        Me.StiComboBox4.Size = New System.Drawing.Size(163, 21)
        Me.StiComboBox4.Sorted = True
        Me.StiComboBox4.TabIndex = 0
        Me.StiComboBox4.ValueMember = "id"
        '
        'cboTransClient
        '
        Me.cboTransClient.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboTransClient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTransClient.DisplayMember = "id"
        Me.cboTransClient.FormattingEnabled = True
        Me.cboTransClient.Location = New System.Drawing.Point(99, 107)
        Me.cboTransClient.Name = "cboTransClient"
        Me.cboTransClient.Size = New System.Drawing.Size(239, 21)
        Me.cboTransClient.TabIndex = 2
        Me.cboTransClient.ValueMember = "id"
        '
        'cboDestination
        '
        Me.cboDestination.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboDestination.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboDestination.DisplayMember = "id"
        Me.cboDestination.FormattingEnabled = True
        Me.cboDestination.Location = New System.Drawing.Point(101, 142)
        Me.cboDestination.Name = "cboDestination"
        Me.cboDestination.Size = New System.Drawing.Size(237, 21)
        Me.cboDestination.TabIndex = 2
        Me.cboDestination.ValueMember = "id"
        '
        'CboCarNumber
        '
        Me.CboCarNumber.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CboCarNumber.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CboCarNumber.DisplayMember = "id"
        Me.CboCarNumber.FormattingEnabled = True
        Me.CboCarNumber.Location = New System.Drawing.Point(100, 78)
        Me.CboCarNumber.Name = "CboCarNumber"
        Me.CboCarNumber.Size = New System.Drawing.Size(163, 21)
        Me.CboCarNumber.TabIndex = 1
        Me.CboCarNumber.ValueMember = "id"
        '
        'UISetupDrivers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(593, 514)
        Me.Controls.Add(Me.pnlCarNumbers)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.StiComboBox3)
        Me.Controls.Add(Me.StiComboBox2)
        Me.Controls.Add(Me.StiComboBox1)
        Me.Name = "UISetupDrivers"
        Me.Text = "Setup Drivers"
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.pnlCarNumbers.ResumeLayout(False)
        Me.pnlCarNumbers.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cboDriver As Stimulsoft.Controls.StiComboBox
    Friend WithEvents StiComboBox1 As Stimulsoft.Controls.StiComboBox
    Friend WithEvents StiComboBox2 As Stimulsoft.Controls.StiComboBox
    Friend WithEvents StiComboBox3 As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtLicenceNo As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents cboVehicle As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpDateAssigned As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pnlCarNumbers As System.Windows.Forms.Panel
    Friend WithEvents txtBLNo As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents StiComboBox4 As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboTransClient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboDestination As Stimulsoft.Controls.StiComboBox
    Friend WithEvents CboCarNumber As Stimulsoft.Controls.StiComboBox
End Class
