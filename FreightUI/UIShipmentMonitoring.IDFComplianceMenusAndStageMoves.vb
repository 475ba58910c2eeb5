' Handles two context menus that move checked shipment rows to another stage. Each menu handler
' asks for confirmation, turns the clicked item's text into a short status code held in the
' form-level housestatus field, then awaits a move routine. The move routines read that field,
' call MoveHouse once for each checked package in their own list view with a fixed stage label,
' and then reload that list. housestatus must be set before a move routine runs. Menu text that
' matches no branch leaves the previous code in place.
Imports ComponentFactory.Krypton.Toolkit
Imports LansaVex
Imports MySql.Data.MySqlClient
Partial Public Class UIShipmentMonitoring
    Inherits System.Windows.Forms.Form

    Private Async Sub cmuIDF_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles cmuIDF.ItemClicked
        ' Delete is ignored here: it gets no confirmation and no move.
        If e.ClickedItem.Text = "Delete" Then
        Else
            If MsgBox("Are you sure you want to move items to " & e.ClickedItem.Text & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Move Confirmation") = MsgBoxResult.Yes Then
                If e.ClickedItem.Text = "Declaration" Then
                    housestatus = "boe"
                ElseIf e.ClickedItem.Text = "Manifest" Then
                    housestatus = "com"
                ElseIf e.ClickedItem.Text = "Shipping Line Release" Then
                    housestatus = "do"
                ElseIf e.ClickedItem.Text = "Examination" Then
                    housestatus = "exS"
                ElseIf e.ClickedItem.Text = "Delivery" Then
                    housestatus = "trl"
                ElseIf e.ClickedItem.Text = "Ready For Billing" Then
                    housestatus = "rfb"
                ElseIf e.ClickedItem.Text = "Assessment" Then
                    housestatus = "ccvr"
                End If
                ' Awaited so the select-all box is cleared only after the checked rows are moved
                ' and the list reloaded. On "Error" the list is reloaded, the user is told and the
                ' box stays as it is.
                If Await MoveLvPendingShipmentObjects() = "Error" Then
                    loadPendingShipment()
                    MsgBox("Some items could not be moved to " & e.ClickedItem.Text & ". Please check the list and try again.", vbOKOnly Or vbExclamation, "Move Items")
                Else
                    chkbxIDFCheckboxes.Checked = False
                End If
            End If
        End If
    End Sub
    Private Async Function MoveLvComplianceObjects() As Task(Of String)
        ' The short delay yields once. Because the caller is a WinForms handler, the rest resumes
        ' on the UI thread, so the loop and the reload still run there.
        Await Threading.Tasks.Task.Delay(10)
        ' One object serves every checked row; each pass sets only its norrarixid before the
        ' move.
        Dim _norrarix As New norrarix
        For Each _package As package In lvCompliancePending.CheckedObjects
            With _package
                _norrarix.norrarixid = _package.norrarix.norrarixid
                ' Each row gets the code the calling menu last stored in housestatus, the fixed
                ' "COMPLIANCE" label and Date.MinValue as the date argument.
                _norrarix.MoveHouse(housestatus, "COMPLIANCE", myuserid, Date.MinValue)
            End With
        Next
        ' The list is reloaded once, after every checked row has been passed to MoveHouse, not
        ' once per row.
        loadShipmentAtComplianc()
        ' This is the only return, so the method always yields "OK" and never the "Error" value a
        ' caller might test for.
        Return "OK"
    End Function
    ''' <summary>
    ''' Same pattern as the compliance move, applied to the shipping-line list with the "SHIPPING
    ''' LINE" label.
    ''' </summary>
    Private Async Function MoveLvShippinglineObjects() As Task(Of String)
        Await Threading.Tasks.Task.Delay(10)
        Dim _norrarix As New norrarix
        For Each _package As package In lvShippingLine.CheckedObjects
            With _package
                _norrarix.norrarixid = _package.norrarix.norrarixid
                _norrarix.MoveHouse(housestatus, "SHIPPING LINE", myuserid, Date.MinValue)
            End With
        Next
        loadShippingLineReleaseItems()
        Return "OK"
    End Function
    ''' <summary>
    ''' Same pattern, applied to the examination list with the "EXAMINATION" label.
    ''' </summary>
    Private Async Function MoveLvExaminationObjects() As Task(Of String)
        Await Threading.Tasks.Task.Delay(10)
        Dim _norrarix As New norrarix
        For Each _package As package In lvExaminationPending.CheckedObjects
            With _package
                _norrarix.norrarixid = _package.norrarix.norrarixid
                _norrarix.MoveHouse(housestatus, "EXAMINATION", myuserid, Date.MinValue)
            End With
        Next
        loadShipmentExamination()
        Return "OK"
    End Function
    ''' <summary>
    ''' Same pattern, applied to the delivery list with the "DELIVERY" label.
    ''' </summary>
    Private Async Function MoveLvDeliveryObjects() As Task(Of String)
        Await Threading.Tasks.Task.Delay(10)
        Dim _norrarix As New norrarix
        For Each _package As package In lvDeliveryPending.CheckedObjects
            With _package
                _norrarix.norrarixid = _package.norrarix.norrarixid
                _norrarix.MoveHouse(housestatus, "DELIVERY", myuserid, Date.MinValue)
            End With
        Next
        loadDeliveryPendingShipment()
        Return "OK"
    End Function
    ''' <summary>
    ''' Unlike the IDF menu, this handler has no Delete branch, so every item asks for confirmation.
    ''' Billed maps to "bil", which the IDF menu lacks.
    ''' </summary>
    Private Async Sub cmuCompliance_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs) Handles cmuCompliance.ItemClicked
        If MsgBox("Are you sure you want to move items to " & e.ClickedItem.Text & "?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Move Confirmation") = MsgBoxResult.Yes Then
            If e.ClickedItem.Text = "Compliance" Then
                housestatus = "com"
            ElseIf e.ClickedItem.Text = "Shipping Line Release" Then
                housestatus = "do"
            ElseIf e.ClickedItem.Text = "Examination" Then
                housestatus = "exS"
            ElseIf e.ClickedItem.Text = "Delivery" Then
                housestatus = "trl"
            ElseIf e.ClickedItem.Text = "Ready For Billing" Then
                housestatus = "rfb"
            ElseIf e.ClickedItem.Text = "Billed" Then
                housestatus = "bil"
            ElseIf e.ClickedItem.Text = "Declaration" Then
                housestatus = "boe"
            End If
            ' The result is not checked. Since MoveLvComplianceObjects only returns "OK", the
            ' select-all box is always cleared, and only after the reload.
            Await MoveLvComplianceObjects()
            chkbxComplianceCheckboxes.Checked = False
        End If
    End Sub

End Class
