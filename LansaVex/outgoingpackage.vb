' Holds one outgoing package record and reads and writes it in MySQL. The record is a quantity of
' a package under a cargo release number, with the employee who authorized it, the user, dispatch
' status, date and employee, comments and barcode bytes. Each database method runs only when
' connect() returns True, binds _cn to a fresh MySqlCommand, runs a stored procedure or text
' query, and maps reader rows back into outgoingpackage objects through the positional optional
' constructor. Errors appear in a message box and come back as Nothing, False or 0 rather than
' being rethrown. Write methods read the instance's own properties, so set those before calling.
Imports MySql.Data.MySqlClient

''' <summary>
''' Binary serialization also walks the employee, User and package references held in the fields, so
''' those types must be serializable too, or serializing fails.
''' </summary>
<Serializable()>
Public Class outgoingpackage
    Private _outgoingpackageID As Integer
    Private _CargoReleaseNo, _Comments As String
    Private _authorizedBy As employee
    Private _user As User
    Private _Dispatched As Boolean
    Private _Package As package
    Private _OutgoingQty As Integer
    ''' <summary>
    ''' Date is a value type, so an unset dispatch date holds Date.MinValue rather than Nothing, and
    ''' editoutgoingpackage sends that value as it is.
    ''' </summary>
    Private _dispatchedDate As Date
    Private _dispatchedBy As employee
    ''' <summary>
    ''' Raw image or code bytes, stored only by AddBarcode; no method here reads them back from the
    ''' database.
    ''' </summary>
    Private _barcode As Byte()

    Public Property Barcode() As Byte()
        Get
            Return _barcode
        End Get
        Set(ByVal value As Byte())
            _barcode = value
        End Set
    End Property

    Public Property AuthorizedBy() As employee
        Get
            Return _authorizedBy
        End Get
        Set(ByVal value As employee)
            _authorizedBy = value
        End Set
    End Property

    Public Property DispatchedDate() As Date
        Get
            Return _dispatchedDate
        End Get
        Set(ByVal value As Date)
            _dispatchedDate = value
        End Set
    End Property

    Public Property DispatchedBy() As employee
        Get
            Return _dispatchedBy
        End Get
        Set(ByVal value As employee)
            _dispatchedBy = value
        End Set
    End Property
    Public Property MyUser() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property

    Public Property OutgoingQty() As Integer
        Get
            Return _OutgoingQty
        End Get
        Set(ByVal value As Integer)
            _OutgoingQty = value
        End Set
    End Property

    Public Property outgoingpackageID() As Integer
        Get
            Return _outgoingpackageID
        End Get
        Set(ByVal value As Integer)
            _outgoingpackageID = value
        End Set
    End Property
    Public Property CargoReleaseNo() As String
        Get
            Return _CargoReleaseNo
        End Get
        Set(ByVal value As String)
            _CargoReleaseNo = value
        End Set
    End Property
    Public Property Comments() As String
        Get
            Return _Comments
        End Get
        Set(ByVal value As String)
            _Comments = value
        End Set
    End Property

    Public Property myPackage() As package
        Get
            Return _Package
        End Get
        Set(ByVal value As package)
            _Package = value
        End Set
    End Property
    Public Property Dispatched() As Boolean
        Get
            Return _Dispatched
        End Get
        Set(ByVal value As Boolean)
            _Dispatched = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional and positional, so the select methods fill only leading slots and
    ''' skip the rest with empty commas. Skipped slots keep these defaults: OutgoingQty is 1, not 0,
    ''' and pDispatchedDate = Nothing becomes Date.MinValue.
    ''' </summary>
    Public Sub New(Optional ByVal poutgoingpackageID As Integer = 0,
                   Optional ByVal pCargoReleaseNo As String = "",
                   Optional pPackage As package = Nothing,
                   Optional pOutgoingQty As Integer = 1,
                   Optional pAuthorizedBy As employee = Nothing,
                   Optional pUser As User = Nothing,
                   Optional pDispatchedDate As Date = Nothing,
                   Optional pDispatched As Boolean = False,
                   Optional pDispatchedBy As employee = Nothing,
                   Optional pComments As String = "",
                   Optional pBarcode As Byte() = Nothing)
        outgoingpackageID = poutgoingpackageID
        CargoReleaseNo = pCargoReleaseNo
        myPackage = pPackage
        OutgoingQty = pOutgoingQty
        AuthorizedBy = pAuthorizedBy
        MyUser = pUser
        DispatchedDate = pDispatchedDate
        Dispatched = pDispatched
        DispatchedBy = pDispatchedBy
        Comments = pComments
        Barcode = pBarcode
    End Sub

    ''' <summary>
    ''' Inserts through the addoutgoingpackage procedure and returns a new object holding only the
    ''' ID and CargoReleaseNo the procedure returns; its other fields keep constructor defaults,
    ''' such as OutgoingQty 1. myPackage, AuthorizedBy and MyUser must not be Nothing, or reading
    ''' their IDs throws and the Catch returns Nothing.
    ''' </summary>
    Public Function addoutgoingpackage() As outgoingpackage
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Dim newoutgoingpackage As outgoingpackage
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addoutgoingpackage"
                    .Parameters.AddWithValue("pCargoReleaseNo", CargoReleaseNo)
                    .Parameters.AddWithValue("pPackageID", myPackage.packageid)
                    .Parameters.AddWithValue("pOutgoingQty", OutgoingQty)
                    .Parameters.AddWithValue("pAuthorizedByID", AuthorizedBy.employeeid)
                    .Parameters.AddWithValue("pUserID", MyUser.userid)
                    .Parameters.AddWithValue("pComments", Comments)
                    rd = .ExecuteReader
                    ' Starting at Nothing means a procedure that returns no rows yields Nothing.
                    ' With several rows, the loop keeps only the last.
                    newoutgoingpackage = Nothing
                    While rd.Read
                        ' Reader values are Object and are converted at run time; a DBNull in
                        ' either column throws, and the Catch turns that into Nothing.
                        newoutgoingpackage = New outgoingpackage(rd("outgoingpackageID"), rd("CargoReleaseNo"))
                    End While
                    rd.Close()
                    Return newoutgoingpackage
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            ' Finally runs after the Return inside Try has taken its value, so the reader is
            ' already closed and the returned object is complete before the connection closes.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Stores Barcode against outgoingpackageID, so the record must already exist and carry its ID.
    ''' The result is 1 on success and 0 otherwise; the Catch's False converts to 0 in this Integer
    ''' function, as does a failed connect().
    ''' </summary>
    Public Function AddBarcode() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddOutGoingPackageBarcode"
                    .Parameters.AddWithValue("pOutPackageID", outgoingpackageID)
                    .Parameters.AddWithValue("pBarcode", Barcode)

                    .ExecuteNonQuery()

                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' A lighter insert that sends only the release number, package ID and Dispatched flag, and
    ''' returns the new outgoingpackageID as an Integer. Zero rows, a failed connect() and a caught
    ''' error all give 0, because Nothing converts to 0 here.
    ''' </summary>
    Public Function addoutgoingpackageRet() As Integer
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addoutgoingpackageRet"
                    ' ToUpper uses the current culture, so "ab-12" is stored as "AB-12"; a Nothing
                    ' CargoReleaseNo throws here and the method returns 0.
                    .Parameters.AddWithValue("pCargoReleaseNo", CargoReleaseNo.ToUpper)
                    .Parameters.AddWithValue("pPackageid", myPackage.packageid)
                    .Parameters.AddWithValue("pDispatched", Dispatched)
                    rd = .ExecuteReader
                    Dim moid As Integer
                    While rd.Read
                        ' With several rows, the last ID read wins.
                        moid = rd("outgoingpackageID")
                    End While
                    rd.Close()
                    Return moid
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        cmd.Cancel()
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates nine columns by outgoingpackageID; Comments and Barcode are not sent. DispatchedBy
    ''' must be set even for an undispatched record, because its employeeid is read unconditionally,
    ''' and a Nothing there throws and returns False.
    ''' </summary>
    Public Function editoutgoingpackage() As Boolean
        Dim ti = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editoutgoingpackage"
                    .Parameters.AddWithValue("poutgoingpackageID", outgoingpackageID)
                    .Parameters.AddWithValue("pCargoReleaseNo", CargoReleaseNo)
                    .Parameters.AddWithValue("pPackageID", myPackage.packageid)
                    .Parameters.AddWithValue("pOutgoingQty", OutgoingQty)
                    .Parameters.AddWithValue("pAuthorizedByID", AuthorizedBy.employeeid)
                    .Parameters.AddWithValue("pUserID", MyUser.userid)
                    .Parameters.AddWithValue("pDispatchedDate", DispatchedDate)
                    .Parameters.AddWithValue("pDispatched", Dispatched)
                    .Parameters.AddWithValue("pDispatchedByID", DispatchedBy.employeeid)

                    .ExecuteNonQuery()
                    .Dispose()
                    Return True

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        cmd.Cancel()
        Return False
    End Function

    ''' <summary>
    ''' Runs a text query against the Packages table and returns outgoingpackage objects, each
    ''' holding only the ID, the release number and a package built from its ID. On error or a
    ''' failed connect() it returns Nothing, not an empty list.
    ''' </summary>
    Public Function searchPackage(ByVal sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    Dim sqlWhere, sqlAnd, sqlOr As String
                    Dim sqlColumns() As String = {"CargoReleaseNo"}
                    sqlWhere = ""
                    sqlAnd = ""
                    sqlOr = ""
                    ' Each space-separated word gets its own parameter, and the text is never
                    ' spliced into the SQL. Extra spaces are dropped. Only a blank search gives an
                    ' empty word, whose pattern "%%" matches any value.
                    Dim xs() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim paramIndex As Integer = 0

                    For Each s As String In xs
                        ' sqlAnd is empty before the first word, so the clause opens without a
                        ' joiner; after that each word's clause is joined with ") or (".
                        sqlWhere += sqlAnd
                        sqlOr = ""

                        ' Within one word the columns are joined with " or "; with the single
                        ' CargoReleaseNo column each word adds one like test.
                        For Each field As String In sqlColumns
                            sqlWhere += sqlOr & field & " like @pSearch" & paramIndex
                            sqlOr = " or "
                        Next
                        .Parameters.AddWithValue("@pSearch" & paramIndex, "%" & s & "%")
                        paramIndex += 1
                        ' Words are combined with OR, despite the variable's name. For "AB 12" the
                        ' text becomes select * from Packages where ((CargoReleaseNo like
                        ' @pSearch0) or (CargoReleaseNo like @pSearch1)), with "%AB%" and "%12%",
                        ' so a row matches if any word appears.
                        sqlAnd = ") or ("

                    Next

                    sqlWhere = "select * from Packages where ((" & sqlWhere & "))"
                    .CommandText = sqlWhere
                    .CommandType = CommandType.Text
                    Dim dt As New ArrayList
                    Dim rd As MySqlDataReader = .ExecuteReader

                    While rd.Read
                        ' The result set must contain outgoingpackageID, CargoReleaseNo and
                        ' Packageid columns; a missing or DBNull value throws, and the Catch
                        ' returns Nothing.
                        Dim mypackage As New outgoingpackage(rd("outgoingpackageID"), rd("CargoReleaseNo"), New package(rd("Packageid")))
                        dt.Add(mypackage)
                    End While
                    rd.Close()

                    Return dt
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists every outgoing package with its package, client, warehouse and authorizing employee
    ''' built as nested objects from one joined result row.
    ''' </summary>
    Public Function selectoutgoingpackages() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectoutgoingpackages"
                    ' The procedure must return every column named below; any missing name throws
                    ' while the first row is read, so the whole list comes back as Nothing.
                    rd = .ExecuteReader

                    Dim dt As New ArrayList
                    While rd.Read
                        ' The arguments are positional, so the empty commas must line up with the
                        ' package, norrarix and employee constructors. Here the fourth argument
                        ' is OutgoingQty and the fifth, the employee, becomes AuthorizedBy.
                        Dim typee As New outgoingpackage(rd("outgoingpackageID"), rd("CargoReleaseNo"),
                                                       New package(rd("Packageid"),
                                                       New norrarix(, New client(rd("ClientID"), rd("Clientname"))), ,
                                                       rd("Description"),
                                                       rd("PackageType"), , rd("NoOfPkgs"), , , , , , , , , , , , , rd("SerialNo"), , , ,
                                                       New warehouse(, rd("WarehouseName"))), rd("OutgoingQty"),
                                                       New employee(, rd("employeeName"), , , , , , , , , rd("EmployeeLastName"), rd("employeeMiddleName")))
                        dt.Add(typee)
                    End While
                    rd.Close()
                    Return dt
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Calls the same selectoutgoingpackages procedure but maps other columns: the package ID and
    ''' name, and Dispatched in the eighth slot. That procedure must therefore also return
    ''' Packagename and Dispatched.
    ''' </summary>
    Public Function selectSelectedBLoutgoingpackage() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectoutgoingpackages"
                    rd = .ExecuteReader

                    Dim dt As New ArrayList
                    While rd.Read
                        ' The four skipped slots leave OutgoingQty at 1 and AuthorizedBy, MyUser
                        ' and DispatchedDate at their defaults.
                        Dim typee As New outgoingpackage(rd("outgoingpackageID"), rd("CargoReleaseNo"),
                                                       New package(rd("Packageid"), rd("Packagename")), , , , , rd("Dispatched"))
                        dt.Add(typee)
                    End While
                    rd.Close()
                    Return dt
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the outgoing packages for the given oceanHID. Each holds only its ID and, in the
    ''' fourth slot, NoOfOutgoingQtys as OutgoingQty; CargoReleaseNo stays "" and myPackage stays
    ''' Nothing.
    ''' </summary>
    Public Function selectBLoutgoingpackage(ByVal oceanHID As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Dim rd As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectBLoutgoingpackage"
                    .Parameters.AddWithValue("poceanHID", oceanHID)
                    rd = .ExecuteReader

                    Dim dt As New ArrayList
                    While rd.Read
                        Dim typee As New outgoingpackage(rd("outgoingpackageID"), , ,
                                                       rd("NoOfOutgoingQtys"))
                        dt.Add(typee)
                    End While
                    rd.Close()
                    Return dt
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Deletes by outgoingpackageID and returns 1 on success and 0 on error. When connect() fails,
    ''' the function reaches its end without a Return and so also gives the Integer default of 0.
    ''' </summary>
    Public Function deleteoutgoingpackage() As Integer
        Dim cmd As New MySqlCommand
        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteoutgoingpackage"
                    .Parameters.AddWithValue("poutgoingpackageID", outgoingpackageID)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            ' This is the only handler here that shows an exclamation icon, with an empty caption.
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

End Class
