' Holds one company's profile and also runs the MySQL data access for it, so the same class acts
' as both record and gateway. Most methods work through the shared _cn connection after connect()
' or XMLAppConnect() succeeds; SelectCompany opens its own connection from GetConnectionString()
' instead, and every method closes its connection when done. The select methods build fresh
' company objects from result rows, while the add, edit and delete methods send the current
' instance's property values to stored procedures. CreateCompanyDatabase names a per-company
' database after the id, records that name, runs two SQL script files into it and reports progress
' through the three events. Failures are caught inside each method and come back as Nothing, False
' or 0, sometimes after a message box.
Imports MySql.Data.MySqlClient


''' <summary>
''' Marked Serializable, so every field takes part in runtime serialization, including whatever
''' object the logo field holds.
''' </summary>
<Serializable> Public Class company
    ''' <summary>
    ''' Only CreateCompanyDatabase raises these events: OnCreateCommence marks the start of each
    ''' phase, OnDataItemCreated carries each SQL text after it has run, and OnCreateComplete fires
    ''' after the procedures phase and again from its Finally block.
    ''' </summary>
    Public Event OnDataItemCreated As DataItemCreatedEventHandler
    Public Event OnCreateComplete As DataItemCreatedEventHandler
    Public Event OnCreateCommence As DataItemCreatedEventHandler

    Private _companyid As Integer
    Private _name As String
    Private _address As String
    Private _city As String
    Private _email As String
    Private _phone As String
    Private _fax As String
    Private _country As String
    ''' <summary>
    ''' Holds whatever the reader returned for the logo column, DBNull.Value included, and
    ''' editcompany passes it on unchanged as pLogo.
    ''' </summary>
    Private _logo As Object
    Private _database As String
    Private _status As String
    Private _bankAccount As String
    Private _bankName As String
    Private _slogan As String
    Private _ssno As String
    Private _taxNo As String
    Private _IRS_File_Number As String
    Private _SS_File_Number As String
    Private _VATReg As String
    Public Property ssno As String
        Get
            Return _ssno
        End Get
        Set(value As String)
            _ssno = value
        End Set
    End Property
    Public Property TaxNo As String
        Get
            Return _taxNo
        End Get
        Set(value As String)
            _taxNo = value
        End Set
    End Property

    Public Property IRS_File_Number As String
        Get
            Return _IRS_File_Number
        End Get
        Set(value As String)
            _IRS_File_Number = value
        End Set
    End Property
    Public Property SS_File_Number As String
        Get
            Return _SS_File_Number
        End Get
        Set(value As String)
            _SS_File_Number = value
        End Set
    End Property
    Public Property slogan As String
        Get
            Return _slogan
        End Get
        Set(value As String)
            _slogan = value
        End Set
    End Property
    Public Property BankAccount As String
        Get
            Return _bankAccount
        End Get
        Set(value As String)
            _bankAccount = value
        End Set
    End Property
    ''' <summary>
    ''' Both accessors uppercase, so "First Bank" is stored and returned as "FIRST BANK"; the setter
    ''' calls ToUpper on the value, so it must not be Nothing.
    ''' </summary>
    Public Property BankName As String
        Get
            Return _bankName.ToUpper
        End Get
        Set(value As String)
            _bankName = value.ToUpper
        End Set
    End Property

    Public Property companyid As Integer
        Get
            Return _companyid
        End Get
        Set(value As Integer)
            _companyid = value
        End Set
    End Property

    Public Property address As String
        Get
            Return _address
        End Get
        Set(value As String)
            _address = value
        End Set
    End Property
    Public Property address2 As String

    Public Property name As String
        Get
            Return _name
        End Get
        Set(value As String)
            _name = value
        End Set
    End Property

    Public Property city As String
        Get
            Return _city
        End Get
        Set(value As String)
            _city = value
        End Set
    End Property

    Public Property email As String
        Get
            Return _email
        End Get
        Set(value As String)
            _email = value
        End Set
    End Property

    Public Property phone As String
        Get
            Return _phone
        End Get
        Set(value As String)
            _phone = value
        End Set
    End Property

    Public Property fax As String
        Get
            Return _fax
        End Get
        Set(value As String)
            _fax = value
        End Set
    End Property

    Public Property country As String
        Get
            Return _country
        End Get
        Set(value As String)
            _country = value
        End Set
    End Property

    Public Property logo As Object
        Get
            Return _logo
        End Get
        Set(value As Object)
            _logo = value
        End Set
    End Property

    Public Property database As String
        Get
            Return _database
        End Get
        Set(value As String)
            _database = value
        End Set
    End Property

    Public Property Status As String
        Get
            Return _status
        End Get
        Set(value As String)
            _status = value
        End Set
    End Property

    Public Property VATReg As String
        Get
            Return _VATReg
        End Get
        Set(ByVal value As String)
            _VATReg = value
        End Set
    End Property

    ''' <summary>
    ''' These auto-implemented properties have no field declared above; the constructor fills all of
    ''' them except IMPEXPJobNumber, which stays False.
    ''' </summary>
    Public Property Tier2No As String
    Public Property GPSCode As String
    Public Property NoSpaceInvoiceNumber As Boolean
    Public Property SendEmailAlerts As Boolean
    Public Property IMPEXPJobNumber As Boolean

    ''' <summary>
    ''' Every parameter is optional, so each query passes by name only the columns it read, and the
    ''' rest keep their defaults of "", 0, Nothing or False. Values go through the property setters,
    ''' so BankName is uppercased here as well.
    ''' </summary>
    Sub New(Optional pcompanyid As Integer = 0, Optional pname As String = "", Optional paddress As String = "", Optional pcity As String = "", Optional pemail As String = "", Optional pphone As String = "",
            Optional pfax As String = "", Optional pcountry As String = "",
            Optional plogo As Object = Nothing, Optional pDatabase As String = "",
            Optional pstatus As String = "", Optional pAccount As String = "", Optional pBankName As String = "",
            Optional pSlogan As String = "", Optional pssno As String = "", Optional ptaxno As String = "", Optional pIRSFileNo As String = "",
            Optional pSSFileNo As String = "", Optional pVATReg As String = "", Optional pTier2No As String = "", Optional pGPSCode As String = "",
            Optional pAddress2 As String = "", Optional pNoSpaceInvoiceNumber As Boolean = False, Optional pSendEmailAlerts As Boolean = False)
        companyid = pcompanyid
        name = pname
        address = paddress
        name = pname
        city = pcity
        country = pcountry
        email = pemail
        phone = pphone
        fax = pfax
        logo = plogo
        database = pDatabase
        Status = pstatus
        BankAccount = pAccount
        BankName = pBankName
        slogan = pSlogan
        ssno = pssno
        TaxNo = ptaxno
        IRS_File_Number = pIRSFileNo
        SS_File_Number = pSSFileNo
        VATReg = pVATReg
        Tier2No = pTier2No
        GPSCode = pGPSCode
        address2 = pAddress2
        NoSpaceInvoiceNumber = pNoSpaceInvoiceNumber
        SendEmailAlerts = pSendEmailAlerts
    End Sub

    ''' <summary>
    ''' Lists the rows of the companies table as lightweight company objects that carry only id,
    ''' name and database name; every other field keeps its constructor default.
    ''' </summary>
    Public Function selectAppCompanies() As ArrayList
        Dim cmd As New MySqlCommand
        Dim reader As MySqlDataReader

        Try
            ' The query runs only when XMLAppConnect() returns True; otherwise control falls
            ' through to the final Return Nothing.
            If XMLAppConnect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from companies"
                    reader = .ExecuteReader
                    Dim comp As company
                    Dim arr As New ArrayList
                    While reader.Read
                        ' A NULL in any of these three columns makes CType or CStr throw, and the
                        ' Catch then discards the whole list and returns Nothing.
                        comp = New company(pcompanyid:=CType(reader("companyId"), Integer), pname:=CStr(reader("companyname")), pDatabase:=CStr(reader("companydatabase")))
                        arr.Add(comp)
                    End While
                    reader.Close()
                    Return arr
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            cmd.Dispose()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Reads the profile row of companydetails. Using blocks close the reader, command and
    ''' connection even when an exception occurs. The method returns Nothing when the table is empty
    ''' or any step throws. ssno is the only column checked for DBNull, where it becomes ""; a NULL
    ''' in any other cast column makes CType throw, so the result is Nothing. Database, status,
    ''' slogan and address2 are passed as Nothing.
    ''' </summary>
    Public Function SelectCompany() As company
        Dim companyDetail As company = Nothing
        Dim ConString As String = GetConnectionString()
        Try

            Using cn As MySqlConnection = New MySqlConnection(ConString)
                cn.Open()
                Using cmd As MySqlCommand = New MySqlCommand("SELECT * FROM companydetails", cn)
                    cmd.CommandType = CommandType.Text
                    ' SingleRow asks the provider for at most one row, so with several rows in the
                    ' table only the first is used.
                    Using reader As MySqlDataReader = cmd.ExecuteReader(CommandBehavior.SingleRow)
                        If reader.Read() Then
                            companyDetail = New company(pcompanyid:=CType(reader.Item("companyId"), Integer),
                                                        pname:=CType(reader.Item("companyname"), String),
                                                        paddress:=CType(reader.Item("companyaddress"), String),
                                                        pcity:=CType(reader.Item("companycity"), String),
                                                        pemail:=CType(reader.Item("companyemail"), String),
                                                        pphone:=CType(reader.Item("companyphone"), String),
                                                        pfax:=CType(reader.Item("companyfax"), String),
                                                        pcountry:=CType(reader.Item("companycountry"), String),
                                                        plogo:=reader.Item("logo"),
                                                        pDatabase:=Nothing,
                                                        pstatus:=Nothing,
                                                        pAccount:=CType(reader.Item("BankAccount"), String),
                                                        pBankName:=CType(reader.Item("BankName"), String),
                                                        pSlogan:=Nothing,
                                                        pssno:=If(reader.Item("ssno") Is DBNull.Value, "", CType(reader.Item("ssno"), String)),
                                                        ptaxno:=CType(reader.Item("taxNo"), String),
                                                        pIRSFileNo:=CType(reader.Item("TaxFileNo"), String),
                                                        pSSFileNo:=CType(reader.Item("SSFileNo"), String),
                                                        pVATReg:=CType(reader.Item("VATReg"), String),
                                                        pTier2No:=CType(reader.Item("Tier2No"), String),
                                                        pGPSCode:=CType(reader.Item("GPSCode"), String),
                                                        pAddress2:=Nothing,
                                                        pNoSpaceInvoiceNumber:=CType(reader.Item("NoSpaceInvoiceNumber"), Boolean),
                                                        pSendEmailAlerts:=CType(reader.Item("SendEmailAlerts"), Boolean))
                        End If
                    End Using
                End Using
            End Using

        Catch ex As Exception
            Return Nothing
        End Try
        Return companyDetail
    End Function
    ''' <summary>
    ''' Reads companydetails over the shared connection. Unlike SelectCompany it fills the database
    ''' column, but none of the bank or tax fields. With no rows the loop never runs, and a default
    ''' company with companyid 0 is returned rather than Nothing. A NULL in any cast column returns
    ''' Nothing.
    ''' </summary>
    Public Function selectcompany1() As company
        Dim cmd As New MySqlCommand
        Dim reader As MySqlDataReader

        Try
            If connect() Then
                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from companydetails"
                    reader = .ExecuteReader(CommandBehavior.SingleRow)
                    Dim comp As New company

                    ' With SingleRow the loop runs at most once, replacing the default company
                    ' created just above.
                    While reader.Read
                        comp = New company(pcompanyid:=CType(reader.Item("companyId"), Integer), pname:=CStr(reader.Item("companyname")), paddress:=CStr(reader.Item("companyaddress")), pcity:=CStr(reader.Item("companycity")), pemail:=CStr(reader.Item("companyemail")), pphone:=CStr(reader.Item("companyphone")), pfax:=CStr(reader.Item("companyfax")), pcountry:=CStr(reader.Item("companycountry")), plogo:=reader.Item("logo"), pDatabase:=CStr(reader.Item("database")))
                    End While
                    reader.Close()
                    Return comp
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing

    End Function
    ''' <summary>
    ''' Finds the company a user belongs to by joining companyusers to companies on companyID. An
    ''' unknown user gives back a default company with companyid 0, not Nothing, so callers have to
    ''' test the id. If the name matches several rows, SingleRow keeps only the first.
    ''' </summary>
    Public Function selectUserCompany(userNm As String) As company
        Dim cmd As New MySqlCommand
        Dim reader As MySqlDataReader

        Try
            If XMLAppConnect() Then
                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "SELECT * FROM companyusers cu INNER JOIN companies c ON (cu.companyID = c.companyID) WHERE Username = @userNm"
                    ' The user name is bound as a parameter, so its text is never spliced into the
                    ' SQL string.
                    .Parameters.AddWithValue("@userNm", userNm)
                    reader = .ExecuteReader(CommandBehavior.SingleRow)
                    Dim comp As New company

                    While reader.Read
                        comp = New company(pcompanyid:=CType(reader.Item("companyId"), Integer), pname:=CStr(reader.Item("companyname")), pDatabase:=CStr(reader.Item("Companydatabase")))
                    End While
                    reader.Close()
                    Return comp
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing

    End Function
    ''' <summary>
    ''' Calls the FumigationReference procedure and returns refNumber from its first row. The reader
    ''' is closed inside the loop just before returning. With no rows, the loop ends and the method
    ''' returns Nothing, as it also does on error or when connect() fails.
    ''' </summary>
    Public Function fumigationRef() As String
        Dim cmd As New MySqlCommand
        Dim reader As MySqlDataReader

        Try
            If connect() Then
                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "FumigationReference"
                    reader = .ExecuteReader
                    While reader.Read
                        Dim ref = CStr(reader.Item("refNumber"))
                        reader.Close()
                        Return ref
                    End While
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Inserts a company through the addcompany procedure, sending only the current name. It
    ''' returns a new company that holds just the companyId the procedure selects back, with every
    ''' other field at its default. The other fields can then be saved by calling editcompany with
    ''' that id. If no row comes back, the id is 0.
    ''' </summary>
    Public Function addNewcompany() As company
        Dim cmd As New MySqlCommand
        Dim reader As MySqlDataReader

        Try
            If connect() Then
                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addcompany"
                    .Parameters.AddWithValue("pname", name)
                    reader = .ExecuteReader(CommandBehavior.SingleRow)
                    Dim comp As New company
                    While reader.Read
                        comp = New company(pcompanyid:=CType(reader.Item("companyId"), Integer))
                    End While
                    reader.Close()
                    Return comp
                End With
            End If
        Catch ex As Exception
            ' The error is shown to the user in a message box before the method returns Nothing.
            MsgBox(ex.Message(), vbInformation)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends the current slogan to the addSlogan procedure and returns True once any rows it
    ''' returns have been read.
    ''' </summary>
    Public Function addSlogan() As Boolean
        Dim cmd As New MySqlCommand
        Dim reader As MySqlDataReader

        Try
            If connect() Then
                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addSlogan"
                    .Parameters.AddWithValue("pslogan", slogan)
                    reader = .ExecuteReader
                    Dim comp As New company
                    While reader.Read
                        comp = New company(pSlogan:=CType(reader.Item("Slogan"), String))
                    End While
                    reader.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message(), vbInformation)
            ' Return Nothing in a Boolean function gives False, so an exception and a failed
            ' connect() both come back as False.
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Updates the row whose id is companyid through the editcompany procedure, sending the current
    ''' values of 17 other properties. Database, status, slogan, address2 and the three Boolean
    ''' flags are not passed. It returns True after the call runs, and False on error (after a
    ''' message box) or when connect() fails.
    ''' </summary>
    Public Function editcompany() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editcompany"
                    .Parameters.AddWithValue("pcompanyId", companyid)
                    .Parameters.AddWithValue("pname", name)
                    .Parameters.AddWithValue("paddress", address)
                    .Parameters.AddWithValue("pcity", city)
                    .Parameters.AddWithValue("pcountry", country)
                    .Parameters.AddWithValue("pphone", phone)
                    .Parameters.AddWithValue("pfax", fax)
                    .Parameters.AddWithValue("pemail", email)
                    .Parameters.AddWithValue("pBankAccount", BankAccount)
                    ' BankName is already uppercase here, because its getter uppercases.
                    .Parameters.AddWithValue("pBankName", BankName)
                    .Parameters.AddWithValue("pssno", ssno)
                    .Parameters.AddWithValue("pTaxNo", TaxNo)
                    .Parameters.AddWithValue("pIRSFileNumber", IRS_File_Number)
                    .Parameters.AddWithValue("pSSFileNumber", SS_File_Number)
                    ' The logo object goes through as held, including DBNull.Value when it was
                    ' read from a NULL column.
                    .Parameters.AddWithValue("pLogo", logo)
                    .Parameters.AddWithValue("pVATReg", VATReg)
                    .Parameters.AddWithValue("pTier2No", Tier2No)
                    .Parameters.AddWithValue("pGPSCode", GPSCode)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message(), vbInformation)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' The row updated is the one for the id argument.
    ''' </summary>
    Public Function editcompanydatabase(ByVal db As String, id As Int16) As Boolean
        ' Returns True once the procedure has run. It returns False when connect() fails or the
        ' call throws, and in the throw case it shows the error in a message box first.
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd

                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editcompanydatabase"
                    .Parameters.AddWithValue("pId", id)
                    .Parameters.AddWithValue("pdatabase", db)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message(), vbInformation)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Builds a separate MySQL database for aCompany, named freightOffice_ followed by its id, so
    ''' companyid 7 gives freightOffice_7; the name is also handed back through the ByRef
    ''' Company_Name. Order matters: first the name is recorded on the company row, then the table
    ''' and trigger script runs as one batch, then the procedure script runs one statement at a
    ''' time. Returns True only when every statement succeeded. Any exception is swallowed and gives
    ''' False, and nothing runs when connect() fails.
    ''' </summary>
    Function CreateCompanyDatabase(ByVal aCompany As company, Optional ByRef Company_Name As String = "") As Boolean
        If connect() Then
            Dim cmd As New MySqlCommand()
            With cmd
                .Connection = _cn
                .CommandType = CommandType.Text
                Company_Name = "freightOffice_" & aCompany.companyid.ToString()
                Dim SQLCommand As String = ""
                Try
                    ' companyid is narrowed to the Int16 parameter here, so an id above 32767
                    ' raises an OverflowException, which the empty Catch absorbs. The Boolean
                    ' result is not checked, so the scripts still run if recording the name fails.
                    editcompanydatabase(Company_Name, aCompany.companyid)
                    RaiseEvent OnCreateCommence("1")
                    ' IF NOT EXISTS lets a repeat run reuse an existing database instead of
                    ' failing on the CREATE.
                    SQLCommand &= "CREATE DATABASE IF NOT EXISTS `" & Company_Name & "`;" & vbCr
                    ' Foreign key checks are switched off for the session, so the script can
                    ' create tables that reference each other in whatever order it lists them.
                    SQLCommand &= "SET FOREIGN_KEY_CHECKS = 0;" & vbCr
                    ' Backticks quote the generated name as an identifier, and USE makes the
                    ' script's unqualified table names land in the new database.
                    SQLCommand &= "USE `" & Company_Name & "`;" & vbCr
                    SQLCommand &= ReadCompanyTableScript()

                    ' CREATE, SET, USE and the whole table script go to the server as a single
                    ' command text.
                    .CommandText = SQLCommand
                    .ExecuteNonQuery()
                    ''run procedures inside database 
                    RaiseEvent OnDataItemCreated(SQLCommand)
                    RaiseEvent OnCreateCommence("2")
                    ' The procedure script is split at every semicolon. Each piece is sent as its
                    ' own command, prefixed with USE for the new database, and the semicolon that
                    ' Split removed is appended again.
                    Dim arr As String() = ReadCompanyProcedureScript.Split(";")
                    For ctr As Integer = arr.GetLowerBound(0) To arr.GetUpperBound(0)
                        SQLCommand = "USE `" & Company_Name & "`;" & vbCr
                        SQLCommand &= arr(ctr) & ";"
                        .CommandText = SQLCommand
                        .ExecuteNonQuery()
                        RaiseEvent OnDataItemCreated(SQLCommand)
                    Next
                    ' On success, listeners see OnCreateComplete twice: "2" here and then
                    ' "Completed" from the Finally block.
                    RaiseEvent OnCreateComplete("2")
                    Return True
                Catch ex As Exception
                Finally
                    ' Finally runs on success and on failure alike, so "Completed" is raised even
                    ' after an exception, once the shared connection is closed.
                    If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
                    cmd.Dispose()
                    RaiseEvent OnCreateComplete("Completed")
                End Try
            End With
        End If
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads the whole table and trigger script. The relative file name resolves against the
    ''' process's current working directory, and a missing file throws, which CreateCompanyDatabase
    ''' catches and turns into False.
    ''' </summary>
    Private Function ReadCompanyTableScript() As String
        Dim fileStreamReader As New System.IO.StreamReader("AutoDatabaseTablesNTriggers.sql")
        Dim txtScript As String = fileStreamReader.ReadToEnd()
        fileStreamReader.Close()
        Return txtScript
    End Function
    ''' <summary>
    ''' Reads the stored procedure script that CreateCompanyDatabase splits on semicolons. The same
    ''' path rule applies, and a missing file ends creation with False after the tables have already
    ''' been created.
    ''' </summary>
    Private Function ReadCompanyProcedureScript() As String
        Dim fileStreamReader As New System.IO.StreamReader("createProcedures.sql")
        Dim txtScript As String = fileStreamReader.ReadToEnd()
        fileStreamReader.Close()
        Return txtScript
    End Function
    ''' <summary>
    ''' Deletes the current company through the deletecompany procedure, identified only by
    ''' companyid. Returns 1 once the call has run, and 0 when connect() fails or the call throws,
    ''' the latter after a warning message box.
    ''' </summary>
    Public Function deletecompany() As Integer
        Dim cmd As New MySqlCommand
        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletecompany"
                    .Parameters.AddWithValue("pcompanyid", companyid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message(), vbExclamation)
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function
End Class
