''' <summary>
''' Handler signature that takes the sender and a ChildValueUpdateEventArgs, returning nothing.
''' </summary>
Public Delegate Sub ChildValueUpdateEventHandler(ByVal sender As Object, ByVal e As ChildValueUpdateEventArgs)
