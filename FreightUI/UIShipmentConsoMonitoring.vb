' Lists pending shipments on four navigator pages (free hand, pick-up, conso lead and groupage).
' Each page is loaded from a package query into its ObjectListView. It also records free hand
' tracking details for the house held in NorrarixID_FHS. Changing page reloads that page's list
' unless FlagSingleHouse is set, and closing either date picker reloads the list and then filters
' it by document-received date. The free hand add button either saves a new tracking record and
' reloads it through fillRel, or updates the record already shown, depending on whether lvFHS has
' any rows.
Imports MySql.Data.MySqlClient
Imports BrightIdeasSoftware
Imports System.ComponentModel
Imports LansaVex
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UIShipmentConsoMonitoring
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents InternalDeliveryOrderNoteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InternalDeliveryOrderLetterToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents cmuNewInvoice As ToolStripMenuItem
    Friend WithEvents Manifest1ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents HouseBLToolStripMenuItem As ToolStripMenuItem

    Private ImportPermitID, permitNameID As Integer
    Private packageID_MDA As Integer
    Private NorrarixID_MDA As Integer
    Private NorrarixID_IDF As Integer
    Private NorrarixID_Common As Integer
    Private shipPickup As Boolean
    Private termPickup As Boolean
    Private examEndDate As Boolean
    Private examStartDate As Boolean
    ''' <summary>
    ''' House whose free hand tracking records fillRel lists and btnFHSAdd_Click saves; zero means
    ''' no BL has been chosen.
    ''' </summary>
    Private NorrarixID_FHS As Integer
    Private NorrarixID_CL As Integer
    Private taskID_Exam As Integer
    Private BillOfLadingNo_FHS As String
    Private BillOfLadingNo_CL As String
    Private NorrarixID_PickUp As Integer
    Private BillOfLadingNo_PickUp As String
    Private ClientID_FHS As Integer
    Private ClientName_FHS As String
    Private ClientID_CL As Integer
    Private ClientName_CL As String
    Private ClientName_Common As String
    Private ClientID_PickUp As Integer
    Private ClientName_PickUp As String

    Private ld As loadsticombos

    ''' <summary>
    ''' When True, krNavShipment_SelectedPageChanged returns before loading anything, so every list
    ''' keeps its current rows.
    ''' </summary>
    Private FlagSingleHouse As Boolean
    Private log As Logger

    Dim deliveryDate As Date
    Dim dateDutyPaid As Date
    Dim UnifiedHouseID As Integer
    Dim mytab As String
    Dim UnifiedhseBL As String
    Dim hseBL As Object
    Dim oldQty As Integer
    Dim complEmployeeID As Integer
    Dim FHSEmployeeID As Integer
    Dim pickUpEmployeeID As Integer
    Dim OceanMasterID_PickUp As Integer
    Dim dutyEmployeeID As Integer
    Dim CurrID As Integer
    Dim MasterBL As String
    Dim MasterBLID As Integer
    Dim CurrIDPickUp As Integer
    Dim housestatus As String

#Region "Freehand classes"

#Region "Search window"

    Private flagSearch As Boolean

#End Region

