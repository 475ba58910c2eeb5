' Wraps MySQL stored procedures that edit, insert and reset ocean-master shipment records. Each
' method runs the same sequence: connect() prepares the shared connection _cn, then a
' stored-procedure command is filled from this instance's fields plus the method's arguments, then
' it is executed, and the Finally block closes the connection and disposes the command. The insert
' variants that return OceanMaster build a sparse object from the procedure's result row. The
' other methods report success as True or 1. A MySqlException is shown in a message box and turned
' into a failure value. Callers must set the member objects each method dereferences, such as
' forwardingagent, shippingline, the ports, user and mastervessel, before calling, because they
' are read while the parameters are built.
Imports System.Globalization
Imports MySql.Data.MySqlClient

Partial Public Class OceanMaster

    ''' <summary>
    ''' Links this master (oceanmasterid) and its Dept.deptid to the given employee through the
    ''' EditBLDepartment procedure. Returns True only when the procedure executes without raising an
    ''' exception.
    ''' </summary>
    Public Function EditBLDepartment(vEmpID As Integer) As Boolean
        Dim command As New MySqlCommand
        Dim tInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EditBLDepartment"
                    .Parameters.AddWithValue("pOceanmasterID", oceanmasterid)
                    .Parameters.AddWithValue("pDeptID", Dept.deptid)
                    .Parameters.AddWithValue("pEmployeeID", vEmpID)
                    ' This inner handler catches every exception from execution, including
                    ' MySqlException. Those failures return False silently and never reach the
                    ' message-box handler below.
                    Try
                        .ExecuteNonQuery()
                        Return True
                    Catch ex As Exception
                        Return False
                    End Try

                End With
            End If
        Catch myerror As MySqlException
            ' 1062 is MySQL's duplicate-entry error number. Both branches currently show the
            ' server message and return False, so a duplicate is treated like any other database
            ' error.
            Select Case myerror.Number
                Case 1062
                    MsgBox(myerror.Message)
                    Return False
                Case Else
                    MsgBox(myerror.Message)
                    Return False
            End Select
        Finally
            ' Finally also runs after the Return statements inside Try, so the shared connection
            ' is closed after every call. Connection is assigned only after connect() succeeds,
            ' which is why it is checked for Nothing here.
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        ' Reached only when connect() returns False, since every other path returns earlier.
        Return False
    End Function

    ''' <summary>
    ''' Inserts a master through addoceanmasterPettyCash1. Shipment details come from this instance,
    ''' while consignee, notify party, package details, warehouse receipt and client bill-of-lading
    ''' reference come from the arguments. Returns a partial OceanMaster read from the procedure's
    ''' result, or Nothing on failure.
    ''' </summary>
    Public Function addoceanmaster(clid As Integer, notify As String, pkgdesc As String, pkgType As String, NoOfPkgs As Integer, units As Short, contType As Short, whseRecpt As String, vClientBLReference As String) As OceanMaster
        Dim command As New MySqlCommand
        Dim tInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addoceanmasterPettyCash1"
                    .Parameters.AddWithValue("poriginForwarder", Me.forwardingagent.shippingagentid)
                    .Parameters.AddWithValue("pbilloflading", Me.billoflading)
                    .Parameters.AddWithValue("pnotify", notify)
                    .Parameters.AddWithValue("pconsignee", clid)
                    .Parameters.AddWithValue("pshippinglineid", Me.shippingline.shippinglineid)
                    .Parameters.AddWithValue("pportofdischargeid", Me.portofdischarge.portid)
                    .Parameters.AddWithValue("pPortOfLoadingId", Me.portofloading.portid)
                    .Parameters.AddWithValue("pcontainernumber", Me.containernumber)
                    .Parameters.AddWithValue("pdirection", Me.direction)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    ' The description is stored upper-cased. A Nothing pkgdesc raises
                    ' NullReferenceException here, which the MySqlException handler does not
                    ' catch.
                    .Parameters.AddWithValue("pdescription", pkgdesc.ToUpper)
                    .Parameters.AddWithValue("pPackageType", pkgType)
                    .Parameters.AddWithValue("pNoOfPkgs", NoOfPkgs)
                    .Parameters.AddWithValue("pUnits", units)
                    .Parameters.AddWithValue("pContainerTypeID", contType)
                    .Parameters.AddWithValue("pVesselID", mastervessel.vesselid)
                    .Parameters.AddWithValue("pDeclarationNumber", DeclarationNumber)
                    .Parameters.AddWithValue("pJobType", JobType)
                    .Parameters.AddWithValue("pWR", whseRecpt)
                    .Parameters.AddWithValue("pCar", CARLCL)
                    .Parameters.AddWithValue("p40FT", F40FT)
                    .Parameters.AddWithValue("p20FT", T20FT)
                    .Parameters.AddWithValue("pEstimateBL", EstimateBL)
                    .Parameters.AddWithValue("pClientBLReference", vClientBLReference)

                    ' The procedure must return columns named oceanmasterid, ETA, Voyage,
                    ' BillOfLading and JobNumber. A missing column, or a DBNull in any of them,
                    ' makes the conversions below throw.
                    Dim reader = .ExecuteReader()
                    Dim om As OceanMaster = Nothing

                    ' If several rows come back, the last one overwrites om. If no rows come back,
                    ' Nothing is returned, the same value callers get on failure.
                    While reader.Read()
                        ' Only five values come from the row. Every other constructor argument is
                        ' a fixed literal, including status "Expected" and the trailing 7, so the
                        ' returned object is not a full reload of the record.
                        om = New OceanMaster(CInt(reader("oceanmasterid")), CDate(reader("ETA")), CStr(reader("Voyage")), 0, CStr(reader("BillOfLading")), "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing,
                                             Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, CStr(reader("JobNumber")), "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)

                    End While
                    ' The connection is closed here before returning; the Finally block then calls
                    ' Close again on the already closed connection.
                    .Connection.Close()
                    Return om
                End With
            End If
        Catch myerror As MySqlException
            Select Case myerror.Number
                Case 1062
                    MsgBox(myerror.Message)
                    Return Nothing
                Case Else
                    MsgBox(myerror.Message)
                    Return Nothing
            End Select
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Variant for ex-warehousing jobs using addoceanmasterExWarehousing. Compared with the
    ''' overload above, it also sends package weight, House.norrarixid and this instance's
    ''' oceanmasterid. It does not send port of loading, the CARLCL, F40FT and T20FT values, or a
    ''' client reference. The result row is read the same way.
    ''' </summary>
    Public Function addoceanmastereXwH(clid As Integer, notify As String, pkgdesc As String, pkgType As String, NoOfPkgs As Integer, units As Short, contType As Short, whseRecpt As String, pkgWt As Decimal) As OceanMaster
        Dim command As New MySqlCommand
        Dim tInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addoceanmasterExWarehousing"
                    .Parameters.AddWithValue("poriginForwarder", Me.forwardingagent.shippingagentid)
                    .Parameters.AddWithValue("pbilloflading", Me.billoflading)
                    .Parameters.AddWithValue("pnotify", notify)
                    .Parameters.AddWithValue("pconsignee", clid)
                    .Parameters.AddWithValue("pshippinglineid", Me.shippingline.shippinglineid)
                    .Parameters.AddWithValue("pportofdischargeid", Me.portofdischarge.portid)
                    .Parameters.AddWithValue("pcontainernumber", Me.containernumber)
                    .Parameters.AddWithValue("pdirection", Me.direction)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    .Parameters.AddWithValue("pdescription", pkgdesc.ToUpper)
                    .Parameters.AddWithValue("pPackageType", pkgType)
                    .Parameters.AddWithValue("pNoOfPkgs", NoOfPkgs)
                    ' Package weight is passed as Decimal, so the procedure's parameter type
                    ' decides any rounding.
                    .Parameters.AddWithValue("pPkgWt", pkgWt)
                    .Parameters.AddWithValue("pUnits", units)
                    .Parameters.AddWithValue("pContainerTypeID", contType)
                    .Parameters.AddWithValue("pVesselID", mastervessel.vesselid)
                    .Parameters.AddWithValue("pDeclarationNumber", DeclarationNumber)
                    .Parameters.AddWithValue("pJobType", JobType)
                    .Parameters.AddWithValue("pWR", whseRecpt)
                    .Parameters.AddWithValue("pEstimateBL", EstimateBL)
                    ' House must be set before calling. Its id and the current oceanmasterid tie
                    ' the new record to an existing house and master.
                    .Parameters.AddWithValue("pHouseID", House.norrarixid)
                    .Parameters.AddWithValue("pMasterID", oceanmasterid)
                    Dim reader = .ExecuteReader()
                    Dim om As OceanMaster = Nothing

                    While reader.Read()
                        ' Same sparse construction as in addoceanmaster: only id, ETA, voyage,
                        ' bill of lading and job number come from the row.
                        om = New OceanMaster(CInt(reader("oceanmasterid")), CDate(reader("ETA")), CStr(reader("Voyage")), 0, CStr(reader("BillOfLading")), "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing,
                                             Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, CStr(reader("JobNumber")), "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)

                    End While
                    .Connection.Close()
                    Return om
                End With
            End If
        Catch myerror As MySqlException
            Select Case myerror.Number
                Case 1062
                    MsgBox(myerror.Message)
                    Return Nothing
                Case Else
                    MsgBox(myerror.Message)
                    Return Nothing
            End Select
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Terminal-job insert through addoceanmasterTerminal. No result set is read, so the caller
    ''' gets no new id, only 1 when the procedure ran and 0 when connect() failed or a
    ''' MySqlException was raised.
    ''' </summary>
    Public Function addoceanmasterTerminal(clid As Integer, notify As String, pkgdesc As String, pkgType As String, NoOfPkgs As Integer, units As Short, contType As Short) As Integer
        Dim command As New MySqlCommand
        Dim tInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addoceanmasterTerminal"
                    .Parameters.AddWithValue("poriginForwarder", Me.forwardingagent.shippingagentid)
                    .Parameters.AddWithValue("pbilloflading", Me.billoflading)
                    .Parameters.AddWithValue("pnotify", notify)
                    .Parameters.AddWithValue("pconsignee", clid)
                    .Parameters.AddWithValue("pshippinglineid", Me.shippingline.shippinglineid)
                    .Parameters.AddWithValue("pportofdischargeid", Me.portofdischarge.portid)
                    .Parameters.AddWithValue("pcontainernumber", Me.containernumber)
                    .Parameters.AddWithValue("pdirection", Me.direction)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    .Parameters.AddWithValue("pdescription", pkgdesc.ToUpper)
                    .Parameters.AddWithValue("pPackageType", pkgType)
                    .Parameters.AddWithValue("pNoOfPkgs", NoOfPkgs)
                    .Parameters.AddWithValue("pUnits", units)
                    ' This procedure's parameter is named pContainerType, unlike pContainerTypeID
                    ' in the other inserts, so the names must match each procedure's own
                    ' signature.
                    .Parameters.AddWithValue("pContainerType", contType)
                    .Parameters.AddWithValue("pVesselID", mastervessel.vesselid)
                    .Parameters.AddWithValue("pDeclarationNumber", DeclarationNumber)
                    ' Exceptions other than MySqlException, such as a Nothing member object
                    ' dereferenced above, propagate to the caller after Finally closes the
                    ' connection.
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch myerror As MySqlException
            Select Case myerror.Number
                Case 1062
                    MsgBox(myerror.Message)
                    Return 0
                Case Else
                    MsgBox(myerror.Message)
                    Return 0
            End Select
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Calls ResetDatabase with three flags choosing which areas (shipment, accounting, client) the
    ''' procedure acts on. What each flag removes is decided inside the procedure. Returns 1 when
    ''' the call completes, otherwise 0.
    ''' </summary>
    Public Function ResetDatabase(vShipment As Boolean, vAccounts As Boolean, vClient As Boolean) As Integer
        Dim command As New MySqlCommand
        Dim tInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "ResetDatabase"
                    .Parameters.AddWithValue("pShipment", vShipment)
                    .Parameters.AddWithValue("pAccounting", vAccounts)
                    .Parameters.AddWithValue("pClient", vClient)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch myerror As MySqlException
            ' There is no 1062 case here; every MySqlException is shown and yields 0.
            Select Case myerror.Number
                Case Else
                    MsgBox(myerror.Message)
                    Return 0
            End Select
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Inserts a complete master through addoceanmasterTransitAndLog, taking every value from this
    ''' instance except the transit flag trnst. Voyage, bill of lading, booking number, container
    ''' number, seal number and CEPSRotation are upper-cased, so each must be non-Nothing or a
    ''' NullReferenceException escapes.
    ''' </summary>
    Public Function addoceanmaster(trnst As Boolean) As OceanMaster
        Dim command As New MySqlCommand
        Dim tInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With command
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addoceanmasterTransitAndLog"
                    ' .Date drops the time part. For example, an ETA of 14:30 on a given day is
                    ' sent as midnight of that same day.
                    .Parameters.AddWithValue("peta", Me.eta.Date)

                    .Parameters.AddWithValue("pvoyage", Me.voyage.ToUpper)
                    .Parameters.AddWithValue("pnoofunits", Me.noofunits)
                    .Parameters.AddWithValue("pbilloflading", Me.billoflading.ToUpper)
                    .Parameters.AddWithValue("pbookingnumber", Me.bookingnumber.ToUpper)
                    .Parameters.AddWithValue("psailingdate", Me.sailingdate)
                    .Parameters.AddWithValue("pportofloadingid", Me.portofloading.portid)
                    .Parameters.AddWithValue("pportofdischargeid", Me.portofdischarge.portid)
                    .Parameters.AddWithValue("pshippinglineid", Me.shippingline.shippinglineid)
                    .Parameters.AddWithValue("pdestshipsagentid", Me.destshipsagent.shippingagentid)
                    ' grossweight, volume, EstimateBL and FreeDemurrageDays are read without Me
                    ' but are still this instance's members.
                    .Parameters.AddWithValue("pgrossweight", grossweight)
                    .Parameters.AddWithValue("pvolume", volume)
                    .Parameters.AddWithValue("pforwardingagentid", Me.forwardingagent.shippingagentid)
                    .Parameters.AddWithValue("pdestinationagentid", Me.destinationagent.shippingagentid)
                    .Parameters.AddWithValue("pstamp", Me.stamp)
                    .Parameters.AddWithValue("pstatus", Me.status)
                    .Parameters.AddWithValue("ploadingterminalid", Me.loadingterminal.terminalid)
                    .Parameters.AddWithValue("pvesselid", Me.mastervessel.vesselid)
                    .Parameters.AddWithValue("pcontainernumber", Me.containernumber.ToUpper)
                    .Parameters.AddWithValue("pdirection", Me.direction)
                    .Parameters.AddWithValue("puserid", Me.user.userid)
                    .Parameters.AddWithValue("psealnumber", Me.sealnumber.ToUpper)
                    .Parameters.AddWithValue("pcontainertypeid", Me.mycontainertype.containertypeid)
                    .Parameters.AddWithValue("pcepsRotation", Me.CEPSRotation.ToUpper)
                    .Parameters.AddWithValue("ptransitport", Me.portoftransit.portid)
                    .Parameters.AddWithValue("pdischargeterminal", Me.dischargeterminal.terminalid)
                    .Parameters.AddWithValue("protationDate", Me.rotationDate)
                    ' trnst is the only caller-supplied value and is passed straight through as
                    ' the procedure's transit flag.
                    .Parameters.AddWithValue("ptransit", trnst)
                    .Parameters.AddWithValue("pJobType", Me.JobType)
                    .Parameters.AddWithValue("pBoxFileNo", Me.BoxFileNo)
                    .Parameters.AddWithValue("pDeclarationNumber", Me.DeclarationNumber)
                    .Parameters.AddWithValue("pContainerMix", Me.ContainerMix)
                    .Parameters.AddWithValue("pAirFreight", Me.Airfreight)
                    .Parameters.AddWithValue("pCARLCL", Me.CARLCL)
                    ' Dept must be set, just as EditBLDepartment requires, because its deptid is
                    ' read here.
                    .Parameters.AddWithValue("pDeptID", Me.Dept.deptid)
                    .Parameters.AddWithValue("p20FT", Me.T20FT)
                    .Parameters.AddWithValue("p40FT", Me.F40FT)
                    .Parameters.AddWithValue("pJobAttribute", Me.JobAttrib)
                    .Parameters.AddWithValue("pEstimateBL", EstimateBL)
                    .Parameters.AddWithValue("pFreeDays", FreeDemurrageDays)
                    Dim reader = .ExecuteReader()
                    Dim om As OceanMaster = Nothing

                    While reader.Read()
                        ' The result is built as in the other insert variants, so fields such as
                        ' seal number or terminals are not reloaded into the returned object even
                        ' though they were sent.
                        om = New OceanMaster(CInt(reader("oceanmasterid")), CDate(reader("ETA")), CStr(reader("Voyage")), 0, CStr(reader("BillOfLading")), "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing,
                                             Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, CStr(reader("JobNumber")), "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)

                    End While
                    ' Here the reader is closed instead of the connection, and the Finally block
                    ' closes the connection afterwards.
                    reader.Close()
                    Return om
                End With
            End If
        Catch myerror As MySqlException
            ' A duplicate entry (1062) and any other MySQL error both show the message and return
            ' Nothing, so callers cannot tell them apart from an empty result.
            Select Case myerror.Number
                Case 1062
                    MsgBox(myerror.Message)
                    Return Nothing
                Case Else
                    MsgBox(myerror.Message)
                    Return Nothing
            End Select
        Finally
            If command.Connection IsNot Nothing Then command.Connection.Close()
            command.Dispose()
        End Try
        Return Nothing
    End Function
End Class
