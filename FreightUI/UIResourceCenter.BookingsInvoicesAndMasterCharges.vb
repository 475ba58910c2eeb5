' Drives the ocean bookings view of the resource center: it loads masters into lvBLList for a date
' range or an expected list, shows the selected invoice's charges in a base list and a currency
' list with summed totals, and lists master expenses filtered by vendor type. Selection handlers
' copy key columns into hidden labels such as lblInvoiceID, lblItemId and lblTrackingId, and the
' loaders read those labels back, so a list must be clicked before its details load. Form fields
' shared across handlers include masterID, HouseID, dbArray, curRate and curSymbol. Most handlers
' discard exceptions, so a click with no row selected does nothing.
Imports ComponentFactory.Krypton.Toolkit
Imports LansaVex
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports Stimulsoft.Report
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Imaging
Imports AForge.Video
Imports AForge.Controls
Imports AForge.Video.DirectShow
Imports System.Drawing.Drawing2D
Imports System.Net.Mail


' Partial wrapper resource file, contains procedures common when dealing with Ocean/air related transactions
Partial Public Class UIResourceCenter
    Inherits Form

#Region "View Bookings | Ocean"

    ''' <summary>
    ''' Column 3 holds the item category and column 4 its id. The category is lower-cased before
    ''' matching, so "Passenger Car" shows the vehicle button. With no selection, SelectedItems(0)
    ''' throws and the Catch leaves the labels unchanged.
    ''' </summary>
    Private Sub lvItems_Click(sender As Object, e As EventArgs) Handles lvItems.Click
        Try
            Dim item As ListViewItem = lvItems.SelectedItems(0)
            lblVehicleCat.Text = item.SubItems(3).Text
            lblItemId.Text = item.SubItems(4).Text
            If lblVehicleCat.Text.ToLower.Contains("veh") Or lblVehicleCat.Text.ToLower.Contains("car") Or lblVehicleCat.Text.ToLower.Contains("automobile") Then
                btnVehicleDetails.Visible = True
            Else
                btnVehicleDetails.Visible = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnVehicleDetails_Click(sender As Object, e As EventArgs) Handles btnVehicleDetails.Click
        Try
            ' The dialog gets the item id and package id from labels filled by earlier clicks,
            ' plus the current HouseID. Hiding its command and detail panels before ShowDialog
            ' limits what the user sees in it.
            Dim addVeh As New AddNorraRixVehicles(lblItemId.Text, lblPackageID.Text, HouseID)
            addVeh.pnlCommands.Visible = False
            addVeh.PanVehicleDetails.Visible = False
            addVeh.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtMasterSearch_KeyUp(sender As Object, e As KeyEventArgs) Handles txtMasterSearch.KeyUp
        If e.KeyCode = Keys.Enter Then
        End If
    End Sub

    Private Sub lvTracking_Click(sender As Object, e As EventArgs) Handles lvTracking.Click
        Try
            ' Column 6 carries the tracking id and column 3 becomes the tooltip for the whole
            ' list, so the tooltip always reflects the last clicked row.
            Dim item As ListViewItem = lvTracking.SelectedItems(0)
            lblTrackingId.Text = item.SubItems(6).Text
            ToolTip2.SetToolTip(lvTracking, item.SubItems(3).Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub loadinvoicedetails()
        Try
            ' Only the invoice id from lblInvoiceID is meaningful here; the other constructor
            ' arguments are zero, empty or Nothing placeholders that act as the query key for
            ' selectclientinvoicedetail.
            Dim invd As New invoicedetail(0, 0, 0, 0, New LansaVex.clientinvoice(lblInvoiceID.Text, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, Nothing, Nothing), Nothing, 0, "", 0, 0, Nothing)
            lvCharges.Items.Clear()
            Dim arinv As ArrayList = invd.selectclientinvoicedetail()
            If arinv.Count > 0 Then

                pnlCharges.Visible = True

                ' Column order matters: calc_total_amounttax reads amount from SubItems(1) and tax
                ' from SubItems(2), so adding or moving a column here must be matched there.
                ' clientID is the form's field, not a value from the detail row.
                For Each invds As invoicedetail In arinv

                    Dim lvitm As New ListViewItem(invds.mycharge.chargename)
                    lvitm.SubItems.Add(invds.chargeamount)
                    lvitm.SubItems.Add(invds.chargetax)
                    lvitm.SubItems.Add(invds.totalCharge)
                    lvitm.SubItems.Add(clientID)
                    lvitm.SubItems.Add(invds.mycharge.chargeid)

                    lvCharges.Items.Add(lvitm)
                Next
                ' Totals are summed from the list rather than the detail objects, and any parse
                ' failure in them surfaces in this method's Catch.
                calc_total_amounttax()

            Else
                ' When no rows come back, the panel is hidden but the three totals boxes are not
                ' cleared, so they keep whatever the previous invoice put there.
                pnlCharges.Visible = False

            End If
        Catch ex As Exception
            txtInvoiceamount.Text = ""
            txtInvoiceTax.Text = ""
            txtTotalInvoiceAmount.Text = ""
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
        End Try

    End Sub
    Private Sub loadinvoicedetailsCurrency()
        Try
            ' Uses the same invoice-only key as loadinvoicedetails but calls
            ' selectclientinvoicedetailcurrency, which fills the rate-currency view of the
            ' charges.
            Dim invd As New invoicedetail(0, 0, 0, 0, New LansaVex.clientinvoice(lblInvoiceID.Text, 0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing, Nothing, 0, Nothing, Nothing, 0, 0, Nothing, Nothing, 0, Nothing, "", 0, Nothing, Nothing), Nothing, 0, "", 0, 0, Nothing)

            lvInvDetCurrency.Items.Clear()
            Dim arinv As ArrayList = invd.selectclientinvoicedetailcurrency()
            If arinv.Count > 0 Then

                pnlInvDetailsCurrency.Visible = True

                ' Amount and tax land in SubItems(3) and SubItems(4) because rate and quantity
                ' come first; calc_total_amounttaxCurrency depends on those positions.
                For Each invds As invoicedetail In arinv

                    Dim lvitm As New ListViewItem(invds.mycharge.chargename)
                    lvitm.SubItems.Add(invds.mycharge.chargeRate)
                    lvitm.SubItems.Add(invds.Qty)
                    lvitm.SubItems.Add(invds.chargeamount)
                    lvitm.SubItems.Add(invds.chargetax)
                    lvitm.SubItems.Add(invds.totalCharge)

                    lvInvDetCurrency.Items.Add(lvitm)
                    ' curRate and curSymbol are overwritten on each row, so after the loop they
                    ' hold the last row's currency. With an empty result they keep their earlier
                    ' values.
                    curRate = invds.mycharge.RateCurrency.exchangerate ' so curCode is avaialble on firxed price charges
                    curSymbol = invds.mycharge.RateCurrency.currencysymbol
                Next

                ' This call has its own Try, so a bad amount blanks only the currency totals and
                ' the code still goes on to set the currency and rate labels.
                calc_total_amounttaxCurrency()

                lblCurrency.Text = curSymbol
                lblRate.Text = curRate

            Else
                pnlInvDetailsCurrency.Visible = False

            End If

        Catch ex As Exception
            txtInvoiceamount1.Text = ""
            txtInvoiceTax1.Text = ""
            txtTotalInvoiceAmount1.Text = ""
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
        End Try
    End Sub
    ''' <summary>
    ''' The cell text is converted to Decimal implicitly, so non-numeric text throws. This method
    ''' has no Try of its own; the Catch in loadinvoicedetails reports it. Example: amounts 100 and
    ''' 50 with tax 15 and 7.5 give 150, 22.5 and a total of 172.5.
    ''' </summary>
    Private Sub calc_total_amounttax()
        Dim totalcharge As Decimal = 0
        Dim totalcharge_tax As Decimal = 0

        Dim i As Integer = 1
        For Each x As ListViewItem In lvCharges.Items
            totalcharge += x.SubItems(1).Text
            totalcharge_tax += x.SubItems(2).Text
        Next
        ' Assigning a Decimal to Text converts it with the current culture's format.
        txtInvoiceamount.Text = totalcharge
        txtInvoiceTax.Text = totalcharge_tax
        txtTotalInvoiceAmount.Text = totalcharge + totalcharge_tax


    End Sub
    Private Sub calc_total_amounttaxCurrency()
        Try
            Dim totalcharge As Decimal = 0
            Dim totalcharge_tax As Decimal = 0

            Dim i As Integer = 1
            For Each x As ListViewItem In lvInvDetCurrency.Items
                ' Amount and tax are the fourth and fifth columns here, unlike the base list.
                ' Example: rows with amounts 200 and 80 and taxes 30 and 12 show 280, 42 and 322.
                totalcharge += x.SubItems(3).Text
                totalcharge_tax += x.SubItems(4).Text
            Next
            txtInvoiceamount1.Text = totalcharge
            txtInvoiceTax1.Text = totalcharge_tax
            txtTotalInvoiceAmount1.Text = totalcharge + totalcharge_tax
        Catch ex As Exception
            txtInvoiceamount1.Text = ""
            txtInvoiceTax1.Text = ""
            txtTotalInvoiceAmount1.Text = ""
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
        End Try


    End Sub
    Private Sub lvInvoices_Click(sender As Object, e As EventArgs) Handles lvInvoices.Click
        Try
            ' Column 8 holds the invoice id. It must be written to lblInvoiceID before both
            ' loaders run, because each builds its query key from that label.
            Dim item As ListViewItem = lvInvoices.SelectedItems(0)
            lblInvoiceID.Text = item.SubItems(8).Text
            loadinvoicedetails()
            loadinvoicedetailsCurrency()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click

        Try
            MainForm1.tsFormStatus.Text = "Searching for shipment..."


            ' If neither radio button is checked, dbArray is not reassigned and SetObjects
            ' redisplays the previous result.
            If rbETA.Checked Then
                ' Passing .Date strips the time part, so the range runs from midnight of the From
                ' day to midnight of the To day.
                dbArray = cat.selectmasterbyetaResource(dtpFrom.Value.Date, dtpTo.Value.Date)
            ElseIf rbEntryDate.Checked Then
                dbArray = cat.selectmasterbyEntryDateResource(dtpFrom.Value.Date, dtpTo.Value.Date)
            End If

            lvBLList.SetObjects(dbArray)

            Dim cbLoad As New loadsticombos
            ' The consignee combo is reloaded on every refresh.
            cbLoad.loadAllclients(cboConsignee)

            MainForm1.tsFormStatus.Text = "Ready"

            btnEditHouse.Enabled = False

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnExpected_Click(sender As Object, e As EventArgs) Handles btnExpected.Click
        Try
            MainForm1.tsFormStatus.Text = "Searching for shipment..."

            ' Takes no date range, so dtpFrom and dtpTo play no part in this search.
            dbArray = cat.selectmasterbyExpected()

            lvBLList.SetObjects(dbArray)

            Dim cbLoad As New loadsticombos

            MainForm1.tsFormStatus.Text = "Ready"
            btnEditHouse.Enabled = False
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtSearch_KeyUp(sender As Object, e As KeyEventArgs) Handles txtSearch.KeyUp
        Try

            ' FindItemWithText matches the first item or subitem whose text starts with the typed
            ' text, case-insensitively, starting at index 0. With no match it returns Nothing, the
            ' next line throws and the Catch leaves the current selection as it was.
            Dim itm As ListViewItem = lvMaster.FindItemWithText(txtSearch.Text, True, 0)
            itm.Selected = True
            lvMaster.EnsureVisible(itm.Index)

        Catch ex As Exception

        End Try
    End Sub

