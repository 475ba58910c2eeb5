<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddBill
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
        Me.lnkAllConsignees = New System.Windows.Forms.LinkLabel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cboVendorList = New Stimulsoft.Controls.StiComboBox()
        Me.lvBills = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn9 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn4 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn2 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn5 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn3 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn8 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtChargeDescription = New System.Windows.Forms.TextBox()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtBillCurRate = New MaskedTextBox.MaskedTextBox()
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnAddExpenses = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnAgents = New System.Windows.Forms.Button()
        Me.cboVendor = New Stimulsoft.Controls.StiComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.dtpPayByDate = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dtpTransactionDate = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtInvoiceNumber = New System.Windows.Forms.TextBox()
        Me.lblCurr1 = New System.Windows.Forms.Label()
        Me.txtAmount = New MaskedTextBox.MaskedTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboChargeDescription = New Stimulsoft.Controls.StiComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cboAccountsPayable = New Stimulsoft.Controls.StiComboBox()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.btnExit = New Stimulsoft.Controls.StiButton()
        Me.btnDelete = New Stimulsoft.Controls.StiButton()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteBillToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PayBillToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StiGroupBox1.SuspendLayout
        CType(Me.lvBills,System.ComponentModel.ISupportInitialize).BeginInit
        Me.GroupBox1.SuspendLayout
        Me.pnlMain.SuspendLayout
        Me.GroupBox3.SuspendLayout
        Me.GroupBox2.SuspendLayout
        CType(Me.ErrorProvider1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.ContextMenuStrip1.SuspendLayout
        Me.SuspendLayout
        '
        'StiGroupBox1
        '
        Me.StiGroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.StiGroupBox1.Controls.Add(Me.lnkAllConsignees)
        Me.StiGroupBox1.Controls.Add(Me.Label9)
        Me.StiGroupBox1.Controls.Add(Me.cboVendorList)
        Me.StiGroupBox1.Controls.Add(Me.lvBills)
        Me.StiGroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.StiGroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.StiGroupBox1.Location = New System.Drawing.Point(417, 12)
        Me.StiGroupBox1.Name = "StiGroupBox1"
        Me.StiGroupBox1.Padding = New System.Windows.Forms.Padding(6, 16, 6, 6)
        Me.StiGroupBox1.Size = New System.Drawing.Size(708, 492)
        Me.StiGroupBox1.TabIndex = 79
        Me.StiGroupBox1.Text = "Bill Details:"
        '
        'lnkAllConsignees
        '
        Me.lnkAllConsignees.AutoSize = true
        Me.lnkAllConsignees.Location = New System.Drawing.Point(86, 48)
        Me.lnkAllConsignees.Name = "lnkAllConsignees"
        Me.lnkAllConsignees.Size = New System.Drawing.Size(97, 16)
        Me.lnkAllConsignees.TabIndex = 137
        Me.lnkAllConsignees.TabStop = true
        Me.lnkAllConsignees.Text = "All Consignees"
        '
        'Label9
        '
        Me.Label9.AutoSize = true
        Me.Label9.Location = New System.Drawing.Point(9, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(74, 16)
        Me.Label9.TabIndex = 136
        Me.Label9.Text = "Vendor List"
        '
        'cboVendorList
        '
        Me.cboVendorList.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboVendorList.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboVendorList.FormattingEnabled = true
        Me.cboVendorList.Location = New System.Drawing.Point(89, 17)
        Me.cboVendorList.Name = "cboVendorList"
        Me.cboVendorList.Size = New System.Drawing.Size(610, 23)
        Me.cboVendorList.Sorted = true
        Me.cboVendorList.TabIndex = 135
        '
        'lvBills
        '
        Me.lvBills.AllColumns.Add(Me.OlvColumn9)
        Me.lvBills.AllColumns.Add(Me.OlvColumn4)
        Me.lvBills.AllColumns.Add(Me.OlvColumn2)
        Me.lvBills.AllColumns.Add(Me.OlvColumn5)
        Me.lvBills.AllColumns.Add(Me.OlvColumn3)
        Me.lvBills.AllColumns.Add(Me.OlvColumn1)
        Me.lvBills.AllColumns.Add(Me.OlvColumn8)
        Me.lvBills.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right,System.Windows.Forms.AnchorStyles)
        Me.lvBills.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvBills.CellEditUseWholeCell = false
        Me.lvBills.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn9, Me.OlvColumn4, Me.OlvColumn2, Me.OlvColumn5, Me.OlvColumn3, Me.OlvColumn1, Me.OlvColumn8})
        Me.lvBills.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lvBills.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvBills.FullRowSelect = true
        Me.lvBills.GridLines = true
        Me.lvBills.HideSelection = false
        Me.lvBills.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvBills.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvBills.Location = New System.Drawing.Point(5, 71)
        Me.lvBills.Name = "lvBills"
        Me.lvBills.Size = New System.Drawing.Size(697, 405)
        Me.lvBills.TabIndex = 134
        Me.lvBills.UseCompatibleStateImageBehavior = false
        Me.lvBills.View = System.Windows.Forms.View.Details
        '
        'OlvColumn9
        '
        Me.OlvColumn9.AspectName = "Currency.currencysymbol"
        Me.OlvColumn9.AspectToStringFormat = ""
        Me.OlvColumn9.IsEditable = false
        Me.OlvColumn9.Text = "Cur"
        Me.OlvColumn9.Width = 39
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "BillDate"
        Me.OlvColumn4.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn4.Text = "Date"
        Me.OlvColumn4.Width = 100
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "shippingagent.name"
        Me.OlvColumn2.Text = "Vendor"
        Me.OlvColumn2.Width = 200
        '
        'OlvColumn5
        '
        Me.OlvColumn5.AspectName = "Billchargetype.chargename"
        Me.OlvColumn5.Text = "Charge"
        Me.OlvColumn5.Width = 150
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "Billdescription"
        Me.OlvColumn3.Text = "Description"
        Me.OlvColumn3.Width = 160
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "BillInvoicenumber"
        Me.OlvColumn1.Text = "Bill Ref#"
        Me.OlvColumn1.Width = 100
        '
        'OlvColumn8
        '
        Me.OlvColumn8.AspectName = "Billamount"
        Me.OlvColumn8.IsEditable = false
        Me.OlvColumn8.Text = "Bill Amount"
        Me.OlvColumn8.Width = 100
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pnlMain)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.cboAccountsPayable)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(412, 437)
        Me.GroupBox1.TabIndex = 75
        Me.GroupBox1.TabStop = false
        Me.GroupBox1.Text = "Bill Details"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.txtChargeDescription)
        Me.pnlMain.Controls.Add(Me.KryptonLabel3)
        Me.pnlMain.Controls.Add(Me.txtBillCurRate)
        Me.pnlMain.Controls.Add(Me.cboCurrency)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.btnAddExpenses)
        Me.pnlMain.Controls.Add(Me.GroupBox3)
        Me.pnlMain.Controls.Add(Me.GroupBox2)
        Me.pnlMain.Controls.Add(Me.lblCurr1)
        Me.pnlMain.Controls.Add(Me.txtAmount)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.cboChargeDescription)
        Me.pnlMain.Enabled = false
        Me.pnlMain.Location = New System.Drawing.Point(6, 18)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(400, 352)
        Me.pnlMain.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.AutoSize = true
        Me.Label6.Location = New System.Drawing.Point(3, 281)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 13)
        Me.Label6.TabIndex = 190
        Me.Label6.Text = "Description:"
        '
        'txtChargeDescription
        '
        Me.txtChargeDescription.Location = New System.Drawing.Point(72, 277)
        Me.txtChargeDescription.Name = "txtChargeDescription"
        Me.txtChargeDescription.Size = New System.Drawing.Size(325, 20)
        Me.txtChargeDescription.TabIndex = 88
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(181, 10)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(49, 20)
        Me.KryptonLabel3.TabIndex = 189
        Me.KryptonLabel3.Values.Text = "FxRate:"
        '
        'txtBillCurRate
        '
        Me.txtBillCurRate.Location = New System.Drawing.Point(234, 10)
        Me.txtBillCurRate.Masked = MaskedTextBox.Mask.Decimal
        Me.txtBillCurRate.MaxLength = 10
        Me.txtBillCurRate.Name = "txtBillCurRate"
        Me.txtBillCurRate.Size = New System.Drawing.Size(56, 20)
        Me.txtBillCurRate.TabIndex = 188
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.ForeColor = System.Drawing.Color.Red
        Me.cboCurrency.FormattingEnabled = true
        Me.cboCurrency.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboCurrency.Location = New System.Drawing.Point(76, 9)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(91, 21)
        Me.cboCurrency.TabIndex = 102
        '
        'Label5
        '
        Me.Label5.AutoSize = true
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(3, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 15)
        Me.Label5.TabIndex = 103
        Me.Label5.Text = "Currency:"
        '
        'btnAddExpenses
        '
        Me.btnAddExpenses.Location = New System.Drawing.Point(375, 226)
        Me.btnAddExpenses.Name = "btnAddExpenses"
        Me.btnAddExpenses.Size = New System.Drawing.Size(20, 20)
        Me.btnAddExpenses.TabIndex = 76
        Me.btnAddExpenses.Text = "+"
        Me.btnAddExpenses.UseVisualStyleBackColor = true
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnAgents)
        Me.GroupBox3.Controls.Add(Me.cboVendor)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 54)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(394, 53)
        Me.GroupBox3.TabIndex = 76
        Me.GroupBox3.TabStop = false
        Me.GroupBox3.Text = "Select vendor"
        '
        'btnAgents
        '
        Me.btnAgents.Location = New System.Drawing.Point(368, 25)
        Me.btnAgents.Name = "btnAgents"
        Me.btnAgents.Size = New System.Drawing.Size(20, 20)
        Me.btnAgents.TabIndex = 77
        Me.btnAgents.Text = "+"
        Me.btnAgents.UseVisualStyleBackColor = true
        '
        'cboVendor
        '
        Me.cboVendor.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboVendor.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboVendor.FormattingEnabled = true
        Me.cboVendor.Location = New System.Drawing.Point(65, 23)
        Me.cboVendor.Name = "cboVendor"
        Me.cboVendor.Size = New System.Drawing.Size(297, 21)
        Me.cboVendor.Sorted = true
        Me.cboVendor.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = true
        Me.Label4.Location = New System.Drawing.Point(5, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Apply To:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.dtpPayByDate)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.dtpTransactionDate)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.txtInvoiceNumber)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 113)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(388, 115)
        Me.GroupBox2.TabIndex = 73
        Me.GroupBox2.TabStop = false
        Me.GroupBox2.Text = "Details"
        '
        'dtpPayByDate
        '
        Me.dtpPayByDate.CustomFormat = "dd / MM / yyyy"
        Me.dtpPayByDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpPayByDate.Location = New System.Drawing.Point(104, 85)
        Me.dtpPayByDate.Name = "dtpPayByDate"
        Me.dtpPayByDate.Size = New System.Drawing.Size(123, 20)
        Me.dtpPayByDate.TabIndex = 89
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Location = New System.Drawing.Point(47, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 13)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "Pay Date:"
        '
        'dtpTransactionDate
        '
        Me.dtpTransactionDate.CustomFormat = "dd / MM / yyyy"
        Me.dtpTransactionDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTransactionDate.Location = New System.Drawing.Point(104, 55)
        Me.dtpTransactionDate.Name = "dtpTransactionDate"
        Me.dtpTransactionDate.Size = New System.Drawing.Size(123, 20)
        Me.dtpTransactionDate.TabIndex = 86
        '
        'Label8
        '
        Me.Label8.AutoSize = true
        Me.Label8.Location = New System.Drawing.Point(30, 59)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(71, 13)
        Me.Label8.TabIndex = 85
        Me.Label8.Text = "Invoice Date:"
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Location = New System.Drawing.Point(16, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 13)
        Me.Label2.TabIndex = 75
        Me.Label2.Text = "Invoice Number:"
        '
        'txtInvoiceNumber
        '
        Me.txtInvoiceNumber.Location = New System.Drawing.Point(104, 19)
        Me.txtInvoiceNumber.Name = "txtInvoiceNumber"
        Me.txtInvoiceNumber.Size = New System.Drawing.Size(256, 20)
        Me.txtInvoiceNumber.TabIndex = 71
        '
        'lblCurr1
        '
        Me.lblCurr1.AutoSize = true
        Me.lblCurr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblCurr1.Location = New System.Drawing.Point(214, 312)
        Me.lblCurr1.Name = "lblCurr1"
        Me.lblCurr1.Size = New System.Drawing.Size(55, 16)
        Me.lblCurr1.TabIndex = 70
        Me.lblCurr1.Text = "Label13"
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(76, 310)
        Me.txtAmount.Masked = MaskedTextBox.Mask.Decimal
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(132, 20)
        Me.txtAmount.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = true
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label7.Location = New System.Drawing.Point(15, 314)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 16)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Amount:"
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Location = New System.Drawing.Point(3, 232)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "Expense Item"
        '
        'cboChargeDescription
        '
        Me.cboChargeDescription.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboChargeDescription.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboChargeDescription.FormattingEnabled = true
        Me.cboChargeDescription.Location = New System.Drawing.Point(3, 250)
        Me.cboChargeDescription.Name = "cboChargeDescription"
        Me.cboChargeDescription.Size = New System.Drawing.Size(394, 21)
        Me.cboChargeDescription.TabIndex = 3
        '
        'Label17
        '
        Me.Label17.AutoSize = true
        Me.Label17.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 386)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(105, 15)
        Me.Label17.TabIndex = 83
        Me.Label17.Text = "Account Payable:"
        '
        'cboAccountsPayable
        '
        Me.cboAccountsPayable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAccountsPayable.FormattingEnabled = true
        Me.cboAccountsPayable.Location = New System.Drawing.Point(6, 404)
        Me.cboAccountsPayable.Name = "cboAccountsPayable"
        Me.cboAccountsPayable.Size = New System.Drawing.Size(400, 21)
        Me.cboAccountsPayable.TabIndex = 87
        '
        'lblMessage
        '
        Me.lblMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblMessage.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(423, 397)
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
        Me.lblSaveResults.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(650, 397)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(185, 23)
        Me.lblSaveResults.TabIndex = 81
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Image = Nothing
        Me.btnAdd.Location = New System.Drawing.Point(9, 462)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(101, 42)
        Me.btnAdd.TabIndex = 76
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = true
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.Image = Nothing
        Me.btnExit.Location = New System.Drawing.Point(270, 462)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(74, 42)
        Me.btnExit.TabIndex = 78
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = true
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Enabled = false
        Me.btnDelete.Image = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(143, 462)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(89, 42)
        Me.btnDelete.TabIndex = 77
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = true
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PayBillToolStripMenuItem, Me.DeleteBillToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(181, 70)
        '
        'DeleteBillToolStripMenuItem
        '
        Me.DeleteBillToolStripMenuItem.Name = "DeleteBillToolStripMenuItem"
        Me.DeleteBillToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.DeleteBillToolStripMenuItem.Text = "Delete Bill"
        '
        'PayBillToolStripMenuItem
        '
        Me.PayBillToolStripMenuItem.Name = "PayBillToolStripMenuItem"
        Me.PayBillToolStripMenuItem.Size = New System.Drawing.Size(126, 22)
        Me.PayBillToolStripMenuItem.Text = "Pay Bill"
        '
        'AddBill
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1137, 516)
        Me.Controls.Add(Me.StiGroupBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnDelete)
        Me.Name = "AddBill"
        Me.ShowInTaskbar = false
        Me.Text = "Can only Update the Bill Date, and Bill Number"
        Me.StiGroupBox1.ResumeLayout(false)
        Me.StiGroupBox1.PerformLayout
        CType(Me.lvBills,System.ComponentModel.ISupportInitialize).EndInit
        Me.GroupBox1.ResumeLayout(false)
        Me.GroupBox1.PerformLayout
        Me.pnlMain.ResumeLayout(false)
        Me.pnlMain.PerformLayout
        Me.GroupBox3.ResumeLayout(false)
        Me.GroupBox3.PerformLayout
        Me.GroupBox2.ResumeLayout(false)
        Me.GroupBox2.PerformLayout
        CType(Me.ErrorProvider1,System.ComponentModel.ISupportInitialize).EndInit
        Me.ContextMenuStrip1.ResumeLayout(false)
        Me.ResumeLayout(false)

End Sub

    Friend WithEvents StiGroupBox1 As Stimulsoft.Controls.StiGroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCurr1 As System.Windows.Forms.Label
    Friend WithEvents txtAmount As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboVendor As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboChargeDescription As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents btnAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents btnExit As Stimulsoft.Controls.StiButton
    Friend WithEvents btnDelete As Stimulsoft.Controls.StiButton
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceNumber As System.Windows.Forms.TextBox
    Friend WithEvents dtpTransactionDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnAddExpenses As System.Windows.Forms.Button
    Friend WithEvents btnAgents As System.Windows.Forms.Button
    Friend WithEvents cboAccountsPayable As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtBillCurRate As MaskedTextBox.MaskedTextBox
    Friend WithEvents dtpPayByDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lvBills As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn9 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn8 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtChargeDescription As System.Windows.Forms.TextBox
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents cboVendorList As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lnkAllConsignees As System.Windows.Forms.LinkLabel
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteBillToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PayBillToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
