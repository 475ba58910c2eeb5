' Checks the first-run connection screen and the connect routines. The first test points
' ModMain.AppDir at a temporary folder, fills in the form, saves, then reads the XML back to
' compare fields and confirms the stored password differs from the typed one but decrypts to it
' through regAccess. The other tests use PointAt to edit the test settings file under
' MainModule.AppDir before calling connect. The server-down test picks a free port and has a
' background thread relay it to the local MySQL port after 12 seconds, while connect is expected
' to give up with its retry message.
Imports System.Xml
' The first-run connection screen: Save writes the program's settings file with the password encrypted; the
' connection it names is counted as local or remote, and a server that is down can be given up on.
Public Class DataConnectionFormTests

    <Fact>
    Public Sub UIDataConnection_SavesTheSettingsFileWithThePasswordEncrypted()
        TestDatabase.Use()
        Dim appDir As Reflection.FieldInfo = GetType(FreightUI.MainForm1).Assembly.GetType("FreightUI.ModMain").GetField("AppDir")
        Dim before As Object = appDir.GetValue(Nothing)
        ' Ticks make the folder name unique, and SFO is created first because Save writes its file
        ' inside it.
        Dim dir As String = Path.Combine(Path.GetTempPath(), "freighttests-conn" & DateTime.Now.Ticks)
        Directory.CreateDirectory(Path.Combine(dir, "SFO"))
        appDir.SetValue(Nothing, dir)
        Try
            Using f As New FreightUI.UIDataConnection
                f.Show()
                Ctl(Of Control)(f, "txtAddress").Text = "10.0.0.5"
                Ctl(Of Control)(f, "txtDatabase").Text = "freightOffice"
                Ctl(Of Control)(f, "txtPort").Text = "3307"
                Ctl(Of Control)(f, "txtUsername").Text = "clerk"
                Ctl(Of Control)(f, "txtPassword").Text = "s3cret"
                Assert.Equal({"FreightUI: xmlsaved connections"}, Answering(Sub() Click(f, "btnSave")))
            End Using
            Dim doc As New XmlDocument
            doc.Load(Path.Combine(dir, "SFO", "datasource.mgf"))
            Dim local As XmlNode = doc.SelectSingleNode("/Datasource")
            Assert.Equal({"10.0.0.5", "freightOffice", "3307", "clerk"},
                         {local("Host").InnerText, local("Database").InnerText, local("Port").InnerText, local("Username").InnerText})
            Assert.NotEqual("s3cret", local("Password").InnerText)
            ' The stored text round-trips through regAccess.Decrypt back to the typed password.
            Assert.Equal("s3cret", regAccess.Decrypt(local("Password").InnerText))
        Finally
            appDir.SetValue(Nothing, before)
            ' AppDir is restored before the recursive delete so nothing keeps pointing at the
            ' removed folder.
            Directory.Delete(dir, True)
        End Try
    End Sub

    ' Rewrites the test settings file to point at this host and port.
    Private Shared Sub PointAt(host As String, port As Integer)
        Dim file As String = Path.Combine(MainModule.AppDir, "SFO", "datasource.mgf")
        ' These are plain text replacements: if the file no longer holds exactly the localhost
        ' host and the 3306 port, for example after an earlier rewrite, it stays as it was.
        IO.File.WriteAllText(file, IO.File.ReadAllText(file).Replace("<Host>localhost</Host>", "<Host>" & host & "</Host>").Replace("<Port>3306</Port>", "<Port>" & port & "</Port>"))
    End Sub

    <Fact>
    Public Sub Connect_CountsALoopbackAddressAsTheLocalDatabase()
        TestDatabase.Use()
        PointAt("127.0.0.1", 3306)
        ' A loopback address is counted as Local; DatabaseInUse is then set back to "None" so the
        ' module-level connect has to set it again.
        Assert.True(New conn().connect())
        Assert.Equal("Local", MainModule.DatabaseInUse)
        MainModule.DatabaseInUse = "None"
        Assert.True(MainModule.connect())
        Assert.Equal("Local", MainModule.DatabaseInUse)
    End Sub

    <Fact>
    Public Sub Connect_WithTheServerDownAsksToRetryAndStopsOnCancel()
        TestDatabase.Use()
        ' Port 0 lets the system choose a free port, which is freed again so the relay below can
        ' take it.
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        PointAt("localhost", port)
        ' The server answers on that port from the 12th second on, so a loop that only waits for it ends too.
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, port)
        Dim stopped As New Threading.ManualResetEvent(False)
        Dim back As New Threading.Thread(Sub()
                                             ' WaitOne returns True if the test sets the event
                                             ' within 12 seconds, and the thread then exits
                                             ' without ever listening.
                                             If stopped.WaitOne(12000) Then Return
                                             listener.Start()
                                             Try
                                                 Do
                                                     Dim client As Net.Sockets.TcpClient = listener.AcceptTcpClient()
                                                     Dim server As New Net.Sockets.TcpClient("127.0.0.1", 3306)
                                                     Threading.Tasks.Task.Run(Sub() client.GetStream().CopyTo(server.GetStream()))
                                                     Threading.Tasks.Task.Run(Sub() server.GetStream().CopyTo(client.GetStream()))
                                                 Loop
                                             Catch ex As Exception
                                             End Try
                                         End Sub) With {.IsBackground = True}
        back.Start()
        Try
            ' Starting at True means the assertion below proves that connect itself returned
            ' False.
            Dim result As Boolean = True
            Dim shown As List(Of String) = Answering(Sub() result = New conn().connect())
            Assert.False(result)
            Assert.Contains(shown, Function(s) s.StartsWith("Connection Error: Connection failed: ") AndAlso s.EndsWith("Click RETRY to try again or CANCEL to stop."))
        Finally
            ' The event is set first so a thread still waiting exits, and Stop ends an accept loop
            ' that has already started.
            stopped.Set()
            listener.Stop()
        End Try
    End Sub

End Class
