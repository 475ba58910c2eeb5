''' <summary>
''' Declares the class with no members or logic in its body.
''' </summary>
Public Class UIReadyForBilling

End Class
