' Fills the list view lvMaster with OceanMaster records, searched by master id, by ETA range, by
' entry-date range or by the text in txtHseBillofLading, and keeps each record in its row's Tag.
' When exactly one row comes back, or the user clicks a row, the row's bill of lading, shipping
' line and ocean master id are copied into the form fields MasterBL, shipline, omid and
' BillofLading. selectclientbillContainernumber or selectconsignee then fills cboHseBL, and
' shipment sets the customer-payment box from omid. Because omid must be set before those two
' calls run, every path assigns it first. The date-preset combo writes a range into dtpFrom and
' dtpTo and then clicks btnRefresh.
Imports LansaVex
Partial Public Class frmMasterExpenses
	Inherits System.Windows.Forms.Form

	'Required by the Windows Form Designer

	Private Sub fill_Listview(ByVal value As Integer)
		Try

			Dim ctr As Integer = 0
			' This object only serves as the target of the query call below, and none of its own
			' fields are read back here.
			Dim oceanMaster As OceanMaster = New OceanMaster(0, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
			lvMaster.Items.Clear()
			Dim omList As ArrayList = oceanMaster.selectbymasterid(value)
			' A Nothing result leaves the list empty after the Clear. An empty list also skips the
			' loop and the single-row block, so the form fields keep their earlier values.
			If omList Is Nothing Then Exit Sub

			For Each c As OceanMaster In omList
				Dim lvi As ListViewItem
				' Column order is fixed, and the reads below depend on it: the container number is
				' item 0, SubItems(3) is the bill of lading, SubItems(4) is the shipping line
				' name, and SubItems(19) is oceanmasterid. Adding or moving a column shifts these
				' indexes in every method that reads them.
				lvi = New ListViewItem(c.containernumber.ToString)
				With lvi.SubItems
					.Add(c.voyage.ToString)
					.Add(c.eta)
					.Add(c.billoflading.ToString)
					' Each nested .name read throws if that related object is Nothing. The Catch
					' then shows the message, and rows added before the failure stay in the list.
					.Add(c.shippingline.name.ToString)
					.Add(c.forwardingagent.name.ToString)
					.Add(c.portofloading.name)
					.Add(c.bookingnumber)
					.Add(c.noofunits)
					.Add(c.sailingdate.ToString)
					.Add(c.grossweight)
					.Add(c.volume.ToString)
					.Add(c.mastervessel.name)
					.Add(c.loadingterminal.name)
					.Add(c.portofdischarge.name)
					.Add(c.mastervessel.name.ToString)
					.Add(c.destinationagent.name.ToString)
					.Add(c.destshipsagent.name.ToString)
					.Add(c.direction.ToString)
					.Add(c.oceanmasterid.ToString)
					.Add(c.mycontainertype.containertypename + " " + c.mycontainertype.containertype)
					.Add(c.sealnumber)
					.Add(c.status)
				End With
				lvi.Tag = c
				lvMaster.Items.Add(lvi)
				ctr += 1
			Next
			' With exactly one match the row is treated as already chosen, just as lvMaster_Click
			' would do, so house bills and shipment type load without a click. This overload does
			' not assign BillofLading, so that field keeps whatever it held before.
			If Me.lvMaster.Items.Count = 1 Then
				With Me.lvMaster.Items(0)
					MasterBL = .SubItems.Item(3).Text
					shipline = .SubItems.Item(4).Text
					' Implicit conversion from the row text to Integer. Non-numeric text throws,
					' and the Catch leaves omid with its previous value.
					omid = .SubItems.Item(19).Text
					txtInvoiceNumber.Text = ""
				End With
				selectclientbillContainernumber()
				shipment()
			End If
		Catch ex As Exception
			' Any failure in the query, the row building or the follow-up calls ends up here as a
			' message box, and the list may be partly filled.
			MessageBox.Show(ex.Message)
		End Try
	End Sub
	Private Sub fill_Listview()
		Try
			Dim ctr As Integer = 0
			Dim oceanMaster As OceanMaster = New OceanMaster(0, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
			lvMaster.Items.Clear()
			' Searches on the pickers' current values, so dtpFrom and dtpTo must be set before
			' this runs, which is what cboDate_SelectionChangeCommitted does before it clicks
			' btnRefresh.
			Dim omList As ArrayList = oceanMaster.selectmasterbyetaResourceNoFreight(Me.dtpFrom.Value, Me.dtpTo.Value)
			If omList Is Nothing Then Exit Sub

			For Each c As OceanMaster In omList
				Dim lvi As ListViewItem
				lvi = New ListViewItem(c.containernumber.ToString)
				With lvi.SubItems
					.Add(c.voyage.ToString)
					.Add(c.eta)
					.Add(c.billoflading.ToString)
					.Add(c.shippingline.name.ToString)
					.Add(c.forwardingagent.name.ToString)
					.Add(c.portofloading.name)
					.Add(c.bookingnumber)
					.Add(c.noofunits)
					.Add(c.sailingdate.ToString)
					.Add(c.grossweight)
					.Add(c.volume.ToString)
					.Add(c.mastervessel.name)
					.Add(c.loadingterminal.name)
					.Add(c.portofdischarge.name)
					.Add(c.mastervessel.name.ToString)
					.Add(c.destinationagent.name.ToString)
					.Add(c.destshipsagent.name.ToString)
					.Add(c.direction.ToString)
					.Add(c.oceanmasterid.ToString)
					.Add(c.mycontainertype.containertypename + " " + c.mycontainertype.containertype)
					.Add(c.sealnumber)
					.Add(c.status)
				End With
				lvi.Tag = c
				lvMaster.Items.Add(lvi)
				ctr += 1
			Next
			' Same auto-select as the master-id overload, but BillofLading is also set from the
			' bill of lading column.
			If Me.lvMaster.Items.Count = 1 Then
				With Me.lvMaster.Items(0)
					omid = .SubItems.Item(19).Text
					MasterBL = .SubItems.Item(3).Text
					shipline = .SubItems.Item(4).Text
					omid = .SubItems.Item(19).Text
					BillofLading = .SubItems.Item(3).Text
				End With
				selectclientbillContainernumber()
				shipment()
			End If
		Catch ex As Exception
			MessageBox.Show(ex.Message)
		End Try
	End Sub
	Private Sub fill_ListviewEntryDate()
		Try
			Dim ctr As Integer = 0
			Dim oceanMaster As OceanMaster = New OceanMaster(0, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
			lvMaster.Items.Clear()
			' The same date pickers bound this search, but here they select on entry date rather
			' than ETA.
			Dim omList As ArrayList = oceanMaster.selectmasterbyEntryDateResource(Me.dtpFrom.Value, Me.dtpTo.Value)
			If omList Is Nothing Then Exit Sub

			For Each c As OceanMaster In omList
				Dim lvi As ListViewItem
				lvi = New ListViewItem(c.containernumber.ToString)
				With lvi.SubItems
					.Add(c.voyage.ToString)
					.Add(c.eta)
					.Add(c.billoflading.ToString)
					.Add(c.shippingline.name.ToString)
					.Add(c.forwardingagent.name.ToString)
					.Add(c.portofloading.name)
					.Add(c.bookingnumber)
					.Add(c.noofunits)
					.Add(c.sailingdate.ToString)
					.Add(c.grossweight)
					.Add(c.volume.ToString)
					.Add(c.mastervessel.name)
					.Add(c.loadingterminal.name)
					.Add(c.portofdischarge.name)
					.Add(c.mastervessel.name.ToString)
					.Add(c.destinationagent.name.ToString)
					.Add(c.destshipsagent.name.ToString)
					.Add(c.direction.ToString)
					.Add(c.oceanmasterid.ToString)
					.Add(c.mycontainertype.containertypename + " " + c.mycontainertype.containertype)
					.Add(c.sealnumber)
					.Add(c.status)
				End With
				lvi.Tag = c
				lvMaster.Items.Add(lvi)
				ctr += 1
			Next
			If Me.lvMaster.Items.Count = 1 Then
				With Me.lvMaster.Items(0)
					omid = .SubItems.Item(19).Text
					MasterBL = .SubItems.Item(3).Text
					shipline = .SubItems.Item(4).Text
					omid = .SubItems.Item(19).Text
					BillofLading = .SubItems.Item(3).Text
				End With
				' An empty house-bill box loads every house bill for the single master found.
				' Otherwise cboHseBL is narrowed to house bills that match the typed text.
				If txtHseBillofLading.Text = "" Then
					selectclientbillContainernumber()
				Else
					selectconsignee()
				End If

				shipment()
			End If
		Catch ex As Exception
			MessageBox.Show(ex.Message)
		End Try
	End Sub
	Private Sub fill_Listviewbycontainer()
		Try
			Dim ctr As Integer = 0

			Dim oceanMaster As OceanMaster = New OceanMaster(0, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
			lvMaster.Items.Clear()


			' The text is passed through as it stands; no trimming or empty check happens before
			' the query.
			Dim omList As ArrayList = oceanMaster.selectmasterbyConsigneeResourceClearing(txtHseBillofLading.Text)
			If omList Is Nothing Then Exit Sub
			For Each c As OceanMaster In omList
				Dim lvi As ListViewItem
				lvi = New ListViewItem(c.containernumber.ToString)
				With lvi.SubItems
					.Add(c.voyage.ToString)
					.Add(c.eta)
					.Add(c.billoflading.ToString)
					.Add(c.shippingline.name.ToString)
					.Add(c.forwardingagent.name.ToString)
					.Add(c.portofloading.name)
					.Add(c.bookingnumber)
					.Add(c.noofunits)
					.Add(c.sailingdate.ToString)
					.Add(c.grossweight)
					.Add(c.volume.ToString)
					.Add(c.mastervessel.name)
					.Add(c.loadingterminal.name)
					.Add(c.portofdischarge.name)
					.Add(c.mastervessel.name.ToString)
					.Add(c.destinationagent.name.ToString)
					.Add(c.destshipsagent.name.ToString)
					.Add(c.direction.ToString)
					.Add(c.oceanmasterid.ToString)
					.Add(c.mycontainertype.containertypename + " " + c.mycontainertype.containertype)
					.Add(c.sealnumber)
					.Add(c.status)

				End With
				lvi.Tag = c
				lvMaster.Items.Add(lvi)
				ctr += 1
			Next
			If Me.lvMaster.Items.Count = 1 Then
				With Me.lvMaster.Items(0)
					omid = .SubItems.Item(19).Text
					MasterBL = .SubItems.Item(3).Text
					shipline = .SubItems.Item(4).Text
					omid = .SubItems.Item(19).Text
					BillofLading = .SubItems.Item(3).Text
				End With
				selectclientbillContainernumber()
				shipment()
				' Only this search path enables invoice entry on a single match. lvMaster_Click
				' does the same when a row is clicked.
				txtInvoiceNumber.Enabled = True
			End If
		Catch ex As Exception
			MessageBox.Show(ex.Message)
		End Try
	End Sub
	''' <summary>
	''' Resets the vendor, invoice and notes inputs and the results list on every click, then loads
	''' the clicked row's master.
	''' </summary>
	Private Sub lvMaster_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvMaster.Click
		cboVendor.Enabled = True
		tsContainerDeposit.Enabled = True
		Me.lvResults.Items.Clear()
		txtInvoiceNumber.ReadOnly = False
		txtInvoiceNumber.Enabled = True
		txtInvoiceNumber.Text = ""
		txtNotes.Text = ""
		txtTotalInvoiceAmount.Text = ""

		Try

			' SelectedItems(0) throws when no row is selected, for example on a click over empty
			' space. The empty Catch swallows it after the inputs above have already been cleared,
			' and the form fields stay unchanged.
			With Me.lvMaster.SelectedItems(0)
				MasterBL = .SubItems.Item(3).Text
				' CType throws on non-numeric text; because of the empty Catch, the house-bill and
				' shipment loads then do not run.
				omid = CType(.SubItems.Item(19).Text, Integer)
				shipline = .SubItems.Item(4).Text
				omid = CType(.SubItems.Item(19).Text, Integer)
				BillofLading = CType(.SubItems.Item(3).Text, String)
			End With
			selectclientbillContainernumber()

			Call shipment()

		Catch ex As Exception
		End Try

	End Sub
	''' <summary>
	''' Reads omid, so callers assign it first. Any exception is ignored and the checkbox keeps its
	''' previous state.
	''' </summary>
	Private Sub shipment()
		Try
			Dim oceanMaster As New OceanMaster(0, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
			oceanMaster.oceanmasterid = omid
			shipmentType = oceanMaster.selectShipmentType()
			' Only the exact upper-case text "CONSOLIDATION" clears the box. Any other value,
			' including Nothing, which VB compares as an empty string, checks it.
			If shipmentType = "CONSOLIDATION" Then
				chkbxCustomerPayment.Checked = False
			Else
				chkbxCustomerPayment.Checked = True
			End If
		Catch ex As Exception

		End Try
	End Sub
	''' <summary>
	''' Binds cboHseBL to the house-bill objects returned for omid. The display text comes from
	''' their housecombo property and SelectedValue from norrarixid.
	''' </summary>
	Private Sub selectclientbillContainernumber()
		Try
			' Every exit path, including the Catch, puts the cursor back to Default so the wait
			' cursor is never left showing.
			Me.Cursor = Cursors.WaitCursor
			Dim oh As New norrarix(0, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
			Dim conList As ArrayList = oh.selectClientBillMBLID(omid)
			' When no house bills are found, cboHseBL is unbound so no earlier list remains.
			If conList Is Nothing OrElse conList.Count = 0 Then
				cboHseBL.DataSource = Nothing
				Me.Cursor = Cursors.Default
				Exit Sub
			End If
			cboHseBL.DataSource = conList
			cboHseBL.DisplayMember = "housecombo"
			cboHseBL.ValueMember = "norrarixid"
			Me.Cursor = Cursors.Default
		Catch ex As Exception
			Me.Cursor = Cursors.Default
			MessageBox.Show(ex.Message)
		End Try

	End Sub
	''' <summary>
	''' Works like selectclientbillContainernumber but searches by the house-bill text box. Errors
	''' reset the cursor silently, with no message.
	''' </summary>
	Private Sub selectconsignee()
		Try
			Me.Cursor = Cursors.WaitCursor
			Dim oh As New norrarix(0, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
			Dim consignee As String = txtHseBillofLading.Text
			Dim conList As ArrayList = oh.selectClientBillHBL(consignee)
			If conList Is Nothing OrElse conList.Count = 0 Then
				cboHseBL.DataSource = Nothing
				Me.Cursor = Cursors.Default
				Exit Sub
			End If
			cboHseBL.DataSource = conList
			cboHseBL.DisplayMember = "housecombo"
			cboHseBL.ValueMember = "norrarixid"
			Me.Cursor = Cursors.Default
		Catch ex As Exception
			Me.Cursor = Cursors.Default
		End Try

	End Sub
	''' <summary>
	''' Each recognised preset sets dtpFrom before dtpTo and then raises btnRefresh's Click.
	''' Unrecognised text does nothing, and any exception is swallowed.
	''' </summary>
	Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
		Try
			Dim month As Integer
			Dim year As Integer
			Dim DaysInMonth As Integer
			Dim start As Date
			Dim finish As Date

			If cboDate.Text = "Today" Then
				dtpFrom.Value = Now().Date
				dtpTo.Value = Now().Date
				btnRefresh.PerformClick()
			ElseIf cboDate.Text = "This month" Then
				Dim day As Integer = 1
				' Date.DaysInMonth takes leap years into account, so in February of a leap year
				' finish is the 29th.
				DaysInMonth = Date.DaysInMonth(Now.Year, Now.Month)
				start = New Date(Now.Year, Now.Month, 1)
				finish = New Date(Now.Year, Now.Month, DaysInMonth)
				dtpFrom.Value = start
				dtpTo.Value = finish
				btnRefresh.PerformClick()

			ElseIf cboDate.Text = "This month to date" Then
				Dim day As Integer = 1
				DaysInMonth = Date.DaysInMonth(Now.Year, Now.Month)
				start = New Date(Now.Year, Now.Month, 1)
				finish = Date.Today
				dtpFrom.Value = start
				dtpTo.Value = finish
				btnRefresh.PerformClick()

			ElseIf cboDate.Text = "Yesterday" Then
				' TimeSpan(1) is one tick, which is 100 nanoseconds, so start is one tick before
				' today's midnight, that is, 23:59:59.9999999 of the previous day. Both pickers
				' get that value.
				Dim ts As TimeSpan = New TimeSpan(1)
				Dim dt As Date = Now().Date
				start = dt.Subtract(ts)
				dtpFrom.Value = start
				dtpTo.Value = start
				btnRefresh.PerformClick()
			ElseIf cboDate.Text = "Last month" Then

				Dim day As Integer = 1
				month = Now.Month - 1
				' In January, month - 1 gives 0, so the range wraps to December of the previous
				' year.
				If month = 0 Then
					month = 12
					year = Now.Year - 1
				Else
					year = Now.Year
				End If
				start = New Date(year, month, 1)
				DaysInMonth = Date.DaysInMonth(year, month)
				finish = New Date(year, month, DaysInMonth)
				dtpFrom.Value = start
				dtpTo.Value = finish
				btnRefresh.PerformClick()

			ElseIf cboDate.Text = "Next month" Then

				Dim day As Integer = 1
				month = Now.Month + 1
				' In December, month + 1 gives 13, which becomes January of the next year.
				If month > 12 Then
					month = month - 12
					year = Now.Year + 1
				Else
					year = Now.Year
				End If
				start = New Date(year, month, 1)
				DaysInMonth = Date.DaysInMonth(year, month)
				finish = New Date(year, month, DaysInMonth)
				dtpFrom.Value = start
				dtpTo.Value = finish
				btnRefresh.PerformClick()

			ElseIf cboDate.Text = "Next two months" Then
				Dim day As Integer = 1
				month = Now.Month + 2
				' In November, month + 2 gives 13, so the range runs from the first of December to
				' the 31st of January of the next year.
				If month > 12 Then
					month = month - 12
					year = Now.Year + 1
				Else
					year = Now.Year
				End If
				' The start is always the first of next month. AddMonths handles the December
				' rollover into January of the next year.
				start = New Date(Now.Year, Now.Month, 1).AddMonths(1)
				DaysInMonth = Date.DaysInMonth(year, month)
				finish = New Date(year, month, DaysInMonth)
				dtpFrom.Value = start
				dtpTo.Value = finish
				btnRefresh.PerformClick()

			ElseIf cboDate.Text = "This year" Then
				start = New Date(Now.Year, 1, 1)
				finish = New Date(Now.Year, 12, 31)
				dtpFrom.Value = start
				dtpTo.Value = finish
				btnRefresh.PerformClick()

			ElseIf cboDate.Text = "Last year" Then
				start = New Date(Now.Year - 1, 1, 1)
				finish = New Date(Now.Year - 1, 12, 31)
				dtpFrom.Value = start
				dtpTo.Value = finish
				btnRefresh.PerformClick()

			ElseIf cboDate.Text = "This year to date" Then
				start = New Date(Now.Year, 1, 1)
				finish = Date.Today
				dtpFrom.Value = start
				dtpTo.Value = finish
				btnRefresh.PerformClick()

			ElseIf cboDate.Text = "Last year to date" Then
				start = New Date(Now.Year - 1, 1, 1)
				' The range ends on the same day one year earlier. AddYears turns the 29th of
				' February into the 28th.
				finish = Date.Today.AddYears(-1)
				dtpFrom.Value = start
				dtpTo.Value = finish
				btnRefresh.PerformClick()

			End If
		Catch ex As Exception
		End Try
	End Sub

End Class
