' Holds the transport entry form's routines that insert, update and delete an ocean master record
' and fill the results list from waybills or masters. Each save or update builds a fresh
' OceanMaster from a few form controls and fixed lookup references, then calls the LansaVex data
' method. The form-level ids omid, ohid and waybillid carry state between these routines and the
' house, waybill and package helpers. When a list fill returns exactly one row, that row's
' sub-item text is copied back into the edit controls and the ids. Each result message is written
' to lblResults and followed by Worker.Start().
Imports LansaVex
Partial Public Class UITransportEntry
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Inserts a new master, then runs the house and waybill saves and reloads the list by the
	''' saved bill of lading.
	''' </summary>
	Private Sub saveInfo()
		ErrorMessages()

		' Or evaluates every operand, and all seven fields must be non-empty, including the
		' description. updateInfo applies the description rule only conditionally.
		If txtBillLading.Text = "" Or txtContainerNo.Text = "" Or dtpSailingDate.Text = "" _
			Or cboContainerType.Text = "" Or cboPortOfLoading.Text = "" Or cboConsignee.Text = "" _
			Or txtDescription.Text = "" Then
			lblResults.Text = " Value(s) Required"
			Worker.Start()
			Exit Sub
		End If
		Try
			Dim mydef_load As New loadsticombos
			' The constructor supplies default values only; the fields that matter are overwritten
			' below.
			Dim mymaster As New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, New Decimal(0), New Decimal(0), Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
			Dim myuser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
			' Only the selected item's id is kept. If no item is selected, the cast yields Nothing
			' and the resulting exception goes to the Catch below.
			Dim mycontainertype As New containertype(CType(cboContainerType.SelectedItem, containertype).containertypeid, "", "", "")
			mymaster.billoflading = txtBillLading.Text.ToUpper.Trim
			mymaster.bookingnumber = 0
			' The control text is assigned with an implicit conversion to the property's type.
			mymaster.noofunits = nudNoOfUnits.Text
			mymaster.sailingdate = dtpSailingDate.Text
			' The ETA is given the sailing date, so both fields hold the same value.
			mymaster.eta = dtpSailingDate.Text
			mymaster.grossweight = 0
			mymaster.volume = 0
			mymaster.containernumber = txtContainerNo.Text.Trim
			' Every lookup reference below uses id 1 with empty fields; the form's port and vessel
			' combos are not read. The container type is the only lookup taken from the form.
			mymaster.shippingline = New shippingline(1, "", "", "", "", "", "", "", "", "", Nothing, 12, New Decimal(0))
			mymaster.portofloading = New port(1, "", "", "", "")
			mymaster.loadingterminal = New terminal(1, "", Nothing, "")
			mymaster.portofdischarge = New port(1, "", "", "", "")
			mymaster.mastervessel = New vessel(1, "", Nothing, "", "", "", "", "")
			mymaster.voyage = 0
			mymaster.forwardingagent = New shippingagent(1, "", "", "", "", "", "", "", "")
			mymaster.destinationagent = New shippingagent(1, "", "", "", "", "", "", "", "")
			mymaster.destshipsagent = New shippingagent(1, "", "", "", "", "", "", "", "")
			mymaster.user = myuser
			mymaster.sealnumber = 0
			mymaster.mycontainertype = mycontainertype
			mymaster.CEPSRotation = "Transport"
			mymaster.rotationDate = DateAndTime.Now.Date
			Dim myterminal As New terminal(0, "", Nothing, "")
			mymaster.dischargeterminal = New terminal(1, "", Nothing, "")
			mymaster.portoftransit = New port(1, "", "", "", "")
			Dim mymastertest As New LansaVex.OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, New Decimal(0), New Decimal(0), Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
			' The pre-built mymastertest is replaced by the call's return value, and a Nothing
			' result is treated as a failed insert.
			mymastertest = mymaster.addoceanmaster(vtransit)

			If mymastertest Is Nothing Then
				lblResults.Text = "Master Save Unsuccessful"
				Worker.Start()
			Else
				lblResults.Text = "Master Save Successful"
				Worker.Start()
				' The new master id is stored in the form-level omid before saveHouse and then
				' saveWaybillInfo run.
				omid = mymastertest.oceanmasterid
				saveHouse()
				saveWaybillInfo()

				' Drivers are reloaded before fill_Listview, because a single matching row sets
				' cboDriver.Text from that row.
				mydef_load.loadDrivers(cboDriver)
				fill_Listview(mymastertest.billoflading)
				' A single matching row puts the form into edit mode (Edit/Cancel, images 6 and
				' 3); otherwise it returns to Add/Exit (images 0 and 8).
				If lvResults.Items.Count = 1 Then
					btnAdd.Text = "&Edit"
					btnAdd.ImageIndex = 6
					btnExit.Text = "&Cancel"
					btnExit.ImageIndex = 3
				Else
					btnAdd.Text = "&Add"
					btnAdd.ImageIndex = 0
					btnExit.Text = "E&xit"
					btnExit.ImageIndex = 8
				End If
				lblId.Text = mymastertest.oceanmasterid
				omid = mymastertest.oceanmasterid
				' The edit panel and Delete button are locked after a save until another action
				' re-enables them.
				pnlMain.Enabled = False
				btnDelete.Enabled = False

			End If

		Catch ex As Exception
			MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Save Master")
		End Try
	End Sub
	''' <summary>
	''' Rewrites the existing master identified by omid, then inserts or updates its house record.
	''' </summary>
	Private Sub updateInfo()
		ErrorMessages()

		' The description is required only while lvPackage has at most one item. With two or more
		' package rows, an empty description is accepted.
		If txtBillLading.Text = "" Or txtContainerNo.Text = "" Or dtpSailingDate.Text = "" _
			Or cboContainerType.Text = "" Or cboPortOfLoading.Text = "" Or cboConsignee.Text = "" Then
			lblResults.Text = " Value(s) Required"
			Worker.Start()
			Exit Sub
		ElseIf lvPackage.Items.Count <= 1 Then
			If txtDescription.Text = "" Then
				lblResults.Text = " Value(s) Required"
				Worker.Start()
				Exit Sub
			End If
		End If
		Try
			Dim mymaster As New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, New Decimal(0), New Decimal(0), Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
			Dim myuser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
			Dim mycontainertype As New containertype(CType(cboContainerType.SelectedItem, containertype).containertypeid, "", "", "")
			' omid must already hold the id set by an earlier save or list fill; otherwise the
			' edit targets whatever id the field last held.
			mymaster.oceanmasterid = omid
			mymaster.billoflading = txtBillLading.Text.ToUpper.Trim
			mymaster.bookingnumber = 0
			mymaster.noofunits = nudNoOfUnits.Text
			mymaster.sailingdate = dtpSailingDate.Text
			mymaster.eta = dtpSailingDate.Text
			mymaster.grossweight = 0
			mymaster.volume = 0
			mymaster.containernumber = txtContainerNo.Text.Trim
			mymaster.shippingline = New shippingline(1, "", "", "", "", "", "", "", "", "", Nothing, 12, New Decimal(0))
			mymaster.portofloading = New port(1, "", "", "", "")
			mymaster.loadingterminal = New terminal(1, "", Nothing, "")
			mymaster.portofdischarge = New port(1, "", "", "", "")
			mymaster.mastervessel = New vessel(1, "", Nothing, "", "", "", "", "")
			mymaster.voyage = 0
			mymaster.forwardingagent = New shippingagent(1, "", "", "", "", "", "", "", "")
			mymaster.destinationagent = New shippingagent(1, "", "", "", "", "", "", "", "")
			mymaster.destshipsagent = New shippingagent(1, "", "", "", "", "", "", "", "")
			mymaster.user = myuser
			mymaster.sealnumber = 0
			mymaster.mycontainertype = mycontainertype
			mymaster.CEPSRotation = "Transport"
			mymaster.rotationDate = DateAndTime.Now.Date
			Dim myterminal As New terminal(0, "", Nothing, "")
			mymaster.dischargeterminal = New terminal(1, "", Nothing, "")
			mymaster.portoftransit = New port(1, "", "", "", "")
			' The noHouse flag picks between inserting a house record and updating the existing
			' one.
			If mymaster.editoceanmasterTransit(vtransit) = True Then
				lblResults.Text = "Update Successful"
				If noHouse = True Then
					saveHouse()
				Else
					updateHouse()
				End If
			Else
				lblResults.Text = "Update Unsuccessful"
				' On failure the method returns here, so the button and panel state below is not
				' restored and Worker.Start() is not called.
				Exit Sub
			End If
			' On success the form goes back to search mode with Add/Exit captions and Delete
			' disabled.
			lvResults.Enabled = True
			pnlSearch.Enabled = True
			btnAdd.Text = "&Add"
			btnAdd.ImageIndex = 0
			btnExit.Text = "E&xit"
			btnExit.ImageIndex = 8
			btnDelete.Enabled = False
		Catch ex As Exception
			MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Update Master")
		End Try

	End Sub
	''' <summary>
	''' Deletes the master whose id is in omid and resets the form on success.
	''' </summary>
	Private Sub deleteInfo()

		Try

			Dim mymaster As New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, New Decimal(0), New Decimal(0), Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
			mymaster.oceanmasterid = omid
			' A zero result is treated as failure; any other value counts as success.
			If mymaster.deleteoceanmaster() = 0 Then
				lblResults.Text = "Delete Unsuccessful"
				Worker.Start()
				Exit Sub
			Else
				lblResults.Text = "Delete Successful"
				lvResults.Enabled = True
				pnlSearch.Enabled = True
				Worker.Start()
				' The edit controls are cleared via cleaner before the list is emptied and the
				' buttons reset.
				cleaner()
				pnlMain.Enabled = False
				btnAdd.Text = "&Add"
				btnExit.Text = "E&xit"
				btnDelete.Enabled = False
				lvResults.Items.Clear()

			End If

		Catch ex As Exception
			MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "delete Master")
		End Try
	End Sub
	''' <summary>
	''' Lists the waybills whose master has the given bill of lading and loads the form from the
	''' match when there is exactly one.
	''' </summary>
	Private Sub fill_Listview(ByVal value As String)
		Dim recCount As Integer = 0
		Dim col As ArrayList
		' The search key is carried inside the probe waybill's master, passed as the fifth
		' constructor argument.
		Dim mywaybill As New waybill(0, New OceanMaster(0, Date.MinValue, "", 0, value, "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, New Decimal(0), New Decimal(0), Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), Nothing, "", "", "", Nothing, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, "")
		lvResults.Items.Clear()
		If value = "" Then
			value = " "
		Else
			value = value
		End If

		Try
			col = mywaybill.selectwaybillByBillofLading()
			' A Nothing result exits with the list already cleared and lblResults unchanged.
			If col Is Nothing Then Exit Sub

			' The loop variable reuses mywaybill, so after the loop it refers to the last row, not
			' the probe.
			For Each mywaybill In col
				' Column order fixes the indexes read below. For example, 1 is container number, 3
				' is sailing date, 5 is origin, 15 is waybill id, 16 is master id, 17 is the
				' norrarix id and 18 is driver name.
				Dim lvi As New ListViewItem(mywaybill.oceanmaster.billoflading.ToString)
				With lvi.SubItems
					.Add(mywaybill.oceanmaster.containernumber)
					.Add(mywaybill.oceanmaster.mycontainertype.containertypename & " " & mywaybill.oceanmaster.mycontainertype.containertype)
					.Add(mywaybill.oceanmaster.sailingdate)
					.Add(mywaybill.oceanmaster.noofunits)
					.Add(mywaybill.Origin.destinationName)
					.Add(mywaybill.Destination.destinationName)
					.Add(mywaybill.drvLicense)
					.Add(mywaybill.vehReg)
					.Add(mywaybill.LoadedBy.Name)
					.Add(mywaybill.client.name)
					.Add(mywaybill.Package.packagetype)
					.Add(mywaybill.norrarix.notes)
					.Add(mywaybill.Package.description)
					.Add(mywaybill.Package.NoOfPkgs)
					.Add(mywaybill.waybillid)
					.Add(mywaybill.oceanmaster.oceanmasterid)
					.Add(mywaybill.norrarix.norrarixid)
					.Add(mywaybill.drvname)
				End With
				lvi.Tag = mywaybill
				' Me.Tag ends up holding the last waybill added.
				Me.Tag = mywaybill
				lvResults.Items.Add(lvi)
				recCount += 1

			Next
			' The message uses the singular for exactly one row; zero and two or more rows read
			' "Records Found".
			If recCount = 1 Then
				lblResults.Text = 1 & " Record Found"
			Else
				lblResults.Text = recCount & " Records Found"
			End If
			Worker.Start()
			' With one row, the controls are filled back from sub-item text, so each index must
			' match the Add order above.
			If lvResults.Items.Count = 1 Then
				Dim lvi As ListViewItem
				lvi = lvResults.Items.Item(0)
				txtBillLading.Text = lvi.Text
				cboPortOfLoading.Text = lvi.SubItems(5).Text
				nudNoOfUnits.Value = lvi.SubItems(4).Text
				' The sailing date is converted back from the text added above, so the conversion
				' depends on the current culture's date format.
				dtpSailingDate.Value = CDate(lvi.SubItems(3).Text)
				txtContainerNo.Text = lvi.SubItems(1).Text
				cboPortOfDischarge.Text = lvi.SubItems(6).Text
				' ohid is taken from column 17, the norrarix id, and is then passed to
				' fillPackage.
				ohid = CType(lvi.SubItems(17).Text, Integer)
				waybillid = CType(lvi.SubItems(15).Text, Integer)
				omid = CType(lvi.SubItems(16).Text, Integer)
				cboContainerType.Text = lvi.SubItems(2).Text
				cboDriver.Text = lvi.SubItems(18).Text
				CboCarNumber.Text = lvi.SubItems(8).Text
				cboEmployees.Text = lvi.SubItems(9).Text
				fill_HouseListview()
				oldDriverName = lvi.SubItems(18).Text
				lvi = Nothing
				btnAdd.Enabled = True
				btnAdd.Text = "&Edit"
				fill_HouseListview()
				fillPackage(ohid)
			Else
				' Zero or several rows clear the edit controls and leave the form in Add mode.
				cleaner()
				btnAdd.Enabled = True
				btnAdd.Text = "&Add"
			End If

		Catch ex As Exception
			MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Load Waybills")
		End Try
	End Sub
	''' <summary>
	''' Lists masters whose sailing or entry date lies between the two dates for the form's current
	''' direction.
	''' </summary>
	Private Sub fill_Listview1(ByVal mdate1 As Date, ByVal mdate2 As Date)
		Dim recCount As Integer = 0
		Dim col As ArrayList = Nothing
		Dim myoceanmaster As New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, New Decimal(0), New Decimal(0), Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
		lvResults.Items.Clear()

		Try
			' If neither radio button is checked, col stays Nothing and the method exits with an
			' empty list.
			If rbSailingDate.Checked = True Then
				col = myoceanmaster.selectmasterbysailingdate(mdate1, mdate2, direction)

			ElseIf rbEntryDate.Checked = True Then
				col = myoceanmaster.selectmasterbyEntryDate(mdate1, mdate2, direction)
			End If
			If col Is Nothing Then Exit Sub
			For Each myoceanmaster In col
				' Column indexes matter for the single-row fill below. For example, 2 is port of
				' loading, 5 is number of units, 6 is sailing date, 9 is container number, 12 is
				' port of discharge, 18 is master id and 19 is container type.
				Dim lvi As New ListViewItem(myoceanmaster.billoflading.ToString)
				With lvi.SubItems
					.Add(myoceanmaster.voyage.ToString)
					.Add(myoceanmaster.portofloading.name)
					.Add(myoceanmaster.eta)
					.Add(myoceanmaster.bookingnumber)
					.Add(myoceanmaster.noofunits)
					.Add(myoceanmaster.sailingdate.ToString)
					.Add(myoceanmaster.grossweight)
					.Add(myoceanmaster.volume.ToString)
					.Add(myoceanmaster.containernumber.ToString)
					.Add(myoceanmaster.shippingline.name.ToString)
					.Add(myoceanmaster.loadingterminal.name)
					.Add(myoceanmaster.portofdischarge.name)
					.Add(myoceanmaster.mastervessel.name.ToString)
					.Add(myoceanmaster.forwardingagent.name.ToString)
					.Add(myoceanmaster.destinationagent.name.ToString)
					.Add(myoceanmaster.destshipsagent.name.ToString)
					.Add(myoceanmaster.direction.ToString)
					.Add(myoceanmaster.oceanmasterid.ToString)
					.Add(myoceanmaster.mycontainertype.containertypename & " " & myoceanmaster.mycontainertype.containertype)
					.Add(myoceanmaster.sealnumber)
					.Add(myoceanmaster.CEPSRotation)
					.Add(myoceanmaster.dischargeterminal.name)
					.Add(myoceanmaster.dischargeterminal.terminalCode)
					.Add(myoceanmaster.portoftransit.name)
					.Add(myoceanmaster.portoftransit.code)
					.Add(myoceanmaster.portofdischarge.code)
					.Add(myoceanmaster.rotationDate)
				End With

				lvi.Tag = myoceanmaster
				Me.Tag = myoceanmaster
				lvResults.Items.Add(lvi)
				recCount += 1

			Next
			If recCount = 1 Then
				lblResults.Text = 1 & " Record Found"
			Else
				lblResults.Text = recCount & " Records Found"
			End If
			Worker.Start()
			If lvResults.Items.Count = 1 Then
				Dim lvi As ListViewItem
				lvi = lvResults.Items.Item(0)
				txtBillLading.Text = lvi.Text
				cboPortOfLoading.Text = lvi.SubItems(2).Text
				nudNoOfUnits.Text = lvi.SubItems(5).Text
				dtpSailingDate.Value = CDate(lvi.SubItems(6).Text)
				txtContainerNo.Text = lvi.SubItems(9).Text
				cboPortOfDischarge.Text = lvi.SubItems(12).Text
				lblId.Text = lvi.SubItems(18).Text
				' Only omid is set from this row; ohid is not assigned in this method.
				omid = CType(lvi.SubItems(18).Text, Integer)
				cboContainerType.Text = lvi.SubItems(19).Text

				fill_HouseListview()
				' Because ohid is not assigned here, the package fill uses whatever value the form
				' last held.
				fillPackage(ohid)

				lvi = Nothing
				btnAdd.Enabled = True
				btnAdd.Text = "&Edit"
			Else
				cleaner()
				btnAdd.Enabled = True
				btnAdd.Text = "&Add"
			End If

		Catch ex As Exception
			MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Load Masters")
		End Try
	End Sub
End Class
