' Drives the mail screens end to end over real sockets. Server starts an aiosmtpd process on a
' port borrowed from a throwaway listener and waits until it accepts connections, and Arrived
' reads whatever that process stored in its maildir. SaveSettings types the server, port and login
' on the settings screen; the sending tests call it before any sender runs, and the headers and
' login line they check echo its values. One test stands in for a server with a bare TcpListener
' that keeps the login line, and another writes the settings file directly to check what
' SetDeserialize builds. Processes and listeners are stopped in Finally blocks, so a failed
' assertion leaves none running.
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
' E-mail: the settings saved on the Email Settings screen are the ones the senders use, and the mails
' reach a local SMTP server (Debian's python3-aiosmtpd, see scripts/mailserver.sh) that each test
' starts on a free port, keeping what arrives in a maildir.
Public Class MailTests

    Private Shared Function Server(box As String) As Tuple(Of Process, Integer)
        ' Port 0 lets the system choose a free port; the listener is stopped at once so the SMTP
        ' process can bind that port.
        Dim free As New TcpListener(IPAddress.Loopback, 0)
        free.Start() : Dim port As Integer = CType(free.LocalEndpoint, IPEndPoint).Port : free.Stop()
        Dim p As Process = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-m aiosmtpd -n -l 127.0.0.1:" & port & " -c aiosmtpd.handlers.Mailbox " & box) With {.UseShellExecute = False})
        ' Tries to connect up to 100 times, 100 ms apart (about ten seconds); the port is returned
        ' whether or not a connection succeeded.
        For i As Integer = 1 To 100
            Try
                Using c As New TcpClient("127.0.0.1", port)
                End Using
                Exit For
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        Return Tuple.Create(p, port)
    End Function

    Private Shared Function Arrived(box As String) As String()
        ' The Mailbox handler stores each message as one file in the maildir's "new" folder, so
        ' each string is one raw message with its headers.
        Return Directory.GetFiles(Path.Combine(box, "new")).Select(Function(f) File.ReadAllText(f)).ToArray()
    End Function

    ' Saves the settings to type for the local server (README), as a user does on the screen.
    Private Shared Sub SaveSettings(port As Integer)
        Using f As New FreightUI.FrmMailSettings
            f.Show()
            Ctl(Of Control)(f, "TextBoxSMTPMailServer").Text = "localhost"
            Ctl(Of Control)(f, "TextBoxSMTPOutPort").Text = port.ToString
            Ctl(Of CheckBox)(f, "CheckBoxSMTPSSLMode").Checked = False
            Ctl(Of Control)(f, "TextBoxEMailAddress").Text = "office@freight.test"
            Ctl(Of Control)(f, "TextBoxUserID").Text = "office"
            Ctl(Of Control)(f, "TextBoxPassword").Text = "secret"
            ' Apply must show exactly this one confirmation; the address, user and password typed
            ' here are what the sending tests look for later.
            Assert.Equal({"Mail Setting: Mail Setting Saved Successfully."}, Answering(Sub() Click(f, "ButtonApply")))
        End Using
    End Sub

    <Fact>
    Public Sub FrmSendMails_SendsToTheClientThroughTheSavedSettings()
        TestDatabase.Use()
        ' Ticks gives each run its own maildir under the temp folder.
        Dim box As String = Path.Combine(Path.GetTempPath(), "freightmail" & DateTime.Now.Ticks)
        Dim smtp As Tuple(Of Process, Integer) = Server(box)
        Try
            SaveSettings(smtp.Item2)
            Using f As New FreightUI.FrmMailSettings
                f.Show()
                ' A fresh form is opened so the check sees the stored settings, not values still
                ' held by the form that saved them.
                Assert.Equal({"localhost", smtp.Item2.ToString, "office@freight.test", "office", "secret"},
                             {"TextBoxSMTPMailServer", "TextBoxSMTPOutPort", "TextBoxEMailAddress", "TextBoxUserID", "TextBoxPassword"}.Select(Function(n) Ctl(Of Control)(f, n).Text).ToArray())
                Assert.False(Ctl(Of CheckBox)(f, "CheckBoxSMTPSSLMode").Checked)
            End Using

            Dim client As Integer = TestData.Insert("INSERT INTO clients (clientname, clientemail) VALUES ('GOLDEN TREE', 'imports@goldentree.test')")
            Using f As New FreightUI.FrmSendMails(1)
                f.Show()
                Dim cbo As ComboBox = Ctl(Of ComboBox)(f, "cboTo")
                ' The combo holds client objects, and FindIndex finds the one inserted above by
                ' id; if it is missing, the assertion message reports how many items there were.
                cbo.SelectedIndex = cbo.Items.Cast(Of client).ToList().FindIndex(Function(c) c.clientid = client)
                Assert.True(cbo.SelectedIndex >= 0, cbo.Items.Count & " items")
                ' Setting SelectedIndex from code does not raise SelectionChangeCommitted, so the
                ' protected OnSelectionChangeCommitted is invoked to run the form's handler as a
                ' user's pick would.
                GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(cbo, {EventArgs.Empty})
                Ctl(Of Control)(f, "TextBoxSubject").Text = "Arrival of BL 7"
                Ctl(Of Control)(f, "TextBoxMail").Text = "Your cargo has arrived."
                Assert.Equal({"Mail: Mail(s) Delivered Successfully."}, Answering(Sub() Click(f, "ButtonSend")))
            End Using
            Dim mail As String = Arrived(box).Single()
            Assert.Contains("To: imports@goldentree.test", mail)
            Assert.Contains("Subject: Arrival of BL 7", mail)
            Assert.Contains("From: office@freight.test", mail)
            ' The body is looked for in its base64 form, as UTF-8 bytes, so the test expects it to
            ' arrive encoded that way.
            Assert.Contains(Convert.ToBase64String(Text.Encoding.UTF8.GetBytes("Your cargo has arrived.")), mail)
        Finally
            ' Killing the server in Finally stops the process even when an assertion above fails.
            smtp.Item1.Kill()
        End Try
    End Sub

    ' SendMail (leave requests to the head of department) logs in to the saved server with the saved login.
    <Fact>
    Public Sub SendMail_LogsInWithTheSavedSettings()
        TestDatabase.Use()
        ' A listener that answers as a server offering a login and keeps the login line it is sent.
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim auth As Threading.Tasks.Task(Of String) = Threading.Tasks.Task.Run(
            Function()
                Using c As TcpClient = l.AcceptTcpClient(), r As New StreamReader(c.GetStream()), w As New StreamWriter(c.GetStream()) With {.AutoFlush = True}
                    w.Write("220 test" & vbCrLf) : r.ReadLine()
                    w.Write("250-test" & vbCrLf & "250 AUTH PLAIN" & vbCrLf)
                    Return r.ReadLine()
                End Using
            End Function)
        Try
            SaveSettings(CType(l.LocalEndpoint, IPEndPoint).Port)
            ' ModMain.SendMail is reached by reflection and takes its arguments by position: two
            ' names, each followed by an address, then a subject and a body.
            GetType(FreightUI.FrmMailSettings).Assembly.GetType("FreightUI.ModMain").GetMethod("SendMail").Invoke(Nothing, {"AMA MENSAH", "ama@freight.test", "HOD", "hod@freight.test", "Annual leave", "I have applied for annual leave."})
            ' Wait gives up after ten seconds without a login line, so the test fails instead of
            ' hanging.
            Assert.True(auth.Wait(10000))
            ' AUTH PLAIN sends base64 of NUL, user, NUL, password; with the saved login the
            ' decoded text is NUL "office" NUL "secret".
            Assert.Equal("AUTH PLAIN " & Convert.ToBase64String(Text.Encoding.UTF8.GetBytes(vbNullChar & "office" & vbNullChar & "secret")), auth.Result)
        Finally
            ' Stopping the listener in Finally frees the port even if SendMail never connects.
            l.Stop()
        End Try
    End Sub

    ' The mail settings file (Main.SetSerialize) reads back as mail settings; any other object in it is not built.
    <Serializable>
    Public Class NotMailSettings
        Public Shared Built As Boolean
        <Runtime.Serialization.OnDeserialized>
        Private Sub Done(c As Runtime.Serialization.StreamingContext)
            Built = True
        End Sub
    End Class

    <Fact>
    Public Sub Main_ReadsBackTheMailSettingsFileAndNoOtherObject()
        ' ObjClass is Main's Shared field: SetSerialize writes it to the file, and SetDeserialize
        ' reads the file back into it.
        Dim main As Type = GetType(FreightUI.FrmMailSettings).Assembly.GetType("FreightUI.Main")
        Dim obj As FieldInfo = main.GetField("ObjClass")
        ' The file path is built from ModMain.AppDir, and its folder is created so SetSerialize
        ' has somewhere to write.
        Dim settings As String = Path.Combine(CStr(main.Assembly.GetType("FreightUI.ModMain").GetField("AppDir").GetValue(Nothing)), "2084", "akm76.dll")
        Directory.CreateDirectory(Path.GetDirectoryName(settings))
        obj.SetValue(Nothing, New FreightUI.ClsMailSettings With {.SMTPMailServer = "localhost", .UserID = "office", .SMTPSSLMode = True})
        main.GetMethod("SetSerialize").Invoke(Nothing, Nothing)
        ' Clearing ObjClass first shows that the values checked next come from the file, not from
        ' the object still in memory.
        obj.SetValue(Nothing, Nothing)
        main.GetMethod("SetDeserialize").Invoke(Nothing, Nothing)
        Dim back As FreightUI.ClsMailSettings = obj.GetValue(Nothing)
        Assert.Equal({"localhost", "office", "True"}, {back.SMTPMailServer, back.UserID, back.SMTPSSLMode.ToString})
        ' Overwrites the settings file with a different serialized type; Built still being False
        ' after SetDeserialize shows that no NotMailSettings was created.
        Using s As New FileStream(settings, FileMode.Create)
            Call New Runtime.Serialization.Formatters.Binary.BinaryFormatter().Serialize(s, New NotMailSettings)
        End Using
        main.GetMethod("SetDeserialize").Invoke(Nothing, Nothing)
        ' The file is deleted before the assertion, so a failure does not leave it for other
        ' tests.
        File.Delete(settings)
        Assert.False(NotMailSettings.Built)
    End Sub

    <Fact>
    Public Sub UISalaries_EmailsThePaySlipOfAProcessedSalaryAsAnAttachment()
        TestDatabase.Use()
        Dim box As String = Path.Combine(Path.GetTempPath(), "freightmail" & DateTime.Now.Ticks)
        Dim smtp As Tuple(Of Process, Integer) = Server(box)
        Try
            SaveSettings(smtp.Item2)
            ' The Ticks suffix lets the processed-salaries list be searched for exactly one row
            ' with this name.
            Dim name As String = "KWAME" & DateTime.Now.Ticks Mod 100000
            Dim emp As Integer = TestData.Insert("INSERT INTO employees (employeename, employeelastname, employeeemail) VALUES (@p0, 'BOATENG', 'kwame@freight.test')", name)
            TestData.Insert("INSERT INTO payrollbasicsalary (employeeid, basicsalary, incometax) VALUES (@p0, 1500, 0)", emp)
            ' The month is 1 plus Ticks mod 12 in 2033; for example, Ticks mod 12 = 7 gives 28
            ' August 2033.
            Dim month As New Date(2033, 1 + CInt(DateTime.Now.Ticks Mod 12), 28)
            Dim s As New payrollprocesssalary With {.salarydate = month, .auser = New User(1), .employee = New employee(emp)}
            ' The salary is processed through the payroll class directly, so the screen only has
            ' to list it and mail it; Result waits for the Boolean outcome.
            Assert.True(s.AddEmplyeeSalary(s.ProcesNumber()).Result)
            Using f As New FreightUI.UISalaries
                f.Show()
                ' Setting dtpFrom to the salary month and refreshing brings the processed salary
                ' into the list, where its row is checked before the e-mail action.
                Ctl(Of DateTimePicker)(f, "dtpFrom").Value = month
                Click(f, "btnRefresh")
                Ctl(Of ListView)(f, "lvProcessedSalaries").Items.Cast(Of ListViewItem).Single(Function(i) i.Text.Contains(name)).Checked = True
                ' tsEmailEmployee is a non-public property read by reflection; the click runs
                ' inside PeopleSettingsTests.Confirming.
                PeopleSettingsTests.Confirming(Sub() CType(f.GetType().GetProperty("tsEmailEmployee", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f), ToolStripItem).PerformClick())
            End Using
            Dim mail As String = Arrived(box).Single()
            Assert.Contains("To: kwame@freight.test", mail)
            Assert.Contains(month.Month & "-" & month.Year & " Payslip", mail)
            ' For month 8 the subject holds "8-2033 Payslip", and the attachment name is the last
            ' name, a comma, the first name, " _8_2033.pdf".
            Assert.Contains("filename=""BOATENG, " & name & " _" & month.Month & "_" & month.Year & ".pdf""", mail)
        Finally
            smtp.Item1.Kill()
        End Try
    End Sub

End Class
