' Each monitoring list is a thin wrapper that passes a stored procedure of the same name, with any
' parameters, to selectClientPackagesCCVR; the billing lists then go through withBills, which
' attaches each BL's bill and release dates. Port call rows are read by selectportcallrows, and
' the edit methods write through runpackageupdate; both open the shared connection _cn through
' connect() and close it in Finally. On failure they show a message box instead of throwing.
' Methods that read Me.norrarix, Me.Portcall or Me.MyUser while building an argument throw to the
' caller, before any connection opens, if that object is Nothing.
Imports MySql.Data.MySqlClient

''' <summary>
''' The package lists and updates of the shipment, conso, transport and billing monitoring
''' screens, the port calls and the letters. Every list of monitoring rows is read in the row
''' shape of selectClientPackagesCCVR from a stored procedure of the method's name.
''' </summary>
Partial Public Class package

    Public Function selectNewBLItems() As ArrayList
        Return selectClientPackagesCCVR("selectNewBLItems")
    End Function

    Public Function selectNewHouseToWorkOn() As ArrayList
        Return selectClientPackagesCCVR("selectNewHouseToWorkOn")
    End Function

    Public Function selectClientPackagesBOE() As ArrayList
        Return selectClientPackagesCCVR("selectClientPackagesBOE")
    End Function

    Public Function selectHouseItems() As ArrayList
        Return selectClientPackagesCCVR("selectHouseItems")
    End Function

    Public Function selectClientPackagesExamination() As ArrayList
        Return selectClientPackagesCCVR("selectClientPackagesExamination")
    End Function

    Public Function selectClientShippingLineRelease() As ArrayList
        Return selectClientPackagesCCVR("selectClientShippingLineRelease")
    End Function

    Public Function selectCCVRPetitionItems() As ArrayList
        Return selectClientPackagesCCVR("selectCCVRPetitionItems")
    End Function

    Public Function selectHouseTrackingETA() As ArrayList
        Return selectClientPackagesCCVR("selectHouseTrackingETA")
    End Function

    Public Function selectClientPackagesCompliance() As ArrayList
        Return selectClientPackagesCCVR("selectClientPackagesCompliance")
    End Function

    Public Function selectClientPackagesDelivery() As ArrayList
        ' pemployeeid is always sent as a fixed 0 here; no caller can pass another value through
        ' this method.
        Return selectClientPackagesCCVR("selectClientPackagesDelivery", {New MySqlParameter("pemployeeid", 0)})
    End Function

    ''' <summary>
    ''' Only these three billing lists go through withBills; every other list carries only what
    ''' selectClientPackagesCCVR reads from its row.
    ''' </summary>
    Public Function selectItemsReadyForBillingFilesReceived() As ArrayList
        Return withBills(selectClientPackagesCCVR("selectItemsReadyForBillingFilesReceived"))
    End Function

    Public Function selectItemsReadyForBillingDispatched() As ArrayList
        Return withBills(selectClientPackagesCCVR("selectItemsReadyForBillingDispatched"))
    End Function

    Public Function selectItemsPaymentPending() As ArrayList
        Return withBills(selectClientPackagesCCVR("selectItemsPaymentPending"))
    End Function

    ''' <summary>
    ''' The billing lists show and edit each BL's bill stages (norrarix.Bil: file received, bill number and
    ''' amount, amount due) and the dates its file was closed and the BL delivered (norrarix.rel), which the
    ''' monitoring row does not carry: they are read per BL.
    ''' </summary>
    Private Function withBills(ByVal rows As ArrayList) As ArrayList
        ' A failed list read is passed straight through as Nothing, so callers get the same result
        ' selectClientPackagesCCVR gave.
        If rows Is Nothing Then Return Nothing
        For Each p As package In rows
            ' Each row needs further queries of its own, so long lists cost one extra round of
            ' reads per BL. Only the first bill returned is kept, and an empty or Nothing result
            ' leaves norrarix.Bil unchanged. This line sits outside the Try, so a row whose
            ' norrarix is Nothing throws to the caller.
            Dim bills As ArrayList = New trackingBLBill().selecttrackingblbill(p.norrarix.norrarixid)
            If bills IsNot Nothing AndAlso bills.Count > 0 Then p.norrarix.Bil = CType(bills(0), trackingBLBill)
            Dim cmd As New MySqlCommand
            Try
                ' The connection is reopened for each BL because the Finally below closes _cn at
                ' the end of every pass.
                If connect() Then
                    cmd.Connection = _cn
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.CommandText = "selectBLReleaseDates"
                    cmd.Parameters.AddWithValue("pNorrarixID", p.norrarix.norrarixid)
                    Dim rd As MySqlDataReader = cmd.ExecuteReader()
                    ' Only the first result row is used. A NULL DateClosed or datedelivered makes
                    ' CDate throw, and the empty Catch swallows it, so that BL keeps its previous
                    ' rel and the loop moves on to the next row.
                    If rd.Read() Then p.norrarix.rel = New trackingrelease(p.norrarix) With {.dateClosed = CDate(rd("DateClosed")), .datedelivered = CDate(rd("datedelivered"))}
                    rd.Close()
                End If
            Catch ex As Exception
            Finally
                If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
                cmd.Dispose()
            End Try
        Next
        ' The same list instance is returned, with its packages updated in place.
        Return rows
    End Function

    Public Function selectPendingFreightCharges() As ArrayList
        Return selectClientPackagesCCVR("selectPendingFreightCharges")
    End Function

    Public Function selectFreeHandItems() As ArrayList
        Return selectClientPackagesCCVR("selectFreeHandItems")
    End Function

    Public Function selectConsoShipmentLeadItems() As ArrayList
        Return selectClientPackagesCCVR("selectConsoShipmentLeadItems")
    End Function

    Public Function selectHouseItemsByBL(ByVal bl As String) As ArrayList
        Return selectClientPackagesCCVR("selectHouseItemsByBL", {New MySqlParameter("pbl", bl)})
    End Function

    Public Function selectFreeHandItemsByETA(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Return selectClientPackagesCCVR("selectFreeHandItemsByETA", {New MySqlParameter("pdatefrom", datefrom), New MySqlParameter("pdateto", dateto)})
    End Function

    Public Function selectConsoShipmentLeadItemsByETA(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Return selectClientPackagesCCVR("selectConsoShipmentLeadItemsByETA", {New MySqlParameter("pdatefrom", datefrom), New MySqlParameter("pdateto", dateto)})
    End Function

    ''' <summary>
    ''' The synchronous read runs on a thread-pool thread, and the awaited result is the list it
    ''' builds.
    ''' </summary>
    Async Function selectItemsReadyForBillingByBL(ByVal bl As String) As Task(Of ArrayList)
        Return Await Threading.Tasks.Task.Run(Function() selectClientPackagesCCVR("selectItemsReadyForBillingByBL", {New MySqlParameter("pbl", bl)}))
    End Function

    ''' <summary>The packages of house bill bl, in the row shape of selectpackagebyHouseBL.</summary>
    Public Function selectpackagebyBL(ByVal bl As String) As ArrayList
        Return selectpackagerows("selectpackagebyBL", New MySqlParameter("pbl", bl))
    End Function

    ''' <summary>The packages of this instance's house, in the row shape of selectpackagebyHouseBL.</summary>
    Public Function SelectPackageShortageByHouse(ByVal houseid As Integer) As ArrayList
        ' Rows are filtered by the houseid argument, not by this instance's norrarix.
        Return selectpackagerows("SelectPackageShortageByHouse", New MySqlParameter("pnorrarixid", houseid))
    End Function

    ''' <summary>
    ''' The port call packages of this instance's house: description, type, declared, discharged
    ''' and difference of tonnage and quantity, package id and port call id.
    ''' </summary>
    Public Function selectPortCallpackagebyhouseid() As ArrayList
        ' Me.norrarix.norrarixid is read while the argument is built, so a package without
        ' norrarix throws to the caller instead of reaching the message box.
        Return selectportcallrows("selectPortCallpackagebyhouseid", New MySqlParameter("pnorrarixid", Me.norrarix.norrarixid))
    End Function

    ''' <summary>The discharges of this instance's port call: date, tonnage, quantity and shortage a package.</summary>
    Public Function selectpackageDischargeByCallID() As ArrayList
        ' Portcall must be set, or this line throws before selectportcallrows is called.
        Return selectportcallrows("selectpackageDischargeByCallID", New MySqlParameter("pPortcall", Me.Portcall.PortCallID))
    End Function

    Private Function selectportcallrows(ByVal procedure As String, ByVal ParamArray parameters() As MySqlParameter) As ArrayList
        Dim myReader As MySqlDataReader
        Dim myCommand As New MySqlCommand
        Dim packages As New ArrayList
        Try
            If connect() Then
                With myCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = procedure
                    .Parameters.AddRange(parameters)
                    myReader = .ExecuteReader
                    While myReader.Read
                        ' Only id, description and type go through the constructor, so description
                        ' is upper-cased. A NULL packagetype becomes an empty string, but a NULL
                        ' description throws and ends the read.
                        Dim pc As New package(myReader("packageid"), Nothing, Nothing, myReader("description"), IIf(myReader("packagetype") Is DBNull.Value, "", myReader("packagetype")))
                        ' The tonnage, quantity and shortage columns are assigned without NULL
                        ' checks, so a NULL in any of them throws. The difference columns are
                        ' taken as stored, not recomputed from declared and discharged values.
                        pc.TonnageDeclared = myReader("TonnageDeclared")
                        pc.TonnageDischarged = myReader("TonnageDischarged")
                        pc.TonnageDifference = myReader("TonnageDifference")
                        pc.QuantityDeclared = myReader("QuantityDeclared")
                        pc.QuantityDischarged = myReader("QuantityDischarged")
                        pc.QuantityDifference = myReader("QuantityDifference")
                        pc.Shortages = myReader("Shortages")
                        ' DateDischarged is kept in DateReceived, and editPortCallDischarge sends
                        ' it back from there. A NULL is replaced by a fixed literal date, so the
                        ' field never holds MinValue from this read.
                        pc.DateReceived = IIf(myReader("DateDischarged") Is DBNull.Value, CDate("2001-01-01"), myReader("DateDischarged"))
                        ' The port call carries only its id, which is enough for
                        ' editPortCallDischarge.
                        pc.Portcall = New portcall(myReader("PortCallID"))
                        packages.Add(pc)
                    End While
                    myReader.Close()
                End With
            End If
        Catch ex As Exception
            ' After an error the list still holds the rows read before it, so callers cannot tell
            ' a partial list from a complete one.
            MsgBox(ex.Message)
        Finally
            If myCommand.Connection IsNot Nothing Then myCommand.Connection.Close()
            myCommand.Dispose()
        End Try
        Return packages
    End Function

    ''' <summary>Saves the discharge date, tonnage, quantity and shortage of this package on its port call.</summary>
    Public Function editPortCallDischarge() As Boolean
        ' DateReceived is sent as the discharge date, mirroring selectportcallrows, so a row read
        ' there can be edited and saved back. Portcall and MyUser must both be set.
        Return runpackageupdate("editPortCallDischarge", New MySqlParameter("ppackageid", Me.packageid), New MySqlParameter("pPortcall", Me.Portcall.PortCallID),
                                New MySqlParameter("pDateDischarged", Me.DateReceived), New MySqlParameter("pTonnageDischarged", Me.TonnageDischarged),
                                New MySqlParameter("pQuantityDischarged", Me.QuantityDischarged), New MySqlParameter("pShortages", Me.Shortages), New MySqlParameter("puserid", Me.MyUser.userid))
    End Function

    ''' <summary>Records the packages taken out of this package on delivery, under delivery receipt receipt.</summary>
    Public Function editpackageQty(ByVal receipt As String, ByVal receivedby As String) As Boolean
        ' NoOfPackagesTaken, deliverydate and deliverycomment must be set on this instance first.
        ' The receipt and receiver come only from the arguments.
        Return runpackageupdate("editpackageQty", New MySqlParameter("ppackageid", Me.packageid), New MySqlParameter("pNoOfPackagesTaken", Me.NoOfPackagesTaken),
                                New MySqlParameter("pnorrarixid", Me.norrarix.norrarixid), New MySqlParameter("pdeliverydate", Me.deliverydate), New MySqlParameter("pdeliverycomment", Me.deliverycomment),
                                New MySqlParameter("preceipt", receipt), New MySqlParameter("preceivedby", receivedby), New MySqlParameter("puserid", Me.MyUser.userid))
    End Function

    ''' <summary>Saves the shortage count and remarks of this package on its house.</summary>
    Public Function editShortage() As Boolean
        ' PackageRemarks is read through its getter, so it is sent upper-cased; the remarks must
        ' not be Nothing.
        Return runpackageupdate("editShortage", New MySqlParameter("ppackageid", Me.packageid), New MySqlParameter("pShortages", Me.Shortages),
                                New MySqlParameter("pnorrarixid", Me.norrarix.norrarixid), New MySqlParameter("pPackageRemarks", Me.PackageRemarks), New MySqlParameter("puserid", Me.MyUser.userid))
    End Function

    ''' <summary>
    ''' Without a reference, moves the undertaking letter reference on to the next number; with
    ''' one, stores it as the current reference.
    ''' </summary>
    Public Function UpdateUndertakingReference(Optional ByVal reference As String = "") As Boolean
        Return runpackageupdate("UpdateUndertakingReference", New MySqlParameter("preference", reference))
    End Function

    ''' <summary>The current undertaking letter reference, as the first item of the list.</summary>
    Public Function selectUndertakingReference() As ArrayList
        Dim myCommand As New MySqlCommand
        Dim references As New ArrayList
        Try
            If connect() Then
                With myCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectUndertakingReference"
                    Dim myReader As MySqlDataReader = .ExecuteReader
                    While myReader.Read
                        ' Each row's Reference is stored as text. If no rows come back, or an
                        ' error occurs before the first row, the list is empty rather than
                        ' Nothing.
                        references.Add(myReader("Reference").ToString)
                    End While
                    myReader.Close()
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If myCommand.Connection IsNot Nothing Then myCommand.Connection.Close()
            myCommand.Dispose()
        End Try
        Return references
    End Function

    ''' <summary>
    ''' All the edit methods share this helper: it binds the given parameters to the named procedure
    ''' and returns True only when ExecuteNonQuery completes. A false connect() or any exception
    ''' falls through to the final False.
    ''' </summary>
    Private Function runpackageupdate(ByVal procedure As String, ByVal ParamArray parameters() As MySqlParameter) As Boolean
        Dim mySQLCommand As New MySqlCommand
        Try
            If connect() Then
                With mySQLCommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = procedure
                    .Parameters.AddRange(parameters)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mySQLCommand.Connection IsNot Nothing Then mySQLCommand.Connection.Close()
            mySQLCommand.Dispose()
        End Try
        Return False
    End Function
End Class
