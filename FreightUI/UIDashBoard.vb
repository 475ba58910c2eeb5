' Loads a management dashboard: ten stored-procedure queries against MySQL fill data tables, and a
' report viewer then renders them. When the form loads, the department combo is populated first,
' and then report starts every fill method without waiting for any of them. Each fill clears its
' table, connects through mycon, and runs one procedure through the shared MySqlDataAdapter1. In
' its Finally block it closes the connection and calls fillDone. The pendingFills counter ties
' these steps together, so the viewer refreshes only after every fill has finished, whether it
' succeeded or not.
Imports Stimulsoft.Controls
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Imports LansaVex
Public Class UIDashBoard
    ''' <summary>
    ''' Connection helper; connect reports whether a connection is available, and _cn is the
    ''' connection each fill attaches to its command.
    ''' </summary>
    Dim mycon As New conn
    Dim datefrom, dateto As Date
    ''' <summary>
    ''' Loader used once at start-up to fill the department combo.
    ''' </summary>
    Dim lb As New loadsticombos
    ''' <summary>
    ''' Number of fills still outstanding in the current load; only report sets it and only fillDone
    ''' lowers it.
    ''' </summary>
    Dim pendingFills As Integer
    Private Sub UIDashBoard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The combo is filled before report runs because fillDTStaffUpdates reads its SelectedItem
        ' as the procedure parameter.
        lb.loaddepts(cboDepartment)
        report()
    End Sub

    Private Sub report()
        ' Set before the first call because a fill whose connect returns False runs its Finally,
        ' and so fillDone, before returning; setting the count afterwards would let it pass zero
        ' without triggering the refresh. It must equal the number of fill calls below, which is
        ' ten.
        pendingFills = 10
        fillDTStaffUpdates()
        fillDTCCVR()
        fillDTCCVRStatus()
        fillDTOpStaffTUEs()
        fillDTOpStaffTUEsYear()
        fillDTCCVRToClearedAverages()
        fillDTShpLineRelStaffTUEsYear()
        fillDAirportStaffYear()
        fillDTShortages()
        fillDTImportClients()
    End Sub

    ''' <summary>
    ''' Each fill calls this once from its Finally block. For example, if ten fills run and three
    ''' throw, the count still goes 10, 9, and so on down to 0, and the viewer refreshes after the
    ''' tenth, with the failed tables left empty.
    ''' </summary>
    Private Sub fillDone()
        pendingFills -= 1
        If pendingFills = 0 Then ReportViewer3.RefreshReport()
    End Sub

    ''' <summary>
    ''' Reruns the whole load when the viewer raises its refresh event, so every table is cleared
    ''' and queried again and the counter restarts at ten.
    ''' </summary>
    Private Sub ReportViewer3_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer3.ReportRefresh
        report()
    End Sub

    ''' <summary>
    ''' Fills dtCCVRToCleared from a procedure with no parameters. Like every fill here it is an
    ''' Async Sub, so report regains control at the first incomplete Await and cannot wait on it;
    ''' that is why completion is tracked through fillDone instead.
    ''' </summary>
    Public Async Sub fillDTCCVRToClearedAverages()
        Dim cmd As New MySqlCommand
        ' Clearing before the connect check means a failed connection leaves the table empty
        ' rather than holding rows from an earlier load.
        Me.dsDashBoard.dtCCVRToCleared.Clear()
        Try
            ' When connect returns False nothing is queried and no message is shown, but Finally
            ' still runs, so the fill still counts as done.
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtCCVRToClearedAveragePerYear"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                ' Any error here is shown in a message and the table stays as
                ' cleared above.
                Await MySqlDataAdapter1.FillAsync(Me.dsDashBoard.dtCCVRToCleared)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Connection is Nothing only when connect returned False, because it is assigned only
            ' inside the If block.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
            fillDone()
        End Try
    End Sub

    ''' <summary>
    ''' Fills dtShortages by year, with the same clear, connect, fill and fillDone steps as the
    ''' first fill.
    ''' </summary>
    Public Async Sub fillDTShortages()
        Dim cmd As New MySqlCommand
        Me.dsDashBoard.dtShortages.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptShortagesByYear"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                Await MySqlDataAdapter1.FillAsync(Me.dsDashBoard.dtShortages)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
            fillDone()
        End Try
    End Sub

    ''' <summary>
    ''' Fills dtImportClients with yearly sums from a procedure that takes no parameters.
    ''' </summary>
    Public Async Sub fillDTImportClients()
        Dim cmd As New MySqlCommand
        Me.dsDashBoard.dtImportClients.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectImportClientsSumYear"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                Await MySqlDataAdapter1.FillAsync(Me.dsDashBoard.dtImportClients)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
            fillDone()
        End Try
    End Sub

    ''' <summary>
    ''' The only fill that sends a parameter; its result depends on the department chosen in the
    ''' combo when report runs.
    ''' </summary>
    Public Async Sub fillDTStaffUpdates()
        Dim cmd As New MySqlCommand
        Me.dsDashBoard.dtStaffUpdates.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectStaffUpdates"
                    .CommandType = CommandType.StoredProcedure
                    ' The selected item must be a dept. An item of another type fails the cast and
                    ' goes to the Catch like any other error here, leaving dtStaffUpdates empty.
                    .Parameters.AddWithValue("pdeptID", CType(Me.cboDepartment.SelectedItem, dept).deptid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                Await MySqlDataAdapter1.FillAsync(Me.dsDashBoard.dtStaffUpdates)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
            fillDone()
        End Try
    End Sub

    ''' <summary>
    ''' Fills dtOperationStaff; the next method fills the by-year table dtOperationStaffYear from a
    ''' separate procedure.
    ''' </summary>
    Public Async Sub fillDTOpStaffTUEs()
        Dim cmd As New MySqlCommand
        Me.dsDashBoard.dtOperationStaff.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectOperationStaffTUEs"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                Await MySqlDataAdapter1.FillAsync(Me.dsDashBoard.dtOperationStaff)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
            fillDone()
        End Try
    End Sub

    Public Async Sub fillDTOpStaffTUEsYear()
        Dim cmd As New MySqlCommand
        Me.dsDashBoard.dtOperationStaffYear.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectOperationStaffTUEsByYear"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                Await MySqlDataAdapter1.FillAsync(Me.dsDashBoard.dtOperationStaffYear)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
            fillDone()
        End Try
    End Sub

    ''' <summary>
    ''' Fills dtShiplineStaff by year, following the same steps as the other fills.
    ''' </summary>
    Public Async Sub fillDTShpLineRelStaffTUEsYear()
        Dim cmd As New MySqlCommand
        Me.dsDashBoard.dtShiplineStaff.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptShippinglineReleaseStaffTUEsByYear"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                Await MySqlDataAdapter1.FillAsync(Me.dsDashBoard.dtShiplineStaff)
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
            fillDone()
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the other fills, this one writes into the dtAirByStaff table of DsManagement rather
    ''' than into dsDashBoard.
    ''' </summary>
    Public Async Sub fillDAirportStaffYear()
        Dim cmd As New MySqlCommand
        DsManagement.dtAirByStaff.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectAirwaybillStaffPkgs"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                Await MySqlDataAdapter1.FillAsync(DsManagement.dtAirByStaff)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
            fillDone()
        End Try
    End Sub


    ''' <summary>
    ''' Fills dtCCVR from a procedure that takes no arguments, so any date range comes from the
    ''' procedure itself rather than from this form.
    ''' </summary>
    Public Async Sub fillDTCCVR()
        Dim cmd As New MySqlCommand
        Me.dsDashBoard.dtCCVR.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectCCVRBy3Month"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                Await MySqlDataAdapter1.FillAsync(Me.dsDashBoard.dtCCVR)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
            fillDone()
        End Try
    End Sub

#Region "Safety"
    ''' <summary>
    ''' Fills dtSafeCCVR with CCVR status rows; it follows the same clear, query, close and fillDone
    ''' steps and is one of the ten fills counted by report.
    ''' </summary>
    Public Async Sub fillDTCCVRStatus()
        Dim cmd As New MySqlCommand
        Me.dsDashBoard.dtSafeCCVR.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "mgtrptSelectCCVRDashStatus"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                Await MySqlDataAdapter1.FillAsync(Me.dsDashBoard.dtSafeCCVR)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
            fillDone()
        End Try
    End Sub
#End Region

End Class
