' Click handlers for the new-BL, pending, permit and MDA list views copy the chosen row's data
' into form fields and controls that later steps read. A pending click clears the form, fills it
' from the selected row, then runs fillidf; checked pending rows are moved with MoveHouse and the
' list is reloaded. A permit click fills the permit editor and shows a working-day count. An MDA
' click loads the permit list for the selected shipment.
Imports LansaVex

Partial Public Class UIShipmentMonitoring
    Inherits Form

    ''' <summary>
    ''' Awaiting first means HouseDocuments runs only after GetLvNewBLObjects has completed.
    ''' </summary>
    Private Async Sub lvNewBL_Click(sender As Object, e As EventArgs) Handles lvNewBL.Click
        Await GetLvNewBLObjects()
        HouseDocuments()
    End Sub

    ''' <summary>
    ''' When several rows are selected, each pass overwrites the same fields, so the last row wins.
    ''' With no selection nothing changes, and "OK" is still returned.
    ''' </summary>
    Private Async Function GetLvPendingShipmentObjects() As Task(Of String)
        Await Threading.Tasks.Task.Delay(10)


        For Each r As package In lvPending.SelectedObjects
            With r
                NorrarixID_IDF = r.norrarix.norrarixid
                NorrarixID_Common = r.norrarix.norrarixid
                BillOfLadingNo_Common = r.norrarix.billoflading
                dtpDateDocumentReceived.Value = r.norrarix.DateDocReceived
                _clientEmail = r.client.email
                txtIDFConsigneeEmail.Text = r.client.email
                ' For example, description "Parts" and port of loading "Port A" give "Your Parts
                ' from Port A".
                _emailSubject = "Your " + r.description + " from " + r.norrarix.oceanmaster.portofloading.name
                OceaanMasterBL = r.norrarix.oceanmaster.billoflading
                oceanmasterID_All = r.norrarix.oceanmaster.oceanmasterid

                _clientID = r.client.clientid
                _Direction = r.norrarix.oceanmaster.direction
                _jobType = .norrarix.oceanmaster.JobType

                txtPONumber.Text = .norrarix.PONumber
                txtInvoiceNo.Text = .norrarix.SupplierInvoice
            End With
        Next
        Return "OK"
    End Function

    ''' <summary>
    ''' Acts on checked rows, not selected ones. If any move throws, rows already moved stay moved,
    ''' the reload is skipped and "Error" is returned.
    ''' </summary>
    Private Async Function MoveLvPendingShipmentObjects() As Task(Of String)
        Try
            Await Threading.Tasks.Task.Delay(10)
            ' One norrarix instance is reused for every row. Only its id changes before each
            ' MoveHouse call.
            Dim norrarix As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            For Each r As package In lvPending.CheckedObjects
                With r
                    norrarix.norrarixid = r.norrarix.norrarixid
                    norrarix.MoveHouse(housestatus, "PENDING", myuserid, Nothing)
                End With
            Next
            ' The reload comes after the loop so the list is rebuilt once, after every move.
            loadPendingShipment()
            Return "OK"
        Catch ex As Exception
            Dim ee As Exception = ex
            Return "Error"
        End Try
    End Function

    ''' <summary>
    ''' cleaner runs before the read so that values from the previous row are cleared before the new
    ''' row fills the form. fillidf runs only after the await has finished.
    ''' </summary>
    Private Async Sub lvPending_Click(sender As Object, e As EventArgs) Handles lvPending.Click
        cleaner()
        Await GetLvPendingShipmentObjects()
        fillidf()
        ' The delete menu is shown and enabled only when DeleteBL is True.
        If DeleteBL = False Then
            cmuIDFDelete.Visible = False
        Else
            cmuIDFDelete.Visible = True
            cmuIDFDelete.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' If reading a row throws, the message is shown and "Error" is returned. The controls may then
    ''' be partly filled, and the delete and cancel buttons are left unchanged.
    ''' </summary>
    Private Async Function GetLvPermitObjects() As Task(Of String)
        Await Threading.Tasks.Task.Delay(10)
        Try
            For Each r As exportpermit In lvPermits.SelectedObjects
                With r
                    ImportPermitID = r.exportPermitID
                    txtPermitDetails.Text = r.permitDescription
                    txtPermitNo.Text = r.permitNumber
                    txtPermitRemarks.Text = r.Remarks
                    cboPermitName.Text = r.Permit.PermitName
                    cboPermitMDA.Text = r.Permit.MDA.name
                    dtpDateApplied.Value = r.DateApplied
                    dtpPermitDate.Value = r.permitDate
                    permitNameID = r.Permit.permitid
                    cboPermitStatus.Text = r.PermitStatus
                End With
            Next
            btnDeleteMDA.Enabled = True
            btnExitMDA.Text = "&Cancel"
        Catch ex As Exception
            Dim e As Exception = ex
            MessageBox.Show(ex.Message)
            Return "Error"
        End Try
        Return "OK"
    End Function
    Private Async Sub lvPermits_Click(sender As Object, e As EventArgs) Handles lvPermits.Click
        ' Any result other than "OK" stops here, so the label is not updated from half-filled
        ' dates.
        If Await GetLvPermitObjects() <> "OK" Then Exit Sub

        ' 01-01-2001 marks a permit with no date yet. The branches are complementary, so exactly
        ' one sets the label. For example, a permit applied for with no permit date gives "APPLIED
        ' n DAY(S) AGO", counted up to today.
        If dtpPermitDate.Value = CDate("01-01-2001") Then
            lblPermitDateSatus.Text = "APPLIED " & getWorkingDaysBetween(dtpDateApplied.Value.Date, Now.Date) & " DAY(S) AGO"

        ElseIf dtpPermitDate.Value <> CDate("01-01-2001") Then
            lblPermitDateSatus.Text = "TOOK " & getWorkingDaysBetween(dtpDateApplied.Value.Date, dtpPermitDate.Value.Date) & " DAY(S) TO GET"
        End If
    End Sub
    Private Async Sub lvMDA_Click(sender As Object, e As EventArgs) Handles lvMDA.Click
        ' Clears the MDA form first so nothing from the previous row is left behind.
        cleanerMDA()
        Await GetLvShipmentNotDeliveredObjects()
        ' NorrarixID_MDA and clientname_MDA are read only after the await above has finished.
        Dim ex As New exportpermit(0, Nothing, 0, Nothing, Nothing, Nothing, "", "", 0, "", "", "", "", Nothing, New norrarix(NorrarixID_MDA, New client(0, clientname_MDA, "", "", "", "", "", "", "", "", Decimal.Zero, 1, "", Nothing, "", Decimal.Zero, False, "", "", Nothing, Decimal.Zero), "", Nothing, "", Decimal.Zero, Decimal.Zero, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing), Nothing, Nothing)
        ' The result replaces arrMDA and then the whole permit list.
        arrMDA = ex.SelectImportPermitByHouseID
        lvPermits.SetObjects(arrMDA)
        Try
            ' The add button and the permit list become usable only after the list has been
            ' loaded.
            btnAddMDA.Enabled = True
            lvPermits.Enabled = True
        Catch ex1 As Exception
            Dim b As Exception = ex1
        End Try
    End Sub
End Class
