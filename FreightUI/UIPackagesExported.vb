' Builds a report of exported packages, either for all clients or for one chosen client, by
' filling the dsFreight and DsReports tables and then refreshing ReportViewer1. Each report runs
' the same steps in order: company details go into dtCompanyDetails, one title row goes into
' dtTitle, a stored procedure's rows go into dtBLJobSummary, and then the viewer refreshes. The
' fill methods all share dtBLJobSummary and clear it first, so the one that ran last decides what
' the viewer shows. Choosing a client in cboClient stores its id in clientID, which fillDTClient
' sends as pClientID.
Imports LansaVex
Public Class UIPackagesExported
    Private datefrom As Date
    Private dateto As Date
    ''' <summary>
    ''' Shared by every fill method; each one disposes it and starts a fresh command afterwards.
    ''' </summary>
    Private _cm As New MySql.Data.MySqlClient.MySqlCommand
    ''' <summary>
    ''' Only the combo's selection handler sets this, and only fillDTClient reads it. It stays 0
    ''' until a client is chosen.
    ''' </summary>
    Dim clientID As Integer
    Private mycon As New LansaVex.conn
    Private Sub UIBLSummaries_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim mycom As New loadsticombos
        mycom.loadAllclients(cboClient)
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs)
        Call report()

    End Sub
    ''' <summary>
    ''' All-clients report: a blank title row and the unfiltered procedure. The refresh comes last
    ''' so the viewer reads the tables just filled.
    ''' </summary>
    Private Sub report()
        Call companydetails()
        Call Title()
        Call fillDT()
        Me.ReportViewer1.RefreshReport()
    End Sub
    Private Sub reportClient()
        Call companydetails()
        Call ClientTitle()
        Call fillDTClient()
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Uses its own local command instead of _cm, so it never touches the shared command's
    ''' parameters. When connect returns False, the table stays cleared and empty and no message is
    ''' shown.
    ''' </summary>
    Private Sub companydetails()
        Dim mycommand As New MySql.Data.MySqlClient.MySqlCommand
        Try

            dsFreight.dtCompanyDetails.Clear()
            If mycon.connect = True Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycommand
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            ' Connection is still Nothing when connect returned False, and this check skips the
            ' Close call in that case.
            If mycommand.Connection IsNot Nothing Then
                mycommand.Connection.Close()
            End If
            mycommand.Dispose()
        End Try
    End Sub
    Public Sub fillDT()
        Try

            ' Clearing first stops rows from an earlier run, such as the client report, from
            ' mixing with these.
            Me.dsFreight.dtBLJobSummary.Clear()
            If mycon.connect = True Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectpackagesexportedRpt"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                MySqlDataAdapter1.Fill(dsFreight.dtBLJobSummary)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then
                _cm.Connection.Close()
            End If
            _cm.Dispose()
            _cm = New MySql.Data.MySqlClient.MySqlCommand
        End Try

    End Sub
    Public Sub fillExpectedDT()
        Try

            Me.dsFreight.dtBLJobSummary.Clear()
            If mycon.connect = True Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "BillOfLadingExpected"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                MySqlDataAdapter1.Fill(dsFreight.dtBLJobSummary)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then
                _cm.Connection.Close()
            End If
            _cm.Dispose()
            _cm = New MySql.Data.MySqlClient.MySqlCommand
        End Try

    End Sub

    Public Sub fillDTClient()
        Try

            Me.dsFreight.dtBLJobSummary.Clear()
            If mycon.connect = True Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectpackagesexportedRptByClient"
                    .CommandType = CommandType.StoredProcedure
                    ' AddWithValue appends a parameter, so this depends on _cm being a fresh
                    ' command on each call. If client 5 is chosen and then client 8, the second
                    ' call still sends one pClientID of 8, because the Finally below replaced the
                    ' command that held 5.
                    .Parameters.AddWithValue("pClientID", clientID)
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                MySqlDataAdapter1.Fill(dsFreight.dtBLJobSummary)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then
                _cm.Connection.Close()
            End If
            _cm.Dispose()
            _cm = New MySql.Data.MySqlClient.MySqlCommand
        End Try

    End Sub
    ''' <summary>
    ''' Each title method clears dtTitle and adds exactly one row, so the header never shows two
    ''' titles. Any failure is swallowed silently and may leave dtTitle empty.
    ''' </summary>
    Public Sub ExpectedTitle()
        Try

            Me.DsReports.dtTitle.Clear()
            Dim dc As DataColumn
            Dim dr As DataRow
            dc = DsReports.Tables("dtTitle").Columns(0)
            dr = DsReports.Tables("dtTitle").NewRow()
            dr("Title") = "RE-EXPORT PACKAGES"
            DsReports.dtTitle.Rows.Add(dr)

        Catch ex As Exception

        Finally
        End Try

    End Sub

    Public Sub ClientTitle()
        Try

            Me.DsReports.dtTitle.Clear()
            Dim dc As DataColumn
            Dim dr As DataRow
            dc = DsReports.Tables("dtTitle").Columns(0)
            dr = DsReports.Tables("dtTitle").NewRow()
            dr("Title") = "CLIENT SHIPMENT"
            DsReports.dtTitle.Rows.Add(dr)

        Catch ex As Exception

        Finally
        End Try

    End Sub
    Public Sub Title()
        Try

            Me.DsReports.dtTitle.Clear()
            Dim dc As DataColumn
            Dim dr As DataRow
            dc = DsReports.Tables("dtTitle").Columns(0)
            dr = DsReports.Tables("dtTitle").NewRow()
            ' The all-clients report gets a title row with an empty string, not a missing row.
            dr("Title") = ""
            DsReports.dtTitle.Rows.Add(dr)

        Catch ex As Exception

        Finally
        End Try

    End Sub
    Private Sub cboClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClient.SelectedIndexChanged
        Try
            ' If SelectedItem is Nothing or not a client, the cast or the clientid read throws
            ' before the assignment. The empty Catch swallows the error, so clientID and the
            ' report stay as they were.
            clientID = CType(cboClient.SelectedItem, client).clientid
            reportClient()
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Follows the same order as report, but puts the RE-EXPORT PACKAGES title over the rows that
    ''' fillDT loads.
    ''' </summary>
    Private Sub btnExpected_Click(sender As Object, e As EventArgs) Handles btnExpected.Click
        Call companydetails()
        Call ExpectedTitle()
        Call fillDT()
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
