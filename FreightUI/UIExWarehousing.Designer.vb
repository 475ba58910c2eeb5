<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIExWarehousing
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txtBOL = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cboHseBL = New Stimulsoft.Controls.StiComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lvExports = New System.Windows.Forms.ListView()
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblQtyLeft = New System.Windows.Forms.Label()
        Me.lblTotalExported = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cboDestination = New Stimulsoft.Controls.StiComboBox()
        Me.txtQuantity = New MaskedTextBox.MaskedTextBox()
        Me.dtpDeclarationDate = New System.Windows.Forms.DateTimePicker()
        Me.txtDeclarationNumber = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lvWarehousePkgs = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn9 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn8 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn6 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn7 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.lnkPackages = New System.Windows.Forms.LinkLabel()
        Me.lnkItems = New System.Windows.Forms.LinkLabel()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.pnlCommands = New System.Windows.Forms.Panel()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.lblOutgoingQty = New System.Windows.Forms.Label()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.btnAddDrivers = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.tmrSearcher = New System.Windows.Forms.Timer(Me.components)
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.page_reload = New System.Windows.Forms.Timer(Me.components)
        Me.lnkNewBL = New System.Windows.Forms.LinkLabel()
        Me.lnkReport = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.chkbxClientPackages = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lnkRefreshPackages = New System.Windows.Forms.LinkLabel()
        Me.lblNewPkgs = New System.Windows.Forms.Label()
        Me.dgvDeclarationItems = New System.Windows.Forms.DataGridView()
        Me.chkbxMasterDocument = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.dtpCPCDeclarationDate = New UIProjectTask.CalendarColumn()
        Me.cboCPC = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.txtCPCReferenceNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtCPCDeclarationNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtCPCQuantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtGrossWeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtCPCNetWt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtSuppUnit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtFOB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtFreight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtInsurance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtCIF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtVAT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtDuty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtPackageID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DeclarationItemid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtExchangeRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.lvClearingBilling = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn60 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn10 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn62 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn11 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn12 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn13 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn14 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.dgvPackagesLeft = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtPackageRemarks = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.lvWarehousePkgs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCommands.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvDeclarationItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvClearingBilling, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPackagesLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtBOL
        '
        Me.txtBOL.Location = New System.Drawing.Point(673, 49)
        Me.txtBOL.Name = "txtBOL"
        Me.txtBOL.Size = New System.Drawing.Size(153, 20)
        Me.txtBOL.TabIndex = 2
        Me.txtBOL.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(7, 9)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(60, 13)
        Me.Label15.TabIndex = 107
        Me.Label15.Text = "Consignee:"
        '
        'cboHseBL
        '
        Me.cboHseBL.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHseBL.FormattingEnabled = True
        Me.cboHseBL.Location = New System.Drawing.Point(73, 6)
        Me.cboHseBL.Name = "cboHseBL"
        Me.cboHseBL.Size = New System.Drawing.Size(398, 21)
        Me.cboHseBL.Sorted = True
        Me.cboHseBL.TabIndex = 104
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(479, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(188, 13)
        Me.Label1.TabIndex = 108
        Me.Label1.Text = "Bill of Lading / Declaration No.:"
        Me.Label1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(4, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 13)
        Me.Label2.TabIndex = 108
        Me.Label2.Text = "Quantity to Remove:"
        '
        'lvExports
        '
        Me.lvExports.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6, Me.ColumnHeader5, Me.ColumnHeader4})
        Me.lvExports.FullRowSelect = True
        Me.lvExports.GridLines = True
        Me.lvExports.HideSelection = False
        Me.lvExports.Location = New System.Drawing.Point(6, 15)
        Me.lvExports.Name = "lvExports"
        Me.lvExports.Size = New System.Drawing.Size(424, 82)
        Me.lvExports.TabIndex = 109
        Me.lvExports.UseCompatibleStateImageBehavior = False
        Me.lvExports.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Quantity"
        Me.ColumnHeader6.Width = 133
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Reference No"
        Me.ColumnHeader5.Width = 138
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Last Removal Date"
        Me.ColumnHeader4.Width = 127
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.lblQtyLeft)
        Me.GroupBox1.Controls.Add(Me.lblTotalExported)
        Me.GroupBox1.Controls.Add(Me.lvExports)
        Me.GroupBox1.Location = New System.Drawing.Point(562, 631)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(442, 52)
        Me.GroupBox1.TabIndex = 110
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Packages removed"
        Me.GroupBox1.Visible = False
        '
        'lblQtyLeft
        '
        Me.lblQtyLeft.AutoSize = True
        Me.lblQtyLeft.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblQtyLeft.ForeColor = System.Drawing.Color.Red
        Me.lblQtyLeft.Location = New System.Drawing.Point(224, 100)
        Me.lblQtyLeft.Name = "lblQtyLeft"
        Me.lblQtyLeft.Size = New System.Drawing.Size(16, 16)
        Me.lblQtyLeft.TabIndex = 110
        Me.lblQtyLeft.Text = "0"
        '
        'lblTotalExported
        '
        Me.lblTotalExported.AutoSize = True
        Me.lblTotalExported.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalExported.ForeColor = System.Drawing.Color.Red
        Me.lblTotalExported.Location = New System.Drawing.Point(11, 100)
        Me.lblTotalExported.Name = "lblTotalExported"
        Me.lblTotalExported.Size = New System.Drawing.Size(16, 16)
        Me.lblTotalExported.TabIndex = 110
        Me.lblTotalExported.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(278, 46)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(76, 13)
        Me.Label10.TabIndex = 113
        Me.Label10.Text = "Destination:"
        '
        'cboDestination
        '
        Me.cboDestination.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboDestination.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboDestination.DisplayMember = "id"
        Me.cboDestination.FormattingEnabled = True
        Me.cboDestination.Location = New System.Drawing.Point(359, 43)
        Me.cboDestination.Name = "cboDestination"
        Me.cboDestination.Size = New System.Drawing.Size(163, 21)
        Me.cboDestination.TabIndex = 112
        Me.cboDestination.ValueMember = "id"
        '
        'txtQuantity
        '
        Me.txtQuantity.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuantity.ForeColor = System.Drawing.Color.Red
        Me.txtQuantity.Location = New System.Drawing.Point(114, 7)
        Me.txtQuantity.Masked = MaskedTextBox.Mask.DigitsOnly
        Me.txtQuantity.Name = "txtQuantity"
        Me.txtQuantity.Size = New System.Drawing.Size(107, 26)
        Me.txtQuantity.TabIndex = 111
        Me.txtQuantity.Text = "0"
        '
        'dtpDeclarationDate
        '
        Me.dtpDeclarationDate.CustomFormat = "dd - MMMM - yyyy"
        Me.dtpDeclarationDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDeclarationDate.Location = New System.Drawing.Point(114, 46)
        Me.dtpDeclarationDate.Name = "dtpDeclarationDate"
        Me.dtpDeclarationDate.Size = New System.Drawing.Size(143, 20)
        Me.dtpDeclarationDate.TabIndex = 110
        '
        'txtDeclarationNumber
        '
        Me.txtDeclarationNumber.Location = New System.Drawing.Point(361, 7)
        Me.txtDeclarationNumber.MaxLength = 20
        Me.txtDeclarationNumber.Name = "txtDeclarationNumber"
        Me.txtDeclarationNumber.Size = New System.Drawing.Size(161, 20)
        Me.txtDeclarationNumber.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(75, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 13)
        Me.Label5.TabIndex = 108
        Me.Label5.Text = "Date:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(254, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 13)
        Me.Label4.TabIndex = 108
        Me.Label4.Text = "Ex W/H Reference:"
        '
        'lvWarehousePkgs
        '
        Me.lvWarehousePkgs.AllColumns.Add(Me.OlvColumn9)
        Me.lvWarehousePkgs.AllColumns.Add(Me.OlvColumn1)
        Me.lvWarehousePkgs.AllColumns.Add(Me.OlvColumn2)
        Me.lvWarehousePkgs.AllColumns.Add(Me.OlvColumn3)
        Me.lvWarehousePkgs.AllColumns.Add(Me.OlvColumn4)
        Me.lvWarehousePkgs.AllColumns.Add(Me.OlvColumn5)
        Me.lvWarehousePkgs.AllColumns.Add(Me.OlvColumn8)
        Me.lvWarehousePkgs.AllColumns.Add(Me.OlvColumn6)
        Me.lvWarehousePkgs.AllColumns.Add(Me.OlvColumn7)
        Me.lvWarehousePkgs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvWarehousePkgs.CellEditUseWholeCell = False
        Me.lvWarehousePkgs.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn9, Me.OlvColumn1, Me.OlvColumn2, Me.OlvColumn3, Me.OlvColumn4, Me.OlvColumn5, Me.OlvColumn8, Me.OlvColumn6, Me.OlvColumn7})
        Me.lvWarehousePkgs.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvWarehousePkgs.FullRowSelect = True
        Me.lvWarehousePkgs.GridLines = True
        Me.lvWarehousePkgs.HideSelection = False
        Me.lvWarehousePkgs.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvWarehousePkgs.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvWarehousePkgs.Location = New System.Drawing.Point(9, 184)
        Me.lvWarehousePkgs.Name = "lvWarehousePkgs"
        Me.lvWarehousePkgs.ShowGroups = False
        Me.lvWarehousePkgs.Size = New System.Drawing.Size(1000, 144)
        Me.lvWarehousePkgs.TabIndex = 112
        Me.lvWarehousePkgs.UseCompatibleStateImageBehavior = False
        Me.lvWarehousePkgs.View = System.Windows.Forms.View.Details
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "client.name"
        Me.OlvColumn9.Text = "Consignee"
        Me.OlvColumn9.Width = 2
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "norrarix.billoflading"
        Me.OlvColumn1.Text = "Billoflading"
        Me.OlvColumn1.Width = 126
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "norrarix.oceanmaster.DeclarationNumber"
        Me.OlvColumn2.Text = "Declaration #"
        Me.OlvColumn2.Width = 137
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "description"
        Me.OlvColumn3.Text = "Description"
        Me.OlvColumn3.Width = 202
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "packagetype"
        Me.OlvColumn4.Text = "Package Type"
        Me.OlvColumn4.Width = 129
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "NoOfPkgs"
        Me.OlvColumn5.AspectToStringFormat = "{0:#,##0}"
        Me.OlvColumn5.Text = "No Of Pkgs"
        Me.OlvColumn5.Width = 76
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "NoOfPackagesLeft"
        Me.OlvColumn8.Text = "Packages Left"
        Me.OlvColumn8.Width = 102
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "DateReceived"
        Me.OlvColumn6.AspectToStringFormat = "{0:dd.MM.yyyy}"
        Me.OlvColumn6.Text = "DateReceived"
        Me.OlvColumn6.Width = 93
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "MyWarehouse.name"
        Me.OlvColumn7.Text = "Warehouse"
        Me.OlvColumn7.Width = 123
        '
        'lnkPackages
        '
        Me.lnkPackages.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkPackages.AutoSize = True
        Me.lnkPackages.BackColor = System.Drawing.Color.Transparent
        Me.lnkPackages.Location = New System.Drawing.Point(326, 45)
        Me.lnkPackages.Name = "lnkPackages"
        Me.lnkPackages.Size = New System.Drawing.Size(55, 13)
        Me.lnkPackages.TabIndex = 113
        Me.lnkPackages.TabStop = True
        Me.lnkPackages.Text = "Packages"
        '
        'lnkItems
        '
        Me.lnkItems.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkItems.AutoSize = True
        Me.lnkItems.Location = New System.Drawing.Point(852, 658)
        Me.lnkItems.Name = "lnkItems"
        Me.lnkItems.Size = New System.Drawing.Size(32, 13)
        Me.lnkItems.TabIndex = 112
        Me.lnkItems.TabStop = True
        Me.lnkItems.Text = "Items"
        Me.lnkItems.Visible = False
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(832, 48)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(32, 25)
        Me.btnOK.TabIndex = 113
        Me.btnOK.Text = "O&K"
        Me.btnOK.UseVisualStyleBackColor = True
        Me.btnOK.Visible = False
        '
        'pnlCommands
        '
        Me.pnlCommands.Controls.Add(Me.btnDelete)
        Me.pnlCommands.Controls.Add(Me.btnExit)
        Me.pnlCommands.Controls.Add(Me.lnkPackages)
        Me.pnlCommands.Controls.Add(Me.btnAdd)
        Me.pnlCommands.Location = New System.Drawing.Point(616, 484)
        Me.pnlCommands.Name = "pnlCommands"
        Me.pnlCommands.Size = New System.Drawing.Size(393, 66)
        Me.pnlCommands.TabIndex = 114
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(239, 8)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(66, 26)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(325, 3)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(63, 26)
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 11.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(7, 6)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(214, 40)
        Me.btnAdd.TabIndex = 3
        Me.btnAdd.Text = "&Update Quantities"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.cboDestination)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.txtQuantity)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.dtpDeclarationDate)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.txtDeclarationNumber)
        Me.pnlMain.Controls.Add(Me.lblOutgoingQty)
        Me.pnlMain.Controls.Add(Me.lblSaveResults)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(12, 623)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(529, 55)
        Me.pnlMain.TabIndex = 115
        Me.pnlMain.Visible = False
        '
        'lblOutgoingQty
        '
        Me.lblOutgoingQty.AutoSize = True
        Me.lblOutgoingQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutgoingQty.ForeColor = System.Drawing.Color.Red
        Me.lblOutgoingQty.Location = New System.Drawing.Point(254, 84)
        Me.lblOutgoingQty.Name = "lblOutgoingQty"
        Me.lblOutgoingQty.Size = New System.Drawing.Size(16, 16)
        Me.lblOutgoingQty.TabIndex = 119
        Me.lblOutgoingQty.Text = "0"
        '
        'lblSaveResults
        '
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(278, 14)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(90, 28)
        Me.lblSaveResults.TabIndex = 117
        '
        'btnAddDrivers
        '
        Me.btnAddDrivers.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddDrivers.Enabled = False
        Me.btnAddDrivers.Location = New System.Drawing.Point(570, 646)
        Me.btnAddDrivers.Name = "btnAddDrivers"
        Me.btnAddDrivers.Size = New System.Drawing.Size(126, 25)
        Me.btnAddDrivers.TabIndex = 118
        Me.btnAddDrivers.Values.Text = "Add / View Drivers"
        Me.btnAddDrivers.Visible = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'tmrSearcher
        '
        Me.tmrSearcher.Interval = 120000
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'page_reload
        '
        Me.page_reload.Interval = 120000
        '
        'lnkNewBL
        '
        Me.lnkNewBL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkNewBL.AutoSize = True
        Me.lnkNewBL.Location = New System.Drawing.Point(6, 658)
        Me.lnkNewBL.Name = "lnkNewBL"
        Me.lnkNewBL.Size = New System.Drawing.Size(151, 13)
        Me.lnkNewBL.TabIndex = 119
        Me.lnkNewBL.TabStop = True
        Me.lnkNewBL.Text = " New WH Declaration Number"
        Me.lnkNewBL.Visible = False
        '
        'lnkReport
        '
        Me.lnkReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkReport.Location = New System.Drawing.Point(922, 658)
        Me.lnkReport.Name = "lnkReport"
        Me.lnkReport.Size = New System.Drawing.Size(47, 20)
        Me.lnkReport.TabIndex = 120
        Me.lnkReport.Values.Text = "Report"
        Me.lnkReport.Visible = False
        '
        'chkbxClientPackages
        '
        Me.chkbxClientPackages.AutoSize = True
        Me.chkbxClientPackages.Location = New System.Drawing.Point(887, 51)
        Me.chkbxClientPackages.Name = "chkbxClientPackages"
        Me.chkbxClientPackages.Size = New System.Drawing.Size(117, 17)
        Me.chkbxClientPackages.TabIndex = 125
        Me.chkbxClientPackages.Text = "All Client Packages"
        Me.chkbxClientPackages.UseVisualStyleBackColor = True
        Me.chkbxClientPackages.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label9.Location = New System.Drawing.Point(540, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(105, 13)
        Me.Label9.TabIndex = 126
        Me.Label9.Text = "NEW PACKAGES"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkGreen
        Me.Panel1.Location = New System.Drawing.Point(509, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(25, 19)
        Me.Panel1.TabIndex = 127
        '
        'lnkRefreshPackages
        '
        Me.lnkRefreshPackages.AutoSize = True
        Me.lnkRefreshPackages.LinkColor = System.Drawing.SystemColors.Highlight
        Me.lnkRefreshPackages.Location = New System.Drawing.Point(900, 9)
        Me.lnkRefreshPackages.Name = "lnkRefreshPackages"
        Me.lnkRefreshPackages.Size = New System.Drawing.Size(97, 13)
        Me.lnkRefreshPackages.TabIndex = 128
        Me.lnkRefreshPackages.TabStop = True
        Me.lnkRefreshPackages.Text = "All Warehouse BLs"
        '
        'lblNewPkgs
        '
        Me.lblNewPkgs.AutoSize = True
        Me.lblNewPkgs.Location = New System.Drawing.Point(655, 9)
        Me.lblNewPkgs.Name = "lblNewPkgs"
        Me.lblNewPkgs.Size = New System.Drawing.Size(10, 13)
        Me.lblNewPkgs.TabIndex = 129
        Me.lblNewPkgs.Text = "."
        '
        'dgvDeclarationItems
        '
        Me.dgvDeclarationItems.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvDeclarationItems.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dgvDeclarationItems.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDeclarationItems.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.chkbxMasterDocument, Me.dtpCPCDeclarationDate, Me.cboCPC, Me.txtCPCReferenceNo, Me.txtCPCDeclarationNo, Me.txtCPCQuantity, Me.txtGrossWeight, Me.txtCPCNetWt, Me.txtSuppUnit, Me.txtFOB, Me.txtFreight, Me.txtInsurance, Me.txtCIF, Me.txtVAT, Me.txtDuty, Me.txtPackageID, Me.DeclarationItemid, Me.txtExchangeRate})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvDeclarationItems.DefaultCellStyle = DataGridViewCellStyle8
        Me.dgvDeclarationItems.Location = New System.Drawing.Point(9, 334)
        Me.dgvDeclarationItems.Name = "dgvDeclarationItems"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvDeclarationItems.RowHeadersDefaultCellStyle = DataGridViewCellStyle9
        Me.dgvDeclarationItems.Size = New System.Drawing.Size(1000, 144)
        Me.dgvDeclarationItems.TabIndex = 131
        '
        'chkbxMasterDocument
        '
        Me.chkbxMasterDocument.HeaderText = "Master"
        Me.chkbxMasterDocument.Name = "chkbxMasterDocument"
        '
        'dtpCPCDeclarationDate
        '
        Me.dtpCPCDeclarationDate.HeaderText = "Declaration Date"
        Me.dtpCPCDeclarationDate.Name = "dtpCPCDeclarationDate"
        Me.dtpCPCDeclarationDate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'cboCPC
        '
        Me.cboCPC.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.Nothing
        Me.cboCPC.HeaderText = "CPC"
        Me.cboCPC.Name = "cboCPC"
        '
        'txtCPCReferenceNo
        '
        Me.txtCPCReferenceNo.HeaderText = "Reference No"
        Me.txtCPCReferenceNo.Name = "txtCPCReferenceNo"
        '
        'txtCPCDeclarationNo
        '
        Me.txtCPCDeclarationNo.HeaderText = "DeclarationNo"
        Me.txtCPCDeclarationNo.Name = "txtCPCDeclarationNo"
        '
        'txtCPCQuantity
        '
        Me.txtCPCQuantity.HeaderText = "Quantity"
        Me.txtCPCQuantity.Name = "txtCPCQuantity"
        Me.txtCPCQuantity.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'txtGrossWeight
        '
        Me.txtGrossWeight.HeaderText = "Gross Weight"
        Me.txtGrossWeight.Name = "txtGrossWeight"
        Me.txtGrossWeight.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.txtGrossWeight.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'txtCPCNetWt
        '
        Me.txtCPCNetWt.HeaderText = "Net Wt"
        Me.txtCPCNetWt.Name = "txtCPCNetWt"
        '
        'txtSuppUnit
        '
        Me.txtSuppUnit.HeaderText = "Supp Unit"
        Me.txtSuppUnit.Name = "txtSuppUnit"
        '
        'txtFOB
        '
        Me.txtFOB.HeaderText = "FOB"
        Me.txtFOB.Name = "txtFOB"
        '
        'txtFreight
        '
        Me.txtFreight.HeaderText = "Freight"
        Me.txtFreight.Name = "txtFreight"
        '
        'txtInsurance
        '
        Me.txtInsurance.HeaderText = "Insurance"
        Me.txtInsurance.Name = "txtInsurance"
        '
        'txtCIF
        '
        Me.txtCIF.HeaderText = "CIF"
        Me.txtCIF.Name = "txtCIF"
        '
        'txtVAT
        '
        Me.txtVAT.HeaderText = "VAT"
        Me.txtVAT.Name = "txtVAT"
        '
        'txtDuty
        '
        Me.txtDuty.HeaderText = "Duty"
        Me.txtDuty.Name = "txtDuty"
        '
        'txtPackageID
        '
        Me.txtPackageID.HeaderText = "PackageID"
        Me.txtPackageID.Name = "txtPackageID"
        Me.txtPackageID.ReadOnly = True
        Me.txtPackageID.Visible = False
        '
        'DeclarationItemid
        '
        Me.DeclarationItemid.HeaderText = "DeclarationItemid"
        Me.DeclarationItemid.Name = "DeclarationItemid"
        Me.DeclarationItemid.Visible = False
        '
        'txtExchangeRate
        '
        Me.txtExchangeRate.HeaderText = "Ex. Rate"
        Me.txtExchangeRate.Name = "txtExchangeRate"
        '
        'lvClearingBilling
        '
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn60)
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn10)
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn62)
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn11)
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn12)
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn13)
        Me.lvClearingBilling.AllColumns.Add(Me.OlvColumn14)
        Me.lvClearingBilling.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvClearingBilling.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvClearingBilling.CellEditUseWholeCell = False
        Me.lvClearingBilling.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn60, Me.OlvColumn10, Me.OlvColumn62, Me.OlvColumn11, Me.OlvColumn12, Me.OlvColumn13, Me.OlvColumn14})
        Me.lvClearingBilling.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvClearingBilling.FullRowSelect = True
        Me.lvClearingBilling.GridLines = True
        Me.lvClearingBilling.HideSelection = False
        Me.lvClearingBilling.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvClearingBilling.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvClearingBilling.Location = New System.Drawing.Point(9, 32)
        Me.lvClearingBilling.Name = "lvClearingBilling"
        Me.lvClearingBilling.ShowGroups = False
        Me.lvClearingBilling.Size = New System.Drawing.Size(1000, 146)
        Me.lvClearingBilling.TabIndex = 135
        Me.lvClearingBilling.UseCompatibleStateImageBehavior = False
        Me.lvClearingBilling.View = System.Windows.Forms.View.Details
        '
        'OlvColumn60
        '
        Me.OlvColumn60.AspectName = "norrarix.oceanmaster.billoflading"
        Me.OlvColumn60.Text = "B/L No."
        Me.OlvColumn60.Width = 138
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "norrarix.oceanmaster.JobType"
        Me.OlvColumn10.AspectToStringFormat = ""
        Me.OlvColumn10.IsEditable = False
        Me.OlvColumn10.Text = "JOB TYPE"
        Me.OlvColumn10.Width = 120
        '
        'OlvColumn62
        '
        Me.OlvColumn62.AspectName = "client.name"
        Me.OlvColumn62.IsEditable = False
        Me.OlvColumn62.Text = "CONSIGNEE"
        Me.OlvColumn62.Width = 250
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "norrarix.oceanmaster.T20FT"
        Me.OlvColumn11.IsEditable = False
        Me.OlvColumn11.Text = "20FT"
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "norrarix.oceanmaster.F40FT"
        Me.OlvColumn12.IsEditable = False
        Me.OlvColumn12.Text = "40FT"
        '
        'OlvColumn13
        '
        Me.OlvColumn13.AspectName = "norrarix.oceanmaster.TUEs"
        Me.OlvColumn13.IsEditable = False
        Me.OlvColumn13.Text = "TUEs"
        '
        'OlvColumn14
        '
        Me.OlvColumn14.AspectName = "norrarix.oceanmaster.ExWH"
        Me.OlvColumn14.IsEditable = False
        Me.OlvColumn14.Text = "EX W/H"
        '
        'dgvPackagesLeft
        '
        Me.dgvPackagesLeft.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvPackagesLeft.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle10
        Me.dgvPackagesLeft.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPackagesLeft.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn14})
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgvPackagesLeft.DefaultCellStyle = DataGridViewCellStyle11
        Me.dgvPackagesLeft.Location = New System.Drawing.Point(9, 550)
        Me.dgvPackagesLeft.Name = "dgvPackagesLeft"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvPackagesLeft.RowHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.dgvPackagesLeft.Size = New System.Drawing.Size(1000, 65)
        Me.dgvPackagesLeft.TabIndex = 136
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "Quantity"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "Gross Weight"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "Net Wt"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "Supp Unit"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "FOB"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "Freight"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "Insurance"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "CIF"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "PackageID"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.ReadOnly = True
        Me.DataGridViewTextBoxColumn14.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label3.Location = New System.Drawing.Point(7, 529)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(210, 17)
        Me.Label3.TabIndex = 137
        Me.Label3.Text = "QUANTITY IN WAREHOUSE"
        '
        'txtPackageRemarks
        '
        Me.txtPackageRemarks.Location = New System.Drawing.Point(282, 484)
        Me.txtPackageRemarks.MaxLength = 400
        Me.txtPackageRemarks.Multiline = True
        Me.txtPackageRemarks.Name = "txtPackageRemarks"
        Me.txtPackageRemarks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPackageRemarks.Size = New System.Drawing.Size(328, 62)
        Me.txtPackageRemarks.TabIndex = 138
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(216, 484)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 13)
        Me.Label6.TabIndex = 139
        Me.Label6.Text = "REMARKS:"
        '
        'UIExWarehousing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1018, 683)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtPackageRemarks)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.dgvPackagesLeft)
        Me.Controls.Add(Me.lvClearingBilling)
        Me.Controls.Add(Me.dgvDeclarationItems)
        Me.Controls.Add(Me.lblNewPkgs)
        Me.Controls.Add(Me.lnkRefreshPackages)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lvWarehousePkgs)
        Me.Controls.Add(Me.chkbxClientPackages)
        Me.Controls.Add(Me.btnAddDrivers)
        Me.Controls.Add(Me.lnkItems)
        Me.Controls.Add(Me.lnkReport)
        Me.Controls.Add(Me.lnkNewBL)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.pnlCommands)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.cboHseBL)
        Me.Controls.Add(Me.txtBOL)
        Me.Name = "UIExWarehousing"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Warehousing control"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.lvWarehousePkgs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCommands.ResumeLayout(False)
        Me.pnlCommands.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDeclarationItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvClearingBilling, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPackagesLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtBOL As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cboHseBL As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lvExports As System.Windows.Forms.ListView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dtpDeclarationDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtDeclarationNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtQuantity As MaskedTextBox.MaskedTextBox
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cboDestination As Stimulsoft.Controls.StiComboBox
    Friend WithEvents pnlCommands As System.Windows.Forms.Panel
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents tmrSearcher As System.Windows.Forms.Timer
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents page_reload As System.Windows.Forms.Timer
    Friend WithEvents lblTotalExported As System.Windows.Forms.Label
    Friend WithEvents lblQtyLeft As System.Windows.Forms.Label
    Friend WithEvents btnAddDrivers As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lnkNewBL As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkReport As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents lnkItems As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkPackages As System.Windows.Forms.LinkLabel
    Friend WithEvents chkbxClientPackages As System.Windows.Forms.CheckBox
    Friend WithEvents lblOutgoingQty As System.Windows.Forms.Label
    Friend WithEvents lvWarehousePkgs As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn6 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn8 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn9 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lnkRefreshPackages As System.Windows.Forms.LinkLabel
    Friend WithEvents lblNewPkgs As System.Windows.Forms.Label
    Friend WithEvents dgvDeclarationItems As System.Windows.Forms.DataGridView
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents lvClearingBilling As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn60 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn10 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn62 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn11 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn12 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn13 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn14 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dgvPackagesLeft As System.Windows.Forms.DataGridView
    Friend WithEvents txtNHIL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents chkbxMasterDocument As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend dtpCPCDeclarationDate As UIProjectTask.CalendarColumn
    Friend WithEvents cboCPC As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents txtCPCReferenceNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtCPCDeclarationNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtCPCQuantity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtGrossWeight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtCPCNetWt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtSuppUnit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtFOB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtFreight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtInsurance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtCIF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtVAT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtDuty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtPackageID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DeclarationItemid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtExchangeRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtPackageRemarks As System.Windows.Forms.TextBox
End Class
