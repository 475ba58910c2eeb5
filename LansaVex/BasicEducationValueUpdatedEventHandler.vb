''' <summary>
''' Handler signature that takes the sender and a BasicEducationValueUpdatedEventArgs, returning
''' nothing.
''' </summary>
Public Delegate Sub BasicEducationValueUpdatedEventHandler(ByVal sender As Object, ByVal e As BasicEducationValueUpdatedEventArgs)
