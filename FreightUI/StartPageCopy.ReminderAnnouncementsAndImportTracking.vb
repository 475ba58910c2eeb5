' Fills the start page's memo list, marketing-estimate alert, ocean consolidation list and cargo
' import counters from awaited data calls, and handles two links that refresh the director
' tracking view or open the pending BL form. loadMemos and checkMarketingEstimates check the
' server connection after their query returns; if it fails, they show a SERVER label and stop the
' reminder, announcement, blinking and marketing-estimate timers. Otherwise each starts or stops
' its own timer depending on what came back. loadconsolidations keeps running totals in the
' NoExpected and NoDischarged fields it shares with the rest of the form.
Imports System.Net.Mail
Imports LansaVex
Imports System.Data.SqlClient
Imports System.Net.WebRequestMethods
Imports MimeKit
Imports FreightUI.UIPendingBLs

Partial Public Class StartPageCopy
    Inherits Form

    Private Sub lnkDirRefresh_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkDirRefresh.LinkClicked
        cargoImporttrackDirector()
    End Sub
    Private Sub lnkDirPendingBLIDFCCVR_LinkClicked(sender As Object, e As EventArgs) Handles lnkDirPendingBLIDFCCVR.LinkClicked
        showForm(New UIPendingBLs)
    End Sub
