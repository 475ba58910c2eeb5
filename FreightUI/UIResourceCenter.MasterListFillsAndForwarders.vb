' Fills the lvMaster list view with ocean master records and fills the shipment summary labels on
' the resource center form. Four fill methods differ only in the OceanMaster query they call:
' consignee date range, house bill, container number, and ETA range. Each fill method clears
' lvMaster, adds one row per returned record with the record in its Tag, and then calls
' Worker.Start. Two summary methods fetch a list of counts for the dtpFdatefrom to dtpFdateto
' range and write entries 0 to 11 into the same labels. One method covers the forwarder in
' _forwarderid and the other covers all agents, while loadforwarders fills cboForwarders through
' loadsticombos.
Imports LansaVex

Partial Public Class UIResourceCenter
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Queries by the dtpFrom and dtpTo values together with searchhseid, then builds one list row
    ''' per returned record.
    ''' </summary>
    Private Sub fill_ListviewConsignee()
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim count As Integer = 0
            Dim list As ArrayList = Nothing
            ' The constructed record only gives access to the query method. For Each reuses obj as
            ' its loop variable, so every returned record replaces it and none of these field
            ' values reaches the list.
            Dim obj As New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
            lvMaster.Items.Clear()
            ' lvMaster is cleared before this call. If the query throws or returns Nothing, the
            ' Catch shows the message and the list is left empty.
            list = obj.selectmasterbyConsigneeResource(dtpFrom.Value, dtpTo.Value, searchhseid)
            For Each obj In list
                ' The container number becomes the row text. Every other value below is a subitem,
                ' in an order that all four fill methods share, so rows from any search line up
                ' column for column.
                Dim item As New ListViewItem(obj.containernumber.ToString)
                ' mastervessel.name and noofunits are each added twice. eta, noofunits,
                ' grossweight and forwardingagent.shippingagentid are passed without ToString and
                ' rely on implicit conversion to String.
                With item.SubItems
                    .Add(obj.voyage.ToString)
                    .Add(obj.eta)
                    .Add(obj.billoflading.ToString)
                    ' If a record's shippingline, forwardingagent or another nested object is
                    ' Nothing, .name throws here. The Catch then shows the message, the rows added
                    ' before it stay listed, and Worker.Start is skipped.
                    .Add(obj.shippingline.name.ToString)
                    .Add(obj.forwardingagent.name.ToString)
                    .Add(obj.portofloading.name)
                    .Add(obj.bookingnumber)
                    .Add(obj.noofunits)
                    .Add(obj.sailingdate.ToString)
                    .Add(obj.grossweight)
                    .Add(obj.volume.ToString)
                    .Add(obj.mastervessel.name)
                    .Add(obj.loadingterminal.name)
                    .Add(obj.portofdischarge.name)
                    .Add(obj.mastervessel.name.ToString)
                    .Add(obj.destinationagent.name.ToString)
                    .Add(obj.destshipsagent.name.ToString)
                    .Add(obj.direction.ToString)
                    .Add(obj.oceanmasterid.ToString)
                    .Add(obj.mycontainertype.containertypename & " " & obj.mycontainertype.containertype)
                    .Add(obj.sealnumber)
                    .Add(obj.status)
                    .Add(obj.CEPSRotation)
                    .Add(obj.noofunits)
                    .Add(obj.forwardingagent.shippingagentid)
                    .Add(obj.dischargeterminal.name)
                End With
                ' Tag holds the whole OceanMaster record, not only the text shown in its columns.
                item.Tag = obj
                lvMaster.Items.Add(item)
                count += 1
            Next
            ' Worker.Start is reached only after every returned record has been added without
            ' error.
            Worker.Start()
            ' The wait cursor is reset only on this path. The Catch shows the message without
            ' setting the cursor back.
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the one-argument overload of selectmasterbyConsigneeResource with housebl in place of a
    ''' date range. Row building, Tag and Worker.Start match fill_ListviewConsignee.
    ''' </summary>
    Private Sub fill_ListviewHBL(ByVal housebl As String)
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim count As Integer = 0
            Dim obj As New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
            lvMaster.Items.Clear()
            Dim list As ArrayList = obj.selectmasterbyConsigneeResource(housebl)

            For Each obj In list
                Dim item As New ListViewItem(obj.containernumber.ToString)
                With item.SubItems
                    .Add(obj.voyage.ToString)
                    .Add(obj.eta)
                    .Add(obj.billoflading.ToString)
                    .Add(obj.shippingline.name.ToString)
                    .Add(obj.forwardingagent.name.ToString)
                    .Add(obj.portofloading.name)
                    .Add(obj.bookingnumber)
                    .Add(obj.noofunits)
                    .Add(obj.sailingdate.ToString)
                    .Add(obj.grossweight)
                    .Add(obj.volume.ToString)
                    .Add(obj.mastervessel.name)
                    .Add(obj.loadingterminal.name)
                    .Add(obj.portofdischarge.name)
                    .Add(obj.mastervessel.name.ToString)
                    .Add(obj.destinationagent.name.ToString)
                    .Add(obj.destshipsagent.name.ToString)
                    .Add(obj.direction.ToString)
                    .Add(obj.oceanmasterid.ToString)
                    .Add(obj.mycontainertype.containertypename & " " & obj.mycontainertype.containertype)
                    .Add(obj.sealnumber)
                    .Add(obj.status)
                    .Add(obj.CEPSRotation)
                    .Add(obj.noofunits)
                    .Add(obj.forwardingagent.shippingagentid)
                    .Add(obj.dischargeterminal.name)
                End With
                item.Tag = obj
                lvMaster.Items.Add(item)
                count += 1
            Next
            Worker.Start()
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Searches by the text in txtSearchContainerNo exactly as typed, with no trimming or empty
    ''' check before the query.
    ''' </summary>
    Private Sub fill_Listview2()
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim count As Integer = 0
            Dim obj As New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
            lvMaster.Items.Clear()
            Dim list As ArrayList = obj.selectmasterbycontainernumber(Me.txtSearchContainerNo.Text)

            For Each obj In list
                Dim item As New ListViewItem(obj.containernumber.ToString)

                With item.SubItems
                    .Add(obj.voyage.ToString)
                    .Add(obj.eta)
                    .Add(obj.billoflading.ToString)
                    .Add(obj.shippingline.name.ToString)
                    .Add(obj.forwardingagent.name.ToString)
                    .Add(obj.portofloading.name)
                    .Add(obj.bookingnumber)
                    .Add(obj.noofunits)
                    .Add(obj.sailingdate.ToString)
                    .Add(obj.grossweight)
                    .Add(obj.volume.ToString)
                    .Add(obj.mastervessel.name)
                    .Add(obj.loadingterminal.name)
                    .Add(obj.portofdischarge.name)
                    .Add(obj.mastervessel.name.ToString)
                    .Add(obj.destinationagent.name.ToString)
                    .Add(obj.destshipsagent.name.ToString)
                    .Add(obj.direction.ToString)
                    .Add(obj.oceanmasterid.ToString)
                    .Add(obj.mycontainertype.containertypename & " " & obj.mycontainertype.containertype)
                    .Add(obj.sealnumber)
                    .Add(obj.status)
                    .Add(obj.CEPSRotation)
                    .Add(obj.noofunits)
                    .Add(obj.forwardingagent.shippingagentid)
                    .Add(obj.dischargeterminal.name)
                End With

                item.Tag = obj
                lvMaster.Items.Add(item)

                count += 1
            Next
            Worker.Start()
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Queries by ETA between the dates the caller passes rather than the picker values read by
    ''' fill_ListviewConsignee.
    ''' </summary>
    Private Sub fill_Listview_startpage(ByVal datefrom As Date, ByVal dateto As Date)
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim count As Integer = 0
            Dim obj As New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
            lvMaster.Items.Clear()
            Dim list As ArrayList = obj.selectmasterbyetaResource(datefrom, dateto)

            For Each obj In list
                Dim item As New ListViewItem(obj.containernumber.ToString)
                With item.SubItems
                    .Add(obj.voyage.ToString)
                    .Add(obj.eta)
                    .Add(obj.billoflading.ToString)
                    .Add(obj.shippingline.name.ToString)
                    .Add(obj.forwardingagent.name.ToString)
                    .Add(obj.portofloading.name)
                    .Add(obj.bookingnumber)
                    .Add(obj.noofunits)
                    .Add(obj.sailingdate.ToString)
                    .Add(obj.grossweight)
                    .Add(obj.volume.ToString)
                    .Add(obj.mastervessel.name)
                    .Add(obj.loadingterminal.name)
                    .Add(obj.portofdischarge.name)
                    .Add(obj.mastervessel.name.ToString)
                    .Add(obj.destinationagent.name.ToString)
                    .Add(obj.destshipsagent.name.ToString)
                    .Add(obj.direction.ToString)
                    .Add(obj.oceanmasterid.ToString)
                    .Add(obj.mycontainertype.containertypename & " " & obj.mycontainertype.containertype)
                    .Add(obj.sealnumber)
                    .Add(obj.status)
                    .Add(obj.CEPSRotation)
                    .Add(obj.noofunits)
                    .Add(obj.forwardingagent.shippingagentid)
                    .Add(obj.dischargeterminal.name)
                End With
                item.Tag = obj
                lvMaster.Items.Add(item)
                count += 1

            Next
            Worker.Start()
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Shows the counts for one forwarder over the summary date range.
    ''' </summary>
    Private Sub forwarderinfo()
        ' The fourteenth constructor argument, Nothing in the other methods, here is a
        ' shippingagent built from _forwarderid with empty strings for its other fields. This
        ' construction sits outside the Try, so an exception from it is not caught by this method.
        Dim obj As New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, New shippingagent(Me._forwarderid, "", "", "", "", "", "", "", ""), Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
        Try
            ' .Date drops the time of day from both pickers, so only the calendar dates reach the
            ' query.
            Dim list As ArrayList = obj.forwarderinfo(dtpFdatefrom.Value.Date, dtpFdateto.Value.Date)
            ' A Nothing result leaves every label showing its previous value.
            If list Is Nothing Then Exit Sub
            ' Labels are set one at a time. If an entry is missing or CInt cannot convert it, the
            ' error message is shown. Labels already set keep their new values and the rest keep
            ' their old ones.
            lblNoShipment.Text = list(0)
            ' Each container label is a sum of two entries. For example, list(0) = "3" and list(1)
            ' = "5" make lblNoShipment show 3 and lblContainersSent show 8.
            lblContainersSent.Text = CInt(list(1)) + CInt(list(0))
            lblTransitShipment.Text = list(2)
            lblTransitContainers.Text = CInt(list(3)) + CInt(list(2))
            lblShipmentImports.Text = list(4)
            ' The pairing is not always neighbouring entries. Imports add entries 4 and 6, and
            ' exports add entries 5 and 7, while the transit pairs use 2 and 3, 8 and 9, and 10
            ' and 11.
            lblContainersImports.Text = CInt(list(4)) + CInt(list(6))
            lblShipmentExports.Text = list(5)
            lblContainersExports.Text = CInt(list(5)) + CInt(list(7))
            lblShipmentTransitImports.Text = list(8)
            lblContainersTransitImports.Text = CInt(list(8)) + CInt(list(9))
            lblShipmentTransitExports.Text = list(10)
            ' This line reads entry 11, so the list must hold at least twelve entries for every
            ' label to be set.
            lblContainersTransitExports.Text = CInt(list(11)) + CInt(list(10))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Same label layout as forwarderinfo, but the constructed record carries no forwarder and
    ''' AllAgentsShippingInfo supplies the counts.
    ''' </summary>
    Private Sub allagentsShipmentInfo()
        Dim obj As New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
        Try
            Dim list As ArrayList = obj.AllAgentsShippingInfo(dtpFdatefrom.Value.Date, dtpFdateto.Value.Date)
            ' As in forwarderinfo, a Nothing result returns before any label changes.
            If list Is Nothing Then Exit Sub
            lblNoShipment.Text = list(0)
            ' With list(0) = "2" and list(1) = "4", lblNoShipment shows 2 and lblContainersSent
            ' shows 6.
            lblContainersSent.Text = CInt(list(1)) + CInt(list(0))

            lblTransitShipment.Text = list(2)
            lblTransitContainers.Text = CInt(list(3)) + CInt(list(2))

            lblShipmentImports.Text = list(4)
            ' Like forwarderinfo, imports combine entries 4 and 6 and exports combine entries 5
            ' and 7. A missing or non-numeric entry makes CInt throw and the message is shown.
            lblContainersImports.Text = CInt(list(4)) + CInt(list(6))

            lblShipmentExports.Text = list(5)
            lblContainersExports.Text = CInt(list(5)) + CInt(list(7))

            lblShipmentTransitImports.Text = list(8)
            lblContainersTransitImports.Text = CInt(list(8)) + CInt(list(9))

            lblShipmentTransitExports.Text = list(10)
            lblContainersTransitExports.Text = CInt(list(11)) + CInt(list(10))
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Delegates filling cboForwarders to loadsticombos.loadagents. A new loadsticombos instance is
    ''' created on every call.
    ''' </summary>
    Private Sub loadforwarders()
        Dim load As New loadsticombos
        load.loadagents(Me.cboForwarders)
    End Sub
End Class
