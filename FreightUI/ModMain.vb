' Holds state that the whole program shares through public module fields, and a few helpers that
' use it. The fields cover the signed-in user's identity, the per-user and per-company rights
' flags, the feature switches held as text, and working values that screens hand to one another.
' Main_authorize reads those flags and switches and shows or hides ribbon tabs, groups and buttons
' on MainForm1, so the flags must be set before it runs. SendMail sends HTML mail through MailKit
' with settings loaded through Main. SaveUserXmlconn and checkDBInUse rewrite and read the
' datasource.mgf file that names the database, and checkDBInUse hands that name to conn. The other
' helpers match email text against a pattern, report the host name and address, and count weekdays
' between two dates.
Imports System.Net
Imports LansaVex
Imports System.Net.Security
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Xml

Imports MailKit
Imports MailKit.Net.Smtp
Imports MimeKit
Imports System.IO
Imports System.Security.Cryptography.X509Certificates


''' <summary>
''' As module members, the fields below have one copy per process and can be reached from any file
''' without qualification.
''' </summary>
Module ModMain


#Region "Auto Update"
    ''' <summary>
    ''' The three states are declared in this order, so their underlying Integer values are 0, 1 and
    ''' 2.
    ''' </summary>
    Public Enum myevents
        loginFailure
        connected
        notConnected
    End Enum
#End Region


    Public flagRemote As Boolean = False
    Public ApplicationKey As String
    Public UsageMonths As Integer
    Public GeneratedKey As String
    Public myPassword As String
    Public login As Short
    Public freightCurrency As freightcurrency
#Region "Userdetails"
    ''' <summary>
    ''' These user details keep their start values until other code assigns them. Main_authorize
    ''' compares UserGroup with the exact strings "Super User", "Student" and "Frontdesk", so any
    ''' other value, including this start value, takes none of those branches.
    ''' </summary>
    Public UserGroup As String = "Accounting"
    Public myuserid As Integer = 14
    Public myEmployeeID As Integer = 14
    Public myUserName As String = "User"
    Public ReleaseClerk As Boolean = False
    Public DeliveryClerk As Boolean = False
    Public myUserFullName As String = "User Name"
    Public myUserCompleteName As String = "User Name"
    Public myDeptId As Integer = 7
    Public myDeptName As String = "Dept"
    Public myEmail As String = ""
    Public CompanyName As String = ""
    Public transportContainer As Boolean = False
    Public freightContainer As Boolean = False
    Public SendEmailAlerts As Boolean = False
#End Region

    ''' <summary>
    ''' Evaluated once, when the module is first used, from the path of the running executable, so
    ''' it names the program's folder whatever the working directory is.
    ''' </summary>
    Public exeFolder As String = Path.GetDirectoryName(Application.ExecutablePath)
    Public ReminderSeen As Boolean = False
    Public ReminderNoSeen As Integer = 0
    Public WebsiteURL As String = ""
    Public NoOfContainers As Short
    ''' <summary>
    ''' A single Logger instance shared by every caller of ModMain.log.
    ''' </summary>
    Public log As New Logger


    Public mydir As String = "C:\Program Files\Windows NT"
    Public mydir2 As String = "C:\Documents and Settings\All Users\Application Data\Microsoft \"
    Public AppDir1 As String = My.Computer.FileSystem.SpecialDirectories.CurrentUserApplicationData
    ''' <summary>
    ''' This is the machine-wide application-data folder. Both datasource.mgf routines build their
    ''' path as AppDir &amp; "\SFO\datasource.mgf", so every Windows account on the machine shares
    ''' one database setting.
    ''' </summary>
    Public AppDir As String = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData)
    ''' <summary>
    ''' The machine name followed by a fixed suffix, so the value differs from one computer to the
    ''' next.
    ''' </summary>
    Public compName As String = Environment.MachineName & "QuorelTaban"
    Public nameTrans As String = ""
#Region "Prompt Trasactions"
    Public transType As String = ""
    Public trackingEvent As String
    Public JobType As String
    Public Direction As String
#End Region

#Region "Changing Company DB"
    Public changeDB As Boolean = False
#End Region
    Public NewnorrarixNo As String = ""

#Region "Petty Liquidations"
    Public accountID As Short = 0
    Public accName As String = ""
    Public liabilityID As Integer = 0

    Public checkAmt As Decimal = 0
    Public savAmt As Decimal = 0
#End Region

#Region "mySQL DB Settings"
    Public currentDB As String = ""
#End Region

#Region "Installation Type"
    Public installType As Integer = 1
    Public softUse As Integer = 3
#End Region

    ''' <summary>
    ''' Feature switches are held as text. Main_authorize tests WarehouseUse for
    ''' "WarehouseExclusive" and "WarehouseClearing" and tests StoreUse for "Store"; "None" and any
    ''' other value take neither branch.
    ''' </summary>
    Public multiCompany As Boolean = False
    Public WarehouseUse As String = "None"
    Public ExportUse As String = "ExportNone"
    Public StevedoreUse As String = "None"
    Public StoreUse As String = "None"


#Region "Incoming Shipment"
    Public NewBillofLading As String = ""
    Public NewAgentName As String = ""
#End Region

#Region "Outgoing Shipment"
    Public MasterBillOfLading As String = ""
    Public transAmount As Decimal = 0
    Public contain_item As Short = 0
    ''' <summary>
    ''' Assigning Nothing to a Date gives Date.MinValue, not a null, so code that checks for an
    ''' unset release date must compare with that value.
    ''' </summary>
    Public g_releaseDate As Date = Nothing
#End Region

