' A Windows form that records one transport payment against a house bill of lading and assigns
' that shipment's containers to either outside trucks or inside (company) vehicles. A BL is chosen
' by typing it and searching, or through the shipment dialog. The search resolves the house's
' norrarixid into ohid, loads any existing payment, and fills two ObjectListViews of container
' rows. ohid is the key for every later query, save and print. The Save button's caption decides
' whether a click adds or edits the payment. After either succeeds, the rows of both lists are
' written and everything is reloaded from the database.
Imports LansaVex
Imports Stimulsoft.Controls
Partial Public Class UITransportPaymentRequestContainers
    ''' <summary>
    ''' BL number carried between the Activated handler, the shipment dialog click and the search;
    ''' it is Nothing until one of those sets it.
    ''' </summary>
    Dim hseBL As String
    ''' <summary>
    ''' norrarixid of the house currently loaded; cleaner resets it to 0 and the search sets it
    ''' again, and all reads, saves and the report use it.
    ''' </summary>
    Dim ohid As Integer
    Dim omid As Integer
    ''' <summary>
    ''' TransportPayID of the loaded payment, set only by fillRequests and read only by UpdateInfo;
    ''' cleaner does not reset it.
    ''' </summary>
    Dim payID As Integer
    Dim flagUpdate As Boolean = False
    Dim flagNew As Boolean = False
    Dim DeleteOutsideTruckFlag As Boolean = True
    Dim DeleteInsideTruckFlag As Boolean = True
    Dim ld As New loadsticombos
    Dim cboInsideTrucks As StiComboBox
    Dim countList As Integer
    Private Sub UITransportPaymentRequest_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Picks up a BL left in the shared NewBillofLading and then blanks it, so each value is
        ' consumed by one activation only.
        If NewBillofLading <> "" Then
            hseBL = NewBillofLading
            NewBillofLading = ""
        End If
    End Sub

    Private Sub UITransportPaymentRequest_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
    Private Sub fillRequests()
        Try

            ' Looks up the payment by house id alone; the other constructor arguments are left at
            ' their defaults.
            Dim transport As New transportrequestpayment(0, , , , , New norrarix(ohid))
            transport = transport.SelectTransportRequestPayment()
            ' Nothing means no payment exists for this house yet, so the form goes into Save mode;
            ' a found record fills the fields and switches to Update mode with Print enabled.
            If Not transport Is Nothing Then
                txtAmount.Text = transport.PaymentAmount
                txtChequeNo.Text = transport.ChequeNo
                txtRemarks.Text = transport.Remarks
                txtThirdPartyAmount.Text = transport.ThirdPartyPayment
                txtThirdPartyChequeNo.Text = transport.ThirdPartyChequeNo
                payID = transport.TransportPayID
                dtpDatePaid.Value = transport.DatePaid
                dtpDepositDate.Value = transport.DepositDate
                btnSave.Text = "&Update"
                flagUpdate = True
                btnPRINT.Enabled = True
                flagNew = False
            Else
                flagNew = True
                btnSave.Text = "&Save"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' With an empty caption neither branch of btnSave_Click matches, so Save does nothing
            ' until a later search succeeds.
            btnSave.Text = ""
        End Try
    End Sub
    Private Sub fillAmountPaid()
        Try

            Dim transport As New transportrequestpayment(0, , , , , New norrarix(0, , , , txtBL.Text))
            transport = transport.SelectTransportBLPaymentAmount()
            If Not transport Is Nothing Then
                txtThirdPartyAmount.Text = transport.ThirdPartyPayment
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub fill_Request()
        Try
            Dim transport As New transportrequestpayment(0, , , , , New norrarix(ohid))
            transport = transport.SelectTransportRequestPayment()
            If transport.TransportPayID > 0 Then
                txtAmount.Text = transport.PaymentAmount
                txtChequeNo.Text = transport.ChequeNo
                txtRemarks.Text = transport.Remarks
                txtThirdPartyAmount.Text = transport.ThirdPartyPayment
                txtThirdPartyChequeNo.Text = transport.ThirdPartyChequeNo
                payID = transport.TransportPayID
                dtpDatePaid.Value = transport.DatePaid
                dtpDepositDate.Value = transport.DepositDate
                btnSave.Text = "&Update"
                flagUpdate = True
                btnPRINT.Enabled = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub lnkOutsideTrucks_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkOutsideTrucks.LinkClicked
        UIOutsideTrucks.ShowDialog()
    End Sub

    Private Sub btnSelectBL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectBL.Click
        Try
            ' hseBL is read once the modal dialog returns; in this form only the Activated handler
            ' copies NewBillofLading into it, and if it is still Nothing, Length throws and the
            ' empty Catch leaves the form unchanged.
            UICurrentShipment.ShowDialog()
            If hseBL.Length > 0 Then
                Dim House As New norrarix
                House = House.selectHouseByHseLading(hseBL)
                ' Setting txtBL to a non-empty value fires TextChanged without clearing the form.
                ' The search triggered next reloads everything from this text.
                txtBL.Text = hseBL
                ohid = House.norrarixid
                btnSearch.PerformClick()
                lblShipDetails.Text = House.billoflading & " - " & House.consignee.name
                btnSave.Enabled = True
            End If
        Catch ex As Exception
        End Try
    End Sub
    'Load BL details
    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Try
            ' cleaner runs first, so a failed lookup below still leaves the fields and both lists
            ' empty.
            cleaner()
            Dim ocean As New norrarix
            hseBL = txtBL.Text
            ocean = ocean.selectHouseByHseLading(txtBL.Text)
            ' An unknown BL gives a house without a master; a failed lookup gives Nothing after its
            ' own message. Either way the line below throws and Save is switched off.
            If ocean IsNot Nothing AndAlso ocean.oceanmaster Is Nothing Then MsgBox("BL not found")
            omid = ocean.oceanmaster.oceanmasterid
            ohid = ocean.norrarixid
            lblShipDetails.Text = ocean.billoflading & " - " & ocean.consignee.name
            ' Order matters: the payment sets the button mode, and the outside list must be filled
            ' before the inside list, because the inside fill prunes both lists against each
            ' other.
            fillRequests()
            fill_ListviewOutsideTruckContainers()
            fill_ListviewInsideTruckContainers()
            btnSave.Enabled = True
            DeleteOutsideTruckFlag = True
            DeleteInsideTruckFlag = True
        Catch ex As Exception
            btnSave.Enabled = False
        End Try
    End Sub
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The caption is the mode switch, set to "&Save" by cleaner and fillRequests and to
        ' "&Update" when a payment was found.
        If btnSave.Text = "&Save" Then
            saveInfo()
        ElseIf btnSave.Text = "&Update" Then
            UpdateInfo()
        End If
    End Sub

    Private Sub cleaner()
        ' Only ohid, the text boxes, the lists, the button caption and Print are reset. payID,
        ' omid, hseBL, the date pickers and lblShipDetails keep their previous values.
        ohid = 0
        txtAmount.Text = ""
        txtChequeNo.Text = ""
        txtThirdPartyAmount.Text = ""
        txtThirdPartyChequeNo.Text = ""
        txtRemarks.Text = ""
        btnSave.Text = "&Save"
        lvInsideTruckContainers.Items.Clear()
        lvInsideTruckContainers.ClearObjects()

        lvOutsideTruckContainers.ClearObjects()
        btnPRINT.Enabled = False
    End Sub
    'Save INFor

    Private Sub saveInfo()
        ' The BL, amount and cheque number are required. The third-party fields are optional.
        If txtBL.Text = "" Or txtAmount.Text = "" Or txtChequeNo.Text = "" Then
            MsgBox("Values Needed - BL, Amount or ChequeNo")
            Exit Sub
        End If

        Dim transport As New transportrequestpayment
        Try
            transport.norrarix = New norrarix(ohid)
            transport.PaymentAmount = txtAmount.Text
            transport.ChequeNo = txtChequeNo.Text
            transport.DepositDate = dtpDepositDate.Value.Date
            ' A blank third-party amount is stored as 0; any other text is passed through as
            ' typed.
            transport.ThirdPartyPayment = IIf(txtThirdPartyAmount.Text = "", 0, txtThirdPartyAmount.Text)
            transport.ThirdPartyChequeNo = txtThirdPartyChequeNo.Text
            transport.DatePaid = dtpDatePaid.Value.Date
            transport.Remarks = txtRemarks.Text
            transport.User = New User(myuserid)
            ' Truck rows are written only after the payment itself is added. The reload that
            ' follows finds the new payment and flips the form into Update mode with its payID.
            If transport.AddTransportrequestpayment() Then
                saveOutSideTrucks()
                saveInsideTrucks()
                fillRequests()
                fill_ListviewOutsideTruckContainers()
                fill_ListviewInsideTruckContainers()

            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub UpdateInfo()
        ' Same checks as saveInfo, but a missing value ends the update silently with no message.
        If txtBL.Text = "" Or txtAmount.Text = "" Or txtChequeNo.Text = "" Then
            Exit Sub
        End If

        Dim transport As New transportrequestpayment
        Try
            ' payID identifies the existing payment record that EditIssue changes; it comes from
            ' the last fillRequests.
            transport.TransportPayID = payID
            transport.norrarix = New norrarix(ohid)
            transport.PaymentAmount = txtAmount.Text
            transport.ChequeNo = txtChequeNo.Text
            transport.DepositDate = dtpDepositDate.Value.Date
            transport.ThirdPartyPayment = IIf(txtThirdPartyAmount.Text = "", 0, txtThirdPartyAmount.Text)
            transport.ThirdPartyChequeNo = txtThirdPartyChequeNo.Text
            transport.DatePaid = dtpDatePaid.Value.Date
            transport.Remarks = txtRemarks.Text
            transport.User = New User(myuserid)
            If transport.EditIssue() Then
                saveOutSideTrucks()
                saveInsideTrucks()
                fillRequests()
                fill_ListviewOutsideTruckContainers()
                fill_ListviewInsideTruckContainers()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Writes one record per row of the outside list, tied to the current house.
    ''' </summary>
    Private Sub saveOutSideTrucks()
        Try
            ' A single object is reused for every row, each iteration overwriting all four of its
            ' fields before the add call.
            Dim newTruck As New transportContainerTruck
            Dim x As Integer = 0
            For Each cont As transportContainerTruck In lvOutsideTruckContainers.Objects
                With newTruck
                    .Norrarix = New norrarix(ohid)
                    ' Only the container's id, the row's TruckContID and the truck's id and
                    ' registration are copied from the list row.
                    .Container = New shipmentcontainer(cont.Container.shipmentcontainerid)
                    .TruckContID = cont.TruckContID
                    .OutsideTruck = New outsidetruck(cont.OutsideTruck.outsidetruckID, cont.OutsideTruck.registrationNo)
                End With

                ' The first failed add ends the loop. Rows already written stay written, and the
                ' remaining rows are not sent.
                If newTruck.AddOutsidePaymentTrucks() Then
                Else
                    Exit Sub
                End If


                x += 1
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Inside-truck counterpart of saveOutSideTrucks, with the same reuse of one object and the
    ''' same stop at the first failed add.
    ''' </summary>
    Private Sub saveInsideTrucks()
        Try
            Dim newTruck As New transportContainerTruck

            Dim x As Integer = 0
            For Each cont As transportContainerTruck In lvInsideTruckContainers.Objects
                With newTruck
                    .Norrarix = New norrarix(ohid)
                    .Container = New shipmentcontainer(cont.Container.shipmentcontainerid)
                    .TruckContID = cont.TruckContID
                    .InsideTruck = New logcompanyvehicle(cont.InsideTruck.vehicleid, cont.InsideTruck.VehicleReg)
                End With

                If newTruck.AddPaymentInsideTruckContainer() Then
                Else
                    Exit Sub
                End If


                x += 1
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub btnPRINT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPRINT.Click
        ' Print is enabled only after fillRequests has found a saved payment for this house.
        Dim newForm As New UITransportPaymentRequestRpt(ohid, txtBL.Text)
        newForm.Show()
    End Sub

    Private Sub txtBL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBL.TextChanged
        ' Emptying the BL box resets the form; any other edit only changes the text until Search
        ' is clicked.
        If txtBL.Text = "" Then
            cleaner()
        End If
    End Sub
    ''' <summary>
    ''' Loads the inside-truck rows for ohid, then prunes so that a container with a truck assigned
    ''' on one list does not also show on the other.
    ''' </summary>
    Private Sub fill_ListviewInsideTruckContainers()
        Dim x As Integer = 0
        ' A container id of 0 and the house id act as the query filter for both selects below.
        Dim newTruck As New transportContainerTruck(0, New shipmentcontainer(0), Nothing, Nothing, New norrarix(ohid))
        Try
            Dim containers As ArrayList
            containers = newTruck.selectshipmentcontainerInsideTrucks()

            lvInsideTruckContainers.SetObjects(containers)
            ' Both counts are taken before pruning, so they include inside rows removed further
            ' down.
            lblContainers.Text = lvInsideTruckContainers.Items.Count
            countList = lvInsideTruckContainers.Items.Count
            Dim xCont As transportContainerTruck
            xCont = New transportContainerTruck(0)
            Dim allConts2 As ArrayList
            ' The outside rows are fetched again from the database rather than read from the
            ' outside list, so matching is done by container number.
            allConts2 = newTruck.selectshipmentcontainerOutSideTrucks

            ' Example: inside rows C1 (reg ABC) and C2 (no reg) with outside rows C1 (no reg) and
            ' C2 (reg XYZ). This loop drops C1 from the outside list, and the next loop drops C2
            ' from the inside list, leaving C1 inside and C2 outside.
            For Each stdRecord As transportContainerTruck In lvInsideTruckContainers.Objects
                If stdRecord.InsideTruck.VehicleReg <> "" And stdRecord.Container.containerNumber <> "" Then
                    For Each aContainer As transportContainerTruck In allConts2
                        If aContainer.Container.containerNumber = stdRecord.Container.containerNumber Then
                            ' allConts2 holds other instances than the list, so remove by number.
                            RemoveOutSideContainer(aContainer.Container.containerNumber)
                        End If
                    Next
                End If
            Next
            ' Rows without a registration or container number are skipped, so an unassigned
            ' container can stay on both lists.
            For Each stdRecord As transportContainerTruck In lvOutsideTruckContainers.Objects
                If stdRecord.OutsideTruck.registrationNo <> "" And stdRecord.Container.containerNumber <> "" Then
                    For Each aContainer As transportContainerTruck In containers

                        If aContainer.Container.containerNumber = stdRecord.Container.containerNumber Then
                            xCont = aContainer
                            lvInsideTruckContainers.RemoveObject(xCont)
                        End If

                    Next
                End If
            Next

        Catch ex As Exception

        End Try
    End Sub
    Private Sub fill_ListviewOutsideTruckContainers()
        Dim x As Integer = 0
        ' Rows come straight from the database, replacing whatever the outside list held,
        ' including unsaved edits.
        Dim newTruck As New transportContainerTruck(0, New shipmentcontainer(0), Nothing, Nothing, New norrarix(ohid))
        Try
            Dim addTucks As ArrayList
            addTucks = newTruck.selectshipmentcontainerOutSideTrucks
            lvOutsideTruckContainers.SetObjects(addTucks)
        Catch ex As Exception

        End Try
    End Sub
    Private Sub lvInsideTruckConainers_CellEditStarting(ByVal sender As Object, _
   ByVal e As BrightIdeasSoftware.CellEditEventArgs) Handles lvInsideTruckContainers.CellEditStarting
        Try
            ' A new combo is built on every edit, so vehicles added through the link dialogs
            ' appear the next time a cell is edited.
            cboInsideTrucks = New StiComboBox
            Dim column As String = e.Column.AspectName

            Select Case column
                Case "InsideTruck.VehicleReg"
                    With cboInsideTrucks
                        ' Use the same font as the list view
                        .SetBounds(e.CellBounds.X, e.CellBounds.Y, e.CellBounds.Width, e.CellBounds.Height)
                        .Font = CType(sender, BrightIdeasSoftware.ObjectListView).Font

                        .DropDownStyle = ComboBoxStyle.DropDown

                        .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                        .AutoCompleteSource = AutoCompleteSource.ListItems
                    End With

                    ' The combo is filled before its Text is set, so SuggestAppend auto-complete
                    ' can match against the loaded items.
                    ld.loadCarNumbers(cboInsideTrucks)
                    ' We must say what number is supposed to be initially selected.
                    cboInsideTrucks.Text = e.Value
                Case Else
                    ' Other columns leave e.Control unset, so ObjectListView keeps its default
                    ' editor for them.
                    Exit Sub
            End Select

            ' Tell the ObjectListView to use the combobox as the cell editor
            e.Control = cboInsideTrucks

        Catch ex As Exception

        End Try
    End Sub
    Private Sub lvOutsideTruckContainers_CellEditStarting(ByVal sender As Object, _
     ByVal e As BrightIdeasSoftware.CellEditEventArgs) Handles lvOutsideTruckContainers.CellEditStarting
        Try
            ' Same editor setup as the inside list, but the combo is local and filled with
            ' outside-truck numbers.
            Dim cboOutsideTrucks As New StiComboBox
            Dim column As String = e.Column.AspectName

            Select Case column
                Case "OutsideTruck.registrationNo"
                    With cboOutsideTrucks
                        ' Use the same font as the list view
                        .SetBounds(e.CellBounds.X, e.CellBounds.Y, e.CellBounds.Width, e.CellBounds.Height)
                        .Font = CType(sender, BrightIdeasSoftware.ObjectListView).Font

                        .DropDownStyle = ComboBoxStyle.DropDown

                        .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                        .AutoCompleteSource = AutoCompleteSource.ListItems
                    End With

                    ld.loadOutSideCarNumbers(cboOutsideTrucks)
                    ' We must say what number is supposed to be initially selected.
                    cboOutsideTrucks.Text = e.Value
                Case Else
                    Exit Sub
            End Select

            ' Tell the ObjectListView to use the combobox as the cell editor
            e.Control = cboOutsideTrucks

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Only edits made through the combo are handled; the default editors on other columns are not
    ''' StiComboBox and skip this block.
    ''' </summary>
    Private Sub lvInsideTruckConainers_CellEditFinishing(ByVal sender As Object, ByVal e As BrightIdeasSoftware.CellEditEventArgs) Handles lvInsideTruckContainers.CellEditFinishing
        Try
            Dim TruckID As Integer = 0
            If TypeOf e.Control Is StiComboBox Then
                e.NewValue = CType(e.Control, StiComboBox).Text
                If e.NewValue = "" Then e.NewValue = ""
                ' The typed or picked registration is written into the row object through the
                ' column's aspect path.
                e.Column.PutValue(e.RowObject, DirectCast(e.Control, StiComboBox).Text)


                ' TruckID actually holds the row container's shipmentcontainerid.
                TruckID = CType(e.RowObject, transportContainerTruck).Container.shipmentcontainerid
                If e.Column.AspectName = "InsideTruck.VehicleReg" Then
                    Dim reqTruck As New transportContainerTruck(CType(e.RowObject, transportContainerTruck).TruckContID, New shipmentcontainer(TruckID), Nothing, New logcompanyvehicle(Nothing, e.NewValue), New norrarix(ohid))
                    lvInsideTruckContainers.RefreshObject(reqTruck)
                    ' Assigning a vehicle here takes the container off the outside list, even when
                    ' the new text is empty.
                    RemoveOutSideContainer(CType(e.RowObject, transportContainerTruck).Container.containerNumber)
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Removes every outside row whose container number matches, so rows are compared by number
    ''' rather than by instance.
    ''' </summary>
    Private Sub RemoveOutSideContainer(ByVal cont As String)
        Dim xCont As transportContainerTruck
        xCont = New transportContainerTruck(0)

        For Each stdRecord As transportContainerTruck In lvOutsideTruckContainers.Objects
            If stdRecord.Container.containerNumber = cont Then
                xCont = stdRecord
                lvOutsideTruckContainers.RemoveObject(xCont)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Mirror of RemoveOutSideContainer for the inside list.
    ''' </summary>
    Private Sub RemoveInSideContainer(ByVal cont As String)
        Dim xCont As transportContainerTruck
        xCont = New transportContainerTruck(0)

        For Each stdRecord As transportContainerTruck In lvInsideTruckContainers.Objects
            If stdRecord.Container.containerNumber = cont Then
                xCont = stdRecord
                lvInsideTruckContainers.RemoveObject(xCont)
            End If
        Next
    End Sub
    'lvOutsideTruckContainers_CellEditFinishing
    Private Sub lvOutsideTruckContainers_CellEditFinishing(ByVal sender As Object, ByVal e As BrightIdeasSoftware.CellEditEventArgs) Handles lvOutsideTruckContainers.CellEditFinishing
        Try
            Dim TruckID As Integer = 0
            If TypeOf e.Control Is StiComboBox Then
                e.NewValue = CType(e.Control, StiComboBox).Text
                If e.NewValue = "" Then e.NewValue = ""
                e.Column.PutValue(e.RowObject, DirectCast(e.Control, StiComboBox).Text)

                TruckID = CType(e.RowObject, transportContainerTruck).Container.shipmentcontainerid

                If e.Column.AspectName = "OutsideTruck.registrationNo" Then
                    Dim pr As New transportContainerTruck(CType(e.RowObject, transportContainerTruck).TruckContID, New shipmentcontainer(TruckID), New outsidetruck(Nothing, e.NewValue), Nothing, New norrarix(ohid))
                    lvOutsideTruckContainers.RefreshObject(pr)
                    ' The same exclusivity rule in the other direction: setting an outside truck
                    ' drops the container from the inside list.
                    RemoveInSideContainer(CType(e.RowObject, transportContainerTruck).Container.containerNumber)
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkOldForm_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkOldForm.LinkClicked
        ' Opens a separate, non-modal instance of the older payment form, so both forms can be
        ' open at once.
        Dim newForm As New UITransportPaymentRequest()
        newForm.Show()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Shown modally; the open combo editors are not refreshed, and new vehicles appear on the
        ' next cell edit.
        AddCompanyVehicle.ShowDialog()
    End Sub
End Class
