' A form that records interchange waybills against a house bill of lading. Typing a bill number
' looks up the house record. The lookup fills in the client, loads the ocean master's containers
' into lvContainers and ticks the ones already linked to the waybill being edited. Ticking a
' container raises or lowers the 20FT/40FT counters, and those counters rebuild the container mix
' text. For a saved waybill, each tick or untick writes or deletes the link at once; for a new
' one, the ticked containers are saved after the waybill is added. The field ids and the two flags
' are shared by all handlers, and Cleaner resets them between records.
Imports LansaVex
Public Class UIInterchangeWaybill
    Dim cb As New loadsticombos
    Dim destID As Integer
    ''' <summary>
    ''' Ocean master id of the looked-up bill. It must be above 0 before containers can be listed or
    ''' added.
    ''' </summary>
    Dim omid As Integer = 0
    ''' <summary>
    ''' House bill id (norrarixid). It is set by the bill lookup or by picking a saved waybill, and
    ''' btnAdd refuses to save while it is 0.
    ''' </summary>
    Dim ohid As Integer = 0
    ''' <summary>
    ''' Id of the waybill being edited; 0 means a new waybill. It decides whether container ticks
    ''' are written immediately and whether saveContainers runs after the save.
    ''' </summary>
    Dim IntWBId As Integer = 0
    ''' <summary>
    ''' Passed to addinterchangewaybill. It is kept in step by both the company-truck checkbox and
    ''' the car-number selection.
    ''' </summary>
    Dim InTruck As Boolean = False
    ''' <summary>
    ''' While False, lvContainers_ItemChecked returns at once, so ticks made by code change no
    ''' counters and write nothing.
    ''' </summary>
    Dim DeleteContainerFlag As Boolean = False
    Dim ContAddFlag As Boolean = True


    ''' <summary>
    ''' Runs on every change to the bill box, including keystrokes and text set by code, and each
    ''' change repeats the house lookup.
    ''' </summary>
    Private Sub txtBLNo_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtBLNo.TextChanged
        Try


            Dim myNorraRix As New norrarix
            myNorraRix = myNorraRix.selectHouseByHseLading(txtBLNo.Text)
            ' Reset first: a bill that is not found comes back without an ocean master, and the
            ' line below then throws before the ids are set.
            omid = 0
            ohid = 0
            If Not myNorraRix Is Nothing Then
                omid = myNorraRix.oceanmaster.oceanmasterid
                ohid = myNorraRix.norrarixid
            End If

            ' Writing the stored bill back raises TextChanged again only if it differs from what
            ' is in the box.
            If myNorraRix.consignee.name.Length > 0 Then
                txtBLNo.Text = myNorraRix.billoflading
                cboTransClient.Text = myNorraRix.consignee.name & " [ " & myNorraRix.consignee.clientnumber & " ]"

            End If

            ' Containers hang off the ocean master, so the list is only refilled once a master id
            ' was found.
            If omid > 0 Then
                fill_ListviewContainer()
            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Fills the car, driver, destination and client combos. Cleaner reloads the same lists.
    ''' </summary>
    Private Sub UIInterchangeWaybill_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        cb.loadAllDBCarNumbers(CboCarNumber)
        cb.loadOutsideDrivers(cboDriver)
        cb.loadDestinationSale(cboDestination)

        cb.loadclients(cboTransClient)
    End Sub

    ''' <summary>
    ''' Ticks the rows of lvContainers whose shipment container is already linked to waybill
    ''' IntWBId. Sub-item 3 receives the link id, which the untick path in lvContainers_ItemChecked
    ''' reads. With IntWBId = 0 or no links, nothing is ticked.
    ''' </summary>
    Private Sub loadTransactionContainerList()
        DeleteContainerFlag = True
        Try
            Dim transContainerChecked As Integer = 0
            Dim a As Integer = 0
            Dim myshipmentcontainer As New shipmentcontainer
            Dim listcontainer As ArrayList = myshipmentcontainer.selectInterChangeContainer(IntWBId)
            If listcontainer.Count > 0 Then
                ' Because the flag is False, the ItemChecked handler returns immediately for each
                ' tick below, so restoring saved ticks writes nothing back.
                DeleteContainerFlag = False
                ' The 20FT/40FT counts come from the saved record. Turning this off keeps the
                ' ticking below from adding to them. It is turned back on once the ticking is done.
                ContAddFlag = False
                For a = 0 To lvContainers.Items.Count - 1
                    For Each ship As shipmentcontainer In listcontainer
                        txtContainerNumber.Text = ship.containerNumber
                        ' Sub-item 2 holds the shipment container id as text. Each saved link is
                        ' compared against every row, so the cost is rows × links.
                        If ship.shipmentcontainerid = lvContainers.Items(a).SubItems(2).Text Then
                            lvContainers.Items(a).Checked = True
                            lvContainers.Items(a).SubItems(3).Text = ship.TransContainerID
                            transContainerChecked += 1

                        End If
                    Next
                Next
            End If
            ' Both flags are restored here whether or not anything was ticked, so user ticks
            ' afterwards are counted and stored again.
            DeleteContainerFlag = True
            ContAddFlag = True
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' All four counter handlers build the same text. For example, 2 twenty-foot and 1 forty-foot
    ''' give "2 X 20FT 1 X 40FT". 0 and 3 give " 3 X 40FT" with a leading space, and 0 and 0 give a
    ''' single space.
    ''' </summary>
    Private Sub nud20FT_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nud20FT.ValueChanged
        Try
            txtContainerMix.Text = (If(nud20FT.Value > 0, nud20FT.Value & " X 20FT", "") & " " & If(nud40FT.Value > 0, nud40FT.Value & " X 40FT", ""))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub nud40FT_ValueChanged(sender As System.Object, e As System.EventArgs) Handles nud40FT.ValueChanged
        Try
            txtContainerMix.Text = (If(nud20FT.Value > 0, nud20FT.Value & " X 20FT", "") & " " & If(nud40FT.Value > 0, nud40FT.Value & " X 40FT", ""))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub nud20FT_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles nud20FT.KeyUp
        Try
            txtContainerMix.Text = (If(nud20FT.Value > 0, nud20FT.Value & " X 20FT", "") & " " & If(nud40FT.Value > 0, nud40FT.Value & " X 40FT", ""))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub nud40FT_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles nud40FT.KeyUp
        Try
            txtContainerMix.Text = (If(nud20FT.Value > 0, nud20FT.Value & " X 20FT", "") & " " & If(nud40FT.Value > 0, nud40FT.Value & " X 40FT", ""))
        Catch ex As Exception
        End Try
    End Sub


    Private Sub btnRefresh_Click(sender As System.Object, e As System.EventArgs) Handles btnRefresh.Click
        SelectInterchanges()
    End Sub


    ''' <summary>
    ''' Replaces the saved-waybill list with those between the two pickers. Only the date parts are
    ''' passed, so a picker time such as yesterday's last tick does not matter.
    ''' </summary>
    Private Sub SelectInterchanges()
        Try
            Dim myinterchangewaybill As New interchangewaybill

            Dim listinterchangewb As ArrayList = myinterchangewaybill.selectinterchangewaybillByDate(dtpFrom.Value.Date, dtpTo.Value.Date)

            lvInsideTruckContainers.SetObjects(listinterchangewb)

        Catch ex As Exception
        End Try

    End Sub

    Private Sub SeachInterchanges()
        Try
            ' Needs at least four characters. Shorter text leaves the list as it was rather than
            ' clearing it.
            If txtSearch.TextLength > 3 Then
                Dim myinterchangewaybill As New interchangewaybill

                Dim listinterchangewb As ArrayList = myinterchangewaybill.SearchinterchangewaybillByDate(txtSearch.Text)

                lvInsideTruckContainers.SetObjects(listinterchangewb)
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Sends the form to addinterchangewaybill. An IntWBId of 0 makes a new record, and a loaded id
    ''' makes it an update. On failure, the form is left as it is so the user can retry.
    ''' </summary>
    Private Sub AddDetails()

        Dim myinterchangewaybill As New interchangewaybill

        With myinterchangewaybill
            .InterChangeWaybillId = IntWBId
            .Containers = txtContainerMix.Text
            .Destination = cboDestination.Text
            .DriverName = cboDriver.Text
            .interchange = txtInterchange.Text
            .interchangeDate = dtpInterchangeDate.Value.Date
            .mynorrarix = New norrarix(ohid)
            .User = New User(ModMain.myuserid)
            .waybill = txtWaybill.Text
            .T20FT = nud20FT.Value
            .F40FT = nud40FT.Value
            .TruckNumber = CboCarNumber.Text
            .ContainerDropDate = dtpDropDate.Value.Date


            If .addinterchangewaybill(InTruck) = True Then
                ' Only a new waybill saves its ticked containers here. For an existing one, each
                ' tick was already stored by lvContainers_ItemChecked.
                If IntWBId = 0 Then saveContainers()
                SelectInterchanges()
                ohid = 0
                Cleaner()
            End If

        End With
    End Sub


    ''' <summary>
    ''' Checks run in order (bill, text details, counts), and the first one that fails shows its
    ''' message and stops the save.
    ''' </summary>
    Private Sub btnAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd.Click
        If ohid = 0 Then
            MsgBox("Enter Bill of lading")
            Exit Sub
        End If

        If txtWaybill.Text = "" Or txtInterchange.Text = "" Or txtContainerMix.Text = "" Then
            MsgBox("Details needed")
            Exit Sub
        End If

        If (nud20FT.Value = 0 And nud40FT.Value = 0) Then
            MsgBox("Values needed")
            Exit Sub
        End If

        AddDetails()

    End Sub

    ''' <summary>
    ''' Resets the form to a blank new waybill. Clearing txtBLNo raises its TextChanged handler, and
    ''' zeroing the counters can raise their ValueChanged handlers, which rebuild txtContainerMix.
    ''' </summary>
    Private Sub Cleaner()
        txtBLNo.Text = ""

        txtContainerMix.Text = ""
        txtInterchange.Text = ""
        txtWaybill.Text = ""
        cb.loadclients(cboTransClient)
        cb.loadAllDBCarNumbers(CboCarNumber)
        cb.loadOutsideDrivers(cboDriver)
        cb.loadDestinationSale(cboDestination)
        cboDriver.Text = ""
        cboDestination.Text = ""
        ohid = 0
        IntWBId = 0
        ' Resetting ContAddFlag below lets the next user ticks count toward these counters again.
        nud20FT.Value = 0
        nud40FT.Value = 0
        btnAdd.Text = "&Save"
        lvContainers.Items.Clear()
        ContAddFlag = True
    End Sub

    ''' <summary>
    ''' Each choice sets both pickers and clicks Refresh, which runs SelectInterchanges. Text that
    ''' matches no branch changes nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            If cboDate.Text = "Today" Then

                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                btnRefresh.PerformClick()


            ElseIf cboDate.Text = "This month" Then

                Dim a, Number_Of_Days, b, c As Integer
                Dim From_Date, To_Date As Date
                a = 1
                Number_Of_Days = Date.DaysInMonth(Now.Year, Now.Month)
                From_Date = New Date(Now.Year, Now.Month, 1)
                To_Date = New Date(Now.Year, Now.Month, Number_Of_Days)

                dtpFrom.Value = From_Date
                dtpTo.Value = To_Date
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This month to date" Then

                Dim a, Number_Of_Days, b, c As Integer
                Dim From_Date, To_Date As Date
                a = 1
                Number_Of_Days = Date.DaysInMonth(Now.Year, Now.Month)
                From_Date = New Date(Now.Year, Now.Month, 1)
                To_Date = Date.Today

                dtpFrom.Value = From_Date
                dtpTo.Value = To_Date
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Yesterday" Then

                Dim From_Date As Date

                ' A TimeSpan of one tick. Today's midnight minus one tick is 23:59:59.9999999
                ' yesterday, and the query then takes only its date.
                Dim oneTick As New TimeSpan(1)
                From_Date = Now.Date.Subtract(oneTick)

                dtpFrom.Value = From_Date
                dtpTo.Value = From_Date
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last month" Then

                Dim a, Number_Of_Days, b, c As Integer
                Dim From_Date, To_Date As Date
                a = 1
                ' In January the month becomes 0, so it wraps to December of the previous year.
                ' For example, January 2024 gives 1 December 2023 to 31 December 2023.
                c = Now.Month - 1
                If c = 0 Then
                    c = 12
                    b = Now.Year - 1
                Else
                    b = Now.Year
                End If
                From_Date = New Date(b, c, 1)
                Number_Of_Days = Date.DaysInMonth(b, c)

                To_Date = New Date(b, c, Number_Of_Days)

                dtpFrom.Value = From_Date
                dtpTo.Value = To_Date
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Next month" Then

                Dim a, Number_Of_Days, b, c, d, yr As Integer
                Dim From_Date, To_Date As Date

                a = 1
                ' In December, 13 wraps to 1 of the next year. For example, December 2024 gives 1
                ' January 2025 to 31 January 2025.
                d = Now.Month + 1
                If d > 12 Then
                    d = d - 12
                    yr = Now.Year + 1
                Else

                    yr = Now.Year
                End If
                From_Date = New Date(yr, d, 1)
                Number_Of_Days = Date.DaysInMonth(yr, d)

                To_Date = New Date(yr, d, Number_Of_Days)
                dtpFrom.Value = From_Date
                dtpTo.Value = To_Date
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Next two months" Then
                Dim a, Number_Of_Days, b, c As Integer
                Dim From_Date, To_Date As Date

                a = 1
                c = Now.Month + 2

                If c > 12 Then
                    c = c - 12
                    b = Now.Year + 1
                Else
                    b = Now.Year
                End If

                ' The range starts on the first day of next month and ends on the last day of the
                ' month after that. For example, November 2024 gives 1 December 2024 to 31 January
                ' 2025.
                From_Date = New Date(Now.Year, Now.Month, 1).AddMonths(1)
                Number_Of_Days = Date.DaysInMonth(b, c)

                To_Date = New Date(b, c, Number_Of_Days)
                dtpFrom.Value = From_Date
                dtpTo.Value = To_Date
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year" Then


                Dim From_Date, To_Date As Date

                From_Date = New Date(Now.Year, 1, 1)
                To_Date = New Date(Now.Year, 12, 31)


                dtpFrom.Value = From_Date
                dtpTo.Value = To_Date
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year" Then

                Dim From_Date, To_Date As Date

                From_Date = New Date(Now.Year - 1, 1, 1)
                To_Date = New Date(Now.Year - 1, 12, 31)


                dtpFrom.Value = From_Date
                dtpTo.Value = To_Date
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "This year to date" Then

                Dim From_Date, To_Date As Date

                From_Date = New Date(Now.Year, 1, 1)
                To_Date = Date.Today

                dtpFrom.Value = From_Date
                dtpTo.Value = To_Date
                btnRefresh.PerformClick()

            ElseIf cboDate.Text = "Last year to date" Then

                Dim From_Date, To_Date As Date

                From_Date = New Date(Now.Year - 1, 1, 1)
                ' Ends on today's date one year back. AddYears turns 29 February into 28 February.
                To_Date = Date.Today.AddYears(-1)

                dtpFrom.Value = From_Date
                dtpTo.Value = To_Date
                btnRefresh.PerformClick()

            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the shipment picker modally. Focusing the bill box then raises txtBLNo_Enter, which
    ''' picks up any chosen bill.
    ''' </summary>
    Private Sub btnSelectBLTransport_Click(sender As System.Object, e As System.EventArgs) Handles btnSelectBLTransport.Click
        My.Forms.UICurrentShipment.ShowDialog()
        txtBLNo.Focus()
    End Sub

    ''' <summary>
    ''' A non-empty NewBillofLading is used once: the form is cleared, then the bill is copied in
    ''' (which runs the lookup) only while pnlCarNumbers is visible. Blanking it stops it being
    ''' applied again on the next activation or focus.
    ''' </summary>
    Private Sub UIInterchangeWaybill_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        If NewBillofLading <> "" Then
            Cleaner()
            If pnlCarNumbers.Visible = True Then
                txtBLNo.Text = NewBillofLading
            Else
                txtBLNo.Text = ""
            End If
            NewBillofLading = ""
        End If
    End Sub

    Private Sub txtSearch_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtSearch.TextChanged
        SeachInterchanges()
    End Sub

    ''' <summary>
    ''' Company trucks get a list from loadCarNumbers, and all others get the full list.
    ''' </summary>
    Private Sub chkbxCompanytruck_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkbxCompanytruck.CheckedChanged
        If chkbxCompanytruck.Checked Then
            InTruck = True
            cb.loadCarNumbers(CboCarNumber)
        Else
            InTruck = False
            cb.loadAllDBCarNumbers(CboCarNumber)
        End If

    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Cleaner()
    End Sub

    Private Sub CboCarNumber_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CboCarNumber.SelectionChangeCommitted
        ' Each combo item must be a logcompanyvehicle. Setting the checkbox reloads the car list
        ' only when its state actually changes.
        InTruck = DirectCast(CboCarNumber.SelectedItem, logcompanyvehicle).InternalVehicle
        If InTruck Then
            chkbxCompanytruck.Checked = True
        Else
            chkbxCompanytruck.Checked = False
        End If
    End Sub

    Private Sub txtBLNo_Enter(sender As System.Object, e As System.EventArgs) Handles txtBLNo.Enter
        If NewBillofLading <> "" Then
            Cleaner()
            If pnlCarNumbers.Visible = True Then
                txtBLNo.Text = NewBillofLading
            Else
                txtBLNo.Text = ""
            End If
            NewBillofLading = ""
        End If
    End Sub

    ''' <summary>
    ''' After the container dialog closes, the list is rebuilt so newly added containers appear.
    ''' </summary>
    Private Sub lnkAddBLContainer_LinkClicked(sender As Object, e As EventArgs) Handles lnkAddBLContainer.LinkClicked
        If omid > 0 Then
            Dim myUIContainers As New UIContainers(omid, txtBLNo.Text)
            myUIContainers.ShowDialog()
            fill_ListviewContainer()
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds lvContainers from the ocean master's containers. Sub-items are: 0 number, 1 type, 2
    ''' shipment container id, 3 link id (0 until loadTransactionContainerList fills it). The call
    ''' at the end ticks the linked rows and leaves DeleteContainerFlag True.
    ''' </summary>
    Private Sub fill_ListviewContainer()
        ' Keeps the ItemChecked handler from acting while rows are cleared and added.
        DeleteContainerFlag = False
        Dim counter As Integer = 0
        Dim myShipcontainer As New shipmentcontainer
        lvContainers.Items.Clear()
        Try
            Dim listofshipcontainer As ArrayList = myShipcontainer.selectshipmentcontainer(omid)
            For Each shcontainer As shipmentcontainer In listofshipcontainer
                Dim row As New ListViewItem(shcontainer.containerNumber)
                With row.SubItems
                    .Add(shcontainer.containerType)
                    .Add(shcontainer.shipmentcontainerid)
                    .Add(0)
                End With
                row.Tag = shcontainer
                Me.Tag = shcontainer
                lvContainers.Items.Add(row)
                counter += 1
                ' Containers that already carry a link id are shown in red.
                If shcontainer.TransContainerID > 0 Then
                    row.UseItemStyleForSubItems = True
                    row.ForeColor = Color.Red
                End If
            Next
            lblContainers.Text = counter
            loadTransactionContainerList()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A user tick adds one to the matching counter and, for a saved waybill, stores the link at
    ''' once. An untick subtracts one, never below 0, and deletes the link by shipment container id.
    ''' </summary>
    Private Sub lvContainers_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles lvContainers.ItemChecked
        If DeleteContainerFlag = False Then Exit Sub
        Try
            Dim shipid As Integer
            Dim myshipContainer As New shipmentcontainer
            Dim myinterchangewaybill As New interchangewaybill
            If e.Item.Checked = True Then

                ' The type text is tested for "20" first, so a type containing both numbers counts
                ' as 20FT.
                If e.Item.SubItems(1).Text.Contains(20) And ContAddFlag = True Then
                    nud20FT.Value = nud20FT.Value + 1
                ElseIf e.Item.SubItems(1).Text.Contains(40) And ContAddFlag = True Then
                    nud40FT.Value = nud40FT.Value + 1
                End If

                lblSelected.Text = lvContainers.CheckedItems.Count

                ' For a new waybill (IntWBId = 0), nothing is written here; saveContainers stores
                ' the ticks after the waybill is added.
                If DeleteContainerFlag = True And IntWBId > 0 Then

                    myinterchangewaybill.InterChangeWaybillId = IntWBId
                    myinterchangewaybill.Container = New shipmentcontainer(CInt(e.Item.SubItems(2).Text))
                    myinterchangewaybill.AddInterchangeContainer()
                End If

            Else

                If e.Item.SubItems(1).Text.Contains(20) And nud20FT.Value > 0 Then
                    nud20FT.Value = nud20FT.Value - 1
                ElseIf e.Item.SubItems(1).Text.Contains(40) And nud40FT.Value > 0 Then
                    nud40FT.Value = nud40FT.Value - 1
                End If

                Dim container As Integer
                Try
                    ' Sub-item 3 must hold a number. If it does not, the handler stops before
                    ' deleting anything, although the counter has already been lowered.
                    shipid = e.Item.SubItems(3).Text
                Catch ex As Exception
                    Exit Sub
                End Try
                If DeleteContainerFlag = True Then
                    container = e.Item.SubItems(2).Text
                    myshipContainer.DeleteInterchangeContainer(container)
                End If


                lblSelected.Text = lvContainers.CheckedItems.Count
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Links each ticked container to IntWBId, reading the id from sub-item 2 by position. The
    ''' first add that returns False stops the rest.
    ''' </summary>
    Private Sub saveContainers()
        Try

            Dim myinterchangewaybill As New interchangewaybill
            Dim startnumber As Integer = 0
            ' One pass over the ticked rows leaves startnumber equal to the ticked count, which
            ' ends the outer loop. With nothing ticked, both counts are 0 and it ends at once.
            Do
                For Each it As ListViewItem In lvContainers.CheckedItems

                    With myinterchangewaybill
                        .InterChangeWaybillId = IntWBId
                        .Container = New shipmentcontainer(CInt(lvContainers.CheckedItems(startnumber).SubItems(2).Text))
                        If .AddInterchangeContainer = True Then
                        Else
                            Exit Sub
                        End If
                    End With
                    startnumber += 1
                Next
            Loop While startnumber <> lvContainers.CheckedItems.Count
        Catch ex As Exception
            ' Unlike the other handlers here, an error while saving containers is shown to the
            ' user.
            MsgBox("Containers could not be saved: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the selected saved waybill into the form for update. It returns "OK" whether or not
    ''' this succeeds, and the caller ignores the result.
    ''' </summary>
    Private Async Function GetLvInterchangeList() As Task(Of String)
        Cleaner()
        Try
            ' Awaiting hands control back to the message loop for about 10 ms before the selection
            ' is read.
            Await Threading.Tasks.Task.Delay(10)

            ' If several rows are selected, the fields end up holding the last one.
            For Each q As interchangewaybill In lvInsideTruckContainers.SelectedObjects
                With q
                    ohid = .mynorrarix.norrarixid
                    ' Setting the bill runs txtBLNo_TextChanged, which refills the containers
                    ' while IntWBId is still 0 from Cleaner, so no saved links are ticked yet.
                    txtBLNo.Text = q.mynorrarix.billoflading
                    cboTransClient.Text = .mynorrarix.consignee.name & " [ " & .mynorrarix.consignee.clientnumber & " ]"
                    txtContainerMix.Text = .Containers
                    txtInterchange.Text = .interchange
                    dtpInterchangeDate.Value = .interchangeDate
                    txtWaybill.Text = .waybill
                    cboDestination.Text = .Destination
                    cboDriver.Text = .DriverName
                    IntWBId = .InterChangeWaybillId
                    ' Changing the counters raises ValueChanged, which rebuilds txtContainerMix
                    ' from the counts and replaces the stored text set above.
                    nud20FT.Value = .T20FT
                    nud40FT.Value = .F40FT
                    CboCarNumber.Text = .TruckNumber
                    dtpDropDate.Value = .ContainerDropDate


                End With
            Next

            ' Runs again now that IntWBId is set, so this waybill's linked containers get ticked.
            loadTransactionContainerList()
            btnAdd.Text = "&Update"

            Return "OK"
        Catch ex As Exception
            Return "OK"
        End Try
    End Function

    ''' <summary>
    ''' An async Sub, so the click handler returns while the load finishes after the delay.
    ''' </summary>
    Private Async Sub lvInsideTruckContainers_Click(sender As Object, e As EventArgs) Handles lvInsideTruckContainers.Click
        Await GetLvInterchangeList()
    End Sub

End Class
