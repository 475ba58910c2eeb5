' Fills combo boxes and grid combo columns with objects read through LansaVex entity classes:
' shipping agents, clients, destinations, users and employees. Each method builds a throwaway
' entity, calls one of its select methods to get an ArrayList, clears the target's items, adds
' every returned object, and then sets DisplayMember and ValueMember. Those two settings make the
' control show one property of each object and return another as its value. The methods share no
' state beyond the control passed in and the myuserid and myDeptId values that some of them read.
' Most report failures in a message box, but loadusers and both loademployeesByDept overloads drop
' errors without telling the user.
Imports LansaVex
Imports Stimulsoft.Controls
Imports System.Windows.Forms
Imports System.Data.OleDb

Partial Public Class loadsticombos

    'Vendors
    Public Sub loadVendorsAgency(ByVal cbo As StiComboBox)

        Dim results As ArrayList
        Dim ele As shippingagent

        ' If the query or the binding throws, the error is shown to the user, and the box may be
        ' left empty or only partly filled.
        Try
            ' The shippingagent instance is built only so that selectVendorsAgency can be called
            ' on it; the list comes back as the method's result, not through this object.
            Dim data As New LansaVex.shippingagent(0, "", "", "", "", "", "", "", "")
            ' Items are cleared before the query, so calling this again on the same box replaces
            ' the list instead of appending to it.
            cbo.Items.Clear()
            results = data.selectVendorsAgency
            ' ele is typed shippingagent, so each ArrayList element is cast as it is read; an
            ' element of another type raises an InvalidCastException, which the Catch reports.
            For Each ele In results
                cbo.Items.Add(ele)
            Next
            ' These names are strings matched against properties of the added objects, so renaming
            ' those properties is not caught at compile time and only shows up in how the box
            ' displays.
            cbo.DisplayMember = "name"
            cbo.ValueMember = "shippingagentid"

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Runs the same query and sets the same bindings as loadVendorsAgency, so both boxes get an
    ''' identical list; editing one method does not change the other.
    ''' </summary>
    Public Sub loadVendorsAgencyPermit(ByVal cbo As StiComboBox)

        Dim results As ArrayList
        Dim ele As shippingagent

        Try
            Dim data As New LansaVex.shippingagent(0, "", "", "", "", "", "", "", "")
            cbo.Items.Clear()
            results = data.selectVendorsAgency
            For Each ele In results
                cbo.Items.Add(ele)
            Next
            cbo.DisplayMember = "name"
            cbo.ValueMember = "shippingagentid"

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try

    End Sub

    'Clients
    Public Sub loadclients(ByVal cbo As StiComboBox)

        Dim results As ArrayList
        Dim ele As client

        Try
            ' The client is built with a User whose id is myuserid, so the current user's id
            ' travels with the query object; what selectclient does with it is decided inside that
            ' method.
            Dim data As New LansaVex.client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False,
                                              False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0, False, "", "", #12:00:00 AM#, 0)
            cbo.Items.Clear()
            results = data.selectclient
            For Each ele In results
                cbo.Items.Add(ele)
            Next
            ' Shows clientcombo, while loadclientNames shows name; both use clientid as the value,
            ' so code that reads the selected value works the same with either box.
            cbo.DisplayMember = "clientcombo"
            cbo.ValueMember = "clientid"

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try

    End Sub
    Public Sub loadclientNames(ByVal cbo As StiComboBox)

        Dim results As ArrayList
        Dim ele As client

        Try
            Dim data As New LansaVex.client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False,
                                              False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0, False, "", "", #12:00:00 AM#, 0)
            cbo.Items.Clear()
            results = data.selectclient
            For Each ele In results
                cbo.Items.Add(ele)
            Next
            cbo.DisplayMember = "name"
            cbo.ValueMember = "clientid"

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try

    End Sub
    Public Sub loadOtherIncomeclients(ByVal cbo As StiComboBox)

        Dim results As ArrayList
        Dim ele As client

        Try
            ' Unlike loadclients, this passes Nothing where the User goes and calls
            ' SelectOtherIncomeClient.
            Dim data As New LansaVex.client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", #12:00:00 AM#, 0)
            cbo.Items.Clear()
            results = data.SelectOtherIncomeClient
            For Each ele In results
                cbo.Items.Add(ele)
            Next
            cbo.DisplayMember = "name"
            cbo.ValueMember = "clientid"

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try

    End Sub

    'Destination
    Public Sub loadDestinationSale(ByVal cbo As StiComboBox)

        Dim results As ArrayList
        Dim ele As destination

        Try
            Dim data As New LansaVex.destination(0, "", 0, 0)
            cbo.Items.Clear()
            results = data.selectdestination
            For Each ele In results
                cbo.Items.Add(ele)
            Next
            cbo.DisplayMember = "DestinationName"
            cbo.ValueMember = "DestinationID"

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Overload for a DataGridView combo column; here the query runs before anything is cleared.
    ''' </summary>
    Public Sub loadDestinationSale(ByVal cbo As DataGridViewComboBoxColumn)

        Dim results As ArrayList
        Dim ele As destination

        Try
            Dim data As New LansaVex.destination(0, "", 0, 0)
            results = data.selectdestination
            ' If results is Nothing, the old items stay in the column and the For Each over
            ' Nothing raises an error that the Catch reports.
            If results IsNot Nothing Then cbo.Items.Clear()
            For Each ele In results
                cbo.Items.Add(ele)
            Next
            ' A cell in this column shows text only when its value matches a DestinationID among
            ' these items; otherwise the grid raises its data error.
            cbo.DisplayMember = "DestinationName"
            cbo.ValueMember = "DestinationID"

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Has no message box in the Catch, so a failed query leaves the box empty or partly filled
    ''' without telling the user.
    ''' </summary>
    Public Sub loadusers(ByVal cbo As StiComboBox)

        Dim results As ArrayList
        Dim ele As User

        Try
            ' The User is built with id 0 only so that selectusers can be called on it.
            Dim data As New LansaVex.User(0, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
            cbo.Items.Clear()
            results = data.selectusers
            For Each ele In results
                cbo.Items.Add(ele)
            Next
            cbo.DisplayMember = "name"
            cbo.ValueMember = "userid"

        Catch ex As Exception
        Finally

        End Try

    End Sub

    Public Sub loademployees(ByVal cbo As StiComboBox)
        ' myobj is an Object holding Nothing, passed into two positions of the employee
        ' constructor.
        Dim myobj As Object = Nothing
        Dim results As ArrayList
        Dim ele As employee

        Try
            ' "ON DUTY" is the only non-empty text given to the employee; whether selectemployee
            ' filters on it is decided inside that method.
            Dim data As New LansaVex.employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, myobj, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, myobj, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            ' Setting DataSource to Nothing first lets Items be changed even if a caller bound the
            ' box to a data source earlier; LoadAllEmployees and the other loaders without this
            ' step skip it.
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            results = data.selectemployee
            For Each ele In results
                cbo.Items.Add(ele)
            Next
            cbo.DisplayMember = "Completename"
            cbo.ValueMember = "employeeid"

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Filters through a dept built from DepId; errors are swallowed with no message, so a bad id
    ''' or a failed query just leaves the box empty or partial.
    ''' </summary>
    Public Sub loademployeesByDept(ByVal cbo As StiComboBox, DepId As Integer)
        Dim myobj As Object = Nothing
        Dim results As ArrayList
        Dim ele As employee

        Try
            ' The dept's id is the only value here that differs from loademployees' constructor
            ' call.
            Dim data As New LansaVex.employee(0, "", "", "", "", "", "", New dept(DepId, "", Nothing), Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, myobj, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, myobj, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            results = data.selectEmployeesBydeptID
            For Each ele In results
                cbo.Items.Add(ele)
            Next
            cbo.DisplayMember = "Completename"
            cbo.ValueMember = "employeeid"

        Catch ex As Exception
        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Same as the overload above, but the department comes from myDeptId as it stands when this is
    ''' called, so it must be set beforehand.
    ''' </summary>
    Public Sub loademployeesByDept(ByVal cbo As StiComboBox)
        Dim myobj As Object = Nothing
        Dim results As ArrayList
        Dim ele As employee

        Try
            Dim data As New LansaVex.employee(0, "", "", "", "", "", "", New dept(myDeptId, "", Nothing), Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, myobj, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, myobj, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            cbo.DataSource = Nothing
            cbo.Items.Clear()
            results = data.selectEmployeesBydeptID
            For Each ele In results
                cbo.Items.Add(ele)
            Next
            cbo.DisplayMember = "Completename"
            cbo.ValueMember = "employeeid"

        Catch ex As Exception
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Calls SelectSeniorManagement and, unlike loademployees, does not reset DataSource before
    ''' clearing Items.
    ''' </summary>
    Public Sub loadSeniorManagers(ByVal cbo As StiComboBox)
        Dim myobj As Object = Nothing
        Dim results As ArrayList
        Dim ele As employee

        Try
            Dim data As New LansaVex.employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, myobj, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, myobj, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            cbo.Items.Clear()
            results = data.SelectSeniorManagement
            For Each ele In results
                cbo.Items.Add(ele)
            Next
            cbo.DisplayMember = "Completename"
            cbo.ValueMember = "employeeid"

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Runs the same query as loademployees but skips the DataSource reset, so it relies on the box
    ''' never having been bound.
    ''' </summary>
    Public Sub LoadAllEmployees(ByVal cbo As StiComboBox)
        Dim myobj As Object = Nothing
        Dim results As ArrayList
        Dim ele As employee

        Try
            Dim data As New LansaVex.employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, myobj, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, myobj, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            cbo.Items.Clear()
            results = data.selectemployee
            For Each ele In results
                cbo.Items.Add(ele)
            Next
            cbo.DisplayMember = "Completename"
            cbo.ValueMember = "employeeid"

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try

    End Sub
    ''' <summary>
    ''' Grid-column overload of LoadAllEmployees; like the destination column loader, it queries
    ''' first and clears afterwards.
    ''' </summary>
    Public Sub LoadAllEmployees(ByVal cbo As DataGridViewComboBoxColumn)
        Dim myobj As Object = Nothing
        Dim results As ArrayList
        Dim ele As employee

        Try
            Dim data As New LansaVex.employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, myobj, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, myobj, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            results = data.selectemployee
            ' When results is Nothing, the column keeps its old items and the loop's error goes to
            ' the message box.
            If results IsNot Nothing Then cbo.Items.Clear()
            For Each ele In results
                cbo.Items.Add(ele)
            Next
            ' Cell values in this column must match an employeeid among these items to display.
            cbo.DisplayMember = "Completename"
            cbo.ValueMember = "employeeid"

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try

    End Sub

    ''' <summary>
    ''' Calls selectPayrollemployee, with the same placeholder-free setup and bindings as
    ''' LoadAllEmployees; the two lists differ only in what that query returns.
    ''' </summary>
    Public Sub LoadPayrollEmployees(ByVal cbo As StiComboBox)
        Dim myobj As Object = Nothing
        Dim results As ArrayList
        Dim ele As employee

        Try
            Dim data As New LansaVex.employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, myobj, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, myobj, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            cbo.Items.Clear()
            results = data.selectPayrollemployee
            For Each ele In results
                cbo.Items.Add(ele)
            Next
            cbo.DisplayMember = "Completename"
            cbo.ValueMember = "employeeid"

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try

    End Sub


End Class
