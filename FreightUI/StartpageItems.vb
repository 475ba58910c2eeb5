''' <summary>
''' Declares a public class with no members, state or behaviour of its own.
''' </summary>
Public Class StartpageItems

End Class
