' Stores shipped-vehicle records in MySQL and reads them back. Add, edit, valuation update and
' delete run stored procedures with values taken from this object's properties and the item, house
' and package objects it refers to. The search and select methods build new instances from reader
' rows and return them in an ArrayList. Each call goes through connect(), points the command at
' the shared _cn, and closes that connection in Finally whether or not it succeeded. Rows rebuilt
' by the readers carry only the columns their constructor call passes, so set the missing
' references before writing such an object back.
Imports MySql.Data.MySqlClient
Imports System.Globalization
''' <summary>
''' One shipped vehicle under a house bill. Every method reuses the single _cm command; each
''' method that adds parameters clears them first.
''' </summary>
Public Class norrarixvehicle
    Private _norrarixvehicleid As Integer
    Private _item As item
    Private _ChasisNumber As String
    Private _YearOfManufacture As Integer
    Private _CylinderCapacity As String
    Private _Condition As String
    Private _VehicleType As String
    Private _VehicleName As String
    Private _Model As String
    Private _Package As package
    Private _house As norrarix
    Private _AssedeFOB As Double
    Private _DutyAmount As Double
    Private _DutyCurrency As String
    Private _CurrencyRate As Decimal
    Private _VehicleDescription As String
    ''' <summary>
    ''' Each method rewrites this one command's connection, text, type and parameters, so its state
    ''' after a call belongs to that call only.
    ''' </summary>
    Private _cm As New MySqlCommand

    Public Property norrarixvehicleid() As Integer
        Get
            Return _norrarixvehicleid
        End Get
        Set(ByVal value As Integer)
            _norrarixvehicleid = value
        End Set
    End Property
    Public Property ChasisNumber() As String
        Get
            Return _ChasisNumber
        End Get
        Set(ByVal value As String)
            _ChasisNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Joins four fields with single spaces and a " CC: " label. For example, name "Alpha", model
    ''' "X2", description "Sedan" and capacity "1500" give "Alpha X2 Sedan CC: 1500". An empty field
    ''' still leaves its separator, so spaces can double up.
    ''' </summary>
    Public ReadOnly Property VehicleDetails() As String
        Get
            Return VehicleName & " " & Model & " " & VehicleDescription & " CC: " & CylinderCapacity
        End Get
    End Property
    Public Property pkgitem() As item
        Get
            Return _item
        End Get
        Set(ByVal value As item)
            _item = value
        End Set
    End Property
    Public Property YearOfManufacture() As Integer
        Get
            Return _YearOfManufacture
        End Get
        Set(ByVal value As Integer)
            _YearOfManufacture = value
        End Set
    End Property
    Public Property CylinderCapacity() As String
        Get
            Return _CylinderCapacity
        End Get
        Set(ByVal value As String)
            _CylinderCapacity = value
        End Set
    End Property
    Public Property Condition() As String
        Get
            Return _Condition
        End Get
        Set(ByVal value As String)
            _Condition = value
        End Set
    End Property
    Public Property VehicleType() As String
        Get
            Return _VehicleType
        End Get
        Set(ByVal value As String)
            _VehicleType = value
        End Set
    End Property
    Public Property VehicleName() As String
        Get
            Return _VehicleName
        End Get
        Set(ByVal value As String)
            _VehicleName = value
        End Set
    End Property
    Public Property Model() As String
        Get
            Return _Model
        End Get
        Set(ByVal value As String)
            _Model = value
        End Set
    End Property
    ''' <summary>
    ''' Uses " , " as the separator, so name "Alpha" and model "X2" give "Alpha , X2".
    ''' </summary>
    Public ReadOnly Property makeModel() As String
        Get
            Return _VehicleName & " , " & _Model
        End Get
    End Property
    Public Property Package() As package
        Get
            Return _Package
        End Get
        Set(ByVal value As package)
            _Package = value
        End Set
    End Property
    Public Property House() As norrarix
        Get
            Return _house
        End Get
        Set(ByVal value As norrarix)
            _house = value
        End Set
    End Property
    ''' <summary>
    ''' Backed by _AssedeFOB. Only UpdateHouseVehiclesValues writes it, and only rows from
    ''' selectnorrarixvehicleByHouseID fill it on read.
    ''' </summary>
    Public Property AssessedFOB() As Double
        Get
            Return _AssedeFOB
        End Get
        Set(ByVal value As Double)
            _AssedeFOB = value
        End Set
    End Property
    Public Property DutyAmount() As Double
        Get
            Return _DutyAmount
        End Get
        Set(ByVal value As Double)
            _DutyAmount = value
        End Set
    End Property
    Public Property DutyCurrency() As String
        Get
            Return _DutyCurrency
        End Get
        Set(ByVal value As String)
            _DutyCurrency = value
        End Set
    End Property
    Public Property CurrencyRate() As Decimal
        Get
            Return _CurrencyRate
        End Get
        Set(ByVal value As Decimal)
            _CurrencyRate = value
        End Set
    End Property

    Public Property VehicleDescription() As String
        Get
            Return _VehicleDescription
        End Get
        Set(ByVal value As String)
            _VehicleDescription = value
        End Set
    End Property

    ''' <summary>
    ''' Argument order differs from field order: YearOfManufacture comes eighth, after VehicleName,
    ''' and every reader call depends on that order. An omitted year becomes 0, because Nothing
    ''' converts to Integer zero. Callers that stop after Model leave Package and House as Nothing
    ''' and the money fields at zero.
    ''' </summary>
    Sub New(Optional ByVal pnorrarixvehicleid As Integer = 0, Optional ByVal pitem As item = Nothing, Optional ByVal pChasisNumber As String = "", Optional ByVal pCylinderCapacity As String = "", Optional ByVal pCondition As String = "", Optional ByVal pVehicleType As String = "", Optional ByVal pVehicleName As String = "", Optional ByVal pYearOfManufacture As Integer = Nothing, Optional ByVal pModel As String = "", Optional ByVal pPackage As package = Nothing, Optional ByVal pHouse As norrarix = Nothing, Optional ByVal pAssedeFOB As Double = 0.0, Optional ByVal pDutyAmount As Double = 0.0, Optional ByVal pDutyCurrency As String = "", Optional ByVal pCurrencyRate As Decimal = 0.0, Optional ByVal pVehicleDescription As String = "")
        _norrarixvehicleid = pnorrarixvehicleid
        _item = pitem
        _ChasisNumber = pChasisNumber
        _CylinderCapacity = pCylinderCapacity
        _Condition = pCondition
        _VehicleType = pVehicleType
        _VehicleName = pVehicleName
        _YearOfManufacture = pYearOfManufacture
        _Model = pModel
        Package = pPackage
        House = pHouse
        AssessedFOB = pAssedeFOB
        DutyAmount = pDutyAmount
        DutyCurrency = pDutyCurrency
        CurrencyRate = pCurrencyRate
        VehicleDescription = pVehicleDescription
    End Sub
    ''' <summary>
    ''' Needs pkgitem, House and Package set and ChasisNumber and Condition non-null; otherwise the
    ''' dereference throws, the error is shown and the result is False. If connect() returns False,
    ''' nothing in Try returns and the function ends with its default, False. The id and the money
    ''' fields are not sent, and the new row's id is not read back into norrarixvehicleid.
    ''' </summary>
    Public Function addnorrarixvehicle() As Boolean
        Dim myinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addnorrarixvehicles"
                    .Parameters.Clear()
                    ' Parameter names must match the stored procedure's own parameter names.
                    ' AddWithValue takes the MySQL type from the .NET value's type.
                    .Parameters.AddWithValue("pItemId", pkgitem.Itemid)
                    .Parameters.AddWithValue("pHouseID", House.norrarixid)
                    ' Chassis number and condition are stored upper-case here;
                    ' editnorrarixvehicle passes them unchanged.
                    .Parameters.AddWithValue("pChasisNumber", ChasisNumber.ToUpper)
                    .Parameters.AddWithValue("pPackageID", Package.packageid)
                    .Parameters.AddWithValue("pYearOfManufacture", YearOfManufacture)
                    .Parameters.AddWithValue("pCylinderCapacity", CylinderCapacity)
                    .Parameters.AddWithValue("pCondition", Condition.ToUpper)
                    .Parameters.AddWithValue("pVehicleType", VehicleType)
                    .Parameters.AddWithValue("pVehicleName", VehicleName)
                    .Parameters.AddWithValue("pModel", Model)
                    .Parameters.AddWithValue("pVehicleDescription", VehicleDescription)
                    .ExecuteNonQuery()
                    Return True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally runs even after Return True, so the connection is closed on success too. The
            ' check covers a command whose Connection was never set.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()

        End Try
    End Function

    ''' <summary>
    ''' Splits the text on spaces and matches each word anywhere in Itemid. Any word matching
    ''' selects the row. Errors give no message, and the result is Nothing.
    ''' </summary>
    Public Function searchnorrarixvehicle(ByVal sql As String) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    Dim concatenate As String = ""
                    Dim concatenate_or As String = ""
                    Dim search_text As String = ""
                    Dim search_fields() As String = {"Itemid"}
                    ' Only a blank search gives an empty word, whose "%%" pattern matches every
                    ' non-null Itemid. Extra spaces are dropped.
                    Dim boolean_word() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    ' The counter runs across all words and fields, so each placeholder name is
                    ' unique within the query.
                    Dim param_index As Integer = 0
                    .Parameters.Clear()
                    ' Each word adds one group of field tests, and the groups are joined by ") or
                    ' (". For "red 2005" the result is "((Itemid like @kw0) or (Itemid like
                    ' @kw1))", with @kw0 = "%red%" and @kw1 = "%2005%".
                    For Each key_word As String In boolean_word
                        search_text &= concatenate
                        concatenate_or = ""
                        For Each field As String In search_fields
                            search_text &= concatenate_or
                            search_text &= field & " like @kw" & param_index
                            .Parameters.AddWithValue("@kw" & param_index, "%" & key_word & "%")
                            param_index += 1
                            concatenate_or = " or "
                        Next
                        concatenate = ") or ("
                    Next
                    ' The outer "((" and "))" close the first and last groups, which the loop
                    ' leaves open.
                    search_text = "select * from norrarixvehicles where ((" & search_text & "))"
                    .CommandText = search_text
                    .CommandType = CommandType.Text
                    Dim array As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        ' Only nine columns are read, so each result has no package, house, money
                        ' values or description. A NULL in any of these columns fails the
                        ' conversion, which the empty Catch turns into a Nothing result.
                        Dim vehicle As New norrarixvehicle(dr("norrarixvehicleid"), New item(dr("Itemid")), dr("ChasisNumber"), dr("CylinderCapacity"), dr("Condition"), dr("VehicleType"), dr("VehicleName"), dr("YearOfManufacture"), dr("Model"))
                        array.Add(vehicle)
                    End While
                    dr.Close()
                    Return array
                End With
            End If
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()

        End Try

        Return Nothing

    End Function

    Public Function selectnorrarixvehicleBL() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPackageVehiclesBL"
                    .Parameters.Clear()
                    ' The filter value is the bill of lading reached through
                    ' pkgitem.package.norrarix.oceanmaster, not a house id. Every link in that
                    ' chain must be set, or the call throws and returns Nothing.
                    .Parameters.AddWithValue("pHouseID", pkgitem.package.norrarix.oceanmaster.billoflading)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim array As New ArrayList

                    While dr.Read
                        Dim vehicle As New norrarixvehicle(dr("norrarixvehicleid"), New item(dr("Itemid")), dr("ChasisNumber"), dr("CylinderCapacity"), dr("Condition"), dr("VehicleType"), dr("VehicleName"), dr("YearOfManufacture"), dr("Model"))
                        array.Add(vehicle)

                    End While
                    dr.Close()
                    Return array

                End With

            End If
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()

        End Try
        Return Nothing
    End Function
    Public Function selectnorrarixvehicleByHouseID() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectVehiclesByHouseID"
                    .Parameters.Clear()
                    ' Requires House set. This is the only reader that fills PackageID, HouseID,
                    ' AssessedFOB, DutyAmount and VehicleDescription. DutyCurrency and
                    ' CurrencyRate are not read; they are set to "" and 0.
                    .Parameters.AddWithValue("pHouseID", House.norrarixid)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim array As New ArrayList

                    While dr.Read
                        ' Package and house are rebuilt from their ids alone, which is enough for
                        ' editnorrarixvehicle, since that method reads only packageid and
                        ' norrarixid from them.
                        Dim vehicle As New norrarixvehicle(dr("norrarixvehicleid"), New item(dr("Itemid")), dr("ChasisNumber"), dr("CylinderCapacity"), dr("Condition"), dr("VehicleType"), dr("VehicleName"), dr("YearOfManufacture"), dr("Model"), New package(dr("PackageID")), New norrarix(dr("HouseID")), dr("AssessedFOB"), dr("DutyAmount"), "", 0, dr("VehicleDescription"))
                        array.Add(vehicle)
                    End While
                    dr.Close()
                    Return array
                End With
            End If
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()

        End Try
        Return Nothing

    End Function
    ''' <summary>
    ''' Needs pkgitem, House and Package set, the same as addnorrarixvehicle. The money fields are
    ''' left to UpdateHouseVehiclesValues.
    ''' </summary>
    Public Function editnorrarixvehicle() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editnorrarixvehicles"
                    .Parameters.Clear()
                    ' The row to change is chosen by norrarixvehicleid; the other values replace
                    ' the stored ones as given.
                    .Parameters.AddWithValue("pnorrarixvehicleid", norrarixvehicleid)
                    .Parameters.AddWithValue("pitemid", pkgitem.Itemid)
                    .Parameters.AddWithValue("pHouseID", House.norrarixid)
                    .Parameters.AddWithValue("pchasisnumber", ChasisNumber)
                    .Parameters.AddWithValue("pYearOfManufacture", YearOfManufacture)
                    .Parameters.AddWithValue("pCylinderCapacity", CylinderCapacity)
                    .Parameters.AddWithValue("pCondition", Condition)
                    .Parameters.AddWithValue("pVehicleType", VehicleType)
                    .Parameters.AddWithValue("pVehicleName", VehicleName)
                    .Parameters.AddWithValue("pModel", Model)
                    .Parameters.AddWithValue("pPackageID", Package.packageid)
                    .Parameters.AddWithValue("pVehicleDescription", VehicleDescription)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            ' Any thrown error, including a missing pkgitem, House or Package, shows its message
            ' here. As in the add method, a failed connect() falls through to the default False.
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()

        End Try

    End Function
    ''' <summary>
    ''' Writes only the valuation fields of the row chosen by norrarixvehicleid.
    ''' </summary>
    Public Function UpdateHouseVehiclesValues() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "UpdateHouseVehiclesValues"
                    .Parameters.Clear()
                    ' Objects loaded by selectnorrarixvehicleByHouseID carry DutyCurrency "" and
                    ' CurrencyRate 0, so set both before calling, or those values are written.
                    .Parameters.AddWithValue("pAssessedFOB", AssessedFOB)
                    .Parameters.AddWithValue("pDutyAmount", DutyAmount)
                    .Parameters.AddWithValue("pHouseVehicleId", norrarixvehicleid)
                    .Parameters.AddWithValue("pCurrencyRate", CurrencyRate)
                    .Parameters.AddWithValue("pDutyCurrency", DutyCurrency)


                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Clears the parameters after the call, in addition to the usual clear before adding
            ' them.
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()

        End Try

    End Function

    ''' <summary>
    ''' Returns a list holding the matching rows, or Nothing when connect() fails or an error
    ''' occurs.
    ''' </summary>
    Public Function selectnorrarixvehiclebyid(sid As Integer) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' sid is an Integer, so the text holds only digits, e.g. "select * from
                    ' norrarixvehicles where id = 42".
                    .CommandText = "select * from norrarixvehicles where id = " & sid
                    ' This overrides the StoredProcedure type set just above, so the text runs as
                    ' a plain query.
                    .CommandType = CommandType.Text
                    Dim array As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        ' Unlike the other readers, the item is built with the row's PackageId and
                        ' ItemCategory as well, passed in the item constructor's positional slots,
                        ' with the other slots skipped by commas.
                        Dim vehicle As New norrarixvehicle(dr("norrarixvehicleid"), New item(dr("Itemid"), , , , New package(dr("PackageId")), , dr("ItemCategory")), dr("ChasisNumber"), dr("CylinderCapacity"), dr("Condition"), dr("VehicleType"), dr("VehicleName"), dr("YearOfManufacture"), dr("Model"))
                        array.Add(vehicle)

                    End While
                    dr.Close()
                    Return array


                End With


            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Only norrarixvehicleid is needed. It returns 1 on success; Return Nothing in an Integer
    ''' function yields 0, both after an error and when connect() fails.
    ''' </summary>
    Public Function deletenorrarixvehicle() As Integer
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletenorrarixvehicles"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pnorrarixvehicleid", norrarixvehicleid)
                    .ExecuteNonQuery()
                    Return 1
                End With


            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()


        End Try
        Return Nothing
    End Function

End Class
