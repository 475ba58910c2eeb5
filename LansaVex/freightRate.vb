' Stores, reads, updates and deletes freight rates in a MySQL database, with each object holding
' one rate and its id. All four database methods share the object's single MySqlCommand. Each
' first checks connect, then points the command at the shared _cn connection and runs a stored
' procedure or a query. The Finally blocks close that connection after every call, so each method
' depends on connect to reopen it next time.
Imports System.Data
Imports MySql.Data.MySqlClient
<Serializable()> Public Class freightRate
    Private _freightrateid As Integer
    ''' <summary>
    ''' The rate is kept as text. The freightrate property converts it to and from Decimal with
    ''' implicit conversions and CDec.
    ''' </summary>
    Private _freightrate As String
    ''' <summary>
    ''' This one command is reused by every database method, so its parameters must be reset before
    ''' each call.
    ''' </summary>
    Private _cm As New MySqlCommand

    Public Property freightrateid() As Integer
        Get
            Return _freightrateid
        End Get
        Set(ByVal Value As Integer)
            _freightrateid = Value
        End Set
    End Property
    Public Property freightrate() As Decimal
        Get
            Return CDec(_freightrate)
        End Get
        Set(ByVal Value As Decimal)
            _freightrate = Value
        End Set
    End Property
   

    ''' <summary>
    ''' With no arguments the object has id 0 and rate 0. selectfreightrate returns such an object
    ''' when the table has no rows.
    ''' </summary>
    Public Sub New(Optional ByVal pfreightrateid As Integer = 0, Optional ByVal pfreightrate As Decimal = 0D)
        _freightrateid = pfreightrateid
        _freightrate = pfreightrate
    End Sub
    Public Function addfreightrate() As Boolean

        Try

            ' If connect is false, no Return runs, and the function ends with Boolean's default
            ' value, False.
            If connect Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addfreightrate"
                    ' Without Clear, parameters left on the shared command by an earlier call,
                    ' such as pfreightrateid from editfreightrate, would be sent to this procedure
                    ' too.
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pfreightrate", freightrate)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally also runs after Return, so the connection, once set, is closed on every path.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function
    Public Function selectfreightrate() As freightRate
        Dim dr As MySqlDataReader
        Try
            If connect Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from freightrate"
                    dr = .ExecuteReader
                End With
                Dim x As New freightRate
                ' Each row replaces x, so only the last row is returned. For example, with three
                ' rows the third is kept.
                While (dr.Read)
                    x = New freightRate(dr("freightrateid"), dr("freightrate"))
                End While
                dr.Close()
                Return x
            End If
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        ' This is reached when connect is false or when an exception was caught and silently
        ' dropped.
        Return Nothing
    End Function
    Public Function editfreightrate() As Boolean
        Try
            If connect Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editfreightrate"

                    .Parameters.Clear()
                    .Parameters.AddWithValue("pfreightrateid", freightrateid)
                    .Parameters.AddWithValue("pfreightrate", freightrate)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            ' Unlike add and delete, a failure here is not shown to the user.
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    Public Function deletefreightrate() As Integer
        Try
            If connect Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletefreightrate"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pfreightrateid", freightrateid)
                    .ExecuteNonQuery()
                End With
                ' This method reports success as 1 and failure as 0, not as a Boolean.
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return 0
    End Function
    
End Class
