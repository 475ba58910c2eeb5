' Loads OceanMaster records for the current user by calling the selectmasterExpected1 stored
' procedure with user.userid and turning each reader row into an OceanMaster. The related
' shippingline, vessel and terminal objects carry only a name, with id 0. The shared connection
' _cn is used only after connect() returns True, and it is closed in Finally whatever the outcome.
Imports MySql.Data.MySqlClient
Partial Public Class OceanMaster

    Public Async Function selectmasterExpected1() As Task(Of ArrayList)
        Dim cmd As New MySqlCommand, dr As MySqlDataReader, _list As ArrayList, _li As OceanMaster
        Try
            If (connect() = True) Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectmasterExpected1"
                    .Parameters.AddWithValue("pUserID", user.userid)
                    dr = Await .ExecuteReaderAsync
                    _list = New ArrayList
                    While dr.Read
                        ' Columns are cast directly, so a DBNull in any column except rotationdate
                        ' raises an exception, which the Catch shows and turns into Nothing. A
                        ' null rotationdate becomes today's date instead.
                        _li = New OceanMaster(CType(dr("OceanMasterId"), Integer), CType(dr("ETA"), Date), CType(dr("Voyage"), String), 0, CType(dr("BillOfLading"), String), CType(dr("TrackingStatus"), String), Nothing, Nothing, Nothing, New shippingline(0, CType(dr("shippinglinename"), String)), Nothing, 0, 0, Nothing, Nothing, CType(dr("Status"), String), Nothing, New vessel(0, CType(dr("vesselName"), String)), CType(dr("ContainerNumber"), String), Nothing, Nothing, CType(dr("Direction"), String), "", Nothing, "", Nothing, New terminal(0, CType(dr("terminalname"), String)), CType(IIf(dr("rotationdate") Is DBNull.Value, Now.Date(), dr("rotationdate")), Date), CType(dr("jobNumber"), String), CType(dr("JobType"), String), CType(dr("BoxFileNo"), String), Nothing, "", "")
                        _list.Add(_li)
                    End While
                    dr.Close()
                    Return _list
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False, so callers get Nothing both here and after an
        ' error.
        Return Nothing
    End Function

End Class
