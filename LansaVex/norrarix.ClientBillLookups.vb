' Runs client and house bill lookups through MySQL stored procedures and turns each result row
' into a partly filled norrarix. Each lookup needs connect() to succeed. It then binds a command
' to the shared connection _cn with one named parameter, reads rows into a new ArrayList and
' closes the reader before returning the list. Any exception shows a message box and yields
' Nothing, and a Finally block closes _cn and disposes the command on every path. The lookups
' differ in the procedure they call, the parameter they bind and which columns reach the
' constructors.
Partial Public Class norrarix
    ''' <summary>
    ''' Every lookup in this class returns an untyped ArrayList, so callers must cast each item to
    ''' norrarix. The items are only partly filled: fields the procedure does not return are set
    ''' to empty strings, zeros or Nothing.
    ''' </summary>
    Public Function selectClientBillMBL(masterBL As String) As ArrayList
        ' The command is created before the Try so that the Finally block can always dispose it.
        ' Its Connection stays Nothing until connect() succeeds, and that is what the guard in
        ' Finally tests.
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            ' When connect() returns False nothing runs and control leaves the Try without a
            ' Return, so the function yields Nothing, the same value a caller gets after an
            ' exception. An empty result set instead gives an empty list.
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientbillMasterBL"
                    ' The bill number is bound as a named parameter rather than spliced into
                    ' CommandText, so a value containing quotes reaches the procedure unchanged.
                    .Parameters.AddWithValue("pmasterBL", masterBL)
                    Dim mylist As New ArrayList
                    Dim dr As MySql.Data.MySqlClient.MySqlDataReader
                    ' ExecuteReader runs the procedure here. An unknown procedure or a parameter
                    ' it does not accept throws at this point and is handled by the Catch below.
                    dr = .ExecuteReader()
                    ' Each Read advances one row and every row becomes its own norrarix, so
                    ' duplicate rows from the procedure give duplicate entries in the list.
                    While dr.Read
                        ' Constructor arguments are positional, so adding or reordering a
                        ' parameter in norrarix, client, OceanMaster or User shifts every
                        ' literal here and in the other lookups. Only weight and volume are
                        ' null-guarded, with NULL read as 0; every other column goes in exactly as
                        ' read. Unlike the other lookups, this one fills the client email and
                        ' builds a consignee from ConsignedToId and ConsigneeName. The result set
                        ' must also carry Description, ContainerMix, 20FT and 40FT.
                        Dim List As New norrarix(dr("norrarixid"), New client(dr("clientid"), dr("clientname"), "", "", "", dr("clientemail"), "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), dr("notify"), New OceanMaster(dr("oceanmasterid"), Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, dr("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", dr("ContainerMix"), dr("20FT"), dr("40FT"), 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), dr("HouseBillOfLading"), IIf(dr("weight") Is DBNull.Value, 0, dr("weight")), IIf(dr("volume") Is DBNull.Value, 0, dr("volume")), dr("Description"), dr("trackingstatus"), New User(dr("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", New client(dr("ConsignedToId"), dr("ConsigneeName"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0))
                        ' If a row fails during construction, for example through a missing column
                        ' or a NULL the constructor cannot take, the loop exits by exception and
                        ' the rows already added are discarded along with the list.
                        mylist.Add(List)
                    End While
                    ' The reader is closed before returning so the connection has no open reader
                    ' left on it. On an exception this line is skipped and only the close in
                    ' Finally runs.
                    dr.Close()
                    Return mylist
                End With
            End If
        Catch ex As Exception

            ' The error is shown to the user here instead of being rethrown, so callers cannot
            ' tell an error from a failed connect(). They must test the result for Nothing before
            ' casting any items.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            ' This runs on success and failure alike, so no lookup leaves _cn open. When connect()
            ' failed before Connection was assigned, the guard skips the close.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Follows the same flow as selectClientBillMBL but is keyed by the integer ocean master id.
    ''' The client email is left empty and no consignee is built.
    ''' </summary>
    Public Function selectClientBillMBLID(masterBLID As Integer) As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientbillMasterBLID"
                    ' The parameter name pOceanmasterID differs from the argument name, and the
                    ' procedure sees only the name given here.
                    .Parameters.AddWithValue("pOceanmasterID", masterBLID)
                    Dim mylist As New ArrayList
                    Dim dr As MySql.Data.MySqlClient.MySqlDataReader
                    dr = .ExecuteReader()
                    While dr.Read
                        ' The fifth OceanMaster argument takes dr("BillofLading") here, where the
                        ' master BL lookup passes an empty string. ContainerMix, 20FT and 40FT are
                        ' read as in that lookup. A row with weight NULL and volume 3.5 gives
                        ' weight 0 and volume 3.5.
                        Dim List As New norrarix(dr("norrarixid"), New client(dr("clientid"), dr("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), dr("notify"), New OceanMaster(dr("oceanmasterid"), Nothing, "", 0, dr("BillofLading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, dr("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", dr("ContainerMix"), dr("20FT"), dr("40FT"), 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), dr("HouseBillOfLading"), IIf(dr("weight") Is DBNull.Value, 0, dr("weight")), IIf(dr("volume") Is DBNull.Value, 0, dr("volume")), dr("Description"), dr("trackingstatus"), New User(dr("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        mylist.Add(List)
                    End While
                    dr.Close()
                    Return mylist
                End With
            End If
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Looks up bills by declaration number. The argument is named masterBL but is bound to
    ''' pDeclarationNumber.
    ''' </summary>
    Public Function selectClientDeclarationNumber(masterBL As String) As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientDeclarationNumber"
                    .Parameters.AddWithValue("pDeclarationNumber", masterBL)
                    Dim mylist As New ArrayList
                    Dim dr As MySql.Data.MySqlClient.MySqlDataReader
                    dr = .ExecuteReader()
                    While dr.Read
                        ' Reads notes in the slot where the bill lookups read Description. It
                        ' passes an empty string and zeros for ContainerMix, 20FT and 40FT, so
                        ' container counts in these results are always 0, and no consignee is
                        ' built.
                        Dim List As New norrarix(dr("norrarixid"), New client(dr("clientid"), dr("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), dr("notify"), New OceanMaster(dr("oceanmasterid"), Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, dr("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), dr("HouseBillOfLading"), IIf(dr("weight") Is DBNull.Value, 0, dr("weight")), IIf(dr("volume") Is DBNull.Value, 0, dr("volume")), dr("notes"), dr("trackingstatus"), New User(dr("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        mylist.Add(List)
                    End While
                    dr.Close()
                    Return mylist
                End With
            End If
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Finds bills by container number through selectclientbillContainernumber1. It is the only
    ''' lookup here that gives the consignee a number.
    ''' </summary>
    Public Function selectClientBillContainer(cont As String) As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientbillContainernumber1"
                    .Parameters.AddWithValue("pcontainernumber", cont)
                    Dim mylist As New ArrayList
                    Dim dr As MySql.Data.MySqlClient.MySqlDataReader
                    dr = .ExecuteReader()
                    While dr.Read
                        ' The consignee client takes ConsigneeNumber as its tenth argument, a
                        ' different slot from the sixth where the master BL lookup puts
                        ' clientemail for the account client. The result set must therefore carry
                        ' ConsignedToId, ConsigneeName and ConsigneeNumber along with notes.
                        Dim List As New norrarix(dr("norrarixid"), New client(dr("clientid"), dr("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), dr("notify"), New OceanMaster(dr("oceanmasterid"), Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, dr("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), dr("HouseBillOfLading"), IIf(dr("weight") Is DBNull.Value, 0, dr("weight")), IIf(dr("volume") Is DBNull.Value, 0, dr("volume")), dr("notes"), dr("trackingstatus"), New User(dr("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", New client(dr("ConsignedToId"), dr("ConsigneeName"), "", "", "", "", "", "", "", dr("ConsigneeNumber"), 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0))
                        mylist.Add(List)
                    End While
                    dr.Close()
                    Return mylist
                End With
            End If
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Looks up by house bill of lading through selectclientByHseBL.
    ''' </summary>
    Public Function selectClientBillHBL(HBL As String) As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientByHseBL"
                    .Parameters.AddWithValue("pHseBL", HBL)
                    Dim mylist As New ArrayList
                    Dim dr As MySql.Data.MySqlClient.MySqlDataReader
                    dr = .ExecuteReader()
                    While dr.Read
                        ' Rows are built exactly as in the declaration number lookup, with notes,
                        ' zero container counts and no consignee. All seven lookups pass "PREPAID"
                        ' in the same slot whatever the row holds. The bill lookups also surround
                        ' dr("userid") with the same fixed User literals, so those User fields
                        ' come from no column.
                        Dim List As New norrarix(dr("norrarixid"), New client(dr("clientid"), dr("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), dr("notify"), New OceanMaster(dr("oceanmasterid"), Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, dr("containernumber"), Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), dr("HouseBillOfLading"), IIf(dr("weight") Is DBNull.Value, 0, dr("weight")), IIf(dr("volume") Is DBNull.Value, 0, dr("volume")), dr("notes"), dr("trackingstatus"), New User(dr("userid"), "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        mylist.Add(List)
                    End While
                    dr.Close()
                    Return mylist
                End With
            End If
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Lists the house bills under one master id, building lighter objects than the bill lookups
    ''' do.
    ''' </summary>
    Public Function selectHousebyMasterid(masterid As Integer) As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectHousebyMasterid"
                    .Parameters.AddWithValue("pmasterid", masterid)
                    Dim mylist As New ArrayList
                    Dim dr As MySql.Data.MySqlClient.MySqlDataReader
                    dr = .ExecuteReader()
                    While dr.Read
                        ' No OceanMaster or User is built, and weight, volume and the description
                        ' slot are fixed at 0.0, 0.0 and an empty string. The procedure therefore
                        ' needs only norrarixid, clientid, clientname, notify, HouseBillOfLading,
                        ' trackingstatus and JobDescription. JobDescription goes in the slot that
                        ' the other bill lookups fill with an empty string just after the True.
                        Dim List As New norrarix(dr("norrarixid"), New client(dr("clientid"), dr("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), dr("notify"), Nothing, dr("HouseBillOfLading"), 0.0, 0.0, "", dr("trackingstatus"), Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, dr("JobDescription"), Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

                        mylist.Add(List)
                    End While
                    dr.Close()
                    Return mylist
                End With
            End If
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Lists the house bills of the client held in consignee rather than of a passed value, so
    ''' consignee must be set before this is called.
    ''' </summary>
    Public Function selectHousebyClienID() As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectHousebyClientID"
                    ' consignee.clientid is read while the command is being built. If consignee is
                    ' Nothing, the resulting exception lands in the Catch, a message box appears
                    ' and the function returns Nothing.
                    .Parameters.AddWithValue("pClientID", consignee.clientid)
                    Dim mylist As New ArrayList
                    Dim dr As MySql.Data.MySqlClient.MySqlDataReader
                    dr = .ExecuteReader()
                    While dr.Read
                        ' Unlike selectHousebyMasterid, this builds a placeholder OceanMaster with
                        ' id 0 and an empty container number, so the OceanMaster slot is never
                        ' Nothing in these results. The columns read are the same seven.
                        Dim List As New norrarix(dr("norrarixid"), New client(dr("clientid"), dr("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), dr("notify"), New OceanMaster(0, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), dr("HouseBillOfLading"), 0.0, 0.0, "", dr("trackingstatus"), Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, dr("JobDescription"), Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

                        mylist.Add(List)
                    End While
                    dr.Close()
                    Return mylist
                End With
            End If
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' empID has no declared type, so whatever value the caller supplies is bound to pEmployeeID as
    ''' given.
    ''' </summary>
    Public Function selectEmployeeShipment(empID) As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectEmployeenorrarix"
                    .Parameters.AddWithValue("pEmployeeID", empID)
                    Dim mylist As New ArrayList
                    Dim dr As MySql.Data.MySqlClient.MySqlDataReader
                    dr = .ExecuteReader()
                    While dr.Read
                        ' notify and trackingstatus are not read and are set to empty strings.
                        ' Billoflading fills the fifth argument of an OceanMaster with id 0. The
                        ' procedure therefore needs only norrarixid, clientid, clientname,
                        ' Billoflading, HouseBillOfLading and JobDescription.
                        Dim List As New norrarix(dr("norrarixid"), New client(dr("clientid"), dr("clientname"), "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), "", New OceanMaster(0, Nothing, "", 0, dr("Billoflading"), "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), dr("HouseBillOfLading"), 0.0, 0.0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, dr("JobDescription"), Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

                        mylist.Add(List)
                    End While
                    dr.Close()
                    Return mylist
                End With
            End If
        Catch ex As Exception

            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            ' As in every lookup here, Nothing is returned after the message, and the connection
            ' is still closed by the Finally below.
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
End Class
