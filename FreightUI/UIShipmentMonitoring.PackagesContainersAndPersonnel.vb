' Handles package deliveries, shortages, staff assignments, container status edits, the critical
' flag and row colouring on the shipment monitoring form. Each handler copies values from list
' views, combo boxes and date pickers into a newly built package, teammember, shipmentcontainer or
' norrarix object, then calls that object's edit, add or select method. Each works against one of
' the form's record IDs (NorrarixID_Delivery, NorrarixID_Compliance, NorrarixID_Exam,
' norrarixID_BOE, NorrarixID_Common or OceanMasterID_delivery), so the matching ID must be set
' before the handler runs. Most failures are shown in a message box or ignored, and nothing is
' retried.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Runtime.Remoting
Imports BrightIdeasSoftware
Imports LansaVex
Partial Public Class UIShipmentMonitoring
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves each row of lvPackages through one reused package object. Every field is overwritten
    ''' before each editpackageQty call, so no row's values carry over to the next. Delivery date,
    ''' remarks, receiver and user are the same for every row.
    ''' </summary>
    Private Sub SaveOutGoingPackages()
        Try
            Dim mypackage As New package
            Dim myUpdateShipment As package = Nothing
            Dim i As Integer = 0

            Dim pkgReceipt As String = ""
            ' The receipt is read once, before the loop, so every row is saved with the same
            ' receipt value.
            pkgReceipt = mypackage.SelectPackageDeliveryReceipt
            Do

                For Each lstItem As ListViewItem In Me.lvPackages.Items

                    With mypackage
                        ' i indexes both the model object and the displayed row, so the two are
                        ' assumed to be in the same order.
                        .packageid = CType(Me.lvPackages.GetModelObject(i), package).packageid
                        ' Column 3's text becomes the quantity taken and is converted implicitly.
                        ' A non-numeric cell throws, which ends the save.
                        .NoOfPackagesTaken = Me.lvPackages.Items(i).SubItems(3).Text

                        .norrarix = New norrarix(Me.NorrarixID_Delivery)

                        .deliverydate = Me.dtpDateDelivered.Value.Date
                        .deliverycomment = Me.txtDeliveryRemarks.Text
                        .MyUser = New User(ModMain.myuserid)
                        ' An exception on any row ends the save there. Later rows are skipped and
                        ' the error is shown.
                        If .editpackageQty(pkgReceipt, Me.txtDeliveryReceivedBy.Text) Then

                        End If

                    End With
                    ' The outer loop stops when i equals the row count. With an empty list, one
                    ' pass does nothing, 0 = 0, and the loop exits without saving.
                    i += 1
                Next
            Loop Until i = Me.lvPackages.Items.Count
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reads values from the model objects rather than the row cells, so it saves whatever the list
    ''' view's objects currently hold. A row that fails to save only sets the label and the loop
    ''' continues, while an exception stops at that row.
    ''' </summary>
    Private Sub SaveShortages()
        Try
            Dim myUpdateShipment As package = New package

            For Each obj As package In Me.lvPackages.Objects
                With myUpdateShipment
                    .packageid = obj.packageid
                    .Shortages = obj.Shortages
                    .norrarix = New norrarix(Me.NorrarixID_Delivery)
                    .PackageRemarks = obj.PackageRemarks
                    .MyUser = New User(ModMain.myuserid)
                    If Not .editShortage Then
                        ' The label is never cleared on success, so one failing row leaves this
                        ' message showing after the loop ends.
                        Me.lblReleaseSaveResults.Text = "Shortages not updated"
                    End If
                End With
            Next

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub StiButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StiButton6.Click

    End Sub

    ''' <summary>
    ''' Checking enables the date and sets it to today. Unchecking disables it and resets it to a
    ''' fixed date.
    ''' </summary>
    Private Sub chkbxComplianceDeliveryOrderRequested_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbxComplianceDeliveryOrderRequested.CheckedChanged
        If Me.chkbxComplianceDeliveryOrderRequested.Checked Then
            Me.dtpComplianceOrderRequested.Enabled = True
            Me.dtpComplianceOrderRequested.Value = Now.Date
        Else
            Me.dtpComplianceOrderRequested.Enabled = False
            ' The string is converted to a date implicitly. Day and month are both 01, so the
            ' result is the same whichever order the current culture uses.
            Me.dtpComplianceOrderRequested.Value = "01-01-2001"
        End If
    End Sub

    ''' <summary>
    ''' Uses the same enable-and-reset pattern as the compliance order date, but for the DO issued
    ''' date.
    ''' </summary>
    Private Sub chkbxDOIssued_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkbxDOIssued.CheckedChanged
        If Me.chkbxDOIssued.Checked Then
            Me.dtpComplianceDateDOIssued.Enabled = True
            Me.dtpComplianceDateDOIssued.Value = Now.Date
        Else
            Me.dtpComplianceDateDOIssued.Enabled = False
            Me.dtpComplianceDateDOIssued.Value = "01-01-2001"
        End If
    End Sub

    Private Sub cboCompliancePersonnel_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboCompliancePersonnel.SelectionChangeCommitted
        Try

            ' SelectedItem must be an employee. Any failure in this handler is reported and no
            ' assignment is made.
            complEmployeeID = CType(Me.cboCompliancePersonnel.SelectedItem, employee).employeeid
            ' Links the chosen employee to the compliance record under the task name "Compliance",
            ' with 0 passed as the first constructor argument.
            Dim newteamMember As New teammember(0, New employee(Me.complEmployeeID), Nothing, New norrarix(Me.NorrarixID_Compliance), New User(ModMain.myuserid))
            If newteamMember.addteammemberAtTask("Compliance") Then

            End If

        Catch ex As Exception
            Me.cboCompliancePersonnel.SelectedIndex = -1
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' There is no Try block here, so a null SelectedItem or a failing add leaves the handler with
    ''' an exception, and the Boolean result is not checked.
    ''' </summary>
    Private Sub cboExaminationEmployee_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboExaminationEmployee.SelectionChangeCommitted

        examEmployeeID = CType(Me.cboExaminationEmployee.SelectedItem, employee).employeeid
        Dim newteamMember As New teammember(0, New employee(Me.examEmployeeID), Nothing, New norrarix(Me.NorrarixID_Exam), New User(ModMain.myuserid))
        newteamMember.addteammemberAtTask("Examination")
    End Sub

    ''' <summary>
    ''' Uses the same pattern as the examination handler, against the delivery record and the task
    ''' name "Delivery".
    ''' </summary>
    Private Sub cboDeliveryEmployee_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDeliveryEmployee.SelectionChangeCommitted

        delEmployeeID = CType(Me.cboDeliveryEmployee.SelectedItem, employee).employeeid
        Dim newteamMember As New teammember(0, New employee(Me.delEmployeeID), Nothing, New norrarix(Me.NorrarixID_Delivery), New User(ModMain.myuserid))
        newteamMember.addteammemberAtTask("Delivery")
    End Sub

    ''' <summary>
    ''' SetObjects replaces the whole list with the containers selected for the current delivery
    ''' record.
    ''' </summary>
    Private Sub loadContainers()

        Dim mycon As New shipmentcontainer
        Dim condata As ArrayList = mycon.selectshipmentcontainerByHouseID(Me.NorrarixID_Delivery)
        Me.lvContainers.SetObjects(condata)
    End Sub

    ''' <summary>
    ''' Fills lvContainersLeft with the containers returned for the delivery ocean master.
    ''' </summary>
    Private Sub selectContainersDelivered()
        Dim mycont As New OceanMaster(Me.OceanMasterID_delivery)
        Dim ContainerData As ArrayList = mycont.selectContainersDelivered()

        lvContainersLeft.SetObjects(ContainerData)
    End Sub

    ''' <summary>
    ''' Only the containerStatus column gets a drop-down limited to TERMINAL and DELIVERED. Other
    ''' columns keep the list view's default editor because e.Control is left unchanged. Any
    ''' exception is swallowed.
    ''' </summary>
    Private Sub lvContainers_CellEditStarting(ByVal sender As Object, ByVal e As BrightIdeasSoftware.CellEditEventArgs) Handles lvContainers.CellEditStarting
        Try
            Dim list As New ComboBox
            Select Case e.Column.AspectName
                Case "containerStatus"

                    list.SetBounds(e.CellBounds.X, e.CellBounds.Y, e.CellBounds.Width, e.CellBounds.Height)

                    list.Font = CType(sender, ObjectListView).Font

                    list.DropDownStyle = ComboBoxStyle.DropDownList

                    list.Items.Add("TERMINAL")
                    list.Items.Add("DELIVERED")

                    ' Setting Text selects the matching item. With DropDownList, a value not in
                    ' the list leaves nothing selected and Text empty.
                    list.Text = CType(e.Value, String)

                    e.Control = list
                Case Else
            End Select

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Acts only when the editor is a ComboBox. It writes the new status to the row, saves it, and
    ''' restores the old value if the save fails or throws.
    ''' </summary>
    Private Sub lvContainers_CellEditFinishing(ByVal sender As Object, ByVal e As BrightIdeasSoftware.CellEditEventArgs) Handles lvContainers.CellEditFinishing
        Try
            Dim newContainerStatus As String
            Dim newContainerNumber As String
            Dim ContainerID As Integer = 0
            If TypeOf e.Control Is ComboBox Then
                e.NewValue = CType(e.Control, ComboBox).Text
                ' An empty selection is saved as TERMINAL.
                If e.NewValue = "" Then e.NewValue = "TERMINAL"
                e.Column.PutValue(e.RowObject, CType(e.Control, ComboBox).Text)
                ContainerID = CType(e.RowObject, shipmentcontainer).shipmentcontainerid
                ' Only the ID, the ocean master and the new status matter for this update, so the
                ' other constructor arguments are blank or zero.
                Dim mycontainer As New shipmentcontainer(ContainerID, New OceanMaster(Me.OceanMasterID_delivery), "", "", 0, Nothing, "", CType(e.NewValue, String))
                If Not mycontainer.editContainerStatus() Then
                    ' Putting back e.Value and cancelling keeps the displayed row equal to the
                    ' stored status.
                    e.Column.PutValue(e.RowObject, e.Value)
                    e.Cancel = True
                End If
            End If
        Catch ex As Exception
            ' On an exception the row is rolled back the same way and the message is shown.
            e.Column.PutValue(e.RowObject, e.Value)
            e.Cancel = True
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ChangeContainerStatus()

    End Sub

    ''' <summary>
    ''' Marks the common record critical, then reloads only the list for the tab named in ActiveTab.
    ''' An unmatched tab name reloads nothing, and errors are ignored silently.
    ''' </summary>
    Private Sub btnCritical_Click(sender As Object, e As EventArgs) Handles btnCritical.Click
        Try

            Dim myhouse As New norrarix(Me.NorrarixID_Common)
            myhouse.MakeCritical()
            If Me.ActiveTab = "CCVR" Then
                loadCCVRPendingShipment()
            End If
            If Me.ActiveTab = "CCVRPetitions" Then
                loadCCVRPendingShipmentPetition()
            End If
            If Me.ActiveTab = "BOE" Then
                loadShipmentBOE()
            End If
            If Me.ActiveTab = "Compliance" Then
                loadShipmentAtComplianc()
            End If
            If Me.ActiveTab = "Exam" Then
                loadShipmentExamination()
            End If
            If Me.ActiveTab = "Delivery" Then
                loadDeliveryPendingShipment()
            End If
            If Me.ActiveTab = "IDF" Then
                loadPendingShipment()
            End If
            If Me.ActiveTab = "MDA" Then
                loadShipmentNotDeliveredMDA()
            End If
            If Me.ActiveTab = "ShippingLine" Then
                loadShippingLineReleaseItems()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub cboDutyPersonnel_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboDutyPersonnel.SelectionChangeCommitted
        dutyEmployeeID = CType(Me.cboDutyPersonnel.SelectedItem, employee).employeeid
        ' Assigns against the BOE record under the task name "Duty". There is no Try block, so
        ' exceptions are not caught.
        Dim newteamMember As New teammember(0, New employee(Me.dutyEmployeeID), Nothing, New norrarix(Me.norrarixID_BOE), New User(ModMain.myuserid))
        newteamMember.addteammemberAtTask("Duty")
    End Sub

    ''' <summary>
    ''' Later checks override earlier ones, so the precedence is delivered (green), then demurrage
    ''' (dark magenta), then critical (red). For example, a critical row with 3 days in demurrage
    ''' shows magenta. Any exception, such as a model that is not a package, leaves the default
    ''' colour.
    ''' </summary>
    Private Sub lvDeliveryPending_FormatRow(sender As Object, e As FormatRowEventArgs) Handles lvDeliveryPending.FormatRow
        Try

            Dim mypackage As New package
            ' The model replaces the package created on the line above, so that new object is
            ' never used.
            mypackage = e.Model

            If mypackage.norrarix.Critical Then
                e.Item.ForeColor = Color.Red
            End If

            If mypackage.norrarix.DaysInDemurrage > 0 Then
                e.Item.ForeColor = Color.DarkMagenta
            End If

            If mypackage.norrarix.rel.delivered Then
                e.Item.ForeColor = Color.Green
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Uses the same colouring as the delivery list without the delivered check, so a row with
    ''' demurrage days is magenta even when it is critical.
    ''' </summary>
    Private Sub lvExaminationPending_FormatRow(sender As Object, e As FormatRowEventArgs) Handles lvExaminationPending.FormatRow
        Try

            Dim mypackage As New package
            mypackage = e.Model

            If mypackage.norrarix.Critical Then
                e.Item.ForeColor = Color.Red
            End If

            If mypackage.norrarix.DaysInDemurrage > 0 Then
                e.Item.ForeColor = Color.DarkMagenta
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' FlagSingleHouse is always the inverse of the Show All checkbox.
    ''' </summary>
    Private Sub chkbxShowAll_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxShowAll.CheckedChanged
        If chkbxShowAll.Checked Then
            FlagSingleHouse = False
        Else
            FlagSingleHouse = True
        End If
    End Sub

    Private Sub dtpCCVRDateIssued_CloseUp(sender As Object, e As EventArgs) Handles dtpCCVRDateIssued.CloseUp

    End Sub

End Class
