' Runs the last steps of the client credit note form: checking and saving the credit note, picking
' a client so that a draft invoice and credit note exist, reloading charges, and rendering a
' LocalReport to EMF pages for printing. The form-level fields tie these steps together.
' selectClient sets InvoiceID, ClientID and hseBL1. FirstInvoiceSave reads them and sets
' CreditNoteID, which btnFinalOK_Click uses in its save. Export fills m_streams with one stream
' per page, and PrintPage then reads those streams in order, moving m_currentPageIndex forward.
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Imports LansaVex
Partial Public Class UICreditNote
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks that the user has confirmed the details and given a revenue account and an amount. It
    ''' saves only when the button caption is exactly "&amp;Apply Credit Note", ampersand included;
    ''' with any other caption nothing is saved.
    ''' </summary>
    Private Sub btnFinalOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinalOK.Click
        If MsgBox("Is the Invoice Date and Other details correct? ", _
        MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Check Invoice Date") = MsgBoxResult.No Then
            Return
        End If
        ' The colon puts MsgBox on the same line as the If, so the Return below also runs only
        ' when the account box is empty.
        If cboDepositAccount.Text = "" Then : MsgBox("Select Revenue Account")
            Return
        End If
        If txtAmount.Text = "" Then : MsgBox("Enter Amount ")
            Return
        End If
        ' CDec parses the box text, so an amount such as "0" or "-5" stops here before anything is
        ' written.
        If CDec(txtAmount.Text) <= 0 Then
            MsgBox("Enter Amount")
            Return
        End If
        Try
            Cursor.Current = Cursors.WaitCursor
            If btnFinalOK.Text = "&Apply Credit Note" Then
                If txtTotalInvoiceAmount.Text = "" Then
                    MsgBox("Please enter invoice details", MsgBoxStyle.OkOnly, "Details Needed")
                    Return
                End If
                Dim cninvdet As New CreditNoteDetail
                ' Links the save to CreditNoteID and InvoiceID, which are set by FirstInvoiceSave
                ' and selectClient, so both must run first.
                Dim ClInv As New creditnote(CreditNoteID, New clientinvoice(InvoiceID))
                Dim clpm As New clientpaymentmade
                Dim s As New client(ClientID)
                With ClInv
                    .invoicedate = dtpInvoiceDate.Value
                    .invoicenumber = txtInvoiceNumber.Text
                    .invoiceamount = CDec(txtAmount.Text)
                    .notes = txtNotes.Text
                    .CreditNoteId = CreditNoteID
                    .totaltax = txtInvoiceTax.Text
                    .TotalLevy = txtLevy.Text
                    .user = auser
                    .client = s
                    .Currency = New freightcurrency(CurrencyId)
                    ' Saves with the debit and credit account fields held by the form. A False
                    ' result returns and leaves the form open for correction.
                    If .editclientinvoice(whtax, DrAccountID, DrAccountItemID, DraccType, DrAccountName, CrAccountID, _
                   CrAccountItemID, CraccType, CrAccountName) = True Then
                        MsgBox("Saved")
                    Else
                        Return
                    End If
                End With
                ' The form is closed before the invoice list opens, maximized, inside MainForm1.
                Me.Close()
                UIInvoiceList.MdiParent = MainForm1
                UIInvoiceList.WindowState = FormWindowState.Maximized
                UIInvoiceList.Show()
            End If

        Catch ex As Exception

        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Enter in the amount box adds the charge, then clears the description so the next charge
    ''' starts blank.
    ''' </summary>
    Private Sub txtAmount_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAmount.KeyUp
        If e.KeyCode = Keys.Enter Then
            Call btnAdd_Click(sender, e)
            cboChargeDescription.Text = ""
            btnAdd.Focus()
        End If
    End Sub
    ''' <summary>
    ''' On the first double click a client is picked. Later ones first cancel the open invoice
    ''' through btnExit, then reset flagSelect and pick again.
    ''' </summary>
    Private Sub lvCustomers_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Cursor.Current = Cursors.WaitCursor
            If flagSelect = False Then
                selectClient()
            Else
                btnExit.Text = "&Cancel Invoice"
                btnExit.PerformClick()
                flagSelect = False
                selectClient()
            End If
            Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub
    Private Function ClCredits(ByVal vCliD As Integer) As Decimal
        ' Math.Abs returns only the size, so a stored credit of -250 comes back as 250.
        ClCredits = Math.Abs(New client(vCliD).selectclientcredits(CurrencyId, DrAccountName_Dep))
    End Function
    Private Function ClBalance(ByVal vCliD As Integer) As Decimal
        ClBalance = New LansaVex.client(vCliD).selectClientACBalance(CurrencyId)
    End Function
    ''' <summary>
    ''' Loads the house record by OceanhseID and HBL and records its ids and bill of lading for
    ''' FirstInvoiceSave. It then creates a draft invoice for the consignee.
    ''' </summary>
    Private Sub selectClient()
        Try
            Dim total As New Decimal
            total = 0
            Dim ohse1 As New norrarix(OceanhseID, New client(ClientID, clName), "", Nothing, HBL)
            OceanhseID = ohse1.norrarixid
            _hseid = ohse1.norrarixid
            hseBL1 = ohse1.billoflading
            lblClientname.Text = clName
            ' The record found by bill of lading replaces ohse, and omid is read from its ocean
            ' master.
            ohse = ohse1.selectHouseByHseLading(ohse1.billoflading)
            Dim omss As New OceanMaster
            omss = ohse.oceanmaster
            omid = omss.oceanmasterid
            Dim clInv1 As New clientinvoice
            Dim c As New LansaVex.client(ohse1.consignee.clientid, ohse1.consignee.name)
            clInv1.client = c
            clInv1.norrarix = ohse1
            clInv1.user = auser
            ' ClientID becomes the consignee's id, so later balance lookups and saves use the
            ' consignee, not the client passed to the constructor.
            ClientID = c.clientid
            lblClientBalance.Text = c.selectClientACBalance(CurrencyId)
            pnlBalance.Visible = True

            ' If an invoice already exists, this one is a supplementary one, so the clear-all box
            ' is forced on and locked.
            If clInv1.checkinvoice_exist.Count > 0 Then
                MsgBox("There is an invoice for this customer,this is a supplementary invoice (Debit Note).", MsgBoxStyle.Information, "Invoice Exists")
                chkbxClearAll.Checked = True
                chkbxClearAll.Enabled = False
            Else
                chkbxClearAll.Checked = False
                chkbxClearAll.Enabled = True
            End If

            ' When addclientinvoice returns Nothing, InvoiceID and flagSelect keep their old
            ' values and btnAdd stays as it was.
            clInv1 = clInv1.addclientinvoice(False)
            If clInv1 Is Nothing Then
                Return
            Else
                InvoiceID = clInv1.clientinvoiceid
                txtInvoiceNumber.Text = clInv1.invoicenumber
                Me.Text = "Client Billing - [ " & ohse1.consignee.name & " ]"
            End If
            flagSelect = True
            btnAdd.Enabled = True
            btnAdd.Focus()
            btnExit.Text = "&Cancel Invoice"
            Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Overload that takes the house, client id and name directly, with no house lookup. It also
    ''' checks the client's withholding tax.
    ''' </summary>
    Private Sub selectClient(ByVal ohID As Integer, ByVal clID As Integer, ByVal clName As String)
        Try
            Dim clInv As New clientinvoice
            Dim vcl As New client(clID)
            clInv.client = vcl
            clInv.norrarix = New norrarix(ohID)
            clInv.user = auser
            ClientID = clID
            lblClientBalance.Text = vcl.selectClientACBalance(CurrencyId)
            pnlBalance.Visible = True
            Dim withht As Integer = vcl.SelectWithholdingTaxClient()
            ' A positive withholding result leaves chkbxWHT1 as it is; zero or less clears it.
            If withht > 0 Then
            Else
                chkbxWHT1.Checked = False
            End If
            If clInv.checkinvoice_exist.Count > 0 Then
                MsgBox("There is an invoice for this customer,this is a supplementary invoice (Debit Note).", MsgBoxStyle.Information, "Invoice Exists")
                chkbxClearAll.Checked = True
                chkbxClearAll.Enabled = False
            Else
                chkbxClearAll.Checked = False
                chkbxClearAll.Enabled = True
            End If

            clInv = clInv.addclientinvoice(False)
            If clInv Is Nothing Then
                Return
            Else
                InvoiceID = clInv.clientinvoiceid
                txtInvoiceNumber.Text = clInv.invoicenumber
                Me.Text = "Client Billing - [ " & clName & " ]"
            End If
            flagSelect = True
            btnAdd.Enabled = True
            btnAdd.Focus()
            btnExit.Text = "&Cancel Invoice"
            Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Creates the credit note record against InvoiceID, the current house, the client and the
    ''' current user. It relies on hseBL1 and InvoiceID having been set by selectClient.
    ''' </summary>
    Private Sub FirstInvoiceSave()
        Try
            Dim total As New Decimal
            total = 0

            Dim ohse1 As New norrarix(OceanhseID, New client(ClientID, clName), "", Nothing, HBL)
            ' Looks up the house by hseBL1, the bill of lading stored during selection, not by
            ' HBL.
            ohse = ohse1.selectHouseByHseLading(hseBL1)

            Dim omss As New OceanMaster
            omss = ohse.oceanmaster
            omid = omss.oceanmasterid

            Dim cninv1 As New creditnote(0, New clientinvoice(InvoiceID), 0, _
                                           New norrarix(OceanhseID), New client(ClientID), New User(ModMain.myuserid))
            Dim c As New client(ClientID)
            pnlBalance.Visible = True
            Dim withht As Integer = c.SelectWithholdingTaxClient()

            cninv1 = cninv1.addclientinvoice


            If cninv1 Is Nothing Then
                Return
            Else
                ' btnFinalOK_Click later reads CreditNoteID and passes it back into the save.
                CreditNoteID = cninv1.CreditNoteId
                txtInvoiceNumber.Text = cninv1.invoicenumber
                Me.Text = "Client Credit Note - [ " & ohse1.consignee.name & " ]"
            End If
            flagSelect = True
            btnAdd.Focus()

            ' The new caption tells btnExit that a credit note, not an invoice, is open.
            btnExit.Text = "&Cancel Credit Note"
            Cursor.Current = Cursors.Default

        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnCharges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCharges.Click
        Try
            Dim ch As New UIAddcharges
            ch.ShowDialog()
            ' Reloads the charges after the dialog closes so that charges added there show in the
            ' list.
            loadchargesCurrency()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cboChargeDescription_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboChargeDescription.Click
        Try
            loadchargesCurrency()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub lnkSetBalance_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frmSetBalane As New AddClients(ClientID)
        frmSetBalane.ShowDialog()
    End Sub
    Private Sub frmClientInvoice_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Try
            ' A pending tAmount is reset to zero before the click, so activating the form again
            ' does not add the same charge twice.
            If tAmount > 0 Then
                txtAmount.Text = tAmount
                tAmount = 0.0
                Call btnAdd.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub lnkNewBLDetail_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As New NewEntry
        frm.ShowDialog()
    End Sub
    Private Sub cboChargeDescription_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboChargeDescription.KeyUp
        If cboChargeDescription.Text.Length > 0 Then
            If e.KeyCode = Keys.Enter Then
                txtAmount.Focus()
            End If
        End If
    End Sub
    Private Sub btnNewBL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim nv As New NewEntry
        nv.ShowDialog()
    End Sub
    Private Sub cboTaxTable_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTaxTable.SelectedIndexChanged
        Try
            ' If the selected item is not a taxtable, the cast throws and taxTableID keeps its old
            ' value.
            taxTableID = CType(cboTaxTable.SelectedItem, taxtable).taxTableID
        Catch ex As Exception
        End Try
    End Sub
    Private Sub cboCarNumber_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCarNumber.SelectionChangeCommitted
        ' SelectionChangeCommitted fires only when the user makes a choice, not when code sets the
        ' selection.
        carNum = cboCarNumber.Text
    End Sub
    Private Sub txtDetails_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDetails.KeyUp
        If e.KeyCode = Keys.Enter Then
            txtAmount.Focus()
        End If
    End Sub
    Private Sub lnkAddDeposit_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim d As New AcceptPayment(ClientID, clName, OceanhseID, "Invoice")
        d.ShowDialog()
    End Sub
    ''' <summary>
    ''' Render calls this once for each page stream it needs. Each call adds a new MemoryStream to
    ''' m_streams, so list order follows page order, and the name, encoding and seek arguments are
    ''' not used.
    ''' </summary>
    Private Function CreateStream(ByVal name As String, ByVal fileNameExtension As String, ByVal encoding As System.Text.Encoding, ByVal mimeType As String, ByVal willSeek As Boolean) As System.IO.Stream
        Dim strm As New MemoryStream()
        m_streams.Add(strm)
        Return strm
    End Function
    Private Sub Export(ByVal report As LocalReport)
        Try
            ' Asks the renderer for EMF output on an A4 page, 21 by 29.7 cm, with no right margin.
            Dim deviceInfo As String = "<DeviceInfo>" & "<OutputFormat>EMF</OutputFormat>" & "<PageWidth>21cm</PageWidth>" & "<PageHeight>29.7cm</PageHeight>" & "<MarginTop>1cm</MarginTop>" & "<MarginLeft>1.5cm</MarginLeft>" & "<MarginRight>0cm</MarginRight>" & "<MarginBottom>1cm</MarginBottom>" & "</DeviceInfo>"
            Dim warnings() As Warning = Nothing
            ' A new list drops any pages from an earlier export before rendering starts.
            m_streams = New List(Of Stream)()
            Try
                report.Render("Image", deviceInfo, AddressOf CreateStream, warnings)
            Catch e As Exception
                ' Only the inner exceptions are shown, one message box each, from the outermost
                ' inward. The outer exception's own message is not shown.
                Dim inner As Exception = e.InnerException
                Do While inner IsNot Nothing
                    MsgBox(inner.Message)
                    inner = inner.InnerException
                Loop
            End Try
            ' Each stream is rewound to position 0 because the writer leaves it at the end, and
            ' Metafile must read from the start.
            For Each stream As Stream In m_streams
                stream.Position = 0
            Next
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Draws the page at m_currentPageIndex as a metafile over the whole page. Nothing here resets
    ''' the index, so a new print run must start it at zero.
    ''' </summary>
    Private Sub PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Try
            Dim pageImage As New Metafile(m_streams(m_currentPageIndex))
            ' The printer's hard margins are subtracted so that the image lines up with the
            ' physical page edge. For example, with HardMarginX 12 the rectangle starts at x =
            ' -12.
            Dim adjustedRect As New Rectangle(ev.PageBounds.Left - CInt(ev.PageSettings.HardMarginX), ev.PageBounds.Top - CInt(ev.PageSettings.HardMarginY), ev.PageBounds.Width, ev.PageBounds.Height)
            ev.Graphics.FillRectangle(Brushes.White, adjustedRect)
            ev.Graphics.DrawImage(pageImage, adjustedRect)
            m_currentPageIndex += 1
            ' With three streams, the index reaches 3 after the third page, which equals Count, so
            ' printing stops.
            ev.HasMorePages = (m_currentPageIndex < m_streams.Count)
        Catch ex As Exception

        End Try
    End Sub

End Class
