' Stores one volume charge band (a lower and upper volume, a charge amount and a row id) and
' copies it to and from a MySQL database through stored procedures. Each database method calls
' connect(), binds its command to the shared _cn connection and sends the current property values
' as parameters. The Finally blocks close that shared connection whenever it was bound, so every
' call opens and closes it in turn. selectvol builds new instances from result rows, while the
' other methods act on the instance they are called on.
Imports MySql.Data.MySqlClient
<Serializable()> Public Class cargochargesvolume
    Private _volid As Integer
    Private _vol1 As Decimal
    Private _vol2 As Decimal
    Private _amount As Decimal
    Public Property volid() As Integer
        Get
            Return _volid
        End Get
        Set(ByVal value As Integer)
            _volid = value
        End Set
    End Property
    Public Property vol2() As Decimal
        Get
            Return _vol2
        End Get
        Set(ByVal value As Decimal)
            _vol2 = value
        End Set
    End Property
    Public Property vol1() As Decimal
        Get
            Return _vol1
        End Get
        Set(ByVal value As Decimal)
            _vol1 = value
        End Set
    End Property
    Public Property amount() As Decimal
        Get
            Return _amount
        End Get
        Set(ByVal value As Decimal)
            _amount = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument defaults to zero, so New() gives an empty band to fill through the
    ''' properties; selectvol passes all four values from each row.
    ''' </summary>
    Sub New(Optional pvolid As Integer = 0, Optional ByVal pvol1 As Decimal = 0, Optional ByVal pvol2 As Decimal = 0, Optional ByVal pamount As Decimal = 0)
        _volid = pvolid
        _vol1 = pvol1
        _vol2 = pvol2
        _amount = pamount
    End Sub


    ''' <summary>
    ''' Only vol1, vol2 and amount are sent, so volid plays no part in an add. Returns True after
    ''' the procedure runs; returns False if connect() fails or the call throws, and in the throw
    ''' case the message is shown first.
    ''' </summary>
    Function addvol() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addvolcharges"
                    .Parameters.AddWithValue("pvol1", vol1)
                    .Parameters.AddWithValue("pvol2", vol2)
                    .Parameters.AddWithValue("pamount", amount)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False

        Finally
            ' cm.Connection is set only after connect() succeeds, so a failed connect leaves it
            ' Nothing and nothing is closed here.
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return False
    End Function


    ''' <summary>
    ''' Returns an ArrayList of cargochargesvolume, empty if the procedure yields no rows. Returns
    ''' Nothing if connect() fails or any error occurs, and errors are swallowed without a message.
    ''' </summary>
    Function selectvol() As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectvol"
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim vols As New ArrayList
                    Dim volBand As cargochargesvolume
                    While dr.Read
                        ' A NULL column would make CInt or CDec throw, and the method would then
                        ' return Nothing instead of a partial list.
                        volBand = New cargochargesvolume(CInt(dr("volid")), CDec(dr("vol1")), CDec(dr("vol2")), CDec(dr("amount")))
                        vols.Add(volBand)
                    End While
                    dr.Close()
                    .Connection.Close()
                    Return vols
                End With
            End If
        Catch ex As Exception

        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Sends volid together with the three values, so volid must be set to the row to change. If
    ''' connect() fails, no Return runs and the Boolean result defaults to False.
    ''' </summary>
    Function editvol() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editvol"
                    .Parameters.AddWithValue("pvolid", volid)
                    .Parameters.AddWithValue("pvol1", vol1)
                    .Parameters.AddWithValue("pvol2", vol2)
                    .Parameters.AddWithValue("pamount", amount)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
    End Function


    ''' <summary>
    ''' Returns 1 after a delete and 0 (Nothing as an Integer) in every other case.
    ''' </summary>
    Function deletevol() As Integer
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletevol"
                    .Parameters.AddWithValue("pvolid", volid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return 1
                End With
            End If
        Catch dbx As MySqlException
            ' MySQL error 1451 means a foreign key still refers to this row; other MySqlException
            ' numbers are silently ignored.
            If dbx.Number = 1451 Then
                MsgBox("vol in use", MsgBoxStyle.Critical, "Cannot delete")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function

End Class
