' Sets up a first invoice for the form, handles its date filters, charges, delivery, deposit and
' dialog events, and prints an invoice straight to the default printer. Printing runs in a fixed
' order. PrintForEldatix fills dataset tables through the query helpers and binds each one as a
' named report data source. Export then renders the report into in-memory EMF page streams kept in
' m_streams, and Print feeds those streams to PrintPage, one page per event. Export must run
' before Print, because Print rejects an empty stream list and PrintPage indexes m_streams by
' m_currentPageIndex, which Print resets to zero. The query helpers share MySqlDataAdapter1 and
' the mycon connection, and each clears its dataset table first, so every call replaces the
' earlier rows.
Imports LansaVex
Imports FreightUI.ModMain
Imports System.IO
Imports System.Drawing.Imaging
Imports MySql.Data.MySqlClient
Imports Microsoft.Reporting.WinForms
Imports System.Threading.Thread

Partial Public Class frmClientInvoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Finds the house by hseBL1, keeps its master id in omid, creates a client invoice through
    ''' addclientinvoice(True) and stores its id in InvoiceID, then switches the form into
    ''' invoice-editing mode. If the house is not found or no invoice comes back, it exits quietly
    ''' and leaves the form unchanged; any exception is shown in a message box after the cursor is
    ''' reset.
    ''' </summary>
    Private Sub FirstInvoiceSave()
        Try
            Dim totamt As Decimal = 0
            Dim hse As New norrarix(OceanhseID, New client(ClientID, clName), "", Nothing, HBL)
            ' ohse is a form field set here, and the exit below happens before any invoice record
            ' is created.
            ohse = hse.selectHouseByHseLading(hseBL1)
            If ohse Is Nothing Then Exit Sub
            Dim m_Master As New OceanMaster
            m_Master = ohse.oceanmaster
            omid = m_Master.oceanmasterid

            Dim clntinv As New clientinvoice(0, 0, New norrarix(OceanhseID), New client(ClientID), New User(myuserid))
            Dim cln As New client(ClientID)
            pnlBalance.Visible = True
            ''select for clients with withholding tax
            Dim chk As Integer = cln.SelectWithholdingTaxClient
            ' The checkbox is cleared only for clients without the withholding-tax flag; when chk
            ' is above zero its current state is kept.
            If chk > 0 Then
            Else
                chkbxWHT1.Checked = False
            End If
            clntinv = clntinv.addclientinvoice(True)
            If clntinv Is Nothing Then Exit Sub
            InvoiceID = clntinv.clientinvoiceid
            ' The title uses the consignee of hse built above, not of the ohse found by bill of
            ' lading.
            Me.Text = "Client Billing" & " - " & "[ " & hse.consignee.name & " ]"
            flagSelect = True
            lnkDelivered1.Visible = True
            btnAdd.Enabled = True
            btnAdd.Focus()
            btnExit.Text = "&Cancel Invoice"
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub frmClientInvoice_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Any error while disposing the component container is swallowed, so closing is never
            ' blocked.
            components.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Sets dtpFrom and dtpTo from the chosen preset, then reloads with
    ''' selectBillLadingbyETAPeriod. An unrecognised preset leaves the pickers unchanged but still
    ''' reloads, and errors are swallowed.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim sMonth, yMonth, afterMonth As Integer
            Dim fDate, tDate As DateTime
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date

            ElseIf cboDate.Text = "This month" Then
                sMonth = 1

                ' DaysInMonth gives the last day, so in a 30-day month the range runs from day 1
                ' to day 30.
                yMonth = DateTime.DaysInMonth(Now.Year, Now.Month)
                fDate = New Date(Now.Year, Now.Month, 1)
                tDate = New Date(Now.Year, Now.Month, yMonth)
                dtpFrom.Value = fDate
                dtpTo.Value = tDate
            ElseIf cboDate.Text = "This month to date" Then
                ' Same start as "This month", but the end is today instead of the month's last
                ' day.
                sMonth = 1
                yMonth = DateTime.DaysInMonth(Now.Year, Now.Month)
                fDate = New Date(Now.Year, Now.Month, 1)
                tDate = Date.Today
                dtpFrom.Value = fDate
                dtpTo.Value = tDate

            ElseIf cboDate.Text = "Yesterday" Then
                ' This span is one tick, so subtracting it from midnight gives the last instant of
                ' the previous day, and both pickers land on yesterday.
                Dim oneDay As New TimeSpan(1)
                fDate = Now.Date.Subtract(oneDay)
                dtpFrom.Value = fDate
                dtpTo.Value = fDate

            ElseIf cboDate.Text = "Last month" Then
                sMonth = 1
                ' Here yMonth holds a year and sMonth later holds the day count. When the current
                ' month is January, afterMonth becomes 12 and the year drops by one, so the range
                ' covers all of December of the prior year.
                afterMonth = Now.Month - 1
                If afterMonth = 0 Then
                    afterMonth = 12
                    yMonth = Now.Year - 1
                Else
                    yMonth = Now.Year
                End If

                fDate = New Date(yMonth, afterMonth, 1)
                sMonth = DateTime.DaysInMonth(yMonth, afterMonth)

                tDate = New Date(yMonth, afterMonth, sMonth)
                dtpFrom.Value = fDate
                dtpTo.Value = tDate
            End If
            selectBillLadingbyETAPeriod()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnCharges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCharges.Click
        Try
            Dim frmCharges As New UIAddcharges
            frmCharges.ShowDialog()
            ' Reloads charges and currencies after the dialog closes, so charges added there show
            ' up right away.
            loadchargesCurrency()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub cboChargeDescription_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboChargeDescription.Click
        Try
        Catch ex As Exception
        End Try
    End Sub

    Private Sub txtMasterBillofLading_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtMasterBillofLading.KeyUp
        ' Enter in the master bill box acts as a click on OK.
        If e.KeyCode = Keys.Enter Then btnOK.PerformClick()
    End Sub

    Private Sub lnkEstimates_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkEstimates.LinkClicked
        ' Loads the estimate details and swaps the link for the estimate panel, enabling the final
        ' OK button.
        loadestimatedetails()
        lnkEstimates.Visible = False
        pnlUsingEstimate.Visible = True
        Me.btnFinalOK.Enabled = True
    End Sub

    Private Sub lnkDelivered_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkDelivered1.LinkClicked
        ' Only on Yes is a delivery recorded, for the house identified by OceanhseID.
        If MsgBox("Change status to delivered?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Delivery") = MsgBoxResult.Yes Then
            Dim trelease As New trackingrelease
            Dim oh As New norrarix(OceanhseID)
            trelease.releaseitem = oh
            trelease.addInvoiceDeliver()
        End If
    End Sub

    Private Sub lnkSetBalance_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Opens the client dialog modally for the current ClientID.
        Dim addClientForm As New AddClients(ClientID)
        addClientForm.ShowDialog()
    End Sub

    Private Sub frmClientInvoice_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Try
            ' A positive tAmount is treated as a pending amount. It is moved into txtAmount and
            ' reset to zero before the add button is clicked, so it is added once even if the form
            ' is activated again.
            If tAmount > 0 Then
                Me.txtAmount.Text = tAmount
                tAmount = 0.0
                btnAdd.PerformClick()
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnNewCustomers_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNewCustomers.Click
        Try
            loadInvoiceCustomers()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lnkNewBLDetail_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkNewBLDetail.LinkClicked
        Dim newBL As New NewEntry
        newBL.ShowDialog()
    End Sub

    Private Sub lvCustomers_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvCustomers.KeyUp
        ' Arrow keys reuse the click handler so a keyboard selection change is processed like a
        ' click; Enter acts as a double-click.
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then
            lvCustomers_Click(sender, e)
        End If
        If e.KeyCode = Keys.Enter Then
            lvCustomers_DoubleClick(sender, e)
        End If
    End Sub

    Private Sub cboChargeDescription_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboChargeDescription.KeyUp
        ' Enter moves to the amount box only when a charge description has been entered.
        If cboChargeDescription.Text.Length > 0 Then
            If e.KeyCode = Keys.Enter Then
                txtAmount.Focus()
            End If
        End If
    End Sub
    Private Sub btnNewBL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNewBL.Click
        Dim newBL As New NewEntry
        newBL.ShowDialog()
    End Sub


    Private Sub cboTaxTable_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTaxTable.SelectedIndexChanged
        Try
            ' When nothing is selected or the item is not a taxtable, the exception is swallowed
            ' and taxTableID keeps its previous value.
            taxTableID = CShort(CType(cboTaxTable.SelectedItem, taxtable).taxTableID)

        Catch ex As Exception
        End Try
    End Sub
    Private Sub cboCarNumber_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCarNumber.SelectionChangeCommitted
        carNum = cboCarNumber.Text
    End Sub
    Private Sub txtDetails_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDetails.KeyUp
        ' Enter moves focus from the details box to the amount box.
        If e.KeyCode = Keys.Enter Then
            txtAmount.Focus()
        End If
    End Sub

    Private Sub lnkAddDeposit_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles lnkAddDeposit.LinkClicked
        ' Opens the payment dialog for the current HBL modally.
        Dim deploan As New AcceptPayment(HBL)
        deploan.ShowDialog()

    End Sub

    ''' <summary>
    ''' Render callback: each page gets a fresh MemoryStream appended to m_streams, so the list
    ''' order matches page order. The name, encoding and other arguments are not used.
    ''' </summary>
    Private Function CreateStream(ByVal name As String, ByVal fileNameExtension As String, ByVal encoding As System.Text.Encoding, ByVal mimeType As String, ByVal willSeek As Boolean) As System.IO.Stream
        Dim stream As Stream = New MemoryStream()
        m_streams.Add(stream)
        Return stream
    End Function


    Private Sub Export(report As LocalReport)
        Try
            ' A4 portrait (21 cm by 29.7 cm) EMF pages with 1 cm top and bottom margins, a 1.5 cm
            ' left margin and no right margin.
            Dim deviceInfo As String = "<DeviceInfo>" & "<OutputFormat>EMF</OutputFormat>" & "<PageWidth>21cm</PageWidth>" & "<PageHeight>29.7cm</PageHeight>" & "<MarginTop>1cm</MarginTop>" & "<MarginLeft>1.5cm</MarginLeft>" & "<MarginRight>0cm</MarginRight>" & "<MarginBottom>1cm</MarginBottom>" & "</DeviceInfo>"
            Dim warnings() As Warning = Nothing

            ' A new list each time drops the pages of any earlier export.
            m_streams = New List(Of Stream)()
            Try
                report.Render("Image", deviceInfo, AddressOf CreateStream, warnings)
            Catch ex As Exception
                ' Render wraps the real cause, so the inner chain is walked and each message
                ' shown; the outer message is shown only when there is no inner exception.
                If ex.InnerException Is Nothing Then MsgBox(ex.Message)
                Dim current As Exception = ex.InnerException
                While (current IsNot Nothing)
                    MsgBox(current.Message)
                    current = current.InnerException
                End While
            End Try

            ' Rewinds every stream, since rendering leaves each at its end and the Metafile in
            ' PrintPage must read from the start.
            For Each stream As Stream In m_streams
                stream.Position = 0
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub PrintPage(sender As Object, ev As System.Drawing.Printing.PrintPageEventArgs)
        Try
            ' Draws the stream at m_currentPageIndex, shifted by the printer's hard margins so the
            ' page image lines up with the physical sheet edge.
            Dim pageImage As New Metafile(m_streams(m_currentPageIndex))
            Dim adjustedRect As New Rectangle(ev.PageBounds.Left - CInt(ev.PageSettings.HardMarginX), ev.PageBounds.Top - CInt(ev.PageSettings.HardMarginY), ev.PageBounds.Width, ev.PageBounds.Height)
            ev.Graphics.FillRectangle(Brushes.White, adjustedRect)
            ev.Graphics.DrawImage(pageImage, adjustedRect)
            pageImage.Dispose()
            m_currentPageIndex += 1
            ' With three streams, the calls draw pages 0, 1 and 2; after the third the index is 3,
            ' HasMorePages becomes false and the job ends.
            ev.HasMorePages = (m_currentPageIndex < m_streams.Count)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Print()
        Try
            ' Guards against Print running without a prior Export that produced pages.
            If m_streams Is Nothing OrElse m_streams.Count = 0 Then
                Throw New Exception("Error: no stream to print.")
            End If
            Dim printDoc As New System.Drawing.Printing.PrintDocument()
            If Not printDoc.PrinterSettings.IsValid Then
                Throw New Exception("Error: cannot find the default printer.")
            Else
                AddHandler printDoc.PrintPage, AddressOf PrintPage
                ' Resetting the index lets each print job start from the first page.
                m_currentPageIndex = 0
                printDoc.DefaultPageSettings.Landscape = False
                ' Each print job requests two copies.
                printDoc.PrinterSettings.Copies = 2
                printDoc.Print()

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears dtInvoice, binds fourteen data sources whose names must match the dataset names in
    ''' the report definition, then exports and prints. The invoice id drives most of the queries,
    ''' while the house and client ids drive the credits, package description and transit port.
    ''' </summary>
    Private Sub PrintForEldatix(ByVal invoID As Integer, ByVal houseID As Integer, ByVal clntID As Integer)
        Dim r As New LocalReport
        dsFreight.dtInvoice.Clear()
        r.ReportPath = IO.Path.Combine(exeFolder, "Reports\rptInvoicePrintDirect.rdlc")
        r.DataSources.Add(New ReportDataSource("dsFreight_dtCompanyDetails", companydetails()))
        r.DataSources.Add(New ReportDataSource("dsFreight_dtInvoice", fillDT(invoID)))
        r.DataSources.Add(New ReportDataSource("dsFreight_dtInvoiceDetails", fillDTInvoicedetails(invoID)))
        r.DataSources.Add(New ReportDataSource("dsInvoice_Taxes", selectInvoiceTaxes(invoID)))
        r.DataSources.Add(New ReportDataSource("dsInvoice_dtLevies", selectInvoiceLevies(invoID)))
        r.DataSources.Add(New ReportDataSource("DAccounting_dtDiscount", fillInvoiceDiscounts(invoID)))
        r.DataSources.Add(New ReportDataSource("dsInvoice_dtcredits", loadclientcredits(clntID, houseID)))
        r.DataSources.Add(New ReportDataSource("dsInvoice_dtWaterMark", watermark()))
        r.DataSources.Add(New ReportDataSource("dsInvoice_dtPackageDescription", loadpkgDescription(houseID)))
        r.DataSources.Add(New ReportDataSource("DAccounting_dtBankName", loadBanks()))
        r.DataSources.Add(New ReportDataSource("dsContainers", fillContainersDT(invoID)))
        r.DataSources.Add(New ReportDataSource("dsFreight_dtTransitPort", loadTransitPort(houseID)))
        r.DataSources.Add(New ReportDataSource("dsFreight_dtCurrency", currency(invoID)))
        r.DataSources.Add(New ReportDataSource("dtMatchJob", MatchLInvoice()))
        Export(r)
        Print()
    End Sub

    ''' <summary>
    ''' Reads MatchJobInvoiceNumber from companydetails into dtMatchJob. If the connection fails,
    ''' the table is returned cleared and empty; after an exception the function reaches its end
    ''' without a Return and yields Nothing.
    ''' </summary>
    Public Function MatchLInvoice() As DataTable
        Dim mycomd As New MySqlCommand
        Try

            dsFreight.dtMatchJob.Clear()
            If mycon.connect = True Then
                With mycomd
                    .Connection = mycon._cn
                    .CommandText = "Select MatchJobInvoiceNumber from companydetails"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycomd
                Me.MySqlDataAdapter1.Fill(dsFreight.dtMatchJob)
            End If
            Return dsFreight.dtMatchJob
        Catch ex As Exception
        Finally
            ' The shared connection is closed after each fill, so every helper reconnects through
            ' mycon.connect.
            If mycomd.Connection IsNot Nothing Then mycomd.Connection.Close()
            mycomd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Fills dtTaxes1 from the selectInvoiceTaxes stored procedure for one invoice. It returns
    ''' Nothing on error, or the cleared empty table if the connection fails.
    ''' </summary>
    Public Function selectInvoiceTaxes(ByVal pinvoiceid As Integer) As DataTable
        Dim mycomd As New MySqlCommand
        Try

            dsInvoice.dtTaxes1.Clear()
            If mycon.connect = True Then
                With mycomd
                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceTaxes"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycomd
                Me.MySqlDataAdapter1.Fill(dsInvoice.dtTaxes1)
            End If
            Return dsInvoice.dtTaxes1
        Catch ex As Exception
            Return Nothing
        Finally
            ' Parameters are cleared before disposal, and the connection is closed only if one was
            ' assigned.
            mycomd.Parameters.Clear()
            If mycomd.Connection IsNot Nothing Then mycomd.Connection.Close()
            mycomd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Same pattern as selectInvoiceTaxes, filling dtLevies from the selectInvoiceLevies procedure.
    ''' </summary>
    Public Function selectInvoiceLevies(ByVal pinvoiceid As Integer) As DataTable
        Dim mycomd As New MySqlCommand
        Try

            dsInvoice.dtLevies.Clear()
            If mycon.connect = True Then
                With mycomd
                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceLevies"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycomd
                Me.MySqlDataAdapter1.Fill(dsInvoice.dtLevies)
            End If
            Return dsInvoice.dtLevies
        Catch ex As Exception
            Return Nothing
        Finally
            mycomd.Parameters.Clear()
            If mycomd.Connection IsNot Nothing Then mycomd.Connection.Close()
            mycomd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Returns one row with the total credit for the client and house. IFNULL turns "no rows" into
    ''' 0, and credits of 50 and 25 give 75.
    ''' </summary>
    Private Function loadclientcredits(ByVal cltid As Integer, ByVal hseID As Integer) As DataTable
        Dim mycomd As New MySqlCommand
        Try
            dsInvoice.dtcredits.Clear()
            If mycon.connect = True Then
                With mycomd
                    .Connection = mycon._cn
                    .CommandType = CommandType.Text
                    .CommandText = "SELECT IFNULL(SUM(credit),0) credit FROM clientcredits where clientid = @clientid and  houseid = @houseid"
                    .Parameters.AddWithValue("@clientid", cltid)
                    .Parameters.AddWithValue("@houseid", hseID)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycomd
                Me.MySqlDataAdapter1.Fill(dsInvoice.dtcredits)
            End If
            Return dsInvoice.dtcredits
        Catch ex As Exception
            Return Nothing
        Finally
            mycomd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Fills dtBankName from the selectbankInvoice procedure. It returns Nothing on error, or an
    ''' empty table if the connection fails.
    ''' </summary>
    Private Function loadBanks() As DataTable
        Dim mycomd As New MySqlCommand
        Try
            DAccounting.dtBankName.Clear()
            If mycon.connect = True Then
                With mycomd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbankInvoice"
                End With
                Me.MySqlDataAdapter1.SelectCommand = mycomd
                Me.MySqlDataAdapter1.Fill(DAccounting.dtBankName)
            End If
            Return DAccounting.dtBankName
        Catch ex As Exception
            Return Nothing
        Finally
            mycomd.Dispose()
        End Try
    End Function

End Class
