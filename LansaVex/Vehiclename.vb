' Stores vehicle makes in MySQL and exposes each name in uppercase through the vehiclename
' property. Add and edit send the property's text to stored procedures and delete sends only the
' id. Search and select turn each result row into a new vehiclename inside an ArrayList. Each
' database method calls connect(), runs the instance's shared command on _cn and closes that
' connection in Finally. Add, edit and delete show a message box on error and report False or 0,
' while search and select return Nothing on any error.
Imports System.Data
Imports System.Globalization
Imports MySql.Data.MySqlClient
<Serializable()> _
Public Class vehiclename
    Dim _vehiclenameid As Integer
    Dim _vehiclename As String
    ''' <summary>
    ''' Shared by every database method of the instance. Each method resets its connection, type,
    ''' text and parameters before running, and none of them disposes it.
    ''' </summary>
    Dim _cm As MySqlCommand = New MySqlCommand
    Public Property vehiclenameid() As Integer
        Get
            Return _vehiclenameid
        End Get
        Set(Value As Integer)
            _vehiclenameid = Value
        End Set
    End Property
    ''' <summary>
    ''' Both read and write uppercase the text. A name of "abc" set through vehiclename or the constructor
    ''' reads back as "ABC". If the name is Nothing, reading throws.
    ''' </summary>
    Public Property vehiclename As String
        Get
            Return _vehiclename.ToUpper()
        End Get
        Set(value As String)
            _vehiclename = value.ToUpper()
        End Set
    End Property
    ''' <summary>
    ''' The constructor bypasses the setter, so the stored text keeps its case until it is read
    ''' through vehiclename.
    ''' </summary>
    Public Sub New(Optional ByVal pvehiclenameid As Integer = 0, Optional ByVal pvehiclename As String = "")
        _vehiclenameid = pvehiclenameid
        _vehiclename = pvehiclename
    End Sub
    Public Function addvehiclename() As Boolean
        Try
            If connect() Then
                With _cm
                    Dim ti As TextInfo = New CultureInfo("en-US", False).TextInfo
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addvehiclemake"
                    .Parameters.Clear()
                    ' The value is read through the property, so a name given as "ford" is sent as
                    ' "FORD".
                    .Parameters.AddWithValue("pvehiclemake", vehiclename)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function
    Public Function searchvehiclename(ByVal sql As String) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    Dim param As String = ""
                    Dim p1 As String = ""
                    Dim finalSql As String = ""

                    Dim parameters() As String = New String() {"vehiclename"}
                    ' Consecutive spaces are dropped. Only a blank search keeps one empty word,
                    ' whose "%%" pattern matches every non-null name.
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

                    finalSql = "select * from vehiclenames where ((" & finalSql & "))"

                    .CommandText = finalSql
                    .CommandType = CommandType.Text

                    Dim ar As New ArrayList
                    Dim reader As MySqlDataReader
                    reader = .ExecuteReader
                    Dim my As vehiclename
                    While reader.Read
                        my = New vehiclename(reader("vehiclenameid"), reader("vehiclename"))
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
    Public Function selectvehiclename() As ArrayList
        Try
            If connect() Then
                Dim reader As MySqlDataReader
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectvehiclename"
                    ' Clears parameters left on the shared command by an earlier add, edit, delete
                    ' or search, so none of them are sent with this parameterless procedure.
                    .Parameters.Clear()
                    reader = .ExecuteReader
                End With
                Dim collection As New ArrayList
                Dim my As vehiclename
                While (reader.Read)
                    my = New vehiclename(reader("vehiclenameid"), reader("vehiclename"))
                    collection.Add(my)
                End While
                reader.Close()
                Return collection
            End If
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    Public Function editvehiclename() As Boolean
        Try
            If connect() Then
                With _cm
                    Dim ti As TextInfo = New CultureInfo("en-US", False).TextInfo
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editvehiclemake"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pvehiclenameid", vehiclenameid)
                    ' The property already returns uppercase text, and ToTitleCase leaves words
                    ' written entirely in capitals as they are, so "ford" is sent as "FORD". A
                    ' Nothing name throws here, the message is shown and False is returned.
                    .Parameters.AddWithValue("pvehiclename", ti.ToTitleCase(vehiclename))
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Yields 1 after the procedure runs and 0 after a caught error. When connect() fails, no
    ''' Return is reached and the Integer default 0 results.
    ''' </summary>
    Public Function deletevehiclename() As Integer
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletevehiclename"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pvehiclenameid", vehiclenameid)
                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function
End Class
