' Maps rows of the pettycashexpensesdescriptions table to expensesdescription objects and writes
' them back through stored procedures. Each instance carries one row's id, text and custAcc flag.
' The add, edit and delete methods send those property values. The two select methods build fresh
' instances from reader rows and return them in an ArrayList. Every method calls connect() first,
' uses _cn and closes the command's connection in Finally; failures show a message box and return
' False, Nothing or 0 instead of throwing.
Imports MySql.Data.MySqlClient
Imports System.Globalization
''' <summary>
''' Petty-cash expense category. custAcc is a one-character flag, 'n' by default. The
''' description text is held in property expensesdescription.
''' </summary>
<Serializable()> _
Public Class expensesdescription
    Private _expensesdescriptionid As Integer
    Private _expensesdescription As String
    Private _custAcc As Char
    ''' <summary>
    ''' Built from en-US with useUserOverride False, so title-casing follows fixed en-US rules
    ''' rather than the machine's regional settings. Inside New the parameter of the same name hides
    ''' this field; the other methods reach it as Me.pdescription.
    ''' </summary>
    Dim pdescription As TextInfo = New CultureInfo("en-US", False).TextInfo

    Public Property expensesdescriptionid As Integer
        Get
            Return _expensesdescriptionid
        End Get
        Set(value As Integer)
            _expensesdescriptionid = value
        End Set
    End Property
    Public Property expensesdescription As String
        Get
            Return _expensesdescription
        End Get
        Set(value As String)
            _expensesdescription = value
        End Set
    End Property
    Public Property custAcc As Char
        Get
            Return _custAcc
        End Get
        Set(value As Char)
            _custAcc = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional, so New expensesdescription() gives id 0, empty text and flag
    ''' 'n'; the select methods pass a row's three columns in this order.
    ''' </summary>
    Public Sub New(Optional ByVal pdescriptionid As Integer = 0, Optional ByVal pdescription As String = "", Optional ByVal pcustAcc As Char = "n"c)
        _expensesdescriptionid = pdescriptionid
        _expensesdescription = pdescription
        _custAcc = pcustAcc
    End Sub
    ''' <summary>
    ''' Inserts through addexpensesdescription without sending the id, so an id set on the instance
    ''' has no effect here. Returns True only after ExecuteNonQuery completes; a false connect()
    ''' skips the command and reaches the final Return False.
    ''' </summary>
    Public Function addexpensesdescription() As Boolean
        Dim mycm As New MySqlCommand
        Try
            If connect() Then
                With mycm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addexpensesdescription"
                    ' Only the parameter is title-cased. expensesdescription keeps the casing the caller set.
                    .Parameters.AddWithValue("pdescription", Me.pdescription.ToTitleCase(Me.expensesdescription))
                    .Parameters.AddWithValue("pCustAcc", Me.custAcc)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' The Return inside Try still runs Finally before leaving, so the connection is closed
            ' after success and after a caught error alike.
            If mycm.Connection IsNot Nothing Then mycm.Connection.Close()
            mycm.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Returns every row as a new instance. An empty table gives an empty ArrayList, while Nothing
    ''' means connect() was false or an exception was caught, so callers can tell the two apart.
    ''' </summary>
    Public Function selectexpensesdescription() As ArrayList
        Dim mycm As New MySqlCommand
        Dim mydr As MySqlDataReader
        Try
            If connect() Then
                With mycm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from pettycashexpensesdescriptions"
                    mydr = .ExecuteReader
                    Dim myitems As ArrayList = New ArrayList()
                    Dim myi As expensesdescription
                    While mydr.Read
                        ' Columns are read by name and converted implicitly to Integer, String and
                        ' Char. A NULL in any of them cannot convert, so the call throws into the
                        ' Catch and rows already read are discarded.
                        myi = New expensesdescription(mydr.Item("expensesdescriptionId"), mydr.Item("expensesdescription"), mydr.Item("customeraccount"))
                        myitems.Add(myi)
                    End While
                    mydr.Close()
                    Return myitems
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycm.Connection IsNot Nothing Then mycm.Connection.Close()
        End Try
        Return Nothing
    End Function
    Public Function selectOfficeExpenses() As ArrayList
        Dim mycm As New MySqlCommand
        Dim mydr As MySqlDataReader
        Try
            If connect() Then
                With mycm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' Keeps only rows whose customeraccount is 'n' or 't'. Because 'n' is the
                    ' constructor default, an instance added without setting custAcc shows up in
                    ' this list.
                    .CommandText = "select * from pettycashexpensesdescriptions where customeraccount = 'n' or customeraccount = 't'"
                    mydr = .ExecuteReader
                    Dim myitems As ArrayList = New ArrayList()
                    Dim myi As expensesdescription
                    While mydr.Read
                        myi = New expensesdescription(mydr.Item("expensesdescriptionId"), mydr.Item("expensesdescription"), mydr.Item("customeraccount"))
                        myitems.Add(myi)
                    End While
                    mydr.Close()
                    Return myitems
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If mycm.Connection IsNot Nothing Then mycm.Connection.Close()
        End Try
        Return Nothing
    End Function
    Public Function editexpensesdescription() As Boolean
        Dim mycm As New MySqlCommand
        Try
            If connect() Then
                With mycm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editexpensesdescription"
                    .Parameters.AddWithValue("pexpensesdescriptionid", expensesdescriptionid)
                    ' Same title-casing as in addexpensesdescription: ToTitleCase capitalises each
                    ' word and lowers the rest, but leaves all-capital words alone, so "oFFice
                    ' SUPPLIES" is sent as "Office SUPPLIES".
                    .Parameters.AddWithValue("pdescription", Me.pdescription.ToTitleCase(Me.expensesdescription))
                    .Parameters.AddWithValue("pcustAcc", Me.custAcc)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If mycm.Connection IsNot Nothing Then mycm.Connection.Close()
            mycm.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Deletes the row matching expensesdescriptionid and returns 1 on success or 0 after a shown
    ''' error. A false connect() reaches End Function with no Return, which yields Integer's default
    ''' 0.
    ''' </summary>
    Public Function deleteexpensesdescription() As Integer
        Dim mycm As New MySqlCommand
        Try
            If connect() Then
                With mycm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteexpensesdescription"
                    .Parameters.AddWithValue("pdescriptionid", expensesdescriptionid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            If mycm.Connection IsNot Nothing Then mycm.Connection.Close()
            mycm.Dispose()
        End Try

    End Function

End Class
