<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIVendorRefunds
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIVendorRefunds))
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.dtpDatePaid = New System.Windows.Forms.DateTimePicker()
        Me.txtAmountPaid = New MaskedTextBox.MaskedTextBox()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.lblVendorId = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.StiGroupBox1 = New Stimulsoft.Controls.StiGroupBox()
        Me.lvInvoices = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblID = New System.Windows.Forms.Label()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.lblMasterID = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.lblExpenseId = New System.Windows.Forms.Label()
        Me.MaskedTextBox1 = New MaskedTextBox.MaskedTextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.pnlCashSave = New System.Windows.Forms.Panel()
        Me.cboBank = New Stimulsoft.Controls.StiComboBox()
        Me.rbCashInHand = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.rbPettyCash = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.rbBank = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.pnlIntoBank = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboBankInto = New Stimulsoft.Controls.StiComboBox()
        Me.pnlCheque = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtBank = New MaskedTextBox.MaskedTextBox()
        Me.txtChequeNumber = New MaskedTextBox.MaskedTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cboPayMode = New Stimulsoft.Controls.StiComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.GroupBox1.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StiGroupBox1.SuspendLayout()
        Me.pnlCashSave.SuspendLayout()
        Me.pnlIntoBank.SuspendLayout()
        Me.pnlCheque.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(54, 94)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 13)
        Me.Label6.TabIndex = 80
        Me.Label6.Text = "Date Paid:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.MaskedTextBox1)
        Me.GroupBox1.Controls.Add(Me.pnlMain)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 33)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(416, 306)
        Me.GroupBox1.TabIndex = 90
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Expenses Details"
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.pnlCashSave)
        Me.pnlMain.Controls.Add(Me.pnlIntoBank)
        Me.pnlMain.Controls.Add(Me.pnlCheque)
        Me.pnlMain.Controls.Add(Me.cboPayMode)
        Me.pnlMain.Controls.Add(Me.Label4)
        Me.pnlMain.Controls.Add(Me.dtpDatePaid)
        Me.pnlMain.Controls.Add(Me.Label6)
        Me.pnlMain.Controls.Add(Me.txtAmountPaid)
        Me.pnlMain.Controls.Add(Me.btnAdd)
        Me.pnlMain.Controls.Add(Me.Label7)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(4, 64)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(404, 236)
        Me.pnlMain.TabIndex = 11
        '
        'dtpDatePaid
        '
        Me.dtpDatePaid.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDatePaid.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDatePaid.Location = New System.Drawing.Point(115, 91)
        Me.dtpDatePaid.Name = "dtpDatePaid"
        Me.dtpDatePaid.Size = New System.Drawing.Size(130, 20)
        Me.dtpDatePaid.TabIndex = 81
        '
        'txtAmountPaid
        '
        Me.txtAmountPaid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountPaid.ForeColor = System.Drawing.Color.Red
        Me.txtAmountPaid.Location = New System.Drawing.Point(115, 128)
        Me.txtAmountPaid.Masked = MaskedTextBox.Mask.Money
        Me.txtAmountPaid.MaxLength = 10
        Me.txtAmountPaid.Name = "txtAmountPaid"
        Me.txtAmountPaid.Size = New System.Drawing.Size(107, 26)
        Me.txtAmountPaid.TabIndex = 38
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Enabled = False
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.ImageIndex = 2
        Me.btnAdd.ImageList = Me.ImageList1
        Me.btnAdd.Location = New System.Drawing.Point(117, 165)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(128, 31)
        Me.btnAdd.TabIndex = 68
        Me.btnAdd.Text = "&Save Payment"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "File.ico")
        Me.ImageList1.Images.SetKeyName(1, "Yes.ico")
        Me.ImageList1.Images.SetKeyName(2, "save116.ico")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(25, 135)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 13)
        Me.Label7.TabIndex = 35
        Me.Label7.Text = "Refund Amount:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(4, 28)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(145, 16)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Container No / BL No:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(636, 233)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(38, 13)
        Me.Label10.TabIndex = 97
        Me.Label10.Text = "Notes:"
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(680, 233)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(211, 54)
        Me.txtNotes.TabIndex = 98
        '
        'lblVendorId
        '
        Me.lblVendorId.AutoSize = True
        Me.lblVendorId.Location = New System.Drawing.Point(631, 298)
        Me.lblVendorId.Name = "lblVendorId"
        Me.lblVendorId.Size = New System.Drawing.Size(62, 13)
        Me.lblVendorId.TabIndex = 96
        Me.lblVendorId.Text = "lblVendorID"
        Me.lblVendorId.Visible = False
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'StiGroupBox1
        '
        Me.StiGroupBox1.Controls.Add(Me.lvInvoices)
        Me.StiGroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.StiGroupBox1.Location = New System.Drawing.Point(425, 33)
        Me.StiGroupBox1.Name = "StiGroupBox1"
        Me.StiGroupBox1.Padding = New System.Windows.Forms.Padding(6, 17, 6, 6)
        Me.StiGroupBox1.Size = New System.Drawing.Size(489, 193)
        Me.StiGroupBox1.TabIndex = 91
        Me.StiGroupBox1.Text = "Invoice Details"
        '
        'lvInvoices
        '
        Me.lvInvoices.BackColor = System.Drawing.Color.White
        Me.lvInvoices.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader10, Me.ColumnHeader1, Me.ColumnHeader4, Me.ColumnHeader6, Me.ColumnHeader7})
        Me.lvInvoices.FullRowSelect = True
        Me.lvInvoices.GridLines = True
        Me.lvInvoices.Location = New System.Drawing.Point(9, 20)
        Me.lvInvoices.MultiSelect = False
        Me.lvInvoices.Name = "lvInvoices"
        Me.lvInvoices.Size = New System.Drawing.Size(471, 156)
        Me.lvInvoices.TabIndex = 74
        Me.lvInvoices.UseCompatibleStateImageBehavior = False
        Me.lvInvoices.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Invoice Number"
        Me.ColumnHeader4.Width = 97
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Bill of Lading"
        Me.ColumnHeader6.Width = 78
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Amount"
        Me.ColumnHeader7.Width = 77
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Invoice Date"
        Me.ColumnHeader10.Width = 82
        '
        'lblID
        '
        Me.lblID.AutoSize = True
        Me.lblID.Location = New System.Drawing.Point(566, 298)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(26, 13)
        Me.lblID.TabIndex = 92
        Me.lblID.Text = "lblId"
        Me.lblID.Visible = False
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(915, 29)
        Me.KryptonHeader1.TabIndex = 99
        Me.KryptonHeader1.Text = "Expenses Refunds"
        Me.KryptonHeader1.Values.Description = "Refunds"
        Me.KryptonHeader1.Values.Heading = "Expenses Refunds"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'lblMasterID
        '
        Me.lblMasterID.AutoSize = True
        Me.lblMasterID.Location = New System.Drawing.Point(484, 319)
        Me.lblMasterID.Name = "lblMasterID"
        Me.lblMasterID.Size = New System.Drawing.Size(58, 13)
        Me.lblMasterID.TabIndex = 94
        Me.lblMasterID.Text = "lblMasterId"
        Me.lblMasterID.Visible = False
        '
        'lblMessage
        '
        Me.lblMessage.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMessage.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(451, 237)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(179, 50)
        Me.lblMessage.TabIndex = 95
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblExpenseId
        '
        Me.lblExpenseId.AutoSize = True
        Me.lblExpenseId.Location = New System.Drawing.Point(566, 320)
        Me.lblExpenseId.Name = "lblExpenseId"
        Me.lblExpenseId.Size = New System.Drawing.Size(34, 13)
        Me.lblExpenseId.TabIndex = 93
        Me.lblExpenseId.Text = "PayId"
        Me.lblExpenseId.Visible = False
        '
        'MaskedTextBox1
        '
        Me.MaskedTextBox1.Location = New System.Drawing.Point(145, 27)
        Me.MaskedTextBox1.Masked = MaskedTextBox.Mask.Text
        Me.MaskedTextBox1.Name = "MaskedTextBox1"
        Me.MaskedTextBox1.Size = New System.Drawing.Size(158, 20)
        Me.MaskedTextBox1.TabIndex = 71
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(311, 27)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(52, 19)
        Me.Button1.TabIndex = 72
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'pnlCashSave
        '
        Me.pnlCashSave.Controls.Add(Me.cboBank)
        Me.pnlCashSave.Controls.Add(Me.rbCashInHand)
        Me.pnlCashSave.Controls.Add(Me.rbPettyCash)
        Me.pnlCashSave.Controls.Add(Me.rbBank)
        Me.pnlCashSave.Location = New System.Drawing.Point(10, 39)
        Me.pnlCashSave.Name = "pnlCashSave"
        Me.pnlCashSave.Size = New System.Drawing.Size(346, 30)
        Me.pnlCashSave.TabIndex = 85
        Me.pnlCashSave.Visible = False
        '
        'cboBank
        '
        Me.cboBank.DisplayMember = "Cash"
        Me.cboBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBank.FormattingEnabled = True
        Me.cboBank.Items.AddRange(New Object() {"Cheque", "Customer", "Cash"})
        Me.cboBank.Location = New System.Drawing.Point(149, 5)
        Me.cboBank.Name = "cboBank"
        Me.cboBank.Size = New System.Drawing.Size(105, 21)
        Me.cboBank.TabIndex = 86
        '
        'rbCashInHand
        '
        Me.rbCashInHand.Checked = True
        Me.rbCashInHand.Location = New System.Drawing.Point(4, 5)
        Me.rbCashInHand.Name = "rbCashInHand"
        Me.rbCashInHand.Size = New System.Drawing.Size(87, 19)
        Me.rbCashInHand.TabIndex = 1
        Me.rbCashInHand.Text = "Cash in hand"
        Me.rbCashInHand.Values.ExtraText = ""
        Me.rbCashInHand.Values.Image = Nothing
        Me.rbCashInHand.Values.Text = "Cash in hand"
        '
        'rbPettyCash
        '
        Me.rbPettyCash.Location = New System.Drawing.Point(260, 5)
        Me.rbPettyCash.Name = "rbPettyCash"
        Me.rbPettyCash.Size = New System.Drawing.Size(75, 19)
        Me.rbPettyCash.TabIndex = 0
        Me.rbPettyCash.Text = "Petty Cash"
        Me.rbPettyCash.Values.ExtraText = ""
        Me.rbPettyCash.Values.Image = Nothing
        Me.rbPettyCash.Values.Text = "Petty Cash"
        '
        'rbBank
        '
        Me.rbBank.Location = New System.Drawing.Point(98, 5)
        Me.rbBank.Name = "rbBank"
        Me.rbBank.Size = New System.Drawing.Size(46, 19)
        Me.rbBank.TabIndex = 0
        Me.rbBank.Text = "Bank"
        Me.rbBank.Values.ExtraText = ""
        Me.rbBank.Values.Image = Nothing
        Me.rbBank.Values.Text = "Bank"
        '
        'pnlIntoBank
        '
        Me.pnlIntoBank.Controls.Add(Me.Label1)
        Me.pnlIntoBank.Controls.Add(Me.cboBankInto)
        Me.pnlIntoBank.Location = New System.Drawing.Point(233, 12)
        Me.pnlIntoBank.Name = "pnlIntoBank"
        Me.pnlIntoBank.Size = New System.Drawing.Size(166, 25)
        Me.pnlIntoBank.TabIndex = 86
        Me.pnlIntoBank.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 88
        Me.Label1.Text = "Pay Into:"
        '
        'cboBankInto
        '
        Me.cboBankInto.DisplayMember = "Cash"
        Me.cboBankInto.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBankInto.FormattingEnabled = True
        Me.cboBankInto.Location = New System.Drawing.Point(53, 1)
        Me.cboBankInto.Name = "cboBankInto"
        Me.cboBankInto.Size = New System.Drawing.Size(105, 21)
        Me.cboBankInto.TabIndex = 87
        '
        'pnlCheque
        '
        Me.pnlCheque.Controls.Add(Me.Label2)
        Me.pnlCheque.Controls.Add(Me.txtBank)
        Me.pnlCheque.Controls.Add(Me.txtChequeNumber)
        Me.pnlCheque.Controls.Add(Me.Label3)
        Me.pnlCheque.Location = New System.Drawing.Point(7, 41)
        Me.pnlCheque.Name = "pnlCheque"
        Me.pnlCheque.Size = New System.Drawing.Size(382, 29)
        Me.pnlCheque.TabIndex = 84
        Me.pnlCheque.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(228, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 72
        Me.Label2.Text = "Bank:"
        '
        'txtBank
        '
        Me.txtBank.Location = New System.Drawing.Point(263, 5)
        Me.txtBank.Masked = MaskedTextBox.Mask.Text
        Me.txtBank.Name = "txtBank"
        Me.txtBank.Size = New System.Drawing.Size(85, 20)
        Me.txtBank.TabIndex = 71
        '
        'txtChequeNumber
        '
        Me.txtChequeNumber.Location = New System.Drawing.Point(108, 5)
        Me.txtChequeNumber.Masked = MaskedTextBox.Mask.Text
        Me.txtChequeNumber.Name = "txtChequeNumber"
        Me.txtChequeNumber.Size = New System.Drawing.Size(117, 20)
        Me.txtChequeNumber.TabIndex = 71
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(39, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 13)
        Me.Label3.TabIndex = 70
        Me.Label3.Text = "Cheque No.:"
        '
        'cboPayMode
        '
        Me.cboPayMode.DisplayMember = "Cash"
        Me.cboPayMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayMode.FormattingEnabled = True
        Me.cboPayMode.Items.AddRange(New Object() {"Cheque", "Cash", "Deposit"})
        Me.cboPayMode.Location = New System.Drawing.Point(115, 15)
        Me.cboPayMode.Name = "cboPayMode"
        Me.cboPayMode.Size = New System.Drawing.Size(117, 21)
        Me.cboPayMode.TabIndex = 83
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 14)
        Me.Label4.TabIndex = 82
        Me.Label4.Text = "Mode of Payment:"
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Vendor"
        Me.ColumnHeader1.Width = 127
        '
        'UIVendorRefunds
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(915, 340)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtNotes)
        Me.Controls.Add(Me.lblVendorId)
        Me.Controls.Add(Me.StiGroupBox1)
        Me.Controls.Add(Me.lblID)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.Controls.Add(Me.lblMasterID)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.lblExpenseId)
        Me.Name = "UIVendorRefunds"
        Me.Text = "Vendor Refunds"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StiGroupBox1.ResumeLayout(False)
        Me.pnlCashSave.ResumeLayout(False)
        Me.pnlCashSave.PerformLayout()
        Me.pnlIntoBank.ResumeLayout(False)
        Me.pnlIntoBank.PerformLayout()
        Me.pnlCheque.ResumeLayout(False)
        Me.pnlCheque.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents dtpDatePaid As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtAmountPaid As MaskedTextBox.MaskedTextBox
    Friend WithEvents btnAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents lblVendorId As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents StiGroupBox1 As Stimulsoft.Controls.StiGroupBox
    Friend WithEvents lvInvoices As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents lblMasterID As System.Windows.Forms.Label
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents lblExpenseId As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents MaskedTextBox1 As MaskedTextBox.MaskedTextBox
    Friend WithEvents pnlCashSave As System.Windows.Forms.Panel
    Friend WithEvents cboBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents rbCashInHand As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents rbPettyCash As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents rbBank As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents pnlIntoBank As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboBankInto As Stimulsoft.Controls.StiComboBox
    Friend WithEvents pnlCheque As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtBank As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtChequeNumber As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboPayMode As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
End Class
