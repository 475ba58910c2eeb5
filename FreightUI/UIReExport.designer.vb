<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIReExport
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
        Me.btnAddDrivers = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.tmrSearcher = New System.Windows.Forms.Timer(Me.components)
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.lblResults = New System.Windows.Forms.Label()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.page_reload = New System.Windows.Forms.Timer(Me.components)
        Me.lnkNewBL = New System.Windows.Forms.LinkLabel()
        Me.lnkReport = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lvItems = New System.Windows.Forms.ListView()
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboAuthorisedBy = New Stimulsoft.Controls.StiComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboItemDestination = New Stimulsoft.Controls.StiComboBox()
        Me.txtItemQty = New MaskedTextBox.MaskedTextBox()
        Me.dtpDateItemTaken = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnRecordItemTaken = New System.Windows.Forms.Button()
        Me.btnItemsCollected = New System.Windows.Forms.Button()
        Me.chkbxClientPackages = New System.Windows.Forms.CheckBox()
        Me.lblOutgoingQty = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lnkRefreshPackages = New System.Windows.Forms.LinkLabel()
        Me.lblNewPkgs = New System.Windows.Forms.Label()
        Me.lvBillOfLading = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn10 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn11 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn12 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn13 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn14 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn15 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn16 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn17 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn18 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.dgvDeclarationItems = New System.Windows.Forms.DataGridView()
        Me.chkbxMasterDocument = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.dtpCPCDeclarationDate = New UIProjectTask.CalendarColumn()
        Me.cboCPC = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.txtCPCReferenceNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtCPCDeclarationNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtCPCQuantity = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtGrossWeight = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtPackageID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1.SuspendLayout()
        CType(Me.lvWarehousePkgs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCommands.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.lvBillOfLading, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvDeclarationItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.GroupBox1.Location = New System.Drawing.Point(558, 422)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(442, 123)
        Me.GroupBox1.TabIndex = 110
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Packages removed"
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
        Me.txtQuantity.Masked = MaskedTextBox.Mask.Number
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
        Me.lvWarehousePkgs.Location = New System.Drawing.Point(10, 133)
        Me.lvWarehousePkgs.Name = "lvWarehousePkgs"
        Me.lvWarehousePkgs.Size = New System.Drawing.Size(1000, 126)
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
        Me.lnkPackages.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkPackages.AutoSize = True
        Me.lnkPackages.Location = New System.Drawing.Point(561, 580)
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
        Me.lnkItems.Location = New System.Drawing.Point(631, 580)
        Me.lnkItems.Name = "lnkItems"
        Me.lnkItems.Size = New System.Drawing.Size(32, 13)
        Me.lnkItems.TabIndex = 112
        Me.lnkItems.TabStop = True
        Me.lnkItems.Text = "Items"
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
        Me.pnlCommands.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlCommands.Controls.Add(Me.btnDelete)
        Me.pnlCommands.Controls.Add(Me.btnExit)
        Me.pnlCommands.Controls.Add(Me.btnAdd)
        Me.pnlCommands.Location = New System.Drawing.Point(10, 546)
        Me.pnlCommands.Name = "pnlCommands"
        Me.pnlCommands.Size = New System.Drawing.Size(301, 32)
        Me.pnlCommands.TabIndex = 114
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(109, 6)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(66, 26)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(201, 6)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(63, 26)
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(7, 6)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(78, 24)
        Me.btnAdd.TabIndex = 3
        Me.btnAdd.Text = "&Add"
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
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(10, 422)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(529, 123)
        Me.pnlMain.TabIndex = 115
        '
        'btnAddDrivers
        '
        Me.btnAddDrivers.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddDrivers.Enabled = False
        Me.btnAddDrivers.Location = New System.Drawing.Point(423, 578)
        Me.btnAddDrivers.Name = "btnAddDrivers"
        Me.btnAddDrivers.Size = New System.Drawing.Size(126, 25)
        Me.btnAddDrivers.TabIndex = 118
        Me.btnAddDrivers.Values.Text = "Add / View Drivers"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'tmrSearcher
        '
        Me.tmrSearcher.Interval = 120000
        '
        'lblSaveResults
        '
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(317, 509)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(90, 28)
        Me.lblSaveResults.TabIndex = 117
        '
        'lblResults
        '
        Me.lblResults.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblResults.BackColor = System.Drawing.Color.Transparent
        Me.lblResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResults.ForeColor = System.Drawing.Color.Red
        Me.lblResults.Location = New System.Drawing.Point(283, 580)
        Me.lblResults.Name = "lblResults"
        Me.lblResults.Size = New System.Drawing.Size(134, 24)
        Me.lblResults.TabIndex = 116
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
        Me.lnkNewBL.Location = New System.Drawing.Point(6, 581)
        Me.lnkNewBL.Name = "lnkNewBL"
        Me.lnkNewBL.Size = New System.Drawing.Size(151, 13)
        Me.lnkNewBL.TabIndex = 119
        Me.lnkNewBL.TabStop = True
        Me.lnkNewBL.Text = " New WH Declaration Number"
        '
        'lnkReport
        '
        Me.lnkReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lnkReport.Location = New System.Drawing.Point(962, 696)
        Me.lnkReport.Name = "lnkReport"
        Me.lnkReport.Size = New System.Drawing.Size(47, 20)
        Me.lnkReport.TabIndex = 120
        Me.lnkReport.Values.Text = "Report"
        '
        'lvItems
        '
        Me.lvItems.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lvItems.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13})
        Me.lvItems.FullRowSelect = True
        Me.lvItems.GridLines = True
        Me.lvItems.HideSelection = False
        Me.lvItems.Location = New System.Drawing.Point(2, 609)
        Me.lvItems.Name = "lvItems"
        Me.lvItems.Size = New System.Drawing.Size(661, 106)
        Me.lvItems.TabIndex = 121
        Me.lvItems.UseCompatibleStateImageBehavior = False
        Me.lvItems.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Composition"
        Me.ColumnHeader8.Width = 103
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Description"
        Me.ColumnHeader10.Width = 346
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Qty"
        Me.ColumnHeader11.Width = 69
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Qty Taken"
        Me.ColumnHeader12.Width = 64
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "Qty Left"
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.cboAuthorisedBy)
        Me.GroupBox4.Controls.Add(Me.Label3)
        Me.GroupBox4.Controls.Add(Me.cboItemDestination)
        Me.GroupBox4.Controls.Add(Me.txtItemQty)
        Me.GroupBox4.Controls.Add(Me.dtpDateItemTaken)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Location = New System.Drawing.Point(672, 585)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(337, 96)
        Me.GroupBox4.TabIndex = 122
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Item Movement"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(129, 68)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(92, 13)
        Me.Label8.TabIndex = 121
        Me.Label8.Text = "Authorized By:"
        '
        'cboAuthorisedBy
        '
        Me.cboAuthorisedBy.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboAuthorisedBy.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboAuthorisedBy.DisplayMember = "id"
        Me.cboAuthorisedBy.FormattingEnabled = True
        Me.cboAuthorisedBy.Location = New System.Drawing.Point(225, 68)
        Me.cboAuthorisedBy.Name = "cboAuthorisedBy"
        Me.cboAuthorisedBy.Size = New System.Drawing.Size(106, 21)
        Me.cboAuthorisedBy.TabIndex = 120
        Me.cboAuthorisedBy.ValueMember = "id"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 13)
        Me.Label3.TabIndex = 119
        Me.Label3.Text = "Destination:"
        Me.Label3.Visible = False
        '
        'cboItemDestination
        '
        Me.cboItemDestination.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboItemDestination.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboItemDestination.DisplayMember = "id"
        Me.cboItemDestination.FormattingEnabled = True
        Me.cboItemDestination.Location = New System.Drawing.Point(9, 68)
        Me.cboItemDestination.Name = "cboItemDestination"
        Me.cboItemDestination.Size = New System.Drawing.Size(106, 21)
        Me.cboItemDestination.TabIndex = 118
        Me.cboItemDestination.ValueMember = "id"
        Me.cboItemDestination.Visible = False
        '
        'txtItemQty
        '
        Me.txtItemQty.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtItemQty.ForeColor = System.Drawing.Color.Red
        Me.txtItemQty.Location = New System.Drawing.Point(72, 19)
        Me.txtItemQty.Masked = MaskedTextBox.Mask.Number
        Me.txtItemQty.Name = "txtItemQty"
        Me.txtItemQty.Size = New System.Drawing.Size(53, 21)
        Me.txtItemQty.TabIndex = 117
        Me.txtItemQty.Text = "1"
        '
        'dtpDateItemTaken
        '
        Me.dtpDateItemTaken.CustomFormat = "dd-MMM-yyyy"
        Me.dtpDateItemTaken.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateItemTaken.Location = New System.Drawing.Point(209, 11)
        Me.dtpDateItemTaken.Name = "dtpDateItemTaken"
        Me.dtpDateItemTaken.Size = New System.Drawing.Size(110, 20)
        Me.dtpDateItemTaken.TabIndex = 116
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(135, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 13)
        Me.Label6.TabIndex = 114
        Me.Label6.Text = "Date Taken:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 17)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(60, 13)
        Me.Label7.TabIndex = 115
        Me.Label7.Text = "Qty Taken:"
        '
        'btnRecordItemTaken
        '
        Me.btnRecordItemTaken.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRecordItemTaken.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRecordItemTaken.Location = New System.Drawing.Point(838, 696)
        Me.btnRecordItemTaken.Name = "btnRecordItemTaken"
        Me.btnRecordItemTaken.Size = New System.Drawing.Size(78, 24)
        Me.btnRecordItemTaken.TabIndex = 123
        Me.btnRecordItemTaken.Text = "&Record"
        Me.btnRecordItemTaken.UseVisualStyleBackColor = True
        '
        'btnItemsCollected
        '
        Me.btnItemsCollected.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnItemsCollected.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnItemsCollected.Location = New System.Drawing.Point(683, 686)
        Me.btnItemsCollected.Name = "btnItemsCollected"
        Me.btnItemsCollected.Size = New System.Drawing.Size(140, 34)
        Me.btnItemsCollected.TabIndex = 124
        Me.btnItemsCollected.Text = "Items &Collected"
        Me.btnItemsCollected.UseVisualStyleBackColor = True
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
        'lblOutgoingQty
        '
        Me.lblOutgoingQty.AutoSize = True
        Me.lblOutgoingQty.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutgoingQty.ForeColor = System.Drawing.Color.Red
        Me.lblOutgoingQty.Location = New System.Drawing.Point(518, 509)
        Me.lblOutgoingQty.Name = "lblOutgoingQty"
        Me.lblOutgoingQty.Size = New System.Drawing.Size(16, 16)
        Me.lblOutgoingQty.TabIndex = 119
        Me.lblOutgoingQty.Text = "0"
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
        Me.lnkRefreshPackages.Location = New System.Drawing.Point(900, 9)
        Me.lnkRefreshPackages.Name = "lnkRefreshPackages"
        Me.lnkRefreshPackages.Size = New System.Drawing.Size(106, 13)
        Me.lnkRefreshPackages.TabIndex = 128
        Me.lnkRefreshPackages.TabStop = True
        Me.lnkRefreshPackages.Text = "Reload All Packages"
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
        'lvBillOfLading
        '
        Me.lvBillOfLading.AllColumns.Add(Me.OlvColumn10)
        Me.lvBillOfLading.AllColumns.Add(Me.OlvColumn11)
        Me.lvBillOfLading.AllColumns.Add(Me.OlvColumn12)
        Me.lvBillOfLading.AllColumns.Add(Me.OlvColumn13)
        Me.lvBillOfLading.AllColumns.Add(Me.OlvColumn14)
        Me.lvBillOfLading.AllColumns.Add(Me.OlvColumn15)
        Me.lvBillOfLading.AllColumns.Add(Me.OlvColumn16)
        Me.lvBillOfLading.AllColumns.Add(Me.OlvColumn17)
        Me.lvBillOfLading.AllColumns.Add(Me.OlvColumn18)
        Me.lvBillOfLading.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvBillOfLading.CellEditUseWholeCell = False
        Me.lvBillOfLading.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn10, Me.OlvColumn11, Me.OlvColumn12, Me.OlvColumn13, Me.OlvColumn14, Me.OlvColumn15, Me.OlvColumn16, Me.OlvColumn17, Me.OlvColumn18})
        Me.lvBillOfLading.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvBillOfLading.FullRowSelect = True
        Me.lvBillOfLading.GridLines = True
        Me.lvBillOfLading.HideSelection = False
        Me.lvBillOfLading.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvBillOfLading.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvBillOfLading.Location = New System.Drawing.Point(9, 50)
        Me.lvBillOfLading.Name = "lvBillOfLading"
        Me.lvBillOfLading.Size = New System.Drawing.Size(1000, 77)
        Me.lvBillOfLading.TabIndex = 130
        Me.lvBillOfLading.UseCompatibleStateImageBehavior = False
        Me.lvBillOfLading.View = System.Windows.Forms.View.Details
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "client.name"
        Me.OlvColumn10.Text = "Consignee"
        Me.OlvColumn10.Width = 2
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "norrarix.billoflading"
        Me.OlvColumn11.Text = "Billoflading"
        Me.OlvColumn11.Width = 126
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "norrarix.oceanmaster.DeclarationNumber"
        Me.OlvColumn12.Text = "Declaration #"
        Me.OlvColumn12.Width = 137
        '
        'OlvColumn13
        '
        Me.OlvColumn13.AspectName = "description"
        Me.OlvColumn13.Text = "Description"
        Me.OlvColumn13.Width = 202
        '
        'OlvColumn14
        '
        Me.OlvColumn14.AspectName = "packagetype"
        Me.OlvColumn14.Text = "Package Type"
        Me.OlvColumn14.Width = 129
        '
        'OlvColumn15
        '
        Me.OlvColumn15.AspectName = "NoOfPkgs"
        Me.OlvColumn15.AspectToStringFormat = "{0:#,##0}"
        Me.OlvColumn15.Text = "No Of Pkgs"
        Me.OlvColumn15.Width = 76
        '
        'OlvColumn16
        '
        Me.OlvColumn16.AspectName = "NoOfPackagesLeft"
        Me.OlvColumn16.Text = "Packages Left"
        Me.OlvColumn16.Width = 102
        '
        'OlvColumn17
        '
        Me.OlvColumn17.AspectName = "DateReceived"
        Me.OlvColumn17.AspectToStringFormat = "{0:dd.MM.yyyy}"
        Me.OlvColumn17.Text = "DateReceived"
        Me.OlvColumn17.Width = 93
        '
        'OlvColumn18
        '
        Me.OlvColumn18.AspectName = "MyWarehouse.name"
        Me.OlvColumn18.Text = "Warehouse"
        Me.OlvColumn18.Width = 123
        '
        'dgvDeclarationItems
        '
        Me.dgvDeclarationItems.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvDeclarationItems.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDeclarationItems.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.chkbxMasterDocument, Me.dtpCPCDeclarationDate, Me.cboCPC, Me.txtCPCReferenceNo, Me.txtCPCDeclarationNo, Me.txtCPCQuantity, Me.txtGrossWeight, Me.txtPackageID})
        Me.dgvDeclarationItems.Location = New System.Drawing.Point(10, 274)
        Me.dgvDeclarationItems.Name = "dgvDeclarationItems"
        Me.dgvDeclarationItems.Size = New System.Drawing.Size(990, 134)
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
        'txtPackageID
        '
        Me.txtPackageID.HeaderText = "PackageID"
        Me.txtPackageID.Name = "txtPackageID"
        Me.txtPackageID.ReadOnly = True
        Me.txtPackageID.Visible = False
        '
        'UIReExport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1018, 728)
        Me.Controls.Add(Me.dgvDeclarationItems)
        Me.Controls.Add(Me.lvBillOfLading)
        Me.Controls.Add(Me.lblNewPkgs)
        Me.Controls.Add(Me.lnkRefreshPackages)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lvWarehousePkgs)
        Me.Controls.Add(Me.lblOutgoingQty)
        Me.Controls.Add(Me.chkbxClientPackages)
        Me.Controls.Add(Me.btnAddDrivers)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.lnkPackages)
        Me.Controls.Add(Me.lnkItems)
        Me.Controls.Add(Me.btnItemsCollected)
        Me.Controls.Add(Me.btnRecordItemTaken)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.lvItems)
        Me.Controls.Add(Me.lnkReport)
        Me.Controls.Add(Me.lnkNewBL)
        Me.Controls.Add(Me.lblResults)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.pnlCommands)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.cboHseBL)
        Me.Controls.Add(Me.txtBOL)
        Me.Name = "UIReExport"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Warehousing control"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.lvWarehousePkgs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCommands.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.lvBillOfLading, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvDeclarationItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents lblResults As System.Windows.Forms.Label
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents page_reload As System.Windows.Forms.Timer
    Friend WithEvents lblTotalExported As System.Windows.Forms.Label
    Friend WithEvents lblQtyLeft As System.Windows.Forms.Label
    Friend WithEvents btnAddDrivers As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lnkNewBL As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkReport As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents lvItems As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnRecordItemTaken As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboAuthorisedBy As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboItemDestination As Stimulsoft.Controls.StiComboBox
    Friend WithEvents txtItemQty As MaskedTextBox.MaskedTextBox
    Friend WithEvents dtpDateItemTaken As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnItemsCollected As System.Windows.Forms.Button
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
    Friend WithEvents lvBillOfLading As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn10 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn11 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn12 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn13 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn14 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn15 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn16 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn17 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn18 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents dgvDeclarationItems As System.Windows.Forms.DataGridView
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents chkbxMasterDocument As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend dtpCPCDeclarationDate As UIProjectTask.CalendarColumn
    Friend WithEvents cboCPC As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents txtCPCReferenceNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtCPCDeclarationNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtCPCQuantity As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtGrossWeight As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtPackageID As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
