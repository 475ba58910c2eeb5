' Persists vehicle models, each tied to a vehiclename that supplies its make id, through stored
' procedures and text queries over MySQL. Add, edit and delete send the instance's own fields. The
' search, select and make-type methods build a fresh vehiclemodel with a nested vehiclename for
' each row and return them in an ArrayList. Every method calls connect(), attaches _cn to a
' command and closes that connection in Finally. Add, select, delete and edit also dispose the
' instance's shared command there, while both selectMaketype overloads create and dispose a local
' command of their own. Add, edit and selectvehiclemodel read myvehiclename.vehiclenameid, so the
' make must be set first.
Imports System.Data
Imports MySql.Data.MySqlClient
<Serializable()> _
Public Class vehiclemodel
    Dim _vehiclemodelid As Integer
    Dim _vehiclemodel As String
    ''' <summary>
    ''' Holds the make this model belongs to. Its vehiclenameid is the value that add, edit and
    ''' selectvehiclemodel send to the database.
    ''' </summary>
    Dim _vehiclename As vehiclename
    Dim _cm As MySqlCommand = New MySqlCommand
    Public Property vehiclemodelid() As Integer
        Get
            Return _vehiclemodelid
        End Get
        Set(Value As Integer)
            _vehiclemodelid = Value
        End Set
    End Property
    Public Property vehiclemodel As String
        Get
            Return _vehiclemodel
        End Get
        Set(value As String)
            _vehiclemodel = value
        End Set
    End Property
    Public Property myvehiclename() As vehiclename
        Get
            Return _vehiclename
        End Get
        Set(Value As vehiclename)
            _vehiclename = Value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional, so New vehiclemodel() gives id 0, an empty model text and no
    ''' vehiclename.
    ''' </summary>
    Public Sub New(Optional ByVal pvehiclemodelid As Integer = 0, Optional ByVal pvehiclemodel As String = "", Optional ByVal pvehiclename As vehiclename = Nothing)
        _vehiclemodelid = pvehiclemodelid
        _vehiclemodel = pvehiclemodel
        _vehiclename = pvehiclename
    End Sub
    Public Function addvehiclemodel() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addvehiclemodel"

                    .Parameters.Clear()
                    .Parameters.AddWithValue("pvehiclemodel", vehiclemodel)
                    ' The procedure's make-id parameter is filled from the nested vehiclename.
                    ' With myvehiclename unset this line throws, the Catch shows the message and
                    ' the function returns False.
                    .Parameters.AddWithValue("pvehiclemakeid", Me.myvehiclename.vehiclenameid)

                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return False
    End Function
    Public Function searchvehiclemodel(ByVal sql As String) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    Dim param As String = ""
                    Dim p1 As String = ""
                    Dim finalSql As String = ""

                    Dim parameters() As String = New String() {"vehiclemodel"}
                    ' Consecutive spaces are dropped. Only a blank search keeps one empty word,
                    ' whose "%%" pattern matches every non-null model.
                    Dim t As String() = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim i As Integer = 0
                    .Parameters.Clear()
                    For Each s As String In t
                        finalSql = finalSql & param
                        p1 = ""
                        For Each p As String In parameters
                            finalSql = finalSql & p1
                            finalSql = finalSql & p + " like @s" & i
                            p1 = " or "
                        Next
                        .Parameters.AddWithValue("@s" & i, "%" & s & "%")
                        i = i + 1
                        param = ") or ("
                    Next

                    ' The join on vehiclenameid supplies the vehiclename column each row needs for
                    ' its nested make. Models whose vehiclenameid matches no row in vehiclenames
                    ' are not returned.
                    finalSql = "select * from vehiclemodels vm, vehiclenames vn where vm.vehiclenameid = vn.vehiclenameid and ((" & finalSql & "))"

                    .CommandText = finalSql
                    .CommandType = CommandType.Text

                    Dim ar As New ArrayList
                    Dim reader As MySqlDataReader
                    reader = .ExecuteReader
                    Dim my As vehiclemodel
                    While reader.Read
                        ' Each row carries its make's id and name in a new vehiclename, so callers
                        ' need no second query to show the make.
                        my = New vehiclemodel(reader("vehiclemodelid"), reader("vehiclemodel"), New vehiclename(reader("vehiclenameid"), reader("vehiclename")))

                        ar.Add(my)
                    End While
                    reader.Close()
                    Return ar
                End With
            End If
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    Public Function selectvehiclemodel() As ArrayList
        Try
            If connect() Then
                Dim reader As MySqlDataReader
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectvehiclemodels"
                    .Parameters.Clear()
                    ' Limits the result to the make held in myvehiclename. If it is unset, the
                    ' call throws, the empty Catch swallows it and Nothing is returned.
                    .Parameters.AddWithValue("pvehiclenameid", Me.myvehiclename.vehiclenameid)
                    reader = .ExecuteReader
                End With
                Dim collection As New ArrayList
                Dim my As vehiclemodel
                While (reader.Read)

                    my = New vehiclemodel(reader("vehiclemodelid"), reader("vehiclemodel"), New vehiclename(reader("vehiclenameid"), reader("vehiclename")))
                    collection.Add(my)
                End While
                reader.Close()
                ' Closes the connection before returning; Finally then runs and closes it again on
                ' the way out.
                _cm.Connection.Close()
                Return collection
            End If
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function
    Public Function deletevehiclemodel() As Integer
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletevehiclemodel"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pvehiclemodelid", vehiclemodelid)
                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Reads every make type through the selectVehicleMaketype procedure. The local _cm shadows the
    ''' field, so the instance's shared command is left untouched and only this local one is
    ''' disposed.
    ''' </summary>
    Public Function selectMaketype() As ArrayList
        Dim _cm As MySqlCommand = New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectVehicleMaketype"
                    reader = .ExecuteReader
                End With
                Dim collection As New ArrayList
                Dim my As vehiclemodel
                While (reader.Read)
                    ' Maketypeid goes to vehiclemodelid, maketype to vehiclemodel, and MakeID to a
                    ' vehiclename with an empty name.
                    my = New vehiclemodel(reader("Maketypeid"), reader("maketype"), New vehiclename(reader("MakeID"), ""))

                    collection.Add(my)
                End While
                reader.Close()
                Return collection
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Uses the same row mapping as the parameterless overload but keeps only one MakeID. The Int16
    ''' is appended as digits, so makeId 3 gives "... where lvmt.MakeID = 3". Errors show a message
    ''' box and return Nothing.
    ''' </summary>
    Public Function selectMaketype(makeId As Int16) As ArrayList
        Dim _cm As MySqlCommand = New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from log_vehiclemaketype lvmt where lvmt.MakeID = " & makeId
                    reader = .ExecuteReader
                End With
                Dim collection As New ArrayList
                Dim my As vehiclemodel
                While (reader.Read)
                    my = New vehiclemodel(reader("Maketypeid"), reader("maketype"), New vehiclename(reader("MakeID"), ""))

                    collection.Add(my)
                End While
                reader.Close()
                Return collection
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Unlike add and delete, a failure here returns False without any message box, so the caller
    ''' must report it.
    ''' </summary>
    Public Function editvehiclemodel() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editvehiclemodel"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pvehiclemodelid", vehiclemodelid)
                    ' The model is stored uppercased. A vehiclemodel of Nothing throws inside the Try and
                    ' returns False.
                    .Parameters.AddWithValue("pvehiclemodel", vehiclemodel.ToUpper)
                    .Parameters.AddWithValue("pvehiclemakeid", Me.myvehiclename.vehiclenameid)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return False
    End Function
End Class
