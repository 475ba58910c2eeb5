''' <summary>
''' Handler signature that takes the sender and a ValueUpdatedEventArgs, returning nothing.
''' </summary>
Public Delegate Sub ValueUpdatedEventHandler(ByVal sender As Object, ByVal e As ValueUpdatedEventArgs)
