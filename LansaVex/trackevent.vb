' Represents a tracked event, an id and a name, and reads and writes it in the MySQL events table.
' Add, edit and delete call stored procedures, while the search and list methods run text queries
' and map EventId and eventname into new instances. Each database method runs only if connect()
' returns True, works on the shared _cn and closes it in Finally; errors are shown in a message
' box and returned as False, 0 or Nothing.
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports System.Globalization

<Serializable()> Public Class trackevent

    Private _trackeventid As Integer
    Private _name As String
    ''' <summary>
    ''' Fixed en-US title-casing helper for add and edit; the constructor's pname parameter hides
    ''' this field only inside New.
    ''' </summary>
    Dim pname As TextInfo = New CultureInfo("en-US", False).TextInfo

    Property trackeventid() As Integer
        Get
            Return _trackeventid
        End Get
        Set(ByVal value As Integer)
            _trackeventid = value
        End Set
    End Property

    Property name() As String
        Get
            Return _name
        End Get
        Set(ByVal value As String)
            _name = value
        End Set
    End Property
    ''' <summary>
    ''' Both arguments are optional, so New trackevent() gives id 0 and an empty name.
    ''' </summary>
    Sub New(Optional ByVal ptrackeventid As Integer = 0, Optional ByVal pname As String = "")
        _trackeventid = ptrackeventid
        _name = pname
    End Sub
    ''' <summary>
    ''' Sends only the name, title-cased, so "board meeting" is stored as "Board Meeting"; the id is
    ''' not sent. Returns the Boolean default False when connect() fails.
    ''' </summary>
    Function addtrackevent() As Boolean
        Dim cmd = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addevent"
                    .Parameters.AddWithValue("pname", pname.ToTitleCase(name))
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    Function searchevent(ByVal sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    Dim flt As String = "", subfilt As String = "", wholefilter As String = ""
                    Dim fields() As String = {"eventname"}
                    Dim filt() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim paramIndex As Integer = 0
                    For Each f In filt
                        wholefilter += flt
                        subfilt = ""
                        For Each field In fields
                            wholefilter += subfilt + field + " like @p" & paramIndex
                            .Parameters.AddWithValue("@p" & paramIndex, "%" & f & "%")
                            paramIndex += 1
                            subfilt = " or "
                        Next
                        flt = ") or ("
                    Next
                    wholefilter = "select * from events where ((" + wholefilter + "))"
                    .CommandText = wholefilter
                    .CommandType = CommandType.Text
                    Dim objects As New ArrayList
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim obj As trackevent
                    Do While dr.Read()
                        ' A NULL EventId or eventname fails the conversion to the constructor's
                        ' types, and the catch makes the method return Nothing rather than a
                        ' partial list.
                        obj = New trackevent(dr("EventId"), dr("eventname"))

                        objects.Add(obj)
                    Loop
                    dr.Close()
                    Return objects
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
    ''' Lists every event with no filter; an empty table gives an empty list, a failed connect or an
    ''' error gives Nothing.
    ''' </summary>
    Function selecttrackevent() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from events"
                    dr = .ExecuteReader
                    Dim objects As New ArrayList
                    Dim obj As trackevent
                    Do While dr.Read()
                        obj = New trackevent(dr("EventId"), dr("eventname"))

                        objects.Add(obj)
                    Loop
                    dr.Close()
                    Return objects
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
    ''' Updates the name of the event with this trackeventid, title-cased the same way as
    ''' addtrackevent.
    ''' </summary>
    Function edittrackevent() As Boolean
        Dim cmd = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editevent"
                    .Parameters.AddWithValue("peventid", Me.trackeventid)
                    .Parameters.AddWithValue("pname", pname.ToTitleCase(name))
                    .ExecuteNonQuery()
                End With
                Return True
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
    ''' Returns 1 whenever the procedure runs without error, whether or not a row with that id
    ''' existed; gives 0 on error or failed connect.
    ''' </summary>
    Function deletetrackevent() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteevent"
                    .Parameters.AddWithValue("peventid", Me.trackeventid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function


End Class
