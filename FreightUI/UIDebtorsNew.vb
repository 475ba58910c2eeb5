' Loads debtor report data from MySQL into the dsReports and DsInvoice datasets and shows it in
' two report viewers. On load, and whenever ReportViewer1 is refreshed, report() fills company
' details, currency symbols and the full debtor list, then redraws ReportViewer1. The button
' instead fills the debtors filtered by the two date pickers, stores the chosen range in dtDates,
' and redraws ReportViewer2. Each fill method reuses MySqlDataAdapter1 by swapping its
' SelectCommand and closes the connection in Finally, so fills run one after another.
Imports MySql.Data.MySqlClient

Public Class UIDebtorsNew
    Dim mycon As New LansaVex.conn
    Private Sub UIDebtors_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        report()
    End Sub
    ''' <summary>
    ''' All tables are filled before RefreshReport so the viewer renders the freshly loaded rows.
    ''' </summary>
    Private Sub report()
        companydetails()
        currency()
        fillDebtors()
        Me.ReportViewer1.RefreshReport()
    End Sub
    Public Sub currency()
        Dim cmd As New MySqlCommand
        ' Cleared before connecting, so if mycon.connect returns False the table stays empty
        ' rather than showing stale symbols.
        Me.dsReports.dtCurrency.Clear()

        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select currencySymbol from currencysymbol"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(Me.dsReports.dtCurrency)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            ' Connection is assigned only inside the If, so this close happens only after
            ' mycon.connect succeeded.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Public Sub fillDebtors()


        Dim cmd As New MySqlCommand

        Me.dsReports.dtDebtors.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "DebtorsNew"


                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(Me.dsReports.dtDebtors)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Public Sub fillDebtorsByDate()


        Dim cmd As New MySqlCommand

        Me.dsReports.dtDebtors.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "DebtorsNewByDate"
                    ' Date drops the time part, so a picker value with a time of 15:45 is sent as
                    ' that day at 00:00.
                    .Parameters.AddWithValue("pdatefrom", Me.dtpfrom.Value.Date)
                    .Parameters.AddWithValue("pdateto", Me.dtpto.Value.Date)

                    .CommandType = CommandType.StoredProcedure
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                Me.MySqlDataAdapter1.Fill(Me.dsReports.dtDebtors)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Private Sub companydetails()
        Dim cmd As New MySqlCommand

        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
                ' Unlike the other fills, this clear runs only after a successful connect, so a
                ' failed connect keeps the previous company rows.
                Me.dsReports.dtCompanyDetails.Clear()
                Me.MySqlDataAdapter1.Fill(Me.dsReports.dtCompanyDetails)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Refreshing the viewer reloads all three tables from the database instead of re-rendering
    ''' cached rows.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        report()
    End Sub
    Public Sub Dates()
        Me.DsInvoice.dtDates.Clear()
        Try

            Dim col As DataColumn = Me.DsInvoice.Tables("dtDates").Columns(0)
            ' The table was just cleared, so it ends up with exactly one row per call; any failure
            ' here is swallowed without a message.
            Dim row As DataRow = Me.DsInvoice.Tables("dtDates").NewRow

            row("datefrom") = Me.dtpfrom.Value.Date
            row("dateto") = Me.dtpto.Value.Date
            Me.DsInvoice.dtDates.Rows.Add(row)
        Catch ex As Exception
        Finally

        End Try



    End Sub
    Private Sub btnDebtors_Click(sender As Object, e As EventArgs) Handles btnDebtors.Click
        companydetails()
        Dates()
        fillDebtorsByDate()
        currency()
        Me.ReportViewer2.RefreshReport()
    End Sub
End Class
