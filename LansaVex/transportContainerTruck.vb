Imports MySql.Data.MySqlClient
''' <summary>
''' One container of a house shipment with the truck that carries it on a transport payment
''' request: an outside truck or one of the company's own vehicles (InsideTruck). Each call opens
''' the shared connection _cn and closes it in Finally.
''' </summary>
<Serializable()>
Public Class transportContainerTruck
    Private _TruckContID As Integer
    Private _Container As shipmentcontainer
    Private _OutsideTruck As outsidetruck
    Private _InsideTruck As logcompanyvehicle
    Private _Norrarix As norrarix

    Public Property TruckContID() As Integer
        Get
            Return _TruckContID
        End Get
        Set(ByVal value As Integer)
            _TruckContID = value
        End Set
    End Property
    Public Property Container() As shipmentcontainer
        Get
            Return _Container
        End Get
        Set(ByVal value As shipmentcontainer)
            _Container = value
        End Set
    End Property
    Public Property OutsideTruck() As outsidetruck
        Get
            Return _OutsideTruck
        End Get
        Set(ByVal value As outsidetruck)
            _OutsideTruck = value
        End Set
    End Property
    Public Property InsideTruck() As logcompanyvehicle
        Get
            Return _InsideTruck
        End Get
        Set(ByVal value As logcompanyvehicle)
            _InsideTruck = value
        End Set
    End Property
    Public Property Norrarix() As norrarix
        Get
            Return _Norrarix
        End Get
        Set(ByVal value As norrarix)
            _Norrarix = value
        End Set
    End Property

    Public Sub New(Optional ByVal pTruckContID As Integer = 0, Optional ByVal pContainer As shipmentcontainer = Nothing,
                   Optional ByVal pOutsideTruck As outsidetruck = Nothing, Optional ByVal pInsideTruck As logcompanyvehicle = Nothing,
                   Optional ByVal pNorrarix As norrarix = Nothing)
        _TruckContID = pTruckContID
        _Container = pContainer
        _OutsideTruck = pOutsideTruck
        _InsideTruck = pInsideTruck
        _Norrarix = pNorrarix
    End Sub

    ''' <summary>
    ''' Saves the outside truck of Container on the house's payment request. The registration
    ''' typed in the list is sent beside the truck id, which is 0 for a truck not picked from the
    ''' list. Norrarix, Container and OutsideTruck must be set.
    ''' </summary>
    Public Function AddOutsidePaymentTrucks() As Boolean
        Return SaveTruck("AddTransportPaymentOutsideTruckContainer", OutsideTruck.outsidetruckID, OutsideTruck.registrationNo)
    End Function

    ''' <summary>
    ''' Saves the company vehicle of Container on the house's payment request. Norrarix, Container
    ''' and InsideTruck must be set.
    ''' </summary>
    Public Function AddPaymentInsideTruckContainer() As Boolean
        Return SaveTruck("AddTransportPaymentInsideTruckContainer", InsideTruck.vehicleid, InsideTruck.VehicleReg)
    End Function

    Private Function SaveTruck(ByVal procedure As String, ByVal truckID As Integer, ByVal registration As String) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = procedure
                    .Parameters.AddWithValue("pTruckContID", TruckContID)
                    .Parameters.AddWithValue("pnorrarixID", Norrarix.norrarixid)
                    .Parameters.AddWithValue("pContainerID", Container.shipmentcontainerid)
                    .Parameters.AddWithValue("pTruckID", truckID)
                    .Parameters.AddWithValue("pRegistrationNo", registration)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Every container of the house Norrarix with the company vehicle set for it; the vehicle has
    ''' id 0 and an empty registration where none is set. Nothing on failure.
    ''' </summary>
    Public Function selectshipmentcontainerInsideTrucks() As ArrayList
        Return SelectTrucks("selectShipmentContainerInsideTrucks", True)
    End Function

    ''' <summary>
    ''' Every container of the house Norrarix with the outside truck set for it; the truck has id 0
    ''' and an empty registration where none is set. Nothing on failure.
    ''' </summary>
    Public Function selectshipmentcontainerOutSideTrucks() As ArrayList
        Return SelectTrucks("selectShipmentContainerOutsideTrucks", False)
    End Function

    Private Function SelectTrucks(ByVal procedure As String, ByVal inside As Boolean) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = procedure
                    .Parameters.AddWithValue("pnorrarixID", Norrarix.norrarixid)
                    Dim rd As MySqlDataReader = .ExecuteReader
                    Dim trucks As New ArrayList
                    While rd.Read
                        Dim truckID As Integer = CInt(IIf(rd("TruckID") Is DBNull.Value, 0, rd("TruckID")))
                        Dim registration As String = CStr(IIf(rd("RegistrationNo") Is DBNull.Value, "", rd("RegistrationNo")))
                        Dim cont As New shipmentcontainer(CInt(rd("shipmentcontainerid")), Nothing, CStr(rd("containernumber")))
                        If inside Then
                            trucks.Add(New transportContainerTruck(CInt(IIf(rd("TruckContID") Is DBNull.Value, 0, rd("TruckContID"))), cont, Nothing, New logcompanyvehicle(truckID, registration), Norrarix))
                        Else
                            trucks.Add(New transportContainerTruck(CInt(IIf(rd("TruckContID") Is DBNull.Value, 0, rd("TruckContID"))), cont, New outsidetruck(truckID, registration), Nothing, Norrarix))
                        End If
                    End While
                    rd.Close()
                    Return trucks
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
End Class
