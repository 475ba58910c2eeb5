' Logs in through the real login form, takes the visible main window from OpenForms, clicks its
' customers ribbon button and expects one visible AddClients form among the window's MDI children.
' The Finally block disposes every main window, so later tests start without one.
Imports System.Reflection
' The main window behind the login: a ribbon button opens its screen inside the window.
Public Class MainWindowTests

    <Fact>
    Public Sub RibbonCustomersButton_OpensTheClientScreenAsAChildWindow()
        TestDatabase.Use()
        Dim main As FreightUI.MainForm1 = Nothing
        Try
            Using login As New FreightUI.LoginForm
                login.Show()
                Ctl(Of TextBox)(login, "txtUsername").Text = "admin"
                Ctl(Of TextBox)(login, "txtPassword").Text = "admin"
                Answering(Sub() Click(login, "btnLogin"))
                main = Application.OpenForms.OfType(Of FreightUI.MainForm1)().Single(Function(m) m.Visible)
                Settling()
            End Using
            ' The button is a property found by reflection and held as Object, so PerformClick is
            ' called late-bound.
            Dim button As Object = GetType(FreightUI.MainForm1).GetProperty("krbtnCustomers", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(main)
            ' Settling after the click gives the child window time to open before MdiChildren is
            ' read.
            Answering(Sub() button.PerformClick())
            Settling()
            ' Assert.Single requires exactly one AddClients child and returns it.
            Dim child As Form = Assert.Single(main.MdiChildren.Where(Function(c) TypeOf c Is FreightUI.AddClients))
            Assert.True(child.Visible)
        Finally
            Answering(Sub()
                          For Each m As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) TypeOf x Is FreightUI.MainForm1).ToList()
                              m.Dispose()
                          Next
                      End Sub)
            Settling()
        End Try
    End Sub

End Class
