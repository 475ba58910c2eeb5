Imports LansaVex
''' <summary>
''' Start page of the transport section: where each company vehicle is and who has it, the renewals
''' (stickers, insurance, roadworthiness) of the vehicles with the expired or soon-due ones marked,
''' and the number of pending issues of the user.
''' </summary>
Public Class StartPageTransport
    Private Sub StartPageTransport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        loadAll()
    End Sub
    Private Sub loadAll()
        Cursor.Current = Cursors.WaitCursor
        VehicleLocations()
        Renewals()
        PendingIssues()
        Cursor.Current = Cursors.Default
    End Sub
    ''' <summary>
    ''' Each company vehicle with its description, location and the employee it is assigned to.
    ''' </summary>
    Private Sub VehicleLocations()
        lvVehicles.Items.Clear()
        Try
            Dim vehicles As ArrayList = New logcompanyvehicle().SelectAllCompanyVehicleAndAssign()
            If vehicles Is Nothing Then Exit Sub
            For Each v As logcompanyvehicle In vehicles
                Dim lv As New ListViewItem(v.VehicleReg)
                lv.SubItems.Add(v.description)
                lv.SubItems.Add(v.VehicleLocation.destinationName)
                lv.SubItems.Add(v.employeeUser.Fullname)
                lv.SubItems.Add(v.employeeUser.phone)
                lv.Tag = v
                lvVehicles.Items.Add(lv)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' The renewal items of the vehicles that are not finished, earliest expiry first. Expired
    ''' items are shown in red, items due within 30 days in orange.
    ''' </summary>
    Private Sub Renewals()
        lvRenewals.Items.Clear()
        Try
            Dim stickers As ArrayList = New vehiclesticker().selectAllVehicleStickers()
            If stickers Is Nothing Then Exit Sub
            Dim due = From s As vehiclesticker In stickers Where s.ItemFinished = 0 Order By s.expirydate Select s
            For Each s As vehiclesticker In due
                Dim lv As New ListViewItem(s.logcompanyvehicle.VehicleReg)
                lv.SubItems.Add(s.logsticker.stickerName)
                lv.SubItems.Add(s.expirydate.ToShortDateString)
                lv.SubItems.Add(s.LastRenewedDate.ToShortDateString)
                lv.SubItems.Add(s.Details)
                If s.expirydate < Now.Date Then
                    lv.ForeColor = Color.Red
                ElseIf s.expirydate <= Now.Date.AddDays(30) Then
                    lv.ForeColor = Color.DarkOrange
                End If
                lv.Tag = s
                lvRenewals.Items.Add(lv)
            Next
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub PendingIssues()
        Dim issues As New Issue(0, Nothing, "", New LansaVex.User(myuserid))
        lnkPendingIssues.Text = issues.SelectPendingIssue()
    End Sub
    Private Sub lnkPendingIssues_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkPendingIssues.LinkClicked
        UIIssuesList.ShowDialog()
        PendingIssues()
    End Sub
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        loadAll()
    End Sub
    Private Sub worker_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub
End Class
