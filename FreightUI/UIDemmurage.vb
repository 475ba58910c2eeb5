' Records demurrage payments against shipments and sets a shipment's cleared date. The upper list
' shows shipment rows, loaded all at once, by house BL, by client or by ETA month. Clicking a
' shipment row copies its shipment, client and shipping-line IDs into form fields and loads that
' shipment's payment rows into the lower list. Clicking a payment row fills the entry controls and
' keeps its ID for the next save. Saving, the free-days edit, tracking and the cleared-date update
' all read these fields, so a shipment row has to be clicked first. A timer clears the status
' label after each save.
Imports LansaVex

Public Class UIDemmurage
    ''' <summary>
    ''' Client of the last clicked shipment row, used with ShippingLineID when free days are edited;
    ''' cleaner sets it back to 0.
    ''' </summary>
    Dim clientID As Integer = 0
    Dim myUser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    ''' <summary>
    ''' Zero means no payment row is chosen. Only a click on a payment row sets it; cleaner and a
    ''' shipment click reset it.
    ''' </summary>
    Dim demurrageID As Integer = 0
    Dim campaignuserID As Integer = 0
    ''' <summary>
    ''' Used at load to fill the client filter combo.
    ''' </summary>
    Dim cb As New loadsticombos
    Dim contactID As Integer
    Dim DeptId As Integer
    ''' <summary>
    ''' Shipment of the last clicked row. While it is 0, fillDemurrageDetails skips its query, and
    ''' saves, tracking and the cleared-date update use 0.
    ''' </summary>
    Dim NorrarixID As Integer
    ''' <summary>
    ''' Empty unless the second constructor sets it; Load then lists only this BL instead of every
    ''' shipment.
    ''' </summary>
    Dim HouseBL As String = ""
    ''' <summary>
    ''' Taken from the clicked shipment's ocean master and sent with clientID when free days change.
    ''' </summary>
    Dim ShippingLineID As Integer
    ''' <summary>
    ''' Overwritten with the edited cell value before it is sent in a free-days update.
    ''' </summary>
    Dim Freedays As Integer = 7
    ''' <summary>
    ''' Client picked in the filter combo, kept apart from clientID, which follows the clicked
    ''' shipment row.
    ''' </summary>
    Dim clID As Integer

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' Opens the form on one house BL; the value is only read in Load.
    ''' </summary>
    Public Sub New(ByVal hsebl As String)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        HouseBL = hsebl
    End Sub
    ''' <summary>
    ''' myerrors only shows error icons. saveinfo makes its own check, on the delay reason alone, so
    ''' an empty type still saves.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        myerrors()
        saveinfo()
    End Sub

    Private Sub saveinfo()
        Try
            ' With no delay reason the save stops silently: the label is not changed and the timer
            ' is not started.
            If cboDelayReason.Text = "" Then
                Exit Sub
            End If
            Dim demurragedetails As New demurrageinfo(0, "", "", 0D, Nothing, Date.MinValue, Nothing, 0D, 0D, "", "", Nothing)
            With demurragedetails
                .ReasonForDelay = cboDelayReason.Text
                ' The payment is tied to the shipment through NorrarixID from the last clicked
                ' shipment row.
                .Norrarix = New norrarix(NorrarixID, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
                .Type = cboType.Text
                ' The payment is stamped with the current user's ID.
                .user = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
                ' The masked texts are converted implicitly to the numeric properties. If a
                ' conversion throws, the Catch ends the save and shows the error.
                .AmountPaid = txtDemurrageCost.Text
                .AmountPaidByCompany = txtAmountPaidByCompany.Text
                .AmountPaidByConsignee = txtAmountPaidByConsignee.Text
                .DatePaid = dtpContactDate.Value
                .DemurrageRemarks = txtRemarks.Text

                ' This is 0 after cleaner or a shipment click. Otherwise it holds the detail row
                ' last clicked.
                .DemurrageID = demurrageID
                ' The free-days text is passed with the save, and the Boolean result chooses the
                ' label text.
                If (.adddemurrageinfo(txtDemurrageFreeDays.Text)) Then
                    lblSaveResults.Text = "Save Successful"
                    ' cleaner runs before fillDemurrageDetails. If the BL then has exactly one
                    ' detail row, that row is reloaded into the form, but demurrageID stays 0.
                    cleaner()
                    loadDemurrageReasons()
                    fillDemurrageDetails()
                Else
                    lblSaveResults.Text = "Not Saved"
                End If
                ' Started on both outcomes. worker_Tick clears the label and stops the timer. An
                ' exception skips this line and shows a message box instead.
                worker.Start()
            End With
        Catch ex As Exception
            MsgBox("Not Saved: " & ex.Message)
        End Try
    End Sub

    Private Sub deleteInfo()
        Try
            Dim demurragedetails As New demurrageinfo(0, "", "", 0D, Nothing, Date.MinValue, Nothing, 0D, 0D, "", "", Nothing)
            demurragedetails.DemurrageID = demurrageID
            If demurragedetails.delete = 0 Then
                lblSaveResults.Text = "Delete Unsuccessful"
            Else
                lblSaveResults.Text = "Delete Successful"
            End If
            worker.Start()
            cleaner()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add New Campaign"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Resets the client, payment ID, remarks, date and reason. NorrarixID, ShippingLineID, the
    ''' amount boxes and the type are left as they are, so the form still points at the same
    ''' shipment.
    ''' </summary>
    Private Sub cleaner()
        Try
            clientID = 0
            txtRemarks.Text = ""
            ' Today with no time part, the same upper limit dtpContactDate_CloseUp applies.
            dtpContactDate.Value = Now.Date
            cboDelayReason.Text = ""
            demurrageID = 0
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Passing an empty string to SetError removes an earlier error icon, so fixed fields stop
    ''' being flagged.
    ''' </summary>
    Private Sub myerrors()
        If cboType.Text = "" Then
            ErrorProvider1.SetError(cboType, "Please Type")
        Else
            ErrorProvider1.SetError(cboType, "")
        End If
        If cboDelayReason.Text = "" Then
            ErrorProvider1.SetError(cboDelayReason, "Please enter Delay Reason")
        Else
            ErrorProvider1.SetError(cboDelayReason, "")
        End If
    End Sub

    ''' <summary>
    ''' One-shot: the label clears once and the timer stops until the next save starts it again.
    ''' </summary>
    Private Sub worker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        worker.Stop()
    End Sub

    ''' <summary>
    ''' The caption decides the action: "E&amp;xit" closes the form, and any other caption resets
    ''' the form and puts the default captions back.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Select Case btnExit.Text
            Case "E&xit"
                Me.Close()
            Case Else
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add New Campaign"
                btnExit.Text = "E&xit"
                btnDelete.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' The client combo is filled first. An empty HouseBL loads every demurrage shipment; a set one
    ''' loads only that BL. Type defaults to DEMURRAGE before the reasons are loaded.
    ''' </summary>
    Private Sub UIMarketing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cb.loadclients(cboHseBL)
        If HouseBL = "" Then
            loadCampaigns()
        Else
            LoadDemurragesByHouseBL()
        End If
        cboType.Text = "DEMURRAGE"

        loadDemurrageReasons()
    End Sub


    ''' <summary>
    ''' Loads every demurrage shipment. The count label is taken from the list after binding. A
    ''' failure is swallowed and leaves the previous rows.
    ''' </summary>
    Private Sub loadCampaigns()
        Try
            Dim demurragePkg As New package(0, Nothing, Nothing, "", "", "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
            Dim lstDemurrages As New ArrayList
            lstDemurrages = demurragePkg.selectDemurrageShipment()
            lvExaminationPending.SetObjects(lstDemurrages)
            lblNoOfCampaigns.Text = lvExaminationPending.Items.Count & " BLs"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same as loadCampaigns but filtered by clID from the client combo.
    ''' </summary>
    Private Sub loadDemurragesByClientID()
        Try
            Dim demurragePkg As New package(0, Nothing, Nothing, "", "", "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
            Dim lstDemurrages As New ArrayList
            lstDemurrages = demurragePkg.selectDemurrageShipment(clID)
            lvExaminationPending.SetObjects(lstDemurrages)
            lblNoOfCampaigns.Text = lvExaminationPending.Items.Count & " BLs"
        Catch ex As Exception

        End Try
    End Sub

    Private Sub loadDemurrageReasons()
        Try
            ' This local loader hides the field of the same name and is made fresh for each call.
            Dim cb As New loadsticombos
            cb.loadDemurrageReasons(cboDelayReason)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LoadAllListsByDaysInPortByDate()
        Try
            Dim FirstDayOfETAmonth As DateTime
            Dim NoofDays As Integer
            Dim LastDayOfEtAMonth As DateTime

            FirstDayOfETAmonth = New Date(dtpETAMonth.Value.Year, dtpETAMonth.Value.Month, 1)
            NoofDays = Date.DaysInMonth(dtpETAMonth.Value.Year, dtpETAMonth.Value.Month)
            LastDayOfEtAMonth = New Date(dtpETAMonth.Value.Year, dtpETAMonth.Value.Month, NoofDays)

            Dim demurragePkg As New package(0, Nothing, Nothing, "", "", "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
            Dim lstDemurrages As ArrayList
            lstDemurrages = demurragePkg.selectDemurrageShipmentByETAMonth(FirstDayOfETAmonth, LastDayOfEtAMonth)
            lvExaminationPending.SetObjects(lstDemurrages)
            lblNoOfCampaigns.Text = lvExaminationPending.Items.Count & " BLs"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Searches by the text typed in txtBL. The count label is not updated here, and with no Try an
    ''' error goes up to the caller.
    ''' </summary>
    Private Sub LoadAllListsByHouseBL()
        Dim demurragePkg As New package(0, Nothing, Nothing, "", "", "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
        Dim lstDemurrages As ArrayList
        lstDemurrages = demurragePkg.selectDemurrageShipmentByBL(txtBL.Text)
        lvExaminationPending.SetObjects(lstDemurrages)
    End Sub

    ''' <summary>
    ''' Used only at load when the form is opened on one BL.
    ''' </summary>
    Private Sub LoadDemurragesByHouseBL()
        Dim demurragePkg As New package(0, Nothing, Nothing, "", "", "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
        Dim lstDemurrages As ArrayList
        lstDemurrages = demurragePkg.selectDemurrageShipmentByBL(HouseBL)
        lvExaminationPending.SetObjects(lstDemurrages)
    End Sub

    Private Sub btnNewClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim NewClient As New AddClients
        NewClient.ShowDialog()
        loadAllClients()

        cboType.Text = NewBillofLading
        NewBillofLading = ""

    End Sub
    Private Sub loadAllClients()
        Dim cb As New loadsticombos
        cb.loadAllclients(cboType)
    End Sub

    Private Sub loadClient()
        Dim cb As New loadsticombos
        cb.loadClientByID(cboType, clientID)
    End Sub

    ''' <summary>
    ''' Fills the payment list for the current shipment and, when there is exactly one payment,
    ''' copies it into the form. If NorrarixID is 0 the list is not queried again and keeps whatever
    ''' rows it had.
    ''' </summary>
    Private Sub fillDemurrageDetails()
        Try
            ' The query object carries only NorrarixID as its shipment; the other arguments are
            ' empty values.
            Dim demurragedetails As New demurrageinfo(0, "", "", 0D, New norrarix(NorrarixID, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing), Date.MinValue, Nothing, 0D, 0D, "", "", Nothing)
            Dim lstdemurrageinfo As New ArrayList
            If NorrarixID > 0 Then
                lstdemurrageinfo = demurragedetails.SelectHousedemurrageinfo
                lvDemurrageDetails.SetObjects(lstdemurrageinfo)
            End If
            ' With exactly one payment row, it is selected and its values are copied into the
            ' form. Its ID is taken only by a click on the row, so a save without that click adds
            ' another payment, as the callers' demurrageID = 0 asks.
            If lvDemurrageDetails.Items.Count = 1 Then
                ' Selecting in code fires no Click, so GetLvDemurrageDetailsObjects does not run
                ' and demurrageID is not set.
                lvDemurrageDetails.Items(0).Selected = True
                For Each info As demurrageinfo In lvDemurrageDetails.SelectedObjects
                    With info
                        dtpContactDate.Value = info.DatePaid
                        txtAmountPaidByConsignee.Text = info.AmountPaidByConsignee
                        txtDemurrageCost.Text = .AmountPaid
                        txtAmountPaidByCompany.Text = .AmountPaidByCompany
                        txtRemarks.Text = .DemurrageRemarks
                        cboDelayReason.Text = .ReasonForDelay
                        cboType.Text = .Type
                    End With
                Next
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs on KeyUp, after the selection has moved, so arrow keys load the new row as a click
    ''' would. F5 reloads every shipment and drops any BL or client filter.
    ''' </summary>
    Private Sub lvCampaigns_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvExaminationPending.KeyUp
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then lvExaminationPending_Click(sender, e)
        If e.KeyCode = Keys.F5 Then loadCampaigns()
    End Sub

    ''' <summary>
    ''' Dates after today are pulled back to today, e.g. picking tomorrow gives today. This runs
    ''' only when the drop-down closes.
    ''' </summary>
    Private Sub dtpContactDate_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpContactDate.CloseUp
        Try
            If dtpContactDate.Value > Now.Date Then
                dtpContactDate.Value = Now.Date
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvCampaigns_FormatRow(ByVal sender As Object, ByVal e As BrightIdeasSoftware.FormatRowEventArgs)
        Try
            Dim campaign As New marketingcampaign(0, "", "", "", Nothing, Date.MinValue, Nothing, Date.MinValue, "", "", Date.MinValue, Nothing)
            campaign = e.Model
            If campaign.CampaignStatus = "HOT" Then
                e.Item.ForeColor = Color.Red
            End If

            If campaign.CampaignStatus = "COLD" Then
                e.Item.ForeColor = Color.DarkBlue
            End If

            If campaign.CampaignStatus = "WARM" Then
                e.Item.ForeColor = Color.DarkOrange
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvHistory_FormatCell(ByVal sender As Object, ByVal e As BrightIdeasSoftware.FormatCellEventArgs) Handles lvDemurrageDetails.FormatCell
        Try
            If e.Column.AspectName = "CampaignStatus" Then
                Dim campaign As New marketingcampaign(0, "", "", "", Nothing, Date.MinValue, Nothing, Date.MinValue, "", "", Date.MinValue, Nothing)
                campaign = e.Model
                If campaign.CampaignStatus = "HOT" Then
                    e.Item.ForeColor = Color.Red
                End If

                If campaign.CampaignStatus = "COLD" Then
                    e.Item.ForeColor = Color.DarkBlue
                End If

                If campaign.CampaignStatus = "WARM" Then
                    e.Item.ForeColor = Color.Gold

                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Searches only after the fourth character, e.g. "ABC" does nothing and "ABCD" queries. Each
    ''' further keystroke queries again.
    ''' </summary>
    Private Sub txtBL_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtBL.TextChanged
        If txtBL.TextLength > 3 Then
            LoadAllListsByHouseBL()
        End If
    End Sub

    ''' <summary>
    ''' Builds the whole calendar month around the picked date, e.g. any day in February 2024 gives
    ''' 1 Feb to 29 Feb, since DaysInMonth returns 29. Both ends have no time part.
    ''' </summary>
    Private Sub btnETAMonth_Click(sender As System.Object, e As System.EventArgs) Handles btnETAMonth.Click
        Dim FirstDayOfEtaMonth As Date
        Dim NoOfDays As Integer
        Dim LastDayOfEtAMonth As Date
        FirstDayOfEtaMonth = New Date(dtpETAMonth.Value.Year, dtpETAMonth.Value.Month, 1)
        NoOfDays = Date.DaysInMonth(dtpETAMonth.Value.Year, dtpETAMonth.Value.Month)
        LastDayOfEtAMonth = New Date(dtpETAMonth.Value.Year, dtpETAMonth.Value.Month, NoOfDays)
        Dim demurragePkg As New package(0, Nothing, Nothing, "", "", "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
        Dim lstDemurrages As New ArrayList
        lstDemurrages = demurragePkg.selectDemurrageShipment(FirstDayOfEtaMonth, LastDayOfEtAMonth)
        lvExaminationPending.SetObjects(lstDemurrages)
        lblNoOfCampaigns.Text = lvExaminationPending.Items.Count & " BLs"
    End Sub

    ''' <summary>
    ''' Opens tracking for the shipment in NorrarixID, which is 0 if no shipment row has been
    ''' clicked.
    ''' </summary>
    Private Sub lblTrackBL_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblTrackBL.LinkClicked
        Dim trackingrecords As New UITrackingRecords(NorrarixID, "")
        trackingrecords.ShowDialog()
    End Sub

    Private Sub lnkRefresh_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRefresh.LinkClicked
        loadCampaigns()
    End Sub

    ''' <summary>
    ''' Only the free-days column is handled. The new value is sent for the client and shipping-line
    ''' pair of the last clicked row, then the list reloads: by BL if one is typed, otherwise all
    ''' shipments.
    ''' </summary>
    Private Sub lvExaminationPending_CellEditFinishing(ByVal sender As Object, ByVal e As BrightIdeasSoftware.CellEditEventArgs) Handles lvExaminationPending.CellEditFinishing
        Try
            ' Built only to call the free-days update.
            Dim ee As New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
            Select Case e.Column.AspectName
                Case "norrarix.oceanmaster.FreeDemurrageDays"
                    ' Converted implicitly; a non-numeric entry throws, the Catch swallows it, and
                    ' no update is sent.
                    Freedays = (e.NewValue)
                    txtDemurrageFreeDays.Text = (e.NewValue)
                    ee.UpdateClientShippinglineFreeDays(clientID, ShippingLineID, Freedays)
                    If txtBL.Text = "" Then
                        loadCampaigns()
                    Else
                        LoadAllListsByHouseBL()
                    End If
            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Choosing No does nothing. With Yes, a place of delivery is required before the update runs.
    ''' </summary>
    Private Sub btnUpdateCleared_Click(sender As System.Object, e As System.EventArgs) Handles btnUpdateCleared.Click
        Dim response = MsgBox("This will update the BL as Cleared on date selected.", vbYesNo + vbQuestion, "Delivered DAte")
        If response = vbYes Then
            If cboDeliveryPlace.Text = "" Then
                MsgBox("Select Place of Delivery")
                Exit Sub
            Else
                UpdateCleared()
            End If
        End If
    End Sub

    ''' <summary>
    ''' On success the list reloads and the cleared-date controls are disabled until another
    ''' shipment row is clicked. A False result shows nothing.
    ''' </summary>
    Private Sub UpdateCleared()
        Dim ohs As New norrarix(NorrarixID, Nothing, "", Nothing, "", 0D, 0D, "", "", New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
        ' Only the date part is kept. The shipment is the one from the last clicked row, held in
        ' NorrarixID.
        ohs.DateCleared = dtpDateCleared.Value.Date
        ohs.PlaceOfDelivery = cboDeliveryPlace.Text
        If ohs.UpdateDateCleared = True Then
            MsgBox("Updated")
            loadCampaigns()
            btnUpdateCleared.Enabled = False
            dtpDateCleared.Enabled = False
        End If
    End Sub

    Private Sub cboHseBL_SelectionChangeCommitted(sender As System.Object, e As System.EventArgs) Handles cboHseBL.SelectionChangeCommitted
        ' The selected item is cast to client; its ID becomes the filter for
        ' loadDemurragesByClientID.
        clID = CType(cboHseBL.SelectedItem, client).clientid
        loadDemurragesByClientID()
    End Sub

#Region "Async Functions"

    ''' <summary>
    ''' Copies the selected shipment's IDs into the fields, proposes a cleared date and loads the
    ''' shipment's payments. The awaited delay returns control to the message loop before
    ''' SelectedObjects is read.
    ''' </summary>
    Private Async Function GetLvDemurrageObjects() As Task(Of String)
        Try
            Await Threading.Tasks.Task.Delay(10)
            ' With several rows selected, the last one's values win. With none, the fields keep
            ' their values, but the reasons and payments are still reloaded.
            For Each objpackage As package In lvExaminationPending.SelectedObjects
                With objpackage
                    NorrarixID = objpackage.norrarix.norrarixid
                    clientID = objpackage.client.clientid

                    ShippingLineID = .norrarix.oceanmaster.shippingline.shippinglineid

                    txtDemurrageFreeDays.Text = .norrarix.oceanmaster.FreeDemurrageDays

                    ' Proposes ETA plus 15 days, e.g. an ETA of 3 March gives 18 March.
                    dtpDateCleared.Value = DateAdd(DateInterval.Day, 15, .norrarix.oceanmaster.eta)
                    btnUpdateCleared.Enabled = True
                    dtpDateCleared.Enabled = True

                End With
            Next

            loadDemurrageReasons()
            ' Cleared before filling the payments, so a save after a shipment click adds a payment
            ' unless a payment row is clicked.
            demurrageID = 0
            fillDemurrageDetails()

            Return "OK"

        Catch ex As Exception
            ' Any error ends the copy partway, and fields set so far keep their new values.
            ' Callers ignore the returned text.
            Return ""
        End Try

    End Function

    Private Async Function GetLvDemurrageDetailsObjects() As Task(Of String)
        Try

            Await Threading.Tasks.Task.Delay(10)
            ' Takes the ID and values of the last selected payment row; the next save sends this
            ' ID.
            For Each info As demurrageinfo In lvDemurrageDetails.SelectedObjects
                With info
                    demurrageID = .DemurrageID
                    dtpContactDate.Value = info.DatePaid
                    txtAmountPaidByConsignee.Text = info.AmountPaidByConsignee
                    txtDemurrageCost.Text = .AmountPaid
                    txtAmountPaidByCompany.Text = .AmountPaidByCompany
                    txtRemarks.Text = .DemurrageRemarks
                    cboDelayReason.Text = .ReasonForDelay
                    cboType.Text = .Type
                End With
            Next

            Return "OK"
        Catch ex As Exception
            Return ""
        End Try

    End Function

#End Region

#Region "Async Private Subs"

    ''' <summary>
    ''' Async Sub handlers; both awaited functions catch their own exceptions, so none reach the
    ''' handler.
    ''' </summary>
    Private Async Sub lvExaminationPending_Click(sender As System.Object, e As System.EventArgs) Handles lvExaminationPending.Click
        Await GetLvDemurrageObjects()
    End Sub

    Private Async Sub lvDemurrageDetails_Click(sender As System.Object, e As System.EventArgs) Handles lvDemurrageDetails.Click
        Await GetLvDemurrageDetailsObjects()
    End Sub


#End Region

End Class
