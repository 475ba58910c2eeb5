''' <summary>
''' Represents an issue type with an id and an uppercased name, and stores it in MySQL through
''' stored procedures and one built query. Each data method calls connect(), attaches the connection
''' to a new command and runs it, then in Finally closes that connection and disposes the command,
''' so no connection stays open between calls. Add, edit and delete act on the instance's own
''' fields. The two select methods return ArrayLists of new issuetype instances read from the
''' issuetypeid and issuetype columns. Errors are shown in a message box and become False, 0 or
''' Nothing.
''' </summary>
<Serializable()>
Public Class issuetype
    Private _issuetypeid As Integer
    Private _name As String


#Region "Properties"
    Property issuetypeid As Integer
        Get
            Return _issuetypeid
        End Get
        Set(ByVal value As Integer)
            _issuetypeid = value
        End Set
    End Property

    Property name As String
        Get
            ' Uppercases on every read, so a value stored by the constructor, which skips the
            ' setter, still comes back uppercase; the backing field must not be Nothing here or
            ' ToUpper throws.
            Return _name.ToUpper
        End Get
        Set(ByVal value As String)
            ' Stores the value already uppercased; assigning Nothing throws before anything is
            ' stored.
            _name = value.ToUpper
        End Set
    End Property

#End Region


    ''' <summary>
    ''' Writes the fields directly rather than through the properties, so pname keeps its given case
    ''' until it is read through name.
    ''' </summary>
    Sub New(Optional ByVal pissuetypeid As Integer = 0, Optional ByVal pname As String = "")
        _issuetypeid = pissuetypeid
        _name = pname
    End Sub


    ''' <summary>
    ''' Inserts a new row through the addissuetype procedure, sending only the name and not the id.
    ''' Returns True only after the procedure runs, and False if connect() fails or an exception
    ''' occurs, which is also shown to the user.
    ''' </summary>
    Function addissuetype() As Boolean

        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Dim ti As System.Globalization.TextInfo
        Dim culture As System.Globalization.CultureInfo

        ' For the default (en-US) culture, ToTitleCase() 
        '   capitalizes first letter in each word 

        culture = New System.Globalization.CultureInfo("en-US", False)
        ti = culture.TextInfo

        Try

            ' When connect() returns False no command runs and control falls through to the final
            ' Return False.
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addissuetype"
                    .Parameters.AddWithValue("pname", ti.ToTitleCase(name))
                    .ExecuteNonQuery()

                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally also runs after the Return inside Try, so the connection is closed after
            ' every call whether or not the insert succeeded; the next data method calls connect()
            ' again.
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()


        End Try

        Return False

    End Function

    ''' <summary>
    ''' Searches issuetypes for rows whose issuetype column contains any of the space-separated
    ''' words in sql, and returns them as issuetype objects. Returns Nothing if connect() fails or
    ''' an error occurs.
    ''' </summary>
    Function searchissuetype(ByVal sql As String) As ArrayList

        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With command
                    .Connection = _cn


                    Dim [xOr] As String = ""
                    Dim qryString As String = ""

                    Dim OrCause As String = ""
                    Dim Orfld() As String = {"issuetype"}
                    Dim Fldtxt As String
                    Dim paramIndex As Integer = 0

                    ' A blank or whitespace-only sql becomes one empty word, giving the pattern %%
                    ' that matches every non-null issuetype; RemoveEmptyEntries drops the extra
                    ' tokens that repeated spaces would create.
                    For Each txt As String In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        qryString &= [xOr]

                        OrCause = ""
                        For Each Fldtxt In Orfld
                            qryString &= OrCause

                            ' Each word is bound as its own numbered parameter instead of being
                            ' pasted into the SQL text; paramIndex keeps the names unique across
                            ' all words and fields.
                            qryString &= Fldtxt & " like @p" & paramIndex
                            .Parameters.AddWithValue("@p" & paramIndex, "%" & txt & "%")
                            paramIndex += 1

                            OrCause = " or "
                        Next
                        ' The separator is only written before the second and later words, closing
                        ' one group and opening the next.
                        [xOr] = ") or ("
                    Next

                    ' Example: sql "pump valve" yields select * from issuetypes where ((issuetype
                    ' like @p0) or (issuetype like @p1)), with @p0 = %pump% and @p1 = %valve%.
                    qryString = "select * from issuetypes where ((" & qryString & "))"

                    .CommandText = qryString
                    .CommandType = CommandType.Text
                    Dim issuetyperrs As New ArrayList
                    Dim readissuetype As MySql.Data.MySqlClient.MySqlDataReader
                    readissuetype = .ExecuteReader
                    Dim issuetype As issuetype
                    While readissuetype.Read
                        ' Reads the table columns issuetypeid and issuetype.
                        issuetype = New issuetype(readissuetype("issuetypeid"), readissuetype("issuetype"))
                        issuetyperrs.Add(issuetype)

                    End While
                    readissuetype.Close()

                    Return issuetyperrs
                End With


            End If


        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()

        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Returns every row from the selectissuetypes procedure as issuetype objects. On error the
    ''' message is shown and, as with a failed connect(), the result is Nothing.
    ''' </summary>
    Function selectissuetype() As ArrayList
        Dim command As New MySql.Data.MySqlClient.MySqlCommand

        Dim mdreader As MySql.Data.MySqlClient.MySqlDataReader
        Try

            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectissuetypes"
                    mdreader = .ExecuteReader
                    Dim issuetyperrs As New ArrayList
                    Dim asset As issuetype

                    While mdreader.Read

                        asset = New issuetype(mdreader("issuetypeid"),
                                     mdreader("issuetype"))
                        issuetyperrs.Add(asset)
                    End While
                    mdreader.Close()
                    Return issuetyperrs
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()

            command.Dispose()


        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates the row matching issuetypeid with the uppercased name; unlike addissuetype, no
    ''' title-casing is applied. Returns True only when the procedure ran.
    ''' </summary>
    Function editissuetype() As Boolean
        Dim command As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() Then

                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editissuetype"
                    .Parameters.AddWithValue("pissuetypeid", issuetypeid)
                    .Parameters.AddWithValue("pname", name)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return False

    End Function

    ''' <summary>
    ''' Removes the row for issuetypeid and reports success as 1, and failure or no connection as 0,
    ''' rather than as a Boolean.
    ''' </summary>
    Function deleteissuetype() As Integer
        Dim command As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() Then

                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteissuetype"
                    .Parameters.AddWithValue("pissuetypeid", issuetypeid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return 0

    End Function

End Class
