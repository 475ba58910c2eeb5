' Shows the port-call form: the user picks a house bill of lading, and the form fills in its
' client, vessel, voyage and terminal, then saves a port call and records discharged packages for
' it. Typing a BL or clicking a pending call in lvStevedore sets the shared fields ohid, omid,
' clientID, vesselID and CallID. Saveinfo, the package grids and the discharge grid all read those
' fields. The current BL must therefore be resolved before saving or loading packages, and the
' call must be selected before discharges load or save.
Imports Stimulsoft.Controls
Imports LansaVex
Public Class UIPortCalls
    Private omid As Integer
    Private myomid As Integer
    Private ohid As Integer
    Private clientID As Integer
    Private vesselID As Integer = 0
    Private cb As New loadsticombos
    Private CallID As Integer = 0
    Private packageID As Integer = 0
    Private OceaanMasterBL As String = ""
    ''' <summary>
    ''' Runs on every change to the text, so each keystroke makes a lookup by house BL. A miss
    ''' resets omid, ohid and CallID to 0 and clears the client and vessel text, so Saveinfo then
    ''' refuses to save. Any exception is swallowed and leaves the fields as they were.
    ''' </summary>
    Private Sub txtBLNo_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtBLNo.TextChanged
        Try
            Dim myhouse As New norrarix
            myhouse = myhouse.selectHouseByHseLading(txtBLNo.Text)
            If myhouse IsNot Nothing AndAlso myhouse.oceanmaster IsNot Nothing Then
                omid = myhouse.oceanmaster.oceanmasterid
                OceaanMasterBL = myhouse.oceanmaster.billoflading
                dtpDateOfArrival.Value = myhouse.oceanmaster.eta
                ohid = myhouse.norrarixid
                lblTerminal.Text = myhouse.oceanmaster.dischargeterminal.name
                lblVoyage.Text = myhouse.oceanmaster.voyage
            Else
                omid = 0
                ohid = 0
                CallID = 0
                cboClient.Text = ""
                cboVessel.Text = ""
            End If
            ' Client and vessel text are filled only when the house has a consignee with a
            ' non-empty name.
            If myhouse IsNot Nothing AndAlso myhouse.consignee IsNot Nothing AndAlso myhouse.consignee.name.Length > 0 Then
                txtBLNo.Text = myhouse.billoflading
                cboClient.Text = myhouse.consignee.name & " [ " & myhouse.consignee.clientnumber & " ]"
                cboVessel.Text = myhouse.oceanmaster.mastervessel.name
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' If the typed text matches no list item, SelectedItem is Nothing and the cast member access
    ''' throws. The exception is swallowed, so clientID keeps its previous value.
    ''' </summary>
    Private Sub cboClient_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboClient.SelectedIndexChanged
        Try
            clientID = CType(cboClient.SelectedItem, client).clientid
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills the combo boxes first, then the pending port-call list.
    ''' </summary>
    Private Sub UIStevedoring_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadVessels()
        loadclients()
        loadPortCallThings()
        Me.loadPendingShipment()
    End Sub
    ''' <summary>
    ''' Resetting CallID to 0 means the next save carries PortCallID 0 rather than the ID of the
    ''' call shown before.
    ''' </summary>
    Private Sub Cleaner()
        txtBLNo.Text = ""
        CallID = 0
        txtRemarks.Text = ""
        dtpStevedore.Value = Now.Date
        chkbxReadyforBilling.Checked = False
    End Sub
    ''' <summary>
    ''' Fills the colDescription combo with packages for the current ohid, so it must run after ohid
    ''' is set.
    ''' </summary>
    Private Sub comboPortCallPackages()
        cb.loadPortCallPackages(colDescription, ohid)
    End Sub
    Private Sub loadVessels()
        cb.loadAllvessels(cboVessel)
    End Sub
    Private Sub loadPortCallThings()
        cb.loadPortCallPurposes(cboPurposeOfCall)
        cb.loadPortCallStatus(cboPortCallStatus)
        cb.loadPortCallTypes(cboCallType)
    End Sub
    Private Sub loadclients()
        cb.loadAllclients(cboClient)
    End Sub
    ''' <summary>
    ''' Reloads the vessel list after the modal dialog closes, so a vessel added there can be
    ''' selected.
    ''' </summary>
    Private Sub btnVessel_Click(sender As System.Object, e As System.EventArgs) Handles btnVessel.Click
        Dim addV As New AddVessel(vesselID)
        addV.ShowDialog()
        loadVessels()
    End Sub
    ''' <summary>
    ''' On any failure the list view keeps its previous contents.
    ''' </summary>
    Private Sub loadPendingShipment()
        Try
            Dim myPortCall As New portcall
            Dim pendingHouses As ArrayList = myPortCall.selectPortCallsPending()
            lvStevedore.SetObjects(pendingHouses)
        Catch ex As Exception

        End Try
    End Sub

#Region "Save"
    ''' <summary>
    ''' Builds a portcall from the form fields and the shared ids, saves it through addPortCall and
    ''' refreshes the pending list on success.
    ''' </summary>
    Private Sub Saveinfo()
        Try
            ' ohid is an Integer, so Nothing compares as 0; this blocks saving until a BL lookup
            ' or list selection has set it.
            If ohid = Nothing Then
                MsgBox("Please Select BL")
                Return
            End If
            Dim mycall As New portcall
            ' The house carries ohid and clientID. Its ocean master has id 0 and mostly empty
            ' values, and it only wraps the vessel chosen in cboVessel.
            Dim myhouse As New norrarix(ohid, New client(clientID), "", New OceanMaster(0, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, New vessel(vesselID)))

            mycall.PortCallID = Me.CallID
            mycall.StartDate = Me.dtpStevedore.Value.Date
            mycall.Norrarix = myhouse
            mycall.PortCallNumber = Me.txtCallNumber.Text
            mycall.Remarks = txtRemarks.Text
            mycall.DateOfArrival = dtpDateOfArrival.Value
            mycall.DateOfDeparture = dtpDateOfDeparture.Value
            mycall.CallType = Me.cboCallType.Text
            mycall.PortCallStatus = Me.cboPortCallStatus.Text
            mycall.PortCallPurpose = cboPurposeOfCall.Text
            mycall.BerthDate = dtpBerthDate.Value
            If chkbxReadyforBilling.Checked = True Then
                mycall.ReadyforBilling = True
            Else : mycall.ReadyforBilling = False
            End If
            mycall.userdetail = New User(myuserid)
            ' A False result only changes the label and does not reload the pending list.
            If mycall.addPortCall = True Then
                Me.lblResults.Text = "Update succesfull"
                loadPendingShipment()
            Else : Me.lblResults.Text = "Not updated"
            End If
            worker.Start()
        Catch ex As Exception
            Me.lblResults.Text = "Not updated"
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' An empty client text returns without any message. After saving, the purpose, status and type
    ''' combos are reloaded.
    ''' </summary>
    Private Sub btnAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd.Click
        If cboClient.Text = "" Then Return
        Saveinfo()
        loadPortCallThings()
    End Sub
    Private Sub lnkRefreshList_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRefreshList.LinkClicked
        loadPendingShipment()
    End Sub
    ''' <summary>
    ''' Fetches the packages of house ohid and fills dgvPortCallPackages with one row per package.
    ''' It then drops rows in which every cell is Nothing.
    ''' </summary>
    Private Sub LoadPortCallPackages()

        Try
            Dim show As Boolean = True
            Dim mypackage As New package
            mypackage.Norrarix = New norrarix(ohid)
            Dim callpackages As ArrayList = mypackage.selectPortCallpackagebyhouseid
            dgvPortCallPackages.AllowUserToAddRows = False
            Try
                For Each row As DataGridViewRow In dgvPortCallPackages.Rows
                    dgvPortCallPackages.Rows.Clear()
                Next row
            Catch ex As Exception

            End Try
            For Each pc As package In callpackages
                Dim porpc As package = pc
                ' Values are added by position, so their order must match the grid's column order.
                ' It ends with packageid and the port call's ID.
                dgvPortCallPackages.Rows.Add(porpc.description, porpc.packagetype, porpc.TonnageDeclared, porpc.TonnageDischarged, porpc.TonnageDifference, porpc.QuantityDeclared, porpc.QuantityDischarged, porpc.QuantityDifference, porpc.packageid, porpc.Portcall.PortCallID)
                porpc = Nothing
            Next pc
            ' remove rows in which every cell is empty
            dgvPortCallPackages.AllowUserToAddRows = False

            For Each row As DataGridViewRow In dgvPortCallPackages.Rows
                show = True

                'if any cell has a value, keep the row

                For i As Integer = 0 To row.Cells.Count - 1
                    If row.Cells(i).Value IsNot Nothing Then
                        show = False
                        Exit For
                    End If
                Next

                'if show is still true then remove the row
                If show Then
                    If Not row.IsNewRow Then    ' make sure this is not the newRow
                        dgvPortCallPackages.Rows.Remove(row)
                    End If
                End If
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the client combo: a failed cast leaves vesselID unchanged.
    ''' </summary>
    Private Sub cboVessel_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboVessel.SelectedIndexChanged
        Try
            vesselID = CType(cboVessel.SelectedItem, vessel).vesselid
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens AddPackage for the current BL, house and client. Once the dialog closes, both the
    ''' package grid and the discharge grid are reloaded.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Try
            Dim mydummyclient As New client(clientID)
            Dim addP As New AddPackage(txtBLNo.Text, ohid, mydummyclient, 0)
            addP.ShowDialog()
            Me.LoadPortCallPackages()
            Me.loadPortCallDischarges()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim myForm As New UICurrentShipment("BULK/ VESSEL")
        myForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' NewBillofLading is set outside this class. Putting it in txtBLNo fires the TextChanged
    ''' lookup, and clearing it means it is applied only once.
    ''' </summary>
    Private Sub UIPortCalls_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        If NewBillofLading <> "" Then
            txtBLNo.Text = NewBillofLading
            NewBillofLading = ""
        End If
    End Sub

    ''' <summary>
    ''' Opens non-modally with the master BL kept from the last lookup or selection.
    ''' </summary>
    Private Sub lnkBLDetails_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkBLDetails.LinkClicked
        Dim myForm As New FullLoad(OceaanMasterBL, 0, "")
        myForm.Show()
    End Sub
