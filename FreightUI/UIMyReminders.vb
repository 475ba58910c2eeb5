' Shows the signed-in user's reminders in a list view and lets them view, edit, add or delete
' them. fill_Listview loads the rows asynchronously when the form loads and each time it is
' activated, so closing an AddReminder dialog refreshes the list. Clicking a row copies its id,
' details, date and author from fixed sub-item positions into form fields, which the menu actions
' then use. Closing the form marks the user's reminders as seen.
Imports FreightUI.ModMain
Imports LansaVex
Public Class UIMyReminders
    Dim auser As New User(ModMain.myuserid, "", ModMain.myUserName, "", "", Nothing, "", True, True, True, True, True, True, False, False, False,
                          False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True,
                          False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    ''' <summary>
    ''' Set by lvReminders_Click from the selected row; they keep the previous selection's values
    ''' until another row is read successfully.
    ''' </summary>
    Dim remID As Integer
    Dim remdetails As String
    Dim remdate As Date
    Dim remby As String
    Private Sub UIMyReminders_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        fill_Listview()
    End Sub

    Private Sub lvReminders_Click(sender As Object, e As EventArgs) Handles lvReminders.Click
        tsmnuCompleted.Enabled = True
        tsmnuEdit.Enabled = True
        tsViewDetails.Enabled = True
        Try
            ' Throws when no row is selected; the catch then disables the menu items so the values
            ' from the previous selection are not acted on.
            Dim lvo As ListViewItem = lvReminders.SelectedItems(0)
            ' The sub-item indexes follow the order fill_Listview adds them: 0 details, 1 date, 2
            ' stamp, 3 author, 4 status, 5 id.
            remID = lvo.SubItems(5).Text
            remdetails = lvo.Text
            remdate = lvo.SubItems(1).Text
            ' Holds "Me" rather than a name when the current user wrote the reminder.
            remby = lvo.SubItems(3).Text
        Catch ex As Exception
            tsmnuCompleted.Enabled = False
            tsmnuEdit.Enabled = False
            tsViewDetails.Enabled = False
        End Try

    End Sub

    Private Sub tsmnuCompleted_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmnuCompleted.Click
        ' Only the id is needed to delete.
        Dim [rem] As New reminder(remID, "", "", Nothing, Nothing, Nothing, False)

        Select Case MsgBox("This reminder will be deleted, continue?", vbQuestion + vbYesNo)
            Case vbYes
                Dim result = [rem].deletereminder(myuserid)
                ' The list is reloaded only when the delete returns 1; any other result leaves the
                ' row showing.
                If result = 1 Then fill_Listview()

            Case vbNo
        End Select

    End Sub

    Private Sub tsmnuEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmnuEdit.Click
        'Update reminder
        Dim form As New AddReminder(remID, remdetails, remdate)
        form.ShowDialog()
    End Sub

    Private Sub lvReminders_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lvReminders.SelectedIndexChanged

    End Sub

    Private Sub UIMyReminders_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' No reminder id is given; the seen flag is sent together with the current user's id.
        Dim [rem] As New reminder(Nothing, "", "", Nothing, Nothing, Nothing, False)
        [rem].seen = True
        [rem].reminderSeen(myuserid)
    End Sub

    Private Sub UIMyReminders_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        fill_Listview()
    End Sub

    Private Sub viewDetails_Click(sender As Object, e As EventArgs) Handles tsViewDetails.Click
        'View the Details of the reminders
        Dim form As New AddReminder(remID, remdetails, remdate, remby, "")
        form.KryptonHeader1.Text = "Reminder Details"
        form.txtRemDetails.Enabled = True
        form.pnlMain.Enabled = True
        form.Height = 208
        form.ShowDialog()
    End Sub

    Private Sub tsmunNewReminder_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmunNewReminder.Click
        ' The list refreshes through the Activated handler after this dialog closes.
        AddReminder.ShowDialog()

    End Sub

    Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs)
        PrintForm1.DocumentName = ("My Reminders")
        PrintForm1.PrintAction = Printing.PrintAction.PrintToPreview
        PrintForm1.Print()

    End Sub
    Private Sub lvReminders_KeyUp(sender As Object, e As KeyEventArgs) Handles lvReminders.KeyUp
        Try
            ' Re-reads the selection so the cached fields and menu states follow the row chosen
            ' with the keyboard.
            If e.KeyCode = Keys.Right Or e.KeyCode = Keys.Left Then
                'Update the selection when the right or left key is pressed
                lvReminders_Click(sender, e)

            Else

            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub lvReminders_DoubleClick(sender As Object, e As EventArgs) Handles lvReminders.DoubleClick
        Try
            tsViewDetails.PerformClick()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Rows are cleared only after the await returns, so the old rows stay visible while the data
    ''' loads. The status column shows "New" when seen equals 0.
    ''' </summary>
    Private Async Sub fill_Listview()
        Dim nrem As Integer = 0
        Dim myRem As New reminder(Nothing, "", "", Nothing, Nothing, Nothing, False)

        Cursor.Current = Cursors.WaitCursor

        Try

            Dim lstReminders As ArrayList = Await myRem.selectUserreminder(myuserid)
            lvReminders.Items.Clear()

            For Each drem As reminder In lstReminders
                Dim lvItem As New ListViewItem(drem.reminderDetails)
                lvItem.SubItems.Add(drem.reminderDate.ToString("ddd, dd MMM yyyy"))
                lvItem.SubItems.Add(drem.reminderStamp)
                ' The author shows as "Me" when the name matches the user's full name.
                ' lvReminders_Click then stores "Me" in remby.
                If drem.myUser.name = ModMain.myUserFullName Then
                    lvItem.SubItems.Add("Me")
                Else
                    lvItem.SubItems.Add(drem.myUser.name)
                End If

                lvItem.SubItems.Add(IIf(drem.seen = 0, "New", "Seen"))
                lvItem.SubItems.Add(drem.reminderid)
                lvItem.Tag = drem
                ' Reminders dated today or earlier are greyed out.
                If drem.reminderDate <= Now.Date Then
                    'Highlight the line
                    lvItem.UseItemStyleForSubItems = True
                    lvItem.ForeColor = Color.Gray
                    lvItem.ToolTipText = "Check reminder date"

                End If
                Dim boldItem As New Font(New FontFamily("Arial"), 8, FontStyle.Bold, GraphicsUnit.Point)
                ' This check runs after the date check, so an unseen reminder dated yesterday ends
                ' up green and bold with the "New Reminder" tooltip instead of grey.
                If drem.seen = False Then
                    'Highlight the line
                    lvItem.UseItemStyleForSubItems = True
                    lvItem.ForeColor = Color.Green
                    lvItem.Font = boldItem
                    lvItem.ToolTipText = "New Reminder"
                End If
                lvReminders.Items.Add(lvItem)
                nrem += 1


            Next

            Cursor.Current = Cursors.Default

        Catch ex As Exception
            Cursor.Current = Cursors.Default
            ' The error row has no sub-items. Clicking it makes lvReminders_Click throw, which
            ' disables the menu items.
            lvReminders.Items.Clear()
            lvReminders.Items.Add(New ListViewItem("Reminders could not be loaded: " & ex.Message))
        End Try

    End Sub

End Class
