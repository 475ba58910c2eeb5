' Code for the multi-expense form's container list, yard lookup and expense grid. Container rows
' are loaded for omid and, once DeleteContainerFlag is set, each tick links a container to
' petty-cash transaction transid and each untick deletes the link. Typing a house bill of lading
' or a long enough container number looks up the shipment and fills the matching fields, ids and
' container combo. The combo and radio handlers copy the chosen ids into form-level fields
' (destID, origID, yardID, driverID) for other code to read. The grid handlers give the charge
' column a drop-down editor and write its text back as the new value.
Imports System.Data.SqlClient
Imports LansaVex
Imports MySql.Data.MySqlClient
Imports BrightIdeasSoftware
Imports System.ComponentModel
Imports Stimulsoft.Controls

Partial Public Class frmotherexpensesMulti
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds lvContainers from the containers selected for omid, counting the rows into
    ''' lblContainers; any error is shown in a message box and leaves the list partly filled.
    ''' </summary>
    Private Sub fill_ListviewContainer()

        ' Cleared first so lvContainers_ItemChecked returns at once while rows are cleared and
        ' re-added, instead of linking or deleting containers.
        DeleteContainerFlag = False
        Dim TransactionCount As Integer = 0
        Dim ListofShipmentcontainers As ArrayList
        Dim shipmentcontainer As New LansaVex.shipmentcontainer
        lvContainers.Items.Clear()
        Try

            ListofShipmentcontainers = shipmentcontainer.selectshipmentcontainer(omid)
            For Each shipmentcontainer In ListofShipmentcontainers
                Dim nLv As New ListViewItem(shipmentcontainer.containerNumber)
                With nLv.SubItems
                    .Add(shipmentcontainer.shipmentcontainerid)
                    ' The third column starts at 0; lvContainers_ItemChecked reads it as the
                    ' transaction-container id when a row is unticked.
                    .Add(0)
                End With
                nLv.Tag = shipmentcontainer
                ' Overwritten on each pass, so after the loop the form's Tag holds the last
                ' container listed, or keeps its old value when the list is empty.
                Me.Tag = shipmentcontainer
                lvContainers.Items.Add(nLv)
                TransactionCount += 1
                ' Rows with a TransContainerID above 0 are drawn in red across all columns.
                If shipmentcontainer.TransContainerID > 0 Then
                    nLv.UseItemStyleForSubItems = True
                    nLv.ForeColor = Color.Red
                End If
            Next
            lblContainers.Text = TransactionCount
            loadTransactionContainerList()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnDestination_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDestination.Click
        ' The dialog is modal, so both combos are reloaded only after it closes and then list the
        ' same destinations.
        UIDestination.ShowDialog()
        Dim combos As New loadsticombos
        combos.loadDestinationSale(cboOrigin)
        combos.loadDestinationSale(cboDestination)
    End Sub

    Private Sub cboDestination_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDestination.Click
        cb.loadDestinationSale(cboDestination)
    End Sub


    ''' <summary>
    ''' Shares destID with cboYardDestination, so whichever combo changed last sets the value; a
    ''' failed cast leaves destID unchanged.
    ''' </summary>
    Private Sub cboDestination_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDestination.SelectedIndexChanged

        Try
            destID = CType(cboDestination.SelectedItem, destination).destinationID
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Handles only rbAirline's event but checks all three radios and loads the vendor list for
    ''' whichever is checked; the shipping-line list also puts shipline into the vendor text.
    ''' </summary>
    Private Sub rbAirline_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAirline.CheckedChanged
        Try

            If rbShippingLine.Checked Then
                loadshippinglines()
                cboVendor.Text = shipline
            ElseIf rbAgent.Checked Then
                loadagents()
            ElseIf rbAirline.Checked Then
                loadAirlines()
            End If
        Catch ex As Exception

        End Try

    End Sub
    Private Sub loadMasterContainers()
        Dim loadCb As New loadsticombos
        loadCb.loadMasterContainers(cboContainer, myomid)

    End Sub

    ''' <summary>
    ''' Runs on every keystroke; empty text does nothing, so ids from an earlier match stay set.
    ''' </summary>
    Private Sub txtBLYard_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBLYard.TextChanged
        Try
            If txtBLYard.Text.Length > 0 Then
                Dim ohouse As New norrarix
                ohouse = ohouse.selectHouseByHseLading(txtBLYard.Text)
                If ohouse.oceanmaster Is Nothing Then
                    txtBLYard.Focus()
                    pnlYardClient.Visible = False
                    ' No house: the ids and containers of an earlier match are dropped too.
                    clientid = 0
                    ohid = 0
                    myomid = 0
                    cboContainer.Items.Clear()
                Else

                    lblYardClient.Text = ohouse.consignee.name + " [" + ohouse.consignee.clientnumber + " ]"
                    clientid = ohouse.consignee.clientid
                    ohid = ohouse.norrarixid
                    pnlYardClient.Visible = True
                    myomid = ohouse.oceanmaster.oceanmasterid
                    ' Runs only when the house matched, for that house's master.
                    loadMasterContainers()
                End If
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' An empty selection exits early and keeps the previous yardID.
    ''' </summary>
    Private Sub cboYard_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboYard.SelectedIndexChanged
        If cboYard.SelectedItem Is Nothing Then Exit Sub
        yardID = CType(cboYard.SelectedItem, yard).yardid
    End Sub

    Private Sub cboYardDestination_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboYardDestination.SelectedIndexChanged
        Try
            destID = CType(cboYardDestination.SelectedItem, destination).destinationID
        Catch ex As Exception

        End Try

    End Sub

    Private Sub cboYardDestination_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboYardDestination.Click
        Dim combos As New loadsticombos
        combos.loadDestinationSale(cboYardDestination)
    End Sub
    ''' <summary>
    ''' A tick with transid above 0 links the row's container (second column id) to that
    ''' transaction; an untick deletes the link by the third-column id. If either call fails, the
    ''' handler flips the tick back with the flag briefly off so the nested event exits.
    ''' </summary>
    Private Sub lvContainers_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles lvContainers.ItemChecked
        If DeleteContainerFlag = False Then Exit Sub
        Try
            Dim TransactionContainerID As Integer
            Dim container As New shipmentcontainer
            Dim petycashtrans As New pettycashtransaction
            If e.Item.Checked Then
                lblSelected.Text = lvContainers.CheckedItems.Count
                If DeleteContainerFlag And transid > 0 Then
                    petycashtrans.pettycashtransid = transid
                    petycashtrans.Container = New shipmentcontainer(e.Item.SubItems(1).Text)
                    If Not petycashtrans.aAddPettyCashContainer() Then
                        ' Not linked (the callee has said why), so the tick is taken back.
                        DeleteContainerFlag = False
                        e.Item.Checked = False
                        DeleteContainerFlag = True
                    End If
                End If
            Else
                Try
                    ' Only a check that the third column parses as an integer; if it doesn't, the
                    ' untick ends here with no delete and lblSelected is left as it was.
                    Dim PettyCashContID As Integer = e.Item.SubItems(2).Text
                Catch ex As Exception
                    Exit Sub
                End Try


                If DeleteContainerFlag = True Then
                    TransactionContainerID = CType(e.Item.SubItems(2).Text, Integer)
                    If Not container.DeleteTransactionContainer(TransactionContainerID) Then
                        ' Still linked, so the tick is put back.
                        DeleteContainerFlag = False
                        e.Item.Checked = True
                        DeleteContainerFlag = True
                    End If
                End If
                lblSelected.Text = lvContainers.CheckedItems.Count
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    Private Sub lnkAddBLContainer_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lnkAddBLContainer.LinkClicked
        ' Without an omid there is nothing to add to; after the modal dialog is disposed the list
        ' is rebuilt so new containers show.
        If omid > 0 Then
            Dim AddContainer As New UIContainers(omid, txtBLNo.Text)
            AddContainer.ShowDialog()
            AddContainer.Dispose()
            fill_ListviewContainer()
        End If

    End Sub

    ''' <summary>
    ''' The checkbox picks which of the two car-number lists is loaded into CboCarNumber.
    ''' </summary>
    Private Sub chkbxCompanytruck_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbxCompanytruck.CheckedChanged
        If chkbxCompanytruck.Checked Then
            cb.loadCarNumbers(CboCarNumber)
        Else
            cb.loadAllDBCarNumbers(CboCarNumber)
        End If
    End Sub

    ''' <summary>
    ''' If the selection is missing or not an employee, driverID falls back to 0 and the car numbers
    ''' are still loaded for that id.
    ''' </summary>
    Private Sub cboDriver_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDriver.SelectedValueChanged
        Try
            driverID = CType(cboDriver.SelectedItem, LansaVex.employee).employeeid
        Catch ex As Exception
            driverID = 0
        End Try
        cb.loadEmployeeCarNumber(CboCarNumber, driverID)
    End Sub


    Private Sub txtContainerNumber_TextChanged(sender As Object, e As EventArgs) Handles txtContainerNumber.TextChanged
        Try
            ' Lookup starts at nine characters, e.g. an eight-character entry triggers nothing.
            If txtContainerNumber.TextLength > 8 Then
                BillOfLadingFromContainer(txtContainerNumber.Text)
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills txtBLNo and replaces the typed text with the master's container number only when the
    ''' house found has a bill of lading; any failure is swallowed and leaves both boxes as they
    ''' were.
    ''' </summary>
    Private Sub BillOfLadingFromContainer(contNo As String)
        Dim ohouse As New norrarix
        Try
            ohouse = ohouse.SelectBilofLadingfromContainerNumber(txtContainerNumber.Text)
            If ohouse.billoflading <> "" Then
                txtBLNo.Text = ohouse.billoflading
                txtContainerNumber.Text = ohouse.oceanmaster.containernumber
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub cboDriver_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDriver.SelectedIndexChanged

    End Sub

    Private Sub btnOperationalExpenseBL_Click(sender As Object, e As EventArgs) Handles btnOperationalExpenseBL.Click
        UICurrentShipment.ShowDialog()
    End Sub

    ''' <summary>
    ''' A failed cast, such as no selection, leaves origID unchanged.
    ''' </summary>
    Private Sub cboOrigin_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboOrigin.SelectedIndexChanged
        Try
            origID = CType(cboOrigin.SelectedItem, destination).destinationID
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Only the charge-name column gets a drop-down-list combo placed over the cell with the grid's
    ''' font; other columns keep their default editor. The combo is filled before its Text is set,
    ''' so the current value can select a matching entry.
    ''' </summary>
    Private Sub lvMultiExpenses_CellEditStarting(sender As Object, e As CellEditEventArgs) Handles lvMultiExpenses.CellEditStarting
        Try
            Dim cboExpense As New StiComboBox
            Dim ColName As String = e.Column.AspectName
            Select Case ColName
                Case "myexpensedescription.chargename"

                    cboExpense.SetBounds(e.CellBounds.X, e.CellBounds.Y, e.CellBounds.Width, e.CellBounds.Height)
                    cboExpense.Font = DirectCast(sender, ObjectListView).Font
                    cboExpense.DropDownStyle = ComboBoxStyle.DropDownList
                    cb.loadExpenseCharges(cboExpense, 1)

                    cboExpense.Text = CType(e.Value, String)
                    e.Control = cboExpense
            End Select
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Copies the combo's text back as the cell's new value; any exception is swallowed, so the
    ''' edit still finishes.
    ''' </summary>
    Private Sub lvMultiExpenses_CellEditFinishing(sender As Object, e As CellEditEventArgs) Handles lvMultiExpenses.CellEditFinishing
        Try
            Dim expChargeId As Integer = 0
            If TypeOf e.Control Is ComboBox Then
                e.NewValue = DirectCast(e.Control, StiComboBox).Text
            End If

        Catch ex As Exception

        End Try

    End Sub

End Class
