' Holds one billable line of a registration (a charge, amount, quantity, rate, tax, total,
' discount and free-text description) and moves it to and from MySQL through stored procedures
' plus one dynamic text query. Every method calls connect() and, when that returns True, binds a
' new MySqlCommand to the shared _cn connection, then closes it in Finally. Write methods send the
' object's own property values, so callers fill the object first, including mycharge and
' registerschool where they are read. Read methods build new objects from reader columns and fill
' unused constructor arguments with zeros, empty strings, Nothing or midnight dates. Errors go to
' a message box and come back as False, 0 or Nothing instead of being thrown.
Imports MySql.Data.MySqlClient
Imports System.Globalization
''' <summary>
''' Binary serialization walks the whole object graph, so the referenced registerschool and charge
''' types must also be serializable or serializing a detail fails.
''' </summary>
<Serializable()>
Public Class registerschooldetail
    ''' <summary>
    ''' Row key for the registration detail methods; the memo methods reuse it as the memo item id.
    ''' </summary>
    Private _registerschooldetailid As Integer

    ''' <summary>
    ''' Only the memo methods send this value or fill it from a row; the registration detail readers
    ''' always pass an empty string.
    ''' </summary>
    Property DetailDescription As String

    Public Property registerschooldetailid() As Integer
        Get
            Return _registerschooldetailid
        End Get
        Set(ByVal value As Integer)
            _registerschooldetailid = value
        End Set
    End Property
    ''' <summary>
    ''' Sent as pchargeamount, or as pamount for memos; readers fill it from the Amount, amount or
    ''' clientexpenses column.
    ''' </summary>
    Private _chargeamount As Decimal

    ''' <summary>
    ''' Set only through the constructor or property; no stored-procedure call in this class sends
    ''' it, and every reader passes 0.
    ''' </summary>
    Private _chargetax As Decimal
    Private _totalCharge As Decimal
    ''' <summary>
    ''' Parent registration whose registerschoolid becomes pRegisterID or pRegisterid. It must be
    ''' set before add, edit or select, or reading its id throws inside Try and the call returns its
    ''' failure value.
    ''' </summary>
    Private _registerschool As registerschool
    ''' <summary>
    ''' Only its chargeid is sent. The memo reader leaves it Nothing, so memo objects must not be
    ''' passed to the registration detail write methods.
    ''' </summary>
    Private _charge As charge

    Public Property mycharge() As charge
        Get
            Return _charge
        End Get
        Set(ByVal value As charge)
            _charge = value
        End Set
    End Property
    ''' <summary>
    ''' Set only through the constructor; every reader in this class passes 0, and no write method
    ''' sends it.
    ''' </summary>
    Property Discount() As Decimal
        Get
            Return _discount
        End Get
        Set(ByVal value As Decimal)
            _discount = value
        End Set
    End Property

    Public Property chargeamount() As Decimal
        Get
            Return _chargeamount
        End Get
        Set(ByVal value As Decimal)
            _chargeamount = value
        End Set
    End Property

    Public Property chargetax() As Decimal
        Get
            Return _chargetax
        End Get
        Set(ByVal value As Decimal)
            _chargetax = value
        End Set
    End Property

    Public Property Qty() As Integer
        Get
            Return _qty
        End Get
        Set(ByVal value As Integer)
            _qty = value
        End Set
    End Property
    Public Property Rate() As Decimal
        Get
            Return _rate
        End Get
        Set(ByVal value As Decimal)
            _rate = value
        End Set
    End Property


    ''' <summary>
    ''' Declared without an As clause, so it is typed Object. Assigned values are converted to
    ''' Decimal when stored in _totalCharge, and a value that cannot convert throws
    ''' InvalidCastException.
    ''' </summary>
    Public Property totalCharge()
        Get
            Return _totalCharge
        End Get
        Set(ByVal value)
            _totalCharge = value
        End Set
    End Property

    Public Property registerschool() As registerschool
        Get
            Return _registerschool
        End Get
        Set(ByVal value As registerschool)
            _registerschool = value
        End Set
    End Property
    ''' <summary>
    ''' Quantity and rate map to pQty and pRate on writes, and to NoOfStudents/ChargePerStudent or
    ''' Quantity/Rate on reads.
    ''' </summary>
    Private _qty As Integer
    Private _rate As Decimal
    Private _discount As Decimal

    ''' <summary>
    ''' Every argument is optional, so readers pass all ten positionally.
    ''' selectregisterschooldetail, for example, passes id, amount, 0, 0, a parent stub, a charge,
    ''' students, rate per student, 0 and "". Passing Nothing for the Integer or Decimal arguments
    ''' stores 0.
    ''' </summary>
    Public Sub New(Optional ByVal pregisterschooldetailid As Integer = 0, Optional ByVal pchargeamount As Decimal = 0D, Optional ByVal pchargetax As Decimal = 0D, Optional ByVal ptotalCharge As Decimal = 0D, Optional ByVal pregisterschool As registerschool = Nothing, Optional pcharge As charge = Nothing, Optional ByVal pQty As Integer = 0, Optional ByVal pRate As Decimal = 0D, Optional pDiscount As Decimal = 0D, Optional pDetailDescription As String = "")
        _registerschooldetailid = pregisterschooldetailid
        _chargeamount = pchargeamount
        _chargetax = pchargetax
        _totalCharge = ptotalCharge
        _registerschool = pregisterschool
        mycharge = pcharge
        Qty = pQty
        Rate = pRate
        Discount = pDiscount
        DetailDescription = pDetailDescription

    End Sub
    ''' <summary>
    ''' Inserts a detail line from chargeid, chargeamount, the parent id, Qty and Rate. The detail
    ''' id, tax, total, discount and description are not sent. If connect() returns False, execution
    ''' reaches End Function and the Boolean default, False, is returned.
    ''' </summary>
    Public Function addregisterschooldetail() As Boolean

        Dim txtinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addregisterschooldetail"
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pRegisterID", registerschool.registerschoolid)
                    .Parameters.AddWithValue("pQty", Qty)
                    .Parameters.AddWithValue("pRate", Rate)
                    .ExecuteNonQuery()
                End With
                cmd.Dispose()
                ' Returning inside Try still runs Finally, so the connection is closed before the
                ' caller sees True.
                Return True


            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' If connect() failed, Connection was never assigned, so the guard skips Close instead
            ' of throwing on Nothing.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        cmd.Cancel()

    End Function
    ''' <summary>
    ''' Sends the same values as the insert plus pregisterschooldetailid, which identifies the row,
    ''' so registerschooldetailid must already hold a stored id.
    ''' </summary>
    Public Function editregisterschooldetail() As Boolean

        Dim txtinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editregisterschooldetail"
                    .Parameters.AddWithValue("pregisterschooldetailid", registerschooldetailid)
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pRegisterID", registerschool.registerschoolid)
                    .Parameters.AddWithValue("pQty", Qty)
                    .Parameters.AddWithValue("pRate", Rate)
                    .ExecuteNonQuery()
                End With
                cmd.Dispose()
                Return True


            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        cmd.Cancel()

    End Function

    ''' <summary>
    ''' Calls the same editregisterschooldetail procedure with the same parameter names in a
    ''' different order. Connector/NET matches stored-procedure parameters by name, so the call
    ''' behaves like editregisterschooldetail.
    ''' </summary>
    Public Function editregisterschooldetailDiscount() As Boolean

        Dim txtinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editregisterschooldetail"
                    .Parameters.AddWithValue("pchargeid", mycharge.chargeid)
                    .Parameters.AddWithValue("pregisterschooldetailid", registerschooldetailid)
                    .Parameters.AddWithValue("pchargeamount", chargeamount)
                    .Parameters.AddWithValue("pRegisterID", registerschool.registerschoolid)
                    .Parameters.AddWithValue("pQty", Qty)
                    .Parameters.AddWithValue("pRate", Rate)
                    .ExecuteNonQuery()
                End With
                cmd.Dispose()
                Return True


            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        cmd.Cancel()

    End Function
    ''' <summary>
    ''' The argument is search text, not SQL. Its words are bound as parameters, and only the fixed
    ''' column names in f are concatenated into the statement. Returns registerschool objects built
    ''' with three arguments, or Nothing on error; a Nothing argument fails at Trim and lands in
    ''' Catch.
    ''' </summary>
    Public Function searchregisterschool(ByVal sql As String) As ArrayList

        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn

                    Dim stmt As String
                    Dim substmt As String
                    Dim s As String
                    Dim a As String
                    Dim n As Integer = 0
                    s = ""
                    a = ""
                    stmt = ""
                    ' These names are pasted directly into the SQL text, so only constant column
                    ' names belong in this array.
                    Dim f() As String = New String() {"registerschoolchargedescription", "registerschoolproject.projectid", "registerschoolfax"}

                    ' Each space-separated word becomes one parameter that is matched against all
                    ' three columns. For "ab cd" the clause reads ((c1 like @w0 or c2 like @w0 or
                    ' c3 like @w0) or (c1 like @w1 or …)), so a row matches if any word appears in
                    ' any column. Repeated spaces give no empty words; only an empty input gives
                    ' one term "%%", which matches every non-null value.
                    For Each w As String In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        ' s and a start empty, so the first word group and the first column of
                        ' each group get no separator; later groups are joined with ") or (" and
                        ' later columns with " or ".
                        stmt = stmt & s
                        a = ""
                        For Each ff As String In f
                            stmt = stmt & a
                            stmt = stmt & ff & " like @w" & n
                            a = " or "
                        Next
                        ' Each word is wrapped in % for a substring match. A % or _ typed by the
                        ' user also acts as a LIKE wildcard.
                        .Parameters.AddWithValue("@w" & n, "%" & w & "%")
                        n += 1
                        s = ") or ("
                    Next
                    ' The outer double parentheses close the first and last groups opened by the
                    ' ") or (" separators, giving a balanced clause.
                    stmt = "select * from registerschools where ((" & stmt & "))"
                    .CommandText = stmt
                    .CommandType = CommandType.Text

                    Dim lists As New ArrayList
                    Dim rd As MySqlDataReader = .ExecuteReader()
                    While rd.Read
                        ' Maps the registerschooldetailid, registerschoolamount and
                        ' registerschoolproject.projectid columns into a registerschool with a
                        ' project that carries only its id.
                        Dim obj As New registerschool(rd("registerschooldetailid"), rd("registerschoolamount"), New project(rd("registerschoolproject.projectid")))

                        lists.Add(obj)
                    End While
                    ' The reader is closed before returning, and Finally then closes the
                    ' connection.
                    rd.Close()

                    Return lists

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
    ''' Loads every detail line of the parent registration held in registerschool. Each row becomes
    ''' a new detail whose parent is a stub carrying only RegisterID, and whose charge carries id,
    ''' name and type.
    ''' </summary>
    Public Function selectregisterschooldetail() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectregisterschooldetails"
                    .Parameters.AddWithValue("pRegisterid", registerschool.registerschoolid)
                    Dim rd As MySqlDataReader = .ExecuteReader()
                    Dim p As New ArrayList
                    While rd.Read
                        ' Tax, total and discount are set to 0 and the description to "". Quantity
                        ' comes from NoOfStudents and rate from ChargePerStudent.
                        Dim obj As New registerschooldetail(rd("schooldetailid"), rd("Amount"), 0, 0, New registerschool(rd("RegisterID"), 0, Nothing, Nothing, #12:00:00 AM#, "", 0, "", #12:00:00 AM#, Nothing, "", Nothing, "", Nothing, "", ""), New charge(rd("chargeid"), rd("chargename"), rd("ChargeType"), 0, 0, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing), rd("NoOfStudents"), rd("ChargePerStudent"), 0, "")
                        p.Add(obj)
                    End While
                    rd.Close()
                    Return p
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
    ''' Same procedure and mapping as selectregisterschooldetail, except that the charge type is
    ''' passed as an empty string instead of the ChargeType column.
    ''' </summary>
    Public Function selectregisterschooldetailToInvoice() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectregisterschooldetails"
                    .Parameters.AddWithValue("pRegisterid", registerschool.registerschoolid)
                    Dim rd As MySqlDataReader = .ExecuteReader()
                    Dim p As New ArrayList
                    While rd.Read
                        Dim obj As New registerschooldetail(rd("schooldetailid"), rd("Amount"), 0, 0, New registerschool(rd("RegisterID"), 0, Nothing, Nothing, #12:00:00 AM#, "", 0, "", #12:00:00 AM#, Nothing, "", Nothing, "", Nothing, "", ""), New charge(rd("chargeid"), rd("chargename"), "", 0, 0, Nothing, 0, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, 0, Nothing, "", False, Nothing), rd("NoOfStudents"), rd("ChargePerStudent"), 0, "")
                        p.Add(obj)
                    End While
                    rd.Close()
                    Return p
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
    ''' Takes no parameters and turns each row into a registerschool holding the detail id, charge
    ''' amount and a project with only its id.
    ''' </summary>
    Public Function selectpackageregisterschool() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackageregisterschool"

                    Dim rd As MySqlDataReader = .ExecuteReader()

                    Dim lists As New ArrayList

                    While rd.Read

                        Dim obj As New registerschool(rd("registerschooldetailid"), rd("chargeamount"), New project(rd("project.projectid")))

                        lists.Add(obj)
                    End While
                    rd.Close()

                    Return lists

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
    ''' The argument order differs from the parameters: sid goes to pclientid, ohid to pprojectid
    ''' and invtype to pregisterschooltype. Each row becomes a registerschool with project and user
    ''' stubs that carry only their ids, plus chargetax and totalamount.
    ''' </summary>
    Public Function selectregisterschool(ByVal sid As Integer, ByVal ohid As Integer, ByVal invtype As Char) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectregisterschool"
                    .Parameters.AddWithValue("pprojectid", ohid)
                    .Parameters.AddWithValue("pclientid", sid)
                    .Parameters.AddWithValue("pregisterschooltype", invtype)

                    Dim list As New ArrayList
                    Dim rd As MySqlDataReader = .ExecuteReader()


                    While rd.Read

                        Dim obj As New registerschool(rd("registerschooldetailid"), rd("chargeamount"), New project(rd("projectid"), "", "", "", "New", "", Nothing, Nothing, #12:00:00 AM#, #12:00:00 AM#, #12:00:00 AM#, Nothing, Nothing, Nothing, "", #12:00:00 AM#, #12:00:00 AM#, 1, "YEAR", "", 0, ""), New User(rd("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), rd("chargetax"), rd("totalamount"), 0, "", #12:00:00 AM#, Nothing, "", Nothing, "", Nothing, "", "")

                        list.Add(obj)

                    End While

                    rd.Close()

                    Return list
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
    ''' Returns a single detail, not a list. It starts from a blank object, so a query with no rows
    ''' yields chargeamount 0. Each row replaces obj, so the last row wins: rows 150 then 200 give
    ''' chargeamount 200.
    ''' </summary>
    Public Function selectclientexpensesregisterschool(ByVal pprojectid As Integer) As registerschooldetail
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientexpensesregisterschool"
                    .Parameters.AddWithValue("pprojectid", pprojectid)
                    Dim list As New ArrayList

                    Dim rd As MySqlDataReader = .ExecuteReader()

                    Dim obj As New registerschooldetail(Nothing, Nothing, 0.0, 0.0, Nothing, Nothing, Nothing, 0, 0, "")
                    While rd.Read

                        ' A DBNull clientexpenses becomes 0. IIf evaluates both branches, which is
                        ' harmless here because reading the column itself does not throw.
                        obj = New registerschooldetail(Nothing, IIf(rd("clientexpenses") Is DBNull.Value, 0, rd("clientexpenses")), 0.0, 0.0, Nothing, Nothing, Nothing, 0, 0, "")

                    End While

                    rd.Close()

                    Return obj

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
    ''' Lists registrations between two dates. Each row becomes a registerschool with a project stub
    ''' carrying id and projectStatus, a user stub carrying userid and clientname, and the notes
    ''' column.
    ''' </summary>
    Public Function selectregisterschoolList(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList

        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectregisterschoolListbyInterval"
                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)


                    Dim rd As MySqlDataReader = .ExecuteReader()

                    Dim lists As New ArrayList

                    While rd.Read

                        Dim obj As New registerschool(Nothing, Nothing, New project(rd("projectid"), "", "", "", rd("projectStatus"), "", Nothing, Nothing, #12:00:00 AM#, #12:00:00 AM#, #12:00:00 AM#, Nothing, Nothing, Nothing, "", #12:00:00 AM#, #12:00:00 AM#, 1, "YEAR", "", 0, ""), New User(rd("userid"), rd("clientname"), "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), #12:00:00 AM#, rd("notes"), 0, "", #12:00:00 AM#, Nothing, "", Nothing, "", Nothing, "", "")

                        lists.Add(obj)
                    End While
                    rd.Close()

                    Return lists

                End With

            End If
        Catch ex As Exception
            ' Unlike the other readers, Catch has no Return, so control passes through Finally to
            ' the Return Nothing below.
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
        Return Nothing

    End Function
    ''' <summary>
    ''' Deletes the row whose pItemID equals registerschooldetailid. Returns 1 after execution and 0
    ''' on exception; if connect() fails, the function ends without a Return and gives the Integer
    ''' default, 0.
    ''' </summary>
    Public Function deleteregisterschooldetail() As Integer
        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteregisterschooldetail"
                    .Parameters.AddWithValue("pItemID", registerschooldetailid)
                    .ExecuteNonQuery()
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
    ''' Runs a different procedure keyed on the same registerschooldetailid, with the same 1 or 0
    ''' return convention as deleteregisterschooldetail.
    ''' </summary>
    Public Function deleteregisterschooldetailDiscount() As Integer
        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteregisterschoolDetailDiscount"
                    .Parameters.AddWithValue("pregisterschooldetailid", registerschooldetailid)
                    .ExecuteNonQuery()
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
#Region "Memos"
    ''' <summary>
    ''' Inserts a memo line under memoid from chargeamount, Qty, Rate and DetailDescription.
    ''' registerschooldetailid is sent as the memo item id, so the caller sets it first. mycharge
    ''' and registerschool are not read.
    ''' </summary>
    Public Function addmemoTable(ByVal memoid As Integer) As Boolean

        Dim txtinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addmemoTable"


                    .Parameters.AddWithValue("pmemoid", memoid)
                    .Parameters.AddWithValue("pamount", chargeamount)
                    .Parameters.AddWithValue("pQty", Qty)
                    .Parameters.AddWithValue("pRate", Rate)
                    .Parameters.AddWithValue("pDescription", DetailDescription)
                    .Parameters.AddWithValue("pMemoItemID", registerschooldetailid)

                    .ExecuteNonQuery()
                End With
                cmd.Dispose()
                Return True


            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        cmd.Cancel()

    End Function
    ''' <summary>
    ''' Updates the memo line identified by memoid and registerschooldetailid. The description
    ''' travels as pDetailDescription here but as pDescription in addmemoTable, and each name has to
    ''' match its own procedure.
    ''' </summary>
    Public Function editmemoTable(ByVal memoid As Integer) As Boolean

        Dim txtinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editmemoTable"

                    .Parameters.AddWithValue("pmemoid", memoid)
                    .Parameters.AddWithValue("pItemid", registerschooldetailid)
                    .Parameters.AddWithValue("pamount", chargeamount)
                    .Parameters.AddWithValue("pQty", Qty)
                    .Parameters.AddWithValue("pRate", Rate)
                    .Parameters.AddWithValue("pDetailDescription", DetailDescription)

                    .ExecuteNonQuery()
                End With
                cmd.Dispose()
                Return True


            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

        cmd.Cancel()

    End Function
    ''' <summary>
    ''' Deletes a memo line by registerschooldetailid, using the same 1 or 0 return convention as
    ''' the detail deletes.
    ''' </summary>
    Public Function deleteMemotable() As Integer
        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletememotable"
                    .Parameters.AddWithValue("pItemid", registerschooldetailid)
                    .ExecuteNonQuery()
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
    ''' Loads the memo lines of memoid. ItemID becomes the detail id, and memoid is stored as the
    ''' parent stub's id. mycharge is left Nothing, and Quantity, Rate and Description fill Qty,
    ''' Rate and DetailDescription.
    ''' </summary>
    Public Function selectMemoTabledetail(ByVal memoid As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Try

            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmemotable"
                    .Parameters.AddWithValue("pmemoid", memoid)
                    Dim rd As MySqlDataReader = .ExecuteReader()
                    Dim p As New ArrayList
                    While rd.Read
                        Dim obj As New registerschooldetail(rd("ItemID"), rd("amount"), 0, 0, New registerschool(rd("memoid"), 0, Nothing, Nothing, #12:00:00 AM#, "", 0, "", #12:00:00 AM#, Nothing, "", Nothing, "", Nothing, "", ""), Nothing, rd("Quantity"), rd("Rate"), 0, rd("Description"))
                        p.Add(obj)
                    End While
                    rd.Close()
                    Return p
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

#End Region

End Class
