' Builds and prints a delivery note for one house bill, entered by text or picked through a
' shipment dialog. The bill text is searched and its matches fill cboHseBL. Picking one sets
' hseid, checks the collector and company inputs, saves or reloads the recipient record, then
' fills four report tables and refreshes ReportViewer1. The delivery note query reads both the
' bill text and hseid, so a match must be picked before the report shows that house. Printing
' writes a log entry through a stored procedure, using hseid and the collector text boxes as they
' stand at print time.
Imports LansaVex

Public Class UIDeliveryNote1
    ''' <summary>
    ''' Shared by the query methods here; each closes cmd.Connection, which is mycon._cn, in its
    ''' Finally block after use.
    ''' </summary>
    Private mycon As New conn
    ''' <summary>
    ''' This is the norrarixid of the selected house bill. It stays 0 until one is picked.
    ''' </summary>
    Private hseid As Integer
    ''' <summary>
    ''' Set by checkCustomerPayment from the amount due on the selected house's invoice.
    ''' </summary>
    Dim AmtDue As Decimal = 0

    Private Sub UIDeliveryNote_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadCompany()
    End Sub
    ''' <summary>
    ''' Refills cboCompany through loadagents; it runs on form load and again on each click and
    ''' focus of the combo, so the list is rebuilt every time.
    ''' </summary>
    Private Sub loadCompany()
        Dim cb As New loadsticombos
        cb.loadagents(cboCompany)
    End Sub
    ''' <summary>
    ''' Fills dtDeliveryNote from the rptDeliveryNote stored procedure with the typed bill text, the
    ''' selected hseid and the current user id. The table is cleared first so rows of an earlier
    ''' house don't stay behind.
    ''' </summary>
    Private Sub DeliveryNoteDetails()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        dsFreight.dtDeliveryNote.Clear()
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "rptDeliveryNote"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pcontainernumber", txtHseBillofLading.Text)
                    .Parameters.AddWithValue("phouseid", hseid)
                    .Parameters.AddWithValue("puserid", myuserid)
                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            MySqlDataAdapter1.Fill(dsFreight.dtDeliveryNote)

        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Puts one row holding the chosen company name into dtDeclarationCompany. Clearing first keeps
    ''' repeated refreshes at one row for the report to show.
    ''' </summary>
    Private Sub DeclarationCompany()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        dsFreight.dtDeclarationCompany.Clear()
        Try
            Dim col As System.Data.DataColumn
            col = dsFreight.Tables("dtDeclarationCompany").Columns(0)
            Dim row As System.Data.DataRow
            row = dsFreight.Tables("dtDeclarationCompany").NewRow

            row("company") = cboCompany.Text
            dsFreight.dtDeclarationCompany.Rows.Add(row)

        Catch ex As Exception
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Like DeclarationCompany, this puts one row into dtUser of dsPettyCash, holding the logged-in
    ''' user's full name for the report.
    ''' </summary>
    Private Sub sysUser()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        dsPettyCash.dtUser.Clear()
        Try
            Dim col As System.Data.DataColumn
            col = dsPettyCash.Tables("dtUser").Columns(0)
            Dim row As System.Data.DataRow
            row = dsPettyCash.Tables("dtUser").NewRow
            row("user") = myUserFullName
            dsPettyCash.dtUser.Rows.Add(row)

        Catch ex As Exception
        Finally

        End Try
    End Sub
    ''' <summary>
    ''' Loads every row of companydetails into dtCompanyDetails, which is cleared just before the
    ''' fill.
    ''' </summary>
    Private Sub companydetails()
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect Then
                With cmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                End With
                MySqlDataAdapter1.SelectCommand = cmd
            End If
            dsFreight.dtCompanyDetails.Clear()
            MySqlDataAdapter1.Fill(dsFreight.dtCompanyDetails)
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click

        Try
            ' A text made only of spaces passes this check and is trimmed to an empty search in
            ' selectBillLadingContainer.
            If txtHseBillofLading.Text = "" Then
                Exit Sub
            End If

            selectBillLadingContainer()


        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Searches house bills matching the trimmed text and lists the results in cboHseBL. Clearing
    ''' first means an empty result leaves the combo empty with nothing selected.
    ''' </summary>
    Private Sub selectBillLadingContainer()
        Try
            Me.Cursor = Cursors.WaitCursor

            cboHseBL.Items.Clear()

            Dim house As New norrarix(0, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
            Dim inputstring1 As String = txtHseBillofLading.Text.Trim

            Dim hsearray = house.selectClientBillMBL(inputstring1)
            ' With no match the cursor is restored and hseid keeps its previous value, since only
            ' the selection handler changes it.
            If hsearray.Count = 0 Then
                Me.Cursor = Cursors.Default
                Exit Sub
            End If


            For Each hse As norrarix In hsearray

                cboHseBL.Items.Add(hse)

            Next
            ' The items are norrarix objects. The combo shows housecombo, and the handler below
            ' reads norrarixid from the selected item.
            cboHseBL.DisplayMember = "housecombo"
            cboHseBL.ValueMember = "norrarixid"

            Me.Cursor = Cursors.Default
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Keeps btnRefresh enabled only while the box has text. This also lets the Enter key's
    ''' PerformClick take effect, because a disabled button ignores PerformClick.
    ''' </summary>
    Private Sub txtContainer_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHseBillofLading.TextChanged
        Try
            If txtHseBillofLading.Text.Length > 0 Then
                btnRefresh.Enabled = True

            Else
                btnRefresh.Enabled = False

            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same four table fills as the selection handler before the viewer redraws. All of
    ''' them read hseid, the bill text and cboCompany as they are at that moment.
    ''' </summary>
    Private Sub ReportViewer1_ReportRefresh(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.ReportRefresh
        DeliveryNoteDetails()
        companydetails()
        DeclarationCompany()
        sysUser()
        Me.ReportViewer1.RefreshReport()
    End Sub

    Private Sub txtContainer_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtHseBillofLading.KeyUp
        If e.KeyCode = Keys.Enter Then
            btnRefresh.PerformClick()
        End If
    End Sub


    ''' <summary>
    ''' Despite its name, this handles Click, so every click on the combo reloads the agent list.
    ''' </summary>
    Private Sub cboCompany_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCompany.Click
        loadCompany()
    End Sub
    Private Sub cboCompany_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCompany.GotFocus
        loadCompany()
    End Sub
    ''' <summary>
    ''' Logs the print as a DELIVERY NOTE PRINTED event for hseid and the current user, with the
    ''' collector name and ID taken from the text boxes at print time. If the stored recipient was
    ''' loaded into those boxes, that recipient is what gets logged.
    ''' </summary>
    Private Sub ReportViewer1_Print(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ReportViewer1.Print
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If mycon.connect Then
                With cmd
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
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Builds an invoice whose norrarix carries hseid and stores the result of checkAmountDue in
    ''' AmtDue.
    ''' </summary>
    Private Sub checkCustomerPayment()
        Dim hinvInDB As New clientinvoice(0, 0D, Nothing, Nothing, Nothing, "", Date.MinValue, "", "", 0D, 0D, "", 0D, 0D, Nothing, Nothing, Nothing, Date.MinValue, 0D, Nothing, Nothing, 0D, 0D, Date.MinValue, Nothing, 0D, Nothing, "", 0, False, Nothing)
        hinvInDB.norrarix = New norrarix(hseid, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
        AmtDue = hinvInDB.checkAmountDue
    End Sub

    ''' <summary>
    ''' Saves the collector's name, ID type and ID number against hseid under the current user id.
    ''' The "Saved" message shows only when addInternaldeliveryorder returns True.
    ''' </summary>
    Private Sub SaveRecipientDetails()
        Try
            Dim delorder As New internaldeliveryorder(Nothing, "", "", Nothing, "", Date.MinValue)
            delorder.house = New norrarix(hseid, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
            delorder.IDNumber = txtIDNumber.Text
            delorder.IDType = txtIDType.Text
            delorder.recipientName = txtCollectorName.Text
            delorder.user = New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
            If delorder.addInternaldeliveryorder Then
                MsgBox("Saved")
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Looks up the delivery order stored for hseid and returns Nothing when the lookup throws.
    ''' </summary>
    Private Function selectDelOrderRecipient() As internaldeliveryorder
        Try
            Dim delorder As New internaldeliveryorder(New norrarix(hseid, Nothing, "", Nothing, "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing), "", "", Nothing, "", Date.MinValue)
            Return delorder.selectInternaldeliveryorder
        Catch ex As Exception
            Return Nothing
        End Try
    End Function


    Private Sub cboHseBL_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboHseBL.SelectedIndexChanged
        Try
            Dim delorder As internaldeliveryorder = Nothing
            ' hseid is taken from the selected house before any check, so it changes even when the
            ' checks below exit early. The Print log and ReportRefresh read it from here. The cast
            ' relies on the combo holding only norrarix objects.
            hseid = DirectCast(cboHseBL.SelectedItem, norrarix).norrarixid

            ' All three collector fields must be filled before anything is saved or the report is
            ' built.
            If txtCollectorName.Text = "" Or txtIDType.Text = "" Or txtIDNumber.Text = "" Then
                MsgBox("Enter details of person collecting the Release", MsgBoxStyle.Information, "Collector")
                Exit Sub
            End If
            ' Runs before the company check, so AmtDue is refreshed even when the company is still
            ' missing.
            checkCustomerPayment()

            If cboCompany.Text = "" Then
                MsgBox("Please chose company that sent the declaration", MsgBoxStyle.Information, "Company Name")
                Exit Sub
            Else

                delorder = selectDelOrderRecipient()

                ' An empty recipientName is taken as no stored recipient, and the typed details
                ' are saved without asking.
                If delorder.recipientName = "" Then
                    SaveRecipientDetails()

                Else
                    If MsgBox("Delivery Order in System, Do you want to Save the New Recipient?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Delivery Order") = MsgBoxResult.Yes Then
                        SaveRecipientDetails()

                    Else
                        ' Declining replaces the typed collector details with the stored ones, so
                        ' the report and a later print log use the stored recipient.
                        txtCollectorName.Text = delorder.recipientName
                        txtIDNumber.Text = delorder.IDNumber
                        txtIDType.Text = delorder.IDType
                    End If

                End If

                ' The four fills must finish before RefreshReport, because the viewer renders
                ' whatever the tables hold at that point.
                companydetails()
                DeliveryNoteDetails()
                DeclarationCompany()
                sysUser()

                Me.ReportViewer1.RefreshReport()

            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnSelectBL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectBL.Click
        Try
            ' UICurrentShipment is shown modally and passes its choice back through
            ' NewBillofLading. An empty value ends here and leaves the text box unchanged.
            UICurrentShipment.ShowDialog()
            If NewBillofLading = "" Then Exit Sub
            txtHseBillofLading.Text = NewBillofLading
            ' Reset so that a later dialog closed without a choice doesn't reuse this bill.
            NewBillofLading = ""
            ' Setting the text has already enabled btnRefresh through TextChanged, so this click
            ' runs the search for the chosen bill.
            btnRefresh.PerformClick()
        Catch ex As Exception
        End Try
    End Sub
End Class
