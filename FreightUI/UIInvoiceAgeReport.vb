' Loads invoice age figures from MySQL stored procedures into report tables and refreshes the
' matching report viewer. On load the general table is filled. Each later navigator page switch
' refills either the by-BL table or the general table before refreshing its viewer. Both fill
' routines share one connection wrapper and one data adapter, whose select command is replaced on
' every fill.
Imports MySql.Data.MySqlClient
Imports LansaVex.conn
Public Class UIInvoiceAgeReport
    Dim mycon As New LansaVex.conn
    Private Sub UIInvoiceAgeReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fillDT()
        Me.ReportViewer1.RefreshReport()

    End Sub

    Sub fillDT()
        Dim cmd As New MySqlCommand
        Try
            ' Clearing first makes a repeated fill replace the rows instead of appending to them.
            dsReports.dtInvoiceAge.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "invoiceAgeAnalysis"
                    .CommandType = CommandType.StoredProcedure
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(dsReports.dtInvoiceAge)
            End If
            ' On a failed connect or query, the error is shown and the report shows the
            ' cleared table.
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Invoice Age Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' If connect returned False, the command never received a connection, so this check
            ' skips the close.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Sub fillDTByBL()
        Dim cmd As New MySqlCommand
        Try
            dsReports.dtInvoiceAgeByBL.Clear()
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "invoiceAgeAnalysisByBL"
                    .CommandType = CommandType.StoredProcedure
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(dsReports.dtInvoiceAgeByBL)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Invoice Age Report", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Private Sub KryptonNavigator1_SelectedPageChanged(sender As Object, e As EventArgs) Handles KryptonNavigator1.SelectedPageChanged
        ' Any page not named "krPageByBOL" refetches the general report, so its data is reloaded
        ' each time that page is selected.
        If KryptonNavigator1.SelectedPage.Name = "krPageByBOL" Then
            fillDTByBL()
            Me.ReportViewer2.RefreshReport()

        Else
            fillDT()
            Me.ReportViewer1.RefreshReport()
        End If
    End Sub
End Class
