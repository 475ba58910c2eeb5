' The ACCOUNTING OPERATIONS and ACCOUNTING REPORTS screens used as a user uses them.
Public Class AccountingScreenTests

    ''' <summary>
    ''' Ticks \ 10000 is whole milliseconds, and Mod 10000000 keeps the last seven digits,
    ''' zero-padded by "D7". For example, 638400001234567 ms gives "QTYBANK 1234567". Two calls in
    ''' the same millisecond give the same name.
    ''' </summary>
    Private Shared Function Unique(prefix As String) As String
        Return prefix & ((DateTime.Now.Ticks \ 10000) Mod 10000000).ToString("D7")
    End Function

    <Fact>
    Public Sub QtyInvoice_OffersTheBanksOfItsCurrencyToBePaidInto()
        TestDatabase.Use()
        Dim name As String = Unique("QTYBANK ")
        TestData.Insert("INSERT INTO banks (bankname, accounttype, AccountNo, CurrencyID, AccountBalance, Branch, SwiftCode, ShowOnInvoice, BusinessName, BankCountry) VALUES (@p0, 'Bank', '001', 1, 0, 'TEMA', 'SW', 1, 'FREIGHT', 'GHANA')", name)
        Using f As New FreightUI.frmClientInvoiceMCurrency
            f.Show()
            Settling()
            Dim banks As ComboBox = Ctl(Of ComboBox)(f, "cboBank1")
            ' GetItemText compares the text the combo box shows rather than the item objects, so
            ' this holds whether the banks are bound as rows or as strings.
            Assert.Contains(name, banks.Items.Cast(Of Object).Select(Function(o) banks.GetItemText(o)))
        End Using
    End Sub

    <Fact>
    Public Sub ClientInfo_ShowsTheInvoicesAndPaymentsOfTheClientPicked()
        TestDatabase.Use()
        Dim name As String = Unique("INFOCLIENT ")
        Dim cl As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", name)
        TestData.Insert("INSERT INTO clientinvoices (invoicenumber, clientid, invoiceamount, InvoiceType) VALUES (@p0, @p1, 500, 'INVOICE')", name, cl)
        TestData.Insert("INSERT INTO clientpayments (clientid, amountpaid, receiptnumber, PaymentTransNo) VALUES (@p1, 200, @p0, 7)", name, cl)
        Using f As New FreightUI.UIClientInfo
            f.Show()
            Ctl(Of Control)(f, "txtSearchClient").Text = name
            Dim clients As ListView = Ctl(Of ListView)(f, "lvClientList")
            clients.Items(0).Selected = True
            ' Setting Selected raises no Click, so the protected OnClick is invoked by reflection
            ' to raise the list's Click event as a mouse click would.
            clients.GetType().GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(clients, {EventArgs.Empty})
            Settling()
            ' The cast to Object makes Objects a late-bound call, resolved at run time on whatever
            ' control type is named lvTransactions.
            Dim rows As IEnumerable = CType(Ctl(Of Control)(f, "lvTransactions"), Object).Objects
            ' OrderBy makes the check independent of row order. Amounts are formatted to two
            ' places, so 500 becomes "500.00". The payment is expected to carry the PaymentTransNo
            ' of 7 inserted above, and the invoice 0.
            Assert.Equal({"INVOICE 500.00 0", "PAYMENT 200.00 7"}, rows.Cast(Of clientpaymentmade).Select(Function(p) p.Transype & " " & CDec(p.amountpaid).ToString("0.00") & " " & p.TransNo).OrderBy(Function(x) x))
        End Using
    End Sub
End Class
