' Links a shippingagent to a NoToTrack count and a last track date, and stores and queries these
' links in MySQL. Every method calls connect(), runs one command on the shared _cn connection, and
' closes it in Finally. Loaded items get a shippingagent rebuilt with only its id and name. Saving
' reads agent.shippingagentid, so agent must be set before add or edit.
Imports MySql.Data.MySqlClient
Imports System.Globalization
<Serializable()> Public Class agenttrack

    Private _agenttrackid As Integer
    Private _NoToTrack As Integer
    ''' <summary>
    ''' Only this object's shippingagentid is written on add and edit.
    ''' </summary>
    Private _agent As shippingagent
    Private _lasttrackdate As Date
    Dim titlecase As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo()


    Property agenttrackid As Integer
        Get
            Return _agenttrackid
        End Get
        Set(value As Integer)
            _agenttrackid = value
        End Set
    End Property
    Property NoToTrack As Integer
        Get
            Return _NoToTrack
        End Get
        Set(value As Integer)
            _NoToTrack = value
        End Set
    End Property
    Property agent As shippingagent
        Get
            Return _agent
        End Get
        Set(value As shippingagent)
            _agent = value
        End Set
    End Property
    Property lasttrackdate As Date
        Get
            Return _lasttrackdate
        End Get
        Set(value As Date)
            _lasttrackdate = value
        End Set
    End Property

    ''' <summary>
    ''' Arguments go straight into the fields. An omitted date becomes Date.MinValue and an omitted
    ''' agent becomes Nothing, which add and edit cannot save.
    ''' </summary>
    Public Sub New(Optional ByVal pagenttrackid As Integer = 0,
                     Optional ByVal pagent As shippingagent = Nothing,
                     Optional ByVal pNoToTrack As Integer = 0,
                     Optional ByVal plasttrackdate As Date = Nothing)

        _agenttrackid = pagenttrackid
        _NoToTrack = pNoToTrack
        _agent = pagent
        _lasttrackdate = plasttrackdate
    End Sub
    ''' <summary>
    ''' agenttrackid is not sent. A Nothing agent throws NullReferenceException at
    ''' agent.shippingagentid, which is caught, shown and returned as False.
    ''' </summary>
    Public Function addagenttrack() As Boolean

        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addagenttrack"

                    .Parameters.AddWithValue("pagentid", agent.shippingagentid)
                    .Parameters.AddWithValue("pNoToTrack", NoToTrack)
                    .Parameters.AddWithValue("plasttrackdate", lasttrackdate)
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
        Return False
    End Function
    Public Function searchagenttrack(ByVal sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    Dim prefix As String = ""
                    Dim suffix As String = ""
                    Dim conditions As String = ""
                    Dim columnnames As String() = {"shippingagentname", "NoToTrack"}
                    ' Extra spaces are dropped. Only a blank string keeps one empty piece, which
                    ' adds a '%%' pattern that matches any non-null value.
                    Dim parameters As String() = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim index As Integer = 0
                    For Each E As String In parameters
                        conditions += prefix
                        ' Resetting suffix makes each group start without a leading " or ".
                        suffix = ""
                        For Each entry As String In columnnames
                            conditions += suffix
                            conditions += entry & " like @p" & index
                            suffix = " or "
                        Next
                        ' Each word is bound as its own parameter and used by both column tests,
                        ' so its text never enters the SQL string. The % on each side turns it
                        ' into a substring match.
                        .Parameters.AddWithValue("@p" & index, "%" & E & "%")
                        index += 1
                        prefix = ") or ("
                    Next
                    ' The double parentheses keep all OR groups inside one term that is ANDed with
                    ' the join, so each agenttrack row must still pair with its own shippingagent.
                    conditions = "select * from agenttrack at,shippingagent sa where at.agentid = sa.shippingagentid and ((" & conditions & "))"

                    .CommandText = conditions
                    .CommandType = CommandType.Text

                    Dim agenttracklist As New ArrayList

                    Dim reader As MySqlDataReader = .ExecuteReader()

                    Dim A1 As agenttrack

                    While (reader.Read())
                        ' The shippingagent gets only id and name, with the seven other arguments
                        ' blank. A DBNull in any column read here throws, and the method returns
                        ' Nothing.
                        A1 = New agenttrack(
                                      (CInt(reader.Item("agenttrackId"))),
                                      New shippingagent(CInt(reader.Item("agentid")), CStr(reader.Item("shippingagentname")), "", "", "", "", "", "", ""),
                                       CInt(reader.Item("NoToTrack")), CDate(reader.Item("lasttrackdate")))
                        agenttracklist.Add(A1)
                    End While

                    reader.Close()

                    Return agenttracklist

                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Nothing means failure, including a Nothing sql argument that throws at Trim. A
            ' search with no match gives an empty list instead.
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Only agenttrackid is guarded, and a DBNull there becomes 0. A DBNull in agentid,
    ''' shippingagentname, NoToTrack or lasttrackdate throws, shows a message and gives Nothing.
    ''' </summary>
    Public Function selectagenttrack() As ArrayList

        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectagenttrack"
                    Dim reader As MySqlDataReader = .ExecuteReader()
                    Dim agenttracklist As New ArrayList
                    Dim A1 As agenttrack
                    While reader.Read()
                        A1 = New agenttrack(
                           CInt(IIf(reader.Item("agenttrackid") Is DBNull.Value, 0, reader.Item("agenttrackid"))),
                            New shippingagent(
                            CInt(reader.Item("agentid")),
                           CStr(reader.Item("shippingagentname")), "", "", "", "", "", "", ""), CInt(reader.Item("NoToTrack")), CDate(reader.Item("lasttrackdate")))


                        agenttracklist.Add(A1)
                    End While

                    reader.Close()
                    Return agenttracklist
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
    ''' Returns 1 on success and 0 on an exception. When connect() returns False the Function ends
    ''' without Return, so it also yields 0. A Nothing agent fails here as it does in addagenttrack.
    ''' </summary>
    Public Function editagenttrack() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editagenttrack"
                    .Parameters.AddWithValue("pagenttrackid", agenttrackid)
                    .Parameters.AddWithValue("pNoToTrack", NoToTrack)
                    .Parameters.AddWithValue("pagentid", agent.shippingagentid)
                    .Parameters.AddWithValue("plasttrackdate", lasttrackdate)
                    .ExecuteNonQuery()

                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Returns the count that ExecuteNonQuery reports for the procedure. A result of 0 can
    ''' therefore mean nothing was deleted, an error occurred, or connect() returned False.
    ''' </summary>
    Public Function deleteagenttrack() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteagenttrack"
                    .Parameters.AddWithValue("pagenttrackid", agenttrackid)
                    Return .ExecuteNonQuery()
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
