' Shows one account's transactions and journal details for a date range taken from two date
' pickers. The constructor that takes an id stores it and shows the account name, and on load both
' lists are filled only when that id is positive. The preset combo sets both pickers and then
' clicks the refresh button, which reloads both lists from the same range. Cell formatting paints
' zero amounts white on white so they look blank.
Imports LansaVex
Public Class UIChartAccountTransactions

    ''' <summary>
    ''' Zero means no account was given (parameterless constructor), so loading skips the queries.
    ''' </summary>
    Dim accId As Integer = 0
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub New(ByVal acId As Integer, ByVal accName As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.accId = acId
        Me.lblAccountname.Text = accName

    End Sub

    Private Sub UIChartAccountTransactions_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Guards against querying with the default id of zero.
        If accId > 0 Then
            loadAccountsTrans()
            loadAccountsJournalTrans()
        End If
    End Sub

    Private Sub loadAccountsTrans()
        ' Only the id matters here; the other arguments are placeholders, and CDate(Nothing)
        ' yields the default Date value.
        Dim acc As account = New account(accId, "", "", 0, Nothing, Nothing, "", "", 0, 0, CDate(Nothing), "", "", "")
        Dim objs As ArrayList

        ' Taking .Date drops the time part of each picker, so the range runs from whole day to
        ' whole day.
        objs = acc.SelectChartAccountTransactions(dtpFrom.Value.Date, dtpTo.Value.Date)

        lvBLExpenses.SetObjects(objs)

    End Sub

    Private Sub loadAccountsJournalTrans()
        Dim acc As account = New account(accId, "", "", 0, Nothing, Nothing, "", "", 0, 0, CDate(Nothing), "", "", "")
        Dim objs As ArrayList

        ' Uses the same picker range as loadAccountsTrans, so both lists always cover matching
        ' dates.
        objs = acc.SelectChartAccountTransactionJournalDetails(dtpFrom.Value.Date, dtpTo.Value.Date)

        lvTransDetails.SetObjects(objs)

    End Sub
    ''' <summary>
    ''' Runs on every index change, including changes made in code. Text is matched exactly, an
    ''' unmatched entry leaves the pickers as they are, and any exception is swallowed.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectedIndexChanged
        Try
            Dim iM As Integer
            Dim iD As Integer
            Dim iR As Integer
            Dim tdfr As DateTime
            Dim tdto As DateTime

            If cboDate.Text = "Today" Then

                Me.dtpFrom.Value = Now.Date
                Me.dtpTo.Value = Now.Date
                ' PerformClick routes through btnRefresh_Click, so both lists reload with the new
                ' range.
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month" Then

                iD = 1
                ' DaysInMonth gives the last day, for example 29 for February in a leap year.
                iR = Date.DaysInMonth(Now.Year, Now.Month)
                tdfr = New Date(Now.Year, Now.Month, iD)
                tdto = New Date(Now.Year, Now.Month, iR)

                dtpFrom.Value = tdfr
                dtpTo.Value = tdto
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then
                iD = 1
                iR = Date.DaysInMonth(Now.Year, Now.Month)
                tdfr = New Date(Now.Year, Now.Month, iD)
                tdto = Date.Today

                dtpFrom.Value = tdfr
                dtpTo.Value = tdto
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Yesterday" Then
                ' TimeSpan(1) is one tick, so midnight minus it is the last instant of the
                ' previous day. The loaders take .Date, which turns that into yesterday.
                Dim ts As New TimeSpan(1)
                tdfr = Now.Date.Subtract(ts)

                dtpFrom.Value = tdfr
                dtpTo.Value = tdfr
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last month" Then
                iD = 1
                ' In January iM becomes 0, which wraps to December of the previous year.
                iM = Now.Month - 1
                Dim yr As Integer
                If iM = 0 Then
                    iM = 12
                    yr = Now.Year - 1
                Else
                    yr = Now.Year
                End If
                tdfr = New Date(yr, iM, iD)
                ' Days are counted in the wrapped year and month, so the range still ends on 31
                ' December in the January case.
                iR = Date.DaysInMonth(yr, iM)
                tdto = New Date(yr, iM, iR)

                dtpFrom.Value = tdfr
                dtpTo.Value = tdto
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year" Then

                tdfr = New Date(Now.Year, 1, 1)
                tdto = New Date(Now.Year, 12, 31)

                dtpFrom.Value = tdfr
                dtpTo.Value = tdto
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year" Then
                tdfr = New Date(Now.Year - 1, 1, 1)
                tdto = New Date(Now.Year - 1, 12, 31)

                dtpFrom.Value = tdfr
                dtpTo.Value = tdto
                btnRefresh.PerformClick()


            ElseIf cboDate.Text = "This year to date" Then
                tdfr = New Date(Now.Year, 1, 1)
                tdto = Date.Today

                dtpFrom.Value = tdfr
                dtpTo.Value = tdto
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year to date" Then
                tdfr = New Date(Now.Year - 1, 1, 1)
                ' Ends on today's date one year back; on 29 February AddYears gives 28 February.
                tdto = Date.Today.AddYears(-1)

                dtpFrom.Value = tdfr
                dtpTo.Value = tdto
                btnRefresh.PerformClick()

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        loadAccountsTrans()
        loadAccountsJournalTrans()
    End Sub

    ''' <summary>
    ''' Casts each row model to account, so every object in the list must be an account. A zero
    ''' debit, credit or balance cell is hidden by painting it white on white.
    ''' </summary>
    Private Sub lvBLExpenses_FormatCell(sender As Object, e As BrightIdeasSoftware.FormatCellEventArgs) Handles lvBLExpenses.FormatCell
        If e.ColumnIndex = Me.OlvColumn128.Index Then
            Dim c As account = CType(e.Model, account)
            If c.DrBalance = 0 Then
                e.SubItem.BackColor = Color.White
                e.SubItem.ForeColor = Color.White
            End If

        End If
        If e.ColumnIndex = OlvColumn2.Index Then
            Dim c As account = CType(e.Model, account)
            If c.CrBalance = 0 Then
                e.SubItem.BackColor = Color.White
                e.SubItem.ForeColor = Color.White
            End If
        End If
        If e.ColumnIndex = OlvColumn3.Index Then
            Dim c As account = CType(e.Model, account)
            If c.accountBalance = 0 Then
                e.SubItem.BackColor = Color.White
                e.SubItem.ForeColor = Color.White
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same hiding rule for the details list, but only for the debit and credit columns.
    ''' </summary>
    Private Sub lvTransDetails_FormatCell(sender As Object, e As BrightIdeasSoftware.FormatCellEventArgs) Handles lvTransDetails.FormatCell
        If e.ColumnIndex = OlvColumn7.Index Then
            Dim c As account = CType(e.Model, account)
            If c.DrBalance = 0 Then
                e.SubItem.BackColor = Color.White
                e.SubItem.ForeColor = Color.White
            End If
        End If
        If e.ColumnIndex = OlvColumn8.Index Then
            Dim c As account = CType(e.Model, account)
            If c.CrBalance = 0 Then
                e.SubItem.BackColor = Color.White
                e.SubItem.ForeColor = Color.White
            End If
        End If
    End Sub
End Class
