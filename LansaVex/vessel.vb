' Holds one vessel record and its shipping line, and maps it to MySQL. addvessel, editvessel and
' deletevessel send this instance's own properties to stored procedures. The search and select
' functions read rows back and build new vessel objects from them. Each database method calls
' connect(), points a new MySqlCommand at the _cn connection, runs it, and closes that connection
' in Finally. Callers set the properties, or load an instance through a select, before calling a
' write method. Errors come back as False, 0 or Nothing rather than as exceptions.
Imports MySql.Data.MySqlClient
Imports System.Globalization
''' <summary>
''' Marked serializable so an instance can be serialized whole, together with the shippingline
''' object it references.
''' </summary>
<Serializable()> Public Class vessel
    Private _vesselid As Integer
    Private _name As String
    ''' <summary>
    ''' Write methods read only shippinglineid from this object, and the select functions fill it
    ''' with as much of the shipping line as their query returns.
    ''' </summary>
    Private _shippingline As shippingline
    Private _CallSign As String
    Private _HomePort As String
    Private _VesselType As String
    Private _Owner As String
    Private _ISPSLevel As String
    Public Property vesselid As Integer
        Get
            Return _vesselid
        End Get
        Set(value As Integer)
            _vesselid = value
        End Set
    End Property

    Public Property shippingline As shippingline
        Get
            Return _shippingline
        End Get
        Set(value As shippingline)
            _shippingline = value
        End Set
    End Property


    Public Property name As String
        Get
            Return _name
        End Get
        Set(value As String)
            _name = value
        End Set
    End Property


    Public Property CallSign As String
        Get
            Return _CallSign
        End Get
        Set(value As String)
            _CallSign = value
        End Set
    End Property

    Public Property HomePort As String
        Get
            Return _HomePort
        End Get
        Set(value As String)
            _HomePort = value
        End Set
    End Property

    Public Property VesselType As String
        Get
            Return _VesselType
        End Get
        Set(value As String)
            _VesselType = value
        End Set
    End Property

    Public Property Owner As String
        Get
            Return _Owner
        End Get
        Set(value As String)
            _Owner = value
        End Set
    End Property

    Public Property ISPSLevel As String
        Get
            Return _ISPSLevel
        End Get
        Set(value As String)
            _ISPSLevel = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, so New vessel() gives id 0, empty strings and no shipping line,
    ''' and selectvessel() passes only the id and name. The first three values go straight to fields
    ''' and the rest go through properties, which here simply store them.
    ''' </summary>
    Public Sub New(Optional ByVal pvesselid As Integer = 0,
                   Optional pname As String = "",
                   Optional pshippingline As shippingline = Nothing,
                   Optional pCallSign As String = "",
                   Optional pHomePort As String = "",
                   Optional pVesselType As String = "",
                   Optional pOwner As String = "",
                   Optional pISPSLevel As String = "")

        _vesselid = pvesselid
        _name = pname
        _shippingline = pshippingline
        CallSign = pCallSign
        HomePort = pHomePort
        VesselType = pVesselType
        Owner = pOwner
        ISPSLevel = pISPSLevel
    End Sub

    ''' <summary>
    ''' Inserts through the addvessel stored procedure and does not send vesselid. Returns True once
    ''' the procedure runs, False after showing the error text when anything throws, and False when
    ''' connect() fails. shippingline must be set because its shippinglineid is read; if it is
    ''' Nothing the call throws and ends in the Catch.
    ''' </summary>
    Function addvessel() As Boolean
        Dim cm As New MySqlCommand
        Dim textinfo As TextInfo
        textinfo = New CultureInfo("en-US", False).TextInfo

        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addvessel"
                    ' The name is sent upper-cased, e.g. "Sea Star" is stored as "SEA STAR".
                    .Parameters.AddWithValue("pname", name.ToUpper)
                    .Parameters.AddWithValue("pshippinglineid", shippingline.shippinglineid)
                    .Parameters.AddWithValue("pCallSign", CallSign)
                    .Parameters.AddWithValue("pHomePort", HomePort)
                    .Parameters.AddWithValue("pVesselType", VesselType)
                    .Parameters.AddWithValue("pOwner", Owner)
                    .Parameters.AddWithValue("pISPSLevel", ISPSLevel)
                    .ExecuteNonQuery()
                    ' Returning inside Try still runs Finally, so the connection is closed before
                    ' the caller receives True.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' The check covers the case where connect() failed and the command was never given a
            ' connection.
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return False
    End Function


    ''' <summary>
    ''' Free-text search over vessel name, shipping-line name and shipping-line country, with
    ''' vessels joined to shippinglines on shippinglineid. Each space-separated word becomes one
    ''' LIKE parameter tested against all three columns, and a row matches when any word hits any
    ''' column. Returns vessels with fully loaded shipping lines. Returns Nothing, without a
    ''' message, when connect() fails or any step throws.
    ''' </summary>
    Function searchvessel(sql As String) As ArrayList
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    Dim DelimetedOperator As String = ""
                    Dim logicalOperator As String = ""
                    Dim appendSQL As String = ""
                    Dim columnTable_Name() As String = {"vesselname", "shippinglinename", "shippinglinecountry"}
                    Dim paramIndex As Integer = 0

                    ' Extra spaces are dropped, so only an empty input yields an empty word. Its
                    ' pattern "%%" matches every non-null value, so the search returns all vessels.
                    For Each parameter In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        ' Trace for "sea panama": the first word adds "vesselname like @p0 or
                        ' shippinglinename like @p0 or shippinglinecountry like @p0". The second
                        ' word first adds ") or (" and then the same three tests on @p1, whose
                        ' value is "%panama%".
                        appendSQL += DelimetedOperator
                        logicalOperator = ""
                        ' Words are bound as parameters, so quotes in the input cannot alter the
                        ' statement text, but a % or _ typed by the user still acts as a LIKE
                        ' wildcard.
                        .Parameters.AddWithValue("@p" & paramIndex, "%" + parameter + "%")
                        For Each field_name In columnTable_Name
                            appendSQL += logicalOperator
                            appendSQL += field_name + " like @p" & paramIndex
                            logicalOperator = " or "
                        Next
                        DelimetedOperator = ") or ("
                        paramIndex += 1
                    Next

                    ' The outer parentheses group the whole OR chain, so the join condition
                    ' applies to every word group and not only the first.
                    appendSQL = "select * from vessels v, shippinglines s where s.shippinglineid = v.shippinglineid and ((" + appendSQL + "))"
                    .CommandText = appendSQL
                    .CommandType = CommandType.Text
                    Dim list As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        ' A NULL email or postcode becomes a single space, and every other column
                        ' is passed to the constructors as read.
                        Dim obj As New vessel(dr("vesselid"), dr("vesselname"), New shippingline(dr("shippinglineid"), dr("shippinglinename"), dr("shippinglineaddress"), dr("shippinglinecity"), IIf(dr("shippinglineemail") Is DBNull.Value, " ", dr("shippinglineemail")), dr("shippinglinephone"), IIf(dr("shippinglinepostcode") Is DBNull.Value, " ", dr("shippinglinepostcode")), dr("shippinglinecarriercode"), dr("shippinglinecountry")),
                                              dr("CallSign"), dr("HomePort"), dr("VesselType"), dr("Owner"), dr("ISPSLevel"))
                        list.Add(obj)
                    End While
                    ' The reader is closed before returning because the connection cannot run
                    ' another command while a reader is open on it; Finally then closes the
                    ' connection.
                    dr.Close()

                    Return list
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
    ''' Lists the vessels the selectvessel procedure returns for one shipping line id. Each shipping
    ''' line holds only its id and name, and its other seven values are empty strings. Shows the
    ''' error text and returns Nothing on an exception, and also returns Nothing when connect()
    ''' fails.
    ''' </summary>
    Function selectvessel(shiplineid As Integer) As ArrayList
        Dim dr As MySqlDataReader
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectvessel"
                    .Parameters.AddWithValue("pshipid", shiplineid)
                    dr = .ExecuteReader
                    Dim list As New ArrayList
                    While dr.Read
                        Dim obj As New vessel(dr("vesselid"), dr("vesselname"), New shippingline(dr("shippinglineid"), dr("shippinglinename"), "", "", "", "", "", "", ""),
                                              dr("CallSign"), dr("HomePort"), dr("VesselType"), dr("Owner"), dr("ISPSLevel"))
                        list.Add(obj)
                    End While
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
    ''' Looks up rows by this instance's vesselid, so set vesselid first. Returns a list of whatever
    ''' rows the procedure yields, with shipping lines filled to id and name only. Errors are shown
    ''' and give Nothing.
    ''' </summary>
    Function selectvesselByID() As ArrayList
        Dim dr As MySqlDataReader
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectvesselByID"
                    .Parameters.AddWithValue("pvesselID", vesselid)
                    dr = .ExecuteReader
                    Dim list As New ArrayList
                    While dr.Read
                        Dim obj As New vessel(dr("vesselid"), dr("vesselname"), New shippingline(dr("shippinglineid"), dr("shippinglineName"), "", "", "", "", "", "", ""),
                                              dr("CallSign"), dr("HomePort"), dr("VesselType"), dr("Owner"), dr("ISPSLevel"))
                        list.Add(obj)
                    End While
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
    ''' Overload without arguments: each vessel gets only its id and name, with empty strings
    ''' elsewhere and no shipping line. Errors are swallowed and give Nothing, so callers check for
    ''' Nothing before using the list.
    ''' </summary>
    Function selectvessel() As ArrayList
        Dim dr As MySqlDataReader
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectvessels"
                    dr = .ExecuteReader
                    Dim list As New ArrayList
                    While dr.Read
                        Dim obj As New vessel(dr("vesselid"), dr("vesselname"))
                        list.Add(obj)
                    End While
                    dr.Close()

                    Return list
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
    ''' Updates the row keyed by vesselid with every current property value, so set all fields
    ''' before calling. The name is sent as held, with no case change. Returns True on success.
    ''' Returns False, with no message, on an exception or a failed connect(); a Nothing
    ''' shippingline is one such exception.
    ''' </summary>
    Function editvessel() As Boolean
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editvessel"
                    .Parameters.AddWithValue("pvesselid", vesselid)
                    .Parameters.AddWithValue("pname", name)
                    .Parameters.AddWithValue("pshippinglineid", shippingline.shippinglineid)
                    .Parameters.AddWithValue("pCallSign", CallSign)
                    .Parameters.AddWithValue("pHomePort", HomePort)
                    .Parameters.AddWithValue("pVesselType", VesselType)
                    .Parameters.AddWithValue("pOwner", Owner)
                    .Parameters.AddWithValue("pISPSLevel", ISPSLevel)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return False

    End Function

    ''' <summary>
    ''' Deletes by vesselid and returns 1 once the procedure runs, or 0 after showing the error in
    ''' an exclamation box or when connect() fails. The affected-row count from ExecuteNonQuery is
    ''' not read, so an id that matches no row still gives 1.
    ''' </summary>
    Function deletevessel() As Integer
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletevessel"
                    .Parameters.AddWithValue("pvesselid", vesselid)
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

End Class
