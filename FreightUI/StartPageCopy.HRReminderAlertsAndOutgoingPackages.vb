' Fills the HR reminder alert list for the current employee and department, and reloads outgoing
' packages when that list is clicked. The reminder routine fetches the reminders, checks the
' server connection, builds one colour-coded row per reminder and raises an announcement when any
' rows exist. When the server is unreachable, it stops the periodic timers instead.
Imports LansaVex

Partial Public Class StartPageCopy
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The await keeps the UI responsive while getLvOutgoing runs, and any exception from it is
    ''' swallowed.
    ''' </summary>
    Private Async Sub lvOutgoingPackages_Click(sender As Object, e As EventArgs) Handles lvOutgoingPackages.Click
        Try
            Await getLvOutgoing()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Callers cannot await this Async Sub, and the outer Catch swallows every failure, leaving the
    ''' list only partly filled.
    ''' </summary>
    Private Async Sub fillHR_ReminderAlerts()
        Try
            Dim x As Integer = 0
            Dim objReminder As New Hr_reminder(0, "", Nothing, Nothing, Nothing, " ", Nothing, Nothing, Nothing, Nothing, Nothing)
            lvStickerAlert.Items.Clear()
            Dim totalRecs As Decimal = 0
            ' The query runs before the connection check, so its result is thrown away when the
            ' server is unreachable.
            Dim remind_list = Await objReminder.selectHR_remindersAlert(myEmployeeID, myDeptId)

            If Conn.CanConnect Then
                lblServerError.Visible = False

            Else
                lblServerError.Visible = True
                lblServerError.Text = "SERVER"
                ' These four timers stay stopped until other code restarts them.
                tmrreminderCheck.Stop()
                tmrAnnouncements.Stop()
                tmrBlinking.Stop()
                tmrMarketingEstimates.Stop()

                Return

            End If

            Try
                If remind_list Is Nothing Then
                    tmrAnnouncements.Stop()
                End If
            Catch ex As Exception
                tmrAnnouncements.Stop()
            End Try

            For Each hr_remind As hr_reminder In remind_list
                ' Each reminder restarts the announcements timer, so it runs whenever at least one
                ' reminder is shown.
                tmrAnnouncements.Start()
                Dim lvItem As New System.Windows.Forms.ListViewItem(hr_remind.NextReminderDate.ToString("ddd, dd MMM yyyy"))
                lvItem.SubItems.Add(hr_remind.hr_remindertype.Name)
                lvItem.SubItems.Add(hr_remind.venue)
                lvItem.SubItems.Add(hr_remind.Details)
                lvItem.SubItems.Add(hr_remind.HrReminderID)
                lvItem.SubItems.Add(hr_remind.LastRenewedDate)
                lvItem.SubItems.Add(hr_remind.ItemFinished)
                lvItem.SubItems.Add(hr_remind.NextReminderDate)
                lvItem.SubItems.Add(hr_remind.Asset.Description)
                lvItem.SubItems.Add(hr_remind.Asset.assetID)
                ' The three colour cases never overlap. A date 3 days ahead gives a DateDiff of 3
                ' and turns blue, a past date turns red, and a date more than 5 days ahead keeps
                ' the default colour.
                If hr_remind.NextReminderDate < Today.Date Then
                    lvItem.UseItemStyleForSubItems = True
                    lvItem.ForeColor = Color.Red
                End If
                If hr_remind.NextReminderDate = Today.Date Then
                    lvItem.UseItemStyleForSubItems = True
                    lvItem.ForeColor = Color.LawnGreen
                End If
                If DateDiff(DateInterval.Day, Now.Date, hr_remind.NextReminderDate) <= 5 And (DateDiff(DateInterval.Day, Now.Date, hr_remind.NextReminderDate) > 0) Then
                    lvItem.UseItemStyleForSubItems = True
                    lvItem.ForeColor = Color.Blue
                End If
                ' The Tag keeps the whole reminder for later handlers.
                lvItem.Tag = hr_remind
                lvStickerAlert.Items.Add(lvItem)

            Next
            If lvStickerAlert.Items.Count > 0 Then
                reminderAnnouncementAlert("You have Announcements")
                ReminderNoSeen = lvStickerAlert.Items.Count

            End If

        Catch ex As Exception
        End Try


    End Sub
End Class
