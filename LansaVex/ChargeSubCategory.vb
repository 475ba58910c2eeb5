' Holds one charge sub-category (id, name and parent ChargeCategory) and reads and writes these
' rows in MySQL. Add, edit and delete send the instance's own field values to stored procedures.
' Search and the two select overloads build fresh ChargeSubCategory objects from each returned
' row, each with a new parent ChargeCategory, and return them in an ArrayList. Each method does
' its work only when connect() returns True, runs its command on the shared _cn, and closes that
' connection in Finally. Error reporting differs: some methods show a message box, while search
' and edit fail silently.
Imports MySql.Data.MySqlClient
<Serializable>
Public Class ChargeSubCategory
    Private _ChargeSubCategoryId As Integer
    Public Property ChargeSubCategoryId() As Integer
        Get
            Return _ChargeSubCategoryId
        End Get
        Set(ByVal Value As Integer)
            _ChargeSubCategoryId = Value
        End Set
    End Property
    Private _ChargeCategory As ChargeCategory
    Public Property ChargeCategory() As ChargeCategory
        Get
            Return _ChargeCategory
        End Get
        Set(ByVal Value As ChargeCategory)
            _ChargeCategory = Value
        End Set
    End Property
    Private _name As String
    Public Property name() As String
        Get
            Return _name
        End Get
        Set(ByVal Value As String)
            _name = Value
        End Set
    End Property
    ''' <summary>
    ''' Every parameter is optional, so New ChargeSubCategory() gives id 0, an empty name and no
    ''' category. The category must be set before add or edit, because both read
    ''' ChargeCategory.ChargeCategoryid.
    ''' </summary>
    Public Sub New(Optional pChargeSubCategoryId As Integer = 0, Optional pChargeSubCategoryName As String = "", Optional pChargeCategory As ChargeCategory = Nothing)
        _ChargeSubCategoryId = pChargeSubCategoryId
        _name = pChargeSubCategoryName
        _ChargeCategory = pChargeCategory

    End Sub
    ''' <summary>
    ''' Returns True only when connect() succeeded and the procedure ran. It returns False when
    ''' connect() fails, or after showing the error text in a message box when the call throws. The
    ''' name is upper-cased, so "fuel levy" is stored as "FUEL LEVY". No id is sent.
    ''' </summary>
    Public Function addChargeSubCategory() As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addChargeSubCategory"
                    .Parameters.AddWithValue("pChargeSubCategoryName", name.ToUpper)
                    .Parameters.AddWithValue("pChargeCategoryid", ChargeCategory.ChargeCategoryid)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' The command's connection is _cn itself, so each call leaves the shared connection
            ' closed whether it succeeded or failed. When connect() failed, Connection was never
            ' set and only Dispose runs.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    Public Function searchChargeSubCategory(sql As String) As ArrayList
        Dim cmd As MySqlCommand = New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    Dim wordSep As String
                    wordSep = ""
                    Dim j As String
                    j = ""
                    Dim stCon As String
                    stCon = ""
                    Dim searchList() As String
                    searchList = {"ChargeSubCategoryname", "ChargeCategoryname"}
                    Dim n As Integer
                    n = 0
                    ' Blank or whitespace-only input is replaced by a single empty word, so the
                    ' query still has one group. A Nothing argument throws here and ends with
                    ' Nothing returned.
                    For Each word As String In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        stCon += wordSep
                        j = ""
                        For Each item As String In searchList
                            stCon += j
                            stCon += item & " like @word" & n
                            j = " or "
                        Next
                        ' The word is passed as a parameter wrapped in % for a contains-match; an
                        ' empty word, kept only for an empty input, becomes "%%" and matches every
                        ' row.
                        .Parameters.AddWithValue("@word" & n, "%" & word & "%")
                        n += 1
                        ' wordSep is empty before the first word, so ") or (" appears only between
                        ' groups. The "((" and "))" added below close the first and last groups.
                        wordSep = ") or ("
                    Next

                    ' The join ties each sub-category to its parent row, so a sub-category whose
                    ' ChargeCategoryid has no match in chargecategories is never returned.
                    stCon = "select * from payrollChargeSubCategory v, chargecategories s where s.ChargeCategoryid = v.ChargeCategoryid and ((" + stCon & "))"
                    .CommandText = stCon
                    .CommandType = CommandType.Text
                    Dim arr As New ArrayList
                    rdr = .ExecuteReader()
                    While rdr.Read
                        ' Unlike the select methods, the parent category here gets its real name
                        ' from the joined row.
                        Dim Tax As New ChargeSubCategory(rdr("ChargeSubCategoryId"), rdr("ChargeSubCategoryname"), New ChargeCategory(rdr("ChargeCategoryid"), rdr("ChargeCategoryname")))
                        arr.Add(Tax)
                    End While
                    rdr.Close()
                    Return arr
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
    ''' Lists the sub-categories of one parent id. The parent objects carry only that id, with an
    ''' empty name. Returns an empty list when nothing matches, and Nothing after a message box on
    ''' failure.
    ''' </summary>
    Public Function selectChargeSubCategory(ChargeCategoryid As Integer) As ArrayList
        Dim rdr As MySqlDataReader
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectChargeSubCategory"
                    .Parameters.AddWithValue("pChargeCategoryid", ChargeCategoryid)
                    rdr = .ExecuteReader()
                    Dim arr As New ArrayList
                    While rdr.Read
                        Dim category As New ChargeSubCategory(rdr("ChargeSubCategoryId"), rdr("ChargeSubCategoryname"), New ChargeCategory(rdr("ChargeCategoryid"), ""))
                        arr.Add(category)
                    End While
                    rdr.Close()
                    Return arr
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same steps as the filtered overload, but it passes no parameter and calls a different
    ''' procedure, so the parent names are again left empty.
    ''' </summary>
    Public Function selectChargeSubCategory() As ArrayList
        Dim rdr As MySqlDataReader
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectchargeSubcategories"
                    rdr = .ExecuteReader()
                    Dim arr As New ArrayList
                    While rdr.Read
                        Dim category As New ChargeSubCategory(rdr("ChargeSubCategoryId"), rdr("ChargeSubCategoryname"), New ChargeCategory(rdr("ChargeCategoryid"), ""))
                        arr.Add(category)
                    End While
                    rdr.Close()
                    Return arr
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Unlike add, the name is sent unchanged rather than upper-cased. A failure, including a
    ''' category left as Nothing, returns False with no message.
    ''' </summary>
    Public Function editChargeSubCategory() As Boolean
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editChargeSubCategory"
                    .Parameters.AddWithValue("pChargeSubCategoryId", ChargeSubCategoryId)
                    .Parameters.AddWithValue("pChargeSubCategoryName", name)
                    .Parameters.AddWithValue("pChargeCategoryid", ChargeCategory.ChargeCategoryid)
                    .ExecuteNonQuery()
                End With
                Return True
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns 1 or 0 rather than a Boolean. A 1 means only that the procedure ran without error,
    ''' since the row count from ExecuteNonQuery is ignored.
    ''' </summary>
    Public Function deleteChargeSubCategory() As Integer
        Dim cmd As MySqlCommand = New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteChargeSubCategory"
                    .Parameters.AddWithValue("pChargeSubCategoryId", ChargeSubCategoryId)
                    .ExecuteNonQuery()
                End With
                Return 1
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function
End Class
