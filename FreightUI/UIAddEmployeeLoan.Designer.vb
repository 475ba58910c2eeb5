<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIAddEmployeeLoan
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
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboEmployee = New Stimulsoft.Controls.StiComboBox()
        Me.dtpLoanDate = New System.Windows.Forms.DateTimePicker()
        Me.lnkLoans = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblCurr1 = New System.Windows.Forms.Label()
        Me.StiGroupBox1 = New Stimulsoft.Controls.StiGroupBox()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.btnSet = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtDeductions = New MaskedTextBox.MaskedTextBox()
        Me.lblTotalLoan = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.btnExit = New Stimulsoft.Controls.StiButton()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.btnDelete = New Stimulsoft.Controls.StiButton()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblLoan = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblLoanDeduction = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblBasicSalary = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnkCancelLoan = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.pnlCashInHand = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LblCashInHand = New System.Windows.Forms.Label()
        Me.pnlCheque = New System.Windows.Forms.Panel()
        Me.pnlBank = New System.Windows.Forms.Panel()
        Me.txtChequeNumber = New MaskedTextBox.MaskedTextBox()
        Me.cboCashBank = New Stimulsoft.Controls.StiComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cboCashTransfer = New Stimulsoft.Controls.StiComboBox()
        Me.lblCashTransfer = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.txtAmount = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.lnkLoanPayment = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lvStaffLoans = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn1 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn3 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn2 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn4 = New BrightIdeasSoftware.OLVColumn()
        Me.GroupBox2.SuspendLayout()
        Me.StiGroupBox1.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        Me.pnlCashInHand.SuspendLayout()
        Me.pnlCheque.SuspendLayout()
        Me.pnlBank.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lvStaffLoans, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(17, 61)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(60, 13)
        Me.Label8.TabIndex = 85
        Me.Label8.Text = "Loan Date:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.cboEmployee)
        Me.GroupBox2.Controls.Add(Me.dtpLoanDate)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 24)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(331, 92)
        Me.GroupBox2.TabIndex = 73
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Details"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Select employee:"
        '
        'cboEmployee
        '
        Me.cboEmployee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEmployee.FormattingEnabled = True
        Me.cboEmployee.Location = New System.Drawing.Point(6, 32)
        Me.cboEmployee.Name = "cboEmployee"
        Me.cboEmployee.Size = New System.Drawing.Size(319, 21)
        Me.cboEmployee.Sorted = True
        Me.cboEmployee.TabIndex = 2
        '
        'dtpLoanDate
        '
        Me.dtpLoanDate.CustomFormat = "dd / MMM / yyyy"
        Me.dtpLoanDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpLoanDate.Location = New System.Drawing.Point(87, 59)
        Me.dtpLoanDate.Name = "dtpLoanDate"
        Me.dtpLoanDate.Size = New System.Drawing.Size(139, 20)
        Me.dtpLoanDate.TabIndex = 86
        '
        'lnkLoans
        '
        Me.lnkLoans.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lnkLoans.Location = New System.Drawing.Point(9, 338)
        Me.lnkLoans.Name = "lnkLoans"
        Me.lnkLoans.Size = New System.Drawing.Size(89, 20)
        Me.lnkLoans.TabIndex = 88
        Me.lnkLoans.Values.Text = "Load All Loans"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(70, 5)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(79, 16)
        Me.Label18.TabIndex = 84
        Me.Label18.Text = "Staff Loans"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(7, 5)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(57, 15)
        Me.Label17.TabIndex = 83
        Me.Label17.Text = "Account:"
        '
        'lblCurr1
        '
        Me.lblCurr1.AutoSize = True
        Me.lblCurr1.Location = New System.Drawing.Point(196, 337)
        Me.lblCurr1.Name = "lblCurr1"
        Me.lblCurr1.Size = New System.Drawing.Size(45, 13)
        Me.lblCurr1.TabIndex = 70
        Me.lblCurr1.Text = "Label13"
        '
        'StiGroupBox1
        '
        Me.StiGroupBox1.Controls.Add(Me.lvStaffLoans)
        Me.StiGroupBox1.Controls.Add(Me.lnkLoans)
        Me.StiGroupBox1.Controls.Add(Me.KryptonPanel1)
        Me.StiGroupBox1.Controls.Add(Me.lblTotalLoan)
        Me.StiGroupBox1.Controls.Add(Me.Label3)
        Me.StiGroupBox1.Controls.Add(Me.lvResults)
        Me.StiGroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.StiGroupBox1.Location = New System.Drawing.Point(368, 12)
        Me.StiGroupBox1.Name = "StiGroupBox1"
        Me.StiGroupBox1.Padding = New System.Windows.Forms.Padding(6, 16, 6, 6)
        Me.StiGroupBox1.Size = New System.Drawing.Size(628, 432)
        Me.StiGroupBox1.TabIndex = 86
        Me.StiGroupBox1.Text = "."
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.KryptonPanel1.Controls.Add(Me.btnSet)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Controls.Add(Me.txtDeductions)
        Me.KryptonPanel1.Location = New System.Drawing.Point(9, 365)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.ControlToolStrip
        Me.KryptonPanel1.Size = New System.Drawing.Size(372, 53)
        Me.KryptonPanel1.TabIndex = 77
        '
        'btnSet
        '
        Me.btnSet.Enabled = False
        Me.btnSet.Location = New System.Drawing.Point(307, 17)
        Me.btnSet.Name = "btnSet"
        Me.btnSet.Size = New System.Drawing.Size(48, 25)
        Me.btnSet.TabIndex = 6
        Me.btnSet.Values.Text = "&Set"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(4, 17)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(124, 20)
        Me.KryptonLabel1.TabIndex = 5
        Me.KryptonLabel1.Values.Text = "Monthly Deductions:"
        '
        'txtDeductions
        '
        Me.txtDeductions.Enabled = False
        Me.txtDeductions.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeductions.Location = New System.Drawing.Point(131, 19)
        Me.txtDeductions.Masked = MaskedTextBox.Mask.Currency
        Me.txtDeductions.Name = "txtDeductions"
        Me.txtDeductions.Size = New System.Drawing.Size(150, 21)
        Me.txtDeductions.TabIndex = 4
        '
        'lblTotalLoan
        '
        Me.lblTotalLoan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTotalLoan.AutoSize = True
        Me.lblTotalLoan.Location = New System.Drawing.Point(436, 338)
        Me.lblTotalLoan.Name = "lblTotalLoan"
        Me.lblTotalLoan.Size = New System.Drawing.Size(13, 13)
        Me.lblTotalLoan.TabIndex = 76
        Me.lblTotalLoan.Text = "0"
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(352, 338)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 13)
        Me.Label3.TabIndex = 76
        Me.Label3.Text = "Loan Balance:"
        '
        'lvResults
        '
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6, Me.ColumnHeader4, Me.ColumnHeader2, Me.ColumnHeader1})
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.Location = New System.Drawing.Point(8, 19)
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(611, 157)
        Me.lvResults.TabIndex = 75
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "EMPLOYEE"
        Me.ColumnHeader6.Width = 205
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Loan Date"
        Me.ColumnHeader4.Width = 76
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Loan Amt"
        Me.ColumnHeader2.Width = 69
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Loan By"
        Me.ColumnHeader1.Width = 99
        '
        'lblSaveResults
        '
        Me.lblSaveResults.BackColor = System.Drawing.Color.Transparent
        Me.lblSaveResults.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(581, 325)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(167, 23)
        Me.lblSaveResults.TabIndex = 88
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Image = Nothing
        Me.btnAdd.Location = New System.Drawing.Point(10, 450)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(101, 29)
        Me.btnAdd.TabIndex = 83
        Me.btnAdd.Text = "&Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Transparent
        Me.btnExit.Image = Nothing
        Me.btnExit.Location = New System.Drawing.Point(218, 450)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(89, 29)
        Me.btnExit.TabIndex = 85
        Me.btnExit.Text = "E&xit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'lblMessage
        '
        Me.lblMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblMessage.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(370, 399)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(185, 23)
        Me.lblMessage.TabIndex = 87
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Enabled = False
        Me.btnDelete.Image = Nothing
        Me.btnDelete.Location = New System.Drawing.Point(123, 450)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(89, 29)
        Me.btnDelete.TabIndex = 84
        Me.btnDelete.Text = "&Cancel Loan"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.KryptonPanel2)
        Me.pnlMain.Controls.Add(Me.lnkCancelLoan)
        Me.pnlMain.Controls.Add(Me.pnlCashInHand)
        Me.pnlMain.Controls.Add(Me.pnlCheque)
        Me.pnlMain.Controls.Add(Me.cboCashTransfer)
        Me.pnlMain.Controls.Add(Me.lblCashTransfer)
        Me.pnlMain.Controls.Add(Me.txtAmount)
        Me.pnlMain.Controls.Add(Me.Label16)
        Me.pnlMain.Controls.Add(Me.txtNotes)
        Me.pnlMain.Controls.Add(Me.lblCurr1)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.GroupBox2)
        Me.pnlMain.Controls.Add(Me.Label18)
        Me.pnlMain.Controls.Add(Me.Label17)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(6, 17)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(340, 418)
        Me.pnlMain.TabIndex = 0
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel3)
        Me.KryptonPanel2.Controls.Add(Me.lblLoan)
        Me.KryptonPanel2.Controls.Add(Me.lblLoanDeduction)
        Me.KryptonPanel2.Controls.Add(Me.lblBasicSalary)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel4)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel2.Location = New System.Drawing.Point(11, 260)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(319, 65)
        Me.KryptonPanel2.TabIndex = 142
        '
        'KryptonLabel3
        '
        Me.KryptonLabel3.Location = New System.Drawing.Point(177, 5)
        Me.KryptonLabel3.Name = "KryptonLabel3"
        Me.KryptonLabel3.Size = New System.Drawing.Size(46, 20)
        Me.KryptonLabel3.TabIndex = 0
        Me.KryptonLabel3.Values.Text = "LOAN:"
        '
        'lblLoan
        '
        Me.lblLoan.Location = New System.Drawing.Point(229, 5)
        Me.lblLoan.Name = "lblLoan"
        Me.lblLoan.Size = New System.Drawing.Size(17, 20)
        Me.lblLoan.TabIndex = 0
        Me.lblLoan.Values.Text = "0"
        '
        'lblLoanDeduction
        '
        Me.lblLoanDeduction.Location = New System.Drawing.Point(186, 31)
        Me.lblLoanDeduction.Name = "lblLoanDeduction"
        Me.lblLoanDeduction.Size = New System.Drawing.Size(17, 20)
        Me.lblLoanDeduction.TabIndex = 0
        Me.lblLoanDeduction.Values.Text = "0"
        '
        'lblBasicSalary
        '
        Me.lblBasicSalary.Location = New System.Drawing.Point(96, 5)
        Me.lblBasicSalary.Name = "lblBasicSalary"
        Me.lblBasicSalary.Size = New System.Drawing.Size(17, 20)
        Me.lblBasicSalary.TabIndex = 0
        Me.lblBasicSalary.Values.Text = "0"
        '
        'KryptonLabel4
        '
        Me.KryptonLabel4.Location = New System.Drawing.Point(5, 31)
        Me.KryptonLabel4.Name = "KryptonLabel4"
        Me.KryptonLabel4.Size = New System.Drawing.Size(184, 20)
        Me.KryptonLabel4.TabIndex = 0
        Me.KryptonLabel4.Values.Text = "MONTHLY LOAN DEDUCTIONS:"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(2, 5)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(92, 20)
        Me.KryptonLabel2.TabIndex = 0
        Me.KryptonLabel2.Values.Text = "BASIC SALARY:"
        '
        'lnkCancelLoan
        '
        Me.lnkCancelLoan.Enabled = False
        Me.lnkCancelLoan.Location = New System.Drawing.Point(235, 122)
        Me.lnkCancelLoan.Name = "lnkCancelLoan"
        Me.lnkCancelLoan.Size = New System.Drawing.Size(76, 20)
        Me.lnkCancelLoan.TabIndex = 141
        Me.lnkCancelLoan.Values.Text = "Cancel Loan"
        '
        'pnlCashInHand
        '
        Me.pnlCashInHand.Controls.Add(Me.Label13)
        Me.pnlCashInHand.Controls.Add(Me.LblCashInHand)
        Me.pnlCashInHand.Location = New System.Drawing.Point(15, 179)
        Me.pnlCashInHand.Name = "pnlCashInHand"
        Me.pnlCashInHand.Size = New System.Drawing.Size(250, 26)
        Me.pnlCashInHand.TabIndex = 89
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
        'LblCashInHand
        '
        Me.LblCashInHand.AutoSize = True
        Me.LblCashInHand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCashInHand.ForeColor = System.Drawing.Color.Red
        Me.LblCashInHand.Location = New System.Drawing.Point(88, 7)
        Me.LblCashInHand.Name = "LblCashInHand"
        Me.LblCashInHand.Size = New System.Drawing.Size(15, 15)
        Me.LblCashInHand.TabIndex = 0
        Me.LblCashInHand.Text = "0"
        '
        'pnlCheque
        '
        Me.pnlCheque.Controls.Add(Me.pnlBank)
        Me.pnlCheque.Location = New System.Drawing.Point(16, 179)
        Me.pnlCheque.Name = "pnlCheque"
        Me.pnlCheque.Size = New System.Drawing.Size(319, 72)
        Me.pnlCheque.TabIndex = 92
        '
        'pnlBank
        '
        Me.pnlBank.Controls.Add(Me.txtChequeNumber)
        Me.pnlBank.Controls.Add(Me.cboCashBank)
        Me.pnlBank.Controls.Add(Me.Label6)
        Me.pnlBank.Location = New System.Drawing.Point(10, 6)
        Me.pnlBank.Name = "pnlBank"
        Me.pnlBank.Size = New System.Drawing.Size(309, 51)
        Me.pnlBank.TabIndex = 88
        Me.pnlBank.Visible = False
        '
        'txtChequeNumber
        '
        Me.txtChequeNumber.Location = New System.Drawing.Point(89, 28)
        Me.txtChequeNumber.Masked = MaskedTextBox.Mask.General
        Me.txtChequeNumber.Name = "txtChequeNumber"
        Me.txtChequeNumber.Size = New System.Drawing.Size(117, 20)
        Me.txtChequeNumber.TabIndex = 71
        '
        'cboCashBank
        '
        Me.cboCashBank.DisplayMember = "Cash"
        Me.cboCashBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashBank.FormattingEnabled = True
        Me.cboCashBank.Location = New System.Drawing.Point(89, 5)
        Me.cboCashBank.Name = "cboCashBank"
        Me.cboCashBank.Size = New System.Drawing.Size(176, 21)
        Me.cboCashBank.TabIndex = 86
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(40, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 13)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "Bank:"
        '
        'cboCashTransfer
        '
        Me.cboCashTransfer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashTransfer.FormattingEnabled = True
        Me.cboCashTransfer.Location = New System.Drawing.Point(17, 147)
        Me.cboCashTransfer.Name = "cboCashTransfer"
        Me.cboCashTransfer.Size = New System.Drawing.Size(313, 21)
        Me.cboCashTransfer.Sorted = True
        Me.cboCashTransfer.TabIndex = 91
        '
        'lblCashTransfer
        '
        Me.lblCashTransfer.Location = New System.Drawing.Point(15, 125)
        Me.lblCashTransfer.Name = "lblCashTransfer"
        Me.lblCashTransfer.Size = New System.Drawing.Size(109, 20)
        Me.lblCashTransfer.TabIndex = 90
        Me.lblCashTransfer.Values.Text = "Transfer from (Cr):"
        '
        'txtAmount
        '
        Me.txtAmount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.Location = New System.Drawing.Point(82, 334)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(101, 21)
        Me.txtAmount.TabIndex = 87
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(14, 333)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(67, 17)
        Me.Label16.TabIndex = 70
        Me.Label16.Text = "Amount:"
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(48, 366)
        Me.txtNotes.MaxLength = 50
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(284, 44)
        Me.txtNotes.TabIndex = 89
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 367)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 88
        Me.Label1.Text = "Notes:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.pnlMain)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(354, 441)
        Me.GroupBox1.TabIndex = 82
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Loan Details"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'lnkLoanPayment
        '
        Me.lnkLoanPayment.Location = New System.Drawing.Point(856, 459)
        Me.lnkLoanPayment.Name = "lnkLoanPayment"
        Me.lnkLoanPayment.Size = New System.Drawing.Size(129, 20)
        Me.lnkLoanPayment.TabIndex = 89
        Me.lnkLoanPayment.Values.Text = "Record Loan Payment"
        '
        'lvStaffLoans
        '
        Me.lvStaffLoans.AllColumns.Add(Me.OlvColumn1)
        Me.lvStaffLoans.AllColumns.Add(Me.OlvColumn3)
        Me.lvStaffLoans.AllColumns.Add(Me.OlvColumn2)
        Me.lvStaffLoans.AllColumns.Add(Me.OlvColumn4)
        Me.lvStaffLoans.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvStaffLoans.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvStaffLoans.CellEditUseWholeCell = False
        Me.lvStaffLoans.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn1, Me.OlvColumn3, Me.OlvColumn2, Me.OlvColumn4})
        Me.lvStaffLoans.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvStaffLoans.FullRowSelect = True
        Me.lvStaffLoans.GridLines = True
        Me.lvStaffLoans.HideSelection = False
        Me.lvStaffLoans.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvStaffLoans.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvStaffLoans.Location = New System.Drawing.Point(5, 187)
        Me.lvStaffLoans.Name = "lvStaffLoans"
        Me.lvStaffLoans.ShowGroups = False
        Me.lvStaffLoans.Size = New System.Drawing.Size(610, 138)
        Me.lvStaffLoans.TabIndex = 135
        Me.lvStaffLoans.UseCompatibleStateImageBehavior = False
        Me.lvStaffLoans.View = System.Windows.Forms.View.Details
        '
        'OlvColumn1
        '
        Me.OlvColumn1.AspectName = "myemployee.CompleteName"
        Me.OlvColumn1.Text = "Employee"
        Me.OlvColumn1.Width = 218
        '
        'OlvColumn3
        '
        Me.OlvColumn3.AspectName = "loanamount"
        Me.OlvColumn3.Text = "Total Loan"
        Me.OlvColumn3.Width = 132
        '
        'OlvColumn2
        '
        Me.OlvColumn2.AspectName = "totalpaid"
        Me.OlvColumn2.Text = "Total Paid"
        Me.OlvColumn2.Width = 100
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "balance"
        Me.OlvColumn4.Text = "Balance"
        Me.OlvColumn4.Width = 100
        '
        'UIAddEmployeeLoan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(997, 491)
        Me.Controls.Add(Me.lnkLoanPayment)
        Me.Controls.Add(Me.StiGroupBox1)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UIAddEmployeeLoan"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add Employee Loan"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.StiGroupBox1.ResumeLayout(False)
        Me.StiGroupBox1.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        Me.pnlCashInHand.ResumeLayout(False)
        Me.pnlCashInHand.PerformLayout()
        Me.pnlCheque.ResumeLayout(False)
        Me.pnlBank.ResumeLayout(False)
        Me.pnlBank.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lvStaffLoans, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents dtpLoanDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lblCurr1 As System.Windows.Forms.Label
    Friend WithEvents cboEmployee As Stimulsoft.Controls.StiComboBox
    Friend WithEvents StiGroupBox1 As Stimulsoft.Controls.StiGroupBox
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents btnAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents btnExit As Stimulsoft.Controls.StiButton
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents btnDelete As Stimulsoft.Controls.StiButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblTotalLoan As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtDeductions As MaskedTextBox.MaskedTextBox
    Friend WithEvents btnSet As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cboCashTransfer As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCashTransfer As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pnlCheque As System.Windows.Forms.Panel
    Friend WithEvents pnlCashInHand As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LblCashInHand As System.Windows.Forms.Label
    Friend WithEvents pnlBank As System.Windows.Forms.Panel
    Friend WithEvents txtChequeNumber As MaskedTextBox.MaskedTextBox
    Friend WithEvents cboCashBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lnkLoans As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents lnkLoanPayment As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lnkCancelLoan As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblLoan As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblLoanDeduction As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblBasicSalary As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lvStaffLoans As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
End Class
