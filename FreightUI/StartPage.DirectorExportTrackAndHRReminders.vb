' Fills the start page's dashboard labels and HR reminder list from LansaVex data calls. The two
' cargo methods await a summary ArrayList and copy its counts, by position, into fixed labels,
' showing a dash for zero. The reminder method rebuilds the alert ListView, colours each row by
' how close its date is, and starts tmrAnnouncement when any row exists. That timer's tick then
' flashes the announcements tab text. Every method swallows exceptions, so a failure part way
' through leaves some labels updated and others not.
Imports LansaVex

Partial Public Class StartPage
    Inherits System.Windows.Forms.Form

    'Directors View
    Private Async Sub cargoImporttrackDirector()
        Try
            Dim MysummaryImport As New LansaVex.cargosummary
            Dim arrImportNos As ArrayList

            arrImportNos = Await MysummaryImport.cargoImportsummaryDirector
            ' Index 0 is shown even when it is zero. Indexes 1 to 7 map by position to the labels
            ' below, so the order that cargoImportsummaryDirector returns must match this order.
            lblDirPendingBLs.Text = arrImportNos(0)
            ' IIf evaluates both branches and returns Object. A count of 0 shows "-", and a count
            ' of 12 shows "12".
            lblDirBLReceivedMonth.Text = IIf(arrImportNos(1) = 0, "-", arrImportNos(1))
            lblDir20FTReceived.Text = IIf(arrImportNos(2) = 0, "-", arrImportNos(2))
            lblDirTotalContainersAtTerminal.Text = IIf(arrImportNos(3) = 0, "-", arrImportNos(3))
            lblDirContainersCleared.Text = IIf(arrImportNos(4) = 0, "-", arrImportNos(4))
            lblDir40FTReceived.Text = IIf(arrImportNos(5) = 0, "-", arrImportNos(5))
            lblDirPARTReceived.Text = IIf(arrImportNos(6) = 0, "-", arrImportNos(6))

            lblAWBReceived.Text = IIf(arrImportNos(7) = 0, "-", arrImportNos(7))

        Catch ex As Exception

        End Try

    End Sub
    'End of Directors View

    'TRACK  EXPORT
    Private Async Sub cargoExporttrack()
        Try
            Dim MysummaryExport As New LansaVex.cargosummary
            Dim arrExportNos As ArrayList
            arrExportNos = Await MysummaryExport.cargoExportsummary
            ' This follows the same positional rule as the import view: six entries, with index 0
            ' shown as is and indexes 1 to 5 shown as a dash when zero.
            lblExportEmptyContainers.Text = arrExportNos(0)
            lblExportLoaded.Text = IIf(arrExportNos(1) = 0, "-", arrExportNos(1))
            lblExportCustoms.Text = IIf(arrExportNos(2) = 0, "-", arrExportNos(2))
            lblExportAwaitingShipment.Text = IIf(arrExportNos(3) = 0, "-", arrExportNos(3))
            lblExportShipside.Text = IIf(arrExportNos(4) = 0, "-", arrExportNos(4))
            lblExportShipped.Text = IIf(arrExportNos(5) = 0, "-", arrExportNos(5))
        Catch ex As Exception

        End Try

    End Sub
    'End of EXPORT

    'START PAGE STARTING METHODS
    Private Async Sub fillHR_ReminderAlerts()
        Try
            Dim nos As Integer = 0

            Dim helper As New LansaVex.hr_reminder(0, "", Nothing, Nothing, Nothing, " ", Nothing, 0, Nothing, Nothing, Nothing)
            ' Clearing first makes each call rebuild the list rather than add duplicate rows.
            lvStickerAlert.Items.Clear()
            Dim reminderlst As ArrayList
            Dim fin As Decimal
            fin = 0
            reminderlst = Await helper.selectHR_remindersAlert(ModMain.myEmployeeID, ModMain.myDeptId)
            ' The connection test runs only after the query's await completes. If the server can't
            ' be reached, the warning label is shown and all four polling timers stop, and none of
            ' them starts again here.
            If LansaVex.conn.CanConnect = False Then
                lblServerError.Visible = True
                lblServerError.Text = "SERVER"
                tmrreminderCheck.Stop()
                tmrAnnouncements.Stop()
                tmrBlinking.Stop()
                tmrMarketingEstimates.Stop()
            Else
                lblServerError.Visible = False
                Try
                    If reminderlst Is Nothing Then
                        tmrAnnouncements.Stop()
                    End If
                Catch ex As Exception
                    tmrAnnouncements.Stop()
                End Try

                For Each reminder As LansaVex.hr_reminder In reminderlst
                    ' This is tmrAnnouncements, started again for every reminder. It is a
                    ' different timer from tmrAnnouncement, which is started below.
                    tmrAnnouncements.Start()
                    Dim lv As New ListViewItem(reminder.NextReminderDate.ToString("ddd, dd MMM yyyy"))
                    lv.SubItems.Add(reminder.hr_remindertype.Name)
                    lv.SubItems.Add(reminder.venue)
                    lv.SubItems.Add(reminder.Details)
                    lv.SubItems.Add(reminder.HrReminderID)
                    lv.SubItems.Add(reminder.LastRenewedDate)
                    lv.SubItems.Add(reminder.ItemFinished)
                    lv.SubItems.Add(reminder.NextReminderDate)
                    lv.SubItems.Add(reminder.Asset.Description)
                    lv.SubItems.Add(reminder.Asset.assetID)


                    ' The three colour tests don't overlap: past dates are red, today is green,
                    ' and 1 to 5 days ahead is blue. A reminder due in 6 days keeps the default
                    ' colour.
                    If reminder.NextReminderDate < Today.Date Then
                        lv.UseItemStyleForSubItems = True
                        lv.ForeColor = Color.Red
                    End If
                    If reminder.NextReminderDate = Today.Date Then
                        lv.UseItemStyleForSubItems = True
                        lv.ForeColor = Color.LawnGreen
                    End If
                    If DateDiff(DateInterval.Day, Now.Date, reminder.NextReminderDate) <= 5 And DateDiff(DateInterval.Day, Now.Date, reminder.NextReminderDate) > 0 Then
                        lv.UseItemStyleForSubItems = True
                        lv.ForeColor = Color.Blue
                    End If
                    ' Tag holds the whole reminder object, so other handlers can read it back from
                    ' a selected row.
                    lv.Tag = reminder 'the important bit
                    lvStickerAlert.Items.Add(lv)
                Next
                If lvStickerAlert.Items.Count > 0 Then
                    reminderAnnouncementAlert("You have Announcements")
                    ReminderNoSeen = lvStickerAlert.Items.Count
                    tmrAnnouncement.Start()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Async Sub tmrAnnouncement_Tick(sender As Object, e As EventArgs) Handles tmrAnnouncement.Tick
        If DatabaseInUse <> "Remote" And remoteDialog = False Then
            krpageAnnouncements.StateCommon.Tab.Content.ShortText.Color1 = Color.Red
            krpageAnnouncements.StateCommon.Tab.Content.ShortText.Color1 = Color.Black
            ' Control returns to the timer at this first Await, so the two one-second steps finish
            ' after Tick has returned, and later ticks can begin while a sequence is still
            ' running.
            Await System.Threading.Tasks.Task.Delay(1000)
            krpageAnnouncements.StateCommon.Tab.Content.ShortText.Color1 = Color.White
            Await System.Threading.Tasks.Task.Delay(1000)
            krpageAnnouncements.StateCommon.Tab.Content.ShortText.Color1 = Color.Red
        End If

    End Sub
End Class
