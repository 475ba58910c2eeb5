' Fills Stimulsoft combo boxes, and one grid combo column, with objects fetched through LansaVex
' types, so that each item's shown text and read-back value come from properties of those objects.
' Each method follows the same path: build a placeholder object only to call its query method,
' clear the control's items, add each returned object, then name the display and value properties.
' Some methods first put a key (a department, master or log book id) into that placeholder before
' querying. Every method catches and drops any exception, so a failed load leaves the control
' empty, partly filled or unchanged rather than raising an error.
Imports LansaVex
Imports Stimulsoft.Controls
Partial Public Class loadsticombos
    Public Sub loademployeesOrderByDept(ByVal cbo As StiComboBox)
        Dim lstEmployees = Nothing
        Dim employeeObj As LansaVex.employee
        Dim employees As ArrayList
        Try
            ' The employee object is built only so its query method can be called. Apart from
            ' zeros, empty strings, False and Nothing, the only value it carries is "ON DUTY".
            employeeObj = New employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            ' DataSource is cleared before Items because a combo that is still bound to a source
            ' cannot have its Items list edited directly.
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            employees = employeeObj.selectemployee()
            ' The role fields come from this partial class. Boss, Manager or HR users see every
            ' employee, department heads see only their own department, and anyone else sees only
            ' themselves. Or evaluates all three tests, not just until one passes.
            If UserGroup = "Boss" Or UserGroup = "Manager" Or Hr = True Then
                ' Order By needs every sort key before it yields the first row. If any employee
                ' has no Dept, reading Dept.name throws inside the For Each before anything is
                ' added, and the catch leaves the box empty.
                lstEmployees = From empl As LansaVex.employee In employees Order By empl.Dept.name Select empl
                For Each pl As LansaVex.employee In lstEmployees
                    cbo.Items.Add(pl)
                Next
            ElseIf DeptHead = True Then
                ' This filters on deptid equal to myDeptId. Sorting by department name changes
                ' nothing here, because every row has the same department.
                lstEmployees = From empl As LansaVex.employee In employees Where empl.Dept.deptid = myDeptId Order By empl.Dept.name Select empl
                For Each pl As LansaVex.employee In lstEmployees
                    cbo.Items.Add(pl)
                Next
            Else
                ' At most the rows whose employeeid equals myEmployeeID remain. Normally that is a
                ' single row, so an ordinary user can pick only themselves.
                lstEmployees = From empl As LansaVex.employee In employees Where empl.employeeid = myEmployeeID Order By empl.Dept.name Select empl
                For Each pl As LansaVex.employee In lstEmployees
                    cbo.Items.Add(pl)
                Next
            End If
            ' These are set after the items are added and name properties on each employee object.
            ' This list shows CompletenameAndDept, while the other employee loaders show
            ' Completename.
            cbo.DisplayMember = "CompletenameAndDept"
            cbo.ValueMember = "employeeid"
        Catch ex As Exception
        End Try
    End Sub
    Public Sub loademployeesByJobType(ByVal cbo As StiComboBox, ByVal Dxn As String, ByVal JType As String)
        Dim employeeObj As LansaVex.employee
        Dim employees As ArrayList
        Try
            employeeObj = New employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            ' Only Items is cleared here; DataSource is not reset as it is in
            ' loademployeesOrderByDept.
            cbo.Items.Clear()
            ' Dxn and JType go straight to the query unchanged, so any filtering by them happens
            ' inside selectemployeeByJobType.
            employees = employeeObj.selectemployeeByJobType(Dxn, JType)
            For Each msg As LansaVex.employee In employees
                cbo.Items.Add(msg)
            Next

            cbo.DisplayMember = "Completename"
            cbo.ValueMember = "employeeid"
        Catch ex As Exception
        End Try
    End Sub
    Public Sub loademployeesByDeptID(ByVal cbo As StiComboBox, ByVal vDeptID As String)
        Dim employeeObj As LansaVex.employee
        Dim employees As ArrayList
        Try
            employeeObj = New employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            ' The department key travels inside the placeholder's Dept property, which
            ' selectEmployeesBydeptID then uses. CInt runs before Items.Clear: "12" becomes 12,
            ' but "" or "abc" throws, and the box keeps its previous items.
            employeeObj.Dept = New dept(CInt(vDeptID), "", Nothing)
            cbo.Items.Clear()
            employees = employeeObj.selectEmployeesBydeptID()
            For Each msg As LansaVex.employee In employees
                cbo.Items.Add(msg)
            Next
            cbo.DisplayMember = "Completename"
            cbo.ValueMember = "employeeid"
        Catch ex As Exception
        End Try
    End Sub
    Public Sub loadFieldemployees(ByVal cbo As StiComboBox)
        Dim employeeObj As LansaVex.employee
        Dim employees As ArrayList
        Try
            employeeObj = New employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            cbo.Items.Clear()
            ' If the query returns Nothing, the For Each throws after the clear. The catch then
            ' leaves the box empty and its display and value members unset.
            employees = employeeObj.SelectFieldEmployees()
            For Each msg As LansaVex.employee In employees
                cbo.Items.Add(msg)
            Next
            cbo.DisplayMember = "Completename"
            cbo.ValueMember = "employeeid"
        Catch ex As Exception
        End Try
    End Sub
    Public Sub loadDeliveryemployees(ByVal cbo As StiComboBox)
        Dim employeeObj As LansaVex.employee
        Dim employees As ArrayList
        Try
            employeeObj = New employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            cbo.Items.Clear()
            employees = employeeObj.SelectDeliveryEmployees()
            For Each msg As LansaVex.employee In employees
                cbo.Items.Add(msg)
            Next
            cbo.DisplayMember = "Completename"
            cbo.ValueMember = "employeeid"
        Catch ex As Exception
        End Try
    End Sub
    Public Sub loadGCNETemployees(ByVal cbo As StiComboBox)
        Dim employeeObj As LansaVex.employee
        Dim employees As ArrayList
        Try
            employeeObj = New employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            cbo.Items.Clear()
            employees = employeeObj.SelectGCNETEmployees()
            For Each msg As LansaVex.employee In employees
                cbo.Items.Add(msg)
            Next
            cbo.DisplayMember = "Completename"
            cbo.ValueMember = "employeeid"
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' This overload fills a DataGridView combo column instead of a StiComboBox, so every cell in
    ''' that column shares one item list.
    ''' </summary>
    Public Sub loadGCNETemployees(ByVal cbo As DataGridViewComboBoxColumn)
        Dim employeeObj As LansaVex.employee
        Dim employees As ArrayList
        Try
            employeeObj = New employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            employees = employeeObj.SelectGCNETEmployees()
            ' The Nothing check comes before Items.Clear. A Nothing result therefore leaves the
            ' column's existing choices in place, while the StiComboBox overload ends up empty in
            ' the same case.
            If employees Is Nothing Then Exit Sub
            cbo.Items.Clear()
            For Each msg As LansaVex.employee In employees
                cbo.Items.Add(msg)
            Next
            cbo.DisplayMember = "Completename"
            cbo.ValueMember = "employeeid"
        Catch ex As Exception
        End Try
    End Sub

    Public Sub loadMasterContainers(ByVal cbo As StiComboBox, ByVal msterID As Integer)
        Dim aomaster As LansaVex.OceanMaster
        Dim masters As ArrayList
        Try
            ' msterID is the only key passed in. The other constructor arguments are fixed,
            ' including the "Expected" text and the trailing 7.
            aomaster = New LansaVex.OceanMaster(msterID, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
            cbo.Items.Clear()
            masters = aomaster.selectMasterContainernumbers()
            For Each mster As LansaVex.OceanMaster In masters
                cbo.Items.Add(mster)
            Next
            ' The user sees container numbers, but the selected value is the master id, so several
            ' containers on one master all return the same value.
            cbo.DisplayMember = "containerNumber"
            cbo.ValueMember = "oceanmasterID"
        Catch ex As Exception
        End Try
    End Sub
    Public Sub loadLogContainers(ByVal cbo As StiComboBox, ByVal lgID As Integer)
        Dim containerObj As LansaVex.shipmentcontainer
        Dim containersContainers As ArrayList
        Try
            ' The log book id reaches the query only through a LogBook nested inside a placeholder
            ' shipmentcontainer.
            containerObj = New LansaVex.shipmentcontainer(0, Nothing, "", "", 0.0, Nothing, "", "", 0.0, Nothing, New LansaVex.LogBook(lgID, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, True, "", 0.0, "", False, Nothing, 0.0, 0.0, 0.0, "", 1, Nothing), Nothing, False, 0, Nothing)
            cbo.Items.Clear()
            containersContainers = containerObj.selectLogContainernumbers()
            For Each cntainer As LansaVex.shipmentcontainer In containersContainers
                cbo.Items.Add(cntainer)
            Next
            cbo.DisplayMember = "containerNumber"
            ' Unlike loadTransportContainers, the value here is each container's own
            ' shipmentcontainerid.
            cbo.ValueMember = "shipmentcontainerid"
        Catch ex As Exception
        End Try
    End Sub

    Public Sub loadProductUnits(ByVal cbo As StiComboBox)
        Dim productunitObj As LansaVex.ProductUnit
        Dim jplist As ArrayList
        Try
            productunitObj = New LansaVex.ProductUnit(Nothing, Nothing, 0)
            jplist = New ArrayList
            cbo.Items.Clear()
            ' The query result replaces the list created just above.
            jplist = productunitObj.SelectProductUnits
            For Each unit As LansaVex.ProductUnit In jplist
                cbo.Items.Add(unit)
            Next
            cbo.DisplayMember = "ProductName"
            cbo.ValueMember = "ProductId"
        Catch ex As Exception

        End Try
    End Sub

    Public Sub loadDemurrageReasons(ByVal cbo As StiComboBox)
        Dim demurrageinfoObj As demurrageinfo
        Dim demurrage As ArrayList

        Try
            demurrageinfoObj = New demurrageinfo(0, "", "", 0.0, Nothing, Nothing, Nothing, 0.0, 0.0, "", "", Nothing)
            cbo.Items.Clear()
            demurrage = demurrageinfoObj.selectdemurrageReasons
            ' A Nothing result skips the loop and the member settings, so the box stays cleared
            ' and empty without an exception.
            If demurrage IsNot Nothing Then
                For Each reason As demurrageinfo In demurrage
                    cbo.Items.Add(reason)
                Next
                cbo.DisplayMember = "ReasonForDelay"
                ' Display and value both use ReasonForDelay. Reading SelectedValue therefore gives
                ' the reason text itself, not an id, and two equal reason texts cannot be told
                ' apart.
                cbo.ValueMember = "ReasonForDelay"
            End If
        Catch ex As Exception
        End Try

    End Sub

    Public Sub loadTransportContainers(ByVal cbo As StiComboBox, ByVal msterID As Integer)
        Dim aomaster As LansaVex.shipmentcontainer
        Dim masters As ArrayList
        Try
            ' msterID is placed in the nested LogBook's id slot, the same place loadLogContainers
            ' puts its log book id.
            aomaster = New LansaVex.shipmentcontainer(0, Nothing, "", "", 0.0, Nothing, "", "", 0.0, Nothing, New LogBook(msterID, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, True, "", 0.0, "", False, Nothing, 0.0, 0.0, 0.0, "", 1, Nothing), Nothing, False, 0, Nothing)
            cbo.Items.Clear()
            masters = aomaster.selectTransportContainernumbers()
            For Each mster As LansaVex.OceanMaster In masters
                cbo.Items.Add(mster)
            Next
            cbo.DisplayMember = "containerNumber"
            ' The selected value is read from a masterID property on each returned item, not from
            ' a container id.
            cbo.ValueMember = "masterID"
        Catch ex As Exception
        End Try
    End Sub

    Public Sub loadYards(ByVal cbo As StiComboBox)
        Dim yardObj As LansaVex.yard
        Dim yards As ArrayList
        Try
            yardObj = New LansaVex.yard(0, "", Nothing, "", False)
            cbo.Items.Clear()
            ' The search term is passed as an empty string, and the result is whatever searchyard
            ' returns for it.
            yards = yardObj.searchyard("")
            For Each aYard As LansaVex.yard In yards
                cbo.Items.Add(aYard)
            Next
            cbo.DisplayMember = "name"
            cbo.ValueMember = "yardid"
        Catch ex As Exception

        End Try
    End Sub
    Public Sub loadShipYards(ByVal cbo As StiComboBox)
        Dim yardObj As LansaVex.yard
        Dim yards As ArrayList
        Try
            yardObj = New LansaVex.yard(0, "", Nothing, "", False)
            cbo.Items.Clear()
            ' Shipyards come from their own query but are shown and keyed exactly as in loadYards,
            ' by name and yardid.
            yards = yardObj.selectShipyard()
            For Each aYard As LansaVex.yard In yards
                cbo.Items.Add(aYard)
            Next
            cbo.DisplayMember = "name"
            cbo.ValueMember = "yardid"
        Catch ex As Exception

        End Try
    End Sub
End Class
