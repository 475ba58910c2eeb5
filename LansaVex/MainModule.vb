' Holds the application's MySQL connection state and the routines that open it from the settings
' file SFO\datasource.mgf under the all-users application data folder. That file's Datasource
' element supplies Host, Database, Port, Username, ConnectionSource and a Password that regAccess
' decrypts. Most connect routines build a connection string from those values and put a new
' MySqlConnection in the shared field _cn, so later code works with whichever routine ran last.
' Several of them also set the DatabaseInUse and DatabaseConn labels and conn.CanConnect.
' connectAsync chooses between the local settings (XMLconnectAsync) and the remote settings
' (XMLRemoteconnect), using DatabaseInUse, flagRemote and remoteDialog to remember earlier choices
' and prompts. Email settings are stored as rows of the email_settings table through a separate
' connection string built once at module load, and SendEmail reads the newest row to send
' plain-text mail with MailKit.
Imports System.IO
Imports System.Data
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Threading
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
Imports System.Xml
Imports System.Diagnostics
Imports System.Text
Imports System.Reflection
Imports System.Management
Imports System.Text.RegularExpressions
Imports MySql.Data
Imports System.Threading.Tasks
Imports System.Runtime.InteropServices

Imports System.Data.OleDb
Imports System.Web.Mail
Imports System.Web
Imports MailKit.Net.Imap
Imports MimeKit
Imports System.Net.Mail


