''' <summary>
''' Lists outside trucks with their shipping agent and in-use flag, and lets the user add, edit or
''' delete one. On load the owner combo and the truck list are filled. Clicking a row copies its
''' columns into the edit controls, stores its ID in truckID and puts the form in update mode. The
''' Save button's caption decides between adding and updating, after which the list is reloaded and
''' the form is reset to add mode. ownerID follows the owner combo's selection, and cleaner sets
''' both IDs back to zero.
''' </summary>
Public Class UIOutsideTrucks
    ''' <summary>
    ''' Taken from the agent selected in cboOwner and sent as the agent ID when saving or updating.
    ''' </summary>
    Dim ownerID As Integer = 0
    ''' <summary>
    ''' ID of the truck last clicked in the list, or zero when none is picked. Update and delete
    ''' both use it.
    ''' </summary>
    Dim truckID As Integer = 0
    Private Sub UIOutsideTrucks_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadOwner()
        fillidf()
    End Sub
    Private Sub loadOwner()
        Dim ob As New loadsticombos
        ob.loadagents(cboOwner)
    End Sub
    Private Sub fillidf()
        Try
            Dim ot = New LansaVex.outsidetruck(0, "", Nothing, False, 1, "")
            Dim owr As LansaVex.outsidetruck
            ' The list is cleared first so that reloading after a save or delete does not
            ' duplicate rows.
            lvTrucks.Items.Clear()
            Dim otList As ArrayList = ot.selectoutsidetruck
            If otList IsNot Nothing Then
                For Each owr In otList
                    ' Column order is registration, agent name, Yes/No, ID. lvTrucks_Click reads
                    ' the subitems by indexes 0 to 3, so changing this order breaks selection.
                    Dim lvi As New ListViewItem(owr.registrationNo)
                    With lvi.SubItems
                        .Add(owr.myshippingagent.name)
                        ' An Inuse value of zero shows "No", and any other value shows "Yes".
                        .Add(IIf(owr.Inuse = 0, "No", "Yes"))
                        .Add(owr.outsidetruckID)
                    End With
                    lvTrucks.Items.Add(lvi)
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
        End Try
    End Sub
    Private Sub saveInfo()
        Try
            ' A blank registration saves nothing, but btnSave_Click still reloads the list and
            ' clears the form.
            If txtRegNo.Text = "" Then Return
            Dim ot = New LansaVex.outsidetruck(0, "", Nothing, False, 1, "")
            ' The agent is built from ownerID alone, with every other field empty.
            Dim owr = New LansaVex.shippingagent(ownerID, "", "", "", "", "", "", "", "")
            ' Registrations are stored in upper case.
            ot.registrationNo = txtRegNo.Text.ToUpper
            ot.myshippingagent = owr
            If chkbxShowOnDoc.Checked Then
                ot.Inuse = True
            Else
                ot.Inuse = False
            End If
            If ot.addoutsidetruck Then
            Else
                MsgBox("Error Saving", MsgBoxStyle.Information, "Error")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
        End Try
    End Sub
    Private Sub updateInfo()
        Try
            If txtRegNo.Text = "" Then Return
            Dim ot = New LansaVex.outsidetruck(0, "", Nothing, False, 1, "")
            Dim owr = New LansaVex.shippingagent(ownerID, "", "", "", "", "", "", "", "")
            ot.registrationNo = txtRegNo.Text.ToUpper
            ot.myshippingagent = owr
            ' Unlike saveInfo, this sets truckID so that the edit applies to the clicked row.
            ot.outsidetruckID = truckID
            If chkbxShowOnDoc.Checked Then
                ot.Inuse = True
            Else
                ot.Inuse = False
            End If
            If ot.editoutsidetruck Then
            Else
                MsgBox("Error Saving", MsgBoxStyle.Information, "Error")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Error")
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' The mode is picked by the exact caption text, including the ampersand access-key marker.
        If btnSave.Text = "&Save" Then
            saveInfo()
        ElseIf btnSave.Text = "&Update" Then
            updateInfo()
        End If
        fillidf()
        cleaner()
        btnSave.Text = "&Save"
        btnDelete.Enabled = False
    End Sub
    Private Sub cleaner()
        txtRegNo.Text = ""
        loadOwner()
        truckID = 0
        ownerID = 0
    End Sub
    Private Sub lvTrucks_Click(sender As Object, e As EventArgs) Handles lvTrucks.Click
        Dim lvi = lvTrucks.SelectedItems(0)
        ' The ID comes from the fourth column and is implicitly converted to Integer.
        truckID = lvi.SubItems(3).Text
        ' The owner is chosen by setting the combo's text to the agent name. A matching item can
        ' then raise SelectedIndexChanged and update ownerID.
        cboOwner.Text = lvi.SubItems(1).Text
        txtRegNo.Text = lvi.SubItems(0).Text
        If lvi.SubItems(2).Text = "Yes" Then
            chkbxShowOnDoc.Checked = True
        Else
            chkbxShowOnDoc.Checked = False
        End If
        lvi = Nothing
        btnSave.Text = "&Update"
        btnDelete.Enabled = True
    End Sub

    Private Sub cboOwner_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboOwner.SelectedIndexChanged
        Try
            ' Any error from the cast is caught and ignored, so ownerID keeps its previous value.
            ownerID = CType(cboOwner.SelectedItem, LansaVex.shippingagent).shippingagentid
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lnkLoadTrucks_LinkClicked(sender As Object, e As EventArgs) Handles lnkLoadTrucks.LinkClicked
        UIImportOutsideTrucks.ShowDialog()
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        DeleteeOutsideTruck()
    End Sub
    Private Sub DeleteeOutsideTruck()
        Dim up = New LansaVex.outsidetruck(truckID, "", Nothing, False, 1, "")
        ' A return value of 1 counts as success. Only then does the form go back to add mode and
        ' reload the list.
        If up.deleteoutsidetruck = 1 Then
            MsgBox("Deleted")
            btnSave.Text = "&Save"
            btnDelete.Enabled = False
            fillidf()
        End If
    End Sub

    Private Sub lnkCancel_LinkClicked(sender As Object, e As EventArgs) Handles lnkCancel.LinkClicked
        ' Cancel returns the form to add mode without saving.
        cleaner()
        btnSave.Text = "&Save"
        btnDelete.Enabled = False
    End Sub
End Class
