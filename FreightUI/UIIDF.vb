''' <summary>
''' Builds an IDF report for a date range, bill of lading or client, and shows it in ReportViewer1.
''' The date pickers, radio buttons and cboBOL set the shared fields pType, datefrom, dateto,
''' clientid and bol. btnRefresh and btnBOL then call report(), which reloads company details,
''' writes one date row and runs the SelectIDF stored procedure before refreshing the viewer. These
''' fields keep their values between runs, so a client id or bill of lading set by btnBOL is still
''' sent by later refreshes.
''' </summary>
Public Class UIIDF
    Dim mycon As New LansaVex.conn
    Dim datefrom, dateto As Date
    Dim pType As String
    Dim clientid As Integer = 0
    Dim bol As String = ""
    Private Sub UIIDF_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Lc As New loadsticombos
        Lc.loadAllclients(cboBOL)
    End Sub
    ''' <summary>
    ''' Adds one row with the picker dates to dtDates. report() clears that table first, so the
    ''' report sees exactly one date range per run.
    ''' </summary>
    Sub Dates()
        Try
            Dim column As DataColumn = dsInvoice.Tables("dtDates").Columns(0)


            Dim r As DataRow = dsInvoice.Tables("dtDates").NewRow
            r("datefrom") = dtpfrom.Value.Date
            r("dateto") = dtpto.Value.Date
            dsInvoice.dtDates.Rows.Add(r)
        Catch ex As Exception
        Finally

        End Try
    End Sub


    Private Sub companydetails()


        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            ' When connect is not True, the adapter keeps whatever SelectCommand it held before
            ' this call.
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If


            ' Fill appends rows, so clearing first stops company details from repeating on each
            ' refresh.
            dsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)

        Catch ex As Exception
        Finally
            ' Closes the connection that mycon owns after each fill; the next query opens it again
            ' through connect.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Sub
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try

            Dim strmonth, strmonth2 As Integer
            Dim lmonth, lyear As Integer
            Dim strend, strstart As Date
            ' Each preset sets both pickers to whole dates. For "Last month" in January, lmonth
            ' becomes 0 and is turned into 12 of the previous year, giving December 1 to December
            ' 31.
            If cboDate.Text = "Today" Then
                dtpfrom.Value = Now.Date
                dtpto.Value = Now.Date
            ElseIf cboDate.Text = "This month" Then
                strmonth = 1
                strmonth2 = Date.DaysInMonth(Now.Year, Now.Month)
                strstart = New Date(Now.Year, Now.Month, 1)
                strend = New Date(Now.Year, Now.Month, strmonth2)
                dtpfrom.Value = strstart
                dtpto.Value = strend
            ElseIf cboDate.Text = "This month to date" Then
                strmonth = 1
                strmonth2 = Date.DaysInMonth(Now.Year, Now.Month)
                strstart = New Date(Now.Year, Now.Month, 1)
                strend = Date.Today
                dtpfrom.Value = strstart
                dtpto.Value = strend
            ElseIf cboDate.Text = "Yesterday" Then
                Dim oneDay As New TimeSpan(1)
                strstart = Now.Date.Subtract(oneDay)
                dtpfrom.Value = strstart
                dtpto.Value = strstart
            ElseIf cboDate.Text = "Last month" Then
                strmonth = 1
                lmonth = Now.Month - 1
                If lmonth = 0 Then
                    lmonth = 12
                    lyear = Now.Year - 1
                Else
                    lyear = Now.Year
                End If

                strstart = New Date(lyear, lmonth, 1)
                strmonth2 = Date.DaysInMonth(lyear, lmonth)
                strend = New Date(lyear, lmonth, strmonth2)
                dtpfrom.Value = strstart
                dtpto.Value = strend
            ElseIf cboDate.Text = "This year" Then
                strstart = New Date(Now.Year, 1, 1)
                strend = New Date(Now.Year, 12, 31)
                dtpfrom.Value = strstart
                dtpto.Value = strend
            ElseIf cboDate.Text = "Last year" Then
                strstart = New Date(Now.Year - 1, 1, 1)
                strend = New Date(Now.Year - 1, 12, 31)
                dtpfrom.Value = strstart
                dtpto.Value = strend
            ElseIf cboDate.Text = "This year to date" Then
                strstart = New Date(Now.Year, 1, 1)
                strend = Date.Today
                dtpfrom.Value = strstart
                dtpto.Value = strend
            ElseIf cboDate.Text = "Last year to date" Then
                strstart = New Date(Now.Year - 1, 1, 1)
                ' Runs from January 1 of last year to the same calendar day last year; AddYears
                ' maps February 29 to February 28.
                strend = Date.Today.AddYears(-1)
                dtpfrom.Value = strstart
                dtpto.Value = strend
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Only the date type is chosen here, so a refresh filters by IDF date or ETA. clientid and bol
    ''' still keep any value set earlier by btnBOL.
    ''' </summary>
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        If rbIDFDate.Checked = True Then
            pType = "IDFDate"
        Else
            pType = "eta"
        End If
        report()
    End Sub
    ''' <summary>
    ''' datefrom and dateto are captured before fillDT, which sends them as parameters. dtDates is
    ''' cleared before Dates() adds its single row.
    ''' </summary>
    Private Sub report()
        Cursor.Current = Cursors.WaitCursor
        datefrom = dtpfrom.Value.Date
        dateto = dtpto.Value.Date
        dsInvoice.dtDates.Clear()

        companydetails()
        Dates()
        fillDT()
        ReportViewer1.RefreshReport()
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Keeps the range ordered by pulling the to-date up to the from-date. dtpTo_CloseUp does the
    ''' reverse.
    ''' </summary>
    Private Sub dtpFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpfrom.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpto.Value = dtpfrom.Value
            End If
        Catch ex As Exception
        End Try


    End Sub

    Private Sub dtpTo_CloseUp(sender As Object, e As EventArgs) Handles dtpto.CloseUp
        Try
            If dtpto.Value < dtpfrom.Value Then
                dtpfrom.Value = dtpto.Value
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Loads dsOtherExpenses.dtIDFs from the SelectIDF procedure using the current shared fields.
    ''' clientid defaults to 0, and bol is sent upper-cased.
    ''' </summary>
    Public Sub fillDT()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try

            dsOtherExpenses.dtIDFs.Clear()

            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "SelectIDF"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate1", datefrom)
                    .Parameters.AddWithValue("pdate2", dateto)
                    .Parameters.AddWithValue("ptype", pType)
                    .Parameters.AddWithValue("pclientid", clientid)
                    .Parameters.AddWithValue("pbilloflading", bol.ToUpper)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If

            ' Fill appends, which is why dtIDFs is cleared at the top of this method.
            MySqlDataAdapter1.Fill(dsOtherExpenses.dtIDFs)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub


    ''' <summary>
    ''' Uses the same date-type mapping as btnRefresh_Click, so pType is correct even before Refresh
    ''' is pressed.
    ''' </summary>
    Private Sub rbIDFDate_CheckedChanged(sender As Object, e As EventArgs) Handles rbIDFDate.CheckedChanged
        If rbIDFDate.Checked = True Then
            pType = "IDFDate"
        Else
            pType = "eta"
        End If
    End Sub


    ''' <summary>
    ''' Bill-of-lading mode reports on the typed text. Consignee mode reports on the client id of
    ''' the selected item.
    ''' </summary>
    Private Sub btnBOL_Click(sender As Object, e As EventArgs) Handles btnBOL.Click
        If rbBOL.Checked = True Then
            pType = "Billoflading"
            bol = cboBOL.Text
        Else
            pType = "Consignee"
            ' Expects the selected item to be an LansaVex.client, as loaded by loadAllclients;
            ' with no selection, nothing is reported.
            If cboBOL.SelectedItem Is Nothing Then Exit Sub
            clientid = CType(cboBOL.SelectedItem, LansaVex.client).clientid
        End If
        report()
    End Sub

    ''' <summary>
    ''' Bill-of-lading mode empties the list and makes the box free text. Consignee mode reloads
    ''' clients and limits input to list selection, which clears any typed text.
    ''' </summary>
    Private Sub rbBOL_CheckedChanged(sender As Object, e As EventArgs) Handles rbBOL.CheckedChanged
        If rbBOL.Checked = True Then
            cboBOL.Items.Clear()
            cboBOL.DropDownStyle = ComboBoxStyle.Simple
        Else
            Dim Lc As New loadsticombos
            Lc.loadAllclients(cboBOL)
            cboBOL.DropDownStyle = ComboBoxStyle.DropDownList
        End If
    End Sub

    ''' <summary>
    ''' In bill-of-lading mode, any typed text enables btnBOL. In consignee mode, text changes
    ''' disable it until a selection event enables it again.
    ''' </summary>
    Private Sub cboBOL_TextChanged(sender As Object, e As EventArgs) Handles cboBOL.TextChanged
        If rbBOL.Checked = True Then
            If cboBOL.Text.Length > 0 Then
                btnBOL.Enabled = True
            End If
        Else
            btnBOL.Enabled = False

        End If

    End Sub


    ''' <summary>
    ''' A committed selection of a client enables the run button.
    ''' </summary>
    Private Sub cboBOL_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboBOL.SelectionChangeCommitted
        btnBOL.Enabled = True
    End Sub

    Private Sub cboBOL_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboBOL.SelectedIndexChanged
        btnBOL.Enabled = True
    End Sub
End Class
