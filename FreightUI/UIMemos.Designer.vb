<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIMemos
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
        Me.dtIDFsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsOtherExpenses = New FreightUI.dsOtherExpenses()
        Me.dtCompanyDetailsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsFreight = New FreightUI.dsFreight()
        Me.dtDatesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsInvoice = New FreightUI.dsInvoice()
        Me.MySqlDataAdapter1 = New MySql.Data.MySqlClient.MySqlDataAdapter()
        Me.btnPrint = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnSaveMemo = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.pnlMain = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtAmount = New MaskedTextBox.MaskedTextBox()
        Me.KryptonLabel6 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.tabProjectExpenses = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.KryptonLabel11 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtMemoNotes = New System.Windows.Forms.TextBox()
        Me.tabCashRequest = New System.Windows.Forms.TabPage()
        Me.pnlCashCheque = New System.Windows.Forms.Panel()
        Me.rbCash = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.rbCheque = New System.Windows.Forms.RadioButton()
        Me.txtPayee = New System.Windows.Forms.TextBox()
        Me.txtChequeNo = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtPurpose = New System.Windows.Forms.TextBox()
        Me.cboBank = New Stimulsoft.Controls.StiComboBox()
        Me.TabTable = New System.Windows.Forms.TabPage()
        Me.btnDelete = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnAddToTable = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.txtItemDescription = New MaskedTextBox.MaskedTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtTableAmount = New MaskedTextBox.MaskedTextBox()
        Me.txtQty = New MaskedTextBox.MaskedTextBox()
        Me.txtChargeRate = New MaskedTextBox.MaskedTextBox()
        Me.lblQuantity = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lvTable = New System.Windows.Forms.ListView()
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader18 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lvStaffNew = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn107 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn1 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.chkbxAllStaff = New System.Windows.Forms.CheckBox()
        Me.KryptonLabel8 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.chkbxRequestApproval = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chkbxAllDept = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.btnAddMemoType = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel13 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtSubject = New System.Windows.Forms.TextBox()
        Me.KryptonLabel10 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.dtpMemoDate = New System.Windows.Forms.DateTimePicker()
        Me.lvDepts = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.KryptonLabel14 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel5 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.cboMemoType = New Stimulsoft.Controls.StiComboBox()
        Me.btnRefresh = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.dtpMemoDateTo = New System.Windows.Forms.DateTimePicker()
        Me.dtpMemoDateFrom = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cboDateRefresh = New Stimulsoft.Controls.StiComboBox()
        Me.btnDeleteMemo = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnCancel = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnUpdate = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        CType(Me.dtIDFsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnlMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain.SuspendLayout()
        Me.tabProjectExpenses.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.tabCashRequest.SuspendLayout()
        Me.pnlCashCheque.SuspendLayout()
        Me.TabTable.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.lvStaffNew, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dtIDFsBindingSource
        '
        Me.dtIDFsBindingSource.DataMember = "dtIDFs"
        Me.dtIDFsBindingSource.DataSource = Me.dsOtherExpenses
        '
        'dsOtherExpenses
        '
        Me.dsOtherExpenses.DataSetName = "dsOtherExpenses"
        Me.dsOtherExpenses.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtCompanyDetailsBindingSource
        '
        Me.dtCompanyDetailsBindingSource.DataMember = "dtCompanyDetails"
        Me.dtCompanyDetailsBindingSource.DataSource = Me.dsFreight
        '
        'dsFreight
        '
        Me.dsFreight.DataSetName = "dsFreight"
        Me.dsFreight.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'dtDatesBindingSource
        '
        Me.dtDatesBindingSource.DataMember = "dtDates"
        Me.dtDatesBindingSource.DataSource = Me.dsInvoice
        '
        'dsInvoice
        '
        Me.dsInvoice.DataSetName = "dsInvoice"
        Me.dsInvoice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MySqlDataAdapter1
        '
        Me.MySqlDataAdapter1.DeleteCommand = Nothing
        Me.MySqlDataAdapter1.InsertCommand = Nothing
        Me.MySqlDataAdapter1.SelectCommand = Nothing
        Me.MySqlDataAdapter1.UpdateCommand = Nothing
        '
        'btnPrint
        '
        Me.btnPrint.Enabled = False
        Me.btnPrint.Location = New System.Drawing.Point(843, 1)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(96, 28)
        Me.btnPrint.TabIndex = 103
        Me.btnPrint.Values.Text = "&Print Memo"
        '
        'btnSaveMemo
        '
        Me.btnSaveMemo.Location = New System.Drawing.Point(568, 490)
        Me.btnSaveMemo.Name = "btnSaveMemo"
        Me.btnSaveMemo.Size = New System.Drawing.Size(118, 33)
        Me.btnSaveMemo.TabIndex = 4
        Me.btnSaveMemo.Values.Text = "&Add"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.cboCurrency)
        Me.pnlMain.Controls.Add(Me.Label5)
        Me.pnlMain.Controls.Add(Me.txtAmount)
        Me.pnlMain.Controls.Add(Me.KryptonLabel6)
        Me.pnlMain.Controls.Add(Me.tabProjectExpenses)
        Me.pnlMain.Controls.Add(Me.GroupBox1)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(4, 189)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlMain.Size = New System.Drawing.Size(1065, 295)
        Me.pnlMain.TabIndex = 2
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboCurrency.Location = New System.Drawing.Point(881, 265)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(82, 21)
        Me.cboCurrency.TabIndex = 119
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(825, 268)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 13)
        Me.Label5.TabIndex = 120
        Me.Label5.Text = "Currency:"
        '
        'txtAmount
        '
        Me.txtAmount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAmount.Location = New System.Drawing.Point(668, 265)
        Me.txtAmount.Masked = CType(5, MaskedTextBox.Mask)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(143, 20)
        Me.txtAmount.TabIndex = 118
        Me.txtAmount.Text = "0"
        '
        'KryptonLabel6
        '
        Me.KryptonLabel6.Location = New System.Drawing.Point(563, 266)
        Me.KryptonLabel6.Name = "KryptonLabel6"
        Me.KryptonLabel6.Size = New System.Drawing.Size(105, 20)
        Me.KryptonLabel6.TabIndex = 117
        Me.KryptonLabel6.Values.Text = "Request Amount:"
        '
        'tabProjectExpenses
        '
        Me.tabProjectExpenses.Controls.Add(Me.TabPage3)
        Me.tabProjectExpenses.Controls.Add(Me.tabCashRequest)
        Me.tabProjectExpenses.Controls.Add(Me.TabTable)
        Me.tabProjectExpenses.Location = New System.Drawing.Point(563, 6)
        Me.tabProjectExpenses.Name = "tabProjectExpenses"
        Me.tabProjectExpenses.SelectedIndex = 0
        Me.tabProjectExpenses.Size = New System.Drawing.Size(498, 253)
        Me.tabProjectExpenses.TabIndex = 4
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.White
        Me.TabPage3.Controls.Add(Me.KryptonLabel11)
        Me.TabPage3.Controls.Add(Me.txtMemoNotes)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(490, 227)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "MEMO CONTENT"
        '
        'KryptonLabel11
        '
        Me.KryptonLabel11.Location = New System.Drawing.Point(6, 6)
        Me.KryptonLabel11.Name = "KryptonLabel11"
        Me.KryptonLabel11.Size = New System.Drawing.Size(84, 20)
        Me.KryptonLabel11.TabIndex = 102
        Me.KryptonLabel11.Values.Text = "Memo Notes:"
        '
        'txtMemoNotes
        '
        Me.txtMemoNotes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMemoNotes.Location = New System.Drawing.Point(6, 29)
        Me.txtMemoNotes.MaxLength = 2000
        Me.txtMemoNotes.Multiline = True
        Me.txtMemoNotes.Name = "txtMemoNotes"
        Me.txtMemoNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMemoNotes.Size = New System.Drawing.Size(478, 182)
        Me.txtMemoNotes.TabIndex = 112
        '
        'tabCashRequest
        '
        Me.tabCashRequest.Controls.Add(Me.pnlCashCheque)
        Me.tabCashRequest.Location = New System.Drawing.Point(4, 22)
        Me.tabCashRequest.Name = "tabCashRequest"
        Me.tabCashRequest.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCashRequest.Size = New System.Drawing.Size(490, 227)
        Me.tabCashRequest.TabIndex = 3
        Me.tabCashRequest.Text = "CASH/CHEQUE"
        Me.tabCashRequest.UseVisualStyleBackColor = True
        '
        'pnlCashCheque
        '
        Me.pnlCashCheque.Controls.Add(Me.rbCash)
        Me.pnlCashCheque.Controls.Add(Me.Label4)
        Me.pnlCashCheque.Controls.Add(Me.rbCheque)
        Me.pnlCashCheque.Controls.Add(Me.txtPayee)
        Me.pnlCashCheque.Controls.Add(Me.txtChequeNo)
        Me.pnlCashCheque.Controls.Add(Me.Label3)
        Me.pnlCashCheque.Controls.Add(Me.Label2)
        Me.pnlCashCheque.Controls.Add(Me.txtPurpose)
        Me.pnlCashCheque.Controls.Add(Me.cboBank)
        Me.pnlCashCheque.Location = New System.Drawing.Point(6, 8)
        Me.pnlCashCheque.Name = "pnlCashCheque"
        Me.pnlCashCheque.Size = New System.Drawing.Size(463, 204)
        Me.pnlCashCheque.TabIndex = 129
        '
        'rbCash
        '
        Me.rbCash.AutoSize = True
        Me.rbCash.Checked = True
        Me.rbCash.Location = New System.Drawing.Point(37, 11)
        Me.rbCash.Name = "rbCash"
        Me.rbCash.Size = New System.Drawing.Size(54, 17)
        Me.rbCash.TabIndex = 0
        Me.rbCash.TabStop = True
        Me.rbCash.Text = "CASH"
        Me.rbCash.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(34, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 15)
        Me.Label4.TabIndex = 128
        Me.Label4.Text = "Payee:"
        '
        'rbCheque
        '
        Me.rbCheque.AutoSize = True
        Me.rbCheque.Location = New System.Drawing.Point(113, 11)
        Me.rbCheque.Name = "rbCheque"
        Me.rbCheque.Size = New System.Drawing.Size(70, 17)
        Me.rbCheque.TabIndex = 1
        Me.rbCheque.Text = "CHEQUE"
        Me.rbCheque.UseVisualStyleBackColor = True
        '
        'txtPayee
        '
        Me.txtPayee.Location = New System.Drawing.Point(85, 50)
        Me.txtPayee.Name = "txtPayee"
        Me.txtPayee.Size = New System.Drawing.Size(283, 20)
        Me.txtPayee.TabIndex = 127
        '
        'txtChequeNo
        '
        Me.txtChequeNo.Location = New System.Drawing.Point(189, 10)
        Me.txtChequeNo.Name = "txtChequeNo"
        Me.txtChequeNo.Size = New System.Drawing.Size(142, 20)
        Me.txtChequeNo.TabIndex = 2
        Me.txtChequeNo.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(20, 121)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 126
        Me.Label3.Text = "Purpose:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(40, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 15)
        Me.Label2.TabIndex = 124
        Me.Label2.Text = "Bank:"
        '
        'txtPurpose
        '
        Me.txtPurpose.Location = New System.Drawing.Point(85, 121)
        Me.txtPurpose.Multiline = True
        Me.txtPurpose.Name = "txtPurpose"
        Me.txtPurpose.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPurpose.Size = New System.Drawing.Size(283, 80)
        Me.txtPurpose.TabIndex = 125
        '
        'cboBank
        '
        Me.cboBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBank.FormattingEnabled = True
        Me.cboBank.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboBank.Location = New System.Drawing.Point(85, 85)
        Me.cboBank.Name = "cboBank"
        Me.cboBank.Size = New System.Drawing.Size(283, 21)
        Me.cboBank.TabIndex = 123
        '
        'TabTable
        '
        Me.TabTable.Controls.Add(Me.btnDelete)
        Me.TabTable.Controls.Add(Me.btnAddToTable)
        Me.TabTable.Controls.Add(Me.txtItemDescription)
        Me.TabTable.Controls.Add(Me.Label10)
        Me.TabTable.Controls.Add(Me.Label9)
        Me.TabTable.Controls.Add(Me.txtTableAmount)
        Me.TabTable.Controls.Add(Me.txtQty)
        Me.TabTable.Controls.Add(Me.txtChargeRate)
        Me.TabTable.Controls.Add(Me.lblQuantity)
        Me.TabTable.Controls.Add(Me.Label22)
        Me.TabTable.Controls.Add(Me.lvTable)
        Me.TabTable.Location = New System.Drawing.Point(4, 22)
        Me.TabTable.Name = "TabTable"
        Me.TabTable.Padding = New System.Windows.Forms.Padding(3)
        Me.TabTable.Size = New System.Drawing.Size(490, 227)
        Me.TabTable.TabIndex = 4
        Me.TabTable.Text = "TABLE"
        Me.TabTable.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.Location = New System.Drawing.Point(428, 125)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(56, 30)
        Me.btnDelete.TabIndex = 116
        Me.btnDelete.Values.Text = "DELETE"
        '
        'btnAddToTable
        '
        Me.btnAddToTable.Location = New System.Drawing.Point(428, 8)
        Me.btnAddToTable.Name = "btnAddToTable"
        Me.btnAddToTable.Size = New System.Drawing.Size(56, 28)
        Me.btnAddToTable.TabIndex = 115
        Me.btnAddToTable.Values.Text = "ADD"
        '
        'txtItemDescription
        '
        Me.txtItemDescription.BackColor = System.Drawing.Color.White
        Me.txtItemDescription.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtItemDescription.Location = New System.Drawing.Point(99, 10)
        Me.txtItemDescription.Masked = CType(0, MaskedTextBox.Mask)
        Me.txtItemDescription.MaxLength = 50
        Me.txtItemDescription.Name = "txtItemDescription"
        Me.txtItemDescription.Size = New System.Drawing.Size(204, 20)
        Me.txtItemDescription.TabIndex = 103
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(7, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(86, 13)
        Me.Label10.TabIndex = 104
        Me.Label10.Text = "Item Description:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(257, 42)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 13)
        Me.Label9.TabIndex = 100
        Me.Label9.Text = "Amount:"
        '
        'txtTableAmount
        '
        Me.txtTableAmount.Location = New System.Drawing.Point(309, 39)
        Me.txtTableAmount.Masked = CType(5, MaskedTextBox.Mask)
        Me.txtTableAmount.MaxLength = 10
        Me.txtTableAmount.Name = "txtTableAmount"
        Me.txtTableAmount.Size = New System.Drawing.Size(101, 20)
        Me.txtTableAmount.TabIndex = 99
        '
        'txtQty
        '
        Me.txtQty.Location = New System.Drawing.Point(342, 9)
        Me.txtQty.Masked = CType(5, MaskedTextBox.Mask)
        Me.txtQty.MaxLength = 10
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Size = New System.Drawing.Size(69, 20)
        Me.txtQty.TabIndex = 97
        Me.txtQty.Text = "1"
        '
        'txtChargeRate
        '
        Me.txtChargeRate.BackColor = System.Drawing.Color.White
        Me.txtChargeRate.Location = New System.Drawing.Point(101, 36)
        Me.txtChargeRate.Masked = CType(5, MaskedTextBox.Mask)
        Me.txtChargeRate.MaxLength = 10
        Me.txtChargeRate.Name = "txtChargeRate"
        Me.txtChargeRate.Size = New System.Drawing.Size(112, 20)
        Me.txtChargeRate.TabIndex = 98
        '
        'lblQuantity
        '
        Me.lblQuantity.AutoSize = True
        Me.lblQuantity.BackColor = System.Drawing.Color.Transparent
        Me.lblQuantity.Location = New System.Drawing.Point(310, 12)
        Me.lblQuantity.Name = "lblQuantity"
        Me.lblQuantity.Size = New System.Drawing.Size(26, 13)
        Me.lblQuantity.TabIndex = 102
        Me.lblQuantity.Text = "Qty:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Location = New System.Drawing.Point(60, 39)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(33, 13)
        Me.Label22.TabIndex = 101
        Me.Label22.Text = "Rate:"
        '
        'lvTable
        '
        Me.lvTable.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader12, Me.ColumnHeader17, Me.ColumnHeader15, Me.ColumnHeader18})
        Me.lvTable.FullRowSelect = True
        Me.lvTable.GridLines = True
        Me.lvTable.HideSelection = False
        Me.lvTable.Location = New System.Drawing.Point(3, 74)
        Me.lvTable.MultiSelect = False
        Me.lvTable.Name = "lvTable"
        Me.lvTable.Size = New System.Drawing.Size(407, 147)
        Me.lvTable.TabIndex = 5
        Me.lvTable.UseCompatibleStateImageBehavior = False
        Me.lvTable.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Item Description"
        Me.ColumnHeader12.Width = 176
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "Qty"
        Me.ColumnHeader17.Width = 39
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "Rate"
        Me.ColumnHeader15.Width = 74
        '
        'ColumnHeader18
        '
        Me.ColumnHeader18.Text = "Amount"
        Me.ColumnHeader18.Width = 102
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lvStaffNew)
        Me.GroupBox1.Controls.Add(Me.chkbxAllStaff)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel8)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.chkbxRequestApproval)
        Me.GroupBox1.Controls.Add(Me.chkbxAllDept)
        Me.GroupBox1.Controls.Add(Me.btnAddMemoType)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel13)
        Me.GroupBox1.Controls.Add(Me.txtSubject)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel10)
        Me.GroupBox1.Controls.Add(Me.dtpMemoDate)
        Me.GroupBox1.Controls.Add(Me.lvDepts)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel14)
        Me.GroupBox1.Controls.Add(Me.KryptonLabel5)
        Me.GroupBox1.Controls.Add(Me.cboMemoType)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(557, 286)
        Me.GroupBox1.TabIndex = 102
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Memo Details"
        '
        'lvStaffNew
        '
        Me.lvStaffNew.AllColumns.Add(Me.OlvColumn107)
        Me.lvStaffNew.AllColumns.Add(Me.OlvColumn1)
        Me.lvStaffNew.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvStaffNew.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvStaffNew.CellEditEnterChangesRows = True
        Me.lvStaffNew.CellEditTabChangesRows = True
        Me.lvStaffNew.CellEditUseWholeCell = False
        Me.lvStaffNew.CheckBoxes = True
        Me.lvStaffNew.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn107, Me.OlvColumn1})
        Me.lvStaffNew.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvStaffNew.FullRowSelect = True
        Me.lvStaffNew.GridLines = True
        Me.lvStaffNew.HideSelection = False
        Me.lvStaffNew.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvStaffNew.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvStaffNew.Location = New System.Drawing.Point(285, 67)
        Me.lvStaffNew.Name = "lvStaffNew"
        Me.lvStaffNew.ShowGroups = False
        Me.lvStaffNew.Size = New System.Drawing.Size(272, 138)
        Me.lvStaffNew.TabIndex = 209
        Me.lvStaffNew.UseCellFormatEvents = True
        Me.lvStaffNew.UseCompatibleStateImageBehavior = False
        Me.lvStaffNew.View = System.Windows.Forms.View.Details
        '
        'OlvColumn107
        '
        Me.OlvColumn107.AspectName = "ToStaff.Fullname"
        Me.OlvColumn107.IsEditable = False
        Me.OlvColumn107.Text = "To Staff"
        Me.OlvColumn107.Width = 200
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "ToStaffCopy"
        Me.OlvColumn1.CheckBoxes = True
        Me.OlvColumn1.Text = "Copy"
        '
        'chkbxAllStaff
        '
        Me.chkbxAllStaff.AutoSize = True
        Me.chkbxAllStaff.Location = New System.Drawing.Point(285, 44)
        Me.chkbxAllStaff.Name = "chkbxAllStaff"
        Me.chkbxAllStaff.Size = New System.Drawing.Size(62, 17)
        Me.chkbxAllStaff.TabIndex = 119
        Me.chkbxAllStaff.Text = "All Staff"
        Me.chkbxAllStaff.UseVisualStyleBackColor = True
        '
        'KryptonLabel8
        '
        Me.KryptonLabel8.Location = New System.Drawing.Point(289, 18)
        Me.KryptonLabel8.Name = "KryptonLabel8"
        Me.KryptonLabel8.Size = New System.Drawing.Size(69, 20)
        Me.KryptonLabel8.TabIndex = 118
        Me.KryptonLabel8.Values.Text = "Valid Date:"
        Me.KryptonLabel8.Visible = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.CustomFormat = "ddd, dd MMM yyyy"
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DateTimePicker1.Location = New System.Drawing.Point(363, 16)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(188, 20)
        Me.DateTimePicker1.TabIndex = 117
        Me.DateTimePicker1.Visible = False
        '
        'chkbxRequestApproval
        '
        Me.chkbxRequestApproval.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxRequestApproval.Location = New System.Drawing.Point(418, 212)
        Me.chkbxRequestApproval.Name = "chkbxRequestApproval"
        Me.chkbxRequestApproval.Size = New System.Drawing.Size(120, 20)
        Me.chkbxRequestApproval.TabIndex = 116
        Me.chkbxRequestApproval.Text = "Request Approval"
        Me.chkbxRequestApproval.Values.Text = "Request Approval"
        '
        'chkbxAllDept
        '
        Me.chkbxAllDept.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxAllDept.Location = New System.Drawing.Point(13, 72)
        Me.chkbxAllDept.Name = "chkbxAllDept"
        Me.chkbxAllDept.Size = New System.Drawing.Size(73, 20)
        Me.chkbxAllDept.TabIndex = 115
        Me.chkbxAllDept.Text = "All Depts"
        Me.chkbxAllDept.Values.Text = "All Depts"
        '
        'btnAddMemoType
        '
        Me.btnAddMemoType.Location = New System.Drawing.Point(370, 212)
        Me.btnAddMemoType.Name = "btnAddMemoType"
        Me.btnAddMemoType.Size = New System.Drawing.Size(21, 25)
        Me.btnAddMemoType.TabIndex = 114
        Me.btnAddMemoType.Values.Text = "+"
        '
        'KryptonLabel13
        '
        Me.KryptonLabel13.Location = New System.Drawing.Point(28, 47)
        Me.KryptonLabel13.Name = "KryptonLabel13"
        Me.KryptonLabel13.Size = New System.Drawing.Size(57, 20)
        Me.KryptonLabel13.TabIndex = 113
        Me.KryptonLabel13.Values.Text = "To Dept:"
        '
        'txtSubject
        '
        Me.txtSubject.Location = New System.Drawing.Point(91, 243)
        Me.txtSubject.Multiline = True
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSubject.Size = New System.Drawing.Size(461, 32)
        Me.txtSubject.TabIndex = 111
        '
        'KryptonLabel10
        '
        Me.KryptonLabel10.Location = New System.Drawing.Point(13, 19)
        Me.KryptonLabel10.Name = "KryptonLabel10"
        Me.KryptonLabel10.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel10.TabIndex = 110
        Me.KryptonLabel10.Values.Text = "Memo Date:"
        '
        'dtpMemoDate
        '
        Me.dtpMemoDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpMemoDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpMemoDate.Location = New System.Drawing.Point(91, 18)
        Me.dtpMemoDate.Name = "dtpMemoDate"
        Me.dtpMemoDate.Size = New System.Drawing.Size(173, 20)
        Me.dtpMemoDate.TabIndex = 109
        '
        'lvDepts
        '
        Me.lvDepts.BackColor = System.Drawing.Color.White
        Me.lvDepts.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvDepts.CheckBoxes = True
        Me.lvDepts.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4})
        Me.lvDepts.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lvDepts.FullRowSelect = True
        Me.lvDepts.GridLines = True
        Me.lvDepts.HideSelection = False
        Me.lvDepts.Location = New System.Drawing.Point(91, 47)
        Me.lvDepts.MultiSelect = False
        Me.lvDepts.Name = "lvDepts"
        Me.lvDepts.Size = New System.Drawing.Size(188, 158)
        Me.lvDepts.TabIndex = 108
        Me.lvDepts.UseCompatibleStateImageBehavior = False
        Me.lvDepts.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "To Department"
        Me.ColumnHeader4.Width = 182
        '
        'KryptonLabel14
        '
        Me.KryptonLabel14.Location = New System.Drawing.Point(32, 243)
        Me.KryptonLabel14.Name = "KryptonLabel14"
        Me.KryptonLabel14.Size = New System.Drawing.Size(53, 20)
        Me.KryptonLabel14.TabIndex = 104
        Me.KryptonLabel14.Values.Text = "Subject:"
        '
        'KryptonLabel5
        '
        Me.KryptonLabel5.Location = New System.Drawing.Point(7, 212)
        Me.KryptonLabel5.Name = "KryptonLabel5"
        Me.KryptonLabel5.Size = New System.Drawing.Size(78, 20)
        Me.KryptonLabel5.TabIndex = 104
        Me.KryptonLabel5.Values.Text = "Memo Type:"
        '
        'cboMemoType
        '
        Me.cboMemoType.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboMemoType.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboMemoType.DisplayMember = "ChargeId"
        Me.cboMemoType.FormattingEnabled = True
        Me.cboMemoType.Location = New System.Drawing.Point(91, 212)
        Me.cboMemoType.Name = "cboMemoType"
        Me.cboMemoType.Size = New System.Drawing.Size(273, 21)
        Me.cboMemoType.Sorted = True
        Me.cboMemoType.TabIndex = 103
        Me.cboMemoType.ValueMember = "ChargeId"
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(695, 1)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(120, 26)
        Me.btnRefresh.TabIndex = 125
        Me.btnRefresh.Values.Text = "&Refresh"
        '
        'dtpMemoDateTo
        '
        Me.dtpMemoDateTo.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpMemoDateTo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpMemoDateTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpMemoDateTo.Location = New System.Drawing.Point(540, 6)
        Me.dtpMemoDateTo.Name = "dtpMemoDateTo"
        Me.dtpMemoDateTo.Size = New System.Drawing.Size(132, 20)
        Me.dtpMemoDateTo.TabIndex = 123
        '
        'dtpMemoDateFrom
        '
        Me.dtpMemoDateFrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpMemoDateFrom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpMemoDateFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpMemoDateFrom.Location = New System.Drawing.Point(352, 6)
        Me.dtpMemoDateFrom.Name = "dtpMemoDateFrom"
        Me.dtpMemoDateFrom.Size = New System.Drawing.Size(133, 20)
        Me.dtpMemoDateFrom.TabIndex = 124
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(510, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 15)
        Me.Label1.TabIndex = 120
        Me.Label1.Text = "To:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(307, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 15)
        Me.Label7.TabIndex = 121
        Me.Label7.Text = "From:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(13, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 15)
        Me.Label8.TabIndex = 122
        Me.Label8.Text = "Dates:"
        '
        'cboDateRefresh
        '
        Me.cboDateRefresh.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDateRefresh.FormattingEnabled = True
        Me.cboDateRefresh.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDateRefresh.Location = New System.Drawing.Point(62, 6)
        Me.cboDateRefresh.Name = "cboDateRefresh"
        Me.cboDateRefresh.Size = New System.Drawing.Size(196, 21)
        Me.cboDateRefresh.TabIndex = 119
        '
        'btnDeleteMemo
        '
        Me.btnDeleteMemo.Enabled = False
        Me.btnDeleteMemo.Location = New System.Drawing.Point(971, 1)
        Me.btnDeleteMemo.Name = "btnDeleteMemo"
        Me.btnDeleteMemo.Size = New System.Drawing.Size(96, 28)
        Me.btnDeleteMemo.TabIndex = 118
        Me.btnDeleteMemo.Values.Text = "&Delete Memo"
        '
        'lvResults
        '
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader8, Me.ColumnHeader10})
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(11, 32)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(1056, 151)
        Me.lvResults.TabIndex = 5
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Memo Type"
        Me.ColumnHeader1.Width = 135
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Date"
        Me.ColumnHeader5.Width = 103
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "From Dept"
        Me.ColumnHeader6.Width = 110
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "From Staff"
        Me.ColumnHeader2.Width = 109
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Text"
        Me.ColumnHeader3.Width = 305
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Amount"
        Me.ColumnHeader8.Width = 122
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Memo Status"
        Me.ColumnHeader10.Width = 162
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(885, 490)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 33)
        Me.btnCancel.TabIndex = 126
        Me.btnCancel.Values.Text = "&Cancel"
        '
        'btnUpdate
        '
        Me.btnUpdate.Enabled = False
        Me.btnUpdate.Location = New System.Drawing.Point(724, 490)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(118, 33)
        Me.btnUpdate.TabIndex = 127
        Me.btnUpdate.Values.Text = "&Update"
        '
        'UIMemos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1070, 552)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.lvResults)
        Me.Controls.Add(Me.dtpMemoDateTo)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnSaveMemo)
        Me.Controls.Add(Me.btnDeleteMemo)
        Me.Controls.Add(Me.dtpMemoDateFrom)
        Me.Controls.Add(Me.cboDateRefresh)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Name = "UIMemos"
        Me.Text = "Memos"
        CType(Me.dtIDFsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsOtherExpenses, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtCompanyDetailsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtDatesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsInvoice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnlMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.tabProjectExpenses.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.tabCashRequest.ResumeLayout(False)
        Me.pnlCashCheque.ResumeLayout(False)
        Me.pnlCashCheque.PerformLayout()
        Me.TabTable.ResumeLayout(False)
        Me.TabTable.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.lvStaffNew, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtIDFsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsOtherExpenses As FreightUI.dsOtherExpenses
    Friend WithEvents dtCompanyDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsFreight As FreightUI.dsFreight
    Friend WithEvents dtDatesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dsInvoice As FreightUI.dsInvoice
    Private WithEvents MySqlDataAdapter1 As MySql.Data.MySqlClient.MySqlDataAdapter
    Friend WithEvents pnlMain As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnSaveMemo As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents tabProjectExpenses As System.Windows.Forms.TabControl
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboMemoType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lvDepts As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtSubject As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpMemoDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtMemoNotes As System.Windows.Forms.TextBox
    Friend WithEvents KryptonLabel11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents KryptonLabel14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnPrint As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnAddMemoType As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents chkbxAllDept As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents chkbxRequestApproval As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnDeleteMemo As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpMemoDateTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpMemoDateFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboDateRefresh As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnRefresh As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnCancel As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnUpdate As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtAmount As MaskedTextBox.MaskedTextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents tabCashRequest As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPayee As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPurpose As System.Windows.Forms.TextBox
    Friend WithEvents cboBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtChequeNo As System.Windows.Forms.TextBox
    Friend WithEvents rbCheque As System.Windows.Forms.RadioButton
    Friend WithEvents rbCash As System.Windows.Forms.RadioButton
    Friend WithEvents pnlCashCheque As System.Windows.Forms.Panel
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents chkbxAllStaff As System.Windows.Forms.CheckBox
    Friend WithEvents TabTable As System.Windows.Forms.TabPage
    Friend WithEvents lvTable As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader17 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader18 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnAddToTable As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtItemDescription As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtTableAmount As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtQty As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtChargeRate As MaskedTextBox.MaskedTextBox
    Friend WithEvents lblQuantity As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents btnDelete As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lvStaffNew As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn107 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
End Class
