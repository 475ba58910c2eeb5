' Fills Stimulsoft combo boxes with records fetched through data classes, and also provides a
' client list and a working-day count. Each loader creates an instance of a data class with fixed
' constructor arguments and calls one of its select methods to get an ArrayList. It then puts the
' results in the combo, either by adding items one by one or by binding DataSource. DisplayMember
' and ValueMember then name the properties that are shown and returned. Every loader swallows its
' exceptions, so a failed query leaves the combo cleared and the caller carries on.
Imports System.Net.Mime
Imports MimeKit
Imports LansaVex

Partial Public Class loadsticombos
    Private AttDoc As System.Net.Mail.Attachment
    Private SMTP_Client As System.Net.Mail.SmtpClient
    ''' <summary>
    ''' Public and Shared, so every instance and any outside code read and write one value; it
    ''' starts as an empty string.
    ''' </summary>
    Public Shared uname As String = ""
    Private Shared mailSent As Boolean = False

    Public Function getAllClients() As ArrayList
        ' Allocated up front so that, if selectclient throws, the caller still gets an empty list
        ' after the message box instead of Nothing.
        Dim allClients As New ArrayList
        Try
            ' A client holding a User for myuserid is built only to call selectclient on it; the
            ' zeros, empty strings and flags are fixed constructor arguments, not input from the
            ' caller.
            Dim cli As New client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0, False, "", "", Date.MinValue, 0)
            allClients = cli.selectclient()

        Catch ex As Exception
            ' The failure is reported to the user here instead of being thrown, and the method
            ' still returns.
            MessageBox.Show("Error retrieving clients: " & ex.Message)
        End Try
        Return allClients
    End Function

    ''' <summary>
    ''' Counts the days from startDate to endDate inclusive, minus the Sundays and the Saturdays
    ''' that fall after startDate up to endDate. Example: Friday to the following Sunday gives 3
    ''' days, 1 Sunday and 1 Saturday, so 1 working day.
    ''' </summary>
    Public Shared Function CalculateWorkingDaysBetween(startDate As Date, endDate As Date) As Integer
        Try
            ' Adding 1 makes the count include both ends, so the same date twice gives 1.
            Dim totalDays As Integer = DateDiff(DateInterval.Day, startDate, endDate) + 1
            ' With the default first day of week, Sunday, WeekOfYear counts the Sundays after
            ' startDate up to and including endDate.
            Dim weeks As Integer = DateDiff(DateInterval.WeekOfYear, startDate, endDate)
            ' With Saturday as the week start, this is the number of Saturdays after startDate.
            ' Example: Monday to the next Monday gives 8 days, 1 Sunday and 1 Saturday, so 8 - 1 - 1
            ' = 6. If endDate is before startDate, every term goes negative.
            Dim weekend As Integer = DateDiff(DateInterval.WeekOfYear, startDate, endDate, FirstDayOfWeek.Saturday)
            Dim totalWorkingDays As Integer = totalDays - weeks - weekend

            ' If any step throws, the empty Catch lets execution reach End Function without a
            ' Return, so the caller gets Integer's default, 0.
            Return totalWorkingDays

        Catch ex As system.exception

        End Try
    End Function

    Public Sub loadLiabilityAccounts(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim selcteditem As New accountItem(0, "", "", 0, Nothing, "")
            ' Clearing first makes a repeated call replace the old list; if the select then
            ' throws, the combo is left empty.
            cbo.Items.Clear()
            Dim taskitems As ArrayList = selcteditem.SelectLiabilityAccounts()
            For Each taskitem As accountItem In taskitems
                cbo.Items.Add(taskitem)
            Next
            cbo.DisplayMember = "LiabilityCombo"
            ' ValueMember is a dotted path, so the value is read from accountID on each item's
            ' account member, while the text comes from LiabilityCombo.
            cbo.ValueMember = "account.accountID"

        Catch ex As Exception

        End Try
    End Sub

    Public Sub loadReconciliationAccount(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim selcteditem As New account(0, "", "", 0, Nothing, Nothing, "", "", 0, 0, Date.MinValue, "", "", "")
            ' DataSource is reset before Items.Clear so that a list bound by an earlier call is
            ' released before the items are cleared and the new list is bound.
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            Dim taskitems As ArrayList = selcteditem.SelectReconciliationAccount()

            ' Binding hands the ArrayList to the combo as a whole instead of adding each element;
            ' if the select returns Nothing, the combo stays unbound and empty.
            cbo.DataSource = taskitems
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"
        Catch ex As Exception

        End Try
    End Sub
    Public Sub LoadPayments(ByVal cbo As Stimulsoft.Controls.StiComboBox)

        Try
            Dim selectitem As New payment(0, "")
            cbo.Items.Clear()
            Dim items As ArrayList = selectitem.selectpayments()
            ' Each element is cast to payment; any other type, or a Nothing list, throws and is
            ' swallowed, leaving only the items added so far.
            For Each item As payment In items
                cbo.Items.Add(item)
            Next
            cbo.DisplayMember = "paymentname"
            cbo.ValueMember = "paymentid"
        Catch ex As Exception

        End Try

    End Sub
    Public Sub loadHrReminderTypes(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim selcteditem As New hr_remindertype(0, "", "")
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            ' This uses the same clear-then-bind sequence as loadReconciliationAccount, with Name
            ' shown and hr_remindertypeid returned.
            Dim taskitems As ArrayList = selcteditem.selecthr_remindertype()
            cbo.DataSource = taskitems
            cbo.DisplayMember = "Name"
            cbo.ValueMember = "hr_remindertypeid"

        Catch ex As Exception

        End Try

    End Sub
    Public Sub Loadvehiclemodel(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            cbo.Items.Clear()
            Dim selcteditem As New vehiclemodel(0, "", Nothing)
            ' VB names are case-insensitive, so selectMaketype here and SelectMaketype in
            ' LoadvehiclemodelByMake are the same method name; this call uses the overload without
            ' an argument.
            Dim taskitems As ArrayList = selcteditem.selectMaketype()
            For Each taskitem As vehiclemodel In taskitems
                cbo.Items.Add(taskitem)
            Next
            cbo.ValueMember = "vehiclemodelid"
            cbo.DisplayMember = "Vehiclemodel"
        Catch ex As Exception
        End Try

    End Sub
    Public Sub LoadvehiclemodelByMake(ByVal cbo As Stimulsoft.Controls.StiComboBox, mID As Short)
        Try
            cbo.Items.Clear()
            Dim selcteditem As New vehiclemodel(0, "", Nothing)
            ' Passing mID to the one-argument overload is the only difference from
            ' Loadvehiclemodel.
            Dim taskitems As ArrayList = selcteditem.SelectMaketype(mID)
            For Each taskitem As vehiclemodel In taskitems
                cbo.Items.Add(taskitem)
            Next
            cbo.ValueMember = "vehiclemodelid"
            cbo.DisplayMember = "Vehiclemodel"
        Catch ex As Exception
        End Try

    End Sub
    Public Sub LoadChargeCategory(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            cbo.Items.Clear()
            Dim selcteditem As New ChargeCategory(0, "")
            Dim taskitems As ArrayList = selcteditem.selectChargeCategory()
            For Each taskitem As ChargeCategory In taskitems
                cbo.Items.Add(taskitem)
            Next
            cbo.ValueMember = "ChargeCategoryid"
            cbo.DisplayMember = "ChargeCategoryName"
        Catch ex As Exception
        End Try

    End Sub
    Public Sub loadTierPercent(ByRef cbo As Stimulsoft.Controls.StiComboBox)
        Try

            Dim selectitem As New payrollSSTiers(0, "", Nothing, 0, Nothing, Nothing, "")
            cbo.Items.Clear()
            Dim items As ArrayList = selectitem.selectAllpayrollSSTiers()
            ' A Nothing result becomes a single "No Record" string, and DisplayMember and
            ' ValueMember are left as they were, so the selected item can then be a plain string
            ' rather than a payrollSSTiers.
            If items Is Nothing Then
                cbo.Items.Add("No Record")
            Else
                For Each item As payrollSSTiers In items
                    cbo.Items.Add(item)
                Next
                cbo.DisplayMember = "tierName"
                cbo.ValueMember = "tierID"
            End If
        Catch ex As Exception

        End Try
    End Sub
    Public Sub loadterminal(ByRef cbo As Stimulsoft.Controls.StiComboBox, ByVal loadportid As Integer)
        Try
            Dim pt As New port(0, "", "", "", "")
            Dim selcteditem As New terminal(0, "", Nothing, "")
            cbo.Items.Clear()
            ' loadportid is the only filter passed to selectportterminal; a Nothing result becomes
            ' the text item "No terminal".
            Dim taskitems As ArrayList = selcteditem.selectportterminal(loadportid)
            If taskitems Is Nothing Then
                cbo.Items.Add("No terminal")
            Else
                For Each taskitem As terminal In taskitems
                    cbo.Items.Add(taskitem)
                Next
                cbo.DisplayMember = "name"
                cbo.ValueMember = "terminalid"
            End If

        Catch ex As Exception

        End Try
    End Sub
    Public Sub loadWarehouseShelfTypes(ByRef cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim selcteditem As New WarehouseShelfType(0, "", "", 0, Nothing)
            cbo.Items.Clear()
            Dim taskitems As ArrayList = selcteditem.selectWarehouseShelfTypes()
            ' When the select returns Nothing, the combo holds only the string "No Type", and the
            ' member names are not set.
            If taskitems Is Nothing Then
                cbo.Items.Add("No Type")
            Else
                For Each taskitem As WarehouseShelfType In taskitems
                    cbo.Items.Add(taskitem)
                Next
                cbo.DisplayMember = "ShelfType"
                cbo.ValueMember = "ShelfTypeID"
            End If

        Catch ex As Exception

        End Try
    End Sub

    Public Sub loadWarehouseShelves(ByRef cbo As Stimulsoft.Controls.StiComboBox, ByVal pWhseID As Integer)
        Try
            Dim selcteditem As New warehouseshelf(0, "", Nothing, "", Nothing, 0, Nothing)
            cbo.Items.Clear()
            Dim taskitems As ArrayList = selcteditem.selectwarehouseshelves(pWhseID)
            If taskitems Is Nothing Then
                ' The same "No Type" text as the shelf-type loader is used when the select for
                ' pWhseID returns Nothing.
                cbo.Items.Add("No Type")
            Else
                For Each taskitem As warehouseshelf In taskitems
                    cbo.Items.Add(taskitem)
                Next
                cbo.DisplayMember = "ShelfCode"
                cbo.ValueMember = "WarehouseshelfID"
            End If

        Catch ex As Exception

        End Try
    End Sub

    Public Sub loadMemoTypes(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim selectemp As New memotype(0, "", "", "", Nothing, False)
            cbo.Items.Clear()
            ' The department filter is myDeptId rather than a parameter, so the list depends on
            ' that value at the time of the call. Unlike the other guarded loaders, a Nothing
            ' result leaves the combo empty with no text item.
            Dim employees As ArrayList = selectemp.selectmemotypeByDept(myDeptId)
            If employees IsNot Nothing Then
                For Each emp As memotype In employees
                    cbo.Items.Add(emp)
                Next
                cbo.DisplayMember = "Name"
                cbo.ValueMember = "memotypeid"
            End If

        Catch ex As Exception

        End Try
    End Sub
    Public Sub loadIncomeAssetAccountTypes(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim selcteditem As New account(0, "", "", 0, Nothing, Nothing, "", "", 0, 0, Date.MinValue, "", "", "")
            cbo.Items.Clear()
            Dim taskitems As ArrayList = selcteditem.selectAssetIncomeAccounts()
            ' selectAssetIncomeAccounts is called on an account, but its elements are cast to
            ' accountItem, so AccountCombo and accountid are looked up on those accountItem
            ' objects.
            For Each taskitem As accountItem In taskitems
                cbo.Items.Add(taskitem)
            Next
            cbo.DisplayMember = "AccountCombo"
            cbo.ValueMember = "accountid"
        Catch ex As Exception

        End Try

    End Sub
    Public Sub loadprojects(ByRef cbo As Stimulsoft.Controls.StiComboBox)
        Try
            ' The NorraRix serves only as the object that selectnorrarixs is called on; its long
            ' argument list is fixed values, none of which come from the caller.
            Dim selcteditem As New NorraRix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
            cbo.Items.Clear()
            Dim taskitems As ArrayList = selcteditem.selectnorrarixs
            ' Items are enumerated as project, so selectnorrarixs must return project-typed
            ' elements for the loop to finish.
            For Each taskitem As project In taskitems
                cbo.Items.Add(taskitem)
            Next
            cbo.DisplayMember = "projectCombo"
            cbo.ValueMember = "projectid"

        Catch ex As Exception

        End Try
    End Sub

    Public Sub loadIssueTypes(ByRef cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim selcteditem As New issuetype(0, "")
            cbo.Items.Clear()
            Dim taskitems As ArrayList = selcteditem.selectissuetype()
            For Each taskitem As issuetype In taskitems
                cbo.Items.Add(taskitem)
            Next
            cbo.DisplayMember = "name"
            cbo.ValueMember = "issuetypeid"

        Catch ex As Exception

        End Try
    End Sub
    Public Sub loadMemberProjects(ByVal cbo As Stimulsoft.Controls.StiComboBox, usID As Integer)
        Try
            Dim selcteditem As New teammember(0, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, "", 0)
            cbo.Items.Clear()
            ' usID reaches the query only through this User placed on the teammember, so it has to
            ' be assigned before selectteammembernorrarixs runs.
            selcteditem.user = New User(usID, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
            Dim taskitems As ArrayList = selcteditem.selectteammembernorrarixs
            For Each taskitem As teammember In taskitems
                cbo.Items.Add(taskitem)
            Next
            ' Items are teammember objects, shown by BillofLading and valued by projectID, so the
            ' selected value is a project id and not a team member id.
            cbo.DisplayMember = "BillofLading"
            cbo.ValueMember = "projectID"

        Catch ex As Exception

        End Try

    End Sub
    Public Sub loadpriorities(ByRef cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim selcteditem As New priority(0, "")
            cbo.Items.Clear()
            Dim taskitems As ArrayList = selcteditem.selectpriority()
            For Each taskitem As priority In taskitems
                cbo.Items.Add(taskitem)
            Next
            cbo.DisplayMember = "name"
            cbo.ValueMember = "priorityid"

        Catch ex As Exception

        End Try
    End Sub
    Public Sub loadEmployeeProjects(ByRef cbo As Stimulsoft.Controls.StiComboBox, ByVal empID As Short)
        Try
            ' These are the same fixed NorraRix arguments as in loadprojects, used only to call
            ' selectEmployeeShipment.
            Dim selcteditem As New NorraRix(0, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
            Dim taskitems As ArrayList
            cbo.Items.Clear()
            taskitems = selcteditem.selectEmployeeShipment(empID)
            ' Elements are cast to NorraRix, and the value stored is norrarixID for the
            ' shipments tied to empID.
            For Each taskitem As NorraRix In taskitems
                cbo.Items.Add(taskitem)
            Next
            cbo.DisplayMember = "Housecombo"
            cbo.ValueMember = "norrarixID"

        Catch ex As Exception

        End Try
    End Sub
    Public Sub loadEmployeeStaffType(ByRef cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim selcteditem As New employeeStaffType(0, "")
            cbo.Items.Clear()
            Dim taskitems As ArrayList = selcteditem.selectemployeeStaffType()
            For Each taskitem As employeeStaffType In taskitems
                cbo.Items.Add(taskitem)
            Next
            cbo.DisplayMember = "EmployeeStaffType"
            cbo.ValueMember = "EmployeeStaffTypeID"

        Catch ex As Exception

        End Try
    End Sub

    Public Sub loadPositionClassification(ByRef cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim selcteditem As New positionclassification(0, "")
            cbo.Items.Clear()
            Dim taskitems As ArrayList = selcteditem.selectpositionclassifications()
            For Each taskitem As positionclassification In taskitems
                cbo.Items.Add(taskitem)
            Next
            cbo.DisplayMember = "positionclassificationName"
            cbo.ValueMember = "positionclassificationID"

        Catch ex As Exception

        End Try
    End Sub
    Public Sub loadPositions(ByRef cbo As Stimulsoft.Controls.StiComboBox)
        Try
            ' employeeposition is created only to call selectemployeeposition on it; the list it
            ' returns fills the combo.
            Dim selectitem As New employeeposition(0, "", False, False)
            cbo.Items.Clear()
            Dim Positions As ArrayList = selectitem.selectemployeeposition()
            For Each positon As employeeposition In Positions
                cbo.Items.Add(positon)
            Next
            cbo.DisplayMember = "Employeeposition"
            cbo.ValueMember = "employeepositionid"
        Catch ex As Exception

        End Try
    End Sub

End Class
