' Maps an employee's secondary, higher and exam qualifications between in-memory objects and MySQL
' stored procedures and queries. Each of the three classes holds one record's fields and also has
' instance methods that save or read lists of such records. A caller typically builds a list of
' instances and calls Add or Edit on any instance, passing an open connection and a transaction
' that it owns. The add and edit methods run one command per list item inside that transaction and
' never commit it. The select methods instead open a connection through connect(), read every row
' for the instance's Employeeid into an ArrayList and close the connection in Finally. Errors are
' shown with MsgBox and turned into a False or Nothing result rather than thrown.
Imports MySql.Data.MySqlClient
''' <summary>
''' Holds one secondary-school record, and the same type serves both as a data row and as the object
''' that saves and loads those rows.
''' </summary>
Public Class SecondaryEducationValueUpdatedEventArgs : Inherits EventArgs

    Private _secondaryschool As String
    Private _fromdate, _todate As Date
    Private _secondaryqulification, _secondarygrade, _employeeid As String
    Private _id As Integer
    ''' <summary>
    ''' Neither constructor sets this field, so it stays 0 unless Createdby is assigned before Add
    ''' or Edit reads it.
    ''' </summary>
    Private _createdby As Integer

    ''' <summary>
    ''' The select method uses this to turn a reader row into an object. pemployeeid and pid default
    ''' to an empty string and 0 for records that have not been saved yet.
    ''' </summary>
    Public Sub New(ByVal psecondaryschool As String, pfromdate As Date, ptodate As Date, ByVal psecondaryquali As String, ByVal psecondarygrade As String, Optional ByVal pemployeeid As String = "", Optional ByVal pid As Integer = 0)
        _secondaryschool = psecondaryschool
        _fromdate = pfromdate
        _todate = ptodate
        _secondarygrade = psecondarygrade
        _secondaryqulification = psecondaryquali
        _employeeid = pemployeeid
        _id = pid
    End Sub
    Public Sub New()

    End Sub

    Public Property Employeeid() As String
        Get
            Return _employeeid
        End Get
        Set(ByVal value As String)
            _employeeid = value
        End Set
    End Property
    ''' <summary>
    ''' Exposes the Integer field as Short. Because Nothing for an Integer is 0, both getter
    ''' branches return _id unchanged. The value is narrowed to Short on the way out, so it has to
    ''' lie between -32768 and 32767.
    ''' </summary>
    Public Property Id As Short
        Get
            If _id = Nothing Then
                Return Nothing
            Else
                Return _id
            End If
        End Get
        Set(ByVal value As Short)
            _id = value
        End Set
    End Property
    Public Property Secondaryschool() As String
        Get
            Return _secondaryschool
        End Get
        Set(ByVal value As String)
            _secondaryschool = value
        End Set
    End Property

    Public Property Fromdate() As Date
        Get
            Return _fromdate
        End Get
        Set(ByVal value As Date)
            _fromdate = value
        End Set
    End Property

    Public Property Todate() As Date
        Get
            Return _todate
        End Get
        Set(ByVal value As Date)
            _todate = value
        End Set
    End Property

    Public Property Secondaryqulification() As String
        Get
            Return _secondaryqulification
        End Get
        Set(ByVal value As String)
            _secondaryqulification = value
        End Set
    End Property

    Public Property Secondarygrade() As String
        Get
            Return _secondarygrade
        End Get
        Set(ByVal value As String)
            _secondarygrade = value
        End Set
    End Property
    Public Property Createdby As Integer
        Get
            Return _createdby
        End Get
        Set(value As Integer)
            _createdby = value
        End Set
    End Property
    ''' <summary>
    ''' Inserts every item of lst through the Addsecondaryeducation procedure, with one command per
    ''' item, all enlisted in the caller's transaction. The employee id comes from Me, the instance
    ''' the method is called on, and not from each item, so every row is stored under that one
    ''' employee. An empty list returns True without touching the database, and committing is left
    ''' to the caller.
    ''' </summary>
    Public Function Addsecondaryducation(ByVal lst As List(Of SecondaryEducationValueUpdatedEventArgs), _cnn As MySqlConnection, _trans As MySqlTransaction) As Boolean
        Try

            For Each p As SecondaryEducationValueUpdatedEventArgs In lst
                Dim _cmd As New MySqlCommand
                With _cmd
                    .Connection = _cnn
                    .CommandType = CommandType.StoredProcedure
                    .Transaction = _trans
                    .CommandText = "Addsecondaryeducation"
                    .Parameters.AddWithValue("pemployeeid", Me.Employeeid)
                    .Parameters.AddWithValue("psecondaryschool", p.Secondaryschool)
                    .Parameters.AddWithValue("psecondaryDateFrom", p.Fromdate)
                    .Parameters.AddWithValue("psecondaryDateTo", p.Todate)
                    .Parameters.AddWithValue("psecondaryQualification", p.Secondaryqulification)
                    .Parameters.AddWithValue("psecondaryGrade", p.Secondarygrade)
                    ' The private field can be read directly here because it is visible across
                    ' instances of the same class.
                    .Parameters.AddWithValue("pcreatedby", p._createdby)
                    .ExecuteNonQuery()
                End With
                _cmd.Dispose()
            Next
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Rolling back here also undoes the rows sent earlier in the loop, so after a False
            ' result the caller must not commit or reuse _trans.
            _trans.Rollback()
            Return False
        Finally

        End Try

    End Function
    ''' <summary>
    ''' Updates each item through editsecondaryeducation, matching rows by the item's own Employeeid
    ''' and its Short Id. Unlike the add method, the employee id is taken from each item. On failure
    ''' it rolls back the caller's transaction before showing the message and returning False.
    ''' </summary>
    Public Function EditSecondary(ByVal lst As List(Of SecondaryEducationValueUpdatedEventArgs), _cnn As MySqlConnection, _trans As MySqlTransaction) As Boolean

        Try
            For Each p As SecondaryEducationValueUpdatedEventArgs In lst
                Dim _cmd As New MySqlCommand
                With _cmd
                    .Connection = _cnn
                    .CommandType = CommandType.StoredProcedure
                    .Transaction = _trans
                    .CommandText = "editsecondaryeducation"
                    .Parameters.AddWithValue("pemployeeid", p.Employeeid)
                    .Parameters.AddWithValue("pid", p.Id)
                    .Parameters.AddWithValue("psecondaryschool", p.Secondaryschool)
                    .Parameters.AddWithValue("psecondaryDateFrom", p.Fromdate)
                    .Parameters.AddWithValue("psecondaryDateTo", p.Todate)
                    .Parameters.AddWithValue("psecondaryQualification", p.Secondaryqulification)
                    .Parameters.AddWithValue("psecondaryGrade", p.Secondarygrade)
                    .Parameters.AddWithValue("pcreatedby", p._createdby)
                    .ExecuteNonQuery()
                End With
                _cmd.Dispose()
            Next
            Return True
        Catch ex As Exception
            _trans.Rollback()
            MsgBox(ex.Message)
            Return False
        Finally

        End Try

    End Function
    ''' <summary>
    ''' Loads every employeesecondaryeducation row whose employeeid equals Me.Employeeid, using a
    ''' parameterised text query rather than a procedure. It returns the filled ArrayList, which is
    ''' empty when no rows match. It returns Nothing if connect() is not True, and Nothing after
    ''' showing the message on any error.
    ''' </summary>
    Public Function selectsecondaryeducationbyemployeeid() As ArrayList
        Dim dre As MySqlDataReader
        Dim _cmd As New MySqlCommand
        Try
            If connect() = True Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from employeesecondaryeducation where employeeid=@employeeid"
                    .Parameters.AddWithValue("@employeeid", Me.Employeeid)
                    dre = .ExecuteReader
                    Dim lst As New ArrayList
                    While dre.Read = True
                        ' Reader values are Objects that are converted implicitly to the
                        ' constructor's String, Date and Integer parameters, so the argument order
                        ' must match that signature. A NULL column cannot convert, and that sends
                        ' control to the Catch.
                        Dim obj As New SecondaryEducationValueUpdatedEventArgs(dre("secondaryschool"), dre("secondaryDateFrom"), dre("secondaryDateTo"), dre("secondaryQualification"), dre("secondaryGrade"), dre("employeeid"), dre("id"))
                        lst.Add(obj)
                    End While
                    dre.Close()
                    ' Returning from inside Try still runs Finally, which closes the connection;
                    ' by then all rows have already been copied into lst.
                    Return lst
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            ' The connection is assigned only inside the connect() branch, so this check skips the
            ' close when connect() did not return True.
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        ' Reached only when connect() does not return True.
        Return Nothing
    End Function

End Class

''' <summary>
''' Holds one higher or professional qualification. School, qualification and PIN are upper-cased
''' both when stored and when read, so a value of Univ of X is returned as UNIV OF X.
''' </summary>
Public Class HigherEducationValueUpdatedEventArgs : Inherits EventArgs

    Private _higherPIN, _higherschool, _higherqulification As String
    Private _fromdate, _todate As Date
    Private _highergrade, _highersubject, _employeeid As String
    Private _id, _createdby As Integer

    ''' <summary>
    ''' Every parameter is optional so that the select method can fill only the columns it has.
    ''' pemployeeid is an Integer assigned to the String Employeeid property, so the default Nothing
    ''' becomes 0 and is stored as "0". School and qualification go straight into their fields,
    ''' skipping the setters, but the getters upper-case them on read anyway.
    ''' </summary>
    Public Sub New(Optional ByVal phigherschool As String = "", Optional ByVal pfromdate As Date = Nothing, Optional ByVal ptodate As Date = Nothing, Optional ByVal phigherquali As String = "", Optional ByVal phighergrade As String = "", Optional ByVal phighersubject As String = "", Optional ByVal pemployeeid As Integer = Nothing, Optional ByVal pid As Integer = Nothing, Optional ByVal pHigherPIN As String = "")
        _higherschool = phigherschool
        _fromdate = pfromdate
        _todate = ptodate
        _highergrade = phighergrade
        _higherqulification = phigherquali
        _highersubject = phighersubject
        Employeeid = pemployeeid
        Me.HigherPIN = pHigherPIN
        Id = pid
    End Sub
    ''' <summary>
    ''' Leaves the string fields Nothing. The getters of Higherschool, Higherqulification and
    ''' HigherPIN call ToUpper, so each needs a value assigned before it is read.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Property Higherschool() As String
        Get
            Return _higherschool.ToUpper
        End Get
        Set(ByVal value As String)
            _higherschool = value.ToUpper
        End Set
    End Property

    Public Property Fromdate() As Date
        Get
            Return _fromdate
        End Get
        Set(ByVal value As Date)
            _fromdate = value
        End Set
    End Property

    Public Property Todate() As Date
        Get
            Return _todate
        End Get
        Set(ByVal value As Date)
            _todate = value
        End Set
    End Property

    Public Property Higherqulification() As String
        Get
            Return _higherqulification.ToUpper
        End Get
        Set(ByVal value As String)
            _higherqulification = value.ToUpper
        End Set
    End Property

    Public Property Highergrade() As String
        Get
            Return _highergrade
        End Get
        Set(ByVal value As String)
            _highergrade = value
        End Set
    End Property
    Public Property Highersubject() As String
        Get
            Return _highersubject
        End Get
        Set(ByVal value As String)
            _highersubject = value
        End Set
    End Property

    Public Property Employeeid() As String
        Get
            Return _employeeid
        End Get
        Set(ByVal value As String)
            _employeeid = value
        End Set
    End Property
    Public Property Id As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property
    Public Property Createdby As Integer
        Get
            Return _createdby
        End Get
        Set(value As Integer)
            _createdby = value
        End Set
    End Property
    ''' <summary>
    ''' Upper-cased on both set and get. The constructor's default of "" keeps the field from being
    ''' Nothing.
    ''' </summary>
    Public Property HigherPIN As String
        Get
            Return _higherPIN.ToUpper
        End Get
        Set(value As String)
            _higherPIN = value.ToUpper
        End Set
    End Property

    ''' <summary>
    ''' Sends each item to addEmployeeProfession in the caller's transaction. It passes Employeeid,
    ''' institution, both dates, qualification, PIN, and Id as pQualificationID; grade, subject and
    ''' Createdby are not sent. An empty list returns True without touching the database, and any
    ''' failure rolls back _trans and returns False.
    ''' </summary>
    Public Function Addhighereducation(ByVal lst As List(Of HigherEducationValueUpdatedEventArgs), _cnn As MySqlConnection, _trans As MySqlTransaction) As Boolean
        Try

            For Each p As HigherEducationValueUpdatedEventArgs In lst
                Dim _cmd As New MySqlCommand
                With _cmd
                    .Connection = _cnn
                    .CommandType = CommandType.StoredProcedure
                    .Transaction = _trans
                    .CommandText = "addEmployeeProfession"
                    .Parameters.AddWithValue("pemployeeid", p.Employeeid)
                    .Parameters.AddWithValue("pInstitution", p.Higherschool)
                    .Parameters.AddWithValue("phigherDateFrom", p.Fromdate)
                    .Parameters.AddWithValue("phigherDateTo", p.Todate)
                    .Parameters.AddWithValue("phigherQualification", p.Higherqulification)
                    .Parameters.AddWithValue("phigherPIN", p.HigherPIN)
                    .Parameters.AddWithValue("pQualificationID", p.Id)
                    .ExecuteNonQuery()
                End With
                _cmd.Dispose()
            Next
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            _trans.Rollback()
            Return False
        Finally

        End Try

    End Function
    ''' <summary>
    ''' Removes the single qualification identified by this instance's Employeeid and Id through
    ''' DeleteEmployeeProfession. The command has no transaction, so the delete takes effect on its
    ''' own. The If has no body, so the command runs whatever connect() returns.
    ''' </summary>
    Function Deletehighereducation() As Boolean
        Dim _cmd As New MySqlCommand
        Try
            If connect() = True Then
            End If
            With _cmd
                .Connection = _cn
                .CommandType = CommandType.StoredProcedure
                .CommandText = "DeleteEmployeeProfession"
                .Parameters.AddWithValue("pemployeeid", Me.Employeeid)
                .Parameters.AddWithValue("pQualificationID", Me.Id)
                .ExecuteNonQuery()
            End With
            _cmd.Dispose()
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally

        End Try

    End Function
    ''' <summary>
    ''' Updates each item through Edithighereducation, also sending the grade, subject and creator
    ''' id that the add method leaves out. On failure it shows the message and returns False without
    ''' rolling back, so the caller decides what happens to _trans.
    ''' </summary>
    Public Function Edithighereducation(ByVal lst As List(Of HigherEducationValueUpdatedEventArgs), _cnn As MySqlConnection, _trans As MySqlTransaction) As Boolean
        Try
            For Each p As HigherEducationValueUpdatedEventArgs In lst
                Dim _cmd As New MySqlCommand
                With _cmd
                    .Connection = _cnn
                    .CommandType = CommandType.StoredProcedure
                    .Transaction = _trans
                    .CommandText = "Edithighereducation"
                    .Parameters.AddWithValue("pemployeeid", p.Employeeid)
                    .Parameters.AddWithValue("pid", p.Id)
                    .Parameters.AddWithValue("phigherschool", p.Higherschool)
                    .Parameters.AddWithValue("phigherDateFrom", p.Fromdate)
                    .Parameters.AddWithValue("phigherDateTo", p.Todate)
                    .Parameters.AddWithValue("phigherQualification", p.Higherqulification)
                    .Parameters.AddWithValue("phigherGrade", p.Highergrade)
                    .Parameters.AddWithValue("phighersubject", p.Highersubject)
                    .Parameters.AddWithValue("pcreatedby", p._createdby)
                    .ExecuteNonQuery()
                End With
                _cmd.Dispose()
            Next
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally

        End Try

    End Function

    ''' <summary>
    ''' Calls selectEmployeeProfessions for Me.Employeeid and builds one object per row. It returns
    ''' the list, or Nothing if connect() is not True, or Nothing after showing an error message.
    ''' </summary>
    Public Function selecthighereducationbyemployeeid() As ArrayList
        Dim dre As MySqlDataReader
        Dim _cmd As New MySqlCommand
        Try
            If connect() = True Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectEmployeeProfessions"
                    .Parameters.AddWithValue("pemployeeid", Me.Employeeid)
                    dre = .ExecuteReader
                    Dim lst As New ArrayList
                    While dre.Read = True
                        ' The procedure supplies a single QualificationDate, which becomes Todate.
                        ' Fromdate receives Nothing, which is Date.MinValue, and grade and subject
                        ' are empty. The employeeid column goes into the Integer constructor
                        ' parameter, so it must convert to a number.
                        Dim obj As New HigherEducationValueUpdatedEventArgs(dre("Institution"), Nothing, dre("QualificationDate"), dre("Qualification"), "", "", dre("employeeid"), dre("QualificationID"), dre("QualificationPIN"))
                        lst.Add(obj)
                    End While
                    dre.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return Nothing
    End Function

