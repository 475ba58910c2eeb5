Imports System.Reflection
' Drives FreightUI's forms as a user would: reads their controls by name and clicks buttons.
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
End Module
