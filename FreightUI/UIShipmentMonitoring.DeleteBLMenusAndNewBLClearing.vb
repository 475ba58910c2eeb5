' Handles the BL-related events of the shipment monitoring form. Date pickers push a new ETA or a
' new-BL received date to the OceanMaster record. Context menus show or hide their delete and
' bill-paid items by role flags, deleted BLs are logged, and checked new-BL packages are cleared
' in a batch. The handlers read form-level fields such as oceanmasterID_All, norrarixID_BOE,
' NorrarixID_NewBL and OceaanMasterBL, which the two selection functions at the end copy from the
' selected package, so each write acts on the row loaded last. After a write, the matching list is
' reloaded.
Imports LansaVex
Imports BrightIdeasSoftware
Imports System.ComponentModel
Imports Stimulsoft.Report
Imports Stimulsoft.Base
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Workspace
Imports nativeSoftEncryption
Imports Janus.Windows.GridEX
Imports System.Threading
Imports MailKit.Net.Smtp
Imports MimeKit
Imports Stimulsoft.Report.StiAggregateFunctionState
Imports System.ComponentModel.Design.ObjectSelectorEditor
Imports System.Drawing.Text
Partial Public Class UIShipmentMonitoring
    Inherits System.Windows.Forms.Form

#Region "Global Variables"

