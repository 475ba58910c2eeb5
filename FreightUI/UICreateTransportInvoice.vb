' Builds a client invoice for transport work in an MDI child form. Picking a customer lists that
' customer's log entries to invoice in lvLogs1. Checking log entries sums their quantity, rate and
' amount into the charge panel, and the create-invoice link then saves an invoice header, which
' may be marked supplementary. Charges go into the lvResults grid, with levy and tax worked out
' from the charge's tax table. Final OK writes the header and then each grid row as a detail. The
' button captions drive the editing states, and the handlers share field state: the grid's fixed
' column order, ChargeId, taxTableID, totLevy, tottax, lgID and invID.
Imports LansaVex

Public Class UICreateTransportInvoice
    ''' <summary>
    ''' User built from myuserid with a fixed set of flags. It is attached as the user on the
    ''' invoice headers built in firstSave, CreateInvoice and btnFinalOK_Click.
    ''' </summary>
    Dim auser As New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, _
                                     False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, _
                                     True, True, False, True, True, _
                                     False, False, False, False, False, False, False, False, False, False, False, False)
    ''' <summary>
    ''' Tax for the current charge, set by calc_tax. calc_Levy also sets it to zero, so calc_Levy
    ''' must run before calc_tax.
    ''' </summary>
    Dim tottax As Single = 0.0
    ''' <summary>
    ''' Levy for the current charge, set by calc_Levy. calc_tax is given the amount plus this levy,
    ''' so the levy is itself taxed.
    ''' </summary>
    Dim totLevy As Decimal
    ''' <summary>
    ''' Holds the result of calc_Inclusive_Amt, which is rounded to three places before it is stored
    ''' in this Integer.
    ''' </summary>
    Dim TotalInclusiveAmount As Integer
    Dim first_save As Boolean = True
    Dim chargetype As Char
    Dim _arr As ArrayList ' contains chrages selected for an estimate
    Dim _estimateArr As ArrayList
    Dim _projectArr As ArrayList
    Dim _InvoiceArr As ArrayList
    Dim curID As Integer
    Dim CurrencyRate As Decimal
    Dim shipperID As Integer
    ''' <summary>
    ''' Charge id of the grid row last clicked with the mouse. CurrentItem uses it to find that row
    ''' again after the user has picked a different charge while editing.
    ''' </summary>
    Dim OldChargeID As Integer
    ''' <summary>
    ''' Log-book id used to build the LogBook for new and final invoices. It is set by the
    ''' constructors, by clicking or checking a row in lvLogs1, and by clicking a row in lvResults.
    ''' CreateInvoice refuses to run unless it is greater than zero.
    ''' </summary>
    Private lgID As Integer = 0
    Private clID As Integer
    ''' <summary>
    ''' Invoice header being edited. A non-zero value at Load reloads its details. CreateInvoice
    ''' sets it, cancelling deletes it, and final OK saves to it.
    ''' </summary>
    Private invID As Integer
    Private prevInvID As Integer
    Private prj As LogBook = Nothing
    Public act As Boolean = True
    Private EstimateArr As ArrayList
    Private accId As Int16
    Private accItemId As Int16
    Private termID As Int16
    Private recur As Boolean = False
    ''' <summary>
    ''' Tax table used by calc_Levy and calc_tax. It is set both by choosing a charge and by
    ''' choosing from cboTaxTable, and whichever happened last wins.
    ''' </summary>
    Private taxTableID As Int16
    Private prjStatus As String
    Private expensesInvoiced As Boolean = False
    Private actID As Integer
    Private startID As Integer
    Private endID As Integer
    Private vehID As Integer
    Private empID As Integer
    Private logDate As Date
    Private ldcombos As New loadsticombos
    Private actype As String
    ''' <summary>
    ''' Running totals over the checked rows of lvLogs1, rebuilt from zero on every check change.
    ''' </summary>
    Private totalRate As Decimal = 0
    Private totalQty As Decimal = 0
    Private totalAmt As Decimal = 0
    Private exp As Boolean
    Private ld As New loadsticombos
    Private expAmount As Decimal
    Private oldAmt As String
    Private invdetailID As Integer
    ''' <summary>
    ''' Debit account chosen in cboAccountsReceivable, passed to editclientinvoice1 when the invoice
    ''' is finalised.
    ''' </summary>
    Private DrAccountID As Integer
    Private DrAccountItemID As Integer
    Private DrAccountItemName As String
    Private DrAccountName As String
    Private DraccType As String
    ''' <summary>
    ''' Charge of the row being entered or edited. ItemExist matches it against grid column 9.
    ''' </summary>
    Private ChargeId As Integer
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Opens an invoice that already exists. Because invID is non-zero, Load refills the grid from
    ''' the saved details. Final OK stays disabled until a charge is saved.
    ''' </summary>
    Sub New(ByVal projid As Integer, ByVal projDesc As String, ByVal _invid As Integer, ByVal pclient As String, ByVal invdate As Date, ByVal pinvoice As String, ByVal custid As Integer)
        InitializeComponent()
        lgID = projid

        invID = _invid
        clID = custid
        txtInvoiceNumber.Text = pinvoice
        dtpInvoiceDate.Value = invdate

        btnFinalOK.Enabled = False
        btnExit.Text = "Clo&se"

    End Sub
    ''' <summary>
    ''' Same as the existing-invoice constructor but sets recur and enables final OK at once,
    ''' without setting the number or date.
    ''' </summary>
    Sub New(ByVal projid As Integer, ByVal projDesc As String, ByVal _invid As Integer, ByVal pclient As String, ByVal custid As Integer)
        InitializeComponent()
        lgID = projid
        invID = _invid
        clID = custid

        btnFinalOK.Enabled = True
        btnExit.Text = "Clo&se"
        recur = True

    End Sub

    Sub New(ByVal projid As Integer)
        MyBase.New()

        InitializeComponent()
        lgID = projid
    End Sub
    ''' <summary>
    ''' Reads the details of a previous invoice into _InvoiceArr as soon as the controls exist.
    ''' </summary>
    Sub New(ByVal projid As Integer, ByVal pinvID As Integer)
        MyBase.New()

        InitializeComponent()
        lgID = projid
        prevInvID = pinvID
        PreviousInvoiceDetails()
    End Sub

    ''' <summary>
    ''' Shows the given form as a child of MainForm1, first closing the active child when it has the
    ''' same Name. With no active child, ActiveMdiChild is Nothing, and the NullReferenceException
    ''' branch still shows the form. Any other exception is swallowed and nothing is shown.
    ''' </summary>
    Private Sub showForm(ByRef formname As Form)
        Me.SuspendLayout()
        Try
            'close current mdichild
            If (MainForm1.ActiveMdiChild.Name = formname.Name) Then
                MainForm1.ActiveMdiChild.Close()

                formname.MdiParent = MainForm1
                formname.Show()
            Else
                formname.MdiParent = MainForm1
                formname.Show()
            End If
        Catch ex As Exception
            If TypeOf ex Is NullReferenceException Then
                formname.MdiParent = MainForm1
                formname.Show()
            End If
        Finally
            Me.ResumeLayout()
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' CreateInvoice sets this caption once a header is saved. Cancelling deletes that header,
        ' and a return of 1 resets the form to its state before the invoice was created. Any other
        ' caption just closes the form.
        If btnExit.Text = "&Cancel Invoice" Then
            Dim cl As New clientinvoice(invID)
            Dim rv As Integer = cl.deleteclientinvoiceTransport
            If rv = 1 Then
                btnExit.Text = "E&xit"
                txtInvoiceNumber.Text = ""
                btnAdd.Enabled = False
                grpbxProject.Enabled = True
                btnFinalOK.Enabled = False
            End If
        Else
            Me.Close()
        End If
    End Sub

    Private Sub loadcurrencies()

        Dim F As New loadsticombos
        F.loadfreightcurrencies(cboCurrency)


    End Sub

    ''' <summary>
    ''' The designer sets the caption after ControlBox = False; Mono had sized the window for no caption and keeps that
    ''' size, so the caption covered the bottom strip. The client size is set again once the caption exists.
    ''' </summary>
    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        If Not IsHandleCreated Then Me.ClientSize = Me.ClientSize
    End Sub

    Private Sub ClientInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid is filled before the combos are loaded. If the currency lookup fails, lblCurr1
        ' keeps its designer text.
        If invID <> 0 Then
            loadinvoicedetails()
        End If
        loadCustomers()
        loadcurrencies()
        selectCurCharge()
        Me.loadTaxTables()
        Me.loadTerms()
        loadAccountReceivables()
        Dim c As New currency
        Try
            c = c.selectcurrency
            lblCurr1.Text = c.currencyname
        Catch ex As Exception

        End Try


    End Sub

    Private Sub loadTaxTables()
        Dim obj As New loadsticombos
        obj.loadTaxTables(cboTaxTable)
    End Sub

    Private Sub taxtableName()
        Try
            ' Looks up the table name by taxTableID and shows it as the combo text. When the text
            ' matches a list entry, cboTaxTable_SelectedIndexChanged sets taxTableID again from
            ' that entry.
            Dim ct As New taxtable(taxTableID, "", Nothing)
            cboTaxTable.Text = ct.selecttaxTableNameById
        Catch ex As Exception

        End Try
    End Sub

    Private Sub loadCustomers()
        Try
            Dim F As New loadsticombos
            F.loadclients(cboSearchClient)
        Catch ex As Exception

        End Try
    End Sub


    Private Sub loadinvoicedetails()
        Try
            ' Rebuilds grid rows with the same 16 columns that addInvoiceDetails uses: 0 name, 1
            ' qty, 2 rate, 3 amount, 4 levy, 5 tax, 6 total, 7 client, 8 log, 9 charge id, 10
            ' charge type, 11 tax table, 12 details, 13 amount invoiced, 14 detail id, 15 flag.
            ' Saved rows carry their detail id in column 14, while newly added rows carry 0.
            Dim iv As New invoicedetail(0, 0, 0, 0, New clientinvoice(invID), Nothing, 0, "", 0, 0, Nothing)

            Dim apArr As ArrayList
            apArr = iv.selectclientinvoicedetail

            For Each inv As invoicedetail In apArr
                Dim Itm As New ListViewItem(inv.mycharge.chargename)
                Itm.SubItems.Add(inv.Qty)
                Itm.SubItems.Add(inv.Rate)
                Itm.SubItems.Add(inv.chargeamount)
                Itm.SubItems.Add(inv.ChargeLevy)
                Itm.SubItems.Add(inv.chargetax)
                Itm.SubItems.Add(inv.totalCharge)
                Itm.SubItems.Add(clID)
                Itm.SubItems.Add(lgID)
                Itm.SubItems.Add(inv.mycharge.chargeid)
                Itm.SubItems.Add(inv.mycharge.ChargeType)
                Itm.SubItems.Add(inv.TaxTable.taxTableID)
                Itm.SubItems.Add(inv.DetailDescription)
                Itm.SubItems.Add(0)
                Itm.SubItems.Add(inv.invoicedetailid)

                Itm.SubItems.Add(0) 'maximgum Tonnage
                lvResults.Items.Add(Itm)


            Next
            ' Any failure while loading is swallowed, leaving whatever rows were already added,
            ' without totals.
            calc_total_amounttax()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub PreviousInvoiceDetails()
        Dim iv As New invoicedetail()

        iv.invoice = New clientinvoice(prevInvID)

        _InvoiceArr = iv.selectclientinvoicedetail

        If _InvoiceArr IsNot Nothing Or _InvoiceArr.Count < 0 Then

        End If
    End Sub
    Private Sub loadcharges()

        ld.LoadBillableCharges(cboChargeDescription)


    End Sub
    ''' <summary>
    ''' Same load as loadcharges but with errors swallowed. It runs at Load and again after the
    ''' charges dialog closes.
    ''' </summary>
    Private Sub selectCurCharge()
        Try
            ld.LoadBillableCharges(cboChargeDescription)
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Sets or clears error marks on the charge combo and the amount box, based only on whether
    ''' each is empty.
    ''' </summary>
    Private Sub myerrors()
        'this checks for input errors 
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
    Sub firstSave()
        Dim c As New clientinvoice()
        Dim prj As New LogBook(lgID, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", New client(clID))
        c.LogBook = prj
        c.user = auser
    End Sub
    ''' <summary>
    ''' Each caption is a state. Add opens the panel, locks the project group, grid, invoice number
    ''' and supplementary box, and becomes Save. Save needs an amount, appends a row, enables final
    ''' OK and returns to Add. Edit, set by clicking a grid row, opens the panel and becomes Update.
    ''' Update rewrites the row and returns to Add. Pressing Enter in the rate box also arrives
    ''' here.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim aa As String = btnAdd.Text
        Select Case aa
            Case "&Add"
                grpbxProject.Enabled = False
                pnlCharges.Enabled = True
                btnAdd.Text = "&Save"
                cboChargeDescription.Focus()
                btnDelete.Text = "&Cancel"
                btnDelete.Enabled = True
                lvResults.Enabled = False
                txtInvoiceNumber.Enabled = False
                chkbxSupplementary.Enabled = False 'Disables the supplementary option this prevents duplication
                first_save = False

            Case "&Edit"

                pnlCharges.Enabled = True
                btnAdd.Text = "&Update"
                Me.txtChargeRate.Focus()
                btnDelete.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
                updatedetail()
                btnAdd.Text = "&Add"
                txtAmount.Text = ""
                pnlCharges.Enabled = False
            Case "&Save"

                If txtAmount.Text = "" Then
                    MsgBox("Please enter charge amount", MsgBoxStyle.OkOnly, "Charge Amount")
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
    ''' Totals the amount, levy and tax columns (3, 4, 5) from their text. For example, rows of
    ''' 100/2/15.30 and 50/1/7.65 give an amount of 150, levy of 3, tax of 22.95 and a total of
    ''' 175.95. A non-numeric cell throws out of this method.
    ''' </summary>
    Private Sub calc_total_amounttax()
        Dim amt As Decimal = 0.0
        Dim tax As Decimal = 0.0
        Dim levy As Decimal = 0.0
        Dim i As Integer = 1
        For Each lst As ListViewItem In lvResults.Items
            amt += CType(lst.SubItems(3).Text, Decimal)
            levy += CType(lst.SubItems(4).Text, Decimal)
            tax += CType(lst.SubItems(5).Text, Decimal)
        Next
        txtInvoiceamount.Text = amt
        txtInvoiceTax.Text = tax
        txtLevy.Text = levy
        txtTotalInvoiceAmount.Text = (amt + tax + levy)
    End Sub

    ''' <summary>
    ''' Works backwards from a tax-inclusive amount. The divisor 1 + tax + levy + levy*tax equals (1
    ''' + levy)(1 + tax), which matches the forward path, where tax is charged on the amount plus
    ''' levy. With levy 0.02 and tax 0.15, the divisor is 1.173, so 117.3 gives 100. Rates of the
    ''' same kind are summed across the table's entries.
    ''' </summary>
    Private Sub calc_Inclusive_Amt(ByVal amt As Decimal)
        Try
            tottax = 0
            totLevy = 0
            TotalInclusiveAmount = 0
            'these computations seperate the tax/levy/amount before adding tax or levy
            Dim levy As Decimal = 0.0
            Dim tax As Decimal = 0.0

            Dim taxmgr As New taxTableEntry
            taxmgr.taxTable = New taxtable(taxTableID)
            Dim taxarr As ArrayList = taxmgr.selecttaxTableEntry
            For Each tx As taxTableEntry In taxarr
                Dim ch As New charge(CType(cboChargeDescription.SelectedItem, charge).chargeid, "", "", 0, 0, Nothing, 0, New taxtable(taxTableID))
                If ch.taxTable.taxTableID = 0 Then
                    tx.taxValue = 0
                End If
                If tx.Levy = True Then 'this is a  levy
                    levy += tx.taxValue
                End If
                If tx.Levy = False Then 'this is a tax
                    tax += tx.taxValue
                End If

            Next
            TotalInclusiveAmount = Math.Round(amt / (1 + tax + (levy * tax) + levy), 3)

        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' A fresh item is built first, but ItemExist, or failing that CurrentItem, replaces it by
    ''' reference with the matching grid row. The edits then land on that existing row, and the
    ''' fresh item is never added. If no row matches, only the totals are recomputed.
    ''' </summary>
    Private Sub updatedetail()


        Dim Itm As New ListViewItem(cboChargeDescription.Text)
        With Itm.SubItems
            .Add(txtQty.Text) 'to be made visible
            .Add(txtChargeRate.Text)

            expAmount = txtAmount.Text
            .Add(expAmount)

            '------------------------
            .Add(totLevy) 'levy
            .Add(tottax) 'tax
            .Add(expAmount + CDec(tottax) + totLevy)
            .Add(clID)
            .Add(lgID)
            .Add(ChargeId)
            .Add(chargetype) 'this shows the type of charge
            .Add(taxTableID)
            .Add(txtDetails.Text) 'detail
            .Add(0) 'amountinvoiced
            .Add(invdetailID)
            .Add(1)
        End With

        If ItemExist(Itm) Then

            ' Levy is worked out first because calc_Levy also zeroes tottax, and the tax base
            ' includes the levy.
            calc_Levy(CType(txtAmount.Text, Decimal))
            calc_tax(CType(txtAmount.Text, Decimal) + totLevy)

            expAmount = CType(txtAmount.Text, Decimal)
            Itm.SubItems(1).Text = txtQty.Text
            Itm.SubItems(2).Text = txtChargeRate.Text

            Itm.SubItems(3).Text = expAmount
            Itm.SubItems(4).Text = totLevy
            Itm.SubItems(6).Text = (expAmount + CDec(tottax) + totLevy)
            Itm.SubItems(5).Text = tottax
            Itm.SubItems(9).Text = ChargeId
            Itm.SubItems(11).Text = taxTableID
            Itm.SubItems(12).Text = txtDetails.Text
            Itm.SubItems(13).Text = 0
            Itm.SubItems(14).Text = invdetailID
            ' Edited rows get 1 in column 15, whereas loaded and added rows hold 0 there.
            Itm.SubItems(15).Text = 1
        ElseIf CurrentItem(Itm) Then

            calc_Levy(CType(txtAmount.Text, Decimal))
            calc_tax(CType(txtAmount.Text, Decimal) + totLevy)
            expAmount = CType(txtAmount.Text, Decimal)
            Itm.SubItems(0).Text = cboChargeDescription.Text
            Itm.SubItems(1).Text = txtQty.Text
            Itm.SubItems(2).Text = txtChargeRate.Text

            Itm.SubItems(3).Text = expAmount
            Itm.SubItems(4).Text = totLevy
            Itm.SubItems(6).Text = (expAmount + CDec(tottax) + totLevy)
            Itm.SubItems(5).Text = tottax
            Itm.SubItems(9).Text = ChargeId
            Itm.SubItems(11).Text = taxTableID
            Itm.SubItems(12).Text = txtDetails.Text
            Itm.SubItems(13).Text = 0
            Itm.SubItems(14).Text = invdetailID
            Itm.SubItems(15).Text = 1
        End If
        calc_total_amounttax()
    End Sub
    ''' <summary>
    ''' Like ItemExist but matches column 9 against OldChargeID. It returns the first match through
    ''' the ByRef argument.
    ''' </summary>
    Private Function CurrentItem(ByRef lstT As ListViewItem) As Boolean
        For Each lst As ListViewItem In lvResults.Items
            If CDbl(lst.SubItems(9).Text) = OldChargeID Then

                lstT = lst
                Return True

            End If
        Next
        Return False
    End Function
    ''' <summary>
    ''' Appends one row for the panel's charge. For example, an amount of 100 on a table with a 0.02
    ''' levy and a 0.15 tax gives a levy of 2, tax of 15.30 on 102, and a total of 117.30. If
    ''' txtAmount does not parse, the error is swallowed and no row is added, although btnAdd_Click
    ''' still closes the panel.
    ''' </summary>
    Private Sub addInvoiceDetails()
        Try


            calc_Levy(CType(txtAmount.Text, Decimal))
            calc_tax(CType(txtAmount.Text, Decimal) + totLevy)

            Dim Itm As New ListViewItem(cboChargeDescription.Text)
            With Itm.SubItems
                .Add(txtQty.Text) 'to be made visible
                .Add(txtChargeRate.Text)

                expAmount = txtAmount.Text
                .Add(txtAmount.Text)

                '------------------------
                .Add(totLevy) 'levy
                .Add(tottax) 'tax
                .Add(expAmount + CDec(tottax) + totLevy)
                .Add(clID)
                .Add(lgID)
                .Add(ChargeId)
                .Add(chargetype) 'this shows the type of charge
                .Add(taxTableID)
                .Add(txtDetails.Text) 'detail
                .Add(0) 'amountinvoiced
                ' Detail id and flag are both 0 for a row that has not been saved.
                .Add(0)
                .Add(0)
            End With


            lvResults.Items.Add(Itm)
            calc_total_amounttax()

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Returns the first row whose column 9 equals ChargeId, so a charge appears at most once
    ''' through this path. A non-numeric cell lands in the handler, and the function falls through
    ''' to False.
    ''' </summary>
    Private Function ItemExist(ByRef lstT As ListViewItem) As Boolean
        Try
            For Each lst As ListViewItem In lvResults.Items
                If CDbl(lst.SubItems(9).Text) = ChargeId Then

                    lstT = lst
                    Return True

                End If
            Next

            Return False
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Adds amt times the value of each non-levy entry, rounding to two places after each entry. A
    ''' table with no entries leaves the tax at 0. A failed lookup stops the sum where it was.
    ''' </summary>
    Private Sub calc_tax(ByVal amt As Decimal)
        Try
            tottax = 0
            Dim taxmgr As New taxTableEntry
            taxmgr.taxTable = New taxtable(taxTableID)
            Dim taxarr As ArrayList = taxmgr.selecttaxTableEntry
            For Each tx As taxTableEntry In taxarr
                Dim ch As New charge(ChargeId, "", "", 0, 0, Nothing, 0, New taxtable(taxTableID))
                If tx.Levy = False Then 'this is a  Tax
                    tottax = Math.Round((tottax + (amt * tx.taxValue)), 2)
                End If
            Next

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sums amt times each levy entry's value, rounded to two places per step. It also zeroes
    ''' tottax, so any earlier tax result is discarded.
    ''' </summary>
    Private Sub calc_Levy(ByVal amt As Decimal)
        Try

            tottax = 0
            totLevy = 0 'levy


            Dim taxmgr As New taxTableEntry
            taxmgr.taxTable = New taxtable(taxTableID)
            Dim taxarr As ArrayList = taxmgr.selecttaxTableEntry
            For Each tx As taxTableEntry In taxarr
                Dim ch As New charge(ChargeId, "", "", 0, 0, Nothing, 0, New taxtable(taxTableID))
                If tx.Levy = True Then 'this is a  levy
                    totLevy = Math.Round((totLevy + (amt * tx.taxValue)), 2)
                End If
            Next

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Bound to both SelectedIndexChanged and SelectionChangeCommitted, so one pick can run it
    ''' twice. The list rate is copied in only when the amount is empty or zero, so an amount
    ''' already entered is kept. Setting the rate fires txtChargeRate_TextChanged, which also
    ''' recomputes the amount.
    ''' </summary>
    Private Sub cboChargeDescription_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboChargeDescription.SelectedIndexChanged, cboChargeDescription.SelectionChangeCommitted
        Try
            Dim ch As New charge(CType(cboChargeDescription.SelectedItem, charge).chargeid, "", CType(cboChargeDescription.SelectedItem, charge).type, Nothing,
                            Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, New account(CType(cboChargeDescription.SelectedItem, charge).Account.accountId), "")
            ChargeId = ch.chargeid
            chargetype = ch.type
            If CType(IIf(txtAmount.Text = "", 0, txtAmount.Text), Decimal) = 0 Then
                txtChargeRate.Text = CType(cboChargeDescription.SelectedItem, charge).chargeRate

                If txtQty.Text.Length > 0 Then
                    txtAmount.Text = CType(txtQty.Text, Decimal) * CType(txtChargeRate.Text, Decimal)
                End If

            End If
            ' The chosen charge's tax table replaces any earlier choice made in cboTaxTable.
            ' taxtableName then shows that table's name.
            taxTableID = CType(cboChargeDescription.SelectedItem, charge).taxTable.taxTableID
            taxtableName()
            accId = CType(cboChargeDescription.SelectedItem, charge).Account.accountId
            accItemId = CType(cboChargeDescription.SelectedItem, charge).accountItem.AccountItemId
            txtChargeRate.Focus()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' Cancel closes the panel without saving. Delete removes the first selected row and
            ' recomputes the totals. With nothing selected, Item(0) throws and the error is
            ' swallowed.
            If btnDelete.Text = "&Cancel" Then
                pnlCharges.Enabled = False
                lvResults.Enabled = True
                btnAdd.Text = "&Add"
                btnDelete.Enabled = False
            ElseIf btnDelete.Text = "&Delete" Then
                lvResults.SelectedItems.Item(0).Remove()
                calc_total_amounttax()
                btnAdd.Text = "&Add"
                pnlCharges.Enabled = False
                btnDelete.Text = "&Cancel"
                ' With the grid empty, expensesInvoiced goes back to False.
                If lvResults.Items.Count = 0 Then
                    expensesInvoiced = False
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Called from lvResults_KeyUp. It leaves OldChargeID, invdetailID and txtDetails as the last
    ''' mouse click set them. The amount is set before qty and rate, and their TextChanged handlers
    ''' then rewrite txtAmount as rate times qty.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try


            btnDelete.Text = "&Delete"
            btnAdd.Text = "&Edit"
            btnDelete.Enabled = True
            Dim Itm As ListViewItem

            Itm = lvResults.SelectedItems.Item(0)


            cboChargeDescription.Text = Itm.SubItems.Item(0).Text
            txtAmount.Text = Itm.SubItems.Item(3).Text

            ChargeId = CType(Itm.SubItems.Item(9).Text, Integer)
            lgID = CType(Itm.SubItems.Item(8).Text, Integer)
            txtQty.Text = Itm.SubItems.Item(1).Text
            txtChargeRate.Text = Itm.SubItems.Item(2).Text


            Itm = Nothing


        Catch ex As Exception

        End Try
    End Sub
    Private Sub loadTerms()
        ld.loadInvoiceTerms(cboTerms)
    End Sub
    ''' <summary>
    ''' Needs a total first. The header is saved through editclientinvoice1 together with the debit
    ''' account. Only when that returns True is each grid row written as a detail. Any exception is
    ''' swallowed, and the form then stays open.
    ''' </summary>
    Private Sub btnFinalOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinalOK.Click
        If txtTotalInvoiceAmount.Text = "" Then
            MsgBox("Please enter invoice details", MsgBoxStyle.OkOnly, "Details Needed")
            Exit Sub
        End If
        Dim i As Short = 1
        Dim ExpnsSelected As String = ""
        Dim invDetail As New invoicedetail
        Dim inv As New clientinvoice()

        prj = New LogBook(lgID, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", New client(clID))

        Try
            With inv
                .invoicedate = dtpInvoiceDate.Value
                .DueDate = dtpPayDate.Value.Date
                .Term = New clientinvoiceterm(termID)
                .invoicenumber = txtInvoiceNumber.Text
                .invoiceamount = CType(txtTotalInvoiceAmount.Text, Decimal)
                .notes = txtNotes.Text
                .clientinvoiceid = invID
                .totaltax = txtInvoiceTax.Text
                .TotalLevy = txtLevy.Text
                .user = auser
                .LogBook = prj
                If .editclientinvoice1(DrAccountID, DrAccountItemID, DraccType, DrAccountName) = True Then
                    ' One invoicedetail object is reused. Each pass overwrites its fields before
                    ' addclientinvoicedetailTransport, so a row's values must be stored by that
                    ' call before the next pass. Column 14, the detail id, is not passed on.
                    For x As Short = 0 To lvResults.Items.Count - 1
                        With invDetail
                            .invoice = inv
                            .Qty = lvResults.Items(x).SubItems(1).Text
                            .Rate = lvResults.Items(x).SubItems(2).Text
                            .chargeamount = lvResults.Items(x).SubItems(3).Text
                            .ChargeLevy = lvResults.Items(x).SubItems(4).Text
                            .chargetax = lvResults.Items(x).SubItems(5).Text
                            .mycharge = New charge(CType(lvResults.Items(x).SubItems(9).Text, Integer), lvResults.Items(x).SubItems(0).Text, lvResults.Items(x).SubItems(10).Text, Nothing, Nothing, Nothing, Nothing, _
                                                    New taxtable(lvResults.Items(x).SubItems(11).Text))
                            .DetailDescription = lvResults.Items(x).SubItems(12).Text
                            .addclientinvoicedetailTransport(clID)
                        End With
                    Next
                End If
            End With

            ' Runs whenever the box is checked, whatever editclientinvoice1 returned.
            If chkbxSupplementary.Checked = True Then
                inv.addSupplementaryinvoiceTransport(True)
            End If
            Me.Close()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub loadAccountReceivables()
        ld.loadAccountsReceivable(cboAccountsReceivable, 1)
    End Sub

    ''' <summary>
    ''' Delete goes through the same path as the Delete button. Up and Down reload the panel,
    ''' because by KeyUp the selection has already moved.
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
    ''' Needs a log selected or checked, so that lgID is above zero. If this log already has an
    ''' invoice, the user must agree to a supplementary one: Yes forces the box on and locks it, and
    ''' No aborts. Once the header is saved, the number is shown, Add is enabled, and Exit becomes
    ''' Cancel Invoice so that the header can be deleted.
    ''' </summary>
    Private Sub CreateInvoice()
        Try
            Dim eCl As New client(clID)
            prj = New LogBook(lgID, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                              New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, _
                                       False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, _
                                       True, True, False, True, True, _
                                       False, False, False, False, False, False, False, False, False, False, False, False), _
                              "", "", eCl)

            If lgID > 0 Then
                Dim c As New clientinvoice
                c.LogBook = prj
                c.user = auser
                ' Set before the existence check, whatever its result.
                transType = "Supplementary"
                If c.checkinvoice_existTransport.Count > 0 Then
                    Select Case MsgBox("There is an invoice for this customer,this is a supplementary invoice. Continue? ", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Invoice Exists")

                        Case MsgBoxResult.Yes
                            chkbxSupplementary.Checked = True
                            chkbxSupplementary.Enabled = False
                        Case MsgBoxResult.No
                            Exit Sub
                    End Select

                Else
                    chkbxSupplementary.Checked = False
                    chkbxSupplementary.Enabled = True
                End If
                ' A Nothing result means no header was created, so the form stays in its state
                ' before the invoice.
                c = c.addclientinvoiceTransport
                If c Is Nothing Then
                    Exit Sub
                End If
                invID = c.clientinvoiceid
                txtInvoiceNumber.Text = c.invoicenumber

                Me.Text = "Client Billing - [ " + prj.Customer.name + " ]"

                btnAdd.Enabled = True
                btnExit.Text = "&Cancel Invoice"
            Else
                MsgBox("Transport details not saved", MsgBoxStyle.Information, "Transport Details")
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reloads the charges so that any added in the dialog appear in the combo.
    ''' </summary>
    Private Sub btnCharges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCharges.Click
        Try
            Dim frm As New UIAddcharges
            frm.ShowDialog()
            selectCurCharge()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' An empty rate or qty counts as 1. For example, rate 25 with an empty qty gives 25. Text that
    ''' does not parse leaves the amount unchanged.
    ''' </summary>
    Private Sub txtQty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtQty.TextChanged
        Try

            txtAmount.Text = CType(IIf(txtChargeRate.Text = "", 1, txtChargeRate.Text), Decimal) * CType(IIf(txtQty.Text = "", 1, txtQty.Text), Decimal)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkSetBalance_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New AddClients(clID)
        frm.ShowDialog()
    End Sub

    Private Sub lnkCreateInvoice_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkCreateInvoice.LinkClicked
        CreateInvoice()

    End Sub

    ''' <summary>
    ''' Fills defaults around a typed amount: rate 1 when the rate is zero, qty 1 when qty is empty.
    ''' Setting those boxes fires their handlers, which rewrite txtAmount as rate times qty, so
    ''' these defaults can replace the amount typed.
    ''' </summary>
    Private Sub txtAmount_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmount.TextChanged
        Try
            If CType(IIf(txtChargeRate.Text = "", 1, txtChargeRate.Text), Decimal) = 0 Then
                txtChargeRate.Text = 1
            End If
            If txtQty.Text = "" Then
                txtQty.Text = 1
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtChargeRate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChargeRate.TextChanged
        Try
            ' An empty rate counts as 1, but an empty qty throws and is swallowed, leaving the
            ' amount as it was.
            txtAmount.Text = CType(IIf(txtChargeRate.Text = "", 1, txtChargeRate.Text), Decimal) * CType(txtQty.Text, Decimal)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvProjects_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            CreateInvoice()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboCustomers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        loadCustomers()
    End Sub

    ''' <summary>
    ''' The table chosen here is used by the next levy and tax calculation, until another charge
    ''' selection replaces it.
    ''' </summary>
    Private Sub cboTaxTable_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTaxTable.SelectedIndexChanged
        Try
            taxTableID = CType(cboTaxTable.SelectedItem, taxtable).taxTableID
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNotes.Click
        If txtNotes.Text = "Notes" Then
            txtNotes.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Lists logs for the vehicle held in vehID between the two dates. It uses a six-column layout,
    ''' unlike the thirteen columns that clientLogs writes and the lvLogs1 handlers read.
    ''' </summary>
    Public Sub loadAll(ByVal date1 As Date, ByVal date2 As Date)
        Try
            lvLogs1.Items.Clear()

            Dim iv As New LogBook
            Dim ivarr As New ArrayList
            ivarr = iv.SelectLogs(date1, date2, vehID)

            For Each inv As LogBook In ivarr

                Dim Itm As New ListViewItem(inv.logactivity.logactivityname)
                Itm.SubItems.Add(inv.LogDate)

                Itm.SubItems.Add(inv.Destinationlocation.destinationName)

                Itm.SubItems.Add(inv.Billoflading)
                Itm.SubItems.Add(inv.LogDetails)
                Itm.SubItems.Add(inv.LogID)

                lvLogs1.Items.Add(Itm)

            Next

            lvLogs1.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboSearchClient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSearchClient.SelectedIndexChanged
        Try
            ' Only records the client. The log list is reloaded on SelectionChangeCommitted.
            clID = CType(cboSearchClient.SelectedItem, client).clientid
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboSearchClient_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSearchClient.SelectionChangeCommitted
        clientLogs()
    End Sub

    ''' <summary>
    ''' Fills lvLogs1 with the columns that the click and check handlers read: 0 date, 1 bill of
    ''' lading, 2 delivery note, 3 destination, 4 customer, 5 vehicle, 6 qty, 7 rate, 8 tonnage, 9
    ''' amount, 10 log id, 11 start location, 12 employee id.
    ''' </summary>
    Private Sub clientLogs()
        Try
            clID = CType(cboSearchClient.SelectedItem, client).clientid
            lvLogs1.Items.Clear()
            Dim iv As New LogBook(0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", New client(clID))
            Dim ivarr As New ArrayList
            ivarr = iv.SelectClientLogsToInvoice
            If ivarr.Count > 0 Then
                For Each inv As LogBook In ivarr

                    Dim Itm As New ListViewItem(inv.LogDate)

                    Itm.SubItems.Add(inv.Billoflading)
                    Itm.SubItems.Add(inv.DeliveryNote)
                    Itm.SubItems.Add(inv.Destinationlocation.destinationName)
                    Itm.SubItems.Add(inv.Customer.name)
                    Itm.SubItems.Add(inv.companycar.VehicleReg)
                    Itm.SubItems.Add(inv.Qty)
                    Itm.SubItems.Add(inv.Rate)
                    Itm.SubItems.Add(inv.Tonnage)
                    Itm.SubItems.Add(inv.Amount)
                    Itm.SubItems.Add(inv.LogID)
                    Itm.SubItems.Add(inv.Startlocation.destinationName)
                    Itm.SubItems.Add(inv.myemployee.employeeid)
                    lvLogs1.Items.Add(Itm)

                Next

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The local lgID hides the field, so the form's log id is not changed here. With no checked
    ''' rows, the inner loop does nothing, and the test 0 = 0 ends the Do at once.
    ''' </summary>
    Private Sub TransportSales()
        Dim iv As New LogBook
        Dim i As Integer = 0
        Dim TripNo As String = ""
        Dim lgID As Integer = 0
        Do
            For Each x As ListViewItem In lvLogs1.CheckedItems
                With iv
                    .LogID = lvLogs1.CheckedItems.Item(i).SubItems(10).Text
                    lgID = lvLogs1.CheckedItems.Item(i).SubItems(19).Text
                    TripNo = lvLogs1.CheckedItems.Item(i).SubItems(17).Text
                    Dim b As Boolean = True
                End With
                i += 1
            Next
        Loop Until i = lvLogs1.CheckedItems.Count

    End Sub
    ''' <summary>
    ''' The create-invoice link is shown on any click. The log id comes from column 10 of the first
    ''' selected row.
    ''' </summary>
    Private Sub lvLogs1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvLogs1.Click
        lnkCreateInvoice.Visible = True
        Try

            If lvLogs1.SelectedItems.Count > 0 Then
                Dim lst As ListViewItem
                lst = lvLogs1.SelectedItems(0)
                lgID = CType(lst.SubItems(10).Text, Integer)
                lst = Nothing
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Totals qty (column 6), rate (column 7) and amount (column 9) over the checked rows. Rates
    ''' are added, not averaged: logs of 10 at 20 (200) and 5 at 20 (100) give qty 15, rate 40,
    ''' amount 300. lgID ends as the last checked row's id. A qty of 0 becomes 1. The amount is
    ''' written last, so the summed amount wins over the rate-times-qty recomputation.
    ''' </summary>
    Private Sub lvLogs1_ItemChecked(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles lvLogs1.ItemChecked

        Try
            totalRate = 0
            totalQty = 0
            totalAmt = 0
            Dim cLs As New ListViewItem
            For Each lst As ListViewItem In lvLogs1.CheckedItems
                If lst.Checked Then
                    totalRate += CType(lst.SubItems.Item(7).Text, Decimal)
                    totalQty += CType(lst.SubItems.Item(6).Text, Decimal)
                    totalAmt += CType(lst.SubItems(9).Text, Decimal)
                    lgID = lst.SubItems(10).Text
                    btnAdd.Enabled = True
                Else
                    btnAdd.Enabled = False
                End If
            Next
            lblTotalAmount.Text = totalAmt
            If totalQty = 0 Then
                totalQty = 1
            End If
            txtQty.Text = totalQty
            txtChargeRate.Text = totalRate
            txtAmount.Text = totalAmt
            If lvLogs1.CheckedItems.Count = 0 Then
                btnAdd.Enabled = False
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mouse selection loads the row into the panel and records OldChargeID, the detail id and the
    ''' details text for updatedetail. The amount is set after qty and rate, so the stored amount
    ''' survives their recomputation. Setting the combo text can run the charge handler, but
    ''' ChargeId is then set again from column 9.
    ''' </summary>
    Private Sub lvResults_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        btnDelete.Text = "&Delete"
        btnAdd.Text = "&Edit"
        btnDelete.Enabled = True
        Try

            Dim Itm As ListViewItem

            Itm = lvResults.SelectedItems.Item(0)
            cboChargeDescription.Text = Itm.Text
            txtQty.Text = Itm.SubItems.Item(1).Text
            txtChargeRate.Text = Itm.SubItems.Item(2).Text
            txtAmount.Text = Itm.SubItems.Item(3).Text
            oldAmt = Itm.SubItems(3).Text
            ChargeId = CType(Itm.SubItems.Item(9).Text, Integer)
            OldChargeID = CType(Itm.SubItems.Item(9).Text, Integer)
            lgID = CType(Itm.SubItems.Item(8).Text, Integer)
            txtDetails.Text = Itm.SubItems(12).Text
            invdetailID = Itm.SubItems(14).Text
            Itm = Nothing

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reloads the terms so that a term added in the dialog can be picked.
    ''' </summary>
    Private Sub btnAddTerm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddTerm.Click
        Dim frm As New UITerms
        frm.ShowDialog()
        loadTerms()

    End Sub

    Private Sub cboTerms_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTerms.SelectedIndexChanged
        Try
            termID = CType(cboTerms.SelectedItem, LansaVex.clientinvoiceterm).clientinvoicetermid
            ' The due date is the invoice date plus the term's days, taken at the moment the term
            ' is chosen. A later change to the invoice date does not move it.
            dtpPayDate.Value = dtpInvoiceDate.Value.AddDays(CType(cboTerms.SelectedItem, LansaVex.clientinvoiceterm).NoOfDays)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboAccountsReceivable_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAccountsReceivable.SelectedIndexChanged
        Try
            ' The ids are zeroed first, so a failed cast leaves them at 0 while the type and name
            ' keep their earlier values.
            DrAccountID = 0
            DrAccountItemID = 0
            DraccType = CType(cboAccountsReceivable.SelectedItem, accountItem).Account.accountType
            DrAccountID = CType(cboAccountsReceivable.SelectedItem, accountItem).Account.accountId
            DrAccountItemID = CType(cboAccountsReceivable.SelectedItem, accountItem).AccountItemId
            DrAccountItemName = CType(cboAccountsReceivable.SelectedItem, LansaVex.accountItem).AccountItemName
            DrAccountName = CType(cboAccountsReceivable.SelectedItem, accountItem).Account.accountName
            ' The account item's name, when it has one, is used as the account name passed to
            ' editclientinvoice1.
            If DrAccountItemName <> "" Then
                DrAccountName = DrAccountItemName
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub cboChargeDescription_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboChargeDescription.KeyUp

        If e.KeyData = Keys.Enter Then

            txtChargeRate.Focus()

        End If
    End Sub

    Private Sub txtChargeRate_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtChargeRate.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Enter acts on btnAdd's current caption, so it can start an Add, save or update.
            btnAdd_Click(sender, e)
        End If
    End Sub
End Class
