''' <summary>
''' Containers ready to go to the shipyard: tick them, pick the shipyard, vehicle, driver and date, and each is logged as moved by that vehicle.
''' </summary>
Public Class UITransportToShipyard


    ''' <summary>
    ''' Reloads the list; each row keeps its object in Tag.
    ''' </summary>
    Private Sub loadList()
        Try
            Dim iCount As Integer = 0
            ' Any exception, including one raised while reading a row's nested objects, ends the
            ' reload and is shown in a message box, and rows already added stay in the list.
            lvResults.Items.Clear()
            Dim obj As LansaVex.yardContainer = New LansaVex.yardContainer

            ' A Nothing result is treated as an empty list, so the label then reads "0 Records
            ' Found".
            Dim rows As ArrayList = obj.selectContainersForShipYard()
            If rows Is Nothing Then rows = New ArrayList
            For Each r As LansaVex.yardContainer In rows
                ' Appending "" turns a Nothing string into "", so every column gets text. The
                ' columns are container number, status, yard, client, booking number and
                ' declaration number.
                Dim lvitem As New ListViewItem(CStr(r.Container.containerNumber) & "")
                lvitem.SubItems.Add(CStr(r.Container.containerStatus) & "")
                lvitem.SubItems.Add(CStr(r.Yard.name) & "")
                lvitem.SubItems.Add(CStr(r.myClient.name) & "")
                lvitem.SubItems.Add(CStr(r.Booking.BookingNumber) & "")
                lvitem.SubItems.Add(CStr(r.ExportPermit.DeclarationNumber) & "")
                ' btnMove_Click casts Tag back to yardContainer, so every row must carry one.
                lvitem.Tag = r

                lvResults.Items.Add(lvitem)
                iCount = iCount + 1
            Next
            ' A count of 1 gets the singular wording, and 0 or 2 and more get "Records".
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

    Private Sub UITransportToShipyard_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' All four calls share one Try, so if a combo load throws, the list is not loaded
            ' either.
            Dim cb As New loadsticombos
            cb.loadShipYards(cboShipYard)
            cb.loadCarNumbers(cboVehicle)
            cb.loadDrivers(cboDriver)
            loadList()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        loadList()
    End Sub

    ''' <summary>
    ''' Logs every ticked container as carried to the shipyard picked, by the vehicle and driver picked.
    ''' </summary>
    Private Sub btnMove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMove.Click
        Try
            ' The checks run in order and stop at the first missing choice, putting focus on that
            ' combo.
            If lvResults.CheckedItems.Count = 0 Then
                MsgBox("Please tick the containers to move", MsgBoxStyle.Exclamation)
                Exit Sub
            End If
            If cboShipYard.SelectedIndex < 0 Then
                MsgBox("Please select the shipyard", MsgBoxStyle.Exclamation)
                cboShipYard.Focus()
                Exit Sub
            End If
            If cboVehicle.SelectedIndex < 0 Then
                MsgBox("Please select the vehicle", MsgBoxStyle.Exclamation)
                cboVehicle.Focus()
                Exit Sub
            End If
            If cboDriver.SelectedIndex < 0 Then
                MsgBox("Please select the driver", MsgBoxStyle.Exclamation)
                cboDriver.Focus()
                Exit Sub
            End If
            ' Only rows whose add call returns True are counted, and a False moves on to the next
            ' row. An exception stops the loop, so later rows are not logged and the label is not
            ' updated.
            Dim moved As Integer = 0
            For Each lvitem As ListViewItem In lvResults.CheckedItems
                Dim yc As LansaVex.yardContainer = CType(lvitem.Tag, LansaVex.yardContainer)
                Dim jv As New LansaVex.jobVehicle
                jv.Myclient = yc.myClient
                ' The combo casts assume loadsticombos filled each combo with objects of these
                ' types.
                jv.vehicle = CType(cboVehicle.SelectedItem, LansaVex.logcompanyvehicle)
                jv.driver = CType(cboDriver.SelectedItem, LansaVex.employee)
                jv.yard = CType(cboShipYard.SelectedItem, LansaVex.yard)
                jv.logBook = yc.LogBook
                ' The fixed "OUT" direction and "SHIPYARD" destination mark every row as leaving
                ' the yard for the shipyard picked.
                jv.Direction = "OUT"
                jv.vehiclejobDate = dtpJobDate.Value.Date
                jv.Container = yc.Container
                jv.DestinationType = "SHIPYARD"
                ' If keeps yc.Booking when it is set and passes an empty booking when it is
                ' Nothing.
                jv.Booking = If(yc.Booking, New LansaVex.booking())
                If jv.addjobVehicletoShipyard(yc.Yard.name, yc.yardContainerID) Then moved = moved + 1
            Next
            ' For example, 3 ticked rows with 2 successful adds give "2 Container(s) Moved".
            lblSaveResults.Text = moved & " Container(s) Moved"
            ' Reloading rebuilds the rows, which also clears every tick.
            loadList()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