End Class
''' <summary>
''' Holds one exam record. ExamBody, Examstitle, ExamPIN and Examsplace are upper-cased on both set
''' and get.
''' </summary>
Public Class ExamsEducationValueUpdatedEventArgs : Inherits EventArgs

    Private _examsschool As String
    Private _Examsdate As Date
    Private _examstitle, _examsIndexNumber As String
    Private _examsresult As String
    Private _examsplace, _employeeid As String
    Private _id As Integer
    Private _createdby As Integer
    ''' <summary>
    ''' FromDate comes last in the parameter list and is set through its auto-property. The other
    ''' values go straight into fields, skipping the upper-casing setters, although the getters
    ''' still upper-case them. A default date of Nothing becomes Date.MinValue.
    ''' </summary>
    Public Sub New(Optional ByVal pexamsschool As String = "", Optional ByVal pdate As Date = Nothing, Optional ByVal pexamstitle As String = "", Optional ByVal pexamsIndexno As String = "", Optional ByVal pExamsResult As String = "", Optional ByVal pexamsplace As String = "", Optional ByVal pemployeeid As String = "", Optional ByVal pid As Integer = 0, Optional ByVal pFromDate As Date = Nothing)
        _examsschool = pexamsschool
        Me.FromDate = pFromDate
        _Examsdate = pdate
        _examsIndexNumber = pexamsIndexno
        _examstitle = pexamstitle
        _examsresult = pExamsResult
        _examsplace = pexamsplace
        Employeeid = pemployeeid
        Id = pid
    End Sub
    ''' <summary>
    ''' Leaves the string fields Nothing, so each upper-casing getter needs a value assigned before
    ''' it is read.
    ''' </summary>
    Public Sub New()

    End Sub
    Public Property ExamBody As String
        Get
            Return _examsschool.ToUpper
        End Get
        Set(value As String)
            _examsschool = value.ToUpper
        End Set
    End Property
    ''' <summary>
    ''' The start of the exam period. The add method sends it and the select method reads it back,
    ''' but the edit method does not send it.
    ''' </summary>
    Public Property FromDate As Date
    Public Property Examsdate() As Date
        Get
            Return _Examsdate
        End Get
        Set(ByVal value As Date)
            _Examsdate = value
        End Set
    End Property
    Public Property Examstitle() As String
        Get
            Return _examstitle.ToUpper
        End Get
        Set(ByVal value As String)
            _examstitle = value.ToUpper
        End Set
    End Property
    ''' <summary>
    ''' Backed by _examsIndexNumber. Neither the add nor the edit method sends it, and the select
    ''' method fills it with an empty string.
    ''' </summary>
    Public Property ExamPIN() As String
        Get
            Return _examsIndexNumber.ToUpper
        End Get
        Set(ByVal value As String)
            _examsIndexNumber = value.ToUpper
        End Set
    End Property
    Public Property Examsresult() As String
        Get
            Return _examsresult
        End Get
        Set(ByVal value As String)
            _examsresult = value
        End Set
    End Property
    Public Property Examsplace() As String
        Get
            Return _examsplace.ToUpper
        End Get
        Set(ByVal value As String)
            _examsplace = value.ToUpper
        End Set
    End Property

    Public Property Employeeid() As String
        Get
            Return _employeeid
        End Get
        Set(ByVal value As String)
            _employeeid = value
        End Set
    End Property
    Public Property Id As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            _id = value
        End Set
    End Property
    Public Property Createdby As Integer
        Get
            Return _createdby
        End Get
        Set(value As Integer)
            _createdby = value
        End Set
    End Property

    ''' <summary>
    ''' Sends each item to addEmployeeAcademics in the caller's transaction. It passes Employeeid,
    ''' ExamBody, Examsdate, Examstitle, FromDate, Examsresult, and Id as pExamID; ExamPIN,
    ''' Examsplace and Createdby are not sent. A failure rolls back _trans and returns False, and a
    ''' success leaves the commit to the caller.
    ''' </summary>
    Public Function Addexamseducation(ByVal lst As List(Of ExamsEducationValueUpdatedEventArgs), _cnn As MySqlConnection, _trans As MySqlTransaction) As Boolean
        Try

            For Each p As ExamsEducationValueUpdatedEventArgs In lst
                Dim _cmd As New MySqlCommand
                With _cmd
                    .Connection = _cnn
                    .CommandType = CommandType.StoredProcedure
                    .Transaction = _trans
                    .CommandText = "addEmployeeAcademics"
                    .Parameters.AddWithValue("pEmployeeid", p.Employeeid)
                    .Parameters.AddWithValue("pExamBody", p.ExamBody)
                    .Parameters.AddWithValue("pExamdate", p.Examsdate)
                    .Parameters.AddWithValue("pExamtitle", p.Examstitle)
                    .Parameters.AddWithValue("pFromDate", p.FromDate)
                    .Parameters.AddWithValue("pExamResult", p.Examsresult)
                    .Parameters.AddWithValue("pExamID", p.Id)
                    .ExecuteNonQuery()
                End With
                _cmd.Dispose()
            Next
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            _trans.Rollback()
            Return False
        Finally

        End Try

    End Function
    ''' <summary>
    ''' Deletes the exam identified by this instance's Employeeid and Id through
    ''' DeleteAcademicQualification, outside any transaction. As in Deletehighereducation, the
    ''' command runs whatever connect() returns.
    ''' </summary>
    Function DeleteAcademicQualification() As Boolean
        Dim _cmd As New MySqlCommand
        Try
            If connect() = True Then
            End If
            With _cmd
                .Connection = _cn
                .CommandType = CommandType.StoredProcedure
                .CommandText = "DeleteAcademicQualification"
                .Parameters.AddWithValue("pemployeeid", Me.Employeeid)
                .Parameters.AddWithValue("pExamID", Me.Id)
                .ExecuteNonQuery()
            End With
            _cmd.Dispose()
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally

        End Try

    End Function
    ''' <summary>
    ''' Updates each item through editexamseducation, sending Examsplace and Createdby but not
    ''' FromDate, so this method does not write a changed FromDate. On failure it shows the message
    ''' and returns False without touching _trans.
    ''' </summary>
    Public Function Editexamseducation(ByVal lst As List(Of ExamsEducationValueUpdatedEventArgs), _cnn As MySqlConnection, _trans As MySqlTransaction) As Boolean
        Try
            For Each p As ExamsEducationValueUpdatedEventArgs In lst
                Dim _cmd As New MySqlCommand
                With _cmd
                    .Connection = _cnn
                    .CommandType = CommandType.StoredProcedure
                    .Transaction = _trans
                    .CommandText = "editexamseducation"
                    .Parameters.AddWithValue("pid", p.Id)
                    .Parameters.AddWithValue("pEmployeeid", p.Employeeid)
                    .Parameters.AddWithValue("pExamsschool", p.ExamBody)
                    .Parameters.AddWithValue("pExamsdate", p.Examsdate)
                    .Parameters.AddWithValue("pExamstitle", p.Examstitle)
                    .Parameters.AddWithValue("pExamsresult", p.Examsresult)
                    .Parameters.AddWithValue("pExamsplace", p.Examsplace)
                    .Parameters.AddWithValue("pcreatedby", p.Createdby)
                    .ExecuteNonQuery()
                End With
                _cmd.Dispose()
            Next
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally

        End Try

    End Function

    ''' <summary>
    ''' Reads selectEmployeeExams for Me.Employeeid, and the employee id comes back in the
    ''' AcademicEmployeeID column. It returns the list, or Nothing if connect() is not True, or
    ''' Nothing after showing an error message.
    ''' </summary>
    Public Function selectexamseducationbyemployeeid() As ArrayList
        Dim dre As MySqlDataReader
        Dim _cmd As New MySqlCommand
        Try
            If connect() = True Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectEmployeeExams"
                    .Parameters.AddWithValue("pemployeeid", Me.Employeeid)
                    dre = .ExecuteReader
                    Dim lst As New ArrayList
                    While dre.Read = True
                        ' Arguments follow the constructor's order: the two empty strings fill the
                        ' index number and the place, which this procedure does not return, and
                        ' FromDate is passed last.
                        Dim obj As New ExamsEducationValueUpdatedEventArgs(dre("ExamBody"), dre("Examdate"), dre("Examtitle"), "", dre("ExamResult"), "", dre("AcademicEmployeeID"), dre("ExamID"), dre("FromDate"))
                        lst.Add(obj)
                    End While
                    dre.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            ' Runs on every path, including after the Return inside Try, so the rows are already
            ' in the list when the connection closes.
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        Return Nothing
    End Function

End Class
