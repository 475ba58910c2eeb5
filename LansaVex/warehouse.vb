' Holds a warehouse record with its supervising employee and maps it to MySQL. It also has helpers
' that write and read two lookup tables, warehousenumbers and waivershippinglines. Most methods
' reuse the instance's _cm command and close the _cn connection in Finally, and _cm itself is
' never disposed. The two lookup readers build their own local command instead. Lookup rows also
' come back as warehouse objects, with the value held in name. Name, address and city are
' upper-cased by their properties, so they are sent and returned in capitals.
Imports MySql.Data.MySqlClient
Imports System.Globalization
Public Class warehouse
    Private _warehouseid As Integer
    Private _name As String
    Private _Address As String
    Private _City As String
    ''' <summary>
    ''' Write methods read only employeeid from this object, so it must be set before adding or
    ''' editing.
    ''' </summary>
    Private _Supervisor As employee
    ''' <summary>
    ''' One command object serves the write methods and the search on this instance. Parameters
    ''' added by one call stay on it until a later call that adds parameters clears them first.
    ''' </summary>
    Private _cm As New MySqlCommand

    ''' <summary>
    ''' The name goes straight to the field, but the getter upper-cases it on every read, so it
    ''' still comes out in capitals. Address and City go through their setters and are upper-cased
    ''' at once. Passing Nothing for address or city throws here because ToUpper is called on it,
    ''' and a Nothing name throws on its first read; the "" defaults avoid both.
    ''' </summary>
    Public Sub New(Optional ByVal pwarehouseid As Integer = 0,
               Optional ByVal pname As String = "",
               Optional pAddress As String = "",
               Optional pCity As String = "",
               Optional pSupervisor As employee = Nothing)

        _warehouseid = pwarehouseid
        _name = pname
        Address = pAddress
        City = pCity
        Supervisor = pSupervisor

    End Sub


    Public Property warehouseid As Integer
        Get
            Return _warehouseid
        End Get
        Set(value As Integer)
            _warehouseid = value
        End Set
    End Property

    ''' <summary>
    ''' Upper-cased on both set and get, e.g. "north yard" is held and returned as "NORTH YARD".
    ''' </summary>
    Public Property name As String
        Get
            Return _name.ToUpper
        End Get
        Set(value As String)
            _name = value.ToUpper
        End Set
    End Property

    Public Property Address As String
        Get
            Return _Address.ToUpper
        End Get
        Set(value As String)
            _Address = value.ToUpper
        End Set
    End Property

    Public Property City As String
        Get
            Return _City.ToUpper
        End Get
        Set(value As String)
            _City = value.ToUpper
        End Set
    End Property

    Public Property Supervisor As employee
        Get
            Return _Supervisor
        End Get
        Set(value As employee)
            _Supervisor = value
        End Set
    End Property


    ''' <summary>
    ''' Inserts via the addwarehouse procedure with the name, address, city and the supervisor's
    ''' employeeid, and does not send warehouseid. Returns True when the procedure runs, and False
    ''' after showing the error, for instance when Supervisor is Nothing. Also returns False when
    ''' connect() fails.
    ''' </summary>
    Function addwarehouse() As Boolean
        Dim ti As TextInfo
        ti = New CultureInfo("en-US", False).TextInfo

        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addwarehouse"
                    ' For example, after searchwarehouse leaves @p0 and @p1 on _cm, this call
                    ' starts again with only its own four parameters.
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pname", name)
                    .Parameters.AddWithValue("pAddress", Address)
                    .Parameters.AddWithValue("pCity", City)
                    .Parameters.AddWithValue("pSupervisorID", Supervisor.employeeid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Only the connection is closed, so _cm stays available for the next call on this
            ' instance.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function


    Function searchwarehouse(sql As String) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    Dim DelimetedOperator As String = ""
                    Dim logicalOperator As String = ""
                    Dim appendSQL As String = ""
                    Dim columnTable_Name() As String = {"warehousename"}
                    Dim paramIndex As Integer = 0
                    .Parameters.Clear()

                    For Each parameter In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        appendSQL += DelimetedOperator
                        logicalOperator = ""
                        .Parameters.AddWithValue("@p" & paramIndex, "%" + parameter + "%")
                        For Each field_name In columnTable_Name
                            appendSQL += logicalOperator
                            appendSQL += field_name + " like @p" & paramIndex
                            logicalOperator = " or "
                        Next
                        DelimetedOperator = ") or ("
                        paramIndex += 1
                    Next

                    appendSQL = "select * from warehouses where ((" + appendSQL + "))"

                    .CommandText = appendSQL
                    ' The type is set to Text explicitly because an earlier call on the shared _cm
                    ' may have left it as StoredProcedure.
                    .CommandType = CommandType.Text
                    Dim list As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        Dim obj As New warehouse(dr("warehouseid"), dr("warehousename"), "", "", Nothing)
                        list.Add(obj)
                    End While
                    dr.Close()

                    Return list
                End With
            End If

        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists the rows returned by the selectwarehouses procedure. Each supervisor is built from
    ''' employeeid, employeename, employeeLastname and employeeMiddleName, and its other constructor
    ''' values are empty or Nothing. Returns Nothing silently on an exception or a failed connect().
    ''' </summary>
    Function selectwarehouse() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectwarehouses"
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim list As New ArrayList
                    While dr.Read
                        Dim obj As New warehouse(dr("warehouseid"), dr("warehousename"), dr("warehouseAddress"), dr("warehouseCity"), New employee(dr("employeeid"), dr("employeename"), "", "", "", "", "", Nothing, Nothing, "", dr("employeeLastname"), dr("employeeMiddleName")))
                        list.Add(obj)
                    End While
                    dr.Close()

                    Return list
                End With
            End If

        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Updates the row keyed by warehouseid with the current name, address, city and supervisor id;
    ''' the text values are already upper-cased by their getters. Returns True on success, and False
    ''' after showing the error, for instance when Supervisor is Nothing, or when connect() fails.
    ''' </summary>
    Function editwarehouse() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editwarehouse"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pwarehouseid", warehouseid)
                    .Parameters.AddWithValue("pname", name)
                    .Parameters.AddWithValue("pAddress", Address)
                    .Parameters.AddWithValue("pCity", City)
                    .Parameters.AddWithValue("pSupervisorID", Supervisor.employeeid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Deletes by warehouseid and sends no other field. Returns 1 once the procedure runs, and 0
    ''' after showing the error in an exclamation box or when connect() fails.
    ''' </summary>
    Function deletewarehouse() As Integer
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletewarehouse"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pwarehouseid", warehouseid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return 0
    End Function

    ''' <summary>
    ''' Sends only the numb argument to addwarehouseNumber and ignores this instance's fields.
    ''' Returns True on success and False after showing the error or on a failed connect().
    ''' </summary>
    Public Function addwarehouseNumber(numb As String) As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addwarehouseNumber"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pnumber", numb)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()

        End Try
        Return False
    End Function

    ''' <summary>
    ''' Reads warehousenumbers with a local command and wraps each warehousenumber in a warehouse
    ''' whose name holds it, so callers read it upper-cased through name. Passing Nothing as the id
    ''' gives the Integer default 0. Returns Nothing without a message on error.
    ''' </summary>
    Public Function selectwarehousenumber() As ArrayList
        Dim dr As MySqlDataReader
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from warehousenumbers"
                    dr = .ExecuteReader
                    Dim list As New ArrayList
                    While dr.Read
                        Dim obj As New warehouse(Nothing, dr("warehousenumber"), "", "", Nothing)
                        list.Add(obj)
                    End While
                    dr.Close()
                    Return list
                End With
            End If

        Catch ex As Exception
            Return Nothing

        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Sends only the Shipline argument to addWaiverShippingline and ignores this instance's
    ''' fields. Returns True on success and False after showing the error or on a failed connect().
    ''' </summary>
    Public Function addWaiverShipline(Shipline As String) As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addWaiverShippingline"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pShipline", Shipline)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()

        End Try
        Return False
    End Function

    ''' <summary>
    ''' Reads waivershippinglines the same way as selectwarehousenumber: each shippinglinename
    ''' becomes the name of a warehouse with id 0 and comes back upper-cased. Returns Nothing, with
    ''' no message, on error.
    ''' </summary>
    Function selectWaiverShippingLines() As ArrayList
        Dim dr As MySqlDataReader
        Dim cm As New MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from waivershippinglines"
                    dr = .ExecuteReader
                    Dim list As New ArrayList
                    While dr.Read
                        Dim obj As New warehouse(Nothing, dr("shippinglinename"), "", "", Nothing)
                        list.Add(obj)
                    End While
                    dr.Close()
                    Return list
                End With
            End If

        Catch ex As Exception
            Return Nothing

        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
        End Try
        Return Nothing
    End Function

End Class
