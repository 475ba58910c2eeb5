''' <summary>
''' Holds one package export record (package, quantity, declaration number and date, user,
''' destination, optional driver) and reads and writes such records in MySQL. Each database method
''' runs only after connect() returns True, uses the shared connection _cn, and then calls a stored
''' procedure or plain SQL text. Write methods take their values from the current instance, so the
''' caller must fill the needed properties first. Read methods build a new pkgExport for each row
''' and return them in an ArrayList, filling only the fields their query returns. Failures are shown
''' with MsgBox or swallowed, and the method then returns False, 0 or Nothing.
''' </summary>
<Serializable>
Public Class pkgExport
    Private _exportid As Integer
    ''' <summary>
    ''' Only packageid of this object is sent by the add, edit and select-by-package calls, so it
    ''' must be set before those calls or they fail with a null reference.
    ''' </summary>
    Private _package As package
    Private _quantity As Integer
    Private _declarationnumber As String
    Private _declarationdate As Date
    ''' <summary>
    ''' Only userid is read from this object when saving; the add and edit methods fail if it is
    ''' Nothing.
    ''' </summary>
    Private _user As User
    Private _destination As String
    ''' <summary>
    ''' Used only by the driver methods, which read driverid and sometimes the name, licence and
    ''' vehicle number from it.
    ''' </summary>
    Private _driver As pkgReExportDriver

    Public Property exportid() As Integer
        Get
            Return _exportid
        End Get
        Set(ByVal Value As Integer)
            _exportid = Value
        End Set
    End Property

    Public Property quantity() As Integer
        Get
            Return _quantity
        End Get
        Set(ByVal Value As Integer)
            _quantity = Value
        End Set
    End Property

    Public Property [package]() As package
        Get
            Return _package
        End Get
        Set(ByVal Value As package)
            _package = Value
        End Set
    End Property

    Public Property declarationnumber() As String
        Get
            Return _declarationnumber
        End Get
        Set(ByVal Value As String)
            _declarationnumber = Value
        End Set
    End Property

    Public Property declarationdate() As Date
        Get
            Return _declarationdate
        End Get
        Set(ByVal Value As Date)
            _declarationdate = Value
        End Set
    End Property

    Public Property myuser() As User
        Get
            Return _user
        End Get
        Set(ByVal Value As User)
            _user = Value
        End Set
    End Property

    Public Property destination() As String
        Get
            Return _destination
        End Get
        Set(ByVal Value As String)
            _destination = Value
        End Set
    End Property

    Public Property pkgDrivers() As pkgReExportDriver
        Get
            Return _driver
        End Get
        Set(ByVal Value As pkgReExportDriver)
            _driver = Value
        End Set
    End Property

    ''' <summary>
    ''' The False argument turns off user overrides, so this TextInfo follows plain en-US rules
    ''' whatever the machine's regional settings are.
    ''' </summary>
    Dim ppackageid As System.Globalization.TextInfo =
         New System.Globalization.CultureInfo("en-US", False).TextInfo

    ''' <summary>
    ''' Display text for lists, built as number, quantity and destination joined by " - ". For
    ''' example, D12, 5 and Driver give "D12 - 5 - Driver". A default instance gives " - 0 - ".
    ''' </summary>
    Public ReadOnly Property ExportCombo As String
        Get
            Return _declarationnumber & " - " & _quantity & " - " & _destination
        End Get
    End Property

    ''' <summary>
    ''' Every argument is optional, so the read methods pass only the columns they have and leave
    ''' the rest at defaults. An omitted date is Nothing, which for a Date means Date.MinValue.
    ''' </summary>
    Public Sub New(
                      Optional ByVal pexportid As Integer = 0,
                      Optional ByVal ppackage As package = Nothing,
                      Optional ByVal pquantity As Integer = 0,
                      Optional ByVal pdeclarationnumber As String = "",
                      Optional ByVal pdeclarationdate As Date = Nothing,
                      Optional ByVal puser As User = Nothing,
                      Optional ByVal pdestination As String = "",
                      Optional ByVal pdriver As pkgReExportDriver = Nothing
                      )
        _exportid = pexportid
        _package = ppackage
        _quantity = pquantity
        _declarationnumber = pdeclarationnumber
        _declarationdate = pdeclarationdate
        _user = puser
        _destination = pdestination
        _driver = pdriver
    End Sub

    ''' <summary>
    ''' Inserts a new export from this instance's properties. exportid is not sent and is not
    ''' updated here. Returns True after the procedure runs. Returns False when an error is shown,
    ''' and also when connect() fails, because the function then ends with no Return.
    ''' </summary>
    Public Function addpkgexport() As Boolean
        Dim er As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With er
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpkgexport"
                    .Parameters.AddWithValue("ppackageid", [package].packageid)
                    .Parameters.AddWithValue("pquantity", quantity)
                    .Parameters.AddWithValue("pdeclarationnumber", declarationnumber)
                    .Parameters.AddWithValue("pdeclarationdate", declarationdate)
                    .Parameters.AddWithValue("puserid", myuser.userid)
                    .Parameters.AddWithValue("pdestination", destination)
                    .ExecuteNonQuery()

                    ' The Finally block closes the connection again on every path. This early
                    ' close only matters on the success path.
                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If er.Connection IsNot Nothing Then er.Connection.Close()
            er.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Calls the same procedure as selectpkgexport4payment but reads the id from the "empid"
    ''' column. Only the id and package fields of each result are filled.
    ''' </summary>
    Public Function selectpkgexport4loanpayment() As ArrayList
        Dim dtr As MySql.Data.MySqlClient.MySqlDataReader
        Dim myArrayList As ArrayList
        Dim mypkgExport As pkgExport
        Dim er As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() Then
                With er
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpkgexports4payment"
                    dtr = .ExecuteReader

                    myArrayList = New ArrayList()

                    Do While dtr.Read
                        mypkgExport = New pkgExport(dtr("empid"), dtr("pkgexportpackageid"),
                                                 0, "", Nothing, Nothing, "", Nothing)
                        myArrayList.Add(mypkgExport)
                    Loop
                    dtr.Close()
                    Return myArrayList
                End With
            End If
        Catch ex As Exception
            ' The message is shown, and the code falls through to Return Nothing. The Finally here
            ' closes the connection but does not dispose the command.
            MsgBox(ex.Message)
        Finally
            If er.Connection IsNot Nothing Then er.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Splits the text on spaces and matches each word anywhere inside the package id column. A row
    ''' is returned if any word matches. Returns Nothing if sql is Nothing, because Trim throws and
    ''' the Catch handles it.
    ''' </summary>
    Public Function searchpkgexport(ByVal sql As String) As ArrayList
        Dim dtr As MySql.Data.MySqlClient.MySqlDataReader
        Dim myArrayList As ArrayList
        Dim mypkgExport As pkgExport
        Dim er As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With er
                    .Connection = _cn
                    ' vand goes between word groups and vor between columns within one group. Both
                    ' start empty so the first group and the first column get no joiner.
                    Dim vand = "", vor = "", sq = ""
                    ' Adding a column name here makes each word match that column too, OR-ed
                    ' inside the same group.
                    Dim cols As String() = {"pkgexportpackageid"}
                    Dim wordindex As Integer = 0
                    For Each w As String In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        sq = sq & vand
                        vor = ""
                        For Each c As String In cols
                            sq = sq & vor & c & " like @w" & wordindex
                            vor = " or "
                        Next
                        ' The word reaches the server only as a parameter value. The SQL text
                        ' holds just column and parameter names. Only a blank search gives the
                        ' pattern "%%", which matches every non-null package id.
                        .Parameters.AddWithValue("@w" & wordindex, "%" & w & "%")
                        wordindex += 1
                        vand = ") or ("
                    Next
                    sq = "select * from pkgexports where ((" & sq & "))"

                    .CommandText = sq
                    .CommandType = CommandType.Text

                    myArrayList = New ArrayList()
                    dtr = .ExecuteReader

                    Do While dtr.Read
                        mypkgExport = New pkgExport(dtr("exportid"), dtr("pkgexportpackageid"),
                                                dtr("pkgexportquantity"), dtr("pkgexportdeclarationnumber"),
                                                IIf(dtr("pkgexportdeclarationdate") Is DBNull.Value, " ",
                                                dtr("pkgexportdeclarationdate")),
                                                dtr("pkgexportuserid"), dtr("pkgexportdestination"), Nothing)

                        myArrayList.Add(mypkgExport)
                    Loop
                    dtr.Close()
                    .Connection.Close()
                    Return myArrayList
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If er.Connection IsNot Nothing Then er.Connection.Close()
            er.Dispose()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Calls the payment procedure and fills only each row's id (from "empId") and package. Any
    ''' exception is swallowed with no message, and Nothing is returned.
    ''' </summary>
    Public Function selectpkgexport4payment() As ArrayList
        Dim dtr As MySql.Data.MySqlClient.MySqlDataReader
        Dim myArrayList As ArrayList
        Dim mypkgExport As pkgExport
        Dim er As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With er
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpkgexports4payment"
                    dtr = .ExecuteReader

                    myArrayList = New ArrayList()

                    Do While dtr.Read
                        mypkgExport = New pkgExport(dtr("empId"), dtr("pkgexportpackageid"),
                                                 0, "", Nothing, Nothing, "", Nothing)
                        myArrayList.Add(mypkgExport)
                    Loop
                    dtr.Close()
                    .Connection.Close()
                    Return myArrayList
                End With
            End If
        Catch ex As Exception

        Finally
        End Try
        ' Reached when connect() fails or an exception was caught. Callers can tell this case from
        ' "no rows", which returns an empty list.
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists the exports of the package in this instance's package property. Each row gets its own
    ''' new package and User objects, built from the ids in the row.
    ''' </summary>
    Public Function selectpkgexport() As ArrayList
        Dim dtr As MySql.Data.MySqlClient.MySqlDataReader
        Dim myArrayList As ArrayList
        Dim mypkgExport As pkgExport
        Dim er As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() Then
                With er
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackagesexported"
                    .Parameters.AddWithValue("ppackageid", [package].packageid)
                    dtr = .ExecuteReader

                    myArrayList = New ArrayList()

                    ' Unlike the other readers, this one uses the procedure's own column names
                    ' (quantity, declarationdate and so on), not the pkgexports table's prefixed
                    ' names.
                    Do While dtr.Read
                        mypkgExport = New pkgExport(dtr("exportid"),
                                                    New package(dtr("packageid")), dtr("quantity"),
                                                    dtr("declarationnumber"), dtr("declarationdate"),
                                                New User(dtr("userid")), dtr("destination"), Nothing)

                        myArrayList.Add(mypkgExport)
                    Loop
                    dtr.Close()
                    Return myArrayList
                End With
            End If
        Catch ex As Exception

        Finally
            If er.Connection IsNot Nothing Then er.Connection.Close()
            er.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns only the exports whose destination is exactly the text 'Driver', filling id,
    ''' package, quantity and declaration date.
    ''' </summary>
    Public Function selectDriverpkgexport() As ArrayList
        Dim dtr As MySql.Data.MySqlClient.MySqlDataReader
        Dim myArrayList As ArrayList
        Dim mypkgExport As pkgExport
        Dim er As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() Then
                With er
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select exportid, pkgexportpackageid,pkgexportdeclarationdate,pkgexportquantity from pkgexports where pkgexportdestination = 'Driver'"
                    dtr = .ExecuteReader

                    myArrayList = New ArrayList()

                    Do While dtr.Read
                        mypkgExport = New pkgExport(dtr("exportid"), dtr("pkgexportpackageid"), dtr("pkgexportquantity"), "", dtr("pkgexportdeclarationdate"), Nothing, "", Nothing)
                        myArrayList.Add(mypkgExport)
                    Loop
                    dtr.Close()
                    Return myArrayList
                End With
            End If
        Catch ex As Exception

        Finally
            If er.Connection IsNot Nothing Then er.Connection.Close()
            er.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads id and package id from combopkgexports, ordered by package id ascending. The other
    ''' fields stay at their defaults, so ExportCombo on these results shows " - 0 - ".
    ''' </summary>
    Public Function selectpkgexportCombo() As ArrayList
        Dim dtr As MySql.Data.MySqlClient.MySqlDataReader
        Dim myArrayList As ArrayList
        Dim mypkgExport As pkgExport
        Dim er As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() Then
                With er
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from combopkgexports order by pkgexportpackageid asc"
                    dtr = .ExecuteReader

                    myArrayList = New ArrayList()

                    Do While dtr.Read
                        mypkgExport = New pkgExport(dtr("exportid"), dtr("pkgexportpackageid"), 0, "", Nothing, Nothing, "", Nothing)
                        myArrayList.Add(mypkgExport)
                    Loop
                    dtr.Close()
                    Return myArrayList
                End With
            End If
        Catch ex As Exception

        Finally
            If er.Connection IsNot Nothing Then er.Connection.Close()
            er.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates the row whose id is this instance's exportid, sending the same fields as
    ''' addpkgexport. The result rules are the same as the add: False on a shown error or when
    ''' connect() fails.
    ''' </summary>
    Public Function editpkgexport() As Boolean
        Dim er As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With er
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editpkgexport"
                    .Parameters.AddWithValue("pexportid", exportid)
                    .Parameters.AddWithValue("ppackageid", [package].packageid)
                    .Parameters.AddWithValue("pquantity", quantity)
                    .Parameters.AddWithValue("pdeclarationnumber", declarationnumber)
                    .Parameters.AddWithValue("pdeclarationdate", declarationdate)
                    .Parameters.AddWithValue("puserid", myuser.userid)
                    .Parameters.AddWithValue("pdestination", destination)
                    .ExecuteNonQuery()

                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If er.Connection IsNot Nothing Then er.Connection.Close()
            er.Dispose()
        End Try
    End Function


    ''' <summary>
    ''' Lists the exports linked to the given bill of lading text, filling only id and package.
    ''' Returns Nothing both on error and when connect() fails, because the function then ends with
    ''' no Return.
    ''' </summary>
    Public Function selectpkgexportbybilloflading(ByVal hsebilloflading As String) As ArrayList
        Dim er As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Dim dtr As MySql.Data.MySqlClient.MySqlDataReader
        Dim myArrayList As ArrayList
        Dim mypkgExport As pkgExport
        Try
            If connect() Then
                With er
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpkgexportsbyBillofLading"

                    .Parameters.AddWithValue("pbilloflading", hsebilloflading)

                    myArrayList = New ArrayList()

                    dtr = .ExecuteReader()
                    Do While dtr.Read
                        mypkgExport = New pkgExport(dtr("exportid"), dtr("pkgexportpackageid"),
                                                 0, "", Nothing, Nothing, "", Nothing)
                        myArrayList.Add(mypkgExport)
                    Loop
                    dtr.Close()
                    .Connection.Close()
                    Return myArrayList
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If er.Connection IsNot Nothing Then er.Connection.Close()
            er.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Report lookup by bill of lading. It fills id, quantity, declaration number and destination,
    ''' and leaves package and user Nothing, so callers may read ExportCombo but not
    ''' package.packageid.
    ''' </summary>
    Public Function selectpkgexportsbyBOL(ByVal hsebilloflading As String) As ArrayList
        Dim er As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Dim dtr As MySql.Data.MySqlClient.MySqlDataReader
        Dim myArrayList As ArrayList
        Dim mypkgExport As pkgExport
        Try
            If connect() Then
                With er
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "rptSelectBoLExports"

                    .Parameters.AddWithValue("pBoL", hsebilloflading)

                    myArrayList = New ArrayList()

                    dtr = .ExecuteReader()
                    Do While dtr.Read
                        mypkgExport = New pkgExport(dtr("exportid"), Nothing,
                                                 dtr("Quantity"), dtr("declarationnumber"),
                                                 Nothing, Nothing, dtr("destination"), Nothing)
                        myArrayList.Add(mypkgExport)
                    Loop
                    dtr.Close()
                    .Connection.Close()
                    Return myArrayList
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If er.Connection IsNot Nothing Then er.Connection.Close()
            er.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Builds plain SQL that matches the id column against sid. Because sid is an Integer, only
    ''' digits and a minus sign can reach the text.
    ''' </summary>
    Public Function selectpkgexportbyid(ByVal sid As Integer) As ArrayList
        Dim er As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Dim dtr As MySql.Data.MySqlClient.MySqlDataReader
        Dim myArrayList As ArrayList
        Dim mypkgExport As pkgExport

        Try
            If connect() Then
                With er
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "select * from pkgexports where id = " & sid
                    ' This second assignment is what decides how the command runs, so the SQL text
                    ' is sent as text and not as a procedure name.
                    .CommandType = CommandType.Text
                    myArrayList = New ArrayList()
                    dtr = .ExecuteReader()
                    Do While dtr.Read
                        mypkgExport = New pkgExport(dtr("exportid"), dtr("pkgexportpackageid"),
                                                dtr("pkgexportquantity"), dtr("pkgexportdeclarationnumber"),
                                                    dtr("pkgexportdeclarationdate"), dtr("pkgexportuserid"), "", Nothing)
                        myArrayList.Add(mypkgExport)
                    Loop
                    dtr.Close()
                    .Connection.Close()
                    Return myArrayList
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If er.Connection IsNot Nothing Then er.Connection.Close()
            er.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Deletes the export with this instance's exportid. Returns 1 on success and 0 in every other
    ''' case, including when connect() fails.
    ''' </summary>
    Public Function deletepkgexport() As Integer
        Dim er As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With er
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletepackageexport"
                    .Parameters.AddWithValue("pexportid", exportid)

                    .ExecuteNonQuery()

                    .Connection.Close()
                    Return 1
                End With
            End If
        Catch ex As MySql.Data.MySqlClient.MySqlException
            ' 1451 is MySQL's foreign-key refusal to delete a row that other rows still reference.
            ' This Catch takes every MySqlException, so the generic Catch below never sees them;
            ' one other than 1451 shows its message. All of them end with the default return of 0.
            If ex.Number = 1451 Then
                MsgBox("pkgexport is linked to a consolidation", MsgBoxStyle.Critical, "Cannot delete")
            Else
                MsgBox(ex.Message, vbExclamation, "")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            ' Other exceptions also show their message, then return 0 explicitly.
            Return 0
        Finally
            If er.Connection IsNot Nothing Then er.Connection.Close()
            er.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Attaches the driver in pkgDrivers to this export with the given quantity. Only
    ''' MySqlException is caught; any other exception reaches the caller once Finally has run.
    ''' </summary>
    Public Function addpkgexportDriver() As Boolean
        Dim er As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With er
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpkgexportDriver"

                    .Parameters.AddWithValue("pexportid", exportid)
                    .Parameters.AddWithValue("pdriverid", pkgDrivers.driverid)
                    .Parameters.AddWithValue("pdrivername", pkgDrivers.drivername)
                    .Parameters.AddWithValue("plicensenumber", pkgDrivers.licensenumber)
                    .Parameters.AddWithValue("pvehiclenumber", pkgDrivers.vehiclenumber)
                    .Parameters.AddWithValue("pquantity", quantity)

                    .ExecuteNonQuery()

                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As MySql.Data.MySqlClient.MySqlException
            Select Case ex.Number
                ' The connector reports number 0 when it cannot reach the server. The CanConnect
                ' flag is cleared so other code can see that.
                Case 0
                    CanConnect = False
                    MsgBox("Cannot connect to server. Contact administrator", vbExclamation, "Connection Error")
                    Return False
                ' 1062 is MySQL's duplicate-key error, shown to the user as the driver already
                ' being chosen for this entry.
                Case 1062
                    MsgBox("Driver already chosen",
                           vbInformation, "Entry Info")
                    Return False
                Case Else
                    MsgBox(ex.Message & vbNewLine & "Please contact your administrator",
                           vbInformation, "Error")
                    Return False
            End Select
        Finally
            If er.Connection IsNot Nothing Then er.Connection.Close()
            er.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Lists the drivers attached to this instance's exportid. Each driver row becomes a pkgExport
    ''' that holds only the id and a new pkgReExportDriver. Errors are swallowed, and Nothing is
    ''' returned.
    ''' </summary>
    Public Function selectpkgexportDrivers() As ArrayList
        Dim dtr As MySql.Data.MySqlClient.MySqlDataReader
        Dim myArrayList As ArrayList
        Dim mypkgExport As pkgExport
        Dim er As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() Then
                With er
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpkgExpDriversByExpID"

                    .Parameters.AddWithValue("pExpID", exportid)
                    dtr = .ExecuteReader
                    myArrayList = New ArrayList()
                    Do While dtr.Read
                        mypkgExport = New pkgExport(dtr("exportid"), Nothing, 0, "", Nothing, Nothing, "",
                                                    New pkgReExportDriver(dtr("driverid"), dtr("vehiclenumber"), dtr("drivername"),
                                                    dtr("licensenumber"), Nothing, "", Nothing))
                        myArrayList.Add(mypkgExport)
                    Loop
                    dtr.Close()
                    Return myArrayList
                End With
            End If
        Catch ex As Exception

        Finally
            If er.Connection IsNot Nothing Then er.Connection.Close()
            er.Dispose()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Changes the quantity of the driver link identified by exportid and pkgDrivers.driverid.
    ''' Returns False on a shown error or when connect() fails.
    ''' </summary>
    Public Function editpkgexportDriver() As Boolean
        Dim er As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With er
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editpkgexportDriver"

                    .Parameters.AddWithValue("pexportid", exportid)
                    .Parameters.AddWithValue("pquantity", quantity)
                    .Parameters.AddWithValue("pdriverid", pkgDrivers.driverid)

                    .ExecuteNonQuery()

                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If er.Connection IsNot Nothing Then er.Connection.Close()
            er.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' The delete filters on driverid alone, so it removes every wh_pkgexportdrivers row for that
    ''' driver, whatever export it belongs to. The result rules match deletepkgexport: 1 on success,
    ''' otherwise 0.
    ''' </summary>
    Public Function deletepkgexportDriver() As Integer
        Dim er As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With er
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' driverid is joined into the SQL text directly, so its value must be set
                    ' before this call.
                    .CommandText = "delete from wh_pkgexportdrivers where driverid = " & pkgDrivers.driverid

                    .ExecuteNonQuery()

                    .Connection.Close()
                    Return 1
                End With
            End If
        Catch ex As MySql.Data.MySqlClient.MySqlException
            ' The same foreign-key check as the export delete. The message it shows names a
            ' consolidation link.
            If ex.Number = 1451 Then
                MsgBox("pkgexport is linked to a consolidation", MsgBoxStyle.Critical, "Cannot delete")
            Else
                MsgBox(ex.Message, vbExclamation, "")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            If er.Connection IsNot Nothing Then er.Connection.Close()
            er.Dispose()
        End Try

    End Function
End Class
