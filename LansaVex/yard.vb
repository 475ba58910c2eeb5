''' <summary>
''' Holds one yard record and moves it to and from a MySQL database through the connection _cn, once
''' connect() returns True. The add, edit and delete calls send the object's current property values
''' as stored-procedure parameters, so callers set yardid, name, ShippingAgent and ShipYard before
''' calling them. The search and select calls build a new yard, each with a new shippingagent, for
''' every row and return them in an ArrayList. Each database method closes the connection and
''' disposes its command in Finally, even after an early Return.
''' </summary>
<System.Serializable()>
Public Class yard
    Private _yardid As Integer
    Private _name As String
    Private _shippingagent As shippingagent
    Private _yardCode As String
    Private _shipyard As Boolean

    Public Property ShipYard As Boolean
        Get
            Return _shipyard
        End Get

        Set(value As Boolean)
            _shipyard = value
        End Set

    End Property

    Public Property yardid As Integer

        Get
            Return _yardid
        End Get
        Set(ByVal value As Integer)
            _yardid = value
        End Set
    End Property

    Public Property ShippingAgent As shippingagent

        Get
            Return _shippingagent
        End Get
        Set(ByVal value As shippingagent)
            _shippingagent = value
        End Set
    End Property

    ''' <summary>
    ''' The value is upper-cased both on set and on read, because the constructor writes _name
    ''' directly. For example, New yard(pname:="East") stores "East", yet name returns "EAST".
    ''' </summary>
    Public Property name As String

        Get
            Return _name.ToUpper
        End Get
        Set(ByVal value As String)
            _name = value.ToUpper
        End Set
    End Property

    Public Property yardCode As String

        Get
            Return _yardCode
        End Get
        Set(ByVal value As String)
            _yardCode = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, so New yard() gives id 0, empty name and code, no agent and
    ''' ShipYard False.
    ''' </summary>
    Public Sub New(Optional ByVal pyardid As Integer = 0, Optional ByVal pname As String = "", Optional ByVal pshippingAgent As shippingagent = Nothing, Optional ByVal pyardCode As String = "", Optional ByVal pShipyard As Boolean = False)
        _yardid = pyardid
        _name = pname
        ShippingAgent = pshippingAgent
        _yardCode = pyardCode
        ShipYard = pShipyard
    End Sub
    Public Function addyard() As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim inf As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addyard"
                    .Parameters.AddWithValue("pName", name)
                    ' ShippingAgent must be set. A Nothing agent throws here, and the Catch shows
                    ' the message and returns False.
                    .Parameters.AddWithValue("pShippingagentID", ShippingAgent.shippingagentid)
                    .Parameters.AddWithValue("pShipyard", ShipYard)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch et As Exception
            MsgBox(et.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' The sql argument holds plain search words, not SQL text. Each word becomes a bound
    ''' parameter.
    ''' </summary>
    Public Function searchyard(ByVal sql As String) As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If LansaVex.connect() Then
                With cmd
                    .Connection = _cn
                    Dim li As String = ""
                    Dim ol As String = ""
                    Dim wh As String = ""
                    ' Every word is tested against both of these columns.
                    Dim sqItm() As String = New String() {"yardname", "shippingagentName"}
                    Dim pn As Integer = 0


                    ' Empty words from repeated spaces are dropped. Only an empty search gives an
                    ' empty word, whose pattern "%%" matches every row.
                    Dim sts() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    For Each st As String In sts
                        wh &= li
                        ol = ""
                        For Each itm As String In sqItm
                            wh &= ol & itm & " like @p" & pn
                            ol = " or "
                        Next
                        ' One parameter per word is shared by both column tests. The % on each
                        ' side makes it a substring match.
                        .Parameters.AddWithValue("@p" & pn, "%" & st & "%")
                        pn += 1
                        li = ") or ("
                    Next

                    ' The LEFT JOIN keeps yards that have no matching agent, and IFNULL labels
                    ' them 'COMPANY YARD'. Output is capped at 1000 rows.
                    wh = "SELECT yardID,IFNULL(shippingagentname,'COMPANY YARD') shippingagentname,yardname,cm.shippingagentID FROM companyyards cm LEFT JOIN shippingagents sl ON (cm.shippingagentID = sl.shippingagentid) where ((" & wh & "))" & " limit 1000"

                    .CommandText = wh
                    .CommandType = CommandType.Text
                    Dim lii As New ArrayList
                    Dim dr As MySql.Data.MySqlClient.MySqlDataReader
                    dr = .ExecuteReader
                    Do While dr.Read
                        ' Only id, name and agent are read from each row, so results keep the
                        ' default empty yardCode and ShipYard False.
                        Dim x As New yard(dr.Item("yardid"), dr.Item("yardname"), New shippingagent(dr.Item("shippingagentID"), dr.Item("shippingagentName")))
                        lii.Add(x)
                    Loop
                    dr.Close()
                    .Connection.Close()
                    Return lii
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached when connect() fails or when the empty Catch swallows an error. Callers must
        ' test for Nothing, not only for an empty list.
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends the current yardid to the stored procedure and maps each returned row the same way the
    ''' search does.
    ''' </summary>
    Public Function selectyard() As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim dr As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectyard"
                    .Parameters.AddWithValue("pYardID", yardid)
                    dr = .ExecuteReader
                    Dim lid As New ArrayList
                    Do While dr.Read
                        ' A NULL yardname is replaced with the placeholder text instead of failing
                        ' the conversion.
                        Dim x As New yard(dr.Item("yardid"), IIf(dr.Item("yardname") Is DBNull.Value, "No yard in database ", dr.Item("yardname")), New shippingagent(dr.Item("shippingagentid"), dr.Item("shippingagentName")))
                        lid.Add(x)
                    Loop
                    dr.Close()
                    .Connection.Close()
                    Return lid
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Takes no parameters and uses the same row mapping and NULL-name placeholder as selectyard.
    ''' </summary>
    Public Function selectShipyard() As ArrayList
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim dr As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectShipYard"
                    dr = .ExecuteReader
                    Dim lid As New ArrayList
                    Do While dr.Read
                        Dim x As New yard(dr.Item("yardid"), IIf(dr.Item("yardname") Is DBNull.Value, "No yard in database ", dr.Item("yardname")), New shippingagent(dr.Item("shippingagentid"), dr.Item("shippingagentName")))
                        lid.Add(x)
                    Loop
                    dr.Close()
                    .Connection.Close()
                    Return lid
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' The row is identified by yardid, and name, ShipYard and the agent id are overwritten. Unlike
    ''' addyard, an error returns False without showing a message.
    ''' </summary>
    Public Function edityard() As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If LansaVex.connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edityard"
                    .Parameters.AddWithValue("pyardid", yardid)
                    .Parameters.AddWithValue("pName", name)
                    .Parameters.AddWithValue("pShipyard", ShipYard)
                    .Parameters.AddWithValue("pShippingagentID", ShippingAgent.shippingagentid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function
    ''' <summary>
    ''' Returns 1 on success. It returns 0 when connect() fails, after a MySqlException (which falls
    ''' through to the final Return 0), and after any other exception, because Return False converts
    ''' to 0.
    ''' </summary>
    Public Function deleteyard() As Integer
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteyard"
                    .Parameters.AddWithValue("pyardid", yardid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return 1
                End With
            End If
        Catch mx As MySql.Data.MySqlClient.MySqlException
            ' MySQL error 1451 is a foreign key refusal, meaning other rows still reference this
            ' yard. Other database errors show their message.
            If mx.Number = 1451 Then MsgBox("yard in use", vbCritical + vbOKOnly, "Cannot delete") Else MsgBox(mx.Message, vbExclamation + vbOKOnly, "")
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation + vbOKOnly, "")
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function


End Class
