''' <summary>
''' Two EventArgs types: one carries an Image, the other holds one employee basic-education record
''' and also writes and reads such records in MySQL. Add and edit take a list plus a connection and
''' transaction supplied by the caller. They run one stored-procedure command per list item inside
''' that transaction, and neither commits. The read goes through connect() and _cn instead, and
''' returns this instance's Employeeid records as an ArrayList. An instance therefore serves both as
''' a data row and, through Employeeid, as the context for add and read.
''' </summary>
Public Class ValueUpdatedEventArgs
    Inherits EventArgs

    Private _img As System.Drawing.Image
    Public Sub New(ByVal pImag As System.Drawing.Image)
        _img = pImag
    End Sub

    Public ReadOnly Property Img() As System.Drawing.Image
        Get
            Return _img
        End Get
    End Property

End Class


Public Class BasicEducationValueUpdatedEventArgs
    Inherits EventArgs

    Private _basicschool As String
    Private _fromdate, _todate As Date
    Private _basicqulification, _basicgrade, _employeeid As String
    Private _id As Integer
    Private _createdby As Integer
    ''' <summary>
    ''' Used by the read method to build one record per row. pemployeeid and pid are optional,
    ''' leaving Employeeid empty and the id 0 when omitted. Createdby is not set here and stays 0
    ''' until assigned.
    ''' </summary>
    Public Sub New(ByVal pbasicschool As String, ByVal pfromdate As Date, ByVal ptodate As Date,
                   ByVal pbasicquali As String, ByVal pbasicgrade As String,
                   Optional ByVal pemployeeid As String = "", Optional pid As Integer = 0)
        _basicschool = pbasicschool
        _fromdate = pfromdate
        _todate = ptodate
        _basicgrade = pbasicgrade
        _basicqulification = pbasicquali

        _employeeid = pemployeeid
        _id = pid
    End Sub
    ''' <summary>
    ''' Leaves every field at its default, so a caller can fill properties one at a time, for
    ''' example only Employeeid before calling selectbasiceducationbyemployeeid.
    ''' </summary>
    Sub New()

    End Sub
    Public Property Basicschool As String
        Get
            Return _basicschool
        End Get
        Set(ByVal value As String)
            _basicschool = value
        End Set
    End Property

    Public Property Fromdate As Date
        Get
            Return _fromdate
        End Get
        Set(ByVal value As Date)
            _fromdate = value
        End Set
    End Property

    Public Property Todate As Date
        Get
            Return _todate
        End Get
        Set(ByVal value As Date)
            _todate = value
        End Set
    End Property

    Public Property Basicqulification As String
        Get
            Return _basicqulification
        End Get
        Set(ByVal value As String)
            _basicqulification = value
        End Set
    End Property

    Public Property Basicgrade As String
        Get
            Return _basicgrade
        End Get
        Set(ByVal value As String)
            _basicgrade = value
        End Set
    End Property

    Public Property Employeeid As String
        Get
            Return _employeeid
        End Get
        Set(ByVal value As String)
            _employeeid = value
        End Set
    End Property

    ''' <summary>
    ''' Exposed as Short over an Integer field, so the getter narrows the value, and an id above
    ''' 32767 fails that conversion. The zero check returns the same 0 the plain Return would.
    ''' </summary>
    Public Property Id As Short
        Get
            If _id = 0 Then Return 0

            Return _id
        End Get
        Set(ByVal value As Short)
            _id = value
        End Set
    End Property

    Public Property Createdby As Integer
        Get
            Return _createdby
        End Get
        Set(ByVal value As Integer)
            _createdby = value
        End Set
    End Property


    ''' <summary>
    ''' Inserts each list item through Addbasiceducation inside the caller's transaction, using one
    ''' command per item that is disposed after use. The employee id comes from this instance's
    ''' Employeeid rather than from each item, so every row in the batch gets the same employee; the
    ''' other fields come from the item.
    ''' </summary>
    Public Function Addbasiceducation(ByVal lst As List(Of BasicEducationValueUpdatedEventArgs), ByVal _cnn As MySql.Data.MySqlClient.MySqlConnection, ByVal _trans As MySql.Data.MySqlClient.MySqlTransaction) As Boolean
        Try
            For Each bsd As BasicEducationValueUpdatedEventArgs In lst
                Dim _cmdd As New MySql.Data.MySqlClient.MySqlCommand
                With _cmdd
                    .Connection = _cnn
                    .CommandType = CommandType.StoredProcedure
                    .Transaction = _trans
                    .CommandText = ("Addbasiceducation")
                    .Parameters.AddWithValue("pemployeeid", Employeeid)
                    .Parameters.AddWithValue("pbasicschool", bsd.Basicschool)
                    .Parameters.AddWithValue("pBasicDateFrom", bsd.Fromdate)
                    .Parameters.AddWithValue("pBasicDateTo", bsd.Todate)
                    .Parameters.AddWithValue("pBasicQualification", bsd.Basicqulification)
                    .Parameters.AddWithValue("pBasicGrade", bsd.Basicgrade)
                    .Parameters.AddWithValue("pcreatedby", bsd.Createdby)
                    .ExecuteNonQuery()
                End With
                _cmdd.Dispose()
            Next
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            _trans.Rollback()
            Return False
        Finally
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Updates each item by its own Employeeid and Id through editbasiceducation in the caller's
    ''' transaction. On an exception it shows the message and returns False without rolling back.
    ''' Items before the failing one stay updated in the still-open transaction.
    ''' </summary>
    Public Function Editbasiceducation(ByVal lst As List(Of BasicEducationValueUpdatedEventArgs), ByVal _cnn As MySql.Data.MySqlClient.MySqlConnection, ByVal _trans As MySql.Data.MySqlClient.MySqlTransaction) As Boolean
        Try
            For Each bsd As BasicEducationValueUpdatedEventArgs In lst
                Dim _cmdd As New MySql.Data.MySqlClient.MySqlCommand
                With _cmdd
                    .Connection = _cnn
                    .CommandType = CommandType.StoredProcedure
                    .Transaction = _trans
                    .CommandText = ("editbasiceducation")
                    .Parameters.AddWithValue("pemployeeid", bsd.Employeeid)
                    .Parameters.AddWithValue("pid", bsd.Id)
                    .Parameters.AddWithValue("pbasicschool", bsd.Basicschool)
                    .Parameters.AddWithValue("pBasicDateFrom", bsd.Fromdate)
                    .Parameters.AddWithValue("pBasicDateTo", bsd.Todate)
                    .Parameters.AddWithValue("pBasicQualification", bsd.Basicqulification)
                    .Parameters.AddWithValue("pBasicGrade", bsd.Basicgrade)
                    .Parameters.AddWithValue("pcreatedby", bsd.Createdby)
                    .ExecuteNonQuery()
                End With
                _cmdd.Dispose()
            Next
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)

            Return False
        Finally
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Reads employeebasiceducation rows for this instance's Employeeid with a parameterized text
    ''' query and wraps each row in a new record. Returns an empty ArrayList when there are no rows.
    ''' Returns Nothing when connect() fails, or after showing the message when an exception occurs.
    ''' </summary>
    Public Function selectbasiceducationbyemployeeid() As ArrayList
        Dim _dr As MySql.Data.MySqlClient.MySqlDataReader
        Dim _cmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() Then

                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = ("select * from employeebasiceducation where employeeid=@employeeid")
                    .Parameters.AddWithValue("@employeeid", Employeeid)
                    _dr = .ExecuteReader

                    Dim lstbsdedc As New ArrayList
                    While _dr.Read
                        ' Reader Objects convert implicitly to the constructor's String, Date and
                        ' Integer parameters. A DBNull in any of these columns throws, and the
                        ' method returns Nothing.
                        Dim bdedc As New BasicEducationValueUpdatedEventArgs(_dr.Item("basicschool"),
                                                                            _dr.Item("BasicDateFrom"),
                                                                            _dr.Item("BasicDateTo"),
                                                                            _dr.Item("BasicQualification"),
                                                                            _dr.Item("BasicGrade"), _dr.Item("employeeid"), _dr.Item("id"))
                        lstbsdedc.Add(bdedc)

                    End While
                    _dr.Close()

                    Return lstbsdedc
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            ' Runs after the Return inside Try as well, so the connection taken from connect() is
            ' closed whether the call succeeds or fails.
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try

        Return Nothing
    End Function

End Class
