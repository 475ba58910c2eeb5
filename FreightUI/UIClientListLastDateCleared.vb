' Builds a report of clients by the date they were last cleared within a chosen date range,
' together with the company details. Form load and the refresh button both call report(). It fills
' the company table, then the date-filtered client table from the pickers, then redraws the
' viewer. Every fill reuses the one shared MySqlDataAdapter1, replacing its SelectCommand, so
' fills run one after another.
Imports LansaVex

Public Class UIClientListLastDateCleared
    Dim mycon As New conn
    Dim datefrom, dateto As Date
    Dim pType As String = "All"
    Dim clientid As Integer = 0
    Dim bol As String = ""
    ''' <summary>
    ''' The report is built as soon as the form opens, using whatever dates the pickers start with.
    ''' </summary>
    Private Sub UIIDF_Load(sender As Object, e As EventArgs) Handles Me.Load
        report()
    End Sub
    Private Sub companydetails()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try

            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With

                MySqlDataAdapter1.SelectCommand = cmd
            End If
            DsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(DsFreight.dtCompanyDetails)
        Catch ex As Exception
            'failed to load data

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Both tables are filled before RefreshReport, so the viewer renders with company and client
    ''' data already loaded.
    ''' </summary>
    Private Sub report()
        companydetails()
        ' .Date drops the time of day, so a picker showing 3:30 PM passes midnight of that same
        ' date.
        fillDTDate(dtpfrom.Value.Date, dtpto.Value.Date)
        Me.ReportViewer1.RefreshReport()
    End Sub

    Public Sub fillDT()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            DsReports.dtClients.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptClientList"
                    .CommandType = CommandType.StoredProcedure

                    ' pType stays "All" here because nothing shown in this class reassigns it.
                    .Parameters.AddWithValue("ptype", pType)

                End With

                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(DsReports.dtClients)

        Catch ex As Exception
            'failed to load data

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Public Sub fillDTDate(dat1 As Date, dat2 As Date)

        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            DsReports.dtClients1.Clear()
            ' Fill sits inside this check, so when connecting fails dtClients1 stays empty after
            ' the Clear above.
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptClientByLastDateCleared"
                    .CommandType = CommandType.StoredProcedure

                    .Parameters.AddWithValue("pStartDate", dat1)
                    .Parameters.AddWithValue("pEndDate", dat2)

                End With

                MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(DsReports.dtClients1)
            End If

        Catch ex As Exception
            'failed to load data
            MsgBox(ex.Message)

        Finally
            ' The command holds the shared connection, so closing it frees it for the next fill;
            ' if connecting failed, Connection was never set and nothing is closed.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Private Sub btnRefresh_Click_1(sender As Object, e As EventArgs) Handles btnRefresh.Click
        report()
    End Sub
End Class
