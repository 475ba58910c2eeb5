<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddCompanyVehicle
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
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSearcher = New System.Windows.Forms.TextBox()
        Me.btnLoadAll = New Stimulsoft.Controls.StiToolButton()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.txtVehicleReg = New System.Windows.Forms.TextBox()
        Me.lbl_txtVehicleReg = New System.Windows.Forms.Label()
        Me.txtVehicleMake = New System.Windows.Forms.TextBox()
        Me.lbl_txtVehicleMake = New System.Windows.Forms.Label()
        Me.txtChasis = New System.Windows.Forms.TextBox()
        Me.lbl_txtChasis = New System.Windows.Forms.Label()
        Me.cboVehicleType = New System.Windows.Forms.ComboBox()
        Me.lbl_cboVehicleType = New System.Windows.Forms.Label()
        Me.txtYearOfManuf = New System.Windows.Forms.TextBox()
        Me.lbl_txtYearOfManuf = New System.Windows.Forms.Label()
        Me.txtColour = New System.Windows.Forms.TextBox()
        Me.lbl_txtColour = New System.Windows.Forms.Label()
        Me.txtCountryOfOrigin = New System.Windows.Forms.TextBox()
        Me.lbl_txtCountryOfOrigin = New System.Windows.Forms.Label()
        Me.txtEngineNo = New System.Windows.Forms.TextBox()
        Me.lbl_txtEngineNo = New System.Windows.Forms.Label()
        Me.cboFuel = New System.Windows.Forms.ComboBox()
        Me.lbl_cboFuel = New System.Windows.Forms.Label()
        Me.cboVehicleUse = New System.Windows.Forms.ComboBox()
        Me.lbl_cboVehicleUse = New System.Windows.Forms.Label()
        Me.txtVehicleCompanyNo = New System.Windows.Forms.TextBox()
        Me.lbl_txtVehicleCompanyNo = New System.Windows.Forms.Label()
        Me.txtInsuranceType = New System.Windows.Forms.TextBox()
        Me.lbl_txtInsuranceType = New System.Windows.Forms.Label()
        Me.txtInsuranceNo = New System.Windows.Forms.TextBox()
        Me.lbl_txtInsuranceNo = New System.Windows.Forms.Label()
        Me.txtRoadWorthinessNo = New System.Windows.Forms.TextBox()
        Me.lbl_txtRoadWorthinessNo = New System.Windows.Forms.Label()
        Me.cboVehicleStatus = New System.Windows.Forms.ComboBox()
        Me.lbl_cboVehicleStatus = New System.Windows.Forms.Label()
        Me.cboEmployee = New Stimulsoft.Controls.StiComboBox()
        Me.lbl_cboEmployee = New System.Windows.Forms.Label()
        Me.chkInternalVehicle = New System.Windows.Forms.CheckBox()
        Me.lblId = New System.Windows.Forms.Label()
        Me.pnlCommands = New System.Windows.Forms.Panel()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.KryptonPanel1.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.pnlCommands.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblResults
        '
        Me.lblResults.BackColor = System.Drawing.Color.Transparent
        Me.lblResults.Location = New System.Drawing.Point(12, 9)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(250, 19)
        '
        'lblSaveResults
        '
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(270, 9)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(538, 19)
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lblResults)
        Me.KryptonPanel1.Controls.Add(Me.lblSaveResults)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.KryptonPanel1.Size = New System.Drawing.Size(818, 35)
        Me.KryptonPanel1.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Search"
        '
        'txtSearcher
        '
        Me.txtSearcher.Location = New System.Drawing.Point(60, 45)
        Me.txtSearcher.Name = "txtSearcher"
        Me.txtSearcher.Size = New System.Drawing.Size(330, 20)
        Me.txtSearcher.TabIndex = 1
        '
        'btnLoadAll
        '
        Me.btnLoadAll.ForeColor = System.Drawing.Color.Blue
        Me.btnLoadAll.Location = New System.Drawing.Point(405, 44)
        Me.btnLoadAll.Name = "btnLoadAll"
        Me.btnLoadAll.Size = New System.Drawing.Size(87, 22)
        Me.btnLoadAll.TabIndex = 2
        Me.btnLoadAll.Text = "Search"
        Me.btnLoadAll.UseVisualStyleBackColor = True
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Reg. No"
        Me.ColumnHeader1.Width = 90
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Make"
        Me.ColumnHeader2.Width = 90
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Type"
        Me.ColumnHeader3.Width = 80
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Status"
        Me.ColumnHeader4.Width = 80
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Assigned To"
        Me.ColumnHeader5.Width = 120
        '
        'lvResults
        '
        Me.lvResults.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.lvResults.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(12, 75)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(480, 481)
        Me.lvResults.TabIndex = 3
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'lbl_txtVehicleReg
        '
        Me.lbl_txtVehicleReg.Location = New System.Drawing.Point(3, 11)
        Me.lbl_txtVehicleReg.Name = "lbl_txtVehicleReg"
        Me.lbl_txtVehicleReg.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtVehicleReg.Text = "Registration No:"
        Me.lbl_txtVehicleReg.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtVehicleReg
        '
        Me.txtVehicleReg.Location = New System.Drawing.Point(120, 8)
        Me.txtVehicleReg.Name = "txtVehicleReg"
        Me.txtVehicleReg.Size = New System.Drawing.Size(170, 20)
        Me.txtVehicleReg.TabIndex = 0
        '
        'lbl_txtVehicleMake
        '
        Me.lbl_txtVehicleMake.Location = New System.Drawing.Point(3, 38)
        Me.lbl_txtVehicleMake.Name = "lbl_txtVehicleMake"
        Me.lbl_txtVehicleMake.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtVehicleMake.Text = "Make:"
        Me.lbl_txtVehicleMake.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtVehicleMake
        '
        Me.txtVehicleMake.Location = New System.Drawing.Point(120, 35)
        Me.txtVehicleMake.Name = "txtVehicleMake"
        Me.txtVehicleMake.Size = New System.Drawing.Size(170, 20)
        Me.txtVehicleMake.TabIndex = 1
        '
        'lbl_txtChasis
        '
        Me.lbl_txtChasis.Location = New System.Drawing.Point(3, 65)
        Me.lbl_txtChasis.Name = "lbl_txtChasis"
        Me.lbl_txtChasis.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtChasis.Text = "Chassis No:"
        Me.lbl_txtChasis.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtChasis
        '
        Me.txtChasis.Location = New System.Drawing.Point(120, 62)
        Me.txtChasis.Name = "txtChasis"
        Me.txtChasis.Size = New System.Drawing.Size(170, 20)
        Me.txtChasis.TabIndex = 2
        '
        'lbl_cboVehicleType
        '
        Me.lbl_cboVehicleType.Location = New System.Drawing.Point(3, 92)
        Me.lbl_cboVehicleType.Name = "lbl_cboVehicleType"
        Me.lbl_cboVehicleType.Size = New System.Drawing.Size(114, 15)
        Me.lbl_cboVehicleType.Text = "Vehicle Type:"
        Me.lbl_cboVehicleType.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboVehicleType
        '
        Me.cboVehicleType.Location = New System.Drawing.Point(120, 89)
        Me.cboVehicleType.Name = "cboVehicleType"
        Me.cboVehicleType.Size = New System.Drawing.Size(170, 20)
        Me.cboVehicleType.TabIndex = 3
        Me.cboVehicleType.FormattingEnabled = True
        Me.cboVehicleType.Items.AddRange(New Object() {"TRUCK", "CAR", "BUS", "PICKUP", "MOTORBIKE"})
        '
        'lbl_txtYearOfManuf
        '
        Me.lbl_txtYearOfManuf.Location = New System.Drawing.Point(3, 119)
        Me.lbl_txtYearOfManuf.Name = "lbl_txtYearOfManuf"
        Me.lbl_txtYearOfManuf.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtYearOfManuf.Text = "Year of Manuf.:"
        Me.lbl_txtYearOfManuf.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtYearOfManuf
        '
        Me.txtYearOfManuf.Location = New System.Drawing.Point(120, 116)
        Me.txtYearOfManuf.Name = "txtYearOfManuf"
        Me.txtYearOfManuf.Size = New System.Drawing.Size(170, 20)
        Me.txtYearOfManuf.TabIndex = 4
        '
        'lbl_txtColour
        '
        Me.lbl_txtColour.Location = New System.Drawing.Point(3, 146)
        Me.lbl_txtColour.Name = "lbl_txtColour"
        Me.lbl_txtColour.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtColour.Text = "Colour:"
        Me.lbl_txtColour.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtColour
        '
        Me.txtColour.Location = New System.Drawing.Point(120, 143)
        Me.txtColour.Name = "txtColour"
        Me.txtColour.Size = New System.Drawing.Size(170, 20)
        Me.txtColour.TabIndex = 5
        '
        'lbl_txtCountryOfOrigin
        '
        Me.lbl_txtCountryOfOrigin.Location = New System.Drawing.Point(3, 173)
        Me.lbl_txtCountryOfOrigin.Name = "lbl_txtCountryOfOrigin"
        Me.lbl_txtCountryOfOrigin.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtCountryOfOrigin.Text = "Country of Origin:"
        Me.lbl_txtCountryOfOrigin.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCountryOfOrigin
        '
        Me.txtCountryOfOrigin.Location = New System.Drawing.Point(120, 170)
        Me.txtCountryOfOrigin.Name = "txtCountryOfOrigin"
        Me.txtCountryOfOrigin.Size = New System.Drawing.Size(170, 20)
        Me.txtCountryOfOrigin.TabIndex = 6
        '
        'lbl_txtEngineNo
        '
        Me.lbl_txtEngineNo.Location = New System.Drawing.Point(3, 200)
        Me.lbl_txtEngineNo.Name = "lbl_txtEngineNo"
        Me.lbl_txtEngineNo.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtEngineNo.Text = "Engine No:"
        Me.lbl_txtEngineNo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtEngineNo
        '
        Me.txtEngineNo.Location = New System.Drawing.Point(120, 197)
        Me.txtEngineNo.Name = "txtEngineNo"
        Me.txtEngineNo.Size = New System.Drawing.Size(170, 20)
        Me.txtEngineNo.TabIndex = 7
        '
        'lbl_cboFuel
        '
        Me.lbl_cboFuel.Location = New System.Drawing.Point(3, 227)
        Me.lbl_cboFuel.Name = "lbl_cboFuel"
        Me.lbl_cboFuel.Size = New System.Drawing.Size(114, 15)
        Me.lbl_cboFuel.Text = "Fuel:"
        Me.lbl_cboFuel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboFuel
        '
        Me.cboFuel.Location = New System.Drawing.Point(120, 224)
        Me.cboFuel.Name = "cboFuel"
        Me.cboFuel.Size = New System.Drawing.Size(170, 20)
        Me.cboFuel.TabIndex = 8
        Me.cboFuel.FormattingEnabled = True
        Me.cboFuel.Items.AddRange(New Object() {"DIESEL", "PETROL"})
        '
        'lbl_cboVehicleUse
        '
        Me.lbl_cboVehicleUse.Location = New System.Drawing.Point(3, 254)
        Me.lbl_cboVehicleUse.Name = "lbl_cboVehicleUse"
        Me.lbl_cboVehicleUse.Size = New System.Drawing.Size(114, 15)
        Me.lbl_cboVehicleUse.Text = "Vehicle Use:"
        Me.lbl_cboVehicleUse.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboVehicleUse
        '
        Me.cboVehicleUse.Location = New System.Drawing.Point(120, 251)
        Me.cboVehicleUse.Name = "cboVehicleUse"
        Me.cboVehicleUse.Size = New System.Drawing.Size(170, 20)
        Me.cboVehicleUse.TabIndex = 9
        Me.cboVehicleUse.FormattingEnabled = True
        Me.cboVehicleUse.Items.AddRange(New Object() {"COMMERCIAL", "PRIVATE"})
        '
        'lbl_txtVehicleCompanyNo
        '
        Me.lbl_txtVehicleCompanyNo.Location = New System.Drawing.Point(3, 281)
        Me.lbl_txtVehicleCompanyNo.Name = "lbl_txtVehicleCompanyNo"
        Me.lbl_txtVehicleCompanyNo.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtVehicleCompanyNo.Text = "Company No:"
        Me.lbl_txtVehicleCompanyNo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtVehicleCompanyNo
        '
        Me.txtVehicleCompanyNo.Location = New System.Drawing.Point(120, 278)
        Me.txtVehicleCompanyNo.Name = "txtVehicleCompanyNo"
        Me.txtVehicleCompanyNo.Size = New System.Drawing.Size(170, 20)
        Me.txtVehicleCompanyNo.TabIndex = 10
        '
        'lbl_txtInsuranceType
        '
        Me.lbl_txtInsuranceType.Location = New System.Drawing.Point(3, 308)
        Me.lbl_txtInsuranceType.Name = "lbl_txtInsuranceType"
        Me.lbl_txtInsuranceType.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtInsuranceType.Text = "Insurance Type:"
        Me.lbl_txtInsuranceType.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInsuranceType
        '
        Me.txtInsuranceType.Location = New System.Drawing.Point(120, 305)
        Me.txtInsuranceType.Name = "txtInsuranceType"
        Me.txtInsuranceType.Size = New System.Drawing.Size(170, 20)
        Me.txtInsuranceType.TabIndex = 11
        '
        'lbl_txtInsuranceNo
        '
        Me.lbl_txtInsuranceNo.Location = New System.Drawing.Point(3, 335)
        Me.lbl_txtInsuranceNo.Name = "lbl_txtInsuranceNo"
        Me.lbl_txtInsuranceNo.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtInsuranceNo.Text = "Insurance No:"
        Me.lbl_txtInsuranceNo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtInsuranceNo
        '
        Me.txtInsuranceNo.Location = New System.Drawing.Point(120, 332)
        Me.txtInsuranceNo.Name = "txtInsuranceNo"
        Me.txtInsuranceNo.Size = New System.Drawing.Size(170, 20)
        Me.txtInsuranceNo.TabIndex = 12
        '
        'lbl_txtRoadWorthinessNo
        '
        Me.lbl_txtRoadWorthinessNo.Location = New System.Drawing.Point(3, 362)
        Me.lbl_txtRoadWorthinessNo.Name = "lbl_txtRoadWorthinessNo"
        Me.lbl_txtRoadWorthinessNo.Size = New System.Drawing.Size(114, 15)
        Me.lbl_txtRoadWorthinessNo.Text = "Roadworthiness No:"
        Me.lbl_txtRoadWorthinessNo.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtRoadWorthinessNo
        '
        Me.txtRoadWorthinessNo.Location = New System.Drawing.Point(120, 359)
        Me.txtRoadWorthinessNo.Name = "txtRoadWorthinessNo"
        Me.txtRoadWorthinessNo.Size = New System.Drawing.Size(170, 20)
        Me.txtRoadWorthinessNo.TabIndex = 13
        '
        'lbl_cboVehicleStatus
        '
        Me.lbl_cboVehicleStatus.Location = New System.Drawing.Point(3, 389)
        Me.lbl_cboVehicleStatus.Name = "lbl_cboVehicleStatus"
        Me.lbl_cboVehicleStatus.Size = New System.Drawing.Size(114, 15)
        Me.lbl_cboVehicleStatus.Text = "Status:"
        Me.lbl_cboVehicleStatus.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboVehicleStatus
        '
        Me.cboVehicleStatus.Location = New System.Drawing.Point(120, 386)
        Me.cboVehicleStatus.Name = "cboVehicleStatus"
        Me.cboVehicleStatus.Size = New System.Drawing.Size(170, 20)
        Me.cboVehicleStatus.TabIndex = 14
        Me.cboVehicleStatus.FormattingEnabled = True
        Me.cboVehicleStatus.Items.AddRange(New Object() {"ACTIVE", "IN WORKSHOP", "SOLD"})
        '
        'lbl_cboEmployee
        '
        Me.lbl_cboEmployee.Location = New System.Drawing.Point(3, 416)
        Me.lbl_cboEmployee.Name = "lbl_cboEmployee"
        Me.lbl_cboEmployee.Size = New System.Drawing.Size(114, 15)
        Me.lbl_cboEmployee.Text = "Assigned To:"
        Me.lbl_cboEmployee.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'cboEmployee
        '
        Me.cboEmployee.Location = New System.Drawing.Point(120, 413)
        Me.cboEmployee.Name = "cboEmployee"
        Me.cboEmployee.Size = New System.Drawing.Size(170, 20)
        Me.cboEmployee.TabIndex = 15
        Me.cboEmployee.FormattingEnabled = True
        Me.cboEmployee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        '
        'chkInternalVehicle
        '
        Me.chkInternalVehicle.AutoSize = True
        Me.chkInternalVehicle.Location = New System.Drawing.Point(120, 440)
        Me.chkInternalVehicle.Name = "chkInternalVehicle"
        Me.chkInternalVehicle.TabIndex = 16
        Me.chkInternalVehicle.Text = "Company owned"
        Me.chkInternalVehicle.UseVisualStyleBackColor = True
        '
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.Location = New System.Drawing.Point(3, 451)
        Me.lblId.Name = "lblId"
        Me.lblId.Text = "0"
        Me.lblId.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.lbl_txtVehicleReg)
        Me.pnlMain.Controls.Add(Me.txtVehicleReg)
        Me.pnlMain.Controls.Add(Me.lbl_txtVehicleMake)
        Me.pnlMain.Controls.Add(Me.txtVehicleMake)
        Me.pnlMain.Controls.Add(Me.lbl_txtChasis)
        Me.pnlMain.Controls.Add(Me.txtChasis)
        Me.pnlMain.Controls.Add(Me.lbl_cboVehicleType)
        Me.pnlMain.Controls.Add(Me.cboVehicleType)
        Me.pnlMain.Controls.Add(Me.lbl_txtYearOfManuf)
        Me.pnlMain.Controls.Add(Me.txtYearOfManuf)
        Me.pnlMain.Controls.Add(Me.lbl_txtColour)
        Me.pnlMain.Controls.Add(Me.txtColour)
        Me.pnlMain.Controls.Add(Me.lbl_txtCountryOfOrigin)
        Me.pnlMain.Controls.Add(Me.txtCountryOfOrigin)
        Me.pnlMain.Controls.Add(Me.lbl_txtEngineNo)
        Me.pnlMain.Controls.Add(Me.txtEngineNo)
        Me.pnlMain.Controls.Add(Me.lbl_cboFuel)
        Me.pnlMain.Controls.Add(Me.cboFuel)
        Me.pnlMain.Controls.Add(Me.lbl_cboVehicleUse)
        Me.pnlMain.Controls.Add(Me.cboVehicleUse)
        Me.pnlMain.Controls.Add(Me.lbl_txtVehicleCompanyNo)
        Me.pnlMain.Controls.Add(Me.txtVehicleCompanyNo)
        Me.pnlMain.Controls.Add(Me.lbl_txtInsuranceType)
        Me.pnlMain.Controls.Add(Me.txtInsuranceType)
        Me.pnlMain.Controls.Add(Me.lbl_txtInsuranceNo)
        Me.pnlMain.Controls.Add(Me.txtInsuranceNo)
        Me.pnlMain.Controls.Add(Me.lbl_txtRoadWorthinessNo)
        Me.pnlMain.Controls.Add(Me.txtRoadWorthinessNo)
        Me.pnlMain.Controls.Add(Me.lbl_cboVehicleStatus)
        Me.pnlMain.Controls.Add(Me.cboVehicleStatus)
        Me.pnlMain.Controls.Add(Me.lbl_cboEmployee)
        Me.pnlMain.Controls.Add(Me.cboEmployee)
        Me.pnlMain.Controls.Add(Me.chkInternalVehicle)
        Me.pnlMain.Controls.Add(Me.lblId)
        Me.pnlMain.BackColor = System.Drawing.Color.Transparent
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(504, 45)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(300, 471)
        Me.pnlMain.TabIndex = 10
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(45, 4)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(80, 28)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(130, 4)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(80, 28)
        Me.btnDelete.TabIndex = 1
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Enabled = False
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(215, 4)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(80, 28)
        Me.btnExit.TabIndex = 2
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'pnlCommands
        '
        Me.pnlCommands.Controls.Add(Me.btnAdd)
        Me.pnlCommands.Controls.Add(Me.btnDelete)
        Me.pnlCommands.Controls.Add(Me.btnExit)
        Me.pnlCommands.Location = New System.Drawing.Point(504, 524)
        Me.pnlCommands.Name = "pnlCommands"
        Me.pnlCommands.Size = New System.Drawing.Size(300, 36)
        Me.pnlCommands.TabIndex = 11
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'AddCompanyVehicle
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(818, 598)
        Me.Controls.Add(Me.pnlCommands)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.btnLoadAll)
        Me.Controls.Add(Me.txtSearcher)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.Name = "AddCompanyVehicle"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Company Vehicles"
        Me.KryptonPanel1.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlCommands.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtSearcher As System.Windows.Forms.TextBox
    Friend WithEvents btnLoadAll As Stimulsoft.Controls.StiToolButton
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents txtVehicleReg As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtVehicleReg As System.Windows.Forms.Label
    Friend WithEvents txtVehicleMake As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtVehicleMake As System.Windows.Forms.Label
    Friend WithEvents txtChasis As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtChasis As System.Windows.Forms.Label
    Friend WithEvents cboVehicleType As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_cboVehicleType As System.Windows.Forms.Label
    Friend WithEvents txtYearOfManuf As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtYearOfManuf As System.Windows.Forms.Label
    Friend WithEvents txtColour As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtColour As System.Windows.Forms.Label
    Friend WithEvents txtCountryOfOrigin As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtCountryOfOrigin As System.Windows.Forms.Label
    Friend WithEvents txtEngineNo As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtEngineNo As System.Windows.Forms.Label
    Friend WithEvents cboFuel As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_cboFuel As System.Windows.Forms.Label
    Friend WithEvents cboVehicleUse As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_cboVehicleUse As System.Windows.Forms.Label
    Friend WithEvents txtVehicleCompanyNo As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtVehicleCompanyNo As System.Windows.Forms.Label
    Friend WithEvents txtInsuranceType As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtInsuranceType As System.Windows.Forms.Label
    Friend WithEvents txtInsuranceNo As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtInsuranceNo As System.Windows.Forms.Label
    Friend WithEvents txtRoadWorthinessNo As System.Windows.Forms.TextBox
    Friend WithEvents lbl_txtRoadWorthinessNo As System.Windows.Forms.Label
    Friend WithEvents cboVehicleStatus As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_cboVehicleStatus As System.Windows.Forms.Label
    Friend WithEvents cboEmployee As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lbl_cboEmployee As System.Windows.Forms.Label
    Friend WithEvents chkInternalVehicle As System.Windows.Forms.CheckBox
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents pnlCommands As System.Windows.Forms.Panel
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
End Class
