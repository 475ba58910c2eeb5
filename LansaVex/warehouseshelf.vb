' A serializable warehouse shelf record that stores itself in MySQL and reads itself back. Each
' data method calls connect() and uses the shared connection _cn only when that returns True. It
' runs one stored procedure or query on a new command and closes the connection in Finally. Add
' and edit flatten the shelf and its nested charge, tax table, currency and warehouse into
' procedure parameters, while the readers build new warehouseshelf objects from rows into an
' ArrayList. Exceptions are caught and turned into False, 0 or Nothing results.
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports System.Math
Imports System.Globalization

''' <summary>
''' Holds one shelf and its links to a shelf type, a charge and a warehouse. The same instance
''' serves as a data holder for the readers' results and as the source of values for add, edit and
''' delete.
''' </summary>
<Serializable()> _
Public Class warehouseshelf
    Private _warehouseshelfid As Integer
    ''' <summary>
    ''' The constructor writes this field without uppercasing, so only the ShelfCode getter
    ''' guarantees an uppercase value.
    ''' </summary>
    Private _ShelfCode As String
    Private _WarehouseShelfType As WarehouseShelfType
    Private _ShelfStatus As String
    ''' <summary>
    ''' Set only through ChargePerDay. The constructor, add, edit and the readers never fill or send
    ''' it.
    ''' </summary>
    Private _chargePerDay As Decimal
    Private _charge As charge
    ''' <summary>
    ''' Number of shelf-type units this shelf holds. ShelfUnit joins it with the type's Unit, and
    ''' add and edit send it as pShelfTypeQty.
    ''' </summary>
    Private _shelftypeQty As Integer
    Private _warehouse As warehouse

    Public Property myWarehouse() As warehouse
        Get
            Return _warehouse
        End Get
        Set(ByVal value As warehouse)
            _warehouse = value
        End Set
    End Property
    Public Property myCharge() As charge
        Get
            Return _charge
        End Get
        Set(ByVal value As charge)
            _charge = value
        End Set
    End Property
    Public Property ChargePerDay() As Decimal
        Get
            Return _chargePerDay
        End Get
        Set(ByVal value As Decimal)
            _chargePerDay = value
        End Set
    End Property
    Public Property WarehouseshelfID() As Integer
        Get
            Return _warehouseshelfid
        End Get
        Set(ByVal value As Integer)
            _warehouseshelfid = value
        End Set
    End Property
    Public Property ShelfTypeQty() As Integer
        Get
            Return _shelftypeQty
        End Get
        Set(ByVal value As Integer)
            _shelftypeQty = value
        End Set
    End Property
    ''' <summary>
    ''' Needs WarehouseShelfType to be set, otherwise reading it throws NullReferenceException. For
    ''' example, a quantity of 3 and a type Unit of "pallet" give "3 pallet".
    ''' </summary>
    ReadOnly Property ShelfUnit() As String
        Get
            Return _shelftypeQty & " " & WarehouseShelfType.Unit
        End Get
    End Property
    Public Property WarehouseShelfType() As WarehouseShelfType
        Get
            Return _WarehouseShelfType
        End Get
        Set(ByVal value As WarehouseShelfType)
            _WarehouseShelfType = value
        End Set
    End Property
    ''' <summary>
    ''' Uppercases on both get and set, so "a12" is stored and returned as "A12". Setting Nothing
    ''' throws, because ToUpper is called on the value.
    ''' </summary>
    Public Property ShelfCode() As String
        Get
            Return _ShelfCode.ToUpper
        End Get
        Set(ByVal value As String)
            _ShelfCode = value.ToUpper
        End Set
    End Property
    Public Property ShelfStatus() As String
        Get
            Return _ShelfStatus
        End Get
        Set(ByVal value As String)
            _ShelfStatus = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, so the readers can pass only as many fields as their rows carry.
    ''' Objects built with the defaults have myCharge, myWarehouse and WarehouseShelfType set to
    ''' Nothing, and ShelfTypeQty set to 0.
    ''' </summary>
    Public Sub New(Optional ByVal pwarehouseshelfid As Integer = 0, Optional ByVal pShelfCode As String = "", Optional ByVal pWarehouseShelfType As WarehouseShelfType = Nothing, Optional ByVal pShelfStatus As String = "", Optional ByVal pCharge As charge = Nothing, Optional ByVal pShelfTypeQty As Integer = 0, Optional ByVal pWarehouse As warehouse = Nothing)
        _warehouseshelfid = pwarehouseshelfid
        _ShelfCode = pShelfCode
        _WarehouseShelfType = pWarehouseShelfType
        _ShelfStatus = pShelfStatus
        Me.myCharge = pCharge
        Me.ShelfTypeQty = pShelfTypeQty
        Me.myWarehouse = pWarehouse
    End Sub

    ''' <summary>
    ''' Inserts this shelf through the addwarehouseshelf procedure. Before calling,
    ''' WarehouseShelfType, myWarehouse and myCharge must be set, and so must myCharge's taxTable
    ''' and RateCurrency, because each is dereferenced while building parameters. Returns True on
    ''' success. Returns False after showing the error in a message box, or when connect() fails and
    ''' control falls out of the function.
    ''' </summary>
    Public Function addwarehouseshelf() As Boolean
        Dim cmdnx As New MySqlCommand
        Dim txtinfo As TextInfo = New CultureInfo("en-US", False).TextInfo

        Try
            ' When connect() returns False, no command runs and the Boolean function ends with its
            ' default value, False.
            If connect() = True Then

                With cmdnx
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addwarehouseshelf"
                    ' The uppercased code goes to the database, whatever case the caller used.
                    .Parameters.AddWithValue("pShelfCode", ShelfCode)
                    .Parameters.AddWithValue("pShelfTypeid", WarehouseShelfType.ShelfTypeID)
                    .Parameters.AddWithValue("pShelfStatus", ShelfStatus)
                    .Parameters.AddWithValue("pShelfTypeQty", ShelfTypeQty)
                    ' The charge is not saved by its own call. Its id, name, taxable flag, tax
                    ' table, rate, currency and unit are passed with the shelf, so one procedure
                    ' call stores both.
                    .Parameters.AddWithValue("pChargeID", myCharge.chargeid)
                    .Parameters.AddWithValue("pChargeDesc", myCharge.chargename)
                    .Parameters.AddWithValue("pTaxable", myCharge.taxable)
                    .Parameters.AddWithValue("pTaxtableID", myCharge.taxTable.taxTableID)
                    .Parameters.AddWithValue("pRate", myCharge.chargeRate)
                    .Parameters.AddWithValue("pCurrencyID", myCharge.RateCurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pUnit", myCharge.Unit)
                    .Parameters.AddWithValue("pWarehouseID", Me.myWarehouse.warehouseid)


                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally also runs after Return True, so the connection is closed on success as well
            ' as after an error.
            If cmdnx.Connection IsNot Nothing Then cmdnx.Connection.Close()
            cmdnx.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' The argument is free search text, not SQL. Each space-separated word becomes a LIKE
    ''' parameter over the columns in objproperties. A row matches if any word appears in any of
    ''' those columns. Returns up to 1000 shelves, or Nothing on failure. A Nothing argument throws
    ''' at Trim, and that is caught as a failure.
    ''' </summary>
    Public Function searchwarehouseshelf(ByVal sql As String) As ArrayList
        Dim cmdnx As New MySqlCommand
        Dim lists As ArrayList
        Dim reader As MySqlDataReader
        Dim sqlsearchText As String = ""
        Dim sqlp1 As String = ""
        Dim wordIndex As Integer = 0

        ' Each name here must be a column of vwwarehouseshelf. Adding a name adds one more OR test
        ' for every word.
        Dim objproperties As String() = {"ShelfCode", "ShelfType"}

        Try
            If connect() = True Then
                With cmdnx
                    .Connection = _cn
                    ' Empty words from repeated spaces are dropped. Only an empty search gives an
                    ' empty word, whose pattern "%%" matches every row.
                    For Each word As String In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        ' Adds the group separator from the previous word. For the first word it
                        ' is empty.
                        sqlsearchText &= sqlp1
                        ' Cleared so the first column test inside the group has no leading " or ".
                        sqlp1 = ""
                        For Each objp As String In objproperties
                            sqlsearchText &= sqlp1
                            sqlsearchText &= objp & " like @word" & wordIndex
                            sqlp1 = " or "

                        Next
                        ' One parameter per word, shared by every column test in its group. The
                        ' wrapping percent signs make it a substring match, and the text is never
                        ' placed inside the SQL string.
                        .Parameters.AddWithValue("@word" & wordIndex, "%" & word & "%")
                        wordIndex += 1
                        ' Closes this word's group and opens the next. For "a b" the WHERE becomes
                        ' ((ShelfCode like @word0 or ShelfType like @word0) or (ShelfCode like
                        ' @word1 or ShelfType like @word1)).
                        sqlp1 = ") or ("

                    Next
                    ' IFNULL keeps the later constructor calls from receiving DBNull for the rate,
                    ' currency name, exchange rate and currency symbol. These default to 1, 'LC',
                    ' 1 and an empty string.
                    sqlsearchText = "SELECT ShelfID,ShelfTypeID,ShelfCode,Unit,CostPerUnit,ShelfStatus,ShelfType,ChargeId,chargename,ChargeType,taxable,CType,TaxtableID,IFNULL(rate,1) AS rate,IFNULL(freightcurrency,'LC') AS freightcurrency,freightcurrencyid,IFNULL(exchangerate,1) AS exchangerate,
IFNULL(currencysymbol,'') AS currencysymbol, TaxtableID,ShelfTypeQty,Unitmeasure,WarehouseID,WarehouseName FROM vwwarehouseshelf where ((" & sqlsearchText & ")) limit 1000"
                    .CommandText = sqlsearchText
                    .CommandType = CommandType.Text


                    lists = New ArrayList
                    reader = .ExecuteReader

                    Do While reader.Read
                        ' Builds the full object graph from each row. Fields the view does not
                        ' supply, such as currency name and tax table name, are passed as empty
                        ' strings, zeros or Nothing.
                        Dim alist As New warehouseshelf(reader.Item("ShelfID"), reader.Item("ShelfCode"), _
                                                 New WarehouseShelfType(reader.Item("ShelfTypeId"), reader.Item("ShelfType"), reader.Item("Unit"), reader.Item("CostPerUnit"), Nothing), reader.Item("ShelfStatus"), _
                                                 New charge(reader.Item("ChargeID"), reader.Item("Chargename"), reader.Item("ChargeType"), reader.Item("taxable"), reader.Item("Rate"), _
                                                 New freightcurrency(reader.Item("freightcurrencyid"), "", 0, reader.Item("Currencysymbol")), 0, _
                                                 New taxtable(reader.Item("TaxtableID"), "", Nothing), New chargeunitmeasure(0, reader.Item("UnitMeasure")), _
                                                 Nothing, Nothing, reader.Item("Unitmeasure"), ""), reader.Item("ShelfTypeQty"), New warehouse(reader.Item("WarehouseID"), reader.Item("WarehouseName")))
                        lists.Add(alist)
                    Loop
                    ' The reader is closed before the connection, and Finally then closes the
                    ' connection again after the Return.
                    reader.Close()
                    .Connection.Close()
                    Return lists
                End With
            End If
        Catch ex As Exception

        Finally
            If cmdnx.Connection IsNot Nothing Then cmdnx.Connection.Close()
            cmdnx.Dispose()

        End Try
        ' Reached only when connect() fails or an exception was swallowed. Callers can therefore
        ' tell a failure (Nothing) from a search with no matches (an empty list).
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists the shelves of one shelf type, filling only id, code, type and status. The results
    ''' have no charge or warehouse, so add or edit would throw on them, but ShelfUnit works because
    ''' the type is set.
    ''' </summary>
    Public Function selectWarehouseShelfTypewarehouseshelf(ByVal loadWarehouseShelfTypeid As Integer) As ArrayList
        Dim cmdnx As New MySqlCommand
        Dim reader As MySqlDataReader
        Try

            If connect() = True Then
                With cmdnx
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectWarehouseShelfTypewarehouseshelf"
                    .Parameters.AddWithValue("pWarehouseShelfTypeid", loadWarehouseShelfTypeid)
                    ' Split across two lines only by the line continuation; it is a single
                    ' ExecuteReader call.
                    reader = _
                    .ExecuteReader

                    Dim lists As New ArrayList
                    Do While reader.Read
                        Dim alist As New warehouseshelf(reader.Item("ShelfID"), reader.Item("ShelfCode"), _
                                                 New WarehouseShelfType(reader.Item("ShelfTypeId"), reader.Item("ShelfType"), reader.Item("Unit"), reader.Item("CostPerUnit"), Nothing), reader.Item("ShelfStatus"))
                        lists.Add(alist)
                    Loop
                    reader.Close()

                    .Connection.Close()
                    Return lists
                End With
            End If
        Catch ex As Exception

        Finally
            If cmdnx.Connection IsNot Nothing Then cmdnx.Connection.Close()
            cmdnx.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists every shelf through the selectWarehouseShelves procedure, building the same full
    ''' object graph as the search. Returns Nothing on failure.
    ''' </summary>
    Public Function selectwarehouseshelves() As ArrayList
        Dim cmdnx As New MySqlCommand
        Dim reader As MySqlDataReader
        Try

            If connect() = True Then
                With cmdnx
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectWarehouseShelves"
                    reader = _
                    .ExecuteReader

                    Dim lists As New ArrayList
                    Do While reader.Read
                        Dim alist As New warehouseshelf(reader.Item("ShelfID"), reader.Item("ShelfCode"), _
                                                 New WarehouseShelfType(reader.Item("ShelfTypeId"), reader.Item("ShelfType"), reader.Item("Unit"), reader.Item("CostPerUnit"), Nothing), reader.Item("ShelfStatus"), _
                                                 New charge(reader.Item("ChargeID"), reader.Item("Chargename"), reader.Item("ChargeType"), reader.Item("taxable"), reader.Item("Rate"), _
                                                 New freightcurrency(reader.Item("freightcurrencyid"), "", 0, reader.Item("Currencysymbol")), 0, _
                                                 New taxtable(reader.Item("TaxtableID"), "", Nothing), New chargeunitmeasure(0, reader.Item("UnitMeasure")), _
                                                 Nothing, Nothing, reader.Item("Unitmeasure"), ""), reader.Item("ShelfTypeQty"), New warehouse(reader.Item("WarehouseID"), reader.Item("WarehouseName")))

                        lists.Add(alist)
                    Loop

                    reader.Close()

                    .Connection.Close()
                    Return lists
                End With
            End If
        Catch ex As Exception

        Finally
            If cmdnx.Connection IsNot Nothing Then cmdnx.Connection.Close()
            cmdnx.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Overload limited to one warehouse. It maps rows exactly like the parameterless version, so
    ''' both need the same column names from their procedures.
    ''' </summary>
    Public Function selectwarehouseshelves(ByVal vWhseID As Integer) As ArrayList
        Dim cmdnx As New MySqlCommand
        Dim reader As MySqlDataReader
        Try

            If connect() = True Then
                With cmdnx
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectWarehouseShelvesByWarehouseID"
                    .Parameters.AddWithValue("pWarehouseID", vWhseID)
                    reader = _
                    .ExecuteReader

                    Dim lists As New ArrayList
                    Do While reader.Read
                        Dim alist As New warehouseshelf(reader.Item("ShelfID"), reader.Item("ShelfCode"), _
                                                 New WarehouseShelfType(reader.Item("ShelfTypeId"), reader.Item("ShelfType"), reader.Item("Unit"), reader.Item("CostPerUnit"), Nothing), reader.Item("ShelfStatus"), _
                                                 New charge(reader.Item("ChargeID"), reader.Item("Chargename"), reader.Item("ChargeType"), reader.Item("taxable"), reader.Item("Rate"), _
                                                 New freightcurrency(reader.Item("freightcurrencyid"), "", 0, reader.Item("Currencysymbol")), 0, _
                                                 New taxtable(reader.Item("TaxtableID"), "", Nothing), New chargeunitmeasure(0, reader.Item("UnitMeasure")), _
                                                 Nothing, Nothing, reader.Item("Unitmeasure"), ""), reader.Item("ShelfTypeQty"), New warehouse(reader.Item("WarehouseID"), reader.Item("WarehouseName")))

                        lists.Add(alist)
                    Loop

                    reader.Close()

                    .Connection.Close()
                    Return lists
                End With
            End If
        Catch ex As Exception

        Finally
            If cmdnx.Connection IsNot Nothing Then cmdnx.Connection.Close()
            cmdnx.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates the shelf identified by WarehouseshelfID with the same parameters add sends, plus
    ''' pShelfID. It has the same preconditions on the nested objects. Unlike add, it returns False
    ''' without showing any message.
    ''' </summary>
    Public Function editwarehouseshelf() As Boolean
        Dim cmdnx As New MySqlCommand

        Try
            If connect() = True Then
                With cmdnx
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editwarehouseshelf"
                    .Parameters.AddWithValue("pShelfID", Me.WarehouseshelfID)
                    .Parameters.AddWithValue("pShelfCode", ShelfCode)
                    .Parameters.AddWithValue("pShelfTypeid", Me.WarehouseShelfType.ShelfTypeID)
                    .Parameters.AddWithValue("pShelfStatus", ShelfStatus)
                    .Parameters.AddWithValue("pShelfTypeQty", ShelfTypeQty)
                    .Parameters.AddWithValue("pChargeID", myCharge.chargeid)
                    .Parameters.AddWithValue("pChargeDesc", myCharge.chargename)
                    .Parameters.AddWithValue("pTaxable", myCharge.taxable)
                    .Parameters.AddWithValue("pTaxtableID", myCharge.taxTable.taxTableID)
                    .Parameters.AddWithValue("pRate", myCharge.chargeRate)
                    .Parameters.AddWithValue("pCurrencyID", myCharge.RateCurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pUnit", myCharge.Unit)
                    .Parameters.AddWithValue("pWarehouseID", Me.myWarehouse.warehouseid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmdnx.Connection IsNot Nothing Then cmdnx.Connection.Close()
            cmdnx.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Deletes the shelf with this WarehouseshelfID. Returns 1 on success and 0 otherwise, because
    ''' the False values convert to 0 in this Integer function.
    ''' </summary>
    Public Function deletewarehouseshelf() As Integer
        Dim cmdnx As New MySqlCommand

        Try
            If connect() = True Then
                With cmdnx
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletewarehouseshelf"
                    .Parameters.AddWithValue("pShelfID", Me.WarehouseshelfID)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return 1
                End With
            End If
        Catch ex As MySqlException
            ' MySQL error 1451 is a foreign-key violation: another row still references this
            ' shelf. Other MySQL errors show their message and return 0.
            If ex.Number = 1451 Then
                MsgBox("warehouseshelf in use", vbCritical, "Cannot delete")
            Else
                MsgBox(ex.Message, vbExclamation, "")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            ' Converts to 0, the same result as the MySqlException path, which falls through to
            ' the final Return.
            Return False
        Finally
            If cmdnx.Connection IsNot Nothing Then cmdnx.Connection.Close()
            cmdnx.Dispose()
        End Try
        Return False
    End Function


End Class
