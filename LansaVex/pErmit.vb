' Stores permits, each tied to a shipping agent held as MDA, in MySQL and reads them back. A
' permit carries an id, a name, the agent, details and the user. addpermit and editpermit pass
' these to stored procedures, while the search, list and delete calls build SQL text. Each call
' creates its own command, binds it to _cn once connect() returns True, and in Finally closes the
' connection and disposes the command. Errors show a message box, and the caller gets False, 0 or
' Nothing.
Imports MySql.Data.MySqlClient
Imports System.Globalization

<Serializable>
Public Class permit
    Private _permitid As Integer
    Private _name As String
    Private _MDA As shippingagent
    Private _permitDetails As String
    Private _user As User
    ''' <summary>
    ''' Details are stored as given and uppercased only when read. A Nothing value raises on read,
    ''' not on write.
    ''' </summary>
    Public Property PermitDetails As String
        Get
            Return _permitDetails.ToUpper
        End Get
        Set(value As String)
            _permitDetails = value
        End Set
    End Property
    Public Property permitid As Integer
        Get
            Return _permitid
        End Get
        Set(ByVal value As Integer)
            _permitid = value
        End Set
    End Property
    Public Property MDA As shippingagent
        Get
            Return _MDA
        End Get
        Set(ByVal value As shippingagent)
            _MDA = value
        End Set
    End Property
    ''' <summary>
    ''' The name is uppercased both ways, so a destination or permit name read from the database
    ''' comes back upper case.
    ''' </summary>
    Public Property PermitName As String
        Get
            Return _name.ToUpper
        End Get
        Set(ByVal value As String)
            _name = value.ToUpper
        End Set
    End Property
    Public Property User As User
        Get
            Return _user
        End Get
        Set(value As User)
            _user = value
        End Set
    End Property
    ''' <summary>
    ''' User defaults to Nothing, and none of the select methods set it. A permit read back must
    ''' have User assigned before addpermit or editpermit, or Me.User.userid raises and the call
    ''' returns False.
    ''' </summary>
    Public Sub New(Optional ByVal ppermitid As Integer = 0, Optional ByVal pname As String = "", Optional ByVal pMDA As shippingagent = Nothing, Optional ByVal pPermitDetails As String = "", Optional ByVal pUser As User = Nothing)
        permitid = ppermitid
        PermitName = pname
        MDA = pMDA
        PermitDetails = pPermitDetails
        Me.User = pUser
    End Sub
    ''' <summary>
    ''' Needs MDA and User set, because their ids are read. Details are sent uppercased through the
    ''' property.
    ''' </summary>
    Public Function addpermit() As Boolean
        Dim _cm As New MySqlCommand
        Dim tinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "addpermit"

                    .Parameters.AddWithValue("ppermitname", Me.PermitName)
                    .Parameters.AddWithValue("ppermitdetails", Me.PermitDetails)
                    .Parameters.AddWithValue("pMDAID", Me.MDA.shippingagentid)
                    .Parameters.AddWithValue("pUserID", Me.User.userid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return False
    End Function
    Public Function searchpermit(ByVal sql As String) As ArrayList
        Dim _cm As New MySqlCommand
        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    Dim and1 As String = ""
                    Dim _or As String = ""
                    Dim sqlText As String = ""
                    Dim pno As Integer = 0
                    Dim sear As String() = {"name"}
                    Dim s As String() = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    For Each word In s

                        sqlText = sqlText & and1
                        _or = ""
                        For Each field In sear
                            sqlText = sqlText & _or
                            sqlText = sqlText & field & " like @w" & pno
                            .Parameters.AddWithValue("@w" & pno, "%" & word & "%")
                            pno += 1
                            _or = " or "
                        Next
                        and1 = ") or ("
                    Next
                    sqlText = "select * from permits where ((" & sqlText & "))"
                    .CommandText = sqlText
                    .CommandType = CommandType.Text
                    Dim searchedp As New ArrayList
                    Dim dbreader As MySqlDataReader = .ExecuteReader
                    While dbreader.Read
                        Dim p As New permit(dbreader("permitid"), dbreader("name"))
                        searchedp.Add(p)
                    End While
                    dbreader.Close()
                    Return searchedp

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
    ''' <summary>
    ''' The inner join leaves out permits whose MDAID has no matching shipping agent. The agent is
    ''' built from its id and name only. A NULL PermitDetails fails the conversion, showing a
    ''' message and returning Nothing.
    ''' </summary>
    Public Function selectpermit() As ArrayList
        Dim _cm As New MySqlCommand
        Try

            If connect() Then
                With _cm
                    Dim dbreader As MySqlDataReader
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from mdapermits pm inner join shippingagents sa on (pm.MDAID = sa.shippingagentid)"
                    dbreader = .ExecuteReader
                    Dim ports As New ArrayList

                    While dbreader.Read
                        Dim Port As New permit(dbreader("permitid"), dbreader("permitname"), New shippingagent(dbreader("shippingagentID"), dbreader("ShippingAgentName")), dbreader("PermitDetails"))
                        ports.Add(Port)
                    End While
                    dbreader.Close()
                    Return ports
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
    ''' <summary>
    ''' Same join, limited to one agent. The Integer id is written into the SQL text, and an id with
    ''' no permits gives an empty list.
    ''' </summary>
    Public Function selectpermit(ByVal agentID As Integer) As ArrayList
        Dim _cm As New MySqlCommand
        Try

            If connect() Then
                With _cm
                    Dim dbreader As MySqlDataReader
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from mdapermits pm inner join shippingagents sa on (pm.MDAID = sa.shippingagentid) where shippingagentid = " & agentID
                    dbreader = .ExecuteReader
                    Dim ports As New ArrayList

                    While dbreader.Read
                        Dim Port As New permit(dbreader("permitid"), dbreader("permitname"), New shippingagent(dbreader("shippingagentID"), dbreader("ShippingAgentName")), dbreader("PermitDetails"))
                        ports.Add(Port)
                    End While
                    dbreader.Close()
                    Return ports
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
    ''' <summary>
    ''' Reuses the permit shape for transport destinations. permitid holds transportdestinationID,
    ''' and PermitName holds the destination name uppercased. MDA, details and user keep their
    ''' defaults.
    ''' </summary>
    Public Function selectDestinationpermit() As ArrayList
        Dim _cm As New MySqlCommand
        Try

            If connect() Then
                With _cm
                    Dim dbreader As MySqlDataReader
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from transportdestination"
                    dbreader = .ExecuteReader
                    Dim ports As New ArrayList

                    While dbreader.Read
                        Dim Port As New permit(dbreader("transportdestinationID"), dbreader("transportdestination"))
                        ports.Add(Port)
                    End While
                    dbreader.Close()
                    Return ports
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
    ''' <summary>
    ''' Sends every field, so MDA and User must be set, or the call shows a message and returns
    ''' False. True means the procedure ran, not that a row matched.
    ''' </summary>
    Public Function editpermit() As Boolean

        Dim _cm As New MySqlCommand
        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "editpermit"
                    .Parameters.AddWithValue("ppermitid", Me.permitid)
                    .Parameters.AddWithValue("ppermitname", Me.PermitName)
                    .Parameters.AddWithValue("pMDAID", Me.MDA.shippingagentid)
                    .Parameters.AddWithValue("ppermitdetails", Me.PermitDetails)
                    .Parameters.AddWithValue("pUserID", Me.User.userid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Deletes by permitid with plain SQL text. It returns 1 even when no row had that id, and 0 on
    ''' an error or when connect() fails.
    ''' </summary>
    Public Function deletepermit() As Integer
        Dim _cm As New MySqlCommand
        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text

                    .CommandText = "delete from mdapermits where permitid = " & Me.permitid

                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return 0
    End Function

End Class
