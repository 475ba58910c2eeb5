' Lists purchase order detail rows issued between the two picker dates and lets the user mark
' checked rows as dispatched on a chosen date, or delete them. Both batch actions reuse a single
' purchaseorderdetail object, setting billdetailid for each checked row before the call, then
' reload the list and disable their button. Checking rows turns both buttons on, and typing in the
' reference box replaces the list with search results until a refresh reloads it by date.
Imports LansaVex
Public Class UIIssuedItemsNotDispatched

    Private Sub UIIssuedItemsNotDispatched_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadIssued()
    End Sub

    Private Sub loadIssued()

        Dim IssuedItem As New purchaseorderdetail
        ' Only the date part of each picker is passed, so any time of day is dropped from the
        ' range.
        Dim items = IssuedItem.SelectIssuedItemsByDate(dtpFrom.Value.Date, dtpTo.Value.Date)
        lvReceivedItems.SetObjects(items)

    End Sub

    Private Sub DispatchItems()

        Try

            ' If a call throws, rows already processed stay dispatched; the error is shown
            ' and the list is reloaded.
            Dim issueItemDispatch As New purchaseorderdetail
            For Each item As purchaseorderdetail In Me.lvReceivedItems.CheckedObjects
                ' Only billdetailid is set for each row, so any other field on the shared object
                ' stays as it was from earlier iterations.
                issueItemDispatch.billdetailid = item.billdetailid

                issueItemDispatch.ItemDispatched(dtpDateDispatched.Value)

            Next

            loadIssued()
            btnDispatched.Enabled = False

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Item Dispatch")
            loadIssued()
        End Try

    End Sub

    Private Sub DeleteItems()

        Try

            Dim issueItemDispatch As New purchaseorderdetail
            For Each item As purchaseorderdetail In Me.lvReceivedItems.CheckedObjects
                ' Rows deleted before an exception stay deleted; the catch reloads the list to
                ' show that state.
                issueItemDispatch.billdetailid = item.billdetailid

                issueItemDispatch.DeleteItemIssueID()

            Next

            loadIssued()
            btnDeleteItem.Enabled = False

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Delete Item")
            loadIssued()
        End Try

    End Sub

    Private Sub lnkRefreshIssuedItems_LinkClicked(sender As Object, e As EventArgs) Handles lnkRefreshIssuedItems.LinkClicked
        loadIssued()
    End Sub

    Private Sub btnDateDispatched_Click(sender As Object, e As EventArgs) Handles btnDispatched.Click

        If MsgBox("Please confirm Dispatch", MsgBoxStyle.OkCancel Or MsgBoxStyle.Information, "Item Dispatch") = MsgBoxResult.Ok Then
            DispatchItems()
        Else Exit Sub : End If

    End Sub

    Private Sub lvReceivedItems_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles lvReceivedItems.ItemChecked

        ' Both buttons follow whether any row is checked at all.
        If Me.lvReceivedItems.CheckedObjects.Count > 0 Then
            btnDispatched.Enabled = True
            btnDeleteItem.Enabled = True

        Else
            btnDispatched.Enabled = False
            btnDeleteItem.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Unlike dispatch, deletion runs without a confirmation prompt.
    ''' </summary>
    Private Sub btnDeleteItem_Click(sender As Object, e As EventArgs) Handles btnDeleteItem.Click
        DeleteItems()
    End Sub

    Private Sub txtRefNo_TextChanged(sender As Object, e As EventArgs) Handles txtRefNo.TextChanged

        Try
            ' The search runs on every keystroke, with the typed text as the last purchaseorder
            ' argument; on failure a warning is shown and the list stays unchanged.
            Dim itreq As New purchaseorderdetail(Nothing, Nothing, New purchaseorder(Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, txtRefNo.Text), Nothing, Nothing, "", "", Nothing)

            Dim items = itreq.SelectIssuedItemsAndDetailsBySIV
            lvReceivedItems.SetObjects(items)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Search")
        End Try
    End Sub
End Class
