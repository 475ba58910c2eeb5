' Runs the selectAccountingNotification stored procedure on the shared connection and returns its
' three output counts as an ArrayList, putting 0.0 in place of any count that comes back null.
Imports MySql.Data.MySqlClient

Public Class notification
    Private _cm As New MySqlCommand
    Public Function accountingNotifications() As ArrayList
        Try
            ' When connect() returns False nothing runs and the function reaches the final Return
            ' Nothing, which is the same result an error gives.
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectAccountingNotification"
                    .Parameters.Clear()
                    .Parameters.Add("blNotInvoiced", MySqlDbType.Int16)
                    .Parameters("blNotInvoiced").Direction = ParameterDirection.Output
                    .Parameters.Add("BLPending", MySqlDbType.Int16)
                    .Parameters("BLPending").Direction = ParameterDirection.Output
                    .Parameters.Add("custInfo", MySqlDbType.Int16)
                    .Parameters("custInfo").Direction = ParameterDirection.Output
                    Dim total(4) As Decimal
                    .ExecuteNonQuery()
                    Dim myArrayList As New ArrayList
                    ' The list order is fixed: index 0 is blNotInvoiced, 1 is BLPending and 2 is
                    ' custInfo. A null count becomes the Double 0.0; otherwise the Int16 value is
                    ' kept as an Object.
                    myArrayList.Add(IIf(.Parameters("blNotInvoiced").Value Is DBNull.Value, 0.0, .Parameters("blNotInvoiced").Value))
                    myArrayList.Add(IIf(.Parameters("BLPending").Value Is DBNull.Value, 0.0, .Parameters("BLPending").Value))
                    myArrayList.Add(IIf(.Parameters("custInfo").Value Is DBNull.Value, 0.0, .Parameters("custInfo").Value))
                    Return myArrayList
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function
End Class