#Region "Non Freight incomes"
    ''' <summary>
    ''' All three are declared as Decimal on one line and start at 0.
    ''' </summary>
    Public tAmount, tRate, tQty As Decimal
#End Region

    Public companyDefault As String = "SEA FREIGHT"
    Public myCompany As String = ""
    Public shippineLineID As Integer = 0
    Public vesselID As Integer = 0


    Public transOpenFlag As Boolean = False

#Region "Functional Rights-Company Specific"
    ''' <summary>
    ''' Main_authorize reads these rights flags. Consolidation, Document, BLEntry, Documentation and
    ''' Declaration start as True and every other flag here starts as False, so before any
    ''' assignment the consolidation, document and BL entry tests take their show branches.
    ''' </summary>
    Public Consolidation As Boolean = True
    Public Import As Boolean = False
    Public Export As Boolean = False
    Public Freight As Boolean = False
    Public AddUser As Boolean = False
    Public Transport As Boolean = False
    Public Warehousing As Boolean = False
    Public Authorizer As Boolean = False
    Public Approver As Boolean = False
    Public Accounts As Boolean = False
    Public Hr As Boolean = False
    Public Operations As Boolean = False
    Public Payroll As Boolean = False
    Public PettyCash As Boolean = False
    Public Admin As Boolean = False
    Public Marketing As Boolean = False
    Public MD As Boolean = False
    Public GM As Boolean = False
    Public AsstDeptHead As Boolean = False
    Public Stevedore As Boolean = False
    Public AccountingApprover As Boolean = False
    Public AccountingAuthorizer As Boolean = False
    Public DeptHead As Boolean = False
    Public ContainerDeposits As Boolean = False
    Public RFB As Boolean = False
    Public ThirdPartyTransport As Boolean = False
    Public Document As Boolean = True
    Public BLEntry As Boolean = True
    Public Documentation As Boolean = True
    Public Declaration As Boolean = True
    Public Estimates As Boolean = False
    Public ConnectionLost As Boolean = False
    Public CompDocument As Boolean = False
    Public HRAuthorizer As Boolean = False
    Public MgtFinanceReport As Boolean = False
    Public POApprover As Boolean = False
    Public purchaseorder As Boolean = False
    Public DeleteBL As Boolean = False
    Public HRLimited As Boolean = False
    Public AuditTrail As Boolean = False
    Public CompanyDeposit As Boolean = False
#End Region

    ''' <summary>
    ''' The last block of Main_authorize compares these switches with fixed words. A tab opens only
    ''' when its switch holds the expected word and, for most of them, the matching rights flag is
    ''' also True. MainFreight starts as "None", so krTabFreight ends up hidden unless MainFreight
    ''' is set to "Freight".
    ''' </summary>
    Public MainSteveDore As String = "Steve"
    Public MainConsolidation As String = "Con"
    Public MainHr As String = "Hr"

    Public MainPayroll As String = "Payroll"
    Public MainExport As String = "Export"
    Public MainStore As String = "Store"
    Public MaindocManagement As String = "Doc"
    Public MainTransport As String = "Transport"
    Public MainFreight As String = "None"

#Region "Functional Rights-User Specific"
    Public g_offLoadSheds As String
    ''' <summary>
    ''' CanAddUser alone decides krbtnUsers, except for a "Super User", whom a later block in
    ''' Main_authorize gives the button back.
    ''' </summary>
    Public CanAddUser As Boolean = False
    Public AccountsReceivable As Boolean = False
    Public AccountsPayable As Boolean = False
    Public ChartOfAccounts As Boolean = False
