' Maps rows of the taxtables table, joined to their currency, onto taxtable objects, and adds,
' edits and deletes rows through stored procedures. Every data method calls connect() and points
' the shared command _cm at _cn. It then runs one query and closes the command's connection in its
' Finally block, so one instance's command carries one query at a time. Add, edit and delete read
' this instance's ID, name and Currency, while the select methods build new taxtable objects from
' the rows they read. Reads that fail or cannot connect return Nothing instead of a list.
Imports MySql.Data.MySqlClient
Imports System.Globalization

<Serializable()>
Public Class taxtable
    Private _taxTableID As Integer
    Private _taxTableName As String
    <NonSerialized()>
    Private _cm As New MySqlCommand
    ''' <summary>
    ''' addtaxTable and edittaxTable read its freightcurrencyid, so it must be set before they run;
    ''' objects built by searchtaxTable and selecttaxTableName1 leave it Nothing.
    ''' </summary>
    Public Property Currency As freightcurrency

    '====================Variable getter & setter======================================
    Property taxTableID() As Integer
        Get
            Return _taxTableID
        End Get
        Set(ByVal value As Integer)
            _taxTableID = value
        End Set
    End Property
    ''' <summary>
    ''' Both the getter and the setter uppercase, so "Vat" is stored and returned as "VAT"; a
    ''' Nothing value would fail in ToUpper, and the constructor's default of an empty string keeps
    ''' the field set.
    ''' </summary>
    Property taxTableName() As String
        Get
            Return _taxTableName.ToUpper
        End Get
        Set(ByVal value As String)
            _taxTableName = value.ToUpper
        End Set
    End Property
    '==================================================================================
    'INTIALISATION CONSTRUCTOR
    Public Sub New(Optional ByVal ptaxTableID As Integer = 0, Optional ByVal ptaxTable As String = "", Optional ByVal pCurrency As freightcurrency = Nothing)
        ' Goes through the properties, so the name is uppercased on the way in; New taxtable()
        ' gives ID 0, an empty name and no Currency.
        taxTableID = ptaxTableID
        taxTableName = ptaxTable
        Currency = pCurrency
    End Sub

    'ADDING A TAXTABLE
    Public Function addtaxTable() As Boolean
        Dim Info As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            ' When connect() is False, nothing runs and the method falls through to the final
            ' Return False.
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addtaxTable"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("ptaxTablename", taxTableName)
                    ' Reading freightcurrencyid from a Nothing Currency throws, which lands in the
                    ' Catch, shows the message and returns False.
                    .Parameters.AddWithValue("pCurrencyId", Currency.freightcurrencyid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Runs after both Return True and Return False, so the connection is closed on every
            ' path out of the Try.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function

    'SEARCH TAXTABLE
    Public Function searchtaxTable(ByVal sql As String) As ArrayList
        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    Dim comma As String = ""
                    Dim comma1 As String = ""
                    Dim comma2 As String = ""
                    Dim columnsarray = New String() {"taxTablename"}
                    Dim rec As String = sql
                    ' Without the blank check, splitting a blank string would give no words and
                    ' the SQL would end in "where (())", which is not a valid condition.
                    Dim words As String() = If(rec.Trim() = "", {""}, rec.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim wordIndex As Integer = 0
                    .Parameters.Clear()

                    For Each word As String In words
                        ' comma is empty before the first word and ") or (" after it, so the
                        ' joiner only goes between groups, never in front of the first.
                        comma2 += comma
                        comma1 = ""
                        For Each column In columnsarray
                            ' comma1 does the same inside a group; with the single column in
                            ' columnsarray it never adds " or ", but more columns would be ORed
                            ' within each word's group.
                            comma2 += comma1
                            comma2 += column + " like @word" + CStr(wordIndex)
                            comma1 = " or "
                        Next
                        ' The parameter index matches the placeholder written just above, so
                        ' @word0 holds the first word, @word1 the second, and so on.
                        .Parameters.AddWithValue("@word" + CStr(wordIndex), "%" + word + "%")
                        wordIndex += 1
                        comma = ") or ("
                    Next
                    ' Builds one OR group per word, so a row matches if its name contains any
                    ' word. For example, "vat zero" gives "select * from taxTables where
                    ' ((taxTablename like @word0) or (taxTablename like @word1))", with @word0 =
                    ' "%vat%" and @word1 = "%zero%". Extra spaces are dropped; an empty string
                    ' produces an empty word and "%%", which matches every row.
                    comma2 = "select * from taxTables where ((" + comma2 + "))"
                    .CommandText = comma2
                    .CommandType = CommandType.Text
                    Dim plist As New ArrayList
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim p As taxtable
                    While dr.Read
                        ' Rows built here carry only the ID and name; Currency stays Nothing.
                        p = New taxtable(dr!taxTableID, dr!taxTablename)
                        plist.Add(p)
                    End While
                    dr.Close()
                    Return plist
                End With
            End If
        Catch ex As Exception

        Finally
            ' An exception leaves through this Finally and the closing Return Nothing, with no
            ' message shown.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    'SELECT ALL TAXTABLE BY CURRENCY
    Public Function selecttaxTableByCurrencyId(ByVal curId As Integer) As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' The inner join drops tax tables whose CurrencyId has no matching
                    ' freightcurrencies row.
                    .CommandText = "Select * from taxtables tt inner join freightcurrencies fc on (tt.CurrencyId = fc.freightcurrencyid) where tt.CurrencyId = @curId"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@curId", curId)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim ptlist As New ArrayList
                    Dim p As taxtable

                    While dr.Read
                        ' Only the currency ID and symbol come from the row; the second and third
                        ' freightcurrency arguments are filled with "" and 0.
                        p = New taxtable(dr!taxTableID, dr!taxTablename, New freightcurrency(dr!CurrencyId, "", 0, dr!currencysymbol))
                        ptlist.Add(p)
                    End While
                    dr.Close()
                    Return ptlist
                End With
            End If
        Catch ex As Exception
            ' Unlike searchtaxTable, errors here show a message box before the method returns
            ' Nothing.
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    'SELECT ALL TAXTABLE 
    Public Function selecttaxTable() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from taxtables tt inner join freightcurrencies fc on (tt.CurrencyId = fc.freightcurrencyid) "
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim ptlist As New ArrayList
                    Dim p As taxtable

                    While dr.Read
                        ' Same row mapping as selecttaxTableByCurrencyId, applied to every tax
                        ' table that has a matching currency.
                        p = New taxtable(dr!taxTableID, dr!taxTablename, New freightcurrency(dr!CurrencyId, "", 0, dr!currencysymbol))
                        ptlist.Add(p)
                    End While
                    dr.Close()
                    Return ptlist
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
    ''' Looks up the name for this instance's taxTableID; because of the inner join, an ID whose
    ''' currency row is missing yields "".
    ''' </summary>
    Public Function selecttaxTableNameById() As String
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from taxTables tt inner join freightcurrencies fc on (tt.CurrencyId = fc.freightcurrencyid) where taxtableID = " + CStr(taxTableID)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    ' This local shadows the _taxTableName field, so the instance's own name is
                    ' left unchanged and the value is returned as stored, not uppercased; if
                    ' several rows match, the last one read wins, and no row gives "".
                    Dim _taxTableName As String = ""
                    While dr.Read
                        _taxTableName = dr!taxTablename
                    End While
                    dr.Close()
                    Return _taxTableName
                End With
            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    'SELECT TAXTABLE BY ID
    Public Function selecttaxTableName1() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' Reads by this instance's taxTableID without the currency join, returning one
                    ' object per matching row.
                    .CommandText = "select * from taxTables where taxtableID = " + CStr(taxTableID)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim ptlist As New ArrayList
                    Dim p As taxtable

                    While dr.Read
                        ' Built without a Currency, as in searchtaxTable.
                        p = New taxtable(dr!taxTableID, dr!taxTablename)
                        ptlist.Add(p)
                    End While
                    dr.Close()
                    Return ptlist
                End With
            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    'EDITING A TAXTABLE
    Public Function edittaxTable() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edittaxTable"
                    .Parameters.Clear()
                    ' Same parameters as addtaxTable plus the ID that picks the row; Currency must
                    ' be set for the same reason.
                    .Parameters.AddWithValue("ptaxTableID", taxTableID)
                    .Parameters.AddWithValue("ptaxTablename", taxTableName)
                    .Parameters.AddWithValue("pCurrencyId", Currency.freightcurrencyid)
                    .ExecuteNonQuery()
                    ' True means the call ran without an exception; the row count from
                    ' ExecuteNonQuery is not checked, so an ID with no row still returns True.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function


    'DELETING A TAXTABLE
    Public Function deletetaxTable() As Integer
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletetaxTable"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("ptaxTableID", taxTableID)
                    .ExecuteNonQuery()
                    ' Returns 1 for a completed call and 0 for a failure or no connection,
                    ' matching the True and False results of add and edit.
                    Return 1
                End With
            End If
        Catch ex As Exception
            ' Uses the exclamation style with an empty caption, unlike the plain boxes in the
            ' other methods.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return 0
    End Function
    ''' <summary>
    ''' Async form of selecttaxTableByCurrencyId: only opening the reader is awaited, and the rows
    ''' are then read with the synchronous Read, so the Finally and its close run after the await
    ''' completes.
    ''' </summary>
    Public Async Function selecttaxTableByCurrencyIdAsync(ByVal curId As Integer) As Task(Of ArrayList)
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from taxtables tt inner join freightcurrencies fc on (tt.CurrencyId = fc.freightcurrencyid) where CurrencyId = " + CStr(curId)
                    Dim dr As MySqlDataReader = Await .ExecuteReaderAsync
                    Dim ptlist As New ArrayList
                    Dim p As taxtable

                    While dr.Read
                        p = New taxtable(dr("taxTableID"), dr("taxTablename"), New freightcurrency(dr("CurrencyId"), "", 0, dr!currencysymbol))
                        ptlist.Add(p)
                    End While
                    dr.Close()
                    Return ptlist
                End With
            End If
        Catch ex As Exception

        Finally
            ' A failure completes the Task with Nothing as its result and shows no message.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

End Class
