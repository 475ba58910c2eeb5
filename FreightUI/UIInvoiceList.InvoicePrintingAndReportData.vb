' Handles the invoice list's toolbar and context-menu actions, and prints an invoice report
' straight to the default printer. Most handlers read the form's current-invoice fields
' (_invoiceid, _clientid, _ohseid, _amountpaid, _view), and _amountpaid decides which actions are
' allowed before a child form is opened through showForm. For printing, PrintForEldatix fills a
' LocalReport from the loader functions, Export renders it into one in-memory EMF stream per page
' in m_streams, and Print hands those streams to PrintPage one at a time through
' m_currentPageIndex. The loaders all share MySqlDataAdapter1 and mycon, and each clears, refills
' and returns a table of the form's typed datasets, or Nothing on error.
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports FreightUI.ModMain
Imports System.Drawing.Printing
Imports System.Drawing.Imaging
Imports Microsoft.Reporting.WinForms
Imports System.IO

Partial Public Class UIInvoiceList
    Inherits System.Windows.Forms.Form

#Region "Declaration"

#End Region

#Region "Print Or View"

    ''' <summary>
    ''' Sets the print button's caption and the _view flag that tsPrintInvoice_Click passes to
    ''' UIInvoice. It does this only while no rows are checked, so a caption set elsewhere for
    ''' checked rows is left alone. A paid or part-paid invoice (_amountpaid &gt; 0) gets "View
    ''' Invoice" with _view True; an unpaid one gets "Invoice Preview" with _view False.
    ''' </summary>
    Private Sub invoicePrintOrView()
        If lvInvoiceList.CheckedItems.Count = 0 Then
            If _amountpaid > 0 Then
                tsPrintInvoice.Text = "View Invoice"
                _view = True
            Else
                tsPrintInvoice.Text = "Invoice Preview"

                _view = False
            End If
        End If
    End Sub

#End Region

#Region "Print Invoice Preview/View"

    'Open Invoice in print preview/view mode
    Private Sub tsPrintInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsPrintInvoice.Click
        Try
            ' The button's caption acts as its mode flag, so this string must match exactly the
            ' caption set for checked rows.
            If tsPrintInvoice.Text = "Print Checked Invoices" Then
                PrintSelectedInvoices()
                Exit Sub
            End If
            Dim fm As Form, frm As UIInvoice
            ' Transport invoices always open UIInvoice, whatever qtyInvoice holds, and return
            ' early so the qtyInvoice branch below is skipped.
            If transport = "TRANSPORT" Then
                Cursor.Current = Cursors.WaitCursor
                frm = New UIInvoice(_invoiceid, _clientid, _ohseid, _view)
                fm = frm
                showForm(fm)
                frm = fm
                Cursor.Current = Cursors.Default
                Exit Sub
            End If
            ' qtyInvoice picks the form: False opens the standard UIInvoice with the _view flag,
            ' and True opens UIInvoiceCurrency, which takes no view flag. The currency branch does
            ' not change the cursor.
            If qtyInvoice = False Then
                Cursor.Current = Cursors.WaitCursor
                Dim frm1 As New UIInvoice(_invoiceid, _clientid, _ohseid, _view)
                Dim fm1 As Form = frm1
                showForm(fm1)
                frm1 = fm1
            ElseIf qtyInvoice = True Then
                Dim frmQty As New UIInvoiceCurrency(_invoiceid, _clientid, _ohseid)
                Dim fmQty As Form = frmQty
                showForm(fmQty)
                frmQty = fmQty
            End If

        Catch ex As Exception
            ' The cursor is reset before the message box, so a failure while a form opens does not
            ' leave the wait cursor showing.
            Cursor.Current = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

