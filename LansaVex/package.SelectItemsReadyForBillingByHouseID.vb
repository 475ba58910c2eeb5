' Reads every package row that the selectItemsReadyForBillingByHouseID stored procedure returns
' for the house bill held in this object's norrarix, and rebuilds each row as a full package
' object graph inside an ArrayList. Control runs from connect(), which prepares the shared _cn
' connection, through one command and a forward-only reader, then out through a Finally block that
' closes that connection on every exit. Each row fills only the nested fields the query supplies.
' The rest of every nested object gets fixed placeholder values such as "", 0, False or Nothing.
' The instance's norrarix must be set and connect() must succeed before any rows are read.
Imports MySql.Data.MySqlClient
Partial Public Class package

    ''' <summary>
    ''' Lists the packages of this instance's house bill that are ready for billing. It returns an
    ''' empty list when no rows match, and Nothing when the connection fails or any error occurs.
    ''' </summary>
    Public Function selectItemsReadyForBillingByHouseID() As ArrayList
        ' Assigned only by ExecuteReader, so if connect() fails or the command throws first, the
        ' reader is never opened and needs no closing.
        Dim reader As MySqlDataReader
        ' Created before the Try so the Finally block can always reach it. Its Connection stays
        ' Nothing when connect() returns False, and that is what the check in Finally tests.
        Dim cmdd As New MySqlCommand

        Try
            ' connect() must leave _cn ready for use, because the command takes that field as its
            ' connection a few lines below.
            If connect() Then
                With cmdd
                    ' The command borrows the class's shared connection rather than owning one, so
                    ' closing it in Finally closes _cn itself.
                    .Connection = _cn
                    ' With StoredProcedure, the text below is a procedure name, and the parameter
                    ' name added after it must match a parameter of that procedure.
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectItemsReadyForBillingByHouseID"
                    ' The house id comes from this object's own norrarix, so that must be set
                    ' before the call. If it is Nothing, the exception is caught and the call
                    ' returns Nothing.
                    .Parameters.AddWithValue("pNorrarixID", norrarix.norrarixid)
                    ' The open reader keeps the connection busy until it is closed, so nothing
                    ' else can run on _cn while the rows are being read.
                    reader = .ExecuteReader
                    ' Rows are collected here and returned only after the whole result has been
                    ' read. An error on any row discards the rows already read, so callers get
                    ' Nothing, never a partial list.
                    Dim success As New ArrayList
                    ' One variable is reused, but each pass assigns a freshly constructed package,
                    ' so every list entry is a distinct object.
                    Dim packageclass As package
                    ' Values are passed as read, as Object, with no CInt or CStr, so any
                    ' conversion to the constructors' parameter types happens implicitly at each
                    ' call. A NULL in an unguarded column reaches the constructor as DBNull.Value,
                    ' and if that conversion fails, the Catch below returns Nothing.
                    While reader.Read
                        ' Only the nullable columns are guarded with IIf. A NULL Status becomes a
                        ' single space, not an empty string. A NULL rotationdate becomes today's
                        ' date, a NULL idfdatesubmitted becomes 1 January 2001, and NoOfPkgs
                        ' becomes 0. Other columns are passed through as read.
                        packageclass = New package(reader.Item("packageid"),
                    New norrarix(reader.Item("norrarixid"),
                                    New client(reader.Item("ClientID"), reader.Item("Clientname"), "", "", "", "", "", "", "", "", System.Decimal.Zero, 1, "", Nothing, "", System.Decimal.Zero, False, "", "", Nothing, System.Decimal.Zero),
                                   "",
                      New OceanMaster(reader.Item("OceanMasterId"), reader.Item("ETA"), reader.Item("Voyage"), reader.Item("NoOfUnits"), reader.Item("BillOfLading"), reader.Item("BookingNumber"), reader.Item("SailingDate"),
                          New port(reader.Item("loadingportid"), reader.Item("loadingport"), "", "", ""),
                          New port(reader.Item("PortOfDischargeId"), reader.Item("dischargeport"), "", "", ""),
                      New shippingline(0, reader.Item("ShippinglineName"), "", "", "", "", "", "", "", "", Nothing, 12, System.Decimal.Zero),
                      New shippingagent(0, reader.Item("destshipsagname"), "", "", "", "", "", "", ""),
                      reader.Item("GrossWeight"), reader.Item("volume"), New shippingagent(0, reader.Item("Shipper"), "", "", "", "", "", "", ""),
                      New shippingagent(0, reader.Item("dshippingagentname"), "", "", "", "", "", "", ""),
                      IIf(reader.Item("Status") Is DBNull.Value, " ", reader.Item("Status")),
                      New terminal(0, reader.Item("loadingterminalName"), Nothing, ""), New vessel(0, reader.Item("vesselName"), Nothing, "", "", "", "", ""),
                      reader.Item("ContainerNumber"), New User(0, reader.Item("masteruser"), "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), reader.Item("masterStamp"),
                      reader.Item("Direction"), reader.Item("sealnumber"),
                      New containertype(0, reader.Item("containertypename"), "", IIf(reader.Item("containertype") Is DBNull.Value, "", reader.Item("containertype"))),
                      reader.Item("cepsrotation"), Nothing, New terminal(0, reader.Item("dischargeterminalname"), Nothing, ""), IIf(reader.Item("rotationdate") Is DBNull.Value, Now.Date, reader.Item("rotationdate")),
                      reader.Item("jobNumber"), reader.Item("JobType"), reader.Item("BoxFileNo"), Nothing,
                      reader.Item("DeclarationNumber"), reader.Item("ContainerMix"), reader.Item("Twenty"), reader.Item("Forty"), reader.Item("CAR_LCL"), reader.Item("ExWH"), reader.Item("ContainersDelivered"), reader.Item("ContainersLeft"), False, 0, 0, Nothing, False, Nothing, "", 7),
                   reader.Item("HouseBillOfLading"), 0, 0, "", reader.Item("trackingstatus"), Nothing, Nothing, False, False, "",
                    New trackingidf(reader.Item("idfnumber"), IIf(reader.Item("idfinvoicenumber") Is DBNull.Value, "", reader.Item("idfinvoicenumber")), Nothing, reader.Item("idfdate"), IIf(reader.Item("idfdatesubmitted") Is DBNull.Value, CDate("01/01/2001"), reader.Item("idfdatesubmitted")), reader.Item("IDFRemarks"), reader.Item("IncompleteIDF"), reader.Item("DateInvoiceSubmitted"), reader.Item("InvoiceSubmitted"), Nothing, Nothing, Nothing),
                    New trackingfcvr("", Nothing, Nothing, Nothing, "", "", "", False, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False),
                    New trackingboe(Nothing, "", Nothing, reader.Item("datedutypaid"), 0, "", True, "", Nothing, "", "", Nothing, Nothing, False, "", Nothing, Nothing, "", "", 0, Nothing, 0, "", 1, ""),
                    New trackingcompliance(Nothing, reader.Item("ComplianceOfficer"), reader.Item("ComplianceDate"), reader.Item("ExaminationOfficer"), reader.Item("DeliveryAllowed"), reader.Item("Scan"), reader.Item("nodeliveryreason"),
                    New task(reader.Item("Comtaskid"), "", ""), reader.Item("BOEStatus"), reader.Item("DeliveryOrderRequested"), reader.Item("DateDeliveryOrderRequested"), reader.Item("DOIssued"), reader.Item("DateDOIssued"), reader.Item("LowRisk"), New employee(0, reader.Item("comEmployeeName"), "", "", "", "", "", Nothing, Nothing, "", reader.Item("comEmployeeLastName"), reader.Item("comEmployeeMiddleName"), "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), Nothing, Nothing),
                    New trackingrelease(Nothing, reader.Item("Delivered"), reader.Item("TerminalReleaseDate"), reader.Item("datedelivered"), reader.Item("CustomPreventive"), reader.Item("PreventiveDate"), reader.Item("PreventiveRemarks"), reader.Item("GatedOut"), reader.Item("GatedOutDate"), reader.Item("CompanyDelivery"), reader.Item("ReadyForBilling"), reader.Item("Billed"), reader.Item("ReceivedBy"), reader.Item("WaybillNo"), reader.Item("DeliveryRemarks"), reader.Item("Warehouse"), Nothing, New employee(0, reader.Item("relEmployeeName"), "", "", "", "", "", Nothing, Nothing, "", reader.Item("relEmployeeLastName"), reader.Item("relEmployeeMiddleName"), "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False),
                    reader.Item("GatedOutRemarks"), Nothing, 0, 0, 0, Nothing, "", Nothing), True,
                    New trackingRelExam(Nothing, reader.Item("ShippinglineReleaseDate"), reader.Item("TerminalReleaseDate"), reader.Item("ExamStartdate"), reader.Item("ExamEndDate"),
                                        New trackingcompliance(Nothing, "", Nothing, "", 2, reader.Item("scan"), "", Nothing, "", False, Nothing, False, Nothing, False, Nothing, Nothing, Nothing),
                                        reader.Item("RelNotes"), New task(reader.Item("Examtaskid"), "", ""),
                                        reader.Item("MDAInspection"), reader.Item("DateMDAInspection"), Nothing, 0, 0, Nothing, Nothing, "", 0, 0, 0, Nothing, "", False, ""),
                    "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID",
                    New trackingBLBill(Nothing, 0, "", Nothing, "", reader.Item("Billed"), Nothing, Nothing, Nothing, reader.Item("AccountsFileReceived"), "", Nothing, reader.Item("Dispatched"), Nothing, reader.Item("BillDelivered"), reader.Item("DateBillDelivered"), reader.Item("BillReceivedBy"), reader.Item("FullPaid"), reader.Item("DateFullPaid"), reader.Item("PartialPaid"), reader.Item("DatePartialPaid"), 0, 0, Nothing, 0, 0, 0, 0, 0, "", "", "", "", ""),
                    Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing),
                     New client(reader.Item("clientid"), reader.Item("clientname"), reader.Item("clientaddress"), reader.Item("clientcity"), "", reader.Item("clientemail"), reader.Item("clientphone"), "", "", "", Decimal.Zero, 1, "", Nothing, "", Decimal.Zero, False, "", "", Nothing, Decimal.Zero),
                    reader.Item("description"),
                    IIf(reader.Item("packagetype") Is DBNull.Value, "", reader.Item("packagetype")),
                    "",
                                         IIf(reader.Item("NoOfPkgs") Is DBNull.Value, 0, reader.Item("NoOfPkgs")),
                   "", "", Decimal.Zero, "", Nothing, IIf(reader.Item("Category") Is DBNull.Value, "", reader.Item("Category")), Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, 0, 0, Decimal.Zero, Decimal.Zero, Decimal.Zero, Decimal.Zero, 0, 0, 0, Nothing, "", 0)
                        ' Reached only once the whole object graph for the row has been built, so
                        ' a row that fails to convert is never added.
                        success.Add(packageclass)
                    End While
                    ' The reader is closed only on this path. Every other path relies on the
                    ' Finally block closing the connection.
                    reader.Close()
                    ' The caller receives this same list instance, and nothing else in the method
                    ' keeps a reference to it once the Finally block has run.
                    Return success
                End With
            End If
            ' Reached only when connect() fails.
            Return Nothing
        Catch ex As Exception
            ' The exception is neither shown nor logged, so a failing query, a missing column and
            ' a bad row all reach the caller as the same Nothing that a failed connect() gives.
            Return Nothing
        Finally
            ' This runs on every exit, including the returns inside the Try, so the connection is
            ' released before the caller gets the list.
            If cmdd.Connection IsNot Nothing Then cmdd.Connection.Close()
            ' Dispose runs after the connection is closed. cmdd is local, so nothing uses it after
            ' this point.
            cmdd.Dispose()
        End Try
    End Function

End Class
