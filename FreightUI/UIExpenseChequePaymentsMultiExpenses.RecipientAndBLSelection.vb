' Event handlers for a payment form that turn on-screen choices into the ids a payment is saved
' against: house bill of lading, client, ocean master, vendor or recipient, bank, currency,
' origin, destination and driver. Most handlers cast the selected combo item to its entity type
' and copy its id into form fields such as ohid, clientid, omid, vendorid, vendortype and bankid,
' which other code in the class reads. Radio buttons decide which list fills cboVendor and
' cboRecipient. After a dialog that adds an entity closes, the matching combo is reloaded so the
' new entry can be picked. Many handlers have an empty Catch, so a failed cast or lookup leaves
' the earlier value in place.
Imports System
Imports System.Windows.Forms
Imports MySql.Data.MySqlClient
Imports LansaVex
Imports Stimulsoft.Controls
Imports Stimulsoft.Report
Imports System.Math
Imports MailKit.Net.Smtp
Imports MailKit
Imports MimeKit
Imports ComponentFactory.Krypton.Toolkit
Partial Public Class UIExpenseChequePaymentsMultiExpenses
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Enter runs the same house lookup as txtHouseBL_TextChanged, but it also works for texts of
    ''' one to four characters, which TextChanged does not search. Any exception, such as one from a
    ''' consignee or shipping line that is Nothing, is dropped and the panels stay as they were.
    ''' </summary>
    Private Sub txtHouseBL_KeyUp(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles txtHouseBL.KeyUp
        Try

            If e.KeyCode = Keys.Enter Then
                If txtHouseBL.Text.Length > 0 Then
                    Dim myHouse As New norrarix
                    ' A missing house is detected by its oceanmaster being Nothing, not by the
                    ' returned object being Nothing.
                    myHouse = myHouse.selectHouseByHseLading(txtHouseBL.Text)
                    ' Enter searches with any non-empty text. It sets ohid and clientid from the
                    ' house, or to 0 when chkbxGeneralExpense is ticked, and leaves omid and myomid as
                    ' they were.
                    If myHouse.oceanmaster Is Nothing Then
                        Me.pnlHouseNotFound.Visible = True
                        ' Focus goes back to the box so the user can retype the number straight
                        ' away.
                        Me.txtHouseBL.Focus()
                        Me.pnlClientname.Visible = False
                    Else
                        ' Example: consignee name "ABC" with client number "1045" shows as "ABC
                        ' [1045 ]".
                        Me.txtClientName.Text = myHouse.consignee.name & " [" & myHouse.consignee.clientnumber & " ]"
                        ' With General Expense ticked, the house is still looked up and its client
                        ' name shown, but the expense is tied to no house or client, so both ids
                        ' are forced to 0.
                        If Me.chkbxGeneralExpense.Checked = True Then
                            Me.clientid = 0
                            Me.ohid = 0
                        Else
                            Me.clientid = myHouse.consignee.clientid
                            Me.ohid = myHouse.norrarixid
                        End If
                        ' shipline is kept so that checking rbShippingLine can preselect this line
                        ' in cboVendor.
                        Me.shipline = myHouse.oceanmaster.shippingline.name
                        Me.pnlClientname.Visible = True
                        Me.pnlHouseNotFound.Visible = False
                    End If

                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub PayVoucherToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PayVoucherToolStripMenuItem.Click
        ' The menu item goes through the button so both routes run the same Click handler.
        btnPayVoucher.PerformClick()
    End Sub

    Private Sub txtAmount_KeyUp(sender As Object, e As KeyEventArgs) Handles txtAmount.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Enter in the amount box adds the line, and focus then moves to btnAdd.
            btnAdd.PerformClick()
            btnAdd.Focus()
        End If
    End Sub

    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        Dim frmVendor As New NewEntry
        frmVendor.ShowDialog()

    End Sub

    ''' <summary>
    ''' Wired to both SelectedIndexChanged and SelectionChangeCommitted, so one pick can set the
    ''' same values twice. Only the Other Recipient case is read here, where loadOtherRecipients
    ''' fills the combo with shippingagent items; staff picks do not change vendorid.
    ''' </summary>
    Private Sub cboRecipient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboRecipient.SelectedIndexChanged, cboRecipient.SelectionChangeCommitted
        If rbOtherRecipient.Checked Then
            Me.vendorid = CType(Me.cboRecipient.SelectedItem, shippingagent).shippingagentid
            Me.vendortype = "a"c
        End If
    End Sub

    Private Sub lvBills_Click(sender As Object, e As EventArgs) Handles lvBills.Click
        Try
            ' With no selection, SelectedItems(0) throws and the Catch leaves lblOldAmountDue and
            ' billid unchanged.
            Dim myListViewItem As ListViewItem = Me.lvBills.SelectedItems(0)
            ' Column 1 holds the amount due and column 3 the bill id, so these indexes must match
            ' the way lvBills is filled.
            Me.lblOldAmountDue.Text = myListViewItem.SubItems(1).Text
            Me.billid = myListViewItem.SubItems(3).Text

            myListViewItem = Nothing
            ' Ticking rbPayBill marks the payment as settling the clicked bill.
            rbPayBill.Checked = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboTransClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboTransClient.SelectedIndexChanged
        Try
            Me.transCustID = CType(Me.cboTransClient.SelectedItem, client).clientid
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when this radio is cleared, so switching to Agent or Airline
    ''' reloads cboVendor here for the radio that is now checked.
    ''' </summary>
    Private Sub rbShippingLine_CheckedChanged(sender As Object, e As EventArgs) Handles rbShippingLine.CheckedChanged
        If rbShippingLine.Checked Then

            Me.loadshippinglines()
            ' Setting Text to the shipline from the last house lookup preselects that shipping
            ' line.
            Me.cboVendor.Text = Me.shipline
        ElseIf Me.rbAgent.Checked Then

            loadagents()
        ElseIf Me.rbAirline.Checked Then
            loadAirlines()
        End If
    End Sub

    Private Sub loadshippinglines()
        ' Shipping lines and airlines are loaded through the shared cb helper and filtered by
        ' myuserid. Agents use a new loadsticombos instance.
        cb.myshippinglines(Me.cboVendor, myuserid)
    End Sub
    Private Sub loadAirlines()
        cb.LoadAirlines(Me.cboVendor, myuserid)
    End Sub
    Private Sub loadagents()
        Dim loadcbo As New loadsticombos
        loadcbo.loadagents(Me.cboVendor)
    End Sub
    Private Sub loadGeneralagents()
        Dim loadcbo As New loadsticombos
        loadcbo.loadagents(Me.CboGeneralVendor)
    End Sub

    ''' <summary>
    ''' vendortype is "s" for a shipping line and "a" otherwise, so every non-shipping-line
    ''' selection is read as a shippingagent. Example: picking shipping line id 7 gives vendorid 7
    ''' and vendortype "s".
    ''' </summary>
    Private Sub cboVendor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboVendor.SelectedIndexChanged
        Try
            If rbShippingLine.Checked Then
                Me.vendorid = CType(Me.cboVendor.SelectedItem, shippingline).shippinglineid
                Me.vendortype = "s"c
            Else
                Me.vendorid = CType(Me.cboVendor.SelectedItem, shippingagent).shippingagentid
                Me.vendortype = "a"c
            End If
            ' Mirrors the choice into CboGeneralVendor so both vendor combos show the same name.
            Me.CboGeneralVendor.Text = Me.cboVendor.Text
        Catch ex As Exception

        End Try

    End Sub

    Private Sub rbAgent_CheckedChanged(sender As Object, e As EventArgs) Handles rbAgent.CheckedChanged
        Try
            If rbAgent.Checked Then
                loadagents()
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub cboTransClient_TextChanged(sender As Object, e As EventArgs) Handles cboTransClient.TextChanged
        ' Clearing the client resets transCustID to 0 and refills cboDestination through
        ' loadDestinationSale.
        If Me.cboTransClient.Text = "" Then
            Dim myCont As New loadsticombos
            myCont.loadDestinationSale(Me.cboDestination)
            Me.cboDestination.Text = ""
            transCustID = 0
        End If
    End Sub

    Private Sub txtAmount_Enter(sender As Object, e As EventArgs) Handles txtAmount.GotFocus
        ' Named Enter but bound to GotFocus, so VoucherCheck runs every time the amount box gains
        ' focus.
        VoucherCheck()
    End Sub

    Private Sub lnkBalance_LinkClicked(sender As Object, e As EventArgs)
        Try
            btnCashFloat.PerformClick()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub txtAmount_TextChanged(sender As Object, e As EventArgs) Handles txtAmount.TextChanged
        Try
            ' Any change to the text shows the transfer-from panel, including clearing the box.
            Me.pnlTransferFrom.Visible = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnSelectBL_Click(sender As Object, e As EventArgs) Handles btnSelectBL.Click
        UICurrentShipment.ShowDialog()
    End Sub

    Private Sub txtHouseBL_TextChanged(sender As Object, e As EventArgs) Handles txtHouseBL.TextChanged
        Try
            ' Looks up the house on every keystroke once more than four characters are typed, so
            ' partial numbers are searched as well. When nothing is found, ohid, clientid and omid
            ' are reset to 0.
            If txtHouseBL.Text.Length > 4 Then

                Dim myHouse As New norrarix
                myHouse = myHouse.selectHouseByHseLading(Me.txtHouseBL.Text)
                If myHouse.oceanmaster Is Nothing Then
                    Me.ohid = 0
                    Me.clientid = 0
                    myomid = 0
                    omid = 0
                    Me.pnlHouseNotFound.Visible = True
                    Me.txtHouseBL.Focus()
                    Me.pnlClientname.Visible = False
                Else
                    Me.txtClientName.Text = myHouse.consignee.name & " [" & myHouse.consignee.clientnumber & " ]"

                    Me.shipline = myHouse.oceanmaster.shippingline.name
                    Me.pnlClientname.Visible = True
                    Me.pnlHouseNotFound.Visible = False
                    ' omid and myomid are set here and then set again in the branch below, so the
                    ' branch decides their final values.
                    Me.myomid = myHouse.oceanmaster.oceanmasterid
                    Me.omid = myHouse.oceanmaster.oceanmasterid
                    ' With General Expense ticked, all four ids are zeroed even though the client
                    ' name and shipline still come from the found house.
                    If Me.chkbxGeneralExpense.Checked = True Then
                        Me.ohid = 0
                        Me.clientid = 0
                        myomid = 0
                        omid = 0
                    Else
                        Me.ohid = myHouse.norrarixid
                        Me.clientid = myHouse.consignee.clientid
                        myomid = myHouse.oceanmaster.oceanmasterid
                        omid = myHouse.oceanmaster.oceanmasterid
                    End If

                End If

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnAgency_Click(sender As Object, e As EventArgs) Handles btnAgency.Click
        ' After AddAgent closes, the vendor list for the checked radio is reloaded so a newly
        ' added entry appears, using the same three-way choice as the radio handlers.
        AddAgent.ShowDialog()

        If rbShippingLine.Checked Then

            Me.loadshippinglines()
            Me.cboVendor.Text = Me.shipline
        ElseIf Me.rbAgent.Checked Then

            loadagents()
        ElseIf Me.rbAirline.Checked Then
            loadAirlines()
        End If
    End Sub

    Private Sub cboCashBank_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboCashBank.SelectionChangeCommitted

        Try
            ' bankid and checkBankID always get the same bank id. This handler runs only for user
            ' picks, while SelectedIndexChanged below also runs on programmatic changes.
            Me.bankid = ((CType(Me.cboCashBank.SelectedItem, bank)).bankid)
            Me.checkBankID = ((CType(Me.cboCashBank.SelectedItem, bank)).bankid)
        Catch ex As Exception

        End Try

    End Sub

    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles btnSelectBLTransport.Click
        UICurrentShipment.ShowDialog()
    End Sub

    Private Sub txtBLNo_TextChanged(sender As Object, e As EventArgs) Handles txtBLNo.TextChanged
        Try
            If Me.txtBLNo.TextLength > 0 Then

                ' Any non-empty BL text clears DeleteContainerFlag before the lookup.
                DeleteContainerFlag = False

                Dim myhouse As New norrarix
                ' Zeroing omid first means a lookup that throws leaves omid at 0 rather than at an
                ' earlier house's value.
                omid = 0
                myhouse = myhouse.selectHouseByHseLading(Me.txtBLNo.Text)
                ' When no house matches, oceanmaster is Nothing and this line throws. The Catch
                ' then leaves omid at 0 and cboTransClient untouched.
                omid = myhouse.oceanmaster.oceanmasterid
                ' If the consignee name is empty, cboTransClient keeps its current text.
                If myhouse.consignee.name.Length > 0 Then
                    Me.cboTransClient.Text = myhouse.consignee.name & " [ " & myhouse.consignee.clientnumber & " ]"
                End If
            Else
                ' Clearing the BL box reloads the full client list.
                cb.loadclients(Me.cboTransClient)

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnDestination_Click(sender As Object, e As EventArgs) Handles btnDestination.Click
        UIDestination.ShowDialog()
        Dim myCont As New loadsticombos
        ' Both origin and destination are reloaded so a destination added in the dialog can be
        ' used as either end.
        myCont.loadDestinationSale(cboOrigin)
        myCont.loadDestinationSale(cboDestination)
    End Sub

    Private Sub cboDestination_Click(sender As Object, e As EventArgs) Handles cboDestination.Click
        ' The destination list is reloaded on every click, so entries added elsewhere show up.
        cb.loadDestinationSale(Me.cboDestination)
    End Sub

    Private Sub cboDestination_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDestination.SelectedIndexChanged
        Try
            destID = CType(Me.cboDestination.SelectedItem, destination).destinationID
        Catch ex As Exception

        End Try
    End Sub

    Private Sub rbAirline_CheckedChanged(sender As Object, e As EventArgs) Handles rbAirline.CheckedChanged

        Try
            ' Same three-way reload as rbShippingLine_CheckedChanged, because either radio's event
            ' may be the one that fires for the new choice.
            If rbShippingLine.Checked Then

                Me.loadshippinglines()
                Me.cboVendor.Text = Me.shipline
            ElseIf Me.rbAgent.Checked Then

                loadagents()
            ElseIf Me.rbAirline.Checked Then
                loadAirlines()
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub cboCashBank_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCashBank.SelectedIndexChanged
        Try

            ' The Nothing check skips the case where the selection is cleared, such as when the
            ' list is reloaded.
            If Not Me.cboCashBank.SelectedItem Is Nothing Then

                Me.bankid = ((CType(Me.cboCashBank.SelectedItem, bank)).bankid)
                Me.checkBankID = ((CType(Me.cboCashBank.SelectedItem, bank)).bankid)
                ' Besides the bank id, the bank's currency id, symbol and exchange rate are copied
                ' so the payment defaults to the bank's currency.
                bankCurID = CType(Me.cboCashBank.SelectedItem, bank).Currency.freightcurrencyid
                Me.cboCurrency.Text = CType(Me.cboCashBank.SelectedItem, bank).Currency.currencysymbol
                Me.lblExchangeRate.Text = (CType(Me.cboCashBank.SelectedItem, bank)).Currency.exchangerate
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnGeneralVendor_Click(sender As Object, e As EventArgs) Handles btnGeneralVendor.Click
        AddAgent.ShowDialog()
        ' The general vendor combo is refilled with agents so a newly added one appears.
        loadGeneralagents()
    End Sub

    Private Sub CboGeneralVendor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboGeneralVendor.SelectedIndexChanged
        Try

            ' General vendors are always agents, so vendortype is always "a".
            Me.vendorid = CType(Me.CboGeneralVendor.SelectedItem, shippingagent).shippingagentid
            Me.vendortype = "a"c
        Catch ex As Exception

        End Try
    End Sub

    Private Sub btnOperationalExpenseBL_Click(sender As Object, e As EventArgs)
        UICurrentShipment.ShowDialog()
    End Sub

    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrency.SelectedIndexChanged
        Try
            ' CurrencyId is set before loadExpenseCharges, which takes it as an argument. If the
            ' cast fails, neither reload runs.
            CurrencyId = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
            txtBillCurRate.Text = (CType(cboCurrency.SelectedItem, freightcurrency).exchangerate)

            ' The transfer-from sources and the expense charges are both refreshed for the newly
            ' chosen currency.
            loadTransferFrom()
            cb.loadExpenseCharges(cboExpDescription, CurrencyId)
        Catch ex As Exception
        End Try

    End Sub

    Private Sub KryptonLinkLabel1_LinkClicked(sender As Object, e As EventArgs) Handles KryptonLinkLabel1.LinkClicked
        UIManageCurrency.ShowDialog()
    End Sub

    Private Sub cboDriver_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDriver.SelectedIndexChanged
        Try

            ' Only company trucks keep a driver id. For outside trucks driverID is set to 0,
            ' because the driver is then known only by name.
            If Me.chkbxCompanytruck.Checked Then
                driverID = CType(Me.cboDriver.SelectedItem, employee).employeeid
            Else
                driverID = 0
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboDriver_SelectedValueChanged(sender As Object, e As EventArgs) Handles cboDriver.SelectedValueChanged
        Try
            ' Unlike the SelectedIndexChanged handler, this one does not check chkbxCompanytruck,
            ' so any non-null employee selection sets driverID.
            If Not Me.cboDriver.SelectedItem Is Nothing Then
                driverID = CType(Me.cboDriver.SelectedItem, employee).employeeid
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub loadOtherRecipients()
        Dim loadcbo As New loadsticombos
        loadcbo.loadagents(Me.cboRecipient)
    End Sub
    Private Sub rbStaff_CheckedChanged(sender As Object, e As EventArgs) Handles rbStaff.CheckedChanged
        ' rbStaff and rbOtherRecipient run the same logic, so whichever event fires after a switch
        ' loads employees or agents for the radio now checked.
        If Me.rbStaff.Checked = True Then
            Me.cb.LoadAllEmployees(Me.cboRecipient)
        ElseIf Me.rbOtherRecipient.Checked = True Then
            Me.loadOtherRecipients()
        End If

    End Sub

    Private Sub rbOtherRecipient_CheckedChanged(sender As Object, e As EventArgs) Handles rbOtherRecipient.CheckedChanged
        If Me.rbStaff.Checked = True Then
            Me.cb.LoadAllEmployees(Me.cboRecipient)
        ElseIf Me.rbOtherRecipient.Checked = True Then
            Me.loadOtherRecipients()
        End If
    End Sub

    Private Sub StiComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs)
        Try

            CurrencyId = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid

        Catch ex As Exception

        End Try
    End Sub

    Private Sub chkbxBillable_CheckedChanged(sender As Object, e As EventArgs)
        Try
            If Me.cboExpDescription.Text.Length > 0 Then

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub chkbxCompanytruck_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxCompanytruck.CheckedChanged
        ' Ticked loads company car numbers and unticked loads outside truck numbers into
        ' cboCarNumberToUse.
        If Me.chkbxCompanytruck.Checked Then
            Me.cb.loadCarNumbers(cboCarNumberToUse)
        Else
            Me.cb.loadOutSideCarNumbers(Me.cboCarNumberToUse)
        End If
    End Sub

    Private Sub CboCarNumber_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboCarNumber.SelectedIndexChanged
        Try
            ' CboCarNumber items are read as outsidetruck when unticked and as employee when
            ' ticked. Only the driver's name is copied into cboDriver's text.
            If Not Me.chkbxCompanytruck.Checked Then
                Me.cboDriver.Text = CType(Me.CboCarNumber.SelectedItem, outsidetruck).DriverName
            Else
                Me.cboDriver.Text = CType(Me.CboCarNumber.SelectedItem, employee).Fullname
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboOrigin_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboOrigin.SelectedIndexChanged
        Try

            ' origID holds the origin, just as destID holds the destination. Both come from
            ' destination items.
            origID = CType(Me.cboOrigin.SelectedItem, destination).destinationID
        Catch ex As Exception

        End Try
    End Sub

    Private Sub dtpDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpDate.ValueChanged

    End Sub

    Private Sub CboGeneralVendor_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles CboGeneralVendor.SelectionChangeCommitted
        Try
            ' Same assignment as CboGeneralVendor_SelectedIndexChanged, so the vendor is set
            ' whether the pick comes from code or the user.
            Me.vendorid = CType(Me.CboGeneralVendor.SelectedItem, shippingagent).shippingagentid
            Me.vendortype = "a"c
        Catch ex As Exception

        End Try
    End Sub



End Class
