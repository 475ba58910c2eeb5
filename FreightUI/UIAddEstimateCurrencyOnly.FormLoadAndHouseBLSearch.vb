Imports LansaVex

' Form load, the currency, charge, port-call and bank charge rate loaders, the house bill of
' lading search, the recent jobs list and the exit button of UIAddEstimateCurrencyOnly.
Partial Public Class UIAddEstimateCurrencyOnly

    Private Sub UIAddEstimateCurrencyOnly_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        auser = New User(myuserid)
        loadcurrencies()
        loadcharges()
        loadClients()
        Dim ld As New loadsticombos
        ld.loadTaxTables(cboTaxTable)
        If estimateID <> 0 Then LoadPortCallDischarge()
    End Sub

    Private Sub loadcurrencies()
        Dim ld As New loadsticombos
        ld.loadfreightcurrencies(cboCurrency)
    End Sub

    Private Sub loadcharges()
        Dim ld As New loadsticombos
        ld.LoadBillableCharges(cboChargeDescription)
    End Sub

    ''' <summary>
    ''' The port-call discharges of the house are shown only when it has some.
    ''' </summary>
    Private Sub LoadPortCallDischarge()
        Try
            Dim portCalls As ArrayList = New package().selectPortCallDischargebyhouseInvoice(_hseID)
            lvPortCallDischarge.Visible = portCalls.Count > 0
            lvPortCallDischarge.SetObjects(portCalls)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub selectBankChargeRate()
        Try
            Dim bankchargetax As tax = New tax().selectBankChargeRate()
            BankChargeRate = bankchargetax.taxrate
            ' The rate is a fraction: 0.025 shows as "2.5%".
            lnkBankChargeRate.Text = BankChargeRate * 100 & "%"
            calc_total_amounttax()
        Catch ex As Exception

        End Try
    End Sub

#Region "House bill of lading search"

    ''' <summary>
    ''' Puts the houses found in the house combo; with none found the combo stays empty and the
    ''' message, if any, is shown.
    ''' </summary>
    Private Sub fillHouses(ByVal houses As ArrayList, ByVal noneMessage As String)
        cboHseBL.Items.Clear()
        If houses Is Nothing OrElse houses.Count = 0 Then
            If noneMessage <> "" Then MsgBox(noneMessage, MsgBoxStyle.Information, "")
            Exit Sub
        End If
        PictureBox1.Visible = True
        For Each myhouse As norrarix In houses
            cboHseBL.Items.Add(myhouse)
        Next
        cboHseBL.DisplayMember = "housecombo"
        cboHseBL.ValueMember = "norrarixid"
    End Sub

    Private Sub selectBillLading()
        Try
            fillHouses(New norrarix().selectETABillLading(dtpETA.Value.Date), "No House found for this ETA")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub selectBillLadingbyETAPeriod()
        Try
            fillHouses(New norrarix().selectETAPeriodBOL(dtpFrom.Value.Date, dtpTo.Value.Date), "No House found for this Period")
        Catch ex As Exception

        End Try
    End Sub

    Private Sub selectBillLadingContainer()
        Try
            Cursor = Cursors.WaitCursor
            fillHouses(New norrarix().selectClientBillContainer(txtContainerNumber.Text.Trim), "")
        Catch ex As Exception

        End Try
        Cursor = Cursors.Default
    End Sub

    Private Sub selectBillLadingMBL()
        Try
            Cursor = Cursors.WaitCursor
            fillHouses(New norrarix().selectClientBillMBL(txtMasterBillofLading.Text.Trim), "")
        Catch ex As Exception

        End Try
        Cursor = Cursors.Default
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        If txtMasterBillofLading.Text = "" Then
            ErrorProvider1.SetError(txtMasterBillofLading, "Please enter Master Bill of Lading")
        Else
            ErrorProvider1.SetError(txtMasterBillofLading, "")
            selectBillLadingMBL()
        End If
    End Sub

    Private Sub dtpETA_CloseUp(sender As Object, e As EventArgs) Handles dtpETA.CloseUp
        selectBillLading()
    End Sub

    ''' <summary>
    ''' The two search panels toggle so that exactly one is visible at a time.
    ''' </summary>
    Private Sub rbBL_CheckedChanged(sender As Object, e As EventArgs) Handles rbBL.CheckedChanged
        pnlBillOfLading.Visible = rbBL.Checked
        pnlETA.Visible = Not rbBL.Checked
    End Sub

    ''' <summary>
    ''' The hidden label keeps the bill of lading of the house picked in the combo.
    ''' </summary>
    Private Sub cboHseBL_TextChanged(sender As Object, e As EventArgs) Handles cboHseBL.TextChanged
        Try
            ErrorProvider1.SetError(cboHseBL, "")
            If cboHseBL.SelectedItem IsNot Nothing Then lblhousebilloflading.Text = CType(cboHseBL.SelectedItem, norrarix).billoflading
        Catch ex As Exception

        End Try
    End Sub

#End Region

    ''' <summary>
    ''' "Recent Jobs": the houses awaiting billing, listed like the estimate jobs.
    ''' </summary>
    Private Sub btnNewCustomers_Click(sender As Object, e As EventArgs) Handles btnNewCustomers.Click
        Try
            Dim jobs As New ArrayList
            Dim houses As ArrayList = New norrarix().selectInvoiceCustomers()
            If houses IsNot Nothing Then
                For Each h As norrarix In houses
                    jobs.Add(New package(0, h, h.consignee))
                Next
            End If
            lvClearingBilling.SetObjects(jobs)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' With an estimate open ("Cancel estimate") the stored estimate is deleted and the form is
    ''' made ready for another job, since a double-click on a job cancels through this button;
    ''' otherwise the form closes.
    ''' </summary>
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Try
            If btnExit.Text = "&Cancel estimate" Then
                Dim myestimate As New estimate(estimateID, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, "", "", Nothing)
                If myestimate.deleteestimate() = 1 Then
                    estimateID = 0
                    txtEstimateNumber.Text = ""
                    lvResults.Items.Clear()
                    calc_total_amounttax()
                    cboHseBL.Enabled = True
                    btnAdd.Enabled = False
                    btnFinalOK.Enabled = False
                    btnExit.Text = "E&xit"
                End If
            Else
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
