' Holds one team member record (employee, role, norrarix, user, shipping agent, contact name and
' company) and carries the MySQL calls that add, edit, delete and read such records. Every
' database method follows one pattern: call connect(), attach _cn to a new MySqlCommand, bind
' parameters, run a stored procedure or a text query, then close the connection in Finally. Write
' methods take their inputs from this instance's own properties, so the caller must set those
' first. Read methods build a new teammember for each row rather than filling this one. Most
' methods show a failure in a message box and return False, 0 or Nothing; a False from connect()
' skips the work and returns the same value without a message.
Imports MySql.Data.MySqlClient
Imports System.Globalization

<Serializable> _
Public Class teammember

    ''' <summary>
    ''' Key of the stored record. editteammember sends it as pteammemberid and deleteteammember as
    ''' pTeamMemberId; it is 0 unless set.
    ''' </summary>
    Private _teamMemberid As Integer
    ''' <summary>
    ''' Its norrarixid is the key that the add, edit, select and search-by-record methods send, so
    ''' most of them throw inside their Try when this is Nothing.
    ''' </summary>
    Private _norrarix As norrarix
    ''' <summary>
    ''' Only employeeid is read by the write methods; teamName reads Name from the same object.
    ''' </summary>
    Private _employee As employee
    ''' <summary>
    ''' Only Roleid is read, by addteammember, addteammember1 and editteammember.
    ''' </summary>
    Private _role As Roles
    ''' <summary>
    ''' userid goes with every insert and edit, and is the only input of selectteammembernorrarixs.
    ''' </summary>
    Private _user As User
    ''' <summary>
    ''' Filled only by the constructor. No write method here sends it to the database.
    ''' </summary>
    Private _stamp As DateTime
    Private _shippingagent As shippingagent
    ''' <summary>
    ''' Upper-cased when written, so the constructor's "" default lets add and edit run without a
    ''' contact name.
    ''' </summary>
    Private _contact As String
    ''' <summary>
    ''' No write method here sends it. selectTeamBynorrarixid fills it from the row's Internal
    ''' column.
    ''' </summary>
    Private _company As Integer

    Public Property shippingagent() As shippingagent
        Get
            Return _shippingagent
        End Get
        Set(ByVal value As shippingagent)
            _shippingagent = value
        End Set
    End Property

    ''' <summary>
    ''' addteammember and editteammember call ToUpper on this value, so setting it to Nothing makes
    ''' those methods throw and return False.
    ''' </summary>
    Public Property ContactPerson() As String
        Get
            Return _contact
        End Get
        Set(ByVal value As String)
            _contact = value
        End Set
    End Property

    Public Property employee() As employee
        Get
            Return _employee
        End Get
        Set(ByVal value As employee)
            _employee = value
        End Set
    End Property
    Public Property role() As Roles
        Get
            Return _role
        End Get
        Set(ByVal value As Roles)
            _role = value
        End Set
    End Property

    Public Property norrarix() As norrarix
        Get
            Return _norrarix
        End Get
        Set(ByVal value As norrarix)
            _norrarix = value
        End Set
    End Property
    ''' <summary>
    ''' Needs the norrarix set; it is Nothing unless given to the constructor or the property.
    ''' </summary>
    Public ReadOnly Property norrarixName() As String
        Get
            ' The name shown for the norrarix is its billoflading value, not a separate name
            ' field.
            Return _norrarix.billoflading
        End Get
    End Property
    Public ReadOnly Property norrarixID() As String
        Get
            Return _norrarix.norrarixid
        End Get
    End Property
    Public Property company() As Integer
        Get
            Return _company
        End Get
        Set(ByVal value As Integer)
            _company = value
        End Set
    End Property
    Public Property TeamMemberid() As Integer
        Get
            Return _teamMemberid
        End Get
        Set(ByVal value As Integer)
            _teamMemberid = value
        End Set
    End Property

    Public ReadOnly Property teamName() As String
        Get
            Return _employee.Name
        End Get

    End Property

    Public Property user() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property
    Public Property stamp() As DateTime
        Get
            Return _stamp
        End Get
        Set(ByVal value As DateTime)
            _stamp = value
        End Set
    End Property

    ''' <summary>
    ''' Created with useUserOverride set to False, so its casing rules follow the plain en-US
    ''' culture and ignore the machine's regional settings.
    ''' </summary>
    Private pname As TextInfo = New CultureInfo("en-US", False).TextInfo

    ''' <summary>
    ''' Every argument is optional. The date literal holds only a time, so the default stamp is
    ''' midnight of 1/1/0001. Object arguments left out stay Nothing, so norrarixName,
    ''' norrarixID and teamName then throw NullReferenceException.
    ''' </summary>
    Public Sub New(Optional ByVal pteamMemberId As Integer = 0, Optional ByVal pemployee As employee = Nothing, Optional ByVal prole As Roles = Nothing,
                   Optional ByVal pnorrarix As norrarix = Nothing, Optional ByVal puser As User = Nothing, Optional ByVal pstamp As DateTime = #12:00:00 AM#, Optional ByVal pshippingagent As shippingagent = Nothing,
                   Optional ByVal pContact As String = "", Optional ByVal pCompany As Integer = 0)

        ' The setters only store their value, so assigning through a property or straight to a
        ' field has the same effect.
        TeamMemberid = pteamMemberId
        _norrarix = pnorrarix
        _user = puser
        _stamp = pstamp
        _employee = pemployee
        role = prole
        shippingagent = pshippingagent
        ContactPerson = pContact
        company = pCompany
    End Sub

    ''' <summary>
    ''' Needs employee, role, norrarix, user, shippingagent and ContactPerson all set. A missing
    ''' one throws inside the Try and ends up in the message box with a False result. Parameter
    ''' names must match the stored procedure's parameter names.
    ''' </summary>
    Public Function addteammember() As Boolean
        ' A new command is made for each call, and Finally disposes it, so no parameters carry
        ' over between calls.
        Dim mycommand As New MySqlCommand
        Try
            ' When connect() returns False, nothing inside the If runs and control reaches the
            ' final Return False without a message box.
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addteammember"
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("proleID", role.Roleid)
                    .Parameters.AddWithValue("pnorrarixid", norrarix.norrarixid)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pshippingagentID", shippingagent.shippingagentid)
                    ' The contact is stored upper-case: "dock office" is sent as "DOCK OFFICE".
                    .Parameters.AddWithValue("pContactPerson", ContactPerson.ToUpper)

                    .ExecuteNonQuery()
                    ' Finally still runs before the caller receives True, so the connection is
                    ' already closed by then.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Adding Team member")
            Return False
        Finally
            mycommand.Parameters.Clear()
            ' Connection is assigned only after connect() succeeds, so it is Nothing on the
            ' failed-connect path and this check keeps Finally from throwing. What gets closed is
            ' _cn itself.
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        ' Reached only when connect() returned False.
        Return False
    End Function
    ''' <summary>
    ''' Only employee, norrarix and user are read here. The job text is passed as given, without
    ''' upper-casing.
    ''' </summary>
    Public Function addteammemberAtTask(ByVal job As String) As Boolean
        ' Unlike addteammember, this sends no role, shipping agent or contact, so those may be
        ' left Nothing.
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addnorrarixTeammemberTask"
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("pJob", job)
                    .Parameters.AddWithValue("pnorrarixid", norrarix.norrarixid)
                    .Parameters.AddWithValue("puserid", user.userid)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Adding Team member")
            Return False
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Uses only norrarix and user. The procedure picks the employees of the department itself,
    ''' so no employee needs to be set.
    ''' </summary>
    Public Function addteammemberByDept(ByVal deptID As Integer) As Boolean
        ' Whatever deptID is given, 0 included, goes to addteammembersByDept unchecked; the
        ' procedure decides which employees match.
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addteammembersByDept"

                    .Parameters.AddWithValue("pnorrarixid", norrarix.norrarixid)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pDeptID", deptID)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Adding Team members by Dept.")
            Return False
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Sends the same four ids as addteammember (no shipping agent or contact) through
    ''' addteammember1 and returns the row the procedure gives back as a new teammember, or Nothing
    ''' when there is no row or an error occurs.
    ''' </summary>
    Public Function addteammember1() As teammember
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addteammember1"
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    .Parameters.AddWithValue("proleID", role.Roleid)
                    .Parameters.AddWithValue("pnorrarixid", norrarix.norrarixid)
                    .Parameters.AddWithValue("puserid", user.userid)

                    Dim dr As MySqlDataReader
                    ' SingleRow asks the provider for at most one row, which is all the loop below
                    ' uses.
                    dr = .ExecuteReader(CommandBehavior.SingleRow)
                    While dr.Read()
                        ' The Return inside the loop hands back the first row at once. The role
                        ' argument is the raw roleID column. Stamp, shipping agent, contact and
                        ' company take the constructor defaults.
                        Return New teammember(dr.Item("teammemberid"), New employee(dr.Item("employeeid"), dr.Item("employeename")),
                                               dr.Item("roleID"), New norrarix(dr.Item("norrarixid")), New User(dr.Item("userid")))
                    End While
                    ' Runs only when the procedure returned no rows; the method then ends with
                    ' Return Nothing.
                    dr.Close()
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Adding House")
            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Uses no instance state: it links the given house id to the given agent id through
    ''' addhouseshipper, so it works on any teammember object.
    ''' </summary>
    Public Function addteammembershipper(ByVal hseid As Integer, ByVal agntid As Integer) As Boolean
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addhouseshipper"
                    .Parameters.AddWithValue("phouseid", hseid)
                    .Parameters.AddWithValue("pagentid", agntid)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Adding House")
            Return False
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Returns up to 1000 team members of record omID whose HousenorrarixDescription or
    ''' employeename contains any of the space-separated words in sql, newest stamp first; Nothing
    ''' on error.
    ''' </summary>
    Public Function searchteammember(ByVal sql As String, ByVal omID As Integer) As ArrayList
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    Dim con1 As String = ""
                    Dim con2 As String = ""
                    Dim sqlstr As String = ""
                    ' Each search word is tested against every column listed here, and the tests
                    ' for one word are OR-ed together.
                    Dim parts() As String = {"HousenorrarixDescription", "employeename"}
                    ' Empty pieces from two spaces in a row are dropped. Only an empty search adds
                    ' a "%%" term, which matches every non-null value.
                    Dim stck() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    ' Gives each word its own parameter name, @p0, @p1 and so on, so the values
                    ' never mix.
                    Dim pidx As Integer = 0
                    For Each ss As String In stck
                        sqlstr &= con1
                        con2 = ""
                        For Each s As String In parts
                            ' For one word this yields "HousenorrarixDescription like @p0 or
                            ' employeename like @p0".
                            sqlstr &= con2 & s & " like @p" & pidx
                            con2 = " or "
                        Next
                        ' The word is wrapped in % so it matches anywhere in the column; a % or _
                        ' typed by the user still acts as a LIKE wildcard.
                        .Parameters.AddWithValue("@p" & pidx, "%" & ss & "%")
                        pidx += 1
                        ' Set only after the first word, so the separator appears between groups
                        ' and never before the first. For "ab cd" the text becomes "A like @p0 or
                        ' B like @p0) or (A like @p1 or B like @p1" (A and B standing for the two
                        ' columns), and the outer "((" and "))" close it.
                        con1 = ") or ("

                    Next
                    ' A row must belong to omID and match at least one word group. The outer
                    ' parentheses keep the OR groups from escaping the AND with the join
                    ' conditions.
                    sqlstr = "select * from teammembers oh, norrarixs om, employees cl where oh.norrarixid = om.norrarixid and oh.employee = cl.employeeid and oh.norrarixid = " & omID & " and  ((" & sqlstr & ")) order by stamp desc limit 1000"
                    .CommandText = sqlstr
                    .CommandType = CommandType.Text

                    Dim phnmbrs As New ArrayList
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader()
                    While dr.Read()
                        Dim p As teammember
                        ' Only ids and the employee name are loaded; the role argument is the raw
                        ' role column.
                        p = New teammember(dr.Item("teammemberid"), New employee(dr.Item("employeeid"), dr.Item("employeename")),
                                      dr.Item("role"), New norrarix(dr.Item("norrarixid")), New User(dr.Item("userid")))
                        phnmbrs.Add(p)
                    End While
                    dr.Close()
                    Return phnmbrs
                End With
            End If
        Catch ex As Exception
            ' After the message, control falls to Return Nothing, so callers must handle Nothing
            ' as well as an empty list.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Search House")
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Builds the same OR-of-words filter over five columns, across all records, with no omID
    ''' restriction, ordering or row limit.
    ''' </summary>
    Public Function searchteammember(ByVal sql As String) As ArrayList
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    Dim con1 As String = ""
                    Dim con2 As String = ""
                    Dim sqlstr As String = ""
                    Dim parts() As String = {"employee", "TrackingStatus", "HousenorrarixDescription", "norrarixDescription", "containernumber"}
                    Dim stck() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim pidx As Integer = 0
                    For Each ss As String In stck
                        sqlstr &= con1
                        con2 = ""
                        For Each s As String In parts
                            sqlstr &= con2 & s & " like @p" & pidx
                            con2 = " or "
                        Next
                        .Parameters.AddWithValue("@p" & pidx, "%" & ss & "%")
                        pidx += 1
                        con1 = ") or ("

                    Next
                    sqlstr = "select * from teammembers oh, norrarixs om,employees cl where oh.norrarixid = om.norrarixid and oh.employee = cl.employeeid and ((" & sqlstr & "))"
                    .CommandText = sqlstr
                    .CommandType = CommandType.Text

                    Dim phnmbrs As New ArrayList
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader()
                    While dr.Read()

                    End While
                    dr.Close()
                    Return phnmbrs

                End With
            End If
        Catch ex As Exception
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Applies the word filter to HousenorrarixDescription alone and selects a named column list
    ''' instead of *, across all records.
    ''' </summary>
    Public Function searchteammemberBoL(ByVal sql As String) As ArrayList
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    Dim con1 As String = ""
                    Dim con2 As String = ""
                    Dim sqlstr As String = ""
                    Dim parts() As String = {"HousenorrarixDescription"}
                    Dim stck() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim pidx As Integer = 0
                    For Each ss As String In stck
                        sqlstr &= con1
                        con2 = ""
                        For Each s As String In parts
                            sqlstr &= con2 & s & " like @p" & pidx
                            con2 = " or "
                        Next
                        .Parameters.AddWithValue("@p" & pidx, "%" & ss & "%")
                        pidx += 1
                        con1 = ") or ("

                    Next
                    sqlstr = "select teamMemberId,housenorrarixDescription,norrarixDescription,employeeid,employeename,om.norrarixid,containernumber from teammembers oh,employees cl,norrarixs om where oh.employee = cl.employeeid and oh.norrarixid = om.norrarixid  and ((" & sqlstr & "))"
                    .CommandText = sqlstr
                    .CommandType = CommandType.Text

                    Dim phnmbrs As New ArrayList
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader()
                    While dr.Read()
                        Dim p As teammember
                        p = New teammember(dr.Item("teammemberid"), New employee(dr.Item("employeeid"), dr.Item("employeename")),
                                       dr.Item("role"), New norrarix(dr.Item("norrarixid")), New User(dr.Item("userid")))

                        phnmbrs.Add(p)
                    End While
                    dr.Close()
                    Return phnmbrs

                End With
            End If
        Catch ex As Exception
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Needs norrarix set. Returns every team member of that ocean house, or Nothing on error.
    ''' </summary>
    Public Function selectteammembers() As System.Collections.ArrayList
        ' Parameters are bound only when the command executes, so adding pnorrarixid before
        ' setting CommandText and CommandType works the same as the other order.
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand

                    .Connection = _cn
                    .Parameters.AddWithValue("pnorrarixid", norrarix.norrarixid)
                    .CommandText = "selectteammembers"
                    .CommandType = CommandType.StoredProcedure
                    Dim teammembers As New System.Collections.ArrayList
                    Dim dr As MySqlDataReader


                    dr = .ExecuteReader()
                    While dr.Read()
                        ' Each row becomes a separate teammember holding ids and the employee
                        ' name; this instance is left unchanged.
                        Dim p As New teammember(dr.Item("teammemberid"), New employee(dr.Item("employeeid"), dr.Item("employeename")),
                                                    dr.Item("role"), New norrarix(dr.Item("norrarixid")), New User(dr.Item("userid")))

                        teammembers.Add(p)
                    End While

                    dr.Close()

                    Return teammembers

                End With
            End If
        Catch ex As Exception
            ' The error is shown and the method falls through to Return Nothing.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select House")
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists the rows that selectEmployeenorrarix returns for user.userid. Each result has
    ''' TeamMemberid 0 and role Nothing, and carries the employee id, the norrarix and the user.
    ''' </summary>
    Public Function selectteammembernorrarixs() As ArrayList
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand

                    .Connection = _cn
                    .Parameters.AddWithValue("puserid", user.userid)
                    .CommandText = "selectEmployeenorrarix"
                    .CommandType = CommandType.StoredProcedure
                    Dim teammembers As New System.Collections.ArrayList
                    Dim dr As MySqlDataReader


                    dr = .ExecuteReader()
                    While dr.Read()
                        ' The client name travels inside the norrarix, so the list can show
                        ' which client each ocean house belongs to.
                        Dim p As New teammember(0, New employee(dr.Item("employeeid")), Nothing, New norrarix(dr.Item("norrarixid"), New client(0, dr.Item("clientname"))), New User(dr.Item("userid")))

                        teammembers.Add(p)
                    End While
                    dr.Close()

                    Return teammembers

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select Employee norrarixs")
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns a flat list with two entries per row, name then phone. With two shippers the list is
    ''' name1, phone1, name2, phone2, so item 2k is a name and item 2k+1 its phone.
    ''' </summary>
    Public Function selectteammembershippers(ByVal ohid As Integer) As System.Collections.ArrayList
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand

                    .Connection = _cn
                    ' The argument is sent under the pteamMemberId parameter name.
                    .Parameters.AddWithValue("pteamMemberId", ohid)
                    .CommandText = "selectteammembershippers"
                    .CommandType = CommandType.StoredProcedure
                    Dim teammembers As New System.Collections.ArrayList
                    Dim dr As MySqlDataReader


                    dr = .ExecuteReader()
                    While dr.Read()

                        teammembers.Add(dr.Item("vendorname"))
                        teammembers.Add(dr.Item("vendorphone"))
                    End While
                    dr.Close()

                    Return teammembers

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select House Shipper")
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends the same fields as addteammember plus TeamMemberid to editteammember. Unlike
    ''' addteammember, a failure shows no message and only returns False.
    ''' </summary>
    Public Function editteammember() As Boolean

        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editteammember"
                    .Parameters.AddWithValue("pemployeeid", employee.employeeid)
                    ' Reads the field rather than the role property; the getter just returns this
                    ' field, so the value is the same.
                    .Parameters.AddWithValue("proleID", _role.Roleid)
                    .Parameters.AddWithValue("pnorrarixid", norrarix.norrarixid)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pteammemberid", TeamMemberid)
                    .Parameters.AddWithValue("pshippingagentID", shippingagent.shippingagentid)
                    .Parameters.AddWithValue("pContactPerson", ContactPerson.ToUpper)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Looks members up by the norrarixBL text rather than an id, through
    ''' selectemployeebillnorrarixBL. It reads no instance state, and each row yields the same
    ''' id-only teammember shape as selectteammembers.
    ''' </summary>
    Public Function selectTeambynorrarixNo(ByVal norrarixBL As String) As ArrayList
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectemployeebillnorrarixBL"
                    .Parameters.AddWithValue("pnorrarixBL", norrarixBL)

                    Dim tms As New ArrayList
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader()
                    While dr.Read()

                        Dim tm As teammember = New teammember(dr.Item("teammemberid"), New employee(dr.Item("employeeid"), dr.Item("employeename")),
                                           dr.Item("role"), New norrarix(dr.Item("norrarixid")),
                                           New User(dr.Item("userid")))
                        tms.Add(tm)
                    End While


                    dr.Close()
                    Return tms
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Takes the norrarix id as an argument, so it needs no norrarix set on this instance, and
    ''' loads fuller rows than the other selects.
    ''' </summary>
    Public Function selectTeamBynorrarixid(ByVal norrarixid As Integer) As ArrayList
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectTeambynorrarixid"
                    .Parameters.AddWithValue("pnorrarixid", norrarixid)

                    Dim tms As New ArrayList
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader()
                    While dr.Read

                        ' The arguments are positional, so their order must match the
                        ' constructors. Here the employee gets title, last and middle names, role
                        ' becomes a Roles built from roleid and rolename, stamp gets Nothing (the
                        ' DateTime default), and the Internal column becomes company.
                        Dim tm As teammember = New teammember(dr.Item("teammemberid"),
                                                              New employee(dr.Item("employeeid"), dr.Item("employeename"), "", "", "", "", dr.Item("employeetitle"), Nothing, Nothing, "", dr.Item("employeeLastname"), dr.Item("employeeMiddleName")),
                                       New Roles(dr.Item("roleid"), dr.Item("rolename")), New norrarix(dr.Item("norrarixid")),
                                       New User(dr.Item("userid")), Nothing, Nothing, "", dr.Item("Internal"))
                        tms.Add(tm)
                    End While


                    dr.Close()
                    Return tms
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads the vendors linked to house hsid through houseshippers and returns them as vendor
    ''' objects; it uses no instance state.
    ''' </summary>
    Public Function selecthouseshipper(ByVal hsid As Integer) As ArrayList
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' hsid is an Integer, so only its digits are appended to the query text.
                    .CommandText = "select vendorid,vendorname,vendoraddress,vendorcity,vendorcountry,vendorphone from vendors sa,houseshippers hs where hs.agentid = sa.vendorid and houseid = " & hsid
                    Dim sas As New ArrayList
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader()
                    While dr.Read
                        ' Positional vendor arguments: the "" slots fill fields this query does
                        ' not select.
                        Dim sa As vendor = New vendor(dr.Item("vendorid"),
                                                      dr.Item("vendorname"), dr.Item("vendoraddress"), dr.Item("vendorcity"), "",
                                                      dr.Item("vendorphone"), "", "", dr.Item("vendorcountry"))
                        sas.Add(sa)

                    End While
                    dr.Close()
                    Return sas
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns 1 when deleteteammember ran without an exception, whatever number of rows it
    ''' removed, so a TeamMemberid of 0 can still give 1. A failure gives 0.
    ''' </summary>
    Public Function deleteteammember() As Integer
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteteammember"
                    .Parameters.AddWithValue("pteamMemberId", TeamMemberid)

                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Deletes every houseshippers row for the house, so all agents linked to it through
    ''' addteammembershipper are removed together. It follows the same 1 or 0 result convention as
    ''' deleteteammember.
    ''' </summary>
    Public Function deleteteammembershipper(ByVal hseid As Integer) As Integer
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "delete from houseshippers where houseid = " & hseid
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        Return 0
    End Function


End Class
