''' <summary>
''' Fills three object list views from queries on LansaVex objects. Loading the form runs only the
''' pending-shipment query, which fills lvTerminalContainers. The other two methods fill
''' lvContainers and lvContainersLeft, and they depend on the two ID fields being set before they
''' are called.
''' </summary>
Public Class UIContainersToLoad
    ''' <summary>
    ''' These are the lookup keys for the container queries. As Integer fields they start at 0 until
    ''' assigned.
    ''' </summary>
    Dim OceanMasterID_delivery, NorrarixID_Delivery As Integer
    Private Sub UIContainersToLoad_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadPendingShipment()

    End Sub
    Private Sub loadPendingShipment()
        ' If anything fails, the empty Catch leaves the list unchanged and shows no message.
        Try
            ' Every argument is zero, empty, a minimum date or Nothing. The object is used only to
            ' call selectTransportItems.
            Dim tp As New LansaVex.package(0, Nothing, Nothing, "", "", "", 0, "", "", 0D, "", Date.MinValue, "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, "", Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, 0, 0, 0, 0, 0D, 0D, 0D, 0D, 0, 0, 0, Nothing, "", 0)
            Dim resultsTransport As ArrayList = tp.selectTransportItems()
            lvTerminalContainers.SetObjects(resultsTransport)

        Catch ex As Exception

        End Try
    End Sub
    Private Sub loadContainers()
        Dim ts As New LansaVex.shipmentcontainer(0, Nothing, "", "", 0D, Nothing, "", "", 0D, Nothing, Nothing, Nothing, False, 0, Nothing)
        ' The results replace the whole contents of lvContainers.
        Dim results As ArrayList = ts.selectshipmentcontainerByHouseID(NorrarixID_Delivery)
        lvContainers.SetObjects(results)
    End Sub
    Private Sub selectContainersDelivered()
        ' The query runs on this instance, which carries OceanMasterID_delivery, "Expected" and 7.
        Dim ts As New LansaVex.OceanMaster(OceanMasterID_delivery, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
        Dim results As ArrayList = ts.selectContainersDelivered()
        lvContainersLeft.SetObjects(results)

    End Sub
End Class
