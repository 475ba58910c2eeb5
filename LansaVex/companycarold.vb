''' <summary>
''' Holds one car record as plain settable fields: an id, chassis text, registration, a company-car
''' flag and the linked employee, marked serializable. Registration is stored upper-cased and
''' upper-cased again when read.
''' </summary>
<Serializable>
Public Class companycarold

    Private _carID As Integer
    Private _chasis As String
    Private _reg As String
    Private _companycar As Boolean
    Private _employee As employee

    Public Property Employee() As employee
        Get
            Return _employee
        End Get
        Set(value As employee)
            _employee = value
        End Set
    End Property

    Public Property carID() As Integer
        Get
            Return _carID
        End Get
        Set(value As Integer)
            _carID = value
        End Set
    End Property

    Public Property Chasis() As String
        Get
            Return _chasis
        End Get
        Set(value As String)
            _chasis = value
        End Set
    End Property

    Public Property Companycar() As Boolean
        Get
            Return _companycar
        End Get
        Set(value As Boolean)
            _companycar = value
        End Set
    End Property

    Public Property Reg() As String
        Get
            ' Reading before any set returns an empty string, because _reg starts as Nothing.
            Return (If(_reg, String.Empty).ToUpper)
        End Get
        Set(ByVal value As String)
            ' Upper-casing here uses the current culture; a Nothing value would raise
            ' NullReferenceException, because ToUpper is called on it directly.
            _reg = value.ToUpper
        End Set

    End Property


End Class
