<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIWaybill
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
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lnkPackages = New System.Windows.Forms.LinkLabel()
        Me.btnPrintLX300 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lnkLoadWaybill = New System.Windows.Forms.LinkLabel()
        Me.lblConsigneeName = New System.Windows.Forms.Label()
        Me.pnlConsignee = New System.Windows.Forms.Panel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboConsignee = New Stimulsoft.Controls.StiComboBox()
        Me.btnPrintLX300Old = New System.Windows.Forms.Button()
        Me.chkEdit = New System.Windows.Forms.CheckBox()
        Me.btnPrint2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.txtBillofLading = New System.Windows.Forms.TextBox()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.txtRemarks = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cboPortOfDischarge = New Stimulsoft.Controls.StiComboBox()
        Me.cboPortOfLoading = New Stimulsoft.Controls.StiComboBox()
        Me.chkbxEditLicense = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chkbxEditDriver = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.CboCarNumber = New Stimulsoft.Controls.StiComboBox()
        Me.cboLicenseNo = New Stimulsoft.Controls.StiComboBox()
        Me.cboDriver = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboEmployees = New Stimulsoft.Controls.StiComboBox()
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.btnGenerateWaybill = New System.Windows.Forms.Button()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lnkLoadMonthWaybill = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlConsignee.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lnkPackages)
        Me.KryptonPanel1.Controls.Add(Me.btnPrintLX300)
        Me.KryptonPanel1.Controls.Add(Me.Panel1)
        Me.KryptonPanel1.Controls.Add(Me.btnPrint)
        Me.KryptonPanel1.Controls.Add(Me.txtRemarks)
        Me.KryptonPanel1.Controls.Add(Me.GroupBox1)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel7)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel6)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel5)
        Me.KryptonPanel1.Controls.Add(Me.cboEmployees)
        Me.KryptonPanel1.Controls.Add(Me.dtpDate)
        Me.KryptonPanel1.Controls.Add(Me.btnGenerateWaybill)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(833, 252)
        Me.KryptonPanel1.TabIndex = 0
        '
        'lnkPackages
        '
        Me.lnkPackages.AutoSize = True
        Me.lnkPackages.Location = New System.Drawing.Point(754, 216)
        Me.lnkPackages.Name = "lnkPackages"
        Me.lnkPackages.Size = New System.Drawing.Size(55, 13)
        Me.lnkPackages.TabIndex = 13
        Me.lnkPackages.TabStop = True
        Me.lnkPackages.Text = "Packages"
        '
        'btnPrintLX300
        '
        Me.btnPrintLX300.Location = New System.Drawing.Point(722, 142)
        Me.btnPrintLX300.Name = "btnPrintLX300"
        Me.btnPrintLX300.Size = New System.Drawing.Size(91, 31)
        Me.btnPrintLX300.TabIndex = 12
        Me.btnPrintLX300.Text = "Print LX 300"
        Me.btnPrintLX300.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lnkLoadWaybill)
        Me.Panel1.Controls.Add(Me.lblConsigneeName)
        Me.Panel1.Controls.Add(Me.pnlConsignee)
        Me.Panel1.Controls.Add(Me.btnPrintLX300Old)
        Me.Panel1.Controls.Add(Me.chkEdit)
        Me.Panel1.Controls.Add(Me.btnPrint2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.btnRefresh)
        Me.Panel1.Controls.Add(Me.txtBillofLading)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(517, 88)
        Me.Panel1.TabIndex = 11
        '
        'lnkLoadWaybill
        '
        Me.lnkLoadWaybill.AutoSize = True
        Me.lnkLoadWaybill.Location = New System.Drawing.Point(76, 34)
        Me.lnkLoadWaybill.Name = "lnkLoadWaybill"
        Me.lnkLoadWaybill.Size = New System.Drawing.Size(68, 13)
        Me.lnkLoadWaybill.TabIndex = 16
        Me.lnkLoadWaybill.TabStop = True
        Me.lnkLoadWaybill.Text = "Load Waybill"
        '
        'lblConsigneeName
        '
        Me.lblConsigneeName.AutoSize = True
        Me.lblConsigneeName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConsigneeName.Location = New System.Drawing.Point(6, 67)
        Me.lblConsigneeName.Name = "lblConsigneeName"
        Me.lblConsigneeName.Size = New System.Drawing.Size(11, 15)
        Me.lblConsigneeName.TabIndex = 12
        Me.lblConsigneeName.Text = "."
        '
        'pnlConsignee
        '
        Me.pnlConsignee.Controls.Add(Me.KryptonLabel4)
        Me.pnlConsignee.Controls.Add(Me.cboConsignee)
        Me.pnlConsignee.Location = New System.Drawing.Point(4, 54)
        Me.pnlConsignee.Name = "pnlConsignee"
        Me.pnlConsignee.Size = New System.Drawing.Size(409, 25)
        Me.pnlConsignee.TabIndex = 15
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(5, 2)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(106, 20)
        Me.KryptonLabel4.TabIndex = 0
        Me.KryptonLabel4.Values.Text = "Select Consignee:"
        '
        'cboConsignee
        '
        Me.cboConsignee.DisplayMember = "Cash"
        Me.cboConsignee.FormattingEnabled = True
        Me.cboConsignee.Location = New System.Drawing.Point(185, 2)
        Me.cboConsignee.Name = "cboConsignee"
        Me.cboConsignee.Size = New System.Drawing.Size(208, 21)
        Me.cboConsignee.TabIndex = 3
        '
        'btnPrintLX300Old
        '
        Me.btnPrintLX300Old.Location = New System.Drawing.Point(426, 30)
        Me.btnPrintLX300Old.Name = "btnPrintLX300Old"
        Me.btnPrintLX300Old.Size = New System.Drawing.Size(81, 25)
        Me.btnPrintLX300Old.TabIndex = 11
        Me.btnPrintLX300Old.Text = "Print LX"
        Me.btnPrintLX300Old.UseVisualStyleBackColor = True
        '
        'chkEdit
        '
        Me.chkEdit.AutoSize = True
        Me.chkEdit.BackColor = System.Drawing.Color.Transparent
        Me.chkEdit.Location = New System.Drawing.Point(426, 5)
        Me.chkEdit.Name = "chkEdit"
        Me.chkEdit.Size = New System.Drawing.Size(81, 17)
        Me.chkEdit.TabIndex = 10
        Me.chkEdit.Text = "Edit Waybill"
        Me.chkEdit.UseVisualStyleBackColor = False
        '
        'btnPrint2
        '
        Me.btnPrint2.Location = New System.Drawing.Point(341, 31)
        Me.btnPrint2.Name = "btnPrint2"
        Me.btnPrint2.Size = New System.Drawing.Size(72, 24)
        Me.btnPrint2.TabIndex = 9
        Me.btnPrint2.Text = "Print Waybill"
        Me.btnPrint2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "BL/AWB:"
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(341, 3)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(72, 23)
        Me.btnRefresh.TabIndex = 2
        Me.btnRefresh.Text = "&Consignee"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'txtBillofLading
        '
        Me.txtBillofLading.Location = New System.Drawing.Point(79, 5)
        Me.txtBillofLading.Name = "txtBillofLading"
        Me.txtBillofLading.Size = New System.Drawing.Size(249, 20)
        Me.txtBillofLading.TabIndex = 1
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(597, 142)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(106, 31)
        Me.btnPrint.TabIndex = 9
        Me.btnPrint.Text = "Print Waybill"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'txtRemarks
        '
        Me.txtRemarks.Location = New System.Drawing.Point(597, 84)
        Me.txtRemarks.MaxLength = 100
        Me.txtRemarks.Multiline = True
        Me.txtRemarks.Name = "txtRemarks"
        Me.txtRemarks.Size = New System.Drawing.Size(216, 48)
        Me.txtRemarks.TabIndex = 8
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.cboPortOfDischarge)
        Me.GroupBox1.Controls.Add(Me.cboPortOfLoading)
        Me.GroupBox1.Controls.Add(Me.chkbxEditLicense)
        Me.GroupBox1.Controls.Add(Me.chkbxEditDriver)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel3)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel2)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel9)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel8)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel1)
        Me.GroupBox1.Controls.Add(Me.CboCarNumber)
        Me.GroupBox1.Controls.Add(Me.cboLicenseNo)
        Me.GroupBox1.Controls.Add(Me.cboDriver)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 94)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(486, 155)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Driver Details"
        '
        'cboPortOfDischarge
        '
        Me.cboPortOfDischarge.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cboPortOfDischarge.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPortOfDischarge.FormattingEnabled = True
        Me.cboPortOfDischarge.Location = New System.Drawing.Point(100, 119)
        Me.cboPortOfDischarge.Name = "cboPortOfDischarge"
        Me.cboPortOfDischarge.Size = New System.Drawing.Size(187, 21)
        Me.cboPortOfDischarge.Sorted = True
        Me.cboPortOfDischarge.TabIndex = 14
        '
        'cboPortOfLoading
        '
        Me.cboPortOfLoading.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboPortOfLoading.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboPortOfLoading.FormattingEnabled = True
        Me.cboPortOfLoading.Location = New System.Drawing.Point(101, 87)
        Me.cboPortOfLoading.Name = "cboPortOfLoading"
        Me.cboPortOfLoading.Size = New System.Drawing.Size(195, 21)
        Me.cboPortOfLoading.Sorted = True
        Me.cboPortOfLoading.TabIndex = 13
        '
        'chkbxEditLicense
        '
        Me.chkbxEditLicense.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternateControl
        Me.chkbxEditLicense.Location = New System.Drawing.Point(299, 46)
        Me.chkbxEditLicense.Name = "chkbxEditLicense"
        Me.chkbxEditLicense.Size = New System.Drawing.Size(44, 20)
        Me.chkbxEditLicense.TabIndex = 3
        Me.chkbxEditLicense.Text = "Edit"
        Me.chkbxEditLicense.Values.Text = "Edit"
        '
        'chkbxEditDriver
        '
        Me.chkbxEditDriver.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternateControl
        Me.chkbxEditDriver.Location = New System.Drawing.Point(279, 14)
        Me.chkbxEditDriver.Name = "chkbxEditDriver"
        Me.chkbxEditDriver.Size = New System.Drawing.Size(44, 20)
        Me.chkbxEditDriver.TabIndex = 3
        Me.chkbxEditDriver.Text = "Edit"
        Me.chkbxEditDriver.Values.Text = "Edit"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(332, 99)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(84, 20)
        Me.KryptonLabel3.TabIndex = 0
        Me.KryptonLabel3.Values.Text = "Veh. Reg. No:"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(3, 44)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(109, 20)
        Me.KryptonLabel2.TabIndex = 0
        Me.KryptonLabel2.Values.Text = "Driver License No:"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(28, 119)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(75, 20)
        Me.KryptonLabel9.TabIndex = 0
        Me.KryptonLabel9.Values.Text = "Destination:"
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(54, 87)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(47, 20)
        Me.KryptonLabel8.TabIndex = 0
        Me.KryptonLabel8.Values.Text = "Origin:"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(14, 12)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(82, 20)
        Me.KryptonLabel1.TabIndex = 0
        Me.KryptonLabel1.Values.Text = "Driver Name:"
        '
        'CboCarNumber
        '
        Me.CboCarNumber.DisplayMember = "Cash"
        Me.CboCarNumber.FormattingEnabled = True
        Me.CboCarNumber.Location = New System.Drawing.Point(335, 119)
        Me.CboCarNumber.Name = "CboCarNumber"
        Me.CboCarNumber.Size = New System.Drawing.Size(145, 21)
        Me.CboCarNumber.TabIndex = 2
        '
        'cboLicenseNo
        '
        Me.cboLicenseNo.DisplayMember = "Cash"
        Me.cboLicenseNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cboLicenseNo.FormattingEnabled = True
        Me.cboLicenseNo.Location = New System.Drawing.Point(118, 44)
        Me.cboLicenseNo.Name = "cboLicenseNo"
        Me.cboLicenseNo.Size = New System.Drawing.Size(174, 21)
        Me.cboLicenseNo.TabIndex = 1
        '
        'cboDriver
        '
        Me.cboDriver.DisplayMember = "Cash"
        Me.cboDriver.FormattingEnabled = True
        Me.cboDriver.Location = New System.Drawing.Point(99, 12)
        Me.cboDriver.Name = "cboDriver"
        Me.cboDriver.Size = New System.Drawing.Size(177, 21)
        Me.cboDriver.TabIndex = 0
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(537, 82)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(60, 20)
        Me.KryptonLabel7.TabIndex = 0
        Me.KryptonLabel7.Values.Text = "Remarks:"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(526, 44)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(70, 20)
        Me.KryptonLabel6.TabIndex = 0
        Me.KryptonLabel6.Values.Text = "Loaded By:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(515, 7)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(82, 20)
        Me.KryptonLabel5.TabIndex = 0
        Me.KryptonLabel5.Values.Text = "Waybill Date:"
        '
        'cboEmployees
        '
        Me.cboEmployees.DisplayMember = "Cash"
        Me.cboEmployees.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEmployees.FormattingEnabled = True
        Me.cboEmployees.Location = New System.Drawing.Point(597, 45)
        Me.cboEmployees.Name = "cboEmployees"
        Me.cboEmployees.Size = New System.Drawing.Size(216, 21)
        Me.cboEmployees.TabIndex = 6
        '
        'dtpDate
        '
        Me.dtpDate.Location = New System.Drawing.Point(597, 8)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(196, 20)
        Me.dtpDate.TabIndex = 5
        '
        'btnGenerateWaybill
        '
        Me.btnGenerateWaybill.Enabled = False
        Me.btnGenerateWaybill.Location = New System.Drawing.Point(495, 107)
        Me.btnGenerateWaybill.Name = "btnGenerateWaybill"
        Me.btnGenerateWaybill.Size = New System.Drawing.Size(96, 66)
        Me.btnGenerateWaybill.TabIndex = 7
        Me.btnGenerateWaybill.Text = "&Generate Waybill"
        Me.btnGenerateWaybill.UseVisualStyleBackColor = True
        '
        'lvResults
        '
        Me.lvResults.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(0, 285)
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(833, 177)
        Me.lvResults.TabIndex = 1
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Waybill No."
        Me.ColumnHeader1.Width = 109
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Bill of Lading"
        Me.ColumnHeader2.Width = 96
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Consignee"
        Me.ColumnHeader3.Width = 179
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Waybill Date"
        Me.ColumnHeader4.Width = 84
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Diver"
        Me.ColumnHeader5.Width = 146
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Veh. Reg. No"
        Me.ColumnHeader7.Width = 93
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Entered By"
        Me.ColumnHeader8.Width = 118
        '
        'lnkLoadMonthWaybill
        '
        Me.lnkLoadMonthWaybill.AutoSize = True
        Me.lnkLoadMonthWaybill.Location = New System.Drawing.Point(6, 257)
        Me.lnkLoadMonthWaybill.Name = "lnkLoadMonthWaybill"
        Me.lnkLoadMonthWaybill.Size = New System.Drawing.Size(124, 13)
        Me.lnkLoadMonthWaybill.TabIndex = 14
        Me.lnkLoadMonthWaybill.TabStop = True
        Me.lnkLoadMonthWaybill.Text = "Load This Month Waybill"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(150, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "(Enter House BL/AWB)"
        '
        'UIWaybill
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(833, 467)
        Me.Controls.Add(Me.lnkLoadMonthWaybill)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UIWaybill"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Way bill"
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlConsignee.ResumeLayout(False)
        Me.pnlConsignee.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents cboEmployees As Stimulsoft.Controls.StiComboBox
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboDriver As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents CboCarNumber As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboLicenseNo As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnGenerateWaybill As System.Windows.Forms.Button
    Friend WithEvents txtRemarks As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents chkEdit As System.Windows.Forms.CheckBox
    Friend WithEvents btnPrint2 As System.Windows.Forms.Button
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboConsignee As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents txtBillofLading As System.Windows.Forms.TextBox
    Friend WithEvents btnPrintLX300 As System.Windows.Forms.Button
    Friend WithEvents btnPrintLX300Old As System.Windows.Forms.Button
    Friend WithEvents chkbxEditLicense As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents chkbxEditDriver As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents cboPortOfDischarge As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboPortOfLoading As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblConsigneeName As System.Windows.Forms.Label
    Friend WithEvents pnlConsignee As System.Windows.Forms.Panel
    Friend WithEvents lnkPackages As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkLoadWaybill As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkLoadMonthWaybill As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As Label
End Class
