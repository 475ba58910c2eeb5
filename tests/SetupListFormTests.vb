' More setup list screens (the rest of SetupFormTests): on each, a new row is entered, saved, and then listed.
Partial Public Class SetupFormTests

    ' Waits for what a screen loads in the background (Async handlers) to arrive.
    Private Shared Sub Until(condition As Func(Of Boolean))
        ' Polls for at most ten seconds from the start. On time-out it returns without failing, so
        ' the caller's own assertion afterwards reports the miss.
        Dim ends As DateTime = DateTime.Now.AddSeconds(10)
        While Not condition() AndAlso DateTime.Now < ends
            ' Pumping the message queue lets handlers that were posted back to the UI thread run
            ' on this test thread. The 20 ms sleep keeps the loop from spinning, which allows
            ' roughly 500 checks at most.
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    <Fact>
    Public Sub AddClients_SavesAClientWithAValidTINAndListsIt()
        TestDatabase.Use()
        Dim name As String = Unique("KOFI TRADING ")
        ' Builds an 11-character TIN: "C00", then exactly eight characters of the unique text,
        ' upper-cased. Shorter text is left-padded with zeros and longer text is cut to its first
        ' eight characters. For instance, "T1234" becomes "C00000T1234".
        Dim tin As String = "C00" & Unique("T").PadLeft(8, "0"c).Substring(0, 8).ToUpper
        Using f As New FreightUI.AddClients
            Quietly(Sub() f.Show())
            ' btnAdd is clicked once before the fields are filled and once after. The second click
            ' is the one whose result the label reports, and the same order recurs in the tests
            ' below.
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtname").Text = name
            Ctl(Of Control)(f, "txtAddress").Text = "P.O. Box 12"
            Ctl(Of Control)(f, "txtCity").Text = "Tema"
            Ctl(Of Control)(f, "txtPhone").Text = "0302123456"
            Ctl(Of Control)(f, "cboCountry").Text = "GHANA"
            Ctl(Of Control)(f, "txtTIN").Text = tin
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' Held as Object so its Objects property is read late-bound, then cast to the
            ' library's client type.
            Dim list As Object = Ctl(Of Control)(f, "lvClientList")
            ' Assert.Single fails unless the list holds exactly one client after the save, and it
            ' returns that client for the field checks.
            Dim saved As LansaVex.client = Assert.Single(CType(list.Objects, IEnumerable).Cast(Of LansaVex.client)())
            ' The name is compared upper-cased on both sides, so a screen that stores it in
            ' another case still passes. The TIN must match exactly.
            Assert.Equal({name.ToUpper, tin}, {saved.name.ToUpper, saved.TIN})
        End Using
    End Sub

    <Fact>
    Public Sub AddSuppliers_SavesASupplierAndListsIt()
        TestDatabase.Use()
        Dim name As String = Unique("OFFICE MART ")
        Using f As New FreightUI.AddSuppliers
            Quietly(Sub() f.Show())
            Ctl(Of Control)(f, "txtname").Text = name
            Ctl(Of Control)(f, "txtAddress").Text = "Ring Road"
            Ctl(Of Control)(f, "txtCity").Text = "Accra"
            Ctl(Of Control)(f, "txtPhone").Text = "0302999999"
            Ctl(Of Control)(f, "cboCountry").Text = "Ghana"
            ' Captured before the save so the polling lambda below reads the same control on each
            ' check.
            Dim list As Object = Ctl(Of Control)(f, "lvResults")
            ' Here the click, the label check and the wait for the list all run within one Quietly
            ' call, so the background work that Until lets run happens under it as well.
            Quietly(Sub()
                        Click(f, "btnAdd")
                        Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
                        ' Waits until the supplier list, filled in the background, contains the
                        ' new name. If it never does, the Contains check after the block fails.
                        Until(Function() CType(list.Objects, IEnumerable).Cast(Of LansaVex.supplier)().Any(Function(s) s.name = name))
                    End Sub)
            Assert.Contains(name, CType(list.Objects, IEnumerable).Cast(Of LansaVex.supplier)().Select(Function(s) s.name))
        End Using
    End Sub

    <Fact>
    Public Sub AddContainertype_SavesATypeAndListsIt()
        TestDatabase.Use()
        Dim name As String = Unique("40FT HIGH CUBE ")
        Using f As New FreightUI.AddContainertype
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            ' The container name is typed into the combo's text rather than picked, so a name not
            ' yet offered can be entered.
            Ctl(Of Control)(f, "cboContainer").Text = name
            Ctl(Of Control)(f, "cboContainerType").Text = "Dry"
            Ctl(Of Control)(f, "txtTypeCode").Text = "45G1"
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' Single fails on no row or on more than one row with this exact text, so the name
            ' must be listed exactly once.
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = name)
            ' The type is compared upper-cased because "Dry" was entered. The type code must come
            ' back exactly as typed.
            Assert.Equal({"DRY", "45G1"}, {row.SubItems(1).Text.ToUpper, row.SubItems(2).Text})
        End Using
    End Sub

    <Fact>
    Public Sub AddYard_SavesAYardOfAnAgentAndFindsIt()
        TestDatabase.Use()
        Dim agent As String = Unique("GLOBAL AGENCY ")
        Dim name As String = Unique("TEMA YARD ")
        ' The agent is seeded straight into the database so the shipping-agent combo has it to
        ' offer.
        TestData.Insert("INSERT INTO shippingagents (shippingagentname) VALUES (@p0)", agent)
        Using f As New FreightUI.AddYard
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtname").Text = name
            Ctl(Of Control)(f, "txtCode").Text = "TY1"
            PickItem(f, "cboShippingAgent", agent)
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' Filtering by the new yard's name before loading all narrows the list to exactly one
            ' row. That row holds the yard in the first column and its agent's name in the second.
            Ctl(Of TextBox)(f, "txtSearcher").Text = name
            Quietly(Sub() Click(f, "btnLoadAll"))
            Dim row As ListViewItem = Assert.Single(Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)())
            Assert.Equal({name, agent}, {row.Text, row.SubItems(1).Text})
        End Using
    End Sub

    <Fact>
    Public Sub AddItemCategory_SavesACategoryAndListsIt()
        TestDatabase.Use()
        Dim name As String = Unique("Stationery ")
        Using f As New FreightUI.AddItemCategory
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtItemCategory").Text = name
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' Both sides are upper-cased, so the check holds whatever case the list shows.
            Assert.Contains(name.ToUpper, Listed(f).Select(Function(x) x.ToUpper))
        End Using
    End Sub

    <Fact>
    Public Sub AddPackageCategory_SavesACategoryAndListsIt()
        TestDatabase.Use()
        Dim name As String = Unique("FRAGILE")
        Using f As New FreightUI.AddPackageCategory
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtpackageCategory").Text = name
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            ' Unlike the item category check, this one is case-sensitive: the listed text must
            ' equal the name as typed.
            Assert.Contains(name, Listed(f))
        End Using
    End Sub

    <Fact>
    Public Sub AddOrderType_SavesATypeAndListsIt()
        TestDatabase.Use()
        Dim name As String = Unique("EXPRESS")
        Using f As New FreightUI.AddOrderType
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtorderType").Text = name
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Assert.Contains(name, Listed(f))
        End Using
    End Sub

    <Fact>
    Public Sub AddExpensesDescription_SavesATransportExpenseAndListsIt()
        TestDatabase.Use()
        Dim name As String = Unique("Tyre repair ")
        Using f As New FreightUI.AddExpensesDescription
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtExpensesDescription").Text = name
            ' The transport choice is what the row's third column (SubItems(2)) is later expected
            ' to show as "t".
            Ctl(Of RadioButton)(f, "rbTransport").Checked = True
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().Single(Function(i) i.Text.ToUpper = name.ToUpper)
            Assert.Equal("t", row.SubItems(2).Text)
        End Using
    End Sub

    <Fact>
    Public Sub AddHouseDocumentType_SavesATypeAndListsIt()
        TestDatabase.Use()
        Dim name As String = Unique("Packing List ")
        Using f As New FreightUI.AddHouseDocumentType
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtHouseDocumentType").Text = name
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Assert.Contains(name.ToUpper, Listed(f).Select(Function(x) x.ToUpper))
        End Using
    End Sub

    <Fact>
    Public Sub AddPayGrade_SavesAGradeWithItsSalaryAndListsIt()
        TestDatabase.Use()
        Dim name As String = Unique("GRADE ")
        Using f As New FreightUI.AddPayGrade
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtpaygrade").Text = name
            Ctl(Of Control)(f, "txtSalary").Text = "4200"
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = name)
            ' The salary cell is parsed with CDec, so a display such as "4200.00" still equals
            ' 4200.
            Assert.Equal(4200D, CDec(row.SubItems(1).Text))
        End Using
    End Sub

    <Fact>
    Public Sub AddPositionClassification_SavesAPositionAndListsIt()
        TestDatabase.Use()
        Dim name As String = Unique("SUPERVISOR")
        Using f As New FreightUI.AddPositionClassification
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtpositionclassification").Text = name
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Assert.Contains(name, Listed(f))
        End Using
    End Sub

    <Fact>
    Public Sub AddTerminationReason_SavesAReasonAndListsIt()
        TestDatabase.Use()
        Dim name As String = Unique("RESIGNED")
        Using f As New FreightUI.AddTerminationReason
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtTerminationReason").Text = name
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Assert.Contains(name, Listed(f))
        End Using
    End Sub

    <Fact>
    Public Sub AddTrackEvent_SavesAnEventAndListsIt()
        TestDatabase.Use()
        Dim name As String = Unique("Vessel berthed ")
        Using f As New FreightUI.AddTrackEvent
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtTrackEvent").Text = name
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Assert.Contains(name.ToUpper, Listed(f).Select(Function(x) x.ToUpper))
        End Using
    End Sub

    <Fact>
    Public Sub AddVehicleMake_SavesAMakeAndListsIt()
        TestDatabase.Use()
        Dim name As String = Unique("Nissan ")
        Using f As New FreightUI.AddVehicleMake
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtvehiclename").Text = name
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Assert.Contains(name.ToUpper, Listed(f).Select(Function(x) x.ToUpper))
        End Using
    End Sub

    <Fact>
    Public Sub AddVehicleModel_SavesAModelOfAMakeAndFindsIt()
        TestDatabase.Use()
        Dim make As String = Unique("Isuzu ")
        Dim name As String = Unique("D-Max ")
        ' The make is created through the library's vehiclename class, with id 0 passed, rather
        ' than by SQL. addvehiclename must return True for the test to go on.
        Quietly(Sub() Assert.True(New vehiclename(0, make).addvehiclename()))
        Using f As New FreightUI.AddVehicleModel
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            PickItem(f, "cboVehicleMake", make)
            Ctl(Of Control)(f, "txtVehiclemodel").Text = name
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblsaveresults").Text)
            ' Searching by the model's name must leave exactly one row, holding the model and, in
            ' the second column, its make. Both are compared upper-cased.
            Ctl(Of TextBox)(f, "txtsearch").Text = name
            Quietly(Sub() Click(f, "btnSearch"))
            Dim row As ListViewItem = Assert.Single(Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)())
            Assert.Equal({name.ToUpper, make.ToUpper}, {row.Text.ToUpper, row.SubItems(1).Text.ToUpper})
        End Using
    End Sub

    <Fact>
    Public Sub AddDeductions_SavesACumulativeDeductionAndListsIt()
        TestDatabase.Use()
        Dim name As String = Unique("LOAN ")
        Using f As New FreightUI.AddDeductions
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtDeduction").Text = name
            Ctl(Of CheckBox)(f, "chkboxCummulative").Checked = True
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = name)
            ' CBool accepts either "True" or a numeric text such as "1", so the check holds
            ' whichever way the flag is shown.
            Assert.True(CBool(row.SubItems(1).Text))
        End Using
    End Sub

    <Fact>
    Public Sub AddAllowances_SavesATaxedAllowanceAndListsItsPercent()
        TestDatabase.Use()
        Dim name As String = Unique("RENT ")
        Using f As New FreightUI.AddAllowances
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtAllowance").Text = name
            Ctl(Of CheckBox)(f, "chkbxTaxable").Checked = True
            Ctl(Of Control)(f, "txtTaxPercent").Text = "10"
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = name)
            ' Column 1 holds the taxable flag and column 3 the tax percent; column 2 is not
            ' checked. CDec makes "10" and "10.00" both equal 10.
            Assert.Equal({True, 10D}, {CBool(row.SubItems(1).Text), CDec(row.SubItems(3).Text)})
        End Using
    End Sub

    <Fact>
    Public Sub AddContributions_SavesAContributionOnItsAccountsAndListsIt()
        TestDatabase.Use()
        Dim name As String = Unique("PROVIDENT FUND ")
        ' A SQL fragment joined into the statements below rather than passed as a parameter. It
        ' yields the first currency id found, or 0 when the currency table is empty.
        Dim currency As String = "(SELECT IFNULL((SELECT currencyid FROM currency LIMIT 1), 0))"
        ' Each account insert returns the new account's id. That id is used both for the account's
        ' item and for the ids expected on the listed row.
        Dim liability As Integer = TestData.Insert("INSERT INTO accounts (accountType, accountName, CurrencyID) SELECT 'Liability', @p0, " & currency, name & "Payable")
        Dim expense As Integer = TestData.Insert("INSERT INTO accounts (accountType, accountName, CurrencyID) SELECT 'Expense', @p0, " & currency, name & "Expense")
        ' One item per account gives the combo entries picked below, written as type : account
        ' name : item.
        TestData.Insert("INSERT INTO accountitems (accountid, accountItemName) VALUES (@p0, 'Fund')", liability)
        TestData.Insert("INSERT INTO accountitems (accountid, accountItemName) VALUES (@p0, 'Staff')", expense)
        Using f As New FreightUI.AddContributions
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtContribution_type").Text = name
            Ctl(Of Control)(f, "txtEmployeeAmt").Text = "50"
            Ctl(Of Control)(f, "txtEmployerAmt").Text = "25"
            ' PickItem is given the whole combo text: the liability account goes to cboAccount and
            ' the expense account to cboDrAccount.
            PickItem(f, "cboAccount", "Liability : " & name & "Payable : Fund")
            PickItem(f, "cboDrAccount", "Expense : " & name & "Expense : Staff")
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Dim row As ListViewItem = Ctl(Of ListView)(f, "lvResults").Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = name)
            ' No type was chosen, yet the row is expected to show PERCENTAGE. Amounts are
            ' formatted without decimals, so 50.00 reads "50". The liability id is read from
            ' column 9 and the expense id from column 8.
            Assert.Equal({"PERCENTAGE", "50", "25", liability.ToString, expense.ToString},
                         {row.SubItems(3).Text, CDec(row.SubItems(4).Text).ToString("0"), CDec(row.SubItems(5).Text).ToString("0"), row.SubItems(9).Text, row.SubItems(8).Text})
        End Using
    End Sub

    <Fact>
    Public Sub Addchargeunitmeasure_SavesAUnitAndListsIt()
        TestDatabase.Use()
        Dim name As String = Unique("PER CBM")
        Using f As New FreightUI.Addchargeunitmeasure
            Quietly(Sub() f.Show())
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtchargeunitmeasure").Text = name
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Save Successful", Ctl(Of Label)(f, "lblSaveResults").Text)
            Assert.Contains(name, Listed(f))
        End Using
    End Sub

    <Fact>
    Public Sub AddChargeSubCategory_SearchListsOnlyTheMatchingSubCategories()
        TestDatabase.Use()
        Dim name As String = Unique("CUSTOMSENTRY")
        ' One statement seeds two sub-categories in category 1, the unique name and FUMIGATION, so
        ' the search has a row it must leave out.
        TestData.Insert("INSERT INTO payrollChargeSubCategory (ChargeSubCategoryname, ChargeCategoryid) VALUES (@p0, 1), ('FUMIGATION', 1)", name)
        Using f As New FreightUI.AddChargeSubCategory
            Quietly(Sub() f.Show())
            Ctl(Of TextBox)(f, "txtsearch").Text = name
            ' The designer hides the search box and button, so the button's handler is run directly.
            Quietly(Sub() f.GetType().GetMethod("btnSearch_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty}))
            ' Comparing with a one-element array requires the list to hold the searched name and
            ' nothing else.
            Assert.Equal({name}, Listed(f))
        End Using
    End Sub

    <Fact>
    Public Sub AddChargeSubCategory_EditKeepsTheRowsCategory()
        TestDatabase.Use()
        Dim name As String = Unique("OCEANFREIGHT")
        Dim id As Integer = TestData.Insert("INSERT INTO payrollChargeSubCategory (ChargeSubCategoryname, ChargeCategoryid) VALUES (@p0, 2)", name)
        Using f As New FreightUI.AddChargeSubCategory
            Quietly(Sub() f.Show())
            Ctl(Of TextBox)(f, "txtsearch").Text = name
            Quietly(Sub() f.GetType().GetMethod("btnSearch_Click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty}))
            ' The first found row is selected and the list's click handler is run through
            ' reflection. After that, the btnAdd clicks save a change to that row rather than a
            ' new one, as the Update Successful label confirms.
            Ctl(Of ListView)(f, "lvResults").Items(0).Selected = True
            Quietly(Sub() f.GetType().GetMethod("lvResults_click", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f, {f, EventArgs.Empty}))
            Click(f, "btnAdd")
            Ctl(Of Control)(f, "txtChargeSubCategory").Text = name & "X"
            Quietly(Sub() Click(f, "btnAdd"))
            Assert.Equal("Update Successful", Ctl(Of Label)(f, "lblsaveresults").Text)
        End Using
        ' After the form is disposed, the renamed row is read back through the library's search.
        ' Exactly one row must match, and its category id must still be the 2 it was seeded with.
        Assert.Equal(New Object() {name & "X", 2}, New LansaVex.ChargeSubCategory().searchChargeSubCategory(name & "X").Cast(Of LansaVex.ChargeSubCategory)().Select(Function(c) New Object() {c.name, c.ChargeCategory.ChargeCategoryid}).Single())
    End Sub

End Class
