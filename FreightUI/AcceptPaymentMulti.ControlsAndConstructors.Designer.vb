Partial Class AcceptPaymentMulti
    Inherits System.Windows.Forms.Form

    Friend WithEvents OlvColumn15 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn16 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn17 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn18 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents lblCurrency As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents cboCreditAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblAccountDep As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnCurRate As System.Windows.Forms.Button
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboWitholdingTaxAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents cboDepositAccount As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtDrForexRate As MaskedTextBox.MaskedTextBox
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtBillCurRate As MaskedTextBox.MaskedTextBox
    Friend WithEvents chkbxUseAmtDueAsWHT As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents OlvColumn6 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cboHouseBL As Stimulsoft.Controls.StiComboBox

    Public Sub New()
        auser = New LansaVex.User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
        creditFlag = False
        invoicetype = ""
        HseFound = False
        depositpayment = 0D
        _intoBankIdCheque = 0
        _intoBankIDCash = 0
        discounttotal = 0D
        invoicediscount = 0D
        CurRate = 1D
        CurSymbol = ""
        curName = ""
        invid = 0
        payOnAc = False
        clid = 0
        aWhtClient = False
        crNoteDrAccountItemID = 0
        crNoteOldAmount = 0D
        AccountName = ""
        accountItemName = ""
        DrAccountID = 0
        DrAccountItemID = 0
        bankID = 0
        DraccType = ""
        TotalDue = 0D
        depAmount = 0D
        ToDepAmt = 0D
        FromDepAmt = 0D
        creditNoteAmt = 0D
        taxTableID = 0
        tottax = 0D
        crNoteChargeAmt = 0D
        crNoteTax = 0D
        hse = New LansaVex.norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
        dayClosed = False
        _whtAmt = 0D
        totalDiscount = 0D
        cb = New loadsticombos()
        InvoiceId = 0
        init = ""
        hseBL = ""
        TotalCredits = 0D
        InitializeComponent()
        loadclients()
    End Sub

    Public Sub New(ByVal pclientid As Integer, ByVal _clientname As String)
        auser = New LansaVex.User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
        creditFlag = False
        invoicetype = ""
        HseFound = False
        depositpayment = 0D
        _intoBankIdCheque = 0
        _intoBankIDCash = 0
        discounttotal = 0D
        invoicediscount = 0D
        CurRate = 1D
        CurSymbol = ""
        curName = ""
        invid = 0
        payOnAc = False
        clid = 0
        aWhtClient = False
        crNoteDrAccountItemID = 0
        crNoteOldAmount = 0D
        AccountName = ""
        accountItemName = ""
        DrAccountID = 0
        DrAccountItemID = 0
        bankID = 0
        DraccType = ""
        TotalDue = 0D
        depAmount = 0D
        ToDepAmt = 0D
        FromDepAmt = 0D
        creditNoteAmt = 0D
        taxTableID = 0
        tottax = 0D
        crNoteChargeAmt = 0D
        crNoteTax = 0D
        hse = New LansaVex.norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
        dayClosed = False
        _whtAmt = 0D
        totalDiscount = 0D
        cb = New loadsticombos()
        InvoiceId = 0
        init = ""
        hseBL = ""
        TotalCredits = 0D
        InitializeComponent()
        clid = pclientid
        If lvInvoices.Items.Count > 1 Then lblAmountPaid.Text = CStr(0)
    End Sub

    Public Sub New(ByVal pclientid As Integer, ByVal pInvID As Integer)
        auser = New LansaVex.User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
        creditFlag = False
        invoicetype = ""
        HseFound = False
        depositpayment = 0D
        _intoBankIdCheque = 0
        _intoBankIDCash = 0
        discounttotal = 0D
        invoicediscount = 0D
        CurRate = 1D
        CurSymbol = ""
        curName = ""
        invid = 0
        payOnAc = False
        clid = 0
        aWhtClient = False
        crNoteDrAccountItemID = 0
        crNoteOldAmount = 0D
        AccountName = ""
        accountItemName = ""
        DrAccountID = 0
        DrAccountItemID = 0
        bankID = 0
        DraccType = ""
        TotalDue = 0D
        depAmount = 0D
        ToDepAmt = 0D
        FromDepAmt = 0D
        creditNoteAmt = 0D
        taxTableID = 0
        tottax = 0D
        crNoteChargeAmt = 0D
        crNoteTax = 0D
        hse = New LansaVex.norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
        dayClosed = False
        _whtAmt = 0D
        totalDiscount = 0D
        cb = New loadsticombos()
        InvoiceId = 0
        init = ""
        hseBL = ""
        TotalCredits = 0D
        InitializeComponent()
        clid = pclientid
        invid = pInvID
        If lvInvoices.Items.Count > 1 Then lblAmountPaid.Text = CStr(0)
    End Sub

    Public Sub New(ByVal pBL As String)
        auser = New LansaVex.User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
        creditFlag = False
        invoicetype = ""
        HseFound = False
        depositpayment = 0D
        _intoBankIdCheque = 0
        _intoBankIDCash = 0
        discounttotal = 0D
        invoicediscount = 0D
        CurRate = 1D
        CurSymbol = ""
        curName = ""
        invid = 0
        payOnAc = False
        clid = 0
        aWhtClient = False
        crNoteDrAccountItemID = 0
        crNoteOldAmount = 0D
        AccountName = ""
        accountItemName = ""
        DrAccountID = 0
        DrAccountItemID = 0
        bankID = 0
        DraccType = ""
        TotalDue = 0D
        depAmount = 0D
        ToDepAmt = 0D
        FromDepAmt = 0D
        creditNoteAmt = 0D
        taxTableID = 0
        tottax = 0D
        crNoteChargeAmt = 0D
        crNoteTax = 0D
        hse = New LansaVex.norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
        dayClosed = False
        _whtAmt = 0D
        totalDiscount = 0D
        cb = New loadsticombos()
        InvoiceId = 0
        init = ""
        hseBL = ""
        TotalCredits = 0D
        InitializeComponent()
        hseBL = pBL
    End Sub

    Public Sub New(ByVal pclientid As Integer, ByVal _clientname As String, ByVal hseID As Integer, ByVal src As String)
        auser = New LansaVex.User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
        creditFlag = False
        invoicetype = ""
        HseFound = False
        depositpayment = 0D
        _intoBankIdCheque = 0
        _intoBankIDCash = 0
        discounttotal = 0D
        invoicediscount = 0D
        CurRate = 1D
        CurSymbol = ""
        curName = ""
        invid = 0
        payOnAc = False
        clid = 0
        aWhtClient = False
        crNoteDrAccountItemID = 0
        crNoteOldAmount = 0D
        AccountName = ""
        accountItemName = ""
        DrAccountID = 0
        DrAccountItemID = 0
        bankID = 0
        DraccType = ""
        TotalDue = 0D
        depAmount = 0D
        ToDepAmt = 0D
        FromDepAmt = 0D
        creditNoteAmt = 0D
        taxTableID = 0
        tottax = 0D
        crNoteChargeAmt = 0D
        crNoteTax = 0D
        hse = New LansaVex.norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
        dayClosed = False
        _whtAmt = 0D
        totalDiscount = 0D
        cb = New loadsticombos()
        InvoiceId = 0
        init = ""
        hseBL = ""
        TotalCredits = 0D
        InitializeComponent()
        init = src
        clid = pclientid
        HouseID = hseID
        If src = "Invoice" Then
            chkboxDeposit.Checked = True
            hse = New LansaVex.norrarix(hseID, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
            txtClientName.Text = _clientname
            pnlClientname.Visible = True
            pnlHouseNotFound.Visible = False
            txtAmountPaid.Enabled = False
            txtAmountPaid.Focus()
            HseFound = True
        End If
    End Sub

    Private Sub loadAccountReceivables()
        cb.loadAccountsReceivable(cboCreditAccount, CurrencyId)
    End Sub
End Class
