' Sets up the start page's taskbar popup notifiers and fills its dashboard counters and lists. The
' constructor builds the notifiers before InitializeComponent, and three shared handlers serve the
' close, title and text clicks of every notifier, telling the sender apart by reference. Those
' clicks can open the announcements page, the reminders dialog, or an estimate list that showForm
' attaches as an MDI child. Each dashboard method builds a data object from placeholder
' constructor arguments, calls one select method, and then writes a count into a link label or
' builds list view items. Several of them discard exceptions in an empty Catch.
#Region " Imports "

Imports System.Net.Mail
Imports MailKit.Net.Imap
Imports MailKit
Imports MailKit.Search
Imports LansaVex
Imports VB = Microsoft.VisualBasic
#End Region
Partial Public Class StartPage
    Inherits System.Windows.Forms.Form

#Region " Fields "

    Dim HouseID As Integer = 0
#End Region
    Dim taskID As Integer = 0
    Dim memoID As Integer = 0

    ''' <summary>
    ''' WithEvents lets the Handles clauses below attach the click handlers to these two notifiers.
    ''' </summary>
    Private WithEvents taskbarNotifier2,
                             taskbarNotifier3 As TaskBarNotifier

    ''' <summary>
    ''' The skin and close bitmaps load from relative file names, so they resolve against the
    ''' working directory. If one is missing, the Catch only shows the message, and the rest of the
    ''' Try, including InitializeComponent, does not run.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        Try
            '' NOTIFIER

            taskbarNotifier3 = New TaskBarNotifier

            ' Pure magenta (255, 0, 255) is passed as the key colour for the skin. Every notifier
            ' here uses the same skin and colour.
            taskbarNotifier3.SetBackgroundBitmap(
                New Bitmap("skin3.bmp"),
                    Color.FromArgb(255, 0, 255))

            ' The close button sits at (280, 57), on the same top edge as the title rectangle.
            taskbarNotifier3.SetCloseBitmap(
                New Bitmap("close.bmp"),
                    Color.FromArgb(255, 0, 255), New Point(280, 57))

            ' The title runs from x 150 to 275, ending just left of the close button at 280, and
            ' from y 57 to 85. The text area then starts below it at y 92 and runs to 147,
            ' spanning x 75 to 290.
            taskbarNotifier3.TitleRectangle = New Rectangle(150, 57, 125, 28)
            taskbarNotifier3.TextRectangle = New Rectangle(75, 92, 215, 55)


            ' This notifier gets the same skin and geometry as taskbarNotifier3.
            taskbarNotifier1 = New TaskBarNotifierOne
            taskbarNotifier1.SetBackgroundBitmap(
                New Bitmap("skin3.bmp"),
                    Color.FromArgb(255, 0, 255))

            taskbarNotifier1.SetCloseBitmap(
                New Bitmap("close.bmp"),
                    Color.FromArgb(255, 0, 255), New Point(280, 57))

            taskbarNotifier1.TitleRectangle = New Rectangle(150, 57, 125, 28)
            taskbarNotifier1.TextRectangle = New Rectangle(75, 92, 215, 55)
            ' REMINDERS...notifier
            taskbarNotifier2 = New TaskBarNotifier

            ' This notifier is the reminders popup, and its title and text clicks open the
            ' announcements page.
            taskbarNotifier2.SetBackgroundBitmap(
                New Bitmap("skin3.bmp"),
                    Color.FromArgb(255, 0, 255))

            taskbarNotifier2.SetCloseBitmap(
                New Bitmap("close.bmp"),
                    Color.FromArgb(255, 0, 255), New Point(280, 57))

            taskbarNotifier2.TitleRectangle = New Rectangle(150, 57, 125, 28)
            taskbarNotifier2.TextRectangle = New Rectangle(75, 92, 215, 55)

            ''REMINDERS
            InitializeComponent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Add any initialization after the InitializeComponent() call.

    End Sub

#Region "NOTIFICATION"


    '''The Event handler for the Click event of the CloseButton
    ''' <remarks>Be aware that there doesn't need to be an object reference in this case for closing the window.
    ''' It is enough to use the given sender parameter.</remarks>
    Private Sub Notifier_CloseButtonClick(ByVal sender As Object,
                                          ByVal e As EventArgs) _
                                            Handles taskbarNotifier1.
                                              CloseButtonClick,
                                        taskbarNotifier2.CloseButtonClick,
                                        taskbarNotifier3.CloseButtonClick
        ' The If blocks are independent rather than ElseIf, so each is tested against the sender.
        Try

            ' If the sender is not a TaskBarNotifier, CType throws, and the empty Catch ends the
            ' handler silently.
            Dim notifier As TaskBarNotifier = CType(sender, TaskBarNotifier)

            If notifier.Equals(taskbarNotifier1) Then
                MsgBox("TaskBarNotifier 1: " & _
                    "CloseButton was clicked")
            End If

            If notifier.Equals(taskbarNotifier2) Then
                MsgBox("TaskBarNotifier 2: " & _
                    "CloseButton was clicked")
            End If

            ' A close click on taskbarNotifier3 matches here but triggers nothing extra.
            If notifier.Equals(taskbarNotifier3) Then
            End If

        Catch ex As Exception

        End Try

    End Sub


    '''The click event handler of TitleClick of the TaskBarNotifier objects
    '''<remarks>Be aware that there doesn't need to be an object reference 
    ''' in this case for clicking on the title.
    ''' It is enough to use the given sender parameter.</remarks>
    Private Sub Notifier_TitleClick(ByVal sender As Object, _
                                    ByVal e As EventArgs) _
                                        Handles taskbarNotifier1.TitleClick, _
                                                taskbarNotifier2.TitleClick, _
                                                taskbarNotifier3.TitleClick
        Try

            Dim notifier As TaskBarNotifier = CType(sender, TaskBarNotifier)

            If notifier.Equals(taskbarNotifier1) Then
                MsgBox("TaskBarNotifier 1: " & _
                    "Title was clicked")
            End If

            If notifier.Equals(taskbarNotifier2) Then
                ' Clicking the reminders title marks the reminder as seen and reveals the
                ' announcements page.
                ReminderSeen = True
                krpageAnnouncements.Visible = True
            End If

            If notifier.Equals(taskbarNotifier3) Then
                MsgBox("TaskBarNotifier 3: " & _
                    "Title was clicked")
            End If

        Catch ex As Exception

        End Try

    End Sub


    '''The click event handler of TextClick of the TaskBarNotifier objects
    '''<remarks>Be aware that there doesn't need to be an object reference 
    ''' in this case for clicking on the text.
    ''' It is enough to use the given sender parameter.</remarks>
    Private Sub Notifier_TextClick(ByVal sender As Object, _
                                   ByVal e As EventArgs) _
                                     Handles taskbarNotifier1.TextClick, _
                                             taskbarNotifier2.TextClick, _
                                             taskbarNotifier3.TextClick
        Try

            Dim notifier As TaskBarNotifier = CType(sender, TaskBarNotifier)

            If notifier.Equals(taskbarNotifier1) Then
                MsgBox("TaskBarNotifier 1: " & _
                  "TextZone was clicked")
            End If

            If notifier.Equals(taskbarNotifier2) Then
                ReminderSeen = True
                krpageAnnouncements.Visible = True
            End If

            If notifier.Equals(taskbarNotifier3) Then
                ' The form is hidden first because ShowDialog throws on a form that is already
                ' visible.
                UIMyReminders.Visible = False
                UIMyReminders.ShowDialog()
            End If

            ' A text click on taskbarNotifier4 opens the estimate list built with "Marketing" as
            ' an MDI child.
            If notifier.Equals(taskbarNotifier4) Then
                Dim uie As New UIEstimateList("Marketing")
                showForm(uie)
            End If


        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Both branches make the form a child of MainForm1 and show it, so the condition does not
    ''' change the outcome.
    ''' </summary>
    Private Sub showForm(ByRef formname As Form)
        Me.SuspendLayout()
        Try
            Try
                If MainForm1.MdiChildren.Equals(formname) Then
                    formname.MdiParent = MainForm1
                    formname.Show()
                Else
                    formname.MdiParent = MainForm1
                    formname.Show()
                End If
            Catch ex As Exception
                ' A null-reference error (no child window open yet) gets one
                ' more attempt to attach and show the form. Any other error is dropped.
                If TypeOf ex Is NullReferenceException Then
                    formname.MdiParent = MainForm1
                    formname.Show()
                End If
            End Try
        Finally
            ' ResumeLayout sits in Finally so that layout resumes even when showing the form
            ' fails.
            Me.ResumeLayout()
        End Try
    End Sub


    Private Sub BLNotInvoiced()
        Try

            ' The constructor arguments are placeholders, and this instance serves only to call
            ' selectBLNotInvoiced.
            Dim data As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            Dim recordset As ArrayList
            recordset = data.selectBLNotInvoiced()

            ' For Each with a typed variable casts every ArrayList element to norrarix, so an
            ' element of another type throws and ends the loop through the empty Catch.
            For Each datarow As norrarix In recordset
                Dim newitem As New ListViewItem(datarow.oceanmaster.billoflading)
                newitem.SubItems.Add(datarow.billoflading)
                newitem.SubItems.Add(datarow.consignee.name)
                newitem.SubItems.Add(datarow.oceanmaster.containernumber)
                ' The ETA is shown as the abbreviated weekday, a two-digit day, the abbreviated
                ' month and a four-digit year.
                newitem.SubItems.Add(Format(datarow.oceanmaster.eta, "ddd, dd MMM yyyy"))
                newitem.SubItems.Add(datarow.oceanmaster.portofloading.name)
                newitem.SubItems.Add(datarow.user.name)
                ' Tag keeps the whole record on the item so that later code can reach it from the
                ' row.
                newitem.Tag = datarow
            Next

        Catch ex As Exception

        End Try

    End Sub

    Private Sub DayActivities()
        Try
            Dim data As New trackingidf("", "", Nothing, Nothing, Nothing, "", False, Nothing, True, Nothing, Nothing, Nothing)
            Dim recordset As ArrayList

            ' Now.Date drops the time of day, so passing it as both bounds asks for today's
            ' activities only.
            recordset = data.selectActivities(Now.Date, Now.Date)

            For Each datarow As trackingidf In recordset
                ' For a master bill M1 and a house bill H1, the text reads "M1 ( HSE. BL H1) ".
                Dim newitem As New ListViewItem(datarow.myitem.oceanmaster.billoflading & " ( HSE. BL " & datarow.myitem.billoflading & ") ")
                newitem.SubItems.Add(datarow.myitem.consignee.name)
                newitem.SubItems.Add(datarow.idfnumber)
                newitem.SubItems.Add(datarow.invoicenumber)
                newitem.Tag = datarow
            Next
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PendingIssues()
        Dim recordCount As Integer = 0
        ' The only non-placeholder value is the current user's id, myuserid, passed inside the
        ' User object.
        Dim issues As New Issue(0, Nothing, "", New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, False)

        recordCount = issues.SelectPendingIssue()
        ' The Integer count goes into Text through an implicit conversion to String. There is no
        ' Try, so a failure propagates to the caller.
        lnkPendingIssues.Text = recordCount

    End Sub

    Private Sub PendingDutyDelays()
        Dim recordCount As Integer = 0
        ' Unlike PendingIssues, no User is passed here.
        Dim issues As New Issue(0, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, False)

        recordCount = issues.SelectPendingDelays()
        lnkDutyDelays.Text = recordCount

    End Sub


    Private Sub ClientRenewals()
        Dim recordCount As Integer = 0
        ' There is no Try, so an exception from the count query reaches the caller.
        Dim client As New clientrenewalitem(Nothing, Nothing, Nothing, Nothing, Nothing, " ", Nothing, Nothing, Nothing)
        recordCount = client.SelectClientrenewalitemAlertsCount()
        lnkClientRenewals.Text = recordCount
    End Sub

    Private Sub EmployeesResuming()
        Try
            Dim resuming As ArrayList
            Dim data As New employeeLeave(0, Nothing, 0, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, "", "", Nothing, 0, "", Nothing, Nothing)
            ' Leave records are auto-resumed before the query runs, so the list reflects that
            ' update.
            data.AutoResumeLeave()
            resuming = data.selectemployeeResuming()
            ' SetObjects replaces the list's contents with the returned records.
            lvEmployeesResuming.SetObjects(resuming)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Does the same auto-resume step as EmployeesResuming, but without a Try, so errors reach the
    ''' caller.
    ''' </summary>
    Private Sub AutoResumeLeave()
        Dim data As New employeeLeave(0, Nothing, 0, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, "", "", Nothing, 0, "", Nothing, Nothing)
        data.AutoResumeLeave()
    End Sub

#End Region

End Class
