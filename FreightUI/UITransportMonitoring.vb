' Tracks the road-transport stage of shipments: a pending list of bills of lading, the packages
' and shortages of one house, and that house's delivery record. The house being edited is held in
' NorrarixID_Delivery. fillRelease and loadShipmentPkgs read records for that house, and
' btnReleaseAdd_Click writes them back. After a save, the pending list and the record fields are
' reloaded, and the worker timer clears the status label on its first tick. FlagSingleHouse marks
' a filtered pending list, so switching pages does not replace it with the full list.
Imports System.Data.SqlClient
Imports Stimulsoft.Report

Imports LansaVex
Imports BrightIdeasSoftware
Imports System.ComponentModel
Imports nativeSoftEncryption
Imports MimeKit
Imports MailKit
Imports MailKit.Net.Smtp
Imports MailKit.Security
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UITransportMonitoring
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    Private ImportPermitID As Integer
    Private permitNameID As Integer
    Private packageID_MDA As Integer
    Private NorrarixID_MDA As Integer
    Private NorrarixID_IDF As Integer
    Private NorrarixID_Common As Integer


    ''local variables
    Dim _clientEmail As String
    Dim _emailSubject As String

    Dim ld As loadsticombos
    Dim emailBody As String

    ''' <summary>
    ''' Set to True by the two filtering loaders and cleared by no method in this class. While it is
    ''' True, krNavShipment_SelectedPageChanged leaves the filtered list alone.
    ''' </summary>
    Dim FlagSingleHouse As Boolean
    Dim housestatus As String

    Dim arp As ArrayList
    Dim log As Logger

    Dim arrMDA As ArrayList
    Dim clientname_MDA As String
    Dim ep As exportpermit
    Dim norrarixID_CCVR As Integer

    Dim CCVR_Petitioned As Boolean

    Dim deliveryDate As Date
    Dim dateDutyPaid As Date
    Dim UnifiedHouseID As Integer
    Dim mytab As String
    Dim UnifiedhseBL As String
    Dim hseBL

    Private oldQty As Integer

    Private complEmployeeID As Integer
    Private examEmployeeID As Integer
    Private delEmployeeID As Integer
    Private dutyEmployeeID As Integer
    Private shipLineEmployeeID As Integer

    Private OceanMasterID_delivery As Integer
    Private mdaID As Integer
    Private dischargePortID As Integer

    Private dischargePortID_Exam As Integer
    Private dischargePortName_Exam As String
    Private OceanMasterID_Exam As Integer
    Private NorrarixID_ShippingLine As Integer

    Private DemurrageCurID As Integer
    Private ShipLineCurID As Integer

    Private _clientID As Integer

    Private OceaanMasterBL As String
    Private _Direction As String

    Private jbType As String
    Private ActiveTab As String

    Private norrarixBL As String
    Private oceanmasterID_All As Integer


    Private norrarixID_Track As Integer
    ''' <summary>
    ''' The house whose delivery record is edited. A value of 0 means no house is chosen: the save
    ''' button refuses to run, and every page change resets it to 0.
    ''' </summary>
    Private NorrarixID_Delivery As Integer

    ''' <summary>
    ''' Fills the pending list from selectTransportItems and shows its size; for example, 12 rows
    ''' gives "12 BLs". Any exception is swallowed, so the old list and label stay on screen.
    ''' </summary>
    Private Sub loadDeliveryPendingShipment()
        Try
            Dim pkg As New package
            lvDeliveryPending.SetObjects(pkg.selectTransportItems)
            lblBLsReleased.Text = lvDeliveryPending.GetItemCount & " BLs"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Lists the packages of house NorrarixID_Delivery with their shortages.</summary>
    Private Sub loadShipmentPkgs()
        Dim pkg As New package
        lvPackages.SetObjects(pkg.SelectPackageShortageByHouse(NorrarixID_Delivery))
    End Sub

    ''' <summary>
    ''' Lists the transport delivery records of house NorrarixID_Delivery and, when it has exactly
    ''' one, shows it in the editing fields.
    ''' </summary>
    Private Sub fillRelease()
        Try
            Dim delivery As New trackingtransportdelivery
            lvRelease1.SetObjects(delivery.SelecttrackingTransportDelivery(NorrarixID_Delivery))
            ' Fields are copied only when there is exactly one record. With zero or several
            ' records, the editing fields keep whatever they showed before.
            If lvRelease1.GetItemCount = 1 Then
                Dim one As trackingtransportdelivery = lvRelease1.GetModelObject(0)
                dtpPreAlertDate.Value = one.PreAlertDate
                dtpDocCompleteDate.Value = one.DocCompleteDate
                dtpLoadDate.Value = one.LoadDate
                dtpTransitDate.Value = one.TransitYardDate
                dtpDepartureDate.Value = one.DepartureDate
                dtpATABorderDate.Value = one.ATABorderDate
                dtpATAFPODate.Value = one.ATAFPODate
                dtpEmptyReturnDate.Value = one.EmptyReturnDate
                txtFinalDestination.Text = one.FinalDestination
                txtDeliveryRemarks.Text = one.Remarks
                cboDeliveryStatus.Text = one.DeliveryStatus
                txtDriver.Text = one.Driver
                txtTruckNumber.Text = one.DriverNumber
                ' Delivered is stored as an integer, and only 1 ticks the box. Ticking it fires
                ' CheckedChanged, which sets the date to today, so the stored delivery date must
                ' be assigned afterwards to win.
                chkbxDelivered.Checked = one.Delivered = 1
                If chkbxDelivered.Checked Then dtpDateDelivered.Value = one.DeliveryDate
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Clears the delivery fields, the status label and both lists. The milestone date pickers are
    ''' left as they are.
    ''' </summary>
    Private Sub Releasecleaner()
        chkbxDelivered.Checked = False
        ' Unticking the box above may already have put the marker date here through
        ' CheckedChanged. This line overwrites it with today.
        dtpDateDelivered.Value = Now.Date
        txtDeliveryRemarks.Text = ""
        txtFinalDestination.Text = ""
        cboDeliveryStatus.Text = ""
        txtDriver.Text = ""
        txtTruckNumber.Text = ""
        lblReleaseSaveResults.Text = ""
        lvRelease1.ClearObjects()
        lvPackages.ClearObjects()
    End Sub

    ''' <summary>Shows only the shipments of house UnifiedHouseID in the delivery list.</summary>
    Private Sub LoadAllListsByHouseID()
        Try
            Dim pkg As New package
            Dim all As ArrayList = pkg.selectTransportItems
            FlagSingleHouse = True
            ' Filters in memory after loading every pending item, keeping those whose house ID
            ' equals UnifiedHouseID. No match gives an empty list.
            lvDeliveryPending.SetObjects((From p As package In all Where p.norrarix.norrarixid = UnifiedHouseID Select p).ToList)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Shows only the shipments of the bill of lading in txtBL in the delivery list.</summary>
    Private Sub LoadAllListsByHouseBL()
        Try
            Dim pkg As New package
            Dim all As ArrayList = pkg.selectTransportItems
            FlagSingleHouse = True
            ' Keeps items whose bill of lading equals the whole text of txtBL, so partial input
            ' matches nothing.
            lvDeliveryPending.SetObjects((From p As package In all Where p.norrarix.billoflading = txtBL.Text Select p).ToList)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>Saves the transport delivery record of house NorrarixID_Delivery from the form.</summary>
    Private Sub btnReleaseAdd_Click(sender As Object, e As EventArgs) Handles btnReleaseAdd.Click
        If NorrarixID_Delivery = 0 Then
            MsgBox("Please select BL")
            Exit Sub
        End If
        Try
            Dim delivery As New trackingtransportdelivery
            With delivery
                ' Each date is saved with its time part removed, so two saves on the same day
                ' store identical values.
                .House = New norrarix(NorrarixID_Delivery)
                .PreAlertDate = dtpPreAlertDate.Value.Date
                .DocCompleteDate = dtpDocCompleteDate.Value.Date
                .LoadDate = dtpLoadDate.Value.Date
                .TransitYardDate = dtpTransitDate.Value.Date
                .DepartureDate = dtpDepartureDate.Value.Date
                .ATABorderDate = dtpATABorderDate.Value.Date
                .ATAFPODate = dtpATAFPODate.Value.Date
                .EmptyReturnDate = dtpEmptyReturnDate.Value.Date
                .FinalDestination = txtFinalDestination.Text
                ' Stored as 1 or 0, matching the test in fillRelease.
                .Delivered = IIf(chkbxDelivered.Checked, 1, 0)
                ' Saved even when the box is unticked, so an undelivered record carries the marker
                ' date set by CheckedChanged.
                .DeliveryDate = dtpDateDelivered.Value.Date
                .Remarks = txtDeliveryRemarks.Text
                .DeliveryStatus = cboDeliveryStatus.Text
                .Driver = txtDriver.Text
                .DriverNumber = txtTruckNumber.Text
                .DelUser = New User(myuserid)
            End With
            ' Shortages are saved, and the lists reloaded, only when the delivery record update
            ' succeeds. fillRelease then shows the record as stored.
            If delivery.EditTrackingTransportDelivery Then
                SaveShortages()
                lblReleaseSaveResults.Text = "Update successful"
                loadDeliveryPendingShipment()
                fillRelease()
            Else
                lblReleaseSaveResults.Text = "Not updated"
            End If
            ' Started after both success and failure, so either status message disappears on the
            ' timer's first tick.
            worker.Start()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnReleaseCancel_Click(sender As Object, e As EventArgs) Handles btnReleaseCancel.Click
        Releasecleaner()
    End Sub

    Private Sub chkbxDelivered_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxDelivered.CheckedChanged
        ' An undelivered house keeps the 01-01-2001 "no date" marker.
        dtpDateDelivered.Enabled = chkbxDelivered.Checked
        dtpDateDelivered.Value = IIf(chkbxDelivered.Checked, Now.Date, CDate("01-01-2001"))
    End Sub

    Private Sub dtpDateDelivered_CloseUp(sender As Object, e As EventArgs) Handles dtpDateDelivered.CloseUp
        ' Only the date parts are compared, so any time later today is accepted. A future pick is
        ' pulled back to now, and the save strips its time.
        If dtpDateDelivered.Value.Date > Now.Date Then
            MsgBox("Delivery date cannot be in the future", MsgBoxStyle.Information, "Delivery Date")
            dtpDateDelivered.Value = Now
        End If
    End Sub

    Private Sub krNavShipment_SelectedPageChanged(sender As Object, e As EventArgs) Handles krNavShipment.SelectedPageChanged
        NorrarixID_Delivery = 0
        ' Reloads the full pending list only when no filter is active and the delivery page is the
        ' one now shown. Any other page change only clears the selected house.
        If FlagSingleHouse = False And krNavShipment.SelectedPage Is krPageDelivery Then loadDeliveryPendingShipment()
    End Sub

    ''' <summary>Opens the resource center on the house picked.</summary>
    Private Sub lnkInfo_LinkClicked(sender As Object, e As EventArgs) Handles lnkInfo.LinkClicked
        Dim rc As New UIResourceCenter(0, NorrarixID_Common)
        rc.MdiParent = MainForm1
        rc.Show()
    End Sub

    ''' <summary>
    ''' Works as a one-shot timer: it clears the save message once and stops until the next save
    ''' starts it again.
    ''' </summary>
    Private Sub worker_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        lblReleaseSaveResults.Text = ""
        worker.Stop()
    End Sub
End Class
