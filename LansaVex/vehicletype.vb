' Holds a vehicle type's id and name and stores them in MySQL. It uses stored procedures for add,
' edit and delete, and SQL text for listing and searching. Every method runs only when connect()
' returns True. Each closes the command's connection in Finally but keeps the command object for
' the next call. The list methods return an ArrayList of new vehicletype objects, which is empty
' when no rows match and Nothing when connect() fails or an exception occurs.
Imports MySql.Data.MySqlClient

''' <summary>
''' A vehicle type, also used to carry other income types. One MySqlCommand is kept per instance and
''' reused by every method. Each method that adds parameters clears the ones left by the
''' previous call first.
''' </summary>
<Serializable()> Public Class vehicletype
    Private _vehicletypeid As Integer
    Private _vehicletype As String
    ''' <summary>
    ''' Never disposed in this class; each method reassigns Connection, CommandType and CommandText
    ''' before executing.
    ''' </summary>
    Private _cm As New MySqlCommand

    Public Property vehicletypeid() As Integer
        Get
            Return _vehicletypeid
        End Get
        Set(ByVal pCityID As Integer)
            _vehicletypeid = pCityID
        End Set
    End Property
    ''' <summary>
    ''' The getter upper-cases on every read, while the constructor stores its argument unchanged,
    ''' so a name loaded as "Van" is held as "Van" but returned as "VAN". The setter calls ToUpper
    ''' on its value, so the value must not be Nothing.
    ''' </summary>
    Public Property vehicletype() As String
        Get
            Return _vehicletype.ToUpper
        End Get
        Set(ByVal pcity As String)
            _vehicletype = pcity.ToUpper
        End Set
    End Property
    ''' <summary>
    ''' The empty-string default keeps _vehicletype non-null, so the getter's ToUpper does not fail
    ''' on a default instance.
    ''' </summary>
    Public Sub New(Optional ByVal pvehicletypeid As Integer = 0, Optional ByVal pvehicletype As String = "")

        _vehicletypeid = pvehicletypeid
        _vehicletype = pvehicletype

    End Sub
    ''' <summary>
    ''' Returns True once the addvehicletype procedure runs. Returns False when connect() fails, or
    ''' when an exception is caught after its message is shown.
    ''' </summary>
    Public Function addvehicletype() As Boolean

        Try
            If connect() = True Then
                With _cm
                    Dim textInfo As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addvehicletype"
                    .Parameters.Clear()
                    ' vehicletype is already upper case, and ToTitleCase leaves words that are all capitals
                    ' unchanged, so "PICK UP" is sent as "PICK UP".
                    .Parameters.AddWithValue("pvehicletype", textInfo.ToTitleCase(vehicletype))
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function

    Public Function searchvehicletype(ByVal sql As String) As ArrayList
        'Searches vehicle types for any of the given words
        Dim wordSep As String
        Dim columnSep As String
        Dim criteria As String
        Dim criteriaObj() As String
        Dim Y As MySqlDataReader
        Dim _selecttype As vehicletype
        Dim _selectedTypes As ArrayList
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn

                    wordSep = ""
                    columnSep = ""
                    criteria = ""
                    ' Each name listed here adds one like test per word, joined by or inside that
                    ' word's group. Adding a column therefore widens the search without changing
                    ' the grouping.
                    Dim Listofobjects() As String = {"vehicletype"}
                    ' The index keeps rising across both words and columns, so every placeholder
                    ' name in the query is unique.
                    Dim paramIndex As Integer = 0
                    .Parameters.Clear()
                    ' Extra spaces are dropped. Only an empty search adds "%%", which matches
                    ' every row.
                    criteriaObj = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    For Each x In criteriaObj
                        criteria = criteria & wordSep
                        columnSep = ""
                        For Each obj In Listofobjects
                            criteria = criteria & columnSep
                            criteria = criteria & obj & " like @p" & paramIndex
                            .Parameters.AddWithValue("@p" & paramIndex, "%" & x & "%")
                            paramIndex += 1
                            columnSep = " or "
                        Next
                        wordSep = ") or ("

                    Next
                    ' The outer double parentheses close the groups that wordSep opens, so n words
                    ' give n parenthesized groups.
                    criteria = "select * from vehicletypes where ((" & criteria & "))"
                    .CommandText = criteria
                    .CommandType = CommandType.Text
                    _selectedTypes = New ArrayList

                    Y = .ExecuteReader

                    While Y.Read
                        _selecttype = New vehicletype(CInt(Y.Item("vehicletypeid")), Y.Item("vehicletype"))
                        _selectedTypes.Add(_selecttype)

                    End While
                    Y.Close()
                    Return _selectedTypes
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Exceptions are swallowed without a message, so a Nothing result is the only sign of failure.
    ''' </summary>
    Public Function selectvehicletype() As ArrayList
        'The function selects the vehicle types from the db
        Dim _dr As MySqlDataReader
        Dim _selectvehicletype As vehicletype
        Dim _selectvehicletypes As ArrayList
        Try
            If connect() = True Then

                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from vehicletypes"
                    _dr = .ExecuteReader

                    _selectvehicletypes = New ArrayList

                    While _dr.Read

                        _selectvehicletype = New vehicletype(CInt(_dr.Item("vehicletypeid")), _dr.Item("vehicletype"))

                        _selectvehicletypes.Add(_selectvehicletype)

                    End While
                    _dr.Close()

                    Return _selectvehicletypes
                End With

            End If
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Fails silently like selectvehicletype. incomeTypeID is converted implicitly to the Integer
    ''' parameter rather than through CInt.
    ''' </summary>
    Public Function selectOtherIncomeType() As ArrayList
        'The function selects the other income types from the db
        Dim _dr As MySqlDataReader
        Dim _selectvehicletype As vehicletype
        Dim _selectvehicletypes As ArrayList
        Try
            If connect() = True Then

                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from otherincometypes"
                    _dr = .ExecuteReader

                    _selectvehicletypes = New ArrayList

                    While _dr.Read

                        ' incomeTypeID becomes vehicletypeid, and incomeType is read back in upper
                        ' case through vehicletype.
                        _selectvehicletype = New vehicletype(_dr.Item("incomeTypeID"), _dr.Item("incomeType"))

                        _selectvehicletypes.Add(_selectvehicletype)

                    End While
                    _dr.Close()

                    Return _selectvehicletypes
                End With

            End If
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends the name as the getter returns it, already upper case. Add, by contrast, passes it
    ''' through ToTitleCase.
    ''' </summary>
    Public Function editvehicletype() As Boolean

        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editvehicletype"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pvehicletypeid", vehicletypeid)
                    .Parameters.AddWithValue("pvehicletype", vehicletype)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function


    ''' <summary>
    ''' Returns 1 after deletevehicletype runs, and 0 when connect() fails or an exception is shown.
    ''' The affected-row count is not read, so an id with no matching row also yields 1.
    ''' </summary>
    Public Function deletevehicletype() As Integer
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletevehicletype"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pvehicletypeid", vehicletypeid)

                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation + vbOKOnly, "")
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return 0
    End Function
End Class
