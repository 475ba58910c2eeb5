' Start-page routines that query the LansaVex layer and show the results on the form. One routine
' gathers five counts of delayed bills of lading and raises modal message boxes, filtered by the
' user's Documentation, Operations or GM flags. Another checks for marketing estimates and uses
' the connection state to decide which form timers keep running. The last two fill the
' consolidations list view and the import-tracking labels. All are Async Sub, so callers cannot
' await them, and an exception caught in the last three ends that routine with the UI left as far
' as it had got.
#Region "Imports"

Imports System.Math

Imports System.Net.Sockets

Imports System.Net.Mail
Imports System.Net.Mime

Imports System.Security.Cryptography

Imports System.Collections
Imports System.Xml.XPath
Imports System.Xml.Serialization
Imports System.Drawing.Drawing2D
Imports Spire.Barcode
Imports AForge.Video.DirectShow
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports FontAwesome.Sharp
Imports System.Media

#End Region
Partial Public Class StartPage
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' All five counts are awaited one after another before any message appears. A GM user sees
    ''' every nonzero count, each in its own modal box.
    ''' </summary>
    Private Async Sub TerminalReleaseDelayedBLs()
        Dim cargoBLs As New LansaVex.cargosummary
        Dim DelayedTerminalReleaseCount As Integer = 0
        Dim BLsNoDutyAdviceCounts As Integer = 0
        Dim NoDORelease As Integer = 0
        Dim AssessmentAppliedCount = 0
        Dim DelayedTerminalRelease = New UIDelayedTerminalReleaseBLs

        DelayedTerminalReleaseCount = Await cargoBLs.cargoBLsAfterTerminalRelease()
        '3days after 'ETA No Duty Advice 
        BLsNoDutyAdviceCounts = Await cargoBLs.cargoBLsNoDutyAdvice
        NoDORelease = Await cargoBLs.CheckSelectDutyPaidNotReleased()
        ' Unlike the other counts, this one is stored in the form field itmManifest, so the
        ' manifest-matched count stays on the form after the routine ends.
        Me.itmManifest = Await cargoBLs.SelectManifestMatchedNotReleasedCount()

        AssessmentAppliedCount = Await cargoBLs.SelectAssessmentAppliedNotReceived()

        'Ops
        If Documentation = True Or GM = True Then
            If BLsNoDutyAdviceCounts > 0 Then
                MsgBox(CStr(BLsNoDutyAdviceCounts) + " BLs with no Duty Advice 3 days after ETA", MsgBoxStyle.Information + MsgBoxStyle.ApplicationModal, "Duty Advice BLs")
            End If
            If AssessmentAppliedCount > 0 Then
                MsgBox(CStr(AssessmentAppliedCount) + " BLs - Assessment Applied but NOT received after 2 days", MsgBoxStyle.Information + MsgBoxStyle.ApplicationModal, "Duty Advice BLs")
            End If
        End If

        If Operations = True Or GM = True Then
            If DelayedTerminalReleaseCount > 0 Then
                MsgBox(CStr(DelayedTerminalReleaseCount) + " " + "Terminal Released BLs Delayed", MsgBoxStyle.Information + MsgBoxStyle.ApplicationModal, "Delayed Terminal Released BLs")
            End If
            If NoDORelease > 0 Then
                MsgBox(CStr(NoDORelease) + " BLs with No DO Release 2 days after Duty Paid", MsgBoxStyle.Information + MsgBoxStyle.ApplicationModal, "Duty Paid No DO Release")
            End If
            If Me.itmManifest > 0 Then
                MsgBox(CStr(Me.itmManifest) + " BLs with No DO Release 2 days after Manifest Matched", MsgBoxStyle.Information + MsgBoxStyle.ApplicationModal, "Manifest Matched No DO Release")
            End If

        End If

    End Sub

    Private Async Sub checkMarketingEstimates()

        ' Only CheckMarketingEstimate is called on this instance, so the constructor arguments
        ' only need to produce a valid object.
        Dim estimate As New LansaVex.estimate(0, 0D, Nothing, Nothing, Nothing, Date.MinValue, "", 0D, 0D, 0D, 0D, Nothing, Date.MinValue, "", Date.MinValue, Date.MinValue, False, "", "", False)
        Dim newEstimatesCount As Integer
        Dim ex As Exception

        ' A failed query leaves newEstimatesCount at 0, and the connection check below decides
        ' what the user then sees.
        Try
            newEstimatesCount = Await estimate.CheckMarketingEstimate
        Catch ex
        End Try

        ' When the server cannot be reached, the SERVER label is shown and all four timers stop.
        ' Nothing in this routine restarts them.
        If LansaVex.conn.CanConnect = False Then
            lblServerError.Visible = True
            lblServerError.Text = "SERVER"

            Me.tmrreminderCheck.Stop()
            Me.tmrAnnouncements.Stop()
            Me.tmrBlinking.Stop()
            Me.tmrMarketingEstimates.Stop()
            Return
        Else
            lblServerError.Visible = False
            ' The estimates timer runs only while the count is positive. A zero count stops it.
            If newEstimatesCount > 0 Then
                Me.tmrMarketingEstimates.Start()
                reminderEstimateAnnouncement("There are estimates created by other departments")
            Else
                Me.tmrMarketingEstimates.Stop()
            End If

        End If

    End Sub

    Private Async Sub loadconsolidations()
        Dim consolidations As ArrayList
        Dim ex As Exception

        Try
            ' The OceanMaster is built with status "Expected" and the current user's id before
            ' selectmasterExpected1 runs.
            Dim con As New LansaVex.OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "",
                New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False),
                Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
            ' The list is cleared before the await, so if the query throws, the list stays empty.
            Me.lvConsolidations.Items.Clear()
            consolidations = Await con.selectmasterExpected1

            ' A Nothing or empty result resets both counters and shows the fallback text instead
            ' of a number.
            If consolidations Is Nothing OrElse consolidations.Count = 0 Then
                lblNo.Text = "None Entered or Expected"
                Me.NoExpected = 0
                Me.NoDischarged = 0
            Else

                Me.NoExpected = 0
                Me.NoDischarged = 0
                For Each con1 As LansaVex.OceanMaster In consolidations
                    Dim item As New ListViewItem((con1.billoflading), 4)

                    item.SubItems.Add(con1.mastervessel.name & " - " & con1.shippingline.name)
                    item.SubItems.Add(con1.voyage)
                    item.SubItems.Add(con1.containernumber)

                    ' An ETA of 01-01-2001 is shown as NOT AVAILABLE. The colour checks below
                    ' still compare that date, so such rows fall in the past and turn red.
                    If con1.eta = CDate("01-01-2001") Then
                        item.SubItems.Add("NOT AVAILABLE")
                    Else
                        item.SubItems.Add(Format(CDate(con1.eta), "ddd, dd MMM yyyy"))
                    End If

                    item.SubItems.Add(con1.JobType)
                    item.SubItems.Add(con1.status)
                    item.SubItems.Add(con1.direction)
                    item.SubItems.Add(con1.bookingnumber)
                    item.SubItems.Add(CStr(con1.oceanmasterid))

                    If CDate(con1.eta) <= Now.Date Then
                        item.UseItemStyleForSubItems = True
                        item.ForeColor = Color.Red
                        item.ToolTipText = "Arriving today or has arrived"
                    End If

                    ' Example: an ETA five days ahead gives DateDiff 5, which is within 1 to 7, so
                    ' the row turns blue. An ETA of today gives 0, so the row is red from the
                    ' check above but not blue. An ETA eight days ahead keeps the default colour.
                    If DateDiff(DateInterval.Day, Now.Date, CDate(con1.eta)) <= 7 And DateDiff(DateInterval.Day, Now.Date, CDate(con1.eta)) > 0 Then
                        item.UseItemStyleForSubItems = True
                        item.ForeColor = Color.Blue
                    End If

                    Me.lvConsolidations.Items.Add(item)

                    ' Only exact "Expected" and "Discharged" statuses are counted. Rows with other
                    ' statuses are listed but fall into neither counter.
                    If con1.status = "Expected" Then
                        Me.NoExpected += 1
                    End If
                    If con1.status = "Discharged" Then
                        Me.NoDischarged += 1
                    End If

                Next

                Me.lblNo.Text = CStr(Me.NoExpected)

                ' If no row is Expected, the label reads None Entered even though rows may be
                ' listed. Otherwise it shows the total row count rather than NoExpected. For
                ' example, 3 Expected rows and 2 Discharged rows display 5.
                If CInt(Me.lblNo.Text) = 0 Then
                    Me.lblNo.Text = "None Entered"
                Else
                    Me.lblNo.Text = CStr(Me.lvConsolidations.Items.Count)
                    Me.lvConsolidations.Visible = True
                End If

            End If

        Catch ex
            Return

        End Try

    End Sub

    Private Async Sub cargoImporttrack()
        Dim Counts As ArrayList
        Dim ex As Exception
        Try
            Dim cargoBLs As New LansaVex.cargosummary

            ' Counts is read by position. Index 0 feeds both lblNewIDF and lblpending, and index 5
            ' is never read.
            Counts = Await cargoBLs.cargoImportsummary

            Me.lblNewIDF.Text = CStr(Counts(0))
            ' Every count except index 0 shows "-" when zero. The IDF count shows its number even
            ' at zero.
            Me.lblNewCCVR.Text = CStr(IIf(Counts(1) = 0, "-", Counts(1)))
            Me.lblNewCompliance.Text = CStr(IIf(Counts(2) = 0, "-", Counts(2)))
            Me.lblNewExam.Text = CStr(IIf(Counts(3) = 0, "-", Counts(3)))
            Me.lblNewDelivery.Text = CStr(IIf(Counts(4) = 0, "-", Counts(4)))
            Me.lblNewMonthDeliveries.Text = CStr(IIf(Counts(6) = 0, "-", Counts(6)))
            Me.lblNewBOEDuty.Text = CStr(IIf(Counts(7) = 0, "-", Counts(7)))

            Me.lblpending.Text = CStr(Counts(0))

        Catch ex
            Return
        End Try

    End Sub

End Class
