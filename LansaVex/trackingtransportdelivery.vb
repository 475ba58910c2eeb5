' Keeps one delivery-tracking record for a house shipment and moves it to and from the MySQL
' database through two stored procedures. A caller can build a record and save it with
' EditTrackingTransportDelivery, which is keyed on the house id. SelecttrackingTransportDelivery
' builds records from the rows its reader returns. Both methods call connect() first, use the
' shared _cn connection and close it when they finish.
Imports MySql.Data.MySqlClient
Public Class trackingtransportdelivery
    Public Property DeliveryTransId As Long
    Public Property House As norrarix
    Public Property PreAlertDate As Date
    Public Property DocCompleteDate As Date
    Public Property LoadDate As Date
    Public Property TransitYardDate As Date
    Public Property DepartureDate As Date
    Public Property ATABorderDate As Date
    Public Property ATAFPODate As Date
    Public Property FinalDestination As String
    ''' <summary>
    ''' Held as 1 or 0 rather than Boolean because the constructor converts it, and this byte is
    ''' what gets sent as pDelivered.
    ''' </summary>
    Public Property Delivered As Byte
    Public Property Remarks As String
    Public Property DeliveryStatus As String
    Public Property DelActualStamp As Date
    Public Property DelUser As User
    Public Property DeliveryDate As Date
    Public Property Employee As employee
    Public Property EmptyReturnDate As Date
    Public Property Container As String
    Public Property Driver As String
    Public Property DriverNumber As String

    ''' <summary>
    ''' Every argument is optional. An omitted Date becomes Date.MinValue and an omitted Long
    ''' becomes 0, so an unset milestone cannot be told apart from that minimum date.
    ''' </summary>
    Sub New(Optional ByVal DeliveryTransId_ As Long = Nothing, Optional ByVal House_ As norrarix = Nothing, Optional ByVal PreAlertDate_ As Date = Nothing, Optional ByVal DocCompleteDate_ As Date = Nothing, Optional ByVal LoadDate_ As Date = Nothing, Optional ByVal TransitYardDate_ As Date = Nothing, Optional ByVal DepartureDate_ As Date = Nothing, Optional ByVal ATABorderDate_ As Date = Nothing, Optional ByVal ATAFPODate_ As Date = Nothing, Optional ByVal FinalDestination_ As String = "", Optional ByVal Delivered_ As Boolean = False, Optional ByVal Remarks_ As String = "", Optional ByVal DeliveryStatus_ As String = "", Optional ByVal DelActualStamp_ As Date = Nothing, Optional ByVal DelUser_ As User = Nothing, Optional ByVal DeliveryDate_ As Date = Nothing, Optional ByVal Employee_ As employee = Nothing, Optional ByVal EmptyReturnDate_ As Date = Nothing, Optional ByVal Container_ As String = "", Optional ByVal Driver_ As String = "", Optional ByVal DriverNumber_ As String = "")


        DeliveryTransId = DeliveryTransId_
        House = House_
        PreAlertDate = PreAlertDate_
        DocCompleteDate = DocCompleteDate_
        LoadDate = LoadDate_
        TransitYardDate = TransitYardDate_
        DepartureDate = DepartureDate_
        ATABorderDate = ATABorderDate_
        ATAFPODate = ATAFPODate_
        FinalDestination = FinalDestination_
        ' True maps to 1 and False maps to 0.
        Delivered = If(Delivered_, CByte(1), CByte(0))
        Remarks = Remarks_
        DeliveryStatus = DeliveryStatus_
        DelActualStamp = DelActualStamp_
        DelUser = DelUser_
        DeliveryDate = DeliveryDate_
        Employee = Employee_
        EmptyReturnDate = EmptyReturnDate_
        Driver = Driver_
        DriverNumber = DriverNumber_
        Container = Container_
    End Sub
    ''' <summary>
    ''' Returns True only after the procedure has run. It returns False if any step throws, and also
    ''' False when connect() fails, because the function then ends without reaching a Return.
    ''' </summary>
    Function EditTrackingTransportDelivery() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EditTrackingTransportDelivery"

                    ' House and DelUser must be set, or reading their ids throws and the method
                    ' returns False. DeliveryTransId, DelActualStamp, Employee, Container, Driver
                    ' and DriverNumber are not sent to the procedure.
                    .Parameters.AddWithValue("pHouseId", House.norrarixid)
                    .Parameters.AddWithValue("pFinalDestination", FinalDestination)
                    .Parameters.AddWithValue("pPreAlertDate", PreAlertDate)
                    .Parameters.AddWithValue("pDocCompleteDate", DocCompleteDate)
                    .Parameters.AddWithValue("pLoadDate", LoadDate)
                    .Parameters.AddWithValue("pTransitYardDate", TransitYardDate)
                    .Parameters.AddWithValue("pDepartureDate", DepartureDate)
                    .Parameters.AddWithValue("pATABorderDate", ATABorderDate)
                    .Parameters.AddWithValue("pATAFPODate", ATAFPODate)
                    .Parameters.AddWithValue("pDelivered", Delivered)
                    .Parameters.AddWithValue("pRemarks", Remarks)
                    .Parameters.AddWithValue("pDeliveryStatus", DeliveryStatus)
                    .Parameters.AddWithValue("pUserID", DelUser.userid)
                    .Parameters.AddWithValue("pDeliveryDate", DeliveryDate)
                    .Parameters.AddWithValue("pEmptyReturnDate", EmptyReturnDate)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            ' The success path has already closed the connection, so this close covers the path
            ' where an exception was thrown.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Returns one record per row for the given house id. It returns Nothing if connect() fails or
    ''' any read throws, so a caller never receives a partial list.
    ''' </summary>
    Function SelecttrackingTransportDelivery(ByVal phseid As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selecttrackingtransportDelivery"

                    .Parameters.AddWithValue("pHouseId", phseid)

                    Dim dr As MySqlDataReader
                    dr = cmd.ExecuteReader
                    Dim lst As New ArrayList
                    While dr.Read
                        ' EmptyReturnDate, Container, Driver and DriverNumber are not read, so
                        ' they keep their defaults of Date.MinValue and empty strings. Columns are
                        ' converted implicitly. A DBNull in a date column cannot convert to Date
                        ' and throws, which ends the whole call with Nothing. Delivered passes
                        ' through the Boolean parameter, so any nonzero numeric value becomes 1.
                        Dim s As New trackingtransportdelivery(dr("DeliveryTransId"), New norrarix(dr("HouseID")), dr("PreAlertDate"), dr("DocCompleteDate"), dr("LoadDate"), dr("TransitYardDate"), dr("DepartureDate"), dr("ATABorderDate"), dr("ATAFPODate"), dr("FinalDestination"), dr("Delivered"), dr("Remarks"), dr("DeliveryStatus"), dr("DelActualStamp"), New User(dr("DelUserID")), dr("DeliveryDate"), New employee(dr("EmployeeId")))
                        lst.Add(s)
                    End While
                    dr.Close()
                    cmd.Connection.Close()
                    Return lst
                End With
            End If
        Catch ex As Exception

        Finally
            ' This close also runs on the exception path, where the reader was never closed.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try

    End Function
End Class
