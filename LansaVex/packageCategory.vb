' Stores package categories, each an id and a name, in MySQL with the same pattern as the vehicle
' class. Add, edit and delete send this object's fields to stored procedures. Search and the full
' listing build new instances from reader rows and return them in an ArrayList. Each call opens
' through connect(), uses the shared _cn, and closes it in Finally.
Imports MySql.Data.MySqlClient
Imports System.Globalization

<Serializable()> _
Public Class packageCategory
    Private _packageCategoryid As Integer
    Private _packageCategoryname As String

    ''' <summary>
    ''' Kept out of the serialized state, so a serialized category carries only its id and name.
    ''' </summary>
    <NonSerialized()> _
    Private _cm As New MySqlCommand

    Public Property packageCategoryid() As Integer
        Get
            Return _packageCategoryid
        End Get
        Set(ByVal value As Integer)
            _packageCategoryid = value
        End Set
    End Property
    Public Property packageCategoryname() As String
        Get
            Return _packageCategoryname
        End Get
        Set(ByVal value As String)
            _packageCategoryname = value
        End Set
    End Property
    Public Sub New(Optional ByVal ppackageCategoryid As Integer = 0, Optional ByVal ppackageCategoryname As String = "")
        _packageCategoryid = ppackageCategoryid
        _packageCategoryname = ppackageCategoryname

    End Sub
    ''' <summary>
    ''' Sends only the name; the id the database assigns is not read back into packageCategoryid. A
    ''' failed connect() leaves the function at its default False.
    ''' </summary>
    Public Function addpackageCategory() As Boolean
        Dim myinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addpackageCategory"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("ppackageCategoryname", packageCategoryname)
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
    End Function

    ''' <summary>
    ''' Same word split as the vehicle search, matched against packageCategoryname. A blank search
    ''' gives a "%%" pattern that matches every named category. Errors give Nothing with no
    ''' message.
    ''' </summary>
    Public Function searchpackageCategory(ByVal sql As String) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    Dim concatenate As String = ""
                    Dim concatenate_or As String = ""
                    Dim search_text As String = ""
                    Dim search_fields() As String = {"packageCategoryname"}
                    ' A blank or all-space search becomes one empty word; otherwise the text is
                    ' split on spaces with empty pieces dropped.
                    Dim boolean_word() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim param_index As Integer = 0
                    .Parameters.Clear()
                    For Each key_word As String In boolean_word
                        search_text &= concatenate
                        concatenate_or = ""
                        For Each field As String In search_fields
                            search_text &= concatenate_or
                            search_text &= field & " like @kw" & param_index
                            .Parameters.AddWithValue("@kw" & param_index, "%" & key_word & "%")
                            param_index += 1
                            concatenate_or = " or "
                        Next
                        concatenate = ") or ("
                    Next
                    ' For "large box" this gives "select * from packageCategories where
                    ' ((packageCategoryname like @kw0) or (packageCategoryname like @kw1))", with
                    ' @kw0 = "%large%" and @kw1 = "%box%".
                    search_text = "select * from packageCategories where ((" & search_text & "))"
                    .CommandText = search_text
                    .CommandType = CommandType.Text
                    Dim array As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    While dr.Read
                        ' A NULL id or name fails the conversion to the constructor's types, and
                        ' the empty Catch turns that into a Nothing result.
                        Dim model As New packageCategory(dr("packageCategoryid"), dr("packageCategoryname"))
                        array.Add(model)
                    End While
                    dr.Close()
                    Return array
                End With
            End If
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()

        End Try

        Return Nothing

    End Function

    ''' <summary>
    ''' Lists every row as a plain query with no order clause, so the order is whatever the server
    ''' returns. It returns Nothing on error or when connect() fails.
    ''' </summary>
    Public Function selectpackageCategories() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from packagecategories"
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim array As New ArrayList

                    While dr.Read
                        Dim model As New packageCategory(dr("packageCategoryid"), dr("packageCategoryname"))
                        array.Add(model)

                    End While
                    dr.Close()
                    Return array

                End With


            End If
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()

        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Replaces the name of the row whose id is packageCategoryid. If connect() fails, it reaches
    ''' the final Return False.
    ''' </summary>
    Public Function editpackageCategory() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editpackageCategory"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("ppackageCategoryid", packageCategoryid)
                    .Parameters.AddWithValue("ppackageCategoryname", packageCategoryname)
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
    ''' Returns 1 on success and 0 otherwise, because Return Nothing in an Integer function yields
    ''' zero.
    ''' </summary>
    Public Function deletepackageCategory() As Integer
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletepackageCategory"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("ppackageCategoryid", packageCategoryid)
                    .ExecuteNonQuery()
                    Return 1
                End With


            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()


        End Try
        Return Nothing
    End Function


End Class
