' Maps rows of the log_activities table to objects and back, with each instance holding one
' activity's id, name and type. Every database method first calls connect(), points the instance's
' single shared command at _cn, runs its statement and closes that connection in a Finally block.
' Adding, editing and deleting pass the current property values to stored procedures. Listing and
' searching read rows into lists of new instances. Names read through the property always come
' back in upper case.
Imports MySql
<Serializable()> Public Class logactivity
    Private _logactivityid As Integer
    Private _logactivityname, _logactivitytype As String


    ''' <summary>
    ''' One command object is reused by every database method of this instance, so each method
    ''' resets its connection, command type, text and parameters before running it.
    ''' </summary>
    Private _cm As New MySql.Data.MySqlClient.MySqlCommand

    Property logactivityid() As Integer
        Get
            Return _logactivityid
        End Get
        Set(ByVal value As Integer)
            _logactivityid = value
        End Set
    End Property

    Property logactivitytype() As String
        Get
            Return _logactivitytype
        End Get
        Set(ByVal value As String)
            _logactivitytype = value
        End Set
    End Property

    Property logactivityname() As String
        Get
            ' The getter upper-cases too, because the constructor stores the raw text without
            ' going through the setter; "login" passed to New still reads as "LOGIN".
            Return _logactivityname.ToUpper
        End Get
        Set(ByVal value As String)
            _logactivityname = value.ToUpper
        End Set
    End Property


    ''' <summary>
    ''' With all defaults this builds an empty record with id 0. Fields are assigned directly,
    ''' bypassing the setters.
    ''' </summary>
    Public Sub New(Optional ByVal plogactivityid As Integer = 0, _
                   Optional ByVal plogactivityname As String = "", _
                   Optional ByVal plogactivitytype As String = "")
        _logactivityid = plogactivityid
        _logactivityname = plogactivityname
        _logactivitytype = plogactivitytype
    End Sub

    ''' <summary>
    ''' Returns True only after the procedure has run. It returns False, after showing a message
    ''' box, on any exception. Finally closes the connection even when the Try block returns.
    ''' </summary>
    Public Function addlogactivity() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addlogactivity"
                    .Parameters.Clear()
                    ' The name is sent through the property, so the stored activity is always
                    ' upper case.
                    .Parameters.AddWithValue("pactivity", logactivityname)
                    .Parameters.AddWithValue("pactivitytype", logactivitytype)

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
        ' Reached only when connect() returns False.
        Return False
    End Function

    ''' <summary>
    ''' The argument is free text split into search words, not a SQL statement. Returns the matching
    ''' records, or Nothing when connect() fails or any exception occurs, since the Catch block is
    ''' empty.
    ''' </summary>
    Public Function searchlogactivity(ByVal sql As String) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    Dim strwhere As String = ""
                    Dim strand As String = ""
                    Dim strcondition = ""
                    Dim fld As String() = {"activitytype", "activity"}
                    ' Extra spaces are dropped. An empty search yields one empty word whose
                    ' pattern "%%" matches every row.
                    Dim criterias As String() = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim pindex As Integer = 0
                    .Parameters.Clear()
                    For Each cr As String In criterias
                        ' strwhere is empty for the first word, so no separator leads the
                        ' condition; each later word's group is prefixed with ") or (".
                        strcondition &= strwhere
                        ' strand is reset so that " or " appears only between the two fields of
                        ' the same word.
                        strand = ""
                        For Each c As String In fld
                            ' Both fields compare against the same parameter, so each word needs
                            ' only one parameter.
                            strcondition &= strand & c & " like @pcr" & pindex
                            strand = " or "
                        Next
                        ' The word is wrapped in % so it matches anywhere in the field; "log" with
                        ' pindex 0 binds @pcr0 to "%log%".
                        .Parameters.AddWithValue("@pcr" & pindex, "%" & cr & "%")
                        pindex += 1
                        strwhere = ") or ("
                    Next
                    ' Each word becomes an ORed group matching either field, e.g. "login user"
                    ' gives ((activitytype like @pcr0 or activity like @pcr0) or
                    ' (activitytype like @pcr1 or activity like @pcr1)).
                    strcondition = "select * from log_activities where ((" & strcondition & "))"
                    .CommandText = strcondition
                    .CommandType = CommandType.Text
                    Dim list As New ArrayList
                    Dim dbreader As MySql.Data.MySqlClient.MySqlDataReader = .ExecuteReader
                    Dim logactivity As logactivity
                    Do While dbreader.Read
                        ' The activity column feeds the name through the constructor, which keeps
                        ' its database casing until it is read through the property.
                        logactivity = New logactivity(CInt(dbreader.Item("activityid")), _
                                                      CStr(dbreader.Item("activity")), _
                                                      CStr(dbreader.Item("activitytype")))

                        list.Add(logactivity)
                    Loop
                    ' The reader is closed before returning, and Finally then closes the
                    ' connection.
                    dbreader.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads every row without a filter; like the search, it returns Nothing when connect() fails
    ''' or an error occurs.
    ''' </summary>
    Public Function selectlogactivity() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from log_activities"
                    Dim dbreader As MySql.Data.MySqlClient.MySqlDataReader
                    dbreader = .ExecuteReader
                    Dim list As New ArrayList
                    Dim logactivity As logactivity
                    Do While dbreader.Read
                        logactivity = New logactivity(CInt(dbreader.Item("activityid")), _
                                                      CStr(dbreader.Item("activity")), _
                                                      CStr(dbreader.Item("activitytype")))
                        list.Add(logactivity)
                    Loop
                    dbreader.Close()
                    Return list
                End With
            End If
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates the row whose id is logactivityid, so the id must be set before calling; returns
    ''' True or False under the same rules as addlogactivity.
    ''' </summary>
    Public Function editlogactivity() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editlogactivity"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pactivityid", logactivityid)
                    .Parameters.AddWithValue("pactivity", logactivityname)
                    .Parameters.AddWithValue("pactivitytype", logactivitytype)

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
    ''' Signals its outcome as an Integer: 1 after the procedure runs, and 0 on an exception (after
    ''' an exclamation message box) or when connect() fails.
    ''' </summary>
    Public Function deletelogactivity() As Integer
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletelogactivity"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("plogactivityid", logactivityid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        ' Reached only when connect() returns False.
        Return 0
    End Function

End Class
