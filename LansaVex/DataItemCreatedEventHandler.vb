''' <summary>
''' Handler signature that takes only a String item, with no sender argument.
''' </summary>
Public Delegate Sub DataItemCreatedEventHandler(ByVal Item As String)
