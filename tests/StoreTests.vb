' Runs the store screens of the freight program against the test database, one job per test, and
' checks what each screen lists and what the tables hold afterwards. Each test seeds rows with a
' distinct tag from Unique, often through Fixture and ApprovedOrder. It then opens a form and acts
' on it with Pick, TypeLine, ClickRow, Click and Raise, running steps that may show message boxes
' inside Confirming so they are answered and their texts compared. Lists and data sets are read
' from the forms by late binding and reflection (Models, Rows), and the tables directly through
' Scalar and Stock. ModMain's globals are captured per test and written back in Dispose, so
' changes made through SetGlobal do not leak.
Imports System.Reflection
' The store: a store is created and given opening balances; items are requested, ordered, approved,
' received and issued; the inventory counts each store's stock and the store reports show the
' purchases, issues and running totals.
Public Class StoreTests
    Implements IDisposable

    ' The program's globals (user, rights) as they were before the test, put back after it.
    Private ReadOnly saved As Dictionary(Of FieldInfo, Object) = GetType(FreightUI.UIMemos).Assembly.GetType("FreightUI.ModMain").GetFields(BindingFlags.Public Or BindingFlags.Static).
        Where(Function(x) Not x.IsInitOnly AndAlso Not x.IsLiteral).ToDictionary(Function(x) x, Function(x) x.GetValue(Nothing))

    ''' <summary>
    ''' Runs after each test and gives every captured field its old value back, undoing the
    ''' POApprover, myEmployeeID and myDeptId values that tests set through SetGlobal.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each kv In saved
            kv.Key.SetValue(Nothing, kv.Value)
        Next
    End Sub

    ''' <summary>
    ''' Gives the prefix plus the last seven digits of the millisecond count: "MAIN STORE " and
    ''' 638000000001234 ms give "MAIN STORE 1234". The suffix repeats only after about 2.8 hours.
    ''' </summary>
    Private Shared Function Unique(prefix As String) As String
        Return prefix & (DateTime.Now.Ticks \ 10000) Mod 10000000
    End Function

    ''' <summary>
    ''' Keeps the message loop running for ms milliseconds (400 by default), sleeping 10 ms between
    ''' rounds, so timers, posted messages and the Confirming timer get to run after a step.
    ''' </summary>
    Private Shared Sub Pump(Optional ms As Integer = 400)
        Dim ends As DateTime = DateTime.Now.AddMilliseconds(ms)
        While DateTime.Now < ends
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ' Runs a step, pressing OK or Yes on each message box it shows; gives their texts.
    Private Shared Function Confirming(action As Action) As List(Of String)
        ' Holds the texts of the boxes answered, in the order they were pressed.
        Dim seen As New List(Of String)
        ' A Windows Forms timer ticks on the UI thread, so it fires while a modal box shown by
        ' action pumps messages, and again during the Pump that follows.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   ' Only forms whose type is named MessageBoxForm count, and one
                                   ' with no buttons yet is left for a later tick.
                                   If f.GetType().Name <> "MessageBoxForm" OrElse Not f.Controls.OfType(Of Button).Any() Then Continue For
                                   seen.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
                                   ' Presses the first button that reads OK or Yes once the &
                                   ' mnemonic marker is removed. A box with neither makes First
                                   ' throw, which fails the test.
                                   f.Controls.OfType(Of Button).First(Function(b) {"OK", "Yes"}.Contains(b.Text.Replace("&", ""))).PerformClick()
                               Next
                           End Sub
        t.Start()
        Try
            action()
            ' Pumping after action answers boxes that appear once the step's handler has already
            ' returned.
            Pump()
        Finally
            ' Disposing in Finally stops the timer even when action throws, so no later step is
            ' answered by it.
            t.Dispose()
        End Try
        Return seen
    End Function

    ''' <summary>
    ''' Invokes the control's non-public On... method by name. No parameter types are given, so the
    ''' name must not be overloaded on that control. Pump then lets the handler's follow-up work
    ''' run.
    ''' </summary>
    Private Shared Sub Raise(c As Control, method As String, e As EventArgs)
        c.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {e})
        Pump()
    End Sub

    ''' <summary>
    ''' Setting Selected does not raise Click, so the click is raised afterwards. A RowOf result of
    ''' -1 makes Items throw, so the test fails at the missing row.
    ''' </summary>
    Private Shared Sub ClickRow(lv As ListView, Optional index As Integer = 0)
        lv.Items(index).Selected = True
        Raise(lv, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' FindString matches the start of an item's text, ignoring case, and picks the first such
    ''' item; when none matches, the assertion lists every offered text. commit raises
    ''' SelectionChangeCommitted, which setting SelectedIndex in code never raises.
    ''' </summary>
    Private Shared Sub Pick(f As Form, combo As String, text As String, Optional commit As Boolean = False)
        Dim c As ComboBox = Ctl(Of ComboBox)(f, combo)
        c.SelectedIndex = c.FindString(text)
        Assert.True(c.SelectedIndex >= 0, text & " is not offered in " & combo & ": " & String.Join(" | ", c.Items.Cast(Of Object).Select(Function(o) c.GetItemText(o))))
        If commit Then Raise(c, "OnSelectionChangeCommitted", EventArgs.Empty)
    End Sub

    ''' <summary>
    ''' Reads the objects bound to a list control through its Objects property, late-bound via
    ''' Object, and casts each to T. An item of another type makes Cast throw.
    ''' </summary>
    Private Shared Function Models(Of T)(f As Form, list As String) As List(Of T)
        Return CType(CType(Ctl(Of Control)(f, list), Object).Objects, IEnumerable).Cast(Of T)().ToList()
    End Function

    ''' <summary>
    ''' The data set is a non-public instance property of the form, looked up by name, and the named
    ''' table's rows are copied to an array.
    ''' </summary>
    Private Shared Function Rows(f As Form, ds As String, table As String) As DataRow()
        Dim d As DataSet = f.GetType().GetProperty(ds, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)
        Return d.Tables(table).Rows.Cast(Of DataRow)().ToArray()
    End Function

    ''' <summary>
    ''' Writes a public static field of ModMain; the constructor's snapshot puts the old value back
    ''' after the test.
    ''' </summary>
    Private Shared Sub SetGlobal(name As String, value As Object)
        GetType(FreightUI.UIMemos).Assembly.GetType("FreightUI.ModMain").GetField(name).SetValue(Nothing, value)
    End Sub

    ' A product, a store and an employee of a department; gives their ids.
    Private Shared Function Fixture(tag As String) As (Product As Integer, Store As Integer, Employee As Integer)
        ' The department is made first because the employee row takes its id. The tag keeps every
        ' name distinct.
        Dim dept As Integer = TestData.Insert("INSERT INTO payrolldepts (deptname) VALUES (@p0)", "STORES " & tag)
        Return (TestData.Insert("INSERT INTO productitems (chargename, CostPrice) VALUES (@p0, 12.5)", "A4 PAPER " & tag),
                TestData.Insert("INSERT INTO payrolllocations (locationname, Store) VALUES (@p0, 1)", "MAIN STORE " & tag),
                TestData.Insert("INSERT INTO employees (employeename, employeelastname, deptid) VALUES (@p0, 'MENSAH', @p1)", "KOJO " & tag, dept))
    End Function

    Private Shared Function Scalar(sql As String, ParamArray values() As Object) As Object
        Using c As New MySql.Data.MySqlClient.MySqlConnection("Server=127.0.0.1;Port=3306;Database=" & TestDatabase.Name & ";User Id=freight;Password=freight")
            c.Open()
            Using cmd As New MySql.Data.MySqlClient.MySqlCommand(sql, c)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Sums every inventory row for the product and store. IFNULL turns the NULL sum of no rows
    ''' into 0, so an item never stocked counts as 0 instead of failing CDec.
    ''' </summary>
    Private Shared Function Stock(product As Integer, store As Integer) As Decimal
        Return CDec(Scalar("SELECT IFNULL(SUM(Qty), 0) FROM inventory WHERE ProductItemID = @p0 AND StoreID = @p1", product, store))
    End Function

    ''' <summary>
    ''' Gives the index of the first item whose given column shows exactly the text, or -1 when none
    ''' does.
    ''' </summary>
    Private Shared Function RowOf(lv As ListView, column As Integer, text As String) As Integer
        Return lv.Items.Cast(Of ListViewItem).ToList().FindIndex(Function(i) i.SubItems(column).Text = text)
    End Function

    ' Types a line into the grid's new row as a user does: each cell is entered and edited (a
    ' drop-down cell by picking the item showing the text) and committed as the user leaves it.
    Private Shared Sub TypeLine(grid As DataGridView, ParamArray cells() As String)
        ' cells holds name, value pairs and the loop steps by two, so an odd count makes cells(i +
        ' 1) run off the end.
        Dim row As Integer = grid.NewRowIndex
        For i As Integer = 0 To cells.Length - 1 Step 2
            grid.CurrentCell = grid(cells(i), row)
            grid.BeginEdit(True)
            Dim cbo As ComboBox = TryCast(grid.EditingControl, ComboBox)
            ' A drop-down cell's editor is a ComboBox, so it is set to the exactly matching item;
            ' other editors get the text.
            If cbo Is Nothing Then grid.EditingControl.Text = cells(i + 1) Else cbo.SelectedIndex = cbo.FindStringExact(cells(i + 1))
            grid.EndEdit()
        Next
        ' Moving to the new row commits the typed line, as a user leaving it would.
        grid.CurrentCell = grid(0, grid.NewRowIndex)
        Pump(100)
    End Sub

    <Fact>
    Public Sub UILocation_CreatesAStoreAndListsIt()
        TestDatabase.Use()
        Dim name As String = Unique("MAIN STORE ")
        Using f As New FreightUI.UILocation
            Assert.Empty(Confirming(Sub() f.Show()))
            ' The first click of btnAdd starts a new entry; the second, after the fields are
            ' filled, saves it.
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtLocation").Text = name
            Ctl(Of CheckBox)(f, "chkbxStore").Checked = True
            Assert.Empty(Confirming(Sub() Click(f, "btnAdd")))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = name)
            ' SubItems(3) shows the store flag, True because the Store box was ticked.
            Assert.Equal("True", row.SubItems(3).Text)
        End Using
        ' selectStorelocations reads stores from the database, so this shows the saved row kept
        ' its store flag.
        Assert.Contains(name, New location(0, "", False, False).selectStorelocations().Cast(Of location)().Select(Function(l) l.name))
    End Sub

    ' An item is saved with a seeded unit and the tax table that its currency got when added as the Currency screen adds it.
    <Fact>
    Public Sub UIAddProductItems_SavesAnItemWithAUnitAndListsIt()
        TestDatabase.Use()
        Dim tag As String = Unique("P")
        ' Added through the currency class by user 1, with the tag as its symbol, so the tax table
        ' picked later is the one this addition made.
        Dim cur As New freightcurrency(0, "CEDI " & tag, 1, tag) With {.freightcurrencyuser = New User(1)}
        Assert.Empty(Confirming(Sub() Assert.True(cur.addfreightcurrency())))
        TestData.Insert("INSERT INTO itemcategories (itemcategoryname) VALUES (@p0)", "STATIONERY " & tag)
        For Each kind As String In {"Income", "Expense"}
            ' One account of each type in the new currency, found by its symbol through INSERT ...
            ' SELECT. Each gets one account item named by its type, and the account combos are
            ' expected to offer them as "Income : tag" and "Expense : tag".
            Dim account As Integer = TestData.Insert("INSERT INTO accounts (accountType, accountName, CurrencyID) SELECT @p0, @p1, freightcurrencyid FROM freightcurrencies WHERE currencysymbol = @p1", kind, tag)
            TestData.Insert("INSERT INTO accountitems (accountid, accountItemName) VALUES (@p0, @p1)", account, kind)
        Next
        Using f As New FreightUI.UIAddProductItems
            Assert.Empty(Confirming(Sub() f.Show()))
            Ctl(Of Control)(f, "txtName").Text = "TONER " & tag
            Pick(f, "cboCategory", "STATIONERY " & tag)
            Pick(f, "cboUnit", "PIECE")
            Pick(f, "cboCurrency", tag)
            Pick(f, "cboTaxTable", "CEDI " & tag)
            Pick(f, "cboAccount", "Income : " & tag)
            Pick(f, "cboCostAccount", "Expense : " & tag)
            Assert.Empty(Confirming(Sub() Click(f, "btnSave")))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' SubItems(4) is the unit column.
            Assert.Equal("PIECE", Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem).Single(Function(i) i.Text = "TONER " & tag).SubItems(4).Text)
        End Using
    End Sub

    <Fact>
    Public Sub UIOpenBalances_SetsAStoresOpeningStockAndSavingAgainKeepsIt()
        TestDatabase.Use()
        Dim tag As String = Unique("")
        Dim x = Fixture(tag)
        Dim other As Integer = TestData.Insert("INSERT INTO payrolllocations (locationname, Store) VALUES (@p0, 1)", "TEMA STORE " & tag)
        ' Two rounds on fresh forms: the first finds no balance and sets 40, and the second finds
        ' the 40 saved before.
        For Each round As Integer In {1, 2}
            Using f As New FreightUI.UIOpenBalances
                Assert.Empty(Confirming(Sub() f.Show()))
                Pick(f, "cboStore", "MAIN STORE " & tag)
                ' Raising the link's click fills lvProducts, the list the line is read from.
                Raise(Ctl(Of LinkLabel)(f, "LinkLabel1"), "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
                Dim line As inventory = Models(Of inventory)(f, "lvProducts").Single(Function(i) i.ProductItem.ProductItemid = x.Product)
                Assert.Equal(If(round = 1, 0, 40), line.Qty)
                ' The quantity is set on the listed object, which the save is expected to write.
                line.Qty = 40
                ' Saving again with another store picked but not listed still sets the listed store.
                If round = 2 Then Pick(f, "cboStore", "TEMA STORE " & tag)
                ' Saving asks for confirmation and then reports it is done. Both boxes are
                ' answered, and their texts must be exactly these, in this order.
                Assert.Equal({"Is the date and values correct?", "Done"}, Confirming(Sub() Click(f, "Button1")))
            End Using
            ' The balance is still 40 after round 2, so saving again sets the balance instead of
            ' adding another 40.
            Assert.Equal(40D, Stock(x.Product, x.Store))
        Next
        ' The TEMA store, picked but not listed, gets no stock.
        Assert.Equal(0D, Stock(x.Product, other))
    End Sub

    <Fact>
    Public Sub UINewRequisition_SavesLinesPickedInTheGridThatListRequestsShowsAndApproves()
        TestDatabase.Use()
        Dim tag As String = Unique("")
        Dim x = Fixture(tag)
        TestData.Insert("INSERT INTO productitems (chargename, CostPrice) VALUES (@p0, 150)", "TONER " & tag)
        TestData.Insert("INSERT INTO productitems (chargename, CostPrice) VALUES (@p0, 20)", "STAPLER " & tag)
        ' Only the paper has stock, 40 at the main store; the toner and stapler have none.
        TestData.Insert("INSERT INTO inventory (ProductItemID, StoreID, Qty, costPrice) VALUES (@p0, @p1, 40, 12.5)", x.Product, x.Store)
        ' POApprover lets this user approve the request further down.
        SetGlobal("POApprover", True)
        Dim number As String
        Using f As New FreightUI.UINewRequisition
            Assert.Empty(Confirming(Sub() f.Show()))
            Click(f, "btnAdd")
            ' The request number shown after Add; it finds the request in the list later.
            number = Ctl(Of Control)(f, "txtInvoiceNumber").Text
            Pick(f, "cboLocation", "MAIN STORE " & tag)
            TypeLine(Ctl(Of DataGridView)(f, "dgvOrderDetails"), "cboDescription", "A4 PAPER " & tag, "txtQty", "6", "txtWordsOrderNo", "WO1")
            TypeLine(Ctl(Of DataGridView)(f, "dgvOrderDetails"), "cboDescription", "TONER " & tag, "txtQty", "2")
            ' A line whose quantity is left blank asks for one.
            TypeLine(Ctl(Of DataGridView)(f, "dgvOrderDetails"), "cboDescription", "STAPLER " & tag)
            Assert.Empty(Confirming(Sub() Click(f, "btnFinalOK")))
        End Using
        Using f As New FreightUI.UIRequests
            Assert.Empty(Confirming(Sub() f.Show()))
            Dim list As ListView = Ctl(Of ListView)(f, "lvRequisitions")
            ' Column 2 holds the request number.
            ClickRow(list, RowOf(list, 2, number))
            ' Each line reads name, quantity requested, stock and quantity to issue. The paper
            ' asks 6 of the 40 in stock and can issue 6, the toner and stapler can issue none, and
            ' the stapler's blank quantity came in as 1.
            Assert.Equal({"A4 PAPER " & tag & " 6 40 6", "TONER " & tag & " 2 0 0", "STAPLER " & tag & " 1 0 0"},
                         Models(Of itemrequestdetail)(f, "lvBillDetails").Select(Function(l) l.mycharge.chargename & " " & l.Qty & " " & l.mycharge.Inventory.Qty & " " & l.QtyToIssue))
            Click(f, "btnApprove")
            ' Refresh reloads the requests, so the status read below is the one Approve stored.
            Raise(Ctl(Of LinkLabel)(f, "lnkRefresh"), "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
            Assert.Equal("APPROVED", Models(Of itemrequest)(f, "lvRequisitions").Single(Function(r) r.ItemRequestNumber = number).ItemRequestStatus)
        End Using
    End Sub

    <Fact>
    Public Sub UIEnterPurchaseOrder_StoresLinesPickedInTheGridAndManageApprovesAndPrintsTheOrder()
        TestDatabase.Use()
        Dim tag As String = Unique("")
        Dim x = Fixture(tag)
        TestData.Insert("INSERT INTO productitems (chargename, CostPrice) VALUES (@p0, 150)", "TONER " & tag)
        TestData.Insert("INSERT INTO suppliers (Suppliername) VALUES (@p0)", "OFFICE MART " & tag)
        SetGlobal("POApprover", True)
        ' The default currency, as Manage Currency sets it: a new order is in it and its printed copy shows it.
        Call New currency(TestData.Currency("GH" & tag), "GH" & tag).editcurrency()
        Dim number As String
        Using f As New FreightUI.UIEnterPurchaseOrder
            Assert.Empty(Confirming(Sub() f.Show()))
            Click(f, "btnAdd")
            number = Ctl(Of Control)(f, "txtInvoiceNumber").Text
            Pick(f, "cboSupplier", "OFFICE MART " & tag)
            TypeLine(Ctl(Of DataGridView)(f, "dgvOrderDetails"), "cboDescription", "A4 PAPER " & tag, "txtQty", "10", "txtCostPrice", "12.5")
            TypeLine(Ctl(Of DataGridView)(f, "dgvOrderDetails"), "cboDescription", "TONER " & tag, "txtQty", "2", "txtCostPrice", "150")
            ' With approval unticked, the order stays PENDING for the manage screen to approve.
            Ctl(Of CheckBox)(f, "chkbxApprove").Checked = False
            Assert.Empty(Confirming(Sub() Click(f, "btnFinalOK")))
        End Using
        Using f As New FreightUI.UIManagePurchaseOrders
            Assert.Empty(Confirming(Sub() f.Show()))
            Dim list As ListView = Ctl(Of ListView)(f, "lvPurchaseOrders")
            Dim index As Integer = RowOf(list, 1, number)
            ' 10 × 12.50 = 125 and 2 × 150 = 300, so the order totals 425.00. Columns 3 and 6 are
            ' the status and the amount.
            Assert.Equal({"PENDING", "425.00"}, {list.Items(index).SubItems(3).Text, list.Items(index).SubItems(6).Text})
            ClickRow(list, index)
            ' Each line's amount is its quantity times its cost price: 125 and 300.
            Assert.Equal({"A4 PAPER " & tag & " 10 125", "TONER " & tag & " 2 300"},
                         Models(Of purchaseorderdetail)(f, "lvpurchaseorderDetails").Select(Function(l) l.mycharge.chargename & " " & l.Qty & " " & CInt(l.chargeamount)))
            ' f.currency() holds one row, the currency set above.
            Assert.Equal("GH" & tag, Assert.Single(f.currency().Rows.Cast(Of DataRow))("currencysymbol"))
            ' Approving shows exactly one message box.
            Assert.Single(Confirming(Sub() Click(f, "btnApprove")))
            Assert.Equal("APPROVED", Models(Of purchaseorder)(f, "lvPurchaseOrders").Single(Function(o) o.BillInvoicenumber = number).BillStatus)
        End Using
    End Sub

    ' An approved order of 10 of the product at 12.50; gives its number.
    Private Shared Function ApprovedOrder(x As (Product As Integer, Store As Integer, Employee As Integer), tag As String) As String
        ' The amount 125 is 10 × 12.50. The order and its one line are inserted directly, already
        ' APPROVED.
        Dim supplier As Integer = TestData.Insert("INSERT INTO suppliers (Suppliername) VALUES (@p0)", "OFFICE MART " & tag)
        Dim order As Integer = TestData.Insert("INSERT INTO purchaseorders (SupplierID, Orderinvoicenumber, Orderamount, OrderStatus) VALUES (@p0, @p1, 125, 'APPROVED')", supplier, "PO" & tag)
        TestData.Insert("INSERT INTO purchaseorderdetails (Orderid, productitemid, chargeamount, OrderQty, OrderCostPrice) VALUES (@p0, @p1, 125, 10, 12.5)", order, x.Product)
        Return "PO" & tag
    End Function

    <Fact>
    Public Sub UIReceivePurchaseOrders_ReceivesAnApprovedOrderIntoAStoreAndThePurchasesReportShowsIt()
        TestDatabase.Use()
        Dim tag As String = Unique("")
        Dim x = Fixture(tag)
        Dim number As String = ApprovedOrder(x, tag)
        Using f As New FreightUI.UIReceivePurchaseOrders
            Assert.Empty(Confirming(Sub() f.Show()))
            ' Refresh lists the orders awaiting receipt; the order is then found by its number in
            ' column 1.
            Assert.Empty(Confirming(Sub() Click(f, "btnRefresh")))
            ClickRow(Ctl(Of ListView)(f, "lvPurchaseOrders"), RowOf(Ctl(Of ListView)(f, "lvPurchaseOrders"), 1, number))
            Pick(f, "cboStore", "MAIN STORE " & tag)
            ' Matched on the start of the item text, which is expected to begin with the
            ' employee's last name.
            Pick(f, "cboReceivedBy", "MENSAH")
            Ctl(Of Control)(f, "txtSRA").Text = "SRA" & tag
            Ctl(Of Control)(f, "txtWayBillNo").Text = "WB" & tag
            ' The order's single line is ticked for receipt.
            Ctl(Of ListView)(f, "lvBillDetails").Items(0).Checked = True
            ' Receiving answers one box, and afterwards the order is no longer listed for receipt.
            Assert.Single(Confirming(Sub() Click(f, "btnReceived")))
            Assert.DoesNotContain(number, Models(Of purchaseorder)(f, "lvPurchaseOrders").Select(Function(o) o.BillInvoicenumber))
        End Using
        ' All 10 ordered reached the picked store.
        Assert.Equal(10D, Stock(x.Product, x.Store))
        Using f As New FreightUI.UIPurchaseOrderReceived
            f.Show()
            ' The report type is committed, as a user's pick would be, before Refresh runs the
            ' report.
            Pick(f, "cboReportType", "PURCHASES RECEIVED", commit:=True)
            Click(f, "btnRefresh")
            ' Single needs exactly one report row for the order.
            Dim row As DataRow = Rows(f, "dsPurchaseOrder", "dtPurchasesReceived").Single(Function(r) r("Orderinvoicenumber") = number)
            Assert.Equal({"A4 PAPER " & tag, "10", "OFFICE MART " & tag, "WB" & tag}, {row("chargename"), CStr(row("OrderQty")), row("SupplierName"), row("WaybillNo")})
        End Using
    End Sub

    ' Receive Past Order: an approved order whose goods came in before it was entered leaves the
    ' orders to receive, its lines received in full.
    <Fact>
    Public Sub UIReceivePurchaseOrders_ReceivesAPastOrder()
        TestDatabase.Use()
        Dim tag As String = Unique("")
        Dim number As String = ApprovedOrder(Fixture(tag), tag)
        Using f As New FreightUI.UIReceivePurchaseOrders
            Assert.Empty(Confirming(Sub() f.Show()))
            Assert.Empty(Confirming(Sub() Click(f, "btnRefresh")))
            ClickRow(Ctl(Of ListView)(f, "lvPurchaseOrders"), RowOf(Ctl(Of ListView)(f, "lvPurchaseOrders"), 1, number))
            ' The context menu item is reached through a non-public instance property of the form
            ' and clicked directly.
            CType(f.GetType().GetProperty("cmuReceivePastOrder", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), ToolStripMenuItem).PerformClick()
            Pump()
            Assert.DoesNotContain(number, Models(Of purchaseorder)(f, "lvPurchaseOrders").Select(Function(o) o.BillInvoicenumber))
        End Using
        ' Joins the order's status and its line's received quantity in one string; 10 is the whole
        ' ordered quantity.
        Assert.Equal("RECEIVED 10", Scalar("SELECT CONCAT(o.OrderStatus, ' ', CAST(d.QtyReceived AS SIGNED)) FROM purchaseorders o JOIN purchaseorderdetails d ON d.Orderid = o.Orderid WHERE o.Orderinvoicenumber = @p0", number))
    End Sub

    <Fact>
    Public Sub IssueItemsNew_IssuesARequestFromStoreStockAndTheStockIssuesReportShowsIt()
        TestDatabase.Use()
        Dim tag As String = Unique("")
        Dim x = Fixture(tag)
        TestData.Insert("INSERT INTO inventory (ProductItemID, StoreID, Qty, costPrice) VALUES (@p0, @p1, 40, 12.5)", x.Product, x.Store)
        ' An approved request for 6 of the product; its number is passed to the issue screen.
        Dim request As Integer = TestData.Insert("INSERT INTO itemrequests (ItemRequestNumber, ItemRequestStatus) VALUES (@p0, 'APPROVED')", "REQ" & tag)
        TestData.Insert("INSERT INTO itemrequestdetails (ItemRequestID, productitemid, QtyRequested) VALUES (@p0, @p1, 6)", request, x.Product)
        Dim siv As String
        Using f As New FreightUI.IssueItemsNew("REQ" & tag)
            Assert.Empty(Confirming(Sub() f.Show()))
            siv = Ctl(Of Control)(f, "txtRefNo").Text
            Pick(f, "cboStores", "MAIN STORE " & tag)
            ' The quantity cell is set directly in row 0, the request's only line.
            Ctl(Of DataGridView)(f, "dgvStockIssues").Rows(0).Cells("txtQty").Value = 6
            ' 6 × 12.50 = 75.00, using the stock's cost price.
            Assert.Equal("75.00", Ctl(Of Control)(f, "lblAmount").Text)
            ' Supplying asks for one confirmation and shows nothing else.
            Assert.Equal({"Please confirm Issue"}, Confirming(Sub() Click(f, "btnSupply")))
        End Using
        ' 40 − 6 = 34 left in the store.
        Assert.Equal(34D, Stock(x.Product, x.Store))
        Assert.Equal("SUPPLIED", Scalar("SELECT ItemRequestStatus FROM itemrequests WHERE ItemRequestid = @p0", request))
        Using f As New FreightUI.UIStockIssues
            f.Show()
            Pick(f, "cboReportType", "ITEMS ISSUED BY DATE", commit:=True)
            Click(f, "btnRefresh")
            Dim row As DataRow = Rows(f, "dsPurchaseOrder", "dtStockIssues").Single(Function(r) r("SIV") = siv)
            ' DistrictName carries the store's name in this report, and the amount is cut to an
            ' integer with CInt before comparing.
            Assert.Equal({"A4 PAPER " & tag, "6", "75", "MAIN STORE " & tag}, {row("chargename"), CStr(row("Quantity")), CStr(CInt(row("Issueamount"))), row("DistrictName")})
        End Using
    End Sub

    <Fact>
    Public Sub UIStoreinventory_CountsEachStoresStock()
        TestDatabase.Use()
        Dim tag As String = Unique("")
        Dim x = Fixture(tag)
        Dim other As Integer = TestData.Insert("INSERT INTO payrolllocations (locationname, Store) VALUES (@p0, 1)", "TEMA STORE " & tag)
        ' Holds 40 at the main store and 7 at the other, both for the same product.
        TestData.Insert("INSERT INTO inventory (ProductItemID, StoreID, Qty, costPrice) VALUES (@p0, @p1, 40, 12.5), (@p0, @p2, 7, 12.5)", x.Product, x.Store, other)
        Using f As New FreightUI.UIStoreinventory
            Assert.Empty(Confirming(Sub() f.Show()))
            Pick(f, "cboStore", "TEMA STORE " & tag)
            Pump()
            ' Picking the other store lists just its line, with 7 rather than the main store's 40.
            Dim line As inventory = Assert.Single(Models(Of inventory)(f, "lvInventory"))
            Assert.Equal({"A4 PAPER " & tag, "7", "TEMA STORE " & tag}, {line.ProductItem.chargename, CStr(line.Qty), line.Store.name})
        End Using
    End Sub

    ' Rule: the movement ledger starts from the balance brought forward and runs each receipt (Dr) and
    ' issue (Cr) into the balance; the stock as at the end is the balance of each store.
    <Fact>
    Public Sub UIRunningTotalReport_RunsAnItemsMovementsIntoItsBalance()
        TestDatabase.Use()
        Dim tag As String = Unique("")
        Dim x = Fixture(tag)
        Dim year As Integer = Now.Year
        ' Receipts are an opening 40 on 1 January and 10 on 1 March; an issue of 6 follows on 2
        ' March.
        TestData.Insert("INSERT INTO stockreceipts (Orderid, ProductItemID, StoreID, Qty, TransactionDate, SRANo) VALUES (0, @p0, @p1, 40, @p2, 'OPENING BALANCE')", x.Product, x.Store, New Date(year, 1, 1))
        TestData.Insert("INSERT INTO stockreceipts (Orderid, ProductItemID, StoreID, Qty, TransactionDate, SRANo) VALUES (1, @p0, @p1, 10, @p2, 'SRA1')", x.Product, x.Store, New Date(year, 3, 1))
        TestData.Insert("INSERT INTO stockissuedetails (SIV, ProductItemID, StoreID, quantity, DateIssued) VALUES ('SIV1', @p0, @p1, 6, @p2)", x.Product, x.Store, New Date(year, 3, 2))
        Using f As New FreightUI.UIRunningTotalReport
            Assert.Empty(Confirming(Sub() f.Show()))
            Ctl(Of DateTimePicker)(f, "dtpTo").Value = New Date(year, 12, 31)
            ' The period starts 1 February, so the January opening 40 comes in as the balance
            ' brought forward rather than as a receipt.
            Ctl(Of DateTimePicker)(f, "dtpFrom").Value = New Date(year, 2, 1)
            Pick(f, "cboReportItem", "A4 PAPER " & tag)
            Click(f, "btnRefresh")
            ' Starts with 40 brought forward; +10 gives 50 and −6 gives 44. A row with an empty
            ' SRA is shown with its Entity, which is how the brought-forward line reads, and Trim
            ' drops that line's leading space.
            Assert.Equal({"BALANCE B/F 0 0 40", "SRA1 10 0 50", "SIV1 0 6 44"},
                         Rows(f, "dsLogistics", "dtRunningTotal").Select(Function(r) Trim(r("SRA") & " " & If(r("SRA") = "", r("Entity") & " ", "") & r("Dr") & " " & r("Cr") & " " & r("Balance"))))
            Dim charge As ListViewItem = Ctl(Of ListView)(f, "lvStockCharges").Items.Cast(Of ListViewItem).Single(Function(i) i.Text = "A4 PAPER " & tag)
            ' The item is ticked before the stock calculation link is raised.
            charge.Checked = True
            Raise(Ctl(Of Control)(f, "lnkCalculateStock"), "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
            Dim row As DataRow = Assert.Single(Rows(f, "dsLogistics", "dtRunningTotalBalances"))
            ' The store's totals count the opening 40 with the 10 received, so Dr is 50, Cr 6 and
            ' the balance 44.
            Assert.Equal({"MAIN STORE " & tag, "50", "6", "44"}, {row("Entity"), CStr(row("Dr")), CStr(row("Cr")), CStr(row("Balance"))})
        End Using
    End Sub
    ' A memo's table: rows typed under TABLE are saved with the memo, come back when it is opened
    ' and are listed on its printed copy.
    <Fact>
    Public Sub UIMemos_KeepsAMemosTableRowsAndItsPrintListsThem()
        TestDatabase.Use()
        Dim tag As String = Unique("T")
        Dim dept As Integer = TestData.Insert("INSERT INTO payrolldepts (deptname) VALUES (@p0)", "WORKSHOP " & tag)
        ' The globals are pointed at a new employee and department before the screen opens;
        ' Dispose restores the old values.
        SetGlobal("myEmployeeID", TestData.Insert("INSERT INTO employees (employeename, employeelastname, deptid) VALUES (@p0, 'MENSAH', @p1)", "KOJO " & tag, dept))
        SetGlobal("myDeptId", dept)
        TestData.Insert("INSERT INTO memotypes (memotype, MemoText, MemoText1, DeptID) VALUES (@p0, '', '', @p1)", "PURCHASE " & tag, dept)
        Dim memoID As Integer
        Using f As New FreightUI.UIMemos
            f.Show()
            ' Clicked once before anything is typed, and again below to save.
            Click(f, "btnSaveMemo")
            Pick(f, "cboMemoType", "PURCHASE " & tag)
            Ctl(Of Control)(f, "txtSubject").Text = "Truck repair " & tag
            Ctl(Of Control)(f, "txtMemoNotes").Text = "Parts for the truck."
            Ctl(Of ListView)(f, "lvDepts").Items.Cast(Of ListViewItem).Single(Function(i) i.Text = "WORKSHOP " & tag).Checked = True
            Ctl(Of TabControl)(f, "tabProjectExpenses").SelectedTab = Ctl(Of TabPage)(f, "TabTable")
            ' Each row is description, quantity and rate: 4 × 250 = 1000 and 1 × 900 = 900.
            For Each row In {({"TYRES", "4", "250"}), ({"BATTERY", "1", "900"})}
                Ctl(Of Control)(f, "txtItemDescription").Text = row(0)
                Ctl(Of Control)(f, "txtChargeRate").Text = row(2)
                Ctl(Of Control)(f, "txtQty").Text = row(1)
                Click(f, "btnAddToTable")
            Next
            ' Saved inside Answering with yes set, so any question the save asks is answered Yes.
            Answering(Sub() Click(f, "btnSaveMemo"), yes:=True)
            ' The private memoID field holds the saved memo's id, which is used to open the memo
            ' again and to print it.
            memoID = CInt(f.GetType().GetField("memoID", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f))
        End Using
        Using f As New FreightUI.UIMemos(memoID)
            f.Show()
            ' The first four columns are description, quantity, rate and amount, with the money
            ' shown to two decimals.
            Assert.Equal({"TYRES 4 250.00 1000.00", "BATTERY 1 900.00 900.00"},
                         Ctl(Of ListView)(f, "lvTable").Items.Cast(Of ListViewItem).Select(Function(i) String.Join(" ", i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Take(4).Select(Function(x) x.Text))))
        End Using
        Using r As New FreightUI.UIMemoRpt(memoID)
            r.Show()
            ' The printed copy's dtMemoTable holds the same rows, with amounts cut to integers
            ' before comparing.
            Assert.Equal({"TYRES 1000", "BATTERY 900"}, Rows(r, "DsReports", "dtMemoTable").Select(Function(x) x("Description") & " " & CInt(x("Amount"))))
        End Using
    End Sub
End Class
