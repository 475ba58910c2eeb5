' Covers the house bill of lading side of the client invoice form: finding a house bill, opening a
' draft invoice for its consignee, and entering charge lines into lvResults. When the typed text
' matches exactly one house bill, cboHseBL_KeyUp creates the invoice header and enables btnAdd.
' btnAdd_Click then moves through its caption states and calls addInvoiceDetails or updatedetail.
' Both compute levy, then tax, write a 14-column row and rebuild the totals through
' calc_total_amounttax. Form-level fields such as ClientID, OceanhseID, expAmount, totLevy, tottax
' and whtax carry values between these handlers, so the levy and tax calculations must run before
' a row is written.
Imports System.Drawing.Drawing2D
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient
Imports ComponentFactory.Krypton.Toolkit
Imports ObjectListView.Implementation
Imports ObjectListView

Imports LansaVex
Imports System.Text


Imports Spire.Barcode
Imports Microsoft.Reporting.WinForms
Imports MimeKit
Imports MailKit
Imports MailKit.Net.Smtp

Partial Public Class frmClientInvoice
    Inherits Form

    ''' <summary>
    ''' Fills cboHseBL with every house bill under the master bill id omid. Each loop pass
    ''' overwrites omid, the labels, HBL and _hseid, so the form ends up showing the last house bill
    ''' returned.
    ''' </summary>
    Private Sub selectBillLadingMBLByID()
        Try
            Cursor.Current = Cursors.WaitCursor
            cboHseBL.DataSource = Nothing
            cboHseBL.Items.Clear()


            Dim newhouse As New norrarix
            Dim olist = newhouse.selectClientBillMBLID(omid)
            ' An empty or missing result leaves the combo cleared and the labels unchanged.
            If olist Is Nothing OrElse olist.Count = 0 Then Exit Sub

            PictureBox1.Visible = True

            If olist.Count >= 1 Then
                For Each hse As norrarix In olist
                    cboHseBL.Items.Add(hse)
                    omid = hse.oceanmaster.oceanmasterid
                    lblContainers.Text = hse.oceanmaster.ContainerMix
                    lblDescription.Text = hse.notes
                    HBL = hse.billoflading
                    _hseid = hse.norrarixid
                    txtMasterBillofLading.Text = hse.oceanmaster.billoflading
                    lblClientname.Text = hse.consignee.name
                Next
                cboHseBL.DisplayMember = "housecombo"
                cboHseBL.ValueMember = "norrarixid"
            Else
                cboHseBL.DataSource = Nothing
                cboHseBL.DataSource = olist
                cboHseBL.DisplayMember = "housecombo"
                cboHseBL.ValueMember = "norrarixid"
            End If

            lnkUpdateBL.Enabled = True
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox(ex.Message, vbExclamation, "House Bills")
        End Try
    End Sub

    ''' <summary>
    ''' Puts an ErrorProvider marker on each of the three required inputs that is still empty and
    ''' clears the marker on those that are filled.
    ''' </summary>
    Private Sub myerrors()
        If CType(cboHseBL, ComboBox).Text = "" Then
            Me.ErrorProvider1.SetError(cboHseBL, "Please select House Bill of lading")
        Else
            Me.ErrorProvider1.SetError(cboHseBL, "")
        End If

        If CType(cboChargeDescription, ComboBox).Text = "" Then
            Me.ErrorProvider1.SetError(cboChargeDescription, "Please select a charge")
        Else
            Me.ErrorProvider1.SetError(cboChargeDescription, "")
        End If

        If CType(txtAmount, TextBox).Text = "" Then
            Me.ErrorProvider1.SetError(txtAmount, "Please enter amount")
        Else
            Me.ErrorProvider1.SetError(txtAmount, "")
        End If
    End Sub

    ''' <summary>
    ''' Searches house bills only once more than four characters are typed, so five or more. It goes
    ''' on only when exactly one bill matches, which keeps a partial match from opening an invoice.
    ''' </summary>
    Private Sub cboHseBL_KeyUp(sender As Object, e As KeyEventArgs) Handles cboHseBL.KeyUp
        Try
            Dim strQuery As String = ""
            If CType(cboHseBL, ComboBox).Text.Length > 4 Then
                Dim newhouse As New norrarix
                Dim olist = newhouse.searchnorrarixBoL(CType(cboHseBL, ComboBox).Text)

                If olist IsNot Nothing AndAlso olist.Count = 1 Then
                    Cursor.Current = Cursors.WaitCursor

                    For Each hse As norrarix In olist
                        cboHseBL.Items.Add(hse)
                        OceanhseID = hse.norrarixid
                        _hseid = hse.norrarixid
                        HBL = hse.billoflading
                        ' The display text is the bill number, two spaces and the consignee in
                        ' brackets, e.g. "BL123  ( Acme )".
                        cboHseBL.Text = hse.billoflading & "  ( " & hse.consignee.name & " )"
                        newhouse = hse
                        lblContainerNo.Text = newhouse.oceanmaster.containernumber
                    Next
                    cboHseBL.DisplayMember = "housecombo"
                    cboHseBL.ValueMember = "norrarixid"
                    ' Builds the invoice header in memory from the matched consignee, the house
                    ' bill and the current user before it is saved below.
                    Dim co As New clientinvoice

                    Dim cl As New client(newhouse.consignee.clientid, newhouse.consignee.name)
                    co.client = cl
                    co.norrarix = newhouse

                    Dim whtx As Integer
                    co.user = auser
                    ClientID = cl.clientid
                    ClientID = cl.clientid

                    ' A positive value from the withholding tax lookup ticks chkbxWHT1; zero or
                    ' less clears it.
                    whtx = cl.SelectWithholdingTaxClient

                    clientBalance = cl.selectClientACBalance(CurrencyId)
                    ' A negative balance is wrapped in brackets and keeps its sign, so -50 shows
                    ' as "( -50 )".
                    If clientBalance >= 0 Then
                        lblClientBalance.Text = clientBalance
                    ElseIf clientBalance < 0 Then
                        lblClientBalance.Text = "( " & clientBalance & " )"
                    End If
                    pnlBalance.Visible = True

                    If whtx > 0 Then
                        chkbxWHT1.Checked = True
                    Else
                        chkbxWHT1.Checked = False
                    End If

                    ' An earlier invoice for this customer forces the supplementary flag on and
                    ' locks it. Nothing means the lookup failed and has shown its own message.
                    Dim priorInvoices As ArrayList = co.checkinvoice_exist
                    If priorInvoices Is Nothing Then
                        Cursor.Current = Cursors.Default
                        Exit Sub
                    End If
                    If priorInvoices.Count > 0 Then
                        MsgBox("There is an invoice for this customer,this is a supplementary invoice.", vbInformation, "Invoice Exists")
                        chkbxSupplementary.Checked = True
                        chkbxSupplementary.Enabled = False
                    Else
                        chkbxSupplementary.Checked = False
                        chkbxSupplementary.Enabled = True
                    End If

                    ' Saves the header as a new invoice. Only a non-Nothing result stores
                    ' InvoiceID, shows the invoice number and enables charge entry, and the exit
                    ' button then becomes a cancel-invoice action.
                    co = co.addclientinvoice(False)
                    If Not co Is Nothing Then
                        InvoiceID = co.clientinvoiceid
                        txtInvoiceNumber.Text = co.invoicenumber
                        Me.Text = "Client Billing - [ " & newhouse.consignee.name & " ]"
                        'load charges
                        btnAdd.Enabled = True
                        estimate()
                        btnAdd.Enabled = True

                        btnExit.Text = "&Cancel Invoice"
                        Cursor.Current = Cursors.Default
                    End If

                End If

            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox(ex.Message, vbExclamation, "Client Invoice")
        End Try
    End Sub
    ''' <summary>
    ''' Assembles an invoice object from the stored house bill id, client id and user.
    ''' </summary>
    Public Sub firstSave()
        Dim co As New clientinvoice
        Dim newhouse As New norrarix(OceanhseID)
        Dim cl As New client(ClientID)
        co.client = cl
        co.norrarix = newhouse
        co.user = auser


    End Sub
    ''' <summary>
    ''' Shows the first value returned for this client and house bill as the balance, or 0 when the
    ''' list is empty.
    ''' </summary>
    Private Sub loadclientcredits()
        Try
            Dim newclient As New client
            Dim olist = newclient.selectclientcredits(ClientID, OceanhseID)
            If olist.Count = 0 Then
                lblClientBalance.Text = 0
            Else
                lblClientBalance.Text = olist(0)
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Client Balance")
        End Try
    End Sub
    ''' <summary>
    ''' Works as a state machine driven by the button caption: Add opens entry and becomes Save,
    ''' Edit opens entry and becomes Update, and Save or Update writes the row and returns to Add.
    ''' The captions must match the Case strings exactly, ampersand included.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click

        Dim myaction As String
        myaction = btnAdd.Text
        Select Case myaction
            Case "&Add"
                CType(cboCarNumber, ComboBox).Text = ""
                pnlCarNumber.Visible = False
                pnlCharges1.Enabled = True
                btnAdd.Text = "&Save"
                cboChargeDescription.Focus()
                btnDelete.Text = "&Cancel"
                btnDelete.Enabled = True
                lvResults.Enabled = False
                ' While a line is being entered, the list, ETA picker and supplementary flag are
                ' locked so that the row being edited and the invoice type cannot change
                ' underneath it.
                dtpETA.Enabled = False
                chkbxSupplementary.Enabled = False
                first_save = False
                chkbxIncl.Checked = False
                txtDetails.Text = ""
                cboChargeDescription.Text = ""

            Case "&Edit"
                pnlCharges1.Enabled = True
                btnAdd.Text = "&Update"
                txtAmount.Focus()
                btnDelete.Text = "&Cancel"
                lvResults.Enabled = False
                dtpETA.Enabled = False

            Case "&Update"
                updatedetail()
                btnAdd.Text = "&Add"
                lvResults.Enabled = True
                CType(txtAmount, TextBox).Text = ""
                pnlCharges1.Enabled = False

            Case "&Save"
                If CType(txtAmount, TextBox).Text = "" Or CType(cboChargeDescription, ComboBox).Text = "" Then
                    MsgBox("Please enter charge amount", vbOKOnly, "Charge Amount")
                Else
                    ' addInvoiceDetails catches its own errors and shows a message. An unchanged
                    ' row count is the only sign it failed, and in that case the form stays in
                    ' Save mode so the user can correct the input.
                    Dim before As Integer = lvResults.Items.Count
                    addInvoiceDetails()
                    If lvResults.Items.Count = before Then Exit Sub
                    ' whtax is the running withholding tax total that addInvoiceDetails has built
                    ' up.
                    lblWHT1.Text = whtax
                    pnlCharges1.Enabled = False
                    txtDetails.Text = ""
                    btnAdd.Text = "&Add"
                    lvResults.Enabled = True
                    CType(txtAmount, TextBox).Text = ""
                    btnFinalOK.Enabled = True
                End If
        End Select
    End Sub


    ''' <summary>
    ''' Recomputes the invoice totals from scratch by summing the amount, levy and tax columns of
    ''' every row, converting the cell text implicitly to Decimal. Rows of 100/2/16.32 and 50/1/8.16
    ''' give an amount of 150, a levy of 3, tax of 24.48 and a total of 177.48.
    ''' </summary>
    Private Sub calc_total_amounttax()
        Dim amnt As Decimal = 0
        Dim tax As Decimal = 0
        Dim levy As Decimal = 0
        Dim count As Integer = 1


        For Each item As ListViewItem In lvResults.Items
            amnt += item.SubItems(1).Text
            levy += item.SubItems(2).Text
            tax += item.SubItems(3).Text
        Next
        txtInvoiceamount.Text = amnt
        txtInvoiceTax.Text = tax
        txtLevy.Text = levy
        txtTotalInvoiceAmount.Text = (amnt + tax + levy)
    End Sub

    ''' <summary>
    ''' Rewrites an existing charge row with recalculated amounts. The row built first is only a
    ''' template; ItemExist or CurrentItem replaces lvi with the matching list row, and that row is
    ''' then edited in place. When neither finds a row, nothing in the list changes apart from the
    ''' totals.
    ''' </summary>
    Private Sub updatedetail()
        Dim lvi As ListViewItem
        lvi = New ListViewItem(CType(cboChargeDescription, ComboBox).Text)
        With lvi.SubItems
            If chkbxIncl.Checked = False Then
                expAmount = CType(txtAmount, TextBox).Text


            End If
            .Add(expAmount)
            .Add(totLevy)
            .Add(tottax)
            .Add(System.Convert.ToDouble(expAmount + tottax) + totLevy)
            .Add(ClientID)
            .Add(OceanhseID)
            .Add(lblChargeId.Text)
            .Add(chargetype)
            .Add(taxTableID)
            .Add(txtDetails.Text) 'particulars
            ' Withholding tax applies only to charges of type "c". The running whtax drops the old
            ' amount's share and adds the new one, so with oldAmt 1000, a new amount of 1200 and a
            ' rate of 0.06 it changes by -60 + 72 = +12.
            If chkbxWHT1.Checked = True And chargetype = "c" Then
                whtax = whtax - oldAmt * whtaxPercent
                .Add(expAmount * whtaxPercent)
                whtax = whtax + (expAmount * whtaxPercent)

                Dim cl As New client(ClientID)
                cl.InsertWithholdingTaxClient()
            Else
                .Add(0)
            End If
            .Add(invdetailID)
            .Add(1)

        End With

        ' A row for the same charge id as lblChargeId is updated with the description kept.
        ' Otherwise the row for OldChargeID is looked up, because the user picked a different
        ' charge, and its description is rewritten as well.
        If ItemExist(lvi) Then
            If chkbxIncl.Checked = True Then
                ' For tax-inclusive entry, the typed figure is first turned into
                ' TotalInclusiveAmount, and levy and tax are then worked out on that base.
                calc_Inclusive_Amt(CDec(CType(txtAmount, TextBox).Text))
                inc_calc_Levy(TotalInclusiveAmount)
                inc_calc_tax(CDec(TotalInclusiveAmount + totLevy))
            Else
                calc_Levy(CDec(CType(txtAmount, TextBox).Text))
                calc_tax(CDec(CDec(CType(txtAmount, TextBox).Text) + totLevy))
            End If

            If chkbxIncl.Checked = False Then
                expAmount = CType(txtAmount, TextBox).Text
            Else
                expAmount = Math.Round(TotalInclusiveAmount, 2)
            End If
            ' Columns 1 to 4 are amount, levy, tax and line total; 7 is the charge id, 9 the tax
            ' table id, 10 the particulars, 11 the withholding tax and 12 the detail id. Column 13
            ' is set to 1 on rows that have been edited.
            lvi.SubItems(1).Text = expAmount
            lvi.SubItems(2).Text = totLevy
            lvi.SubItems(4).Text = System.Convert.ToDouble(expAmount + tottax) + totLevy
            lvi.SubItems(3).Text = tottax
            lvi.SubItems(7).Text = lblChargeId.Text
            lvi.SubItems(9).Text = taxTableID
            lvi.SubItems(10).Text = txtDetails.Text
            lvi.SubItems(11).Text = If(chkbxWHT1.Checked = True And chargetype = "c", expAmount * whtaxPercent, 0)
            lvi.SubItems(12).Text = invdetailID
            lvi.SubItems(13).Text = 1

        Else
            If CurrentItem(lvi) Then
                If chkbxIncl.Checked Then
                    calc_Inclusive_Amt(CDec(CType(txtAmount, TextBox).Text))
                    calc_Levy(TotalInclusiveAmount)
                    calc_tax(CDec(TotalInclusiveAmount + totLevy))
                Else
                    calc_Levy(CDec(CType(txtAmount, TextBox).Text))
                    calc_tax(CDec(CDec(CType(txtAmount, TextBox).Text) + totLevy))
                End If
                If chkbxIncl.Checked = False Then
                    expAmount = CType(txtAmount, TextBox).Text
                Else
                    expAmount = Math.Round(TotalInclusiveAmount, 2)
                End If
                lvi.SubItems(0).Text = CType(cboChargeDescription, ComboBox).Text
                lvi.SubItems(1).Text = expAmount
                lvi.SubItems(2).Text = totLevy
                lvi.SubItems(4).Text = System.Convert.ToDouble(expAmount + tottax) + totLevy
                lvi.SubItems(3).Text = tottax
                lvi.SubItems(7).Text = lblChargeId.Text
                lvi.SubItems(9).Text = taxTableID
                lvi.SubItems(10).Text = txtDetails.Text
                lvi.SubItems(11).Text = If(chkbxWHT1.Checked = True And chargetype = "c", expAmount * whtaxPercent, 0)
                lvi.SubItems(12).Text = invdetailID
                lvi.SubItems(13).Text = 1
            End If
        End If

        calc_total_amounttax()
    End Sub

    ''' <summary>
    ''' Adds a new charge row. Levy is computed before tax because the tax base is the amount plus
    ''' totLevy, so reversing the order would tax a stale levy. Any exception shows a message and no
    ''' row is added.
    ''' </summary>
    Private Sub addInvoiceDetails()

        Try

            ' With tax-inclusive entry, the typed amount is turned into a net amount and rounded
            ' to 2 places before it is stored. Otherwise the typed amount is used as it is.
            If chkbxIncl.Checked = True Then
                calc_Inclusive_Amt(CDec(CType(txtAmount, TextBox).Text))
                calc_Levy(TotalInclusiveAmount)
                calc_tax(CDec(TotalInclusiveAmount + totLevy))
            Else
                calc_Levy(CDec(CType(txtAmount, TextBox).Text))
                calc_tax(CDec(CDec(CType(txtAmount, TextBox).Text) + totLevy))
            End If

            Dim lvi As ListViewItem
            lvi = New ListViewItem(CType(cboChargeDescription, ComboBox).Text)
            With lvi.SubItems


                If chkbxIncl.Checked = False Then
                    expAmount = CType(txtAmount, TextBox).Text
                Else
                    expAmount = Math.Round(TotalInclusiveAmount, 2)
                End If
                .Add(expAmount)
                .Add(totLevy)
                .Add(tottax)
                ' Line total is amount + tax + levy, the same sum calc_total_amounttax uses for
                ' the invoice total.
                .Add(expAmount + tottax + CDec(totLevy))
                .Add(ClientID)
                .Add(OceanhseID)
                .Add(lblChargeId.Text)
                .Add(chargetype)
                .Add(taxTableID)
                .Add(txtDetails.Text) 'particulars

                ' Only charges of type "c" with withholding ticked record amount × whtaxPercent.
                ' That amount is added to the running whtax, and the client is flagged for
                ' withholding tax.
                If chkbxWHT1.Checked = True And chargetype = "c" Then
                    .Add(expAmount * whtaxPercent)
                    whtax = whtax + (expAmount * whtaxPercent)

                    Dim cl As New client(ClientID)
                    cl.InsertWithholdingTaxClient()

                Else
                    .Add(0)
                End If

                ' Column 12 is 0 for a row not yet saved and column 13 is 0, which tells new rows
                ' apart from edited ones.
                .Add(0)
                .Add(0)

            End With

            lvResults.Items.Add(lvi)
            calc_total_amounttax()
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Charge Amount")
        End Try
    End Sub

    ''' <summary>
    ''' Finds the first list row whose column 7 matches the charge id in lblChargeId. Because lstT
    ''' is ByRef, the caller's variable is replaced with that row so it can be edited in place.
    ''' </summary>
    Private Function ItemExist(ByRef lstT As ListViewItem) As Boolean
        Dim lstIt As ListViewItem
        For Each lstIt In lvResults.Items
            If lstIt.SubItems(7).Text = lblChargeId.Text Then
                lstT = lstIt
                Return True
            End If
        Next

        Return False
    End Function
    ''' <summary>
    ''' Same lookup as ItemExist but keyed on OldChargeID. This lets a row be found after the user
    ''' has switched it to a different charge.
    ''' </summary>
    Private Function CurrentItem(ByRef lstT As ListViewItem) As Boolean
        Dim lstIt As ListViewItem
        For Each lstIt In lvResults.Items
            If lstIt.SubItems(7).Text = OldChargeID Then
                lstT = lstIt
                Return True
            End If
        Next

        Return False
    End Function
End Class
