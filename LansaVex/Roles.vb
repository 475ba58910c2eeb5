' Maps rows of the Roles table to objects and runs the database work for one role. Adding, editing
' and deleting call stored procedures with the instance's own fields as parameters. The two read
' methods turn each result row into a new Roles instance and return them in an ArrayList. Every
' method calls connect() first, points the command at _cn, and closes that connection in Finally
' whatever the outcome. Name and description are upper-cased by the property setters and again by
' the getters, but the constructor stores them exactly as given.
Imports MySql.Data.MySqlClient
''' <summary>
''' One command is kept per instance and reused by every method. Each method that adds parameters
''' clears them first.
''' </summary>
Public Class Roles
    Private _roleid As Integer
    Private _rolename, _rolesdescription As String
    Private _cm As New MySql.Data.MySqlClient.MySqlCommand()

    Public Property Roleid() As Integer
        Get
            Return _roleid
        End Get
        Set(ByVal value As Integer)
            _roleid = value
        End Set
    End Property
    ''' <summary>
    ''' Upper-cases in both directions, so text stored by the constructor in mixed case still reads
    ''' back upper-case; a Nothing value throws on get or set.
    ''' </summary>
    Public Property Rolename() As String
        Get
            Return _rolename.ToUpper
        End Get
        Set(ByVal value As String)
            _rolename = value.ToUpper
        End Set
    End Property
    Public Property Rolesdescription() As String
        Get
            Return _rolesdescription.ToUpper
        End Get
        Set(ByVal value As String)
            _rolesdescription = value.ToUpper
        End Set
    End Property


    ''' <summary>
    ''' Writes the fields directly and skips the upper-casing setters, so addNewrole and editrole
    ''' title-case the text exactly as it was passed here.
    ''' </summary>
    Sub New(Optional ByVal proleid As Integer = 0, Optional prolename As String = "", Optional proledescription As String = "")

        _roleid = proleid
        _rolename = prolename
        _rolesdescription = proledescription
    End Sub

    Public Function addNewrole() As Boolean

        Try
            ' If connect() returns False the function falls through and returns the Boolean
            ' default False, the same result as when the procedure throws.
            If connect() = True Then
                With _cm
                    Dim myTextInfo As System.Globalization.TextInfo = New _
                         System.Globalization.CultureInfo("en-US", False).TextInfo
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addnewrole"
                    .Parameters.Clear()
                    ' ToTitleCase leaves words that are all capitals unchanged. A name passed to
                    ' the constructor as "sales manager" is sent as "Sales Manager", but one set
                    ' through Rolename is already "SALES MANAGER" and stays that way.
                    .Parameters.AddWithValue("prolename", myTextInfo.ToTitleCase(_rolename))
                    .Parameters.AddWithValue("proledescription", _rolesdescription.ToUpper)
                    .ExecuteNonQuery()
                    ' Returning inside Try still runs Finally, so the connection is closed after a
                    ' successful insert too.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Any exception, including a Nothing sql failing at Trim, is caught without a message and the
    ''' function returns Nothing, as it also does when connect() returns False.
    ''' </summary>
    Public Function searchvehiclename(sql As String) As ArrayList

        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn ' Use the connection object here
                    Dim and1 As String = ""
                    Dim and2 As String = ""
                    Dim myquery As String = ""
                    ' Columns tested for each word; adding a name here ORs one more test per word
                    ' inside the same parentheses.
                    Dim str As String() = {"rolename"}

                    .Parameters.Clear()
                    Dim n As Integer = 0
                    ' Each space-separated word becomes one LIKE test, and the tests are ORed, so
                    ' a row matches if it contains any word. For "ad sup" the query becomes select
                    ' * from Roles where ((rolename like @p0) or (rolename like @p1)), with @p0 =
                    ' %ad% and @p1 = %sup%.
                    For Each s As String In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        myquery += and1
                        and2 = ""
                        For Each st As String In str
                            myquery += and2
                            myquery += st & " like @p" & n
                            and2 = " or "
                        Next
                        .Parameters.AddWithValue("@p" & n, "%" & s & "%")
                        n += 1
                        ' and1 is empty before the first word and ") or (" afterwards, closing one
                        ' word's group and opening the next.
                        and1 = ") or ("
                    Next
                    ' The doubled parentheses at each end balance the ") or (" separators around
                    ' the first and last groups.
                    myquery = "select * from Roles where ((" & myquery & "))"
                    .CommandText = myquery
                    .CommandType = System.Data.CommandType.Text

                    Dim mylist As New ArrayList
                    Dim dr As MySql.Data.MySqlClient.MySqlDataReader
                    dr = .ExecuteReader
                    While dr.Read
                        Dim roles As New Roles(dr("roleid"), dr("rolename"), dr("roledescription"))
                        mylist.Add(roles)
                    End While
                    dr.Close()
                    Return mylist
                End With
            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Adds no parameters of its own. An empty table gives an empty list, while a failure shows the
    ''' message and returns Nothing.
    ''' </summary>
    Public Function selectroles() As ArrayList
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectroles"
                    dr = .ExecuteReader
                    Dim mylist As New ArrayList
                    While dr.Read
                        Dim roles As New Roles(dr("roleid"), dr("rolename"), dr("roledescription"))
                        mylist.Add(roles)
                    End While
                    dr.Close()
                    Return mylist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Applies the same name and description transforms as addNewrole, so the stored row receives
    ''' the title-cased name and the upper-cased description.
    ''' </summary>
    Public Function editrole() As Boolean
        Try
            If connect() = True Then
                With _cm
                    Dim myTextInfo As System.Globalization.TextInfo = New _
                         System.Globalization.CultureInfo("en-US", False).TextInfo
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editrole"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("proleid", _roleid)
                    .Parameters.AddWithValue("prolename", myTextInfo.ToTitleCase(_rolename))
                    .Parameters.AddWithValue("proledescription", _rolesdescription.ToUpper)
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

    End Function

    ''' <summary>
    ''' Returns 1 when the procedure runs and 0 when it throws, showing the message in an
    ''' exclamation box; if connect() returns False the Integer default 0 is returned.
    ''' </summary>
    Public Function deleterole() As Integer
        Try
            If connect() = True Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleterole"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("proleid", _roleid)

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
    End Function

End Class
