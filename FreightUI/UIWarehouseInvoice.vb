' A form for building a client invoice from warehouse outgoing packages, saved estimates or
' manually entered charges, then saving its header and lines in one step. Every invoice line lives
' as a row in lvResults with fixed column positions: 0 name, 1 rate, 2 qty, 3 amount, 4 tax, 5
' total, 6 client id, 7 house id, 8 charge id, 9 type, 10 tax table id, 11 description, 12
' outgoing qty, 13 outgoing item id, 14 item id. The add, update and delete handlers edit those
' rows, and each edit ends by recomputing the totals. Module-level state such as taxTableID,
' tottax, CurrencyRate and curID carries values between the combo handlers, the tax helpers and
' btnFinalOK_Click. An invoice id must exist in lblInvoiceID, from the constructor or
' selectClient, before the final save writes the rows against it.
Imports LansaVex
Public Class UIWarehouseInvoice
    Dim auser As New User(myuserid)
    ''' <summary>
    ''' Output slot of calc_tax and calc_tax1; callers read it right after calling one of them, so
    ''' each call overwrites the tax of the previous line.
    ''' </summary>
    Dim tottax As Single = 0
    Dim first_save As Boolean = True
    ''' <summary>
    ''' Type code of the charge picked in cboChargeDescription; it is stored in column 9 of a line.
    ''' </summary>
    Dim chargetype As Char
    ''' <summary>
    ''' Estimate lines loaded by estimate and replayed into lvResults by loadestimatedetails.
    ''' </summary>
    Dim _arr As ArrayList
    Dim curID As Integer
    ''' <summary>
    ''' Multiplier from the chosen currency to the base amount; btnFinalOK_Click multiplies the
    ''' displayed totals by it, and the Activated handler divides incoming rates by it. It starts at
    ''' 1, so totals are saved unchanged until a currency is chosen.
    ''' </summary>
    Dim CurrencyRate As Decimal = 1
    Dim shipperID As Integer
    ''' <summary>
    ''' Tax table applied by calc_tax and calc_tax1; it is set by the charge combo, the tax table
    ''' combo and each package line.
    ''' </summary>
    Dim taxTableID As Integer = 0
    Dim accId As Int16 = 0
    Dim accItemId As Int16 = 0
    Dim taxable As Int16 = 0
    Dim clID As Integer
    Dim _hseID As Integer
    Dim expAmount As Decimal = 0
    ''' <summary>
    ''' Running sum of withholding tax over estimate lines, passed to editclientinvoice at save
    ''' time.
    ''' </summary>
    Dim whtax As Decimal = 0
    Dim whtaxPercent As Decimal
    ''' <summary>
    ''' True once selectClient has created an invoice header in this session.
    ''' </summary>
    Dim flagSelect As Boolean = False
    Dim clName As String = ""
    Dim HBL As String = ""
    Dim omid As Integer
    Dim hseBL1 As String = ""
    Dim chargeName As String = ""
    Private ld As New loadsticombos
    ''' <summary>
    ''' First-column text of the first checked package; lvPackages_ItemChecked and lvPackages_Click
    ''' keep only packages with this same text checked.
    ''' </summary>
    Dim comp As String = ""
    ''' <summary>
    ''' Hidden values of the selected line (columns 13, 12 and 14), set by lvResults_Click and
    ''' written back by updatedetail.
    ''' </summary>
    Dim outgoingitemID As Integer
    Dim outgoingQty As Integer
    Dim itemID As Integer
    Public Sub New()

        InitializeComponent()

    End Sub
    ''' <summary>
    ''' Opens an existing invoice; the Clo&amp;se caption means the Exit button only closes and
    ''' never deletes this invoice, and the final OK button stays off until a line is added or
    ''' changed.
    ''' </summary>
    Public Sub New(hseid As Integer, hseBL As String, invid As Integer, pclient As String, invdate As Date, pinvoice As String, clid As Integer)

        InitializeComponent()

        _hseID = hseid
        lblInvoiceID.Text = invid
        Me.clID = clid
        lblhousebilloflading.Text = hseBL
        txtInvoiceNumber.Text = pinvoice
        dtpInvoiceDate.Value = invdate
        btnFinalOK.Enabled = False
        btnExit.Text = "Clo&se"


    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' Only a header created in this session by selectClient carries the Cancel Invoice
        ' caption; that header is deleted, and the form closes only when the delete reports 1.
        If btnExit.Text = "&Cancel Invoice" Then
            Dim cli As New clientinvoice(lblInvoiceID.Text)
            If cli.deleteclientinvoice() = 1 Then
                btnExit.Text = "E&xit"
                txtInvoiceNumber.Text = ""
                btnAdd.Enabled = False
                btnFinalOK.Enabled = False
                Me.Close()
            End If
        Else
            Me.Close()
        End If
    End Sub

    Private Sub frmClientInvoiceMCurrency_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' tAmount, tRate and tQty arrive from outside this form; rates are divided by CurrencyRate
        ' to show them in the chosen currency, e.g. tRate 100, CurrencyRate 2, tQty 3 gives rate
        ' 50 and amount 150. The values are zeroed so the line is added once only, then btnAdd is
        ' clicked to run the add-or-save step.
        If tAmount > 0 Then
            txtChargeRate.Text = tRate / CurrencyRate
            txtQty.Text = tQty
            txtAmount.Text = tRate / CurrencyRate * tQty
            tAmount = 0
            tRate = 0
            tQty = 0
            btnAdd.PerformClick()
        End If

    End Sub

    Private Sub ClientInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads saved lines only for an existing invoice; a new form has id 0 and starts empty.
        If lblInvoiceID.Text <> 0 Then
            Me.loadinvoicedetails()
        End If


        Me.loadcurrencies()
        Me.loadcharges()
        Me.loadTaxTables()

        ld.loadclients(cboClient)
        Dim cur As New currency(0, "")
        Try
        Catch ex As Exception

        End Try


    End Sub
    Private Sub loadTaxTables()
        Dim ld As New loadsticombos
        ld.loadTaxTables(cboTaxTable)
    End Sub

    Private Sub loadcurrencies()
        Dim ld As New loadsticombos
        ld.loadfreightcurrencies(cboCurrency)
    End Sub
    ''' <summary>
    ''' Rebuilds lvResults from the saved lines of the current invoice in the same column layout
    ''' used everywhere else, with outgoing qty 1 and zero ids in columns 12 to 14. Any failure is
    ''' swallowed and leaves whatever rows were already added.
    ''' </summary>
    Private Sub loadinvoicedetails()
        Dim invcdet As invoicedetail
        Dim arrList As ArrayList
        Try
            invcdet = New invoicedetail(, , , , New clientinvoice(lblInvoiceID.Text))
            arrList = invcdet.selectclientinvoicedetailcurrency()
            For Each Ind As invoicedetail In arrList
                Dim lst As New ListViewItem(Ind.mycharge.chargename)
                lst.SubItems.Add(Ind.Rate)
                lst.SubItems.Add(Ind.Qty)
                lst.SubItems.Add(Ind.chargeamount)
                lst.SubItems.Add(Ind.chargetax)
                lst.SubItems.Add(Ind.totalCharge)
                lst.SubItems.Add(clID)
                lst.SubItems.Add(_hseID)
                lst.SubItems.Add(Ind.mycharge.chargeid)
                lst.SubItems.Add(Ind.mycharge.type)
                lst.SubItems.Add(Ind.TaxTable.taxTableID)
                lst.SubItems.Add(Ind.DetailDescription)
                'outgoing item
                lst.SubItems.Add(1)
                lst.SubItems.Add(0)
                lst.SubItems.Add(0)
                lvResults.Items.Add(lst)
            Next
            calc_total_amounttax()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Fetches estimate lines for the current client and house, and shows the estimates link only
    ''' when at least one exists.
    ''' </summary>
    Private Sub estimate()
        Dim estimat As New estimatedetail
        _arr = estimat.selectestimatedetailCurrency(clID, _hseID)
        If _arr Is Nothing OrElse _arr.Count = 0 Then
            lnkEstimates.Visible = False
        Else
            lnkEstimates.Visible = True
            pnlUsingEstimate.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Appends every estimate line to lvResults. Charges of type "c" that have a withholding
    ''' percent get an extra column 15 holding amount times percent, and that value is added to
    ''' whtax, e.g. amount 1000 at 0.06 adds 60.
    ''' </summary>
    Private Sub loadestimatedetails()

        Try


            For Each Estmt As estimatedetail In _arr
                Dim lst As New ListViewItem(Estmt.mycharge.chargename & "  |  " & Estmt.mycharge.type)
                lst.SubItems.Add(Estmt.mycharge.chargeRate)
                lst.SubItems.Add(Estmt.Qty)
                lst.SubItems.Add(Estmt.chargeamount)
                lst.SubItems.Add(Estmt.chargetax)
                lst.SubItems.Add(Estmt.chargeamount + Estmt.chargetax)
                lst.SubItems.Add(clID)
                lst.SubItems.Add(_hseID)
                lst.SubItems.Add(Estmt.mycharge.chargeid)
                lst.SubItems.Add(Estmt.mycharge.type)
                lst.SubItems.Add(Estmt.mycharge.taxTable.taxTableID)
                lst.SubItems.Add(Estmt.ChargeDescription)
                'outgoing item
                lst.SubItems.Add(1)
                lst.SubItems.Add(0)
                lst.SubItems.Add(0)
                ' The checkbox state is decided per "c" charge, so a later "c" charge without a
                ' percent clears it for the lines after it.
                If Estmt.mycharge.type = "c" Then
                    Dim ch As New charge(Estmt.mycharge.chargeid)
                    ch = ch.selectwhtPercent
                    If Not ch Is Nothing Then
                        whtaxPercent = ch.wihtax
                        chkbxWHT1.Checked = True
                    Else
                        chkbxWHT1.Checked = False
                    End If
                End If

                If chkbxWHT1.Checked = True And Estmt.mycharge.type = "c" Then

                    lst.SubItems.Add(Estmt.chargeamount * whtaxPercent)
                    whtax = whtax + Estmt.chargeamount * whtaxPercent
                    Dim clid1 As New client(clID)
                    clid1.InsertWithholdingTaxClient()
                End If
                ' Currency fields are taken from each line in turn, so the last estimate line sets
                ' the invoice currency and CurrencyRate.
                lblEstimateNo.Text = Estmt.estimate.estimateid
                lblCurr1.Text = Estmt.mycharge.RateCurrency.currencysymbol
                curID = Estmt.mycharge.RateCurrency.freightcurrencyid
                CurrencyRate = Estmt.mycharge.RateCurrency.exchangerate
                cboCurrency.Text = Estmt.mycharge.RateCurrency.currencysymbol

                lvResults.Items.Add(lst)
            Next
            calc_total_amounttax()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Turns each checked package into an invoice line. Package columns map as 5 charge id, 6 rate,
    ''' 3 qty, 8 house id, 1 description, and 9, 10, 11 into line columns 12, 13, 14. The amount is
    ''' rate times qty, e.g. 2.5 times 4 gives 10, and tax comes from calc_tax1 using the charge's
    ''' own tax table.
    ''' </summary>
    Private Sub FillPackageInvoiceDetails()
        Try
            Dim Olv As New outgoingitem
            Dim olv1 As outgoingitem = Nothing
            Dim f As Integer = 0
            Do
            For Each lst As BrightIdeasSoftware.OLVListItem In lvPackages.CheckedItems
                    ' Rows are read through the CheckedItems index f rather than the loop
                    ' variable.
                    Dim charge As New charge(lvPackages.CheckedItems(f).SubItems(5).Text)
                    charge = charge.selectchargesObject
                    Dim lst1 As New ListViewItem(charge.chargename & "  |  " & charge.type)

                    lst1.SubItems.Add(lvPackages.CheckedItems(f).SubItems(6).Text)
                    lst1.SubItems.Add(lvPackages.CheckedItems(f).SubItems(3).Text)
                    lst1.SubItems.Add(CDec(lvPackages.CheckedItems(f).SubItems(6).Text) * CDec(lvPackages.CheckedItems(f).SubItems(3).Text))
                    taxTableID = charge.taxTable.taxTableID
                    calc_tax1(CDec(lvPackages.CheckedItems(f).SubItems(6).Text) * CDec(lvPackages.CheckedItems(f).SubItems(3).Text))
                    lst1.SubItems.Add(tottax)

                    lst1.SubItems.Add(System.Convert.ToSingle(CDec(lvPackages.CheckedItems(f).SubItems(6).Text) * CDec(lvPackages.CheckedItems(f).SubItems(3).Text)) + tottax)

                    lst1.SubItems.Add(clID)
                    lst1.SubItems.Add(lvPackages.CheckedItems(f).SubItems(8).Text)
                    lst1.SubItems.Add(charge.chargeid)
                    lst1.SubItems.Add(charge.type)
                    lst1.SubItems.Add(taxTableID)
                    'outgoingitem description
                    lst1.SubItems.Add(lvPackages.CheckedItems(f).SubItems(1).Text)
                    lst1.SubItems.Add(lvPackages.CheckedItems(f).SubItems(9).Text)
                    lst1.SubItems.Add(lvPackages.CheckedItems(f).SubItems(10).Text)
                    lst1.SubItems.Add(lvPackages.CheckedItems(f).SubItems(11).Text)
                    ' As with estimates, the last package processed sets the invoice currency and
                    ' CurrencyRate.
                    lblCurr1.Text = charge.RateCurrency.currencysymbol
                    curID = charge.RateCurrency.freightcurrencyid
                    CurrencyRate = charge.RateCurrency.exchangerate
                cboCurrency.Text = charge.RateCurrency.currencysymbol

                lvResults.Items.Add(lst1)
                    f = f + 1

            Next
            Loop Until f = lvPackages.CheckedItems.Count
            btnAdd.Enabled = True
            calc_total_amounttax()
            btnFinalOK.Enabled = True
        Catch ex As Exception

        End Try

    End Sub
    Private Sub loadcharges()
        ld.loadInvoicecharges(cboChargeDescription, 1)


    End Sub
    ''' <summary>
    ''' Flags an empty charge or amount with ErrorProvider1 and clears the flag once filled.
    ''' </summary>
    Private Sub myerrors()
        If cboChargeDescription.Text = "" Then
            ErrorProvider1.SetError(cboChargeDescription, "Please select a charge")
        Else
            ErrorProvider1.SetError(cboChargeDescription, "")
        End If

        If txtAmount.Text = "" Then
            ErrorProvider1.SetError(txtAmount, "Please enter amount")
        Else
            ErrorProvider1.SetError(txtAmount, "")
        End If
    End Sub
    ''' <summary>
    ''' Assembles a header object with the client, norrarix and current user.
    ''' </summary>
    Public Sub firstSave()
        Dim chargeinvoice As New clientinvoice
        Dim hse As New norrarix(_hseID)
        Dim cls As New client(clID)
        chargeinvoice.client = cls
        chargeinvoice.norrarix = hse
        chargeinvoice.user = auser

    End Sub

    ''' <summary>
    ''' The button caption is the form's edit state: Add opens the charge panel and turns into Save,
    ''' Edit turns into Update, and Save or Update checks the amount is numeric before writing to
    ''' lvResults and returning to Add.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Select Case btnAdd.Text
            Case "&Add"
                pnlCharges.Enabled = True
                btnAdd.Text = "&Save"
                cboChargeDescription.Focus()
                btnDelete.Text = "&Cancel"
                btnDelete.Enabled = True
                lvResults.Enabled = False
                txtInvoiceNumber.Enabled = False
                chkbxSupplementary.Enabled = False
                ' Once lines are being added, the invoice number and the supplementary flag are
                ' locked.
                first_save = False

            Case "&Edit"
                pnlCharges.Enabled = True
                btnAdd.Text = "&Update"
                txtAmount.Focus()
                btnDelete.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
                If Not IsNumeric(txtAmount.Text) Then
                    MsgBox("Please enter charge amount", , "Charge Amount")
                    Exit Sub
                End If
                updatedetail()
                lvResults.Enabled = True
                btnAdd.Text = "&Add"
                txtAmount.Text = ""
                pnlCharges.Enabled = False
            Case "&Save"
                If Not IsNumeric(txtAmount.Text) Then
                    MsgBox("Please enter charge amount", , "Charge Amount")
                    Exit Sub
                End If
                addInvoiceDetails()
                pnlCharges.Enabled = False
                btnAdd.Text = "&Add"
                lvResults.Enabled = True
                txtAmount.Text = ""
                btnFinalOK.Enabled = True

        End Select


    End Sub

    ''' <summary>
    ''' Sums column 3 into the amount and column 4 into the tax, then shows amount plus tax, e.g.
    ''' 150 and 24 give 174. A cell that is not a number stops the loop, and all three boxes keep
    ''' their previous values.
    ''' </summary>
    Private Sub calc_total_amounttax()
        Try
            Dim ttlitems, tottax_, totamt As Decimal
            totamt = 0
            ttlitems = 0
            tottax_ = 0
            Dim f As Integer = 1
            For Each lst As ListViewItem In lvResults.Items
                ttlitems += CDec(lst.SubItems(3).Text)
                tottax_ += CDec(lst.SubItems(4).Text)
            Next
            txtInvoiceamount.Text = CStr(ttlitems)
            txtInvoiceTax.Text = CStr(tottax_)
            txtTotalInvoiceAmount.Text = CStr(ttlitems + tottax_)
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Builds a row from the editors and, when a row with the same charge id exists, overwrites
    ''' that row's amount, tax, total, rate, qty and description in place. When no match exists,
    ''' nothing is added.
    ''' </summary>
    Private Sub updatedetail()
        Try
            calc_tax(CDec(txtAmount.Text))
            Dim lst As New ListViewItem(cboChargeDescription.Text)
            With lst.SubItems
                .Add(txtChargeRate.Text)
                .Add(txtQty.Text)
                .Add(txtAmount.Text)
                .Add(CStr(tottax))
                .Add(CStr(CDec(txtAmount.Text) + CDec(tottax)))
                .Add(clID)
                .Add(_hseID)
                .Add(lblChargeId.Text)
                .Add(chargetype)
                .Add(taxTableID)
                .Add(txtDescription.Text)
                .Add(outgoingQty)
                .Add(outgoingitemID)
                .Add(itemID)
            End With
            ' ItemExist swaps lst for the existing row, so the edits below change the visible row
            ' directly.
            If ItemExist(lst) = True Then
                lst.SubItems(3).Text = CDec(txtAmount.Text)
                calc_tax(CDec(lst.SubItems(3).Text))
                lst.SubItems(5).Text = CDec(lst.SubItems(3).Text) + CDec(tottax)
                lst.SubItems(4).Text = CStr(tottax)
                lst.SubItems(8).Text = lblChargeId.Text
                lst.SubItems(2).Text = CDec(txtQty.Text)
                lst.SubItems(1).Text = txtChargeRate.Text
                lst.SubItems(11).Text = txtDescription.Text


            End If
            calc_total_amounttax()
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Builds a new line from the editors; if the charge is already listed and the user agrees, its
    ''' amount and qty are added to the existing row instead, e.g. 100 for qty 2 plus 50 for qty 1
    ''' becomes 150 for qty 3 with tax recomputed on 150. Answering No adds nothing.
    ''' </summary>
    Private Sub addInvoiceDetails()
        Try
            calc_tax(CDec(txtAmount.Text))
            Dim lst As New ListViewItem(cboChargeDescription.Text)
            With lst.SubItems
                .Add(txtChargeRate.Text)
                .Add(txtQty.Text)
                .Add(txtAmount.Text)
                .Add(CStr(tottax))
                .Add(CDec(txtAmount.Text) + CDec(tottax))
                .Add(clID)
                .Add(_hseID)
                .Add(lblChargeId.Text)
                .Add(chargetype)
                .Add(taxTableID)
                .Add(txtDescription.Text)
                'outgoing item
                .Add(1)
                .Add(0)
                .Add(0)
            End With
            If ItemExist(lst) = True Then
                If MessageBox.Show(lst.SubItems(0).Text & " Aready Exist" & vbCrLf & _
                "Do you wish to add to it", "Item Exist", MessageBoxButtons.YesNo) = _
                DialogResult.Yes Then

                    lst.SubItems(3).Text = CDec(txtAmount.Text) + CDec(lst.SubItems(3).Text)
                    calc_tax(CDec(lst.SubItems(3).Text))
                    lst.SubItems(2).Text = CDec(txtQty.Text) + CDec(lst.SubItems(2).Text)
                    lst.SubItems(5).Text = CDec(lst.SubItems(3).Text) + CDec(tottax)
                    lst.SubItems(4).Text = CStr(tottax)
                    lst.SubItems(8).Text = lblChargeId.Text
                    lst.SubItems(1).Text = txtChargeRate.Text
                    lst.SubItems(10).Text = taxTableID
                End If
            Else
                lvResults.Items.Add(lst)
            End If
            calc_total_amounttax()
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Matches rows by charge id in column 8 against lblChargeId; on a match the caller's item is
    ''' replaced by that row. An exception returns False.
    ''' </summary>
    Private Function ItemExist(ByRef lstT As ListViewItem) As Boolean
        Try
            For Each lst As ListViewItem In lvResults.Items
                If lst.SubItems(8).Text = lblChargeId.Text Then
                    lstT = lst
                    Return True
                End If
            Next
            Return False
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Tax is the sum of amount times each entry's taxValue in the current tax table, rounded to 2
    ''' places after each step, e.g. 200 with 0.16 and 0.02 gives 32 then 36. It reads the selected
    ''' charge, so it fails when none is selected and leaves tottax at its value so far.
    ''' </summary>
    Private Sub calc_tax(ByVal amt As Decimal)
        Try
            tottax = 0

            Dim tax As New taxTableEntry
            tax.taxTable = New taxtable(taxTableID)
            Dim arr As ArrayList = tax.selecttaxTableEntry
            For Each txe As taxTableEntry In arr
                Dim chargeInstance As New charge(CType(cboChargeDescription.SelectedItem, charge).chargeid, , , CType(cboChargeDescription.SelectedItem, charge).taxable, , , , New taxtable(taxTableID))
                tottax = System.Math.Round(tottax + CSng(amt * txe.taxValue), 2)
            Next

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same sum as calc_tax but without reading the charge combo, for lines built from packages;
    ''' any failure leaves tottax at 0.
    ''' </summary>
    Private Sub calc_tax1(ByVal amt As Decimal)
        Try
            tottax = 0
            Dim tax As New taxTableEntry
            tax.taxTable = New taxtable(taxTableID)
            Dim arr As ArrayList = tax.selecttaxTableEntry
            For Each txe As taxTableEntry In arr
                tottax = System.Math.Round(tottax + CSng(amt * txe.taxValue), 2)

            Next

        Catch ex As Exception
            tottax = 0
        End Try
    End Sub
    ''' <summary>
    ''' Copies the chosen charge's id, type, rate, name, account and taxable flag into the form
    ''' state, then picks its tax table and refreshes the tax combo.
    ''' </summary>
    Private Sub cboChargeDescription_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboChargeDescription.SelectionChangeCommitted, cboChargeDescription.SelectedIndexChanged
        Try

            Dim dumchrge As New charge
            Dim charge As New charge(CType(Me.cboChargeDescription.SelectedItem, charge).chargeid, CType(cboChargeDescription.SelectedItem, charge).chargename, CType(cboChargeDescription.SelectedItem, charge).type, , CType(cboChargeDescription.SelectedItem, charge).chargeRate)
            lblChargeId.Text = charge.chargeid
            chargetype = charge.type
            txtChargeRate.Text = charge.chargeRate
            chargeName = charge.chargename
            accId = CType(Me.cboChargeDescription.SelectedItem, charge).Account.accountId
            accItemId = CType(Me.cboChargeDescription.SelectedItem, charge).accountItem.AccountItemId
            taxable = CType(Me.cboChargeDescription.SelectedItem, charge).taxable
            accName = CType(Me.cboChargeDescription.SelectedItem, charge).Account.accountName
            ' A Transport Income charge first opens the sales dialog for this house bill and
            ' invoice number.
            If accName = "Transport Income" Then
                Dim Cinvoice As New UISales(HBL, True, txtInvoiceNumber.Text)
                Cinvoice.ShowDialog()
            End If
            ' Abs accepts both 1 and -1, since a Boolean True stored as a number is -1; untaxable
            ' charges fall back to tax table 1.
            If Math.Abs(taxable) = 1 Then
                taxTableID = CType(Me.cboChargeDescription.SelectedItem, charge).taxTable.taxTableID
            Else
                taxTableID = 1
            End If
            Me.taxtableName1()

            Dim mstexpdet As New masterexpensesdetail(, , New masterexpenses(, , New OceanMaster(omid)), New charge(lblChargeId.Text))
            ' When the charge has no master expense entry and belongs to Customer Expense or
            ' Current Assets, the master expense dialog opens for omid and this charge.
            If mstexpdet.CheckMasterExpenseEntry = 0 Then
                If accName = "Customer Expense" Or accName = "Current Assets" Then
                    Dim mstexp As New frmMasterExpenses(omid, chargeName & "  |  " & chargetype)
                    mstexp.ShowDialog()
                End If
            End If

            ' Amount is refreshed as qty times rate only when a qty is already typed.
            If txtQty.Text.Length > 0 Then
                txtAmount.Text = CDec(txtQty.Text) * CDec(txtChargeRate.Text)
            End If


        Catch ex As Exception
        End Try
    End Sub
    Private Sub taxtableName()
        Try
            Dim taxt As New taxtable(taxTableID)
            cboTaxTable.Text = taxt.selecttaxTableNameById()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Rebinds the tax combo to the list returned for taxTableID; DataSource must be cleared before
    ''' Items.Clear because a bound combo's items cannot be changed.
    ''' </summary>
    Private Sub taxtableName1()
        Try
            Dim taxt As New taxtable(taxTableID)
            Dim arr As ArrayList = taxt.selecttaxTableName1()
            cboTaxTable.DataSource = Nothing
            cboTaxTable.Items.Clear()
            cboTaxTable.DataSource = arr
            cboTaxTable.DisplayMember = "TaxTableName"
            cboTaxTable.ValueMember = "TaxTableID"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Cancel ends editing without touching rows; Delete removes the first selected row and
    ''' recomputes totals. With nothing selected, the error is swallowed.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If btnDelete.Text = "&Cancel" Then
                pnlCharges.Enabled = False
                lvResults.Enabled = True
                btnAdd.Text = "&Add"
                btnDelete.Enabled = False
            ElseIf btnDelete.Text = "&Delete" Then

                lvResults.SelectedItems(0).Remove()
                calc_total_amounttax()
                btnAdd.Text = "&Add"
                pnlCharges.Enabled = False
                btnDelete.Text = "&Cancel"
            End If

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Loads the selected row into the editors and hidden fields so Edit and Delete act on it; it
    ''' also sets _hseID from column 7.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click


        Try
            btnDelete.Text = "&Delete"
            btnAdd.Text = "&Edit"
            btnDelete.Enabled = True
            Dim lst As ListViewItem = Me.lvResults.SelectedItems(0)
            cboChargeDescription.Text = lst.SubItems(0).Text
            txtAmount.Text = lst.SubItems(3).Text
            lblChargeId.Text = lst.SubItems(8).Text
            _hseID = lst.SubItems(7).Text
            txtQty.Text = lst.SubItems(2).Text
            txtChargeRate.Text = lst.SubItems(1).Text
            txtDescription.Text = lst.SubItems(11).Text
            outgoingitemID = lst.SubItems(13).Text
            outgoingQty = lst.SubItems(12).Text
            itemID = lst.SubItems(14).Text
            lst = Nothing
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The header needs the invoice id set by the constructor or selectClient; amount and tax are
    ''' converted with CurrencyRate, e.g. total 174 at rate 2 saves 348.
    ''' </summary>
    Private Sub btnFinalOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinalOK.Click
        If MsgBox("Is the Invoice Date and Other details correct? ", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Check Invoice Date") = MsgBoxResult.No Then
            Exit Sub
        End If
        If txtTotalInvoiceAmount.Text = "" Then
            MsgBox("Please enter invoice details", , "Details Needed")
            Exit Sub
        End If
        Dim ci As New invoicedetail
        Dim cinvoice As New clientinvoice

        Try
            With cinvoice


                .invoicedate = dtpInvoiceDate.Value
                .invoicenumber = txtInvoiceNumber.Text
                .invoiceamount = CDec(txtTotalInvoiceAmount.Text) * CurrencyRate
                .notes = txtNotes.Text
                .clientinvoiceid = lblInvoiceID.Text
                .totaltax = CDec(txtInvoiceTax.Text) * CurrencyRate
                .user = auser

                ' Lines are written only when the header update succeeds. The single ci object is
                ' refilled for each row.
                ' This screen posts to no debit account of its own, so the account arguments are
                ' empty.
                If .editclientinvoice(curID, CurrencyRate, whtax, 0, 0, 0, "", "") Then
                    Dim n As Int16
                    For n = 0 To lvResults.Items.Count - 1
                        With ci
                            .invoice = cinvoice
                            .chargeamount = lvResults.Items(n).SubItems(3).Text
                            .chargetax = lvResults.Items(n).SubItems(4).Text
                            ' The charge is rebuilt from the row's id, name, type, rate and tax
                            ' table columns.
                            .mycharge = New charge(lvResults.Items(n).SubItems(8).Text, lvResults.Items(n).SubItems(0).Text, lvResults.Items(n).SubItems(9).Text, , lvResults.Items(n).SubItems(1).Text, , , New taxtable(lvResults.Items(n).SubItems(10).Text))
                            .DetailDescription = lvResults.Items(n).SubItems(11).Text
                            ' Quantity, charge id, item id and outgoing item id come from columns
                            ' 2, 8, 14 and 13.
                            .AddclientinvoicedetailWarehouse(lvResults.Items(n).SubItems(2).Text, lvResults.Items(n).SubItems(8).Text, lvResults.Items(n).SubItems(14).Text, lvResults.Items(n).SubItems(13).Text)
                        End With
                    Next
                Else
                    MsgBox("The invoice could not be saved.", MsgBoxStyle.Information, "Saving Invoice...")
                    Exit Sub
                End If
            End With
            ' The supplementary flag is added only after the header update succeeded.
            If chkbxSupplementary.Checked Then
                cinvoice.addSupplementaryinvoice(True)
            End If
            Me.Close()
            ' After a save, the invoice list opens maximised inside the main form.
            UIWarehouseInvoiceList.MdiParent = MainForm1
            UIWarehouseInvoiceList.WindowState = FormWindowState.Maximized
            UIWarehouseInvoiceList.Show()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Saving Invoice...")
        End Try


    End Sub

    ''' <summary>
    ''' Delete goes through btnDelete_Click, which removes a row only when its caption is Delete;
    ''' arrow keys reload the newly selected row.
    ''' </summary>
    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        If e.KeyCode = Keys.Delete Then
            btnDelete_Click(sender, e)
        End If
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvResults_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Enter in rate, qty or amount advances the btnAdd state machine as a click would.
    ''' </summary>
    Private Sub txtAmount_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtChargeRate.KeyUp, txtQty.KeyUp, txtAmount.KeyUp
        Try

            If e.KeyCode = Keys.Enter Then
                btnAdd_Click(sender, e)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Charges and tax tables are reloaded after the dialog so new entries appear.
    ''' </summary>
    Private Sub btnCharges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCharges.Click
        Try
            Dim ch As New UIAddcharges
            ch.ShowDialog()
            loadcharges()
            loadTaxTables()
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Replays the estimate lines and allows the final save.
    ''' </summary>
    Private Sub lnkEstimates_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkEstimates.LinkClicked
        Try
            loadestimatedetails()
            lnkEstimates.Visible = False
            pnlUsingEstimate.Visible = True
        btnFinalOK.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Also runs when the rates checkbox toggles; the currency id, CurrencyRate and symbol follow
    ''' the chosen currency.
    ''' </summary>
    Private Sub cboCurrency_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCurrency.SelectionChangeCommitted, cboCurrency.SelectedIndexChanged, chkbxRates.CheckedChanged
        Try

            If cboCurrency.Text.Length > 0 Then
                curID = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid

                CurrencyRate = CType(cboCurrency.SelectedItem, freightcurrency).exchangerate
                lblCurr1.Text = CType(cboCurrency.SelectedItem, freightcurrency).currencysymbol
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' With the rates box checked, the charge combo is refilled with only charges priced in
    ''' currency curID.
    ''' </summary>
    Private Sub selectCurCharge()
        Try

            If chkbxRates.Checked = True Then
                Dim ch As New charge
                ch.RateCurrency = New freightcurrency(curID)
                Dim arrcharges As ArrayList = ch.selectRateChargesbyCurrency
                Me.cboChargeDescription.Items.Clear()
                For Each charge As charge In arrcharges
                    Me.cboChargeDescription.Items.Add(charge)
                Next
                Me.cboChargeDescription.DisplayMember = "chargecombo"
                Me.cboChargeDescription.ValueMember = "ChargeId"
            End If

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Amount is rate times qty, with an empty box taken as 0.
    ''' </summary>
    Private Sub txtQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQty.TextChanged
        Try
            txtAmount.Text = CDec(IIf(txtChargeRate.Text = "", 0, txtChargeRate.Text)) * CDec(IIf(txtQty.Text = "", 0, txtQty.Text))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkNewBL_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        Dim newentry As New NewEntry
        newentry.ShowDialog()
    End Sub

    Private Sub lnkConvertor_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkConvertor.LinkClicked
        UIConvertor.ShowDialog()
    End Sub

    Private Sub lnkSetBalance_LinkClicked(sender As System.Object, e As System.EventArgs) Handles lnkSetBalance.LinkClicked
        Dim setBalance As New AddClients(clID)
        setBalance.ShowDialog()
    End Sub

    ''' <summary>
    ''' Same rate times qty rule as the qty box, so editing either keeps the amount current.
    ''' </summary>
    Private Sub txtChargeRate_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtChargeRate.TextChanged
        Try
            txtAmount.Text = CDec(IIf(txtChargeRate.Text = "", 0, txtChargeRate.Text)) * CDec(IIf(txtQty.Text = "", 0, txtQty.Text))
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' An empty or zero rate becomes 1 and an empty qty becomes 1; a rate of 1 is then derived as
    ''' amount divided by qty, e.g. amount 300 with no qty gives qty 1 and rate 300.
    ''' </summary>
    Private Sub txtAmount_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtAmount.TextChanged
        Try
            If CDec(IIf(txtChargeRate.Text = "", 0, txtChargeRate.Text)) = 0 Then txtChargeRate.Text = 1
            If txtQty.Text = "" Then txtQty.Text = 1
            If CDec(txtChargeRate.Text) = 1 Then txtChargeRate.Text = CDec(IIf(txtAmount.Text = "", 1, txtAmount.Text)) / CDec(txtQty.Text)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Currencies and charges are reloaded after currency maintenance since charge rates depend on
    ''' them.
    ''' </summary>
    Private Sub btnCurRate_Click(sender As System.Object, e As System.EventArgs) Handles btnCurRate.Click
        Try
            UIManageCurrency.ShowDialog()
            loadcurrencies()
            loadcharges()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' When an invoice was already created here, Exit is clicked under a relabelled caption and the
    ''' flag cleared before selectClient runs again.
    ''' </summary>
    Private Sub lvCustomers_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)

        Try

            Cursor.Current = Cursors.WaitCursor
            If flagSelect = False Then
                selectClient()
            Else
                btnExit.Text = "&Cancel estimate"
                btnExit.PerformClick()
                flagSelect = False
                selectClient()
            End If

            Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Creates a new invoice header for the chosen client and house and shows its id and number.
    ''' The Cancel Invoice caption lets Exit delete it. A Nothing result leaves the form as it was.
    ''' </summary>
    Private Sub selectClient()
        Try
            Dim cls As client
            Dim balance As Decimal = 0
            Dim ohse As New norrarix(_hseID, New client(clID, clName))
            lblOceanhseId.Text = ohse.norrarixid
            Dim cinvoice As New clientinvoice
            cls = New client(clID, clName)
            cinvoice.client = cls
            cinvoice.norrarix = ohse
            cinvoice.user = auser
            cinvoice = cinvoice.addclientinvoice(False)
            If cinvoice Is Nothing Then Exit Sub
            lblInvoiceID.Text = cinvoice.clientinvoiceid
            txtInvoiceNumber.Text = cinvoice.invoicenumber
            Me.Text = "Client Billing - [ " & ohse.consignee.name & " ]"
            btnAdd.Enabled = True
            btnExit.Text = "&Cancel Invoice"
            flagSelect = True
            Cursor.Current = Cursors.Default


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Tax tables are reloaded on each click of the combo.
    ''' </summary>
    Private Sub cboTaxTable_Click(sender As System.Object, e As System.EventArgs) Handles cboTaxTable.Click
        loadTaxTables()
    End Sub

    ''' <summary>
    ''' Choosing a tax table overrides the one set from the charge for the next tax calculation.
    ''' </summary>
    Private Sub cboTaxTable_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTaxTable.SelectionChangeCommitted, cboTaxTable.SelectedIndexChanged
        Try
            If cboTaxTable.Text.Length > 0 Then
                taxTableID = CType(cboTaxTable.SelectedItem, taxtable).taxTableID
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboHseBL_SelectedIndexChanged(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Choosing a client loads that client's outgoing packages and clears the package group.
    ''' </summary>
    Private Sub cboClient_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClient.SelectionChangeCommitted
        clID = CType(cboClient.SelectedItem, client).clientid
        clName = CType(cboClient.SelectedItem, client).name
        loadPackages()
        comp = ""
    End Sub
    Private Sub loadPackages()
        Try
            Dim outgoItem As New outgoingitem
            Dim arr As ArrayList = outgoItem.selectoutgoingitemByClientInvoice(clID)
            lvPackages.SetObjects(arr)
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The header must exist before the package lines are added, since the final save writes them
    ''' under lblInvoiceID.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles linkCreateInvoice.LinkClicked
        selectClient()
        FillPackageInvoiceDetails()

    End Sub

    ''' <summary>
    ''' The first checked package fixes comp; checking any item then checks all packages with the
    ''' same first-column text and unchecks the rest. The house id comes from the first checked
    ''' package, and clearing every check resets comp.
    ''' </summary>
    Private Sub lvPackages_ItemChecked(sender As System.Object, e As System.Windows.Forms.ItemCheckedEventArgs) Handles lvPackages.ItemChecked
        Dim comp1 As String = ""
        If comp = "" Then
            comp = e.Item.SubItems(0).Text
        End If
        For Each itm As ListViewItem In lvPackages.Items
            If itm.SubItems(0).Text = comp Then
                If lvPackages.Items(e.Item.Index).Checked = True Then itm.Checked = True
            Else
                If lvPackages.Items(e.Item.Index).Checked = True Then itm.Checked = False
            End If
        Next
        Try
            _hseID = lvPackages.CheckedItems(0).SubItems(8).Text
        Catch
        End Try
        If lvPackages.CheckedItems.Count = 0 Then
            comp = "" : comp1 = ""
        End If
    End Sub

    Private Sub cboClient_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboClient.SelectedIndexChanged
        comp = ""
    End Sub

    ''' <summary>
    ''' When several packages are checked, only items whose Text equals comp stay checked.
    ''' </summary>
    Private Sub lvPackages_Click(sender As System.Object, e As System.EventArgs) Handles lvPackages.Click
        'ensure no more than one charge per invoice
        Dim f As Integer = 0
        If lvPackages.CheckedItems.Count > 1 Then
            With lvPackages
                For f = 0 To .Items.Count - 1
                    If comp = .Items(f).Text Then
                        .Items(f).Checked = True
                    Else
                        .Items(f).Checked = False
                    End If
                Next
            End With
        End If
    End Sub

    Private Sub chkbxWHT1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkbxWHT1.CheckedChanged

    End Sub

End Class
