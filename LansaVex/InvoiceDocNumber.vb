' Maps rows of the docs table, each tied to a client invoice, to InvoiceDocNumber objects and
' back. adddoc, editdoc and deletedoc send an instance's fields to stored procedures, while
' searchdoc and selectdoc read rows into new instances collected in an ArrayList. Each method
' builds and disposes its own MySqlCommand, goes on only when connect() returns True, and runs its
' command on the shared _cn connection, which its Finally block closes whether the call worked or
' not.
Imports MySql.Data.MySqlClient
Imports System.Globalization
<Serializable()> Public Class InvoiceDocNumber

    Private _docid As Integer
    Property docid() As Integer
        Get
            Return _docid
        End Get
        Set(ByVal value As Integer)
            _docid = value
        End Set
    End Property
    Private _clientinvoice As clientinvoice
    Property clientinvoice() As clientinvoice
        Get
            Return _clientinvoice
        End Get
        Set(ByVal value As clientinvoice)
            _clientinvoice = value
        End Set
    End Property
    Private _docNumber As String
    Property docNumber() As String
        Get
            Return _docNumber
        End Get
        Set(ByVal value As String)
            _docNumber = value
        End Set
    End Property

    ''' <summary>
    ''' Every argument is optional, so New() gives docid 0, an empty docNumber and no clientinvoice;
    ''' the reading methods pass all three from each row.
    ''' </summary>
    Sub New(Optional ByVal pdocid As Integer = 0, Optional ByVal pdocNumber As String = "",
            Optional ByVal pclientinvoice As clientinvoice = Nothing)
        _docid = pdocid
        _docNumber = pdocNumber
        _clientinvoice = pclientinvoice
    End Sub
    ''' <summary>
    ''' Inserts through the adddoc procedure, sending docNumber upper-cased and the id of the
    ''' attached clientinvoice. An error, such as a missing clientinvoice or docNumber, is shown and
    ''' gives False; a failed connect() also gives False.
    ''' </summary>
    Function adddoc() As Boolean
        Dim _cm As New MySqlCommand
        Dim _ti As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "adddoc"
                    .Parameters.AddWithValue("pdocNumber", docNumber.ToUpper)
                    .Parameters.AddWithValue("pclientinvoiceid", clientinvoice.clientinvoiceid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' The command took _cn as its connection, so this closes the shared connection after
            ' every call; a Return inside the Try still takes effect after this runs.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Returns every doc whose number, client invoice number or client invoice country contains any
    ''' word of sql. Nothing comes back when connect() fails or on any error, including a null sql.
    ''' </summary>
    Function searchdoc(ByVal sql As String) As ArrayList
        Dim _cm As New MySqlCommand
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    Dim secondoperand As String = ""
                    Dim thirdoperand As String = ""
                    Dim sqlcommand As String = ""
                    Dim tofind() As String = {"docdocNumber", "clientinvoicedocNumber", "clientinvoicecountry"}
                    Dim paramindex As Integer = 0

                    ' Extra spaces are dropped. Only a blank sql keeps one empty word, which adds a
                    ' "%%" term that matches every row.
                    For Each sqlstring In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        ' Each word gets its own group, joined by ") or (". For sql "ab 12" the
                        ' text becomes docdocNumber like @p0 or clientinvoicedocNumber like @p0 or
                        ' clientinvoicecountry like @p0) or (docdocNumber like @p1 or ..., with
                        ' @p0 = "%ab%" and @p1 = "%12%".
                        sqlcommand &= secondoperand
                        thirdoperand = ""
                        For Each whereclause In tofind
                            sqlcommand &= thirdoperand & whereclause & " like @p" & paramindex
                            thirdoperand = " or "
                        Next
                        ' One parameter per word serves all three columns, so paramindex moves on
                        ' only after the inner loop.
                        .Parameters.AddWithValue("@p" & paramindex, "%" & sqlstring & "%")
                        paramindex += 1
                        secondoperand = ") or ("
                    Next
                    ' The outer (( and )) close the groups the separators open and shut, and keep
                    ' the whole OR list ANDed with the join condition.
                    sqlcommand = "select * from docs v, clientinvoices s where s.clientinvoiceid = v.clientinvoiceid and ((" & sqlcommand & "))"
                    .CommandText = sqlcommand
                    .CommandType = CommandType.Text
                    Dim ar As New ArrayList
                    Dim rd As MySqlDataReader = .ExecuteReader
                    Do While rd.Read
                        ' clientinvoice holds no address, phone or postcode, so only its id and number are kept.
                        Dim invoicedoc As New InvoiceDocNumber(rd.Item("docid"), rd.Item("docdocNumber"),
                                        New clientinvoice(rd.Item("clientinvoiceid"), pinvoicenumber:=rd.Item("clientinvoicedocNumber")))
                        ar.Add(invoicedoc)
                    Loop
                    rd.Close()
                    Return ar
                End With
            End If
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs selectdoc with InVid passed as pshipid; each clientinvoice built here carries only its
    ''' id. Nothing comes back on error or a failed connect().
    ''' </summary>
    Function selectdoc(ByVal InVid As Integer) As ArrayList
        Dim _cm As New MySqlCommand
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectdoc"
                    .Parameters.AddWithValue("pshipid", InVid)
                    Dim _rd As MySqlDataReader = .ExecuteReader
                    Dim _ar As New ArrayList
                    Do While _rd.Read
                        Dim invoicedoc As New InvoiceDocNumber(_rd.Item("docid"), _rd.Item("docdocNumber"),
                                        New clientinvoice(_rd.Item("clientinvoiceid")))
                        _ar.Add(invoicedoc)
                    Loop
                    _rd.Close()
                    Return _ar
                End With
            End If
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Updates the row for docid. Unlike adddoc, docNumber is sent without upper-casing and no
    ''' message is shown; an error or a failed connect() gives False.
    ''' </summary>
    Function editdoc() As Boolean
        Dim _cm As New MySqlCommand
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editdoc"
                    .Parameters.AddWithValue("pdocid", docid)
                    .Parameters.AddWithValue("pdocNumber", docNumber)
                    .Parameters.AddWithValue("pclientinvoiceid", clientinvoice.clientinvoiceid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Deletes the row for docid and gives 1 once the procedure runs, 0 after a shown error or a
    ''' failed connect().
    ''' </summary>
    Function deletedoc() As Integer
        Dim _cm As New MySqlCommand
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletedoc"
                    .Parameters.AddWithValue("pdocid", docid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return 0
    End Function
End Class
