Imports MimeKit
Imports System.Net.Security
Imports MailKit
Imports MailKit.Net.Smtp
Imports LansaVex

Module EmailSettingsModule
    ' Connection string to your MySQL database
    Private connectionString As String = LoadConnectionString()

    ' Save email settings to the database
    Public Sub SaveEmailSettings(smtpServer As String, smtpPort As Integer, smtpSSL As Boolean, imapServer As String, imapPort As Integer, imapSSL As Boolean, emailUsername As String, emailPassword As String, emailAddress As String)
        Try
            Using connection As New MySql.Data.MySqlClient.MySqlConnection(connectionString)
                connection.Open()
                ' Each save inserts a new row and never updates an old one, and GetEmailSettings
                ' reads back only the newest.
                Dim insertQuery As String = "INSERT INTO emailsettings (smtp_server, smtp_port, smtp_ssl, imap_server, imap_port, imap_ssl, email_username, email_password,emailaddress) 
                                       VALUES (@smtpServer, @smtpPort, @smtpSSL, @imapServer, @imapPort, @imapSSL, @emailUsername, @emailPassword,@emailAddress)"
                Using cmd As New MySql.Data.MySqlClient.MySqlCommand(insertQuery, connection)
                    cmd.Parameters.AddWithValue("@smtpServer", smtpServer)
                    cmd.Parameters.AddWithValue("@smtpPort", smtpPort)
                    cmd.Parameters.AddWithValue("@smtpSSL", smtpSSL)
                    cmd.Parameters.AddWithValue("@imapServer", imapServer)
                    cmd.Parameters.AddWithValue("@imapPort", imapPort)
                    cmd.Parameters.AddWithValue("@imapSSL", imapSSL)
                    cmd.Parameters.AddWithValue("@emailUsername", emailUsername)
                    cmd.Parameters.AddWithValue("@emailPassword", emailPassword)
                    cmd.Parameters.AddWithValue("@emailAddress", emailAddress)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            Console.WriteLine("Email settings saved successfully.")
        Catch ex As Exception
            ' Failures are written to the console and passed on, so the caller shows them.
            Console.WriteLine("Error saving settings: " & ex.Message)
            Throw
        End Try
    End Sub

    ' Retrieve email settings from the database
    Public Function GetEmailSettings() As Dictionary(Of String, Object)
        ' Stays empty when no row exists or the query fails (after a message), and callers treat
        ' Count = 0 as "no settings".
        Dim emailSettings As New Dictionary(Of String, Object)

        Try
            Using connection As New MySql.Data.MySqlClient.MySqlConnection(connectionString)
                connection.Open()
                ' Only the row with the highest id is used, so the most recent save always wins.
                Dim selectQuery As String = "SELECT smtp_server, smtp_port, smtp_ssl, imap_server, imap_port, imap_ssl, email_username, email_password,emailaddress FROM emailsettings ORDER BY id DESC LIMIT 1"
                Using cmd As New MySql.Data.MySqlClient.MySqlCommand(selectQuery, connection)
                    Using reader As MySql.Data.MySqlClient.MySqlDataReader = cmd.ExecuteReader()
                        If reader.Read() Then
                            emailSettings("smtp_server") = reader("smtp_server").ToString()
                            emailSettings("smtp_port") = Convert.ToInt32(reader("smtp_port"))
                            emailSettings("smtp_ssl") = Convert.ToBoolean(reader("smtp_ssl"))
                            emailSettings("imap_server") = reader("imap_server").ToString()
                            emailSettings("imap_port") = Convert.ToInt32(reader("imap_port"))
                            emailSettings("imap_ssl") = Convert.ToBoolean(reader("imap_ssl"))
                            emailSettings("email_username") = reader("email_username").ToString()
                            emailSettings("email_password") = reader("email_password").ToString()
                            ' If a later column fails to convert, the Catch below clears the
                            ' earlier keys, so callers never see Count > 0 with keys missing.
                            emailSettings("emailaddress") = reader("emailaddress").ToString()
                        End If
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' The error is shown here, so a database failure is not mistaken for having no saved
            ' settings.
            Console.WriteLine("Error retrieving settings: " & ex.Message)
            MsgBox("Error retrieving settings: " & ex.Message, MsgBoxStyle.Exclamation, "Email Settings")
            emailSettings.Clear()
        End Try

        Return emailSettings
    End Function

    ' Method to send email
    Public Sub SendEmail(toEmail As String, subject As String, body As String)
        Try
            ' Get email settings from the database
            Dim emailSettings As Dictionary(Of String, Object) = GetEmailSettings()

            ' Check if email settings exist
            If emailSettings.Count = 0 Then
                ' This exits quietly with only console output, and nothing reaches the user.
                Console.WriteLine("No email settings found.")
                Return
            End If

            ' Set SMTP settings for sending the email
            Dim smtpServer As String = emailSettings("smtp_server").ToString()
            Dim smtpPort As Integer = Convert.ToInt32(emailSettings("smtp_port"))
            Dim smtpSSL As Boolean = Convert.ToBoolean(emailSettings("smtp_ssl"))
            Dim emailUsername As String = emailSettings("email_username").ToString()
            Dim emailPassword As String = emailSettings("email_password").ToString()
            Dim emailAddress As String = emailSettings("emailaddress").ToString()

            ' Create a message
            Dim email As New MimeKit.MimeMessage()
            ' The saved email address is the sender address; the login name is used only to
            ' authenticate.
            email.From.Add(New MimeKit.MailboxAddress(MainModule.mycompanyname, emailAddress)) ' Sender email
            email.To.Add(New MimeKit.MailboxAddress("", toEmail)) ' Recipient email
            email.Subject = subject ' Email subject

            ' Set the body of the email as plain text
            Dim bodyBuilder As New MimeKit.BodyBuilder()
            bodyBuilder.TextBody = body ' Body content
            email.Body = bodyBuilder.ToMessageBody()

            ' Send the email using the SMTP client
            Using smtpClient As New MailKit.Net.Smtp.SmtpClient()
                ' Connect to the SMTP server
                Dim secureSocketOption As MailKit.Security.SecureSocketOptions
                ' The stored SSL flag selects TLS from the first byte on port 465 and STARTTLS, which
                ' upgrades a plain connection, on any other port; False sends without any encryption.
                If smtpSSL Then
                    secureSocketOption = If(smtpPort = 465, MailKit.Security.SecureSocketOptions.SslOnConnect, MailKit.Security.SecureSocketOptions.StartTls)
                Else
                    secureSocketOption = MailKit.Security.SecureSocketOptions.None
                End If

                smtpClient.Connect(smtpServer, smtpPort, secureSocketOption)

                ' Authenticate with the SMTP server using the stored credentials
                smtpClient.Authenticate(emailUsername, emailPassword)

                ' Send the email
                smtpClient.Send(email)

                ' Disconnect from the SMTP server
                smtpClient.Disconnect(True)
            End Using

            Console.WriteLine("Email sent successfully.")
        Catch ex As Exception
            ' Errors from connecting, authenticating or sending all end here and are shown, not rethrown.
            Console.WriteLine("Error sending email: " & ex.Message)
            MsgBox("Error sending email: " & ex.Message, MsgBoxStyle.Exclamation, "Send Email")
        End Try
    End Sub

    Public Sub SendEmailUsingMailKit(ByVal recipientEmail As String, ByVal reportBytes() As Byte, ByVal msg As String)
        Try

            Dim emailSettings As Dictionary(Of String, Object) = GetEmailSettings()

            ' Check if email settings exist
            If emailSettings.Count = 0 Then

                ' Returns without any message box, so the user gets no feedback when settings are
                ' missing.
                Return
            End If

            ' Set SMTP settings for sending the email
            Dim smtpServer As String = emailSettings("smtp_server").ToString()
            Dim smtpPort As Integer = Convert.ToInt32(emailSettings("smtp_port"))
            Dim smtpSSL As Boolean = Convert.ToBoolean(emailSettings("smtp_ssl"))
            Dim emailUsername As String = emailSettings("email_username").ToString()
            Dim emailPassword As String = emailSettings("email_password").ToString()
            Dim emailAddress As String = emailSettings("emailaddress").ToString()

            ' Create the message
            Dim email As New MimeKit.MimeMessage()
            ' The company name is used as the display name, and the address is the saved email
            ' address.
            email.From.Add(New MimeKit.MailboxAddress(MainModule.mycompanyname, emailAddress)) ' Set sender email
            email.To.Add(New MimeKit.MailboxAddress("Consignee", recipientEmail)) ' Set recipient email
            email.Subject = "Arrival Notice Report" ' Email subject

            ' Create the body part as plain text
            Dim textPart As New MimeKit.TextPart("plain") With {
                .Text = msg ' Plain text content
            }

            ' Create the attachment part
            Dim attachmentPart As MimeKit.MimePart = New MimeKit.MimePart("application", "pdf") With {
                .Content = New MimeKit.MimeContent(New System.IO.MemoryStream(reportBytes), MimeKit.ContentEncoding.[Default]), ' Attach byte array
                .ContentDisposition = New MimeKit.ContentDisposition(MimeKit.ContentDisposition.Attachment), ' Mark it as an attachment
                .ContentTransferEncoding = MimeKit.ContentEncoding.Base64, ' Base64 Encoding
                .FileName = "ArrivalNotice.pdf" ' Name the file as ArrivalNotice.pdf
            }

            ' Create a multipart container for both body and attachment
            Dim multipart As New MimeKit.Multipart("mixed") From {
                textPart, ' Add the text part
                attachmentPart ' Add the attachment part
            }

            ' Set the body to the multipart container
            email.Body = multipart

            ' Send the email using the SMTP client
            Using smtpClient As New MailKit.Net.Smtp.SmtpClient()
                ' Connect to the SMTP server
                ' The stored SSL flag selects TLS from the first byte on port 465 and STARTTLS on any
                ' other port; False sends without any encryption.
                Dim secureSocketOption As MailKit.Security.SecureSocketOptions
                If smtpSSL Then
                    secureSocketOption = If(smtpPort = 465, MailKit.Security.SecureSocketOptions.SslOnConnect, MailKit.Security.SecureSocketOptions.StartTls)
                Else
                    secureSocketOption = MailKit.Security.SecureSocketOptions.None
                End If

                smtpClient.Connect(smtpServer, smtpPort, secureSocketOption)

                ' Authenticate with the SMTP server using the stored credentials
                smtpClient.Authenticate(emailUsername, emailPassword)

                ' Send the email
                smtpClient.Send(email)

                ' Disconnect from the SMTP server
                smtpClient.Disconnect(True)
            End Using

            ' Success and failure are both reported through message boxes, so this is meant to be
            ' called from the UI.
            MessageBox.Show("Email sent successfully to " & recipientEmail, "Success", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("Error sending email: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Module
