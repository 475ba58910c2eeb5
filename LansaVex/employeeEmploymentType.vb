' Holds one employment-type record, an id and an uppercased name, and moves it to and from MySQL.
' Each data method opens the shared connection through connect(), runs one command on _cn, and
' closes that connection in Finally, so _cn is closed again after every call. Add and edit send
' this instance's property values to stored procedures, and delete sends only the id. Select and
' search build new instances from the rows they read. Errors are shown in a message box and turned
' into False, 0 or Nothing.
Imports MySql.Data.MySqlClient
<Serializable()> Public Class employeeEmploymentType
    Private _employeeEmploymentTypeId As Integer
    ''' <summary>
    ''' Backing field for the name, written only through the setter and so always uppercased; the
    ''' constructor's "" default keeps it a string for the getter's ToUpper.
    ''' </summary>
    Private _employeeEmploymentType As String

    Public Property employeeEmploymentTypeId As Integer
        Get
            Return _employeeEmploymentTypeId
        End Get
        Set(value As Integer)
            _employeeEmploymentTypeId = value
        End Set
    End Property

    ''' <summary>
    ''' Stores and returns the name uppercased, so "Full Time" reads back as "FULL TIME"; assigning
    ''' Nothing throws NullReferenceException in the setter.
    ''' </summary>
    Public Property employmentType As String
        Get
            Return _employeeEmploymentType.ToUpper
        End Get
        Set(value As String)
            _employeeEmploymentType = value.ToUpper
        End Set
    End Property
    ''' <summary>
    ''' Both arguments pass through the properties, so the name is uppercased here too; the defaults
    ''' give id 0 and an empty name.
    ''' </summary>
    Sub New(Optional pemployeeEmploymentTypeid As Integer = 0, Optional pemployeeEmploymentType As String = "")
        MyBase.New()
        employeeEmploymentTypeId = pemployeeEmploymentTypeid
        employmentType = pemployeeEmploymentType
    End Sub


    ''' <summary>
    ''' Inserts only the name through the addemployeeEmploymentType procedure, and the id is not
    ''' sent. Returns True once the procedure runs without an exception, without checking rows
    ''' affected, and False when connect() fails or after an exception is shown.
    ''' </summary>
    Public Function addemployeeEmploymentType() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addemployeeEmploymentType"
                    .Parameters.AddWithValue("pemployeeEmploymentType", employmentType)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' cmd.Connection is still Nothing when connect() returned False, so this only closes a
            ' connection that was assigned from _cn.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Despite the parameter name, sql is plain search text: each space-separated word becomes its
    ''' own parameter, and a row matches when its name contains any of the words.
    ''' </summary>
    Function searchemployeeEmploymentType(sql As String) As ArrayList
        Dim cmd As MySqlCommand = New Global.MySql.Data.MySqlClient.MySqlCommand()
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    Dim query As String = ""
                    Dim logic As String = ""
                    Dim fields = {"employeeEmploymentType"}
                    Dim buffer As String = ""
                    ' Extra spaces are dropped, so only an empty input gives an empty word. Its
                    ' pattern "%%" matches every row.
                    Dim words = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim paramIndex As Integer = 0
                    ' For "full time" the loop yields employeeEmploymentType like @w0) or
                    ' (employeeEmploymentType like @w1, which the wrapping below turns into where
                    ' ((... like @w0) or (... like @w1)), with @w0 = %full% and @w1 = %time%.
                    For Each w In words
                        query += buffer
                        logic = ""
                        For Each f In fields
                            ' logic is reset for each word, so fields within one word are joined
                            ' by or; buffer, empty before the first word, separates the words'
                            ' groups.
                            query += logic
                            query += f + " like @w" & paramIndex
                            logic = " or "
                        Next
                        ' Words reach SQL only as parameter values with % on both sides for a
                        ' contains match; column names come from the fixed fields array.
                        .Parameters.AddWithValue("@w" & paramIndex, "%" & w & "%")
                        paramIndex += 1
                        buffer = ") or ("
                    Next
                    ' The outer double parentheses close the groups that buffer opens, keeping
                    ' every word's group balanced.
                    query = "select * from employeeEmploymentTypes where ((" + query + "))"
                    .CommandText = query
                    .CommandType = CommandType.Text
                    Dim Jobs As New ArrayList
                    Dim reader As MySqlDataReader = .ExecuteReader()
                    Dim Job As employeeEmploymentType
                    While reader.Read
                        ' A DBNull in either column makes CInt or CStr throw, which ends in the
                        ' message box and a Nothing result.
                        Job = New employeeEmploymentType(CInt(reader("employeeEmploymentTypeid")),
                                            CStr(reader("employeeEmploymentType")))
                        Jobs.Add(Job)
                    End While
                    reader.Close()
                    Return Jobs
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached when connect() fails or after an exception, so callers get Nothing rather than
        ' an empty list.
        Return Nothing
    End Function

    ''' <summary>
    ''' Loads every row returned by the selectemployeeEmploymentTypes procedure into new instances;
    ''' this instance's own values are not used.
    ''' </summary>
    Public Function selectemployeeEmploymentType() As ArrayList
        Dim reader As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectemployeeEmploymentTypes"
                    reader = .ExecuteReader()
                    Dim dataList As New ArrayList
                    Dim object1 As employeeEmploymentType
                    While reader.Read
                        object1 = New employeeEmploymentType(CInt(reader("employeeEmploymentTypeid")),
                                                   CStr(reader("employeeEmploymentType")))
                        dataList.Add(object1)
                    End While
                    reader.Close()
                    Return dataList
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
    ''' Sends the current id and name to editemployeeEmploymentType; True means only that the
    ''' procedure ran without an exception.
    ''' </summary>
    Public Function editemployeeEmploymentType() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editemployeeEmploymentType"
                    .Parameters.AddWithValue("pemployeeEmploymentTypeid", employeeEmploymentTypeId)
                    .Parameters.AddWithValue("pemployeeEmploymentType", employmentType)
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

    ''' <summary>
    ''' Returns 1 or 0 rather than a Boolean, and sends only the id, so the name may be empty when
    ''' deleting.
    ''' </summary>
    Public Function deleteemployeeEmploymentType() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteemployeeEmploymentType"
                    .Parameters.AddWithValue("pemployeeEmploymentTypeid", employeeEmploymentTypeId)
                    .ExecuteNonQuery()
                End With
                Return 1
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
