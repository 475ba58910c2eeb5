' Loads package records from two MySQL stored procedures and turns each result row into a package
' object graph. Both functions follow the same path: connect() must report True, a
' stored-procedure command is bound to the shared _cn connection, and each reader row becomes a
' package built from nested norrarix, client, OceanMaster and related objects, collected in an
' ArrayList. Arguments that a procedure does not supply are filled with fixed defaults such as
' empty strings, 0, Nothing and Date.MinValue. The Finally block closes the shared connection
' after every call, so each call opens it again through connect().
Imports MySql.Data.MySqlClient
Partial Public Class package

    ''' <summary>
    ''' Returns one package per row of the selectInvoiceCustomersByClient procedure for the given
    ''' client id. An empty result gives an empty ArrayList, while a failed connect() or any
    ''' exception gives Nothing, so callers have to tell the two apart.
    ''' </summary>
    Function selectCurrentJobsByClient(ByVal vClID As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            ' The shared _cn is used only after connect() reports True; otherwise control skips
            ' straight to the final Return Nothing.
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectInvoiceCustomersByClient"
                    ' The name pClientID has to match the procedure's parameter name for the
                    ' client id to reach the query.
                    .Parameters.AddWithValue("pClientID", vClID)
                End With

                ' ExecuteReader runs the procedure and holds the connection until the reader is
                ' closed.
                Dim reader As MySqlDataReader = cmd.ExecuteReader
                Dim arrPackage As New ArrayList

                ' Columns are fetched by name, so if the procedure's result set drops or renames a
                ' column used below, the lookup throws, the empty Catch swallows it, and the whole
                ' call returns Nothing instead of a partial list.
                While reader.Read
                    ' Every constructor here is positional, so argument order must follow each
                    ' constructor's parameter list exactly. The package id is fixed at 0 and its
                    ' third argument is Nothing, which means these objects carry only what the
                    ' reader fills: client id and name, the OceanMaster id, bill of lading, master
                    ' stamp, job number, job type and container mix, the house bill of lading, the
                    ' user id, the container status and the description.
                    Dim myPackage As New package(0,
                        New norrarix(reader("norrarixid"),
                            New client(reader("clientid"), reader("clientname"), "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D),
                            "",
                            New OceanMaster(reader("oceanmasterid"), Date.MinValue, "", 0, reader("Billoflading"), "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing,
                                            reader("masterstamp"), "", "", Nothing, "", Nothing, Nothing, Date.MinValue, reader("JobNumber"), reader("JobType"), "", Nothing, "", reader("ContainerMix"),
                                            0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7),
                            reader("HouseBillOfLading"), 0D, 0D, "", "",
                            New User(reader("userid"), "", "", "", "", Nothing, "",
                                     True, True, True, True, True, True,
                                     False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False,
                                     True, True, False, True, True,
                                     False, False, False, False, False, False, False, False, False, False, False, False),
                            Date.MinValue, False, False, reader("ContainerStatus"), Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False,
                            Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing),
                        Nothing, reader("Description"), "", "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing,
                        Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)

                    arrPackage.Add(myPackage)
                End While
                ' Closing the reader before returning frees the connection. The Return still runs
                ' the Finally block, so the connection is closed only after every row has been
                ' copied into the list.
                reader.Close()
                Return arrPackage
            End If
        Catch ex As Exception
        Finally
            ' Once connect() has succeeded, cmd.Connection is _cn, so this closes the shared
            ' connection. If connect() failed, the property is still Nothing and the close is
            ' skipped.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False or when an exception is caught, because the
        ' Catch block is empty.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns every row of selectItemsReadyForBillingBilled as a fully populated package. Besides
    ''' the job data, each package carries IDF, compliance, release and bill tracking details. It
    ''' takes no filter, and, like selectCurrentJobsByClient, it returns Nothing on a failed
    ''' connect() or an exception.
    ''' </summary>
    Function selectItemsReadyForBillingBilled() As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    ' No parameters are added, so the procedure alone decides which rows come
                    ' back.
                    .CommandText = "selectItemsReadyForBillingBilled"
                End With

                Dim reader As MySqlDataReader = cmd.ExecuteReader
                Dim arrPackage As New ArrayList

                ' Column lookups are by name here too, so the procedure's result set must keep
                ' every name read below, including the separate rel and com employee name columns.
                While reader.Read
                    ' Unlike the client query, the real packageid is used, and the package gets
                    ' its own client object with address, city, email and phone, separate from the
                    ' one nested in the norrarix. Only Status, idfinvoicenumber, packagetype,
                    ' NoOfPkgs and Category are checked for DBNull. A null Status becomes a single
                    ' space, a null NoOfPkgs becomes 0, and the other three become empty strings.
                    ' IIf evaluates both branches, which is harmless because each branch only
                    ' reads the column.
                    Dim myPackage As New package(reader("packageid"),
                        New norrarix(reader("norrarixid"),
                            New client(reader("ClientID"), reader("Clientname"), "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D),
                            "",
                            New OceanMaster(reader("OceanMasterId"), reader("ETA"), reader("Voyage"), reader("NoOfUnits"), reader("BillOfLading"), reader("BookingNumber"), Date.MinValue, Nothing,
                                            New port(reader("PortOfDischargeId"), reader("dischargeport"), "", "", ""),
                                            New shippingline(0, reader("ShippinglineName"), "", "", "", "", "", "", "", "", Nothing, 12, 0D),
                                            New shippingagent(0, reader("destshipsagname"), "", "", "", "", "", "", ""),
                                            reader("GrossWeight"), reader("volume"),
                                            New shippingagent(0, reader("Shipper"), "", "", "", "", "", "", ""),
                                            New shippingagent(0, reader("dshippingagentname"), "", "", "", "", "", "", ""),
                                            IIf(reader("Status") Is DBNull.Value, " ", reader("Status")),
                                            New terminal(0, reader("loadingterminalName"), Nothing, ""),
                                            New vessel(0, reader("vesselName"), Nothing, "", "", "", "", ""),
                                            reader("ContainerNumber"),
                                            New User(0, reader("masteruser"), "", "", "", Nothing, "",
                                                     True, True, True, True, True, True,
                                                     False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False,
                                                     True, True, False, True, True,
                                                     False, False, False, False, False, False, False, False, False, False, False, False),
                                            reader("masterStamp"), reader("Direction"), reader("sealnumber"), Nothing, reader("cepsrotation"), Nothing,
                                            New terminal(0, reader("dischargeterminalname"), Nothing, ""),
                                            Date.MinValue, reader("jobNumber"), reader("JobType"), reader("BoxFileNo"), Nothing, reader("DeclarationNumber"), reader("ContainerMix"),
                                            reader("Twenty"), reader("Forty"), reader("CAR_LCL"), reader("ExWH"), reader("ContainersDelivered"), reader("ContainersLeft"),
                                            False, 0, 0, Nothing, False, Nothing, "", 7),
                            reader("HouseBillOfLading"), 0D, 0D, "", reader("trackingstatus"), Nothing, Date.MinValue, False, False,
                            reader("ContainerStatus"),
                            New trackingidf(reader("idfnumber"), IIf(reader("idfinvoicenumber") Is DBNull.Value, "", reader("idfinvoicenumber")), Nothing, Date.MinValue, Date.MinValue,
                                            reader("IDFRemarks"), reader("IncompleteIDF"), Date.MinValue, reader("InvoiceSubmitted"), Date.MinValue, Date.MinValue, Nothing),
                            New trackingfcvr("", Date.MinValue, Date.MinValue, Nothing, "", "", "", False, "", Date.MinValue, Date.MinValue, Nothing, Date.MinValue, Nothing, Nothing, False),
                            Nothing,
                            New trackingcompliance(Nothing, reader("ComplianceOfficer"), Date.MinValue, reader("ExaminationOfficer"), reader("DeliveryAllowed"), reader("Scan"), reader("nodeliveryreason"),
                                                   New task(reader("Comtaskid"), "", ""),
                                                   reader("BOEStatus"), reader("DeliveryOrderRequested"), Date.MinValue, reader("DOIssued"), Date.MinValue, reader("LowRisk"),
                                                   New employee(0, reader("comEmployeeName"), "", "", "", "", "", Nothing, Nothing, "", reader("comEmployeeLastName"), reader("comEmployeeMiddleName"),
                                                                "", "", "", "", "", "", Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing,
                                                                "", "ON DUTY", Nothing, Date.MinValue, "", Date.MinValue, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False),
                                                   Date.MinValue, Nothing),
                            New trackingrelease(New norrarix(0, Nothing, "",
                                                               New OceanMaster(0, reader("eta"), "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing,
                                                                               Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "",
                                                                               0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7),
                                                               "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False,
                                                               Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing),
                                                reader("Delivered"), Date.MinValue, Date.MinValue, reader("CustomPreventive"), Date.MinValue, reader("PreventiveRemarks"), reader("GatedOut"), Date.MinValue,
                                                reader("CompanyDelivery"), reader("ReadyForBilling"), reader("Billed"), reader("ReceivedBy"), reader("WaybillNo"), reader("DeliveryRemarks"), reader("Warehouse"), Nothing,
                                                New employee(0, reader("relEmployeeName"), "", "", "", "", "", Nothing, Nothing, "", reader("relEmployeeLastName"), reader("relEmployeeMiddleName"),
                                                             "", "", "", "", "", "", Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing,
                                                             "", "ON DUTY", Nothing, Date.MinValue, "", Date.MinValue, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False),
                                                reader("GatedOutRemarks"), Date.MinValue, 0D, 0D, 0D, Date.MinValue, "", Date.MinValue),
                            True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID",
                            New trackingBLBill(Nothing, reader("BillAmount"), reader("BillNumber"), Nothing, "", reader("Billed"), reader("BillDateUpdated"), Nothing, Nothing,
                                               reader("AccountsFileReceived"), "", reader("AccountsDateFileReceived"), reader("Dispatched"), Date.MinValue, reader("BillDelivered"), reader("DateBillDelivered"),
                                               reader("BillReceivedBy"), reader("FullPaid"), reader("DateFullPaid"), reader("PartialPaid"), reader("DatePartialPaid"),
                                               0D, 0D, Nothing, 0D, 0D, 0D, 0D, 0D, "", "", "", "", ""),
                            Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing),
                        New client(reader("clientid"), reader("clientname"), reader("clientaddress"), reader("clientcity"), "", reader("clientemail"), reader("clientphone"), "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D),
                        reader("description"), IIf(reader("packagetype") Is DBNull.Value, "", reader("packagetype")), "",
                        IIf(reader("NoOfPkgs") Is DBNull.Value, 0, reader("NoOfPkgs")), "", "", 0D, "", Date.MinValue,
                        IIf(reader("Category") Is DBNull.Value, "", reader("Category")),
                        Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)

                    ' The nested trackingrelease holds its own norrarix with id 0 whose
                    ' OceanMaster carries only the eta. The Billed column feeds both
                    ' trackingrelease and trackingBLBill, so the two report the same value for the
                    ' row.
                    arrPackage.Add(myPackage)
                End While
                ' As in selectCurrentJobsByClient, the reader is closed before the list is
                ' returned, and the Finally block then closes the connection.
                reader.Close()
                Return arrPackage
            End If
        Catch ex As Exception
        Finally
            ' The shared connection is closed after every call, whether it returned rows, an empty
            ' list or failed partway through reading.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Nothing here means either no connection or a caught error, never an empty result set.
        Return Nothing
    End Function

End Class
