' A form that looks up house records by container number and shows a terminal delivery order
' report for the one the user picks. Entering a container lists its matching houses in a combo
' box. Committing a choice stores that house's id in hseid, then fills three report tables
' (company details, delivery order rows, current user) before refreshing the viewer. Printing from
' the viewer logs a print event for the same hseid, so it reflects whichever house was committed
' last.
Imports MySql.Data.MySqlClient
Imports LansaVex
Public Class UIDelivryOrderTerminalLX300
    ''' <summary>
    ''' Connection wrapper shared by every database call here; each call closes the connection in
    ''' its Finally block.
    ''' </summary>
    Dim mycon As New conn
    ''' <summary>
    ''' Id of the house last committed in cboHseBL. It stays zero until a selection is made.
    ''' </summary>
    Dim hseid As Integer
    Private Sub DeliveryNoteDetails()
        Dim cmd As New MySqlCommand
        ' The table is cleared first so the previous house's rows never remain; if connect fails,
        ' it stays empty.
        dsFreight.dtDeliveryOrderTerminal.Clear()
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptDeliveryOrderTerminal"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pcontainernumber", (txtContainer.Text))
                    ' The stored procedure is keyed by both the container text and the selected
                    ' house id.
                    .Parameters.AddWithValue("phouseid", (hseid))
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
                MySqlDataAdapter1.Fill(Me.dsFreight.dtDeliveryOrderTerminal)
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            cmd.Parameters.Clear()
            ' The connection is closed whether the fill succeeded or threw.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    Private Sub sysUser()
        Dim cmd As New MySqlCommand()

        
        ' Clearing first keeps dtUser at exactly one row, holding the logged-in user's full name
        ' for the report.
        dsPettyCash.dtUser.Clear()

        Try
            Dim pUserFulllname As DataColumn = Me.dsPettyCash.Tables("dtUser").Columns(0)
            Dim dr As DataRow = Me.dsPettyCash.Tables("dtUser").NewRow()
            dr("user") = myUserFullName
            dsPettyCash.dtUser.Rows.Add(dr)
        Catch ex As Exception

        Finally

        End Try
    End Sub
    Private Sub companydetails()
        Dim cmd As New MySqlCommand
        Try
            ' Company details are reloaded on every selection rather than cached.
            Me.dsFreight.dtCompanyDetails.Clear()
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Try
            ' An empty box ends quietly; TextChanged also keeps the button disabled in that case.
            If txtContainer.Text = "" Then
                Return
            End If
            Call selectBillLadingContainer()

        Catch ex As Exception

        End Try
    End Sub
    Private Sub cboConsignee_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboHseBL.SelectionChangeCommitted
        Try
            ' Any failure from here on, including a failed cast, is swallowed, and the report is
            ' not refreshed.
            hseid = CType(cboHseBL.SelectedItem, LansaVex.norrarix).norrarixid
            companydetails()
            DeliveryNoteDetails()
            sysUser()
            ' The tables are filled before the refresh so the viewer renders the new house's data.
            ReportViewer1.RefreshReport()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub selectBillLadingContainer()
        Try
            Cursor = Cursors.WaitCursor
            Me.cboHseBL.Items.Clear()
            ' This instance is used only to call selectClientBillContainer; this form never reads
            ' its field values.
            Dim hsecls As New norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, DateTime.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, DateTime.MinValue, DateTime.MinValue, Nothing, "PREPAID", Nothing, Nothing, DateTime.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
            Dim cont As String = txtContainer.Text.Trim
            Dim HseList = hsecls.selectClientBillContainer(cont)
            ' With no matches the combo stays empty, because it was cleared above.
            If HseList.Count = 0 Then
                Cursor = Cursors.Default
                Exit Sub
            End If
            For Each hse As norrarix In HseList
                Me.cboHseBL.Items.Add(hse)
            Next
            ' Items show their housecombo text and are identified by norrarixid.
            Me.cboHseBL.DisplayMember = "housecombo"
            Me.cboHseBL.valuemember = "norrarixid"
            Cursor = Cursors.Default
        Catch ex As Exception
            ' The cursor is restored on error as well as on success.
            Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub txtContainer_TextChanged(sender As Object, e As EventArgs) Handles txtContainer.TextChanged
        Try
            If txtContainer.Text.Length > 0 Then
                btnRefresh.Enabled = True
            Else
                btnRefresh.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub txtContainer_KeyUp(sender As Object, e As KeyEventArgs) Handles txtContainer.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Enter follows the same path as clicking Refresh. PerformClick has no effect while
            ' the button is disabled.
            btnRefresh.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Records a print event for the current house and user, passing empty name and ID details.
    ''' </summary>
    Private Sub ReportViewer1_Print(sender As Object, e As Microsoft.Reporting.WinForms.ReportPrintEventArgs) Handles ReportViewer1.Print
        Dim cmd As New MySqlCommand
        Try
            If mycon.connect = True Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptDeliveryNotePrinted"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("phouseid", (hseid))
                    .Parameters.AddWithValue("puserid", (myuserid))
                    .Parameters.AddWithValue("pName", "")
                    .Parameters.AddWithValue("pIDType", "")
                    .Parameters.AddWithValue("pIDNumber", "")
                    .Parameters.AddWithValue("pEventName", "TERMINAL DELIVERY ORDER PRINTED")
                    .ExecuteNonQuery()
                End With
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Private Sub cboHseBL_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboHseBL.SelectedIndexChanged
    End Sub

End Class
