' Keeps acc_accountcategories rows in step with accountcategory objects, one id and name per
' instance. Adding and editing go through stored procedures. Listing, searching and deleting use
' text commands against the table. Each method opens the shared connection _cn through connect(),
' uses it and closes it in Finally, so calls don't depend on each other. Read methods return new
' accountcategory objects in an ArrayList; failures show a message box and give False, Nothing or
' 0.
Imports MySql.Data.MySqlClient
Imports System.Globalization

<Serializable()>
Public Class accountcategory

#Region "Fields"

    ''' <summary>
    ''' Row key; 0 on a new object, used by edit and delete to choose the row to change.
    ''' </summary>
    Private _accountcategoryid As Integer                    '
    Public Property accountcategoryid() As Integer           ' Reprsents a field called 
        Get                                             ' 
            Return _accountcategoryid                    ' accountcategoryid on the form
        End Get                                         ' 
        Set(ByVal value As Integer)                     ' 
            _accountcategoryid = value                   '
        End Set                                         '
    End Property                                        '


    ''' <summary>
    ''' Passed as paccountCategoryName to the procedures and read back from the accountCategoryName
    ''' column.
    ''' </summary>
    Private _accountCategoryName As String                   '
    Public Property accountCategoryName() As String          ' Reprsents a field called 
        Get                                             ' 
            Return _accountCategoryName                  ' accountCategoryName on the form
        End Get                                         ' 
        Set(ByVal value As String)                      ' 
            _accountCategoryName = value                 '
        End Set                                         '
    End Property                                        '


#End Region


#Region "Social Constructor"

    ''' <summary>
    ''' Defaults let callers create an empty object (id 0, empty name) for adding, while the read
    ''' methods pass both column values.
    ''' </summary>
    Sub New(Optional paccountcategoryid As Integer = 0,                  ' Constructor to readily use our class
            Optional paccountCategoryName As String = "")

        _accountcategoryid = paccountcategoryid
        _accountCategoryName = paccountCategoryName

    End Sub

#End Region


#Region "Methods"

    ''' <summary>
    ''' Sends only accountCategoryName to the addaccountcategory procedure, so accountcategoryid
    ''' stays unchanged here. When connect() is False, no Return runs and the function yields False.
    ''' </summary>
    Public Function addaccountcategory() As Boolean             ' addaccountcategory

        ' Function to add new accountcategory
        Dim cmd As New MySqlCommand()
        Dim TextInfo As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo

        Try

            If connect() = True Then                                                           ' Check connection is valid

                With cmd

                    .Connection = _cn                                                           ' Instantiate connection
                    .CommandType = CommandType.StoredProcedure                                  ' Determine command type as stored procedure 
                    .CommandText = "addaccountcategory"                                          ' addaccountcategory is the stored procedure name
                    .Parameters.AddWithValue("paccountCategoryName", accountCategoryName)         ' paccountCategoryName is a parameter to addaccountcategory
                    .ExecuteNonQuery()                                                          ' Call to the database

                    Return True

                End With

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False

        Finally

            ' Also runs after the Return statements in Try; Connection is Nothing only when
            ' connect() failed before assignment.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function


    Public Function searchaccountcategory(ByVal sql As String) As ArrayList

        ' Function to search for accountcategory
        Dim cmd As New MySqlCommand()
        Try

            If connect() = True Then

                With cmd
                    .Connection = _cn

                    ' index holds ") or (" after the first word so each later word opens a new
                    ' group; sort joins fields inside a group with " or ".
                    Dim index As String = ""
                    Dim sort As String = ""
                    Dim search As String = ""
                    Dim paramIndex As Integer = 0

                    ' A single field; each extra name would add one more "like" test and parameter
                    ' per word.
                    Dim fields(0 To 0) As String

                    fields(0) = "accountCategoryName"


                    ' An empty or all-space string becomes one empty word whose parameter "%%"
                    ' matches all non-null names; consecutive spaces produce no empty words.
                    Dim words() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))

                    For Each word In words
                        search = search + index
                        sort = ""
                        For Each field In fields
                            search = search + sort + field + " like @p" & paramIndex
                            .Parameters.AddWithValue("@p" & paramIndex, "%" + word + "%")
                            ' Shared across the nested loops so placeholders run @p0, @p1 and so
                            ' on without repeats.
                            paramIndex += 1
                            sort = " or "
                        Next
                        index = ") or ("
                    Next

                    ' The leading "((" and trailing "))" balance the groups that index leaves
                    ' open.
                    search = "select * from acc_accountcategories where ((" + search + "))"
                    .CommandText = search
                    .CommandType = CommandType.Text
                    Dim accountcategory As accountcategory


                    Dim accountcategorys As New ArrayList

                    Dim reader As MySqlDataReader = .ExecuteReader


                    Do While reader.Read()

                        ' A NULL name makes CStr throw, ending the call with Nothing.
                        accountcategory = New accountcategory(CInt(reader("accountcategoryid")),
                                                            CStr(reader("accountCategoryName")))

                        accountcategorys.Add(accountcategory)
                    Loop
                    reader.Close()

                    Return accountcategorys

                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function


    ''' <summary>
    ''' Lists all rows with a plain text query rather than a stored procedure. Returns Nothing after
    ''' an exception or when connect() is False.
    ''' </summary>
    Public Function selectaccountcategory() As ArrayList

        ' Function to search for accountcategory
        Dim cmd As New MySqlCommand()
        Dim reader As MySqlDataReader
        Try

            If connect() = True Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from acc_accountcategories"
                    reader = .ExecuteReader
                    Dim accountcategorys As New ArrayList

                    Do While reader.Read()

                        Dim accountcategory = New accountcategory(CInt(reader("accountcategoryid")),
                                                            CStr(reader("accountCategoryName")))

                        accountcategorys.Add(accountcategory)
                    Loop
                    reader.Close()
                    Return accountcategorys

                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Returns True once the procedure runs, whether or not a row had that id; False after an
    ''' exception.
    ''' </summary>
    Public Function editaccountcategory() As Boolean

        ' Function to edit an accountcategory
        Dim cmd As New MySqlCommand()
        Try

            If connect() = True Then

                With cmd

                    .Connection = _cn                                                  ' Instantiate connection
                    .CommandType = CommandType.StoredProcedure                          ' Determine connection type as stored procedure
                    .CommandText = "editaccountcategory"                                 ' Stored procedure is editaccountcategory
                    .Parameters.AddWithValue("paccountcategoryid", accountcategoryid)         ' First parameter of editaccountcategory is paccountcategoryid
                    .Parameters.AddWithValue("paccountCategoryName", accountCategoryName)         ' Second parameter of editaccountcategory is paccountCategoryName
                    .ExecuteNonQuery()                                                  ' Call the database
                    Return True
                End With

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
    ''' Gives 1 when the parameterized delete runs, even if no row matched, and 0 after an
    ''' exception.
    ''' </summary>
    Public Function deleteaccountcategory() As Integer
        Dim cmd As New MySqlCommand()
        Try

            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "delete from acc_accountcategories where accountcategoryid = @pid"
                    .Parameters.AddWithValue("@pid", accountcategoryid)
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

    End Function

#End Region

End Class
