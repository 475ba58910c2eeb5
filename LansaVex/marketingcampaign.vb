' Holds one marketing campaign (status, contact mode and details, contact and follow-up dates, job
' type) together with the client, the user with their employee, and the client contact person it
' concerns, and moves such records to and from a MySQL database. Each read method runs a SQL query
' or stored procedure filtered by this instance's CampaignID, its user.userid or the method's
' arguments. For every row it builds a fresh marketingcampaign with nested client, User, employee,
' dept and clientcontactperson objects, and returns them in an ArrayList. The add, edit and delete
' methods send this instance's own property values to stored procedures. Each method proceeds only
' when connect() returns True, uses _cn as the command connection and closes it in Finally, and
' reports failure as Nothing, False or 0 instead of throwing.
Imports MySql.Data.MySqlClient

''' <summary>
''' Serializable lets an instance be written out by the runtime's serializers. Doing so also walks
''' the client, User and clientcontactperson objects held in its fields, so those types must be
''' serializable too.
''' </summary>
<Serializable()> Public Class marketingcampaign
    ''' <summary>
    ''' Stays 0 unless the constructor or the property sets it. The parameterless
    ''' selectmarketingcampaign, SelectMarketingCampaignHistory, editmarketingcampaign and delete
    ''' all use it as their key, so it must be set before calling them.
    ''' </summary>
    Private _CampaignID As Integer
    Private _ContactMode As String
    Private _CampaignStatus As String
    ''' <summary>
    ''' Backing field for CampaignStatusDetails, which maps to the CampaignStatusDetails column. The
    ''' constructor stores it as given, but the property getter uppercases it on every read.
    ''' </summary>
    Private _ProgressStatus As String
    Private _client As client
    ''' <summary>
    ''' Date fields are value types. When a Date parameter is omitted, the constructor receives
    ''' Nothing, which VB turns into Date.MinValue (1/1/0001 00:00), not a null.
    ''' </summary>
    Private _ContactDate As Date
    ''' <summary>
    ''' The stored-procedure reads pass this object's userid to scope their results, so it must be
    ''' set before calling them. If it is Nothing, the resulting NullReferenceException is caught
    ''' and the read returns Nothing.
    ''' </summary>
    Private _user As User
    Private _LastFollowUpDate As Date
    ''' <summary>
    ''' Backing field for ContactMethodDetails. It is filled from the ContactModeDetails column and
    ''' sent as the pContactModeDetails parameter, so the property name and the column name differ.
    ''' </summary>
    Private _ContactMethod As String
    Private _TypeOfJob As String
    Private _NextContactDate As Date
    ''' <summary>
    ''' Only the name, position and number of the contact person are filled when a row is read. add
    ''' and edit, however, send ContactPerson.contactpersonid, so the object must carry that id
    ''' before a write.
    ''' </summary>
    Private _ContactPerson As clientcontactperson

    Public Property CampaignID As Integer
        Get
            Return _CampaignID
        End Get
        Set(ByVal value As Integer)
            _CampaignID = value
        End Set
    End Property

    Public Property CampaignStatus As String
        Get
            Return _CampaignStatus
        End Get
        Set(ByVal value As String)
            _CampaignStatus = value
        End Set
    End Property

    Public Property ContactMode As String
        Get
            Return _ContactMode
        End Get
        Set(ByVal value As String)
            _ContactMode = value
        End Set
    End Property

    ''' <summary>
    ''' Uppercases on both set and get. For example, setting "follow up later" stores "FOLLOW UP
    ''' LATER", and a value placed directly in the field as "pending" is still read back as
    ''' "PENDING". Setting Nothing, or reading while the field is Nothing, throws
    ''' NullReferenceException because ToUpper is called on it.
    ''' </summary>
    Public Property CampaignStatusDetails As String
        Get
            Return _ProgressStatus.ToUpper
        End Get
        Set(ByVal value As String)
            _ProgressStatus = value.ToUpper
        End Set
    End Property

    Public Property client As client
        Get
            Return _client
        End Get
        Set(ByVal value As client)
            _client = value
        End Set
    End Property

    Public Property ContactDate As Date
        Get
            Return _ContactDate
        End Get
        Set(ByVal value As Date)
            _ContactDate = value
        End Set
    End Property


    Public Property user As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property

    Public Property LastFollowUpDate As Date
        Get
            Return _LastFollowUpDate
        End Get
        Set(ByVal value As Date)
            _LastFollowUpDate = value
        End Set
    End Property

    ''' <summary>
    ''' Same uppercasing rule as CampaignStatusDetails. The value is normalised on the way in and
    ''' again on the way out, so callers always see upper case and the database always receives
    ''' upper case.
    ''' </summary>
    Public Property ContactMethodDetails As String
        Get
            Return _ContactMethod.ToUpper
        End Get
        Set(ByVal value As String)
            _ContactMethod = value.ToUpper
        End Set
    End Property

    Public Property TypeOfJob As String
        Get
            Return _TypeOfJob
        End Get
        Set(ByVal value As String)
            _TypeOfJob = value
        End Set
    End Property

    Public Property NextContactDate As Date
        Get
            Return _NextContactDate
        End Get
        Set(ByVal value As Date)
            _NextContactDate = value
        End Set
    End Property

    Public Property ContactPerson As clientcontactperson
        Get
            Return _ContactPerson
        End Get
        Set(ByVal value As clientcontactperson)
            _ContactPerson = value
        End Set
    End Property


    ''' <summary>
    ''' Every parameter is optional, so New marketingcampaign() gives an empty object: ID 0, empty
    ''' strings, Date.MinValue dates and Nothing for client, user and contact person. The read
    ''' methods build one of these first just to hold a value before the loop. The argument order
    ''' here is what every row-mapping call below depends on.
    ''' </summary>
    Sub New(Optional ByVal pCampaignID As Integer = 0, Optional ByVal pContactMode As String = "", Optional ByVal pCampaignStatus As String = "", Optional ByVal pProgressStatus As String = "",
            Optional pclient As client = Nothing, Optional ByVal pContactDate As Date = Nothing, Optional ByVal puser As User = Nothing, Optional ByVal pLastFollowUpDate As Date = Nothing, Optional ByVal pContactModeDetails As String = "", Optional ByVal pTypeOfJob As String = "",
            Optional ByVal pNextContactDate As Date = Nothing, Optional ByVal pContactPerson As clientcontactperson = Nothing)
        _CampaignID = pCampaignID
        ' Setting ContactMode through the property and then the field leaves the same value either
        ' way, because the property does nothing but store it.
        ContactMode = pContactMode
        _CampaignStatus = pCampaignStatus
        _ContactMode = pContactMode
        ' Assigned straight to the field, so it is not uppercased here. The CampaignStatusDetails
        ' getter still returns it in upper case.
        _ProgressStatus = pProgressStatus
        _LastFollowUpDate = pLastFollowUpDate
        _client = pclient
        _ContactDate = pContactDate
        _user = puser
        ' Goes through the property setter, so the value is uppercased on entry. Passing Nothing
        ' explicitly for pContactModeDetails would throw at this line, while the "" default is
        ' safe.
        ContactMethodDetails = pContactModeDetails
        _TypeOfJob = pTypeOfJob
        ' NextContactDate and ContactPerson use their plain property setters, which have the same
        ' effect as writing the fields directly.
        NextContactDate = pNextContactDate
        ContactPerson = pContactPerson
    End Sub


    ''' <summary>
    ''' Returns the campaign whose CampaignID matches this instance's CampaignID, read directly from
    ''' the marketingcampaigns table. Each row must supply every column named in the mapping below,
    ''' including client, user, employee, dept and contact columns. A missing column, or a NULL in a
    ''' column converted to String or Date, raises an exception that the Catch turns into Nothing.
    ''' </summary>
    Function selectmarketingcampaign() As ArrayList
        Dim acc As New MySqlCommand
        Try
            ' If connect() returns False, no command runs and the caller gets Nothing.
            ' acc.Connection then stays Nothing, so Finally closes nothing.
            If connect() Then

                With acc
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' The ID is bound as a parameter rather than concatenated into the SQL text.
                    .CommandText = "select * from marketingcampaigns where CampaignID = @CampaignID"
                    .Parameters.AddWithValue("@CampaignID", CampaignID)
                End With

                ' The reader holds the connection busy until it is closed, which is why it is
                ' closed before returning.
                Dim dtr As MySqlDataReader = acc.ExecuteReader
                Dim _ml1 As New ArrayList
                Dim _e As New marketingcampaign
                While dtr.Read

                    ' Builds one object graph per row. The client takes its columns, with "" in
                    ' its fifth argument. The User takes userid and UserName, with "" for the
                    ' other strings. Its employee gets EmployeeID, Employeename, last and middle
                    ' names and a dept holding only DeptID. The contact person's first constructor
                    ' argument is left at its default. A new object each time keeps the list
                    ' entries distinct.
                    _e = New marketingcampaign(dtr("CampaignID"), _
                                    dtr("ContactMode"), _
                                    dtr("CampaignStatus"), _
                                    dtr("CampaignStatusDetails"), _
                                    New client(dtr("clientid"), _
                                               dtr("ClientName"), _
                                               dtr("Clientaddress"), _
                                               dtr("ClientCity"), _
                                               "", _
                                                dtr("Clientemail"), _
                                               dtr("Clientphone"), _
                                               dtr("Clientcountry")), _
                                    dtr("ContactDate"), _
                                    New  _
                                        User(dtr("userid"), _
                                           "", _
                                           dtr("UserName"), _
                                           "", _
                                           "", _
                                                New employee(dtr("EmployeeID"), _
                                                             dtr("Employeename"), _
                                                             "", _
                                                             "", _
                                                             "", _
                                                             "", _
                                                             "", _
                                                             New _
                                                            dept(dtr("DeptID"), _
                                                            ""), _
                                                             Nothing, _
                                                             "", _
                                                             dtr("EmployeeLastname"), _
                                                             dtr("EmployeeMiddlename"))), _
                                    dtr("LastFollowUpDate"),
                                    dtr("ContactModeDetails"),
                                    dtr("TypeOfJob"),
                                    dtr("NextContactDate"),
                                         New clientcontactperson(,
                                                                dtr.Item("contactname"),
                                                                dtr.Item("Contactposition"),
                                                                dtr.Item("Contactnumber")))
                    ' ArrayList stores the entries as Object, so callers must cast each item back
                    ' to marketingcampaign.
                    _ml1.Add(_e)
                End While
                ' The reader is closed here on success. On an exception it is skipped, and only
                ' the connection close in Finally runs.
                dtr.Close()
                ' No matching row yields an empty list, while any failure yields Nothing, so
                ' callers must check for Nothing before using Count.
                Return _ml1
            Else
                Return Nothing
            End If
        Catch ex As Exception
            ' The exception is discarded with no message, unlike addmarketingcampaign and delete,
            ' which show one.
            Return Nothing
        Finally
            ' Runs after every Return in the Try, so the connection is closed on success, on
            ' failure and on the not-connected path alike.
            If acc.Connection IsNot Nothing Then acc.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Overload that lists all campaigns for one client. It takes its rows from vwmarketingcampaign
    ''' filtered on clientid, and ignores this instance's CampaignID and user. The row mapping and
    ''' the error handling match the parameterless version.
    ''' </summary>
    Function selectmarketingcampaign(ByVal pclientid As Integer) As ArrayList
        Dim acc As New MySqlCommand
        Try
            If connect() Then

                With acc
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' The view must expose the same column names the mapping reads, such as
                    ' ClientName, UserName, EmployeeID, DeptID and contactname.
                    .CommandText = "select * from vwmarketingcampaign where clientid = @clientid"
                    .Parameters.AddWithValue("@clientid", pclientid)
                End With


                Dim dtr As MySqlDataReader = acc.ExecuteReader
                ' An empty list means the client has no campaigns in the view. Nothing means the
                ' connection or the read failed.
                Dim _ml1 As New ArrayList
                Dim _e As New marketingcampaign
                While dtr.Read
                    _e = New marketingcampaign(dtr("CampaignID"), _
                                    dtr("ContactMode"), _
                                    dtr("CampaignStatus"), _
                                    dtr("CampaignStatusDetails"), _
                                    New client(dtr("clientid"), _
                                               dtr("ClientName"), _
                                               dtr("Clientaddress"), _
                                               dtr("ClientCity"), _
                                               "", _
                                                dtr("Clientemail"), _
                                               dtr("Clientphone"), _
                                               dtr("Clientcountry")), _
                                    dtr("ContactDate"), _
                                    New  _
                                        User(dtr("userid"), _
                                           "", _
                                           dtr("UserName"), _
                                           "", _
                                           "", _
                                                New employee(dtr("EmployeeID"), _
                                                             dtr("Employeename"), _
                                                             "", _
                                                             "", _
                                                             "", _
                                                             "", _
                                                             "", _
                                                             New _
                                                            dept(dtr("DeptID"), _
                                                            ""), _
                                                             Nothing, _
                                                             "", _
                                                             dtr("EmployeeLastname"), _
                                                             dtr("EmployeeMiddlename"))), _
                                    dtr("LastFollowUpDate"),
                                    dtr("ContactModeDetails"),
                                    dtr("TypeOfJob"),
                                    dtr("NextContactDate"),
                                         New clientcontactperson(,
                                                                dtr.Item("contactname"),
                                                                dtr.Item("Contactposition"),
                                                                dtr.Item("Contactnumber")))
                    _ml1.Add(_e)
                End While
                dtr.Close()
                Return _ml1
            Else
                Return Nothing
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If acc.Connection IsNot Nothing Then acc.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Lists campaigns between two dates for this instance's user through the
    ''' SelectMarketingCampaignsByDate procedure. How the range bounds are compared, inclusive or
    ''' otherwise, is decided inside the procedure. For example, datfrom 1/1 and datTo 1/31 of one
    ''' year are passed unchanged as pDateFrom and pDateTo.
    ''' </summary>
    Function selectmarketingcampaignByDate(ByVal datfrom As Date, ByVal datTo As Date) As ArrayList
        Dim acc As New MySqlCommand
        Try
            If connect() Then

                With acc
                    .Connection = _cn
                    ' With CommandType.StoredProcedure, CommandText is the procedure name, and the
                    ' parameter names added below must match the procedure's declared parameters.
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectMarketingCampaignsByDate"
                    .Parameters.AddWithValue("pDateFrom", datfrom)
                    .Parameters.AddWithValue("pDateTo", datTo)
                    ' Reads user.userid, so user must be set on this instance before the call;
                    ' otherwise the catch returns Nothing.
                    .Parameters.AddWithValue("pUserID", user.userid)
                End With

                ' The procedure's result set must carry the same columns as the direct query,
                ' because the mapping below is identical.
                Dim dtr As MySqlDataReader = acc.ExecuteReader
                Dim _ml1 As New ArrayList
                Dim _e As New marketingcampaign
                While dtr.Read

                    _e = New marketingcampaign(dtr("CampaignID"), _
                                    dtr("ContactMode"), _
                                    dtr("CampaignStatus"), _
                                     dtr("CampaignStatusDetails"), _
                                    New client(dtr("clientid"), _
                                               dtr("ClientName"), _
                                               dtr("Clientaddress"), _
                                               dtr("ClientCity"), _
                                               "", _
                                                dtr("Clientemail"), _
                                               dtr("Clientphone"), _
                                               dtr("Clientcountry")), _
                                    dtr("ContactDate"), _
                                    New  _
                                        User(dtr("userid"), _
                                           "", _
                                           dtr("UserName"), _
                                           "", _
                                           "", _
                                                New employee(dtr("EmployeeID"), _
                                                             dtr("Employeename"), _
                                                             "", _
                                                             "", _
                                                             "", _
                                                             "", _
                                                             "", _
                                                             New _
                                                            dept(dtr("DeptID"), _
                                                            ""), _
                                                             Nothing, _
                                                             "", _
                                                             dtr("EmployeeLastname"), _
                                                             dtr("EmployeeMiddlename"))), _
                                    dtr("LastFollowUpDate"),
                                    dtr("ContactModeDetails"),
                                    dtr("TypeOfJob"),
                                    dtr("NextContactDate"),
                                         New clientcontactperson(,
                                                                dtr.Item("contactname"),
                                                                dtr.Item("Contactposition"),
                                                                dtr.Item("Contactnumber")))
                    _ml1.Add(_e)
                End While
                dtr.Close()
                ' Returns an empty list when the user has no campaigns in the range.
                Return _ml1
            Else
                Return Nothing
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If acc.Connection IsNot Nothing Then acc.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Lists the current user's pipeline campaigns. Which campaigns count as pipeline is decided by
    ''' the SelectMarketingPipelineCampaigns procedure, and the only input sent is user.userid.
    ''' </summary>
    Function SelectMarketingPipelineCampaigns() As ArrayList
        Dim acc As New MySqlCommand
        Try
            If connect() Then

                With acc
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectMarketingPipelineCampaigns"
                    ' user must be non-Nothing here, or the resulting exception makes the method
                    ' return Nothing.
                    .Parameters.AddWithValue("pUserID", user.userid)
                End With

                ' Rows are mapped exactly as in the other list readers, so the procedure must
                ' return the full set of columns read below.
                Dim dtr As MySqlDataReader = acc.ExecuteReader
                Dim _ml1 As New ArrayList
                Dim _e As New marketingcampaign
                While dtr.Read

                    _e = New marketingcampaign(dtr("CampaignID"), _
                                    dtr("ContactMode"), _
                                    dtr("CampaignStatus"), _
                                     dtr("CampaignStatusDetails"), _
                                    New client(dtr("clientid"), _
                                               dtr("ClientName"), _
                                               dtr("Clientaddress"), _
                                               dtr("ClientCity"), _
                                               "", _
                                                dtr("Clientemail"), _
                                               dtr("Clientphone"), _
                                               dtr("Clientcountry")), _
                                    dtr("ContactDate"), _
                                    New  _
                                        User(dtr("userid"), _
                                           "", _
                                           dtr("UserName"), _
                                           "", _
                                           "", _
                                                New employee(dtr("EmployeeID"), _
                                                             dtr("Employeename"), _
                                                             "", _
                                                             "", _
                                                             "", _
                                                             "", _
                                                             "", _
                                                             New _
                                                            dept(dtr("DeptID"), _
                                                            ""), _
                                                             Nothing, _
                                                             "", _
                                                             dtr("EmployeeLastname"), _
                                                             dtr("EmployeeMiddlename"))), _
                                    dtr("LastFollowUpDate"),
                                    dtr("ContactModeDetails"),
                                    dtr("TypeOfJob"),
                                    dtr("NextContactDate"),
                                         New clientcontactperson(,
                                                                dtr.Item("contactname"),
                                                                dtr.Item("Contactposition"),
                                                                dtr.Item("Contactnumber")))
                    _ml1.Add(_e)
                End While
                dtr.Close()
                Return _ml1
            Else
                Return Nothing
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If acc.Connection IsNot Nothing Then acc.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Returns the rows the SelectMarketingCampaignHistory procedure yields for this instance's
    ''' CampaignID. Each row becomes its own marketingcampaign, so a history of three entries gives
    ''' a list of three objects.
    ''' </summary>
    Function SelectMarketingCampaignHistory() As ArrayList
        Dim acc As New MySqlCommand
        Try
            If connect() Then

                With acc
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectMarketingCampaignHistory"
                    .Parameters.AddWithValue("pCampaignID", CampaignID)
                End With

                Dim dtr As MySqlDataReader = acc.ExecuteReader
                Dim _ml1 As New ArrayList
                Dim _e As New marketingcampaign
                While dtr.Read

                    ' Unlike the other readers, this mapping passes Nothing instead of a dept, so
                    ' DeptID is not read. The procedure's result set therefore does not need that
                    ' column, and each employee here has no dept object.
                    _e = New marketingcampaign(dtr("CampaignID"), _
                                    dtr("ContactMode"), _
                                    dtr("CampaignStatus"), _
                                     dtr("CampaignStatusDetails"), _
                                    New client(dtr("clientid"), _
                                               dtr("ClientName"), _
                                               dtr("Clientaddress"), _
                                               dtr("ClientCity"), _
                                               "", _
                                                dtr("Clientemail"), _
                                               dtr("Clientphone"), _
                                               dtr("Clientcountry")), _
                                    dtr("ContactDate"), _
                                    New  _
                                        User(dtr("userid"), _
                                           "", _
                                           dtr("UserName"), _
                                           "", _
                                           "", _
                                                New employee(dtr("EmployeeID"), _
                                                             dtr("Employeename"), _
                                                             "", _
                                                             "", _
                                                             "", _
                                                             "", _
                                                             "", _
                                                             Nothing, _
                                                             Nothing, _
                                                             "", _
                                                              dtr("EmployeeLastname"), _
                                                             dtr("EmployeeMiddlename"))), _
                                    dtr("LastFollowUpDate"), _
                                    dtr("ContactModeDetails"),
                                    dtr("TypeOfJob"),
                                    dtr("NextContactDate"),
                                         New clientcontactperson(,
                                                                dtr.Item("contactname"),
                                                                dtr.Item("Contactposition"),
                                                                dtr.Item("Contactnumber")))
                    _ml1.Add(_e)
                End While
                dtr.Close()
                ' The list keeps the order in which the procedure returns the rows.
                Return _ml1
            Else
                Return Nothing
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If acc.Connection IsNot Nothing Then acc.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Lists the current user's campaigns with a given status through
    ''' SelectMarketingCampaignsByStatus. vStatus is passed as given, with no uppercasing, so any
    ''' case rule for matching is up to the procedure and the stored data.
    ''' </summary>
    Function selectmarketingcampaignByStatus(ByVal vStatus As String) As ArrayList
        Dim acc As New MySqlCommand
        Try
            If connect() Then

                With acc
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectMarketingCampaignsByStatus"
                    .Parameters.AddWithValue("pUserID", user.userid)
                    ' pUserID is added before pStatus. Both names must match the procedure's
                    ' parameters.
                    .Parameters.AddWithValue("pStatus", vStatus)
                End With

                Dim dtr As MySqlDataReader = acc.ExecuteReader
                Dim _ml1 As New ArrayList
                Dim _e As New marketingcampaign
                While dtr.Read

                    _e = New marketingcampaign(dtr("CampaignID"), _
                                    dtr("ContactMode"), _
                                    dtr("CampaignStatus"), _
                                     dtr("CampaignStatusDetails"), _
                                    New client(dtr("clientid"), _
                                               dtr("ClientName"), _
                                               dtr("Clientaddress"), _
                                               dtr("ClientCity"), _
                                               "", _
                                                dtr("Clientemail"), _
                                               dtr("Clientphone"), _
                                               dtr("Clientcountry")), _
                                    dtr("ContactDate"), _
                                    New  _
                                        User(dtr("userid"), _
                                           "", _
                                           dtr("UserName"), _
                                           "", _
                                           "", _
                                                New employee(dtr("EmployeeID"), _
                                                             dtr("Employeename"), _
                                                             "", _
                                                             "", _
                                                             "", _
                                                             "", _
                                                             "", _
                                                             New _
                                                            dept(dtr("DeptID"), _
                                                            ""), _
                                                             Nothing, _
                                                             "", _
                                                             dtr("EmployeeLastname"), _
                                                             dtr("EmployeeMiddlename"))), _
                                    dtr("LastFollowUpDate"),
                                    dtr("ContactModeDetails"),
                                    dtr("TypeOfJob"),
                                    dtr("NextContactDate"),
                                         New clientcontactperson(,
                                                                dtr.Item("contactname"),
                                                                dtr.Item("Contactposition"),
                                                                dtr.Item("Contactnumber")))
                    _ml1.Add(_e)
                End While
                dtr.Close()
                Return _ml1
            Else
                Return Nothing
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If acc.Connection IsNot Nothing Then acc.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Combines the status filter with a date range. It sends user.userid, vStatus, vfrom and vto
    ''' as pUserID, pStatus, pdatefrom and pdateto.
    ''' </summary>
    Function selectmarketingcampaignByStatusPeriod(ByVal vStatus As String, ByVal vfrom As Date, ByVal vto As Date) As ArrayList
        Dim acc As New MySqlCommand
        Try
            If connect() Then

                With acc
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectMarketingCampaignsByStatusPeriod"
                    .Parameters.AddWithValue("pUserID", user.userid)
                    .Parameters.AddWithValue("pStatus", vStatus)
                    .Parameters.AddWithValue("pdatefrom", vfrom)
                    ' The lower-case parameter names here differ from pDateFrom and pDateTo in the
                    ' by-date reader. Each must match its own procedure's declaration.
                    .Parameters.AddWithValue("pdateto", vto)

                End With

                Dim dtr As MySqlDataReader = acc.ExecuteReader
                Dim _ml1 As New ArrayList
                Dim _e As New marketingcampaign
                While dtr.Read

                    _e = New marketingcampaign(dtr("CampaignID"), _
                                    dtr("ContactMode"), _
                                    dtr("CampaignStatus"), _
                                     dtr("CampaignStatusDetails"), _
                                    New client(dtr("clientid"), _
                                               dtr("ClientName"), _
                                               dtr("Clientaddress"), _
                                               dtr("ClientCity"), _
                                               "", _
                                                dtr("Clientemail"), _
                                               dtr("Clientphone"), _
                                               dtr("Clientcountry")), _
                                    dtr("ContactDate"), _
                                    New  _
                                        User(dtr("userid"), _
                                           "", _
                                           dtr("UserName"), _
                                           "", _
                                           "", _
                                                New employee(dtr("EmployeeID"), _
                                                             dtr("Employeename"), _
                                                             "", _
                                                             "", _
                                                             "", _
                                                             "", _
                                                             "", _
                                                             New _
                                                            dept(dtr("DeptID"), _
                                                            ""), _
                                                             Nothing, _
                                                             "", _
                                                             dtr("EmployeeLastname"), _
                                                             dtr("EmployeeMiddlename"))), _
                                    dtr("LastFollowUpDate"),
                                    dtr("ContactModeDetails"),
                                    dtr("TypeOfJob"),
                                    dtr("NextContactDate"),
                                         New clientcontactperson(,
                                                                dtr.Item("contactname"),
                                                                dtr.Item("Contactposition"),
                                                                dtr.Item("Contactnumber")))
                    _ml1.Add(_e)
                End While
                dtr.Close()
                ' An empty list means no campaign of that status fell in the period for this user.
                Return _ml1
            Else
                Return Nothing
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If acc.Connection IsNot Nothing Then acc.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Inserts a campaign built from this instance's properties through the addmarketingcampaign
    ''' procedure. client, user and ContactPerson must all be non-Nothing, because their ids are
    ''' read while the parameters are built. Returns True once the procedure runs without error.
    ''' Returns False if connect() fails or any exception occurs.
    ''' </summary>
    Function addmarketingcampaign() As Boolean
        Dim acc As New MySqlCommand
        Try
            If (connect()) Then

                With acc
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addmarketingcampaign"
                    .Parameters.AddWithValue("pCampaignStatus", CampaignStatus)
                    ' CampaignStatusDetails and ContactMethodDetails pass through their getters,
                    ' so the stored text is always upper case.
                    .Parameters.AddWithValue("pCampaignStatusDetails", CampaignStatusDetails)
                    .Parameters.AddWithValue("pclientid", client.clientid)
                    .Parameters.AddWithValue("pContactDate", ContactDate)
                    .Parameters.AddWithValue("pContactMode", ContactMode)
                    .Parameters.AddWithValue("pContactModeDetails", ContactMethodDetails)
                    .Parameters.AddWithValue("pNextContactDate", NextContactDate)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pLastFollowupDate", LastFollowUpDate)
                    ' The contact person is stored by id only, so ContactPerson.contactpersonid
                    ' must already hold a valid id.
                    .Parameters.AddWithValue("pContactPersonID", ContactPerson.contactpersonid)

                    .ExecuteNonQuery()
                    ' Returning inside With and Try still runs Finally, so the connection is
                    ' closed and the command disposed before the caller sees True.
                    Return True
                End With
            Else
                Return False
            End If
        Catch ex As Exception
            ' Shows the error text in a message box before returning False, which blocks until the
            ' user dismisses it.
            MsgBox(ex.Message)
            Return False
        Finally
            If acc.Connection IsNot Nothing Then acc.Connection.Close()
            ' The command is disposed here, whereas the read methods only close the connection.
            acc.Dispose()
        End Try
    End Function


    ''' <summary>
    ''' Updates the row identified by CampaignID with every field sent by addmarketingcampaign, plus
    ''' pCampaignID. As in the insert, client, user and ContactPerson must be non-Nothing. The same
    ''' uppercasing applies to the two detail properties.
    ''' </summary>
    Function editmarketingcampaign() As Boolean
        Dim acc As New MySqlCommand
        Try
            If (connect()) Then

                With acc
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editmarketingcampaign"
                    .Parameters.AddWithValue("pCampaignID", CampaignID)
                    .Parameters.AddWithValue("pCampaignStatus", CampaignStatus)
                    .Parameters.AddWithValue("pContactMode", ContactMode)
                    .Parameters.AddWithValue("pCampaignStatusDetails", CampaignStatusDetails)
                    .Parameters.AddWithValue("pclientid", client.clientid)
                    .Parameters.AddWithValue("pContactDate", ContactDate)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pContactModeDetails", ContactMethodDetails)
                    .Parameters.AddWithValue("pLastFollowUpDate", LastFollowUpDate)
                    .Parameters.AddWithValue("pNextContactDate", NextContactDate)
                    .Parameters.AddWithValue("pContactPersonID", ContactPerson.contactpersonid)

                    ' True only means the procedure ran without an exception. The affected-row
                    ' count is not read, so a CampaignID that matches nothing still returns True.
                    .ExecuteNonQuery()
                    Return True
                End With
            Else
                Return False
            End If
        Catch ex As Exception
            ' Failures return False silently, without the message box that addmarketingcampaign
            ' shows.
            Return False
        Finally
            If acc.Connection IsNot Nothing Then acc.Connection.Close()
            acc.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Deletes the campaign with this instance's CampaignID through deletemarketingcampaign. It
    ''' returns an Integer flag rather than a Boolean: 1 when the procedure runs, 0 when connect()
    ''' fails or an exception occurs.
    ''' </summary>
    Function delete() As Integer
        Dim acc As New MySqlCommand
        Try
            If (connect()) Then

                With acc
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletemarketingcampaign"
                    .Parameters.AddWithValue("pCampaignID", CampaignID)

                    .ExecuteNonQuery()
                    ' ExecuteNonQuery's row count is not used, so 1 is returned even when no row
                    ' had that CampaignID.
                    Return 1

                End With
            Else
                Return 0
            End If
        Catch ex As Exception
            ' Shows the exception text in an exclamation-style message box with an empty title,
            ' then returns 0.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If acc.Connection IsNot Nothing Then acc.Connection.Close()
            ' Finally closes the connection and disposes the command on every path, including the
            ' early Return 1.
            acc.Dispose()

        End Try
    End Function

End Class
