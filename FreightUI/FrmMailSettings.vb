''' <summary>
''' Loads the saved SMTP and IMAP settings into the form's fields, lets the user edit them, and on
''' Apply checks the required fields and the address format before passing every value to
''' EmailSettingsModule.SaveEmailSettings. A successful save shows a confirmation and closes the
''' form. Cancel closes it without saving.
''' </summary>
Public Class FrmMailSettings

    Dim winfolder As String = Environment.SystemDirectory
    Dim IsChecked As Boolean = False

    Private Sub ButtonMailSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        ' Closes without writing anything, so edits made since Load are discarded.
        Close()
    End Sub

    ''' <summary>
    ''' Shows the settings saved last; before any save the defaults stay.
    ''' </summary>
    Private Sub FrmMailSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim s As Dictionary(Of String, Object) = EmailSettingsModule.GetEmailSettings()
        If s.Count = 0 Then Exit Sub
        ' Each of the nine keys is indexed directly, so a non-empty dictionary that lacks one of
        ' them throws a KeyNotFoundException out of Load.
        TextBoxSMTPMailServer.Text = s("smtp_server") : TextBoxSMTPOutPort.Text = s("smtp_port") : CheckBoxSMTPSSLMode.Checked = s("smtp_ssl")
        TextBoxIMAPServer.Text = s("imap_server") : TextBoxIMAPInPort.Text = s("imap_port") : CheckBoxIMAPSSLMode.Checked = s("imap_ssl")
        TextBoxUserID.Text = s("email_username") : TextBoxPassword.Text = s("email_password") : TextBoxEMailAddress.Text = s("emailaddress")
    End Sub

    Private Sub ButtonApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonApply.Click
        ' The password is the only field not trimmed, so a password of only spaces passes. The
        ' IMAP server and both ports are not checked here.
        If TextBoxSMTPMailServer.Text.Trim.Length = 0 Or TextBoxEMailAddress.Text.Trim.Length = 0 Or TextBoxUserID.Text.Trim.Length = 0 Or TextBoxPassword.Text.Length = 0 Then
            MessageBox.Show("Please Fill Setting Data Correctly.", "Mail Setting", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        ElseIf IsValidEMailAddress(TextBoxEMailAddress.Text.Trim) = False Then

            MessageBox.Show("Please Fill Correct Mail Address.", "Mail Setting", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBoxEMailAddress.SelectAll()
            TextBoxEMailAddress.Focus()
            Exit Sub
        End If

        Try
            ' CInt throws on empty or non-numeric port text. The Catch then shows the message and
            ' the form stays open with the user's input intact.
            EmailSettingsModule.SaveEmailSettings(TextBoxSMTPMailServer.Text, CInt(TextBoxSMTPOutPort.Text), CheckBoxSMTPSSLMode.Checked, TextBoxIMAPServer.Text, CInt(TextBoxIMAPInPort.Text), CheckBoxIMAPSSLMode.Checked, TextBoxUserID.Text, TextBoxPassword.Text, TextBoxEMailAddress.Text)
            MessageBox.Show("Mail Setting Saved Successfully.", "Mail Setting", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message.ToString, "Mail Setting", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            ObjClass = Nothing
        End Try
    End Sub

    Private Sub CheckBoxSSLMode_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxIMAPSSLMode.CheckedChanged
        If CheckBoxIMAPSSLMode.Checked = True Then
            ' Tracks only the IMAP SSL box. The SMTP SSL box has no handler here.
            IsChecked = True
        Else
            IsChecked = False
        End If
    End Sub

End Class
