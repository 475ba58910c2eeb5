' The start behind the licence check: the login window lets the seeded user in and refuses a wrong password.
Public Class LoginFormTests

    <Fact>
    Public Sub Login_RefusesAWrongPasswordAndLetsTheUserIn()
        TestDatabase.Use()
        Using f As New FreightUI.LoginForm
            f.Show()
            Ctl(Of TextBox)(f, "txtUsername").Text = "admin"
            Ctl(Of TextBox)(f, "txtPassword").Text = "wrong"
            Dim shown As List(Of String) = Answering(Sub() Click(f, "btnLogin"))
            ' A wrong password must produce exactly this one message and no visible main window.
            Assert.Equal({"Login: Invalid username/password, please try again"}, shown)
            Assert.False(MainWindowShown())

            Ctl(Of TextBox)(f, "txtPassword").Text = "admin"
            Answering(Sub() Click(f, "btnLogin"))
            Assert.True(MainWindowShown())
            ' On success the login form is hidden rather than closed, while the main window
            ' becomes visible.
            Assert.False(f.Visible)
        End Using
        ' The main window outlives the login form, so it is disposed inside Answering, which deals
        ' with any message it raises; ToList copies OpenForms before disposing changes that
        ' collection.
        Answering(Sub()
                      For Each m As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) TypeOf x Is FreightUI.MainForm1).ToList()
                          m.Dispose()
                      Next
                  End Sub)
        Settling()
    End Sub

    Private Function MainWindowShown() As Boolean
        Return Application.OpenForms.Cast(Of Form).Any(Function(x) TypeOf x Is FreightUI.MainForm1 AndAlso x.Visible)
    End Function

End Class
