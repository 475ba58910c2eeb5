' Fills Stimulsoft combo boxes and grid combo columns with lookup records: tracking statuses,
' vehicle data, contact people, employees, deposit clients, expense vendors, drivers and charges.
' Each loader builds a data object from fixed constructor arguments and calls one select method on
' it. It then adds every returned element to the control as an object, not as text, and names the
' properties to show and to return as strings. The loaders share no fields, so the only state
' carried between calls is what each one leaves in the control it was given. No loader lets an
' exception reach its caller, apart from the two constructors in loadexpensevendor, which run
' outside the Try.
Imports System.ComponentModel
Imports Stimulsoft.Controls
Imports LansaVex
Partial Public Class loadsticombos

#Region "Trackings"
    ''' <summary>
    ''' Fills cbo with consolidation tracking statuses. Most loaders here follow the same
    ''' pattern: clear, select, add, then bind; the two grid-column loaders select first and keep
    ''' their items when the select fails. No loader rethrows: the Catch shows the error where the
    ''' select method fails silently, and shows no box where that method shows its own message.
    ''' </summary>
    Public Sub loadFreeHandShipmentStatus(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            ' The object is built with blank or Nothing arguments, and the code uses it only to
            ' reach SelectConsoTrackingStatus; none of its own values are read here.
            Dim trackingconsolidation As LansaVex.trackingconsolidation = New LansaVex.trackingconsolidation(Nothing, Nothing, False, Nothing, False, Nothing, Nothing, False, "", False, False, False, False, "", "", Nothing, "", False, "", Nothing, Nothing, "", False, False, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, "", Nothing)
            ' Clearing comes before the select, so a failed select leaves the combo empty rather
            ' than showing the previous list.
            cbo.Items.Clear()
            Dim mylist As ArrayList = trackingconsolidation.SelectConsoTrackingStatus()
            ' The typed loop variable casts each ArrayList element, so an element of another type
            ' throws and is caught below. A Nothing list also throws as soon as For Each starts.
            For Each trackingconsolidation1 As LansaVex.trackingconsolidation In mylist
                cbo.Items.Add(trackingconsolidation1)
            Next
            ' The display and value member names are matched by string against the item's
            ' properties. They must stay in step with the property names on the LansaVex
            ' class.
            cbo.DisplayMember = "TrackingStatus"
            ' Display and value use the same property, so SelectedValue returns the status text
            ' itself rather than an id.
            cbo.ValueMember = "TrackingStatus"
        Catch ex As Exception
            ' The error is shown and the method then returns normally, so the caller sees only an
            ' empty or partly filled combo.
            MsgBox(ex.Message)

        End Try
    End Sub
#End Region

#Region "Container Export"
    Public Sub loadContainerExportShipmentStatus(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            ' Same pattern as the consolidation loader, with a different data class and select
            ' method.
            Dim trackingcontainerexport As LansaVex.trackingcontainerexport = New LansaVex.trackingcontainerexport(Nothing, "", Nothing, "", Nothing, Nothing, False, False, False, False, Nothing, False, False, False, False, False, False, False, Nothing, False, Nothing)
            cbo.Items.Clear()
            Dim mylist As ArrayList = trackingcontainerexport.SelectContainerExportTrackingStatus()
            For Each trackingcontainer As LansaVex.trackingcontainerexport In mylist
                cbo.Items.Add(trackingcontainer)
            Next
            ' DisplayMember and ValueMember are set only after the loop, so an exception part way
            ' through leaves the added items without these bindings.
            cbo.DisplayMember = "containerStatus"
            cbo.ValueMember = "containerStatus"
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub

#End Region
    Public Sub loadVehicletStatus(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim logcompanyvehicle As LansaVex.logcompanyvehicle = New LansaVex.logcompanyvehicle(Nothing, "", Nothing, "", "", Nothing, "", "", "", "", Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, "", "", "", Nothing, False, Nothing, 1, "", Nothing)
            ' This Catch is empty, so any failure is silent, and a partly filled or empty list is
            ' the only sign of an error.
            cbo.Items.Clear()
            Dim mylist As ArrayList = logcompanyvehicle.selectvehicleStatus()
            For Each logcompanyvehicle1 As LansaVex.logcompanyvehicle In mylist
                cbo.Items.Add(logcompanyvehicle1)
            Next
            ' The vehicle status text is both shown and returned as the value.
            cbo.DisplayMember = "VehicleStatus"
            cbo.ValueMember = "VehicleStatus"
        Catch ex As Exception

        End Try
    End Sub
    Public Sub loadVehicleMake(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            ' The constructor arguments match loadVehicletStatus exactly; only the select method
            ' and the bound property differ.
            Dim logcompanyvehicle As LansaVex.logcompanyvehicle = New LansaVex.logcompanyvehicle(Nothing, "", Nothing, "", "", Nothing, "", "", "", "", Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, "", "", "", Nothing, False, Nothing, 1, "", Nothing)
            cbo.Items.Clear()
            Dim mylist As ArrayList = logcompanyvehicle.selectvehicleMake()
            For Each logcompanyvehicle1 As LansaVex.logcompanyvehicle In mylist
                cbo.Items.Add(logcompanyvehicle1)
            Next
            cbo.DisplayMember = "VehicleMake"
            cbo.ValueMember = "VehicleMake"
        Catch ex As Exception

        End Try
    End Sub
#Region "Shipping Line"

    Public Sub loadShippinglineStatus(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim trackingshippingline As LansaVex.trackingshippingline = New LansaVex.trackingshippingline(Nothing, Nothing, False, False, Nothing, "", Nothing, False, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", False, "", Nothing, Nothing)
            cbo.Items.Clear()
            ' The shipping line tracking statuses come from this parameterless select and are
            ' bound by text, as with the other status loaders.
            Dim mylist As ArrayList = trackingshippingline.SelectShipLineTrackingStatus()
            For Each trackingshippingline1 As LansaVex.trackingshippingline In mylist
                cbo.Items.Add(trackingshippingline1)
            Next
            cbo.DisplayMember = "ShippinglineStatus"
            cbo.ValueMember = "ShippinglineStatus"
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
#End Region
#Region "Contact Person"
    Public Sub loadcontactPersons(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal clID As Integer)
        Try
            ' The contact person object starts blank; the client id reaches the query only through
            ' the agent object assigned below.
            Dim contactperson As LansaVex.contactperson = New LansaVex.contactperson(Nothing, "", "", "", Nothing, False)

            cbo.Items.Clear()
            ' clID appears only in this agent object, so this assignment must come before
            ' selectcontactperson for the id to play any part in the select.
            contactperson.myshippingagent = New LansaVex.shippingagent(clID, "", "", "", "", "", "", "", "")
            Dim mylist As ArrayList = contactperson.selectcontactperson()
            For Each contactperson1 As LansaVex.contactperson In mylist
                cbo.Items.Add(contactperson1)
            Next
            cbo.DisplayMember = "contactname"
            ' The combo shows the contact name but yields contactpersonid as its value, so callers
            ' reading SelectedValue get the id.
            cbo.ValueMember = "contactpersonid"
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Issuer Contact Person"
    Public Sub loadClientcontactPersons(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal clID As Integer)
        Try
            Dim clientcontactperson As LansaVex.clientcontactperson = New LansaVex.clientcontactperson(Nothing, "", "", "", Nothing, False)

            cbo.Items.Clear()
            ' As with the agent contact loader, clID is passed only through this client object,
            ' which must be attached before the select call.
            clientcontactperson.myClient = New LansaVex.client(clID, "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, False, "", "", Nothing, Nothing)
            Dim mylist As ArrayList = clientcontactperson.selectcontactperson()
            For Each unallocationcomments As LansaVex.clientcontactperson In mylist
                cbo.Items.Add(unallocationcomments)
            Next
            cbo.DisplayMember = "contactname"
            cbo.ValueMember = "contactpersonid"
        Catch ex As Exception

        End Try
    End Sub
    Public Sub loadClientcontactPersonsmarketing(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal clID As Integer)
        Try
            Dim clientcontactperson As LansaVex.clientcontactperson = New LansaVex.clientcontactperson(Nothing, "", "", "", Nothing, False)

            cbo.Items.Clear()
            clientcontactperson.myClient = New LansaVex.client(clID, "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, False, "", "", Nothing, Nothing)
            ' This loader matches loadClientcontactPersons except for the select method called,
            ' and it binds the same name and id properties.
            Dim mylist As ArrayList = clientcontactperson.selectcontactpersonMarketing()
            For Each unallocationcomments As LansaVex.clientcontactperson In mylist
                cbo.Items.Add(unallocationcomments)
            Next
            cbo.DisplayMember = "contactname"
            cbo.ValueMember = "contactpersonid"
        Catch ex As Exception

        End Try
    End Sub
#End Region
#Region "Norrarix Employees"
    Public Sub loadNorrarixEmployees(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal prjId As Integer)
        Try
            ' Unlike the other loaders, this constructor carries one non-empty text argument among
            ' its blanks. The project id is passed directly to the select method rather than
            ' through the object.
            Dim employee As LansaVex.employee = New LansaVex.employee(0, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)

            cbo.Items.Clear()
            Dim mylist As ArrayList = employee.selectNorrarixemployees(prjId)
            For Each employee1 As LansaVex.employee In mylist
                cbo.Items.Add(employee1)
            Next
            cbo.DisplayMember = "Fullname"
            ' The combo shows Fullname and returns employeeid, so two employees with the same name
            ' stay distinct by value.
            cbo.ValueMember = "employeeid"
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Debit Note / Deposit Clients"
    Public Sub loadDepositclients(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal datefrom As Date, ByVal dateto As Date)
        Try
            Dim debitnote As LansaVex.client = New LansaVex.client(0, "", "", "", "", "", "", "", "", "", Nothing, 1, "", Nothing, "", Nothing, False, "", "", Nothing, Nothing)

            cbo.Items.Clear()
            ' The date range is passed straight through with no check that datefrom precedes
            ' dateto; the select method decides what an inverted or equal range returns.
            Dim mylist As ArrayList = debitnote.selectDepositClients(datefrom, dateto)
            For Each debitnote1 As LansaVex.client In mylist
                cbo.Items.Add(debitnote1)
            Next
            ' The display comes from clientcombo while the value is clientid.
            cbo.DisplayMember = "clientcombo"
            cbo.ValueMember = "clientid"
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try
    End Sub
#End Region

#Region "Expense Vendors"
    Public Sub loadexpensevendor(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal vt As Char)
        ' Both vendor objects and the Clear call sit outside the Try, so a failure in either
        ' constructor reaches the caller instead of being caught.
        Dim shippingagent As LansaVex.shippingagent = New LansaVex.shippingagent(0, "", "", "", "", "", "", "", "")
        Dim shippingline As LansaVex.shippingline = New LansaVex.shippingline(0, "", "", "", "", "", "", "", "", "", Nothing, 12, Nothing)

        cbo.Items.Clear()
        Try
            ' Only the exact value "s" takes the shipping line branch; any other character falls
            ' through to the shipping agent branch.
            If (vt = "s") Then
                Dim mylist As ArrayList = shippingline.selectexpensevendor(vt)
                For Each shippingline1 As LansaVex.shippingline In mylist
                    cbo.Items.Add(shippingline1)
                    ' Tag is overwritten on every pass, so after the loop it holds the last item
                    ' added. For example, vendors A, B and C leave Tag set to C. An empty list
                    ' leaves Tag at whatever it held before the call.
                    cbo.Tag = shippingline1
                Next
                cbo.DisplayMember = "name"
                ' The value property depends on the branch, so SelectedValue is a shippinglineid
                ' for "s" and a shippingagentid otherwise; callers must read it with the same vt
                ' they passed in.
                cbo.ValueMember = "shippinglineid"
            Else
                Dim mylist As ArrayList = shippingagent.selectexpensevendor(vt)
                For Each shippingagent1 As LansaVex.shippingagent In mylist
                    cbo.Items.Add(shippingagent1)
                    cbo.Tag = shippingagent1
                Next
                cbo.DisplayMember = "name"
                cbo.ValueMember = "shippingagentid"
            End If
        Catch ex As Exception
            ' On failure only Tag is reset. Items added before the exception stay in the combo
            ' without display or value bindings.
            cbo.Tag = Nothing

        End Try
    End Sub
#End Region

#Region "Charges"
    Public Sub loadcharges(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim charge As LansaVex.charge = New LansaVex.charge(0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)

            cbo.Items.Clear()
            ' The search term is a fixed single space rather than user input, so the list depends
            ' only on how searchcharge treats that term and on the stored data.
            Dim mylist As ArrayList = charge.searchcharge(" ")
            For Each charge1 As LansaVex.charge In mylist
                cbo.Items.Add(charge1)
            Next
            ' This loader shows chargename, while the other charge loaders show chargecombo; all
            ' of them return ChargeId as the value.
            cbo.DisplayMember = "chargename"
            cbo.ValueMember = "ChargeId"
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Pkg Drivers Details"
    Public Sub loadPkgDrivers(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim pkgReExportDriver As LansaVex.pkgReExportDriver = New LansaVex.pkgReExportDriver(Nothing, "", "", "", Nothing, "", Nothing)

            cbo.Items.Clear()
            Dim mylist As ArrayList = pkgReExportDriver.selectpkgDrivers()
            For Each pkgReExportDriver1 As LansaVex.pkgReExportDriver In mylist
                cbo.Items.Add(pkgReExportDriver1)
            Next
            ' Drivers are shown by drivername and returned by driverid.
            cbo.DisplayMember = "drivername"
            cbo.ValueMember = "driverid"
        Catch ex As Exception

        End Try
    End Sub
#End Region
#Region "Prepare Shipping Line Invoice"
    ''' <summary>
    ''' This overload takes a Stimulsoft combo; the one below takes a grid column, and the call
    ''' resolves by the type of the control passed.
    ''' </summary>
    Public Sub loadInvoicecharges(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal CurId As Integer)
        Try
            Dim charge As LansaVex.charge = New LansaVex.charge(0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)

            cbo.Items.Clear()
            ' The currency id is handed to selectAllcharges unchanged; this overload has no
            ' Nothing check, so a Nothing result leaves the combo empty.
            Dim mylist As ArrayList = charge.selectAllcharges(CurId)
            For Each charge1 As LansaVex.charge In mylist
                cbo.Items.Add(charge1)
            Next
            cbo.DisplayMember = "chargecombo"
            cbo.ValueMember = "ChargeId"
        Catch ex As Exception

        End Try
    End Sub
    Public Sub LoadBillableCharges(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim charge As LansaVex.charge = New LansaVex.charge(0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)

            cbo.Items.Clear()
            ' selectBillableCharges takes no argument, so this list does not vary with any caller
            ' value.
            Dim mylist As ArrayList = charge.selectBillableCharges()
            For Each charge1 As LansaVex.charge In mylist
                cbo.Items.Add(charge1)
            Next
            cbo.DisplayMember = "chargecombo"
            cbo.ValueMember = "ChargeId"
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' This overload targets a DataGridViewComboBoxColumn. Its DisplayMember and ValueMember apply
    ''' to every cell in that column.
    ''' </summary>
    Public Sub loadInvoicecharges(ByVal cbo As System.Windows.Forms.DataGridViewComboBoxColumn, ByVal curId As Integer)
        Try
            Dim charge As LansaVex.charge = New LansaVex.charge(0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)

            Dim mylist As ArrayList = charge.selectAllcharges(curId)
            ' The Nothing check comes before Clear, so a Nothing result keeps the column's old
            ' items instead of emptying it.
            If mylist Is Nothing Then Exit Sub
            cbo.Items.Clear()
            For Each charge1 As LansaVex.charge In mylist
                cbo.Items.Add(charge1)
            Next
            cbo.DisplayMember = "chargecombo"
            ' Once ValueMember is ChargeId, any existing cell value that matches no item's
            ' ChargeId makes the grid raise its DataError event when that cell is formatted.
            cbo.ValueMember = "ChargeId"
        Catch ex As Exception

        End Try
    End Sub
    Public Sub loadWarehousecharges(ByVal cbo As Stimulsoft.Controls.StiComboBox)
        Try
            Dim charge As LansaVex.charge = New LansaVex.charge(0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)

            cbo.Items.Clear()
            ' Warehouse charges come from a parameterless select and use the same chargecombo and
            ' ChargeId binding as the other charge loaders.
            Dim mylist As ArrayList = charge.selectCompanyWarehouseCharges()
            For Each charge1 As LansaVex.charge In mylist
                cbo.Items.Add(charge1)
            Next
            cbo.DisplayMember = "chargecombo"
            cbo.ValueMember = "ChargeId"
        Catch ex As Exception

        End Try
    End Sub
    Public Sub loadExpenseCharges(ByVal cbo As System.Windows.Forms.DataGridViewComboBoxColumn, ByVal curId As Integer)
        Try
            Dim charge As LansaVex.charge = New LansaVex.charge(0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)

            ' The guard works as in the grid overload of loadInvoicecharges: a Nothing list leaves
            ' the column untouched, while an empty list clears it.
            Dim mylist As ArrayList = charge.selectExpenseCharges(curId)
            If mylist Is Nothing Then Exit Sub
            cbo.Items.Clear()
            For Each charge1 As LansaVex.charge In mylist
                cbo.Items.Add(charge1)
            Next
            cbo.DisplayMember = "chargecombo"
            cbo.ValueMember = "ChargeId"
        Catch ex As Exception

        End Try
    End Sub
    Public Sub loadExpenseCharges(ByVal cbo As Stimulsoft.Controls.StiComboBox, ByVal curId As Integer)
        Try
            Dim charge As LansaVex.charge = New LansaVex.charge(0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "", Nothing, Nothing, Nothing, "", False, Nothing)

            cbo.Items.Clear()
            ' This combo version clears first and has no Nothing guard, so a Nothing result ends
            ' in the empty Catch with the combo already cleared.
            Dim mylist As ArrayList = charge.selectExpenseCharges(curId)
            For Each charge1 As LansaVex.charge In mylist
                cbo.Items.Add(charge1)
            Next
            cbo.DisplayMember = "chargecombo"
            cbo.ValueMember = "ChargeId"
        Catch ex As Exception

        End Try
    End Sub
#End Region

End Class
