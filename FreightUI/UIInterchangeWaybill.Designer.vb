<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIInterchangeWaybill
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
        Me.pnlCarNumbers = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dtpInterchangeDate = New System.Windows.Forms.DateTimePicker()
        Me.pnlInterchange = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.nud40FT = New System.Windows.Forms.NumericUpDown()
        Me.nud20FT = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtWaybill = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtInterchange = New System.Windows.Forms.TextBox()
        Me.cboDestination = New Stimulsoft.Controls.StiComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cboDriver = New Stimulsoft.Controls.StiComboBox()
        Me.chkbxCompanytruck = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.btnSelectBLTransport = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.txtBLNo = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboTransClient = New Stimulsoft.Controls.StiComboBox()
        Me.CboCarNumber = New Stimulsoft.Controls.StiComboBox()
        Me.txtContainerMix = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lvInsideTruckContainers = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn59 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn7 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn6 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnRefresh = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.cboDate = New ComponentFactory.Krypton.Toolkit.KryptonComboBox()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.pnlContainers = New System.Windows.Forms.Panel()
        Me.txtContainerNumber = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lnkAddBLContainer = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lvContainers = New System.Windows.Forms.ListView()
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colType = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblContainers = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lblSelected = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dtpDropDate = New System.Windows.Forms.DateTimePicker()
        Me.pnlCarNumbers.SuspendLayout()
        Me.pnlInterchange.SuspendLayout()
        CType(Me.nud40FT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud20FT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvInsideTruckContainers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlContainers.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlCarNumbers
        '
        Me.pnlCarNumbers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCarNumbers.Controls.Add(Me.Label5)
        Me.pnlCarNumbers.Controls.Add(Me.dtpDropDate)
        Me.pnlCarNumbers.Controls.Add(Me.Label2)
        Me.pnlCarNumbers.Controls.Add(Me.dtpInterchangeDate)
        Me.pnlCarNumbers.Controls.Add(Me.pnlInterchange)
        Me.pnlCarNumbers.Controls.Add(Me.chkbxCompanytruck)
        Me.pnlCarNumbers.Controls.Add(Me.btnSelectBLTransport)
        Me.pnlCarNumbers.Controls.Add(Me.txtBLNo)
        Me.pnlCarNumbers.Controls.Add(Me.Label13)
        Me.pnlCarNumbers.Controls.Add(Me.Label11)
        Me.pnlCarNumbers.Controls.Add(Me.Label4)
        Me.pnlCarNumbers.Controls.Add(Me.cboTransClient)
        Me.pnlCarNumbers.Controls.Add(Me.CboCarNumber)
        Me.pnlCarNumbers.Location = New System.Drawing.Point(3, 262)
        Me.pnlCarNumbers.Name = "pnlCarNumbers"
        Me.pnlCarNumbers.Size = New System.Drawing.Size(670, 176)
        Me.pnlCarNumbers.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(53, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 13)
        Me.Label2.TabIndex = 118
        Me.Label2.Text = "Date:"
        '
        'dtpInterchangeDate
        '
        Me.dtpInterchangeDate.CustomFormat = "ddd,dd MMM yyyy"
        Me.dtpInterchangeDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpInterchangeDate.Location = New System.Drawing.Point(96, 9)
        Me.dtpInterchangeDate.Name = "dtpInterchangeDate"
        Me.dtpInterchangeDate.Size = New System.Drawing.Size(200, 20)
        Me.dtpInterchangeDate.TabIndex = 117
        '
        'pnlInterchange
        '
        Me.pnlInterchange.Controls.Add(Me.Label26)
        Me.pnlInterchange.Controls.Add(Me.Label28)
        Me.pnlInterchange.Controls.Add(Me.nud40FT)
        Me.pnlInterchange.Controls.Add(Me.nud20FT)
        Me.pnlInterchange.Controls.Add(Me.Label1)
        Me.pnlInterchange.Controls.Add(Me.txtWaybill)
        Me.pnlInterchange.Controls.Add(Me.Label25)
        Me.pnlInterchange.Controls.Add(Me.txtInterchange)
        Me.pnlInterchange.Controls.Add(Me.cboDestination)
        Me.pnlInterchange.Controls.Add(Me.Label6)
        Me.pnlInterchange.Controls.Add(Me.Label10)
        Me.pnlInterchange.Controls.Add(Me.cboDriver)
        Me.pnlInterchange.Location = New System.Drawing.Point(399, 3)
        Me.pnlInterchange.Name = "pnlInterchange"
        Me.pnlInterchange.Size = New System.Drawing.Size(264, 170)
        Me.pnlInterchange.TabIndex = 116
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(140, 141)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(32, 13)
        Me.Label26.TabIndex = 120
        Me.Label26.Text = "40FT"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(52, 141)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(32, 13)
        Me.Label28.TabIndex = 121
        Me.Label28.Text = "20FT"
        '
        'nud40FT
        '
        Me.nud40FT.Location = New System.Drawing.Point(175, 141)
        Me.nud40FT.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nud40FT.Name = "nud40FT"
        Me.nud40FT.Size = New System.Drawing.Size(40, 20)
        Me.nud40FT.TabIndex = 119
        '
        'nud20FT
        '
        Me.nud20FT.Location = New System.Drawing.Point(88, 141)
        Me.nud20FT.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.nud20FT.Name = "nud20FT"
        Me.nud20FT.Size = New System.Drawing.Size(40, 20)
        Me.nud20FT.TabIndex = 118
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(30, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 13)
        Me.Label1.TabIndex = 116
        Me.Label1.Text = "Waybill:"
        '
        'txtWaybill
        '
        Me.txtWaybill.Location = New System.Drawing.Point(88, 36)
        Me.txtWaybill.MaxLength = 60
        Me.txtWaybill.Name = "txtWaybill"
        Me.txtWaybill.Size = New System.Drawing.Size(163, 20)
        Me.txtWaybill.TabIndex = 117
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(3, 4)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(81, 13)
        Me.Label25.TabIndex = 114
        Me.Label25.Text = "Interchange:"
        '
        'txtInterchange
        '
        Me.txtInterchange.Location = New System.Drawing.Point(88, 2)
        Me.txtInterchange.MaxLength = 60
        Me.txtInterchange.Name = "txtInterchange"
        Me.txtInterchange.Size = New System.Drawing.Size(163, 20)
        Me.txtInterchange.TabIndex = 115
        '
        'cboDestination
        '
        Me.cboDestination.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboDestination.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboDestination.DisplayMember = "id"
        Me.cboDestination.FormattingEnabled = True
        Me.cboDestination.Location = New System.Drawing.Point(88, 68)
        Me.cboDestination.Name = "cboDestination"
        Me.cboDestination.Size = New System.Drawing.Size(163, 21)
        Me.cboDestination.TabIndex = 2
        Me.cboDestination.ValueMember = "id"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(36, 103)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 13)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "Driver:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(6, 68)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 13)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Destination:"
        '
        'cboDriver
        '
        Me.cboDriver.DisplayMember = "id"
        Me.cboDriver.FormattingEnabled = True
        Me.cboDriver.Location = New System.Drawing.Point(88, 104)
        Me.cboDriver.Name = "cboDriver"
        Me.cboDriver.Size = New System.Drawing.Size(163, 21)
        Me.cboDriver.Sorted = True
        Me.cboDriver.TabIndex = 0
        Me.cboDriver.ValueMember = "id"
        '
        'chkbxCompanytruck
        '
        Me.chkbxCompanytruck.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxCompanytruck.Location = New System.Drawing.Point(284, 70)
        Me.chkbxCompanytruck.Name = "chkbxCompanytruck"
        Me.chkbxCompanytruck.Size = New System.Drawing.Size(109, 20)
        Me.chkbxCompanytruck.TabIndex = 113
        Me.chkbxCompanytruck.Text = "Company Truck"
        Me.chkbxCompanytruck.Values.Text = "Company Truck"
        '
        'btnSelectBLTransport
        '
        Me.btnSelectBLTransport.Location = New System.Drawing.Point(322, 37)
        Me.btnSelectBLTransport.Name = "btnSelectBLTransport"
        Me.btnSelectBLTransport.Size = New System.Drawing.Size(71, 27)
        Me.btnSelectBLTransport.TabIndex = 104
        Me.btnSelectBLTransport.Values.Text = "Select BL"
        '
        'txtBLNo
        '
        Me.txtBLNo.Location = New System.Drawing.Point(96, 41)
        Me.txtBLNo.MaxLength = 60
        Me.txtBLNo.Name = "txtBLNo"
        Me.txtBLNo.Size = New System.Drawing.Size(218, 20)
        Me.txtBLNo.TabIndex = 9
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(47, 41)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(45, 13)
        Me.Label13.TabIndex = 8
        Me.Label13.Text = "BL No:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(5, 106)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Client:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(10, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Car Number:"
        '
        'cboTransClient
        '
        Me.cboTransClient.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboTransClient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTransClient.DisplayMember = "id"
        Me.cboTransClient.Enabled = False
        Me.cboTransClient.FormattingEnabled = True
        Me.cboTransClient.Location = New System.Drawing.Point(54, 104)
        Me.cboTransClient.Name = "cboTransClient"
        Me.cboTransClient.Size = New System.Drawing.Size(284, 21)
        Me.cboTransClient.TabIndex = 2
        Me.cboTransClient.ValueMember = "id"
        '
        'CboCarNumber
        '
        Me.CboCarNumber.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CboCarNumber.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CboCarNumber.DisplayMember = "id"
        Me.CboCarNumber.FormattingEnabled = True
        Me.CboCarNumber.Location = New System.Drawing.Point(96, 70)
        Me.CboCarNumber.Name = "CboCarNumber"
        Me.CboCarNumber.Size = New System.Drawing.Size(172, 21)
        Me.CboCarNumber.TabIndex = 1
        Me.CboCarNumber.ValueMember = "id"
        '
        'txtContainerMix
        '
        Me.txtContainerMix.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtContainerMix.BackColor = System.Drawing.Color.White
        Me.txtContainerMix.Location = New System.Drawing.Point(525, 444)
        Me.txtContainerMix.MaxLength = 100
        Me.txtContainerMix.Name = "txtContainerMix"
        Me.txtContainerMix.ReadOnly = True
        Me.txtContainerMix.Size = New System.Drawing.Size(128, 20)
        Me.txtContainerMix.TabIndex = 122
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(464, 446)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 13)
        Me.Label12.TabIndex = 123
        Me.Label12.Text = "Containers:"
        '
        'lvInsideTruckContainers
        '
        Me.lvInsideTruckContainers.AllColumns.Add(Me.OlvColumn1)
        Me.lvInsideTruckContainers.AllColumns.Add(Me.OlvColumn2)
        Me.lvInsideTruckContainers.AllColumns.Add(Me.OlvColumn59)
        Me.lvInsideTruckContainers.AllColumns.Add(Me.OlvColumn3)
        Me.lvInsideTruckContainers.AllColumns.Add(Me.OlvColumn4)
        Me.lvInsideTruckContainers.AllColumns.Add(Me.OlvColumn7)
        Me.lvInsideTruckContainers.AllColumns.Add(Me.OlvColumn5)
        Me.lvInsideTruckContainers.AllColumns.Add(Me.OlvColumn6)
        Me.lvInsideTruckContainers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvInsideTruckContainers.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvInsideTruckContainers.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvInsideTruckContainers.CellEditUseWholeCell = False
        Me.lvInsideTruckContainers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn1, Me.OlvColumn2, Me.OlvColumn59, Me.OlvColumn3, Me.OlvColumn4, Me.OlvColumn7, Me.OlvColumn5, Me.OlvColumn6})
        Me.lvInsideTruckContainers.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvInsideTruckContainers.FullRowSelect = True
        Me.lvInsideTruckContainers.GridLines = True
        Me.lvInsideTruckContainers.HideSelection = False
        Me.lvInsideTruckContainers.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvInsideTruckContainers.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvInsideTruckContainers.Location = New System.Drawing.Point(3, 55)
        Me.lvInsideTruckContainers.Name = "lvInsideTruckContainers"
        Me.lvInsideTruckContainers.ShowGroups = False
        Me.lvInsideTruckContainers.Size = New System.Drawing.Size(948, 201)
        Me.lvInsideTruckContainers.TabIndex = 135
        Me.lvInsideTruckContainers.UseCellFormatEvents = True
        Me.lvInsideTruckContainers.UseCompatibleStateImageBehavior = False
        Me.lvInsideTruckContainers.View = System.Windows.Forms.View.Details
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "interchangeDate"
        Me.OlvColumn1.AspectToStringFormat = "{0:dd . MM . yy}"
        Me.OlvColumn1.Text = "Date"
        Me.OlvColumn1.Width = 77
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "mynorrarix.consignee.name"
        Me.OlvColumn2.Text = "CONSIGNEE"
        Me.OlvColumn2.Width = 234
        '
        'OlvColumn59
        '
        Me.OlvColumn59.AspectName = "mynorrarix.billoflading"
        Me.OlvColumn59.HeaderForeColor = System.Drawing.Color.Black
        Me.OlvColumn59.IsEditable = False
        Me.OlvColumn59.Text = "BILL OF LADING"
        Me.OlvColumn59.Width = 128
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "interchange"
        Me.OlvColumn3.Text = "INTERCHANGE NO."
        Me.OlvColumn3.Width = 116
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "DriverName"
        Me.OlvColumn4.Text = "DRIVER"
        Me.OlvColumn4.Width = 143
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "TruckNumber"
        Me.OlvColumn7.Text = "TRUCK NO."
        Me.OlvColumn7.Width = 100
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "waybill"
        Me.OlvColumn5.Text = "WAYBILL NO."
        Me.OlvColumn5.Width = 90
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "Containers"
        Me.OlvColumn6.Text = "CONTAINERS"
        Me.OlvColumn6.Width = 94
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(3, 444)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(169, 28)
        Me.btnAdd.TabIndex = 136
        Me.btnAdd.Text = "&Save"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(390, -1)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel2.TabIndex = 5
        Me.KryptonLabel2.Values.Text = "To:"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(256, -1)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(41, 20)
        Me.KryptonLabel1.TabIndex = 5
        Me.KryptonLabel1.Values.Text = "From:"
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(523, 13)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(70, 28)
        Me.btnRefresh.TabIndex = 3
        Me.btnRefresh.Values.Text = "Refresh"
        '
        'cboDate
        '
        Me.cboDate.DropBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.GridBackgroundList
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.DropDownWidth = 113
        Me.cboDate.InputControlStyle = ComponentFactory.Krypton.Toolkit.InputControlStyle.Ribbon
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "Next month", "Next two months", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(41, 20)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(187, 21)
        Me.cboDate.TabIndex = 0
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(247, 20)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(136, 20)
        Me.dtpFrom.TabIndex = 1
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(389, 20)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(128, 20)
        Me.dtpTo.TabIndex = 2
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(3, 20)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(44, 20)
        Me.KryptonLabel3.TabIndex = 5
        Me.KryptonLabel3.Values.Text = "Dates:"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(718, 20)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(153, 20)
        Me.txtSearch.TabIndex = 137
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(660, 20)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(49, 20)
        Me.KryptonLabel4.TabIndex = 138
        Me.KryptonLabel4.Values.Text = "Search:"
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(274, 444)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(169, 28)
        Me.btnCancel.TabIndex = 139
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'pnlContainers
        '
        Me.pnlContainers.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlContainers.Controls.Add(Me.txtContainerNumber)
        Me.pnlContainers.Controls.Add(Me.Label3)
        Me.pnlContainers.Controls.Add(Me.lnkAddBLContainer)
        Me.pnlContainers.Controls.Add(Me.lvContainers)
        Me.pnlContainers.Controls.Add(Me.lblContainers)
        Me.pnlContainers.Controls.Add(Me.Label24)
        Me.pnlContainers.Controls.Add(Me.lblSelected)
        Me.pnlContainers.Location = New System.Drawing.Point(679, 262)
        Me.pnlContainers.Name = "pnlContainers"
        Me.pnlContainers.Size = New System.Drawing.Size(282, 210)
        Me.pnlContainers.TabIndex = 137
        '
        'txtContainerNumber
        '
        Me.txtContainerNumber.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtContainerNumber.Location = New System.Drawing.Point(6, 159)
        Me.txtContainerNumber.MaxLength = 60
        Me.txtContainerNumber.Name = "txtContainerNumber"
        Me.txtContainerNumber.Size = New System.Drawing.Size(215, 20)
        Me.txtContainerNumber.TabIndex = 116
        Me.txtContainerNumber.Visible = False
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(144, 189)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 13)
        Me.Label3.TabIndex = 115
        Me.Label3.Text = "Container No:"
        Me.Label3.Visible = False
        '
        'lnkAddBLContainer
        '
        Me.lnkAddBLContainer.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkAddBLContainer.Location = New System.Drawing.Point(32, 187)
        Me.lnkAddBLContainer.Name = "lnkAddBLContainer"
        Me.lnkAddBLContainer.Size = New System.Drawing.Size(106, 20)
        Me.lnkAddBLContainer.TabIndex = 114
        Me.lnkAddBLContainer.Values.Text = "Add BL Container"
        '
        'lvContainers
        '
        Me.lvContainers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvContainers.CheckBoxes = True
        Me.lvContainers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader9, Me.colType})
        Me.lvContainers.GridLines = True
        Me.lvContainers.Location = New System.Drawing.Point(5, 6)
        Me.lvContainers.Name = "lvContainers"
        Me.lvContainers.Size = New System.Drawing.Size(274, 131)
        Me.lvContainers.TabIndex = 111
        Me.lvContainers.UseCompatibleStateImageBehavior = False
        Me.lvContainers.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Container Number"
        Me.ColumnHeader9.Width = 158
        '
        'colType
        '
        Me.colType.Text = "Type"
        Me.colType.Width = 107
        '
        'lblContainers
        '
        Me.lblContainers.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblContainers.AutoSize = True
        Me.lblContainers.Location = New System.Drawing.Point(7, 140)
        Me.lblContainers.Name = "lblContainers"
        Me.lblContainers.Size = New System.Drawing.Size(13, 13)
        Me.lblContainers.TabIndex = 112
        Me.lblContainers.Text = "0"
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(194, 140)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(52, 13)
        Me.Label24.TabIndex = 112
        Me.Label24.Text = "Selected:"
        '
        'lblSelected
        '
        Me.lblSelected.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblSelected.AutoSize = True
        Me.lblSelected.Location = New System.Drawing.Point(252, 140)
        Me.lblSelected.Name = "lblSelected"
        Me.lblSelected.Size = New System.Drawing.Size(13, 13)
        Me.lblSelected.TabIndex = 112
        Me.lblSelected.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(21, 144)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(71, 13)
        Me.Label5.TabIndex = 120
        Me.Label5.Text = "Drop Date:"
        '
        'dtpDropDate
        '
        Me.dtpDropDate.CustomFormat = "ddd,dd MMM yyyy"
        Me.dtpDropDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDropDate.Location = New System.Drawing.Point(96, 140)
        Me.dtpDropDate.Name = "dtpDropDate"
        Me.dtpDropDate.Size = New System.Drawing.Size(139, 20)
        Me.dtpDropDate.TabIndex = 119
        '
        'UIInterchangeWaybill
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(963, 474)
        Me.Controls.Add(Me.pnlContainers)
        Me.Controls.Add(Me.txtContainerMix)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.KryptonLabel4)
        Me.Controls.Add(Me.txtSearch)
        Me.Controls.Add(Me.KryptonLabel2)
        Me.Controls.Add(Me.KryptonLabel1)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.lvInsideTruckContainers)
        Me.Controls.Add(Me.cboDate)
        Me.Controls.Add(Me.pnlCarNumbers)
        Me.Controls.Add(Me.dtpFrom)
        Me.Controls.Add(Me.KryptonLabel3)
        Me.Controls.Add(Me.dtpTo)
        Me.Name = "UIInterchangeWaybill"
        Me.Text = "UIInterchangeWaybill"
        Me.pnlCarNumbers.ResumeLayout(False)
        Me.pnlCarNumbers.PerformLayout()
        Me.pnlInterchange.ResumeLayout(False)
        Me.pnlInterchange.PerformLayout()
        CType(Me.nud40FT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud20FT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvInsideTruckContainers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlContainers.ResumeLayout(False)
        Me.pnlContainers.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnlCarNumbers As System.Windows.Forms.Panel
    Friend WithEvents pnlInterchange As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtWaybill As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtInterchange As System.Windows.Forms.TextBox
    Friend WithEvents chkbxCompanytruck As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents btnSelectBLTransport As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtBLNo As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboDriver As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboTransClient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboDestination As Stimulsoft.Controls.StiComboBox
    Friend WithEvents CboCarNumber As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lvInsideTruckContainers As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn59 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpInterchangeDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn6 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents nud40FT As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud20FT As System.Windows.Forms.NumericUpDown
    Friend WithEvents txtContainerMix As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnRefresh As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cboDate As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents pnlContainers As System.Windows.Forms.Panel
    Friend WithEvents txtContainerNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lnkAddBLContainer As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents lvContainers As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblContainers As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents lblSelected As System.Windows.Forms.Label
    Friend WithEvents colType As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dtpDropDate As System.Windows.Forms.DateTimePicker
End Class
