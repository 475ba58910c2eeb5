' Lists the application's companies and lets the user pick one by clicking a row, which stores
' that row's database name. On load it also reads host, port, username and password from the
' datasource settings file into fields. On save it rewrites the file with those values plus the
' chosen database, then fills the main form's title and labels from the selected company and
' closes. Load has to run before save so the fields hold the file's values.
Imports LansaVex
Imports System.Text
Imports System.Xml
Imports System.Xml.XPath

Public Class UICompanies
    ''' <summary>
    ''' Set only by a row click in lstVw_Click; it is the value that save writes in place of what
    ''' the file held.
    ''' </summary>
    Dim Database As String

    Dim datasource As String
    ''' <summary>
    ''' Host, port, username and password are read by loaddatasource and written back unchanged by
    ''' SaveXmlconn.
    ''' </summary>
    Dim host As String
    Dim port As String
    Dim username As String
    Dim password As String
    Private Sub UICompanies_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The list is filled first, then the settings are read into the fields.
        Call load_companies()
        Call loaddatasource()
    End Sub

    Private Sub load_companies()
        ' This instance is used only to call selectAppCompanies, and the loop variable then reuses
        ' it.
        Dim mcompany As New company
        Dim arCompanies As ArrayList
        Dim mItem As ListViewItem
        Me.lstVw.Items.Clear()
        arCompanies = mcompany.selectAppCompanies
        For Each mcompany In arCompanies
            mItem = New ListViewItem(mcompany.name.ToString)
            ' Subitem order matters: lstVw_Click reads SubItems(2) as the database name.
            mItem.SubItems.Add(mcompany.companyid)
            mItem.SubItems.Add(mcompany.database)
            mItem.Tag = mcompany
            Me.lstVw.Items.Add(mItem)
        Next
    End Sub

    Private Sub btnNewCompany_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewCompany.Click
    End Sub

    ''' <summary>
    ''' Any exception is shown and the form stays open.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' SaveXmlconn shows its own message and returns False on failure, so the main form is
            ' left unchanged.
            If Not SaveXmlconn() Then Return
            Dim mCompany As New company
            ' The company returned by SelectCompany replaces the blank instance and supplies the
            ' label values.
            mCompany = mCompany.SelectCompany
            MainForm1.Text = mCompany.name & " - Obbevel Freight Office"
            MainForm1.lblCompanyName.Text = mCompany.name
            MainForm1.lblAddress.Text = mCompany.address
            MainForm1.lblCity.Text = mCompany.city
            MainForm1.lblPhone.Text = mCompany.phone
            MainForm1.tslblUsername.Text = myUserFullName
            Me.Close()
            StartPage.Activate()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Select Company")
        End Try
    End Sub

    Private Sub loaddatasource()
        Try
            ' This is the same file that SaveXmlconn overwrites.
            Dim xmlDoc As New XPathDocument(AppDir & "\SFO\datasource.mgf")
            Dim xmlnav As XPathNavigator
            xmlnav = xmlDoc.CreateNavigator
            Dim xmlnod As XPathNodeIterator
            xmlnod = xmlnav.Select("Datasource")
            While xmlnod.MoveNext
                datasource = xmlnod.Current.Name & " : " & xmlnod.Current.Value
            End While
            Dim settings9 As New XmlDocument
            ' The current node's markup is parsed again into an XmlDocument so its children can be
            ' read by element name, with FirstChild as the Datasource element.
            settings9.LoadXml(xmlnod.Current.OuterXml)
            Dim nodeRoot = settings9.FirstChild
            port = nodeRoot("Port").InnerText
            host = nodeRoot("Host").InnerText
            username = nodeRoot("Username").InnerText
            ' The password is kept decoded in memory, and SaveXmlconn passes it through
            ' regAccess.Encrypt again when writing.
            password = regAccess.Decrypt(nodeRoot("Password").InnerText)
        Catch ex As Exception
        End Try
    End Sub

    Private Function SaveXmlconn() As Boolean
        Dim mconn As New conn()
        Dim writer As XmlWriter = Nothing

        Try
            Dim settings As XmlWriterSettings
            settings = New XmlWriterSettings
            Dim encodeDoc As New UnicodeEncoding()
            settings.Indent = True
            settings.NewLineOnAttributes = True

            ' XmlWriter.Create replaces any existing file at this path.
            writer = XmlWriter.Create(AppDir & "\SFO\datasource.mgf", settings)

            writer.WriteStartDocument()
            writer.WriteStartElement("Datasource")
            writer.WriteStartElement("Host", "")
            writer.WriteString(host)
            writer.WriteEndElement()
            writer.WriteStartElement("Database", "")
            writer.WriteString(Database)
            writer.WriteEndElement()
            writer.WriteStartElement("Port", "")
            writer.WriteString(port)
            writer.WriteEndElement()
            writer.WriteStartElement("Username", "")
            writer.WriteString(username)
            writer.WriteEndElement()
            writer.WriteStartElement("Password", "")
            writer.WriteString(regAccess.Encrypt(password))
            writer.WriteEndElement()
            ' ConnectionSource is always written as XMLFile; the reader above looks up children by
            ' name, so element order is not relied on.
            writer.WriteStartElement("ConnectionSource", "")
            writer.WriteString("XMLFile")
            writer.WriteEndElement()
            writer.WriteEndElement()
            writer.WriteEndDocument()
            writer.Close()
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Saving XML Settings")
            Return False
        Finally
            ' This closes the writer when an exception stops writing before the Close inside Try.
            If writer IsNot Nothing Then writer.Close()
        End Try
    End Function


    ''' <summary>
    ''' Save is enabled on any click. With no selection, Item(0) throws and the error is ignored, so
    ''' Database keeps its previous value.
    ''' </summary>
    Private Sub lstVw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstVw.Click
        btnSave.Enabled = True
        Try
            With Me.lstVw.SelectedItems.Item(0)
                Database = .SubItems(2).Text
            End With
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub
End Class
