' Loads the terminal container summary from the selectTerminalContainersSummary stored procedure
' into dtBLJobSummaryTerminal and redraws the report, both when the form loads and whenever the
' viewer requests a refresh.
Option Strict On
Imports MySql.Data.MySqlClient

Public Class UIContainersAtTerminal
    Private _cm As New MySqlCommand
    Dim mycon As New LansaVex.conn

    Private Sub UIContainersAtTerminal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.fillDTSummary()
        Me.ReportViewer1.RefreshReport()
    End Sub

    Public Sub fillDTSummary()
        Try
            ' Cleared first so each reload replaces the earlier rows instead of appending to them.
            Me.dsFreight.dtBLJobSummaryTerminal.Clear()
            _cm = New MySqlCommand
            ' If connect returns False, nothing is filled and no message is shown, so the report
            ' renders an empty table.
            If mycon.connect() Then
                With _cm
                    .Connection = mycon._cn
                    .CommandText = "selectTerminalContainersSummary"
                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = _cm
                Me.MySqlDataAdapter1.Fill(dsFreight.dtBLJobSummaryTerminal)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            _cm.Parameters.Clear()
            ' The connection is only set after a successful connect, so this check skips closing
            ' when connecting failed.
            If _cm.Connection IsNot Nothing Then
                _cm.Connection.Close()
            End If
            _cm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' A refresh requested from the viewer re-runs the stored procedure rather than redrawing the
    ''' rows already loaded.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        Me.fillDTSummary()
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
