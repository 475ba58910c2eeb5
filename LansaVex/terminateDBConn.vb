' Reads the Host, Port, Database, Username and encrypted Password elements of a Datasource node in
' SFO\datasource.mgf under AppDir, closes the shared _cn if it is open, and replaces it with a
' new, unopened MySqlConnection built from those values. Any failure, such as a missing file or
' element, sets conn.CanConnect to False, shows a message and returns False.
Imports System.Xml.XPath
Imports System.Xml
Imports MySql.Data.MySqlClient
Public Class terminateDBConn
    Function XMLdisconnect() As Boolean
        Try
            Dim strng As String
            Dim doc As New XPathDocument(AppDir + "\SFO\datasource.mgf")
            Dim nav As XPathNavigator = doc.CreateNavigator()
            Dim iter As XPathNodeIterator = nav.Select("Datasource")
            ' Iterate over the selected list.
            While iter.MoveNext()
                strng = iter.Current.Name & " : " & iter.Current.Value

            End While
            Dim xdoc = New XmlDocument
            xdoc.LoadXml(iter.Current.OuterXml)
            Dim xroot As XmlNode = xdoc.FirstChild
            Dim Database As String = xroot("Database").InnerText
            Dim Port As String = xroot("Port").InnerText
            Dim Host As String = xroot("Host").InnerText
            Dim Username As String = xroot("Username").InnerText
            ' The stored password is passed through regAccess.Decrypt before it goes into the
            ' connection string.
            Dim Password As String = regAccess.Decrypt(xroot("Password").InnerText)
            If _cn IsNot Nothing AndAlso _cn.State = ConnectionState.Open Then _cn.Close()
            _cn = New MySqlConnection
            With _cn
                .ConnectionString = "Server=" & Host & ";Database=" & Database & ";Uid=" & Username & ";Pwd=" & Password & ";port=" & Port & ";"
                If _cn.State = ConnectionState.Open Then _cn.Close()

            End With
            Return True

        Catch e As Exception
            conn.CanConnect = False
            MsgBox("Cannot connect to server. " & e.Message, MsgBoxStyle.Exclamation, "XML Connection Error")
            Return False
        End Try
    End Function

End Class
