' Drives the invoice list and the UK admin fee list forms against a test MySQL database, seeding
' rows with SQL and reading results back the same way. Scalar opens a connection for each query.
' Net checks that an account item's posted lines agree with its kept balance. ApplyWHT plays a
' user's selection and Apply WHT click through reflection. Each test stamps its names with
' milliseconds so rows left by earlier runs are not picked up, and the admin fee test swaps the
' program's UserGroup global and puts it back in a Finally block.
Imports System.Reflection
Imports MySql.Data.MySqlClient
' Sales: the Invoice List's Apply WHT.
Public Class InvoiceListTests

    Private Shared Function Scalar(sql As String, ParamArray values() As Object) As Object
        Using c As New MySqlConnection("Server=127.0.0.1;Port=3306;Database=" & TestDatabase.Name & ";User Id=freight;Password=freight")
            c.Open()
            Using cmd As New MySqlCommand(sql, c)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                ' Gives the first column of the first row; with no rows the result is Nothing.
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ' Debits less credits the books hold on the account's item; the balance kept on it must agree.
    Private Shared Function Net(account As String) As Decimal
        Dim item As Integer = CInt(Scalar("SELECT ai.accountItemId FROM accountitems ai JOIN accounts a ON a.accountid = ai.accountid WHERE a.accountName = @p0", account))
        ' IFNULL turns an item with no lines into 0, so CDec gets a number rather than DBNull.
        Dim posted As Decimal = CDec(Scalar("SELECT IFNULL(SUM(Dr - Cr), 0) FROM vwtransactionlines WHERE accountItemId = @p0", item))
        ' Fails the test at once if the kept balance differs from the lines, before any caller
        ' compares the total.
        Assert.Equal(posted, CDec(Scalar("SELECT accountItemBalance FROM accountitems WHERE accountItemId = @p0", item)))
        Return posted
    End Function

    ' Selects the invoice in the list as a click does, then clicks Apply WHT answering Yes; gives the boxes shown.
    Private Shared Function ApplyWHT(f As Form, number As String) As List(Of String)
        Dim list As Object = Ctl(Of Control)(f, "lvInvoiceList")
        ' list is typed Object, so SelectedObject and Objects bind late; Single fails if the
        ' invoice is listed zero times or more than once.
        list.SelectedObject = CType(list.Objects, IEnumerable).Cast(Of LansaVex.clientinvoice).Single(Function(i) i.invoicenumber = number)
        ' Setting the selection in code raises no click, so the form's private Click handler is
        ' invoked with the list as sender, loading the chosen invoice before the button is used.
        f.GetType().GetMethod("lvInvoiceList_Click", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {list, EventArgs.Empty})
        Settling()
        ' The toolbar button is read through a non-public instance property of the form.
        Dim button As ToolStripButton = CType(f.GetType().GetProperty("tsApplyWHT", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), ToolStripButton)
        ' Prompts raised during the click are answered Yes and returned; those shown while the
        ' form settles afterwards are appended.
        Dim seen As List(Of String) = Answering(Sub() button.PerformClick(), yes:=True)
        seen.AddRange(Settling())
        Return seen
    End Function

    ' An invoice of 1000 on a charge withholding 5%: Apply WHT counts 50 as paid on it and moves it from the receivable to
    ' the withholding tax account; a second click only says the tax is calculated.
    <Fact>
    Public Sub InvoiceList_ApplyWHTCountsTheChargesWithholdingAsPaidAndMovesTheBooks()
        TestDatabase.Use()
        ' Milliseconds modulo 10,000,000, so at most seven digits; e.g. 637000000000123456 ticks
        ' give 63700000000012 ms and t = "12".
        Dim t As String = CStr((DateTime.Now.Ticks \ 10000) Mod 10000000)
        Dim cur As Integer = TestData.Currency("H" & t)
        ' All three accounts are created in the test's own currency, so the charge, the invoice
        ' and its postings share it.
        For Each a In {"Receivable H" & t, "Income H" & t, "Withholding Tax H" & t}
            Scalar("CALL addaccount(0, 'Assets', '', @p0, 0, @p1, '', '')", a, cur)
        Next
        Dim acc As Func(Of String, Object) = Function(n) Scalar("SELECT accountid FROM accounts WHERE accountName = @p0", n & " H" & t)
        Dim itm As Func(Of String, Object) = Function(n) Scalar("SELECT ai.accountItemId FROM accountitems ai JOIN accounts a ON a.accountid = ai.accountid WHERE a.accountName = @p0", n & " H" & t)
        ' wht = 5 makes the charge withhold 5%, and its income account and item are the ones just
        ' created.
        Dim charge As Integer = TestData.Insert("INSERT INTO charges (chargename, chargetype, freightcurrencyid, accountID, accountItemID, wht) VALUES (@p0, 'c', @p1, @p2, @p3, 5)", "AGENCY H" & t, cur, acc("Income"), itm("Income"))
        Dim cl As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", "WHTCLIENT H" & t)
        Dim hse As Integer = TestData.Insert("INSERT INTO norrarix (clientid, HouseBillOfLading) VALUES (@p0, @p1)", cl, "HBL" & t)
        Dim inv As Integer = TestData.Insert("INSERT INTO clientinvoices (houseid, clientid, freightcurrencyid, invoiceamount, invoicenumber, InvoiceType, DrAccountID, DrAccountItemID) VALUES (@p0, @p1, @p2, 1000, @p3, 'INVOICE', @p4, @p5)", hse, cl, cur, "WI" & t, acc("Receivable"), itm("Receivable"))
        ' One detail line of 1000 for the charge, so the withholding is 5% × 1000 = 50.
        Scalar("CALL addclientinvoicedetail(@p0, 'c', @p1, 1000, 0, 0, @p2, 0, '')", charge, hse, inv)
        Using f As New FreightUI.UIInvoiceList
            Answering(Sub() f.Show())
            Settling()
            ' Filtering on this invoice number before OK keeps the list to this test's invoice.
            Ctl(Of Control)(f, "txtMasterBillofLading").Text = "WI" & t
            Click(f, "btnOK")
            Settling()
            ' The first click only asks for confirmation.
            Assert.Equal({"WHT!: Do you want to apply WHT to this invoice?"}, ApplyWHT(f, "WI" & t))
            Dim shown = CType(CType(Ctl(Of Control)(f, "lvInvoiceList"), Object).Objects, IEnumerable).Cast(Of LansaVex.clientinvoice).Single(Function(i) i.invoicenumber = "WI" & t)
            ' On the listed object, paid becomes 50 and due becomes 1000 − 50 = 950.
            Assert.Equal({50D, 950D}, {shown.totalamountpaid, shown.amoundue})
            ' A second click only reports the tax as calculated; the checks after the form closes
            ' show that nothing more was posted.
            Assert.Equal({": Withholding Tax Calculated"}, ApplyWHT(f, "WI" & t))
        End Using
        ' Withholding tax holds the 50 debit, and the receivable holds the invoice's 1000 debit
        ' less the 50 credit, which is 950.
        Assert.Equal({50D, 950D}, {Net("Withholding Tax H" & t), Net("Receivable H" & t)})
        ' There is one withholding record for the client despite the two clicks.
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM with_holdingtaxclients WHERE clientId = @p0", cl)))
    End Sub

    ' Admin fee invoice list: a row is clicked, the list is refreshed, then Up is pressed in the list at its top, which
    ' selects no row; Delete (answered Yes) must not remove the invoice clicked before the refresh, but does once it is clicked.
    <Fact>
    Public Sub UKAdminFeeList_UpWithNoRowAfterARefreshDoesNotLetDeleteRemoveTheEarlierInvoice()
        TestDatabase.Use()
        Dim t As String = CStr((DateTime.Now.Ticks \ 10000) Mod 10000000)
        ' The same day is the invoice date, the fee date and both ends of the date filter, so the
        ' refresh lists the invoice.
        Dim day As New Date(2020, 3, 10)
        Dim inv As Integer = TestData.Insert("INSERT INTO freightinvoices (invoicenumber, invoicedate, invoiceamount, InvoiceType, FeeDate) VALUES (@p0, @p1, 100, 'ADMIN FEE', @p1)", "UKA" & t, day)
        ' ModMain is reached through the assembly of a form type; its shared UserGroup is set for
        ' the test and restored in Finally even when an assertion fails.
        Dim group As FieldInfo = GetType(FreightUI.UIManageCurrency).Assembly.GetType("FreightUI.ModMain").GetField("UserGroup")
        Dim was As Object = group.GetValue(Nothing)
        group.SetValue(Nothing, "Accounting")
        Try
            Using f As New FreightUI.UIInvoiceUKAdminFeeList
                Answering(Sub() f.Show())
                Ctl(Of DateTimePicker)(f, "dtpFrom").Value = day
                Ctl(Of DateTimePicker)(f, "dtpTo").Value = day
                Answering(Sub() Click(f, "btnRefresh"))
                Dim lv As ListView = Ctl(Of ListView)(f, "lvInvoices")
                ' The list's protected OnX methods are invoked by reflection, so the events fire
                ' as they would from the user.
                Dim raise = Sub(onEvent As String, args As EventArgs) lv.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(lv, {args})
                ' Each key sends both down and up, and any prompt, such as Delete's confirmation,
                ' is answered Yes.
                Dim key = Sub(k As Keys) Answering(Sub()
                                                       raise("OnKeyDown", New KeyEventArgs(k))
                                                       raise("OnKeyUp", New KeyEventArgs(k))
                                                   End Sub, yes:=True)
                ' The third column, SubItems(2), holds the invoice number.
                lv.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(2).Text = "UKA" & t).Selected = True
                raise("OnClick", EventArgs.Empty)
                ' Refreshing after the click is the step under test: the invoice clicked before it
                ' must not stay the target of Delete.
                Answering(Sub() Click(f, "btnRefresh"))
                key(Keys.Up)
                ' Up at the top of the list leaves nothing selected.
                Assert.Empty(lv.SelectedItems)
                key(Keys.Delete)
                ' The invoice is still in the table after Delete.
                Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM freightinvoices WHERE freightinvoiceid = @p0", inv)))
                ' Clicking the row itself still lets Delete remove it.
                lv.Items.Cast(Of ListViewItem).Single(Function(i) i.SubItems(2).Text = "UKA" & t).Selected = True
                raise("OnClick", EventArgs.Empty)
                ' This Delete follows a real click on the row and removes the invoice; the count
                ' is checked once the form is disposed.
                key(Keys.Delete)
            End Using
        Finally
            ' Puts back the group saved before the test.
            group.SetValue(Nothing, was)
        End Try
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM freightinvoices WHERE freightinvoiceid = @p0", inv)))
    End Sub
End Class
