' Shows the truck trips for the date picked in Dtlogdate in lvList and saves edits back through
' TruckTrip. Loading the form or changing the date refills the list, and clicking a row copies the
' selected trip into the form-level fields. Editing the TruckStatus or Location cell swaps in a
' combo box, and finishing an edit writes the new value into those same fields. CellEditFinished
' then builds a TruckTrip from the fields, adds it and reloads. The cancel menu item deletes the
' trip whose id was last copied by a row click.
Imports LansaVex

Public Class UIDayTruckTrips
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' These fields carry one trip between events: a row click fills them, cell edits overwrite
    ''' single values, and AddTruckTrip and deleteTruckTrip read them. They are never cleared, so
    ''' values from an earlier row stay until replaced.
    ''' </summary>
    Dim ld As New loadsticombos
    Dim locateID As Integer = 0
    Dim locationName As String = ""
    Dim tStatus As String = ""
    Dim VehicleID As Integer
    Dim Tripdate As Date
    Dim NoTrips As Integer
    Dim tripID As Integer
    Private Sub UITruckTrips_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadDayTrips()
    End Sub

    Private Sub loadDayTrips()
        Dim day As New TruckTrip
        ' Only the date part of the picker is passed, so the time of day does not change which
        ' trips are listed.
        Dim listVehicle As ArrayList = day.selectTruckTripList(Dtlogdate.Value.Date)
        lvList.SetObjects(listVehicle)
    End Sub

    Private Sub lvDeliveryPending_CellEditStarting(ByVal sender As Object, ByVal e As BrightIdeasSoftware.CellEditEventArgs) Handles lvList.CellEditStarting

        Try

            Dim cboStatus As Stimulsoft.Controls.StiComboBox = New Stimulsoft.Controls.StiComboBox()
            Dim cboLocation As Stimulsoft.Controls.StiComboBox = New Stimulsoft.Controls.StiComboBox()
            ' Only the TruckStatus and Location columns get a combo box; other columns keep the
            ' list view's own editor, and any exception here is swallowed.
            Select Case e.Column.AspectName
                Case "TruckStatus"

                    cboStatus.SetBounds(e.CellBounds.X, e.CellBounds.Y, e.CellBounds.Width,
                                                e.CellBounds.Height)
                    cboStatus.Font = CType(sender, BrightIdeasSoftware.ObjectListView).Font
                    ' DropDown lets the user type a status that is not in the loaded list, while
                    ' Location uses DropDownList.
                    cboStatus.DropDownStyle = ComboBoxStyle.DropDown
                    ld.loadVehicletStatus(cboStatus)
                    cboStatus.Text = e.Value
                    e.Control = cboStatus

                Case "Location"

                    cboLocation.SetBounds(e.CellBounds.X, e.CellBounds.Y, e.CellBounds.Width,
                                                e.CellBounds.Height)
                    cboLocation.Font = CType(sender, BrightIdeasSoftware.ObjectListView).Font
                    cboLocation.DropDownStyle = ComboBoxStyle.DropDownList
                    ld.loadCardestinations(cboLocation)
                    cboLocation.Text = e.Value
                    e.Control = cboLocation

            End Select

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Dtlogdate_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Dtlogdate.ValueChanged
        loadDayTrips()
    End Sub

    Private Sub AddTruckTrip()
        ' The trip date comes from Dtlogdate rather than Tripdate, and the user comes from
        ' myuserid.
        Dim truck As New TruckTrip(tripID, NoTrips, New logcompanyvehicle(VehicleID), tStatus, locationName, Dtlogdate.Value.Date, New User(myuserid))

        truck.addTruckTrip()
        loadDayTrips()
    End Sub

    Private Sub deleteTruckTrip()
        ' Only tripID is used for the delete, and the list is not reloaded here, so the caller
        ' reloads afterwards.
        Dim truck As New TruckTrip(tripID, 0, Nothing, "", "", Nothing, Nothing, Nothing)
        truck.deleteTruckTrip()
    End Sub

    Private Sub lvList_CellEditFinishing(sender As Object, e As BrightIdeasSoftware.CellEditEventArgs) Handles lvList.CellEditFinishing
        Try

            If TypeOf e.Control Is Stimulsoft.Controls.StiComboBox And e.Column.AspectName = "Location" Then


                e.NewValue = (CType(e.Control, Stimulsoft.Controls.StiComboBox).Text)

                If e.NewValue = "" Then
                    e.NewValue = ""
                End If
                ' The combo text goes straight into the row object as well as into locationName,
                ' which AddTruckTrip later reads.
                e.Column.PutValue(e.RowObject, CType(e.Control, Stimulsoft.Controls.StiComboBox).Text)
                locationName = e.NewValue
            End If
            If TypeOf e.Control Is Stimulsoft.Controls.StiComboBox And e.Column.AspectName = "TruckStatus" Then


                e.NewValue = (CType(e.Control, Stimulsoft.Controls.StiComboBox).Text)

                If e.NewValue = "" Then
                    e.NewValue = ""
                End If
                e.Column.PutValue(e.RowObject, CType(e.Control, Stimulsoft.Controls.StiComboBox).Text)
                tStatus = e.NewValue
            End If


            If e.Column.AspectName = "Trips" Then
                If e.NewValue = 0 Then
                    e.NewValue = 0
                End If
                NoTrips = e.NewValue
            End If


        Catch ex As Exception

        End Try
    End Sub

    Private Sub CancelTripToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CancelTripToolStripMenuItem.Click
        Dim ansBack As Integer = MsgBox("Are you sure you want to cancel the selected trip?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation")
        Select Case ansBack
            Case vbYes
                deleteTruckTrip()
                loadDayTrips()
        End Select
    End Sub

    Private Sub lvList_CellEditFinished(sender As Object, e As BrightIdeasSoftware.CellEditEventArgs) Handles lvList.CellEditFinished
        ' Or evaluates all three tests, and any one is enough; NoTrips starts at 0, so the first
        ' test holds unless a negative trip count was entered.
        If NoTrips >= 0 Or locationName.Length > 0 Or tStatus.Length > 0 Then
            AddTruckTrip()

        End If

    End Sub
    Private Async Function GetLVTruckTrip() As Task(Of String)
        Try
            ' Awaiting the delay returns control to lvList_Click's caller before the fields are
            ' copied.
            Await Threading.Tasks.Task.Delay(10)

            ' With several rows selected, the last row's values win; with none selected, the
            ' fields keep their old values.
            For Each truck As TruckTrip In lvList.SelectedObjects
                With truck
                    tripID = .TruckTripid
                    locationName = .Location
                    VehicleID = .Vehicle.vehicleid
                    Tripdate = .TripDate
                    tStatus = .TruckStatus
                    NoTrips = .Trips
                End With
            Next

            Return "OK"

        Catch ex As Exception
            Return "error"
        End Try
    End Function
    Private Async Sub lvList_Click(sender As Object, e As EventArgs) Handles lvList.Click
        Try

            Await GetLVTruckTrip()

        Catch ex As Exception

        End Try
    End Sub
End Class
