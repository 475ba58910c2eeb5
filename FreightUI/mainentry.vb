' Decides at startup which first form to run, based on local setup files, the connection source
' reported by a LansaVex.conn instance and stored application settings. Main allows only one
' running copy and hands off to appSettings, which creates missing folders and files. It then
' opens the initial setup form, or the login form once CheckKey (registry settings) or XMLCheckKey
' (the fren.mgf file) accepts the stored key and dates. SaveXmlconn writes the default
' datasource.mgf layout, and both check functions update the stored last-used date so the next run
' can compare against it.
Imports System.Text
Imports System.Xml
Imports FreightUI.ModMain
Module mainentry
    Dim source As String
    Dim format As String = "MM/dd/yyyy"

    Dim windowsfolder As String = Environment.SystemDirectory
    ''' <summary>
    ''' Shared by appSettings, whose branches all depend on cn.ConnSource being either "Registry" or
    ''' "XMLFile"; any other value skips both registry-specific paths and falls through to
    ''' XMLCheckKey.
    ''' </summary>
    Dim cn As New LansaVex.conn

    <STAThread()>
    Sub Main()
        Try
            ' Matching is by process name only, so any other process with the same executable name
            ' counts as a running copy; the count includes this process, hence the test for more
            ' than one.
            Dim currentProcess As Process = Process.GetCurrentProcess()
            Dim sameProcesses() As Process = Process.GetProcessesByName(currentProcess.ProcessName)
            If sameProcesses.Length > 1 Then
                MessageBox.Show(currentProcess.ProcessName & " is already running!", currentProcess.ProcessName, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' Jumps to the label just before Catch, so appSettings never runs and Main
                ' returns.
                GoTo abort
            End If
            appSettings()
abort:
        Catch oException As Exception
            MsgBox(oException.Message & " | " & oException.Source & " | ", MsgBoxStyle.Critical, "Start Error")
        End Try
    End Sub
    ''' <summary>
    ''' Returns True only if every element was written and the writer closed; any IO or XML error is
    ''' shown and yields False, which stops appSettings from opening the setup form.
    ''' </summary>
    Private Function SaveXmlconn() As Boolean
        Dim myconn As New LansaVex.conn
        Try
            'New XmlWriter object using its Create method
            Dim writerSettings As New XmlWriterSettings()
            Dim UniEncode As New UnicodeEncoding()
            writerSettings.Indent = True
            ' With indentation on, each element goes on its own line; NewLineOnAttributes has no
            ' effect here because no attributes are written.
            writerSettings.NewLineOnAttributes = True

            ' XmlWriter.Create replaces the empty file appSettings just created, so the result is
            ' always the full Datasource layout below.
            Dim writer As XmlWriter = System.Xml.XmlWriter.Create(AppDir + "\SFO\datasource.mgf", writerSettings)

            writer.WriteStartDocument()

            ' Beginning of root element
            writer.WriteStartElement("Datasource")

            'Begining of host element
            writer.WriteStartElement("Host", "")
            writer.WriteString("")
            writer.WriteEndElement()

            'Begining of Database element
            writer.WriteStartElement("Database", "")
            writer.WriteString("")
            writer.WriteEndElement()

            'Begining of Port element
            writer.WriteStartElement("Port", "")
            writer.WriteString("")
            writer.WriteEndElement()


            'Begining of Username element
            writer.WriteStartElement("Username", "")
            writer.WriteString("")
            writer.WriteEndElement()


            'Begining of Password element
            writer.WriteStartElement("Password", "")
            ' The password element goes through the same Encrypt used for other stored values, so
            ' readers of this file must Decrypt it as well.
            writer.WriteString(LansaVex.regAccess.Encrypt(""))
            writer.WriteEndElement()

            'Begining of ConnectionSource element
            writer.WriteStartElement("ConnectionSource", "")
            ' Marks this file as the XML connection source, the value appSettings compares
            ' cn.ConnSource against.
            writer.WriteString("XMLFile")
            writer.WriteEndElement()

            ' end of root element
            writer.WriteEndElement()

            writer.WriteEndDocument()
            writer.Close()
            Return True
        Catch excp As Exception
            MsgBox(excp.Message, MsgBoxStyle.Information, "Saving XML Settings")
            Return False
        End Try

    End Function
    ''' <summary>
    ''' The order matters: folders and placeholder files are created first, then the
    ''' installed-status guard may stop startup, and only then is exactly one form chosen.
    ''' Application.Run blocks until that form closes, so at most one of the Run calls below
    ''' executes per start.
    ''' </summary>
    Private Sub appSettings()
        Try
            Application.EnableVisualStyles()
            Application.SetCompatibleTextRenderingDefault(False)

            If Not IO.Directory.Exists(AppDir + "\2084") Then IO.Directory.CreateDirectory(AppDir + "\2084")
            If Not IO.File.Exists(AppDir + "\2084\sendoc.pdf") Then IO.File.Create(AppDir + "\2084\sendoc.pdf").Close()
            If Not IO.Directory.Exists(AppDir + "\SFO") Then IO.Directory.CreateDirectory(AppDir + "\SFO")

            Try
                ' The first line of this file is decrypted and compared with "Installed"; if the
                ' file is missing, the guard is skipped entirely and startup continues as a first
                ' run.
                If IO.File.Exists(AppDir + "\2084\msac_76.dll") Then
                    Dim reader As IO.StreamReader = New IO.StreamReader(AppDir + "\2084\msac_76.dll")
                    Dim encodedstatus As String = reader.ReadLine
                    reader.Close()
                    Dim status As String = LansaVex.regAccess.Decrypt(encodedstatus)
                    If cn.ConnSource = "Registry" Then
                        ' An installed copy whose registry lacks the svr setting, or whose XML
                        ' datasource file is gone, is refused instead of being set up again.
                        If LansaVex.regAccess.GetKeyValue("AppSettings", "svr") Is Nothing And status = "Installed" Then
                            MsgBox("Oh Charlie, please see your vendor", MsgBoxStyle.Critical, "")
                            Exit Sub
                        End If
                    ElseIf cn.ConnSource = "XMLFile" Then

                        If IO.File.Exists(AppDir + "\SFO\datasource.mgf") = False Then
                            MsgBox("Oh Charlie, please see your vendor", MsgBoxStyle.Critical, "")
                            Exit Sub
                        End If
                    End If
                End If
            Catch ex As Exception
                ' Errors in the guard, such as a status line that fails to decrypt, are reported
                ' but startup continues to the branches below.
                MsgBox(ex.Message, MsgBoxStyle.Critical, "App1 Settings")
            End Try
            ' A missing datasource file means first run: an empty file is created, SaveXmlconn
            ' fills it, and setup form "1" opens only if that write succeeded.
            If IO.File.Exists(AppDir + "\SFO\datasource.mgf") = False Then
                If IO.File.Exists(AppDir + "\SFO\datasource.mgf") = True Then IO.File.Delete(AppDir + "\SFO\datasource.mgf")
                Dim writer As IO.StreamWriter = New IO.StreamWriter(IO.File.Create(AppDir + "\SFO\datasource.mgf"))
                writer.Close()
                MsgBox("saving xml connections...")
                If SaveXmlconn() = True Then
                    Application.Run(New UIInitialForm("1"))
                End If
            Else
                ' Registry source without svr: default AppSettings values (status bar and
                ' navigation bar on, company details off) are stored before setup form "1" opens.
                If cn.ConnSource = "Registry" AndAlso LansaVex.regAccess.GetKeyValue("AppSettings", "svr") Is Nothing Then
                    LansaVex.regAccess.CreateApplicationRegistryKey()
                    LansaVex.regAccess.CreateKey("AppSettings")
                    LansaVex.regAccess.SetKey("AppSettings", "statusbar", 1)
                    LansaVex.regAccess.SetKey("AppSettings", "navigationbar", 1)
                    LansaVex.regAccess.SetKey("AppSettings", "companydetails", 0)
                    If IO.File.Exists(AppDir + "\SFO\datasource.mgf") = False Then
                        If IO.File.Exists(AppDir + "\SFO\datasource.mgf") = True Then IO.File.Delete(AppDir + "\SFO\datasource.mgf")
                        Dim writer As IO.StreamWriter = New IO.StreamWriter(IO.File.Create(AppDir + "\SFO\datasource.mgf"))
                        writer.Close()
                    End If
                    Application.Run(New UIInitialForm("1"))
                Else
                    If cn.ConnSource = "Registry" Then
                        ' AppSettings exists but Datasource has no svr, so setup form "2" opens;
                        ' only once that value exists does the key check gate the login form.
                        If LansaVex.regAccess.GetKeyValue("Datasource", "svr") Is Nothing Then
                            LansaVex.regAccess.CreateKey("Datasource")
                            If IO.File.Exists(AppDir + "\SFO\datasource.mgf") = False Then
                                If IO.File.Exists(AppDir + "\SFO\datasource.mgf") = True Then IO.File.Delete(AppDir + "\SFO\datasource.mgf")
                                Dim writer As IO.StreamWriter = New IO.StreamWriter(IO.File.Create(AppDir + "\SFO\datasource.mgf"))
                                writer.Close()
                            End If
                            Application.Run(New UIInitialForm("2"))
                        ElseIf CheckKey() = True Then
                            Application.Run(New LoginForm)
                        End If
                    Else
                        ' Any source other than "Registry" reaches the XML check, so the login
                        ' form opens only when XMLCheckKey returns True.
                        If XMLCheckKey() = True Then Application.Run(New LoginForm)
                    End If
                End If
            End If

        Catch excp As Exception
            MsgBox(excp.Message, MsgBoxStyle.Critical, "App Settings")
        End Try

    End Sub
    ''' <summary>
    ''' Returns True only on the unlock shortcut or when the key and dates pass. Every other outcome
    ''' returns the default False: a rejected key, the locked flag, the Exit Function, or any
    ''' exception (including a missing or too-short key).
    ''' </summary>
    Private Function CheckKey() As Boolean
        Dim uselessD As Globalization.CultureInfo = Globalization.CultureInfo.GetCultureInfo("en-GB") 'loads the Culture Info of "en-GB"
        Dim tryObj As Globalization.CultureInfo = New Globalization.CultureInfo("en-GB", True)
        Try
            ' A matching _RTU value bypasses every key and date check.
            If LansaVex.regAccess.GetKeyValue("AppSettings", "_RTU") = "REPLACE_WITH_UNLOCK_VALUE" Then Return True
            GeneratedKey = LansaVex.regAccess.GetKeyValue("AppSettings", "_GK")
            ApplicationKey = LansaVex.regAccess.Decrypt(GeneratedKey.Replace("-", ""))
            ' Everything from index 7 on must parse as an integer, and index 6 is never read; a
            ' Substring or CInt failure lands in the empty Catch.
            UsageMonths = CInt(ApplicationKey.Substring(7))
            Dim Usage As Integer = CInt(ApplicationKey.Substring(7))
            Dim prefix As String = ApplicationKey.Substring(0, 6).ToUpper
            Dim letters As New ArrayList
            Dim counter As Integer
            For counter = 0 To Len(prefix) - 1
                letters.Add(prefix.Substring(counter, 1))
            Next
            ' The first six characters, uppercased, must include each of M, O, N, T and H, and the
            ' number must be 1 to 98. For example, a tail of "12" gives Usage 12 and passes, while
            ' "99" or "0" fails.
            If letters.Contains("M") And letters.Contains("O") And letters.Contains("N") And letters.Contains("T") And letters.Contains("H") And (Usage < 99 And Usage > 0) Then
                ' Once _NS is True the check always stops here, until that stored value is
                ' changed.
                If CBool(LansaVex.regAccess.GetKeyValue("AppSettings", "_NS")) Then MsgBox("Cannot Run Application." + vbCrLf + "See Vendor For Help", MsgBoxStyle.Exclamation, "Cannot Run") : Exit Function
                Dim lastUsed As String = LansaVex.regAccess.GetKeyValue("AppSettings", "_LD")
                Dim essentialDate As String = LansaVex.regAccess.GetKeyValue("AppSettings", "_BD")
                Dim FullDate As String = LansaVex.regAccess.GetKeyValue("AppSettings", "_FD")
                ' The stored strings are converted to dates for the comparison. _LD is written as
                ' a short date, which converts to midnight, so a run later the same day still
                ' passes; a clock set earlier than the last run or than _BD sets the lock.
                If Date.Now <= lastUsed Or Date.Now <= essentialDate Then
                    LansaVex.regAccess.SetKey("AppSettings", "_NS", "True")
                    MsgBox("System Date Has Been Tampered With!" + vbCrLf + "Freight Forwarding System Has Been Locked." + vbCrLf + "Contact Vendor For Unlock Code.", , "System Time Invalid")
                    Return False
                Else
                    ' While _LD is before _FD the run is allowed; once the last run reaches or
                    ' passes _FD, UIInfo is shown, the date is still recorded and False keeps the
                    ' login form closed.
                    If Not (DateValue(CDate(lastUsed)) < DateValue(CDate(FullDate))) Then
                        UIInfo.ShowDialog()
                        LansaVex.regAccess.SetKey("AppSettings", "_LD", Now.ToShortDateString)
                        Return False
                    Else
                        LansaVex.regAccess.SetKey("AppSettings", "_LD", Now.ToShortDateString)
                        Return True

                    End If
                End If
            End If
        Catch ex As Exception

        End Try

    End Function

    ''' <summary>
    ''' Mirrors CheckKey against fren.mgf, where every value is stored encrypted; unlike the
    ''' registry version, updates are written back by saving the whole document.
    ''' </summary>
    Private Function XMLCheckKey() As Boolean
        Try
            Dim xd As New System.Xml.XPath.XPathDocument(AppDir + "\SFO\fren.mgf")
            Dim navigator As System.Xml.XPath.XPathNavigator = xd.CreateNavigator
            Dim it As System.Xml.XPath.XPathNodeIterator = navigator.Select("AppSettings")
            Dim root As New Xml.XmlDocument()
            ' MoveNext is never called, so it.Current is still the document root and OuterXml
            ' holds the entire file, which is why the paths below start at AppSettings.
            root.LoadXml(it.Current.OuterXml)
            Dim lastUsed_nodeList As Xml.XmlNode = root.SelectSingleNode("AppSettings/_LD")
            Dim essentialDate_nodeList As Xml.XmlNode = root.SelectSingleNode("AppSettings/_BD")
            Dim Generated_nodeList As Xml.XmlNode = root.SelectSingleNode("AppSettings/_GK")
            Dim RTU_nodeList As Xml.XmlNode = root.SelectSingleNode("AppSettings/_RTU")
            Dim FullDate_nodeList As Xml.XmlNode = root.SelectSingleNode("AppSettings/_FD")
            Dim NS_nodeList As Xml.XmlNode = root.SelectSingleNode("AppSettings/_NS")
            Dim uselessD As Globalization.CultureInfo = Globalization.CultureInfo.GetCultureInfo("en-GB") 'loads the Culture Info of "en-GB"
            Dim tryObj As Globalization.CultureInfo = New Globalization.CultureInfo("en-GB", True)
            ' The decrypted _RTU value is compared with compName here, rather than with a fixed
            ' value as in CheckKey. A missing node makes InnerXml throw, which ends in the empty
            ' Catch and returns False.
            If LansaVex.regAccess.Decrypt(RTU_nodeList.InnerXml) = compName Then Return True

            GeneratedKey = LansaVex.regAccess.Decrypt(Generated_nodeList.InnerXml)
            ApplicationKey = LansaVex.regAccess.Decrypt(GeneratedKey.Replace("-", ""))
            UsageMonths = CInt(ApplicationKey.Substring(7))
            Dim Usage As Integer = CInt(ApplicationKey.Substring(7))
            Dim prefix As String = ApplicationKey.Substring(0, 6).ToUpper
            Dim letters As New ArrayList
            Dim counter As Integer
            For counter = 0 To Len(prefix) - 1
                letters.Add(prefix.Substring(counter, 1))
            Next
            If letters.Contains("M") And letters.Contains("O") And letters.Contains("N") And letters.Contains("T") And letters.Contains("H") And (Usage < 99 And Usage > 0) Then
                ' The decrypted _NS text is converted to Boolean for the comparison, so text other
                ' than a Boolean string throws and the check returns False.
                If LansaVex.regAccess.Decrypt(NS_nodeList.InnerXml) = True Then MsgBox("Cannot Run Application." + vbCrLf + "See Vendor For Help", MsgBoxStyle.Exclamation, "Cannot Run") : Exit Function
                Dim lastUsed As String = LansaVex.regAccess.Decrypt(lastUsed_nodeList.InnerXml)
                Dim essentialDate As String = LansaVex.regAccess.Decrypt(essentialDate_nodeList.InnerXml)
                Dim FullDate As String = LansaVex.regAccess.Decrypt(FullDate_nodeList.InnerXml)
                ' Dates are compared with a strict less-than on date-only values, so a run on the
                ' same day as _LD passes, while a clock set back before _LD or _BD stores an
                ' encrypted True in _NS.
                If DateValue(Date.Now) < lastUsed Or DateValue(Date.Now) < essentialDate Then
                    NS_nodeList.InnerXml = LansaVex.regAccess.Encrypt(True)
                    root.Save(AppDir + "\SFO\fren.mgf")
                    MsgBox("System Date Has Been Tampered With!" + vbCrLf + "Freight Forwarding System Has Been Locked." + vbCrLf + "Contact Vendor For Unlock Code.", , "System Time Invalid")
                    Return False
                Else
                    If Not (DateValue(CDate(lastUsed)) < DateValue(CDate(FullDate))) Then
                        UIInfo.ShowDialog()
                        ' The encrypted last-used date is written back to fren.mgf even on the
                        ' refusing path, so the next run compares against today.
                        lastUsed_nodeList.InnerXml = LansaVex.regAccess.Encrypt(Now.ToShortDateString)
                        root.Save(AppDir + "\SFO\fren.mgf")
                        Return False
                    Else
                        lastUsed_nodeList.InnerXml = LansaVex.regAccess.Encrypt(Now.ToShortDateString)
                        root.Save(AppDir + "\SFO\fren.mgf")
                        Return True

                    End If
                End If
            End If
        Catch myexcp As Exception

        End Try
    End Function

End Module
