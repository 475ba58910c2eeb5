' Finds a house bill of lading, either by container number or by typing into cboHseBL, opens a new
' estimate for that house's consignee, and runs the add, edit, save and update cycle for charge
' lines. When the key-up search finds exactly one house, it sets the shared fields hseID and
' ClientID, adds the estimate and loads client credits; later calls rely on those fields. The tax
' and levy routines read taxTableID and the selected charge, and write their results to the shared
' fields tottax, totLevy and expAmount instead of returning them. calc_total_amounttax rebuilds
' the invoice totals from the rows of lvResults.
Imports LansaVex

Partial Public Class UINewEstimate
    Inherits System.Windows.Forms.Form

#Region " House Bill of Lading Combo "

    ''' <summary>
    ''' For each checked discharge package, builds a new package with the same Shortages and calls
    ''' editPortCallEstimate with 0 on it.
    ''' </summary>
    Private Sub PortCallEstimateReset()
        For Each p As package In lvPortCallDischarge.CheckedObjects
            Dim newPackage As New package
            With newPackage
                .Shortages = p.Shortages
                .editPortCallEstimate(0)
            End With
        Next

    End Sub
    ''' <summary>
    ''' The combo is cleared before the query, so when no container matches, the method returns with
    ''' an empty list and the default cursor restored.
    ''' </summary>
    Private Sub selectBillLadingContainer()
        Try
            Cursor = Cursors.WaitCursor
            cboHseBL.Items.Clear()
            Dim ahse As New norrarix
            Dim containerNumber As String = txtContainerNumber.Text.Trim
            Dim listContainers As ArrayList = ahse.selectClientBillContainer(containerNumber)
            If listContainers Is Nothing OrElse listContainers.Count = 0 Then
                Cursor = Cursors.Default
                Exit Sub
            End If

            PictureBox1.Visible = True

            For Each hse As norrarix In listContainers
                cboHseBL.Items.Add(hse)
            Next
            ' These name the norrarix properties the combo reads for each added item's shown text
            ' and value.
            cboHseBL.DisplayMember = "housecombo"
            cboHseBL.ValueMember = "norrarixid"

            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message, , "Container")
        End Try
    End Sub
    ''' <summary>
    ''' Sets or clears an ErrorProvider message on each of three required inputs; passing an empty
    ''' string removes the error icon from that control.
    ''' </summary>
    Private Sub myerrors()
        If cboHseBL.Text = "" Then
            ErrorProvider1.SetError(cboHseBL, "Please select House Bill of lading")
        Else
            ErrorProvider1.SetError(cboHseBL, "")
        End If
        If cboChargeDescription.Text = "" Then
            ErrorProvider1.SetError(cboChargeDescription, "Please select a charge")
        Else
            ErrorProvider1.SetError(cboChargeDescription, "")
        End If
        If txtAmount.Text = "" Then
            ErrorProvider1.SetError(txtAmount, "Please enter amount")
        Else
            ErrorProvider1.SetError(txtAmount, "")

        End If
    End Sub
    ''' <summary>
    ''' Searches only once the typed text is longer than 4 characters, so typing a fifth character
    ''' is the first time a lookup runs. Nothing changes unless exactly one house matches; zero or
    ''' several matches leave the form as it is.
    ''' </summary>
    Private Sub cboHseBL_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboHseBL.KeyUp
        Dim ss As String = ""


        Try
            If cboHseBL.Text.Length > 4 Then
                Dim hse As New norrarix
                Dim ahses As ArrayList = hse.searchnorrarixBoL(cboHseBL.Text)
                If ahses.Count = 1 Then
                    Cursor.Current = Cursors.WaitCursor

                    For Each r As norrarix In ahses

                        cboHseBL.Items.Add(r)
                        ' hseID, and ClientID set below, are the keys later used by
                        ' loadclientcredits, firstSave and cboHseBL_TextChanged.
                        hseID = r.norrarixid
                        ' Assigning Text raises the combo's TextChanged event, so
                        ' cboHseBL_TextChanged runs during this loop.
                        cboHseBL.Text = String.Concat(r.billoflading, "  ( ", r.consignee.name, " )")
                        hse = r
                        Me.lblContainerNo.Text = hse.oceanmaster.containernumber

                    Next
                    cboHseBL.DisplayMember = "housecombo"
                    cboHseBL.ValueMember = "norrarixid"
                    Dim anestimate As New estimate
                    Dim aclient As New client(hse.consignee.clientid, hse.consignee.name, "", "", "", "", "", "", "", "")
                    anestimate.client = aclient
                    anestimate.norrarix = hse
                    anestimate.user = auser
                    ClientID = aclient.clientid
                    estimate()
                    anestimate = anestimate.addestimate
                    ' When the add returns Nothing, the combo stays enabled and btnAdd stays as it
                    ' was, so the user can search again.
                    If Not anestimate Is Nothing Then
                        EstimateID = anestimate.estimateid
                        txtInvoiceNumber.Text = anestimate.estimateid
                        Text = "Client Billing - [ " & hse.consignee.name & " ]"
                        ' Locking the combo ties all following charge lines to this estimate.
                        ' loadclientcredits runs only after ClientID and hseID are set.
                        cboHseBL.Enabled = False
                        loadclientcredits()

                        btnAdd.Enabled = True

                        btnExit.Text = "&Cancel Estimate"
                        Cursor.Current = Cursors.Default

                    End If

                End If


            End If
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox(ex.Message, , "House Bill of Lading")
        End Try


    End Sub

    ''' <summary>
    ''' Looks up the house by the text of lblhousebillofLading, not by the combo text, and shows its
    ''' container number. Any failure is swallowed and leaves lblContainerNo unchanged.
    ''' </summary>
    Private Sub cboHseBL_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboHseBL.TextChanged
        Try
            Dim anorrarix As New norrarix(hseID, New client(ClientID))
            Dim ahse As New norrarix
            ahse = ahse.selectHouseByHseLading(Me.lblhousebillofLading.Text)

            Dim a As New OceanMaster
            a = ahse.oceanmaster
            lblContainerNo.Text = a.containernumber
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region " Estimate Master "

    ''' <summary>
    ''' Builds an estimate from hseID, ClientID and auser in a local variable. It is neither stored
    ''' in a field nor added.
    ''' </summary>
    Public Sub firstSave()
        Dim e As New estimate
        Dim ahouse As New norrarix(hseID)

        Dim aclient As New client(ClientID)
        With e
            .client = aclient
            .norrarix = ahouse
            .user = auser

        End With
    End Sub
    ''' <summary>
    ''' Shows the first value returned for the current client and house, or 0 when the list is
    ''' empty. Errors are swallowed.
    ''' </summary>
    Private Sub loadclientcredits()
        Try

            Dim aclient As New client
            Dim cred As ArrayList = aclient.selectclientcredits(ClientID, hseID)
            If cred.Count = 0 Then
                lblCredits.Text = 0
            Else
                lblCredits.Text = cred(0)
            End If
        Catch ex As Exception

        End Try

    End Sub
#End Region

#Region " T A X   A N D  L E V Y "

    ''' <summary>
    ''' Tax added on top of amt: each non-levy entry adds amt × taxValue, and the total is rounded
    ''' to 2 places after each step. For example, amt 100 with rates 0.15 and 0.02 gives 15.00, then
    ''' 17.00, in tottax.
    ''' </summary>
    Private Sub calc_tax(ByVal amt As Decimal)
        Try
            tottax = 0
            Dim e As New taxTableEntry
            e.taxTable = New taxtable(taxTableID)
            Dim listtaxes As ArrayList = e.selecttaxTableEntry
            For Each item As taxTableEntry In listtaxes
                Dim acharge As New charge(DirectCast(Me.cboChargeDescription.SelectedItem, charge).chargeid, "", "", 0, 0, Nothing, 0, _
                    New taxtable(taxTableID))

                If item.Levy = False Then
                    tottax = Math.Round(tottax + (amt * item.taxValue), 2)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same pass as calc_tax, but over levy entries only. It also resets tottax to 0, so a tax
    ''' total from an earlier calc_tax call is cleared.
    ''' </summary>
    Private Sub calc_Levy(ByVal amt As Decimal)
        Try
            tottax = 0
            totLevy = 0
            Dim e As New taxTableEntry
            e.taxTable = New taxtable(taxTableID)
            Dim listtaxes As ArrayList = e.selecttaxTableEntry
            For Each item As taxTableEntry In listtaxes
                Dim acharge As New charge(DirectCast(Me.cboChargeDescription.SelectedItem, charge).chargeid, "", "", 0, 0, Nothing, 0, _
                    New taxtable(taxTableID))

                If item.Levy Then
                    totLevy = Math.Round(totLevy + (amt * item.taxValue), 2)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Treats amt as already including levy. The levy rates are summed into divisor, the net amount
    ''' is amt / (1 + divisor), and the levy is the remainder. For example, amt 110 at 0.10 gives
    ''' expAmount 100.00 and totLevy 10.00.
    ''' </summary>
    Private Sub inc_calc_Levy(ByVal amt As Decimal)
        Try

            tottax = 0
            totLevy = 0
            Dim divisor As Decimal = 0
            Dim e As New taxTableEntry
            e.taxTable = New taxtable(taxTableID)
            Dim listtaxes As ArrayList = e.selecttaxTableEntry
            For Each item As taxTableEntry In listtaxes
                Dim acharge As New charge(DirectCast(Me.cboChargeDescription.SelectedItem, charge).chargeid, "", "", 0, 0, Nothing, 0, New taxtable(taxTableID))

                ' When the charge's tax table id is 0, every rate counts as zero, so divisor stays
                ' 0, expAmount equals amt and the remainder is 0.
                If acharge.taxTable.taxTableID = 0 Then
                    item.taxValue = 0
                End If

                If item.Levy = True Then
                    divisor = divisor + item.taxValue
                End If
            Next

            ' Rounding before the subtraction makes the net amount plus the remainder equal amt
            ' exactly.
            expAmount = Math.Round(amt / (1 + divisor), 2)
            totLevy = amt - expAmount

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Inclusive counterpart for tax: it sums the non-levy rates and leaves totLevy untouched. For
    ''' example, amt 115 at 0.15 gives expAmount 100.00 and tottax 15.00. If no charge is selected,
    ''' the cast yields Nothing and reading chargeid throws. The exception is swallowed, so
    ''' expAmount keeps its earlier value.
    ''' </summary>
    Private Sub inc_calc_tax(ByVal amt As Decimal)
        Try

            tottax = 0

            Dim divisor As Decimal = 0
            Dim e As New taxTableEntry
            e.taxTable = New taxtable(taxTableID)
            Dim listtaxes As ArrayList = e.selecttaxTableEntry
            For Each item As taxTableEntry In listtaxes
                Dim acharge As New charge(DirectCast(Me.cboChargeDescription.SelectedItem, charge).chargeid, "", "", 0, 0, Nothing, 0, New taxtable(taxTableID))

                If acharge.taxTable.taxTableID = 0 Then
                    item.taxValue = 0
                End If

                If item.Levy = False Then
                    divisor = divisor + item.taxValue
                End If
            Next

            expAmount = Math.Round(amt / (1 + divisor), 2)
            tottax = amt - expAmount

        Catch ex As Exception
        End Try
    End Sub
#End Region


#Region " Estimate Details - Invoices Detail  "

    ''' <summary>
    ''' The button caption drives the state: Add goes to Save, Edit goes to Update, and Save or
    ''' Update go back to Add. If a save or update throws, the method exits before the caption
    ''' changes, so the user can retry.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"
                pnlCharges.Enabled = True
                btnAdd.Text = "&Save"
                cboChargeDescription.Focus()
                btnDelete.Text = "&Cancel"
                btnDelete.Enabled = True
                lvResults.Enabled = False
                cboHseBL.Enabled = False
                dtpETA.Enabled = False
                txtInvoiceNumber.Enabled = False
                first_save = False
                txtDetails.Text = ""
            Case "&Edit"
                pnlCharges.Enabled = True
                btnAdd.Text = "&Update"

                txtAmount.Focus()
                btnDelete.Text = "&Cancel"
                btnDelete.Enabled = True
                lvResults.Enabled = False
                cboHseBL.Enabled = False
                dtpETA.Enabled = False
            Case "&Update"

                Try
                    updatedetail()
                Catch ex As Exception
                    MsgBox(ex.Message, , "Charge Amount")
                    Exit Sub
                End Try
                btnAdd.Text = "&Add"
                txtAmount.Text = ""
                pnlCharges.Enabled = False
                lvResults.Enabled = True
                btnDelete.Enabled = True
                btnDelete.Text = "&Cancel"
                btnFinalOK.Enabled = True

            Case "&Save"
                ' Only emptiness is checked here. Any other problem with the amount surfaces as an
                ' exception from addestimatedetails.
                If txtAmount.Text = "" Then
                    MsgBox("Please enter charge amount", , "Charge Amount")
                    Exit Sub
                End If
                Try
                    addestimatedetails()
                Catch ex As Exception
                    MsgBox(ex.Message, , "Charge Amount")
                    Exit Sub
                End Try
                pnlCharges.Enabled = False
                btnAdd.Text = "&Add"
                lvResults.Enabled = True
                txtAmount.Text = ""
                btnFinalOK.Enabled = True

        End Select



    End Sub

    ''' <summary>
    ''' Reads column 1 as the amount, column 2 as levy and column 3 as tax; CDec throws on any row
    ''' whose text isn't numeric. A single row of 100, 10 and 15 gives a grand total of 125.
    ''' </summary>
    Private Sub calc_total_amounttax()
        Dim totalamount As Decimal = 0
        Dim totaltax As Decimal = 0
        Dim totalLevy As Decimal = 0
        Dim iCount As Integer = 1
        For Each item As ListViewItem In lvResults.Items
            totalamount += CDec(item.SubItems(1).Text)
            totaltax += CDec(item.SubItems(3).Text)
            totalLevy += CDec(item.SubItems(2).Text)

        Next

        txtInvoiceamount.Text = totalamount
        txtInvoiceTax.Text = totaltax
        txtLevy.Text = totalLevy
        txtTotalInvoiceAmount.Text = totalamount + totaltax + totalLevy


    End Sub
#End Region

End Class
