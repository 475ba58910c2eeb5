''' <summary>
''' Freight entered for house BLs in a period, with its currency, commission and payment terms.
''' </summary>
Public Class UIFreightList


    ''' <summary>
    ''' Reloads the list; each row keeps its object in Tag.
    ''' </summary>
    Private Sub loadList()
        ' Any exception while querying or filling rows ends the reload with a message box. Rows
        ' already added stay in the list, and the count label keeps its previous text.
        Try
            Dim iCount As Integer = 0
            lvResults.Items.Clear()
            Dim obj As LansaVex.Freight = New LansaVex.Freight

            ' Both pickers are cut to their Date part, so the time of day never reaches the query.
            ' Whether the To day is included is decided by selectfreightList.
            Dim rows As ArrayList = obj.selectfreightList(dtpFrom.Value.Date, dtpTo.Value.Date)
            ' A Nothing result is treated as an empty list, so the loop runs zero times and the
            ' label reads "0 Records Found".
            If rows Is Nothing Then rows = New ArrayList
            For Each r As LansaVex.Freight In rows
                ' Appending "" makes the cell text an empty string when a value converts to
                ' Nothing.
                Dim lvitem As New ListViewItem(CStr(r.House.billoflading) & "")
                lvitem.SubItems.Add(CStr(r.myfreightcurrency.currencysymbol) & "")
                ' FormatNumber with 2 rounds to two decimals and adds group separators. For
                ' example, 1234.5 shows as "1,234.50" under a culture that groups with commas.
                lvitem.SubItems.Add(CStr(FormatNumber(r.freight, 2)) & "")
                lvitem.SubItems.Add(CStr(FormatNumber(r.convertedfreight, 2)) & "")
                lvitem.SubItems.Add(CStr(FormatNumber(r.FreightCommission, 2)) & "")
                lvitem.SubItems.Add(CStr(FormatNumber(r.freightDocumentCommission, 2)) & "")
                lvitem.SubItems.Add(CStr(r.freightpayment) & "")
                ' Tag holds the Freight object itself. btnDelete_Click casts it back and calls
                ' deletefreight on it.
                lvitem.Tag = r

                lvResults.Items.Add(lvitem)
                iCount = iCount + 1
            Next
            If iCount = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = iCount & " Records Found"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub UIFreightList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim cb As New loadsticombos
            ' The default range runs from the first of the current month to today. For example,
            ' opened on the 17th, it covers the 1st to the 17th. Both pickers are set before
            ' loadList, so the first query uses this range.
            dtpFrom.Value = New Date(Today.Year, Today.Month, 1)
            dtpTo.Value = Today
            loadList()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        loadList()
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            If lvResults.SelectedItems.Count = 0 Then
                MsgBox("Please select the freight to delete", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            If MsgBox("Are you sure you want to delete the selected freight", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
                Dim obj As LansaVex.Freight = CType(lvResults.SelectedItems(0).Tag, LansaVex.Freight)
                ' Any nonzero result counts as success and reloads the list. Zero leaves the rows
                ' as they were.
                If obj.deletefreight() <> 0 Then
                    lblSaveResults.Text = "Delete Successful"
                    loadList()
                Else
                    lblSaveResults.Text = "Delete Unsuccessful"
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
