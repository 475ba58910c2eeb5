' Represents a sub-account category tied to an account category, and reads or writes its MySQL
' data on the shared connection _cn opened by connect(). The select methods read
' acc_subaccountcategories and build subaccountcategory objects, while searchaccountcategory
' queries acc_accountcategories and returns accountcategory objects. Inserts and edits go through
' stored procedures, while the delete and the lists use text SQL. Each method creates its own
' command, closes the connection and disposes the command in Finally, and reports errors with a
' message box.
Imports System.Globalization
<Serializable()>
Public Class subaccountcategory

    Public Property SubAccountcategoryId As Integer
    Public Property SubAccountCategoryName As String
    Property AccountCategory As accountcategory


    ' Default values on the constructor
    Sub New(Optional paccountcategoryid As Integer = 0, Optional paccountCategoryName As String = "", Optional pAccountCategory As accountcategory = Nothing)

        SubAccountcategoryId = paccountcategoryid
        SubAccountCategoryName = paccountCategoryName
        AccountCategory = pAccountCategory

    End Sub

    ''' <summary>
    ''' Only SubAccountCategoryName goes to the procedure; the id and AccountCategory are not
    ''' passed. Returns True when the procedure ran, and False on an error or a failed connect().
    ''' </summary>
    Public Function addaccountcategory() As Boolean
        Dim cm As New MySql.Data.MySqlClient.MySqlCommand
        Dim myTI As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addaccountcategory"
                    .Parameters.AddWithValue("paccountCategoryName", Me.SubAccountCategoryName)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return False
    End Function

    Public Function searchaccountcategory(ByVal sql As String) As ArrayList
        Dim cm As New MySql.Data.MySqlClient.MySqlCommand
        Dim rd As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    Dim part, separator As String
                    separator = ""
                    part = ""
                    Dim fields() As String = {"accountCategoryName"}
                    ' Extra spaces are dropped. Only empty input produces an empty word, whose
                    ' pattern is %%, which matches every non-null name.
                    Dim searchwords() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim wordIndex As Integer = 0
                    For Each word As String In searchwords
                        ' The separator left from the previous word is ") or (", or empty for the
                        ' first word, and it closes one group and opens the next. It is then reset
                        ' so the first field in the new group has no leading or.
                        part &= separator
                        separator = ""
                        For Each field As String In fields
                            part &= separator & field & " like @word" & wordIndex
                            separator = " or "
                        Next
                        ' The word goes in as a parameter value with % on both sides, so it
                        ' matches anywhere in the name. Only the numbered parameter names enter
                        ' the SQL text.
                        .Parameters.AddWithValue("@word" & wordIndex, "%" & word & "%")
                        wordIndex += 1
                        separator = ") or ("
                    Next

                    ' The doubled parentheses at each end balance the ") or (" separators, so each
                    ' word's conditions form their own group.
                    part = "select * from acc_accountcategories where ((" & part & "))"
                    .CommandText = part
                    .CommandType = CommandType.Text
                    Dim ar As New ArrayList
                    rd = .ExecuteReader
                    Do While rd.Read
                        ' Rows become accountcategory objects, not subaccountcategory, built from
                        ' id and name.
                        Dim accountcategory As New accountcategory(CInt(rd("accountcategoryid")), CStr(rd("accountCategoryName")))
                        ar.Add(accountcategory)
                    Loop
                    rd.Close()
                    Return ar
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Reads every sub-account category. Nothing comes back on any error or a failed connect(), and
    ''' an empty list when the table has no rows.
    ''' </summary>
    Public Function selectSubaccountcategory() As ArrayList

        Dim cm As New MySql.Data.MySqlClient.MySqlCommand
        Dim rd As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' IFNULL turns a missing accountCategoryId into 0 so that CInt never receives
                    ' DBNull. The parent accountcategory then carries that id and an empty name.
                    .CommandText = "select  SubaccountCategoryId, SubaccountCategoryName,IFNULL(accountCategoryId,0) AS accountCategoryId  from acc_subaccountcategories"
                    rd = .ExecuteReader
                    Dim ar As New ArrayList
                    Do While rd.Read
                        Dim subaccountcategory As New subaccountcategory(CInt(rd("SubaccountCategoryId")),
                                                   CStr(rd("SubaccountCategoryName")),
                                                    New accountcategory(CInt(rd("accountCategoryId")), ""))

                        ar.Add(subaccountcategory)
                    Loop

                    rd.Close()

                    Return ar
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try

        Return Nothing
    End Function
    ''' <summary>
    ''' The filter uses the stored column, not the IFNULL result. So catId 0 does not return rows
    ''' whose accountCategoryId is NULL, because NULL = 0 is not true in SQL.
    ''' </summary>
    Public Function selectSubaccountcategoryByCategory(catId As Integer) As ArrayList

        Dim cm As New MySql.Data.MySqlClient.MySqlCommand
        Dim rd As MySql.Data.MySqlClient.MySqlDataReader
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select  SubaccountCategoryId, SubaccountCategoryName,IFNULL(accountCategoryId,0) AS accountCategoryId  from acc_subaccountcategories where accountCategoryId = @catId"
                    .Parameters.AddWithValue("@catId", catId)
                    rd = .ExecuteReader
                    Dim ar As New ArrayList
                    Do While rd.Read
                        Dim subaccountcategory As New subaccountcategory(CInt(rd("SubaccountCategoryId")),
                                                   CStr(rd("SubaccountCategoryName")),
                                                   New accountcategory(CInt(rd("accountCategoryId")), ""))

                        ar.Add(subaccountcategory)
                    Loop

                    rd.Close()

                    Return ar
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try

        Return Nothing
    End Function

    ''' <summary>
    ''' Sends the id and name to the procedure; AccountCategory is not passed.
    ''' </summary>
    Public Function editaccountcategory() As Boolean
        Dim cm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editaccountcategory"
                    .Parameters.AddWithValue("paccountcategoryid", Me.SubAccountcategoryId)
                    .Parameters.AddWithValue("paccountCategoryName", Me.SubAccountCategoryName)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If cm.Connection IsNot Nothing Then cm.Connection.Close()
            cm.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Returns 1 whenever the statement runs, even if no row has that SubAccountcategoryId. Returns
    ''' 0 on an error or a failed connect().
    ''' </summary>
    Public Function deleteaccountcategory() As Integer
        Dim cm As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() Then
                With cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "delete from acc_subaccountcategories where SubaccountCategoryId = @accountcategoryid"
                    .Parameters.AddWithValue("@accountcategoryid", Me.SubAccountcategoryId)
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
