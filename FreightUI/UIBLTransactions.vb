' Loads a bill of lading's expense transactions and client invoices into ObjectListView lists, and
' shows the details of the invoice that is clicked. On load, both lists are filled for the order
' id given to the constructor. Their grouping events total each group and rewrite its header; for
' invoices they also fill a summary list with one row per group. Clicking an invoice stores its id
' and currency id in fields, and loadInvoiceDetails then reads invid.
Imports BrightIdeasSoftware
Public Class UIBLTransactions
    ''' <summary>
    ''' Set only by the three-argument constructor, so after the parameterless one every query here
    ''' runs with 0.
    ''' </summary>
    Dim OhId As Integer
    Dim invid As Integer
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
     Public Sub New(vOhid As Integer, blNo As String, clNam As String)

        ' This call is required by the designer.
        InitializeComponent()
        OhId = vOhid
        ' For example, blNo "B12" and clNam "X" give "BL: B12(X)", with no space before the
        ' parenthesis.
        Me.lblClientname.Text = "BL: " & blNo & "(" & clNam & ")"
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub UIBLTransactions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadExpenses()
        loadinvoices()
    End Sub
    ''' <summary>
    ''' Builds a clientinvoice template that carries OhId, the client id and the currency id.
    ''' AddObjects appends to the list rather than replacing it, and any exception is swallowed,
    ''' leaving the list as it was.
    ''' </summary>
    Private Sub loadinvoices(vClID As Integer, CurId As Integer)
        Try
            Dim clInv As New LansaVex.clientinvoice(0, 0.0,
                New LansaVex.norrarix(OhId, Nothing, "", Nothing, "", 0.0, 0.0, "", "", Nothing, Nothing, False, False, "",
                    Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False,
                    Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing),
                New LansaVex.client(vClID, "", "", "", "", "", "", "", "", "", 0.0, 1, "", Nothing, "", 0.0, False, "", "", Nothing, 0.0),
                Nothing, "", Nothing, "", "", 0.0, 0.0, "", 0.0, 0.0, Nothing, Nothing, Nothing, Nothing, 0.0,
                New LansaVex.freightcurrency(CurId, "", 0.0, "", Nothing, Nothing, "", ""),
                Nothing, 0.0, 0.0, Nothing, Nothing, 0.0, Nothing, "", 0, False, Nothing)
            Dim clDisc As New LansaVex.clientdiscount(0, 0.0, Nothing, Nothing, Nothing, "", Nothing, Nothing)
            Dim penalty As Decimal = 0.0
            Dim alInvoices As ArrayList = clInv.selectHouseClientInvoices
            lvInvoiceList.AddObjects(alInvoices)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The companyexpenses instance is only a carrier for the query; OhId is passed explicitly and
    ''' the result replaces the list's contents.
    ''' </summary>
    Private Sub loadExpenses()
        Dim com As New LansaVex.companyexpenses(0, Nothing, 0.0, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, "", "", Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing)

        Dim alExp As ArrayList = com.SelectBLExpensetransactions(OhId)
        lvBLExpenses.SetObjects(alExp)
    End Sub
    Private Sub loadInvoiceDetails()
        Dim invD As New LansaVex.invoicedetail(0, 0.0, 0.0, 0.0, Nothing, Nothing, 0.0, "", 0.0, 0.0, Nothing)
        Dim alDetails As ArrayList = invD.selectHouseInvoiceDetails(invid)

        lvInvoiceDetails.SetObjects(alDetails)
    End Sub
    ''' <summary>
    ''' This is the overload called on load: the template carries only OhId, and SetObjects replaces
    ''' whatever the list held.
    ''' </summary>
    Private Sub loadinvoices()
        Dim clInv As New LansaVex.clientinvoice(0, 0.0,
            New LansaVex.norrarix(OhId, Nothing, "", Nothing, "", 0.0, 0.0, "", "", Nothing, Nothing, False, False, "",
                Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False,
                Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing),
            Nothing, Nothing, "", Nothing, "", "", 0.0, 0.0, "", 0.0, 0.0, Nothing, Nothing, Nothing, Nothing, 0.0,
            Nothing, Nothing, 0.0, 0.0, Nothing, Nothing, 0.0, Nothing, "", 0, False, Nothing)
        Dim alInvoices As ArrayList = clInv.selectHouseClientInvoices
        lvInvoiceList.SetObjects(alInvoices)
    End Sub
    Dim CurrencyId As Integer
    ''' <summary>
    ''' Errors from loading details are swallowed, so a failed click leaves the details list
    ''' unchanged.
    ''' </summary>
    Private Async Sub lvInvoiceList_Click(sender As Object, e As EventArgs) Handles lvInvoiceList.Click
        Try
            Await GetLvInvoiceObjects()
        Catch ex As Exception

        End Try
    End Sub

    Dim TotalDue As Double
    Dim totalDiscount As Double
    ''' <summary>
    ''' Trace with two invoices in group "USD", amounts 100 and 50, amounts due 30 and 0: the header
    ''' becomes "(Total Invoice=USD 150.00 | Total Amount Due = USD 30.00)", with N formatting in
    ''' the current culture. Currs takes the symbol of the last item in each group.
    ''' </summary>
    Private Sub lvInvoiceList_AboutToCreateGroups(sender As Object, e As CreateGroupsEventArgs) Handles lvInvoiceList.AboutToCreateGroups

        Dim GroupTotal As Decimal = 0.0
        Dim Currs As String = ""
        Dim invoiceLst As New ArrayList

        For Each grp As BrightIdeasSoftware.OLVGroup In e.Groups
            GroupTotal = 0.0
            TotalDue = 0
            totalDiscount = 0
            For Each itm As BrightIdeasSoftware.OLVListItem In grp.Items
                Dim clInv As LansaVex.clientinvoice = itm.RowObject
                With clInv
                    GroupTotal = GroupTotal + .invoiceamount
                    TotalDue += .amoundue
                    totalDiscount += .Discount
                    Currs = .Currency.currencysymbol
                End With
            Next
            ' A synthetic invoice carries the group's totals and currency symbol so the summary
            ' list can show them in its invoice columns.
            Dim inv As New LansaVex.clientinvoice(0, GroupTotal, Nothing, Nothing, Nothing, "", Nothing, "", "", 0.0, TotalDue, "", 0.0, 0.0, Nothing, Nothing, Nothing, Nothing, Nothing, New LansaVex.freightcurrency(0, "", 0.0, Currs, Nothing, Nothing, "", ""), Nothing, totalDiscount, 0.0, Nothing, Nothing, 0.0, Nothing, "", 0, False, Nothing)
            invoiceLst.Add(inv)
            grp.Header = String.Format("(Total Invoice={0} {1:N} | Total Amount Due = {0} {2:N})", grp.Header, GroupTotal, TotalDue)
        Next
        lvInvSummary.SetObjects(invoiceLst)
    End Sub


    ''' <summary>
    ''' Shares TotalDue and totalDiscount with the invoice handler and resets them per group, so
    ''' their values depend on which list grouped last.
    ''' </summary>
    Private Sub lvBLExpenses_AboutToCreateGroups(sender As Object, e As CreateGroupsEventArgs) Handles lvBLExpenses.AboutToCreateGroups
        Dim GroupTotal As Decimal = 0.0
        Dim Currs As String = ""
        Dim expLst As New ArrayList

        For Each grp As BrightIdeasSoftware.OLVGroup In e.Groups
            GroupTotal = 0.0
            TotalDue = 0
            totalDiscount = 0
            For Each itm As BrightIdeasSoftware.OLVListItem In grp.Items
                Dim clInv As LansaVex.companyexpenses = itm.RowObject
                With clInv
                    GroupTotal = GroupTotal + .expenseamount
                    Currs = .Currency.currencysymbol
                End With
            Next
            Dim expense As New LansaVex.companyexpenses(0, Nothing, GroupTotal, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, "", "", Nothing, "", Nothing, "", "", New LansaVex.freightcurrency(0, "", 0.0, Currs, Nothing, Nothing, "", ""), Nothing, Nothing, Nothing, Nothing)
            expLst.Add(expense)
            ' Only the group total is added, for example "(Total Expense=USD 1,200.00)".
            grp.Header = String.Format("(Total Expense={0} {1:N})", grp.Header, GroupTotal)
        Next

    End Sub


    ''' <summary>
    ''' With several invoices selected, details reload once per invoice and the last one wins,
    ''' because SetObjects replaces the list each time. The result is always "OK".
    ''' </summary>
    Private Async Function GetLvInvoiceObjects() As Task(Of String)
        ' The short await yields before the selection is read.
        Await Task.Delay(10)
        For Each itm As LansaVex.clientinvoice In Me.lvInvoiceList.SelectedObjects
            With itm
                Me.invid = .clientinvoiceid
                CurrencyId = .Currency.freightcurrencyid
            End With
            loadInvoiceDetails()
        Next
        Return "OK"
    End Function

End Class
