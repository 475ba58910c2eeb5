' Builds three popup notifiers with a shared skin, then runs designer setup, and shows any failure
' in a message box. Three shared handlers take close, title and text clicks and compare the sender
' with each notifier field to choose a response: some show messages, notifier 2 marks the reminder
' as seen and reveals the announcements page, and notifier 3's text click opens the reminders
' dialog. showForm hosts a form as an MDI child of MainForm1. BLNotInvoiced fetches bills of
' lading not yet invoiced and builds a list row for each.
Imports LansaVex
Partial Public Class StartPageCopy
    Inherits System.Windows.Forms.Form

    Dim HouseID As Integer = 0
    Dim taskID As Integer = 0
    Dim memoID As Integer = 0
    ''' <summary>
    ''' WithEvents lets the Handles clauses below bind to these fields, and each handler receives
    ''' the raising instance as sender.
    ''' </summary>
    Private WithEvents taskbarNotifier1 As TaskBarNotifierOne
    Private WithEvents taskbarNotifier2 As TaskBarNotifier
    Private WithEvents taskbarNotifier3 As TaskBarNotifier
    Private WithEvents taskbarNotifier4 As TaskBarNotifier


    ''' <summary>
    ''' If New Bitmap cannot load skin3.bmp or close.bmp, the exception skips the rest of the block,
    ''' including InitializeComponent, and only the message box appears.
    ''' </summary>
    Public Sub New()

        ' This call is required by the designer.
        Try
            ' Create the TaskBarNotifier
            taskbarNotifier3 = New TaskBarNotifier()

            ' Set the background bitmap
            taskbarNotifier3.SetBackgroundBitmap(New Bitmap("skin3.bmp"), Color.FromArgb(255, 0, 255))

            ' Set the close bitmap
            taskbarNotifier3.SetCloseBitmap(New Bitmap("close.bmp"), Color.FromArgb(255, 0, 255), New Point(280, 57))

            ' Set the title rectangle (white rectangle in skin.bmp)
            taskbarNotifier3.TitleRectangle = New Rectangle(150, 57, 125, 28)

            ' Set the content text rectangle (black rectangle in skin.bmp)
            taskbarNotifier3.TextRectangle = New Rectangle(75, 92, 215, 55)

            taskbarNotifier1 = New TaskBarNotifierOne()
            ' Every notifier gets the same skin and the same color (255, 0, 255) with each bitmap,
            ' so all popups look identical.
            taskbarNotifier1.SetBackgroundBitmap(New Bitmap("skin3.bmp"), Color.FromArgb(255, 0, 255))
            taskbarNotifier1.SetCloseBitmap(New Bitmap("close.bmp"), Color.FromArgb(255, 0, 255), New Point(280, 57))
            ' The title zone spans x 150 to 275 and y 57 to 85, so the close button at (280, 57)
            ' sits just right of it. The text zone spans x 75 to 290 and y 92 to 147.
            taskbarNotifier1.TitleRectangle = New Rectangle(150, 57, 125, 28)
            taskbarNotifier1.TextRectangle = New Rectangle(75, 92, 215, 55)

            ' Create the secondary TaskBarNotifier
            taskbarNotifier2 = New TaskBarNotifier()
            taskbarNotifier2.SetBackgroundBitmap(New Bitmap("skin3.bmp"), Color.FromArgb(255, 0, 255))
            taskbarNotifier2.SetCloseBitmap(New Bitmap("close.bmp"), Color.FromArgb(255, 0, 255), New Point(280, 57))
            taskbarNotifier2.TitleRectangle = New Rectangle(150, 57, 125, 28)
            taskbarNotifier2.TextRectangle = New Rectangle(75, 92, 215, 55)
            InitializeComponent()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    'This event will be raised when CloseButton is clicked
    Private Sub Notifier_CloseButtonClick(ByVal sender As Object, ByVal e As EventArgs) Handles taskbarNotifier1.CloseButtonClick, taskbarNotifier2.CloseButtonClick, taskbarNotifier3.CloseButtonClick
        Try
            ' Identity is settled by Equals against each field, so one handler serves all
            ' notifiers.
            Dim tbn As TaskBarNotifier = DirectCast(sender, TaskBarNotifier)

            If tbn.Equals(taskbarNotifier1) Then
                MsgBox("TaskBarNotifier 1: CloseButton was clicked")
            End If
            If tbn.Equals(taskbarNotifier2) Then
                MsgBox("TaskBarNotifier 2: CloseButton was clicked")
            End If
            If tbn.Equals(taskbarNotifier3) Then
            End If
        Catch ex As Exception
            ' Any exception in the handler is swallowed, and the click simply has no effect.
            Return
        End Try
    End Sub

    'This event will be raised when the TitleZone is clicked
    Private Sub Notifier_TitleClick(ByVal sender As Object, ByVal e As EventArgs) Handles taskbarNotifier1.TitleClick, taskbarNotifier2.TitleClick, taskbarNotifier3.TitleClick
        Try
            Dim tbn As TaskBarNotifier = DirectCast(sender, TaskBarNotifier)

            If tbn.Equals(taskbarNotifier1) Then
                MsgBox("TaskBarNotifier 1: Title was clicked")
            End If

            If tbn.Equals(taskbarNotifier2) Then
                ' A title click on notifier 2 does the same as a text click on it: it flags the
                ' reminder as seen and shows the announcements page.
                ReminderSeen = True
                krpageAnnouncements.Visible = True
            End If

            If tbn.Equals(taskbarNotifier3) Then
                MsgBox("TaskBarNotifier 3: Title was clicked")
            End If
        Catch ex As Exception
            Return
        End Try
    End Sub

    'This event will be raised when the ContentZone is clicked
    Private Sub Notifier_TextClick(ByVal sender As Object, ByVal e As EventArgs) Handles taskbarNotifier1.TextClick, taskbarNotifier2.TextClick, taskbarNotifier3.TextClick
        Try
            Dim tbn As TaskBarNotifier = DirectCast(sender, TaskBarNotifier)

            If tbn.Equals(taskbarNotifier1) Then
                MsgBox("TaskBarNotifier 1: TextZone was clicked")
            End If

            If tbn.Equals(taskbarNotifier2) Then
                ReminderSeen = True
                krpageAnnouncements.Visible = True
            End If

            If tbn.Equals(taskbarNotifier3) Then
                ' Visible is cleared first because ShowDialog throws if the form is already shown.
                UIMyReminders.Visible = False
                UIMyReminders.ShowDialog()
            End If

            If tbn.Equals(taskbarNotifier4) Then

                Dim f As UIEstimateList
                ' Builds the estimate list with the argument "Marketing" and hands it to showForm
                ' to host inside MainForm1.
                f = New UIEstimateList("Marketing")

                showForm(f)
            End If
        Catch ex As Exception
            Return
        End Try
    End Sub

    Private Sub showForm(ByRef formname As Form)
        ' Only this form's layout is suspended, and the Finally clause resumes it on every path.
        Me.SuspendLayout()
        Try
            If MainForm1.MdiChildren.Equals(formname) Then
                formname.MdiParent = MainForm1
                formname.Show()
            Else
                formname.MdiParent = MainForm1
                formname.Show()
            End If
        Catch ex As Exception
            ' Only a NullReferenceException leads to another attach-and-show attempt. Any other
            ' exception is dropped.
            If TypeOf ex Is NullReferenceException Then
                formname.MdiParent = MainForm1
                formname.Show()
            End If
        Finally
            Me.ResumeLayout()
        End Try
    End Sub

    Private Sub BLNotInvoiced()
        Try

            ' selectBLNotInvoiced is called on a norrarix built from default arguments, and
            ' returns an ArrayList of norrarix records.
            Dim house As New norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
            Dim colBLs As ArrayList = house.selectBLNotInvoiced
            Dim singleBL As norrarix
            For Each singleBL In colBLs
                ' Each row is keyed by the ocean master's bill of lading. The house bill,
                ' consignee, container, ETA, loading port and user follow as subitems.
                Dim lvItem As New ListViewItem(singleBL.oceanmaster.billoflading)
                lvItem.SubItems.Add(singleBL.billoflading)
                lvItem.SubItems.Add(singleBL.consignee.name)
                lvItem.SubItems.Add(singleBL.oceanmaster.containernumber)
                ' The ETA shows an abbreviated weekday, a two-digit day, an abbreviated month and
                ' a four-digit year.
                lvItem.SubItems.Add(Format(singleBL.oceanmaster.eta, "ddd, dd MMM yyyy"))
                lvItem.SubItems.Add(singleBL.oceanmaster.portofloading.name)
                lvItem.SubItems.Add(singleBL.user.name)
                ' The whole record rides on the row's Tag, so the object can be recovered from the
                ' row.
                lvItem.Tag = singleBL

            Next singleBL
        Catch ex As Exception

        End Try
    End Sub


End Class
