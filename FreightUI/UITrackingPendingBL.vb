' Loads bill-of-lading tracking data from MySQL stored procedures into typed dataset tables and
' refreshes the report viewers that display it. Every fill method uses the shared command _cm, the
' shared adapter MySqlDataAdapter1 and the mycon connection: it sets the procedure name and
' parameters, fills a table, then in Finally clears the parameters and closes the connection.
' Single-client fills read the clientID field, so a combo handler must set it first. Multi-client
' fills clear dtBOELevel once, then append one result set per checked client in the matching list
' view, so the report shows the combined rows.
Imports LansaVex

Public Class UITrackingPendingBL

    ''' <summary>
    ''' Shared by every fill method. Parameters are cleared after each use so the next procedure
    ''' starts with an empty parameter set.
    ''' </summary>
    Dim _cm As New MySql.Data.MySqlClient.MySqlCommand
    ''' <summary>
    ''' Stays 0 until cboClient or cboAllClients sets it. fillDT and fillDTClientPending pass it as
    ''' pClientID.
    ''' </summary>
    Dim clientID As Integer = 0
    Dim dType As String
    ''' <summary>
    ''' Each fill proceeds only when connect returns True and takes the open connection from _cn.
    ''' </summary>
    Dim mycon As New conn
    Private Sub UTrackingIPendingBL_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim loadcombo As New loadsticombos
        ' These objects are built only so selectclient can be called.
        Dim newuser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
        Dim newclient As Client = New client(0, "", "", "", "", "", "", "", "", "", 0D, 1, "", newuser, "", 0D, False, "", "", Date.MinValue, 0D)
        Dim allclients = newclient.selectclient

        ' lvClients feeds fillMultiDT and fillMultiDTByJobType, lvDelClients feeds
        ' fillMultigDTDelivered, and lvListClients feeds fillMultiPendingDT. Each method reads
        ' only the checked objects of its own view.
        lvClients.SetObjects(allclients)
        lvDelClients.SetObjects(allclients)
        lvListClients.SetObjects(allclients)

        ' cboClient drives fillDT and ReportViewer1. cboAllClients drives fillDTClientPending and
        ' ReportViewer5.
        loadcombo.loadAllclients(cboClient)
        loadcombo.loadAllclients(cboAllClients)

        ' The table must be filled before RefreshReport so the first render already has the
        ' undelivered rows for all clients.
        fillDTAll()
        ReportViewer2.RefreshReport()
    End Sub

    Private Sub cboClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClient.SelectedIndexChanged
        ' If SelectedItem is Nothing, DirectCast returns Nothing and reading clientid throws. If
        ' the item is not a client, the cast throws.
        clientID = DirectCast(cboClient.SelectedItem, client).clientid
        fillDT()
        ReportViewer1.RefreshReport()
    End Sub

    Public Sub fillDT()
        Try

            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "BillOfLadingNotDeliveredByClient"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pClientID", clientID)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                ' Clear sits inside the If. When connect returns False, the rows from the previous
                ' fill stay in the table.
                Me.dsTracking.dtBOELevel.Clear()
                ' Fill appends rows, which is why the table is cleared just before it.
                MySqlDataAdapter1.Fill(Me.dsTracking.dtBOELevel)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Parameters.Clear also runs when Fill throws, so a stale pClientID cannot carry into
            ' the next procedure on _cm.
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try

    End Sub
    Public Sub fillDTClientPending()
        Try

            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "SelectClientPendingWork"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pClientID", clientID)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                ' Fills DsSolutionReport rather than dsTracking, which is the data ReportViewer5
                ' is refreshed on.
                Me.DsSolutionReport.dtBOELevelPending.Clear()
                MySqlDataAdapter1.Fill(Me.DsSolutionReport.dtBOELevelPending)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try

    End Sub
    Public Sub fillMultiDT()
        Try

            ' The table is cleared before the loop and not inside it, so each checked client's
            ' rows are appended. With clients 3 and 7 checked, the table holds the rows for 3
            ' followed by the rows for 7. With none checked, the table ends empty.
            Me.dsTracking.dtBOELevel.Clear()

            For Each itm As client In lvClients.CheckedObjects

                If mycon.connect Then
                    With _cm
                        .Connection = mycon._cn
                        .CommandText = "BillOfLadingNotDeliveredByClient"
                        .CommandType = CommandType.StoredProcedure
                        .Parameters.AddWithValue("pClientID", itm.ClientId)
                    End With
                    MySqlDataAdapter1.SelectCommand = _cm
                    MySqlDataAdapter1.Fill(Me.dsTracking.dtBOELevel)
                End If

                ' Without this Clear, the next iteration's AddWithValue would give the command a
                ' second pClientID parameter.
                _cm.Parameters.Clear()
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()

        End Try

    End Sub
    Public Sub fillMultiPendingDT()
        Try

            ' Writes dsTracking.dtBOELevel, the same table used by fillMultiDT,
            ' fillMultigDTDelivered and fillMultiDTByJobType. Whichever of these ran last decides
            ' its contents.
            Me.dsTracking.dtBOELevel.Clear()

            For Each itm As client In lvListClients.CheckedObjects

                If mycon.connect Then
                    With _cm
                        .Connection = mycon._cn
                        .CommandText = "selectPendingBLDetailsWELTAREL"
                        .CommandType = CommandType.StoredProcedure
                        .Parameters.AddWithValue("pClientID", itm.ClientId)
                    End With
                    MySqlDataAdapter1.SelectCommand = _cm
                    MySqlDataAdapter1.Fill(Me.dsTracking.dtBOELevel)
                End If

                _cm.Parameters.Clear()
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()

        End Try

    End Sub
    Public Sub fillMultigDTDelivered()
        Try
            Me.dsTracking.dtBOELevel.Clear()

            For Each itm As client In lvDelClients.CheckedObjects

                If mycon.connect Then
                    With _cm
                        .Connection = mycon._cn
                        .CommandText = "selectBLDetailsClearedWELTAREL"
                        .CommandType = CommandType.StoredProcedure
                        .Parameters.AddWithValue("pClientID", itm.ClientId)
                        ' .Date drops the time of day. A picker showing 14:30 passes that day at
                        ' 00:00.
                        .Parameters.AddWithValue("pdatefrom", dtpUFrom.Value.Date)
                        .Parameters.AddWithValue("pdateto", dtpUTo.Value.Date)
                    End With
                    MySqlDataAdapter1.SelectCommand = _cm
                    MySqlDataAdapter1.Fill(Me.dsTracking.dtBOELevel)
                End If

                _cm.Parameters.Clear()
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try

    End Sub


    Public Sub fillMultiDTByJobType()

        Try
            Me.dsTracking.dtBOELevel.Clear()

            ' CheckedItems.Count picks the branch. With no client checked, the procedure runs once
            ' with pClientID 0 instead of once per client.
            If lvClients.CheckedItems.Count > 0 Then
                For Each itm As client In lvClients.CheckedObjects

                    If mycon.connect Then
                        With _cm
                            .Connection = mycon._cn
                            .CommandText = "selectPendingBLDetailsByJobType1"
                            .CommandType = CommandType.StoredProcedure
                            .Parameters.AddWithValue("pClientID", itm.ClientId)
                            ' The combo's Text is passed as the job type, so typed text is sent as
                            ' well as a listed choice.
                            .Parameters.AddWithValue("pJobType", cboJobType.Text)
                        End With
                        MySqlDataAdapter1.SelectCommand = _cm
                        MySqlDataAdapter1.Fill(Me.dsTracking.dtBOELevel)
                    End If

                    _cm.Parameters.Clear()
                Next
            Else
                Me.dsTracking.dtBOELevel.Clear()

                If mycon.connect Then
                    With _cm
                        .Connection = mycon._cn
                        .CommandText = "selectPendingBLDetailsByJobType1"
                        .CommandType = CommandType.StoredProcedure
                        .Parameters.AddWithValue("pClientID", 0)
                        .Parameters.AddWithValue("pJobType", cboJobType.Text)
                    End With
                    MySqlDataAdapter1.SelectCommand = _cm
                    MySqlDataAdapter1.Fill(Me.dsTracking.dtBOELevel)
                End If

                _cm.Parameters.Clear()

            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try

    End Sub

    Public Sub fillDTAll()
        Try

            If mycon.connect Then
                With _cm
                    .Connection = mycon._cn
                    ' Takes no parameters. Parameters.Clear in Finally still resets anything left
                    ' on _cm.
                    .CommandText = "BillOfLadingNotDelivered"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                Me.dsTracking.dtBOELevel.Clear()
                MySqlDataAdapter1.Fill(Me.dsTracking.dtBOELevel)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Sub
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh

    End Sub

    Private Sub ReportViewer2_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer2.ReportRefresh

    End Sub

    Private Sub btnMultiClients_Click(sender As Object, e As EventArgs) Handles btnMultiClients.Click
        ' Fill runs before RefreshReport so the viewer reads the newly loaded rows.
        fillMultiDT()
        ReportViewer2.RefreshReport()

    End Sub

    Private Sub btnAllClients_Click(sender As Object, e As EventArgs) Handles btnAllClients.Click
        fillDTAll()
        ReportViewer2.RefreshReport()
    End Sub

    Private Sub cboJobType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboJobType.SelectedIndexChanged
        ' fillMultiDTByJobType catches its own errors. This Catch reports anything thrown by
        ' RefreshReport.
        Try
            fillMultiDTByJobType()
            ReportViewer2.RefreshReport()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub lvClients_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles lvClients.ItemChecked

    End Sub

    Private Sub btnSelectedPending_Click(sender As Object, e As EventArgs) Handles btnSelectedPending.Click
        fillMultiPendingDT()
        ' fillMultiPendingDT fills dsTracking.dtBOELevel before ReportViewer3 is refreshed.
        ReportViewer3.RefreshReport()
    End Sub

    Private Sub btnDelivered_Click(sender As Object, e As EventArgs) Handles btnDelivered.Click
        ' The date range comes from dtpUFrom and dtpUTo, read inside the fill for every checked
        ' client.
        fillMultigDTDelivered()
        ReportViewer4.RefreshReport()
    End Sub

    Private Sub cboAllClients_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboAllClients.SelectedIndexChanged
        ' Same cast rules as in cboClient_SelectedIndexChanged. Both handlers overwrite the shared
        ' clientID field.
        clientID = DirectCast(cboAllClients.SelectedItem, client).clientid
        fillDTClientPending()
        ReportViewer5.RefreshReport()
    End Sub
End Class
