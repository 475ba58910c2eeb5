' Lists shipments held up by CCVR clearing and by duty on two navigator pages, and saves a delay
' reason and update note for the shipment picked in either list. Each list comes from a package
' query and is loaded into an object list view, with a count label beside it. Clicking a row
' copies that row's norrarix ID and delay text into the page's boxes. The page's update button
' then saves those boxes against that ID and reloads the list. Both pages share the one ID field,
' and switching pages clears it.
Imports LansaVex
Public Class UIClearingDelays

    ''' <summary>
    ''' Holds the norrarix ID of the last clicked row on either page, with 0 meaning none. Both save
    ''' routines refuse to run while it is 0.
    ''' </summary>
    Dim norrarixID As Integer = 0
    ''' <summary>
    ''' The reason combos are filled before either list, so they hold their choices before a row's
    ''' text is copied into them.
    ''' </summary>
    Private Sub UIClearingDelays_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadReasons()

        loadCCVRPendingShipment()
        loadDutyPendingShipment()
    End Sub
    Private Sub loadCCVRPendingShipment()
        ' This package is used only to run the CCVR delay query, whose ArrayList of package rows
        ' feeds the list view.
        Dim dbpackage As New package(0, Nothing, Nothing, "", "", "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)

        Dim databaseArray As ArrayList
        databaseArray = dbpackage.selectClientDelayCCVR

        lvClearingDelays.SetObjects(databaseArray)

        ' The label counts rows in the view, so 12 pending shipments show as "12 BLs".
        lblCCVRBLs.Text = lvClearingDelays.Items.Count & " BLs"
    End Sub
    Private Sub loadReasons()
        Dim sticombos As New loadsticombos
        sticombos.loadDelayReasons(cboCCVRDelayReason)
        sticombos.loadDelayReasons(cboDutyDelayReason)
    End Sub
    Private Sub loadDutyPendingShipment()
        Dim dbpackage As New package(0, Nothing, Nothing, "", "", "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)

        Dim databaseArray As ArrayList
        databaseArray = dbpackage.selectClientDelayDuty

        lvDutyDelay.SetObjects(databaseArray)

        lblDutyBLs.Text = lvDutyDelay.Items.Count & " BLs"
    End Sub
    ''' <summary>
    ''' Reloads both lists but leaves norrarixID unchanged, so the last clicked shipment is still
    ''' the save target.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        loadCCVRPendingShipment()
        loadDutyPendingShipment()
    End Sub

    Private Sub btnAddShipLineRelase_Click(sender As Object, e As EventArgs) Handles btnAddShipLineRelase.Click
        upDateDelayReason()
    End Sub
    Private Sub upDateDelayReason()
        Try

            ' With no row clicked, or just after a page switch, the button does nothing and shows
            ' no message.
            If norrarixID > 0 Then

                ' The norrarix is built with the chosen ID and a User for myuserid. Only
                ' DelayReason and DelayReasonUpdate are set before EditDelayReason is called.
                Dim norrarix As New norrarix(norrarixID, Nothing, "", Nothing, "", 0D, 0D, "", "", New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
                norrarix.DelayReason = cboCCVRDelayReason.Text
                norrarix.DelayReasonUpdate = txtDelayUpdate.Text
                ' Clearing the boxes only on success keeps the typed text on screen when the save
                ' fails.
                If norrarix.EditDelayReason Then
                    cboCCVRDelayReason.Text = ""
                    txtDelayUpdate.Text = ""
                Else
                    MsgBox("The delay reason could not be saved.", MsgBoxStyle.Exclamation)
                End If
                ' The reason lists and this tab's list reload whether or not the save succeeded.
                ' norrarixID stays set, so a second Update saves to the same shipment again.
                loadReasons()
                loadCCVRPendingShipment()
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Works like upDateDelayReason for the duty page, using the duty combo and note box, and
    ''' reloads only the duty list.
    ''' </summary>
    Private Sub upDutyDelayReason()
        Try
            If norrarixID > 0 Then
                Dim norrarix As New norrarix(norrarixID, Nothing, "", Nothing, "", 0D, 0D, "", "", New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
                norrarix.DelayReason = cboDutyDelayReason.Text
                norrarix.DelayReasonUpdate = txtDutyDelayReasonUpdate.Text
                If norrarix.EditDelayReason Then
                    cboDutyDelayReason.Text = ""
                    txtDutyDelayReasonUpdate.Text = ""
                Else
                    MsgBox("The duty delay reason could not be saved.", MsgBoxStyle.Exclamation)
                End If
                loadReasons()
                loadDutyPendingShipment()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub KryptonNavigator1_SelectedPageChanged(sender As Object, e As EventArgs) Handles KryptonNavigator1.SelectedPageChanged
        ' Clearing the ID here stops a row clicked on one page from being saved by the other
        ' page's button.
        norrarixID = 0
        ' Pages are matched by their Name string, so renaming a page in the designer stops its
        ' list from reloading here.
        If KryptonNavigator1.SelectedPage.Name = "krPageCCVRDelays" Then

            loadCCVRPendingShipment()
        End If
        If KryptonNavigator1.SelectedPage.Name = "krPageDutyDelays" Then

            loadDutyPendingShipment()
        End If
    End Sub
    ''' <summary>
    ''' This button saves the duty page's reason.
    ''' </summary>
    Private Sub StiButton1_Click(sender As Object, e As EventArgs) Handles StiButton1.Click
        upDutyDelayReason()
    End Sub
    ''' <summary>
    ''' Reloads only the duty list and leaves the selected ID as it was.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        loadDutyPendingShipment()
    End Sub
    Private Async Function GetDutyDelayLVObjects() As Task(Of String)
        Try

            ' Awaiting the short delay hands control back to the message loop before
            ' SelectedObjects is read after the click.
            Await Threading.Tasks.Task.Delay(10)
            ' MultiSelect is off, so this runs at most once. A click that selects nothing leaves
            ' norrarixID and the boxes as they were, and the earlier shipment stays the save
            ' target.
            For Each package As package In lvDutyDelay.SelectedObjects
                With package
                    norrarixID = .norrarix.norrarixid
                    cboDutyDelayReason.Text = .norrarix.DelayReason
                    txtDutyDelayReasonUpdate.Text = .norrarix.DelayReasonUpdate

                End With
            Next
            ' Both the normal and the error path return "OK", and the click handler ignores the
            ' value.
            Return "OK"
        Catch ex As Exception
            Return "OK"
        End Try
    End Function
    ''' <summary>
    ''' Mirrors GetDutyDelayLVObjects for the CCVR list, filling the CCVR combo and note box.
    ''' </summary>
    Private Async Function GetCCVRDelayLVObjects() As Task(Of String)
        Try
            Await Threading.Tasks.Task.Delay(10)
            For Each package As package In lvClearingDelays.SelectedObjects
                With package
                    norrarixID = .norrarix.norrarixid
                    txtDelayUpdate.Text = .norrarix.DelayReasonUpdate
                    cboCCVRDelayReason.Text = .norrarix.DelayReason

                End With
            Next
            Return "OK"
        Catch ex As Exception
            Return "OK"
        End Try
    End Function
    ''' <summary>
    ''' The Async Sub handler lets the click return at once; the row's values arrive once the
    ''' awaited function resumes.
    ''' </summary>
    Private Async Sub lvClearingDelays_Click(sender As Object, e As EventArgs) Handles lvClearingDelays.Click
        Try
            Await GetCCVRDelayLVObjects()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Clicking a duty row loads its ID and text the same way, and it also replaces any ID taken
    ''' from the CCVR list.
    ''' </summary>
    Private Async Sub lvDutyDelay_Click(sender As Object, e As EventArgs) Handles lvDutyDelay.Click
        Try
            Await GetDutyDelayLVObjects()
        Catch ex As Exception

        End Try
    End Sub
End Class