#Region "Discharge"
    ''' <summary>
    ''' Loads the discharge rows of port call CallID into dgvDischarges. packageID is never assigned
    ''' in this class, so the package is created with 0.
    ''' </summary>
    Private Sub loadPortCallDischarges()
        Dim mypackage As New package(packageID)
        mypackage.Portcall = New portcall(CallID)
        Dim callpackages As ArrayList = mypackage.selectpackageDischargeByCallID
        Dim AllowUserToAddRows As Object = Me.dgvDischarges.AllowUserToAddRows
        ' The trailing new row is kept on purpose: saveDischargeInfo stops at RowCount - 2 to skip
        ' it.
        Me.dgvDischarges.AllowUserToAddRows = True
        Dim newRow As DataGridViewRow = Nothing
        Try
            ' Cleared at once: clearing inside a loop over the rows threw when the loop moved on, which skipped the rows below.
            dgvDischarges.Rows.Clear()
            For Each pc As package In callpackages
                Dim porpc As package = pc
                ' packageid fills both the first and fifth cells. saveDischargeInfo reads the
                ' package id back from colDescription.
                dgvDischarges.Rows.Add(porpc.packageid, porpc.DateReceived, pc.TonnageDischarged, porpc.QuantityDischarged, porpc.packageid, porpc.Portcall.PortCallID, porpc.Shortages)
                porpc = Nothing
            Next pc
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Saves, then reloads discharges and then packages so the declared-versus-discharged figures
    ''' reflect the save.
    ''' </summary>
    Private Sub StiButton1_Click(sender As System.Object, e As System.EventArgs) Handles btnUpdateDischargeTonnage.Click
        saveDischargeInfo()
        Me.loadPortCallDischarges()
        Me.LoadPortCallPackages()

    End Sub
    ''' <summary>
    ''' Makes two passes over the grid rows, excluding the trailing new row. For example, 4 rows
    ''' including the new one give indexes 0 to 2. The first pass validates every row and the second
    ''' writes each row through editPortCallDischarge.
    ''' </summary>
    Private Sub saveDischargeInfo()
        Try
            Dim counter As Integer
            For counter = 0 To dgvDischarges.RowCount - 2
                ' An empty (Nothing) cell also equals 0 here. The check stops the whole save
                ' before any row is written by editPortCallDischarge.
                If dgvDischarges.Item("colQuantityDischarged", counter).Value = 0 Then
                    MsgBox("Please enter Quantity discharged")
                    Return
                End If
            Next
            ' An exception in this loop stops at that row. Rows before it have already been
            ' written, and the error message replaces "Inserted!".
            For counter = 0 To dgvDischarges.RowCount - 2
                Dim mypackage As New package
                ' A failed conversion of the cell to packageid is swallowed, and the package keeps
                ' its default id.
                Try
                    If dgvDischarges.Item("colDescription", counter).Value Is System.DBNull.Value Then
                        mypackage.packageid = Nothing
                    Else

                        mypackage.packageid = dgvDischarges.Item("colDescription", counter).Value
                    End If
                Catch ex As Exception

                End Try

                If dgvDischarges.Item("colTonnageDischarged", counter).Value Is System.DBNull.Value Then
                    mypackage.TonnageDischarged = 0
                Else

                    mypackage.TonnageDischarged = dgvDischarges.Item("colTonnageDischarged", counter).Value
                End If

                If dgvDischarges.Item("colQuantityDischarged", counter).Value Is System.DBNull.Value Then
                    mypackage.QuantityDischarged = 0
                Else

                    mypackage.QuantityDischarged = dgvDischarges.Item("colQuantityDischarged", counter).Value
                End If
                If dgvDischarges.Item("colportcalldischargeID", counter).Value Is System.DBNull.Value Then
                    mypackage.Shortages = 0
                Else

                    mypackage.Shortages = dgvDischarges.Item("colportcalldischargeID", counter).Value
                End If

                ' A DBNull date is stored as 2001-01-01.
                If dgvDischarges.Item("colDateDischarged", counter).Value Is System.DBNull.Value Then
                    mypackage.DateReceived = "2001-01-01"
                Else

                    mypackage.DateReceived = dgvDischarges.Item("colDateDischarged", counter).Value
                End If

                ' Every row is tied to the call currently selected, CallID, and to the logged-in
                ' user.
                mypackage.Portcall = New portcall(CallID)
                mypackage.MyUser = New User(ModMain.myuserid)
                mypackage.editPortCallDischarge()
            Next
            MsgBox("Inserted!")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

    
    ''' <summary>
    ''' For null and constraint errors, the edit is cancelled, a message is shown and focus moves to
    ''' the first cell of the current row. Other error types are not handled here.
    ''' </summary>
    Private Sub dgvDischarges_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles dgvDischarges.DataError
        If TypeOf (e.Exception) Is NoNullAllowedException Then
            e.Cancel = True
            MessageBox.Show("Must have a value!", "Discharge Detail", _
            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            dgvDischarges.CurrentCell = _
                dgvDischarges.Rows(dgvDischarges.CurrentRow.Index).Cells(0)
        ElseIf TypeOf (e.Exception) Is ConstraintException Then
            e.Cancel = True
            MessageBox.Show("Must have a value!", "Discharge Detail", _
                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            dgvDischarges.CurrentCell = _
                dgvDischarges.Rows(dgvDischarges.CurrentRow.Index).Cells(0)
        End If
    End Sub

    ''' <summary>
    ''' Same handling as the discharge grid, with the same message title.
    ''' </summary>
    Private Sub dgvPortCallPackages_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles dgvPortCallPackages.DataError
        If TypeOf (e.Exception) Is NoNullAllowedException Then
            e.Cancel = True
            MessageBox.Show("Must have a value!", "Discharge Detail", _
            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            dgvPortCallPackages.CurrentCell = _
                dgvPortCallPackages.Rows(dgvPortCallPackages.CurrentRow.Index).Cells(0)
        ElseIf TypeOf (e.Exception) Is ConstraintException Then
            e.Cancel = True
            MessageBox.Show("Must have a value!", "Discharge Detail", _
                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            dgvPortCallPackages.CurrentCell = _
                dgvPortCallPackages.Rows(dgvPortCallPackages.CurrentRow.Index).Cells(0)
        End If
    End Sub


    ''' <summary>
    ''' Clears the entry fields, then copies the selected pending call into the form and the shared
    ''' ids. Finally it loads packages, the package combo and discharges, which all depend on the
    ''' ohid and CallID just set. It returns "OK" whether or not an exception occurred.
    ''' </summary>
    Private Async Function GetPendingLVObjects() As Task(Of String)
        Cleaner()
        Try

            ' The await hands control back to the UI message loop before SelectedObjects is read.
            Await Threading.Tasks.Task.Delay(10)
            ' With several calls selected, each overwrites the fields, so the last one stays.
            For Each call_ As portcall In lvStevedore.SelectedObjects
                Dim mycall As portcall = call_
                ohid = call_.Norrarix.norrarixid
                omid = call_.Norrarix.oceanmaster.oceanmasterid
                clientID = call_.Norrarix.consignee.clientid
                txtBLNo.Text = call_.Norrarix.billoflading
                cboClient.Text = mycall.Norrarix.consignee.clientcombo
                cboVessel.Text = call_.Norrarix.oceanmaster.mastervessel.name
                lblVoyage.Text = call_.Norrarix.oceanmaster.voyage
                lblTerminal.Text = mycall.Norrarix.oceanmaster.dischargeterminal.name
                OceaanMasterBL = call_.Norrarix.oceanmaster.billoflading
                cboCallType.Text = call_.CallType
                CallID = mycall.PortCallID
                txtRemarks.Text = mycall.Remarks
                txtCallNumber.Text = mycall.PortCallNumber
                cboPortCallStatus.Text = mycall.PortCallStatus
                dtpStevedore.Value = mycall.StartDate
                dtpDateOfArrival.Value = mycall.DateOfArrival
                dtpDateOfDeparture.Value = mycall.DateOfDeparture
                cboPurposeOfCall.Text = mycall.PortCallPurpose
                If mycall.ReadyforBilling = True Then
                    chkbxReadyforBilling.Checked = True
                Else : chkbxReadyforBilling.Checked = False
                End If
            Next
            Me.LoadPortCallPackages()
            Me.comboPortCallPackages()
            Me.loadPortCallDischarges()
            Return "OK"
        Catch ex As Exception
            Return "OK"
        End Try
    End Function
    ''' <summary>
    ''' Any exception from loading the selection is swallowed, leaving the form partly filled.
    ''' </summary>
    Private Async Sub lvPending_Click(sender As Object, e As EventArgs) Handles lvStevedore.Click
        Try
            Await GetPendingLVObjects()
        Catch ex As Exception

        End Try
    End Sub
End Class
