' Maps rows of the chargecategories table to ChargeCategory objects and back. Each instance holds
' one id and name. The add, edit and delete methods send these values to the database. Search and
' select build new ChargeCategory objects from reader rows and return them in an ArrayList. Every
' method calls connect() first, points its command at the shared connection _cn and closes that
' connection in Finally, so each call stands alone; exceptions are caught, shown in a message box
' and turned into a False, Nothing or 0 result.
Imports MySql.Data.MySqlClient
Imports System.Globalization

<Serializable()>
Public Class ChargeCategory

#Region "Fields"

    ''' <summary>
    ''' Database key of the category; stays 0 for a new object, and editChargeCategory and
    ''' deleteChargeCategory use it to pick the row.
    ''' </summary>
    Private _ChargeCategoryid As Integer                    '
    Public Property ChargeCategoryid() As Integer           ' Reprsents a field called 
        Get                                             ' 
            Return _ChargeCategoryid                    ' ChargeCategoryid on the form
        End Get                                         ' 
        Set(ByVal value As Integer)                     ' 
            _ChargeCategoryid = value                   '
        End Set                                         '
    End Property                                        '


    ''' <summary>
    ''' Sent as pChargeCategoryName by add and edit, and filled from the ChargeCategoryName column
    ''' by the read methods.
    ''' </summary>
    Private _ChargeCategoryName As String                   '
    Public Property ChargeCategoryName() As String          ' Reprsents a field called 
        Get                                             ' 
            Return _ChargeCategoryName                  ' ChargeCategoryName on the form
        End Get                                         ' 
        Set(ByVal value As String)                      ' 
            _ChargeCategoryName = value                 '
        End Set                                         '
    End Property                                        '


#End Region


#Region "Social Constructor"

    ''' <summary>
    ''' Both parameters are optional, so New ChargeCategory() gives id 0 and an empty name, ready to
    ''' fill before addChargeCategory.
    ''' </summary>
    Sub New(Optional pChargeCategoryid As Integer = 0,                  ' Constructor to readily use our class
            Optional pChargeCategoryName As String = "")

        _ChargeCategoryid = pChargeCategoryid
        _ChargeCategoryName = pChargeCategoryName

    End Sub

#End Region


