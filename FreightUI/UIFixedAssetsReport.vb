' Builds a fixed-assets report in ReportViewer1 by filling several typed DataSet tables and then
' refreshing the viewer. report() and reportPeriod() run the same sequence: set the caption in
' range, load company details, write the picker dates, write the caption row, then load the asset
' rows. The load, the asset link and the viewer's refresh event show all assets; btnReport and the
' date-preset combo show assets for the dtpfrom–dtpto period. The DB loaders share
' MySqlDataAdapter1 and mycon, and each sets its own SelectCommand before calling Fill.
Imports MySql.Data.MySqlClient
Public Class UIFixedAssetsReport
    Dim mycon As New LansaVex.conn
    Private Sub UIBankAccount_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        report()
    End Sub
    ''' <summary>
    ''' Holds the bank id from the latest cboBank selection; of the shown methods, only
    ''' loadstatement passes it on, as pbankid.
    ''' </summary>
    Dim bnkid As Integer

    ''' <summary>
    ''' Caption text for the report; bankName() copies it into dtBankName, so it must be set before
    ''' bankName() runs.
    ''' </summary>
    Dim range As String

    ''' <summary>
    ''' Fills cboBank from loadsticombos; the selection handler further down casts each item to
    ''' LansaVex.bank.
    ''' </summary>
    Private Sub loadbanks()
        Dim mys As New loadsticombos
        mys.loadbanks(cboBank)
    End Sub
    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try
            ' The table is cleared first, so if mycon.connect fails the report gets no company row
            ' instead of stale or doubled rows.
            Me.dsFreight.dtCompanyDetails.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If
        Catch ex2 As Exception
            MessageBox.Show(ex2.Message)
        Finally
            ' Closing in Finally means each loader opens its own connection through mycon.connect
            ' and leaves none open after an error.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Loads bank-account rows for the picker range and the bank chosen in cboBank into
    ''' dtBankAccount through the stored procedure selectbankaccount.
    ''' </summary>
    Public Sub loadstatement()
        Dim cmd As New MySqlCommand
        Try
            Me.DAccounting.dtBankAccount.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectbankaccount"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", Me.dtpto.Value.Date)
                    .Parameters.AddWithValue("pbankid", bnkid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd

            End If
            Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtBankAccount)
        Catch ex2 As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Shows every fixed asset with no date filter; the dates are still written so the report
    ''' header has values.
    ''' </summary>
    Private Sub report()
        ' Set before bankName() so the caption row reads this text.
        range = "ALL FIXED ASSETS"
        companydetails()
        Dates()
        bankName()
        FixedAssets()
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Like report(), but only assets that SelectFixedAssetsByPeriod returns for the dtpfrom–dtpto
    ''' range, and with a period caption.
    ''' </summary>
    Private Sub reportPeriod()
        range = "ALL FIXED ASSETS ACQUIRED FOR A PERIOD"
        companydetails()
        Dates()
        bankName()
        FixedAssetsByPeriod()
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Loads every row from SelectFixedAssetsReport into dtFixedAssets; it takes no parameters.
    ''' </summary>
    Sub FixedAssets()
        Dim cmd As New MySqlCommand
        Try
            Me.DsReports.dtFixedAssets.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectFixedAssetsReport"
                    .CommandType = CommandType.StoredProcedure
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(Me.DsReports.dtFixedAssets)
            End If
        Catch ex2 As Exception
            MessageBox.Show(ex2.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Sub FixedAssetsByPeriod()
        Dim cmd As New MySqlCommand
        Try
            Me.DsReports.dtFixedAssets.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectFixedAssetsByPeriod"
                    .CommandType = CommandType.StoredProcedure
                    ' Only the date part of each picker is sent, so a time of day chosen in a
                    ' picker has no effect on the range.
                    .Parameters.AddWithValue("pdatefrom", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", Me.dtpto.Value.Date)
                    .ExecuteNonQuery()
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(Me.DsReports.dtFixedAssets)
            End If
        Catch ex2 As Exception
            MessageBox.Show(ex2.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Puts one row into dtDates holding the two picker dates as strings; clearing first keeps it
    ''' at a single row across repeated runs.
    ''' </summary>
    Sub Dates()
        Try
            Me.dsInvoice.dtDates.Clear()
            Dim columns As DataColumn = Me.dsInvoice.Tables("dtDates").Columns(0)
            Dim dr As DataRow = Me.dsInvoice.Tables("dtDates").NewRow()
            dr("datefrom") = Me.dtpfrom.Value.Date.ToString
            dr("dateto") = Me.dtpto.Value.Date.ToString
            Me.dsInvoice.dtDates.Rows.Add(dr)
        Catch ex As Exception
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Puts one row into dtBankName whose bankName column holds the current range caption; any
    ''' error here is swallowed and the table may stay empty.
    ''' </summary>
    Sub bankName()
        Try
            Me.DAccounting.dtBankName.Clear()
            Dim column As DataColumn = Me.DAccounting.Tables("dtbankName").Columns(0)
            Dim dr As DataRow = Me.DAccounting.Tables("dtbankName").NewRow()
            dr("bankName") = range
            Me.DAccounting.dtBankName.Rows.Add(dr)
        Catch ex As Exception
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Turns a preset name into a from/to range, sets both pickers, then clicks btnReport so the
    ''' period report runs; text that matches no preset changes nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Dim monthno As Integer = 0
        Dim noofdays As Integer = 0
        Dim nmonth As Integer = 0
        Dim d1 As DateTime
        Dim d2 As DateTime
        If (cboDate.Text = "Today") Then
            Me.dtpfrom.Value = DateAndTime.Now.Date
            Me.dtpto.Value = DateAndTime.Now.Date
            Me.btnReport.PerformClick()
        ElseIf cboDate.Text = "This month" Then
            monthno = 1
            ' DaysInMonth gives the last day, e.g. 29 for February in a leap year, 28 otherwise.
            noofdays = DateTime.DaysInMonth(DateAndTime.Now.Year, DateAndTime.Now.Month)
            d1 = New DateTime(DateAndTime.Now.Year, DateAndTime.Now.Month, 1)
            d2 = New DateTime(DateAndTime.Now.Year, DateAndTime.Now.Month, noofdays)
            Me.dtpfrom.Value = d1
            Me.dtpto.Value = d2
            Me.btnReport.PerformClick()
        ElseIf cboDate.Text = "This month to date" Then
            monthno = 1
            noofdays = DateTime.DaysInMonth(DateAndTime.Now.Year, DateAndTime.Now.Month)
            d1 = New DateTime(DateAndTime.Now.Year, DateAndTime.Now.Month, 1)
            ' Runs from the first of the month up to today, not to month end.
            d2 = DateTime.Today
            Me.dtpfrom.Value = d1
            Me.dtpto.Value = d2
            Me.btnReport.PerformClick()
        ElseIf cboDate.Text = "Yesterday" Then
            Dim aday As New TimeSpan(1)
            d1 = DateAndTime.Now.Date.Subtract(aday)
            Me.dtpfrom.Value = d1
            Me.dtpto.Value = d1
            Me.btnReport.PerformClick()
        ElseIf cboDate.Text = "Last month" Then
            monthno = 1
            ' In January the month becomes 0, so the branch below maps it to 12 and steps the year
            ' back by one, giving 1 to 31 December of the previous year.
            nmonth = DateAndTime.Now.Month - 1
            Dim nyear As Integer
            If nmonth = 0 Then
                nmonth = 12
                nyear = DateAndTime.Now.Year - 1
            Else
                nyear = DateAndTime.Now.Year
            End If
            d1 = New DateTime(nyear, nmonth, 1)
            noofdays = DateTime.DaysInMonth(nyear, nmonth)
            d2 = New DateTime(nyear, nmonth, noofdays)
            Me.dtpfrom.Value = d1
            Me.dtpto.Value = d2
            Me.btnReport.PerformClick()
        ElseIf cboDate.Text = "This year" Then
            d1 = New DateTime(DateAndTime.Now.Year, 1, 1)
            d2 = New DateTime(DateAndTime.Now.Year, 12, 31)
            Me.dtpfrom.Value = d1
            Me.dtpto.Value = d2
            Me.btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year" Then
            d1 = New DateTime(DateAndTime.Now.Year - 1, 1, 1)
            d2 = New DateTime(DateAndTime.Now.Year - 1, 12, 31)
            Me.dtpfrom.Value = d1
            Me.dtpto.Value = d2
            Me.btnReport.PerformClick()
        ElseIf cboDate.Text = "This year to date" Then
            d1 = New DateTime(DateAndTime.Now.Year, 1, 1)
            d2 = DateTime.Today
            Me.dtpfrom.Value = d1
            Me.dtpto.Value = d2
            Me.btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year to date" Then
            d1 = New DateTime(DateAndTime.Now.Year - 1, 1, 1)
            ' Ends on today's day and month one year back, so the range matches this year to date;
            ' AddYears turns 29 February into 28 February.
            d2 = DateTime.Today.AddYears(-1)
            Me.dtpfrom.Value = d1
            Me.dtpto.Value = d2
            Me.btnReport.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Keeps from no later than to: picking a from after to moves to up to from.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            If Me.dtpto.Value < Me.dtpfrom.Value Then
                Me.dtpto.Value = Me.dtpfrom.Value
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the handler above: picking a to before from moves from down to to.
    ''' </summary>
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            If Me.dtpto.Value < Me.dtpfrom.Value Then
                Me.dtpfrom.Value = Me.dtpto.Value
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        reportPeriod()
    End Sub

    ''' <summary>
    ''' A refresh from the viewer reloads the all-assets view, even if a period report was on
    ''' screen.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub

    Private Sub cboBank_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboBank.SelectedIndexChanged
        ' DirectCast throws if the selected item is not a LansaVex.bank.
        bnkid = DirectCast(Me.cboBank.SelectedItem, LansaVex.bank).bankid
    End Sub

    Private Sub KryptonLabel1_Paint(sender As Object, e As PaintEventArgs) Handles KryptonLabel1.Paint

    End Sub

    Private Sub lnkAllAssets_LinkClicked(sender As Object, e As EventArgs) Handles lnkAllAssets.LinkClicked
        report()
    End Sub
End Class
