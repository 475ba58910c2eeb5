Partial Class LogBookEntry
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.lblsaveresults = New System.Windows.Forms.Label()
        Me.lblresults = New System.Windows.Forms.Label()
        Me.pnlmain = New System.Windows.Forms.Panel()
        Me.pnlPackageRate = New System.Windows.Forms.Panel()
        Me.txtPackageDescription = New System.Windows.Forms.TextBox()
        Me.nudQty = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtAmount = New MaskedTextBox.MaskedTextBox()
        Me.txtTonnage = New MaskedTextBox.MaskedTextBox()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtRate = New MaskedTextBox.MaskedTextBox()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.grpBooking = New System.Windows.Forms.GroupBox()
        Me.nudNumberReceived = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lvBookings = New System.Windows.Forms.ListView()
        Me.Days = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Containers = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboYard = New Stimulsoft.Controls.StiComboBox()
        Me.btnYard = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.nudNumberBooked = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.pnlJobType = New System.Windows.Forms.Panel()
        Me.rbSea = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.rbRoad = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.rbAir = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.KryptonLabel18 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtDelNotes = New System.Windows.Forms.TextBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.KryptonLabel23 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboLocation = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel22 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboLogStatus = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.pnlClient = New System.Windows.Forms.Panel()
        Me.btnNewCustomer = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboCustomers = New Stimulsoft.Controls.StiComboBox()
        Me.btnLocation = New System.Windows.Forms.Button()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Cbodestination = New Stimulsoft.Controls.StiComboBox()
        Me.CboOrigin = New Stimulsoft.Controls.StiComboBox()
        Me.txtdetails = New System.Windows.Forms.TextBox()
        Me.txtBilloflading = New System.Windows.Forms.TextBox()
        Me.dtplogdate = New System.Windows.Forms.DateTimePicker()
        Me.btnContainers = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnBookings = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.nudNoOfDays = New ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnshowactivity = New System.Windows.Forms.Button()
        Me.Cboactivity = New Stimulsoft.Controls.StiComboBox()
        Me.txtOdometer = New MaskedTextBox.MaskedTextBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ExpenseMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RemoveExpenseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaleMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RemoveSaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtSearch = New ComponentFactory.Krypton.Toolkit.KryptonTextBox()
        Me.KryptonLabel16 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblWkNumber = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.lblsaleID = New System.Windows.Forms.Label()
        Me.lblexpenseID = New System.Windows.Forms.Label()
        Me.lbllogID = New System.Windows.Forms.Label()
        Me.ErrPro = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.btnWaybill = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.pnlOutsideVehicle = New System.Windows.Forms.Panel()
        Me.cboDriver = New Stimulsoft.Controls.StiComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboVehicle = New Stimulsoft.Controls.StiComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.pnlmain.SuspendLayout()
        Me.pnlPackageRate.SuspendLayout()
        Me.grpBooking.SuspendLayout()
        Me.pnlJobType.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.cboLogStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlClient.SuspendLayout()
        Me.ExpenseMenuStrip.SuspendLayout()
        Me.SaleMenuStrip.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.ErrPro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOutsideVehicle.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblsaveresults
        '
        Me.lblsaveresults.BackColor = System.Drawing.Color.Transparent
        Me.lblsaveresults.Location = New System.Drawing.Point(863, 499)
        Me.lblsaveresults.Name = "lblsaveresults"
        Me.lblsaveresults.Size = New System.Drawing.Size(189, 40)
        Me.lblsaveresults.TabIndex = 88
        '
        'lblresults
        '
        Me.lblresults.BackColor = System.Drawing.Color.Transparent
        Me.lblresults.Location = New System.Drawing.Point(67, 499)
        Me.lblresults.Name = "lblresults"
        Me.lblresults.Size = New System.Drawing.Size(160, 35)
        Me.lblresults.TabIndex = 89
        '
        'pnlmain
        '
        Me.pnlmain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlmain.Controls.Add(Me.pnlPackageRate)
        Me.pnlmain.Controls.Add(Me.grpBooking)
        Me.pnlmain.Controls.Add(Me.pnlJobType)
        Me.pnlmain.Controls.Add(Me.KryptonLabel18)
        Me.pnlmain.Controls.Add(Me.txtDelNotes)
        Me.pnlmain.Controls.Add(Me.Panel2)
        Me.pnlmain.Controls.Add(Me.pnlClient)
        Me.pnlmain.Controls.Add(Me.btnLocation)
        Me.pnlmain.Controls.Add(Me.KryptonLabel7)
        Me.pnlmain.Controls.Add(Me.KryptonLabel6)
        Me.pnlmain.Controls.Add(Me.KryptonLabel5)
        Me.pnlmain.Controls.Add(Me.KryptonLabel3)
        Me.pnlmain.Controls.Add(Me.KryptonLabel2)
        Me.pnlmain.Controls.Add(Me.Cbodestination)
        Me.pnlmain.Controls.Add(Me.CboOrigin)
        Me.pnlmain.Controls.Add(Me.txtdetails)
        Me.pnlmain.Controls.Add(Me.txtBilloflading)
        Me.pnlmain.Controls.Add(Me.dtplogdate)
        Me.pnlmain.Enabled = False
        Me.pnlmain.Location = New System.Drawing.Point(548, 103)
        Me.pnlmain.Name = "pnlmain"
        Me.pnlmain.Size = New System.Drawing.Size(543, 393)
        Me.pnlmain.TabIndex = 2
        '
        'pnlPackageRate
        '
        Me.pnlPackageRate.Controls.Add(Me.txtPackageDescription)
        Me.pnlPackageRate.Controls.Add(Me.nudQty)
        Me.pnlPackageRate.Controls.Add(Me.KryptonLabel12)
        Me.pnlPackageRate.Controls.Add(Me.KryptonLabel11)
        Me.pnlPackageRate.Controls.Add(Me.KryptonLabel10)
        Me.pnlPackageRate.Controls.Add(Me.txtAmount)
        Me.pnlPackageRate.Controls.Add(Me.txtTonnage)
        Me.pnlPackageRate.Controls.Add(Me.KryptonLabel9)
        Me.pnlPackageRate.Controls.Add(Me.txtRate)
        Me.pnlPackageRate.Controls.Add(Me.KryptonLabel8)
        Me.pnlPackageRate.Location = New System.Drawing.Point(3, 207)
        Me.pnlPackageRate.Name = "pnlPackageRate"
        Me.pnlPackageRate.Size = New System.Drawing.Size(533, 68)
        Me.pnlPackageRate.TabIndex = 153
        '
        'txtPackageDescription
        '
        Me.txtPackageDescription.Location = New System.Drawing.Point(94, 4)
        Me.txtPackageDescription.Multiline = True
        Me.txtPackageDescription.Name = "txtPackageDescription"
        Me.txtPackageDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPackageDescription.Size = New System.Drawing.Size(347, 29)
        Me.txtPackageDescription.TabIndex = 158
        '
        'nudQty
        '
        Me.nudQty.Location = New System.Drawing.Point(42, 40)
        Me.nudQty.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.nudQty.Name = "nudQty"
        Me.nudQty.Size = New System.Drawing.Size(54, 22)
        Me.nudQty.TabIndex = 157
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Location = New System.Drawing.Point(4, 7)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(88, 20)
        Me.KryptonLabel12.TabIndex = 156
        Me.KryptonLabel12.Values.Text = "Package Desc:"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Location = New System.Drawing.Point(4, 42)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(33, 20)
        Me.KryptonLabel11.TabIndex = 156
        Me.KryptonLabel11.Values.Text = "Qty:"
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(447, 13)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(57, 20)
        Me.KryptonLabel10.TabIndex = 154
        Me.KryptonLabel10.Values.Text = "Amount:"
        '
        'txtAmount
        '
        Me.txtAmount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.ForeColor = System.Drawing.Color.Black
        Me.txtAmount.Location = New System.Drawing.Point(448, 38)
        Me.txtAmount.Masked = MaskedTextBox.Mask.Currency
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(82, 21)
        Me.txtAmount.TabIndex = 153
        '
        'txtTonnage
        '
        Me.txtTonnage.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTonnage.ForeColor = System.Drawing.Color.Black
        Me.txtTonnage.Location = New System.Drawing.Point(274, 39)
        Me.txtTonnage.Masked = MaskedTextBox.Mask.Currency
        Me.txtTonnage.Name = "txtTonnage"
        Me.txtTonnage.Size = New System.Drawing.Size(82, 21)
        Me.txtTonnage.TabIndex = 151
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(234, 39)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(41, 20)
        Me.KryptonLabel9.TabIndex = 152
        Me.KryptonLabel9.Values.Text = "Tonn:"
        '
        'txtRate
        '
        Me.txtRate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRate.ForeColor = System.Drawing.Color.Black
        Me.txtRate.Location = New System.Drawing.Point(146, 41)
        Me.txtRate.Masked = MaskedTextBox.Mask.Currency
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Size = New System.Drawing.Size(82, 21)
        Me.txtRate.TabIndex = 151
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(105, 41)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(38, 20)
        Me.KryptonLabel8.TabIndex = 152
        Me.KryptonLabel8.Values.Text = "Rate:"
        '
        'grpBooking
        '
        Me.grpBooking.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpBooking.Controls.Add(Me.nudNumberReceived)
        Me.grpBooking.Controls.Add(Me.Label15)
        Me.grpBooking.Controls.Add(Me.lvBookings)
        Me.grpBooking.Controls.Add(Me.Label3)
        Me.grpBooking.Controls.Add(Me.cboYard)
        Me.grpBooking.Controls.Add(Me.btnYard)
        Me.grpBooking.Controls.Add(Me.Label5)
        Me.grpBooking.Controls.Add(Me.nudNumberBooked)
        Me.grpBooking.ForeColor = System.Drawing.Color.MidnightBlue
        Me.grpBooking.Location = New System.Drawing.Point(329, 25)
        Me.grpBooking.Name = "grpBooking"
        Me.grpBooking.Size = New System.Drawing.Size(207, 179)
        Me.grpBooking.TabIndex = 149
        Me.grpBooking.TabStop = False
        Me.grpBooking.Text = "Booking Details"
        Me.grpBooking.Visible = False
        '
        'nudNumberReceived
        '
        Me.nudNumberReceived.Location = New System.Drawing.Point(103, 95)
        Me.nudNumberReceived.Name = "nudNumberReceived"
        Me.nudNumberReceived.Size = New System.Drawing.Size(51, 22)
        Me.nudNumberReceived.TabIndex = 159
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 19)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(69, 13)
        Me.Label15.TabIndex = 152
        Me.Label15.Text = "Start Yard:"
        '
        'lvBookings
        '
        Me.lvBookings.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Days, Me.Containers})
        Me.lvBookings.HideSelection = False
        Me.lvBookings.Location = New System.Drawing.Point(6, 124)
        Me.lvBookings.Name = "lvBookings"
        Me.lvBookings.Size = New System.Drawing.Size(191, 47)
        Me.lvBookings.TabIndex = 157
        Me.lvBookings.UseCompatibleStateImageBehavior = False
        Me.lvBookings.View = System.Windows.Forms.View.Details
        '
        'Days
        '
        Me.Days.Text = "No. Booked"
        Me.Days.Width = 82
        '
        'Containers
        '
        Me.Containers.Text = "No. Received"
        Me.Containers.Width = 89
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 95)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 13)
        Me.Label3.TabIndex = 160
        Me.Label3.Text = "No. Received :"
        '
        'cboYard
        '
        Me.cboYard.DisplayMember = "id"
        Me.cboYard.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYard.FormattingEnabled = True
        Me.cboYard.Location = New System.Drawing.Point(9, 37)
        Me.cboYard.Name = "cboYard"
        Me.cboYard.Size = New System.Drawing.Size(185, 21)
        Me.cboYard.Sorted = True
        Me.cboYard.TabIndex = 151
        Me.cboYard.ValueMember = "id"
        '
        'btnYard
        '
        Me.btnYard.Location = New System.Drawing.Point(172, 13)
        Me.btnYard.Name = "btnYard"
        Me.btnYard.Size = New System.Drawing.Size(25, 21)
        Me.btnYard.TabIndex = 156
        Me.btnYard.Text = "+"
        Me.btnYard.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(14, 65)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(82, 13)
        Me.Label5.TabIndex = 158
        Me.Label5.Text = "No. Booked :"
        '
        'nudNumberBooked
        '
        Me.nudNumberBooked.Location = New System.Drawing.Point(103, 65)
        Me.nudNumberBooked.Name = "nudNumberBooked"
        Me.nudNumberBooked.Size = New System.Drawing.Size(51, 22)
        Me.nudNumberBooked.TabIndex = 157
        Me.nudNumberBooked.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'pnlJobType
        '
        Me.pnlJobType.Controls.Add(Me.rbSea)
        Me.pnlJobType.Controls.Add(Me.rbRoad)
        Me.pnlJobType.Controls.Add(Me.rbAir)
        Me.pnlJobType.Location = New System.Drawing.Point(75, 3)
        Me.pnlJobType.Name = "pnlJobType"
        Me.pnlJobType.Size = New System.Drawing.Size(250, 27)
        Me.pnlJobType.TabIndex = 162
        '
        'rbSea
        '
        Me.rbSea.Location = New System.Drawing.Point(3, 7)
        Me.rbSea.Name = "rbSea"
        Me.rbSea.Size = New System.Drawing.Size(64, 16)
        Me.rbSea.StateNormal.ShortText.Color1 = System.Drawing.Color.Green
        Me.rbSea.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbSea.TabIndex = 159
        Me.rbSea.Values.Text = "BY SEA"
        '
        'rbRoad
        '
        Me.rbRoad.Location = New System.Drawing.Point(89, 5)
        Me.rbRoad.Name = "rbRoad"
        Me.rbRoad.Size = New System.Drawing.Size(74, 16)
        Me.rbRoad.StateNormal.ShortText.Color1 = System.Drawing.Color.Green
        Me.rbRoad.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbRoad.TabIndex = 161
        Me.rbRoad.Values.Text = "BY ROAD"
        '
        'rbAir
        '
        Me.rbAir.Location = New System.Drawing.Point(180, 5)
        Me.rbAir.Name = "rbAir"
        Me.rbAir.Size = New System.Drawing.Size(60, 16)
        Me.rbAir.StateNormal.ShortText.Color1 = System.Drawing.Color.Green
        Me.rbAir.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbAir.TabIndex = 160
        Me.rbAir.Values.Text = "BY AIR"
        '
        'KryptonLabel18
        '
        Me.KryptonLabel18.Location = New System.Drawing.Point(53, 180)
        Me.KryptonLabel18.Name = "KryptonLabel18"
        Me.KryptonLabel18.Size = New System.Drawing.Size(53, 20)
        Me.KryptonLabel18.TabIndex = 148
        Me.KryptonLabel18.Values.Text = "Waybill:"
        '
        'txtDelNotes
        '
        Me.txtDelNotes.Location = New System.Drawing.Point(110, 179)
        Me.txtDelNotes.Name = "txtDelNotes"
        Me.txtDelNotes.Size = New System.Drawing.Size(200, 20)
        Me.txtDelNotes.TabIndex = 147
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel2.Controls.Add(Me.KryptonLabel23)
        Me.Panel2.Controls.Add(Me.cboLocation)
        Me.Panel2.Controls.Add(Me.KryptonLabel22)
        Me.Panel2.Controls.Add(Me.cboLogStatus)
        Me.Panel2.Location = New System.Drawing.Point(7, 322)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(523, 65)
        Me.Panel2.TabIndex = 146
        Me.Panel2.Visible = False
        '
        'KryptonLabel23
        '
        Me.KryptonLabel23.Location = New System.Drawing.Point(13, 38)
        Me.KryptonLabel23.Name = "KryptonLabel23"
        Me.KryptonLabel23.Size = New System.Drawing.Size(87, 20)
        Me.KryptonLabel23.TabIndex = 143
        Me.KryptonLabel23.Values.Text = "Veh. Location:"
        '
        'cboLocation
        '
        Me.cboLocation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLocation.FormattingEnabled = True
        Me.cboLocation.Location = New System.Drawing.Point(106, 38)
        Me.cboLocation.Name = "cboLocation"
        Me.cboLocation.Size = New System.Drawing.Size(401, 21)
        Me.cboLocation.TabIndex = 142
        '
        'KryptonLabel22
        '
        Me.KryptonLabel22.Location = New System.Drawing.Point(10, 9)
        Me.KryptonLabel22.Name = "KryptonLabel22"
        Me.KryptonLabel22.Size = New System.Drawing.Size(90, 20)
        Me.KryptonLabel22.TabIndex = 3
        Me.KryptonLabel22.Values.Text = "Activity Status:"
        '
        'cboLogStatus
        '
        Me.cboLogStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLogStatus.DropDownWidth = 168
        Me.cboLogStatus.Items.AddRange(New Object() {"ACCIDENT", "COMPLETED", "IN PROGRESS", "LOST"})
        Me.cboLogStatus.Location = New System.Drawing.Point(106, 9)
        Me.cboLogStatus.Name = "cboLogStatus"
        Me.cboLogStatus.Size = New System.Drawing.Size(414, 21)
        Me.cboLogStatus.Sorted = True
        Me.cboLogStatus.TabIndex = 2
        '
        'pnlClient
        '
        Me.pnlClient.Controls.Add(Me.btnNewCustomer)
        Me.pnlClient.Controls.Add(Me.KryptonLabel17)
        Me.pnlClient.Controls.Add(Me.cboCustomers)
        Me.pnlClient.Location = New System.Drawing.Point(8, 280)
        Me.pnlClient.Name = "pnlClient"
        Me.pnlClient.Size = New System.Drawing.Size(530, 36)
        Me.pnlClient.TabIndex = 144
        '
        'btnNewCustomer
        '
        Me.btnNewCustomer.Location = New System.Drawing.Point(498, 4)
        Me.btnNewCustomer.Name = "btnNewCustomer"
        Me.btnNewCustomer.Size = New System.Drawing.Size(25, 25)
        Me.btnNewCustomer.TabIndex = 159
        Me.btnNewCustomer.Values.Text = "+"
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Location = New System.Drawing.Point(9, 8)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(98, 20)
        Me.KryptonLabel17.TabIndex = 158
        Me.KryptonLabel17.Values.Text = "Client / Shipper:"
        '
        'cboCustomers
        '
        Me.cboCustomers.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCustomers.FormattingEnabled = True
        Me.cboCustomers.Location = New System.Drawing.Point(113, 8)
        Me.cboCustomers.Name = "cboCustomers"
        Me.cboCustomers.Size = New System.Drawing.Size(379, 21)
        Me.cboCustomers.Sorted = True
        Me.cboCustomers.TabIndex = 0
        '
        'btnLocation
        '
        Me.btnLocation.Location = New System.Drawing.Point(300, 57)
        Me.btnLocation.Name = "btnLocation"
        Me.btnLocation.Size = New System.Drawing.Size(25, 21)
        Me.btnLocation.TabIndex = 142
        Me.btnLocation.Text = "+"
        Me.btnLocation.UseVisualStyleBackColor = True
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(19, 118)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(53, 20)
        Me.KryptonLabel7.TabIndex = 141
        Me.KryptonLabel7.Values.Text = "Details :"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(31, 87)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(41, 20)
        Me.KryptonLabel6.TabIndex = 141
        Me.KryptonLabel6.Values.Text = "Dest :"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(22, 57)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(50, 20)
        Me.KryptonLabel5.TabIndex = 141
        Me.KryptonLabel5.Values.Text = "Origin :"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(-1, 154)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(108, 20)
        Me.KryptonLabel3.TabIndex = 141
        Me.KryptonLabel3.Values.Text = "Ref( BL / P O No.):"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(6, 30)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(66, 20)
        Me.KryptonLabel2.TabIndex = 141
        Me.KryptonLabel2.Values.Text = "Log Date :"
        '
        'Cbodestination
        '
        Me.Cbodestination.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.Cbodestination.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.Cbodestination.FormattingEnabled = True
        Me.Cbodestination.Location = New System.Drawing.Point(77, 87)
        Me.Cbodestination.Name = "Cbodestination"
        Me.Cbodestination.Size = New System.Drawing.Size(218, 21)
        Me.Cbodestination.Sorted = True
        Me.Cbodestination.TabIndex = 6
        '
        'CboOrigin
        '
        Me.CboOrigin.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CboOrigin.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CboOrigin.FormattingEnabled = True
        Me.CboOrigin.Location = New System.Drawing.Point(77, 57)
        Me.CboOrigin.Name = "CboOrigin"
        Me.CboOrigin.Size = New System.Drawing.Size(218, 21)
        Me.CboOrigin.Sorted = True
        Me.CboOrigin.TabIndex = 3
        '
        'txtdetails
        '
        Me.txtdetails.Location = New System.Drawing.Point(77, 118)
        Me.txtdetails.Multiline = True
        Me.txtdetails.Name = "txtdetails"
        Me.txtdetails.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtdetails.Size = New System.Drawing.Size(233, 29)
        Me.txtdetails.TabIndex = 4
        '
        'txtBilloflading
        '
        Me.txtBilloflading.Location = New System.Drawing.Point(112, 153)
        Me.txtBilloflading.Name = "txtBilloflading"
        Me.txtBilloflading.Size = New System.Drawing.Size(198, 20)
        Me.txtBilloflading.TabIndex = 5
        '
        'dtplogdate
        '
        Me.dtplogdate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtplogdate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtplogdate.Location = New System.Drawing.Point(77, 31)
        Me.dtplogdate.Name = "dtplogdate"
        Me.dtplogdate.Size = New System.Drawing.Size(218, 20)
        Me.dtplogdate.TabIndex = 0
        '
        'btnContainers
        '
        Me.btnContainers.Enabled = False
        Me.btnContainers.Location = New System.Drawing.Point(5, 421)
        Me.btnContainers.Name = "btnContainers"
        Me.btnContainers.Size = New System.Drawing.Size(211, 30)
        Me.btnContainers.TabIndex = 6
        Me.btnContainers.Values.Text = "Add Containers to Booking"
        '
        'btnBookings
        '
        Me.btnBookings.Location = New System.Drawing.Point(314, 421)
        Me.btnBookings.Name = "btnBookings"
        Me.btnBookings.Size = New System.Drawing.Size(225, 30)
        Me.btnBookings.TabIndex = 157
        Me.btnBookings.Values.Text = "Container Booking List (Assign Yard)..."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(451, 491)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 13)
        Me.Label4.TabIndex = 156
        Me.Label4.Text = "Booked Days:"
        Me.Label4.Visible = False
        '
        'nudNoOfDays
        '
        Me.nudNoOfDays.Location = New System.Drawing.Point(33, 457)
        Me.nudNoOfDays.Name = "nudNoOfDays"
        Me.nudNoOfDays.Size = New System.Drawing.Size(51, 22)
        Me.nudNoOfDays.TabIndex = 155
        Me.nudNoOfDays.Value = New Decimal(New Integer() {14, 0, 0, 0})
        Me.nudNoOfDays.Visible = False
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(552, 7)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(57, 20)
        Me.KryptonLabel4.TabIndex = 141
        Me.KryptonLabel4.Values.Text = "Activity :"
        '
        'btnshowactivity
        '
        Me.btnshowactivity.Location = New System.Drawing.Point(866, 7)
        Me.btnshowactivity.Name = "btnshowactivity"
        Me.btnshowactivity.Size = New System.Drawing.Size(25, 21)
        Me.btnshowactivity.TabIndex = 5
        Me.btnshowactivity.Text = "+"
        Me.btnshowactivity.UseVisualStyleBackColor = True
        '
        'Cboactivity
        '
        Me.Cboactivity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cboactivity.FormattingEnabled = True
        Me.Cboactivity.Location = New System.Drawing.Point(611, 7)
        Me.Cboactivity.Name = "Cboactivity"
        Me.Cboactivity.Size = New System.Drawing.Size(244, 21)
        Me.Cboactivity.TabIndex = 2
        '
        'txtOdometer
        '
        Me.txtOdometer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOdometer.ForeColor = System.Drawing.Color.Black
        Me.txtOdometer.Location = New System.Drawing.Point(203, 457)
        Me.txtOdometer.Masked = MaskedTextBox.Mask.Currency
        Me.txtOdometer.Name = "txtOdometer"
        Me.txtOdometer.Size = New System.Drawing.Size(82, 21)
        Me.txtOdometer.TabIndex = 150
        Me.txtOdometer.Visible = False
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(321, 457)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(98, 20)
        Me.KryptonLabel1.TabIndex = 149
        Me.KryptonLabel1.Values.Text = "Start Odometer:"
        Me.KryptonLabel1.Visible = False
        '
        'ExpenseMenuStrip
        '
        Me.ExpenseMenuStrip.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ExpenseMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RemoveExpenseToolStripMenuItem})
        Me.ExpenseMenuStrip.Name = "ExpenseMenuStrip"
        Me.ExpenseMenuStrip.Size = New System.Drawing.Size(164, 26)
        '
        'RemoveExpenseToolStripMenuItem
        '
        Me.RemoveExpenseToolStripMenuItem.Name = "RemoveExpenseToolStripMenuItem"
        Me.RemoveExpenseToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.RemoveExpenseToolStripMenuItem.Text = "Remove Expense"
        '
        'SaleMenuStrip
        '
        Me.SaleMenuStrip.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.SaleMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RemoveSaleToolStripMenuItem})
        Me.SaleMenuStrip.Name = "SaleMenuStrip"
        Me.SaleMenuStrip.Size = New System.Drawing.Size(142, 26)
        '
        'RemoveSaleToolStripMenuItem
        '
        Me.RemoveSaleToolStripMenuItem.Name = "RemoveSaleToolStripMenuItem"
        Me.RemoveSaleToolStripMenuItem.Size = New System.Drawing.Size(141, 22)
        Me.RemoveSaleToolStripMenuItem.Text = "Remove Sale"
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(636, 499)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(77, 40)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "&Delete Log"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(729, 499)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 40)
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(548, 499)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 40)
        Me.btnAdd.TabIndex = 3
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'lvResults
        '
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader10, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(4, 114)
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(537, 289)
        Me.lvResults.TabIndex = 108
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Vehicle"
        Me.ColumnHeader1.Width = 107
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Ref/P.O. #"
        Me.ColumnHeader10.Width = 66
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Log Date"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 97
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Client"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 157
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Destination"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 102
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel13)
        Me.KryptonPanel2.Controls.Add(Me.txtSearch)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel16)
        Me.KryptonPanel2.Controls.Add(Me.lblWkNumber)
        Me.KryptonPanel2.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel2.Controls.Add(Me.cboDate)
        Me.KryptonPanel2.Controls.Add(Me.dtpTo)
        Me.KryptonPanel2.Controls.Add(Me.Label6)
        Me.KryptonPanel2.Controls.Add(Me.Label8)
        Me.KryptonPanel2.Controls.Add(Me.dtpFrom)
        Me.KryptonPanel2.Controls.Add(Me.Label7)
        Me.KryptonPanel2.Location = New System.Drawing.Point(5, 4)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel2.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel2.Size = New System.Drawing.Size(537, 104)
        Me.KryptonPanel2.TabIndex = 0
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Location = New System.Drawing.Point(7, 72)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(49, 20)
        Me.KryptonLabel13.TabIndex = 14
        Me.KryptonLabel13.Values.Text = "Search:"
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(62, 72)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(191, 23)
        Me.txtSearch.TabIndex = 13
        '
        'KryptonLabel16
        '
        Me.KryptonLabel16.Location = New System.Drawing.Point(53, 33)
        Me.KryptonLabel16.Name = "KryptonLabel16"
        Me.KryptonLabel16.Size = New System.Drawing.Size(44, 16)
        Me.KryptonLabel16.StateCommon.ShortText.Color1 = System.Drawing.Color.MidnightBlue
        Me.KryptonLabel16.StateCommon.ShortText.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.KryptonLabel16.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KryptonLabel16.TabIndex = 12
        Me.KryptonLabel16.Values.Text = "WEEK"
        '
        'lblWkNumber
        '
        Me.lblWkNumber.Location = New System.Drawing.Point(104, 33)
        Me.lblWkNumber.Name = "lblWkNumber"
        Me.lblWkNumber.Size = New System.Drawing.Size(17, 16)
        Me.lblWkNumber.StateCommon.ShortText.Color1 = System.Drawing.Color.MidnightBlue
        Me.lblWkNumber.StateCommon.ShortText.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWkNumber.StateNormal.ShortText.Color1 = System.Drawing.Color.Red
        Me.lblWkNumber.StateNormal.ShortText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWkNumber.TabIndex = 11
        Me.lblWkNumber.Values.Text = "1"
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(409, 2)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(125, 47)
        Me.btnRefresh.TabIndex = 10
        Me.btnRefresh.Text = "Load"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(53, 6)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(160, 21)
        Me.cboDate.TabIndex = 0
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(264, 33)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(132, 20)
        Me.dtpTo.TabIndex = 8
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(234, 36)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 15)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "To:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(4, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 15)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Dates:"
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFrom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(264, 7)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(133, 20)
        Me.dtpFrom.TabIndex = 9
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(219, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 15)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "From:"
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'lblsaleID
        '
        Me.lblsaleID.AutoSize = True
        Me.lblsaleID.Location = New System.Drawing.Point(266, 539)
        Me.lblsaleID.Name = "lblsaleID"
        Me.lblsaleID.Size = New System.Drawing.Size(0, 13)
        Me.lblsaleID.TabIndex = 110
        Me.lblsaleID.Visible = False
        '
        'lblexpenseID
        '
        Me.lblexpenseID.AutoSize = True
        Me.lblexpenseID.Location = New System.Drawing.Point(331, 539)
        Me.lblexpenseID.Name = "lblexpenseID"
        Me.lblexpenseID.Size = New System.Drawing.Size(0, 13)
        Me.lblexpenseID.TabIndex = 111
        Me.lblexpenseID.Visible = False
        '
        'lbllogID
        '
        Me.lbllogID.AutoSize = True
        Me.lbllogID.Location = New System.Drawing.Point(359, 539)
        Me.lbllogID.Name = "lbllogID"
        Me.lbllogID.Size = New System.Drawing.Size(0, 13)
        Me.lbllogID.TabIndex = 112
        Me.lbllogID.Visible = False
        '
        'ErrPro
        '
        Me.ErrPro.ContainerControl = Me
        '
        'btnWaybill
        '
        Me.btnWaybill.Enabled = False
        Me.btnWaybill.Location = New System.Drawing.Point(418, 492)
        Me.btnWaybill.Name = "btnWaybill"
        Me.btnWaybill.Size = New System.Drawing.Size(106, 31)
        Me.btnWaybill.TabIndex = 7
        Me.btnWaybill.Values.Text = "Prepare Way Bill"
        '
        'pnlOutsideVehicle
        '
        Me.pnlOutsideVehicle.BackColor = System.Drawing.Color.White
        Me.pnlOutsideVehicle.Controls.Add(Me.cboDriver)
        Me.pnlOutsideVehicle.Controls.Add(Me.Label2)
        Me.pnlOutsideVehicle.Controls.Add(Me.cboVehicle)
        Me.pnlOutsideVehicle.Controls.Add(Me.Label1)
        Me.pnlOutsideVehicle.Location = New System.Drawing.Point(548, 40)
        Me.pnlOutsideVehicle.Name = "pnlOutsideVehicle"
        Me.pnlOutsideVehicle.Size = New System.Drawing.Size(456, 56)
        Me.pnlOutsideVehicle.TabIndex = 1
        Me.pnlOutsideVehicle.Visible = False
        '
        'cboDriver
        '
        Me.cboDriver.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDriver.FormattingEnabled = True
        Me.cboDriver.Location = New System.Drawing.Point(63, 30)
        Me.cboDriver.Name = "cboDriver"
        Me.cboDriver.Size = New System.Drawing.Size(386, 21)
        Me.cboDriver.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(22, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 15)
        Me.Label2.TabIndex = 54
        Me.Label2.Text = "Staff:"
        '
        'cboVehicle
        '
        Me.cboVehicle.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVehicle.FormattingEnabled = True
        Me.cboVehicle.Location = New System.Drawing.Point(63, 2)
        Me.cboVehicle.Name = "cboVehicle"
        Me.cboVehicle.Size = New System.Drawing.Size(386, 21)
        Me.cboVehicle.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 15)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "Vehicle:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(12, 499)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(49, 37)
        Me.GroupBox1.TabIndex = 156
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Containers"
        Me.GroupBox1.Visible = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(982, 510)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(59, 13)
        Me.LinkLabel1.TabIndex = 158
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "LinkLabel1"
        '
        'LogBookEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1094, 545)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnBookings)
        Me.Controls.Add(Me.lblsaveresults)
        Me.Controls.Add(Me.pnlOutsideVehicle)
        Me.Controls.Add(Me.lbllogID)
        Me.Controls.Add(Me.lblresults)
        Me.Controls.Add(Me.lblexpenseID)
        Me.Controls.Add(Me.btnWaybill)
        Me.Controls.Add(Me.lblsaleID)
        Me.Controls.Add(Me.nudNoOfDays)
        Me.Controls.Add(Me.KryptonLabel1)
        Me.Controls.Add(Me.btnContainers)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Controls.Add(Me.KryptonLabel4)
        Me.Controls.Add(Me.txtOdometer)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.pnlmain)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.Cboactivity)
        Me.Controls.Add(Me.btnshowactivity)
        Me.MaximizeBox = False
        Me.Name = "LogBookEntry"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Log Book Entry"
        Me.pnlmain.ResumeLayout(False)
        Me.pnlmain.PerformLayout()
        Me.pnlPackageRate.ResumeLayout(False)
        Me.pnlPackageRate.PerformLayout()
        Me.grpBooking.ResumeLayout(False)
        Me.grpBooking.PerformLayout()
        Me.pnlJobType.ResumeLayout(False)
        Me.pnlJobType.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.cboLogStatus, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlClient.ResumeLayout(False)
        Me.pnlClient.PerformLayout()
        Me.ExpenseMenuStrip.ResumeLayout(False)
        Me.SaleMenuStrip.ResumeLayout(False)
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        CType(Me.ErrPro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOutsideVehicle.ResumeLayout(False)
        Me.pnlOutsideVehicle.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
