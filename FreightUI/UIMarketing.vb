' A Windows Forms screen for keeping marketing campaigns: it lists them in an ObjectListView,
' shows one for editing when it is picked, and saves, updates or deletes it through
' marketingcampaign. The caption of btnAdd acts as the form's mode: Add New leads to Save New,
' picking a campaign leads to Edit and then Update, and cancel, save and delete put it back to Add
' New. The fields clientID, contactID and CampaignID are shared state: the combo and list handlers
' fill them and saveinfo, Updateinfo and deleteInfo read them. Each save, update or delete writes
' its outcome to lblSaveResults and starts the worker timer, whose first tick blanks the label and
' stops the timer.
Imports LansaVex

Public Class UIMarketing
    ''' <summary>
    ''' Set when a client is picked in cboClient or a campaign in the list, and read when a campaign
    ''' is saved or updated; cleaner sets it back to 0.
    ''' </summary>
    Dim clientID As Integer
    ''' <summary>
    ''' Built from ModMain.myuserid with a fixed set of flags, and attached as the owner of each
    ''' campaign that is saved or updated here.
    ''' </summary>
    Dim myUser As New User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    ''' <summary>
    ''' Id of the campaign last picked in the list; Updateinfo, deleteInfo and loadCampaignHistory
    ''' act on it, and cleaner does not reset it.
    ''' </summary>
    Dim CampaignID As Integer
    Dim campaignuserID As Integer = 0
    ''' <summary>
    ''' Shared loader for the contact person combo, used when a client or a campaign is picked.
    ''' </summary>
    Dim cb As New loadsticombos
    Dim contactID As Integer
    ''' <summary>
    ''' Department of the user on the picked campaign; GetLvCampaignObjects compares it with
    ''' myDeptId to choose between edit mode and the other layout.
    ''' </summary>
    Dim DeptId As Integer

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The button's caption is the mode, so the captions tested here must match the ones set
        ' elsewhere on the form exactly, ampersands included.
        Select Case btnAdd.Text
            Case "&Add New Campaign"
                ' Unlocks the entry panel for a new campaign and turns Exit into Cancel.
                pnlMain.Enabled = True

                btnAdd.Text = "&Save New Campaign"
                btnExit.Text = "&Cancel"
            Case "&Edit Campaign"
                ' Reached only after a campaign is picked in the list and GetLvCampaignObjects has
                ' set the Edit caption.
                pnlMain.Enabled = True

                btnAdd.Text = "&Update Campaign"
                btnExit.Text = "&Cancel"
            Case "&Update Campaign"
                ' myerrors only marks empty fields. The update runs only when client and contact
                ' mode are filled.
                myerrors()
                If cboClient.Text <> "" And cboContactMode.Text <> "" Then Updateinfo()
            Case "&Save New Campaign"
                ' myerrors only marks the empty fields; saveinfo runs its own check on client and
                ' contact mode and returns without saving if either is blank.
                myerrors()
                saveinfo()
                ' Delete is turned off whether or not the save went through.
                btnDelete.Enabled = False
        End Select
    End Sub
    ''' <summary>
    ''' Builds a new campaign from the form and the shared ids, then asks it to add itself; nothing
    ''' is sent when client or contact mode is empty.
    ''' </summary>
    Private Sub saveinfo()
        Try
            If cboClient.Text = "" Or cboContactMode.Text = "" Then
                Exit Sub
            End If

            ' Starts from a blank campaign with id 0; each field the save needs is then set from a
            ' control or a shared field.
            Dim campaign As New marketingcampaign(0, "", "", "", Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing)
            campaign.CampaignStatus = cboStatus.Text
            ' Carries the picked clientID; the other constructor arguments are left blank or zero.
            campaign.client = New client(clientID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
            campaign.ContactDate = dtpContactDate.Value.Date
            campaign.ContactMode = cboContactMode.Text
            campaign.CampaignStatusDetails = txtProgressStatus.Text
            campaign.user = myUser
            campaign.ContactMethodDetails = txtContactModeDetails.Text
            ' LastFollowUpDate takes the picker's full value, while the contact and next contact
            ' dates keep only the date part.
            campaign.LastFollowUpDate = dtpLastFollowUpDate.Value
            ' Uses contactID as set by cboContactPerson or by the campaign last picked.
            campaign.ContactPerson = New clientcontactperson(contactID, "", "", "", Nothing, False)
            campaign.NextContactDate = dtpNextFollowupDate.Value.Date

            ' The form is reset and the list reloaded only on success. On failure the entered
            ' values stay for another try. An exception is reported as not saved.
            If campaign.addmarketingcampaign() = True Then
                lblSaveResults.Text = "Save Successful"
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add New Campaign"
                btnExit.Text = "E&xit"
                loadCampaigns()
            Else
                lblSaveResults.Text = "Not Saved"
            End If
            ' Starts the timer on both outcomes so the message is cleared after one tick.
            worker.Start()
        Catch ex As Exception
            lblSaveResults.Text = "Not Saved"
            worker.Start()
        End Try
    End Sub


    ''' <summary>
    ''' Deletes the campaign whose id is in CampaignID, reports the outcome, and puts the form back
    ''' into Add New mode.
    ''' </summary>
    Private Sub deleteInfo()
        Try

            Dim campaign As New marketingcampaign(0, "", "", "", Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing)
            campaign.CampaignID = CampaignID
            ' A return of zero is reported as unsuccessful; any other value counts as a delete.
            If campaign.delete() = 0 Then
                lblSaveResults.Text = "Delete Unsuccessful"
            Else
                lblSaveResults.Text = "Delete Successful"
            End If

            ' If delete throws, the exception is swallowed and none of these steps run, so the
            ' form keeps its mode and message.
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
    ''' Clears the entry fields and unlocks client choice for the next entry. It does not touch
    ''' CampaignID, contactID or the next follow-up date.
    ''' </summary>
    Private Sub cleaner()
        Try
            clientID = 0
            txtContactModeDetails.Text = ""
            txtProgressStatus.Text = ""
            dtpContactDate.Value = Now.Date
            dtpLastFollowUpDate.Value = Now.Date
            cboClient.Enabled = True
            btnNewClient.Enabled = True
            cboContactMode.Text = ""
            cboStatus.Text = ""
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sets or clears an ErrorProvider mark on each required combo. It only marks the fields and
    ''' returns nothing, so callers test the combos themselves.
    ''' </summary>
    Private Sub myerrors()
        If Me.cboClient.Text = "" Then ErrorProvider1.SetError(cboClient, "Please enter client") Else ErrorProvider1.SetError(cboClient, "")
        If cboContactMode.Text = "" Then ErrorProvider1.SetError(cboContactMode, "Please select Mode of contact") Else ErrorProvider1.SetError(cboContactMode, "")
    End Sub
    ''' <summary>
    ''' Same building steps as saveinfo, plus the CampaignID of the picked campaign, sent through
    ''' editmarketingcampaign.
    ''' </summary>
    Private Sub Updateinfo()
        Try
            Dim campaign As New marketingcampaign(0, "", "", "", Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing)
            campaign.CampaignID = CampaignID
            campaign.CampaignStatus = cboStatus.Text
            campaign.client = New client(clientID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0)
            campaign.ContactDate = dtpContactDate.Value.Date
            campaign.ContactMode = cboContactMode.Text
            campaign.CampaignStatusDetails = txtProgressStatus.Text
            campaign.user = myUser
            campaign.ContactMethodDetails = txtContactModeDetails.Text
            campaign.LastFollowUpDate = dtpLastFollowUpDate.Value
            campaign.ContactPerson = New clientcontactperson(contactID, "", "", "", Nothing, False)
            campaign.NextContactDate = dtpNextFollowupDate.Value.Date
            ' On failure the form and its values are left as they are so the user can try again;
            ' only success resets the form and reloads the list.
            If campaign.editmarketingcampaign = False Then
                lblSaveResults.Text = "Save Unsuccessful"
            Else
                lblSaveResults.Text = "Save Successful"
                cleaner()
                pnlMain.Enabled = False
                btnDelete.Enabled = False
                btnAdd.Text = "&Add New Campaign"
                btnExit.Text = "E&xit"
                loadCampaigns()
            End If
            worker.Start()
        Catch ex As Exception
            lblSaveResults.Text = "Save Unsuccessful"
            worker.Start()
        End Try
    End Sub

    ''' <summary>
    ''' One-shot: the first tick blanks the result label and stops the timer until the next Start.
    ''' </summary>
    Private Sub worker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        worker.Stop()
    End Sub
    ''' <summary>
    ''' Deletes the campaign picked and lists the campaigns again without it.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        deleteInfo()
        loadCampaigns()
    End Sub
    ''' <summary>
    ''' Exit closes the form; while the caption reads Cancel it resets the form to Add New mode.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Select Case btnExit.Text = "E&xit"
            Case True
                Close()
            Case False
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add New Campaign"
                btnExit.Text = "E&xit"
                btnDelete.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' Records the picked client and reloads its contact persons. When nothing is picked the cast
    ''' yields Nothing, the exception is swallowed, and clientID keeps its old value.
    ''' </summary>
    Private Sub cboClient_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClient.SelectedIndexChanged
        Try
            clientID = CType(cboClient.SelectedItem, client).clientid

            cb.loadClientcontactPersonsmarketing(cboContactPerson, clientID)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub UIMarketing_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' New campaigns start with the status NEW LEAD.
        cboStatus.Text = "NEW LEAD"
        loadCampaigns()
        loadAllClients()

    End Sub
    ''' <summary>
    ''' Lists the pipeline campaigns for the current user and shows how many rows the list holds;
    ''' errors are shown in a message box.
    ''' </summary>
    Private Sub loadCampaigns()
        Try
            ' The seventh constructor argument carries a User built from myuserid, which the
            ' select call is made through.
            Dim campaign As New marketingcampaign(0, "", "", "", Nothing, Nothing, New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, "", "", Nothing, Nothing)
            Dim ar As New ArrayList
            ar = campaign.SelectMarketingPipelineCampaigns()
            lvCampaigns.SetObjects(ar)
            lblNoOfCampaigns.Text = lvCampaigns.Items.Count
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Filters by the status chosen in cboSearchByStatus only, with no date range.
    ''' </summary>
    Private Sub loadCampaignsByStatus()
        Try
            Dim campaign As New marketingcampaign(0, "", "", "", Nothing, Nothing, New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, "", "", Nothing, Nothing)
            Dim ar As New ArrayList
            ar = campaign.selectmarketingcampaignByStatus(cboSearchByStatus.Text)
            lvCampaigns.SetObjects(ar)
            lblNoOfCampaigns.Text = lvCampaigns.Items.Count
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Filters by the chosen status and by the From and To pickers, using only their date parts.
    ''' </summary>
    Private Sub loadCampaignsByStatusByPeriod()
        Try
            Dim campaign As New marketingcampaign(0, "", "", "", Nothing, Nothing, New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, "", "", Nothing, Nothing)
            Dim ar As New ArrayList
            ar = campaign.selectmarketingcampaignByStatusPeriod(cboSearchByStatus.Text, dtpFrom.Value.Date, dtpTo.Value.Date)
            lvCampaigns.SetObjects(ar)
            lblNoOfCampaigns.Text = lvCampaigns.Items.Count
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Lists the contact persons of the client in clientID in lvContactPersons; errors are
    ''' swallowed.
    ''' </summary>
    Private Sub loadContacts()
        Try
            Dim contact As New clientcontactperson(0, "", "", "", New client(clientID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", Nothing, 0), False)
            Dim ar As New ArrayList
            ar = contact.selectcontactpersonMarketing()
            lvContactPersons.SetObjects(ar)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Shows the history of the picked campaign; with no campaign picked (id 0), lvHistory keeps
    ''' what it showed before.
    ''' </summary>
    Private Sub loadCampaignHistory()
        Try
            Dim campaign As New marketingcampaign(CampaignID, "", "", "", Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing)
            Dim ar As New ArrayList
            If CampaignID > 0 Then
                ar = campaign.SelectMarketingCampaignHistory
                lvHistory.SetObjects(ar)
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Opens the add-client dialog modally, reloads the client combo, and then shows the text left
    ''' in ModMain.NewBillofLading.
    ''' </summary>
    Private Sub btnNewClient_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewClient.Click
        Using newclient As New AddClientsMarketing
            newclient.ShowDialog()
        End Using
        loadAllClients()
        cboClient.Text = ModMain.NewBillofLading
        ' Cleared so that a later dialog that is closed without adding anything does not show the
        ' same text again.
        ModMain.NewBillofLading = ""
    End Sub

    Private Sub loadAllClients()
        Dim clients As New loadsticombos
        clients.loadAllclientsMarketing(cboClient)
    End Sub

    ''' <summary>
    ''' Reloads cboClient with the client whose id is in clientID.
    ''' </summary>
    Private Sub loadClient()
        Dim newclient As New loadsticombos
        newclient.loadClientByIDMarketing(cboClient, clientID)
    End Sub

    ''' <summary>
    ''' Sets the From and To pickers to the named range and then clicks Refresh. A text not in the
    ''' list changes nothing.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim monthNow As Integer
            Dim days As Integer
            Dim startdate As Date
            Dim enddate As Date
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                monthNow = 1
                ' DaysInMonth gives the last day, so in a 30-day month the range runs from the 1st
                ' to the 30th.
                days = Date.DaysInMonth(Now.Year, Now.Month)
                startdate = New Date(Now.Year, Now.Month, 1)
                enddate = New Date(Now.Year, Now.Month, days) 'last day of the month
                dtpFrom.Value = startdate
                dtpTo.Value = enddate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                monthNow = 1
                days = Date.DaysInMonth(Now.Year, Now.Month)
                startdate = New Date(Now.Year, Now.Month, 1)
                enddate = Date.Today
                dtpFrom.Value = startdate
                dtpTo.Value = enddate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                Dim days1 As TimeSpan = New TimeSpan(1)
                Dim yesterday As Date = Now.Date.Subtract(days1)
                dtpFrom.Value = yesterday
                dtpTo.Value = yesterday
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                monthNow = 1
                ' The year is taken from the date one month back, so when the current month is
                ' January the range falls in December of the year before.
                Dim lastmonthdate As Date = Now.AddMonths(-1)
                Dim lastmonth As Integer = lastmonthdate.Month
                startdate = New Date(lastmonthdate.Year, lastmonth, 1)
                days = Date.DaysInMonth(lastmonthdate.Year, lastmonth)
                enddate = New Date(lastmonthdate.Year, lastmonth, days)
                dtpFrom.Value = startdate
                dtpTo.Value = enddate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                startdate = New Date(Now.Year, 1, 1)
                enddate = New Date(Now.Year, 12, 31)
                dtpFrom.Value = startdate
                dtpTo.Value = enddate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                startdate = New Date(Now.Year - 1, 1, 1)
                enddate = New Date(Now.Year - 1, 12, 31)
                dtpFrom.Value = startdate
                dtpTo.Value = enddate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                startdate = New Date(Now.Year, 1, 1)
                enddate = Date.Today
                dtpFrom.Value = startdate
                dtpTo.Value = enddate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                startdate = New Date(Now.Year - 1, 1, 1)
                ' Ends on today's date one year back, so the range covers the same stretch of last
                ' year as this year to date covers now.
                enddate = Date.Today.AddYears(-1)
                dtpFrom.Value = startdate
                dtpTo.Value = enddate
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Keeps From no later than To by pulling To forward. For example, From set to the 10th while
    ''' To is the 5th moves To to the 10th.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpFrom.CloseUp
        Try
            If Me.dtpTo.Value < Me.dtpFrom.Value Then
                Me.dtpTo.Value = Me.dtpFrom.Value
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Pulls From back if it is later than To, and then reloads by status and period.
    ''' </summary>
    Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpTo.CloseUp
        Try
            If Me.dtpTo.Value < Me.dtpFrom.Value Then
                Me.dtpFrom.Value = Me.dtpTo.Value
            End If
            loadCampaignsByStatusByPeriod()

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the full list, not the status or period filter.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        loadCampaigns()
        lblNoOfCampaigns.Text = lvCampaigns.Items.Count
    End Sub

    ''' <summary>
    ''' Arrow keys run the click handler, so moving through the list with the keyboard also loads
    ''' the row under the cursor.
    ''' </summary>
    Private Sub lvCampaigns_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvCampaigns.KeyUp
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvCampaigns_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' A contact date later than today is set back to today.
    ''' </summary>
    Private Sub dtpContactDate_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpContactDate.CloseUp
        Try
            If Me.dtpContactDate.Value > Now.Date Then
                Me.dtpContactDate.Value = Now.Date
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Handles both follow-up pickers, but only the last follow-up date is set back to today when
    ''' it is later than today.
    ''' </summary>
    Private Sub dtpLastFollowUpDate_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpLastFollowUpDate.CloseUp, dtpNextFollowupDate.CloseUp
        Try
            If Me.dtpLastFollowUpDate.Value > Now.Date Then
                Me.dtpLastFollowUpDate.Value = Now.Date
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The Period box decides whether the status filter also uses the From and To range.
    ''' </summary>
    Private Sub cboSearchByStatus_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSearchByStatus.SelectionChangeCommitted
        If Me.chkbxPeriod.Checked = False Then
            loadCampaignsByStatus()
        Else
            loadCampaignsByStatusByPeriod()
        End If
    End Sub

    ''' <summary>
    ''' Colours each campaign row by status: HOT is red, COLD dark blue, WARM dark orange; any other
    ''' status keeps the default colour.
    ''' </summary>
    Private Sub lvCampaigns_FormatRow(ByVal sender As Object, ByVal e As BrightIdeasSoftware.FormatRowEventArgs) Handles lvCampaigns.FormatRow
        Try
            Dim campaign As New marketingcampaign(0, "", "", "", Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing)

            campaign = CType(e.Model, marketingcampaign)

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

    ''' <summary>
    ''' Runs only for the CampaignStatus column and colours the history row by status, with WARM in
    ''' gold here instead of dark orange.
    ''' </summary>
    Private Sub lvHistory_FormatCell(ByVal sender As Object, ByVal e As BrightIdeasSoftware.FormatCellEventArgs) Handles lvHistory.FormatCell
        Try
            If e.Column.AspectName = "CampaignStatus" Then
                Dim campaign As New marketingcampaign(0, "", "", "", Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing)
                campaign = CType(e.Model, marketingcampaign)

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
    ''' Records the contact picked; an empty selection throws and is swallowed, leaving contactID as
    ''' it was.
    ''' </summary>
    Private Sub cboContactPerson_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboContactPerson.SelectedIndexChanged
        Try
            contactID = CType(cboContactPerson.SelectedItem, clientcontactperson).contactpersonid
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads the picked campaign into the form; the same path runs for arrow keys through
    ''' lvCampaigns_KeyUp.
    ''' </summary>
    Private Async Sub lvCampaigns_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvCampaigns.Click
        Await GetLvCampaignObjects()
    End Sub
    ''' <summary>
    ''' Copies the picked campaign into the shared fields and controls, loads its client, contacts
    ''' and history, and then sets the mode by department. It returns OK, or an empty string if
    ''' anything throws.
    ''' </summary>
    Private Async Function GetLvCampaignObjects() As Task(Of String)
        Try
            ' The await returns control to the message loop before SelectedObjects is read.
            Await Threading.Tasks.Task.Delay(10)
            ' Each selected campaign overwrites the same fields, so with several rows selected the
            ' last one wins; with none selected the form keeps its old values.
            For Each campaign As marketingcampaign In lvCampaigns.SelectedObjects
                With campaign
                    CampaignID = campaign.CampaignID
                    clientID = campaign.client.clientid
                    ' Fills the contact combo before its text is set below, so the name can match
                    ' a loaded item.
                    cb.loadClientcontactPersons(cboContactPerson, clientID)

                    txtContactModeDetails.Text = campaign.ContactMethodDetails
                    txtProgressStatus.Text = campaign.CampaignStatusDetails
                    cboContactMode.Text = campaign.ContactMode
                    cboStatus.Text = campaign.CampaignStatus
                    dtpContactDate.Value = campaign.ContactDate
                    dtpLastFollowUpDate.Value = campaign.LastFollowUpDate
                    campaignuserID = campaign.user.userid
                    lblClientname.Text = campaign.client.name
                    cboContactPerson.Text = campaign.ContactPerson.contactname
                    dtpNextFollowupDate.Value = campaign.NextContactDate
                    DeptId = campaign.user.Employee.Dept.deptid
                End With
            Next

            If clientID = 0 Then
                btnNewClient.Enabled = True
            Else
                btnNewClient.Enabled = False
            End If

            loadClient()
            loadContacts()
            loadCampaignHistory()
            cboClient.Enabled = False
            btnNewClient.Enabled = False
            ' A campaign from the user's own department gets Edit, Cancel and Delete with the
            ' entry panel locked. Any other campaign hides pnlControls, locks the status combo and
            ' leaves the entry panel open.
            If DeptId = myDeptId Then
                btnAdd.Text = "&Edit Campaign"
                btnExit.Text = "&Cancel"
                ' Delete Campaign is offered for the campaign picked; cancel, save and delete turn it off again.
                btnDelete.Enabled = True
                pnlMain.Enabled = False
                pnlControls.Visible = True
                cboStatus.Enabled = True
            Else
                pnlControls.Visible = False
                cboStatus.Enabled = False
                pnlMain.Enabled = True
            End If

            Return "OK"
        Catch ex As Exception
            Return ""
        End Try
    End Function

End Class
