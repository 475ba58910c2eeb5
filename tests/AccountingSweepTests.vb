' Faults of the ACCOUNTING OPERATIONS and ACCOUNTING REPORTS screens that only showed when the screens were used.
Public Class AccountingSweepTests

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
            Assert.Contains(name, banks.Items.Cast(Of Object).Select(Function(o) banks.GetItemText(o)))
        End Using
    End Sub
End Class
