' Holds an export vehicle's number, back number, chassis number, vehicle name and quantity, and
' runs the MySQL calls that add or edit such vehicles and list, search or remove driver records.
' Every database method builds its own MySqlCommand on the connection _cn, does its work only when
' connect() returns True, and closes that connection again in Finally. The add and edit procedures
' for vehicles read this object's current properties at call time, so those must be filled in
' first. The list and search methods return ArrayLists of pkgReExportDriver objects, not of this
' class. Failures are reported in a message box and come back as False, "0" or Nothing rather than
' as an exception.
Imports LansaVex.packagetype
Imports MySql.Data.MySqlClient

''' <summary>
''' An instance keeps its state only in the fields below, and the database methods read them through
''' the properties, so the upper-casing getter applies to what is sent.
''' </summary>
Public Class pkgReExportVehicle


    Private _vehiclenumber As String
    ''' <summary>
    ''' The number is upper-cased both when stored and when read, so saved and displayed values
    ''' share one case. Assigning Nothing throws, because ToUpper is called on the value.
    ''' </summary>
    Public Property vehiclenumber() As String
        Get
            Return _vehiclenumber.ToUpper
        End Get
        Set(ByVal value As String)
            _vehiclenumber = value.ToUpper
        End Set
    End Property

    ''' <summary>
    ''' Stored exactly as given, with no upper-casing, and sent to the database only by
    ''' addExportVehicle as pvehiclenumberBack.
    ''' </summary>
    Private _vehiclenumberBack As String
    ''' <summary>
    ''' Keeps its original case and goes out as pchasis from both addExportVehicle and
    ''' EditExportVehicle.
    ''' </summary>
    Private _chasisnumber As String


    Public Property chasisnumber() As String
        Get
            Return _chasisnumber
        End Get
        Set(ByVal value As String)
            _chasisnumber = value
        End Set
    End Property


    ''' <summary>
    ''' Of this object, only vehiclenameid is read here, by addExportVehicle and EditExportVehicle.
    ''' </summary>
    Private _vehType As vehiclename
    Public Property vehiclename() As vehiclename
        Get
            Return _vehType
        End Get
        Set(ByVal value As vehiclename)
            _vehType = value
        End Set
    End Property

    Private _Qty As Integer
    Public Property Qty() As Integer
        Get
            Return _Qty
        End Get
        Set(ByVal value As Integer)
            _Qty = value
        End Set
    End Property

    Public Property VehiclenumberBack As String
        Get
            Return _vehiclenumberBack
        End Get
        Set(value As String)
            _vehiclenumberBack = value
        End Set
    End Property

    ''' <summary>
    ''' pvehType defaults to Nothing, but addExportVehicle and EditExportVehicle read
    ''' vehiclename.vehiclenameid, so a vehicle name must be set before calling them.
    ''' </summary>
    Sub New(Optional pvehiclenumber As String = "", Optional pvehiclenumberBack As String = "",
                   Optional pChasisNo As String = "", Optional pvehType As vehiclename = Nothing)
        ' Assigning through the property rather than the field means constructor arguments are
        ' upper-cased too, so "ab12" is stored as "AB12".
        Me.vehiclenumber = pvehiclenumber
        Me.VehiclenumberBack = pvehiclenumberBack
        Me.chasisnumber = pChasisNo
        Me.vehiclename = pvehType
    End Sub

    Function addpkgDriver() As Boolean
        ' Each method here creates its own command and disposes it in Finally, so no parameters
        ' carry over between calls.
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpkgDriver"
                    ' The value sent is the upper-cased number, because the property getter
                    ' applies ToUpper on the way out.
                    .Parameters.AddWithValue("pvehiclenumber", vehiclenumber)
                    .ExecuteNonQuery()
                    ' The Return inside the Try still runs Finally, which closes the connection a
                    ' second time and disposes the command.
                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function

    Function addExportVehicle() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addExportVehicle"
                    .Parameters.AddWithValue("pvehiclenumber", vehiclenumber)
                    ' Parameters are all added before ExecuteNonQuery, so an exception while
                    ' reading vehiclenameid means the procedure never runs and nothing is written.
                    .Parameters.AddWithValue("pvehicleNameID", Me.vehiclename.vehiclenameid)
                    ' The back number is passed in its stored case, unlike pvehiclenumber, which
                    ' the getter has upper-cased.
                    .Parameters.AddWithValue("pvehiclenumberBack", VehiclenumberBack)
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
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' vehID is a Short, so ids above 32767 cannot be passed.
    ''' </summary>
    Function EditExportVehicle(ByVal vehID As Short) As Boolean
        Dim cm As New MySqlCommand
        Try
            ' When connect() returns False there is no message box, and the caller sees only the
            ' default False.
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editExportVehicle"
                    ' vehID selects the row to change, and the other three values come from this
                    ' object's current properties.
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
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function
    Function selectExportVehicle() As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' The query has no parameters and uses no instance fields, so it returns every
                    ' export vehicle whatever this object holds.
                    .CommandText = "SELECT * FROM exportvehicles e LEFT JOIN vehiclenames expvT ON (e.vehiclenameID = expvt.vehiclenameID)"
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    Dim arData As New ArrayList
                    Do While dr.Read
                        ' Columns are read by name after the join. The row's vehicleID, number,
                        ' chassis and vehicle name fill the driver object, and its other arguments
                        ' are left empty.
                        Dim emp As New pkgReExportDriver(CType(dr("vehicleID"), Integer), CType(dr("vehicleNumber"), String), "", "", Nothing, CType(dr("chasis"), String), New vehiclename(CType(dr("vehiclenameID"), Integer), CType(dr("vehicleName"), String)))
                        ' The CType calls above throw InvalidCastException on a DBNull, such as a
                        ' vehicle with no matching name row in the LEFT JOIN, and the Catch then
                        ' drops the list built so far.
                        arData.Add(emp)
                    Loop
                    dr.Close()
                    Return arData
                End With
            End If
        Catch ex As Exception
            ' After the message the function ends without a Return, so the caller receives
            ' Nothing.
            MsgBox(ex.Message)

        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Each row from selectpkgDrivers4payment becomes a driver whose driverid is the empid column
    ''' and whose vehicle number is the package id text, upper-cased by the setter. On an exception
    ''' there is no Return after the message, so the result is Nothing.
    ''' </summary>
    Function selectpkgDriver4loanpayment() As ArrayList 'Search functions
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpkgDrivers4payment"
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    Dim arData As New ArrayList
                    Do While dr.Read
                        ' dr("empid") is converted implicitly to the Integer parameter, so a
                        ' non-numeric or DBNull value throws and ends in the Catch.
                        Dim emp As New pkgReExportDriver(dr("empid"), CType(dr("pkgDriverpackageid"), String), "", "", Nothing, "", Nothing)
                        arData.Add(emp)
                    Loop
                    dr.Close()
                    Return arData
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' A Nothing search string makes sql.Trim() throw, which the Catch reports before the function
    ''' returns Nothing.
    ''' </summary>
    Function searchpkgDriver(sql As String) As ArrayList 'Search functions
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    Dim str As String = ""
                    Dim newstr2field As String = ""
                    Dim newstr1 As String = ""
                    Dim paramIndex As Integer = 0
                    Dim fields2Search() As String = {"pkgDriverpackageid"}
                    ' This is the same word-splitting search as in packagetype, over
                    ' pkgDriverpackageid in pkgDrivers. "A B" gives ((pkgDriverpackageid like @p0)
                    ' or (pkgDriverpackageid like @p1)), with "%A%" and "%B%". An empty search
                    ' matches every non-null value.
                    Dim strs() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))

                    For Each newstr In strs
                        ' str is empty for the first word, so the ") or (" separator appears only
                        ' between word groups and never at the start.
                        newstr1 &= str
                        newstr2field = ""
                        For Each field1 In fields2Search
                            newstr1 &= newstr2field
                            ' Only field names and placeholder names enter the SQL text. Each word
                            ' goes in as a parameter value, so quotes or spaces in it cannot alter
                            ' the query's structure.
                            newstr1 &= field1 & " like @p" & paramIndex
                            .Parameters.AddWithValue("@p" & paramIndex, "%" & newstr & "%")
                            ' paramIndex advances once per field per word. With the single field
                            ' listed, the placeholders are @p0, @p1 and so on in word order.
                            paramIndex += 1
                            newstr2field = " or "
                        Next
                        str = ") or ("
                    Next
                    newstr1 = "select * from pkgDrivers where ((" & newstr1 & "))"
                    .CommandText = newstr1
                    .CommandType = CommandType.Text
                    Dim arData As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Do While dr.Read
                        ' Only the driver id is taken from each match.
                        Dim emp As New pkgReExportDriver(CType(dr("driverid"), Integer), "", "", "", Nothing, "", Nothing)
                        arData.Add(emp)
                    Loop
                    dr.Close()
                    .Connection.Close()
                    Return arData
                End With


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        ' Reached on error or when connect() fails.
        Return Nothing
    End Function

    Function editpkgDriver() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editpkgDriver"
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' expid is bound as pExpID, and every row the procedure returns becomes one driver object in
    ''' the list.
    ''' </summary>
    Function selectpkgDriver(expid As Integer) As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpkgExpDriversByExpID"
                    .Parameters.AddWithValue("pExpID", expid)
                    Dim arData As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    Do While dr.Read
                        ' Only exportid and quantity give the nested pkgExport real values, and
                        ' its other arguments are empty. A DBNull in any CType column throws, and
                        ' since no Return follows the Catch, the caller gets Nothing.
                        Dim pkgrediver As New pkgReExportDriver(CType(dr("driverid"), Integer), CType(dr("vehiclenumber"), String), CType(dr("drivername"), String),
                                                            CType(dr("licensenumber"), String), New pkgExport(CType(dr("exportid"), Integer), Nothing, CType(dr("quantity"), Integer), "", DateTime.MinValue, Nothing, "", Nothing), "", Nothing)
                        arData.Add(pkgrediver)
                    Loop
                    dr.Close()
                    .Connection.Close()
                    Return arData
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Reads wh_otherdrivers in ascending driver-name order. Each entry gets a pkgExport built with
    ''' 0 for both numbers and empty values elsewhere. Errors end without a Return, giving Nothing.
    ''' </summary>
    Function selectpkgDrivers() As ArrayList 'Search functions
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from wh_otherdrivers order by drivername asc"
                    Dim arData As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    Do While dr.Read
                        Dim emp As New pkgReExportDriver(CType(dr("driverid"), Integer), CType(dr("vehiclenumber"), String), CType(dr("drivername"), String),
                                                            CType(dr("licensenumber"), String), New pkgExport(0, Nothing, 0, "", DateTime.MinValue, Nothing, "", Nothing), "", Nothing)
                        arData.Add(emp)
                    Loop
                    dr.Close()
                    .Connection.Close()
                    Return arData
                End With


            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' The filter tests the id column, while each result's driverid is read from the driverid
    ''' column. sid is bound as a string parameter, so a query that matches nothing returns an empty
    ''' list rather than Nothing.
    ''' </summary>
    Function selectpkgDriverbyid(ByVal sid As String) As ArrayList 'Search functions
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "select * from pkgDrivers where id = @sid"
                    .Parameters.AddWithValue("@sid", sid)
                    ' This later assignment replaces StoredProcedure, so the text runs as a plain
                    ' parameterised query.
                    .CommandType = CommandType.Text
                    Dim arData As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Do While dr.Read
                        ' Only driverid, vehicle number and driver name come from the row. The
                        ' licence number is left empty, and the column names here must exist in
                        ' the result or the reader throws.
                        Dim emp As New pkgReExportDriver(CType(dr("driverid"), Integer), CType(dr("pkgDrivervehiclenumber"), String),
                                                         CType(dr("pkgDriverdrivername"), String), "", Nothing, "", Nothing)
                        arData.Add(emp)
                    Loop
                    dr.Close()
                    .Connection.Close()
                    Return arData
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function
    Function deletepkgDriver() As String
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletepkgDriver"
                    .ExecuteNonQuery()
                    .Connection.Close()
                    ' The String return type turns 1 into "1"; failure paths give "0".
                    Return 1
                End With
            End If
        Catch ex As MySqlException
            ' MySQL error 1451 is a foreign key failure, meaning the row is still referenced
            ' elsewhere. Any other MySqlException number is caught here with no message, and the
            ' function still returns "0".
            If ex.Number = 1451 Then MsgBox(ex.Message, MsgBoxStyle.Critical, "Cannot delete")
        Catch ex As Exception
            ' A non-MySQL failure shows its message and returns "0", the same value the
            ' fall-through below gives after a MySqlException.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        ' Reached after a MySqlException or when connect() returns False, and converted to "0" by
        ' the String return type.
        Return 0
    End Function

End Class
