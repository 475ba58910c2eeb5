' A serializable product record (id, name, code) that also reads and writes the MySQL products
' table. Each operation first calls connect() and runs its command on the shared connection _cn,
' closing it afterwards. Add, edit and delete call stored procedures with the object's current
' property values, so set productid, name and code before calling them. Search and list run plain
' SELECT text and return an ArrayList of new productold instances, or Nothing on error. Add, edit
' and delete report failures in a message box instead of throwing.
Imports MySql.Data.MySqlClient

<Serializable()> Public Class productold
    ''' <summary>
    ''' en-US TextInfo objects with user overrides turned off, so casing does not depend on the
    ''' machine's regional settings. Only pcode is used, in editproduct. Inside New, the parameter
    ''' named pname hides this field.
    ''' </summary>
    Dim pname As Globalization.TextInfo = New Globalization.CultureInfo("en-US", False).TextInfo
    Dim pcode As Globalization.TextInfo = New Globalization.CultureInfo("en-US", False).TextInfo
    Dim pcity As Globalization.TextInfo = New Globalization.CultureInfo("en-US", False).TextInfo

    Private _productid As Integer
    Private _name As String
    Private _code As String

    Public Property productid As Integer
        Get
            Return _productid
        End Get
        Set(value As Integer)
            _productid = value
        End Set
    End Property
    Public Property code As String
        Get
            Return _code
        End Get
        Set(value As String)
            _code = value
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
    ''' <summary>
    ''' Every argument is optional, so New() gives id 0 and empty name and code.
    ''' </summary>
    Public Sub New(Optional pproductid As Integer = 0, Optional pname As String = "", Optional pcode As String = "")
        _productid = pproductid
        _name = pname
        _code = pcode

    End Sub

    ''' <summary>
    ''' Only the upper-cased name is sent to addproduct. If name is Nothing, ToUpper throws, which
    ''' is caught and shown, and the method returns False. It also returns False when connect()
    ''' fails.
    ''' </summary>
    Public Function addproduct() As Boolean
        Using cmd As New MySqlCommand
            Try
                If connect() Then
                    With cmd
                        .Connection = _cn
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "addproduct"
                        .Parameters.AddWithValue("pproductname", name.ToUpper)
                        .ExecuteNonQuery()
                        .Connection.Close()
                        Return True
                    End With
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Return False
            End Try

        End Using
        Return False
    End Function
    Public Function searchproduct(sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    Dim dl As String = ""
                    Dim lt As String = ""
                    Dim wh As String = ""
                    Dim dcol() As String = {"productname", "productcode", "productcity", "productcountry"}
                    ' Each space-separated word is one keyword; extra spaces are dropped. Only an
                    ' empty search gives one empty keyword, whose pattern "%%" matches every
                    ' non-null value.
                    Dim arrstring() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim i As Integer = 0
                    For Each p In arrstring
                        ' dl is empty on the first pass, so no ") or (" comes before the first
                        ' group.
                        wh += dl
                        lt = ""
                        .Parameters.AddWithValue("@p" & i, "%" & p & "%")
                        For Each c In dcol
                            wh += lt
                            wh = wh & c & " like @p" & i
                            lt = " or "
                        Next
                        dl = ") or ("
                        i += 1
                    Next
                    wh = "select * from products where ((" & wh & "))"
                    .CommandText = wh
                    .CommandType = CommandType.Text
                    Dim product As productold
                    Dim proarray As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Do While dr.Read
                        ' City and country are searched but not kept; each result holds only id,
                        ' name and code.
                        product = New productold(dr("productid"), dr("productname"), dr("productcode"))
                        proarray.Add(product)
                    Loop
                    dr.Close()
                    Return proarray
                End With
            End If
        Catch ex As Exception
            ' Any error, including a failed query, gives Nothing instead of an empty list, so
            ' callers must check for Nothing.
            Return Nothing
        Finally
            ' Runs on every exit path, including the Return inside the With block, so the
            ' connection is closed after success or failure.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Loads every row but reads no code column, so each returned product has code "".
    ''' </summary>
    Public Function selectproduct() As ArrayList
        Dim reader As MySqlDataReader
        Using cmd As New MySqlCommand
            Try
                If connect() Then
                    With cmd
                        .Connection = _cn
                        .CommandType = CommandType.Text
                        .CommandText = "select * from products"
                        reader = .ExecuteReader
                        Dim products As New ArrayList
                        Dim product As productold
                        Do While reader.Read
                            product = New productold(reader("productid"), reader("productname"))
                            products.Add(product)
                        Loop
                        reader.Close()
                        .Connection.Close()
                        Return products
                    End With
                End If
            Catch ex As Exception
                Return Nothing
            End Try
        End Using
        Return Nothing
    End Function
    ''' <summary>
    ''' If connect() fails, the method ends without a Return and yields the default False.
    ''' </summary>
    Public Function editproduct() As Boolean
        Using cmd As New MySqlCommand
            Try
                If connect() Then
                    With cmd
                        .Connection = _cn
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "editproduct"
                        .Parameters.AddWithValue("pproductid", productid)
                        .Parameters.AddWithValue("pproductname", name.ToUpper)
                        ' Title-cases the code, so "abc def" becomes "Abc Def". ToTitleCase leaves
                        ' all-caps words such as "ABC" as they are.
                        .Parameters.AddWithValue("pcode", pcode.ToTitleCase(code))
                        .ExecuteNonQuery()
                        .Connection.Close()
                        Return True
                    End With
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Return False
            End Try
        End Using
    End Function
    ''' <summary>
    ''' Returns 1 after a successful delete and 0 in every other case.
    ''' </summary>
    Public Function deleteproduct() As Integer
        Using cmd As New MySqlCommand
            Try
                If connect() Then
                    With cmd
                        .Connection = _cn
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "deleteproduct"
                        .Parameters.AddWithValue("pproductid", productid)
                        .ExecuteNonQuery()
                        .Connection.Close()
                        Return 1
                    End With
                End If
            Catch ex As MySqlException
                ' MySQL error 1451 means another table's row still references this product through
                ' a foreign key. Other MySQL errors show no message and fall through to Return 0.
                If ex.Number = 1451 Then MsgBox("product in use", MsgBoxStyle.Critical, "Cannot delete")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
                Return 0
            End Try
            Return 0
        End Using

    End Function

End Class
