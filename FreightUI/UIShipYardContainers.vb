' Windows form that lists yard containers and lets the user filter them by client or number, edit
' a container's status and details, remove empty ones, attach a BL number and open related
' dialogs. Each query fills arrlst, and fill_list turns every result into a list row whose
' trailing columns hold the record's IDs as text. Clicking a row copies those IDs into the form's
' fields. The update, delete, BL and vehicle handlers then build objects that carry just those IDs
' and pass them on, so a row should be clicked before those actions run.
Imports LansaVex
Public Class UIShipYardContainers
    Dim arrlst As New ArrayList
    ''' <summary>
    ''' IDs of the row last clicked, filled by lvResults_Click and read by the action handlers;
    ''' clientID can also come from the constructor or the customer combo, and the others stay zero
    ''' until a row is clicked.
    ''' </summary>
    Dim containerID, yardID, containerYardID, clientID, LogID, bookID As Integer
    ''' <summary>
    ''' Set only by the two-argument constructor and sent with the ocean master in
    ''' btnSaveBLContainers_Click; zero when the form opens through the parameterless constructor.
    ''' </summary>
    Dim OceanID As Integer = 0
    Dim omID As Integer = 0
    Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Opens the form for one ocean master and client, showing the save-BL button and hiding both
    ''' panels.
    ''' </summary>
    Public Sub New(ByVal MasterID As Integer, ByVal clID As Integer)
        InitializeComponent()
        clientID = clID
        OceanID = MasterID
        Me.btnSaveBLContainers.Visible = True
        Me.btnSaveBLContainers.Enabled = True
        Me.pnl1.Visible = False
        Me.pnl2.Visible = False
    End Sub
    Private Sub UIYardContainers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The customer combo is filled before the first full load of the list.
        loadClients()
        loadAll()
    End Sub
    Private Sub loadClients()
        Dim sc As New loadsticombos
        sc.loadclients(Me.cboCustomers)
    End Sub
    ''' <summary>
    ''' Exceptions are caught and shown in a message, so on failure the list may stay cleared or
    ''' partly filled.
    ''' </summary>
    Public Sub loadAll()
        Try
            Me.lvResults.Items.Clear()
            ' A yardContainer with default values serves only to run the query; its result
            ' replaces arrlst wholesale.
            Dim yc As New yardContainer(0, 0D, Date.MinValue, Nothing, Nothing, Nothing, Date.MinValue, Date.MinValue, Nothing, Nothing, "", Nothing, Nothing)
            arrlst = yc.selectShipYardContainers()
            fill_list()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)

        End Try
    End Sub
    Public Sub loadByClients()
        Try
            Me.lvResults.Items.Clear()
            ' The client object carries Me.clientID, which the customer combo sets just before
            ' this runs.
            Dim yc As New yardContainer(0, 0D, Date.MinValue, Nothing, Nothing, Nothing, Date.MinValue, Date.MinValue, Nothing, New client(Me.clientID, "", "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D), "", Nothing, Nothing)
            arrlst = yc.selectShipYardContainersByClientID()
            fill_list()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)

        End Try
    End Sub
    Public Sub loadByNumber()
        Try
            Me.lvResults.Items.Clear()
            Dim yc As New yardContainer(0, 0D, Date.MinValue, Nothing, Nothing, Nothing, Date.MinValue, Date.MinValue, Nothing, Nothing, "", Nothing, Nothing)
            ' The number box text goes to the query unchanged, including when it is empty.
            arrlst = yc.selectShipYardContainersbyNumber(txtNumber.Text)
            fill_list()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)

        End Try
    End Sub
    ''' <summary>
    ''' Column order matters: the item text is the yard name (index 0), display columns fill 1 to 8,
    ''' and IDs and details fill 9 to 15; lvResults_Click reads those indexes directly, so adding or
    ''' moving a column here needs the same change there.
    ''' </summary>
    Private Sub fill_list()
        If arrlst Is Nothing Then Exit Sub
        For Each yc As yardContainer In arrlst
            Dim lvi As New ListViewItem(yc.Yard.name)
            lvi.SubItems.Add(yc.Container.containerNumber)
            lvi.SubItems.Add(yc.Container.containerStatus)
            lvi.SubItems.Add(yc.DateIn)
            lvi.SubItems.Add(yc.ExpectedDateOut)
            ' Day count from the expected out date to today: three days past expected out shows 3,
            ' two days before it shows -2.
            lvi.SubItems.Add(DateDiff(DateInterval.Day, CType(yc.ExpectedDateOut, Date), Now.Date))
            ' Shows the yard client with the booking's client in parentheses, e.g. "A ( B )".
            lvi.SubItems.Add(yc.myClient.name & " ( " & yc.Booking.client.name & " )")
            lvi.SubItems.Add(yc.Booking.BookingNumber)
            lvi.SubItems.Add(yc.ExportPermit.DeclarationNumber)

            ' IDs are stored as text so the click handler can parse them back with CInt.
            lvi.SubItems.Add(CStr(yc.myClient.clientid))
            lvi.SubItems.Add(CStr(yc.Container.shipmentcontainerid))
            lvi.SubItems.Add(CStr(yc.Yard.yardid))
            lvi.SubItems.Add(CStr(yc.yardContainerID))
            lvi.SubItems.Add(yc.YardContainerDetails)
            lvi.SubItems.Add(CStr(yc.LogBook.LogID))
            lvi.SubItems.Add(CStr(yc.Booking.bookingid))
            Me.lvResults.Items.Add(lvi)
        Next
    End Sub
    ''' <summary>
    ''' Status as it was when the row was clicked; only lvResults_Click writes it.
    ''' </summary>
    Dim lastStatus As String = ""

    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Me.lnkBL.Visible = True
        ' Reads the first selected row, so a row must already be selected when the click arrives.
        With Me.lvResults.SelectedItems(0)
            txtDetails.Text = .SubItems(13).Text
            ' The text is converted implicitly to the Integer field.
            containerYardID = .SubItems(12).Text
            Me.cboContainerStatus.Text = .SubItems(2).Text
            yardID = CInt(.SubItems(11).Text)
            containerID = CInt(.SubItems(10).Text)
            clientID = CInt(.SubItems(9).Text)
            LogID = CInt(.SubItems(14).Text)
            bookID = CInt(.SubItems(15).Text)
            lastStatus = .SubItems(2).Text
        End With
        Me.cboContainerStatus.Enabled = True
        btnUpdateDetails.Enabled = True
        ' The caption change switches btnExit from closing the form to resetting the edit state.
        btnExit.Text = "&Cancel"
        btnVehicles.Enabled = True
        btnExit.Enabled = True
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Try
            ' Branches on the caption: "E&xit" closes the form, and any other caption re-enables
            ' the panel and list, disables editing and restores the caption.
            Select Case Me.btnExit.Text = "E&xit"
                Case True
                    Me.Close()
                Case False
                    pnlmain.Enabled = True
                    btnUpdateDetails.Enabled = False
                    btnExit.Text = "E&xit"
                    cboContainerStatus.Enabled = False
                    lvResults.Enabled = True
            End Select
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnUpdateDetails_Click(sender As Object, e As EventArgs) Handles btnUpdateDetails.Click

        Try
            ' Only the IDs from the clicked row, the combo status and the details text are filled
            ' in before the edit is sent.
            Dim yc As New yardContainer(0, 0D, Date.MinValue, Nothing, Nothing, Nothing, Date.MinValue, Date.MinValue, Nothing, Nothing, "", Nothing, Nothing)

            yc.Container = New shipmentcontainer(containerID, Nothing, "", "", 0D, Nothing, "", cboContainerStatus.Text, 0D, Nothing, Nothing, Nothing, False, 0, Nothing)

            yc.yardContainerID = containerYardID
            yc.YardContainerDetails = txtDetails.Text
            yc.myClient = New client(clientID, "", "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D)
            yc.editShipYardContainer()
            ' Reloads every container, not only the current client's, so a client filter is
            ' dropped after saving.
            loadAll()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)

        End Try
    End Sub
    Private Sub cmnuDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuDelete.Click

        Try
            ' Removal runs only when the status text is EMPTY in any letter case; otherwise the
            ' menu click does nothing and shows no message.
            If Me.cboContainerStatus.Text.ToLower() = "EMPTY".ToLower Then

                If MsgBox("Are you sure you want to remove this container", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                    Dim yc As New yardContainer(0, 0D, Date.MinValue, Nothing, Nothing, Nothing, Date.MinValue, Date.MinValue, Nothing, Nothing, "", Nothing, Nothing)
                    yc.yardContainerID = containerYardID
                    yc.Yard = New yard(yardID, "", Nothing, "", False)
                    yc.myClient = New client(clientID, "", "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D)
                    ' The list is reloaded only when the delete returns exactly 1.
                    If yc.deleteYardContainer = 1 Then
                        loadAll()
                    End If

                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)

        End Try
    End Sub


    Private Sub cboCustomers_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCustomers.SelectedIndexChanged
        Dim c As client

        btnUpdateDetails.Enabled = False
        ' The selected item must be a client object; its ID replaces clientID and the list is
        ' filtered by it.
        c = CType(cboCustomers.SelectedItem, client)
        clientID = c.clientid
        loadByClients()
    End Sub
    Private Sub btnVehicles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVehicles.Click
        ' Passes the IDs of the last clicked row, with 0 and an empty string for the last two
        ' arguments.
        Dim uitv As UITransportVehicles = New UITransportVehicles(LogID, yardID, clientID, containerID, bookID, 0, "")
        uitv.ShowDialog()
        uitv.Dispose()
    End Sub

    Private Sub cboContainerStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboContainerStatus.SelectedIndexChanged

    End Sub

    Private Sub lnkTerminalContainers_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkTerminalContainers.LinkClicked
        ' Shows the default instance of the terminal containers form modally.
        UITerminalContainers.ShowDialog()
    End Sub

    Private Sub lnkRefresh_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRefresh.LinkClicked
        loadAll()

    End Sub

    Private Sub lnkBL_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkBL.LinkClicked
        Try

            ' An empty BL number stops here with a prompt; the container number box text is sent
            ' along with the BL number.
            If txtBLNo.Text = "" Then
                MsgBox("Please enter BL Number")
            Else
                Dim tc As terminalContainer = New terminalContainer(0, 0D, Date.MinValue, Nothing, Nothing, Nothing, Date.MinValue, Date.MinValue, Nothing, Nothing, "", Nothing)
                tc.Booking = New booking(bookID, Nothing, 0D, 0D, Nothing, Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, "", Nothing, "", "", Nothing, Nothing, Date.MinValue, Date.MinValue, Date.MinValue, Date.MinValue)
                tc.myClient = New client(clientID, "", "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", Date.MinValue, 0D)
                tc.User = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
                tc.Container = New shipmentcontainer(containerID, Nothing, "", "", 0D, Nothing, "", "", 0D, Nothing, Nothing, Nothing, False, 0, Nothing)
                tc.LogBook = New LogBook(LogID, Nothing, Nothing, Date.MinValue, Nothing, Date.MinValue, Nothing, Nothing, Nothing, "", "", Nothing, True, "", 0D, "", False, Nothing, 0D, 0D, 0D, "", 1, Nothing)

                ' The Boolean result picks the message; exceptions in this handler are caught
                ' without any message.
                If tc.AddContainerBL(txtBLNo.Text, txtNumber.Text) Then
                    MsgBox("Done")
                Else
                    MsgBox("Error")
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnSaveBLContainers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveBLContainers.Click
        ' Only OK continues, and Cancel leaves without a call; this handler itself does not check
        ' container statuses.
        If MsgBox("Only LOADED Containers will be added, please make sure the status for each container is LOADED", MsgBoxStyle.Information + MsgBoxStyle.OkCancel, "Confirm") = MsgBoxResult.Ok Then
            ' Carries OceanID inside an OceanMaster, plus the LogBook and booking of the last
            ' clicked row, in one shipmentcontainer.
            Dim oc As shipmentcontainer = New shipmentcontainer(0, New OceanMaster(OceanID, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), "", "", 0D, Nothing, "", "", 0D, Nothing, New LogBook(LogID, Nothing, Nothing, Date.MinValue, Nothing, Date.MinValue, Nothing, Nothing, Nothing, "", "", Nothing, True, "", 0D, "", False, Nothing, 0D, 0D, 0D, "", 1, Nothing), New booking(bookID, Nothing, 0D, 0D, Nothing, Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, "", Nothing, "", "", Nothing, Nothing, Date.MinValue, Date.MinValue, Date.MinValue, Date.MinValue), False, 0, Nothing)

            ' A success message appears only on a True result; a False result shows nothing.
            If oc.AddTerminalBLContainers Then
                MessageBox.Show("Containers Added", "BL Containers")
            End If
        End If
    End Sub

    Private Sub cboContainerStatus_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboContainerStatus.SelectionChangeCommitted
        ' The text must match "FULL" exactly, unlike the case-insensitive EMPTY check; the dialog
        ' opens for the current client and the full list reloads after it closes.
        If cboContainerStatus.Text = "FULL" Then
            Dim uitloading As UITransportContainers = New UITransportContainers(clientID)
            uitloading.ShowDialog()
            loadAll()
        End If
    End Sub
End Class