#End Region
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            ' Branches compare the combo's display text exactly, so the list entries must match
            ' these strings. Any other text leaves both pickers unchanged.
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
            ElseIf cboDate.Text = "This month" Then
                Dim daystart As Integer = 1
                ' For a 30-day month this sets the range from the 1st to the 30th.
                Dim dayend As Integer = Date.DaysInMonth(Now.Year, Now.Month)
                Dim datestart As Date = New Date(Now.Year, Now.Month, 1)
                Dim dateend As Date = New Date(Now.Year, Now.Month, dayend)
                dtpFrom.Value = datestart
                dtpTo.Value = dateend


            ElseIf cboDate.Text = "This month to date" Then
                Dim daystart As Integer = 1
                Dim dayend As Integer = Date.DaysInMonth(Now.Year, Now.Month)
                Dim datestart As Date = New Date(Now.Year, Now.Month, 1)
                Dim dateend As Date = Date.Today
                dtpFrom.Value = datestart
                dtpTo.Value = dateend

            ElseIf cboDate.Text = "Yesterday" Then
                Dim ts As TimeSpan = New TimeSpan(1)
                Dim yesterday As Date = Now.Date.Subtract(ts)
                dtpFrom.Value = yesterday
                dtpTo.Value = yesterday
                ' This is the only branch that reruns the search itself; the other ranges wait for
                ' btnRefresh.
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last month" Then
                Dim nextmonth As Integer
                nextmonth = Now.Month - 1
                Dim Nextyear As Integer
                ' In January the month becomes 0, so it wraps to December of the previous year,
                ' giving December 1 to 31.
                If nextmonth = 0 Then
                    nextmonth = 12
                    Nextyear = Now.Year - 1
                Else
                    Nextyear = Now.Year
                End If
                Dim dbDateStart As Date = New Date(Nextyear, nextmonth, 1)
                Dim daystart As Integer = 1
                Dim dayend As Integer = Date.DaysInMonth(Nextyear, nextmonth)
                Dim dbDateEnd As Date = New Date(Nextyear, nextmonth, dayend)
                dtpFrom.Value = dbDateStart
                dtpTo.Value = dbDateEnd

            ElseIf cboDate.Text = "Next month" Then
                Dim nextmonth As Integer
                nextmonth = Now.Month + 1
                Dim Nextyear As Integer
                ' In December the month becomes 13, which wraps to January of the next year.
                If nextmonth > 12 Then
                    nextmonth = nextmonth - 12
                    Nextyear = Now.Year + 1
                Else
                    Nextyear = Now.Year
                End If
                Dim dbDateStart As Date = New Date(Nextyear, nextmonth, 1)
                Dim daystart As Integer = 1
                Dim dayend As Integer = Date.DaysInMonth(Nextyear, nextmonth)
                Dim dbDateEnd As Date = New Date(Nextyear, nextmonth, dayend)
                dtpFrom.Value = dbDateStart
                dtpTo.Value = dbDateEnd


            ElseIf cboDate.Text = "Next two months" Then
                Dim nextmonth As Integer
                nextmonth = Now.Month + 2
                Dim Nextyear As Integer
                ' In November, month plus two is 13, which wraps to January of the next year. The
                ' start is the first of next month, so the range runs from December 1 to January
                ' 31.
                If nextmonth > 12 Then
                    nextmonth = nextmonth - 12
                    Nextyear = Now.Year + 1
                Else
                    Nextyear = Now.Year
                End If
                Dim dbDateStart As Date = New Date(Now.Year, Now.Month, 1).AddMonths(1)
                Dim daystart As Integer = 1
                Dim dayend As Integer = Date.DaysInMonth(Nextyear, nextmonth)
                Dim dbDateEnd As Date = New Date(Nextyear, nextmonth, dayend)
                dtpFrom.Value = dbDateStart
                dtpTo.Value = dbDateEnd

            ElseIf cboDate.Text = "This year" Then
                Dim dbDateStart As Date = New Date(Now.Year, 1, 1)
                Dim dbDateEnd As Date = New Date(Now.Year, 12, 31)
                dtpFrom.Value = dbDateStart
                dtpTo.Value = dbDateEnd


            ElseIf cboDate.Text = "Last year" Then
                Dim dbDateStart As Date = New Date(Now.Year - 1, 1, 1)
                Dim dbDateEnd As Date = New Date(Now.Year - 1, 12, 31)
                dtpFrom.Value = dbDateStart
                dtpTo.Value = dbDateEnd

            ElseIf cboDate.Text = "This year to date" Then
                Dim dbDateStart As Date = New Date(Now.Year, 1, 1)
                Dim dbDateEnd As Date = Date.Today
                dtpFrom.Value = dbDateStart
                dtpTo.Value = dbDateEnd

            ElseIf cboDate.Text = "Last year to date" Then
                Dim dbDateStart As Date = New Date(Now.Year - 1, 1, 1)
                ' The end is today's day and month one year back, so the range compares the same
                ' stretch of the previous year.
                Dim dbDateEnd As Date = Date.Today.AddYears(-1)
                dtpFrom.Value = dbDateStart
                dtpTo.Value = dbDateEnd


            End If

        Catch ex As Exception

        End Try
    End Sub
    Private Sub MasterDiscounts()
        Try
            ' The placeholder object only provides access to selectMasterdiscounts.
            ' totalMasterDiscount keeps the discount for the current masterID so other code can
            ' use it.
            Dim disc As New clientdiscount(0, 0, Nothing, Nothing, Nothing, "", Nothing, Nothing)
            disc = disc.selectMasterdiscounts(masterID)
            totalMasterDiscount = disc.discountamount
            lblTotalDiscount.Text = totalMasterDiscount
        Catch ex As Exception

        End Try
    End Sub
    Private Sub loadmastercharges()
        Try
            Dim masterExp As New masterexpenses(0, 0, Nothing, Nothing, "", Nothing, "", Nothing, Nothing, Nothing, "", "", 0, Nothing)
            lvMasterCharges.Items.Clear()
            Dim shp As New shippingline(0, "", "", "", "", "", "", "", "", "", Nothing, 12, Nothing)
            ' The radio buttons pick the vendor kind: "s" for shipping lines, otherwise "a", and
            ' selectmasterexpensesList1 uses it together with masterID.
            If rbShippingline.Checked Then
                masterExp.vendortype = "s"
            Else
                masterExp.vendortype = "a"
            End If
            Dim arinvcs As ArrayList = masterExp.selectmasterexpensesList1(masterID)
            For Each a As masterexpenses In arinvcs

                ' Columns are invoice number, vendor name, date, amount, vendor type, expense id,
                ' master id and container number. Code reading this list by index relies on that
                ' order.
                Dim lvitm As New ListViewItem(a.masterinvoicenumber.ToString)

                ' The vendor is cast to shippingline for "s" and to shippingagent otherwise. A
                ' failed cast ends the loop through the Catch, which clears the list and reports
                ' the error.
                If a.vendortype = "s" Then
                    Dim shpl As New shippingline(0, "", "", "", "", "", "", "", "", "", Nothing, 12, Nothing)
                    shpl = shpl.selectshippinglinebyid(CType(a.vendor, shippingline).shippinglineid)
                    lvitm.SubItems.Add(shpl.name)
                Else
                    Dim shpl As New shippingagent(0, "", "", "", "", "", "", "", "")
                    shpl = shpl.selectshippingagentbyid(CType(a.vendor, shippingagent).shippingagentid)
                    lvitm.SubItems.Add(shpl.name)
                End If


                lvitm.SubItems.Add(a.masterinvoicedate)
                lvitm.SubItems.Add(a.masterinvoiceamount)
                lvitm.SubItems.Add(a.vendortype)
                lvitm.SubItems.Add(a.masterexpenseid)
                lvitm.SubItems.Add(a.oceanmaster.oceanmasterid)
                lvitm.SubItems.Add(a.oceanmaster.containernumber)
                ' Tag keeps the whole masterexpenses object so later handlers can read it without
                ' another query.
                lvitm.Tag = a

                lvMasterCharges.Items.Add(lvitm)

            Next
        Catch ex As Exception
            lvMasterCharges.Items.Clear()
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
        End Try
    End Sub

    Private Sub ListView1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvMasterCharges.SelectedIndexChanged
    End Sub
    ''' <summary>
    ''' CheckedChanged fires on both the button being cleared and the one being checked, so one
    ''' switch runs this handler and rbAgents_CheckedChanged, and the list loads twice.
    ''' </summary>
    Private Sub rbShippingline_CheckedChanged(sender As Object, e As EventArgs) Handles rbShippingline.CheckedChanged
        Try
            loadmastercharges()
            totalexpenses()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub rbAgents_CheckedChanged(sender As Object, e As EventArgs) Handles rbAgents.CheckedChanged
        Try
            loadmastercharges()
            totalexpenses()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub AddHouseToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Try
            ' masterID 0 means no master is selected, so the dialog is not opened.
            If masterID = 0 Then
                MsgBox("No Master selected", MsgBoxStyle.Information, "")
            Else
                ' The master id and bill of lading label are passed with the fixed mode "Import".
                Dim addHouseForm As New AddHouseOcean(masterID, lblMasterBillofLading.Text, "Import")
                addHouseForm.ShowDialog()
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub HouseTrackingToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Try
            Dim f As New AddEditTracking(lblBillOfLading.Text, HouseID, masterID)
            f.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnTrackHouse_Click(sender As Object, e As EventArgs) Handles btnTrackHouse.Click
        Try
            ' HouseID 0 means no house is selected. The tracking dialog gets the house's bill of
            ' lading and both ids.
            If HouseID = 0 Then
                MsgBox("No house selected", MsgBoxStyle.Information, "No House")
            Else
                Try
                    Dim f As New AddEditTracking(lblBillOfLading.Text, HouseID, masterID)
                    f.ShowDialog()
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The two timers take turns to blink lblHouseAlert: this tick shows it and hands over to
    ''' tmrHouseAlert2, whose tick hides it and hands back. One blink cycle lasts the sum of both
    ''' intervals.
    ''' </summary>
    Private Sub tmrHouseAlert_Tick(sender As Object, e As EventArgs) Handles tmrHouseAlert.Tick
        Try
            lblHouseAlert.Visible = True
            tmrHouseAlert.Stop()
            tmrHouseAlert2.Start()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub tmrHouseAlert2_Tick(sender As Object, e As EventArgs) Handles tmrHouseAlert2.Tick
        Try
            lblHouseAlert.Visible = False
            tmrHouseAlert2.Stop()
            tmrHouseAlert.Start()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub lnkNewExpense_LinkClicked(sender As Object, e As EventArgs) Handles lnkNewExpense.LinkClicked
        Try
            ' The expense dialog is modal and scoped to masterID. This handler does not reload
            ' lvMasterCharges after it closes.
            Dim frm As New frmMasterExpenses(masterID)
            frm.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnRefreshTrackList_Click(sender As Object, e As EventArgs) Handles btnRefreshTrackList.Click
        Try
            ' Both fills share one Try, so if the first throws, the house tracking fill is
            ' skipped.
            fill_TrackingListView()
            fillHouseTracking()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub lnkChangeWarehouse_LinkClicked(sender As Object, e As EventArgs) Handles lnkChangeWarehouse.LinkClicked
        pnlChangeWarehouse.Visible = True
    End Sub

End Class
