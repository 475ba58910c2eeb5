' Models a shipping agent record and keeps all of its database work on the same class. An instance
' carries nine fields. Its methods either send those fields to stored procedures (add, edit,
' delete, credit), or read rows from stored procedures or text queries and turn each row into a
' new shippingagent. Every method follows one pattern: create a MySqlCommand, continue only when
' connect() returns True, bind the command to the shared connection _cn, run it, then close that
' connection in Finally. Read methods return an ArrayList or List, or Nothing when anything fails.
' Write methods show errors in a message box and return False or 0 instead of throwing.
Imports MySql.Data.MySqlClient
Imports System.Globalization

''' <summary>
''' Marked Serializable so instances and their nine private fields can go through .NET
''' serialization. Most read methods use no instance state, so callers can create a blank instance
''' just to reach them. Only the add, edit, delete and credit methods send the current field values.
''' </summary>
<Serializable()> Public Class shippingagent
    ''' <summary>
    ''' Key of the row. It is 0 after the default constructor. editshippingagent,
    ''' deleteshippingagent and editcredit send whatever value it holds, and addshippingagent does
    ''' not send it at all.
    ''' </summary>
    Private _shippingagentid As Integer
    Private _name As String
    Private _address As String
    Private _city As String
    Private _email As String
    Private _phone As String
    Private _fax As String
    ''' <summary>
    ''' Stored uppercased by addshippingagent and editshippingagent, whatever case the caller sets
    ''' here.
    ''' </summary>
    Private _iatacode As String
    Private _country As String

    Public Property shippingagentid As Integer
        Get
            Return Me._shippingagentid
        End Get
        Set(value As Integer)
            Me._shippingagentid = value
        End Set
    End Property

    Public Property address As String
        Get
            Return Me._address
        End Get
        Set(value As String)
            Me._address = value
        End Set
    End Property
    Public Property name As String
        Get
            Return Me._name
        End Get
        Set(value As String)
            Me._name = value
        End Set
    End Property

    Public Property city As String
        Get
            Return Me._city
        End Get
        Set(value As String)
            Me._city = value
        End Set
    End Property
    Public Property email As String
        Get
            Return Me._email
        End Get
        Set(value As String)
            Me._email = value
        End Set
    End Property
    Public Property phone As String
        Get
            Return Me._phone
        End Get
        Set(value As String)
            Me._phone = value
        End Set
    End Property

    Public Property fax As String
        Get
            Return Me._fax
        End Get
        Set(value As String)
            Me._fax = value
        End Set
    End Property
    Public Property iatacode As String
        Get
            Return Me._iatacode
        End Get
        Set(value As String)
            Me._iatacode = value
        End Set
    End Property
    Public Property country As String
        Get
            Return Me._country
        End Get
        Set(value As String)
            Me._country = value
        End Set
    End Property
    ''' <summary>
    ''' Every parameter is optional, with 0 or empty-string defaults, so New shippingagent() gives a
    ''' blank instance. The read methods pass "" for each column their query does not return, so
    ''' those properties are empty strings rather than Nothing.
    ''' </summary>
    Public Sub New(Optional pshippingagentid As Integer = 0, Optional pname As String = "", Optional paddress As String = "", Optional pcity As String = "", Optional pemail As String = "", Optional pphone As String = "", Optional pfax As String = "", Optional piatacode As String = "", Optional pcountry As String = "")
        Me._shippingagentid = pshippingagentid
        Me._name = pname
        Me._address = paddress
        Me._city = pcity
        Me._email = pemail
        Me._phone = pphone
        Me._fax = pfax
        Me._iatacode = piatacode
        Me._country = pcountry
    End Sub


    ''' <summary>
    ''' Sends the current fields to the addshippingagent procedure. The id is not sent and nothing
    ''' is read back, so shippingagentid is unchanged after the insert. Returns True after
    ''' ExecuteNonQuery and False from the Catch. It also returns False when connect() fails,
    ''' because the function then ends without a Return and a Boolean defaults to False.
    ''' </summary>
    Public Function addshippingagent() As Boolean
        Dim mc As New MySqlCommand()
        Dim provider As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then

                With mc
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addshippingagent"
                    ' name and iatacode are uppercased before they are stored. If either property
                    ' is Nothing, ToUpper throws, and the Catch shows the message and returns
                    ' False.
                    .Parameters.AddWithValue("pname", name.ToUpper)
                    .Parameters.AddWithValue("paddress", address)
                    .Parameters.AddWithValue("pcity", city)
                    .Parameters.AddWithValue("pemail", email)
                    .Parameters.AddWithValue("pphone", phone)
                    .Parameters.AddWithValue("pfax", fax)
                    .Parameters.AddWithValue("piatacode", iatacode.ToUpper)
                    .Parameters.AddWithValue("pcountry", country)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally runs on every path, including after the Return inside the With block. It
            ' closes the connection the command was given, which is the shared _cn, and then
            ' disposes the command.
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()

        End Try


    End Function

    ''' <summary>
    ''' Free-text search over name, IATA code and country. It adds one numbered parameter per search
    ''' word and returns every matching row as a new shippingagent in an ArrayList. The Catch is
    ''' empty, so any failure, including connect() returning False, ends in the final Return
    ''' Nothing.
    ''' </summary>
    Public Function searchshippingagent(sql As String) As ArrayList
        Dim mc As New MySqlCommand()
        Try
            If connect() Then

                With mc
                    .Connection = _cn
                    Dim oper As String = ""
                    Dim coper As String = ""
                    Dim operand As String = ""


                    ' Only these three columns are searched. Each word produces one OR group
                    ' containing one LIKE condition per entry here, so adding a column widens
                    ' every group.
                    Dim fields As String() = {"shippingagentname", "iatacode", "shippingagentcountry"}

                    ' Counts the words so each gets its own parameter name: @w0, @w1 and so on.
                    ' One parameter is shared by the three column conditions of its group.
                    Dim i As Integer = 0
                    ' Empty words from double spaces are dropped, so only an empty search produces
                    ' a "%%" pattern. That pattern matches every row where one of the three fields
                    ' is non-NULL.
                    For Each w In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))

                        ' oper is empty for the first word and ") or (" for each later one, so
                        ' groups are joined without a leading separator.
                        operand = operand & oper

                        ' coper is reset for each word so that the first condition in a group has
                        ' no leading " or ".
                        coper = ""
                        For Each f In fields
                            ' Example: "red sea" builds "shippingagentname like @w0 or iatacode
                            ' like @w0 or shippingagentcountry like @w0) or (shippingagentname
                            ' like @w1 or iatacode like @w1 or shippingagentcountry like @w1".
                            operand = operand & coper & f & " like @w" & i
                            coper = " or "
                        Next
                        ' Wrapping the word in % lets it match anywhere inside a column. Any % or
                        ' _ typed by the user also act as LIKE wildcards. Words are split on
                        ' spaces only, so tabs and punctuation stay inside a word.
                        .Parameters.AddWithValue("@w" & i, "%" & w & "%")
                        i += 1

                        ' Groups are joined with OR, so a row matching any single word is
                        ' returned; it does not need to match every word.
                        oper = ") or ("

                    Next

                    ' The outer "((" and "))" open the first group and close the last one. The ")
                    ' or (" separators close and open the groups in between, so the parentheses
                    ' always balance.
                    operand = "select * from shippingagents where ((" & operand & "))"
                    .CommandText = operand
                    .CommandType = CommandType.Text
                    Dim ls As New ArrayList()

                    Dim r As MySqlDataReader = .ExecuteReader()
                    Dim shippingagent As shippingagent
                    While r.Read
                        ' Columns are read by name. A NULL in any of them makes CStr throw, and
                        ' the empty Catch then turns the whole search result into Nothing.
                        shippingagent = New shippingagent(CInt(r("shippingagentid")), CStr(r("shippingagentname")), CStr(r("shippingagentaddress")), CStr(r("shippingagentcity")), CStr(r("shippingagentemail")), CStr(r("shippingagentphone")), CStr(r("shippingagentfax")), CStr(r("iatacode")), CStr(r("shippingagentcountry")))
                        ls.Add(shippingagent)
                    End While
                    r.Close()
                    Return ls
                End With
            End If
        Catch ex As Exception
        Finally
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()

        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Builds exactly the same query as searchshippingagent but returns a typed List. A change to
    ''' the search rules must be made in both methods to keep them in step.
    ''' </summary>
    Public Function searchshippingagentList(sql As String) As List(Of shippingagent)
        Dim mc As New MySqlCommand()
        Try
            If connect() Then

                With mc
                    .Connection = _cn
                    Dim oper As String = ""
                    Dim coper As String = ""
                    Dim operand As String = ""


                    Dim fields As String() = {"shippingagentname", "iatacode", "shippingagentcountry"}

                    Dim i As Integer = 0
                    ' A blank or all-space search becomes a single "" word, giving one "%%" group,
                    ' as in searchshippingagent.
                    For Each w In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))

                        operand = operand & oper

                        coper = ""
                        For Each f In fields
                            operand = operand & coper & f & " like @w" & i
                            coper = " or "
                        Next
                        .Parameters.AddWithValue("@w" & i, "%" & w & "%")
                        i += 1

                        oper = ") or ("

                    Next

                    ' Wraps the joined groups the same way as searchshippingagent: "((" opens the
                    ' first group and "))" closes the last.
                    operand = "select * from shippingagents where ((" & operand & "))"
                    .CommandText = operand
                    .CommandType = CommandType.Text
                    Dim ls As New List(Of shippingagent)

                    Dim r As MySqlDataReader = .ExecuteReader()
                    Dim shippingagent As shippingagent
                    While r.Read
                        shippingagent = New shippingagent(CInt(r("shippingagentid")), CStr(r("shippingagentname")), CStr(r("shippingagentaddress")), CStr(r("shippingagentcity")), CStr(r("shippingagentemail")), CStr(r("shippingagentphone")), CStr(r("shippingagentfax")), CStr(r("iatacode")), CStr(r("shippingagentcountry")))
                        ls.Add(shippingagent)
                    End While
                    r.Close()
                    Return ls
                End With
            End If
        Catch ex As Exception
        Finally
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()

        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs the parameterless selectshippingagent procedure and maps every column of each row into
    ''' a new instance. Returns Nothing if connect() fails or any read throws, for example a NULL
    ''' hitting CStr.
    ''' </summary>
    Public Function selectshippingagent() As ArrayList
        Dim mc As New MySqlCommand()
        Dim r As MySqlDataReader
        Try
            If connect() Then
                With mc
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectshippingagent"
                    r = .ExecuteReader()
                    Dim agents As New ArrayList()
                    Dim shippingagent As shippingagent
                    While r.Read
                        ' Same nine-column mapping used by the other full-row readers. The column
                        ' names here must match what the procedure returns.
                        shippingagent = New shippingagent(CInt(r("shippingagentid")), CStr(r("shippingagentname")), CStr(r("shippingagentaddress")), CStr(r("shippingagentcity")), CStr(r("shippingagentemail")), CStr(r("shippingagentphone")), CStr(r("shippingagentfax")), CStr(r("iatacode")), CStr(r("shippingagentcountry")))
                        agents.Add(shippingagent)
                    End While
                    r.Close()
                    Return agents
                End With
            End If
        Catch ex As Exception

        Finally
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()

        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same procedure and mapping as selectshippingagent, returned as a typed List.
    ''' </summary>
    Public Function selectshippingagentList() As List(Of shippingagent)
        Dim mc As New MySqlCommand()
        Dim r As MySqlDataReader
        Try
            If connect() Then
                With mc
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectshippingagent"
                    r = .ExecuteReader()
                    Dim agents As New List(Of shippingagent)()
                    Dim shippingagent As shippingagent
                    While r.Read
                        shippingagent = New shippingagent(CInt(r("shippingagentid")), CStr(r("shippingagentname")), CStr(r("shippingagentaddress")), CStr(r("shippingagentcity")), CStr(r("shippingagentemail")), CStr(r("shippingagentphone")), CStr(r("shippingagentfax")), CStr(r("iatacode")), CStr(r("shippingagentcountry")))
                        agents.Add(shippingagent)
                    End While
                    r.Close()
                    Return agents
                End With
            End If
        Catch ex As Exception

        Finally
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()

        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Only the opening of the reader is awaited; rows are then fetched with the synchronous Read.
    ''' The Finally runs once the awaited work and the loop are done, so the connection closes after
    ''' the list is built. On failure, the returned task completes with Nothing.
    ''' </summary>
    Async Function selectshippingagentListAsync() As Task(Of List(Of shippingagent))
        Dim mc As New MySqlCommand()
        Dim r As MySqlDataReader
        Try
            If connect() Then
                With mc
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectshippingagent"
                    ' Control returns to the caller here. The method resumes after the reader
                    ' opens, still inside the Try, so exceptions from the query are caught.
                    r = Await .ExecuteReaderAsync()
                    Dim agents As New List(Of shippingagent)()
                    Dim shippingagent As shippingagent
                    While r.Read
                        shippingagent = New shippingagent(CInt(r("shippingagentid")), CStr(r("shippingagentname")), CStr(r("shippingagentaddress")), CStr(r("shippingagentcity")), CStr(r("shippingagentemail")), CStr(r("shippingagentphone")), CStr(r("shippingagentfax")), CStr(r("iatacode")), CStr(r("shippingagentcountry")))
                        agents.Add(shippingagent)
                    End While
                    r.Close()
                    Return agents
                End With
            End If
        Catch ex As Exception

        Finally
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()

        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same row mapping as selectshippingagent. The rows come from the selectshippingagentVendor
    ''' procedure instead.
    ''' </summary>
    Public Function selectVendor() As ArrayList
        Dim mc As New MySqlCommand()
        Dim r As MySqlDataReader
        Try
            If connect() Then
                With mc
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectshippingagentVendor"
                    r = .ExecuteReader()
                    Dim agents As New ArrayList()
                    Dim shippingagent As shippingagent
                    While r.Read
                        shippingagent = New shippingagent(CInt(r("shippingagentid")), CStr(r("shippingagentname")), CStr(r("shippingagentaddress")), CStr(r("shippingagentcity")), CStr(r("shippingagentemail")), CStr(r("shippingagentphone")), CStr(r("shippingagentfax")), CStr(r("iatacode")), CStr(r("shippingagentcountry")))
                        agents.Add(shippingagent)
                    End While
                    r.Close()
                    Return agents
                End With
            End If
        Catch ex As Exception

        Finally
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()

        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same row mapping as selectshippingagent. The rows come from the selectShippers procedure.
    ''' </summary>
    Public Function selectshippers() As ArrayList
        Dim mc As New MySqlCommand()
        Dim r As MySqlDataReader
        Try
            If connect() Then
                With mc
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectShippers"
                    r = .ExecuteReader()
                    Dim agents As New ArrayList()
                    Dim shippingagent As shippingagent
                    While r.Read
                        shippingagent = New shippingagent(CInt(r("shippingagentid")), CStr(r("shippingagentname")), CStr(r("shippingagentaddress")), CStr(r("shippingagentcity")), CStr(r("shippingagentemail")), CStr(r("shippingagentphone")), CStr(r("shippingagentfax")), CStr(r("iatacode")), CStr(r("shippingagentcountry")))
                        agents.Add(shippingagent)
                    End While
                    r.Close()
                    Return agents
                End With
            End If
        Catch ex As Exception

        Finally
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()

        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same row mapping as selectshippingagent. The rows come from the selectVendorsAgency
    ''' procedure.
    ''' </summary>
    Public Function selectVendorsAgency() As ArrayList
        Dim mc As New MySqlCommand()
        Dim r As MySqlDataReader
        Try
            If connect() Then
                With mc
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectVendorsAgency"
                    r = .ExecuteReader()
                    Dim agents As New ArrayList()
                    Dim shippingagent As shippingagent
                    While r.Read
                        shippingagent = New shippingagent(CInt(r("shippingagentid")), CStr(r("shippingagentname")), CStr(r("shippingagentaddress")), CStr(r("shippingagentcity")), CStr(r("shippingagentemail")), CStr(r("shippingagentphone")), CStr(r("shippingagentfax")), CStr(r("iatacode")), CStr(r("shippingagentcountry")))
                        agents.Add(shippingagent)
                    End While
                    r.Close()
                    Return agents
                End With
            End If
        Catch ex As Exception

        Finally
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates the row keyed by shippingagentid with the current fields, applying the same
    ''' uppercasing as addshippingagent. The stored-procedure parameters are matched by name, so
    ''' adding them in a different order than addshippingagent has no effect.
    ''' </summary>
    Public Function editshippingagent() As Boolean
        Dim mc As New MySqlCommand()
        Try
            If connect() Then
                With mc
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editshippingagent"
                    .Parameters.AddWithValue("pshippingagentid", shippingagentid)
                    .Parameters.AddWithValue("pname", name.ToUpper)
                    .Parameters.AddWithValue("pcity", city)
                    .Parameters.AddWithValue("pemail", email)
                    .Parameters.AddWithValue("pphone", phone)
                    .Parameters.AddWithValue("pfax", fax)
                    .Parameters.AddWithValue("piatacode", iatacode.ToUpper)
                    .Parameters.AddWithValue("pcountry", country)
                    .Parameters.AddWithValue("paddress", address)
                    .ExecuteNonQuery()

                    ' True means only that the statement ran without error. The affected-row count
                    ' from ExecuteNonQuery is ignored, so an id that matches no row still gives
                    ' True. A failed connect() gives False, the Boolean default.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()

        End Try

    End Function
    ''' <summary>
    ''' Reads selectShippersforpayment and fills only id, name, address and phone; the other fields
    ''' stay empty strings. Errors are shown in a message box before the method returns Nothing.
    ''' </summary>
    Public Function selectShippers4payment() As ArrayList
        Dim mc As New MySqlCommand()
        Dim r As MySqlDataReader
        Try
            If connect() Then
                With mc
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectShippersforpayment"
                    r = .ExecuteReader()
                    Dim agents As New ArrayList()
                    Dim shippingagent As shippingagent
                    While r.Read
                        ' Only these four columns are read, so the procedure needs to return only
                        ' these.
                        shippingagent = New shippingagent(CInt(r("shippingagentid")), CStr(r("shippingagentname")), CStr(r("shippingagentaddress")), "", "", CStr(r("shippingagentphone")), "", "", "")
                        agents.Add(shippingagent)
                    End While
                    r.Close()
                    Return agents
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the first row whose shippingagentid equals sid, with only id, name and address
    ''' filled. Returns Nothing when no row matches, when connect() fails or when anything throws.
    ''' </summary>
    Public Function selectshippingagentbyid(ByVal sid As Integer) As shippingagent
        Dim mc As New MySqlCommand()
        Try
            If connect() Then
                With mc
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' The CommandType is set to Text on the next line, so this SELECT runs as a
                    ' plain text query.
                    .CommandText = "select * from shippingagents where shippingagentid = " & sid
                    .CommandType = CommandType.Text
                    Dim ls As New ArrayList()
                    Dim r As MySqlDataReader = .ExecuteReader()
                    Dim shippingagent As shippingagent
                    While r.Read
                        shippingagent = New shippingagent(CInt(r("shippingagentid")), CStr(r("shippingagentname")), CStr(r("shippingagentaddress")), "", "", "", "", "", "")
                        ' Returning inside the loop stops after the first row. Finally still
                        ' closes the connection before the value reaches the caller.
                        Return shippingagent
                    End While
                    r.Close()
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()

        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads selectvendors4payment, filling only id and name. The id comes from the vendorid
    ''' column, so these instances hold a vendor id in shippingagentid.
    ''' </summary>
    Public Function selectvendors4payment() As ArrayList
        Dim mc As New MySqlCommand()
        Dim r As MySqlDataReader
        Try
            If connect() Then
                With mc
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectvendors4payment"
                    r = .ExecuteReader()
                    Dim agents As New ArrayList()
                    Dim shippingagent As shippingagent
                    While r.Read
                        shippingagent = New shippingagent(CInt(r("vendorid")), CStr(r("shippingagentname")), "", "", "", "", "", "", "")
                        agents.Add(shippingagent)
                    End While
                    r.Close()
                    Return agents
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Deletes the row keyed by shippingagentid. Returns 1 on success. Every failure path returns
    ''' 0: a MySqlException falls through to the Integer default, Return Nothing on an Integer
    ''' yields 0, and a failed connect() also ends with the default.
    ''' </summary>
    Public Function deleteshippingagent() As Integer
        Dim mc As New MySqlCommand()
        Try
            If connect() Then
                With mc
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteshippingagent"
                    .Parameters.AddWithValue("pshippingagentid", shippingagentid)
                    .ExecuteNonQuery()

                    Return 1
                End With
            End If
        Catch ex As MySqlException
            ' MySQL error 1451 is the foreign-key error raised when deleting a row that another
            ' table still references. Any other MySqlException shows its own message.
            If ex.Number = 1451 Then
                MsgBox("Agent linked to a consolidation", MsgBoxStyle.Critical, "Cannot delete")
            Else
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()

        End Try
    End Function
    ''' <summary>
    ''' Passes vt to selectexpensevendor as pvendortype and returns the matching rows with only id
    ''' and name filled. Errors are shown in a message box, then Nothing is returned.
    ''' </summary>
    Public Function selectexpensevendor(ByVal vt As Char) As ArrayList
        Dim mc As New MySqlCommand()

        Try
            If connect() Then
                With mc
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectexpensevendor"
                    .Parameters.AddWithValue("pvendortype", vt)
                    Dim ar As New ArrayList

                    Dim r As MySqlDataReader = .ExecuteReader
                    Dim v As shippingagent
                    While r.Read
                        v = New shippingagent(CInt(r("shippingagentid")), CStr(r("shippingagentname")), "", "", "", "", "", "", "")
                        ar.Add(v)
                    End While
                    r.Close()

                    Return ar
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Binds the two dates as pdate1 and pdate2 for selectshipperbyETAPeriod and returns
    ''' id-and-name instances. Nothing is returned on error.
    ''' </summary>
    Public Function selectmastershipperETA(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Dim mc As New MySqlCommand()

        Try
            If connect() Then
                With mc
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectshipperbyETAPeriod"
                    .Parameters.AddWithValue("pdate1", datefrom)
                    .Parameters.AddWithValue("pdate2", dateto)

                    Dim r As MySqlDataReader = .ExecuteReader
                    Dim ar As New ArrayList
                    Dim v As shippingagent
                    While r.Read
                        v = New shippingagent(CInt(r("shippingagentid")), CStr(r("shippingagentname")), "", "", "", "", "", "", "")
                        ar.Add(v)
                    End While
                    r.Close()

                    Return ar
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The parameters are cleared before the command is disposed. Finally runs whether the
            ' query succeeded or failed.
            mc.Parameters.Clear()
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Looks up shippers through selectshipperbyContainerNo, passing the container number unchanged
    ''' as pContNo. The instances hold only id and name.
    ''' </summary>
    Public Function selectmastershipperContainerNo(ByVal containernumber As String) As ArrayList
        Dim mc As New MySqlCommand()

        Try
            If connect() Then
                With mc
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectshipperbyContainerNo"
                    .Parameters.AddWithValue("pContNo", containernumber)

                    Dim r As MySqlDataReader = .ExecuteReader
                    Dim ar As New ArrayList
                    Dim v As shippingagent
                    While r.Read
                        v = New shippingagent(CInt(r("shippingagentid")), CStr(r("shippingagentname")), "", "", "", "", "", "", "")
                        ar.Add(v)
                    End While
                    r.Close()

                    Return ar
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Looks up shippers through selectshipperbyBL, passing the bill of lading unchanged as
    ''' pbilloflading. The instances hold only id and name.
    ''' </summary>
    Public Function selectmastershipperbyBL(ByVal billoflading As String) As ArrayList
        Dim mc As New MySqlCommand()

        Try
            If connect() Then
                With mc
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectshipperbyBL"
                    .Parameters.AddWithValue("pbilloflading", billoflading)

                    Dim r As MySqlDataReader = .ExecuteReader
                    Dim ar As New ArrayList
                    Dim v As shippingagent
                    While r.Read
                        v = New shippingagent(CInt(r("shippingagentid")), CStr(r("shippingagentname")), "", "", "", "", "", "", "")
                        ar.Add(v)
                    End While
                    r.Close()

                    Return ar
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends only the credit amount, as pcredit, to addshippercredit; no shipper id or other field
    ''' of this instance goes with it. Returns True after the call, False from the Catch, and False
    ''' by default when connect() fails.
    ''' </summary>
    Public Function addcredit(ByVal credit As Decimal) As Boolean
        Dim mc As New MySqlCommand()
        Try
            If connect() Then

                With mc
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addshippercredit"
                    .Parameters.AddWithValue("pcredit", credit)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()

        End Try


    End Function

    ''' <summary>
    ''' Sends this instance's shippingagentid as pshipperid together with the new credit. Returns
    ''' True after execution, False on error, and False by default when connect() fails.
    ''' </summary>
    Public Function editcredit(ByVal credit As Decimal) As Boolean
        Dim mc As New MySqlCommand()
        Try
            If connect() Then

                With mc
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editcredit"
                    .Parameters.AddWithValue("pshipperid", shippingagentid)
                    .Parameters.AddWithValue("pcredit", credit)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()

        End Try
    End Function
    ''' <summary>
    ''' Returns the raw credit values, as read from the reader, for shipper pcid and master phseid.
    ''' The result is an empty ArrayList when no rows match, and Nothing when the query fails.
    ''' </summary>
    Public Function selectshippercredits(ByVal pcid As Integer, ByVal phseid As Integer) As ArrayList
        Dim mc As New MySqlCommand

        Try
            If connect() Then
                With mc
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' "credit credit" aliases the column to its own name, which is the name that
                    ' r("credit") reads.
                    .CommandText = "select credit credit from shippercredits where shipperid = " & pcid & " and masterid = " & phseid
                    Dim r As MySqlDataReader = .ExecuteReader
                    Dim ar As New ArrayList
                    While r.Read
                        ar.Add(r("credit"))
                    End While
                    r.Close()
                    ' The connection is closed here before returning. Finally closes it again, and
                    ' in ADO.NET calling Close on an already closed connection does nothing.
                    .Connection.Close()

                    Return ar
                End With
            End If
        Catch ex As Exception

        Finally
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists each shipper that has at least one shippercredits row with credit above zero, matched
    ''' on shippingagentid and sorted by name ascending. DISTINCT covers the whole selected row of
    ''' id, name and address, so a shipper with several positive credits appears once.
    ''' </summary>
    Public Function selectShipper4refund() As ArrayList
        Dim mc As New MySqlCommand
        Try
            If connect() Then
                With mc
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select distinct(cl.shippingagentid), shippingagentname,shippingagentaddress from shippingagents cl,shippercredits cd where cl.shippingagentid = cd.shippingagentid and credit > 0 order by shippingagentname asc"
                    Dim r As MySqlDataReader = .ExecuteReader
                    Dim ar As New ArrayList
                    While r.Read
                        ' Only id, name and address are selected, so the other fields are passed
                        ' as empty strings.
                        Dim s As New shippingagent(CInt(r("shippingagentId")), CStr(r("shippingagentname")), CStr(r("shippingagentaddress")), "", "", "", "", "", "")
                        ar.Add(s)
                    End While
                    r.Close()

                    Return ar
                End With
            End If
        Catch ex As Exception

        Finally
            If mc.Connection IsNot Nothing Then mc.Connection.Close()
            mc.Dispose()
        End Try
        Return Nothing
    End Function
End Class
