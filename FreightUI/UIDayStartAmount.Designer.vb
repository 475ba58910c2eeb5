<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIDayStartAmount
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
        Me.dtpDate = New System.Windows.Forms.DateTimePicker()
        Me.txtAmount = New MaskedTextBox.MaskedTextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnSet = New System.Windows.Forms.Button()
        Me.chkbxEdit = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.lblAmtPaid = New System.Windows.Forms.Label()
        Me.pnlCheque = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboBank = New Stimulsoft.Controls.StiComboBox()
        Me.txtChequeNumber = New MaskedTextBox.MaskedTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboPayMode = New Stimulsoft.Controls.StiComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblBalanceBF = New System.Windows.Forms.Label()
        Me.pnlCustomer = New System.Windows.Forms.Panel()
        Me.pnlClientname = New System.Windows.Forms.Panel()
        Me.txtClientName = New System.Windows.Forms.TextBox()
        Me.txtHouseBL = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblCurrentBalance = New System.Windows.Forms.Label()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.chkbxIgnorePrev = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.chkBalBF = New ComponentFactory.Krypton.Toolkit.KryptonCheckBox()
        Me.txtBalanceBF = New MaskedTextBox.MaskedTextBox()
        Me.lblSaveResults = New System.Windows.Forms.Label()
        Me.lvPayments = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.worker = New System.Windows.Forms.Timer(Me.components)
        Me.pnlHouseNotFound = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.pnlEmpAccount = New System.Windows.Forms.Panel()
        Me.cboEmployee = New Stimulsoft.Controls.StiComboBox()
        Me.lbladdress = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.pnlCashInHand = New System.Windows.Forms.Panel()
        Me.lnkRecordCash = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lblCashInHand = New System.Windows.Forms.Label()
        Me.pnlCheque.SuspendLayout()
        Me.pnlCustomer.SuspendLayout()
        Me.pnlClientname.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.pnlHouseNotFound.SuspendLayout()
        Me.pnlEmpAccount.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlCashInHand.SuspendLayout()
        Me.SuspendLayout()
        '
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(113, 124)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.Size = New System.Drawing.Size(164, 20)
        Me.dtpDate.TabIndex = 40
        '
        'txtAmount
        '
        Me.txtAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmount.ForeColor = System.Drawing.Color.Red
        Me.txtAmount.Location = New System.Drawing.Point(112, 264)
        Me.txtAmount.Masked = MaskedTextBox.Mask.Currency
        Me.txtAmount.MaxLength = 10
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(145, 21)
        Me.txtAmount.TabIndex = 37
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(75, 125)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 13)
        Me.Label7.TabIndex = 39
        Me.Label7.Text = "Day:"
        '
        'btnSet
        '
        Me.btnSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSet.Location = New System.Drawing.Point(112, 303)
        Me.btnSet.Name = "btnSet"
        Me.btnSet.Size = New System.Drawing.Size(95, 32)
        Me.btnSet.TabIndex = 41
        Me.btnSet.Text = "&Set"
        Me.btnSet.UseVisualStyleBackColor = True
        '
        'chkbxEdit
        '
        Me.chkbxEdit.Enabled = False
        Me.chkbxEdit.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxEdit.Location = New System.Drawing.Point(314, 125)
        Me.chkbxEdit.Name = "chkbxEdit"
        Me.chkbxEdit.Size = New System.Drawing.Size(79, 18)
        Me.chkbxEdit.TabIndex = 43
        Me.chkbxEdit.Text = "Add to cash"
        Me.chkbxEdit.Values.Text = "Add to cash"
        '
        'lblAmtPaid
        '
        Me.lblAmtPaid.AutoSize = True
        Me.lblAmtPaid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmtPaid.Location = New System.Drawing.Point(16, 264)
        Me.lblAmtPaid.Name = "lblAmtPaid"
        Me.lblAmtPaid.Size = New System.Drawing.Size(54, 14)
        Me.lblAmtPaid.TabIndex = 81
        Me.lblAmtPaid.Text = "Amount:"
        '
        'pnlCheque
        '
        Me.pnlCheque.Controls.Add(Me.Label4)
        Me.pnlCheque.Controls.Add(Me.cboBank)
        Me.pnlCheque.Controls.Add(Me.txtChequeNumber)
        Me.pnlCheque.Controls.Add(Me.Label1)
        Me.pnlCheque.Location = New System.Drawing.Point(4, 224)
        Me.pnlCheque.Name = "pnlCheque"
        Me.pnlCheque.Size = New System.Drawing.Size(352, 29)
        Me.pnlCheque.TabIndex = 84
        Me.pnlCheque.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(207, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 14)
        Me.Label4.TabIndex = 86
        Me.Label4.Text = "Bank:"
        '
        'cboBank
        '
        Me.cboBank.DisplayMember = "Cash"
        Me.cboBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBank.FormattingEnabled = True
        Me.cboBank.Items.AddRange(New Object() {"Cheque", "Customer", "Cash"})
        Me.cboBank.Location = New System.Drawing.Point(245, 5)
        Me.cboBank.Name = "cboBank"
        Me.cboBank.Size = New System.Drawing.Size(104, 21)
        Me.cboBank.TabIndex = 87
        '
        'txtChequeNumber
        '
        Me.txtChequeNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtChequeNumber.Location = New System.Drawing.Point(84, 5)
        Me.txtChequeNumber.Masked = MaskedTextBox.Mask.None
        Me.txtChequeNumber.Name = "txtChequeNumber"
        Me.txtChequeNumber.Size = New System.Drawing.Size(119, 20)
        Me.txtChequeNumber.TabIndex = 71
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "Cheque No.:"
        '
        'cboPayMode
        '
        Me.cboPayMode.DisplayMember = "Cash"
        Me.cboPayMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayMode.FormattingEnabled = True
        Me.cboPayMode.Items.AddRange(New Object() {"Cheque", "Cash", "Cash in hand"})
        Me.cboPayMode.Location = New System.Drawing.Point(113, 172)
        Me.cboPayMode.Name = "cboPayMode"
        Me.cboPayMode.Size = New System.Drawing.Size(145, 21)
        Me.cboPayMode.TabIndex = 83
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(4, 172)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 14)
        Me.Label3.TabIndex = 82
        Me.Label3.Text = "Mode of Payment:"
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(759, 28)
        Me.KryptonHeader1.TabIndex = 85
        Me.KryptonHeader1.Values.Description = "Record the day's opening balance"
        Me.KryptonHeader1.Values.Heading = "Cash Float"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(149, 15)
        Me.Label2.TabIndex = 86
        Me.Label2.Text = "Balance Brought Forward:"
        '
        'lblBalanceBF
        '
        Me.lblBalanceBF.AutoSize = True
        Me.lblBalanceBF.BackColor = System.Drawing.Color.Transparent
        Me.lblBalanceBF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBalanceBF.ForeColor = System.Drawing.Color.Red
        Me.lblBalanceBF.Location = New System.Drawing.Point(158, 12)
        Me.lblBalanceBF.Name = "lblBalanceBF"
        Me.lblBalanceBF.Size = New System.Drawing.Size(14, 15)
        Me.lblBalanceBF.TabIndex = 86
        Me.lblBalanceBF.Text = "0"
        '
        'pnlCustomer
        '
        Me.pnlCustomer.Controls.Add(Me.pnlClientname)
        Me.pnlCustomer.Controls.Add(Me.txtHouseBL)
        Me.pnlCustomer.Controls.Add(Me.Label21)
        Me.pnlCustomer.Location = New System.Drawing.Point(16, 222)
        Me.pnlCustomer.Name = "pnlCustomer"
        Me.pnlCustomer.Size = New System.Drawing.Size(728, 37)
        Me.pnlCustomer.TabIndex = 84
        Me.pnlCustomer.Visible = False
        '
        'pnlClientname
        '
        Me.pnlClientname.Controls.Add(Me.txtClientName)
        Me.pnlClientname.Location = New System.Drawing.Point(346, 2)
        Me.pnlClientname.Name = "pnlClientname"
        Me.pnlClientname.Size = New System.Drawing.Size(379, 37)
        Me.pnlClientname.TabIndex = 93
        Me.pnlClientname.Visible = False
        '
        'txtClientName
        '
        Me.txtClientName.BackColor = System.Drawing.Color.White
        Me.txtClientName.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClientName.ForeColor = System.Drawing.Color.Red
        Me.txtClientName.Location = New System.Drawing.Point(8, 0)
        Me.txtClientName.Margin = New System.Windows.Forms.Padding(3, 5, 3, 3)
        Me.txtClientName.Multiline = True
        Me.txtClientName.Name = "txtClientName"
        Me.txtClientName.ReadOnly = True
        Me.txtClientName.Size = New System.Drawing.Size(367, 29)
        Me.txtClientName.TabIndex = 76
        Me.txtClientName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHouseBL
        '
        Me.txtHouseBL.Location = New System.Drawing.Point(97, 6)
        Me.txtHouseBL.Name = "txtHouseBL"
        Me.txtHouseBL.Size = New System.Drawing.Size(181, 20)
        Me.txtHouseBL.TabIndex = 83
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(29, 9)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(62, 14)
        Me.Label21.TabIndex = 82
        Me.Label21.Text = "House BL:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(54, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 15)
        Me.Label6.TabIndex = 86
        Me.Label6.Text = "Current Balance:"
        '
        'lblCurrentBalance
        '
        Me.lblCurrentBalance.AutoSize = True
        Me.lblCurrentBalance.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrentBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentBalance.ForeColor = System.Drawing.Color.Red
        Me.lblCurrentBalance.Location = New System.Drawing.Point(158, 38)
        Me.lblCurrentBalance.Name = "lblCurrentBalance"
        Me.lblCurrentBalance.Size = New System.Drawing.Size(14, 15)
        Me.lblCurrentBalance.TabIndex = 86
        Me.lblCurrentBalance.Text = "0"
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.chkbxIgnorePrev)
        Me.KryptonPanel1.Controls.Add(Me.chkBalBF)
        Me.KryptonPanel1.Controls.Add(Me.lblBalanceBF)
        Me.KryptonPanel1.Controls.Add(Me.lblCurrentBalance)
        Me.KryptonPanel1.Controls.Add(Me.Label2)
        Me.KryptonPanel1.Controls.Add(Me.Label6)
        Me.KryptonPanel1.Controls.Add(Me.txtBalanceBF)
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 29)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.Size = New System.Drawing.Size(406, 66)
        Me.KryptonPanel1.TabIndex = 87
        '
        'chkbxIgnorePrev
        '
        Me.chkbxIgnorePrev.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkbxIgnorePrev.Location = New System.Drawing.Point(319, 37)
        Me.chkbxIgnorePrev.Name = "chkbxIgnorePrev"
        Me.chkbxIgnorePrev.Size = New System.Drawing.Size(77, 18)
        Me.chkbxIgnorePrev.TabIndex = 88
        Me.chkbxIgnorePrev.Text = "Ignore Prev"
        Me.chkbxIgnorePrev.Values.Text = "Ignore Prev"
        Me.chkbxIgnorePrev.Visible = False
        '
        'chkBalBF
        '
        Me.chkBalBF.LabelStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.chkBalBF.Location = New System.Drawing.Point(249, 38)
        Me.chkBalBF.Name = "chkBalBF"
        Me.chkBalBF.Size = New System.Drawing.Size(54, 18)
        Me.chkBalBF.TabIndex = 87
        Me.chkBalBF.Text = "Bal. BF"
        Me.chkBalBF.Values.Text = "Bal. BF"
        '
        'txtBalanceBF
        '
        Me.txtBalanceBF.Location = New System.Drawing.Point(249, 12)
        Me.txtBalanceBF.Masked = MaskedTextBox.Mask.Currency
        Me.txtBalanceBF.MaxLength = 10
        Me.txtBalanceBF.Name = "txtBalanceBF"
        Me.txtBalanceBF.Size = New System.Drawing.Size(154, 20)
        Me.txtBalanceBF.TabIndex = 37
        Me.txtBalanceBF.Visible = False
        '
        'lblSaveResults
        '
        Me.lblSaveResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSaveResults.ForeColor = System.Drawing.Color.Red
        Me.lblSaveResults.Location = New System.Drawing.Point(558, 307)
        Me.lblSaveResults.Name = "lblSaveResults"
        Me.lblSaveResults.Size = New System.Drawing.Size(189, 29)
        Me.lblSaveResults.TabIndex = 88
        Me.lblSaveResults.Text = "."
        '
        'lvPayments
        '
        Me.lvPayments.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lvPayments.FullRowSelect = True
        Me.lvPayments.GridLines = True
        Me.lvPayments.Location = New System.Drawing.Point(412, 35)
        Me.lvPayments.Name = "lvPayments"
        Me.lvPayments.Size = New System.Drawing.Size(332, 112)
        Me.lvPayments.TabIndex = 90
        Me.lvPayments.UseCompatibleStateImageBehavior = False
        Me.lvPayments.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Paymode"
        Me.ColumnHeader1.Width = 72
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Amount"
        Me.ColumnHeader2.Width = 115
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Customer/Cheque"
        Me.ColumnHeader3.Width = 139
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.Location = New System.Drawing.Point(664, 153)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(80, 37)
        Me.btnDelete.TabIndex = 91
        Me.btnDelete.Text = "&Delete"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'worker
        '
        Me.worker.Interval = 1000
        '
        'pnlHouseNotFound
        '
        Me.pnlHouseNotFound.Controls.Add(Me.Label22)
        Me.pnlHouseNotFound.Location = New System.Drawing.Point(412, 155)
        Me.pnlHouseNotFound.Name = "pnlHouseNotFound"
        Me.pnlHouseNotFound.Size = New System.Drawing.Size(109, 31)
        Me.pnlHouseNotFound.TabIndex = 92
        Me.pnlHouseNotFound.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Red
        Me.Label22.Location = New System.Drawing.Point(5, 6)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(99, 15)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "House not found"
        '
        'pnlEmpAccount
        '
        Me.pnlEmpAccount.Controls.Add(Me.cboEmployee)
        Me.pnlEmpAccount.Controls.Add(Me.lbladdress)
        Me.pnlEmpAccount.Location = New System.Drawing.Point(283, 220)
        Me.pnlEmpAccount.Name = "pnlEmpAccount"
        Me.pnlEmpAccount.Size = New System.Drawing.Size(375, 41)
        Me.pnlEmpAccount.TabIndex = 93
        Me.pnlEmpAccount.Visible = False
        '
        'cboEmployee
        '
        Me.cboEmployee.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEmployee.FormattingEnabled = True
        Me.cboEmployee.Location = New System.Drawing.Point(79, 10)
        Me.cboEmployee.Name = "cboEmployee"
        Me.cboEmployee.Size = New System.Drawing.Size(261, 21)
        Me.cboEmployee.Sorted = True
        Me.cboEmployee.TabIndex = 2
        '
        'lbladdress
        '
        Me.lbladdress.AutoSize = True
        Me.lbladdress.Location = New System.Drawing.Point(5, 10)
        Me.lbladdress.Name = "lbladdress"
        Me.lbladdress.Size = New System.Drawing.Size(56, 13)
        Me.lbladdress.TabIndex = 3
        Me.lbladdress.Text = "Employee:"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'pnlCashInHand
        '
        Me.pnlCashInHand.Controls.Add(Me.lnkRecordCash)
        Me.pnlCashInHand.Controls.Add(Me.Label13)
        Me.pnlCashInHand.Controls.Add(Me.lblCashInHand)
        Me.pnlCashInHand.Location = New System.Drawing.Point(291, 227)
        Me.pnlCashInHand.Name = "pnlCashInHand"
        Me.pnlCashInHand.Size = New System.Drawing.Size(253, 60)
        Me.pnlCashInHand.TabIndex = 83
        Me.pnlCashInHand.Visible = False
        '
        'lnkRecordCash
        '
        Me.lnkRecordCash.Location = New System.Drawing.Point(150, 4)
        Me.lnkRecordCash.Name = "lnkRecordCash"
        Me.lnkRecordCash.Size = New System.Drawing.Size(68, 18)
        Me.lnkRecordCash.TabIndex = 91
        Me.lnkRecordCash.Values.Text = "Record Cash"
        Me.lnkRecordCash.Visible = False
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
        'UIDayStartAmount
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(759, 360)
        Me.Controls.Add(Me.pnlCashInHand)
        Me.Controls.Add(Me.pnlEmpAccount)
        Me.Controls.Add(Me.pnlCheque)
        Me.Controls.Add(Me.pnlHouseNotFound)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.lvPayments)
        Me.Controls.Add(Me.lblSaveResults)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.Controls.Add(Me.pnlCustomer)
        Me.Controls.Add(Me.cboPayMode)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblAmtPaid)
        Me.Controls.Add(Me.chkbxEdit)
        Me.Controls.Add(Me.btnSet)
        Me.Controls.Add(Me.dtpDate)
        Me.Controls.Add(Me.txtAmount)
        Me.Controls.Add(Me.Label7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UIDayStartAmount"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Opening Balance / Cash Float"
        Me.pnlCheque.ResumeLayout(False)
        Me.pnlCheque.PerformLayout()
        Me.pnlCustomer.ResumeLayout(False)
        Me.pnlCustomer.PerformLayout()
        Me.pnlClientname.ResumeLayout(False)
        Me.pnlClientname.PerformLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.pnlHouseNotFound.ResumeLayout(False)
        Me.pnlHouseNotFound.PerformLayout()
        Me.pnlEmpAccount.ResumeLayout(False)
        Me.pnlEmpAccount.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlCashInHand.ResumeLayout(False)
        Me.pnlCashInHand.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtAmount As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnSet As System.Windows.Forms.Button
    Friend WithEvents chkbxEdit As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents lblAmtPaid As System.Windows.Forms.Label
    Friend WithEvents pnlCheque As System.Windows.Forms.Panel
    Friend WithEvents txtChequeNumber As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboPayMode As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblBalanceBF As System.Windows.Forms.Label
    Friend WithEvents pnlCustomer As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblCurrentBalance As System.Windows.Forms.Label
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents lvPayments As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents worker As System.Windows.Forms.Timer
    Friend WithEvents txtHouseBL As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents pnlHouseNotFound As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents pnlClientname As System.Windows.Forms.Panel
    Friend WithEvents txtClientName As System.Windows.Forms.TextBox
    Friend WithEvents txtBalanceBF As MaskedTextBox.MaskedTextBox
    Friend WithEvents chkBalBF As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents chkbxIgnorePrev As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents pnlEmpAccount As System.Windows.Forms.Panel
    Friend WithEvents cboEmployee As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lbladdress As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents pnlCashInHand As System.Windows.Forms.Panel
    Friend WithEvents lnkRecordCash As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblCashInHand As System.Windows.Forms.Label
End Class
