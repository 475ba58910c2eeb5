''' <summary>
''' Containers kept in the yards: yard, container, status, dates and client; a row's status and notes can be updated, an empty one removed, and its transport vehicles opened.
''' </summary>
Public Class UIYardContainers


    ''' <summary>
    ''' Reloads the list; each row keeps its object in Tag.
    ''' </summary>
    Private Sub loadList()
        Try
            Dim iCount As Integer = 0
            lvResults.Items.Clear()
            Dim obj As LansaVex.yardContainer = New LansaVex.yardContainer
            ' Picking a customer switches the query to the by-client select, using the client put
            ' on obj.
            If cboCustomers.SelectedIndex >= 0 Then obj.myClient = CType(cboCustomers.SelectedItem, LansaVex.client)
            Dim rows As ArrayList = If(cboCustomers.SelectedIndex < 0, obj.selectYardContainers(), obj.selectYardContainersByClientID())
            ' A Nothing result is treated as an empty list, so the label shows "0 Records Found".
            If rows Is Nothing Then rows = New ArrayList
            For Each r As LansaVex.yardContainer In rows
                Dim lvitem As New ListViewItem(CStr(r.Yard.name) & "")
                lvitem.SubItems.Add(CStr(r.Container.containerNumber) & "")
                lvitem.SubItems.Add(CStr(r.Container.containerStatus) & "")
                lvitem.SubItems.Add(CStr(r.DateIn.ToShortDateString) & "")
                lvitem.SubItems.Add(CStr(r.ExpectedDateOut.ToShortDateString) & "")
                ' This is the number of days from the expected out date to today. For example,
                ' expected on the 10th and today the 13th gives 3, while expected on the 15th
                ' gives -2.
                lvitem.SubItems.Add(CStr(DateDiff(DateInterval.Day, r.ExpectedDateOut, Now.Date)) & "")
                lvitem.SubItems.Add(CStr(r.myClient.name) & "")
                lvitem.SubItems.Add(CStr(r.YardContainerDetails) & "")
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

    Private Sub UIYardContainers_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim cb As New loadsticombos
            cb.loadclients(cboCustomers)
            ' With no customer selected, the first load lists containers for all clients.
            cboCustomers.SelectedIndex = -1
            ' "EMPTY" is the one status that btnDelete_Click accepts for removal.
            cboContainerStatus.Items.AddRange(New Object() {"FULL", "EMPTY", "ADDED TO BL", "SHORT SHIPPED"})
            loadList()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Function selectedRow() As LansaVex.yardContainer
        ' Callers treat Nothing as "stop": the warning has already been shown.
        If lvResults.SelectedItems.Count = 0 Then
            MsgBox("Please select a container in the list", MsgBoxStyle.Exclamation)
            Return Nothing
        End If
        Return CType(lvResults.SelectedItems(0).Tag, LansaVex.yardContainer)
    End Function

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        ' Setting SelectedIndex in code does not raise SelectionChangeCommitted, so the list loads
        ' only once, unfiltered.
        cboCustomers.SelectedIndex = -1
        loadList()
    End Sub

    Private Sub cboCustomers_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCustomers.SelectionChangeCommitted
        loadList()
    End Sub

    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click
        If lvResults.SelectedItems.Count = 0 Then Exit Sub
        Dim r As LansaVex.yardContainer = CType(lvResults.SelectedItems(0).Tag, LansaVex.yardContainer)
        ' This only fills the edit fields. Nothing is saved until Update is clicked.
        cboContainerStatus.Text = r.Container.containerStatus
        txtDetails.Text = r.YardContainerDetails
    End Sub

    ''' <summary>
    ''' Saves the status and notes of the container selected.
    ''' </summary>
    Private Sub btnUpdateDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateDetails.Click
        Try
            Dim r As LansaVex.yardContainer = selectedRow()
            If r Is Nothing Then Exit Sub
            If cboContainerStatus.Text.Trim = "" Then
                MsgBox("Please select the container status", MsgBoxStyle.Exclamation)
                cboContainerStatus.Focus()
                Exit Sub
            End If
            ' The object in the row's Tag is changed in place before the save. The list text
            ' changes only when loadList runs after a successful save.
            r.Container.containerStatus = cboContainerStatus.Text
            r.YardContainerDetails = txtDetails.Text
            If r.editYardContainer() Then
                lblSaveResults.Text = "Update Successful"
                loadList()
            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Removes the container selected from the yard; only an empty container can be removed.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            Dim r As LansaVex.yardContainer = selectedRow()
            If r Is Nothing Then Exit Sub
            ' The & "" makes a Nothing status compare as empty, and ToUpper lets "empty" in any
            ' case pass.
            If (r.Container.containerStatus & "").ToUpper <> "EMPTY" Then
                MsgBox("Only an empty container can be removed from the yard", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            If MsgBox("Are you sure you want to remove this container", MsgBoxStyle.YesNo + MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                ' Only a result of exactly 1 counts. Any other result leaves the screen unchanged,
                ' with no failure message.
                If r.deleteYardContainer() = 1 Then
                    lblSaveResults.Text = "Container Removed"
                    loadList()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnVehicles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVehicles.Click
        Dim r As LansaVex.yardContainer = selectedRow()
        If r Is Nothing Then Exit Sub
        ' A container with no booking is passed as booking 0.
        Dim bookID As Integer = 0
        If r.Booking IsNot Nothing Then bookID = r.Booking.bookingid
        Dim uitv As New UITransportVehicles(r.LogBook.LogID, r.Yard.yardid, r.myClient.clientid, r.Container.shipmentcontainerid, bookID, 0, "")
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        uitv.ShowDialog()
        uitv.Dispose()
    End Sub
End Class
