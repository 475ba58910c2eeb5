''' <summary>
''' Loads company details, the currency list and creditor rows into typed dataset tables that feed a
''' report viewer, then refreshes the viewer. All three loaders share one connection wrapper and one
''' data adapter. Each loader replaces the adapter's select command before filling its own table, so
''' they run one after another, never interleaved. The viewer's own refresh event reruns the whole
''' load.
''' </summary>
Public Class UICreditors
    Dim mycon As New LansaVex.conn

    Private Sub UICreditors_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        report()
    End Sub
    Private Sub report()
        companydetails()
        currency()
        fillCreditors()
        ' Rendering comes last so the report reads tables that the three loaders have just filled.
        ReportViewer1.RefreshReport()
    End Sub
    Public Sub currency()

        Dim cmm As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If mycon.connect Then
                With cmm
                    .Connection = mycon._cn
                    .CommandText = "select currencyname from currency"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmm

            End If
            Me.dsFreight.dtCurrency.Clear()
            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
        Catch ex As Exception

        Finally
            ' The command only receives a connection when connect succeeds, so this check skips
            ' the close otherwise; closing after each fill means every loader reconnects through
            ' mycon.connect.
            If cmm.Connection IsNot Nothing Then
                cmm.Connection.Close()
            End If
            cmm.Dispose()
        End Try
    End Sub
    Public Sub fillCreditors()
        Dim cmm As New MySql.Data.MySqlClient.MySqlCommand
        ' Creditor rows land in the dtDebtors table, and clearing it before the try empties it
        ' even when the fetch fails.
        Me.dsReports.dtDebtors.Clear()
        Try
            If mycon.connect Then
                With cmm
                    .Connection = mycon._cn
                    .CommandText = "selectCreditors"
                    .CommandType = CommandType.StoredProcedure
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmm

            End If
            Me.MySqlDataAdapter1.Fill(Me.dsReports.dtDebtors)
        Catch ex As Exception

        Finally
            If cmm.Connection IsNot Nothing Then
                cmm.Connection.Close()
            End If
            cmm.Dispose()
        End Try
    End Sub
    Private Sub companydetails()
        Dim cmm As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If mycon.connect Then
                With cmm
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmm

            End If
            Me.dsFreight.dtCompanyDetails.Clear()
            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
        Catch ex As Exception

        Finally
            If cmm.Connection IsNot Nothing Then
                cmm.Connection.Close()
            End If
            cmm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Each refresh raised by the viewer reloads all three tables before rendering.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub

End Class
