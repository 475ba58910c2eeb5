' Lists booked shipment containers and lets the user check some of them and record them into a
' chosen yard for a chosen client. On load the list and both combo boxes are filled; picking a
' yard or client stores its id in a field, and checking rows switches the buttons into save mode.
' Saving builds one yard-container record from the form fields and adds it once per checked row,
' taking each row's container id and log id from its hidden columns. After a save attempt the list
' is reloaded from the data layer.
Imports ComponentFactory.Krypton.Toolkit
Public Class UIBookingList
    Dim containerID As Integer = 0
    ''' <summary>
    ''' Set only by the destination-yard combo handler and read by saveInfo; it stays 0 until a yard
    ''' is picked.
    ''' </summary>
    Dim yardID As Integer = 0
    Dim logID As Integer = 0
    ''' <summary>
    ''' Client id chosen in the customer combo, used by saveInfo; 0 until a selection is made.
    ''' </summary>
    Dim clID As Integer = 0

    Private Sub UIBookingList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        fill_Listview()
        loadYards()
        loadClients()
    End Sub

    Private Sub loadYards()
        Dim ls As New loadsticombos
        ls.loadYards(cboDestYard)
    End Sub

    Private Sub loadClients()
        Dim ls As New loadsticombos
        ls.loadclients(cboCustomers)
    End Sub

    ''' <summary>
    ''' Rebuilds the list from scratch. The column order matters: saveInfo reads the container id
    ''' from sub-item 4 and the log id from sub-item 5, so adding or moving a column here must be
    ''' matched there.
    ''' </summary>
    Private Sub fill_Listview()
        Dim Result As ArrayList
        Dim i As Integer = 0
        Dim c As New LansaVex.shipmentcontainer
        lvResults.Items.Clear()
        Try
            Result = c.selectBookedContainers
            ' With no booked containers the list stays empty and the method leaves before
            ' worker.Start.
            If Result Is Nothing OrElse Result.Count < 1 Then
                Exit Sub
            End If
            Dim mycontainer As LansaVex.shipmentcontainer
            For Each mycontainer In Result
                Dim lvi As New ListViewItem(mycontainer.LogBook.LogDate)
                With lvi.SubItems
                    .Add(mycontainer.LogBook.Yard.ShippingAgent.name)
                    .Add(mycontainer.containerNumber)
                    .Add(mycontainer.LogBook.Billoflading)
                    .Add(mycontainer.shipmentcontainerid)
                    .Add(mycontainer.LogBook.LogID)
                End With
                ' The row keeps its container object so later handlers can reach it without
                ' another lookup.
                lvi.Tag = mycontainer
                Me.Tag = mycontainer
                lvResults.Items.Add(lvi)
                i += 1
            Next
            worker.Start()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub lnkRefreshList_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles lnkRefreshList.LinkClicked
        fill_Listview()
    End Sub

    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' The button caption doubles as the form's mode, so each case must set the next caption
        ' exactly; "&Update" currently takes no action.
        Select Case btnAdd.Text
            Case "&Add"
                pnlmain.Enabled = True
                btnAdd.Text = "&Save"
                btnAdd.ImageIndex = 5
                btnExit.Text = "&Cancel"
                btnExit.ImageIndex = 3
                btnDelete.Enabled = False
            Case "&Edit"
                pnlmain.Enabled = True
                btnAdd.Text = "&Update"
                btnAdd.ImageIndex = 6
                btnExit.Text = "&Cancel"
                btnExit.ImageIndex = 3
            Case "&Update"

            Case "&Save"
                saveInfo()

        End Select
    End Sub
    Private Sub saveInfo()
        ' Only checks that both combos show text, not that an item was selected, so the stored ids
        ' may still be 0.
        If cboCustomers.Text = "" Or cboDestYard.Text = "" Then
            lblsaveresults.Text = "Container Value(s) Required"
            worker.Start()
            Exit Sub
        End If
        Try
            Dim yc As New LansaVex.yardContainer
            yc.DateIn = dtpDateReceived.Value.Date
            ' Expected date out is the received date plus the day count, e.g. received on the 3rd
            ' with 5 days gives the 8th.
            yc.ExpectedDateOut = DateAdd(DateInterval.Day, nudNoOfDays.Value, dtpDateReceived.Value.Date)
            yc.Yard = New LansaVex.yard(yardID)
            yc.User = New LansaVex.User(myuserid)
            yc.myClient = New LansaVex.client(clID)
            ' Cancel skips the adds but still falls through to reset the buttons and reload the
            ' list.
            If MsgBox("Please confirm", MsgBoxStyle.OkCancel Or MsgBoxStyle.Information, "Confirm") = MsgBoxResult.Ok Then
                Dim x As Integer = 0
                Do
                    For Each im As ListViewItem In lvResults.CheckedItems
                        With yc
                            ' The same yardContainer object is reused for every checked row; only
                            ' its container and log book are replaced before each add.
                            .Container = New LansaVex.shipmentcontainer(lvResults.CheckedItems(x).SubItems(4).Text)
                            .LogBook = New LansaVex.LogBook(lvResults.CheckedItems(x).SubItems(5).Text)
                            ' On the first failed add the method returns at once, so later checked
                            ' rows are not saved and the buttons stay in save mode.
                            If (.addyardContainer = False) Then
                                lblsaveresults.Text = "Save Unsuccessful"
                                worker.Start()
                                Exit Sub
                            End If
                            lblsaveresults.Text = "Save Successful"
                            worker.Start()
                            pnlmain.Enabled = False
                            btnDelete.Enabled = False
                        End With
                        x += 1
                    Next
                Loop Until x = lvResults.CheckedItems.Count
                Me.fill_Listview()
            End If
            btnAdd.Text = "&Add"
            btnAdd.ImageIndex = 0
            btnExit.Text = "E&xit"
            btnExit.ImageIndex = 8
            pnlmain.Enabled = False
            Me.fill_Listview()
        Catch ex As Exception
            lblsaveresults.Text = "Save Unsuccessful"
            worker.Start()
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub btnYard_Click(sender As Object, e As EventArgs) Handles btnYard.Click
        ' The yard combo is reloaded after the dialog closes so a newly added yard appears.
        AddYard.ShowDialog()
        loadYards()
    End Sub

    Private Sub cboDestYard_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboDestYard.SelectedIndexChanged
        ' Requires the combo's items to be yard objects; loadsticombos fills them that way.
        yardID = CType(cboDestYard.SelectedItem, LansaVex.yard).yardid
    End Sub

    Private Sub cboCustomers_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCustomers.SelectedIndexChanged
        clID = CType(cboCustomers.SelectedItem, LansaVex.client).clientid
    End Sub

    Private Sub btnYardContainers_Click(sender As Object, e As EventArgs) Handles btnYardContainers.Click
        UIYardContainers.ShowDialog()
    End Sub

    Private Sub lvResults_ItemChecked(sender As Object, e As ItemCheckedEventArgs) Handles lvResults.ItemChecked
        ' Checking any row enters save mode directly, bypassing the Add step; unchecking the last
        ' row returns to Add.
        If lvResults.CheckedItems.Count > 0 Then
            pnlmain.Enabled = True
            btnAdd.Text = "&Save"
            btnAdd.ImageIndex = 5
            btnExit.Text = "&Cancel"
            btnExit.ImageIndex = 3
            btnDelete.Enabled = False
        Else
            pnlmain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "&Exit"
            btnDelete.Enabled = False
        End If
    End Sub

    Private Sub btnNewCustomer_Click(sender As Object, e As EventArgs) Handles btnNewCustomer.Click
        ' Reloads the customer combo so a client created in the dialog can be chosen.
        AddClients.ShowDialog()
        loadClients()
    End Sub

    Private Sub KryptonButton1_Click(sender As Object, e As EventArgs) Handles KryptonButton1.Click

    End Sub
End Class
