' Holds one export container's tracking record and moves it to and from MySQL through stored
' procedures. The record has a status text, remarks, who updated it and when, and a run of stage
' flags with their dates. Each save method reads the container, norrarix and user IDs from the
' nested objects and sends only the fields of its own stage, so a full record is written by three
' calls that each also carry the shared status, remarks and update date. The select methods build
' instances from reader rows and fill the nested objects with only an ID or a few display values.
' Every database method opens the shared _cn through connect() and closes that connection and
' disposes the command in its Finally block.
Imports System.Globalization
Imports MySql.Data.MySqlClient
''' <summary>
''' Binary serialization of an instance also serializes the referenced shipmentcontainer, norrarix
''' and User, so those types must be serializable too.
''' </summary>
<Serializable>
Public Class trackingcontainerexport
    ''' <summary>
    ''' The save and delete methods read only the IDs of these three nested objects, so a stub that
    ''' carries just the ID, as the select methods build, is enough for writing.
    ''' </summary>
    Private _shipmentContainer As shipmentcontainer
    Private _norrarix As norrarix
    ''' <summary>
    ''' Kept in upper case, because both the setter and the getter of containerStatus call ToUpper
    ''' on it.
    ''' </summary>
    Private _containerStatus As String
    Private _ContainerRemarks As String
    ''' <summary>
    ''' These False initializers never survive construction, because the only constructor assigns
    ''' every property from its optional arguments, and those default to False as well.
    ''' </summary>
    Private _QuotationSent As Boolean = False
    ''' <summary>
    ''' A Date field, so when Nothing is passed for it, it holds Date.MinValue (year 1) rather than
    ''' an empty value, and that is what gets sent to the database.
    ''' </summary>
    Private _dateUpdated As Date
    Private _user As User
    Private _transportToTerminal As Boolean
    Private _CustomRelease As Boolean = False
    Private _GateOpened As Boolean = False

    ''' <summary>
    ''' Written only by the terminal stage save, and read back only by
    ''' selecttrackingContainerExportTerminal.
    ''' </summary>
    Private _DateGateOpened As Date

    Private _EvacuatedToShipside As Boolean = False
    Private _DateEvacuated As Date
    Private _TerminalChargesPaid As Boolean = False
    ''' <summary>
    ''' Exposed as ShipLoaded, sent as the parameter pLoaded and read back from the column Loaded,
    ''' so a rename has to cover all three.
    ''' </summary>
    Private _Loaded As Boolean = False
    Private _InvoiceRaised As Boolean = False
    Private _ShippingLineChargesPaid As Boolean = False
    Private _OBLGenerated As Boolean = False
    Private _ReadyForBilling As Boolean = False
    Private _VesselDeparture As Boolean = False
    Private _VesselDepartureDate As Date

    Public Property mynorrarix() As norrarix
        Get
            Return _norrarix
        End Get

        Set(ByVal value As norrarix)
            _norrarix = value
        End Set
    End Property

    ''' <summary>
    ''' The value must not be Nothing, because ToUpper is called on it in both directions. Under the
    ''' current culture, for example, "gate out" is stored and returned as "GATE OUT".
    ''' </summary>
    Public Property containerStatus() As String
        Get
            Return _containerStatus.ToUpper
        End Get
        Set(ByVal value As String)
            _containerStatus = value.ToUpper
        End Set
    End Property
    ''' <summary>
    ''' Stored exactly as given. The add methods uppercase it only when they send it, while
    ''' edittrackingContainerExport sends it unchanged.
    ''' </summary>
    Public Property ContainerRemarks() As String
        Get
            Return _ContainerRemarks
        End Get
        Set(ByVal value As String)
            _ContainerRemarks = value
        End Set
    End Property
    Public Property DateUpdated() As Date
        Get
            Return _dateUpdated
        End Get
        Set(ByVal value As Date)
            _dateUpdated = value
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
    Public Property ShipmentContainer() As shipmentcontainer
        Get
            Return _shipmentContainer
        End Get
        Set(ByVal value As shipmentcontainer)
            _shipmentContainer = value
        End Set
    End Property
    Public Property QuotationSent() As Boolean
        Get
            Return _QuotationSent
        End Get
        Set(ByVal value As Boolean)
            _QuotationSent = value
        End Set
    End Property
    Public Property TransportToTerminal() As Boolean
        Get
            Return _transportToTerminal
        End Get
        Set(ByVal value As Boolean)
            _transportToTerminal = value
        End Set
    End Property
    Public Property CustomRelease() As Boolean
        Get
            Return _CustomRelease
        End Get
        Set(ByVal value As Boolean)
            _CustomRelease = value
        End Set
    End Property
    Public Property GateOpened() As Boolean
        Get
            Return _GateOpened
        End Get
        Set(ByVal value As Boolean)
            _GateOpened = value
        End Set
    End Property
    Public Property DateGateOpened() As Date
        Get
            Return _DateGateOpened
        End Get
        Set(ByVal value As Date)
            _DateGateOpened = value
        End Set
    End Property
    Public Property EvacuatedToShipside() As Boolean
        Get
            Return _EvacuatedToShipside
        End Get
        Set(ByVal value As Boolean)
            _EvacuatedToShipside = value
        End Set
    End Property
    Public Property TerminalChargesPaid() As Boolean
        Get
            Return _TerminalChargesPaid
        End Get
        Set(ByVal value As Boolean)
            _TerminalChargesPaid = value
        End Set
    End Property
    ''' <summary>
    ''' Backed by _Loaded. The property name, the field name and the database names all differ.
    ''' </summary>
    Public Property ShipLoaded() As Boolean
        Get
            Return _Loaded
        End Get
        Set(ByVal value As Boolean)
            _Loaded = value
        End Set
    End Property
    Public Property InvoiceRaised() As Boolean
        Get
            Return _InvoiceRaised
        End Get
        Set(ByVal value As Boolean)
            _InvoiceRaised = value
        End Set
    End Property
    Public Property ShippingLineChargesPaid() As Boolean
        Get
            Return _ShippingLineChargesPaid
        End Get
        Set(ByVal value As Boolean)
            _ShippingLineChargesPaid = value
        End Set
    End Property
    Public Property OBLGenerated() As Boolean
        Get
            Return _OBLGenerated
        End Get
        Set(ByVal value As Boolean)
            _OBLGenerated = value
        End Set
    End Property
    Public Property ReadyForBilling() As Boolean
        Get
            Return _ReadyForBilling
        End Get
        Set(ByVal value As Boolean)
            _ReadyForBilling = value
        End Set
    End Property
    Public Property VesselDeparture() As Boolean
        Get
            Return _VesselDeparture
        End Get
        Set(ByVal value As Boolean)
            _VesselDeparture = value
        End Set
    End Property
    Public Property VesselDepartureDate() As Date
        Get
            Return _VesselDepartureDate
        End Get
        Set(ByVal value As Date)
            _VesselDepartureDate = value
        End Set
    End Property
    Public Property DateEvacuated() As Date
        Get
            Return _DateEvacuated
        End Get
        Set(ByVal value As Date)
            _DateEvacuated = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, and callers in this class pass them by position, so the order of
    ''' parameters matters. After pVesselDeparture the order runs pVesselDepartureDate,
    ''' pReadyForBilling, pDateEvacuated, which is not the order of the properties.
    ''' pTransferToTerminal feeds TransportToTerminal. Date arguments left as Nothing become
    ''' Date.MinValue.
    ''' </summary>
    Sub New(Optional pShipmentContainer As shipmentcontainer = Nothing, Optional pcontainerStatus As String = "", Optional pnorrarix As norrarix = Nothing, Optional pContainerRemarks As String = "", Optional pDateUpdated As Date = Nothing, Optional pUser As User = Nothing,
                   Optional pQuotationSent As Boolean = False, Optional pTransferToTerminal As Boolean = False,
                   Optional pCustomRelease As Boolean = False, Optional pGateOpened As Boolean = False,
                   Optional pDateGateOpened As Date = Nothing, Optional pEvacuatedToShipside As Boolean = False,
                   Optional pTerminalChargesPaid As Boolean = False,
                   Optional pShipLoaded As Boolean = False,
                   Optional pInvoiceRaised As Boolean = False,
                   Optional pShippingLineChargesPaid As Boolean = False,
                   Optional pOBLGenerated As Boolean = False,
                   Optional pVesselDeparture As Boolean = False,
                   Optional pVesselDepartureDate As Date = Nothing,
                   Optional pReadyForBilling As Boolean = False, Optional pDateEvacuated As Date = Nothing
                   )
        ' The assignments go through the property setters rather than the fields, so
        ' pcontainerStatus is uppercased here. Its default of "" keeps ToUpper from receiving
        ' Nothing.
        Me.ShipmentContainer = pShipmentContainer
        Me.containerStatus = pcontainerStatus
        Me.mynorrarix = pnorrarix
        Me.ContainerRemarks = pContainerRemarks
        Me.DateUpdated = pDateUpdated
        Me.User = pUser
        Me.QuotationSent = pQuotationSent
        Me.TransportToTerminal = pTransferToTerminal
        Me.CustomRelease = pCustomRelease
        Me.GateOpened = pGateOpened
        Me.DateGateOpened = pDateGateOpened
        Me.EvacuatedToShipside = pEvacuatedToShipside
        Me.TerminalChargesPaid = pTerminalChargesPaid
        Me.ShipLoaded = pShipLoaded
        Me.InvoiceRaised = pInvoiceRaised
        Me.ShippingLineChargesPaid = pShippingLineChargesPaid
        Me.OBLGenerated = pOBLGenerated
        Me.ReadyForBilling = pReadyForBilling
        Me.VesselDepartureDate = pVesselDepartureDate
        Me.DateEvacuated = pDateEvacuated
        Me.VesselDeparture = pVesselDeparture
    End Sub
    ''' <summary>
    ''' Saves the first stage: quotation sent and transport to terminal. ShipmentContainer,
    ''' mynorrarix and User must be set, because their IDs are read without checks. Errors show a
    ''' message box and return False. If connect() returns False the function ends without a Return,
    ''' which yields False.
    ''' </summary>
    Public Function addtrackingContainerExport() As Boolean
        Dim cmd As New MySqlCommand
        Dim textinfo As TextInfo = (New CultureInfo("en-US", False)).TextInfo
        Try
            ' If connect() reports failure, no command runs and the Finally block still disposes
            ' the command.
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edittrackingcontainerexport"
                    .Parameters.AddWithValue("pContainerID", ShipmentContainer.shipmentcontainerid)
                    .Parameters.AddWithValue("pcontainerStatus", Me.containerStatus)
                    .Parameters.AddWithValue("pnorrarixid", Me.mynorrarix.norrarixid)
                    .Parameters.AddWithValue("puserID", Me.User.userid)
                    ' Remarks are uppercased only at send time, so this instance keeps its
                    ' original casing after the save. A remarks value of Nothing would raise an
                    ' error here, which the Catch reports in a message box.
                    .Parameters.AddWithValue("pContainerRemarks", Me.ContainerRemarks.ToUpper)
                    .Parameters.AddWithValue("pDateUpdated", Me.DateUpdated)
                    .Parameters.AddWithValue("pQuotationSent", Me.QuotationSent)
                    .Parameters.AddWithValue("pTransportToTerminal", Me.TransportToTerminal)

                    ' The affected-row count is discarded, so True means only that the procedure
                    ' raised no error, not that a row changed.
                    .ExecuteNonQuery()

                    Return True

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' cmd.Connection is the shared _cn, so every call leaves that connection closed, and
            ' the next method has to reopen it through connect().
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Saves the terminal stage: gate opened and its date, evacuated to shipside and its date, and
    ''' terminal charges paid, along with the shared status, remarks and update date. It has the
    ''' same preconditions and error handling as addtrackingContainerExport. Dates that were never
    ''' set go out as Date.MinValue; for example, a gate that has not opened sends a DateGateOpened
    ''' in year 1.
    ''' </summary>
    Public Function addtrackingContainerExportTerminal() As Boolean
        Dim cmd As New MySqlCommand
        Dim textinfo As TextInfo = (New CultureInfo("en-US", False)).TextInfo
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edittrackingcontainerexportTerminal"
                    .Parameters.AddWithValue("pContainerID", ShipmentContainer.shipmentcontainerid)
                    .Parameters.AddWithValue("pcontainerStatus", Me.containerStatus)
                    .Parameters.AddWithValue("pContainerRemarks", Me.ContainerRemarks.ToUpper)
                    .Parameters.AddWithValue("pnorrarixid", Me.mynorrarix.norrarixid)
                    .Parameters.AddWithValue("puserID", Me.User.userid)
                    .Parameters.AddWithValue("pDateUpdated", Me.DateUpdated)
                    .Parameters.AddWithValue("pGateOpened", Me.GateOpened)
                    .Parameters.AddWithValue("pDateGateOpened", Me.DateGateOpened)
                    .Parameters.AddWithValue("pEvacuatedToShipside", Me.EvacuatedToShipside)
                    .Parameters.AddWithValue("pTerminalChargesPaid", Me.TerminalChargesPaid)
                    ' The DateEvacuated property is sent as pDateEvacuated here, but the terminal
                    ' select reads it back from the column EvacuationDate.
                    .Parameters.AddWithValue("pDateEvacuated", Me.DateEvacuated)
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
    ''' Saves the shipside stage: loaded, invoice raised, shipping line charges paid, OBL generated,
    ''' vessel departure with its date, and ready for billing, along with the shared status, remarks
    ''' and update date. It follows the same pattern as the two other stage saves and shows a
    ''' message box before returning False on error.
    ''' </summary>
    Public Function addtrackingContainerExportShipside() As Boolean
        Dim cmd As New MySqlCommand
        Dim textinfo As TextInfo = (New CultureInfo("en-US", False)).TextInfo
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edittrackingcontainerexportShipside"
                    .Parameters.AddWithValue("pContainerID", ShipmentContainer.shipmentcontainerid)
                    .Parameters.AddWithValue("pcontainerStatus", Me.containerStatus)
                    .Parameters.AddWithValue("pContainerRemarks", Me.ContainerRemarks.ToUpper)
                    .Parameters.AddWithValue("pnorrarixid", Me.mynorrarix.norrarixid)
                    .Parameters.AddWithValue("puserID", Me.User.userid)
                    .Parameters.AddWithValue("pDateUpdated", Me.DateUpdated)
                    .Parameters.AddWithValue("pLoaded", Me.ShipLoaded)
                    .Parameters.AddWithValue("pInvoiceRaised", Me.InvoiceRaised)
                    .Parameters.AddWithValue("pShippingLineChargesPaid", Me.ShippingLineChargesPaid)
                    .Parameters.AddWithValue("pOBLGenerated", Me.OBLGenerated)
                    .Parameters.AddWithValue("pVesselDeparture", Me.VesselDeparture)
                    ' If VesselDeparture was never set, this date is still Date.MinValue and is
                    ' sent as such.
                    .Parameters.AddWithValue("pVesselDepartureDate", Me.VesselDepartureDate)
                    .Parameters.AddWithValue("pReadyForBilling", Me.ReadyForBilling)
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
    ''' Records a payment text against the container and norrarix pair. The text is uppercased
    ''' before sending, so "cash" is stored as "CASH", and pPment must not be Nothing.
    ''' ShipmentContainer and mynorrarix must be set. On an error it shows the message and returns
    ''' False.
    ''' </summary>
    Public Function ExportcontainerPayments(pPment As String) As Boolean
        Dim cmd As New MySqlCommand
        Dim textinfo As TextInfo = (New CultureInfo("en-US", False)).TextInfo
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ExportcontainerPayments"
                    .Parameters.AddWithValue("pContainerID", ShipmentContainer.shipmentcontainerid)
                    .Parameters.AddWithValue("pNorrarixid", Me.mynorrarix.norrarixid)
                    .Parameters.AddWithValue("pPayment", pPment.ToUpper)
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
    ''' Returns one instance for each row the procedure yields, an empty list when there are no
    ''' rows, and Nothing when connect() fails or any error occurs. The empty Catch hides the cause.
    ''' A DBNull in any column read here, such as ContainerRemarks, raises a cast error, so that
    ''' case also comes back as Nothing.
    ''' </summary>
    Public Function selecttrackingContainerExport(pContainerID As Integer) As ArrayList
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand

        Try


            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectTrackingContainerExport"
                    .Parameters.AddWithValue("pContainerID", pContainerID)

                    dr = .ExecuteReader
                    Dim listOfhouses As New ArrayList
                    Do While dr.Read
                        ' Only ContainerID, NorrarixID and ContainerTrackingUserID come from the
                        ' row for the nested objects. Every stage flag after TransportToTerminal
                        ' is False and its date is Date.MinValue here, so use
                        ' selecttrackingContainerExportTerminal when those are needed.
                        Dim myobject As New trackingcontainerexport(New shipmentcontainer(dr("ContainerID"), Nothing, "", "", 0, Nothing, "", "", 0, Nothing, Nothing, Nothing, False, 0, Nothing),
                                                                       dr("containerStatus"), New norrarix(dr("NorrarixID"), Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing), dr("ContainerRemarks"), dr("DateUpdated"),
                                                                       New User(dr("ContainerTrackingUserID"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False),
                                                                       dr("QuotationSent"), dr("TransportToTerminal"), False, False, Nothing, False, False, False, False, False, False, False, Nothing, False, Nothing)

                        listOfhouses.Add(myobject)
                    Loop
                    ' The reader is closed before its connection. The Finally block then closes
                    ' the connection again and disposes the command.
                    dr.Close()
                    .Connection.Close()
                    Return listOfhouses
                End With
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returned False or an exception was caught, because the
        ' success path returns the list from inside the With block.
        Return Nothing
    End Function
    ''' <summary>
    ''' Uses the same stored procedure as selecttrackingContainerExport but reads every stage
    ''' column, so the instances it returns can be compared or edited across all three stages. Null
    ''' handling and return values are the same: Nothing on any failure.
    ''' </summary>
    Public Function selecttrackingContainerExportTerminal(pContainerID As Integer) As ArrayList
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand

        Try


            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectTrackingContainerExport"
                    .Parameters.AddWithValue("pContainerID", pContainerID)

                    dr = .ExecuteReader
                    Dim listOfhouses As New ArrayList
                    Do While dr.Read
                        ' The stage columns are passed by position in the constructor's order:
                        ' CustomRelease through VesselDepartureDate, then ReadyForBilling, and
                        ' last EvacuationDate, which lands in DateEvacuated. Reordering the
                        ' columns here would silently swap flags of the same type.
                        Dim myobject As New trackingcontainerexport(New shipmentcontainer(dr("ContainerID"), Nothing, "", "", 0, Nothing, "", "", 0, Nothing, Nothing, Nothing, False, 0, Nothing),
                                                                   dr("containerStatus"), New norrarix(dr("NorrarixID"), Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing), dr("ContainerRemarks"), dr("DateUpdated"),
                                                                   New User(dr("ContainerTrackingUserID"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False),
                                                                   dr("QuotationSent"), dr("TransportToTerminal"),
                                                                     dr("CustomRelease"), dr("GateOpened"), dr("DateGateOpened"),
                                                                     dr("EvacuatedToShipside"), dr("TerminalChargesPaid"),
                                                                      dr("Loaded"), dr("InvoiceRaised"), dr("ShippingLineChargesPaid"),
                                                                        dr("OBLGenerated"), dr("VesselDeparture"), dr("VesselDepartureDate"),
                                                                          dr("ReadyForBilling"), dr("EvacuationDate"))

                        listOfhouses.Add(myobject)
                    Loop
                    dr.Close()
                    .Connection.Close()
                    Return listOfhouses
                End With
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Reuses this class as a row holder for daily activities between pdt1 and pdt2. Details lands
    ''' in containerStatus and is therefore uppercased, and TrackingDate is placed in the
    ''' ContainerRemarks slot. The client name, master bill of lading and house bill of lading are
    ''' carried inside the nested norrarix, client and OceanMaster.
    ''' </summary>
    Public Function selectActivities(pdt1 As Date, pdt2 As Date) As ArrayList
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand

        Try


            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectDailyActivities"
                    ' Both bounds are passed as given. Which rows fall between them is decided by
                    ' the procedure.
                    .Parameters.AddWithValue("pdate1", pdt1)
                    .Parameters.AddWithValue("pdate2", pdt2)

                    dr = .ExecuteReader
                    Dim listOfhouses As New ArrayList
                    Do While dr.Read
                        ' User is left Nothing and DateUpdated becomes Date.MinValue, so these
                        ' rows are for display only. The save methods read User.userid and would
                        ' fail on them.
                        Dim myobject As New trackingcontainerexport(dr("EventName"), dr("Details"),
                                                                         New norrarix(Nothing, New client(Nothing, dr("clientname"), "", "", "", "", "", "", "", "",
                          0, 1, "", Nothing, "", Nothing,
                           False, "", "", Nothing, 0), "", New OceanMaster(0, Nothing, "", 0, dr("Billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing,
                      Nothing, Nothing, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0,
                              0, 0, False, 0, 0, False, 0, 0, Nothing,
                                False, Nothing, "", 7), dr("HouseBilloflading"), 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing), dr("TrackingDate"), Nothing, Nothing, False, False, False, False, Nothing, False, False, False, False, False, False, False, Nothing, False, Nothing)

                        listOfhouses.Add(myobject)
                    Loop
                    dr.Close()
                    .Connection.Close()
                    Return listOfhouses
                End With
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Re-saves the first-stage fields. MySQL routine names are not case sensitive, so this calls
    ''' the same procedure as addtrackingContainerExport. Unlike that method, it sends the remarks
    ''' without uppercasing them and returns False on error without a message box.
    ''' </summary>
    Public Function edittrackingContainerExport() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edittrackingContainerExport"
                    .Parameters.AddWithValue("pcontainerStatus", containerStatus)
                    .Parameters.AddWithValue("pnorrarixid", mynorrarix.norrarixid)
                    .Parameters.AddWithValue("puserID", Me.User.userid)
                    .Parameters.AddWithValue("pContainerRemarks", ContainerRemarks)
                    .Parameters.AddWithValue("ContainerID", Me.ShipmentContainer.shipmentcontainerid)
                    .Parameters.AddWithValue("pDateUpdated", Me.DateUpdated)
                    .Parameters.AddWithValue("pQuotationSent", Me.QuotationSent)
                    .Parameters.AddWithValue("pTransportToTerminal", Me.TransportToTerminal)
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
    ''' Adds this instance's status text, already uppercased, as a new tracking status. It reads
    ''' only containerStatus, so a bare instance created with just a status is enough. Errors return
    ''' False silently. When connect() fails, the function falls through and also yields False.
    ''' </summary>
    Public Function AddContainerExportTrackingStatus() As Boolean
        Dim e As New MySqlCommand
        Try
            If connect() = True Then
                With e
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddContainerExportTrackingStatus"
                    .Parameters.AddWithValue("pTrackingStatus", Me.containerStatus)
                    .ExecuteNonQuery()
                    .Connection.Close()

                    Return True

                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If e.Connection IsNot Nothing Then e.Connection.Close()
            e.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Lists every status stored in trackingexportcontainerstatus, which are the values
    ''' AddContainerExportTrackingStatus inserts. It uses a plain SQL query rather than a stored
    ''' procedure. Each row becomes an instance in which only containerStatus is meaningful, and it
    ''' is uppercased on the way in. Returns Nothing on an error or when connect() fails.
    ''' </summary>
    Public Function SelectContainerExportTrackingStatus() As ArrayList
        Dim e As New MySqlCommand
        Try
            If connect() = True Then
                With e
                    Dim dr As MySqlDataReader
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "Select * from trackingexportcontainerstatus"

                    dr = .ExecuteReader
                    Dim listofTracking As New ArrayList

                    Do While dr.Read
                        ' All arguments other than the status are Nothing or False, so these
                        ' instances carry no IDs and no user. They are suitable only as a list of
                        ' status choices.
                        Dim fieldsObject As New trackingcontainerexport(
                                                                        Nothing, dr("ContainerStatus"), Nothing, "", Nothing, Nothing,
                                                                         False,
                                                                         False, False, False, Nothing,
                                          False, False, False, False, False, False, False, Nothing, False, Nothing)

                        listofTracking.Add(fieldsObject)
                    Loop
                    dr.Close()
                    .Connection.Close()
                    Return listofTracking
                End With

            End If

        Catch ex As Exception
            Return Nothing
        Finally
            If e.Connection IsNot Nothing Then e.Connection.Close()
            e.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Deletes the tracking row for the norrarix and container pair read from the nested objects.
    ''' Returns 1 on success and 0 otherwise, rather than a Boolean like the other writers.
    ''' </summary>
    Public Function deletetrackingContainerExport() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletetrackingContainerExport"

                    .Parameters.AddWithValue("pnorrarixid", mynorrarix.norrarixid)

                    .Parameters.AddWithValue("pContainerID", ShipmentContainer.shipmentcontainerid)


                    .ExecuteNonQuery()

                    .Connection.Close()
                    Return 1
                End With
            End If
        Catch myerror As MySqlException
            ' MySQL error 1451 is raised when a delete is refused because a foreign key still
            ' references the row. Any other MySqlException number matches no case, so it passes
            ' with no message and ends in Return 0.
            Select Case myerror.Number
                Case 1451 'Occurs when key is in use
                    MsgBox("trackingContainerExport in use", MsgBoxStyle.Critical, "Cannot delete")
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached when connect() returns False or after a MySqlException.
        Return 0
    End Function
End Class
