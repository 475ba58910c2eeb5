' Stores a staff type as an id and an uppercase name, and reads and writes it through the shared
' connection that connect() opens. Every database method sets _cn on a new command, runs a stored
' procedure or text query, and closes that connection and disposes the command in Finally. Errors
' are shown in a message box, then reported as False, Nothing or 0. The same value is returned
' when connect() fails, by the line after the Try. searchemployeeStaffType builds a parameterised
' LIKE query with one group per search word.
Imports MySql.Data.MySqlClient


''' <summary>
''' Marked serializable so instances can be serialized with the .NET serializers.
''' </summary>
<Serializable()>
Public Class employeeStaffType
    Private _employeeStaffTypeid As Integer
    Property employeeStaffTypeid() As Integer

        Get
            Return _employeeStaffTypeid
        End Get

        Set(ByVal value As Integer)
            _employeeStaffTypeid = value
        End Set
    End Property

    Private _employeeStaffType As String
    ''' <summary>
    ''' Kept uppercase on both set and get. Setting Nothing throws, so the constructor defaults to
    ''' "".
    ''' </summary>
    Property employeeStaffType() As String
        Get
            Return _employeeStaffType.ToUpper

        End Get
        Set(ByVal value As String)
            _employeeStaffType = value.ToUpper
        End Set
    End Property
    ''' <summary>
    ''' Both values go through the properties, so the name is uppercased. A call with no arguments
    ''' gives id 0 and an empty name.
    ''' </summary>
    Sub New(Optional pemployeeStaffTypeid As Integer = 0, Optional pemployeeStaffType As String = "")

        Me.employeeStaffTypeid = pemployeeStaffTypeid
        Me.employeeStaffType = pemployeeStaffType

    End Sub
    ''' <summary>
    ''' Sends only the name, not employeeStaffTypeid. Returns True once the procedure has run, and
    ''' False after the error message or when connect() fails.
    ''' </summary>
    Public Function addemployeeStaffType() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addemployeeStaffType"
                    .Parameters.AddWithValue("pemployeeStaffType", employeeStaffType)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
            Return False
        Finally
            ' Finally runs even after the Return inside the Try, so the connection is closed on
            ' both success and failure.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    Public Function searchemployeeStaffType(ByVal sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    Dim wordSep As String = ""
                    Dim columnSep As String = ""
                    Dim strings As String = ""
                    Dim paramIndex As Integer = 0
                    Dim dbfields() As String = {"employeeStaffType"}
                    ' Blank or all-space input becomes one empty word, giving a single "like '%%'"
                    ' test that matches every row with a non-null name. Splitting drops repeated
                    ' spaces.
                    Dim as1() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    For Each word As String In as1
                        ' Empty before the first word, then ") or (" to close one word's group and
                        ' open the next.
                        strings &= wordSep
                        columnSep = ""
                        For Each t As String In dbfields
                            ' Joins fields within one word's group. With a single field it stays
                            ' empty.
                            strings &= columnSep
                            strings &= t & " like @p" & paramIndex
                            ' Each word is a parameter, never concatenated into the SQL.
                            ' paramIndex keeps names unique across words and fields.
                            .Parameters.AddWithValue("@p" & paramIndex, "%" & word & "%")
                            paramIndex += 1
                            columnSep = " or "
                        Next
                        wordSep = ") or ("
                    Next
                    ' The outer parentheses close the first "(" group and the last ")" group.
                    strings = "select * from employeeStaffTypes where ((" & strings & "))"
                    .CommandText = strings
                    .CommandType = CommandType.Text
                    Dim alst As New ArrayList
                    dr = .ExecuteReader
                    Do While dr.Read
                        ' A NULL id or name makes CInt or CStr throw. That fails the whole search,
                        ' which returns Nothing after the message instead of skipping the row.
                        Dim myemployeeStaffType As New employeeStaffType(CInt(dr("employeeStaffTypeid")), CStr(dr("employeeStaffType")))
                        alst.Add(myemployeeStaffType)
                    Loop
                    dr.Close()
                    Return alst
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Ignores this instance's fields and returns every row the procedure yields, with names
    ''' uppercased by the constructor. Returns an empty list when there are no rows, and Nothing on
    ''' error or when connect() fails.
    ''' </summary>
    Public Function selectemployeeStaffType() As ArrayList


        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectemployeeStaffTypes"


                    dr = .ExecuteReader
                    Dim alst As New ArrayList
                    Do While dr.Read
                        Dim myemployeeStaffType As New employeeStaffType(CInt(dr("employeeStaffTypeid")), CStr(dr("employeeStaffType")))
                        alst.Add(myemployeeStaffType)
                    Loop
                    dr.Close()
                    Return alst
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' The row is chosen by employeeStaffTypeid and its name is overwritten with the current
    ''' uppercase value. The affected-row count is ignored, so True is returned even when no row has
    ''' that id.
    ''' </summary>
    Public Function editemployeeStaffType() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editemployeeStaffType"
                    .Parameters.AddWithValue("pemployeeStaffTypeid", employeeStaffTypeid)
                    .Parameters.AddWithValue("pemployeeStaffType", employeeStaffType)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)

            Return False

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False

    End Function

    ''' <summary>
    ''' Returns 1 when the procedure ran and 0 after showing the error. Callers test the number, not
    ''' a Boolean.
    ''' </summary>
    Public Function deleteemployeeStaffType() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteemployeeStaffType"
                    ' Only the id is sent, so employeeStaffTypeid must be set before the call. A
                    ' default instance sends 0.
                    .Parameters.AddWithValue("pemployeeStaffTypeid", employeeStaffTypeid)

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
        Return 0
    End Function
End Class
