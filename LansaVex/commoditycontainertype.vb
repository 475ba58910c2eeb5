' Holds one container-type record (id, name, code, type) and moves it to and from the MySQL
' containertypes table. Add, edit and delete call stored procedures with the instance's current
' property values, so those properties must be set first. The read methods run text queries and
' return an ArrayList of containertype objects, one built from each row, rather than instances of
' this class. Every database method runs only when connect() returns True, uses _cn, closes that
' connection in Finally, and shows exceptions in a message box instead of rethrowing them.
Imports MySql.Data.MySqlClient
Imports LansaVex.MainModule
Imports System.Globalization

<Serializable()> _
Public Class commoditycontainertype

#Region "Fields"
    ''' <summary>
    ''' These four fields back the public properties, and the constructor fills them with 0 or empty
    ''' strings when no argument is given.
    ''' </summary>
    Private _containertypeid As Integer
    Private _containertypename As String
    Private _containertypecode As String
    Private _containertype As String

#End Region

    Property containertypeid() As Integer
        Get
            Return _containertypeid
        End Get
        Set(ByVal pcontainertypeid As Integer)
            _containertypeid = pcontainertypeid
        End Set
    End Property
    ''' <summary>
    ''' Display text joining name and type with one space, e.g. name "Dry" and type "20FT" give "Dry
    ''' 20FT". With the constructor's empty defaults it is a single space.
    ''' </summary>
    ReadOnly Property container() As String
        Get
            Return _containertypename & " " & _containertype
        End Get
    End Property
    Property containertypename() As String
        Get
            Return _containertypename
        End Get
        Set(ByVal pcontainertypename As String)
            _containertypename = pcontainertypename
        End Set
    End Property

    Property containertypecode() As String
        Get
            Return _containertypecode
        End Get
        Set(ByVal pcontainertypecode As String)
            _containertypecode = pcontainertypecode
        End Set
    End Property

    Property containertype() As String
        Get
            Return _containertype
        End Get
        Set(ByVal pcontainertype As String)
            _containertype = pcontainertype
        End Set
    End Property

#Region "Constructor"

    ''' <summary>
    ''' All parameters are optional, so New() gives an empty record with id 0, which add can use
    ''' because it does not send the id.
    ''' </summary>
    Public Sub New(Optional ByVal pcontainertypeid As Integer = 0, Optional ByVal pcontainertypename As String = "", Optional ByVal pcontainertypecode As String = "", Optional ByVal pcontainertype As String = "")
        _containertypeid = pcontainertypeid
        _containertypename = pcontainertypename
        _containertypecode = pcontainertypecode
        _containertype = pcontainertype
    End Sub

