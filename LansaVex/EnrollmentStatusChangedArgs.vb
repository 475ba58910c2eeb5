''' <summary>
''' Event data that carries one flag, fixed at construction, telling handlers whether enrollment has
''' started.
''' </summary>
Public Class EnrollmentStatusChangedArgs
    Inherits EventArgs
    Private _Enroll_intialized As Boolean
    Public ReadOnly Property EnrollIntialized As Boolean
        Get
            Return _Enroll_intialized
        End Get
    End Property
    Public Sub New(pstarted As Boolean)
        Me._Enroll_intialized = pstarted
    End Sub
End Class
