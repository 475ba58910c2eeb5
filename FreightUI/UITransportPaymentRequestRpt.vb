' Loads the data for a transport payment request report into typed datasets, shows it in two
' report viewers, and fills a date range into two pickers from a preset combo. The record id given
' to the constructor is kept in ohid and passed to each request stored procedure, and Load runs
' all the loaders one after another before refreshing both viewers. Every loader borrows the
' shared mycon connection and the one MySqlDataAdapter1, sets the adapter's SelectCommand, fills
' one table and closes the connection in Finally, so the loaders must run in sequence, not
' overlap. The date preset handler only sets the pickers and reloads nothing.
Imports MySql.Data
Public Class UITransportPaymentRequestRpt
    Dim bl As String
    ''' <summary>
    ''' Record id passed to every request procedure here; it stays 0 when the parameterless
    ''' constructor is used.
    ''' </summary>
    Dim ohid As Integer
    ''' <summary>
    ''' Each loader calls connect and, only when it returns True, points its command at _cn.
    ''' </summary>
    Dim mycon As New LansaVex.conn

    ''' <summary>
    ''' With this constructor ohid stays 0, so each request procedure is called with id 0.
    ''' </summary>
    Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Opens the report for one record: id becomes ohid for all request queries.
    ''' </summary>
    Sub New(ByVal id As Integer, ByVal blno As String)
        ' This call is required by the designer.
        InitializeComponent()
        ohid = id
        bl = blno
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' Tables are filled before either viewer refreshes, so both reports render the loaded rows
    ''' rather than empty tables.
    ''' </summary>
    Private Sub UITransportPaymentRequestRpt_Load(sender As Object, e As EventArgs) Handles Me.Load
        companydetails()
        TransRequest()
        TransRequestContainers()
        TransRequestInsideTrucks()
        TransRequestOutsideTrucks()
        TransRequestInsideTrucks1()
        TransRequestOutsideTrucks1()
        employee()

        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()
    End Sub

    ''' <summary>
    ''' Loads every company detail row with plain SQL and no parameter.
    ''' </summary>
    Private Sub companydetails()
        Dim cmd As New MySqlClient.MySqlCommand
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With
                MySqlDataAdapter1.SelectCommand = cmd
                ' Unlike the other loaders, this table is cleared only after connect succeeds, so
                ' a failed connection keeps any earlier rows.
                dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            ' Errors are shown and the table is left empty or partly filled, but Load continues
            ' with the next loader.
            MessageBox.Show(ex.Message)

        Finally
            ' Closing in Finally runs even after an error, so no loader leaves the shared
            ' connection open for the next one.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Private Sub TransRequest()
        Dim cmd As New MySqlClient.MySqlCommand
        Try
            ' Cleared before connecting, so a failed connection leaves this table empty instead of
            ' holding rows from an earlier load.
            dsReports.dtTransportPaymentRequest.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectTransportRequestPayment"
                    .CommandType = CommandType.StoredProcedure
                    ' The parameter name must match the stored procedure's parameter name for the
                    ' call to bind.
                    .Parameters.AddWithValue("pnorrarixID", ohid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsReports.dtTransportPaymentRequest)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills the inside-trucks container table for the record in ohid; the ReportRefresh handler
    ''' calls this again.
    ''' </summary>
    Private Sub TransRequestInsideTrucks()
        Dim cmd As New MySqlClient.MySqlCommand
        Try
            dsReports.dtTransportInsideTrucks.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectTransportRequestInsideTrucksContainers"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pNorrarixid", ohid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsReports.dtTransportInsideTrucks)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the inside-trucks loader, filling the outside-trucks container table.
    ''' </summary>
    Private Sub TransRequestOutsideTrucks()
        Dim cmd As New MySqlClient.MySqlCommand
        Try
            dsReports.dtTransportOutsideTrucks.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectTransportPaymentOutsideTrucksContainers"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pNorrarixID", ohid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsReports.dtTransportOutsideTrucks)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills a second inside-trucks table from a different procedure; Load calls this, the
    ''' ReportRefresh handler does not.
    ''' </summary>
    Private Sub TransRequestInsideTrucks1()
        Dim cmd As New MySqlClient.MySqlCommand
        Try
            dsReports.dtTransportInsideTrucks1.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectTransportPaymentRequestInsideTrucks"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pNorrarixid", ohid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsReports.dtTransportInsideTrucks1)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Outside-trucks counterpart of the loader above, also called only from Load.
    ''' </summary>
    Private Sub TransRequestOutsideTrucks1()
        Dim cmd As New MySqlClient.MySqlCommand
        Try
            dsReports.dtTransportOutsideTrucks1.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectTransportPaymentRequestOutsideTrucks"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pNorrarixID", ohid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsReports.dtTransportOutsideTrucks1)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills the container table for the request in ohid.
    ''' </summary>
    Private Sub TransRequestContainers()
        Dim cmd As New MySqlClient.MySqlCommand
        Try
            dsReports.dtTransportPaymentContainers.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectTransportPaymentRequestContainers"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pNorrarixID", ohid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsReports.dtTransportPaymentContainers)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Loads the employee row for the current user, keyed by myuserid rather than by ohid.
    ''' </summary>
    Private Sub employee()
        Dim cmd As New MySqlClient.MySqlCommand
        Try
            dsReports.dtEmployee.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectEmployeeByUserID"
                    ' Parameter order does not matter to the adapter; the value comes from
                    ' myuserid, not from the constructor.
                    .Parameters.AddWithValue("pUserID", myuserid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsReports.dtEmployee)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Reloads on a viewer refresh, but skips the two "1" tables, which keep the rows from Load,
    ''' and refreshes only ReportViewer1.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        companydetails()
        TransRequest()
        TransRequestContainers()
        TransRequestInsideTrucks()
        TransRequestOutsideTrucks()
        employee()
        ReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' Maps the committed preset text to a from/to range in the two pickers; text that matches no
    ''' branch leaves them unchanged.
    ''' </summary>
    Private Sub cboClientDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboClientDate.SelectionChangeCommitted
        ' Any exception is swallowed with no message, leaving the pickers as they were or with
        ' only the from date set.
        Try
            If cboClientDate.Text = "Today" Then
                dtpCFromDate.Value = Now.Date
                dtpCToDate.Value = Now.Date
            ElseIf cboClientDate.Text = "This month" Then
                Dim dDays As Integer = 1

                ' Days in the current month give the last day, e.g. February 2024 gives 29, so the
                ' range is 1 to 29 February.
                Dim numberOfDays As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)

                Dim dcFrom As New DateTime(Now.Year, Now.Month, 1)
                Dim dcTo As New DateTime(Now.Year, Now.Month, numberOfDays)

                dtpCFromDate.Value = dcFrom
                dtpCToDate.Value = dcTo

            ElseIf cboClientDate.Text = "This month to date" Then
                Dim dDays As Integer = 1

                Dim numberOfDays As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)

                Dim dcFrom As New DateTime(Now.Year, Now.Month, 1)
                ' Today has no time part, so the range ends at the start of the current day.
                Dim dcTo As DateTime = Today

                dtpCFromDate.Value = dcFrom
                dtpCToDate.Value = dcTo
            ElseIf cboClientDate.Text = "Yesterday" Then
                Dim dYesterday As Date = Now.Date.Subtract(New TimeSpan(1))

                dtpCFromDate.Value = dYesterday
                dtpCToDate.Value = dYesterday
            ElseIf cboClientDate.Text = "Last month" Then
                Dim dDays As Integer = 1
                ' In January this gives 0, which the check below turns into December of the
                ' previous year.
                Dim dMonth As Integer = Now.Month - 1
                Dim dYear As Integer

                If dMonth = 0 Then
                    dMonth = 12
                    dYear = Now.Year - 1
                Else
                    dYear = Now.Year
                End If

                ' Example: run in January 2025, the range is 1 to 31 December 2024.
                Dim dcFrom As New DateTime(dYear, dMonth, 1)

                Dim numberOfDays As Integer = DateTime.DaysInMonth(dYear, dMonth)

                Dim dcTo As New DateTime(dYear, dMonth, numberOfDays)

                dtpCFromDate.Value = dcFrom
                dtpCToDate.Value = dcTo
            ElseIf cboClientDate.Text = "Next month" Then
                Dim dDays As Integer = 1
                ' In December this gives 13, which wraps to January of the next year.
                Dim dMonth As Integer = Now.Month + 1
                Dim dYear As Integer

                If dMonth > 12 Then
                    dMonth = dMonth - 12
                    dYear = Now.Year + 1
                Else
                    dYear = Now.Year
                End If

                Dim dcFrom As New DateTime(dYear, dMonth, 1)

                Dim numberOfDays As Integer = DateTime.DaysInMonth(dYear, dMonth)

                Dim dcTo As New DateTime(dYear, dMonth, numberOfDays)

                dtpCFromDate.Value = dcFrom
                dtpCToDate.Value = dcTo
            ElseIf cboClientDate.Text = "Next two months" Then
                Dim dDays As Integer = 1
                ' Two months ahead, e.g. November gives 13, wrapped to January of the next year.
                Dim dMonth As Integer = Now.Month + 2
                Dim dYear As Integer

                If dMonth > 12 Then
                    dMonth = dMonth - 12
                    dYear = Now.Year + 1
                Else
                    dYear = Now.Year
                End If

                ' AddMonths handles the year change itself, so the start needs no wrap: November
                ' 2024 gives 1 December 2024, and with the end month above the range runs to 31
                ' January 2025.
                Dim dcFrom As DateTime = New DateTime(Now.Year, Now.Month, 1).AddMonths(1)

                Dim numberOfDays As Integer = DateTime.DaysInMonth(dYear, dMonth)

                Dim dcTo As New DateTime(dYear, dMonth, numberOfDays)

                dtpCFromDate.Value = dcFrom
                dtpCToDate.Value = dcTo
            ElseIf cboClientDate.Text = "This year" Then
                ' The full calendar year, including days that have not yet passed.
                Dim dcFrom As New DateTime(Now.Year, 1, 1)
                Dim dcTo As New DateTime(Now.Year, 12, 31)

                dtpCFromDate.Value = dcFrom
                dtpCToDate.Value = dcTo
            ElseIf cboClientDate.Text = "Last year" Then
                Dim dcFrom As New DateTime(Now.Year - 1, 1, 1)
                Dim dcTo As New DateTime(Now.Year - 1, 12, 31)

                dtpCFromDate.Value = dcFrom
                dtpCToDate.Value = dcTo
            ElseIf cboClientDate.Text = "This year to date" Then
                Dim dcFrom As New DateTime(Now.Year, 1, 1)
                Dim dcTo As DateTime = Today

                dtpCFromDate.Value = dcFrom
                dtpCToDate.Value = dcTo
            ElseIf cboClientDate.Text = "Last year to date" Then
                Dim dcFrom As New DateTime(Now.Year - 1, 1, 1)
                ' The same day one year back; AddYears(-1) on 29 February gives 28 February of the
                ' previous year.
                Dim dcTo As DateTime = Today.AddYears(-1)

                dtpCFromDate.Value = dcFrom
                dtpCToDate.Value = dcTo
            ElseIf cboClientDate.Text = "First Quarter" Then
                ' Quarters are fixed calendar quarters of the current year, whatever today's date
                ' is.
                Dim dcFrom As New DateTime(Now.Year, 1, 1)
                Dim dcTo As New DateTime(Now.Year, 3, 31)

                dtpCFromDate.Value = dcFrom
                dtpCToDate.Value = dcTo
            ElseIf cboClientDate.Text = "Second Quarter" Then
                Dim dcFrom As New DateTime(Now.Year, 4, 1)
                Dim dcTo As New DateTime(Now.Year, 6, 30)

                dtpCFromDate.Value = dcFrom
                dtpCToDate.Value = dcTo
            ElseIf cboClientDate.Text = "Third Quarter" Then
                Dim dcFrom As New DateTime(Now.Year, 7, 1)
                Dim dcTo As New DateTime(Now.Year, 9, 30)

                dtpCFromDate.Value = dcFrom
                dtpCToDate.Value = dcTo
            ElseIf cboClientDate.Text = "Fourth Quarter" Then
                Dim dcFrom As New DateTime(Now.Year, 10, 1)
                Dim dcTo As New DateTime(Now.Year, 12, 31)

                dtpCFromDate.Value = dcFrom
                dtpCToDate.Value = dcTo
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