''' <summary>
''' Every member is shared across the application, so the fields below act as global state that the
''' connect routines read and overwrite.
''' </summary>
Public Module MainModule

    ''' <summary>
    ''' The $ suffix makes this a String. connect and XMLconnectAsync set it to the Database element
    ''' of the settings file.
    ''' </summary>
    Public currentDB$
    ''' <summary>
    ''' The shared connection. Most routines below assign a fresh MySqlConnection here, so any code
    ''' holding the earlier reference is no longer looking at the current one.
    ''' </summary>
    Public _cn As MySqlConnection
    Public Const dbname = "freightOffice"

    ''' <summary>
    ''' Set True once the remote database is in use: by connectAsync after XMLRemoteconnect
    ''' succeeds, and by XMLconnectAsync when the user declines a switch to local. Set False when
    ''' XMLconnectAsync switches to local. When it is True, connectAsync tries local and then remote
    ''' without prompting.
    ''' </summary>
    Public flagRemote As Boolean = False
    ''' <summary>
    ''' Takes the values "None", "Local", "Remote" and "No Connection" in this module. connectAsync,
    ''' XMLAppConnect and XMLconnectAsync branch on it, so a new value must be handled in those
    ''' checks.
    ''' </summary>
    Public DatabaseInUse As String = "None"
    ''' <summary>
    ''' Display text kept next to DatabaseInUse: "Local Connection", "Remote Connection" or "No
    ''' Connection". The retry loops can set it on their own, without touching DatabaseInUse.
    ''' </summary>
    Public DatabaseConn As String = ""
    Public changeDB As Boolean = False
    ''' <summary>
    ''' connect resets this to False after each successful open.
    ''' </summary>
    Public dbchanged As Boolean = False
    Public dbconnection1 As Boolean = True

    Public AppDir1 As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
    ''' <summary>
    ''' All settings-file paths in this module are built from this all-users folder, not from the
    ''' per-user AppDir1 above.
    ''' </summary>
    Public AppDir As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
    ''' <summary>
    ''' The connect routines write conn.CanConnect, not this field, so this value does not follow
    ''' their results.
    ''' </summary>
    Public CanConnect As Boolean = True

    Public NoServerConnection As String = ""
    ''' <summary>
    ''' Guard for the prompt sequence in connectAsync. It is True only while those prompts are
    ''' pending, so a second call made meanwhile returns False at once. The Retry and Yes answers,
    ''' and connect's reconnect path, reset it to False.
    ''' </summary>
    Public remoteDialog As Boolean = False

    Public mycompanyname As String = ""

    ''' <summary>
    ''' Module fields are initialised in declaration order when the module is first used, so
    ''' AppDir must stay above this line. If GetConnectionString throws here, connectionString
    ''' is left empty and the module still loads. It also sets
    ''' DatabaseInUse and DatabaseConn as a side effect.
    ''' </summary>
    Private connectionString As String = LoadConnectionString()
    ''' <summary>
    ''' Turns any exception from GetConnectionString into an empty string, so a missing or
    ''' unreadable settings file does not stop the module from loading.
    ''' </summary>
    Public Function LoadConnectionString() As String
        Try
            Return GetConnectionString()
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function
    ''' <summary>
    ''' True for a loopback or private-network address (127.x, 10.x, 172.16-31.x, 192.168.x), which
    ''' the connect functions count as a Local database.
    ''' </summary>
    Friend Function IsPrivateAddress(ByVal host As String) As Boolean
        ' Only the start of the host is checked, with no check of the remaining parts. For
        ' example, 172.20.x.x matches through 2\d, 172.32.x.x matches none of the branches, and a
        ' host name beginning "10." matches too. "localhost" does not match.
        Return System.Text.RegularExpressions.Regex.IsMatch(host, "^(10\.|127\.|192\.168\.|172\.(1[6-9]|2\d|3[01])\.)")
    End Function
    ''' <summary>
    ''' Returns the text of the ConnectionSource element. SaveUserXmlconn writes "XMLFile" there,
    ''' and Test_connect acts only on "Registry". Any failure, such as a missing file or element,
    ''' returns Nothing.
    ''' </summary>
    Public Function ConnSource() As String
        Try
            Dim conString As String
            Dim xmlLocNod As XPath.XPathNodeIterator
            Dim myXPathDoc As New XPath.XPathDocument(AppDir & "\SFO\datasource.mgf")
            Dim myXPathNav As XPath.XPathNavigator = myXPathDoc.CreateNavigator()
            xmlLocNod = myXPathNav.Select("Datasource")
            Dim xmlLocDoc As New XmlDocument
            xmlLocDoc.LoadXml(xmlLocNod.Current.OuterXml)
            Dim docNode As XmlNode = xmlLocDoc.FirstChild
            'Return whether the source of the connection is XML or Registry
            conString = docNode("ConnectionSource").InnerText
            Return conString
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' When ConnSource returns "Registry", reads the five connection values from the Datasource
    ''' registry key, decrypting each through regAccess, and replaces _cn. For any other source,
    ''' including Nothing, no branch runs and the function returns False, the Boolean default. Only
    ''' MySqlException is caught; other exceptions reach the caller.
    ''' </summary>
    Public Function Test_connect() As Boolean
        Dim cnSource As String = ConnSource()
        If cnSource = "Registry" Then
            Dim server1 As String
            Dim database1 As String
            Dim username1 As String
            Dim password1 As String
            Dim port1 As String

            Try
                server1 = regAccess.Decrypt(regAccess.GetKeyValue("Datasource", "svr"))
                username1 = regAccess.Decrypt(regAccess.GetKeyValue("Datasource", "uid"))
                password1 = regAccess.Decrypt(regAccess.GetKeyValue("Datasource", "pwd"))
                port1 = regAccess.Decrypt(regAccess.GetKeyValue("Datasource", "port"))
                database1 = regAccess.Decrypt(regAccess.GetKeyValue("Datasource", "db"))

                ' Closes the previous shared connection before it is replaced.
                If _cn IsNot Nothing Then _cn.Close()
                _cn = New MySqlConnection
                With _cn
                    ' The default command timeout of 3600 sets how many seconds each command on
                    ' this connection may run.
                    .ConnectionString = "Server=" & server1 & ";Database=" & database1 &
                    ";Uid=" & username1 & ";Pwd=" & password1 & ";port=" & port1 & ";default command timeout=3600;"
                    .Open()
                    If .State = ConnectionState.Open Then
                        Return True
                    Else
                        Return False
                    End If
                End With
            Catch er As MySqlException
                ' 1045 is the server's access-denied error and gets the username/password message.
                ' Number 0 and every other number get the generic or raw messages.
                Select Case er.Number
                    Case 0
                        MsgBox("Cannot connect to server. Contact administrator", MsgBoxStyle.Exclamation, "Connection Error")
                        Return False
                    Case 1045
                        MsgBox("Invalid username/password, please try again", MsgBoxStyle.Information, "Connection Error")
                        Return False
                    Case Else
                        MsgBox(er.Message, MsgBoxStyle.Information, "Connection Error")
                        Return False
                End Select
            End Try
        End If
    End Function

    ''' <summary>
    ''' Opens _cn with the values passed in rather than the values from the settings file, using the
    ''' driver's default timeouts. A failed Open is caught by the inner Try without a message, so
    ''' the caller gets False from the State check. The outer handler applies only to
    ''' MySqlExceptions raised by Close or by setting ConnectionString.
    ''' </summary>
    Public Function Test_connect(ByVal server As String, ByVal database As String, ByVal username As String, ByVal password As String, ByVal port As String) As Boolean

        Try
            If _cn IsNot Nothing Then _cn.Close()
            _cn = New MySqlConnection
            Dim _con As String
            With _cn
                _con = "Server=" & server & ";Database=" & database & ";Port=" & port & ";Uid=" & username & ";Password=" & password & ""
                .ConnectionString = _con
                Try
                    .Open()
                Catch ex As Exception
                End Try

                If .State = ConnectionState.Open Then
                    Return True
                Else
                    Return False
                End If
            End With
        Catch er As MySqlException
            Select Case er.Number
                Case 0
                    MsgBox("Cannot connect to server. Contact administrator", MsgBoxStyle.Exclamation, "Connection Error")
                    Return False
                Case 1045
                    MsgBox("Invalid username/password, please try again", MsgBoxStyle.Information, "Connection Error")
                    Return False
                Case Else
                    MsgBox(er.Message, MsgBoxStyle.Information, "Connection Error")
                    Return False
            End Select
        End Try
    End Function

    ''' <summary>
    ''' Returns True when connect succeeds. Otherwise it reaches the end and returns False, the
    ''' Boolean default. connect may itself prompt the user, retry in a loop or end the process
    ''' before returning.
    ''' </summary>
    Public Function Connect12() As Boolean

        If connect() Then
            Return True
        Else

        End If
    End Function

    ''' <summary>
    ''' Builds the same connection string and follows the same steps as the five-argument
    ''' Test_connect, including the silent catch around Open.
    ''' </summary>
    Public Function Test_connect_Remote(ByVal server As String, ByVal database As String, ByVal username As String, ByVal password As String, ByVal port As String) As Boolean

        Try
            If _cn IsNot Nothing Then _cn.Close()
            _cn = New MySqlConnection
            Dim _con As String
            With _cn
                _con = "Server=" & server & ";Database=" & database & ";Port=" & port & ";Uid=" & username & ";Password=" & password & ""
                .ConnectionString = _con
                Try
                    .Open()
                Catch ex As Exception
                End Try

                If .State = ConnectionState.Open Then
                    Return True
                Else
                    Return False
                End If
            End With
        Catch er As MySqlException
            Select Case er.Number
                Case 0
                    MsgBox("Cannot connect to server. Contact administrator", MsgBoxStyle.Exclamation, "Connection Error")
                    Return False
                Case 1045
                    MsgBox("Invalid username/password, please try again", MsgBoxStyle.Information, "Connection Error")
                    Return False
                Case Else
                    MsgBox(er.Message, MsgBoxStyle.Information, "Connection Error")
                    Return False
            End Select
        End Try
    End Function

    ''' <summary>
    ''' Builds the connection string used by the email routines at module load, and sets
    ''' DatabaseInUse and DatabaseConn as a side effect. A missing element gives Nothing through ?.,
    ''' which the interpolated string writes as empty text. A missing Host, however, reaches
    ''' Regex.IsMatch as Nothing, which throws, and the exception comes out wrapped below.
    ''' </summary>
    Public Function GetConnectionString() As String
        Dim connectionString As String = String.Empty

        Try
            ' Path to the XML file
            Dim configFile As String = System.IO.Path.Combine(AppDir, "SFO\datasource.mgf")

            ' Load XML file
            Dim xmlDoc As New XmlDocument()
            xmlDoc.Load(configFile)

            ' Access the connection settings
            Dim node As XmlNode = xmlDoc.SelectSingleNode("Datasource")

            ' Extract connection parameters
            Dim Database As String = node("Database")?.InnerText
            ' Port and the other values are inserted into the string as they are, with no check of
            ' their contents.
            Dim Port As String = node("Port")?.InnerText
            Dim Host As String = node("Host")?.InnerText
            Dim Username As String = node("Username")?.InnerText
            Dim Password As String = regAccess.Decrypt(node("Password")?.InnerText)

            ' Build connection string
            If System.Text.RegularExpressions.Regex.IsMatch(Host, "^\d{1,3}(\.\d{1,3}){3}$") AndAlso Not IsPrivateAddress(Host) Then

                DatabaseInUse = "Remote"
                DatabaseConn = "Remote Connection"

            Else
                DatabaseInUse = "Local"
                DatabaseConn = "Local Connection"
            End If
            ' Connection Timeout=3600 lets Open wait up to 3600 seconds, and Pooling=true lets
            ' connections with this same string be reused from the driver's pool.
            connectionString = $"Persist Security Info=False;Server={Host};Database={Database};User Id={Username};Password={Password};Port={Port};Connection Timeout=3600;Pooling=true;"


        Catch ex As Exception
            ' Any failure, including XML parse errors and a missing Datasource node, is rethrown
            ' with the original as the inner exception. LoadConnectionString turns it into an
            ' empty string.
            Throw New Exception("Failed to load connection settings.", ex)
        End Try

        Return connectionString
    End Function

    ''' <summary>
    ''' Main blocking connect. It reads the Datasource settings, records the database name in
    ''' currentDB and conn.mydatabase, opens a new _cn and labels it Local or Remote. A failed Open
    ''' leads to the retry loop below. A failure before the open, such as a missing file or element,
    ''' leads to the outer handler, which asks whether to try again or end the process.
    ''' </summary>
    Public Function connect() As Boolean
        Try
            Dim loc, connSource, lp, serverloc, portloc, uidloc, dbloc, passloc As String
            Dim xmlLocNod As XPath.XPathNodeIterator
            Dim myXPathDoc As New XPath.XPathDocument(AppDir & "\SFO\datasource.mgf")
            Dim myXPathNav As XPath.XPathNavigator = myXPathDoc.CreateNavigator()
            xmlLocNod = myXPathNav.Select("Datasource")
            ' Advances the iterator through the selected Datasource nodes before Current is read
            ' below.
            While xmlLocNod.MoveNext()
                loc = xmlLocNod.Current.Name & " : " & xmlLocNod.Current.Value
            End While

            Dim xmlLocDoc As New XmlDocument
            xmlLocDoc.LoadXml(xmlLocNod.Current.OuterXml)
            ' FirstChild of the reloaded fragment is the Datasource element, whose child elements
            ' are then read by name. A missing child makes the indexer return Nothing, and the
            ' following InnerText throws into the outer handler.
            Dim docNode As XmlNode = xmlLocDoc.FirstChild

            'Try to find the last database in use
            lp = docNode("Database").InnerText
            currentDB = lp
            portloc = docNode("Port").InnerText
            serverloc = docNode("Host").InnerText
            uidloc = docNode("Username").InnerText
            passloc = regAccess.Decrypt(docNode("Password").InnerText)

            ' Published to conn before the open is tried, so conn.mydatabase names the configured
            ' database even when the connection fails.
            conn.mydatabase = lp

            ' create connection object
            Dim con As New MySqlConnection
            con.ConnectionString = "Persist Security Info=False;Server=" & serverloc &
            ";Database=" & lp & ";User Id=" & uidloc & ";Password=" & passloc &
            ";Port=" & portloc & ";Connection Timeout=3600;Pooling=true;"
            _cn = con

            ' Test if the connection succeeded
            Try
                _cn.Open()

                ' Check if the IP is remote by trying to match it to a private network
                If System.Text.RegularExpressions.Regex.IsMatch(serverloc, "^\d{1,3}(\.\d{1,3}){3}$") AndAlso Not IsPrivateAddress(serverloc) Then

                    ' Same rule as in GetConnectionString: a dotted four-number host outside
                    ' the private and loopback ranges is Remote, and everything else is Local.
                    DatabaseInUse = "Remote"
                    DatabaseConn = "Remote Connection"

                Else

                    DatabaseInUse = "Local"
                    DatabaseConn = "Local Connection"

                End If
                ' A successful open clears the dbchanged flag.
                dbchanged = False

                conn.CanConnect = True

                Return True

            Catch ex As Exception
                conn.CanConnect = False
                DatabaseConn = "No Connection"
                MsgBox("Connection failed: " & ex.Message, MsgBoxStyle.Exclamation, "Connection Error")

                ' This loop runs on the calling thread and blocks it, retrying every 5 seconds
                ' (5000 ms). It ends once Open succeeds or the user chooses Cancel after a
                ' failed attempt.
                While conn.CanConnect = False

                    System.Threading.Thread.Sleep(5000)
                    Try
                        _cn.Open()
                        ' If Open returns without an exception but the state is not Open, the loop
                        ' sleeps and tries again without showing a prompt.
                        If _cn.State = ConnectionState.Open Then
                            conn.CanConnect = True
                            ' After a retry the label follows a different rule. Only a private
                            ' or loopback address prefix or exactly "localhost" is Local, so any
                            ' other host name is labelled Remote.
                            DatabaseConn = If(IsPrivateAddress(serverloc) OrElse serverloc = "localhost", "Local Connection", "Remote Connection")
                            ' When the user answers No, the connection is closed and _cn keeps
                            ' that closed connection.
                            If MsgBox("Connection Available" & vbCrLf & "Do you want to connect to it?", vbQuestion + vbYesNo, "Database Reconnected") = MsgBoxResult.Yes Then

                                Return True
                            Else
                                _cn.Close()
                                Return False
                            End If
                        End If
                    Catch exp As Exception
                        If MsgBox("Connection failed: " & exp.Message & vbCrLf & "Click RETRY to try again or CANCEL to stop.", MsgBoxStyle.RetryCancel + MsgBoxStyle.Exclamation, "Connection Error") = MsgBoxResult.Cancel Then
                            Return False
                        End If
                    End Try

                End While
                Return False
            End Try

        Catch ex As Exception
            conn.CanConnect = False
            DatabaseConn = "No Connection"
            DatabaseInUse = "No Connection"
            ' A Yes answer calls connect again from the start. Each further failure and Yes adds
            ' another nested call, until a connection opens or the user answers No.
            If MsgBox("Database Connection Not Available" & vbCrLf & "Connect to Database ? " & vbCrLf & "Click YES to Connect to Database or NO to Exit", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Connect to Database") = MsgBoxResult.Yes Then
                remoteDialog = False
                If connect() Then
                    Return True
                End If

            Else
                Try
                    ' Environment.Exit ends the process at once. Application.Exit runs only if
                    ' Exit throws, for example a SecurityException.
                    Environment.Exit(0) 'kill the app
                Catch excp As Exception
                    Application.Exit() 'close
                End Try
            End If
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Opens _cn to the first DocumentDatasource found under /Datasource/RemoteDatasource, with a
    ''' 30-second timeout. It does not touch the labels or conn.CanConnect. When no such node
    ''' exists, the values stay Nothing and are concatenated as empty text, so the open fails.
    ''' </summary>
    Public Function DocConnect() As Boolean
        Dim Database As String
        Dim Port As String
        Dim Host As String
        Dim Username As String
        Dim Password As String
        Dim loc As String

        Try
            'Try if there is an XML config file for the remote database
            Dim doc As New XmlDocument
            doc.Load(AppDir + "\SFO\datasource.mgf")
            Dim nodes As XmlNodeList = doc.SelectNodes("/Datasource/RemoteDatasource/DocumentDatasource")
            If nodes.Count > 0 Then
                Database = nodes.Item(0).SelectSingleNode("Database").InnerText
                Port = nodes.Item(0).SelectSingleNode("Port").InnerText
                Host = nodes.Item(0).SelectSingleNode("Host").InnerText
                Username = nodes.Item(0).SelectSingleNode("Username").InnerText
                Password = regAccess.Decrypt(nodes.Item(0).SelectSingleNode("Password").InnerText)
            Else
            End If

            ' Test if the connection succeeded
            _cn = New MySqlConnection
            With _cn
                .ConnectionString = "Persist Security Info=False;Server=" & Host &
                ";Database=" & Database & ";User Id=" & Username & ";Password=" & Password &
                ";port=" & Port & ";Connection Timeout=30;"
                ' A failed Open shows only the raw message. Execution then leaves the With block
                ' and reaches the end of the function, which returns False, the Boolean default.
                Try
                    .Open()
                    Return True
                Catch e As Exception
                    MsgBox(e.Message)
                End Try
            End With

        Catch ex As Exception
            MsgBox("Cannot connect to the Document Database. " & ex.Message, MsgBoxStyle.Exclamation, "XML Connection Error")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Opens _cn from the remote section of the settings file with a 120-second connect timeout. It
    ''' reads Host, Database, Port, Username and the encrypted Password from the first
    ''' RemoteDatasource element in the loaded content, then labels the connection. On failure it
    ''' either returns False at once or starts the blocking retry loop.
    ''' </summary>
    Public Function XMLRemoteconnect() As Boolean
        Dim Database As String
        Dim Port As String
        Dim Host As String
        Dim Username As String
        Dim Password As String
        Dim loc As String
        Dim xmlLocNod As XPath.XPathNodeIterator = Nothing
        Dim myXPathDoc As XPath.XPathDocument = Nothing
        Dim myXPathNav As XPath.XPathNavigator = Nothing
        ' Separates failures that happen before _cn is replaced (file or parse errors, which
        ' return False at once) from failures of Open, which lead to the retry loop.
        Dim cnCreated As Boolean = False

        Try
            myXPathDoc = New XPath.XPathDocument(AppDir & "\SFO\datasource.mgf")
            myXPathNav = myXPathDoc.CreateNavigator()
            xmlLocNod = Nothing
            xmlLocNod = myXPathNav.Select("RemoteDatasource")

            While xmlLocNod.MoveNext()
                loc = xmlLocNod.Current.Name & " : " & xmlLocNod.Current.Value
            End While
            Dim xmlLocDoc As New XmlDocument
            xmlLocDoc.LoadXml(xmlLocNod.Current.InnerXml)
            Dim nodes As XmlNodeList = xmlLocDoc.GetElementsByTagName("RemoteDatasource")
            Host = nodes(0)("Host").InnerText
            Database = nodes(0)("Database").InnerText
            Port = nodes(0)("Port").InnerText
            Username = nodes(0)("Username").InnerText
            Password = regAccess.Decrypt(nodes(0)("Password").InnerText)

            _cn = New MySqlConnection
            cnCreated = True
            With _cn
                .ConnectionString = "Server=" & Host & ";Database=" & Database & ";Port=" & Port & ";Uid=" & Username & ";Password=" & Password & ";Connect Timeout=120"
                .Open()
                If .State = ConnectionState.Open Then
                    conn.CanConnect = True
                    ' The rule here differs from connect and GetConnectionString. Any dotted
                    ' four-number host, private ranges included, is labelled Remote, and only host
                    ' names are Local. For example, a 192.168.x.x host is Remote here but Local
                    ' there.
                    If System.Text.RegularExpressions.Regex.IsMatch(Host, "^\d{1,3}(\.\d{1,3}){3}$") Then
                        DatabaseInUse = "Remote"
                        DatabaseConn = "Remote Connection"

                    Else

                        DatabaseInUse = "Local"
                        DatabaseConn = "Local Connection"
                    End If
                    Return True
                Else
                    ' Reached when Open returns without an exception but the state is not Open. In
                    ' that case no message is shown.
                    conn.CanConnect = False
                    Return False

                End If
            End With
        Catch e As Exception
            conn.CanConnect = False
            DatabaseConn = "No Connection"
            MsgBox("Connection failed: " & e.Message, MsgBoxStyle.Exclamation, "Connection Error")
            If Not cnCreated Then
                Return False
            End If

            ' Retries the same _cn every 5 seconds on the calling thread and ends once it
            ' opens or the user chooses Cancel after a failed attempt.
            While conn.CanConnect = False

                System.Threading.Thread.Sleep(5000)
                Try
                    _cn.Open()
                    If _cn.State = ConnectionState.Open Then
                        conn.CanConnect = True
                        ' Same rule as in connect: only a private or loopback address prefix or
                        ' "localhost" is labelled Local. DatabaseInUse is not updated here.
                        DatabaseConn = If(IsPrivateAddress(Host) OrElse Host = "localhost", "Local Connection", "Remote Connection")
                        If MsgBox("Connection Available" & vbCrLf & "Do you want to connect to it?", vbQuestion + vbYesNo, "Database Reconnected") = MsgBoxResult.Yes Then

                            Return True
                        Else
                            _cn.Close()
                            Return False
                        End If
                    End If
                Catch exp As Exception
                    If MsgBox("Connection failed: " & exp.Message & vbCrLf & "Click RETRY to try again or CANCEL to stop.", MsgBoxStyle.RetryCancel + MsgBoxStyle.Exclamation, "Connection Error") = MsgBoxResult.Cancel Then
                        Return False
                    End If
                End Try

            End While
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Rewrites the settings file so that it names the given database. Host, Port, Username and
    ''' Password are first read from the current file, with the password decrypted and then
    ''' encrypted again through regAccess. ConnectionSource is set to "XMLFile", the value
    ''' ConnSource reports afterward.
    ''' </summary>
    Private Function SaveUserXmlconn(ByVal Database As String) As Boolean

        Dim loc As Object = ""
        Dim serverloc As String = ""
        Dim portloc As String = ""
        Dim uidloc As String = ""
        Dim passloc As String = ""
        Dim conn As New conn()

        Try
            Dim xmlLocNod As XPath.XPathNodeIterator
            Dim myXPathDoc As New XPath.XPathDocument(AppDir & "\SFO\datasource.mgf")
            Dim myXPathNav As XPath.XPathNavigator = myXPathDoc.CreateNavigator()
            xmlLocNod = myXPathNav.Select("Datasource")
            While xmlLocNod.MoveNext()
                loc = xmlLocNod.Current.Name & " : " & xmlLocNod.Current.Value
            End While

            Dim xmlLocDoc As New XmlDocument
            xmlLocDoc.LoadXml(xmlLocNod.Current.OuterXml)
            Dim docNode As XmlNode = xmlLocDoc.FirstChild

            portloc = docNode("Port").InnerText
            serverloc = docNode("Host").InnerText
            uidloc = docNode("Username").InnerText
            passloc = regAccess.Decrypt(docNode("Password").InnerText)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Saving XML Settings")
            Return False
        End Try

        ' The file is recreated from scratch with only the six elements written below, so
        ' anything else in it, such as a RemoteDatasource section, is not carried over. If the
        ' read above failed, nothing is written and False is returned.
        Try
            Dim settings As New XmlWriterSettings
            Dim Unicode As New UnicodeEncoding
            settings.Indent = True
            settings.NewLineOnAttributes = True
            ' XmlWriter.Create replaces the existing file as soon as it opens it, so a failure
            ' during the writes below can leave the file incomplete.
            Dim writer As XmlWriter = XmlWriter.Create(AppDir & "\SFO\datasource.mgf", settings)
            writer.WriteStartDocument()

            writer.WriteStartElement("Datasource")

            ' Write connetion elements.
            writer.WriteStartElement("Host", "")
            writer.WriteString(serverloc)
            writer.WriteEndElement()

            writer.WriteStartElement("Database", "")
            writer.WriteString(Database)
            writer.WriteEndElement()

            writer.WriteStartElement("Port", "")
            writer.WriteString(portloc)
            writer.WriteEndElement()

            writer.WriteStartElement("Username", "")
            writer.WriteString(uidloc)
            writer.WriteEndElement()

            writer.WriteStartElement("Password", "")
            writer.WriteString(regAccess.Encrypt(passloc))
            writer.WriteEndElement()

            writer.WriteStartElement("ConnectionSource", "")
            writer.WriteString("XMLFile")
            writer.WriteEndElement()

            writer.WriteEndElement() 'close datasource

            writer.WriteEndDocument()
            writer.Close()

            Return True

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Saving XML Settings")
            Return False
        End Try

    End Function


    ''' <summary>
    ''' Copies the Database element of the settings file into conn.mydatabase without opening a
    ''' connection. Unlike connect, it does not set currentDB. On any exception, Exit Try leaves the
    ''' block and the function returns False, the Boolean default.
    ''' </summary>
    Public Function checkDBInUse() As Boolean
        Try
            Dim loc, lp As String
            Dim xmlLocNod As XPath.XPathNodeIterator
            Dim myXPathDoc As New XPath.XPathDocument(AppDir & "\SFO\datasource.mgf")
            Dim myXPathNav As XPath.XPathNavigator = myXPathDoc.CreateNavigator()
            xmlLocNod = myXPathNav.Select("Datasource")
            While xmlLocNod.MoveNext()
                loc = xmlLocNod.Current.Name & " : " & xmlLocNod.Current.Value
            End While

            Dim xmlLocDoc As New XmlDocument
            xmlLocDoc.LoadXml(xmlLocNod.Current.OuterXml)
            Dim docNode As XmlNode = xmlLocDoc.FirstChild

            'Try to find the last database in use
            lp = docNode("Database").InnerText
            conn.mydatabase = lp


            Return True

        Catch ex As Exception
            Exit Try

        End Try
    End Function

    ''' <summary>
    ''' When DatabaseInUse is "Remote", delegates to XMLRemoteconnect. For any other value it opens
    ''' _cn from the Datasource settings with a 30-second timeout and sets conn.CanConnect, leaving
    ''' DatabaseInUse and DatabaseConn unchanged. If the remote attempt fails, the function reaches
    ''' its end and returns False.
    ''' </summary>
    Public Function XMLAppConnect() As Boolean
        If DatabaseInUse = "Remote" Then
            If XMLRemoteconnect() Then
                Return True
            End If
        Else
            Dim loc, lp, serverloc, portloc, uidloc, dbloc, passloc As String
            Try
                Dim xmlLocNod As XPath.XPathNodeIterator
                Dim myXPathDoc As New XPath.XPathDocument(AppDir & "\SFO\datasource.mgf")
                Dim myXPathNav As XPath.XPathNavigator = myXPathDoc.CreateNavigator()
                xmlLocNod = myXPathNav.Select("Datasource")
                While xmlLocNod.MoveNext()
                    loc = xmlLocNod.Current.Name & " : " & xmlLocNod.Current.Value
                End While

                Dim xmlLocDoc As New XmlDocument
                xmlLocDoc.LoadXml(xmlLocNod.Current.OuterXml)
                Dim docNode As XmlNode = xmlLocDoc.FirstChild

                'Try to find the last database in use
                lp = docNode("Database").InnerText
                portloc = docNode("Port").InnerText
                serverloc = docNode("Host").InnerText
                uidloc = docNode("Username").InnerText
                passloc = regAccess.Decrypt(docNode("Password").InnerText)

                ' create connection object
                _cn = New MySqlConnection
                With _cn
                    .ConnectionString = "Persist Security Info=False;Server=" & serverloc & ";Database=" & lp & ";User Id=" & uidloc & ";Password=" & passloc & ";port=" & portloc & ";Connection Timeout=30;"
                    .Open()
                    If .State = ConnectionState.Open Then
                        conn.CanConnect = True
                        Return True
                    Else
                        conn.CanConnect = False
                        Return False
                    End If
                End With

            Catch ex As Exception
                conn.CanConnect = False
                MsgBox("Cannot connect to server. " & ex.Message, MsgBoxStyle.Exclamation, "XML Connection Error")
                Return False
            End Try
        End If

    End Function

    ''' <summary>
    ''' Opens _cn with the given values and a 30-second timeout, showing the raw message when Open
    ''' fails. Unlike the other Test_connect overloads, it uses the same string layout as the
    ''' settings-file routines, and its outer handler catches every exception type.
    ''' </summary>
    Public Function XMLTest_connect(ByVal host As String, ByVal database As String, ByVal username As String,
                                    ByVal password As String, ByVal port As String) As Boolean
        Try
            If _cn IsNot Nothing Then _cn.Close()
            _cn = New MySqlConnection
            Dim _con As String
            With _cn
                _con = "Persist Security Info=False;Server=" & host & ";Database=" & database & ";User Id=" & username & ";Password=" & password & ";port=" & port & ";Connection Timeout=30;"
                .ConnectionString = _con
                Try
                    .Open()
                Catch ey As Exception
                    MsgBox(ey.Message)
                End Try

                If .State = ConnectionState.Open Then
                    Return True
                Else
                    Return False
                End If
            End With
        Catch e As Exception
            MsgBox("Cannot connect to server. " & e.Message, MsgBoxStyle.Exclamation, "XML Connection Error")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Opens _cn to a fixed local server on port 3307 and the database freight. With no Try block,
    ''' a failed Open throws to the caller.
    ''' </summary>
    Public Function connect1() As Boolean

        ' create connection object
        _cn = New MySqlConnection
        With _cn
            .ConnectionString = "Server=localhost" & ";port=3307" & ";Database=freight;Uid=root;Pwd=YOUR_PASSWORD;"
            .Open()
            If .State = ConnectionState.Open Then
                Return True
            Else
                Return False

            End If
        End With

    End Function
    ''' <summary>
    ''' Always inserts a new row. Earlier rows stay, and GetEmailSettings reads only the one
    ''' with the highest id, so the latest save wins. This uses the connection string built once
    ''' at module start, not _cn, so it keeps pointing at the database named in the file at that
    ''' time. Failures are written to the console and shown to the user.
    ''' </summary>
    Public Sub SaveEmailSettings(smtpServer As String, smtpPort As Integer, smtpSSL As Boolean, imapServer As String, imapPort As Integer, imapSSL As Boolean, emailUsername As String, emailPassword As String)
        ' Uses its own short-lived connection from connectionString, so _cn is neither used nor
        ' changed.
        Try
            ' Open connection to database
            Using conn As New MySqlConnection(connectionString)
                conn.Open()

                ' Prepare INSERT command
                Dim query As String = "INSERT INTO email_settings (smtp_server, smtp_port, smtp_ssl, imap_server, imap_port, imap_ssl, email_username, email_password) 
                                       VALUES (@smtpServer, @smtpPort, @smtpSSL, @imapServer, @imapPort, @imapSSL, @emailUsername, @emailPassword)"

                Using cmd As New MySqlCommand(query, conn)
                    ' Add parameters to the command to avoid SQL injection
                    cmd.Parameters.AddWithValue("@smtpServer", smtpServer)
                    cmd.Parameters.AddWithValue("@smtpPort", smtpPort)
                    cmd.Parameters.AddWithValue("@smtpSSL", smtpSSL)
                    cmd.Parameters.AddWithValue("@imapServer", imapServer)
                    cmd.Parameters.AddWithValue("@imapPort", imapPort)
                    cmd.Parameters.AddWithValue("@imapSSL", imapSSL)
                    cmd.Parameters.AddWithValue("@emailUsername", emailUsername)
                    cmd.Parameters.AddWithValue("@emailPassword", emailPassword)

                    ' Execute the command
                    cmd.ExecuteNonQuery()
                End Using
            End Using

            ' Success message
            Console.WriteLine("Email settings saved successfully.")
        Catch ex As Exception
            ' Handle exceptions
            Console.WriteLine("Error saving settings: " & ex.Message)
            MsgBox("Error saving email settings: " & ex.Message, MsgBoxStyle.Exclamation, "Email Settings")
        End Try
    End Sub

    ' Function to retrieve email settings from the database
    Public Function GetEmailSettings() As Dictionary(Of String, Object)
        ' Returns an empty dictionary when the table has no rows or the read fails, and errors go
        ' only to the console. The keys are filled one at a time, so a conversion failure partway,
        ' such as a NULL port, leaves the keys already set. A non-empty result may therefore still
        ' lack later keys.
        Dim settings As New Dictionary(Of String, Object)

        Try
            Using conn As New MySqlConnection(connectionString)
                conn.Open()

                ' The row with the highest id is treated as current, which pairs with
                ' SaveEmailSettings always inserting.
                Dim query As String = "SELECT smtp_server, smtp_port, smtp_ssl, imap_server, imap_port, imap_ssl, email_username, email_password FROM email_settings ORDER BY id DESC LIMIT 1"

                Using cmd As New MySqlCommand(query, conn)
                    Using reader As MySqlDataReader = cmd.ExecuteReader()
                        If reader.Read() Then
                            settings("smtp_server") = reader("smtp_server").ToString()
                            ' Ports come back as Int32 and the SSL flags as Boolean, while every
                            ' other value is a String. Callers convert the values again on read.
                            settings("smtp_port") = Convert.ToInt32(reader("smtp_port"))
                            settings("smtp_ssl") = Convert.ToBoolean(reader("smtp_ssl"))
                            settings("imap_server") = reader("imap_server").ToString()
                            settings("imap_port") = Convert.ToInt32(reader("imap_port"))
                            settings("imap_ssl") = Convert.ToBoolean(reader("imap_ssl"))
                            settings("email_username") = reader("email_username").ToString()
                            settings("email_password") = reader("email_password").ToString()
                        End If
                    End Using
                End Using
            End Using
        Catch ex As Exception
            Console.WriteLine("Error retrieving settings: " & ex.Message)
        End Try

        Return settings
    End Function

    ' Function to send email
    Public Sub SendEmail(toEmail As String, subject As String, body As String)
        ' Sends one plain-text message using the newest stored settings. It connects, logs in with
        ' the stored username and password, sends, and disconnects. Any failure, including a key
        ' missing from a partly filled settings dictionary, is written to the console and shown to
        ' the user.
        Try
            ' Retrieve email settings
            Dim emailSettings As Dictionary(Of String, Object) = GetEmailSettings()
            ' An empty dictionary means no row was found or the read failed. Either way the method
            ' returns with only a console line and no message box.
            If emailSettings.Count = 0 Then
                Console.WriteLine("No email settings found.")
                Return
            End If

            Dim smtpServer As String = emailSettings("smtp_server").ToString()
            Dim smtpPort As Integer = Convert.ToInt32(emailSettings("smtp_port"))
            ' True requires encryption: implicit SSL on port 465, otherwise STARTTLS before
            ' login. False sends with no encryption at all.
            Dim smtpSSL As Boolean = Convert.ToBoolean(emailSettings("smtp_ssl"))
            Dim emailUsername As String = emailSettings("email_username").ToString()
            Dim emailPassword As String = emailSettings("email_password").ToString()

            ' Setup MimeMessage object
            Dim message As New MimeKit.MimeMessage()
            ' The sender address is the SMTP login username, and the display name is the fixed
            ' text given here.
            message.From.Add(New MimeKit.MailboxAddress("Your Name", emailUsername))
            message.To.Add(New MimeKit.MailboxAddress("", toEmail))
            message.Subject = subject

            ' Create email body
            Dim bodyBuilder As New MimeKit.BodyBuilder()
            bodyBuilder.TextBody = body
            ' ToMessageBody turns the single TextBody into a plain-text MIME body.
            message.Body = bodyBuilder.ToMessageBody()

            ' Setup SMTP client
            Using client As New MailKit.Net.Smtp.SmtpClient()
                ' Decide whether to use SSL
                Dim secureSocketOptions As MailKit.Security.SecureSocketOptions = If(smtpSSL = True, If(smtpPort = 465, MailKit.Security.SecureSocketOptions.SslOnConnect, MailKit.Security.SecureSocketOptions.StartTls), MailKit.Security.SecureSocketOptions.None)

                ' Connect to the server
                client.Connect(smtpServer, smtpPort, secureSocketOptions)

                ' Authenticate
                client.Authenticate(emailUsername, emailPassword)

                ' Send the email
                client.Send(message)

                ' Disconnect after sending
                client.Disconnect(True)
            End Using

            ' Reached only after Send and Disconnect have both completed without an exception.
            Console.WriteLine("Email sent successfully.")
        Catch ex As Exception
            Console.WriteLine("Error sending email: " & ex.Message)
            MsgBox("Error sending email: " & ex.Message, MsgBoxStyle.Exclamation, "Send Email")
        End Try
    End Sub

    ''' <summary>
    ''' Local is tried first when DatabaseInUse is "Local" or "None". Then, if flagRemote is set,
    ''' local is tried again followed by remote, with no prompts. Otherwise the user is asked
    ''' whether to retry local, switch to remote or end the process. Paths where every attempt fails
    ''' reach the end and return False.
    ''' </summary>
    Public Async Function connectAsync() As Task(Of Boolean)

        If DatabaseInUse = "Local" Or DatabaseInUse = "None" Then
            If Await XMLconnectAsync() Then
                Return True
            Else
            End If
        End If

        ' With flagRemote set, XMLconnectAsync is called with DatabaseInUse possibly still
        ' "Remote". In that case it offers the switch to local before the remote connection is
        ' reopened.
        If flagRemote Then
            If Await XMLconnectAsync() Then
                Return True
            End If
            If XMLRemoteconnect() Then
                Return True
            End If
        Else

            ' A prompt sequence is already pending from another call, so this call gives up
            ' without showing a second set of prompts.
            If remoteDialog = True Then
                Return False
            Else
                remoteDialog = True

                ' The box runs on a thread-pool thread through Task.Run, so it has no owner
                ' window. The style flags add up as YesNo (4) plus OkCancel (1) = 5, which is
                ' RetryCancel. The box therefore shows Retry and Cancel, which is why the result
                ' is compared with Retry.
                Dim res = Await System.Threading.Tasks.Task.Run(Function()
                                             Return MsgBox("Connect to Local Database?" & vbCrLf & "Click RETRY to Retry Local Database, CANCEL to connect to remote database", MsgBoxStyle.Question + MsgBoxStyle.YesNo + MsgBoxStyle.OkCancel, "Please check the Network Connection")
                                         End Function)
                ' Retry forces DatabaseInUse to "Local" and clears the guard before trying again,
                ' so a failed retry ends at the Return False below and the next call prompts
                ' again.
                If res = MsgBoxResult.Retry Then
                    DatabaseInUse = "Local"
                    remoteDialog = False
                    If Await XMLconnectAsync() Then
                        Return True
                    End If
                Else

                    res = Await System.Threading.Tasks.Task.Run(Function()
                                             Return MsgBox("Local Connection Not Available" & vbCrLf & "Connect to Remote Database ? " & vbCrLf & "Click YES to Connect to Remote or NO to Exit", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Connect to Remote Database")
                                         End Function)
                    ' Yes tries the remote settings and, on success, sets flagRemote so later
                    ' calls skip these prompts. No ends the process in the same way as connect.
                    If res = MsgBoxResult.Yes Then
                        remoteDialog = False
                        If XMLRemoteconnect() Then
                            flagRemote = True
                            Return True
                        End If
                    Else
                        Try
                            Environment.Exit(0) 'kill the app
                        Catch ex As Exception
                            Application.Exit() 'close
                        End Try
                    End If
                End If


                Return False
            End If

        End If

    End Function


    ''' <summary>
    ''' Asynchronous version of the local open. It records the database name in currentDB and
    ''' conn.mydatabase, opens a new _cn and labels it Local. When the remote database is in use, it
    ''' first asks whether to switch and restores the previous connection if the user declines. The
    ''' connection string has no Pooling key, so the driver's default pooling applies.
    ''' </summary>
    Public Async Function XMLconnectAsync() As Task(Of Boolean)
        Try
            Dim loc, lp, serverloc, portloc, uidloc, passloc As String
            Dim xmlLocNod As XPath.XPathNodeIterator
            Dim myXPathDoc As New XPath.XPathDocument(AppDir & "\SFO\datasource.mgf")
            Dim myXPathNav As XPath.XPathNavigator = myXPathDoc.CreateNavigator()
            xmlLocNod = myXPathNav.Select("Datasource")
            ' Each MoveNext runs on the thread pool, and the loop only advances the iterator
            ' before Current is read below.
            While Await System.Threading.Tasks.Task.Run(Function() xmlLocNod.MoveNext())
                loc = xmlLocNod.Current.Name & " : " & xmlLocNod.Current.Value
            End While

            Dim xmlLocDoc As New XmlDocument
            xmlLocDoc.LoadXml(xmlLocNod.Current.OuterXml)
            Dim docNode As XmlNode = xmlLocDoc.FirstChild

            'Try to find the last database in use
            lp = docNode("Database").InnerText
            currentDB = lp
            portloc = docNode("Port").InnerText
            serverloc = docNode("Host").InnerText
            uidloc = docNode("Username").InnerText
            passloc = regAccess.Decrypt(docNode("Password").InnerText)

            conn.mydatabase = lp

            ' create connection object
            Dim con As New MySqlConnection
            con.ConnectionString = String.Format("Persist Security Info=False;Server={0};Database={1};User Id={2};Password={3};port={4};Connection Timeout=3600;", serverloc, lp, uidloc, passloc, portloc)
            ' The earlier connection is kept only so the declined-switch path below can put it
            ' back.
            Dim previousCn As MySqlConnection = _cn
            _cn = con

            ' Test if the connection succeeded
            Try
                ' On an open failure, _cn keeps the new connection that did not open, previousCn
                ' is not restored and no message is shown.
                Await _cn.OpenAsync()

            Catch ex As Exception
                conn.CanConnect = False
                Return False

            End Try

            If _cn.State = ConnectionState.Open Then
                conn.CanConnect = True

                ' Check DatabaseInUse and ask the user if they want to switch to Local Database if in use
                If DatabaseInUse = "Remote" Then
                    ' At this point _cn already holds the newly opened local connection. If
                    ' the user answers No, it is closed, _cn goes back to the previous
                    ' connection, the flags below go back to Remote and False is returned.
                    Dim res = Await System.Threading.Tasks.Task.Run(Function()
                                                 Return MsgBox("Local Connection Available" & vbCrLf &
                                                               "Do you want to connect to it", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Local database")
                                             End Function)
                    If res = MsgBoxResult.Yes Then
                        DatabaseInUse = "Local"
                        DatabaseConn = "Local Connection"
                        flagRemote = False
                        remoteDialog = False
                        Return True
                    End If
                    con.Close()
                    _cn = previousCn
                    DatabaseInUse = "Remote"
                    DatabaseConn = "Remote Connection"
                    flagRemote = True
                    Return False

                End If

                ' Set connection parameters for local database
                DatabaseInUse = "Local"
                DatabaseConn = "Local Connection"
                Return True
            Else
                conn.CanConnect = False
                Return False
            End If

        Catch ex As Exception
            ' Failures reading the settings file are shown only when the remote database is not in
            ' use. While remote, they return False silently and DatabaseInUse stays "Remote".
            If DatabaseInUse = "Remote" Then
                DatabaseInUse = "Remote"
            Else
                MsgBox("Cannot connect to Local server. " & ex.Message, MsgBoxStyle.Exclamation, "XML Connection Error")
            End If

            conn.CanConnect = False
            Return False
        End Try
    End Function

End Module
