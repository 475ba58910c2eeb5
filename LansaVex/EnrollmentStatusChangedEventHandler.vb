''' <summary>
''' Handler signature that takes the sender and an EnrollmentStatusChangedArgs, returning nothing.
''' </summary>
Public Delegate Sub EnrollmentStatusChangedEventHandler(ByVal sender As Object, ByVal e As EnrollmentStatusChangedArgs)
