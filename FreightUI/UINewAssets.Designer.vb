<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UINewAssets
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pnlMain = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.pnlCharges = New System.Windows.Forms.Panel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnAddExpenses = New System.Windows.Forms.Button()
        Me.cboExpDescription = New Stimulsoft.Controls.StiComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.pnlBank = New System.Windows.Forms.Panel()
        Me.txtChequeNumber = New MaskedTextBox.MaskedTextBox()
        Me.cboCashBank = New Stimulsoft.Controls.StiComboBox()
        Me.pnlCashTransfer = New System.Windows.Forms.Panel()
        Me.cboCashTransfer = New Stimulsoft.Controls.StiComboBox()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.btnAccounts = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.cboSaleAccount = New Stimulsoft.Controls.StiComboBox()
        Me.cboDeprExpensesAccount = New Stimulsoft.Controls.StiComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.cboAccumDepreciationAccount = New Stimulsoft.Controls.StiComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.cboAssetAccount = New Stimulsoft.Controls.StiComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chkxDiscarded = New System.Windows.Forms.CheckBox()
        Me.txtAmt = New MaskedTextBox.MaskedTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtDeprPercent = New MaskedTextBox.MaskedTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtUsefulLife = New MaskedTextBox.MaskedTextBox()
        Me.txtSalvageValue = New MaskedTextBox.MaskedTextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.KryptonLabel9 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtBillCurRate = New MaskedTextBox.MaskedTextBox()
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.btnVendor = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnAssetType = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.cboFixedAssetType = New Stimulsoft.Controls.StiComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtDescription = New MaskedTextBox.MaskedTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dtpWarrantyDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpDateAcquired = New System.Windows.Forms.DateTimePicker()
        Me.cboVendor = New Stimulsoft.Controls.StiComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.gbxLocation = New System.Windows.Forms.GroupBox()
        Me.btnDepartment = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnBranch = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.cboEmployee = New Stimulsoft.Controls.StiComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cboDepartment = New Stimulsoft.Controls.StiComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboBranch = New Stimulsoft.Controls.StiComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblDiscarded = New System.Windows.Forms.Label()
        Me.txtAssetCode = New MaskedTextBox.MaskedTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtRegNo = New MaskedTextBox.MaskedTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txtSerialNo = New MaskedTextBox.MaskedTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtNotes = New MaskedTextBox.MaskedTextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.pnlCommands = New System.Windows.Forms.Panel()
        Me.btnExit = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnDelete = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.btnAdd = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.tmrSearcher = New System.Windows.Forms.Timer(Me.components)
        Me.page_reload = New System.Windows.Forms.Timer(Me.components)
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        CType(Me.pnlMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain.SuspendLayout()
        Me.pnlCharges.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.pnlBank.SuspendLayout()
        Me.pnlCashTransfer.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.gbxLocation.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlCommands.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.pnlCharges)
        Me.pnlMain.Controls.Add(Me.lblSaveResults)
        Me.pnlMain.Controls.Add(Me.GroupBox4)
        Me.pnlMain.Controls.Add(Me.GroupBox3)
        Me.pnlMain.Controls.Add(Me.GroupBox2)
        Me.pnlMain.Controls.Add(Me.gbxLocation)
        Me.pnlMain.Controls.Add(Me.GroupBox1)
        Me.pnlMain.Controls.Add(Me.txtNotes)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(1, 1)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelClient
        Me.pnlMain.Size = New System.Drawing.Size(967, 449)
        Me.pnlMain.StateCommon.Color1 = System.Drawing.Color.White
        Me.pnlMain.TabIndex = 5
        '
        'pnlCharges
        '
        Me.pnlCharges.Controls.Add(Me.KryptonLabel2)
        Me.pnlCharges.Controls.Add(Me.btnAddExpenses)
        Me.pnlCharges.Controls.Add(Me.cboExpDescription)
        Me.pnlCharges.Controls.Add(Me.Label22)
        Me.pnlCharges.Location = New System.Drawing.Point(7, 388)
        Me.pnlCharges.Name = "pnlCharges"
        Me.pnlCharges.Size = New System.Drawing.Size(490, 51)
        Me.pnlCharges.TabIndex = 163
        Me.pnlCharges.Visible = False
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(11, 28)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(439, 20)
        Me.KryptonLabel2.TabIndex = 10
        Me.KryptonLabel2.Values.Text = "Fixed Asset Account Charges. Bill needs to be approved at BILL MANAGEMENT"
        '
        'btnAddExpenses
        '
        Me.btnAddExpenses.Location = New System.Drawing.Point(445, 6)
        Me.btnAddExpenses.Name = "btnAddExpenses"
        Me.btnAddExpenses.Size = New System.Drawing.Size(30, 20)
        Me.btnAddExpenses.TabIndex = 8
        Me.btnAddExpenses.Text = "+"
        Me.btnAddExpenses.UseVisualStyleBackColor = True
        '
        'cboExpDescription
        '
        Me.cboExpDescription.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cboExpDescription.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.cboExpDescription.DisplayMember = "id"
        Me.cboExpDescription.FormattingEnabled = True
        Me.cboExpDescription.Location = New System.Drawing.Point(111, 5)
        Me.cboExpDescription.Name = "cboExpDescription"
        Me.cboExpDescription.Size = New System.Drawing.Size(330, 21)
        Me.cboExpDescription.Sorted = True
        Me.cboExpDescription.TabIndex = 7
        Me.cboExpDescription.ValueMember = "id"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(13, 8)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(97, 13)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "Bill Description:"
        '
        'lblSaveResults
        '
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(11, 393)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(280, 39)
        Me.lblSaveResults.TabIndex = 98
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.Controls.Add(Me.pnlBank)
        Me.GroupBox4.Controls.Add(Me.pnlCashTransfer)
        Me.GroupBox4.Controls.Add(Me.btnAccounts)
        Me.GroupBox4.Controls.Add(Me.cboSaleAccount)
        Me.GroupBox4.Controls.Add(Me.cboDeprExpensesAccount)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.cboAccumDepreciationAccount)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.cboAssetAccount)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.ShapeContainer1)
        Me.GroupBox4.Location = New System.Drawing.Point(297, 213)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(662, 233)
        Me.GroupBox4.TabIndex = 165
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Account Details"
        '
        'pnlBank
        '
        Me.pnlBank.Controls.Add(Me.txtChequeNumber)
        Me.pnlBank.Controls.Add(Me.cboCashBank)
        Me.pnlBank.Location = New System.Drawing.Point(149, 177)
        Me.pnlBank.Name = "pnlBank"
        Me.pnlBank.Size = New System.Drawing.Size(419, 38)
        Me.pnlBank.TabIndex = 162
        Me.pnlBank.Visible = False
        '
        'txtChequeNumber
        '
        Me.txtChequeNumber.Location = New System.Drawing.Point(214, 7)
        Me.txtChequeNumber.Masked = MaskedTextBox.Mask.Characters
        Me.txtChequeNumber.MaxLength = 100
        Me.txtChequeNumber.Name = "txtChequeNumber"
        Me.txtChequeNumber.Size = New System.Drawing.Size(155, 20)
        Me.txtChequeNumber.TabIndex = 161
        '
        'cboCashBank
        '
        Me.cboCashBank.DisplayMember = "Cash"
        Me.cboCashBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashBank.FormattingEnabled = True
        Me.cboCashBank.Location = New System.Drawing.Point(12, 6)
        Me.cboCashBank.Name = "cboCashBank"
        Me.cboCashBank.Size = New System.Drawing.Size(191, 21)
        Me.cboCashBank.TabIndex = 53
        Me.cboCashBank.Visible = False
        '
        'pnlCashTransfer
        '
        Me.pnlCashTransfer.Controls.Add(Me.cboCashTransfer)
        Me.pnlCashTransfer.Controls.Add(Me.KryptonLabel1)
        Me.pnlCashTransfer.Location = New System.Drawing.Point(6, 142)
        Me.pnlCashTransfer.Name = "pnlCashTransfer"
        Me.pnlCashTransfer.Size = New System.Drawing.Size(656, 30)
        Me.pnlCashTransfer.TabIndex = 166
        '
        'cboCashTransfer
        '
        Me.cboCashTransfer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashTransfer.FormattingEnabled = True
        Me.cboCashTransfer.Location = New System.Drawing.Point(143, 7)
        Me.cboCashTransfer.Name = "cboCashTransfer"
        Me.cboCashTransfer.Size = New System.Drawing.Size(407, 21)
        Me.cboCashTransfer.TabIndex = 47
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(4, 7)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(136, 20)
        Me.KryptonLabel1.TabIndex = 52
        Me.KryptonLabel1.Values.Text = "Cash Transfer (Cr. A/C):"
        '
        'btnAccounts
        '
        Me.btnAccounts.Location = New System.Drawing.Point(9, 177)
        Me.btnAccounts.Name = "btnAccounts"
        Me.btnAccounts.Size = New System.Drawing.Size(100, 26)
        Me.btnAccounts.TabIndex = 54
        Me.btnAccounts.Values.Text = "Accounts..."
        '
        'cboSaleAccount
        '
        Me.cboSaleAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSaleAccount.FormattingEnabled = True
        Me.cboSaleAccount.Location = New System.Drawing.Point(168, 112)
        Me.cboSaleAccount.Name = "cboSaleAccount"
        Me.cboSaleAccount.Size = New System.Drawing.Size(407, 21)
        Me.cboSaleAccount.TabIndex = 47
        '
        'cboDeprExpensesAccount
        '
        Me.cboDeprExpensesAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDeprExpensesAccount.FormattingEnabled = True
        Me.cboDeprExpensesAccount.Location = New System.Drawing.Point(168, 81)
        Me.cboDeprExpensesAccount.Name = "cboDeprExpensesAccount"
        Me.cboDeprExpensesAccount.Size = New System.Drawing.Size(407, 21)
        Me.cboDeprExpensesAccount.TabIndex = 47
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(81, 115)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 15)
        Me.Label19.TabIndex = 50
        Me.Label19.Text = "Sale Account:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(21, 83)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(142, 15)
        Me.Label18.TabIndex = 50
        Me.Label18.Text = "Depr. Expenses Account:"
        '
        'cboAccumDepreciationAccount
        '
        Me.cboAccumDepreciationAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAccumDepreciationAccount.FormattingEnabled = True
        Me.cboAccumDepreciationAccount.Location = New System.Drawing.Point(168, 50)
        Me.cboAccumDepreciationAccount.Name = "cboAccumDepreciationAccount"
        Me.cboAccumDepreciationAccount.Size = New System.Drawing.Size(407, 21)
        Me.cboAccumDepreciationAccount.TabIndex = 47
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 52)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(158, 15)
        Me.Label17.TabIndex = 50
        Me.Label17.Text = "Cum. Depreciation Account:"
        '
        'cboAssetAccount
        '
        Me.cboAssetAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAssetAccount.FormattingEnabled = True
        Me.cboAssetAccount.Location = New System.Drawing.Point(168, 19)
        Me.cboAssetAccount.Name = "cboAssetAccount"
        Me.cboAssetAccount.Size = New System.Drawing.Size(407, 21)
        Me.cboAssetAccount.TabIndex = 47
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(49, 19)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(115, 15)
        Me.Label16.TabIndex = 50
        Me.Label16.Text = "Asset Cost Account:"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(656, 214)
        Me.ShapeContainer1.TabIndex = 51
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 7
        Me.LineShape1.X2 = 572
        Me.LineShape1.Y1 = 124
        Me.LineShape1.Y2 = 125
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.chkxDiscarded)
        Me.GroupBox3.Controls.Add(Me.txtAmt)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.txtDeprPercent)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.txtUsefulLife)
        Me.GroupBox3.Controls.Add(Me.txtSalvageValue)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 213)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(285, 172)
        Me.GroupBox3.TabIndex = 164
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Depreciation"
        '
        'chkxDiscarded
        '
        Me.chkxDiscarded.AutoSize = True
        Me.chkxDiscarded.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkxDiscarded.ForeColor = System.Drawing.Color.Red
        Me.chkxDiscarded.Location = New System.Drawing.Point(156, 148)
        Me.chkxDiscarded.Name = "chkxDiscarded"
        Me.chkxDiscarded.Size = New System.Drawing.Size(91, 19)
        Me.chkxDiscarded.TabIndex = 162
        Me.chkxDiscarded.Text = "Discarded"
        Me.chkxDiscarded.UseVisualStyleBackColor = True
        '
        'txtAmt
        '
        Me.txtAmt.Location = New System.Drawing.Point(159, 13)
        Me.txtAmt.Masked = MaskedTextBox.Mask.CurrencyNumeric
        Me.txtAmt.Name = "txtAmt"
        Me.txtAmt.Size = New System.Drawing.Size(120, 20)
        Me.txtAmt.TabIndex = 159
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(109, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 15)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "Value:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(81, 50)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(69, 15)
        Me.Label9.TabIndex = 52
        Me.Label9.Text = "Useful Life:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(62, 83)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(87, 15)
        Me.Label10.TabIndex = 52
        Me.Label10.Text = "Salvage Value:"
        '
        'txtDeprPercent
        '
        Me.txtDeprPercent.Location = New System.Drawing.Point(159, 114)
        Me.txtDeprPercent.Masked = MaskedTextBox.Mask.CurrencyNumeric
        Me.txtDeprPercent.Name = "txtDeprPercent"
        Me.txtDeprPercent.Size = New System.Drawing.Size(79, 20)
        Me.txtDeprPercent.TabIndex = 159
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(12, 116)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(138, 15)
        Me.Label6.TabIndex = 52
        Me.Label6.Text = "% Depreciation (per yr) :"
        '
        'txtUsefulLife
        '
        Me.txtUsefulLife.Location = New System.Drawing.Point(159, 43)
        Me.txtUsefulLife.Masked = MaskedTextBox.Mask.CurrencyNumeric
        Me.txtUsefulLife.Name = "txtUsefulLife"
        Me.txtUsefulLife.Size = New System.Drawing.Size(120, 20)
        Me.txtUsefulLife.TabIndex = 159
        '
        'txtSalvageValue
        '
        Me.txtSalvageValue.Location = New System.Drawing.Point(159, 79)
        Me.txtSalvageValue.Masked = MaskedTextBox.Mask.CurrencyNumeric
        Me.txtSalvageValue.Name = "txtSalvageValue"
        Me.txtSalvageValue.Size = New System.Drawing.Size(120, 20)
        Me.txtSalvageValue.TabIndex = 159
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.KryptonLabel9)
        Me.GroupBox2.Controls.Add(Me.txtBillCurRate)
        Me.GroupBox2.Controls.Add(Me.cboCurrency)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.btnVendor)
        Me.GroupBox2.Controls.Add(Me.btnAssetType)
        Me.GroupBox2.Controls.Add(Me.cboFixedAssetType)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.txtDescription)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.dtpWarrantyDate)
        Me.GroupBox2.Controls.Add(Me.dtpDateAcquired)
        Me.GroupBox2.Controls.Add(Me.cboVendor)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(952, 92)
        Me.GroupBox2.TabIndex = 163
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Details"
        '
        'KryptonLabel9
        '
        Me.KryptonLabel9.Location = New System.Drawing.Point(192, 14)
        Me.KryptonLabel9.Name = "KryptonLabel9"
        Me.KryptonLabel9.Size = New System.Drawing.Size(49, 20)
        Me.KryptonLabel9.TabIndex = 168
        Me.KryptonLabel9.Values.Text = "FxRate:"
        '
        'txtBillCurRate
        '
        Me.txtBillCurRate.Location = New System.Drawing.Point(246, 14)
        Me.txtBillCurRate.Masked = MaskedTextBox.Mask.CurrencyNumeric
        Me.txtBillCurRate.MaxLength = 10
        Me.txtBillCurRate.Name = "txtBillCurRate"
        Me.txtBillCurRate.Size = New System.Drawing.Size(62, 20)
        Me.txtBillCurRate.TabIndex = 167
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.ForeColor = System.Drawing.Color.Red
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboCurrency.Location = New System.Drawing.Point(77, 14)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(91, 21)
        Me.cboCurrency.TabIndex = 165
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Red
        Me.Label23.Location = New System.Drawing.Point(4, 14)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(67, 15)
        Me.Label23.TabIndex = 166
        Me.Label23.Text = "Currency:"
        '
        'btnVendor
        '
        Me.btnVendor.Location = New System.Drawing.Point(859, 50)
        Me.btnVendor.Name = "btnVendor"
        Me.btnVendor.Size = New System.Drawing.Size(22, 27)
        Me.btnVendor.TabIndex = 164
        Me.btnVendor.Values.Text = "+"
        '
        'btnAssetType
        '
        Me.btnAssetType.Location = New System.Drawing.Point(854, 13)
        Me.btnAssetType.Name = "btnAssetType"
        Me.btnAssetType.Size = New System.Drawing.Size(26, 29)
        Me.btnAssetType.TabIndex = 161
        Me.btnAssetType.Values.Text = "+"
        '
        'cboFixedAssetType
        '
        Me.cboFixedAssetType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFixedAssetType.FormattingEnabled = True
        Me.cboFixedAssetType.Location = New System.Drawing.Point(653, 15)
        Me.cboFixedAssetType.Name = "cboFixedAssetType"
        Me.cboFixedAssetType.Size = New System.Drawing.Size(200, 21)
        Me.cboFixedAssetType.TabIndex = 47
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(580, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 15)
        Me.Label7.TabIndex = 50
        Me.Label7.Text = "Asset Type:"
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(116, 44)
        Me.txtDescription.Masked = MaskedTextBox.Mask.Characters
        Me.txtDescription.MaxLength = 100
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(373, 20)
        Me.txtDescription.TabIndex = 160
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 15)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "Asset Description:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(23, 70)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(84, 15)
        Me.Label20.TabIndex = 52
        Me.Label20.Text = "WarrantyDate:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(365, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 15)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "Date Acquired:"
        '
        'dtpWarrantyDate
        '
        Me.dtpWarrantyDate.CustomFormat = "dd MMM yyyy"
        Me.dtpWarrantyDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpWarrantyDate.Location = New System.Drawing.Point(116, 70)
        Me.dtpWarrantyDate.Name = "dtpWarrantyDate"
        Me.dtpWarrantyDate.Size = New System.Drawing.Size(150, 20)
        Me.dtpWarrantyDate.TabIndex = 53
        '
        'dtpDateAcquired
        '
        Me.dtpDateAcquired.CustomFormat = "dd MMM yyyy"
        Me.dtpDateAcquired.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateAcquired.Location = New System.Drawing.Point(455, 15)
        Me.dtpDateAcquired.Name = "dtpDateAcquired"
        Me.dtpDateAcquired.Size = New System.Drawing.Size(109, 20)
        Me.dtpDateAcquired.TabIndex = 53
        '
        'cboVendor
        '
        Me.cboVendor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVendor.FormattingEnabled = True
        Me.cboVendor.Location = New System.Drawing.Point(556, 55)
        Me.cboVendor.Name = "cboVendor"
        Me.cboVendor.Size = New System.Drawing.Size(297, 21)
        Me.cboVendor.TabIndex = 47
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(495, 58)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 15)
        Me.Label4.TabIndex = 50
        Me.Label4.Text = "Supplier:"
        '
        'gbxLocation
        '
        Me.gbxLocation.BackColor = System.Drawing.Color.Transparent
        Me.gbxLocation.Controls.Add(Me.btnDepartment)
        Me.gbxLocation.Controls.Add(Me.btnBranch)
        Me.gbxLocation.Controls.Add(Me.cboEmployee)
        Me.gbxLocation.Controls.Add(Me.Label15)
        Me.gbxLocation.Controls.Add(Me.cboDepartment)
        Me.gbxLocation.Controls.Add(Me.Label5)
        Me.gbxLocation.Controls.Add(Me.cboBranch)
        Me.gbxLocation.Controls.Add(Me.Label12)
        Me.gbxLocation.Location = New System.Drawing.Point(7, 161)
        Me.gbxLocation.Name = "gbxLocation"
        Me.gbxLocation.Size = New System.Drawing.Size(780, 47)
        Me.gbxLocation.TabIndex = 162
        Me.gbxLocation.TabStop = False
        Me.gbxLocation.Text = "Location"
        '
        'btnDepartment
        '
        Me.btnDepartment.Location = New System.Drawing.Point(464, 12)
        Me.btnDepartment.Name = "btnDepartment"
        Me.btnDepartment.Size = New System.Drawing.Size(26, 29)
        Me.btnDepartment.TabIndex = 163
        Me.btnDepartment.Values.Text = "+"
        '
        'btnBranch
        '
        Me.btnBranch.Location = New System.Drawing.Point(217, 12)
        Me.btnBranch.Name = "btnBranch"
        Me.btnBranch.Size = New System.Drawing.Size(26, 29)
        Me.btnBranch.TabIndex = 162
        Me.btnBranch.Values.Text = "+"
        '
        'cboEmployee
        '
        Me.cboEmployee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEmployee.FormattingEnabled = True
        Me.cboEmployee.Items.AddRange(New Object() {"VEHICLE", "VEHICLE PART", "EQUIPMENT", "SYSTEM", "FACILITY", "CASH CAPITAL"})
        Me.cboEmployee.Location = New System.Drawing.Point(561, 19)
        Me.cboEmployee.Name = "cboEmployee"
        Me.cboEmployee.Size = New System.Drawing.Size(213, 21)
        Me.cboEmployee.TabIndex = 47
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(490, 21)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(65, 15)
        Me.Label15.TabIndex = 50
        Me.Label15.Text = "Employee:"
        '
        'cboDepartment
        '
        Me.cboDepartment.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDepartment.FormattingEnabled = True
        Me.cboDepartment.Items.AddRange(New Object() {"VEHICLE", "VEHICLE PART", "EQUIPMENT", "SYSTEM", "FACILITY", "CASH CAPITAL"})
        Me.cboDepartment.Location = New System.Drawing.Point(324, 19)
        Me.cboDepartment.Name = "cboDepartment"
        Me.cboDepartment.Size = New System.Drawing.Size(136, 21)
        Me.cboDepartment.TabIndex = 47
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(243, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 15)
        Me.Label5.TabIndex = 50
        Me.Label5.Text = "Department:"
        '
        'cboBranch
        '
        Me.cboBranch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBranch.FormattingEnabled = True
        Me.cboBranch.Items.AddRange(New Object() {"VEHICLE", "VEHICLE PART", "EQUIPMENT", "SYSTEM", "FACILITY", "CASH CAPITAL"})
        Me.cboBranch.Location = New System.Drawing.Point(57, 17)
        Me.cboBranch.Name = "cboBranch"
        Me.cboBranch.Size = New System.Drawing.Size(156, 21)
        Me.cboBranch.TabIndex = 47
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(5, 19)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(49, 15)
        Me.Label12.TabIndex = 50
        Me.Label12.Text = "Branch:"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.lblDiscarded)
        Me.GroupBox1.Controls.Add(Me.txtAssetCode)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.txtRegNo)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.txtSerialNo)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 100)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(798, 58)
        Me.GroupBox1.TabIndex = 161
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Identification"
        '
        'lblDiscarded
        '
        Me.lblDiscarded.AutoSize = True
        Me.lblDiscarded.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDiscarded.ForeColor = System.Drawing.Color.Red
        Me.lblDiscarded.Location = New System.Drawing.Point(668, 13)
        Me.lblDiscarded.Name = "lblDiscarded"
        Me.lblDiscarded.Size = New System.Drawing.Size(132, 29)
        Me.lblDiscarded.TabIndex = 162
        Me.lblDiscarded.Text = "Discarded"
        Me.lblDiscarded.Visible = False
        '
        'txtAssetCode
        '
        Me.txtAssetCode.Location = New System.Drawing.Point(541, 25)
        Me.txtAssetCode.Masked = MaskedTextBox.Mask.Characters
        Me.txtAssetCode.MaxLength = 100
        Me.txtAssetCode.Name = "txtAssetCode"
        Me.txtAssetCode.Size = New System.Drawing.Size(121, 20)
        Me.txtAssetCode.TabIndex = 160
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(461, 27)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(74, 15)
        Me.Label14.TabIndex = 50
        Me.Label14.Text = "Asset Code:"
        '
        'txtRegNo
        '
        Me.txtRegNo.Location = New System.Drawing.Point(324, 27)
        Me.txtRegNo.Masked = MaskedTextBox.Mask.Characters
        Me.txtRegNo.MaxLength = 100
        Me.txtRegNo.Name = "txtRegNo"
        Me.txtRegNo.Size = New System.Drawing.Size(121, 20)
        Me.txtRegNo.TabIndex = 160
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(222, 27)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(96, 15)
        Me.Label13.TabIndex = 50
        Me.Label13.Text = "Registration No:"
        '
        'txtSerialNo
        '
        Me.txtSerialNo.Location = New System.Drawing.Point(77, 27)
        Me.txtSerialNo.Masked = MaskedTextBox.Mask.Characters
        Me.txtSerialNo.MaxLength = 100
        Me.txtSerialNo.Name = "txtSerialNo"
        Me.txtSerialNo.Size = New System.Drawing.Size(121, 20)
        Me.txtSerialNo.TabIndex = 160
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(10, 27)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(61, 15)
        Me.Label11.TabIndex = 50
        Me.Label11.Text = "Serial No:"
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(811, 118)
        Me.txtNotes.Masked = MaskedTextBox.Mask.Characters
        Me.txtNotes.MaxLength = 100
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(145, 90)
        Me.txtNotes.TabIndex = 48
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(811, 100)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 15)
        Me.Label8.TabIndex = 51
        Me.Label8.Text = "Notes:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(702, 464)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(266, 13)
        Me.Label21.TabIndex = 55
        Me.Label21.Text = "Leave Cr. Account blank if item is in the system already"
        '
        'pnlCommands
        '
        Me.pnlCommands.Controls.Add(Me.btnExit)
        Me.pnlCommands.Controls.Add(Me.btnDelete)
        Me.pnlCommands.Controls.Add(Me.btnAdd)
        Me.pnlCommands.Location = New System.Drawing.Point(1, 456)
        Me.pnlCommands.Name = "pnlCommands"
        Me.pnlCommands.Size = New System.Drawing.Size(406, 34)
        Me.pnlCommands.TabIndex = 96
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(276, 2)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(117, 29)
        Me.btnExit.TabIndex = 8
        Me.btnExit.Values.Text = "&Exit"
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.Location = New System.Drawing.Point(142, 2)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(117, 29)
        Me.btnDelete.TabIndex = 7
        Me.btnDelete.Values.Text = "&Delete"
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(7, 4)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(117, 24)
        Me.btnAdd.TabIndex = 6
        Me.btnAdd.Values.Text = "&Add"
        '
        'tmrSearcher
        '
        Me.tmrSearcher.Interval = 120000
        '
        'page_reload
        '
        Me.page_reload.Interval = 120000
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(506, 464)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(175, 20)
        Me.KryptonLabel3.TabIndex = 53
        Me.KryptonLabel3.Values.Text = "Use Creditor A/C for Liabilities"
        '
        'UINewAssets
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(972, 491)
        Me.Controls.Add(Me.KryptonLabel3)
        Me.Controls.Add(Me.pnlCommands)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.Label21)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UINewAssets"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "New Assets"
        CType(Me.pnlMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.pnlCharges.ResumeLayout(False)
        Me.pnlCharges.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.pnlBank.ResumeLayout(False)
        Me.pnlBank.PerformLayout()
        Me.pnlCashTransfer.ResumeLayout(False)
        Me.pnlCashTransfer.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.gbxLocation.ResumeLayout(False)
        Me.gbxLocation.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlCommands.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents pnlMain As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents txtDeprPercent As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtAmt As MaskedTextBox.MaskedTextBox
    Friend WithEvents dtpDateAcquired As DateTimePicker
    Friend WithEvents cboFixedAssetType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txtNotes As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents txtDescription As MaskedTextBox.MaskedTextBox
    Friend WithEvents pnlCommands As Panel
    Friend WithEvents btnExit As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnDelete As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnAdd As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtSalvageValue As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtUsefulLife As MaskedTextBox.MaskedTextBox
    Friend WithEvents cboVendor As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents txtSerialNo As MaskedTextBox.MaskedTextBox
    Friend WithEvents cboBranch As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label11 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents txtAssetCode As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents txtRegNo As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents gbxLocation As GroupBox
    Friend WithEvents cboEmployee As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label15 As Label
    Friend WithEvents cboDepartment As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents cboDeprExpensesAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label18 As Label
    Friend WithEvents cboAccumDepreciationAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label17 As Label
    Friend WithEvents cboAssetAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label16 As Label
    Friend WithEvents cboSaleAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label19 As Label
    Friend WithEvents tmrSearcher As Timer
    Friend WithEvents page_reload As Timer
    Friend WithEvents worker As Timer
    Friend WithEvents ErrorProvider1 As ErrorProvider
    Friend WithEvents lblSaveResults As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents dtpWarrantyDate As DateTimePicker
    Friend WithEvents btnAssetType As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnDepartment As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnBranch As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnVendor As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cboCashTransfer As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboCashBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnAccounts As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Label21 As Label
    Friend WithEvents txtChequeNumber As MaskedTextBox.MaskedTextBox
    Friend WithEvents pnlBank As Panel
    Friend WithEvents pnlCharges As Panel
    Friend WithEvents btnAddExpenses As Button
    Friend WithEvents cboExpDescription As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label22 As Label
    Friend WithEvents pnlCashTransfer As Panel
    Private WithEvents ShapeContainer1 As PowerPacks.ShapeContainer
    Private WithEvents LineShape1 As PowerPacks.LineShape
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label23 As Label
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtBillCurRate As MaskedTextBox.MaskedTextBox
    Friend WithEvents lblDiscarded As Label
    Friend WithEvents chkxDiscarded As CheckBox
End Class
