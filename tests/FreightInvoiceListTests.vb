' FREIGHT, EXPORT, TRANSPORT and STORE tabs: invoice lists used through each screen's buttons.
Public Class FreightInvoiceListTests

    ''' <summary>
    ''' The suffix is the current time in milliseconds (Ticks \ 10000), kept to its last seven
    ''' digits by Mod, because &amp; binds looser than \ and Mod. Two calls in the same millisecond
    ''' give the same tag.
    ''' </summary>
    Private Shared Function Unique(prefix As String) As String
        Return prefix & (DateTime.Now.Ticks \ 10000) Mod 10000000
    End Function

    ''' <summary>
    ''' Looks up the control's non-public instance method by name, such as OnClick, and invokes it
    ''' with args, so the control's handlers run as if the input had happened. DoEvents then handles
    ''' what they posted before the test reads the form.
    ''' </summary>
    Private Shared Sub Raise(c As Control, onEvent As String, args As EventArgs)
        c.GetType().GetMethod(onEvent, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, {args})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Reads a member that Ctl cannot return as a Control, such as a ToolStripItem or a DataSet. A
    ''' property of that name wins; otherwise the field is read, public or not.
    ''' </summary>
    Private Shared Function Member(o As Object, name As String) As Object
        Dim flags As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public
        Dim p As Reflection.PropertyInfo = o.GetType().GetProperty(name, flags)
        Return If(p IsNot Nothing, p.GetValue(o), o.GetType().GetField(name, flags).GetValue(o))
    End Function

    ''' <summary>
    ''' Two TRANSPORT invoices share one trip: tag dated today and tag &amp; "B" in an older period.
    ''' The second has a different number, so the tag checks below only ever match today's invoice.
    ''' </summary>
    <Fact>
    Public Sub TransportInvoiceList_InvoicePreview_ShowsTheInvoicesHeader()
        TestDatabase.Use()
        Dim tag As String = Unique("TI")
        Dim cl As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", "KOKO " & tag)
        Dim trip As Integer = TestData.Insert("INSERT INTO logbook (logDate, ClientID, Billoflading, Qty, Rate, Amount) VALUES (CURDATE(), @p0, @p1, 1, 300, 300)", cl, "WB" & tag)
        TestData.Insert("INSERT INTO clientinvoices (invoicenumber, invoicedate, clientid, invoiceamount, InvoiceType, logID) VALUES (@p0, CURDATE(), @p1, 300, 'TRANSPORT', @p2)", tag, cl, trip)
        TestData.Insert("INSERT INTO clientinvoices (invoicenumber, invoicedate, clientid, invoiceamount, InvoiceType, logID) VALUES (@p0, '2001-01-02', @p1, 300, 'TRANSPORT', @p2)", tag & "B", cl, trip)
        ' UserGroup is a shared field of ModMain, reached through the form's assembly and read
        ' with a null target. Its value is kept in was and put back in Finally so later tests see
        ' the group they started with.
        Dim group As Reflection.FieldInfo = GetType(FreightUI.UIInvoiceListTransport).Assembly.GetType("FreightUI.ModMain").GetField("UserGroup")
        Dim was As Object = group.GetValue(Nothing)
        group.SetValue(Nothing, "Boss")
        Try
            Using f As New FreightUI.UIInvoiceListTransport
                Answering(Sub() f.Show())
                Dim lv As ListView = Ctl(Of ListView)(f, "lvInvoices")
                ' Evaluated on each call, so after every refresh it tells whether a row with tag
                ' in its second column is listed.
                Dim shown As Func(Of Boolean) = Function() lv.Items.Cast(Of ListViewItem)().Any(Function(i) i.SubItems(1).Text = tag)
                ' Single fails if tag is missing or listed twice. Selecting the row and raising
                ' OnClick makes the form take it as the clicked invoice.
                lv.Items.Cast(Of ListViewItem)().Single(Function(i) i.SubItems(1).Text = tag).Selected = True
                Raise(lv, "OnClick", EventArgs.Empty)
                Answering(Sub() CType(Member(f, "tsInvoicePreview"), ToolStripItem).PerformClick())
                ' The preview is the UIInvoiceTransport the menu item opened. Single finds it
                ' among the open forms, and Using closes and disposes it before the list is used
                ' again.
                Using preview As Form = Application.OpenForms.OfType(Of FreightUI.UIInvoiceTransport)().Single()
                    Dim ds As DataSet = Member(preview, "dsReports")
                    Assert.Equal({tag}, ds.Tables("dtInvoiceCurrency").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("invoicenumber"))).ToArray())
                End Using
                ' Another period's list no longer shows the clicked invoice: Delete waits for a new click.
                Ctl(Of DateTimePicker)(f, "dtpFrom").Value = #1/2/2001#
                ' From is set before To here, and To before From when going back, so From is never
                ' later than To after either assignment.
                Ctl(Of DateTimePicker)(f, "dtpTo").Value = #1/2/2001#
                Answering(Sub() Ctl(Of Button)(f, "btnRefresh").PerformClick())
                Assert.False(shown())
                Answering(Sub() CType(Member(f, "tsBtnDeleteInvoice"), ToolStripItem).PerformClick(), yes:=True)
                Ctl(Of DateTimePicker)(f, "dtpTo").Value = Now.Date
                Ctl(Of DateTimePicker)(f, "dtpFrom").Value = Now.Date
                Answering(Sub() Ctl(Of Button)(f, "btnRefresh").PerformClick())
                ' Back on today's range the tag invoice is listed again, so the delete above
                ' removed nothing.
                Assert.True(shown())
            End Using
        Finally
            group.SetValue(Nothing, was)
        End Try
    End Sub

    ''' <summary>
    ''' The invoice is 500 with 200 paid, so its row in the outstanding list must carry an amountdue
    ''' of 500 − 200 = 300.
    ''' </summary>
    <Fact>
    Public Sub FreightOutstandingInvoices_ListsAnUnpaidFreightInvoice()
        TestDatabase.Use()
        Dim tag As String = Unique("FO")
        Dim cl As Integer = TestData.Insert("INSERT INTO clients (clientname) VALUES (@p0)", "MAERSK " & tag)
        TestData.Insert("INSERT INTO freightinvoices (invoicenumber, clientid, invoiceamount, totalamountpaid) VALUES (@p0, @p1, 500, 200)", tag, cl)
        Using f As New FreightUI.UIFreightOutstandingInvoices
            Answering(Sub() f.Show())
            Dim ds As DataSet = Member(f, "DsFreight")
            Dim row As DataRow = ds.Tables("dtFreightInvoice").Rows.Cast(Of DataRow)().Single(Function(r) CStr(r("invoicenumber")) = tag)
            Assert.Equal(300D, CDec(row("amountdue")))
        End Using
    End Sub

End Class
