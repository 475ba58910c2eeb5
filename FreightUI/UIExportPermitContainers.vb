' Manages export permits and the yard containers booked against them, all in one form. Permits are
' listed in lvResultsPermit from the ArrayList held in _ar, which the pending, search and save
' calls each replace before fillPermitList renders it. Picking or finding a single row copies its
' columns into the edit fields and stores its ID in ExportPermitID. That ID drives the two
' container lists: lvYardContainers shows candidates and lvBookedContainers shows those tied to
' the permit, and the add, remove and permit-flag actions read the checked rows of one list by
' column index. The captions of btnAddPermit and btnExitPermit act as the form's mode, so handlers
' branch on the text they find.
Imports LansaVex
Public Class UIExportPermitContainers
    Private clID As Integer = 0
    ''' <summary>
    ''' ID of the permit currently loaded into the form. It is set from column 8 of the permit list
    ''' and read by the update, container-load, container-add and print paths, so it must be set
    ''' before any of them run.
    ''' </summary>
    Private ExportPermitID As Integer = 0
    Private logID As Integer = 0
    Private shipLineID As Integer = 0
    Private veselID As Integer = 0
    Private mainClID As Integer
    ''' <summary>
    ''' Holds the last container list fetched; both container loaders overwrite it, so it reflects
    ''' whichever ran last.
    ''' </summary>
    Private arrlst As ArrayList
    Private yardContainerID As Integer
    ''' <summary>
    ''' Status given to each shipmentcontainer built during removal; the two context-menu handlers
    ''' set it to FULL or SHORT SHIPPED just before calling RemoveBookedContainer.
    ''' </summary>
    Private contStatus As String = ""
    Private destinationID As Integer = 0
    Dim cb As New loadsticombos()
    ''' <summary>
    ''' Shared result list: the loaders and saveInfo/updateInfo replace it, and fillPermitList
    ''' renders whatever it holds at that moment, expecting exportpermit items.
    ''' </summary>
    Dim _ar As ArrayList

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Stores the caller's log ID in logID; the rest matches the parameterless constructor.
    ''' </summary>
    Public Sub New(ByVal lgID As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        logID = lgID
    End Sub

    ''' <summary>
    ''' Lists pending permits first, then presets the status text so a new permit defaults to
    ''' PENDING unless the user changes it.
    ''' </summary>
    Private Sub UIShippingLineExportPermit_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.LoadPendingExportPermits()
        Me.cboStatus.Text = "PENDING"

    End Sub

    ''' <summary>
    ''' The caption is the mode: Add unlocks the panel for a new permit and becomes Save, Edit
    ''' unlocks it for the loaded permit and becomes Update, and Save or Update commit. While
    ''' editing, the permit list is disabled so a click cannot replace ExportPermitID under the open
    ''' form.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddPermit.Click
        Select Case btnAddPermit.Text
            Case "&Add"
                pnlmain.Enabled = True
                btnAddPermit.Text = "&Save"
                txtPermitNo.Focus()
                btnExitPermit.Text = "&Cancel"
                lvResultsPermit.Enabled = False
                lnkRefreshList.Enabled = False
                lblSaveResultsPermit.Text = ""
            Case "&Edit"
                pnlmain.Enabled = True
                btnAddPermit.Text = "&Update"
                txtPermitNo.Focus()
                btnExitPermit.Text = "&Cancel"
                lvResultsPermit.Enabled = False
            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()
        End Select

    End Sub

    ''' <summary>
    ''' Runs once per Start: it clears both status labels and stops itself, so each message stays
    ''' visible for one timer interval.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles worker.Tick
        lblSaveResultsPermit.Text = ""
        lblResultsPermit.Text = ""
        worker.Stop()
    End Sub

    ''' <summary>
    ''' Exit closes the form; any other caption (Cancel) abandons the add or edit and returns
    ''' buttons and list to browse mode. cleaner only empties the permit number, so the other fields
    ''' keep their last values.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExitPermit.Click
        Select Case btnExitPermit.Text
            Case "E&xit"
                Me.Close()
            Case Else
                cleaner()
                pnlmain.Enabled = False
                btnAddPermit.Text = "&Add"
                btnExitPermit.Text = "E&xit"
                lvResultsPermit.Enabled = True
                btnDeletePermit.Enabled = False
        End Select

    End Sub

    ''' <summary>
    ''' Any exception here is reported as Save Unsuccessful, and the form stays in Save mode.
    ''' </summary>
    Private Sub saveInfo()
        Try
            Dim newPermit As New exportpermit()
            newPermit.permitNumber = txtPermitNo.Text
            newPermit.contractNumber = txtContractNo.Text
            ' A blank count becomes 0; otherwise the text is converted implicitly on assignment,
            ' so non-numeric input throws and lands in the Catch.
            newPermit.NoOfContainers = IIf(txtNoOfContainers.Text = "", 0, txtNoOfContainers.Text)
            newPermit.permitDescription = txtDetails.Text
            newPermit.PermitStatus = Me.cboStatus.Text
            newPermit.permitDate = dtpDateBooked.Value.Date
            newPermit.user = New User(myuserid)
            newPermit.DeclarationNumber = txtDeclarationNo.Text
            ' A non-empty returned list counts as success, and because it becomes _ar, it is what
            ' LoadExportPermit renders next.
            _ar = newPermit.addExportPermit()
            If _ar.Count > 0 Then
                lblSaveResultsPermit.Text = "Save Successful"
                ' Renders _ar as just set and, if it holds exactly one permit, pulls it back into
                ' the form, loads its containers and sets the captions to Edit and Cancel.
                LoadExportPermit()
                pnlContainers.Visible = True
            Else
                lblSaveResultsPermit.Text = "Save Unsuccessful"
                ' Clears the ID so container actions do not target the permit loaded before this
                ' save.
                ExportPermitID = 0
            End If
            ' The browse-mode reset runs after either outcome. After a success it overrides the
            ' Edit/Cancel captions LoadExportPermit just set, and cleaner empties the permit
            ' number it just filled, while the container panel stays visible.
            worker.Start()
            cleaner()
            pnlmain.Enabled = False
            btnAddPermit.Text = "&Add"
            btnExitPermit.Text = "E&xit"
            lvResultsPermit.Enabled = True
            btnDeletePermit.Enabled = False

        Catch ex As Exception
            lblSaveResultsPermit.Text = "Save Unsuccessful"
            worker.Start()
        End Try

    End Sub
    ''' <summary>
    ''' Uses the same field mapping as saveInfo plus the current ExportPermitID, so a permit must
    ''' have been loaded by a list click or search first. There is no Try here, so an exception from
    ''' the conversion or EditExportPermit leaves before the browse-mode reset.
    ''' </summary>
    Private Sub updateInfo()
        Dim pt As New exportpermit()
        pt.exportPermitID = ExportPermitID
        pt.permitNumber = txtPermitNo.Text
        pt.contractNumber = txtContractNo.Text
        pt.NoOfContainers = IIf(txtNoOfContainers.Text = "", 0, txtNoOfContainers.Text)
        pt.permitDescription = txtDetails.Text
        pt.PermitStatus = Me.cboStatus.Text
        pt.permitDate = dtpDateBooked.Value.Date
        pt.user = New User(myuserid)
        pt.DeclarationNumber = txtDeclarationNo.Text
        ' Success is judged as in saving: a non-empty returned list, which then feeds
        ' LoadExportPermit.
        _ar = pt.EditExportPermit()
        If _ar.Count > 0 Then
            LoadExportPermit()
            lblSaveResultsPermit.Text = "Update Successful"
        Else
            lblSaveResultsPermit.Text = "Update Unsuccessful"
        End If
        lvResultsPermit.Enabled = True
        worker.Start()
        cleaner()
        pnlmain.Enabled = False
        btnAddPermit.Text = "&Add"
        btnExitPermit.Text = "E&xit"
        btnDeletePermit.Enabled = False

    End Sub

    ''' <summary>
    ''' Clears the list before fetching, so a throw from the fetch leaves it empty rather than
    ''' showing old rows.
    ''' </summary>
    Private Sub LoadPendingExportPermits()
        Dim exportPit As New exportpermit()
        Me.lvResultsPermit.Items.Clear()
        _ar = exportPit.selectPendingExportPermits()
        fillPermitList()
    End Sub
    ''' <summary>
    ''' This column order is what every reader of lvResultsPermit relies on: the text is the date,
    ''' then 1 company code, 2 permit number, 3 status, 4 declaration number, 5 container count, 6
    ''' contract number, 7 description, 8 permit ID. Reordering means changing every SubItems index
    ''' that reads this list.
    ''' </summary>
    Private Sub fillPermitList()
        Dim i As Integer = 0
        lvResultsPermit.Items.Clear()
        For Each ex As exportpermit In _ar
            ' The date becomes its string form here and is converted back into dtpDateBooked by
            ' the readers, so both conversions use the current culture's format.
            Dim lvi As New ListViewItem(ex.permitDate)
            lvi.SubItems.Add(ex.CompanyCode)
            lvi.SubItems.Add(ex.permitNumber)
            lvi.SubItems.Add(ex.PermitStatus)
            lvi.SubItems.Add(ex.DeclarationNumber)
            lvi.SubItems.Add(ex.NoOfContainers)
            lvi.SubItems.Add(ex.contractNumber)
            lvi.SubItems.Add(ex.permitDescription)
            lvi.SubItems.Add(ex.exportPermitID)
            lvi.Tag = ex
            lvResultsPermit.Items.Add(lvi)
            i += 1
        Next
        ' i equals the rows added: 1 gives "1 Record Found", while 0 or 2 and up give the plural,
        ' e.g. "0 Records Found".
        If i = 1 Then
            Me.lblResultsPermit.Text = 1 & " Record Found"
        Else
            Me.lblResultsPermit.Text = i & " Records Found"
        End If
        ' Starting the timer makes the count label clear after one interval.
        Me.worker.Start()
    End Sub

    ''' <summary>
    ''' Re-renders _ar as the caller left it. Only when exactly one row results is that row copied
    ''' into the form, its container lists loaded and the form put in read-only Edit mode.
    ''' </summary>
    Private Sub LoadExportPermit()
        Dim exportPit As New exportpermit()
        Me.lvResultsPermit.Items.Clear()
        exportPit.exportPermitID = ExportPermitID
        fillPermitList()
        If lvResultsPermit.Items.Count = 1 Then
            Dim lvi As ListViewItem = lvResultsPermit.Items(0)
            dtpDateBooked.Value = lvi.Text
            txtPermitNo.Text = lvi.SubItems(2).Text
            lblCompanyCode.Text = lvi.SubItems(1).Text
            cboStatus.Text = lvi.SubItems(3).Text
            txtDeclarationNo.Text = lvi.SubItems(4).Text
            txtNoOfContainers.Text = lvi.SubItems(5).Text
            txtContractNo.Text = lvi.SubItems(6).Text
            txtDetails.Text = lvi.SubItems(7).Text
            ' Must be assigned before loadPermitContainers, which queries by this ID; the column
            ' text is converted to Integer implicitly.
            ExportPermitID = lvi.SubItems(8).Text
            lvi = Nothing
            pnlContainers.Visible = True
            loadContainersForPermit()
            loadPermitContainers()
            Me.btnDeletePermit.Enabled = True
            pnlmain.Enabled = False
            btnAddPermit.Text = "&Edit"
            btnExitPermit.Text = "&Cancel"
        End If
    End Sub

    ''' <summary>
    ''' SelectedItems(0) throws when nothing is selected, and the empty Catch turns that into a
    ''' no-op. A failure further down is swallowed the same way, leaving the fields assigned so far
    ''' changed.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lvResultsPermit.Click

        Try

            Dim lsvItem As ListViewItem = lvResultsPermit.SelectedItems(0)
            dtpDateBooked.Value = lsvItem.Text
            txtPermitNo.Text = lsvItem.SubItems(2).Text
            lblCompanyCode.Text = lsvItem.SubItems(1).Text
            cboStatus.Text = lsvItem.SubItems(3).Text
            txtDeclarationNo.Text = lsvItem.SubItems(4).Text
            txtNoOfContainers.Text = lsvItem.SubItems(5).Text
            txtContractNo.Text = lsvItem.SubItems(6).Text
            txtDetails.Text = lsvItem.SubItems(7).Text
            ExportPermitID = lsvItem.SubItems(8).Text
            lsvItem = Nothing
            pnlContainers.Visible = True
            Me.loadContainersForPermit()
            Me.loadPermitContainers()
            Me.btnDeletePermit.Enabled = True
            ' A loaded permit opens read-only; the caption becomes Edit so the next press of
            ' btnAddPermit unlocks the panel.
            pnlmain.Enabled = False
            btnAddPermit.Text = "&Edit"
            btnExitPermit.Text = "&Cancel"

        Catch ex As Exception

        End Try

    End Sub
    Private Sub deleteInfo()
        Dim ls As New exportpermit()
        ls.exportPermitID = ExportPermitID
        If ls.deleteExportPermit() = 0 Then
            lblSaveResultsPermit.Text = "Delete Unsuccessful"
        Else
            lblSaveResultsPermit.Text = "Delete Successful"
        End If
        lvResultsPermit.Enabled = True
        cleaner()
        pnlmain.Enabled = False
        btnAddPermit.Text = "&Add"
        btnExitPermit.Text = "E&xit"
        btnDeletePermit.Enabled = False
        lvResultsPermit.Items.Clear()
    End Sub
    ''' <summary>
    ''' Only the permit number and shipLineID are reset. Date, status, contract, declaration, count
    ''' and details keep their values and carry into the next Add unless the user changes them.
    ''' </summary>
    Private Sub cleaner()
        txtPermitNo.Text = ""
        shipLineID = 0
    End Sub

    ''' <summary>
    ''' Lists candidate containers, queried without the permit ID. AddBookedContainer reads these
    ''' columns back by index: 7 client ID, 8 shipment container ID, 10 yard container ID, 12 log
    ''' ID, 13 shipping agent name, 14 booking ID.
    ''' </summary>
    Public Sub loadContainersForPermit()
        ' Any exception stops the filling silently, leaving the rows added so far.
        Try
            lvYardContainers.Items.Clear()
            Dim ycont As New yardContainer()
            arrlst = ycont.selectContainersForPermit()
            For Each ct As yardContainer In arrlst
                Dim lvi As New ListViewItem(ct.Yard.name)
                lvi.SubItems.Add(ct.Container.containerNumber)
                lvi.SubItems.Add(ct.Container.containerStatus)
                lvi.SubItems.Add(ct.DateIn)
                lvi.SubItems.Add(ct.ExpectedDateOut)
                ' Days past the expected out date: an expected date three days before today gives
                ' 3, and tomorrow gives -1.
                lvi.SubItems.Add(DateDiff(DateInterval.Day, ct.ExpectedDateOut, Now.Date))
                lvi.SubItems.Add(ct.myClient.name)
                lvi.SubItems.Add(ct.myClient.clientid)
                lvi.SubItems.Add(ct.Container.shipmentcontainerid)
                lvi.SubItems.Add(ct.Yard.yardid)
                lvi.SubItems.Add(ct.yardContainerID)
                lvi.SubItems.Add(ct.YardContainerDetails)
                lvi.SubItems.Add(ct.LogBook.LogID)
                lvi.SubItems.Add(ct.Yard.ShippingAgent.name)
                lvi.SubItems.Add(ct.Booking.bookingid)
                lvYardContainers.Items.Add(lvi)
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Lists containers attached to ExportPermitID, so with no permit loaded it queries for ID 0.
    ''' Column 2 shows YES/NO for ContainerPermit, which puts later columns one position right of
    ''' the candidate list: 8 client ID, 9 shipment container ID, 11 yard container ID, 13 log ID,
    ''' as read by the removal and permit-flag methods.
    ''' </summary>
    Public Sub loadPermitContainers()
        Try
            lvBookedContainers.Items.Clear()
            Dim ycont As New yardContainer()
            arrlst = ycont.selectYardContainersbyPermitID(ExportPermitID)
            For Each ct As yardContainer In arrlst
                Dim lvi As New ListViewItem(ct.Yard.name)
                lvi.SubItems.Add(ct.Container.containerNumber)
                If ct.Container.ContainerPermit Then
                    lvi.SubItems.Add("YES")
                Else
                    lvi.SubItems.Add("NO")
                End If
                lvi.SubItems.Add(ct.Container.containerStatus)
                lvi.SubItems.Add(ct.DateIn)
                lvi.SubItems.Add(ct.ExpectedDateOut)
                lvi.SubItems.Add(DateDiff(DateInterval.Day, ct.ExpectedDateOut, Now.Date))
                lvi.SubItems.Add(ct.myClient.name)
                lvi.SubItems.Add(ct.myClient.clientid)
                lvi.SubItems.Add(ct.Container.shipmentcontainerid)
                lvi.SubItems.Add(ct.Yard.yardid)
                lvi.SubItems.Add(ct.yardContainerID)
                lvi.SubItems.Add(ct.YardContainerDetails)
                lvi.SubItems.Add(ct.LogBook.LogID)
                lvi.SubItems.Add(ct.Container.ContainerPermit)
                lvBookedContainers.Items.Add(lvi)
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Both lists reload only on success. If the batch stops partway, rows already added stay added
    ''' but neither list is refreshed.
    ''' </summary>
    Private Sub btnAddBookedContainer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddPermitContainer.Click
        Dim isSuccessful As Boolean = AddBookedContainer()
        If isSuccessful Then
            loadPermitContainers()
            loadContainersForPermit()
        End If
    End Sub

    ''' <summary>
    ''' One yardContainer is reused for every checked row: ExportPermit is set once, and the other
    ''' properties are overwritten per row before AddPermitContainer. The For Each does the work
    ''' with t as a parallel index, and t equals CheckedItems.Count when it ends, so the outer Do
    ''' runs once. With nothing checked, t stays 0, the loop ends at once and True is returned.
    ''' </summary>
    Private Function AddBookedContainer() As Boolean
        Try
            Dim yardCon As New yardContainer()
            yardCon.ExportPermit = New exportpermit(ExportPermitID)
            ' Cancel falls through to the final Return False, so the caller treats it like a
            ' failure and does not reload.
            If MsgBox("Please confirm Container", vbOKCancel + vbInformation, "Confirm") = vbOK Then
                Dim t As Integer = 0
                Do

                    For Each lis As ListViewItem In Me.lvYardContainers.CheckedItems
                        With yardCon
                            .Container = New shipmentcontainer(lvYardContainers.CheckedItems(t).SubItems(8).Text)
                            .LogBook = New LogBook(lvYardContainers.CheckedItems(t).SubItems(12).Text)
                            .yardContainerID = lvYardContainers.CheckedItems(t).SubItems(10).Text
                            ' Only the shipping agent name from column 13 is carried; the yard
                            ' itself is built with ID 0 and an empty name.
                            .Yard = New yard(0, "", New shippingagent(0, lvYardContainers.CheckedItems(t).SubItems(13).Text))
                            .Booking = New booking(lvYardContainers.CheckedItems(t).SubItems(14).Text)
                            .myClient = New client(lvYardContainers.CheckedItems(t).SubItems(7).Text)
                            ' The first failure ends the batch with False; rows processed earlier
                            ' stay added.
                            If yardCon.AddPermitContainer = False Then
                                lblSaveResultsPermit.Text = "Save Unsuccessful"
                                worker.Start()
                                Return False
                            Else
                                lblSaveResultsPermit.Text = "Save Successful"
                                worker.Start()
                            End If
                        End With
                        t += 1
                    Next
                Loop Until t = lvYardContainers.CheckedItems.Count
                Return True
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Detaches checked booked containers using the same single-pass loop as AddBookedContainer.
    ''' Each container is rebuilt with contStatus as its status, so the caller must set contStatus
    ''' first; the client comes from clID, not from the row.
    ''' </summary>
    Private Function RemoveBookedContainer() As Boolean
        Try
            Dim yardCon As New yardContainer()
            yardCon.myClient = New client(clID)
            If MsgBox("Please confirm Container Removal", vbOKCancel + vbInformation, "Confirm") = vbOK Then
                Dim t As Integer = 0
                Do

                    For Each lis As ListViewItem In Me.lvBookedContainers.CheckedItems
                        With yardCon
                            ' Column 9 is the shipment container ID in lvBookedContainers, one
                            ' further right than in the candidate list because of the YES/NO
                            ' column.
                            .Container = New shipmentcontainer(lvBookedContainers.CheckedItems(t).SubItems(9).Text, Nothing, "", "", 0, Nothing, "", contStatus)
                            .LogBook = New LogBook(lvBookedContainers.CheckedItems(t).SubItems(13).Text)
                            .yardContainerID = lvBookedContainers.CheckedItems(t).SubItems(11).Text
                            If yardCon.RemovePermitContainer = False Then
                                lblSaveResultsPermit.Text = "Removal Unsuccessful"
                                worker.Start()
                                Return False
                            Else
                                lblSaveResultsPermit.Text = "Removal Successful"
                                worker.Start()
                            End If
                        End With
                        t += 1
                    Next
                Loop Until t = lvBookedContainers.CheckedItems.Count
                Return True
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Marks each checked booked container as having its permit, identified only by shipment
    ''' container ID, and stops at the first failure with earlier rows already marked. The link
    ''' handler ignores the result and reloads the booked list anyway, so the YES/NO column shows
    ''' what actually changed.
    ''' </summary>
    Private Function AddContainerPermit() As Boolean
        Try
            Dim cont As New shipmentcontainer()
            If MsgBox("Please confirm Container Permit", vbOKCancel + vbInformation, "Confirm") = vbOK Then
                Dim t As Integer = 0
                Do

                    For Each lis As ListViewItem In Me.lvBookedContainers.CheckedItems
                        With cont
                            .shipmentcontainerid = lvBookedContainers.CheckedItems(t).SubItems(9).Text
                            If cont.AddContainerPermit = False Then
                                lblSaveResultsPermit.Text = "Permit not registered"
                                worker.Start()
                                Return False
                            Else
                                lblSaveResultsPermit.Text = "Permits registered Successful"
                                worker.Start()
                            End If
                        End With
                        t += 1
                    Next
                Loop Until t = lvBookedContainers.CheckedItems.Count
                Return True
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Mirrors AddContainerPermit to clear the flag, with the same single pass and first-failure
    ''' stop.
    ''' </summary>
    Private Function RemoveContainerPermit() As Boolean
        Try
            Dim container As New shipmentcontainer()
            If MsgBox("Please confirm Container Permit Removal", vbOKCancel + vbInformation, "Confirm") = vbOK Then
                Dim t As Integer = 0
                Do

                    For Each lis As ListViewItem In Me.lvBookedContainers.CheckedItems
                        With container
                            .shipmentcontainerid = lvBookedContainers.CheckedItems(t).SubItems(9).Text
                            If container.RemoveContainerPermit = False Then
                                lblSaveResultsPermit.Text = "Permit not unregistered"
                                worker.Start()
                                Return False
                            Else
                                lblSaveResultsPermit.Text = "Permit unregistered Successful"
                                worker.Start()
                            End If
                        End With
                        t += 1
                    Next
                Loop Until t = lvBookedContainers.CheckedItems.Count
                Return True
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function
    Private Function RemovePermitContainer() As Boolean
        Try
            Dim yardCon As New yardContainer()
            yardCon.ExportPermit = New exportpermit(ExportPermitID)
            If MsgBox("Please confirm Container Removal", vbOKCancel + vbInformation, "Confirm") = vbOK Then
                Dim t As Integer = 0
                Do

                    For Each lis As ListViewItem In Me.lvBookedContainers.CheckedItems
                        With yardCon
                            .Container = New shipmentcontainer(lvBookedContainers.CheckedItems(t).SubItems(9).Text, Nothing, "", "", 0, Nothing, "", contStatus)
                            .LogBook = New LogBook(lvBookedContainers.CheckedItems(t).SubItems(13).Text)
                            .yardContainerID = lvBookedContainers.CheckedItems(t).SubItems(11).Text
                            If yardCon.RemoveYardBookedContainer(ExportPermitID) = False Then
                                lblSaveResultsPermit.Text = "Removal Unsuccessful"
                                worker.Start()
                                Return False
                            Else
                                lblSaveResultsPermit.Text = "Removal Successful"
                                worker.Start()
                            End If
                        End With
                        t += 1
                    Next
                Loop Until t = lvBookedContainers.CheckedItems.Count
                Return True
            End If
        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Arrow keys change the selection without a click, so the click handler is reused to load the
    ''' newly selected permit; KeyEventArgs inherits from EventArgs, so it can be passed through.
    ''' </summary>
    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As KeyEventArgs) Handles lvResultsPermit.KeyUp
        Try
            If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
                lvResults_Click(sender, e)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Status FULL applies to the ordinary removal path; btnRemoveContainer also ends up here.
    ''' </summary>
    Private Sub RemoveContainerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmuRemovePermitContainer.Click
        contStatus = "FULL"
        Dim isSuccessful As Boolean = RemoveBookedContainer()
        If isSuccessful Then
            loadPermitContainers()
            loadContainersForPermit()
        End If
    End Sub

    ''' <summary>
    ''' The same removal, but each container gets the status SHORT SHIPPED.
    ''' </summary>
    Private Sub ShortShippedContainerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ShortShippedContainerToolStripMenuItem.Click
        contStatus = "SHORT SHIPPED"
        Dim isSuccessful As Boolean = RemoveBookedContainer()
        If isSuccessful Then
            loadPermitContainers()
            loadContainersForPermit()
        End If
    End Sub

    Private Sub lnkRefreshList_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lnkRefreshList.LinkClicked
        LoadPendingExportPermits()
    End Sub

    Private Sub lnkYardContainers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkYardContainers.Click
        ' Opens the default form instance modally; the lists here are not reloaded afterwards, so
        ' changes made there appear after the next load.
        My.Forms.UIYardContainers.ShowDialog()
    End Sub

    ''' <summary>
    ''' Replaces _ar with the search result: a single match loads straight into the form, and
    ''' several are only listed. Lookup or conversion failures are swallowed.
    ''' </summary>
    Private Sub btnSearchPermit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchPermit.Click
        Try
            Dim permit As New exportpermit()
            permit.permitNumber = txtSearch.Text
            _ar = permit.SelectExportPermitByPermitNumber()
            fillPermitList()
            If lvResultsPermit.Items.Count = 1 Then
                Dim lvi As ListViewItem = lvResultsPermit.Items(0)
                dtpDateBooked.Value = lvi.Text
                txtPermitNo.Text = lvi.SubItems(2).Text
                lblCompanyCode.Text = lvi.SubItems(1).Text
                cboStatus.Text = lvi.SubItems(3).Text
                txtDeclarationNo.Text = lvi.SubItems(4).Text
                txtNoOfContainers.Text = lvi.SubItems(5).Text
                txtContractNo.Text = lvi.SubItems(6).Text
                txtDetails.Text = lvi.SubItems(7).Text
                ExportPermitID = lvi.SubItems(8).Text
                lvi = Nothing
                pnlContainers.Visible = True
                Me.loadContainersForPermit()
                Me.loadPermitContainers()
                Me.btnDeletePermit.Enabled = True
                pnlmain.Enabled = False
                btnAddPermit.Text = "&Edit"
                btnExitPermit.Text = "&Cancel"
            End If


        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Checking in one list disables the other list's action button, so only one action is offered
    ''' at a time. Unchecking everything changes nothing, so the last enabled button stays enabled.
    ''' </summary>
    Private Sub lvYardContainers_ItemChecked(ByVal sender As Object, ByVal e As ItemCheckedEventArgs) Handles lvYardContainers.ItemChecked
        If Me.lvYardContainers.CheckedItems.Count > 0 Then
            Me.btnAddPermitContainer.Enabled = True
            Me.btnRemoveContainer.Enabled = False
        End If
    End Sub

    Private Sub lvBookedContainers_ItemChecked(ByVal sender As Object, ByVal e As ItemCheckedEventArgs) Handles lvBookedContainers.ItemChecked
        If Me.lvBookedContainers.CheckedItems.Count > 0 Then
            Me.btnRemoveContainer.Enabled = True
            Me.btnAddPermitContainer.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Delegates to the context-menu item, so this button always removes with status FULL.
    ''' </summary>
    Private Sub btnRemoveContainer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRemoveContainer.Click
        Try
            Me.cmuRemovePermitContainer.PerformClick()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cmuPrintContainers_Click(ByVal sender As Object, ByVal e As EventArgs) Handles cmuPrintContainers.Click
        ' Passes the current ExportPermitID, which is 0 when no permit is loaded or after a failed
        ' save.
        Dim uipermitcont As New UIPermitContainers(Me.ExportPermitID)
        uipermitcont.ShowDialog()
    End Sub

    Private Sub lnkContainerPermitTaken_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkContainerPermitTaken.LinkClicked
        Try
            Me.AddContainerPermit()
            Me.loadPermitContainers()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkRemoveContainerPermit_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRemoveContainerPermit.LinkClicked
        Try
            Me.RemoveContainerPermit()
            Me.loadPermitContainers()
        Catch ex As Exception

        End Try
    End Sub
End Class
