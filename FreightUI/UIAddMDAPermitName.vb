' A form for listing permit records in lvResults and adding, editing or deleting one, each tied to
' an agent chosen in cboMDAs. The caption of btnAdd works as the form's mode: "&Add" leads to
' "&Save", and a list click sets "&Edit", which leads to "&Update". btnExit's "&Cancel" caption
' returns the form to browsing. AgentID, set by a constructor or the combo, supplies the agent for
' save and update, while permitID, set by a list click, picks the record to update or delete.
' After each finished operation the list reloads, the fields clear, and the Worker timer's tick
' blanks the status label.
Imports LansaVex

Public Class UIAddMDAPermitName

    Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' houseid becomes the starting AgentID, which a later selection in cboMDAs replaces.
    ''' </summary>
    Sub New(ByVal billoflading As String, ByVal houseid As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.AgentID = houseid

    End Sub

    ''' <summary>
    ''' Like the two-argument constructor, only houseid is kept, as the starting AgentID.
    ''' </summary>
    Sub New(ByVal billoflading As String, ByVal houseid As Integer, ByVal masterid As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.AgentID = houseid

    End Sub
    ''' <summary>
    ''' The agent id given to shippingagent on save and update; it stays 0 if neither a constructor
    ''' nor the combo set it.
    ''' </summary>
    Dim AgentID As Integer = 0
    ''' <summary>
    ''' The id of the last permit loaded from the list; it stays 0 until a row is clicked, and
    ''' update and delete act on this value.
    ''' </summary>
    Dim permitID As Integer = 0
    Dim _com As New loadsticombos

    ''' <summary>
    ''' Builds a permit from the two text boxes, agent AgentID and the current user. When addpermit
    ''' returns False, only the label changes, so the form stays in Save mode with the entries kept
    ''' for another try.
    ''' </summary>
    Private Sub saveInfo()
        Try
            Dim par As New permit
            Dim ag As New shippingagent(AgentID)
            Dim uss As New User(myuserid)

            par.PermitName = txtPermitName.Text

            par.MDA = ag

            par.PermitDetails = txtDetails.Text

            par.User = New User(myuserid)


            Dim returnstatus As New permit
            If par.addpermit() = False Then
                lblSaveResults.Text = "Save Unsuccessful"
            Else
                lblSaveResults.Text = "Save Successful"
                trackingEvent = cboMDAs.Text
                ' Worker's Tick clears lblSaveResults, so the message shows for one timer
                ' interval.
                Worker.Start()
                fill_Listview()
                cleaner()

                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                Worker.Start()
                lvResults.Enabled = True
                btnDelete.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Works like saveInfo but also carries permitID, so editpermit targets the record loaded from
    ''' the list. On failure, Exit Sub leaves the form in Update mode with the entries intact.
    ''' </summary>
    Private Sub updateInfo()
        Dim updateStatus As New permit
        Dim ag As New shippingagent(AgentID)
        Dim Cust As New shippingagent

        Dim uss As New User(myuserid)

        updateStatus.PermitName = txtPermitName.Text

        updateStatus.MDA = ag

        updateStatus.PermitDetails = txtDetails.Text

        updateStatus.User = New User(myuserid)

        updateStatus.permitid = permitID

        If updateStatus.editpermit() = True Then

            lblSaveResults.Text = "Update Successful"
            Worker.Start()

        Else
            lblSaveResults.Text = "Update Unsuccessful"
            Exit Sub
        End If


        lvResults.Enabled = True
        fill_Listview()
        Worker.Start()
        cleaner()

        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
    End Sub

    ''' <summary>
    ''' Loads the permit by permitID. A deletepermit result of 0 counts as failure and any other
    ''' value as success. Both outcomes reset the form and reload the list.
    ''' </summary>
    Private Sub deleteInfo()
        Try
            Dim returnstatus As New permit(permitID)

            Dim intdb As Integer = returnstatus.deletepermit

            If intdb = 0 Then
                lblSaveResults.Text = "Delete Unsuccessful"
            Else
                lblSaveResults.Text = "Delete Successful"
            End If
            lvResults.Enabled = True
            cleaner()

            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False

            fill_Listview()
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Only the text boxes are cleared, so the combo selection and AgentID carry over to the next
    ''' Add.
    ''' </summary>
    Private Sub cleaner()
        txtDetails.Text = ""
        txtPermitName.Text = ""

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Captions are compared exactly, including the & accelerator marks. Any caption changed
        ' elsewhere in this class must also be changed here and in btnExit_Click.
        Select Case btnAdd.Text
            Case "&Add"
                cboMDAs.Enabled = True

                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtPermitName.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtPermitName.Focus()

                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
                updateInfo()
            ' Save requires an agency; once saved, its text is kept in trackingEvent, which
            ' FormClosing later writes to the shipment screen.
            Case "&Save"
                If cboMDAs.Text = "" Then
                    MsgBox("Please select track event", MsgBoxStyle.OkOnly, "Track Event")
                Else

                    saveInfo()
                End If

        End Select

    End Sub
    ''' <summary>
    ''' The whole list is replaced with selectpermit's result on each call. If that call throws, the
    ''' list stays empty.
    ''' </summary>
    Private Sub fill_Listview()
        Try
            Dim mypermit As New permit
            lvResults.Items.Clear()
            Dim arr_List As ArrayList = Nothing
            arr_List = mypermit.selectpermit

            lvResults.SetObjects(arr_List)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Agencies load first so the combo is populated before any permit row can be clicked.
    ''' </summary>
    Private Sub AddEditTracking_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadAgencies()
        fill_Listview()

    End Sub
    Private Sub loadAgencies()
        _com.loadVendorsAgency(Me.cboMDAs)

    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Select Case btnExit.Text
            Case "E&xit"
                Me.Close()

            ' Any caption other than "E&xit" means an add or edit is in progress, which this
            ' cancels without saving.
            Case Else
                cleaner()

                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvResults.Enabled = True
                btnDelete.Enabled = False
                cboMDAs.Enabled = True
        End Select

    End Sub

    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Worker.Tick
        lblSaveResults.Text = ""
        Worker.Stop()

    End Sub

    Private Sub AddEditTracking_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing


        ' This runs on every close, so the label gets trackingEvent's current value even when
        ' nothing was saved here.
        AddHouseOcean.lblStatus.Text = trackingEvent
        AddHouseOcean.Refresh()
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
            ' The combo text was set by GetLvObjects from the selected permit's agent name, so a
            ' permit whose agent is named "RECEIVED BY CLIENT" is kept.
            If cboMDAs.Text = "RECEIVED BY CLIENT" Then
                MsgBox("Cannot delete this status", MsgBoxStyle.Critical, "Status Needed")
                Exit Sub
            Else
                Try
                    deleteInfo()

                Catch ex As Exception

                End Try

            End If
            Worker.Start()
        End If
    End Sub

    Private Sub lvResults_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        ' Arrow keys move the selection without a click, so the click handler is rerun to load the
        ' new row. F5 reloads the list.
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvResults_Click(sender, e)
        End If

        If e.KeyCode = Keys.F5 Then
            fill_Listview()
        End If
    End Sub

    Private Sub cboMDAs_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboMDAs.SelectedIndexChanged
        Try
            ' If the selected item is not a shippingagent, the cast throws and AgentID keeps its
            ' previous value.
            AgentID = CType(cboMDAs.SelectedItem, shippingagent).shippingagentid
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnAddMDACompany_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddMDACompany.Click

        AddAgent.ShowDialog()
        ' Agencies are reloaded after the dialog closes so a newly added agent appears in the
        ' combo.
        loadAgencies()

    End Sub

    Private Async Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            ' The fields are filled before the form switches to Edit mode. The panel stays
            ' disabled until Edit is pressed.
            Await GetLvObjects()

            pnlMain.Enabled = False
            btnAdd.Text = "&Edit"
            btnDelete.Enabled = True
            btnExit.Text = "&Cancel"

        Catch ex As Exception

        End Try
    End Sub
    Private Async Function GetLvObjects() As Task(Of String)
        ' Awaiting the 10 ms delay hands control back to the UI loop before SelectedObjects is
        ' read.
        Await Threading.Tasks.Task.Delay(10)
        Try
            ' With several rows selected, each one overwrites the fields and permitID, so the last
            ' one wins.
            For Each blst As permit In lvResults.SelectedObjects
                Dim xx As permit = blst
                permitID = blst.permitid

                txtDetails.Text = blst.PermitDetails
                txtPermitName.Text = blst.PermitName
                cboMDAs.Text = blst.MDA.name

                xx = Nothing

            Next
            ' Both paths return "OK", and the caller only awaits completion.
            Return "OK"
        Catch ex As Exception
            Return "OK"
        End Try
    End Function

End Class
