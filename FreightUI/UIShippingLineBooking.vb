' Drives a form that creates, edits, lists and deletes shipping-line bookings and attaches yard
' containers to the booking that is open. The combo selection handlers cache the chosen ids in
' fields; the save and update routines build booking objects from those ids and the control text.
' Each booking query stores its rows in _ar, and fillMainList renders them into lvBookingResults.
' The row click handler and the single-row branch read those rows back by column position. The
' caption of the main button is the form's mode: &Add leads to &Save, and &Edit leads to &Update.
' Checked rows in the yard and booked container lists are booked, removed or given permits one at
' a time, and then both lists are reloaded.
Imports LansaVex
Public Class UIShippingLineBooking

    ''' <summary>
    ''' Id of the client picked in cboClient, set only by that combo's selection handler. It is sent
    ''' as the client on saved and updated bookings and on booked containers, and BookingCleaner
    ''' does not reset it.
    ''' </summary>
    Private clID As Integer = 0
    ''' <summary>
    ''' Id of the open booking. It is set by the constructor, by a successful save, and from column
    ''' 10 of a selected result row. BookingCleaner and a failed save reset it to zero. Update, the
    ''' booked-container queries, the container and permit actions and the report all use it.
    ''' </summary>
    Dim BookID As Integer = 0
    ''' <summary>
    ''' Set by the log-id constructor and reset to zero by BookingCleaner.
    ''' </summary>
    Private logID As Integer = 0
    ''' <summary>
    ''' Id of the shipping line picked in cboShippingline; it filters the vessel combo and is sent
    ''' on save and update.
    ''' </summary>
    Dim shipLineID As Integer = 0
    Dim veselID As Integer = 0
    ''' <summary>
    ''' Id of the main client picked in cboMainClient. It selects which bookings LoadClientBookings
    ''' lists and which yard containers are offered for booking.
    ''' </summary>
    Private mainClID As Integer
    ''' <summary>
    ''' Holds the latest container query result from whichever of the container loaders ran last.
    ''' </summary>
    Dim arrlst As ArrayList
    Private yardContainerID As Integer
    ''' <summary>
    ''' Container status sent with each removal; the two context-menu handlers set it just before
    ''' calling RemoveBookedContainer.
    ''' </summary>
    Private contStatus As String = ""
    ''' <summary>
    ''' Port id picked in cboDestination, sent as the booking destination; BookingCleaner does not
    ''' reset it.
    ''' </summary>
    Dim destinationID As Integer = 0
    ''' <summary>
    ''' Booking rows from the latest booking query, which fillMainList turns into list items.
    ''' </summary>
    Private _ar As ArrayList
    ''' <summary>
    ''' One combo loader shared by the form for the shipping line, client, main client and port
    ''' combos.
    ''' </summary>
    Dim cb As New loadsticombos

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()


    End Sub
    ''' <summary>
    ''' Opens the form carrying a log id; it loads no booking.
    ''' </summary>
    Sub New(lgID As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        logID = lgID
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Sub New(BkID As Integer, src As String)

        ' This call is required by the designer.
        InitializeComponent()

        BookID = BkID

        ' The booking is filled in by the Load handler, after it has loaded the combos and set
        ' the status to "BOOKING PENDING".
    End Sub

    ''' <summary>
    ''' Loads the combos, sets the default status, and opens the booking given to the constructor
    ''' when its id is not zero.
    ''' </summary>
    Private Sub UIShippingLineBooking_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim bkID As Integer = BookID

        ' The booking number box is prefilled with the booked date as day-month-year text.
        txtBookingNo.Text = dtpDateBooked.Value.Date.ToString("dd-MM-yyyy")
        BookingLoadcombos()
        cb.loadclients(cboMainClient)
        cboStatus.Text = "BOOKING PENDING"
        If bkID <> 0 Then
            BookID = bkID
            loadBookingByID()
        End If

    End Sub


    ''' <summary>
    ''' The button caption acts as the mode. The Case strings must match the captions exactly,
    ''' including the &amp; mnemonic, so renaming a caption elsewhere silently disables its branch.
    ''' The save and update routines set the caption back to &amp;Add themselves.
    ''' </summary>
    Private Sub btnAddShiplineBooking_Click(sender As Object, e As EventArgs) Handles btnAddShiplineBooking.Click
        Select Case btnAddShiplineBooking.Text
            Case "&Add"

                pnlBookingmain.Enabled = True
                btnAddShiplineBooking.Text = "&Save"
                txtBookingNo.Focus()
                btnExitShiplineBooking.Text = "&Cancel"
                lvBookingResults.Enabled = False
                lnkRefreshList.Enabled = False
                lblBookingSaveResults.Text = ""


            Case "&Edit"

                pnlBookingmain.Enabled = True
                btnAddShiplineBooking.Text = "&Update"
                txtBookingNo.Focus()
                btnExitShiplineBooking.Text = "&Cancel"
                lvBookingResults.Enabled = False
                grpYardDates.Enabled = True

            Case "&Update"

                updateBookingInfo()

            Case "&Save"
                saveBookingInfo()


        End Select

    End Sub

    ''' <summary>
    ''' One-shot timer: each save, update, list load or container action starts it so the status
    ''' labels clear after one interval, and it stops itself.
    ''' </summary>
    Private Sub tmrWk_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        lblBookingSaveResults.Text = ""
        lblBookingResults.Text = ""
        worker.Stop()

    End Sub

    ''' <summary>
    ''' E&amp;xit closes the form; any other caption (the &amp;Cancel set by the edit and add paths)
    ''' drops the pending edit and returns the form to browse mode.
    ''' </summary>
    Private Sub btnBookingExit_Click(sender As Object, e As EventArgs) Handles btnExitShiplineBooking.Click
        Select Case btnExitShiplineBooking.Text

            Case "E&xit"
                Me.Close()

            Case Else
                BookingCleaner()

                pnlBookingmain.Enabled = False
                btnAddShiplineBooking.Text = "&Add"
                btnExitShiplineBooking.Text = "E&xit"
                lvBookingResults.Enabled = True
                btnDeleteShiplineBooking.Enabled = False


        End Select
    End Sub

    ''' <summary>
    ''' Inserts a new booking from the editors. Only the text of the four required controls is
    ''' checked; the ids themselves come from the cached fields, so text typed without picking an
    ''' item sends whatever id was cached last. The cut-off, ETD and gate dates are not sent here,
    ''' only on update.
    ''' </summary>
    Private Sub saveBookingInfo()
        Try
            If txtBookingNo.Text = "" Or cboShippingline.Text = "" Or cboClient.Text = "" Or cboVessel.Text = "" Then
                MessageBox.Show("Please enter value", "Value Required")
            Else
                ' Placeholder construction; the fields the insert needs are assigned below. The
                ' related objects carry only their ids.
                Dim NewBooking As New booking(0, Nothing, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
                NewBooking.BookingNumber = txtBookingNo.Text
                NewBooking.ShippingLine = New shippingline(shipLineID, "", "", "", "", "", "", "", "", "", Nothing, 12, 0)
                NewBooking.Vessel = New vessel(vesselID, "", Nothing, "", "", "", "", "")
                NewBooking.client = New client(clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
                NewBooking.Mainclient = New client(mainClID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
                NewBooking.BookingStatus = cboStatus.Text
                NewBooking.BookingDetails = txtDetails.Text
                NewBooking.bookingDate = dtpDateBooked.Value.Date
                NewBooking.Destination = New port(destinationID, "", "", "", "")

                ' addLoadingBooking returns the stored booking, or Nothing when the insert fails.
                Dim res As booking = NewBooking.addLoadingBooking
                If Not res Is Nothing Then
                    lblBookingSaveResults.Text = "Save Successful"
                    BookID = res.bookingid
                    lblCompanyCode.Text = res.BookingCode
                    LoadClientBookings()
                    pnlContainers.Visible = True
                    ' Runs while BookID still holds the new id, so the yard containers checked now
                    ' are attached to the new booking. BookingCleaner below zeroes BookID, so
                    ' moving this call after the cleanup would attach them to booking 0.
                    AddBookedContainer()
                Else
                    lblBookingSaveResults.Text = "Save Unsuccessful"
                    BookID = 0
                End If

                worker.Start()
                BookingCleaner()
                pnlBookingmain.Enabled = False
                btnAddShiplineBooking.Text = "&Add"
                btnExitShiplineBooking.Text = "E&xit"
                lvBookingResults.Enabled = True
                btnDeleteShiplineBooking.Enabled = False
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Error")
        End Try

    End Sub

    ''' <summary>
    ''' Updates the open booking (BookID), sending the same fields as save plus the cut-off, ETD and
    ''' gate open/close dates. It uses the same text-only validation.
    ''' </summary>
    Private Sub updateBookingInfo()
        If txtBookingNo.Text = "" Or cboShippingline.Text = "" Or cboClient.Text = "" Or cboVessel.Text = "" Then
            MessageBox.Show("Please enter value", "Value Required")

        Else
            Dim NewBooking As New booking(0, Nothing, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
            NewBooking.bookingid = BookID
            NewBooking.BookingNumber = txtBookingNo.Text
            NewBooking.ShippingLine = New shippingline(shipLineID, "", "", "", "", "", "", "", "", "", Nothing, 12, 0)
            NewBooking.Vessel = New vessel(vesselID, "", Nothing, "", "", "", "", "")
            NewBooking.client = New client(clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
            NewBooking.Mainclient = New client(mainClID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
            NewBooking.BookingStatus = cboStatus.Text
            NewBooking.BookingDetails = txtDetails.Text
            NewBooking.Destination = New port(destinationID, "", "", "", "")
            NewBooking.bookingDate = dtpDateBooked.Value.Date
            NewBooking.BookingCutOffDate = dtpBookingCutOff.Value.Date
            NewBooking.ETD = dtpETD.Value.Date
            NewBooking.GateOpenDate = dtpGateOpen.Value.Date
            NewBooking.GateCloseDate = dtpGateClose.Value.Date

            If NewBooking.EditLoadingBooking Then
                lblBookingSaveResults.Text = "Update Successful"

            Else
                lblBookingSaveResults.Text = "Update Unsuccessful"
            End If
            lvBookingResults.Enabled = True
            ' The list is reloaded before the cleanup. If the reload returns exactly one row,
            ' fillMainList loads it and switches to &Edit mode, but the lines below then reset the
            ' editors and put the form back to &Add.
            LoadClientBookings()
            worker.Start()
            BookingCleaner()
            pnlBookingmain.Enabled = False
            btnAddShiplineBooking.Text = "&Add"
            btnExitShiplineBooking.Text = "E&xit"
            btnDeleteShiplineBooking.Enabled = False

        End If
    End Sub
    ''' <summary>
    ''' Lists just the booking whose id is BookID, so fillMainList's single-row branch opens it
    ''' straight away.
    ''' </summary>
    Private Sub loadBookingByID()
        Dim ctr As Integer = 0

        Dim NewBooking As New booking(BookID, Nothing, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        lvBookingResults.Items.Clear()

        _ar = NewBooking.selectbookingbyID


        fillMainList()

    End Sub

    ''' <summary>
    ''' Lists all pending bookings regardless of the selected main client.
    ''' </summary>
    Private Sub loadPendingBookings()

        Dim NewBooking As New booking(0, Nothing, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        lvBookingResults.Items.Clear()

        _ar = NewBooking.SelectLoadingAllPendingBookings

        fillMainList()

    End Sub

    ''' <summary>
    ''' Lists the bookings of the main client in mainClID; with mainClID still zero, the query runs
    ''' for id 0.
    ''' </summary>
    Private Sub LoadClientBookings()

        Dim ctr As Integer = 0

        Dim NewBooking As New booking(0, Nothing, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)

        lvBookingResults.Items.Clear()
        NewBooking.Mainclient = New client(mainClID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)

        _ar = NewBooking.SelectLoadingBookingByMainClient

        fillMainList()
    End Sub

    ''' <summary>
    ''' Renders _ar into lvBookingResults. Columns are at fixed positions: 0 date, 1 number, 2 line,
    ''' 3 client, 4 status, 5 vessel, 6 line id, 7 vessel id, 8 main client, 9 details, 10 booking
    ''' id, 11 client number, 12 main client number, 13 port id, 14 port, 15 code, 16 cut-off, 17
    ''' gate close, 18 gate open, 19 ETD. Readers index these positions, so inserting a column
    ''' shifts every later reader.
    ''' </summary>
    Private Sub fillMainList()

        Dim ctr As Integer = 0


        For Each bk As booking In _ar
            ctr = ctr + 1

            ' Dates and ids are added as text through implicit conversion and later parsed back
            ' with CDate or assigned to integers, so the round trip depends on the current
            ' culture's formats.
            Dim lstbook As New ListViewItem(bk.bookingDate)
            lstbook.SubItems.Add(bk.BookingNumber)
            lstbook.SubItems.Add(bk.ShippingLine.name)
            lstbook.SubItems.Add(bk.client.name)
            lstbook.SubItems.Add(bk.BookingStatus)
            lstbook.SubItems.Add(bk.Vessel.name)
            lstbook.SubItems.Add(bk.ShippingLine.shippinglineid)
            lstbook.SubItems.Add(bk.Vessel.vesselid)
            lstbook.SubItems.Add(bk.Mainclient.name)
            lstbook.SubItems.Add(bk.BookingDetails)
            lstbook.SubItems.Add(bk.bookingid)
            lstbook.SubItems.Add(bk.client.clientnumber)
            lstbook.SubItems.Add(bk.Mainclient.clientnumber)
            lstbook.SubItems.Add(bk.Destination.portid)
            lstbook.SubItems.Add(bk.Destination.name)
            lstbook.SubItems.Add(bk.BookingCode)
            lstbook.SubItems.Add(bk.BookingCutOffDate)
            lstbook.SubItems.Add(bk.GateCloseDate)
            lstbook.SubItems.Add(bk.GateOpenDate)
            lstbook.SubItems.Add(bk.ETD)

            ' The Tag keeps the whole booking object with the row.
            lstbook.Tag = bk
            lvBookingResults.Items.Add(lstbook)
        Next
        ' Picks the singular wording only for exactly one row; zero rows show "0 Records Found".
        If ctr = 1 Then
            lblBookingResults.Text = CStr(1) + " Record Found"
        Else
            lblBookingResults.Text = CStr(ctr) + " Records Found"

        End If

        worker.Start()

        ' Exactly one result opens that booking for editing: the editors are filled, its
        ' containers are shown and the form switches to &Edit. With zero or several rows the
        ' editors are left as they were.
        If lvBookingResults.Items.Count = 1 Then

            For Each lst As ListViewItem In lvBookingResults.Items
                dtpDateBooked.Value = CDate(lst.Text)
                txtBookingNo.Text = lst.SubItems(1).Text
                cboShippingline.Text = lst.SubItems(2).Text
                ' The client is shown as name plus client number, e.g. a client numbered 42
                ' appears as "name [ 42 ]". Setting only the text does not by itself update clID.
                cboClient.Text = lst.SubItems(3).Text + " [ " + lst.SubItems(11).Text + " ]"
                cboStatus.Text = lst.SubItems(4).Text
                cboVessel.Text = lst.SubItems(5).Text
                txtDetails.Text = lst.SubItems(9).Text
                ' Column 10 holds the booking id as text; it is converted to Integer on
                ' assignment.
                BookID = lst.SubItems(10).Text
                cboDestination.Text = lst.SubItems(14).Text
                lblCompanyCode.Text = lst.SubItems(15).Text
                dtpBookingCutOff.Value = CDate(lst.SubItems(16).Text)
                dtpGateClose.Value = CDate(lst.SubItems(17).Text)
                dtpGateOpen.Value = CDate(lst.SubItems(18).Text)
                dtpETD.Value = CDate(lst.SubItems(19).Text)

            Next
            pnlContainers.Visible = True
            loadYardContainers()
            loadBookedContainers()
            btnDeleteShiplineBooking.Enabled = True
            pnlBookingmain.Enabled = False
            btnAddShiplineBooking.Text = "&Edit"
            btnExitShiplineBooking.Text = "&Cancel"
        End If
    End Sub

    ''' <summary>
    ''' Loads the selected row into the editors using fillMainList's column positions. With no
    ''' selection, SelectedItems(0) throws, and the empty Catch turns the click into a no-op.
    ''' </summary>
    Private Sub lvResults_Click(sender As Object, e As EventArgs) Handles lvBookingResults.Click
        Try
            Dim sf As ListViewItem = lvBookingResults.SelectedItems(0)


            ' If a CDate below throws partway through, the earlier fields have already changed,
            ' and the container lists and buttons are not refreshed.
            dtpDateBooked.Value = CDate(sf.Text)
            txtBookingNo.Text = sf.SubItems(1).Text
            cboShippingline.Text = sf.SubItems(2).Text
            cboClient.Text = sf.SubItems(3).Text + " [ " + sf.SubItems(11).Text + " ]"
            cboStatus.Text = sf.SubItems(4).Text
            cboVessel.Text = sf.SubItems(5).Text
            txtDetails.Text = sf.SubItems(9).Text
            BookID = sf.SubItems(10).Text
            cboDestination.Text = sf.SubItems(14).Text
            lblCompanyCode.Text = sf.SubItems(15).Text
            dtpBookingCutOff.Value = CDate(sf.SubItems(16).Text)
            dtpGateClose.Value = CDate(sf.SubItems(17).Text)
            dtpGateOpen.Value = CDate(sf.SubItems(18).Text)
            dtpETD.Value = CDate(sf.SubItems(19).Text)


            ' Opening a booking shows the container panel with the main client's yard containers
            ' and the containers already on this booking.
            pnlContainers.Visible = True
            loadYardContainers()
            loadBookedContainers()
            btnDeleteShiplineBooking.Enabled = True
            pnlBookingmain.Enabled = False
            btnAddShiplineBooking.Text = "&Edit"
            btnExitShiplineBooking.Text = "&Cancel"

        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' deletebooking returning 0 counts as failure; any other value counts as success. In both
    ''' cases the form returns to browse mode with an empty result list.
    ''' </summary>
    Private Sub DeleteBookingInfo()
        Dim NewBooking As New booking(0, Nothing, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
        NewBooking.bookingid = BookID
        If NewBooking.deletebooking = 0 Then
            lblBookingSaveResults.Text = "Delete Unsuccessful"
        Else
            lblBookingSaveResults.Text = "Delete Successful"
        End If

        lvBookingResults.Enabled = True
        BookingCleaner()
        pnlBookingmain.Enabled = False
        btnAddShiplineBooking.Text = "&Add"
        btnExitShiplineBooking.Text = "E&xit"
        btnDeleteShiplineBooking.Enabled = False
        lvBookingResults.Items.Clear()

    End Sub

    ''' <summary>
    ''' Resets the booking number, code, BookID and cached line id, and reloads the combos. clID,
    ''' mainClID, destinationID, the status, details and date pickers are not reset, so they carry
    ''' into the next add unless changed.
    ''' </summary>
    Private Sub BookingCleaner()
        txtBookingNo.Text = ""
        lblCompanyCode.Text = "."
        shipLineID = 0
        BookingLoadcombos()
        BookID = 0
        logID = 0
        veselID = 0

    End Sub


    ''' <summary>
    ''' The shipping line combo is filtered by the myuserid value; the client combo and port combo
    ''' are reloaded in full.
    ''' </summary>
    Private Sub BookingLoadcombos()

        cb.myshippinglines(cboShippingline, myuserid)
        cb.loadclients(cboClient)
        cb.loadports(cboDestination)
    End Sub

    ''' <summary>
    ''' The vessel combo lists only vessels for the shipping line in shipLineID, so it must run
    ''' after that id is set.
    ''' </summary>
    Private Sub loadvessel()
        Dim vsl As New loadsticombos
        vsl.loadvessels(cboVessel, shipLineID)
    End Sub

    ''' <summary>
    ''' Clears the current booking first, then caches the new main client id and lists that client's
    ''' bookings. A selected item that is not a client throws on the cast, and the empty Catch
    ''' leaves mainClID unchanged.
    ''' </summary>
    Private Sub cboMainClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboMainClient.SelectedIndexChanged
        Try
            BookingCleaner()
            mainClID = CType(cboMainClient.SelectedItem, client).clientid
            lnkRefreshList.Enabled = True


            LoadClientBookings()
            ' The client text defaults to the main client only when empty; clID is still set only
            ' by cboClient's own selection handler.
            If cboClient.Text = "" Then
                cboClient.Text = cboMainClient.Text
            End If


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Reloads the vessel list whenever the line changes, so the vessel choices match the line; a
    ''' failed cast keeps the old id and vessels.
    ''' </summary>
    Private Sub cboShippingline_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboShippingline.SelectedIndexChanged
        Try
            shipLineID = CType(cboShippingline.SelectedItem, shippingline).shippinglineid
            loadvessel()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub cboVessel_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboVessel.SelectedIndexChanged
        Try
            vesselID = CType(cboVessel.SelectedItem, vessel).vesselid
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Caches the client id; a failed cast leaves the previous clID in place.
    ''' </summary>
    Private Sub cboClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClient.SelectedIndexChanged
        Try
            clID = CType(cboClient.SelectedItem, client).clientid
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboMainClient_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboMainClient.SelectionChangeCommitted
        Try

        Catch ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Fills lvYardContainers from the same query as loadYardContainers but with a wider layout
    ''' (dates, overdue days, details). AddBookedContainer reads the narrower layout's positions, so
    ''' its indexes would point at other columns after this loader.
    ''' </summary>
    Sub loadYardContainers1()
        Try
            lvYardContainers.Items.Clear()
            Dim NewCont As New yardContainer(0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, New client(mainClID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), "", Nothing, Nothing)
            arrlst = NewCont.selectContainersForBooking
            For Each yrd As yardContainer In arrlst

                Dim lst As New ListViewItem(yrd.Yard.name)
                lst.SubItems.Add(yrd.Container.containerNumber)
                lst.SubItems.Add(yrd.Container.containerStatus)
                lst.SubItems.Add(CStr(yrd.DateIn))
                lst.SubItems.Add(CStr(yrd.ExpectedDateOut))
                ' Days between the expected out date and today, positive when that date has
                ' passed: expected three days ago gives 3, expected in two days gives -2.
                lst.SubItems.Add(CStr(DateDiff(DateInterval.Day, yrd.ExpectedDateOut, Now.Date)))
                lst.SubItems.Add(yrd.myClient.name)
                lst.SubItems.Add(CStr(yrd.myClient.clientid))
                lst.SubItems.Add(CStr(yrd.Container.shipmentcontainerid))
                lst.SubItems.Add(CStr(yrd.Yard.yardid))
                lst.SubItems.Add(CStr(yrd.yardContainerID))
                lst.SubItems.Add(yrd.YardContainerDetails)
                lst.SubItems.Add(CStr(yrd.LogBook.LogID))
                lst.SubItems.Add(yrd.Yard.ShippingAgent.name)
                lvYardContainers.Items.Add(lst)

            Next

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Lists the main client's containers that can be booked. Columns: 0 yard, 1 container, 2
    ''' status, 3 client id, 4 shipment container id, 5 yard id, 6 yard container id, 7 log id, 8
    ''' shipping agent; AddBookedContainer reads 4, 6, 7 and 8.
    ''' </summary>
    Sub loadYardContainers()
        Try
            lvYardContainers.Items.Clear()
            Dim NewCont As New yardContainer(0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, New client(mainClID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), "", Nothing, Nothing)
            arrlst = NewCont.selectContainersForBooking
            For Each yrd As yardContainer In arrlst

                Dim lst As New ListViewItem(yrd.Yard.name)
                lst.SubItems.Add(yrd.Container.containerNumber)
                lst.SubItems.Add(yrd.Container.containerStatus)
                lst.SubItems.Add(CStr(yrd.myClient.clientid))
                lst.SubItems.Add(CStr(yrd.Container.shipmentcontainerid))
                lst.SubItems.Add(CStr(yrd.Yard.yardid))
                lst.SubItems.Add(CStr(yrd.yardContainerID))
                lst.SubItems.Add(CStr(yrd.LogBook.LogID))
                lst.SubItems.Add(yrd.Yard.ShippingAgent.name)
                lvYardContainers.Items.Add(lst)

            Next

        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Lists the containers on booking BookID. Columns: 0 yard, 1 container, 2 permit, 3 status, 4
    ''' date in, 5 expected out, 6 overdue days, 7 client, 8 client id, 9 shipment container id, 10
    ''' yard id, 11 yard container id, 12 details, 13 log id. Removal reads 9, 11 and 13; the permit
    ''' routines read 9.
    ''' </summary>
    Sub loadBookedContainers()
        Try
            lvBookedContainers.Items.Clear()
            Dim NewCont As New yardContainer(0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing)
            arrlst = NewCont.selectYardContainersbyBookID(BookID)
            For Each yrd As yardContainer In arrlst

                Dim lst As New ListViewItem(yrd.Yard.name)
                lst.SubItems.Add(yrd.Container.containerNumber)
                ' The permit flag is shown as YES or NO text.
                If yrd.Container.ContainerPermit = True Then
                    lst.SubItems.Add("YES")
                Else
                    lst.SubItems.Add("NO")
                End If
                lst.SubItems.Add(yrd.Container.containerStatus)
                lst.SubItems.Add(CStr(yrd.DateIn))
                lst.SubItems.Add(CStr(yrd.ExpectedDateOut))
                lst.SubItems.Add(CStr(DateDiff(DateInterval.Day, yrd.ExpectedDateOut, Now.Date)))
                lst.SubItems.Add(yrd.myClient.name)
                lst.SubItems.Add(CStr(yrd.myClient.clientid))
                lst.SubItems.Add(CStr(yrd.Container.shipmentcontainerid))
                lst.SubItems.Add(CStr(yrd.Yard.yardid))
                lst.SubItems.Add(CStr(yrd.yardContainerID))
                lst.SubItems.Add(yrd.YardContainerDetails)
                lst.SubItems.Add(CStr(yrd.LogBook.LogID))
                lvBookedContainers.Items.Add(lst)

            Next

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' A container booked here moves from the yard list to the booked list, so both are reloaded
    ''' after success.
    ''' </summary>
    Private Sub btnAddBookedContainer_Click(sender As Object, e As EventArgs) Handles btnAddBookedContainer.Click
        If AddBookedContainer() Then
            loadBookedContainers()
            loadYardContainers()

        End If
    End Sub

    ''' <summary>
    ''' Attaches every checked yard container to BookID, one call per row, reusing one object. It
    ''' stops and returns False at the first failed call, leaving earlier rows attached. Cancel or
    ''' an exception, such as a non-numeric id column, also returns False.
    ''' </summary>
    Private Function AddBookedContainer() As Boolean

        Try
            Dim NewBookedCont As New yardContainer(0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing)
            NewBookedCont.myClient = New client(clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
            If MsgBox("Please confirm Container", vbOKCancel + vbInformation, "Confirm") = vbOK Then
                Dim ctr As Integer = 0
                ' The inner For Each walks every checked row while ctr indexes the same
                ' collection, so one pass leaves ctr equal to the count and the Loop Until ends.
                ' With nothing checked, ctr 0 equals count 0 and the function returns True without
                ' saving.
                Do
                    For Each it As ListViewItem In lvYardContainers.CheckedItems
                        With NewBookedCont

                            ' Column 4 of the yard list holds the shipment container id; column 7
                            ' below is the log id and column 6 the yard container id.
                            .Container = New shipmentcontainer(CInt(lvYardContainers.CheckedItems(ctr).SubItems(4).Text), Nothing, "", "", 0, Nothing, "", "", 0, Nothing, Nothing, Nothing, False, 0, Nothing)
                            .LogBook = New LogBook(CInt(lvYardContainers.CheckedItems(ctr).SubItems(7).Text), Nothing, Nothing, #12:00:00 AM#, Nothing, #12:00:00 AM#, Nothing, Nothing, Nothing, "", "", Nothing, True, "", 0, "", False, Nothing, 0, 0, 0, "", 1, Nothing)
                            .yardContainerID = CInt(lvYardContainers.CheckedItems(ctr).SubItems(6).Text)

                            ' The yard carries only the shipping agent name from column 8; its id
                            ' is left at zero.
                            .Yard = New yard(0, "", New shippingagent(0, lvYardContainers.CheckedItems(ctr).SubItems(8).Text, "", "", "", "", "", "", ""), "", False)
                            If NewBookedCont.EditYardBookedContainer(BookID) Then
                                lblBookingSaveResults.Text = "Save Successful"
                                worker.Start()

                            Else
                                lblBookingSaveResults.Text = "Save Unsuccessful"
                                worker.Start()
                                Return False
                            End If
                        End With
                        ctr = ctr + 1
                    Next

                Loop Until ctr = lvYardContainers.CheckedItems.Count
                Return True
            End If
        Catch ex As Exception
            Return False

        End Try

        Return False

    End Function
    ''' <summary>
    ''' Removes each checked booked container from BookID, sending contStatus as the container
    ''' status. It has the same stop-at-first-failure, cancel and exception results as
    ''' AddBookedContainer.
    ''' </summary>
    Private Function RemoveBookedContainer() As Boolean

        Try
            Dim NewBookedCont As New yardContainer(0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing)
            NewBookedCont.myClient = New client(clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
            If MsgBox("Please confirm Container Removal", vbOKCancel + vbInformation, "Confirm") = vbOK Then
                Dim ctr As Integer = 0
                Do
                    For Each it As ListViewItem In lvBookedContainers.CheckedItems
                        With NewBookedCont

                            ' Booked-list positions: 9 is the shipment container id, 13 below the
                            ' log id and 11 the yard container id.
                            .Container = New shipmentcontainer(CInt(lvBookedContainers.CheckedItems(ctr).SubItems(9).Text), Nothing, "", "", 0, Nothing, "", contStatus, 0, Nothing, Nothing, Nothing, False, 0, Nothing)
                            .LogBook = New LogBook(CInt(lvBookedContainers.CheckedItems(ctr).SubItems(13).Text), Nothing, Nothing, #12:00:00 AM#, Nothing, #12:00:00 AM#, Nothing, Nothing, Nothing, "", "", Nothing, True, "", 0, "", False, Nothing, 0, 0, 0, "", 1, Nothing)
                            .yardContainerID = CInt(lvBookedContainers.CheckedItems(ctr).SubItems(11).Text)


                            If NewBookedCont.RemoveYardBookedContainer(BookID) Then
                                lblBookingSaveResults.Text = "Removal Successful"
                                worker.Start()

                            Else
                                lblBookingSaveResults.Text = "Removal Unsuccessful"
                                worker.Start()
                                Return False
                            End If
                        End With
                        ctr = ctr + 1
                    Next

                Loop Until ctr = lvBookedContainers.CheckedItems.Count
                Return True
            End If
        Catch ex As Exception
            Return False

        End Try

        Return False

    End Function

    ''' <summary>
    ''' KeyUp fires after the arrow key has moved the selection, so reusing the click handler loads
    ''' the newly selected row.
    ''' </summary>
    Private Sub lvResults_KeyUp(sender As Object, e As KeyEventArgs) Handles lvBookingResults.KeyUp
        Try
            If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
                Me.lvResults_Click(sender, e)
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Removal that marks the container status FULL.
    ''' </summary>
    Private Sub RemoveContainerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RemoveContainerToolStripMenuItem.Click
        contStatus = "FULL"
        If RemoveBookedContainer() Then
            loadBookedContainers()
            loadYardContainers()

        End If
    End Sub

    ''' <summary>
    ''' Removal that marks the container status SHORT SHIPPED.
    ''' </summary>
    Private Sub ShortShippedContainerToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ShortShippedContainerToolStripMenuItem.Click
        contStatus = "SHORT SHIPPED"
        If RemoveBookedContainer() Then
            loadBookedContainers()
            loadYardContainers()

        End If
    End Sub

    ''' <summary>
    ''' Shows pending bookings from every client, not just the selected main client.
    ''' </summary>
    Private Sub lnkRefreshList_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkRefreshList.LinkClicked
        loadPendingBookings()
    End Sub

    ''' <summary>
    ''' After the dialog closes, the combo is reloaded so a newly added line can be picked.
    ''' </summary>
    Private Sub btnNewShippingLine_Click(sender As Object, e As EventArgs) Handles btnNewShippingLine.Click
        AddShippingLine.ShowDialog()
        cb.myshippinglines(cboShippingline, myuserid)
    End Sub

    Private Sub btnNewVessel_Click(sender As Object, e As EventArgs) Handles btnNewVessel.Click
        AddVessel.ShowDialog()
        ' Vessels are reloaded for the current line only, so a vessel added for another line will
        ' not appear.
        cb.loadvessels(cboVessel, shipLineID)
    End Sub

    Private Sub btnNewCustomer_Click(sender As Object, e As EventArgs) Handles btnNewCustomer.Click
        AddClients.ShowDialog()
        cb.loadclients(cboClient)
    End Sub

    Private Sub lnkYardContainers_Click(sender As Object, e As EventArgs) Handles lnkYardContainers.Click
        UIYardContainers.ShowDialog()

    End Sub

    Private Sub btnDestination_Click(sender As Object, e As EventArgs) Handles btnDestination.Click
        AddPort.ShowDialog()
        cb.loadports(cboDestination)
    End Sub

    Private Sub cboDestination_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDestination.SelectedIndexChanged
        Try
            destinationID = CType(cboDestination.SelectedItem, port).portid
        Catch ex As Exception

        End Try

    End Sub

    Private Sub PrintListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PrintListToolStripMenuItem.Click
        ' Opens the container report for the open booking; with no booking open, BookID is zero.
        Dim ShippingBookingList As New UIBookingContainersRpt(BookID)
        ShippingBookingList.ShowDialog()


    End Sub

    ''' <summary>
    ''' The booked list is reloaded whatever the result, so the permit column reflects what was
    ''' stored; exceptions are discarded.
    ''' </summary>
    Private Sub lnkContainerPermitTaken_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkContainerPermitTaken.LinkClicked
        Try
            AddContainerPermit()
            Me.loadBookedContainers()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub lnkRemoveContainerPermit_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkRemoveContainerPermit.LinkClicked
        Try
            RemoveContainerPermit()
            Me.loadBookedContainers()

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Registers a permit for each checked booked container by its shipment container id in column
    ''' 9. It stops at the first failure with False and returns True when all calls succeed or
    ''' nothing is checked.
    ''' </summary>
    Private Function AddContainerPermit() As Boolean

        Try
            Dim NewCont As New shipmentcontainer(0, Nothing, "", "", 0, Nothing, "", "", 0, Nothing, Nothing, Nothing, False, 0, Nothing)
            If MsgBox("Please confirm Container Permit", vbOKCancel + vbInformation, "Confirm") = vbOK Then
                Dim ctr As Integer = 0
                Do
                    For Each it As ListViewItem In lvBookedContainers.CheckedItems
                        With NewCont

                            .shipmentcontainerid = CInt(lvBookedContainers.CheckedItems(ctr).SubItems(9).Text)

                            If NewCont.AddContainerPermit Then
                                lblBookingSaveResults.Text = "Permits registered Successful"
                                worker.Start()

                            Else
                                lblBookingSaveResults.Text = "Permit not registered"
                                worker.Start()
                                Return False
                            End If
                        End With
                        ctr = ctr + 1
                    Next

                Loop Until ctr = lvBookedContainers.CheckedItems.Count
                Return True
            End If
        Catch ex As Exception
            Return False

        End Try

        Return False

    End Function

    ''' <summary>
    ''' Clears the permit on each checked booked container, with the same column, loop and failure
    ''' handling as AddContainerPermit.
    ''' </summary>
    Private Function RemoveContainerPermit() As Boolean

        Try
            Dim NewCont As New shipmentcontainer(0, Nothing, "", "", 0, Nothing, "", "", 0, Nothing, Nothing, Nothing, False, 0, Nothing)
            If MsgBox("Please confirm Container Permit Removal", vbOKCancel + vbInformation, "Confirm") = vbOK Then
                Dim ctr As Integer = 0
                Do
                    For Each it As ListViewItem In lvBookedContainers.CheckedItems
                        With NewCont

                            .shipmentcontainerid = CInt(lvBookedContainers.CheckedItems(ctr).SubItems(9).Text)

                            If NewCont.RemoveContainerPermit Then
                                lblBookingSaveResults.Text = "Permit unregistered Successful"
                                worker.Start()

                            Else
                                lblBookingSaveResults.Text = "Permit not unregistered"
                                worker.Start()
                                Return False
                            End If
                        End With
                        ctr = ctr + 1
                    Next

                Loop Until ctr = lvBookedContainers.CheckedItems.Count
                Return True
            End If
        Catch ex As Exception
            Return False

        End Try

        Return False

    End Function

    ''' <summary>
    ''' Deletes BookID after a Yes. Only a return of exactly 1 shows "Deleted"; any other value
    ''' shows nothing, and the result list and editors are not refreshed here.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDeleteShiplineBooking.Click
        If MsgBox("Are you sure you want to delete this Booking?", vbYesNo + vbQuestion) = vbYes Then
            Dim NewBooking As New booking(BookID, Nothing, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)
            If NewBooking.deleteShipmentbooking = 1 Then
                MsgBox("Deleted")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Uses whatever contStatus was set last, which is empty until one of the context-menu removals
    ''' has run.
    ''' </summary>
    Private Sub btnRemove_Click(sender As Object, e As EventArgs) Handles btnRemove.Click
        If RemoveBookedContainer() Then
            loadBookedContainers()
            loadYardContainers()

        End If
    End Sub
End Class
