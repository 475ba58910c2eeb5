<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UICompanyShippingRefunds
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UICompanyShippingRefunds))
        Me.pnlIntoBank = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboBankInto = New Stimulsoft.Controls.StiComboBox()
        Me.lblAmtPaid = New System.Windows.Forms.Label()
        Me.dtpDatePaid = New System.Windows.Forms.DateTimePicker()
        Me.cboBank = New Stimulsoft.Controls.StiComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblFound = New System.Windows.Forms.Label()
        Me.txtBillofLading = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rbShippingLine = New System.Windows.Forms.RadioButton()
        Me.cboVendor = New Stimulsoft.Controls.StiComboBox()
        Me.rbAgent = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.rbCashInHand = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.pnlCheque = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtBank = New MaskedTextBox.MaskedTextBox()
        Me.txtChequeNumber = New MaskedTextBox.MaskedTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtAmountPaid = New MaskedTextBox.MaskedTextBox()
        Me.cboPayMode = New Stimulsoft.Controls.StiComboBox()
        Me.rbBank = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.rbPettyCash = New ComponentFactory.Krypton.Toolkit.KryptonRadioButton()
        Me.pnlCashSave = New System.Windows.Forms.Panel()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pnlIntoBank.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlCheque.SuspendLayout()
        Me.pnlCashSave.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlIntoBank
        '
        Me.pnlIntoBank.Controls.Add(Me.Label5)
        Me.pnlIntoBank.Controls.Add(Me.cboBankInto)
        Me.pnlIntoBank.Location = New System.Drawing.Point(235, 14)
        Me.pnlIntoBank.Name = "pnlIntoBank"
        Me.pnlIntoBank.Size = New System.Drawing.Size(166, 25)
        Me.pnlIntoBank.TabIndex = 77
        Me.pnlIntoBank.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(4, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 88
        Me.Label5.Text = "Pay Into:"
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
        'lblAmtPaid
        '
        Me.lblAmtPaid.AutoSize = True
        Me.lblAmtPaid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmtPaid.Location = New System.Drawing.Point(34, 121)
        Me.lblAmtPaid.Name = "lblAmtPaid"
        Me.lblAmtPaid.Size = New System.Drawing.Size(77, 14)
        Me.lblAmtPaid.TabIndex = 80
        Me.lblAmtPaid.Text = "Amount Paid"
        '
        'dtpDatePaid
        '
        Me.dtpDatePaid.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDatePaid.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDatePaid.Location = New System.Drawing.Point(119, 79)
        Me.dtpDatePaid.Name = "dtpDatePaid"
        Me.dtpDatePaid.Size = New System.Drawing.Size(130, 20)
        Me.dtpDatePaid.TabIndex = 79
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblFound)
        Me.GroupBox1.Controls.Add(Me.txtBillofLading)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.rbShippingLine)
        Me.GroupBox1.Controls.Add(Me.cboVendor)
        Me.GroupBox1.Controls.Add(Me.rbAgent)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(409, 104)
        Me.GroupBox1.TabIndex = 87
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select vendor"
        '
        'lblFound
        '
        Me.lblFound.ForeColor = System.Drawing.Color.Red
        Me.lblFound.Location = New System.Drawing.Point(291, 72)
        Me.lblFound.Name = "lblFound"
        Me.lblFound.Size = New System.Drawing.Size(101, 29)
        Me.lblFound.TabIndex = 95
        Me.lblFound.Text = "."
        Me.lblFound.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFound.Visible = False
        '
        'txtBillofLading
        '
        Me.txtBillofLading.BackColor = System.Drawing.Color.White
        Me.txtBillofLading.Location = New System.Drawing.Point(90, 78)
        Me.txtBillofLading.MaxLength = 50
        Me.txtBillofLading.Name = "txtBillofLading"
        Me.txtBillofLading.Size = New System.Drawing.Size(195, 20)
        Me.txtBillofLading.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Bill of Lading:"
        '
        'rbShippingLine
        '
        Me.rbShippingLine.AutoSize = True
        Me.rbShippingLine.Location = New System.Drawing.Point(87, 15)
        Me.rbShippingLine.Name = "rbShippingLine"
        Me.rbShippingLine.Size = New System.Drawing.Size(89, 17)
        Me.rbShippingLine.TabIndex = 0
        Me.rbShippingLine.TabStop = True
        Me.rbShippingLine.Text = "Shipping Line"
        Me.rbShippingLine.UseVisualStyleBackColor = True
        '
        'cboVendor
        '
        Me.cboVendor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboVendor.FormattingEnabled = True
        Me.cboVendor.Location = New System.Drawing.Point(90, 45)
        Me.cboVendor.Name = "cboVendor"
        Me.cboVendor.Size = New System.Drawing.Size(291, 21)
        Me.cboVendor.Sorted = True
        Me.cboVendor.TabIndex = 2
        '
        'rbAgent
        '
        Me.rbAgent.AutoSize = True
        Me.rbAgent.Location = New System.Drawing.Point(183, 15)
        Me.rbAgent.Name = "rbAgent"
        Me.rbAgent.Size = New System.Drawing.Size(90, 17)
        Me.rbAgent.TabIndex = 1
        Me.rbAgent.TabStop = True
        Me.rbAgent.Text = "Other Agency"
        Me.rbAgent.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(35, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Apply To:"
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
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(54, 82)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 14)
        Me.Label10.TabIndex = 78
        Me.Label10.Text = "Date Paid:"
        '
        'pnlCheque
        '
        Me.pnlCheque.Controls.Add(Me.Label6)
        Me.pnlCheque.Controls.Add(Me.txtBank)
        Me.pnlCheque.Controls.Add(Me.txtChequeNumber)
        Me.pnlCheque.Controls.Add(Me.Label3)
        Me.pnlCheque.Location = New System.Drawing.Point(9, 43)
        Me.pnlCheque.Name = "pnlCheque"
        Me.pnlCheque.Size = New System.Drawing.Size(382, 29)
        Me.pnlCheque.TabIndex = 71
        Me.pnlCheque.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(228, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 13)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "Bank:"
        '
        'txtBank
        '
        Me.txtBank.Location = New System.Drawing.Point(263, 5)
        Me.txtBank.Masked = MaskedTextBox.Mask.None
        Me.txtBank.Name = "txtBank"
        Me.txtBank.Size = New System.Drawing.Size(85, 20)
        Me.txtBank.TabIndex = 71
        '
        'txtChequeNumber
        '
        Me.txtChequeNumber.Location = New System.Drawing.Point(108, 5)
        Me.txtChequeNumber.Masked = MaskedTextBox.Mask.None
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
        'txtAmountPaid
        '
        Me.txtAmountPaid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountPaid.ForeColor = System.Drawing.Color.Red
        Me.txtAmountPaid.Location = New System.Drawing.Point(117, 121)
        Me.txtAmountPaid.Masked = MaskedTextBox.Mask.Currency
        Me.txtAmountPaid.Name = "txtAmountPaid"
        Me.txtAmountPaid.Size = New System.Drawing.Size(107, 26)
        Me.txtAmountPaid.TabIndex = 38
        '
        'cboPayMode
        '
        Me.cboPayMode.DisplayMember = "Cash"
        Me.cboPayMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPayMode.FormattingEnabled = True
        Me.cboPayMode.Items.AddRange(New Object() {"Cheque", "Cash"})
        Me.cboPayMode.Location = New System.Drawing.Point(117, 17)
        Me.cboPayMode.Name = "cboPayMode"
        Me.cboPayMode.Size = New System.Drawing.Size(117, 21)
        Me.cboPayMode.TabIndex = 67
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
        'pnlCashSave
        '
        Me.pnlCashSave.Controls.Add(Me.cboBank)
        Me.pnlCashSave.Controls.Add(Me.rbCashInHand)
        Me.pnlCashSave.Controls.Add(Me.rbPettyCash)
        Me.pnlCashSave.Controls.Add(Me.rbBank)
        Me.pnlCashSave.Location = New System.Drawing.Point(12, 41)
        Me.pnlCashSave.Name = "pnlCashSave"
        Me.pnlCashSave.Size = New System.Drawing.Size(346, 30)
        Me.pnlCashSave.TabIndex = 76
        Me.pnlCashSave.Visible = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "File.ico")
        Me.ImageList1.Images.SetKeyName(1, "Yes.ico")
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Enabled = False
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.ImageIndex = 1
        Me.btnAdd.ImageList = Me.ImageList1
        Me.btnAdd.Location = New System.Drawing.Point(117, 164)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(240, 31)
        Me.btnAdd.TabIndex = 87
        Me.btnAdd.Text = "&Save Refund"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.btnAdd)
        Me.pnlMain.Controls.Add(Me.pnlCashSave)
        Me.pnlMain.Controls.Add(Me.pnlIntoBank)
        Me.pnlMain.Controls.Add(Me.lblAmtPaid)
        Me.pnlMain.Controls.Add(Me.dtpDatePaid)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.pnlCheque)
        Me.pnlMain.Controls.Add(Me.txtAmountPaid)
        Me.pnlMain.Controls.Add(Me.cboPayMode)
        Me.pnlMain.Controls.Add(Me.Label8)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(12, 134)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(409, 204)
        Me.pnlMain.TabIndex = 88
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 14)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Mode of Payment:"
        '
        'UICompanyShippingRefunds
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(433, 354)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pnlMain)
        Me.Name = "UICompanyShippingRefunds"
        Me.Text = "Company Shipping Refunds"
        Me.pnlIntoBank.ResumeLayout(False)
        Me.pnlIntoBank.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.pnlCheque.ResumeLayout(False)
        Me.pnlCheque.PerformLayout()
        Me.pnlCashSave.ResumeLayout(False)
        Me.pnlCashSave.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlIntoBank As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboBankInto As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblAmtPaid As System.Windows.Forms.Label
    Friend WithEvents dtpDatePaid As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblFound As System.Windows.Forms.Label
    Friend WithEvents txtBillofLading As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rbShippingLine As System.Windows.Forms.RadioButton
    Friend WithEvents cboVendor As Stimulsoft.Controls.StiComboBox
    Friend WithEvents rbAgent As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents rbCashInHand As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents pnlCheque As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtBank As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtChequeNumber As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtAmountPaid As MaskedTextBox.MaskedTextBox
    Friend WithEvents cboPayMode As Stimulsoft.Controls.StiComboBox
    Friend WithEvents rbBank As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents rbPettyCash As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents pnlCashSave As System.Windows.Forms.Panel
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents btnAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
