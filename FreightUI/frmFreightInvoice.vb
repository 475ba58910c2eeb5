' Builds a freight invoice for one house bill of lading. The user finds houses by ETA date, ETA
' period, container number or a typed bill number, and the matches fill cboHseBL. Choosing or
' uniquely matching a house writes its house, client and master ids into hidden labels.
' loadfreight, noOfhouses and btnFinalOK read those ids back. A house that has freight gets an
' invoice record at once through addfreightinvoice. btnFinalOK later edits that record with the
' amount and notes, and the Cancel Invoice caption on btnExit deletes it, so that caption also
' marks whether an invoice is open.
Imports LansaVex

Public Class frmFreightInvoice


    ''' <summary>
    ''' The user built from myuserid is attached to every invoice this form creates. The meaning of
    ''' the positional flags is set by User's constructor.
    ''' </summary>
    Dim auser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)

    Dim tottax As Decimal = 0
    Dim first_save As Boolean = True
    ''' <summary>
    ''' Holds lblForeignCurrency's designer caption, captured on the first loadfreight call. Every
    ''' later load appends the symbol to this saved text, so choosing two houses gives "Caption ( S
    ''' ): " again rather than "Caption ( S ): ( S ): ".
    ''' </summary>
    Dim foreignCurrencyCaption As String = Nothing

    Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Reopens an invoice that already exists, with the house locked. btnFinalOK stays disabled
    ''' until txtAmount changes. The "Clo&amp;se" caption makes btnExit_Click close the form instead
    ''' of deleting the invoice.
    ''' </summary>
    Public Sub New(ByVal hseid As Integer, hseBL As String, invid As Integer, pclient As String, invdate As Date, pinvoice As String, clid As Integer)
        InitializeComponent()
        lblOceanhseId.Text = hseid
        lblInvoiceID.Text = invid
        lblClientId.Text = clid
        cboHseBL.Text = hseBL
        txtInvoiceNumber.Text = pinvoice
        dtpInvoiceDate.Value = invdate
        btnFinalOK.Enabled = False
        cboHseBL.Enabled = False
        btnExit.Text = "Clo&se"

    End Sub
    ''' <summary>
    ''' btnExit's caption is the mode switch. It reads "&amp;Cancel Invoice" only after a house
    ''' selection has created an invoice, and any other caption simply closes the form.
    ''' </summary>
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click

        If btnExit.Text = "&Cancel Invoice" Then
            ' Only the id taken from lblInvoiceID matters for the delete; the other arguments are
            ' zeros and empties.
            Dim ainvoice As New freightinvoice(lblInvoiceID.Text, 0.0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0.0, 0.0, "", 0.0, Nothing, 0.0, 0.0)
            ' Any result other than 1 leaves the form unchanged. A result of 1 returns the form to
            ' house-selection state with the charges panel locked.
            If ainvoice.deletefreightinvoice() = 1 Then
                cboHseBL.Enabled = True
                btnExit.Text = "E&xit"
                txtInvoiceNumber.Text = ""
                pnlCharges.Enabled = False
                chkbxSupplementary.Checked = False
                chkbxSupplementary.Enabled = True
            End If
        Else
            Me.Close()
        End If


    End Sub

    ''' <summary>
    ''' The designer sets the caption after ControlBox = False; Mono had sized the window for no caption and keeps that
    ''' size, so the caption covered the bottom strip. The client size is set again once the caption exists.
    ''' </summary>
    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)
        ' The check limits this to the designer's assignment inside InitializeComponent. The later
        ' caption changes in the selection handlers happen after the handle exists, so they skip
        ' the resize.
        If Not IsHandleCreated Then Me.ClientSize = Me.ClientSize
    End Sub

    ''' <summary>
    ''' Load runs once, so appending to these captions does not stack. If the currency lookup
    ''' throws, the designer captions stay as they are.
    ''' </summary>
    Private Sub freightinvoice_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            'Get currency name 
            'set the app label
            Dim curr As New currency(0, "")
            ' A blank currency object is used only to run the lookup. For example, a caption
            ' "Invoice" with currency name "ABC" becomes "Invoice ( ABC ):".
            curr = curr.selectcurrency()
            lblFreightLocalCur.Text = lblFreightLocalCur.Text + " ( " + curr.currencyname + " ):"
            lblMarginLocalCurr.Text = lblMarginLocalCurr.Text + " ( " + curr.currencyname + " ):"
            lblTotalFreightLocal.Text = lblTotalFreightLocal.Text + " ( " + curr.currencyname + " ):"
            lblInvoice.Text = lblInvoice.Text + " ( " + curr.currencyname + " ):"
            lblTotalPaid.Text = lblTotalPaid.Text + " ( " + curr.currencyname + " ):"
            lblCurr1.Text = curr.currencyname


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Choosing a day in the ETA calendar replaces the house list with the houses for that day.
    ''' </summary>
    Private Sub dtpETA_CloseUp(sender As Object, e As EventArgs) Handles dtpETA.CloseUp
        selectBillLading()
    End Sub
    ''' <summary>
    ''' Clears the list first, so an earlier result disappears even when the new query finds
    ''' nothing. Exceptions are swallowed and leave the list empty.
    ''' </summary>
    Private Sub selectBillLading()
        Dim myhse As norrarix
        Dim datemyhse As DateTime
        Dim myhsearray As ArrayList
        Try
            cboHseBL.Items.Clear()
            ' A placeholder house serves only to run the query; the same construction is repeated
            ' wherever a query-only norrarix is needed.
            myhse = New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

            ' .Date drops the time part, so the query receives midnight of the chosen day.
            datemyhse = dtpETA.Value.Date
            myhsearray = myhse.selectETABillLading(datemyhse)
            If myhsearray.Count = 0 Then
                MsgBox("No House found for this ETA", MsgBoxStyle.Information, "")
            Else
                PictureBox1.Visible = True

                For Each anhse As norrarix In myhsearray
                    cboHseBL.Items.Add(anhse)
                Next

                ' Items are whole norrarix objects. The list shows their housecombo property, and
                ' the SelectionChangeCommitted handler reads the selected object itself.
                cboHseBL.DisplayMember = "housecombo"
                cboHseBL.ValueMember = "norrarixid"
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Same flow as selectBillLading but over the dtpFrom to dtpTo range, so cboDate must set both
    ''' pickers before calling it.
    ''' </summary>
    Private Sub selectBillLadingbyETAPeriod()
        Dim myhse As norrarix
        Dim myhsearray As ArrayList
        Try

            cboHseBL.Items.Clear()
            myhse = New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

            myhsearray = myhse.selectETAPeriodFreightBOL(dtpFrom.Value.Date, dtpTo.Value.Date)
            If myhsearray.Count = 0 Then
                MsgBox("No House found for this Period", MsgBoxStyle.Information, "")
            Else
                PictureBox1.Visible = True

                For Each anhse As norrarix In myhsearray
                    cboHseBL.Items.Add(anhse)
                Next

                cboHseBL.DisplayMember = "housecombo"
                cboHseBL.ValueMember = "norrarixid"
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Unlike the ETA searches, this one shows a wait cursor, returns silently when no match is
    ''' found, and reports exceptions in a message. The cursor is reset on each of these exits.
    ''' </summary>
    Private Sub selectBillLadingContainer()
        Dim myhse As norrarix
        Dim bContainer As String
        Dim myhsearray As ArrayList
        Try
            Me.Cursor = Cursors.WaitCursor
            cboHseBL.Items.Clear()
            myhse = New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)

            ' Spaces typed around the container number are trimmed before the search.
            bContainer = txtContainerNumber.Text.Trim
            myhsearray = myhse.selectClientBillContainer(bContainer)
            If myhsearray Is Nothing OrElse myhsearray.Count = 0 Then
                Me.Cursor = Cursors.Default
                Exit Sub
            Else
                PictureBox1.Visible = True

                For Each anhse As norrarix In myhsearray
                    cboHseBL.Items.Add(anhse)
                Next

                cboHseBL.DisplayMember = "housecombo"
                cboHseBL.ValueMember = "norrarixid"
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Container Search")

        End Try
    End Sub
    ''' <summary>
    ''' Sets an error mark on the house list and the amount box when they are empty. Passing an
    ''' empty message clears a mark that was set earlier.
    ''' </summary>
    Private Sub myerrors()
        If cboHseBL.Text = "" Then
            ErrorProvider1.SetError(cboHseBL, "Please select House Bill of lading")
        Else
            ErrorProvider1.SetError(cboHseBL, "")
        End If
        If txtAmount.Text = "" Then
            ErrorProvider1.SetError(txtAmount, "Please enter amount")
        Else
            ErrorProvider1.SetError(txtAmount, "")
        End If
    End Sub

    ''' <summary>
    ''' Typing a bill number searches on every key release once the text is long enough. Only a
    ''' unique match goes on to the same steps as choosing from the list: fill the labels, load
    ''' freight, count houses, check for an earlier invoice, then create one.
    ''' </summary>
    Private Sub cboHseBL_KeyUp(sender As Object, e As KeyEventArgs) Handles cboHseBL.KeyUp
        Dim myhblstring As String = ""
        Dim myhse As norrarix
        Dim addHouseArray As ArrayList
        Dim anhse As norrarix
        Try
            Windows.Forms.Cursor.Current = Cursors.WaitCursor
            ' Searching starts at the fifth character, and each further key re-runs the query.
            If cboHseBL.Text.Length > 4 Then
                myhse = New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                ' The placeholder is replaced by the match inside the loop, so the invoice below
                ' is tied to the found house.
                anhse = New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
                addHouseArray = myhse.searchnorrarixBoL(cboHseBL.Text)
                ' With zero or several matches nothing changes and the user keeps typing.
                If addHouseArray.Count = 1 Then
                    For Each ahse As norrarix In addHouseArray
                        cboHseBL.Items.Add(ahse)
                        lblOceanhseId.Text = ahse.norrarixid
                        lblClientId.Text = ahse.consignee.clientid
                        ' Typed partial text is replaced with the full bill of lading of the
                        ' match.
                        cboHseBL.Text = ahse.billoflading
                        Dim amaster As New OceanMaster(0, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
                        ' The empty master built above is discarded; the house's own oceanmaster
                        ' supplies the container number and master id.
                        amaster = ahse.oceanmaster
                        lblContainerNo.Text = amaster.containernumber
                        lblMasterId.Text = amaster.oceanmasterid
                        anhse = ahse
                    Next
                    cboHseBL.DisplayMember = "housecombo"
                    cboHseBL.ValueMember = "Norrarixid"
                    ' A shipment without recorded freight stops here, before any invoice record is
                    ' created.
                    If loadfreight() = False Then
                        Exit Sub
                    End If
                    noOfhouses()
                    Dim invoice As New freightinvoice(0, 0.0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0.0, 0.0, "", 0.0, Nothing, 0.0, 0.0)
                    invoice.client = anhse.consignee
                    invoice.norrarix = anhse
                    invoice.user = auser
                    ' A non-empty result means this client was already invoiced for the house.
                    ' Answering Yes locks the supplementary box on. Answering No re-opens
                    ' selection and creates nothing.
                    If invoice.checkfreightinvoice_exist().Count > 0 Then
                        If (MsgBox("Client has been invoiced, do you want to create a supplementary invoice?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Supplementary Invoice") = MsgBoxResult.Yes) Then
                            chkbxSupplementary.Checked = True
                            chkbxSupplementary.Enabled = False
                        Else
                            chkbxSupplementary.Checked = False
                            chkbxSupplementary.Enabled = True
                            cboHseBL.Enabled = True
                            Exit Sub
                        End If
                    End If
                    ' The returned object carries the new id and invoice number. Nothing means the
                    ' form stays in selection state.
                    invoice = invoice.addfreightinvoice()
                    If invoice Is Nothing Then
                        Exit Sub
                    End If
                    lblInvoiceID.Text = invoice.freightinvoiceid
                    txtInvoiceNumber.Text = invoice.invoicenumber
                    Me.Text = "Client Billing - [ " + anhse.consignee.name + " ]"
                    cboHseBL.Enabled = False
                    pnlCharges.Enabled = True
                    ' From here cancelling deletes the invoice just created instead of closing the
                    ' form.
                    btnExit.Text = "&Cancel Invoice"
                End If
            End If
            Windows.Forms.Cursor.Current = Cursors.Default
        Catch ex As Exception

        End Try
    End Sub
    Public Sub firstSave()
        Dim freightinvoice As New freightinvoice(0, 0.0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0.0, 0.0, "", 0.0, Nothing, 0.0, 0.0)
        Dim ahouse As New norrarix(lblOceanhseId.Text, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
        Dim aclient As New client(lblClientId.Text, "", "", "", "", "", "", "", "", "", 0.0, 1, "", Nothing, "", 0.0, False, "", "", Nothing, 0.0)

        freightinvoice.client = aclient
        freightinvoice.norrarix = ahouse
        freightinvoice.user = auser
    End Sub

    ''' <summary>
    ''' Reads the freight records of the master in lblMasterId and shows the first one's figures. It
    ''' returns True when data is found and False with a message when none is. On an exception it
    ''' also returns False, because a Function that leaves through the empty Catch returns its
    ''' default value.
    ''' </summary>
    Private Function loadfreight() As Boolean
        Dim myfreightarray As ArrayList
        Try
            Dim afreight As New Freight(0, 0, Nothing, Nothing, 0, 0, 0, "", 0, Nothing, 0, 0, 0, 0, "", Nothing, Nothing, 0, 0, 0, 0, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, 0, 0, 0)
            myfreightarray = afreight.selectfreightbyMasterId(lblMasterId.Text)
            If myfreightarray.Count = 0 Then
                MsgBox("Freight not recorded for this shipment", MsgBoxStyle.Information, "Freight not recorded")
                Return False
            Else
                ' Only element 0 is used, even when the master has more than one freight record.
                lblFreight.Text = CType(myfreightarray(0), Freight).freight
                lblCovertedFreight.Text = CType(myfreightarray(0), Freight).convertedfreight
                If foreignCurrencyCaption Is Nothing Then
                    foreignCurrencyCaption = lblForeignCurrency.Text
                End If
                lblForeignCurrency.Text = foreignCurrencyCaption + " ( " + CType(myfreightarray(0), Freight).myfreightcurrency.currencysymbol + " ): "
                lblFreightMargin.Text = CType(myfreightarray(0), Freight).FreightCommission
                ' lblTotalFreight is the ceiling that txtAmount_TextChanged checks the entered
                ' amount against.
                lblTotalFreight.Text = CType(myfreightarray(0), Freight).LineFreight
                lblNoRaised.Text = CType(myfreightarray(0), Freight).noOfInvoicesRaised
                lblTotalInvoiceCharge.Text = CType(myfreightarray(0), Freight).totalInvoiceRaised
                Return True
            End If
        Catch ex As Exception
        End Try
    End Function
    ''' <summary>
    ''' Shows how many houses share the current master. It has no Try, so an exception reaches the
    ''' caller's Catch, and the caller then stops before creating an invoice.
    ''' </summary>
    Private Sub noOfhouses()
        Dim myhsearray As ArrayList
        Dim ahse As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
        myhsearray = ahse.selectHousebyMasterid(lblMasterId.Text)
        lblNoOfHouses.Text = myhsearray.Count
    End Sub


    Private Sub btnFinalOK_Click(sender As Object, e As EventArgs) Handles btnFinalOK.Click
        ' Label text is compared with 0 numerically. A house or client id of 0 stops the save
        ' before anything is built.
        If lblOceanhseId.Text = 0 Or lblClientId.Text = 0 Then
            MsgBox("Please select client to apply charges to", MsgBoxStyle.OkOnly, "House and Client")
            Exit Sub
        End If
        ' The house carries only the master id, wrapped in an OceanMaster, for the edit call to
        ' use.
        Dim tempocanhse As New norrarix(0, Nothing, "", New OceanMaster(lblMasterId.Text, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0.0, 0.0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), "", 0.0, 0.0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
        Dim freightinvoice As New freightinvoice(0, 0.0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0.0, 0.0, "", 0.0, Nothing, 0.0, 0.0)

        Try
            With freightinvoice
                .invoicedate = dtpInvoiceDate.Value
                .invoicenumber = txtInvoiceNumber.Text
                ' The text converts implicitly to the charge. "12.50" becomes 12.5, while text
                ' that cannot convert throws and is shown in the message below.
                .freightcharge = txtAmount.Text
                .notes = txtNotes.Text
                ' The id decides which record is updated: the one created at selection, or the one
                ' passed to the second constructor.
                .freightinvoiceid = lblInvoiceID.Text
                .norrarix = tempocanhse

                ' A False result leaves the form open with no message, so the user can correct the
                ' values and retry.
                If .editfreightinvoice() = False Then Exit Sub

            End With
            ' The supplementary flag is applied only after a successful edit. The form closes only
            ' if neither call throws.
            If chkbxSupplementary.Checked = True Then
                freightinvoice.addSupplementaryinvoice(True)
            End If
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Freight Invoice")

        End Try


    End Sub

    ''' <summary>
    ''' This event fires only when the user commits a choice in the list, not when code changes the
    ''' selection.
    ''' </summary>
    Private Sub cboHseBL_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboHseBL.SelectionChangeCommitted
        Dim tempocanhse As norrarix
        Try
            ' Copies the id, the client id and name, and the bill of lading out of the selected
            ' item into a fresh house for the invoice.
            tempocanhse = New norrarix(CType(cboHseBL.SelectedItem, norrarix).norrarixid, New client(CType(cboHseBL.SelectedItem, norrarix).consignee.clientid, CType(cboHseBL.SelectedItem, norrarix).consignee.name, "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0.0, False, "", "", Nothing, 0.0), "", Nothing, CType(cboHseBL.SelectedItem, norrarix).billoflading, 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            lblOceanhseId.Text = tempocanhse.norrarixid
            lblClientId.Text = tempocanhse.consignee.clientid
            Dim tempohse As New norrarix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Nothing, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Nothing, Nothing, Nothing, "PREPAID", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", "", "", "", Nothing)
            ' The house is fetched again by its bill of lading, and the master details below come
            ' from this fetched record.
            tempohse = tempohse.selectHouseByHseLading(tempocanhse.billoflading)
            Dim amaster As New OceanMaster(0, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
            amaster = tempohse.oceanmaster
            lblContainerNo.Text = amaster.containernumber
            lblMasterId.Text = amaster.oceanmasterid
            'Creat invoice 
            If loadfreight() = False Then
                Exit Sub
            End If
            noOfhouses()
            Dim invoice As New freightinvoice(0, 0.0, Nothing, Nothing, Nothing, "", Nothing, "", "", 0.0, 0.0, "", 0.0, Nothing, 0.0, 0.0)
            invoice.client = tempocanhse.consignee
            invoice.norrarix = tempocanhse
            invoice.user = auser
            If invoice.checkfreightinvoice_exist().Count > 0 Then
                If (MsgBox("Client has been invoiced, do you want to create a supplementary invoice?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Supplementary Invoice") = MsgBoxResult.Yes) Then
                    chkbxSupplementary.Checked = True
                    chkbxSupplementary.Enabled = False
                Else
                    chkbxSupplementary.Checked = False
                    chkbxSupplementary.Enabled = True
                    cboHseBL.Enabled = True
                    Exit Sub
                End If
            End If
            invoice = invoice.addfreightinvoice()
            If invoice Is Nothing Then
                Exit Sub
            End If
            lblInvoiceID.Text = invoice.freightinvoiceid
            txtInvoiceNumber.Text = invoice.invoicenumber
            Me.Text = "Client Billing - [ " + tempocanhse.consignee.name + " ]"
            cboHseBL.Enabled = False
            pnlCharges.Enabled = True
            btnExit.Text = "&Cancel Invoice"
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Each choice sets the date range and then re-queries houses. Unrecognised text leaves the
    ''' pickers as they are but still runs the query.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            Dim currmonth As Integer
            Dim currday As Integer
            Dim numdays As Integer
            Dim beginDate As Date
            Dim previousyear As Integer
            Dim lastDate As Date

            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
            ElseIf cboDate.Text = "This month" Then
                currday = 1
                numdays = System.DateTime.DaysInMonth(Now.Year, Now.Month)
                beginDate = New DateTime(Now.Year, Now.Month, 1)
                ' DaysInMonth gives the last day of the month. A 30-day month ends on day 30, and
                ' February in a leap year ends on day 29.
                lastDate = New DateTime(Now.Year, Now.Month, numdays)
                dtpFrom.Value = beginDate
                dtpTo.Value = lastDate
            ElseIf cboDate.Text = "This month to date" Then
                currday = 1
                numdays = System.DateTime.DaysInMonth(Now.Year, Now.Month)
                beginDate = New DateTime(Now.Year, Now.Month, 1)
                lastDate = System.DateTime.Today
                dtpFrom.Value = beginDate
                dtpTo.Value = lastDate
            ElseIf cboDate.Text = "Yesterday" Then
                ' New TimeSpan(1) is one tick. Subtracting it from today's midnight lands one tick
                ' earlier, on the previous day, and the period query takes .Date, so it searches
                ' yesterday.
                Dim dayBack As New TimeSpan(1)
                beginDate = Now.Date.Subtract(dayBack)
                dtpFrom.Value = beginDate
                dtpTo.Value = beginDate
            ElseIf cboDate.Text = "Last month" Then
                currday = 1
                ' In January the month becomes 0, which wraps to December of the previous year.
                currmonth = Now.Month - 1
                If currmonth = 0 Then
                    currmonth = 12
                    previousyear = Now.Year - 1
                Else
                    previousyear = Now.Year
                End If
                beginDate = New Date(previousyear, currmonth, 1)
                numdays = System.DateTime.DaysInMonth(previousyear, currmonth)
                lastDate = New Date(previousyear, currmonth, numdays)
                dtpFrom.Value = beginDate
                dtpTo.Value = lastDate


            End If
            selectBillLadingbyETAPeriod()


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' With a total of 1000, entering 1200 shows the message, clears the box and disables saving,
    ''' while 800 enables saving. Clearing the box raises this event again: the empty text fails to
    ''' convert and that inner call enables the button. The outer call then disables it, so the
    ''' final state is disabled.
    ''' </summary>
    Private Sub txtAmount_TextChanged(sender As Object, e As EventArgs) Handles txtAmount.TextChanged
        Try
            If CType(lblTotalFreight.Text, Decimal) < CType(txtAmount.Text, Decimal) Then
                MsgBox("You are invoicing an amount more than the total calculated", MsgBoxStyle.Information, "Freight Invoice")
                txtAmount.Text = ""
                btnFinalOK.Enabled = False
                Exit Sub
            End If
        Catch ex As Exception
        End Try
        btnFinalOK.Enabled = True
    End Sub

    Private Sub btnContainerNo_Click(sender As Object, e As EventArgs) Handles btnContainerNo.Click
        Try

            ' An empty container box does nothing; otherwise the list is refilled from the
            ' container search.
            If txtContainerNumber.Text.Length = 0 Then
                Exit Sub
            End If
            selectBillLadingContainer()


        Catch ex As Exception

        End Try
    End Sub
End Class
