Imports System.Reflection
' Drives FreightUI's forms as a user would: reads their controls by name, clicks buttons and
' answers the message boxes a step shows.
Public Module FormDriver
    Public Function Ctl(Of T As Control)(form As Form, name As String) As T
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        Dim prop As PropertyInfo = form.GetType().GetProperty(name, flags)
        If prop IsNot Nothing Then Return CType(prop.GetValue(form), T)
        Return CType(form.GetType().GetField(name, flags).GetValue(form), T)
    End Function

    Public Sub Click(form As Form, name As String)
        Ctl(Of Button)(form, name).PerformClick()
        Application.DoEvents()
    End Sub

    ' Runs a step and closes each message box it shows (answering Yes where yes is set and the
    ' box asks); gives their captions and texts.
    Public Function Answering(action As Action, Optional yes As Boolean = False) As List(Of String)
        Dim seen As New List(Of String)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType().Name = "MessageBoxForm" Then
                                       Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                       seen.Add(f.Text & ": " & If(text Is Nothing, "", CStr(text.GetValue(f))))
                                       Dim yesButton As Button = f.Controls.OfType(Of Button).FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Yes")
                                       If yes AndAlso yesButton IsNot Nothing Then yesButton.PerformClick() Else f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
            t.Dispose()
        End Try
        Return seen
    End Function

    ' Lets a window's background loads (Async handlers) finish, answering the message boxes they show,
    ' until a second passes without one; gives their captions and texts.
    Public Function Settling() As List(Of String)
        Dim seen As New List(Of String)
        For round As Integer = 1 To 20
            Dim shown As List(Of String) = Answering(Sub()
                                                         Dim ends As DateTime = DateTime.Now.AddSeconds(1)
                                                         While DateTime.Now < ends
                                                             Application.DoEvents()
                                                             Threading.Thread.Sleep(20)
                                                         End While
                                                     End Sub)
            If shown.Count = 0 Then Exit For
            seen.AddRange(shown)
        Next
        Return seen
    End Function
End Module
