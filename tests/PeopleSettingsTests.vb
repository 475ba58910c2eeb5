' These tests drive HR, payroll and settings forms as a user would: each one opens a form, fills
' controls found by name, clicks its buttons, and then checks the screen, the form's dataset or
' the database. Small helpers seed the data the forms need, such as a currency with a liability,
' an expense and a cash account, or an employee on a 2000 basic salary. They also read single
' values over a direct MySQL connection. Modal message boxes are handled by Confirming, which
' presses OK, and by Answering, whose result the tests compare as the list of messages shown. Each
' test first calls TestDatabase.Use and tags its names with a time-based suffix so its rows can be
' told apart.
Imports System.Reflection
' HR, payroll and settings screens: departments, banks, contribution types and tiers, loans with
' repayments, salary advances, a payroll report, and the database and company details.
Public Class PeopleSettingsTests

    ''' <summary>
    ''' Ticks count 100 ns units, so \ 10000 gives milliseconds and Mod 10000000 keeps their last
    ''' seven digits, unpadded. A millisecond count of 63850000001234 with prefix "OPS" gives
    ''' "OPS1234".
    ''' </summary>
    Private Shared Function Tag(prefix As String) As String
        Return prefix & (DateTime.Now.Ticks \ 10000) Mod 10000000
    End Function

    ''' <summary>
    ''' FindString does a case-insensitive prefix match and returns -1 when nothing matches. Setting
    ''' -1 only clears the selection, so the assertion is what reports a missing item, naming both
    ''' the text and the combo.
    ''' </summary>
    Private Shared Sub Pick(f As Form, combo As String, text As String)
        Dim c As ComboBox = Ctl(Of ComboBox)(f, combo)
        c.SelectedIndex = c.FindString(text)
        Assert.True(c.SelectedIndex >= 0, text & " is not offered in " & combo)
    End Sub

    Private Shared Function Rows(f As Form, list As String) As String()
        ' Each row is flattened to its subitem texts joined by "|", with the item text first, e.g.
        ' "OPS1234|...". Tests then match rows with StartsWith, Contains or whole-array equality.
        Return Ctl(Of ListView)(f, list).Items.Cast(Of ListViewItem).Select(Function(i) String.Join("|", i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))).ToArray()
    End Function

    ' The default currency as the Currency screen sets it, with a liability, an expense and the
    ' current assets (cash) accounts of the chart in it.
    Private Shared Sub Books()
        ' The id from TestData.Currency is reused for the row written after the DELETE, so the
        ' currency table holds only this one GHS row when the screens load.
        Dim cur As Integer = TestData.Currency("GHS")
        TestData.Insert("DELETE FROM currency; INSERT INTO currency (currencyid, currencyname) VALUES (@p0, 'GHS')", cur)
        ' Each pair is an account type and an account name. The item is named "Cash" for Current
        ' Assets and after the account otherwise. This yields the combo texts picked later, such
        ' as "Liabilities : SSF PAYABLE : SSF PAYABLE" and "Current Assets : Current Assets :
        ' Cash".
        For Each a As String() In {({"Liabilities", "SSF PAYABLE"}), ({"Expenses", "STAFF COSTS"}), ({"Current Assets", "Current Assets"})}
            Dim acc As Integer = TestData.Insert("INSERT INTO accounts (accountType, accountName, CurrencyID) VALUES (@p0, @p1, @p2)", a(0), a(1), cur)
            TestData.Insert("INSERT INTO accountitems (accountid, accountItemName, accountItemType) VALUES (@p0, @p1, @p2)", acc, If(a(0) = "Current Assets", "Cash", a(1)), a(0))
        Next
    End Sub

    Private Shared Function Employee(name As String) As Integer
        ' Every employee gets the last name OWUSU. Some combos list it as "OWUSU, name" and others
        ' as "name OWUSU", which is why the tests pick it both ways.
        Dim emp As Integer = TestData.Insert("INSERT INTO employees (employeename, employeelastname) VALUES (@p0, 'OWUSU')", name)
        ' A basic salary of 2000 with zero income tax makes the net pay in the salary tests depend
        ' only on the deductions each test adds.
        TestData.Insert("INSERT INTO payrollbasicsalary (employeeid, basicsalary, incometax) VALUES (@p0, 2000, 0)", emp)
        Return emp
    End Function

    Private Shared Function Scalar(sql As String) As Object
        ' Each call opens its own connection and returns the first column of the first row, as
        ' ExecuteScalar does.
        Using c As New MySql.Data.MySqlClient.MySqlConnection("Server=127.0.0.1;Port=3306;Database=" & TestDatabase.Name & ";User Id=freight;Password=freight")
            c.Open()
            Return New MySql.Data.MySqlClient.MySqlCommand(sql, c).ExecuteScalar()
        End Using
    End Function

    ' Runs a step, pressing OK on the confirmation box it shows.
    Friend Shared Sub Confirming(action As Action)
        ' This is the Windows Forms timer, so it ticks on the UI thread only while messages are
        ' pumped, for example inside the modal loop of the confirmation box that action opens.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' Every 100 ms it finds open message box windows by their type name
                               ' and presses each button whose text, with its mnemonic "&"
                               ' removed, is "OK". ToList snapshots the buttons before clicks
                               ' close the windows.
                               For Each b As Button In Application.OpenForms.Cast(Of Form).Where(Function(w) w.GetType().Name = "MessageBoxForm").SelectMany(Function(w) w.Controls.OfType(Of Button)).Where(Function(x) x.Text.Replace("&", "") = "OK").ToList()
                                   b.PerformClick()
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            ' Disposing in Finally stops the timer even when action throws, so it cannot press OK
            ' on boxes raised by later steps or tests.
            t.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub UIProcessSalary_ProcessesTheCheckedEmployeeWithItsLoanDeductionAndAdvance()
        TestDatabase.Use()
        Dim name As String = Tag("EFUA")
        Dim emp As Integer = Employee(name)
        TestData.Insert("INSERT INTO payroll_loans (employeeid, loanamount, loandate) VALUES (@p0, 1200, CURDATE())", emp)
        TestData.Insert("INSERT INTO payroll_loanmonthlydeductions (employeeid, MonthlyDeduct) VALUES (@p0, 200)", emp)
        ' A salary advance of 400 is also taken from this month's pay, on top of the 200 loan
        ' deduction.
        TestData.Insert("INSERT INTO payroll_salaryadvances (employeeid, SalaryAdvanceamount, SalaryAdvancedate) VALUES (@p0, 400, CURDATE())", emp)
        Using f As New FreightUI.UIProcessSalary
            f.Show()
            ' The year 2034 keeps this month apart from those of the other salary tests; day 28 is
            ' valid in every month.
            Ctl(Of DateTimePicker)(f, "dtpSalaryDate").Value = New Date(2034, 1 + CInt(DateTime.Now.Ticks Mod 12), 28)
            Click(f, "btnEmployees")
            ' The employee is found by its tagged name in the item text. Single fails if the list
            ' shows it twice.
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvEmpToProcess").Items.Cast(Of ListViewItem).Single(Function(i) i.Text.Contains(name))
            ' Column 3 reads "0" for this employee before processing, which the expected net pay
            ' relies on.
            Assert.Equal("0", row.SubItems(3).Text)
            row.Checked = True
            Confirming(Sub() Click(f, "btnProcess"))
            Settling()
        End Using
        ' 2000 less the month's loan deduction (200) and the advance (400); nobody absent.
        Assert.Equal(1400D, CDec(Scalar("SELECT netpay FROM payrollpayments WHERE employeeid = " & emp)))
    End Sub

    <Fact>
    Public Sub UIDept_SavesDepartmentsAndListsThem()
        TestDatabase.Use()
        Using f As New FreightUI.UIDept
            f.Show()
            ' The same button both starts a new entry and saves it. The first click clears the
            ' form and the second, after the name is typed, saves it. This runs once for each of
            ' two departments.
            For Each name As String In {Tag("OPS"), Tag("ACC")}
                Click(f, "btnAdd")
                Ctl(Of Control)(f, "txtDept").Text = name
                Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
                Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
                ' The list shows the department name upper-cased.
                Assert.Contains(Rows(f, "lvResults"), Function(r) r.StartsWith(name.ToUpper & "|"))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub UIEmpBank_SavesABankWithItsCodeAndListsIt()
        TestDatabase.Use()
        Dim name As String = Tag("STANBIC")
        Using f As New FreightUI.UIEmpBank
            f.Show()
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtEmpBank").Text = name
            Ctl(Of Control)(f, "txtBankCode").Text = "190"
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' Only the first two columns, name and code, are compared, so any further columns the
            ' list shows are ignored.
            Assert.Contains(name & "|190", Rows(f, "lvResults").Select(Function(r) String.Join("|", r.Split("|"c).Take(2))))
        End Using
    End Sub

    <Fact>
    Public Sub AddContributions_OffersTheAccountsOfTheCurrencyAndSavesAType()
        TestDatabase.Use()
        ' The account combos are filled from the accounts of the currency, so Books must run
        ' before the form opens.
        Books()
        Dim name As String = Tag("PF")
        Using f As New FreightUI.AddContributions
            f.Show()
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtContribution_type").Text = name
            Pick(f, "cboAccount", "Liabilities : SSF PAYABLE : SSF PAYABLE")
            Pick(f, "cboDrAccount", "Expenses : STAFF COSTS : STAFF COSTS")
            Ctl(Of Control)(f, "txtEmployeeAmt").Text = "5"
            Ctl(Of Control)(f, "txtEmployerAmt").Text = "10"
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' The saved row reads name, False, an empty column, PERCENTAGE, then the employee and
            ' employer amounts formatted with two decimals.
            Assert.Contains(Rows(f, "lvResults"), Function(r) r.StartsWith(name & "|False||PERCENTAGE|5.00|10.00|"))
        End Using
    End Sub

    <Fact>
    Public Sub UIPayrollSocialSecurityTiers_SavesATierOfTheContribution()
        TestDatabase.Use()
        Books()
        Dim ssf As Integer = TestData.Insert("INSERT INTO pay_contribution_type (Contribution_Type_Name, SSF) VALUES (@p0, 1)", Tag("SSF"))
        ' The form is built for the contribution type's id, so the tier it saves belongs to that
        ' type.
        Using f As New FreightUI.UIPayrollSocialSecurityTiers(ssf)
            f.Show()
            Ctl(Of Control)(f, "txtTierName").Text = "FIRST TIER"
            Ctl(Of Control)(f, "txtTier").Text = "1"
            Ctl(Of Control)(f, "txtPercent").Text = "13.5"
            Pick(f, "cboAccount", "Liabilities : SSF PAYABLE : SSF PAYABLE")
            Assert.Empty(Answering(Sub() Click(f, "btnSave")))
            ' Comparing with a one-element array also checks that the list holds only this tier;
            ' the percent comes back with four decimals.
            Assert.Equal({"FIRST TIER|1|13.5000|SSF PAYABLE"}, Rows(f, "lvResults"))
        End Using
    End Sub

    <Fact>
    Public Sub UIAddEmployeeLoan_LoanPaidFromCashThenRepaidLeavesItsBalance()
        TestDatabase.Use()
        Books()
        Dim name As String = Tag("YAW")
        Dim emp As Integer = Employee(name)
        Using f As New FreightUI.UIAddEmployeeLoan
            f.Show()
            Click(f, "btnAdd")
            ' The loan form lists employees as "OWUSU, name"; the payment form lists them as "name
            ' OWUSU".
            Pick(f, "cboEmployee", "OWUSU, " & name)
            Pick(f, "cboCashTransfer", "Current Assets : Current Assets : Cash")
            Ctl(Of Control)(f, "txtAmount").Text = "1200"
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
        End Using
        Using f As New FreightUI.UILoanPayment
            f.Show()
            Pick(f, "cboMyemployee", name & " OWUSU")
            ' Picking the employee fills the amount paid with the outstanding loan, 1200.00,
            ' before it is overwritten with a part payment of 300.
            Assert.Equal("1200.00", Ctl(Of Control)(f, "txtAmountPaid").Text)
            Pick(f, "cboCashTransfer", "Current Assets : Current Assets : Cash")
            Ctl(Of Control)(f, "txtAmountPaid").Text = "300"
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
            ' Loan amount, paid and balance of the employee's loan in the list of all loans.
            Assert.Contains(Rows(f, "lvResults"), Function(r) r.Contains("|1200.00|300.00|900.00|") AndAlso r.Contains("|" & emp & "|"))
        End Using
        ' The books: 1200 paid out of cash and 300 received back.
        Assert.Equal(-900D, CDec(Scalar("SELECT ai.accountItemBalance FROM accountitems ai JOIN accounts a ON a.accountid = ai.accountid JOIN currency c ON c.currencyid = a.CurrencyID WHERE ai.accountItemName = 'Cash'")))
        ' Another employee with two loans given by cheque, picked after the first: saved with no row clicked, the
        ' first employee's loan is not paid; the row then clicked is paid in the cash picked.
        Dim other As String = Tag("AMA")
        Dim otherEmp As Integer = Employee(other)
        ' A single multi-row insert adds two cheque loans of 500 and 700, both bound to @p0.
        TestData.Insert("INSERT INTO payroll_loans (employeeid, loanamount, loandate, paymode) VALUES (@p0, 500, CURDATE(), 'Checking Account'), (@p0, 700, CURDATE(), 'Checking Account')", otherEmp)
        Using f As New FreightUI.UILoanPayment
            f.Show()
            Pick(f, "cboMyemployee", name & " OWUSU")
            ' The first employee is picked, then the other, so the form's loan and amount have to
            ' follow the second pick.
            Pick(f, "cboMyemployee", other & " OWUSU")
            Pick(f, "cboCashTransfer", "Current Assets : Current Assets : Cash")
            Ctl(Of Control)(f, "txtAmountPaid").Text = "100"
            Answering(Sub() Click(f, "btnAdd"))
            ' Saving with no row clicked leaves the first employee's total paid at the earlier
            ' 300.
            Assert.Equal(300D, CDec(Scalar("SELECT SUM(p.amountpaid) FROM payroll_loanpayments p JOIN payroll_loans l ON l.loanid = p.LoanID WHERE l.employeeid = " & emp)))
            Dim loans As ListView = Ctl(Of ListView)(f, "lvResults")
            loans.Items(0).Selected = True
            ' Control.OnClick is protected, so it is invoked by reflection to raise the list's
            ' Click as a mouse click would, after the first row is selected.
            GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(loans, {EventArgs.Empty})
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
        End Using
        ' GROUP_CONCAT gives NULL when there are no rows, and IFNULL turns that into "". A single
        ' "100.00 Cash" therefore means exactly one payment of 100, made in cash.
        Assert.Equal("100.00 Cash", CStr(Scalar("SELECT IFNULL(GROUP_CONCAT(CONCAT(amountpaid, ' ', paymentmode)), '') FROM payroll_loanpayments WHERE employeeid = " & otherEmp)))
    End Sub

    <Fact>
    Public Sub UISalaryAdvance_SavesAnAdvancePaidInCashAndListsIt()
        TestDatabase.Use()
        Books()
        Dim name As String = Tag("ESI")
        Employee(name)
        Using f As New FreightUI.UISalaryAdvance
            f.Show()
            Click(f, "btnAdd")
            Pick(f, "cboEmployee", "OWUSU, " & name)
            Pick(f, "cboCashTransfer", "Current Assets : Current Assets : Cash")
            Ctl(Of Control)(f, "txtAmount").Text = "400"
            Assert.Empty(Answering(Sub() Click(f, "btnAdd")))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
        End Using
        ' A fresh form reloads its list from the database, so this shows the advance was saved and
        ' not only added to the first form's list.
        Using f As New FreightUI.UISalaryAdvance
            f.Show()
            Assert.Contains(Rows(f, "lvExaminationPending"), Function(r) r.StartsWith(name & " OWUSU|") AndAlso r.EndsWith("|400.00"))
        End Using
    End Sub

    <Fact>
    Public Sub UISSFSNIT_ShowsTheTierShareOfEachProcessedSalary()
        TestDatabase.Use()
        Books()
        Dim name As String = Tag("ABENA")
        Dim emp As Integer = Employee(name)
        Dim ssf As Integer = TestData.Insert("INSERT INTO pay_contribution_type (Contribution_Type_Name, SSF) VALUES (@p0, 1)", Tag("SSF"))
        TestData.Insert("INSERT INTO payrollsstierss (tierName, Tier, tierPercent, contributionID) VALUES (@p0, '1', 13.5, @p1)", name, ssf)
        TestData.Insert("INSERT INTO payrollemployeecontributions (employeeid, contributionid, EmployeeAmount, EmployerAmount, variation) VALUES (@p0, @p1, 5.5, 13, 'PERCENTAGE')", emp, ssf)
        ' The year 2032 keeps this month apart from the other salary tests' months.
        Dim month As New Date(2032, 1 + CInt(DateTime.Now.Ticks Mod 12), 28)
        Dim s As New payrollprocesssalary With {.salarydate = month, .auser = New User(1), .employee = New employee(emp)}
        Assert.True(s.AddEmplyeeSalary(s.ProcesNumber()).Result)
        Using f As New FreightUI.UISSFSNIT
            f.Show()
            Ctl(Of DateTimePicker)(f, "dtpSalaryDate").Value = month
            Pick(f, "CboTierAccount", name)
            ' dsPayRollStuff is a non-public property, read by reflection. The report's rows are
            ' checked in its dtSSF1 table.
            Dim rows As DataTable = CType(f.GetType().GetProperty("dsPayRollStuff", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), DataSet).Tables("dtSSF1")
            ' The filter compares employeeid as a quoted string. Single fails if the month lists
            ' the employee more or less than once.
            Dim row As DataRow = rows.Select("employeeid = '" & emp & "'").Single()
            ' 5.5% and 13% of the basic 2000; the tier's share is 13.5% of it.
            Assert.Equal({110D, 260D, 270D}, {CDec(row("employeessf")), CDec(row("employerssf")), CDec(row("ssfTier"))})
        End Using
    End Sub

    <Fact>
    Public Sub UIDataConnection_ShowsTheSettingsInUse()
        TestDatabase.Use()
        ' ModMain.AppDir is a public shared field, reached by reflection through the main form's
        ' assembly. Its current value is kept so it can be put back.
        Dim appDir As FieldInfo = GetType(FreightUI.MainForm1).Assembly.GetType("FreightUI.ModMain").GetField("AppDir")
        Dim before As Object = appDir.GetValue(Nothing)
        ' While the form is open, AppDir holds MainModule.AppDir; the Finally restores the earlier
        ' value so later tests see it unchanged.
        appDir.SetValue(Nothing, MainModule.AppDir)
        Try
            Using f As New FreightUI.UIDataConnection
                f.Show()
                ' The text boxes must show the host, the test database's name, port 3306, and the
                ' freight user and password.
                Assert.Equal({"localhost", TestDatabase.Name, "3306", "freight", "freight"},
                             {"txtAddress", "txtDatabase", "txtPort", "txtUsername", "txtPassword"}.Select(Function(n) Ctl(Of Control)(f, n).Text).ToArray())
            End Using
        Finally
            appDir.SetValue(Nothing, before)
        End Try
    End Sub

    <Fact>
    Public Sub UICompany_SavesTheDetailsAndShowsThemAgain()
        TestDatabase.Use()
        ' The prefix ends in a space, so the name is the words plus the digits of the tag.
        Dim name As String = Tag("OBBEVEL LOGISTICS ")
        Using f As New FreightUI.UICompany
            f.Show()
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtname").Text = ""
            ' With the name left blank, saving only shows the message "Please enter company
            ' detail", captioned FreightUI.
            Assert.Equal({"FreightUI: Please enter company detail"}, Answering(Sub() Click(f, "btnAdd")))
            Ctl(Of Control)(f, "txtname").Text = name
            Ctl(Of Control)(f, "txtAddress").Text = "P.O. Box 12"
            Ctl(Of Control)(f, "txtCity").Text = "Tema"
            Ctl(Of Control)(f, "txtPhone").Text = "0303200000"
            Answering(Sub() Click(f, "btnAdd"))
        End Using
        Using f As New FreightUI.UICompany
            f.Show()
            ' Reopened, the form shows the address and city upper-cased, while the name and phone
            ' come back as typed.
            Assert.Equal({name, "P.O. BOX 12", "TEMA", "0303200000"}, {"txtname", "txtAddress", "txtCity", "txtPhone"}.Select(Function(n) Ctl(Of Control)(f, n).Text).ToArray())
        End Using
    End Sub

End Class
