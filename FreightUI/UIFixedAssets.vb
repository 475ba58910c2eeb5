' Lists fixed assets in lvFixedAssets and runs the toolbar actions on them. loadAssets,
' SearchAsset and SelectDiscardedFixedAssets each build a blank fixedasset, ask it for rows, hand
' those rows to the list and show a record count that the worker timer later clears. Selecting a
' row runs GetLvProjectObjects, which copies that row into the form's fields, and Delete, Edit and
' the depreciation dialog then read those fields. Checked rows follow a separate path, because
' batch depreciation and discarding loop over CheckedObjects instead. The list reloads on Load, on
' every Activated, on Refresh and after a delete or discard.
Imports LansaVex

''' <summary>
''' Register screen. The asset fields below hold the values of the selected row (clicked or picked
''' by keyboard). Delete, Edit and the depreciation history all act on that row, not on the checked
''' rows.
''' </summary>
Public Class UIFixedAssets
    ''' <summary>
    ''' Until a row is selected these keep their defaults, so assetID is 0 and Acurrency is Nothing.
    ''' </summary>
    Dim assetID As Integer
    Dim Acurrency As freightcurrency
    Dim description As String
    Dim serialNo As String
    Dim dateAcquired As Date
    Dim originalValue As Decimal
    Dim accumulatedDepreciation As Decimal
    Dim dateDisposed As Date
    Dim usefulLife As Decimal
    Dim salvageValue As Decimal
    Dim depreciationValue As Decimal
    Dim warrantyDate As Date
    Dim departmentID As Short
    Dim departmentName As String
    Dim branch As location
    Dim locationID As Short
    Dim locationName As String
    Dim allottedTo As employee
    Dim allottedToID As Integer
    Dim allottedToName As String
    Dim assetCode As String
    Dim registrationNo As String
    Dim notes As String
    Dim selectedAssetType As assettype
    Dim assetTypeID As Short
    Dim assetTypeName As String
    Dim vendor As shippingagent
    Dim vendorID As Integer
    Dim vendorName As String
    Dim netBookValue As Decimal
    Dim accumDepreciationValue As Decimal
    Dim DepreciationPercent As Decimal
    Dim saleAccount As account
    Dim saleAccountID As Short
    Dim saleAccountName As String
    Dim expenseAccount As account
    Dim expenseAccountID As Short
    Dim expenseAccountName As String
    Dim costAccountitem As accountItem
    Dim costAccountitemID As Short
    Dim costAccountitemName As String
    Dim costAccountID As Short
    Dim costAccountName As String
    Dim accumDepaccountitem As accountItem
    Dim accumDepaccountID As Short
    Dim accumDepaccountitemID As Short
    Dim accumDepaccountName As String
    Dim accumDepaccountitemName As String
    Dim FixedAssetStamp As Date
    Dim User As User
    Private Sub loadAssets()
        Try
            Dim itemCount As Integer = 0
            Dim assets As ArrayList
            ' Every argument is blank, and the object is used here only to call SelectFixedAssets
            ' on.
            Dim assetQuery As fixedasset = New fixedasset(0, "", "", Nothing, Nothing, 0, 0, Nothing, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing)
            assets = assetQuery.SelectFixedAssets

            lvFixedAssets.SetObjects(assets)
            ' The new rows come unselected, so Delete stays off until a row is picked again.
            tbDelete.Enabled = False

            itemCount = lvFixedAssets.GetItemCount
            If itemCount = 1 Then
                lblResults.Text = 1 & " " & "Record Found"
            Else
                lblResults.Text = itemCount & " " & "Records Found"
            End If

            ' Restarting the timer leaves the count on screen until its next Tick, when
            ' worker_Tick clears it.
            worker.Start()

        Catch exp As Exception
            MsgBox(exp.Message, vbExclamation, "Error")
        End Try
    End Sub
   
    ''' <summary>
    ''' Runs each time the form becomes active, which includes when a modal dialog opened from here
    ''' closes, so changes made in UINewAssets or UIAssetDepreciation appear without pressing
    ''' Refresh.
    ''' </summary>
    Private Sub UIFixedAssets_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        loadAssets()
    End Sub

    Private Sub UIFixedAssets_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' When UserGroup is exactly "Admin", the New, Delete, Depreciate and Edit buttons are
        ' hidden, and this method leaves them as they are for any other group.
        If UserGroup = "Admin" Then
            tbNew.Visible = False
            tbDelete.Visible = False
            tbDepreciate.Visible = False
            tbEdit.Visible = False
        End If
        loadAssets()
    End Sub

    ''' <summary>
    ''' Works on the checked rows rather than the selected one, and does not reload the list itself.
    ''' </summary>
    Private Sub DepreciateItems()
        ' One depreciation object is reused for all checked rows, and only its asset is replaced
        ' on each pass.
        Dim depreciation As depreciation = New depreciation(0, Nothing, 0, Nothing, 0, 0, 0)
        Dim asset As fixedasset

        For Each asset In Me.lvFixedAssets.CheckedObjects
            With asset
                ' The asset passed on carries only the row's assetID, while the row's currency
                ' goes to Depreciate as a separate argument along with the current user and the
                ' current time.
                depreciation.asset = New fixedasset(asset.assetID, "", "", Nothing, Nothing, 0, 0, Nothing, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing)
                depreciation.Depreciate(myuserid, Date.Now, .Currency)
                
            End With
        Next

    End Sub

    ''' <summary>
    ''' Clears the result label once after each Start, then stops so the label is not cleared again
    ''' until the timer is started again.
    ''' </summary>
    Private Sub worker_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        lblResults.Text = ""
        worker.Stop()
    End Sub

    Private Sub tbNew_Click(sender As Object, e As EventArgs) Handles tbNew.Click
        ' Opens the default instance of UINewAssets with no asset, whereas Edit passes the
        ' selected one.
        UINewAssets.ShowDialog()
    End Sub
    ''' <summary>
    ''' Deletes by the assetID field, which GetLvProjectObjects sets from the selected row. On
    ''' failure the timer is not started, so "Not Deleted" stays until the next message.
    ''' </summary>
    Private Sub DeleteInfo()
        Try

            Dim del As fixedasset = New fixedasset(0, "", "", Nothing, Nothing, 0, 0, Nothing, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing)
            del.assetID = assetID

            If del.DeleteFixedAsset = True Then
                ' loadAssets writes the record count and starts the timer, and the next line
                ' overwrites that count with "Deleted", so the count is not shown after a delete.
                loadAssets()
                lblResults.Text = "Deleted"
                worker.Start()
            Else
                lblResults.Text = "Not Deleted"
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Error")
        End Try
    End Sub

    Private Sub tbDelete_Click(sender As Object, e As EventArgs) Handles tbDelete.Click
        ' Any exception raised here outside DeleteInfo is swallowed, while DeleteInfo reports its
        ' own errors.
        Try
            If MsgBox("Are you sure you want to delete the selected asset?", vbQuestion + vbYesNo, "Deletion Confirmation") = vbYes Then

                DeleteInfo()

            End If

        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The selected asset, set in GetLvProjectObjects. It stays Nothing until a row has been
    ''' selected.
    ''' </summary>
    Dim fAS As fixedasset
    Private Sub tbEdit_Click(sender As Object, e As EventArgs) Handles tbEdit.Click
        Try

            ' With several rows selected, fAS is the last row that GetLvProjectObjects walked.
            Dim assetForm As New UINewAssets(Me.fAS)
            assetForm.ShowDialog()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub tbDepreciate_Click(sender As Object, e As EventArgs) Handles tbDepreciate.Click
        Try
            ' Checked rows take priority, so if any row is checked the selected row is ignored and
            ' a batch depreciation to today runs; otherwise the dialog opens for the selected
            ' row's fields.
            If Me.lvFixedAssets.CheckedItems.Count > 0 Then
                If MsgBox("Depreciate Selected Items to Today??", vbQuestion + vbYesNo, "Items Depreciation") = vbYes Then

                    DepreciateItems()

                End If
            Else
                ' If no row has been selected since the form opened, this passes assetID 0 and a
                ' Nothing currency.
                Dim dep As New UIAssetDepreciation(assetID, Acurrency, description)
                dep.ShowDialog()
            End If


        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "Error")
        End Try
    End Sub

    Private Sub tbSellAssets_Click(sender As Object, e As EventArgs) Handles tbSellAssets.Click

    End Sub

    Private Sub ToolStripButton1_Click(sender As Object, e As EventArgs) Handles tsRefresh.Click
        ' Reloads the active assets, which replaces any discarded or search result view.
        loadAssets()
    End Sub

    Private Sub tbDiscardAsset_Click(sender As Object, e As EventArgs) Handles tbDiscardAsset.Click
        ' Discards each checked row, then reloads the active list even if the discarded list or a
        ' search result was on screen.
        For Each Asset As fixedasset In Me.lvFixedAssets.CheckedObjects
            Asset.DiscardFixedAsset()
        Next
        loadAssets()
    End Sub
    Private Sub lvFixedAssets_ItemSelectionChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.ListViewItemSelectionChangedEventArgs) Handles lvFixedAssets.ItemSelectionChanged
        ' With nothing selected, Delete turns off and the other buttons keep their previous state.
        If Me.lvFixedAssets.SelectedObjects.Count > 1 Then

            tbDelete.Enabled = False
            tbEdit.Enabled = False
            tbSellAssets.Enabled = False
            tbDepreciate.Enabled = False
            tbDiscardAsset.Enabled = True

        ElseIf Me.lvFixedAssets.SelectedObjects.Count = 1 Then
            ' A row picked by keyboard raises no Click, so the row fields are filled here too.
            olvFixedAssets_Click(sender, e)
            ' These buttons are enabled at once, because the Async click handler returns at its
            ' first Await, before the row fields have been filled.
            tbDelete.Enabled = True
            tbEdit.Enabled = True
            tbSellAssets.Enabled = True
            tbDepreciate.Enabled = True
            tbDiscardAsset.Enabled = True



        Else
            tbDelete.Enabled = False
        End If
    End Sub
    Private Sub tsDiscardedItems_Click(sender As Object, e As EventArgs) Handles tsDiscardedItems.Click
        SelectDiscardedFixedAssets()
    End Sub

    Private Sub SelectDiscardedFixedAssets()
        Try
            Dim itemCount As Integer = 0
            Dim discardedAssets As ArrayList
            Dim assetQuery As fixedasset = New fixedasset(0, "", "", Nothing, Nothing, 0, 0, Nothing, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing)
            ' Unlike loadAssets, this leaves Delete's enabled state as it was when the discarded
            ' rows replace the list.
            discardedAssets = assetQuery.SelectDiscardedFixedAssets


            lvFixedAssets.SetObjects(discardedAssets)

            itemCount = lvFixedAssets.GetItemCount
            If itemCount = 1 Then
                lblResults.Text = 1 & " " & "Record Found"
            Else
                lblResults.Text = itemCount & " " & "Records Found"
            End If

            worker.Start()

        Catch exp As Exception
            MsgBox(exp.Message, vbExclamation, "Error")
        End Try
    End Sub

    Private Sub tsBtnSearch_Click(sender As Object, e As EventArgs) Handles tsBtnSearch.Click
        SearchAsset()
    End Sub
    Private Sub SearchAsset()
        Try
            Dim itemCount As Integer = 0
            Dim assets As ArrayList
            Dim assetQuery As fixedasset = New fixedasset(0, "", "", Nothing, Nothing, 0, 0, Nothing, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing)
            Cursor.Current = Cursors.WaitCursor
            ' The search text is passed exactly as typed, so an empty box is still sent to
            ' SearchFixedAssets.
            assets = assetQuery.SearchFixedAssets(tsTxtSearchAsset.Text)

            lvFixedAssets.SetObjects(assets)

            itemCount = lvFixedAssets.GetItemCount
            If itemCount = 1 Then
                lblResults.Text = 1 & " " & "Record Found"
            Else
                lblResults.Text = itemCount & " " & "Records Found"
            End If

            worker.Start()

        Catch exp As Exception
            MsgBox(exp.Message, vbExclamation, "Error")
        Finally
            ' Restores the cursor whether the search succeeds or fails.
            Cursor.Current = Cursors.Default
        End Try
    End Sub


    Private Sub lvFixedAssets_ItemChecked(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles lvFixedAssets.ItemChecked
        ' Fires on unchecking as well as checking, so Depreciate turns on even when the last check
        ' is removed; tbDepreciate_Click then falls back to the selected row.
        tbDepreciate.Enabled = True
    End Sub
    Private Async Function GetLvProjectObjects() As Task(Of String)
        ' The delay yields to the UI loop, so the calling handler returns before any of the fields
        ' below are filled.
        Await Threading.Tasks.Task.Delay(10)
        Dim asset As fixedasset
        ' Each selected row overwrites the fields, so with several rows selected the last one
        ' wins, and with none the fields keep their earlier values.
        For Each asset In Me.lvFixedAssets.SelectedObjects
            Me.fAS = asset
            With asset
                dateAcquired = .dateAcquired
                originalValue = .originalValue
                description = .Description
                ' Branch, Dept, AllottedTo, Vendor, AssetType and the four account items are each
                ' dereferenced, so all of them must be set on the asset.
                locationName = .Branch.name
                departmentName = .Dept.name
                serialNo = .SerialNo
                allottedToName = .AllottedTo.Name
                assetCode = .AssetCode
                registrationNo = .RegistrationNo
                vendorName = .Vendor.name
                assetTypeID = .AssetType.assettypeid
                assetTypeName = .AssetType.Name
                usefulLife = .UsefulLife
                salvageValue = .SalvageValue
                depreciationValue = .DepreciationValue
                departmentID = .Dept.deptid
                locationID = .Branch.locationid
                notes = .Notes
                txtNotes.Text = .Notes
                netBookValue = .netBookValue
                accumDepreciationValue = .AccumDepreciationValue
                ' Both accumulated-depreciation name fields take the same AccountCombo text, as do
                ' both cost name fields, and the account ID fields are not set here.
                accumDepaccountitemName = .AccumDepaccountItem.AccountCombo
                accumDepaccountName = .AccumDepaccountItem.AccountCombo
                costAccountName = .CostAccountItem.AccountCombo
                costAccountitemName = .CostAccountItem.AccountCombo
                expenseAccountName = .ExpenseAccountitem.AccountCombo
                saleAccountName = .SaleAccountItem.AccountCombo
                assetID = .assetID
                Acurrency = .Currency
            End With
        Next
        ' These are enabled after the loop even when no row was selected.
        tbDelete.Enabled = True
        tbEdit.Enabled = True
        tbDepreciate.Enabled = True
        ' The result is always "OK", and olvFixedAssets_Click awaits it without using it.
        Return "OK"
    End Function
    ''' <summary>
    ''' Because this is Async Sub, a caller such as the selection handler continues as soon as the
    ''' Await is reached.
    ''' </summary>
    Private Async Sub olvFixedAssets_Click(sender As Object, e As EventArgs) Handles lvFixedAssets.Click
        Await GetLvProjectObjects()
    End Sub
End Class
