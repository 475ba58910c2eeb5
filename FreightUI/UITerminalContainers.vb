' Shows containers held at terminals in a list view and lets the user filter them by customer or
' terminal, edit the status, details and loading date of the checked rows, delete the clicked row,
' attach a bill of lading number and open the transport vehicles form. Each load method fetches
' terminalContainer objects into arrlst, and fill_list turns them into rows whose trailing columns
' carry the record ids. Clicking or checking a row copies those ids into the form's fields, and
' the save, delete, bill of lading and vehicle actions read them back from there. So these actions
' work on whichever row was last clicked or is first among the checked rows. A completed save or
' delete reloads the full list, which drops any customer or terminal filter.
Imports LansaVex
Public Class UITerminalContainers
    ''' <summary>
    ''' Holds the result of the most recent load query; fill_list reads it and does nothing when it
    ''' is Nothing.
    ''' </summary>
    Dim arrlst As New ArrayList
    Dim containerID As Integer
    Dim terminalID As Integer
    Dim containerterminalID As Integer
    ''' <summary>
    ''' Zero means no customer filter, so Load lists every container unless a customer selection
    ''' event has already set this.
    ''' </summary>
    Dim clientID As Integer = 0
    Dim LogID As Integer = 0
    Dim OceanID As Integer = 0
    Dim bookID As Integer = 0
    Dim BookClientID As Integer = 0
    Dim cStatus As String
    ''' <summary>
    ''' The combos are filled before the list so that a customer already picked decides which query
    ''' runs.
    ''' </summary>
    Private Sub UITerminalContainers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        loadClients()
        loadterminals()

        If clientID > 0 Then
            loadByClients()
        Else
            loadAll()
        End If

    End Sub
    Private Sub loadClients()
        Dim ld As New loadsticombos()
        ld.loadclients(cboCustomers)
    End Sub
    Private Sub loadterminals()
        Dim ld As New loadsticombos()
        ld.loadterminals(cboDestterminal)
    End Sub
    Sub loadAll()
        Try
            Me.lvResults.Items.Clear()
            Dim cont As New terminalContainer
            arrlst = cont.selectterminalContainers
            fill_list()
        Catch ex As Exception
            MsgBox("Containers could not be loaded: " & ex.Message)
        End Try
    End Sub
    Sub loadByClients()
        Try
            Me.lvResults.Items.Clear()
            Dim cont As New terminalContainer
            cont.myClient = New client(clientID)
            arrlst = cont.selectterminalContainersByClientID
            fill_list()
        Catch ex As Exception
            MsgBox("Containers could not be loaded: " & ex.Message)
        End Try
    End Sub
    Sub loadByterminal()
        Try
            Me.lvResults.Items.Clear()
            Dim cont As New terminalContainer
            cont.terminal = New terminal(terminalID)
            arrlst = cont.selectterminalContainersbyterminalID
            fill_list()
        Catch ex As Exception
            MsgBox("Containers could not be loaded: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Builds one row per container with these columns: 0 terminal, 1 container number, 2 status, 3
    ''' date in, 4 loading date, 5 days, 6 client names, 7 booking number, 8 client id, 9 container
    ''' id, 10 terminal id, 11 terminal container id, 12 details, 13 log id, 14 booking id, 15
    ''' booking client id; the click, check and save handlers read these indexes.
    ''' </summary>
    Private Sub fill_list()
        Dim li As ListViewItem
        Dim skipped As Integer = 0
        If arrlst Is Nothing Then Exit Sub
        For Each cont As terminalContainer In arrlst
            ' A container whose terminal, client, booking or log book cannot be read throws, and
            ' it is left out and counted rather than stopping the rest of the list.
            Try
                li = New ListViewItem(cont.terminal.name)
                li.SubItems.Add(cont.Container.containerNumber)
                li.SubItems.Add(cont.Container.containerStatus)
                li.SubItems.Add(cont.DateIn)
                ' The date 2000-01-01 marks a container that has no loading date yet; saveInfo
                ' stores it when the loading date picker is hidden.
                If cont.ExpectedDateOut = "2000-01-01" Then
                    li.SubItems.Add("NOT LOADED")
                Else
                    li.SubItems.Add(cont.ExpectedDateOut)
                End If
                ' Unloaded containers count days since arrival, for example 10 for one received
                ' ten days ago; loaded ones count days since the loading date, which is negative
                ' while that date is still ahead.
                If cont.ExpectedDateOut = "2000-01-01" Then
                    li.SubItems.Add(DateDiff(DateInterval.Day, cont.DateIn, Now.Date))
                Else
                    li.SubItems.Add(DateDiff(DateInterval.Day, cont.ExpectedDateOut, Now.Date))
                End If
                li.SubItems.Add(cont.myClient.name + " ( " + cont.Booking.client.name + " )")
                li.SubItems.Add(cont.Booking.BookingNumber)
                li.SubItems.Add(cont.myClient.clientid)
                li.SubItems.Add(cont.Container.shipmentcontainerid)
                li.SubItems.Add(cont.terminal.terminalid)
                li.SubItems.Add(cont.terminalContainerID)
                li.SubItems.Add(cont.terminalContainerDetails)
                li.SubItems.Add(cont.LogBook.LogID)
                li.SubItems.Add(cont.Booking.bookingid)
                li.SubItems.Add(cont.Booking.client.clientid)
                lvResults.Items.Add(li)
            Catch ex As Exception
                skipped = skipped + 1
            End Try
        Next
        If skipped > 0 Then
            MsgBox(skipped & " container(s) could not be listed")
        End If
    End Sub

    ''' <summary>
    ''' Copies the ids from the hidden columns of the clicked row into the fields that delete, bill
    ''' of lading and vehicle actions use, and loads its values into the edit controls.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        If Me.lvResults.SelectedItems.Count > 0 Then
            Dim li As ListViewItem
            li = Me.lvResults.SelectedItems(0)
            txtDetails.Text = li.SubItems(12).Text
            containerterminalID = CInt(li.SubItems(11).Text())
            terminalID = CInt(li.SubItems(10).Text())
            containerID = CInt(li.SubItems(9).Text())
            clientID = CInt(li.SubItems(8).Text())
            LogID = CInt(li.SubItems(13).Text())
            bookID = CInt(li.SubItems(14).Text())
            cboContainerStatus.Text = CStr(li.SubItems(2).Text())
            BookClientID = CInt(li.SubItems(15).Text())
            cStatus = CStr(li.SubItems(2).Text())
            If li.SubItems(4).Text = "NOT LOADED" Then
                ' Turns the NOT LOADED marker back into the stored 2000-01-01 date so the picker
                ' always holds a valid value.
                dtpLoadingDate.Value = "2000-01-01"
            Else
                dtpLoadingDate.Value = CDate(li.SubItems(4).Text())
            End If

            dtpDateReceived.Value = CDate(li.SubItems(3).Text())
            li = Nothing
            btnUpdateDetails.Enabled = True
            btnExit.Text = "&Cancel"
            btnExit.Enabled = True

        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Try
            ' Compares the button caption to decide the mode: E&xit closes the form, while any
            ' other caption (set to &Cancel by a row click) resets the controls to idle and
            ' restores E&xit.
            Select Case btnExit.Text = "E&xit"
                Case True
                    Me.Close()
                Case False
                    pnlmain.Enabled = True
                    btnUpdateDetails.Enabled = False
                    btnExit.Text = "E&xit"
                    lvResults.Enabled = True
            End Select
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Updates the single clicked row from the status combo and details box, then reloads the full
    ''' list.
    ''' </summary>
    Private Sub contUpdate()
        Dim cont As New terminalContainer
        cont.Container = New shipmentcontainer(containerID, Nothing, "", "", 0, Nothing, "", cboContainerStatus.Text)
        cont.terminalContainerID = containerterminalID
        cont.terminalContainerDetails = txtDetails.Text
        cont.myClient = New client(clientID)
        cont.editterminalContainer()
        loadAll()
    End Sub
    Private Sub btnUpdateDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateDetails.Click
        Try
            saveInfo()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub saveInfo()
        ' At least one of status or details must be filled; the check passes when either has text.
        If cboContainerStatus.Text = "" And txtDetails.Text = "" Then
            lblsaveresults.Text = "Container Value(s) Required"
            worker.Start()
            Exit Sub
        End If
        Try
            ' This one object is reused for every checked row, so the date in, details, user and
            ' client set here are shared, and only the fields set in the loop change per row.
            Dim cont As New terminalContainer
            cont.DateIn = dtpDateReceived.Value.Date
            cont.ExpectedDateOut = dtpLoadingDate.Value.Date
            cont.terminalContainerDetails = txtDetails.Text
            cont.User = New [User](ModMain.myuserid)
            cont.myClient = New client(clientID)
            Dim i As Integer
            If MsgBox("Please confirm", CType(vbOKCancel + vbInformation, MsgBoxStyle), "Confirm") = vbOK Then
                i = 0
                ' The inner For Each only counts the rows, while i indexes CheckedItems. After one
                ' pass i equals the checked count, so the outer loop ends. With nothing checked, i
                ' is zero and equals the count, so nothing is saved.
                Do
                    For Each litem As ListViewItem In lvResults.CheckedItems
                        cont.Container = New shipmentcontainer(CInt(lvResults.CheckedItems(i).SubItems(9).Text), Nothing, "", "", 0, Nothing, "", cboContainerStatus.Text)
                        cont.LogBook = New LogBook(CInt(lvResults.CheckedItems(i).SubItems(13).Text))
                        cont.terminalContainerID = CInt(lvResults.CheckedItems(i).SubItems(11).Text)
                        cont.myClient = New client(CInt(lvResults.CheckedItems(i).SubItems(8).Text))
                        cStatus = CStr(lvResults.CheckedItems(i).SubItems(2).Text())
                        ' A container can be set to LOADED only if it is currently BOOKED FOR
                        ' SHIPMENT. The first row that fails stops the loop, and rows already
                        ' saved earlier in the loop stay saved.
                        If cboContainerStatus.Text = "LOADED" And cStatus <> "BOOKED FOR SHIPMENT" Then
                            MsgBox(lvResults.CheckedItems(i).SubItems(1).Text + ": Container Not Booked")
                            Exit Sub
                        End If

                        ' The picker is shown only while the status combo reads LOADED, so every
                        ' other status saves the not-loaded marker date.
                        If dtpLoadingDate.Visible = True Then
                            cont.ExpectedDateOut = dtpLoadingDate.Value.Date
                        Else
                            cont.ExpectedDateOut = "2000-01-01"
                        End If

                        ' The first failed edit stops the loop without reloading, leaving the
                        ' earlier rows saved and the list as it was.
                        If Not cont.editterminalContainer() Then
                            lblsaveresults.Text = "Save Unsuccessful"
                            worker.Start()
                            Exit Sub
                        Else
                            lblsaveresults.Text = "Save Successful"
                            worker.Start()
                            pnlmain.Enabled = False
                        End If

                        i = i + 1
                    Next
                Loop Until i = lvResults.CheckedItems.Count()

                loadAll()
            End If


        Catch ex As Exception
            MsgBox("Save failed: " & ex.Message)
            loadAll()
        End Try
    End Sub
    ''' <summary>
    ''' Deletes the row last clicked, using the ids stored by lvResults_Click, and reloads only when
    ''' the delete call returns 1.
    ''' </summary>
    Private Sub cmnuDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuDelete.Click
        Try
            If MsgBox("Are you sure you want to remove this container", CType(vbYesNo + vbQuestion, MsgBoxStyle)) = vbYes Then

                Dim cont As New terminalContainer
                cont.terminalContainerID = containerterminalID
                cont.terminal = New terminal(terminalID)
                cont.myClient = New client(clientID)
                If cont.deleteterminalContainer = 1 Then
                    loadAll()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cboCustomers_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCustomers.SelectedIndexChanged
        ' Saving is disabled because the reload clears the checked rows the save would act on.
        btnUpdateDetails.Enabled = False
        ' The combo must hold client objects; the selected client's id becomes the filter for
        ' loadByClients and for later actions.
        clientID = CType(cboCustomers.SelectedItem, client).clientid
        loadByClients()
    End Sub

    Private Sub cboDestterminal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboDestterminal.SelectedIndexChanged
        btnUpdateDetails.Enabled = False
        terminalID = CType(cboDestterminal.SelectedItem, terminal).terminalid
        loadByterminal()
    End Sub

    Private Sub btnVehicles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub cboContainerStatus_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboContainerStatus.SelectedIndexChanged
        ' Choosing this status for a row with no booking (booking id 0) opens the booking dialog
        ' modally and reloads the list so the new booking id is shown.
        If cboContainerStatus.Text = "BOOKED FOR SHIPMENT" And bookID = 0 Then
            UIShippingLineBooking.ShowDialog()
            loadAll()
        End If

        If cboContainerStatus.Text = "LOADED" Then
            dtpLoadingDate.Visible = True
        Else
            dtpLoadingDate.Visible = False
        End If

    End Sub

    Private Sub lvResults_ItemChecked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles lvResults.ItemChecked
        Try


            Dim li As ListViewItem
            ' CheckedItems(0) is the first checked row in list order, not the one just checked, so
            ' its ids drive the bill of lading and vehicle actions.
            If lvResults.CheckedItems.Count > 0 Then
                li = Me.lvResults.CheckedItems(0)
                dtpDateReceived.Value = CDate(li.SubItems(3).Text())
                LogID = CInt(li.SubItems(13).Text())
                bookID = CInt(li.SubItems(14).Text())
                clientID = CInt(li.SubItems(8).Text())
                BookClientID = CInt(li.SubItems(15).Text())
                cStatus = CStr(li.SubItems(2).Text())
                containerID = CInt(li.SubItems(9).Text())
                li = Nothing
            End If
            btnUpdateDetails.Enabled = lvResults.CheckedItems.Count > 0
            btnVehicles.Enabled = lvResults.CheckedItems.Count > 0
        Catch ex As Exception

        End Try


    End Sub

    Private Sub lnkTerminalContainers_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkTerminalContainers.LinkClicked
        loadAll()
    End Sub

    ''' <summary>
    ''' Attaches the bill of lading number to the booking and container of the last clicked or first
    ''' checked row, using the booking's own client id; any exception is silently ignored.
    ''' </summary>
    Private Sub lnkBL_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkBL.LinkClicked
        Try
            Dim cont As New terminalContainer
            cont.Booking = New booking(bookID)
            cont.myClient = New client(BookClientID)
            cont.User = New [User](ModMain.myuserid)
            cont.Container = New shipmentcontainer(containerID)
            If cont.AddContainerBL(txtBLNo.Text, "") = True Then
                MsgBox("Done")
            Else
                MsgBox("Error")
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub btnVehicles_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVehicles.Click
        ' Uses the first checked row's terminal when there is one, and otherwise the terminal set
        ' by the last click or terminal filter.
        Dim vehTerminalID As Integer = terminalID
        If lvResults.CheckedItems.Count > 0 Then
            vehTerminalID = CInt(lvResults.CheckedItems(0).SubItems(10).Text())
        End If
        Dim frm As UITransportVehicles = New UITransportVehicles(LogID, vehTerminalID, clientID, containerID, bookID, 0, "")
        frm.ShowDialog()
        frm.Dispose()
    End Sub

End Class
