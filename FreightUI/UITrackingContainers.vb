' Loads freight-tracking report data for a form. On load it shows or hides tab pages according to
' four ModMain flags. Buttons and report-viewer refresh events then call fill methods, each of
' which runs one stored procedure into a table of dsTracking or dsFreight; after that the matching
' viewer is redrawn. All fill methods share the mycon wrapper and the single MySqlDataAdapter1, so
' they run one after another on the UI thread. Some tables are written by more than one method, so
' the last fill before a redraw decides what the report shows.
Imports MySql.Data.MySqlClient
Public Class UITrackingContainers
    ''' <summary>
    ''' Connection wrapper shared by every fill method. Its connect result gates each query, and its
    ''' _cn connection is closed again in each Finally block.
    ''' </summary>
    Private mycon As New LansaVex.conn

    ''' <summary>
    ''' The flag blocks run in order, so later blocks override earlier ones. For example, BLEntry
    ''' True with Documentation False first shows krPageBOENew, then the Documentation Else branch
    ''' hides it again. krPageBOENew ends visible only when both BLEntry and Documentation are True.
    ''' </summary>
    Private Sub UITrackingContainers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If ModMain.BLEntry = True Then
            krPageBOENew.Visible = True
        End If
        If ModMain.Documentation = True Then
            If ModMain.BLEntry = False Then
                krPageBOENew.Visible = False
            End If

            krPageBOEPendCCVR.Visible = True
            krPageBOEPendingDuty.Visible = True
            krPageBOECombined.Visible = True
            krPageBOEDutyCompliance.Visible = True
        Else
            krPageBOEPendCCVR.Visible = False
            krPageBOEPendingDuty.Visible = False
            krPageBOECombined.Visible = False
            krPageBOENew.Visible = False
            krPageBOEDutyCompliance.Visible = False

        End If


        ' Runs after the Documentation block, so this flag alone decides the final visibility of
        ' the pending-duty and duty-compliance pages. For example, Documentation True with
        ' Declaration False still hides them.
        If ModMain.Declaration = True Then

            krPageBOEPendingDuty.Visible = True
            krPageBOEDutyCompliance.Visible = True
        Else
            krPageBOEPendingDuty.Visible = False
            krPageBOEDutyCompliance.Visible = False

        End If
        ' The four operations pages are set only here, so this flag fully controls them.
        If ModMain.Operations = True Then
            krPageShipLine.Visible = True
            krPageExamination.Visible = True
            krPageTerminalDelivery.Visible = True
            krPageShpExamTerm.Visible = True
        Else
            krPageShipLine.Visible = False
            krPageExamination.Visible = False
            krPageTerminalDelivery.Visible = False
            krPageShpExamTerm.Visible = False
        End If
    End Sub



    ''' <summary>
    ''' Reached both from btnPendingJobs and from the rptPendingJobs refresh event, so both paths
    ''' reload dtPendingBL before the redraw.
    ''' </summary>
    Private Sub PendingReport()
        fillDT()
        rptPendingJobs.RefreshReport()
    End Sub

    ''' <summary>
    ''' Same pattern in every fill method below. Clear the table first so Fill does not append to
    ''' old rows, point the shared adapter at the procedure, fill, then close. Any exception is
    ''' caught and shown to the user, and the table is left empty or partly filled.
    ''' </summary>
    Public Sub fillDT()
        Dim cmd As New MySqlCommand
        Try


            dsTracking.dtPendingBL.Clear()
            ' When connect returns False the query is skipped with no message. The table was
            ' already cleared above, so the report shows no rows.
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectNewHouseToWorkOn"
                    .CommandType = CommandType.StoredProcedure
                End With
                ' The adapter is shared by all fills, so its SelectCommand is replaced on every
                ' call and holds whichever command ran last.
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsTracking.dtPendingBL)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)


        Finally
            ' Connection is still Nothing when connect failed, so the close is skipped in that
            ' case. Otherwise the shared mycon connection is closed after every fill, including
            ' one that threw.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try

    End Sub


    Private Sub rptPendingJobs_ReportRefresh(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles rptPendingJobs.ReportRefresh
        PendingReport()
    End Sub

    Private Sub IDFReport()
        fillIDF()
        rptIDFToSubmit.RefreshReport()
    End Sub

    ''' <summary>
    ''' Loads dtIDFToSubmit. Within this class it is reached only through IDFReport from the
    ''' rptIDFToSubmit refresh event.
    ''' </summary>
    Public Sub fillIDF()
        Dim cmd As New MySqlCommand
        Try


            dsTracking.dtIDFToSubmit.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectidfsubmitted"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsTracking.dtIDFToSubmit)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)


        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try

    End Sub

    Private Sub rptIDFToSubmit_ReportRefresh(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles rptIDFToSubmit.ReportRefresh
        IDFReport()
    End Sub

    ''' <summary>
    ''' Fills dtIDFFCVR, then redraws rptIDFToSubmit, the same viewer that IDFReport redraws. Called
    ''' from btnIDF.
    ''' </summary>
    Private Sub FCVRReport()
        fillFCVR()
        rptIDFToSubmit.RefreshReport()
    End Sub

    ''' <summary>
    ''' Loads dtIDFFCVR. It is also one of the four fills run by CombineBOEReport.
    ''' </summary>
    Public Sub fillFCVR()
        Dim cmd As New MySqlCommand
        Try


            dsTracking.dtIDFFCVR.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectCCVRItemsReport"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsTracking.dtIDFFCVR)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)


        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try

    End Sub

    ''' <summary>
    ''' Handles the combined viewer's refresh. It reloads all four tables through CombineBOEReport
    ''' before redrawing rptCombinedBOE.
    ''' </summary>
    Private Sub rptFCVR_ReportRefresh(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles rptCombinedBOE.ReportRefresh
        CombineBOEReport()
        rptCombinedBOE.RefreshReport()
    End Sub

    Private Sub BOEReport()
        fillBOE()
        rptBOELevel.RefreshReport()
    End Sub

    ''' <summary>
    ''' Loads dtBOELevel, which is used by both BOEReport and CombineBOEReport.
    ''' </summary>
    Public Sub fillBOE()
        Dim cmd As New MySqlCommand
        Try


            dsTracking.dtBOELevel.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectBOEItems"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsTracking.dtBOELevel)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)


        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try

    End Sub

    Private Sub rptBOE_ReportRefresh(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles rptBOELevel.ReportRefresh
        BOEReport()
    End Sub

    Private Sub ComplianceReport()
        fillCompliance()
        rptCompliance.RefreshReport()
    End Sub
    ''' <summary>
    ''' Its target table lives in dsFreight rather than dsTracking, like the terminal and
    ''' shipping-line fills further down.
    ''' </summary>
    Public Sub fillCompliance()
        Dim cmd As New MySqlCommand
        Try


            dsFreight.dtBLJobSummaryDutyPaidForCompliance.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectDutyPaidForComplianceItems"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsFreight.dtBLJobSummaryDutyPaidForCompliance)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)


        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try

    End Sub
    Private Sub rptCompliance_ReportRefresh(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles rptCompliance.ReportRefresh
        ComplianceReport()
    End Sub

    ''' <summary>
    ''' Fills dtPendingBL, dtIDFFCVR, dtBOELevel and dtBLJobSummaryDutyPaidForCompliance in turn but
    ''' redraws nothing, so callers redraw rptCombinedBOE themselves. Each fill catches its own
    ''' exception, so one failure leaves only that table empty and the later fills still run. Each
    ''' fill also closes the connection, which means four separate connect calls.
    ''' </summary>
    Private Sub CombineBOEReport()
        fillDT()
        fillFCVR()
        fillBOE()
        fillCompliance()
    End Sub

    Private Sub RelExamReport()
        fillRelExam()
        rptRelExam.RefreshReport()
    End Sub

    ''' <summary>
    ''' Loads dtReleaseExam from selectExaminationItems. fillExamination uses the same procedure but
    ''' targets a dsFreight table.
    ''' </summary>
    Public Sub fillRelExam()
        Dim cmd As New MySqlCommand
        Try


            dsTracking.dtReleaseExam.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectExaminationItems"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsTracking.dtReleaseExam)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)


        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try

    End Sub
    Private Sub rptRelExam_ReportRefresh(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles rptRelExam.ReportRefresh
        RelExamReport()
    End Sub

    Private Sub ReleaseReport()
        fillRelease()
        rptRelease.RefreshReport()
    End Sub

    ''' <summary>
    ''' Writes dtBLJobSummaryItemsAtTerminal, which fillShplineExamTerminal also writes from another
    ''' procedure. The table holds only the rows of whichever of the two ran last.
    ''' </summary>
    Public Sub fillRelease()
        Dim cmd As New MySqlCommand
        Try


            dsFreight.dtBLJobSummaryItemsAtTerminal.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectTerminalItems"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsFreight.dtBLJobSummaryItemsAtTerminal)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)


        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try

    End Sub

    ''' <summary>
    ''' Clears dtBLJobSummaryItemsAtTerminal and refills it from selectTerminalExamDeliveryItems. It
    ''' is the first of the three loads behind rptTerminalMix.
    ''' </summary>
    Public Sub fillShplineExamTerminal()
        Dim cmd As New MySqlCommand
        Try


            dsFreight.dtBLJobSummaryItemsAtTerminal.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectTerminalExamDeliveryItems"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsFreight.dtBLJobSummaryItemsAtTerminal)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)


        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try

    End Sub
    ''' <summary>
    ''' The third table behind rptTerminalMix. It follows the same clear, connect, fill and close
    ''' sequence as the fill methods.
    ''' </summary>
    Public Sub SelectStandByEmployees()
        Dim cmd As New MySqlCommand
        Try


            dsTracking.dtEmployeeOnStandBy.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectStandByEmployees"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsTracking.dtEmployeeOnStandBy)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)


        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try

    End Sub
    ''' <summary>
    ''' Writes dtBLJobSummaryShippingLineRelease, which fillExamination also writes. Each call
    ''' replaces the rows the other left there.
    ''' </summary>
    Public Sub fillShippinglineRelease()
        Dim cmd As New MySqlCommand
        Try


            dsFreight.dtBLJobSummaryShippingLineRelease.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectShippingLineReleaseItems"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsFreight.dtBLJobSummaryShippingLineRelease)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)


        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try

    End Sub
    ''' <summary>
    ''' Clears dtBLJobSummaryShippingLineRelease and refills it from selectExaminationItems.
    ''' btnExaminationRpt then redraws rptExamination from that table.
    ''' </summary>
    Public Sub fillExamination()
        Dim cmd As New MySqlCommand
        Try


            dsFreight.dtBLJobSummaryShippingLineRelease.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "selectExaminationItems"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(dsFreight.dtBLJobSummaryShippingLineRelease)
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)


        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try

    End Sub
    Private Sub rptRelease_ReportRefresh(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles rptRelease.ReportRefresh
        ReleaseReport()
    End Sub


    ''' <summary>
    ''' Shares PendingReport with the rptPendingJobs refresh handler.
    ''' </summary>
    Private Sub btnPendingJobs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPendingJobs.Click
        PendingReport()

    End Sub

    ''' <summary>
    ''' Maps to ReleaseReport, which reloads dtBLJobSummaryItemsAtTerminal from selectTerminalItems.
    ''' </summary>
    Private Sub btnNotDelivered_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNotDelivered.Click
        ReleaseReport()
    End Sub

    Private Sub btnIDF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnIDF.Click
        FCVRReport()
    End Sub

    Private Sub btnBOE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBOE.Click
        BOEReport()
    End Sub

    Private Sub btnCompliance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCompliance.Click
        ComplianceReport()
    End Sub

    ''' <summary>
    ''' Reloads dtBLJobSummaryShippingLineRelease rather than dtReleaseExam before redrawing
    ''' rptRelExam.
    ''' </summary>
    Private Sub btnExam_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExam.Click
        fillShippinglineRelease()
        rptRelExam.RefreshReport()
    End Sub

    ''' <summary>
    ''' Because fillExamination and fillShippinglineRelease share one table, whichever button ran
    ''' last decides what both dependent viewers show.
    ''' </summary>
    Private Sub btnExaminationRpt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExaminationRpt.Click
        fillExamination()
        rptExamination.RefreshReport()
    End Sub
    ''' <summary>
    ''' Loads three distinct tables one after another through the shared adapter, then redraws
    ''' rptTerminalMix once so it sees all three.
    ''' </summary>
    Private Sub btnTerminalMix_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTerminalMix.Click
        fillShplineExamTerminal()
        fillShippinglineRelease()
        SelectStandByEmployees()
        rptTerminalMix.RefreshReport()
    End Sub
    ''' <summary>
    ''' Repeats the button's three fills so that a refresh from the viewer reloads the same data.
    ''' </summary>
    Private Sub rptTerminalMix_ReportRefresh(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles rptTerminalMix.ReportRefresh
        fillShplineExamTerminal()
        fillShippinglineRelease()
        SelectStandByEmployees()
        rptTerminalMix.RefreshReport()
    End Sub
    ''' <summary>
    ''' Same load as the combined viewer's refresh handler: four fills, then one redraw.
    ''' </summary>
    Private Sub BTNcOMBINEboe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNcOMBINEboe.Click
        CombineBOEReport()
        rptCombinedBOE.RefreshReport()
    End Sub


End Class
