<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIProductUnit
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
        Me.lblresults = New System.Windows.Forms.Label()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.trmsearcher = New System.Windows.Forms.Timer(Me.components)
        Me.lblsaveresults = New System.Windows.Forms.Label()
        Me.page_reload = New System.Windows.Forms.Timer(Me.components)
        Me.pnlmain = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtUnitQty = New MaskedTextBox.MaskedTextBox()
        Me.cboProductUnit = New Stimulsoft.Controls.StiComboBox()
        Me.cboProduct = New Stimulsoft.Controls.StiComboBox()
        Me.lbladdress = New System.Windows.Forms.Label()
        Me.lblchargeDescription = New System.Windows.Forms.Label()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.lblId = New System.Windows.Forms.Label()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lnkAddProduct = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pnlIssueItems = New System.Windows.Forms.Panel()
        Me.lnkDenerateRefNo = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLabel39 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboTransferProducts = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel40 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboStores = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpDateDispatched = New System.Windows.Forms.DateTimePicker()
        Me.txtRefNo = New System.Windows.Forms.TextBox()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtTransferQty = New MaskedTextBox.MaskedTextBox()
        Me.txtTransferProductUnit = New System.Windows.Forms.TextBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtQtyInUnit = New MaskedTextBox.MaskedTextBox()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnTransfer = New System.Windows.Forms.Button()
        Me.lblQtyAvailable = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlmain.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlIssueItems.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblresults
        '
        Me.lblresults.BackColor = System.Drawing.Color.Transparent
        Me.lblresults.Location = New System.Drawing.Point(74, 5)
        Me.lblresults.Name = "lblresults"
        Me.lblresults.Size = New System.Drawing.Size(184, 22)
        Me.lblresults.TabIndex = 89
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Product Unit"
        Me.ColumnHeader1.Width = 131
        '
        'lvResults
        '
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader1, Me.ColumnHeader3})
        Me.lvResults.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.Location = New System.Drawing.Point(13, 70)
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(368, 194)
        Me.lvResults.TabIndex = 1
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Product"
        Me.ColumnHeader2.Width = 158
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Unit Qty"
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(559, 237)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 27)
        Me.btnExit.TabIndex = 5
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(473, 237)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 27)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(387, 237)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 27)
        Me.btnAdd.TabIndex = 3
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'trmsearcher
        '
        Me.trmsearcher.Interval = 120000
        '
        'lblsaveresults
        '
        Me.lblsaveresults.BackColor = System.Drawing.Color.Transparent
        Me.lblsaveresults.Location = New System.Drawing.Point(359, 5)
        Me.lblsaveresults.Name = "lblsaveresults"
        Me.lblsaveresults.Size = New System.Drawing.Size(208, 26)
        Me.lblsaveresults.TabIndex = 88
        '
        'page_reload
        '
        Me.page_reload.Interval = 120000
        '
        'pnlmain
        '
        Me.pnlmain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlmain.Controls.Add(Me.lnkAddProduct)
        Me.pnlmain.Controls.Add(Me.Label1)
        Me.pnlmain.Controls.Add(Me.txtUnitQty)
        Me.pnlmain.Controls.Add(Me.cboProductUnit)
        Me.pnlmain.Controls.Add(Me.cboProduct)
        Me.pnlmain.Controls.Add(Me.lbladdress)
        Me.pnlmain.Controls.Add(Me.lblchargeDescription)
        Me.pnlmain.Enabled = False
        Me.pnlmain.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlmain.Location = New System.Drawing.Point(387, 72)
        Me.pnlmain.Name = "pnlmain"
        Me.pnlmain.Size = New System.Drawing.Size(367, 145)
        Me.pnlmain.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(32, 111)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Unit Qty:"
        '
        'txtUnitQty
        '
        Me.txtUnitQty.Location = New System.Drawing.Point(96, 111)
        Me.txtUnitQty.Masked = MaskedTextBox.Mask.Integer
        Me.txtUnitQty.Name = "txtUnitQty"
        Me.txtUnitQty.Size = New System.Drawing.Size(72, 21)
        Me.txtUnitQty.TabIndex = 5
        '
        'cboProductUnit
        '
        Me.cboProductUnit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductUnit.FormattingEnabled = True
        Me.cboProductUnit.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboProductUnit.Location = New System.Drawing.Point(96, 54)
        Me.cboProductUnit.Name = "cboProductUnit"
        Me.cboProductUnit.Size = New System.Drawing.Size(259, 22)
        Me.cboProductUnit.TabIndex = 2
        '
        'cboProduct
        '
        Me.cboProduct.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProduct.FormattingEnabled = True
        Me.cboProduct.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboProduct.Location = New System.Drawing.Point(96, 12)
        Me.cboProduct.Name = "cboProduct"
        Me.cboProduct.Size = New System.Drawing.Size(259, 22)
        Me.cboProduct.TabIndex = 0
        '
        'lbladdress
        '
        Me.lbladdress.AutoSize = True
        Me.lbladdress.Location = New System.Drawing.Point(35, 15)
        Me.lbladdress.Name = "lbladdress"
        Me.lbladdress.Size = New System.Drawing.Size(55, 13)
        Me.lbladdress.TabIndex = 1
        Me.lbladdress.Text = "Product:"
        '
        'lblchargeDescription
        '
        Me.lblchargeDescription.AutoSize = True
        Me.lblchargeDescription.Location = New System.Drawing.Point(9, 57)
        Me.lblchargeDescription.Name = "lblchargeDescription"
        Me.lblchargeDescription.Size = New System.Drawing.Size(81, 13)
        Me.lblchargeDescription.TabIndex = 0
        Me.lblchargeDescription.Text = "Product Unit:"
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.Location = New System.Drawing.Point(322, 189)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(13, 13)
        Me.lblId.TabIndex = 90
        Me.lblId.Text = "0"
        Me.lblId.Visible = False
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(13, 41)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(103, 23)
        Me.btnSearch.TabIndex = 91
        Me.btnSearch.Text = "&Load Products"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lblresults)
        Me.KryptonPanel1.Controls.Add(Me.lblsaveresults)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonPanel1.Size = New System.Drawing.Size(1089, 35)
        Me.KryptonPanel1.TabIndex = 92
        '
        'lnkAddProduct
        '
        Me.lnkAddProduct.AutoSize = True
        Me.lnkAddProduct.Location = New System.Drawing.Point(273, 111)
        Me.lnkAddProduct.Name = "lnkAddProduct"
        Me.lnkAddProduct.Size = New System.Drawing.Size(76, 13)
        Me.lnkAddProduct.TabIndex = 7
        Me.lnkAddProduct.TabStop = True
        Me.lnkAddProduct.Text = "Add Product"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pnlIssueItems)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 270)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1065, 143)
        Me.GroupBox1.TabIndex = 93
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        '
        'pnlIssueItems
        '
        Me.pnlIssueItems.BackColor = System.Drawing.Color.White
        Me.pnlIssueItems.Controls.Add(Me.lblQtyAvailable)
        Me.pnlIssueItems.Controls.Add(Me.btnTransfer)
        Me.pnlIssueItems.Controls.Add(Me.txtQtyInUnit)
        Me.pnlIssueItems.Controls.Add(Me.KryptonLabel3)
        Me.pnlIssueItems.Controls.Add(Me.KryptonLabel1)
        Me.pnlIssueItems.Controls.Add(Me.txtTransferProductUnit)
        Me.pnlIssueItems.Controls.Add(Me.txtTransferQty)
        Me.pnlIssueItems.Controls.Add(Me.lnkDenerateRefNo)
        Me.pnlIssueItems.Controls.Add(Me.KryptonLabel39)
        Me.pnlIssueItems.Controls.Add(Me.cboTransferProducts)
        Me.pnlIssueItems.Controls.Add(Me.KryptonLabel40)
        Me.pnlIssueItems.Controls.Add(Me.KryptonLabel2)
        Me.pnlIssueItems.Controls.Add(Me.cboStores)
        Me.pnlIssueItems.Controls.Add(Me.KryptonLabel7)
        Me.pnlIssueItems.Controls.Add(Me.KryptonLabel5)
        Me.pnlIssueItems.Controls.Add(Me.dtpDateDispatched)
        Me.pnlIssueItems.Controls.Add(Me.txtRefNo)
        Me.pnlIssueItems.Controls.Add(Me.KryptonLabel6)
        Me.pnlIssueItems.Location = New System.Drawing.Point(6, 19)
        Me.pnlIssueItems.Name = "pnlIssueItems"
        Me.pnlIssueItems.Size = New System.Drawing.Size(1053, 118)
        Me.pnlIssueItems.TabIndex = 125
        '
        'lnkDenerateRefNo
        '
        Me.lnkDenerateRefNo.Location = New System.Drawing.Point(842, 9)
        Me.lnkDenerateRefNo.Name = "lnkDenerateRefNo"
        Me.lnkDenerateRefNo.Size = New System.Drawing.Size(27, 20)
        Me.lnkDenerateRefNo.TabIndex = 226
        Me.lnkDenerateRefNo.Values.Text = "RN"
        '
        'KryptonLabel39
        '
        Me.KryptonLabel39.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel39.Location = New System.Drawing.Point(4, 89)
        Me.KryptonLabel39.Name = "KryptonLabel39"
        Me.KryptonLabel39.Size = New System.Drawing.Size(72, 20)
        Me.KryptonLabel39.TabIndex = 223
        Me.KryptonLabel39.Values.Text = "QTY AVAIL:"
        '
        'cboTransferProducts
        '
        Me.cboTransferProducts.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboTransferProducts.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboTransferProducts.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboTransferProducts.FormattingEnabled = True
        Me.cboTransferProducts.Location = New System.Drawing.Point(4, 57)
        Me.cboTransferProducts.Name = "cboTransferProducts"
        Me.cboTransferProducts.Size = New System.Drawing.Size(190, 21)
        Me.cboTransferProducts.Sorted = True
        Me.cboTransferProducts.TabIndex = 221
        '
        'KryptonLabel40
        '
        Me.KryptonLabel40.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel40.Location = New System.Drawing.Point(4, 35)
        Me.KryptonLabel40.Name = "KryptonLabel40"
        Me.KryptonLabel40.Size = New System.Drawing.Size(120, 20)
        Me.KryptonLabel40.TabIndex = 224
        Me.KryptonLabel40.Values.Text = "ITEM TO TRANSFER:"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel2.Location = New System.Drawing.Point(124, 89)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(97, 20)
        Me.KryptonLabel2.TabIndex = 105
        Me.KryptonLabel2.Values.Text = "TRANSFER QTY:"
        '
        'cboStores
        '
        Me.cboStores.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cboStores.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStores.FormattingEnabled = True
        Me.cboStores.Location = New System.Drawing.Point(367, 9)
        Me.cboStores.Name = "cboStores"
        Me.cboStores.Size = New System.Drawing.Size(207, 21)
        Me.cboStores.TabIndex = 102
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel7.Location = New System.Drawing.Point(263, 9)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(98, 20)
        Me.KryptonLabel7.TabIndex = 103
        Me.KryptonLabel7.Values.Text = "ISSUING STORE:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel5.Location = New System.Drawing.Point(0, 9)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(86, 20)
        Me.KryptonLabel5.TabIndex = 128
        Me.KryptonLabel5.Values.Text = "DATE ISSUED:"
        '
        'dtpDateDispatched
        '
        Me.dtpDateDispatched.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.dtpDateDispatched.CustomFormat = "dd . MM . yyyy"
        Me.dtpDateDispatched.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateDispatched.Location = New System.Drawing.Point(88, 9)
        Me.dtpDateDispatched.Name = "dtpDateDispatched"
        Me.dtpDateDispatched.Size = New System.Drawing.Size(133, 20)
        Me.dtpDateDispatched.TabIndex = 127
        '
        'txtRefNo
        '
        Me.txtRefNo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtRefNo.Location = New System.Drawing.Point(694, 9)
        Me.txtRefNo.Name = "txtRefNo"
        Me.txtRefNo.Size = New System.Drawing.Size(133, 20)
        Me.txtRefNo.TabIndex = 130
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel6.Location = New System.Drawing.Point(617, 9)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel6.TabIndex = 129
        Me.KryptonLabel6.Values.Text = "SIV/ REF No:"
        '
        'txtTransferQty
        '
        Me.txtTransferQty.Location = New System.Drawing.Point(227, 89)
        Me.txtTransferQty.Masked = MaskedTextBox.Mask.Integer
        Me.txtTransferQty.Name = "txtTransferQty"
        Me.txtTransferQty.Size = New System.Drawing.Size(87, 20)
        Me.txtTransferQty.TabIndex = 240
        '
        'txtTransferProductUnit
        '
        Me.txtTransferProductUnit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtTransferProductUnit.Location = New System.Drawing.Point(213, 58)
        Me.txtTransferProductUnit.Name = "txtTransferProductUnit"
        Me.txtTransferProductUnit.Size = New System.Drawing.Size(247, 20)
        Me.txtTransferProductUnit.TabIndex = 241
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel1.Location = New System.Drawing.Point(213, 32)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(68, 20)
        Me.KryptonLabel1.TabIndex = 242
        Me.KryptonLabel1.Values.Text = "UNIT ITEM"
        '
        'txtQtyInUnit
        '
        Me.txtQtyInUnit.Location = New System.Drawing.Point(487, 58)
        Me.txtQtyInUnit.Masked = MaskedTextBox.Mask.Integer
        Me.txtQtyInUnit.Name = "txtQtyInUnit"
        Me.txtQtyInUnit.Size = New System.Drawing.Size(87, 20)
        Me.txtQtyInUnit.TabIndex = 243
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonLabel3.Location = New System.Drawing.Point(487, 36)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(64, 20)
        Me.KryptonLabel3.TabIndex = 242
        Me.KryptonLabel3.Values.Text = "UNIT QTY"
        '
        'btnTransfer
        '
        Me.btnTransfer.BackColor = System.Drawing.Color.Transparent
        Me.btnTransfer.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransfer.Location = New System.Drawing.Point(344, 84)
        Me.btnTransfer.Name = "btnTransfer"
        Me.btnTransfer.Size = New System.Drawing.Size(230, 27)
        Me.btnTransfer.TabIndex = 244
        Me.btnTransfer.Text = "&TRANSFER"
        Me.btnTransfer.UseVisualStyleBackColor = False
        '
        'lblQtyAvailable
        '
        Me.lblQtyAvailable.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblQtyAvailable.Location = New System.Drawing.Point(72, 89)
        Me.lblQtyAvailable.Name = "lblQtyAvailable"
        Me.lblQtyAvailable.Size = New System.Drawing.Size(17, 20)
        Me.lblQtyAvailable.TabIndex = 245
        Me.lblQtyAvailable.Values.Text = "0"
        '
        'UIProductUnit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1089, 416)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.pnlmain)
        Me.Controls.Add(Me.lblId)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UIProductUnit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Product Units"
        Me.pnlmain.ResumeLayout(False)
        Me.pnlmain.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.pnlIssueItems.ResumeLayout(False)
        Me.pnlIssueItems.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblresults As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents trmsearcher As System.Windows.Forms.Timer
    Friend WithEvents lblsaveresults As System.Windows.Forms.Label
    Friend WithEvents page_reload As System.Windows.Forms.Timer
    Friend WithEvents pnlmain As System.Windows.Forms.Panel
    Friend WithEvents cboProduct As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lbladdress As System.Windows.Forms.Label
    Friend WithEvents lblchargeDescription As System.Windows.Forms.Label
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents cboProductUnit As Stimulsoft.Controls.StiComboBox
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtUnitQty As MaskedTextBox.MaskedTextBox
    Friend WithEvents lnkAddProduct As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents pnlIssueItems As System.Windows.Forms.Panel
    Friend WithEvents txtQtyInUnit As MaskedTextBox.MaskedTextBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtTransferProductUnit As System.Windows.Forms.TextBox
    Friend WithEvents txtTransferQty As MaskedTextBox.MaskedTextBox
    Friend WithEvents lnkDenerateRefNo As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLabel39 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboTransferProducts As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel40 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboStores As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpDateDispatched As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtRefNo As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnTransfer As System.Windows.Forms.Button
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblQtyAvailable As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
