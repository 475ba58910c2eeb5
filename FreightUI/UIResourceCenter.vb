' Shows the details of a house bill picked from a list. Clicking a row in lvHouse fills labels
' from that row's subitems and sets HouseID, clientID and hseBL. It then reloads the packages,
' tracking, clients, invoices and assignments lists, and the fill methods read those fields, so
' they must be set first. Later clicks drill down: a package row lists its items, and a client in
' lsbxClients narrows the invoice list to that client. Each fill method and click handler catches
' and discards any exception, so a failure stops partway and leaves the lists as far as they got.
Imports LansaVex
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports System.Threading
Imports System.Deployment.Application

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UIResourceCenter
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lnkCustomerSummary As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents lblBoxFileNo As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents lnkMoreCargo As System.Windows.Forms.LinkLabel
    Friend WithEvents btnExpected As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonPanel9 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents lblEntry As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader49 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents lblDateReceived As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents lblJobNumber As System.Windows.Forms.Label
    Friend WithEvents tabTeam As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents lvAssignment As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader57 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader53 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader56 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader58 As System.Windows.Forms.ColumnHeader
    Friend WithEvents tsmnuEnterTrackingItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblETA As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents tabPageDocuments As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents KryptonPanel10 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lvHouseDocs As System.Windows.Forms.ListView
    Friend WithEvents lnkFreshHouseTracking As System.Windows.Forms.LinkLabel
    Friend WithEvents ColumnHeader54 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblJobNNo2 As System.Windows.Forms.Label
    Friend WithEvents cboDirection As System.Windows.Forms.ComboBox
    Friend WithEvents lvBLList As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn25 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn83 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn30 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn

    Dim _cons As Object
    Public NoOfHouses As Integer
    Dim NoOfContainers As Short
    Dim _forwarderid As Integer
    Dim searchhseid As Integer
    Dim curSymbol As String
    Dim curRate As Decimal
    Dim localCurr As String
    Dim totalMasterDiscount As Decimal
    Dim dbArray As ArrayList
    ''' <summary>
    ''' Read by fill_TrackingListView to pick the master whose statuses are listed; lvHouse_Click
    ''' doesn't change it, so each house pick reloads the tracking of whatever master is current.
    ''' </summary>
    Dim masterID As Integer
    ''' <summary>
    ''' hseBL is copied from the first column of the picked lvHouse row and is the bill of lading
    ''' that selectclientsbyBillLading queries by.
    ''' </summary>
    Dim jbType, boxNo, jbNo, hseBL As String
    Dim housedocid As Integer
    Dim vDirection As String
    ''' <summary>The tracking events of house HouseID, newest as the procedure orders them.</summary>
    Private Sub fillHouseTracking()
        Try
            ' Only the norrarix of this object is set afterwards, to the current HouseID, and
            ' selectnorrarixtracking is then called on it.
            Dim tracking As New norrarixtracking(0, Nothing, "", "", Nothing, "", "", 1, Nothing, Nothing)
            tracking.norrarix = New norrarix(HouseID)
            ' The list is cleared before the query, so a Nothing result leaves it empty instead of
            ' showing the previous house's events.
            lvTracking.Items.Clear()
            Dim events As ArrayList = tracking.selectnorrarixtracking
            If events Is Nothing Then Exit Sub
            ' Subitem 3 holds the details for the tooltip and subitem 6 the tracking id that
            ' lvTracking_Click reads.
            For Each ev As norrarixtracking In events
                Dim item As New ListViewItem(ev.eventname)
                With item.SubItems
                    .Add(ev.eventstatus)
                    .Add(ev.trackingdate)
                    .Add(ev.details)
                    .Add(ev.User.name)
                    .Add(ev.norrarix.billoflading)
                    .Add(ev.norrarixtrackingid)
                End With
                lvTracking.Items.Add(item)
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>The tracking statuses of master masterID, oldest first.</summary>
    Private Sub fill_TrackingListView()
        Try
            Dim tracking As New norrarixtracking(0, Nothing, "", "", Nothing, "", "", 1, Nothing, Nothing)
            tracking.norrarix = New norrarix(0)
            ' The master tracking is queried through a norrarix built with id 0 that carries the
            ' OceanMaster for masterID.
            tracking.norrarix.oceanmaster = New OceanMaster(masterID)
            lvMasterTracking.Items.Clear()
            Dim statuses As ArrayList = tracking.selectoceanmastertracking
            If statuses Is Nothing Then Exit Sub
            For Each st As norrarixtracking In statuses
                Dim item As New ListViewItem(st.eventstatus)
                item.SubItems.Add(st.trackingdate)
                lvMasterTracking.Items.Add(item)
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>The packages of house HouseID; each row keeps its package in Tag.</summary>
    Private Sub fill_PackageListview()
        Try
            Dim pkg As New package
            lvPackages.Items.Clear()
            ' Returns Nothing or a list; Nothing leaves the already cleared list empty.
            Dim packages As ArrayList = pkg.selectpackagebyhouseid(HouseID)
            If packages Is Nothing Then Exit Sub
            For Each p As package In packages
                Dim item As New ListViewItem(p.packagetype)
                With item.SubItems
                    .Add(p.description)
                    .Add(p.NoOfPkgs)
                    .Add(p.packagestatus)
                    .Add(p.placeofdelivery)
                End With
                ' lvPackages_Click casts this Tag back to a package to get its packageid, so it
                ' needs no second query.
                item.Tag = p
                lvPackages.Items.Add(item)
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>The clients of house bill hseBL, for lsbxClients.</summary>
    Private Sub selectclientsbyBillLading()
        Try
            Dim cl As New client
            lsbxClients.Items.Clear()
            ' The ListBox holds whole client objects but shows their name property;
            ' lsbxClients_Click reads the object back through SelectedItem.
            lsbxClients.DisplayMember = "name"
            Dim clients As ArrayList = cl.selectclientbybilloflading(hseBL)
            If clients Is Nothing Then Exit Sub
            For Each c As client In clients
                lsbxClients.Items.Add(c)
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The client invoices of house HouseID. The subitem order is read back by lvInvoices_Click:
    ''' 7 holds the client id and 8 the invoice id.
    ''' </summary>
    Private Sub loadinvoices()
        Try
            Dim inv As New clientinvoice(0)
            inv.norrarix = New norrarix(HouseID)
            lvInvoices.Items.Clear()
            Dim invoices As ArrayList = inv.selectHouseClientInvoices
            If invoices Is Nothing Then Exit Sub
            For Each i As clientinvoice In invoices
                Dim item As New ListViewItem(i.Currency.currencysymbol)
                With item.SubItems
                    .Add(i.invoicenumber)
                    ' FormatNumber turns the amounts into text with two decimals (1234.5 shows as
                    ' 1,234.50 under en-US), so these columns can't be summed or compared as
                    ' numbers without parsing them again.
                    .Add(FormatNumber(i.invoiceamount, 2))
                    .Add(FormatNumber(i.amoundue, 2))
                    .Add(FormatNumber(i.totalamountpaid, 2))
                    .Add(i.invoicedate)
                    .Add(i.norrarix.billoflading)
                    .Add(i.client.clientid)
                    .Add(i.clientinvoiceid)
                End With
                lvInvoices.Items.Add(item)
            Next
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>Shows the house picked in lvHouse as fill_HouseListview shows a master's only house.</summary>
    Private Sub lvHouse_Click(sender As Object, e As EventArgs) Handles lvHouse.Click
        Try
            ' With no row selected this index throws, the catch swallows it, and nothing on the
            ' form changes.
            Dim itm As ListViewItem = lvHouse.SelectedItems(0)
            lblBillOfLading.Text = itm.Text
            hseBL = itm.Text
            lblConsignee.Text = itm.SubItems(1).Text
            lblNotify.Text = itm.SubItems(2).Text
            lblHouseStatus.Text = itm.SubItems(3).Text
            ' The fixed subitem positions must match the columns the house list is filled with: 9
            ' holds the house id, 11 the client id and 12 the container status.
            HouseID = CInt(itm.SubItems(9).Text)
            clientID = CInt(itm.SubItems(11).Text)
            lblNotes.Text = itm.SubItems(8).Text
            lblContainerStatus.Text = itm.SubItems(12).Text
            Dim norrarixs As New norrarix
            Dim shipper As ArrayList = norrarixs.selectnorrarixshippers(HouseID)
            ' A Nothing or empty shipper result shows "Not Entered"; otherwise the first two
            ' entries are joined.
            If shipper IsNot Nothing AndAlso shipper.Count > 0 Then
                lblShipper.Text = shipper(0) & " Phone: " & shipper(1)
            Else
                lblShipper.Text = "Not Entered"
            End If
            btnUpdateNote.Enabled = True
            ' Charges and items belong to a selection under the previous house, so they are
            ' emptied here and refilled only by later clicks.
            lvCharges.Items.Clear()
            lvItems.Items.Clear()
            ' These run after HouseID, clientID and hseBL are set above, because the fill methods
            ' read those fields.
            fill_PackageListview()
            fill_TrackingListView()
            fillHouseTracking()
            selectclientsbyBillLading()
            loadinvoices()
            myAssignments()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Only Up and Down refresh the details; other keys that move the selection, such as Home or
    ''' Page Down, don't.
    ''' </summary>
    Private Sub lvHouse_KeyUp(sender As Object, e As KeyEventArgs) Handles lvHouse.KeyUp
        ' Arrow keys move the selection without a click.
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then lvHouse_Click(sender, e)
    End Sub

    ''' <summary>Lists the items of the package picked in lvPackages; subitem 4 holds the item id that lvItems_Click reads.</summary>
    Private Sub lvPackages_Click(sender As Object, e As EventArgs) Handles lvPackages.Click
        Try
            ' The Tag holds the package that fill_PackageListview stored, so the package id comes
            ' from the object, not from a column's text.
            Dim pkg As package = lvPackages.SelectedItems(0).Tag
            lblPackageID.Text = pkg.packageid
            lvItems.Items.Clear()
            Dim itm As New item
            Dim items As ArrayList = itm.selectitembypkgid(pkg.packageid)
            If items Is Nothing Then Exit Sub
            For Each it As item In items
                Dim lvi As New ListViewItem(it.name)
                With lvi.SubItems
                    .Add(it.Description)
                    .Add(it.Quantity)
                    .Add(it.itemcategory)
                    .Add(it.Itemid)
                End With
                lvItems.Items.Add(lvi)
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lvPackages_KeyUp(sender As Object, e As KeyEventArgs) Handles lvPackages.KeyUp
        ' As with lvHouse, Up and Down rerun the click so the item list follows the keyboard
        ' selection.
        If e.KeyCode = Keys.Down Or e.KeyCode = Keys.Up Then lvPackages_Click(sender, e)
    End Sub

    ''' <summary>Shows only the invoices of the client picked among the clients of the house.</summary>
    Private Sub lsbxClients_Click(sender As Object, e As EventArgs) Handles lsbxClients.Click
        Try
            Dim cl As client = lsbxClients.SelectedItem
            ' A click on empty space in the ListBox selects nothing, and the invoice list is then
            ' left as it was.
            If cl Is Nothing Then Exit Sub
            clientID = cl.clientid
            lblClientID.Text = cl.clientid
            ' All invoices of the house are reloaded first, so choosing another client starts from
            ' the full list, not from the previous client's filtered rows.
            loadinvoices()
            ' Rows are removed from the end backwards so that RemoveAt doesn't shift rows not yet
            ' checked. For example, with clients 5, 7, 5 at rows 0 to 2 and clientID 5, only row 1
            ' is removed. The client id is compared as text in subitem 7.
            For i As Integer = lvInvoices.Items.Count - 1 To 0 Step -1
                If lvInvoices.Items(i).SubItems(7).Text <> CStr(clientID) Then lvInvoices.Items.RemoveAt(i)
            Next
        Catch ex As Exception
        End Try
    End Sub
End Class
