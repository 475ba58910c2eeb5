' Holds one terminal (id, name, code and its port) and also does that terminal's MySQL work. Each
' database method calls connect(), runs a command on the shared _cn connection and closes that
' connection in its Finally block, so each call opens and ends its own session. Adding, editing,
' deleting and merging go through stored procedures. searchterminal builds parameterized SQL, and
' the read methods return an ArrayList of new terminal objects whose port is filled only as far as
' each query supplies. Failures end as a message box, False or 0, or Nothing from the read
' methods.
Imports System.Globalization
Imports MySql.Data.MySqlClient
''' <summary>
''' Lets instances be serialized; for binary serialization the port type held in _port must be
''' serializable too.
''' </summary>
<Serializable()>
Public Class terminal
    Private _terminalid As Integer
    Private _name As String
    Private _port As port

    Public Property terminalid As Integer
        Get
            Return _terminalid
        End Get
        Set(value As Integer)
            _terminalid = value
        End Set
    End Property
    Public Property port As port
        Get
            Return _port
        End Get
        Set(value As port)
            _port = value
        End Set
    End Property

    Public Property name As String
        Get
            Return _name
        End Get
        Set(value As String)
            _name = value
        End Set
    End Property
    Private _terminalCode As String
    Public Property terminalCode() As String
        Get
            Return _terminalCode
        End Get
        Set(ByVal value As String)
            _terminalCode = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional, so New terminal() gives id 0, empty name and code, and no port.
    ''' </summary>
    Sub New(Optional pterminalid As Integer = 0, Optional pname As String = "", Optional pport As port = Nothing, Optional pterminalCode As String = "")
        _terminalid = pterminalid
        _name = pname
        _port = pport
        _terminalCode = pterminalCode
    End Sub
    ''' <summary>
    ''' Returns True once the procedure runs; if connect() fails the function ends without a Return
    ''' and yields the Boolean default False.
    ''' </summary>
    Public Function addterminal() As Boolean
        Dim cm As New MySqlCommand()
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addterminal"
                    .Parameters.AddWithValue("pterminal", Me.name)
                    ' port must be set first: with no port this line throws, the Catch shows the
                    ' message, and the result is False.
                    .Parameters.AddWithValue("pportid", Me.port.portid)
                    .Parameters.AddWithValue("pterminalCode", Me.terminalCode)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally runs even after the Return inside the With block, so the shared connection
            ' is closed on success and on failure.
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Uses only its two id arguments and none of the instance's fields, so any instance can make
    ''' the call; what is kept or removed is decided inside the stored procedure.
    ''' </summary>
    Public Function MergeTerminals(pKeepID As Integer, pDeleteID As Integer) As Boolean
        Dim cm As New MySqlCommand()
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "mergeTerminals"
                    .Parameters.AddWithValue("pTerminalToKeepID", pKeepID)
                    .Parameters.AddWithValue("pTerminalToDeleteID", pDeleteID)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Of all the methods, only this one clears the command's parameters before disposing
            ' of it.
            cm.Parameters.Clear()
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function

    Public Function searchterminal(sql As String) As ArrayList
        Dim cm As New MySqlCommand()
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    Dim pre As String = ""
                    Dim wh As String = ""
                    Dim q As String = ""
                    Dim filds() As String = {"portname", "portcountry"}
                    Dim n As Integer = 0
                    ' A blank input is turned into one empty word so that the loop still builds a
                    ' single group.
                    For Each w As String In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        q = q & pre
                        wh = ""
                        ' Each word gets its own parameter, so the search text never becomes part
                        ' of the SQL. The % signs make it a substring match. Doubled spaces give
                        ' no empty word; only empty input gives one, which becomes "%%" and
                        ' matches every row whose port name or country is not null.
                        .Parameters.AddWithValue("@w" & n, "%" & w & "%")
                        For Each f As String In filds
                            q = q & wh & f & " like @w" & n
                            wh = " or "
                        Next
                        n += 1
                        ' pre is empty for the first word and set only afterwards, so the closing
                        ' and opening brackets appear only between groups.
                        pre = ") or ("
                    Next
                    ' The inner join drops terminals whose portid has no row in ports, and at most
                    ' 1000 rows come back.
                    q = "select * from terminals tmn, ports pts where tmn.portid = pts.portid and ((" & q & ")) limit 1000"
                    .CommandText = q
                    .CommandType = CommandType.Text
                    Dim lst As New ArrayList()
                    Dim rd As MySqlDataReader = .ExecuteReader()
                    Do While rd.Read
                        ' Builds a full port from the joined columns; a null terminalCode becomes
                        ' an empty string.
                        Dim p As New terminal(rd("terminalid"), rd("terminalname"), New port(rd("PortId"), rd("portName"), rd("portCode"), rd("portCity"), rd("portCountry")), IIf(rd("terminalCode") Is DBNull.Value, "", rd("terminalcode")))
                        lst.Add(p)
                    Loop
                    rd.Close()
                    .Connection.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        ' Reached only after an error, which the empty Catch swallows, or when connect() fails.
        ' Callers must tell Nothing apart from an empty list.
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists the rows the selectportterminal procedure returns for one port id. Each port carries
    ''' only its id, and the other port fields are empty.
    ''' </summary>
    Public Function selectportterminal(loadportid As Integer) As ArrayList
        Dim cm As New MySqlCommand()
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectportterminal"
                    .Parameters.AddWithValue("pportid", loadportid)
                    rd = .ExecuteReader()
                    Dim lst As New ArrayList()
                    Do While rd.Read
                        ' A null terminal name is swapped for the placeholder text "No terminal in
                        ' database ".
                        Dim p As New terminal(rd("terminalid"), IIf(rd("terminalname") Is DBNull.Value, "No terminal in database ", rd("terminalname")), New port(rd("portid"), "", "", "", ""), rd("terminalCode"))
                        lst.Add(p)
                    Loop
                    rd.Close()
                    .Connection.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns every terminal sorted by name, with no row limit and no join, so each port holds
    ''' only its id.
    ''' </summary>
    Public Function selectterminals() As ArrayList
        Dim cm As New MySqlCommand()
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from terminals order by terminalname asc"
                    rd = .ExecuteReader()
                    Dim lst As New ArrayList()
                    Do While rd.Read
                        Dim p As New terminal(rd("terminalid"), rd("terminalname"), New port(rd("portid"), "", "", "", ""), rd("terminalCode"))
                        lst.Add(p)
                    Loop
                    rd.Close()
                    .Connection.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates the row chosen by terminalid with the current name, port id and code. port must be
    ''' set. Unlike addterminal, an error returns False without a message.
    ''' </summary>
    Public Function editterminal() As Boolean
        Dim cm As New MySqlCommand()
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editterminal"
                    .Parameters.AddWithValue("pterminalid", Me.terminalid)
                    .Parameters.AddWithValue("pterminal", Me.name)
                    .Parameters.AddWithValue("pportid", Me.port.portid)
                    .Parameters.AddWithValue("pterminalCode", Me.terminalCode)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Returns Integer. It gives 1 on success; each Return False converts to 0.
    ''' </summary>
    Public Function deleteterminal() As Integer
        Dim cm As New MySqlCommand()
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteterminal"
                    .Parameters.AddWithValue("pterminalid", Me.terminalid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return 1
                End With
            End If
        Catch ex As MySqlException
            ' MySQL error 1451 means the row is still referenced by a foreign key, so the terminal
            ' is in use. Other MySQL errors show their message and return 0.
            If ex.Number = 1451 Then
                ' Only the foreign-key case gets this fixed message, and it is shown as critical.
                MsgBox("Terminal in use", MsgBoxStyle.Critical, "Cannot delete")
            Else
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            ' False here becomes 0 in the Integer result.
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        ' The MySqlException branch has no Return of its own, so it ends here with 0, as does a
        ' failed connect().
        Return False
    End Function
End Class
