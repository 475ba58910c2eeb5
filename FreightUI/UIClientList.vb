' Loads a client list report into a report viewer. Each refresh fills a company details table and
' a client table through one shared data adapter, then redraws the viewer. The report type comes
' from the option combo box, with a blank choice meaning "All". One path passes database nulls for
' both dates; the date path passes the two picker dates to the same stored procedure. Exceptions
' are caught without action, so the viewer shows whatever the tables then hold.
Imports LansaVex
Imports MySql.Data.MySqlClient

Public Class UIClientList
    Dim mycon As New conn
    Dim datefrom As Date
    Dim dateto As Date
    ''' <summary>
    ''' Both fill methods read this value, but only report() sets it.
    ''' </summary>
    Dim pType As String = "All"
    Dim clientid As Integer = 0
    Dim bol As String = ""
    Private Sub UIIDF_Load(sender As Object, e As EventArgs) Handles Me.Load
        report()
    End Sub

    Private Sub companydetails()
        Dim cmm As New MySqlCommand
        Try
            If mycon.connect = True Then
                With cmm
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                ' The adapter is shared, so its select command is replaced before every fill; the
                ' fills must run one after another.
                MySqlDataAdapter1.SelectCommand = cmm
            End If
            DsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(DsFreight.dtCompanyDetails)
        Catch ex As Exception

        Finally
            ' Each fill opens and closes its own connection, so the next call connects again
            ' through mycon.connect.
            If cmm.Connection IsNot Nothing Then cmm.Connection.Close()
            cmm.Dispose()
        End Try
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnBOL.Click
        report()
    End Sub
    Private Sub report()
        Cursor.Current = Cursors.WaitCursor
        ' A blank combo box text is sent as "All", so the procedure always gets a type value.
        If cboOption.Text = "" Then
            pType = "All"
        Else
            pType = cboOption.Text
        End If
        ' Both tables are filled before the viewer refreshes, so the report reads the new rows.
        companydetails()
        fillDT()

        Me.ReportViewer1.RefreshReport()
        Cursor.Current = Cursors.Default
    End Sub
    Public Sub fillDT()
        Dim cmm As New MySqlCommand
        Try
            DsReports.dtClients.Clear()
            If mycon.connect = True Then
                With cmm
                    .Connection = mycon._cn
                    .CommandText = "rptClientList"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("ptype", pType)
                    ' Both date parameters are sent as database nulls, unlike in fillDTDate.
                    .Parameters.AddWithValue("pStartDate", DBNull.Value)
                    .Parameters.AddWithValue("pEndDate", DBNull.Value)
                End With
                MySqlDataAdapter1.SelectCommand = cmm
            End If
            MySqlDataAdapter1.Fill(DsReports.dtClients)

        Catch ex As Exception

        Finally
            If cmm.Connection IsNot Nothing Then cmm.Connection.Close()
            cmm.Dispose()
        End Try
    End Sub

    Public Sub fillDTDate(dat1 As Date, dat2 As Date)
        Dim cmm As New MySqlCommand

        Try
            DsReports.dtClients.Clear()
            If mycon.connect = True Then
                With cmm
                    .Connection = mycon._cn
                    .CommandText = "rptClientList"
                    .CommandType = CommandType.StoredProcedure
                    ' The caller passes both dates cut to midnight.
                    .Parameters.AddWithValue("ptype", pType)
                    .Parameters.AddWithValue("pStartDate", dat1)
                    .Parameters.AddWithValue("pEndDate", dat2)
                End With
                MySqlDataAdapter1.SelectCommand = cmm
            End If
            MySqlDataAdapter1.Fill(DsReports.dtClients)

        Catch ex As Exception

        Finally
            If cmm.Connection IsNot Nothing Then cmm.Connection.Close()
            cmm.Dispose()
        End Try
    End Sub

    Private Sub rbAll_CheckedChanged(sender As Object, e As EventArgs)
        report()
    End Sub

    Private Sub rbClientsWithPhoneNumbers_CheckedChanged(sender As Object, e As EventArgs)
        report()
    End Sub

    Private Sub cboOption_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboOption.SelectedIndexChanged
        report()
    End Sub

    Private Sub btnRefresh_Click_1(sender As Object, e As EventArgs) Handles btnRefresh.Click
        companydetails()
        ' This path skips report(), so it uses the type from the last report() call. For example,
        ' a picker value of 14:30 is sent as 00:00 of the same day.
        fillDTDate(dtpfrom.Value.Date, dtpto.Value.Date)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