#Region "Methods"

    ''' <summary>
    ''' Inserts through the addChargeCategory procedure with only the name, so this object's id is
    ''' not updated afterwards. If connect() returns False the function ends without a Return and
    ''' yields the Boolean default False.
    ''' </summary>
    Public Function addChargeCategory() As Boolean             ' addChargeCategory

        ' Function to add new ChargeCategory
        Dim cmd As New MySqlCommand()
        Dim TextInfo As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo

        Try

            If connect() = True Then                                                           ' Check connection is valid

                With cmd

                    .Connection = _cn                                                           ' Instantiate connection
                    .CommandType = CommandType.StoredProcedure                                  ' Determine command type as stored procedure 
                    .CommandText = "addChargeCategory"                                          ' addChargeCategory is the stored procedure name
                    .Parameters.AddWithValue("pChargeCategoryName", ChargeCategoryName)         ' pChargeCategoryName is a parameter to addChargeCategory
                    .ExecuteNonQuery()                                                          ' Call to the database

                    Return True

                End With

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False

        Finally

            ' Runs on every path, including the Returns inside Try; the check covers the case
            ' where connect() was False and no connection was assigned.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function


    Public Function searchChargeCategory(ByVal sql As String) As ArrayList

        ' Function to search for ChargeCategory
        Dim cmd As New MySqlCommand()
        Try

            If connect() = True Then

                With cmd
                    .Connection = _cn

                    ' index separates word groups (empty before the first, ") or (" after); sort
                    ' separates fields within one group with " or ".
                    Dim index As String = ""
                    Dim sort As String = ""
                    Dim search As String = ""
                    Dim paramIndex As Integer = 0

                    ' Only one searchable column; two fields would give "a like @p0 or b like @p1"
                    ' per word group.
                    Dim fields(0 To 0) As String

                    fields(0) = "ChargeCategoryName"


                    ' Blank input becomes one empty word, giving the parameter "%%", which matches
                    ' every non-null name; repeated spaces are dropped by RemoveEmptyEntries.
                    Dim words() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))

                    For Each word In words
                        search = search + index
                        sort = ""
                        For Each field In fields
                            search = search + sort + field + " like @p" & paramIndex
                            .Parameters.AddWithValue("@p" & paramIndex, "%" + word + "%")
                            ' Counts across all words and fields, so each placeholder name is
                            ' unique.
                            paramIndex += 1
                            sort = " or "
                        Next
                        index = ") or ("
                    Next

                    ' The outer parentheses close the first and last groups that index leaves
                    ' open.
                    search = "select * from chargecategories where ((" + search + "))"
                    .CommandText = search
                    .CommandType = CommandType.Text
                    Dim ChargeCategory As ChargeCategory


                    Dim ChargeCategorys As New ArrayList

                    Dim reader As MySqlDataReader = .ExecuteReader


                    Do While reader.Read()

                        ' CStr of a NULL name raises an exception, so the search then returns
                        ' Nothing.
                        ChargeCategory = New ChargeCategory(CInt(reader("ChargeCategoryid")),
                                                            CStr(reader("ChargeCategoryName")))

                        ChargeCategorys.Add(ChargeCategory)
                    Loop
                    reader.Close()

                    Return ChargeCategorys

                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function


    ''' <summary>
    ''' Lists all categories through the selectchargecategories procedure, which must return
    ''' ChargeCategoryid and ChargeCategoryName columns for the loop to read them. Returns Nothing
    ''' after an exception or when connect() is False.
    ''' </summary>
    Public Function selectChargeCategory() As ArrayList

        ' Function to search for ChargeCategory
        Dim cmd As New MySqlCommand()
        Dim reader As MySqlDataReader
        Try

            If connect() = True Then

                With cmd
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectchargecategories"


                    reader = .ExecuteReader
                    Dim ChargeCategorys As New ArrayList

                    Do While reader.Read()

                        Dim ChargeCategory = New ChargeCategory(CInt(reader("ChargeCategoryid")),
                                                            CStr(reader("ChargeCategoryName")))

                        ChargeCategorys.Add(ChargeCategory)
                    Loop
                    reader.Close()
                    Return ChargeCategorys

                End With

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Returns True once the procedure call completes, even if no row has that id, and False after
    ''' an exception.
    ''' </summary>
    Public Function editChargeCategory() As Boolean

        ' Function to edit an ChargeCategory
        Dim cmd As New MySqlCommand()
        Try

            If connect() = True Then

                With cmd

                    .Connection = _cn                                                  ' Instantiate connection
                    .CommandType = CommandType.StoredProcedure                          ' Determine connection type as stored procedure
                    .CommandText = "editChargeCategory"                                 ' Stored procedure is editChargeCategory
                    .Parameters.AddWithValue("pChargeCategoryid", ChargeCategoryid)         ' First parameter of editChargeCategory is pChargeCategoryid
                    .Parameters.AddWithValue("pChargeCategoryName", ChargeCategoryName)         ' Second parameter of editChargeCategory is pChargeCategoryName
                    .ExecuteNonQuery()                                                  ' Call the database
                    Return True
                End With

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return False

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function


    ''' <summary>
    ''' Reports the outcome as an Integer: 1 when the delete statement runs, including when no row
    ''' matches, and 0 after an exception.
    ''' </summary>
    Public Function deleteChargeCategory() As Integer
        Dim cmd As New MySqlCommand()
        Try

            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "delete from chargecategories where ChargeCategoryid = @pid"
                    .Parameters.AddWithValue("@pid", ChargeCategoryid)
                    .ExecuteNonQuery()
                End With
                Return 1

            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function

#End Region

End Class
