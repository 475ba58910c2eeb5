' Holds one country record (id, code and name) and reads and writes it in a MySQL database through
' a single reused command object. Each data method calls connect(), points the shared command at
' _cn, runs a stored procedure or a built query, and closes the command's connection in Finally.
' Add, edit and delete send this instance's own fields, while select and search return new country
' objects in an ArrayList. The command is NonSerialized, so a serialized country carries only its
' data fields.
Imports MySql.Data.MySqlClient
<Serializable()>
Public Class country
    Dim _countryid As Integer
    Dim _code As String

    Dim _name As String
    <NonSerialized()> Dim _cm As New MySqlCommand
    ''' <summary>
    ''' The id is stored as Integer but exposed as String, so text assigned here is converted to a
    ''' number on set.
    ''' </summary>
    Property countryid() As String
        Set(value As String)
            _countryid = value
        End Set
        Get
            Return _countryid
        End Get
    End Property

    Property code() As String
        Set(value As String)
            _code = value
        End Set
        Get
            Return _code
        End Get
    End Property

    ''' <summary>
    ''' The name is upper-cased on both set and get, so a name passed raw through the constructor
    ''' still reads back in capitals.
    ''' </summary>
    Property countryname() As String
        Set(value As String)
            _name = value.ToUpper
        End Set
        Get
            Return _name.ToUpper
        End Get
    End Property

    ''' <summary>
    ''' The all-default form gives an empty record for running add, edit or delete on; the readers
    ''' pass raw column values, which are converted to the parameter types.
    ''' </summary>
    Sub New(Optional ByVal pcountryid As Integer = 0, Optional ByVal pname As String = "", Optional ByVal pcode As String = "")
        _countryid = pcountryid
        _code = pcode
        _name = pname
    End Sub

    ''' <summary>
    ''' Returns True once the stored procedure has run, and False after showing the message on an
    ''' exception or when connect() does not succeed.
    ''' </summary>
    Public Function addcountry() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addcountries"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pname", countryname)
                    .Parameters.AddWithValue("pcode", code)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch et As Exception
            MsgBox(et.Message)
            Return False
        Finally
            ' Finally runs even after the Return inside Try, so the connection is closed on every
            ' path.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    Public Function searchcountry(ByVal sql As String) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    Dim oper As String = ""
                    Dim oper2 As String = ""
                    Dim paramater As String = ""
                    Dim fields(1) As String
                    fields(0) = "countryname"
                    fields(1) = "countrycode"

                    ' Extra spaces are dropped, so only a blank search yields an empty word, whose
                    ' "%%" pattern matches every row.
                    Dim sqlfields() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim pindex As Integer = 0
                    .Parameters.Clear()

                    For Each item As String In sqlfields
                        ' oper is empty for the first word and afterwards closes the previous
                        ' word's group and opens the next.
                        paramater &= oper

                        oper2 = ""
                        For Each field As String In fields
                            paramater &= oper2

                            paramater &= field & " like @p" & pindex
                            ' The words go in as parameters, not SQL text; pindex gives every
                            ' placeholder a distinct name across all words.
                            .Parameters.AddWithValue("@p" & pindex, "%" & item & "%")
                            pindex += 1
                            oper2 = " or "
                        Next

                        oper = ") or ("
                    Next

                    paramater = "select * from countries where ((" & paramater & ")) order by countryname"

                    .CommandText = paramater
                    .CommandType = CommandType.Text
                    Dim ar As New ArrayList
                    Dim rd As MySqlDataReader
                    rd = .ExecuteReader

                    While rd.Read
                        ' This query reads columns countryname and countrycode, while the
                        ' procedure in selectcountry returns them as name and code.
                        Dim crs As New country(rd("countryid"), rd("countryname"), rd("countrycode"))
                        ar.Add(crs)
                    End While
                    rd.Close()
                    Return ar
                End With
            End If
        Catch exs As Exception
            MsgBox(exs.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        ' On an error the message is shown and callers get Nothing.
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns every row the procedure yields as country objects, or Nothing after an error or a
    ''' failed connect().
    ''' </summary>
    Public Function selectcountry() As ArrayList
        Try

            If connect() Then
                Dim rd As MySqlDataReader
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectcountry"
                    rd = .ExecuteReader
                    Dim ar As New ArrayList
                    While rd.Read
                        Dim ctry As New country(rd("countryid"), rd("name"), rd("code"))
                        ar.Add(ctry)
                    End While
                    rd.Close()
                    Return ar
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns False on an exception without showing a message, unlike add and delete.
    ''' </summary>
    Public Function editcountry() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editcountry"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pcountryid", countryid)
                    .Parameters.AddWithValue("pcode", code)
                    .Parameters.AddWithValue("pname", countryname)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Returns 1 once the procedure has run and 0 otherwise; it does not report how many rows were
    ''' removed.
    ''' </summary>
    Public Function deletecountry() As Integer
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletecountry"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pcountryid", countryid)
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

End Class