#Region "Invoice Payments"

    Private Sub tsInvoicePayments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsInvoicePayments.Click
        Try
            ' Payments can only be viewed when something has been paid. Zero or a negative amount
            ' gives the "No payment made" notice instead of opening UIInvoicePayment.
            If _amountpaid <= 0 Then
                MsgBox("No payment made", vbInformation, "Invoice")
            Else
                Cursor.Current = Cursors.WaitCursor
                Dim frm As New UIInvoicePayment(_invoiceid, _clientid, _ohseid)
                Dim fm As Form = frm
                showForm(fm)
                frm = fm
                Cursor.Current = Cursors.Default
            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmsInvoicePayments_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsInvoicePayments.Click
        Try
            ' The context-menu item reuses the toolbar handler, so both entry points follow the
            ' same payment check. Errors there are already caught inside tsInvoicePayments_Click.
            tsInvoicePayments.PerformClick()
        Catch ex As Exception
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' Sets which context-menu items are enabled each time the menu opens, based on the selected
    ''' invoice's payment state and the user's group. Order matters: later assignments overwrite
    ''' earlier ones.
    ''' </summary>
    Private Sub ContextMenuStrip1_Opened(sender As Object, e As EventArgs) Handles ContextMenuStrip1.Opened
        Try
            ' An unpaid invoice allows the detailed print but not payments. A paid one allows
            ' payments, and detailed printing is switched off.
            If _amountpaid <= 0 Then
                cmsInvoicePayments.Enabled = False
                cmsPrintDetailedInvoice.Enabled = True
            ElseIf _amountpaid > 0 Then
                cmsInvoicePayments.Enabled = True
                cmsPrintDetailedInvoice.Enabled = False
                cmsEdit.Enabled = False
            End If

            ' This overwrites cmsEdit's state from the payment branch above, so the final edit
            ' state comes from the user checks, not from _amountpaid. Edit stays enabled only when
            ' userid matches myuserid.
            If userid = myuserid Then
                cmsEdit.Enabled = True
            Else
                cmsEdit.Enabled = False
            End If
            ' Only these four group names, compared exactly and case-sensitively, may delete
            ' invoices.
            If UserGroup = "Accounting" Or UserGroup = "Boss" Or UserGroup = "Accounts" Or UserGroup = "Accounts-Limited" Then
                cmsDeleteInvoice.Enabled = True
            Else
                cmsDeleteInvoice.Enabled = False
            End If
            ' Boss, Accounting, or any user with the Accounts flag gets Edit shown and enabled
            ' even when the userid check above turned it off. This is the last word on cmsEdit.
            If UserGroup = "Boss" Or UserGroup = "Accounting" Or Accounts = True Then
                cmsEdit.Visible = True
                cmsEdit.Enabled = True
            End If

        Catch ex As Exception

        End Try
    End Sub


    'Debit Note for income 
    Private Sub tsDebitNote_Click(sender As Object, e As EventArgs) Handles tsDebitNote.Click
        Try
            ' A general debit note is refused once any payment is recorded. Only a fully unpaid
            ' invoice opens UIDebitNote11.
            If _amountpaid > 0 Then
                MsgBox("Debit note already sent, part or full payment made", MsgBoxStyle.Information, "Invoice sent")
            Else
                Cursor.Current = Cursors.WaitCursor
                Dim frm As New UIDebitNote11(_invoiceid, _clientid, _ohseid)
                Dim fm As Form = frm
                showForm(fm)
                frm = fm
                Cursor.Current = Cursors.Default
            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub tsGenDebNote_Click(sender As Object, e As EventArgs) Handles tsGenDebNote.Click
        Try
            ' Same payment rule as tsDebitNote_Click, but it opens UIDebitNote_ instead.
            If _amountpaid > 0 Then
                MsgBox("Debit note already sent, part or full payment made", MsgBoxStyle.Information, "Invoice sent")
            Else
                Cursor.Current = Cursors.WaitCursor
                Dim frm As New UIDebitNote_(_invoiceid, _clientid, _ohseid)
                Dim fm As Form = frm
                showForm(fm)
                frm = fm
                Cursor.Current = Cursors.Default
            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub tsPrintLX300_Click(sender As Object, e As EventArgs) Handles tsPrintLX300.Click

        Try
            ' The LX300 printout is also refused once any payment exists. Its message says the
            ' invoice was already sent.
            If _amountpaid > 0 Then
                MsgBox("Invoice already sent, part or full payment made", MsgBoxStyle.Information, "Invoice sent")
            Else
                Cursor.Current = Cursors.WaitCursor
                Dim frm As New UIInvoiceLX300(_invoiceid, _clientid, _ohseid)
                Dim fm As Form = frm
                showForm(fm)
                frm = fm
                Cursor.Current = Cursors.Default
            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmsEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmsEdit.Click
        ' Editing is blocked as soon as _amountpaid is above zero. Otherwise the user confirms,
        ' and then an edit dialog opens.
        If _amountpaid > 0 Then
            MsgBox("Part Payment Made, cannot delete invoice", vbInformation, "Cannot Edit")
        Else
            Try
                If MessageBox.Show("Are you sure you want to Edit this invoice?.", "Edit Invoice!",
                                   MessageBoxButtons.YesNo) = DialogResult.Yes Then
                    ' qtyInvoice picks the single-currency or the multi-currency edit form. Both
                    ' get the form's invoice fields and a final True, and ShowDialog keeps this
                    ' list blocked until the dialog closes.
                    If qtyInvoice = False Then
                        Dim frm As New frmClientInvoice(_ohseid, _housebilloflading, _invoiceid, _client, _invdate, _invoice, _clientid, True)
                        frm.ShowDialog()
                    Else
                        Dim frm2 As New frmClientInvoiceMCurrency(_ohseid, _housebilloflading, _invoiceid, _client, _invdate, _invoice, _clientid, True)
                        frm2.ShowDialog()
                    End If


                End If


            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub


    Private Sub tsPrint1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsPrint1.Click
        Try
            Cursor.Current = Cursors.WaitCursor
            ' The shortened invoice form opens with no payment check, so it is available for paid
            ' and unpaid invoices alike. It gets the same _view flag that invoicePrintOrView set.
            Dim frm As New UIInvoiceLess(_invoiceid, _clientid, _ohseid, _view)
            Dim fm As Form = frm
            showForm(fm)
            frm = fm
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cboClients_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClients.SelectedIndexChanged
        ' SelectedItem must be an LansaVex.client, or this cast throws. The list is then
        ' filtered by whole dates, with the time of day dropped.
        clid = CType(cboClients.SelectedItem, LansaVex.client).clientid
        fill_Listview1(dtpFrom.Value.Date, dtpTo.Value.Date, clid)
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub tsApplyWHT_Click(sender As Object, e As EventArgs) Handles tsApplyWHT.Click
        Try
            ' WHT is applied only while _whtAmt is zero. Any non-zero value, positive or negative,
            ' just reports that withholding tax is already calculated.
            If _whtAmt = 0 Then

                If MessageBox.Show("Do you want to apply WHT to this invoice?", "WHT!",
                               MessageBoxButtons.YesNo) = DialogResult.Yes Then
                    ' Builds a LansaVex.clientinvoice whose only values from this form are
                    ' _invoiceid, _clientid (inside the nested client) and myuserid (inside the
                    ' nested User). Every other constructor argument is a literal.
                    Dim myinv As New LansaVex.clientinvoice(_invoiceid, 0, New LansaVex.norrarix(0, New LansaVex.client(_clientid, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, 0, 1, String.Empty,
                       Nothing, String.Empty, 0, False,
                       String.Empty, String.Empty, Date.MinValue, 0),
                       "", Nothing, "", 0, 0, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing),
                                                              Nothing,
                                                           New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", Date.MinValue, "", "", 0, 0, "", 0, 0, Nothing, Nothing, Nothing,
                                                       Date.MinValue,
                                                       0, Nothing, Nothing, 0, 0, Date.MinValue, Nothing, 0, Nothing, "", 0, False, Nothing)
                    ' The list is reloaded by date range only, without the client id that
                    ' cboClients_SelectedIndexChanged passes, so the client filter is not
                    ' reapplied here.
                    myinv.ApplyWHTIncome()
                    fill_Listview1(dtpFrom.Value.Date, dtpTo.Value.Date)
                End If
            Else
                MessageBox.Show("Withholding Tax Calculated")
                Exit Sub
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboDate_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDate.SelectedIndexChanged
    End Sub

#Region "Report"

    'Fillling Of datatable and exporting Emulator
    Private Function CreateStream(ByVal name As String, ByVal fileNameExtension As String, ByVal encoding As System.Text.Encoding, ByVal mimeType As String, ByVal willSeek As Boolean) As Stream
        ' This example just creates an in-memory stream but you could
        ' create a file stream instead if you wanted to.
        Dim stream As Stream = New MemoryStream()

        ' Render calls this once for each stream it needs. With the "Image" format and EMF output
        ' that is one stream per page, so m_streams ends up holding the pages in order.
        m_streams.Add(stream)
        Return stream
    End Function


    Private Sub Export(ByVal report As LocalReport)
        Try
            ' The device info asks for EMF pages at A4 size (21 cm by 29.7 cm), with 1 cm top and
            ' bottom margins, a 1.5 cm left margin and no right margin.
            Dim deviceInfo As String = "<DeviceInfo>" + "<OutputFormat>EMF</OutputFormat>" + "<PageWidth>21cm</PageWidth>" + "<PageHeight>29.7cm</PageHeight>" + "<MarginTop>1cm</MarginTop>" + "<MarginLeft>1.5cm</MarginLeft>" + "<MarginRight>0cm</MarginRight>" + "<MarginBottom>1cm</MarginBottom>" + "</DeviceInfo>"
            Dim warnings As Warning() = Nothing
            ' A new list is created before each render so that pages from a previous invoice are
            ' never printed again.
            m_streams = New List(Of Stream)()

            Try
                ' A render failure is shown but not rethrown. m_streams may then be empty or hold
                ' only some pages, and Print reports "no stream to print" only when it is empty.
                report.Render("Image", deviceInfo, AddressOf CreateStream, warnings)
            Catch ex As Exception
                ' The exception and its inner exception chain are shown, one message box per level.
                Dim myinnerException As Exception = ex
                While myinnerException IsNot Nothing
                    MsgBox(myinnerException.Message)
                    myinnerException = myinnerException.InnerException


                End While
            End Try

            ' Each stream is rewound to the start, because Metafile in PrintPage reads from the
            ' current position and the renderer left every stream at its end.
            For Each stream As Stream In m_streams
                stream.Position = 0
            Next
        Catch ex As Exception

        End Try
    End Sub

    'Printing of Report
    Private Sub PrintPage(ByVal sender As Object, ByVal ev As PrintPageEventArgs)
        ' Draws the page at m_currentPageIndex. m_currentPageIndex must start at 0, which Print
        ' ensures, and must stay below m_streams.Count.
        Dim pageImage As New Metafile(m_streams(m_currentPageIndex))
        ' The page Graphics origin sits at the printer's hard margin, so shifting left and up by
        ' HardMarginX/Y puts the image at the physical paper corner. For example, HardMarginX 17
        ' and HardMarginY 12 give a rectangle starting at (-17, -12), the full page size.
        Dim adjustedRect As New Rectangle(ev.PageBounds.Left - CInt(ev.PageSettings.HardMarginX), ev.PageBounds.Top - CInt(ev.PageSettings.HardMarginY), ev.PageBounds.Width, ev.PageBounds.Height)

        ' Draw a white background for the report
        ev.Graphics.FillRectangle(Brushes.White, adjustedRect)

        ' Draw the report content
        ev.Graphics.DrawImage(pageImage, adjustedRect)
        ' The metafile is disposed straight after drawing, so only one page image is held in
        ' memory at a time.
        pageImage.Dispose()

        ' Prepare for the next page. Make sure we haven't hit the end.
        m_currentPageIndex += 1
        ' With 3 streams, the third call raises the index to 3, and 3 < 3 is False, so printing
        ' stops after the third page.
        ev.HasMorePages = (m_currentPageIndex < m_streams.Count)
    End Sub

    Private Sub Print()
        Try
            ' Nothing to print when Export never ran or rendered no pages. The thrown message is
            ' caught below and shown to the user.
            If m_streams Is Nothing OrElse m_streams.Count = 0 Then
                Throw New Exception("Error: no stream to print.")
            End If
            Dim printDoc As New PrintDocument()
            ' IsValid checks the default printer of this new PrintDocument. If it is missing,
            ' nothing is queued.
            If Not printDoc.PrinterSettings.IsValid Then
                Throw New Exception("Error: cannot find the default printer.")
            Else
                ' A fresh PrintDocument is built on every call, so the handler is attached only
                ' once per print job.
                AddHandler printDoc.PrintPage, AddressOf PrintPage
                ' The index is reset before printing, so a second call starts again from the first
                ' page of the current m_streams.
                m_currentPageIndex = 0
                printDoc.DefaultPageSettings.Landscape = False
                printDoc.PrinterSettings.Copies = CType(1, Short)
                printDoc.Print()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Prints one invoice copy with no preview. Each ReportDataSource name must match a dataset
    ''' name in rptInvoiceCopy.rdlc. A loader that fails returns Nothing, and that empty source is
    ''' passed to the report as it is.
    ''' </summary>
    Private Sub PrintForEldatix(ByVal invoID As Integer, ByVal houseID As Integer, ByVal clientID As Integer)
        Dim report As New LocalReport()

        Me.dsFreight.dtInvoice.Clear()
        ' The report file is resolved relative to exeFolder, so the Reports folder must sit next
        ' to the application.
        report.ReportPath = Path.Combine(exeFolder, "Reports\rptInvoiceCopy.rdlc")


        report.DataSources.Add(New ReportDataSource("dsFreight_dtCompanyDetails", companydetails()))
        report.DataSources.Add(New ReportDataSource("dsFreight_dtInvoice", fillDT(invoID)))
        report.DataSources.Add(New ReportDataSource("dsFreight_dtInvoiceDetails", fillDTInvoicedetails(invoID)))
        report.DataSources.Add(New ReportDataSource("dsInvoice_Taxes", selectInvoiceTaxes(invoID)))
        report.DataSources.Add(New ReportDataSource("DAccounting_dtDiscount", fillInvoiceDiscounts(invoID)))
        ' Credits are looked up by client and house, not by invoice, so every invoice on the same
        ' house shows the same credit total.
        report.DataSources.Add(New ReportDataSource("dsInvoice_dtcredits", loadclientcredits(clientID, houseID)))
        report.DataSources.Add(New ReportDataSource("dsInvoice_dtWaterMark", watermark()))
        report.DataSources.Add(New ReportDataSource("dsInvoice_dtPackageDescription", loadpkgDescription(houseID)))
        report.DataSources.Add(New ReportDataSource("DAccounting_dtBankName", loadBanks()))
        report.DataSources.Add((New ReportDataSource("dsContainers", fillContainersDT(invoID))))
        report.DataSources.Add(New ReportDataSource("dsFreight_dtTransitPort", loadTransitPort(houseID)))
        report.DataSources.Add(New ReportDataSource("dsFreight_dtCurrency", currency()))

        'METHODS TO PRODUCE REPORT
        Export(report)
        ' Export must run first, because Print only reads the m_streams that Export filled.
        Print()
    End Sub

