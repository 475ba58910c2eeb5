' Shows a report of cash transactions for the freight cash account between two chosen dates. On
' load the form looks up the account id once and keeps it in a field. Each report run then refills
' three tables of the report dataset: company details, the account's transactions from a stored
' procedure, and a single row holding the date range. Only after that is the viewer refreshed.
' Preset choices in the date combo box set both pickers and click the report button, while the
' pickers' close-up handlers keep the start no later than the end.
Imports LansaVex
Imports Microsoft.Reporting.WinForms
Imports MySql.Data.MySqlClient

Public Class UIFreightCashTransactions
    Dim mycon As New conn
    Dim bnkid As Integer
    ''' <summary>
    ''' Account id sent as pAccID to the transactions procedure; it is set once on load, so every
    ''' report run uses the account found then.
    ''' </summary>
    Dim AccItemID As Integer

    Private Sub UICashTransactions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cashAccID()

    End Sub

    Private Sub cashAccID()
        Dim obj As New cashtransactions(0, 0, Nothing)
        ' Only the account-id lookup of this object is used.
        AccItemID = obj.selectFreightcashAccID
    End Sub

    Sub loadstatement()
        Dim coma As New MySqlCommand
        Try
            ' Clearing first makes a rerun replace, not append to, the previous rows.
            dsReports.dtBankTransactions.Clear()
            If mycon.connect Then
                With coma
                    .Connection = mycon._cn
                    .CommandText = "selectFreightCashAccountTransactions"
                    ' .Date drops any time of day the picker carries, so both bounds are sent as
                    ' midnight values.
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pAccID", AccItemID)
                    .CommandType = CommandType.StoredProcedure
                    ' The adapter is shared with companydetails, which replaces its SelectCommand;
                    ' report calls the two fills one after the other.
                    MySqlDataAdapter1.SelectCommand = coma
                End With
                ' Any error here is caught and shown to the user, and the report renders with whatever
                ' the tables hold.
                MySqlDataAdapter1.Fill(Me.dsReports.dtBankTransactions)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)

        Finally
            ' Connection is only assigned after connect succeeds, so when it failed there is
            ' nothing to close.
            If coma.Connection IsNot Nothing Then coma.Connection.Close()
            coma.Dispose()
        End Try


    End Sub

    Private Sub companydetails()
        Dim coma As New MySqlCommand

        Try


            Me.dsReports.dtCompanyDetails.Clear()
            If mycon.connect Then
                With coma
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                    MySqlDataAdapter1.SelectCommand = coma
                End With
                MySqlDataAdapter1.Fill(Me.dsReports.dtCompanyDetails)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)

        Finally
            If coma.Connection IsNot Nothing Then coma.Connection.Close()
            coma.Dispose()
        End Try


    End Sub

    Public Sub Dates()
        Try
            ' Rebuilds the table so it holds exactly one row with the current range; any error
            ' here is ignored, leaving the table empty or partly built.
            dsReports.dtDates.Clear()
            Dim id As DataColumn = dsReports.Tables("dtDates").Columns(0)
            Dim row As DataRow = dsReports.Tables("dtDates").NewRow()
            ' ToString uses the current culture's date format, so the stored text follows the
            ' machine's settings.
            row("datefrom") = dtpfrom.Value.Date.ToString()
            row("dateto") = dtpto.Value.Date.ToString()

            dsReports.dtDates.Rows.Add(row)


        Catch ex As Exception

        Finally


        End Try
    End Sub
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        ' Each branch sets both pickers in code and clicks the report button; setting Value this
        ' way raises no CloseUp, so the pickers' ordering check is not applied, though every
        ' preset already has from no later than to.
        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month" Then
            Dim month, year, NumberofDays As Integer
            Dim datefrom As DateTime
            Dim dateto As DateTime

            year = Now.Year
            month = Now.Month
            ' Gives the month's last day, e.g. 29 for February 2024, used as the end of the range.
            NumberofDays = DateTime.DaysInMonth(year, month)

            datefrom = New DateTime(Now.Year, Now.Month, 1)
            dateto = New DateTime(Now.Year, Now.Month, NumberofDays)


            dtpfrom.Value = datefrom
            dtpto.Value = dateto
            btnReport.PerformClick()

        ElseIf cboDate.Text = "This month to date" Then
            Dim month, year, NumberofDays As Integer
            Dim datefrom, dateto As DateTime

            year = Now.Year
            month = Now.Month
            NumberofDays = DateTime.DaysInMonth(year, month)
            datefrom = New DateTime(Now.Year, Now.Month, 1)
            dateto = DateTime.Today


            dtpfrom.Value = datefrom
            dtpto.Value = dateto
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Yesterday" Then

            Dim ts As TimeSpan
            ts = New TimeSpan(1)

            Dim newDate As DateTime = Now.Date.Subtract(ts)

            dtpfrom.Value = newDate
            dtpto.Value = newDate
            btnReport.PerformClick()


        ElseIf cboDate.Text = "Last month" Then
            Dim CurrentMonth, year, CurrentYear, NumberofDays As Integer
            Dim datefrom As DateTime
            Dim dateto As DateTime

            ' In January this yields 0, so it wraps to December of the previous year; e.g. January
            ' 2024 gives 1 to 31 December 2023.
            CurrentMonth = Now.Month - 1
            If CurrentMonth = 0 Then
                CurrentMonth = 12
                CurrentYear = Now.Year - 1
            Else
                CurrentYear = Now.Year
            End If
            year = CurrentYear
            NumberofDays = DateTime.DaysInMonth(year, CurrentMonth)

            datefrom = New DateTime(CurrentYear, CurrentMonth, 1)
            dateto = New DateTime(CurrentYear, CurrentMonth, NumberofDays)


            dtpfrom.Value = datefrom
            dtpto.Value = dateto
            btnReport.PerformClick()

        ElseIf cboDate.Text = "This year" Then
            Dim datefrom As DateTime
            Dim dateto As DateTime

            datefrom = New DateTime(Now.Year, 1, 1)
            dateto = New DateTime(Now.Year, 12, 31)


            dtpfrom.Value = datefrom
            dtpto.Value = dateto
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Last year" Then
            Dim datefrom As DateTime
            Dim dateto As DateTime

            datefrom = New DateTime(Now.Year - 1, 1, 1)
            dateto = New DateTime(Now.Year - 1, 12, 31)


            dtpfrom.Value = datefrom
            dtpto.Value = dateto
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year to date" Then
            Dim datefrom As DateTime
            Dim dateto As DateTime

            datefrom = New DateTime(Now.Year, 1, 1)
            dateto = DateTime.Today


            dtpfrom.Value = datefrom
            dtpto.Value = dateto
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Last year to date" Then
            Dim datefrom As DateTime
            Dim dateto As DateTime
            datefrom = New DateTime(Now.Year - 1, 1, 1)
            ' AddYears keeps the same day one year back; on 29 February it lands on 28 February.
            dateto = DateTime.Today.AddYears(-1)
            dtpfrom.Value = datefrom
            dtpto.Value = dateto
            btnReport.PerformClick()

        End If
    End Sub

    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            ' Keeps the range ordered by moving the other picker rather than rejecting the choice;
            ' any error is ignored.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If

        Catch ex As Exception

        End Try


    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            ' Mirror of the start picker's check: an end earlier than the start pulls the start
            ' back to it.
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub report()

        ' Company details and transactions fill the dataset first, then the date row, and only
        ' then is the viewer refreshed so it reads all three tables.
        companydetails()
        loadstatement()
        Dates()

        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Also reached from the combo presets through PerformClick.
    ''' </summary>
    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        report()

    End Sub

    ''' <summary>
    ''' A refresh from the viewer reruns the queries, so it shows current data for the pickers'
    ''' dates.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub

End Class
