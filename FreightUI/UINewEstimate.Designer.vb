Partial Class UINewEstimate
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UINewEstimate))
        Me.txtInvoiceamount = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnCharges = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cboChargeDescription = New Stimulsoft.Controls.StiComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblhousebillofLading = New System.Windows.Forms.Label()
        Me.txtAmount = New MaskedTextBox.MaskedTextBox()
        Me.lblCurr1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblTaxable = New System.Windows.Forms.Label()
        Me.lblInvoiceID = New System.Windows.Forms.Label()
        Me.lblCredits1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.pnlCharges = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtDetails = New System.Windows.Forms.TextBox()
        Me.chkbxIncl = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.lblChargeId = New System.Windows.Forms.Label()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.lblId = New System.Windows.Forms.Label()
        Me.lblCredits = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblestimatedetailID = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblOceanhseId = New System.Windows.Forms.Label()
        Me.lblClientId = New System.Windows.Forms.Label()
        Me.btnDelete = New Stimulsoft.Controls.StiButton()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.pnlETA = New System.Windows.Forms.Panel()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.dtpETA = New System.Windows.Forms.DateTimePicker()
        Me.txtInvoiceNumber = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.dtpInvoiceDate = New System.Windows.Forms.DateTimePicker()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lvPortCallDischarge = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.btnEstimateJobs = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnNewCustomers = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lvCustomers = New System.Windows.Forms.ListView()
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.rbETA = New System.Windows.Forms.RadioButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.rbBL = New System.Windows.Forms.RadioButton()
        Me.pnlBillOfLading = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnContainerNo = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.txtContainerNumber = New System.Windows.Forms.TextBox()
        Me.txtMasterBillofLading = New System.Windows.Forms.TextBox()
        Me.cboHseBL = New Stimulsoft.Controls.StiComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblContainerNo = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtTotalInvoiceAmount = New System.Windows.Forms.TextBox()
        Me.txtInvoiceTax = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.dtpValidityDate = New System.Windows.Forms.DateTimePicker()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lblchargeDescription = New System.Windows.Forms.Label()
        Me.txtVessel = New System.Windows.Forms.TextBox()
        Me.btnFinalOK = New Stimulsoft.Controls.StiButton()
        Me.btnExit = New Stimulsoft.Controls.StiButton()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.txtLevy = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlCharges, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCharges.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlETA.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.lvPortCallDischarge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlBillOfLading.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtInvoiceamount
        '
        Me.txtInvoiceamount.BackColor = System.Drawing.Color.White
        Me.txtInvoiceamount.Location = New System.Drawing.Point(46, 550)
        Me.txtInvoiceamount.Name = "txtInvoiceamount"
        Me.txtInvoiceamount.ReadOnly = True
        Me.txtInvoiceamount.Size = New System.Drawing.Size(78, 20)
        Me.txtInvoiceamount.TabIndex = 91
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
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Tax"
        Me.ColumnHeader3.Width = 63
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Total Amount"
        Me.ColumnHeader4.Width = 80
        '
        'btnCharges
        '
        Me.btnCharges.Location = New System.Drawing.Point(363, 3)
        Me.btnCharges.Name = "btnCharges"
        Me.btnCharges.Size = New System.Drawing.Size(23, 23)
        Me.btnCharges.TabIndex = 71
        Me.btnCharges.Text = "+"
        Me.btnCharges.UseVisualStyleBackColor = True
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
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Charge Amount"
        Me.ColumnHeader2.Width = 102
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Charge Description"
        Me.ColumnHeader1.Width = 242
        '
        'cboChargeDescription
        '
        Me.cboChargeDescription.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboChargeDescription.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboChargeDescription.DisplayMember = "ChargeId"
        Me.cboChargeDescription.FormattingEnabled = True
        Me.cboChargeDescription.Items.AddRange(New Object() {"Agency Fee", "Commission", "Custom Duty", "Facilitation Fee", "Storage", "Terminal Charges"})
        Me.cboChargeDescription.Location = New System.Drawing.Point(6, 29)
        Me.cboChargeDescription.Name = "cboChargeDescription"
        Me.cboChargeDescription.Size = New System.Drawing.Size(380, 21)
        Me.cboChargeDescription.Sorted = True
        Me.cboChargeDescription.TabIndex = 3
        Me.cboChargeDescription.ValueMember = "ChargeId"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(11, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Estimate Date:"
        '
        'lblhousebillofLading
        '
        Me.lblhousebillofLading.AutoSize = True
        Me.lblhousebillofLading.Location = New System.Drawing.Point(12, 179)
        Me.lblhousebillofLading.Name = "lblhousebillofLading"
        Me.lblhousebillofLading.Size = New System.Drawing.Size(0, 13)
        Me.lblhousebillofLading.TabIndex = 77
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(66, 100)
        Me.txtAmount.Masked = MaskedTextBox.Mask.Decimal
        Me.txtAmount.MaxLength = 10
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(72, 20)
        Me.txtAmount.TabIndex = 4
        '
        'lblCurr1
        '
        Me.lblCurr1.AutoSize = True
        Me.lblCurr1.BackColor = System.Drawing.Color.Transparent
        Me.lblCurr1.Location = New System.Drawing.Point(141, 103)
        Me.lblCurr1.Name = "lblCurr1"
        Me.lblCurr1.Size = New System.Drawing.Size(26, 13)
        Me.lblCurr1.TabIndex = 70
        Me.lblCurr1.Text = "Curr"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(13, 103)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 13)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Amount:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(205, 22)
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
        'lblInvoiceID
        '
        Me.lblInvoiceID.AutoSize = True
        Me.lblInvoiceID.Location = New System.Drawing.Point(264, 22)
        Me.lblInvoiceID.Name = "lblInvoiceID"
        Me.lblInvoiceID.Size = New System.Drawing.Size(13, 13)
        Me.lblInvoiceID.TabIndex = 76
        Me.lblInvoiceID.Text = "0"
        '
        'lblCredits1
        '
        Me.lblCredits1.AutoSize = True
        Me.lblCredits1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCredits1.Location = New System.Drawing.Point(11, 29)
        Me.lblCredits1.Name = "lblCredits1"
        Me.lblCredits1.Size = New System.Drawing.Size(140, 15)
        Me.lblCredits1.TabIndex = 75
        Me.lblCredits1.Text = "Client's available credits"
        Me.lblCredits1.Visible = False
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
        'lvResults
        '
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader7, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(7, 47)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(544, 154)
        Me.lvResults.TabIndex = 71
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Levy"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'pnlCharges
        '
        Me.pnlCharges.Controls.Add(Me.Label24)
        Me.pnlCharges.Controls.Add(Me.txtDetails)
        Me.pnlCharges.Controls.Add(Me.chkbxIncl)
        Me.pnlCharges.Controls.Add(Me.btnCharges)
        Me.pnlCharges.Controls.Add(Me.Label1)
        Me.pnlCharges.Controls.Add(Me.cboChargeDescription)
        Me.pnlCharges.Controls.Add(Me.txtAmount)
        Me.pnlCharges.Controls.Add(Me.lblCurr1)
        Me.pnlCharges.Controls.Add(Me.Label7)
        Me.pnlCharges.Enabled = False
        Me.pnlCharges.Location = New System.Drawing.Point(557, 47)
        Me.pnlCharges.Name = "pnlCharges"
        Me.pnlCharges.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlCharges.Size = New System.Drawing.Size(389, 123)
        Me.pnlCharges.TabIndex = 72
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Location = New System.Drawing.Point(6, 56)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(42, 13)
        Me.Label24.TabIndex = 105
        Me.Label24.Text = "Details:"
        '
        'txtDetails
        '
        Me.txtDetails.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDetails.Location = New System.Drawing.Point(6, 72)
        Me.txtDetails.Name = "txtDetails"
        Me.txtDetails.Size = New System.Drawing.Size(380, 20)
        Me.txtDetails.TabIndex = 104
        '
        'chkbxIncl
        '
        Me.chkbxIncl.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxIncl.Location = New System.Drawing.Point(223, 100)
        Me.chkbxIncl.Name = "chkbxIncl"
        Me.chkbxIncl.Size = New System.Drawing.Size(92, 20)
        Me.chkbxIncl.TabIndex = 103
        Me.chkbxIncl.Text = "Tax Inclusive"
        Me.chkbxIncl.Values.Text = "Tax Inclusive"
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
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Enabled = False
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.ImageIndex = 0
        Me.btnAdd.ImageList = Me.ImageList1
        Me.btnAdd.Location = New System.Drawing.Point(557, 176)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(86, 31)
        Me.btnAdd.TabIndex = 73
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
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
        'lblCredits
        '
        Me.lblCredits.AutoSize = True
        Me.lblCredits.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCredits.ForeColor = System.Drawing.Color.Red
        Me.lblCredits.Location = New System.Drawing.Point(156, 30)
        Me.lblCredits.Name = "lblCredits"
        Me.lblCredits.Size = New System.Drawing.Size(14, 13)
        Me.lblCredits.TabIndex = 76
        Me.lblCredits.Text = "0"
        Me.lblCredits.Visible = False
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
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblestimatedetailID)
        Me.Panel1.Controls.Add(Me.lblInvoiceID)
        Me.Panel1.Controls.Add(Me.Label21)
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
        Me.Panel1.Location = New System.Drawing.Point(12, 585)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(331, 75)
        Me.Panel1.TabIndex = 85
        '
        'lblestimatedetailID
        '
        Me.lblestimatedetailID.AutoSize = True
        Me.lblestimatedetailID.Location = New System.Drawing.Point(293, 46)
        Me.lblestimatedetailID.Name = "lblestimatedetailID"
        Me.lblestimatedetailID.Size = New System.Drawing.Size(13, 13)
        Me.lblestimatedetailID.TabIndex = 76
        Me.lblestimatedetailID.Text = "0"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(205, 46)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(82, 13)
        Me.Label21.TabIndex = 76
        Me.Label21.Text = "estimatedetailID"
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
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Enabled = False
        Me.btnDelete.Image = CType(resources.GetObject("btnDelete.Image"), System.Drawing.Image)
        Me.btnDelete.ImageIndex = 1
        Me.btnDelete.ImageList = Me.ImageList1
        Me.btnDelete.Location = New System.Drawing.Point(649, 176)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(86, 31)
        Me.btnDelete.TabIndex = 74
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(99, 27)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(43, 15)
        Me.Label20.TabIndex = 70
        Me.Label20.Text = "Dates:"
        '
        'pnlETA
        '
        Me.pnlETA.Controls.Add(Me.Label20)
        Me.pnlETA.Controls.Add(Me.cboDate)
        Me.pnlETA.Controls.Add(Me.Label8)
        Me.pnlETA.Controls.Add(Me.dtpETA)
        Me.pnlETA.Location = New System.Drawing.Point(11, 31)
        Me.pnlETA.Name = "pnlETA"
        Me.pnlETA.Size = New System.Drawing.Size(314, 53)
        Me.pnlETA.TabIndex = 75
        Me.pnlETA.Visible = False
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date"})
        Me.cboDate.Location = New System.Drawing.Point(148, 27)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(163, 21)
        Me.cboDate.TabIndex = 69
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(5, 4)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(136, 13)
        Me.Label8.TabIndex = 68
        Me.Label8.Text = "Choose Consolidation ETA:"
        '
        'dtpETA
        '
        Me.dtpETA.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpETA.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpETA.Location = New System.Drawing.Point(148, 1)
        Me.dtpETA.Name = "dtpETA"
        Me.dtpETA.Size = New System.Drawing.Size(163, 20)
        Me.dtpETA.TabIndex = 0
        '
        'txtInvoiceNumber
        '
        Me.txtInvoiceNumber.BackColor = System.Drawing.Color.White
        Me.txtInvoiceNumber.Location = New System.Drawing.Point(343, 14)
        Me.txtInvoiceNumber.MaxLength = 40
        Me.txtInvoiceNumber.Name = "txtInvoiceNumber"
        Me.txtInvoiceNumber.ReadOnly = True
        Me.txtInvoiceNumber.Size = New System.Drawing.Size(110, 20)
        Me.txtInvoiceNumber.TabIndex = 79
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(472, 14)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(38, 13)
        Me.Label14.TabIndex = 80
        Me.Label14.Text = "Notes:"
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(516, 14)
        Me.txtNotes.MaxLength = 100
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(232, 34)
        Me.txtNotes.TabIndex = 79
        '
        'dtpInvoiceDate
        '
        Me.dtpInvoiceDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpInvoiceDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpInvoiceDate.Location = New System.Drawing.Point(92, 14)
        Me.dtpInvoiceDate.Name = "dtpInvoiceDate"
        Me.dtpInvoiceDate.Size = New System.Drawing.Size(136, 20)
        Me.dtpInvoiceDate.TabIndex = 78
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(247, 14)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(90, 13)
        Me.Label15.TabIndex = 78
        Me.Label15.Text = "Estimate Number:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lvPortCallDischarge)
        Me.GroupBox2.Controls.Add(Me.btnEstimateJobs)
        Me.GroupBox2.Controls.Add(Me.btnNewCustomers)
        Me.GroupBox2.Controls.Add(Me.lvCustomers)
        Me.GroupBox2.Controls.Add(Me.lblhousebillofLading)
        Me.GroupBox2.Controls.Add(Me.dtpTo)
        Me.GroupBox2.Controls.Add(Me.dtpFrom)
        Me.GroupBox2.Controls.Add(Me.rbETA)
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Controls.Add(Me.rbBL)
        Me.GroupBox2.Controls.Add(Me.pnlBillOfLading)
        Me.GroupBox2.Controls.Add(Me.cboHseBL)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.lblContainerNo)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.pnlETA)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(952, 222)
        Me.GroupBox2.TabIndex = 73
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ocean Master Details"
        '
        'lvPortCallDischarge
        '
        Me.lvPortCallDischarge.AllColumns.Add(Me.OlvColumn2)
        Me.lvPortCallDischarge.AllColumns.Add(Me.OlvColumn3)
        Me.lvPortCallDischarge.AllColumns.Add(Me.OlvColumn1)
        Me.lvPortCallDischarge.AllColumns.Add(Me.OlvColumn4)
        Me.lvPortCallDischarge.CellEditUseWholeCell = False
        Me.lvPortCallDischarge.CheckBoxes = True
        Me.lvPortCallDischarge.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn2, Me.OlvColumn3, Me.OlvColumn1, Me.OlvColumn4})
        Me.lvPortCallDischarge.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvPortCallDischarge.FullRowSelect = True
        Me.lvPortCallDischarge.GridLines = True
        Me.lvPortCallDischarge.HideSelection = False
        Me.lvPortCallDischarge.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvPortCallDischarge.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvPortCallDischarge.Location = New System.Drawing.Point(413, 129)
        Me.lvPortCallDischarge.Name = "lvPortCallDischarge"
        Me.lvPortCallDischarge.Size = New System.Drawing.Size(529, 87)
        Me.lvPortCallDischarge.SortGroupItemsByPrimaryColumn = False
        Me.lvPortCallDischarge.TabIndex = 81
        Me.lvPortCallDischarge.UseCompatibleStateImageBehavior = False
        Me.lvPortCallDischarge.View = System.Windows.Forms.View.Details
        Me.lvPortCallDischarge.Visible = False
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "Portcall.PortCallNumber"
        Me.OlvColumn2.Text = "Call No."
        Me.OlvColumn2.Width = 100
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "TonnageDischarged"
        Me.OlvColumn3.Text = "Ton. Disc."
        Me.OlvColumn3.Width = 100
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "Description"
        Me.OlvColumn1.Text = "Description"
        Me.OlvColumn1.Width = 252
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "DateDelivered"
        Me.OlvColumn4.AspectToStringFormat = "{0: dd . MM . yy}"
        Me.OlvColumn4.Text = "Date Disc"
        Me.OlvColumn4.Width = 70
        '
        'btnEstimateJobs
        '
        Me.btnEstimateJobs.Location = New System.Drawing.Point(358, 69)
        Me.btnEstimateJobs.Name = "btnEstimateJobs"
        Me.btnEstimateJobs.Size = New System.Drawing.Size(136, 35)
        Me.btnEstimateJobs.TabIndex = 80
        Me.btnEstimateJobs.Values.Text = "Estimate Jobs"
        '
        'btnNewCustomers
        '
        Me.btnNewCustomers.Location = New System.Drawing.Point(358, 11)
        Me.btnNewCustomers.Name = "btnNewCustomers"
        Me.btnNewCustomers.Size = New System.Drawing.Size(136, 35)
        Me.btnNewCustomers.TabIndex = 78
        Me.btnNewCustomers.Values.Text = "Load Current Customers"
        '
        'lvCustomers
        '
        Me.lvCustomers.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6})
        Me.lvCustomers.FullRowSelect = True
        Me.lvCustomers.GridLines = True
        Me.lvCustomers.HideSelection = False
        Me.lvCustomers.Location = New System.Drawing.Point(507, 11)
        Me.lvCustomers.Name = "lvCustomers"
        Me.lvCustomers.Size = New System.Drawing.Size(434, 112)
        Me.lvCustomers.TabIndex = 79
        Me.lvCustomers.UseCompatibleStateImageBehavior = False
        Me.lvCustomers.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Customer Name"
        Me.ColumnHeader5.Width = 266
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Bill of Lading"
        Me.ColumnHeader6.Width = 95
        '
        'dtpTo
        '
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpTo.Location = New System.Drawing.Point(259, 9)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(62, 20)
        Me.dtpTo.TabIndex = 72
        Me.dtpTo.Visible = False
        '
        'dtpFrom
        '
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFrom.Location = New System.Drawing.Point(189, 9)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(48, 20)
        Me.dtpFrom.TabIndex = 71
        Me.dtpFrom.Visible = False
        '
        'rbETA
        '
        Me.rbETA.AutoSize = True
        Me.rbETA.Location = New System.Drawing.Point(103, 12)
        Me.rbETA.Name = "rbETA"
        Me.rbETA.Size = New System.Drawing.Size(46, 17)
        Me.rbETA.TabIndex = 77
        Me.rbETA.TabStop = True
        Me.rbETA.Text = "ETA"
        Me.rbETA.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(360, 118)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 22)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 74
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'rbBL
        '
        Me.rbBL.AutoSize = True
        Me.rbBL.Checked = True
        Me.rbBL.Location = New System.Drawing.Point(7, 13)
        Me.rbBL.Name = "rbBL"
        Me.rbBL.Size = New System.Drawing.Size(74, 17)
        Me.rbBL.TabIndex = 76
        Me.rbBL.TabStop = True
        Me.rbBL.Text = "BL / AWB"
        Me.rbBL.UseVisualStyleBackColor = True
        '
        'pnlBillOfLading
        '
        Me.pnlBillOfLading.Controls.Add(Me.Label4)
        Me.pnlBillOfLading.Controls.Add(Me.Label13)
        Me.pnlBillOfLading.Controls.Add(Me.btnContainerNo)
        Me.pnlBillOfLading.Controls.Add(Me.btnOK)
        Me.pnlBillOfLading.Controls.Add(Me.txtContainerNumber)
        Me.pnlBillOfLading.Controls.Add(Me.txtMasterBillofLading)
        Me.pnlBillOfLading.Location = New System.Drawing.Point(6, 32)
        Me.pnlBillOfLading.Name = "pnlBillOfLading"
        Me.pnlBillOfLading.Size = New System.Drawing.Size(306, 52)
        Me.pnlBillOfLading.TabIndex = 73
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(38, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 13)
        Me.Label4.TabIndex = 75
        Me.Label4.Text = "Container No:"
        Me.Label4.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(53, 6)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 13)
        Me.Label13.TabIndex = 75
        Me.Label13.Text = "BL/AWB:"
        '
        'btnContainerNo
        '
        Me.btnContainerNo.Location = New System.Drawing.Point(274, 27)
        Me.btnContainerNo.Name = "btnContainerNo"
        Me.btnContainerNo.Size = New System.Drawing.Size(32, 25)
        Me.btnContainerNo.TabIndex = 76
        Me.btnContainerNo.Text = "O&K"
        Me.btnContainerNo.UseVisualStyleBackColor = True
        Me.btnContainerNo.Visible = False
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(274, 1)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(32, 25)
        Me.btnOK.TabIndex = 76
        Me.btnOK.Text = "O&K"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'txtContainerNumber
        '
        Me.txtContainerNumber.Location = New System.Drawing.Point(115, 28)
        Me.txtContainerNumber.Name = "txtContainerNumber"
        Me.txtContainerNumber.Size = New System.Drawing.Size(156, 20)
        Me.txtContainerNumber.TabIndex = 71
        Me.txtContainerNumber.Visible = False
        '
        'txtMasterBillofLading
        '
        Me.txtMasterBillofLading.Location = New System.Drawing.Point(115, 2)
        Me.txtMasterBillofLading.Name = "txtMasterBillofLading"
        Me.txtMasterBillofLading.Size = New System.Drawing.Size(156, 20)
        Me.txtMasterBillofLading.TabIndex = 71
        '
        'cboHseBL
        '
        Me.cboHseBL.FormattingEnabled = True
        Me.cboHseBL.Location = New System.Drawing.Point(4, 119)
        Me.cboHseBL.Name = "cboHseBL"
        Me.cboHseBL.Size = New System.Drawing.Size(334, 21)
        Me.cboHseBL.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(1, 99)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(148, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Enter/Select HBL (Client):"
        '
        'lblContainerNo
        '
        Me.lblContainerNo.AutoSize = True
        Me.lblContainerNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContainerNo.ForeColor = System.Drawing.Color.Blue
        Me.lblContainerNo.Location = New System.Drawing.Point(100, 150)
        Me.lblContainerNo.Name = "lblContainerNo"
        Me.lblContainerNo.Size = New System.Drawing.Size(23, 15)
        Me.lblContainerNo.TabIndex = 8
        Me.lblContainerNo.Text = "CN"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(4, 151)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(95, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Container Number:"
        '
        'txtTotalInvoiceAmount
        '
        Me.txtTotalInvoiceAmount.BackColor = System.Drawing.Color.White
        Me.txtTotalInvoiceAmount.Location = New System.Drawing.Point(432, 550)
        Me.txtTotalInvoiceAmount.Name = "txtTotalInvoiceAmount"
        Me.txtTotalInvoiceAmount.ReadOnly = True
        Me.txtTotalInvoiceAmount.Size = New System.Drawing.Size(76, 20)
        Me.txtTotalInvoiceAmount.TabIndex = 89
        Me.txtTotalInvoiceAmount.Text = "0"
        '
        'txtInvoiceTax
        '
        Me.txtInvoiceTax.BackColor = System.Drawing.Color.White
        Me.txtInvoiceTax.Location = New System.Drawing.Point(276, 550)
        Me.txtInvoiceTax.Name = "txtInvoiceTax"
        Me.txtInvoiceTax.ReadOnly = True
        Me.txtInvoiceTax.Size = New System.Drawing.Size(71, 20)
        Me.txtInvoiceTax.TabIndex = 90
        Me.txtInvoiceTax.Text = "0"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(245, 550)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(28, 13)
        Me.Label11.TabIndex = 86
        Me.Label11.Text = "Tax:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(13, 550)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 13)
        Me.Label12.TabIndex = 88
        Me.Label12.Text = "Amt:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(353, 550)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 13)
        Me.Label10.TabIndex = 87
        Me.Label10.Text = "Total Amount:"
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.Controls.Add(Me.Label23)
        Me.UiGroupBox1.Controls.Add(Me.dtpValidityDate)
        Me.UiGroupBox1.Controls.Add(Me.LinkLabel1)
        Me.UiGroupBox1.Controls.Add(Me.Panel2)
        Me.UiGroupBox1.Controls.Add(Me.lblCredits)
        Me.UiGroupBox1.Controls.Add(Me.lblCredits1)
        Me.UiGroupBox1.Controls.Add(Me.lvResults)
        Me.UiGroupBox1.Controls.Add(Me.btnAdd)
        Me.UiGroupBox1.Controls.Add(Me.pnlCharges)
        Me.UiGroupBox1.Controls.Add(Me.btnDelete)
        Me.UiGroupBox1.Location = New System.Drawing.Point(7, 328)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(957, 211)
        Me.UiGroupBox1.TabIndex = 84
        Me.UiGroupBox1.Text = "Invoice Details"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(547, 19)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(69, 13)
        Me.Label23.TabIndex = 82
        Me.Label23.Text = "Validity Date:"
        '
        'dtpValidityDate
        '
        Me.dtpValidityDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpValidityDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpValidityDate.Location = New System.Drawing.Point(623, 15)
        Me.dtpValidityDate.Name = "dtpValidityDate"
        Me.dtpValidityDate.Size = New System.Drawing.Size(136, 20)
        Me.dtpValidityDate.TabIndex = 83
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(210, 23)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(74, 13)
        Me.LinkLabel1.TabIndex = 81
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Extra Doc No."
        Me.LinkLabel1.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lblchargeDescription)
        Me.Panel2.Controls.Add(Me.txtVessel)
        Me.Panel2.Location = New System.Drawing.Point(291, 13)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(227, 28)
        Me.Panel2.TabIndex = 80
        Me.Panel2.Visible = False
        '
        'lblchargeDescription
        '
        Me.lblchargeDescription.AutoSize = True
        Me.lblchargeDescription.Location = New System.Drawing.Point(5, 6)
        Me.lblchargeDescription.Name = "lblchargeDescription"
        Me.lblchargeDescription.Size = New System.Drawing.Size(41, 13)
        Me.lblchargeDescription.TabIndex = 78
        Me.lblchargeDescription.Text = "Vessel:"
        '
        'txtVessel
        '
        Me.txtVessel.Location = New System.Drawing.Point(57, 3)
        Me.txtVessel.MaxLength = 80
        Me.txtVessel.Name = "txtVessel"
        Me.txtVessel.Size = New System.Drawing.Size(165, 20)
        Me.txtVessel.TabIndex = 79
        '
        'btnFinalOK
        '
        Me.btnFinalOK.BackColor = System.Drawing.Color.Transparent
        Me.btnFinalOK.Enabled = False
        Me.btnFinalOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFinalOK.Image = CType(resources.GetObject("btnFinalOK.Image"), System.Drawing.Image)
        Me.btnFinalOK.ImageIndex = 5
        Me.btnFinalOK.ImageList = Me.ImageList1
        Me.btnFinalOK.Location = New System.Drawing.Point(674, 550)
        Me.btnFinalOK.Name = "btnFinalOK"
        Me.btnFinalOK.Size = New System.Drawing.Size(162, 36)
        Me.btnFinalOK.TabIndex = 83
        Me.btnFinalOK.Text = "&Save Estimate"
        Me.btnFinalOK.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Image = CType(resources.GetObject("btnExit.Image"), System.Drawing.Image)
        Me.btnExit.ImageIndex = 3
        Me.btnExit.ImageList = Me.ImageList1
        Me.btnExit.Location = New System.Drawing.Point(847, 550)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(108, 31)
        Me.btnExit.TabIndex = 82
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.GroupBox1)
        Me.pnlMain.Controls.Add(Me.GroupBox2)
        Me.pnlMain.Location = New System.Drawing.Point(3, 32)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(961, 290)
        Me.pnlMain.TabIndex = 81
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.txtInvoiceNumber)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.txtNotes)
        Me.GroupBox1.Controls.Add(Me.dtpInvoiceDate)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 230)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(940, 54)
        Me.GroupBox1.TabIndex = 93
        Me.GroupBox1.TabStop = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(764, 12)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(83, 13)
        Me.Label19.TabIndex = 81
        Me.Label19.Text = "Contact Person:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(769, 28)
        Me.TextBox1.MaxLength = 80
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(165, 20)
        Me.TextBox1.TabIndex = 82
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(1008, 31)
        Me.KryptonHeader1.TabIndex = 92
        Me.KryptonHeader1.Values.Description = "Create a new client estimate"
        Me.KryptonHeader1.Values.Heading = "Client Estimate"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'txtLevy
        '
        Me.txtLevy.BackColor = System.Drawing.Color.White
        Me.txtLevy.Location = New System.Drawing.Point(174, 550)
        Me.txtLevy.Name = "txtLevy"
        Me.txtLevy.ReadOnly = True
        Me.txtLevy.Size = New System.Drawing.Size(71, 20)
        Me.txtLevy.TabIndex = 94
        Me.txtLevy.Text = "0"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(136, 550)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(33, 13)
        Me.Label22.TabIndex = 93
        Me.Label22.Text = "Levy:"
        '
        'UINewEstimate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1008, 598)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtLevy)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.txtInvoiceamount)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.txtTotalInvoiceAmount)
        Me.Controls.Add(Me.txtInvoiceTax)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.UiGroupBox1)
        Me.Controls.Add(Me.btnFinalOK)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MinimizeBox = False
        Me.Name = "UINewEstimate"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "New Estimate"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlCharges, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCharges.ResumeLayout(False)
        Me.pnlCharges.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlETA.ResumeLayout(False)
        Me.pnlETA.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.lvPortCallDischarge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlBillOfLading.ResumeLayout(False)
        Me.pnlBillOfLading.PerformLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
