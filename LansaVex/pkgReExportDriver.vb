' Wraps one driver or export-vehicle record and the MySQL calls that add, edit, list, search and
' delete such records. Each data method opens the shared `_cn` connection through `connect()` and
' runs a stored procedure or SQL text. Parameters are taken from this instance's properties, and
' any rows read back are turned into new `pkgReExportDriver` objects inside an `ArrayList`. Errors
' are shown in a message box and never rethrown, so callers see only `False`, `Nothing` or `"0"`.
' A `Finally` block closes the connection on every path, including the early `Return` inside
' `Try`.
Imports MySql.Data.MySqlClient
Public Class pkgReExportDriver
    ''' <summary>
    ''' Holds the id as text even though the property is `Integer`, so each get and set goes through
    ''' an implicit String/Integer conversion.
    ''' </summary>
    Private _driverid As String

    Public Property driverid() As Integer
        Get
            Return _driverid
        End Get
        Set(ByVal value As Integer)
            _driverid = value
        End Set
    End Property
    ''' <summary>
    ''' Only this front number is uppercased; `_vehiclenumberBack` is kept exactly as it was set.
    ''' </summary>
    Private _vehiclenumber As String
    Private _vehiclenumberBack As String

    ''' <summary>
    ''' The value is uppercased when stored and again when read. Setting `Nothing` makes
    ''' `value.ToUpper` throw `NullReferenceException`, which is why the constructor defaults to "".
    ''' </summary>
    Public Property vehiclenumber() As String
        Get
            Return _vehiclenumber.ToUpper
        End Get
        Set(ByVal value As String)
            _vehiclenumber = value.ToUpper
        End Set
    End Property
    Private _drivername As String
    Private _licensenumber As String
    Private _contactnumber As String
    Private _chasisnumber As String

    Property chasisnumber() As String
        Get
            Return _chasisnumber
        End Get
        Set(ByVal value As String)
            _chasisnumber = value
        End Set
    End Property
    ''' <summary>
    ''' The setter uppercases, so a `Nothing` value raises `NullReferenceException` the same way as
    ''' in `vehiclenumber`.
    ''' </summary>
    Public Property drivername() As String
        Get
            Return _drivername.ToUpper
        End Get
        Set(ByVal value As String)
            _drivername = value.ToUpper
        End Set
    End Property

    Public Property licensenumber() As String
        Get
            Return _licensenumber.ToUpper
        End Get
        Set(ByVal value As String)
            _licensenumber = value.ToUpper
        End Set
    End Property

    Private _pkgExp As pkgExport

    Public Property pkgExp() As pkgExport
        Get
            Return _pkgExp
        End Get
        Set(value As pkgExport)
            _pkgExp = value
        End Set
    End Property

    Private _vehType As vehiclename
    Property vehiclename() As vehiclename
        Get
            Return _vehType
        End Get
        Set(value As vehiclename)
            _vehType = value
        End Set
    End Property

    ''' <summary>
    ''' Not assigned by the constructor or by any method here, so it stays 0 unless a caller sets
    ''' it.
    ''' </summary>
    Private _Qty As Integer

    Property Qty() As Integer
        Get
            Return _Qty
        End Get
        Set(value As Integer)
            _Qty = value
        End Set
    End Property

    ''' <summary>
    ''' Not set by the constructor and not sent to any query in this class.
    ''' </summary>
    Public Property VehiclenumberBack() As String
        Get
            Return _vehiclenumberBack
        End Get
        Set(value As String)
            _vehiclenumberBack = value
        End Set
    End Property

    ''' <summary>
    ''' Not set by the constructor and not sent to any query in this class.
    ''' </summary>
    Public Property Contactnumber() As String
        Get
            Return _contactnumber
        End Get
        Set(value As String)
            _contactnumber = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional and goes through its property setter, so the three string fields
    ''' come out uppercased. `pvehType` defaults to `Nothing`, and methods that read
    ''' `vehiclename.vehiclenameid` then fail until it is set.
    ''' </summary>
    Sub New(Optional ByVal pdriverid As Integer = 0, Optional ByVal pvehiclenumber As String = "", Optional ByVal pdrivername As String = "", Optional ByVal plicensenumber As String = "", Optional ByVal ppkgExp As pkgExport = Nothing, Optional ByVal pChasisNo As String = "", Optional ByVal pvehType As vehiclename = Nothing)
        driverid = pdriverid
        vehiclenumber = pvehiclenumber
        drivername = pdrivername
        licensenumber = plicensenumber
        pkgExp = ppkgExp
        chasisnumber = pChasisNo
        vehiclename = pvehType
    End Sub

    ''' <summary>
    ''' Sends only the vehicle number, driver name and licence number; `driverid` is not passed. If
    ''' `connect()` returns False, control leaves the `Try` without a `Return` and the function
    ''' yields the Boolean default `False`.
    ''' </summary>
    Function addpkgDriver() As Boolean
        Dim sqlCmd As New MySqlCommand
        Try
            If connect() Then
                With sqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpkgDriver"
                    .Parameters.AddWithValue("pvehiclenumber", vehiclenumber)
                    .Parameters.AddWithValue("pdrivername", drivername)
                    .Parameters.AddWithValue("plicensenumber", licensenumber)
                    .ExecuteNonQuery()
                    ' The `Finally` block closes the connection again; this earlier close matters
                    ' only on the success path.
                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If sqlCmd.Connection IsNot Nothing Then sqlCmd.Connection.Close()
            sqlCmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Needs `vehiclename` to be set. If it is `Nothing`, reading `vehiclenameid` throws, the catch
    ''' shows the message, and the call returns `False`.
    ''' </summary>
    Function addExportVehicle() As Boolean
        Dim sqlCmd As New MySqlCommand
        Try
            If connect() Then
                With sqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addExportVehicle"
                    .Parameters.AddWithValue("pvehiclenumber", vehiclenumber)
                    .Parameters.AddWithValue("pvehicleNameID", Me.vehiclename.vehiclenameid)
                    .Parameters.AddWithValue("pchasis", chasisnumber)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If sqlCmd.Connection IsNot Nothing Then sqlCmd.Connection.Close()
            sqlCmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Takes the row id as an argument instead of using `driverid`. The other values come from the
    ''' current properties, and `vehiclename` must not be `Nothing`.
    ''' </summary>
    Function EditExportVehicle(vehID As Short) As Boolean
        Dim sqlCmd As New MySqlCommand
        Try
            If connect() Then
                With sqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editExportVehicle"
                    .Parameters.AddWithValue("pvehicleID", vehID)
                    .Parameters.AddWithValue("pvehiclenumber", vehiclenumber)
                    .Parameters.AddWithValue("pvehicleNameID", Me.vehiclename.vehiclenameid)
                    .Parameters.AddWithValue("pchasis", chasisnumber)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If sqlCmd.Connection IsNot Nothing Then sqlCmd.Connection.Close()
            sqlCmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' The LEFT JOIN keeps vehicles that have no matching name row. Each row becomes an object
    ''' whose `driverid` slot holds `vehicleID` and whose `vehiclename` is built from the joined
    ''' columns. Unlike most other methods, the `Finally` block here closes the connection but does
    ''' not dispose the command.
    ''' </summary>
    Public Function selectExportVehicle() As ArrayList
        Dim sqlCmd As New MySqlCommand
        Dim sqlDr As MySqlDataReader
        Try
            If connect() Then
                With sqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "SELECT * FROM exportvehicles e LEFT JOIN vehiclenames expvT ON (e.vehiclenameID = expvt.vehiclenameID)"
                    sqlDr = .ExecuteReader
                    Dim myarray As New ArrayList
                    While sqlDr.Read
                        Dim pkgDrv As New pkgReExportDriver(sqlDr("vehicleID"), sqlDr("vehicleNumber"), "", "", Nothing, sqlDr("chasis"), New vehiclename(sqlDr("vehiclenameID"), sqlDr("vehicleName")))
                        myarray.Add(pkgDrv)
                    End While
                    sqlDr.Close()
                    Return myarray
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If sqlCmd.Connection IsNot Nothing Then sqlCmd.Connection.Close()
        End Try
        ' Reached only when `connect()` returns False.
        Return Nothing
    End Function

    ''' <summary>
    ''' Fills `driverid` with `empid` and `vehiclenumber` with `pkgDriverpackageid`, so that package
    ''' id is read back uppercased.
    ''' </summary>
    Public Function selectpkgDriver4loanpayment() As ArrayList
        Dim sqlCmd As New MySqlCommand
        Dim sqlDr As MySqlDataReader
        Try
            If connect() Then
                With sqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpkgDrivers4payment"
                    sqlDr = .ExecuteReader
                    Dim myarray As New ArrayList
                    While sqlDr.Read
                        Dim pkgDrv As New pkgReExportDriver(sqlDr("empid"), sqlDr("pkgDriverpackageid"))
                        myarray.Add(pkgDrv)
                    End While
                    sqlDr.Close()
                    Return myarray
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If sqlCmd.Connection IsNot Nothing Then sqlCmd.Connection.Close()
        End Try
        Return Nothing
    End Function
    Public Function searchpkgDriver(ByVal sql As String) As ArrayList
        Dim sqlCmd As New MySqlCommand
        Try
            If connect() Then
                With sqlCmd
                    .Connection = _cn
                    Dim mainOprnd, secondOprand, thirdOprnd, orOprand As String
                    mainOprnd = ""
                    secondOprand = ""
                    thirdOprnd = ""
                    Dim fields() As String
                    fields = {"pkgDriverpackageid"}
                    ' Empty words from repeated or trailing spaces are dropped. An empty search
                    ' string becomes one empty word, whose "%%" pattern matches every non-null
                    ' package id.
                    Dim words() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim wordIndex As Integer = 0
                    ' Example with "ab cd": the first pass builds `pkgDriverpackageid like @w0`
                    ' and binds `%ab%`. The second pass prepends `) or (`, then adds
                    ' `pkgDriverpackageid like @w1` and binds `%cd%`. The final text is `... where
                    ' ((pkgDriverpackageid like @w0) or (pkgDriverpackageid like @w1))`, so a row
                    ' matches if any word matches.
                    For Each wrd In words
                        thirdOprnd += mainOprnd

                        ' Reset for each word, so several fields inside one word's group are
                        ' joined by ` or ` without a leading separator.
                        secondOprand = ""
                        For Each fld In fields
                            thirdOprnd += secondOprand
                            thirdOprnd = thirdOprnd + fld + " like @w" + CStr(wordIndex)
                            secondOprand = " or "
                        Next
                        .Parameters.AddWithValue("@w" + CStr(wordIndex), "%" + wrd + "%")
                        wordIndex += 1
                        mainOprnd = ") or ("
                    Next
                    thirdOprnd = "select * from pkgDrivers where ((" + thirdOprnd + "))"
                    .CommandText = thirdOprnd
                    .CommandType = CommandType.Text
                    Dim dList As New ArrayList
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    While dr.Read
                        ' Only `driverid` is filled; the other properties keep the constructor
                        ' defaults.
                        Dim c As New pkgReExportDriver(dr("driverid"))
                        dList.Add(c)
                    End While
                    dr.Close()
                    .Connection.Close()
                    Return dList
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If sqlCmd.Connection IsNot Nothing Then sqlCmd.Connection.Close()
            sqlCmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates the row keyed by `driverid`, so that property must hold the target id before the
    ''' call.
    ''' </summary>
    Function editpkgDriver() As Boolean
        Dim sqlCmd As New MySqlCommand
        Try
            If connect() Then
                With sqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editpkgDriver"
                    .Parameters.AddWithValue("pdriverid", driverid)
                    .Parameters.AddWithValue("pvehiclenumber", vehiclenumber)
                    .Parameters.AddWithValue("pdrivername", drivername)
                    .Parameters.AddWithValue("plicensenumber", licensenumber)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If sqlCmd.Connection IsNot Nothing Then sqlCmd.Connection.Close()
            sqlCmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Lists the drivers linked to one export. Each object gets a new `pkgExport` holding that
    ''' row's `exportid` and `quantity`, with that constructor's second optional argument left at
    ''' its default.
    ''' </summary>
    Public Function selectpkgDriver(ByVal expid As Integer) As ArrayList
        Dim sqlCmd As New MySqlCommand
        Dim sqlDr As MySqlDataReader
        Try
            If connect() Then
                With sqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpkgExpDriversByExpID"
                    .Parameters.AddWithValue("pExpID", expid)
                    Dim myarray As New ArrayList
                    sqlDr = .ExecuteReader
                    While sqlDr.Read
                        Dim pkgDrv As New pkgReExportDriver(sqlDr("driverid"), sqlDr("vehiclenumber"), sqlDr("drivername"), sqlDr("licensenumber"), New pkgExport(sqlDr("exportid"), , sqlDr("quantity")))
                        myarray.Add(pkgDrv)
                    End While
                    sqlDr.Close()
                    .Connection.Close()
                    Return myarray
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If sqlCmd.Connection IsNot Nothing Then sqlCmd.Connection.Close()
            sqlCmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads the `wh_otherdrivers` table rather than `pkgDrivers`, sorted by name. Each object gets
    ''' an empty `pkgExport()`, so `pkgExp` is not `Nothing`.
    ''' </summary>
    Public Function selectpkgDrivers() As ArrayList
        Dim sqlCmd As New MySqlCommand
        Dim sqlDr As MySqlDataReader
        Try
            If connect() Then
                With sqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from wh_otherdrivers order by drivername asc"
                    Dim myarray As New ArrayList
                    sqlDr = .ExecuteReader
                    While sqlDr.Read
                        Dim pkgDrv As New pkgReExportDriver(sqlDr("driverid"), sqlDr("vehiclenumber"), sqlDr("drivername"), sqlDr("licensenumber"), New pkgExport())
                        myarray.Add(pkgDrv)
                    End While
                    sqlDr.Close()
                    .Connection.Close()
                    Return myarray
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If sqlCmd.Connection IsNot Nothing Then sqlCmd.Connection.Close()
            sqlCmd.Dispose()
        End Try
        Return Nothing
    End Function
    Public Function selectpkgDriverbyid(ByVal sid As String) As ArrayList
        Dim sqlCmd As New MySqlCommand
        Dim sqlDr As MySqlDataReader
        Try
            If connect() Then
                With sqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' The command type is switched to `Text` below before execution, and only that
                    ' later setting is in effect when the statement runs.
                    .CommandText = "select * from pkgDrivers where id = @sid"
                    .Parameters.AddWithValue("@sid", sid)
                    .CommandType = CommandType.Text
                    Dim myarray As New ArrayList
                    sqlDr = .ExecuteReader
                    While sqlDr.Read
                        ' Matches on the `id` column but fills `driverid` from `driverid`. Vehicle
                        ' number and driver name come from `pkgDriver`-prefixed columns and are
                        ' uppercased by the setters.
                        Dim pkgDrv As New pkgReExportDriver(sqlDr("driverid"), sqlDr("pkgDrivervehiclenumber"), sqlDr("pkgDriverdrivername"))
                        myarray.Add(pkgDrv)
                    End While
                    sqlDr.Close()
                    .Connection.Close()
                    Return myarray
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If sqlCmd.Connection IsNot Nothing Then sqlCmd.Connection.Close()
            sqlCmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns a String. The `Integer` literals are converted, so callers get "1" on success and
    ''' "0" on any failure or when `connect()` returns False.
    ''' </summary>
    Function deletepkgDriver() As String
        Dim sqlCmd As New MySqlCommand
        Try
            If connect() Then
                With sqlCmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletepkgDriver"
                    ' Deletes the row keyed by `driverid`, which must be set before calling.
                    .Parameters.AddWithValue("pdriverid", driverid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return 1
                End With
            End If
        Catch er As MySqlException
            ' MySQL error 1451 means a foreign key blocks the delete because other rows still
            ' reference this driver. That case shows a "Cannot delete" box. Other MySQL errors
            ' show their message, and both paths fall through to return "0".
            If er.Number = 1451 Then
                MsgBox(er.Message, MsgBoxStyle.Critical, "Cannot delete")
            Else
                MsgBox(er.Message, MsgBoxStyle.Exclamation, "")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If sqlCmd.Connection IsNot Nothing Then sqlCmd.Connection.Close()
            sqlCmd.Dispose()
        End Try
        Return 0
    End Function

End Class
