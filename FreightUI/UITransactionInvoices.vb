''' <summary>
''' A window that lists the client invoices belonging to one payment transaction, chosen by the
''' number passed to its constructor, and loads them into lvInvoiceList when it opens. As the list
''' view builds its groups, each group's invoice amounts, amounts due and discounts are summed. Each
''' sum becomes a summary invoice row in lvInvSummary and part of the group header. Clicking the
''' invoice list loads invoice detail lines for the selected invoices into lvInvoiceDetails. An
''' expense list is filled and grouped the same way, with per-group expense totals in its headers.
''' </summary>
Public Class UITransactionInvoices


    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Stays 0 when the parameterless constructor is used, so loadInvoices then queries with
    ''' transaction 0.
    ''' </summary>
    Dim transactionNo As Integer
    Sub New(ByVal trnsNo As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        transactionNo = trnsNo


    End Sub
    Private Sub UIBLTransactions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        loadInvoices()

    End Sub

    Private Sub loadExpenses()
        ' An instance with empty fields exists only to call SelectBLExpensetransactions, whose
        ' list replaces the rows of lvBLExpenses.
        Dim bl As New LansaVex.companyexpenses(0, Nothing, 0D, Nothing, 0, "", Date.MinValue, Nothing, Nothing, Nothing, "", "", Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing)
        Dim billExpenses As ArrayList = bl.SelectBLExpensetransactions(1)
        lvBLExpenses.SetObjects(billExpenses)
    End Sub

    Dim invid As Integer
    Dim CurrencyId As Integer

    Private Sub loadInvoiceDetails()
        Dim blinvoicedetails As New LansaVex.invoicedetail(0, 0D, 0D, 0D, Nothing, Nothing, 0D, "", 0D, 0D, Nothing)
        ' invid is set by GetLvInvoiceObjects before this runs; until then it is 0.
        Dim blinvoicedetailsList As ArrayList = blinvoicedetails.selectHouseInvoiceDetails(invid)
        lvInvoiceDetails.SetObjects(blinvoicedetailsList)
    End Sub
    Private Sub loadInvoices()

        Dim invoice As New LansaVex.clientinvoice(0, 0D, Nothing, Nothing, Nothing, "", Date.MinValue, "", "", 0D, 0D, "", 0D, 0D, Nothing, Nothing, Nothing, Date.MinValue, 0D, Nothing, Nothing, 0D, 0D, Date.MinValue, Nothing, 0D, Nothing, "", 0, False, Nothing)

        ' Set before SelectTransactionInvoices so the query runs for this form's transaction.
        invoice.PaymentTransactionNo = transactionNo
        Dim invoicelist As ArrayList = invoice.SelectTransactionInvoices

        lvInvoiceList.SetObjects(invoicelist)

    End Sub
    ''' <summary>
    ''' Both group handlers use these shared fields and reset them at the start of each group, so
    ''' they hold only the last group's sums afterwards.
    ''' </summary>
    Dim TotalDue As Double
    Dim totalDiscount As Double
    Private Sub lvInvoiceList_AboutToCreateGroups(ByVal sender As Object, ByVal e As BrightIdeasSoftware.CreateGroupsEventArgs) Handles lvInvoiceList.AboutToCreateGroups
        Dim totalcharge As Decimal = 0
        Dim currency As String = ""
        'aggregate summary invoices
        Dim invstatlist As New ArrayList
        ' One summary row per group; for example, invoices of 100 and 50 with 40 and 0 due give a
        ' row with 150 charged and 40 due.
        For Each grp As BrightIdeasSoftware.OLVGroup In e.Groups
            totalcharge = 0
            TotalDue = 0.0
            totalDiscount = 0.0
            For Each olv As BrightIdeasSoftware.OLVListItem In grp.Items
                Dim inv As LansaVex.clientinvoice = olv.RowObject
                totalcharge += inv.invoiceamount
                TotalDue += inv.amoundue
                totalDiscount += inv.Discount
                ' Only the last item's currency symbol survives, so a group with mixed currencies
                ' is labelled with whichever came last.
                currency = inv.Currency.currencysymbol
            Next
            Dim invstat As New LansaVex.clientinvoice(0, totalcharge, Nothing, Nothing, Nothing, "", Date.MinValue, "", "", 0D, TotalDue, "", 0D, 0D, Nothing, Nothing, Nothing, Date.MinValue, 0D, New LansaVex.freightcurrency(0, "", 0D, currency, Nothing, Date.MinValue, "", ""), Nothing, totalDiscount, 0D, Date.MinValue, Nothing, 0D, Nothing, "", 0, False, Nothing)
            invstatlist.Add(invstat)
            ' The original group header fills {0} twice, before each total, e.g. "(Total Invoice=X
            ' 150.00 | Total Amount Due = X 40.00)".
            grp.Header = String.Format("(Total Invoice={0} {1:N} | Total Amount Due = {0} {2:N})", grp.Header, totalcharge, TotalDue)
        Next
        lvInvSummary.SetObjects(invstatlist)
    End Sub


    Private Sub lvBLExpenses_AboutToCreateGroups(ByVal sender As Object, ByVal e As BrightIdeasSoftware.CreateGroupsEventArgs) Handles lvBLExpenses.AboutToCreateGroups
        Dim totalcharge As Decimal = 0
        Dim currency As String = ""
        Dim invstatlist As New ArrayList
        For Each grp As BrightIdeasSoftware.OLVGroup In e.Groups
            totalcharge = 0
            TotalDue = 0.0
            totalDiscount = 0.0
            For Each olv As BrightIdeasSoftware.OLVListItem In grp.Items
                Dim inv As LansaVex.companyexpenses = olv.RowObject
                totalcharge += inv.expenseamount
                currency = inv.Currency.currencysymbol
            Next
            Dim invstat As New LansaVex.companyexpenses(0, Nothing, totalcharge, Nothing, 0, "", Date.MinValue, Nothing, Nothing, Nothing, "", "", Nothing, "", Nothing, "", "", New LansaVex.freightcurrency(0, "", 0D, currency, Nothing, Date.MinValue, "", ""), Nothing, Nothing, Nothing, Nothing)
            invstatlist.Add(invstat)
            ' Only the expense total is shown here, formatted like the invoice headers.
            grp.Header = String.Format("(Total Expense={0} {1:N})", grp.Header, totalcharge)
        Next

    End Sub

    Private Async Sub lvInvoiceList_Click(sender As Object, e As EventArgs) Handles lvInvoiceList.Click
        Try
            Await GetLvInvoiceObjects()
        Catch ex As Exception
            ' On any failure the detail list is emptied so it doesn't show lines from an earlier
            ' invoice.
            lvInvoiceDetails.ClearObjects()
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Async Function GetLvInvoiceObjects() As Task(Of String)
        Await Task.Delay(10)
        ' Each selected invoice overwrites invid and reloads the details, so with several selected
        ' the last one's lines remain.
        For Each inv As LansaVex.clientinvoice In lvInvoiceList.SelectedObjects
            With inv
                invid = inv.clientinvoiceid
                CurrencyId = inv.Currency.freightcurrencyid
            End With
            loadInvoiceDetails()
        Next
        Return "OK"
    End Function

End Class
