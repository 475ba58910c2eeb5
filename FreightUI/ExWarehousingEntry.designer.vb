<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExWarehousingEntry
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
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.btnAddConsignee = New System.Windows.Forms.Button()
        Me.cboConsignee = New Stimulsoft.Controls.StiComboBox()
        Me.txtContainerNo = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtBillLading = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.btnSave = New Stimulsoft.Controls.StiButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cboPortOfDischarge = New Stimulsoft.Controls.StiComboBox()
        Me.chkboxImport = New System.Windows.Forms.CheckBox()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.Worker = New System.Windows.Forms.Timer(Me.components)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.chkbxEstimate = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.btnForwarder = New System.Windows.Forms.Button()
        Me.cboLoadingForwarder = New Stimulsoft.Controls.StiComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnShippineline = New System.Windows.Forms.Button()
        Me.cboShippingLine = New Stimulsoft.Controls.StiComboBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.cboPackageType = New Stimulsoft.Controls.StiComboBox()
        Me.nudNoOfPkgs = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cboContainerType = New Stimulsoft.Controls.StiComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.nudUnits = New System.Windows.Forms.NumericUpDown()
        Me.cboVessel = New Stimulsoft.Controls.StiComboBox()
        Me.btnVessel = New System.Windows.Forms.Button()
        Me.txtDeclarationNumber = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblWR = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.nudCars = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.nud40FT = New System.Windows.Forms.NumericUpDown()
        Me.nud20FT = New System.Windows.Forms.NumericUpDown()
        Me.lblContainerNo = New System.Windows.Forms.Label()
        Me.lblLine = New System.Windows.Forms.Label()
        Me.lblVessel = New System.Windows.Forms.Label()
        Me.lblBillNo = New System.Windows.Forms.Label()
        Me.lblNoOfContainers = New System.Windows.Forms.Label()
        Me.txtContainerMix = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txtWeight = New MaskedTextBox.MaskedTextBox()
        Me.lvNewBL = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn127 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn128 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn129 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.cmuDeleteBL = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.rbExWarehousing = New System.Windows.Forms.RadioButton()
        Me.rbReExport = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnCamcel = New Stimulsoft.Controls.StiButton()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.nudNoOfPkgs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudCars, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud40FT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nud20FT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvNewBL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmuDeleteBL.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(95, 332)
        Me.txtDescription.MaxLength = 500
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescription.Size = New System.Drawing.Size(171, 79)
        Me.txtDescription.TabIndex = 14
        '
        'btnAddConsignee
        '
        Me.btnAddConsignee.Location = New System.Drawing.Point(514, 287)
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
        Me.cboConsignee.FormattingEnabled = True
        Me.cboConsignee.Location = New System.Drawing.Point(95, 289)
        Me.cboConsignee.Name = "cboConsignee"
        Me.cboConsignee.Size = New System.Drawing.Size(403, 21)
        Me.cboConsignee.Sorted = True
        Me.cboConsignee.TabIndex = 13
        '
        'txtContainerNo
        '
        Me.txtContainerNo.Location = New System.Drawing.Point(146, 129)
        Me.txtContainerNo.MaxLength = 30
        Me.txtContainerNo.Name = "txtContainerNo"
        Me.txtContainerNo.Size = New System.Drawing.Size(136, 20)
        Me.txtContainerNo.TabIndex = 6
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(29, 289)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 13)
        Me.Label22.TabIndex = 95
        Me.Label22.Text = "Consignee:"
        '
        'txtBillLading
        '
        Me.txtBillLading.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBillLading.Location = New System.Drawing.Point(143, 49)
        Me.txtBillLading.MaxLength = 50
        Me.txtBillLading.Name = "txtBillLading"
        Me.txtBillLading.Size = New System.Drawing.Size(194, 20)
        Me.txtBillLading.TabIndex = 1
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(26, 335)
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
        Me.btnSave.Location = New System.Drawing.Point(95, 425)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(133, 43)
        Me.btnSave.TabIndex = 18
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(48, 158)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(92, 13)
        Me.Label15.TabIndex = 103
        Me.Label15.Text = "Port of Discharge:"
        '
        'cboPortOfDischarge
        '
        Me.cboPortOfDischarge.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPortOfDischarge.FormattingEnabled = True
        Me.cboPortOfDischarge.Location = New System.Drawing.Point(146, 155)
        Me.cboPortOfDischarge.Name = "cboPortOfDischarge"
        Me.cboPortOfDischarge.Size = New System.Drawing.Size(136, 21)
        Me.cboPortOfDischarge.Sorted = True
        Me.cboPortOfDischarge.TabIndex = 9
        '
        'chkboxImport
        '
        Me.chkboxImport.AutoSize = True
        Me.chkboxImport.BackColor = System.Drawing.Color.Transparent
        Me.chkboxImport.Checked = True
        Me.chkboxImport.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkboxImport.Enabled = False
        Me.chkboxImport.Location = New System.Drawing.Point(12, 12)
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
        Me.KryptonPanel1.Controls.Add(Me.rbReExport)
        Me.KryptonPanel1.Controls.Add(Me.rbExWarehousing)
        Me.KryptonPanel1.Controls.Add(Me.btnSearch)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Controls.Add(Me.dtpFrom)
        Me.KryptonPanel1.Controls.Add(Me.dtpTo)
        Me.KryptonPanel1.Controls.Add(Me.chkboxImport)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(985, 43)
        Me.KryptonPanel1.TabIndex = 0
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(909, 14)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 27)
        Me.btnSearch.TabIndex = 111
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(742, 20)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(27, 20)
        Me.KryptonLabel2.TabIndex = 109
        Me.KryptonLabel2.Values.Text = "To:"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(562, 19)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(41, 20)
        Me.KryptonLabel1.TabIndex = 110
        Me.KryptonLabel1.Values.Text = "From:"
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(606, 19)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(136, 20)
        Me.dtpFrom.TabIndex = 107
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(775, 20)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(128, 20)
        Me.dtpTo.TabIndex = 108
        '
        'chkbxEstimate
        '
        Me.chkbxEstimate.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.AlternateControl
        Me.chkbxEstimate.Location = New System.Drawing.Point(5, 409)
        Me.chkbxEstimate.Name = "chkbxEstimate"
        Me.chkbxEstimate.Size = New System.Drawing.Size(70, 20)
        Me.chkbxEstimate.TabIndex = 111
        Me.chkbxEstimate.Text = "Estimate"
        Me.chkbxEstimate.Values.Text = "Estimate"
        '
        'btnForwarder
        '
        Me.btnForwarder.Location = New System.Drawing.Point(441, 23)
        Me.btnForwarder.Name = "btnForwarder"
        Me.btnForwarder.Size = New System.Drawing.Size(26, 21)
        Me.btnForwarder.TabIndex = 112
        Me.btnForwarder.Text = "+"
        Me.btnForwarder.UseVisualStyleBackColor = True
        '
        'cboLoadingForwarder
        '
        Me.cboLoadingForwarder.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboLoadingForwarder.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboLoadingForwarder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLoadingForwarder.FormattingEnabled = True
        Me.cboLoadingForwarder.Location = New System.Drawing.Point(146, 23)
        Me.cboLoadingForwarder.Name = "cboLoadingForwarder"
        Me.cboLoadingForwarder.Size = New System.Drawing.Size(281, 21)
        Me.cboLoadingForwarder.Sorted = True
        Me.cboLoadingForwarder.TabIndex = 2
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(134, 13)
        Me.Label7.TabIndex = 110
        Me.Label7.Text = "Origin Forwarder / Shipper:"
        '
        'btnShippineline
        '
        Me.btnShippineline.Location = New System.Drawing.Point(441, 54)
        Me.btnShippineline.Name = "btnShippineline"
        Me.btnShippineline.Size = New System.Drawing.Size(25, 23)
        Me.btnShippineline.TabIndex = 115
        Me.btnShippineline.Text = "+"
        Me.btnShippineline.UseVisualStyleBackColor = True
        '
        'cboShippingLine
        '
        Me.cboShippingLine.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboShippingLine.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboShippingLine.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShippingLine.FormattingEnabled = True
        Me.cboShippingLine.Location = New System.Drawing.Point(146, 56)
        Me.cboShippingLine.Name = "cboShippingLine"
        Me.cboShippingLine.Size = New System.Drawing.Size(281, 21)
        Me.cboShippingLine.Sorted = True
        Me.cboShippingLine.TabIndex = 3
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(274, 332)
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
        Me.cboPackageType.Location = New System.Drawing.Point(358, 332)
        Me.cboPackageType.Name = "cboPackageType"
        Me.cboPackageType.Size = New System.Drawing.Size(176, 21)
        Me.cboPackageType.Sorted = True
        Me.cboPackageType.TabIndex = 15
        '
        'nudNoOfPkgs
        '
        Me.nudNoOfPkgs.Location = New System.Drawing.Point(358, 365)
        Me.nudNoOfPkgs.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.nudNoOfPkgs.Name = "nudNoOfPkgs"
        Me.nudNoOfPkgs.Size = New System.Drawing.Size(105, 20)
        Me.nudNoOfPkgs.TabIndex = 16
        Me.nudNoOfPkgs.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(286, 365)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(68, 13)
        Me.Label25.TabIndex = 119
        Me.Label25.Text = "No. Of Pkgs:"
        '
        'cboContainerType
        '
        Me.cboContainerType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboContainerType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboContainerType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboContainerType.FormattingEnabled = True
        Me.cboContainerType.Location = New System.Drawing.Point(328, 129)
        Me.cboContainerType.Name = "cboContainerType"
        Me.cboContainerType.Size = New System.Drawing.Size(149, 21)
        Me.cboContainerType.Sorted = True
        Me.cboContainerType.TabIndex = 7
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(288, 132)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(34, 13)
        Me.Label29.TabIndex = 121
        Me.Label29.Text = "Type:"
        '
        'nudUnits
        '
        Me.nudUnits.Location = New System.Drawing.Point(338, 456)
        Me.nudUnits.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.nudUnits.Name = "nudUnits"
        Me.nudUnits.Size = New System.Drawing.Size(57, 20)
        Me.nudUnits.TabIndex = 8
        Me.nudUnits.Visible = False
        '
        'cboVessel
        '
        Me.cboVessel.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboVessel.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboVessel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVessel.FormattingEnabled = True
        Me.cboVessel.Location = New System.Drawing.Point(146, 92)
        Me.cboVessel.Name = "cboVessel"
        Me.cboVessel.Size = New System.Drawing.Size(195, 21)
        Me.cboVessel.Sorted = True
        Me.cboVessel.TabIndex = 4
        '
        'btnVessel
        '
        Me.btnVessel.Location = New System.Drawing.Point(366, 92)
        Me.btnVessel.Name = "btnVessel"
        Me.btnVessel.Size = New System.Drawing.Size(25, 23)
        Me.btnVessel.TabIndex = 5
        Me.btnVessel.Text = "+"
        Me.btnVessel.UseVisualStyleBackColor = True
        '
        'txtDeclarationNumber
        '
        Me.txtDeclarationNumber.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeclarationNumber.Location = New System.Drawing.Point(142, 89)
        Me.txtDeclarationNumber.MaxLength = 50
        Me.txtDeclarationNumber.Name = "txtDeclarationNumber"
        Me.txtDeclarationNumber.Size = New System.Drawing.Size(195, 20)
        Me.txtDeclarationNumber.TabIndex = 16
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(52, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 13)
        Me.Label1.TabIndex = 127
        Me.Label1.Text = "Declaration No.:"
        '
        'lblWR
        '
        Me.lblWR.AutoSize = True
        Me.lblWR.Location = New System.Drawing.Point(675, 391)
        Me.lblWR.Name = "lblWR"
        Me.lblWR.Size = New System.Drawing.Size(10, 13)
        Me.lblWR.TabIndex = 128
        Me.lblWR.Text = "."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(293, 162)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 13)
        Me.Label5.TabIndex = 130
        Me.Label5.Text = "Cars:"
        Me.Label5.Visible = False
        '
        'nudCars
        '
        Me.nudCars.Location = New System.Drawing.Point(328, 160)
        Me.nudCars.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudCars.Name = "nudCars"
        Me.nudCars.Size = New System.Drawing.Size(45, 20)
        Me.nudCars.TabIndex = 10
        Me.nudCars.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(458, 425)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(32, 13)
        Me.Label26.TabIndex = 133
        Me.Label26.Text = "40FT"
        Me.Label26.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(388, 163)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 13)
        Me.Label2.TabIndex = 134
        Me.Label2.Text = "20FT"
        Me.Label2.Visible = False
        '
        'nud40FT
        '
        Me.nud40FT.Location = New System.Drawing.Point(493, 423)
        Me.nud40FT.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.nud40FT.Name = "nud40FT"
        Me.nud40FT.Size = New System.Drawing.Size(67, 20)
        Me.nud40FT.TabIndex = 12
        Me.nud40FT.Visible = False
        '
        'nud20FT
        '
        Me.nud20FT.Location = New System.Drawing.Point(424, 160)
        Me.nud20FT.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.nud20FT.Name = "nud20FT"
        Me.nud20FT.Size = New System.Drawing.Size(67, 20)
        Me.nud20FT.TabIndex = 11
        Me.nud20FT.Visible = False
        '
        'lblContainerNo
        '
        Me.lblContainerNo.AutoSize = True
        Me.lblContainerNo.BackColor = System.Drawing.Color.White
        Me.lblContainerNo.Location = New System.Drawing.Point(45, 129)
        Me.lblContainerNo.Name = "lblContainerNo"
        Me.lblContainerNo.Size = New System.Drawing.Size(95, 13)
        Me.lblContainerNo.TabIndex = 138
        Me.lblContainerNo.Text = "Container Number:"
        '
        'lblLine
        '
        Me.lblLine.AutoSize = True
        Me.lblLine.BackColor = System.Drawing.Color.White
        Me.lblLine.Location = New System.Drawing.Point(45, 59)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(93, 13)
        Me.lblLine.TabIndex = 136
        Me.lblLine.Text = "Truck Companies:"
        '
        'lblVessel
        '
        Me.lblVessel.AutoSize = True
        Me.lblVessel.BackColor = System.Drawing.Color.White
        Me.lblVessel.Location = New System.Drawing.Point(99, 92)
        Me.lblVessel.Name = "lblVessel"
        Me.lblVessel.Size = New System.Drawing.Size(38, 13)
        Me.lblVessel.TabIndex = 137
        Me.lblVessel.Text = "Truck:"
        '
        'lblBillNo
        '
        Me.lblBillNo.AutoSize = True
        Me.lblBillNo.BackColor = System.Drawing.Color.White
        Me.lblBillNo.Location = New System.Drawing.Point(29, 49)
        Me.lblBillNo.Name = "lblBillNo"
        Me.lblBillNo.Size = New System.Drawing.Size(105, 13)
        Me.lblBillNo.TabIndex = 135
        Me.lblBillNo.Text = "BL / Declaration No:"
        '
        'lblNoOfContainers
        '
        Me.lblNoOfContainers.AutoSize = True
        Me.lblNoOfContainers.BackColor = System.Drawing.Color.White
        Me.lblNoOfContainers.Location = New System.Drawing.Point(335, 440)
        Me.lblNoOfContainers.Name = "lblNoOfContainers"
        Me.lblNoOfContainers.Size = New System.Drawing.Size(66, 13)
        Me.lblNoOfContainers.TabIndex = 139
        Me.lblNoOfContainers.Text = "No. of Units:"
        Me.lblNoOfContainers.Visible = False
        '
        'txtContainerMix
        '
        Me.txtContainerMix.Location = New System.Drawing.Point(411, 457)
        Me.txtContainerMix.MaxLength = 100
        Me.txtContainerMix.Name = "txtContainerMix"
        Me.txtContainerMix.Size = New System.Drawing.Size(149, 20)
        Me.txtContainerMix.TabIndex = 140
        Me.txtContainerMix.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(408, 439)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(101, 13)
        Me.Label12.TabIndex = 141
        Me.Label12.Text = "Total Container Mix:"
        Me.Label12.Visible = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(490, 400)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(19, 13)
        Me.Label37.TabIndex = 144
        Me.Label37.Text = "kg"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(285, 398)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(69, 13)
        Me.Label38.TabIndex = 143
        Me.Label38.Text = "Pkg. Weight:"
        '
        'txtWeight
        '
        Me.txtWeight.Location = New System.Drawing.Point(358, 397)
        Me.txtWeight.Masked = CType(5, MaskedTextBox.Mask)
        Me.txtWeight.MaxLength = 10
        Me.txtWeight.Name = "txtWeight"
        Me.txtWeight.Size = New System.Drawing.Size(124, 20)
        Me.txtWeight.TabIndex = 142
        '
        'lvNewBL
        '
        Me.lvNewBL.AllColumns.Add(Me.OlvColumn127)
        Me.lvNewBL.AllColumns.Add(Me.OlvColumn128)
        Me.lvNewBL.AllColumns.Add(Me.OlvColumn129)
        Me.lvNewBL.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvNewBL.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvNewBL.CellEditUseWholeCell = False
        Me.lvNewBL.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn127, Me.OlvColumn128, Me.OlvColumn129})
        Me.lvNewBL.ContextMenuStrip = Me.cmuDeleteBL
        Me.lvNewBL.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvNewBL.FullRowSelect = True
        Me.lvNewBL.GridLines = True
        Me.lvNewBL.HideSelection = False
        Me.lvNewBL.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvNewBL.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvNewBL.Location = New System.Drawing.Point(569, 49)
        Me.lvNewBL.Name = "lvNewBL"
        Me.lvNewBL.ShowGroups = False
        Me.lvNewBL.Size = New System.Drawing.Size(413, 428)
        Me.lvNewBL.TabIndex = 145
        Me.lvNewBL.UseCompatibleStateImageBehavior = False
        Me.lvNewBL.View = System.Windows.Forms.View.Details
        '
        'OlvColumn127
        '
        Me.OlvColumn127.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn127.Text = "Bill of Lading"
        Me.OlvColumn127.Width = 138
        '
        'OlvColumn128
        '
        Me.OlvColumn128.AspectName = "norrarix.container_status"
        Me.OlvColumn128.Text = "Job"
        Me.OlvColumn128.Width = 77
        '
        'OlvColumn129
        '
        Me.OlvColumn129.AspectName = "client.name"
        Me.OlvColumn129.IsEditable = False
        Me.OlvColumn129.Text = "Client"
        Me.OlvColumn129.Width = 218
        '
        'cmuDeleteBL
        '
        Me.cmuDeleteBL.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.cmuDeleteBL.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteToolStripMenuItem})
        Me.cmuDeleteBL.Name = "cmuDeleteBL"
        Me.cmuDeleteBL.Size = New System.Drawing.Size(108, 26)
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.DeleteToolStripMenuItem.Text = "De&lete"
        '
        'rbExWarehousing
        '
        Me.rbExWarehousing.AutoSize = True
        Me.rbExWarehousing.BackColor = System.Drawing.Color.Transparent
        Me.rbExWarehousing.Checked = True
        Me.rbExWarehousing.Location = New System.Drawing.Point(138, 12)
        Me.rbExWarehousing.Name = "rbExWarehousing"
        Me.rbExWarehousing.Size = New System.Drawing.Size(103, 17)
        Me.rbExWarehousing.TabIndex = 112
        Me.rbExWarehousing.TabStop = True
        Me.rbExWarehousing.Text = "Ex-Warehousing"
        Me.rbExWarehousing.UseVisualStyleBackColor = False
        '
        'rbReExport
        '
        Me.rbReExport.AutoSize = True
        Me.rbReExport.BackColor = System.Drawing.Color.Transparent
        Me.rbReExport.Location = New System.Drawing.Point(287, 11)
        Me.rbReExport.Name = "rbReExport"
        Me.rbReExport.Size = New System.Drawing.Size(72, 17)
        Me.rbReExport.TabIndex = 113
        Me.rbReExport.Text = "Re-Export"
        Me.rbReExport.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.cboLoadingForwarder)
        Me.Panel1.Controls.Add(Me.txtContainerNo)
        Me.Panel1.Controls.Add(Me.cboPortOfDischarge)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.btnForwarder)
        Me.Panel1.Controls.Add(Me.cboShippingLine)
        Me.Panel1.Controls.Add(Me.btnShippineline)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.cboContainerType)
        Me.Panel1.Controls.Add(Me.lblContainerNo)
        Me.Panel1.Controls.Add(Me.btnVessel)
        Me.Panel1.Controls.Add(Me.lblLine)
        Me.Panel1.Controls.Add(Me.cboVessel)
        Me.Panel1.Controls.Add(Me.lblVessel)
        Me.Panel1.Controls.Add(Me.nudCars)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.nud20FT)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(0, 137)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(416, 124)
        Me.Panel1.TabIndex = 146
        Me.Panel1.Visible = False
        '
        'btnCamcel
        '
        Me.btnCamcel.BackColor = System.Drawing.Color.Transparent
        Me.btnCamcel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCamcel.Image = Nothing
        Me.btnCamcel.ImageIndex = 0
        Me.btnCamcel.Location = New System.Drawing.Point(287, 427)
        Me.btnCamcel.Name = "btnCamcel"
        Me.btnCamcel.Size = New System.Drawing.Size(133, 43)
        Me.btnCamcel.TabIndex = 147
        Me.btnCamcel.Text = "&Cancel / New"
        Me.btnCamcel.UseVisualStyleBackColor = True
        '
        'ExWarehousingEntry
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(985, 482)
        Me.Controls.Add(Me.btnCamcel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.chkbxEstimate)
        Me.Controls.Add(Me.lvNewBL)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.txtWeight)
        Me.Controls.Add(Me.txtContainerMix)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lblNoOfContainers)
        Me.Controls.Add(Me.lblBillNo)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.nud40FT)
        Me.Controls.Add(Me.lblWR)
        Me.Controls.Add(Me.txtDeclarationNumber)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.nudUnits)
        Me.Controls.Add(Me.nudNoOfPkgs)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.cboPackageType)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.lblResults)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.txtBillLading)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.btnAddConsignee)
        Me.Controls.Add(Me.cboConsignee)
        Me.Controls.Add(Me.Label22)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "ExWarehousingEntry"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ex Warehousing Entry"
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.nudNoOfPkgs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudCars, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud40FT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nud20FT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvNewBL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmuDeleteBL.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents btnAddConsignee As System.Windows.Forms.Button
    Friend WithEvents cboConsignee As Stimulsoft.Controls.StiComboBox
    Friend WithEvents txtContainerNo As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtBillLading As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents btnSave As Stimulsoft.Controls.StiButton
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cboPortOfDischarge As Stimulsoft.Controls.StiComboBox
    Friend WithEvents chkboxImport As System.Windows.Forms.CheckBox
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents Worker As System.Windows.Forms.Timer
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnForwarder As System.Windows.Forms.Button
    Friend WithEvents cboLoadingForwarder As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnShippineline As System.Windows.Forms.Button
    Friend WithEvents cboShippingLine As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents cboPackageType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents nudNoOfPkgs As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents cboContainerType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents nudUnits As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboVessel As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnVessel As System.Windows.Forms.Button
    Friend WithEvents txtDeclarationNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblWR As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents nudCars As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents nud40FT As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud20FT As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblContainerNo As System.Windows.Forms.Label
    Friend WithEvents lblLine As System.Windows.Forms.Label
    Friend WithEvents lblVessel As System.Windows.Forms.Label
    Friend WithEvents lblBillNo As System.Windows.Forms.Label
    Friend WithEvents lblNoOfContainers As System.Windows.Forms.Label
    Friend WithEvents txtContainerMix As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents chkbxEstimate As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txtWeight As MaskedTextBox.MaskedTextBox
    Friend WithEvents lvNewBL As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn127 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn128 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn129 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents cmuDeleteBL As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents rbReExport As System.Windows.Forms.RadioButton
    Friend WithEvents rbExWarehousing As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnCamcel As Stimulsoft.Controls.StiButton

End Class
