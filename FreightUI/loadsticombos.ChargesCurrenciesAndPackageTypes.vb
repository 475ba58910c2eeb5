' Fills StiComboBox controls with lookup lists: charges, currencies, freight setups, container and
' package types, track events, charge extra descriptions, item categories, and vehicle names and
' models. Most loaders build a throwaway entity with blank or Nothing constructor arguments only
' to call its select method. They then put the returned objects into the box, either item by item
' or by binding the whole ArrayList as DataSource, and name the properties to show and to use as
' value. The shared UpdateComboBox instead copies two named properties of each item into string
' key/value pairs, moving onto the control's UI thread when needed.
Imports LansaVex
Imports Stimulsoft.Controls

Partial Public Class loadsticombos

#Region "load comboboxes"


    ''' <summary>
    ''' Most load methods swallow their exceptions, so a failed query leaves the list empty or partly
    ''' filled; the only message is the one the select method itself shows, if any.
    ''' </summary>
    Public Sub loadExportExpenseCharges(ByVal cbo As StiComboBox)

        Try
            ' The charge built here carries no real data; it exists so the instance method
            ' selectExportExpenseCharges can be called.
            Dim t As New charge(0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)
            ' Clear runs before the query, so if the select throws, the box is left empty rather
            ' than showing the old list.
            cbo.Items.Clear()
            For Each b As charge In t.selectExportExpenseCharges
                cbo.Items.Add(b)
            Next
            ' The items are whole charge objects, so the box reads their chargecombo member for
            ' the text and ChargeId for SelectedValue.
            cbo.DisplayMember = "chargecombo"
            cbo.ValueMember = "ChargeId"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same steps as loadExportExpenseCharges, but the list comes from selectOnlyExpenseCharges.
    ''' </summary>
    Public Sub loadExpenseOnlyCharges(ByVal cbo As StiComboBox)

        Try
            Dim t As New charge(0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)
            cbo.Items.Clear()
            For Each b As charge In t.selectOnlyExpenseCharges
                cbo.Items.Add(b)
            Next
            cbo.DisplayMember = "chargecombo"
            cbo.ValueMember = "ChargeId"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' cur is handed unchanged to selectExpenseCharges; any filtering by it happens there.
    ''' </summary>
    Public Sub loadExpenseCharges(ByVal cbo As StiComboBox, cur As String)

        Try
            Dim t As New charge(0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)
            cbo.Items.Clear()
            For Each b As charge In t.selectExpenseCharges(cur)
                cbo.Items.Add(b)
            Next
            cbo.DisplayMember = "chargecombo"
            cbo.ValueMember = "ChargeId"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same item-by-item pattern, fed by selectTransportExpenseCharges.
    ''' </summary>
    Public Sub loadTransportExpenseCharges(ByVal cbo As StiComboBox)

        Try
            Dim t As New charge(0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)
            cbo.Items.Clear()
            For Each b As charge In t.selectTransportExpenseCharges
                cbo.Items.Add(b)
            Next
            cbo.DisplayMember = "chargecombo"
            cbo.ValueMember = "ChargeId"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same item-by-item pattern, fed by selectBillcharges.
    ''' </summary>
    Public Sub loadBillCharges(ByVal cbo As StiComboBox)

        Try
            Dim t As New charge(0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)
            cbo.Items.Clear()
            For Each b As charge In t.selectBillcharges
                cbo.Items.Add(b)
            Next
            cbo.DisplayMember = "chargecombo"
            cbo.ValueMember = "ChargeId"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same item-by-item pattern, fed by selectGeneralExpenseCharges.
    ''' </summary>
    Public Sub loadGeneralExpenseCharges(ByVal cbo As StiComboBox)

        Try
            Dim t As New charge(0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)
            cbo.Items.Clear()
            For Each b As charge In t.selectGeneralExpenseCharges
                cbo.Items.Add(b)
            Next
            cbo.DisplayMember = "chargecombo"
            cbo.ValueMember = "ChargeId"
        Catch ex As Exception

        End Try
    End Sub

#End Region


    ''' <summary>
    ''' Runs the same currency query as loadCurrencies, but adds the objects as items instead of
    ''' binding them as DataSource.
    ''' </summary>
    Public Sub loadfreightcurrencies(ByVal cbo As StiComboBox)

        Try
            Dim t As New freightcurrency(0, "", 0, "", Nothing, Nothing, "", "")
            cbo.Items.Clear()
            For Each b As freightcurrency In t.seelectfreightcurrency
                cbo.Items.Add(b)
            Next
            cbo.DisplayMember = "currencysymbol"
            cbo.ValueMember = "freightcurrencyid"
        Catch ex As Exception

        End Try
    End Sub
    Public Sub loadCurrencies(ByVal cbo As StiComboBox)

        Try
            Dim t As New freightcurrency(0, "", 0, "", Nothing, Nothing, "", "")
            ' Dropping the old binding first means that if the select throws, the box ends up
            ' unbound instead of keeping the previous currency list.
            cbo.DataSource = Nothing
            Dim p As ArrayList = t.seelectfreightcurrency
            cbo.DataSource = p
            cbo.DisplayMember = "currencysymbol"
            cbo.ValueMember = "freightcurrencyid"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Binds freightsetup rows, showing currencyCombo and using freightSetupID as the value.
    ''' </summary>
    Public Sub loadfreightSetupCurrencies(ByVal cbo As StiComboBox)

        Try
            Dim setup As New freightsetup(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
            ' Items are cleared only when some exist and no list is bound.
            If cbo.Items.Count > 0 AndAlso cbo.DataSource Is Nothing Then cbo.Items.Clear()
            Dim li As ArrayList = setup.selectFreightSetup
            ' With zero rows nothing is bound. A box that was already bound keeps its old list,
            ' while an unbound box that had items is left empty by the clear above.
            If li.Count > 0 Then

                cbo.DataSource = li
                cbo.DisplayMember = "currencyCombo"
                cbo.ValueMember = "freightSetupID"
            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Uses the plain selectcharges list and shows chargename rather than the chargecombo text used
    ''' by the expense loaders.
    ''' </summary>
    Public Sub loadchargesonly(ByVal cbo As StiComboBox)

        Try
            Dim t As New charge(0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)
            cbo.Items.Clear()
            For Each b As charge In t.selectcharges
                cbo.Items.Add(b)
            Next
            cbo.DisplayMember = "chargename"
            cbo.ValueMember = "ChargeId"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same as loadchargesonly, but fed by selectdisbursements.
    ''' </summary>
    Public Sub loaddisbursements(ByVal cbo As StiComboBox)

        Try
            Dim t As New charge(0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)
            cbo.Items.Clear()
            For Each b As charge In t.selectdisbursements
                cbo.Items.Add(b)
            Next
            cbo.DisplayMember = "chargename"
            cbo.ValueMember = "ChargeId"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Works for any item type by reading the two property names through reflection, so the box
    ''' always ends up holding KeyValuePair(Of String, String) entries rather than the original
    ''' objects.
    ''' </summary>
    Public Shared Sub UpdateComboBox(Of T)(cbo As StiComboBox, list As List(Of T), displayMember As String, valueMember As String)
        Try
            ' A Nothing or empty list returns at once, so the box keeps whatever items it had.
            If list Is Nothing OrElse list.Count = 0 Then
                Exit Sub
            End If

            If cbo.InvokeRequired Then
                ' From a worker thread, the call re-runs itself through Invoke with the same
                ' arguments; on the UI thread InvokeRequired is False and the Else branch fills
                ' the box.
                cbo.Invoke(New MethodInvoker(Sub() UpdateComboBox(cbo, list, displayMember, valueMember)))
            Else
                cbo.Items.Clear()
                For Each item As T In list
                    ' GetProperty matches names case-sensitively by default. A property name that
                    ' is missing or differs in case gives Nothing through the ?. chain instead of
                    ' an error. Values become text, so an id of 12 becomes SelectedValue "12".
                    Dim comboItem As New KeyValuePair(Of String, String)(
                    item.GetType().GetProperty(displayMember)?.GetValue(item, Nothing)?.ToString(),
                     item.GetType().GetProperty(valueMember)?.GetValue(item, Nothing)?.ToString()
                      )
                    cbo.Items.Add(comboItem)
                Next

                ' Key and Value are the property names of KeyValuePair, matching how each entry
                ' was built above.
                cbo.DisplayMember = "Key"
                cbo.ValueMember = "Value"
            End If
        Catch ex As Exception
            ' Failures here are reported to the user.
            MessageBox.Show("Error updating combo box: " & ex.Message)
        End Try
    End Sub

    Public Sub loadcontainertypes(ByVal cbo As StiComboBox)

        Try
            Dim t As New containertype(0, "", "", "")
            ' Items are cleared only while no list is bound; the new ArrayList then replaces any
            ' earlier binding.
            If cbo.DataSource Is Nothing Then cbo.Items.Clear()
            Dim c As ArrayList = t.selectcontainertype
            cbo.DataSource = c
            cbo.DisplayMember = "container"
            cbo.ValueMember = "containertypeid"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same binding steps as loadcontainertypes, with the list from selectcontainertypeNone.
    ''' </summary>
    Public Sub loadcontainertypeNone(ByVal cbo As StiComboBox)

        Try
            Dim t As New containertype(0, "", "", "")
            If cbo.DataSource Is Nothing Then cbo.Items.Clear()
            Dim c As ArrayList = t.selectcontainertypeNone
            cbo.DataSource = c
            cbo.DisplayMember = "container"
            cbo.ValueMember = "containertypeid"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Adds trackevent objects as items, showing name and using trackeventid as the value.
    ''' </summary>
    Public Sub loadtrackevents(ByVal cbo As StiComboBox)

        Try
            Dim t As New trackevent(0, "")
            cbo.Items.Clear()
            For Each b As trackevent In t.selecttrackevent
                cbo.Items.Add(b)
            Next
            cbo.DisplayMember = "name"
            cbo.ValueMember = "trackeventid"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Item-by-item counterpart of loadpackagetypes1, using the same selectpackagetypes query.
    ''' </summary>
    Public Sub loadpackagetypes(ByVal cbo As StiComboBox)

        Try
            Dim t As New packagetype(0, "")
            cbo.Items.Clear()
            For Each b As packagetype In t.selectpackagetypes
                cbo.Items.Add(b)
            Next
            cbo.DisplayMember = "packagetypename"
            cbo.ValueMember = "packagetypeid"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Takes the typed List from selectpackagetypesList so it can go through UpdateComboBox.
    ''' Afterwards the box holds key/value strings, not packagetype objects.
    ''' </summary>
    Public Sub loadpackagetypesList(ByVal cbo As StiComboBox)
        Try
            Dim t As New packagetype(0, "")
            Dim packageTypesList As List(Of packagetype) = t.selectpackagetypesList

            ' UpdateComboBox catches and shows its own errors, so this Try only silences a failure
            ' in the select call.
            UpdateComboBox(cbo, packageTypesList, "packagetypename", "packagetypeid")
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Adds packageCategory objects as items, showing packageCategoryname and using
    ''' packageCategoryid as the value.
    ''' </summary>
    Public Sub loadpackageCategories(ByVal cbo As StiComboBox)

        Try
            Dim t As New packageCategory(0, "")
            cbo.Items.Clear()
            For Each b As packageCategory In t.selectpackageCategories
                cbo.Items.Add(b)
            Next
            cbo.DisplayMember = "packageCategoryname"
            cbo.ValueMember = "packageCategoryid"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Binds the selectpackagetypes ArrayList as DataSource, unlike loadpackagetypes, which adds
    ''' the same objects as items.
    ''' </summary>
    Public Sub loadpackagetypes1(ByVal cbo As StiComboBox)

        Try
            Dim t As New packagetype(0, "")
            If cbo.DataSource Is Nothing Then cbo.Items.Clear()
            Dim c As ArrayList = t.selectpackagetypes
            cbo.DataSource = c
            cbo.DisplayMember = "packagetypename"
            cbo.ValueMember = "packagetypeid"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Binding counterpart fed by selectpackagetypeNone.
    ''' </summary>
    Public Sub loadpackagetypeNone(ByVal cbo As StiComboBox)

        Try
            Dim t As New packagetype(0, "")
            If cbo.DataSource Is Nothing Then cbo.Items.Clear()
            Dim c As ArrayList = t.selectpackagetypeNone
            cbo.DataSource = c
            cbo.DisplayMember = "packagetypename"
            cbo.ValueMember = "packagetypeid"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Adds chargeExtraDescription objects as items, using chargeExtraDescriptionID as the value.
    ''' </summary>
    Public Sub loadExtraDescriptions(ByVal cbo As StiComboBox)

        Try
            Dim t As New chargeExtraDescription(0, "")
            cbo.Items.Clear()
            For Each b As chargeExtraDescription In t.selectChargeExtraDescription
                cbo.Items.Add(b)
            Next
            cbo.DisplayMember = "chargeExtraDescription"
            cbo.ValueMember = "chargeExtraDescriptionID"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same query as loaditemcategories; the two differ only in the DisplayMember text passed
    ''' ("Name" here, "name" there).
    ''' </summary>
    Public Sub loadCategories(ByVal cbo As StiComboBox)

        Try
            Dim t As New itemcategory(0, "")
            cbo.Items.Clear()
            For Each b As itemcategory In t.selectitemcategory
                cbo.Items.Add(b)
            Next
            cbo.DisplayMember = "Name"
            cbo.ValueMember = "itemcategoryid"
        Catch ex As Exception

        End Try
    End Sub
    Public Sub loaditemcategories(ByVal cbo As StiComboBox)

        Try
            Dim t As New itemcategory(0, "")
            cbo.Items.Clear()
            For Each b As itemcategory In t.selectitemcategory
                cbo.Items.Add(b)
            Next
            cbo.DisplayMember = "name"
            cbo.ValueMember = "itemcategoryid"
        Catch ex As Exception

        End Try
    End Sub
#Region "loadVehiclename"
    ''' <summary>
    ''' Clear runs before the query, so a failed search leaves the box empty.
    ''' </summary>
    Public Sub LoadvehicleName(ByVal cbo As StiComboBox)
        Try
            cbo.Items.Clear()
            Dim vehiname As New vehiclename(0, "")
            ' The search is run with a single space as its term; which names that matches is
            ' decided inside searchvehiclename.
            Dim a As ArrayList = vehiname.searchvehiclename(" ")
            For Each vehName As vehiclename In a
                cbo.Items.Add(vehName)
            Next
            cbo.ValueMember = "vehiclenameid"
            cbo.DisplayMember = "Vehiclename"
        Catch ex As Exception

        End Try
    End Sub

#End Region
#Region "loadVehiclemodel"
    Public Sub Loadvehiclemodel(ByVal cbo As StiComboBox, ByVal id As Integer)
        Try
            cbo.Items.Clear()
            ' The selected vehicle name id is wrapped in a vehiclename with a blank name so that
            ' selectvehiclemodel can scope the models to it.
            Dim vehiname As New vehiclemodel(0, "", New vehiclename(id, ""))
            Dim a As ArrayList = vehiname.selectvehiclemodel
            For Each vehModel As vehiclemodel In a
                cbo.Items.Add(vehModel)
            Next
            cbo.ValueMember = "vehiclemodelid"
            cbo.DisplayMember = "Vehiclemodel"
        Catch ex As Exception
            ' Unlike most loaders here, a failure is shown to the user, after the box has already
            ' been cleared.
            MessageBox.Show("Error loading vehicle models: " & ex.Message)
        End Try
    End Sub

#End Region
End Class
