' Maps rows of the itemcategories table to itemcategory objects, each holding an id and a name
' that reads back in upper case. Instances send their current values to the additemcategory,
' edititemcategory and deleteitemcategory stored procedures. searchitemcategory and
' selectitemcategory build new instances from the itemcategoryid and itemcategoryname columns.
' Every database method runs on _cn after connect() returns True, shows exception text in a
' message box and reports failure as False, 0 or Nothing.
Imports MySql.Data.MySqlClient
Imports System.Globalization
<Serializable()> _
Public Class itemcategory
    Private _itemcategoryid As Integer
    Public Property itemcategoryid() As Integer
        Get
            Return _itemcategoryid
        End Get
        Set(ByVal c As Integer)
            _itemcategoryid = c
        End Set
    End Property
    ''' <summary>
    ''' _name can hold mixed case when it is set through the constructor, because the getter
    ''' uppercases on each read. New itemcategory(3, "tools").name gives "TOOLS". A Nothing value
    ''' makes both the getter and the setter throw.
    ''' </summary>
    Private _name As String


    Public Property name() As String
        Get
            Return _name.ToUpper
        End Get
        Set(ByVal c As String)
            _name = c.ToUpper
        End Set
    End Property


    ''' <summary>
    ''' Stores pname as given, since uppercasing happens only in the name property.
    ''' </summary>
    Public Sub New(Optional ByVal pitemcategoryid As Integer = 0, Optional ByVal pname As String = "")
        _itemcategoryid = pitemcategoryid
        _name = pname
    End Sub

    ''' <summary>
    ''' Sends the uppercased name through the getter and does not send or change the id. It returns
    ''' False after a message on error and False with no message when connect() returns False.
    ''' </summary>
    Public Function additemcategory() As Boolean


        Dim cn As New MySqlCommand
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "additemcategory"
                    .Parameters.AddWithValue("pname", name)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cn.Connection IsNot Nothing Then cn.Connection.Close()
            cn.Dispose()
        End Try
        Return False

    End Function

    Public Function searchitemcategory(ByVal sql As String) As ArrayList
        Dim cn As New MySqlCommand
        Try
            If connect() Then
                With cn
                    .Connection = _cn
                    Dim or1 = ""
                    Dim sqlor As String = ""
                    Dim sqlAll As String = ""
                    Dim SearchFields() As String = {"itemcategoryname"}
                    '' Loop over the key words.
                    Dim WC As String
                    Dim SF As String
                    Dim WN As Integer = 0
                    ' A blank search adds a "%%" pattern that matches every non-null name.
                    ' Extra spaces are dropped.
                    For Each WC In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        sqlAll = sqlAll + or1
                        sqlor = ""
                        '' Loop over the search fields.
                        For Each SF In SearchFields
                            sqlAll = sqlAll + sqlor + SF + " like @w" + WN.ToString
                            sqlor = " or "
                        Next SF
                        .Parameters.AddWithValue("@w" + WN.ToString, "%" + WC + "%")
                        WN = WN + 1
                        or1 = ") or ("
                    Next WC
                    sqlAll = "select * from itemcategories where ((" + sqlAll + "))"
                    .CommandText = sqlAll
                    .CommandType = CommandType.Text

                    Dim itemcategory As itemcategory
                    Dim arrList As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        itemcategory = New itemcategory(CInt(dr("itemcategoryid")), CStr(dr("itemcategoryname")))
                        arrList.Add(itemcategory)
                    End While
                    dr.Close()
                    Return arrList
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            If cn.Connection IsNot Nothing Then cn.Connection.Close()
            cn.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns all categories sorted by itemcategoryname ascending. On error it returns Nothing
    ''' after a message.
    ''' </summary>
    Public Function selectitemcategory() As ArrayList
        Dim cn As New MySqlCommand
        Try
            If connect() Then
                With cn
                    .Connection = _cn

                    .CommandType = CommandType.Text
                    .CommandText = "select * from itemcategories order by itemcategoryname asc"
                    Dim dr As MySqlDataReader = .ExecuteReader()
                    Dim itemcategory As itemcategory
                    Dim arrList As New ArrayList

                    While dr.Read
                        itemcategory = New itemcategory(CInt(dr("itemcategoryid")), CStr(dr("itemcategoryname")))
                        arrList.Add(itemcategory)
                    End While
                    dr.Close()
                    Return arrList
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cn.Connection IsNot Nothing Then cn.Connection.Close()
        End Try
        Return Nothing


    End Function
    ''' <summary>
    ''' Updates the row with the current id and sends the uppercased name. It returns False on error
    ''' after a message, and also when connect() returns False.
    ''' </summary>
    Public Function edititemcategory() As Boolean
        Dim cn As New MySqlCommand
        Try
            If connect() Then
                With cn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edititemcategory"
                    .Parameters.AddWithValue("pitemcategoryid", itemcategoryid)
                    .Parameters.AddWithValue("pname", name)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cn.Connection IsNot Nothing Then cn.Connection.Close()
            cn.Dispose()
        End Try
        Return False

    End Function

    ''' <summary>
    ''' Returns 1 after the procedure runs. It returns 0 after a message on error, and 0 when
    ''' connect() returns False.
    ''' </summary>
    Public Function deleteitemcategory() As Integer
        Dim cn As New MySqlCommand
        Try
            If connect() Then
                With cn
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteitemcategory"
                    .Parameters.AddWithValue("pitemcategoryid", itemcategoryid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cn.Connection IsNot Nothing Then cn.Connection.Close()
            cn.Dispose()
        End Try

        Return 0

    End Function


End Class
