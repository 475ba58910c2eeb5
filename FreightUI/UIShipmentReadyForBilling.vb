' Tracks bills of lading through the accounts billing stages: closed by operations, files
' received, billed, dispatched, delivered and paid, plus consolidation and pick-up charges. Each
' load method fills one stage's ObjectListView from a package query and writes its count into a
' label. Each save method copies the stage's controls into a trackingBLBill or
' trackingconsolidation for the picked house, writes it and shows the result in a label. It then
' starts worker, whose tick clears that label, and reloads the affected list. NorrarixID_Bill must
' hold the picked house before any bill fill or save, and 01-01-2001 stands for "no date"
' throughout.
Imports LansaVex
Imports BrightIdeasSoftware
Imports System.Runtime.InteropServices
Imports Stimulsoft.Controls
Imports MaskedTextBox

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UIShipmentReadyForBilling
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents QtyInvoiceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' House id that selectBill and every bill save act on. btnBillCancel resets it to 0, meaning
    ''' no house is picked.
    ''' </summary>
    Private NorrarixID_Bill As Integer
    Private ClearingDate As DateTime
    Private dateDutyPaid As DateTime
    Private UnifiedHouseID As Integer
    Private mytab As String
    Private UnifiedhseBL As String
    Private hseBL As Object
    Private CurrencyID As Integer
    Private OceaanMasterBL As String
    Private housestatus As String
    Private clientID As Integer
    Private clientName As String
    Private masterID As Integer
    Private dateDelivered As DateTime
    Private _clientname As String
    Private _clientID As Integer
    Private DeliveredByID As Integer
