''' <summary>
''' Holds one car number and stores it through the addcarnumbers stored procedure, passed as pname,
''' on the shared _cn connection. addcarnumber runs only when connect() returns True, gives True
''' once the procedure runs, shows the error and gives False on failure, and always closes the
''' connection and disposes its command.
''' </summary>
Public Class logistics

    Private _carnumber As String
    Property carNumber() As String
        Get
            Return _carnumber
        End Get
        Set(ByVal value As String)
            _carnumber = value
        End Set
    End Property
    Function addcarnumber() As Boolean
        Dim _cm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addcarnumbers"
                    .Parameters.AddWithValue("pname", carNumber)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "")
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return False
    End Function
End Class
