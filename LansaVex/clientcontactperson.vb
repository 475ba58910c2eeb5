' Stores one client contact person and moves it between the object and a MySQL database. Each
' instance holds the contact's id, name, position, number, owning client and a show-on-document
' flag. The database methods pass these values to stored procedures, or build new instances from
' the rows that come back. Every database method first calls connect(), runs on the shared
' connection _cn and closes it in Finally. Errors are shown in a MsgBox and returned as False, 0
' or Nothing instead of being thrown. Most methods read myClient.clientid, so myClient must be set
' before they are called.
Imports MySql.Data.MySqlClient
Imports System.Globalization

''' <summary>
''' Binary serialization also walks the _client field, so the client type must be serializable for
''' an instance with a client attached to serialize.
''' </summary>
<Serializable()>
Public Class clientcontactperson
    Private _contactpersonid As Integer
    Private _contactname As String
    Private _contactposition As String
    Private _contactNumber As String
    ''' <summary>
    ''' Backs ShowInDoc. The load methods below never read this column, so objects they build keep
    ''' the constructor default of False.
    ''' </summary>
    Private _showOninvoice As Boolean
    ''' <summary>
    ''' This class only ever reads clientid from the client. The load methods fill it with a client
    ''' built from the clientid column alone.
    ''' </summary>
    Private _client As client
    Public Property contactpersonid As Integer
        Get
            Return Me._contactpersonid
        End Get
        Set(ByVal value As Integer)
            Me._contactpersonid = value
        End Set
    End Property
    Public Property contactname As String
        Get
            Return Me._contactname
        End Get
        Set(ByVal value As String)
            Me._contactname = value
        End Set
    End Property

    Public Property contactposition As String
        Get
            Return Me._contactposition
        End Get
        Set(ByVal value As String)
            Me._contactposition = value
        End Set
    End Property

    Public Property contactNumber As String
        Get
            Return Me._contactNumber
        End Get
        Set(ByVal value As String)
            Me._contactNumber = value
        End Set
    End Property


    Public Property myClient As client
        Get
            Return Me._client
        End Get
        Set(ByVal value As client)
            Me._client = value
        End Set
    End Property

    Public Property ShowInDoc As Boolean
        Get
            Return Me._showOninvoice
        End Get
        Set(ByVal value As Boolean)
            Me._showOninvoice = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional, so New clientcontactperson() gives id 0, empty strings, no
    ''' client and False. The load methods pass five arguments and leave the flag at its default.
    ''' </summary>
    Public Sub New(Optional pcontactpersonid As Integer = 0, Optional pcontactname As String = "", Optional pcontactposition As String = "", Optional pcontactNumber As String = "", Optional pclient As client = Nothing, Optional pshowOnDoc As Boolean = False)
        Me._contactpersonid = pcontactpersonid
        Me._contactname = pcontactname
        Me._contactposition = pcontactposition
        Me._contactNumber = pcontactNumber
        Me._client = pclient
        Me._showOninvoice = pshowOnDoc
    End Sub

    ''' <summary>
    ''' Inserts this contact through the addclientcontactperson procedure. It returns True once the
    ''' procedure has run and does not report the new id; addcontactpersonRet does that.
    ''' </summary>
    Public Function addcontactperson() As Boolean
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo

        Dim cmd As New MySqlCommand
        Try
            ' When connect() returns False nothing is sent, and the function ends without reaching
            ' a Return, so it yields the Boolean default False.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientcontactperson"
                    .Parameters.AddWithValue("pcontactname", Me.contactname)
                    .Parameters.AddWithValue("pcontactposition", Me.contactposition)
                    .Parameters.AddWithValue("pcontactNumber", Me.contactNumber)
                    ' If myClient is Nothing this line throws NullReferenceException, which the
                    ' Catch shows and turns into False.
                    .Parameters.AddWithValue("pclientid", Me.myClient.clientid)
                    .Parameters.AddWithValue("pShowOnDoc", Me.ShowInDoc)
                    .ExecuteNonQuery()

                End With
                cmd.Dispose()
                Return True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally runs after Return True and after the Catch, so the shared connection is
            ' closed on both paths. If connect() failed, Connection was never assigned and the
            ' close is skipped.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        cmd.Cancel()
    End Function


    ''' <summary>
    ''' Same parameters and flow as addcontactperson, but it calls the
    ''' addclientcontactpersonMarketing procedure.
    ''' </summary>
    Public Function addcontactpersonMarketing() As Boolean
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo

        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientcontactpersonMarketing"
                    .Parameters.AddWithValue("pcontactname", Me.contactname)
                    .Parameters.AddWithValue("pcontactposition", Me.contactposition)
                    .Parameters.AddWithValue("pcontactNumber", Me.contactNumber)
                    .Parameters.AddWithValue("pclientid", Me.myClient.clientid)
                    .Parameters.AddWithValue("pShowOnDoc", Me.ShowInDoc)
                    .ExecuteNonQuery()

                End With
                cmd.Dispose()
                Return True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        cmd.Cancel()
    End Function

    ''' <summary>
    ''' Inserts the contact and returns the contactpersonid that the procedure sends back as a
    ''' result row.
    ''' </summary>
    Public Function addcontactpersonRet() As Integer
        Dim ret As Integer
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientcontactpersonRet"
                    ' Only the upper-cased name, the client id and the flag are sent; position and
                    ' number are not. For example, "ann lee" is stored as "ANN LEE".
                    .Parameters.AddWithValue("pcontactname", Me.contactname.ToUpper)
                    .Parameters.AddWithValue("pclientid", Me.myClient.clientid)
                    .Parameters.AddWithValue("pShowOnDoc", Me.ShowInDoc)
                    dr = .ExecuteReader()
                    ' If several rows come back, the last one's id wins. With no rows, ret stays
                    ' 0.
                    While dr.Read()
                        ret = dr("contactpersonid")
                    End While
                    dr.Close()
                End With
                Return ret
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            ' Nothing converts to 0 for an Integer, so a failure, a failed connect() and an empty
            ' result all return 0.
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        cmd.Cancel()
    End Function

    ''' <summary>
    ''' Updates the row identified by contactpersonid, so that id must already hold a stored value,
    ''' for example one copied from an object a load method returned.
    ''' </summary>
    Public Function editcontactperson() As Boolean
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editclientcontactperson"
                    .Parameters.AddWithValue("pcontactpersonid", Me.contactpersonid)
                    .Parameters.AddWithValue("pcontactname", Me.contactname)
                    .Parameters.AddWithValue("pcontactposition", Me.contactposition)
                    .Parameters.AddWithValue("pclientid", Me.myClient.clientid)
                    .Parameters.AddWithValue("pcontactNumber", Me.contactNumber)
                    .Parameters.AddWithValue("pShowOnDoc", Me.ShowInDoc)
                    .ExecuteNonQuery()
                End With
                cmd.Dispose()
                Return True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        cmd.Cancel()
    End Function

    ''' <summary>
    ''' Same parameters and flow as editcontactperson, but it calls
    ''' editclientcontactpersonMarketing.
    ''' </summary>
    Public Function editcontactpersonMarketing() As Boolean
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editclientcontactpersonMarketing"
                    .Parameters.AddWithValue("pcontactpersonid", Me.contactpersonid)
                    .Parameters.AddWithValue("pcontactname", Me.contactname)
                    .Parameters.AddWithValue("pcontactposition", Me.contactposition)
                    .Parameters.AddWithValue("pclientid", Me.myClient.clientid)
                    .Parameters.AddWithValue("pcontactNumber", Me.contactNumber)
                    .Parameters.AddWithValue("pShowOnDoc", Me.ShowInDoc)
                    .ExecuteNonQuery()
                End With
                cmd.Dispose()
                Return True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        cmd.Cancel()
    End Function
    ''' <summary>
    ''' Splits the input on spaces. Each word is bound as a parameter wrapped in percent
    ''' signs, so it matches as a substring, and the words never enter the SQL text. Extra spaces
    ''' are dropped; only a blank input keeps one empty word, whose pattern "%%" matches any
    ''' non-null value.
    ''' </summary>
    Public Function searchclient(ByVal sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader

        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    ' mainand joins one word's group to the next, subor joins the columns inside a
                    ' group, and headerand builds up the WHERE text.
                    Dim mainand As String = ""
                    Dim subor As String = ""
                    Dim headerand As String = ""
                    Dim searchstrings() As String = {"contactname"}
                    Dim paramIndex As Integer = 0
                    ' Each word adds one parameter per entry in searchstrings, numbered across all
                    ' words. For "ann lee", "ann" takes @p0 and "lee" takes @p1.
                    For Each varstr As String In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        ' mainand is empty on the first pass, so the first group gets no leading
                        ' separator.
                        headerand = headerand & mainand
                        subor = ""
                        For Each searchstr As String In searchstrings
                            ' subor is reset for each word, so the first column in a group has no
                            ' " or " before it.
                            headerand = headerand & subor
                            headerand = headerand & searchstr & " like @p" & paramIndex
                            .Parameters.AddWithValue("@p" & paramIndex, "%" & varstr & "%")
                            paramIndex += 1
                            subor = " or "
                        Next
                        mainand = ") or ("
                    Next

                    ' For "ann lee" the text becomes select * from clientcontactpersons where
                    ' ((contactname like @p0) or (contactname like @p1)). The groups are joined by
                    ' or, so a row matching any one word is returned.
                    headerand = "select * from clientcontactpersons where ((" & headerand & "))"

                    .CommandText = headerand
                    .CommandType = CommandType.Text

                    Dim clients As New ArrayList
                    dr = .ExecuteReader()

                    While dr.Read()
                        ' Only five columns are read, so ShowInDoc stays False. The client is
                        ' built from its id alone.
                        Dim client As New clientcontactperson(dr("contactpersonid"), dr("contactname"), dr("contactposition"), dr("contactNumber"), New client(dr("clientid")))
                        clients.Add(client)
                    End While
                    dr.Close()
                    Return clients
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' A failure returns Nothing, while a search with no matches returns an empty
            ' ArrayList, so callers can tell the two apart.
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Loads every contact of myClient through selectclientcontactpersons, as a list of new
    ''' instances in the order the procedure returns them.
    ''' </summary>
    Public Function selectcontactperson() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientcontactpersons"

                    ' Only the client id filters the rows; the contactpersonid and names on this
                    ' instance are ignored.
                    .Parameters.AddWithValue("pclientid", Me.myClient.clientid)
                    dr = .ExecuteReader()
                    Dim contactpersons As New ArrayList
                    While dr.Read()
                        ' The flag column is not read, so each loaded contact has ShowInDoc False,
                        ' even if a save had set it.
                        Dim aclientcontactperson As New clientcontactperson(dr("contactpersonid"), dr("contactname"), dr("contactposition"), dr("contactNumber"), New client(dr("clientid")))
                        contactpersons.Add(aclientcontactperson)
                    End While
                    dr.Close()
                    Return contactpersons
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Returns Nothing on an error or a failed connect(), and an empty list when the client
            ' has no contacts.
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Same as selectcontactperson, but reads from selectclientcontactpersonsMarketing.
    ''' </summary>
    Public Function selectcontactpersonMarketing() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientcontactpersonsMarketing"

                    .Parameters.AddWithValue("pclientid", Me.myClient.clientid)
                    dr = .ExecuteReader()
                    Dim contactpersons As New ArrayList
                    While dr.Read()
                        Dim aclientcontactperson As New clientcontactperson(dr("contactpersonid"), dr("contactname"), dr("contactposition"), dr("contactNumber"), New client(dr("clientid")))
                        contactpersons.Add(aclientcontactperson)
                    End While
                    dr.Close()
                    Return contactpersons
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists contact names from selectclientContactNames without any filter. Each row becomes a
    ''' contactperson built with id 0 and the name only.
    ''' </summary>
    Public Function selectcontactpersonNames() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientContactNames"
                    dr = .ExecuteReader()
                    Dim cnames As New ArrayList
                    While dr.Read()
                        ' The id is always 0 here, so these objects carry a name but cannot
                        ' identify a stored row.
                        Dim acontact As New contactperson(0, dr("contactname"))
                        cnames.Add(acontact)
                    End While
                    dr.Close()
                    Return cnames
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same as selectcontactpersonNames, but grpNm is passed as pGroupName to
    ''' selectContactNamesByGroup.
    ''' </summary>
    Public Function selectcontactpersonNamesByGroup(ByVal grpNm As String) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectContactNamesByGroup"
                    .Parameters.AddWithValue("pGroupName", grpNm)
                    dr = .ExecuteReader()
                    Dim cnames As New ArrayList
                    While dr.Read()
                        Dim acontact As New contactperson(0, dr("contactname"))
                        cnames.Add(acontact)
                    End While
                    dr.Close()
                    Return cnames
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Uses the same procedure as selectcontactperson but returns a single object rather than a
    ''' list.
    ''' </summary>
    Public Function selectcontact() As clientcontactperson
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Dim aclientcontactperson As clientcontactperson
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientcontactpersons"
                    .Parameters.AddWithValue("pclientid", Me.myClient.clientid)
                    dr = .ExecuteReader()

                    aclientcontactperson = Nothing
                    ' Each row replaces the previous object, so the result is the last row
                    ' returned for the client, or Nothing when there are no rows.
                    While dr.Read()
                        aclientcontactperson = New clientcontactperson(dr("contactpersonid"), dr("contactname"), dr("contactposition"), dr("contactNumber"), New client(dr("clientid")))
                    End While
                    dr.Close()
                    Return aclientcontactperson
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Deletes by contactpersonid only and reports the outcome as an Integer rather than a Boolean.
    ''' </summary>
    Public Function deletecontactperson() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteclientcontactperson"
                    .Parameters.AddWithValue("pcontactpersonid", Me.contactpersonid)
                    .ExecuteNonQuery()

                    ' 1 means the procedure ran without error; it does not show that a row was
                    ' actually removed.
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            ' 0 on an error. A failed connect() also yields 0, because that path ends without
            ' reaching a Return.
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

End Class