#End Region


    Private Sub lvCompliancePending_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvCompliancePending.SelectedIndexChanged

    End Sub

    Private Sub lvContainersLeft_CellEditStarting(sender As Object, e As BrightIdeasSoftware.CellEditEventArgs) Handles lvContainersLeft.CellEditStarting

    End Sub

    ''' <summary>
    ''' Sends only the master ID and the picked date, with its time dropped by .Date, through
    ''' EditDateReceived; a failure is caught and shown with the BL number and the exception text.
    ''' </summary>
    Private Sub dtpDateNewBLReceived_CloseUp(sender As Object, e As EventArgs) Handles dtpDateNewBLReceived.CloseUp
        ' Stops before any write while oceanmasterID_All is still at its default value.
        If oceanmasterID_All = Nothing Then Exit Sub
        Dim UpdateETA As New OceanMaster(oceanmasterID_All, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, dtpDateNewBLReceived.Value.Date, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
        Try
            ' If the update returns False, no message is shown.
            If UpdateETA.EditDateReceived = True Then MsgBox("Date Received Updated for BL: " & OceaanMasterBL)
        Catch ex As Exception
            MsgBox("Date Received not updated for BL: " & OceaanMasterBL & vbCrLf & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the date-received picker, but with the date in the ETA position and no Try
    ''' block. An exception from EditETA leaves the handler, and a False result shows nothing.
    ''' </summary>
    Private Sub dtpNewETA_CloseUp(sender As Object, e As EventArgs) Handles dtpNewETA.CloseUp
        If oceanmasterID_All = Nothing Then Exit Sub
        Dim UpdateETA As New OceanMaster(oceanmasterID_All, dtpNewETA.Value.Date, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
        If UpdateETA.EditETA(myuserid) = True Then MsgBox("ETA Updated for BL: " & OceaanMasterBL)
    End Sub

    Private Sub cmuBOE_1_Opening(sender As Object, e As CancelEventArgs) Handles cmuBOE_1.Opening
        ' And binds tighter than Or, so this reads (AsstDeptHead And Documentation And
        ' Declaration) Or (DeptHead And Documentation And Declaration). For example, DeptHead and
        ' Documentation True with Declaration False hides both items.
        If AsstDeptHead And Documentation And Declaration Or DeptHead And Documentation And Declaration Then
            DeleteToolStripMenuItem.Visible = True
            ClientBillPaidToolStripMenuItem.Visible = True
        Else
            DeleteToolStripMenuItem.Visible = False
            ClientBillPaidToolStripMenuItem.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Deletes the master held in oceanmasterID_All after confirmation, then refreshes the BOE
    ''' list.
    ''' </summary>
    Private Sub DeleteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteToolStripMenuItem.Click
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
            DeleteBL1()
            loadShipmentBOE()
        End If
    End Sub

    ''' <summary>
    ''' Moves the BOE house to status "bilD" under the "BOE" stage for the current user, then
    ''' reloads the BOE list; housestatus keeps "bilD" afterwards.
    ''' </summary>
    Private Sub BilledToolStripMenuItem1_Click(sender As Object, e As EventArgs)
        housestatus = "bilD"
        Dim writeNorrarixBOE As New norrarix(norrarixID_BOE, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, Nothing, Nothing, Nothing, Nothing, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
        writeNorrarixBOE.MoveHouse(housestatus, "BOE", myuserid, Nothing)
        loadShipmentBOE()
    End Sub

    ''' <summary>
    ''' After confirmation, passes status "fp" to MoveHouse under the "BOE" stage; housestatus is
    ''' form-level and keeps "fp" until another handler sets it.
    ''' </summary>
    Private Sub ClientBillPaidToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ClientBillPaidToolStripMenuItem.Click
        If MsgBox("Are you sure you want to mark as Bill Paid?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Bill Payment Confirmation") = MsgBoxResult.Yes Then
            housestatus = "fp"
            ' The record is located by norrarixID_BOE, the house of the row last selected on the
            ' BOE tab.
            Dim writeNorrarixBOE As New norrarix(norrarixID_BOE, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, Nothing, Nothing, Nothing, Nothing, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            writeNorrarixBOE.MoveHouse(housestatus, "BOE", myuserid, Nothing)
            loadShipmentBOE()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same DeleteBL1 routine as the BOE menu but refreshes the pending shipment list
    ''' instead.
    ''' </summary>
    Private Sub DeleteToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles cmuIDFDelete.Click
        If MsgBox("Are you sure you want to delete the selected BL? Cannot be reversed", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
            DeleteBL1()
            loadPendingShipment()
        End If
    End Sub

    ''' <summary>
    ''' deleteoceanmaster returning 0 counts as failure. The label then shows the failure and the
    ''' worker is started. Any other value writes a BLDELETE log entry with the user, the BL number
    ''' in OceaanMasterBL and the host IP.
    ''' </summary>
    Private Sub DeleteBL1()
        Dim deleteoceanmaster As New OceanMaster(oceanmasterID_All, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
        If deleteoceanmaster.deleteoceanmaster = 0 Then
            lblResults.Text = "Delete Unsuccessful"
            worker.Start()
        Else
            lblResults.Text = "Delete Successful"
            ' This local log hides the form-level log used by the closing handler inside this
            ' block.
            Dim log As New Logger
            With log
                .Createdby = myUserName
                .Activity = myUserName + " DELETES BL ID:" & OceaanMasterBL
                .ActivityCategory = "BLDELETE"
                .CreatorId = myuserid
                .HostDescription = GetIp()
                .Log()
            End With
        End If
    End Sub

    Private Sub chkbxIncompleteIDF_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxIncompleteIDF.CheckedChanged
        ' The suffix is appended when the box is checked and the text does not already hold it.
        ' Unchecking does not remove it.
        If chkbxIncompleteIDF.Checked = True AndAlso Not txtIDFRemarks.Text.Contains(" - IDF DOCUMENTS INCOMPLETE") Then txtIDFRemarks.Text = txtIDFRemarks.Text & " - IDF DOCUMENTS INCOMPLETE"
    End Sub

    ''' <summary>
    ''' Text longer than five characters stamps today's date. Empty text compares equal to Nothing
    ''' (0) and resets the date to 2001-01-01, the value GetLvNewBLObjects treats as unset. Lengths
    ''' 1 to 5 leave the date as it is; typing "AB" changes nothing.
    ''' </summary>
    Private Sub txtCoreOffence_TextChanged(sender As Object, e As EventArgs) Handles txtCoreOffence.TextChanged
        If txtCoreOffence.TextLength > 5 Then
            dtpDutyOffenseDate.Value = Now.Date
        ElseIf txtCoreOffence.TextLength = Nothing Then
            dtpDutyOffenseDate.Value = "01-01-2001"
        End If
    End Sub

    ''' <summary>
    ''' Opens the add-master form as a non-modal MDI child of MainForm1.
    ''' </summary>
    Private Sub KryptonLinkLabel2_LinkClicked_2(sender As Object, e As EventArgs) Handles lnkNewConsoBL.LinkClicked
        Dim AddBL As New AddMasterOcean
        AddBL.MdiParent = MainForm1
        AddBL.Show()
    End Sub

    ''' <summary>
    ''' Only edits to the ClientBLReference column write anything. An unchanged value exits before
    ''' any write, and edits to other columns do nothing.
    ''' </summary>
    Private Sub lvCCVRPending_CellEditFinishing(sender As Object, e As BrightIdeasSoftware.CellEditEventArgs) Handles lvCCVRPending.CellEditFinishing

        Try
            ' The edited value is placed in the constructor, and UpdateBLReferenceNo sends it for
            ' the house in norrarixID_CCVR. The object is built before the unchanged-value check.
            Dim UpdateBL As New norrarix(norrarixID_CCVR, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, Nothing, Nothing, Nothing, Nothing, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", e.NewValue, "", "", "", Nothing)

            If e.Value = e.NewValue Then
                Exit Sub
            Else
                Select Case e.Column.AspectName
                    Case "norrarix.ClientBLReference"
                        ' The CCVR list is reloaded whether or not the update succeeded.
                        If Not UpdateBL.UpdateBLReferenceNo() Then MsgBox("Client BL reference not updated")
                        loadCCVRPendingShipment()

                End Select

            End If

        Catch ex As Exception
            MsgBox("Client BL reference not updated: " & ex.Message)
        End Try
    End Sub

    Private Sub dtpDutyAdviceDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpDutyAdviceDate.ValueChanged

    End Sub

    ''' <summary>
    ''' Writes a FORMCLOSED activity entry through the form-level log object.
    ''' </summary>
    Private Sub UIShipmentMonitoring_FormClosing(sender As Object, e As FormClosingEventArgs)
        With log
            .Createdby = myUserName
            .Activity = "CLOSE IMPORT BL UPDATE FORM"
            .ActivityCategory = "FORMCLOSED"
            .CreatorId = myuserid
            .HostDescription = GetIp()
            .Log()
        End With
    End Sub

#Region "IDF tab"


    ''' <summary>
    ''' This handler hides the stage items when chkbxIDFCheckboxes is unchecked but never makes them
    ''' visible again. The delete item is hidden without the DeleteBL right. A user who is not
    ''' DeptHead gets the menu closed, after the visibility changes have run.
    ''' </summary>
    Private Sub cmuIDF_Opening(sender As Object, e As CancelEventArgs) Handles cmuIDF.Opening
        If chkbxIDFCheckboxes.Checked = False Then
            cmuIDFDeclaration.Visible = False
            cmuIDFDelivery.Visible = False
            cmuIDFExamination.Visible = False
            cmuIDFManifest.Visible = False
            cmuIDFRFB.Visible = False
            cmuIDFRFB.Visible = False
            cmuIDFSLR.Visible = False
        End If

        If Not DeleteBL Then
            cmuIDFDelete.Visible = False
        End If
        If Not DeptHead Then cmuIDF.Close()
    End Sub

    ''' <summary>
    ''' Opens the post entry dialog modally for NorrarixID_Common and BillOfLadingNo_Common,
    ''' whichever selection function set them last, and disposes it once it closes.
    ''' </summary>
    Private Sub lblPostEntry_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lblPostEntry.LinkClicked
        Dim postEntryModal As New UIPostEntry(NorrarixID_Common, BillOfLadingNo_Common)
        postEntryModal.ShowDialog()
        postEntryModal.Dispose()
    End Sub


    ''' <summary>
    ''' Keeps the received and IDF-submitted dates from falling before the issue date. For example,
    ''' with issue on the 10th and received on the 8th, received becomes the 10th. Later dates are
    ''' left alone.
    ''' </summary>
    Private Sub dtpCCVRDateIssued_ValueChanged(sender As Object, e As EventArgs) Handles dtpCCVRDateIssued.ValueChanged
        If dtpCCVRDateIssued.Value.Date > dtpCCVRReceived.Value.Date Then
            dtpCCVRReceived.Value = dtpCCVRDateIssued.Value.Date
        End If
        If dtpCCVRDateIssued.Value.Date > dtpDateIDFSubmitted.Value.Date Then
            dtpDateIDFSubmitted.Value = dtpCCVRDateIssued.Value.Date
        End If
    End Sub

    ''' <summary>
    ''' Clears each checked package in lvNewBL through EdittrackingBLCleared, then reloads the list
    ''' and starts the worker. An exception stops the loop: packages cleared before it stay cleared,
    ''' the list is reloaded, and the worker is not started.
    ''' </summary>
    Private Sub PaymentSaveinfo()
        Try
            Dim countpackage As Integer = 0
            Dim anyFailed As Boolean = False
            ' The label shows the count of packages tried so far while every package succeeds,
            ' and stays on "Error" once any package fails.
            For Each onepackage As package In lvNewBL.CheckedObjects
                With onepackage
                    Dim InsertBL As New trackingBLBill(New norrarix(NorrarixID_NewBL, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, Nothing, Nothing, Nothing, Nothing, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing), Nothing, "", Nothing, "", False, Nothing, Nothing, Nothing, False, "", Nothing, False, Nothing, False, Nothing, "", False, Nothing, False, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", "", "", "")
                    With InsertBL
                        ' The house built from NorrarixID_NewBL above is replaced here, so each
                        ' clearing is written against the checked package's own house ID.
                        .Ocnhse = New norrarix(onepackage.norrarix.norrarixid, Nothing, "", Nothing, "", Nothing, Nothing, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, Nothing, Nothing, Nothing, Nothing, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                        ' Records the clearing under myuserid; the permission flags passed here
                        ' are fixed values.
                        .User = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
                        countpackage = countpackage + 1
                        ' With three checked packages where the second fails, the label reads "1
                        ' Cleared successful", then "Error", and stays "Error" after the third
                        ' succeeds.
                        If .EdittrackingBLCleared() = True Then
                            If Not anyFailed Then lblNewBLsUpdateText.Text = countpackage & " Cleared successful"
                        Else
                            anyFailed = True
                            lblNewBLsUpdateText.Text = "Error"
                        End If
                    End With
                End With
            Next
            loadNewBLs()
            worker.Start()

        Catch ex As Exception
            lblNewBLsUpdateText.Text = "Error"
            MsgBox("Clearing stopped: " & ex.Message)
            loadNewBLs()
        End Try
    End Sub

    ''' <summary>
    ''' A count of 0 stops with a prompt. The later "&gt; Nothing" compares against 0, so any
    ''' positive count goes on to the confirmation.
    ''' </summary>
    Private Sub btnCleared_Click(sender As Object, e As EventArgs) Handles btnCleared.Click
        If lvNewBL.CheckedItems.Count = 0 Then
            MessageBox.Show("Please Check the AWB/BL to clear", "Select the Docs")
            Exit Sub
        End If
        If lvNewBL.CheckedItems.Count > Nothing Then
            If MsgBox("Are you sure you want to clear the selected record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Clearing Confirmation") = MsgBoxResult.Yes Then
                PaymentSaveinfo()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows or hides the checkbox column of lvNewBL. With it hidden, no row can be checked, so
    ''' btnCleared stops at its prompt.
    ''' </summary>
    Private Sub KryptonCheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxNewBL.CheckedChanged
        If chkbxNewBL.Checked = True Then
            lvNewBL.CheckBoxes = True

        Else
            lvNewBL.CheckBoxes = False

        End If
    End Sub

    ''' <summary>
    ''' Opens the waybill only when the delivery BL number is longer than one character. Any
    ''' exception, including one from a Nothing BL number, is caught and ignored.
    ''' </summary>
    Private Sub lnkWaybill_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Try
            If BillOfLadingNo_Delivery.Length > 1 Then

                Dim WaybillReport As New UIWaybill(BillOfLadingNo_Delivery, ClientID_Delivery, NorrarixID_Delivery, OceanMasterID_delivery, ClientName_Delivery)
                WaybillReport.ShowDialog()

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpNewETA_ValueChanged(sender As Object, e As EventArgs) Handles dtpNewETA.ValueChanged

    End Sub

#End Region
#Region "bw Loading Declarations"
    ''' <summary>
    ''' Waits 10 ms, then copies each selected compliance row into the form fields and runs
    ''' fillcompliance once per row. With several rows selected, the last one leaves its values. The
    ''' function returns "OK"; an exception outside the two inner Try blocks faults the returned
    ''' task instead.
    ''' </summary>
    Private Async Function GetLvComplianceObjects() As Task(Of String)
        Await Threading.Tasks.Task.Delay(10)

        For Each onepackage As package In lvCompliancePending.SelectedObjects
            With onepackage
                NorrarixID_Compliance = .norrarix.norrarixid
                NorrarixID_Common = .norrarix.norrarixid
                BillOfLadingNo_Common = .norrarix.billoflading
                _emailSubject = "Your " + .description + " from " + .norrarix.oceanmaster.portofloading.name
                OceaanMasterBL = .norrarix.oceanmaster.billoflading
                _clientEmail = .client.email
                txtComConsigneeEmail.Text = .client.email
                _clientID = .client.clientid
                ' Runs before cboCompliancePersonnel is filled below, so the employee name is set
                ' after the department list is loaded.
                LoadDeptEmployees()
                oceanmasterID_All = .norrarix.oceanmaster.oceanmasterid
                DIR = onepackage.norrarix.oceanmaster.direction
                jbType = onepackage.norrarix.oceanmaster.JobType
                ' If the BOE duty date or the compliance employee cannot be read, the error is
                ' ignored and the earlier value stays.
                Try
                    dateDutyPaid = .norrarix.boe.datedutypaid
                Catch ex As Exception

                End Try
                Try
                    cboCompliancePersonnel.Text = .norrarix.com.Employee.CompleteName
                Catch ex As Exception

                End Try
            End With
            fillcompliance()

        Next
        Return "OK"

    End Function

    ''' <summary>
    ''' Copies each selected new-BL row into the form fields and pickers. Any exception returns
    ''' "Error" instead of throwing, and fields assigned before the failure keep their new values.
    ''' </summary>
    Private Async Function GetLvNewBLObjects() As Task(Of String)
        Await Threading.Tasks.Task.Delay(10)

        Try
            For Each onepackage As package In lvNewBL.SelectedObjects
                With onepackage
                    NorrarixID_NewBL = .norrarix.norrarixid
                    NorrarixID_Common = .norrarix.norrarixid
                    BillOfLadingNo_Common = .norrarix.billoflading
                    dtpDateDocumentReceived.Value = .norrarix.DateDocReceived
                    _clientEmail = .client.email
                    txtIDFConsigneeEmail.Text = .client.email
                    OceaanMasterBL = .norrarix.oceanmaster.billoflading
                    oceanmasterID_All = .norrarix.oceanmaster.oceanmasterid
                    _clientID = .client.clientid
                    _Direction = .norrarix.oceanmaster.direction
                    dtpDateNewBLReceived.Value = .norrarix.NewBL.DateReceived

                    'New BLs Date Sent for documentation
                    dtpDateNewBLSentForDocumentation.Value = .norrarix.NewBL.DateReceived
                    txtNewBLRemarks.Text = .norrarix.NewBL.BLRemarks
                    ' The stored BL status is overwritten two lines down, so after a load the box
                    ' shows "SENT FOR DOCUMENTATION".
                    cboNewBLStatus.Text = .norrarix.NewBL.BLStatus
                    dtpDateFinalDocumentReceived.Value = .norrarix.NewBL.DateFinalDocumentsReceived

                    cboNewBLStatus.Text = "SENT FOR DOCUMENTATION"
                    jbType = onepackage.norrarix.oceanmaster.JobType
                    ' The sent-for-documentation box starts unchecked only when the received date
                    ' equals 2001-01-01, the marker the offence handler also writes. Any other
                    ' date checks it.
                    If dtpDateNewBLSentForDocumentation.Value = "01-01-2001" Then
                        chkbxNewBLDateSentForDocumentation.Checked = False
                    Else
                        chkbxNewBLDateSentForDocumentation.Checked = True
                    End If
                End With
            Next
            Return "OK"

        Catch ex As Exception
            Return "Error"
        End Try

    End Function


#End Region
#Region "Routines"

#End Region
End Class
