<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShipperRefunds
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
        Me.lvCredits = New System.Windows.Forms.ListView()
        Me.ClientName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblToAmt = New System.Windows.Forms.Label()
        Me.lblFromAmt = New System.Windows.Forms.Label()
        Me.btnTransfer = New ComponentFactory.Krypton.Toolkit.KryptonButton()
        Me.chkTransfer = New System.Windows.Forms.CheckBox()
        Me.txtTAmount = New System.Windows.Forms.TextBox()
        Me.txtTo = New System.Windows.Forms.TextBox()
        Me.txtFrom = New System.Windows.Forms.TextBox()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblHseID = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblPreviouscredit = New System.Windows.Forms.Label()
        Me.lblClientId = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.pnlCredits = New System.Windows.Forms.Panel()
        Me.lblTotCredits = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pnlCheque = New System.Windows.Forms.Panel()
        Me.cboBankInto = New Stimulsoft.Controls.StiComboBox()
        Me.txtChequeNumber = New MaskedTextBox.MaskedTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblCurr = New System.Windows.Forms.Label()
        Me.lblCredits = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cboShipper = New Stimulsoft.Controls.StiComboBox()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.dtpDatePaid = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtAmountPaid = New MaskedTextBox.MaskedTextBox()
        Me.cboPayMode = New Stimulsoft.Controls.StiComboBox()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.pnlCurrentBalance = New System.Windows.Forms.Panel()
        Me.lblCurrentBalance = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox3.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.pnlCredits.SuspendLayout()
        Me.pnlCheque.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.pnlCurrentBalance.SuspendLayout()
        Me.SuspendLayout()
        '
        'lvCredits
        '
        Me.lvCredits.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ClientName, Me.ColumnHeader3, Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lvCredits.FullRowSelect = True
        Me.lvCredits.GridLines = True
        Me.lvCredits.Location = New System.Drawing.Point(9, 15)
        Me.lvCredits.Name = "lvCredits"
        Me.lvCredits.Size = New System.Drawing.Size(561, 288)
        Me.lvCredits.TabIndex = 0
        Me.lvCredits.UseCompatibleStateImageBehavior = False
        Me.lvCredits.View = System.Windows.Forms.View.Details
        '
        'ClientName
        '
        Me.ClientName.Text = "Shipper"
        Me.ClientName.Width = 247
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Bill of Lading"
        Me.ColumnHeader3.Width = 135
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "ETA"
        Me.ColumnHeader1.Width = 87
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Credits"
        Me.ColumnHeader2.Width = 80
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
        Me.GroupBox3.Location = New System.Drawing.Point(285, 348)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(565, 81)
        Me.GroupBox3.TabIndex = 90
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Transfer Credit"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(365, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Amt to transfer"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(204, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 13)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "Transfer To"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(32, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Transfer From"
        '
        'lblToAmt
        '
        Me.lblToAmt.AutoSize = True
        Me.lblToAmt.Location = New System.Drawing.Point(209, 61)
        Me.lblToAmt.Name = "lblToAmt"
        Me.lblToAmt.Size = New System.Drawing.Size(13, 13)
        Me.lblToAmt.TabIndex = 3
        Me.lblToAmt.Text = "0"
        '
        'lblFromAmt
        '
        Me.lblFromAmt.AutoSize = True
        Me.lblFromAmt.Location = New System.Drawing.Point(36, 61)
        Me.lblFromAmt.Name = "lblFromAmt"
        Me.lblFromAmt.Size = New System.Drawing.Size(13, 13)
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
        Me.btnTransfer.Text = "Transfer"
        Me.btnTransfer.Values.ExtraText = ""
        Me.btnTransfer.Values.Image = Nothing
        Me.btnTransfer.Values.ImageStates.ImageCheckedNormal = Nothing
        Me.btnTransfer.Values.ImageStates.ImageCheckedPressed = Nothing
        Me.btnTransfer.Values.ImageStates.ImageCheckedTracking = Nothing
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
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(864, 29)
        Me.KryptonHeader1.TabIndex = 89
        Me.KryptonHeader1.Text = "Shipper Refunds"
        Me.KryptonHeader1.Values.Description = "Make refunds and view shipper's available credits"
        Me.KryptonHeader1.Values.Heading = "Shipper Refunds"
        Me.KryptonHeader1.Values.Image = Nothing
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
        Me.Panel1.Location = New System.Drawing.Point(12, 405)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(263, 19)
        Me.Panel1.TabIndex = 87
        Me.Panel1.Visible = False
        '
        'lblHseID
        '
        Me.lblHseID.AutoSize = True
        Me.lblHseID.Location = New System.Drawing.Point(200, 6)
        Me.lblHseID.Name = "lblHseID"
        Me.lblHseID.Size = New System.Drawing.Size(13, 13)
        Me.lblHseID.TabIndex = 81
        Me.lblHseID.Text = "0"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(-13, 11)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(117, 13)
        Me.Label18.TabIndex = 78
        Me.Label18.Text = "Client's previous credits"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(135, -14)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 13)
        Me.Label12.TabIndex = 80
        Me.Label12.Text = "clientid"
        '
        'lblPreviouscredit
        '
        Me.lblPreviouscredit.AutoSize = True
        Me.lblPreviouscredit.Location = New System.Drawing.Point(115, 11)
        Me.lblPreviouscredit.Name = "lblPreviouscredit"
        Me.lblPreviouscredit.Size = New System.Drawing.Size(13, 13)
        Me.lblPreviouscredit.TabIndex = 76
        Me.lblPreviouscredit.Text = "0"
        '
        'lblClientId
        '
        Me.lblClientId.AutoSize = True
        Me.lblClientId.Location = New System.Drawing.Point(135, 6)
        Me.lblClientId.Name = "lblClientId"
        Me.lblClientId.Size = New System.Drawing.Size(40, 13)
        Me.lblClientId.TabIndex = 79
        Me.lblClientId.Text = "clientid"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lvCredits)
        Me.GroupBox2.Location = New System.Drawing.Point(281, 31)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(578, 312)
        Me.GroupBox2.TabIndex = 88
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Client Credits"
        '
        'pnlCredits
        '
        Me.pnlCredits.Controls.Add(Me.lblTotCredits)
        Me.pnlCredits.Controls.Add(Me.Label4)
        Me.pnlCredits.Location = New System.Drawing.Point(6, 349)
        Me.pnlCredits.Name = "pnlCredits"
        Me.pnlCredits.Size = New System.Drawing.Size(263, 50)
        Me.pnlCredits.TabIndex = 91
        Me.pnlCredits.Visible = False
        '
        'lblTotCredits
        '
        Me.lblTotCredits.AutoSize = True
        Me.lblTotCredits.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotCredits.ForeColor = System.Drawing.Color.Red
        Me.lblTotCredits.Location = New System.Drawing.Point(123, 9)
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
        Me.Label4.Size = New System.Drawing.Size(108, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Total Shipper Credits:"
        '
        'pnlCheque
        '
        Me.pnlCheque.Controls.Add(Me.cboBankInto)
        Me.pnlCheque.Controls.Add(Me.txtChequeNumber)
        Me.pnlCheque.Controls.Add(Me.Label1)
        Me.pnlCheque.Location = New System.Drawing.Point(0, 91)
        Me.pnlCheque.Name = "pnlCheque"
        Me.pnlCheque.Size = New System.Drawing.Size(256, 31)
        Me.pnlCheque.TabIndex = 71
        Me.pnlCheque.Visible = False
        '
        'cboBankInto
        '
        Me.cboBankInto.DisplayMember = "Cash"
        Me.cboBankInto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBankInto.FormattingEnabled = True
        Me.cboBankInto.Location = New System.Drawing.Point(183, 4)
        Me.cboBankInto.Name = "cboBankInto"
        Me.cboBankInto.Size = New System.Drawing.Size(66, 21)
        Me.cboBankInto.TabIndex = 88
        '
        'txtChequeNumber
        '
        Me.txtChequeNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtChequeNumber.Location = New System.Drawing.Point(69, 5)
        Me.txtChequeNumber.Masked = MaskedTextBox.Mask.None
        Me.txtChequeNumber.Name = "txtChequeNumber"
        Me.txtChequeNumber.Size = New System.Drawing.Size(108, 20)
        Me.txtChequeNumber.TabIndex = 71
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(5, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "Cheque No.:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(7, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 15)
        Me.Label2.TabIndex = 81
        Me.Label2.Text = "Choose Client:"
        '
        'lblCurr
        '
        Me.lblCurr.AutoSize = True
        Me.lblCurr.Location = New System.Drawing.Point(214, 168)
        Me.lblCurr.Name = "lblCurr"
        Me.lblCurr.Size = New System.Drawing.Size(30, 13)
        Me.lblCurr.TabIndex = 80
        Me.lblCurr.Text = "GHC"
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cboShipper)
        Me.GroupBox1.Controls.Add(Me.pnlMain)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(2, 31)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(273, 312)
        Me.GroupBox1.TabIndex = 86
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Client Refund Details"
        '
        'cboShipper
        '
        Me.cboShipper.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShipper.FormattingEnabled = True
        Me.cboShipper.Location = New System.Drawing.Point(7, 36)
        Me.cboShipper.Name = "cboShipper"
        Me.cboShipper.Size = New System.Drawing.Size(260, 21)
        Me.cboShipper.TabIndex = 82
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.pnlCheque)
        Me.pnlMain.Controls.Add(Me.lblCurr)
        Me.pnlMain.Controls.Add(Me.lblCredits)
        Me.pnlMain.Controls.Add(Me.Label16)
        Me.pnlMain.Controls.Add(Me.dtpDatePaid)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.txtAmountPaid)
        Me.pnlMain.Controls.Add(Me.cboPayMode)
        Me.pnlMain.Controls.Add(Me.btnAdd)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Controls.Add(Me.pnlCurrentBalance)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(6, 61)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(261, 241)
        Me.pnlMain.TabIndex = 11
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(60, 36)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(42, 13)
        Me.Label16.TabIndex = 75
        Me.Label16.Text = "Credits:"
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
        Me.Label10.Size = New System.Drawing.Size(57, 13)
        Me.Label10.TabIndex = 78
        Me.Label10.Text = "Date Paid:"
        '
        'txtAmountPaid
        '
        Me.txtAmountPaid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountPaid.ForeColor = System.Drawing.Color.Red
        Me.txtAmountPaid.Location = New System.Drawing.Point(104, 161)
        Me.txtAmountPaid.Masked = MaskedTextBox.Mask.ThousandSep
        Me.txtAmountPaid.Name = "txtAmountPaid"
        Me.txtAmountPaid.Size = New System.Drawing.Size(107, 26)
        Me.txtAmountPaid.TabIndex = 38
        '
        'cboPayMode
        '
        Me.cboPayMode.DisplayMember = "Cash"
        Me.cboPayMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayMode.FormattingEnabled = True
        Me.cboPayMode.Items.AddRange(New Object() {"Petty Cash", "Cheque"})
        Me.cboPayMode.Location = New System.Drawing.Point(104, 62)
        Me.cboPayMode.Name = "cboPayMode"
        Me.cboPayMode.Size = New System.Drawing.Size(130, 21)
        Me.cboPayMode.TabIndex = 67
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
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(11, 62)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Mode of Payment:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 163)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 13)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Refund Amount:"
        '
        'pnlCurrentBalance
        '
        Me.pnlCurrentBalance.Controls.Add(Me.lblCurrentBalance)
        Me.pnlCurrentBalance.Controls.Add(Me.Label9)
        Me.pnlCurrentBalance.Location = New System.Drawing.Point(3, 87)
        Me.pnlCurrentBalance.Name = "pnlCurrentBalance"
        Me.pnlCurrentBalance.Size = New System.Drawing.Size(249, 34)
        Me.pnlCurrentBalance.TabIndex = 81
        Me.pnlCurrentBalance.Visible = False
        '
        'lblCurrentBalance
        '
        Me.lblCurrentBalance.AutoSize = True
        Me.lblCurrentBalance.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrentBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentBalance.ForeColor = System.Drawing.Color.Red
        Me.lblCurrentBalance.Location = New System.Drawing.Point(108, 10)
        Me.lblCurrentBalance.Name = "lblCurrentBalance"
        Me.lblCurrentBalance.Size = New System.Drawing.Size(15, 15)
        Me.lblCurrentBalance.TabIndex = 88
        Me.lblCurrentBalance.Text = "0"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(4, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(98, 15)
        Me.Label9.TabIndex = 87
        Me.Label9.Text = "Current Balance:"
        '
        'ShipperRefunds
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(864, 437)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.pnlCredits)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "ShipperRefunds"
        Me.Text = "ShipperRefunds"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.pnlCredits.ResumeLayout(False)
        Me.pnlCredits.PerformLayout()
        Me.pnlCheque.ResumeLayout(False)
        Me.pnlCheque.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.pnlCurrentBalance.ResumeLayout(False)
        Me.pnlCurrentBalance.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lvCredits As System.Windows.Forms.ListView
    Friend WithEvents ClientName As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblToAmt As System.Windows.Forms.Label
    Friend WithEvents lblFromAmt As System.Windows.Forms.Label
    Friend WithEvents btnTransfer As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents chkTransfer As System.Windows.Forms.CheckBox
    Friend WithEvents txtTAmount As System.Windows.Forms.TextBox
    Friend WithEvents txtTo As System.Windows.Forms.TextBox
    Friend WithEvents txtFrom As System.Windows.Forms.TextBox
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblHseID As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblPreviouscredit As System.Windows.Forms.Label
    Friend WithEvents lblClientId As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents pnlCredits As System.Windows.Forms.Panel
    Friend WithEvents lblTotCredits As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cboShipper As Stimulsoft.Controls.StiComboBox
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents pnlCheque As System.Windows.Forms.Panel
    Friend WithEvents cboBankInto As Stimulsoft.Controls.StiComboBox
    Friend WithEvents txtChequeNumber As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblCurr As System.Windows.Forms.Label
    Friend WithEvents lblCredits As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents dtpDatePaid As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtAmountPaid As MaskedTextBox.MaskedTextBox
    Friend WithEvents cboPayMode As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents pnlCurrentBalance As System.Windows.Forms.Panel
    Friend WithEvents lblCurrentBalance As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
