' On load, the form fills two list views: yard containers from selectDefaultingYardContainers and
' bookings from SelectLoadingAllPendingBookings. Clicking a container row shows that row's details
' text. Clicking a booking row stores its id in bookID. A later double-click opens
' UIShippingLineBooking as a dialog for that id, so it depends on a prior click having set bookID.
Imports LansaVex
Public Class UIContainerAlerts

    Private Sub UIContainerAlerts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Me.loadYards()
        Me.loadPendingBookings()
    End Sub


    Public Sub loadYards()

        ' Any exception here is caught and ignored, leaving lvResults empty or only partly filled.
        Try


            Dim lvitem As ListViewItem
            'Container status
            Me.lvResults.Items.Clear()
            Dim conTainer As New yardContainer()

            Dim ArrayList1 As New ArrayList



            ArrayList1 = conTainer.selectDefaultingYardContainers()
            Dim myyardContainer As yardContainer

            For Each myyardContainer In ArrayList1

                lvitem = New ListViewItem(myyardContainer.Yard.name)
                lvitem.SubItems.Add(myyardContainer.Container.containerNumber)
                ' Days from ExpectedDateOut to today: a container expected out three days ago
                ' shows 3, and a future date shows a negative number.
                lvitem.SubItems.Add(CType(DateDiff(DateInterval.Day, myyardContainer.ExpectedDateOut, Now.Date), String))

                lvitem.SubItems.Add(myyardContainer.myClient.name)
                lvitem.SubItems.Add(myyardContainer.Container.containerStatus)
                lvitem.SubItems.Add(CType(myyardContainer.DateIn, String))
                lvitem.SubItems.Add(CType(myyardContainer.myClient.clientid, String))
                lvitem.SubItems.Add(CType(myyardContainer.Container.shipmentcontainerid, String))
                lvitem.SubItems.Add(CType(myyardContainer.Yard.yardid, String))
                lvitem.SubItems.Add(CType(myyardContainer.yardContainerID, String))
                ' This is subitem index 10, counting the yard name as index 0. lvResults_Click
                ' reads this position, so adding or reordering columns above it changes what the
                ' details box shows.
                lvitem.SubItems.Add(myyardContainer.YardContainerDetails)
                lvitem.SubItems.Add(CType(myyardContainer.LogBook.LogID, String))
                lvitem.SubItems.Add(CType(myyardContainer.ExpectedDateOut, String))

                Me.lvResults.Items.Add(lvitem)


            Next
        Catch ex As Exception

        End Try

    End Sub
    Private Sub loadPendingBookings()
        Dim Counter As Integer = 0

        Dim myB As New booking()
        Dim arrbookings As ArrayList

        Me.lvBookPending.Items.Clear()

        arrbookings = myB.SelectLoadingAllPendingBookings

        For Each myBooking As booking In arrbookings

            Dim _item As New ListViewItem(CType(myBooking.bookingDate, String))
            _item.SubItems.Add(myBooking.client.name)
            _item.SubItems.Add(myBooking.Vessel.name)
            _item.SubItems.Add(myBooking.Destination.name)
            _item.SubItems.Add(myBooking.BookingStatus)
            _item.SubItems.Add(myBooking.BookingDetails)
            _item.SubItems.Add(myBooking.BookingCode)
            ' This is subitem index 7, which the click handler parses back as the booking id. The
            ' Tag also holds the booking object, but the handlers shown use this text.
            _item.SubItems.Add(CType(myBooking.bookingid, String))

            _item.Tag = myBooking

            Me.lvBookPending.Items.Add(_item)

            Counter += 1


        Next

    End Sub

    Private Sub lvResults_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try

            ' SelectedItems(0) throws when nothing is selected, and the empty Catch makes such a
            ' click do nothing.
            Dim lvItem As ListViewItem = lvResults.SelectedItems(0)
            Me.txtDetails.Text = lvItem.SubItems(10).Text
            lvItem = Nothing
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Holds the id of the last clicked pending booking. It stays 0 until a row is clicked.
    ''' </summary>
    Dim bookID As Integer
    Private Sub ListView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvBookPending.Click
        Try

            Dim _item As ListViewItem = lvBookPending.SelectedItems(0)
            ' Text that is not numeric makes CType throw; the exception is caught and bookID keeps
            ' its previous value.
            bookID = CType(_item.SubItems(7).Text, Integer)
            _item = Nothing

        Catch ex As Exception

        End Try
    End Sub

    Private Sub lvBookPending_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvBookPending.DoubleClick
        Try

            ' Using disposes the dialog once ShowDialog returns. Exceptions raised here are shown
            ' in a message box.
            Using bo As New UIShippingLineBooking(bookID, "Alert")
                bo.ShowDialog()
            End Using

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
