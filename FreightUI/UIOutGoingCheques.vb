' Lists outgoing cheques for the date range set in two pickers, and can delete one. It fills typed
' dataset tables for two report viewers, fills a list view asynchronously, and loads company
' details. Load and Refresh run the same loaders in the same order, and the date-preset combo only
' sets the pickers and clicks Refresh. Each loader replaces the SelectCommand on the shared
' MySqlDataAdapter1 before filling, so they run one after another. Clicking a list row stores its
' amount and transaction number in fields that the delete handler reads; a successful delete
' reloads everything except company details.
Imports BrightIdeasSoftware
Imports MySql.Data.MySqlClient

Public Class UIOutGoingCheques
    Dim mycon As New LansaVex.conn
    ''' <summary>
    ''' Set by getobj from the clicked row, and they stay 0 until a row has been clicked.
    ''' </summary>
    Dim vAmount As Decimal
    Dim vtransNo As Integer
    ''' <summary>
    ''' Every loader reads dtpFrom and dtpTo, so the pickers' starting values set the range of the
    ''' first load.
    ''' </summary>
    Private Sub UIOutGoingCheques_Load(sender As Object, e As EventArgs) Handles Me.Load
        loadstatement()
        loadCheques()
        companydetails()
        loadBankstatement()

        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()
    End Sub
    ''' <summary>
    ''' Any exception is caught and ignored, with no message, unlike the statement loaders.
    ''' </summary>
    Private Sub companydetails()
        Dim comp As New MySqlCommand
        Try
            If mycon.connect = True Then
                With comp
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = comp
            End If

            dsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
        Catch ex As Exception
        Finally
            ' Connection is Nothing when connect failed, so the close is skipped.
            If comp.Connection IsNot Nothing Then comp.Connection.Close()
            comp.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Text that matches no preset changes nothing. Each branch sets both pickers and then clicks
    ''' Refresh.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month" Then
                Dim fday As Integer = 1
                ' DaysInMonth gives the month's last day, for example 29 for a February in a leap
                ' year.
                Dim lastday As Integer = Date.DaysInMonth(Now.Year, Now.Month)
                Dim dfrom As New Date(Now.Year, Now.Month, 1)
                Dim dTo As New Date(Now.Year, Now.Month, lastday)
                dtpFrom.Value = dfrom
                dtpTo.Value = dTo
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                Dim fday As Integer = 1
                Dim lastday As Integer = Date.DaysInMonth(Now.Year, Now.Month)
                Dim dfrom As New Date(Now.Year, Now.Month, 1)
                Dim dTo As Date = Date.Today
                dtpFrom.Value = dfrom
                dtpTo.Value = dTo
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Yesterday" Then
                ' TimeSpan(1) is one tick, so this gives 23:59:59.9999999 of the previous day. The
                ' loaders pass .Date, which turns it into yesterday.
                Dim subtractingTime As New TimeSpan(1)
                Dim diffTime As Date = Now.Date.Subtract(subtractingTime)
                dtpFrom.Value = diffTime
                dtpTo.Value = diffTime
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last month" Then
                Dim fday As Integer = 1
                ' A current month of 1 gives 0, which becomes month 12 of the previous year.
                Dim monthnum As Integer = Now.Month - 1
                Dim yrnum As Integer
                If monthnum = 0 Then
                    monthnum = 12
                    yrnum = Now.Year - 1
                Else
                    yrnum = Now.Year
                End If
                Dim dfrom As New Date(yrnum, monthnum, 1)
                Dim lastday As Integer = Date.DaysInMonth(yrnum, monthnum)
                Dim dTo As New Date(yrnum, monthnum, lastday)
                dtpFrom.Value = dfrom
                dtpTo.Value = dTo
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year" Then
                Dim dfrom As New Date(Now.Year, 1, 1)
                Dim dTo As New Date(Now.Year, 12, 31)
                dtpFrom.Value = dfrom
                dtpTo.Value = dTo
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year" Then

                Dim dfrom As New Date(Now.Year - 1, 1, 1)
                Dim dTo As New Date(Now.Year - 1, 12, 31)
                dtpFrom.Value = dfrom
                dtpTo.Value = dTo
                btnRefresh.PerformClick()


            ElseIf cboDate.Text = "This year to date" Then

                Dim dfrom As New Date(Now.Year, 1, 1)
                Dim dTo As Date = Date.Today
                dtpFrom.Value = dfrom
                dtpTo.Value = dTo
                btnRefresh.PerformClick()


            ElseIf cboDate.Text = "Last year to date" Then

                Dim dfrom As New Date(Now.Year - 1, 1, 1)
                ' AddYears(-1) on 29 February gives 28 February of the previous year.
                Dim dTo As Date = Date.Today.AddYears(-1)
                dtpFrom.Value = dfrom
                dtpTo.Value = dTo
                btnRefresh.PerformClick()


            End If


        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same order as Load. Reports are refreshed after the table fills, although
    ''' loadCheques may still be waiting on its query.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        loadstatement()
        loadCheques()
        companydetails()
        loadBankstatement()
        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()
    End Sub
    Public Sub loadstatement()
        Dim sn As New MySqlCommand
        Try
            ' Clearing before connecting means a failed connection leaves an empty table instead
            ' of rows from an earlier range.
            dsOtherExpenses.dtCheques.Clear()
            If mycon.connect = True Then
                With sn
                    .Connection = mycon._cn
                    .CommandText = "SelectOutGoingCheques"
                    .CommandType = CommandType.StoredProcedure
                    ' .Date removes the time part, so the procedure gets midnight for both bounds.
                    .Parameters.AddWithValue("pdatefrom", dtpFrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpTo.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = sn
                MySqlDataAdapter1.Fill(dsOtherExpenses.dtCheques)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs on success and on error, so the shared connection is closed after each fill.
            If sn.Connection IsNot Nothing Then sn.Connection.Close()
            sn.Dispose()
        End Try
    End Sub

    Public Sub loadBankstatement()
        Dim sn As New MySqlCommand
        Try
            ' Fills a different dataset from loadstatement, using the same date parameters, for
            ' the second report viewer.
            dsPettyCash.dtChequePayment.Clear()
            If mycon.connect = True Then
                With sn
                    .Connection = mycon._cn
                    .CommandText = "selectOutGoingBankchequesGroupChequeNos"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpFrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpTo.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = sn
                MySqlDataAdapter1.Fill(dsPettyCash.dtChequePayment)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If sn.Connection IsNot Nothing Then sn.Connection.Close()
            sn.Dispose()
        End Try
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteToolStripMenuItem.Click
        ' Any exception thrown by deleteInfo is caught and dropped without a message.
        If MsgBox("Are you sure you want to delete the selected record", vbQuestion + vbYesNo, "Deletion Confirmation") = vbYes Then
            Try
                deleteInfo()
            Catch ex As Exception

            End Try

        End If
    End Sub
    Private Sub deleteInfo()
        Dim pettycash As New LansaVex.pettycashtransaction
        ' The amount of the clicked row is passed along with its transaction number. Both come
        ' from getobj.
        pettycash.oldamount = vAmount

        ' A return value of 1 is the only one that triggers the reload.
        If pettycash.deleteChequetransaction(vtransNo) = 1 Then
            loadstatement()
            loadCheques()
            loadBankstatement()
            ReportViewer1.RefreshReport()
            ReportViewer2.RefreshReport()
        End If
    End Sub
    ''' <summary>
    ''' Async Sub, so callers continue at the Await, and the list fills later, once the query
    ''' finishes.
    ''' </summary>
    Private Async Sub loadCheques()
        Dim chq As New LansaVex.chequenumber
        Dim chqs As ArrayList = Await chq.selectChequeTransactions(dtpFrom.Value.Date, dtpTo.Value.Date)
        lvCheques.SetObjects(chqs)

    End Sub

    Private Async Sub lvCheques_Click(sender As Object, e As EventArgs) Handles lvCheques.Click
        Await getobj()
    End Sub
    Private Async Function getobj() As Threading.Tasks.Task(Of String)
        ' The short awaited delay lets pending click processing finish before SelectedObjects is
        ' read.
        Await Task.Delay(10)
        ' When several rows are selected, each one overwrites the fields, so the last one wins.
        For Each obj As LansaVex.chequenumber In lvCheques.SelectedObjects
            With obj
                vAmount = obj.chequeamount
                vtransNo = obj.TransNo
            End With
        Next
        ' The returned string is not used by lvCheques_Click.
        Return "OK"
    End Function
End Class
