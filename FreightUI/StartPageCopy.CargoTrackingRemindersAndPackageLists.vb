' Fills the start page's cargo labels with import and export summary counts from cargosummary,
' refreshes reminder counts while switching the page's timers on or off according to whether the
' server connection is available, and copies the ids of the selected rows in the two package list
' views into form-level fields. Each routine catches its own exceptions, so a failure leaves the
' controls as they were, except in reminders, where it shows the server error state.
Imports LansaVex

Partial Public Class StartPageCopy
    Inherits Form

    Private Async Sub cargoImporttrackDirector()
        Try
            Dim cargo As New cargosummary()
            Dim final = Await cargo.cargoImportsummaryDirector()

            lblDirPendingBLs.Text = final(0)
            ' IIf turns a zero count into "-" and shows any other value as is: 0 shows "-", 7
            ' shows "7". The first element, final(0), is shown even when it is zero.
            lblDirBLReceivedMonth.Text = IIf(final(1) = 0, "-", final(1))
            lblDirContainersReceived.Text = IIf(final(2) = 0, "-", final(2))
            lblDirTotalContainersAtTerminal.Text = IIf(final(3) = 0, "-", final(3))
            lblDirContainersCleared.Text = IIf(final(4) = 0, "-", final(4))
        Catch ex As Exception

        End Try

    End Sub


    Private Async Sub cargoExporttrack()
        Try
            Dim cargo As New cargosummary()
            Dim final = Await cargo.cargoExportsummary()

            lblExportEmptyContainers.Text = final(0)
            ' Same zero-to-dash rule as the import labels. The six elements of final map in order
            ' to the six export labels, starting with empty containers.
            lblExportLoaded.Text = IIf(final(1) = 0, "-", final(1))
            lblExportCustoms.Text = IIf(final(2) = 0, "-", final(2))
            lblExportAwaitingShipment.Text = IIf(final(3) = 0, "-", final(3))
            lblExportShipside.Text = IIf(final(4) = 0, "-", final(4))
            lblExportShipped.Text = IIf(final(5) = 0, "-", final(5))
        Catch ex As Exception

        End Try

    End Sub

    Private Async Sub reminders()
        Dim reminder As New reminder
        Try
            ' When the connection is down, "SERVER" is shown and all four timers are stopped
            ' before any reminder query runs. When it is up, the timers are restarted.
            If conn.CanConnect = False Then
                lblServerError.Visible = True
                lblServerError.Text = "SERVER"
                tmrreminderCheck.Stop()
                tmrAnnouncements.Stop()
                tmrBlinking.Stop()
                tmrMarketingEstimates.Stop()
                Exit Sub
            Else
                lblServerError.Visible = False
                tmrreminderCheck.Start()
                tmrAnnouncements.Start()
                tmrBlinking.Start()
                ' The marketing estimates timer starts only for the Accounts or Accounting group,
                ' or when the Accounts flag is set.
                If UserGroup = "Accounts" Or UserGroup = "Accounting" Or Accounts Then
                    tmrMarketingEstimates.Start()
                End If
            End If
            lnkReminders.Text = Await reminder.selectUserreminderCount(myuserid)
            lnkNewReminders.Text = Await reminder.selectNotSeenCount(myuserid)
            ' The not-seen count is fetched a second time for this label rather than copied from
            ' the link above.
            lblNewReminder.Text = Await reminder.selectNotSeenCount(myuserid)

            ' Connectivity is checked again after the queries, so a connection lost while they ran
            ' brings back the error state and stops the timers.
            If conn.CanConnect = False Then
                lblServerError.Visible = True
                lblServerError.Text = "SERVER"
                tmrreminderCheck.Stop()
                tmrAnnouncements.Stop()
                tmrBlinking.Stop()
                tmrMarketingEstimates.Stop()
                Exit Sub
            Else
                lblServerError.Visible = False
            End If
        Catch ex As Exception
            lblServerError.Visible = True
            lblServerError.Text = "SERVER"
            tmrreminderCheck.Stop()
            tmrAnnouncements.Stop()
            tmrBlinking.Stop()
            tmrMarketingEstimates.Stop()

        End Try

    End Sub

    Private Async Sub lvPackages_Click(ByVal sender As Object, ByVal e As EventArgs) Handles lvPackages.Click
        Try
            Dim rese = Await getLvPackages()
        Catch ex As Exception

        End Try


    End Sub

    Private Async Function getLvPackages() As Task(Of String)
        Try
            Await System.Threading.Tasks.Task.Delay(10)
            ' Each selected row overwrites packageID, so when several rows are selected the last
            ' one's id is kept.
            For Each x As package In lvPackages.SelectedObjects
                Dim item As package
                item = x
                packageID = x.packageid


                item = Nothing

            Next

            Return "Finished"
        Catch ex As Exception
            Return "error"
        End Try
    End Function

    Private Async Function getLvOutgoing() As Task(Of String)
        Try
            Await System.Threading.Tasks.Task.Delay(10)
            For Each x As outgoingitem In lvOutgoingPackages.SelectedObjects
                Dim item As outgoingitem
                item = x
                outgoingID = x.outgoingitemID
                pkgItemID = x.myitem.Itemid
                waybillID = x.Waybill.waybillid
                ' The dispatch menu is enabled only for a positive waybill id. For example,
                ' waybillid 0 disables it, and with several rows selected the last row decides.
                If waybillID > 0 Then
                    cmuDispatchPackage.Enabled = True
                Else
                    cmuDispatchPackage.Enabled = False
                End If

                item = Nothing

            Next

            Return "Finished"
        Catch ex As Exception
            Return "error"
        End Try
    End Function
End Class
