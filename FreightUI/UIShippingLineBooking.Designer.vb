<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIShippingLineBooking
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
        Me.cboVessel = New Stimulsoft.Controls.StiComboBox()
        Me.lvBookingResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmnuBookingList = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PrintListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lnkRefreshList = New System.Windows.Forms.LinkLabel()
        Me.btnAddShiplineBooking = New System.Windows.Forms.Button()
        Me.btnDeleteShiplineBooking = New System.Windows.Forms.Button()
        Me.btnExitShiplineBooking = New System.Windows.Forms.Button()
        Me.pnlBookingmain = New System.Windows.Forms.Panel()
        Me.lblCompanyCode = New System.Windows.Forms.Label()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.grpYardDates = New System.Windows.Forms.GroupBox()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpETD = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel12 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpBookingCutOff = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpGateClose = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpGateOpen = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboMainClient = New Stimulsoft.Controls.StiComboBox()
        Me.txtDetails = New System.Windows.Forms.TextBox()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboStatus = New Stimulsoft.Controls.StiComboBox()
        Me.btnDestination = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnNewCustomer = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnNewVessel = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.cboDestination = New Stimulsoft.Controls.StiComboBox()
        Me.cboClient = New Stimulsoft.Controls.StiComboBox()
        Me.btnNewShippingLine = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.txtBookingNo = New System.Windows.Forms.TextBox()
        Me.KryptonLabel17 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboShippingline = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpDateBooked = New System.Windows.Forms.DateTimePicker()
        Me.lblBookingResults = New System.Windows.Forms.Label()
        Me.lblBookingSaveResults = New System.Windows.Forms.Label()
        Me.tmrSearcher = New System.Windows.Forms.Timer(Me.components)
        Me.page_reload = New System.Windows.Forms.Timer(Me.components)
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.lvBookedContainers = New System.Windows.Forms.ListView()
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ctMenuBookedContainers = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.RemoveContainerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShortShippedContainerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lvYardContainers = New System.Windows.Forms.ListView()
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lnkRemoveContainerPermit = New System.Windows.Forms.LinkLabel()
        Me.lnkContainerPermitTaken = New System.Windows.Forms.LinkLabel()
        Me.pnlContainers = New System.Windows.Forms.Panel()
        Me.btnRemove = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnAddBookedContainer = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lnkYardContainers = New System.Windows.Forms.LinkLabel()
        Me.cmnuBookingList.SuspendLayout()
        Me.pnlBookingmain.SuspendLayout()
        Me.grpYardDates.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctMenuBookedContainers.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.pnlContainers.SuspendLayout()
        Me.SuspendLayout()
        '
        'cboVessel
        '
        Me.cboVessel.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboVessel.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboVessel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVessel.FormattingEnabled = True
        Me.cboVessel.Location = New System.Drawing.Point(106, 98)
        Me.cboVessel.Name = "cboVessel"
        Me.cboVessel.Size = New System.Drawing.Size(243, 21)
        Me.cboVessel.Sorted = True
        Me.cboVessel.TabIndex = 4
        '
        'lvBookingResults
        '
        Me.lvBookingResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader1, Me.ColumnHeader8, Me.ColumnHeader9})
        Me.lvBookingResults.ContextMenuStrip = Me.cmnuBookingList
        Me.lvBookingResults.FullRowSelect = True
        Me.lvBookingResults.GridLines = True
        Me.lvBookingResults.Location = New System.Drawing.Point(1, 229)
        Me.lvBookingResults.Name = "lvBookingResults"
        Me.lvBookingResults.Size = New System.Drawing.Size(648, 182)
        Me.lvBookingResults.TabIndex = 6
        Me.lvBookingResults.UseCompatibleStateImageBehavior = False
        Me.lvBookingResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Book Date"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 115
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Booking No."
        Me.ColumnHeader3.Width = 113
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Shipping Line"
        Me.ColumnHeader1.Width = 116
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Client"
        Me.ColumnHeader8.Width = 167
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Status"
        Me.ColumnHeader9.Width = 131
        '
        'cmnuBookingList
        '
        Me.cmnuBookingList.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmnuBookingList.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintListToolStripMenuItem})
        Me.cmnuBookingList.Name = "ContextMenuStrip1"
        Me.cmnuBookingList.Size = New System.Drawing.Size(121, 26)
        '
        'PrintListToolStripMenuItem
        '
        Me.PrintListToolStripMenuItem.Name = "PrintListToolStripMenuItem"
        Me.PrintListToolStripMenuItem.Size = New System.Drawing.Size(120, 22)
        Me.PrintListToolStripMenuItem.Text = "Print List"
        '
        'lnkRefreshList
        '
        Me.lnkRefreshList.AutoSize = True
        Me.lnkRefreshList.Location = New System.Drawing.Point(663, 496)
        Me.lnkRefreshList.Name = "lnkRefreshList"
        Me.lnkRefreshList.Size = New System.Drawing.Size(134, 13)
        Me.lnkRefreshList.TabIndex = 4
        Me.lnkRefreshList.TabStop = True
        Me.lnkRefreshList.Text = "Load All Pending Bookings"
        '
        'btnAddShiplineBooking
        '
        Me.btnAddShiplineBooking.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddShiplineBooking.Location = New System.Drawing.Point(808, 420)
        Me.btnAddShiplineBooking.Name = "btnAddShiplineBooking"
        Me.btnAddShiplineBooking.Size = New System.Drawing.Size(75, 31)
        Me.btnAddShiplineBooking.TabIndex = 1
        Me.btnAddShiplineBooking.Text = "&Add"
        Me.btnAddShiplineBooking.UseVisualStyleBackColor = True
        '
        'btnDeleteShiplineBooking
        '
        Me.btnDeleteShiplineBooking.Enabled = False
        Me.btnDeleteShiplineBooking.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteShiplineBooking.Location = New System.Drawing.Point(889, 420)
        Me.btnDeleteShiplineBooking.Name = "btnDeleteShiplineBooking"
        Me.btnDeleteShiplineBooking.Size = New System.Drawing.Size(77, 31)
        Me.btnDeleteShiplineBooking.TabIndex = 2
        Me.btnDeleteShiplineBooking.Text = "&Delete"
        Me.btnDeleteShiplineBooking.UseVisualStyleBackColor = True
        '
        'btnExitShiplineBooking
        '
        Me.btnExitShiplineBooking.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitShiplineBooking.Location = New System.Drawing.Point(972, 420)
        Me.btnExitShiplineBooking.Name = "btnExitShiplineBooking"
        Me.btnExitShiplineBooking.Size = New System.Drawing.Size(75, 31)
        Me.btnExitShiplineBooking.TabIndex = 3
        Me.btnExitShiplineBooking.Text = "E&xit"
        Me.btnExitShiplineBooking.UseVisualStyleBackColor = True
        '
        'pnlBookingmain
        '
        Me.pnlBookingmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlBookingmain.Controls.Add(Me.lblCompanyCode)
        Me.pnlBookingmain.Controls.Add(Me.KryptonLabel13)
        Me.pnlBookingmain.Controls.Add(Me.grpYardDates)
        Me.pnlBookingmain.Controls.Add(Me.KryptonLabel7)
        Me.pnlBookingmain.Controls.Add(Me.cboMainClient)
        Me.pnlBookingmain.Controls.Add(Me.txtDetails)
        Me.pnlBookingmain.Controls.Add(Me.KryptonLabel6)
        Me.pnlBookingmain.Controls.Add(Me.KryptonLabel5)
        Me.pnlBookingmain.Controls.Add(Me.cboStatus)
        Me.pnlBookingmain.Controls.Add(Me.btnDestination)
        Me.pnlBookingmain.Controls.Add(Me.btnNewCustomer)
        Me.pnlBookingmain.Controls.Add(Me.KryptonLabel3)
        Me.pnlBookingmain.Controls.Add(Me.KryptonLabel4)
        Me.pnlBookingmain.Controls.Add(Me.KryptonLabel8)
        Me.pnlBookingmain.Controls.Add(Me.KryptonLabel1)
        Me.pnlBookingmain.Controls.Add(Me.btnNewVessel)
        Me.pnlBookingmain.Controls.Add(Me.cboDestination)
        Me.pnlBookingmain.Controls.Add(Me.cboClient)
        Me.pnlBookingmain.Controls.Add(Me.btnNewShippingLine)
        Me.pnlBookingmain.Controls.Add(Me.txtBookingNo)
        Me.pnlBookingmain.Controls.Add(Me.KryptonLabel17)
        Me.pnlBookingmain.Controls.Add(Me.cboShippingline)
        Me.pnlBookingmain.Controls.Add(Me.KryptonLabel2)
        Me.pnlBookingmain.Controls.Add(Me.dtpDateBooked)
        Me.pnlBookingmain.Controls.Add(Me.cboVessel)
        Me.pnlBookingmain.Enabled = False
        Me.pnlBookingmain.Location = New System.Drawing.Point(662, 9)
        Me.pnlBookingmain.Name = "pnlBookingmain"
        Me.pnlBookingmain.Size = New System.Drawing.Size(393, 402)
        Me.pnlBookingmain.TabIndex = 0
        '
        'lblCompanyCode
        '
        Me.lblCompanyCode.AutoSize = True
        Me.lblCompanyCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCompanyCode.ForeColor = System.Drawing.Color.Red
        Me.lblCompanyCode.Location = New System.Drawing.Point(106, 34)
        Me.lblCompanyCode.Name = "lblCompanyCode"
        Me.lblCompanyCode.Size = New System.Drawing.Size(11, 16)
        Me.lblCompanyCode.TabIndex = 180
        Me.lblCompanyCode.Text = "."
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Location = New System.Drawing.Point(8, 34)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(97, 20)
        Me.KryptonLabel13.TabIndex = 179
        Me.KryptonLabel13.Values.Text = "Company Code:"
        '
        'grpYardDates
        '
        Me.grpYardDates.Controls.Add(Me.KryptonLabel11)
        Me.grpYardDates.Controls.Add(Me.dtpETD)
        Me.grpYardDates.Controls.Add(Me.KryptonLabel12)
        Me.grpYardDates.Controls.Add(Me.dtpBookingCutOff)
        Me.grpYardDates.Controls.Add(Me.KryptonLabel10)
        Me.grpYardDates.Controls.Add(Me.dtpGateClose)
        Me.grpYardDates.Controls.Add(Me.KryptonLabel9)
        Me.grpYardDates.Controls.Add(Me.dtpGateOpen)
        Me.grpYardDates.Enabled = False
        Me.grpYardDates.Location = New System.Drawing.Point(4, 319)
        Me.grpYardDates.Name = "grpYardDates"
        Me.grpYardDates.Size = New System.Drawing.Size(388, 78)
        Me.grpYardDates.TabIndex = 172
        Me.grpYardDates.TabStop = False
        Me.grpYardDates.Text = "Shipping Yard Details"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Location = New System.Drawing.Point(240, 51)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(40, 20)
        Me.KryptonLabel11.TabIndex = 166
        Me.KryptonLabel11.Values.Text = "E.T.D:"
        '
        'dtpETD
        '
        Me.dtpETD.CustomFormat = "dd MMM yyyy"
        Me.dtpETD.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpETD.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpETD.Location = New System.Drawing.Point(284, 51)
        Me.dtpETD.Name = "dtpETD"
        Me.dtpETD.Size = New System.Drawing.Size(104, 20)
        Me.dtpETD.TabIndex = 165
        '
        'KryptonLabel12
        '
        Me.KryptonLabel12.Location = New System.Drawing.Point(184, 18)
        Me.KryptonLabel12.Name = "KryptonLabel12"
        Me.KryptonLabel12.Size = New System.Drawing.Size(99, 20)
        Me.KryptonLabel12.TabIndex = 164
        Me.KryptonLabel12.Values.Text = "Booking Cut off:"
        '
        'dtpBookingCutOff
        '
        Me.dtpBookingCutOff.CustomFormat = "dd MMM yyyy"
        Me.dtpBookingCutOff.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpBookingCutOff.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpBookingCutOff.Location = New System.Drawing.Point(284, 18)
        Me.dtpBookingCutOff.Name = "dtpBookingCutOff"
        Me.dtpBookingCutOff.Size = New System.Drawing.Size(99, 20)
        Me.dtpBookingCutOff.TabIndex = 163
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(4, 52)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(72, 20)
        Me.KryptonLabel10.TabIndex = 162
        Me.KryptonLabel10.Values.Text = "Gate Close:"
        '
        'dtpGateClose
        '
        Me.dtpGateClose.CustomFormat = "dd MMM yyyy"
        Me.dtpGateClose.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpGateClose.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpGateClose.Location = New System.Drawing.Point(80, 52)
        Me.dtpGateClose.Name = "dtpGateClose"
        Me.dtpGateClose.Size = New System.Drawing.Size(107, 20)
        Me.dtpGateClose.TabIndex = 161
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(4, 19)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(72, 20)
        Me.KryptonLabel9.TabIndex = 160
        Me.KryptonLabel9.Values.Text = "Gate Open:"
        '
        'dtpGateOpen
        '
        Me.dtpGateOpen.CustomFormat = "dd MMM yyyy"
        Me.dtpGateOpen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpGateOpen.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpGateOpen.Location = New System.Drawing.Point(78, 19)
        Me.dtpGateOpen.Name = "dtpGateOpen"
        Me.dtpGateOpen.Size = New System.Drawing.Size(99, 20)
        Me.dtpGateOpen.TabIndex = 159
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(58, 3)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(44, 20)
        Me.KryptonLabel7.TabIndex = 171
        Me.KryptonLabel7.Values.Text = "Client:"
        '
        'cboMainClient
        '
        Me.cboMainClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMainClient.FormattingEnabled = True
        Me.cboMainClient.Location = New System.Drawing.Point(106, 3)
        Me.cboMainClient.Name = "cboMainClient"
        Me.cboMainClient.Size = New System.Drawing.Size(280, 21)
        Me.cboMainClient.Sorted = True
        Me.cboMainClient.TabIndex = 0
        '
        'txtDetails
        '
        Me.txtDetails.Location = New System.Drawing.Point(107, 280)
        Me.txtDetails.Multiline = True
        Me.txtDetails.Name = "txtDetails"
        Me.txtDetails.Size = New System.Drawing.Size(243, 36)
        Me.txtDetails.TabIndex = 10
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(53, 281)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(50, 20)
        Me.KryptonLabel6.TabIndex = 168
        Me.KryptonLabel6.Values.Text = "Details:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(56, 244)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel5.TabIndex = 168
        Me.KryptonLabel5.Values.Text = "Status:"
        '
        'cboStatus
        '
        Me.cboStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStatus.FormattingEnabled = True
        Me.cboStatus.Items.AddRange(New Object() {"BILL OF LADING", "BOOKING NOT OK", "BOOKING PENDING"})
        Me.cboStatus.Location = New System.Drawing.Point(106, 243)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Size = New System.Drawing.Size(243, 21)
        Me.cboStatus.Sorted = True
        Me.cboStatus.TabIndex = 9
        '
        'btnDestination
        '
        Me.btnDestination.Location = New System.Drawing.Point(362, 163)
        Me.btnDestination.Name = "btnDestination"
        Me.btnDestination.Size = New System.Drawing.Size(25, 25)
        Me.btnDestination.TabIndex = 7
        Me.btnDestination.Values.Text = "+"
        '
        'btnNewCustomer
        '
        Me.btnNewCustomer.Location = New System.Drawing.Point(362, 129)
        Me.btnNewCustomer.Name = "btnNewCustomer"
        Me.btnNewCustomer.Size = New System.Drawing.Size(25, 25)
        Me.btnNewCustomer.TabIndex = 7
        Me.btnNewCustomer.Values.Text = "+"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(55, 98)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel3.TabIndex = 166
        Me.KryptonLabel3.Values.Text = "Vessel:"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(18, 205)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(87, 20)
        Me.KryptonLabel4.TabIndex = 158
        Me.KryptonLabel4.Values.Text = "Booking Date:"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(28, 166)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(75, 20)
        Me.KryptonLabel8.TabIndex = 158
        Me.KryptonLabel8.Values.Text = "Destination:"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(37, 132)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(66, 20)
        Me.KryptonLabel1.TabIndex = 158
        Me.KryptonLabel1.Values.Text = "B.L. Client:"
        '
        'btnNewVessel
        '
        Me.btnNewVessel.Location = New System.Drawing.Point(362, 95)
        Me.btnNewVessel.Name = "btnNewVessel"
        Me.btnNewVessel.Size = New System.Drawing.Size(25, 25)
        Me.btnNewVessel.TabIndex = 5
        Me.btnNewVessel.Values.Text = "+"
        '
        'cboDestination
        '
        Me.cboDestination.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDestination.FormattingEnabled = True
        Me.cboDestination.Location = New System.Drawing.Point(106, 166)
        Me.cboDestination.Name = "cboDestination"
        Me.cboDestination.Size = New System.Drawing.Size(243, 21)
        Me.cboDestination.Sorted = True
        Me.cboDestination.TabIndex = 6
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(106, 132)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(243, 21)
        Me.cboClient.Sorted = True
        Me.cboClient.TabIndex = 6
        '
        'btnNewShippingLine
        '
        Me.btnNewShippingLine.Location = New System.Drawing.Point(362, 60)
        Me.btnNewShippingLine.Name = "btnNewShippingLine"
        Me.btnNewShippingLine.Size = New System.Drawing.Size(25, 25)
        Me.btnNewShippingLine.TabIndex = 3
        Me.btnNewShippingLine.Values.Text = "+"
        '
        'txtBookingNo
        '
        Me.txtBookingNo.Location = New System.Drawing.Point(267, 34)
        Me.txtBookingNo.Name = "txtBookingNo"
        Me.txtBookingNo.Size = New System.Drawing.Size(117, 20)
        Me.txtBookingNo.TabIndex = 1
        '
        'KryptonLabel17
        '
        Me.KryptonLabel17.Location = New System.Drawing.Point(17, 64)
        Me.KryptonLabel17.Name = "KryptonLabel17"
        Me.KryptonLabel17.Size = New System.Drawing.Size(87, 20)
        Me.KryptonLabel17.TabIndex = 158
        Me.KryptonLabel17.Values.Text = "Shipping Line:"
        '
        'cboShippingline
        '
        Me.cboShippingline.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShippingline.FormattingEnabled = True
        Me.cboShippingline.Location = New System.Drawing.Point(106, 64)
        Me.cboShippingline.Name = "cboShippingline"
        Me.cboShippingline.Size = New System.Drawing.Size(243, 21)
        Me.cboShippingline.Sorted = True
        Me.cboShippingline.TabIndex = 2
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(189, 34)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel2.TabIndex = 158
        Me.KryptonLabel2.Values.Text = "Booking No:"
        '
        'dtpDateBooked
        '
        Me.dtpDateBooked.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDateBooked.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDateBooked.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateBooked.Location = New System.Drawing.Point(107, 205)
        Me.dtpDateBooked.Name = "dtpDateBooked"
        Me.dtpDateBooked.Size = New System.Drawing.Size(151, 20)
        Me.dtpDateBooked.TabIndex = 8
        '
        'lblBookingResults
        '
        Me.lblBookingResults.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblBookingResults.Location = New System.Drawing.Point(902, 457)
        Me.lblBookingResults.Name = "lblBookingResults"
        Me.lblBookingResults.Size = New System.Drawing.Size(153, 31)
        Me.lblBookingResults.TabIndex = 120
        '
        'lblBookingSaveResults
        '
        Me.lblBookingSaveResults.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblBookingSaveResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBookingSaveResults.ForeColor = System.Drawing.Color.Green
        Me.lblBookingSaveResults.Location = New System.Drawing.Point(662, 457)
        Me.lblBookingSaveResults.Name = "lblBookingSaveResults"
        Me.lblBookingSaveResults.Size = New System.Drawing.Size(234, 31)
        Me.lblBookingSaveResults.TabIndex = 121
        '
        'tmrSearcher
        '
        Me.tmrSearcher.Interval = 120000
        '
        'page_reload
        '
        Me.page_reload.Interval = 120000
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'lvBookedContainers
        '
        Me.lvBookedContainers.CheckBoxes = True
        Me.lvBookedContainers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader7, Me.ColumnHeader4, Me.ColumnHeader10})
        Me.lvBookedContainers.ContextMenuStrip = Me.ctMenuBookedContainers
        Me.lvBookedContainers.FullRowSelect = True
        Me.lvBookedContainers.GridLines = True
        Me.lvBookedContainers.Location = New System.Drawing.Point(9, 16)
        Me.lvBookedContainers.Name = "lvBookedContainers"
        Me.lvBookedContainers.Size = New System.Drawing.Size(301, 147)
        Me.lvBookedContainers.TabIndex = 0
        Me.lvBookedContainers.UseCompatibleStateImageBehavior = False
        Me.lvBookedContainers.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Yard/Term. Name"
        Me.ColumnHeader7.Width = 103
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Booked Containers:"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 130
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Permit"
        '
        'ctMenuBookedContainers
        '
        Me.ctMenuBookedContainers.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ctMenuBookedContainers.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RemoveContainerToolStripMenuItem, Me.ShortShippedContainerToolStripMenuItem})
        Me.ctMenuBookedContainers.Name = "ctMenuBookedContainers"
        Me.ctMenuBookedContainers.Size = New System.Drawing.Size(204, 48)
        '
        'RemoveContainerToolStripMenuItem
        '
        Me.RemoveContainerToolStripMenuItem.Name = "RemoveContainerToolStripMenuItem"
        Me.RemoveContainerToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.RemoveContainerToolStripMenuItem.Text = "Remove Container"
        '
        'ShortShippedContainerToolStripMenuItem
        '
        Me.ShortShippedContainerToolStripMenuItem.Name = "ShortShippedContainerToolStripMenuItem"
        Me.ShortShippedContainerToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.ShortShippedContainerToolStripMenuItem.Text = "Short Shipped Container"
        Me.ShortShippedContainerToolStripMenuItem.Visible = False
        '
        'lvYardContainers
        '
        Me.lvYardContainers.CheckBoxes = True
        Me.lvYardContainers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6, Me.ColumnHeader5})
        Me.lvYardContainers.FullRowSelect = True
        Me.lvYardContainers.GridLines = True
        Me.lvYardContainers.Location = New System.Drawing.Point(5, 19)
        Me.lvYardContainers.Name = "lvYardContainers"
        Me.lvYardContainers.Size = New System.Drawing.Size(279, 149)
        Me.lvYardContainers.TabIndex = 0
        Me.lvYardContainers.UseCompatibleStateImageBehavior = False
        Me.lvYardContainers.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Yard Name"
        Me.ColumnHeader6.Width = 139
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Container Numbers"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 125
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lvYardContainers)
        Me.GroupBox1.Location = New System.Drawing.Point(5, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(287, 181)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Client Yard Containers"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lnkRemoveContainerPermit)
        Me.GroupBox2.Controls.Add(Me.lnkContainerPermitTaken)
        Me.GroupBox2.Controls.Add(Me.lvBookedContainers)
        Me.GroupBox2.Location = New System.Drawing.Point(335, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(313, 203)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Booked Containers"
        '
        'lnkRemoveContainerPermit
        '
        Me.lnkRemoveContainerPermit.AutoSize = True
        Me.lnkRemoveContainerPermit.Location = New System.Drawing.Point(144, 172)
        Me.lnkRemoveContainerPermit.Name = "lnkRemoveContainerPermit"
        Me.lnkRemoveContainerPermit.Size = New System.Drawing.Size(127, 13)
        Me.lnkRemoveContainerPermit.TabIndex = 4
        Me.lnkRemoveContainerPermit.TabStop = True
        Me.lnkRemoveContainerPermit.Text = "Remove Container Permit"
        '
        'lnkContainerPermitTaken
        '
        Me.lnkContainerPermitTaken.AutoSize = True
        Me.lnkContainerPermitTaken.Location = New System.Drawing.Point(6, 172)
        Me.lnkContainerPermitTaken.Name = "lnkContainerPermitTaken"
        Me.lnkContainerPermitTaken.Size = New System.Drawing.Size(118, 13)
        Me.lnkContainerPermitTaken.TabIndex = 3
        Me.lnkContainerPermitTaken.TabStop = True
        Me.lnkContainerPermitTaken.Text = "Container Permit Taken"
        '
        'pnlContainers
        '
        Me.pnlContainers.Controls.Add(Me.btnRemove)
        Me.pnlContainers.Controls.Add(Me.btnAddBookedContainer)
        Me.pnlContainers.Controls.Add(Me.GroupBox2)
        Me.pnlContainers.Controls.Add(Me.GroupBox1)
        Me.pnlContainers.Location = New System.Drawing.Point(0, 6)
        Me.pnlContainers.Name = "pnlContainers"
        Me.pnlContainers.Size = New System.Drawing.Size(656, 217)
        Me.pnlContainers.TabIndex = 7
        '
        'btnRemove
        '
        Me.btnRemove.Location = New System.Drawing.Point(296, 99)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(33, 25)
        Me.btnRemove.TabIndex = 3
        Me.btnRemove.Values.Text = "<<"
        '
        'btnAddBookedContainer
        '
        Me.btnAddBookedContainer.Location = New System.Drawing.Point(298, 49)
        Me.btnAddBookedContainer.Name = "btnAddBookedContainer"
        Me.btnAddBookedContainer.Size = New System.Drawing.Size(33, 25)
        Me.btnAddBookedContainer.TabIndex = 1
        Me.btnAddBookedContainer.Values.Text = ">>"
        '
        'lnkYardContainers
        '
        Me.lnkYardContainers.AutoSize = True
        Me.lnkYardContainers.Location = New System.Drawing.Point(973, 496)
        Me.lnkYardContainers.Name = "lnkYardContainers"
        Me.lnkYardContainers.Size = New System.Drawing.Size(82, 13)
        Me.lnkYardContainers.TabIndex = 5
        Me.lnkYardContainers.TabStop = True
        Me.lnkYardContainers.Text = "Yard Containers"
        '
        'UIShippingLineBooking
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1056, 524)
        Me.Controls.Add(Me.pnlBookingmain)
        Me.Controls.Add(Me.pnlContainers)
        Me.Controls.Add(Me.lnkYardContainers)
        Me.Controls.Add(Me.btnDeleteShiplineBooking)
        Me.Controls.Add(Me.lblBookingResults)
        Me.Controls.Add(Me.lblBookingSaveResults)
        Me.Controls.Add(Me.lnkRefreshList)
        Me.Controls.Add(Me.btnAddShiplineBooking)
        Me.Controls.Add(Me.btnExitShiplineBooking)
        Me.Controls.Add(Me.lvBookingResults)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UIShippingLineBooking"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Shippingline Booking"
        Me.cmnuBookingList.ResumeLayout(False)
        Me.pnlBookingmain.ResumeLayout(False)
        Me.pnlBookingmain.PerformLayout()
        Me.grpYardDates.ResumeLayout(False)
        Me.grpYardDates.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctMenuBookedContainers.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.pnlContainers.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents cboVessel As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lvBookingResults As ListView
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents lnkRefreshList As LinkLabel
    Friend WithEvents btnAddShiplineBooking As Button
    Friend WithEvents btnDeleteShiplineBooking As Button
    Friend WithEvents btnExitShiplineBooking As Button
    Friend WithEvents pnlBookingmain As Panel
    Friend WithEvents btnNewCustomer As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnNewVessel As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cboClient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnNewShippingLine As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtBookingNo As TextBox
    Friend WithEvents KryptonLabel17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboShippingline As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpDateBooked As DateTimePicker
    Friend WithEvents lblBookingResults As Label
    Friend WithEvents lblBookingSaveResults As Label
    Friend WithEvents tmrSearcher As Timer
    Friend WithEvents page_reload As Timer
    Friend WithEvents worker As Timer
    Friend WithEvents ErrorProvider1 As ErrorProvider
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboStatus As Stimulsoft.Controls.StiComboBox
    Friend WithEvents txtDetails As TextBox
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents ColumnHeader9 As ColumnHeader
    Friend WithEvents lvBookedContainers As ListView
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents pnlContainers As Panel
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents lvYardContainers As ListView
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboMainClient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnAddBookedContainer As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents ctMenuBookedContainers As ContextMenuStrip
    Friend WithEvents RemoveContainerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ShortShippedContainerToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents lnkYardContainers As LinkLabel
    Friend WithEvents btnDestination As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboDestination As Stimulsoft.Controls.StiComboBox
    Friend WithEvents grpYardDates As GroupBox
    Friend WithEvents KryptonLabel11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpETD As DateTimePicker
    Friend WithEvents KryptonLabel12 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpBookingCutOff As DateTimePicker
    Friend WithEvents KryptonLabel10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpGateClose As DateTimePicker
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpGateOpen As DateTimePicker
    Friend WithEvents lblCompanyCode As Label
    Friend WithEvents KryptonLabel13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cmnuBookingList As ContextMenuStrip
    Friend WithEvents PrintListToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ColumnHeader10 As ColumnHeader
    Friend WithEvents lnkRemoveContainerPermit As LinkLabel
    Friend WithEvents lnkContainerPermitTaken As LinkLabel
    Friend WithEvents btnRemove As ComponentFactory.Krypton.Toolkit.KryptonButton
End Class
