' Builds a customer statement for one client and a date range. It fills typed dataset tables from
' MySQL and then refreshes a report viewer. Picking a client stores its id in clid and runs
' reportdata, which clears the tables and fills the client, company details, date range,
' transactions and currency names. The date preset combo and the two date pickers set dtpfrom and
' dtpto, and each preset then clicks btnReport to rerun the same fill. Every load goes through the
' one shared MySqlDataAdapter1, and each loader replaces its SelectCommand before calling Fill.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UICustomerStatement
    Dim mycon As New conn
    ''' <summary>
    ''' Id of the client picked in cboClients. loadclient and loadstatement both filter on it, so it
    ''' must be set before reportdata runs; until a client is picked it is zero.
    ''' </summary>
    Dim clid As Integer
    Dim cb As New loadsticombos
    Dim ReceivableID, ReceivableItemID, DepositID, DepositItemID As Integer
    ''' <summary>
    ''' Set at load from the default currency and again whenever cboCurrency's selection changes;
    ''' none of the loaders in this form read it.
    ''' </summary>
    Dim CurrencyId As Integer
    Private Sub UICustomerStatement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The combo is filled before its Text is set below, so the default currency name can match
        ' an item in the list.
        loadcurrencies()
        Dim mycur As currency = New currency(0, "")
        Dim mycl As client = New client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", New User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0, False, "", "", DateTime.MinValue, 0)
        ' selectcurrency returns the currency whose id and name become the form's starting
        ' currency.
        mycur = mycur.selectcurrency()
        CurrencyId = mycur.currencyid
        cboCurrency.Text = mycur.currencyname

        Dim cbs As loadsticombos = New loadsticombos
        cbs.loadclients(cboClients)

    End Sub
    Private Sub loadcurrencies()
        cb.loadfreightcurrencies(cboCurrency)
    End Sub
    Private Sub companydetails()
        Dim myCmd As MySqlCommand = New MySqlCommand
        Try
            If mycon.connect Then
                With myCmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = myCmd
            End If
            ' This method clears its own table before filling, so repeated report runs keep a
            ' single set of company rows.
            Me.dsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
        Catch ex As Exception
        Finally
            If myCmd.Connection IsNot Nothing Then myCmd.Connection.Close()
            myCmd.Dispose()
        End Try

    End Sub
    Sub currency()
        Dim myCmd As MySqlCommand = New MySqlCommand
        Try
            If mycon.connect Then
                With myCmd
                    .Connection = mycon._cn
                    .CommandText = "select  currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = myCmd
            End If
            ' Fill appends rows, so this relies on reportdata clearing dtCurrency first; otherwise
            ' each run would add the currency names again.
            MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
        Catch ex As Exception
        Finally
            If myCmd.Connection IsNot Nothing Then myCmd.Connection.Close()
            myCmd.Dispose()
        End Try
    End Sub


    Sub loadstatement()
        Dim myCmd As MySqlCommand = New MySqlCommand
        ' The transactions table is cleared here as well as in reportdata, so calling this method
        ' alone still replaces the old rows.
        Me.dsInvoice.dtCustomerStatement.Clear()
        Try
            If mycon.connect Then
                With myCmd
                    .Connection = mycon._cn
                    .CommandText = "selectClientTransactions"
                    ' The stored procedure receives only the date part of each picker, so any time
                    ' of day set on the controls is dropped and whole days are passed.
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pclientid", clid)
                End With
                MySqlDataAdapter1.SelectCommand = myCmd
                MySqlDataAdapter1.Fill(Me.dsInvoice.dtCustomerStatement)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Statement")
        Finally
            If myCmd.Connection IsNot Nothing Then myCmd.Connection.Close()
            myCmd.Dispose()
        End Try

    End Sub

    Sub Dates()
        Try
            Dim mycol As DataColumn = Me.dsInvoice.Tables("dtDates").Columns(0)
            ' Builds a single row that carries the chosen period as text for the report. Each
            ' value is the date's ToString output, so its format follows the current culture.
            Dim mycol1 As DataRow = Me.dsInvoice.Tables("dtDates").NewRow()

            mycol1("datefrom") = dtpfrom.Value.Date.ToString
            mycol1("dateto") = dtpto.Value.Date.ToString
            Me.dsInvoice.dtDates.Rows.Add(mycol1)
        Catch ex As Exception
        Finally

        End Try
    End Sub

    Sub loadclient()
        Dim myCmd As MySqlCommand = New MySqlCommand
        Try
            If mycon.connect Then
                With myCmd
                    .Connection = mycon._cn
                    .CommandText = "select * from clients where clientid = @clientid"
                    .CommandType = CommandType.Text
                    .Parameters.AddWithValue("@clientid", clid)
                End With
                MySqlDataAdapter1.SelectCommand = myCmd
                ' Fill appends, and reportdata clears dtClient beforehand, so after a run the
                ' table holds only the rows matching clid.
                MySqlDataAdapter1.Fill(Me.dsInvoice.dtClient)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Client")
        Finally
            If myCmd.Connection IsNot Nothing Then myCmd.Connection.Close()
            myCmd.Dispose()
        End Try

    End Sub


    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Try

            ' An empty client box stops the run before any table is cleared, so the previous
            ' report stays as it was.
            If cboClients.Text = "" Then
                MsgBox("Please select client", MsgBoxStyle.Exclamation, "Client")
                Exit Sub
            End If
            reportdata()
            ReportViewer1.RefreshReport()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Clears every report table and then runs each loader in turn; all the loaders share
    ''' MySqlDataAdapter1, so they run one after another. dtCustomerBalance is cleared here, but no
    ''' method in this form fills it.
    ''' </summary>
    Private Sub reportdata()
        With Me.dsInvoice
            .dtClient.Clear()
            .dtCustomerStatement.Clear()
            .dtDates.Clear()
            .dtCustomerBalance.Clear()
        End With
        Me.dsFreight.dtCurrency.Clear()


        loadclient()
        companydetails()
        Dates()
        loadstatement()
        currency()

    End Sub


    Private Sub cboClients_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboClients.SelectionChangeCommitted
        Try
            Cursor.Current = Cursors.WaitCursor
            ReportViewer1.Clear()
            ' SelectedItem holds client objects put there by loadclients; the cast fails, and the
            ' catch below swallows the error, if an item of another type is selected.
            clid = (CType(cboClients.SelectedItem, client).clientid)
            lblClientnumber.Text = (CType(cboClients.SelectedItem, client).clientnumber)
            pnlNumber.Visible = True
            reportdata()
            ReportViewer1.RefreshReport()
            btnReport.Enabled = True
            Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Each preset writes both date pickers and then clicks btnReport, so the report reruns with
    ''' the new range.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Dim year As Integer
        Dim month As Integer
        Dim days As Integer
        Dim firstDay As DateTime
        Dim lastDay As DateTime

        If cboDate.Text = "Today" Then
            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month" Then
            month = 1
            ' The last day comes from DaysInMonth; for example, in a 30-day month the range runs
            ' from the 1st to the 30th.
            days = DateTime.DaysInMonth(Now.Year, Now.Month)
            firstDay = New Date(Now.Year, Now.Month, 1)
            lastDay = New Date(Now.Year, Now.Month, days)
            dtpfrom.Value = firstDay
            dtpto.Value = lastDay
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This month to date" Then
            month = 1
            days = DateTime.DaysInMonth(Now.Year, Now.Month)
            firstDay = New Date(Now.Year, Now.Month, 1)
            lastDay = Date.Today
            dtpfrom.Value = firstDay
            dtpto.Value = lastDay
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Yesterday" Then
            Dim ts As New TimeSpan(1)
            firstDay = Now.Date.Subtract(ts)
            dtpfrom.Value = firstDay
            dtpto.Value = firstDay
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last month" Then
            ' In this branch, year holds a month number and month holds a year, so New Date(month,
            ' year, d) still receives the year first. Run in January, Now.Month - 1 gives 0, so
            ' the range becomes December 1 to December 31 of the previous year. Run in May, it
            ' gives April 1 to April 30 of the current year.
            month = 1
            year = Now.Month - 1
            If year = 0 Then
                year = 12
                month = Now.Year - 1
            Else
                month = Now.Year
            End If
            firstDay = New Date(month, year, 1)
            days = DateTime.DaysInMonth(month, year)
            lastDay = New Date(month, year, days)
            dtpfrom.Value = firstDay
            dtpto.Value = lastDay
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year" Then
            firstDay = New Date(Now.Year, 1, 1)
            lastDay = New Date(Now.Year, 12, 31)
            dtpfrom.Value = firstDay
            dtpto.Value = lastDay
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year" Then
            firstDay = New Date(Now.Year - 1, 1, 1)
            lastDay = New Date(Now.Year - 1, 12, 31)
            dtpfrom.Value = firstDay
            dtpto.Value = lastDay
            btnReport.PerformClick()
        ElseIf cboDate.Text = "This year to date" Then
            firstDay = New Date(Now.Year, 1, 1)
            lastDay = Date.Today
            dtpfrom.Value = firstDay
            dtpto.Value = lastDay
            btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year to date" Then
            firstDay = New Date(Now.Year - 1, 1, 1)
            ' The end date is today moved back one year; for example, a run on March 15 covers
            ' January 1 to March 15 of last year.
            lastDay = Date.Today.AddYears(-1)
            dtpfrom.Value = firstDay
            dtpto.Value = lastDay
            btnReport.PerformClick()
        End If

    End Sub

    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            ' Moving the start past the end drags the end forward to the same date, so the range
            ' never runs backwards.
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            ' Moving the end before the start pulls the start back to the same date, mirroring the
            ' handler above.
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrency.SelectedIndexChanged
        ' The cast expects freightcurrency items, which loadfreightcurrencies places in this
        ' combo.
        CurrencyId = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
    End Sub

    Private Sub cboClients_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClients.SelectedIndexChanged

    End Sub
End Class
