''' <summary>
''' Empty class whose only member is a parameterless constructor.
''' </summary>
Public Class myEncryption
    Public Sub New()

    End Sub
End Class
