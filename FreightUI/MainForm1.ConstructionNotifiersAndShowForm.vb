' Builds the main MDI window: construction loads software-use and install values, then calls
' authorize. Three taskbar notifiers share one handler per event kind, and each handler casts the
' sender and compares it with the notifier fields to pick a response. Text clicks on the third
' notifier open the reminders dialog. showForm opens a form as a child of this window, replaces
' the active child when their names match, and updates the status strip text.
Imports LansaVex
Imports FreightUI.LicenceUseModule
Imports System.Deployment.Application
Imports Stimulsoft.Report.Units
Imports Stimulsoft.Base.Drawing
Imports Stimulsoft.Report
Imports System.Net.Mail
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Ribbon
Imports ComponentFactory.Krypton.Docking
Imports ComponentFactory.Krypton.Workspace
Imports ComponentFactory.Krypton.Navigator

Partial Public Class MainForm1
    Inherits System.Windows.Forms.Form

    Dim companyuse As Integer = 0
    Dim softVersion As Integer = 0
    Dim sw As New SoftwareUse

    Dim myClose As Boolean = False

    Public Sub New()
        Try
            InitializeComponent()

            Dim softUseLogic As New SoftwareUse

            ' Both values are assigned before authorize runs.
            softUse = softUseLogic.selectsoftwareuse
            installType = softUseLogic.selectInstallName

            Call authorize()

        Catch ex As Exception
            ' A failure here, even in InitializeComponent, is only shown as a message, so
            ' construction finishes with the form possibly partly set up.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub Notifier_CloseButtonClick(ByVal sender As Object, ByVal e As EventArgs) Handles taskbarNotifier1.CloseButtonClick, taskbarNotifier2.CloseButtonClick, taskbarNotifier3.CloseButtonClick
        Try
            ' A sender of another type makes CType throw, and the empty Catch below ignores it.
            Dim notifier As TaskBarNotifier = CType(sender, TaskBarNotifier)
            If notifier.Equals(taskbarNotifier1) Then
                MsgBox("TaskBarNotifier 1: CloseButton was clicked")
            End If
            If notifier.Equals(taskbarNotifier2) Then
                MsgBox("TaskBarNotifier 2: CloseButton was clicked")
            End If
            If notifier.Equals(taskbarNotifier3) Then
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Notifier_TitleClick(ByVal sender As Object, ByVal e As EventArgs) Handles taskbarNotifier1.TitleClick, taskbarNotifier2.TitleClick, taskbarNotifier3.TitleClick
        Try
            ' The same Equals comparison as the close handler picks the message.
            Dim notifier As TaskBarNotifier = CType(sender, TaskBarNotifier)
            If notifier.Equals(taskbarNotifier1) Then
                MsgBox("TaskBarNotifier 1: Title was clicked")
            End If
            If notifier.Equals(taskbarNotifier2) Then
                MsgBox("TaskBarNotifier 2: Title was clicked")
            End If
            If notifier.Equals(taskbarNotifier3) Then
                MsgBox("TaskBarNotifier 3: Title was clicked")
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Notifier_TextClick(ByVal sender As Object, ByVal e As EventArgs) Handles taskbarNotifier1.TextClick, taskbarNotifier2.TextClick, taskbarNotifier3.TextClick
        Try
            ' Any exception, including one from the dialog below, is swallowed by the empty Catch.
            Dim notifier As TaskBarNotifier = CType(sender, TaskBarNotifier)
            If notifier.Equals(taskbarNotifier1) Then
                MsgBox("TaskBarNotifier 1: TextZone was clicked")
            End If
            If notifier.Equals(taskbarNotifier2) Then
                MsgBox("TaskBarNotifier 2: TextZone was clicked")
            End If
            If notifier.Equals(taskbarNotifier3) Then
                ' ShowDialog refuses a form that is already visible, so it is hidden first and
                ' reopened as a modal dialog.
                UIMyReminders.Visible = False
                UIMyReminders.ShowDialog()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub tmrreminderCheck_Tick(sender As Object, e As EventArgs) Handles tmrreminderCheck.Tick
    End Sub


    Private Sub showForm(ByRef formname As Form)
        Cursor.Current = Cursors.WaitCursor
        ' ResumeLayout sits in Finally, so layout resumes even when opening the form fails.
        Me.SuspendLayout()
        Try
            Try
                ' The windows are matched by Name, not by instance. The active child is closed and
                ' formname takes its place, and only the active child is checked.
                If Me.ActiveMdiChild.Name = formname.Name Then
                    Me.ActiveMdiChild.Close()
                    formname.MdiParent = Me
                    Me.tsFormStatus.Text = "Loading..."
                    formname.Show()
                Else
                    formname.MdiParent = Me
                    formname.Show()
                End If
                Cursor.Current = Cursors.Default
            Catch ex As Exception
                ' Only a null reference (no child window open yet) opens the form. Any other exception is
                ' swallowed and the form stays hidden.
                If TypeOf ex Is NullReferenceException Then
                    formname.MdiParent = Me
                    formname.Show()
                End If
            End Try
        Finally
            Me.ResumeLayout()
        End Try
        ' This runs after both paths, so the Loading text is replaced once the form has been
        ' shown.
        Me.tsFormStatus.Text = "Ready"
    End Sub

End Class