#End Region


    ''' <summary>
    ''' Replaces the rows of lvFreeHandPending with the package free hand items. Any exception is
    ''' swallowed, and because SetObjects is then never reached, the list keeps its previous rows.
    ''' </summary>
    Private Sub loadFreeHandShipment()
        Try
            Dim pkg As New package
            lvFreeHandPending.SetObjects(pkg.selectFreeHandItems)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as loadFreeHandShipment, for lvConsoLead; a failed query leaves the old rows in
    ''' place without any message.
    ''' </summary>
    Private Sub loadShipmentConsoLeadShipment()
        Try
            Dim pkg As New package
            lvConsoLead.SetObjects(pkg.selectConsoShipmentLeadItems)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for lvGroupage; errors are swallowed and the earlier rows stay.
    ''' </summary>
    Private Sub loadGroupageShipment()
        Try
            Dim pkg As New package
            lvGroupage.SetObjects(pkg.selectGroupageItems)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Lists the free hand tracking records of house NorrarixID_FHS and, when it has exactly one,
    ''' shows it in the editing fields.
    ''' </summary>
    Private Sub fillRel()
        Try
            Dim conso As New trackingconsolidation
            lvFHS.SetObjects(conso.selecttrackingConsolidation(NorrarixID_FHS))
            ' Fields are filled only when there is exactly one record; with zero or several rows
            ' the editing controls keep whatever they showed before.
            If lvFHS.GetItemCount = 1 Then
                Dim one As trackingconsolidation = lvFHS.GetModelObject(0)
                ' The D.O. box is set first, because its handler overwrites the status and remarks.
                chkbxIntDelOrder.Checked = one.InternalDORelease
                cboFreeHandStatus.Text = one.TrackingStatus
                txtFreehandRemarks.Text = one.ShippingRemarks
                chkbxFreehandPaid.Checked = one.AdminChargesPaid
                chkbxManifestSent.Checked = one.ManifestSent
                chkbxReadyForBilling.Checked = one.Readyforbilling
                chkbxToBeClearedByCompany.Checked = one.ClearingByCompany
                ' Both date pickers change only when their matching flag is set, so otherwise they
                ' keep the value from the previous house.
                If one.DocsReceived Then dtpDateFileReceived.Value = one.DateDocsReceived
                If one.InternalDORelease Then dtpIntDelOrder.Value = one.InternalDOReleaseDate
            End If
        Catch ex As Exception
            ' Unlike the list loaders, a failure here is reported to the user.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub btnFHSAdd_Click(sender As Object, e As EventArgs) Handles btnFHSAdd.Click
        ' Zero means no BL is selected, so nothing is saved.
        If NorrarixID_FHS = 0 Then
            MsgBox("Please select BL")
            Exit Sub
        End If
        ' A house without a free hand record gets one; otherwise its record is updated.
        If lvFHS.GetItemCount = 0 Then
            Relsaveinfo()
            fillRel()
        Else
            RelUpdateInfo()
        End If
    End Sub

    Private Sub krNavShipment_SelectedPageChanged(sender As Object, e As EventArgs) Handles krNavShipment.SelectedPageChanged
        ' While one house is shown on every list, switching pages reloads nothing.
        If FlagSingleHouse Then Exit Sub
        ' Pages are matched by name string; a page with any other name loads nothing.
        Select Case krNavShipment.SelectedPage.Name
            Case "krPageFreehand"
                loadFreeHandShipment()
            Case "krPagePickup"
                loadPickUpPendingShipment()
            Case "krPageConsoLead"
                loadShipmentConsoLeadShipment()
            Case "krPageGroupage"
                loadGroupageShipment()
        End Select
    End Sub

    ''' <summary>Reloads the list of the selected page and keeps the rows whose documents were received between dtpUFrom and dtpUTo.</summary>
    Private Sub dtpUFrom_CloseUp(sender As Object, e As EventArgs) Handles dtpUFrom.CloseUp, dtpUTo.CloseUp
        Try
            Dim lv As BrightIdeasSoftware.ObjectListView = Nothing
            Select Case krNavShipment.SelectedPage.Name
                Case "krPageFreehand"
                    loadFreeHandShipment()
                    lv = lvFreeHandPending
                Case "krPagePickup"
                    loadPickUpPendingShipment()
                    lv = lvPickUpPending1
                Case "krPageConsoLead"
                    loadShipmentConsoLeadShipment()
                    lv = lvConsoLead
                Case "krPageGroupage"
                    loadGroupageShipment()
                    lv = lvGroupage
            End Select
            ' Reached when the selected page matches none of the four names, so no list is
            ' filtered.
            If lv Is Nothing Then Exit Sub
            Dim rows As New ArrayList
            ' Every row is read as a package, and the comparison uses dates only. For example,
            ' with From and To both on day 5, a row received on day 5 in the afternoon is kept. If
            ' From is later than To, no row passes and the list is emptied. If a row cannot be
            ' read, the exception is swallowed and the list stays reloaded but unfiltered.
            For Each p As package In lv.Objects
                If p.norrarix.DateDocReceived.Date >= dtpUFrom.Value.Date And p.norrarix.DateDocReceived.Date <= dtpUTo.Value.Date Then rows.Add(p)
            Next
            lv.SetObjects(rows)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clears both save-result labels, then stops the timer so it fires only once per Start.
    ''' </summary>
    Private Sub worker_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        lblRelExamSaveInfo.Text = ""
        lblPickupSaveResults.Text = ""
        worker.Stop()
    End Sub
End Class
