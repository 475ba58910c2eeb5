''' <summary>
''' Builds three stock reports for a date range: a movement ledger for the single item picked in
''' cboReportItem, a combined ledger for the items checked in lvCharges, and a stock balance for the
''' items checked in lvStockCharges. Each report follows the same order: company() loads the company
''' details, Dates() stores the chosen range, Header() writes myHeader as the title, then a query
''' fills a dsLogistics table and the matching viewer is refreshed. The date pickers are shared by
''' every report and kept so that the From date never passes the To date. The item lists are loaded
''' once, when the form loads.
''' </summary>
Public Class UIRunningTotalReport

    Dim empid As Integer
    Dim mycon As New LansaVex.conn
    Dim reportHeader As String = ""
    Dim rType As String = ""
    ''' <summary>
    ''' Id of the item for the single-item ledger, updated by both cboReportItem handlers; it stays
    ''' 0 until an item is chosen.
    ''' </summary>
    Dim rTypeID As Integer = 0
    Dim ld As New loadsticombos

    Private Sub UIRunningTotalReport_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Fills the item combo first, then starts the async load that fills both checked lists.
        loadDescriptions()
        searchItem()
    End Sub

    Private Sub loadDescriptions()
        ld.loadProductItems(cboReportItem)
    End Sub

    ''' <summary>
    ''' Report title read by Header(); Report() sets it itself, while AllReport and StockReport rely
    ''' on their link handlers to set it first.
    ''' </summary>
    Dim myHeader As String = ""
    Private Sub AllReport()
        ' With nothing checked, no query runs and the viewer keeps its previous contents.
        If lvCharges.CheckedItems.Count > 0 Then
            company()
            Dates()
            Header()
            ' As an Async Sub this returns at its first Await, so the refresh below can run before
            ' every checked item has been filled.
            AllItemsRunningTotal()
            ReportViewer2.RefreshReport()
        Else
            MsgBox("Please Select Items")
        End If
    End Sub

    Private Sub Report()
        myHeader = "ITEM MOVEMENT LEDGER REPORT"
        company()
        Dates()
        Header()
        PurchasesReceived()
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub StockReport()
        If lvStockCharges.CheckedItems.Count > 0 Then
            company()
            Dates()
            Header()
            StockRunningTotal()
            ReportViewer3.RefreshReport()
        Else
            MsgBox("Please Select Items")
        End If
    End Sub

    Public Sub Dates()
        Try
            Dim dc As DataColumn = Me.dsReports.Tables("dtDates").Columns(0)
            Dim dr As DataRow = Me.dsReports.Tables("dtDates").NewRow

            ' Clearing before the Add keeps dtDates at exactly one row, so the report always shows
            ' the current range. Any error is swallowed and leaves the table as it was.
            Me.dsReports.dtDates.Clear()

            dr("datefrom") = dtpFrom.Value.Date
            dr("dateto") = dtpTo.Value.Date

            Me.dsReports.dtDates.Rows.Add(dr)
        Catch ex As Exception
        Finally
        End Try
    End Sub

    Public Sub Header()
        Try
            Dim dc As DataColumn = Me.dsPurchaseOrder.Tables("dtReportTitle").Columns(0)
            Dim dr As DataRow = Me.dsPurchaseOrder.Tables("dtReportTitle").NewRow

            Me.dsPurchaseOrder.dtReportTitle.Clear()

            ' Each report sets myHeader before calling this, so the title matches the report
            ' being run.
            dr("Header") = Me.myHeader

            Me.dsPurchaseOrder.dtReportTitle.Rows.Add(dr)
        Catch ex As Exception
        Finally
        End Try
    End Sub

    Public Sub company()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        ' Cleared before the fill so that repeated runs do not pile up duplicate company rows.
        Me.dsReports.dtCompanyDetails.Clear()

        Try
            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "Select * from Companydetails"
                    .CommandType = CommandType.Text
                End With

                MySqlDataAdapter1.SelectCommand = cmd

                MySqlDataAdapter1.Fill(Me.dsReports.dtCompanyDetails)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' If connect failed, Connection was never set and there is nothing to close.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub


    Public Sub PurchasesReceived()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        ' The ledger table is emptied even when the connection fails, so stale rows from an
        ' earlier run are never shown.
        Me.dsLogistics.dtRunningTotal.Clear()

        Try
            If mycon.connect Then

                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectItemRunningTotals"

                    ' Uses the last item committed in the combo; with no choice made, 0 is sent.
                    .Parameters.AddWithValue("pChargeID", rTypeID)

                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pdatefrom", Me.dtpFrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", Me.dtpTo.Value.Date)


                End With

                MySqlDataAdapter1.SelectCommand = cmd

                MySqlDataAdapter1.Fill(Me.dsLogistics.dtRunningTotal)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Private Sub cboReportItem_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboReportItem.SelectionChangeCommitted
        Try
            ' If SelectedItem is not a productItem, or is Nothing, the cast or member access
            ' throws, and rTypeID keeps its earlier value.
            rTypeID = CType(cboReportItem.SelectedItem, LansaVex.productItem).ProductItemid
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Report()
    End Sub

    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Dim month, daysofmonth, lastday, year As Integer
        Dim startDate, enddate As Date

        Try

            ' Every branch sets both pickers and then clicks Refresh, so choosing a range reruns
            ' only the single-item ledger. The From picker is set first. When the new From date
            ' lies after the old To date, the dtpFrom handler pushes To forward, and the next line
            ' then sets To properly.
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date

                dtpTo.Value = Now.Date
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month" Then
                daysofmonth = 1
                ' DaysInMonth covers leap years, so in a 29-day February the range runs from day 1
                ' to day 29.
                lastday = Date.DaysInMonth(Now.Year, Now.Month)

                startDate = New Date(Now.Year, Now.Month, 1)

                enddate = New Date(Now.Year, Now.Month, lastday)

                dtpFrom.Value = startDate

                dtpTo.Value = enddate
                btnRefresh.PerformClick()


            ElseIf cboDate.Text = "This month to date" Then
                daysofmonth = 1
                lastday = Date.DaysInMonth(Now.Year, Now.Month)

                startDate = New Date(Now.Year, Now.Month, 1)
                enddate = Date.Today


                dtpFrom.Value = startDate

                dtpTo.Value = enddate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                ' TimeSpan(1) is one tick, not one day. Today's midnight minus one tick is the
                ' last instant of yesterday, and because the query takes .Date, the range becomes
                ' the whole of yesterday.
                Dim td As New TimeSpan(1)
                startDate = Now.Date.Subtract(td)


                dtpFrom.Value = startDate

                dtpTo.Value = startDate

                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then

                daysofmonth = 1
                month = Now.Month - 1

                ' In January, month becomes 0 here, so the range wraps to December of the previous
                ' year (month 12, days 1 to 31).
                If month = 0 Then
                    month = 12
                    year = Now.Year - 1
                Else
                    year = Now.Year
                End If


                startDate = New Date(year, month, 1)

                lastday = Date.DaysInMonth(year, month)

                enddate = New Date(year, month, lastday)


                dtpFrom.Value = startDate

                dtpTo.Value = enddate

                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year" Then
                startDate = New Date(Now.Year, 1, 1)

                enddate = New Date(Now.Year, 12, 31)



                dtpFrom.Value = startDate
                dtpTo.Value = enddate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year" Then

                startDate = New Date(Now.Year - 1, 1, 1)
                enddate = New Date(Now.Year - 1, 12, 31)


                dtpFrom.Value = startDate

                dtpTo.Value = enddate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year to date" Then

                startDate = New Date(Now.Year, 1, 1)
                enddate = Date.Today


                dtpFrom.Value = startDate
                dtpTo.Value = enddate
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year to date" Then

                startDate = New Date(Now.Year - 1, 1, 1)
                ' AddYears(-1) keeps the same month and day a year back. A 29 February becomes 28
                ' February.
                enddate = Date.Today.AddYears(-1)


                dtpFrom.Value = startDate

                dtpTo.Value = enddate
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboReportItem_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboReportItem.SelectedIndexChanged
        Try
            ' Same as the commit handler, so the id also updates when the index changes from code.
            rTypeID = CType(cboReportItem.SelectedItem, LansaVex.productItem).ProductItemid
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkAllProducts_LinkClicked(sender As Object, e As EventArgs) Handles lnkAllProducts.LinkClicked
        myHeader = "ITEM MOVEMENT LEDGER REPORT"

        AllReport()
    End Sub

    Private Sub btnCheckAll_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxCheckAll.CheckedChanged
        If chkbxCheckAll.Checked Then
            ' Affects only lvCharges; the stock list has its own check-all box.
            Me.lvCharges.CheckAll()
        Else
            Me.lvCharges.UncheckAll()
        End If
    End Sub

    Private Sub KryptonLinkLabel1_LinkClicked(sender As Object, e As EventArgs) Handles lnkCalculateStock.LinkClicked
        myHeader = "ITEM STOCK AS AT"

        StockReport()
    End Sub

    Private Sub chkbxStockCharges_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxStockCharges.CheckedChanged
        If chkbxStockCharges.Checked Then
            Me.lvStockCharges.CheckAll()
        Else
            Me.lvStockCharges.UncheckAll()
        End If
    End Sub

    Private Sub dtpTo_ValueChanged(sender As Object, e As EventArgs) Handles dtpTo.ValueChanged
        ' This handler and the dtpFrom handler together keep From on or before To. Whichever
        ' picker moves drags the other along, and neither handler changes the value that was just
        ' set.
        If dtpTo.Value < dtpFrom.Value Then
            dtpFrom.Value = dtpTo.Value
        End If
    End Sub

    Private Sub dtpFrom_ValueChanged(sender As Object, e As EventArgs) Handles dtpFrom.ValueChanged
        If dtpFrom.Value > dtpTo.Value Then
            dtpTo.Value = dtpFrom.Value
        End If
    End Sub

    Private Async Sub searchItem()
        ' Used only to call selectProductCharges; none of these constructor values reach the
        ' lists.
        Dim ci As New LansaVex.productItem(0, "", "", Nothing, 0, Nothing, 0, Nothing, Nothing, Nothing, "", Nothing, False, Nothing, "", Nothing)
        Dim aryCharges As ArrayList

        aryCharges = Await ci.selectProductCharges

        ' Both lists get the same ArrayList, so the two lists offer the same items, each with its
        ' own checks.
        lvCharges.SetObjects(aryCharges)
        lvStockCharges.SetObjects(aryCharges)
    End Sub

    Public Async Sub AllItemsRunningTotal()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        ' All checked items are appended into this one table, one stored-procedure call per item,
        ' so rows for several items end up side by side.
        Me.dsLogistics.dtRunningTotal.Clear()

        Try

            For Each itm As LansaVex.productItem In lvCharges.CheckedObjects
                If mycon.connect Then
                    With cmd
                        ' One command is reused across the whole loop. It connects again for each
                        ' item, and an item whose connect fails is skipped.
                        .Connection = mycon._cn
                        .CommandText = "SelectItemRunningTotals"

                        .Parameters.AddWithValue("pChargeID", itm.ProductItemid)

                        .CommandType = CommandType.StoredProcedure

                        .Parameters.AddWithValue("pdatefrom", Me.dtpFrom.Value.Date)
                        .Parameters.AddWithValue("pdateto", Me.dtpTo.Value.Date)
                    End With

                    MySqlDataAdapter1.SelectCommand = cmd

                    Await MySqlDataAdapter1.FillAsync(Me.dsLogistics.dtRunningTotal)
                End If
                ' Without this clear, the next AddWithValue calls would add a second set of
                ' parameters with the same names.
                cmd.Parameters.Clear()
            Next


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs once, after the loop, for the command's last connection.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same per-item loop as AllItemsRunningTotal, but calls the balances procedure and
    ''' fills dtRunningTotalBalances from lvStockCharges.
    ''' </summary>
    Public Async Sub StockRunningTotal()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Me.dsLogistics.dtRunningTotalBalances.Clear()

        Try

            For Each itm As LansaVex.productItem In lvStockCharges.CheckedObjects
                If mycon.connect Then
                    With cmd
                        .Connection = mycon._cn
                        .CommandText = "SelectItemRunningTotalBalances"

                        .Parameters.AddWithValue("pChargeID", itm.ProductItemid)

                        .CommandType = CommandType.StoredProcedure

                        .Parameters.AddWithValue("pdatefrom", Me.dtpFrom.Value.Date)
                        .Parameters.AddWithValue("pdateto", Me.dtpTo.Value.Date)
                    End With

                    MySqlDataAdapter1.SelectCommand = cmd

                    Await MySqlDataAdapter1.FillAsync(Me.dsLogistics.dtRunningTotalBalances)
                End If
                ' Clearing is needed here too, because the reused command would otherwise carry
                ' every earlier item's parameters.
                cmd.Parameters.Clear()
            Next


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

End Class
