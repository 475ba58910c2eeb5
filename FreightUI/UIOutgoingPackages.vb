''' <summary>
''' Packages released out of the warehouses, with release number, quantity and who authorised them.
''' </summary>
Public Class UIOutgoingPackages


    ''' <summary>
    ''' Reloads the list; each row keeps its object in Tag.
    ''' </summary>
    Private Sub loadList()
        ' selectoutgoingpackages takes no filter, so every outgoing package it returns is listed.
        Try
            Dim iCount As Integer = 0
            lvResults.Items.Clear()
            Dim obj As LansaVex.outgoingpackage = New LansaVex.outgoingpackage

            Dim rows As ArrayList = obj.selectoutgoingpackages()
            ' A Nothing result is treated as an empty list, so the label reads "0 Records Found"
            ' rather than showing an error.
            If rows Is Nothing Then rows = New ArrayList
            For Each r As LansaVex.outgoingpackage In rows
                Dim lvitem As New ListViewItem(CStr(r.CargoReleaseNo) & "")
                ' Each row reads through myPackage, MyWarehouse and AuthorizedBy. If any of these
                ' is Nothing, the fill stops at that row and earlier rows stay shown.
                lvitem.SubItems.Add(CStr(r.myPackage.description) & "")
                lvitem.SubItems.Add(CStr(r.myPackage.packagetype) & "")
                lvitem.SubItems.Add(CStr(r.myPackage.SerialNumber) & "")
                lvitem.SubItems.Add(CStr(r.myPackage.NoOfPkgs) & "")
                lvitem.SubItems.Add(CStr(r.OutgoingQty) & "")
                lvitem.SubItems.Add(CStr(r.myPackage.MyWarehouse.name) & "")
                lvitem.SubItems.Add(CStr(r.AuthorizedBy.CompleteName) & "")
                ' btnDelete_Click reads the package to delete back from Tag.
                lvitem.Tag = r

                lvResults.Items.Add(lvitem)
                iCount = iCount + 1
            Next
            ' The wording is singular only for exactly one row.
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

    Private Sub UIOutgoingPackages_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim cb As New loadsticombos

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
            ' Unlike the income form, a delete with no selection gives a message.
            If lvResults.SelectedItems.Count = 0 Then
                MsgBox("Please select the outgoing package to delete", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            If MsgBox("Are you sure you want to delete the selected outgoing package", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Deletion Confirmation") = MsgBoxResult.Yes Then
                Dim obj As LansaVex.outgoingpackage = CType(lvResults.SelectedItems(0).Tag, LansaVex.outgoingpackage)
                ' A nonzero result from deleteoutgoingpackage counts as success; the list then
                ' reloads from the database.
                If obj.deleteoutgoingpackage() <> 0 Then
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
