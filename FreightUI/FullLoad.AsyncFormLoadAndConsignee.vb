' Sets up the FullLoad form and keeps several of its fields in step while the user types. On load
' it fills the job types according to companyDefault, sets forwarder and port defaults from the
' selected company depending on vtype, then loads the combos and the carrier list before calling
' authorize and running an optional search. The carrier list depends on JType, so JType must be
' set before LoadShippingLineAsync reads it. The consignee handlers keep ConsignedToId equal to
' either the chosen client or the form's own _clientID.
Imports LansaVex
Partial Public Class FullLoad
    Inherits System.Windows.Forms.Form

    Private Sub txtBillLading_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtBillLading.Leave
        Try
            ' The lookup runs only while the button reads "&Save", and the list view is refilled
            ' only when at least one record comes back; any exception is swallowed, so leaving the
            ' box never raises an error.
            If btnAdd.Text = "&Save" Then
                _ar = cat.selectmasterbybilloflading(txtBillLading.Text, direction)
                If _ar.Count > 0 Then
                    fill_Listview()
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboDate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDate.SelectedIndexChanged
    End Sub

    Private Sub txtFreeDays_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtFreeDays.TextChanged
        ' An empty box is set back to "0", with the integer 0 converted to text. That fires
        ' TextChanged again, but the text is no longer empty, so it stops there.
        If txtFreeDays.Text = String.Empty Then
            txtFreeDays.Text = 0
        End If
    End Sub

    Private Sub txtDescription_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtDescription.TextChanged

    End Sub

    Private Sub txtDescription_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles txtDescription.KeyUp
        ' Rebuilt on every key release. For example, mix "1X40", 10 packages, "CARTONS" and
        ' "shoes" give "STC 1X40  10 CARTONS SHOES", with two spaces after the mix; only the
        ' description is upper-cased.
        txtJobDescription.Text = "STC " & txtContainerMix.Text & "  " & nudNoOfPkgs.Text & " " & cboPackageType.Text & " " & txtDescription.Text.ToUpper
    End Sub

    Private Sub cboConsignedTo_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboConsignedTo.SelectedIndexChanged
        Try
            ' If nothing is selected or the item is not a client, the cast fails silently and
            ' ConsignedToId keeps its previous value.
            ConsignedToId = CType(cboConsignedTo.SelectedItem, client).clientid
        Catch ex As Exception

        End Try
    End Sub

    Private Sub chkbxSameClientConsignee_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkbxDifferentConsignee.CheckedChanged
        ' When unchecked, the consignee falls back to the form's own client id, so a different
        ' consignee applies only while the box is checked.
        If chkbxDifferentConsignee.Checked Then
            cboConsignedTo.Visible = True
            cb.loadAllclients(cboConsignedTo)
        Else
            cboConsignedTo.Visible = False
            ConsignedToId = _clientID
        End If
    End Sub

    Private Async Sub AddMasterOcean_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' The empty company exists only so that SelectCompany can be called; its result
            ' replaces mycom.
            Dim mycom As New company(0, "", "", "", "", "", "", "", Nothing, "", "", "", "", "", "", "", "", "", "", "", "", "", False, False)
            If companyDefault = "SEA FREIGHT" Then
                cboJobType.Items.Clear()
                cboJobType.Items.Add("BULK/ VESSEL")
                cboJobType.Items.Add("FULL CONTAINER")
                cboJobType.Items.Add("PART CONTAINER")
                cboJobType.Items.Add("WAYBILL")
                cboJobType.Items.Add("VEHICLE")
                cboJobType.Text = "FULL CONTAINER"
            ElseIf companyDefault = "AIR FREIGHT" Then
                cboJobType.Items.Clear()
                cboJobType.Items.Add("AIR WAYBILL")
                cboJobType.Items.Add("WAYBILL")
                ' Only this branch sets JType here; the other branches leave it as it was, unless
                ' softUse 3 overrides it just below.
                JType = "AIR WAYBILL"
                cboJobType.Text = "AIR WAYBILL"
            Else
                cboJobType.Items.Clear()
                cboJobType.Items.Add("AIR WAYBILL")
                cboJobType.Items.Add("BULK/ VESSEL")
                cboJobType.Items.Add("FULL CONTAINER")
                cboJobType.Items.Add("PART CONTAINER")
                cboJobType.Items.Add("WAYBILL")
                cboJobType.Items.Add("VEHICLE")
                cboJobType.Text = "FULL CONTAINER"
            End If
            ' This must run before LoadShippingLineAsync, which chooses its list from JType;
            ' "WAREHOUSE" falls through to shipping lines.
            If softUse = 3 Then JType = "WAREHOUSE"

            mycom = mycom.SelectCompany

            ' For exports, the loading port is TEMA and the discharge port is blank; for imports,
            ' the company name fills both forwarder boxes.
            If vtype = "Export" Then
                cboLoadingForwarder.Text = mycom.name
                chkbxImport.Checked = False
                cboPortOfLoading.Text = "TEMA"
                cboPortOfDischarge.Text = ""
                lnkTerminalContainers.Visible = True
            Else
                chkbxImport.Checked = True
                cboDestForwarder.Text = mycom.name
                cboLoadingForwarder.Text = mycom.name
                lnkTerminalContainers.Visible = False
            End If

            vtransit = False

            loadcombos()
            Await LoadShippingLineAsync()

            ' This is set after the await, so both directions end with TEMA as the discharge port,
            ' replacing the export's blank.
            cboPortOfDischarge.Text = "TEMA"
            cboCategories.Text = "NON COMMERCIAL"
            authorize()
            ' A search term already in the box when the form opens triggers the search
            ' automatically.
            If txtSearch.TextLength > 0 Then btnSearch1.PerformClick()
        Catch ex As Exception

        End Try
    End Sub

    Private Async Function LoadCombosAsync() As System.Threading.Tasks.Task
        Try
            Dim cb As New loadsticombos()

            ' The three agent lists fill one after another inside one task, while container types
            ' load in a separate task on the thread pool.
            Dim agentsTask = System.Threading.Tasks.Task.Run(Async Function()
                                          Await Me.cb.loadagentsList(cboDestForwarder)
                                          Await Me.cb.loadagentsList(cboLoadingForwarder)
                                          Await Me.cb.loadagentsList(cboDestShipsAgent)
                                      End Function)
            Dim containerTypesTask = System.Threading.Tasks.Task.Run(Async Function()
                                                  Await Me.cb.loadcontainertypes1(cboContainerType)
                                              End Function)

        Catch ex As Exception
            MessageBox.Show("Error loading combos: " & ex.Message)
        End Try
    End Function

    Private Async Function LoadShippingLineAsync() As System.Threading.Tasks.Task
        Try
            ' "AIR WAYBILL" loads airlines, "WAYBILL" loads truck companies, and any other JType
            ' loads shipping lines, each for myuserid; failures are shown in a message box.
            Await System.Threading.Tasks.Task.Run(Sub()
                               If JType = "AIR WAYBILL" Then
                                   cb.LoadAirlines(cboShippingLine, myuserid)
                               ElseIf JType = "WAYBILL" Then
                                   cb.LoadTruckCompanies(cboShippingLine, myuserid)
                               Else
                                   cb.myshippinglines(cboShippingLine, myuserid)
                               End If
                           End Sub)
        Catch ex As Exception
            MessageBox.Show("Error loading shipping line: " & ex.Message)
        End Try
    End Function

End Class
