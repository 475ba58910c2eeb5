' Shows a cash account statement in a report viewer for a chosen date range. A constructor decides
' whether the statement covers a whole account (AccID) or one account item (AccItemID). report()
' then refills four tables of dsReports in turn, each time from the current picker values, and
' refreshes ReportViewer1. The date combo presets fill both pickers and click btnReport, which
' reruns report(). The picker close-up handlers keep the from date no later than the to date. All
' database reads share mycon and MySqlDataAdapter1, and each one sets the adapter's SelectCommand
' before filling.
Imports LansaVex


Public Class UICashTransactions
    Private mycon As New conn
    Private bnkid As Integer
    ''' <summary>
    ''' At most one of AccItemID and AccID is set by the second constructor. A nonzero AccItemID
    ''' takes priority in loadstatement and AccountNameCurrency.
    ''' </summary>
    Private AccItemID As Integer = 0
    Private AccID As Integer = 0

    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub New(ByVal cshId As Integer, ByVal cshItmId As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' A zero item id means the whole account. For example, (5, 0) sets AccID to 5, while (5,
        ' 12) sets only AccItemID to 12 and leaves AccID at 0.
        If cshItmId = 0 Then
            AccID = cshId
        Else
            AccItemID = cshItmId
        End If

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub UICashTransactions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The statement is built straight after this, from whatever dates the pickers then hold.
        cboDate.Text = "This Year"
        report()


    End Sub

    ''' <summary>
    ''' Overwrites AccItemID with the value from cashtransactions, which switches the statement to
    ''' item mode.
    ''' </summary>
    Private Sub cashAccID()
        Dim cshtrans As New cashtransactions(0, 0, Nothing)
        AccItemID = cshtrans.selectcashAccID
    End Sub

    Sub loadstatement()

        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            ' Clearing first means a failed connection or query leaves no rows from an earlier
            ' range.
            dsReports.dtBankTransactions.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn

                    ' Both procedures take the id under the same parameter name pAccItemID, so
                    ' only the procedure name differs between the two modes.
                    If AccItemID = 0 Then
                        .CommandText = "SelectCashAccountTransactions"
                        .Parameters.AddWithValue("pAccItemID", AccID)
                    Else
                        .CommandText = "SelectCashAccountItemTransactions"
                        .Parameters.AddWithValue("pAccItemID", AccItemID)
                    End If


                    .CommandType = CommandType.StoredProcedure
                    ' .Date drops the time part, so both ends of the range are whole days at
                    ' midnight.
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With

                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsReports.dtBankTransactions)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' The shared connection is closed after every fetch, so each later read reconnects
            ' through mycon.connect.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub

    Private Sub companydetails()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect = True Then
                With cmd

                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            dsReports.dtCompanyDetails.Clear()
            ' Exceptions here are caught and ignored, so the report may show no company details.
            MySqlDataAdapter1.Fill(dsReports.dtCompanyDetails)
        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub

    Private Sub AccountNameCurrency()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        dsReports.dtAccountNameCurrency.Clear()

        Try


            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectAcountNameAndCurrency"
                    .CommandType = CommandType.StoredProcedure
                    ' Uses the item id when one was given, otherwise the account id, matching the
                    ' choice made in loadstatement.
                    .Parameters.AddWithValue("pAccId", IIf(AccItemID = 0, AccID, AccItemID))
                End With

                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsReports.dtAccountNameCurrency)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub

    Sub Dates()
        Try
            dsReports.dtDates.Clear()
            Dim dc As DataColumn = Me.dsReports.Tables("dtDates").Columns(0)
            Dim dr As DataRow = dsReports.Tables("dtDates").NewRow()
            ' Stored as strings, so the report receives the dates as text rather than as date
            ' values.
            dr("datefrom") = dtpfrom.Value.Date.ToString
            dr("dateto") = dtpto.Value.Date.ToString

            dsReports.dtDates.Rows.Add(dr)

        Catch ex As Exception
        Finally
        End Try
    End Sub


    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted, cboDate.SelectedIndexChanged

        ' Each preset sets both pickers and then clicks btnReport, which rebuilds the whole
        ' report. Text that matches no branch changes nothing.
        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month" Then
            Dim month As Integer = 1                       'next we create two dates. one is the current month an year an the first day of the month . And the other is the current month and year and the last day of the month. To get the last day we use the DayInMonth() Function and get the int of day
            ' DaysInMonth gives the last day of the month, for example 29 for a February in a leap
            ' year.
            Dim days As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
            Dim datFrom As DateTime = New DateTime(Now.Year, Now.Month, 1)
            Dim datto As DateTime = New DateTime(Now.Year, Now.Month, days)

            dtpfrom.Value = datFrom
            dtpto.Value = datto
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month to date" Then

            Dim month As Integer = 1
            Dim days As Integer = DateTime.DaysInMonth(Now.Year, Now.Month)
            Dim datFrom As DateTime = New DateTime(Now.Year, Now.Month, 1)
            Dim datto As DateTime = Today


            dtpfrom.Value = datFrom
            dtpto.Value = datto
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Yesterday" Then
            ' TimeSpan(1) is one tick, so the result is the last instant of the previous day. The
            ' .Date calls in loadstatement and Dates turn it back into that whole day.
            Dim ts As New TimeSpan(1)
            Dim dte As DateTime = Now.Date.Subtract(ts)

            dtpfrom.Value = dte
            dtpto.Value = dte
            btnReport.PerformClick()

        ElseIf cboDate.Text = "Last month" Then
            Dim firstday As Integer = 1
            Dim month As Integer = Now.Month - 1
            Dim year As Integer
            'Then we create two dates between are the first and the last day of the previous month
            If month = 0 Then
                month = 12
                year = Now.Year - 1
            Else
                year = Now.Year

            End If
            Dim datFrom As DateTime = New DateTime(year, month, 1)
            Dim days As Integer = DateTime.DaysInMonth(year, month)

            Dim datto As DateTime = New DateTime(year, month, days)

            dtpfrom.Value = datFrom
            dtpto.Value = datto
            btnReport.PerformClick()

        ElseIf cboDate.Text = "This year" Then
            Dim datFrom As DateTime = New DateTime(Now.Year, 1, 1)
            Dim datto As DateTime = New DateTime(Now.Year, 12, 31)

            dtpfrom.Value = datFrom
            dtpto.Value = datto
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year" Then
            Dim datFrom As DateTime = New DateTime(Now.Year - 1, 1, 1)
            Dim datto As DateTime = New DateTime(Now.Year - 1, 12, 31)

            dtpfrom.Value = datFrom
            dtpto.Value = datto
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year to date" Then

            Dim datFrom As DateTime = New DateTime(Now.Year, 1, 1)
            Dim datto As DateTime = Today


            dtpfrom.Value = datFrom
            dtpto.Value = datto
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year to date" Then
            Dim datFrom As DateTime = New DateTime(Now.Year - 1, 1, 1)
            ' The range ends on the same day and month one year back. AddYears turns 29 February
            ' into 28 February.
            Dim datto As DateTime = Today.AddYears(-1)

            dtpfrom.Value = datFrom
            dtpto.Value = datto
            btnReport.PerformClick()
        End If


    End Sub

    Private Sub dtpFrom_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpfrom.CloseUp
        Try
            ' Moving the from date past the to date pulls the to date forward to match.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub dtpTo_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpto.CloseUp
        Try
            ' Moving the to date before the from date pulls the from date back to match.
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Every call re-reads all four tables using the current picker dates, then redraws
    ''' ReportViewer1.
    ''' </summary>
    Private Sub report()
        AccountNameCurrency()
        companydetails()
        loadstatement()

        Dates()
        ReportViewer1.RefreshReport()
    End Sub


    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        report()
    End Sub

    Private Sub ReportViewer1_ReportRefresh(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub
End Class
