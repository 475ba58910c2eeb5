''' <summary>
''' Holds one warehouse shelf type record (ID, name, unit, cost per unit and a linked charge) and
''' moves it to and from a MySQL database. Each data method calls connect(), points a new command at
''' the shared _cn connection, and runs either a stored procedure or SQL text. Each one closes the
''' connection and disposes the command in its Finally block. The add and edit methods send the
''' current property values, and delete sends only ShelfTypeID. The search and select methods build
''' a new instance from each reader row into an ArrayList. On failure the list methods return
''' Nothing and the write methods report False or 0, some after showing a message box.
''' </summary>
<Serializable()>
Public Class WarehouseShelfType
    Private _ShelfTypeID As Integer
    Private _ShelfType, _Unit As String
    Private _CostPerUnit As Decimal
    ''' <summary>
    ''' Only selectUnitWarehouseShelfTypes fills this from the database; the other loaders leave it
    ''' Nothing.
    ''' </summary>
    Private _charge As charge
    Private _shelfTypeQty As Integer
    Public Property myCharge() As charge
        Get
            Return _charge
        End Get
        Set(ByVal value As charge)
            _charge = value
        End Set
    End Property
    Public Property ShelfTypeID() As Integer
        Get
            Return _ShelfTypeID
        End Get
        Set(ByVal value As Integer)
            _ShelfTypeID = value
        End Set
    End Property
    Public Property Unit() As String
        Get
            Return _Unit
        End Get
        Set(ByVal value As String)
            _Unit = value
        End Set
    End Property
    Public Property ShelfType() As String
        Get
            Return _ShelfType
        End Get
        Set(ByVal value As String)
            _ShelfType = value
        End Set
    End Property
    Public Property CostPerUnit() As Decimal
        Get
            Return _CostPerUnit
        End Get
        Set(ByVal value As Decimal)
            _CostPerUnit = value
        End Set
    End Property

    ''' <summary>
    ''' Every parameter is optional, so an empty instance can be made just to call the data methods;
    ''' pCharge stays Nothing unless given.
    ''' </summary>
    Public Sub New(Optional pShelfTypeID As Integer = 0, Optional pShelfType As String = "", Optional pUnit As String = "", _
        Optional pCostPerUnit As Decimal = 0, Optional pCharge As charge = Nothing)

        _ShelfTypeID = pShelfTypeID
        _ShelfType = pShelfType
        _Unit = pUnit
        _CostPerUnit = pCostPerUnit
        myCharge = pCharge

    End Sub
    ''' <summary>
    ''' Sends only ShelfType, Unit and CostPerUnit, so ShelfTypeID and the charge are not stored by
    ''' this call. The result stays at its default False when connect() fails, and is False after a
    ''' message box when execution throws.
    ''' </summary>
    Public Function addWarehouseShelfType() As Boolean
        Dim _sqlCmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim myTI As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With _sqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addWarehouseShelfType"
                    .Parameters.AddWithValue("pShelfType", Me.ShelfType)
                    .Parameters.AddWithValue("pUnit", Me.Unit)
                    .Parameters.AddWithValue("pCostPerUnit", Me.CostPerUnit)
                    .ExecuteNonQuery()
                    addWarehouseShelfType = True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            addWarehouseShelfType = False
        Finally
            ' Runs whether the insert succeeded or threw. The Nothing check is needed because
            ' .Connection is assigned only after connect() succeeds.
            If _sqlCmd.Connection IsNot Nothing Then _sqlCmd.Connection.Close()
            _sqlCmd.Dispose()
        End Try
    End Function
    Public Function searchWarehouseShelfType(ByVal sql As String) As ArrayList
        Dim rs As MySql.Data.MySqlClient.MySqlDataReader = Nothing
        Dim _sqlCmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With _sqlCmd
                    .Connection = _cn
                    Dim outerOpertor, innerOpertor, whereCmd As String
                    outerOpertor = ""
                    innerOpertor = ""
                    whereCmd = ""
                    Dim toSearch As String() = {"ShelfType", "Unit"}
                    ' The split drops extra spaces, so only a blank input yields an empty word,
                    ' and its "%%" pattern matches every non-null ShelfType or Unit.
                    Dim searchItem As String() = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim searchIndex As Integer = 0
                    For Each pSearch In searchItem
                        whereCmd += outerOpertor
                        ' Reset for each word so that word's group does not start with a stray
                        ' "or".
                        innerOpertor = ""
                        For Each pField In toSearch
                            whereCmd += innerOpertor & pField & " like @pSearch" & searchIndex
                            innerOpertor = " or "
                        Next
                        ' The words reach the query only as parameter values, while column names
                        ' and operators come from fixed strings. searchIndex keeps each word's
                        ' parameter name unique.
                        .Parameters.AddWithValue("@pSearch" & searchIndex, "%" & pSearch & "%")
                        searchIndex += 1
                        outerOpertor = ") or ("
                    Next
                    ' The left join keeps shelf types that have no charge, but no charge columns
                    ' are read into the objects built below.
                    whereCmd = "select * from WarehouseShelfTypes wh left join charges ch on (wh.chargeID = ch.ChargeID) where ((" & whereCmd & ")) limit 1000"
                    .CommandText = whereCmd
                    .CommandType = CommandType.Text
                    Dim WarehouseShelfTypes As New ArrayList
                    rs = .ExecuteReader
                    Do While rs.Read = True
                        ' Only a null CostPerUnit is mapped to 0. A null ShelfType or Unit fails
                        ' the String conversion, the empty Catch swallows it, and the whole search
                        ' returns Nothing.
                        Dim ps As New WarehouseShelfType(rs("ShelfTypeID"), rs("ShelfType"), rs("Unit"), IIf(rs("CostPerUnit") Is DBNull.Value, 0, rs("CostPerUnit")))
                        WarehouseShelfTypes.Add(ps)
                    Loop
                    rs.Close()
                    .Connection.Close()
                    Return WarehouseShelfTypes
                End With
            End If
        Catch ex As Exception
        Finally
            If rs IsNot Nothing Then rs.Close()
            If _sqlCmd.Connection IsNot Nothing Then _sqlCmd.Connection.Close()
            _sqlCmd.Dispose()
        End Try
        searchWarehouseShelfType = Nothing
    End Function
    ''' <summary>
    ''' The only loader that builds a charge for each row, from ChargeID, Chargename and CType. A
    ''' null ShelfType is replaced by placeholder text rather than failing, but a null in any other
    ''' column ends the load with Nothing.
    ''' </summary>
    Public Function selectUnitWarehouseShelfTypes() As ArrayList
        Dim rs As MySql.Data.MySqlClient.MySqlDataReader = Nothing
        Dim _sqlCmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With _sqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectWarehouseShelfTypes"
                    rs = .ExecuteReader
                    Dim WarehouseShelfTypes As New ArrayList
                    Do While rs.Read = True
                        Dim _WarehouseShelfType As New WarehouseShelfType(rs("ShelfTypeID"), IIf(rs("ShelfType") Is DBNull.Value, "No WarehouseShelfType in database ", rs("ShelfType")), rs("Unit"), rs("CostPerUnit"), New charge(rs("ChargeID"), rs("Chargename"), rs("CType")))
                        WarehouseShelfTypes.Add(_WarehouseShelfType)
                    Loop
                    rs.Close()
                    .Connection.Close()
                    Return WarehouseShelfTypes
                End With
            End If
        Catch ex As Exception
        Finally
            If rs IsNot Nothing Then rs.Close()
            If _sqlCmd.Connection IsNot Nothing Then _sqlCmd.Connection.Close()
            _sqlCmd.Dispose()
        End Try
        selectUnitWarehouseShelfTypes = Nothing
    End Function
    ''' <summary>
    ''' Reads the table directly without the charge and without null handling, so any null column
    ''' makes the method return Nothing.
    ''' </summary>
    Public Function selectWarehouseShelfTypes() As ArrayList
        Dim _sqlCmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With _sqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from warehouseshelftypes"
                    Dim rs As MySql.Data.MySqlClient.MySqlDataReader = .ExecuteReader
                    Dim WarehouseShelfTypes As New ArrayList
                    Do While rs.Read = True
                        Dim _WarehouseShelfType As New WarehouseShelfType(rs("ShelfTypeID"), rs("ShelfType"), rs("Unit"), rs("CostPerUnit"))
                        WarehouseShelfTypes.Add(_WarehouseShelfType)
                    Loop
                    rs.Close()
                    .Connection.Close()
                    Return WarehouseShelfTypes
                End With
            End If
        Catch ex As Exception
        Finally
            If _sqlCmd.Connection IsNot Nothing Then _sqlCmd.Connection.Close()
            _sqlCmd.Dispose()
        End Try
        selectWarehouseShelfTypes = Nothing
    End Function
    ''' <summary>
    ''' Updates the row matched by ShelfTypeID with all three editable fields. Failures return False
    ''' with no message. If connect() fails the result stays at its default False.
    ''' </summary>
    Public Function editWarehouseShelfType() As Boolean
        Dim _sqlCmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With _sqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editWarehouseShelfType"
                    .Parameters.AddWithValue("pShelfTypeID", Me.ShelfTypeID)
                    .Parameters.AddWithValue("pShelfType", Me.ShelfType)
                    .Parameters.AddWithValue("pUnit", Me.Unit)
                    .Parameters.AddWithValue("pCostPerUnit", Me.CostPerUnit)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    editWarehouseShelfType = True
                End With
            End If
        Catch ex As Exception
            editWarehouseShelfType = False
        Finally
            If _sqlCmd.Connection IsNot Nothing Then _sqlCmd.Connection.Close()
            _sqlCmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Returns 1 when the procedure runs and 0 on any failure or when connect() fails.
    ''' </summary>
    Public Function deleteWarehouseShelfType() As Integer
        Dim _sqlCmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With _sqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteWarehouseShelfType"
                    .Parameters.AddWithValue("pShelfTypeID", Me.ShelfTypeID)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return 1
                End With
            End If
        Catch ex As MySql.Data.MySqlClient.MySqlException
            ' MySQL error 1451 is the foreign key failure raised when other rows still reference
            ' this one. Other MySQL errors show nothing and fall through to return 0.
            If ex.Number = 1451 Then
                MsgBox("WarehouseShelfType in use", MsgBoxStyle.Critical, "Cannot delete")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            deleteWarehouseShelfType = 0
        Finally
            If _sqlCmd.Connection IsNot Nothing Then _sqlCmd.Connection.Close()
            _sqlCmd.Dispose()
        End Try
        ' Reached after any caught exception or a failed connect(), so callers see 0 in every case
        ' except success.
        deleteWarehouseShelfType = 0
    End Function
End Class
