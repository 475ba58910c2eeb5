' Fills Stimulsoft combo boxes with accounts, fixed assets, banks, currencies and payroll lookup
' lists read through LansaVex entity objects. Each loader builds an entity with empty constructor
' values only to call one of its select methods, which returns an ArrayList. The list then reaches
' the combo either by binding it as DataSource or by adding each element to Items. DisplayMember
' and ValueMember name properties on those elements, so SelectedValue gives an id and the text
' shows a label. Most loaders swallow every exception, leaving the combo empty or partly filled,
' while a few show the message in a MsgBox.
Partial Public Class loadsticombos




    ''' <summary>
    ''' Binds the withholding accounts for currency curId, showing AccountCombo and returning
    ''' accountid as the value. Calling it again for another currency replaces the list, because the
    ''' old binding is dropped and the items are cleared first.
    ''' </summary>
    Public Sub loadWithholdingAccounts(cbo As Stimulsoft.Controls.StiComboBox, curId As Integer)
        Try

            Dim vCOA As New LansaVex.account(0, "", "", 0.0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "", "")
            ' A failure to unbind is ignored here, so the reload still goes ahead; the same guard
            ' recurs in the next three loaders.
            Try
                cbo.DataSource = Nothing
            Catch ex As Exception

            End Try
            cbo.Items.Clear()
            Dim accts As ArrayList
            accts = vCOA.SelectWithholdingAccountsByCurrencyId(curId)
            cbo.DataSource = accts
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same unbind, clear and bind sequence as the withholding loader, but takes its rows
    ''' from the discount-account query for curId.
    ''' </summary>
    Public Sub loadDiscountAccount(cbo As Stimulsoft.Controls.StiComboBox, curId As Integer)
        Try

            Dim vCOA As New LansaVex.account(0, "", "", 0.0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "", "")
            Try
                cbo.DataSource = Nothing
            Catch ex As Exception

            End Try
            cbo.Items.Clear()
            Dim accts As ArrayList
            accts = vCOA.SelectDiscountAccountByCurrencyId(curId)
            cbo.DataSource = accts
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Binds the petty cash accounts for curId through the same sequence as the discount-account
    ''' loader.
    ''' </summary>
    Public Sub loadPettyCashAccounts(cbo As Stimulsoft.Controls.StiComboBox, curId As Integer)
        Try

            Dim vCOA As New LansaVex.account(0, "", "", 0.0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "", "")
            Try
                cbo.DataSource = Nothing
            Catch ex As Exception

            End Try
            cbo.Items.Clear()
            Dim accts As ArrayList
            accts = vCOA.SelectPettyCashAccountsByCurrencyId(curId)
            cbo.DataSource = accts
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Binds the cash accounts for curId through the same sequence as the petty cash loader.
    ''' </summary>
    Public Sub loadCashAccounts(cbo As Stimulsoft.Controls.StiComboBox, curId As Integer)
        Try

            Dim vCOA As New LansaVex.account(0, "", "", 0.0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "", "")
            Try
                cbo.DataSource = Nothing
            Catch ex As Exception

            End Try
            cbo.Items.Clear()
            Dim accts As ArrayList
            accts = vCOA.SelectCashAccountsByCurrencyId(curId)
            cbo.DataSource = accts
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the four loaders above, the unbind here has no inner guard, so an error while
    ''' resetting DataSource skips the reload and the combo keeps its old contents.
    ''' </summary>
    Public Sub SelectCustomerDepositAccount(cbo As Stimulsoft.Controls.StiComboBox, vCurrId As Integer)
        Try
            Dim vCoa As New LansaVex.account(0, "", "", 0.0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "", "")
            cbo.DataSource = Nothing
            cbo.Items.Clear()

            Dim vFilterCoa As ArrayList
            vFilterCoa = vCoa.SelectCustomerDepositAccount(vCurrId)
            cbo.DataSource = vFilterCoa
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"
        Catch ex As Exception
        End Try

    End Sub


    ''' <summary>
    ''' Adds the items one by one and does not reset DataSource first, so the combo's item list is
    ''' refilled without any binding step.
    ''' </summary>
    Public Sub loadTransferToAccount(cbo As Stimulsoft.Controls.StiComboBox, curId As Integer)
        Try

            Dim vCOA As New LansaVex.account(0, "", "", 0.0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "", "")

            cbo.Items.Clear()
            Dim accts As ArrayList
            Dim acct As LansaVex.accountItem
            accts = vCOA.SelectTransferToAccount(curId)

            ' The typed loop variable converts each element to accountItem, so an element of
            ' another type ends the loop with the items added so far, and the outer Catch hides
            ' the error. A Nothing list also ends here with the combo left empty.
            For Each acct In accts
                cbo.Items.Add(acct)
            Next
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Works like loadTransferToAccount but reads its rows from SelectTransferToAccountNoLiability
    ''' for curId.
    ''' </summary>
    Public Sub loadTransferToAccountNoLiability(cbo As Stimulsoft.Controls.StiComboBox, curId As Integer)
        Try

            Dim vCOA As New LansaVex.account(0, "", "", 0.0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "", "")


            cbo.Items.Clear()
            Dim accts As ArrayList
            Dim acct As LansaVex.accountItem
            accts = vCOA.SelectTransferToAccountNoLiability(curId)

            For Each acct In accts
                cbo.Items.Add(acct)
            Next
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Takes no currency argument, so the freight transfer list is the same on every call.
    ''' </summary>
    Public Sub loadFreightTransferToAccount(cbo As Stimulsoft.Controls.StiComboBox)
        Try

            Dim vCOA As New LansaVex.account(0, "", "", 0.0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "", "")


            cbo.Items.Clear()
            Dim accts As ArrayList
            Dim acct As LansaVex.accountItem
            accts = vCOA.SelectFreightTransferToAccount()

            For Each acct In accts
                cbo.Items.Add(acct)
            Next
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Binds the currencies returned by the in-use query, showing currencysymbol and returning
    ''' freightcurrencyid as SelectedValue.
    ''' </summary>
    Public Sub loadFreightCurrenciesInUse(cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim vCurrency As New LansaVex.freightcurrency(0, "", 0, "", Nothing, Nothing, "", "")
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            Dim vCurrenciesInUse As ArrayList = vCurrency.seelectfreightcurrencyInUse()
            cbo.DataSource = vCurrenciesInUse
            cbo.DisplayMember = "currencysymbol"
            cbo.ValueMember = "freightcurrencyid"
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Lists every fixed asset from SelectFixedAssets, showing Description and returning AssetId.
    ''' </summary>
    Public Sub loadFixedAssets(cbo As Stimulsoft.Controls.StiComboBox)
        Try

            Dim vfa As New LansaVex.fixedasset(0, "", "", Nothing, Nothing, 0, 0, Nothing, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing)
            cbo.Items.Clear()
            Dim assets As ArrayList
            Dim asset As LansaVex.fixedasset
            assets = vfa.SelectFixedAssets()

            For Each asset In assets
                cbo.Items.Add(asset)
            Next
            cbo.DisplayMember = "Description"
            cbo.ValueMember = "AssetId"

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' This overload narrows the asset list by a cost account. The ids go in through the entity's
    ''' CostAccountItem before SelectAccFixedAssets runs.
    ''' </summary>
    Public Sub loadFixedAssets(vAccID As Integer, vAccItemID As Integer, cbo As Stimulsoft.Controls.StiComboBox)
        Try

            Dim vfa As New LansaVex.fixedasset(0, "", "", Nothing, Nothing, 0, 0, Nothing, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing)
            ' Only the two ids carry data: the account item gets vAccItemID and its nested account
            ' gets vAccID. For example, (5, 12) gives an account item with id 12 inside an account
            ' with id 5, and every other field is empty or zero.
            vfa.CostAccountItem = New LansaVex.accountItem(vAccItemID, "", "", 0, New LansaVex.account(vAccID, "", "", 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "", ""), "")
            cbo.Items.Clear()

            Dim assets As ArrayList
            Dim asset As LansaVex.fixedasset
            assets = vfa.SelectAccFixedAssets()

            For Each asset In assets
                cbo.Items.Add(asset)
            Next
            cbo.DisplayMember = "Description"
            cbo.ValueMember = "AssetId"

        Catch ex As Exception
        End Try
    End Sub



    ''' <summary>
    ''' Binds the checking banks that match the currency and the account and account-item ids,
    ''' showing name and returning bankid. The combo is passed ByRef but is never reassigned, so
    ''' only its members change.
    ''' </summary>
    Public Sub loadCheckingbanks(ByRef cbo As Stimulsoft.Controls.StiComboBox, curId As Integer, AccId As Integer, AccItemId As Integer)
        Try

            Dim vbank As New LansaVex.bank(0, "", "", 0, Nothing, "", Nothing, "", "", False, "", "")
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            Dim vcheckingbanks As ArrayList = vbank.selectCheckingbank(curId, AccId, AccItemId)

            cbo.DataSource = vcheckingbanks
            cbo.DisplayMember = "name"
            cbo.ValueMember = "bankid"
        Catch ex As Exception
            ' This loader reports a failure to the user instead of hiding it, but the combo stays
            ' cleared.
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' This overload takes no filter and binds every freight bank.
    ''' </summary>
    Public Sub loadFreightBanks(ByRef cbo As Stimulsoft.Controls.StiComboBox)
        Try

            Dim vbank As New LansaVex.bank(0, "", "", 0, Nothing, "", Nothing, "", "", False, "", "")
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            Dim vFreightBanks As ArrayList = vbank.selectFreightBank()

            cbo.DataSource = vFreightBanks
            cbo.DisplayMember = "name"
            cbo.ValueMember = "bankid"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The account-filtered overload adds the banks to Items without first resetting DataSource,
    ''' and it shows a MsgBox on error, unlike the unfiltered overload.
    ''' </summary>
    Public Sub loadFreightBanks(ByRef cbo As Stimulsoft.Controls.StiComboBox, accID As Short)
        Try

            Dim vbank As New LansaVex.bank(0, "", "", 0, Nothing, "", Nothing, "", "", False, "", "")

            cbo.Items.Clear()
            Dim assets As ArrayList
            Dim asset As LansaVex.bank
            assets = vbank.selectFreightBank(accID)

            For Each asset In assets
                cbo.Items.Add(asset)
            Next
            cbo.DisplayMember = "name"
            cbo.ValueMember = "bankid"
        Catch ex As Exception
            ' A non-bank element or a Nothing list lands here after any earlier items were added.
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Binds the result of selectDollarBank with the same members as the other bank loaders.
    ''' </summary>
    Public Sub loadDollarbanks(ByRef cbo As Stimulsoft.Controls.StiComboBox)
        Try

            Dim vbank As New LansaVex.bank(0, "", "", 0, Nothing, "", Nothing, "", "", False, "", "")
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            Dim vDollarbanks As ArrayList = vbank.selectDollarBank()

            cbo.DataSource = vDollarbanks
            cbo.DisplayMember = "name"
            cbo.ValueMember = "bankid"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Binds the result of selectSterlingBank through the same bind sequence as the dollar-bank
    ''' loader.
    ''' </summary>
    Public Sub loadSterlingbanks(ByRef cbo As Stimulsoft.Controls.StiComboBox)
        Try

            Dim vbank As New LansaVex.bank(0, "", "", 0, Nothing, "", Nothing, "", "", False, "", "")
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            Dim vSterlingbanks As ArrayList = vbank.selectSterlingBank()

            cbo.DataSource = vSterlingbanks
            cbo.DisplayMember = "name"
            cbo.ValueMember = "bankid"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Binds the savings banks for curId, so the list changes with the currency passed in.
    ''' </summary>
    Public Sub loadSavingsbanks(ByRef cbo As Stimulsoft.Controls.StiComboBox, curId As Integer)
        Try

            Dim vbank As New LansaVex.bank(0, "", "", 0, Nothing, "", Nothing, "", "", False, "", "")
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            Dim vSavingsbanks As ArrayList = vbank.selectSavingsbank(curId)

            cbo.DataSource = vSavingsbanks
            cbo.DisplayMember = "name"
            cbo.ValueMember = "bankid"
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Fills the combo with allowance entities, showing name and returning allowanceid.
    ''' </summary>
    Public Sub loadallowances(ByRef cbo As Stimulsoft.Controls.StiComboBox)
        Try

            Dim vallowance As New LansaVex.allowance(0, "", False, 0)
            cbo.Items.Clear()
            Dim vallowances As ArrayList = vallowance.selectallowance()
            Dim allowance As LansaVex.allowance
            For Each allowance In vallowances
                cbo.Items.Add(allowance)
            Next
            cbo.DisplayMember = "name"
            cbo.ValueMember = "allowanceid"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Binds the department list as DataSource. loaddeptsList loads the same query but adds the
    ''' items one by one.
    ''' </summary>
    Public Sub loaddepts(ByRef cbo As Stimulsoft.Controls.StiComboBox)
        Try

            Dim vdept As New LansaVex.dept(0, "", Nothing)
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            Dim vdepts As ArrayList = vdept.selectdept()

            cbo.DataSource = vdepts
            cbo.DisplayMember = "name"
            cbo.ValueMember = "deptid"
        Catch ex As Exception
        End Try

    End Sub
    ''' <summary>
    ''' Uses the same query and members as loaddepts but fills Items directly, without unbinding
    ''' first.
    ''' </summary>
    Public Sub loaddeptsList(ByRef cbo As Stimulsoft.Controls.StiComboBox)
        Try

            Dim vdept As New LansaVex.dept(0, "", Nothing)
            cbo.Items.Clear()
            Dim vdepts As ArrayList = vdept.selectdept()
            Dim dept As LansaVex.dept
            For Each dept In vdepts
                cbo.Items.Add(dept)
            Next
            cbo.DisplayMember = "name"
            cbo.ValueMember = "deptid"
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Reads the same query and uses the same members as loadlocations, so the two give the same
    ''' list.
    ''' </summary>
    Public Sub loadEmplocations(ByRef cbo As Stimulsoft.Controls.StiComboBox)
        Try

            Dim vlocation As New LansaVex.location(0, "", False, False)
            cbo.Items.Clear()
            Dim vlocations As ArrayList = vlocation.selectlocation()
            Dim location As LansaVex.location
            For Each location In vlocations
                cbo.Items.Add(location)
            Next
            cbo.DisplayMember = "name"
            cbo.ValueMember = "locationid"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds every location from selectlocation, showing name and returning locationid.
    ''' </summary>
    Public Sub loadlocations(ByRef cbo As Stimulsoft.Controls.StiComboBox)
        Try

            Dim vlocation As New LansaVex.location(0, "", False, False)
            cbo.Items.Clear()
            Dim vlocations As ArrayList = vlocation.selectlocation()
            Dim location As LansaVex.location
            For Each location In vlocations
                cbo.Items.Add(location)
            Next
            cbo.DisplayMember = "name"
            cbo.ValueMember = "locationid"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows destinationname and returns destinationid, unlike the loaders above that use name as
    ''' their display member.
    ''' </summary>
    Public Sub loadCardestinations(ByRef cbo As Stimulsoft.Controls.StiComboBox)
        Try

            Dim vdestination As New LansaVex.destination(0, "", 0, 0)
            cbo.Items.Clear()
            Dim vdestinations As ArrayList = vdestination.selectdestination()
            Dim destination As LansaVex.destination
            For Each destination In vdestinations
                cbo.Items.Add(destination)
            Next
            cbo.DisplayMember = "destinationname"
            cbo.ValueMember = "destinationid"
        Catch ex As Exception
            ' A query or cast failure is shown to the user, and any destinations already added
            ' stay in the combo.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the employee banks, showing name and returning empbankid.
    ''' </summary>
    Public Sub loadempbanks(ByRef cbo As Stimulsoft.Controls.StiComboBox)
        Try
            ' The binding is dropped before the entity is created, so an error while unbinding
            ' skips both the clear and the reload.
            cbo.DataSource = Nothing
            Dim vempbank As New LansaVex.empbank(0, "", 0)
            cbo.Items.Clear()
            Dim vempbanks As ArrayList = vempbank.selectempbank()

            cbo.DataSource = vempbanks
            cbo.DisplayMember = "name"
            cbo.ValueMember = "empbankid"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Adds each contribution type, casting every element to contribution_type as it goes.
    ''' </summary>
    Public Sub loadContributions(ByRef cbo As Stimulsoft.Controls.StiComboBox)
        Try

            Dim vContribution As New LansaVex.contribution_type(0, "", "", False, "", 0, 0, False, Nothing, Nothing, False)
            cbo.Items.Clear()
            Dim Contributions As ArrayList = vContribution.selectcontributiontype()
            Dim Contribution As LansaVex.contribution_type
            For Each Contribution In Contributions
                cbo.Items.Add(Contribution)
            Next
            cbo.DisplayMember = "name"
            ' The value member here is ID, while the other lookups use a lower-case name ending in
            ' id, so SelectedValue reads that property of the contribution type.
            cbo.ValueMember = "ID"
        Catch ex As Exception
        End Try
    End Sub

End Class
