' Opens MySQL connections for the application and records which server is in use in shared and
' module-level status fields. Most methods read host, port, database, user name and an encrypted
' password from datasource.mgf under AppDir\SFO. They decrypt the password through regAccess,
' build a connection string and open a new MySqlConnection into the instance field _cn. myconnect
' instead reads its values through regAccess.GetKeyValue and opens the Shared con. connect is the
' interactive entry point that retries and can end the process, connectold chooses between the
' local XMLconnect and the remote XMLRemoteconnect, and the Test methods connect with settings
' passed in by the caller.
Imports System
Imports System.Xml
Imports System.Xml.XPath
Imports MySql.Data.MySqlClient
Imports System.Text.RegularExpressions
Imports System.Threading

<Serializable()>
Public Class conn
    ''' <summary>
    ''' Names 9 to 15 give a Warehouse variant of each combination except All, but the numbers are
    ''' not a fixed offset: Basic 1 pairs with BasicWarehouse 9, while BasicPayrollContainer 5 pairs
    ''' with BasicPayrollContainerWarehouse 12.
    ''' </summary>
    Public Enum InstallType
        Basic = 1
        BasicPayroll = 2
        BasicDocManagement = 3
        All = 4
        BasicPayrollContainer = 5
        BasicContainer = 6
        BasicFreight = 7
        BasicPayrollFreight = 8

        BasicWarehouse = 9
        BasicPayrollWarehouse = 10
        BasicDocManagementWarehouse = 11
        BasicPayrollContainerWarehouse = 12
        BasicContainerWarehouse = 13
        BasicFreightWarehouse = 14
        BasicPayrollFreightWarehouse = 15

    End Enum

    Public Enum UseType
        Consolidation = 1
        Clearing = 2
    End Enum
    ''' <summary>
    ''' Holds the Database value from the Datasource entry; connect and XMLconnect write it together
    ''' with mydatabase.
    ''' </summary>
    Public Shared currentDB As String
    Public Shared changeDB As Boolean = False
    Public Shared dbconnection As Boolean = True
    ''' <summary>
    ''' Shared connection that only myconnect opens; every other method in this class uses the
    ''' instance field _cn.
    ''' </summary>
    Public Shared con As MySqlConnection
    ''' <summary>
    ''' Shared result of the last attempt, written by most connect methods; connect's retry loop
    ''' keeps running while it is False.
    ''' </summary>
    Public Shared CanConnect As Boolean = True
    ''' <summary>
    ''' Every connect method except myconnect assigns a new MySqlConnection here, so _cn always
    ''' refers to the connection made by the most recent call.
    ''' </summary>
    Public _cn As MySqlConnection
    Public Shared mydatabase As String = ""
    Public Shared assignedDB As String = ""
    Public Shared multicompany As String = ""

    ''' <summary>
    ''' Counts the days from startDate to endDate inclusive, then subtracts the Sunday and Saturday
    ''' week boundaries crossed after startDate. Example: Monday to the following Sunday gives 7
    ''' days, 1 Sunday and 1 Saturday, so 5. A weekend startDate is never subtracted: a
    ''' Saturday-to-Saturday range of one day returns 1.
    ''' </summary>
    Shared Function CalculateWorkingDaysBetween(startDate As Date, endDate As Date) As Integer

        Dim numberOfDays As Integer
        Dim numberOfWeekEndDays As Integer
        Dim numberOfSundayEndDays As Integer
        Dim numberOfWorkingDays As Integer


        Try

            'First get the total number of days between the days
            numberOfDays = DateDiff(DateInterval.Day, startDate, endDate) + 1

            'Second get the number of sunday working days between the days
            numberOfSundayEndDays = DateDiff(DateInterval.WeekOfYear, startDate, endDate, FirstDayOfWeek.Sunday)

            'get the number of saturday working days between the days
            numberOfWeekEndDays = DateDiff(DateInterval.WeekOfYear, startDate, endDate, FirstDayOfWeek.Saturday)

            'Total Days - Weekend Days = Working Days
            numberOfWorkingDays = (numberOfDays - numberOfSundayEndDays - numberOfWeekEndDays)

            ' If anything throws, control leaves the Catch without a Return, so the function gives
            ' the Integer default 0.
            Return numberOfWorkingDays
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Returns the ConnectionSource text of the node chosen from datasource.mgf, or Nothing when
    ''' the file, the node or the element cannot be read.
    ''' </summary>
    Function ConnSource() As String
        Try
            Dim myConnSource As String
            Dim myXPathDoc As New XPathDocument(AppDir & "\SFO\datasource.mgf")
            Dim myXPathNav As XPathNavigator = myXPathDoc.CreateNavigator()
            Dim myXPathIterator As XPathNodeIterator = myXPathNav.Select("Datasource")

            Dim xmldoc As New XmlDocument
            xmldoc.LoadXml(myXPathIterator.Current.OuterXml)
            Dim xmlnode As XmlNode
            xmlnode = xmldoc.FirstChild
            myConnSource = xmlnode("ConnectionSource").InnerText
            Return myConnSource
        Catch ex As Exception
            Return Nothing
        End Try

    End Function
    ''' <summary>
    ''' Reads the Datasource entry, opens _cn and classifies the host as Local or Remote. On an open
    ''' failure it retries every 5 seconds until the user accepts a restored connection or cancels.
    ''' If the settings themselves cannot be read, it asks whether to try again or exit the
    ''' application.
    ''' </summary>
    Function connect() As Boolean
        Dim expression As String

        Try
            Dim myXPathDoc As New XPathDocument(AppDir & "\SFO\datasource.mgf")
            Dim myXPathNav As XPathNavigator = myXPathDoc.CreateNavigator()
            Dim myXPathIterator As XPathNodeIterator = myXPathNav.Select("Datasource")

            ' The loop only moves the iterator through the matches; the node read below is
            ' whatever Current refers to afterwards.
            While myXPathIterator.MoveNext()
                expression = myXPathIterator.Current.Name & " : " & myXPathIterator.Current.Value
            End While

            Dim xmldoc As New XmlDocument
            xmldoc.LoadXml(myXPathIterator.Current.OuterXml)
            Dim xmlnode As XmlNode
            xmlnode = Nothing
            xmlnode = xmldoc.FirstChild

            Dim Database As String
            Dim Port As String
            Dim Host As String
            Dim Username As String
            Dim Password As String

            Database = xmlnode("Database").InnerText
            currentDB = Database
            Port = xmlnode("Port").InnerText
            Host = xmlnode("Host").InnerText
            Username = xmlnode("Username").InnerText
            ' The file stores the password encrypted, so it is decrypted here before it goes into
            ' the connection string; a Decrypt failure lands in the outer Catch.
            Password = regAccess.Decrypt(xmlnode("Password").InnerText)
            mydatabase = Database
            _cn = New MySqlConnection()
            With _cn
                ' Pooling is on and the connect timeout is 3600 seconds, so a single Open can wait
                ' a long time before the inner Catch runs.
                .ConnectionString = "Persist Security Info=False;Server=" & Host & ";Database=" & Database & ";User Id=" & Username & ";Password=" & Password & ";Port=" & Port & ";Connection Timeout=3600;Pooling=true;"
                Try
                    .Open()
                    ' Check if the host is a remote IP address: one outside the private and loopback ranges.
                    If Regex.IsMatch(Host, "^\d{1,3}(\.\d{1,3}){3}$") AndAlso Not IsPrivateAddress(Host) Then
                        DatabaseInUse = "Remote"
                        DatabaseConn = "Remote Connection"
                    Else
                        DatabaseInUse = "Local"
                        DatabaseConn = "Local Connection"
                    End If
                    ' Clears the module-level dbchanged flag once the configured database has
                    ' actually been opened.
                    dbchanged = False
                    CanConnect = True
                    Return True
                Catch ex As Exception
                    CanConnect = False
                    DatabaseConn = "No Connection"
                    Dim result As MsgBoxResult
                    MsgBox("Connection failed: " & ex.Message, MsgBoxStyle.Exclamation, "Connection Error")
                    ' Start a loop to try reconnecting every 5 seconds.
                    Do While CanConnect = False
                        ' Sleep blocks the calling thread during each wait. The loop ends only
                        ' through a Return, unless other code sets the Shared CanConnect to True.
                        Threading.Thread.Sleep(5000) ' Pause the thread for 5 seconds.
                        Try
                            ' Reopens the same _cn with the connection string already set, so the
                            ' file is not read again while retrying.
                            _cn.Open()
                            ' If the connection succeeds, update status and exit the loop.
                            If .State = ConnectionState.Open Then
                                CanConnect = True
                                ' This branch classifies the host by a different rule from the
                                ' first attempt: anything other than a private or loopback address
                                ' or localhost, including a host name, is reported as Remote here.
                                DatabaseConn = If(IsPrivateAddress(Host) OrElse Host = "localhost", "Local Connection", "Remote Connection")

                                result = MsgBox("Connection Available" & vbCrLf & "Do you want to connect to it?",
                                MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Database Reconnected")

                                If result = MsgBoxResult.Yes Then
                                    Return True
                                Else
                                    ' When the user declines the restored connection, it is closed
                                    ' so that a False result never leaves an open _cn behind.
                                    .Close()
                                    Return False
                                End If
                            End If
                        Catch reconnectEx As Exception
                            ' Retry, or stop when the user chooses Cancel.
                            If MsgBox("Connection failed: " & reconnectEx.Message & vbCrLf & "Click RETRY to try again or CANCEL to stop.", MsgBoxStyle.RetryCancel + MsgBoxStyle.Exclamation, "Connection Error") = MsgBoxResult.Cancel Then
                                Return False
                            End If
                        End Try
                    Loop
                    ' Reached only when CanConnect becomes True without either branch returning.
                    Return False
                End Try
            End With
        Catch ex As Exception
            ' Reached for failures outside the inner Try, such as a missing file, a missing
            ' element or a Decrypt error, so the status fields are reset before the user is asked.
            CanConnect = False
            DatabaseConn = "No Connection"
            DatabaseInUse = "No Connection"
            Dim result As MsgBoxResult
            result = MsgBox("Database Connection Not Available" & vbCrLf & "Connect to Database ? " & vbCrLf & "Click YES to Connect to Database or NO to Exit", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Connect to Database")
            If result = MsgBoxResult.Yes Then
                remoteDialog = False
                ' Each Yes answer calls connect again, so repeated failures to read the settings
                ' nest one call deeper per answer.
                If connect() Then
                    Return True
                End If
            Else
                Try
                    ' Environment.Exit ends the process with exit code 0; Application.Exit is the
                    ' fallback only when that call throws.
                    Environment.Exit(0)
                Catch exp As Exception
                    Application.Exit()
                End Try
            End If
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Chooses local or remote. In Local or None mode it tries XMLconnect first and switches to
    ''' Remote on failure; the first time in Remote mode it asks the user which server to try. Paths
    ''' that connect nothing fall off the end and return the Boolean default False.
    ''' </summary>
    Function connectold() As Boolean
        Dim constr As String = ConnSource()
        If DatabaseInUse = "Local" Or DatabaseInUse = "None" Then
            If Me.XMLconnect = True Then
                Return True
            Else
                ' A failed local attempt only changes the mode here; the remote attempt happens in
                ' the branch below.
                DatabaseInUse = "Remote"
            End If
        End If

        ' flagRemote is set once the user picks the remote server, so later calls skip this prompt
        ' and use the local-then-remote order in the Else branch.
        If DatabaseInUse = "Remote" And flagRemote = False Then
            Dim Result As MsgBoxResult
            Result = MsgBox("Local Connection Lost" & vbCrLf & "Click OK to connect to Remote Database or Cancel to Retry Local Database", MsgBoxStyle.Question + MsgBoxStyle.OkCancel, "Connection Lost")
            If Result = MsgBoxResult.Ok Then
                flagRemote = True
                If Me.XMLRemoteconnect() = True Then
                    Return True
                End If

            Else
                If Me.XMLconnect = True Then
                    Return True
                End If
            End If

        Else
            ' Tries the local server first and falls back to the remote one. When DatabaseInUse is
            ' Remote, XMLconnect prompts before switching back to local.
            If Me.XMLconnect = True Then
                Return True
            Else
                If Me.XMLRemoteconnect = True Then
                    Return True
                End If
            End If
        End If


    End Function
    ''' <summary>
    ''' Delegates to XMLTest_connect with the given settings; a failed attempt falls through and
    ''' returns False.
    ''' </summary>
    Function Test_connect(server As String, database As String, username As String, password As String, port As String) As Boolean
        Dim constr As String = ConnSource()

        If Me.XMLTest_connect(server, database, username, password, port) = True Then
            Return True
        End If


    End Function


    ''' <summary>
    ''' Opens _cn from the Datasource entry like connect, but without any retry loop. Whether the
    ''' result is True depends on the connection state and on the user's answer in Remote mode, and
    ''' it sets DatabaseInUse and DatabaseConn to match.
    ''' </summary>
    Function XMLconnect() As Boolean
        Try
            Dim expression As String

            Dim myXPathDoc As New XPathDocument(AppDir & "\SFO\datasource.mgf")
            Dim myXPathNav As XPathNavigator = myXPathDoc.CreateNavigator()
            Dim myXPathIterator As XPathNodeIterator = myXPathNav.Select("Datasource")

            While myXPathIterator.MoveNext()
                expression = myXPathIterator.Current.Name & " : " & myXPathIterator.Current.Value
            End While

            Dim xmldoc As New XmlDocument
            xmldoc.LoadXml(myXPathIterator.Current.OuterXml)
            Dim xmlnode As XmlNode
            xmlnode = Nothing
            xmlnode = xmldoc.FirstChild

            Dim Database As String
            Dim Port As String
            Dim Host As String
            Dim Username As String
            Dim Password As String

            Database = xmlnode("Database").InnerText
            currentDB = Database
            Port = xmlnode("Port").InnerText
            Host = xmlnode("Host").InnerText
            Username = xmlnode("Username").InnerText
            Password = regAccess.Decrypt(xmlnode("Password").InnerText)
            mydatabase = Database
            _cn = New MySqlConnection()
            With _cn
                ' Unlike connect, this string does not set Pooling and instead adds Allow User
                ' Variables and SslMode=Preferred, with a 7200-second connect timeout.
                .ConnectionString = "Persist Security Info=False;Server=" & Host & ";Database=" & Database & ";User Id=" & Username & ";Password=" & Password & ";Port=" & Port & ";Connection Timeout=7200;Allow User Variables=True;SslMode=Preferred"
                Try


                    .Open()
                Catch mysqlex As Exception
                    If DatabaseInUse = "Local" Then
                        MsgBox(mysqlex.Message)
                        End If

                End Try


                ' In Remote mode an open local connection leads to a prompt; in any other mode it
                ' is accepted at once and the status becomes Local.
                If .State = ConnectionState.Open Then
                    CanConnect = True
                    ' In Remote mode a working local server is offered to the user. If they
                    ' decline, the local connection is closed, the result is False and
                    ' DatabaseInUse stays Remote, so connectold goes on to XMLRemoteconnect,
                    ' which assigns a new _cn.
                    If DatabaseInUse = "Remote" Then
                        Dim Result As MsgBoxResult
                        Result = MsgBox("Local Connection Available" & vbCrLf & "Do you want to connect to it", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Local database")
                        If Result = MsgBoxResult.Yes Then
                            DatabaseInUse = "Local"
                            DatabaseConn = "Local Connection"
                            MainModule.flagRemote = False
                            Return True
                        Else
                            DatabaseInUse = "Remote"
                            DatabaseConn = "Remote Connection"
                            .Close()
                            Return False
                        End If
                    Else
                        DatabaseInUse = "Local"
                        DatabaseConn = "Local Connection"
                        Return True
                    End If
                Else
                    CanConnect = False
                    Return False
                End If
            End With
        Catch ex As Exception
            ' In Remote mode the failure is silent and DatabaseInUse stays Remote; otherwise the
            ' user sees the error.
            CanConnect = False
            If DatabaseInUse = "Remote" Then
                DatabaseInUse = "Remote"

            Else
                MsgBox("Cannot connect to Local server. " & ex.Message, MsgBoxStyle.Exclamation, "XML Connection Error")
            End If
            Return False
        End Try


    End Function
    ''' <summary>
    ''' Opens _cn from the RemoteDatasource entry and, on success, sets the status to Remote. Every
    ''' failure, including a failed Open, goes to the Catch, which shows the error and returns
    ''' False.
    ''' </summary>
    Function XMLRemoteconnect() As Boolean
        Dim expression As String
        Dim myXPathDoc As XPathDocument
        Dim myXPathNav As XPathNavigator
        Dim myXPathIterator As XPathNodeIterator
        Dim Database As String
        Dim Port As String
        Dim Host As String
        Dim Username As String
        Dim Password As String
        Try
            myXPathDoc = New XPathDocument(AppDir & "\SFO\datasource.mgf")
            myXPathNav = myXPathDoc.CreateNavigator()

            myXPathIterator = Nothing
            myXPathIterator = myXPathNav.Select("RemoteDatasource")

            While myXPathIterator.MoveNext()
                expression = myXPathIterator.Current.Name & " : " & myXPathIterator.Current.Value
            End While

            Dim xmldoc0 As New XmlDocument
            ' The inner XML of the chosen node is parsed as its own document. It must therefore
            ' have a single root in which a RemoteDatasource element holds Host, Database, Port,
            ' Username and Password. Only the first such element is read.
            xmldoc0.LoadXml(myXPathIterator.Current.InnerXml)
            Dim xmlnodelist As XmlNodeList
            xmlnodelist = xmldoc0.GetElementsByTagName("RemoteDatasource")

            Host = xmlnodelist.Item(0)("Host").InnerText
            Database = xmlnodelist.Item(0)("Database").InnerText
            Port = xmlnodelist.Item(0)("Port").InnerText
            Username = xmlnodelist.Item(0)("Username").InnerText
            Password = regAccess.Decrypt(xmlnodelist.Item(0)("Password").InnerText)

            _cn = New MySqlConnection()
            With _cn
                ' The remote string uses Uid and a 120-second Connect Timeout, so an unreachable
                ' remote server fails much sooner than the local settings allow.
                .ConnectionString = "Server=" & Host & ";Database=" & Database & ";Port=" & Port & ";Uid=" & Username & ";Password=" & Password & ";Connect Timeout=120"
                .Open()
                If .State = ConnectionState.Open Then
                    CanConnect = True
                    DatabaseInUse = "Remote"
                    DatabaseConn = "Remote Connection"
                    Return True
                Else
                    CanConnect = False
                    Return False
                End If
            End With
        Catch ex As Exception
            CanConnect = False
            MsgBox("Cannot connect to Remote server. " & ex.Message, MsgBoxStyle.Exclamation, "XML Connection Error")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Opens _cn with settings passed in by the caller and does not touch CanConnect or the status
    ''' fields, so it can check a configuration without changing the recorded mode.
    ''' </summary>
    Function XMLTest_connect(host As String, database As String, username As String, password As String, port As String) As Boolean

        Try
            _cn = New MySqlConnection()
            With _cn
                .ConnectionString = "Persist Security Info=False;Server=" & host & ";Database=" & database & ";User Id=" & username & ";Password=" & password & ";port=" & port & ";Connection Timeout=7200;"
                Try
                    .Open()
                Catch msg As MySqlException
                    MsgBox(msg.Message)
                End Try

                If .State = ConnectionState.Open Then

                    Return True
                Else
                    Return False
                End If
            End With
        Catch ex As Exception
            MsgBox("Cannot connect to server. " & ex.Message, MsgBoxStyle.Exclamation, "XML Connection Error")
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Opens _cn with caller-supplied remote settings, leaving the status fields unchanged. Errors
    ''' from Open are swallowed by the inner Catch, so a failed Open returns False without any
    ''' message.
    ''' </summary>
    Function Test_connect_Remote(server As String, database As String, username As String, password As String, port As String) As Boolean

        Try
            _cn = New MySqlConnection()
            With _cn

                .ConnectionString = If("Server=" & server & ";Database=" & database & ";Port=" & port & ";Uid=" & username & ";Password=" & password, "")
                Try
                    .Open()
                Catch

                End Try
                If .State = ConnectionState.Open Then

                    Return True
                Else
                    Return False
                End If
            End With
        Catch ex As MySqlException
            ' ex.Number carries the MySQL error code; 1045 is the server's access-denied code,
            ' which is why it produces the username and password message.
            Select Case ex.Number
                Case 0
                    MsgBox("Cannot connect to server. Contact administrator", MsgBoxStyle.Exclamation, "Connection Error")
                    Return False
                Case 1045
                    MsgBox("Invalid username/password, please try again", MsgBoxStyle.Information, "Connection Error")
                    Return False
                Case Else
                    MsgBox(ex.Message, MsgBoxStyle.Information, "Connection Error")
                    Return False
            End Select
        End Try

    End Function
    ''' <summary>
    ''' Uses the host, port and credentials from the Datasource entry but always connects to the
    ''' fixed database freight-app with a 30-second timeout. It updates only CanConnect, not
    ''' currentDB, mydatabase or the Local/Remote status.
    ''' </summary>
    Function XMLAppConnect() As Boolean

        Try
            Dim expression As String

            Dim myXPathDoc As New XPathDocument(AppDir & "\SFO\datasource.mgf")
            Dim myXPathNav As XPathNavigator = myXPathDoc.CreateNavigator()
            Dim myXPathIterator As XPathNodeIterator = myXPathNav.Select("Datasource")

            While myXPathIterator.MoveNext()
                expression = myXPathIterator.Current.Name & " : " & myXPathIterator.Current.Value

            End While

            Dim xmldoc As New XmlDocument
            xmldoc.LoadXml(myXPathIterator.Current.OuterXml)
            Dim xmlnode As XmlNode
            xmlnode = Nothing
            xmlnode = xmldoc.FirstChild

            Dim Database As String
            Dim Port As String
            Dim Host As String
            Dim Username As String
            Dim Password As String

            Database = "freight-app"
            Port = xmlnode("Port").InnerText
            Host = xmlnode("Host").InnerText
            Username = xmlnode("Username").InnerText
            Password = regAccess.Decrypt(xmlnode("Password").InnerText)


            _cn = New MySqlConnection()
            With _cn
                .ConnectionString = "Server=" & Host & ";Database=" & Database & ";User Id=" & Username & ";Password=" & Password & ";port=" & Port & ";Connection Timeout=30;"
                .Open()
                If .State = ConnectionState.Open Then
                    CanConnect = True
                    Return True
                Else
                    CanConnect = False
                    Return False
                End If
            End With
        Catch ex As Exception
            CanConnect = False
            MsgBox("Cannot connect to server. " & ex.Message, MsgBoxStyle.Exclamation, "XML Connection Error")
            Return False
        End Try


    End Function
    ''' <summary>
    ''' Connects to a fixed local server on port 3307 and database freight. There is no Try, so any
    ''' Open failure reaches the caller as an exception instead of as False.
    ''' </summary>
    Function connect1() As Boolean
        _cn = New MySqlConnection()
        With _cn
            .ConnectionString = "Server=localhost;port=3307;Database=freight;Uid=root;Pwd=YOUR_PASSWORD;"
            .Open()
            If .State = ConnectionState.Open Then
                Return True
            Else
                Return False
            End If
        End With
    End Function

    ''' <summary>
    ''' Opens the Shared con with values read through regAccess.GetKeyValue under Datasource, each
    ''' decrypted, and always uses database freight. Only MySqlException is handled; any other
    ''' exception reaches the caller.
    ''' </summary>
    Shared Function myconnect() As Boolean
        Dim svr, uid, pwd, port As String
        Try
            svr = regAccess.Decrypt(regAccess.GetKeyValue("Datasource", "svr"))
            uid = regAccess.Decrypt(regAccess.GetKeyValue("Datasource", "uid"))
            pwd = regAccess.Decrypt(regAccess.GetKeyValue("Datasource", "pwd"))
            port = regAccess.Decrypt(regAccess.GetKeyValue("Datasource", "port"))

            con = New MySqlConnection()
            With con
                ' Sets a 3600-second default command timeout for commands run on con; the connect
                ' timeout keeps the driver's default.
                .ConnectionString = "Server=" & svr & ";Database=freight;Uid=" & uid & ";Password=" & pwd & ";port=" & port & ";default command timeout=3600;"
                .Open()
                If .State = ConnectionState.Open Then
                    Return True
                Else
                    Return False
                End If
            End With
        Catch ex As MySqlException
            Select Case ex.Number
                Case 0
                    MsgBox("Cannot connect to server. Contact administrator", MsgBoxStyle.Exclamation, "Connection Error")
                    Return False
                Case 1045
                    MsgBox("Invalid username/password, please try again", MsgBoxStyle.Information, "Connection Error")
                    Return False
                Case Else
                    ' The message is compared as an exact string. Only that text clears the Shared
                    ' dbconnection flag, and no other path in this class sets that flag back to
                    ' True.
                    If ex.Message = "Unable to connect to any of the specified MySQL hosts." Then
                        dbconnection = False
                    End If
                    Return False
            End Select
        End Try

    End Function


End Class
