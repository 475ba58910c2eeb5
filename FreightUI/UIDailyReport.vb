' Drives a form where the signed-in user writes one daily report per date, with the amounts given
' and spent and the balance between them. One button does four jobs, and its caption is the state:
' New Report, then Save, then Edit, then Update. A date chosen in the picker loads that day's
' saved report for the user. Saving or loading a report stores its id in rptID, and Update sends
' that id back. A timer clears each status message shortly after it appears.
Imports LansaVex

Public Class UIDailyReport
    ''' <summary>
    ''' Built once when the form is created from myuserid and myUserName; every save, update and
    ''' date lookup attaches this same instance as the report's user.
    ''' </summary>
    Private auser As User = New User(myuserid, "", myUserName, "", "", Nothing, "", True, True, True, True, True, True, False, False, _
                                    False, False, False, False, False, False, False, False, _
                                    False, False, False, False, False, False, False, False, _
                                    True, True, False, True, True, _
                                    False, False, False, False, False, _
                                    False, False, False, False, False, False, False)
    Dim amtgiven As Decimal

    ''' <summary>
    ''' Id of the report on screen, set by a save or a date lookup and sent back by UpdateInfo; it
    ''' stays 0 until one of those fills it.
    ''' </summary>
    Dim rptID As Integer

    ''' <summary>
    ''' The caption is the form's state, so each Case must match the text set elsewhere exactly,
    ''' including the ampersand that marks the access key; "&amp;New Report" and "&amp;Edit" only
    ''' unlock the panel, and the other two captions write to the store.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&New Report"
                pnlMain.Enabled = True

                btnAdd.Text = "&Save"
                btnCancel.Text = "&Cancel"
            Case "&Edit"
                pnlMain.Enabled = True

                btnAdd.Text = "&Update"
                btnCancel.Text = "&Cancel"
            Case "&Update"
                UpdateInfo()
            Case "&Save"
                saveinfo()
        End Select
    End Sub
    ''' <summary>
    ''' Runs once per start, because it stops itself: each status message stays up for one timer
    ''' interval and is then blanked.
    ''' </summary>
    Private Sub Worker_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Worker.Tick
        lblSaveResults.Text = ""
        Worker.Stop()
    End Sub
    ''' <summary>
    ''' Blank details stop the save before any report object is built, and the prompt is shown
    ''' through the same timed label.
    ''' </summary>
    Private Sub saveinfo()
        If txtReportDetails.Text = "" Then
            lblSaveResults.Text = "Please enter details"
            Worker.Start()
        Else
            Try
                Dim dayReport As New dailyreport(0, "", 0, 0, 0, Nothing, Nothing, Nothing)
                Dim blankUser As New User(0, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, _
                                    False, False, False, False, False, False, False, False, _
                                    False, False, False, False, False, False, False, False, _
                                    True, True, False, True, True, _
                                    False, False, False, False, False, _
                                    False, False, False, False, False, False, False)

                With dayReport
                    ' Details are stored in upper case, and the date loses its time part, so
                    ' lookups by date in dtpRemDate_CloseUp compare whole days.
                    .dailyreport = txtReportDetails.Text.ToUpper
                    .reportdate = dtpRemDate.Value.Date
                    .user = auser
                    .reportrefund = txtRefund.Text
                    .amountgiven = txtAmtGiven.Text
                    .amountspent = txtAmountSpent.Text
                End With

                Dim results As ArrayList
                ' The form is refilled from the records that adddailyreport returns; if it returns
                ' more than one, the last one's values and id are left on screen.
                results = dayReport.adddailyreport
                If results.Count > 0 Then
                    For Each customer As dailyreport In results
                        lblSaveResults.Text = "Save successful"
                        txtReportDetails.Text = customer.dailyreport
                        dtpRemDate.Value = customer.reportdate
                        txtAmountSpent.Text = customer.amountspent
                        txtAmtGiven.Text = customer.amountgiven
                        txtRefund.Text = customer.reportrefund
                        rptID = customer.dailyreportid
                    Next
                    ' The saved report is locked and the button moves to "&Edit", so the next
                    ' press reopens this same record by rptID.
                    pnlMain.Enabled = False
                    btnAdd.Text = "&Edit"
                Else
                    lblSaveResults.Text = "Not saved"
                End If
                Worker.Start()
            Catch ex As Exception

            End Try
        End If


    End Sub
    ''' <summary>
    ''' Builds the report like saveinfo but also sets dailyreportid from rptID, so it edits the
    ''' report last saved or loaded, not a new one.
    ''' </summary>
    Private Sub UpdateInfo()
        Try
            Dim dayReport As New dailyreport(0, "", 0, 0, 0, Nothing, Nothing, Nothing)
            Dim blankUser As New User(0, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, _
                                    False, False, False, False, False, False, False, False, _
                                    False, False, False, False, False, False, False, False, _
                                    True, True, False, True, True, _
                                    False, False, False, False, False, _
                                    False, False, False, False, False, False, False)
            With dayReport
                .dailyreport = txtReportDetails.Text.ToUpper
                .reportdate = dtpRemDate.Value.Date
                .user = auser
                .reportrefund = txtRefund.Text
                .amountgiven = txtAmtGiven.Text
                .amountspent = txtAmountSpent.Text
                .dailyreportid = rptID
            End With


            If dayReport.editdailyreport Then
                lblSaveResults.Text = "Update successful"
                ' Only the details and date are reset here; the amount boxes and refund keep their
                ' values until Cancel runs cleaner.
                txtReportDetails.Text = ""
                dtpRemDate.Value = Now.Date

                pnlMain.Enabled = False
                btnAdd.Text = "&New Report"
            Else
                lblSaveResults.Text = "Not updated"
            End If
            Worker.Start()
        Catch ex As Exception

        End Try

    End Sub
    Private Sub cleaner()
        txtReportDetails.Text = ""

        dtpRemDate.Value = Now.Date


        ' Clearing these boxes raises TextChanged, which rewrites txtRefund from the amounts.
        ' txtRefund must be cleared after them so the balance ends blank.
        txtAmountSpent.Text = ""

        txtAmtGiven.Text = ""
        txtRefund.Text = ""
    End Sub
    ''' <summary>
    ''' Any caption other than "E&amp;xit" (that is, "&amp;Cancel") clears the fields, locks the
    ''' panel and resets both buttons to their opening captions.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Select Case btnCancel.Text
            Case "E&xit"
                Me.Close()
            Case Else
                cleaner()

                pnlMain.Enabled = False
                btnAdd.Text = "&New Report"
                btnCancel.Text = "E&xit"
        End Select
    End Sub
    Private Sub UIDailyReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub dtpRemDate_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpRemDate.CloseUp
        ' A future date is reset to today and no lookup is run; any other date loads that user's
        ' report for the day.
        If dtpRemDate.Value.Date > Now.Date Then
            MsgBox("Report cannot be in the future", MsgBoxStyle.Information, "Report Date")
            dtpRemDate.Value = Now.Date
        Else

            Dim dayReport As New dailyreport(0, "", 0, 0, 0, Nothing, Nothing, Nothing)
            Dim blankUser As New User(0, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, _
                                    False, False, False, False, False, False, False, False, _
                                    False, False, False, False, False, False, False, False, _
                                    True, True, False, True, True, _
                                    False, False, False, False, False, _
                                    False, False, False, False, False, False, False)
            With dayReport
                .reportdate = dtpRemDate.Value.Date
                .user = auser
            End With
            Dim results As ArrayList
            results = dayReport.selecttodayuserReport
            ' When nothing is found, the fields, button and rptID keep whatever they held before.
            If results.Count > 0 Then
                For Each customer As dailyreport In results
                    txtReportDetails.Text = customer.dailyreport
                    ' Setting Value from code does not raise CloseUp, so writing the loaded date
                    ' back causes no second lookup.
                    dtpRemDate.Value = customer.reportdate
                    txtAmountSpent.Text = customer.amountspent
                    txtAmtGiven.Text = customer.amountgiven
                    txtRefund.Text = customer.reportrefund
                    rptID = customer.dailyreportid
                Next
                pnlMain.Enabled = False

                btnAdd.Text = "&Edit"

            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles both amount boxes, and treats a blank box as 0. Given 500 and spent 320 gives 180
    ''' with "Refund to company:"; given 200 and spent 250 gives -50 with "Refund to employee:".
    ''' </summary>
    Private Sub txtAmountSpent_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtAmountSpent.TextChanged, txtAmtGiven.TextChanged
        Try
            ' Text that CDec cannot convert throws here, and the empty Catch leaves the refund box
            ' and its label as they were.
            txtRefund.Text = CDec(IIf(txtAmtGiven.Text = "", 0, txtAmtGiven.Text)) - CDec(IIf(txtAmountSpent.Text = "", 0, txtAmountSpent.Text))
            If CDec(txtRefund.Text) > 0 Then
                lblRefund.Text = "Refund to company:"
            ElseIf CDec(txtRefund.Text) < 0 Then
                lblRefund.Text = "Refund to employee:"
            Else
                lblRefund.Text = "Refund:"
            End If

        Catch ex As Exception
        End Try
    End Sub
End Class
