<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIFreightLinePayments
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
        Me.lblCurrency = New System.Windows.Forms.Label()
        Me.txtAmountPaid = New MaskedTextBox.MaskedTextBox()
        Me.lnkFreightDoc = New System.Windows.Forms.LinkLabel()
        Me.lnkNewFreight = New System.Windows.Forms.LinkLabel()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblAmountDue = New System.Windows.Forms.Label()
        Me.lblAmtPaid = New System.Windows.Forms.Label()
        Me.btnRecord = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlCashInHand = New System.Windows.Forms.Panel()
        Me.lblCurr2 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblCashInHand = New System.Windows.Forms.Label()
        Me.cboCashTransfer = New Stimulsoft.Controls.StiComboBox()
        Me.lblCashTransfer = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.lnkBank = New System.Windows.Forms.LinkLabel()
        Me.dtpDatePaid = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lvFreight = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader6 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader7 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader11 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader9 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader10 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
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
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.lnkLoadPending = New System.Windows.Forms.LinkLabel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.KryptonPanel2 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblTotalDue = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblTotalLiability = New System.Windows.Forms.Label()
        Me.KryptonGroupBox1 = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox()
        Me.pnlCashInHand.SuspendLayout()
        CType(Me.pnlMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlLocalConvert.SuspendLayout()
        Me.pnlLocalBank.SuspendLayout()
        Me.pnlCheque.SuspendLayout()
        Me.pnlNewBank.SuspendLayout()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel2.SuspendLayout()
        CType(Me.KryptonGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox1.Panel.SuspendLayout()
        Me.KryptonGroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblCurrency
        '
        Me.lblCurrency.AutoSize = True
        Me.lblCurrency.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrency.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrency.Location = New System.Drawing.Point(95, 167)
        Me.lblCurrency.Name = "lblCurrency"
        Me.lblCurrency.Size = New System.Drawing.Size(11, 16)
        Me.lblCurrency.TabIndex = 110
        Me.lblCurrency.Text = "."
        '
        'txtAmountPaid
        '
        Me.txtAmountPaid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountPaid.ForeColor = System.Drawing.Color.Red
        Me.txtAmountPaid.Location = New System.Drawing.Point(118, 167)
        Me.txtAmountPaid.Masked = MaskedTextBox.Mask.Decimal
        Me.txtAmountPaid.Name = "txtAmountPaid"
        Me.txtAmountPaid.Size = New System.Drawing.Size(132, 26)
        Me.txtAmountPaid.TabIndex = 108
        '
        'lnkFreightDoc
        '
        Me.lnkFreightDoc.AutoSize = True
        Me.lnkFreightDoc.BackColor = System.Drawing.Color.Transparent
        Me.lnkFreightDoc.Location = New System.Drawing.Point(743, 20)
        Me.lnkFreightDoc.Name = "lnkFreightDoc"
        Me.lnkFreightDoc.Size = New System.Drawing.Size(87, 13)
        Me.lnkFreightDoc.TabIndex = 5
        Me.lnkFreightDoc.TabStop = True
        Me.lnkFreightDoc.Text = "New Freight Doc"
        '
        'lnkNewFreight
        '
        Me.lnkNewFreight.AutoSize = True
        Me.lnkNewFreight.BackColor = System.Drawing.Color.Transparent
        Me.lnkNewFreight.Location = New System.Drawing.Point(855, 20)
        Me.lnkNewFreight.Name = "lnkNewFreight"
        Me.lnkNewFreight.Size = New System.Drawing.Size(64, 13)
        Me.lnkNewFreight.TabIndex = 4
        Me.lnkNewFreight.TabStop = True
        Me.lnkNewFreight.Text = "New Freight"
        '
        'dtpTo
        '
        Me.dtpTo.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpTo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpTo.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpTo.Location = New System.Drawing.Point(409, 11)
        Me.dtpTo.Name = "dtpTo"
        Me.dtpTo.Size = New System.Drawing.Size(132, 20)
        Me.dtpTo.TabIndex = 2
        '
        'dtpFrom
        '
        Me.dtpFrom.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpFrom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpFrom.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpFrom.Location = New System.Drawing.Point(240, 11)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(133, 20)
        Me.dtpFrom.TabIndex = 2
        '
        'cboDate
        '
        Me.cboDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDate.FormattingEnabled = True
        Me.cboDate.Items.AddRange(New Object() {"Today", "Yesterday", "This month", "Last month", "This month to date", "This year", "This year to date", "Last year", "Last year to date"})
        Me.cboDate.Location = New System.Drawing.Point(48, 11)
        Me.cboDate.Name = "cboDate"
        Me.cboDate.Size = New System.Drawing.Size(141, 21)
        Me.cboDate.TabIndex = 0
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(547, 10)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(67, 23)
        Me.btnRefresh.TabIndex = 3
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(379, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 15)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "To:"
        '
        'lblAmountDue
        '
        Me.lblAmountDue.BackColor = System.Drawing.Color.Transparent
        Me.lblAmountDue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAmountDue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblAmountDue.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmountDue.ForeColor = System.Drawing.Color.Red
        Me.lblAmountDue.Location = New System.Drawing.Point(349, 129)
        Me.lblAmountDue.Name = "lblAmountDue"
        Me.lblAmountDue.Size = New System.Drawing.Size(91, 23)
        Me.lblAmountDue.TabIndex = 109
        Me.lblAmountDue.Text = "0"
        '
        'lblAmtPaid
        '
        Me.lblAmtPaid.AutoSize = True
        Me.lblAmtPaid.BackColor = System.Drawing.Color.Transparent
        Me.lblAmtPaid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmtPaid.Location = New System.Drawing.Point(4, 167)
        Me.lblAmtPaid.Name = "lblAmtPaid"
        Me.lblAmtPaid.Size = New System.Drawing.Size(80, 14)
        Me.lblAmtPaid.TabIndex = 107
        Me.lblAmtPaid.Text = "Amount Paid:"
        '
        'btnRecord
        '
        Me.btnRecord.Enabled = False
        Me.btnRecord.Location = New System.Drawing.Point(97, 211)
        Me.btnRecord.Name = "btnRecord"
        Me.btnRecord.Size = New System.Drawing.Size(120, 30)
        Me.btnRecord.TabIndex = 106
        Me.btnRecord.Text = "Record Payment"
        Me.btnRecord.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(31, 134)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 15)
        Me.Label1.TabIndex = 104
        Me.Label1.Text = "Date Paid:"
        '
        'pnlCashInHand
        '
        Me.pnlCashInHand.BackColor = System.Drawing.Color.Transparent
        Me.pnlCashInHand.Controls.Add(Me.lblCurr2)
        Me.pnlCashInHand.Controls.Add(Me.Label26)
        Me.pnlCashInHand.Controls.Add(Me.lblCashInHand)
        Me.pnlCashInHand.Location = New System.Drawing.Point(94, 87)
        Me.pnlCashInHand.Name = "pnlCashInHand"
        Me.pnlCashInHand.Size = New System.Drawing.Size(225, 26)
        Me.pnlCashInHand.TabIndex = 100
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
        Me.cboCashTransfer.Location = New System.Drawing.Point(116, 13)
        Me.cboCashTransfer.Name = "cboCashTransfer"
        Me.cboCashTransfer.Size = New System.Drawing.Size(351, 21)
        Me.cboCashTransfer.Sorted = True
        Me.cboCashTransfer.TabIndex = 103
        '
        'lblCashTransfer
        '
        Me.lblCashTransfer.Location = New System.Drawing.Point(5, 13)
        Me.lblCashTransfer.Name = "lblCashTransfer"
        Me.lblCashTransfer.Size = New System.Drawing.Size(106, 19)
        Me.lblCashTransfer.TabIndex = 102
        Me.lblCashTransfer.Values.Text = "Transfer From (Cr):"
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
        'dtpDatePaid
        '
        Me.dtpDatePaid.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDatePaid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dtpDatePaid.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDatePaid.Location = New System.Drawing.Point(98, 134)
        Me.dtpDatePaid.Name = "dtpDatePaid"
        Me.dtpDatePaid.Size = New System.Drawing.Size(138, 20)
        Me.dtpDatePaid.TabIndex = 105
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(195, 13)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 15)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "From:"
        '
        'lvFreight
        '
        Me.lvFreight.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvFreight.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader11, Me.ColumnHeader9, Me.ColumnHeader10})
        Me.lvFreight.FullRowSelect = True
        Me.lvFreight.GridLines = True
        Me.lvFreight.HideSelection = False
        Me.lvFreight.Location = New System.Drawing.Point(3, 3)
        Me.lvFreight.Name = "lvFreight"
        Me.lvFreight.Size = New System.Drawing.Size(954, 216)
        Me.lvFreight.TabIndex = 8
        Me.lvFreight.UseCompatibleStateImageBehavior = False
        Me.lvFreight.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Currency"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Document No."
        Me.ColumnHeader2.Width = 86
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Bill Of Lading"
        Me.ColumnHeader3.Width = 77
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Container No."
        Me.ColumnHeader4.Width = 81
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Freight"
        Me.ColumnHeader5.Width = 74
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Line Freight"
        Me.ColumnHeader6.Width = 85
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Freight Comm."
        Me.ColumnHeader7.Width = 87
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Doc. Commission"
        Me.ColumnHeader8.Width = 98
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Line Freight Amt"
        Me.ColumnHeader11.Width = 94
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Line Freight Paid"
        Me.ColumnHeader9.Width = 107
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Line Freight Due"
        Me.ColumnHeader10.Width = 92
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.Panel1)
        Me.pnlMain.Controls.Add(Me.pnlLocalConvert)
        Me.pnlMain.Controls.Add(Me.pnlLocalBank)
        Me.pnlMain.Controls.Add(Me.pnlCheque)
        Me.pnlMain.Controls.Add(Me.pnlNewBank)
        Me.pnlMain.Controls.Add(Me.lblCurrency)
        Me.pnlMain.Controls.Add(Me.lblAmountDue)
        Me.pnlMain.Controls.Add(Me.pnlCashInHand)
        Me.pnlMain.Controls.Add(Me.txtAmountPaid)
        Me.pnlMain.Controls.Add(Me.lblAmtPaid)
        Me.pnlMain.Controls.Add(Me.btnRecord)
        Me.pnlMain.Controls.Add(Me.dtpDatePaid)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Controls.Add(Me.cboCashTransfer)
        Me.pnlMain.Controls.Add(Me.lblCashTransfer)
        Me.pnlMain.Location = New System.Drawing.Point(3, 323)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.pnlMain.PanelBackStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlMain.Size = New System.Drawing.Size(492, 244)
        Me.pnlMain.TabIndex = 10
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.LinkLabel1)
        Me.Panel1.Controls.Add(Me.lblRate)
        Me.Panel1.Controls.Add(Me.KryptonLabel1)
        Me.Panel1.Location = New System.Drawing.Point(270, 202)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(204, 39)
        Me.Panel1.TabIndex = 136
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
        Me.pnlLocalConvert.Controls.Add(Me.lblLocalCurrency)
        Me.pnlLocalConvert.Controls.Add(Me.lblConvertedAmtDue)
        Me.pnlLocalConvert.Location = New System.Drawing.Point(272, 167)
        Me.pnlLocalConvert.Name = "pnlLocalConvert"
        Me.pnlLocalConvert.Size = New System.Drawing.Size(205, 30)
        Me.pnlLocalConvert.TabIndex = 135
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
        Me.pnlLocalBank.Location = New System.Drawing.Point(99, 57)
        Me.pnlLocalBank.Name = "pnlLocalBank"
        Me.pnlLocalBank.Size = New System.Drawing.Size(332, 26)
        Me.pnlLocalBank.TabIndex = 112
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
        Me.pnlCheque.Location = New System.Drawing.Point(97, 94)
        Me.pnlCheque.Name = "pnlCheque"
        Me.pnlCheque.Size = New System.Drawing.Size(209, 29)
        Me.pnlCheque.TabIndex = 96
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
        Me.pnlNewBank.Location = New System.Drawing.Point(391, 89)
        Me.pnlNewBank.Name = "pnlNewBank"
        Me.pnlNewBank.Size = New System.Drawing.Size(38, 27)
        Me.pnlNewBank.TabIndex = 111
        Me.pnlNewBank.Visible = False
        '
        'KryptonPanel1
        '
        Me.KryptonPanel1.Controls.Add(Me.lnkLoadPending)
        Me.KryptonPanel1.Controls.Add(Me.Button1)
        Me.KryptonPanel1.Controls.Add(Me.Label2)
        Me.KryptonPanel1.Controls.Add(Me.txtSearch)
        Me.KryptonPanel1.Controls.Add(Me.lnkFreightDoc)
        Me.KryptonPanel1.Controls.Add(Me.lnkNewFreight)
        Me.KryptonPanel1.Controls.Add(Me.dtpTo)
        Me.KryptonPanel1.Controls.Add(Me.dtpFrom)
        Me.KryptonPanel1.Controls.Add(Me.cboDate)
        Me.KryptonPanel1.Controls.Add(Me.btnRefresh)
        Me.KryptonPanel1.Controls.Add(Me.Label6)
        Me.KryptonPanel1.Controls.Add(Me.Label7)
        Me.KryptonPanel1.Controls.Add(Me.Label8)
        Me.KryptonPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonPanel1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonPanel1.Name = "KryptonPanel1"
        Me.KryptonPanel1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel1.PanelBackStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel1.Size = New System.Drawing.Size(975, 67)
        Me.KryptonPanel1.TabIndex = 9
        '
        'lnkLoadPending
        '
        Me.lnkLoadPending.AutoSize = True
        Me.lnkLoadPending.BackColor = System.Drawing.Color.Transparent
        Me.lnkLoadPending.Location = New System.Drawing.Point(544, 47)
        Me.lnkLoadPending.Name = "lnkLoadPending"
        Me.lnkLoadPending.Size = New System.Drawing.Size(87, 13)
        Me.lnkLoadPending.TabIndex = 9
        Me.lnkLoadPending.TabStop = True
        Me.lnkLoadPending.Text = "Load All Pending"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(440, 42)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(67, 23)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "Search"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(10, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(242, 15)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Search BL , Container No or Document No"
        '
        'txtSearch
        '
        Me.txtSearch.Location = New System.Drawing.Point(257, 44)
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(170, 20)
        Me.txtSearch.TabIndex = 6
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 11)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 15)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Dates:"
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Controls.Add(Me.Label10)
        Me.KryptonPanel2.Controls.Add(Me.lblTotalDue)
        Me.KryptonPanel2.Controls.Add(Me.Label5)
        Me.KryptonPanel2.Controls.Add(Me.lblTotalLiability)
        Me.KryptonPanel2.Location = New System.Drawing.Point(501, 323)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel2.PanelBackStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel2.Size = New System.Drawing.Size(459, 101)
        Me.KryptonPanel2.TabIndex = 11
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Location = New System.Drawing.Point(68, 57)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(155, 13)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "TOTAL DUE FOR SELECTED:"
        '
        'lblTotalDue
        '
        Me.lblTotalDue.AutoSize = True
        Me.lblTotalDue.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalDue.Location = New System.Drawing.Point(229, 58)
        Me.lblTotalDue.Name = "lblTotalDue"
        Me.lblTotalDue.Size = New System.Drawing.Size(13, 13)
        Me.lblTotalDue.TabIndex = 6
        Me.lblTotalDue.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(99, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(124, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "TOTAL LINE LIABILITY:"
        '
        'lblTotalLiability
        '
        Me.lblTotalLiability.AutoSize = True
        Me.lblTotalLiability.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalLiability.Location = New System.Drawing.Point(229, 32)
        Me.lblTotalLiability.Name = "lblTotalLiability"
        Me.lblTotalLiability.Size = New System.Drawing.Size(13, 13)
        Me.lblTotalLiability.TabIndex = 4
        Me.lblTotalLiability.Text = "0"
        '
        'KryptonGroupBox1
        '
        Me.KryptonGroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroupBox1.CaptionStyle = ComponentFactory.Krypton.Toolkit.LabelStyle.NormalControl
        Me.KryptonGroupBox1.GroupBackStyle = CType(67, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroupBox1.Location = New System.Drawing.Point(1, 70)
        Me.KryptonGroupBox1.Name = "KryptonGroupBox1"
        Me.KryptonGroupBox1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Silver
        '
        'KryptonGroupBox1.Panel
        '
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.lvFreight)
        Me.KryptonGroupBox1.Size = New System.Drawing.Size(974, 244)
        Me.KryptonGroupBox1.TabIndex = 12
        Me.KryptonGroupBox1.Text = "Freight List"
        Me.KryptonGroupBox1.Values.Heading = "Freight List"
        '
        'UIFreightLinePayments
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(975, 570)
        Me.Controls.Add(Me.KryptonGroupBox1)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Name = "UIFreightLinePayments"
        Me.ShowInTaskbar = False
        Me.Text = "Freight Line Payments"
        Me.pnlCashInHand.ResumeLayout(False)
        Me.pnlCashInHand.PerformLayout()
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
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel2.ResumeLayout(False)
        Me.KryptonPanel2.PerformLayout()
        Me.KryptonGroupBox1.Panel.ResumeLayout(False)
        CType(Me.KryptonGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblCurrency As System.Windows.Forms.Label
    Friend WithEvents txtAmountPaid As MaskedTextBox.MaskedTextBox
    Friend WithEvents lnkFreightDoc As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkNewFreight As System.Windows.Forms.LinkLabel
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblAmountDue As System.Windows.Forms.Label
    Friend WithEvents lblAmtPaid As System.Windows.Forms.Label
    Friend WithEvents btnRecord As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnlCashInHand As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblCashInHand As System.Windows.Forms.Label
    Friend WithEvents cboCashTransfer As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCashTransfer As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lnkBank As System.Windows.Forms.LinkLabel
    Friend WithEvents dtpDatePaid As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lvFreight As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pnlMain As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents pnlNewBank As System.Windows.Forms.Panel
    Friend WithEvents KryptonGroupBox1 As ComponentFactory.Krypton.Toolkit.KryptonGroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents lnkLoadPending As System.Windows.Forms.LinkLabel
    Friend WithEvents pnlCheque As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblChequeAmount As System.Windows.Forms.Label
    Friend WithEvents lblCurr1 As System.Windows.Forms.Label
    Friend WithEvents lblCurr2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblTotalDue As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblTotalLiability As System.Windows.Forms.Label
    Friend WithEvents pnlLocalBank As System.Windows.Forms.Panel
    Friend WithEvents cboCashBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents txtChequeNo As MaskedTextBox.MaskedTextBox
    Friend WithEvents pnlLocalConvert As System.Windows.Forms.Panel
    Friend WithEvents lblLocalCurrency As System.Windows.Forms.Label
    Friend WithEvents lblConvertedAmtDue As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblRate As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
