' Holds a bid: its status, reference, date, officer in charge and linked item request. It also
' reads and writes bids in a MySQL database through named stored procedures. Each database method
' calls connect(), binds the shared connection _cn to a new command and sets parameters from this
' instance's fields. It then runs the procedure and closes the connection and disposes the command
' in Finally. Read methods turn each result row into new bid, employee, itemrequest, location and
' supplier objects, filling columns the procedure does not return with empty strings, zeros or
' Nothing. Errors are caught inside each method and become False or Nothing, so callers check
' return values instead of catching exceptions.
Imports MySql.Data.MySqlClient
Imports System.Globalization

''' <summary>
''' Marked serializable so a bid can go through the standard .NET serializers; the employee and
''' itemrequest fields are part of the same object graph, so those types must be serializable too or
''' serialization fails.
''' </summary>
<Serializable()>
Public Class bid
    Private _bidID As Integer
    Private _BidDate As Date
    ''' <summary>
    ''' Kept in upper case by the BidStatus setter; holds "" rather than Nothing when built through
    ''' the constructor's default.
    ''' </summary>
    Private _BidStatus As String
    ''' <summary>
    ''' Kept in upper case by the BidReference setter; POBidCombo reads this field directly rather
    ''' than through the property.
    ''' </summary>
    Private _BidReference As String
    Private _OfficerInCharge As employee
    Private _ItemRequest As itemrequest
    Public Property bidID() As Integer
        Get
            Return _bidID
        End Get
        Set(ByVal Value As Integer)
            _bidID = Value
        End Set
    End Property

    Public Property BidDate() As Date
        Get
            Return _BidDate
        End Get
        Set(ByVal Value As Date)
            _BidDate = Value
        End Set
    End Property

    ''' <summary>
    ''' Both accessors call ToUpper, so a stored "pending" reads back as "PENDING". Assigning
    ''' Nothing, or reading while the field is Nothing, throws NullReferenceException, so callers
    ''' pass "" for an empty status.
    ''' </summary>
    Public Property BidStatus() As String
        Get
            Return _BidStatus.ToUpper
        End Get
        Set(ByVal Value As String)
            _BidStatus = Value.ToUpper
        End Set
    End Property

    Public Property OfficerInCharge() As employee
        Get
            Return _OfficerInCharge
        End Get
        Set(ByVal Value As employee)
            _OfficerInCharge = Value
        End Set
    End Property

    Public Property ItemRequest() As itemrequest
        Get
            Return _ItemRequest
        End Get
        Set(ByVal Value As itemrequest)
            _ItemRequest = Value
        End Set
    End Property
    ''' <summary>
    ''' Read-only shortcut to the linked request's id; it throws NullReferenceException when
    ''' ItemRequest is Nothing, as it is for a bid built with the constructor's defaults.
    ''' </summary>
    Public ReadOnly Property ItemRequestID() As Integer
        Get
            Return ItemRequest.ItemRequestid
        End Get
    End Property
    ''' <summary>
    ''' Same upper-casing as BidStatus: a reference set as "b-07" is stored and returned as "B-07",
    ''' and Nothing on either side throws.
    ''' </summary>
    Public Property BidReference() As String
        Get
            Return _BidReference.ToUpper
        End Get
        Set(ByVal Value As String)
            _BidReference = Value.ToUpper
        End Set
    End Property
    ''' <summary>
    ''' Builds a single display string joined with " | ": reference, request number, station name
    ''' and request description, e.g. "B-07 | &lt;number&gt; | &lt;station&gt; |
    ''' &lt;description&gt;". It needs ItemRequest and its Station to be set; bids from selectBids,
    ''' the winning-bid methods and selectRequestBid supply a location, while the three
    ''' Select...ItemRequest(s) methods pass Nothing there.
    ''' </summary>
    Public ReadOnly Property POBidCombo() As String
        Get
            Return _BidReference & " | " & ItemRequest.ItemRequestNumber & " | " & ItemRequest.Station.name & " | " & ItemRequest.ItemRequestdescription
        End Get
    End Property

    ''' <summary>
    ''' Every argument is optional, so New bid() gives ID 0, empty status and reference, Nothing for
    ''' officer and request, and BidDate at the default Date value. Values go through the property
    ''' setters, so status and reference are upper-cased on construction; passing Nothing for either
    ''' string throws instead of being stored.
    ''' </summary>
    Sub New(Optional ByVal pbidID As Integer = 0, Optional ByVal pBidDate As Date = Nothing, Optional ByVal pBidStatus As String = "", Optional ByVal pOfficerInCharge As employee = Nothing, Optional ByVal pItemRequest As itemrequest = Nothing, Optional ByVal pBidReference As String = "")
        Me.bidID = pbidID
        Me.BidStatus = pBidStatus
        Me.OfficerInCharge = pOfficerInCharge
        Me.BidDate = pBidDate
        Me.ItemRequest = pItemRequest
        Me.BidReference = pBidReference
    End Sub
    ''' <summary>
    ''' Inserts this bid through the addBid procedure, using the request's id and the officer's
    ''' employeeid rather than whole objects. Returns True after the procedure runs, False after
    ''' showing the error in a message box. It also returns False with no message when connect()
    ''' fails, because the function result is never assigned.
    ''' </summary>
    Function add_bid() As Boolean
        Dim ti As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim mycommand As New MySqlCommand
        Try
            ' Work runs only when connect() returns True; the shared _cn is used afterwards, so
            ' connect() has to be called first on every operation.
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addBid"
                    ' ItemRequest and OfficerInCharge must both be set; if either is Nothing the
                    ' NullReferenceException lands in the Catch block below.
                    .Parameters.AddWithValue("pItemRequestid", Me.ItemRequest.ItemRequestid)
                    .Parameters.AddWithValue("pBidStatus", Me.BidStatus)
                    .Parameters.AddWithValue("pBidDate", Me.BidDate)
                    .Parameters.AddWithValue("pOfficerInChargeid", Me.OfficerInCharge.employeeid)
                    .Parameters.AddWithValue("pBidReference", Me.BidReference)
                    .ExecuteNonQuery()
                    add_bid = True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            add_bid = False
        Finally
            ' Connection is assigned only after connect() succeeds, so this check skips closing
            ' when the connection step failed. Closing the shared connection here on both success
            ' and failure is why each method calls connect() again.
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Runs selectPendingBids with no parameters and returns one bid per row. An empty result gives
    ''' an empty ArrayList; an error gives Nothing, so callers can tell "no rows" from "failed".
    ''' </summary>
    Function selectBids() As ArrayList
        Dim SQLDataReader As MySqlDataReader
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPendingBids"
                    SQLDataReader = .ExecuteReader
                    Dim temp As bid
                    Dim SQLarraylist As New ArrayList
                    While SQLDataReader.Read
                        ' Each row fills only the fields the form needs. The officer employee gets
                        ' id, first, last and middle name and salutation, with a fixed "ON DUTY"
                        ' status. The item request gets RequestID, a location from StationID and
                        ' Locationname, the request number and the description. A missing column
                        ' or a DBNull in a typed argument throws and ends the whole read in the
                        ' Catch block.
                        temp = New bid(SQLDataReader("bidID"), SQLDataReader("BidDate"), SQLDataReader("BidStatus"), New employee(SQLDataReader("OfficerInChargeID"), SQLDataReader("OfficerName"), "", "", "", "", "", Nothing, Nothing, "", SQLDataReader("OfficerLastName"), SQLDataReader("OfficerMiddleName"), "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", SQLDataReader("Salutation"), Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), New itemrequest(SQLDataReader("RequestID"), 0, 0, 0, New location(SQLDataReader("StationID"), SQLDataReader("Locationname"), False, False), Nothing, Nothing, SQLDataReader("ItemRequestNumber"), Nothing, SQLDataReader("RequestDescription"), Nothing, 0, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing), SQLDataReader("BidReference"))
                        SQLarraylist.Add(temp)
                    End While
                    ' The reader is closed before the list is returned, and Finally then closes
                    ' the connection underneath it.
                    SQLDataReader.Close()
                    Return SQLarraylist
                End With
            End If
        Catch ex As Exception
            ' On any failure the partially built list is discarded and Nothing is returned, so no
            ' partial results reach the caller.
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Like selectBids but calls selectWinningBids and builds a much fuller item request. It adds
    ''' the request date, status and status date, dispatch and report-by dates, approver and
    ''' assigned employees (names and salutation only, id Nothing), and a supplier that carries just
    ''' its name.
    ''' </summary>
    Function selectWinningBids() As ArrayList
        Dim SQLDataReader As MySqlDataReader
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectWinningBids"
                    SQLDataReader = .ExecuteReader
                    Dim temp As bid
                    Dim SQLarraylist As New ArrayList
                    While SQLDataReader.Read
                        ' Both extra employee objects get the same fixed "ON DUTY" status as the
                        ' officer; the supplier id is always 0, so the returned supplier cannot
                        ' identify the stored supplier row.
                        temp = New bid(SQLDataReader("bidID"), SQLDataReader("BidDate"), SQLDataReader("BidStatus"), New employee(SQLDataReader("OfficerInChargeID"), SQLDataReader("OfficerName"), "", "", "", "", "", Nothing, Nothing, "", SQLDataReader("OfficerLastName"), SQLDataReader("OfficerMiddleName"), "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", SQLDataReader("Salutation"), Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), New itemrequest(SQLDataReader("ItemRequestid"), 0, 0, 0, New location(SQLDataReader("StationID"), SQLDataReader("Locationname"), False, False), Nothing, Nothing, SQLDataReader("ItemRequestNumber"), SQLDataReader("ItemRequestDate"), SQLDataReader("Requestdescription"), Nothing, 0, Nothing, 0, 0, Nothing, New employee(Nothing, SQLDataReader("ApproverEmployeeName"), "", "", "", "", "", Nothing, Nothing, "", SQLDataReader("ApproverEmployeeLastName"), SQLDataReader("ApproverEmployeeMiddleName"), "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", SQLDataReader("ApproverSalutation"), Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), SQLDataReader("ItemRequestStatus"), "", 0, Nothing, Nothing, "", Nothing, SQLDataReader("DispatchDate"), "", Nothing, New employee(Nothing, SQLDataReader("AssignedEmployeeName"), "", "", "", "", "", Nothing, Nothing, "", SQLDataReader("AssignedEmployeeLastName"), SQLDataReader("AssignedEmployeeMiddleName"), "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", SQLDataReader("AssignedSalutation"), Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), SQLDataReader("RequestReportByDate"), SQLDataReader("StatusDate"), New supplier(0, SQLDataReader("Suppliername"), "", "", "", "", "", "", "", 0, "")), SQLDataReader("BidReference"))
                        SQLarraylist.Add(temp)
                    End While
                    SQLDataReader.Close()
                    Return SQLarraylist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Same mapping as selectWinningBids, but the procedure is filtered by pRequestID taken from
    ''' this instance. Callers set ItemRequest (at least its id) on a bid first and then call this
    ''' on that bid.
    ''' </summary>
    Function selectWinningBidsByReqID() As ArrayList
        Dim SQLDataReader As MySqlDataReader
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectWinningBidsByReqID"
                    ' When ItemRequest is Nothing this line throws and the method returns Nothing
                    ' after the message box.
                    .Parameters.AddWithValue("pRequestID", Me.ItemRequest.ItemRequestid)
                    SQLDataReader = .ExecuteReader
                    Dim temp As bid
                    Dim SQLarraylist As New ArrayList
                    While SQLDataReader.Read
                        temp = New bid(SQLDataReader("bidID"), SQLDataReader("BidDate"), SQLDataReader("BidStatus"), New employee(SQLDataReader("OfficerInChargeID"), SQLDataReader("OfficerName"), "", "", "", "", "", Nothing, Nothing, "", SQLDataReader("OfficerLastName"), SQLDataReader("OfficerMiddleName"), "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", SQLDataReader("Salutation"), Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), New itemrequest(SQLDataReader("ItemRequestid"), 0, 0, 0, New location(SQLDataReader("StationID"), SQLDataReader("Locationname"), False, False), Nothing, Nothing, SQLDataReader("ItemRequestNumber"), SQLDataReader("ItemRequestDate"), SQLDataReader("Requestdescription"), Nothing, 0, Nothing, 0, 0, Nothing, New employee(Nothing, SQLDataReader("ApproverEmployeeName"), "", "", "", "", "", Nothing, Nothing, "", SQLDataReader("ApproverEmployeeLastName"), SQLDataReader("ApproverEmployeeMiddleName"), "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", SQLDataReader("ApproverSalutation"), Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), SQLDataReader("ItemRequestStatus"), "", 0, Nothing, Nothing, "", Nothing, SQLDataReader("DispatchDate"), "", Nothing, New employee(Nothing, SQLDataReader("AssignedEmployeeName"), "", "", "", "", "", Nothing, Nothing, "", SQLDataReader("AssignedEmployeeLastName"), SQLDataReader("AssignedEmployeeMiddleName"), "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", SQLDataReader("AssignedSalutation"), Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), SQLDataReader("RequestReportByDate"), SQLDataReader("StatusDate"), New supplier(0, SQLDataReader("Suppliername"), "", "", "", "", "", "", "", 0, "")), SQLDataReader("BidReference"))
                        SQLarraylist.Add(temp)
                    End While
                    SQLDataReader.Close()
                    Return SQLarraylist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Returns the bids for the request id on this instance, read through selectRequestBid. The
    ''' location is built with id 0 and only its name, so a station id taken from these results is
    ''' always 0.
    ''' </summary>
    Function selectRequestBid() As ArrayList
        Dim SQLDataReader As MySqlDataReader
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectRequestBid"
                    .Parameters.AddWithValue("pRequestID", Me.ItemRequest.ItemRequestid)
                    SQLDataReader = .ExecuteReader
                    Dim temp As bid
                    Dim SQLarraylist As New ArrayList
                    While SQLDataReader.Read
                        ' Column names differ only in letter case from selectBids
                        ' ("OfficerLastname", "Requestid"); MySqlDataReader looks names up without
                        ' regard to case, so these resolve to the same columns.
                        temp = New bid(SQLDataReader("bidID"), SQLDataReader("BidDate"), SQLDataReader("BidStatus"), New employee(SQLDataReader("OfficerInChargeID"), SQLDataReader("OfficerName"), "", "", "", "", "", Nothing, Nothing, "", SQLDataReader("OfficerLastname"), SQLDataReader("OfficerMiddleName"), "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", SQLDataReader("Salutation"), Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), New itemrequest(SQLDataReader("Requestid"), 0, 0, 0, New location(0, SQLDataReader("Locationname"), False, False), Nothing, Nothing, SQLDataReader("ItemRequestNumber"), Nothing, SQLDataReader("RequestDescription"), Nothing, 0, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing), SQLDataReader("BidReference"))
                        SQLarraylist.Add(temp)
                    End While
                    SQLDataReader.Close()
                    Return SQLarraylist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Loads a single bid by the bidID already set on this instance through selectBidByID. Returns
    ''' Nothing both when no row matches and when an error occurs.
    ''' </summary>
    Function selectBidObject() As bid
        Dim SQLDataReader As MySqlDataReader
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectBidByID"
                    .Parameters.AddWithValue("pBidID", bidID)
                    SQLDataReader = .ExecuteReader
                    Dim temp As bid = Nothing
                    ' If the procedure returns several rows, each overwrites temp and only the
                    ' last one is returned.
                    While SQLDataReader.Read
                        ' OfficerInCharge is left Nothing and the location id is 0. Before calling
                        ' editBid on the result, a caller must set OfficerInCharge, or editBid
                        ' fails reading employeeid and returns False.
                        temp = New bid(SQLDataReader("bidID"), SQLDataReader("BidDate"), SQLDataReader("BidStatus"), Nothing, New itemrequest(SQLDataReader("Requestid"), 0, 0, 0, New location(0, SQLDataReader("Locationname"), False, False), Nothing, Nothing, SQLDataReader("ItemRequestNumber"), Nothing, SQLDataReader("RequestDescription"), Nothing, 0, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing), SQLDataReader("BidReference"))
                    End While
                    SQLDataReader.Close()
                    Return temp
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Updates the stored bid identified by bidID with all five other values from this instance. It
    ''' needs ItemRequest and OfficerInCharge set, like add_bid.
    ''' </summary>
    Function editBid() As Boolean
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editBid"
                    .Parameters.AddWithValue("pBidID", Me.bidID)
                    .Parameters.AddWithValue("pItemRequestid", Me.ItemRequest.ItemRequestid)
                    .Parameters.AddWithValue("pBidStatus", Me.BidStatus)
                    .Parameters.AddWithValue("pBidDate", Me.BidDate)
                    .Parameters.AddWithValue("pOfficerInChargeid", Me.OfficerInCharge.employeeid)
                    .Parameters.AddWithValue("pBidReference", Me.BidReference)
                    .ExecuteNonQuery()
                    editBid = True
                End With
            End If
        Catch ex As Exception
            ' Unlike add_bid and the select methods, failures here show no message; the caller
            ' only sees False. A failed connect() also yields False through the unassigned
            ' function result.
            editBid = False
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Deletes by bidID alone through deleteBid; the other fields may be unset. Returns True when
    ''' the procedure ran without error. The result does not show whether a row with that id
    ''' existed.
    ''' </summary>
    Function deletebid() As Boolean
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteBid"
                    .Parameters.AddWithValue("pBidid", Me.bidID)
                    .ExecuteNonQuery()
                    deletebid = True
                End With
            End If
        Catch ex As Exception
            deletebid = False
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Looks up a bid id for the given request id through forwarderItemRequest. It returns an
    ''' itemrequest carrying only that value, Nothing when no row comes back, or Nothing after
    ''' showing an error.
    ''' </summary>
    Function forwarderItemRequest(ByVal pItemRequestid As Integer) As itemrequest
        Dim SQLDataReader As MySqlDataReader
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "forwarderItemRequest"
                    .Parameters.AddWithValue("pItemRequestid", pItemRequestid)
                    SQLDataReader = .ExecuteReader
                    Dim temp As itemrequest = Nothing
                    While SQLDataReader.Read
                        ' The bidID column becomes the itemrequest constructor's second argument,
                        ' with 0 substituted when the column is DBNull. A request with no bid
                        ' therefore yields an object holding 0 there rather than Nothing. IIf
                        ' evaluates both branches, which is harmless here because neither branch
                        ' has side effects.
                        temp = New itemrequest(Nothing, IIf(SQLDataReader("bidID") Is System.DBNull.Value, 0, SQLDataReader("bidID")), 0, 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing)
                    End While
                    Return temp
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Returns one bid per row of SelectLiabilityItemRequests; each carries id, date and status, no
    ''' officer, an empty reference and an item request filled only with id, name and type.
    ''' </summary>
    Function SelectLiabilityItemRequests() As ArrayList
        Dim SQLDataReader As MySqlDataReader
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectLiabilityItemRequests"
                    SQLDataReader = .ExecuteReader
                    Dim temp As bid
                    Dim SQLarraylist As New ArrayList
                    While SQLDataReader.Read
                        ' ItemRequestName and ItemRequestType go in as the itemrequest
                        ' constructor's second and third arguments. The location argument is
                        ' Nothing, so POBidCombo on these bids throws when it reads Station.name.
                        temp = New bid(SQLDataReader("bidID"), SQLDataReader("BidDate"), SQLDataReader("BidStatus"), Nothing, New itemrequest(SQLDataReader("ItemRequestid"), SQLDataReader("ItemRequestName"), SQLDataReader("ItemRequestType"), 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing), "")
                        SQLarraylist.Add(temp)
                    End While
                    SQLDataReader.Close()
                    Return SQLarraylist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        ' Reached only when connect() returns False, because the Try block then finishes without a
        ' Return; success and error paths return from inside Try and Catch.
        Return Nothing
    End Function
    ''' <summary>
    ''' Same row mapping and return rules as SelectLiabilityItemRequests, reading from
    ''' SelectCumDepreciatonItemRequests; only the procedure name differs.
    ''' </summary>
    Function SelectCumDepreciatonItemRequests() As ArrayList
        Dim SQLDataReader As MySqlDataReader
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectCumDepreciatonItemRequests"
                    SQLDataReader = .ExecuteReader
                    Dim temp As bid
                    Dim SQLarraylist As New ArrayList
                    While SQLDataReader.Read
                        temp = New bid(SQLDataReader("bidID"), SQLDataReader("BidDate"), SQLDataReader("BidStatus"), Nothing, New itemrequest(SQLDataReader("ItemRequestid"), SQLDataReader("ItemRequestName"), SQLDataReader("ItemRequestType"), 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing), "")
                        SQLarraylist.Add(temp)
                    End While
                    SQLDataReader.Close()
                    Return SQLarraylist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same row mapping and return rules as SelectLiabilityItemRequests, reading from
    ''' SelectOpeningBalanceItemRequest; the trailing Return Nothing below again covers a failed
    ''' connect().
    ''' </summary>
    Function SelectOpeningBalanceItemRequest() As ArrayList
        Dim SQLDataReader As MySqlDataReader
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectOpeningBalanceItemRequest"
                    SQLDataReader = .ExecuteReader
                    Dim temp As bid
                    Dim SQLarraylist As New ArrayList
                    While SQLDataReader.Read
                        temp = New bid(SQLDataReader("bidID"), SQLDataReader("BidDate"), SQLDataReader("BidStatus"), Nothing, New itemrequest(SQLDataReader("ItemRequestid"), SQLDataReader("ItemRequestName"), SQLDataReader("ItemRequestType"), 0, Nothing, Nothing, Nothing, "", Nothing, "", Nothing, 0, Nothing, 0, 0, Nothing, Nothing, "", "", 0, Nothing, Nothing, "", Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing), "")
                        SQLarraylist.Add(temp)
                    End While
                    SQLDataReader.Close()
                    Return SQLarraylist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function
End Class
