''' <summary>
''' Stores car types in MySQL through stored procedures and a text search, with each instance
''' holding one row's id and name. The add, edit and delete methods send the instance's own
''' cartypeid and name, while searchcartype and selectcartype return an ArrayList of new cartype
''' objects built from the rows they read. Every method calls connect() first, uses the connection
''' _cn only when it returns True, and closes that connection in its Finally block. Errors are shown
''' in a message box and returned as False, 0 or Nothing rather than thrown.
''' </summary>
<Serializable>
Public Class cartype
    Private _cartypeid As Integer
    Public Property cartypeid() As Integer
        Get
            Return _cartypeid
        End Get
        Set(ByVal Value As Integer)
            _cartypeid = Value
        End Set
    End Property

    Private _name As String
    Public Property name() As String
        Get
            Return _name
        End Get
        Set(ByVal Value As String)
            _name = Value
        End Set
    End Property


    ''' <summary>
    ''' Both arguments are optional, so New cartype() gives id 0 and an empty name. The read methods
    ''' pass raw reader values, which convert at run time to Integer and String.
    ''' </summary>
    Public Sub New(Optional pcartypeid As Integer = Nothing, Optional pname As String = "")
        _cartypeid = pcartypeid
        _name = pname

    End Sub

    ''' <summary>
    ''' Returns True only when the procedure ran. A failed connect() skips the Try body and reaches
    ''' the final Return False, and a database error is shown and also gives False.
    ''' </summary>
    Public Function addcartype() As Boolean

        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim myTI As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo

        Try
            If connect() = True Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addcartype"
                    ' The name is title-cased with en-US rules before saving: "sedan car" becomes
                    ' "Sedan Car", while a word already in capitals such as "SUV" stays as it is.
                    .Parameters.AddWithValue("pname", myTI.ToTitleCase(name))
                    .ExecuteNonQuery()


                End With
                Return True

            End If
        Catch ex As Exception

            MsgBox(ex.Message, False)
            Return False

        Finally
            ' Finally runs even after a Return inside Try. Connection is still Nothing when
            ' connect() failed, hence the check before Close.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
        Return False

    End Function
    Public Function searchcartype(sql As String) As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() = True Then

                With cmd
                    .Connection = _cn
                    Dim wordSep = ""
                    Dim columnSep = ""
                    Dim queries = ""
                    Dim columns = New String() {"name"}
                    Dim i = 0

                    ' Extra spaces are dropped. Only an empty search gives an empty keyword, whose
                    ' "%%" pattern matches every non-null name.
                    For Each keyword As String In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        queries += wordSep
                        columnSep = ""
                        For Each col As String In columns
                            queries += columnSep + col + " like @k" & i
                            columnSep = " or "
                        Next col
                        .Parameters.AddWithValue("@k" & i, "%" + keyword + "%")
                        i += 1
                        ' Set only after the first word, so the separator goes between word groups
                        ' and never before the first one.
                        wordSep = ") or ("
                    Next keyword
                    queries = "select * from cartypes where ((" + queries + "))"
                    .CommandText = queries
                    .CommandType = CommandType.Text
                    Dim list As New ArrayList()
                    Dim read As MySql.Data.MySqlClient.MySqlDataReader
                    read = .ExecuteReader
                    While read.Read
                        Dim m As New cartype(read.Item("cartypeid"), read.Item("name"))

                        list.Add(m)
                    End While
                    read.Close()
                    Return list
                End With
            End If


        Catch ex As Exception

            MsgBox(ex.Message, False)
            ' Nothing means an error or no connection, while no matching rows gives an empty list.
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
        Return Nothing
    End Function

    Public Function selectcartype() As ArrayList

        Dim read As MySql.Data.MySqlClient.MySqlDataReader
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectcartype"
                    read = .ExecuteReader
                    Dim list As New ArrayList()
                    While read.Read
                        Dim m As New cartype(read.Item("cartypeid"), read.Item("name"))

                        list.Add(m)
                    End While
                    read.Close()
                    Return list
                End With
            End If


        Catch ex As Exception

            MsgBox(ex.Message, False)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' The name is sent as it stands, without the title casing addcartype applies. True means the
    ''' procedure ran, not that a row changed.
    ''' </summary>
    Public Function editcartype() As Boolean

        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() = True Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editcartype"
                    .Parameters.AddWithValue("pcartypeid", cartypeid)
                    .Parameters.AddWithValue("pname", name)

                    .ExecuteNonQuery()

                End With
                Return True

            End If
        Catch ex As Exception

            MsgBox(ex.Message, False)
            Return False

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
        Return False

    End Function

    ''' <summary>
    ''' Returns 1 once the procedure has run, and 0 after an error or a failed connect().
    ''' </summary>
    Public Function deletecartype() As Integer

        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() = True Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletecartype"
                    .Parameters.AddWithValue("pcartypeid", cartypeid)

                    .ExecuteNonQuery()

                End With
                Return 1

            End If
        Catch ex As Exception

            MsgBox(ex.Message, vbExclamation, "")
            Return 0

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
        Return 0
    End Function

End Class
