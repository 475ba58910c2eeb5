''' <summary>
''' Handler signature that takes the sender and a SecondaryEducationValueUpdatedEventArgs, returning
''' nothing.
''' </summary>
Public Delegate Sub SecondaryEducationValueUpdatedEventHandler(ByVal sender As Object, ByVal e As SecondaryEducationValueUpdatedEventArgs)
