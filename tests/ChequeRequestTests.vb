' The books' side path of an expense request paid by cheque from a bank (of the checking or the savings account
' item) is PAID and in the books once; its reversal takes the cheque out again. Keeps to its own currency so that the
' figures it reads are its own.
Imports LansaVex
Imports MySql.Data.MySqlClient
Public Class ChequeRequestTests

    ''' <summary>
    ''' Ticks divided by 10000 gives milliseconds, Mod 10000000 keeps the last seven digits and "D7"
    ''' zero-pads them, so a count ending in 42137 gives prefix &amp; "0042137"; two calls within
    ''' the same millisecond return the same text.
    ''' </summary>
    Private Shared Function Unique(prefix As String) As String
        Return prefix & ((DateTime.Now.Ticks \ 10000) Mod 10000000).ToString("D7")
    End Function

    Private Shared Function Scalar(sql As String, ParamArray values() As Object) As Object
        Using c As New MySqlConnection("Server=127.0.0.1;Port=3306;Database=" & TestDatabase.Name & ";User Id=freight;Password=freight")
            c.Open()
            Using cmd As New MySqlCommand(sql, c)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Shared Sub PickItem(f As Form, combo As String, text As String)
        Dim c As ComboBox = Ctl(Of ComboBox)(f, combo)
        ' FindString matches the first item that starts with the text, and -1 clears the
        ' selection, which the assertion then reports.
        c.SelectedIndex = c.FindString(text)
        Assert.True(c.SelectedIndex >= 0, text & " is not offered in " & combo)
    End Sub

    ' The logged-in user's rights (ModMain), as the login sets them.
    Private Shared Sub Rights(value As Boolean, ParamArray names() As String)
        ' ModMain lives in the UI assembly, so its shared fields are written by reflection;
        ' myuserid is set to 1 on every call, the same user the request row below is entered for.
        Dim m As Type = GetType(FreightUI.UIPettyCashRequest).Assembly.GetType("FreightUI.ModMain")
        m.GetField("myuserid").SetValue(Nothing, 1)
        For Each n As String In names
            m.GetField(n).SetValue(Nothing, value)
        Next
    End Sub

    ' Runs a step and presses OK on each message box it shows.
    Private Shared Sub Confirming(action As Action)
        ' A Windows Forms timer ticks on the UI thread, so it only fires while the action pumps
        ' messages, for example inside a message box's modal loop; each tick presses OK on every
        ' open MessageBoxForm.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' ToList takes a snapshot, because pressing OK closes the box and
                               ' changes Application.OpenForms during the loop.
                               For Each b As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                   b.Controls.OfType(Of Button).First(Function(x) x.Text.Replace("&", "") = "OK").PerformClick()
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            ' Disposing in Finally stops the timer even when the action throws, so it cannot press
            ' buttons in later steps.
            t.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Runs once with each account item as the cheque's source.
    ''' </summary>
    <Theory, InlineData("Checking Account"), InlineData("Savings Account")>
    Public Sub UIPettyCashRequest_PaysAnAuthorizedRequestByChequeAndReversesIt(from As String)
        TestDatabase.Use()
        ' A new currency keeps the account items, and the balances read from them, separate from
        ' other tests' data.
        Dim sym As String = Unique("Q"), cur As Integer = TestData.Currency(sym)
        Scalar("CALL editcurrency(@p0, @p1)", cur, sym)
        For Each a In {({"Current Assets", "Assets", 1}), ({"Office Expenses", "Expense", 6})}
            ' Each array's fields are passed in the order the procedure takes them, with the new
            ' currency last.
            Scalar("CALL addaccount(@p0, @p1, '', @p2, 0, @p3, '', '')", a(2), a(1), a(0), cur)
        Next
        ' CInt of Nothing is 0, so a missing item leads to lookups that match no rows instead of
        ' throwing here.
        Dim item As Func(Of String, Integer) = Function(n) CInt(Scalar("SELECT ai.accountItemId FROM accountitems ai JOIN accounts a ON a.accountid = ai.accountid WHERE ai.accountItemName = @p0 AND a.CurrencyID = @p1", n, cur))
        ' Sums Dr minus Cr over the item's lines, with IFNULL giving 0 when there are none, so a
        ' 120 credit reads as -120.
        Dim net As Func(Of String, Decimal) = Function(n) CDec(Scalar("SELECT IFNULL(SUM(Dr - Cr), 0) FROM vwtransactionlines WHERE accountItemId = @p0", item(n)))
        Dim charge As String = Unique("GATE FEE ")
        TestData.Insert("INSERT INTO charges (chargename, freightcurrencyid, accountID, accountItemID) SELECT @p0, @p1, accountid, accountItemId FROM accountitems WHERE accountItemId = @p2", charge, cur, item("Office Expenses"))
        Dim bank As String = Unique("GCB ")
        TestData.Insert("INSERT INTO banks (bankname, AccountID, AccountItemID, CurrencyID) SELECT @p0, accountid, accountItemId, @p2 FROM accountitems WHERE accountItemId = @p1", bank, item(from), cur)
        ' An AUTHORIZED 120 request for user 1, linked to the charge by its name.
        Dim request As Integer = TestData.Insert("INSERT INTO pettycashrequests (descriptionid, expenseamount, expenseuserid, expensedate, RequestStatus, CurrencyId) SELECT chargeid, 120, 1, NOW(), 'AUTHORIZED', @p1 FROM charges WHERE chargename = @p0", charge, cur)
        Rights(True, "Accounts", "AccountsPayable")
        Try
            Using f As New FreightUI.UIPettyCashRequest
                Assert.Empty(Answering(Sub() f.Show()))
                Dim lv As ListView = Ctl(Of ListView)(f, "lvAccountsCur")
                ' CObj lets the ObjectListView's Objects be read late-bound; Single fails if the
                ' request is missing from the list or appears twice.
                Dim status As Func(Of String) = Function() CType(CObj(lv).Objects, IEnumerable).Cast(Of pettycashtransaction).Single(Function(o) o.pettycashtransid = request).RequestStatus
                Dim tick As Action = Sub()
                                         For Each it As BrightIdeasSoftware.OLVListItem In lv.Items
                                             ' Checks only this request's row and unchecks all
                                             ' others; DoEvents lets the check events run before
                                             ' the next step.
                                             it.Checked = CType(it.RowObject, pettycashtransaction).pettycashtransid = request
                                         Next
                                         Application.DoEvents()
                                     End Sub
                tick()
                PickItem(f, "cboCashTransfer", "Assets : Current Assets : " & from)
                PickItem(f, "cboCashBank", bank)
                ' Setting SelectedIndex does not raise SelectionChangeCommitted, so the protected
                ' raiser is invoked directly to run the form's handler.
                GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Ctl(Of ComboBox)(f, "cboCashBank"), {EventArgs.Empty})
                Ctl(Of Control)(f, "txtChequeNo").Text = Unique("7")
                Assert.Equal({"Payment Date: Is the payment date correct?"}, Answering(Sub() Click(f, "btnPay"), yes:=True))
                Assert.Equal("PAID", status())
                ' The 120 is credited to the source item and debited to Office Expenses.
                Assert.Equal({-120D, 120D}, {net(from), net("Office Expenses")})
                Assert.Equal(-120D, CDec(Scalar("SELECT AccountBalance FROM banks WHERE bankname = @p0", bank)))
                Assert.Equal(1L, CLng(Scalar("SELECT COUNT(*) FROM expensestransactions WHERE RequestID = @p0", request)))
                ' Ticks the row again before the reversal so that only this request is selected.
                tick()
                Confirming(Sub() GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Ctl(Of Control)(f, "lnkReversePayment"), {New LinkLabelLinkClickedEventArgs(Nothing)}))
                Assert.Equal("AUTHORIZED", status())
                ' The reversal brings both items back to zero and the request back to AUTHORIZED.
                Assert.Equal({0D, 0D}, {net(from), net("Office Expenses")})
            End Using
        Finally
            ' Runs even on failure, so later tests do not inherit these rights.
            Rights(False, "Accounts", "AccountsPayable")
        End Try
    End Sub
End Class
