' Loads petty cash voucher rows for the date range in the two pickers through the
' rptPettyCashVoucher stored procedure, then redraws the report viewer; form load, the viewer's
' refresh and the report button all follow this reload-then-redraw order.
Imports LansaVex
Imports MySql.Data.MySqlClient

Public Class UIPettycashVoucher
    Private mycon As New conn
    Private Sub UIPettycashVoucher_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call loadstatement()
        Me.ReportViewer1.RefreshReport()
    End Sub
    Sub loadstatement()
        Dim mycmd As New MySqlCommand
        Try
            ' Cleared first, so a failed connect or query shows an empty report rather than the
            ' previous range's rows.
            Me.dsReports.dtPettyCashVoucher.Clear()
            If mycon.connect = True Then
                With mycmd
                    .Connection = mycon._cn
                    .CommandText = "rptPettyCashVoucher"
                    .CommandType = CommandType.StoredProcedure
                    ' .Date drops the time of day, so both bounds are midnight of the chosen days.
                    .Parameters.AddWithValue("pdatefrom", dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", dtpto.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = mycmd
                Me.MySqlDataAdapter1.Fill(dsReports.dtPettyCashVoucher)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Petty Cash Voucher", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Connection is set only after a successful connect, so it is Nothing when connect
            ' fails.
            If mycmd.Connection IsNot Nothing Then
                mycmd.Connection.Close()
            End If
            mycmd.Dispose()
        End Try
    End Sub

    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        Call loadstatement()
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click
        Call loadstatement()
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
