''' <summary>
''' Handler signature that takes only an Integer count, with no sender argument.
''' </summary>
Public Delegate Sub CharacterCountedEventHandler(ByVal Count As Integer)
