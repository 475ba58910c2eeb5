Imports System.Xml
' The first-run connection screen: Save writes the program's settings file with the password encrypted.
Public Class DataConnectionFormTests

    <Fact>
    Public Sub UIDataConnection_SavesTheSettingsFileWithThePasswordEncrypted()
        TestDatabase.Use()
        Dim appDir As Reflection.FieldInfo = GetType(FreightUI.MainForm1).Assembly.GetType("FreightUI.ModMain").GetField("AppDir")
        Dim before As Object = appDir.GetValue(Nothing)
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
            Assert.Equal("s3cret", regAccess.Decrypt(local("Password").InnerText))
        Finally
            appDir.SetValue(Nothing, before)
            Directory.Delete(dir, True)
        End Try
    End Sub

End Class
