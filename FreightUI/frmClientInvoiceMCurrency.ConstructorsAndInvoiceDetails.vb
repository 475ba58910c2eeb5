' Windows form part for building and editing a client invoice in a chosen currency, with charge
' lines listed in lvResults. The constructors open it blank, with a master bill of lading, or on
' an existing invoice; the last sets the client, house and invoice ids that the other methods
' read. InvoiceJobDetails refreshes those ids and the currency id and rate from the stored
' invoice, and loadTaxTables and estimate query by these shared fields. addInvoiceDetails and
' loadinvoicedetails fill lvResults with the same fifteen-column layout and each ends by
' recomputing totals. btnExit either deletes the invoice while in cancel mode or just closes.
Imports LansaVex
Partial Public Class frmClientInvoiceMCurrency
    Inherits System.Windows.Forms.Form

    Dim auser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    Dim first_save As Boolean = True
    ''' <summary>
    ''' Stays 1 until InvoiceJobDetails copies in the invoice's currency id; loadTaxTables filters
    ''' by it, so calling that first lists the tax tables for currency 1.
    ''' </summary>
    Dim curID As Integer = 1
    Dim CurrencyRate As Decimal = 1
    Dim taxTableID As Integer = 0
    Dim accId As Integer = 0
    Dim accItemId As Integer = 0
    Dim taxable As Integer = 0
    Dim expAmount As Decimal = 0
    ''' <summary>
    ''' Running withholding total that grows by expAmount * whtaxPercent for each qualifying added
    ''' line and is never reduced in these methods.
    ''' </summary>
    Dim whtax As Decimal = 0
    Dim flagSelect As Boolean = False
    Dim clName As String = ""
    Dim HBL As String = ""
    Dim hseBL1 As String = ""
    Dim chargeName As String = ""
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub New(ByVal mstrBL As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        txtMasterBillofLading.Text = mstrBL

    End Sub
    ''' <summary>
    ''' Opens the form on an existing invoice: the ids and header fields come from the caller, house
    ''' BL selection is locked, and saving, adding and deleting are unlocked only when
    ''' AccountsReceivable is True.
    ''' </summary>
    Public Sub New(ByVal hseid As Integer, ByVal hseBL As String, ByVal invid As Integer, ByVal pclient As String, ByVal invdate As Date, ByVal pinvoice As String, ByVal clid As Integer, ByVal pEdit As Boolean)

        ' This call is required by the designer.
        InitializeComponent()

        _hseID = hseid
        InvoiceID = invid
        _clID = clid
        lblhousebilloflading.Text = hseBL
        txtInvoiceNumber.Text = pinvoice
        dtpInvoiceDate.Value = invdate
        ' Disabled first so it stays off unless the AccountsReceivable branch below turns it back
        ' on as the update button.
        btnFinalOK.Enabled = False
        cboHseBL.Enabled = False
        Editing = pEdit
        btnExit.Text = "Clo&se"
        If AccountsReceivable = True Then

            btnAdd.Text = "&Add"
            btnAdd.Enabled = True
            btnFinalOK.Text = "&Update Invoice"
            btnFinalOK.Enabled = True
            btnDelete.Enabled = True
            edit = True

        End If

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' The exit button doubles as the cancel button; its caption decides whether the invoice is
        ' deleted.
        If btnExit.Text = "&Cancel Invoice" Then
            Dim clinvtodel As New clientinvoice(InvoiceID, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing)
            ' Only a result of 1 resets the controls and closes; any other result leaves the form
            ' open with the invoice in place.
            If clinvtodel.deleteclientinvoice = 1 Then
                cboHseBL.Enabled = True
                btnExit.Text = "E&xit"
                txtInvoiceNumber.Text = ""
                btnAdd.Enabled = False
                GroupBox2.Enabled = False
                btnFinalOK.Enabled = False
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub
    Private Sub frmClientInvoiceMCurrency_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Activated fires every time the form regains focus; the flag is set before the load so
        ' clients are fetched only on the first activation.
        If Not clientsLoaded Then clientsLoaded = True : loadClientsAsync()
    End Sub
    Private Sub loadClients()
        Try

            lb.loadclients(Me.cboClient)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub loadClientsAsync()

        Try
            ' Any exception is discarded, so a failed load just leaves the client combo as it was.
            lb.LoadClientsAsync(cboClient)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub InvoiceJobDetails()
        Try
            Dim clinv As New clientinvoice(InvoiceID, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing)
            ' The instance built above carries only InvoiceID; the fetched record replaces it.
            clinv = clinv.selectInvoiceByInvoiceId
            ' Nothing means the lookup failed and has shown its own message.
            If clinv Is Nothing Then Exit Sub
            cboTerms.Text = clinv.Term.TermName
            cboTermsOfSale.Text = clinv.TermsOfSale
            cboCurrency.Text = clinv.Currency.currencysymbol
            ' curID and CurrencyRate are shared with the rest of the class, e.g. loadTaxTables
            ' reads curID.
            curID = clinv.Currency.freightcurrencyid
            CurrencyRate = clinv.Currency.exchangerate
            lblCurr1.Text = clinv.Currency.currencysymbol
            txtBillCurRate.Text = CurrencyRate
            cboBank1.Text = clinv.Bank.Name
            lblClientName.Text = clinv.client.name
            lblHseBL.Text = clinv.norrarix.billoflading
            ' The ids are taken from the stored invoice, overriding those passed to the
            ' constructor, so estimate and later lines use the invoice's own client and house.
            _clID = clinv.client.clientid
            _hseID = clinv.norrarix.norrarixid
            clName = clinv.client.name
            HBL = clinv.norrarix.billoflading
            InvoiceID = clinv.clientinvoiceid
            txtInvoiceNumber.Text = clinv.invoicenumber

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub
    Private Sub loadTerms()
        lb.loadInvoiceTerms(cboTerms)
    End Sub
    Private Sub loadTaxTables()
        lb.loadTaxTables(cboTaxTable, curID)
    End Sub
    Private Sub loadcurrencies()
        lb.loadfreightcurrencies(cboCurrency)
    End Sub
    Private Sub addInvoiceDetails()
        ' A non-numeric amount or quantity makes CDec throw. The Catch then adds nothing and
        ' shows the error message.
        Try
            ' Tax is charged on amount plus levy: for amount 100 and totLevy 2, calc_tax gets 102
            ' and the total column is 100 + tottax + 2.
            calc_Levy(txtAmount.Text)
            calc_tax(CDec(txtAmount.Text) + totLevy)

            ' Column layout: 0 charge, 1 rate, 2 qty, 3 amount, 4 levy, 5 tax, 6 total, 7 client
            ' id, 8 house id, 9 charge id, 10 charge type, 11 tax table id, 12 details, 13
            ' withholding, 14 detail id.
            Dim lvitem As New ListViewItem(cboChargeDescription.Text)
            With lvitem.SubItems
                .Add(txtChargeRate.Text)
                .Add(txtQty.Text)
                .Add(txtAmount.Text)
                .Add(totLevy)
                .Add(tottax)
                .Add(CDec(txtAmount.Text) + CDec(tottax) + totLevy)
                .Add(_clID)
                .Add(_hseID)
                .Add(lblChargeId.Text)
                .Add(chargetype)
                .Add(taxTableID)
                .Add(txtDetails.Text)

                ' Withholding applies only to charge type "c" with the box ticked. It is added to
                ' whtax and recorded for the client after the duplicate check, so this does not
                ' happen if the user then declines the merge.
                If chkbxWHT1.Checked = True And chargetype = "c" Then

                    .Add(expAmount * whtaxPercent)
                Else
                    .Add(0)
                End If

                ' New lines hold 0 in column 14, where loadinvoicedetails puts the stored
                ' invoicedetailid.
                .Add(0)


            End With
            Dim addLine As Boolean = True
            ' On a match the user chooses between merging and dropping the line; in neither case
            ' is lvitem added to lvResults.
            If ItemExist(lvitem) = True Then
                If MessageBox.Show(lvitem.SubItems(0).Text + " Aready Exist" & vbNewLine & "Do you wish to add to it", "Item Exist", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                    With lvitem
                        ' Amount and quantity are summed with lvitem's current columns, then levy
                        ' is recalculated on the new amount and tax on amount plus levy, so the
                        ' total comes from the summed figures rather than adding old and new
                        ' totals.
                        .SubItems(3).Text = CDec(txtAmount.Text) + CDec(.SubItems(3).Text)
                        calc_Levy(CDec(.SubItems(3).Text))
                        calc_tax(CDec(.SubItems(3).Text) + totLevy)
                        .SubItems(2).Text = CDec(txtQty.Text) + CDec(.SubItems(2).Text)
                        .SubItems(6).Text = CDec(.SubItems(3).Text) + CDec(tottax) + totLevy
                        .SubItems(4).Text = totLevy
                        .SubItems(5).Text = tottax
                        .SubItems(9).Text = lblChargeId.Text
                        .SubItems(1).Text = txtChargeRate.Text
                        .SubItems(11).Text = taxTableID
                        .SubItems(12).Text = txtDetails.Text
                    End With
                Else
                    addLine = False
                End If

            Else
                lvResults.Items.Add(lvitem)
            End If

            If addLine And chkbxWHT1.Checked = True And chargetype = "c" Then
                whtax = whtax + expAmount * whtaxPercent
                Dim cltr As New client(_clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
                cltr.InsertWithholdingTaxClient()
            End If

            ' Runs whether or not the line was added or merged, opening the sales dialog modally
            ' for this invoice and amount.
            If ModMain.accName = "Transport Income" Then
                Dim ts2 As New UISales(HBL, True, txtInvoiceNumber.Text, txtAmount.Text, InvoiceID)
                ts2.ShowDialog()
            End If

            ' Recomputed after every add or merge so the form's totals follow the list.
            calc_total_amounttax()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub loadinvoicedetails()
        Try
            Dim clidet As New invoicedetail(0, 0, 0, 0, New clientinvoice(InvoiceID, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, False, Nothing), Nothing, 0, "", 0, 0, Nothing)

            ' Nothing means there are no details to show, and the method returns before the totals
            ' are recalculated.
            Dim clidetails As ArrayList = clidet.selectclientinvoicedetailcurrency
            If clidetails Is Nothing Then Exit Sub
            Dim clid As invoicedetail
            For Each clid In clidetails
                ' Loaded lines show charge name and type joined by " | ", unlike lines added from
                ' cboChargeDescription.
                Dim lvitems As New ListViewItem(clid.mycharge.chargename & "  |  " & clid.mycharge.ChargeType)
                With lvitems

                    .SubItems.Add(clid.Rate)
                    .SubItems.Add(clid.Qty)
                    .SubItems.Add(clid.chargeamount)
                    .SubItems.Add(clid.ChargeLevy)
                    .SubItems.Add(clid.chargetax)
                    .SubItems.Add(CDec(clid.chargeamount) + clid.chargetax + clid.ChargeLevy)
                    .SubItems.Add(_clID)
                    .SubItems.Add(_hseID)
                    .SubItems.Add(clid.mycharge.chargeid)
                    .SubItems.Add(clid.mycharge.ChargeType)
                    .SubItems.Add(clid.TaxTable.taxTableID)
                    .SubItems.Add(clid.DetailDescription)
                    ' Withholding column is 0 for stored lines; the detail id follows in column
                    ' 14.
                    .SubItems.Add(0)
                    .SubItems.Add(clid.invoicedetailid)
                    Me.lvResults.Items.Add(lvitems)
                End With
            Next
            calc_total_amounttax()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub estimate()
        Dim estdet As New estimatedetail(0, 0, 0, 0, Nothing, Nothing, 1, "", 0, Nothing)
        ' Looks up estimate details by the shared client and house ids, so those must be set
        ' before calling.
        Me._arr = estdet.selectestimatedetailCurrency(Me._clID, Me._hseID)
        If _arr Is Nothing OrElse Me._arr.Count = 0 Then
            lnkEstimates.Visible = False
        Else
            ' The estimates link is shown only when at least one estimate detail exists, and the
            ' estimate panel is then hidden.
            lnkEstimates.Visible = True

            pnlUsingEstimate.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Zero until a constructor or InvoiceJobDetails sets it; the cancel, lookup and detail queries
    ''' all key on it.
    ''' </summary>
    Dim InvoiceID As Integer = 0
    ''' <summary>
    ''' Double, while amounts are Decimal; each sum above mixes the two with CDec values.
    ''' </summary>
    Dim totLevy As Double = 0
    Dim CurrentMarker As Integer = -1
    Dim BankChargeRate As Decimal = 0
    Dim lb As New loadsticombos
    Dim ld As New loadsticombos
    Dim Editing As Boolean = False
    Dim edit As Boolean = False
    Dim clientsLoaded As Boolean = False
End Class
