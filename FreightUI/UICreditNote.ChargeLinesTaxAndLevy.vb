' Drives the charge-entry part of a credit-note form. The button handlers use each button's
' caption as the current mode, and each click moves to the next mode by rewriting that caption and
' enabling or disabling the charge panel. Picking a charge in cboChargeDescription stores its id,
' type, account, taxable flag and tax table ID in form fields. The tax helpers then read those
' fields and the current selection, and write their results into the shared fields tottax,
' totLevy, expAmount and TotalInclusiveAmount instead of returning them, so a charge must be
' selected before any helper runs. calc_total_amounttax rebuilds the total boxes from the lines
' listed in lvInvoiceList.
Imports LansaVex
Partial Public Class UICreditNote
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a clientinvoice linked to a client from ClientID, a norrarix from OceanhseID and the
    ''' current auser.
    ''' </summary>
    Sub firstSave()

        Dim c As New clientinvoice
        Dim o As New norrarix(OceanhseID)
        Dim cl As New client(ClientID)
        c.client = cl
        c.norrarix = o
        c.user = auser

    End Sub

    ''' <summary>
    ''' Shows the client's credit balance for ClientID and OceanhseID in lblClientBalance.
    ''' </summary>
    Private Sub loadclientcredits()
        Try
            Dim cli As New client
            Dim dtlist As ArrayList = cli.selectclientcredits(ClientID, OceanhseID)
            ' An empty result shows 0, and only the first entry of a non-empty list is displayed.
            If dtlist.Count = 0 Then
                Me.lblClientBalance.Text = 0
            Else
                Me.lblClientBalance.Text = dtlist(0)
            End If

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The caption, mnemonic ampersand included, is the state: Add goes to Save, Edit goes to
    ''' Update, and both Update and Save go back to Add, so changing any caption text elsewhere
    ''' breaks this Select Case.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Select Case Me.btnAdd.Text

            Case "&Add"
                Me.cboCarNumber.Text = ""
                Me.pnlCarNumber.Visible = False
                Me.pnlCharges1.Enabled = True
                Me.btnAdd.Text = "&Save"
                Me.cboChargeDescription.Focus()
                Me.btnDelete.Text = "&Cancel Cr Note"
                Me.btnDelete.Enabled = True
                Me.chkbxClearAll.Enabled = False
                Me.first_save = False
                Me.chkbxIncl.Checked = False
                txtDetails.Text = ""
                Me.cboChargeDescription.Text = ""

            Case "&Edit"
                Me.pnlCharges1.Enabled = True
                Me.btnAdd.Text = "&Update"
                Me.txtAmount.Focus()
                Me.btnDelete.Text = "&Cancel Cr Note"

            Case "&Update"
                Me.btnAdd.Text = "&Add"
                Me.txtAmount.Text = ""
                Me.pnlCharges1.Enabled = False

            Case "&Save"
                ' Or evaluates both sides, and a blank amount or a blank description returns early
                ' with the form still in Save mode.
                If Me.txtAmount.Text = "" Or Me.cboChargeDescription.Text = "" Then
                    MsgBox("Please enter charge amount", MsgBoxStyle.OkOnly, "Charge Amount")
                    Exit Sub
                End If
                Me.pnlCharges1.Enabled = False
                txtDetails.Text = ""
                Me.btnAdd.Text = "&Add"
                Me.txtAmount.Text = ""
                Me.btnFinalOK.Enabled = True
        End Select

    End Sub

    ''' <summary>
    ''' Treats each line's chargeamount as gross, so the net amount is the gross minus tax minus
    ''' levy; for example, one line of 117.30 with tax 15.00 and levy 2.30 shows 100, 15, 2.3 and
    ''' 117.3.
    ''' </summary>
    Private Sub calc_total_amounttax()

        Dim total_charge_aount As Decimal = 0
        Dim total_tax As Decimal = 0
        Dim total_levy As Decimal = 0

        Dim rowcount As Integer = 1
        For Each printitem As CreditNoteDetail In lvInvoiceList.Objects
            total_charge_aount += printitem.chargeamount
            total_levy += printitem.ChargeLevy
            total_tax += printitem.chargetax
        Next

        Me.txtInvoiceamount.Text = (total_charge_aount - total_tax - total_levy)
        Me.txtInvoiceTax.Text = total_tax
        Me.txtLevy.Text = total_levy
        Me.txtTotalInvoiceAmount.Text = total_charge_aount

    End Sub

    ''' <summary>
    ''' Tax added on top of an exclusive amount: each non-levy entry of the tax table adds amt times
    ''' its rate, and the running total is rounded to 2 places after every addition; for example,
    ''' amt 200 with rates 0.15 and 0.02 gives 30, then 34.
    ''' </summary>
    Private Sub calc_tax(ByVal amt As Decimal)

        Try
            tottax = 0
            Dim tt1 As New taxTableEntry
            tt1.taxTable = New taxtable(taxTableID, "", Nothing)
            Dim tax1List As ArrayList = tt1.selecttaxTableEntry()
            For Each tax1 As taxTableEntry In tax1List
                Dim chargerate As New charge(DirectCast(cboChargeDescription.SelectedItem, charge).chargeid, "", "", Nothing, 0, Nothing, 0, New taxtable(taxTableID, "", Nothing))
                If tax1.Levy = False Then
                    tottax = Math.Round(tottax + (amt * tax1.taxValue), 2)
                End If
            Next
        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' Adds levy on top of an exclusive amount, summing amt times rate over the levy entries only.
    ''' </summary>
    Private Sub calc_Levy(ByVal amt As Decimal)

        Try
            ' tottax is also reset here, so calling this after calc_tax clears the tax just
            ' computed.
            tottax = 0
            totLevy = 0

            Dim tt1 As New taxTableEntry
            tt1.taxTable = New taxtable(taxTableID, "", Nothing)
            Dim tax1List As ArrayList = tt1.selecttaxTableEntry()
            For Each tax1 As taxTableEntry In tax1List
                Dim chargerate As New charge(DirectCast(cboChargeDescription.SelectedItem, charge).chargeid, "", "", Nothing, 0, Nothing, 0, New taxtable(taxTableID, "", Nothing))
                If tax1.Levy = True Then
                    totLevy = Math.Round(totLevy + CDbl((amt * tax1.taxValue)), 2)
                End If
            Next
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Treats amt as already including tax and splits it: the amount is divided by 1 plus the sum
    ''' of the non-levy rates, expAmount keeps the rounded base, and tottax is the remainder, so 115
    ''' at 0.15 gives 100 and 15.
    ''' </summary>
    Private Sub inc_calc_tax(ByVal amt As Decimal)

        Try
            Dim taxmul As Decimal = 0
            Dim exp1 As Decimal = 0
            Dim taxadd As Decimal = 0

            tottax = 0

            Dim tt1 As New taxTableEntry
            tt1.taxTable = New taxtable(taxTableID, "", Nothing)
            Dim tax1List As ArrayList = tt1.selecttaxTableEntry()
            For Each tax1 As taxTableEntry In tax1List
                Dim chargerate As New charge(DirectCast(cboChargeDescription.SelectedItem, charge).chargeid, "", "", Nothing, 0, Nothing, 0, New taxtable(taxTableID, "", Nothing))
                ' When the charge built here reports tax table 0, every rate counts as zero, so
                ' taxmul is 1, expAmount equals amt and tottax is 0.
                If chargerate.taxTable.taxTableID = 0 Then
                    tax1.taxValue = 0
                End If
                If tax1.Levy = False Then
                    taxadd += tax1.taxValue
                End If

            Next
            taxmul = 1 + taxadd
            'take out the vat
            exp1 = amt / taxmul
            expAmount = Math.Round(exp1, 2)
            tottax = amt - expAmount

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same split as inc_calc_tax but over the levy entries, leaving the remainder in totLevy; for
    ''' example, 102 with a 0.02 levy gives 100 and 2.
    ''' </summary>
    Private Sub inc_calc_Levy(ByVal amt As Decimal)

        Try
            Dim taxmul As Decimal = 0
            Dim exp1 As Decimal = 0
            Dim taxadd As Decimal = 0

            ' Both totals are cleared, so this also wipes a tottax from an earlier call.
            tottax = 0
            totLevy = 0

            Dim tt1 As New taxTableEntry
            tt1.taxTable = New taxtable(taxTableID, "", Nothing)
            Dim tax1List As ArrayList = tt1.selecttaxTableEntry()
            For Each tax1 As taxTableEntry In tax1List
                Dim chargerate As New charge(DirectCast(cboChargeDescription.SelectedItem, charge).chargeid, "", "", Nothing, 0, Nothing, 0, New taxtable(taxTableID, "", Nothing))
                If chargerate.taxTable.taxTableID = 0 Then
                    tax1.taxValue = 0
                End If

                If tax1.Levy = True Then
                    taxadd += tax1.taxValue
                End If

            Next
            taxmul = 1 + taxadd
            'take out the vat
            exp1 = amt / taxmul
            expAmount = Math.Round(exp1, 2)
            totLevy = amt - expAmount

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Backs the base amount out of a figure that carries both levy and tax, with tax charged on
    ''' the levy-inclusive amount.
    ''' </summary>
    Private Sub calc_Inclusive_Amt(ByVal amt As Decimal)

        Try
            Dim TotTax1, levy As Decimal
            tottax = 0
            totLevy = 0
            TotalInclusiveAmount = 0

            TotTax1 = 0
            levy = 0

            Dim tt1 As New taxTableEntry
            tt1.taxTable = New taxtable(taxTableID, "", Nothing)
            Dim tax1List As ArrayList = tt1.selecttaxTableEntry()
            For Each tax1 As taxTableEntry In tax1List
                Dim chargerate As New charge(DirectCast(cboChargeDescription.SelectedItem, charge).chargeid, "", "", Nothing, 0, Nothing, 0, New taxtable(taxTableID, "", Nothing))
                If chargerate.taxTable.taxTableID = 0 Then
                    tax1.taxValue = 0
                End If

                ' The local names are crossed: TotTax1 collects the levy rates and levy collects
                ' the non-levy rates.
                If tax1.Levy = True Then
                    TotTax1 += tax1.taxValue
                End If

                If tax1.Levy = False Then
                    levy += tax1.taxValue
                End If

            Next
            'take out the vat
            TotalInclusiveAmount = Math.Round(amt / (1 + levy + (TotTax1 * levy) + TotTax1), 3)

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Raised only when the user commits a choice, and records only the charge id, type and name.
    ''' </summary>
    Private Sub cboChargeDescription_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboChargeDescription.SelectionChangeCommitted
        Try

            Dim ch As New charge(DirectCast(cboChargeDescription.SelectedItem, charge).chargeid, DirectCast(cboChargeDescription.SelectedItem, charge).chargename, DirectCast(cboChargeDescription.SelectedItem, charge).type)
            lblChargeId.Text = ch.chargeid
            chargetype = ch.type
            chargeName = ch.chargename
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs on every selection change, including code-driven ones, and loads the account, taxable
    ''' flag and tax table that the tax helpers depend on.
    ''' </summary>
    Private Sub cboChargeDescription_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboChargeDescription.SelectedIndexChanged

        Try
            Dim aw As New charge

            Dim cha As New charge(DirectCast(cboChargeDescription.SelectedItem, charge).chargeid, DirectCast(cboChargeDescription.SelectedItem, charge).chargename,
                                  DirectCast(cboChargeDescription.SelectedItem, charge).type, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing,
                                  New accountItem(DirectCast(cboChargeDescription.SelectedItem, charge).accountItem.AccountItemId),
                                  New account(DirectCast(cboChargeDescription.SelectedItem, charge).Account.accountId))
            lblChargeId.Text = cha.chargeid
            chargetype = cha.type
            chargeName = cha.chargename
            accId = DirectCast(cboChargeDescription.SelectedItem, charge).Account.accountId
            accItemId = DirectCast(cboChargeDescription.SelectedItem, charge).accountItem.AccountItemId
            taxable = DirectCast(cboChargeDescription.SelectedItem, charge).taxable
            accName = DirectCast(cboChargeDescription.SelectedItem, charge).Account.accountName

            ' Both 1 and -1 count as taxable and use the charge's own tax table, while any other
            ' value falls back to table 1.
            If Math.Abs(taxable) = 1 Then
                taxTableID = DirectCast(cboChargeDescription.SelectedItem, charge).taxTable.taxTableID
            Else
                taxTableID = 1
            End If
            Me.taxtableName()

            Dim expDetail As New masterexpensesdetail(Nothing, Nothing, New masterexpenses(Nothing, Nothing, New OceanMaster(omid), Nothing, "", Nothing, "", Nothing, Nothing, Nothing, "", "", Nothing, Nothing),
                                                  New charge(CInt(lblChargeId.Text)), Nothing, "", Nothing)

            ' Only charges of type "c" look up a withholding percentage, and a charge of any other
            ' type leaves whtaxPercent and chkbxWHT1 as they were.
            If chargetype = "c" Then
                aw = cha.selectwhtPercent
                If Not aw Is Nothing Then

                    whtaxPercent = aw.wihtax
                    Me.chkbxWHT1.Checked = True
                Else
                    Me.chkbxWHT1.Checked = False
                End If

            End If

        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Like btnAdd, this button's caption decides the action, and each case resets btnAdd to Add
    ''' mode.
    ''' </summary>
    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        Try

            Select Case Me.btnDelete.Text

                Case "&Cancel"

                    Me.pnlCharges1.Enabled = False
                    Me.btnAdd.Text = "&Add"
                    Me.btnDelete.Enabled = False
                Case "&Delete"
                    ' The delete request goes through only when the edit flag is set and the user
                    ' answers Yes, and the message appears only when deleteinvoicedetail returns
                    ' 1.
                    If edit = True Then
                        Dim answer As MsgBoxResult = MsgBox("Are you sure you want to delete the selected invoice detail", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Deletion Confirmation")
                        If answer = MsgBoxResult.Yes Then
                            Try
                                Dim inde As New invoicedetail(Me.invdetailID)
                                If inde.deleteinvoicedetail() = 1 Then ' SUCCESS
                                    MsgBox("Deleted", MsgBoxStyle.Information, "")
                                End If
                            Catch ex As Exception
                            End Try
                        End If
                    End If
                    ' The totals are recomputed, whtax is cleared and the panel is locked even
                    ' when nothing was deleted.
                    Me.calc_total_amounttax()
                    whtax = 0
                    Me.btnAdd.Text = "&Add"
                    Me.pnlCharges1.Enabled = False
                    Me.btnDelete.Text = "&Cancel"
            End Select
        Catch ex As Exception
        End Try
    End Sub
End Class
