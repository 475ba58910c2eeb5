' Three loaders run a stored procedure on the shared connection _cn and turn each result row into
' a package, with its nested norrarix, OceanMaster, client and tracking objects built from named
' columns and fixed placeholders for everything else. Each loader calls connect() first, attaches
' _cn to a new command, reads all rows, closes the reader, and lets Finally close _cn and dispose
' the command. selectClientPackagesCCVR accepts a procedure and parameters and fills the
' document-tracking stages. The delay loader adds delay reasons, and the demurrage loader adds
' paid dates, container counts and free days. On failure each returns Nothing, and the last two
' also show a message box.
Imports MySql.Data.MySqlClient

Partial Public Class package

    ''' <summary>
    ''' Loads every row returned by the selectCCVRItems stored procedure as a package. A successful
    ''' call returns an ArrayList with one package per row, in the order the procedure returns them.
    ''' When the procedure returns no rows, the list is empty rather than Nothing. The method
    ''' returns Nothing when connect() returns False or when anything inside the Try throws. Callers
    ''' must therefore test for Nothing before looping. The ArrayList is untyped, so every element
    ''' has to be cast back to package.
    ''' </summary>
    Public Function selectClientPackagesCCVR(Optional ByVal procedure As String = "selectCCVRItems", Optional ByVal parameters() As MySqlParameter = Nothing) As ArrayList
        ' Only ExecuteReader assigns the reader, inside the With block. The Finally block refers
        ' to the command and its connection but never to the reader. The reader is closed
        ' explicitly only on the path that finishes the loop.
        Dim myReader As MySqlDataReader
        ' Created before the Try so the Finally block can reach it on every exit path.
        Dim cmd As New MySqlCommand

        ' The Catch below is empty. Any failure therefore ends the method at Return Nothing
        ' instead of raising an exception: a database error, a column name the procedure does not
        ' return, or a DBNull handed to a constructor that rejects it. Rows already added to the
        ' list are discarded with it, so one bad row hides every good one.
        Try
            ' When connect() returns False, no command is run. The method then reaches Return
            ' Nothing after the Finally block has run.
            If connect() Then

                ' The With block holds the whole success path, including Return result. A caller
                ' receives a list only by leaving the method through that Return. A caller that
                ' passes another procedure name reuses the mapping below unchanged, so that
                ' procedure's result set has to carry every column read in the loop, under the
                ' same names.
                With cmd
                    ' This is the same object as the class-level _cn, not a copy. Closing
                    ' cmd.Connection in the Finally therefore closes _cn itself, and any later
                    ' command on _cn needs it reopened first.
                    .Connection = _cn
                    ' With StoredProcedure, CommandText must be the bare procedure name. No
                    ' parameters are added unless the caller passes some for its procedure.
                    .CommandType = CommandType.StoredProcedure
                    ' Every column name read in the loop must exist in this procedure's result
                    ' set. The reader's name indexer throws IndexOutOfRangeException for an
                    ' unknown name, and the empty Catch turns that into a Nothing result with no
                    ' visible error. Renaming or dropping a column in the procedure must be
                    ' matched here.
                    .CommandText = procedure
                    ' With the Optional default of Nothing, the command carries no parameters and
                    ' the procedure is called with none. Caller-supplied MySqlParameter objects
                    ' are attached to this command as they are, so their names must match the
                    ' procedure's declared parameters. The command that holds them is disposed in
                    ' the Finally when the method returns.
                    If parameters IsNot Nothing Then .Parameters.AddRange(parameters)

                    ' _cn stays occupied by this reader until it is closed. No other command may
                    ' run on _cn while the loop is reading.
                    myReader = .ExecuteReader

                    ' Declared after the procedure has run, so a returned list is never Nothing.
                    ' Only the failure paths produce Nothing.
                    Dim result As New ArrayList()
                    ' Each reader value is an Object. Any conversion to a constructor's parameter
                    ' type happens at the constructor call. A value that cannot be converted
                    ' therefore fails inside the loop and is handled by the Catch, which drops the
                    ' partly built list.
                    Dim l As package

                    ' One package is built per row, with no de-duplication. A package the
                    ' procedure returns twice appears twice in the list.
                    Do While myReader.Read
                        ' Only these columns are null-guarded: Status becomes a single space
                        ' rather than an empty string; containertype, packagetype and Category
                        ' become empty; NoOfPkgs becomes 0; rotationdate becomes today's date at
                        ' midnight; and the three demurrage-paid columns become Nothing. For
                        ' example, a row whose rotationdate is NULL carries the date of the day it
                        ' was read, so reads on two different days differ. IIf evaluates both
                        ' branches, which does no harm here because reading a DBNull column does
                        ' not throw. The client is built twice from the same columns, once for the
                        ' norrarix and once for the package, so the two are separate objects.
                        l = New package(myReader("packageid"), _
                                        New norrarix((myReader("norrarixid")), _
                                                      New client(myReader("clientid"), myReader("clientname")), _
                                                      "", _
                                                      New OceanMaster(myReader("OceanMasterId"), _
                                                                     myReader("ETA"), _
                                                                     myReader("Voyage"), _
                                                                     myReader("NoOfUnits"), _
                                                                     myReader("BillOfLading"), _
                                                                     myReader("BookingNumber"), _
                                                                     myReader("SailingDate"), _
                                                                     New port((myReader("loadingportid")), _
                                                                             myReader("loadingport"), _
                                                                             "", _
                                                                             "", _
                                                                             ""), _
                                                                     New port((myReader("PortOfDischargeId")), _
                                                                             myReader("dischargeport"), _
                                                                             "", _
                                                                             "", _
                                                                             ""), _
                                                                     New shippingline(0, _
                                                                                      myReader("ShippinglineName"), _
                                                                                      "", _
                                                                                      "", _
                                                                                      "", _
                                                                                      "", _
                                                                                      "", _
                                                                                      "", _
                                                                                      "", _
                                                                                      "", _
                                                                                      Nothing, _
                                                                                      12, _
                                                                                      0), _
                                                                     New shippingagent(0, _
                                                                                    myReader("destshipsagname"), _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    ""), _
                                                                     myReader("GrossWeight"), _
                                                                     myReader("volume"), _
                                                                     New shippingagent(0, _
                                                                                    myReader("Shipper"), _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    ""), _
                                                                     New shippingagent(0, _
                                                                                    myReader("dshippingagentname"), _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    ""), _
                                                                     IIf(myReader("Status") Is DBNull.Value, " ", myReader("Status")), _
                                                                     New terminal(0, _
                                                                                  myReader("loadingterminalName"), _
                                                                                  Nothing, _
                                                                                  ""), _
                                                                     New vessel(0, _
                                                                                 myReader("vesselName"), _
                                                                                 Nothing, _
                                                                                "", _
                                                                                "", _
                                                                                "", _
                                                                                "", _
                                                                                ""), _
                                                                     myReader("ContainerNumber"), _
                                                                     New User(0, _
                                                                                myReader("masteruser"), _
                                                                                "", _
                                                                                "", _
                                                                                "", _
                                                                                Nothing, _
                                                                                "", _
                                                                                True, _
                                                                                True, _
                                                                                True, _
                                                                                True, _
                                                                                True, _
                                                                                True, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                True, _
                                                                                True, _
                                                                                False, _
                                                                                True, _
                                                                                True, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False), _
                                                                     myReader("masterStamp"), _
                                                                     myReader("Direction"), _
                                                                     myReader("sealnumber"), _
                                                                     New containertype(0, _
                                                                                      myReader("containertypename"), _
                                                                                      "", _
                                                                                      IIf(myReader("containertype") Is DBNull.Value, "", myReader("containertype"))), _
                                                                     myReader("cepsrotation"), _
                                                                     Nothing, _
                                                                     New terminal(0, _
                                                                                 myReader("dischargeterminalname"), _
                                                                                 Nothing, _
                                                                                 ""), _
                                                                     IIf(myReader("rotationdate") Is DBNull.Value, Now.Date, myReader("rotationdate")), _
                                                                           myReader("jobNumber"), _
                                                                     myReader("JobType"), _
                                                                     myReader("BoxFileNo"), _
                                                                     Nothing, _
                                                                     myReader("DeclarationNumber"), _
                                                                     myReader("ContainerMix"), _
                                                                     0, _
                                                                     0, _
                                                                     0, _
                                                                     False, _
                                                                     0, _
                                                                     0, _
                                                                     False, _
                                                                     0, _
                                                                     0, _
                                                                     Nothing, _
                                                                     False, _
                                                                     Nothing, _
                                                                     "", _
                                                                     7), _
                                        myReader("HouseBillOfLading"), _
                                        0, _
                                        0, _
                                        "", _
                                        myReader("TrackingStatus"), _
                                        Nothing, _
                                        Nothing, _
                                        False, _
                                        False, _
                                        myReader("ContainerStatus"), _
                                        New trackingidf("", _
                                                         "", _
                                                         Nothing, _
                                                         Nothing, _
                                                         myReader("idfdatesubmitted"), _
                                                         myReader("IDFRemarks"), _
                                                         False, _
                                                         Nothing, _
                                                         True, _
                                                         Nothing, _
                                                         Nothing, _
                                                         Nothing), _
                                        New trackingfcvr("", _
                                                         Nothing, _
                                                         myReader("datereceived"), _
                                                         Nothing, _
                                                         myReader("CCVRRemarks"), _
                                                         "", _
                                                         myReader("CCVRStatus"), _
                                                         False, _
                                                         "", _
                                                         Nothing, _
                                                         Nothing, _
                                                         Nothing, _
                                                         Nothing, _
                                                         Nothing, _
                                                         Nothing, _
                                                         False), _
                                            New trackingboe(pdatedutypaid:=myReader("DutyPaidDate")), _
                                            New trackingcompliance(pscan:=myReader("ComplianceScan"), pDeliveryOrderRequested:=myReader("DeliveryOrderRequested")), _
                                            New trackingrelease(pdelivered:=myReader("HouseDelivered"), pdatedelivered:=myReader("HouseDateDelivered"), pDelDemurragePaidDate:=IIf(myReader("DelDemurragePaid") Is DBNull.Value, Nothing, myReader("DelDemurragePaid"))), _
                                            True, _
                                            New trackingRelExam(pTerminalReleaseDate:=myReader("ExamTerminalRelease"), pcompliance:=New trackingcompliance(pscan:=myReader("ComplianceScan")), pExamDemurragePaidDate:=IIf(myReader("ExamDemurragePaid") Is DBNull.Value, Nothing, myReader("ExamDemurragePaid"))), _
                                            "", _
                                            Nothing, _
                                            1, _
                                            0, _
                                            0, _
                                            0, _
                                            0, _
                                            "", _
                                            "", _
                                            "", _
                                            myReader("Critical"), _
                                            Nothing, _
                                            myReader("DateDocReceived"), _
                                            Nothing, _
                                            "PREPAID", _
                                            Nothing, _
                                            New trackingshippingline(pDORelease:=myReader("LineDORelease"), pDateDemurragePaid:=IIf(myReader("LineDemurragePaid") Is DBNull.Value, Nothing, myReader("LineDemurragePaid"))), _
                                            Nothing, _
                                            "", _
                                            "", _
                                            "", _
                                            New trackingNewBLsReceived(Nothing, myReader("NewBLDateReceived"), myReader("NewBLDateFinalDocumentsReceived"), myReader("NewBLRemarks"), myReader("NewBLStatus"), myReader("NewBLDateSentForIDF")), _
                                            "", _
                                            myReader("ReferenceNumber"), _
                                            "", _
                                            "", _
                                            "", _
                                            Nothing), _
                                        New client(myReader("clientid"), _
                                             myReader("clientname"), _
                                             myReader("clientaddress"), _
                                             myReader("clientcity"), _
                                             "", _
                                             myReader("clientemail"), _
                                             myReader("clientphone"), _
                                             "", _
                                             "", _
                                             "", _
                                             0, _
                                             1, _
                                             "", _
                                             Nothing, _
                                             "", _
                                             0, _
                                             False, _
                                             "", _
                                             "", _
                                             Nothing, _
                                             0), _
                                        myReader("description"), _
                                        IIf(myReader("packagetype") Is DBNull.Value, "", myReader("packagetype")), _
                                        "", _
                                        IIf(myReader("NoOfPkgs") Is DBNull.Value, 0, myReader("NoOfPkgs")), _
                                         "", _
                                         "", _
                                         0, _
                                         "", _
                                         Nothing, _
                                        IIf(myReader("Category") Is DBNull.Value, "", myReader("Category")), _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        0, _
                                        "", _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        0, _
                                        0, _
                                        0, _
                                        0, _
                                        0, _
                                        0, _
                                        0, _
                                        0, _
                                        0, _
                                        0, _
                                        0, _
                                        Nothing, _
                                        "", _
                                        0)
                        ' l is assigned a New package on every pass, so each list entry is a
                        ' distinct object.
                        result.Add(l)
                    Loop
                    ' A MySqlConnection allows only one open reader at a time. The reader is
                    ' therefore closed here, before returning and before the Finally closes the
                    ' connection under it.
                    myReader.Close()

                    ' Returning from inside the Try still runs the Finally, so the connection is
                    ' already closed when the caller receives the list.
                    Return result
                End With
            End If

        Catch ex As Exception
        Finally
            ' Runs on every exit: after a successful Return, after a swallowed exception, and when
            ' connect() returned False. It closes _cn itself when Connection was set to that
            ' object above.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            ' Only the command is disposed. The connection is closed but not disposed, so _cn can
            ' be opened again by a later call.
            cmd.Dispose()
        End Try

        ' Reached only when connect() returned False or an exception was caught. The successful
        ' path always returns from inside the With block.
        Return Nothing

    End Function

    ''' <summary>
    ''' Loads every row returned by selectCCVRDelayItems as a package. The result follows the same
    ''' contract as selectClientPackagesCCVR: a list on success, an empty list when there are no
    ''' rows, and Nothing when connect() returns False or anything throws.
    ''' </summary>
    Public Function selectClientDelayCCVR() As ArrayList
        ' Unlike selectClientPackagesCCVR, this loader takes no arguments. The procedure name is
        ' fixed, no parameters are added, and the rows returned depend only on
        ' selectCCVRDelayItems.
        Dim myReader As MySqlDataReader
        ' Created before the Try so the Finally block can always close its connection and dispose
        ' it.
        Dim cmd As New MySqlCommand

        ' The Catch shows any failure and turns it into a Nothing result, discarding the rows read so
        ' far. This includes a column missing from the procedure and a DBNull a constructor cannot
        ' accept.
        Try
            ' When connect() returns False, no command runs, and the method falls through to
            ' Return Nothing once the Finally has run.
            If connect() Then

                ' No Parameters are added to this command, so selectCCVRDelayItems has to accept a
                ' call with no arguments. A procedure that expects arguments fails at
                ' ExecuteReader. The Catch then shows that failure and the method returns Nothing.
                With cmd
                    ' Same object as _cn, so the Finally closes the class-level connection itself.
                    .Connection = _cn
                    ' The procedure name is resolved only when ExecuteReader runs. A misspelled or
                    ' missing procedure therefore fails inside the Try, and the user sees it
                    ' through the message box rather than as an exception.
                    .CommandType = CommandType.StoredProcedure
                    ' The column names read below must match this procedure's result set exactly.
                    ' An unknown name throws, and the Catch shows the error and returns a Nothing
                    ' result.
                    .CommandText = "selectCCVRDelayItems"

                    ' _cn is occupied by this reader until it is closed below.
                    myReader = .ExecuteReader

                    ' The list is created only after ExecuteReader has returned, so it exists only
                    ' once the procedure has run. If a later row fails, the list is discarded
                    ' along with the rows already added.
                    Dim result As New ArrayList()
                    ' Compared with selectClientPackagesCCVR, this mapping leaves the norrarix
                    ' client, the container type and the IDF, BOE, compliance, release, exam,
                    ' shipping-line and new-BL tracking as Nothing. It fills the FCVR tracking
                    ' only with datereceived, and it reads DelayReason and DelayReasonUpdate into
                    ' norrarix slots that the CCVR loader fills with empty strings. The procedure
                    ' therefore needs fewer columns, but each name still read here has to be
                    ' present in its result set.
                    Dim l As package

                    ' One package per row, in the procedure's order, with no de-duplication.
                    Do While myReader.Read
                        ' Callers that walk from a package to its norrarix client or to the
                        ' unfilled tracking stages get Nothing rather than placeholder objects.
                        ' FreeDays is fixed at 7 and the shipping line id at 0, whatever the
                        ' database holds. Status, rotationdate, packagetype, NoOfPkgs and Category
                        ' keep the same guards as in the CCVR loader. Critical, DelayReason and
                        ' DelayReasonUpdate are passed on exactly as read. The extra parentheses
                        ' around norrarixid and the port ids force by-value passing only when the
                        ' argument is a variable, so around a reader value they change nothing.
                        l = New package(myReader("packageid"), _
                                        New norrarix((myReader("norrarixid")), _
                                                      Nothing, _
                                                      "", _
                                                      New OceanMaster(myReader("OceanMasterId"), _
                                                                     myReader("ETA"), _
                                                                     myReader("Voyage"), _
                                                                     myReader("NoOfUnits"), _
                                                                     myReader("BillOfLading"), _
                                                                     myReader("BookingNumber"), _
                                                                     myReader("SailingDate"), _
                                                                     New port((myReader("loadingportid")), _
                                                                             myReader("loadingport"), _
                                                                             "", _
                                                                             "", _
                                                                             ""), _
                                                                     New port((myReader("PortOfDischargeId")), _
                                                                             myReader("dischargeport"), _
                                                                             "", _
                                                                             "", _
                                                                             ""), _
                                                                     New shippingline(0, _
                                                                                      myReader("ShippinglineName"), _
                                                                                      "", _
                                                                                      "", _
                                                                                      "", _
                                                                                      "", _
                                                                                      "", _
                                                                                      "", _
                                                                                      "", _
                                                                                      "", _
                                                                                      Nothing, _
                                                                                      12, _
                                                                                      0), _
                                                                     New shippingagent(0, _
                                                                                    myReader("destshipsagname"), _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    ""), _
                                                                     myReader("GrossWeight"), _
                                                                     myReader("volume"), _
                                                                     New shippingagent(0, _
                                                                                    myReader("Shipper"), _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    ""), _
                                                                     New shippingagent(0, _
                                                                                    myReader("dshippingagentname"), _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    ""), _
                                                                     IIf(myReader("Status") Is DBNull.Value, " ", myReader("Status")), _
                                                                     New terminal(0, _
                                                                                  myReader("loadingterminalName"), _
                                                                                  Nothing, _
                                                                                  ""), _
                                                                     New vessel(0, _
                                                                                 myReader("vesselName"), _
                                                                                 Nothing, _
                                                                                "", _
                                                                                "", _
                                                                                "", _
                                                                                "", _
                                                                                ""), _
                                                                     myReader("ContainerNumber"), _
                                                                     New User(0, _
                                                                                myReader("masteruser"), _
                                                                                "", _
                                                                                "", _
                                                                                "", _
                                                                                Nothing, _
                                                                                "", _
                                                                                True, _
                                                                                True, _
                                                                                True, _
                                                                                True, _
                                                                                True, _
                                                                                True, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                True, _
                                                                                True, _
                                                                                False, _
                                                                                True, _
                                                                                True, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False), _
                                                                     myReader("masterStamp"), _
                                                                     myReader("Direction"), _
                                                                     myReader("sealnumber"), _
                                                                     Nothing, _
                                                                     myReader("cepsrotation"), _
                                                                     Nothing, _
                                                                     New terminal(0, _
                                                                                 myReader("dischargeterminalname"), _
                                                                                 Nothing, _
                                                                                 ""), _
                                                                     IIf(myReader("rotationdate") Is DBNull.Value, Now.Date, myReader("rotationdate")), _
                                                                           myReader("jobNumber"), _
                                                                     myReader("JobType"), _
                                                                     myReader("BoxFileNo"), _
                                                                     Nothing, _
                                                                     myReader("DeclarationNumber"), _
                                                                     myReader("ContainerMix"), _
                                                                     0, _
                                                                     0, _
                                                                     0, _
                                                                     False, _
                                                                     0, _
                                                                     0, _
                                                                     False, _
                                                                     0, _
                                                                     0, _
                                                                     Nothing, _
                                                                     False, _
                                                                     Nothing, _
                                                                     "", _
                                                                     7), _
                                        myReader("HouseBillOfLading"), _
                                        0, _
                                        0, _
                                        "", _
                                        myReader("TrackingStatus"), _
                                        Nothing, _
                                        Nothing, _
                                        False, _
                                        False, _
                                        myReader("ContainerStatus"), _
                                        Nothing, _
                                        New trackingfcvr("", _
                                                        Nothing, _
                                                         myReader("datereceived"), _
                                                         Nothing, _
                                                        "", _
                                                        "", _
                                                        "", _
                                                        False, _
                                                        "", _
                                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                             False), _
                                            Nothing, _
                                            Nothing, _
                                            Nothing, _
                                            True, _
                                            Nothing, _
                                            "", _
                                            Nothing, _
                                            1, _
                                            0, _
                                            0, _
                                            0, _
                                            0, _
                                            "", _
                                            "", _
                                            "", _
                                            myReader("Critical"), _
                                            Nothing, _
                                            Nothing, _
                                            Nothing, _
                                            "PREPAID", _
                                            Nothing, _
                                            Nothing, _
                                            Nothing, _
                                            "", _
                                            myReader("DelayReason"), _
                                            myReader("DelayReasonUpdate"), _
                                            Nothing, _
                                            "", _
                                            "", _
                                            "", _
                                            "", _
                                            "", _
                                            Nothing), _
                                        New client(myReader("clientid"), _
                                             myReader("clientname"), _
                                             myReader("clientaddress"), _
                                             myReader("clientcity"), _
                                             "", _
                                             myReader("clientemail"), _
                                             myReader("clientphone"), _
                                             "", _
                                             "", _
                                             "", _
                                             0, _
                                             1, _
                                             "", _
                                             Nothing, _
                                             "", _
                                             0, _
                                             False, _
                                             "", _
                                             "", _
                                             Nothing, _
                                             0), _
                                        myReader("description"), _
                                        IIf(myReader("packagetype") Is DBNull.Value, "", myReader("packagetype")), _
                                        "", _
                                        IIf(myReader("NoOfPkgs") Is DBNull.Value, 0, myReader("NoOfPkgs")), _
                                         "", _
                                         "", _
                                         0, _
                                         "", _
                                         Nothing, _
                                        IIf(myReader("Category") Is DBNull.Value, "", myReader("Category")), _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        0, _
                                        "", _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        0, _
                                        0, _
                                        0, _
                                        0, _
                                        0, _
                                        0, _
                                        0, _
                                        0, _
                                        0, _
                                        0, _
                                        0, _
                                        Nothing, _
                                        "", _
                                        0)
                        ' l is reassigned with New each pass, so each list entry is a separate
                        ' object.
                        result.Add(l)
                    Loop
                    ' Closed before returning, because _cn cannot run anything else while a reader
                    ' is open on it.
                    myReader.Close()

                    ' The Finally still runs after this Return, so the connection is closed before
                    ' the caller sees the list.
                    Return result
                End With
            End If

        Catch ex As Exception
            ' The Catch runs completely before the Finally. While the modal box waits to be
            ' dismissed, the reader and _cn therefore stay open and the command is not yet
            ' disposed. Only ex.Message is shown, and the exception is not rethrown, so the caller
            ' sees nothing but the Nothing result.
            MsgBox(ex.Message)
        Finally
            ' Runs on every exit path and closes _cn itself, since the command holds that same
            ' object.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            ' Disposes only the command. _cn is closed but left reusable for the next call.
            cmd.Dispose()
        End Try

        ' Reached only when connect() returned False or an exception was caught and shown.
        Return Nothing

    End Function

    ''' <summary>
    ''' Loads every row returned by selectDemurrageShipment as a package. The result follows the
    ''' same contract as the other loaders: a list on success, an empty list for no rows, and
    ''' Nothing when connect() returns False or any step throws.
    ''' </summary>
    Public Function selectDemurrageShipment() As ArrayList
        ' Same lifetime as in the other loaders: the reader is assigned inside the With block and
        ' is closed explicitly only after the loop completes.
        Dim myReader As MySqlDataReader
        ' Created before the Try so the Finally can reach it on every exit path.
        Dim cmd As New MySqlCommand

        ' The Catch shows every failure and converts it into a Nothing result, dropping any rows already
        ' built. This loader reads more unchecked columns than the others, so it has more ways to
        ' fail.
        Try
            ' When connect() returns False, nothing is queried, and the method ends at Return
            ' Nothing after the Finally.
            If connect() Then

                ' Of the three loaders, only this one reads ShippinglineID, T20FT, F40FT, CAR_LCL
                ' and FreeDays from the row; the others pass 0 or 7 for these. A change to those
                ' columns in the procedure therefore affects only this mapping.
                With cmd
                    ' Same object as _cn, so the Finally closes the shared connection itself.
                    .Connection = _cn
                    ' No parameters are added, so selectDemurrageShipment has to accept a call
                    ' with no arguments, and the rows returned depend only on the procedure.
                    .CommandType = CommandType.StoredProcedure
                    ' Every column read below must exist in this procedure's result set under
                    ' exactly that spelling, including DelDemurageDatePaid. An unknown name
                    ' throws, and the Catch shows the error and returns Nothing.
                    .CommandText = "selectDemurrageShipment"

                    ' _cn is occupied by this reader until it is closed below.
                    myReader = .ExecuteReader

                    ' When the procedure returns no rows, the first Read returns False and this
                    ' empty list is returned. Callers have to tell that case apart from the
                    ' Nothing returned on failure.
                    Dim result As New ArrayList()
                    ' The release, exam and shipping-line tracking objects below are built with
                    ' positional arguments, whereas the CCVR loader uses named arguments.
                    ' DelDemurageDatePaid is the 24th of 26 arguments to trackingrelease,
                    ' ExamDemurrageDatePaid the 20th of 23 to trackingRelExam, and
                    ' DemurrageDatePaid the 9th of 19 to trackingshippingline. Any change to the
                    ' parameter order of those constructors has to be repeated here. Otherwise the
                    ' dates land in other fields wherever the types still convert.
                    Dim l As package

                    ' One package per row, in the procedure's order, with no de-duplication.
                    Do While myReader.Read
                        ' Unlike the CCVR loader, this mapping does not guard the three
                        ' demurrage-paid dates. A NULL reaches its constructor as DBNull.Value and
                        ' succeeds only if that constructor accepts it. DateCleared fills the
                        ' norrarix slot that the CCVR loader leaves as Nothing, and FreeDays
                        ' replaces the fixed 7. Status, rotationdate, packagetype, NoOfPkgs and
                        ' Category keep their guards, so a NULL Status still becomes a single
                        ' space. As in the other loaders, placeofdelivery, placeofreceipt and the
                        ' package weight are fixed as empty or 0 and are not read from the row.
                        l = New package(myReader("packageid"), _
                                        New norrarix((myReader("norrarixid")), _
                                                      Nothing, _
                                                      "", _
                                                      New OceanMaster(myReader("OceanMasterId"), _
                                                                     myReader("ETA"), _
                                                                     myReader("Voyage"), _
                                                                     myReader("NoOfUnits"), _
                                                                     myReader("BillOfLading"), _
                                                                     myReader("BookingNumber"), _
                                                                     myReader("SailingDate"), _
                                                                     New port((myReader("loadingportid")), _
                                                                             myReader("loadingport"), _
                                                                             "", _
                                                                             "", _
                                                                             ""), _
                                                                     New port((myReader("PortOfDischargeId")), _
                                                                             myReader("dischargeport"), _
                                                                             "", _
                                                                             "", _
                                                                             ""), _
                                                                     New shippingline((myReader("ShippinglineID")), _
                                                                                      myReader("ShippinglineName"), _
                                                                                      "", _
                                                                                      "", _
                                                                                      "", _
                                                                                      "", _
                                                                                      "", _
                                                                                      "", _
                                                                                      "", _
                                                                                      "", _
                                                                                      Nothing, _
                                                                                      12, _
                                                                                      0), _
                                                                     New shippingagent(0, _
                                                                                    myReader("destshipsagname"), _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    ""), _
                                                                     myReader("GrossWeight"), _
                                                                     myReader("volume"), _
                                                                     New shippingagent(0, _
                                                                                    myReader("Shipper"), _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    ""), _
                                                                     New shippingagent(0, _
                                                                                    myReader("dshippingagentname"), _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    "", _
                                                                                    ""), _
                                                                     IIf(myReader("Status") Is DBNull.Value, " ", myReader("Status")), _
                                                                     New terminal(0, _
                                                                                  myReader("loadingterminalName"), _
                                                                                  Nothing, _
                                                                                  ""), _
                                                                     New vessel(0, _
                                                                                 myReader("vesselName"), _
                                                                                 Nothing, _
                                                                                "", _
                                                                                "", _
                                                                                "", _
                                                                                "", _
                                                                                ""), _
                                                                     myReader("ContainerNumber"), _
                                                                     New User(0, _
                                                                                myReader("masteruser"), _
                                                                                "", _
                                                                                "", _
                                                                                "", _
                                                                                Nothing, _
                                                                                "", _
                                                                                True, _
                                                                                True, _
                                                                                True, _
                                                                                True, _
                                                                                True, _
                                                                                True, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                True, _
                                                                                True, _
                                                                                False, _
                                                                                True, _
                                                                                True, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False, _
                                                                                False), _
                                                                     myReader("masterStamp"), _
                                                                     myReader("Direction"), _
                                                                     myReader("sealnumber"), _
                                                                     Nothing, _
                                                                     myReader("cepsrotation"), _
                                                                     Nothing, _
                                                                     New terminal(0, _
                                                                                 myReader("dischargeterminalname"), _
                                                                                 Nothing, _
                                                                                 ""), _
                                                                     IIf(myReader("rotationdate") Is DBNull.Value, Now.Date, myReader("rotationdate")), _
                                                                           myReader("jobNumber"), _
                                                                     myReader("JobType"), _
                                                                     myReader("BoxFileNo"), _
                                                                     Nothing, _
                                                                     myReader("DeclarationNumber"), _
                                                                     myReader("ContainerMix"), _
                                                                     myReader("T20FT"), _
                                                                     myReader("F40FT"), _
                                                                     myReader("CAR_LCL"), _
                                                                     False, _
                                                                     0, _
                                                                     0, _
                                                                     False, _
                                                                     0, _
                                                                     0, _
                                                                     Nothing, _
                                                                     False, _
                                                                     Nothing, _
                                                                     "", _
                                                                     myReader("FreeDays")), _
                                        myReader("HouseBillOfLading"), _
                                        0, _
                                        0, _
                                        "", _
                                        myReader("TrackingStatus"), _
                                        Nothing, _
                                        Nothing, _
                                        False, _
                                        False, _
                                        myReader("ContainerStatus"), _
                                        Nothing, _
                                        New trackingfcvr("", _
                                                        Nothing, _
                                                         myReader("datereceived"), _
                                                         Nothing, _
                                                        "", _
                                                        "", _
                                                        "", _
                                                        False, _
                                                        "", _
                                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                             False), _
                                            Nothing, _
                                            Nothing, _
                               New trackingrelease(Nothing, _
                                     False, _
                                     Nothing, _
                                     Nothing, _
                                     False, _
                                     Nothing, _
                                     "", _
                                     False, _
                                     Nothing, _
                                     False, _
                                     False, _
                                     False, _
                                     "", _
                                     "", _
                                     "", _
                                     False, _
                                     Nothing, _
                                     Nothing, _
                                     "", _
                                     Nothing, _
                                     0, _
                                     0, _
                                     0, _
                                     myReader("DelDemurageDatePaid"), _
                                     "", _
                                     Nothing), _
                                            True, _
                                            New trackingRelExam(Nothing, _
                                                                Nothing, _
                                                                Nothing, _
                                                                Nothing, _
                                                                Nothing, _
                                                                Nothing, _
                                                                "", _
                                                                Nothing, _
                                                                False, _
                                                                Nothing, _
                                                                Nothing, _
                                                                0, _
                                                                0, _
                                                                Nothing, _
                                                                Nothing, _
                                                                "", _
                                                                0, _
                                                                0, _
                                                                0, _
                                                                myReader("ExamDemurrageDatePaid"), _
                                                                "", _
                                                                False, _
                                                                ""), _
                                            "", _
                                            Nothing, _
                                            1, _
                                            0, _
                                            0, _
                                            0, _
                                            0, _
                                            "", _
                                            "", _
                                            "", _
                                            myReader("Critical"), _
                                            Nothing, _
                                            Nothing, _
                                            Nothing, _
                                            "PREPAID", _
                                            Nothing, _
                                            New trackingshippingline(Nothing, _
                                                                     Nothing, _
                                                                     False, _
                                                                     False, _
                                                                     Nothing, _
                                                                     "", _
                                                                     0, _
                                                                     False, _
                                        myReader("DemurrageDatePaid"), _
                                                                     Nothing, _
                                                                     0, _
                                                                     Nothing, _
                                                                     Nothing, _
                                                                     Nothing, _
                                                                     "", _
                                                                     False, _
                                                                     "", _
                                                                     0, _
                                                                     0), _
                                            myReader("DateCleared"), _
                                            "", _
                                            "", _
                                            "", _
                                            Nothing, _
                                            "", _
                                  "", _
                                  "", _
                                  "", _
                                  "", _
                                            Nothing), _
                                        New client(myReader("clientid"), _
                                             myReader("clientname"), _
                                             myReader("clientaddress"), _
                                             myReader("clientcity"), _
                                             "", _
                                             myReader("clientemail"), _
                                             myReader("clientphone"), _
                                             "", _
                                             "", _
                                             "", _
                                             0, _
                                             1, _
                                             "", _
                                             Nothing, _
                                             "", _
                                             0, _
                                             False, _
                                             "", _
                                             "", _
                                             Nothing, _
                                             0), _
                                        myReader("description"), _
                                        IIf(myReader("packagetype") Is DBNull.Value, "", myReader("packagetype")), _
                                        "", _
                                        IIf(myReader("NoOfPkgs") Is DBNull.Value, 0, myReader("NoOfPkgs")), _
                                         "", _
                                         "", _
                                         0, _
                                         "", _
                                         Nothing, _
                                        IIf(myReader("Category") Is DBNull.Value, "", myReader("Category")), _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        0, _
                                        "", _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        Nothing, _
                                        0, _
                                        0, _
                                        0, _
                                        0, _
                                        0, _
                                        0, _
                                        0, _
                                        0, _
                                        0, _
                                        0, _
                                        0, _
                                        Nothing, _
                                        "", _
                                        0)
                        ' Each pass adds a freshly constructed package, so no two entries share an
                        ' object.
                        result.Add(l)
                    Loop
                    ' Closed before returning, because a MySqlConnection cannot run another
                    ' command while this reader is open.
                    myReader.Close()

                    ' The Finally still runs after this Return, so _cn is closed before the caller
                    ' receives the list.
                    Return result
                End With
            End If

        Catch ex As Exception
            ' The Catch runs before the Finally, so _cn stays open until the modal box is
            ' dismissed. Failures reported here include a DBNull in an unguarded demurrage date
            ' that its constructor rejects. The whole list is then dropped and the method returns
            ' Nothing.
            MsgBox(ex.Message)
        Finally
            ' Runs on every exit path and closes _cn itself, since the command holds that same
            ' object.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            ' Only the command is disposed. The connection is closed but stays usable for the next
            ' call.
            cmd.Dispose()
        End Try

        ' Reached only when connect() returned False or an exception was caught and shown.
        Return Nothing

    End Function

End Class
