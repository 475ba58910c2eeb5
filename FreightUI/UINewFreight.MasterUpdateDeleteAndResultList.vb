' This partial form edits and deletes the ocean master record whose id is held in omid, and fills
' the lvResults list view either from a search or from the _ar collection. updateInfo checks the
' required fields and builds an OceanMaster from the text boxes and the ids of the selected combo
' items. It calls editoceanmaster, then saves or updates the house record depending on noHouse.
' The list fillers write each record as a row in a fixed column order, and when exactly one row
' results they read columns back by index into the edit controls. A column order and its read-back
' indices must change together. Each path reports in lblResults and starts Worker.
Imports System.Windows.Forms
Imports LansaVex

Partial Public Class UINewFreight
	Inherits System.Windows.Forms.Form
	Private Sub updateInfo()
		ErrorMessages()
		' A blank in any of these ten header fields stops the update before anything is written.
		If txtBillLading.Text = "" _
		Or txtBookNo.Text = "" _
		Or txtContainerNo.Text = "" _
		Or dtpETA.Text = "" _
		Or cboVessel.Text = "" _
		Or cboLoadingForwarder.Text = "" _
		Or cboContainerType.Text = "" _
		Or cboShippingLine.Text = "" _
		Or cboPortOfLoading.Text = "" _
		Or cboConsignee.Text = "" Then

			lblResults.Text = " Value(s) Required"
			Worker.Start()
			Return
		End If
		' The description and category are required only when lvPackage holds zero or one item.
		' With two or more items the check is skipped.
		If lvPackage.Items.Count > 1 Then
		Else
			If txtDescription.Text = "" _
			Or cboCategories.Text = "" Then
				lblResults.Text = " Value(s) Required"
				Worker.Start()
				Return
			End If
		End If

		Try
			' The constructor values are overwritten below where they matter. oceanmasterid, taken
			' from omid, is the one link to the row chosen in the list.
			Dim obj As New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, Decimal.Zero, Decimal.Zero, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
			' Each related object carries only the id of the selected combo item. If a combo has
			' text but no selected item, SelectedItem is Nothing and reading its id throws, which
			' the Catch shows in a message box. cboPortOfDischarge is not in the required-field
			' check, so it can reach this point empty.
			Dim oShippingline As New LansaVex.shippingline(CType(cboShippingLine.SelectedItem, LansaVex.shippingline).shippinglineid, "", "", "", "", "", "", "", "", "", Nothing, 12, Decimal.Zero)
			Dim ports As New LansaVex.port(CType(cboPortOfLoading.SelectedItem, LansaVex.port).portid, "", "", "", "")
			Dim terminalr As New LansaVex.terminal(0, "", Nothing, "")
			' The loading terminal is always sent with id 1, whatever was loaded. The first
			' instance is discarded.
			terminalr = New LansaVex.terminal(1, "", Nothing, "")
			Dim portd As New LansaVex.port(CType(cboPortOfDischarge.SelectedItem, LansaVex.port).portid, "", "", "", "")
			Dim vesselr As New LansaVex.vessel(CType(cboVessel.SelectedItem, LansaVex.vessel).vesselid, "", Nothing, "", "", "", "", "")
			' With As New, each of the three agents gets its own instance, all with id 1.
			Dim agent1, agent2, agent3 As New LansaVex.shippingagent(1, "", "", "", "", "", "", "", "")
			Dim user As New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
			Dim containertyper As New LansaVex.containertype(CType(cboContainerType.SelectedItem, LansaVex.containertype).containertypeid, "", "", "")
			obj.oceanmasterid = omid
			If chkboxImport.Checked Then
				obj.direction = "Import"
			Else
				obj.direction = "Export"
			End If
			obj.billoflading = txtBillLading.Text.ToUpper.Trim
			obj.bookingnumber = txtBookNo.Text.ToUpper.Trim
			' The number of units and the voyage are fixed at 1. The sailing and rotation dates
			' are set to today, so every edit overwrites them.
			obj.noofunits = 1
			obj.sailingdate = Now.Date
			obj.eta = dtpETA.Text
			obj.grossweight = txtGrossWeight.Text.Trim
			obj.volume = txtVolume.Text.Trim
			obj.stamp = dtpDateReceived.Value.Date
			obj.containernumber = txtContainerNo.Text.Trim
			obj.shippingline = oShippingline 'cboshipping line
			obj.portofloading = ports 'cbo port of loading
			obj.loadingterminal = terminalr
			obj.portofdischarge = portd 'cboport of discharge
			obj.mastervessel = vesselr 'cboVessel
			obj.voyage = 1
			obj.forwardingagent = agent1
			obj.destinationagent = agent2
			obj.destshipsagent = agent3
			obj.user = user
			' The seal number takes the bill of lading text as typed, without the upper-casing and
			' trimming applied to billoflading above.
			obj.sealnumber = txtBillLading.Text
			obj.mycontainertype = containertyper
			obj.CEPSRotation = 0
			obj.rotationDate = Now.Date
			Dim terminal As New LansaVex.terminal(0, "", Nothing, "")
			terminal = New LansaVex.terminal(1, "", Nothing, "")
			obj.dischargeterminal = terminal
			Dim port As New LansaVex.port(0, "", "", "", "")
			port = New LansaVex.port(1, "", "", "", "")
			obj.portoftransit = port
			obj.BoxFileNo = txtBoxFileNo.Text
			' As on add: a freight document is of job type FREIGHT, in no department.
			obj.JobType = "FREIGHT"
			obj.Dept = New dept(0, "", Nothing)
			' A False result leaves the house record untouched.
			Dim result As Boolean = obj.editoceanmaster

			If result = True Then
				lblResults.Text = "Update Successful"

				' The house record is written only after the master edit succeeds. noHouse chooses
				' between inserting a new house and updating the existing one.
				If noHouse Then
					saveHouse()
				Else
					updateHouse()
				End If

			Else
				lblResults.Text = "Update Unsuccessful"
				' On failure the buttons and fields are left as they are, so the user can correct
				' the entry and retry.
				Exit Sub
			End If

			' The buttons go back to Add mode, and cleaner then clears the editor.
			lvResults.Enabled = True
			btnAdd.Text = "&Add"
			btnAdd.ImageIndex = 0
			btnExit.Text = "E&xit"
			btnExit.ImageIndex = 8
			btnDelete.Enabled = False


			cleaner()
		Catch ex As Exception
			MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Update Master")
		End Try
	End Sub
	''' <summary>
	''' Deletes the master identified by omid. deleteoceanmaster returning 0 counts as failure, and
	''' any other value counts as success.
	''' </summary>
	Private Sub deleteInfo()
		Try
			Dim obj As New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, Decimal.Zero, Decimal.Zero, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
			obj.oceanmasterid = omid
			Dim result As Integer = obj.deleteoceanmaster
			If result = 0 Then
				lblResults.Text = "Delete Unsuccessful"
				Worker.Start()
				' On failure the form keeps its current state and values.
				Exit Sub
			Else
				lblResults.Text = "Delete Successful"
			End If
			lvResults.Enabled = True
			Worker.Start()
			cleaner()
			' After a delete the edit panel is disabled and the results list is emptied, so the
			' deleted row cannot be reselected.
			pnlMain.Enabled = False
			btnAdd.Text = "&Add"
			btnExit.Text = "E&xit"
			btnDelete.Enabled = False
			lvResults.Items.Clear()
		Catch ex As Exception
			MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "delete Master")
		End Try
	End Sub
	''' <summary>
	''' Searches masters by value and the form-level direction, then lists them with the job number
	''' as item text. SubItems(1) is the bill of lading, 18 the master id, 28 the received stamp and
	''' 29 the box file number.
	''' </summary>
	Private Sub fill_Listview(ByVal value As String)
		Dim i As Integer = 0
		Dim ar As ArrayList
		Dim obj As New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, Decimal.Zero, Decimal.Zero, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
		lvResults.Items.Clear()
		' An empty search text is sent as a single space.
		If value = "" Then
			value = " "
		Else
			value = value
		End If
		Try
			ar = obj.searchoceanmaster(value, direction)
			' With no result array the list stays cleared and lblResults keeps its earlier text.
			If ar Is Nothing Then Exit Sub
			For Each po As OceanMaster In ar
				Dim roww As New ListViewItem(po.JobNumber.ToString)
				With roww.SubItems
					.Add(po.billoflading.ToString)
					.Add(po.portofloading.name)
					.Add(po.eta)
					.Add(po.bookingnumber)
					.Add(po.noofunits)
					.Add(po.sailingdate.ToString)
					.Add(po.grossweight)
					.Add(po.volume.ToString)
					.Add(po.containernumber.ToString)
					.Add(po.shippingline.name.ToString)
					.Add(po.loadingterminal.name)
					.Add(po.portofdischarge.name)
					.Add(po.mastervessel.name.ToString)
					.Add(po.forwardingagent.name.ToString)
					.Add(po.destinationagent.name.ToString)
					.Add(po.destshipsagent.name.ToString)
					.Add(po.direction.ToString)
					.Add(po.oceanmasterid.ToString)
					.Add(po.mycontainertype.containertypename & " " & po.mycontainertype.containertype)
					.Add(po.sealnumber)
					.Add(po.CEPSRotation)
					.Add(po.dischargeterminal.name)
					.Add(po.dischargeterminal.terminalCode)
					.Add(po.portoftransit.name)
					.Add(po.portoftransit.code)
					.Add(po.portofdischarge.code)
					.Add(po.rotationDate)
					.Add(po.stamp)
					.Add(po.BoxFileNo)
				End With
				roww.Tag = po
				' The form's own Tag is set as well, so after the loop it holds the last record
				' listed.
				Tag = po
				lvResults.Items.Add(roww)
				i += 1
			Next
			' For example, three rows give "3 Records Found" and zero rows give "0 Records Found".
			If i = 1 Then
				lblResults.Text = 1 & " Record Found"
			Else
				lblResults.Text = i & " Records Found"
			End If
			Worker.Start()
			' Exactly one hit loads that row into the editor and switches btnAdd to Edit. The
			' values come from the sub-item texts, not from the Tag object.
			If lvResults.Items.Count = 1 Then
				With lvResults.Items(0)

					lblJobNumber.Text = .Text
					txtBillLading.Text = .SubItems(1).Text
					cboPortOfLoading.Text = .SubItems(2).Text
					' The ETA text is converted back to a Date with the current culture. An
					' unparseable value throws into the Catch.
					dtpETA.Value = CType(.SubItems(3).Text, Date)
					txtBookNo.Text = .SubItems(4).Text
					txtGrossWeight.Text = .SubItems(7).Text
					txtVolume.Text = .SubItems(8).Text
					txtContainerNo.Text = .SubItems(9).Text
					cboShippingLine.Text = .SubItems(10).Text
					cboPortOfDischarge.Text = .SubItems(12).Text
					cboVessel.Text = .SubItems(13).Text
					cboLoadingForwarder.Text = .SubItems(14).Text
					If .SubItems(17).Text = "Import" Then
						chkboxImport.Checked = True
					Else
						chkboxImport.Checked = False
					End If
					' omid is the id that updateInfo and deleteInfo later act on.
					omid = CInt(.SubItems(18).Text)
					omid = CInt(.SubItems(18).Text)
					cboContainerType.Text = .SubItems(19).Text
					dtpDateReceived.Value = .SubItems(28).Text
					txtBoxFileNo.Text = .SubItems(29).Text
				End With
				btnAdd.Enabled = True
				btnAdd.Text = "&Edit"
				fill_HouseListview()
				' ohid is passed as it stands after fill_HouseListview has run.
				fillPackage(ohid)
			Else
				' Zero or several hits clear the editor and leave the form in Add mode.
				cleaner()
				btnAdd.Enabled = True
				btnAdd.Text = "&Add"
			End If
		Catch ex As Exception
			MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Search Master")
		End Try
	End Sub
	''' <summary>
	''' Lists the masters in _ar without searching. The booking number is the item text and the
	''' house consignee is inserted as column 2, so each read-back index is one higher than in the
	''' search version. For example, the master id is at 19 instead of 18.
	''' </summary>
	Private Sub fill_Listview()
		Dim i As Integer = 0
		lvResults.Items.Clear()
		Try
			If _ar Is Nothing Then Exit Sub
			For Each po As OceanMaster In _ar
				Dim roww As New ListViewItem(po.bookingnumber)
				With roww.SubItems
					.Add(po.billoflading)
					' If a record's House or its consignee is Nothing, the loop throws. The Catch
					' then shows the message, and the rows added so far stay listed.
					.Add(po.House.consignee.name)
					.Add(po.portofloading.name)
					.Add(po.eta)
					.Add(po.JobNumber.ToString)
					.Add(po.noofunits)
					.Add(po.sailingdate.ToString)
					.Add(po.grossweight)
					.Add(po.volume.ToString)
					.Add(po.containernumber.ToString)
					.Add(po.shippingline.name.ToString)
					.Add(po.loadingterminal.name)
					.Add(po.portofdischarge.name)
					.Add(po.mastervessel.name.ToString)
					.Add(po.forwardingagent.name.ToString)
					.Add(po.destinationagent.name.ToString)
					.Add(po.destshipsagent.name.ToString)
					.Add(po.direction.ToString)
					.Add(po.oceanmasterid.ToString)
					.Add(po.mycontainertype.containertypename & " " & po.mycontainertype.containertype)
					.Add(po.sealnumber)
					.Add(po.CEPSRotation)
					.Add(po.dischargeterminal.name)
					.Add(po.dischargeterminal.terminalCode)
					.Add(po.portoftransit.name)
					.Add(po.portoftransit.code)
					.Add(po.portofdischarge.code)
					.Add(po.rotationDate)
					.Add(po.stamp)
					.Add(po.BoxFileNo)
				End With

				roww.Tag = po
				Tag = po
				lvResults.Items.Add(roww)
				i += 1
			Next
			If i = 1 Then
				lblResults.Text = 1 & " Record Found"
			Else
				lblResults.Text = i & " Records Found"
			End If
			Worker.Start()
			If lvResults.Items.Count = 1 Then
				With lvResults.Items(0)
					' The job number sits in column 5 here because the booking number took the
					' item text.
					lblJobNumber.Text = .SubItems(5).Text
					txtBillLading.Text = .SubItems(1).Text
					cboPortOfLoading.Text = .SubItems(3).Text
					dtpETA.Value = CType(.SubItems(4).Text, Date)
					txtBookNo.Text = .Text
					txtGrossWeight.Text = .SubItems(8).Text
					txtVolume.Text = .SubItems(9).Text
					txtContainerNo.Text = .SubItems(10).Text
					cboShippingLine.Text = .SubItems(11).Text
					cboPortOfDischarge.Text = .SubItems(13).Text
					cboVessel.Text = .SubItems(14).Text
					cboLoadingForwarder.Text = .SubItems(15).Text
					If .SubItems(18).Text = "Import" Then
						chkboxImport.Checked = True
					Else
						chkboxImport.Checked = False
					End If
					omid = CInt(.SubItems(19).Text)
					cboContainerType.Text = .SubItems(20).Text
					dtpDateReceived.Value = .SubItems(29).Text
					txtBoxFileNo.Text = .SubItems(30).Text
					' Here the house list and packages are filled inside the With block, before
					' btnAdd is changed.
					fill_HouseListview()
					fillPackage(ohid)
				End With
				btnAdd.Enabled = True
				btnAdd.Text = "&Edit"
			Else
				cleaner()
				btnAdd.Enabled = True
				btnAdd.Text = "&Add"
			End If
		Catch ex As Exception
			MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "List Master")
		End Try
	End Sub
	''' <summary>
	''' Builds the same rows and count message as fill_Listview without arguments, but never loads a
	''' single result into the editor or changes btnAdd.
	''' </summary>
	Private Sub fill_ListviewNoFill()
		Dim i As Integer = 0
		lvResults.Items.Clear()
		Try
			If _ar Is Nothing Then Exit Sub
			For Each po As OceanMaster In _ar
				Dim roww As New ListViewItem(po.bookingnumber)
				With roww.SubItems
					.Add(po.billoflading)
					.Add(po.House.consignee.name)
					.Add(po.portofloading.name)
					.Add(po.eta)
					.Add(po.JobNumber.ToString)
					.Add(po.noofunits)
					.Add(po.sailingdate.ToString)
					.Add(po.grossweight)
					.Add(po.volume.ToString)
					.Add(po.containernumber.ToString)
					.Add(po.shippingline.name.ToString)
					.Add(po.loadingterminal.name)
					.Add(po.portofdischarge.name)
					.Add(po.mastervessel.name.ToString)
					.Add(po.forwardingagent.name.ToString)
					.Add(po.destinationagent.name.ToString)
					.Add(po.destshipsagent.name.ToString)
					.Add(po.direction.ToString)
					.Add(po.oceanmasterid.ToString)
					.Add(po.mycontainertype.containertypename & " " & po.mycontainertype.containertype)
					.Add(po.sealnumber)
					.Add(po.CEPSRotation)
					.Add(po.dischargeterminal.name)
					.Add(po.dischargeterminal.terminalCode)
					.Add(po.portoftransit.name)
					.Add(po.portoftransit.code)
					.Add(po.portofdischarge.code)
					.Add(po.rotationDate)
					.Add(po.stamp)
					.Add(po.BoxFileNo)
				End With
				roww.Tag = po
				Tag = po
				lvResults.Items.Add(roww)
				i += 1
			Next
			If i = 1 Then
				lblResults.Text = 1 & " Record Found"
			Else
				lblResults.Text = i & " Records Found"
			End If
			Worker.Start()
		Catch ex As Exception
			MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "List Master")
		End Try
	End Sub
End Class
