' Records which warehouse an ocean master shipment was unstuffed in, and adds, changes, removes
' and reads those records in a MySQL database. Each instance holds an id, a warehouse name and a
' linked OceanMaster. Add, edit and delete send this instance's warehouse and the master's
' oceanmasterid to stored procedures. The two lookups take a master id, run parameterized selects
' and build new instances from the rows. Every database method works only when connect() returns
' True, uses the shared _cn connection, shows any caught exception in a message box instead of
' rethrowing it, and closes the connection in its Finally block.
Imports MySql.Data.MySqlClient
Public Class unstuffedinwarehouse
    Private _unstuffid As Integer
    Private _master As OceanMaster
    Private _warehouse As String

    ''' <summary>
    ''' Stored as Integer but exposed as String, so Visual Basic converts on each get and set: "12"
    ''' becomes 12, while a non-numeric string raises a cast error.
    ''' </summary>
    Public Property unstuffid As String
        Get
            Return _unstuffid
        End Get
        Set(ByVal value As String)
            _unstuffid = value
        End Set
    End Property

    Public Property mastertrack As OceanMaster
        Get
            Return _master
        End Get
        Set(ByVal value As OceanMaster)
            _master = value
        End Set
    End Property

    Public Property warehouse As String
        Get
            Return _warehouse
        End Get
        Set(ByVal value As String)
            _warehouse = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, so New() gives id 0, an empty warehouse and no master. The
    ''' lookups below pass Nothing for the master.
    ''' </summary>
    Sub New(Optional ByVal punstuffid As Integer = 0, Optional ByVal pwarehouse As String = "", Optional pmastertrack As OceanMaster = Nothing)
        _unstuffid = punstuffid
        _master = pmastertrack
        _warehouse = pwarehouse

    End Sub

    ''' <summary>
    ''' Returns True only after the stored procedure runs without error. It returns False when
    ''' connect() fails or an exception is caught.
    ''' </summary>
    Function addunstuffwarehouse() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then

                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addunstuffedinwarehouse"
                    .Parameters.AddWithValue("pwarehouse", warehouse)
                    ' mastertrack must be set first. If it is Nothing, reading oceanmasterid
                    ' throws, the Catch shows the message, and the method returns False.
                    .Parameters.AddWithValue("pmasterid", mastertrack.oceanmasterid)
                    .ExecuteNonQuery()

                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Finally runs even after a Return inside Try, so the connection is closed on every
            ' path. The Nothing check covers the case where connect() failed and no connection was
            ' assigned.
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()

        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns one instance per matching row, each with an id and a warehouse but no master. It
    ''' returns an empty list when no rows match, and Nothing when connect() fails or an error
    ''' occurs.
    ''' </summary>
    Function selectunstuff(ByVal masterid As Integer) As ArrayList
        Dim cm As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then

                With cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select unstuffid, warehouse from unstuffwarehouse where oceanmasterid = @masterid"
                    .Parameters.AddWithValue("@masterid", masterid)
                    dr = .ExecuteReader
                    Dim list As New ArrayList
                    Do While dr.Read
                        ' Reader values come back as Object and are converted implicitly to the
                        ' constructor's Integer and String parameters.
                        Dim track As New unstuffedinwarehouse(dr("unstuffid"), dr("warehouse"), Nothing)
                        list.Add(track)
                    Loop
                    dr.Close()
                    Return list
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()

        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Sends the same two parameters as the add method, but to a different procedure. Like add, it
    ''' needs mastertrack to be set.
    ''' </summary>
    Function editunstuffedinwarehouse() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then

                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editunstuffedinwarehouse"
                    .Parameters.AddWithValue("pwarehouse", warehouse)
                    .Parameters.AddWithValue("pmasterid", mastertrack.oceanmasterid)
                    .ExecuteNonQuery()
                    Return True
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()

        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns 1 on success and 0 on failure. Only the master id is sent, so the warehouse value
    ''' plays no part in the delete.
    ''' </summary>
    Function deleteunstuff() As Integer
        Dim cm As New MySqlCommand
        Try
            If connect() Then

                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteunstuff"
                    .Parameters.AddWithValue("pmasterid", mastertrack.oceanmasterid)
                    .ExecuteNonQuery()
                    Return 1
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()

        End Try
        Return 0
    End Function
    Function trackwarehouse(ByVal pmasterid As Integer) As unstuffedinwarehouse
        Dim cm As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then

                With cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from unstuffedinwarehouse where oceanmasterid = @pmasterid"
                    .Parameters.AddWithValue("@pmasterid", pmasterid)
                    dr = .ExecuteReader
                    ' The Return inside the loop exits on the first row. Only the first match is
                    ' returned, with its id left at 0, and the result is Nothing when no row
                    ' matches.
                    While dr.Read()
                        Dim track As New unstuffedinwarehouse(0, dr.Item("warehouse"), Nothing)

                        Return track
                    End While
                    dr.Close()
                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function

End Class
