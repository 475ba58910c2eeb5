' Maps rows of the orderTypes table to orderType objects holding an id and a name. addorderType,
' editorderType and deleteorderType pass those fields to stored procedures, while searchorderType
' and selectorderType read rows from plain SQL into new instances in an ArrayList. All methods
' reuse the instance's _cm, so command text, type and parameters set by one call persist until the
' next call changes them. Each method goes on only when connect() returns True and closes the
' shared connection in its Finally block.
Imports MySql.Data.MySqlClient
Imports System.Globalization
<Serializable()> Public Class orderType
    Private _orderTypeid As Integer
    Property orderTypeid() As Integer
        Get
            Return _orderTypeid
        End Get
        Set(ByVal value As Integer)
            _orderTypeid = value
        End Set
    End Property
    Private _orderType As String
    ''' <summary>
    ''' orderType holds the order type name. Add and edit send it upper-cased.
    ''' </summary>
    Property orderType() As String
        Get
            Return _orderType
        End Get
        Set(ByVal value As String)
            _orderType = value
        End Set
    End Property
    ''' <summary>
    ''' One command is kept per instance and shared by every method. Each method that adds
    ''' parameters clears them first. Because the field is NonSerialized, it is Nothing after binary
    ''' deserialization, since field initializers do not run then.
    ''' </summary>
    <NonSerialized()> Private _cm As New MySqlCommand
    ''' <summary>
    ''' Defaults give id 0 and an empty name; the reading methods pass both values from each row.
    ''' </summary>
    Sub New(Optional ByVal porderTypeid As Integer = 0, Optional ByVal porderType As String = "")
        _orderTypeid = porderTypeid
        _orderType = porderType
    End Sub
    ''' <summary>
    ''' Inserts the name upper-cased through addorderType; True on success, False after a shown
    ''' error or a failed connect().
    ''' </summary>
    Function addorderType() As Boolean
        Dim _ti As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addorderType"
                    ' _cm still holds any parameters from an earlier call on this instance, such
                    ' as a search's @p0 and @p1, so they are removed before this one is added.
                    .Parameters.Clear()
                    .Parameters.AddWithValue("porderTypename", orderType.ToUpper)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Only the connection is closed here; _cm itself stays alive for the next call on this
            ' instance.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    Function searchorderType(ByVal sql As String) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    Dim secondoperand As String = ""
                    Dim thirdoperand As String = ""
                    Dim sqlcommand As String = ""

                    Dim tofind() As String = {"orderTypename"}
                    Dim paramindex As Integer = 0
                    ' Clearing keeps parameters from a previous call off the command alongside the
                    ' new @p names.
                    .Parameters.Clear()
                    For Each sqlstring In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        sqlcommand &= secondoperand
                        thirdoperand = ""
                        For Each whereclause In tofind
                            sqlcommand &= thirdoperand & whereclause & " like @p" & paramindex
                            thirdoperand = " or "
                        Next
                        .Parameters.AddWithValue("@p" & paramindex, "%" & sqlstring & "%")
                        paramindex += 1
                        secondoperand = ") or ("
                    Next
                    sqlcommand = "select * from orderTypes where ((" & sqlcommand & "))"
                    .CommandText = sqlcommand
                    .CommandType = CommandType.Text
                    Dim ar As New ArrayList
                    Dim rd As MySqlDataReader = .ExecuteReader

                    Do While rd.Read
                        Dim _orderType As New orderType(rd.Item("orderTypeid"), rd.Item("orderTypename"))
                        ar.Add(_orderType)
                    Loop
                    rd.Close()
                    Return ar
                End With
            End If
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns all order types through a plain select. It sets text and type itself, since _cm may
    ''' still hold a procedure setup from another call. Nothing comes back on error or a failed
    ''' connect().
    ''' </summary>
    Function selectorderType() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from orderTypes"
                    Dim _rd As MySqlDataReader = .ExecuteReader
                    Dim _ar As New ArrayList
                    Do While _rd.Read
                        Dim _orderType As New orderType(_rd.Item("orderTypeid"),
                                                        _rd.Item("orderTypename"))
                        _ar.Add(_orderType)
                    Loop
                    _rd.Close()
                    Return _ar
                End With
            End If
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Renames the row for orderTypeid, upper-casing the name as addorderType does. An error is
    ''' shown and then falls through to return False.
    ''' </summary>
    Function editorderType() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editorderType"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("porderTypeid", orderTypeid)
                    .Parameters.AddWithValue("porderTypename", orderType.ToUpper)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Deletes the row for orderTypeid and returns 1 once the procedure runs. After a shown error
    ''' or a failed connect() it reaches Return Nothing, which an Integer function returns as 0.
    ''' </summary>
    Function deleteorderType() As Integer
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteorderType"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("porderTypeid", orderTypeid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

End Class
