<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIProcessPayments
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIProcessPayments))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.dtpDatePaid = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.rbFull = New System.Windows.Forms.RadioButton()
        Me.rbHalf = New System.Windows.Forms.RadioButton()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.cboCashTransfer = New Stimulsoft.Controls.StiComboBox()
        Me.lblCashTransfer = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlCheque = New System.Windows.Forms.Panel()
        Me.pnlCashInHand = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LblCashInHand = New System.Windows.Forms.Label()
        Me.pnlBank = New System.Windows.Forms.Panel()
        Me.txtChequeNumber = New MaskedTextBox.MaskedTextBox()
        Me.cboCashBank = New Stimulsoft.Controls.StiComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtChequeAmount = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtAmountPaid = New MaskedTextBox.MaskedTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblSalaryDue = New System.Windows.Forms.Label()
        Me.lblSalaryArrears = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.pnlPettyCash = New System.Windows.Forms.Panel()
        Me.lnkRecPettyCash = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblPettyCashBalance = New System.Windows.Forms.Label()
        Me.lblMasterID = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.lblPayId = New System.Windows.Forms.Label()
        Me.lblID = New System.Windows.Forms.Label()
        Me.grpSalaryDetails = New Stimulsoft.Controls.StiGroupBox()
        Me.btnEmployees = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lblTotalNetPay = New System.Windows.Forms.Label()
        Me.lblTotalPaid = New System.Windows.Forms.Label()
        Me.lblTotalBalance = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dtpSalaryDate = New System.Windows.Forms.DateTimePicker()
        Me.cboEmpBank = New Stimulsoft.Controls.StiComboBox()
        Me.cboDept = New Stimulsoft.Controls.StiComboBox()
        Me.chkSelectAll = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lnkProcessSalary = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.pnlCheque.SuspendLayout()
        Me.pnlCashInHand.SuspendLayout()
        Me.pnlBank.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.pnlPettyCash.SuspendLayout()
        Me.grpSalaryDetails.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnAdd)
        Me.GroupBox1.Controls.Add(Me.pnlMain)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(391, 421)
        Me.GroupBox1.TabIndex = 87
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Payment Details"
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Enabled = False
        Me.btnAdd.Image = Nothing
        Me.btnAdd.ImageIndex = 1
        Me.btnAdd.Location = New System.Drawing.Point(65, 384)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(240, 31)
        Me.btnAdd.TabIndex = 68
        Me.btnAdd.Text = "&Process Payment"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.dtpDatePaid)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.GroupBox3)
        Me.pnlMain.Controls.Add(Me.GroupBox5)
        Me.pnlMain.Controls.Add(Me.GroupBox2)
        Me.pnlMain.Location = New System.Drawing.Point(2, 19)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(383, 359)
        Me.pnlMain.TabIndex = 12
        '
        'dtpDatePaid
        '
        Me.dtpDatePaid.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDatePaid.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDatePaid.Location = New System.Drawing.Point(81, 318)
        Me.dtpDatePaid.Name = "dtpDatePaid"
        Me.dtpDatePaid.Size = New System.Drawing.Size(155, 20)
        Me.dtpDatePaid.TabIndex = 81
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(16, 321)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 14)
        Me.Label10.TabIndex = 80
        Me.Label10.Text = "Date Paid:"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rbFull)
        Me.GroupBox3.Controls.Add(Me.rbHalf)
        Me.GroupBox3.Location = New System.Drawing.Point(2, 232)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(352, 67)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Process Employee Group"
        '
        'rbFull
        '
        Me.rbFull.AutoSize = True
        Me.rbFull.Checked = True
        Me.rbFull.Location = New System.Drawing.Point(23, 36)
        Me.rbFull.Name = "rbFull"
        Me.rbFull.Size = New System.Drawing.Size(94, 17)
        Me.rbFull.TabIndex = 1
        Me.rbFull.TabStop = True
        Me.rbFull.Text = "Pay Full Salary"
        Me.rbFull.UseVisualStyleBackColor = True
        '
        'rbHalf
        '
        Me.rbHalf.AutoSize = True
        Me.rbHalf.Location = New System.Drawing.Point(141, 36)
        Me.rbHalf.Name = "rbHalf"
        Me.rbHalf.Size = New System.Drawing.Size(97, 17)
        Me.rbHalf.TabIndex = 1
        Me.rbHalf.Text = "Pay Half Salary"
        Me.rbHalf.UseVisualStyleBackColor = True
        Me.rbHalf.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cboCashTransfer)
        Me.GroupBox5.Controls.Add(Me.lblCashTransfer)
        Me.GroupBox5.Controls.Add(Me.pnlCheque)
        Me.GroupBox5.Location = New System.Drawing.Point(3, 14)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(375, 113)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Payment Details"
        '
        'cboCashTransfer
        '
        Me.cboCashTransfer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashTransfer.FormattingEnabled = True
        Me.cboCashTransfer.Location = New System.Drawing.Point(90, 15)
        Me.cboCashTransfer.Name = "cboCashTransfer"
        Me.cboCashTransfer.Size = New System.Drawing.Size(283, 21)
        Me.cboCashTransfer.Sorted = True
        Me.cboCashTransfer.TabIndex = 88
        '
        'lblCashTransfer
        '
        Me.lblCashTransfer.Location = New System.Drawing.Point(0, 13)
        Me.lblCashTransfer.Name = "lblCashTransfer"
        Me.lblCashTransfer.Size = New System.Drawing.Size(104, 19)
        Me.lblCashTransfer.TabIndex = 87
        Me.lblCashTransfer.Values.Text = "Transfer from (Cr):"
        '
        'pnlCheque
        '
        Me.pnlCheque.Controls.Add(Me.pnlCashInHand)
        Me.pnlCheque.Controls.Add(Me.pnlBank)
        Me.pnlCheque.Controls.Add(Me.txtChequeAmount)
        Me.pnlCheque.Controls.Add(Me.Label16)
        Me.pnlCheque.Location = New System.Drawing.Point(4, 43)
        Me.pnlCheque.Name = "pnlCheque"
        Me.pnlCheque.Size = New System.Drawing.Size(365, 64)
        Me.pnlCheque.TabIndex = 85
        '
        'pnlCashInHand
        '
        Me.pnlCashInHand.Controls.Add(Me.Label13)
        Me.pnlCashInHand.Controls.Add(Me.LblCashInHand)
        Me.pnlCashInHand.Location = New System.Drawing.Point(45, 10)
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
        'pnlBank
        '
        Me.pnlBank.Controls.Add(Me.txtChequeNumber)
        Me.pnlBank.Controls.Add(Me.cboCashBank)
        Me.pnlBank.Controls.Add(Me.Label6)
        Me.pnlBank.Location = New System.Drawing.Point(3, 3)
        Me.pnlBank.Name = "pnlBank"
        Me.pnlBank.Size = New System.Drawing.Size(350, 29)
        Me.pnlBank.TabIndex = 88
        Me.pnlBank.Visible = False
        '
        'txtChequeNumber
        '
        Me.txtChequeNumber.Location = New System.Drawing.Point(225, 6)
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
        Me.cboCashBank.Location = New System.Drawing.Point(50, 5)
        Me.cboCashBank.Name = "cboCashBank"
        Me.cboCashBank.Size = New System.Drawing.Size(153, 21)
        Me.cboCashBank.TabIndex = 86
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(5, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 13)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "Bank:"
        '
        'txtChequeAmount
        '
        Me.txtChequeAmount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtChequeAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChequeAmount.Location = New System.Drawing.Point(83, 39)
        Me.txtChequeAmount.Name = "txtChequeAmount"
        Me.txtChequeAmount.ReadOnly = True
        Me.txtChequeAmount.Size = New System.Drawing.Size(228, 21)
        Me.txtChequeAmount.TabIndex = 87
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 41)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(67, 17)
        Me.Label16.TabIndex = 70
        Me.Label16.Text = "Amount:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtAmountPaid)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.lblSalaryDue)
        Me.GroupBox2.Controls.Add(Me.lblSalaryArrears)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Location = New System.Drawing.Point(2, 143)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(352, 78)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Process Individual Employee"
        Me.GroupBox2.Visible = False
        '
        'txtAmountPaid
        '
        Me.txtAmountPaid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountPaid.ForeColor = System.Drawing.Color.Red
        Me.txtAmountPaid.Location = New System.Drawing.Point(93, 48)
        Me.txtAmountPaid.Masked = MaskedTextBox.Mask.Decimal
        Me.txtAmountPaid.Name = "txtAmountPaid"
        Me.txtAmountPaid.Size = New System.Drawing.Size(107, 26)
        Me.txtAmountPaid.TabIndex = 39
        Me.txtAmountPaid.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "This payment:"
        '
        'lblSalaryDue
        '
        Me.lblSalaryDue.AutoSize = True
        Me.lblSalaryDue.Location = New System.Drawing.Point(264, 26)
        Me.lblSalaryDue.Name = "lblSalaryDue"
        Me.lblSalaryDue.Size = New System.Drawing.Size(10, 13)
        Me.lblSalaryDue.TabIndex = 0
        Me.lblSalaryDue.Text = "."
        '
        'lblSalaryArrears
        '
        Me.lblSalaryArrears.AutoSize = True
        Me.lblSalaryArrears.Location = New System.Drawing.Point(90, 26)
        Me.lblSalaryArrears.Name = "lblSalaryArrears"
        Me.lblSalaryArrears.Size = New System.Drawing.Size(10, 13)
        Me.lblSalaryArrears.TabIndex = 0
        Me.lblSalaryArrears.Text = "."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(174, 26)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(89, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Total Salary Due:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Salary Arrears:"
        '
        'pnlPettyCash
        '
        Me.pnlPettyCash.Controls.Add(Me.lnkRecPettyCash)
        Me.pnlPettyCash.Controls.Add(Me.Label14)
        Me.pnlPettyCash.Controls.Add(Me.lblPettyCashBalance)
        Me.pnlPettyCash.Location = New System.Drawing.Point(189, 487)
        Me.pnlPettyCash.Name = "pnlPettyCash"
        Me.pnlPettyCash.Size = New System.Drawing.Size(54, 26)
        Me.pnlPettyCash.TabIndex = 86
        Me.pnlPettyCash.Visible = False
        '
        'lnkRecPettyCash
        '
        Me.lnkRecPettyCash.Location = New System.Drawing.Point(182, 3)
        Me.lnkRecPettyCash.Name = "lnkRecPettyCash"
        Me.lnkRecPettyCash.Size = New System.Drawing.Size(104, 19)
        Me.lnkRecPettyCash.TabIndex = 91
        Me.lnkRecPettyCash.Values.Text = "Record Petty Cash"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(17, 6)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(78, 15)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "Petty Cash:"
        '
        'lblPettyCashBalance
        '
        Me.lblPettyCashBalance.AutoSize = True
        Me.lblPettyCashBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPettyCashBalance.ForeColor = System.Drawing.Color.Red
        Me.lblPettyCashBalance.Location = New System.Drawing.Point(92, 5)
        Me.lblPettyCashBalance.Name = "lblPettyCashBalance"
        Me.lblPettyCashBalance.Size = New System.Drawing.Size(15, 15)
        Me.lblPettyCashBalance.TabIndex = 0
        Me.lblPettyCashBalance.Text = "0"
        '
        'lblMasterID
        '
        Me.lblMasterID.AutoSize = True
        Me.lblMasterID.Location = New System.Drawing.Point(23, 483)
        Me.lblMasterID.Name = "lblMasterID"
        Me.lblMasterID.Size = New System.Drawing.Size(58, 13)
        Me.lblMasterID.TabIndex = 91
        Me.lblMasterID.Text = "lblMasterId"
        Me.lblMasterID.Visible = False
        '
        'lblMessage
        '
        Me.lblMessage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMessage.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(101, 445)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(291, 32)
        Me.lblMessage.TabIndex = 92
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblPayId
        '
        Me.lblPayId.AutoSize = True
        Me.lblPayId.Location = New System.Drawing.Point(276, 477)
        Me.lblPayId.Name = "lblPayId"
        Me.lblPayId.Size = New System.Drawing.Size(34, 13)
        Me.lblPayId.TabIndex = 90
        Me.lblPayId.Text = "PayId"
        Me.lblPayId.Visible = False
        '
        'lblID
        '
        Me.lblID.AutoSize = True
        Me.lblID.Location = New System.Drawing.Point(330, 487)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(26, 13)
        Me.lblID.TabIndex = 89
        Me.lblID.Text = "lblId"
        Me.lblID.Visible = False
        '
        'grpSalaryDetails
        '
        Me.grpSalaryDetails.Controls.Add(Me.btnEmployees)
        Me.grpSalaryDetails.Controls.Add(Me.Label15)
        Me.grpSalaryDetails.Controls.Add(Me.lblTotalNetPay)
        Me.grpSalaryDetails.Controls.Add(Me.lblTotalPaid)
        Me.grpSalaryDetails.Controls.Add(Me.lblTotalBalance)
        Me.grpSalaryDetails.Controls.Add(Me.Label4)
        Me.grpSalaryDetails.Controls.Add(Me.dtpSalaryDate)
        Me.grpSalaryDetails.Controls.Add(Me.cboEmpBank)
        Me.grpSalaryDetails.Controls.Add(Me.cboDept)
        Me.grpSalaryDetails.Controls.Add(Me.chkSelectAll)
        Me.grpSalaryDetails.Controls.Add(Me.Label7)
        Me.grpSalaryDetails.Controls.Add(Me.Label1)
        Me.grpSalaryDetails.Controls.Add(Me.lvResults)
        Me.grpSalaryDetails.ForeColor = System.Drawing.Color.Blue
        Me.grpSalaryDetails.Location = New System.Drawing.Point(400, 13)
        Me.grpSalaryDetails.Name = "grpSalaryDetails"
        Me.grpSalaryDetails.Padding = New System.Windows.Forms.Padding(6, 17, 6, 6)
        Me.grpSalaryDetails.Size = New System.Drawing.Size(524, 474)
        Me.grpSalaryDetails.TabIndex = 88
        Me.grpSalaryDetails.Text = "Salary Payment Details"
        '
        'btnEmployees
        '
        Me.btnEmployees.Location = New System.Drawing.Point(388, 19)
        Me.btnEmployees.Name = "btnEmployees"
        Me.btnEmployees.Size = New System.Drawing.Size(75, 23)
        Me.btnEmployees.TabIndex = 96
        Me.btnEmployees.Text = "&Staff"
        Me.btnEmployees.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(182, 451)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(50, 15)
        Me.Label15.TabIndex = 95
        Me.Label15.Text = "Totals:"
        '
        'lblTotalNetPay
        '
        Me.lblTotalNetPay.AutoSize = True
        Me.lblTotalNetPay.Location = New System.Drawing.Point(285, 452)
        Me.lblTotalNetPay.Name = "lblTotalNetPay"
        Me.lblTotalNetPay.Size = New System.Drawing.Size(13, 13)
        Me.lblTotalNetPay.TabIndex = 95
        Me.lblTotalNetPay.Text = "0"
        '
        'lblTotalPaid
        '
        Me.lblTotalPaid.AutoSize = True
        Me.lblTotalPaid.Location = New System.Drawing.Point(368, 453)
        Me.lblTotalPaid.Name = "lblTotalPaid"
        Me.lblTotalPaid.Size = New System.Drawing.Size(13, 13)
        Me.lblTotalPaid.TabIndex = 95
        Me.lblTotalPaid.Text = "0"
        '
        'lblTotalBalance
        '
        Me.lblTotalBalance.AutoSize = True
        Me.lblTotalBalance.Location = New System.Drawing.Point(454, 453)
        Me.lblTotalBalance.Name = "lblTotalBalance"
        Me.lblTotalBalance.Size = New System.Drawing.Size(13, 13)
        Me.lblTotalBalance.TabIndex = 95
        Me.lblTotalBalance.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 13)
        Me.Label4.TabIndex = 94
        Me.Label4.Text = "Salary Date (Month and Year):"
        '
        'dtpSalaryDate
        '
        Me.dtpSalaryDate.CustomFormat = "MMMM  yyyy"
        Me.dtpSalaryDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSalaryDate.Location = New System.Drawing.Point(169, 19)
        Me.dtpSalaryDate.Name = "dtpSalaryDate"
        Me.dtpSalaryDate.Size = New System.Drawing.Size(172, 20)
        Me.dtpSalaryDate.TabIndex = 93
        '
        'cboEmpBank
        '
        Me.cboEmpBank.DisplayMember = "Cash"
        Me.cboEmpBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEmpBank.FormattingEnabled = True
        Me.cboEmpBank.Items.AddRange(New Object() {"Cheque", "Cash in hand"})
        Me.cboEmpBank.Location = New System.Drawing.Point(169, 49)
        Me.cboEmpBank.Name = "cboEmpBank"
        Me.cboEmpBank.Size = New System.Drawing.Size(138, 21)
        Me.cboEmpBank.TabIndex = 84
        '
        'cboDept
        '
        Me.cboDept.DisplayMember = "Cash"
        Me.cboDept.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDept.FormattingEnabled = True
        Me.cboDept.Location = New System.Drawing.Point(388, 51)
        Me.cboDept.Name = "cboDept"
        Me.cboDept.Size = New System.Drawing.Size(131, 21)
        Me.cboDept.TabIndex = 92
        '
        'chkSelectAll
        '
        Me.chkSelectAll.AutoSize = True
        Me.chkSelectAll.Location = New System.Drawing.Point(5, 53)
        Me.chkSelectAll.Name = "chkSelectAll"
        Me.chkSelectAll.Size = New System.Drawing.Size(70, 17)
        Me.chkSelectAll.TabIndex = 91
        Me.chkSelectAll.Text = "Select All"
        Me.chkSelectAll.UseVisualStyleBackColor = True
        Me.chkSelectAll.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(97, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(68, 13)
        Me.Label7.TabIndex = 90
        Me.Label7.Text = "Select Bank:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(319, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 90
        Me.Label1.Text = "Select Dept:"
        '
        'lvResults
        '
        Me.lvResults.CheckBoxes = True
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader6, Me.ColumnHeader5, Me.ColumnHeader4, Me.ColumnHeader1})
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.Location = New System.Drawing.Point(4, 76)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(520, 372)
        Me.lvResults.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lvResults.TabIndex = 4
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Employee Name"
        Me.ColumnHeader2.Width = 170
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Emp#"
        Me.ColumnHeader3.Width = 41
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Dept"
        Me.ColumnHeader6.Width = 64
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Net Pay"
        Me.ColumnHeader5.Width = 88
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Total Paid"
        Me.ColumnHeader4.Width = 83
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Balance"
        Me.ColumnHeader1.Width = 68
        '
        'lnkProcessSalary
        '
        Me.lnkProcessSalary.Location = New System.Drawing.Point(5, 445)
        Me.lnkProcessSalary.Name = "lnkProcessSalary"
        Me.lnkProcessSalary.Size = New System.Drawing.Size(83, 19)
        Me.lnkProcessSalary.TabIndex = 97
        Me.lnkProcessSalary.Values.Text = "Process Salary"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "File.ico")
        Me.ImageList1.Images.SetKeyName(1, "Yes.ico")
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'worker
        '
        Me.worker.Interval = 2000
        '
        'UIProcessPayments
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(928, 493)
        Me.Controls.Add(Me.lnkProcessSalary)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pnlPettyCash)
        Me.Controls.Add(Me.lblMasterID)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.lblPayId)
        Me.Controls.Add(Me.lblID)
        Me.Controls.Add(Me.grpSalaryDetails)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UIProcessPayments"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Process Payments"
        Me.GroupBox1.ResumeLayout(False)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.pnlCheque.ResumeLayout(False)
        Me.pnlCheque.PerformLayout()
        Me.pnlCashInHand.ResumeLayout(False)
        Me.pnlCashInHand.PerformLayout()
        Me.pnlBank.ResumeLayout(False)
        Me.pnlBank.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.pnlPettyCash.ResumeLayout(False)
        Me.pnlPettyCash.PerformLayout()
        Me.grpSalaryDetails.ResumeLayout(False)
        Me.grpSalaryDetails.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents btnAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents lblMasterID As System.Windows.Forms.Label
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents lblPayId As System.Windows.Forms.Label
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents grpSalaryDetails As Stimulsoft.Controls.StiGroupBox
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents cboDept As Stimulsoft.Controls.StiComboBox
    Friend WithEvents chkSelectAll As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents pnlCheque As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblSalaryArrears As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblSalaryDue As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtAmountPaid As MaskedTextBox.MaskedTextBox
    Friend WithEvents rbFull As System.Windows.Forms.RadioButton
    Friend WithEvents rbHalf As System.Windows.Forms.RadioButton
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtpSalaryDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpDatePaid As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents cboEmpBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lblTotalNetPay As System.Windows.Forms.Label
    Friend WithEvents lblTotalPaid As System.Windows.Forms.Label
    Friend WithEvents lblTotalBalance As System.Windows.Forms.Label
    Friend WithEvents txtChequeAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents btnEmployees As System.Windows.Forms.Button
    Friend WithEvents pnlPettyCash As System.Windows.Forms.Panel
    Friend WithEvents lnkRecPettyCash As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblPettyCashBalance As System.Windows.Forms.Label
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents cboCashTransfer As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCashTransfer As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pnlBank As System.Windows.Forms.Panel
    Friend WithEvents txtChequeNumber As MaskedTextBox.MaskedTextBox
    Friend WithEvents cboCashBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents pnlCashInHand As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LblCashInHand As System.Windows.Forms.Label
    Friend WithEvents lnkProcessSalary As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
End Class
