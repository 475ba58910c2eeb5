<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ClientRefunds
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
        Me.components = New System.ComponentModel.Container
        Me.lblPreviouscredit = New System.Windows.Forms.Label
        Me.lblCredits = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cboClient = New Stimulsoft.Controls.StiComboBox
        Me.pnlMain = New System.Windows.Forms.Panel
        Me.lblCurr = New System.Windows.Forms.Label
        Me.lblClientNo = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.dtpDatePaid = New System.Windows.Forms.DateTimePicker
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtAmountPaid = New MaskedTextBox.MaskedTextBox
        Me.btnAdd = New Stimulsoft.Controls.StiButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblClientId = New System.Windows.Forms.Label
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblHseID = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblTotal = New System.Windows.Forms.Label
        Me.pnlCashInHand = New System.Windows.Forms.Panel
        Me.Label26 = New System.Windows.Forms.Label
        Me.lblCashInHand = New System.Windows.Forms.Label
        Me.cboCashTransfer = New Stimulsoft.Controls.StiComboBox
        Me.lblCashTransfer = New ComponentFactory.Krypton.Toolkit.KryptonLabel
        Me.pnlCheque = New System.Windows.Forms.Panel
        Me.txtChequeNo = New MaskedTextBox.MaskedTextBox
        Me.cboCashBank = New Stimulsoft.Controls.StiComboBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.lvCredits = New System.Windows.Forms.ListView
        Me.ClientName = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblToAmt = New System.Windows.Forms.Label
        Me.lblFromAmt = New System.Windows.Forms.Label
        Me.btnTransfer = New ComponentFactory.Krypton.Toolkit.KryptonButton
        Me.chkTransfer = New System.Windows.Forms.CheckBox
        Me.txtTAmount = New System.Windows.Forms.TextBox
        Me.txtTo = New System.Windows.Forms.TextBox
        Me.txtFrom = New System.Windows.Forms.TextBox
        Me.pnlCredits = New System.Windows.Forms.Panel
        Me.lblTotCredits = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.pnlCashInHand.SuspendLayout()
        Me.pnlCheque.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.pnlCredits.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblPreviouscredit
        '
        Me.lblPreviouscredit.AutoSize = True
        Me.lblPreviouscredit.Location = New System.Drawing.Point(115, 11)
        Me.lblPreviouscredit.Name = "lblPreviouscredit"
        Me.lblPreviouscredit.Size = New System.Drawing.Size(13, 14)
        Me.lblPreviouscredit.TabIndex = 76
        Me.lblPreviouscredit.Text = "0"
        '
        'lblCredits
        '
        Me.lblCredits.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCredits.ForeColor = System.Drawing.Color.Red
        Me.lblCredits.Location = New System.Drawing.Point(110, 36)
        Me.lblCredits.Name = "lblCredits"
        Me.lblCredits.Size = New System.Drawing.Size(110, 14)
        Me.lblCredits.TabIndex = 77
        Me.lblCredits.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(-13, 11)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(122, 14)
        Me.Label18.TabIndex = 78
        Me.Label18.Text = "Client's previous credits"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(60, 36)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(44, 14)
        Me.Label16.TabIndex = 75
        Me.Label16.Text = "Credits:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cboCurrency)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cboClient)
        Me.GroupBox1.Controls.Add(Me.pnlMain)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(2, 37)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(273, 344)
        Me.GroupBox1.TabIndex = 74
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Client Refund Details"
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(7, 71)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(260, 21)
        Me.cboClient.TabIndex = 82
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.lblCurr)
        Me.pnlMain.Controls.Add(Me.lblCredits)
        Me.pnlMain.Controls.Add(Me.lblClientNo)
        Me.pnlMain.Controls.Add(Me.Label17)
        Me.pnlMain.Controls.Add(Me.Label16)
        Me.pnlMain.Controls.Add(Me.dtpDatePaid)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.txtAmountPaid)
        Me.pnlMain.Controls.Add(Me.btnAdd)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(6, 96)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(261, 241)
        Me.pnlMain.TabIndex = 11
        '
        'lblCurr
        '
        Me.lblCurr.AutoSize = True
        Me.lblCurr.Location = New System.Drawing.Point(214, 168)
        Me.lblCurr.Name = "lblCurr"
        Me.lblCurr.Size = New System.Drawing.Size(29, 14)
        Me.lblCurr.TabIndex = 80
        Me.lblCurr.Text = "GHC"
        '
        'lblClientNo
        '
        Me.lblClientNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClientNo.ForeColor = System.Drawing.Color.Red
        Me.lblClientNo.Location = New System.Drawing.Point(110, 11)
        Me.lblClientNo.Name = "lblClientNo"
        Me.lblClientNo.Size = New System.Drawing.Size(93, 15)
        Me.lblClientNo.TabIndex = 73
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(20, 11)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(84, 14)
        Me.Label17.TabIndex = 73
        Me.Label17.Text = "Client's Number:"
        '
        'dtpDatePaid
        '
        Me.dtpDatePaid.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDatePaid.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDatePaid.Location = New System.Drawing.Point(104, 128)
        Me.dtpDatePaid.Name = "dtpDatePaid"
        Me.dtpDatePaid.Size = New System.Drawing.Size(130, 20)
        Me.dtpDatePaid.TabIndex = 79
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(40, 131)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 14)
        Me.Label10.TabIndex = 78
        Me.Label10.Text = "Date Paid:"
        '
        'txtAmountPaid
        '
        Me.txtAmountPaid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountPaid.ForeColor = System.Drawing.Color.Red
        Me.txtAmountPaid.Location = New System.Drawing.Point(104, 161)
        Me.txtAmountPaid.Masked = MaskedTextBox.Mask.Currency
        Me.txtAmountPaid.Name = "txtAmountPaid"
        Me.txtAmountPaid.Size = New System.Drawing.Size(107, 26)
        Me.txtAmountPaid.TabIndex = 38
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Enabled = False
        Me.btnAdd.Image = Nothing
        Me.btnAdd.ImageIndex = 1
        Me.btnAdd.Location = New System.Drawing.Point(103, 195)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(128, 33)
        Me.btnAdd.TabIndex = 68
        Me.btnAdd.Text = "&Save Refund"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 163)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 14)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Refund Amount:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 15)
        Me.Label2.TabIndex = 81
        Me.Label2.Text = "Choose Client:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(135, -14)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 14)
        Me.Label12.TabIndex = 80
        Me.Label12.Text = "clientid"
        '
        'lblClientId
        '
        Me.lblClientId.AutoSize = True
        Me.lblClientId.Location = New System.Drawing.Point(135, 6)
        Me.lblClientId.Name = "lblClientId"
        Me.lblClientId.Size = New System.Drawing.Size(40, 14)
        Me.lblClientId.TabIndex = 79
        Me.lblClientId.Text = "clientid"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblHseID)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.lblPreviouscredit)
        Me.Panel1.Controls.Add(Me.lblClientId)
        Me.Panel1.Location = New System.Drawing.Point(12, 444)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(263, 19)
        Me.Panel1.TabIndex = 81
        Me.Panel1.Visible = False
        '
        'lblHseID
        '
        Me.lblHseID.AutoSize = True
        Me.lblHseID.Location = New System.Drawing.Point(200, 6)
        Me.lblHseID.Name = "lblHseID"
        Me.lblHseID.Size = New System.Drawing.Size(13, 14)
        Me.lblHseID.TabIndex = 81
        Me.lblHseID.Text = "0"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblTotal)
        Me.GroupBox2.Controls.Add(Me.pnlCashInHand)
        Me.GroupBox2.Controls.Add(Me.cboCashTransfer)
        Me.GroupBox2.Controls.Add(Me.lblCashTransfer)
        Me.GroupBox2.Controls.Add(Me.pnlCheque)
        Me.GroupBox2.Controls.Add(Me.lvCredits)
        Me.GroupBox2.Location = New System.Drawing.Point(281, 35)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(578, 312)
        Me.GroupBox2.TabIndex = 82
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Client Credits"
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.ForeColor = System.Drawing.Color.Red
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboCurrency.Location = New System.Drawing.Point(83, 19)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(91, 21)
        Me.cboCurrency.TabIndex = 140
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(10, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 15)
        Me.Label1.TabIndex = 141
        Me.Label1.Text = "Currency:"
        '
        'lblTotal
        '
        Me.lblTotal.AutoSize = True
        Me.lblTotal.Location = New System.Drawing.Point(478, 218)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(39, 14)
        Me.lblTotal.TabIndex = 139
        Me.lblTotal.Text = "lblTotal"
        '
        'pnlCashInHand
        '
        Me.pnlCashInHand.Controls.Add(Me.Label26)
        Me.pnlCashInHand.Controls.Add(Me.lblCashInHand)
        Me.pnlCashInHand.Location = New System.Drawing.Point(32, 278)
        Me.pnlCashInHand.Name = "pnlCashInHand"
        Me.pnlCashInHand.Size = New System.Drawing.Size(225, 26)
        Me.pnlCashInHand.TabIndex = 135
        Me.pnlCashInHand.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(9, 7)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(73, 14)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Cash in hand:"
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
        'cboCashTransfer
        '
        Me.cboCashTransfer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashTransfer.FormattingEnabled = True
        Me.cboCashTransfer.Location = New System.Drawing.Point(123, 247)
        Me.cboCashTransfer.Name = "cboCashTransfer"
        Me.cboCashTransfer.Size = New System.Drawing.Size(317, 21)
        Me.cboCashTransfer.Sorted = True
        Me.cboCashTransfer.TabIndex = 138
        '
        'lblCashTransfer
        '
        Me.lblCashTransfer.Location = New System.Drawing.Point(13, 247)
        Me.lblCashTransfer.Name = "lblCashTransfer"
        Me.lblCashTransfer.Size = New System.Drawing.Size(112, 20)
        Me.lblCashTransfer.TabIndex = 137
        Me.lblCashTransfer.Values.Text = "Transfer From (Cr):"
        '
        'pnlCheque
        '
        Me.pnlCheque.Controls.Add(Me.txtChequeNo)
        Me.pnlCheque.Controls.Add(Me.cboCashBank)
        Me.pnlCheque.Controls.Add(Me.Label27)
        Me.pnlCheque.Location = New System.Drawing.Point(24, 273)
        Me.pnlCheque.Name = "pnlCheque"
        Me.pnlCheque.Size = New System.Drawing.Size(382, 29)
        Me.pnlCheque.TabIndex = 136
        Me.pnlCheque.Visible = False
        '
        'txtChequeNo
        '
        Me.txtChequeNo.Location = New System.Drawing.Point(262, 6)
        Me.txtChequeNo.Masked = MaskedTextBox.Mask.None
        Me.txtChequeNo.Name = "txtChequeNo"
        Me.txtChequeNo.Size = New System.Drawing.Size(117, 20)
        Me.txtChequeNo.TabIndex = 71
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
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(56, 8)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(34, 14)
        Me.Label27.TabIndex = 72
        Me.Label27.Text = "Bank:"
        '
        'lvCredits
        '
        Me.lvCredits.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ClientName, Me.ColumnHeader3, Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lvCredits.FullRowSelect = True
        Me.lvCredits.GridLines = True
        Me.lvCredits.HideSelection = False
        Me.lvCredits.Location = New System.Drawing.Point(9, 15)
        Me.lvCredits.Name = "lvCredits"
        Me.lvCredits.Size = New System.Drawing.Size(561, 192)
        Me.lvCredits.TabIndex = 0
        Me.lvCredits.UseCompatibleStateImageBehavior = False
        Me.lvCredits.View = System.Windows.Forms.View.Details
        '
        'ClientName
        '
        Me.ClientName.Text = "Client Name"
        Me.ClientName.Width = 247
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Bill of Lading No."
        Me.ColumnHeader3.Width = 135
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Client Number"
        Me.ColumnHeader1.Width = 87
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Credits"
        Me.ColumnHeader2.Width = 80
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(864, 31)
        Me.KryptonHeader1.TabIndex = 83
        Me.KryptonHeader1.Values.Description = "Make refunds and view customer's available credits"
        Me.KryptonHeader1.Values.Heading = "Customer Credits and Refunds"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.lblToAmt)
        Me.GroupBox3.Controls.Add(Me.lblFromAmt)
        Me.GroupBox3.Controls.Add(Me.btnTransfer)
        Me.GroupBox3.Controls.Add(Me.chkTransfer)
        Me.GroupBox3.Controls.Add(Me.txtTAmount)
        Me.GroupBox3.Controls.Add(Me.txtTo)
        Me.GroupBox3.Controls.Add(Me.txtFrom)
        Me.GroupBox3.Location = New System.Drawing.Point(285, 351)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(565, 81)
        Me.GroupBox3.TabIndex = 84
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Transfer Credit"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(365, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 14)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Amt to transfer"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(204, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 14)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Transfer To"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(32, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 14)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Transfer From"
        '
        'lblToAmt
        '
        Me.lblToAmt.AutoSize = True
        Me.lblToAmt.Location = New System.Drawing.Point(209, 61)
        Me.lblToAmt.Name = "lblToAmt"
        Me.lblToAmt.Size = New System.Drawing.Size(13, 14)
        Me.lblToAmt.TabIndex = 3
        Me.lblToAmt.Text = "0"
        '
        'lblFromAmt
        '
        Me.lblFromAmt.AutoSize = True
        Me.lblFromAmt.Location = New System.Drawing.Point(36, 61)
        Me.lblFromAmt.Name = "lblFromAmt"
        Me.lblFromAmt.Size = New System.Drawing.Size(13, 14)
        Me.lblFromAmt.TabIndex = 3
        Me.lblFromAmt.Text = "0"
        '
        'btnTransfer
        '
        Me.btnTransfer.Enabled = False
        Me.btnTransfer.Location = New System.Drawing.Point(456, 38)
        Me.btnTransfer.Name = "btnTransfer"
        Me.btnTransfer.Size = New System.Drawing.Size(81, 32)
        Me.btnTransfer.TabIndex = 2
        Me.btnTransfer.Values.Text = "Transfer"
        '
        'chkTransfer
        '
        Me.chkTransfer.AutoSize = True
        Me.chkTransfer.Location = New System.Drawing.Point(9, 23)
        Me.chkTransfer.Name = "chkTransfer"
        Me.chkTransfer.Size = New System.Drawing.Size(15, 14)
        Me.chkTransfer.TabIndex = 1
        Me.chkTransfer.UseVisualStyleBackColor = True
        '
        'txtTAmount
        '
        Me.txtTAmount.Location = New System.Drawing.Point(368, 38)
        Me.txtTAmount.Name = "txtTAmount"
        Me.txtTAmount.Size = New System.Drawing.Size(68, 20)
        Me.txtTAmount.TabIndex = 0
        '
        'txtTo
        '
        Me.txtTo.BackColor = System.Drawing.Color.White
        Me.txtTo.Location = New System.Drawing.Point(207, 38)
        Me.txtTo.Name = "txtTo"
        Me.txtTo.ReadOnly = True
        Me.txtTo.Size = New System.Drawing.Size(150, 20)
        Me.txtTo.TabIndex = 0
        '
        'txtFrom
        '
        Me.txtFrom.BackColor = System.Drawing.Color.White
        Me.txtFrom.Location = New System.Drawing.Point(34, 38)
        Me.txtFrom.Name = "txtFrom"
        Me.txtFrom.ReadOnly = True
        Me.txtFrom.Size = New System.Drawing.Size(150, 20)
        Me.txtFrom.TabIndex = 0
        '
        'pnlCredits
        '
        Me.pnlCredits.Controls.Add(Me.lblTotCredits)
        Me.pnlCredits.Controls.Add(Me.Label4)
        Me.pnlCredits.Location = New System.Drawing.Point(6, 388)
        Me.pnlCredits.Name = "pnlCredits"
        Me.pnlCredits.Size = New System.Drawing.Size(263, 50)
        Me.pnlCredits.TabIndex = 85
        Me.pnlCredits.Visible = False
        '
        'lblTotCredits
        '
        Me.lblTotCredits.AutoSize = True
        Me.lblTotCredits.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotCredits.ForeColor = System.Drawing.Color.Red
        Me.lblTotCredits.Location = New System.Drawing.Point(112, 9)
        Me.lblTotCredits.Name = "lblTotCredits"
        Me.lblTotCredits.Size = New System.Drawing.Size(15, 16)
        Me.lblTotCredits.TabIndex = 1
        Me.lblTotCredits.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 14)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Total Client Credits:"
        '
        'ClientRefunds
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(864, 469)
        Me.Controls.Add(Me.pnlCredits)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "ClientRefunds"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Refunds"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.pnlCashInHand.ResumeLayout(False)
        Me.pnlCashInHand.PerformLayout()
        Me.pnlCheque.ResumeLayout(False)
        Me.pnlCheque.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.pnlCredits.ResumeLayout(False)
        Me.pnlCredits.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPreviouscredit As System.Windows.Forms.Label
    Friend WithEvents lblCredits As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents lblClientNo As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents dtpDatePaid As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtAmountPaid As MaskedTextBox.MaskedTextBox
    Friend WithEvents btnAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblClientId As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lvCredits As System.Windows.Forms.ListView
    Friend WithEvents ClientName As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents lblCurr As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblHseID As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtTo As System.Windows.Forms.TextBox
    Friend WithEvents txtFrom As System.Windows.Forms.TextBox
    Friend WithEvents chkTransfer As System.Windows.Forms.CheckBox
    Friend WithEvents btnTransfer As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblToAmt As System.Windows.Forms.Label
    Friend WithEvents lblFromAmt As System.Windows.Forms.Label
    Friend WithEvents cboClient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pnlCredits As System.Windows.Forms.Panel
    Friend WithEvents lblTotCredits As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents pnlCashInHand As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblCashInHand As System.Windows.Forms.Label
    Friend WithEvents cboCashTransfer As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCashTransfer As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pnlCheque As System.Windows.Forms.Panel
    Friend WithEvents txtChequeNo As MaskedTextBox.MaskedTextBox
    Friend WithEvents cboCashBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
