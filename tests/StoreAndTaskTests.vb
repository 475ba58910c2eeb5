' Drives four screens of the freight program end to end against the test database. Each test seeds
' rows whose names carry a suffix from Unique, opens a form, sets its controls, fires its
' non-public event methods through Raise, and then checks what the screen or the tables hold.
' Steps that may show message boxes run inside Answering, and the texts it returns are asserted
' empty or searched. The public static fields of ModMain are captured when the test class is built
' and written back in Dispose, so a test that changes a global such as UserGroup leaves none
' behind.
Imports System.Reflection
' Store, task and start page jobs: Inventory's metrics, a purchase order
' line's date, a task given to a staff member picked from all employees, an expected BL discharged
' and transferred from the start page.
Public Class StoreAndTaskTests
    Implements IDisposable

    ''' <summary>
    ''' Takes a snapshot of every public static field of ModMain that can be assigned, leaving out
    ''' read-only and constant fields. xUnit builds a fresh instance of the class for each test, so
    ''' the snapshot is taken just before each test runs.
    ''' </summary>
    Private ReadOnly saved As Dictionary(Of FieldInfo, Object) = GetType(FreightUI.UIMemos).Assembly.GetType("FreightUI.ModMain").GetFields(BindingFlags.Public Or BindingFlags.Static).
        Where(Function(x) Not x.IsInitOnly AndAlso Not x.IsLiteral).ToDictionary(Function(x) x, Function(x) x.GetValue(Nothing))

    ''' <summary>
    ''' xUnit calls Dispose after each test. Writing each saved value back undoes the globals a test
    ''' set, such as UserGroup in the team-member test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each kv In saved
            kv.Key.SetValue(Nothing, kv.Value)
        Next
    End Sub

    ''' <summary>
    ''' Ticks divided by 10000 is milliseconds, and Mod 10000000 keeps the last seven digits, so the
    ''' suffix changes every millisecond and repeats only after about 2.8 hours. For example,
    ''' 638000000001234 ms gives "1234".
    ''' </summary>
    Private Shared Function Unique() As String
        Return CStr((DateTime.Now.Ticks \ 10000) Mod 10000000)
    End Function

    ''' <summary>
    ''' Calls a control's non-public On... method directly, as the user action would. The overload
    ''' is chosen by the run-time type of e, so the event-args type passed must match the parameter
    ''' exactly. DoEvents then lets messages posted by the handler run before the test goes on.
    ''' </summary>
    Private Shared Sub Raise(c As Control, method As String, e As EventArgs)
        c.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
        Application.DoEvents()
    End Sub

    ' Rule: the average monthly issue is what the store issued of the item over the period, divided
    ' by its months; issues before the period and from other stores do not count.
    <Fact>
    Public Sub UIStoreinventory_CalculateMetricsAveragesThePeriodsIssuesOfEachStoreItem()
        TestDatabase.Use()
        Dim t As String = Unique()
        Dim product As Integer = TestData.Insert("INSERT INTO productitems (chargename, CostPrice) VALUES (@p0, 12.5)", "A4 PAPER " & t)
        Dim store As Integer = TestData.Insert("INSERT INTO payrolllocations (locationname, Store) VALUES (@p0, 1)", "MAIN STORE " & t)
        Dim other As Integer = TestData.Insert("INSERT INTO payrolllocations (locationname, Store) VALUES (@p0, 1)", "TEMA STORE " & t)
        TestData.Insert("INSERT INTO inventory (ProductItemID, StoreID, Qty, costPrice) VALUES (@p0, @p1, 100, 12.5)", product, store)
        ' Only the issues of 20 and 16 fall within the six-month period at this store. The 500 is
        ' eight months back and the 99 went out of the other store, so 36 should count.
        TestData.Insert("INSERT INTO stockissuedetails (ProductItemID, StoreID, quantity, DateIssued) VALUES (@p0, @p1, 20, NOW() - INTERVAL 1 MONTH), " &
                        "(@p0, @p1, 16, NOW() - INTERVAL 3 MONTH), (@p0, @p1, 500, NOW() - INTERVAL 8 MONTH), (@p0, @p2, 99, NOW())", product, store, other)
        Using f As New FreightUI.UIStoreinventory
            Assert.Empty(Answering(Sub() f.Show()))
            ' With a six-month period, 36 issued gives the expected average of 6 a month.
            Ctl(Of Control)(f, "txtCalcPeriod").Text = "6"
            Dim shown As List(Of String) = Answering(Sub()
                                                         ' Messages are pumped for two seconds after the
                                                         ' click, still inside Answering, so the completion
                                                         ' message the next assertion looks for can appear
                                                         ' while it is collecting.
                                                         Raise(Ctl(Of LinkLabel)(f, "lnkCalculateMetrics"), "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
                                                         Dim ends As DateTime = DateTime.Now.AddSeconds(2)
                                                         While DateTime.Now < ends
                                                             Application.DoEvents()
                                                             Threading.Thread.Sleep(10)
                                                         End While
                                                     End Sub)
            Assert.Contains(shown, Function(s) s.Contains("Metrics Calculation Completed"))
            ' Refresh reloads the list so the line read below carries the values the calculation
            ' stored.
            Raise(Ctl(Of LinkLabel)(f, "lnkRefresh"), "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
            ' lvInventory is reached late-bound through its Objects property. Single fails the
            ' test if the product is listed zero times or more than once.
            Dim line As inventory = CType(CType(Ctl(Of Control)(f, "lvInventory"), Object).Objects, IEnumerable).Cast(Of inventory).Single(Function(i) i.ProductItem.chargename = "A4 PAPER " & t)
            ' 6 is 36 / 6, and the expected 36 equals that average times the six months.
            Assert.Equal({6D, 36D}, {line.AvgMthlyIssue, line.MaxStockQty})
        End Using
    End Sub

    ' Rule: a line whose date needed by was never picked keeps the screen's placeholder (01-01-2001).
    <Fact>
    Public Sub UIEnterPurchaseOrder_ALineWithoutADateNeededByKeepsThePlaceholderDate()
        TestDatabase.Use()
        Dim t As String = Unique()
        TestData.Insert("INSERT INTO productitems (chargename, CostPrice) VALUES (@p0, 12.5)", "STAPLES " & t)
        TestData.Insert("INSERT INTO suppliers (Suppliername) VALUES (@p0)", "OFFICE MART " & t)
        Dim number As String
        Using f As New FreightUI.UIEnterPurchaseOrder
            Assert.Empty(Answering(Sub() f.Show()))
            ' btnAdd starts a new order; the number then shown in txtInvoiceNumber is kept to find
            ' the order in the database afterwards.
            Click(f, "btnAdd")
            number = Ctl(Of Control)(f, "txtInvoiceNumber").Text
            Dim supplier As ComboBox = Ctl(Of ComboBox)(f, "cboSupplier")
            supplier.SelectedIndex = supplier.FindString("OFFICE MART " & t)
            Dim grid As DataGridView = Ctl(Of DataGridView)(f, "dgvOrderDetails")
            Dim row As Integer = grid.NewRowIndex
            ' Each cell is entered, put into edit mode and set: a drop-down by selecting the
            ' exactly matching item, any other editor by its text. No cell for the date needed by
            ' is touched.
            For Each cell In {("cboDescription", "STAPLES " & t), ("txtQty", "3"), ("txtCostPrice", "12.5")}
                grid.CurrentCell = grid(cell.Item1, row)
                grid.BeginEdit(True)
                Dim cbo As ComboBox = TryCast(grid.EditingControl, ComboBox)
                If cbo Is Nothing Then grid.EditingControl.Text = cell.Item2 Else cbo.SelectedIndex = cbo.FindStringExact(cell.Item2)
                grid.EndEdit()
            Next
            ' Moving to the new row's first column leaves the typed row, which commits it before
            ' the order is saved.
            grid.CurrentCell = grid(0, grid.NewRowIndex)
            Application.DoEvents()
            Assert.Empty(Answering(Sub() Click(f, "btnFinalOK")))
        End Using
        Using c As New MySql.Data.MySqlClient.MySqlConnection("Server=127.0.0.1;Port=3306;Database=" & TestDatabase.Name & ";User Id=freight;Password=freight")
            c.Open()
            ' The stored date is read from the tables, joined on the order id and found by the
            ' invoice number noted above.
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand("SELECT d.NeededByDate FROM purchaseorderdetails d JOIN purchaseorders o ON o.Orderid = d.Orderid WHERE o.Orderinvoicenumber = @n", c)
            cmd.Parameters.AddWithValue("@n", number)
            ' #1/1/2001# is a VB date literal in month/day/year order, that is 1 January 2001.
            Assert.Equal(#1/1/2001#, CDate(cmd.ExecuteScalar()))
        End Using
    End Sub

    ''' <summary>
    ''' Rule: a staff member committed from the all-employees list joins the job's team once, even
    ''' when the pick is committed twice.
    ''' </summary>
    <Fact>
    Public Sub UIProjectTask_AStaffMemberPickedFromAllEmployeesJoinsTheJobsTeam()
        TestDatabase.Use()
        Dim t As String = Unique()
        Dim house As Integer = TestData.Insert("INSERT INTO norrarix (HouseBillOfLading, JobDescription) VALUES (@p0, 'MALT')", "HBL" & t)
        TestData.Insert("INSERT INTO employees (employeename, employeelastname) VALUES (@p0, 'BOATENG')", "AMA" & t)
        ' UserGroup is set before the form is built, and the next assertion checks that the
        ' all-employees checkbox is shown for this group. Dispose restores the old value.
        GetType(FreightUI.UIMemos).Assembly.GetType("FreightUI.ModMain").GetField("UserGroup").SetValue(Nothing, "Admin")
        Using f As New FreightUI.UIProjectTask(house, "HBL" & t)
            Assert.Empty(Answering(Sub() f.Show()))
            Assert.True(Ctl(Of CheckBox)(f, "chkbxAllEmployees").Visible)
            Ctl(Of CheckBox)(f, "chkbxAllEmployees").Checked = True
            Dim c As ComboBox = Ctl(Of ComboBox)(f, "cboTeammemberPnl")
            ' FindIndex gives -1 when no item's display text contains the name. The next assertion
            ' then fails and lists every offered text.
            c.SelectedIndex = c.Items.Cast(Of Object).ToList().FindIndex(Function(o) c.GetItemText(o).Contains("AMA" & t))
            Assert.True(c.SelectedIndex >= 0, String.Join(" | ", c.Items.Cast(Of Object).Select(Function(o) c.GetItemText(o))))
            ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, so it is
            ' raised by hand. It is committed twice while the last assertion expects the name only
            ' once, so a repeated commit must not add a second team entry.
            Assert.Empty(Answering(Sub() Raise(c, "OnSelectionChangeCommitted", EventArgs.Empty)))
            Assert.Empty(Answering(Sub() Raise(c, "OnSelectionChangeCommitted", EventArgs.Empty)))
        End Using
        ' The job's team is read back through the employee class after the form has closed.
        Assert.Equal({"AMA" & t}, New employee().selectNorrarixemployees(house).Cast(Of employee).Select(Function(e) e.Name))
    End Sub

    ' Rule: an event of a master BL becomes its status; a discharged BL stays on the expected list,
    ' a transferred one leaves it.
    <Fact>
    Public Sub StartPage_DischargesThenTransfersAnExpectedBL()
        TestDatabase.Use()
        Dim bl As String = "SPBL" & Unique()
        ' A master BL due yesterday with status Expected; the start page's list is then searched
        ' for its number.
        TestData.Insert("INSERT INTO oceanmasters (BillOfLading, ETA, Status) VALUES (@p0, CURDATE() - INTERVAL 1 DAY, 'Expected')", bl)
        Dim main As FreightUI.MainForm1 = Nothing
        Try
            Using login As New FreightUI.LoginForm
                login.Show()
                Ctl(Of TextBox)(login, "txtUsername").Text = "admin"
                Ctl(Of TextBox)(login, "txtPassword").Text = "admin"
                Answering(Sub() Click(login, "btnLogin"))
                ' The visible MainForm1 is taken as the one this login opened; Single fails if
                ' there is none or there are several.
                main = Application.OpenForms.OfType(Of FreightUI.MainForm1)().Single(Function(m) m.Visible)
                Settling()
            End Using
            ' The start page is found among the main form's MDI children.
            Dim f As Form = main.MdiChildren.OfType(Of FreightUI.StartPage)().First()
            Dim list As ListView = Ctl(Of ListView)(f, "lvConsolidations")
            ' Re-evaluated after each step because the list is reloaded; it gives Nothing once the
            ' BL is no longer listed.
            Dim row As Func(Of ListViewItem) = Function() list.Items.Cast(Of ListViewItem).FirstOrDefault(Function(i) i.Text = bl)
            ' Each pair is a button and the status text expected after it. For Transferred, row()
            ' is Nothing, so ?. yields Nothing and the assertion passes only if the BL has left
            ' the list.
            For Each st In {("btnDischarge", "DISCHARGED / LOADED"), ("btnTransferred", Nothing)}
                ' Selecting an item does not raise Click, so OnClick is raised to let the page
                ' take the selected BL before the button is pressed.
                row().Selected = True
                Raise(list, "OnClick", EventArgs.Empty)
                Assert.Empty(Answering(Sub() Click(f, st.Item1)))
                Settling()
                ' SubItems(6) is the status column.
                Assert.Equal(st.Item2, row()?.SubItems(6).Text)
            Next
        Finally
            Answering(Sub()
                          ' ToList copies OpenForms first, since disposing a form removes it from
                          ' that collection while the loop runs. Doing this in Finally leaves no
                          ' main form open after a failing step.
                          For Each m As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) TypeOf x Is FreightUI.MainForm1).ToList()
                              m.Dispose()
                          Next
                      End Sub)
            Settling()
        End Try
    End Sub
End Class
