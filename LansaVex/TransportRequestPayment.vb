' Wraps MySQL stored procedure calls that write and read transport payment rows and the truck
' links tied to them. Each method calls connect(), builds a stored-procedure command on _cn, fills
' it with keys read from this instance's own properties, runs it, and always closes the connection
' and disposes the command in Finally. Writers return a Boolean. Readers turn each row into a new
' transportrequestpayment through the positional optional-argument constructor and return either
' one object or an ArrayList. An instance therefore acts both as a record and as the carrier of
' query keys: norrarix.norrarixid for most calls, norrarix.billoflading for the bill of lading
' amount, and Remarks for SelectPersonalIssues.
Imports MySql.Data.MySqlClient
''' <summary>
''' One transport payment for an ocean house shipment. The database methods below read their keys
''' from the properties, so set norrarix, and User where it is sent, before calling them.
''' </summary>
Public Class transportrequestpayment
    ''' <summary>
    ''' Stored as a String although the constructor takes an Integer, so the value goes through VB
    ''' conversion on the way in.
    ''' </summary>
    Private _TransportPayID As String
    Private _norrarix As norrarix
    Private _PaymentAmount As Decimal
    Private _ThirdPartyPayment As Decimal
    Private _Remarks As String
    Private _ChequeNo As String
    Private _ThirdPartyChequeNo As String
    Private _DepositDate As DateTime
    Private _DatePaid As DateTime
    Private _user As User
    ''' <summary>
    ''' Number of trips sent with a truck link; it is 1 unless the constructor or the Trips setter
    ''' changes it.
    ''' </summary>
    Private _trips As Short
    Private _outtruck As OutsideTruck
    Private _Containers As ShipmentContainer
    Public Property DatePaid() As DateTime
        Get
            Return _DatePaid
        End Get
        Set(ByVal value As DateTime)
            _DatePaid = value
        End Set
    End Property
    Public Property ChequeNo() As String
        Get
            Return _ChequeNo
        End Get
        Set(ByVal value As String)
            _ChequeNo = value
        End Set
    End Property
    Public Property Trips As Short
        Get
            Return _trips
        End Get
        Set(ByVal value As Short)
            _trips = value
        End Set
    End Property

    Public Property OutsideTruck As OutsideTruck

        Get
            Return _outtruck
        End Get
        Set(ByVal value As OutsideTruck)
            _outtruck = value
        End Set
    End Property

    Public Property ThirdPartyChequeNo() As String
        Get
            Return _ThirdPartyChequeNo
        End Get
        Set(ByVal value As String)
            _ThirdPartyChequeNo = value
        End Set
    End Property

    Public Property DepositDate() As DateTime
        Get
            Return _DepositDate
        End Get
        Set(ByVal value As DateTime)
            _DepositDate = value
        End Set
    End Property

    Public Property PaymentAmount() As Decimal
        Get
            Return _PaymentAmount
        End Get
        Set(ByVal value As Decimal)
            _PaymentAmount = value
        End Set
    End Property

    Public Property Remarks() As String
        Get
            Return _Remarks
        End Get
        Set(ByVal value As String)
            _Remarks = value
        End Set
    End Property

    Public Property ThirdPartyPayment() As Decimal
        Get
            Return _ThirdPartyPayment
        End Get
        Set(ByVal value As Decimal)
            _ThirdPartyPayment = value
        End Set
    End Property
    Public Property norrarix() As norrarix
        Get
            Return _norrarix
        End Get
        Set(ByVal value As norrarix)
            _norrarix = value
        End Set
    End Property
    Public Property User() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property

    Public Property TransportPayID() As String
        Get
            Return _TransportPayID
        End Get
        Set(ByVal value As String)
            _TransportPayID = value
        End Set
    End Property


    Public Property Containers As ShipmentContainer
        Get
            Return _Containers
        End Get
        Set(ByVal value As ShipmentContainer)
            _Containers = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional and is matched by position in the readers below, so the slot
    ''' order here matters: inserting or reordering a parameter would shift values into the wrong
    ''' properties in every positional call.
    ''' </summary>
    Public Sub New(Optional ByVal C_TransportPayID As Integer = 0, Optional ByVal C_DepositDate As Date = Nothing, Optional ByVal C_ChequeNo As String = "",
                   Optional ByVal C_user As User = Nothing, Optional ByVal C_PaymentAmount As Decimal = 0.0, Optional ByVal C_norrarix As norrarix = Nothing, Optional ByVal C_ThirdPartyPayment As Decimal = 0.0,
                   Optional ByVal C_Remarks As String = Nothing, Optional ByVal C_DatePaid As DateTime = Nothing, Optional ByVal C_ThirdPartyChequeNo As String = "",
                   Optional ByVal pTrips As Short = 1, Optional ByVal pTruck As OutsideTruck = Nothing, Optional ByVal pContainers As ShipmentContainer = Nothing)
        Me.ChequeNo = C_ChequeNo
        ' An omitted Date argument defaults to Nothing, which for a DateTime is DateTime.MinValue
        ' rather than a null, so an unset DepositDate or DatePaid is sent to the database as that
        ' value.
        Me.DepositDate = C_DepositDate
        ' The Integer argument is converted to the String property, so the default 0 becomes "0",
        ' and a reader's TransportPayID column arrives here as text.
        Me.TransportPayID = C_TransportPayID
        Me.User = C_user
        Me.PaymentAmount = C_PaymentAmount
        Me.norrarix = C_norrarix
        Me.ThirdPartyPayment = C_ThirdPartyPayment
        Me.Remarks = C_Remarks
        Me.DatePaid = C_DatePaid
        Me.ThirdPartyChequeNo = C_ThirdPartyChequeNo
        ' With the default of 1, a new instance that never sets Trips sends 1 from
        ' AddOutsidePaymentTrucks and AddOutsidePaymentInsideTrucks.
        Me.Trips = pTrips
        Me.OutsideTruck = pTruck
        Me.Containers = pContainers

    End Sub

    ''' <summary>
    ''' Inserts a payment. TransportPayID, Trips, OutsideTruck and Containers are not sent. User and
    ''' norrarix must be set because their ids are read. Returns True only after the procedure has
    ''' run, and False after showing the error.
    ''' </summary>
    Public Function AddTransportrequestpayment() As Boolean
        Dim cmd As New MySqlCommand
        Try
            ' When connect() returns False nothing is sent, no message is shown, and control falls
            ' out of the Try to End Function, so the function returns the Boolean default False.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddTransportrequestpayment"
                    ' Parameter names must match the procedure's parameter names; values are taken
                    ' from the properties as they stand, with no trimming or case change here,
                    ' unlike EditIssue.
                    .Parameters.AddWithValue("pChequeNo", Me.ChequeNo)
                    .Parameters.AddWithValue("PDepositDate", Me.DepositDate)
                    .Parameters.AddWithValue("PuserID", Me.User.userid)
                    .Parameters.AddWithValue("pPaymentAmount", Me.PaymentAmount)
                    .Parameters.AddWithValue("pnorrarixID", Me.norrarix.norrarixid)
                    .Parameters.AddWithValue("pThirdPartyPayment", Me.ThirdPartyPayment)
                    .Parameters.AddWithValue("pDatePaid", Me.DatePaid)
                    .Parameters.AddWithValue("pThirdPartyChequeNo", Me.ThirdPartyChequeNo)
                    .Parameters.AddWithValue("pRemarks", Me.Remarks)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally runs after Return True as well as after the Catch. cmd.Connection is checked
            ' because it stays Nothing when connect() failed before it was assigned.
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Links a truck to this payment's norrarix through AddTransportPaymentTrucks. The truck id
    ''' comes from the argument and not from the OutsideTruck property, while the trip count comes
    ''' from Trips. It returns True only once the procedure has run without an exception; an error
    ''' is shown and gives False.
    ''' </summary>
    Public Function AddOutsidePaymentTrucks(ByVal trkID As Integer) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddTransportPaymentTrucks"
                    .Parameters.AddWithValue("pnorrarixID", Me.norrarix.norrarixid)
                    .Parameters.AddWithValue("pTrips", Me.Trips)
                    ' trkID is passed as given; it is never checked against the OutsideTruck
                    ' property, so the two can differ.
                    .Parameters.AddWithValue("pTruckID", trkID)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Same as AddOutsidePaymentTrucks except that it calls AddTransportPaymentInsideTrucks, so the
    ''' caller's choice of method decides which procedure records the link.
    ''' </summary>
    Public Function AddOutsidePaymentInsideTrucks(ByVal trkID As Integer) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "AddTransportPaymentInsideTrucks"
                    .Parameters.AddWithValue("pnorrarixID", Me.norrarix.norrarixid)
                    .Parameters.AddWithValue("pTrips", Me.Trips)
                    .Parameters.AddWithValue("pTruckID", trkID)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Removes one truck link for this norrarix through deleteTransportPaymentTruck. Only the
    ''' norrarix id and trkID are sent, so Trips plays no part in which row is matched.
    ''' </summary>
    Public Function DeletePaymentTrucks(ByVal trkID As Integer) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteTransportPaymentTruck"
                    ' The pair of norrarix id and trkID is the whole key sent to the procedure;
                    ' whether that matches one row or several is decided by the procedure.
                    .Parameters.AddWithValue("pnorrarixID", Me.norrarix.norrarixid)
                    .Parameters.AddWithValue("pTruckID", trkID)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Counterpart of DeletePaymentTrucks for the inside-truck procedure; it takes the same key
    ''' pair and follows the same True/False rules.
    ''' </summary>
    Public Function DeletePaymentInsideTrucks(ByVal trkID As Integer) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteTransportPaymentInsideTruck"
                    .Parameters.AddWithValue("pnorrarixID", Me.norrarix.norrarixid)
                    .Parameters.AddWithValue("pTruckID", trkID)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            cmd.Parameters.Clear()
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Updates the payment through EditTransportrequestpayment. Unlike AddTransportrequestpayment
    ''' it also sends TransportPayID, which identifies the row, so that property must hold the id of
    ''' an existing payment, for example one loaded by a reader. User and norrarix must be set
    ''' because their ids are read.
    ''' </summary>
    Public Function EditIssue() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EditTransportrequestpayment"
                    .Parameters.AddWithValue("PTransportPayID", Me.TransportPayID)
                    ' ChequeNo is upper-cased only on edit, so "ab12" is stored as "AB12". If
                    ' ChequeNo is Nothing, ToUpper throws; the Catch shows the message and the
                    ' function returns False without sending anything.
                    .Parameters.AddWithValue("pChequeNo", Me.ChequeNo.ToUpper())
                    .Parameters.AddWithValue("PDepositDate", Me.DepositDate)
                    .Parameters.AddWithValue("PuserID", Me.User.userid)
                    .Parameters.AddWithValue("pPaymentAmount", Me.PaymentAmount)
                    .Parameters.AddWithValue("pnorrarixID", Me.norrarix.norrarixid)
                    .Parameters.AddWithValue("pThirdPartyPayment", Me.ThirdPartyPayment)
                    .Parameters.AddWithValue("pDatePaid", Me.DatePaid)
                    .Parameters.AddWithValue("pThirdPartyChequeNo", Me.ThirdPartyChequeNo)
                    .Parameters.AddWithValue("pRemarks", Me.Remarks)

                    .ExecuteNonQuery()
                End With
                Return True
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
    ''' Returns the payment row for this shipment, or Nothing when there are no rows or any error
    ''' occurs; an error is shown first.
    ''' </summary>
    Public Function SelectTransportRequestPayment() As transportrequestpayment
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectTransportRequestPayment"
                    ' The key is read from the unqualified norrarix property of this instance, so
                    ' it must be set before the call or the access throws and the error is shown.
                    .Parameters.AddWithValue("pnorrarixID", norrarix.norrarixid)
                    dr = .ExecuteReader()
                End With
                ' mo starts as Nothing and each row replaces it. With no rows Nothing is returned,
                ' and with several rows only the last one is kept.
                Dim mo As transportrequestpayment = Nothing
                While dr.Read
                    ' The reader values are Objects and are converted to the constructor's
                    ' parameter types. A NULL column fails that conversion, and the error is shown
                    ' before Nothing is returned.
                    mo = New transportrequestpayment(dr.Item("TransportPayID"), dr.Item("DepositDate"),
                                                     dr.Item("ChequeNo"), New LansaVex.User(dr.Item("Userid")), dr.Item("PaymentAmount"), New norrarix(dr.Item("norrarixID"), , , New OceanMaster(, , , dr.Item("NoofUnits"),
                                                     dr.Item("Billoflading"), , , , , , , , , , , "Expected" _
                                                      , , , , , , , , New containertype(, dr.Item("ContainerTypename")))), dr.Item("ThirdPartyPayment"), dr.Item("Remarks"), dr.Item("DatePaid"), dr.Item("ThirdPartyChequeNo"))
                End While
                dr.Close()

                ' Returning inside Try still runs Finally, so the connection is closed before the
                ' caller receives mo.
                Return mo

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Looks up by bill of lading, not by ocean house id, so norrarix.billoflading must be set.
    ''' If several rows come back, the last one wins.
    ''' </summary>
    Public Function SelectTransportBLPaymentAmount() As transportrequestpayment
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' This is the only reader keyed by bill of lading; norrarix.norrarixid is not
                    ' read here.
                    .CommandText = "SelecttTransportBLAmount"
                    .Parameters.AddWithValue("pBillofLading", norrarix.billoflading)
                    dr = .ExecuteReader()
                End With
                Dim mo As transportrequestpayment = Nothing
                While dr.Read
                    ' expenseamount is the seventh positional argument, which is
                    ' C_ThirdPartyPayment. The amount therefore comes back in ThirdPartyPayment,
                    ' while PaymentAmount stays 0 and every other property keeps its default.
                    mo = New transportrequestpayment(, , , , , , dr.Item("expenseamount"))
                End While
                dr.Close()

                Return mo

            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached when connect() returns False or when any exception is swallowed by the empty
        ' Catch above, so the caller cannot tell a failure from a lookup that found no rows.
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs the same selectTransportRequestPayment procedure as SelectTransportRequestPayment but
    ''' keeps every row in an ArrayList. It returns an empty list when there are no rows, and
    ''' Nothing without any message when connect() fails or an error occurs.
    ''' </summary>
    Public Function SelectTransportPaymentRequest() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectTransportRequestPayment"
                    .Parameters.AddWithValue("pnorrarixID", Me.norrarix.norrarixid)
                    dr = .ExecuteReader()
                End With
                Dim arr As New ArrayList
                Dim mo As transportrequestpayment
                While dr.Read
                    ' Differs from the single-row reader in two ways. The norrarix also receives
                    ' HouseBilloflading and JobDescription in later positional slots, and
                    ' ThirdPartyChequeNo is not passed, so it stays "". A NULL column makes the
                    ' conversion fail, and because the Catch is empty the whole call returns
                    ' Nothing.
                    mo = New transportrequestpayment(dr.Item("TransportPayID"), dr.Item("DepositDate"),
                                                     dr.Item("ChequeNo"), New LansaVex.User(dr.Item("Userid")), dr.Item("PaymentAmount"), New norrarix(dr.Item("norrarixID"), , , New OceanMaster(, , , dr.Item("NoofUnits"),
                                                     dr.Item("Billoflading"), , , , , , , , , , , "Expected" _
                                                      , , , , , , , , New containertype(, dr.Item("ContainerTypename"))), dr.Item("HouseBilloflading"), , , , , , , , , , , , , , , , , dr.Item("JobDescription")), dr.Item("ThirdPartyPayment"), dr.Item("Remarks"), dr.Item("DatePaid"))
                    arr.Add(mo)
                End While
                dr.Close()

                ' Each element is a transportrequestpayment boxed in a non-generic ArrayList, so
                ' callers must cast items back to that type.
                Return arr

            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists the outside trucks linked to this shipment. Note that the parameter name here is
    ''' poceanHID, not pnorrarixID.
    ''' </summary>
    Public Function selectBLOutsideTruck() As ArrayList
        ' The list holds one instance per row returned by selectBLOutsideTruck; an empty list
        ' means no rows.
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectBLOutsideTruck"
                    .Parameters.AddWithValue("poceanHID", Me.norrarix.norrarixid)
                    dr = .ExecuteReader()
                End With
                Dim arr As New ArrayList
                Dim mo As transportrequestpayment
                While dr.Read
                    ' The eleventh and twelfth positional slots are pTrips and pTruck, so only
                    ' Trips and OutsideTruck are filled. norrarix is Nothing, the dates are
                    ' DateTime.MinValue and TransportPayID is "0", so these items cannot be passed
                    ' straight to the methods that read norrarix.
                    mo = New transportrequestpayment(, , , , , , , , , , dr.Item("Trips"), New outsidetruck(dr.Item("OutsideTruckID")))
                    arr.Add(mo)
                End While
                dr.Close()
                Return arr

            End If
        Catch ex As Exception
            ' This reader shows the error before returning Nothing, while most other readers return
            ' Nothing silently.
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists every payment row that SelectallnorrarixIssues returns for this norrarix id. It
    ''' returns an empty list when there are none, and Nothing without any message on a failed
    ''' connect or any error.
    ''' </summary>
    Public Function SelectALLProjectIssues() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectallnorrarixIssues"
                    .Parameters.AddWithValue("pnorrarixID", Me.norrarix.norrarixid)
                    dr = .ExecuteReader()
                End With
                Dim arr As New ArrayList
                Dim mo As transportrequestpayment
                While dr.Read
                    ' Here the User is built from both Userid and fullname. The norrarix gets
                    ' Nothing in its fourth slot, where the other readers build an OceanMaster, so
                    ' NoofUnits, Billoflading and container type are not carried.
                    ' ThirdPartyChequeNo is left at "".
                    mo = New transportrequestpayment(dr.Item("TransportPayID"), dr.Item("DepositDate"),
                                                     dr.Item("ChequeNo"), New LansaVex.User(dr.Item("Userid"), dr.Item("fullname")), dr.Item("PaymentAmount"), New norrarix(dr.Item("norrarixID"), , , Nothing, dr.Item("HouseBilloflading"), , , , , , , , , , , , , , , , , dr.Item("JobDescription")), dr.Item("ThirdPartyPayment"), dr.Item("Remarks"), dr.Item("DatePaid"))
                    arr.Add(mo)
                End While
                dr.Close()

                Return arr

            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists the rows that SelectPersonalIssues returns for an employee key. norrarix is not read,
    ''' so it does not need to be set for this call.
    ''' </summary>
    Public Function SelectPersonalIssues() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectPersonalIssues"
                    ' The employee key is taken from Remarks, so the caller must store that key in
                    ' Remarks before calling. For example, with Remarks = "15" the procedure
                    ' receives pEmployeeID = "15".
                    .Parameters.AddWithValue("pEmployeeID", Me.Remarks)

                    dr = .ExecuteReader()
                End With
                Dim arr As New ArrayList
                Dim mo As transportrequestpayment
                While dr.Read
                    ' Rows are mapped exactly as in SelectALLProjectIssues. Each item's Remarks
                    ' then holds the row's Remarks column and not the key that was sent.
                    mo = New transportrequestpayment(dr.Item("TransportPayID"), dr.Item("DepositDate"),
                                                     dr.Item("ChequeNo"), New User(dr.Item("Userid"), dr.Item("fullname")), dr.Item("PaymentAmount"), New norrarix(dr.Item("norrarixID"), , , Nothing, dr.Item("HouseBilloflading"), , , , , , , , , , , , , , , , , dr.Item("JobDescription")), dr.Item("ThirdPartyPayment"), dr.Item("Remarks"), dr.Item("DatePaid"))
                    arr.Add(mo)
                End While
                dr.Close()

                Return arr

            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' As in the other list readers, Nothing here means a failed connect() or a swallowed
        ' error, while an empty ArrayList means the query ran and returned no rows.
        Return Nothing
    End Function


End Class
