Imports MySql.Data.MySqlClient

' Package lists: jobs awaiting an estimate, duty delays, client BL items, deliveries by employee,
' and demurrage shipments filtered by ETA, bill of lading or client.
Partial Public Class package

    ''' <summary>
    ''' The jobs awaiting an estimate, one package per house, carrying the house with its client and
    ''' master bill (the rows of selectEstimateInvoiceCustomers).
    ''' </summary>
    Public Function selectEstimateInvoiceCustomers() As ArrayList
        Dim houses As ArrayList = New norrarix().selectEstimateInvoiceCustomers()
        If houses Is Nothing Then Return Nothing
        Dim res As New ArrayList
        For Each h As norrarix In houses
            res.Add(New package(0, h, h.consignee))
        Next
        Return res
    End Function

    ''' <summary>
    ''' The BLs whose duty payment is delayed, read like the CCVR delays.
    ''' </summary>
    Public Function selectClientDelayDuty() As ArrayList
        Return selectClientPackagesCCVR("selectDutyDelayItems")
    End Function

    ''' <summary>
    ''' The items of the BLs of this package's client.
    ''' </summary>
    Public Function selectClientBLItems() As ArrayList
        Return selectClientPackagesCCVR("selectClientBLItems", New MySqlParameter() {New MySqlParameter("pclientid", Me.client.clientid)})
    End Function

    ''' <summary>
    ''' The packages awaiting delivery that are assigned to the given employee.
    ''' </summary>
    Public Function selectClientPackagesDelivery(ByVal empID As Integer) As ArrayList
        Return selectClientPackagesCCVR("selectClientPackagesDelivery", New MySqlParameter() {New MySqlParameter("pemployeeid", empID)})
    End Function

    ''' <summary>
    ''' The demurrage shipments whose ETA falls between the two dates (both included).
    ''' </summary>
    Public Function selectDemurrageShipmentByETAMonth(ByVal dateFrom As Date, ByVal dateTo As Date) As ArrayList
        Dim all As ArrayList = selectDemurrageShipment()
        If all Is Nothing Then Return Nothing
        Dim res As New ArrayList
        For Each p As package In all
            Dim eta As Date = p.norrarix.oceanmaster.eta.Date
            If eta >= dateFrom.Date AndAlso eta <= dateTo.Date Then res.Add(p)
        Next
        Return res
    End Function

    Public Function selectDemurrageShipment(ByVal dateFrom As Date, ByVal dateTo As Date) As ArrayList
        Return selectDemurrageShipmentByETAMonth(dateFrom, dateTo)
    End Function

    ''' <summary>
    ''' The demurrage shipments whose house or master bill of lading contains the given text.
    ''' </summary>
    Public Function selectDemurrageShipmentByBL(ByVal bl As String) As ArrayList
        Dim all As ArrayList = selectDemurrageShipment()
        If all Is Nothing Then Return Nothing
        Dim res As New ArrayList
        Dim key As String = bl.Trim.ToUpper
        For Each p As package In all
            If ("" & p.norrarix.billoflading).ToUpper.Contains(key) OrElse ("" & p.norrarix.oceanmaster.billoflading).ToUpper.Contains(key) Then res.Add(p)
        Next
        Return res
    End Function

    ''' <summary>
    ''' The demurrage shipments of the given client.
    ''' </summary>
    Public Function selectDemurrageShipment(ByVal clientID As Integer) As ArrayList
        Dim all As ArrayList = selectDemurrageShipment()
        If all Is Nothing Then Return Nothing
        Dim res As New ArrayList
        For Each p As package In all
            Dim cl As client = If(p.client, p.norrarix.consignee)
            If cl IsNot Nothing AndAlso cl.clientid = clientID Then res.Add(p)
        Next
        Return res
    End Function

End Class
