' Lists pending bills of lading by filling the dtPendingBLTracking table of dsTracking through
' MySQL stored procedures, then redrawing one of two report viewers. Each fill routine clears that
' table, sets up the shared command _cm on mycon's connection, and runs it through
' MySqlDataAdapter1. In Finally, each one clears the parameters, closes the connection and
' disposes the command. Picking a client in cboClient refreshes ReportViewer1. The checked clients
' in lvClients, nudDays and the job type combo drive ReportViewer2. The date presets set dtpfrom
' and dtpto, then click btnReport to fill by date range into ReportViewer1.
Imports System.ComponentModel
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIPendingBLs
    ''' <summary>
    ''' One command object serves every fill routine, which sets its text, type and parameters
    ''' before each use.
    ''' </summary>
    Dim _cm As New MySqlCommand
    ''' <summary>
    ''' Client picked in cboClient, passed as pClientID by fillDT; it stays 0 until a client is
    ''' selected.
    ''' </summary>
    Dim clientID As Integer = 0
    Dim dType As String
    ''' <summary>
    ''' Connection helper: connect is checked before each query, and _cn is the connection assigned
    ''' to _cm.
    ''' </summary>
    Dim mycon As New conn

    ''' <summary>
    ''' Loads the clients returned by selectclient on a client built for ModMain.myuserid into
    ''' lvClients, fills cboClient, and shows every client's pending bills in ReportViewer2.
    ''' </summary>
    Private Sub UTrackingIPendingBL_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sticb As New loadsticombos
        Dim myClient = New client(0, "", "", "", "", "", "", "", "", "", 0D, 1, "", New User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0D, False, "", "", Date.MinValue, 0D)
        Dim myclientlist As ArrayList = myClient.selectclient
        lvClients.SetObjects(myclientlist)
        sticb.loadAllclients(cboClient)

        ' Uses nudDays at its designer value, since the user has not changed it yet on load.
        fillDTAll()
        Me.ReportViewer2.RefreshReport()
    End Sub

    Private Sub cboClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClient.SelectedIndexChanged
        ' The selected item is cast to client, so cboClient must hold client objects for clientid
        ' to be read.
        Dim c As client = CType(Me.cboClient.SelectedItem, client)
        clientID = c.clientid
        fillDT()
        Me.ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Runs BillOfLadingNotDeliveredByClient for clientID alone, with no day limit. If connect
    ''' returns False, the table is left empty and the report shows nothing; any exception is shown
    ''' in a message box.
    ''' </summary>
    Sub fillDT()
        Try
            With Me.dsTracking
                ' Clearing first stops rows from an earlier client from mixing with the new
                ' result.
                .dtPendingBLTracking.Clear()
                If mycon.connect Then
                    With _cm
                        .Connection = mycon._cn
                        .CommandText = "BillOfLadingNotDeliveredByClient"
                        .CommandType = CommandType.StoredProcedure
                        .Parameters.AddWithValue("pClientID", clientID)

                    End With
                    MySqlDataAdapter1.SelectCommand = _cm

                    MySqlDataAdapter1.Fill(.dtPendingBLTracking)
                End If


            End With

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Because _cm is reused, its parameters must be emptied here, or the next AddWithValue
            ' call would add a second pClientID to the same command.
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()

        End Try

    End Sub

    ''' <summary>
    ''' Runs selectPendingBLDetails once per checked client and appends each result to the same
    ''' table. For example, three checked clients with nudDays at 30 give three calls, and the table
    ''' holds all their rows. With nothing checked, the table ends up empty.
    ''' </summary>
    Sub fillMultiDT()
        Try
            With Me.dsTracking
                .dtPendingBLTracking.Clear()

                For Each mClient As client In lvClients.CheckedObjects
                    ' connect is called again for every client in the loop, not once before it.
                    If mycon.connect Then
                        With _cm
                            .Connection = mycon._cn
                            .CommandText = "selectPendingBLDetails"
                            .CommandType = CommandType.StoredProcedure
                            .Parameters.AddWithValue("pClientID", mClient.clientid)
                            .Parameters.AddWithValue("pDays", nudDays.Value)

                        End With
                        MySqlDataAdapter1.SelectCommand = _cm

                        MySqlDataAdapter1.Fill(.dtPendingBLTracking)
                    End If

                    ' Emptied inside the loop so each call carries only this client's pClientID
                    ' and pDays; otherwise the second client's call would have duplicate
                    ' parameters.
                    _cm.Parameters.Clear()
                Next

            End With

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()

        End Try

    End Sub

    ''' <summary>
    ''' Same per-client loop as fillMultiDT, with the cboJobType text added as pJobType.
    ''' </summary>
    Sub fillMultiDTByJobType()
        Try
            With Me.dsTracking
                .dtPendingBLTracking.Clear()

                For Each mClient As client In lvClients.CheckedObjects
                    If mycon.connect Then
                        With _cm
                            .Connection = mycon._cn
                            .CommandText = "selectPendingBLDetailsByJobType"
                            .CommandType = CommandType.StoredProcedure
                            .Parameters.AddWithValue("pClientID", mClient.clientid)
                            .Parameters.AddWithValue("pDays", nudDays.Value)
                            .Parameters.AddWithValue("pJobType", cboJobType.Text)
                        End With
                        MySqlDataAdapter1.SelectCommand = _cm

                        MySqlDataAdapter1.Fill(.dtPendingBLTracking)
                    End If

                    _cm.Parameters.Clear()
                Next

            End With

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()

        End Try

    End Sub
    'sub all
    Sub fillDTAllByJobType()
        ' Sends pClientID 0, the same value fillDTAll uses for all clients, together with the days
        ' and job type filters.
        Try
            With Me.dsTracking
                .dtPendingBLTracking.Clear()
                If mycon.connect Then
                    With _cm
                        .Connection = mycon._cn
                        .CommandText = "selectPendingBLDetailsByJobType"

                        .Parameters.AddWithValue("pClientID", 0)
                        .Parameters.AddWithValue("pDays", nudDays.Value)
                        .Parameters.AddWithValue("pJobType", cboJobType.Text)
                        ' CommandType is set after the parameters here; only its being set before
                        ' Fill matters.
                        .CommandType = CommandType.StoredProcedure

                    End With
                    MySqlDataAdapter1.SelectCommand = _cm

                    MySqlDataAdapter1.Fill(.dtPendingBLTracking)
                End If


            End With

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()

        End Try

    End Sub


    'Sub all
    Sub fillDTAll()
        ' Called on load, on ReportViewer2's refresh and by btnAllClients; pClientID 0 with
        ' nudDays.
        Try
            With Me.dsTracking
                .dtPendingBLTracking.Clear()
                If mycon.connect Then
                    With _cm
                        .Connection = mycon._cn
                        .CommandText = "selectPendingBLDetails"

                        .Parameters.AddWithValue("pClientID", 0)
                        .Parameters.AddWithValue("pDays", nudDays.Value)
                        .CommandType = CommandType.StoredProcedure

                    End With
                    MySqlDataAdapter1.SelectCommand = _cm

                    MySqlDataAdapter1.Fill(.dtPendingBLTracking)
                End If


            End With

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()

        End Try

    End Sub

    'Sub all
    Sub fillDTAllByDate()
        ' Fills by the picker range with no client filter. .Date drops the time of day, so both
        ' ends are whole days.
        Try
            With Me.dsTracking
                .dtPendingBLTracking.Clear()
                If mycon.connect Then
                    With _cm
                        .Connection = mycon._cn
                        .CommandText = "selectPendingBLByDate"

                        .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                        .Parameters.AddWithValue("pdateto", dtpto.Value.Date)

                        .CommandType = CommandType.StoredProcedure

                    End With
                    MySqlDataAdapter1.SelectCommand = _cm

                    MySqlDataAdapter1.Fill(.dtPendingBLTracking)
                End If


            End With

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()

        End Try

    End Sub

    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As CancelEventArgs) Handles ReportViewer1.ReportRefresh


    End Sub

    ''' <summary>
    ''' A refresh of ReportViewer2 reloads the all-clients data, replacing any multi-client or
    ''' job-type result it was showing.
    ''' </summary>
    Private Sub ReportViewer2_ReportRefresh(sender As Object, e As CancelEventArgs) Handles ReportViewer2.ReportRefresh
        fillDTAll()
        Me.ReportViewer2.RefreshReport()

    End Sub

    Private Sub btnMultiClients_Click(sender As Object, e As EventArgs) Handles btnMultiClients.Click
        fillMultiDT()
        Me.ReportViewer2.RefreshReport()
    End Sub

    Private Sub btnAllClients_Click(sender As Object, e As EventArgs) Handles btnAllClients.Click
        fillDTAll()
        Me.ReportViewer2.RefreshReport()

    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click

    End Sub

    ''' <summary>
    ''' Handles btnReport; the cboDate presets reach it through PerformClick after setting the
    ''' pickers.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        fillDTAllByDate()
        Me.ReportViewer1.RefreshReport()

    End Sub


    ''' <summary>
    ''' Turns the chosen preset text into a from/to range and runs the date report. Text that
    ''' matches no preset does nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Dim startDate As Date
        Dim endDate As Date
        Dim nMonth As Integer
        Dim nDays As Integer

        Dim dtpastdate As Date

        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month" Then
            nDays = 1
            ' nMonth holds the number of days in the month; in a 30-day month it is 30, so endDate
            ' is the 30th.
            nMonth = DateTime.DaysInMonth(Now.Year, Now.Month)
            startDate = New DateTime(Now.Year, Now.Month, 1)
            endDate = New DateTime(Now.Year, Now.Month, nMonth)

            dtpfrom.Value = startDate
            dtpto.Value = endDate

            btnReport.PerformClick()

        ElseIf cboDate.Text = "This month to date" Then
            nDays = 1
            nMonth = DateTime.DaysInMonth(Now.Year, Now.Month)
            startDate = New DateTime(Now.Year, Now.Month, 1)
            endDate = Date.Today

            dtpfrom.Value = startDate
            dtpto.Value = endDate

            btnReport.PerformClick()

        ElseIf cboDate.Text = "Yesterday" Then

            ' TimeSpan(1) is one tick, not one day. Midnight today minus one tick is the last
            ' instant of yesterday, which fillDTAllByDate's .Date turns into yesterday's date.
            Dim ts As TimeSpan = New TimeSpan(1)
            dtpastdate = Now.Date.Subtract(ts)

            dtpfrom.Value = dtpastdate
            dtpto.Value = dtpastdate
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Last month" Then
            nDays = 1
            Dim dtcurrentmonth As Integer
            Dim nyear As Integer

            ' January gives 0 here, which becomes month 12 of the previous year, so the range is
            ' that December 1 to 31.
            dtcurrentmonth = Now.Month - 1

            If dtcurrentmonth = 0 Then
                dtcurrentmonth = 12
                nyear = Now.Year - 1
            Else
                nyear = Now.Year
            End If

            startDate = New DateTime(nyear, dtcurrentmonth, 1)
            nMonth = DateTime.DaysInMonth(nyear, dtcurrentmonth)
            endDate = New DateTime(nyear, dtcurrentmonth, nMonth)

            dtpfrom.Value = startDate
            dtpto.Value = endDate

            btnReport.PerformClick()

        ElseIf cboDate.Text = "This year" Then
            startDate = New DateTime(Now.Year, 1, 1)
            endDate = New DateTime(Now.Year, 12, 31)

            dtpfrom.Value = startDate
            dtpto.Value = endDate

            btnReport.PerformClick()

        ElseIf cboDate.Text = "Last year" Then
            startDate = New DateTime(Now.Year - 1, 1, 1)
            endDate = New DateTime(Now.Year - 1, 12, 31)

            dtpfrom.Value = startDate
            dtpto.Value = endDate

            btnReport.PerformClick()

        ElseIf cboDate.Text = "This year to date" Then
            startDate = New DateTime(Now.Year, 1, 1)
            endDate = Date.Today

            dtpfrom.Value = startDate
            dtpto.Value = endDate

            btnReport.PerformClick()

        ElseIf cboDate.Text = "Last year to date" Then
            startDate = New DateTime(Now.Year - 1, 1, 1)
            ' AddYears(-1) on 29 February gives 28 February of the previous year.
            endDate = Date.Today.AddYears(-1)

            dtpfrom.Value = startDate
            dtpto.Value = endDate

            btnReport.PerformClick()

        End If

    End Sub

    ''' <summary>
    ''' Keeps from no later than to by moving to forward. For example, from set to the 10th while to
    ''' is the 5th makes to the 10th as well.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The mirror of dtpFrom_CloseUp: an earlier to pulls from back to the same date.
    ''' </summary>
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' With no clients checked, the job-type filter runs over all clients; otherwise it covers only
    ''' the checked ones.
    ''' </summary>
    Private Sub cboJobType_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboJobType.SelectionChangeCommitted

        If lvClients.CheckedItems.Count = 0 Then
            fillDTAllByJobType()
            Me.ReportViewer2.RefreshReport()
        Else
            fillMultiDTByJobType()
            Me.ReportViewer2.RefreshReport()
        End If

    End Sub
End Class
