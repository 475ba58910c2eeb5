' Shows a report of other income between two chosen dates. On load and on Refresh, report() copies
' the two date pickers into the datefrom and dateto fields, writes one row holding that range into
' dsInvoice's dtDates table, refills dsOtherExpenses.dtOtherIncome from the
' selectOtherIncomeByDate stored procedure, and redraws ReportViewer1. The preset combo and the
' CloseUp handlers only move the pickers, so nothing reloads until report() runs again. fillDT
' reads the range from the fields, so report() must set them before calling it.
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UIOtherIncomeRpt
    Dim mycon As New conn
    ''' <summary>
    ''' Set only by report(), from the pickers with the time part dropped, and passed to the stored
    ''' procedure as pdatefrom and pdateto.
    ''' </summary>
    Dim datefrom As Date
    Dim dateto As Date
    Dim pType As String
    Dim clientid As Integer = 0
    Dim bol As String = ""

    Private Sub UIIDF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        report()
    End Sub
    ''' <summary>
    ''' Adds a row to dtDates without clearing the table, so report() clears it first to keep
    ''' exactly one range row.
    ''' </summary>
    Sub Dates()
        Try

            Dim idpk As DataColumn = dsInvoice.Tables("dtDates").Columns(0)

            Dim dtDates As DataRow = dsInvoice.Tables("dtDates").NewRow
            dtDates("datefrom") = dtpfrom.Value.Date
            dtDates("dateto") = dtpto.Value.Date


            dsInvoice.dtDates.Rows.Add(dtDates)
        Catch ex As Exception

        Finally

        End Try
    End Sub


    ''' <summary>
    ''' Maps a preset name to a from/to pair on the pickers; any text that matches no branch leaves
    ''' both pickers unchanged.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim m As Integer
            Dim d As Integer
            Dim td As Integer
            Dim dfrom As Date
            Dim dtto As Date
            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
            ElseIf cboDate.Text = "This month" Then
                d = 1
                td = DateTime.DaysInMonth(Now.Year, Now.Month)
                dfrom = New DateTime(Now.Year, Now.Month, 1)
                dtto = New DateTime(Now.Year, Now.Month, td)
                dtpfrom.Value = dfrom
                dtpto.Value = dtto
            ElseIf cboDate.Text = "This month to date" Then
                d = 1
                td = DateTime.DaysInMonth(Now.Year, Now.Month)
                dfrom = New DateTime(Now.Year, Now.Month, 1)
                dtto = DateTime.Today
                dtpfrom.Value = dfrom
                dtpto.Value = dtto

            ElseIf cboDate.Text = "Yesterday" Then
                Dim datespan As New TimeSpan(1)
                dfrom = Now.Date.Subtract(datespan)
                dtpfrom.Value = dfrom
                dtpto.Value = dfrom
            ElseIf cboDate.Text = "Last month" Then
                d = 1
                m = Now.Month - 1
                Dim y As Integer
                ' For "Last month" in January, m becomes 0, so it wraps to month 12 of the
                ' previous year, and the end day is DaysInMonth(y, 12) = 31.
                If m = 0 Then
                    m = 12
                    y = Now.Year - 1
                Else
                    y = Now.Year
                End If
                dfrom = New DateTime(y, m, 1)
                td = DateTime.DaysInMonth(y, m)
                dtto = New DateTime(y, m, td)

                dtpfrom.Value = dfrom
                dtpto.Value = dtto
            ElseIf cboDate.Text = "This year" Then
                dfrom = New Date(Now.Year, 1, 1)
                dtto = New Date(Now.Year, 12, 31)
                dtpfrom.Value = dfrom
                dtpto.Value = dtto
            ElseIf cboDate.Text = "Last year" Then
                dfrom = New Date(Now.Year - 1, 1, 1)
                dtto = New Date(Now.Year - 1, 12, 31)
                dtpfrom.Value = dfrom
                dtpto.Value = dtto
            ElseIf cboDate.Text = "This year to date" Then
                dfrom = New Date(Now.Year, 1, 1)
                dtto = DateTime.Today
                dtpfrom.Value = dfrom
                dtpto.Value = dtto
            ElseIf cboDate.Text = "Last year to date" Then
                dfrom = New Date(Now.Year - 1, 1, 1)
                ' The range ends on today's month and day one year back; AddYears turns a February
                ' 29 into February 28.
                dtto = DateTime.Today.AddYears(-1)
                dtpfrom.Value = dfrom
                dtpto.Value = dtto
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        report()

    End Sub

    ''' <summary>
    ''' The order matters: the fields must hold the new range before fillDT, and dtDates must be
    ''' cleared before Dates() adds its row.
    ''' </summary>
    Private Sub report()
        Cursor.Current = Cursors.WaitCursor
        datefrom = dtpfrom.Value.Date
        dateto = dtpto.Value.Date
        dsInvoice.dtDates.Clear()
        Dates()

        fillDT()
        ReportViewer1.RefreshReport()
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Runs when the calendar drop-down closes; if the end is now before the start, the end moves
    ''' up to match.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(sender As System.Object, e As System.EventArgs) Handles dtpfrom.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the handler above, pulling the start back to the end so the range never runs
    ''' backwards.
    ''' </summary>
    Private Sub dtpTo_CloseUp(sender As System.Object, e As System.EventArgs) Handles dtpto.CloseUp
        Try

            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub


    Sub fillDT()

        Dim fillcmd As New MySqlCommand
        Try

            ' Clearing first makes each refresh replace the rows rather than append; if connect
            ' returns False, the table stays empty and no message is shown.
            Me.dsOtherExpenses.dtOtherIncome.Clear()
            If mycon.connect Then
                With fillcmd
                    .Connection = mycon._cn
                    .CommandText = "selectOtherIncomeByDate"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)
                End With
                Me.MySqlDataAdapter1.SelectCommand = fillcmd
                Me.MySqlDataAdapter1.Fill(Me.dsOtherExpenses.dtOtherIncome)
            End If
        Catch ex As Exception
            MessageBox.Show("The report could not be loaded: " & ex.Message, "Other Income", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Closes the connection whether or not the fill succeeded, so a failed query does not
            ' leave it open.
            If fillcmd.Connection IsNot Nothing Then
                fillcmd.Connection.Close()
            End If
            fillcmd.Dispose()
        End Try


    End Sub
End Class
