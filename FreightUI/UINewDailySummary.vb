' Builds a daily cash summary report for a chosen date range by running MySQL stored procedures
' and loading their results into typed dataset tables behind ReportViewer1. Load reads the
' selected currency id. If a date was passed to the constructor, Load sets both pickers to that
' date and runs the report at once. The report method stops early when the from date is later than
' the last booked petty-cash day; otherwise it reloads every table and then refreshes the viewer.
' The database loaders connect through the shared mycon object, mostly reuse MySqlDataAdapter1,
' close the connection in Finally and show errors in a message box.
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Imports Stimulsoft
Public Class UINewDailySummary

    ''' <summary>
    ''' One connection wrapper is shared by all loaders; each one calls connect, uses _cn and closes
    ''' it again in its Finally block.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    Dim approved As Short = 0
    ''' <summary>
    ''' An unset Date equals Date.MinValue, and Load relies on that to tell whether a date came in
    ''' through the constructor.
    ''' </summary>
    Private fDate1 As Date = Nothing
    Private fDate2 As Date = Nothing
    ''' <summary>
    ''' Filled in Load from the selected currency and passed to selectpettycashLastDay, so the
    ''' report cut-off depends on it.
    ''' </summary>
    Private CurrencyId As Integer


    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Setting both dates to the same day makes Load show a single-day summary straight away.
    ''' </summary>
    Public Sub New(vdate As Date)
        InitializeComponent()
        fDate1 = vdate
        fDate2 = vdate
    End Sub
    Private Sub UIDailySum_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Dim currency As New LansaVex.currency(0, "")
        currency = currency.selectcurrency
        CurrencyId = currency.currencyid

        ' In VB a Date compared with Nothing is compared with Date.MinValue, so this branch means
        ' the parameterless constructor was used; the pickers keep their defaults and no report
        ' runs until Refresh.
        If fDate1 = Nothing Then
            fDate1 = dtpfrom.Value.Date
            fDate2 = dtpfrom.Value.Date
        Else
            dtpfrom.Value = fDate1
            dtpto.Value = fDate2
            Call report()
        End If
    End Sub

    Private Sub report()
        ' An instance is built from empty arguments only so its selectpettycashLastDay lookup can
        ' be called.
        Dim pettcash As LansaVex.daystartamount = New LansaVex.daystartamount(0D, Date.MinValue, Date.MinValue, "", "", "", Nothing, 0, 0D, 0D, Nothing)

        Dim pettycashdate As Date = pettcash.selectpettycashLastDay(CurrencyId).pettycashday
        ' Example: if petty cash was last booked on the 10th and the from date is the 11th, the
        ' method returns before any table is cleared, so the viewer keeps whatever it showed
        ' before.
        If dtpfrom.Value.Date > pettycashdate Then
            Exit Sub
        End If
        ' Each loader fills its own table, and RefreshReport has to come last so the viewer reads
        ' the finished tables.
        Call Dates()
        Call cashfloat()
        Call PettyCashPayments()
        Call fillDT()
        Call fillDTEmpAcc()
        Call currency()
        Call seeApproved()
        Call customeAccountDetails()
        Call DriverAccountDetails()

        Me.ReportViewer1.RefreshReport()
    End Sub

    Sub cashfloat()

        Me.dsOtherExpenses.dtCashFloat.Clear()
        Dim cm As New MySqlCommand
        Try

            If mycon.connect Then

                With cm

                    .Connection = mycon._cn
                    .CommandText = "selectpettycashfloatFromAccount"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdate", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", Me.dtpto.Value.Date)
                    .Parameters.AddWithValue("pAccItemID", 2)
                    ' The procedure returns four totals as output parameters instead of rows, so
                    ' it runs with ExecuteNonQuery and one row is built by hand.
                    .Parameters.Add("cashfloat", MySqlDbType.Decimal)
                    .Parameters("cashfloat").Direction = ParameterDirection.Output

                    .Parameters.Add("mybalanceBF", MySqlDbType.Decimal)
                    .Parameters("mybalanceBF").Direction = ParameterDirection.Output

                    .Parameters.Add("customerAccount", MySqlDbType.Decimal)
                    .Parameters("customerAccount").Direction = ParameterDirection.Output

                    .Parameters.Add("transportAccount", MySqlDbType.Decimal)
                    .Parameters("transportAccount").Direction = ParameterDirection.Output


                    .ExecuteNonQuery()


                    If Me.dsOtherExpenses.dtCashFloat.Rows.Count > 0 Then
                        Me.dsOtherExpenses.dtCashFloat.Rows.Clear()
                    End If

                    Dim newrow As DataRow = Me.dsOtherExpenses.Tables("dtCashFloat").NewRow()

                    ' A DBNull output becomes 0.0, so the report shows zero rather than failing
                    ' when the procedure returns no value.
                    newrow("cashfloat") = IIf(.Parameters("cashfloat").Value Is DBNull.Value, 0.0, .Parameters("cashfloat").Value)
                    newrow("balanceBF") = IIf(.Parameters("mybalanceBF").Value Is DBNull.Value, 0.0, .Parameters("mybalanceBF").Value)
                    newrow("customerAccount") = IIf(.Parameters("customerAccount").Value Is DBNull.Value, 0.0, .Parameters("customerAccount").Value)
                    newrow("transportAccount") = IIf(.Parameters("transportAccount").Value Is DBNull.Value, 0.0, .Parameters("transportAccount").Value)

                    Me.dsOtherExpenses.dtCashFloat.Rows.Add(newrow)
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' This runs on success and on failure; when connect returned False the connection was
            ' never assigned and stays Nothing, so the check avoids a null call.
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try

    End Sub

    Sub fillDT()
        Dim cm As New MySqlCommand
        Try

            Me.DAccounting.dtDailySummary.Clear()

            If mycon.connect Then

                With cm
                    .Connection = mycon._cn
                    .CommandText = "selectDailySummary"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdate", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", Me.dtpto.Value.Date)


                End With
                ' The one adapter is shared, and its SelectCommand is replaced before each Fill,
                ' so it only holds the command of the latest loader.
                MySqlDataAdapter1.SelectCommand = cm
                ' Fill appends rows, so the Clear above keeps repeated refreshes from duplicating
                ' rows.
                MySqlDataAdapter1.Fill(Me.DAccounting.dtDailySummary)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try

    End Sub

    Sub PettyCashPayments()
        Dim cm As New MySqlCommand
        Try

            Me.DAccounting.dtPettyCashPayments.Clear()

            If mycon.connect Then

                With cm
                    .Connection = mycon._cn
                    .CommandText = "selectpettycashpaymentsGroup"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdate", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", Me.dtpto.Value.Date)


                End With
                MySqlDataAdapter1.SelectCommand = cm
                MySqlDataAdapter1.Fill(Me.DAccounting.dtPettyCashPayments)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try

    End Sub

    Sub fillDTEmpAcc()
        Dim cm As New MySqlCommand
        Try

            Me.dsOtherExpenses.dtDailySummaryEmpAcc.Clear()

            If mycon.connect Then

                With cm
                    .Connection = mycon._cn
                    .CommandText = "selectDailySummaryEmpAcc"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdate", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", Me.dtpto.Value.Date)
                    

                End With
                MySqlDataAdapter1.SelectCommand = cm
                MySqlDataAdapter1.Fill(Me.dsOtherExpenses.dtDailySummaryEmpAcc)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' Writes one row holding the from and to dates so the report can print the range; it needs no
    ''' database call, and any error is ignored.
    ''' </summary>
    Sub Dates()
        Try

            Me.DAccounting.dtDate.Clear()

            Dim coldates As DataColumn = DAccounting.Tables("dtDate").Columns(0)

            Dim newrow As DataRow = DAccounting.Tables("dtDate").NewRow()
            newrow("date") = Me.dtpfrom.Value.Date
            newrow("date1") = Me.dtpto.Value.Date
            Me.DAccounting.dtDate.Rows.Add(newrow)

        Catch ex As Exception
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Loads every currency name with no filter on CurrencyId or the dates.
    ''' </summary>
    Sub currency()
        Dim cm As New MySqlCommand
        Try
            Me.dsFreight.dtCurrency.Clear()

            If mycon.connect Then

                With cm
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text

                End With
                MySqlDataAdapter1.SelectCommand = cm
                MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try

    End Sub

    Sub customeAccountDetails()
        Dim cm As New MySqlCommand
        Try

            Me.DAccounting.dtCustomerAccDetails.Clear()

            If mycon.connect Then

                With cm
                    .Connection = mycon._cn
                    .CommandText = "selectcustomerdailysummarydetails"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", Me.dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cm
                MySqlDataAdapter1.Fill(Me.DAccounting.dtCustomerAccDetails)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try

    End Sub

    Sub DriverAccountDetails()
        Dim cm As New MySqlCommand
        Try

            Me.DAccounting.dtDriverAccDetails.Clear()

            If mycon.connect Then

                With cm
                    .Connection = mycon._cn
                    .CommandText = "selectdriverdailysummarydetails"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdate", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdate1", Me.dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cm
                MySqlDataAdapter1.Fill(Me.DAccounting.dtDriverAccDetails)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try

    End Sub
    'check to make sure the date being selected has been petty cash booked
    Private Function checkDate() As Boolean
        Dim pettycash As LansaVex.daystartamount = New LansaVex.daystartamount(0D, Date.MinValue, Date.MinValue, "", "", "", Nothing, 0, 0D, 0D, Nothing)
        Dim check As Integer = 0
        ' A positive count from checkPettyCashDay for the from date gives True; zero or less gives
        ' False.
        check = pettycash.checkPettyCashDay(Me.dtpfrom.Value.Date)
        If check > 0 Then
            Return True
        Else
            Return False
        End If
    End Function


    ''' <summary>
    ''' The approve button is shown and enabled only when a single day is selected and the user
    ''' group is "Boss"; for a multi-day range its state is left as it was.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As System.Object, e As System.EventArgs) Handles btnRefresh.Click
        Dim pettcash As LansaVex.daystartamount = New LansaVex.daystartamount(0D, Date.MinValue, Date.MinValue, "", "", "", Nothing, 0, 0D, 0D, Nothing)
        Dim pettycashdate As Date = pettcash.selectpettycashLastDay(CurrencyId).pettycashday
        If dtpfrom.Value.Date = dtpto.Value.Date Then
            If ModMain.UserGroup = "Boss" Then
                btnApprove.Enabled = True
                btnApprove.Visible = True
            Else
                btnApprove.Enabled = False
                btnApprove.Visible = False
            End If
        End If
        Call report()

    End Sub

    Private Sub dtpfrom_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles dtpfrom.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Pressing Enter in the from picker goes through the Refresh button, so the same role
            ' check and reload run.
            Call btnRefresh.PerformClick()
        End If
    End Sub

    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        ' The viewer's own refresh is routed through the Refresh button, so the tables are
        ' reloaded rather than only redrawn.
        Call btnRefresh.PerformClick()
    End Sub

    Private Sub dtpfrom_CloseUp(sender As Object, e As System.EventArgs) Handles dtpfrom.CloseUp
        Try
            ' Choosing a from date resets the range to that single day; the stored dates change,
            ' but the report is not rerun until Refresh.
            dtpto.Value = dtpfrom.Value

            fDate1 = dtpfrom.Value.Date
            fDate2 = dtpfrom.Value.Date


        Catch ex As Exception
        End Try
    End Sub

    Private Sub dtpto_CloseUp(sender As Object, e As System.EventArgs) Handles dtpto.CloseUp

        Try
            ' Keeps the range from being inverted: for example, from the 12th with the to date set
            ' to the 9th moves the from date back to the 9th.
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value.Date
                fDate2 = dtpto.Value.Date

            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnApprove_Click(sender As System.Object, e As System.EventArgs) Handles btnApprove.Click
        ' Approval applies to one day only, keyed by the from date, so nothing happens for a
        ' range.
        If dtpfrom.Value.Date = dtpto.Value.Date Then


            Dim cm As New MySqlCommand
            Try
                Me.DAccounting.dtApproveSummary.Clear()

                If mycon.connect Then

                    With cm
                        .Connection = mycon._cn
                        .CommandText = "DailySummaryApproval"
                        .CommandType = CommandType.StoredProcedure

                        .Parameters.AddWithValue("pdate", Me.dtpfrom.Value.Date)
                        ' The approval flag is sent for the from date. The call to report
                        ' afterwards reruns seeApproved, so the shown approval state reflects the
                        ' change, unless the petty-cash cut-off ends report early.
                        .Parameters.AddWithValue("papproved", 1)
                    End With
                    MySqlDataAdapter1.SelectCommand = cm
                    MySqlDataAdapter1.Fill(Me.DAccounting.dtApproveSummary)
                End If
                Call report()
            Catch ex As Exception
                Microsoft.VisualBasic.MsgBox(ex.Message, vbInformation, "Approval")
            Finally
                If cm.Connection IsNot Nothing Then cm.Connection.Close()
                cm.Dispose()
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Reads the approval state for the from date only; the to date plays no part here.
    ''' </summary>
    Private Sub seeApproved()
        Dim cm As New MySqlCommand
        Try
            Me.DAccounting.dtApproveSummary.Clear()

            If mycon.connect Then

                With cm
                    .Connection = mycon._cn
                    .CommandText = "SelectDailySummaryApproval"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdate", Me.dtpfrom.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = cm
                MySqlDataAdapter1.Fill(Me.DAccounting.dtApproveSummary)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Sub

End Class
