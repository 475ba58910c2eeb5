' Records and reads back an installation's software-usage settings in a MySQL database, passing
' each value through Encrypt before it is written and through Decrypt after it is read. The
' instance fields hold the values. The add methods send either those fields or a passed string to
' a stored procedure. The select methods query a table with plain SQL and turn the decrypted text
' into a code, a flag, a string or a new SoftwareUse. Every database method calls connect(), runs
' on the shared _cn connection and closes that connection in its Finally block, so each call
' stands alone and no call order is required. Errors are not rethrown; they become False, 0,
' Nothing or a default string, some after a message box.
Imports System
Imports System.Globalization
Imports System.Threading.Thread
Imports System.Data
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.Security.Cryptography
''' <summary>
''' Marked Serializable so the runtime serializers can copy an instance; every field is a String or
''' a Boolean.
''' </summary>
<Serializable> _
Public Class SoftwareUse
    ''' <summary>
    ''' Sent by addsoftwareuse, and used as the match value by deletesoftwareuse.
    ''' </summary>
    Private _softwareuse As String
    ''' <summary>
    ''' Sent by addinstallname; selectInstallName reads the stored name back from the database, not
    ''' from this field.
    ''' </summary>
    Private _installname As String
    ''' <summary>
    ''' Starts False, so a new instance reports no multi-company use until it is set;
    ''' addMultiCompany sends it.
    ''' </summary>
    Private _multiCompany As Boolean = False
    ''' <summary>
    ''' This field and the seven after it hold the module values that addsoftwareversion sends in
    ''' one call and that SelectSoftwareVersion fills from one row.
    ''' </summary>
    Private _steveDore As String
    Private _consolidation As String
    Private _Hr As String
    Private _payroll As String
    Private _export As String
    Private _store As String
    Private _docManagement As String
    Private _transport As String
    Public Property Consolidation As String
        Get
            Return _consolidation
        End Get
        Set(ByVal value As String)
            _consolidation = value
        End Set
    End Property

    Public Property SteveDore As String
        Get
            Return _steveDore
        End Get
        Set(ByVal value As String)
            _steveDore = value
        End Set
    End Property

    Public Property Hr As String
        Get
            Return _Hr
        End Get
        Set(ByVal value As String)
            _Hr = value
        End Set
    End Property

    Public Property Payroll As String
        Get
            Return _payroll
        End Get
        Set(ByVal value As String)
            _payroll = value
        End Set
    End Property

    Public Property Export As String
        Get
            Return _export
        End Get
        Set(ByVal value As String)
            _export = value
        End Set
    End Property

	Public Property Store As String
		Get
			Return _store
		End Get
		Set(ByVal value As String)
			_store = value
		End Set
	End Property

	Public Property DocManagement As String
		Get
			Return _docManagement
		End Get
		Set(ByVal value As String)
			_docManagement = value
		End Set
	End Property

	Public Property Transport As String
		Get
			Return _transport
		End Get
		Set(ByVal value As String)
			_transport = value
		End Set
	End Property

	Public Property softwareuse As String
        Get
            Return _softwareuse
        End Get
        Set(ByVal value As String)
            _softwareuse = value
        End Set
    End Property

    Public Property installname As String
        Get
            Return _installname
        End Get
        Set(ByVal value As String)
            _installname = value
        End Set
    End Property

    Public Property multiCompany As Boolean
        Get
            Return _multiCompany
        End Get
        Set(ByVal value As Boolean)
            _multiCompany = value
        End Set
    End Property


    ''' <summary>
    ''' Leaves every string field Nothing and multiCompany False.
    ''' </summary>
    Public Sub New()

    End Sub
    ''' <summary>
    ''' The argument order (stevedore, hr, payroll, store, consolidation, export, docmanagement,
    ''' transport) differs from the field declaration order, so positional callers such as
    ''' SelectSoftwareVersion must follow this list. Passing eight arguments selects this overload,
    ''' because the other takes at most three.
    ''' </summary>
    Sub New(Optional pSteveDore as string="",Optional pHr As String="",Optional pPayroll As String="",Optional pStore As String="",Optional pConsolidation As String="",Optional pExport As String="",Optional pDocManagement As String="",Optional pTransport As String="")
        Me.SteveDore = pSteveDore
		Me.Hr = pHr
		Me.Payroll = pPayroll
		Me.Store = pStore
        Me.Consolidation=pConsolidation
        Me.Export=pExport
       Me.DocManagement =pDocManagement
       Me.Transport =pTransport

    End Sub

    ''' <summary>
    ''' Assigns the fields directly, which has the same effect as the property setters, because they
    ''' only assign.
    ''' </summary>
    Sub New(Optional psoftwareuse As String = "", Optional pinstallname As String = "", Optional pmultiCompany As Boolean = False)
        Me._softwareuse = psoftwareuse
        Me._installname = pinstallname
        Me._multiCompany = pmultiCompany
    End Sub

    ''' <summary>
    ''' Returns True after the procedure runs, False if connect() fails, and False after a message
    ''' box if anything throws.
    ''' </summary>
    Public Function addsoftwareuse() As Boolean
        Dim vcmd As New MySqlCommand
        Dim vtextInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try

            ' When connect() returns False, the block is skipped and control falls to the final
            ' Return False; vcmd.Connection is then still Nothing, so the Finally block closes
            ' nothing.
            If connect() Then

                With vcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addsoftwareuse"

                    ' The parameter name must match the stored procedure's parameter name for the
                    ' value to bind.
                    .Parameters.AddWithValue("psoftwareuse", Encrypt(Me.softwareuse))

                    .ExecuteNonQuery()

                End With
                ' Returning from inside Try still runs Finally, so the shared connection is closed
                ' before the caller sees True.
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Closes the shared _cn, which is why each later method calls connect() again before
            ' use.
            If vcmd.Connection IsNot Nothing Then vcmd.Connection.Close()
            vcmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Encrypts the eight module values one by one and sends them in a single call. An exception
    ''' while building any parameter, or during execution, returns False without running the
    ''' procedure, or after it has failed.
    ''' </summary>
    Public Function addsoftwareversion() As Boolean
        Dim vcmd As New MySqlCommand
        Dim vtextInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try

            If connect() Then

                With vcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addsoftwareversion"
                    .Parameters.AddWithValue("pSteveDore", Encrypt(Me.SteveDore))
                    .Parameters.AddWithValue("pHr", Encrypt(Me.Hr))
                    .Parameters.AddWithValue("pPayroll", Encrypt(Me.Payroll))
                    .Parameters.AddWithValue("pStore", Encrypt(Me.Store))
                    .Parameters.AddWithValue("pConsolidation", Encrypt(Me.Consolidation))
                    .Parameters.AddWithValue("pExport", Encrypt(Me.Export))
                    .Parameters.AddWithValue("pDocManagement", Encrypt(Me.DocManagement))
                    .Parameters.AddWithValue("pTransport", Encrypt(Me.Transport))

                    .ExecuteNonQuery()

                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If vcmd.Connection IsNot Nothing Then vcmd.Connection.Close()
            vcmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Hands the Boolean to Encrypt as it stands; selectMultiCompany turns the decrypted value back
    ''' into a Boolean with CBool.
    ''' </summary>
    Public Function addMultiCompany() As Boolean
        Dim vcmd As New MySqlCommand
        Dim vtextInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With vcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addmulticompany"
                    .Parameters.AddWithValue("pmulti", Encrypt(Me.multiCompany))
                    .ExecuteNonQuery()
                End With
                Return True

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If vcmd.Connection IsNot Nothing Then vcmd.Connection.Close()
            vcmd.Parameters.Clear()
            vcmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Takes its value from the argument rather than a field; selectWarehouseManagement reads it
    ''' back.
    ''' </summary>
    Public Function addWarehouseUse(ByVal vWarehseUse As String) As Boolean
        Dim vcmd As New MySqlCommand
        Dim vtextInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With vcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addWarehouseUse"
                    .Parameters.AddWithValue("pWarehouseuse", Encrypt(vWarehseUse))
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If vcmd.Connection IsNot Nothing Then vcmd.Connection.Close()
            vcmd.Parameters.Clear()
            vcmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Takes its value from the argument; selectExportUse reads it back from the export table.
    ''' </summary>
    Public Function addExportUse(ByVal vExportUse As String) As Boolean
        Dim vcmd As New MySqlCommand
        Dim vtextInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With vcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addExportUse"
                    .Parameters.AddWithValue("pExportuse", Encrypt(vExportUse))
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If vcmd.Connection IsNot Nothing Then vcmd.Connection.Close()
            vcmd.Parameters.Clear()
            vcmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Calls the procedure addStoreUse with the argument; selectStoreUse reads the value back.
    ''' </summary>
    Public Function addStoretUse(ByVal vStoreUse As String) As Boolean
        Dim vcmd As New MySqlCommand
        Dim vtextInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With vcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addStoreUse"
                    .Parameters.AddWithValue("pStoreuse", Encrypt(vStoreUse))
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If vcmd.Connection IsNot Nothing Then vcmd.Connection.Close()
            vcmd.Parameters.Clear()
            vcmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' The argument, though named vExportUse, is sent as the stevedore value; selectStevedoreUse
    ''' reads it back.
    ''' </summary>
    Public Function addStevedoreUse(ByVal vExportUse As String) As Boolean
        Dim vcmd As New MySqlCommand
        Dim vtextInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With vcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addStevedoreUse"
                    .Parameters.AddWithValue("pStevedoreuse", Encrypt(vExportUse))
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If vcmd.Connection IsNot Nothing Then vcmd.Connection.Close()
            vcmd.Parameters.Clear()
            vcmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Same pattern as addsoftwareuse, sending the encrypted installname field.
    ''' </summary>
    Public Function addinstallname() As Boolean
        Dim vcmd As New MySqlCommand
        Dim vtextInfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try

            If connect() Then

                With vcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addinstallname"

                    .Parameters.AddWithValue("pinstallname", Encrypt(Me.installname))

                    .ExecuteNonQuery()

                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If vcmd.Connection IsNot Nothing Then vcmd.Connection.Close()
            vcmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Maps the stored usage text to a code: 1 for consolidation, 2 otherwise, and 0 when the query
    ''' cannot run.
    ''' </summary>
    Public Function selectsoftwareuse() As Integer
        Dim vreader As MySqlDataReader
        Dim vcmd As New MySqlCommand

        Try

            If connect() Then

                With vcmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from companysoftwareuse"
                    vreader = .ExecuteReader()

                    Dim value1 As String = ""
                    Dim vconn As New conn

                    ' Each row overwrites value1, so only the last row counts; with no rows value1
                    ' stays "" and falls to Case Else.
                    While vreader.Read
                        value1 = Decrypt(vreader("softwareuse"))
                    End While
                    ' For example, "Consolidation" gives 1, while "Clearing", "" and any other
                    ' text all give 2, so callers can only tell consolidation from everything
                    ' else.
                    Select Case value1
                        Case "Consolidation"
                            Return 1
                        Case "Clearing"
                            Return 2
                        Case Else
                            Return 2
                    End Select

                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Returning False from an Integer function converts to 0, so 0 marks an error; a
            ' failed connect() reaches the final Return False and gives 0 as well.
            Return False
        Finally
            If vcmd.Connection IsNot Nothing Then vcmd.Connection.Close()
            vcmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Runs the same query and mapping as selectsoftwareuse and gives the same results for the same
    ''' data.
    ''' </summary>
    Public Function selectsoftwareuse1() As Integer
        Dim vreader As MySqlDataReader
        Dim vcmd As New MySqlCommand

        Try

            If connect() Then

                With vcmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from companysoftwareuse"
                    vreader = .ExecuteReader()

                    Dim value1 As String = ""
                    Dim vconn As New conn

                    While vreader.Read
                        value1 = Decrypt(vreader("softwareuse"))
                    End While
                    Select Case value1
                        Case "Consolidation"
                            Return 1
                        Case "Clearing"
                            Return 2
                        Case Else
                            Return 2
                    End Select

                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If vcmd.Connection IsNot Nothing Then vcmd.Connection.Close()
            vcmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Builds a new SoftwareUse from the softwareversion table rather than filling this instance.
    ''' </summary>
    Public Function SelectSoftwareVersion() As SoftwareUse
        Dim vreader As MySqlDataReader
        Dim vcmd As New MySqlCommand

        Try

            If connect() Then

                With vcmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from softwareversion"
                    vreader = .ExecuteReader()


                    ' Returns on the first row, so later rows are ignored; with no rows the loop
                    ' ends, the reader is closed and Nothing is returned.
                    While vreader.Read

                        ' Each column is decrypted and passed in the eight-argument constructor's
                        ' order, which is the same order as the column reads here.
                        Dim vsoftwareUse As SoftwareUse = New SoftwareUse(Decrypt(vreader("SteveDore")), Decrypt(vreader("Hr")), Decrypt(vreader("Payroll")), Decrypt(vreader("Store")), Decrypt(vreader("Consolidation")), Decrypt(vreader("Export")), Decrypt(vreader("DocManagement")), Decrypt(vreader("Transport")))
                        Return vsoftwareUse
                    End While

                    vreader.Close()
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Errors show a message box and yield Nothing, as a failed connect() or an empty table
            ' also does, so callers must check for Nothing.
            Return Nothing
        Finally
            If vcmd.Connection IsNot Nothing Then vcmd.Connection.Close()
            vcmd.Dispose()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Turns the stored install name into a numeric code; the last row read decides it.
    ''' </summary>
    Public Function selectInstallName() As Integer
        Dim vreader As MySqlDataReader
        Dim vcmd As New MySqlCommand

        Try

            If connect() Then

                With vcmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from installtype"
                    vreader = .ExecuteReader()

                    Dim value1 As String = ""
                    While vreader.Read
                        value1 = Decrypt(vreader("installname"))
                    End While

                    ' Example: "BasicNFreight" gives 7 and "All" gives 4. An empty table or an
                    ' unlisted name gives 1, the same code as "Basic".
                    Select Case value1
                        Case "Basic"
                            Return 1
                        Case "BasicNPayroll"
                            Return 2
                        Case "BasicNDocManagement"
                            Return 3
                        Case "BasicNFreight"
                            Return 7

                        Case "BasicNContainerNPayroll"
                            Return 5
                        Case "BasicNPayrollNFreight"
                            Return 8
                        Case "All"
                            Return 4
                        Case Else
                            Return 1
                    End Select

                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' False converts to 0 here, so an error is distinct from the unknown-name default of
            ' 1.
            Return False
        Finally
            If vcmd.Connection IsNot Nothing Then vcmd.Connection.Close()
            vcmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Reports the stored multi-company flag; the default is False for an empty table, a failed
    ''' connect() or any error.
    ''' </summary>
    Public Function selectMultiCompany() As Boolean
        Dim vmulti As Boolean
        Dim vreader As MySqlDataReader
        Dim vcmd As New MySqlCommand
        Try

            If connect() Then

                With vcmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from multicompany"
                    vreader = .ExecuteReader()

                    Dim vconn As New conn

                    While vreader.Read
                        ' A NULL column is replaced by 0 before Decrypt. CBool accepts
                        ' "True"/"False" or numeric text, and any other text throws, which the
                        ' Catch turns into False.
                        vmulti = CBool(Decrypt((IIf((vreader("multi")) Is DBNull.Value, 0, vreader("multi")))))
                    End While
                    vreader.Close()

                    Return vmulti

                End With

            End If
        Catch ex As Exception
            ' Unlike the add methods, this catch shows no message box, so failures are silent.
            Return False
        Finally
            If vcmd.Connection IsNot Nothing Then vcmd.Connection.Close()
            vcmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns the decrypted warehouse setting from the last row, or "WarehouseNone" for an empty
    ''' table, a failed connect() or any error.
    ''' </summary>
    Public Function selectWarehouseManagement() As String
        Dim vreader As MySqlDataReader
        Dim vcmd As New MySqlCommand

        Try

            If connect() Then

                With vcmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from warehouseuse"
                    vreader = .ExecuteReader()

                    ' Stays the result only when the table has no rows.
                    Dim vresult As String = "WarehouseNone"
                    Dim vconn As New conn

                    While vreader.Read
                        ' A NULL column is not mapped to the default; the fixed string is passed
                        ' through Decrypt, and Decrypt's output becomes the result.
                        vresult = Decrypt((IIf((vreader("warehouseUse")) Is DBNull.Value, "Xu`bsgddidnpvkrefaMcpwmlfn", vreader("warehouseUse"))))
                    End While
                    vreader.Close()

                    Return vresult

                End With

            End If
        Catch ex As Exception
            ' Errors are swallowed silently and reported only as the default text.
            Return "WarehouseNone"
        Finally
            If vcmd.Connection IsNot Nothing Then vcmd.Connection.Close()
            vcmd.Dispose()
        End Try
        Return "WarehouseNone"
    End Function

    ''' <summary>
    ''' Same pattern as selectWarehouseManagement, reading exportUse from the export table with
    ''' "ExportNone" as the default.
    ''' </summary>
    Public Function selectExportUse() As String
        Dim vreader As MySqlDataReader
        Dim vcmd As New MySqlCommand

        Try

            If connect() Then

                With vcmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from export"
                    vreader = .ExecuteReader()

                    Dim vresult As String = "ExportNone"
                    Dim vconn As New conn

                    While vreader.Read
                        ' NULL is handled as in selectWarehouseManagement: the fixed string goes
                        ' through Decrypt, not straight to "ExportNone".
                        vresult = Decrypt((IIf((vreader("exportUse")) Is DBNull.Value, "Xu`bsgddidnpvkrefaMcpwmlfn", vreader("exportUse"))))
                    End While
                    vreader.Close()

                    Return vresult

                End With

            End If
        Catch ex As Exception
            Return "ExportNone"
        Finally
            If vcmd.Connection IsNot Nothing Then vcmd.Connection.Close()
            vcmd.Dispose()
        End Try
        Return "ExportNone"
    End Function
    ''' <summary>
    ''' Same pattern, reading StevedoreUse from the Stevedore table with "None" as the default.
    ''' </summary>
    Public Function selectStevedoreUse() As String
        Dim vreader As MySqlDataReader
        Dim vcmd As New MySqlCommand

        Try

            If connect() Then

                With vcmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from Stevedore"
                    vreader = .ExecuteReader()

                    Dim vresult As String = "None"
                    Dim vconn As New conn

                    While vreader.Read
                        vresult = Decrypt((IIf((vreader("StevedoreUse")) Is DBNull.Value, "Xu`bsgddidnpvkrefaMcpwmlfn", vreader("StevedoreUse"))))
                    End While
                    vreader.Close()

                    Return vresult

                End With

            End If
        Catch ex As Exception
            Return "None"
        Finally
            If vcmd.Connection IsNot Nothing Then vcmd.Connection.Close()
            vcmd.Dispose()
        End Try
        Return "None"
    End Function

    ''' <summary>
    ''' Same pattern, reading StoreUse from the store table with "None" as the default.
    ''' </summary>
    Public Function selectStoreUse() As String
        Dim vreader As MySqlDataReader
        Dim vcmd As New MySqlCommand

        Try

            If connect() Then

                With vcmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from store"
                    vreader = .ExecuteReader()

                    Dim vresult As String = "None"
                    Dim vconn As New conn

                    While vreader.Read
                        vresult = Decrypt((IIf((vreader("StoreUse")) Is DBNull.Value, "Xu`bsgddidnpvkrefaMcpwmlfn", vreader("StoreUse"))))
                    End While
                    vreader.Close()

                    Return vresult

                End With

            End If
        Catch ex As Exception
            Return "None"
        Finally
            If vcmd.Connection IsNot Nothing Then vcmd.Connection.Close()
            vcmd.Dispose()
        End Try
        Return "None"
    End Function
	''' <summary>
	''' As written, the Try holds only Return True, so the method returns True.
	''' </summary>
	Function CheckAppDatabase() As Boolean
		Try


			Return True

		Catch ex As Exception
			Return False
		Finally

		End Try
	End Function

	''' <summary>
	''' Declared As String, so the Integer returns become "1" on success and "0" on failure or when
	''' connect() fails.
	''' </summary>
	Public Function deletesoftwareuse() As String
        Dim vcmd As New MySqlCommand


        Try

            If connect() Then

                With vcmd

                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' Uses a named @ parameter with plain SQL text, so the value is bound by the
                    ' driver rather than spliced into the statement.
                    .CommandText = "delete from payrollsoftwareuses where softwareuse = @psoftwareuse"
                    ' Binds softwareuse as it is, without Encrypt, against the payrollsoftwareuses
                    ' table, which differs from the companysoftwareuse table that
                    ' selectsoftwareuse reads.
                    .Parameters.AddWithValue("@psoftwareuse", Me.softwareuse)

                    .ExecuteNonQuery()


                    Return 1
                End With

            End If
        Catch ex As Exception
            ' Shows the error with an exclamation icon and an empty title before returning "0".
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If vcmd.Connection IsNot Nothing Then vcmd.Connection.Close()
            vcmd.Dispose()
        End Try
        Return 0
    End Function
End Class
