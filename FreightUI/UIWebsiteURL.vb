' Saves the typed site name and address as XML under the application's Data folder, then closes
' the form.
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
            ' The form stays open with the typed values, so the user can retry.
            System.Windows.Forms.MessageBox.Show(ex.Message, Me.Text, System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            Exit Sub
        End Try
        ' Outside the Try, and reached only when writing succeeded.
        Me.Close()
    End Sub
End Class
