<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIPayFreightPrincipal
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
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lnkRefresh = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.lnkTotalFreightLiability = New ComponentFactory.Krypton.Toolkit.KryptonLinkLabel()
        Me.KryptonLabel2 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlMain = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.lblRate = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlLocalConvert = New System.Windows.Forms.Panel()
        Me.lblLocalCurrency = New System.Windows.Forms.Label()
        Me.lblConvertedAmtDue = New System.Windows.Forms.Label()
        Me.pnlLocalBank = New System.Windows.Forms.Panel()
        Me.cboCashBank = New Stimulsoft.Controls.StiComboBox()
        Me.txtChequeNo = New MaskedTextBox.MaskedTextBox()
        Me.pnlCheque = New System.Windows.Forms.Panel()
        Me.lblCurr1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblChequeAmount = New System.Windows.Forms.Label()
        Me.pnlNewBank = New System.Windows.Forms.Panel()
        Me.lnkBank = New System.Windows.Forms.LinkLabel()
        Me.pnlCashInHand = New System.Windows.Forms.Panel()
        Me.lblCurr2 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblCashInHand = New System.Windows.Forms.Label()
        Me.cboCashTransfer = New Stimulsoft.Controls.StiComboBox()
        Me.lblCashTransfer = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel7 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lblCurrency = New System.Windows.Forms.Label()
        Me.txtAmountPaid = New MaskedTextBox.MaskedTextBox()
        Me.lblAmtPaid = New System.Windows.Forms.Label()
        Me.btnRecord = New System.Windows.Forms.Button()
        Me.dtpDatePaid = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.KryptonCommand1 = New ComponentFactory.Krypton.Toolkit.KryptonCommand()
        Me.KryptonCommand2 = New ComponentFactory.Krypton.Toolkit.KryptonCommand()
        Me.KryptonCommand3 = New ComponentFactory.Krypton.Toolkit.KryptonCommand()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.pnlMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlLocalConvert.SuspendLayout()
        Me.pnlLocalBank.SuspendLayout()
        Me.pnlCheque.SuspendLayout()
        Me.pnlNewBank.SuspendLayout()
        Me.pnlCashInHand.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.lnkRefresh)
        Me.KryptonPanel2.Controls.Add(Me.lnkTotalFreightLiability)
        Me.KryptonPanel2.Controls.Add(Me.KryptonLabel2)
        Me.KryptonPanel2.Location = New System.Drawing.Point(5, 3)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel2.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.KryptonPanel2.Size = New System.Drawing.Size(733, 212)
        Me.KryptonPanel2.TabIndex = 7
        '
        'lnkRefresh
        '
        Me.lnkRefresh.Location = New System.Drawing.Point(653, 190)
        Me.lnkRefresh.Name = "lnkRefresh"
        Me.lnkRefresh.Size = New System.Drawing.Size(49, 19)
        Me.lnkRefresh.TabIndex = 113
        Me.lnkRefresh.Values.Text = "Refresh"
        '
        'lnkTotalFreightLiability
        '
        Me.lnkTotalFreightLiability.Location = New System.Drawing.Point(278, 53)
        Me.lnkTotalFreightLiability.Name = "lnkTotalFreightLiability"
        Me.lnkTotalFreightLiability.Size = New System.Drawing.Size(17, 19)
        Me.lnkTotalFreightLiability.TabIndex = 108
        Me.lnkTotalFreightLiability.Values.Text = "0"
        '
        'KryptonLabel2
        '
        Me.KryptonLabel2.Location = New System.Drawing.Point(128, 53)
        Me.KryptonLabel2.Name = "KryptonLabel2"
        Me.KryptonLabel2.Size = New System.Drawing.Size(142, 19)
        Me.KryptonLabel2.TabIndex = 104
        Me.KryptonLabel2.Values.Text = "TOTAL OWED PRINCIPAL:"
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Panel1)
        Me.pnlMain.Controls.Add(Me.pnlLocalConvert)
        Me.pnlMain.Controls.Add(Me.pnlLocalBank)
        Me.pnlMain.Controls.Add(Me.pnlCheque)
        Me.pnlMain.Controls.Add(Me.pnlNewBank)
        Me.pnlMain.Controls.Add(Me.pnlCashInHand)
        Me.pnlMain.Controls.Add(Me.cboCashTransfer)
        Me.pnlMain.Controls.Add(Me.lblCashTransfer)
        Me.pnlMain.Controls.Add(Me.KryptonLabel7)
        Me.pnlMain.Controls.Add(Me.lblCurrency)
        Me.pnlMain.Controls.Add(Me.txtAmountPaid)
        Me.pnlMain.Controls.Add(Me.lblAmtPaid)
        Me.pnlMain.Controls.Add(Me.btnRecord)
        Me.pnlMain.Controls.Add(Me.dtpDatePaid)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Location = New System.Drawing.Point(5, 222)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.pnlMain.PanelBackStyle = ComponentFactory.Krypton.Toolkit.PaletteBackStyle.PanelAlternate
        Me.pnlMain.Size = New System.Drawing.Size(725, 248)
        Me.pnlMain.TabIndex = 7
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Controls.Add(Me.lblRate)
        Me.Panel1.Controls.Add(Me.KryptonLabel1)
        Me.Panel1.Location = New System.Drawing.Point(505, 128)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(204, 39)
        Me.Panel1.TabIndex = 138
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(127, 8)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(70, 13)
        Me.LinkLabel1.TabIndex = 105
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Change Rate"
        '
        'lblRate
        '
        Me.lblRate.Location = New System.Drawing.Point(49, 8)
        Me.lblRate.Name = "lblRate"
        Me.lblRate.Size = New System.Drawing.Size(17, 19)
        Me.lblRate.TabIndex = 104
        Me.lblRate.Values.Text = "1"
        '
        'KryptonLabel1
        '
        Me.KryptonLabel1.Location = New System.Drawing.Point(4, 8)
        Me.KryptonLabel1.Name = "KryptonLabel1"
        Me.KryptonLabel1.Size = New System.Drawing.Size(39, 19)
        Me.KryptonLabel1.TabIndex = 103
        Me.KryptonLabel1.Values.Text = "RATE:"
        '
        'pnlLocalConvert
        '
        Me.pnlLocalConvert.BackColor = System.Drawing.Color.Transparent
        Me.pnlLocalConvert.Controls.Add(Me.lblLocalCurrency)
        Me.pnlLocalConvert.Controls.Add(Me.lblConvertedAmtDue)
        Me.pnlLocalConvert.Location = New System.Drawing.Point(507, 93)
        Me.pnlLocalConvert.Name = "pnlLocalConvert"
        Me.pnlLocalConvert.Size = New System.Drawing.Size(205, 30)
        Me.pnlLocalConvert.TabIndex = 137
        Me.pnlLocalConvert.Visible = False
        '
        'lblLocalCurrency
        '
        Me.lblLocalCurrency.AutoSize = True
        Me.lblLocalCurrency.Location = New System.Drawing.Point(13, 9)
        Me.lblLocalCurrency.Name = "lblLocalCurrency"
        Me.lblLocalCurrency.Size = New System.Drawing.Size(10, 13)
        Me.lblLocalCurrency.TabIndex = 104
        Me.lblLocalCurrency.Text = "."
        '
        'lblConvertedAmtDue
        '
        Me.lblConvertedAmtDue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblConvertedAmtDue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblConvertedAmtDue.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblConvertedAmtDue.ForeColor = System.Drawing.Color.Red
        Me.lblConvertedAmtDue.Location = New System.Drawing.Point(50, 4)
        Me.lblConvertedAmtDue.Name = "lblConvertedAmtDue"
        Me.lblConvertedAmtDue.Size = New System.Drawing.Size(152, 23)
        Me.lblConvertedAmtDue.TabIndex = 102
        Me.lblConvertedAmtDue.Text = "0"
        '
        'pnlLocalBank
        '
        Me.pnlLocalBank.BackColor = System.Drawing.Color.Transparent
        Me.pnlLocalBank.Controls.Add(Me.cboCashBank)
        Me.pnlLocalBank.Controls.Add(Me.txtChequeNo)
        Me.pnlLocalBank.Location = New System.Drawing.Point(115, 93)
        Me.pnlLocalBank.Name = "pnlLocalBank"
        Me.pnlLocalBank.Size = New System.Drawing.Size(332, 26)
        Me.pnlLocalBank.TabIndex = 118
        Me.pnlLocalBank.Visible = False
        '
        'cboCashBank
        '
        Me.cboCashBank.DisplayMember = "Cash"
        Me.cboCashBank.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashBank.FormattingEnabled = True
        Me.cboCashBank.Location = New System.Drawing.Point(3, 3)
        Me.cboCashBank.Name = "cboCashBank"
        Me.cboCashBank.Size = New System.Drawing.Size(195, 21)
        Me.cboCashBank.TabIndex = 86
        '
        'txtChequeNo
        '
        Me.txtChequeNo.Location = New System.Drawing.Point(218, 3)
        Me.txtChequeNo.Masked = MaskedTextBox.Mask.None
        Me.txtChequeNo.Name = "txtChequeNo"
        Me.txtChequeNo.Size = New System.Drawing.Size(111, 20)
        Me.txtChequeNo.TabIndex = 71
        '
        'pnlCheque
        '
        Me.pnlCheque.BackColor = System.Drawing.Color.Transparent
        Me.pnlCheque.Controls.Add(Me.lblCurr1)
        Me.pnlCheque.Controls.Add(Me.Label3)
        Me.pnlCheque.Controls.Add(Me.lblChequeAmount)
        Me.pnlCheque.Location = New System.Drawing.Point(103, 134)
        Me.pnlCheque.Name = "pnlCheque"
        Me.pnlCheque.Size = New System.Drawing.Size(209, 29)
        Me.pnlCheque.TabIndex = 113
        Me.pnlCheque.Visible = False
        '
        'lblCurr1
        '
        Me.lblCurr1.AutoSize = True
        Me.lblCurr1.BackColor = System.Drawing.Color.Transparent
        Me.lblCurr1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurr1.Location = New System.Drawing.Point(5, 6)
        Me.lblCurr1.Name = "lblCurr1"
        Me.lblCurr1.Size = New System.Drawing.Size(11, 16)
        Me.lblCurr1.TabIndex = 111
        Me.lblCurr1.Text = "."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(32, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "A/C:"
        '
        'lblChequeAmount
        '
        Me.lblChequeAmount.AutoSize = True
        Me.lblChequeAmount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChequeAmount.ForeColor = System.Drawing.Color.Red
        Me.lblChequeAmount.Location = New System.Drawing.Point(78, 6)
        Me.lblChequeAmount.Name = "lblChequeAmount"
        Me.lblChequeAmount.Size = New System.Drawing.Size(15, 15)
        Me.lblChequeAmount.TabIndex = 2
        Me.lblChequeAmount.Text = "0"
        '
        'pnlNewBank
        '
        Me.pnlNewBank.BackColor = System.Drawing.Color.Transparent
        Me.pnlNewBank.Controls.Add(Me.lnkBank)
        Me.pnlNewBank.Location = New System.Drawing.Point(397, 129)
        Me.pnlNewBank.Name = "pnlNewBank"
        Me.pnlNewBank.Size = New System.Drawing.Size(38, 27)
        Me.pnlNewBank.TabIndex = 117
        Me.pnlNewBank.Visible = False
        '
        'lnkBank
        '
        Me.lnkBank.AutoSize = True
        Me.lnkBank.Location = New System.Drawing.Point(3, 9)
        Me.lnkBank.Name = "lnkBank"
        Me.lnkBank.Size = New System.Drawing.Size(29, 13)
        Me.lnkBank.TabIndex = 87
        Me.lnkBank.TabStop = True
        Me.lnkBank.Text = "New"
        '
        'pnlCashInHand
        '
        Me.pnlCashInHand.BackColor = System.Drawing.Color.Transparent
        Me.pnlCashInHand.Controls.Add(Me.lblCurr2)
        Me.pnlCashInHand.Controls.Add(Me.Label26)
        Me.pnlCashInHand.Controls.Add(Me.lblCashInHand)
        Me.pnlCashInHand.Location = New System.Drawing.Point(100, 127)
        Me.pnlCashInHand.Name = "pnlCashInHand"
        Me.pnlCashInHand.Size = New System.Drawing.Size(225, 26)
        Me.pnlCashInHand.TabIndex = 114
        Me.pnlCashInHand.Visible = False
        '
        'lblCurr2
        '
        Me.lblCurr2.AutoSize = True
        Me.lblCurr2.BackColor = System.Drawing.Color.Transparent
        Me.lblCurr2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurr2.Location = New System.Drawing.Point(5, 6)
        Me.lblCurr2.Name = "lblCurr2"
        Me.lblCurr2.Size = New System.Drawing.Size(11, 16)
        Me.lblCurr2.TabIndex = 112
        Me.lblCurr2.Text = "."
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(27, 7)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(39, 13)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "CASH:"
        '
        'lblCashInHand
        '
        Me.lblCashInHand.AutoSize = True
        Me.lblCashInHand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCashInHand.ForeColor = System.Drawing.Color.Red
        Me.lblCashInHand.Location = New System.Drawing.Point(74, 5)
        Me.lblCashInHand.Name = "lblCashInHand"
        Me.lblCashInHand.Size = New System.Drawing.Size(15, 15)
        Me.lblCashInHand.TabIndex = 0
        Me.lblCashInHand.Text = "0"
        '
        'cboCashTransfer
        '
        Me.cboCashTransfer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashTransfer.FormattingEnabled = True
        Me.cboCashTransfer.Location = New System.Drawing.Point(118, 49)
        Me.cboCashTransfer.Name = "cboCashTransfer"
        Me.cboCashTransfer.Size = New System.Drawing.Size(351, 21)
        Me.cboCashTransfer.Sorted = True
        Me.cboCashTransfer.TabIndex = 116
        '
        'lblCashTransfer
        '
        Me.lblCashTransfer.Location = New System.Drawing.Point(7, 49)
        Me.lblCashTransfer.Name = "lblCashTransfer"
        Me.lblCashTransfer.Size = New System.Drawing.Size(106, 19)
        Me.lblCashTransfer.TabIndex = 115
        Me.lblCashTransfer.Values.Text = "Transfer From (Cr):"
        '
        'KryptonLabel7
        '
        Me.KryptonLabel7.Location = New System.Drawing.Point(5, 6)
        Me.KryptonLabel7.Name = "KryptonLabel7"
        Me.KryptonLabel7.Size = New System.Drawing.Size(140, 19)
        Me.KryptonLabel7.TabIndex = 111
        Me.KryptonLabel7.Values.Text = "Principal Payment Details"
        '
        'lblCurrency
        '
        Me.lblCurrency.AutoSize = True
        Me.lblCurrency.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrency.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrency.Location = New System.Drawing.Point(253, 217)
        Me.lblCurrency.Name = "lblCurrency"
        Me.lblCurrency.Size = New System.Drawing.Size(11, 16)
        Me.lblCurrency.TabIndex = 110
        Me.lblCurrency.Text = "."
        '
        'txtAmountPaid
        '
        Me.txtAmountPaid.Enabled = False
        Me.txtAmountPaid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountPaid.ForeColor = System.Drawing.Color.Red
        Me.txtAmountPaid.Location = New System.Drawing.Point(116, 211)
        Me.txtAmountPaid.Masked = MaskedTextBox.Mask.[Decimal]
        Me.txtAmountPaid.Name = "txtAmountPaid"
        Me.txtAmountPaid.Size = New System.Drawing.Size(131, 26)
        Me.txtAmountPaid.TabIndex = 108
        '
        'lblAmtPaid
        '
        Me.lblAmtPaid.AutoSize = True
        Me.lblAmtPaid.BackColor = System.Drawing.Color.Transparent
        Me.lblAmtPaid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmtPaid.Location = New System.Drawing.Point(30, 215)
        Me.lblAmtPaid.Name = "lblAmtPaid"
        Me.lblAmtPaid.Size = New System.Drawing.Size(80, 14)
        Me.lblAmtPaid.TabIndex = 107
        Me.lblAmtPaid.Text = "Amount Paid:"
        '
        'btnRecord
        '
        Me.btnRecord.Enabled = False
        Me.btnRecord.Location = New System.Drawing.Point(283, 211)
        Me.btnRecord.Name = "btnRecord"
        Me.btnRecord.Size = New System.Drawing.Size(120, 27)
        Me.btnRecord.TabIndex = 106
        Me.btnRecord.Text = "Record Payment"
        Me.btnRecord.UseVisualStyleBackColor = True
        '
        'dtpDatePaid
        '
        Me.dtpDatePaid.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDatePaid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDatePaid.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDatePaid.Location = New System.Drawing.Point(116, 178)
        Me.dtpDatePaid.Name = "dtpDatePaid"
        Me.dtpDatePaid.Size = New System.Drawing.Size(133, 20)
        Me.dtpDatePaid.TabIndex = 105
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(49, 180)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 15)
        Me.Label1.TabIndex = 104
        Me.Label1.Text = "Date Paid:"
        '
        'KryptonCommand1
        '
        Me.KryptonCommand1.Text = "KryptonCommand1"
        '
        'KryptonCommand2
        '
        Me.KryptonCommand2.Text = "KryptonCommand2"
        '
        'KryptonCommand3
        '
        Me.KryptonCommand3.Text = "KryptonCommand3"
        '
        'UIPayFreightPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(742, 474)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Name = "UIPayFreightPrincipal"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pay Freight Principals"
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        CType(Me.pnlMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlLocalConvert.ResumeLayout(False)
        Me.pnlLocalConvert.PerformLayout()
        Me.pnlLocalBank.ResumeLayout(False)
        Me.pnlLocalBank.PerformLayout()
        Me.pnlCheque.ResumeLayout(False)
        Me.pnlCheque.PerformLayout()
        Me.pnlNewBank.ResumeLayout(False)
        Me.pnlNewBank.PerformLayout()
        Me.pnlCashInHand.ResumeLayout(False)
        Me.pnlCashInHand.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents pnlMain As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents btnRecord As System.Windows.Forms.Button
    Friend WithEvents dtpDatePaid As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtAmountPaid As MaskedTextBox.MaskedTextBox
    Friend WithEvents lblAmtPaid As System.Windows.Forms.Label
    Friend WithEvents lblCurrency As System.Windows.Forms.Label
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lnkTotalFreightLiability As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonCommand1 As ComponentFactory.Krypton.Toolkit.KryptonCommand
    Friend WithEvents KryptonCommand2 As ComponentFactory.Krypton.Toolkit.KryptonCommand
    Friend WithEvents KryptonCommand3 As ComponentFactory.Krypton.Toolkit.KryptonCommand
    Friend WithEvents lnkRefresh As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pnlLocalBank As System.Windows.Forms.Panel
    Friend WithEvents cboCashBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents txtChequeNo As MaskedTextBox.MaskedTextBox
    Friend WithEvents pnlCheque As System.Windows.Forms.Panel
    Friend WithEvents lblCurr1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblChequeAmount As System.Windows.Forms.Label
    Friend WithEvents pnlNewBank As System.Windows.Forms.Panel
    Friend WithEvents lnkBank As System.Windows.Forms.LinkLabel
    Friend WithEvents pnlCashInHand As System.Windows.Forms.Panel
    Friend WithEvents lblCurr2 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblCashInHand As System.Windows.Forms.Label
    Friend WithEvents cboCashTransfer As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCashTransfer As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblRate As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pnlLocalConvert As System.Windows.Forms.Panel
    Friend WithEvents lblLocalCurrency As System.Windows.Forms.Label
    Friend WithEvents lblConvertedAmtDue As System.Windows.Forms.Label
End Class
