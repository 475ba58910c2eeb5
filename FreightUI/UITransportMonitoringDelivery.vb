' Drives the delivery side of transport monitoring: it selects pending shipments, loads a house by
' bill of lading, edits package shortages and container statuses, and colours list rows. The
' handlers share form-level fields such as NorrarixID_Delivery, OceanMasterID_delivery,
' NorrarixID_Common and the email and date fields. GetLvDeliveryShipmentObjects sets them from the
' selected pending rows, and loadContainers, SaveShortages, the container status edit and
' btnCritical read them later. The shared fields must be filled by a selection before the loading
' and saving methods run. Otherwise those methods use whatever ids remain from the previous
' selection. Grid edits are checked and committed in the CellEditFinishing handlers.
Imports LansaVex
Imports System.Windows.Forms

Imports System.Drawing
Imports System.Deployment.Application
Imports MimeKit
Imports MimeKit.Text

Partial Public Class UITransportMonitoring
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' F5 reloads the pending list. Up and Down rerun the click handler, so the state that follows
    ''' the selection keeps up with keyboard navigation; on KeyUp the list has already moved to the
    ''' new row.
    ''' </summary>
    Private Sub lvDeliveryPending_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvDeliveryPending.KeyUp
        If e.KeyData = Keys.F5 Then : loadDeliveryPendingShipment()

        End If

        If e.KeyData = Keys.Up Or e.KeyData = Keys.Down Then
            lvDeliveryPending_Click(sender, e)
        End If
    End Sub

    Private Sub btnSelectBL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectBL.Click
        Try
            ' The dialog returns its choice through the shared NewBillofLading field. That field
            ' is cleared after copying, so a later cancelled dialog cannot bring back an old
            ' value.
            UICurrentShipment.ShowDialog()
            If NewBillofLading = "" Then Exit Sub

            ' Setting Text raises txtBL_TextChanged at once, so for a value longer than three
            ' characters LoadAllListsByHouseBL runs before the house id is looked up below.
            txtBL.Text = NewBillofLading
            NewBillofLading = ""
            If txtBL.Text.Length > 0 Then
                Dim hh As New LansaVex.norrarix
                ' The house found for the bill of lading supplies UnifiedHouseID. Any exception
                ' ends the handler without a message.
                hh = hh.selectHouseByHseLading(txtBL.Text)
                UnifiedHouseID = hh.norrarixid

            End If
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim hh As New LansaVex.norrarix
            ' hseBL is stored before the lookup, so it keeps the typed text even when no house is
            ' found. In that case nothing is loaded and no message is shown.
            hseBL = txtBL.Text
            hh = hh.selectHouseByHseLading(txtBL.Text)
            If hh Is Nothing Then Exit Sub
            UnifiedHouseID = hh.norrarixid
            LoadAllListsByHouseID()
        Catch ex As Exception
            MessageBox.Show("The house could not be loaded for this bill of lading: " & ex.Message)
            Exit Sub
        End Try
    End Sub

    Private Sub txtBL_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBL.TextChanged
        ' Empty text clears FlagSingleHouse. Text of four or more characters reloads the lists on
        ' every change, and one to three characters do nothing; typing ABCD triggers the first
        ' load at D.
        If txtBL.Text = "" Then FlagSingleHouse = False Else If txtBL.TextLength > 3 Then LoadAllListsByHouseBL()
    End Sub

    Private Sub KryptonLinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Opens a non-modal package item window for the house id currently in NorrarixID_Delivery.
        Dim lvi As New UIPackageItemCollection(NorrarixID_Delivery)
        lvi.Show()
    End Sub

    Private Sub lvPackages_CellEditFinishing(ByVal sender As Object, ByVal e As BrightIdeasSoftware.CellEditEventArgs) Handles lvPackages.CellEditFinishing
        Try

            ' Only the Shortages column is checked: blank input cancels the edit, and a negative
            ' entry such as -3 is stored as 0. Exceptions here are ignored.
            If e.Column.AspectName = "Shortages" Then

                If e.NewValue.ToString() = String.Empty Then
                    e.Cancel = True
                End If
                If e.NewValue < 0 Then
                    e.NewValue = 0
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub SaveOutGoingPackages()

        Try

            Dim pkk As New package
            Dim pk As package = Nothing
            Dim rowindex As Integer = 0
            Dim OutGoingPackageComment As String = ""
            ' The delivery receipt comment is read once before the rows are walked.
            OutGoingPackageComment = pkk.SelectPackageDeliveryReceipt()

            Do
                ' Each row copies its model's packageid, the text of its fourth column (index 3),
                ' the delivery date, the remarks and the user into the same reused package object.
                For Each itm As ListViewItem In lvPackages.Items

                    With pkk
                        .packageid = CType(lvPackages.GetModelObject(rowindex), package).packageid
                        .NoOfPackagesTaken = lvPackages.Items(rowindex).SubItems(3).Text
                        .norrarix = New norrarix(NorrarixID_Delivery)
                        .deliverydate = dtpDateDelivered.Value.Date
                        .deliverycomment = txtDeliveryRemarks.Text
                        .MyUser = New User(myuserid)

                    End With

                    rowindex += 1
                Next
            Loop Until rowindex = lvPackages.Items.Count
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
    Private Sub SaveShortages()
        Try
            Dim pkk As New package
            Dim pk As package = Nothing
            ' One package instance is reused for every model object. Its fields are overwritten
            ' per row before editShortage is called, so nothing carries over except values the row
            ' leaves unchanged.
            For Each rec As package In lvPackages.Objects

                With pkk

                    .packageid = rec.packageid
                    .Shortages = rec.Shortages
                    .norrarix = New norrarix(NorrarixID_Delivery)
                    .PackageRemarks = rec.PackageRemarks
                    .MyUser = New User(myuserid)

                    If .editShortage Then
                    End If


                End With
            Next
        Catch ex As Exception
            ' The first exception stops the loop, so rows after the failing one are not processed.
            MessageBox.Show("The shortages could not all be saved: " & ex.Message)
            Exit Sub
        End Try
    End Sub

    Private Sub StiButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StiButton6.Click

    End Sub
#Region "Containers Left LISTVIEW"
    Private Sub loadContainers()
        Dim containers As New shipmentcontainer

        ' NorrarixID_Delivery must already be set, or this loads the containers of whatever
        ' house id it still holds.
        Dim con As ArrayList = containers.selectshipmentcontainerByHouseID(NorrarixID_Delivery)
        lvContainers.SetObjects(con)
    End Sub
    Private Sub lvContainers_CellEditStarting(ByVal sender As Object, ByVal e As BrightIdeasSoftware.CellEditEventArgs) Handles lvContainers.CellEditStarting
        Try

            Dim cboPaymentType As New ComboBox
            ' Only containerStatus gets a custom editor. Other columns keep the list's default
            ' editor.
            Select Case e.Column.AspectName
                Case "containerStatus"

                    cboPaymentType.SetBounds(e.CellBounds.X, e.CellBounds.Y, e.CellBounds.Width, e.CellBounds.Height)
                    cboPaymentType.Font = CType(sender, BrightIdeasSoftware.ObjectListView).Font
                    ' DropDownList limits the choice to the two entries. If the current status is
                    ' not one of them, setting Text leaves the box empty, and committing it
                    ' untouched stores TERMINAL.
                    cboPaymentType.DropDownStyle = ComboBoxStyle.DropDownList
                    cboPaymentType.Items.Add("TERMINAL")
                    cboPaymentType.Items.Add("DELIVERED")
                    cboPaymentType.Text = CType(e.Value, String)
                    e.Control = cboPaymentType

            End Select
        Catch ex As Exception

        End Try
    End Sub
    Private Sub lvContainers_CellEditFinishing(ByVal sender As Object, ByVal e As BrightIdeasSoftware.CellEditEventArgs) Handles lvContainers.CellEditFinishing
        Try
            'Get the containerid to update
            Dim ShipcontainerId As Integer = 0
            ' The edit is shown in the row first and then saved. On a false result or an
            ' exception, the old e.Value is put back and the edit cancelled, so the grid matches
            ' the stored status.
            If TypeOf e.Control Is ComboBox Then
                e.NewValue = CType(e.Control, ComboBox).Text
                If e.NewValue = "" Then
                    e.NewValue = "TERMINAL"
                End If
                e.Column.PutValue(e.RowObject, CType(e.Control, ComboBox).Text)
                ShipcontainerId = CType(e.RowObject, shipmentcontainer).shipmentcontainerid
                ' The new status goes in as the eighth constructor argument, together with the
                ' container id and OceanMasterID_delivery.
                Dim shpcont As New shipmentcontainer(ShipcontainerId, New OceanMaster(OceanMasterID_delivery), , , , , , e.NewValue)
                If Not shpcont.editContainerStatus() Then
                    e.Column.PutValue(e.RowObject, e.Value)
                    e.Cancel = True
                End If

            End If

        Catch ex As Exception
            e.Column.PutValue(e.RowObject, e.Value)
            e.Cancel = True
            MessageBox.Show("The container status could not be saved: " & ex.Message)
        End Try
    End Sub
    Private Sub ChangeContainerStatus()

    End Sub
    Private Sub btnCritical_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' NorrarixID_Common comes from the last selected pending shipment. The list is
            ' reloaded only while the Delivery tab is active.
            Dim hh As New norrarix(NorrarixID_Common)
            hh.MakeCritical()

            If ActiveTab = "Delivery" Then loadDeliveryPendingShipment()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The checks run in order and later ones win, giving delivered green over demurrage magenta
    ''' over critical red. A critical shipment with 2 demurrage days shows magenta. An exception
    ''' keeps whatever colour was set before it.
    ''' </summary>
    Private Sub lvDeliveryPending_FormatRow(ByVal sender As Object, ByVal e As BrightIdeasSoftware.FormatRowEventArgs) Handles lvDeliveryPending.FormatRow
        Try
            Dim pkd As New package
            pkd = e.Model
            If pkd.norrarix.Critical Then
                e.Item.ForeColor = Color.Red

            End If
            If pkd.norrarix.DaysInDemurrage > 0 Then
                e.Item.ForeColor = Color.DarkMagenta
            End If

            'if delivered
            If pkd.norrarix.rel.delivered Then
                e.Item.ForeColor = Color.Green
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Uses the same ordering as the delivery list, but without the delivered rule.
    ''' </summary>
    Private Sub lvExaminationPending_FormatRow(ByVal sender As Object, ByVal e As BrightIdeasSoftware.FormatRowEventArgs)
        Try
            Dim pkd As New package
            pkd = e.Model
            If pkd.norrarix.Critical Then
                e.Item.ForeColor = Color.Red
            End If
            If pkd.norrarix.DaysInDemurrage > 0 Then
                e.Item.ForeColor = Color.DarkMagenta
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpCCVRDateIssued_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lvDeliveryPending_FormatCell(ByVal sender As Object, ByVal e As BrightIdeasSoftware.FormatCellEventArgs) Handles lvDeliveryPending.FormatCell
        Try

            ' Only the duty-paid column is checked, and a date equal to the compared date is drawn
            ' in white. The literal reads the same day-first or month-first.
            If e.Column.AspectName = "norrarix.boe.datedutypaid" Then
                Dim pkd As New package
                pkd = e.Model
                If pkd.norrarix.boe.datedutypaid.Date = CType("01-01-2001", Date) Then
                    e.SubItem.ForeColor = Color.White
                Else

                End If
            End If


        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvContainersLeft_CellEditFinishing(ByVal sender As Object, ByVal e As BrightIdeasSoftware.CellEditEventArgs)
        ' An empty ContainersDelivered value cancels the edit, but the lines below still run for
        ' every column.
        If e.Column.AspectName = "ContainersDelivered" Then
            If e.NewValue.ToString() = String.Empty Then
                e.Cancel = True
            End If

        End If

        Dim Oceanmast As OceanMaster = e.RowObject

        Dim Oceanmst As New OceanMaster(OceanMasterID_delivery)

        ' The new value is copied into a fresh OceanMaster loaded for OceanMasterID_delivery.
        Oceanmst.ContainersDelivered = e.NewValue
        Oceanmst.oceanmasterid = OceanMasterID_delivery


    End Sub

    Private Sub updateContainersLeft()

    End Sub
#End Region

    Private Async Function GetLvDeliveryShipmentObjects() As Task(Of String)
        Try


            ' Awaiting the short delay returns control to the caller first. The rest then
            ' continues on the UI thread, which is why controls can be set below.
            Await Threading.Tasks.Task.Delay(1)
            ' Every selected row overwrites the same shared fields, so with several rows selected
            ' the last one's values are kept.
            For Each pkcc As package In lvDeliveryPending.SelectedObjects
                Dim pkc As package = pkcc

                OceanMasterID_delivery = pkcc.norrarix.oceanmaster.oceanmasterid
                NorrarixID_Delivery = pkcc.norrarix.norrarixid
                NorrarixID_Common = pkcc.norrarix.norrarixid
                cboDeliveryStatus.Text = pkcc.norrarix.PlaceOfDelivery
                dtpATAFPODate.Value = pkcc.norrarix.Exm.TerminalReleaseDate
                oceanmasterID_All = pkcc.norrarix.oceanmaster.oceanmasterid
                ' The email subject takes the form "Your <description> from <port of loading
                ' name>".
                _emailSubject = "Your " + pkcc.description + " from " + pkcc.norrarix.oceanmaster.portofloading.name
                OceaanMasterBL = pkcc.norrarix.oceanmaster.billoflading

                _clientEmail = pkcc.client.email
                _clientID = pkcc.client.clientid
                dateDutyPaid = pkcc.norrarix.boe.datedutypaid.ToString("ddd, dd MMM yyyy")
                deliveryDate = pkcc.norrarix.rel.datedelivered

                ' A delivery date whose day equals either compared date is replaced with today's
                ' date.
                If deliveryDate.Date = CType("01-01-2001", Date) Or deliveryDate.Date = CType("01-01-0001", Date) Then
                    deliveryDate = Now.Date
                End If
                pkc = Nothing
            Next

            ' fillRelease and loadShipmentPkgs run after the loop, so they see the ids of the last
            ' selected row. They also run when nothing is selected.
            fillRelease()

            loadShipmentPkgs()


            Return "OK"

        Catch ex As Exception
            ' Any exception, including one from a selected row's missing data, ends the method
            ' with "Error" instead of "OK".
            Return "Error"
        End Try

    End Function


End Class
