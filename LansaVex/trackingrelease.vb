''' <summary>
''' One release and delivery record for an ocean house shipment. Binary serialization also carries
''' the referenced norrarix, User, employee and freightcurrency objects, so those types must be
''' serializable too.
''' </summary>
<Serializable()> Public Class trackingrelease
    ''' <summary>
    ''' Every database method reads this house's norrarixid, so it must be set before any of them is
    ''' called. DaysInPort also reads its oceanmaster, and the add and edit methods read its
    ''' PlaceOfDelivery.
    ''' </summary>
    Private _item As norrarix
    Private _delivered As Boolean
    Private _releasedate As Date
    ''' <summary>
    ''' DaysInPort compares this date against a fixed sentinel date to decide whether the shipment
    ''' counts as delivered.
    ''' </summary>
    Private _datedelivered As Date
    Private _dateClosed As Date
    Private _Preventive As Boolean
    Private _PreventiveDate As Date
    Private _PreventiveRemarks As String
    Private _GatedOut As Boolean
    Private _GatedOutDate As Date
    Private _CompanyDelivery As Boolean
    Private _ReadyForBilling As Boolean
    Private _Billed As Boolean
    Private _ReceivedBy As String
    Private _WaybillNo As String
    Private _DeliveryRemarks As String
    Private _Warehouse As Boolean
    ''' <summary>
    ''' addtrackingrelease and edittrackingrelease both read User.userid. Records built by
    ''' selecttrackingrelease leave this Nothing, so it must be assigned before either method is
    ''' called.
    ''' </summary>
    Private _user As User
    Private _GatedOutRemarks As String
    ''' <summary>
    ''' Only edittrackingrelease reads this, through Employee.employeeid. It is Nothing on records
    ''' loaded by selecttrackingrelease.
    ''' </summary>
    Private _Employee As employee
    Private _DaysInPort As Integer
    ''' <summary>
    ''' The constructor sets none of DelDemurrage, DelDemurrageCurrency or DelDemurrageType, and no
    ''' database call here sends them. They keep their defaults (False or Nothing) unless a caller
    ''' assigns the properties.
    ''' </summary>
    Private _DelDemurrage As Boolean
    Private _DelDemurrageAmount As Decimal
    Private _DelDemurrageCurrency As freightcurrency
    ''' <summary>
    ''' This field backs DelDemurragePaidByConsignee, and edittrackingrelease sends it as
    ''' pDemurragePaidByClient.
    ''' </summary>
    Private _DelDemurragePaid As Decimal
    Private _DelAmountPaidByCompany As Decimal
    Private _DelDemurrageType As String

    ''' <summary>
    ''' selecttrackingrelease loads this from the DemurageDatePaid column, and edittrackingrelease
    ''' sends it as pDemurrageDatePaid.
    ''' </summary>
    Private _DelDemurragePaidDate As Date
    Private _DateUpdated As Date
    Public Property releaseitem() As norrarix
        Get
            Return _item
        End Get
        Set(ByVal Value As norrarix)
            _item = Value
        End Set
    End Property

    Public Property releasedate() As Date
        Get
            Return _releasedate
        End Get
        Set(ByVal Value As Date)
            _releasedate = Value
        End Set
    End Property

    Public Property delivered() As Boolean
        Get
            Return _delivered
        End Get
        Set(ByVal Value As Boolean)
            _delivered = Value
        End Set
    End Property

    Public Property datedelivered() As Date
        Get
            Return _datedelivered
        End Get
        Set(ByVal Value As Date)
            _datedelivered = Value
        End Set
    End Property
    Public Property dateClosed() As Date
        Get
            Return _dateClosed
        End Get
        Set(ByVal Value As Date)
            _dateClosed = Value
        End Set
    End Property
    Public Property Preventive() As Boolean
        Get
            Return _Preventive
        End Get
        Set(ByVal Value As Boolean)
            _Preventive = Value
        End Set
    End Property
    Public Property PreventiveDate() As Date
        Get
            Return _PreventiveDate
        End Get
        Set(ByVal Value As Date)
            _PreventiveDate = Value
        End Set
    End Property
    Public Property PreventiveRemarks() As String
        Get
            Return _PreventiveRemarks
        End Get
        Set(ByVal Value As String)
            _PreventiveRemarks = Value
        End Set
    End Property
    Public Property GatedOut() As Boolean
        Get
            Return _GatedOut
        End Get
        Set(ByVal Value As Boolean)
            _GatedOut = Value
        End Set
    End Property
    Public Property GatedOutDate() As Date
        Get
            Return _GatedOutDate
        End Get
        Set(ByVal Value As Date)
            _GatedOutDate = Value
        End Set
    End Property
    Public Property CompanyDelivery() As Boolean
        Get
            Return _CompanyDelivery
        End Get
        Set(ByVal Value As Boolean)
            _CompanyDelivery = Value
        End Set
    End Property
    Public Property ReadyForBilling() As Boolean
        Get
            Return _ReadyForBilling
        End Get
        Set(ByVal Value As Boolean)
            _ReadyForBilling = Value
        End Set
    End Property

    Public Property Billed() As Boolean
        Get
            Return _Billed
        End Get
        Set(ByVal Value As Boolean)
            _Billed = Value
        End Set
    End Property

    Public Property ReceivedBy() As String
        Get
            Return _ReceivedBy
        End Get
        Set(ByVal Value As String)
            _ReceivedBy = Value
        End Set
    End Property

    Public Property WaybillNo() As String
        Get
            Return _WaybillNo
        End Get
        Set(ByVal Value As String)
            _WaybillNo = Value
        End Set
    End Property

    Public Property DeliveryRemarks() As String
        Get
            Return _DeliveryRemarks
        End Get
        Set(ByVal Value As String)
            _DeliveryRemarks = Value
        End Set
    End Property

    Public Property Warehouse() As Boolean
        Get
            Return _Warehouse
        End Get
        Set(ByVal Value As Boolean)
            _Warehouse = Value
        End Set
    End Property
    Public Property User() As User
        Get
            Return _user
        End Get
        Set(ByVal Value As User)
            _user = Value
        End Set
    End Property

    Public Property GatedOutRemarks() As String
        Get
            Return _GatedOutRemarks
        End Get
        Set(ByVal Value As String)
            _GatedOutRemarks = Value
        End Set
    End Property

    Public Property Employee() As employee
        Get
            Return _Employee
        End Get
        Set(ByVal Value As employee)
            _Employee = Value
        End Set
    End Property
    Public Property DateUpdated() As Date
        Get
            Return _DateUpdated
        End Get
        Set(ByVal Value As Date)
            _DateUpdated = Value
        End Set
    End Property

    ''' <summary>
    ''' The value is worked out on every read and never stored. It counts day boundaries crossed
    ''' from the master's eta to the delivery date, or to today if the shipment is not yet
    ''' delivered. It throws if releaseitem or its oceanmaster is Nothing.
    ''' </summary>
    Public ReadOnly Property DaysInPort() As Integer
        Get
            ' The string literal is converted to a Date before the comparison. A delivery date
            ' equal to that sentinel is taken to mean "not delivered yet", so any other value,
            ' including Date.MinValue, takes the delivered branch.
            If _datedelivered <> "01-01-2001" Then
                ' For example, if delivery was ten days after eta, this returns 10. If the
                ' delivery date is before eta, the result is negative.
                Return DateDiff(DateInterval.Day, releaseitem.oceanmaster.eta, _datedelivered)
            Else
                ' If eta is still in the future, today comes before it and the count is negative.
                ' The value also changes from day to day until a real delivery date is stored.
                Return DateDiff(DateInterval.Day, releaseitem.oceanmaster.eta, Now.Date)
            End If
        End Get
    End Property


    Public Property DelDemurrage() As Boolean
        Get
            Return _DelDemurrage
        End Get
        Set(ByVal Value As Boolean)
            _DelDemurrage = Value
        End Set
    End Property


    Public Property DelDemurrageAmount() As Decimal
        Get
            Return _DelDemurrageAmount
        End Get
        Set(ByVal Value As Decimal)
            _DelDemurrageAmount = Value
        End Set
    End Property
    Public Property DelDemurrageCurrency() As freightcurrency
        Get
            Return _DelDemurrageCurrency
        End Get
        Set(ByVal Value As freightcurrency)
            _DelDemurrageCurrency = Value
        End Set
    End Property
    Public Property DelDemurragePaidByConsignee() As Decimal
        Get
            Return _DelDemurragePaid
        End Get
        Set(ByVal Value As Decimal)
            _DelDemurragePaid = Value
        End Set
    End Property
    Public Property DelDemurragePaidByCompany() As Decimal
        Get
            Return _DelAmountPaidByCompany
        End Get
        Set(ByVal Value As Decimal)
            _DelAmountPaidByCompany = Value
        End Set
    End Property
    Public Property DelDemurrageType() As String
        Get
            Return _DelDemurrageType
        End Get
        Set(ByVal Value As String)
            _DelDemurrageType = Value
        End Set
    End Property

    Public Property DelDemurragePaidDate() As Date
        Get
            Return _DelDemurragePaidDate
        End Get
        Set(ByVal Value As Date)
            _DelDemurragePaidDate = Value
        End Set
    End Property


    Public Property DelReasonForDemurrage() As String
        Get
            Return _DelReasonForDemurrage
        End Get
        Set(ByVal Value As String)
            _DelReasonForDemurrage = Value
        End Set
    End Property
    Private _DelReasonForDemurrage As String
    ''' <summary>
    ''' Every parameter is optional. A Date left as Nothing becomes Date.MinValue, strings default
    ''' to empty, and amounts default to zero. selecttrackingrelease fills these parameters by
    ''' position, so their order is part of the contract with that method.
    ''' </summary>
    Public Sub New(Optional ByVal pitem As norrarix = Nothing, Optional ByVal pdelivered As Boolean = False, Optional ByVal preleasedate As Date = Nothing, _
                       Optional ByVal pdatedelivered As Date = Nothing, Optional ByVal pPreventive As Boolean = False, Optional ByVal pPreventiveDate As Date = Nothing, Optional ByVal pPreventiveRemarks As String = "", Optional ByVal pGatedOut As Boolean = False, _
                      Optional ByVal pGatedoutdate As Date = Nothing, Optional ByVal pCompanyDelivery As Boolean = False, Optional ByVal pReadyForBilling As Boolean = False, Optional ByVal pBilled As Boolean = False, Optional ByVal pReceivedBy As String = "", _
                      Optional ByVal pWaybill As String = "", Optional ByVal pDeliveryRemarks As String = "", Optional ByVal pWarehouse As Boolean = False, Optional ByVal pUser As User = Nothing, Optional ByVal pEmployee As employee = Nothing, _
                      Optional ByVal pGatedOutRemarks As String = "", Optional ByVal pDateUpdated As Date = Nothing, Optional ByVal pDelDemurrageAmount As Decimal = 0, _
                      Optional ByVal pDelDemurragePaidByConsignee As Decimal = 0, Optional ByVal pDelDemurragePaidByCompany As Decimal = 0, Optional ByVal pDelDemurragePaidDate As Date = Nothing, Optional ByVal pDelReasonForDemurrage As String = "", Optional ByVal pDateClosed As Date = Nothing)

        ' The first four values go straight into fields, and the rest go through properties. Since
        ' every setter only stores its value, both routes have the same effect.
        _item = pitem
        _delivered = pdelivered
        _releasedate = preleasedate
        _datedelivered = pdatedelivered
        Me.Preventive = pPreventive
        Me.PreventiveDate = pPreventiveDate
        Me.PreventiveRemarks = pPreventiveRemarks
        Me.GatedOut = pGatedOut
        Me.GatedOutDate = pGatedoutdate
        Me.CompanyDelivery = pCompanyDelivery
        Me.ReadyForBilling = pReadyForBilling
        Me.Billed = pBilled
        Me.ReceivedBy = pReceivedBy
        Me.WaybillNo = pWaybill
        Me.DeliveryRemarks = pDeliveryRemarks
        Me.Warehouse = pWarehouse
        Me.User = pUser
        Me.Employee = pEmployee
        Me.GatedOutRemarks = pGatedOutRemarks
        Me.DateUpdated = pDateUpdated
        Me.DelDemurrageAmount = pDelDemurrageAmount
        Me.DelDemurragePaidByConsignee = pDelDemurragePaidByConsignee
        Me.DelDemurragePaidByCompany = pDelDemurragePaidByCompany
        Me.DelDemurragePaidDate = pDelDemurragePaidDate
        Me.DelReasonForDemurrage = pDelReasonForDemurrage
        Me.dateClosed = pDateClosed
    End Sub

    ''' <summary>
    ''' This inserts the release through the addtrackingrelease stored procedure. It sends the
    ''' flags, dates, remarks, user id and the house's place of delivery, but none of the demurrage
    ''' values or the closed date. It returns True on success. On any exception it shows the message
    ''' and returns False.
    ''' </summary>
    Function addtrackingrelease() As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            ' If connect() returns False, the Try block ends without a Return. The function then
            ' yields the Boolean default, False, and shows no message.
            If connect() Then


                With cmd
                    ' The command borrows the shared _cn connection. The Finally block closes that
                    ' same connection, so it is left closed after every call.
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addtrackingrelease"

                    ' The house is identified by norrarixid, and the release has no key of its
                    ' own here.
                    .Parameters.AddWithValue("pitemid", releaseitem.norrarixid)
                    .Parameters.AddWithValue("pdelivered", delivered)
                    .Parameters.AddWithValue("pdatereleased", releasedate)
                    .Parameters.AddWithValue("pdatedelivered", datedelivered)
                    .Parameters.AddWithValue("pPreventive", Preventive)
                    .Parameters.AddWithValue("pPreventiveDate", PreventiveDate)
                    .Parameters.AddWithValue("pPreventiveRemarks", PreventiveRemarks)
                    .Parameters.AddWithValue("pGatedOut", GatedOut)
                    .Parameters.AddWithValue("pGatedoutdate", GatedOutDate)
                    .Parameters.AddWithValue("pCompanyDelivery", CompanyDelivery)
                    .Parameters.AddWithValue("pReadyForBilling", ReadyForBilling)
                    .Parameters.AddWithValue("pBilled", Billed)
                    .Parameters.AddWithValue("pReceivedBy", ReceivedBy)
                    .Parameters.AddWithValue("pWaybill", WaybillNo)
                    .Parameters.AddWithValue("pDeliveryRemarks", DeliveryRemarks)
                    .Parameters.AddWithValue("pWarehouse", Warehouse)
                    ' If User is Nothing, this throws before the command runs. The Catch then
                    ' shows the error and returns False.
                    .Parameters.AddWithValue("pUserID", Me.User.userid)
                    .Parameters.AddWithValue("pDateUpdated", DateUpdated)
                    .Parameters.AddWithValue("pGatedOutRemarks", GatedOutRemarks)
                    .Parameters.AddWithValue("pPlaceOfDelivery", releaseitem.PlaceOfDelivery)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' This runs even after Return True. The check guards the path where connect() failed
            ' and no connection was assigned.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()

            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' This runs the rptInvoiceDeliveredStatus procedure for this house with ExecuteNonQuery, so
    ''' any rows it produces are discarded. It returns True on success and False after showing the
    ''' error. If connect() fails, it returns False silently.
    ''' </summary>
    Function addInvoiceDeliver() As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "rptInvoiceDeliveredStatus"

                    .Parameters.AddWithValue("phouseid", releaseitem.norrarixid)
                    .ExecuteNonQuery()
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
    End Function
    ''' <summary>
    ''' The method never reads this instance's own fields. It builds a fresh trackingrelease for
    ''' every row the procedure returns for the given house id. Each row's norrarix is built from
    ''' its id alone, so its other members are whatever that constructor provides.
    ''' </summary>
    Function selecttrackingrelease(ByVal pitemid As Integer) As ArrayList
        Dim rdr As MySql.Data.MySqlClient.MySqlDataReader
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim transrelease As trackingrelease

        Try
            If connect() Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selecttrackingrelease"

                    .Parameters.AddWithValue("pitemid", pitemid)
                    rdr = .ExecuteReader()
                    ' A house with no release rows yields an empty list, not Nothing. Callers can
                    ' use this to tell "no data" apart from a failure.
                    Dim _list As New ArrayList()
                    Do While rdr.Read
                        ' The arguments are positional and follow the constructor's order, so
                        ' adding or moving a constructor parameter shifts every later value here.
                        ' User and Employee are Nothing, and the reason
                        ' and closed date keep their defaults. The column names, including
                        ' DemurageDatePaid, must match the procedure's result set exactly.
                        transrelease = New trackingrelease(New norrarix(rdr.Item("norrarixid")), rdr.Item("delivered"), _
                                                           rdr.Item("releasedate"), rdr.Item("datedelivered"), _
                                                           (rdr.Item("CustomPreventive")), (rdr.Item("PreventiveDate")), (rdr.Item("PreventiveRemarks")), _
                                                           (rdr.Item("GatedOut")), (rdr.Item("GatedOutDate")), (rdr.Item("CompanyDelivery")), _
                                                           (rdr.Item("ReadyForBilling")), (rdr.Item("Billed")), (rdr.Item("ReceivedBy")), _
                                                            (rdr.Item("WaybillNo")), (rdr.Item("DeliveryRemarks")), (rdr.Item("Warehouse")), Nothing, Nothing, rdr.Item("GatedOutRemarks"),
                                                           rdr.Item("DeliveryStamp"), rdr.Item("DemurrageAmount"), rdr.Item("DemurragePaidByConsignee"), rdr.Item("DemurragePaidByCompany"), rdr.Item("DemurageDatePaid"))
                        ' The list is an untyped ArrayList, so callers must cast each item back to
                        ' trackingrelease.
                        _list.Add(transrelease)
                    Loop
                    rdr.Close()
                    ' The connection is closed here and again in Finally. Closing an already
                    ' closed connection has no effect.
                    .Connection.Close()
                    Return _list
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' This is reached when connect() fails or when any exception is swallowed by the empty
        ' Catch. That includes a DBNull in a column, which cannot convert to the Boolean, Date,
        ' String or Decimal parameter it is passed to.
        Return Nothing
        
    End Function
    ''' <summary>
    ''' This updates the release through edittrackingreleaseDem and sends almost every field. Unlike
    ''' the add method, it also sends the employee, the demurrage amounts, the paid date and the
    ''' closed date. It returns True on success. On any exception, or when connect() fails, it
    ''' returns False and shows no message.
    ''' </summary>
    Function edittrackingrelease() As Boolean

        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' This procedure expects the demurrage and closed-date parameters as well. Its
                    ' parameter list must match the names added below.
                    .CommandText = "edittrackingreleaseDem"

                    .Parameters.AddWithValue("pitemid", releaseitem.norrarixid)
                    .Parameters.AddWithValue("pdelivered", delivered)
                    .Parameters.AddWithValue("pdatereleased", releasedate)
                    .Parameters.AddWithValue("pdatedelivered", datedelivered)
                    .Parameters.AddWithValue("pPreventive", Preventive)
                    .Parameters.AddWithValue("pPreventiveDate", PreventiveDate)
                    .Parameters.AddWithValue("pPreventiveRemarks", PreventiveRemarks)
                    .Parameters.AddWithValue("pGatedOut", GatedOut)
                    .Parameters.AddWithValue("pGatedoutdate", GatedOutDate)
                    .Parameters.AddWithValue("pCompanyDelivery", CompanyDelivery)
                    .Parameters.AddWithValue("pReadyForBilling", ReadyForBilling)
                    .Parameters.AddWithValue("pBilled", Billed)
                    ' Employee and User must both be set before editing. A record fresh from
                    ' selecttrackingrelease has both set to Nothing, so this line would throw and
                    ' the method would return False.
                    .Parameters.AddWithValue("pEmpID", Me.Employee.employeeid)
                    .Parameters.AddWithValue("pReceivedBy", ReceivedBy)
                    .Parameters.AddWithValue("pWaybill", WaybillNo)
                    .Parameters.AddWithValue("pDeliveryRemarks", DeliveryRemarks)
                    .Parameters.AddWithValue("pWarehouse", Warehouse)
                    .Parameters.AddWithValue("pUserID", Me.User.userid)
                    .Parameters.AddWithValue("pGatedOutRemarks", GatedOutRemarks)
                    .Parameters.AddWithValue("pDateUpdated", DateUpdated)
                    .Parameters.AddWithValue("pPlaceOfDelivery", releaseitem.PlaceOfDelivery)
                    ' The consignee share travels under the procedure name pDemurragePaidByClient,
                    ' while the company share keeps its own name.
                    .Parameters.AddWithValue("pDemurragePaidByClient", DelDemurragePaidByConsignee)
                    .Parameters.AddWithValue("pDemurragePaidByCompany", DelDemurragePaidByCompany)
                    .Parameters.AddWithValue("pDemurrageDatePaid", DelDemurragePaidDate)
                    .Parameters.AddWithValue("pDemurrageAmount", DelDemurrageAmount)
                    ' dateClosed is never filled by selecttrackingrelease. A record loaded there
                    ' and edited without setting it sends Date.MinValue here.
                    .Parameters.AddWithValue("pDateClosed", dateClosed)

                    .ExecuteNonQuery()
                    .Connection.Close()

                    Return True
                End With
            End If
        Catch ex As Exception

            ' The exception is discarded, so the caller only sees False. The cause is not reported
            ' anywhere.
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            

            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' This sends only the house id and the Billed flag to editReleaseShipmentBilled. Callers set
    ''' Billed first and then call this method, so the rest of the record does not need to be valid.
    ''' It returns False without a message on failure or when connect() fails.
    ''' </summary>
    Function editReleaseShipmentBilled() As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editReleaseShipmentBilled"

                    .Parameters.AddWithValue("pitemid", releaseitem.norrarixid)
                    .Parameters.AddWithValue("pBilled", Billed)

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
    ''' This has the same shape as editReleaseShipmentBilled, but it calls ShipmentBillingUpdates. A
    ''' caller that needs both procedures run must call both methods.
    ''' </summary>
    Function ShipmentBillingUpdates() As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ShipmentBillingUpdates"

                    ' The house parameter here is named HouseID, without the p prefix the other
                    ' procedures use. It must match this procedure's own declaration.
                    .Parameters.AddWithValue("HouseID", releaseitem.norrarixid)
                    .Parameters.AddWithValue("pBilled", Billed)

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
    ''' This deletes by the house id through deletetrackingidf. It returns 1 on success and 0 on any
    ''' failure or when connect() fails.
    ''' </summary>
    Function deletetrackingidf() As Integer
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletetrackingidf"

                    .Parameters.AddWithValue("pitemid", releaseitem.norrarixid)

                    .ExecuteNonQuery()
                    .Connection.Close()
                    ' The Finally block still runs after this Return and closes the connection a
                    ' second time, which does nothing.
                    Return 1
                End With
            End If

        Catch ex As MySql.Data.MySqlClient.MySqlException

            ' The MySqlException handler has to come before the general Exception handler, or it
            ' would never be reached. Only error number 1451 gets a message. Any other MySQL error
            ' is dropped silently and the method falls through to Return 0.
            If ex.Number = 1451 Then
                MsgBox("trackingidf in use", MsgBoxStyle.Critical, "Cannot delete")
            End If
        Catch ex As Exception
            ' Non-MySQL failures, such as a Nothing releaseitem, are reported here with their own
            ' message.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Both Catch paths, and a failed connect(), end with this 0. Callers cannot tell a blocked
        ' delete from any other failure by the return value.
        Return 0
    End Function
End Class
