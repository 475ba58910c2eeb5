''' <summary>
''' Serializing an instance also serializes the norrarix, employee, User and freightcurrency it
''' holds, so those types must be serializable as well.
''' </summary>
<Serializable()> _
Public Class trackingconsolidation

    ''' <summary>
    ''' Every save method reads norrarixid from this object, and most also read ETA from its
    ''' oceanmaster, so it must be set before any of them is called.
    ''' </summary>
    Private _item As norrarix
    Private _delivered As Boolean
    Private _ManifestSent As Boolean
    ''' <summary>
    ''' A Date field that is never assigned, or that takes the constructor's #12:00:00 AM# default,
    ''' holds Date.MinValue. A time-only VB date literal falls on the first day of year 1. The save
    ''' methods send that value to the stored procedures unchanged.
    ''' </summary>
    Private _DateManifestSent As Date
    Private _PaymentStatus As String
    Private _InternalDORelease As Boolean
    Private _InternalDOReleaseDate As Date
    Private _InternalDOReleaseRemarks As String
    Private _FreightPaid As Boolean
    Private _AdminChargesPaid As Boolean
    Private _DropConfirmed As Boolean
    ''' <summary>
    ''' PickUpType, PickUpLocation, PickUpDate, ETD and the three booking fields are sent only by
    ''' addPickupShipment and editPickUP. Of the two loaders, only selecttrackingPickUp fills them;
    ''' rows from selecttrackingConsolidation keep the constructor defaults.
    ''' </summary>
    Private _PickUpType As String
    Private _PickUpLocation As String
    Private _PickUpDate As Date
    Private _CargoPicked As Boolean
    Private _CargoPickDate As Date
    Private _ETD As Date
    Private _DocsReceived As Boolean
    Private _DateDocsReceived As Date
    ''' <summary>
    ''' DatePaid is sent only by EditFreightChargesPaid and EditPickUpFreightChargesPaid. Both
    ''' select methods load it from the DateChargesPaid column.
    ''' </summary>
    Private _DatePaid As Date

    ''' <summary>
    ''' When saving, User, Employee and FreightCurrency are read only for their ids: userid,
    ''' employeeid and freightcurrencyid. Each method's comment says which of them it needs.
    ''' </summary>
    Private _user As User

    Private _Employee As employee
    Private _ClearingByCompany As Boolean
    Private _ShippingRemarks As String
    Private _TrackingStatus As String
    ''' <summary>
    ''' Both flags start as False here, but the constructor always overwrites them, either with its
    ''' own False defaults or with the values passed in.
    ''' </summary>
    Private _readyforbilling As Boolean = False
    Private _Quotation As Boolean = False
    Private _DateUpdated As Date
    Private _freight As Decimal
    Private _handlingCharges As Decimal
    ''' <summary>
    ''' TotalCharges holds whatever the TotalCharges column loaded. Nothing in this class computes
    ''' it from Freight and HandlingCharges, and no save method sends it.
    ''' </summary>
    Private _totalCharges As Decimal
    Private _FreightCurrency As freightcurrency
    ''' <summary>
    ''' addPickupShipment and editPickUP send LocalAdminChargesPaidAmt, but selecttrackingPickUp
    ''' always loads it as 0. A loaded pickup row saved back therefore sends 0 unless the caller
    ''' assigns a value first.
    ''' </summary>
    Private _LocalAdminChargesPaidAmt As Decimal

    Private _Booked As Boolean
    Private _BookingReference As String
    Private _BookingDate As Date

    Public Property Norrarix() As norrarix
        Get
            Return _item
        End Get
        Set(ByVal Value As norrarix)
            _item = Value
        End Set
    End Property
    Public Property DateManifestSent() As Date
        Get
            Return _DateManifestSent
        End Get
        Set(ByVal Value As Date)
            _DateManifestSent = Value
        End Set
    End Property
    Public Property delivered() As Boolean
        Get
            Return _delivered
        End Get
        Set(ByVal Value As Boolean)
            _delivered = Value
        End Set
    End Property
    Public Property InternalDORelease() As Boolean
        Get
            Return _InternalDORelease
        End Get
        Set(ByVal Value As Boolean)
            _InternalDORelease = Value
        End Set
    End Property
    Public Property InternalDOReleaseDate() As Date
        Get
            Return _InternalDOReleaseDate
        End Get
        Set(ByVal Value As Date)
            _InternalDOReleaseDate = Value
        End Set
    End Property
    Public Property InternalDOReleaseRemarks() As String
        Get
            Return _InternalDOReleaseRemarks
        End Get
        Set(ByVal Value As String)
            _InternalDOReleaseRemarks = Value
        End Set
    End Property
    Public Property FreightPaid() As Boolean
        Get
            Return _FreightPaid
        End Get
        Set(ByVal Value As Boolean)
            _FreightPaid = Value
        End Set
    End Property
    Public Property AdminChargesPaid() As Boolean
        Get
            Return _AdminChargesPaid
        End Get
        Set(ByVal Value As Boolean)
            _AdminChargesPaid = Value
        End Set
    End Property
    Public Property DropConfirmed() As Boolean
        Get
            Return _DropConfirmed
        End Get
        Set(ByVal Value As Boolean)
            _DropConfirmed = Value
        End Set
    End Property
    Public Property CargoPicked() As Boolean
        Get
            Return _CargoPicked
        End Get
        Set(ByVal Value As Boolean)
            _CargoPicked = Value
        End Set
    End Property
    Public Property PaymentStatus() As String
        Get
            Return _PaymentStatus
        End Get
        Set(ByVal Value As String)
            _PaymentStatus = Value
        End Set
    End Property
    Public Property PickUpType() As String
        Get
            Return _PickUpType
        End Get
        Set(ByVal Value As String)
            _PickUpType = Value
        End Set
    End Property
    Public Property DocsReceived() As Boolean
        Get
            Return _DocsReceived
        End Get
        Set(ByVal Value As Boolean)
            _DocsReceived = Value
        End Set
    End Property
    Public Property User() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property
    Public Property PickUpLocation() As String
        Get
            Return _PickUpLocation
        End Get
        Set(ByVal Value As String)
            _PickUpLocation = Value
        End Set
    End Property
    Public Property Employee() As employee
        Get
            Return _Employee
        End Get
        Set(ByVal Value As employee)
            _Employee = Value
        End Set
    End Property

    Public Property ClearingByCompany() As Boolean
        Get
            Return _ClearingByCompany
        End Get
        Set(ByVal Value As Boolean)
            _ClearingByCompany = Value
        End Set
    End Property
    Public Property ShippingRemarks() As String
        Get
            Return _ShippingRemarks
        End Get
        Set(ByVal Value As String)
            _ShippingRemarks = Value
        End Set
    End Property
    Public Property ETD() As Date
        Get
            Return _ETD
        End Get
        Set(ByVal Value As Date)
            _ETD = Value
        End Set
    End Property
    Public Property CargoPickDateXXX() As Date
        Get
            Return _CargoPickDate
        End Get
        Set(ByVal Value As Date)
            _CargoPickDate = Value
        End Set
    End Property
    Public Property DateDocsReceived() As Date
        Get
            Return _DateDocsReceived
        End Get
        Set(ByVal Value As Date)
            _DateDocsReceived = Value
        End Set
    End Property
    ''' <summary>
    ''' Builds "year month monthname" with no zero padding, and MonthName uses the current culture.
    ''' For example, year Y and month 3 give "Y 3 March", and month 11 gives "Y 11 November". As
    ''' text, "Y 11 ..." sorts before "Y 3 ...". An unset DateDocsReceived (Date.MinValue) gives "1
    ''' 1 January".
    ''' </summary>
    Public ReadOnly Property MonthDocsReceived() As String
        Get
            Return DateDocsReceived.Year & " " & DateDocsReceived.Month & " " & MonthName(DateDocsReceived.Month)
        End Get

    End Property
    Public Property TrackingStatus() As String
        Get
            Return _TrackingStatus
        End Get
        Set(ByVal Value As String)
            _TrackingStatus = Value
        End Set
    End Property
    Public Property ManifestSent() As Boolean
        Get
            Return _ManifestSent

        End Get
        Set(ByVal Value As Boolean)
            _ManifestSent = Value
        End Set
    End Property
    Public Property Readyforbilling() As Boolean
        Get
            Return _readyforbilling
        End Get
        Set(ByVal Value As Boolean)
            _readyforbilling = Value
        End Set
    End Property
    Public Property Quotation() As Boolean
        Get
            Return _Quotation
        End Get
        Set(ByVal Value As Boolean)
            _Quotation = Value
        End Set
    End Property
    Public Property DateUpdated() As Date
        Get
            Return _DateUpdated
        End Get
        Set(ByVal Value As Date)
            _DateUpdated = Value
        End Set
    End Property

    Public Property Freight() As Decimal
        Get
            Return _freight
        End Get
        Set(ByVal Value As Decimal)
            _freight = Value
        End Set
    End Property

    Public Property HandlingCharges() As Decimal
        Get
            Return _handlingCharges
        End Get
        Set(ByVal Value As Decimal)
            _handlingCharges = Value
        End Set
    End Property
    Public Property TotalCharges() As Decimal
        Get
            Return _totalCharges
        End Get
        Set(ByVal Value As Decimal)
            _totalCharges = Value
        End Set
    End Property
    Public Property FreightCurrency() As freightcurrency
        Get
            Return _FreightCurrency
        End Get
        Set(ByVal Value As freightcurrency)
            _FreightCurrency = Value
        End Set
    End Property
    Public Property PickUpDate() As Date
        Get
            Return _PickUpDate
        End Get
        Set(ByVal Value As Date)
            _PickUpDate = Value
        End Set
    End Property


    Public Property DatePaid() As Date
        Get
            Return _DatePaid
        End Get
        Set(ByVal Value As Date)
            _DatePaid = Value
        End Set
    End Property
    Public Property LocalAdminChargesPaidAmt() As Decimal
        Get
            Return _LocalAdminChargesPaidAmt
        End Get
        Set(ByVal Value As Decimal)
            _LocalAdminChargesPaidAmt = Value
        End Set
    End Property
    Public Property Booked() As Boolean
        Get
            Return _Booked
        End Get
        Set(ByVal Value As Boolean)
            _Booked = Value
        End Set
    End Property
    Public Property BookingReference() As String
        Get
            Return _BookingReference
        End Get
        Set(ByVal Value As String)
            _BookingReference = Value
        End Set
    End Property
    Public Property BookingDate() As Date
        Get
            Return _BookingDate
        End Get
        Set(ByVal Value As Date)
            _BookingDate = Value
        End Set
    End Property
    ''' <summary>
    ''' Every parameter is optional, so callers pass by name only what they have. Reference
    ''' parameters default to Nothing, strings to "", decimals to 0 and dates to Date.MinValue.
    ''' </summary>
    Public Sub New(
            Optional pNorrarix As norrarix = Nothing, Optional pEmployee As employee = Nothing, Optional pDocsReceived As Boolean = False,
            Optional pDateDocsReceived As Date = #12:00:00 AM#, Optional pManifestSent As Boolean = False,
            Optional pDateManifestSent As Date = #12:00:00 AM#, Optional pInternalDOReleaseDate As Date = #12:00:00 AM#,
            Optional pInternalDORelease As Boolean = False, Optional pInternalDOReleaseRemarks As String = "",
            Optional pFreightPaid As Boolean = False, Optional pAdminChargesPaid As Boolean = False,
            Optional pDropConfirmed As Boolean = False, Optional pCargoPicked As Boolean = False, Optional pPaymentStatus As String = "",
            Optional pPickUpType As String = "", Optional pUser As User = Nothing,
            Optional pPickUpLocation As String = "",
            Optional pClearingByCompany As Boolean = False,
            Optional pShippingRemarks As String = "",
            Optional pETD As Date = #12:00:00 AM#,
            Optional pCargoPickDate As Date = #12:00:00 AM#,
            Optional pTrackingStatus As String = "",
            Optional pReadyForBilling As Boolean = False,
            Optional pQuotationSent As Boolean = False,
            Optional pDateUpdated As Date = #12:00:00 AM#,
            Optional pFreightAmount As Decimal = 0, Optional pHandlingCharges As Decimal = 0,
            Optional pTotalCharges As Decimal = 0,
            Optional pFreightCurrency As freightcurrency = Nothing,
            Optional pPickupDate As Date = #12:00:00 AM#, Optional pDatePaid As Date = #12:00:00 AM#,
            Optional pLocalAdminChargesPaidAmt As Decimal = 0, Optional pBooked As Boolean = False,
            Optional pBookingReference As String = "", Optional pBookingDate As Date = #12:00:00 AM#)
        ' Values are stored through the property setters, which only assign their fields, so the
        ' order of these assignments has no effect.
        BookingDate = pBookingDate
        BookingReference = pBookingReference
        PickUpDate = pPickupDate
        ' When pNorrarix is left out, Norrarix is Nothing. Every method that reads
        ' Norrarix.norrarixid then fails inside its Try. The objects built by
        ' SelectConsoTrackingStatus are in this state.
        Norrarix = pNorrarix
        ManifestSent = pManifestSent
        DateManifestSent = pDateManifestSent
        InternalDORelease = pInternalDORelease
        DateUpdated = pDateUpdated
        Quotation = pQuotationSent
        Readyforbilling = pReadyForBilling
        FreightCurrency = pFreightCurrency
        FreightPaid = pFreightPaid
        Me.Freight = pFreightAmount
        TotalCharges = pTotalCharges
        HandlingCharges = pHandlingCharges
        InternalDOReleaseDate = pInternalDOReleaseDate
        InternalDOReleaseRemarks = pInternalDOReleaseRemarks
        AdminChargesPaid = pAdminChargesPaid
        DropConfirmed = pDropConfirmed
        CargoPicked = pCargoPicked
        PaymentStatus = pPaymentStatus
        PickUpType = pPickUpType
        DocsReceived = pDocsReceived
        User = pUser
        Employee = pEmployee
        PickUpLocation = pPickUpLocation
        ClearingByCompany = pClearingByCompany
        ShippingRemarks = pShippingRemarks
        ETD = pETD
        TrackingStatus = pTrackingStatus
        DateDocsReceived = pDateDocsReceived
        DatePaid = pDatePaid
        LocalAdminChargesPaidAmt = pLocalAdminChargesPaidAmt
        Booked = pBooked
    End Sub

    ''' <summary>
    ''' Passes this object's tracking state to the addFreeHandShipment stored procedure, taking ids
    ''' from Norrarix, Employee, User and FreightCurrency. It returns True once the procedure has
    ''' run, and False after any exception. When connect() returns False it also yields False,
    ''' because the function ends without a Return and a Boolean function's default result is False.
    ''' </summary>
    Public Function addFreeHandShipment() As Boolean
        ' The command is created before the Try so that the Finally block can close its connection
        ' and dispose it on every path.
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Because the command type is StoredProcedure, each parameter name below must
                    ' match a parameter declared by the procedure. AddWithValue infers each
                    ' parameter's type from the .NET type of the value it is given.
                    .CommandText = "addFreeHandShipment"

                    .Parameters.AddWithValue("pNorrarixID", Norrarix.norrarixid)
                    .Parameters.AddWithValue("pEmployeeID", Employee.employeeid)
                    .Parameters.AddWithValue("pAdminChargesPaid", AdminChargesPaid)
                    .Parameters.AddWithValue("pInternalDORelease", InternalDORelease)
                    .Parameters.AddWithValue("pDocsReceived", DocsReceived)
                    .Parameters.AddWithValue("pDateDocsreceived", DateDocsReceived)
                    .Parameters.AddWithValue("pTrackingStatus", TrackingStatus)
                    .Parameters.AddWithValue("pManifestSent", ManifestSent)
                    .Parameters.AddWithValue("pDateManifestSent", DateManifestSent)
                    .Parameters.AddWithValue("pInternalDOReleaseDate", InternalDOReleaseDate)
                    ' ETA is taken from the linked master record, not from this object, so
                    ' Norrarix.oceanmaster must be set. A missing Norrarix, oceanmaster,
                    ' Employee, User or FreightCurrency raises NullReferenceException, which the
                    ' Catch shows in a MsgBox and turns into False.
                    .Parameters.AddWithValue("pETA", Norrarix.oceanmaster.eta)
                    .Parameters.AddWithValue("pShippingRemarks", ShippingRemarks)
                    .Parameters.AddWithValue("pUserID", Me.User.userid)
                    .Parameters.AddWithValue("pCompanyClearing", ClearingByCompany)
                    .Parameters.AddWithValue("pQuotation", Quotation)
                    .Parameters.AddWithValue("pReadyForBilling", Readyforbilling)
                    .Parameters.AddWithValue("pDateUpdated", DateUpdated)
                    .Parameters.AddWithValue("pFreightAmount", Me.Freight)
                    .Parameters.AddWithValue("pHandlingCharges", HandlingCharges)
                    ' Only FreightCurrency's id is sent here. The currency symbol that the loaders
                    ' fill is not used by any save method.
                    .Parameters.AddWithValue("pCurrencyID", FreightCurrency.freightcurrencyid)
                    .ExecuteNonQuery()
                    ' True means only that the procedure ran without an exception. The row count
                    ' returned by ExecuteNonQuery is not checked, so a call that changes no rows
                    ' still returns True.
                    Return True
                End With
            End If
        Catch ex As Exception
            ' MsgBox is modal, so the caller receives False only after the user closes the box.
            MsgBox(ex.Message)
            Return False
        Finally
            ' cmd.Connection is still Nothing when connect() returned False, which is why it is
            ' checked. On both the success path and the error path, the connection is closed here.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Follows the same pattern as addFreeHandShipment, but calls addPickupShipment with 30
    ''' parameters. It adds the pickup, booking, ETD, Booked and LocalAdminChargesPaidAmt values.
    ''' Norrarix (with its oceanmaster), Employee, User and FreightCurrency must all be set.
    ''' </summary>
    Public Function addPickupShipment() As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addPickupShipment"

                    .Parameters.AddWithValue("pNorrarixID", Norrarix.norrarixid)
                    .Parameters.AddWithValue("pEmployeeID", Employee.employeeid)

                    .Parameters.AddWithValue("pDropConfirmed", DropConfirmed)
                    .Parameters.AddWithValue("pPickUpType", PickUpType)
                    .Parameters.AddWithValue("pCargoPicked", CargoPicked)

                    .Parameters.AddWithValue("pPickUpLocation", PickUpLocation)
                    .Parameters.AddWithValue("pPickUpDate", PickUpDate)
                    .Parameters.AddWithValue("pETA", Norrarix.oceanmaster.eta)
                    .Parameters.AddWithValue("pBookingDate", BookingDate)
                    .Parameters.AddWithValue("pAdminChargesPaid", AdminChargesPaid)
                    .Parameters.AddWithValue("pInternalDORelease", InternalDORelease)
                    .Parameters.AddWithValue("pDocsReceived", DocsReceived)
                    .Parameters.AddWithValue("pDateDocsreceived", DateDocsReceived)
                    ' TrackingStatus goes out here as pPickUpStatus, and Quotation goes out below
                    ' as pQuotationSent. The free-hand procedures use pTrackingStatus and
                    ' pQuotation instead. Each name must match the procedure it is sent to.
                    .Parameters.AddWithValue("pPickUpStatus", TrackingStatus)
                    .Parameters.AddWithValue("pManifestSent", ManifestSent)
                    .Parameters.AddWithValue("pDateManifestSent", DateManifestSent)
                    .Parameters.AddWithValue("pInternalDOReleaseDate", InternalDOReleaseDate)
                    .Parameters.AddWithValue("pShippingRemarks", ShippingRemarks)
                    .Parameters.AddWithValue("pUserID", Me.User.userid)
                    .Parameters.AddWithValue("pCompanyClearing", ClearingByCompany)
                    .Parameters.AddWithValue("pQuotationSent", Quotation)
                    .Parameters.AddWithValue("pReadyForBilling", Readyforbilling)
                    .Parameters.AddWithValue("pDateUpdated", DateUpdated)
                    .Parameters.AddWithValue("pFreightAmount", Me.Freight)
                    .Parameters.AddWithValue("pHandlingCharges", HandlingCharges)
                    .Parameters.AddWithValue("pCurrencyID", FreightCurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pLocalAdminChargesPaidAmt", LocalAdminChargesPaidAmt)
                    .Parameters.AddWithValue("pETD", ETD)
                    .Parameters.AddWithValue("pBooked", Booked)
                    .Parameters.AddWithValue("pBookingReference", BookingReference)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Sends to editFreeHandShipment the 20 values that addFreeHandShipment sends, under the same
    ''' names, except that TrackingStatus and ShippingRemarks are upper-cased first. For example,
    ''' "in transit" is stored as "IN TRANSIT". It needs the same references as the add method.
    ''' </summary>
    Public Function EditFreeHandShipment() As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editFreeHandShipment"

                    .Parameters.AddWithValue("pNorrarixID", Norrarix.norrarixid)
                    .Parameters.AddWithValue("pEmployeeID", Employee.employeeid)
                    .Parameters.AddWithValue("pDocsReceived", DocsReceived)
                    .Parameters.AddWithValue("pDateDocsreceived", DateDocsReceived)
                    .Parameters.AddWithValue("pAdminChargesPaid", AdminChargesPaid)
                    ' ToUpper follows the current culture. If TrackingStatus (or ShippingRemarks
                    ' below) has been set to Nothing explicitly, ToUpper throws
                    ' NullReferenceException, and the Catch turns that into False. The
                    ' constructor's "" default never throws.
                    .Parameters.AddWithValue("pTrackingStatus", TrackingStatus.ToUpper)
                    .Parameters.AddWithValue("pManifestSent", ManifestSent)
                    .Parameters.AddWithValue("pDateManifestSent", DateManifestSent)
                    .Parameters.AddWithValue("pInternalDORelease", InternalDORelease)
                    .Parameters.AddWithValue("pInternalDOReleaseDate", InternalDOReleaseDate)
                    .Parameters.AddWithValue("pETA", Norrarix.oceanmaster.eta)
                    .Parameters.AddWithValue("pUserID", Me.User.userid)
                    .Parameters.AddWithValue("pCompanyClearing", ClearingByCompany)
                    .Parameters.AddWithValue("pQuotation", Quotation)
                    .Parameters.AddWithValue("pShippingRemarks", ShippingRemarks.ToUpper)
                    .Parameters.AddWithValue("pReadyForBilling", Readyforbilling)
                    .Parameters.AddWithValue("pDateUpdated", DateUpdated)
                    .Parameters.AddWithValue("pFreightAmount", Me.Freight)
                    .Parameters.AddWithValue("pHandlingCharges", HandlingCharges)
                    .Parameters.AddWithValue("pCurrencyID", FreightCurrency.freightcurrencyid)
                    .ExecuteNonQuery()
                    Return True

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' A narrow update that sends only the house id, AdminChargesPaid, the upper-cased
    ''' TrackingStatus, the user id, DateUpdated and DatePaid. Only Norrarix and User must be set;
    ''' Employee, FreightCurrency and Norrarix.oceanmaster are not read.
    ''' </summary>
    Public Function EditFreightChargesPaid() As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EditFreightChargesPaid"
                    .Parameters.AddWithValue("pNorrarixID", Norrarix.norrarixid)

                    .Parameters.AddWithValue("pAdminChargesPaid", AdminChargesPaid)

                    ' The status is upper-cased, so a status of "paid" would be stored as "PAID",
                    ' the same as in EditFreeHandShipment.
                    .Parameters.AddWithValue("pTrackingStatus", TrackingStatus.ToUpper)
                    .Parameters.AddWithValue("pUserID", Me.User.userid)

                    .Parameters.AddWithValue("pDateUpdated", DateUpdated)
                    .Parameters.AddWithValue("pDatePaid", DatePaid)

                    .ExecuteNonQuery()

                    Return True

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Sends exactly the same six parameters as EditFreightChargesPaid, under the same names. The
    ''' only difference is the procedure name, so choosing between the two methods is what picks the
    ''' procedure.
    ''' </summary>
    Public Function EditPickUpFreightChargesPaid() As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EditPickUpFreightChargesPaid"
                    .Parameters.AddWithValue("pNorrarixID", Norrarix.norrarixid)

                    .Parameters.AddWithValue("pAdminChargesPaid", AdminChargesPaid)

                    .Parameters.AddWithValue("pTrackingStatus", TrackingStatus.ToUpper)
                    .Parameters.AddWithValue("pUserID", Me.User.userid)

                    .Parameters.AddWithValue("pDateUpdated", DateUpdated)
                    .Parameters.AddWithValue("pDatePaid", DatePaid)

                    .ExecuteNonQuery()

                    Return True

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Runs the rptInvoiceDeliveredStatus procedure with the house id passed as phouseid. Because
    ''' it uses ExecuteNonQuery, any rows the procedure returns are not read. Only Norrarix must be
    ''' set.
    ''' </summary>
    Public Function addInvoiceDeliver() As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "rptInvoiceDeliveredStatus"
                    .Parameters.AddWithValue("phouseid", Norrarix.norrarixid)
                    .ExecuteNonQuery()

                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Reads only its argument and shared connection state, never this instance's fields, so any
    ''' instance can call it. It returns an ArrayList with one object per row, which is empty when
    ''' no rows match. It returns Nothing when connect() returns False or an exception occurs, so
    ''' callers must check for Nothing before iterating.
    ''' </summary>
    Public Function selecttrackingConsolidation(ByVal pitemid As Integer) As ArrayList
        Dim dr As MySql.Data.MySqlClient.MySqlDataReader
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selecttrackingconsolidation"
                    ' The argument is an norrarix id, so the list holds the tracking rows for
                    ' that one house.
                    .Parameters.AddWithValue("pNorrarixID", pitemid)
                    ' The reader holds the connection until it is closed, so every row is read
                    ' into the list before the connection is closed.
                    dr = .ExecuteReader()

                    Dim records As New ArrayList
                    Do While dr.Read
                        ' A NULL in any column read here makes CDate, CBool, CDec or CStr throw.
                        ' The Catch shows the message and the call returns Nothing, so one NULL
                        ' loses every row. Only norrarixid, the three employee name columns and
                        ' CurrencySymbol fill the nested objects; their other arguments are
                        ' constants, and User is built entirely from constants.
                        Dim ocean = New trackingconsolidation(
                            pNorrarix:=New norrarix(CInt(dr.Item("norrarixid")), Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing),
                            pEmployee:=New employee(0, CStr(dr.Item("employeename")), "", "", "", "", "", Nothing, Nothing, "", CStr(dr.Item("employeeLastName")), CStr(dr.Item("employeeMiddleName")), "", "", "", "", "", "", Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing, "", "ON DUTY", Nothing, Date.MinValue, "", Date.MinValue, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False),
                            pDocsReceived:=CBool(dr.Item("DocsReceived")),
                            pDateDocsReceived:=CDate(dr.Item("DateDocsReceived")),
                            pManifestSent:=CBool(dr.Item("ManifestSent")),
                            pDateManifestSent:=CDate(dr.Item("DateManifestSent")),
                            pInternalDOReleaseDate:=CDate(dr.Item("InternalDOReleaseDate")),
                            pInternalDORelease:=CBool(dr.Item("InternalDORelease")),
                            pAdminChargesPaid:=CBool(dr.Item("AdminChargesPaid")),
                            pUser:=New User(0, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False),
                            pClearingByCompany:=CBool(dr.Item("ClearingByCompany")),
                            pShippingRemarks:=CStr(dr.Item("ShippingRemarks")),
                            pTrackingStatus:=CStr(dr.Item("ConsoStatus")),
                            pReadyForBilling:=CBool(dr.Item("ReadyForBilling")),
                            pQuotationSent:=CBool(dr.Item("QuotationSent")),
                            pDateUpdated:=CDate(dr.Item("DateUpdated")),
                            pFreightAmount:=CDec(dr.Item("FreightAmount")),
                            pHandlingCharges:=CDec(dr.Item("HandlingCharges")),
                            pTotalCharges:=CDec(dr.Item("TotalCharges")),
                            pFreightCurrency:=New freightcurrency(0, "", 0D, CStr(dr.Item("CurrencySymbol")), Nothing, Date.MinValue, "", ""),
                            pDatePaid:=CDate(dr.Item("DateChargesPaid")))
                        ' Rows built here keep the pickup fields, ETD, booking fields and
                        ' LocalAdminChargesPaidAmt at their constructor defaults. Nothing from the
                        ' row reaches Norrarix.oceanmaster, User, or the ids of Employee and
                        ' FreightCurrency. The caller must set these before passing the object to
                        ' a save method that reads them.
                        records.Add(ocean)
                    Loop

                    ' The reader is closed before the connection. The Finally block still runs
                    ' after the Return below and closes the connection again.
                    dr.Close()
                    .Connection.Close()
                    Return records
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Has the same contract as selecttrackingConsolidation: a list, an empty list, or Nothing, and
    ''' it uses only its argument. It calls selecttrackingPickUp and also fills the pickup, ETD and
    ''' booking fields. The rule that one NULL column loses every row applies here as well,
    ''' including to the extra columns.
    ''' </summary>
    Public Function selecttrackingPickUp(ByVal pitemid As Integer) As ArrayList
        Dim dr As MySql.Data.MySqlClient.MySqlDataReader
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selecttrackingPickUp"
                    ' pitemid is the house id, sent under the same pNorrarixID name the
                    ' consolidation loader uses.
                    .Parameters.AddWithValue("pNorrarixID", pitemid)
                    dr = .ExecuteReader()

                    Dim records As New ArrayList
                    Do While dr.Read
                        ' The PickUpDate column is read twice and supplies both pCargoPickDate and
                        ' pPickupDate. LocalAdminChargesPaidAmt is fixed at 0 rather than read
                        ' from the row.
                        Dim ocean = New trackingconsolidation(
                            pNorrarix:=New norrarix(CInt(dr.Item("norrarixid")), Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing),
                            pEmployee:=New employee(0, CStr(dr.Item("employeename")), "", "", "", "", "", Nothing, Nothing, "", CStr(dr.Item("employeeLastName")), CStr(dr.Item("employeeMiddleName")), "", "", "", "", "", "", Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing, "", "ON DUTY", Nothing, Date.MinValue, "", Date.MinValue, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False),
                            pDocsReceived:=CBool(dr.Item("DocsReceived")),
                            pDateDocsReceived:=CDate(dr.Item("DateDocsReceived")),
                            pManifestSent:=CBool(dr.Item("ManifestSent")),
                            pDateManifestSent:=CDate(dr.Item("DateManifestSent")),
                            pInternalDOReleaseDate:=CDate(dr.Item("InternalDOReleaseDate")),
                            pInternalDORelease:=CBool(dr.Item("InternalDORelease")),
                            pAdminChargesPaid:=CBool(dr.Item("AdminChargesPaid")),
                            pDropConfirmed:=CBool(dr.Item("DropConfirmed")),
                            pCargoPicked:=CBool(dr.Item("CargoPicked")),
                            pPickUpType:=CStr(dr.Item("PickUpType")),
                            pUser:=New User(0, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False),
                            pPickUpLocation:=CStr(dr.Item("PickUpLocation")),
                            pClearingByCompany:=CBool(dr.Item("ClearingByCompany")),
                            pShippingRemarks:=CStr(dr.Item("ShippingRemarks")),
                            pETD:=CDate(dr.Item("ETD")),
                            pCargoPickDate:=CDate(dr.Item("PickUpDate")),
                            pTrackingStatus:=CStr(dr.Item("ConsoStatus")),
                            pReadyForBilling:=CBool(dr.Item("ReadyForBilling")),
                            pQuotationSent:=CBool(dr.Item("QuotationSent")),
                            pDateUpdated:=CDate(dr.Item("DateUpdated")),
                            pFreightAmount:=CDec(dr.Item("FreightAmount")),
                            pHandlingCharges:=CDec(dr.Item("HandlingCharges")),
                            pTotalCharges:=CDec(dr.Item("TotalCharges")),
                            pFreightCurrency:=New freightcurrency(0, "", 0D, CStr(dr.Item("CurrencySymbol")), Nothing, Date.MinValue, "", ""),
                            pPickupDate:=CDate(dr.Item("PickUpDate")),
                            pDatePaid:=CDate(dr.Item("DateChargesPaid")),
                            pLocalAdminChargesPaidAmt:=0,
                            pBooked:=CBool(dr.Item("Booked")),
                            pBookingReference:=CStr(dr.Item("BookingReference")),
                            pBookingDate:=CDate(dr.Item("BookingDate")))
                        records.Add(ocean)
                    Loop
                    dr.Close()
                    .Connection.Close()
                    Return records
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends to editTrackingPickUp the same 30 parameters, under the same names, that
    ''' addPickupShipment sends. Unlike the add methods, it shows no message: any exception only
    ''' returns False, so the caller is the only place a failure can be reported. It also returns
    ''' False when connect() returns False.
    ''' </summary>
    Public Function editPickUP() As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editTrackingPickUp"

                    .Parameters.AddWithValue("pNorrarixID", Norrarix.norrarixid)
                    .Parameters.AddWithValue("pEmployeeID", Employee.employeeid)

                    .Parameters.AddWithValue("pDropConfirmed", DropConfirmed)
                    .Parameters.AddWithValue("pPickUpType", PickUpType)
                    .Parameters.AddWithValue("pCargoPicked", CargoPicked)

                    .Parameters.AddWithValue("pPickUpLocation", PickUpLocation)
                    .Parameters.AddWithValue("pPickUpDate", PickUpDate)
                    .Parameters.AddWithValue("pETA", Norrarix.oceanmaster.eta)
                    .Parameters.AddWithValue("pBookingDate", BookingDate)
                    .Parameters.AddWithValue("pAdminChargesPaid", AdminChargesPaid)
                    .Parameters.AddWithValue("pInternalDORelease", InternalDORelease)
                    .Parameters.AddWithValue("pDocsReceived", DocsReceived)
                    .Parameters.AddWithValue("pDateDocsreceived", DateDocsReceived)
                    .Parameters.AddWithValue("pPickUpStatus", TrackingStatus)
                    .Parameters.AddWithValue("pManifestSent", ManifestSent)
                    .Parameters.AddWithValue("pDateManifestSent", DateManifestSent)
                    .Parameters.AddWithValue("pInternalDOReleaseDate", InternalDOReleaseDate)
                    .Parameters.AddWithValue("pShippingRemarks", ShippingRemarks)
                    .Parameters.AddWithValue("pUserID", Me.User.userid)
                    .Parameters.AddWithValue("pCompanyClearing", ClearingByCompany)
                    .Parameters.AddWithValue("pQuotationSent", Quotation)
                    .Parameters.AddWithValue("pReadyForBilling", Readyforbilling)
                    .Parameters.AddWithValue("pDateUpdated", DateUpdated)
                    .Parameters.AddWithValue("pFreightAmount", Me.Freight)
                    .Parameters.AddWithValue("pHandlingCharges", HandlingCharges)
                    .Parameters.AddWithValue("pCurrencyID", FreightCurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pLocalAdminChargesPaidAmt", LocalAdminChargesPaidAmt)
                    .Parameters.AddWithValue("pETD", ETD)
                    .Parameters.AddWithValue("pBooked", Booked)
                    .Parameters.AddWithValue("pBookingReference", BookingReference)
                    .ExecuteNonQuery()
                    ' The connection is closed here on success and closed again in Finally.
                    .Connection.Close()
                    Return True

                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Updates only the CargoPicked flag, passing the house id under the name pitemid, so only
    ''' Norrarix must be set. Errors and a failed connect() return False without a message.
    ''' </summary>
    Public Function editReleaseShipmentCargoPicked() As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editReleaseShipmentCargoPicked"

                    .Parameters.AddWithValue("pitemid", Norrarix.norrarixid)
                    .Parameters.AddWithValue("pCargoPicked", CargoPicked)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True

                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Reads only TrackingStatus, so it works on an object built with just pTrackingStatus, like
    ''' the ones SelectConsoTrackingStatus returns. The status is sent as given, not upper-cased as
    ''' the Edit methods do. Failures return False without a message.
    ''' </summary>
    Public Function AddConsoTrackingStatus() As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddConsoTrackingStatus"

                    .Parameters.AddWithValue("pTrackingStatus", TrackingStatus)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True

                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' del is passed through unchanged as pDel, and what it changes is decided by the procedure.
    ''' Apart from del, only TrackingStatus is read, so no Norrarix, Employee or User is needed.
    ''' </summary>
    Public Function DeleteConsoTrackingStatus(del As Boolean) As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "DeleteConsoTrackingStatus"

                    .Parameters.AddWithValue("pTrackingStatus", TrackingStatus)
                    .Parameters.AddWithValue("pDel", del)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True

                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Reads the trackingConsoStatus table with a fixed SQL text command instead of a stored
    ''' procedure, so it sends no parameters. Of the columns returned by Select *, only
    ''' trackingStatus is used. It returns Nothing when connect() fails or on any exception.
    ''' </summary>
    Public Function SelectConsoTrackingStatus() As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                Dim dr As MySql.Data.MySqlClient.MySqlDataReader
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "Select * from trackingConsoStatus"
                    dr = .ExecuteReader()
                    Dim records As New ArrayList
                    Do While dr.Read
                        ' Each object holds only TrackingStatus and leaves every other member at
                        ' its default, with Norrarix Nothing. Save methods that read Norrarix
                        ' therefore fail on these objects. A NULL trackingStatus makes CStr throw,
                        ' and the whole call then returns Nothing.
                        Dim ocean = New trackingconsolidation(pTrackingStatus:=CStr(dr.Item("trackingStatus")))
                        records.Add(ocean)
                    Loop
                    dr.Close()
                    .Connection.Close()
                    Return records
                End With
            End If


        Catch ex As Exception
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs deletetrackingidf for the house id and reports the outcome as an Integer rather than a
    ''' Boolean: 1 after the procedure runs, 0 on every other path. Only Norrarix must be set.
    ''' </summary>
    Public Function deletetrackingidf() As Integer

        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Try

            If connect() = True Then


                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletetrackingidf"
                    .Parameters.AddWithValue("pitemid", Norrarix.norrarixid)
                    .ExecuteNonQuery()
                    .Connection.Close()

                    Return 1
                End With

            End If
        Catch OurException As MySql.Data.MySqlClient.MySqlException

            If OurException.Number = 1451 Then
                MsgBox("trackingidf in use", MsgBoxStyle.Critical, "Cannot delete")
            End If
        Catch ex As Exception
            ' Any exception that is not a MySqlException, such as a missing Norrarix, shows its
            ' message in an exclamation box and returns 0.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
        ' Reached when connect() returns False or after a MySqlException, and returns 0 in both
        ' cases.
        Return 0
    End Function

End Class