#End Region

#Region "Select Invoice Taxes"

    ''' <summary>
    ''' Runs the selectInvoiceTaxes stored procedure for one invoice into dsInvoice.dtTaxes1 and
    ''' returns that table. On any error it returns Nothing. The returned object is the form's own
    ''' table, so the next call clears it again.
    ''' </summary>
    Public Function selectInvoiceTaxes(ByVal pinvoiceid As Integer) As DataTable
        Dim mysql As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.dsInvoice.dtTaxes1.Clear()
            If mycon.connect Then
                With mysql
                    .Connection = mycon._cn
                    .CommandText = "selectInvoiceTaxes"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", pinvoiceid)

                End With
                ' Every loader swaps its command into the shared MySqlDataAdapter1, so loaders
                ' must run one after another, never at the same time.
                Me.MySqlDataAdapter1.SelectCommand = mysql
            End If

            ' Fill sits outside the connect check, so it runs with whatever SelectCommand the
            ' adapter holds when connect returns False.
            Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtTaxes1)
            Return Me.dsInvoice.dtTaxes1
        Catch ex As Exception
            Return Nothing
        Finally

            ' The Finally block closes the connection held in mycon._cn even on success, so each
            ' loader leaves the shared connection closed for the next one to reopen.
            mysql.Parameters.Clear()
            If mysql.Connection IsNot Nothing Then mysql.Connection.Close()
            mysql.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Returns a single-row table with the summed credit for the client and house. For example,
    ''' credits of 100 and 50 give 150.
    ''' </summary>
    Private Function loadclientcredits(ByVal cltid As Integer, ByVal hseID As Integer) As DataTable
        Dim mysqlCmd As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.dsInvoice.dtcredits.Clear()

            If mycon.connect Then
                With mysqlCmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.Text
                    ' SUM over no rows gives NULL, and IFNULL turns that into 0. The query always
                    ' yields exactly one row, so the report never sees an empty credits table.
                    .CommandText = "SELECT IFNULL(SUM(credit),0) credit FROM clientcredits where clientid = @clientid and  houseid = @houseid"
                    .Parameters.AddWithValue("@clientid", cltid)
                    .Parameters.AddWithValue("@houseid", hseID)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mysqlCmd


            End If
            Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtcredits)
            Return Me.dsInvoice.dtcredits

        Catch ex As Exception
            Return Nothing
        Finally
            If mysqlCmd.Connection IsNot Nothing Then mysqlCmd.Connection.Close()
            mysqlCmd.Dispose()
        End Try


    End Function

#End Region

#Region "Select Bank Names"

    'Select Banks for combobox
    Private Function loadBanks() As DataTable
        Dim mysqlCmd As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.DAccounting.dtBankName.Clear()
            If mycon.connect Then
                With mysqlCmd
                    .Connection = mycon._cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbankInvoice"
                End With
                Me.MySqlDataAdapter1.SelectCommand = mysqlCmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.DAccounting.dtBankName)
            Return Me.DAccounting.dtBankName

        Catch ex As Exception

            Return Nothing
        Finally
            If mysqlCmd.Connection IsNot Nothing Then mysqlCmd.Connection.Close()
            mysqlCmd.Dispose()
        End Try

    End Function

    'Select Local currency
    Public Function currency() As DataTable
        Dim mysqlCmd As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.dsFreight.dtCurrency.Clear()
            If mycon.connect Then
                With mysqlCmd
                    .Connection = mycon._cn
                    .CommandText = "selectLocalCurrency"
                    .CommandType = CommandType.StoredProcedure

                End With
                Me.MySqlDataAdapter1.SelectCommand = mysqlCmd
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtCurrency)
            Return Me.dsFreight.dtCurrency
        Catch ex As Exception
            Return Nothing
        Finally
            If mysqlCmd.Connection IsNot Nothing Then mysqlCmd.Connection.Close()
            mysqlCmd.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Unlike the other loaders, this returns nothing and swallows its own errors, so callers
    ''' cannot tell a failed load from an empty Taxes table.
    ''' </summary>
    Public Sub taxes()
        Dim mysql As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Try
            Try
                Me.dsInvoice.Taxes.Clear()
                If mycon.connect Then
                    With mysql
                        .Connection = mycon._cn
                        .CommandText = "select * from taxes"
                        .CommandType = CommandType.Text

                    End With
                    Me.MySqlDataAdapter1.SelectCommand = mysql
                End If
                Me.MySqlDataAdapter1.Fill(Me.dsInvoice.Taxes)
            Catch ex As Exception

            End Try
        Finally
            If mysql.Connection IsNot Nothing Then mysql.Connection.Close()
            mysql.Dispose()
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' The _invoiceid parameter hides the form field of the same name, so this always queries the
    ''' id passed in. The stored procedure's parameter is named pinvoiceid1, not pinvoiceid.
    ''' </summary>
    Public Function fillDT(ByVal _invoiceid As Integer) As DataTable
        Dim mysql As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.dsFreight.dtInvoice.Clear()
            If mycon.connect Then
                With mysql
                    .Connection = mycon._cn
                    .CommandText = "invoicebyclient"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid1", _invoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mysql
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsFreight.dtInvoice)
            Return Me.dsFreight.dtInvoice

        Catch ex As Exception
            Return Nothing
        Finally
            If mysql.Connection IsNot Nothing Then mysql.Connection.Close()
            mysql.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Loads the container rows for an invoice into DsReports.dtContainers for the report's
    ''' "dsContainers" source, following the same clear, fill and return pattern.
    ''' </summary>
    Public Function fillContainersDT(ByVal _invoiceid As Integer) As DataTable
        Dim mysql As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.DsReports.dtContainers.Clear()
            If mycon.connect Then
                With mysql
                    .Connection = mycon._cn
                    .CommandText = "selectOceanmasterContainersInvoice"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pinvoiceid", _invoiceid)
                End With
                Me.MySqlDataAdapter1.SelectCommand = mysql
            End If
            Me.MySqlDataAdapter1.Fill(Me.DsReports.dtContainers)
            Return Me.DsReports.dtContainers
        Catch ex As Exception
            Return Nothing
        Finally
            If mysql.Connection IsNot Nothing Then mysql.Connection.Close()
            mysql.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Reads every row of the watermark table with no filter, so the report gets every stored
    ''' watermark row.
    ''' </summary>
    Public Function watermark() As DataTable
        Dim mysql As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.dsInvoice.dtwaterMark.Clear()
            If mycon.connect Then
                With mysql
                    .Connection = mycon._cn
                    .CommandText = "select watermark from watermark"
                    .CommandType = CommandType.Text
                End With
                Me.MySqlDataAdapter1.SelectCommand = mysql
            End If
            Me.MySqlDataAdapter1.Fill(Me.dsInvoice.dtwaterMark)
            Return Me.dsInvoice.dtwaterMark

        Catch ex As Exception
            Return Nothing
        Finally
            If mysql.Connection IsNot Nothing Then mysql.Connection.Close()
            mysql.Dispose()
        End Try
    End Function

End Class
