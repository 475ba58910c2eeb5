' Shows a date-filtered or text-searched list of freight processing fee payments and lets the user
' delete one or open its receipt. Rows come from freightadminpayment queries and fill lvFreight
' with nine columns in a fixed order. Clicking a row stores the freight and payment ids from the
' last two columns, and the delete and receipt actions rely on them. The date-range combo sets
' both pickers and then refreshes through the Refresh button. The picker close-up handlers keep
' the start date no later than the end date.
Imports LansaVex

Public Class UIFreightAdminPaymentList

    Private Sub UIFreightPaymentList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadFreightProcessingFeesPaid()
    End Sub

    ''' <summary>
    ''' Payment id of the row last clicked in lvFreight, read by delete and receipt; it stays at its
    ''' default 0 until a row is clicked.
    ''' </summary>
    Private paymentID As Integer
    Private FreightID As Integer

    Private Sub lvFreight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvFreight.Click
        Dim lvItem As ListViewItem
        ' Columns 7 and 8 hold the freight id and payment id because both fill loops add those
        ' values eighth and ninth after the booking number.
        lvItem = lvFreight.SelectedItems(0)
        FreightID = CInt(lvItem.SubItems(7).Text)
        paymentID = CInt(lvItem.SubItems(8).Text)
        lvItem = Nothing
    End Sub

    ''' <summary>
    ''' Queries payments between the two picker dates, rebuilds the list, and totals the amounts per
    ''' place paid into the status bar labels.
    ''' </summary>
    Private Sub loadFreightProcessingFeesPaid()
        Try
            ' Built with a zero id and empty values only to reach the range query; none of its own
            ' fields are read here.
            Dim freightAdminPayment As New freightadminpayment(0, Decimal.Zero, Decimal.Zero, Decimal.Zero, Date.MinValue, Nothing, "", Nothing, Nothing, Date.MinValue, "")
            Dim originTotal As Decimal = 0
            Dim destinationTotal As Decimal = 0

            ' Taking .Date drops the time of day, so both ends of the range are compared as whole
            ' days.
            Dim paymentList As ArrayList = freightAdminPayment.selectFreightProcessingFeesPaid(dtpFrom.Value.Date, dtpTo.Value.Date)

            lvFreight.Items.Clear()
            ' When the query returns Nothing the list stays cleared and both status totals keep
            ' their previous text.
            If paymentList Is Nothing Then Exit Sub


            For Each item As freightadminpayment In paymentList

                ' The booking number becomes column 0, and each Add below fills the next column
                ' index, so reordering these calls shifts the columns read in lvFreight_Click.
                Dim lvItem As New ListViewItem(item.freight.House.oceanmaster.bookingnumber)


                With lvItem.SubItems
                    .Add(item.freight.House.oceanmaster.billoflading)
                    .Add(item.freight.House.consignee.name)
                    .Add(item.amountpaid)

                    ' A paid date equal to the string "2000-01-01" is shown as "N" rather than as
                    ' a date.
                    If item.datepaid = "2000-01-01" Then
                        .Add("N")
                    Else
                        .Add(item.datepaid)
                    End If

                    .Add(item.PlacePaid)
                    .Add(item.paymentmode)
                    .Add(item.freight.freightid)
                    .Add(item.freightpaymentid)

                    ' Only exact uppercase "ORIGIN" or "DESTINATION" values add to a total; a row
                    ' with any other place paid is listed but counted in neither.
                    If item.PlacePaid = "ORIGIN" Then originTotal += item.amountpaid
                    If item.PlacePaid = "DESTINATION" Then destinationTotal += item.amountpaid

                    lvFreight.Items.Add(lvItem)

                End With
            Next

            tsStatuslblDestinationAmt.Text = destinationTotal
            tsStatuslblOrigin.Text = originTotal

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Load Payments")
        End Try

    End Sub

    ''' <summary>
    ''' Maps each preset text to a from/to pair, writes it into the pickers, and reloads through
    ''' btnRefresh; unknown text changes nothing and any exception is ignored.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim intMonth As Integer
            Dim intFrom As Integer = 1
            Dim intTo As Integer
            Dim datFrom As Date
            Dim datTo As Date

            If cboDate.Text = "Today" Then
                Me.dtpFrom.Value = Date.Now.Date
                Me.dtpTo.Value = Date.Now.Date
                Call Me.btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month" Then

                ' DaysInMonth gives the last day, for example 30 in April, so the range covers the
                ' whole month.
                intTo = Date.DaysInMonth(Date.Now.Year, Date.Now.Month)
                datFrom = New Date(Date.Now.Year, Date.Now.Month, 1)
                datTo = New Date(Date.Now.Year, Date.Now.Month, intTo)

                Me.dtpFrom.Value = datFrom
                Me.dtpTo.Value = datTo
                Call Me.btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then
                intTo = Date.DaysInMonth(Date.Now.Year, Date.Now.Month)
                datFrom = New Date(Date.Now.Year, Date.Now.Month, 1)
                datTo = Date.Today
                Me.dtpFrom.Value = datFrom
                Me.dtpTo.Value = datTo

                Call Me.btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Yesterday" Then
                Dim oneday As New TimeSpan(1)
                datFrom = (Date.Now.Date - oneday)
                Me.dtpFrom.Value = datFrom
                Me.dtpTo.Value = datFrom
                Call Me.btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last month" Then
                ' In January the month becomes 0, so it wraps to 12 and the year drops by one,
                ' giving 1 December to 31 December of the previous year.
                intMonth = Date.Now.Month - 1
                If intMonth = 0 Then
                    intMonth = 12
                    intFrom = Date.Now.Year - 1
                Else
                    intFrom = Date.Now.Year
                End If
                datFrom = New Date(intFrom, intMonth, 1)
                intTo = Date.DaysInMonth(intFrom, intMonth)
                datTo = New Date(intFrom, intMonth, intTo)

                Me.dtpFrom.Value = datFrom
                Me.dtpTo.Value = datTo
                Call Me.btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year" Then

                datFrom = New Date(Date.Now.Year, 1, 1)
                datTo = New Date(Date.Now.Year, 12, 31)
                Me.dtpFrom.Value = datFrom
                Me.dtpTo.Value = datTo
                Call Me.btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year" Then

                datFrom = New Date(Date.Now.Year - 1, 1, 1)
                datTo = New Date(Date.Now.Year - 1, 12, 31)
                Me.dtpFrom.Value = datFrom
                Me.dtpTo.Value = datTo
                Call Me.btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year to date" Then

                datFrom = New Date(Date.Now.Year, 1, 1)
                datTo = Date.Today
                Me.dtpFrom.Value = datFrom
                Me.dtpTo.Value = datTo
                Call Me.btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year to date" Then

                datFrom = New Date(Date.Now.Year - 1, 1, 1)
                ' AddYears(-1) keeps today's month and day a year back, so the range runs from
                ' last year's 1 January to the same calendar day last year; 29 February becomes 28
                ' February.
                datTo = Date.Today.AddYears(-1)
                Me.dtpFrom.Value = datFrom
                Me.dtpTo.Value = datTo
                Call Me.btnRefresh.PerformClick()

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpFrom.CloseUp
        Try
            ' Closing the start picker after a later date pushes the end date forward to match, so
            ' the range is never reversed.
            If Me.dtpTo.Value < Me.dtpFrom.Value Then
                Me.dtpTo.Value = Me.dtpFrom.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpTo.CloseUp
        Try
            ' Closing the end picker before the start date pulls the start date back to match.
            If Me.dtpTo.Value < Me.dtpFrom.Value Then
                Me.dtpFrom.Value = Me.dtpTo.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        loadFreightProcessingFeesPaid()
    End Sub

    Private Sub tsAcceptPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsAcceptPayment.Click
        UIAcceptProcessingFee.ShowDialog()
    End Sub

    Private Sub cmnuDeletePayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuDeletePayment.Click
        ' Only the stored paymentID is meaningful in this object, as it identifies the row to
        ' delete.
        Dim freightAdminPayment As New freightadminpayment(paymentID, Decimal.Zero, Decimal.Zero, Decimal.Zero, Date.MinValue, Nothing, "", Nothing, Nothing, Date.MinValue, "")

        If MsgBox("This payment will be deleted", MsgBoxStyle.OkCancel, "Delete Payment") = MsgBoxResult.Ok Then
            ' The list is reloaded only when the delete call returns 1; any other result leaves
            ' the list unchanged without a message.
            If freightAdminPayment.deletefreightpayment() = 1 Then
                MsgBox("Deleted")
                loadFreightProcessingFeesPaid()
            End If
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' An empty search box does nothing, so the current list is kept.
        If txtSearch.TextLength > 0 Then
            selectFreightByParameter()
        End If

    End Sub

    ''' <summary>
    ''' Fills lvFreight the same way as the date query, with the same column order, but through the
    ''' text overload of the query. It leaves the origin and destination status totals unchanged.
    ''' </summary>
    Private Sub selectFreightByParameter()

        Try
            Dim freightAdminPayment As New freightadminpayment(0, Decimal.Zero, Decimal.Zero, Decimal.Zero, Date.MinValue, Nothing, "", Nothing, Nothing, Date.MinValue, "")

            Dim paymentList As ArrayList = freightAdminPayment.selectFreightProcessingFeesPaid(txtSearch.Text)

            lvFreight.Items.Clear()
            If paymentList Is Nothing Then Exit Sub


            For Each item As freightadminpayment In paymentList

                Dim lvItem As New ListViewItem(item.freight.House.oceanmaster.bookingnumber)


                With lvItem.SubItems
                    .Add(item.freight.House.oceanmaster.billoflading)
                    .Add(item.freight.House.consignee.name)
                    .Add(item.amountpaid)

                    If item.datepaid = "2000-01-01" Then
                        .Add("N")
                    Else
                        .Add(item.datepaid)
                    End If

                    .Add(item.PlacePaid)
                    .Add(item.paymentmode)
                    .Add(item.freight.freightid)
                    .Add(item.freightpaymentid)

                    lvFreight.Items.Add(lvItem)

                End With

            Next


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Search Payments")
        End Try

    End Sub

    Private Sub tsReceipt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsReceipt.Click
        ' Opens a receipt for the last clicked payment id, or 0 if no row has been clicked yet.
        Dim reportForm As New UIFreightReceipt(paymentID)
        reportForm.Show()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        UIFreightAdminFeeReport.Show()
    End Sub

    Private Sub lnkLblOrigin_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLblOrigin.LinkClicked
        UIFreightAdminFeeOrigin.Show()
    End Sub
End Class
