' Handles the freehand, groupage and conso lead parts of the consolidation monitoring form. Row
' pickers copy the chosen row's IDs, bill of lading numbers, master bill and client into
' form-level fields. The menu, link and invoice handlers later read those fields to open other
' forms for that row. NorrarixID_Common is shared by every list, while the _FHS and _CL fields
' keep per-list values, so handlers compare NorrarixID_Common with NorrarixID_CL to tell which
' list was picked last.
Imports System.ComponentModel
Imports LansaVex

Partial Public Class UIShipmentConsoMonitoring
    Inherits System.Windows.Forms.Form

    'Special Variables FreeHand

    Private Sub dtpConsoLeadDateReceived_CloseUp(sender As Object, e As EventArgs) Handles dtpConsoLeadDateReceived.CloseUp
        Try
            ' The ID comes from the last row picked in the conso lead list and is 0 if none has
            ' been picked. Of the constructor arguments, only that ID and the chosen date change
            ' with the screen. The list reloads only when the update returns True; a failed save
            ' is reported and leaves the list as it was.
            Dim o As New norrarix(NorrarixID_CL, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, dtpConsoLeadDateReceived.Value.Date, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            If o.UpdateDateDocsReceived Then
                loadShipmentConsoLeadShipment()
            Else
                MessageBox.Show("Date documents received not saved")
            End If

        Catch ex As Exception
            ' Any exception from building the object or from the update is shown as a message, and
            ' the list is not reloaded.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub chkbxFreehandPaid_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxFreehandPaid.CheckedChanged
        ' Ticking stamps today's date on the paid picker. Unticking resets it to a fixed date
        ' string that is implicitly converted to a Date.
        If chkbxFreehandPaid.Checked = True Then
            dtpFreehandChargesPaid.Value = Now.Date
        Else
            dtpFreehandChargesPaid.Value = "01-01-2001"
        End If

    End Sub

    Private Sub btnETAMonth_Click(sender As Object, e As EventArgs) Handles btnETAMonth.Click
        ' Only reloads the lists; the fields set by the row pickers keep their values.
        LoadAllListsByDaysInPort()
    End Sub

    Private Sub lnlTrackUpdates_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnlTrackUpdates.LinkClicked
        ' NorrarixID_Common follows the last row picked in any of the lists, while
        ' BillOfLadingNo_FHS is set only from the freehand and groupage lists.
        Dim nForm As New UITrackingRecords(NorrarixID_Common, If(NorrarixID_Common = NorrarixID_CL, BillOfLadingNo_CL, BillOfLadingNo_FHS))
        nForm.ShowDialog()

    End Sub

    Private Sub InternalDeliveryOrderNoteToolStripMenuItem_Click(sender As Object, e As EventArgs)
        ' Opens a non-modal child of MainForm1 for the master bill of lading stored by the last
        ' row picker, whichever list that row came from.
        Dim nForm As New UIDeliveryNote(MasterBL)
        nForm.MdiParent = MainForm1
        nForm.Show()
    End Sub

    Private Sub InternalDeliveryOrderLetterToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim nForm As New UIDeliveryOrderLetter(MasterBL)
        nForm.MdiParent = MainForm1
        nForm.Show()
    End Sub

    Private Sub cmuNewInvoice_Click(sender As Object, e As EventArgs)
        ' ClientID_FHS and ClientName_FHS are set only from the freehand and groupage lists, so the
        ' conso lead client is passed when a conso lead row was picked last.
        Dim Invoicing As New frmClientInvoice(NorrarixID_Common, If(NorrarixID_Common = NorrarixID_CL, ClientID_CL, ClientID_FHS), If(NorrarixID_Common = NorrarixID_CL, ClientName_CL, ClientName_FHS), MasterBLID)
        Invoicing.ShowDialog()

    End Sub

    Private Sub cboFreeHandStatus_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboFreeHandStatus.SelectedIndexChanged
        Try
            ' Both spellings of the release status tick the internal delivery order box. Other
            ' statuses leave the box as it is, so it is never unticked here, and any exception is
            ' ignored.
            If cboFreeHandStatus.Text = "D/O RELEASE" Or cboFreeHandStatus.Text = "D/O RELEASED" Then
                chkbxIntDelOrder.Checked = True
            End If
        Catch ex As Exception
            'do nothing
        End Try
    End Sub

    Private Sub UIShipmentConsoMonitoring_FormClosing(sender As Object, e As FormClosingEventArgs)
        ' Writes the closing activity through the shared log object, tagged with the current user
        ' and the address from GetIp.
        With log
            .Createdby = myUserName
            .Activity = "CLOSED CONSO BL UPDATE FORM"
            .ActivityCategory = "FORMCLOSED"
            .CreatorId = myuserid
            .HostDescription = GetIp()
            .Log()
        End With
    End Sub

    Private Sub Manifest1ToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim nForm As New UIManifest(MasterBL, "")
        nForm.MdiParent = MainForm1
        nForm.WindowState = FormWindowState.Maximized
        nForm.Show()

    End Sub

    ''' <summary>
    ''' Empty handler, so the options menu opens without being cancelled or changed.
    ''' </summary>
    Private Sub cmuOptions_Opening(sender As Object, e As CancelEventArgs) Handles cmuOptions.Opening

    End Sub

    Private Sub HouseBLToolStripMenuItem_Click(sender As Object, e As EventArgs)

        ' NorrarixID_Common makes the house bill follow the last row picked in any list.
        Dim nForm As New UIBillofLading(MasterBL, NorrarixID_Common)
        nForm.MdiParent = MainForm1
        nForm.WindowState = FormWindowState.Maximized
        nForm.Show()

    End Sub

    Private Async Function GetLvFreeHandPendingObjects() As Task(Of String)
        Try
            ' Awaiting the delay yields once, so the rest of the method runs after the caller has
            ' given control back to the UI thread. If several rows are selected, each one
            ' overwrites the fields, so the last selected object wins.
            Await Threading.Tasks.Task.Delay(10)
            For Each o As package In lvFreeHandPending.SelectedObjects
                With o
                    NorrarixID_FHS = o.norrarix.norrarixid
                    NorrarixID_Common = o.norrarix.norrarixid
                    BillOfLadingNo_FHS = o.norrarix.billoflading
                    dtpFreeHandETA.Value = .norrarix.oceanmaster.eta
                    dtpDateFileReceived.Value = o.norrarix.DateDocReceived

                    MasterBL = .norrarix.oceanmaster.billoflading
                    MasterBLID = .norrarix.oceanmaster.oceanmasterid
                    ClientID_FHS = .client.clientid
                    ClientName_FHS = .client.name

                End With
            Next
            Relcleaner()
            fillRel()
            ' "OK" is returned on both success and failure, so callers cannot tell the two apart;
            ' failures surface only through the message box.
            Return "OK"
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return "OK"
        End Try

    End Function
    ''' <summary>
    ''' Does the same as the freehand picker but leaves the ETA and date-received pickers untouched.
    ''' </summary>
    Private Async Function GetLvGroupagePendingObjects() As Task(Of String)
        Try
            Await Threading.Tasks.Task.Delay(10)
            For Each o As package In lvGroupage.SelectedObjects
                With o
                    NorrarixID_FHS = o.norrarix.norrarixid
                    NorrarixID_Common = o.norrarix.norrarixid
                    BillOfLadingNo_FHS = o.norrarix.billoflading
                    MasterBL = .norrarix.oceanmaster.billoflading
                    MasterBLID = .norrarix.oceanmaster.oceanmasterid
                    ClientID_FHS = .client.clientid
                    ClientName_FHS = .client.name

                End With
            Next
            Relcleaner()
            ' Relcleaner and fillRel run only after the fields are set, so they see this
            ' selection's values.
            fillRel()
            Return "OK"
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return "OK"
        End Try

    End Function
    Private Async Function GetLvConsoLeadPendingObjects() As Task(Of String)
        ' Here the delay sits outside the Try, so only the selection loop is guarded.
        Await Threading.Tasks.Task.Delay(10)
        Try
            For Each o As package In lvConsoLead.SelectedObjects
                With o
                    NorrarixID_CL = o.norrarix.norrarixid
                    NorrarixID_Common = o.norrarix.norrarixid
                    BillOfLadingNo_CL = o.norrarix.billoflading
                    ' This inner Try skips a date the picker rejects, such as one outside its
                    ' MinDate to MaxDate range, while the remaining fields still load.
                    Try
                        dtpConsoLeadDateReceived.Value = o.norrarix.DateDocReceived
                    Catch ex As Exception
                        'nothing
                    End Try

                    MasterBL = .norrarix.oceanmaster.billoflading
                    MasterBLID = .norrarix.oceanmaster.oceanmasterid
                    ClientID_CL = .client.clientid
                    ClientName_CL = .client.name

                End With
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return "OK"
        End Try
        Return "OK"
    End Function
    ''' <summary>
    ''' Copies the shipping details of the selected tracking consolidation rows into the freehand
    ''' controls. It has no Try, so an exception faults the returned task and reaches whoever awaits
    ''' it.
    ''' </summary>
    Private Async Function GetFreeHShipping() As Task(Of String)
        Await Threading.Tasks.Task.Delay(10)
        For Each o As trackingconsolidation In lvFHS.SelectedObjects
            With o
                dtpDateFileReceived.Value = .DateDocsReceived
                If .AdminChargesPaid Then
                    ' Changing Checked raises chkbxFreehandPaid_CheckedChanged, which overwrites
                    ' dtpFreehandChargesPaid with today's date or the fixed date. Setting Checked
                    ' to the value it already has raises nothing.
                    chkbxFreehandPaid.Checked = True

                Else
                    chkbxFreehandPaid.Checked = False
                End If

                If .InternalDORelease Then
                    chkbxIntDelOrder.Checked = True
                    dtpIntDelOrder.Value = .InternalDOReleaseDate
                Else
                    chkbxIntDelOrder.Checked = False
                    ' With no internal release, the date picker is reset to the same fixed date
                    ' string used for the paid picker.
                    dtpIntDelOrder.Value = "01-01-2001"
                End If

                txtFreehandRemarks.Text = .ShippingRemarks

                If .ManifestSent Then
                    chkbxManifestSent.Checked = True
                    dtpDateManifestSent.Value = .DateManifestSent
                Else
                    chkbxManifestSent.Checked = False
                    dtpDateManifestSent.Value = "01-01-2001"
                End If

                ' The employee is matched by display text, so a name that is not in the combo's
                ' list still shows as free text.
                cboFreeHandEmployee.Text = .Employee.CompleteName

            End With
        Next
        Return "OK"

    End Function
    ''' <summary>
    ''' Relcleaner runs both before and after the selection is read. The empty Catch swallows
    ''' anything that escapes, and the awaited function already shows its own errors.
    ''' </summary>
    Private Async Sub lvFreeHandPending_Click(sender As Object, e As EventArgs) Handles lvFreeHandPending.Click
        Try
            Relcleaner()
            Await GetLvFreeHandPendingObjects()
        Catch ex As Exception

        End Try
    End Sub

End Class