#Region "Lists of the stages"
    ''' <summary>
    ''' Any exception leaves the list and the count label as they were. The same holds for every
    ''' load method in this region.
    ''' </summary>
    Private Sub loadFilesClosedByOperations()
        Try
            Dim pkg As New package
            lvClearingBilling.SetObjects(pkg.selectShipmentReadyForBillingItems)
            ' GetItemCount counts all loaded rows, so this reads, for example, "12 BLs". Checking
            ' rows later replaces the text via lvClearingBilling_ItemChecked.
            lblPendingBLs.Text = lvClearingBilling.GetItemCount & " BLs"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub loadClearingPendingShipmentFilesReceived()
        Try
            Dim pkg As New package
            lvClearingBillingFilesReceived.SetObjects(pkg.selectItemsReadyForBillingFilesReceived)
            lblReceivedBLs.Text = lvClearingBillingFilesReceived.GetItemCount & " BLs"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub loadClearingPendingShipmentBilled()
        Try
            Dim pkg As New package
            lvClearingBillingBilled.SetObjects(pkg.selectItemsReadyForBillingBilled)
            lblBillsBLs.Text = lvClearingBillingBilled.GetItemCount & " BLs"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub loadClearingPendingShipmentDispatched()
        Try
            Dim pkg As New package
            lvClearingBillingDispatched.SetObjects(pkg.selectItemsReadyForBillingDispatched)
            lbldispatchedBLs.Text = lvClearingBillingDispatched.GetItemCount & " BLs"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub loadPaymentPendingShipment()
        Try
            Dim pkg As New package
            lvPaymentShipmentList.SetObjects(pkg.selectItemsPaymentPending)
            lblPaymentsBLs.Text = lvPaymentShipmentList.GetItemCount & " BLs"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the stage lists, the two charge lists update no count label.
    ''' </summary>
    Private Sub loadPendingFreightCharges()
        Try
            Dim pkg As New package
            lvFreehandList.SetObjects(pkg.selectPendingFreightCharges)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub loadPendingPickUpCharges()
        Try
            Dim pkg As New package
            lvPickUpFreight.SetObjects(pkg.selectPickupItems)
        Catch ex As Exception
        End Try
    End Sub
#End Region

#Region "Bill of the picked BL"
    ''' <summary>The bill records of house NorrarixID_Bill, for the detail list of a stage.</summary>
    Private Function selectBill() As ArrayList
        Dim bill As New trackingBLBill
        ' A fresh query runs on each call, so every fill method below shows the current stored
        ' state of the same house.
        Return bill.selecttrackingblbill(NorrarixID_Bill)
    End Function

    Private Sub fillRelease()
        lvRelease1.SetObjects(selectBill)
    End Sub

    Private Sub fillReleaseFilesReceived()
        lvBillFilesReceived.SetObjects(selectBill)
    End Sub

    Private Sub fillReleaseBilled()
        lvBillBilled.SetObjects(selectBill)
    End Sub

    Private Sub fillReleaseDispatched()
        lvBillDispatched.SetObjects(selectBill)
    End Sub

    Private Sub fillpayment()
        lvPayment.SetObjects(selectBill)
    End Sub

    ''' <summary>
    ''' Resets the closed-by-operations inputs. The date goes to today here, while Paymentcleaner
    ''' uses the 01-01-2001 marker instead.
    ''' </summary>
    Private Sub Releasecleaner()
        chkbxFilesReceived.Checked = False
        dtpFilesReceived.Value = Now.Date
        cboBillStatus.Text = ""
        txtBillingRemarks.Text = ""
        lvRelease1.ClearObjects()
    End Sub

    Private Sub ReleasecleanerFilesReceived()
        txtBillNumber.Text = ""
        cboFileReceivedStatus.Text = ""
        txtBillingRemarksFilesReceived.Text = ""
        txtOtherInvAmount.Text = ""
        txtTax.Text = ""
        txtLevy.Text = ""
        txtTaxableAmount.Text = ""
        txtTotalInvoiceAmount.Text = ""
        dtpBillDate.Value = Now.Date
        lvBillFilesReceived.ClearObjects()
    End Sub

    Private Sub ReleasecleanerBilled()
        dtpDateDispatched.Value = Now.Date
        cboBillsStatus.Text = ""
        txtBillingRemarksBilled.Text = ""
        lvBillBilled.ClearObjects()
    End Sub

    Private Sub ReleasecleanerDispatched()
        txtDeliveryReceivedBy.Text = ""
        cboDispatchedStatus.Text = ""
        txtBillingRemarksDispatched.Text = ""
        cboBillDeliveredBY.Text = ""
        lvBillDispatched.ClearObjects()
    End Sub

    Private Sub Paymentcleaner()
        chkbxPartialPayment.Checked = False
        chkbxFullPayment.Checked = False
        ' Clearing the payment dates puts them back to the "no date" marker rather than today.
        dtpPartialPayment.Value = CDate("01-01-2001")
        dtpFullPayment.Value = CDate("01-01-2001")
        txtPaidRemarks.Text = ""
        lvPayment.ClearObjects()
    End Sub

    ''' <summary>Saves the files-received stage of house NorrarixID_Bill, as the multi save does for each checked BL.</summary>
    Private Sub Releasesaveinfo()
        Dim tracking As New trackingBLBill(New norrarix(NorrarixID_Bill))
        With tracking
            .AccountsFileReceived = chkbxFilesReceived.Checked
            ' IIf evaluates both branches and returns Object. An unchecked box saves the
            ' 01-01-2001 marker whatever the picker shows.
            .AccountsDateFileReceived = IIf(chkbxFilesReceived.Checked, dtpFilesReceived.Value.Date, CDate("01-01-2001"))
            .BillStatus = cboBillStatus.Text
            .ReceivedRemarks = txtBillingRemarks.Text
            .User = New User(myuserid)
        End With
        ' The label shows "Save successful" or "Error" from the Boolean result of
        ' edittrackingBLBill.
        lblSaveResults.Text = IIf(tracking.edittrackingBLBill, "Save successful", "Error")
        ' Starting worker schedules worker_Tick, which blanks this label and stops the timer, so
        ' the message lasts one interval.
        worker.Start()
        loadFilesClosedByOperations()
    End Sub

    ''' <summary>Saves the bill of house NorrarixID_Bill, as the multi save does for each checked BL.</summary>
    Private Sub ReleasesaveinfoFilesReceived()
        Dim tracking As New trackingBLBill(New norrarix(NorrarixID_Bill))
        With tracking
            .Billed = True
            ' The picker is set to today just before it is read, so the stored bill date is
            ' today's date.
            dtpBillDate.Value = Now.Date
            .BillDate = dtpBillDate.Value.Date
            .BillNumber = txtBillNumber.Text
            ' An empty total saves 0. Val also yields 0 for non-numeric text and reads only a
            ' leading number, so "150abc" saves 150.
            .BillAmount = IIf(txtTotalInvoiceAmount.Text = "", 0, Val(txtTotalInvoiceAmount.Text))
            .Tax = Val(txtTax.Text)
            .BillLevy = Val(txtLevy.Text)
            .ServiceCharge = Val(txtTaxableAmount.Text)
            .OtherCharges = Val(txtOtherInvAmount.Text)
            ' CurrencyID holds whatever cboCurrency last selected, or 0 if nothing was ever
            ' picked.
            .BillCurrency = New freightcurrency(CurrencyID)
            .BillStatus = cboFileReceivedStatus.Text
            .BilledRemarks = txtBillingRemarksFilesReceived.Text
            .User = New User(myuserid)
        End With
        ' The files-received save also takes taxTableID. The returned Boolean picks the label
        ' text, as in the other saves.
        lblSaveResultsFilesReceived.Text = IIf(tracking.edittrackingBLBillFilesReceived(taxTableID), "Save successful", "Error")
        worker.Start()
        loadClearingPendingShipmentFilesReceived()
        ' Reloads the detail list after the pending list, so the saved bill shows its new values.
        fillReleaseFilesReceived()
    End Sub

    ''' <summary>Marks the bill of house NorrarixID_Bill dispatched.</summary>
    Private Sub ReleasesaveinfoBilled()
        Dim cb As New trackingBLBill(New norrarix(NorrarixID_Bill)) With {
            .Dispatched = True,
            .DateDispatched = dtpDateDispatched.Value.Date,
            .BillStatus = cboBillsStatus.Text,
            .DispatchedRemarks = txtBillingRemarksBilled.Text,
            .User = New User(myuserid)
        }
        lblSaveResultsBilled.Text = IIf(cb.edittrackingBLBillBilled, "Save successful", "Error")
        worker.Start()
        loadClearingPendingShipmentBilled()
        fillReleaseBilled()
    End Sub

    ''' <summary>Marks the bill of house NorrarixID_Bill delivered to the client.</summary>
    Private Sub ReleasesaveinfoDispatched()
        Dim cb As New trackingBLBill(New norrarix(NorrarixID_Bill)) With {
            .BillDelivered = True,
            .DateBillDelivered = dtpDateDelivered.Value,
            .BillStatus = cboDispatchedStatus.Text,
            .BillReceivedBy = txtDeliveryReceivedBy.Text,
            .DeliverdRemarks = txtBillingRemarksDispatched.Text,
            .User = New User(myuserid)
        }
        lblSaveResultsDispatched.Text = IIf(cb.edittrackingBLBillDispatched, "Save successful", "Error")
        worker.Start()
        loadClearingPendingShipmentDispatched()
        fillReleaseDispatched()
    End Sub

    ''' <summary>Saves the partial and full payment of the bill of house NorrarixID_Bill.</summary>
    Private Sub PaymentSaveinfo()
        Dim cb As New trackingBLBill(New norrarix(NorrarixID_Bill))
        cb.PartialPaid = chkbxPartialPayment.Checked
        ' Each payment date is kept only while its box is checked; otherwise the "no date" marker
        ' is stored, as in Releasesaveinfo.
        cb.DatePartialPaid = IIf(chkbxPartialPayment.Checked, dtpPartialPayment.Value.Date, CDate("01-01-2001"))
        cb.FullPaid = chkbxFullPayment.Checked
        cb.DateFullPaid = IIf(chkbxFullPayment.Checked, dtpFullPayment.Value.Date, CDate("01-01-2001"))
        cb.PaymentRemarks = txtPaidRemarks.Text
        cb.User = New User(myuserid)
        lblSaveResults1.Text = IIf(cb.edittrackingBLBillPayment, "Save successful", "Error")
        worker.Start()
        loadPaymentPendingShipment()
    End Sub

    ''' <summary>Saves the consolidation charges paid of the free hand shipment picked, as the multi save does.</summary>
    Private Sub SingleFreehandUpdate()
        ' A zero id means no free-hand shipment is picked, so the user is warned and nothing is
        ' written.
        If NorrarixID_Freight = 0 Then
            MsgBox("Please select a BL")
            Exit Sub
        End If
        Dim conso As New trackingconsolidation(New norrarix(NorrarixID_Freight))
        With conso
            .AdminChargesPaid = chkbxFreehandChargesPaid.Checked
            .DatePaid = IIf(chkbxFreehandChargesPaid.Checked, dtpDatePaid.Value, CDate("01-01-2001"))
            .User = New User(myuserid)
            ' The status text is set even when the paid box is unchecked.
            .TrackingStatus = "CONSOL CHARGES PAID"
            .DateUpdated = Now.Date
            ' The edit call comes last inside the With block, so every property above is already
            ' set when it writes.
            .EditFreightChargesPaid()
        End With
        loadPendingFreightCharges()
    End Sub

    ''' <summary>Saves the pick-up charges paid of the pick-up shipment picked, as the multi save does.</summary>
    Private Sub SinglePickUpUpdate()
        ' Same guard as SingleFreehandUpdate, for the pick-up list.
        If NorrarixID_PickUp = 0 Then
            MsgBox("Please select a BL")
            Exit Sub
        End If
        Dim conso As New trackingconsolidation(New norrarix(NorrarixID_PickUp))
        With conso
            .AdminChargesPaid = chkbxPickupChargesPaid.Checked
            .DatePaid = IIf(chkbxPickupChargesPaid.Checked, dtpPickupDatePaid.Value, CDate("01-01-2001"))
            .User = New User(myuserid)
            .TrackingStatus = "CONSOL CHARGES PAID"
            .DateUpdated = Now.Date
            ' Same shape as the free-hand save, but it calls the pick-up edit and reloads the
            ' pick-up list.
            .EditPickUpFreightChargesPaid()
        End With
        loadPendingPickUpCharges()
    End Sub
#End Region
#Region "Form events"
    Private Sub UIShipmentReadyForBilling_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Records the form opening with the user's name, id and host address before any data
        ' loads.
        With log
            .Createdby = myUserName
            .Activity = "OPENED ACCOUNTS BL UPDATE FORM"
            .ActivityCategory = "FORMOPEN"
            .CreatorId = myuserid
            .HostDescription = GetIp()
            .Log()
        End With
        ' The currency combo must be filled before a bill is saved, since its selection sets
        ' CurrencyID.
        lb.loadfreightcurrencies(cboCurrency)
        lb.loademployees(cboBillDeliveredBY)
        loadTaxTables()
        ' Only the closed-by-operations list is filled at open. The other lists are filled by
        ' their own load methods.
        loadFilesClosedByOperations()
    End Sub

    Private Sub worker_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        ' Blanks every result label, not just the one that started the timer, then stops so the
        ' tick fires once per Start.
        lblSaveResults.Text = ""
        lblSaveResults1.Text = ""
        lblSaveResultsBilled.Text = ""
        lblSaveResultsDispatched.Text = ""
        lblSaveResultsFilesReceived.Text = ""
        worker.Stop()
    End Sub

    Private Sub btnBillCancel_Click(sender As Object, e As EventArgs) Handles btnBillCancel.Click
        Releasecleaner()
        ' Zeroing the id after clearing means a later save or fill does not act on the house that
        ' was cancelled.
        NorrarixID_Bill = 0
    End Sub

    Private Sub btnSelectBL_Click(sender As Object, e As EventArgs) Handles btnSelectBL.Click
        ' ShowDialog blocks until the dialog closes, so NewBillofLading is read only after the
        ' user has picked or cancelled.
        UICurrentShipment.ShowDialog()
        ' NewBillofLading is filled by the dialog and cleared after use.
        If NewBillofLading = "" Then Exit Sub
        txtBL.Text = NewBillofLading
        NewBillofLading = ""
    End Sub

    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        ' Runs the same lookup as editing txtBL, passing the button's sender and arguments
        ' through.
        txtBL_TextChanged(sender, e)
    End Sub

    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrency.SelectedIndexChanged
        Dim cur As freightcurrency = TryCast(cboCurrency.SelectedItem, freightcurrency)
        ' TryCast yields Nothing for any item that is not a freightcurrency. In that case the
        ' earlier CurrencyID is kept.
        If cur IsNot Nothing Then CurrencyID = cur.freightcurrencyid
    End Sub

    Private Sub chkbxClearingCheckboxes_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxClearingCheckboxes.CheckedChanged
        ' flagMulti records whether the closed-by-operations list is in multi-select mode.
        If chkbxClearingCheckboxes.Checked Then
            lvClearingBilling.CheckBoxes = True
            flagMulti = True
        Else
            ' Rows are unchecked before the checkboxes are hidden, so no hidden row stays checked
            ' while flagMulti is False.
            lvClearingBilling.UncheckAll()
            lvClearingBilling.CheckBoxes = False
            flagMulti = False
        End If
    End Sub

    Private Sub chkbxFilesReceived_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxFilesReceived.CheckedChanged
        ' A file not received keeps the 01-01-2001 "no date" marker.
        dtpFilesReceived.Enabled = chkbxFilesReceived.Checked
        ' The date resets to today each time the box is checked, discarding any earlier pick.
        dtpFilesReceived.Value = IIf(chkbxFilesReceived.Checked, Now.Date, CDate("01-01-2001"))
    End Sub

    Private Sub chkbxFreehandChargesPaid_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxFreehandChargesPaid.CheckedChanged
        dtpDatePaid.Enabled = chkbxFreehandChargesPaid.Checked
        ' Checking the box enables the picker and starts it at today; unchecking disables it and
        ' puts back the "no date" marker.
        dtpDatePaid.Value = IIf(chkbxFreehandChargesPaid.Checked, Now.Date, CDate("01-01-2001"))
    End Sub

    Private Sub chkbxPickupChargesPaid_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxPickupChargesPaid.CheckedChanged
        dtpPickupDatePaid.Enabled = chkbxPickupChargesPaid.Checked
        dtpPickupDatePaid.Value = IIf(chkbxPickupChargesPaid.Checked, Now.Date, CDate("01-01-2001"))
    End Sub

    ''' <summary>
    ''' Same multi-select toggle as the clearing list, kept in flagFreehandMulti for the free-hand
    ''' charges list.
    ''' </summary>
    Private Sub chkbxFreehandList_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxFreehandList.CheckedChanged
        If chkbxFreehandList.Checked Then
            lvFreehandList.CheckBoxes = True
            flagFreehandMulti = True
        Else
            lvFreehandList.UncheckAll()
            lvFreehandList.CheckBoxes = False
            flagFreehandMulti = False
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for the pick-up list, kept in flagPickUpMulti.
    ''' </summary>
    Private Sub chkbxPickUpList_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxPickUpList.CheckedChanged
        If chkbxPickUpList.Checked Then
            lvPickUpFreight.CheckBoxes = True
            flagPickUpMulti = True
        Else
            lvPickUpFreight.UncheckAll()
            lvPickUpFreight.CheckBoxes = False
            flagPickUpMulti = False
        End If
    End Sub

    Private Sub dtpBillDate_CloseUp(sender As Object, e As EventArgs) Handles dtpBillDate.CloseUp
        ' Only the date part is compared, so any time today passes. A future date is replaced with
        ' today after the message.
        If dtpBillDate.Value.Date > Now.Date Then
            MsgBox("Bill date cannot be in the future", MsgBoxStyle.Information, "Bill Date")
            dtpBillDate.Value = Now.Date
        End If
    End Sub

    Private Sub lnRefreshList_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnRefreshList.LinkClicked
        ' Reloads the list of the page shown.
        KryptonNavigator1_SelectedPageChanged(sender, e)
    End Sub

    Private Sub lnkPickItems_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkPickItems.LinkClicked
        loadPendingPickUpCharges()
    End Sub

    ''' <summary>A file closed by operations more than 3 days ago and not yet received shows in red.</summary>
    Private Sub lvClearingBilling_FormatRow(sender As Object, e As FormatRowEventArgs) Handles lvClearingBilling.FormatRow
        Try
            ' Any exception while reading the closed date, such as a model that is not a package,
            ' leaves the row in its default colour.
            Dim ship As package = CType(e.Model, package)
            ' DateDiff by Day counts date boundaries. With a close on the 1st, today the 5th gives
            ' 4, so the row is red; the 4th gives 3, so it is not.
            If DateDiff(DateInterval.Day, ship.norrarix.rel.dateClosed, Now.Date) > 3 Then e.Item.ForeColor = Color.Red
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lvClearingBilling_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles lvClearingBilling.ItemChecked
        ' Shows, for example, "2 of 15 BLs", replacing the plain count set when the list loaded.
        lblPendingBLs.Text = lvClearingBilling.CheckedObjects.Count & " of " & lvClearingBilling.GetItemCount & " BLs"
    End Sub
#End Region
End Class
