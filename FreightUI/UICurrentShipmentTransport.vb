' Loads new transport customers from the log book into a list. A single click shows the chosen
' row's bill of lading and entry date, and keeps its bill of lading and log ID. A double-click
' closes the form, which then reactivates the petty cash request form.
Imports LansaVex



Public Class UICurrentShipmentTransport
    Private logID As Integer
	
    Private Sub UICurrentShipment_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        UIPettyCashRequest.Activate()
    End Sub

    Private Sub UICurrentShipment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.loadNewCustomers()
    End Sub

    Private Sub loadNewCustomers()
        Try
            Dim lg As LogBook = New LogBook
            lvCustomers.Items.Clear()
            Dim customers As ArrayList = lg.selectNewTransportCustomers()
            ' The order of the columns added here sets the sub-item indices read on click: 0 is
            ' the activity name, 1 the bill of lading, 3 the log stamp and 5 the log ID.
            For Each customer As LogBook In customers
                Dim itemX As New ListViewItem(customer.LogActivity.logactivityname)
                itemX.SubItems.Add(customer.Billoflading)
                itemX.SubItems.Add(customer.Customer.name)
                itemX.SubItems.Add(customer.LogStamp)
                itemX.SubItems.Add(customer.Customer.clientid)
                itemX.SubItems.Add(customer.LogID)
                itemX.Tag = customer

                lvCustomers.Items.Add(itemX)
            Next

        Catch ex As Exception
        End Try
    End Sub

    Private Sub lvCustomers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvCustomers.Click
        Dim itemX As ListViewItem
        pnlHouseBL.Visible = True
        itemX = lvCustomers.SelectedItems(0)
        ' The log stamp is stored as text, so CDate parses it back before it is formatted as short
        ' weekday, day, month abbreviation and year.
        lblDateEntered.Text = Format(CDate(itemX.SubItems(3).Text), "ddd, dd MMM yyyy")
        lblHseBLNo.Text = itemX.SubItems(1).Text
        NewBillofLading = itemX.SubItems(1).Text

        ' The sub-item text is converted implicitly to an Integer.
        logID = itemX.SubItems(5).Text
        itemX = Nothing
    End Sub

    Private Sub lvCustomers_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvCustomers.DoubleClick
        Me.Close()
    End Sub

End Class
