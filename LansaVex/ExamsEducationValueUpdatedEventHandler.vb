''' <summary>
''' Handler signature that takes the sender and an ExamsEducationValueUpdatedEventArgs, returning
''' nothing.
''' </summary>
Public Delegate Sub ExamsEducationValueUpdatedEventHandler(ByVal sender As Object, ByVal e As ExamsEducationValueUpdatedEventArgs)
