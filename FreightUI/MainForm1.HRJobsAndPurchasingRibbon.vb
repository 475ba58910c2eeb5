' Maps ribbon buttons to the screens they open. Apart from the TRANSPORT tab change handler, every
' handler with code here responds to a click. Most handlers build a new form and pass it to
' showForm, which makes it an MDI child of this window and first closes the active child if that
' child's Name matches. The rest open modal dialogs in one of two ways: through a designer default
' instance, whose control values persist between openings, or through a new instance that is
' disposed once ShowDialog returns. Option Strict Off matters here because showForm takes its Form
' ByRef, and copying that parameter back into a variable typed as a derived form is a narrowing
' conversion that Option Strict On rejects.
Option Strict Off

Imports System.Windows
Imports LansaVex
Imports System.Windows.Forms
Imports System
Imports ComponentFactory.Krypton.Workspace
Imports System.ComponentModel
Imports ComponentFactory.Krypton.Toolkit
Imports FreightUI.SharedSubs
Imports ComponentFactory.Krypton.Navigator
Imports System.Deployment
Imports System.Deployment.Application

Partial Public Class MainForm1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Opens the outgoing-package selection screen. Two quick clicks leave one window when the
    ''' first copy is still the active child with the same Name. A copy that is open but not active
    ''' is left open, so two can coexist.
    ''' </summary>
    Private Sub krbtnSelectOutgoingPackages_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles krbtnSelectOutgoingPackages.Click
        ' A new instance is created on every click and passed to showForm. This handler keeps no
        ' reference to it.
        Dim frmview As New UISelectWarehseOutgoingPackages
        ' showForm copies its ByRef parameter back into frmview when it returns. It never
        ' reassigns that parameter, so frmview still refers to the form that was just shown.
        showForm(frmview)
    End Sub
    ''' <summary>
    ''' This method has no Handles clause, so it runs only for a control attached with AddHandler,
    ''' and this file attaches none.
    ''' </summary>
    Private Sub krbtnWarehouseInvoice_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Show(Me) shows the default instance modelessly with this window as its owner rather than
        ' as an MDI child, so it stays in front of the main window and minimizes along with it.
        UIWarehouseInvoice.Show(Me)
    End Sub

    ''' <summary>
    ''' This also has no Handles clause. Unlike the handler above, it builds a new
    ''' UIWarehouseInvoiceList and routes it through showForm.
    ''' </summary>
    Private Sub krbtnWarehouseInvoiceList_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim frmview As New UIWarehouseInvoiceList
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' krbtnDashboad, krbtnDashBoard and krMgtbtnDashBoard are three separate buttons. They open
    ''' StartPage, UIAccountingDashboard and UIDashBoard respectively, and the first two names
    ''' differ only in spelling.
    ''' </summary>
    Private Sub krbtnDashboad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles krbtnDashboad.Click
        ' Each click creates a fresh StartPage. If a StartPage with the same Name is the active
        ' child, showForm closes it before showing this one.
        Dim frmView As New StartPage
        showForm(frmView)
    End Sub

    ''' <summary>
    ''' This views the outgoing packages list. krbtnSelectOutgoingPackages opens the separate
    ''' selection screen.
    ''' </summary>
    Private Sub krbtnViewOutGoingPackages_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles krbtnViewOutGoingPackages.Click
        Dim frmView As New UIOutgoingPackages
        showForm(frmView)
    End Sub

    ''' <summary>
    ''' Only the button number identifies this handler. It opens the warehouse outgoing packages
    ''' report as an MDI child.
    ''' </summary>
    Private Sub KryptonRibbonGroupButton13_Click(sender As Object, e As EventArgs) Handles KryptonRibbonGroupButton13.Click
        Dim frmView As New UIWarehouseOutGoingPackagesRpt
        showForm(frmView)
    End Sub

    ''' <summary>
    ''' Opens the warehouse shelves report through the same showForm path as the other reports.
    ''' </summary>
    Private Sub KryptonRibbonGroupButton11_Click(sender As Object, e As EventArgs) Handles KryptonRibbonGroupButton11.Click
        Dim frmview As New UIWarehouseShelvesRpt
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' The method name does not match the Handles clause: this runs for krbtnAccountingBLTracking.
    ''' krbtnTransportBillDispatch opens the same form type, each click giving its own instance.
    ''' </summary>
    Private Sub krbtnReadyForBilling_Click(sender As Object, e As EventArgs) Handles krbtnAccountingBLTracking.Click
        Dim frmView As New UIShipmentReadyForBilling
        showForm(frmView)
    End Sub

    ''' <summary>
    ''' Company activities open UIHrReminders. This is a different form from the UIMyReminders
    ''' dialog that a text click on the third taskbar notifier opens.
    ''' </summary>
    Private Sub krbtnCompanyActivities_Click(sender As Object, e As EventArgs) Handles krbtnCompanyActivities.Click
        Dim frmview As New UIHrReminders
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' krbtnApplyForleave opens UILeaveManagement too, so a change to that form affects both ribbon
    ''' entries.
    ''' </summary>
    Private Sub krbtnEmployeeLeave_Click(sender As Object, e As EventArgs) Handles krbtnEmployeeLeave.Click
        Dim frmView As New UILeaveManagement
        showForm(frmView)
    End Sub

    Private Sub krbtnHREmployees_Click(sender As Object, e As EventArgs) Handles krbtnHREmployees.Click
        ' Employee records open in UIEmployeeNew as an MDI child, not as a modal dialog.
        Dim frmView As New UIEmployeeNew
        showForm(frmView)
    End Sub

    Private Sub krbtnAddHolidays_Click(sender As Object, e As EventArgs) Handles krbtnAddHolidays.Click
        ' A new instance is created per click, so nothing carries over from an earlier opening,
        ' unlike the dialogs shown through a default instance. ShowDialog blocks until the dialog
        ' closes.
        Dim dia As New UIAddHolidays
        dia.ShowDialog()
        ' A form closed after ShowDialog is hidden, not disposed. Dispose therefore releases the
        ' dialog's window and controls here. The next click builds a new one anyway.
        dia.Dispose()
    End Sub

    ''' <summary>
    ''' The invoice age report opens as an MDI child.
    ''' </summary>
    Private Sub krbtnInvoiceAge_Click(sender As Object, e As EventArgs) Handles krbtnInvoiceAge.Click
        Dim frmview As New UIInvoiceAgeReport
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' The employee leave timetable report is a different type from UILeaveManagement.
    ''' </summary>
    Private Sub krbtnHrEmployeeLeaveSchedule_Click(sender As Object, e As EventArgs) Handles krbtnHrEmployeeLeaveSchedule.Click
        Dim frmview As New UIEmployeeLeaveTimeTableRpt
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' The button name and the form name differ here, so trace this screen by
    ''' UICurrentClearingUpdate.
    ''' </summary>
    Private Sub krbtnJobCurrentState_Click(sender As Object, e As EventArgs) Handles krbtnJobCurrentState.Click
        Dim frmview As New UICurrentClearingUpdate
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' Opens UIMarketing. krbtnMarketingReport opens the separate UIMarketingReport type.
    ''' </summary>
    Private Sub KryptonRibbonGroupButton12_Click_1(sender As Object, e As EventArgs) Handles KryptonRibbonGroupButton12.Click
        Dim frmView As New UIMarketing
        showForm(frmView)
    End Sub

    Private Sub krbtnApplyForleave_Click(sender As Object, e As EventArgs) Handles krbtnApplyForleave.Click
        ' This opens the same form type as krbtnEmployeeLeave. Each click creates its own
        ' instance.
        Dim frmView As New UILeaveManagement
        showForm(frmView)
    End Sub

    ''' <summary>
    ''' Current job progress is shown by UITrackingContainers.
    ''' </summary>
    Private Sub krbtnCurrentJobProgress_Click(sender As Object, e As EventArgs) Handles krbtnCurrentJobProgress.Click
        Dim frmview As New UITrackingContainers
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' This is wired to krbtnAccountsTrackingReport despite the method name.
    ''' </summary>
    Private Sub krbtnInvoiceDeliveryReport_Click(sender As Object, e As EventArgs) Handles krbtnAccountsTrackingReport.Click
        Dim frmView As New UIBillInvoiceTracking
        showForm(frmView)
    End Sub

    ''' <summary>
    ''' krConsoShipmentReport opens UIFreehandReport, a different type from
    ''' UIShipmentConsoMonitoring.
    ''' </summary>
    Private Sub KryptonRibbonGroupButton14_Click(sender As Object, e As EventArgs) Handles KryptonRibbonGroupButton14.Click
        Dim frmview As New UIShipmentConsoMonitoring
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' This has no Handles clause and no AddHandler in this file. When attached to a control, it
    ''' opens UISMSReport through showForm.
    ''' </summary>
    Private Sub krbtnSMS_Click(sender As Object, e As EventArgs)
        Dim frmview As New UISMSReport
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' AddCompanyVehicle opens as an MDI child. The vehicle sticker and log book forms below open
    ''' modally instead.
    ''' </summary>
    Private Sub KryptonRibbonGroupButton15_Click(sender As Object, e As EventArgs) Handles KryptonRibbonGroupButton15.Click
        Dim frmview As New AddCompanyVehicle
        showForm(frmview)
    End Sub

    Private Sub krbtnItemsExpiring_Click(sender As Object, e As EventArgs) Handles krbtnItemsExpiring.Click
        ' ShowDialog is called on the form's default instance rather than a new one. Later clicks
        ' show that same object again as long as it has not been disposed, and values left in its
        ' controls are still there. The call blocks until the dialog closes.
        UILogStickers.ShowDialog()
    End Sub

    Private Sub KryptonRibbonGroupButton16_Click(sender As Object, e As EventArgs) Handles KryptonRibbonGroupButton16.Click
        ' This uses the same default-instance pattern as krbtnItemsExpiring. The main window is
        ' blocked until UIAddvehiclestickers closes, and its fields keep their last values.
        UIAddvehiclestickers.ShowDialog()
    End Sub

    Private Sub krbtnTransportLogBook_Click(sender As Object, e As EventArgs) Handles krbtnTransportLogBook.Click
        ' LogBookEntry is a default instance. A second click after closing shows the same object
        ' again unless that object has been disposed.
        LogBookEntry.ShowDialog()
    End Sub

    Private Sub krbtnTransportPage_Click(sender As Object, e As EventArgs) Handles krbtnTransportPage.Click
        ' The flag is set before the page opens, so the next selection of the TRANSPORT tab also
        ' opens a start page. In this class, this button and the tab change handler are the only
        ' places that touch the flag.
        transOpenFlag = True
        ' This goes through showForm, so a StartPageTransport with the same Name that is the
        ' active child is closed and replaced rather than duplicated.
        Dim frmview As New StartPageTransport
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' This opens StartPageTransport when the TRANSPORT tab is selected, but only while
    ''' transOpenFlag is True. After one automatic opening the flag is cleared, so switching back
    ''' and forth between tabs does not keep adding pages until krbtnTransportPage sets the flag
    ''' again.
    ''' </summary>
    Private Sub freightRibbon_SelectedTabChanged(sender As Object, e As EventArgs) Handles freightRibbon.SelectedTabChanged
        ' Any exception here is swallowed so a tab change never surfaces an error. This also
        ' covers SelectedTab being Nothing, where reading Text would throw.
        Try

            If transOpenFlag = True Then
                ' This is an exact, case-sensitive comparison against the tab caption, not a check
                ' of the tab object. A caption of "Transport" would not match.
                If freightRibbon.SelectedTab.Text = "TRANSPORT" Then

                    Dim frmview As New StartPageTransport

                    showForm(frmview)

                    ' The flag is cleared only after showForm returns. If creating or showing the
                    ' page throws, the flag stays True and the next selection of the tab tries
                    ' again.
                    transOpenFlag = False

                End If

            End If

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' The vehicle detail report is built new on each click.
    ''' </summary>
    Private Sub krbtnVehicleDetailRpt_Click(sender As Object, e As EventArgs) Handles krbtnVehicleDetailRpt.Click
        Dim frmview As New UIAllVehicleDetails
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' Opens UIMarketingReport. It is separate from the UIMarketing screen and from the management
    ''' UIDepartmentBLTotalsMgt report.
    ''' </summary>
    Private Sub krbtnMarketingReport_Click(sender As Object, e As EventArgs) Handles krbtnMarketingReport.Click
        Dim frmView As New UIMarketingReport
        showForm(frmView)
    End Sub

    Private Sub krbtnEmailSettings_Click(sender As Object, e As EventArgs) Handles krbtnEmailSettings.Click
        ' Mail settings open modally from the default instance. Values typed but not saved stay in
        ' its controls and show again on the next opening.
        FrmMailSettings.ShowDialog()
    End Sub

    ''' <summary>
    ''' The conso shipment report button opens UIFreehandReport.
    ''' </summary>
    Private Sub krConsoShipmentReport_Click(sender As Object, e As EventArgs) Handles krConsoShipmentReport.Click
        Dim frmview As New UIFreehandReport
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' UITrackingPendingBL is one of three pending-BL screens. UIPendingBLs and
    ''' UIDocumentationPendingBLs are the others, opened by krbtnTrackBLDates and
    ''' btnPendingDocumentation.
    ''' </summary>
    Private Sub krbtnClientJobPending_Click(sender As Object, e As EventArgs) Handles krbtnClientJobPending.Click
        Dim frmview As New UITrackingPendingBL
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' Opens UIExportContainerDetails for the container activities button.
    ''' </summary>
    Private Sub krbtnContainerActivities_Click(sender As Object, e As EventArgs) Handles krbtnContainerActivities.Click
        Dim frmview As New UIExportContainerDetails
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' Opens the booking containers report.
    ''' </summary>
    Private Sub KryptonRibbonGroupButton18_Click(sender As Object, e As EventArgs) Handles KryptonRibbonGroupButton18.Click
        Dim frmview As New UIBookingContainersRpt
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' Opens UIExportPending.
    ''' </summary>
    Private Sub KryptonRibbonGroupButton17_Click(sender As Object, e As EventArgs) Handles KryptonRibbonGroupButton17.Click
        Dim frmview As New UIExportPending
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' Cheque payments use a fresh modal dialog that is disposed after it closes. The outgoing
    ''' cheques list below is an MDI child instead.
    ''' </summary>
    Private Sub krbtnChequePayments_Click(sender As Object, e As EventArgs) Handles krbtnChequePayments.Click
        Dim dia As New UIExpenseChequePayments
        dia.ShowDialog()
        dia.Dispose()
    End Sub

    Private Sub krbtnOutGoingCheques_Click(sender As Object, e As EventArgs) Handles krbtnOutGoingCheques.Click
        Dim frmview As New UIOutGoingCheques
        showForm(frmview)
    End Sub

    Private Sub krbtnHrDepartment_Click(sender As Object, e As EventArgs) Handles krbtnHrDepartment.Click
        ' Department maintenance is modal on a default instance, so the main window waits until it
        ' closes.
        UIDept.ShowDialog()
    End Sub

    Private Sub krbtnSetLeaveDays_Click(sender As Object, e As EventArgs) Handles krbtnSetLeaveDays.Click
        ' Leave entitlements use the default instance too, and its field values carry over between
        ' openings.
        UIEmployeeLeaveEntitlement.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the client email audit list.
    ''' </summary>
    Private Sub krbtnEmailAudit_Click(sender As Object, e As EventArgs) Handles krbtnEmailAudit.Click
        Dim frmview As New UIClientEmailAuditList
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' frmDocumentManagement goes through showForm like the report screens.
    ''' </summary>
    Private Sub krbtnDocumentManagement_Click(sender As Object, e As EventArgs) Handles krbtnDocumentManagement.Click
        Dim frmview As New frmDocumentManagement
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' One handler serves two buttons, so krbtnTruckInterchangeTrips also opens UIDriverAllowance.
    ''' Changing the form here changes both buttons.
    ''' </summary>
    Private Sub krbtnDriverAllowances_Click(sender As Object, e As EventArgs) Handles krbtnDriverAllowances.Click, krbtnTruckInterchangeTrips.Click
        ' Both buttons create a UIDriverAllowance, so showForm treats a click on either one the
        ' same way when one of these windows is the active child.
        Dim frmview As New UIDriverAllowance
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' The cash requests button opens the petty cash request report.
    ''' </summary>
    Private Sub krbtnCashRequests_Click(sender As Object, e As EventArgs) Handles krbtnCashRequests.Click
        Dim frmview As New UIPettyCashRequestRpt
        showForm(frmview)
    End Sub

    Private Sub KrbtnQuickEntry_Click(sender As Object, e As EventArgs) Handles KrbtnQuickEntry.Click
        ' NewEntry is shown modally through its default instance.
        NewEntry.ShowDialog()
    End Sub

    ''' <summary>
    ''' The stevedore button opens UIPortCalls.
    ''' </summary>
    Private Sub krbtnStevedore_Click(sender As Object, e As EventArgs) Handles krbtnStevedore.Click
        Dim frmview As New UIPortCalls
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' Opens UIMergeCharges as an MDI child.
    ''' </summary>
    Private Sub krbtnMergeCharges_Click(sender As Object, e As EventArgs) Handles krbtnMergeCharges.Click
        Dim frmview As New UIMergeCharges
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' BL entry opens the UIBLEntrySummary list rather than an entry dialog.
    ''' </summary>
    Private Sub krbtnBLEntry_Click(sender As Object, e As EventArgs) Handles krbtnBLEntry.Click
        Dim frmview As New UIBLEntrySummary
        showForm(frmview)
    End Sub


    ''' <summary>
    ''' Transported containers open UIContainersToLoad.
    ''' </summary>
    Private Sub krbtnTransportedContainers_Click(sender As Object, e As EventArgs) Handles krbtnTransportedContainers.Click
        Dim frmview As New UIContainersToLoad
        showForm(frmview)
    End Sub


    ''' <summary>
    ''' Opens UIPendingBLs.
    ''' </summary>
    Private Sub krbtnTrackBLDates_Click(sender As Object, e As EventArgs) Handles krbtnTrackBLDates.Click
        Dim frmview As New UIPendingBLs
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' Tagging BLs to a department uses UIDepartmentBLs. krbtnDepartmentBLs opens
    ''' UIDepartmentInitiatedBLs instead.
    ''' </summary>
    Private Sub krbtnTagBLDept_Click(sender As Object, e As EventArgs) Handles krbtnTagBLDept.Click
        Dim frmview As New UIDepartmentBLs
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' Opens UIContainersAtTerminal.
    ''' </summary>
    Private Sub krbtnContainersAtTerminal_Click(sender As Object, e As EventArgs) Handles krbtnContainersAtTerminal.Click
        Dim frmview As New UIContainersAtTerminal
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' Opens the demurrage screen UIDemmurage.
    ''' </summary>
    Private Sub krbtnDemurrageInfo_Click(sender As Object, e As EventArgs) Handles krbtnDemurrageInfo.Click
        Dim frmview As New UIDemmurage
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' This handles krbtnVendorStatement1. The method name leaves off the trailing 1.
    ''' </summary>
    Private Sub krbtnVendorStatement_Click(sender As Object, e As EventArgs) Handles krbtnVendorStatement1.Click
        Dim frmview As New UIVendorStatement
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' The duty reports button opens UIBillOfEntryReports.
    ''' </summary>
    Private Sub krbtnDutyReports_Click(sender As Object, e As EventArgs) Handles krbtnDutyReports.Click
        Dim frmview As New UIBillOfEntryReports
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' Opens the third-party transport trips summary.
    ''' </summary>
    Private Sub krbtnThirdPartyTransport_Click(sender As Object, e As EventArgs) Handles krbtnThirdPartyTransport.Click
        Dim frmview As New UIThirdPartyTransportTripsSummary
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' Opens UISaturdayReports.
    ''' </summary>
    Private Sub krbtnSaturdayJobs_Click(sender As Object, e As EventArgs) Handles krbtnSaturdayJobs.Click
        Dim frmview As New UISaturdayReports
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' This is wired to krMgtConsoReport, not KryptonRibbonGroupButton19. That button is handled by
    ''' KryptonRibbonGroupButton19_Click_1 below. The Handles clause, not the method name, decides
    ''' which button runs which method.
    ''' </summary>
    Private Sub KryptonRibbonGroupButton19_Click(sender As Object, e As EventArgs) Handles krMgtConsoReport.Click
        Dim frmview As New UIConsolSummary
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' The air shipment report opens UIAirShipment. krbtnAirwaybillList opens the separate
    ''' UIAirShipmentList.
    ''' </summary>
    Private Sub krMgtbtnAirshipmentReport_Click(sender As Object, e As EventArgs) Handles krMgtbtnAirshipmentReport.Click
        Dim frmview As New UIAirShipment
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' This handles krMgtbtnDashBoard despite its name. krbtnDashBoard itself is handled by
    ''' krbtnDashBoard_Click_1.
    ''' </summary>
    Private Sub krbtnDashBoard_Click(sender As Object, e As EventArgs) Handles krMgtbtnDashBoard.Click
        Dim frmview As New UIDashBoard
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' Opens UIDepartmentInitiatedBLs.
    ''' </summary>
    Private Sub krbtnDepartmentBLs_Click_1(sender As Object, e As EventArgs) Handles krbtnDepartmentBLs.Click
        Dim frmview As New UIDepartmentInitiatedBLs
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' UIGCNetSummary is also opened by krbtnDocumentationRpt, so both buttons share one screen
    ''' type.
    ''' </summary>
    Private Sub krMgtbtnDocumentation_Click(sender As Object, e As EventArgs) Handles krMgtbtnDocumentation.Click
        Dim frmview As New UIGCNetSummary
        showForm(frmview)
    End Sub

    Private Sub krbtnDocumentationRpt_Click(sender As Object, e As EventArgs) Handles krbtnDocumentationRpt.Click
        ' This opens the same form type as krMgtbtnDocumentation.
        Dim frmview As New UIGCNetSummary
        showForm(frmview)
    End Sub

    Private Sub krbtnSalaryAdvance_Click(sender As Object, e As EventArgs) Handles krbtnSalaryAdvance.Click
        ' Salary advances are entered modally through the default instance.
        UISalaryAdvance.ShowDialog()
    End Sub

    Private Sub krbtnPayrollOptions_Click(sender As Object, e As EventArgs) Handles krbtnPayrollOptions.Click
        ' Payroll options use the default instance as well.
        UIPayrollOptions.ShowDialog()
    End Sub

    Private Sub krbtnProcessedSalaries_Click(sender As Object, e As EventArgs) Handles krbtnProcessedSalaries.Click
        ' Processed salaries open as an MDI child.
        Dim frmview As New UISalaries
        showForm(frmview)
    End Sub

    Private Sub krbtnYearlyReports_Click(sender As Object, e As EventArgs) Handles krbtnYearlyReports.Click
        ' UIYearlyReports is a different type from UIYearlyReportsAllDepts, which
        ' krbtnAllImportsReport opens.
        Dim frmview As New UIYearlyReports
        showForm(frmview)
    End Sub

    Private Sub krbtnHRProccessedRpt_Click(sender As Object, e As EventArgs) Handles krbtnHRProccessedRpt.Click

    End Sub

    Private Sub krbtnDailyUpdates_Click(sender As Object, e As EventArgs) Handles krbtnDailyUpdates.Click
        ' Opens the daily HR report.
        Dim frmview As New UIDailyHRReport
        showForm(frmview)
    End Sub

    Private Sub krbtnEmployeeReports_Click(sender As Object, e As EventArgs) Handles krbtnEmployeeReports.Click
        ' Opens UIHREmployeeReports1.
        Dim frmview As New UIHREmployeeReports1
        showForm(frmview)
    End Sub


    Private Sub krbtnTruckTripReport_Click(sender As Object, e As EventArgs) Handles krbtnTruckTripReport.Click
        ' krbtnTruckTripReport opens UIDayTruckTrips1, while krbtnTruckTrip opens UIDayTruckTrips,
        ' a different type.
        Dim frmview As New UIDayTruckTrips1
        showForm(frmview)
    End Sub


    Private Sub MainForm1_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing

    End Sub

    ''' <summary>
    ''' This handles KryptonRibbonGroupButton19 and shows the default instance, so its state
    ''' persists between openings while it is not disposed.
    ''' </summary>
    Private Sub KryptonRibbonGroupButton19_Click_1(sender As Object, e As EventArgs) Handles KryptonRibbonGroupButton19.Click
        UINonInvoiceClients.ShowDialog()
    End Sub

    Private Sub krbtnMgtMarketingRpt_Click(sender As Object, e As EventArgs) Handles krbtnMgtMarketingRpt.Click
        ' The management marketing report opens UIDepartmentBLTotalsMgt.
        Dim frmview As New UIDepartmentBLTotalsMgt
        showForm(frmview)
    End Sub


    ''' <summary>
    ''' This has no Handles clause, so a click reaches it only through AddHandler. It opens
    ''' UIDeliveryNote.
    ''' </summary>
    Private Sub krbtnInDelNote_Click(sender As Object, e As EventArgs)
        Dim frmview As New UIDeliveryNote
        showForm(frmview)
    End Sub

    Private Sub krbtnEnterPurchaseOrder_Click(sender As Object, e As EventArgs) Handles krbtnEnterPurchaseOrder.Click
        ' A purchase order is entered in a modal default instance. Managing and receiving orders,
        ' below, open as MDI children.
        UIEnterPurchaseOrder.ShowDialog()
    End Sub

    Private Sub krbtnManagePurchaseOrders_Click(sender As Object, e As EventArgs) Handles krbtnManagePurchaseOrders.Click
        ' Opens UIManagePurchaseOrders.
        Dim frmview As New UIManagePurchaseOrders
        showForm(frmview)
    End Sub

    Private Sub krbtnReceivePurchaseOrders_Click(sender As Object, e As EventArgs) Handles krbtnReceivePurchaseOrders.Click
        ' Opens UIReceivePurchaseOrders. krbtnPurchases opens the separate
        ' UIPurchaseOrderReceived.
        Dim frmview As New UIReceivePurchaseOrders
        showForm(frmview)
    End Sub

    Private Sub krbtnIssueItems_Click(sender As Object, e As EventArgs) Handles krbtnIssueItems.Click
        ' Issuing items opens IssueItemsNew.
        Dim frmview As New IssueItemsNew
        showForm(frmview)
    End Sub

    Private Sub krbtnItemsIssued_Click(sender As Object, e As EventArgs) Handles krbtnItemsIssued.Click
        ' Items issued but not dispatched are listed in UIIssuedItemsNotDispatched.
        Dim frmview As New UIIssuedItemsNotDispatched
        showForm(frmview)
    End Sub

    Private Sub krbtnInventory_Click(sender As Object, e As EventArgs) Handles krbtnInventory.Click
        ' Opens UIStoreinventory.
        Dim frmview As New UIStoreinventory
        showForm(frmview)
    End Sub

    Private Sub krbtnOpeningBalances_Click(sender As Object, e As EventArgs) Handles krbtnOpeningBalances.Click
        ' Opening balances open as an MDI child.
        Dim frmView As New UIOpenBalances
        showForm(frmView)
    End Sub

    ''' <summary>
    ''' This runs for krbtnProductItems, whatever the method name says.
    ''' </summary>
    Private Sub KryptonRibbonGroupButton30_Click(sender As Object, e As EventArgs) Handles krbtnProductItems.Click
        UIAddProductItems.ShowDialog()
    End Sub

    Private Sub krbtnSuppliers_Click(sender As Object, e As EventArgs) Handles krbtnSuppliers.Click
        ' Suppliers are maintained in a modal default instance of AddSuppliers.
        AddSuppliers.ShowDialog()
    End Sub

    Private Sub krbtnRuningTotals_Click(sender As Object, e As EventArgs) Handles krbtnRuningTotals.Click
        ' Opens UIRunningTotalReport.
        Dim frmview As New UIRunningTotalReport
        showForm(frmview)
    End Sub

    Private Sub krbtnListRequests_Click(sender As Object, e As EventArgs) Handles krbtnListRequests.Click
        ' The requests list is an MDI child. A new requisition, below, is modal.
        Dim frmview As New UIRequests
        showForm(frmview)
    End Sub

    Private Sub krbtnRequest_Click(sender As Object, e As EventArgs) Handles krbtnRequest.Click
        ' UINewRequisition is a default instance, so a partly filled requisition stays in its
        ' controls between openings.
        UINewRequisition.ShowDialog()
    End Sub

    Private Sub krbtnStockIssues_Click(sender As Object, e As EventArgs) Handles krbtnStockIssues.Click
        ' Opens UIStockIssues.
        Dim frmview As New UIStockIssues
        showForm(frmview)
    End Sub

    Private Sub krbtnPurchases_Click(sender As Object, e As EventArgs) Handles krbtnPurchases.Click
        ' Opens UIPurchaseOrderReceived.
        Dim frmview As New UIPurchaseOrderReceived
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' The day books button opens UIPettCashTransactionsCredits.
    ''' </summary>
    Private Sub krbtnDayBooks_Click(sender As Object, e As EventArgs) Handles krbtnDayBooks.Click
        Dim frmview As New UIPettCashTransactionsCredits
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' This handles krbtnPortStaffJobs. The method name omits "Jobs".
    ''' </summary>
    Private Sub krbtnPortStaff_Click(sender As Object, e As EventArgs) Handles krbtnPortStaffJobs.Click
        Dim frmview As New UIOperationsLineStaff
        showForm(frmview)
    End Sub

    Private Sub krbtnTruckTrip_Click(sender As Object, e As EventArgs) Handles krbtnTruckTrip.Click
        ' Opens UIDayTruckTrips.
        Dim frmview As New UIDayTruckTrips
        showForm(frmview)
    End Sub

    Private Sub krbtnExWhse_Click(sender As Object, e As EventArgs) Handles krbtnExWhse.Click
        ' Ex-warehousing entry is modal on the default instance.
        ExWarehousingEntry.ShowDialog()
    End Sub

    Private Sub krbtnDelayedTmnalRel_Click(sender As Object, e As EventArgs) Handles krbtnDelayedTmnalRel.Click
        ' Opens UIDelayedTerminalReleaseBLs.
        Dim frmview As New UIDelayedTerminalReleaseBLs
        showForm(frmview)
    End Sub

    Private Sub KryptonRibbonGroupButton21_Click(sender As Object, e As EventArgs) Handles KryptonRibbonGroupButton21.Click
        ' Opens UIHRREportByDate.
        Dim frmview As New UIHRREportByDate
        showForm(frmview)
    End Sub

    Private Sub KryptonRibbonGroupButton22_Click_1(sender As Object, e As EventArgs) Handles KryptonRibbonGroupButton22.Click
        ' The interchange waybill screen and its report, in the next handler, are separate types.
        Dim frmView As New UIInterchangeWaybill
        showForm(frmView)
    End Sub

    Private Sub KryptonRibbonGroupButton23_Click_1(sender As Object, e As EventArgs) Handles KryptonRibbonGroupButton23.Click
        ' Opens UIInterchangeWaybillRpt.
        Dim frmView As New UIInterchangeWaybillRpt
        showForm(frmView)
    End Sub

    Private Sub btnPendingDocumentation_Click(sender As Object, e As EventArgs) Handles btnPendingDocumentation.Click
        ' Opens UIDocumentationPendingBLs.
        Dim frmview As New UIDocumentationPendingBLs
        showForm(frmview)
    End Sub

    Private Sub krbtnAuditTrail_Click(sender As Object, e As EventArgs) Handles krbtnAuditTrail.Click
        ' Opens UIAuditTrail as an MDI child.
        Dim frmview As New UIAuditTrail
        showForm(frmview)
    End Sub

    Private Sub krbtnStaffUpdates_Click(sender As Object, e As EventArgs) Handles krbtnStaffUpdates.Click
        ' Opens UIStaffUpdates.
        Dim frmView As New UIStaffUpdates
        showForm(frmView)
    End Sub

    Private Sub krbtnTransportBillDispatch_Click(sender As Object, e As EventArgs) Handles krbtnTransportBillDispatch.Click
        ' This is the second button that opens UIShipmentReadyForBilling.
        ' krbtnAccountingBLTracking also opens it.
        Dim frmview As New UIShipmentReadyForBilling
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' This handles krbtnChartOfAccounts1.
    ''' </summary>
    Private Sub krbtnChartofAccounts_Click(sender As Object, e As EventArgs) Handles krbtnChartOfAccounts1.Click
        Dim frmview As New UIChartOfAccounts
        showForm(frmview)
    End Sub

    Private Sub krbtnClientInfo_Click(sender As Object, e As EventArgs) Handles krbtnClientInfo.Click
        ' Opens UIClientInfo.
        Dim frmview As New UIClientInfo
        showForm(frmview)
    End Sub


    Private Sub krbtnProfitLoss_Click(sender As Object, e As EventArgs) Handles krbtnProfitLoss.Click
        ' Opens the profit and loss by period report.
        Dim frmview As New UIProfitAndLossByPeriod
        showForm(frmview)
    End Sub


    Private Sub krbtnDashBoard_Click_1(sender As Object, e As EventArgs) Handles krbtnDashBoard.Click
        ' krbtnDashBoard opens the accounting dashboard, UIAccountingDashboard.
        Dim frmview As New UIAccountingDashboard
        showForm(frmview)
    End Sub

    Private Sub krbtnOutsideTrucks_Click(sender As Object, e As EventArgs) Handles krbtnOutsideTrucks.Click
        ' Outside trucks are kept in a modal default instance.
        UIOutsideTrucks.ShowDialog()
    End Sub

    Private Sub krbtnAllExpenses_Click(sender As Object, e As EventArgs) Handles krbtnAllExpenses.Click
        ' Opens the company expenses report.
        Dim frmview As New UICompanyExpensesReport
        showForm(frmview)
    End Sub

    Private Sub krbtnGroupYearExpenses_Click(sender As Object, e As EventArgs) Handles krbtnGroupYearExpenses.Click
        ' Opens UIGroupExpensesByMonth.
        Dim frmview As New UIGroupExpensesByMonth
        showForm(frmview)
    End Sub

    Private Sub krbtnEnterBill_Click(sender As Object, e As EventArgs) Handles krbtnEnterBill.Click
        ' Bills are entered in AddBill as an MDI child, but paying them, in the next handler, uses
        ' a modal default instance.
        Dim frmview As New AddBill
        showForm(frmview)
    End Sub

    Private Sub krbtnPayBillsEntered_Click(sender As Object, e As EventArgs) Handles krbtnPayBillsEntered.Click
        ' UIPayBills keeps its state between openings while it is not disposed.
        UIPayBills.ShowDialog()
    End Sub

    ''' <summary>
    ''' This handles krbtnVendorAgeReport1.
    ''' </summary>
    Private Sub krbtnVendorAgeReport_Click(sender As Object, e As EventArgs) Handles krbtnVendorAgeReport1.Click
        Dim frmview As New UIVendorAgeReport
        showForm(frmview)
    End Sub

    Private Sub krbtnCashFlowStatement_Click(sender As Object, e As EventArgs) Handles krbtnCashFlowStatement.Click
        ' Opens UICashFlowStatement.
        Dim frmview As New UICashFlowStatement
        showForm(frmview)
    End Sub

    Private Sub krbtnCustomerTurnover_Click(sender As Object, e As EventArgs) Handles krbtnCustomerTurnover.Click
        ' Opens UIYearlyCustomerTurnover.
        Dim frmview As New UIYearlyCustomerTurnover
        showForm(frmview)
    End Sub

    Private Sub krbtnClientPayments_Click(sender As Object, e As EventArgs) Handles krbtnClientPayments.Click
        ' Opens the client payments report.
        Dim frmView As New UIClientPaymentsRpt
        showForm(frmView)
    End Sub


    Private Sub krbtnMarginsTransactions_Click(sender As Object, e As EventArgs) Handles krbtnMarginsTransactions.Click
        ' The margins transactions button opens UIAllAccountTransactions.
        Dim frmView As New UIAllAccountTransactions
        showForm(frmView)
    End Sub

    ''' <summary>
    ''' This runs for krbtnFixedAssetReport.
    ''' </summary>
    Private Sub KryptonRibbonGroupButton25_Click(sender As Object, e As EventArgs) Handles krbtnFixedAssetReport.Click
        ' Opens UIFixedAssetReportList.
        Dim frmview As New UIFixedAssetReportList
        showForm(frmview)
    End Sub

    Private Sub krbtnTransportSales1_Click(sender As Object, e As EventArgs) Handles krbtnTransportSales1.Click
        ' Transport sales open UISales.
        Dim frmview As New UISales
        showForm(frmview)
    End Sub


    Private Sub krbtnAirwaybillList_Click(sender As Object, e As EventArgs) Handles krbtnAirwaybillList.Click
        ' Opens UIAirShipmentList.
        Dim frmview As New UIAirShipmentList
        showForm(frmview)
    End Sub

    Private Sub krbtnLeaveCarriedForward_Click(sender As Object, e As EventArgs) Handles krbtnLeaveCarriedForward.Click
        ' Leave carried forward is modal on a default instance.
        UILeaveCarriedForward.ShowDialog()
    End Sub


    ''' <summary>
    ''' This has no Handles clause. When attached, it opens UIClientListLastDateCleared through
    ''' showForm.
    ''' </summary>
    Private Sub krbtnClientLastClearedDate_Click(sender As Object, e As EventArgs)
        Dim frm As New UIClientListLastDateCleared
        showForm(frm)
    End Sub

    Private Sub krbtnAllImportsReport_Click(sender As Object, e As EventArgs) Handles krbtnAllImportsReport.Click
        ' The all-imports report opens UIYearlyReportsAllDepts.
        Dim frmview As New UIYearlyReportsAllDepts
        showForm(frmview)
    End Sub

    Private Sub krbtnAllImportsByJobType_Click(sender As Object, e As EventArgs) Handles krbtnAllImportsByJobType.Click
        ' The all-imports-by-job-type button opens UIContainersByDepartment.
        Dim frmview As New UIContainersByDepartment()
        showForm(frmview)
    End Sub

    Private Sub krbtnEstimateQty_Click_1(sender As Object, e As EventArgs) Handles krbtnEstimateQty.Click
        ' Each click gets a new estimate dialog, so no earlier estimate remains in it.
        Dim dia As New UIAddEstimateCurrencyOnly()
        dia.ShowDialog()
        ' Dispose runs once ShowDialog has returned. A closed modal form is otherwise only hidden.
        dia.Dispose()
    End Sub

    Private Sub krbtnQuotationQty_Click(sender As Object, e As EventArgs) Handles krbtnShipmentQuotation.Click
        ' It handles krbtnShipmentQuotation but opens the same estimate dialog type as
        ' krbtnEstimateQty, each time as a new instance.
        Dim dia As New UIAddEstimateCurrencyOnly()
        dia.ShowDialog()
        ' This disposes the dialog, the same as the estimate handler above.
        dia.Dispose()
    End Sub

    Private Sub krbtnAssignedJobs_Click(sender As Object, e As EventArgs) Handles krbtnAssignedJobs.Click
        ' Opens UIEmployeeJobsAssigned.
        Dim frmview As New UIEmployeeJobsAssigned
        showForm(frmview)
    End Sub

    ''' <summary>
    ''' This is wired to btnTransportInvoice1. A fresh dialog is built per click, so no entry from
    ''' an earlier invoice remains.
    ''' </summary>
    Private Sub btnTransportInvoice_Click(sender As Object, e As EventArgs) Handles btnTransportInvoice1.Click
        Dim dia As New UICreateTransportInvoice()
        dia.ShowDialog()
        ' The invoice dialog is released as soon as the user closes it.
        dia.Dispose()
    End Sub

End Class
