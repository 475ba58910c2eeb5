' Builds warehouse waybills for one client at a time: the user picks a client, the form creates a
' waybill record, and the checked outgoing packages are then attached to it, or an existing
' waybill is picked from the list to edit, delete, print or remove packages from.
' btnGenerateWaybill acts as a state machine keyed on its caption: New runs AddInfo and becomes
' Save, Save runs saveInfo, picking a waybill row sets Edit, and Edit becomes Update, which runs
' UpdateInfo. The fields clID, wybillID, houseid and EmpID carry selections from one handler to
' the next. cleaner puts the form back to the New state. Most handlers catch and discard
' exceptions, so a failure leaves the form as it was at that point.
Imports LansaVex

Public Class UIWarehouseWaybill
    ''' <summary>
    ''' clID is the selected client's id, and 0 means no client is selected, which blocks a new
    ''' waybill. myomid is set only by selectBillLadingMBL.
    ''' </summary>
    Dim clID As Integer = 0, myomid As Integer = 0
    ''' <summary>
    ''' Attached as the user on every waybill this form writes.
    ''' </summary>
    Dim auser As New User(myuserid)
    ''' <summary>
    ''' The waybill in hand. AddInfo sets it after an insert, and clicking a row in lvWaybill also
    ''' sets it. Save, update, delete, print and the package reloads all read it.
    ''' </summary>
    Dim wybillID As Integer
    ''' <summary>
    ''' Taken from column 7 of the first checked package and saved on the waybill through norrarix.
    ''' </summary>
    Dim houseid As Integer
    ''' <summary>
    ''' Set whenever cboEmployees changes and saved as the waybill's LoadedBy.
    ''' </summary>
    Dim EmpID As Integer
    Dim EditDriver As Boolean = False
    Dim EditLicense As Boolean = False
    Dim OriginID As Int16 = 0
    Dim DestID As Int16 = 0
    ''' <summary>
    ''' Shared loader that fills the client and employee combos on load, on refresh and in cleaner.
    ''' </summary>
    Dim cb As New loadsticombos
    Dim outgoingItemID As Integer = 0, itemid As Integer = 0

    Private Sub UIWaybill_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        cb.loadclients(cboConsignee)
        cb.loademployees(cboEmployees)
    End Sub

    ''' <summary>
    ''' The Case strings must match the captions exactly, ampersand included, because the &amp; only
    ''' marks the access key. For example, a first click on "&amp;New Waybill" with a client chosen
    ''' inserts a record and relabels the button "&amp;Save Waybill", so the next click saves.
    ''' </summary>
    Private Sub btnGenerateWaybill_Click(sender As System.Object, e As System.EventArgs) Handles btnGenerateWaybill.Click
        Try

            Select Case btnGenerateWaybill.Text
                Case "&New Waybill"
                    If clID = 0 Then
                        MsgBox("Select a client")
                        Exit Sub
                    End If
                    pnlMain.Enabled = True
                    btnGenerateWaybill.Text = "&Save Waybill"
                    ' The record is inserted now, so Save later edits an existing row rather than
                    ' inserting one.
                    AddInfo()
                    lvPackages.Enabled = True
                Case "&Edit Waybill"
                    pnlMain.Enabled = True
                    btnGenerateWaybill.Text = "&Update Waybill"
                    btnDelete.Text = "&Cancel"
                    lvWaybill.Enabled = False

                Case "&Update Waybill"
                    UpdateInfo()
                Case "&Save Waybill"
                    saveInfo()
            End Select

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Inserts a bare waybill holding only client, user and date, and keeps the returned id in
    ''' wybillID. If addNewWaybill returns Nothing, wybillID keeps its earlier value.
    ''' </summary>
    Private Sub AddInfo()
        Dim wayb As New waybill
        Try
            Dim cli As New client(clID)
            wayb.client = cli
            wayb.user = auser
            wayb.wblDate = dtpDate.Value
            wayb = wayb.addNewWaybill()
            If Not wayb Is Nothing Then
                wybillID = wayb.waybillid
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Checks for a loader and at least one checked package, reloads the waybill by wybillID,
    ''' overwrites its fields from the controls, and attaches each checked package only when
    ''' editwaybill returns True.
    ''' </summary>
    Private Sub saveInfo()
        Dim billofladingid As Integer = 0
        Dim wayb As New waybill(wybillID)
        Dim wblP As New WaybillPackage
        Try
            If cboEmployees.Text = "" Then
                MsgBox("Select Person Loading / Discharging")
                Exit Sub
            End If
            If lvPackages.CheckedItems.Count = 0 Then
                MsgBox("Select Packages")
                Exit Sub
            End If
            Dim cli As New client(clID)
            wayb.client = cli
            ' The driver name is stored empty, and only the license text from cboLicenseNo is
            ' kept.
            wayb.drvname = ""
            wayb.drvLicense = cboLicenseNo.Text
            wayb.norrarix = New norrarix(houseid)
            wayb.user = auser
            wayb.LoadedBy = New employee(EmpID)
            wayb.wblDate = dtpDate.Value
            wayb.remarks = txtRemarks.Text
            wayb.OutDestination = txtDestination.Text
            If (wayb.editwaybill()) Then
                ' Column 5 of each checked row is the outgoing item id, and column 6 is passed to
                ' addWaybillPackage. One wblP object is reused, with Waybill and outgoingitem
                ' reset each pass. Two checked rows with ids 12 and 15 give two addWaybillPackage
                ' calls.
                For i As Int16 = 0 To lvPackages.CheckedItems.Count - 1
                    With wblP
                        .Waybill = wayb
                        .outgoingitem = New outgoingitem(CInt(lvPackages.CheckedItems.Item(i).SubItems(5).Text()))
                        .addWaybillPackage(CInt(lvPackages.CheckedItems.Item(i).SubItems(6).Text))
                    End With
                Next
                ' cleaner does not clear wybillID, so the reload shows the packages just attached
                ' to this waybill.
                cleaner()
                loadWarebillPackages()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Follows the same steps as saveInfo, except it starts from an empty waybill and sets
    ''' waybillid itself, so the edit goes to the waybill picked in lvWaybill.
    ''' </summary>
    Private Sub UpdateInfo()
        Dim billofladingid As Integer = 0
        Dim drvname As String = ""
        Dim drvLicense As String = ""
        Dim wayb As New waybill
        Dim wblP As New WaybillPackage
        Try

            If cboEmployees.Text = "" Then
                MsgBox("Select Person Loading / Discharging")
                Exit Sub
            End If
            If lvPackages.CheckedItems.Count = 0 Then
                MsgBox("Select Packages")
                Exit Sub
            End If
            Dim cli As New client(clID)
            wayb.client = cli
            wayb.drvname = ""
            wayb.drvLicense = cboLicenseNo.Text
            wayb.norrarix = New norrarix(houseid)
            wayb.user = auser
            wayb.LoadedBy = New employee(EmpID)
            wayb.wblDate = dtpDate.Value
            wayb.remarks = txtRemarks.Text
            wayb.OutDestination = txtDestination.Text
            wayb.waybillid = wybillID

            If (wayb.editwaybill()) Then
                For i As Int16 = 0 To lvPackages.CheckedItems.Count - 1
                    With wblP
                        .Waybill = wayb
                        .outgoingitem = New outgoingitem(CInt(lvPackages.CheckedItems.Item(i).SubItems(5).Text()))
                        .addWaybillPackage(CInt(lvPackages.CheckedItems.Item(i).SubItems(6).Text))
                    End With
                Next
                cleaner()
                loadWarebillPackages()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Looks up norrarix records by the trimmed bill of lading text and puts them in the consignee
    ''' combo, shown by housecombo with norrarixid as the value. myomid ends as the ocean master id
    ''' of the last result. With no results the combo is left empty.
    ''' </summary>
    Private Sub selectBillLadingMBL()
        Try
            Cursor = Cursors.WaitCursor
            cboConsignee.Items.Clear()
            Dim items As New norrarix
            Dim str As String = txtBillofLading.Text.Trim()
            Dim ar As ArrayList = items.selectClientBillMBL(str)
            If ar.Count = 0 Then
                Return
            End If
            For Each tm As norrarix In ar
                myomid = tm.oceanmaster.oceanmasterid
                cboConsignee.Items.Add(tm)
            Next
            cboConsignee.DisplayMember = "housecombo"
            cboConsignee.ValueMember = "norrarixid"
            Cursor = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnRefresh_Click(sender As System.Object, e As System.EventArgs) Handles btnRefresh.Click
        cb.loadclients(cboConsignee)
    End Sub

    ''' <summary>
    ''' The cast needs client objects in the combo, which loadclients supplies. Checkboxes are
    ''' turned on so packages can be chosen, then the client's packages and waybills are listed.
    ''' </summary>
    Private Sub cboConsignee_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles cboConsignee.SelectionChangeCommitted
        Try
            clID = (CType(cboConsignee.SelectedItem, client)).clientid
            lvPackages.CheckBoxes = True
            loadPackages()
            loadWaybills()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Lists the client's outgoing items selected by selectoutgoingitemByClientInvoicePaid.
    ''' </summary>
    Private Sub loadPackages()
        Try
            Dim items As New outgoingitem
            lvPackages.SetObjects(items.selectoutgoingitemByClientInvoicePaid(clID))
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Lists the packages already attached to wybillID.
    ''' </summary>
    Private Sub loadWarebillPackages()
        Try
            Dim items As New outgoingitem
            lvPackages.SetObjects(items.SelectOutGoingPackageByWaybillID(wybillID))
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fills the waybill list for the selected client.
    ''' </summary>
    Private Sub loadWaybills()
        Try
            Dim items As New waybill
            lvWaybill.SetObjects(items.selectWarehouseWaybill(clID))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboDriver_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Emptying the text disables the generate button. Nothing here enables it again.
    ''' </summary>
    Private Sub txtBillofLading_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtBillofLading.TextChanged
        If txtBillofLading.Text.Length() = 0 Then
            btnGenerateWaybill.Enabled = False
        End If
    End Sub

    Private Sub cboConsignee_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboConsignee.SelectedIndexChanged

    End Sub

    Private Sub cboEmployees_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboEmployees.SelectedIndexChanged
        ' The cast needs employee objects in the combo, as loademployees supplies.
        EmpID = (CType(cboEmployees.SelectedItem, employee)).employeeid
    End Sub

    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        ' Opens the report for the current wybillID as a child of MainForm1.
        Dim rep As UIWarehouseWaybillReport = New UIWarehouseWaybillReport(wybillID)
        rep.MdiParent = MainForm1
        rep.Show()
    End Sub
    ''' <summary>
    ''' Sets clID back to 0, so another New needs a fresh client pick. The combos are refilled, so
    ''' earlier selections are dropped.
    ''' </summary>
    Private Sub cleaner()
        txtRemarks.Text = ""
        cb.loadclients(cboConsignee)
        cb.loademployees(cboEmployees)
        clID = 0
        pnlMain.Enabled = False
        btnGenerateWaybill.Text = "&New Waybill"
        btnExit.Text = "E&xit"
    End Sub

    ''' <summary>
    ''' A caption of "E&amp;xit" closes the form. Any other caption cancels the edit and puts the
    ''' form back to its idle state.
    ''' </summary>
    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnExit.Click
        Select Case btnExit.Text
            Case "E&xit"
                Me.Close()
            Case Else
                cleaner()
                pnlMain.Enabled = False
                btnGenerateWaybill.Text = "&New Waybill"
                btnExit.Text = "E&xit"
                lvPackages.Enabled = True
                btnDelete.Enabled = False
                lvWaybill.Enabled = True
        End Select
    End Sub

    Private Sub lvPackages_ItemChecked(sender As System.Object, e As System.Windows.Forms.ItemCheckedEventArgs) Handles lvPackages.ItemChecked
        Try
            ' Runs on every check change and reads only the first checked row. When nothing is
            ' checked the index fails, the error is discarded, and houseid keeps its old value.
            houseid = CInt(lvPackages.CheckedItems.Item(0).SubItems(7).Text)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        AcceptPayment.ShowDialog()
    End Sub

    Private Sub btnDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnDelete.Click
        ' Deletion runs only after a Yes answer.
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Deletion Confirmation") = MsgBoxResult.Yes Then
            deleteInfo()
        End If
    End Sub
    ''' <summary>
    ''' Deletes the waybill by wybillID. The label is set only when Deletewaybill returns True, but
    ''' the form is reset and the package list emptied either way.
    ''' </summary>
    Private Sub deleteInfo()
        Dim wayb As New waybill
        wayb.waybillid = wybillID
        If (wayb.Deletewaybill()) Then
            lblSaveResults.Text = "Delete Successful"
        End If
        lvPackages.Enabled = True
        worker.Start()
        cleaner()
        pnlMain.Enabled = False
        btnGenerateWaybill.Text = "&New Waybill"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        lvPackages.Items.Clear()
    End Sub

    Private Sub RemovePAckageFromWaybillToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RemovePAckageFromWaybillToolStripMenuItem.Click

    End Sub
    Private Sub removePackageFromWaybill()

    End Sub
    ''' <summary>
    ''' Contains no Await, so it runs to the end on the calling thread. For each selected package it
    ''' rebuilds myitem from its item id, calls DeleteWaybillPackage, and reloads the waybill's
    ''' packages when that returns 1.
    ''' </summary>
    Async Function GetLvPackagesDataSync() As Threading.Tasks.Task

        Try
            For Each rc As outgoingitem In lvPackages.SelectedObjects
                With rc
                    .outgoingitemID = rc.outgoingitemID

                    .myitem = New item(rc.myitem.Itemid)
                    If (rc.DeleteWaybillPackage() = 1) Then
                        loadWarebillPackages()
                    End If
                End With

            Next
        Catch ex As Exception

        End Try

    End Function

    Private Sub LinkLabel1_LinkClicked_1(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkOutGoingItems.LinkClicked
        loadPackages()
    End Sub
    ''' <summary>
    ''' Copies the selected waybill into the controls, then shows its packages without checkboxes
    ''' and switches the button to Edit, with Delete and Print enabled.
    ''' </summary>
    Private Async Sub lvWaybill_Click(sender As Object, e As EventArgs) Handles lvWaybill.Click
        Try
            If lvWaybill.SelectedObjects().Count() > 0 Then
                Try
                    Await GetLvWaybillPackagesDataSync()
                Catch ex As Exception

                End Try

                lvPackages.CheckBoxes = False
                loadWarebillPackages()
                btnGenerateWaybill.Text = "&Edit Waybill"
                btnDelete.Enabled = True
                btnPrint.Enabled = True
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The short delay lets the click handler return to the UI before the fields are copied. If
    ''' several rows are selected, the last one's values win. The function returns "Finished", or
    ''' "Error" when copying throws.
    ''' </summary>
    Private Async Function GetLvWaybillPackagesDataSync() As Task(Of String)
        Try
            Await Threading.Tasks.Task.Delay(10)
            For Each wayb As waybill In lvWaybill.SelectedObjects
                With wayb
                    wybillID = wayb.waybillid
                    cboLicenseNo.Text = wayb.drvLicense
                    cboEmployees.Text = wayb.LoadedBy.CompleteName
                    dtpDate.Value = wayb.wblDate
                    txtDestination.Text = .OutDestination
                    txtRemarks.Text = .remarks
                End With
            Next
            Return "Finished"
        Catch ex As Exception
            Return "Error"
        End Try
    End Function

    ''' <summary>
    ''' Bound to the same menu click as the empty handler above, so this one performs the removal.
    ''' </summary>
    Private Async Sub lvPackages_Click_1(sender As Object, e As EventArgs) Handles RemovePAckageFromWaybillToolStripMenuItem.Click
        Try
            ' The package list's Remove Package from Waybill menu runs the removal for whatever
            ' rows are selected at that moment.
            Await GetLvPackagesDataSync()
        Catch ex As Exception

        End Try
    End Sub
End Class
