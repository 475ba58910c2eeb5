' Test form for the datasource settings file at C:\SFO\datasource.mgf. xmlConn writes the settings
' as attributes of a Datasource element. xmlConn1, the writer that Button1 runs, writes them as
' child elements instead. Button2 reads the child-element layout back and shows the joined values,
' and Button3 rewrites the Username element, so both depend on xmlConn1's layout being in the
' file. Button4 shows the machine name.
Imports MySql.Data.MySqlClient

Public Class tests

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        xmlConn1()
    End Sub
    Private Sub xmlConn()
        Dim settings As New System.Xml.XmlWriterSettings
        Dim unicodee As New System.Text.UnicodeEncoding
        settings.Indent = True
        settings.NewLineOnAttributes = True
        ' The Using block disposes the writer, which flushes and closes the file even if a write
        ' throws.
        Using stringwriter As System.Xml.XmlWriter = System.Xml.XmlWriter.Create("C:\SFO\datasource.mgf", settings)
            stringwriter.WriteStartDocument()
            stringwriter.WriteStartElement("Datasource")

            stringwriter.WriteStartAttribute("Database")
            stringwriter.WriteValue("Freight")
            stringwriter.WriteEndAttribute()

            stringwriter.WriteStartAttribute("Host")
            stringwriter.WriteValue("Localhost")
            stringwriter.WriteEndAttribute()

            stringwriter.WriteStartAttribute("Port")
            ' The port is written as text, so any reader gets a string and must convert it itself.
            stringwriter.WriteValue("3307")
            stringwriter.WriteEndAttribute()

            stringwriter.WriteStartAttribute("Username")
            stringwriter.WriteValue("root")
            stringwriter.WriteEndAttribute()

            stringwriter.WriteStartAttribute("Password")
            stringwriter.WriteValue("YOUR_DB_PASSWORD")
            stringwriter.WriteEndAttribute()


            stringwriter.WriteEndElement()

            stringwriter.WriteEndDocument()
            stringwriter.Flush()
        End Using
    End Sub

    Private Sub xmlConn1()

        Dim settings As New System.Xml.XmlWriterSettings
        Dim unicodee As New System.Text.UnicodeEncoding
        settings.Indent = True
        settings.NewLineOnAttributes = True
        Dim stringwriter As System.Xml.XmlWriter = System.Xml.XmlWriter.Create("C:\SFO\datasource.mgf", settings)
        stringwriter.WriteStartDocument()
        ' Each setting becomes a child element of Datasource with text content, which is the
        ' layout that Button2_Click and updatexml read back.
        stringwriter.WriteStartElement("Datasource")

        'host
        stringwriter.WriteStartElement("Host", "")
        stringwriter.WriteString("Localhost1")
        stringwriter.WriteEndElement()

        'database
        stringwriter.WriteStartElement("Database", "")
        stringwriter.WriteString("Freight1")
        stringwriter.WriteEndElement()

        'port
        stringwriter.WriteStartElement("Port", "")
        stringwriter.WriteString("33071")
        stringwriter.WriteEndElement()

        'username
        stringwriter.WriteStartElement("Username", "")
        stringwriter.WriteString("root")
        stringwriter.WriteEndElement()

        'password
        stringwriter.WriteStartElement("Password", "")
        stringwriter.WriteString("YOUR_DB_PASSWORD")
        stringwriter.WriteEndElement()


        stringwriter.WriteEndElement()

        stringwriter.WriteEndDocument()
        stringwriter.Close()

    End Sub

    Private Sub updatexml()
        Try
            Dim xp As New System.Xml.XPath.XPathDocument("c:\sfo\datasource.mgf")
            Dim xpn As System.Xml.XPath.XPathNavigator
            xpn = xp.CreateNavigator()
            Dim nd As System.Xml.XPath.XPathNodeIterator
            ' Current is read without MoveNext, so it is still the navigator's starting node, the
            ' document root, and the whole file is copied into doc.
            nd = xpn.Select("Datasource")
            Dim doc As New System.Xml.XmlDocument
            doc.LoadXml(nd.Current.OuterXml)

            Dim nodeChanged As System.Xml.XmlNode = doc.SelectSingleNode("Datasource/Username")
            Dim t As String = nodeChanged.InnerXml
            ' Setting InnerXml parses the value as markup, so plain text with no angle brackets
            ' simply becomes the new username.
            nodeChanged.InnerXml = "velvino"
            ' Saving doc overwrites the settings file with the edited copy; the other elements
            ' stay as they were.
            doc.Save("c:\SFO\datasource.mgf")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            Dim xp As New System.Xml.XPath.XPathDocument("c:\sfo\datasource.mgf")
            Dim xpn As System.Xml.XPath.XPathNavigator
            xpn = xp.CreateNavigator()

            Dim nd As System.Xml.XPath.XPathNodeIterator
            nd = xpn.Select("Datasource")

            Dim nodename As String

            ' The loop visits each selected Datasource node, and nodename is overwritten on each
            ' pass, so it holds only the last one.
            While nd.MoveNext
                nodename = nd.Current.Name & " : " & nd.Current.Value
            End While

            'load xml into a document
            Dim doc As New System.Xml.XmlDocument
            ' doc is built from whatever node Current holds after the loop has ended.
            doc.LoadXml(nd.Current.OuterXml)

            ' Settings are looked up by child element name under doc's first node. With xmlConn's
            ' attribute layout there are no such children, so the Database lookup returns Nothing,
            ' reading InnerText throws, and the message box shows the error.
            Dim NodeList As System.Xml.XmlNode = doc.FirstChild
            Dim database As String
            Dim server As String
            Dim port As String
            Dim username As String
            Dim password As String

            database = NodeList("Database").InnerText
            port = NodeList("Port").InnerText
            server = NodeList("Host").InnerText
            username = NodeList("Username").InnerText
            password = NodeList("Password").InnerText

            ' The values are joined with no separator, so with xmlConn1's file Freight1,
            ' Localhost1 and 33071 run together, followed by the username and password.
            TextBox1.Text = database & server & port & username & password

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        updatexml()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' Shows the environment's machine name and My.Computer.Name side by side in one message.
        MsgBox("MachineName: " & System.Environment.MachineName + "VelvinoSolberia  computer name: " & My.Computer.Name)
    End Sub
End Class
