' The SHIPMENT tab's screens and the start page's commands, each taken as a user takes them.
Public Class ExpenseRequestTests

    Private Shared Function Unique(prefix As String) As String
        ' Ticks divided by 10000 give milliseconds, of which the last seven digits are kept,
        ' zero-padded. Ticks of 123456789012345 give 12345678901 ms and a suffix of 5678901, while
        ' 42 ms gives 0000042.
        Return prefix & ((DateTime.Now.Ticks \ 10000) Mod 10000000).ToString("D7")
    End Function

    <Fact>
    Public Sub ExpenseRequest_ViewPaid_ListsTheDaysExpensesInTheRequestsCurrency()
        TestDatabase.Use()
        Dim sym As String = Unique("V"), note As String = Unique("TOLL ")
        Dim cur As Integer = TestData.Currency(sym)
        ' Both expenses share the description, but the 40 is stored under currency id cur + 1000,
        ' so only the 75 should match the chosen currency.
        TestData.Insert("INSERT INTO pettycashtransactions (expenseamount, expensedate, CurrencyId, Description) VALUES (75, NOW(), @p0, @p1), (40, NOW(), @p0 + 1000, @p1)", cur, note)
        Dim seen As New List(Of String)
        ' ModMain's shared Accounts field is read with GetValue(Nothing), set to True while the
        ' form runs, and given back its earlier value after the form closes.
        Dim rights As Reflection.FieldInfo = GetType(FreightUI.UIPettyCashRequest).Assembly.GetType("FreightUI.ModMain").GetField("Accounts")
        Dim was As Object = rights.GetValue(Nothing)
        rights.SetValue(Nothing, True)
        Using f As New FreightUI.UIPettyCashRequest
            Answering(Sub() f.Show())
            Settling()
            Dim c As ComboBox = Ctl(Of ComboBox)(f, "cboCurrency")
            c.SelectedIndex = c.Items.Cast(Of Object).ToList().FindIndex(Function(o) CType(o, LansaVex.freightcurrency).freightcurrencyid = cur)
            ' While the click runs, the timer collects each open paid-expenses dialog's rows as
            ' subitem 10 and subitem 1 joined by a space. It then closes the dialog so the click
            ' can finish.
            Dim t As New Timer With {.Interval = 200}
            AddHandler t.Tick, Sub()
                                   For Each d As FreightUI.UIPaidPettyCash In Application.OpenForms.OfType(Of FreightUI.UIPaidPettyCash).ToList()
                                       seen.AddRange(Ctl(Of ListView)(d, "lvResults").Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(10).Text & " " & i.SubItems(1).Text))
                                       d.Close()
                                   Next
                               End Sub
            t.Start()
            Assert.Empty(Answering(Sub() Click(f, "btnViewPaid")))
            t.Stop()
            Answering(Sub() f.Close())
        End Using
        rights.SetValue(Nothing, was)
        ' Exactly one row is expected, the same-currency expense: its description followed by the
        ' amount shown as 75.00.
        Assert.Equal({note & " 75.00"}, seen.ToArray())
    End Sub

    <Fact>
    Public Sub MultiExpenses_OpensWithOneChargeRowToFillIn()
        TestDatabase.Use()
        ' The seeded charge gives the form a charge to offer. The form must open without a message
        ' starting "Expense List" and list a single expense row.
        TestData.Insert("INSERT INTO charges (chargename) VALUES (@p0)", Unique("FUEL "))
        Using f As New FreightUI.frmotherexpensesMulti
            Dim shown As List(Of String) = Answering(Sub() f.Show())
            Assert.DoesNotContain(shown, Function(m) m.StartsWith("Expense List"))
            Assert.Single(Ctl(Of BrightIdeasSoftware.ObjectListView)(f, "lvMultiExpenses").Objects.Cast(Of LansaVex.pettycashtransaction))
            Answering(Sub() f.Close())
        End Using
    End Sub
End Class