#Region "Reminder Announcements"
    Private Async Sub loadMemos()
        Try
            ' The memo is built with empty values only so selectEmployeeMemo can be called on it;
            ' none of its own fields are read afterwards.
            Dim thismemo As New memo(0, 0D, Nothing, Nothing, Nothing, Date.MinValue, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Date.MinValue, Nothing, False, Date.MinValue, "", False, Nothing, "", "", Nothing, False)
            Dim thisemployeemomos As ArrayList
            ' The list is cleared before the await, so old memos disappear even when the query or
            ' the connection check then ends the method early.
            lvMemos.Items.Clear()

            thisemployeemomos = Await thismemo.selectEmployeeMemo(myEmployeeID, myDeptId)

            If conn.CanConnect = False Then
                lblServerError.Visible = True
                lblServerError.Text = "SERVER"
                tmrreminderCheck.Stop()
                tmrAnnouncements.Stop()
                tmrBlinking.Stop()
                tmrMarketingEstimates.Stop()
                Exit Sub
            End If
            lblServerError.Visible = False

            ' A Nothing result stops only the reminder timer, while an empty list restarts it and
            ' simply adds no rows.
            If thisemployeemomos Is Nothing Then
                tmrreminderCheck.Stop()
                Exit Sub
            End If

            tmrreminderCheck.Start()
            For Each row As memo In thisemployeemomos

                Dim item As New ListViewItem(row.memodate.ToString("dd MMM yyyy"))


                item.SubItems.Add(row.fromStaff.Fullname & " " & row.fromStaff.Dept.name)
                item.SubItems.Add(row.subject)
                item.SubItems.Add(row.MemoID)
                ' user.userid works here as a status code: 0 is new (blue, with one reminderAlert
                ' call per new memo), 1 is seen (gray) and 2 is a department memo (green); any
                ' other value keeps the default style.
                If row.user.userid = 0 Then
                    item.UseItemStyleForSubItems = True
                    item.ForeColor = Color.Blue
                    item.ToolTipText = "New"
                    reminderAlert("You have a new memo")
                End If
                If row.user.userid = 1 Then
                    item.UseItemStyleForSubItems = True
                    item.ForeColor = Color.Gray
                    item.ToolTipText = "Seen"
                End If
                If row.user.userid = 2 Then
                    item.UseItemStyleForSubItems = True
                    item.ForeColor = Color.Green
                    item.ToolTipText = "Department memo"
                End If

                lvMemos.Items.Add(item)

            Next
        Catch ex As Exception

        End Try

    End Sub
    Private Async Sub checkMarketingEstimates()
        Dim thisestimate As New estimate(0, 0D, Nothing, Nothing, Nothing, Date.MinValue, "", 0D, 0D, 0D, 0D, Nothing, Date.MinValue, "", Date.MinValue, Date.MinValue, False, "", "", False)

        ' rcount is the number of estimates CheckMarketingEstimate reports, and it is acted on
        ' only after the connection check passes.
        Dim rcount As Integer = Await thisestimate.CheckMarketingEstimate

        If conn.CanConnect = False Then
            lblServerError.Visible = True
            lblServerError.Text = "SERVER"
            tmrreminderCheck.Stop()
            tmrAnnouncements.Stop()
            tmrBlinking.Stop()
            tmrMarketingEstimates.Stop()
            Exit Sub
        End If
        lblServerError.Visible = False

        ' The marketing-estimate timer runs only while at least one such estimate exists, so a
        ' count of zero silences the announcement.
        If rcount > 0 Then
            tmrMarketingEstimates.Start()
            reminderEstimateAnnouncement("There are estimates created by other departments")
        Else
            tmrMarketingEstimates.Stop()

        End If

    End Sub
    Private Async Sub loadconsolidations()
        Try
            ' Apart from the current user, the "Expected" status and the trailing 7, the arguments
            ' are empty fillers; the object serves only to call selectmasterExpected1.
            Dim thismaster As New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), thesemasters As ArrayList
            Dim item As ListViewItem

            lvConsolidations.Items.Clear()
            thesemasters = Await thismaster.selectmasterExpected1


            ' Both counters are reset before exiting, so totals from an earlier load do not linger
            ' when nothing is returned.
            If thesemasters Is Nothing OrElse thesemasters.Count = 0 Then
                lblNo.Text = "None Entered or Expected"
                NoExpected = 0
                NoDischarged = 0
                Exit Sub
            End If

            NoExpected = 0
            NoDischarged = 0
            For Each masterRow As OceanMaster In thesemasters
                item = New ListViewItem(masterRow.billoflading, 4)
                item.SubItems.Add(masterRow.mastervessel.name & " - " & masterRow.shippingline.name)
                item.SubItems.Add(masterRow.voyage)
                item.SubItems.Add(masterRow.containernumber)
                ' An ETA of 01-01-2001 is shown as NOT AVAILABLE. Because that date is in the
                ' past, such rows also meet the eta <= today test below and are drawn red.
                If masterRow.eta = CDate("01-01-2001") Then
                    item.SubItems.Add("NOT AVAILABLE")
                Else
                    item.SubItems.Add(Format(masterRow.eta, "ddd, dd MMM yyyy"))
                End If
                item.SubItems.Add(masterRow.JobType)
                item.SubItems.Add(masterRow.status)
                item.SubItems.Add(masterRow.direction)
                item.SubItems.Add(masterRow.bookingnumber)
                item.SubItems.Add(masterRow.oceanmasterid)


                If masterRow.eta <= Now.Date Then
                    item.UseItemStyleForSubItems = True
                    item.ForeColor = Color.Red
                    item.ToolTipText = "Arriving today or has arrived"
                End If
                ' Only ETAs 1 to 7 days ahead turn blue: an ETA three days out gives DateDiff 3
                ' (blue), while today gives 0 and stays red from the test above.
                If (DateDiff(DateInterval.Day, Now.Date, masterRow.eta) <= 7) And (DateDiff(DateInterval.Day, Now.Date, masterRow.eta) > 0) Then
                    item.UseItemStyleForSubItems = True
                    item.ForeColor = Color.Blue
                End If

                lvConsolidations.Items.Add(item)

                If masterRow.status = "Expected" Then
                    NoExpected = NoExpected + 1
                End If
                If masterRow.status = "Discharged" Then
                    NoDischarged = NoDischarged + 1
                End If

            Next
            ' The count becomes text and is parsed back. With zero expected the label reads "None
            ' Entered" even if discharged rows are listed; otherwise it shows the total row count,
            ' e.g. 2 expected plus 3 discharged gives 5.
            lblNo.Text = NoExpected
            If CInt(lblNo.Text) = 0 Then
                lblNo.Text = "None Entered"
            Else
                lblNo.Text = lvConsolidations.Items.Count
                lvConsolidations.Visible = True
            End If



        Catch ex As Exception

        End Try


    End Sub
#End Region

#Region "CargoImporttracking"
    Private Async Sub cargoImporttrack()
        Try
            Dim newIDFs As cargosummary, newrow As ArrayList
            newIDFs = New cargosummary
            ' The summary is read by position at indexes 0 to 4, 6 and 7, so it must hold at least
            ' eight entries. Index 0 is shown as is, zero included, in two labels, while the other
            ' counts show "-" for zero.
            newrow = Await newIDFs.cargoImportsummary
            lblNewIDF.Text = newrow(0)
            lblNewCCVR.Text = IIf(newrow(1) = 0, "-", newrow(1))
            lblNewCompliance.Text = IIf(newrow(2) = 0, "-", newrow(2))
            lblNewExam.Text = IIf(newrow(3) = 0, "-", newrow(3))
            lblNewDelivery.Text = IIf(newrow(4) = 0, "-", newrow(4))
            lblNewMonthDeliveries.Text = IIf(newrow(6) = 0, "-", newrow(6))
            lblNewBOEDuty.Text = IIf(newrow(7) = 0, "-", newrow(7))
            lblpending.Text = newrow(0)
        Catch ex As Exception

        End Try
    End Sub
#End Region

End Class
