Imports System.Xml

Public Class UIWebsiteURL

    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles KryptonButton1.Click
        Try
            ' Each save overwrites site.xml with a single Website element.
            Dim writer As New XmlTextWriter(My.Application.Info.DirectoryPath & "\Data\site.xml", System.Text.Encoding.UTF8)
            With writer
                .Formatting = Formatting.Indented
                .WriteStartDocument()
                .WriteStartElement("Website")
                .WriteElementString("Name", txtSiteName.Text)
                .WriteElementString("URL", txtSiteAddress.Text)
                .WriteEndElement()
                .WriteEndDocument()
                .Flush()
                .Close()
            End With
        Catch ex As Exception
        End Try
        ' Outside the Try, so the dialog closes whether or not writing succeeded.
        Me.Close()
    End Sub
End Class
