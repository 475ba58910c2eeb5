' Fills combo boxes and grid combo columns with lookup lists of employees, drivers, vehicles,
' trucks, warehouses, destinations, clients, invoice terms and estimate remarks, each list fetched
' through a data object. Every loader follows the same order: create the data object, clear the
' control, fetch the list, then either add the items one by one or bind the list through
' DataSource. Last, it names the item properties used for display and value. Overloads that take a
' DataGridViewComboBoxColumn fetch before clearing. The others clear first, so what is left after
' a failed or null fetch depends on which kind of control is passed.
Imports Stimulsoft.Controls
Imports LansaVex

Partial Public Class loadsticombos

    ''' <summary>
    ''' Every failure in these loaders is swallowed, so a failed load shows up only as an empty or
    ''' partly filled list, or, in the grid-column loaders, as the old items kept.
    ''' </summary>
    Sub loadEmployeesNotOnPayRoll(ByVal cbo As StiComboBox)
        Try
            Dim data As New employee
            cbo.Items.Clear()
            ' A For Each over a Nothing result throws, and the catch then leaves the list cleared
            ' with its member names unchanged.
            Dim employees As ArrayList = data.selectEmployeesNotOnPayRoll()

            For Each emp As employee In employees
                cbo.Items.Add(emp)
            Next
            ' These strings are property names on the item type, looked up at runtime, so renaming
            ' a property there breaks this mapping without a compile error.
            cbo.DisplayMember = "CompleteName"
            cbo.ValueMember = "employeeid"

        Catch ex As Exception

        End Try
    End Sub

    Sub loadWaiverShipline(ByVal cbo As StiComboBox)
        Try
            Dim data As New warehouse
            cbo.Items.Clear()
            Dim warehouses As ArrayList = data.selectWaiverShippingLines()

            For Each wh As warehouse In warehouses
                cbo.Items.Add(wh)
            Next
            cbo.DisplayMember = "name"
            cbo.ValueMember = "warehouseidid"

        Catch ex As Exception

        End Try
    End Sub

    Sub loadSalariedemployees(ByVal cbo As StiComboBox)
        Try
            Dim data As New employee
            cbo.Items.Clear()
            Dim Employees As ArrayList = data.selectSalariedEmployee()

            For Each employ As employee In Employees
                cbo.Items.Add(employ)
            Next
            cbo.DisplayMember = "Fullname"
            cbo.ValueMember = "employeeid"

        Catch ex As Exception

        End Try
    End Sub

    Sub loadDriverEmployees(ByVal cbo As StiComboBox)
        Try
            Dim data As New employee
            cbo.Items.Clear()
            ' The list comes from selectemployee, while loadEmployee and loadDrivers use
            ' selectDriverEmployee.
            Dim Employees As ArrayList = data.selectemployee()

            For Each employ As employee In Employees
                cbo.Items.Add(employ)
            Next
            cbo.DisplayMember = "FullName"
            cbo.ValueMember = "employeeid"

        Catch ex As Exception

        End Try
    End Sub

    Sub loadEmployee(ByVal cbo As StiComboBox)
        Try
            Dim data As New employee
            cbo.Items.Clear()
            Dim Employees As ArrayList = data.selectDriverEmployee()

            For Each employ As employee In Employees
                cbo.Items.Add(employ)
            Next
            cbo.DisplayMember = "FullName"
            cbo.ValueMember = "employeeid"

        Catch ex As Exception

        End Try
    End Sub
    Sub loadDrivers(ByVal cbo As StiComboBox)
        Try
            Dim data As New employee
            cbo.Items.Clear()
            Dim employeesDrivers As ArrayList = data.selectDriverEmployee()
            ' The Nothing check runs after Clear, so a null result leaves an empty list with the
            ' old member names and raises no exception.
            If employeesDrivers Is Nothing Then
                Exit Sub
            End If

            For Each employDriver As employee In employeesDrivers
                cbo.Items.Add(employDriver)
            Next
            cbo.DisplayMember = "CompleteName"
            cbo.ValueMember = "employeeid"

        Catch ex As Exception

        End Try
    End Sub

    Sub loadOutsideDrivers(ByVal cbo As StiComboBox)
        Try
            Dim data As New employee
            cbo.Items.Clear()
            Dim drivers As ArrayList = data.selectDriver()

            For Each driver As employee In drivers
                cbo.Items.Add(driver)
            Next
            ' Display and value are both Name, so the selected value is the name text itself, not
            ' an id.
            cbo.DisplayMember = "Name"
            cbo.ValueMember = "Name"

        Catch ex As Exception

        End Try
    End Sub

    Sub loadLicenseNo(ByRef cbo As StiComboBox, ByVal nm As String)
        Try
            Dim data As New employee
            ' Binding goes through DataSource instead of Items. If selectDriverLicense returns
            ' Nothing for nm, DataSource stays Nothing and the control is left empty without an
            ' exception.
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            Dim licenses As ArrayList = data.selectDriverLicense(nm)
            cbo.DataSource = licenses
            ' The shown text is the address, while the license number is the value.
            cbo.DisplayMember = "address"
            cbo.ValueMember = "licensenumber"
        Catch ex As Exception

        End Try
    End Sub

    Sub loadCarNumbers(ByVal cbo As StiComboBox) '--populate vehicle plate No.
        Try
            Dim data As New logcompanyvehicle
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            Dim vehicles As ArrayList = data.selectcarnumber()

            For Each vehicle As logcompanyvehicle In vehicles
                cbo.Items.Add(vehicle)
            Next
            cbo.DisplayMember = "VehicleReg"
            cbo.ValueMember = "VehicleID"

        Catch ex As Exception

        End Try
    End Sub

    Sub loadEstimateRemarks(ByVal cbo As System.Windows.Forms.ComboBox)
        Try
            Dim data As New EstimateRemarks
            ' A WinForms ComboBox does not allow Items to change while DataSource is set, so the
            ' binding is dropped before Clear and Add.
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            Dim remarks As List(Of EstimateRemarks) = data.SelectEstimateRemarks

            For Each remark As EstimateRemarks In remarks
                cbo.Items.Add(remark)
            Next
            cbo.DisplayMember = "Remarks"
            cbo.ValueMember = "Remarks"

        Catch ex As Exception

        End Try
    End Sub

    Sub loadEstimateReasonsForNonApproval(ByVal cbo As System.Windows.Forms.ComboBox)
        Try
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            ' The list comes from a Shared method, so no instance is built here, unlike in
            ' loadEstimateRemarks.
            Dim reasons As List(Of EstimateReasonsForNonApproval) = EstimateReasonsForNonApproval.SelectEstimateReasonsForNonApproval

            For Each reason As EstimateReasonsForNonApproval In reasons
                cbo.Items.Add(reason)
            Next
            cbo.DisplayMember = "Reason"
            cbo.ValueMember = "Reason"

        Catch ex As Exception

        End Try
    End Sub

    Sub loadCarNumbers(ByVal cbo As System.Windows.Forms.DataGridViewComboBoxColumn) '--populate vehicle plate No.
        Try
            Dim data As New logcompanyvehicle
            Dim vehicles As ArrayList = data.selectcarnumber()
            ' The fetch and null check run before the column is cleared, so a null result keeps
            ' its current items. Only an exception after Clear leaves it empty or partly filled.
            If vehicles Is Nothing Then Exit Sub
            cbo.DataSource = Nothing
            cbo.Items.Clear()

            For Each vehicle As logcompanyvehicle In vehicles
                cbo.Items.Add(vehicle)
            Next
            cbo.DisplayMember = "VehicleReg"
            cbo.ValueMember = "VehicleID"

        Catch ex As Exception

        End Try
    End Sub

    Sub loadOutSideCarNumbers(ByVal cbo As StiComboBox) '--populate vehicle plate No.
        Try
            Dim data As New outsidetruck
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            Dim trucks As ArrayList = data.selectoutsidetruck()

            For Each truck As outsidetruck In trucks
                cbo.Items.Add(truck)
            Next
            cbo.DisplayMember = "registrationNo"
            cbo.ValueMember = "outsidetruckID"

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' This grid-column overload is chosen by parameter type and uses the same fetch-then-clear
    ''' order, so a null truck list keeps the column's old items.
    ''' </summary>
    Sub loadOutSideCarNumbers(ByVal cbo As System.Windows.Forms.DataGridViewComboBoxColumn) '--populate vehicle plate No.
        Try
            Dim data As New outsidetruck
            Dim trucks As ArrayList = data.selectoutsidetruck()
            If trucks Is Nothing Then Exit Sub
            cbo.DataSource = Nothing
            cbo.Items.Clear()

            For Each truck As outsidetruck In trucks
                cbo.Items.Add(truck)
            Next
            cbo.DisplayMember = "registrationNo"
            cbo.ValueMember = "outsidetruckID"

        Catch ex As Exception

        End Try
    End Sub
    Sub loadInvoiceTerms(ByVal cbo As StiComboBox)
        Try
            Dim data As New clientinvoiceterm
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            Dim terms As ArrayList = data.selectTerms()
            ' The fetched ArrayList is bound directly; a Nothing result leaves the control empty
            ' rather than throwing.
            cbo.DataSource = terms
            cbo.DisplayMember = "TermName"
            cbo.ValueMember = "clientinvoicetermid"

        Catch ex As Exception

        End Try
    End Sub

    Sub loadAllDBCarNumbers(ByVal cbo As StiComboBox) '--all coy vehicle and mine vehicles
        Try
            Dim data As New logcompanyvehicle
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            ' Only DisplayMember is set, so no key property is mapped for the chosen vehicle.
            Dim vehicles As ArrayList = data.SelectDBVehicles()

            For Each vehicle As logcompanyvehicle In vehicles
                cbo.Items.Add(vehicle)
            Next
            cbo.DisplayMember = "VehicleReg"

        Catch ex As Exception

        End Try
    End Sub


    Sub loadEmployeeCarNumber(ByVal cbo As StiComboBox, ByVal empID As Integer)
        Try
            ' SelectEmployeeVehicle takes no arguments, so the employee built from empID is passed
            ' in as the eleventh constructor argument, with the other ten left at their defaults.
            Dim data As New logcompanyvehicle(, , , , , , , , , , New employee(empID))
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            Dim vehicles As ArrayList = data.SelectEmployeeVehicle()
            cbo.DataSource = vehicles
            cbo.DisplayMember = "VehicleReg"

        Catch ex As Exception

        End Try
    End Sub

    Sub loadWareNumbers(ByVal cbo As StiComboBox)
        Try
            Dim data As New warehouse
            cbo.Items.Clear()
            Dim warehouses As ArrayList = data.selectwarehousenumber()

            For Each wh As warehouse In warehouses
                cbo.Items.Add(wh)
            Next
            ' As with the vehicle loaders above, no ValueMember is set, so only the warehouse name
            ' is mapped.
            cbo.DisplayMember = "name"

        Catch ex As Exception

        End Try
    End Sub
    Sub loadDestination(ByVal cbo As StiComboBox)
        Try
            Dim data As New destination
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            ' This uses the same query as loadPackageDestination, so both loaders show the same
            ' destination list.
            Dim destinations As ArrayList = data.selectpackageDestination()
            cbo.DataSource = destinations
            cbo.DisplayMember = "destinationName"
        Catch ex As Exception

        End Try
    End Sub

    Sub loadPackageDestination(ByVal cbo As StiComboBox)
        Try
            Dim data As New destination
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            Dim destinations As ArrayList = data.selectpackageDestination()
            cbo.DataSource = destinations
            cbo.DisplayMember = "destinationName"
        Catch ex As Exception

        End Try
    End Sub




    Sub loadAllclients(ByVal cbo As StiComboBox)
        Try
            ' The current user, built from myuserid, goes in as the fourteenth constructor
            ' argument, which is how it reaches selectclient, a call that takes no parameters.
            Dim data As New client(, , , , , , , , , , , , , New User(myuserid))
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            If cbo.Text <> "" Then cbo.Text = "" ' as Windows empties the edit box with the list (Mono keeps the old text with no item behind it)
            Dim clients As ArrayList = data.selectclient()
            For Each cl As client In clients
                cbo.Items.Add(cl)
            Next
            cbo.DisplayMember = "clientcombo"
            cbo.ValueMember = "clientid"

        Catch ex As Exception

        End Try
    End Sub


End Class
