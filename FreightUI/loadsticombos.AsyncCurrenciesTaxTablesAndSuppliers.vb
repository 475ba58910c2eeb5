' Fills combo boxes and a grid combo column with currencies, container types, tax tables,
' suppliers and product charges, each fetched asynchronously from its entity class. Each loader
' awaits its fetch, puts the results into the control's items or data source, then names the
' display and value properties. The Async Sub loaders cannot be awaited, so callers continue
' before their lists arrive.
Imports Stimulsoft.Controls
Imports LansaVex
Partial Public Class loadsticombos

    Async Function loadfreightcurrenciesAsync(ByVal cbo As StiComboBox) As Task(Of Task)
        Try
            Dim currencyObj As New freightcurrency
            Dim currencyList As ArrayList

            ' Items are cleared before the await, so the combo stays empty while the fetch runs,
            ' and stays empty or partly filled if it throws, since the catch does nothing.
            cbo.Items.Clear()
            currencyList = Await currencyObj.seelectfreightcurrencyAsync
            For Each cur As freightcurrency In currencyList
                cbo.Items.Add(cur)
            Next
            cbo.DisplayMember = "currencysymbol"
            cbo.ValueMember = "freightcurrencyid"
        Catch ex As Exception

        End Try

    End Function


    Async Function loadcontainertypes1(ByVal cbo As StiComboBox) As Threading.Tasks.Task
            Dim containertypeObj As New containertype
            Dim containertypeList As List(Of containertype)

            containertypeList = Await containertypeObj.selectcontainertypeAsync
            ' There is no Try here, so a failure faults the returned Task for the caller to
            ' observe.
            UpdateComboBox(cbo, containertypeList, "container", "containertypeid")

    End Function

    Async Function loadTaxTablesAsync(ByVal cbo As StiComboBox, ByVal curId As Integer) As Threading.Tasks.Task
            Dim TaxTableObj As New taxtable
            Dim TaxTableList As ArrayList
            ' The data source is detached before the item list is cleared; rebinding then shows
            ' only the tax tables for curId.
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            TaxTableList = Await TaxTableObj.selecttaxTableByCurrencyIdAsync(curId)
            cbo.DataSource = TaxTableList
            cbo.DisplayMember = "TaxTableName"
            cbo.ValueMember = "TaxTableID"

    End Function

    Async Sub loadSuppliers(ByVal cbo As StiComboBox)
        Try
            Dim supplierObj As New supplier
            Dim supplierList As ArrayList

            cbo.Items.Clear()
            supplierList = Await supplierObj.LoadSuppliers
            For Each sup As supplier In supplierList
                cbo.Items.Add(sup)
            Next
            cbo.DisplayMember = "name"
            cbo.ValueMember = "supplierid"
        Catch ex As Exception

        End Try
    End Sub

    Async Sub loadSuppliersBySupplier(ByVal cbo As StiComboBox)
        Try
            Dim supplierObj As New supplier
            Dim supplierList As ArrayList

            cbo.Items.Clear()
            ' This works the same as loadSuppliers, except the list comes from
            ' LoadSuppliersBySupplier.
            supplierList = Await supplierObj.LoadSuppliersBySupplier
            For Each sup As supplier In supplierList
                cbo.Items.Add(sup)
            Next
            cbo.DisplayMember = "name"
            cbo.ValueMember = "supplierid"
        Catch ex As Exception

        End Try
    End Sub

    Async Sub loadProductItems(ByVal cbo As DataGridViewComboBoxColumn)
        Try
            Dim chagesObj As New productItem
            Dim chargeList As ArrayList = New ArrayList

            chargeList = Await chagesObj.selectProductCharges
            ' A Nothing result exits before clearing, which leaves the column's earlier items in
            ' place.
            If chargeList Is Nothing Then Exit Sub
            cbo.Items.Clear()
            For Each charge As productItem In chargeList
                cbo.Items.Add(charge)
            Next
            cbo.DisplayMember = "chargename"
            cbo.ValueMember = "ProductItemId"
        Catch ex As Exception

        End Try

    End Sub
End Class
