<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddNorraRixVehicles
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
        Me.LViewNorraRixVehicles = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.BtnDelete = New System.Windows.Forms.Button()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.WorkTimer = New System.Windows.Forms.Timer(Me.components)
        Me.PanVehicleDetails = New System.Windows.Forms.Panel()
        Me.btnAddVehicleMake = New System.Windows.Forms.Button()
        Me.btnAddModel = New System.Windows.Forms.Button()
        Me.cbovehiclename = New Stimulsoft.Controls.StiComboBox()
        Me.cbomodel = New Stimulsoft.Controls.StiComboBox()
        Me.cbovehicletype = New Stimulsoft.Controls.StiComboBox()
        Me.txtYearofManufacture = New MaskedTextBox.MaskedTextBox()
        Me.txtcylindercapacity = New MaskedTextBox.MaskedTextBox()
        Me.txtChassisNo = New System.Windows.Forms.TextBox()
        Me.txtCondition = New System.Windows.Forms.TextBox()
        Me.lblVehicleType = New System.Windows.Forms.Label()
        Me.lblVehicleName = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblCylinderCapacity = New System.Windows.Forms.Label()
        Me.lblCondition = New System.Windows.Forms.Label()
        Me.lblYearOfManufacture = New System.Windows.Forms.Label()
        Me.lblchassisNo = New System.Windows.Forms.Label()
        Me.dtpYearOfManufacture = New System.Windows.Forms.DateTimePicker()
        Me.lblid = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblItemID = New System.Windows.Forms.Label()
        Me.pnlCommands = New System.Windows.Forms.Panel()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PanVehicleDetails.SuspendLayout()
        Me.pnlCommands.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'LViewNorraRixVehicles
        '
        Me.LViewNorraRixVehicles.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LViewNorraRixVehicles.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7})
        Me.LViewNorraRixVehicles.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LViewNorraRixVehicles.FullRowSelect = True
        Me.LViewNorraRixVehicles.GridLines = True
        Me.LViewNorraRixVehicles.Location = New System.Drawing.Point(10, 47)
        Me.LViewNorraRixVehicles.MultiSelect = False
        Me.LViewNorraRixVehicles.Name = "LViewNorraRixVehicles"
        Me.LViewNorraRixVehicles.Size = New System.Drawing.Size(617, 105)
        Me.LViewNorraRixVehicles.TabIndex = 59
        Me.LViewNorraRixVehicles.UseCompatibleStateImageBehavior = False
        Me.LViewNorraRixVehicles.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Chassis No."
        Me.ColumnHeader1.Width = 87
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Year"
        Me.ColumnHeader2.Width = 46
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Cylinder Capacity"
        Me.ColumnHeader3.Width = 116
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Condition"
        Me.ColumnHeader4.Width = 103
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Vehicle Make"
        Me.ColumnHeader5.Width = 95
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Vehicle Type"
        Me.ColumnHeader6.Width = 93
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Model"
        Me.ColumnHeader7.Width = 67
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(35, 11)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 28)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(248, 11)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 28)
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'BtnDelete
        '
        Me.BtnDelete.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDelete.Location = New System.Drawing.Point(146, 11)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(75, 28)
        Me.BtnDelete.TabIndex = 1
        Me.BtnDelete.Text = "&Delete"
        Me.BtnDelete.UseVisualStyleBackColor = True
        '
        'lblSaveResults
        '
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(331, 9)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(296, 21)
        Me.lblSaveResults.TabIndex = 65
        '
        'WorkTimer
        '
        Me.WorkTimer.Interval = 2000
        '
        'PanVehicleDetails
        '
        Me.PanVehicleDetails.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanVehicleDetails.Controls.Add(Me.txtDescription)
        Me.PanVehicleDetails.Controls.Add(Me.Label3)
        Me.PanVehicleDetails.Controls.Add(Me.btnAddVehicleMake)
        Me.PanVehicleDetails.Controls.Add(Me.btnAddModel)
        Me.PanVehicleDetails.Controls.Add(Me.cbovehiclename)
        Me.PanVehicleDetails.Controls.Add(Me.cbomodel)
        Me.PanVehicleDetails.Controls.Add(Me.cbovehicletype)
        Me.PanVehicleDetails.Controls.Add(Me.txtYearofManufacture)
        Me.PanVehicleDetails.Controls.Add(Me.txtcylindercapacity)
        Me.PanVehicleDetails.Controls.Add(Me.txtChassisNo)
        Me.PanVehicleDetails.Controls.Add(Me.txtCondition)
        Me.PanVehicleDetails.Controls.Add(Me.lblVehicleType)
        Me.PanVehicleDetails.Controls.Add(Me.lblVehicleName)
        Me.PanVehicleDetails.Controls.Add(Me.Label1)
        Me.PanVehicleDetails.Controls.Add(Me.lblCylinderCapacity)
        Me.PanVehicleDetails.Controls.Add(Me.lblCondition)
        Me.PanVehicleDetails.Controls.Add(Me.lblYearOfManufacture)
        Me.PanVehicleDetails.Controls.Add(Me.lblchassisNo)
        Me.PanVehicleDetails.Location = New System.Drawing.Point(10, 158)
        Me.PanVehicleDetails.Name = "PanVehicleDetails"
        Me.PanVehicleDetails.Size = New System.Drawing.Size(617, 175)
        Me.PanVehicleDetails.TabIndex = 0
        '
        'btnAddVehicleMake
        '
        Me.btnAddVehicleMake.Location = New System.Drawing.Point(584, 54)
        Me.btnAddVehicleMake.Name = "btnAddVehicleMake"
        Me.btnAddVehicleMake.Size = New System.Drawing.Size(24, 23)
        Me.btnAddVehicleMake.TabIndex = 28
        Me.btnAddVehicleMake.Text = "+"
        Me.btnAddVehicleMake.UseVisualStyleBackColor = True
        '
        'btnAddModel
        '
        Me.btnAddModel.Location = New System.Drawing.Point(584, 96)
        Me.btnAddModel.Name = "btnAddModel"
        Me.btnAddModel.Size = New System.Drawing.Size(24, 23)
        Me.btnAddModel.TabIndex = 7
        Me.btnAddModel.Text = "+"
        Me.btnAddModel.UseVisualStyleBackColor = True
        '
        'cbovehiclename
        '
        Me.cbovehiclename.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbovehiclename.FormattingEnabled = True
        Me.cbovehiclename.Location = New System.Drawing.Point(414, 55)
        Me.cbovehiclename.Name = "cbovehiclename"
        Me.cbovehiclename.Size = New System.Drawing.Size(164, 21)
        Me.cbovehiclename.TabIndex = 5
        '
        'cbomodel
        '
        Me.cbomodel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbomodel.FormattingEnabled = True
        Me.cbomodel.Location = New System.Drawing.Point(414, 96)
        Me.cbomodel.Name = "cbomodel"
        Me.cbomodel.Size = New System.Drawing.Size(164, 21)
        Me.cbomodel.TabIndex = 6
        '
        'cbovehicletype
        '
        Me.cbovehicletype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbovehicletype.FormattingEnabled = True
        Me.cbovehicletype.Location = New System.Drawing.Point(413, 21)
        Me.cbovehicletype.Name = "cbovehicletype"
        Me.cbovehicletype.Size = New System.Drawing.Size(195, 21)
        Me.cbovehicletype.TabIndex = 4
        '
        'txtYearofManufacture
        '
        Me.txtYearofManufacture.Location = New System.Drawing.Point(145, 39)
        Me.txtYearofManufacture.Masked = MaskedTextBox.Mask.Year
        Me.txtYearofManufacture.MaxLength = 4
        Me.txtYearofManufacture.MinimumSize = New System.Drawing.Size(4, 4)
        Me.txtYearofManufacture.Name = "txtYearofManufacture"
        Me.txtYearofManufacture.Size = New System.Drawing.Size(100, 20)
        Me.txtYearofManufacture.TabIndex = 1
        '
        'txtcylindercapacity
        '
        Me.txtcylindercapacity.Location = New System.Drawing.Point(145, 73)
        Me.txtcylindercapacity.Masked = MaskedTextBox.Mask.currency
        Me.txtcylindercapacity.MaxLength = 20
        Me.txtcylindercapacity.Name = "txtcylindercapacity"
        Me.txtcylindercapacity.Size = New System.Drawing.Size(124, 20)
        Me.txtcylindercapacity.TabIndex = 2
        '
        'txtChassisNo
        '
        Me.txtChassisNo.Location = New System.Drawing.Point(145, 11)
        Me.txtChassisNo.MaxLength = 30
        Me.txtChassisNo.Name = "txtChassisNo"
        Me.txtChassisNo.Size = New System.Drawing.Size(164, 20)
        Me.txtChassisNo.TabIndex = 0
        '
        'txtCondition
        '
        Me.txtCondition.Location = New System.Drawing.Point(145, 109)
        Me.txtCondition.MaxLength = 100
        Me.txtCondition.Multiline = True
        Me.txtCondition.Name = "txtCondition"
        Me.txtCondition.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCondition.Size = New System.Drawing.Size(162, 55)
        Me.txtCondition.TabIndex = 3
        '
        'lblVehicleType
        '
        Me.lblVehicleType.AutoSize = True
        Me.lblVehicleType.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVehicleType.Location = New System.Drawing.Point(326, 21)
        Me.lblVehicleType.Name = "lblVehicleType"
        Me.lblVehicleType.Size = New System.Drawing.Size(83, 13)
        Me.lblVehicleType.TabIndex = 27
        Me.lblVehicleType.Text = "Vehicle Type:"
        '
        'lblVehicleName
        '
        Me.lblVehicleName.AutoSize = True
        Me.lblVehicleName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVehicleName.Location = New System.Drawing.Point(323, 58)
        Me.lblVehicleName.Name = "lblVehicleName"
        Me.lblVehicleName.Size = New System.Drawing.Size(86, 13)
        Me.lblVehicleName.TabIndex = 26
        Me.lblVehicleName.Text = "Vehicle Make:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(366, 99)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 13)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Model:"
        '
        'lblCylinderCapacity
        '
        Me.lblCylinderCapacity.AutoSize = True
        Me.lblCylinderCapacity.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCylinderCapacity.Location = New System.Drawing.Point(30, 73)
        Me.lblCylinderCapacity.Name = "lblCylinderCapacity"
        Me.lblCylinderCapacity.Size = New System.Drawing.Size(109, 13)
        Me.lblCylinderCapacity.TabIndex = 24
        Me.lblCylinderCapacity.Text = "Cylinder Capacity"
        '
        'lblCondition
        '
        Me.lblCondition.AutoSize = True
        Me.lblCondition.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondition.Location = New System.Drawing.Point(78, 112)
        Me.lblCondition.Name = "lblCondition"
        Me.lblCondition.Size = New System.Drawing.Size(61, 13)
        Me.lblCondition.TabIndex = 23
        Me.lblCondition.Text = "Condition"
        '
        'lblYearOfManufacture
        '
        Me.lblYearOfManufacture.AutoSize = True
        Me.lblYearOfManufacture.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblYearOfManufacture.Location = New System.Drawing.Point(15, 42)
        Me.lblYearOfManufacture.Name = "lblYearOfManufacture"
        Me.lblYearOfManufacture.Size = New System.Drawing.Size(123, 13)
        Me.lblYearOfManufacture.TabIndex = 21
        Me.lblYearOfManufacture.Text = "Year Of Manufacture"
        '
        'lblchassisNo
        '
        Me.lblchassisNo.AutoSize = True
        Me.lblchassisNo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblchassisNo.Location = New System.Drawing.Point(65, 11)
        Me.lblchassisNo.Name = "lblchassisNo"
        Me.lblchassisNo.Size = New System.Drawing.Size(74, 13)
        Me.lblchassisNo.TabIndex = 18
        Me.lblchassisNo.Text = "Chassis No."
        '
        'dtpYearOfManufacture
        '
        Me.dtpYearOfManufacture.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpYearOfManufacture.Location = New System.Drawing.Point(20, 378)
        Me.dtpYearOfManufacture.Name = "dtpYearOfManufacture"
        Me.dtpYearOfManufacture.Size = New System.Drawing.Size(122, 20)
        Me.dtpYearOfManufacture.TabIndex = 1
        Me.dtpYearOfManufacture.Visible = False
        '
        'lblid
        '
        Me.lblid.AutoSize = True
        Me.lblid.Location = New System.Drawing.Point(438, 395)
        Me.lblid.Name = "lblid"
        Me.lblid.Size = New System.Drawing.Size(0, 14)
        Me.lblid.TabIndex = 69
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(33, 351)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 14)
        Me.Label2.TabIndex = 70
        Me.Label2.Text = "ItemID"
        Me.Label2.Visible = False
        '
        'lblItemID
        '
        Me.lblItemID.AutoSize = True
        Me.lblItemID.Location = New System.Drawing.Point(86, 351)
        Me.lblItemID.Name = "lblItemID"
        Me.lblItemID.Size = New System.Drawing.Size(34, 14)
        Me.lblItemID.TabIndex = 71
        Me.lblItemID.Text = "ItemId"
        Me.lblItemID.Visible = False
        '
        'pnlCommands
        '
        Me.pnlCommands.Controls.Add(Me.BtnDelete)
        Me.pnlCommands.Controls.Add(Me.btnAdd)
        Me.pnlCommands.Controls.Add(Me.btnExit)
        Me.pnlCommands.Location = New System.Drawing.Point(296, 347)
        Me.pnlCommands.Name = "pnlCommands"
        Me.pnlCommands.Size = New System.Drawing.Size(331, 49)
        Me.pnlCommands.TabIndex = 1
        '
        'worker
        '
        Me.worker.Interval = 3000
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lblSaveResults)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(637, 35)
        Me.KryptonPanel1.TabIndex = 72
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(413, 135)
        Me.txtDescription.MaxLength = 50
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescription.Size = New System.Drawing.Size(195, 29)
        Me.txtDescription.TabIndex = 29
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(333, 135)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 13)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Description:"
        '
        'AddNorraRixVehicles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(637, 409)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.pnlCommands)
        Me.Controls.Add(Me.lblItemID)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblid)
        Me.Controls.Add(Me.PanVehicleDetails)
        Me.Controls.Add(Me.LViewNorraRixVehicles)
        Me.Controls.Add(Me.dtpYearOfManufacture)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddNorraRixVehicles"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ocean House Vehicles"
        Me.PanVehicleDetails.ResumeLayout(False)
        Me.PanVehicleDetails.PerformLayout()
        Me.pnlCommands.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LViewNorraRixVehicles As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents BtnDelete As System.Windows.Forms.Button
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents WorkTimer As System.Windows.Forms.Timer
    Friend WithEvents PanVehicleDetails As System.Windows.Forms.Panel
    Friend WithEvents txtChassisNo As System.Windows.Forms.TextBox
    Friend WithEvents txtCondition As System.Windows.Forms.TextBox
    Friend WithEvents lblVehicleType As System.Windows.Forms.Label
    Friend WithEvents lblVehicleName As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblCylinderCapacity As System.Windows.Forms.Label
    Friend WithEvents lblCondition As System.Windows.Forms.Label
    Friend WithEvents dtpYearOfManufacture As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblYearOfManufacture As System.Windows.Forms.Label
    Friend WithEvents lblchassisNo As System.Windows.Forms.Label
    Friend WithEvents lblid As System.Windows.Forms.Label
    Friend WithEvents txtcylindercapacity As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblItemID As System.Windows.Forms.Label
    Friend WithEvents cbovehiclename As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cbomodel As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cbovehicletype As Stimulsoft.Controls.StiComboBox
    Friend WithEvents txtYearofManufacture As MaskedTextBox.MaskedTextBox
    Friend WithEvents pnlCommands As System.Windows.Forms.Panel
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents btnAddModel As System.Windows.Forms.Button
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnAddVehicleMake As System.Windows.Forms.Button
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
