' Reads export containers waiting at a terminal from a MySQL stored procedure and turns each row
' into one nested package object graph. selectExportTerminalContainers calls connect(), runs
' selectExportTerminalContainers1 on _cn, and builds each package from a single reader row: its
' norrarix, client, OceanMaster, ports, shipmentcontainer, LogBook, booking and yardContainer. It
' collects the packages in an ArrayList. The Finally block closes the connection and disposes the
' command on every exit path, including after the list has been returned.
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports MimeKit

Partial Public Class package
    ''' <summary>
    ''' Loads every export container waiting at a terminal as a package that holds its norrarix,
    ''' OceanMaster, shipmentcontainer, yard and booking. Any exception is swallowed, so a failed
    ''' connect() or a bad row gives Nothing rather than an empty list, and callers must test for
    ''' Nothing.
    ''' </summary>
    Async Function selectExportTerminalContainers() As Task(Of ArrayList)
        ' The command is created outside Try so that the Finally block can dispose it whether
        ' connect() fails, the query throws or the list is returned.
        Dim _cmd As New MySqlCommand
        Try
            ' When connect() returns False, the With block is skipped and control falls through to
            ' Return Nothing, the same result a swallowed exception gives.
            If connect() Then
                With _cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectExportTerminalContainers1"
                    ' Only the execute call is awaited; the Read loop below runs synchronously on
                    ' the same reader.
                    Dim dataReader As MySqlDataReader = Await .ExecuteReaderAsync()
                    Dim alist As ArrayList = New ArrayList
                    While dataReader.Read

                        ' Only Status, packagetype and NoOfPkgs are guarded against DBNull,
                        ' becoming a single space, an empty string and 0; every other column is
                        ' passed through as read. IIf evaluates both branches, which does no harm
                        ' here because Item reads have no side effects. ContainerNumber is read
                        ' twice, once for the OceanMaster and once for its shipmentcontainer. The
                        ' shipping line, terminal and vessel get id 0 and only a name from the
                        ' row.
                        Dim selectRecord As package = New package(dataReader.Item("packageid"),
                                                                 New norrarix(dataReader.Item("norrarixid"),
                                                                                 New client(dataReader.Item("clientid"), dataReader.Item("clientname"), dataReader.Item("clientaddress"), dataReader.Item("clientcity"), "", dataReader.Item("clientemail"), dataReader.Item("clientphone")),
                                                                                 "", New OceanMaster(dataReader.Item("OceanMasterId"), dataReader.Item("ETA"), dataReader.Item("Voyage"), dataReader.Item("NoOfUnits"), dataReader.Item("BillOfLading"), dataReader.Item("BookingNumber"), dataReader.Item("SailingDate"),
                                                                                                                  New port(dataReader.Item("loadingportid"), dataReader.Item("loadingport")),
                                                                                                                  New port(dataReader.Item("PortOfDischargeId"), dataReader.Item("dischargeport")),
                                                                                                                  New shippingline(0, dataReader.Item("ShippinglineName")),
                                                                                                                  Nothing, dataReader.Item("GrossWeight"), dataReader.Item("volume"), Nothing, Nothing, IIf(dataReader.Item("Status") Is DBNull.Value, " ", dataReader.Item("Status")),
                                                                                                                  New terminal(0, dataReader.Item("loadingterminalName")), New vessel(0, dataReader.Item("vesselName")),
                                                                                                                  dataReader.Item("ContainerNumber"), Nothing, Nothing, dataReader.Item("Direction"), dataReader.Item("sealnumber"), Nothing, dataReader.Item("cepsrotation"), Nothing, Nothing, Nothing,
                                                                                                                  dataReader.Item("jobNumber"), dataReader.Item("JobType"), dataReader.Item("BoxFileNo"), Nothing, "", dataReader.Item("ContainerMix"), 0, 0, 0, False, 0, 0, CBool(dataReader.Item("Airfreight")), 0, 0, Nothing, False,
                                                                                                                  New shipmentcontainer(dataReader.Item("ContainerID"), Nothing, dataReader.Item("ContainerNumber"), "", Nothing, dataReader.Item("ContainerType"), "", dataReader.Item("ContainerStatus"), Nothing, Nothing,
                                                                                                                                  New LogBook(dataReader.Item("LogID"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing,
                                                                                                                                              True, "", Nothing, "", False, Nothing, Nothing, Nothing, Nothing, "", 1, Nothing),
                                                                                                                                  New booking(dataReader.Item("BookingID"), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing),
                                                                                                                                  False, 0, New yardContainer(0, Nothing, Nothing, Nothing, Nothing, Nothing, dataReader.Item("ExpectedDateOut"), Nothing, New yard(dataReader.Item("YardID"), dataReader.Item("YardName")), Nothing, "", Nothing, Nothing)),
                                                                                                                  "", 7),
                                                                                 dataReader.Item("HouseBillOfLading"), Nothing, Nothing, "", dataReader.Item("TrackingStatus"), Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, dataReader.Item("JobDescription"), Nothing, 1, 0, 0, 0, 0, "", "", "",
                                                                                 dataReader.Item("Critical"), Nothing, dataReader.Item("logDate"), Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing,
                                                                                 dataReader.Item("housestatus"), "", "", "", "", Nothing),
                                                                 Nothing, dataReader.Item("description"),
                                                                 IIf(dataReader.Item("packagetype") Is DBNull.Value, "", dataReader.Item("packagetype")), "",
                                                                 IIf(dataReader.Item("NoOfPkgs") Is DBNull.Value, 0, dataReader.Item("NoOfPkgs")), "", "", Nothing, "", Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, 0, 0, 0, Nothing, "", 0)
                        alist.Add(selectRecord)
                    End While
                    ' The reader is closed before returning so that Finally can close the
                    ' connection. Finally still runs after Return alist, and by then the list is
                    ' fully built.
                    dataReader.Close()
                    Return alist
                End With
            End If
        Catch ex As Exception
        Finally
            ' The Nothing check covers a throw from connect() before .Connection was assigned.
            If _cmd.Connection IsNot Nothing Then _cmd.Connection.Close()
            _cmd.Dispose()
        End Try
        ' Reached only when connect() returns False or the empty Catch has swallowed an exception.
        Return Nothing
    End Function
End Class
