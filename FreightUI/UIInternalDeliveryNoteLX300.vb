' Builds a delivery-note report for one house bill in a shipping container. Entering a container
' and pressing Refresh or Enter lists its house bills in a combo. Picking one stores its id in
' hseid and requires the collector's name and ID details. It then asks for the amount due and,
' only when that is zero and a company is chosen, fills four dataset tables and refreshes the
' report viewer. A viewer refresh repeats the payment check. Printing logs the collector through a
' stored procedure first. hseid, amtDue and the single data adapter are shared by all these paths.
Imports LansaVex
Imports MySql.Data.MySqlClient
Public Class UIInternalDeliveryNoteLX300
    Private mycon As New conn
    ''' <summary>
    ''' Id of the selected house bill, set only when cboHseBL changes; it stays zero until a house
    ''' is picked and feeds the payment check, the report query and the print log.
    ''' </summary>
    Dim hseid As Integer
    ''' <summary>
    ''' Result of the latest checkCustomerPayment call: zero lets the report build, -1 is reported
    ''' as not invoiced, and a positive value is the outstanding balance.
    ''' </summary>
    Dim amtDue As Decimal

    Private Sub UIDeliveryNote_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadCompany()
    End Sub
    ''' <summary>
    ''' Refills the company combo through loadsticombos; it runs on load, on click and on focus, so
    ''' the list is reloaded each time the user reaches the control.
    ''' </summary>
    Private Sub loadCompany()
        Dim mystickombo As New loadsticombos
        mystickombo.loadagents(cboCompany)
    End Sub
    ''' <summary>
    ''' Clears dtDeliveryNote before filling so repeated selections replace rows rather than append
    ''' them; if connect returns False the table is left empty.
    ''' </summary>
    Private Sub DeliveryNoteDetails()

        Dim mycommand As New MySqlCommand

        Me.dsFreight.dtDeliveryNote.Clear()

        Try
            If mycon.connect = True Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "rptDeliveryNote"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pcontainernumber", txtContainer.Text)
                    .Parameters.AddWithValue("phouseid", hseid)
                    .Parameters.AddWithValue("puserid", myuserid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycommand
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtDeliveryNote)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Delivery Note")
        Finally
            ' Connection is only assigned after a successful connect, so the Nothing check keeps
            ' Finally from failing when no connection was made.
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Writes exactly one row holding the chosen company's text into dtDeclarationCompany, taken
    ''' from the combo rather than the database; the Clear keeps it to one row per refresh, and any
    ''' error is swallowed.
    ''' </summary>
    Private Sub DeclarationCompany()

        Dim mycommand As New MySqlCommand

        Me.dsFreight.dtDeclarationCompany.Clear()

        Try
            Dim mycolumn As DataColumn = Me.dsFreight.Tables("dtDeclarationCompany").Columns(0)
            Dim newrow1 As DataRow = Me.dsFreight.Tables("dtDeclarationCompany").NewRow()
            newrow1("company") = Me.cboCompany.Text
            Me.dsFreight.dtDeclarationCompany.Rows.Add(newrow1)


        Catch ex As Exception
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Same one-row pattern as DeclarationCompany, placing the logged-in user's full name into
    ''' dsPettyCash.dtUser.
    ''' </summary>
    Private Sub sysUser()

        Dim mycommand As New MySqlCommand

        Me.dsPettyCash.dtUser.Clear()
        Try
            Dim mycolumn As DataColumn = Me.dsPettyCash.Tables("dtUser").Columns(0)
            Dim newrow1 As DataRow = Me.dsPettyCash.Tables("dtUser").NewRow()
            newrow1("user") = myUserFullName
            Me.dsPettyCash.dtUser.Rows.Add(newrow1)


        Catch ex As Exception
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Loads every row of companydetails through the same adapter; each fill method reassigns
    ''' SelectCommand, so they can run in any order.
    ''' </summary>
    Private Sub companydetails()

        Dim mycommand As New MySqlCommand

        Me.dsFreight.dtCompanyDetails.Clear()
        Try
            If mycon.connect = True Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycommand
                Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCompanyDetails)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Delivery Note")
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Sub


    Private Sub btnRefresh_Click(sender As Object, e As EventArgs) Handles btnRefresh.Click
        Try
            ' Stops before any query when no container has been typed.
            If txtContainer.Text = "" Then
                Exit Sub
            End If
            'pass container to get matching houses for selection of house bl
            selectBillLadingContainer()

        Catch ex As Exception
        End Try
    End Sub
    Private Sub selectBillLadingContainer()
        Try
            Me.Cursor = Cursors.WaitCursor
            cboHseBL.Items.Clear()
            ' The instance is used only to call selectClientBillContainer with the trimmed
            ' container text.
            Dim myhse As New norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "",
                                        Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0,
                                        "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing,
                                        Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)

            Dim containername = txtContainer.Text.Trim
            Dim myArrayList = myhse.selectClientBillContainer(containername)
            ' The combo was already cleared, so an empty result leaves it empty; the cursor is
            ' reset before the early exit.
            If myArrayList Is Nothing OrElse myArrayList.Count = 0 Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            For Each cnt As norrarix In myArrayList
                cboHseBL.Items.Add(cnt)
            Next
            ' Each house shows as housecombo, and its norrarixid is what gets selected.
            cboHseBL.DisplayMember = "housecombo"
            cboHseBL.ValueMember = "norrarixid"
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' Resetting the cursor here keeps a failed lookup from leaving the wait cursor on.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Critical, "House Bill")
        End Try
    End Sub

    Private Sub txtContainer_TextChanged(sender As Object, e As EventArgs) Handles txtContainer.TextChanged
        Try
            ' Text of only spaces still enables the button, although the lookup trims it.
            If txtContainer.Text.Length > 0 Then
                btnRefresh.Enabled = True
            Else
                btnRefresh.Enabled = False
            End If


        Catch ex As Exception
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Checks payment first; any nonzero amtDue, including -1, cancels the viewer's own refresh.
    ''' Otherwise the four tables are reloaded before RefreshReport, so the report reflects the
    ''' current house and combo values.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        checkCustomerPayment()
        If amtDue <> 0 Then
            e.Cancel = True
            Exit Sub
        End If
        DeliveryNoteDetails()
        companydetails()
        DeclarationCompany()
        sysUser()
        ReportViewer1.RefreshReport()
    End Sub

    Private Sub txtContainer_KeyUp(sender As Object, e As KeyEventArgs) Handles txtContainer.KeyUp
        ' Enter goes through the button so the same empty-text guard applies.
        If e.KeyCode = Keys.Enter Then
            btnRefresh.PerformClick()
        End If
    End Sub

    Private Sub cboCompany_Click(sender As Object, e As EventArgs) Handles cboCompany.Click
        loadCompany()
    End Sub

    Private Sub cboCompany_Enter(sender As Object, e As EventArgs) Handles cboCompany.GotFocus
        loadCompany()
    End Sub
    Private Sub checkCustomerPayment()

        ' Only norrarix is set on the invoice, built with hseid, so checkAmountDue works on the
        ' selected house. For example, selecting house 42 builds norrarix(42, ...) and its result
        ' lands in amtDue.
        Dim myInvoice As New clientinvoice(0, 0D, Nothing, Nothing, Nothing, "", Date.MinValue, "", "", 0D, 0D, "", 0D, 0D,
                                           Nothing, Nothing, Nothing, Date.MinValue, 0D, Nothing, Nothing, 0D, 0D, Date.MinValue,
                                           Nothing, 0D, Nothing, "", 0, False, Nothing)
        With myInvoice
            .norrarix = New norrarix(hseid, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "",
                                         Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0,
                                         "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing,
                                         Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
        End With
        amtDue = myInvoice.checkAmountDue()

    End Sub

    ''' <summary>
    ''' Records the print event with the collector's name and ID details. Any exception cancels the
    ''' print, so a failed log write stops the printout.
    ''' </summary>
    Private Sub ReportViewer1_Print(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.Print

        Dim mycommand As New MySqlCommand

        Try
            If mycon.connect = True Then
                With mycommand
                    .Connection = mycon._cn
                    .CommandText = "rptDeliveryNotePrinted"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("phouseid", hseid)
                    .Parameters.AddWithValue("puserid", myuserid)
                    .Parameters.AddWithValue("pName", txtCollectorName.Text)
                    .Parameters.AddWithValue("pIDType", txtIDType.Text)
                    .Parameters.AddWithValue("pIDNumber", txtIDNumber.Text)
                    .Parameters.AddWithValue("pEventName", "DELIVERY NOTE PRINTED")
                    .ExecuteNonQuery()
                End With
            End If

        Catch ex As Exception
            e.Cancel = True
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Delivery Note")
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
    End Sub

    Private Sub cboHseBL_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboHseBL.SelectedIndexChanged
        Try
            ' The cast works because every combo item was added as a norrarix object; hseid is
            ' stored before the collector check, so it is set even when the handler exits early.
            hseid = (CType(cboHseBL.SelectedItem, LansaVex.norrarix).norrarixid)
            ' Or evaluates all three fields; any one blank stops the report.
            If txtCollectorName.Text = "" Or txtIDType.Text = "" Or txtIDNumber.Text = "" Then
                MsgBox("Enter details of person collecting the Release", MsgBoxStyle.Information, "Collector")
                Exit Sub
            End If
            checkCustomerPayment()
            ' Traced: amtDue 0 builds the report; -1 shows "not invoiced"; 250.5 shows "balance of
            ' 250.5 to pay"; any other negative value does nothing.
            If amtDue = 0 Then
                If cboCompany.Text = "" Then
                    MsgBox("Please chose company that sent the declaration", MsgBoxStyle.Information, "Company Name")
                    Exit Sub
                End If
                ' Each call fills its own table, and the viewer is refreshed only after all four
                ' are loaded.
                companydetails()
                DeliveryNoteDetails()
                DeclarationCompany()
                sysUser()
                ReportViewer1.RefreshReport()
            Else
                If amtDue = -1 Then
                    MsgBox("Consignee has not been invoiced", MsgBoxStyle.Information, "No invoice")
                    Exit Sub
                ElseIf amtDue > 0 Then
                    MsgBox("Consignee has a balance of " & amtDue & " to pay", MsgBoxStyle.Information, "Invoice Balance")
                    Exit Sub
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub
End Class
