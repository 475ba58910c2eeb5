' Builds a stock-issues report from a chosen report type, an optional filter entry and a date
' range, and shows it in ReportViewer2. Committing a report type sets the title text and the
' filter kind, then loads the matching list into cboReportItem. Picking an entry from that list
' stores its numeric id. The refresh button then fills the company details, the date range, the
' title and the issue rows, in that order, into in-memory tables before the viewer is refreshed.
' Choosing a date preset sets both pickers and clicks refresh itself.
Imports MySql.Data.MySqlClient
Imports LansaVex
Imports Microsoft.Reporting.WinForms
Public Class UIStockIssues
    Dim empid As Integer
    Dim mycon As New conn
    ''' <summary>
    ''' reportHeader becomes the report title. rType is the filter kind passed to the stored
    ''' procedure as pItemType, and it is set when a report type is committed.
    ''' </summary>
    Dim reportHeader As String = "", rType As String = ""
    ''' <summary>
    ''' Id of the entry picked in cboReportItem, passed as pItemID. It keeps its last value until
    ''' another entry is chosen or a branch resets it to 0.
    ''' </summary>
    Dim rTypeID As Integer = 0
    ''' <summary>
    ''' Helper that fills cboReportItem with locations, product items, departments or employees.
    ''' </summary>
    Dim ld As New loadsticombos
    Private Sub UILogBookGroup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ReportViewer2.RefreshReport()
    End Sub
    ''' <summary>
    ''' Replaces the single row of dtDates with the picker dates, with the time of day dropped, so
    ''' the report can print the covered range. Clearing first keeps the table to one row.
    ''' </summary>
    Sub Dates()
        Try

            Dim col As DataColumn = Me.dsReports.Tables("dtDates").Columns(0)
            Dim row As DataRow = Me.dsReports.Tables("dtDates").NewRow

            dsReports.dtDates.Clear()
            row("datefrom") = Me.dtpFrom.Value.Date
            row("dateto") = Me.dtpTo.Value.Date
            Me.dsReports.dtDates.Rows.Add(row)

        Catch ex As Exception

        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Follows the same one-row pattern for dtReportTitle, which holds the header text taken from
    ''' the report type.
    ''' </summary>
    Sub Header()
        Try

            Dim col As DataColumn = Me.dsPurchaseOrder.Tables("dtReportTitle").Columns(0)
            Dim row As DataRow = Me.dsPurchaseOrder.Tables("dtReportTitle").NewRow

            dsPurchaseOrder.dtReportTitle.Clear()
            row("Header") = Me.reportHeader
            Me.dsPurchaseOrder.dtReportTitle.Rows.Add(row)

        Catch ex As Exception

        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Reloads every row of Companydetails into dtCompanyDetails through the shared adapter, for
    ''' the report's company block.
    ''' </summary>
    Sub company()
        Dim dtcmd As New MySqlCommand
        Me.dsReports.dtCompanyDetails.Clear()

        Try

            If mycon.connect = True Then
                With dtcmd
                    .Connection = mycon._cn
                    .CommandText = "Select * from Companydetails"
                    .CommandType = CommandType.Text

                End With
                MySqlDataAdapter1.SelectCommand = dtcmd

            End If
            ' Fill runs even when connect returned False, and then uses whatever SelectCommand the
            ' adapter already holds.
            MySqlDataAdapter1.Fill(Me.dsReports.dtCompanyDetails)

        Catch ex As Exception

        Finally
            ' The connection is closed after each fill, so each report step opens its own through
            ' mycon.connect.
            If dtcmd.Connection IsNot Nothing Then
                dtcmd.Connection.Close()
            End If
            dtcmd.Dispose()
        End Try
    End Sub
    Private Sub loadDescriptions()
        ld.loadProductItems(Me.cboReportItem)

    End Sub
    Private Sub loadEmployees()
        ld.loademployees(Me.cboReportItem)

    End Sub
    Private Sub loadStations()
        ld.loadlocations(Me.cboReportItem)

    End Sub
    Private Sub loadDepts()
        Call ld.loaddepts(Me.cboReportItem)

    End Sub


    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Report()
    End Sub
    ''' <summary>
    ''' Each step loads a dataset table that the report reads. The viewer refresh comes last so that
    ''' it renders the freshly filled tables.
    ''' </summary>
    Private Sub Report()

        company()
        Dates()
        Header()
        StockIssued()
        ReportViewer2.RefreshReport()

    End Sub

    ''' <summary>
    ''' Each preset writes both pickers and then triggers refresh, so choosing a preset re-runs the
    ''' report at once. Text that matches no branch leaves the pickers unchanged and runs nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim sd As Date, ed As Date
            Dim day As Integer
            Dim month As Integer
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month" Then
                day = 1
                ' numOfDays gives the last day of the month, for example 29 for February 2024 or
                ' 30 for April.
                Dim numOfDays As Integer = Date.DaysInMonth(Now.Year, Now.Month)
                sd = New Date(Now.Year, Now.Month, 1)
                ed = New Date(Now.Year, Now.Month, numOfDays)
                dtpFrom.Value = sd
                dtpTo.Value = ed
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then
                day = 1
                Dim numOfDays As Integer = Date.DaysInMonth(Now.Year, Now.Month)
                sd = New Date(Now.Year, Now.Month, 1)
                ed = Today
                dtpFrom.Value = sd
                dtpTo.Value = ed
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Yesterday" Then
                Dim my_TimeSpan As New TimeSpan(1)
                sd = Now.Date.Subtract(my_TimeSpan)
                dtpFrom.Value = sd
                dtpTo.Value = sd
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last month" Then
                Dim numOfDays As Integer
                day = 1
                ' In January, month becomes 0, so the range wraps to the previous year's December,
                ' running from 1 December to 31 December.
                month = Now.Month - 1
                Dim year As Integer
                If month = 0 Then
                    month = 12
                    year = Now.Year - 1
                Else
                    year = Now.Year
                End If
                sd = New Date(year, month, 1)
                numOfDays = Date.DaysInMonth(year, month)
                ed = New Date(year, month, numOfDays)
                dtpFrom.Value = sd
                dtpTo.Value = ed
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year" Then
                sd = New Date(Now.Year, 1, 1)
                ed = New Date(Now.Year, 12, 31)
                dtpFrom.Value = sd
                dtpTo.Value = ed
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year" Then
                sd = New Date(Now.Year - 1, 1, 1)
                ed = New Date(Now.Year - 1, 12, 31)
                dtpFrom.Value = sd
                dtpTo.Value = ed
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year to date" Then
                sd = New Date(Now.Year, 1, 1)
                ed = Today
                dtpFrom.Value = sd
                dtpTo.Value = ed
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year to date" Then
                sd = New Date(Now.Year - 1, 1, 1)
                ' The range ends one year before today. For example, on 15 March it runs from 1
                ' January to 15 March of last year. From 29 February, AddYears gives 28 February.
                ed = Today.AddYears(-1)
                dtpFrom.Value = sd
                dtpTo.Value = ed
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Keeps the range ordered: if the new start falls after the end, the end moves up to match it.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpFrom.CloseUp
        Try
            Dim dtfrom As Date, dtTo As Date
            dtTo = dtpTo.Value
            dtfrom = dtpFrom.Value
            If dtTo < dtfrom Then
                dtpTo.Value = dtpFrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Applies the mirror rule: an end set before the start drags the start back to the same date.
    ''' </summary>
    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpTo.CloseUp
        Try
            Dim dtfrom As Date, dtTo As Date
            dtTo = dtpTo.Value
            dtfrom = dtpFrom.Value
            If dtTo < dtfrom Then
                dtpFrom.Value = dtpTo.Value
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Runs the selectStockIssued procedure with the filter kind, the filter id and the date-only
    ''' range, and refills dtStockIssues for the report body.
    ''' </summary>
    Public Sub StockIssued()
        Dim dtcmd As New MySqlCommand
        Me.dsPurchaseOrder.dtStockIssues.Clear()

        Try

            If mycon.connect = True Then
                With dtcmd
                    .Connection = mycon._cn
                    .CommandText = "selectStockIssued"
                    ' The parameter names must match the procedure's declared ones. rTypeID and
                    ' rType come from the combo handlers, so they reflect the last selections made
                    ' there.
                    .Parameters.AddWithValue("pItemID", Me.rTypeID)
                    .Parameters.AddWithValue("pItemType", Me.rType)
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", Me.dtpFrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", Me.dtpTo.Value.Date)

                End With
                MySqlDataAdapter1.SelectCommand = dtcmd
            End If
            MySqlDataAdapter1.Fill(Me.dsPurchaseOrder.dtStockIssues)

        Catch ex As Exception

        Finally
            If dtcmd.Connection IsNot Nothing Then
                dtcmd.Connection.Close()
            End If
            dtcmd.Dispose()
        End Try
    End Sub



    ''' <summary>
    ''' Every branch is keyed on the exact combo text. The header is taken before any matching, so
    ''' whatever text is committed becomes the title. The by-date type loads no list and sets rType
    ''' to "All"; each other type loads its matching list into cboReportItem.
    ''' </summary>
    Private Sub cboReportType_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboReportType.SelectionChangeCommitted
        reportHeader = cboReportType.Text
        If cboReportType.Text = "ITEMS ISSUED BY DATE" Then
            rType = "All"

        ElseIf cboReportType.Text = "ITEMS ISSUED BY LOCATION" Then
            loadStations()
            rType = "Stations"

        ElseIf cboReportType.Text = "ITEMS ISSUED BY ITEM DESCRIPTION" Then
            rType = "Description"
            loadDescriptions()

        ElseIf cboReportType.Text = "ITEMS ISSUED BY DEPARTMENT" Then
            rType = "Department"
            loadDepts()

        ElseIf cboReportType.Text = "ITEMS ISSUED BY EMPLOYEE" Then
            rType = "Employee"
            loadEmployees()
        End If

    End Sub




    ''' <summary>
    ''' Reads the chosen entry's id according to the current report type, by casting SelectedItem to
    ''' the class the loader put into the list. An empty selection or a failed cast raises an error
    ''' that is caught here, which leaves rTypeID unchanged.
    ''' </summary>
    Private Sub cboReportItem_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboReportItem.SelectedIndexChanged
        Try

            If cboReportType.Text = "ITEMS ISSUED BY DATES" Then
                Me.rType = "All"
                rTypeID = 0
                ' This branch locks the report-type combo, while each of the other branches
                ' re-enables it.
                cboReportType.Enabled = False
            ElseIf cboReportType.Text = "ITEMS ISSUED BY LOCATION" Then
                Dim st As location
                st = cboReportItem.SelectedItem
                Me.rTypeID = st.locationid
                cboReportType.Enabled = True
            ElseIf cboReportType.Text = "ITEMS ISSUED BY ITEM DESCRIPTION" Then
                Dim st As productItem
                st = cboReportItem.SelectedItem
                Me.rTypeID = st.ProductItemid
                cboReportType.Enabled = True
            ElseIf cboReportType.Text = "ITEMS ISSUED BY EMPLOYEE" Then
                Dim st As employee
                st = cboReportItem.SelectedItem
                Me.rTypeID = st.employeeid()
                cboReportType.Enabled = True
            ElseIf cboReportType.Text = "ITEMS ISSUED BY DEPARTMENT" Then
                Dim st As dept
                st = cboReportItem.SelectedItem
                Me.rTypeID = st.deptid
                Me.cboReportType.Enabled = True

            End If
        Catch ex As Exception

        End Try
    End Sub



    Private Sub cboReportType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboReportType.SelectedIndexChanged

    End Sub


    Private Sub cboDate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDate.SelectedIndexChanged

    End Sub
End Class
