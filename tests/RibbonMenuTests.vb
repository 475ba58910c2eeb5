' These tests log in through the real login form and then drive the main window's menus. One opens
' a ribbon tab's drop-down and presses a group's button; the other follows a link in the left
' menu. Each checks that the expected screen opens as a visible MDI child. Non-public members, the
' ribbon's _popup field and LinkLabel's OnLinkClicked, are reached by reflection with the Members
' flags. Shown walks the whole control tree so that buttons and labels nested inside groups can be
' found. OnMainWindow disposes every main window in its Finally, so a failed step does not leave
' one open for the next test.
Imports System.Reflection
' The main window's menus as a user clicks them: a ribbon tab's drop-down and the left Freight Menu.
Public Class RibbonMenuTests
    ''' <summary>
    ''' Instance members of any visibility are covered, so private fields and protected methods can
    ''' be found.
    ''' </summary>
    Private Const Members As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    <Fact>
    Public Sub ShipmentTab_DropsDownAllItsGroups_AndTheLastGroupsWaybillButtonOpensTheWaybillScreen()
        OnMainWindow(Sub(main)
                         Dim ribbon As Control = Ctl(Of Control)(main, "freightRibbon")
                         Dim tab As Button = Shown(ribbon).OfType(Of Button)().Single(Function(b) b.Text = "SHIPMENT")
                         tab.PerformClick()
                         ' DoEvents lets the click's messages run so the popup is shown before it
                         ' is read.
                         Application.DoEvents()
                         Dim popup As ToolStripDropDown = ribbon.GetType().GetField("_popup", Members).GetValue(ribbon)
                         Assert.True(popup.Visible)
                         ' The popup's first item hosts a control holding the tab's groups; the
                         ' last child control is taken as the last group.
                         Dim host As Control = CType(popup.Items(0), ToolStripControlHost).Control
                         Dim lastGroup As Control = host.Controls(host.Controls.Count - 1)
                         ' The last group has to lie wholly within its host, so no group is cut
                         ' off at the right or bottom edge.
                         Assert.True(lastGroup.Right <= host.Width AndAlso lastGroup.Bottom <= host.Height)
                         Assert.Contains(Shown(lastGroup).OfType(Of Label)(), Function(l) l.Text = "Quick Reports and Letters")
                         Dim waybill As Button = Shown(lastGroup).OfType(Of Button)().Single(Function(b) b.Text = "Waybill")
                         Answering(Sub() waybill.PerformClick())
                         Settling()
                         ' Pressing a group's button closes the popup.
                         Assert.False(popup.Visible)
                         Assert.Contains(main.MdiChildren, Function(c) TypeOf c Is FreightUI.UIWaybill AndAlso c.Visible)
                     End Sub)
    End Sub

    <Fact>
    Public Sub FreightMenu_EmailAClient_OpensTheMailScreenForClients()
        OnMainWindow(Sub(main)
                         Dim menu As Control = Ctl(Of Control)(main, "ExplorerMenu")
                         Dim link As LinkLabel = menu.Controls.OfType(Of LinkLabel)().Single(Function(l) l.Text = "Email a client")
                         ' OnLinkClicked is protected, so it is invoked with the link's first
                         ' Links entry, as a mouse click on it would raise it.
                         Answering(Sub() GetType(LinkLabel).GetMethod("OnLinkClicked", Members).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))}))
                         Settling()
                         Assert.Contains(main.MdiChildren, Function(c) TypeOf c Is FreightUI.FrmSendMails AndAlso c.Visible)
                     End Sub)
    End Sub

    ''' <summary>
    ''' Depth-first and parent before children: each control is yielded, then everything beneath it,
    ''' so every descendant of parent appears once.
    ''' </summary>
    Private Shared Iterator Function Shown(parent As Control) As IEnumerable(Of Control)
        For Each c As Control In parent.Controls
            Yield c
            For Each d As Control In Shown(c)
                Yield d
            Next
        Next
    End Function

    ' Logs in as admin, runs the step on the main window, then closes it.
    Private Shared Sub OnMainWindow(act As Action(Of FreightUI.MainForm1))
        TestDatabase.Use()
        Try
            Using login As New FreightUI.LoginForm
                login.Show()
                Ctl(Of TextBox)(login, "txtUsername").Text = "admin"
                Ctl(Of TextBox)(login, "txtPassword").Text = "admin"
                Answering(Sub() Click(login, "btnLogin"))
                Settling()
            End Using
            ' Single with Visible requires exactly one visible main window once the login has
            ' settled.
            act(Application.OpenForms.OfType(Of FreightUI.MainForm1)().Single(Function(m) m.Visible))
        Finally
            ' Disposal runs inside Answering, so any box raised while the window closes is dealt
            ' with instead of blocking.
            Answering(Sub()
                          For Each m As Form In Application.OpenForms.Cast(Of Form).Where(Function(x) TypeOf x Is FreightUI.MainForm1).ToList()
                              m.Dispose()
                          Next
                      End Sub)
            Settling()
        End Try
    End Sub

End Class
