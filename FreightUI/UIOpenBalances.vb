' Lets the user enter opening stock quantities per store and post them as opening balances for a
' chosen date. Loading sets the date to January 1 of the current year, fills the store list and
' shows product stock for StoreID. Picking a store only updates StoreID; the list reloads through
' the link label. LoadedStoreID records which store the shown list belongs to. The button posts
' each row with a positive quantity and stops at the first failed save.
Imports LansaVex
Imports BrightIdeasSoftware
Public Class UIOpenBalances
    Dim StoreID As Integer
    Dim LoadedStoreID As Integer
    Private Sub UIOpenBalances_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Day and month are both 1, so either day-month order in the current culture gives January
        ' 1.
        dtpOpeningBalanceYear.Value = Date.Parse("01-01-" & Now.Year)
        loadStores()
        loadproductsInv()
    End Sub


    Private Sub loadproductsInv()
        Dim invn As New inventory(0, 0, 0, Nothing, Nothing, Nothing, "", 1, False, Nothing, 0, Nothing, New location(StoreID, "", False, False), Nothing, Date.MinValue, 0, 0)
        ' Saving uses this value, so the rows post to the store they were loaded for even if the
        ' combo changes before saving.
        LoadedStoreID = StoreID
        lvProducts.SetObjects(invn.selectProductStock(dtpOpeningBalanceYear.Value))
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim prd As New productItem(0, "", "", Nothing, 0, Nothing, 0, Nothing, Nothing, Nothing, "", Nothing, False, Nothing, "", Nothing)
        If MsgBox("Is the date and values correct?", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "Item Stock") = MsgBoxResult.Yes Then
            Dim count As Integer = 0
            Dim var As Decimal = 0
            count = lvProducts.Items.Count
            ' The step is per listed row, so 8 rows give 12.5, and Step becomes 12 after rounding.
            ' With no rows the step is 0.
            Dim increment As Decimal = If(count = 0, 0, 100 / count)
            prbarBal.Step = Convert.ToInt32(increment)
            prbarBal.Value = 1
            ' Rows with zero quantity are skipped, and the progress bar does not move for them.
            For Each r As inventory In lvProducts.Objects
                If r.Qty > 0 Then
                    prbarBal.PerformStep()
                    prbarBal.Value = Convert.ToInt32(var)
                    With prd
                        .ProductItemid = r.ProductItem.ProductItemid
                        ' The store is the one the list was loaded for, not the current
                        ' selection.
                        .Inventory = New inventory(0, 0, r.Qty, Nothing, Nothing, Nothing, "", 1, False, Nothing, 0, Nothing, New location(LoadedStoreID, "", False, False), Nothing, Date.MinValue, 0, 0)
                        If .AddProductOpeningBalance(dtpOpeningBalanceYear.Value.Date, MyuserId) Then
                        Else
                            ' Rows already saved stay saved, and "Done" is not shown.
                            Exit Sub
                        End If
                    End With
                    var = var + increment
                End If

            Next
            MsgBox("Done")
        End If
    End Sub

    Private Sub loadStores()
        Dim loadcmb As New loadsticombos()
        loadcmb.loadStorelocations(cboStore)
    End Sub

    Private Sub cboStore_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboStore.SelectedIndexChanged
        Try
            ' If the selection is not a location, the error is ignored and StoreID keeps its
            ' previous value.
            StoreID = CType(cboStore.SelectedItem, location).locationid
        Catch ex As System.Exception
        End Try
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        loadproductsInv()
    End Sub

    Private Sub lvBillDetails_CellEditFinishing(sender As Object, e As CellEditEventArgs)
        If e.Column.AspectName = "Qty" Then
            If e.NewValue.ToString = String.Empty Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub lvProducts_CellEditFinishing(sender As Object, e As CellEditEventArgs) Handles lvProducts.CellEditFinishing
        If e.Column.AspectName = "Qty" Then
            If e.NewValue.ToString = String.Empty Then
                e.Cancel = True
            End If
            ' Negative entries are set to 0, so the save loop skips those rows.
            If e.NewValue < 0 Then
                MsgBox("Positive values only")
                e.NewValue = 0
            End If
        End If
    End Sub

End Class
