' Holds one user's daily report (text, report date, amounts given, spent and refunded) and reads
' and writes such reports in a MySQL database. Most data methods share one path: call connect(),
' point the shared _cm command at _cn, fill its parameters, run a stored procedure or a text
' query, turn each reader row into a new dailyreport, and close the connection in Finally. Insert,
' edit, delete and the per-user queries read this instance's own fields, so callers set user,
' reportdate and the amounts before calling. Errors are shown in a message box and returned as
' Nothing, False or 0 instead of being thrown.
Imports MySql.Data.MySqlClient
<Serializable()>
Public Class dailyreport
    Private _dailyreportid As Integer
    Private _amountgiven As Decimal
    Private _dailyreport As String
    Private _reportdate As Date
    Private _user As User
    Private _reportstamp As Date
    Private _amountspent As Decimal
    Private _reportrefund As Decimal
    ''' <summary>
    ''' One command object is kept per instance and reused by every data method. NonSerialized keeps
    ''' it out of the serialized form of a report.
    ''' </summary>
    <NonSerialized>
    Private _cm As New MySqlCommand
    Public Property dailyreportid() As Integer
        Get
            Return _dailyreportid
        End Get
        Set(ByVal value As Integer)
            _dailyreportid = value
        End Set
    End Property
    Public Property amountgiven() As Decimal
        Get
            Return _amountgiven
        End Get
        Set(ByVal value As Decimal)
            _amountgiven = value
        End Set
    End Property
    Public Property amountspent() As Decimal
        Get
            Return _amountspent
        End Get
        Set(ByVal value As Decimal)
            _amountspent = value
        End Set
    End Property
    Public Property reportstamp() As Date
        Get
            Return _reportstamp
        End Get
        Set(ByVal value As Date)
            _reportstamp = value
        End Set
    End Property

    Public Property reportrefund
        Get
            Return _reportrefund
        End Get
        Set(value)
            _reportrefund = value
        End Set
    End Property
    Public Property user() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property
    Public Property dailyreport() As String
        Get
            Return _dailyreport
        End Get
        Set(ByVal value As String)
            _dailyreport = value
        End Set
    End Property
    Public Property reportdate() As Date
        Get
            Return _reportdate
        End Get
        Set(ByVal value As Date)
            _reportdate = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional. A Date passed as Nothing becomes Date.MinValue. When puser is
    ''' left as Nothing, user stays unset, so any method that reads user.userid needs a user
    ''' assigned first.
    ''' </summary>
    Public Sub New(Optional ByVal pdailyreportid As Integer = 0, Optional ByVal pdailyreport As String = "", Optional ByVal pamountgiven As Decimal = 0, Optional ByVal pamountspent As Decimal = 0, Optional ByVal preportrefund As Decimal = 0, Optional ByVal preportdate As Date = Nothing, Optional ByVal puser As User = Nothing, Optional ByVal preportstamp As Date = Nothing)
        _dailyreportid = pdailyreportid
        _amountgiven = pamountgiven
        _reportstamp = preportstamp
        _user = puser
        _dailyreport = pdailyreport
        _reportdate = preportdate
        _reportrefund = preportrefund
        _amountspent = pamountspent
    End Sub
    ''' <summary>
    ''' Sends this instance's amounts, text, date and user id to the adddailyreport procedure;
    ''' dailyreportid is not sent. Whatever rows the procedure selects come back as new dailyreport
    ''' objects. Returns Nothing when connect() is False or an error occurs.
    ''' </summary>
    Public Function adddailyreport() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "adddailyreport"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pamountgiven", amountgiven)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pdailyreport", dailyreport)
                    .Parameters.AddWithValue("preportdate", reportdate)
                    .Parameters.AddWithValue("pamountspent", amountspent)
                    .Parameters.AddWithValue("preportrefund", reportrefund)
                    Dim odr As MySqlDataReader = .ExecuteReader
                    Dim list As New ArrayList
                    While (odr.Read)
                        ' Each row becomes a report whose User carries only the userid;
                        ' reportstamp is left as Nothing.
                        Dim odailyreport As New dailyreport(odr("dailyreportid"), odr("dailyreport"), odr("amountgiven"), odr("amountspent"), odr("reportrefund"), odr("reportdate"), New User(odr("userid")), Nothing)
                        list.Add(odailyreport)
                    End While
                    odr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs on every exit, including after Return list, so the connection is closed whether
            ' the reader loop finished or threw.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    Public Function searchdailyreport(ByVal sql As String) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    ' Cleared so that the @pwordN names added below do not clash with parameters
                    ' left over from an earlier call on the same command.
                    .Parameters.Clear()
                    Dim subsql As String = ""
                    Dim columnSep As String = ""
                    Dim key As String = ""
                    Dim myfields() As String = {"dailyreport", "reportdate"}
                    ' Extra spaces are dropped; only an empty input produces an empty word. Its
                    ' pattern %% matches every row whose fields are not null.
                    Dim word() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim mysqlstr As String = ""
                    Dim wordindex As Integer = 0
                    For Each myword As String In word
                        ' Empty for the first word. Afterwards it closes the previous word's group
                        ' and opens the next one.
                        mysqlstr = mysqlstr & subsql
                        columnSep = ""
                        For Each myfield As String In myfields
                            mysqlstr = mysqlstr & columnSep
                            mysqlstr = mysqlstr & myfield & " like @pword" & wordindex
                            columnSep = " or "
                        Next
                        ' Each word is wrapped in % to give a substring match, and it reaches the
                        ' SQL only as a parameter value, never as query text.
                        .Parameters.AddWithValue("@pword" & wordindex, "%" & myword & "%")
                        wordindex = wordindex + 1
                        subsql = ") or ("
                    Next
                    ' The outer parentheses close the last word's group, which the loop leaves
                    ' open.
                    mysqlstr = "select * from dailyreports where ((" & mysqlstr & "))"
                    .CommandText = mysqlstr
                    .CommandType = CommandType.Text
                    Dim list As New ArrayList
                    Dim odr As MySqlDataReader = .ExecuteReader
                    While (odr.Read)
                        Dim odailyreport As New dailyreport(odr("dailyreportid"), odr("dailyreport"), odr("amountgiven"), odr("amountspent"), odr("reportrefund"), odr("reportdate"), New User(odr("userid")), Nothing)
                        list.Add(odailyreport)
                    End While
                    odr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists reports of all users whose dates fall between the two arguments, as the
    ''' selectdailyreportList procedure decides. These rows also carry fullname, so each User is
    ''' built with both id and name. Errors are shown under the title dailyreport List.
    ''' </summary>
    Public Function selectdailyreportList(adate1 As Date, adate2 As Date) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectdailyreportList"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pdatefrom", adate1)
                    .Parameters.AddWithValue("pdateto", adate2)
                    Dim odr As MySqlDataReader = .ExecuteReader
                    Dim list As New ArrayList
                    While (odr.Read)
                        Dim odailyreport As New dailyreport(odr("dailyreportid"), odr("dailyreport"), odr("amountgiven"), odr("amountspent"), odr("reportrefund"), odr("reportdate"), New User(odr("userid"), odr("fullname")), Nothing)
                        list.Add(odailyreport)
                    End While
                    odr.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, , "dailyreport List")
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends the id and every editable field to editdailyreport. Returns True once ExecuteNonQuery
    ''' finishes without an exception, whether or not any row changed. Returns False when connect()
    ''' is False or the call fails.
    ''' </summary>
    Public Function editdailyreport() As Boolean
        Try
            If (connect()) Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editdailyreport"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pdailyreportid", dailyreportid)
                    .Parameters.AddWithValue("pamountgiven", amountgiven)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pdailyreport", dailyreport)
                    .Parameters.AddWithValue("preportdate", reportdate)
                    .Parameters.AddWithValue("preportrefund", reportrefund)
                    .Parameters.AddWithValue("pamountspent", amountspent)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Lists this instance's user's reports between DateFrom and DateTo through the
    ''' selectuserdailyreport procedure. user must be set, or reading user.userid throws and the
    ''' error path returns Nothing.
    ''' </summary>
    Public Function selectdailyreportbyid(DateFrom As Date, DateTo As Date) As ArrayList
        Dim returnlist As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandText = "selectuserdailyreport"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.Clear()
                    'parameters
                    With .Parameters
                        .AddWithValue("puserid", user.userid)
                        .AddWithValue("pdatefrom", DateFrom)
                        .AddWithValue("pdateto", DateTo)
                    End With
                    'parameters

                    returnlist = New ArrayList
                    Dim odr As MySqlDataReader = .ExecuteReader
                    While odr.Read
                        Dim dailyreport As New dailyreport(odr("dailyreportid"), odr("dailyreport"), odr("amountgiven"), odr("amountspent"), odr("reportrefund"), odr("reportdate"), New User(odr("userid")), Nothing)
                        returnlist.Add(dailyreport)
                    End While
                    odr.Close()
                    Return returnlist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns this user's reports on the calendar day of reportdate. The date is sent as a
    ''' yyyy-MM-dd string and both sides go through date(), so a reportdate with any time of day
    ''' matches every row from that day.
    ''' </summary>
    Public Function selecttodayuserReport() As ArrayList
        Dim returnlist As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .Parameters.Clear()
                    .CommandText = "select * from dailyreports where date(reportdate) = date(@preportdate) and userid = @puserid"
                    .Parameters.AddWithValue("@preportdate", reportdate.ToString("yyyy-MM-dd"))
                    .Parameters.AddWithValue("@puserid", user.userid)
                    .CommandType = CommandType.Text
                    returnlist = New ArrayList
                    Dim odr As MySqlDataReader = .ExecuteReader
                    While odr.Read
                        ' reportstamp is omitted here, so it takes its default of Nothing, as in
                        ' the other readers.
                        Dim dailyreport As New dailyreport(odr("dailyreportid"), odr("dailyreport"), odr("amountgiven"), odr("amountspent"), odr("reportrefund"), odr("reportdate"), New User(odr("userid")))
                        returnlist.Add(dailyreport)
                    End While
                    odr.Close()
                    Return returnlist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Totals this user's petty cash expenseamount, as recipient, on reportdate's day. The result
    ''' is meant as the amount given for the report.
    ''' </summary>
    Public Function selectamountgiven() As Decimal
        Dim amt As Decimal
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .Parameters.Clear()
                    ' SUM with no matching rows still returns one row, but with a NULL amount.
                    .CommandText = "select sum(expenseamount) amount from pettycashtransactions where date(expensedate) = (@preportdate) and recipientid = @puserid"
                    .Parameters.AddWithValue("@preportdate", reportdate.ToString("yyyy-MM-dd"))
                    .Parameters.AddWithValue("@puserid", user.userid)
                    .CommandType = CommandType.Text
                    Dim odr As MySqlDataReader = .ExecuteReader
                    While odr.Read
                        ' A NULL total becomes 0. The aggregate gives a single row, so the loop
                        ' assigns amt once.
                        amt = IIf(odr("amount") Is DBNull.Value, 0, odr("amount"))
                    End While
                    odr.Close()
                    ' amt is returned only after the reader is closed. Finally then closes the
                    ' connection.
                    Return amt
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' This overload takes no arguments and calls selectPettyCashdailyreport without adding any
    ''' parameters. Each row fills only dailyreportid, amountgiven and amountspent. The text is
    ''' empty and the other fields keep their constructor defaults.
    ''' </summary>
    Public Function selectdailyreportbyid() As ArrayList
        Dim returnlist As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandText = "selectPettyCashdailyreport"
                    .CommandType = CommandType.StoredProcedure
                    'parameters
                    With .Parameters

                    End With
                    'parameters

                    returnlist = New ArrayList
                    Dim odr As MySqlDataReader = .ExecuteReader
                    While odr.Read
                        Dim dailyreport As New dailyreport(odr("dailyreportid"), "", odr("amountgiven"), odr("amountspent"))
                        returnlist.Add(dailyreport)
                    End While
                    odr.Close()
                    Return returnlist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Deletes the report identified by dailyreportid alone. Returns 1 after the command runs and 0
    ''' on an exception. When connect() is False the function ends without a Return, so Visual Basic
    ''' gives the Integer default 0.
    ''' </summary>
    Public Function deletedailyreport() As Integer
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletedailyreport"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pdailyreportid", dailyreportid)
                    .ExecuteNonQuery()
                    Return 1
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function

End Class
