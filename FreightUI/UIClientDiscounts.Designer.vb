<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UIClientDiscounts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UIClientDiscounts))
        Me.lblTotalDue = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.lblTotalInvAmt = New System.Windows.Forms.Label()
        Me.tpOpenInvoice = New Janus.Windows.UI.Tab.UITabPage()
        Me.lvInvoiceDetails = New BrightIdeasSoftware.ObjectListView()
        Me.OlvColumn59 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn60 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn64 = New BrightIdeasSoftware.OLVColumn()
        Me.OlvColumn4 = New BrightIdeasSoftware.OLVColumn()
        Me.lvDiscounts = New System.Windows.Forms.ListView()
        Me.ColumnHeader16 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader17 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lblInvoiceDiscount = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblInvoiceID = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.UiTab1 = New Janus.Windows.UI.Tab.UITab()
        Me.lvResults = New System.Windows.Forms.ListView()
        Me.ColumnHeader8 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lvCreditpayments = New System.Windows.Forms.ListView()
        Me.ColumnHeader12 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader13 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader14 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader15 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblPayId = New System.Windows.Forms.Label()
        Me.lblPreviouscredit = New System.Windows.Forms.Label()
        Me.lblInvoiceNo = New System.Windows.Forms.Label()
        Me.lblOHseID = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblClientId = New System.Windows.Forms.Label()
        Me.lnkCustomerCredits = New System.Windows.Forms.LinkLabel()
        Me.pnlPrevoiuscredits = New System.Windows.Forms.Panel()
        Me.lblID = New System.Windows.Forms.Label()
        Me.StiGroupBox1 = New Stimulsoft.Controls.StiGroupBox()
        Me.lblTotalInvDue = New System.Windows.Forms.Label()
        Me.lblTotalDiscount = New System.Windows.Forms.Label()
        Me.lblTotalDueTxt = New System.Windows.Forms.Label()
        Me.lblTotalDiscTxt = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblCredits = New System.Windows.Forms.Label()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.lblCur = New System.Windows.Forms.Label()
        Me.lblAmtPaid = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblTotalInvoiceDue = New System.Windows.Forms.Label()
        Me.pnlAmountDue = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblOldAmountdue = New System.Windows.Forms.Label()
        Me.lblClientNo = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.dtpDatePaid = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lblInvoiceAmount = New System.Windows.Forms.Label()
        Me.pnlAmountpaid = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblAmountPaid = New System.Windows.Forms.Label()
        Me.txtAmountPaid = New MaskedTextBox.MaskedTextBox()
        Me.btnAdd = New Stimulsoft.Controls.StiButton()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cboCurrency = New Stimulsoft.Controls.StiComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboClient = New Stimulsoft.Controls.StiComboBox()
        Me.lblCboClientName = New System.Windows.Forms.Label()
        Me.KryptonHeader1 = New ComponentFactory.Krypton.Toolkit.KryptonHeader()
        Me.cboDiscountAccount = New Stimulsoft.Controls.StiComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.cboAccountsReceivable = New Stimulsoft.Controls.StiComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.tpOpenInvoice.SuspendLayout()
        CType(Me.lvInvoiceDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiTab1.SuspendLayout()
        Me.pnlPrevoiuscredits.SuspendLayout()
        Me.StiGroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.pnlAmountDue.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnlAmountpaid.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTotalDue
        '
        Me.lblTotalDue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalDue.Location = New System.Drawing.Point(258, 118)
        Me.lblTotalDue.Name = "lblTotalDue"
        Me.lblTotalDue.Size = New System.Drawing.Size(140, 23)
        Me.lblTotalDue.TabIndex = 76
        '
        'lblMessage
        '
        Me.lblMessage.BackColor = System.Drawing.Color.Transparent
        Me.lblMessage.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.Red
        Me.lblMessage.Location = New System.Drawing.Point(169, 362)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(213, 20)
        Me.lblMessage.TabIndex = 73
        Me.lblMessage.Text = "."
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblTotalInvAmt
        '
        Me.lblTotalInvAmt.AutoSize = True
        Me.lblTotalInvAmt.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalInvAmt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalInvAmt.Location = New System.Drawing.Point(167, 120)
        Me.lblTotalInvAmt.Name = "lblTotalInvAmt"
        Me.lblTotalInvAmt.Size = New System.Drawing.Size(84, 15)
        Me.lblTotalInvAmt.TabIndex = 76
        Me.lblTotalInvAmt.Text = "Total Amount:"
        '
        'tpOpenInvoice
        '
        Me.tpOpenInvoice.Controls.Add(Me.lvInvoiceDetails)
        Me.tpOpenInvoice.Controls.Add(Me.lvDiscounts)
        Me.tpOpenInvoice.Controls.Add(Me.lblTotalDue)
        Me.tpOpenInvoice.Controls.Add(Me.lblInvoiceDiscount)
        Me.tpOpenInvoice.Controls.Add(Me.Label13)
        Me.tpOpenInvoice.Controls.Add(Me.lblTotalInvAmt)
        Me.tpOpenInvoice.Controls.Add(Me.Label14)
        Me.tpOpenInvoice.Controls.Add(Me.lblInvoiceID)
        Me.tpOpenInvoice.Controls.Add(Me.Label3)
        Me.tpOpenInvoice.Controls.Add(Me.txtNotes)
        Me.tpOpenInvoice.Location = New System.Drawing.Point(1, 21)
        Me.tpOpenInvoice.Name = "tpOpenInvoice"
        Me.tpOpenInvoice.Size = New System.Drawing.Size(474, 249)
        Me.tpOpenInvoice.TabIndex = 0
        Me.tpOpenInvoice.Text = "Open Invoices"
        '
        'lvInvoiceDetails
        '
        Me.lvInvoiceDetails.AllColumns.Add(Me.OlvColumn59)
        Me.lvInvoiceDetails.AllColumns.Add(Me.OlvColumn60)
        Me.lvInvoiceDetails.AllColumns.Add(Me.OlvColumn64)
        Me.lvInvoiceDetails.AllColumns.Add(Me.OlvColumn4)
        Me.lvInvoiceDetails.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvInvoiceDetails.CellEditUseWholeCell = False
        Me.lvInvoiceDetails.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.OlvColumn59, Me.OlvColumn60, Me.OlvColumn64, Me.OlvColumn4})
        Me.lvInvoiceDetails.Cursor = System.Windows.Forms.Cursors.Default
        Me.lvInvoiceDetails.FullRowSelect = True
        Me.lvInvoiceDetails.GridLines = True
        Me.lvInvoiceDetails.HideSelection = False
        Me.lvInvoiceDetails.HighlightBackgroundColor = System.Drawing.Color.Empty
        Me.lvInvoiceDetails.HighlightForegroundColor = System.Drawing.Color.Empty
        Me.lvInvoiceDetails.Location = New System.Drawing.Point(3, 3)
        Me.lvInvoiceDetails.Name = "lvInvoiceDetails"
        Me.lvInvoiceDetails.Size = New System.Drawing.Size(467, 111)
        Me.lvInvoiceDetails.TabIndex = 136
        Me.lvInvoiceDetails.UseCompatibleStateImageBehavior = False
        Me.lvInvoiceDetails.View = System.Windows.Forms.View.Details
        '
        'OlvColumn59
        '
        Me.OlvColumn59.AspectName = "Currency.currencysymbol"
        Me.OlvColumn59.IsEditable = False
        Me.OlvColumn59.Text = "CUR."
        Me.OlvColumn59.Width = 30
        '
        'OlvColumn60
        '
        Me.OlvColumn60.AspectName = "invoicenumber"
        Me.OlvColumn60.Text = "INV. NO."
        Me.OlvColumn60.Width = 138
        '
        'OlvColumn64
        '
        Me.OlvColumn64.AspectName = "norrarix.billoflading"
        Me.OlvColumn64.IsEditable = False
        Me.OlvColumn64.Text = "BOL"
        Me.OlvColumn64.Width = 150
        '
        'OlvColumn4
        '
        Me.OlvColumn4.AspectName = "amoundue"
        Me.OlvColumn4.IsEditable = False
        Me.OlvColumn4.Text = "AMT DUE"
        Me.OlvColumn4.Width = 125
        '
        'lvDiscounts
        '
        Me.lvDiscounts.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader16, Me.ColumnHeader17})
        Me.lvDiscounts.FullRowSelect = True
        Me.lvDiscounts.GridLines = True
        Me.lvDiscounts.HideSelection = False
        Me.lvDiscounts.Location = New System.Drawing.Point(1, 164)
        Me.lvDiscounts.Name = "lvDiscounts"
        Me.lvDiscounts.Size = New System.Drawing.Size(398, 61)
        Me.lvDiscounts.TabIndex = 77
        Me.lvDiscounts.UseCompatibleStateImageBehavior = False
        Me.lvDiscounts.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "Discount Date"
        Me.ColumnHeader16.Width = 141
        '
        'ColumnHeader17
        '
        Me.ColumnHeader17.Text = "Discount Amount"
        Me.ColumnHeader17.Width = 114
        '
        'lblInvoiceDiscount
        '
        Me.lblInvoiceDiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvoiceDiscount.Location = New System.Drawing.Point(144, 228)
        Me.lblInvoiceDiscount.Name = "lblInvoiceDiscount"
        Me.lblInvoiceDiscount.Size = New System.Drawing.Size(117, 15)
        Me.lblInvoiceDiscount.TabIndex = 76
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(1, 120)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(47, 13)
        Me.Label13.TabIndex = 75
        Me.Label13.Text = "NOTES:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(294, 148)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(61, 13)
        Me.Label14.TabIndex = 72
        Me.Label14.Text = "lblInvoiceId"
        Me.Label14.Visible = False
        '
        'lblInvoiceID
        '
        Me.lblInvoiceID.AutoSize = True
        Me.lblInvoiceID.Location = New System.Drawing.Point(361, 148)
        Me.lblInvoiceID.Name = "lblInvoiceID"
        Me.lblInvoiceID.Size = New System.Drawing.Size(13, 13)
        Me.lblInvoiceID.TabIndex = 72
        Me.lblInvoiceID.Text = "0"
        Me.lblInvoiceID.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(37, 228)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 15)
        Me.Label3.TabIndex = 76
        Me.Label3.Text = "Invoice Discount:"
        '
        'txtNotes
        '
        Me.txtNotes.BackColor = System.Drawing.Color.White
        Me.txtNotes.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNotes.Location = New System.Drawing.Point(51, 120)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ReadOnly = True
        Me.txtNotes.Size = New System.Drawing.Size(110, 38)
        Me.txtNotes.TabIndex = 74
        '
        'UiTab1
        '
        Me.UiTab1.Controls.Add(Me.tpOpenInvoice)
        Me.UiTab1.Location = New System.Drawing.Point(9, 6)
        Me.UiTab1.Name = "UiTab1"
        Me.UiTab1.SelectedIndex = 0
        Me.UiTab1.Size = New System.Drawing.Size(476, 271)
        Me.UiTab1.TabIndex = 74
        Me.UiTab1.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tpOpenInvoice})
        Me.UiTab1.VisualStyle = Janus.Windows.UI.Tab.TabVisualStyle.Office2003
        '
        'lvResults
        '
        Me.lvResults.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader8, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader5})
        Me.lvResults.FullRowSelect = True
        Me.lvResults.GridLines = True
        Me.lvResults.HideSelection = False
        Me.lvResults.Location = New System.Drawing.Point(3, 3)
        Me.lvResults.MultiSelect = False
        Me.lvResults.Name = "lvResults"
        Me.lvResults.Size = New System.Drawing.Size(384, 152)
        Me.lvResults.TabIndex = 4
        Me.lvResults.UseCompatibleStateImageBehavior = False
        Me.lvResults.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Invoice Number"
        Me.ColumnHeader8.Width = 93
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "House Bill of Lading"
        Me.ColumnHeader1.Width = 115
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Invoice Amount"
        Me.ColumnHeader2.Width = 97
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = " Amount Due"
        Me.ColumnHeader3.Width = 105
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Amount Paid"
        Me.ColumnHeader5.Width = 107
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Location = New System.Drawing.Point(3, 171)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(108, 13)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "Last ten (10) deposits"
        '
        'lvCreditpayments
        '
        Me.lvCreditpayments.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader12, Me.ColumnHeader13, Me.ColumnHeader14, Me.ColumnHeader15})
        Me.lvCreditpayments.FullRowSelect = True
        Me.lvCreditpayments.GridLines = True
        Me.lvCreditpayments.HideSelection = False
        Me.lvCreditpayments.Location = New System.Drawing.Point(2, 1)
        Me.lvCreditpayments.MultiSelect = False
        Me.lvCreditpayments.Name = "lvCreditpayments"
        Me.lvCreditpayments.Size = New System.Drawing.Size(385, 165)
        Me.lvCreditpayments.TabIndex = 5
        Me.lvCreditpayments.UseCompatibleStateImageBehavior = False
        Me.lvCreditpayments.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Number"
        Me.ColumnHeader12.Width = 93
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "Amount"
        Me.ColumnHeader13.Width = 76
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Payment Mode"
        Me.ColumnHeader14.Width = 97
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "Date Paid"
        Me.ColumnHeader15.Width = 105
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(3, 6)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(139, 14)
        Me.Label18.TabIndex = 73
        Me.Label18.Text = "Client's previous credit:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(181, 31)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(42, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Inv No:"
        '
        'lblPayId
        '
        Me.lblPayId.AutoSize = True
        Me.lblPayId.Location = New System.Drawing.Point(304, 31)
        Me.lblPayId.Name = "lblPayId"
        Me.lblPayId.Size = New System.Drawing.Size(34, 13)
        Me.lblPayId.TabIndex = 72
        Me.lblPayId.Text = "PayId"
        Me.lblPayId.Visible = False
        '
        'lblPreviouscredit
        '
        Me.lblPreviouscredit.AutoSize = True
        Me.lblPreviouscredit.Location = New System.Drawing.Point(143, 6)
        Me.lblPreviouscredit.Name = "lblPreviouscredit"
        Me.lblPreviouscredit.Size = New System.Drawing.Size(13, 13)
        Me.lblPreviouscredit.TabIndex = 73
        Me.lblPreviouscredit.Text = "0"
        '
        'lblInvoiceNo
        '
        Me.lblInvoiceNo.AutoSize = True
        Me.lblInvoiceNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvoiceNo.ForeColor = System.Drawing.Color.Blue
        Me.lblInvoiceNo.Location = New System.Drawing.Point(224, 30)
        Me.lblInvoiceNo.Name = "lblInvoiceNo"
        Me.lblInvoiceNo.Size = New System.Drawing.Size(62, 15)
        Me.lblInvoiceNo.TabIndex = 8
        Me.lblInvoiceNo.Text = "InvoiceNo"
        '
        'lblOHseID
        '
        Me.lblOHseID.AutoSize = True
        Me.lblOHseID.Location = New System.Drawing.Point(74, 7)
        Me.lblOHseID.Name = "lblOHseID"
        Me.lblOHseID.Size = New System.Drawing.Size(13, 13)
        Me.lblOHseID.TabIndex = 72
        Me.lblOHseID.Text = "0"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(117, 13)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 13)
        Me.Label12.TabIndex = 72
        Me.Label12.Text = "clientid"
        '
        'lblClientId
        '
        Me.lblClientId.AutoSize = True
        Me.lblClientId.Location = New System.Drawing.Point(117, 32)
        Me.lblClientId.Name = "lblClientId"
        Me.lblClientId.Size = New System.Drawing.Size(40, 13)
        Me.lblClientId.TabIndex = 72
        Me.lblClientId.Text = "clientid"
        '
        'lnkCustomerCredits
        '
        Me.lnkCustomerCredits.AutoSize = True
        Me.lnkCustomerCredits.Location = New System.Drawing.Point(7, 286)
        Me.lnkCustomerCredits.Name = "lnkCustomerCredits"
        Me.lnkCustomerCredits.Size = New System.Drawing.Size(86, 13)
        Me.lnkCustomerCredits.TabIndex = 76
        Me.lnkCustomerCredits.TabStop = True
        Me.lnkCustomerCredits.Text = "Customer Credits"
        '
        'pnlPrevoiuscredits
        '
        Me.pnlPrevoiuscredits.Controls.Add(Me.Label18)
        Me.pnlPrevoiuscredits.Controls.Add(Me.lblPreviouscredit)
        Me.pnlPrevoiuscredits.Location = New System.Drawing.Point(8, 360)
        Me.pnlPrevoiuscredits.Name = "pnlPrevoiuscredits"
        Me.pnlPrevoiuscredits.Size = New System.Drawing.Size(280, 22)
        Me.pnlPrevoiuscredits.TabIndex = 75
        '
        'lblID
        '
        Me.lblID.AutoSize = True
        Me.lblID.Location = New System.Drawing.Point(294, 342)
        Me.lblID.Name = "lblID"
        Me.lblID.Size = New System.Drawing.Size(13, 13)
        Me.lblID.TabIndex = 72
        Me.lblID.Text = "0"
        Me.lblID.Visible = False
        '
        'StiGroupBox1
        '
        Me.StiGroupBox1.Controls.Add(Me.lnkCustomerCredits)
        Me.StiGroupBox1.Controls.Add(Me.lblTotalInvDue)
        Me.StiGroupBox1.Controls.Add(Me.lblTotalDiscount)
        Me.StiGroupBox1.Controls.Add(Me.lblMessage)
        Me.StiGroupBox1.Controls.Add(Me.UiTab1)
        Me.StiGroupBox1.Controls.Add(Me.lblTotalDueTxt)
        Me.StiGroupBox1.Controls.Add(Me.lblTotalDiscTxt)
        Me.StiGroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.StiGroupBox1.Location = New System.Drawing.Point(411, 35)
        Me.StiGroupBox1.Name = "StiGroupBox1"
        Me.StiGroupBox1.Padding = New System.Windows.Forms.Padding(6, 17, 6, 6)
        Me.StiGroupBox1.Size = New System.Drawing.Size(485, 357)
        Me.StiGroupBox1.TabIndex = 75
        '
        'lblTotalInvDue
        '
        Me.lblTotalInvDue.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalInvDue.Location = New System.Drawing.Point(279, 310)
        Me.lblTotalInvDue.Name = "lblTotalInvDue"
        Me.lblTotalInvDue.Size = New System.Drawing.Size(117, 23)
        Me.lblTotalInvDue.TabIndex = 76
        '
        'lblTotalDiscount
        '
        Me.lblTotalDiscount.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalDiscount.Location = New System.Drawing.Point(279, 286)
        Me.lblTotalDiscount.Name = "lblTotalDiscount"
        Me.lblTotalDiscount.Size = New System.Drawing.Size(117, 23)
        Me.lblTotalDiscount.TabIndex = 76
        '
        'lblTotalDueTxt
        '
        Me.lblTotalDueTxt.AutoSize = True
        Me.lblTotalDueTxt.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalDueTxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalDueTxt.Location = New System.Drawing.Point(107, 313)
        Me.lblTotalDueTxt.Name = "lblTotalDueTxt"
        Me.lblTotalDueTxt.Size = New System.Drawing.Size(109, 15)
        Me.lblTotalDueTxt.TabIndex = 76
        Me.lblTotalDueTxt.Text = "Total Amount Due:"
        '
        'lblTotalDiscTxt
        '
        Me.lblTotalDiscTxt.AutoSize = True
        Me.lblTotalDiscTxt.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalDiscTxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalDiscTxt.Location = New System.Drawing.Point(126, 286)
        Me.lblTotalDiscTxt.Name = "lblTotalDiscTxt"
        Me.lblTotalDiscTxt.Size = New System.Drawing.Size(90, 15)
        Me.lblTotalDiscTxt.TabIndex = 76
        Me.lblTotalDiscTxt.Text = "Total Discount:"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.lblInvoiceNo)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.lblPayId)
        Me.Panel1.Controls.Add(Me.lblOHseID)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.lblClientId)
        Me.Panel1.Location = New System.Drawing.Point(313, 338)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(92, 26)
        Me.Panel1.TabIndex = 74
        Me.Panel1.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 7)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 13)
        Me.Label11.TabIndex = 72
        Me.Label11.Text = "lblOHseId"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(11, 343)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(137, 14)
        Me.Label16.TabIndex = 73
        Me.Label16.Text = "Client's available credit:"
        '
        'lblCredits
        '
        Me.lblCredits.AutoSize = True
        Me.lblCredits.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCredits.ForeColor = System.Drawing.Color.Red
        Me.lblCredits.Location = New System.Drawing.Point(151, 343)
        Me.lblCredits.Name = "lblCredits"
        Me.lblCredits.Size = New System.Drawing.Size(13, 14)
        Me.lblCredits.TabIndex = 73
        Me.lblCredits.Text = "0"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "File.ico")
        Me.ImageList1.Images.SetKeyName(1, "Yes.ico")
        '
        'pnlMain
        '
        Me.pnlMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMain.Controls.Add(Me.lblCur)
        Me.pnlMain.Controls.Add(Me.lblAmtPaid)
        Me.pnlMain.Controls.Add(Me.Panel3)
        Me.pnlMain.Controls.Add(Me.pnlAmountDue)
        Me.pnlMain.Controls.Add(Me.lblClientNo)
        Me.pnlMain.Controls.Add(Me.Label17)
        Me.pnlMain.Controls.Add(Me.dtpDatePaid)
        Me.pnlMain.Controls.Add(Me.Label10)
        Me.pnlMain.Controls.Add(Me.Panel2)
        Me.pnlMain.Controls.Add(Me.pnlAmountpaid)
        Me.pnlMain.Controls.Add(Me.txtAmountPaid)
        Me.pnlMain.Controls.Add(Me.btnAdd)
        Me.pnlMain.Enabled = False
        Me.pnlMain.Location = New System.Drawing.Point(3, 72)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(396, 227)
        Me.pnlMain.TabIndex = 11
        '
        'lblCur
        '
        Me.lblCur.AutoSize = True
        Me.lblCur.Location = New System.Drawing.Point(356, 150)
        Me.lblCur.Name = "lblCur"
        Me.lblCur.Size = New System.Drawing.Size(22, 13)
        Me.lblCur.TabIndex = 81
        Me.lblCur.Text = "cur"
        Me.lblCur.Visible = False
        '
        'lblAmtPaid
        '
        Me.lblAmtPaid.AutoSize = True
        Me.lblAmtPaid.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmtPaid.Location = New System.Drawing.Point(24, 143)
        Me.lblAmtPaid.Name = "lblAmtPaid"
        Me.lblAmtPaid.Size = New System.Drawing.Size(102, 14)
        Me.lblAmtPaid.TabIndex = 80
        Me.lblAmtPaid.Text = "Discount Amount"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.lblTotalInvoiceDue)
        Me.Panel3.Location = New System.Drawing.Point(10, 105)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(351, 32)
        Me.Panel3.TabIndex = 76
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(14, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(156, 14)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "Amount Due less discount:"
        '
        'lblTotalInvoiceDue
        '
        Me.lblTotalInvoiceDue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTotalInvoiceDue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTotalInvoiceDue.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotalInvoiceDue.ForeColor = System.Drawing.Color.Red
        Me.lblTotalInvoiceDue.Location = New System.Drawing.Point(174, 4)
        Me.lblTotalInvoiceDue.Name = "lblTotalInvoiceDue"
        Me.lblTotalInvoiceDue.Size = New System.Drawing.Size(172, 23)
        Me.lblTotalInvoiceDue.TabIndex = 72
        Me.lblTotalInvoiceDue.Text = "0"
        '
        'pnlAmountDue
        '
        Me.pnlAmountDue.Controls.Add(Me.Label2)
        Me.pnlAmountDue.Controls.Add(Me.lblOldAmountdue)
        Me.pnlAmountDue.Location = New System.Drawing.Point(4, 32)
        Me.pnlAmountDue.Name = "pnlAmountDue"
        Me.pnlAmountDue.Size = New System.Drawing.Size(208, 32)
        Me.pnlAmountDue.TabIndex = 76
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 14)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Amount Due:"
        '
        'lblOldAmountdue
        '
        Me.lblOldAmountdue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblOldAmountdue.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblOldAmountdue.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOldAmountdue.ForeColor = System.Drawing.Color.Red
        Me.lblOldAmountdue.Location = New System.Drawing.Point(96, 4)
        Me.lblOldAmountdue.Name = "lblOldAmountdue"
        Me.lblOldAmountdue.Size = New System.Drawing.Size(105, 23)
        Me.lblOldAmountdue.TabIndex = 72
        Me.lblOldAmountdue.Text = "0"
        '
        'lblClientNo
        '
        Me.lblClientNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClientNo.ForeColor = System.Drawing.Color.Red
        Me.lblClientNo.Location = New System.Drawing.Point(118, 9)
        Me.lblClientNo.Name = "lblClientNo"
        Me.lblClientNo.Size = New System.Drawing.Size(87, 14)
        Me.lblClientNo.TabIndex = 73
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(15, 9)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(99, 14)
        Me.Label17.TabIndex = 73
        Me.Label17.Text = "Client's Number:"
        '
        'dtpDatePaid
        '
        Me.dtpDatePaid.CustomFormat = "ddd, dd MMM yyyy"
        Me.dtpDatePaid.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDatePaid.Location = New System.Drawing.Point(117, 80)
        Me.dtpDatePaid.Name = "dtpDatePaid"
        Me.dtpDatePaid.Size = New System.Drawing.Size(130, 20)
        Me.dtpDatePaid.TabIndex = 79
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(52, 83)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 14)
        Me.Label10.TabIndex = 78
        Me.Label10.Text = "Date Paid:"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.lblInvoiceAmount)
        Me.Panel2.Location = New System.Drawing.Point(218, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(173, 28)
        Me.Panel2.TabIndex = 74
        Me.Panel2.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(3, 6)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(84, 13)
        Me.Label19.TabIndex = 73
        Me.Label19.Text = "Invoice Amount:"
        '
        'lblInvoiceAmount
        '
        Me.lblInvoiceAmount.AutoSize = True
        Me.lblInvoiceAmount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvoiceAmount.ForeColor = System.Drawing.Color.Blue
        Me.lblInvoiceAmount.Location = New System.Drawing.Point(91, 6)
        Me.lblInvoiceAmount.Name = "lblInvoiceAmount"
        Me.lblInvoiceAmount.Size = New System.Drawing.Size(14, 15)
        Me.lblInvoiceAmount.TabIndex = 73
        Me.lblInvoiceAmount.Text = "0"
        '
        'pnlAmountpaid
        '
        Me.pnlAmountpaid.Controls.Add(Me.Label4)
        Me.pnlAmountpaid.Controls.Add(Me.lblAmountPaid)
        Me.pnlAmountpaid.Location = New System.Drawing.Point(219, 32)
        Me.pnlAmountpaid.Name = "pnlAmountpaid"
        Me.pnlAmountpaid.Size = New System.Drawing.Size(172, 28)
        Me.pnlAmountpaid.TabIndex = 74
        Me.pnlAmountpaid.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 13)
        Me.Label4.TabIndex = 73
        Me.Label4.Text = "Amount Paid:"
        '
        'lblAmountPaid
        '
        Me.lblAmountPaid.AutoSize = True
        Me.lblAmountPaid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAmountPaid.ForeColor = System.Drawing.Color.Blue
        Me.lblAmountPaid.Location = New System.Drawing.Point(73, 6)
        Me.lblAmountPaid.Name = "lblAmountPaid"
        Me.lblAmountPaid.Size = New System.Drawing.Size(14, 15)
        Me.lblAmountPaid.TabIndex = 73
        Me.lblAmountPaid.Text = "0"
        '
        'txtAmountPaid
        '
        Me.txtAmountPaid.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountPaid.ForeColor = System.Drawing.Color.Red
        Me.txtAmountPaid.Location = New System.Drawing.Point(184, 143)
        Me.txtAmountPaid.Masked = MaskedTextBox.Mask.CUR
        Me.txtAmountPaid.Name = "txtAmountPaid"
        Me.txtAmountPaid.Size = New System.Drawing.Size(163, 26)
        Me.txtAmountPaid.TabIndex = 38
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Enabled = False
        Me.btnAdd.Image = CType(resources.GetObject("btnAdd.Image"), System.Drawing.Image)
        Me.btnAdd.ImageIndex = 1
        Me.btnAdd.ImageList = Me.ImageList1
        Me.btnAdd.Location = New System.Drawing.Point(184, 181)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(163, 31)
        Me.btnAdd.TabIndex = 68
        Me.btnAdd.Text = "&Give Discount"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cboCurrency)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.pnlMain)
        Me.GroupBox1.Controls.Add(Me.cboClient)
        Me.GroupBox1.Controls.Add(Me.lblCboClientName)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 29)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(405, 307)
        Me.GroupBox1.TabIndex = 74
        Me.GroupBox1.TabStop = False
        '
        'cboCurrency
        '
        Me.cboCurrency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCurrency.ForeColor = System.Drawing.Color.Red
        Me.cboCurrency.FormattingEnabled = True
        Me.cboCurrency.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboCurrency.Location = New System.Drawing.Point(97, 15)
        Me.cboCurrency.Name = "cboCurrency"
        Me.cboCurrency.Size = New System.Drawing.Size(82, 21)
        Me.cboCurrency.TabIndex = 76
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(28, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 15)
        Me.Label1.TabIndex = 77
        Me.Label1.Text = "Currency:"
        '
        'cboClient
        '
        Me.cboClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClient.FormattingEnabled = True
        Me.cboClient.Location = New System.Drawing.Point(97, 45)
        Me.cboClient.Name = "cboClient"
        Me.cboClient.Size = New System.Drawing.Size(302, 21)
        Me.cboClient.TabIndex = 7
        '
        'lblCboClientName
        '
        Me.lblCboClientName.AutoSize = True
        Me.lblCboClientName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCboClientName.Location = New System.Drawing.Point(5, 47)
        Me.lblCboClientName.Name = "lblCboClientName"
        Me.lblCboClientName.Size = New System.Drawing.Size(88, 15)
        Me.lblCboClientName.TabIndex = 6
        Me.lblCboClientName.Text = "Choose Client:"
        '
        'KryptonHeader1
        '
        Me.KryptonHeader1.Dock = System.Windows.Forms.DockStyle.Top
        Me.KryptonHeader1.Location = New System.Drawing.Point(0, 0)
        Me.KryptonHeader1.Name = "KryptonHeader1"
        Me.KryptonHeader1.Size = New System.Drawing.Size(896, 31)
        Me.KryptonHeader1.TabIndex = 76
        Me.KryptonHeader1.Values.Description = "Give customer discounts"
        Me.KryptonHeader1.Values.Heading = "Customer Discounts"
        Me.KryptonHeader1.Values.Image = Nothing
        '
        'cboDiscountAccount
        '
        Me.cboDiscountAccount.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDiscountAccount.ForeColor = System.Drawing.Color.Red
        Me.cboDiscountAccount.FormattingEnabled = True
        Me.cboDiscountAccount.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboDiscountAccount.Location = New System.Drawing.Point(139, 398)
        Me.cboDiscountAccount.Name = "cboDiscountAccount"
        Me.cboDiscountAccount.Size = New System.Drawing.Size(383, 21)
        Me.cboDiscountAccount.TabIndex = 151
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(17, 399)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(120, 16)
        Me.Label25.TabIndex = 150
        Me.Label25.Text = "Discount Account:"
        '
        'cboAccountsReceivable
        '
        Me.cboAccountsReceivable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAccountsReceivable.ForeColor = System.Drawing.Color.Red
        Me.cboAccountsReceivable.FormattingEnabled = True
        Me.cboAccountsReceivable.Items.AddRange(New Object() {"Charge", "Disbursement"})
        Me.cboAccountsReceivable.Location = New System.Drawing.Point(139, 430)
        Me.cboAccountsReceivable.Name = "cboAccountsReceivable"
        Me.cboAccountsReceivable.Size = New System.Drawing.Size(383, 21)
        Me.cboAccountsReceivable.TabIndex = 153
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(0, 432)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(137, 16)
        Me.Label22.TabIndex = 152
        Me.Label22.Text = "Account Receivable:"
        '
        'UIClientDiscounts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(896, 458)
        Me.Controls.Add(Me.cboAccountsReceivable)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.cboDiscountAccount)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.StiGroupBox1)
        Me.Controls.Add(Me.pnlPrevoiuscredits)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.KryptonHeader1)
        Me.Controls.Add(Me.lblID)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.lblCredits)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "UIClientDiscounts"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Client Discounts"
        Me.tpOpenInvoice.ResumeLayout(False)
        Me.tpOpenInvoice.PerformLayout()
        CType(Me.lvInvoiceDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiTab1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiTab1.ResumeLayout(False)
        Me.pnlPrevoiuscredits.ResumeLayout(False)
        Me.pnlPrevoiuscredits.PerformLayout()
        Me.StiGroupBox1.ResumeLayout(False)
        Me.StiGroupBox1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.pnlAmountDue.ResumeLayout(False)
        Me.pnlAmountDue.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnlAmountpaid.ResumeLayout(False)
        Me.pnlAmountpaid.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTotalDue As System.Windows.Forms.Label
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents lblTotalInvAmt As System.Windows.Forms.Label
    Friend WithEvents tpOpenInvoice As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblInvoiceID As System.Windows.Forms.Label
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents UiTab1 As Janus.Windows.UI.Tab.UITab
    Friend WithEvents lvResults As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lvCreditpayments As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblPayId As System.Windows.Forms.Label
    Friend WithEvents lblPreviouscredit As System.Windows.Forms.Label
    Friend WithEvents lblInvoiceNo As System.Windows.Forms.Label
    Friend WithEvents lblOHseID As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblClientId As System.Windows.Forms.Label
    Friend WithEvents lnkCustomerCredits As System.Windows.Forms.LinkLabel
    Friend WithEvents pnlPrevoiuscredits As System.Windows.Forms.Panel
    Friend WithEvents lblID As System.Windows.Forms.Label
    Friend WithEvents StiGroupBox1 As Stimulsoft.Controls.StiGroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblCredits As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents lblAmtPaid As System.Windows.Forms.Label
    Friend WithEvents pnlAmountDue As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblOldAmountdue As System.Windows.Forms.Label
    Friend WithEvents lblClientNo As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents dtpDatePaid As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents lblInvoiceAmount As System.Windows.Forms.Label
    Friend WithEvents pnlAmountpaid As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblAmountPaid As System.Windows.Forms.Label
    Friend WithEvents txtAmountPaid As MaskedTextBox.MaskedTextBox
    Friend WithEvents btnAdd As Stimulsoft.Controls.StiButton
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cboClient As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCboClientName As System.Windows.Forms.Label
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents lvDiscounts As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader16 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader17 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lblTotalInvDue As System.Windows.Forms.Label
    Friend WithEvents lblTotalDiscount As System.Windows.Forms.Label
    Friend WithEvents lblTotalDueTxt As System.Windows.Forms.Label
    Friend WithEvents lblTotalDiscTxt As System.Windows.Forms.Label
    Friend WithEvents lblInvoiceDiscount As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblTotalInvoiceDue As System.Windows.Forms.Label
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboDiscountAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents cboAccountsReceivable As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblCur As System.Windows.Forms.Label
    Friend WithEvents lvInvoiceDetails As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn59 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn60 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn64 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
End Class
