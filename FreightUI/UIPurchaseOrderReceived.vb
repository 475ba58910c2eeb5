' Builds a purchase order report on a Windows form by filling typed datasets from MySQL and
' refreshing a report viewer bound to them. The user picks a date range, either through preset
' choices or the two date pickers, plus a report type with an optional supplier, item or location,
' or else a status. Report and StatusReport each run the same fixed sequence: company details, the
' date-range row, the title row, then the detail rows, and only then redraw the viewer. Selection
' handlers set the title, type and id fields that later feed the query parameters.
Imports LansaVex
Imports MySql.Data.MySqlClient
Public Class UIPurchaseOrderReceived
    Dim empid As Integer
    ''' <summary>
    ''' Single connection holder shared by every query method; each of them closes the connection in
    ''' its Finally block, so the next call has to reconnect.
    ''' </summary>
    Dim mycon As New conn
    ''' <summary>
    ''' Report title; set from whichever of cboReportType or cboStatus was committed last.
    ''' </summary>
    Dim reportHeader As String = ""
    ''' <summary>
    ''' Filter kind sent as pItemType: "All", "Supplier", "Description" or "Location".
    ''' </summary>
    Dim rType As String = ""
    ''' <summary>
    ''' Key of the chosen supplier, item or location; reset to 0 only when the type is "PURCHASES
    ''' RECEIVED".
    ''' </summary>
    Dim rTypeID As Integer = 0
    Dim ld As New loadsticombos
    Private Sub UILogBookGroup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ReportViewer2.RefreshReport()
    End Sub
    Sub Dates()
        Try
            ' The table is cleared before the new row is added, so the report always sees exactly
            ' one date-range row.
            Dim dc As DataColumn = dsReports.Tables("dtDates").Columns(0)
            Dim dr As DataRow = dsReports.Tables("dtDates").NewRow
            dsReports.dtDates.Clear()
            dr("datefrom") = dtpFrom.Value.Date
            dr("dateto") = dtpTo.Value.Date
            dsReports.dtDates.Rows.Add(dr)
        Catch ex As Exception
        Finally

        End Try


    End Sub

    Sub Header()
        Try
            Dim dc As DataColumn = dsPurchaseOrder.Tables("dtReportTitle").Columns(0)
            Dim dr As DataRow = dsPurchaseOrder.Tables("dtReportTitle").NewRow
            ' Clearing before Add keeps the title table to a single row.
            dsPurchaseOrder.dtReportTitle.Clear()
            dr("Header") = reportHeader
            dsPurchaseOrder.dtReportTitle.Rows.Add(dr)
        Catch ex As Exception
        Finally

        End Try


    End Sub

    Sub company()
        Dim cmd As New MySqlCommand
        dsReports.dtCompanyDetails.Clear()

        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "Select * from Companydetails"
                    .CommandType = CommandType.Text
                End With
                ' The one data adapter is reused across queries; its SelectCommand is replaced on
                ' every call.
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsReports.dtCompanyDetails)

        Catch ex As Exception

        Finally
            ' The connection is reached through the command, so it is only closed if connect
            ' succeeded and it was assigned.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Private Sub loadDescriptions()
        ld.loadProductItems(Me.cboReportItem)
    End Sub
    Private Sub loadLocations()
        ld.loadStorelocations(Me.cboReportItem)
    End Sub
    Private Sub loadSuppliers()
        ld.loadSuppliersBySupplier(Me.cboReportItem)
    End Sub
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Report()
    End Sub

    ''' <summary>
    ''' All supporting tables are filled before the detail rows, and the viewer is refreshed last so
    ''' it renders with every table populated.
    ''' </summary>
    Private Sub Report()
        company()
        Dates()
        Header()
        PurchasesReceived()
        Me.ReportViewer2.RefreshReport()
    End Sub

    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted

        Try
            Dim m As Integer, d As Integer, daysInMonth As Integer
            Dim dat1, dat2 As Date
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month" Then
                d = 1
                ' Gives the last day of the current month, so the range covers the whole month,
                ' including 29 days for a leap-year February.
                daysInMonth = Date.DaysInMonth(Now.Year, Now.Month)
                dat1 = New Date(Now.Year, Now.Month, 1)
                dat2 = New Date(Now.Year, Now.Month, daysInMonth)
                dtpFrom.Value = dat1
                dtpTo.Value = dat2
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then
                d = 1
                daysInMonth = Date.DaysInMonth(Now.Year, Now.Month)
                dat1 = New Date(Now.Year, Now.Month, 1)
                dat2 = Date.Today
                dtpFrom.Value = dat1
                dtpTo.Value = dat2
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                ' New TimeSpan(1) is a single tick, so this is the last instant of the previous
                ' day; later reads use .Value.Date, so the query sees yesterday's date.
                dat1 = Now.Date.Subtract(New TimeSpan(1))
                dtpFrom.Value = dat1
                dtpTo.Value = dat1
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then

                ' In January m becomes 0, which wraps to month 12 of the previous year, giving
                ' December 1 to December 31.
                m = Now.Month - 1
                Dim y As Integer

                If m = 0 Then
                    m = 12
                    y = Now.Year - 1
                Else
                    y = Now.Year
                End If

                d = 1
                dat1 = New Date(y, m, 1)
                daysInMonth = Date.DaysInMonth(y, m)
                dat2 = New Date(y, m, daysInMonth)
                dtpFrom.Value = dat1
                dtpTo.Value = dat2
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year" Then

                dat1 = New Date(Now.Year, 1, 1)
                dat2 = New Date(Now.Year, 12, 31)
                dtpFrom.Value = dat1
                dtpTo.Value = dat2
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year" Then

                dat1 = New Date(Now.Year - 1, 1, 1)
                dat2 = New Date(Now.Year - 1, 12, 31)
                dtpFrom.Value = dat1
                dtpTo.Value = dat2
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year to date" Then

                dat1 = New Date(Now.Year, 1, 1)
                dat2 = Date.Today
                dtpFrom.Value = dat1
                dtpTo.Value = dat2
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year to date" Then

                dat1 = New Date(Now.Year - 1, 1, 1)
                ' Same day and month one year back; AddYears turns February 29 into February 28.
                dat2 = Date.Today.AddYears(-1)
                dtpFrom.Value = dat1
                dtpTo.Value = dat2
                btnRefresh.PerformClick()

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpFrom.CloseUp
        Try
            ' Whichever picker was just closed wins: the other one moves so that From never
            ' exceeds To.
            If dtpTo.Value < dtpFrom.Value Then
                dtpTo.Value = dtpFrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpTo.CloseUp
        Try
            If dtpTo.Value < dtpFrom.Value Then
                dtpFrom.Value = dtpTo.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Sub PurchasesReceived()

        Dim cmd As New MySqlCommand
        dsPurchaseOrder.dtPurchasesReceived.Clear()

        Try
            ' The parameter names must match the selectPurchaseOrdersReceived procedure. pItemID
            ' is 0 when pItemType is "All".
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectPurchaseOrdersReceived"
                    .Parameters.AddWithValue("pItemID", rTypeID)
                    .Parameters.AddWithValue("pItemType", rType)
                    .CommandType = CommandType.StoredProcedure
                    ' Only the date part is sent, so time-of-day on the pickers never narrows the
                    ' range.
                    .Parameters.AddWithValue("pdatefrom", dtpFrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpTo.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsPurchaseOrder.dtPurchasesReceived)


        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills the same dtPurchasesReceived table as PurchasesReceived, so the status report renders
    ''' through the same report table. The status is taken straight from cboStatus text.
    ''' </summary>
    Sub PurchasesOrderStatus()

        Dim cmd As New MySqlCommand
        dsPurchaseOrder.dtPurchasesReceived.Clear()

        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectOrderStatusByDate1"
                    .Parameters.AddWithValue("pStatus", cboStatus.Text)
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdatefrom", dtpFrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpTo.Value.Date)
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsPurchaseOrder.dtPurchasesReceived)


        Catch ex As Exception

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Private Sub cboReportType_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboReportType.SelectionChangeCommitted

        ' The combo text is both the title and the key for choosing the filter kind below.
        reportHeader = Me.cboReportType.Text

        If cboReportType.Text = "PURCHASES RECEIVED" Then
            rType = "All"
        ElseIf cboReportType.Text = "PURCHASES RECEIVED BY SUPPLIER" Then
            ' Repopulates cboReportItem with the list for this type; rTypeID keeps its old value
            ' until an entry is selected there.
            loadSuppliers()
            rType = "Supplier"
        ElseIf cboReportType.Text = "PURCHASES RECEIVED BY ITEM" Then
            rType = "Description"
            loadDescriptions()
        ElseIf cboReportType.Text = "PURCHASES RECEIVED BY LOCATION" Then
            rType = "Location"
            loadLocations()
        End If

    End Sub

    ''' <summary>
    ''' The type of the cast must match what the loader put into cboReportItem, so this relies on
    ''' cboReportType.Text still naming the type that loaded the list.
    ''' </summary>
    Private Sub cboReportItem_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboReportItem.SelectedIndexChanged
        If cboReportType.Text = "PURCHASES RECEIVED" Then
            rType = "All"
            rTypeID = 0
        ElseIf cboReportType.Text = "PURCHASES RECEIVED BY SUPPLIER" Then

            rTypeID = CType(cboReportItem.SelectedItem, supplier).supplierid
        ElseIf cboReportType.Text = "PURCHASES RECEIVED BY ITEM" Then

            rTypeID = CType(cboReportItem.SelectedItem, productItem).ProductItemid
        ElseIf cboReportType.Text = "PURCHASES RECEIVED BY LOCATION" Then

            rTypeID = CType(cboReportItem.SelectedItem, [location]).locationid
        End If

    End Sub

    Private Sub cboReportType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboReportType.SelectedIndexChanged

    End Sub


    Private Sub cboStatus_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboStatus.SelectionChangeCommitted
        ' Committing a status runs its report at once, unlike the report type, which waits for
        ' btnRefresh.
        reportHeader = Me.cboStatus.Text
        StatusReport()
    End Sub

    ''' <summary>
    ''' Same sequence as Report, but the detail rows come from the status query.
    ''' </summary>
    Private Sub StatusReport()
        company()
        Dates()
        Header()

        PurchasesOrderStatus()

        Me.ReportViewer2.RefreshReport()
    End Sub
End Class
