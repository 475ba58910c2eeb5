' Changes the password only after all three boxes are filled and both new entries agree. It then
' loads the logged-in user by myUserName and compares the stored password with the one typed. On
' success myPassword is updated, so the session holds the new value, and the boxes are cleared.
' Failures show in lblSaveResults, and exceptions show in a message box.
Imports LansaVex

''' <summary>
''' Changes the logged-in user's password (app menu): the current password must match, the new one
''' is typed twice and saved through User.resetuserpassword.
''' </summary>
Public Class ChangePassword

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        lblSaveResults.Text = ""
        If txtOldPassword.Text = "" Or txtNewPassword.Text = "" Or txtConfirmPassword.Text = "" Then
            lblSaveResults.Text = "Value Required"
            Exit Sub
        End If
        If txtNewPassword.Text <> txtConfirmPassword.Text Then
            lblSaveResults.Text = "The new passwords do not match"
            Exit Sub
        End If
        Try
            Dim usr As User = (New User).LoginUser(myUserName)
            ' A user who is not found is reported the same way as a wrong password.
            If usr Is Nothing OrElse usr.Password <> txtOldPassword.Text Then
                lblSaveResults.Text = "The current password is not correct"
                Exit Sub
            End If
            usr.Password = txtNewPassword.Text
            If usr.resetuserpassword() = True Then
                myPassword = usr.Password
                lblSaveResults.Text = "Password Changed"
                txtOldPassword.Clear()
                txtNewPassword.Clear()
                txtConfirmPassword.Clear()
            Else
                lblSaveResults.Text = "Password Not Changed"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

End Class
