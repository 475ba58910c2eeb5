<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIWarehouseInvoice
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIWarehouseInvoice))
        Me.lblhousebilloflading = New System.Windows.Forms.Label()
        Me.pnlUsingEstimate = New System.Windows.Forms.Panel()
        Me.lblEstimateNo = New System.Windows.Forms.Label()
        Me.lblUsingEstimate = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblInvoiceID = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblTaxable = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblChargeId = New System.Windows.Forms.Label()
        Me.lblId = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblOceanhseId = New System.Windows.Forms.Label()
        Me.lblClientId = New System.Windows.Forms.Label()
        Me.lnkEstimates = New System.Windows.Forms.LinkLabel()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.pnlBalance = New System.Windows.Forms.Panel()
        Me.lnkSetBalance = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblClientBalance = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.pnlApplyRates = New System.Windows.Forms.Panel()
        Me.btnCurRate = New System.Windows.Forms.Button()
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.chkbxRates = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlCharges = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboTaxTable = New Stimulsoft.Controls.StiComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblQuantity = New System.Windows.Forms.Label()
        Me.btnCharges = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtChargeRate = New MaskedTextBox.MaskedTextBox()
        Me.cboChargeDescription = New Stimulsoft.Controls.StiComboBox()
        Me.txtQty = New MaskedTextBox.MaskedTextBox()
        Me.txtAmount = New MaskedTextBox.MaskedTextBox()
        Me.lblCurr1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnDelete = New Stimulsoft.Controls.StiButton()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lnkConvertor = New System.Windows.Forms.LinkLabel()
        Me.chkbxWHT1 = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.btnFinalOK = New Stimulsoft.Controls.StiButton()
        Me.btnExit = New Stimulsoft.Controls.StiButton()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cboClient = New Stimulsoft.Controls.StiComboBox()
        Me.txtInvoiceNumber = New System.Windows.Forms.TextBox()
        Me.dtpInvoiceDate = New System.Windows.Forms.DateTimePicker()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.pnlSupplementary = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.chkbxSupplementary = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.txtInvoiceamount = New System.Windows.Forms.TextBox()
        Me.txtTotalInvoiceAmount = New System.Windows.Forms.TextBox()
        Me.txtInvoiceTax = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.lvPackages = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn6 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn7 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn8 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn9 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn10 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn11 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn12 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.linkCreateInvoice = New System.Windows.Forms.LinkLabel()
        Me.pnlUsingEstimate.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        Me.pnlBalance.SuspendLayout()
        Me.pnlApplyRates.SuspendLayout()
        CType(Me.pnlCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCharges.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        CType(Me.pnlSupplementary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSupplementary.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvPackages, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblhousebilloflading
        '
        Me.lblhousebilloflading.AutoSize = True
        Me.lblhousebilloflading.Location = New System.Drawing.Point(530, 12)
        Me.lblhousebilloflading.Name = "lblhousebilloflading"
        Me.lblhousebilloflading.Size = New System.Drawing.Size(27, 13)
        Me.lblhousebilloflading.TabIndex = 81
        Me.lblhousebilloflading.Text = "hbol"
        Me.lblhousebilloflading.Visible = False
        '
        'pnlUsingEstimate
        '
        Me.pnlUsingEstimate.BackColor = System.Drawing.Color.Transparent
        Me.pnlUsingEstimate.Controls.Add(Me.lblEstimateNo)
        Me.pnlUsingEstimate.Controls.Add(Me.lblUsingEstimate)
        Me.pnlUsingEstimate.ForeColor = System.Drawing.Color.Blue
        Me.pnlUsingEstimate.Location = New System.Drawing.Point(316, 14)
        Me.pnlUsingEstimate.Name = "pnlUsingEstimate"
        Me.pnlUsingEstimate.Size = New System.Drawing.Size(211, 19)
        Me.pnlUsingEstimate.TabIndex = 80
        Me.pnlUsingEstimate.Visible = False
        '
        'lblEstimateNo
        '
        Me.lblEstimateNo.AutoSize = True
        Me.lblEstimateNo.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEstimateNo.Location = New System.Drawing.Point(135, 3)
        Me.lblEstimateNo.Name = "lblEstimateNo"
        Me.lblEstimateNo.Size = New System.Drawing.Size(31, 14)
        Me.lblEstimateNo.TabIndex = 0
        Me.lblEstimateNo.Text = "nnn"
        '
        'lblUsingEstimate
        '
        Me.lblUsingEstimate.AutoSize = True
        Me.lblUsingEstimate.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsingEstimate.Location = New System.Drawing.Point(3, 3)
        Me.lblUsingEstimate.Name = "lblUsingEstimate"
        Me.lblUsingEstimate.Size = New System.Drawing.Size(126, 14)
        Me.lblUsingEstimate.TabIndex = 0
        Me.lblUsingEstimate.Text = "Using Estimate No."
        Me.lblUsingEstimate.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblInvoiceID)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.lblTaxable)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.lblChargeId)
        Me.Panel1.Controls.Add(Me.lblId)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.lblOceanhseId)
        Me.Panel1.Controls.Add(Me.lblClientId)
        Me.Panel1.Location = New System.Drawing.Point(12, 495)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(178, 37)
        Me.Panel1.TabIndex = 85
        Me.Panel1.Visible = False
        '
        'lblInvoiceID
        '
        Me.lblInvoiceID.AutoSize = True
        Me.lblInvoiceID.Location = New System.Drawing.Point(100, 96)
        Me.lblInvoiceID.Name = "lblInvoiceID"
        Me.lblInvoiceID.Size = New System.Drawing.Size(13, 13)
        Me.lblInvoiceID.TabIndex = 76
        Me.lblInvoiceID.Text = "0"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(41, 96)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 13)
        Me.Label16.TabIndex = 76
        Me.Label16.Text = "InvoiceID"
        '
        'lblTaxable
        '
        Me.lblTaxable.AutoSize = True
        Me.lblTaxable.Location = New System.Drawing.Point(146, 68)
        Me.lblTaxable.Name = "lblTaxable"
        Me.lblTaxable.Size = New System.Drawing.Size(13, 13)
        Me.lblTaxable.TabIndex = 75
        Me.lblTaxable.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(106, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 13)
        Me.Label5.TabIndex = 71
        Me.Label5.Text = "ClientId"
        '
        'lblChargeId
        '
        Me.lblChargeId.AutoSize = True
        Me.lblChargeId.Location = New System.Drawing.Point(146, 46)
        Me.lblChargeId.Name = "lblChargeId"
        Me.lblChargeId.Size = New System.Drawing.Size(13, 13)
        Me.lblChargeId.TabIndex = 75
        Me.lblChargeId.Text = "0"
        '
        'lblId
        '
        Me.lblId.AutoSize = True
        Me.lblId.Location = New System.Drawing.Point(21, 57)
        Me.lblId.Name = "lblId"
        Me.lblId.Size = New System.Drawing.Size(65, 13)
        Me.lblId.TabIndex = 73
        Me.lblId.Text = "lblClientBillId"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(92, 68)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(45, 13)
        Me.Label18.TabIndex = 75
        Me.Label18.Text = "Taxable"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 13)
        Me.Label3.TabIndex = 70
        Me.Label3.Text = "ohseid"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(92, 46)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 13)
        Me.Label17.TabIndex = 75
        Me.Label17.Text = "chargeID"
        '
        'lblOceanhseId
        '
        Me.lblOceanhseId.AutoSize = True
        Me.lblOceanhseId.Location = New System.Drawing.Point(56, 22)
        Me.lblOceanhseId.Name = "lblOceanhseId"
        Me.lblOceanhseId.Size = New System.Drawing.Size(13, 13)
        Me.lblOceanhseId.TabIndex = 70
        Me.lblOceanhseId.Text = "0"
        '
        'lblClientId
        '
        Me.lblClientId.AutoSize = True
        Me.lblClientId.Location = New System.Drawing.Point(154, 22)
        Me.lblClientId.Name = "lblClientId"
        Me.lblClientId.Size = New System.Drawing.Size(13, 13)
        Me.lblClientId.TabIndex = 71
        Me.lblClientId.Text = "0"
        '
        'lnkEstimates
        '
        Me.lnkEstimates.AutoSize = True
        Me.lnkEstimates.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkEstimates.Location = New System.Drawing.Point(406, 9)
        Me.lnkEstimates.Name = "lnkEstimates"
        Me.lnkEstimates.Size = New System.Drawing.Size(97, 14)
        Me.lnkEstimates.TabIndex = 78
        Me.lnkEstimates.TabStop = True
        Me.lnkEstimates.Text = "Use Estimates"
        Me.lnkEstimates.Visible = False
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.pnlBalance)
        Me.UiGroupBox1.Controls.Add(Me.Label14)
        Me.UiGroupBox1.Controls.Add(Me.pnlApplyRates)
        Me.UiGroupBox1.Controls.Add(Me.txtNotes)
        Me.UiGroupBox1.Controls.Add(Me.lblhousebilloflading)
        Me.UiGroupBox1.Controls.Add(Me.lnkEstimates)
        Me.UiGroupBox1.Controls.Add(Me.lvResults)
        Me.UiGroupBox1.Controls.Add(Me.btnAdd)
        Me.UiGroupBox1.Controls.Add(Me.pnlCharges)
        Me.UiGroupBox1.Controls.Add(Me.btnDelete)
        Me.UiGroupBox1.Controls.Add(Me.pnlUsingEstimate)
        Me.UiGroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UiGroupBox1.Location = New System.Drawing.Point(8, 223)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(991, 237)
        Me.UiGroupBox1.TabIndex = 84
        Me.UiGroupBox1.Text = "Invoice Details"
        '
        'pnlBalance
        '
        Me.pnlBalance.Controls.Add(Me.lnkSetBalance)
        Me.pnlBalance.Controls.Add(Me.Label19)
        Me.pnlBalance.Controls.Add(Me.lblClientBalance)
        Me.pnlBalance.Location = New System.Drawing.Point(7, 11)
        Me.pnlBalance.Name = "pnlBalance"
        Me.pnlBalance.Size = New System.Drawing.Size(305, 24)
        Me.pnlBalance.TabIndex = 83
        Me.pnlBalance.Visible = False
        '
        'lnkSetBalance
        '
        Me.lnkSetBalance.Location = New System.Drawing.Point(234, 3)
        Me.lnkSetBalance.Name = "lnkSetBalance"
        Me.lnkSetBalance.Size = New System.Drawing.Size(73, 20)
        Me.lnkSetBalance.TabIndex = 77
        Me.lnkSetBalance.Values.Text = "Set Balance"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(5, 5)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(99, 15)
        Me.Label19.TabIndex = 75
        Me.Label19.Text = "Client's Balance:"
        '
        'lblClientBalance
        '
        Me.lblClientBalance.AutoSize = True
        Me.lblClientBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClientBalance.ForeColor = System.Drawing.Color.Red
        Me.lblClientBalance.Location = New System.Drawing.Point(108, 8)
        Me.lblClientBalance.Name = "lblClientBalance"
        Me.lblClientBalance.Size = New System.Drawing.Size(14, 13)
        Me.lblClientBalance.TabIndex = 76
        Me.lblClientBalance.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(713, 198)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(38, 13)
        Me.Label14.TabIndex = 80
        Me.Label14.Text = "Notes:"
        '
        'pnlApplyRates
        '
        Me.pnlApplyRates.Controls.Add(Me.btnCurRate)
        Me.pnlApplyRates.Controls.Add(Me.cboCurrency)
        Me.pnlApplyRates.Controls.Add(Me.chkbxRates)
        Me.pnlApplyRates.Controls.Add(Me.Label21)
        Me.pnlApplyRates.Location = New System.Drawing.Point(555, 9)
        Me.pnlApplyRates.Name = "pnlApplyRates"
        Me.pnlApplyRates.Size = New System.Drawing.Size(347, 22)
        Me.pnlApplyRates.TabIndex = 73
        '
        'btnCurRate
        '
        Me.btnCurRate.Location = New System.Drawing.Point(303, 0)
        Me.btnCurRate.Name = "btnCurRate"
        Me.btnCurRate.Size = New System.Drawing.Size(39, 23)
        Me.btnCurRate.TabIndex = 75
        Me.btnCurRate.Text = "+"
        Me.btnCurRate.UseVisualStyleBackColor = True
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboCurrency.Location = New System.Drawing.Point(206, 0)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(82, 21)
        Me.cboCurrency.TabIndex = 72
        '
        'chkbxRates
        '
        Me.chkbxRates.AutoSize = True
        Me.chkbxRates.Checked = True
        Me.chkbxRates.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkbxRates.Location = New System.Drawing.Point(3, 2)
        Me.chkbxRates.Name = "chkbxRates"
        Me.chkbxRates.Size = New System.Drawing.Size(105, 17)
        Me.chkbxRates.TabIndex = 72
        Me.chkbxRates.Text = "Apply Cur. Rates"
        Me.chkbxRates.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(112, 3)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(92, 13)
        Me.Label21.TabIndex = 73
        Me.Label21.Text = "Change Currency:"
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(754, 198)
        Me.txtNotes.MaxLength = 100
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(143, 34)
        Me.txtNotes.TabIndex = 79
        '
        'lvResults
        '
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(7, 39)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(516, 186)
        Me.lvResults.TabIndex = 71
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Charge Description"
        Me.ColumnHeader1.Width = 184
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Rate"
        Me.ColumnHeader5.Width = 56
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Qty / Measure"
        Me.ColumnHeader6.Width = 54
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Charge Amount"
        Me.ColumnHeader2.Width = 90
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Tax"
        Me.ColumnHeader3.Width = 53
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Total Amount"
        Me.ColumnHeader4.Width = 80
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Enabled = False
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.ImageIndex = 0
        Me.btnAdd.ImageList = Me.ImageList1
        Me.btnAdd.Location = New System.Drawing.Point(527, 200)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(86, 31)
        Me.btnAdd.TabIndex = 73
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Add.ico")
        Me.ImageList1.Images.SetKeyName(1, "Error.ico")
        Me.ImageList1.Images.SetKeyName(2, "Yes.ico")
        Me.ImageList1.Images.SetKeyName(3, "Interdit.ico")
        Me.ImageList1.Images.SetKeyName(4, "floppy.ico")
        Me.ImageList1.Images.SetKeyName(5, "save116.ico")
        '
        'pnlCharges
        '
        Me.pnlCharges.Controls.Add(Me.txtDescription)
        Me.pnlCharges.Controls.Add(Me.KryptonLabel7)
        Me.pnlCharges.Controls.Add(Me.cboTaxTable)
        Me.pnlCharges.Controls.Add(Me.Label22)
        Me.pnlCharges.Controls.Add(Me.lblQuantity)
        Me.pnlCharges.Controls.Add(Me.btnCharges)
        Me.pnlCharges.Controls.Add(Me.Label1)
        Me.pnlCharges.Controls.Add(Me.txtChargeRate)
        Me.pnlCharges.Controls.Add(Me.cboChargeDescription)
        Me.pnlCharges.Controls.Add(Me.txtQty)
        Me.pnlCharges.Controls.Add(Me.txtAmount)
        Me.pnlCharges.Controls.Add(Me.lblCurr1)
        Me.pnlCharges.Controls.Add(Me.Label7)
        Me.pnlCharges.Enabled = False
        Me.pnlCharges.Location = New System.Drawing.Point(529, 33)
        Me.pnlCharges.Name = "pnlCharges"
        Me.pnlCharges.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlCharges.Size = New System.Drawing.Size(459, 154)
        Me.pnlCharges.TabIndex = 72
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(6, 58)
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescription.Size = New System.Drawing.Size(444, 36)
        Me.txtDescription.TabIndex = 103
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(216, 98)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(64, 20)
        Me.KryptonLabel7.TabIndex = 99
        Me.KryptonLabel7.Values.Text = "Tax Table:"
        '
        'cboTaxTable
        '
        Me.cboTaxTable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTaxTable.FormattingEnabled = True
        Me.cboTaxTable.Location = New System.Drawing.Point(287, 98)
        Me.cboTaxTable.Name = "cboTaxTable"
        Me.cboTaxTable.Size = New System.Drawing.Size(163, 21)
        Me.cboTaxTable.TabIndex = 98
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(8, 129)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(33, 13)
        Me.Label22.TabIndex = 72
        Me.Label22.Text = "Rate:"
        '
        'lblQuantity
        '
        Me.lblQuantity.AutoSize = True
        Me.lblQuantity.BackColor = System.Drawing.Color.Transparent
        Me.lblQuantity.Location = New System.Drawing.Point(13, 102)
        Me.lblQuantity.Name = "lblQuantity"
        Me.lblQuantity.Size = New System.Drawing.Size(26, 13)
        Me.lblQuantity.TabIndex = 72
        Me.lblQuantity.Text = "Qty:"
        '
        'btnCharges
        '
        Me.btnCharges.Location = New System.Drawing.Point(343, 6)
        Me.btnCharges.Name = "btnCharges"
        Me.btnCharges.Size = New System.Drawing.Size(23, 23)
        Me.btnCharges.TabIndex = 71
        Me.btnCharges.Text = "+"
        Me.btnCharges.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(6, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 13)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Charge Description:"
        '
        'txtChargeRate
        '
        Me.txtChargeRate.BackColor = System.Drawing.Color.White
        Me.txtChargeRate.Location = New System.Drawing.Point(45, 126)
        Me.txtChargeRate.Masked = MaskedTextBox.Mask.Decimal
        Me.txtChargeRate.MaxLength = 10
        Me.txtChargeRate.Name = "txtChargeRate"
        Me.txtChargeRate.Size = New System.Drawing.Size(127, 20)
        Me.txtChargeRate.TabIndex = 4
        '
        'cboChargeDescription
        '
        Me.cboChargeDescription.DisplayMember = "ChargeId"
        Me.cboChargeDescription.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboChargeDescription.FormattingEnabled = True
        Me.cboChargeDescription.Location = New System.Drawing.Point(6, 31)
        Me.cboChargeDescription.Name = "cboChargeDescription"
        Me.cboChargeDescription.Size = New System.Drawing.Size(359, 21)
        Me.cboChargeDescription.Sorted = True
        Me.cboChargeDescription.TabIndex = 3
        Me.cboChargeDescription.ValueMember = "ChargeId"
        '
        'txtQty
        '
        Me.txtQty.Location = New System.Drawing.Point(45, 100)
        Me.txtQty.Masked = MaskedTextBox.Mask.Decimal
        Me.txtQty.MaxLength = 10
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(59, 20)
        Me.txtQty.TabIndex = 4
        Me.txtQty.Text = "1"
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(233, 125)
        Me.txtAmount.Masked = MaskedTextBox.Mask.Decimal
        Me.txtAmount.MaxLength = 10
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(96, 20)
        Me.txtAmount.TabIndex = 4
        '
        'lblCurr1
        '
        Me.lblCurr1.AutoSize = True
        Me.lblCurr1.BackColor = System.Drawing.Color.Transparent
        Me.lblCurr1.Location = New System.Drawing.Point(334, 128)
        Me.lblCurr1.Name = "lblCurr1"
        Me.lblCurr1.Size = New System.Drawing.Size(26, 13)
        Me.lblCurr1.TabIndex = 70
        Me.lblCurr1.Text = "Curr"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(183, 129)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 13)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Amount:"
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Enabled = False
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageIndex = 1
        Me.btnDelete.ImageList = Me.ImageList1
        Me.btnDelete.Location = New System.Drawing.Point(619, 200)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(86, 31)
        Me.btnDelete.TabIndex = 74
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Red
        Me.Label23.Location = New System.Drawing.Point(579, 210)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(249, 13)
        Me.Label23.TabIndex = 102
        Me.Label23.Text = "Please make sure exchange rate is correct"
        '
        'lnkConvertor
        '
        Me.lnkConvertor.AutoSize = True
        Me.lnkConvertor.BackColor = System.Drawing.Color.Transparent
        Me.lnkConvertor.Location = New System.Drawing.Point(802, 463)
        Me.lnkConvertor.Name = "lnkConvertor"
        Me.lnkConvertor.Size = New System.Drawing.Size(88, 13)
        Me.lnkConvertor.TabIndex = 73
        Me.lnkConvertor.TabStop = True
        Me.lnkConvertor.Text = "Money Convertor"
        Me.lnkConvertor.Visible = False
        '
        'chkbxWHT1
        '
        Me.chkbxWHT1.LabelStyle = CType(0, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.chkbxWHT1.Location = New System.Drawing.Point(789, 472)
        Me.chkbxWHT1.Name = "chkbxWHT1"
        Me.chkbxWHT1.Size = New System.Drawing.Size(106, 20)
        Me.chkbxWHT1.TabIndex = 100
        Me.chkbxWHT1.Text = "Witholding Tax"
        Me.chkbxWHT1.Values.Text = "Witholding Tax"
        Me.chkbxWHT1.Visible = False
        '
        'btnFinalOK
        '
        Me.btnFinalOK.BackColor = System.Drawing.Color.Transparent
        Me.btnFinalOK.Enabled = False
        Me.btnFinalOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFinalOK.Image = CType(resources.GetObject("btnFinalOK.Image"), System.Drawing.Image)
        Me.btnFinalOK.ImageIndex = 5
        Me.btnFinalOK.ImageList = Me.ImageList1
        Me.btnFinalOK.Location = New System.Drawing.Point(517, 466)
        Me.btnFinalOK.Name = "btnFinalOK"
        Me.btnFinalOK.Size = New System.Drawing.Size(109, 31)
        Me.btnFinalOK.TabIndex = 82
        Me.btnFinalOK.Text = "&Save Invoice"
        Me.btnFinalOK.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.ImageIndex = 3
        Me.btnExit.ImageList = Me.ImageList1
        Me.btnExit.Location = New System.Drawing.Point(650, 466)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(108, 31)
        Me.btnExit.TabIndex = 83
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.cboClient)
        Me.pnlMain.Controls.Add(Me.txtInvoiceNumber)
        Me.pnlMain.Controls.Add(Me.dtpInvoiceDate)
        Me.pnlMain.Controls.Add(Me.Label15)
        Me.pnlMain.Controls.Add(Me.pnlSupplementary)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Location = New System.Drawing.Point(8, 34)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(319, 181)
        Me.pnlMain.TabIndex = 81
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(256, 14)
        Me.Label2.TabIndex = 111
        Me.Label2.Text = "Select Client to List Clients Packages in Warehouse:"
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(7, 24)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(307, 21)
        Me.cboClient.Sorted = True
        Me.cboClient.TabIndex = 110
        '
        'txtInvoiceNumber
        '
        Me.txtInvoiceNumber.Location = New System.Drawing.Point(161, 153)
        Me.txtInvoiceNumber.MaxLength = 40
        Me.txtInvoiceNumber.Name = "txtInvoiceNumber"
        Me.txtInvoiceNumber.Size = New System.Drawing.Size(134, 20)
        Me.txtInvoiceNumber.TabIndex = 79
        '
        'dtpInvoiceDate
        '
        Me.dtpInvoiceDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpInvoiceDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpInvoiceDate.Location = New System.Drawing.Point(10, 153)
        Me.dtpInvoiceDate.Name = "dtpInvoiceDate"
        Me.dtpInvoiceDate.Size = New System.Drawing.Size(139, 20)
        Me.dtpInvoiceDate.TabIndex = 78
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(158, 136)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 13)
        Me.Label15.TabIndex = 78
        Me.Label15.Text = "Invoice Number:"
        '
        'pnlSupplementary
        '
        Me.pnlSupplementary.Controls.Add(Me.chkbxSupplementary)
        Me.pnlSupplementary.Location = New System.Drawing.Point(11, 95)
        Me.pnlSupplementary.Name = "pnlSupplementary"
        Me.pnlSupplementary.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.pnlSupplementary.PanelBackStyle = CType(2, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlSupplementary.Size = New System.Drawing.Size(141, 29)
        Me.pnlSupplementary.TabIndex = 75
        '
        'chkbxSupplementary
        '
        Me.chkbxSupplementary.AutoSize = True
        Me.chkbxSupplementary.BackColor = System.Drawing.Color.Transparent
        Me.chkbxSupplementary.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkbxSupplementary.Location = New System.Drawing.Point(3, 3)
        Me.chkbxSupplementary.Name = "chkbxSupplementary"
        Me.chkbxSupplementary.Size = New System.Drawing.Size(135, 18)
        Me.chkbxSupplementary.TabIndex = 0
        Me.chkbxSupplementary.Text = "Supplementary Invoice"
        Me.chkbxSupplementary.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(71, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Invoice Date:"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'txtInvoiceamount
        '
        Me.txtInvoiceamount.BackColor = System.Drawing.Color.White
        Me.txtInvoiceamount.Location = New System.Drawing.Point(86, 471)
        Me.txtInvoiceamount.Name = "txtInvoiceamount"
        Me.txtInvoiceamount.ReadOnly = True
        Me.txtInvoiceamount.Size = New System.Drawing.Size(100, 20)
        Me.txtInvoiceamount.TabIndex = 89
        '
        'txtTotalInvoiceAmount
        '
        Me.txtTotalInvoiceAmount.BackColor = System.Drawing.Color.White
        Me.txtTotalInvoiceAmount.Location = New System.Drawing.Point(403, 471)
        Me.txtTotalInvoiceAmount.Name = "txtTotalInvoiceAmount"
        Me.txtTotalInvoiceAmount.ReadOnly = True
        Me.txtTotalInvoiceAmount.Size = New System.Drawing.Size(100, 20)
        Me.txtTotalInvoiceAmount.TabIndex = 90
        Me.txtTotalInvoiceAmount.Text = "0"
        '
        'txtInvoiceTax
        '
        Me.txtInvoiceTax.BackColor = System.Drawing.Color.White
        Me.txtInvoiceTax.Location = New System.Drawing.Point(220, 471)
        Me.txtInvoiceTax.Name = "txtInvoiceTax"
        Me.txtInvoiceTax.ReadOnly = True
        Me.txtInvoiceTax.Size = New System.Drawing.Size(100, 20)
        Me.txtInvoiceTax.TabIndex = 91
        Me.txtInvoiceTax.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(189, 471)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(28, 13)
        Me.Label11.TabIndex = 88
        Me.Label11.Text = "Tax:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(36, 471)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(46, 13)
        Me.Label12.TabIndex = 86
        Me.Label12.Text = "Amount:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(329, 471)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 13)
        Me.Label10.TabIndex = 87
        Me.Label10.Text = "Total Amount:"
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(999, 31)
        Me.KryptonHeader1.TabIndex = 92
        Me.KryptonHeader1.Values.Description = "Create a new customer invoice"
        Me.KryptonHeader1.Values.Heading = "Customer Invoice"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'lvPackages
        '
        Me.lvPackages.AllColumns.Add(Me.OlvColumn1)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn2)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn3)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn4)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn5)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn6)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn7)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn8)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn9)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn10)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn11)
        Me.lvPackages.AllColumns.Add(Me.OlvColumn12)
        Me.lvPackages.CellEditUseWholeCell = False
        Me.lvPackages.CheckBoxes = True
        Me.lvPackages.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn1, Me.OlvColumn2, Me.OlvColumn3, Me.OlvColumn4, Me.OlvColumn5, Me.OlvColumn6, Me.OlvColumn7, Me.OlvColumn8, Me.OlvColumn9, Me.OlvColumn10, Me.OlvColumn11, Me.OlvColumn12})
        Me.lvPackages.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvPackages.GridLines = True
        Me.lvPackages.HideSelection = False
        Me.lvPackages.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvPackages.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvPackages.Location = New System.Drawing.Point(333, 37)
        Me.lvPackages.Name = "lvPackages"
        Me.lvPackages.ShowGroups = False
        Me.lvPackages.Size = New System.Drawing.Size(666, 170)
        Me.lvPackages.TabIndex = 112
        Me.lvPackages.UseCompatibleStateImageBehavior = False
        Me.lvPackages.UseHotControls = False
        Me.lvPackages.View = System.Windows.Forms.View.Details
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "myitem.package.SerialNumber"
        Me.OlvColumn1.Text = "Receipt No"
        Me.OlvColumn1.Width = 117
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "PackageNItems"
        Me.OlvColumn2.Text = "Package Description"
        Me.OlvColumn2.Width = 185
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "myitem.package.DateReceived.Date"
        Me.OlvColumn3.AspectToStringFormat = "{0:D} "
        Me.OlvColumn3.Text = "Date Received"
        Me.OlvColumn3.Width = 171
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "NoOfDaysSpent"
        Me.OlvColumn4.Text = "No. Of Days"
        Me.OlvColumn4.Width = 81
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "CargoReleaseNo"
        Me.OlvColumn5.Text = "Cargo Release #"
        Me.OlvColumn5.Width = 101
        '
        'OlvColumn6
        '
        Me.OlvColumn6.AspectName = "myitem.package.Shelf.myCharge.chargeid"
        Me.OlvColumn6.Text = "ChargeID"
        '
        'OlvColumn7
        '
        Me.OlvColumn7.AspectName = "PackageItemRate"
        Me.OlvColumn7.Text = "Package Item Rate"
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "myitem.package.NoOfItemsCollected"
        Me.OlvColumn8.Text = "No of Items Collected"
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "myitem.package.norrarix.norrarixid"
        Me.OlvColumn9.Text = "ohid"
        '
        'OlvColumn10
        '
        Me.OlvColumn10.AspectName = "OutgoingQty"
        Me.OlvColumn10.Text = "Outgoing Qty"
        '
        'OlvColumn11
        '
        Me.OlvColumn11.AspectName = "outgoingitemID"
        Me.OlvColumn11.Text = "OutgoingID"
        '
        'OlvColumn12
        '
        Me.OlvColumn12.AspectName = "myitem.Itemid"
        Me.OlvColumn12.Text = "ItemID"
        '
        'linkCreateInvoice
        '
        Me.linkCreateInvoice.AutoSize = True
        Me.linkCreateInvoice.Location = New System.Drawing.Point(333, 213)
        Me.linkCreateInvoice.Name = "linkCreateInvoice"
        Me.linkCreateInvoice.Size = New System.Drawing.Size(76, 13)
        Me.linkCreateInvoice.TabIndex = 113
        Me.linkCreateInvoice.TabStop = True
        Me.linkCreateInvoice.Text = "Create Invoice"
        '
        'UIWarehouseInvoice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(999, 499)
        Me.Controls.Add(Me.linkCreateInvoice)
        Me.Controls.Add(Me.lvPackages)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.chkbxWHT1)
        Me.Controls.Add(Me.lnkConvertor)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Controls.Add(Me.btnFinalOK)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.txtInvoiceamount)
        Me.Controls.Add(Me.txtTotalInvoiceAmount)
        Me.Controls.Add(Me.txtInvoiceTax)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "UIWarehouseInvoice"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Invoice Multi-Currency"
        Me.pnlUsingEstimate.ResumeLayout(False)
        Me.pnlUsingEstimate.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.pnlBalance.ResumeLayout(False)
        Me.pnlBalance.PerformLayout()
        Me.pnlApplyRates.ResumeLayout(False)
        Me.pnlApplyRates.PerformLayout()
        CType(Me.pnlCharges, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCharges.ResumeLayout(False)
        Me.pnlCharges.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.pnlSupplementary, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSupplementary.ResumeLayout(False)
        Me.pnlSupplementary.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvPackages, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblhousebilloflading As System.Windows.Forms.Label
    Friend WithEvents pnlUsingEstimate As System.Windows.Forms.Panel
    Friend WithEvents lblEstimateNo As System.Windows.Forms.Label
    Friend WithEvents lblUsingEstimate As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblInvoiceID As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblTaxable As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblChargeId As System.Windows.Forms.Label
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblOceanhseId As System.Windows.Forms.Label
    Friend WithEvents lblClientId As System.Windows.Forms.Label
    Friend WithEvents lnkEstimates As System.Windows.Forms.LinkLabel
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents pnlCharges As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnCharges As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboChargeDescription As Stimulsoft.Controls.StiComboBox
    Friend WithEvents txtAmount As MaskedTextBox.MaskedTextBox
    Friend WithEvents lblCurr1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnDelete As Stimulsoft.Controls.StiButton
    Friend WithEvents btnFinalOK As Stimulsoft.Controls.StiButton
    Friend WithEvents btnExit As Stimulsoft.Controls.StiButton
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents txtInvoiceNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents dtpInvoiceDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents pnlSupplementary As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents chkbxSupplementary As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents txtInvoiceamount As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalInvoiceAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtInvoiceTax As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents chkbxRates As System.Windows.Forms.CheckBox
    Friend WithEvents lblQuantity As System.Windows.Forms.Label
    Friend WithEvents txtQty As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtChargeRate As MaskedTextBox.MaskedTextBox
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pnlApplyRates As System.Windows.Forms.Panel
    Friend WithEvents lnkConvertor As System.Windows.Forms.LinkLabel
    Friend WithEvents pnlBalance As System.Windows.Forms.Panel
    Friend WithEvents lnkSetBalance As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblClientBalance As System.Windows.Forms.Label
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboTaxTable As Stimulsoft.Controls.StiComboBox
    Friend WithEvents chkbxWHT1 As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents btnCurRate As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cboClient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lvPackages As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents linkCreateInvoice As System.Windows.Forms.LinkLabel
    Friend WithEvents OlvColumn6 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn8 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn9 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn10 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn11 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn12 As BrightIdeasSoftware.OLVColumn
End Class
