' Fills Stimulsoft combo boxes with selectable records for this partial class: ledger accounts for
' various purposes, tax tables, locations, charges, asset types, vendors, agents, shipping lines,
' ports, vessels, banks, pay grades and termination reasons. Each loader creates a fresh data
' object and calls one of its select methods for an ArrayList. It then either binds that list
' through DataSource or adds its elements one by one to Items, and sets DisplayMember and
' ValueMember to property names of the element type. Most loaders wrap this in a Try whose Catch
' is empty, so a failing query or cast leaves the combo empty or partly filled with no error
' shown. The fixed-asset loaders share fillAccountItems, and the later loaders route through
' fillCombo, loadCurrentAssets or loadlocations.
Imports LansaVex
Partial Public Class loadsticombos
    ''' <summary>
    ''' Binds the container deposit accounts of currency curId through DataSource. The value a
    ''' caller reads back is the accountItemid property of the chosen accountItem, not accountid.
    ''' </summary>
    Public Sub loadContainerDepositAccount(cbo As Stimulsoft.Controls.StiComboBox, ByVal curId As Integer)
        Try
            Dim ac As New account()

            ' DataSource is set to Nothing before Items.Clear, so the combo is unbound from any
            ' earlier list before it is emptied and rebound.
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            Dim acc As ArrayList = ac.SelectContainerDepositAccount(curId)
            cbo.DataSource = acc
            ' DisplayMember and ValueMember are strings naming properties on the bound elements,
            ' so a misspelt name is not caught at compile time.
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountItemid"


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Adds each element to Items instead of binding. There is no currency argument, so the list
    ''' depends only on what SelectFreightTransferFromAccount returns.
    ''' </summary>
    Public Sub loadFreightTransferFromAccount(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim ac As New account()
            cbo.Items.Clear()
            Dim acc As ArrayList = ac.SelectFreightTransferFromAccount()
            ' Each element is cast to accountItem. An element of another type throws
            ' InvalidCastException, which the Catch swallows, leaving only the items added before
            ' it.
            For Each ai As accountItem In acc
                cbo.Items.Add(ai)
            Next
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountItemid"


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Uses the same Items pattern for the current asset and equity accounts of currency currId,
    ''' with accountItemid as the value.
    ''' </summary>
    Public Sub loadCurrentAssetsAndEquityAccount(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal currId As Integer)
        Try
            Dim ac As New account()
            cbo.Items.Clear()
            Dim acc As ArrayList = ac.CurrentAssetsAndEquityAccount(currId)
            For Each ai As accountItem In acc
                cbo.Items.Add(ai)
            Next
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountItemid"


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Binds the checking accounts of curId through DataSource with accountItemid as the value.
    ''' loadCheckingAccount runs the same query but adds items and uses accountid.
    ''' </summary>
    Public Sub SelectCheckingAccount(cbo As Stimulsoft.Controls.StiComboBox, ByVal curId As Integer)
        Try
            Dim ac As New account()

            cbo.DataSource = Nothing
            cbo.Items.Clear()
            Dim acc As ArrayList = ac.SelectCheckingAccount(curId)
            cbo.DataSource = acc
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountItemid"


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' This overload takes no currency and lists whatever SelectLiabilitiesTaxAccounts returns
    ''' without an argument; the overload below passes crId to the query.
    ''' </summary>
    Public Sub SelectLiabilitiesTaxAccounts(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim ac As New account()
            cbo.Items.Clear()
            Dim acc As ArrayList = ac.SelectLiabilitiesTaxAccounts()
            For Each ai As accountItem In acc
                cbo.Items.Add(ai)
            Next
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountItemid"
        Catch ex As Exception

        End Try
    End Sub
    Public Sub SelectLiabilitiesTaxAccounts(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal crId As Integer)
        Try
            Dim ac As New account()
            cbo.Items.Clear()
            Dim acc As ArrayList = ac.SelectLiabilitiesTaxAccounts(crId)
            For Each ai As accountItem In acc
                cbo.Items.Add(ai)
            Next
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountItemid"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Lists the current asset accounts of curId, valued by accountid. loadTransferFromAccount and
    ''' loadPayFromAccount both show this list.
    ''' </summary>
    Public Sub loadCurrentAssets(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal curId As Integer)
        Try
            Dim ac As New account()
            cbo.Items.Clear()
            Dim acc As ArrayList = ac.SelectCurrentAssetsAccount(curId)
            For Each ai As accountItem In acc
                cbo.Items.Add(ai)
            Next
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Savings accounts take no currency argument, so this list does not depend on any currency.
    ''' </summary>
    Public Sub loadSavingsAccount(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim ac As New account()
            cbo.Items.Clear()
            Dim acc As ArrayList = ac.SelectSavingsAccount()
            For Each ai As accountItem In acc
                cbo.Items.Add(ai)
            Next
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Adds the checking accounts of curId one by one, valued by accountid.
    ''' </summary>
    Public Sub loadCheckingAccount(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal curId As Integer)
        Try
            Dim ac As New account()
            cbo.Items.Clear()
            Dim acc As ArrayList = ac.SelectCheckingAccount(curId)
            For Each ai As accountItem In acc
                cbo.Items.Add(ai)
            Next
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The four freight asset loaders differ only in the select call. This one and
    ''' loadFreightAssetsLocal pass no argument, while loadFreightAssets(cbo, cur) and
    ''' loadFreightAssetsNoLocal pass the currency string cur; all use accountid as the value.
    ''' </summary>
    Public Sub loadFreightAssets(cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim ac As New account()
            cbo.Items.Clear()
            Dim acc As ArrayList = ac.SelectFreightAssetsAccount()
            For Each ai As accountItem In acc
                cbo.Items.Add(ai)
            Next
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"
        Catch ex As Exception

        End Try
    End Sub
    Public Sub loadFreightAssetsNoLocal(cbo As Stimulsoft.Controls.StiComboBox, ByVal cur As String)
        Try
            Dim ac As New account()
            cbo.Items.Clear()
            Dim acc As ArrayList = ac.SelectFreightAssetsAccountNoLocal(cur)
            For Each ai As accountItem In acc
                cbo.Items.Add(ai)
            Next
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"
        Catch ex As Exception

        End Try
    End Sub
    Public Sub loadFreightAssetsLocal(cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim ac As New account()
            cbo.Items.Clear()
            Dim acc As ArrayList = ac.SelectFreightAssetsAccountLocal()
            For Each ai As accountItem In acc
                cbo.Items.Add(ai)
            Next
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"
        Catch ex As Exception

        End Try
    End Sub
    Public Sub loadFreightAssets(cbo As Stimulsoft.Controls.StiComboBox, ByVal cur As String)
        Try
            Dim ac As New account()
            cbo.Items.Clear()
            Dim acc As ArrayList = ac.SelectFreightAssetsAccount(cur)
            For Each ai As accountItem In acc
                cbo.Items.Add(ai)
            Next

            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Adds the freight cash asset accounts to Items, valued by accountid.
    ''' </summary>
    Public Sub loadFreightCashAssets(cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim ac As New account()
            cbo.Items.Clear()
            Dim acc As ArrayList = ac.SelectFreightCashAssets()
            For Each ai As accountItem In acc
                cbo.Items.Add(ai)
            Next
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' cbo is passed ByRef but never reassigned, so the caller's reference stays the same and only
    ''' the combo's contents change. The list is bound through DataSource, shown by name and valued
    ''' by locationid.
    ''' </summary>
    Public Sub loadStorelocations(ByRef cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim loc As New location()
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            Dim locs As ArrayList = loc.selectStorelocations()
            cbo.DataSource = locs
            cbo.DisplayMember = "name"
            cbo.ValueMember = "locationid"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' DO not include Assets account and current assets and equity in transaction account
    ''' </summary>
    Public Sub loadTransactionAccount(cbo As Stimulsoft.Controls.StiComboBox, ByVal curId As Integer)
        Try
            Dim ac As New account()
            cbo.Items.Clear()
            Dim acc As ArrayList = ac.SelectTransactionAccount(curId)
            For Each ai As accountItem In acc
                ' The exclusion is an exact, case-insensitive match on the whole AccountItemName.
                ' "PETTY CASH" lowercases to "petty cash" and is skipped, while "Cash Sales"
                ' equals none of the four names and is added. VB And does not short-circuit, so
                ' all four comparisons run; a Nothing name throws on ToLower, and the Catch ends
                ' the loop with only the items added so far.
                If ai.AccountItemName.ToLower <> "Cash".ToLower And ai.AccountItemName.ToLower <> "Checking Account".ToLower And ai.AccountItemName.ToLower <> "Savings Account".ToLower And ai.AccountItemName.ToLower <> "Petty Cash".ToLower Then
                    cbo.Items.Add(ai)
                End If

            Next
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' DO not include Assets account and current assets and equity in transaction account
    ''' </summary>
    Public Sub loadFreightTransactionAccount(cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim ac As New account()
            cbo.Items.Clear()
            Dim acc As ArrayList = ac.SelectFreightTransactionAccount()
            For Each ai As accountItem In acc
                ' Applies the same exact, case-insensitive filter to the freight list, excluding
                ' three names. An account named "Sterling Bank Account 2" equals none of them and
                ' stays in the list.
                If ai.AccountItemName.ToLower <> "Freight Sterling Cash".ToLower And ai.AccountItemName.ToLower <> "Sterling Bank Account".ToLower And ai.AccountItemName.ToLower <> "Freight Contra Sterling Debtors".ToLower Then
                    cbo.Items.Add(ai)
                End If
            Next
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Binds all tax tables. The overload with curId binds only the tables
    ''' selecttaxTableByCurrencyId returns for that currency. Both show TaxTableName and use
    ''' TaxTableID as the value.
    ''' </summary>
    Public Sub loadTaxTables(cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim tt As New taxtable()
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            Dim ts As ArrayList = tt.selecttaxTable()
            cbo.DataSource = ts
            cbo.DisplayMember = "TaxTableName"
            cbo.ValueMember = "TaxTableID"
        Catch ex As Exception

        End Try
    End Sub
    Public Sub loadTaxTables(cbo As Stimulsoft.Controls.StiComboBox, ByVal curId As Integer)
        Try
            Dim tt As New taxtable()
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            Dim ts As ArrayList = tt.selecttaxTableByCurrencyId(curId)
            cbo.DataSource = ts
            cbo.DisplayMember = "TaxTableName"
            cbo.ValueMember = "TaxTableID"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Adds every tax table to Items rather than binding. Unlike loadTaxTables1, it does not reset
    ''' DataSource first.
    ''' </summary>
    Public Sub loadTaxTablesNone(cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim tt As New taxtable()
            cbo.Items.Clear()
            Dim ts As ArrayList = tt.selecttaxTable()
            For Each t As taxtable In ts
                cbo.Items.Add(t)
            Next
            cbo.DisplayMember = "TaxTableName"
            cbo.ValueMember = "TaxTableID"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Shows the same list as loadTaxTablesNone, but sets DataSource to Nothing before clearing
    ''' Items, as the binding loaders do.
    ''' </summary>
    Public Sub loadTaxTables1(cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim tt As New taxtable()
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            Dim ts As ArrayList = tt.selecttaxTable()
            For Each t As taxtable In ts
                cbo.Items.Add(t)
            Next
            cbo.DisplayMember = "TaxTableName"
            cbo.ValueMember = "TaxTableID"

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Adds the accountItems from selectItemaccounts, valued by accountid.
    ''' </summary>
    Public Sub loadAccountTypes(cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim ac As New account()
            cbo.Items.Clear()
            Dim acc As ArrayList = ac.selectItemaccounts()
            For Each ai As accountItem In acc
                cbo.Items.Add(ai)
            Next
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Shows account categories by AccountCategoryName and values them by accountcategoryid; each
    ''' element must be an accountcategory or the cast fails.
    ''' </summary>
    Public Sub loadAccountCategories(cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim acCat As New accountcategory()
            cbo.Items.Clear()
            Dim acsCat As ArrayList = acCat.selectaccountcategory()
            For Each ct As accountcategory In acsCat
                cbo.Items.Add(ct)
            Next
            cbo.DisplayMember = "AccountCategoryName"
            cbo.ValueMember = "accountcategoryid"
        Catch ex As Exception

        End Try
    End Sub


#Region "Fixed assets"
    ''' <summary>
    ''' Fills cbo with account items: the text is AccountCombo and the value the account id, as in
    ''' loadTransactionAccount.
    ''' </summary>
    Private Sub fillAccountItems(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal acc As ArrayList)
        Try
            cbo.Items.Clear()
            ' The caller has already run the query, so this method only empties cbo and adds
            ' items. An empty acc leaves cbo empty, with the display and value members still set.
            For Each ai As accountItem In acc
                cbo.Items.Add(ai)
            Next
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"
        Catch ex As Exception

        End Try
    End Sub

    Public Sub loadFixedAccount(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal curId As Integer)
        ' The object initializer sets Currency to a freightcurrency for curId before
        ' SelectFixedAssetAccount runs, so the query takes its currency from that property rather
        ' than from an argument. The account, the currency and the query are all evaluated as the
        ' argument, outside fillAccountItems' Try, so an exception there reaches the caller.
        fillAccountItems(cbo, New account With {.Currency = New freightcurrency(curId)}.SelectFixedAssetAccount())
    End Sub

    Public Sub loadFixedAssetDepreciationAccount(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal curId As Integer)
        fillAccountItems(cbo, New account With {.Currency = New freightcurrency(curId)}.SelectFixedAssetDepreciationAccount())
    End Sub

    ''' <summary>
    ''' Here the currency is passed to SelectIncomeExpensesAccount as an argument instead of through
    ''' the Currency property.
    ''' </summary>
    Public Sub loadIncomeExpensesAccount(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal curId As Integer)
        fillAccountItems(cbo, New account().SelectIncomeExpensesAccount(curId))
    End Sub

    Public Sub loadEquityCurrentAssetsAccount(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal curId As Integer)
        fillAccountItems(cbo, New account With {.Currency = New freightcurrency(curId)}.SelectEquityCurrentAssetsAccount())
    End Sub

    ''' <summary>
    ''' The income list and the expenses list take no currency.
    ''' </summary>
    Public Sub loadIncomeAccount(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        fillAccountItems(cbo, New account().SelectIncomeAccount())
    End Sub

    Public Sub loadExpensesAccount(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        fillAccountItems(cbo, New account().SelectExpensesAccount())
    End Sub

    ''' <summary>
    ''' Charges are shown by chargecombo and valued by ChargeId. The query runs inside the Try, so
    ''' if it fails the combo is left empty.
    ''' </summary>
    Public Sub LoadFixedAssetCharges(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            cbo.Items.Clear()
            For Each c As charge In New charge().selectFixedAssetCharges()
                cbo.Items.Add(c)
            Next
            cbo.DisplayMember = "chargecombo"
            cbo.ValueMember = "ChargeId"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows asset types by Name and values them by assettypeid.
    ''' </summary>
    Public Sub loadFixedAssetTypes(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            cbo.Items.Clear()
            For Each t As assettype In New assettype().selectassettype()
                cbo.Items.Add(t)
            Next
            cbo.DisplayMember = "Name"
            cbo.ValueMember = "assettypeid"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The branches are the company locations.
    ''' </summary>
    Public Sub loadBranches(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        ' There is no Try here, so any handling of a failure is left to loadlocations.
        loadlocations(cbo)
    End Sub

    ''' <summary>
    ''' Vendors are shippingagent objects from selectVendor, shown by name and valued by
    ''' shippingagentid, the same members loadagents passes to fillCombo.
    ''' </summary>
    Public Sub loadVendors(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            cbo.Items.Clear()
            For Each v As shippingagent In New shippingagent().selectVendor()
                cbo.Items.Add(v)
            Next
            cbo.DisplayMember = "name"
            cbo.ValueMember = "shippingagentid"
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Shipping, banks, payroll and payment accounts"
    Public Sub loadagents(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        ' These loaders pass the query result, the display member and the value member to
        ' fillCombo. The query runs before fillCombo is entered, so its exceptions are not inside
        ' any Try in this file.
        fillCombo(cbo, New shippingagent().selectshippingagent(), "name", "shippingagentid")
    End Sub

    Public Sub myshippinglines(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal userid As Integer)
        ' userid is passed to the shipping-line query. LoadAirlines and LoadTruckCompanies pass it
        ' the same way to their own select methods.
        fillCombo(cbo, New shippingline().selectshippingline(userid), "name", "shippinglineid")
    End Sub

    Public Sub LoadAirlines(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal userid As Integer)
        fillCombo(cbo, New shippingline().selectAirline(userid), "name", "shippinglineid")
    End Sub

    Public Sub LoadTruckCompanies(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal userid As Integer)
        fillCombo(cbo, New shippingline().selectTruckCompanies(userid), "name", "shippinglineid")
    End Sub

    Public Sub loadports(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        fillCombo(cbo, New port().selectport(), "name", "portid")
    End Sub

    ''' <summary>
    ''' The vessels of shipping line shiplineid.
    ''' </summary>
    Public Sub loadvessels(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal shiplineid As Integer)
        ' The list depends on shiplineid, so it has to be loaded again for a different shipping
        ' line.
        fillCombo(cbo, New vessel().selectvessel(shiplineid), "name", "vesselid")
    End Sub

    Public Sub loadbanks(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        fillCombo(cbo, New bank().selectbank(), "name", "bankid")
    End Sub

    Public Sub loadPayGrade(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        fillCombo(cbo, New paygrade().selectpaygrade(), "PayGrade", "paygradeid")
    End Sub

    Public Sub loadTerminationReason(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        fillCombo(cbo, New terminationreason().selectterminationreasons(), "terminationreason", "terminationreasonid")
    End Sub

    ''' <summary>
    ''' Money is transferred or paid from the current asset accounts (cash and banks) of the
    ''' currency, the list loadCurrentAssets gives.
    ''' </summary>
    Public Sub loadTransferFromAccount(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal curId As Integer)
        ' Both this method and loadPayFromAccount forward to loadCurrentAssets, so a change there
        ' changes both lists.
        loadCurrentAssets(cbo, curId)
    End Sub

    Public Sub loadPayFromAccount(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal curId As Integer)
        loadCurrentAssets(cbo, curId)
    End Sub

    Public Sub loadAccountsPayable(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal curId As Integer)
        ' Lists the accounts payable for curId, again setting Currency through the initializer
        ' before the query runs.
        fillAccountItems(cbo, New account With {.Currency = New freightcurrency(curId)}.SelectAccountsPayableAccount())
    End Sub
#End Region

End Class
