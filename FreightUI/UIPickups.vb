''' <summary>
''' Empty form class for pickups, with no members of its own.
''' </summary>
Public Class UIPickups

End Class
