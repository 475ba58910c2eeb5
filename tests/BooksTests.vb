' The books: currencies, the chart, bills and their payment, expenses, cheques, petty cash, banking, assets, the
' ledger and the financial reports, driven through their screens; each rule test keeps to its own currency and
' period so that the totals it reads are its own.
Public Class BooksTests

    Private Shared Function Unique(prefix As String) As String
        Return prefix & (DateTime.Now.Ticks \ 10000) Mod 10000000
    End Function

    Private Shared Sub PickItem(f As Form, combo As String, text As String)
        Dim c As ComboBox = Ctl(Of ComboBox)(f, combo)
        c.SelectedIndex = c.FindString(text)
        Assert.True(c.SelectedIndex >= 0, text & " is not offered in " & combo & ": " & String.Join(" | ", c.Items.Cast(Of Object).Select(Function(o) c.GetItemText(o))))
    End Sub

    Private Shared Sub Quietly(action As Action)
        Assert.Empty(Answering(action))
    End Sub

    ' What a click or a pick by mouse raises on a control (e.g. OnClick, OnSelectionChangeCommitted).
    Private Shared Sub Raise(c As Control, onEvent As String)
        c.GetType().GetMethod(onEvent, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, {GetType(EventArgs)}, Nothing).Invoke(c, {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ' As after logging in as the seeded admin.
    Private Shared Sub Login()
        TestDatabase.Use()
        GetType(FreightUI.UIManageCurrency).Assembly.GetType("FreightUI.ModMain").GetField("myuserid").SetValue(Nothing, 1)
    End Sub

    <Fact>
    Public Sub Currency_SavesACurrencySetsItAsDefaultAndCloses()
        Login()
        Dim symbol As String = Unique("C")
        Using f As New FreightUI.UIManageCurrency
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtCurrencyName").Text = "CEDI " & symbol
            Ctl(Of Control)(f, "txtExchangeRate").Text = "1"
            Ctl(Of Control)(f, "txtSymbol").Text = symbol
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Assert.Contains(Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem), Function(i) i.SubItems(2).Text = symbol)
            Raise(Ctl(Of ComboBox)(f, "cboCurrency"), "OnClick")
            PickItem(f, "cboCurrency", symbol)
            Raise(Ctl(Of ComboBox)(f, "cboCurrency"), "OnSelectionChangeCommitted")
            Quietly(Sub() Click(f, "btnOK"))
            Assert.Equal("Currency set", Ctl(Of Label)(f, "lblMessage").Text)
            Assert.Equal(symbol, New currency().selectcurrency().currencyname)
            Quietly(Sub() Click(f, "btnExit"))
            Assert.False(f.Visible)
        End Using
    End Sub

End Class
