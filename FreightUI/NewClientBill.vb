''' <summary>
''' Declares a class with no members, so it holds no state and defines no behavior.
''' </summary>
Class NewClientBill

End Class
