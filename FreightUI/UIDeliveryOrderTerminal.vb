' Looks up records for a typed container number, lists them in cboHseBL, and when one is chosen
' fills three report tables and refreshes ReportViewer1. The report tables are company details,
' delivery-order rows and the current user's name. The flow is: container text enables Refresh,
' Refresh or Enter runs selectBillLadingContainer, and committing a selection sets hseid before
' the fills run. hseid is shared state: the delivery-order query and the print log both read it,
' so a print is logged against the last selected record.
Imports LansaVex
Imports FreightUI.ModMain
Public Class UIDeliveryOrderTerminal
    Dim mycon As New conn
    ''' <summary>
    ''' Stays 0 until a combo selection is committed.
    ''' </summary>
    Dim hseid As Integer
    private sub DeliveryNoteDetails()
    Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
    ' Fill appends rows, so clearing first keeps rows from an earlier selection out of the report.
    dsFreight.dtDeliveryOrderTerminal.Clear()
    Try
        If mycon.connect Then
            With cmd
                .Connection = mycon._cn
                .CommandText = "rptDeliveryOrderTerminal"
                .CommandType = CommandType.StoredProcedure
                .Parameters.AddWithValue("pcontainernumber", txtContainer.Text)
                .Parameters.AddWithValue("phouseid", hseid)
            End With
            MySqlDataAdapter1.SelectCommand = cmd
            MySqlDataAdapter1.Fill(dsFreight.dtDeliveryOrderTerminal)
        End If

    Catch ex As Exception

    Finally
        cmd.Parameters.Clear()
        ' The connection is assigned only after connect returns True, so this check covers the
        ' path where connecting failed.
        If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        cmd.Dispose()

    End Try
    End Sub
      Private Sub sysUser()
      Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
      ' Clearing first leaves exactly one user row per selection, holding myUserFullName.
      dsPettyCash.dtUser.Clear()

      Try
          Dim dc As DataColumn
            Dim dr As DataRow
          dc = dsPettyCash.Tables("dtUser").Columns(0)
          dr = dsPettyCash.Tables("dtUser").NewRow()
          dr.Item("user") = myUserFullName
          dsPettyCash.dtUser.Rows.Add(dr)

      Catch ex As Exception

      Finally

      End Try
      End Sub
    private sub companydetails()
    Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
    Try
        dsFreight.dtCompanyDetails.Clear()
        If mycon.connect Then
            With cmd
                .Connection = mycon._cn
                .CommandText = "select * from companydetails"
                .CommandType = CommandType.Text
            End With
            MySqlDataAdapter1.SelectCommand = cmd
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
        End If
    Catch ex As Exception
    Finally
        If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        cmd.Dispose()
    End Try
    End Sub
    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Try
            ' Whitespace-only text passes this check but is trimmed to an empty string before the
            ' lookup.
            If txtContainer.text = "" Then
                Exit Sub

            End If

            selectBillLadingContainer()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboConsignee_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboHseBL.SelectionChangeCommitted

        Try

            ' Every combo item was added as a norrarix by selectBillLadingContainer, so the cast
            ' matches, and its id must be stored before DeliveryNoteDetails reads hseid.
            Me.hseid = CType(Me.cboHseBL.SelectedItem, norrarix).norrarixid
            companydetails()
            DeliveryNoteDetails()
            sysUser()
            ' Refresh runs last because the report reads the tables filled just above.
            Me.ReportViewer1.RefreshReport()
        Catch ex As Exception
        End Try
        

    End Sub
    Private Sub selectBillLadingContainer()
        Try
            Me.Cursor = Cursors.WaitCursor


            ' Clearing before the lookup means a container with no matches leaves the combo empty
            ' instead of showing the previous results.
            Me.cboHseBL.Items.Clear()

            ' The instance is built only to call selectClientBillContainer on it.
            Dim hse As New norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, DateTime.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, DateTime.MinValue, DateTime.MinValue, Nothing, "PREPAID", Nothing, Nothing, DateTime.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)


            Dim containernumber As String = Me.txtContainer.Text.Trim

            Dim arrhse As ArrayList = hse.selectClientBillContainer(containernumber)
            If arrhse.Count = 0 Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            For Each x As LansaVex.norrarix In arrhse
                Me.cboHseBL.Items.Add(x)
            Next

            ' Items show their housecombo property as text.
            Me.cboHseBL.DisplayMember = "housecombo"
            Me.cboHseBL.ValueMember = "norrarixid"
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' The wait cursor is reset on the error path too.
            Me.Cursor = Cursors.Default

        End Try

    End Sub

    Private Sub txtContainer_TextChanged(sender As Object, e As EventArgs) Handles txtContainer.TextChanged

        Try
            If Me.txtContainer.Text.Length > 0 Then
                Me.btnRefresh.Enabled = True
            Else
                Me.btnRefresh.Enabled = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtContainer_KeyUp(sender As Object, e As KeyEventArgs) Handles txtContainer.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' This runs the same path as clicking Refresh; PerformClick does not raise Click while
            ' the button is disabled, which happens when the text is empty.
            btnRefresh.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Records a print event for hseid and myuserid, with empty name and ID fields, each time the
    ''' viewer prints.
    ''' </summary>
    Private Sub ReportViewer1_Print(sender As Object, e As Microsoft.Reporting.WinForms.ReportPrintEventArgs) Handles ReportViewer1.Print
    Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

    Try
        If mycon.connect Then
            With cmd
                .Connection = mycon._cn
                .CommandText = "rptDeliveryNotePrinted"
                .CommandType = CommandType.StoredProcedure
                .Parameters.AddWithValue("phouseid", hseid)
                .Parameters.AddWithValue("puserid", myuserid)
                .Parameters.AddWithValue("pName", "")
                .Parameters.AddWithValue("pIDType", "")
                .Parameters.AddWithValue("pIDNumber", "")
                .Parameters.AddWithValue("pEventName", "TERMINAL DELIVERY ORDER PRINTED")
                .ExecuteNonQuery()
            End With
        End If
    Catch ex As Exception
    Finally
        If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        cmd.Dispose()
    End Try
    End Sub
End Class
