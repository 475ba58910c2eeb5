' Holds one shipping-line release record for a norrarix item (release date, shipping-line charges,
' demurrage amount and its payment split, DO release, status) and moves it to and from MySQL. Each
' database method calls connect(), binds properties to a stored procedure or a text query on the
' shared _cn, and closes that connection in Finally whether or not the call failed. A record is
' filled through the constructor or the properties, then saved with addtrackingshippinglineRelease
' or edittrackingshippinglineRelease, while selectRelExam and SelectShipLineTrackingStatus build
' lists of new instances from rows. Both save methods read ids from myitem, both currencies,
' Employee and User, so all five must be set first.
Imports MySql.Data.MySqlClient

''' <summary>
''' Binary serialization of an instance also serializes the norrarix, freightcurrency, employee and
''' User objects held in the fields, so those types must be serializable too.
''' </summary>
<Serializable()>
Public Class trackingshippingline
    ''' <summary>
    ''' Only its norrarixid is read here, as the pitemid key for the save and delete calls.
    ''' </summary>
    Private _item As norrarix
    Private _ShipReleaseDate As Date
    Private _ShipLineCharesPaid As Boolean
    Private _ShippinglineCharges As Decimal
    Private _ShippingLineCurrency As freightcurrency
    Private _Demurrage As Boolean
    Private _DemurrageAmount As Decimal
    Private _DemurrageCurrency As freightcurrency
    Private _DemurragePaid As Boolean
    ''' <summary>
    ''' Backs DemurragePaidByonsignee; only the edit method sends it to the database.
    ''' </summary>
    Private _DemurragePaidbyConsignee As Decimal
    ''' <summary>
    ''' Backs DemurragePaidByCompany; like the consignee share, only the edit method sends it.
    ''' </summary>
    Private _AmountPaidByCompany As Decimal
    Private _DemurrageType As String
    Private _DemurrageReason As String
    Private _DORelease As Boolean
    Private _ShippinglineRemarks As String
    Private _ShippinglineStatus As String
    ''' <summary>
    ''' Sent only by the edit method, as pDemurrageDatePaid; the add method leaves it out.
    ''' </summary>
    Private _DateDemurragePaid As Date
    Private _Employee As employee
    Private _DateUpdated As Date
    Private _user As User
    Public Property myitem As norrarix
        Get
            Return _item
        End Get
        Set(value As norrarix)
            _item = value
        End Set
    End Property
    Public Property Demurrage As Boolean
        Get
            Return _Demurrage
        End Get
        Set(value As Boolean)
            _Demurrage = value
        End Set
    End Property
    Public Property ShipReleaseDate As Date
        Get
            Return _ShipReleaseDate
        End Get
        Set(value As Date)
            _ShipReleaseDate = value
        End Set
    End Property
    Public Property ShippinglineRemarks As String
        Get
            Return _ShippinglineRemarks
        End Get
        Set(value As String)
            _ShippinglineRemarks = value
        End Set
    End Property
    Public Property DORelease As Boolean
        Get
            Return _DORelease
        End Get
        Set(value As Boolean)
            _DORelease = value
        End Set
    End Property
    Public Property DemurrageCurrency As freightcurrency
        Get
            Return _DemurrageCurrency
        End Get
        Set(value As freightcurrency)
            _DemurrageCurrency = value
        End Set
    End Property
    Public Property ShippinglineStatus As String
        Get
            Return _ShippinglineStatus
        End Get
        Set(value As String)
            _ShippinglineStatus = value
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes _DemurragePaidbyConsignee despite the shorter property name.
    ''' </summary>
    Public Property DemurragePaidByonsignee As Decimal
        Get
            Return _DemurragePaidbyConsignee
        End Get
        Set(value As Decimal)
            _DemurragePaidbyConsignee = value
        End Set
    End Property
    Public Property DateDemurragePaid As Date
        Get
            Return _DateDemurragePaid
        End Get
        Set(value As Date)
            _DateDemurragePaid = value
        End Set
    End Property

    Public Property Employee As employee
        Get
            Return _Employee
        End Get
        Set(value As employee)
            _Employee = value
        End Set
    End Property

    Public Property ShippinglineCharges As Decimal
        Get
            Return _ShippinglineCharges
        End Get
        Set(value As Decimal)
            _ShippinglineCharges = value
        End Set
    End Property

    Public Property ShippingLineCurrency As freightcurrency
        Get
            Return _ShippingLineCurrency
        End Get
        Set(value As freightcurrency)
            _ShippingLineCurrency = value
        End Set
    End Property
    Public Property DateUpdated As Date
        Get
            Return _DateUpdated
        End Get
        Set(value As Date)
            _DateUpdated = value
        End Set
    End Property

    Public Property User As User
        Get
            Return _user
        End Get
        Set(value As User)
            _user = value
        End Set
    End Property

    Public Property DemurrageAmount As Decimal
        Get
            Return _DemurrageAmount
        End Get
        Set(value As Decimal)
            _DemurrageAmount = value
        End Set
    End Property

    Public Property DemurragePaid As Boolean
        Get
            Return _DemurragePaid
        End Get
        Set(value As Boolean)
            _DemurragePaid = value
        End Set
    End Property

    ''' <summary>
    ''' Backed by _ShipLineCharesPaid and sent as pShippinglineChargesPaid by both save methods.
    ''' </summary>
    Public Property ShipLineChargesPaid As Boolean
        Get
            Return _ShipLineCharesPaid
        End Get
        Set(value As Boolean)
            _ShipLineCharesPaid = value
        End Set
    End Property

    Public Property DemurragePaidByCompany As Decimal
        Get
            Return _AmountPaidByCompany
        End Get
        Set(value As Decimal)
            _AmountPaidByCompany = value
        End Set
    End Property
    Public Property DemurrageType As String
        Get
            Return _DemurrageType
        End Get
        Set(value As String)
            _DemurrageType = value
        End Set
    End Property

    Public Property DemurrageReason As String
        Get
            Return _DemurrageReason
        End Get
        Set(value As String)
            _DemurrageReason = value
        End Set
    End Property


    ''' <summary>
    ''' Every argument is optional, so callers can name only the ones they need, as
    ''' SelectShipLineTrackingStatus does. Nothing for a Date gives Date.MinValue, for a Boolean
    ''' False and for a Decimal 0. Positional callers such as selectRelExam must follow this
    ''' parameter order, which differs from the field order: the eighth argument is pDemurragePaid
    ''' and the ninth pDateDemurragePaid. DemurrageType has no parameter here.
    ''' </summary>
    Sub New(Optional pitem As norrarix = Nothing, Optional ByVal pShipReleaseDate As Date = Nothing, Optional ByVal pDemurrage As Boolean = Nothing, Optional ByVal pDORelease As Boolean = Nothing, Optional ByVal pDemurrageCurrency As freightcurrency = Nothing, Optional ByVal pShippinglineRemarks As String = "", Optional ByVal pDemurrageAmount As Decimal = Nothing, Optional pDemurragePaid As Boolean = Nothing, Optional pDateDemurragePaid As Date = Nothing, Optional pEmployee As employee = Nothing, Optional ByVal pShippinglineCharges As Decimal = Nothing, Optional ByVal pShippingLineCurrency As freightcurrency = Nothing, Optional ByVal pDateUpdated As Date = Nothing, Optional pUser As User = Nothing, Optional pShippinglineStatus As String = "", Optional pShipLineChargesPaid As Boolean = False, Optional ByVal pDemurrageReason As String = "", Optional ByVal pDemurragePaidbyConsignee As Decimal = 0, Optional ByVal pDemurragePaidbyCompany As Decimal = 0)
        ' A record built with defaults has myitem, both currencies, Employee and User set to
        ' Nothing. For example, New trackingshippingline(pShippinglineStatus:=s) passed to
        ' addtrackingshippinglineRelease throws NullReferenceException at myitem.norrarixid, shows
        ' the message and returns False.
        myitem = pitem
        ShipReleaseDate = pShipReleaseDate
        Demurrage = pDemurrage
        DORelease = pDORelease
        ShippinglineRemarks = pShippinglineRemarks
        DemurrageCurrency = pDemurrageCurrency
        DemurragePaid = pDemurragePaid
        DateDemurragePaid = pDateDemurragePaid
        Employee = pEmployee
        ShippinglineCharges = pShippinglineCharges
        ShippingLineCurrency = pShippingLineCurrency
        DateUpdated = pDateUpdated
        Me.User = pUser
        Me.DemurrageAmount = pDemurrageAmount
        Me.ShippinglineStatus = pShippinglineStatus
        Me.ShipLineChargesPaid = pShipLineChargesPaid
        Me.DemurrageReason = pDemurrageReason
        Me.DemurragePaidByonsignee = pDemurragePaidbyConsignee
        Me.DemurragePaidByCompany = pDemurragePaidbyCompany
    End Sub

    ''' <summary>
    ''' Inserts this record through the addtrackingshippinglineRelease procedure with fifteen
    ''' values; the consignee share, the company share and DateDemurragePaid are not passed. It
    ''' returns True after ExecuteNonQuery, and any exception shows a message box and returns False.
    ''' If connect() returns False, no Return runs and the Boolean default False comes back.
    ''' </summary>
    Public Function addtrackingshippinglineRelease() As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim strCulture As System.Globalization.CultureInfo = New System.Globalization.CultureInfo("en-US", False)
        Dim usTexInfo As System.Globalization.TextInfo = strCulture.TextInfo
        Try
            ' connect() and _cn are shared by every method in this class. The command runs only
            ' when connect() returns True.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addtrackingshippinglineRelease"
                    .Parameters.AddWithValue("pitemid", myitem.norrarixid)
                    ' An unset Date is sent as Date.MinValue, not NULL, because a Date property is
                    ' never Nothing.
                    .Parameters.AddWithValue("pShipReleaseDate", ShipReleaseDate)
                    .Parameters.AddWithValue("pDemurrageCurrencyID", DemurrageCurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pDemurrage", Demurrage)
                    .Parameters.AddWithValue("pDORelease", DORelease)
                    .Parameters.AddWithValue("pShippinglineRemarks", ShippinglineRemarks)
                    .Parameters.AddWithValue("pShippingLineCurrencyID", ShippingLineCurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pShippinglineCharges", ShippinglineCharges)
                    .Parameters.AddWithValue("pShippinglineChargesPaid", ShipLineChargesPaid)
                    .Parameters.AddWithValue("pDemurrageAmount", DemurrageAmount)
                    .Parameters.AddWithValue("pShippinglineStatus", ShippinglineStatus)
                    .Parameters.AddWithValue("pEmpID", Employee.employeeid)
                    .Parameters.AddWithValue("pDemurragePaid", DemurragePaid)
                    .Parameters.AddWithValue("pDateUpdated", DateUpdated)
                    .Parameters.AddWithValue("pUserID", User.userid)
                    .ExecuteNonQuery()

                    Return True

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally also runs after Return True, so parameters are cleared and the connection is
            ' closed on every path where it was assigned.
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Reads every release row for one item id through SelectShippingLineRelease and returns them
    ''' as an ArrayList of trackingshippingline. An item with no rows gives an empty list, but a
    ''' failed connect() or any exception gives Nothing. Callers must test for Nothing before using
    ''' Count.
    ''' </summary>
    Public Function selectRelExam(ByVal pitemid As Integer) As ArrayList

        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectShippingLineRelease"
                    .Parameters.AddWithValue("pitemid", pitemid)


                    dr = .ExecuteReader
                    Dim al As New ArrayList
                    While dr.Read
                        ' The related objects are only partly filled. The norrarix gets just its
                        ' id, each currency gets just one column value, the employee gets just the
                        ' names, and the User is a placeholder. Their ids come back as 0, so real
                        ' ids must be set before the record is passed to
                        ' edittrackingshippinglineRelease. Each column is converted implicitly to
                        ' the parameter type. A NULL in a Date, Boolean or Decimal column, such as
                        ' DemurrageDatePaid, throws InvalidCastException, and the whole call
                        ' returns Nothing.
                        Dim pitm As New trackingshippingline(
                            New norrarix(dr.Item("norrarixid"), Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing),
                            dr.Item("ShippinglineReleaseDate"),
                            dr.Item("Demurrage"), dr.Item("DORelease"),
                            New freightcurrency(0, "", 0D, dr.Item("DemurrageCurrency"), Nothing, Date.MinValue, "", ""),
                            dr.Item("ShippinglineRemarks"), dr.Item("DemurrageAmount"), dr.Item("DemurragePaid"), dr.Item("DemurrageDatePaid"),
                            New employee(0, dr.Item("examEmployeename"), "", "", "", "", "", Nothing, Nothing, "", dr.Item("examEmployeeLastname"), dr.Item("examEmployeeMiddlename"), "", "", "", "", "", "", Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing, "", "ON DUTY", Nothing, Date.MinValue, "", Date.MinValue, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), dr.Item("ShippingLineCharges"),
                            New freightcurrency(0, "", 0D, dr.Item("ShippingLineCurrency"), Nothing, Date.MinValue, "", ""),
                            dr.Item("LineDateUpdated"),
                            New User(0, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False),
                            dr.Item("ShippingLineStatus"), dr.Item("ShippinglineChargesPaid"), "", dr.Item("DemurragePaidByConsignee"), dr.Item("DemurragePaidByCompany"))

                        al.Add(pitm)
                    End While
                    dr.Close()
                    .Connection.Close()
                    ' Returning inside Try still runs Finally, which disposes the command after
                    ' the connection has already been closed here.
                    Return al
                End With
            End If

        Catch ex As Exception
            ' No message is shown here, unlike in the add method, so any failure, such as a NULL
            ' in a Date column, reaches the caller only as Nothing.
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Updates the record for myitem through the edittrackingshippinglineReleaseDem procedure. It
    ''' sends the add method's values plus the consignee share, the company share and
    ''' DateDemurragePaid, seventeen in all, and pitemid is the only item id among them. Failures
    ''' return False without the message box that the add method shows.
    ''' </summary>
    Public Function edittrackingshippinglineRelease() As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edittrackingshippinglineReleaseDem"
                    .Parameters.AddWithValue("pitemid", myitem.norrarixid)
                    .Parameters.AddWithValue("pShipReleaseDate", ShipReleaseDate)
                    .Parameters.AddWithValue("pDemurrageCurrencyID", DemurrageCurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pDemurrage", Demurrage)
                    .Parameters.AddWithValue("pDORelease", DORelease)
                    .Parameters.AddWithValue("pShippinglineRemarks", ShippinglineRemarks)
                    .Parameters.AddWithValue("pShippingLineCurrencyID", ShippingLineCurrency.freightcurrencyid)
                    .Parameters.AddWithValue("pShippinglineCharges", ShippinglineCharges)
                    .Parameters.AddWithValue("pShippinglineChargesPaid", ShipLineChargesPaid)
                    .Parameters.AddWithValue("pDemurrageAmount", DemurrageAmount)
                    .Parameters.AddWithValue("pShippinglineStatus", ShippinglineStatus)
                    .Parameters.AddWithValue("pEmpID", Employee.employeeid)
                    ' The consignee share goes out as pDemurragePaidByClient, so the property name
                    ' and the procedure parameter name differ and must be renamed separately.
                    .Parameters.AddWithValue("pDemurragePaidByClient", DemurragePaidByonsignee)
                    .Parameters.AddWithValue("pDemurragePaidByCompany", DemurragePaidByCompany)
                    .Parameters.AddWithValue("pDemurrageDatePaid", DateDemurragePaid)
                    .Parameters.AddWithValue("pDateUpdated", DateUpdated)
                    .Parameters.AddWithValue("pUserID", User.userid)
                    .ExecuteNonQuery()
                    ' The Close in Finally runs again afterwards; closing an already closed
                    ' ADO.NET connection does nothing.
                    .Connection.Close()

                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Loads the status strings stored in trackingshippinglinestatus with a plain text query. Each
    ''' row becomes a bare trackingshippingline holding only ShippinglineStatus, with every other
    ''' property at its default, so these objects cannot go to the save methods until an item, both
    ''' currencies, an employee and a user are added. A failed connect() or any exception returns
    ''' Nothing.
    ''' </summary>
    Public Function SelectShipLineTrackingStatus() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "Select * from trackingshippinglinestatus"


                    Dim dr = .ExecuteReader
                    Dim al As New ArrayList
                    While dr.Read = True
                        ' The named argument skips the other eighteen optional parameters. If the
                        ' trackingStatus column is absent, Item throws and the method returns
                        ' Nothing.
                        Dim pitm As New trackingshippingline(pShippinglineStatus:=dr.Item("trackingStatus"))
                        al.Add(pitm)
                    End While
                    dr.Close()
                    .Connection.Close()
                    Return al
                End With
            End If
        Catch ex As Exception
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Adds one status string through AddShiplineTrackingStatus. Only ShippinglineStatus is read,
    ''' so a record built the way SelectShipLineTrackingStatus builds them is enough. It returns
    ''' True on success and False on any exception or when connect() returns False.
    ''' </summary>
    Public Function AddTrackingStatus() As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddShiplineTrackingStatus"
                    .Parameters.AddWithValue("pTrackingStatus", ShippinglineStatus)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Deletes by myitem.norrarixid and returns 1 on success and 0 otherwise. A MySqlException with
    ''' number 1451 shows the in-use box, and any other MySqlException shows nothing; both fall
    ''' through to the final Return 0. Other exceptions, including NullReferenceException from a
    ''' Nothing myitem, show their message and return 0 directly.
    ''' </summary>
    Public Function deleteRelExam() As Integer

        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = ""
                    .Parameters.AddWithValue("pitemid", myitem.norrarixid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return 1
                End With
            End If
        Catch ex As MySqlException
            If ex.Number = 1451 Then 'row is referenced elsewhere
                MsgBox("trackingidf in use", MsgBoxStyle.Critical, "Cannot delete")
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached after a MySqlException, since that handler has no Return, and when connect()
        ' returns False.
        Return 0
    End Function
End Class
