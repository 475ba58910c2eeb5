' Builds a bank reconciliation statement for one bank over a date range and shows it in a report
' viewer. The user picks a bank, which stores its id, and sets the range either directly on the
' two date pickers or through the date preset combo, which writes both pickers. Refresh copies the
' picker dates into datefrom and dateto, runs fillDT to refill dtReconciliationStatement from a
' stored procedure, and then redraws the report. datefrom, dateto and reconBankID are the shared
' state that carries these choices into the query, so they must be set before fillDT runs.
Imports LansaVex
Imports MySql.Data.MySqlClient
Imports Stimulsoft.Controls
Public Class UIReconciliationStatement
    ''' <summary>
    ''' Connection helper used by fillDT: connect must return True before _cn is used for the
    ''' command.
    ''' </summary>
    Dim mycon As New conn
    ''' <summary>
    ''' Set only in report, from the pickers' date parts, and passed to the stored procedure as
    ''' pdate1 and pdate2.
    ''' </summary>
    Dim datefrom, dateto As DateTime
    Dim pType As String
    Dim clientid As Integer = 0
    Dim bol As String = ""
    ''' <summary>
    ''' Defaults to 0 until a bank is selected, so a refresh before any selection sends pBankId = 0.
    ''' </summary>
    Dim reconBankID As Integer
    Dim cb As New loadsticombos
    ''' <summary>
    ''' Bank choices are loaded once, when the form opens.
    ''' </summary>
    Private Sub UIIDF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadReconBanks()
    End Sub


    ''' <summary>
    ''' cboReconcileBanks_SelectedIndexChanged casts each selected item to bank, so whatever fills
    ''' this combo must add bank objects.
    ''' </summary>
    Private Sub LoadReconBanks()
        cb.loadbanks(cboReconcileBanks)
    End Sub


    ''' <summary>
    ''' Each preset sets the pickers to the first and last day of a single calendar month. The text
    ''' must match a listed string exactly, and unmatched text leaves the pickers unchanged. Pickers
    ''' set from code do not raise CloseUp, so the range checks in those handlers do not run here.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CboDate.SelectionChangeCommitted
        Dim dateVal, month, lastday As Integer
        Dim UperRange, LowerRange As Date
        If CboDate.Text = "This month" Then
            dateVal = 1
            lastday = DateTime.DaysInMonth(Now.Year, Now.Month) 'last date of this month
            LowerRange = New Date(Now.Year, Now.Month, 1)
            UperRange = New Date(Now.Year, Now.Month, lastday)
            dtpfrom.Value = LowerRange
            dtpto.Value = UperRange


        ElseIf CboDate.Text = "Last month" Then
            dateVal = 1
            month = Now.Month - 1
            Dim yer As Integer
            ' Rolls back across the year: in January, month 0 becomes 12 of last year, giving 1
            ' December to 31 December.
            If month = 0 Then
                month = 12
                yer = Now.Year - 1
            Else
                yer = Now.Year
            End If
            LowerRange = New Date(yer, month, 1)
            lastday = DateTime.DaysInMonth(yer, month)
            UperRange = New Date(yer, month, lastday)
            dtpfrom.Value = LowerRange
            dtpto.Value = UperRange

        ElseIf CboDate.Text = "January" Then
            dateVal = 1
            month = 1
            ' Named months always use the current year, whether that month is past or still to
            ' come.
            Dim yer As Integer = Now.Year
            LowerRange = New Date(yer, month, 1)
            lastday = DateTime.DaysInMonth(yer, month) 'get last day
            UperRange = New Date(yer, month, lastday)
            dtpfrom.Value = LowerRange
            dtpto.Value = UperRange
        ElseIf CboDate.Text = "February" Then
            dateVal = 1
            month = 2
            Dim yer As Integer = Now.Year
            LowerRange = New Date(yer, month, 1)
            ' DaysInMonth handles leap years, for example 29 in February 2024 and 28 in February
            ' 2025.
            lastday = DateTime.DaysInMonth(yer, month)
            UperRange = New Date(yer, month, lastday)
            dtpfrom.Value = LowerRange
            dtpto.Value = UperRange
        ElseIf CboDate.Text = "March" Then
            dateVal = 1
            month = 3
            Dim yer As Integer = Now.Year
            LowerRange = New Date(yer, month, 1)
            lastday = DateTime.DaysInMonth(yer, month)
            UperRange = New Date(yer, month, lastday)
            dtpfrom.Value = LowerRange
            dtpto.Value = UperRange
        ElseIf CboDate.Text = "April" Then
            dateVal = 1
            month = 4
            Dim yer As Integer = Now.Year
            LowerRange = New Date(yer, month, 1)
            lastday = DateTime.DaysInMonth(yer, month)
            UperRange = New Date(yer, month, lastday)
            dtpfrom.Value = LowerRange
            dtpto.Value = UperRange
        ElseIf CboDate.Text = "May" Then
            dateVal = 1
            month = 5
            Dim yer As Integer = Now.Year
            LowerRange = New Date(yer, month, 1)
            lastday = DateTime.DaysInMonth(yer, month)
            UperRange = New Date(yer, month, lastday)
            dtpfrom.Value = LowerRange
            dtpto.Value = UperRange
        ElseIf CboDate.Text = "June" Then
            dateVal = 1
            month = 6
            Dim yer As Integer = Now.Year
            LowerRange = New Date(yer, month, 1)
            lastday = DateTime.DaysInMonth(yer, month)
            UperRange = New Date(yer, month, lastday)
            dtpfrom.Value = LowerRange
            dtpto.Value = UperRange
        ElseIf CboDate.Text = "July" Then
            dateVal = 1
            month = 7
            Dim yer As Integer = Now.Year
            LowerRange = New Date(yer, month, 1)
            lastday = DateTime.DaysInMonth(yer, month)
            UperRange = New Date(yer, month, lastday)
            dtpfrom.Value = LowerRange
            dtpto.Value = UperRange
        ElseIf CboDate.Text = "August" Then
            dateVal = 1
            month = 8
            Dim yer As Integer = Now.Year
            LowerRange = New Date(yer, month, 1)
            lastday = DateTime.DaysInMonth(yer, month)
            UperRange = New Date(yer, month, lastday)
            dtpfrom.Value = LowerRange
            dtpto.Value = UperRange
        ElseIf CboDate.Text = "September" Then
            dateVal = 1
            month = 9
            Dim yer As Integer = Now.Year
            LowerRange = New Date(yer, month, 1)
            lastday = DateTime.DaysInMonth(yer, month)
            UperRange = New Date(yer, month, lastday)
            dtpfrom.Value = LowerRange
            dtpto.Value = UperRange
        ElseIf CboDate.Text = "October" Then
            dateVal = 1
            month = 10
            Dim yer As Integer = Now.Year
            LowerRange = New Date(yer, month, 1)
            lastday = DateTime.DaysInMonth(yer, month)
            UperRange = New Date(yer, month, lastday)
            dtpfrom.Value = LowerRange
            dtpto.Value = UperRange
        ElseIf CboDate.Text = "November" Then
            dateVal = 1
            month = 11
            Dim yer As Integer = Now.Year
            LowerRange = New Date(yer, month, 1)
            lastday = DateTime.DaysInMonth(yer, month)
            UperRange = New Date(yer, month, lastday)
            dtpfrom.Value = LowerRange
            dtpto.Value = UperRange
        ElseIf CboDate.Text = "December" Then
            dateVal = 1
            month = 12
            Dim yer As Integer = Now.Year
            LowerRange = New Date(yer, month, 1)
            lastday = DateTime.DaysInMonth(yer, month)
            UperRange = New Date(yer, month, lastday)
            dtpfrom.Value = LowerRange
            dtpto.Value = UperRange
        ElseIf CboDate.Text = "Next month" Then
            dateVal = 1
            ' Past December the month wraps to January of next year.
            month = Now.Month + 1
            Dim yer As Integer
            If month > 12 Then
                month = 1
                yer = Now.Year + 1
            Else
                yer = Now.Year
            End If
            LowerRange = New Date(yer, month, 1)
            lastday = DateTime.DaysInMonth(yer, month) 'get last day
            UperRange = New Date(yer, month, lastday)
            dtpfrom.Value = LowerRange
            dtpto.Value = UperRange

        ElseIf CboDate.Text = "Next 2 months" Then
            dateVal = 1
            ' Selects only the month two ahead, not both months. In November, 11 + 2 = 13 becomes
            ' 1 of next year, giving 1 to 31 January.
            month = Now.Month + 2
            Dim yer As Integer
            If month > 12 Then
                month = month - 12
                yer = Now.Year + 1
            Else
                yer = Now.Year
            End If
            LowerRange = New Date(yer, month, 1)
            lastday = DateTime.DaysInMonth(yer, month) 'get last day
            UperRange = New Date(yer, month, lastday)
            dtpfrom.Value = LowerRange
            dtpto.Value = UperRange

        ElseIf CboDate.Text = "Next 3 months" Then
            dateVal = 1
            ' In October, 10 + 3 = 13 wraps to January of next year. Subtracting 12 works because
            ' the current month is at most 12, so the sum never passes 15.
            month = Now.Month + 3
            Dim yer As Integer
            If month > 12 Then
                month = month - 12
                yer = Now.Year + 1
            Else
                yer = Now.Year
            End If
            LowerRange = New Date(yer, month, 1)
            lastday = DateTime.DaysInMonth(yer, month) 'get last day
            UperRange = New Date(yer, month, lastday)
            dtpfrom.Value = LowerRange
            dtpto.Value = UperRange

        End If
    End Sub
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        report()
    End Sub

    ''' <summary>
    ''' The wait cursor is restored only after fillDT returns, and fillDT handles its own errors, so
    ''' the cursor is reset even when the query fails.
    ''' </summary>
    Private Sub report()
        Cursor.Current = Cursors.WaitCursor ' waiting symbol

        ' .Date drops the time of day, so both bounds reach the procedure as midnight values.
        datefrom = dtpfrom.Value.Date
        dateto = dtpto.Value.Date
        fillDT()

        ' The viewer redraws from dtReconciliationStatement, so it must follow fillDT.
        ReportViewer1.RefreshReport()
        Cursor.Current = Cursors.Default ' ending symbol
    End Sub

    ''' <summary>
    ''' After the user picks a start date later than the end date, the end date is moved up to
    ''' match, keeping from &lt;= to.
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
    ''' The mirror case: an end date earlier than the start date pulls the start date back to it.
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
    ''' Clears the table before connecting, so a failed or skipped connection leaves an empty
    ''' statement rather than the previous rows. If connect returns False, nothing is filled and no
    ''' message is shown.
    ''' </summary>
    Sub fillDT()
        Dim cmd As New MySqlCommand
        Try
            DAccounting.dtReconciliationStatement.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectBankReconciliationStatement"
                    .CommandType = CommandType.StoredProcedure
                    ' Parameter names must match those of the stored procedure, since the values
                    ' are bound by name.
                    .Parameters.AddWithValue("pdate1", datefrom)
                    .Parameters.AddWithValue("pdate2", dateto)
                    .Parameters.AddWithValue("pBankId", reconBankID)
                End With
                ' The form's adapter is reused on every refresh, and its SelectCommand is replaced
                ' with this new command each time.
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DAccounting.dtReconciliationStatement)
            End If
        Catch ex As Exception
            ' Any error from connecting or filling is shown to the user, and the table stays
            ' cleared.
            MessageBox.Show(ex.Message)
        Finally
            ' Connection stays Nothing when connect returned False, so the check avoids calling
            ' Close on Nothing.
            If cmd.Connection IsNot Nothing Then
                cmd.Connection.Close()
            End If
            cmd.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' If nothing is selected, reading bankid on Nothing throws, and a non-bank item fails the
    ''' cast. Both errors are swallowed, so reconBankID keeps its previous value.
    ''' </summary>
    Private Sub cboReconcileBanks_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboReconcileBanks.SelectedIndexChanged
        Try
            Dim reconBank As bank = CType(cboReconcileBanks.SelectedItem, bank)
            reconBankID = reconBank.bankid
        Catch ex As Exception
        End Try
    End Sub
End Class
