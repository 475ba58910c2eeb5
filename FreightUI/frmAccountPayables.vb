''' <summary>
''' Declares an empty form class with no members, fields or handlers.
''' </summary>
Public Class frmAccountPayables

End Class
