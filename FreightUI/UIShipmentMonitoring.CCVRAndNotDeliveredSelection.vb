' Copies the fields of the objects selected in several list views into the form's text boxes, date
' pickers and checkboxes, and into form-level variables that other members of the form share (the
' common norrarix ID, bill of lading, client ID, client email and email subject). The Click
' handlers first clear the related inputs, then await a loader. Each loader awaits a 10 ms delay,
' walks the selected objects and returns "OK" or "Error". The pending-list handler chains into the
' FCVR handler when the FCVR list then holds exactly one item.
Partial Public Class UIShipmentMonitoring
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Has no Try block, so any exception goes to the caller. When several rows are selected, each
    ''' one overwrites the same fields, so the last selected row wins.
    ''' </summary>
    Private Async Function GetLvShipmentNotDeliveredObjects() As Task(Of String)

        Await Task.Delay(10)
        For Each _package As LansaVex.package In lvMDA.SelectedObjects
            With _package
                NorrarixID_MDA = _package.norrarix.norrarixid
                NorrarixID_Common = _package.norrarix.norrarixid
                BillOfLadingNo_Common = _package.norrarix.billoflading
                clientname_MDA = _package.client.name
                txtDeclarationNo.Text = _package.norrarix.oceanmaster.DeclarationNumber
                txtMDASupplierInvoice.Text = _package.norrarix.SupplierInvoice
                txtMDAUCR.Text = _package.norrarix.UCR
                ' A package described as "Crates" and loaded at port "Durban" gives the subject
                ' "Your Crates from Durban".
                _emailSubject = "Your " & _package.description & " from " & _package.norrarix.oceanmaster.portofloading.name
                OceaanMasterBL = _package.norrarix.oceanmaster.billoflading
                norrarixBL = _package.norrarix.billoflading
                _clientEmail = _package.client.email
                _clientID = _package.client.clientid
            End With
        Next
        Return "OK"
    End Function


    Private Async Function GetCCVRLvObjects() As Task(Of String)
        Try
            Await Task.Delay(10)
            For Each _trackingFCVR As LansaVex.trackingfcvr In lvFCVR.SelectedObjects
                With _trackingFCVR
                    txtCCVR.Text = _trackingFCVR.fcvrnumber
                    dtpCCVRDateIssued.Value = _trackingFCVR.dateissued
                    txtCCVRRemarks.Text = _trackingFCVR.CCVRRemarks
                    ' A received date of 01-01-2001 counts as "not received". In that case the
                    ' received-date picker keeps its previous value.
                    If _trackingFCVR.datereceived = "01-01-2001" Then
                        chkbxCCVRReceived.Checked = False
                    Else
                        chkbxCCVRReceived.Checked = True
                        dtpCCVRReceived.Value = _trackingFCVR.datereceived
                    End If
                    cboCCVRStatus.Text = _trackingFCVR.CCVRStatus
                    dtpCCVRDateIssued.Value = _trackingFCVR.dateissued
                    dtpCCVRDatePetitioned.Value = _trackingFCVR.DatePetitioned
                    ' The resolved date goes into the picker even when it is the 01-01-2001
                    ' placeholder; only the checkbox below marks the petition as unresolved.
                    dtpCCVRDateResolved.Value = _trackingFCVR.DatePetitionResolved
                    If _trackingFCVR.DatePetitionResolved = "01-01-2001" Then
                        chkbxPetitionResolved.Checked = False
                    Else
                        chkbxPetitionResolved.Checked = True
                    End If
                    txtCCVROfficer.Text = _trackingFCVR.CustomOfficer
                    txtCCVRPetitionEvidence.Text = _trackingFCVR.PetitionEvidence
                    taskID_CCVR = _trackingFCVR.fcvrtask.taskid
                    dtpCCVRDateUpdated.Value = _trackingFCVR.DateUpdated
                End With
            Next
            Return "OK"
        Catch ex As Exception
            ' Controls filled before the failure keep their new values.
            Return "Error"
        End Try
    End Function

    ''' <summary>
    ''' Both the exception and the "OK"/"Error" result are discarded, so a failed load shows no
    ''' message.
    ''' </summary>
    Private Async Sub lvFCVR_Click(sender As Object, e As EventArgs) Handles lvFCVR.Click
        Try
            Await GetCCVRLvObjects()
        Catch ex As Exception
        End Try
    End Sub

    Private Async Sub lvCCVRPending_Click(sender As Object, e As EventArgs) Handles lvCCVRPending.Click
        Try
            ' Clears the FCVR inputs before the load so that values from the previous package do
            ' not remain.
            fcvrcleaner()
            Await GetCCVRPendingLVObjects()
            ' With exactly one FCVR row, its details load at once through the FCVR click handler,
            ' which reads that list's selection.
            If lvFCVR.Items.Count = 1 Then
                lvFCVR_Click(sender, e)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Async Sub lvCCVRPetitions_Click(sender As Object, e As EventArgs) Handles lvCCVRPetitionItems.Click
        Try
            fcvrPetitioncleaner()
            ' Only a result other than "OK" shows the warning; the same loader's exceptions are
            ' caught and silently ignored.
            If Await GetCCVRPetitionLVObjects() <> "OK" Then MsgBox("The selected petition could not be loaded", vbExclamation)
        Catch ex As Exception
        End Try
    End Sub


    Private Async Function GetCCVRPendingLVObjects() As Task(Of String)
        Try
            Await Task.Delay(10)
            For Each _package As LansaVex.package In lvCCVRPending.SelectedObjects
                With _package
                    norrarixID_CCVR = _package.norrarix.norrarixid
                    NorrarixID_Common = _package.norrarix.norrarixid
                    BillOfLadingNo_Common = _package.norrarix.billoflading
                    dtpDateIDFSubmitted.Value = _package.norrarix.idf.idfdatesubmitted
                    _emailSubject = "Your " & _package.description & " from " & _package.norrarix.oceanmaster.portofloading.name
                    _clientEmail = _package.client.email
                    OceaanMasterBL = _package.norrarix.oceanmaster.billoflading
                    oceanmasterID_All = _package.norrarix.oceanmaster.oceanmasterid
                    _clientID = _package.client.clientid
                    txtClientBLReference.Text = _package.norrarix.ClientBLReference
                End With
            Next

            ' Runs once after the loop, using the state left by the last selected package. If
            ' nothing is selected, it runs with whatever values were already held.
            fillfcvr()


            Return "OK"
        Catch ex As Exception
            Return "Error"
        End Try
    End Function

End Class
