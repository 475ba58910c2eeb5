<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UISalaryAdvance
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
        Me.lnkCancelSalaryAdvance = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboEmployee = New Stimulsoft.Controls.StiComboBox()
        Me.dtpSalaryAdvanceDate = New System.Windows.Forms.DateTimePicker()
        Me.lnkSalaryAdvances = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblCurr1 = New System.Windows.Forms.Label()
        Me.StiGroupBox1 = New Stimulsoft.Controls.StiGroupBox()
        Me.lvExaminationPending = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn52 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn51 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.OlvColumn93 = CType(New BrightIdeasSoftware.OLVColumn(), BrightIdeasSoftware.OLVColumn)
        Me.lblTotalSalaryAdvance = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.dtpDateToPay = New System.Windows.Forms.DateTimePicker()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.btnExit = New Stimulsoft.Controls.StiButton()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.btnDelete = New Stimulsoft.Controls.StiButton()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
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
        Me.lnkSalaryAdvancePayment = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblBasicSalary = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel4 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblLoanDeduction = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel3 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblLoan = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.GroupBox2.SuspendLayout()
        Me.StiGroupBox1.SuspendLayout()
        CType(Me.lvExaminationPending, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(7, 80)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(111, 13)
        Me.Label8.TabIndex = 85
        Me.Label8.Text = "Salary Advance Date:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lnkCancelSalaryAdvance)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.cboEmployee)
        Me.GroupBox2.Controls.Add(Me.dtpSalaryAdvanceDate)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Location = New System.Drawing.Point(4, 39)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(331, 130)
        Me.GroupBox2.TabIndex = 73
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Details"
        '
        'lnkCancelSalaryAdvance
        '
        Me.lnkCancelSalaryAdvance.Enabled = False
        Me.lnkCancelSalaryAdvance.Location = New System.Drawing.Point(193, 104)
        Me.lnkCancelSalaryAdvance.Name = "lnkCancelSalaryAdvance"
        Me.lnkCancelSalaryAdvance.Size = New System.Drawing.Size(132, 20)
        Me.lnkCancelSalaryAdvance.TabIndex = 141
        Me.lnkCancelSalaryAdvance.Values.Text = "Cancel Salary Advance"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Select employee:"
        '
        'cboEmployee
        '
        Me.cboEmployee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEmployee.FormattingEnabled = True
        Me.cboEmployee.Location = New System.Drawing.Point(6, 46)
        Me.cboEmployee.Name = "cboEmployee"
        Me.cboEmployee.Size = New System.Drawing.Size(319, 21)
        Me.cboEmployee.Sorted = True
        Me.cboEmployee.TabIndex = 2
        '
        'dtpSalaryAdvanceDate
        '
        Me.dtpSalaryAdvanceDate.CustomFormat = "dd . MMM . yyyy"
        Me.dtpSalaryAdvanceDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpSalaryAdvanceDate.Location = New System.Drawing.Point(124, 78)
        Me.dtpSalaryAdvanceDate.Name = "dtpSalaryAdvanceDate"
        Me.dtpSalaryAdvanceDate.Size = New System.Drawing.Size(201, 20)
        Me.dtpSalaryAdvanceDate.TabIndex = 86
        '
        'lnkSalaryAdvances
        '
        Me.lnkSalaryAdvances.Location = New System.Drawing.Point(13, 403)
        Me.lnkSalaryAdvances.Name = "lnkSalaryAdvances"
        Me.lnkSalaryAdvances.Size = New System.Drawing.Size(128, 20)
        Me.lnkSalaryAdvances.TabIndex = 88
        Me.lnkSalaryAdvances.Values.Text = "Load Salary Advances"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(70, 10)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(108, 16)
        Me.Label18.TabIndex = 84
        Me.Label18.Text = "Salary Advance"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(7, 11)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(57, 15)
        Me.Label17.TabIndex = 83
        Me.Label17.Text = "Account:"
        '
        'lblCurr1
        '
        Me.lblCurr1.AutoSize = True
        Me.lblCurr1.Location = New System.Drawing.Point(199, 285)
        Me.lblCurr1.Name = "lblCurr1"
        Me.lblCurr1.Size = New System.Drawing.Size(45, 13)
        Me.lblCurr1.TabIndex = 70
        Me.lblCurr1.Text = "Label13"
        '
        'StiGroupBox1
        '
        Me.StiGroupBox1.Controls.Add(Me.lvExaminationPending)
        Me.StiGroupBox1.Controls.Add(Me.lnkSalaryAdvances)
        Me.StiGroupBox1.Controls.Add(Me.lblTotalSalaryAdvance)
        Me.StiGroupBox1.Controls.Add(Me.Label3)
        Me.StiGroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.StiGroupBox1.Location = New System.Drawing.Point(368, 12)
        Me.StiGroupBox1.Name = "StiGroupBox1"
        Me.StiGroupBox1.Padding = New System.Windows.Forms.Padding(6, 16, 6, 6)
        Me.StiGroupBox1.Size = New System.Drawing.Size(660, 447)
        Me.StiGroupBox1.TabIndex = 86
        Me.StiGroupBox1.Text = "."
        '
        'lvExaminationPending
        '
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn52)
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn51)
        Me.lvExaminationPending.AllColumns.Add(Me.OlvColumn93)
        Me.lvExaminationPending.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvExaminationPending.CellEditActivation = BrightIdeasSoftware.ObjectListView.CellEditActivateMode.DoubleClick
        Me.lvExaminationPending.CellEditUseWholeCell = False
        Me.lvExaminationPending.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn52, Me.OlvColumn51, Me.OlvColumn93})
        Me.lvExaminationPending.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvExaminationPending.FullRowSelect = True
        Me.lvExaminationPending.GridLines = True
        Me.lvExaminationPending.HideSelection = False
        Me.lvExaminationPending.SelectedBackColor = System.Drawing.Color.Empty
        Me.lvExaminationPending.SelectedForeColor = System.Drawing.Color.Empty
        Me.lvExaminationPending.Location = New System.Drawing.Point(15, 19)
        Me.lvExaminationPending.Name = "lvExaminationPending"
        Me.lvExaminationPending.ShowGroups = False
        Me.lvExaminationPending.Size = New System.Drawing.Size(636, 365)
        Me.lvExaminationPending.TabIndex = 133
        Me.lvExaminationPending.UseCompatibleStateImageBehavior = False
        Me.lvExaminationPending.View = System.Windows.Forms.View.Details
        '
        'OlvColumn52
        '
        Me.OlvColumn52.AspectName = "MyEmployee.Fullname"
        Me.OlvColumn52.Text = "Employee"
        Me.OlvColumn52.Width = 218
        '
        'OlvColumn51
        '
        Me.OlvColumn51.AspectName = "SalaryAdvanceDate"
        Me.OlvColumn51.AspectToStringFormat = "{0:dd . MM . yyyy}"
        Me.OlvColumn51.Text = "Advance Date"
        Me.OlvColumn51.Width = 138
        '
        'OlvColumn93
        '
        Me.OlvColumn93.AspectName = "SalaryAdvanceAmount"
        Me.OlvColumn93.Text = "Amount"
        Me.OlvColumn93.Width = 100
        '
        'lblTotalSalaryAdvance
        '
        Me.lblTotalSalaryAdvance.AutoSize = True
        Me.lblTotalSalaryAdvance.Location = New System.Drawing.Point(440, 403)
        Me.lblTotalSalaryAdvance.Name = "lblTotalSalaryAdvance"
        Me.lblTotalSalaryAdvance.Size = New System.Drawing.Size(13, 13)
        Me.lblTotalSalaryAdvance.TabIndex = 76
        Me.lblTotalSalaryAdvance.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(307, 403)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(127, 13)
        Me.Label3.TabIndex = 76
        Me.Label3.Text = "Salary Advance Balance:"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.dtpDateToPay)
        Me.KryptonPanel1.Controls.Add(Me.KryptonLabel1)
        Me.KryptonPanel1.Location = New System.Drawing.Point(51, 462)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PanelBackStyle = CType(68, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(284, 34)
        Me.KryptonPanel1.TabIndex = 77
        '
        'dtpDateToPay
        '
        Me.dtpDateToPay.CustomFormat = "dd . MMM . yyyy"
        Me.dtpDateToPay.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDateToPay.Location = New System.Drawing.Point(86, 6)
        Me.dtpDateToPay.Name = "dtpDateToPay"
        Me.dtpDateToPay.Size = New System.Drawing.Size(153, 20)
        Me.dtpDateToPay.TabIndex = 87
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(4, 7)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(76, 20)
        Me.KryptonLabel1.TabIndex = 5
        Me.KryptonLabel1.Values.Text = "Date to Pay:"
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
        Me.btnAdd.Location = New System.Drawing.Point(10, 545)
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
        Me.btnExit.Location = New System.Drawing.Point(273, 545)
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
        Me.btnDelete.Location = New System.Drawing.Point(123, 545)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(135, 29)
        Me.btnDelete.TabIndex = 84
        Me.btnDelete.Text = "&Cancel Salary Advance"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.KryptonPanel2)
        Me.pnlMain.Controls.Add(Me.pnlCashInHand)
        Me.pnlMain.Controls.Add(Me.KryptonPanel1)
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
        Me.pnlMain.Size = New System.Drawing.Size(340, 500)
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
        Me.KryptonPanel2.Location = New System.Drawing.Point(16, 305)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.Size = New System.Drawing.Size(319, 65)
        Me.KryptonPanel2.TabIndex = 93
        '
        'pnlCashInHand
        '
        Me.pnlCashInHand.Controls.Add(Me.Label13)
        Me.pnlCashInHand.Controls.Add(Me.LblCashInHand)
        Me.pnlCashInHand.Location = New System.Drawing.Point(15, 229)
        Me.pnlCashInHand.Name = "pnlCashInHand"
        Me.pnlCashInHand.Size = New System.Drawing.Size(314, 26)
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
        Me.pnlCheque.Location = New System.Drawing.Point(16, 229)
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
        Me.cboCashTransfer.Location = New System.Drawing.Point(17, 197)
        Me.cboCashTransfer.Name = "cboCashTransfer"
        Me.cboCashTransfer.Size = New System.Drawing.Size(313, 21)
        Me.cboCashTransfer.Sorted = True
        Me.cboCashTransfer.TabIndex = 91
        '
        'lblCashTransfer
        '
        Me.lblCashTransfer.Location = New System.Drawing.Point(15, 175)
        Me.lblCashTransfer.Name = "lblCashTransfer"
        Me.lblCashTransfer.Size = New System.Drawing.Size(109, 20)
        Me.lblCashTransfer.TabIndex = 90
        Me.lblCashTransfer.Values.Text = "Transfer from (Cr):"
        '
        'txtAmount
        '
        Me.txtAmount.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.Location = New System.Drawing.Point(128, 376)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(202, 21)
        Me.txtAmount.TabIndex = 87
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(51, 377)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(67, 17)
        Me.Label16.TabIndex = 70
        Me.Label16.Text = "Amount:"
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(51, 408)
        Me.txtNotes.MaxLength = 50
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(284, 44)
        Me.txtNotes.TabIndex = 89
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1, 408)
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
        Me.GroupBox1.Size = New System.Drawing.Size(354, 533)
        Me.GroupBox1.TabIndex = 82
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Salary Advance Details"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'lnkSalaryAdvancePayment
        '
        Me.lnkSalaryAdvancePayment.Location = New System.Drawing.Point(842, 499)
        Me.lnkSalaryAdvancePayment.Name = "lnkSalaryAdvancePayment"
        Me.lnkSalaryAdvancePayment.Size = New System.Drawing.Size(186, 20)
        Me.lnkSalaryAdvancePayment.TabIndex = 89
        Me.lnkSalaryAdvancePayment.Values.Text = "Record Salary Advance Payment"
        Me.lnkSalaryAdvancePayment.Visible = False
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(2, 5)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(92, 20)
        Me.KryptonLabel2.TabIndex = 0
        Me.KryptonLabel2.Values.Text = "BASIC SALARY:"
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
        'lblLoanDeduction
        '
        Me.lblLoanDeduction.Location = New System.Drawing.Point(186, 31)
        Me.lblLoanDeduction.Name = "lblLoanDeduction"
        Me.lblLoanDeduction.Size = New System.Drawing.Size(17, 20)
        Me.lblLoanDeduction.TabIndex = 0
        Me.lblLoanDeduction.Values.Text = "0"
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
        'UISalaryAdvance
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1040, 586)
        Me.Controls.Add(Me.lnkSalaryAdvancePayment)
        Me.Controls.Add(Me.StiGroupBox1)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UISalaryAdvance"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Staff SalaryAdvance"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.StiGroupBox1.ResumeLayout(False)
        Me.StiGroupBox1.PerformLayout()
        CType(Me.lvExaminationPending, System.ComponentModel.ISupportInitialize).EndInit()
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
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents dtpSalaryAdvanceDate As System.Windows.Forms.DateTimePicker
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
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblTotalSalaryAdvance As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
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
    Friend WithEvents lnkSalaryAdvances As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents lnkSalaryAdvancePayment As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents lnkCancelSalaryAdvance As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents lvExaminationPending As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn52 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn51 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn93 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents dtpDateToPay As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblLoan As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblLoanDeduction As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblBasicSalary As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
