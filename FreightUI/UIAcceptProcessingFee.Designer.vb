<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIAcceptProcessingFee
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
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader()
        Me.lvFreight = New System.Windows.Forms.ListView()
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader()
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader()
        Me.lnkLoadPending = New System.Windows.Forms.LinkLabel()
        Me.KryptonPanel1 = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSearch = New System.Windows.Forms.TextBox()
        Me.lnkFreightDoc = New System.Windows.Forms.LinkLabel()
        Me.lnkNewFreight = New System.Windows.Forms.LinkLabel()
        Me.dtpTo = New System.Windows.Forms.DateTimePicker()
        Me.dtpFrom = New System.Windows.Forms.DateTimePicker()
        Me.cboDate = New Stimulsoft.Controls.StiComboBox()
        Me.btnRefresh = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pnlNewBank = New System.Windows.Forms.Panel()
        Me.lnkBank = New System.Windows.Forms.LinkLabel()
        Me.pnlMain = New ComponentFactory.Krypton.Toolkit.KryptonPanel()
        Me.pnlPayDetails = New System.Windows.Forms.Panel()
        Me.lblCashTransfer = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.pnlCheque = New System.Windows.Forms.Panel()
        Me.txtChequeNo = New MaskedTextBox.MaskedTextBox()
        Me.cboCashBank = New Stimulsoft.Controls.StiComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.cboCashTransfer = New Stimulsoft.Controls.StiComboBox()
        Me.pnlCashInHand = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblCashInHand = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.rbDestination = New System.Windows.Forms.RadioButton()
        Me.rbOrigin = New System.Windows.Forms.RadioButton()
        Me.lblCurrency = New System.Windows.Forms.Label()
        Me.lblAmountDue = New System.Windows.Forms.Label()
        Me.txtAmountPaid = New MaskedTextBox.MaskedTextBox()
        Me.lblAmtPaid = New System.Windows.Forms.Label()
        Me.btnRecord = New System.Windows.Forms.Button()
        Me.dtpDatePaid = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.KryptonGroupBox1 = New ComponentFactory.Krypton.Toolkit.KryptonGroupBox()
        Me.pnlRate = New System.Windows.Forms.Panel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.lblRate = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        Me.KryptonLabel1 = New ComponentFactory.Krypton.Toolkit.KryptonLabel()
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonPanel1.SuspendLayout()
        Me.pnlNewBank.SuspendLayout()
        CType(Me.pnlMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain.SuspendLayout()
        Me.pnlPayDetails.SuspendLayout()
        Me.pnlCheque.SuspendLayout()
        Me.pnlCashInHand.SuspendLayout()
        CType(Me.KryptonGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.KryptonGroupBox1.Panel.SuspendLayout()
        Me.KryptonGroupBox1.SuspendLayout()
        Me.pnlRate.SuspendLayout()
        Me.SuspendLayout()
        '
        'KryptonPanel2
        '
        Me.KryptonPanel2.Location = New System.Drawing.Point(440, 324)
        Me.KryptonPanel2.Name = "KryptonPanel2"
        Me.KryptonPanel2.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.KryptonPanel2.PanelBackStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonPanel2.Size = New System.Drawing.Size(495, 115)
        Me.KryptonPanel2.TabIndex = 15
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Admin Fee"
        Me.ColumnHeader6.Width = 85
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Client Name"
        Me.ColumnHeader4.Width = 353
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Bill Of Lading"
        Me.ColumnHeader3.Width = 100
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(198, 13)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(39, 15)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "From:"
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Document No."
        Me.ColumnHeader2.Width = 99
        '
        'lvFreight
        '
        Me.lvFreight.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lvFreight.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader6, Me.ColumnHeader9, Me.ColumnHeader1, Me.ColumnHeader5})
        Me.lvFreight.FullRowSelect = True
        Me.lvFreight.GridLines = True
        Me.lvFreight.HideSelection = False
        Me.lvFreight.Location = New System.Drawing.Point(3, 3)
        Me.lvFreight.Name = "lvFreight"
        Me.lvFreight.Size = New System.Drawing.Size(928, 216)
        Me.lvFreight.TabIndex = 8
        Me.lvFreight.UseCompatibleStateImageBehavior = False
        Me.lvFreight.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "Date Paid"
        Me.ColumnHeader9.Width = 112
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Place Paid"
        Me.ColumnHeader1.Width = 98
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Pay Mode"
        Me.ColumnHeader5.Width = 69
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
        Me.lnkLoadPending.Visible = False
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
        Me.KryptonPanel1.Size = New System.Drawing.Size(951, 67)
        Me.KryptonPanel1.TabIndex = 13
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
        Me.cboDate.Location = New System.Drawing.Point(51, 11)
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
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(43, 15)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Dates:"
        '
        'pnlNewBank
        '
        Me.pnlNewBank.BackColor = System.Drawing.Color.Transparent
        Me.pnlNewBank.Controls.Add(Me.lnkBank)
        Me.pnlNewBank.Location = New System.Drawing.Point(376, 37)
        Me.pnlNewBank.Name = "pnlNewBank"
        Me.pnlNewBank.Size = New System.Drawing.Size(38, 27)
        Me.pnlNewBank.TabIndex = 111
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
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.pnlPayDetails)
        Me.pnlMain.Controls.Add(Me.Label3)
        Me.pnlMain.Controls.Add(Me.rbDestination)
        Me.pnlMain.Controls.Add(Me.rbOrigin)
        Me.pnlMain.Controls.Add(Me.lblCurrency)
        Me.pnlMain.Controls.Add(Me.lblAmountDue)
        Me.pnlMain.Controls.Add(Me.txtAmountPaid)
        Me.pnlMain.Controls.Add(Me.lblAmtPaid)
        Me.pnlMain.Controls.Add(Me.btnRecord)
        Me.pnlMain.Controls.Add(Me.dtpDatePaid)
        Me.pnlMain.Controls.Add(Me.Label1)
        Me.pnlMain.Location = New System.Drawing.Point(-2, 324)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        Me.pnlMain.PanelBackStyle = CType(1, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.pnlMain.Size = New System.Drawing.Size(436, 197)
        Me.pnlMain.TabIndex = 14
        '
        'pnlPayDetails
        '
        Me.pnlPayDetails.BackColor = System.Drawing.Color.Transparent
        Me.pnlPayDetails.Controls.Add(Me.lblCashTransfer)
        Me.pnlPayDetails.Controls.Add(Me.pnlCheque)
        Me.pnlPayDetails.Controls.Add(Me.cboCashTransfer)
        Me.pnlPayDetails.Controls.Add(Me.pnlNewBank)
        Me.pnlPayDetails.Controls.Add(Me.pnlCashInHand)
        Me.pnlPayDetails.Location = New System.Drawing.Point(5, 37)
        Me.pnlPayDetails.Name = "pnlPayDetails"
        Me.pnlPayDetails.Size = New System.Drawing.Size(428, 72)
        Me.pnlPayDetails.TabIndex = 0
        Me.pnlPayDetails.Visible = False
        '
        'lblCashTransfer
        '
        Me.lblCashTransfer.Location = New System.Drawing.Point(13, 10)
        Me.lblCashTransfer.Name = "lblCashTransfer"
        Me.lblCashTransfer.Size = New System.Drawing.Size(106, 19)
        Me.lblCashTransfer.TabIndex = 102
        Me.lblCashTransfer.Values.Text = "Transfer From (Cr):"
        '
        'pnlCheque
        '
        Me.pnlCheque.BackColor = System.Drawing.Color.Transparent
        Me.pnlCheque.Controls.Add(Me.txtChequeNo)
        Me.pnlCheque.Controls.Add(Me.cboCashBank)
        Me.pnlCheque.Controls.Add(Me.Label27)
        Me.pnlCheque.Location = New System.Drawing.Point(17, 37)
        Me.pnlCheque.Name = "pnlCheque"
        Me.pnlCheque.Size = New System.Drawing.Size(349, 29)
        Me.pnlCheque.TabIndex = 101
        Me.pnlCheque.Visible = False
        '
        'txtChequeNo
        '
        Me.txtChequeNo.Location = New System.Drawing.Point(262, 6)
        Me.txtChequeNo.Masked = CType(0, MaskedTextBox.Mask)
        Me.txtChequeNo.Name = "txtChequeNo"
        Me.txtChequeNo.Size = New System.Drawing.Size(82, 20)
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
        Me.Label27.Size = New System.Drawing.Size(35, 13)
        Me.Label27.TabIndex = 72
        Me.Label27.Text = "Bank:"
        '
        'cboCashTransfer
        '
        Me.cboCashTransfer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCashTransfer.FormattingEnabled = True
        Me.cboCashTransfer.Location = New System.Drawing.Point(124, 10)
        Me.cboCashTransfer.Name = "cboCashTransfer"
        Me.cboCashTransfer.Size = New System.Drawing.Size(290, 21)
        Me.cboCashTransfer.Sorted = True
        Me.cboCashTransfer.TabIndex = 103
        '
        'pnlCashInHand
        '
        Me.pnlCashInHand.BackColor = System.Drawing.Color.Transparent
        Me.pnlCashInHand.Controls.Add(Me.Label26)
        Me.pnlCashInHand.Controls.Add(Me.lblCashInHand)
        Me.pnlCashInHand.Location = New System.Drawing.Point(25, 40)
        Me.pnlCashInHand.Name = "pnlCashInHand"
        Me.pnlCashInHand.Size = New System.Drawing.Size(225, 26)
        Me.pnlCashInHand.TabIndex = 100
        Me.pnlCashInHand.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(48, 7)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(34, 13)
        Me.Label26.TabIndex = 1
        Me.Label26.Text = "Cash:"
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
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(45, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 16)
        Me.Label3.TabIndex = 114
        Me.Label3.Text = "Paid At:"
        '
        'rbDestination
        '
        Me.rbDestination.AutoSize = True
        Me.rbDestination.BackColor = System.Drawing.Color.Transparent
        Me.rbDestination.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbDestination.Location = New System.Drawing.Point(108, 11)
        Me.rbDestination.Name = "rbDestination"
        Me.rbDestination.Size = New System.Drawing.Size(93, 20)
        Me.rbDestination.TabIndex = 113
        Me.rbDestination.Text = "Destination"
        Me.rbDestination.UseVisualStyleBackColor = False
        '
        'rbOrigin
        '
        Me.rbOrigin.AutoSize = True
        Me.rbOrigin.BackColor = System.Drawing.Color.Transparent
        Me.rbOrigin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbOrigin.Location = New System.Drawing.Point(229, 11)
        Me.rbOrigin.Name = "rbOrigin"
        Me.rbOrigin.Size = New System.Drawing.Size(61, 20)
        Me.rbOrigin.TabIndex = 112
        Me.rbOrigin.Text = "Origin"
        Me.rbOrigin.UseVisualStyleBackColor = False
        '
        'lblCurrency
        '
        Me.lblCurrency.AutoSize = True
        Me.lblCurrency.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrency.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrency.ForeColor = System.Drawing.Color.Red
        Me.lblCurrency.Location = New System.Drawing.Point(227, 167)
        Me.lblCurrency.Name = "lblCurrency"
        Me.lblCurrency.Size = New System.Drawing.Size(12, 16)
        Me.lblCurrency.TabIndex = 110
        Me.lblCurrency.Text = "."
        '
        'lblAmountDue
        '
        Me.lblAmountDue.BackColor = System.Drawing.Color.Transparent
        Me.lblAmountDue.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblAmountDue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblAmountDue.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmountDue.ForeColor = System.Drawing.Color.Red
        Me.lblAmountDue.Location = New System.Drawing.Point(316, 131)
        Me.lblAmountDue.Name = "lblAmountDue"
        Me.lblAmountDue.Size = New System.Drawing.Size(91, 23)
        Me.lblAmountDue.TabIndex = 109
        Me.lblAmountDue.Text = "0"
        Me.lblAmountDue.Visible = False
        '
        'txtAmountPaid
        '
        Me.txtAmountPaid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountPaid.ForeColor = System.Drawing.Color.Red
        Me.txtAmountPaid.Location = New System.Drawing.Point(116, 162)
        Me.txtAmountPaid.Masked = CType(5, MaskedTextBox.Mask)
        Me.txtAmountPaid.Name = "txtAmountPaid"
        Me.txtAmountPaid.Size = New System.Drawing.Size(106, 26)
        Me.txtAmountPaid.TabIndex = 108
        '
        'lblAmtPaid
        '
        Me.lblAmtPaid.AutoSize = True
        Me.lblAmtPaid.BackColor = System.Drawing.Color.Transparent
        Me.lblAmtPaid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmtPaid.Location = New System.Drawing.Point(30, 166)
        Me.lblAmtPaid.Name = "lblAmtPaid"
        Me.lblAmtPaid.Size = New System.Drawing.Size(80, 14)
        Me.lblAmtPaid.TabIndex = 107
        Me.lblAmtPaid.Text = "Amount Paid:"
        '
        'btnRecord
        '
        Me.btnRecord.Enabled = False
        Me.btnRecord.Location = New System.Drawing.Point(313, 162)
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
        Me.dtpDatePaid.Location = New System.Drawing.Point(116, 129)
        Me.dtpDatePaid.Name = "dtpDatePaid"
        Me.dtpDatePaid.Size = New System.Drawing.Size(133, 20)
        Me.dtpDatePaid.TabIndex = 105
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(49, 131)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 15)
        Me.Label1.TabIndex = 104
        Me.Label1.Text = "Date Paid:"
        '
        'KryptonGroupBox1
        '
        Me.KryptonGroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.KryptonGroupBox1.CaptionStyle = CType(0, ComponentFactory.Krypton.Toolkit.LabelStyle)
        Me.KryptonGroupBox1.GroupBackStyle = CType(67, ComponentFactory.Krypton.Toolkit.PaletteBackStyle)
        Me.KryptonGroupBox1.Location = New System.Drawing.Point(3, 71)
        Me.KryptonGroupBox1.Name = "KryptonGroupBox1"
        Me.KryptonGroupBox1.PaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Silver
        '
        'KryptonGroupBox1.Panel
        '
        Me.KryptonGroupBox1.Panel.Controls.Add(Me.lvFreight)
        Me.KryptonGroupBox1.Size = New System.Drawing.Size(948, 244)
        Me.KryptonGroupBox1.TabIndex = 16
        Me.KryptonGroupBox1.Text = "Freight List"
        Me.KryptonGroupBox1.Values.Heading = "Freight List"
        '
        'pnlRate
        '
        Me.pnlRate.Controls.Add(Me.LinkLabel1)
        Me.pnlRate.Controls.Add(Me.lblRate)
        Me.pnlRate.Controls.Add(Me.KryptonLabel1)
        Me.pnlRate.Location = New System.Drawing.Point(449, 482)
        Me.pnlRate.Name = "pnlRate"
        Me.pnlRate.Size = New System.Drawing.Size(204, 39)
        Me.pnlRate.TabIndex = 137
        Me.pnlRate.Visible = False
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
        'UIAcceptProcessingFee
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(951, 533)
        Me.Controls.Add(Me.pnlRate)
        Me.Controls.Add(Me.KryptonPanel2)
        Me.Controls.Add(Me.KryptonPanel1)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.KryptonGroupBox1)
        Me.Name = "UIAcceptProcessingFee"
        Me.Text = "Accept Admin Fee"
        CType(Me.KryptonPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KryptonPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonPanel1.ResumeLayout(False)
        Me.KryptonPanel1.PerformLayout()
        Me.pnlNewBank.ResumeLayout(False)
        Me.pnlNewBank.PerformLayout()
        CType(Me.pnlMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.pnlPayDetails.ResumeLayout(False)
        Me.pnlPayDetails.PerformLayout()
        Me.pnlCheque.ResumeLayout(False)
        Me.pnlCheque.PerformLayout()
        Me.pnlCashInHand.ResumeLayout(False)
        Me.pnlCashInHand.PerformLayout()
        Me.KryptonGroupBox1.Panel.ResumeLayout(False)
        CType(Me.KryptonGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.KryptonGroupBox1.ResumeLayout(False)
        Me.pnlRate.ResumeLayout(False)
        Me.pnlRate.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvFreight As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lnkLoadPending As System.Windows.Forms.LinkLabel
    Friend WithEvents KryptonPanel1 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSearch As System.Windows.Forms.TextBox
    Friend WithEvents lnkFreightDoc As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkNewFreight As System.Windows.Forms.LinkLabel
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnRefresh As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents pnlNewBank As System.Windows.Forms.Panel
    Friend WithEvents lnkBank As System.Windows.Forms.LinkLabel
    Friend WithEvents pnlMain As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblCurrency As System.Windows.Forms.Label
    Friend WithEvents lblAmountDue As System.Windows.Forms.Label
    Friend WithEvents txtAmountPaid As MaskedTextBox.MaskedTextBox
    Friend WithEvents lblAmtPaid As System.Windows.Forms.Label
    Friend WithEvents btnRecord As System.Windows.Forms.Button
    Friend WithEvents dtpDatePaid As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnlCashInHand As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblCashInHand As System.Windows.Forms.Label
    Friend WithEvents cboCashTransfer As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCashTransfer As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pnlCheque As System.Windows.Forms.Panel
    Friend WithEvents txtChequeNo As MaskedTextBox.MaskedTextBox
    Friend WithEvents cboCashBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents KryptonGroupBox1 As ComponentFactory.Krypton.Toolkit.KryptonGroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents rbDestination As System.Windows.Forms.RadioButton
    Friend WithEvents rbOrigin As System.Windows.Forms.RadioButton
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents pnlPayDetails As System.Windows.Forms.Panel
    Friend WithEvents pnlRate As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblRate As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
End Class
