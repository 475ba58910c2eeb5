' Maps demurrage charge records between a MySQL database and this in-memory object, which holds
' one charge together with the norrarix, User and freightcurrency objects it refers to. Each
' database method follows the same path: call connect(), point a MySqlCommand at the shared _cn
' connection, run either inline SQL or a stored procedure, copy every returned row into a new
' demurrageinfo through the positional constructor, and close the connection in Finally. The
' instance's own properties act as inputs, so callers must set DemurrageID, user or Norrarix
' before calling the methods that read them. List queries return an ArrayList, or Nothing when an
' exception is caught; the write methods return True or 1 on success and False or 0 otherwise.
Imports MySql.Data.MySqlClient
''' <summary>
''' Serializing an instance also serializes the norrarix, User and freightcurrency objects it
''' references, so those types must be serializable too.
''' </summary>
<Serializable()>
Public Class demurrageinfo
    Private _DemurrageID As Integer
    ''' <summary>
    ''' Held in upper case: the setter upper-cases on the way in and the getter upper-cases again on
    ''' the way out.
    ''' </summary>
    Private _ReasonForDelay As String
    Private _DemurrageStatus As String
    Private _AmountPaid As Decimal
    ''' <summary>
    ''' Only norrarixid is read from this object when writing or when calling
    ''' SelectHousedemurrageinfo, so an instance built with just an id is enough for those calls.
    ''' </summary>
    Private _Norrarix As norrarix
    Private _DatePaid As Date
    ''' <summary>
    ''' Its userid is sent as the pUserID filter by the date, status, period and pipeline queries,
    ''' and as puserid by the add and edit calls.
    ''' </summary>
    Private _user As User
    Private _AmountPaidByCompany As Decimal
    ''' <summary>
    ''' Declared as String but exposed through the Decimal property AmountPaidByConsignee, so every
    ''' set turns the number into text and every get converts that text back to Decimal through VB's
    ''' late conversion.
    ''' </summary>
    Private _PaidByConsignee As String
    Private _Type As String
    Private _DemurrageRemarks As String
    Private _Currency As freightcurrency

    Public Property DemurrageID As Integer
        Get
            Return _DemurrageID
        End Get
        Set(value As Integer)
            _DemurrageID = value
        End Set
    End Property

    Public Property DemurrageStatus As String
        Get
            Return _DemurrageStatus
        End Get
        Set(value As String)
            _DemurrageStatus = value
        End Set
    End Property

    Public Property ReasonForDelay As String
        Get
            ' Upper-casing in both accessors means a value set as "Late vessel" reads back as
            ' "LATE VESSEL", and whatever text is passed to the database is already upper case.
            Return _ReasonForDelay.ToUpper
        End Get
        Set(value As String)
            _ReasonForDelay = value.ToUpper
        End Set
    End Property
    Public Property AmountPaid As Decimal
        Get
            Return _AmountPaid
        End Get
        Set(value As Decimal)
            _AmountPaid = value
        End Set
    End Property
    Public Property Norrarix As norrarix
        Get
            Return _Norrarix
        End Get
        Set(value As norrarix)
            _Norrarix = value
        End Set
    End Property
    Public Property DatePaid As Date
        Get
            Return _DatePaid
        End Get
        Set(value As Date)
            _DatePaid = value
        End Set
    End Property
    Public Property user As User
        Get
            Return _user
        End Get
        Set(value As User)
            _user = value
        End Set
    End Property
    Public Property AmountPaidByCompany As Decimal
        Get
            Return _AmountPaidByCompany
        End Get
        Set(value As Decimal)
            _AmountPaidByCompany = value
        End Set
    End Property
    ''' <summary>
    ''' Goes through the String field _PaidByConsignee. Setting 150.5 stores the text "150.5", and
    ''' the getter converts it back to 150.5 on each read.
    ''' </summary>
    Public Property AmountPaidByConsignee As Decimal
        Get
            Return _PaidByConsignee
        End Get
        Set(value As Decimal)
            _PaidByConsignee = value
        End Set
    End Property
    Public Property Type As String
        Get
            Return _Type
        End Get
        Set(value As String)
            _Type = value
        End Set
    End Property
    Public Property DemurrageRemarks As String
        Get
            ' Same double upper-casing as ReasonForDelay, so remarks sent by the add and edit
            ' calls are always upper case.
            Return _DemurrageRemarks.ToUpper
        End Get
        Set(value As String)
            _DemurrageRemarks = value.ToUpper
        End Set
    End Property
    Public Property Currency As freightcurrency
        Get
            Return _Currency
        End Get
        Set(value As freightcurrency)
            _Currency = value
        End Set
    End Property

    ''' <summary>
    ''' Omitted numbers become 0, and an omitted DatePaid becomes Date.MinValue (1 January 0001),
    ''' not today. Omitted norrarix, User and freightcurrency arguments stay Nothing.
    ''' </summary>
    Sub New(Optional ByVal pDemurrageID As Integer = Nothing, Optional ByVal pReasonForDelay As String = "",
            Optional ByVal pDemurrageStatus As String = "", Optional ByVal pDemurrageCost As Decimal = Nothing,
            Optional ByVal pNorrarix As norrarix = Nothing, Optional ByVal pDatePaid As Date = Nothing,
            Optional ByVal puser As User = Nothing, Optional ByVal pAmountPaidByCompany As Decimal = Nothing, Optional ByVal pAmountPaidByConsignee As Decimal = Nothing,
            Optional ByVal pType As String = "", Optional ByVal pDemurrageRemarks As String = "", Optional ByVal pCurrency As freightcurrency = Nothing)
        ' Every argument is assigned through its property rather than its field, so the
        ' upper-casing in ReasonForDelay and DemurrageRemarks and the text storage in
        ' AmountPaidByConsignee also apply to rows built by the query methods.
        Me.DemurrageID = pDemurrageID
        Me.ReasonForDelay = pReasonForDelay
        Me.DemurrageStatus = pDemurrageStatus
        ' The parameter named pDemurrageCost feeds AmountPaid; the query methods pass either the
        ' AmountPaid column or the DemurrageCost column here.
        Me.AmountPaid = pDemurrageCost
        Me.AmountPaidByCompany = pAmountPaidByCompany
        Me.Norrarix = pNorrarix
        Me.DatePaid = pDatePaid
        Me.user = puser
        Me.AmountPaidByConsignee = pAmountPaidByConsignee
        Me.Type = pType
        Me.DemurrageRemarks = pDemurrageRemarks
        Me.Currency = pCurrency
    End Sub

    ''' <summary>
    ''' Reads the charges whose DemurrageID equals Me.DemurrageID, so the caller sets that property
    ''' first. If the database returns no rows, the result is an empty list rather than Nothing.
    ''' </summary>
    Public Function selectdemurrageinfo() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' The integer id is concatenated straight into the SQL text: a DemurrageID of
                    ' 42 produces "select * from demurrageinfos where DemurrageID = 42".
                    .CommandText = "select * from demurrageinfos where DemurrageID = " & Me.DemurrageID
                End With
                Dim reader As MySqlDataReader = cmd.ExecuteReader
                Dim data As New ArrayList
                ' This first instance is replaced on every row before it is added, so the list
                ' holds only row-built items.
                Dim item As New demurrageinfo
                While reader.Read
                    ' Arguments are positional and must follow the constructor order. The reader
                    ' values are Objects that VB converts to each parameter's type at run time, so
                    ' a NULL in any mapped column throws, and the whole call returns Nothing
                    ' instead of a partial list. The User is built with an employee carrying its
                    ' id, name parts and a dept taken from DeptID. The freightcurrency gets
                    ' Nothing as its first argument and the three contact columns.
                    item = New demurrageinfo(
                        reader("DemurrageID"), reader("ReasonForDelay"), reader("DemurrageStatus"), reader("AmountPaid"), New norrarix(reader("Norrarixid"), reader("NorrarixName"), reader("Norrarixaddress"),
                        reader("NorrarixCity"), "", reader("Norrarixemail"), reader("Norrarixphone"),
                        reader("Norrarixcountry")), reader("DatePaid"), New User(reader("userid"), "", reader("UserName"), "", "", New employee(reader("EmployeeID"), reader("Employeename"), "", "", "", "", "", New dept(reader("DeptID")), Nothing, "", reader("EmployeeLastname"), reader("EmployeeMiddlename"))),
                        reader("AmountPaidByCompany"), reader("AmountPaidByConsignee"), reader("Type"), reader("DemurrageRemarks"), New freightcurrency(Nothing, reader("contactname"), reader("Contactposition"), reader("Contactnumber"))
                    )

                    data.Add(item)
                End While
                ' The reader is closed before returning; the connection itself is closed later, in
                ' Finally.
                reader.Close()
                selectdemurrageinfo = data
            End If
        Catch ex As Exception
            ' The exception is discarded, so Nothing is the only failure signal. Callers must test
            ' for Nothing to tell a failed query from an empty list. If connect() returns False,
            ' the function also returns Nothing, because its result is never assigned.
            selectdemurrageinfo = Nothing

        Finally
            ' Runs on success and on failure. The IsNot Nothing test covers the cases where
            ' connect() failed or threw before the command was given a connection.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Lists every charge for one shipment from the vwdemurrageinfo view. The shipment id comes
    ''' from the argument, not from Me.Norrarix.
    ''' </summary>
    Public Function selectdemurrageinfo(ByVal pNorrarixid As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' Built by string concatenation just like the DemurrageID query, but it reads
                    ' the vwdemurrageinfo view and uses the same column mapping.
                    .CommandText = "select * from vwdemurrageinfo where Norrarixid = " & pNorrarixid
                End With
                Dim reader As MySqlDataReader = cmd.ExecuteReader
                Dim data As New ArrayList
                Dim item As New demurrageinfo
                While reader.Read
                    item = New demurrageinfo(
                        reader("DemurrageID"), reader("ReasonForDelay"), reader("DemurrageStatus"), reader("AmountPaid"), New norrarix(reader("Norrarixid"), reader("NorrarixName"), reader("Norrarixaddress"),
                        reader("NorrarixCity"), "", reader("Norrarixemail"), reader("Norrarixphone"),
                        reader("Norrarixcountry")), reader("DatePaid"), New User(reader("userid"), "", reader("UserName"), "", "", New employee(reader("EmployeeID"), reader("Employeename"), "", "", "", "", "", New dept(reader("DeptID")), Nothing, "", reader("EmployeeLastname"), reader("EmployeeMiddlename"))),
                        reader("AmountPaidByCompany"), reader("AmountPaidByConsignee"), reader("Type"), reader("DemurrageRemarks"), New freightcurrency(Nothing, reader("contactname"), reader("Contactposition"), reader("Contactnumber"))
                    )

                    data.Add(item)
                End While
                reader.Close()
                selectdemurrageinfo = data
            End If
        Catch ex As Exception
            selectdemurrageinfo = Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' The date range is passed to the stored procedure together with Me.user.userid, so user must
    ''' be set. If it is Nothing, the resulting exception is caught and the call returns Nothing.
    ''' How the bounds are applied is up to the procedure.
    ''' </summary>
    Public Function selectdemurrageinfoByDate(ByVal datfrom As Date, ByVal datTo As Date) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectdemurrageinfosByDate"
                    .Parameters.AddWithValue("pDateFrom", datfrom)
                    .Parameters.AddWithValue("pDateTo", datTo)
                    ' Reading userid here is what makes a missing user fail before any query runs.
                    .Parameters.AddWithValue("pUserID", Me.user.userid)
                End With
                Dim reader As MySqlDataReader = cmd.ExecuteReader
                Dim data As New ArrayList
                Dim item As New demurrageinfo
                While reader.Read
                    item = New demurrageinfo(
                                reader("DemurrageID"), reader("ReasonForDelay"), reader("DemurrageStatus"), reader("AmountPaid"), New norrarix(reader("Norrarixid"), reader("NorrarixName"), reader("Norrarixaddress"),
                        reader("NorrarixCity"), "", reader("Norrarixemail"), reader("Norrarixphone"),
                        reader("Norrarixcountry")), reader("DatePaid"), New User(reader("userid"), "", reader("UserName"), "", "", New employee(reader("EmployeeID"), reader("Employeename"), "", "", "", "", "", New dept(reader("DeptID")), Nothing, "", reader("EmployeeLastname"), reader("EmployeeMiddlename"))),
                        reader("AmountPaidByCompany"), reader("AmountPaidByConsignee"), reader("Type"), reader("DemurrageRemarks"), New freightcurrency(Nothing, reader("contactname"), reader("Contactposition"), reader("Contactnumber"))
                    )

                    data.Add(item)
                End While
                reader.Close()
                selectdemurrageinfoByDate = data
            End If
        Catch ex As Exception
            selectdemurrageinfoByDate = Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' The only parameter is the current user's id; the procedure alone decides which charges
    ''' belong in this list. The rows are mapped exactly as in the other full queries.
    ''' </summary>
    Public Function SelectMarketingPipelineDemurrages() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectMarketingPipelineDemurrages"

                    .Parameters.AddWithValue("pUserID", Me.user.userid)
                End With
                Dim reader As MySqlDataReader = cmd.ExecuteReader
                Dim data As New ArrayList
                Dim item As New demurrageinfo
                While reader.Read
                    item = New demurrageinfo(
                                reader("DemurrageID"), reader("ReasonForDelay"), reader("DemurrageStatus"), reader("AmountPaid"), New norrarix(reader("Norrarixid"), reader("NorrarixName"), reader("Norrarixaddress"),
                        reader("NorrarixCity"), "", reader("Norrarixemail"), reader("Norrarixphone"),
                        reader("Norrarixcountry")), reader("DatePaid"), New User(reader("userid"), "", reader("UserName"), "", "", New employee(reader("EmployeeID"), reader("Employeename"), "", "", "", "", "", New dept(reader("DeptID")), Nothing, "", reader("EmployeeLastname"), reader("EmployeeMiddlename"))),
                        reader("AmountPaidByCompany"), reader("AmountPaidByConsignee"), reader("Type"), reader("DemurrageRemarks"), New freightcurrency(Nothing, reader("contactname"), reader("Contactposition"), reader("Contactnumber"))
                    )

                    data.Add(item)
                End While
                reader.Close()
                SelectMarketingPipelineDemurrages = data
            End If
        Catch ex As Exception
            SelectMarketingPipelineDemurrages = Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Requires Me.Norrarix to be set. The rows come back lighter than in the other lists: status
    ''' is empty, the shipment and user carry only their ids, and Currency stays Nothing. Code that
    ''' reads employee or contact details from these items gets nothing to show.
    ''' </summary>
    Public Function SelectHousedemurrageinfo() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectHouseDemurrageinfo"
                    ' Throws, and so returns Nothing, when Me.Norrarix has not been assigned.
                    .Parameters.AddWithValue("pNorrarixID", Me.Norrarix.norrarixid)
                End With
                Dim reader As MySqlDataReader = cmd.ExecuteReader
                Dim data As New ArrayList
                Dim item As New demurrageinfo
                While reader.Read
                    ' This procedure's columns differ from the other queries. The amount comes
                    ' from DemurrageCost and the remarks from Remarks, while "" takes the place of
                    ' the status. The User is given only its id and an empty string.
                    item = New demurrageinfo(
                        reader("DemurrageID"), reader("ReasonForDelay"), "", reader("DemurrageCost"), New norrarix(reader("Norrarixid")), reader("DatePaid"),
                        New User(reader("userid"), ""), reader("AmountPaidByCompany"), reader("AmountPaidByConsignee"), reader("Type"), reader("Remarks"))
                    data.Add(item)
                End While
                reader.Close()
                SelectHousedemurrageinfo = data
            End If
        Catch ex As Exception
            SelectHousedemurrageinfo = Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
    End Function

    ''' <summary>
    ''' Filters on both the current user and the status text given. Me.user must be set, or the call
    ''' returns Nothing.
    ''' </summary>
    Public Function selectdemurrageinfoByStatus(ByVal vStatus As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectdemurrageinfosByStatus"
                    .Parameters.AddWithValue("pUserID", Me.user.userid)
                    ' vStatus is sent as given. Stored statuses come from DemurrageStatus, which,
                    ' unlike ReasonForDelay and DemurrageRemarks, is not upper-cased by its
                    ' property.
                    .Parameters.AddWithValue("pStatus", vStatus)
                End With
                Dim reader As MySqlDataReader = cmd.ExecuteReader
                Dim data As New ArrayList
                Dim item As New demurrageinfo
                While reader.Read
                    item = New demurrageinfo(
                                reader("DemurrageID"), reader("ReasonForDelay"), reader("DemurrageStatus"), reader("AmountPaid"), New norrarix(reader("Norrarixid"), reader("NorrarixName"), reader("Norrarixaddress"),
                        reader("NorrarixCity"), "", reader("Norrarixemail"), reader("Norrarixphone"),
                        reader("Norrarixcountry")), reader("DatePaid"), New User(reader("userid"), "", reader("UserName"), "", "", New employee(reader("EmployeeID"), reader("Employeename"), "", "", "", "", "", New dept(reader("DeptID")), Nothing, "", reader("EmployeeLastname"), reader("EmployeeMiddlename"))),
                        reader("AmountPaidByCompany"), reader("AmountPaidByConsignee"), reader("Type"), reader("DemurrageRemarks"), New freightcurrency(Nothing, reader("contactname"), reader("Contactposition"), reader("Contactnumber"))
                    )

                    data.Add(item)
                End While
                reader.Close()
                selectdemurrageinfoByStatus = data
            End If
        Catch ex As Exception
            selectdemurrageinfoByStatus = Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try

    End Function
    ''' <summary>
    ''' Each item carries only ReasonForDelay, upper-cased by the property. Every other field keeps
    ''' its constructor default, so Norrarix and user are Nothing on these items.
    ''' </summary>
    Public Function selectdemurrageReasons() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectdemurrageReasons"

                End With
                Dim reader As MySqlDataReader = cmd.ExecuteReader
                Dim data As New ArrayList
                Dim item As New demurrageinfo
                While reader.Read
                    ' Nothing for the id converts to 0, and the reason passes through the
                    ' upper-casing setter. The rest of the fields keep their defaults: empty
                    ' strings, 0 and Date.MinValue.
                    item = New demurrageinfo(Nothing, reader("ReasonForDelay"))

                    data.Add(item)
                End While
                reader.Close()
                selectdemurrageReasons = data
            End If
        Catch ex As Exception
            selectdemurrageReasons = Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Combines the user, status and date-range filters in one procedure call. The parameter names
    ''' pdatefrom and pdateto are in lower case here, while selectdemurrageinfoByDate uses pDateFrom
    ''' and pDateTo.
    ''' </summary>
    Public Function selectdemurrageinfoByStatusPeriod(ByVal vStatus As String, ByVal vfrom As Date, ByVal vto As Date) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectdemurrageinfosByStatusPeriod"
                    .Parameters.AddWithValue("pUserID", Me.user.userid)
                    .Parameters.AddWithValue("pStatus", vStatus)
                    .Parameters.AddWithValue("pdatefrom", vfrom)
                    .Parameters.AddWithValue("pdateto", vto)
                End With
                Dim reader As MySqlDataReader = cmd.ExecuteReader
                Dim data As New ArrayList
                Dim item As New demurrageinfo
                While reader.Read
                    item = New demurrageinfo(
                                reader("DemurrageID"), reader("ReasonForDelay"), reader("DemurrageStatus"), reader("AmountPaid"), New norrarix(reader("Norrarixid"), reader("NorrarixName"), reader("Norrarixaddress"),
                        reader("NorrarixCity"), "", reader("Norrarixemail"), reader("Norrarixphone"),
                        reader("Norrarixcountry")), reader("DatePaid"), New User(reader("userid"), "", reader("UserName"), "", "", New employee(reader("EmployeeID"), reader("Employeename"), "", "", "", "", "", New dept(reader("DeptID")), Nothing, "", reader("EmployeeLastname"), reader("EmployeeMiddlename"))),
                        reader("AmountPaidByCompany"), reader("AmountPaidByConsignee"), reader("Type"), reader("DemurrageRemarks"), New freightcurrency(Nothing, reader("contactname"), reader("Contactposition"), reader("Contactnumber"))
                    )

                    data.Add(item)
                End While
                reader.Close()
                selectdemurrageinfoByStatusPeriod = data
            End If
        Catch ex As Exception
            selectdemurrageinfoByStatusPeriod = Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try

    End Function

    ''' <summary>
    ''' demFreeDAys is passed only to the procedure and is not kept on this object. DemurrageStatus
    ''' is not sent by this call. Norrarix and user must both be set, or the call fails and
    ''' returns False.
    ''' </summary>
    Public Function adddemurrageinfo(ByVal demFreeDAys As Integer) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "adddemurrageinfo"
                    ' Parameters are matched to the procedure by name, so their order here does
                    ' not matter, but each name must match the procedure's parameter names.
                    .Parameters.AddWithValue("pAmountPaid", Me.AmountPaid)
                    .Parameters.AddWithValue("pNorrarixid", Me.Norrarix.norrarixid)
                    .Parameters.AddWithValue("pDatePaid", Me.DatePaid)
                    .Parameters.AddWithValue("pReasonForDelay", Me.ReasonForDelay)
                    .Parameters.AddWithValue("pAmountPaidByConsignee", Me.AmountPaidByConsignee)
                    .Parameters.AddWithValue("pRemarks", Me.DemurrageRemarks)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    .Parameters.AddWithValue("pType", Me.Type)
                    .Parameters.AddWithValue("pAmountPaidByCompany", Me.AmountPaidByCompany)
                    ' DemurrageID is sent on insert as well; on an object built with the default
                    ' constructor its value is 0.
                    .Parameters.AddWithValue("pDemurrageID", Me.DemurrageID)
                    .Parameters.AddWithValue("pFreeDays", demFreeDAys)

                    ' True is assigned only after ExecuteNonQuery returns without throwing. If
                    ' connect() returns False, nothing runs and the function returns False by
                    ' default.
                    .ExecuteNonQuery()
                    adddemurrageinfo = True
                End With
            End If
        Catch ex As Exception
            ' A message box is shown before False is returned, so this method needs an interactive
            ' UI thread. The edit call, by contrast, fails silently.
            MsgBox(ex.Message)
            adddemurrageinfo = False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            ' Unlike the query methods, the write methods also dispose the command once the
            ' connection is closed.
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Updates the row identified by Me.DemurrageID. It sends DemurrageStatus, which the add call
    ''' leaves out, but it does not send Type or a free-days count. Norrarix and user must both be
    ''' set, or the call returns False.
    ''' </summary>
    Public Function editdemurrageinfo() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editdemurrageinfo"
                    .Parameters.AddWithValue("pDemurrageID", Me.DemurrageID)
                    .Parameters.AddWithValue("pDemurrageStatus", Me.DemurrageStatus)
                    .Parameters.AddWithValue("pReasonForDelay", Me.ReasonForDelay)
                    .Parameters.AddWithValue("pAmountPaid", Me.AmountPaid)
                    .Parameters.AddWithValue("pNorrarixid", Me.Norrarix.norrarixid)
                    .Parameters.AddWithValue("pDatePaid", Me.DatePaid)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    .Parameters.AddWithValue("pAmountPaidByConsignee", Me.AmountPaidByConsignee)
                    .Parameters.AddWithValue("pAmountPaidByCompany", Me.AmountPaidByCompany)
                    .Parameters.AddWithValue("pDemurrageRemarks", Me.DemurrageRemarks)
                    ' The number of affected rows is ignored, so True means the procedure ran, not
                    ' that a matching row existed.
                    .ExecuteNonQuery()
                    editdemurrageinfo = True
                End With
            End If
        Catch ex As Exception
            editdemurrageinfo = False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Returns 1 or 0 rather than a Boolean. It returns 0 both when the procedure throws, after a
    ''' warning message box, and when connect() returns False, because the result is then never
    ''' assigned.
    ''' </summary>
    Public Function delete() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletedemurrageinfo"
                    .Parameters.AddWithValue("pDemurrageID", Me.DemurrageID)
                    .ExecuteNonQuery()
                    ' Set to 1 once the procedure runs without an exception, whether or not a row
                    ' with that DemurrageID existed.
                    delete = 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            delete = 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function


End Class
