' Edits and stores database connection settings for three targets: the main source, a remote
' source and a document source. On load, the main fields are filled from the datasource.mgf XML
' file. Each main field's TextChanged handler copies its value into the matching remote and
' document fields, so loading also fills those copies. Save writes every group back to the same
' file and closes the form only if the write succeeded, while the test links check one group's
' values at a time.
Imports LansaVex.regAccess
Imports LansaVex
Imports System.Xml
Imports System.Text
Public Class UIDataConnection

    Public mydir As String = "C:\Program Files\Windows NT"

    ''' <summary>
    ''' Shows the local settings in use, from datasource.mgf; without a readable file the defaults stay.
    ''' </summary>
    Private Sub UIDataConnection_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fields are filled in order, so if an element is missing, its indexer returns Nothing and
        ' InnerText throws; fields set before that point keep the file's values and later ones
        ' keep whatever they held.
        Try
            Dim doc As New XmlDocument
            doc.Load(ModMain.AppDir & "\SFO\datasource.mgf")
            Dim ds As XmlNode = doc.SelectSingleNode("/Datasource")
            ' Assigning txtAddress fires txtAddress_TextChanged, which copies the host into the
            ' remote and document host fields; the same cascade happens for the database, port,
            ' username and password below.
            txtAddress.Text = ds("Host").InnerText
            txtDatabase.Text = ds("Database").InnerText
            txtPort.Text = ds("Port").InnerText
            txtUsername.Text = ds("Username").InnerText
            txtPassword.Text = Decrypt(ds("Password").InnerText)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub lkbTestConnection_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lkbTestConnection.LinkClicked
        Dim dc As New LansaVex.conn
        ' Tests only the main group's values as they are now on screen, without saving them.
        If dc.Test_connect(txtAddress.Text, txtDatabase.Text, txtUsername.Text, txtPassword.Text, txtPort.Text) Then
            MessageBox.Show("Connection Successfull", "Connection Successfull", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("Invalid Connection Details" & vbCrLf & "Connection Error", "Invalid Details", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    ''' <summary>
    ''' Overwrites datasource.mgf with the current field values and returns True on success; on any
    ''' exception it closes the writer, shows the message and returns False.
    ''' </summary>
    Private Function SaveXmlconn() As Boolean
        Dim dc As New LansaVex.conn
        Dim writer As XmlWriter = Nothing
        Try
            Dim settings As XmlWriterSettings = New XmlWriterSettings()
            Dim uniencoding As UnicodeEncoding = New UnicodeEncoding()
            settings.Indent = True
            settings.NewLineOnAttributes = True
            writer = XmlWriter.Create(ModMain.AppDir & "\SFO\datasource.mgf", settings)
            writer.WriteStartDocument()
            writer.WriteStartElement("Datasource")
            ' The empty namespace argument writes each child element without a namespace, matching
            ' the plain names that UIDataConnection_Load selects.
            writer.WriteStartElement("Host", "")
            writer.WriteString(txtAddress.Text)
            writer.WriteEndElement()
            writer.WriteStartElement("Database", "")
            writer.WriteString(txtDatabase.Text)
            writer.WriteEndElement()
            writer.WriteStartElement("Port", "")
            writer.WriteString(txtPort.Text)
            writer.WriteEndElement()
            writer.WriteStartElement("Username", "")
            writer.WriteString(txtUsername.Text)
            writer.WriteEndElement()
            writer.WriteStartElement("Password", "")
            writer.WriteString(Encrypt(txtPassword.Text))
            writer.WriteEndElement()
            writer.WriteStartElement("ConnectionSource", "")
            ' The same radio-button choice is written into all three groups, so they always share
            ' one ConnectionSource value.
            writer.WriteString(IIf(rbXML.Checked = True, "XMLFile", "Registry"))
            writer.WriteEndElement()

            ' RemoteDatasource is opened while Datasource is still open and is never ended
            ' explicitly, so it is written as the last child of Datasource; WriteEndDocument
            ' closes it later.
            writer.WriteStartElement("RemoteDatasource")
            writer.WriteStartElement("Host", "")
            writer.WriteString(txtremotehost.Text)
            writer.WriteEndElement()
            writer.WriteStartElement("Database", "")
            writer.WriteString(txtRemoteDatabase.Text)
            writer.WriteEndElement()
            writer.WriteStartElement("Port", "")
            writer.WriteString(txtRemotePort.Text)
            writer.WriteEndElement()
            writer.WriteStartElement("Username", "")
            writer.WriteString(txtRemoteUsername.Text)
            writer.WriteEndElement()
            writer.WriteStartElement("Password", "")
            writer.WriteString(Encrypt(txtRemotePassword.Text))
            writer.WriteEndElement()
            writer.WriteStartElement("ConnectionSource", "")
            writer.WriteString(IIf(rbXML.Checked = True, "XMLFile", "Registry"))
            writer.WriteEndElement()


            ' The document group is written only when its database name has more than three
            ' characters: "docs" (4) is saved and "doc" (3) is not. When it is saved, it is nested
            ' inside RemoteDatasource.
            If txtDocDB.TextLength > 3 Then
                writer.WriteStartElement("DocumentDatasource")
                writer.WriteStartElement("Host", "")
                writer.WriteString(txtDochost.Text)
                writer.WriteEndElement()
                writer.WriteStartElement("Database", "")
                writer.WriteString(txtDocDB.Text)
                writer.WriteEndElement()
                writer.WriteStartElement("Port", "")
                writer.WriteString(txtDocPort.Text)
                writer.WriteEndElement()
                writer.WriteStartElement("Username", "")
                writer.WriteString(txtDocUsername.Text)
                writer.WriteEndElement()
                writer.WriteStartElement("Password", "")
                writer.WriteString(Encrypt(txtDocPassword.Text))
                writer.WriteEndElement()
                writer.WriteStartElement("ConnectionSource", "")
                writer.WriteString(IIf(rbXML.Checked = True, "XMLFile", "Registry"))
                writer.WriteEndElement()
            End If
            ' WriteEndDocument closes every element still open (any DocumentDatasource, then
            ' RemoteDatasource, then Datasource) before Close flushes the file.
            writer.WriteEndDocument()
            writer.Close()
            Return True
        Catch ex As Exception
            ' Closing here releases the file handle after a failed write.
            If writer IsNot Nothing Then writer.Close()
            MsgBox(ex.Message, MsgBoxStyle.Information, "Saving XML Settings")
            Return False
        End Try
    End Function

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            Dim dc As New LansaVex.conn
            ' If the save fails, SaveXmlconn has already shown the error, and the form stays open
            ' so the values can be corrected.
            If SaveXmlconn() = True Then
                MsgBox("xmlsaved connections")
                ' The flag is set only after a successful write and before the form closes.
                dbchanged = True
                Me.Close()
            End If
        Catch ex As Exception

        End Try

    End Sub
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub lkbClear_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lkbClear.LinkClicked
        ' Address and database are left alone; clearing these three fields also clears their
        ' remote and document copies through the TextChanged handlers.
        txtUsername.Text = ""
        txtPassword.Text = ""
        txtPort.Text = ""
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub lbltextRemote_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lbltextRemote.LinkClicked
        Dim dc As New LansaVex.conn
        ' The remote group goes through Test_connect_Remote, while the main and document groups
        ' use Test_connect.
        If dc.Test_connect_Remote(txtremotehost.Text, txtRemoteDatabase.Text, txtRemoteUsername.Text, txtRemotePassword.Text, txtRemotePort.Text) Then
            MessageBox.Show("Connection Successfull", "Connection Successfull", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("Invalid Remote Connection Details" & vbCrLf & "Connection Error", "Invalid Details", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub tmrSaving_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSaving.Tick

    End Sub

    Private Sub txtAddress_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAddress.TextChanged
        ' Each edit of the main field overwrites any separate value typed into the remote or
        ' document host, so those must be edited after the main field.
        txtremotehost.Text = txtAddress.Text
        txtDochost.Text = txtAddress.Text
    End Sub

    Private Sub txtDatabase_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDatabase.TextChanged
        ' Only the remote database is synced; the document database is left for separate entry
        ' because it decides whether the document group is saved at all.
        txtRemoteDatabase.Text = txtDatabase.Text
    End Sub

    Private Sub txtPort_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPort.TextChanged
        txtRemotePort.Text = txtPort.Text
        txtDocPort.Text = txtPort.Text
    End Sub

    Private Sub txtUsername_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUsername.TextChanged
        txtRemoteUsername.Text = txtUsername.Text
        txtDocUsername.Text = txtUsername.Text
    End Sub

    Private Sub txtPassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPassword.TextChanged
        txtRemotePassword.Text = txtPassword.Text
        txtDocPassword.Text = txtPassword.Text
    End Sub

    Private Sub lnkDocTest_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkDocTest.LinkClicked
        Dim dc As New LansaVex.conn
        ' Tests the document group's own fields, which may differ from the main group if they were
        ' edited after the main fields.
        If dc.Test_connect(txtDochost.Text, txtDocDB.Text, txtDocUsername.Text, txtDocPassword.Text, txtDocPort.Text) Then
            MessageBox.Show("Document Connection Successfull", "Connection Successfull", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            MessageBox.Show("Invalid Connection Details" & vbCrLf & "Connection Error", "Invalid Details", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub
End Class
