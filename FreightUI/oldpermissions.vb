' Shows or hides the ribbon tabs, groups and buttons of MainForm1 for the signed-in user. It works
' from a user group string, numeric install and usage settings, Main* module strings, and many
' Boolean role and feature flags, none of which this class sets, so they must hold their values
' before Main_authorize runs. The method is one fixed sequence of condition blocks that write
' Visible, and in a few places Enabled. Many blocks touch the same control, so a later block
' overrides an earlier one and the block order is part of the rules. The section after the Try
' reassigns the main tabs from the Main* strings, which settles their final state.
Imports LansaVex
''' <summary>
''' Has no fields, so all state lives on MainForm1 and in the flags it reads. Some controls are only
''' ever set to True here, krGrpContainerInvoice for example, so calling the method again with
''' narrower flags does not hide what an earlier call showed.
''' </summary>
Public Class oldpermissions

    ''' <summary>
    ''' Everything up to the Catch is guarded. An exception there skips the rest of the guarded
    ''' blocks and is discarded, and control then moves on to the HRLimited, audit and Main* blocks,
    ''' which still run. A failure part way through therefore leaves controls with a mix of values
    ''' from before the failure and values from the closing section.
    ''' </summary>
    Public Sub Main_authorize()
        Try

            ' Accounting and Boss get the operational tabs here, while krbtnUsers and
            ' krbtnEmployees are hidden for both at this point. The Boss-only block below turns
            ' those two back on, so the order of these two blocks decides what Boss sees.
            If UserGroup = "Accounting" Or UserGroup = "Boss" Then
                With MainForm1
                    .krTabAccountingOperations.Visible = True
                    .krTabMaintenance.Visible = True
                    .krbTabShipment.Visible = True
                    .krTabFinancialReports.Visible = True
                    .krTabFinancialReports.Visible = True
                    .krbtnEmployees.Visible = False
                    .krbtnUsers.Visible = False
                    .krbTabShipment.Visible = True
                    ' Only installType 2 or 4 shows the payroll tab here, and any other value
                    ' leaves it as it was. The closing payroll check after the Try reassigns this
                    ' tab in every case, so this write lasts only until then.
                    If installType = 2 Or installType = 4 Then
                        .krTabPayroll.Visible = True
                    End If
                    .krTabAccountingOperations.Visible = True
                    .krGrpContainerInvoice.Visible = True
                    .krGrpSalesPettyExpenses.Visible = True
                End With
            End If


            ' Student gets the same tabs as Accounting but with payroll hidden. The employees
            ' button shown here is hidden again by the second Student block, so for Student it
            ' ends hidden.
            If UserGroup = "Student" Then
                With MainForm1
                    .krTabAccountingOperations.Visible = True
                    .krTabMaintenance.Visible = True
                    .krbTabShipment.Visible = True
                    .krTabFinancialReports.Visible = True
                    .krTabFinancialReports.Visible = True
                    .krbtnEmployees.Visible = True
                    .krbtnUsers.Visible = False
                    .krTabAccountingOperations.Visible = True
                    .krTabPayroll.Visible = False
                    .krTabPayroll.Visible = False
                    .krGrpContainerInvoice.Visible = True
                    .krGrpSalesPettyExpenses.Visible = True
                End With
            End If

            ' For Boss this runs after the shared block above, so krbtnUsers goes False there and
            ' then True here. krbtnResetDatabase is only ever set in this block and is never
            ' hidden by this method, so for other groups it keeps whatever visibility the form
            ' gave it.
            If UserGroup = "Boss" Then
                MainForm1.krbTabShipment.Visible = True
                MainForm1.krGrpConsolidation.Visible = True
                MainForm1.krbtnUsers.Visible = True
                MainForm1.krbtnEmployees.Visible = True
                MainForm1.krTabFinancialReports.Visible = True
                MainForm1.krTabAccountingOperations.Visible = True
                MainForm1.krbtnResetDatabase.Visible = True
            End If



            ' The empty Then branch leaves krgrpLineVersion untouched for "Super User" and hides
            ' it for every other group. The version block near the end shows it again for Super
            ' User. The match is on exact text, including case and the space, under VB's default
            ' binary comparison.
            If UserGroup = "Super User" Then
            Else
                With MainForm1
                    .krgrpLineVersion.Visible = False
                End With
            End If
            ' "Admin" here is the UserGroup text. The Admin Boolean tested in the GM-access block
            ' is a separate value.
            If UserGroup = "Admin" Then
                With MainForm1
                    .krbtnEmployees.Visible = False
                    .krTabFinancialReports.Visible = False
                    .krbtnUsers.Visible = False
                    .krTabAccountingSetup.Visible = False
                End With
            End If
            ' This runs after the first Student block and hides the employees button that block
            ' had shown, along with the merge and company buttons. The Clerk and GM-access blocks
            ' further down can show the merge and company buttons again for a Student who also
            ' holds those flags.
            If UserGroup = "Student" Then
                With MainForm1
                    .krbtnEmployees.Visible = False
                    .krbtnMergeCustomers.Visible = False
                    .krbtnCompany.Visible = False
                    .krbtnCompanyDetails.Visible = False
                End With
            End If
            With MainForm1
                ' Consolidation sets these four controls both ways. The softUse switch just below
                ' can override the two groups, the Consolidation False block further down hides
                ' krGrpConsolidation1 and krbtnGrpDelOrderRpt again, and the closing
                ' MainConsolidation check reassigns krGrpConsolidation1. Among these four, only
                ' krbtnAddHouse keeps the value set here.
                If Consolidation = True Then
                    .krGrpConsolidation.Visible = True
                    .krGrpConsolidation1.Visible = True
                    .krbtnAddHouse.Visible = True
                    .krbtnGrpDelOrderRpt.Visible = True
                Else
                    .krGrpConsolidation.Visible = False
                    .krGrpConsolidation1.Visible = False
                    .krbtnAddHouse.Visible = False
                    .krbtnGrpDelOrderRpt.Visible = False
                End If
            End With
            With MainForm1
                ' Enable Store Transactions
                If StoreUse = "Store" Then
                    ' StoreUse picks the store tab here, but the MainStore check at the end
                    ' reassigns it in every case, so this result is always replaced.
                    .krtabStore.Visible = True
                Else
                    .krtabStore.Visible = False
                End If
            End With

            'end store

            Select Case softUse
                ' softUse 1 forces both consolidation groups visible whatever Consolidation was,
                ' and 2 hides them along with two consolidation buttons. Any other value leaves
                ' the Consolidation result as it was. For example, Consolidation False with
                ' softUse 1 leaves krGrpConsolidation visible, because no later block hides it on
                ' that path.
                Case 1
                    With MainForm1
                        .krGrpConsolidation.Visible = True
                        .krGrpConsolidation1.Visible = True
                    End With
                Case 2
                    With MainForm1
                        .krbtnConsoCustomers.Visible = False
                        .krbtnNewConsolidation.Visible = False
                        .krGrpConsolidation.Visible = False
                        .krGrpConsolidation1.Visible = False
                    End With
            End Select

            ' WarehouseExclusive hides the shipping, freight, container, clearing, payroll and
            ' related report controls. WarehouseClearing only hides the two warehouse groups, and
            ' any other text changes nothing. Later blocks can show some of these again:
            ' krTabFreight, krtabContainerManagement and krTabPayroll are reassigned by the
            ' closing checks, and krbTabShipment by the Frontdesk block.
            With MainForm1

                ' Enable Warehouse Trans
                If WarehouseUse = "WarehouseExclusive" Then
                    .krbtnConsoCustomers.Visible = False
                    .krbtnNewConsolidation.Visible = False
                    .krGrpConsolidation.Visible = False
                    .brbtnArriveNote.Visible = False
                    .krbtnCustBLSummary.Visible = False
                    .krbtnPeriodicClearingSummary.Visible = False
                    .krbtnJobProgress.Visible = False
                    .krbtnMasterBL.Visible = False
                    .krbtnTotalContainers.Visible = False
                    .krbtnContainersReleased.Visible = False
                    .krMgtGrpSalesRpt.Visible = False
                    .krbtnGrpDelOrderRpt.Visible = False
                    .krbtnGrpBillOfLadingRpt.Visible = False
                    .krTabPayroll.Visible = False
                    .krTabFreight.Visible = False
                    .krtabContainerManagement.Visible = False
                    .krgrpClearingInvoice.Visible = False
                    .krgrpQtyInvoice.Visible = False
                    .krbtnDisbursements1.Visible = False
                    .krpBtnBLDisbursementList.Visible = False
                    .krGrpContainerDeposit.Visible = False
                    .krGrpEstimate.Visible = False
                    .krbrnClearingSettings.Visible = False
                    .krbtnContainerTypes.Visible = False
                    .krgrpClearing.Visible = False
                    .krGrpConsolidation1.Visible = False
                    .krbtnTracking.Visible = False
                    .krgrpFrontShipReport.Visible = False
                    .krTabShipingReports.Visible = False
                    .krbtnExpensesDisbursements.Visible = False
                    .krbtnContainerDisSum.Visible = False
                    .krbtnBLIncExp.Visible = False
                    .krbtnTSales.Visible = False
                    .krbtnSaleExpAnalysis.Visible = False
                    .krbTabShipment.Visible = False


                ElseIf WarehouseUse = "WarehouseClearing" Then
                    .krgrpWarehouseInfo.Visible = False
                    .krgrpWarehouseIssues.Visible = False
                End If

                'end warehouse trans

            End With


            'Enable Payroll Transactions Exclusively
            If Payroll = True And Hr = False Then
                ' Payroll without HR shows the payroll groups and hides the HR group and three HR
                ' buttons. When both flags are False the tab is hidden instead, and the
                ' both-disabled block and the closing checks hide it again.
                With MainForm1
                    .krTabPayroll.Visible = True
                    .krGrpHR.Visible = False
                    .krGrpPayrollReports.Visible = True
                    .krGrpPayrollSetUp.Visible = True
                    .krGrpPayrollEmployeeSetup.Visible = True
                    .krGrpPayroolStaffLoans.Visible = True
                    .krGrpPayRollProcessing.Visible = True
                    .krbtnHREmployees.Visible = False
                    .krbtnSetLeaveDays.Visible = False
                    .krbtnHrDepartment.Visible = False
                End With
            ElseIf Payroll = False And Hr = False Then
                With MainForm1
                    .krTabPayroll.Visible = False
                End With

            End If

            'Enable Hr Transaction Exclusively
            With MainForm1
                ' This is the inverse of the payroll-only case: the HR group and the HR employees
                ' button are shown and the payroll groups are hidden. krgrpProcessSalary hidden
                ' here is shown again only by the both-enabled block.
                If Hr = True And Payroll = False Then
                    .krTabPayroll.Visible = True
                    .krGrpHR.Visible = True
                    .krGrpPayrollReports.Visible = False
                    .krGrpPayrollSetUp.Visible = False
                    .krGrpPayrollEmployeeSetup.Visible = False
                    .krGrpPayroolStaffLoans.Visible = False
                    .krGrpPayRollProcessing.Visible = False
                    .krbtnHREmployees.Visible = True
                    .krgrpProcessSalary.Visible = False
                End If
            End With

            'Enable both Hr and Payroll Transactions
            With MainForm1
                ' The Else branch hides the payroll tab whenever HR and Payroll are not both True,
                ' which undoes the two single-module blocks above. For example, Payroll True with
                ' Hr False ends this block with the tab hidden, and the Payroll Only block further
                ' down shows it again.
                If Hr = True And Payroll = True Then
                    .krTabPayroll.Visible = True
                    .krGrpHR.Visible = True
                    .krgrpProcessSalary.Visible = True
                    .krGrpPayrollReports.Visible = True
                    .krGrpPayrollSetUp.Visible = True
                    .krGrpPayrollEmployeeSetup.Visible = True
                    .krGrpPayroolStaffLoans.Visible = True
                    .krGrpPayRollProcessing.Visible = True
                    .krbtnProcessSalary.Visible = True
                    .krGrpHRPayrollReport.Visible = True
                    .krbtnHREmployees.Visible = True
                Else
                    .krTabPayroll.Visible = False
                End If
            End With


            'Enable/Disable HR and Payroll Transactions Authorized by HR
            With MainForm1
                ' The Authorizer block further down writes this same button for both values of
                ' HRAuthorizer, so this earlier write is always replaced.
                If HRAuthorizer = True Then
                    .krbtnHREmployees.Visible = True
                End If
            End With


            'OR Both are disabled
            With MainForm1
                ' With both modules off, this hides the tab and all six of its groups. The closing
                ' Main* checks repeat the tab, HR and payroll-group decisions anyway.
                If Hr = False And Payroll = False Then
                    .krTabPayroll.Visible = False
                    .krGrpHR.Visible = False
                    .krGrpPayrollReports.Visible = False
                    .krGrpPayrollSetUp.Visible = False
                    .krGrpPayrollEmployeeSetup.Visible = False
                    .krGrpPayroolStaffLoans.Visible = False
                    .krGrpPayRollProcessing.Visible = False
                End If
                'End Both
            End With

            'Enable Accounts
            If Accounts = False Then
                With MainForm1
                    .krTabAccountingOperations.Visible = False
                    .krTabAccountingSetup.Visible = False
                    .krTabFinancialReports.Visible = False

                End With
            End If


            'Enable Document Management
            If Document = True Then

                ' The closing MaindocManagement check reassigns krGroupDocManagement, so only the
                ' bill-of-lading report button keeps the value set from Document here.
                With MainForm1
                    .krGroupDocManagement.Visible = True
                    .krbtnGrpBillOfLadingRpt.Visible = True
                End With
            Else
                With MainForm1
                    .krGroupDocManagement.Visible = False
                    .krbtnGrpBillOfLadingRpt.Visible = False
                End With
            End If


            'Enable BL Imports
            If BLEntry = True Then
                ' The Import False block further down hides krGrpImportJob again, so Import can
                ' hide what BLEntry shows. KrbtnQuickEntry keeps the value set here.
                With MainForm1
                    .krGrpImportJob.Visible = True
                    .KrbtnQuickEntry.Visible = True
                End With
            Else
                With MainForm1
                    .krGrpImportJob.Visible = False
                    .KrbtnQuickEntry.Visible = False
                End With
            End If

            'Enable Accounts
            If Accounts = True Then
                ' This runs after the Accounts False block, and the two conditions exclude each
                ' other, so exactly one of them sets the three tabs.
                With MainForm1
                    .krTabAccountingOperations.Visible = True
                    .krTabAccountingSetup.Visible = True
                    .krTabFinancialReports.Visible = True
                    .krGrpSalesPettyExpenses.Visible = True
                End With

            End If

            'Enable Estimate GPInvoice
            If Estimates = True Then
                ' This runs after the Accounts True block, so a user with both flags still loses
                ' receivables, payments, petty cash and container deposits. For example, Accounts
                ' True with Estimates True leaves krGrpAccountsReceivable hidden, because the
                ' later blocks that show it need Accounts False. The container deposit group can
                ' return through the ContainerDeposits check further down.
                With MainForm1
                    .krTabAccountingOperations.Visible = True
                    .krGrpAccountsReceivable.Visible = False
                    .kkrGrpPayments.Visible = False
                    .krGrpPettyCash.Visible = False
                    .krGrpContainerDeposit.Visible = False
                End With
            End If

            'Enable GM
            With MainForm1
                ' The payroll tab and HR group shown here are reassigned by the closing Main*
                ' checks. The users button can be hidden again only by the third-party transport
                ' and Frontdesk blocks.
                If GM = True Then
                    .krTabPayroll.Visible = True
                    .krGrpHR.Visible = True
                    .krbtnUsers.Visible = True
                End If
            End With


            'Enable Operations
            With MainForm1
                ' Sets the Saturday jobs button both ways, and nothing later touches it.
                If GM = True Or Operations = True Or MD = True Then
                    .krbtnSaturdayJobs.Visible = True
                Else
                    .krbtnSaturdayJobs.Visible = False
                End If
            End With


            'Enable Dept Head
            With MainForm1
                ' GM, MD and department heads get the management groups. The sales report and
                ' dashboard are shown only for DeptHead, GM or MD, so an AsstDeptHead alone gets
                ' neither here, although the later management block shows the dashboard to
                ' AsstDeptHead too.
                If GM = True Or MD = True Or DeptHead = True Or AsstDeptHead = True Then
                    .krGrpHR.Visible = True
                    .krmgtMainGrpManagement.Visible = True
                    .krGrpStaffUpdates.Visible = True
                    If DeptHead = True Then
                        .krMgtGrpSalesRpt.Visible = True
                        .krGrpDashBoard.Visible = True
                    End If

                    If GM = True Or MD = True Then
                        .krMgtGrpSalesRpt.Visible = True
                        .krGrpDashBoard.Visible = True
                    End If

                Else
                    .krmgtMainGrpManagement.Visible = False
                    .krGrpStaffUpdates.Visible = False
                End If
            End With

            'Enable Consolidation Management Reports
            With MainForm1
                ' Consolidation users who are neither department head nor assistant see only the
                ' consolidation report inside management. GM and MD are not excluded, so with
                ' Consolidation and GM both True these items are hidden here, hidden again by the
                ' identical block after the Frontdesk block, and then shown by the management
                ' block that follows it.
                If Consolidation = True And DeptHead = False And AsstDeptHead = False Then
                    .krmgtMainGrpManagement.Visible = True
                    .krMgtConsoReport.Visible = True
                    .krbtnSalesbyClient.Visible = False
                    .krbtnYearlyReports.Visible = False
                    .krbtnMgtMarketingRpt.Visible = False
                    .krbtnThirdPartyTransport.Visible = False
                    .krbtnDelayedTmnalRel.Visible = False
                    .krGrpDashBoard.Visible = False
                    .krGrpDocumentation.Visible = False

                End If
            End With

            'Enable company Documentation 

            If Documentation = True Then
                ' Documentation alone decides krGrpDocumentationRpt, and no later block touches
                ' it.
                With MainForm1
                    .krGrpDocumentationRpt.Visible = True
                End With
            Else
                With MainForm1
                    .krGrpDocumentationRpt.Visible = False
                End With
            End If

            'Endable Consolidation
            If Consolidation = False Then
                ' krgrpFrontShipReport and krbtnGrpDelOrderRpt keep this result.
                ' krGrpConsolidation1 is reassigned by the closing MainConsolidation check.
                With MainForm1
                    .krGrpConsolidation1.Visible = False
                    .krgrpFrontShipReport.Visible = False
                    .krbtnGrpDelOrderRpt.Visible = False
                End With
            End If

            'Enable Freight
            If Freight = False Then
                ' The closing MainFreight check reassigns the freight tab from MainFreight alone,
                ' so this result is replaced.
                With MainForm1
                    .krTabFreight.Visible = False
                End With
            End If


            'Enable Import
            If Import = False Then
                ' This runs after the BLEntry block, so Import False hides the import job group
                ' even when BLEntry is True.
                With MainForm1
                    .krGrpImportJob.Visible = False
                End With
            End If

            'Enable Manager Clerk
            If DeptHead = True And Payroll = False And Hr = False Then
                ' A department head without payroll or HR gets the tab with only the HR group, and
                ' most HR buttons inside it hidden. The tab and HR group are reassigned at the
                ' end: with HRLimited also False, the tab ends hidden there.
                With MainForm1
                    .krTabPayroll.Visible = True
                    .krGrpPayrollSetUp.Visible = False
                    .krGrpPayrollEmployeeSetup.Visible = False
                    .krGrpPayRollProcessing.Visible = False
                    .krGrpPayroolStaffLoans.Visible = False
                    .krGrpPayrollReports.Visible = False
                    .krGrpHR.Visible = True
                    .krbtnHRAsset.Visible = False
                    .krbtnHREmployees.Visible = False
                    .krbtnSetLeaveDays.Visible = False
                    .krbtnHrDepartment.Visible = False
                    .krbtnDailyUpdates.Visible = False
                    .krbtnEmployeeReports.Visible = False
                    .krbtnAddHolidays.Visible = False
                    .krbtnHrEmployeeLeaveSchedule.Visible = False

                End With
            End If

            'Enabled Manager Clerk
            If DeptHead = True And Payroll = True Then
                ' The HR employees button is set from Accounts here, but the Authorizer block
                ' right after rewrites it, so HRAuthorizer decides its value.
                With MainForm1
                    .krTabPayroll.Visible = True
                    .krGrpPayrollSetUp.Visible = True
                    .krGrpPayrollEmployeeSetup.Visible = True
                    .krGrpPayRollProcessing.Visible = True
                    .krGrpPayroolStaffLoans.Visible = True
                    .krGrpPayrollReports.Visible = True
                    .krGrpHR.Visible = True
                    .krbtnHRAsset.Visible = True
                    If Accounts = True Then
                        .krbtnHREmployees.Visible = True
                    Else
                        .krbtnHREmployees.Visible = False
                    End If
                End With
            End If

            'Enable Authorizer
            With MainForm1
                ' This is the last write to the HR employees button inside the Try. Only the
                ' HRLimited block after the Try can change it afterwards, and it only hides it.
                If HRAuthorizer = True Then
                    .krbtnHREmployees.Visible = True
                Else
                    .krbtnHREmployees.Visible = False
                End If
            End With


            'Enable Transport
            With MainForm1
                ' The transport tab is reassigned by the closing MainTransport check. The bill
                ' dispatch button is only set here and only while Transport is True, so when
                ' Transport is False it keeps whatever it had before.
                If Transport = True Then
                    .krTabTransport.Visible = True
                    If DeptHead = True Then
                        .krbtnTransportBillDispatch.Visible = True

                    Else
                        .krbtnTransportBillDispatch.Visible = False
                    End If
                Else
                    .krTabTransport.Visible = False

                End If
            End With


            'Enable Stevedore
            If Stevedore = True Then
                ' Stevedore decides the stevedore group both ways, and nothing later changes it.
                With MainForm1
                    .krGrpStevedore.Visible = True
                End With
            Else
                With MainForm1
                    .krGrpStevedore.Visible = False
                End With
            End If


            'Enable ContainerDeposits Management
            With MainForm1
                ' Without Accounts, container-deposit users get the accounting operations tab with
                ' the deposit group and the BL income/expense button showing, and the other listed
                ' groups hidden.
                If ContainerDeposits = True And Accounts = False Then
                    .krTabAccountingOperations.Visible = True
                    .krGrpAccountsReceivable.Visible = False
                    .kkrGrpPayments.Visible = False
                    .krbtnAccountTransactions.Visible = False
                    .krbtnBLIncExp.Visible = True
                    .krbtnUsers.Visible = False
                    .krGrpPettyCash.Visible = False
                    .krbtnLinePayments.Visible = False
                    .krGrpFixedAssets.Visible = False
                    .krGrpEstimate.Visible = False
                    .krGrpContainerDeposit.Visible = True
                End If
            End With

            'Enable RFB Clerk

            With MainForm1
                ' RFB runs after the container-deposit block, so a user with both flags and no
                ' Accounts ends with receivables and the quantity-invoice group shown. Inside that
                ' group the two quantity-invoice buttons stay hidden.
                If RFB = True And Accounts = False Then
                    .krTabAccountingOperations.Visible = True
                    .krGrpAccountsReceivable.Visible = True
                    .krgrpQtyInvoice.Visible = True
                    .krbtnQtyInvoice.Visible = False
                    .krbtnQtyInvoiceList.Visible = False
                    .krgrpClearingInvoice.Visible = False
                    .kkrGrpPayments.Visible = False
                    .krbtnAccountTransactions.Visible = False
                    .krbtnBLIncExp.Visible = True
                    .krbtnUsers.Visible = False
                    .krGrpPettyCash.Visible = False
                    .krbtnLinePayments.Visible = False
                    .krGrpFixedAssets.Visible = False
                    .krGrpEstimate.Visible = False
                    .krGrpContainerDeposit.Visible = True
                End If
            End With

            'Enable Third party Transport  Management 
            With MainForm1
                ' As the last of the three non-accounting blocks, this hides almost all accounting
                ' operations content, including the deposit group and the BL button that the two
                ' blocks above showed. The ContainerDeposits check further down can show the
                ' deposit group again.
                If ThirdPartyTransport = True And Accounts = False Then
                    .krTabAccountingOperations.Visible = True
                    .krGrpAccountsReceivable.Visible = False
                    .krgrpQtyInvoice.Visible = False
                    .krbtnQtyInvoice.Visible = False
                    .krbtnQtyInvoiceList.Visible = False
                    .krGrpAccountsTransactions.Visible = False
                    .krgrpAccoutingDashBoard.Visible = False
                    .krGrpAccountsPayable.Visible = False
                    .krgrpClearingInvoice.Visible = False
                    .kkrGrpPayments.Visible = False
                    .krGrpReceipts.Visible = False
                    .krbtnReceivePayment.Visible = False
                    .krbtnPaymentsReceived.Visible = False
                    .krbtnDepositList.Visible = False
                    .krbtnRefunds.Visible = False
                    .krBtnDiscount1.Visible = False
                    .krbtnLedgerTransactions.Visible = False
                    .krbtnOtherNonFreightIncome.Visible = False
                    .krbtnBLIncExp.Visible = False
                    .krbtnUsers.Visible = False
                    .krGrpPettyCash.Visible = False
                    .krbtnLinePayments.Visible = False
                    .krGrpFixedAssets.Visible = False
                    .krGrpEstimate.Visible = False
                    .krGrpContainerDeposit.Visible = False
                End If
            End With

            With MainForm1

                ' The closing MainPayroll check reassigns the three payroll groups, so only
                ' KryptonRibbonGroupLines6 keeps the value set here.
                If Hr = False And Accounts = False Then
                    .krGrpPayrollEmployeeSetup.Visible = False
                    .krGrpPayrollSetUp.Visible = False
                    .krGrpPayrollReports.Visible = False
                    .KryptonRibbonGroupLines6.Visible = False

                End If

            End With

            'Enable Clerk
            With MainForm1
                ' This only ever shows these controls. A Student who is not GM, DeptHead or
                ' AsstDeptHead keeps the merge button hidden.
                If GM = True Or DeptHead = True Or AsstDeptHead = True Then

                    .krGrpLnCompany.Visible = True
                    .krbtnCustomers.Visible = True
                    .krbtnMergeCustomers.Visible = True

                End If
            End With

            'Enable GM Access

            With MainForm1
                ' The Admin and Authorizer here are Boolean flags, separate from the "Admin"
                ' UserGroup text. The Frontdesk block later can still hide krbtnUsers.
                If GM = True Or (Admin = True And Authorizer = True) Then
                    .krbtnUsers.Visible = True
                    .krbtnCompany.Visible = True
                    .krbtnCompanyDetails.Visible = True
                    .krbtnEmailSettings.Visible = True
                End If
            End With


            'Enable Container Deposits Management
            With MainForm1
                ' This runs after the third-party transport block, so ContainerDeposits shows the
                ' deposit group again whatever Accounts and ThirdPartyTransport are.
                If ContainerDeposits = True Then
                    .krGrpContainerDeposit.Visible = True
                End If
            End With


            'Enable Payroll Only
            If Payroll = True And Hr = False Then
                ' This repeats the earlier payroll-without-HR settings because the both-enabled
                ' block hid the tab in between. It also shows the process salary button, which the
                ' earlier block did not touch.
                With MainForm1
                    .krTabPayroll.Visible = True
                    .krGrpHR.Visible = False
                    .krGrpPayrollReports.Visible = True
                    .krGrpPayrollSetUp.Visible = True
                    .krGrpPayrollEmployeeSetup.Visible = True
                    .krGrpPayroolStaffLoans.Visible = True
                    .krGrpPayRollProcessing.Visible = True
                    .krbtnProcessSalary.Visible = True
                End With
            End If


            'Enable Purchase Orders
            With MainForm1
                ' purchaseorder sets all five purchase and store groups both ways, and nothing
                ' later changes them.
                If purchaseorder = True Then
                    .krgrpPurchases.Visible = True
                    .krgrpReceivePurchases.Visible = True
                    .krgrpStoreStock.Visible = True
                    .krgrpStoreAdmin.Visible = True
                    .krgrpStoreReports.Visible = True
                Else
                    .krgrpPurchases.Visible = False
                    .krgrpReceivePurchases.Visible = False
                    .krgrpStoreStock.Visible = False
                    .krgrpStoreAdmin.Visible = False
                    .krgrpStoreReports.Visible = False

                End If
            End With

            'Enable Boss and Super User
            If UserGroup = "Super User" Or UserGroup = "Boss" Then
                ' This is the only place that sets Enabled True on krbtnUsers. The payroll tab
                ' shown here is reassigned at the end, so a Boss with no payroll, HR or HRLimited
                ' flag ends with the tab hidden.
                With MainForm1
                    .krbtnUsers.Visible = True
                    .krbtnUsers.Enabled = True
                    .krTabPayroll.Visible = True
                    .krMgtGrpSalesRpt.Visible = True
                End With
            End If

            'Enable Version

            If UserGroup = "Super User" Then
                ' Together with the non-Super User hide near the top, the version line group ends
                ' shown only for "Super User".
                With MainForm1
                    .krbtnVersion.Visible = True
                    .krgrpLineVersion.Visible = True
                End With
            Else
                With MainForm1
                    .krbtnVersion.Visible = False
                End With
            End If


            ' Frontdesk with HR loses the accounting, maintenance and setup tabs and gets a
            ' payroll tab with no payroll groups. krbtnSalesbyClient is disabled here, and the
            ' management block after this only sets Visible, so a Frontdesk user who is also
            ' DeptHead sees the button but it stays disabled.
            If UserGroup = "Frontdesk" And Hr = True Then
                With MainForm1
                    .krbTabShipment.Visible = True
                    .krTabShipingReports.Visible = True
                    .krTabAccountingOperations.Visible = False
                    .krTabMaintenance.Visible = False
                    .krGrpConsolidation.Visible = False
                    .krbtnNewInvoice.Enabled = False
                    .krTabFinancialReports.Visible = False
                    .krbtnEmployees.Visible = False
                    .krTabAccountingOperations.Visible = False
                    .krbtnSalesbyClient.Enabled = False
                    .krbtnUsers.Visible = False
                    .krbtnNewInvoice.Visible = False
                    .krTabAccountingSetup.Visible = False
                    .krTabPayroll.Visible = True
                    .krGrpPayrollSetUp.Visible = False
                    .krGrpPayrollEmployeeSetup.Visible = False
                    .krGrpPayRollProcessing.Visible = False
                    .krGrpPayroolStaffLoans.Visible = False
                    .krGrpPayrollReports.Visible = False
                End With
            End If

            With MainForm1

                ' This repeats the consolidation management rule after the Frontdesk block. The
                ' management block right after it then shows these items again for department
                ' heads, GM and MD.
                If Consolidation = True And DeptHead = False And AsstDeptHead = False Then
                    .krmgtMainGrpManagement.Visible = True
                    .krMgtConsoReport.Visible = True
                    .krbtnSalesbyClient.Visible = False
                    .krbtnYearlyReports.Visible = False
                    .krbtnMgtMarketingRpt.Visible = False
                    .krbtnThirdPartyTransport.Visible = False
                    .krbtnDelayedTmnalRel.Visible = False
                    .krGrpDashBoard.Visible = False
                    .krGrpDocumentation.Visible = False

                End If
            End With

            With MainForm1
                ' As the last write to these nine controls inside the Try, this shows the full
                ' management set to any of the four roles, undoing the consolidation-only hides
                ' above.
                If DeptHead = True Or AsstDeptHead = True Or GM = True Or MD = True Then
                    .krmgtMainGrpManagement.Visible = True
                    .krMgtConsoReport.Visible = True
                    .krbtnSalesbyClient.Visible = True
                    .krbtnYearlyReports.Visible = True
                    .krbtnMgtMarketingRpt.Visible = True
                    .krbtnThirdPartyTransport.Visible = True
                    .krbtnDelayedTmnalRel.Visible = True
                    .krGrpDashBoard.Visible = True
                    .krGrpDocumentation.Visible = True
                End If
            End With

            'Enable Management Financial Reports

            If MgtFinanceReport = False Then
                ' MgtFinanceReport alone decides the financial reports group.
                With MainForm1
                    .krGrpFinancialReports.Visible = False
                End With
            Else
                With MainForm1
                    .krGrpFinancialReports.Visible = True
                End With
            End If

        Catch ex As Exception
        End Try


        ' From here on the code sits outside the Try, so it runs even when a guarded step threw
        ' and the remaining guarded blocks were skipped. An exception here is not caught in this
        ' method.
        With MainForm1

            ' HRLimited shows the payroll tab with only the HR group and hides the HR employees,
            ' department and leave buttons. The closing checks below reassign the tab and the
            ' groups, and the HR group there needs MainHr "Hr" as well.
            If HRLimited = True Then

                .krTabPayroll.Visible = True

                .krGrpPayrollSetUp.Visible = False
                .krGrpPayrollEmployeeSetup.Visible = False
                .krGrpPayRollProcessing.Visible = False
                .krGrpPayroolStaffLoans.Visible = False


                .krGrpPayrollReports.Visible = False
                .krGrpHR.Visible = True

                .krbtnHREmployees.Visible = False

                .krbtnHrDepartment.Visible = False
                .krbtnSetLeaveDays.Visible = False


                ' The fixed asset entry button is only ever hidden, and only here.
                .krbtnGrpFixedAssetEntry.Visible = False
            End If
        End With


        ' Enable Audit Trails

        With MainForm1
            ' AuditTrail sets the audit trail button both ways, and nothing later changes it.
            If AuditTrail = True Then

                .krbtnAuditTrail.Visible = True


            Else
                .krbtnAuditTrail.Visible = False
            End If
        End With

        With MainForm1
            ' The Main* check just below reassigns the payroll tab in every case, so this result
            ' is always replaced before the method returns.
            If Hr = False And Payroll = False And HRLimited = False Then
                .krTabPayroll.Visible = False
            Else
                .krTabPayroll.Visible = True
            End If
        End With


        With MainForm1

            ' krGrpConsolidation1 ends set by MainConsolidation alone, whatever Consolidation or
            ' softUse set earlier.
            If MainConsolidation = "Con" Then
                .krGrpConsolidation1.Visible = True
            Else
                .krGrpConsolidation1.Visible = False
            End If
            ' This is the final rule for the payroll tab. For example, MainPayroll "Payroll" with
            ' Payroll False, and MainHr "Hr" with Hr True, gives True through the second clause.
            ' HRLimited True shows the tab whatever the Main* strings hold.
            If (MainPayroll = "Payroll" And Payroll = True) Or (MainHr = "Hr" And Hr = True) Or HRLimited = True Then
                .krTabPayroll.Visible = True
            Else
                .krTabPayroll.Visible = False
            End If
            ' The HR group needs MainHr "Hr" plus Hr or HRLimited. For example, HRLimited True
            ' with any other MainHr text shows the payroll tab above but hides the HR group here.
            If (MainHr = "Hr" And Hr = True) Or (MainHr = "Hr" And HRLimited = True) Then
                .krGrpHR.Visible = True
            Else
                .krGrpHR.Visible = False
            End If
            ' The five payroll groups end set only by MainPayroll together with Payroll, which
            ' replaces all earlier role-based writes to them.
            If MainPayroll = "Payroll" And Payroll = True Then

                .krGrpPayrollReports.Visible = True
                .krGrpPayroolStaffLoans.Visible = True
                .krGrpPayRollProcessing.Visible = True
                .krGrpPayrollSetUp.Visible = True
                .krGrpPayrollEmployeeSetup.Visible = True
            Else
                .krGrpPayrollReports.Visible = False
                .krGrpPayroolStaffLoans.Visible = False
                .krGrpPayRollProcessing.Visible = False
                .krGrpPayrollSetUp.Visible = False
                .krGrpPayrollEmployeeSetup.Visible = False
            End If

            ' This replaces the Document block's result for krGroupDocManagement. Both the module
            ' string and the flag must match.
            If MaindocManagement = "Doc" And Document = True Then
                .krGroupDocManagement.Visible = True
            Else
                .krGroupDocManagement.Visible = False
            End If
            ' This is the only place that can show the container management tab, and only when
            ' MainExport and Export both agree.
            If MainExport = "Export" And Export = True Then
                .krtabContainerManagement.Visible = True
            Else
                .krtabContainerManagement.Visible = False
            End If
            ' This replaces the Transport block's tab result, though the bill dispatch button set
            ' there is left as it is.
            If MainTransport = "Transport" And Transport = True Then
                .krTabTransport.Visible = True
            Else
                .krTabTransport.Visible = False
            End If

            ' MainStore alone settles the store tab, replacing the StoreUse result.
            If MainStore = "Store" Then
                .krtabStore.Visible = True
            Else
                .krtabStore.Visible = False
            End If
            ' MainFreight alone settles the freight tab, replacing both the Freight flag and the
            ' WarehouseExclusive hide.
            If MainFreight = "Freight" Then
                .krTabFreight.Visible = True
            Else
                .krTabFreight.Visible = False
            End If
        End With
    End Sub

End Class
