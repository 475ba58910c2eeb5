''' <summary>
''' Builds a bank-account transaction report: the user picks a bank and a date range, and the Report
''' button fills several tables of dsReports before refreshing ReportViewer1. Choosing a bank in
''' cboBank stores its bank id and account item id in fields that the stored-procedure queries read
''' later. The date-preset combo sets both pickers and then clicks the Report button itself, while
''' the pickers' CloseUp handlers keep the from date no later than the to date. Every query reuses
''' MySqlDataAdapter1 by replacing its SelectCommand, and each one closes the connection in its
''' Finally block.
''' </summary>
Public Class UIBankTransactions
    ''' <summary>
    ''' Shared by every query here: each calls connect first and uses _cn only when it returns True.
    ''' </summary>
    Dim mycon As New LansaVex.conn
    ''' <summary>
    ''' Set by the second constructor or by a cboBank selection, and passed to both the statement
    ''' and currency procedures; it stays 0 until one of these sets it.
    ''' </summary>
    Dim bnkid As Integer
    ''' <summary>
    ''' Only a cboBank selection sets this; the second constructor leaves it at 0.
    ''' </summary>
    Dim AccItemID As Integer

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' The banks are loaded before the name is put into cboBank, so the name can match a loaded
    ''' item; the id is taken directly from the caller.
    ''' </summary>
    Sub New(mybnkID As Short, bnkName As String)

        ' This call is required by the designer.
        InitializeComponent()

        loadbanks()
        bnkid = mybnkID
        cboBank.Text = bnkName
        ' Add any initialization after the InitializeComponent() call.

    End Sub


    Private Sub UIBankTransactions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadbanks()
    End Sub
    Private Sub loadbanks()
        Dim lb As New loadsticombos
        lb.loadbanks(cboBank)
    End Sub
    ''' <summary>
    ''' The table is cleared before connecting, so if the connection fails the report shows no rows
    ''' rather than the previous statement.
    ''' </summary>
    Sub loadstatement()
        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        Try

            Me.dsReports.dtBankTransactions.Clear()
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "selectBankAccountTransactions"
                    .CommandType = CommandType.StoredProcedure
                    ' Date drops the time of day, so both ends of the range are whole calendar
                    ' days no matter what time the pickers hold.
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                    .Parameters.AddWithValue("pbankid", bnkid)
                    .Parameters.AddWithValue("pAccItemID", AccItemID)
                    Me.MySqlDataAdapter1.SelectCommand = mycmd
                End With

                Me.MySqlDataAdapter1.Fill(Me.dsReports.dtBankTransactions)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Connection is still Nothing when connect returned False, which is why it is checked
            ' before Close.
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()

        End Try

    End Sub

    ''' <summary>
    ''' Any exception is swallowed here, so the report simply shows whatever company rows were
    ''' loaded.
    ''' </summary>
    Private Sub companydetails()
        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        Try

            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn

                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                    Me.MySqlDataAdapter1.SelectCommand = mycmd
                End With

            End If

            Me.dsReports.dtCompanyDetails.Clear()
            Me.MySqlDataAdapter1.Fill(Me.dsReports.dtCompanyDetails)

        Catch ex As Exception
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()

        End Try

    End Sub
    ''' <summary>
    ''' Writes a single row holding the two picker dates as text for the report to display; ToString
    ''' follows the current culture's date format.
    ''' </summary>
    Sub Dates()

        Try

            Me.dsReports.dtDates.Clear()
            Dim col As DataColumn = Me.dsReports.Tables("dtDates").Columns(0)
            Dim rw As DataRow = Me.dsReports.Tables("dtDates").NewRow
            rw("datefrom") = dtpfrom.Value.Date.ToString
            rw("dateto") = dtpto.Value.Date.ToString

            Me.dsReports.dtDates.Rows.Add(rw)
        Catch ex As Exception
        Finally
        End Try

    End Sub
    ''' <summary>
    ''' Each preset writes both pickers directly, which does not raise CloseUp, and then runs the
    ''' report; any other text leaves the dates unchanged.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        If cboDate.Text = "Today" Then

            dtpfrom.Value = Now.Date
            dtpto.Value = Now.Date

            Me.btnReport.PerformClick()

        ElseIf cboDate.Text = "This month" Then

            Dim startDay As Integer = 1
            Dim leadDays As Integer = System.DateTime.DaysInMonth(Now.Year, Now.Month)
            Dim firstDayDate As New Date(Now.Year, Now.Month, 1)
            Dim lastDayDate As New Date(Now.Year, Now.Month, leadDays)

            dtpfrom.Value = firstDayDate
            dtpto.Value = lastDayDate

            Me.btnReport.PerformClick()

        ElseIf cboDate.Text = "This month to date" Then

            Dim startDay As Integer = 1
            Dim leadDays As Integer = System.DateTime.DaysInMonth(Now.Year, Now.Month)
            Dim firstDayDate As New Date(Now.Year, Now.Month, 1)
            Dim lastDayDate As Date = Date.Today

            dtpfrom.Value = firstDayDate
            dtpto.Value = lastDayDate

            Me.btnReport.PerformClick()

        ElseIf cboDate.Text = "Yesterday" Then

            ' TimeSpan(1) is one tick (100 ns), so today's midnight minus it is 23:59:59.9999999
            ' of the previous day; loadstatement's .Date still turns this into yesterday.
            Dim subs As New TimeSpan(1)

            Dim yesterday As Date
            yesterday = Now.Date.Subtract(subs)

            dtpfrom.Value = yesterday
            dtpto.Value = yesterday

            Me.btnReport.PerformClick()

        ElseIf cboDate.Text = "Last month" Then

            Dim startDay As Integer = 1
            ' In January this gives 0, which is turned into December of the previous year; run in
            ' January it yields 1 to 31 December of the previous year.
            Dim prevMonth As Integer = Month(Now) - 1
            Dim prevYear As Integer
            If prevMonth = 0 Then
                prevMonth = 12
                prevYear = Year(Now) - 1
            Else
                prevYear = Year(Now)
            End If
            Dim Start As Date = New Date(prevYear, prevMonth, 1)
            Dim leadDays As Integer = System.DateTime.DaysInMonth(prevYear, prevMonth)
            Dim End_Renamed As Date = New Date(prevYear, prevMonth, leadDays)

            dtpfrom.Value = Start
            dtpto.Value = End_Renamed

            Me.btnReport.PerformClick()

        ElseIf cboDate.Text = "This year" Then

            Dim Start As Date = New Date(Now.Year, 1, 1)
            Dim End_Renamed As Date = New Date(Now.Year, 12, 31)

            dtpfrom.Value = Start
            dtpto.Value = End_Renamed

            Me.btnReport.PerformClick()

        ElseIf cboDate.Text = "Last year" Then

            Dim Start As Date = New Date(Now.Year - 1, 1, 1)
            Dim End_Renamed As Date = New Date(Now.Year - 1, 12, 31)

            dtpfrom.Value = Start
            dtpto.Value = End_Renamed

            Me.btnReport.PerformClick()
        ElseIf cboDate.Text = "This year to date" Then

            Dim Start As Date = New Date(Now.Year, 1, 1)
            Dim End_Renamed As Date = Date.Today

            dtpfrom.Value = Start
            dtpto.Value = End_Renamed

            Me.btnReport.PerformClick()
        ElseIf cboDate.Text = "Last year to date" Then

            Dim Start As Date = New Date(Now.Year - 1, 1, 1)
            ' AddYears(-1) on 29 February gives 28 February of the previous year.
            Dim End_Renamed As Date = Date.Today.AddYears(-1)

            dtpfrom.Value = Start
            dtpto.Value = End_Renamed

            Me.btnReport.PerformClick()

        End If


    End Sub
    ''' <summary>
    ''' CloseUp fires only when the drop-down calendar closes; a from date later than the to date
    ''' pushes the to date forward to match.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpfrom.CloseUp
        Try
            If DateTime.Compare(dtpto.Value, dtpfrom.Value) < 0 Then
                dtpto.Value = dtpfrom.Value
            Else
                Exit Sub
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Mirror of the from handler: a to date earlier than the from date pulls the from date back to
    ''' match.
    ''' </summary>
    Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpto.CloseUp
        Try
            If DateTime.Compare(dtpto.Value, dtpfrom.Value) < 0 Then
                dtpfrom.Value = dtpto.Value
            Else
                Exit Sub
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cboBank_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboBank.SelectedIndexChanged
        Try

            ' SelectedItem must be a LansaVex.bank. bnkid feeds both the statement and the
            ' currency query, while AccItemID feeds only the statement.
            bnkid = DirectCast(cboBank.SelectedItem, LansaVex.bank).bankid
            AccItemID = DirectCast(cboBank.SelectedItem, LansaVex.bank).AccountItem.AccountItemId
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Every dataset table is refilled before RefreshReport so the report renders the current bank
    ''' and range; Currency and loadstatement both read bnkid, so the bank must be chosen first.
    ''' </summary>
    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        companydetails()
        Currency()
        bankName()
        loadstatement()
        Dates()

        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Takes the name from the combo's text rather than from the selected item, so it shows
    ''' whatever text cboBank currently holds.
    ''' </summary>
    Sub bankName()
        Try
            Me.dsReports.dtBankName.Clear()
            Dim col As DataColumn = Me.dsReports.Tables("dtbankName").Columns(0)
            Dim rw As DataRow = Me.dsReports.Tables("dtbankName").NewRow
            rw("bankName") = cboBank.Text
            Me.dsReports.dtBankName.Rows.Add(rw)

        Catch ex As Exception
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' A refresh from the viewer runs the full Report button path again, reloading every table
    ''' before rendering.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh

        Me.btnReport.PerformClick()
    End Sub
    ''' <summary>
    ''' Loads the currency of the bank in bnkid; errors are shown in a message box, and the cleared
    ''' table stays empty.
    ''' </summary>
    Private Sub Currency()
        Dim mycmd As New MySql.Data.MySqlClient.MySqlCommand
        Try

            Me.dsReports.dtBankCurrency.Clear()
            If mycon.connect Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "selectBankCurrencyByID"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pBankID", bnkid)
                    Me.MySqlDataAdapter1.SelectCommand = mycmd
                End With

                Me.MySqlDataAdapter1.Fill(Me.dsReports.dtBankCurrency)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If mycmd.Connection IsNot Nothing Then mycmd.Connection.Close()
            mycmd.Dispose()

        End Try

    End Sub
End Class
