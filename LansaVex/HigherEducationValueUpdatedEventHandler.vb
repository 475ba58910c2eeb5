''' <summary>
''' Handler signature that takes the sender and a HigherEducationValueUpdatedEventArgs, returning
''' nothing.
''' </summary>
Public Delegate Sub HigherEducationValueUpdatedEventHandler(ByVal sender As Object, ByVal e As HigherEducationValueUpdatedEventArgs)