#End Region

    ''' <summary>
    ''' Sends the name unchanged but the type and code in upper case. Returns True only after the
    ''' procedure runs. It returns the Boolean default False if connect() fails. If an exception is
    ''' raised, for example ToUpper on a type or code set to Nothing, it shows the message and
    ''' returns False.
    ''' </summary>
    Public Function addcontainertype() As Boolean
        Dim cmd As New MySqlCommand
        Dim collection As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addcontainertype"
                    .Parameters.AddWithValue("pcontainertypename", containertypename)
                    .Parameters.AddWithValue("pcontainertype", containertype.ToUpper)
                    .Parameters.AddWithValue("pcontainertypecode", containertypecode.ToUpper)
                    .ExecuteNonQuery()
                End With
                addcontainertype = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            addcontainertype = False
        Finally
            ' The command uses _cn, so this closes the shared connection after each call, whether
            ' the call succeeded or failed.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    Public Function searchcontainertype(ByVal sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Dim query As String
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    Dim OrWord As String = ""
                    Dim StrAtt As String = ""
                    query = ""
                    Dim myAttribute() As String = {"containertypename"}
                    ' Blank or all-space input becomes one empty word, giving the pattern "%%",
                    ' which matches every row with a non-null name.
                    Dim myString() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim paramIndex As Integer = 0
                    For Each item In myString
                        query = query & OrWord
                        StrAtt = ""

                        ' Only one attribute is listed now. The StrAtt separator lets more columns
                        ' be ORed inside each word's parentheses.
                        For Each att In myAttribute
                            query = query & StrAtt & att & " like @p" & paramIndex
                            ' Search words go in as parameters rather than being pasted into the
                            ' SQL. Only the fixed column names and parameter placeholders are
                            ' built as text.
                            .Parameters.AddWithValue("@p" & paramIndex, "%" & item & "%")
                            paramIndex += 1
                            StrAtt = " or "
                        Next
                        OrWord = ") or ("
                    Next
                    query = "select * from containertypes where ((" & query & "))"
                    .CommandText = query
                    .CommandType = CommandType.Text
                    Dim rowslist As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Do While dr.Read
                        ' Null code and type columns become a single space before they go to the
                        ' constructor. Id and name are passed exactly as read.
                        Dim containertype As New containertype(dr("containertypeid"), dr("containertypename"), IIf(dr("containertypecode") Is DBNull.Value, " ", dr("containertypecode")), IIf(dr.Item("containertype") Is DBNull.Value, " ", dr("containertype")))
                        rowslist.Add(containertype)
                    Loop
                    dr.Close()
                    searchcontainertype = rowslist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Loads every row of containertypes with the same null handling as the search. Returns Nothing
    ''' if connect() fails or reading throws.
    ''' </summary>
    Public Function selectcontainertype() As ArrayList
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from containertypes"
                    dr = .ExecuteReader
                    Dim rowslist As New ArrayList
                    Do While dr.Read
                        Dim containertype As New containertype(dr("containertypeid"), dr("containertypename"), IIf(dr("containertypecode") Is DBNull.Value, " ", dr("containertypecode")), IIf(dr.Item("containertype") Is DBNull.Value, " ", dr("containertype")))
                        rowslist.Add(containertype)
                    Loop
                    dr.Close()
                    selectcontainertype = rowslist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Runs the same query and row mapping as selectcontainertype. Only the name of the local
    ''' variable differs.
    ''' </summary>
    Public Function selectcontainer() As ArrayList
        Dim dr As MySqlDataReader
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from containertypes"
                    dr = .ExecuteReader
                    Dim rowslist As New ArrayList
                    Do While dr.Read
                        Dim container As New containertype(dr("containertypeid"), dr("containertypename"), IIf(dr("containertypecode") Is DBNull.Value, " ", dr("containertypecode")), IIf(dr.Item("containertype") Is DBNull.Value, " ", dr("containertype")))
                        rowslist.Add(container)
                    Loop
                    dr.Close()
                    selectcontainer = rowslist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Updates the row whose id matches containertypeid, upper-casing type and code as add does.
    ''' Returns False after an exception, and also when connect() fails, because the function value
    ''' is still its default.
    ''' </summary>
    Public Function editcontainertype() As Boolean
        Dim cmd As New MySqlCommand

        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editcontainertype"
                    .Parameters.AddWithValue("pcontainertypeid", containertypeid)
                    .Parameters.AddWithValue("pcontainertypename", containertypename)
                    .Parameters.AddWithValue("pcontainertype", containertype.ToUpper)
                    .Parameters.AddWithValue("pcontainertypecode", containertypecode.ToUpper)

                    .ExecuteNonQuery()
                End With
                editcontainertype = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return editcontainertype
    End Function

    ''' <summary>
    ''' Returns an Integer rather than a Boolean: 1 after the procedure runs, and 0 after an
    ''' exception or when connect() fails. Only containertypeid is sent, so just that property needs
    ''' to be set.
    ''' </summary>
    Public Function deletecontainertype() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletecontainertype"
                    .Parameters.AddWithValue("pcontainertypeid", containertypeid)
                    .ExecuteNonQuery()
                End With
                deletecontainertype = 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            deletecontainertype = 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return deletecontainertype
    End Function

End Class
