' Maps employee records between MySQL tables, views and stored procedures and in-memory employee
' objects, and reports failures in message boxes. Every data method follows one pattern: connect()
' must return True, a MySqlCommand is bound to the shared connection _cn, a procedure or SQL text
' runs, and each reader row is turned into an employee through the long positional constructor.
' The Finally blocks close _cn through cmd.Connection, so the connection is left closed after
' every call that got past connect(). addemployeeNew and editemployeeNew run the employee write
' and both education helpers on one transaction over _cn, and commit only when both helpers report
' success. Case rules live in the property setters and getters, so values come back upper- or
' lower-cased however they were supplied.
Imports MySql.Data.MySqlClient
Imports System.Globalization

''' <summary>
''' Serializing an instance also serializes every field, including the dept, location, paygrade,
''' payrollsalary, User, payroll_loan and education lists it references, so those types must be
''' serializable too. Each Select method fills new employee instances from _cn and returns them in
''' an ArrayList, or Nothing when connect fails or an error is caught. Add, edit and delete send
''' this instance's own properties.
''' </summary>
<Serializable()> _
Public Class employee


    ''' <summary>
    ''' The only backing string with an initializer. The other string fields start as Nothing and
    ''' depend on the constructor, whose string parameters default to "", before their case-changing
    ''' getters can run without throwing.
    ''' </summary>
    Private _TIN As String = ""




    ''' <summary>
    ''' Handed to the higher-education helper by addemployeeNew and editemployeeNew.
    ''' </summary>
    Public Property higherlst As List(Of HigherEducationValueUpdatedEventArgs)

    ''' <summary>
    ''' Handed to the exams helper by addemployeeNew and editemployeeNew.
    ''' </summary>
    Public Property examslst As List(Of ExamsEducationValueUpdatedEventArgs)

    Public Property childlst As List(Of ChildValueUpdateEventArgs)

    ''' <summary>
    ''' Stored and returned upper-cased. _TIN starts as "", so the getter works before any set.
    ''' String.ToUpper uses the current culture, so the stored form can depend on the machine's
    ''' regional settings.
    ''' </summary>
    Public Property TIN() As String
        Get
            ' Getter and setter both upper-case, so a value round-trips unchanged after the first
            ' set: "ab12" is stored and returned as "AB12", and setting "AB12" again stores the
            ' same text.
            Return _TIN.ToUpper()
        End Get
        Set(value As String)
            _TIN = value.ToUpper()
        End Set
    End Property

    ''' <summary>
    ''' Key for the per-record calls: selectemployeebyid with no argument, UpdateStandByEmployees,
    ''' editemployee, editemployeeNew, ApplyEmployeepaygrade, deleteemployee and SystemEmployee all
    ''' send this value. addemployee and addemployeeNew return the new id but do not store it here,
    ''' so a caller that wants to edit or delete the record just inserted must assign it first.
    ''' </summary>
    Private _employeeid As Integer
    Public Property employeeid() As Integer
        Get
            Return _employeeid
        End Get
        Set(value As Integer)
            _employeeid = value
        End Set
    End Property

    Private _address As String
    ''' <summary>
    ''' Upper-cased on set and again on get. Reading before any set throws NullReferenceException,
    ''' because _address starts as Nothing; the constructor always sets it.
    ''' </summary>
    Public Property address() As String
        Get
            Return _address.ToUpper()
        End Get
        Set(value As String)
            _address = value.ToUpper()
        End Set
    End Property
    Private _Middlename As String
    ''' <summary>
    ''' Same upper-casing rule as address.
    ''' </summary>
    Public Property Middlename() As String
        Get
            Return _Middlename.ToUpper()
        End Get
        Set(value As String)
            _Middlename = value.ToUpper()
        End Set
    End Property

    ''' <summary>
    ''' Holds the given-name part. Fullname puts it before LastName, CompleteName puts it after
    ''' LastName and a comma, and searchemployee matches it against the employeename column.
    ''' </summary>
    Private _name As String '200
    Public Property Name() As String
        Get
            Return _name.ToUpper()
        End Get
        Set(value As String)
            _name = value.ToUpper()
        End Set
    End Property

    ''' <summary>
    ''' Upper-cased like Name. addemployee and both edit methods send city.ToUpper, which matches
    ''' what the getter already returns, so the stored column is upper case either way.
    ''' </summary>
    Private _city As String
    Public Property city() As String
        Get
            Return _city.ToUpper()
        End Get
        Set(value As String)
            _city = value.ToUpper()
        End Set
    End Property

    ''' <summary>
    ''' Lower-cased on both set and get, so comparisons against this value must use lower case.
    ''' </summary>
    Private _email As String
    ''' <summary>
    ''' ToLower here uses the current culture, as ToUpper does for TIN, so the stored form can
    ''' depend on the machine's regional settings. addemployee and both edits send this lower-cased
    ''' value as pemail without further change.
    ''' </summary>
    Public Property email() As String
        Get
            Return _email.ToLower()
        End Get
        Set(ByVal value As String)
            _email = value.ToLower()
        End Set
    End Property


    ''' <summary>
    ''' Full-record readers pass the NextOfKin column to the constructor with no DBNull guard, so
    ''' that column must hold a value in every row those readers return.
    ''' </summary>
    Private _nextOfKin As String
    ''' <summary>
    ''' Lower-cased, unlike the upper-cased name fields, so a next-of-kin name reads back in lower
    ''' case.
    ''' </summary>
    Public Property NextOfKin() As String
        Get
            Return _nextOfKin.ToLower()
        End Get
        Set(ByVal value As String)
            _nextOfKin = value.ToLower()
        End Set
    End Property

    Private _nextOfKinPhone As String
    ''' <summary>
    ''' Kept exactly as given; no case change is applied to phone numbers.
    ''' </summary>
    Public Property NextOfKinPhone() As String
        Get
            Return _nextOfKinPhone
        End Get
        Set(value As String)
            _nextOfKinPhone = value
        End Set
    End Property

    Private _phone As String
    ''' <summary>
    ''' Stored without a case change, so this setter calls no method on its value and accepts
    ''' Nothing, unlike the upper-cased fields whose setters throw on Nothing.
    ''' </summary>
    Public Property phone() As String
        Get
            Return _phone
        End Get
        Set(value As String)
            _phone = value
        End Set
    End Property
    ''' <summary>
    ''' Upper-cased like Name. SelectSeniorManagement fills it from the EmployeeTitle column through
    ''' the constructor's seventh argument, and the add and edit methods send it as pTitle.
    ''' </summary>
    Private _title As String
    Public Property Title() As String
        Get
            Return _title.ToUpper()
        End Get
        Set(value As String)
            _title = value.ToUpper()
        End Set
    End Property
    Private _picture As Byte()
    ''' <summary>
    ''' The array reference is stored as given, not copied, so later changes to the caller's array
    ''' show through this property.
    ''' </summary>
    Public Property Picture() As Byte()
        Get
            Return _picture
        End Get
        Set(value As Byte())
            _picture = value
        End Set
    End Property
    ''' <summary>
    ''' The add and edit methods, selectEmployeesBydeptID and CompleteNameAndDept all dereference
    ''' this, so it must be non-Nothing before any of them runs. Several readers attach a dept built
    ''' from a name only, or an empty New dept(), rather than leaving it Nothing.
    ''' </summary>
    Private _dept As dept
    Public Property Dept() As dept
        Get
            Return _dept
        End Get
        Set(value As dept)
            _dept = value
        End Set
    End Property
    ''' <summary>
    ''' The add and edit methods send Location.locationid, so Location must be set before saving.
    ''' Only selectSalariedEmployee and selectEmployeeByPayGradeID build it from a locationid
    ''' column; the other readers pass the location name only.
    ''' </summary>
    Private _location As location
    Public Property Location() As location
        Get
            Return _location
        End Get
        Set(value As location)
            _location = value
        End Set
    End Property
    ''' <summary>
    ''' Sent as pNonResident by addemployee, addemployeeNew and both edits. The full-record readers
    ''' fill it from the NonResident column through the constructor's 39th argument; the lighter
    ''' readers leave it False.
    ''' </summary>
    Private _NonResident As Boolean
    Public Property NonResident() As Boolean
        Get
            Return _NonResident
        End Get
        Set(value As Boolean)
            _NonResident = value
        End Set
    End Property

    ''' <summary>
    ''' Handled exactly like NonResident, through the 40th constructor argument and the
    ''' pSecondaryJob parameter of the add and edit methods.
    ''' </summary>
    Private _SecondaryJob As Boolean
    Public Property SecondaryJob() As Boolean
        Get
            Return _SecondaryJob
        End Get
        Set(value As Boolean)
            _SecondaryJob = value
        End Set
    End Property

    ''' <summary>
    ''' Upper-cased. Most readers wrap employeeLastname in IIf so a NULL reaches this setter as ""
    ''' rather than failing, but selectSalariedEmployee, the driver readers and several short
    ''' readers pass it unguarded.
    ''' </summary>
    Private _Lastname As String
    Public Property LastName() As String
        Get
            Return _Lastname.ToUpper()
        End Get
        Set(value As String)
            _Lastname = value.ToUpper()
        End Set
    End Property
    ''' <summary>
    ''' Upper-cased on set and get, so a staff number given as "ab-01" is stored and returned as
    ''' "AB-01".
    ''' </summary>
    Private _staffNo As String
    Public Property StaffNo() As String
        Get
            Return _staffNo.ToUpper()
        End Get
        Set(value As String)
            _staffNo = value.ToUpper()
        End Set
    End Property

    ''' <summary>
    ''' Kept exactly as given. addemployee and addemployeeNew ignore it and send "ACTIVE";
    ''' editemployee and editemployeeNew send it as held. SelectDepHeadStatus and SelectGMStatus
    ''' fill it from EmployeeStatus through the 16th argument.
    ''' </summary>
    Private _status As String
    Public Property Status() As String
        Get
            Return _status
        End Get
        Set(value As String)
            _status = value
        End Set
    End Property

    ''' <summary>
    ''' No case change is applied. Sent as pMaritalStatus by the add and edit methods and filled
    ''' from the MaritalStatus column by the full readers.
    ''' </summary>
    Private _Marital_Status As String
    Public Property MaritalStatus() As String
        Get
            Return _Marital_Status
        End Get
        Set(value As String)
            _Marital_Status = value
        End Set
    End Property

    Private _Gender As String

    ''' <summary>
    ''' Upper-cased on set and get, like the name fields.
    ''' </summary>
    Public Property Gender() As String
        Get
            Return _Gender.ToUpper()
        End Get
        Set(ByVal Value As String)
            'This function can include logic before Setting the Value
            _Gender = Value.ToUpper()
        End Set
    End Property

    Private _DOB As Date
    ''' <summary>
    ''' An unset DOB holds Date.MinValue, and that value is what addemployee sends as pDOB.
    ''' </summary>
    Public Property DOB() As Date
        Get
            'Returns the Value
            Return _DOB
        End Get
        Set(ByVal value As Date)
            _DOB = value
        End Set
    End Property

    ''' <summary>
    ''' Like DOB, an unset value is Date.MinValue and is sent to the database as pDOE unchanged by
    ''' the add and edit methods.
    ''' </summary>
    Private _DOE As Date
    Public Property DOE() As Date
        Get
            'Returns the Value
            Return _DOE
        End Get
        Set(ByVal value As Date)
            _DOE = value
        End Set
    End Property
    Private _NOC As Integer
    Private _passportNo As String
    Private _driverLicense As String
    Private _Nationality As String
    ''' <summary>
    ''' For Name "X" and LastName "Y" this gives "X Y".
    ''' </summary>
    ReadOnly Property Fullname() As String
        Get
            ' Both parts are read through their getters, so the result is upper case; for Name
            ' "ann" and LastName "lee" it gives "ANN LEE".
            Return Name & " " & LastName
        End Get
    End Property
    ''' <summary>
    ''' Last name first: for Name X, LastName Y and Middlename Z this gives "Y, X Z". With an empty
    ''' middle name, a trailing space remains.
    ''' </summary>
    ReadOnly Property CompleteName() As String
        Get
            ' Each of the three setters throws on Nothing, so once the constructor has run these
            ' fields hold strings and this concatenation reads them through the upper-casing
            ' getters.
            Return LastName & ", " & Name & " " & Middlename
        End Get

    End Property

    ''' <summary>
    ''' Gives, for example, "Y, X Z( SALES )", with spaces just inside the brackets. Dept must be
    ''' set, or this throws NullReferenceException.
    ''' </summary>
    ReadOnly Property CompleteNameAndDept() As String
        Get
            Return CompleteName & "( " & Dept.name & " )"
        End Get
    End Property

    ''' <summary>
    ''' The add and edit methods send StaffType.employeeStaffTypeid, so a record must carry a staff
    ''' type before saving. Readers build it from the StaffTypeID and employeeStaffType columns.
    ''' </summary>
    Private _staffType As employeeStaffType
    Public Property StaffType() As employeeStaffType
        Get
            Return _staffType
        End Get
        Set(value As employeeStaffType)
            _staffType = value
        End Set
    End Property
    ''' <summary>
    ''' Filled only through the constructor's 23rd slot, and no reader in this class passes a value
    ''' there, so records read here keep Nothing unless a caller assigns one.
    ''' </summary>
    Private _user As User
    Public Property AUser() As User
        Get
            Return _user
        End Get
        Set(value As User)
            _user = value
        End Set
    End Property

    ''' <summary>
    ''' Dereferenced for its id by addemployee, addemployeeNew, both edits, ApplyEmployeepaygrade
    ''' and selectEmployeeByPayGradeID, so each of those needs it set first.
    ''' </summary>
    Private _paygrade As paygrade
    Public Property Paygrade() As paygrade
        Get
            Return _paygrade
        End Get
        Set(value As paygrade)
            _paygrade = value
        End Set
    End Property
    ''' <summary>
    ''' Readers build this with either a fresh New employee() or the default as its first argument,
    ''' not Me, so the object inside does not point back to this record.
    ''' </summary>
    Private _payrollSalary As payrollsalary
    Public Property PayrollSalary() As payrollsalary
        Get
            Return _payrollSalary
        End Get
        Set(value As payrollsalary)
            _payrollSalary = value
        End Set
    End Property

    ''' <summary>
    ''' Date.MinValue unless set. editemployee and editemployeeNew send it as pTerminationDate;
    ''' selectPayrollemployee passes Nothing for it, which is Date.MinValue.
    ''' </summary>
    Private _terminateDate As Date
    Public Property TerminationDate() As Date
        Get
            Return _terminateDate
        End Get
        Set(value As Date)
            _terminateDate = value
        End Set
    End Property

    ''' <summary>
    ''' Only the full-record readers fill this, so a record from a lighter reader needs a reason
    ''' assigned before editemployee or editemployeeNew, which both read its id.
    ''' </summary>
    Private _terminationreason As terminationreason
    Public Property Terminationreason() As terminationreason
        Get
            Return _terminationreason
        End Get
        Set(value As terminationreason)
            _terminationreason = value
        End Set
    End Property
    ''' <summary>
    ''' addemployee, addemployeeNew and both edits send
    ''' PositionClassification.positionclassificationid, so it must be set before any save; only the
    ''' full-record readers fill it from the row.
    ''' </summary>
    Private _postionClassification As positionclassification
    Public Property PositionClassification() As positionclassification
        Get
            Return _postionClassification
        End Get
        Set(value As positionclassification)
            _postionClassification = value
        End Set
    End Property
    Private _certificate As String
    Public Property Certificate() As String
        Get
            Return _certificate
        End Get
        Set(value As String)
            _certificate = value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to "ON DUTY" through the constructor. SelectFieldEmployees reads it from the row,
    ''' UpdateStandByEmployees sends it to AddStandByEmployee, and most other readers pass "ON DUTY"
    ''' explicitly.
    ''' </summary>
    Private _LocationStatus As String
    Public Property LocationStatus() As String
        Get
            Return _LocationStatus
        End Get
        Set(value As String)
            _LocationStatus = value
        End Set
    End Property

    ''' <summary>
    ''' Filled only by selectPayrollemployee, which builds a payroll_loan from the LoanBalance and
    ''' MonthlyDeduct columns through the 31st constructor argument.
    ''' </summary>
    Private _Loan As payroll_loan
    Public Property Loan() As payroll_loan
        Get
            Return _Loan
        End Get
        Set(value As payroll_loan)
            _Loan = value
        End Set
    End Property

    ''' <summary>
    ''' Appointment dates are sent only by addemployeeNew and editemployeeNew; addemployee and
    ''' editemployee leave them out, so saving through those two does not change them.
    ''' </summary>
    Private _DateOf1stAppoint As Date
    Public Property DateOf1stAppoint() As Date
        Get
            Return _DateOf1stAppoint
        End Get
        Set(value As Date)
            _DateOf1stAppoint = value
        End Set
    End Property

    Private _PositionOn1stAppointment As String
    Public Property PositionOn1stAppointment() As String
        Get
            Return _PositionOn1stAppointment
        End Get
        Set(value As String)
            _PositionOn1stAppointment = value
        End Set
    End Property

    Private _DateOfCurrentAppointment As Date
    Public Property DateOfCurrentAppointment() As Date
        Get
            Return _DateOfCurrentAppointment
        End Get
        Set(value As Date)
            _DateOfCurrentAppointment = value
        End Set
    End Property

    ''' <summary>
    ''' Like Picture, the array is kept by reference. The constructor assigns it inside its own Try,
    ''' so a DBNull cell leaves it Nothing rather than ending the read.
    ''' </summary>
    Private _Signature As Byte()
    Public Property Signature() As Byte()
        Get
            Return _Signature
        End Get
        Set(value As Byte())
            _Signature = value
        End Set
    End Property

    Private _Phone1 As String
    Public Property Phone1() As String
        Get
            Return _Phone1
        End Get
        Set(value As String)
            _Phone1 = value
        End Set
    End Property
    ''' <summary>
    ''' Hometown is set from a parameter that defaults to Nothing, and this setter calls no method
    ''' on the value, so Nothing is stored as is without an exception.
    ''' </summary>
    Private _hometown As String
    Public Property Hometown() As String
        Get
            Return _hometown
        End Get
        Set(value As String)
            _hometown = value
        End Set
    End Property
    Private _region As String
    ''' <summary>
    ''' Upper-cased like the name fields. selectInActiveEmployee, searchemployee and selectemployee
    ''' pass the MaidenName cell unguarded, so a NULL there ends those reads through the setter's
    ''' conversion.
    ''' </summary>
    Private _MaidenName As String
    Public Property MaidenName() As String
        Get
            Return _MaidenName.ToUpper()
        End Get
        Set(value As String)
            _MaidenName = value.ToUpper()
        End Set
    End Property

    ''' <summary>
    ''' These auto-properties carry no case rule. The constructor sets every one of them except
    ''' EmergencyContact and EmergencyContactNumber, which stay Nothing until a caller assigns them.
    ''' </summary>
    Public Property SSNO As String
    Public Property IDTYpe As String
    Public Property IDNo As String
    Public Property ResidentialAddress As String
    Public Property DigitalAddress As String
    ''' <summary>
    ''' ReleaseClerk and DeliveryClerk come only from the constructor's last two parameters, which
    ''' no reader in this class passes, so every record read here holds False for both.
    ''' </summary>
    Public Property ReleaseClerk As Boolean
    Public Property DeliveryClerk As Boolean
    Public Property EmergencyContact As String
    Public Property EmergencyContactNumber As String

    ''' <summary>
    ''' Inside New, the parameter named pname hides this field.
    ''' </summary>
    Private pname As TextInfo = New CultureInfo("en-US", False).TextInfo

    ''' <summary>
    ''' Every reader in this class calls New positionally and counts commas to reach a slot, so this
    ''' parameter order is part of each of those calls. Inserting or reordering a parameter shifts
    ''' values into the wrong properties in all of them. A Date parameter left out defaults to
    ''' Nothing, which for Date is Date.MinValue, not an empty value. pLocationStatus defaults to
    ''' "ON DUTY", and pHometown is the only string defaulting to Nothing.
    ''' </summary>
    Sub New(Optional ByVal pemployeeid As Integer = 0, Optional ByVal pname As String = "", Optional ByVal paddress As String = "", Optional ByVal pcity As String = "", Optional ByVal pemail As String = "", Optional pphone As String = "", Optional ptitle As String = "", Optional pDept As dept = Nothing, Optional pLocation As location = Nothing, Optional pTIN As String = "", Optional pLastName As String = "", Optional pMiddleName As String = "", Optional pNextOfKin As String = "", Optional pNextOfKinPhone As String = "", Optional pStaffNo As String = "", Optional pStatus As String = "", Optional pMaritalStatus As String = "", Optional pGender As String = "", Optional pDOB As Date = Nothing, Optional pDOE As Date = Nothing, Optional pPicture As Object = Nothing, Optional pStaffType As employeeStaffType = Nothing, Optional pUser As User = Nothing, Optional ppaygrade As paygrade = Nothing, Optional pPayrollSalary As payrollsalary = Nothing, Optional pTerminationDate As Date = Nothing, Optional pTerminationReason As terminationreason = Nothing, Optional pPositionClassification As positionclassification = Nothing, Optional pCertificate As String = "", Optional pLocationStatus As String = "ON DUTY", Optional pLoan As payroll_loan = Nothing, Optional pDateOf1stAppoint As Date = Nothing, Optional pPositionOn1stAppointment As String = "", Optional pDateOfCurrentAppointment As Date = Nothing, Optional pSignature As Object = Nothing, Optional pPhone1 As String = "", Optional pHometown As String = Nothing, Optional pMaidenName As String = "", Optional pNonResident As Boolean = False, Optional pSecondaryJob As Boolean = False, Optional pIDNo As String = "", Optional pIDType As String = "", Optional pSSNO As String = "", Optional pResidentialAddress As String = "", Optional pDigitalAddress As String = "", Optional pReleaseClerk As Boolean = False, Optional pDeliveryClerk As Boolean = False)
        ' If any setter in this constructor throws, the exception leaves New and no object is
        ' returned; that is how a single bad reader cell ends a whole read in the calling method.
        employeeid = pemployeeid
        ' Setters that change case call ToUpper or ToLower on their value, so passing Nothing for
        ' those strings throws NullReferenceException. A DBNull reader cell fails even earlier, on
        ' conversion to String.
        Name = pname
        ' The readers hand this constructor raw Object cells, and the conversion to the String
        ' parameter happens at the call site, which compiles because implicit narrowing is allowed
        ' in this project.
        address = paddress
        city = pcity
        email = pemail
        phone = pphone
        Title = ptitle
        ' Location and Dept are stored by reference; each reader builds a new dept and location
        ' per row, so records do not share these objects.
        Location = pLocation
        Dept = pDept
        TIN = pTIN
        LastName = pLastName
        Middlename = pMiddleName
        NextOfKin = pNextOfKin
        NextOfKinPhone = pNextOfKinPhone
        StaffNo = pStaffNo
        Status = pStatus
        MaritalStatus = pMaritalStatus
        Gender = pGender
        DOB = pDOB
        DOE = pDOE
        StaffType = pStaffType
        AUser = pUser
        Paygrade = ppaygrade
        PayrollSalary = pPayrollSalary
        TerminationDate = pTerminationDate
        Terminationreason = pTerminationReason
        PositionClassification = pPositionClassification
        Certificate = pCertificate
        ' Passing "ON DUTY", as most readers do, gives the same value as leaving this slot empty,
        ' because that is the parameter's default.
        LocationStatus = pLocationStatus
        Loan = pLoan
        DateOf1stAppoint = pDateOf1stAppoint
        PositionOn1stAppointment = pPositionOn1stAppointment
        DateOfCurrentAppointment = pDateOfCurrentAppointment
        Phone1 = pPhone1
        Hometown = pHometown
        MaidenName = pMaidenName
        NonResident = pNonResident
        SecondaryJob = pSecondaryJob
        SSNO = pSSNO
        IDNo = pIDNo
        IDTYpe = pIDType
        ResidentialAddress = pResidentialAddress
        DigitalAddress = pDigitalAddress
        ReleaseClerk = pReleaseClerk
        DeliveryClerk = pDeliveryClerk
        ' Picture and Signature arrive as Object, often a raw reader cell, and a DBNull cell
        ' cannot convert to Byte(). The exception is caught here and the property stays Nothing.
        ' Each is assigned in its own Try, so a failed Picture does not stop Signature.
        Try
            ' pPicture is typed Object, so the conversion to Byte() happens at this assignment
            ' rather than at the call; that is why only this line sits inside the Try.
            Picture = pPicture
        Catch ex As Exception
        End Try
        Try
            Signature = pSignature

        Catch ex As Exception


        End Try

    End Sub

    ''' <summary>
    ''' Reads the row for the current employeeid from vwemployee. Only id, name, address, city,
    ''' email, phone, picture and signature are filled; every other property keeps its constructor
    ''' default. Errors are caught without a message and return Nothing.
    ''' </summary>
    Public Function selectemployeebyid() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            ' When connect() returns False nothing inside runs, cmd.Connection stays Nothing, the
            ' Finally skips Close, and the method reaches Return Nothing. The same holds for every
            ' method in this class.
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    ' employeeid is an Integer, so the appended text is only its digits: for id 42
                    ' the command reads select * from vwemployee where employeeid = 42.
                    .CommandText = "select * from vwemployee where employeeid = " & employeeid
                    .CommandType = CommandType.Text
                    Dim lst As New ArrayList
                    ' The reader holds _cn busy until dr.Close below; no other command may run on
                    ' the connection before that.
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    While dr.Read()
                        ' A NULL in any of the six string columns throws on conversion, and the
                        ' method returns Nothing. A NULL Picture only leaves Picture empty, because
                        ' the constructor catches that failure.
                        Dim a As New employee(dr.Item("employeeId"), dr.Item("employeename"), dr.Item("employeeaddress"), dr.Item("employeecity"), dr.Item("employeeemail"), dr.Item("employeephone"), , , , , , , , , , , , , , , dr.Item("Picture"), , , , , , , , , "ON DUTY", , , , , dr.Item("Signature"))
                        ' The loop adds every matching row, so the result is a list even though a
                        ' single id is expected.
                        lst.Add(a)
                    End While
                    dr.Close()
                    ' Closing here and again in Finally is harmless, because Close on an already
                    ' closed MySqlConnection does nothing.
                    .Connection.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception

        Finally
            ' cmd.Connection is assigned only inside the If, so this Close runs only when
            ' connect() succeeded. Closing it closes the shared _cn itself.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            ' Dispose releases the command only; the shared connection object is closed above but
            ' not disposed, so later calls can use it again.
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns the employee linked to user id usId, with id, first, last and middle name. If
    ''' several rows come back, the last one wins; if none do, the result is Nothing.
    ''' </summary>
    Public Function selectemployeebyUserid(ByVal usId As Integer) As employee
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandText = "selectemployeeByUserID"
                    .CommandType = CommandType.StoredProcedure
                    ' The name pUserID must match the stored procedure's declared parameter,
                    ' because parameters are bound by name for stored procedures.
                    .Parameters.AddWithValue("pUserID", usId)
                    Dim lst As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    ' Starting at Nothing means a procedure that returns no row gives Nothing to
                    ' the caller, the same result as a failed connect().
                    Dim a As employee = Nothing
                    While dr.Read()
                        ' The nine empty slots after the name skip address through TIN, so the
                        ' last-name cell lands in argument 11 and the middle-name cell in argument
                        ' 12.
                        a = New employee(dr.Item("employeeId"), dr.Item("employeename"), , , , , , , , , dr.Item("employeeLastName"), dr.Item("EmployeeMiddleName"))
                    End While
                    dr.Close()
                    .Connection.Close()
                    Return a
                End With
            End If
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Lists employees of Dept.deptid, so Dept must be set before the call.
    ''' </summary>
    Public Function selectEmployeesBydeptID() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectEmployeesByDeptID"
                    ' Dept.deptid is read inside the Try, so a Nothing Dept raises
                    ' NullReferenceException, which the Catch shows in a message box before the
                    ' method returns Nothing.
                    .Parameters.AddWithValue("pDeptID", Dept.deptid)
                    dr = .ExecuteReader()
                    Dim lst As New ArrayList
                    ' One employee per row, added in the order the procedure returns them.
                    While dr.Read()
                        ' The constructor's string and date parameters cannot take DBNull.
                        ' Converting such a cell throws InvalidCastException, which ends the whole
                        ' read at the Catch below. Columns wrapped in IIf map NULL to "", except
                        ' email, which maps to a single space " ". Every unguarded column must be
                        ' non-null in every row.
                        Dim a As New employee(dr.Item("employeeId"),
                                              dr.Item("employeename"),
                                              dr.Item("employeeaddress"),
                                              dr.Item("employeecity"),
                                              IIf(dr.Item("employeeemail") Is System.DBNull.Value, " ", dr.Item("employeeemail")),
                                              dr.Item("employeephone"),
                                              dr.Item("employeetitle"),
                                              New dept(dr.Item("deptid"),
                                                         dr.Item("deptname"),
                                                         New employee(dr.Item("DeptHeadID"))),
                                              New location(pname:=IIf(dr.Item("locationname") Is System.DBNull.Value, "", dr.Item("locationname"))),
                                              dr.Item("TIN"),
                                              IIf(dr.Item("employeeLastname") Is System.DBNull.Value, "", dr.Item("employeeLastname")),
                                              IIf(dr.Item("employeeMiddleName") Is System.DBNull.Value, "", dr.Item("employeeMiddleName")),
                                              dr.Item("NextOfKin"),
                                              dr.Item("NextOfKinPhone"),
                                              dr.Item("StaffNo"),
                                              dr.Item("EmployeeStatus"),
                                              dr.Item("MaritalStatus"),
                                              dr.Item("Gender"),
                                              dr.Item("employeeDOB"),
                                              dr.Item("employeeDOE"),
                                              , New employeeStaffType(dr.Item("StaffTypeID"), dr.Item("employeeStaffType")),
                                              , , ,
                                              , ,
                                              , , "ON DUTY")
                        ' Each record carries its department with the department head as an
                        ' id-only employee. LocationStatus is fixed at "ON DUTY" rather than read
                        ' from the row.
                        lst.Add(a)
                    End While
                    dr.Close()
                    ' This path leaves closing _cn to the Finally block instead of closing it
                    ' before returning.
                    Return lst
                End With
            End If
        Catch ex As Exception
            ' Both a caught error and a failed connect() lead to Return Nothing; only the error
            ' also shows a message.
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Unlike the other lists, LocationStatus here comes from the row, as the 30th constructor
    ''' argument. Dept carries its name only.
    ''' </summary>
    Public Function SelectFieldEmployees() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' The rows must include a LocationStatus column, which is passed as the 30th
                    ' constructor argument; if the column is absent, dr.Item throws and the method
                    ' returns Nothing after the message.
                    .CommandText = "selectFieldEmployeesNew"
                    dr = .ExecuteReader()
                    Dim lst As New ArrayList
                    While dr.Read()
                        ' Location, last name, middle name and email are guarded against NULL
                        ' here, but TIN, NextOfKin, NextOfKinPhone, StaffNo, status, marital
                        ' status, gender and both dates are not, so a NULL in any of those ends
                        ' the read.
                        Dim a As New employee(dr.Item("employeeId"),
                                              dr.Item("employeename"),
                                              dr.Item("employeeaddress"),
                                              dr.Item("employeecity"),
                                              IIf(dr.Item("employeeemail") Is System.DBNull.Value, " ", dr.Item("employeeemail")),
                                              dr.Item("employeephone"),
                                              dr.Item("employeetitle"),
                                              New dept(, dr.Item("deptname")),
                                              New location(pname:=IIf(dr.Item("locationname") Is System.DBNull.Value, "", dr.Item("locationname"))),
                                              dr.Item("TIN"),
                                              IIf(dr.Item("employeeLastname") Is System.DBNull.Value, "", dr.Item("employeeLastname")),
                                              IIf(dr.Item("employeeMiddleName") Is System.DBNull.Value, "", dr.Item("employeeMiddleName")),
                                              dr.Item("NextOfKin"),
                                              dr.Item("NextOfKinPhone"),
                                              dr.Item("StaffNo"),
                                              dr.Item("EmployeeStatus"),
                                              dr.Item("MaritalStatus"),
                                              dr.Item("Gender"),
                                              dr.Item("employeeDOB"),
                                              dr.Item("employeeDOE"),
                                              ,
                                              New employeeStaffType(dr.Item("StaffTypeID"), dr.Item("employeeStaffType")),
                                              ,
                                              ,
                                              ,
                                              ,
                                              ,
                                              ,
                                              ,
                                              dr.Item("LocationStatus"))
                        lst.Add(a)
                    End While
                    dr.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Same mapping as SelectFieldEmployees, except LocationStatus is fixed at "ON DUTY".
    ''' </summary>
    Public Function SelectDeliveryEmployees() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Only the procedure name and the fixed "ON DUTY" in the 30th slot set this
                    ' apart from SelectFieldEmployees.
                    .CommandText = "selectDeliveryEmployeesNew"
                    dr = .ExecuteReader()
                    Dim lst As New ArrayList
                    While dr.Read()
                        Dim a As New employee(dr.Item("employeeId"),
                                              dr.Item("employeename"),
                                              dr.Item("employeeaddress"),
                                              dr.Item("employeecity"),
                                              IIf(dr.Item("employeeemail") Is System.DBNull.Value, " ", dr.Item("employeeemail")),
                                              dr.Item("employeephone"),
                                              dr.Item("employeetitle"),
                                              New dept(, dr.Item("deptname")), ' Do not populate deptheademial
                                              New location(pname:=IIf(dr.Item("locationname") Is System.DBNull.Value, "", dr.Item("locationname"))),
                                              dr.Item("TIN"),
                                              IIf(dr.Item("employeeLastname") Is System.DBNull.Value, "", dr.Item("employeeLastname")),
                                              IIf(dr.Item("employeeMiddleName") Is System.DBNull.Value, "", dr.Item("employeeMiddleName")),
                                              dr.Item("NextOfKin"),
                                              dr.Item("NextOfKinPhone"),
                                              dr.Item("StaffNo"),
                                              dr.Item("EmployeeStatus"),
                                              dr.Item("MaritalStatus"),
                                              dr.Item("Gender"),
                                              dr.Item("employeeDOB"),
                                              dr.Item("employeeDOE"),
                                              ,
                                              New employeeStaffType(dr.Item("StaffTypeID"), dr.Item("employeeStaffType")),
                                              ,
                                              ,
                                              , ,
                                              , , , "ON DUTY")
                        lst.Add(a)
                    End While
                    dr.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads the TerminalOfficersOnStandBy view. Apart from employeeId, only the LocationStatus
    ''' cell is passed, into the slot reached by counting the empty arguments against the
    ''' constructor's order.
    ''' </summary>
    Public Function SelectLocationStatusEmployees() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' Plain SQL against a view with no parameters, so CommandType is Text rather
                    ' than StoredProcedure.
                    .CommandText = "select * from TerminalOfficersOnStandBy"
                    dr = .ExecuteReader()
                    Dim lst As New ArrayList
                    While dr.Read()
                        ' Every skipped string argument takes its "" default, so these records
                        ' have empty names and addresses and pass the case-changing setters
                        ' without error.
                        Dim a As New employee(dr.Item("employeeId"),
                                              , , , , , , , , , ,
                                              , , , , , , , , , ,
                                              , , , , , , , ,
                                              dr.Item("LocationStatus"))
                        lst.Add(a)
                    End While
                    dr.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Saves this record's LocationStatus for employeeid through AddStandByEmployee. Returns True
    ''' on success and False on error. When connect fails it also returns False, because Nothing
    ''' converts to False for a Boolean.
    ''' </summary>
    Public Function UpdateStandByEmployees() As Boolean
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' The parameter names below must match those declared by AddStandByEmployee,
                    ' because stored procedure parameters are bound by name.
                    .CommandText = "AddStandByEmployee"
                    .Parameters.AddWithValue("pEmployeeID", employeeid)
                    ' LocationStatus is sent exactly as stored, with no case change, so callers
                    ' control the precise text written.
                    .Parameters.AddWithValue("pLocationStatus", LocationStatus)
                    .ExecuteNonQuery()
                    ' A Return inside Try still runs the Finally block, which clears the
                    ' parameters and closes _cn before the caller receives True.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Stores two employee ids as the signatories for date dat and reads no property of this
    ''' instance. Returns False when connect fails or on error.
    ''' </summary>
    Public Function AddPayrollSignatories(ByVal dat As Date, ByVal empID1 As Integer, ByVal empID2 As Integer) As Boolean
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddPayrollSignatories"
                    ' dat is sent with whatever time part it carries; the method does not strip
                    ' it.
                    .Parameters.AddWithValue("pdate", dat)
                    ' The names pEmpD1 and pEmpD2 must match the procedure's declared parameters
                    ' exactly for the binding by name to succeed.
                    .Parameters.AddWithValue("pEmpD1", empID1)
                    .Parameters.AddWithValue("pEmpD2", empID2)
                    .ExecuteNonQuery()
                    Return True


                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Same mapping as SelectDeliveryEmployees, read from the selectGCNETEmployees procedure.
    ''' </summary>
    Public Function SelectGCNETEmployees() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Rows are mapped field for field as in SelectDeliveryEmployees, so the same
                    ' columns must be non-NULL.
                    .CommandText = "selectGCNETEmployees"
                    dr = .ExecuteReader()
                    Dim lst As New ArrayList
                    While dr.Read()
                        Dim a As New employee(dr.Item("employeeId"),
                                              dr.Item("employeename"),
                                              dr.Item("employeeaddress"),
                                              dr.Item("employeecity"),
                                              IIf(dr.Item("employeeemail") Is System.DBNull.Value, " ", dr.Item("employeeemail")),
                                              dr.Item("employeephone"),
                                              dr.Item("employeetitle"),
                                              New dept(, dr.Item("deptname")), ' Do not populate deptheademial
                                              New location(pname:=IIf(dr.Item("locationname") Is System.DBNull.Value, "", dr.Item("locationname"))),
                                              dr.Item("TIN"),
                                              IIf(dr.Item("employeeLastname") Is System.DBNull.Value, "", dr.Item("employeeLastname")),
                                              IIf(dr.Item("employeeMiddleName") Is System.DBNull.Value, "", dr.Item("employeeMiddleName")),
                                              dr.Item("NextOfKin"),
                                              dr.Item("NextOfKinPhone"),
                                              dr.Item("StaffNo"),
                                              dr.Item("EmployeeStatus"),
                                              dr.Item("MaritalStatus"),
                                              dr.Item("Gender"),
                                              dr.Item("employeeDOB"),
                                              dr.Item("employeeDOE"),
                                              ,
                                              New employeeStaffType(dr.Item("StaffTypeID"), dr.Item("employeeStaffType")),
                                              ,
                                              ,
                                              , ,
                                              , , , "ON DUTY")
                        lst.Add(a)
                    End While
                    dr.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Builds the full record for each row of selectInActiveemployees, including pay grade, bank
    ''' details, termination and appointment data. Errors return Nothing without a message.
    ''' </summary>
    Public Function selectInActiveEmployee() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInActiveemployees"
                    dr = .ExecuteReader()
                    Dim lst As New ArrayList
                    ' Department here is built from deptname with an explicit Nothing third
                    ' argument, so no department head is attached, unlike selectemployee and
                    ' searchemployee.
                    While dr.Read()
                        ' payrollsalary is built with salary 0 and a fresh empty employee as its
                        ' owner. Only the ssf number, account number, bank and branch come from
                        ' the row. A NULL bank or branch id becomes 0, and a NULL ssfno or
                        ' accountno becomes "". Bank name, branch name, termination and
                        ' appointment columns are unguarded, so a NULL in any of them makes the
                        ' method return Nothing.
                        Dim a As New employee(dr.Item("employeeId"),
                                              dr.Item("employeename"),
                                              dr.Item("employeeaddress"),
                                              dr.Item("employeecity"),
                                              IIf(dr.Item("employeeemail") Is System.DBNull.Value, " ", dr.Item("employeeemail")),
                                              dr.Item("employeephone"),
                                              dr.Item("employeetitle"),
                                              New dept(, dr.Item("deptname"), Nothing), ' Do not populate deptheademial
                                              New location(pname:=IIf(dr.Item("locationname") Is System.DBNull.Value, "", dr.Item("locationname"))),
                                              dr.Item("TIN"),
                                              IIf(dr.Item("employeeLastname") Is System.DBNull.Value, "", dr.Item("employeeLastname")),
                                              IIf(dr.Item("employeeMiddleName") Is System.DBNull.Value, "", dr.Item("employeeMiddleName")),
                                              dr.Item("NextOfKin"),
                                              dr.Item("NextOfKinPhone"),
                                              dr.Item("StaffNo"),
                                              dr.Item("EmployeeStatus"),
                                              dr.Item("MaritalStatus"),
                                              dr.Item("Gender"),
                                              dr.Item("employeeDOB"),
                                              dr.Item("employeeDOE"),
                                              ,
                                              New employeeStaffType(dr.Item("StaffTypeID"), dr.Item("employeeStaffType")),
                                              ,
                                              New paygrade(dr.Item("paygradeid"),
                                                           dr.Item("PayGrade")),
                                              New payrollsalary(New employee(),
                                                                pbasicsalary:=0,
                                                                    pssfno:=IIf(dr.Item("ssfno") Is System.DBNull.Value, "", dr.Item("ssfno")),
                                                                    paccountno:=IIf(dr.Item("accountno") Is System.DBNull.Value, "", dr.Item("accountno")),
                                                                    pempmbank:=New empbank(
                                                                    pempbankid:=IIf(dr.Item("empbankid") Is System.DBNull.Value, 0, dr.Item("empbankid")),
                                                                    pname:=dr.Item("empbankname")),
                                                                    pempBankBranch:=New empbankbranch(
                                                                    pbranchid:=IIf(dr.Item("empbankbranchid") Is System.DBNull.Value, 0, dr.Item("empbankbranchid")),
                                                                    pname:=dr.Item("branchname"),
                                                                    pBranchCode:="")),
                                                                dr.Item("TerminationDate"),
                                                                New terminationreason(dr.Item("TerminationReasonID"), dr.Item("terminationreason")),
                                                                New positionclassification(dr.Item("ClassificationID"), dr.Item("positionclassificationName")),
                                                                dr.Item("Certificate"),
                                                                "ON DUTY", ,
                                                                dr.Item("DateOf1stAppoint"),
                                                                dr.Item("PositionOn1stAppointment"),
                                                                dr.Item("DateOfCurrentAppointment"),
                                                                dr.Item("signature"),
                                                                dr.Item("Phone1"),
                                                                dr.Item("Hometown"),
                                                                dr.Item("MaidenName"),
                                                                dr.Item("NonResident"),
                                                                dr.Item("SecondaryJob"),
                                                                dr.Item("IDNo"),
                                                                dr.Item("IDType"),
                                                                dr.Item("SSNO"),
                                                                dr.Item("ResidentialAddress"),
                                                                dr.Item("DigitalAddress"))
                        lst.Add(a)
                    End While
                    dr.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Team members of prjID, carrying only id, first name and last name. Last name is unguarded,
    ''' so a NULL there ends the read.
    ''' </summary>
    Public Function selectNorrarixemployees(ByVal prjID As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectNorrarixTeamMembers"
                    ' prjID is sent under the name pNorrarixID, which the procedure declares.
                    .Parameters.AddWithValue("pNorrarixID", prjID)
                    Dim lst As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    While dr.Read()
                        ' The nine empty slots after the name skip address through TIN, so the
                        ' last-name cell becomes argument 11; middle name is not read and stays
                        ' "".
                        Dim a As New employee(dr.Item("employeeId"),
                                              dr.Item("employeename"), , , , , , , , , dr.Item("employeeLastname"))
                        lst.Add(a)
                    End While
                    dr.Close()
                    .Connection.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Inserts through the addemployee procedure and returns the new employeeid read from its
    ''' result. Returns 0 on error. When connect fails, the function ends without a Return and gives
    ''' Integer's default of 0.
    ''' </summary>
    Function addemployee() As Integer
        Dim cm As New MySqlCommand
        Dim dr As MySqlDataReader

        Try
            If connect() = True Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addemployee"
                    ' Name's getter already returns upper case, so this extra ToUpper leaves the
                    ' value as it is; the same holds for address and city on the next two lines.
                    .Parameters.AddWithValue("pname", Name.ToUpper)
                    .Parameters.AddWithValue("paddress", address.ToUpper)
                    .Parameters.AddWithValue("pcity", city.ToUpper)
                    ' email is already lower case from its getter, and phone on the next line is
                    ' sent as held.
                    .Parameters.AddWithValue("pemail", email)
                    .Parameters.AddWithValue("pphone", phone)
                    .Parameters.AddWithValue("pTitle", Title)
                    ' Dept, Location, StaffType, Paygrade and PositionClassification must all be
                    ' set, because their ids are read here and below.
                    .Parameters.AddWithValue("pdeptid", Dept.deptid)
                    .Parameters.AddWithValue("plocationid", Location.locationid)
                    .Parameters.AddWithValue("pLastname", LastName)
                    .Parameters.AddWithValue("pMiddleName", Middlename)
                    ' Picture is sent as whatever array the property holds, which is Nothing when
                    ' no image was set or a DBNull cell was read.
                    .Parameters.AddWithValue("pPicture", Picture)
                    .Parameters.AddWithValue("pMaritalStatus", MaritalStatus)
                    .Parameters.AddWithValue("pGender", Gender)
                    .Parameters.AddWithValue("pDOB", DOB)
                    .Parameters.AddWithValue("pDOE", DOE)
                    .Parameters.AddWithValue("pStaffTypeID", StaffType.employeeStaffTypeid)
                    .Parameters.AddWithValue("ppaygradeID", Paygrade.paygradeid)
                    .Parameters.AddWithValue("pStaffNo", StaffNo)
                    .Parameters.AddWithValue("pNextOfKin", NextOfKin)
                    .Parameters.AddWithValue("pNextOfKinPhone", NextOfKinPhone)
                    .Parameters.AddWithValue("pCertificate", Certificate)
                    ' New records always start as "ACTIVE", whatever Status holds. Status is only
                    ' sent as set by the caller in editemployee and editemployeeNew.
                    .Parameters.AddWithValue("pStatus", "ACTIVE")
                    .Parameters.AddWithValue("pTIN", TIN)
                    .Parameters.AddWithValue("pPositionClassificationID", PositionClassification.positionclassificationid)
                    .Parameters.AddWithValue("pNonResident", NonResident)
                    .Parameters.AddWithValue("pSecondaryJob", SecondaryJob)
                    ' ExecuteReader is used instead of ExecuteNonQuery because the new id is read
                    ' back from an employeeid column in the procedure's result.
                    dr = .ExecuteReader()
                    ' Starting at 0 means a procedure that returns no row makes the method return
                    ' 0, the same value as an error.
                    Dim e As Integer = 0
                    While dr.Read()
                        ' If the procedure yields several rows, the last employeeid wins.
                        e = dr.Item("employeeid")
                    End While
                    dr.Close()
                    ' _cn is closed here and again in Finally; the second Close does nothing.
                    .Connection.Close()
                    ' The new id is returned but not written to employeeid, so this instance still
                    ' carries its previous id afterwards.
                    Return e
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return 0
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Inserts the employee, then its higher-education and exam rows, using a transaction begun on
    ''' _cn. Returns the new employeeid, or 0 when an exception is raised or an education helper
    ''' returns False.
    ''' </summary>
    Function addemployeeNew() As Integer
        Dim cm As New MySqlCommand
        Dim dr As MySqlDataReader
        Dim trans As MySql.Data.MySqlClient.MySqlTransaction = Nothing
        Try
            If connect() = True Then
                ' The transaction is begun on _cn before cm is bound to it. MySQL transactions
                ' belong to the connection, so cm runs inside it by using _cn even though
                ' cm.Transaction is never set.
                trans = _cn.BeginTransaction
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addemployeeNew"
                    ' Dept, Location, StaffType, Paygrade and PositionClassification are
                    ' dereferenced for their ids, so all five must be set before the call. If one
                    ' is Nothing, NullReferenceException is raised and the method returns 0.
                    .Parameters.AddWithValue("pname", Name.ToUpper)
                    .Parameters.AddWithValue("paddress", address.ToUpper)
                    .Parameters.AddWithValue("pcity", city.ToUpper)
                    .Parameters.AddWithValue("pemail", email)
                    .Parameters.AddWithValue("pphone", phone)
                    .Parameters.AddWithValue("pTitle", Title)
                    .Parameters.AddWithValue("pdeptid", Dept.deptid)
                    .Parameters.AddWithValue("plocationid", Location.locationid)
                    .Parameters.AddWithValue("pLastname", LastName)
                    .Parameters.AddWithValue("pMiddleName", Middlename)
                    ' Picture and, further down, Signature are sent as the arrays the properties
                    ' hold, possibly Nothing.
                    .Parameters.AddWithValue("pPicture", Picture)
                    .Parameters.AddWithValue("pMaritalStatus", MaritalStatus)
                    .Parameters.AddWithValue("pGender", Gender)
                    .Parameters.AddWithValue("pDOB", DOB)
                    .Parameters.AddWithValue("pDOE", DOE)
                    .Parameters.AddWithValue("pStaffTypeID", StaffType.employeeStaffTypeid)
                    .Parameters.AddWithValue("ppaygradeID", Paygrade.paygradeid)
                    .Parameters.AddWithValue("pStaffNo", StaffNo)
                    .Parameters.AddWithValue("pNextOfKin", NextOfKin)
                    .Parameters.AddWithValue("pNextOfKinPhone", NextOfKinPhone)
                    .Parameters.AddWithValue("pCertificate", Certificate)
                    .Parameters.AddWithValue("pStatus", "ACTIVE")
                    .Parameters.AddWithValue("pTIN", TIN)
                    .Parameters.AddWithValue("pPositionClassificationID", PositionClassification.positionclassificationid)
                    ' The three appointment values, Signature and the identity and address fields
                    ' below are what this procedure adds over addemployee.
                    .Parameters.AddWithValue("pDateOf1stAppoint", DateOf1stAppoint)
                    .Parameters.AddWithValue("pPositionOn1stAppointment", PositionOn1stAppointment)
                    .Parameters.AddWithValue("pDateOfCurrentAppointment", DateOfCurrentAppointment)
                    .Parameters.AddWithValue("pSignature", Signature)
                    .Parameters.AddWithValue("pPhone1", Phone1)
                    .Parameters.AddWithValue("pHometown", Hometown)
                    .Parameters.AddWithValue("pMaidenName", MaidenName)
                    .Parameters.AddWithValue("pNonResident", NonResident)
                    .Parameters.AddWithValue("pSecondaryJob", SecondaryJob)
                    .Parameters.AddWithValue("pIDNo", IDNo)
                    .Parameters.AddWithValue("pIDType", IDTYpe)
                    .Parameters.AddWithValue("pSSNO", SSNO)
                    .Parameters.AddWithValue("pResidentialAddress", ResidentialAddress)
                    .Parameters.AddWithValue("pDigitalAddress", DigitalAddress)
                    dr = .ExecuteReader()
                    Dim e As Integer = 0
                    While dr.Read()
                        ' As in addemployee, the last row's employeeid wins when the procedure
                        ' returns several rows.
                        e = dr.Item("employeeid")
                    End While
                    ' The reader must be closed before the education helpers run their own
                    ' commands on _cn, because a MySQL connection allows only one open reader at a
                    ' time.
                    dr.Close()

                    ' Both helpers receive the id just read, so their rows point at the new
                    ' employee. If the procedure returned no row, e is still 0 here.
                    Dim c As New HigherEducationValueUpdatedEventArgs
                    ' c is created only to call Addhighereducation; the rows it writes come from
                    ' higherlst, not from c itself.
                    c.Employeeid = e

                    Dim Exam As New ExamsEducationValueUpdatedEventArgs()
                    ' Exam gets the same id so exam rows and higher-education rows point at the
                    ' same new employee.
                    Exam.Employeeid = e


                    ' AndAlso stops at the first False, so exam rows are not written when the
                    ' higher-education call fails. Commit runs only when both calls return True.
                    If (c.Addhighereducation(higherlst, _cn, trans) AndAlso Exam.Addexamseducation(examslst, _cn, trans)) Then
                        ' Commit makes the employee row and both education sets permanent
                        ' together.
                        trans.Commit()
                    Else
                        ' The failing helper has already rolled trans back.
                        Return 0
                    End If

                    ' Reached only after Commit, so the id returned here belongs to a fully saved
                    ' record.
                    Return e
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Rollback discards the work done under trans before the error.
            trans.Rollback()
            Return 0
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' The id column here is "empid", not "employeeId". The procedure is the same one
    ''' selectemployee4payment uses.
    ''' </summary>
    Public Function selectemployee4loanpayment() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' Runs the same procedure as selectemployee4payment; only the id column name
                    ' and the message on error differ.
                    .CommandText = "selectemployees4payment"
                    dr = .ExecuteReader()
                    Dim lst As New ArrayList
                    While dr.Read()
                        ' Only arguments 1 and 2 are passed, so every other field keeps its
                        ' constructor default, such as "" for strings and "ON DUTY" for
                        ' LocationStatus.
                        Dim a As New employee(dr.Item("empid"), dr.Item("employeename"))
                        lst.Add(a)
                    End While
                    dr.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Splits the search text into words and matches each word, wrapped in %, against the
    ''' first, last and middle name columns. A row is returned when any word matches any of the
    ''' three columns. Each word gets its own parameter, so the SQL text holds only column names and
    ''' parameter names.
    ''' </summary>
    Public Function searchemployee(ByVal sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    'New Code to allow good wild search
                    Dim pOr As String = ""
                    ' Reset per word so the first LIKE test in each group has no leading " or ".
                    Dim pAnd As String = ""
                    Dim pFilter As String = ""
                    ' The column names are fixed here, so only parameter values come from the
                    ' search text.
                    Dim objFilters() As String = {"employeename", "employeeLastname", "employeeMiddleName"}
                    ' Extra spaces are dropped. Only an empty search string leaves an empty word,
                    ' whose pattern %% matches every non-null name, so the search then returns
                    ' all such rows.
                    Dim objItemsfilter() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim pIndex As Integer = 0
                    For Each item As String In objItemsfilter
                        pFilter = pFilter & pOr
                        pAnd = ""
                        ' Parameters run @pSearch0, @pSearch1 and so on in word order. The index
                        ' advances once per word, so the three LIKE tests for a word share one
                        ' parameter.
                        Dim pParamName As String = "@pSearch" & pIndex
                        ' % on both sides makes the match a substring test, so "ANN" matches
                        ' "JOANNE". A % or _ typed inside a word is kept and acts as a LIKE
                        ' wildcard too.
                        .Parameters.AddWithValue(pParamName, "%" & item & "%")
                        pIndex += 1
                        For Each Fieldfilter In objFilters
                            pFilter = pFilter & pAnd
                            pFilter = pFilter & Fieldfilter & " like " & pParamName
                            pAnd = " or "
                        Next
                        ' From the second word on, ") or (" closes the previous word's group and
                        ' opens the next. The "((" and "))" added below complete the first and
                        ' last groups.
                        pOr = ") or ("
                    Next
                    ' For the input "a b" the text becomes: select * from vwemployee where
                    ' ((employeename like @pSearch0 or employeeLastname like @pSearch0 or
                    ' employeeMiddleName like @pSearch0) or (employeename like @pSearch1 or
                    ' employeeLastname like @pSearch1 or employeeMiddleName like @pSearch1)) order
                    ' by employeename.
                    pFilter = "select * from vwemployee where  (" & "(" & pFilter & "))" & " order by employeename"
                    .CommandText = pFilter
                    .CommandType = CommandType.Text
                    Dim lst As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    ' Each match gets the full mapping, including Picture as argument 21 and the
                    ' pay grade, bank, termination and appointment data.
                    While dr.Read()
                        Dim a As New employee(dr.Item("employeeId"),
                                              dr.Item("employeename"),
                                              dr.Item("employeeaddress"),
                                              dr.Item("employeecity"),
                                              IIf(dr.Item("employeeemail") Is System.DBNull.Value, " ", dr.Item("employeeemail")),
                                              dr.Item("employeephone"),
                                              dr.Item("employeetitle"),
                                              New dept(dr.Item("deptid"),
                                                       dr.Item("deptname"),
                                                       New employee(dr.Item("DeptHeadID"))), ' Do not populate deptheademial
                                              New location(pname:=IIf(dr.Item("locationname") Is System.DBNull.Value, "", dr.Item("locationname"))),
                                              dr.Item("TIN"),
                                              IIf(dr.Item("employeeLastname") Is System.DBNull.Value, "", dr.Item("employeeLastname")),
                                              IIf(dr.Item("employeeMiddleName") Is System.DBNull.Value, "", dr.Item("employeeMiddleName")),
                                              dr.Item("NextOfKin"),
                                              dr.Item("NextOfKinPhone"),
                                              dr.Item("StaffNo"),
                                              dr.Item("EmployeeStatus"),
                                              dr.Item("MaritalStatus"),
                                              dr.Item("Gender"),
                                              dr.Item("employeeDOB"),
                                              dr.Item("employeeDOE"),
                                              dr.Item("Picture"),
                                              New employeeStaffType(dr.Item("StaffTypeID"), dr.Item("employeeStaffType")),
                                              ,
                                              New paygrade(dr.Item("paygradeid"),
                                                           dr.Item("PayGrade")),
                        New payrollsalary(New employee(),
                                                                pbasicsalary:=0,
                                                                    pssfno:=IIf(dr.Item("ssfno") Is System.DBNull.Value, "", dr.Item("ssfno")),
                                                                    paccountno:=IIf(dr.Item("accountno") Is System.DBNull.Value, "", dr.Item("accountno")),
                                                                    pempmbank:=New empbank(
                                                                    pempbankid:=IIf(dr.Item("empbankid") Is System.DBNull.Value, 0, dr.Item("empbankid")),
                                                                    pname:=dr.Item("empbankname")),
                                                                    pempBankBranch:=New empbankbranch(
                                                                    pbranchid:=IIf(dr.Item("empbankbranchid") Is System.DBNull.Value, 0, dr.Item("empbankbranchid")),
                                                                    pname:=dr.Item("branchname"),
                                                                    pBranchCode:="")),
                                                                dr.Item("TerminationDate"),
                                                                New terminationreason(dr.Item("TerminationReasonID"), dr.Item("terminationreason")),
                                                                New positionclassification(dr.Item("ClassificationID"), dr.Item("positionclassificationName")),
                                                                dr.Item("Certificate"),
                                                                "ON DUTY", ,
                                                                dr.Item("DateOf1stAppoint"),
                                                                dr.Item("PositionOn1stAppointment"),
                                                                dr.Item("DateOfCurrentAppointment"),
                                                                dr.Item("signature"),
                                                                dr.Item("Phone1"),
                                                                dr.Item("Hometown"),
                                                                dr.Item("MaidenName"),
                                                                dr.Item("NonResident"),
                                                                dr.Item("SecondaryJob"),
                                                                dr.Item("IDNo"),
                                                                dr.Item("IDType"),
                                                                dr.Item("SSNO"),
                                                                dr.Item("ResidentialAddress"),
                                                                dr.Item("DigitalAddress"))
                        lst.Add(a)
                    End While
                    dr.Close()
                    cmd.Connection.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same query as selectemployee4loanpayment. Errors return Nothing without a message.
    ''' </summary>
    Public Function selectemployee4payment() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' No filter is applied in code; the procedure alone decides which employees
                    ' are listed for payment.
                    .CommandText = "selectemployees4payment"
                    dr = .ExecuteReader()
                    Dim lst As New ArrayList
                    While dr.Read()
                        ' Two arguments only: the id from empId and the name, so all other fields
                        ' keep constructor defaults.
                        Dim a As New employee(dr.Item("empId"), dr.Item("employeename"))
                        lst.Add(a)
                    End While
                    dr.Close()
                    .Connection.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' An empty dept is attached, so Dept is an object rather than Nothing for code that reads it.
    ''' </summary>
    Public Function selectEmployeesNotOnPayRoll() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' No parameters are sent; the procedure decides who counts as not on payroll.
                    .CommandText = "selectEmployeesNotOnPayRoll"
                    dr = .ExecuteReader()
                    Dim lst As New ArrayList
                    While dr.Read()
                        ' New dept() fills argument 8 and the last and middle names fill 11 and
                        ' 12. These two name columns are passed without a DBNull guard.
                        Dim a As New employee(dr.Item("employeeId"),
                                              dr.Item("employeename"), , , , , , New dept(),
                                              , , dr.Item("employeeLastName"), dr.Item("employeeMiddleName"))
                        lst.Add(a)
                    End While
                    dr.Close()
                    .Connection.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Fills id, title (7th argument), an empty dept, and last and middle name.
    ''' </summary>
    Public Function SelectSeniorManagement() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectSeniorManagement"
                    dr = .ExecuteReader()
                    Dim lst As New ArrayList
                    While dr.Read()
                        ' Title reaches argument 7 and is upper-cased by its setter; address,
                        ' city, email and phone stay "".
                        Dim a As New employee(dr.Item("employeeId"),
                                              dr.Item("employeename"), ,
                                              , ,
                                              , dr.Item("EmployeeTitle"),
                                              New dept(),
                                              , ,
                                              dr.Item("employeeLastName"),
                                              dr.Item("employeeMiddleName"))
                        lst.Add(a)
                    End While
                    dr.Close()
                    .Connection.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Same full mapping as searchemployee, covering every row of the selectemployees procedure.
    ''' </summary>
    Public Function selectemployee() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' No parameters are sent; every row the selectemployees procedure returns is
                    ' mapped.
                    .CommandText = "selectemployees"
                    dr = .ExecuteReader()
                    Dim lst As New ArrayList
                    While dr.Read()
                        ' The department head is attached as an id-only employee built from
                        ' DeptHeadID, so no further query is made per row.
                        Dim a As New employee(dr.Item("employeeId"),
                                              dr.Item("employeename"),
                                              dr.Item("employeeaddress"),
                                              dr.Item("employeecity"),
                                              IIf(dr.Item("employeeemail") Is System.DBNull.Value, " ", dr.Item("employeeemail")),
                                              dr.Item("employeephone"),
                                              dr.Item("employeetitle"),
                                              New dept(dr.Item("deptid"),
                                                         dr.Item("deptname"),
                                                         New employee(dr.Item("DeptHeadID"))),
                                              New location(pname:=IIf(dr.Item("locationname") Is System.DBNull.Value, "", dr.Item("locationname"))),
                                              dr.Item("TIN"),
                                              IIf(dr.Item("employeeLastname") Is System.DBNull.Value, "", dr.Item("employeeLastname")),
                                              IIf(dr.Item("employeeMiddleName") Is System.DBNull.Value, "", dr.Item("employeeMiddleName")),
                                              dr.Item("NextOfKin"),
                                              dr.Item("NextOfKinPhone"),
                                              dr.Item("StaffNo"),
                                              dr.Item("EmployeeStatus"),
                                              dr.Item("MaritalStatus"),
                                              dr.Item("Gender"),
                                              dr.Item("employeeDOB"),
                                              dr.Item("employeeDOE"),
                                              dr.Item("Picture"),
                                              New employeeStaffType(dr.Item("StaffTypeID"), dr.Item("employeeStaffType")),
                                              ,
                                              New paygrade(dr.Item("paygradeid"),
                                                           dr.Item("PayGrade")),
                                              New payrollsalary(New employee(),
                                                                pbasicsalary:=0,
                                                                    pssfno:=IIf(dr.Item("ssfno") Is System.DBNull.Value, "", dr.Item("ssfno")),
                                                                    paccountno:=IIf(dr.Item("accountno") Is System.DBNull.Value, "", dr.Item("accountno")),
                                                                    pempmbank:=New empbank(
                                                                    pempbankid:=IIf(dr.Item("empbankid") Is System.DBNull.Value, 0, dr.Item("empbankid")),
                                                                    pname:=dr.Item("empbankname")),
                                                                    pempBankBranch:=New empbankbranch(
                                                                    pbranchid:=IIf(dr.Item("empbankbranchid") Is System.DBNull.Value, 0, dr.Item("empbankbranchid")),
                                                                    pname:=dr.Item("branchname"),
                                                                    pBranchCode:="")),
                                                                dr.Item("TerminationDate"),
                                                                New terminationreason(dr.Item("TerminationReasonID"), dr.Item("terminationreason")),
                                                                New positionclassification(dr.Item("ClassificationID"), dr.Item("positionclassificationName")),
                                                                dr.Item("Certificate"),
                                                                "ON DUTY", ,
                                                                dr.Item("DateOf1stAppoint"),
                                                                dr.Item("PositionOn1stAppointment"),
                                                                dr.Item("DateOfCurrentAppointment"),
                                                                dr.Item("signature"),
                                                                dr.Item("Phone1"),
                                                                dr.Item("Hometown"),
                                                                dr.Item("MaidenName"),
                                                                dr.Item("NonResident"),
                                                                dr.Item("SecondaryJob"),
                                                                dr.Item("IDNo"),
                                                                dr.Item("IDType"),
                                                                dr.Item("SSNO"),
                                                                dr.Item("ResidentialAddress"),
                                                                dr.Item("DigitalAddress"))
                        lst.Add(a)
                    End While
                    dr.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Builds payroll records with a dept of id 0 plus its name, BasicSalary inside payrollsalary,
    ''' and loan balance and monthly deduction inside payroll_loan. TerminationDate is passed
    ''' Nothing, which is Date.MinValue.
    ''' </summary>
    Public Function selectPayrollemployee() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPayrollEmployees"
                    dr = .ExecuteReader()
                    Dim lst As New ArrayList
                    While dr.Read()
                        ' Slots used: phone 6, dept 8, last and middle name 11 and 12,
                        ' payrollsalary 25, Nothing for TerminationDate 26, "ON DUTY" 30 and the
                        ' loan 31. Last and middle name are guarded against NULL; employeename,
                        ' employeephone, deptname, BasicSalary, LoanBalance and MonthlyDeduct are
                        ' not.
                        Dim a As New employee(dr.Item("employeeId"),
                                              dr.Item("employeename"),
                                              , , ,
                                              dr.Item("employeephone"),
                                              , New dept(0, dr.Item("deptname")), ,
                                              , IIf(dr.Item("employeeLastname") Is System.DBNull.Value, "", dr.Item("employeeLastname")),
                                              IIf(dr.Item("employeeMiddleName") Is System.DBNull.Value, "", dr.Item("employeeMiddleName")), , , , , , , , , , , , ,
                        New payrollsalary(, dr.Item("BasicSalary"),
                                                                              , ,
                                                                              , ,
                                                                              True, True, True, 0, "", ""),
                        Nothing, , , , "ON DUTY",
                        New payroll_loan(pbalance:=dr.Item("LoanBalance"), pMonthlyDeduction:=dr.Item("MonthlyDeduct")))

                        lst.Add(a)
                    End While
                    dr.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Passes vJobType and vDirection as pJobType and pDirection. Rows are mapped as in
    ''' SelectDeliveryEmployees.
    ''' </summary>
    Public Function selectemployeeByJobType(ByVal vDirection As String, ByVal vJobType As String) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectEmployeesByJobType"
                    .Parameters.AddWithValue("pJobType", vJobType)
                    ' Parameters are bound to the procedure by name, so their order here need not
                    ' follow the method's argument order, where direction comes first.
                    .Parameters.AddWithValue("pDirection", vDirection)
                    dr = .ExecuteReader()
                    Dim lst As New ArrayList
                    While dr.Read()
                        Dim a As New employee(dr.Item("employeeId"),
                                              dr.Item("employeename"),
                                              dr.Item("employeeaddress"),
                                              dr.Item("employeecity"),
                                              IIf(dr.Item("employeeemail") Is System.DBNull.Value, " ", dr.Item("employeeemail")),
                                              dr.Item("employeephone"),
                                              dr.Item("employeetitle"),
                                              New dept(, dr.Item("deptname")),
                                              New location(pname:=IIf(dr.Item("locationname") Is System.DBNull.Value, "", dr.Item("locationname"))),
                                              dr.Item("TIN"),
                                              IIf(dr.Item("employeeLastname") Is System.DBNull.Value, "", dr.Item("employeeLastname")),
                                              IIf(dr.Item("employeeMiddleName") Is System.DBNull.Value, "", dr.Item("employeeMiddleName")),
                                              dr.Item("NextOfKin"),
                                              dr.Item("NextOfKinPhone"),
                                              dr.Item("StaffNo"),
                                              dr.Item("EmployeeStatus"),
                                              dr.Item("MaritalStatus"),
                                              dr.Item("Gender"),
                                              dr.Item("employeeDOB"),
                                              dr.Item("employeeDOE"),
                                              ,
                                              New employeeStaffType(dr.Item("StaffTypeID"), dr.Item("employeeStaffType")),
                                              ,
                                              ,
                                              ,
                                              ,
                                              , , , "ON DUTY")
                        lst.Add(a)
                    End While
                    dr.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' The comma joins act as inner joins. An employee with no payrollbasic row, or whose location
    ''' or dept has no payroll row, is left out. Basic salary comes from payrollbasic, and the pay
    ''' grade carries only its id.
    ''' </summary>
    Public Function selectSalariedEmployee() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' The commas in the FROM clause list tables whose join conditions sit in the
                    ' WHERE clause, and the rows are ordered by employeename.
                    .CommandText = "select * from vwemployee emp,payrollbasic pb,payrolllocations pl, payrolldepts pd where pb.employeeid = emp.employeeid and emp.locationid = pl.locationid and emp.deptid = pd.deptid order by employeename"
                    dr = .ExecuteReader()
                    Dim lst As New ArrayList
                    While dr.Read()
                        ' TIN is skipped, so it is "" here, and location gets both id and name
                        ' from the row, unlike most readers. Last and middle name are passed
                        ' without a DBNull guard.
                        Dim a As New employee(dr.Item("employeeId"),
                                              dr.Item("employeename"),
                                              dr.Item("employeeaddress"),
                                              dr.Item("employeecity"),
                                              IIf(dr.Item("employeeemail") Is System.DBNull.Value, " ", dr.Item("employeeemail")),
                                              dr.Item("employeephone"),
                                              dr.Item("employeetitle"),
                                              New dept(dr.Item("deptid"),
                                                         dr.Item("deptname")),
                                              New location(dr.Item("locationid"), dr.Item("locationname")),
                                              ,
                                              dr.Item("employeeLastName"),
                                              dr.Item("employeeMiddleName"),
                                              , , , , ,
                                              , , , , ,
                                              , New paygrade(dr.Item("PaygradeID"), ),
                                              New payrollsalary(, dr.Item("Basicsalary"),
                                                                              , ,
                                                                              , ,
                                                                              True, True, True, 0),
                                              , , , , "ON DUTY")
                        lst.Add(a)
                    End While
                    dr.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists employees on Paygrade.paygradeid, so Paygrade must be set before the call.
    ''' </summary>
    Public Function selectEmployeeByPayGradeID() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' The pay grade id is appended into the SQL text as its string form, so no
                    ' parameter object is involved.
                    .CommandText = "select * from vwemployee emp where paygradeid = " & Paygrade.paygradeid
                    dr = .ExecuteReader()
                    Dim lst As New ArrayList
                    While dr.Read()
                        ' Same slots as selectSalariedEmployee up to the pay grade, which carries
                        ' only its id; no salary or LocationStatus is passed.
                        Dim a As New employee(dr.Item("employeeId"),
                                              dr.Item("employeename"),
                                              dr.Item("employeeaddress"),
                                              dr.Item("employeecity"),
                                              IIf(dr.Item("employeeemail") Is System.DBNull.Value, " ", dr.Item("employeeemail")),
                                              dr.Item("employeephone"),
                                              dr.Item("employeetitle"),
                                              New dept(dr.Item("deptid"), dr.Item("deptname")),
                                              New location(dr.Item("locationid"), dr.Item("locationname")),
                                              ,
                                              dr.Item("employeeLastName"),
                                              dr.Item("employeeMiddleName"),
                                              , , , , ,
                                              , , , , ,
                                              , New paygrade(dr.Item("PaygradeID"), ))
                        lst.Add(a)
                    End While
                    dr.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Fills id, name, address, email, dept name, and last and middle name. Email is unguarded
    ''' here, so a NULL email ends the read.
    ''' </summary>
    Public Function selectDriverEmployeeByCar() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' The command sends no parameters to this procedure.
                    .CommandText = "SelectEmployeeDriversByCarID"
                    dr = .ExecuteReader()
                    Dim lst As New ArrayList
                    While dr.Read()
                        ' City, phone and title are skipped; dept with name only is argument 8,
                        ' and last and middle name are 11 and 12, both unguarded.
                        Dim a As New employee(dr.Item("employeeId"),
                                              dr.Item("employeename"),
                                              dr.Item("employeeaddress"), , dr.Item("employeeemail"),
                                              , , New dept(, dr.Item("DeptName"), Nothing), ,
                                              , dr.Item("employeeLastName"), dr.Item("employeeMiddleName"))
                        lst.Add(a)
                    End While
                    dr.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the head of deptID with only id and Status (the 16th argument) set. The result is
    ''' Nothing when there is no row, on error, or when connect fails. If there are several rows,
    ''' the last one wins.
    ''' </summary>
    Public Function SelectDepHeadStatus(ByVal deptID As String) As employee
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectDeptHeadStatus"
                    ' deptID is a String here and is sent as given under pDeptID.
                    .Parameters.AddWithValue("pDeptID", deptID)
                    dr = .ExecuteReader()
                    Dim a As employee = Nothing
                    While dr.Read()
                        a = New employee(dr.Item("employeeId"), , , , , , , , , , , , , , , dr.Item("EmployeeStatus"))
                    End While
                    dr.Close()
                    Return a
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Same shape as SelectDepHeadStatus, read from the SelectGMStatus procedure.
    ''' </summary>
    Public Function SelectGMStatus() As employee
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectGMStatus"
                    dr = .ExecuteReader()
                    Dim a As employee = Nothing
                    While dr.Read()
                        a = New employee(dr.Item("employeeId"), , , , , , , , , , , , , , , dr.Item("EmployeeStatus"))
                    End While
                    dr.Close()
                    Return a
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' DateDiff counts calendar boundaries crossed, not completed intervals. Years are the whole
    ''' twelves in the total month boundaries and months the remainder. With 29 month boundaries
    ''' between dat and today, the result is "2Yrs 5Mths" (29 = 24 + 5). No space separates a number
    ''' from its unit. A dat later than today gives negative counts.
    ''' </summary>
    Public Function GetPeriod(dat As Date) As String
        ' Now.Date drops the time of day, so only calendar dates count. For dat on 31 January and
        ' today on 1 February, one month boundary is crossed and the result is "0Yrs 1Mths",
        ' though a single day has passed.
        Dim months As Integer = DateDiff(DateInterval.Month, dat, Now.Date)
        ' \ is integer division and Mod keeps the sign of months, so -5 months gives 0 and -5,
        ' producing "0Yrs -5Mths".
        Return (months \ 12) & "Yrs " & (months Mod 12) & "Mths"
    End Function
    ''' <summary>
    ''' Same mapping as selectDriverEmployeeByCar.
    ''' </summary>
    Public Function selectDriverEmployee() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectEmployeeDrivers"
                    dr = .ExecuteReader()
                    Dim lst As New ArrayList
                    While dr.Read()
                        Dim a As New employee(dr.Item("employeeId"),
                                              dr.Item("employeename"),
                                              dr.Item("employeeaddress"), , dr.Item("employeeemail"),
                                              , , New dept(, dr.Item("DeptName"), Nothing), ,
                                              , dr.Item("employeeLastName"), dr.Item("employeeMiddleName"))
                        lst.Add(a)
                    End While
                    dr.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Rows from the drivers table carry no employeeId, so records keep id 0. licensenumber is
    ''' passed third and therefore lands in address, upper-cased by its setter.
    ''' </summary>
    Public Function selectDriver() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' Reads the drivers table, not vwemployee, so only the drivername and
                    ' licensenumber columns are used.
                    .CommandText = "select * from drivers"
                    dr = .ExecuteReader()
                    Dim lst As New ArrayList
                    While dr.Read()
                        Dim a As New employee(, dr.Item("drivername"), dr.Item("licensenumber"))
                        lst.Add(a)
                    End While
                    dr.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Same mapping as selectDriver, filtered by an exact driver name.
    ''' </summary>
    Public Function selectDriverLicense(ByVal name As String) As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from drivers where drivername = @pDriverName"
                    ' The name is bound as a parameter and compared with =, so it must match a
                    ' stored driver name exactly.
                    .Parameters.AddWithValue("@pDriverName", name)
                    dr = .ExecuteReader()
                    Dim lst As New ArrayList
                    While dr.Read()
                        Dim a As New employee(, dr.Item("drivername"), dr.Item("licensenumber"))
                        lst.Add(a)
                    End While
                    dr.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns only id and name, sorted by employeename.
    ''' </summary>
    Public Function selectemployeeCombo() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' The view comboemployees supplies only what the combo needs, sorted ascending
                    ' by employeename in SQL.
                    .CommandText = "select * from comboemployees order by employeename asc"
                    dr = .ExecuteReader()
                    Dim lst As New ArrayList
                    While dr.Read()
                        Dim a As New employee(dr.Item("employeeId"), dr.Item("employeename"))
                        lst.Add(a)
                    End While
                    dr.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Updates every core field of employeeid from this instance. Unlike addemployee, Status comes
    ''' from the property. Terminationreason must be set, because its id is read. Returns True on
    ''' success and False on error; when connect fails, the function ends without a Return and gives
    ''' False.
    ''' </summary>
    Function editemployee() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editemployee"
                    ' employeeid picks the row to update, so it must hold the id of an existing
                    ' record, such as one read by a select method or returned by addemployee and
                    ' then assigned.
                    .Parameters.AddWithValue("pemployeeid", employeeid)
                    .Parameters.AddWithValue("pname", Name.ToUpper)
                    .Parameters.AddWithValue("paddress", address.ToUpper)
                    .Parameters.AddWithValue("pcity", city.ToUpper)
                    .Parameters.AddWithValue("pemail", email)
                    .Parameters.AddWithValue("pphone", phone)
                    .Parameters.AddWithValue("pTitle", Title)
                    .Parameters.AddWithValue("pdeptid", Dept.deptid)
                    .Parameters.AddWithValue("plocationid", Location.locationid)
                    .Parameters.AddWithValue("pLastname", LastName)
                    .Parameters.AddWithValue("pMiddleName", Middlename)
                    .Parameters.AddWithValue("pMaritalStatus", MaritalStatus)
                    .Parameters.AddWithValue("pPicture", Picture)
                    .Parameters.AddWithValue("pGender", Gender)
                    .Parameters.AddWithValue("pDOB", DOB)
                    .Parameters.AddWithValue("pDOE", DOE)
                    .Parameters.AddWithValue("pStaffTypeID", StaffType.employeeStaffTypeid)
                    .Parameters.AddWithValue("pStaffNo", StaffNo)
                    .Parameters.AddWithValue("pNextOfKin", NextOfKin)
                    .Parameters.AddWithValue("pNextOfKinPhone", NextOfKinPhone)
                    .Parameters.AddWithValue("ppaygradeID", Paygrade.paygradeid)
                    ' Status is sent as held, so this is where a record's status can change away
                    ' from the "ACTIVE" set on insert.
                    .Parameters.AddWithValue("pStatus", Status)
                    .Parameters.AddWithValue("pTIN", TIN)
                    .Parameters.AddWithValue("pCertificate", Certificate)
                    .Parameters.AddWithValue("pTerminationreasonID", Terminationreason.terminationreasonid)
                    ' An unset TerminationDate goes out as Date.MinValue.
                    .Parameters.AddWithValue("pTerminationDate", TerminationDate)
                    .Parameters.AddWithValue("pPositionClassificationID", PositionClassification.positionclassificationid)
                    .Parameters.AddWithValue("pNonResident", NonResident)
                    .Parameters.AddWithValue("pSecondaryJob", SecondaryJob)

                    ' Runs without a transaction, and the education lists are not written by this
                    ' method.
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Parameters.Clear()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Same update through editemployeeNew, adding appointment, identity and address fields, then
    ''' writes the education lists for this employeeid.
    ''' </summary>
    Function editemployeeNew() As Boolean
        Dim cmd As New MySqlCommand
        Dim trans As MySql.Data.MySqlClient.MySqlTransaction = Nothing
        Try
            If connect() = True Then
                ' As in addemployeeNew, the update and both education helpers share trans on _cn,
                ' so they commit together.
                trans = _cn.BeginTransaction
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editemployeeNew"
                    .Parameters.AddWithValue("pemployeeid", employeeid)
                    .Parameters.AddWithValue("pname", Name.ToUpper)
                    .Parameters.AddWithValue("paddress", address.ToUpper)
                    .Parameters.AddWithValue("pcity", city.ToUpper)
                    .Parameters.AddWithValue("pemail", email)
                    .Parameters.AddWithValue("pphone", phone)
                    .Parameters.AddWithValue("pTitle", Title)
                    .Parameters.AddWithValue("pdeptid", Dept.deptid)
                    .Parameters.AddWithValue("plocationid", Location.locationid)
                    .Parameters.AddWithValue("pLastname", LastName)
                    .Parameters.AddWithValue("pMiddleName", Middlename)
                    .Parameters.AddWithValue("pMaritalStatus", MaritalStatus)
                    .Parameters.AddWithValue("pPicture", Picture)
                    .Parameters.AddWithValue("pGender", Gender)
                    .Parameters.AddWithValue("pDOB", DOB)
                    .Parameters.AddWithValue("pDOE", DOE)
                    .Parameters.AddWithValue("pStaffTypeID", StaffType.employeeStaffTypeid)
                    .Parameters.AddWithValue("pStaffNo", StaffNo)
                    .Parameters.AddWithValue("pNextOfKin", NextOfKin)
                    .Parameters.AddWithValue("pNextOfKinPhone", NextOfKinPhone)
                    .Parameters.AddWithValue("ppaygradeID", Paygrade.paygradeid)
                    .Parameters.AddWithValue("pStatus", Status)
                    .Parameters.AddWithValue("pTIN", TIN)
                    .Parameters.AddWithValue("pCertificate", Certificate)
                    .Parameters.AddWithValue("pTerminationreasonID", Terminationreason.terminationreasonid)
                    .Parameters.AddWithValue("pTerminationDate", TerminationDate)
                    .Parameters.AddWithValue("pPositionClassificationID", PositionClassification.positionclassificationid)
                    .Parameters.AddWithValue("pDateOf1stAppoint", DateOf1stAppoint)
                    .Parameters.AddWithValue("pPositionOn1stAppointment", PositionOn1stAppointment)
                    .Parameters.AddWithValue("pDateOfCurrentAppointment", DateOfCurrentAppointment)
                    .Parameters.AddWithValue("pSignature", Signature)
                    .Parameters.AddWithValue("pPhone1", Phone1)
                    .Parameters.AddWithValue("pHometown", Hometown)
                    .Parameters.AddWithValue("pMaidenName", MaidenName)
                    .Parameters.AddWithValue("pNonResident", NonResident)
                    .Parameters.AddWithValue("pSecondaryJob", SecondaryJob)
                    .Parameters.AddWithValue("pIDNo", IDNo)
                    .Parameters.AddWithValue("pIDType", IDTYpe)
                    .Parameters.AddWithValue("pSSNO", SSNO)
                    .Parameters.AddWithValue("pResidentialAddress", ResidentialAddress)
                    .Parameters.AddWithValue("pDigitalAddress", DigitalAddress)
                    ' ExecuteNonQuery suffices because no id is read back; the record keeps its
                    ' employeeid.
                    .ExecuteNonQuery()

                    ' The helpers key their rows by this record's existing employeeid, which the
                    ' update leaves unchanged.
                    Dim c As New HigherEducationValueUpdatedEventArgs
                    c.Employeeid = Me.employeeid

                    Dim Exam As New ExamsEducationValueUpdatedEventArgs()
                    Exam.Employeeid = Me.employeeid



                    ' Same short-circuit as addemployeeNew: exam rows are written only after the
                    ' higher-education rows succeed, and Commit runs only when both return True.
                    If (c.Addhighereducation(higherlst, _cn, trans) AndAlso Exam.Addexamseducation(examslst, _cn, trans)) Then
                        ' Commit makes the updated employee row and both education sets permanent
                        ' together.
                        trans.Commit()
                    Else
                        ' The failing helper has already rolled trans back.
                        Return False
                    End If

                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Parameters.Clear()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Sends employeeid and Paygrade.paygradeid to addEmployeepaygrade, so Paygrade must be set
    ''' before the call.
    ''' </summary>
    Function ApplyEmployeepaygrade() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addEmployeepaygrade"
                    .Parameters.AddWithValue("pemployeeid", employeeid)
                    ' A Nothing Paygrade throws here inside the Try, so the method shows a message
                    ' and returns False.
                    .Parameters.AddWithValue("ppaygradeID", Paygrade.paygradeid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Parameters.Clear()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Employees linked to the given bill of lading, with id and name only.
    ''' </summary>
    Public Function selectemployeebybilloflading(ByVal hsebilloflading As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectemployeesbyBillofLading"
                    ' The bill of lading text is bound as pbilloflading rather than placed in the
                    ' command text.
                    .Parameters.AddWithValue("pbilloflading", hsebilloflading)
                    Dim lst As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    While dr.Read()
                        Dim a As New employee(dr.Item("employeeid"), dr.Item("employeename"))
                        lst.Add(a)
                    End While
                    dr.Close()
                    .Connection.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Overload that reads the employees table by sid. CommandType is assigned twice, and the
    ''' second value, Text, is the one in force when the query runs.
    ''' </summary>
    Public Function selectemployeebyid(ByVal sid As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' sid is appended into the text, and this reads the employees table by its id
                    ' column rather than the vwemployee view used by the parameterless overload.
                    .CommandText = "select * from employees where id = " & sid
                    .CommandType = CommandType.Text
                    Dim lst As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    While dr.Read()
                        ' All six columns are passed without a DBNull guard, so a NULL email here
                        ' ends the read rather than becoming " ".
                        Dim a As New employee(dr.Item("employeeId"), dr.Item("employeename"), dr.Item("employeeaddress"), dr.Item("employeecity"), dr.Item("employeeemail"), dr.Item("employeephone"))
                        lst.Add(a)
                    End While
                    dr.Close()
                    .Connection.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns 1 when the procedure runs. On any caught exception, or when connect fails, the
    ''' function ends without a Return and gives Integer's default of 0.
    ''' </summary>
    Function deleteemployee() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteemployee"
                    ' employeeid is sent as held; an instance that was never given an id sends 0.
                    .Parameters.AddWithValue("pemployeeid", employeeid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return 1
                End With
            End If
        Catch ex As MySql.Data.MySqlClient.MySqlException
            ' MySQL raises error 1451 when the row is still referenced through a foreign key.
            ' Other MySqlException numbers show their own message.
            If ex.Number = 1451 Then
                ' This message is chosen by MySQL error number, so only the foreign-key case gets
                ' the fixed text and the Critical style.
                MsgBox("employee is linked to a consolidation", MsgBoxStyle.Critical, "Cannot delete")
            Else
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            End If
        Catch ex As Exception
            ' Reached only for exceptions that are not MySqlException, because VB tests Catch
            ' clauses from top to bottom and the MySqlException clause above takes those first.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Sets the system flag syst for employeeid through updatesystememployee. Returns 1 on success,
    ''' and 0 on error or when connect fails.
    ''' </summary>
    Function SystemEmployee(ByVal syst As Boolean) As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "updatesystememployee"
                    .Parameters.AddWithValue("pemployeeid", employeeid)
                    ' The flag is sent as given, True or False, under psystemid for the row picked
                    ' by employeeid.
                    .Parameters.AddWithValue("psystemid", syst)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Returns String.Empty in four cases: when connect fails, on error, when the procedure returns
    ''' no row (ExecuteScalar gives Nothing), and when the value is NULL, because DBNull.ToString()
    ''' is an empty string.
    ''' </summary>
    Public Function GetDeptHeadEmail(deptId As Integer) As String
        ' This local hides the email property for the rest of the function.
        Dim email As String = String.Empty
        ' Created with no connection, so if connect() fails, Connection stays Nothing and the
        ' Finally skips Close.
        Dim cmd As New MySqlCommand()

        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "GetDeptHeadEmail"

                    ' Add parameter for the stored procedure
                    .Parameters.AddWithValue("@p_DeptId", deptId)

                    ' Execute the command and retrieve the scalar result
                    Dim result As Object = .ExecuteScalar()
                    If result IsNot Nothing Then
                        email = result.ToString()
                    End If
                End With
            End If
        Catch ex As Exception
            ' Handle any errors that might have occurred
            MessageBox.Show("An error occurred: " & ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try

        Return email
    End Function

End Class