#End Region
    ''' <summary>
    ''' The pattern takes a local part of letters, digits, underscores, hyphens and dots. After the
    ''' @ comes either a bracketed run of dotted numbers or one or more labels ending in a dot, then
    ''' a final part of two to four letters or one to three digits, then an optional closing
    ''' bracket. A final part of five or more letters fails. A Nothing argument makes Regex.IsMatch
    ''' throw rather than return False.
    ''' </summary>
    Public Function IsValidEMailAddress(ByVal emailAddress As String) As Boolean
        Return Regex.IsMatch(emailAddress, "^([\w-\.]+)@((\[[0-9]{1,3}\.[0-9]{1,3}\.[0-9]{1,3}\.)|(([\w-]+\.)+))([a-zA-Z]{2,4}|[0-9]{1,3})(\]?)$")
    End Function

    ''' <summary>
    ''' Sends one HTML message through the server, port, SSL mode and login saved on the Email
    ''' Settings screen. Any exception ends the call without notice, so callers get nothing to check.
    ''' </summary>
    Public Sub SendMail(fromName As String, fromEmail As String, toName As String, toEmail As String, subject As String, msg As String)
        Try
            ' Declared As Object, so this call and the ones below are resolved at run time. Any
            ' error in resolving them goes to the Catch below and is dropped like any other
            ' failure.
            Dim message As Object = New MimeMessage
            message.From.Add(New MailboxAddress(fromName, fromEmail))
            message.To.Add(New MailboxAddress(toName, toEmail))
            message.Subject = subject
            Dim bodyBuilder As Object = New BodyBuilder
            ' msg is placed into the HTML exactly as given, so callers can pass markup such as
            ' line breaks. toName is also shown in the bold greeting.
            bodyBuilder.HtmlBody = "<b>Hello " + toName + ",</b><br/>" + msg + "</b><br/>"
            message.Body = bodyBuilder.ToMessageBody
            ' Using disposes the client when the block is left, including when Connect,
            ' Authenticate or Send throws.
            Using client As Object = New SmtpClient
                ' The callback accepts a server certificate only when the policy check reports no
                ' errors. It is assigned on the process-wide ServicePointManager, so it also
                ' applies to System.Net connections made after this call.
                System.Net.ServicePointManager.ServerCertificateValidationCallback = AddressOf ValidateCertificate
                ' Called on every send, before the Get_ calls on the next lines that supply the
                ' server, port, SSL mode and login.
                Main.SetMailSettings()
                ' Get_PortOUT goes through CInt, so port text that is not a whole number throws
                ' here, and the Catch drops the message.
                client.Connect(Main.Get_SMPTServer, CInt(Main.Get_PortOUT), Main.Get_SSLMode)
                client.Authenticate(Main.Get_UserID, Main.Get_Password)
                client.Send(message)
                ' Disconnect(True) ends the session with the server properly before Using disposes
                ' the client.
                client.Disconnect(True)
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' SendMail installs this as the certificate callback. It returns True only when the SSL policy
    ''' reports no errors, so a name mismatch, an untrusted chain or a missing certificate rejects
    ''' the connection.
    ''' </summary>
    Private Function ValidateCertificate(sender As Object,
                                         certificate As X509Certificate,
                                         chain As X509Chain,
                                         sslPolicyErrors As SslPolicyErrors) As Boolean
        Return sslPolicyErrors = SslPolicyErrors.None
    End Function

    Private Function GetHODEmail(ByVal EmpId As Integer) As String
        Dim query, HODEmail As String

        Return HODEmail
    End Function

    Public Function IsInvalidCharacter(ByVal Str As String) As Boolean
        Return Regex.IsMatch(Str, "[^\w\.@\--]:b[^\w\.@\--]")
    End Function

    ''' <summary>
    ''' Builds the text "HostName :", then the machine name, then ", Ip:", then the first address
    ''' that DNS returns for that name. The first entry can be IPv4 or IPv6, depending on DNS order.
    ''' An empty address list throws, and with no Catch here the exception reaches the caller. The +
    ''' operator on Object values joins the strings at run time.
    ''' </summary>
    Public Function GetIp() As String
        Dim Hostname As Object
        Hostname = Dns.GetHostName
        Dim Priv As Object = "HostName :" + Hostname + ", Ip:"
        Dim hostEntry As Object = Dns.GetHostEntry(Hostname)
        Return (Priv + hostEntry.AddressList(0).ToString())
    End Function

    ''' <summary>
    ''' Counts days from startDate to endDate, both inclusive, minus the two week-start counts
    ''' below. Monday to the Friday of the following week: 12 days, one Sunday and one Saturday
    ''' crossed, 12 - 1 - 1 = 10. endDate is expected on or after startDate. Any exception makes the
    ''' function return 0.
    ''' </summary>
    Public Function CalculateWorkingDaysBetween(ByVal startDate As Date, ByVal endDate As Date) As Integer
        Try
            'Calculating Working Days Between Two Dates

            Dim TotalDaysCount As Integer = CInt(DateDiff(DateInterval.Day, startDate, endDate) + 1)
            ' WeekOfYear counts week starts after startDate up to endDate. These are Sundays here,
            ' the default first day, and Saturdays on the next line.
            Dim TotalWeekEndCount As Integer = CInt(DateDiff(DateInterval.WeekOfYear, startDate, endDate))
            Dim TotalSaturdayCount As Integer = CInt(DateDiff(DateInterval.WeekOfYear, startDate, endDate, FirstDayOfWeek.Saturday))
            ' Public holidays are not counted; only the two week-start counts are subtracted.
            ' Monday to the Sunday thirteen days later: 14 days, Sundays on days 7 and 14 give 2,
            ' Saturdays on days 6 and 13 give 2, so 14 - 2 - 2 = 10.
            Dim WorkingDaysCount As Integer = TotalDaysCount - TotalWeekEndCount - TotalSaturdayCount

            Return WorkingDaysCount
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Shows the consolidation group on MainForm1. Any exception from touching the form is dropped,
    ''' so the call never reports a failure.
    ''' </summary>
    Public Sub EnableConsolidationSoftware()
        Try
            With MainForm1
                .krGrpConsolidation.Visible = True
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Hides the same group that EnableConsolidationSoftware shows. Main_authorize sets that group
    ''' again from WarehouseUse, the Frontdesk rule and MainConsolidation, so it overrides a call
    ''' made before it runs.
    ''' </summary>
    Public Sub EnableClearing()
        Try
            With MainForm1
                .krGrpConsolidation.Visible = False
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Main_authorize decides this same tab at its end from Hr, Payroll, HRLimited and the Main
    ''' switches, so its result wins when it runs after this call.
    ''' </summary>
    Public Sub EnablePayroll()
        Try
            With MainForm1
                .krTabPayroll.Visible = True
            End With
        Catch ex As Exception
        End Try
    End Sub


    Public Sub DisablePayroll()
        Try
            With MainForm1
                .krTabPayroll.Visible = False
            End With
        Catch ex As Exception
        End Try
    End Sub

    Public Sub EnableDocManagement()
        Try
            With MainForm1
            End With
        Catch ex As Exception
        End Try
    End Sub

    Public Sub DisableDocManagement()
        Try
            With MainForm1
            End With
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Applies the rights flags and feature switches to MainForm1 through a chain of independent
    ''' blocks that run top to bottom. A control that several blocks set keeps the value from the
    ''' last block that touches it. The final block sets krTabPayroll, krGrpHR, the payroll groups,
    ''' the consolidation groups, krGroupDocManagement, krtabContainerManagement, krTabTransport,
    ''' krtabStore and krTabFreight in both branches, so it decides those controls whatever came
    ''' before. In Visual Basic, And binds tighter than Or, which shapes several conditions below,
    ''' and neither operator short-circuits.
    ''' </summary>
    Public Sub Main_authorize()

        ' Pairs with the "Super User" block near the end, which shows this version group and the
        ' version button only for that group.
        If UserGroup <> "Super User" Then
            With MainForm1
                .krgrpLineVersion.Visible = False
            End With
        End If

        ' A Student loses the staff, customer-merge and company buttons. Later blocks for
        ' managers, for Admin with Authorizer, and for Documentation or BLEntry can show
        ' krbtnMergeCustomers, krbtnCompany or krbtnCompanyDetails again. With Documentation at
        ' its start value True, krbtnMergeCustomers comes back.
        If UserGroup = "Student" Then
            With MainForm1
                .krbtnEmployees.Visible = False
                .krbtnMergeCustomers.Visible = False
                .krbtnCompany.Visible = False
                .krbtnCompanyDetails.Visible = False
            End With
        End If

        With MainForm1
            ' The MainStore test in the final block sets krtabStore in both branches, so it
            ' overrides this result.
            If StoreUse = "Store" Then
                .krtabStore.Visible = True
            Else
                .krtabStore.Visible = False
            End If
        End With


        With MainForm1
            ' WarehouseExclusive hides the shipping, consolidation, container, clearing and
            ' freight areas. Later blocks decide several of these again, including krTabFreight,
            ' krGrpConsolidation and krTabPayroll, so the hide holds only where no later block
            ' shows the control.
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
        End With


        ' Trace for Payroll without Hr: this block shows the tab, the Else of the Hr-and-Payroll
        ' block hides it, and later blocks show it again. The final block has the last word.
        If Payroll = True And Hr = False Then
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

        With MainForm1
            ' Sets both Visible and Enabled. A "Super User" gets the button back near the end,
            ' whatever CanAddUser holds.
            If CanAddUser Then
                .krbtnUsers.Visible = True
                .krbtnUsers.Enabled = True
            Else
                .krbtnUsers.Visible = False
                .krbtnUsers.Enabled = False
            End If
        End With

        With MainForm1
            ' The Else hides the tab for any user who lacks either right, which undoes the
            ' Payroll-only block above until later blocks show the tab again.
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


        With MainForm1
            ' Payroll also opens the accounting setup tab with payroll options and tax rates. The
            ' Else hides the payroll tab, not the setup tab, so krTabAccountingSetup stays as
            ' earlier blocks left it.
            If Payroll = True Then
                .krTabAccountingSetup.Visible = True
                .krbtnPayrollOptions.Visible = True
                .krbtnIncomeTaxRates.Visible = True
            Else
                .krTabPayroll.Visible = False
            End If
        End With

        With MainForm1
            ' Hr without Payroll shows the HR group with employees, leave days and departments,
            ' and hides the payroll groups.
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
                .krbtnHREmployees.Visible = True
                .krbtnSetLeaveDays.Visible = True
                .krbtnHrDepartment.Visible = True

            End If


        End With
        With MainForm1
            ' This block only shows controls. Without HRAuthorizer, these two buttons keep
            ' whatever earlier blocks set.
            If HRAuthorizer = True Then

                .krbtnLeaveCarriedForward.Visible = True
                .krbtnHREmployees.Visible = True
            End If
        End With

        With MainForm1
            ' With neither right, the tab and its groups are hidden. Later blocks may reopen the
            ' tab, but with both flags False the final block shows it only when HRLimited is True.
            If Hr = False And Payroll = False Then
                .krTabPayroll.Visible = False
                .krGrpHR.Visible = False
                .krGrpPayrollReports.Visible = False
                .krGrpPayrollSetUp.Visible = False
                .krGrpPayrollEmployeeSetup.Visible = False
                .krGrpPayroolStaffLoans.Visible = False
                .krGrpPayRollProcessing.Visible = False
            End If
        End With


        With MainForm1
            ' This block only shows controls. When ChartOfAccounts is False, these buttons stay as
            ' they were before this call.
            If ChartOfAccounts = True Then
                .krTabAccountingSetup.Visible = True
                .krbtnChartOfAccounts1.Visible = True
                .krbtnCharges.Visible = True
                .krbtnMergeCharges.Visible = True
                .krbtnTaxes.Visible = True
                .krbtnAccounts.Visible = True
                .krbtnCurrencies.Visible = True
            End If
        End With
        With MainForm1
            ' The final block sets krGroupDocManagement again and also requires MaindocManagement
            ' = "Doc". No later block touches krbtnGrpBillOfLadingRpt, so Document decides it,
            ' even over the WarehouseExclusive hide above.
            If Document = True Then
                .krGroupDocManagement.Visible = True
                .krbtnGrpBillOfLadingRpt.Visible = True
            Else
                .krGroupDocManagement.Visible = False
                .krbtnGrpBillOfLadingRpt.Visible = False
            End If
        End With

        With MainForm1
            ' A block below hides krGrpImportJob again when Import is False, so the group needs
            ' both flags. KrbtnQuickEntry depends on BLEntry alone.
            If BLEntry = True Then
                .krGrpImportJob.Visible = True
                .KrbtnQuickEntry.Visible = True
            Else
                .krGrpImportJob.Visible = False
                .KrbtnQuickEntry.Visible = False
            End If
        End With

        With MainForm1
            ' AccountingApprover adds the dashboard only inside the Accounts branch; without
            ' Accounts it has no effect here.
            If Accounts = True Then
                .krTabAccountingOperations.Visible = True
                .krTabFinancialReports.Visible = True
                .krGrpSalesPettyExpenses.Visible = True

                If AccountingApprover Then
                    .krgrpAccoutingDashBoard.Visible = True
                End If
            End If
        End With


        With MainForm1
            ' Accounts with Admin adds the setup tab and the account transactions group on top of
            ' what the Accounts block shows.
            If Accounts = True And Admin = True Then
                .krTabAccountingOperations.Visible = True
                .krTabAccountingSetup.Visible = True
                .krTabFinancialReports.Visible = True
                .krGrpSalesPettyExpenses.Visible = True
                .krGrpAccountTransactions.Visible = True
            End If
        End With

        With MainForm1
            ' Estimates without Accounts opens the operations tab but hides its receivable,
            ' payment, petty cash and deposit groups, leaving the quotation group. The
            ' ContainerDeposits and AccountsReceivable blocks below can show some of those groups
            ' again.
            If Estimates = True And Accounts = False Then
                .krTabAccountingOperations.Visible = True

                .krGrpAccountsReceivable.Visible = False
                .kkrGrpPayments.Visible = False
                .krGrpPettyCash.Visible = False
                .krGrpContainerDeposit.Visible = False

                .krGrpShipmentQuotation.Visible = True
            End If
        End With


        With MainForm1
            If Estimates = True Then
                .krGrpEstimate.Visible = True
                .krGrpShipmentQuotation.Visible = True
            End If
        End With

        With MainForm1
            If GM = True Then
                .krTabPayroll.Visible = True
                .krGrpHR.Visible = True
            End If
        End With


        With MainForm1
            ' Plain Or across three flags: GM, Operations or MD each show the waybill and Saturday
            ' job buttons.
            If GM = True Or Operations = True Or MD Then
                .krbtnSaturdayJobs.Visible = True
                .krbtnWaybill.Visible = True
                .krbtnCreateWaybill.Visible = True


            Else
                .krbtnWaybill.Visible = False
                .krbtnCreateWaybill.Visible = False
                .krbtnSaturdayJobs.Visible = False
            End If
        End With


        With MainForm1
            ' Because And binds before Or, this reads GM Or MD Or (DeptHead And Import) Or
            ' (AsstDeptHead And Import) Or (DeptHead And Accounts). For example, an AsstDeptHead
            ' with Accounts but without Import takes the Else. The Else hides the management
            ' groups but leaves krGrpHR as it was.
            If GM = True Or MD = True Or DeptHead = True And Import = True Or AsstDeptHead = True And Import = True Or DeptHead = True And Accounts = True Then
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




        With MainForm1
            If Documentation = True Then
                ' Applies only to Documentation users who are neither DeptHead nor AsstDeptHead.
                ' The standalone Consolidation block further down applies the same settings
                ' whatever Documentation holds.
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
            Else

                .krGrpDocumentationRpt.Visible = False
            End If

        End With

        With MainForm1
            ' Documentation alone decides krGrpDocumentationRpt, and no later block touches it.
            If Documentation = True Then
                .krGrpDocumentationRpt.Visible = True

            Else

                .krGrpDocumentationRpt.Visible = False
            End If

        End With

        ' The final block hides krGrpConsolidation1 and krbtnGrpDelOrderRpt again on its own test.
        ' krgrpFrontShipReport keeps this result.
        If Consolidation = False Then

            With MainForm1

                .krGrpConsolidation1.Visible = False

                .krgrpFrontShipReport.Visible = False

                .krbtnGrpDelOrderRpt.Visible = False
            End With

        End If

        ' This block only hides the tab. In the end, MainFreight alone decides krTabFreight.
        If Freight = False Then
            With MainForm1
                .krTabFreight.Visible = False
            End With
        End If

        If Import = False Then
            With MainForm1
                .krGrpImportJob.Visible = False
            End With
        End If

        With MainForm1
            ' A department head without HR or payroll rights sees the HR group with its staff
            ' buttons hidden and no payroll groups. The block after next repeats this condition
            ' with the same settings. The final block later hides both the tab and krGrpHR for
            ' such a user unless HRLimited is True.
            If DeptHead = True And Payroll = False And Hr = False Then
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

            End If
        End With

        With MainForm1
            ' DeptHead with Payroll opens every payroll group and the HR asset button. The
            ' matching block further down adds an Accounts test for krbtnHREmployees.
            If DeptHead = True And Payroll = True Then
                .krTabPayroll.Visible = True
                .krGrpPayrollSetUp.Visible = True
                .krGrpPayrollEmployeeSetup.Visible = True
                .krGrpPayRollProcessing.Visible = True
                .krGrpPayroolStaffLoans.Visible = True
                .krGrpPayrollReports.Visible = True

                .krGrpHR.Visible = True
                .krbtnHRAsset.Visible = True
            End If

        End With

        With MainForm1
            If DeptHead = True And Payroll = False And Hr = False Then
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
            End If
        End With

        With MainForm1
            If DeptHead = True And Payroll = True Then
                .krTabPayroll.Visible = True
                .krGrpPayrollSetUp.Visible = True
                .krGrpPayrollEmployeeSetup.Visible = True
                .krGrpPayRollProcessing.Visible = True
                .krGrpPayroolStaffLoans.Visible = True
                .krGrpPayrollReports.Visible = True

                .krGrpHR.Visible = True
                .krbtnHRAsset.Visible = True
                ' The final block shows krbtnHREmployees whenever it opens the payroll tab. With
                ' MainPayroll at its start value "Payroll" and Payroll True, that happens here, so
                ' the final block overrides this Accounts test.
                If Not Accounts = True Then
                    .krbtnHREmployees.Visible = False
                Else
                    .krbtnHREmployees.Visible = True
                End If

            End If
        End With


        With MainForm1
            ' Stevedore alone decides krGrpStevedore; no later block sets it.
            If Stevedore Then
                .krGrpStevedore.Visible = True
            Else
                .krGrpStevedore.Visible = False
            End If
        End With

        With MainForm1
            ' Container deposit users without Accounts get the operations tab limited to BL income
            ' and expense and to deposits.
            If ContainerDeposits = True And Accounts = False Then
                .krTabAccountingOperations.Visible = True

                .krGrpAccountsReceivable.Visible = False
                .kkrGrpPayments.Visible = False
                .krbtnAccountTransactions.Visible = False
                .krbtnBLIncExp.Visible = True

                .krGrpPettyCash.Visible = False
                .krbtnLinePayments.Visible = False
                .krGrpFixedAssets.Visible = False
                .krGrpContainerDeposit.Visible = True
            End If
        End With

        With MainForm1
            ' RFB without Accounts gets the operations tab with only BL tracking, BL income and
            ' expense, and deposits.
            If RFB = True And Accounts = False Then
                .krTabAccountingOperations.Visible = True

                .krGrpBLTracking.Visible = True
                .krGrpAccountsPayable.Visible = False
                .krGrpAccountsReceivable.Visible = False
                .krgrpQtyInvoice.Visible = False
                .krbtnQtyInvoice.Visible = False
                .krbtnQtyInvoiceList.Visible = False
                .krgrpClearingInvoice.Visible = False
                .kkrGrpPayments.Visible = False
                .krbtnAccountTransactions.Visible = False
                .krbtnBLIncExp.Visible = True

                .krGrpPettyCash.Visible = False
                .krbtnLinePayments.Visible = False
                .krGrpFixedAssets.Visible = False
                .krGrpContainerDeposit.Visible = True
            End If
        End With


        With MainForm1
            ' Third-party transport users without Accounts see the operations tab with these items
            ' hidden. When ContainerDeposits or RFB is also True, this block runs after theirs, so
            ' krbtnBLIncExp stays hidden, and the deposit group returns only through the
            ' ContainerDeposits block below.
            If ThirdPartyTransport = True And Accounts = False Then
                .krTabAccountingOperations.Visible = True

                .krGrpAccountsReceivable.Visible = False

                .krgrpQtyInvoice.Visible = False
                .krbtnQtyInvoice.Visible = False
                .krbtnQtyInvoiceList.Visible = False

                .krGrpAccountsTransactions.Visible = False
                .krGrpAccountsPayable.Visible = False
                .krgrpClearingInvoice.Visible = False
                .kkrGrpPayments.Visible = False
                .krbtnReceivePayment.Visible = False
                .krbtnPaymentsReceived.Visible = False
                .krbtnDepositList.Visible = False
                .krbtnRefunds.Visible = False
                .krBtnDiscount1.Visible = False
                .krbtnLedgerTransactions.Visible = False
                .krbtnOtherNonFreightIncome.Visible = False
                .krbtnBLIncExp.Visible = False
                .krGrpPettyCash.Visible = False
                .krbtnLinePayments.Visible = False
                .krGrpFixedAssets.Visible = False
                .krGrpContainerDeposit.Visible = False
            End If
        End With


        With MainForm1
            ' The final block sets the three payroll groups here again from MainPayroll and
            ' Payroll, so for those groups this block's effect does not last.
            ' KryptonRibbonGroupLines6 keeps the hide.
            If Hr = False And Accounts = False Then
                .krGrpPayrollEmployeeSetup.Visible = False
                .krGrpPayrollSetUp.Visible = False
                .krGrpPayrollReports.Visible = False
                .KryptonRibbonGroupLines6.Visible = False
            End If
        End With



        With MainForm1
            ' Shows the customer buttons for managers, so a Student who is also a manager gets
            ' krbtnMergeCustomers back here.
            If GM = True Or DeptHead = True Or AsstDeptHead = True Then
                .krGrpLnCompany.Visible = True
                .krbtnCustomers.Visible = True
                .krbtnMergeCustomers.Visible = True
            End If
        End With

        With MainForm1

            ' Reads GM Or (Admin And Authorizer), since And binds first: a GM qualifies alone,
            ' while an Admin also needs Authorizer.
            If GM = True Or Admin = True And Authorizer = True Then

                .krbtnCompany.Visible = True
                .krbtnCompanyDetails.Visible = True
                .krbtnEmailSettings.Visible = True
            End If


        End With

        With MainForm1

            ' Shows the deposit group again after the Estimates and third-party blocks may have
            ' hidden it.
            If ContainerDeposits = True Then
                .krGrpContainerDeposit.Visible = True
            End If


        End With

        With MainForm1

            ' Repeats the Payroll-only settings from near the top and also shows the process
            ' salary button.
            If Payroll = True And Hr = False Then
                .krTabPayroll.Visible = True
                .krGrpHR.Visible = False
                .krGrpPayrollReports.Visible = True
                .krGrpPayrollSetUp.Visible = True
                .krGrpPayrollEmployeeSetup.Visible = True
                .krGrpPayroolStaffLoans.Visible = True
                .krGrpPayRollProcessing.Visible = True
                .krbtnProcessSalary.Visible = True
            End If


        End With

        With MainForm1

            ' purchaseorder decides all five store groups, shown or hidden together. The final
            ' block sets the store tab itself from MainStore.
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

        With MainForm1

            If Marketing = True Then

                .krgrpMarketing.Visible = True
                .krbtnTagBLDept.Visible = True

            End If


        End With

        With MainForm1

            ' Release and delivery clerks get the assigned jobs button and lose tracking, email
            ' audit, ex-warehouse and shipping reports. The final block shows krbtnExWhse and
            ' krTabShipingReports again when Documentation or BLEntry is True, and both are True
            ' at their start values.
            If ReleaseClerk = True Or DeliveryClerk = True Then

                .krbtnAssignedJobs.Visible = True

                .krbtnTracking.Visible = False
                .krbtnEmailAudit.Visible = False
                .krbtnExWhse.Visible = False
                .krTabShipingReports.Visible = False
            End If

        End With

        With MainForm1

            ' A "Super User" gets back the users button, the payroll tab and the sales report
            ' group. The final block can still hide the payroll tab when its own tests fail.
            If UserGroup = "Super User" Then

                .krbtnUsers.Visible = True
                .krbtnUsers.Enabled = True
                .krTabPayroll.Visible = True
                .krMgtGrpSalesRpt.Visible = True

            End If

        End With

        With MainForm1

            ' Pairs with the first block: only a "Super User" sees the version group, and everyone
            ' else loses the version button here.
            If UserGroup = "Super User" Then

                .krbtnVersion.Visible = True
                .krgrpLineVersion.Visible = True

            Else
                .krbtnVersion.Visible = False

            End If

        End With

        With MainForm1

            ' Front desk users with Hr get the shipping areas and a payroll tab limited to HR. The
            ' new invoice button is both disabled and hidden. The final block decides the payroll
            ' groups and the tab again.
            If UserGroup = "Frontdesk" And Hr = True Then

                .krbTabShipment.Visible = True
                .krTabShipingReports.Visible = True

                .krTabMaintenance.Visible = False

                .krGrpConsolidation.Visible = False

                .krbtnNewInvoice.Enabled = False

                .krTabFinancialReports.Visible = False

                .krbtnEmployees.Visible = False
                .krTabAccountingOperations.Visible = False

                .krbtnSalesbyClient.Enabled = False
                .krbtnNewInvoice.Visible = False
                .krTabAccountingSetup.Visible = False


                .krTabPayroll.Visible = True

                .krGrpPayrollSetUp.Visible = False
                .krGrpPayrollEmployeeSetup.Visible = False
                .krGrpPayRollProcessing.Visible = False
                .krGrpPayroolStaffLoans.Visible = False
                .krGrpPayrollReports.Visible = False


            End If

        End With


        With MainForm1
            ' This applies whatever Documentation holds. The next block shows the same items again
            ' for managers, so in effect it restricts only non-managers.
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

        ' When MgtFinanceReport is False, only krGrpFinancialReports is hidden; when True, that
        ' group and GrpFinancialMgtReports are both shown. For users without the right,
        ' GrpFinancialMgtReports keeps its earlier state.
        If MgtFinanceReport = False Then
            With MainForm1

                .krGrpFinancialReports.Visible = False


            End With

        Else

            With MainForm1

                .krGrpFinancialReports.Visible = True

                .GrpFinancialMgtReports.Visible = True


            End With

        End If

        With MainForm1

            ' HRLimited opens the tab with the HR group, minus employees, departments, leave days
            ' and fixed asset entry. The final block, though, shows krbtnHREmployees whenever it
            ' opens the payroll tab, and HRLimited alone is enough to open it there.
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
                .krbtnGrpFixedAssetEntry.Visible = False


            End If

        End With
        With MainForm1

            If AuditTrail = True Then

                .krbtnAuditTrail.Visible = True

            Else

                .krbtnAuditTrail.Visible = False

            End If

        End With

        With MainForm1

            ' MD alone decides both all-imports reports.
            If MD = True Then

                .krbtnAllImportsReport.Visible = True
                .krbtnAllImportsByJobType.Visible = True
            Else

                .krbtnAllImportsReport.Visible = False
                .krbtnAllImportsByJobType.Visible = False

            End If

        End With


        With MainForm1

            ' The tab is open when any of Hr, Payroll or HRLimited is True. The final block
            ' repeats this decision with the Main switches and has the last word.
            If Hr = False And Payroll = False And HRLimited = False Then

                .krTabPayroll.Visible = False

            Else

                .krTabPayroll.Visible = True

            End If

        End With


        With MainForm1

            ' AccountsReceivable decides all three groups, including over the Estimates, RFB and
            ' third-party blocks above that hid krGrpAccountsReceivable.
            If AccountsReceivable = True Then

                .krGrpAccountsReceivable.Visible = True
                .krGrpReceipts.Visible = True
                .grpTransportAccounting.Visible = True

            Else

                .krGrpAccountsReceivable.Visible = False
                .krGrpReceipts.Visible = False
                .grpTransportAccounting.Visible = False

            End If

        End With

        With MainForm1

            ' Either right shows krGrpReceipts, but only the receivable Else, which runs first,
            ' hides it. A user with payable rights only therefore sees receipts.
            If AccountsPayable = True Then
                .krGrpAccountsPayable.Visible = True
                .krGrpReceipts.Visible = True
            Else
                .krGrpAccountsPayable.Visible = False
            End If

        End With

        With MainForm1
            ' From here on, every test except the Documentation-or-BLEntry one sets its controls
            ' in both branches, so these lines fix the final state. Consolidation needs
            ' MainConsolidation = "Con" and the Consolidation flag; both start that way, which
            ' shows the consolidation groups even for WarehouseExclusive users.
            If MainConsolidation = "Con" And Consolidation = True Then
                .krGrpConsolidation1.Visible = True
                .krGrpConsolidation.Visible = True
                .krbtnConsoCustomers.Visible = True
                .krbtnNewConsolidation.Visible = True
                .krbtnAddHouse.Visible = True
                .krbtnGrpDelOrderRpt.Visible = True
                .krGrpConsoAdminReports.Visible = True

            Else
                .krGrpConsolidation1.Visible = False
                .krGrpConsolidation.Visible = False
                .krbtnConsoCustomers.Visible = False
                .krbtnNewConsolidation.Visible = False
                .krbtnAddHouse.Visible = False
                .krbtnGrpDelOrderRpt.Visible = False
                .krGrpConsoAdminReports.Visible = False
            End If

            ' Reads (MainPayroll = "Payroll" And Payroll) Or (MainHr = "Hr" And Hr) Or HRLimited.
            ' Example: Payroll True, Hr and HRLimited False, switches at their start values. The
            ' first term is True, so the tab and the employees button show, the next test hides
            ' krGrpHR, and the one after shows the payroll groups.
            If MainPayroll = "Payroll" And Payroll = True Or MainHr = "Hr" And Hr = True Or HRLimited = True Then
                .krTabPayroll.Visible = True
                .krbtnHREmployees.Visible = True
            Else
                .krTabPayroll.Visible = False
            End If

            ' Unlike the tab test above, HRLimited here still needs MainHr = "Hr".
            If MainHr = "Hr" And Hr = True Or MainHr = "Hr" And HRLimited = True Then
                .krGrpHR.Visible = True
            Else
                .krGrpHR.Visible = False
            End If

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

            ' This block only shows controls. With Documentation and BLEntry both False, these
            ' controls keep their earlier results.
            If Documentation = True Or BLEntry = True Then
                .krTabMaintenance.Visible = True
                .krGrpLnCompany.Visible = True
                .krbtnCustomers.Visible = True
                .krbtnMergeCustomers.Visible = True
                .krbtnExWhse.Visible = True
                .krTabShipingReports.Visible = True

            End If


            If MaindocManagement = "Doc" And Document = True Then
                .krGroupDocManagement.Visible = True
            Else
                .krGroupDocManagement.Visible = False
            End If

            If MainExport = "Export" And Export = True Then
                .krtabContainerManagement.Visible = True
            Else
                .krtabContainerManagement.Visible = False
            End If

            If MainTransport = "Transport" And Transport = True Then
                .krTabTransport.Visible = True
            Else
                .krTabTransport.Visible = False
            End If

            ' MainStore alone decides krtabStore; StoreUse and purchaseorder do not affect the
            ' tab.
            If MainStore = "Store" Then
                .krtabStore.Visible = True
            Else
                .krtabStore.Visible = False
            End If

            If MainFreight = "Freight" Then
                .krTabFreight.Visible = True
            Else
                .krTabFreight.Visible = False
            End If
        End With

    End Sub

    ''' <summary>
    ''' Rewrites datasource.mgf with a new Database value, keeping host, port, user name and
    ''' password from the current file. If that read or the writing fails, it returns False after a
    ''' message box; a failed read leaves the file as it was.
    ''' </summary>
    Public Function SaveUserXmlconn(ByVal Database As String) As Boolean
        Dim NodeName As Object = ""
        Dim myhost As String = ""
        Dim myport As String = ""
        Dim dbUsername As String = ""
        Dim dbPassword As String = ""
        Dim con As New conn
        Try
            ' Reads the current file first. A missing or unreadable file ends in the Catch before
            ' anything is written.
            Dim doc1 As New System.Xml.XPath.XPathDocument(AppDir & "\SFO\datasource.mgf")
            Dim nav1 As System.Xml.XPath.XPathNavigator = doc1.CreateNavigator()
            Dim itr1 As System.Xml.XPath.XPathNodeIterator
            Dim nd1 As System.Xml.XmlNode
            ' Selects Datasource elements under the document root. The loop walks to the end, and
            ' the iterator's current node is then parsed again below.
            itr1 = nav1.Select("Datasource")
            While itr1.MoveNext()
                NodeName = itr1.Current.Name & " : " & itr1.Current.Value
            End While
            Dim doc As New System.Xml.XmlDocument
            ' Parsing the node's OuterXml again gives an XmlNode whose child elements can be
            ' fetched by name with Item.
            doc.LoadXml(itr1.Current.OuterXml)
            nd1 = doc.FirstChild
            ' Item returns Nothing for a missing child. A file without Port, Host, Username or
            ' Password therefore raises here, goes to the Catch, and nothing is written.
            myport = nd1.Item("Port").InnerText
            myhost = nd1.Item("Host").InnerText
            dbUsername = nd1.Item("Username").InnerText
            ' The password is decrypted on read and passed through regAccess.Encrypt again on
            ' write, so the file holds the encrypted form before and after the save.
            dbPassword = regAccess.Decrypt(nd1.Item("Password").InnerText)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Saving XML Settings")
            Return False
        End Try

        Try
            Dim settings As New System.Xml.XmlWriterSettings
            Dim encoding1 As New UnicodeEncoding
            Dim writer As XmlWriter
            settings.Indent = True
            settings.NewLineOnAttributes = True
            ' XmlWriter.Create on this path replaces the file. The six elements written below
            ' become its whole content, and any other element the file held is lost.
            writer = XmlWriter.Create(AppDir & "\SFO\datasource.mgf", settings)
            writer.WriteStartDocument()
            writer.WriteStartElement("Datasource")

            writer.WriteStartElement("Host", "")
            writer.WriteString(myhost)
            writer.WriteEndElement()

            writer.WriteStartElement("Database", "")
            writer.WriteString(Database)
            writer.WriteEndElement()

            writer.WriteStartElement("Port", "")
            writer.WriteString(myport)
            writer.WriteEndElement()

            writer.WriteStartElement("Username", "")
            writer.WriteString(dbUsername)
            writer.WriteEndElement()

            writer.WriteStartElement("Password", "")
            writer.WriteString(regAccess.Encrypt(dbPassword))
            writer.WriteEndElement()

            writer.WriteStartElement("ConnectionSource", "")
            ' ConnectionSource is written as the fixed word "XMLFile" on every save.
            writer.WriteString("XMLFile")
            writer.WriteEndElement()

            writer.WriteEndElement()
            writer.WriteEndDocument()
            ' Close flushes and releases the file, and only after that is True returned.
            writer.Close()
            Return True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Saving XML Settings")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reads the Database element from the same datasource.mgf that SaveUserXmlconn writes. On a
    ''' missing file, bad XML or a missing Database element, it returns False with no message and
    ''' leaves conn.mydatabase unchanged.
    ''' </summary>
    Public Function checkDBInUse() As Boolean
        Dim NodeName As String
        Dim mydb As String

        Try
            Dim doc1 As New System.Xml.XPath.XPathDocument(AppDir & "\SFO\datasource.mgf")
            Dim nav1 As System.Xml.XPath.XPathNavigator = doc1.CreateNavigator()
            Dim itr1 As System.Xml.XPath.XPathNodeIterator
            Dim nd1 As System.Xml.XmlNode
            itr1 = nav1.Select("Datasource")
            While itr1.MoveNext()
                NodeName = itr1.Current.Name & " : " & itr1.Current.Value
            End While
            Dim doc As New System.Xml.XmlDocument
            doc.LoadXml(itr1.Current.OuterXml)
            nd1 = doc.FirstChild

            mydb = nd1.Item("Database").InnerText
            ' Assigned through the type name, so the value sits on a shared member of conn that
            ' every caller sees, not on one instance.
            conn.mydatabase = mydb
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

End Module
