' Loads the selected shipment or release records from the delivery-pending, release and
' shipping-line list views into form-level fields and controls, and moves BOE items to another
' stage from a context menu. Each click handler first clears its panel and then awaits a loader
' that walks the selected objects. The loader writes the same fields on every pass, so with
' several objects selected the last one wins. Both the delivery and the shipping-line loaders
' write the shared fields NorrarixID_Common, BillOfLadingNo_Common, oceanmasterID_All,
' _clientEmail and _clientID, so they hold values from whichever list was clicked last.
Imports LansaVex

Imports System.Data.OleDb

Imports System.Deployment.Application
Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports Stimulsoft.Report
Imports MySql.Data.MySqlClient

Partial Public Class UIShipmentMonitoring
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Reports failure as the string "Error" instead of throwing. An exception anywhere in the
    ''' loop, fillRelease or loadShipmentPkgs lands here, and fields already assigned before the
    ''' failure keep their new values.
    ''' </summary>
    Private Async Function GetLvDeliveryShipmentObjects() As Task(Of String)

        Try
            ' Awaiting the delay yields once, and in WinForms the continuation resumes on the UI
            ' thread, so the control updates below stay on that thread.
            Await Threading.Tasks.Task.Delay(1)


            ' With nothing selected the loop does not run and the fields keep earlier values, but
            ' fillRelease and loadShipmentPkgs still run.
            For Each pk As LansaVex.package In lvDeliveryPending.SelectedObjects

                With pk
                    NorrarixID_Delivery = pk.norrarix.norrarixid
                    OceanMasterID_delivery = pk.norrarix.oceanmaster.oceanmasterid

                    NorrarixID_Common = pk.norrarix.norrarixid
                    BillOfLadingNo_Common = pk.norrarix.billoflading

                    BillOfLadingNo_Delivery = pk.norrarix.billoflading

                    ClientID_Delivery = pk.norrarix.consignee.clientid
                    ClientName_Delivery = pk.norrarix.consignee.name

                    Me.cboDeliveryPlace.Text = pk.norrarix.PlaceOfDelivery
                    Me.dtpDelDateReleased.Value = pk.norrarix.Exm.TerminalReleaseDate
                    oceanmasterID_All = pk.norrarix.oceanmaster.oceanmasterid

                    _emailSubject = "Your " + pk.description + " from " + pk.norrarix.oceanmaster.portofloading.name
                    OceaanMasterBL = pk.norrarix.oceanmaster.billoflading

                    _clientEmail = pk.client.email
                    _clientID = pk.client.clientid

                    ' Formatting the duty-paid date to text and parsing it back with CDate drops
                    ' the time of day; the parse follows the current culture.
                    dateDutyPaid = CDate((pk.norrarix.boe.datedutypaid.ToString("ddd, dd MMM yyyy")))
                    ' The string is converted to a date for the comparison, and a match is treated
                    ' as "NOT Recorded". Today is substituted so the working-day count below has a
                    ' start date.
                    If dateDutyPaid = "01-01-2001" Then
                        Me.lblDateDutyPaid.Text = "NOT Recorded"
                        dateDutyPaid = Now.Date
                    Else
                        Me.lblDateDutyPaid.Text = dateDutyPaid.Date.ToString("ddd, dd MMM yyyy")
                    End If

                    deliveryDate = pk.norrarix.rel.datedelivered

                    ' Or evaluates both comparisons; either value is replaced by today.
                    If deliveryDate.Date = "01-01-2001" Or deliveryDate.Date = "01-01-0001" Then  ' put the date so the system wont encounter an error
                        deliveryDate = Now.Date
                    End If

                    ' Runs once for each selected object, before the employee combo text is set.
                    Me.LoadDeptEmployees()

                    ' A failure reading demurrage days or an employee leaves those controls with
                    ' their previous text.
                    Try
                        Me.lblRelDemmurrageDays.Text = .norrarix.RelDaysInDemurrage

                        ' An empty release employee name falls back to the examination employee.
                        If pk.norrarix.rel.Employee.Name = "" Then
                            Me.cboDeliveryEmployee.Text = pk.norrarix.Exm.Employee.CompleteName
                        Else
                            Me.cboDeliveryEmployee.Text = pk.norrarix.rel.Employee.CompleteName
                        End If
                    Catch exception As Exception

                    End Try

                    Try
                        ' If both dates were unrecorded, both are now today, so the count spans
                        ' today to today.
                        Me.lblNoOfDaysSinceDutyPaid.Text = getWorkingDaysBetween(Me.dateDutyPaid, Me.deliveryDate)
                    Catch exception As Exception
                    End Try

                End With

            Next

            fillRelease()

            loadShipmentPkgs()

            Return "OK"
        Catch ex As Exception
            Return "Error"
        End Try

    End Function



    ''' <summary>
    ''' Has no Try, so an exception reaches the caller; otherwise it returns "OK". With no release
    ''' selected, no control is changed.
    ''' </summary>
    Private Async Function GetLvDeliveryObjects() As Task(Of String)
        Await Threading.Tasks.Task.Delay(10)

        For Each release As LansaVex.trackingrelease In lvRelease1.SelectedObjects
            With release
                Me.dtpDelDateReleased.Value = .releasedate
                ' Each flag is copied into its checkbox through an If/Else, so the box is cleared
                ' when the flag is False.
                If .Preventive = True Then
                    Me.chkbxReleasePreventive.Checked = True
                Else
                    Me.chkbxReleasePreventive.Checked = False
                End If
                Me.dtpReleasePreventiveDate.Value = .PreventiveDate
                Me.txtReleasePreventiveRemarks.Text = .PreventiveRemarks

                If .GatedOut = True Then
                    Me.chkbxGatedOut.Checked = True
                Else
                    Me.chkbxGatedOut.Checked = False
                End If

                Me.dtpGateOut.Value = release.GatedOutDate

                If release.Warehouse = True Then
                    Me.chkbxWarehouse.Checked = True
                Else
                    Me.chkbxWarehouse.Checked = False
                End If

                If release.CompanyDelivery = True Then
                    Me.chkbxCompanyDelivery.Checked = True
                Else
                    Me.chkbxCompanyDelivery.Checked = False
                End If

                If release.ReadyForBilling = True Then
                    Me.chkbxDeliveryReadyForBilling.Checked = True
                Else
                    Me.chkbxDeliveryReadyForBilling.Checked = False
                End If

                Me.txtDeliveryReceivedBy.Text = release.ReceivedBy
                Me.txtDeliveryWaybillNo.Text = release.WaybillNo


                If release.Billed = True Then
                    Me.chkbxDeliveryBilled.Checked = True
                Else
                    Me.chkbxDeliveryBilled.Checked = False
                End If

                Me.txtDeliveryRemarks.Text = release.DeliveryRemarks
            End With

        Next

        Return "OK"

    End Function


    ''' <summary>
    ''' Clearing first means a failed load does not leave stale release data on screen. Containers
    ''' are loaded only after the loader reports "OK".
    ''' </summary>
    Private Async Sub lvDeliveryPending_Click(sender As Object, e As EventArgs) Handles lvDeliveryPending.Click
        Try
            Releasecleaner()

            If Await GetLvDeliveryShipmentObjects() <> "OK" Then
                MsgBox("The selected delivery could not be loaded", vbExclamation)
                Return
            End If
            loadContainers()
            selectContainersDelivered()
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation)
        End Try

    End Sub


    ''' <summary>
    ''' Only the inner block is guarded, so an exception elsewhere propagates to
    ''' lvShippingLine_Click, which clears the panel again.
    ''' </summary>
    Private Async Function GetLvShippingLineObjects() As Task(Of String)

        Await Threading.Tasks.Task.Delay(10)
        For Each pk As LansaVex.package In lvShippingLine.SelectedObjects
            With pk
                NorrarixID_ShippingLine = pk.norrarix.norrarixid

                NorrarixID_Common = pk.norrarix.norrarixid
                BillOfLadingNo_Common = pk.norrarix.billoflading

                Me.dtpShippingLineETA.Value = pk.norrarix.oceanmaster.eta
                ShippingLineID = pk.norrarix.oceanmaster.shippingline.shippinglineid
                OceaanMasterBL = pk.norrarix.oceanmaster.billoflading
                oceanmasterID_All = pk.norrarix.oceanmaster.oceanmasterid


                _clientEmail = pk.client.email
                Me.txtShipLineConsigneeEmail.Text = pk.client.email
                _clientID = pk.client.clientid

                lblDemmurrageDays.Text = pk.norrarix.FirstDaysInDemurrage
                jbType = pk.norrarix.oceanmaster.JobType

                Me.LoadDeptEmployees()

                ' The three assignments share one Try. For example, if reading
                ' DeliveryOrderRequested throws, neither the employee nor the free days are set.
                Try
                    Me.ComplianceDone = pk.norrarix.com.DeliveryOrderRequested
                    Me.cboShippingLineEmployee.Text = pk.norrarix.ShipLine.Employee.CompleteName
                    nudFreeDays.Value = pk.norrarix.oceanmaster.FreeDemurrageDays
                Catch exception As Exception
                End Try

            End With


        Next

        fillShippingLine()

        Return "OK"
    End Function


    ''' <summary>
    ''' The returned string is ignored; failure is seen only as an exception.
    ''' </summary>
    Private Async Sub lvShippingLine_Click(sender As Object, e As EventArgs) Handles lvShippingLine.Click
        Try
            ShipLineCleaner()
            Await GetLvShippingLineObjects()
        Catch ex As Exception
            ShipLineCleaner()
            MsgBox(ex.Message, vbExclamation)
        End Try

    End Sub

    ''' <summary>
    ''' Maps the clicked menu text to a short status code in housestatus, then moves the items. A
    ''' menu text matching none of the cases leaves housestatus at its prior value, and the move
    ''' still runs.
    ''' </summary>
    Private Async Sub cmuBOE_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles cmuBOE.ItemClicked

        If MsgBox("Are you sure you want to move items to " & e.ClickedItem.Text & "?", vbQuestion + vbYesNo, "Move Confirmation") = vbYes Then

            If e.ClickedItem.Text = "Compliance" Then
                housestatus = "com"
            ElseIf e.ClickedItem.Text = "Shipping Line Release" Then
                housestatus = "do"
            ElseIf e.ClickedItem.Text = "Examination" Then
                housestatus = "exS"
            ElseIf e.ClickedItem.Text = "Delivery" Then
                housestatus = "trl"

            ElseIf e.ClickedItem.Text = "Ready For Billing" Then
                housestatus = "rfb"

            ElseIf e.ClickedItem.Text = "Billed" Then
                housestatus = "bilD"
            End If

            ' "CCVR" is tested separately after the ElseIf chain, which has no case for it.
            If e.ClickedItem.Text = "CCVR" Then
                housestatus = "ccvr"
            End If

            Await MoveLVBOEObjects()
            ' The BOE checkbox is cleared only after the move has been awaited, and only when the
            ' user answered Yes.
            chkbxBOECheckboxes.Checked = False

        End If

    End Sub

End Class
