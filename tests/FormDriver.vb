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

    ' Runs a step and closes each message box it shows; gives their captions and texts.
    Public Function Answering(action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.GetType().Name = "MessageBoxForm" Then
                                       Dim text As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                       seen.Add(f.Text & ": " & If(text Is Nothing, "", CStr(text.GetValue(f))))
                                       f.Close()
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
End Module
