' Reads and writes sticker names in the logstickers table. The stickerName setter upper-cases
' every value, and the constructor assigns through that setter. Because of this, instances built
' by callers and those built from reader rows in searchsticker and selectsticker both hold
' upper-case names before addsticker or editsticker send them. Each method calls connect(), runs
' one command on _cn and closes that connection in Finally; errors are shown in a message box and
' turned into False, Nothing or 0.
Imports MySql.Data.MySqlClient
Imports System.Globalization
<Serializable()> _
Public Class logsticker
    Private _stickerid As Integer
    Private _stickerName As String
    Public Property stickerid As Integer
        Get
            Return _stickerid
        End Get
        Set(value As Integer)
            _stickerid = value
        End Set
    End Property
    Public Property stickerName As String
        Get
            Return _stickerName
        End Get
        Set(value As String)
            ' ToUpper uses the current culture, so the result can vary with machine settings;
            ' under Turkish rules 'i' becomes a dotted capital. Assigning Nothing throws here.
            _stickerName = value.ToUpper
        End Set
    End Property
    Public Sub New(Optional ByVal pstickerid As Integer = 0, Optional ByVal pstickerName As String = "")
        _stickerid = pstickerid
        ' Goes through the property rather than the field, so names passed to the constructor,
        ' including those read from the database, are upper-cased too.
        Me.stickerName = pstickerName
    End Sub
    ''' <summary>
    ''' Inserts through addlogsticker with only the upper-cased name; any stickerid on the instance
    ''' is not sent.
    ''' </summary>
    Public Function addsticker() As Boolean
        Dim mycm As New MySqlCommand
        Dim myinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try

            If connect() Then
                With mycm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addlogsticker"
                    .Parameters.AddWithValue("pstickerName", Me.stickerName)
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
    ''' The parameter holds search words, not SQL. A row matches when any word appears anywhere in
    ''' any column listed in dataplus, so more words widen the result. Returns an empty ArrayList
    ''' for no matches and Nothing on failure.
    ''' </summary>
    Public Function searchsticker(ByVal sql As String) As ArrayList
        Dim mycm As New MySqlCommand
        Dim myitems As ArrayList
        Dim myi As logsticker
        Dim mydr As MySqlDataReader
        Dim sqlr As String = ""
        Dim columnSep As String = ""
        Dim OR_ As String = ""
        Dim paramindex As Integer = 0
        ' Columns to search; each added name adds one LIKE condition per word. With
        ' {"stickerName", "otherColumn"} and the word "red", the filter becomes ((stickerName like
        ' @p0 or otherColumn like @p1)).
        Dim dataplus As String() = New String() {"stickerName"}
        ' Extra spaces are dropped. Only a blank search string leaves an empty word, whose
        ' pattern "%%" matches every row.
        Dim dataspleted As String() = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
        Try
            If connect() Then
                With mycm
                    .Connection = _cn
                    ' Each word adds one condition per searched column. Example: "red box"
                    ' builds select * from logstickers where ((stickerName like @p0) or
                    ' (stickerName like @p1)), with @p0 = "%red%" and @p1 = "%box%".
                    For Each data As String In dataspleted
                        sqlr = sqlr & OR_
                        columnSep = ""
                        For Each word In dataplus
                            sqlr = sqlr & columnSep
                            sqlr = sqlr & word & " like @p" & paramindex
                            ' Words reach the command only as parameter values, while the SQL text
                            ' is built from column names and placeholder numbers. A % or _ typed
                            ' inside a word still acts as a LIKE wildcard.
                            .Parameters.AddWithValue("@p" & paramindex, "%" & data & "%")
                            paramindex += 1
                            columnSep = " or "
                        Next
                        ' columnSep joins the columns inside one word's group and is reset for
                        ' each word. OR_ is empty for the first word, then closes one group and
                        ' opens the next; the "((" and "))" added afterwards balance these.
                        OR_ = ") or ("
                    Next

                    sqlr = "select * from logstickers where ((" & sqlr & "))"
                    .CommandText = sqlr
                    .CommandType = CommandType.Text
                    myitems = New ArrayList()
                    mydr = .ExecuteReader
                    While mydr.Read
                        ' stickerid converts implicitly to Integer, and the name passes through
                        ' the upper-casing setter.
                        myi = New logsticker(mydr.Item("stickerid"), mydr.Item("stickerName"))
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
            mycm.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Loads every sticker with no filter, using the same row mapping as searchsticker.
    ''' </summary>
    Public Function selectsticker() As ArrayList
        Dim mycm As New MySqlCommand
        Dim mydr As MySqlDataReader
        Try
            If connect() Then
                With mycm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from logstickers"
                    mydr = .ExecuteReader
                    Dim myitems As ArrayList = New ArrayList()
                    Dim myi As logsticker
                    While mydr.Read
                        myi = New logsticker(mydr.Item("stickerid"), mydr.Item("stickerName"))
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
            mycm.Dispose()
        End Try
        Return Nothing
    End Function
    Public Function editsticker() As Boolean
        Dim mycm As New MySqlCommand
        Try
            If connect() Then
                With mycm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editsticker"
                    .Parameters.AddWithValue("pstickerid", stickerid)
                    .Parameters.AddWithValue("pstickerName", stickerName)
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
    Public Function deletesticker() As Integer
        Dim mycm As New MySqlCommand
        Try
            If connect() Then
                With mycm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' Unlike addsticker and editsticker, this is plain parameterized SQL rather
                    ' than a stored procedure. It returns 1 once the statement runs, even when no
                    ' row had this stickerid.
                    .CommandText = "delete from logstickers where stickerid = @stickerid"
                    .Parameters.AddWithValue("@stickerid", stickerid)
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
        Return 0
    End Function


End Class
