<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddProductBill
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
        Me.StiGroupBox1 = New Stimulsoft.Controls.StiGroupBox()
        Me.pnlPaymode = New System.Windows.Forms.Panel()
        Me.cboCashTransfer = New Stimulsoft.Controls.StiComboBox()
        Me.pnlCashInHand = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblCashInHand = New System.Windows.Forms.Label()
        Me.lblCashTransfer = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlCheque = New System.Windows.Forms.Panel()
        Me.txtChequeNumber = New MaskedTextBox.MaskedTextBox()
        Me.cboCashBank = New Stimulsoft.Controls.StiComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblTotalCharges = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.pnlTax = New System.Windows.Forms.Panel()
        Me.lblTaxAmt = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblExpAmt = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnAddVendor = New Stimulsoft.Controls.StiButton()
        Me.btnBills = New System.Windows.Forms.Button()
        Me.cboVendor = New Stimulsoft.Controls.StiComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rbDirectPurchase = New System.Windows.Forms.RadioButton()
        Me.rbCredit = New System.Windows.Forms.RadioButton()
        Me.pnlQty = New System.Windows.Forms.Panel()
        Me.lblUnitMeasure = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtCostPrice = New MaskedTextBox.MaskedTextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtQty = New MaskedTextBox.MaskedTextBox()
        Me.btnCharges = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.chkbxIncl = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.dtpPayByDate = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.dtpTransactionDate = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lblCurr1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtAmount = New MaskedTextBox.MaskedTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtInvoiceNumber = New System.Windows.Forms.TextBox()
        Me.cboChargeDescription = New Stimulsoft.Controls.StiComboBox()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.btnExit = New Stimulsoft.Controls.StiButton()
        Me.btnDelete = New Stimulsoft.Controls.StiButton()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.StiGroupBox1.SuspendLayout()
        Me.pnlPaymode.SuspendLayout()
        Me.pnlCashInHand.SuspendLayout()
        Me.pnlCheque.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.pnlTax.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.pnlQty.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StiGroupBox1
        '
        Me.StiGroupBox1.Controls.Add(Me.pnlPaymode)
        Me.StiGroupBox1.Controls.Add(Me.lvResults)
        Me.StiGroupBox1.Controls.Add(Me.lblTotalCharges)
        Me.StiGroupBox1.Controls.Add(Me.Label6)
        Me.StiGroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.StiGroupBox1.Location = New System.Drawing.Point(441, 12)
        Me.StiGroupBox1.Name = "StiGroupBox1"
        Me.StiGroupBox1.Padding = New System.Windows.Forms.Padding(6, 16, 6, 6)
        Me.StiGroupBox1.Size = New System.Drawing.Size(530, 364)
        Me.StiGroupBox1.TabIndex = 79
        Me.StiGroupBox1.Text = "Bill Details:"
        '
        'pnlPaymode
        '
        Me.pnlPaymode.Controls.Add(Me.cboCashTransfer)
        Me.pnlPaymode.Controls.Add(Me.pnlCashInHand)
        Me.pnlPaymode.Controls.Add(Me.lblCashTransfer)
        Me.pnlPaymode.Controls.Add(Me.pnlCheque)
        Me.pnlPaymode.Location = New System.Drawing.Point(15, 217)
        Me.pnlPaymode.Name = "pnlPaymode"
        Me.pnlPaymode.Size = New System.Drawing.Size(505, 126)
        Me.pnlPaymode.TabIndex = 76
        Me.pnlPaymode.Visible = False
        '
        'cboCashTransfer
        '
        Me.cboCashTransfer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashTransfer.FormattingEnabled = True
        Me.cboCashTransfer.Location = New System.Drawing.Point(122, 14)
        Me.cboCashTransfer.Name = "cboCashTransfer"
        Me.cboCashTransfer.Size = New System.Drawing.Size(344, 21)
        Me.cboCashTransfer.Sorted = True
        Me.cboCashTransfer.TabIndex = 134
        '
        'pnlCashInHand
        '
        Me.pnlCashInHand.Controls.Add(Me.Label13)
        Me.pnlCashInHand.Controls.Add(Me.lblCashInHand)
        Me.pnlCashInHand.Location = New System.Drawing.Point(19, 41)
        Me.pnlCashInHand.Name = "pnlCashInHand"
        Me.pnlCashInHand.Size = New System.Drawing.Size(225, 26)
        Me.pnlCashInHand.TabIndex = 133
        Me.pnlCashInHand.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(9, 7)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 13)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Cash in hand:"
        '
        'lblCashInHand
        '
        Me.lblCashInHand.AutoSize = True
        Me.lblCashInHand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCashInHand.ForeColor = System.Drawing.Color.Red
        Me.lblCashInHand.Location = New System.Drawing.Point(88, 7)
        Me.lblCashInHand.Name = "lblCashInHand"
        Me.lblCashInHand.Size = New System.Drawing.Size(15, 15)
        Me.lblCashInHand.TabIndex = 0
        Me.lblCashInHand.Text = "0"
        '
        'lblCashTransfer
        '
        Me.lblCashTransfer.Location = New System.Drawing.Point(21, 16)
        Me.lblCashTransfer.Name = "lblCashTransfer"
        Me.lblCashTransfer.Size = New System.Drawing.Size(109, 20)
        Me.lblCashTransfer.TabIndex = 132
        Me.lblCashTransfer.Values.Text = "Transfer from (Cr):"
        '
        'pnlCheque
        '
        Me.pnlCheque.Controls.Add(Me.txtChequeNumber)
        Me.pnlCheque.Controls.Add(Me.cboCashBank)
        Me.pnlCheque.Controls.Add(Me.Label11)
        Me.pnlCheque.Location = New System.Drawing.Point(20, 41)
        Me.pnlCheque.Name = "pnlCheque"
        Me.pnlCheque.Size = New System.Drawing.Size(382, 29)
        Me.pnlCheque.TabIndex = 131
        Me.pnlCheque.Visible = False
        '
        'txtChequeNumber
        '
        Me.txtChequeNumber.Location = New System.Drawing.Point(262, 6)
        Me.txtChequeNumber.Masked = MaskedTextBox.Mask.None
        Me.txtChequeNumber.Name = "txtChequeNumber"
        Me.txtChequeNumber.Size = New System.Drawing.Size(117, 20)
        Me.txtChequeNumber.TabIndex = 71
        '
        'cboCashBank
        '
        Me.cboCashBank.DisplayMember = "Cash"
        Me.cboCashBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashBank.FormattingEnabled = True
        Me.cboCashBank.Location = New System.Drawing.Point(101, 5)
        Me.cboCashBank.Name = "cboCashBank"
        Me.cboCashBank.Size = New System.Drawing.Size(153, 21)
        Me.cboCashBank.TabIndex = 86
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(56, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 13)
        Me.Label11.TabIndex = 72
        Me.Label11.Text = "Bank:"
        '
        'lvResults
        '
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4})
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(9, 19)
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(511, 151)
        Me.lvResults.TabIndex = 75
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Vendor"
        Me.ColumnHeader1.Width = 185
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Bill"
        Me.ColumnHeader2.Width = 153
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Amount"
        Me.ColumnHeader3.Width = 95
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Inv No."
        Me.ColumnHeader4.Width = 61
        '
        'lblTotalCharges
        '
        Me.lblTotalCharges.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalCharges.Location = New System.Drawing.Point(286, 176)
        Me.lblTotalCharges.Name = "lblTotalCharges"
        Me.lblTotalCharges.Size = New System.Drawing.Size(141, 15)
        Me.lblTotalCharges.TabIndex = 8
        Me.lblTotalCharges.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(198, 177)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(86, 14)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Total Charges:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pnlMain)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(423, 467)
        Me.GroupBox1.TabIndex = 75
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Bill Details"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.pnlTax)
        Me.pnlMain.Controls.Add(Me.Panel1)
        Me.pnlMain.Controls.Add(Me.GroupBox3)
        Me.pnlMain.Controls.Add(Me.GroupBox2)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(6, 18)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(411, 443)
        Me.pnlMain.TabIndex = 0
        '
        'pnlTax
        '
        Me.pnlTax.Controls.Add(Me.lblTaxAmt)
        Me.pnlTax.Controls.Add(Me.KryptonLabel3)
        Me.pnlTax.Controls.Add(Me.lblExpAmt)
        Me.pnlTax.Controls.Add(Me.KryptonLabel1)
        Me.pnlTax.Location = New System.Drawing.Point(12, 258)
        Me.pnlTax.Name = "pnlTax"
        Me.pnlTax.Size = New System.Drawing.Size(342, 43)
        Me.pnlTax.TabIndex = 78
        '
        'lblTaxAmt
        '
        Me.lblTaxAmt.Location = New System.Drawing.Point(104, 20)
        Me.lblTaxAmt.Name = "lblTaxAmt"
        Me.lblTaxAmt.Size = New System.Drawing.Size(17, 20)
        Me.lblTaxAmt.TabIndex = 0
        Me.lblTaxAmt.Values.Text = "0"
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(24, 21)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(79, 20)
        Me.KryptonLabel3.TabIndex = 0
        Me.KryptonLabel3.Values.Text = "Tax Amount:"
        '
        'lblExpAmt
        '
        Me.lblExpAmt.Location = New System.Drawing.Point(104, 3)
        Me.lblExpAmt.Name = "lblExpAmt"
        Me.lblExpAmt.Size = New System.Drawing.Size(17, 20)
        Me.lblExpAmt.TabIndex = 0
        Me.lblExpAmt.Values.Text = "0"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(4, 3)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(105, 20)
        Me.KryptonLabel1.TabIndex = 0
        Me.KryptonLabel1.Values.Text = "Expense Amount:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.txtDescription)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(7, 310)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(347, 48)
        Me.Panel1.TabIndex = 77
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(117, 6)
        Me.txtDescription.MaxLength = 400
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtDescription.Size = New System.Drawing.Size(225, 36)
        Me.txtDescription.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(34, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 13)
        Me.Label3.TabIndex = 31
        Me.Label3.Text = "Bill Description:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnAddVendor)
        Me.GroupBox3.Controls.Add(Me.btnBills)
        Me.GroupBox3.Controls.Add(Me.cboVendor)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Location = New System.Drawing.Point(5, 364)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(393, 73)
        Me.GroupBox3.TabIndex = 76
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Select vendor"
        '
        'btnAddVendor
        '
        Me.btnAddVendor.BackColor = System.Drawing.Color.Transparent
        Me.btnAddVendor.Image = Nothing
        Me.btnAddVendor.Location = New System.Drawing.Point(350, 17)
        Me.btnAddVendor.Name = "btnAddVendor"
        Me.btnAddVendor.Size = New System.Drawing.Size(26, 24)
        Me.btnAddVendor.TabIndex = 77
        Me.btnAddVendor.Text = "+"
        Me.btnAddVendor.UseVisualStyleBackColor = True
        '
        'btnBills
        '
        Me.btnBills.Location = New System.Drawing.Point(62, 45)
        Me.btnBills.Name = "btnBills"
        Me.btnBills.Size = New System.Drawing.Size(75, 23)
        Me.btnBills.TabIndex = 7
        Me.btnBills.Text = "Bills"
        Me.btnBills.UseVisualStyleBackColor = True
        '
        'cboVendor
        '
        Me.cboVendor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVendor.FormattingEnabled = True
        Me.cboVendor.Location = New System.Drawing.Point(62, 19)
        Me.cboVendor.Name = "cboVendor"
        Me.cboVendor.Size = New System.Drawing.Size(270, 21)
        Me.cboVendor.Sorted = True
        Me.cboVendor.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(4, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Apply To:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cboCurrency)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.rbDirectPurchase)
        Me.GroupBox2.Controls.Add(Me.rbCredit)
        Me.GroupBox2.Controls.Add(Me.pnlQty)
        Me.GroupBox2.Controls.Add(Me.btnCharges)
        Me.GroupBox2.Controls.Add(Me.chkbxIncl)
        Me.GroupBox2.Controls.Add(Me.dtpPayByDate)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.dtpTransactionDate)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.lblCurr1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.txtAmount)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.txtInvoiceNumber)
        Me.GroupBox2.Controls.Add(Me.cboChargeDescription)
        Me.GroupBox2.Location = New System.Drawing.Point(5, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(401, 245)
        Me.GroupBox2.TabIndex = 73
        Me.GroupBox2.TabStop = False
        '
        'rbDirectPurchase
        '
        Me.rbDirectPurchase.AutoSize = True
        Me.rbDirectPurchase.Location = New System.Drawing.Point(205, 38)
        Me.rbDirectPurchase.Name = "rbDirectPurchase"
        Me.rbDirectPurchase.Size = New System.Drawing.Size(153, 17)
        Me.rbDirectPurchase.TabIndex = 90
        Me.rbDirectPurchase.Text = "Direct Purchase / Payment"
        Me.rbDirectPurchase.UseVisualStyleBackColor = True
        '
        'rbCredit
        '
        Me.rbCredit.AutoSize = True
        Me.rbCredit.Checked = True
        Me.rbCredit.Location = New System.Drawing.Point(49, 39)
        Me.rbCredit.Name = "rbCredit"
        Me.rbCredit.Size = New System.Drawing.Size(124, 17)
        Me.rbCredit.TabIndex = 90
        Me.rbCredit.TabStop = True
        Me.rbCredit.Text = "Credit Purchase / Bill"
        Me.rbCredit.UseVisualStyleBackColor = True
        '
        'pnlQty
        '
        Me.pnlQty.Controls.Add(Me.lblUnitMeasure)
        Me.pnlQty.Controls.Add(Me.Label10)
        Me.pnlQty.Controls.Add(Me.txtCostPrice)
        Me.pnlQty.Controls.Add(Me.Label9)
        Me.pnlQty.Controls.Add(Me.txtQty)
        Me.pnlQty.Location = New System.Drawing.Point(11, 181)
        Me.pnlQty.Name = "pnlQty"
        Me.pnlQty.Size = New System.Drawing.Size(346, 28)
        Me.pnlQty.TabIndex = 89
        Me.pnlQty.Visible = False
        '
        'lblUnitMeasure
        '
        Me.lblUnitMeasure.AutoSize = True
        Me.lblUnitMeasure.Location = New System.Drawing.Point(98, 7)
        Me.lblUnitMeasure.Name = "lblUnitMeasure"
        Me.lblUnitMeasure.Size = New System.Drawing.Size(10, 13)
        Me.lblUnitMeasure.TabIndex = 39
        Me.lblUnitMeasure.Text = "."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(204, 6)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(58, 13)
        Me.Label10.TabIndex = 38
        Me.Label10.Text = "Cost Price:"
        '
        'txtCostPrice
        '
        Me.txtCostPrice.Location = New System.Drawing.Point(266, 4)
        Me.txtCostPrice.Masked = MaskedTextBox.Mask.Decimal
        Me.txtCostPrice.Name = "txtCostPrice"
        Me.txtCostPrice.Size = New System.Drawing.Size(72, 20)
        Me.txtCostPrice.TabIndex = 37
        Me.txtCostPrice.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(9, 6)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(26, 13)
        Me.Label9.TabIndex = 36
        Me.Label9.Text = "Qty:"
        '
        'txtQty
        '
        Me.txtQty.Location = New System.Drawing.Point(44, 4)
        Me.txtQty.Masked = MaskedTextBox.Mask.Decimal
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(45, 20)
        Me.txtQty.TabIndex = 5
        '
        'btnCharges
        '
        Me.btnCharges.Location = New System.Drawing.Point(280, 121)
        Me.btnCharges.Name = "btnCharges"
        Me.btnCharges.Size = New System.Drawing.Size(113, 23)
        Me.btnCharges.TabIndex = 88
        Me.btnCharges.Values.Text = "Product / Charges"
        '
        'chkbxIncl
        '
        Me.chkbxIncl.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxIncl.Location = New System.Drawing.Point(280, 215)
        Me.chkbxIncl.Name = "chkbxIncl"
        Me.chkbxIncl.Size = New System.Drawing.Size(92, 20)
        Me.chkbxIncl.TabIndex = 87
        Me.chkbxIncl.Text = "Tax Inclusive"
        Me.chkbxIncl.Values.Text = "Tax Inclusive"
        Me.chkbxIncl.Visible = False
        '
        'dtpPayByDate
        '
        Me.dtpPayByDate.CustomFormat = "dd / MM / yyyy"
        Me.dtpPayByDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPayByDate.Location = New System.Drawing.Point(112, 116)
        Me.dtpPayByDate.Name = "dtpPayByDate"
        Me.dtpPayByDate.Size = New System.Drawing.Size(156, 20)
        Me.dtpPayByDate.TabIndex = 86
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(38, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(69, 13)
        Me.Label5.TabIndex = 85
        Me.Label5.Text = "Pay By Date:"
        '
        'dtpTransactionDate
        '
        Me.dtpTransactionDate.CustomFormat = "dd / MM / yyyy"
        Me.dtpTransactionDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTransactionDate.Location = New System.Drawing.Point(112, 90)
        Me.dtpTransactionDate.Name = "dtpTransactionDate"
        Me.dtpTransactionDate.Size = New System.Drawing.Size(156, 20)
        Me.dtpTransactionDate.TabIndex = 86
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(38, 94)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(71, 13)
        Me.Label8.TabIndex = 85
        Me.Label8.Text = "Invoice Date:"
        '
        'lblCurr1
        '
        Me.lblCurr1.AutoSize = True
        Me.lblCurr1.Location = New System.Drawing.Point(225, 218)
        Me.lblCurr1.Name = "lblCurr1"
        Me.lblCurr1.Size = New System.Drawing.Size(45, 13)
        Me.lblCurr1.TabIndex = 70
        Me.lblCurr1.Text = "Label13"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 75
        Me.Label2.Text = "Invoice Number:"
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(112, 215)
        Me.txtAmount.Masked = MaskedTextBox.Mask.Decimal
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(107, 20)
        Me.txtAmount.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(62, 218)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 13)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Amount:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 153)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 13)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Charge / Product:"
        '
        'txtInvoiceNumber
        '
        Me.txtInvoiceNumber.Location = New System.Drawing.Point(112, 65)
        Me.txtInvoiceNumber.Name = "txtInvoiceNumber"
        Me.txtInvoiceNumber.Size = New System.Drawing.Size(156, 20)
        Me.txtInvoiceNumber.TabIndex = 71
        '
        'cboChargeDescription
        '
        Me.cboChargeDescription.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboChargeDescription.FormattingEnabled = True
        Me.cboChargeDescription.Items.AddRange(New Object() {"Custom Duty", "Terminal Charges", "Storage", "Agency Fee", "Facilitation Fee", "Commission"})
        Me.cboChargeDescription.Location = New System.Drawing.Point(112, 151)
        Me.cboChargeDescription.Name = "cboChargeDescription"
        Me.cboChargeDescription.Size = New System.Drawing.Size(283, 21)
        Me.cboChargeDescription.TabIndex = 3
        '
        'lblMessage
        '
        Me.lblMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblMessage.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(396, 317)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(185, 23)
        Me.lblMessage.TabIndex = 80
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'lblSaveResults
        '
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(623, 317)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(185, 23)
        Me.lblSaveResults.TabIndex = 81
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Image = Nothing
        Me.btnAdd.Location = New System.Drawing.Point(455, 395)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(101, 29)
        Me.btnAdd.TabIndex = 76
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.Image = Nothing
        Me.btnExit.Location = New System.Drawing.Point(663, 395)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(74, 29)
        Me.btnExit.TabIndex = 78
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Enabled = False
        Me.btnDelete.Image = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(568, 395)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(89, 29)
        Me.btnDelete.TabIndex = 77
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.ForeColor = System.Drawing.Color.Red
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboCurrency.Location = New System.Drawing.Point(82, 12)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(91, 21)
        Me.cboCurrency.TabIndex = 102
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(9, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(67, 15)
        Me.Label12.TabIndex = 103
        Me.Label12.Text = "Currency:"
        '
        'AddProductBill
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(978, 483)
        Me.Controls.Add(Me.StiGroupBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnDelete)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "AddProductBill"
        Me.ShowInTaskbar = False
        Me.Text = "New Bill - Accounts Payable"
        Me.StiGroupBox1.ResumeLayout(False)
        Me.StiGroupBox1.PerformLayout()
        Me.pnlPaymode.ResumeLayout(False)
        Me.pnlPaymode.PerformLayout()
        Me.pnlCashInHand.ResumeLayout(False)
        Me.pnlCashInHand.PerformLayout()
        Me.pnlCheque.ResumeLayout(False)
        Me.pnlCheque.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlTax.ResumeLayout(False)
        Me.pnlTax.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.pnlQty.ResumeLayout(False)
        Me.pnlQty.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StiGroupBox1 As Stimulsoft.Controls.StiGroupBox
    Friend WithEvents lblTotalCharges As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents pnlMain As Panel
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents lblCurr1 As Label
    Friend WithEvents txtAmount As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents cboVendor As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboChargeDescription As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblMessage As Label
    Friend WithEvents worker As Timer
    Friend WithEvents lblSaveResults As Label
    Friend WithEvents btnAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents btnExit As Stimulsoft.Controls.StiButton
    Friend WithEvents btnDelete As Stimulsoft.Controls.StiButton
    Friend WithEvents ErrorProvider1 As ErrorProvider
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label2 As Label
    Friend WithEvents txtInvoiceNumber As TextBox
    Friend WithEvents dtpTransactionDate As DateTimePicker
    Friend WithEvents Label8 As Label
    Friend WithEvents lvResults As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents btnBills As Button
    Friend WithEvents Panel1 As Panel
    Friend WithEvents txtDescription As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents dtpPayByDate As DateTimePicker
    Friend WithEvents Label5 As Label
    Friend WithEvents chkbxIncl As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents pnlTax As Panel
    Friend WithEvents lblExpAmt As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblTaxAmt As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnCharges As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents pnlQty As Panel
    Friend WithEvents Label10 As Label
    Friend WithEvents txtCostPrice As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents txtQty As MaskedTextBox.MaskedTextBox
    Friend WithEvents pnlPaymode As Panel
    Friend WithEvents cboCashTransfer As Stimulsoft.Controls.StiComboBox
    Friend WithEvents pnlCashInHand As Panel
    Friend WithEvents Label13 As Label
    Friend WithEvents lblCashInHand As Label
    Friend WithEvents lblCashTransfer As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pnlCheque As Panel
    Friend WithEvents txtChequeNumber As MaskedTextBox.MaskedTextBox
    Friend WithEvents cboCashBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label11 As Label
    Friend WithEvents rbDirectPurchase As RadioButton
    Friend WithEvents rbCredit As RadioButton
    Friend WithEvents btnAddVendor As Stimulsoft.Controls.StiButton
    Friend WithEvents lblUnitMeasure As Label
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label12 As Label
End Class
