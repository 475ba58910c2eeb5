''' <summary>
''' Vehicles and drivers that carried one container of a job: vehicle, driver, date, direction and destination.
''' </summary>
Public Class UITransportVehicles
    ''' <summary>
    ''' These are set only by the parameterised constructor. The parameterless one leaves the IDs at
    ''' 0 and direction at "".
    ''' </summary>
    Private logID, yardID, clientID, containerID, bookID, yardContainerID As Integer
    Private direction As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Opens the vehicles of one container of a job (log), for the yard, client and booking given;
    ''' pDirection ("IN", "OUT" or "") is the direction a new row starts with.
    ''' </summary>
    Public Sub New(ByVal pLogID As Integer, ByVal pYardID As Integer, ByVal pClientID As Integer, ByVal pContainerID As Integer, ByVal pBookID As Integer, ByVal pYardContainerID As Integer, ByVal pDirection As String)
        InitializeComponent()
        logID = pLogID
        yardID = pYardID
        clientID = pClientID
        containerID = pContainerID
        bookID = pBookID
        yardContainerID = pYardContainerID
        direction = pDirection
    End Sub

    ''' <summary>
    ''' Reloads the list of existing rows; each row keeps its object in Tag for the row click.
    ''' </summary>
    Private Sub loadList()
        Try
            Dim iCount As Integer = 0
            lvResults.Items.Clear()
            Dim obj As LansaVex.jobVehicle = New LansaVex.jobVehicle
            ' Only the log and container IDs filter the list, and the yard, client and booking IDs
            ' play no part here.
            obj.logBook = New LansaVex.LogBook(logID)
            obj.Container = New LansaVex.shipmentcontainer(containerID)
            For Each r As LansaVex.jobVehicle In obj.selectjobVehiclebyContainerID()
                Dim lvitem As New ListViewItem(CStr(r.vehicle.VehicleReg) & "")
                lvitem.SubItems.Add(CStr(r.driver.CompleteName) & "")
                lvitem.SubItems.Add(CStr(r.vehiclejobDate.ToShortDateString) & "")
                lvitem.SubItems.Add(CStr(r.Direction) & "")
                lvitem.SubItems.Add(CStr(r.yard.name) & "")
                ' JobDone is shown as the text "True" or "False".
                lvitem.SubItems.Add(CStr(r.JobDone) & "")
                lvitem.Tag = r
                lvResults.Items.Add(lvitem)
                iCount = iCount + 1
            Next
            If iCount = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = iCount & " Records Found"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the form to new-row mode. lblId "0" makes Save add a row, and Delete stays disabled
    ''' until a row is clicked. The vehicle, driver and destination combos keep their last
    ''' selection.
    ''' </summary>
    Private Sub cleaner()
        lblId.Text = "0"
        dtpJobDate.Value = Today
        ' When direction matches "IN" or "OUT", that item is selected. Otherwise the direction
        ' check in Save asks for a choice.
        cboDirection.Text = direction
        chkJobDone.Checked = False
        btnDelete.Enabled = False
    End Sub

    ''' <summary>
    ''' Saves the fields: a new row when lblId is 0, else the row last clicked in the list.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' Only vehicle, driver and direction are checked, so the destination type is sent as
            ' typed, even when it is empty.
            If cboVehicle.SelectedIndex < 0 Then
                MsgBox("Please select the vehicle", MsgBoxStyle.Exclamation)
                cboVehicle.Focus()
                Exit Sub
            End If
            If cboDriver.SelectedIndex < 0 Then
                MsgBox("Please select the driver", MsgBoxStyle.Exclamation)
                cboDriver.Focus()
                Exit Sub
            End If
            If cboDirection.SelectedIndex < 0 Then
                MsgBox("Please select the direction", MsgBoxStyle.Exclamation)
                cboDirection.Focus()
                Exit Sub
            End If
            Dim obj As LansaVex.jobVehicle = New LansaVex.jobVehicle
            ' This is 0 for a new row, or the ID that showRow copied from the clicked row.
            obj.jobVehicleid = CInt(lblId.Text)
            ' The log, yard, client, container and booking come from the constructor IDs, not from
            ' the clicked row.
            obj.logBook = New LansaVex.LogBook(logID)
            obj.yard = New LansaVex.yard(yardID)
            obj.Myclient = New LansaVex.client(clientID)
            obj.Container = New LansaVex.shipmentcontainer(containerID)
            obj.Booking = New LansaVex.booking(bookID)
            obj.vehicle = CType(cboVehicle.SelectedItem, LansaVex.logcompanyvehicle)
            obj.driver = CType(cboDriver.SelectedItem, LansaVex.employee)
            obj.vehiclejobDate = dtpJobDate.Value.Date
            obj.Direction = cboDirection.Text
            obj.DestinationType = cboDestinationType.Text
            obj.JobDone = chkJobDone.Checked
            Dim ok As Boolean
            ' The text "0" chooses add, and any other ID edits the row with that ID.
            If lblId.Text = "0" Then
                ok = obj.addjobVehicle()
            Else
                ok = obj.editjobVehicle()
            End If
            If ok Then
                lblSaveResults.Text = "Save Successful"
                ' cleaner runs before the reload so the next Save adds a row instead of
                ' overwriting the one just saved.
                cleaner()
                loadList()
            Else
                lblSaveResults.Text = "Save Unsuccessful"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
                ' The object deleted is the one in the selected row's Tag, not the ID shown in
                ' lblId.
                Dim obj As LansaVex.jobVehicle = CType(lvResults.SelectedItems(0).Tag, LansaVex.jobVehicle)
                If obj.deletejobVehicle() Then
                    lblSaveResults.Text = "Delete Successful"
                    cleaner()
                    loadList()
                Else
                    lblSaveResults.Text = "Delete Unsuccessful"
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the fields from the row clicked, so Save updates that row.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            If lvResults.SelectedItems.Count = 0 Then Exit Sub
            Dim r As LansaVex.jobVehicle = CType(lvResults.SelectedItems(0).Tag, LansaVex.jobVehicle)
            showRow(r)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub showRow(ByVal r As LansaVex.jobVehicle)
        lblId.Text = CStr(r.jobVehicleid)
        pickItem(cboVehicle, r.vehicle)
        pickItem(cboDriver, r.driver)
        ' Date.MinValue means no date was read, so the picker keeps its current value.
        If r.vehiclejobDate > Date.MinValue Then dtpJobDate.Value = r.vehiclejobDate
        cboDirection.Text = r.Direction
        cboDestinationType.Text = r.DestinationType
        chkJobDone.Checked = r.JobDone
        btnDelete.Enabled = True
    End Sub

    ''' <summary>
    ''' Selects in cbo the item that shows as item does, or else the one with the same value
    ''' (ValueMember), e.g. a row's employee read without all the parts of its name.
    ''' </summary>
    Private Sub pickItem(ByVal cbo As ComboBox, ByVal item As Object)
        ' Nothing leaves the combo's current selection unchanged.
        If item Is Nothing Then Exit Sub
        Dim idx As Integer = cbo.FindStringExact(cbo.GetItemText(item))
        ' The fallback runs only when no item shows the same text and the combo has a ValueMember.
        If idx < 0 AndAlso cbo.ValueMember <> "" Then
            Try
                ' CallByName reads the ValueMember property by name, and values are compared as
                ' strings. For example, if that property gives 7 on item and on list entry 3, idx
                ' becomes 3.
                Dim v As String = CStr(CallByName(item, cbo.ValueMember, CallType.Get))
                For i As Integer = 0 To cbo.Items.Count - 1
                    ' The loop does not stop at a match, so the last matching item wins.
                    If CStr(CallByName(cbo.Items(i), cbo.ValueMember, CallType.Get)) = v Then idx = i
                Next
            Catch ex As Exception
            End Try
        End If
        ' When nothing matches, the previous selection stays, and Save would use it.
        If idx >= 0 Then cbo.SelectedIndex = idx
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        cleaner()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub UITransportVehicles_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim cb As New loadsticombos
            cb.loadCarNumbers(cboVehicle)
            cb.loadDrivers(cboDriver)
            ' The fixed lists are added before cleaner runs so that cleaner's direction text can
            ' match an item.
            cboDirection.Items.AddRange(New Object() {"IN", "OUT"})
            cboDestinationType.Items.AddRange(New Object() {"YARD", "TERMINAL", "SHIPYARD", "CLIENT"})
            ' cleaner runs before loadList so the form opens ready to add a new row.
            cleaner()
            loadList()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
