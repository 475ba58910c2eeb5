' Builds a taxable-charges report for a chosen date range and shows it in ReportViewer1. The two
' date pickers hold the range, and the quick-range combo box fills them in. The refresh button
' then loads company details, the range row, the taxable charges, the total tax and the tax list
' into the report's datasets. All queries share one adapter and the connection from mycon; each
' query connects, fills one table and closes that connection in its Finally block. Errors are
' caught and left silent, so a failed step leaves its table cleared or unchanged.
Imports MySql.Data.MySqlClient
Public Class UITaxableCharges
    Private mycon As New LansaVex.conn
    Dim chrgID As Int16 = 0
    Dim clID As Integer
    Private Sub UITaxableCharges_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub
    ''' <summary>
    ''' Writes the current picker range as the only row of dtDates so the report can print it;
    ''' clearing first stops the rows from piling up over several refreshes.
    ''' </summary>
    Public Sub Dates()
        Try
            With dsInvoice.Tables("dtDates")
                .Clear()
                Dim col As DataColumn = .Columns(0)
                Dim row As DataRow = .NewRow
                row("datefrom") = dtpfrom.Value.Date.ToString
                row("dateto") = dtpto.Value.Date.ToString
                dsInvoice.dtDates.Rows.Add(row)
            End With
        Catch ex As Exception

        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Picking a start date collapses the range to that single day, so the end picker never starts
    ''' earlier than the start.
    ''' </summary>
    Private Sub dtpfrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            dtpto.Value = dtpfrom.Value
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Keeps from no later than to by pulling the start back to an earlier end date; a later end
    ''' date leaves the start alone.
    ''' </summary>
    Private Sub dtpto_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fills dtTaxableCharges from the selectTaxableCharges stored procedure. The picker values are
    ''' passed without their time parts, so whole days are matched. The table is cleared before the
    ''' connection check, so if the connection fails it stays empty rather than stale.
    ''' </summary>
    Private Sub taxableCharges()
        Dim msqlcmd As New MySqlCommand

        Try
            dsInvoice.dtTaxableCharges.Clear()
            If mycon.connect = True Then

                With msqlcmd
                    .Connection = mycon._cn
                    .CommandText = "selectTaxableCharges"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("datefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("dateto", dtpto.Value.Date)
                End With
                ' The shared adapter gets a new SelectCommand for each query, so these loaders
                ' must run one after another, as the refresh handler calls them.
                MySqlDataAdapter1.SelectCommand = msqlcmd
                MySqlDataAdapter1.Fill(dsInvoice.dtTaxableCharges)

            End If
        Catch ex As Exception

        Finally
            ' Closing the command's connection closes mycon._cn itself, so the next loader depends
            ' on mycon.connect to open it again.
            If msqlcmd.Connection IsNot Nothing Then msqlcmd.Connection.Close()
            msqlcmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads every companydetails row into dsFreight for the report header. Unlike the invoice
    ''' tables, it is cleared only after a successful connect.
    ''' </summary>
    Private Sub companydetails()
        Dim msqlcmd As New MySqlCommand

        Try
            If mycon.connect = True Then
                With msqlcmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = msqlcmd
                dsFreight.dtCompanyDetails.Clear()
                MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception

        Finally
            If msqlcmd.Connection IsNot Nothing Then msqlcmd.Connection.Close()
            msqlcmd.Dispose()
        End Try
    End Sub
    Private Sub taxes()
        Dim msqlcmd As New MySqlCommand

        Try

            If mycon.connect = True Then

                With msqlcmd
                    .Connection = mycon._cn
                    .CommandText = "select * from taxes"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = msqlcmd
                dsInvoice.Taxes.Clear()
                MySqlDataAdapter1.Fill(dsInvoice.Taxes)

            End If
        Catch ex As Exception

        Finally
            If msqlcmd.Connection IsNot Nothing Then msqlcmd.Connection.Close()
            msqlcmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Sums taxrate over all tax rows into one dtTotalTax row; with no tax rows, SQL SUM yields
    ''' NULL rather than zero.
    ''' </summary>
    Private Sub totalTax()
        Dim msqlcmd As New MySqlCommand

        Try

            If mycon.connect = True Then

                With msqlcmd
                    .Connection = mycon._cn
                    .CommandText = "select sum(taxrate) totalTax from taxes"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = msqlcmd
                dsInvoice.dtTotalTax.Clear()
                MySqlDataAdapter1.Fill(dsInvoice.dtTotalTax)

            End If
        Catch ex As Exception

        Finally
            If msqlcmd.Connection IsNot Nothing Then msqlcmd.Connection.Close()
            msqlcmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Sets both pickers from the named preset; an unlisted text leaves them unchanged. Only the
    ''' Yesterday choice also refreshes the report, while the others wait for the refresh button.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date

            ElseIf cboDate.Text = "This month" Then
                Dim first, last As Date
                Dim day = 1
                ' Date.DaysInMonth gives the last day directly, e.g. February 2024 gives 29, so
                ' the range ends on that month's final day.
                Dim days_in_month = Date.DaysInMonth(Now.Year, Now.Month)
                first = New Date(Now.Year, Now.Month, 1)
                last = New Date(Now.Year, Now.Month, days_in_month)
                dtpfrom.Value = first
                dtpto.Value = last

            ElseIf cboDate.Text = "This month to date" Then

                Dim first, last As Date
                Dim day = 1
                Dim days_in_month = Date.DaysInMonth(Now.Year, Now.Month)
                first = New Date(Now.Year, Now.Month, 1)
                last = Date.Today
                dtpfrom.Value = first
                dtpto.Value = last

            ElseIf cboDate.Text = "Yesterday" Then
                Dim todate As Date
                Dim sub1day As New TimeSpan(1)
                todate = Now.Date.Subtract(sub1day)
                dtpfrom.Value = todate
                dtpto.Value = todate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                Dim first, last As Date
                Dim day = 1
                Dim month As Integer
                Dim year As Integer
                ' In January the month becomes 0, so it wraps to 12 of the previous year; e.g.
                ' January 2025 gives 1 to 31 December 2024.
                month = Now.Month - 1
                If month = 0 Then
                    month = 12
                    year = Now.Year - 1
                Else
                    year = Now.Year
                End If
                first = New Date(year, month, 1)
                Dim days_in_month = Date.DaysInMonth(year, month)
                last = New Date(year, month, days_in_month)
                dtpfrom.Value = first
                dtpto.Value = last
            ElseIf cboDate.Text = "Next month" Then
                Dim first, last As Date
                Dim day = 1
                Dim month As Integer
                Dim year As Integer
                month = Now.Month + 1
                ' A December start gives 13, which wraps to January of next year.
                If month > 12 Then
                    month = month - 12
                    year = Now.Year + 1
                Else
                    year = Now.Year
                End If
                first = New Date(year, month, 1)
                Dim days_in_month = Date.DaysInMonth(year, month)
                last = New Date(year, month, days_in_month)
                dtpfrom.Value = first
                dtpto.Value = last
            ElseIf cboDate.Text = "Next two months" Then
                Dim first, last As Date
                Dim day = 1
                Dim month As Integer
                Dim year As Integer
                month = Now.Month + 2
                If month > 12 Then
                    month = month - 12
                    year = Now.Year + 1
                Else
                    year = Now.Year
                End If
                ' The range begins on the first of next month, built with AddMonths so that a
                ' December start rolls into January. It ends on the last day of the month two
                ' ahead; e.g. in November it runs from 1 December to 31 January.
                first = New Date(Now.Year, Now.Month, 1).AddMonths(1)
                Dim days_in_month = Date.DaysInMonth(year, month)
                last = New Date(year, month, days_in_month)
                dtpfrom.Value = first
                dtpto.Value = last
            ElseIf cboDate.Text = "This year" Then
                Dim first, last As Date
                first = New Date(Now.Year, 1, 1)
                last = New Date(Now.Year, 12, 31)
                dtpfrom.Value = first
                dtpto.Value = last
            ElseIf cboDate.Text = "Last year" Then
                Dim first, last As Date
                first = New Date(Now.Year - 1, 1, 1)
                last = New Date(Now.Year - 1, 12, 31)
                dtpfrom.Value = first
                dtpto.Value = last
            ElseIf cboDate.Text = "This year to date" Then
                Dim first, last As Date
                first = New Date(Now.Year, 1, 1)
                last = Date.Today
                dtpfrom.Value = first
                dtpto.Value = last
            ElseIf cboDate.Text = "Last year to date" Then
                Dim first, last As Date
                first = New Date(Now.Year - 1, 1, 1)
                ' The range ends on the same calendar day one year back; AddYears turns 29
                ' February into 28 February.
                last = Date.Today.AddYears(-1)
                dtpfrom.Value = first
                dtpto.Value = last
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs the loaders in a fixed order and redraws the report only after every table is filled,
    ''' so the viewer never shows a mix of old and new data.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        companydetails()
        Dates()
        taxableCharges()
        totalTax()
        taxes()
        ReportViewer1.RefreshReport()
    End Sub
End Class
