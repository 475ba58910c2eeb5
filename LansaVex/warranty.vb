' Holds one warranty record (dates, duration, quantity, and linked supplier, product charge,
' inventory and station objects) and reads or writes bid data through MySQL stored procedures on
' the shared connection _cn. Every database method creates its own MySqlCommand and does work only
' when connect() returns True. Each one closes the connection and disposes the command in its
' Finally block. Writes and keyed lookups take their values from this instance's properties, so
' WarrantyID, Inventory and Product must be set before calling the methods that send them. Reads
' return an ArrayList with one bid per returned row, or Nothing when connect() fails or an
' exception is caught.
Imports MySql.Data.MySqlClient
Imports System.Globalization

<Serializable>
Public Class warranty
    ''' <summary>
    ''' Key sent as pWarrantyID by selectBidObject, editBid and deletebid; add_bid does not send it.
    ''' </summary>
    Private _WarrantyID As Integer
    Private _DateReceived As Date
    ''' <summary>
    ''' Free text kept only in memory; no stored-procedure call in this class passes it.
    ''' </summary>
    Private _Duration As String
    Private _EndDate As Date
    Private _Supplier As supplier
    Private _Product As charge
    ''' <summary>
    ''' Its inventoryID is sent as pInventoryid by the writes and as pRequestID by the two request
    ''' lookups, so those calls throw NullReferenceException while this is Nothing.
    ''' </summary>
    Private _Inventory As inventory
    Private _station As location

    ''' <summary>
    ''' Kept only in memory; no database call in this class reads or writes it.
    ''' </summary>
    Private _Qty As Integer

    Property WarrantyID As Integer
        Get
            Return _WarrantyID
        End Get
        Set(value As Integer)
            _WarrantyID = value
        End Set
    End Property
    Property DateReceived As Date
        Get
            Return _DateReceived
        End Get
        Set(value As Date)
            _DateReceived = value
        End Set
    End Property
    Property EndDate As Date
        Get
            Return _EndDate
        End Get
        Set(value As Date)
            _EndDate = value
        End Set
    End Property
    Property Product As charge
        Get
            Return _Product
        End Get
        Set(value As charge)
            _Product = value
        End Set
    End Property
    Property Inventory As inventory
        Get
            Return _Inventory
        End Get
        Set(value As inventory)
            _Inventory = value
        End Set
    End Property
    ''' <summary>
    ''' Reads straight through the Inventory object, so it throws NullReferenceException if
    ''' Inventory was never set.
    ''' </summary>
    ReadOnly Property InventoryID As Integer
        Get
            Return Inventory.inventoryID
        End Get

    End Property
    Property Supplier As supplier
        Get
            Return _Supplier
        End Get
        Set(value As supplier)
            _Supplier = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the supplier's name and nothing else, so the supplier must be assigned before this
    ''' is read.
    ''' </summary>
    ReadOnly Property POBidCombo As String
        Get
            Return _Supplier.name
        End Get
    End Property
    Property Station As location
        Get
            Return _station
        End Get
        Set(value As location)
            _station = value
        End Set
    End Property
    Property Duration As String
        Get
            Return _Duration
        End Get
        Set(value As String)
            _Duration = value
        End Set
    End Property
    Property Qty As Integer
        Get
            Return _Qty
        End Get
        Set(value As Integer)
            _Qty = value
        End Set
    End Property
    ''' <summary>
    ''' Omitted arguments take Visual Basic defaults: the Integers become 0, the Dates become
    ''' Date.MinValue (1/1/0001), the objects become Nothing and Duration becomes "". A warranty
    ''' built with New warranty() therefore has WarrantyID 0 and no Inventory or Product.
    ''' </summary>
    Sub New(Optional pWarrantyID As Integer = Nothing, Optional pDateReceived As Date = Nothing, Optional pEndDate As Date = Nothing, Optional pProduct As charge = Nothing, Optional pInventory As inventory = Nothing, Optional pSupplier As supplier = Nothing, Optional pStation As location = Nothing, Optional pDuration As String = "", Optional pQty As Integer = Nothing)
        WarrantyID = pWarrantyID
        EndDate = pEndDate
        Product = pProduct
        DateReceived = pDateReceived
        Inventory = pInventory
        Supplier = pSupplier
        Station = pStation
        Duration = pDuration
        Qty = pQty
    End Sub
    ''' <summary>
    ''' Inserts through addBid using four values: Inventory.inventoryID, EndDate, DateReceived and
    ''' Product.chargeid. Duration, Supplier, Station and Qty are not sent. It returns True only
    ''' after ExecuteNonQuery completes without an exception.
    ''' </summary>
    Function add_bid() As Boolean
        Dim dInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim comm As New MySqlCommand
        Try
            ' When connect() returns False, nothing is run and execution falls through to the
            ' final Return False.
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addBid"

                    ' These names must match the addBid procedure's parameter names, because a
                    ' StoredProcedure call binds parameters by name.
                    .Parameters.AddWithValue("pInventoryid", Inventory.inventoryID)
                    .Parameters.AddWithValue("pEndDate", EndDate)
                    .Parameters.AddWithValue("pDateReceived", DateReceived)
                    .Parameters.AddWithValue("pProductid", Product.chargeid)

                    .ExecuteNonQuery()
                End With
                Return True
            End If

        Catch ex As Exception
            ' The user sees the exception message. The method returns False, and Finally still
            ' closes the connection.
            MsgBox(ex.Message)
            Return False
        Finally
            ' Connection is only assigned after connect() succeeds, so this check skips Close when
            ' the connection step never happened.
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Runs selectPendingBids with no parameters and collects the result into a list.
    ''' </summary>
    Function selectBids() As ArrayList
        Dim comm As New MySqlCommand
        Try
            If connect() Then
                Dim mdr As MySqlDataReader
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPendingBids"
                    mdr = .ExecuteReader
                    Dim list As New ArrayList
                    ' One bid is added per row read, so with three rows returned, list.Count is 3.
                    While mdr.Read
                        Dim bidpending As New bid(0, Nothing, "", Nothing, Nothing, "")
                        list.Add(bidpending)
                    End While
                    ' The reader is closed here, before Return. Finally then closes the connection
                    ' as the method exits.
                    mdr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        ' Reached only after a failed connect() or a caught exception, so callers must tell
        ' Nothing apart from an empty list, which means no rows.
        Return Nothing
    End Function
    ''' <summary>
    ''' Same pattern as selectBids, but runs the selectWinningBids procedure.
    ''' </summary>
    Function selectWinningBids() As ArrayList
        Dim comm As New MySqlCommand
        Try
            If connect() Then
                Dim mdr As MySqlDataReader
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectWinningBids"
                    mdr = .ExecuteReader
                    Dim list As New ArrayList
                    While mdr.Read
                        Dim bidpending As New bid(0, Nothing, "", Nothing, Nothing, "")
                        list.Add(bidpending)
                    End While
                    mdr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Sends the current Inventory's inventoryID as pRequestID, so Inventory must be set before the
    ''' call.
    ''' </summary>
    Function selectWinningBidsByReqID() As ArrayList
        Dim comm As New MySqlCommand
        Try
            If connect() Then
                Dim mdr As MySqlDataReader
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectWinningBidsByReqID"

                    .Parameters.AddWithValue("pRequestID", Inventory.inventoryID)

                    mdr = .ExecuteReader
                    Dim list As New ArrayList
                    While mdr.Read
                        Dim bidpending As New bid(0, Nothing, "", Nothing, Nothing, "")
                        list.Add(bidpending)
                    End While
                    mdr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same request-keyed lookup as selectWinningBidsByReqID, but runs selectRequestBid.
    ''' </summary>
    Function selectRequestBid() As ArrayList
        Dim comm As New MySqlCommand
        Try
            If connect() Then
                Dim mdr As MySqlDataReader
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectRequestBid"

                    .Parameters.AddWithValue("pRequestID", Inventory.inventoryID)

                    mdr = .ExecuteReader
                    Dim list As New ArrayList
                    While mdr.Read
                        Dim bidpending As New bid(0, Nothing, "", Nothing, Nothing, "")
                        list.Add(bidpending)
                    End While
                    mdr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Looks up by WarrantyID and returns a single bid rather than a list. It returns Nothing both
    ''' when no row matches and when the call fails.
    ''' </summary>
    Function selectBidObject() As bid
        Dim comm As New MySqlCommand
        Try
            If connect() Then
                Dim mdr As MySqlDataReader
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectBidByID"

                    .Parameters.AddWithValue("pWarrantyID", WarrantyID)
                    mdr = .ExecuteReader
                    Dim bidpending As bid = Nothing
                    ' Each row replaces the previous object, so when two rows come back, the bid
                    ' returned comes from the second.
                    While mdr.Read
                        bidpending = New bid(0, Nothing, "", Nothing, Nothing, "")

                    End While
                    mdr.Close()
                    Return bidpending
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Updates through editBid with the same four values as add_bid plus pWarrantyID. WarrantyID
    ''' therefore decides which record changes.
    ''' </summary>
    Function editBid() As Boolean
        Dim comm As New MySqlCommand
        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editBid"

                    .Parameters.AddWithValue("pWarrantyID", WarrantyID)
                    .Parameters.AddWithValue("pInventoryid", Inventory.inventoryID)

                    .Parameters.AddWithValue("pEndDate", EndDate)
                    .Parameters.AddWithValue("pDateReceived", DateReceived)
                    .Parameters.AddWithValue("pProductid", Product.chargeid)

                    .ExecuteNonQuery()
                End With
                ' When connect() returns False, no Return runs and the function ends, which in
                ' Visual Basic yields the Boolean default False.
                Return True
            End If

        Catch ex As Exception
            ' Unlike add_bid, this path shows no message; the caller only sees False.
            Return False
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Removes the record keyed by WarrantyID. It returns True once deleteBid runs without an
    ''' exception, whether or not a row matched.
    ''' </summary>
    Function deletebid() As Boolean
        Dim comm As New MySqlCommand
        Try
            If connect() Then
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteBid"

                    .Parameters.AddWithValue("pWarrantyID", WarrantyID)
                    .ExecuteNonQuery()
                End With
                Return True
            End If

        Catch ex As Exception
            Return False
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Takes the inventory ID as an argument instead of reading this instance's Inventory. It
    ''' returns an inventory built from the forwarderInventory result, or Nothing when no row comes
    ''' back.
    ''' </summary>
    Function forwarderInventory(pInventoryid As Integer) As inventory
        Dim comm As New MySqlCommand
        Try
            If connect() Then
                Dim mdr As MySqlDataReader
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "forwarderInventory"

                    .Parameters.AddWithValue("pInventoryid", pInventoryid)
                    mdr = .ExecuteReader
                    Dim inv As inventory = Nothing
                    While mdr.Read

                        ' A NULL WarrantyID column becomes 0. For example, a row with WarrantyID
                        ' NULL yields 0 and a row with 12 yields 12. IIf evaluates both branches,
                        ' which is harmless here because neither branch has side effects.
                        inv = New inventory(0, IIf(mdr("WarrantyID") Is DBNull.Value, 0, mdr("WarrantyID")), 0, Nothing, Nothing, Nothing, "", 1, False, Nothing, 0, Nothing, Nothing, Nothing, Nothing, 0, 0)

                    End While

                    ' When several rows come back, only the inventory built from the last row is
                    ' returned.
                    Return inv

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs SelectLiabilityInventorys with no parameters and returns one bid per row, or Nothing on
    ''' failure.
    ''' </summary>
    Function SelectLiabilityInventorys() As ArrayList
        Dim comm As New MySqlCommand
        Try
            If connect() Then
                Dim mdr As MySqlDataReader
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectLiabilityInventorys"

                    mdr = .ExecuteReader
                    Dim list As New ArrayList
                    While mdr.Read
                        Dim bidpending As New bid(0, Nothing, "", Nothing, Nothing, "")
                        list.Add(bidpending)
                    End While
                    mdr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Follows the same read pattern: one bid per row returned, Nothing after a failed connect() or
    ''' a caught exception.
    ''' </summary>
    Function SelectCumDepreciatonInventorys() As ArrayList
        Dim comm As New MySqlCommand
        Try
            If connect() Then
                Dim mdr As MySqlDataReader
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectLiabilityInventorys"

                    mdr = .ExecuteReader
                    Dim list As New ArrayList
                    While mdr.Read
                        Dim bidpending As New bid(0, Nothing, "", Nothing, Nothing, "")
                        list.Add(bidpending)
                    End While
                    mdr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs SelectOpeningBalanceInventory with no parameters. Its return rules are the same as the
    ''' other list readers.
    ''' </summary>
    Function SelectOpeningBalanceInventory() As ArrayList
        Dim comm As New MySqlCommand
        Try
            If connect() Then
                Dim mdr As MySqlDataReader
                With comm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectOpeningBalanceInventory"

                    mdr = .ExecuteReader
                    Dim list As New ArrayList
                    While mdr.Read
                        Dim bidpending As New bid(0, Nothing, "", Nothing, Nothing, "")
                        list.Add(bidpending)
                    End While
                    mdr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If comm.Connection IsNot Nothing Then comm.Connection.Close()
            comm.Dispose()
        End Try
        Return Nothing
    End Function
End Class
