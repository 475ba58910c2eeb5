' Holds one client invoice term and reads and writes such terms in a MySQL database; a term has an
' id, name, description, day counts and a discount. The text properties store upper case, and the
' constructor sets values through those properties, so rows read back are upper-cased too. Each
' database method goes ahead only when connect() returns True. It then points a new MySqlCommand
' at the shared connection _cn, runs a stored procedure or SQL text, and closes the connection and
' disposes the command in Finally. Add, edit and delete send this instance's property values,
' while the select and search methods build new instances from result rows into an ArrayList.
Imports MySql.Data.MySqlClient
Imports System.Globalization

<Serializable> Public Class clientinvoiceterm
    Private _clientinvoicetermid As Integer
    Private _description As String

    Private _termName As String
    Private _discountDays As Short
    Private _noOfDays As Short
    Private _discount As Decimal


    ''' <summary>
    ''' Every parameter is optional, so New() gives id 0, empty text and zero numbers. The order is
    ''' id, term name, description, number of days, discount days, discount. The reading methods
    ''' pass only the first four by position, which leaves discount days and discount at 0. Text
    ''' goes through the property setters, so "net 30" is kept as "NET 30". Passing Nothing for
    ''' either text parameter throws, because the setter calls ToUpper on it.
    ''' </summary>
    Public Sub New(Optional ByVal pclientinvoicetermid As Integer = 0, Optional ByVal pTermName As String = "", Optional ByVal pdescription As String = "", Optional ByVal pnoOfDays As Short = 0, Optional ByVal pdiscountDays As Short = 0, Optional ByVal pdiscount As Decimal = 0)
        _clientinvoicetermid = pclientinvoicetermid
        Description = pdescription
        DiscountDays = pdiscountDays
        NoOfDays = pnoOfDays
        Discount = pdiscount
        TermName = pTermName
    End Sub

    Public Property clientinvoicetermid() As Integer
        Get
            Return _clientinvoicetermid
        End Get
        Set(value As Integer)
            _clientinvoicetermid = value
        End Set
    End Property
    Public Property TermName() As String
        Get
            Return _termName.ToUpper
        End Get
        Set(ByVal Value As String)
            ' ToUpper with no argument uses the current culture's casing rules, so the stored text
            ' can differ between machines with different culture settings.
            _termName = Value.ToUpper
        End Set
    End Property
    Public Property DiscountDays() As Short
        Get
            Return _discountDays
        End Get
        Set(ByVal Value As Short)
            _discountDays = Value
        End Set
    End Property
    Public Property Description() As String
        Get
            Return _description.ToUpper
        End Get
        Set(ByVal Value As String)
            _description = Value.ToUpper
        End Set
    End Property
    Public Property Discount() As Decimal
        Get
            Return _discount
        End Get
        Set(ByVal Value As Decimal)
            _discount = Value
        End Set
    End Property
    Public Property NoOfDays() As Short
        Get
            Return _noOfDays
        End Get
        Set(ByVal Value As Short)
            _noOfDays = Value
        End Set
    End Property


    ''' <summary>
    ''' Sends only term name, description and number of days. DiscountDays and Discount are not
    ''' passed to the procedure, and the new row's id is not read back into clientinvoicetermid.
    ''' Returns True once the procedure runs, False with a message box if it throws, and False with
    ''' no message when connect() fails.
    ''' </summary>
    Public Function addclientinvoiceterm() As Boolean
        Dim Sqlcomm As New MySqlCommand
        Dim pTermName As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Try
            If connect() = True Then
                With Sqlcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientinvoiceterm"
                    .Parameters.AddWithValue("pTermName", TermName)
                    .Parameters.AddWithValue("pdescription", Description)
                    .Parameters.AddWithValue("pNoOfDays", NoOfDays)
                    .ExecuteNonQuery()
                    ' Returning inside Try still runs Finally, so the connection is closed before
                    ' the caller sees True.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' The check matters because connect() runs before .Connection is assigned; if
            ' connect() throws, the command has no connection to close.
            If Sqlcomm.Connection IsNot Nothing Then Sqlcomm.Connection.Close()
            Sqlcomm.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Splits the search text on spaces and matches each word against the description column with
    ''' LIKE, so a term is returned if its description contains any of the words. Each row becomes a
    ''' term with only id and description set; the other properties keep constructor defaults. Any
    ''' error is swallowed and Nothing is returned, the same as when connect() fails, so callers
    ''' must tell Nothing apart from an empty list.
    ''' </summary>
    Public Function searchclientinvoiceterm(ByVal sql As String) As ArrayList
        Dim Sqlcomm As New MySqlCommand
        Try
            If connect() = True Then
                With Sqlcomm
                    .Connection = _cn
                    Dim tot As String = "", ps As String = "", ss As String = ""
                    Dim fields() = {"clientinvoicetermdescription"}
                    Dim n As Integer = 0
                    ' For "net cash" this builds "clientinvoicetermdescription like @k0) or
                    ' (clientinvoicetermdescription like @k1", with @k0 = "%net%" and @k1 =
                    ' "%cash%". Blank input yields one empty word, bound as "%%".
                    For Each k In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        ' tot is empty for the first word and ") or (" after it; together with the
                        ' "((" and "))" added around the whole string later, this keeps the
                        ' parentheses balanced.
                        ss += tot : ps = ""
                        For Each s In fields
                            ss += ps : ss &= s & " like @k" & n : ps = " or "
                        Next
                        ' Each word is bound as a parameter rather than pasted into the SQL text,
                        ' so quotes in the search text reach the server as data.
                        .Parameters.AddWithValue("@k" & n, "%" & k & "%")
                        n += 1
                        tot = ") or ("
                    Next
                    ' Term rows are joined to shippinglines on shippinglineid, so a term is
                    ' returned only when a matching shipping line row exists.
                    ss = "select * from clientinvoiceterms v, shippinglines s where s.shippinglineid = v.shippinglineid and ((" & ss & "))"
                    .CommandText = ss
                    .CommandType = CommandType.Text
                    Dim tn As New ArrayList, dr As MySqlDataReader
                    dr = .ExecuteReader
                    While dr.Read
                        Dim t As New clientinvoiceterm(dr("clientinvoicetermid"), pdescription:=dr("clientinvoicetermdescription"))
                        tn.Add(t)
                    End While
                    dr.Close()
                    Return tn
                End With
            End If
        Catch ex As Exception

        Finally
            If Sqlcomm.Connection IsNot Nothing Then Sqlcomm.Connection.Close()
            Sqlcomm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Calls the procedure with this instance's clientinvoicetermid as ptermid, so set the id
    ''' first. Results are read from the columns termid, termName, description and NoOfDays.
    ''' </summary>
    Public Function selectclientinvoiceterm() As ArrayList
        Dim Sqlcomm As New MySqlCommand
        Try
            If connect() = True Then
                With Sqlcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectclientinvoiceterm"
                    .Parameters.AddWithValue("ptermid", clientinvoicetermid)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim tn As New ArrayList
                    While dr.Read
                        ' Positional arguments map to id, term name, description and number of
                        ' days; discount days and discount stay 0.
                        Dim t As New clientinvoiceterm(dr("termid"), dr("termName"), dr("description"), dr("NoOfDays"))
                        tn.Add(t)
                    End While
                    dr.Close()

                    Return tn
                End With
            End If
        Catch ex As Exception

        Finally
            If Sqlcomm.Connection IsNot Nothing Then Sqlcomm.Connection.Close()
            Sqlcomm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Returns every row of the table with no filter or ordering, and builds the list the same way
    ''' as selectclientinvoiceterm.
    ''' </summary>
    Public Function selectTerms() As ArrayList
        Dim Sqlcomm As New MySqlCommand
        Try
            If connect() = True Then
                With Sqlcomm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from clientinvoiceterms"
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim tn As New ArrayList
                    While dr.Read
                        Dim t As New clientinvoiceterm(dr("termid"), dr("termName"), dr("description"), dr("NoOfDays"))
                        tn.Add(t)
                    End While
                    dr.Close()

                    Return tn
                End With
            End If
        Catch ex As Exception

        Finally
            If Sqlcomm.Connection IsNot Nothing Then Sqlcomm.Connection.Close()
            Sqlcomm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads the id from the clientinvoicetermid column, whereas selectTerms reads it from termid.
    ''' </summary>
    Public Function selectCheckingclientinvoiceterm() As ArrayList
        Dim Sqlcomm As New MySqlCommand
        Try
            If connect() = True Then
                With Sqlcomm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from clientinvoiceterms where discountDays = 'Current'"
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim tn As New ArrayList
                    While dr.Read
                        Dim t As New clientinvoiceterm(dr("clientinvoicetermid"), dr("termName"), dr("description"), dr("noOfDays"))
                        tn.Add(t)
                    End While
                    dr.Close()

                    Return tn
                End With
            End If
        Catch ex As Exception

        Finally
            If Sqlcomm.Connection IsNot Nothing Then Sqlcomm.Connection.Close()
            Sqlcomm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same as selectCheckingclientinvoiceterm except for the text literal compared in the WHERE
    ''' clause.
    ''' </summary>
    Public Function selectSavingsclientinvoiceterm() As ArrayList
        Dim Sqlcomm As New MySqlCommand
        Try
            If connect() = True Then
                With Sqlcomm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from clientinvoiceterms where discountDays = 'Savings'"
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim tn As New ArrayList
                    While dr.Read
                        Dim t As New clientinvoiceterm(dr("clientinvoicetermid"), dr("termName"), dr("description"), dr("noOfDays"))
                        tn.Add(t)
                    End While
                    dr.Close()

                    Return tn
                End With
            End If
        Catch ex As Exception

        Finally
            If Sqlcomm.Connection IsNot Nothing Then Sqlcomm.Connection.Close()
            Sqlcomm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Updates the row whose id is this instance's clientinvoicetermid, writing term name,
    ''' description and number of days. Unlike add, a failure returns False with no message, so the
    ''' caller must report it.
    ''' </summary>
    Public Function editclientinvoiceterm() As Boolean
        Dim Sqlcomm As New MySqlCommand
        Try
            If connect() = True Then
                With Sqlcomm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editclientinvoiceterm"
                    .Parameters.AddWithValue("ptermid", clientinvoicetermid)
                    .Parameters.AddWithValue("pTermName", TermName)
                    .Parameters.AddWithValue("pdescription", Description)
                    .Parameters.AddWithValue("pNoOfDays", NoOfDays)
                    .ExecuteNonQuery()


                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If Sqlcomm.Connection IsNot Nothing Then Sqlcomm.Connection.Close()
            Sqlcomm.Dispose()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Reports success as 1 and failure as 0 rather than as a Boolean. An error shows its message
    ''' before returning 0, and a failed connect() returns 0 without a message.
    ''' </summary>
    Public Function deleteclientinvoiceterm() As Integer
        Dim Sqlcomm As New MySqlCommand
        Try
            If connect() = True Then
                With Sqlcomm
                    .Connection = _cn

                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteclientinvoiceterm"
                    .Parameters.AddWithValue("pclientinvoicetermid", clientinvoicetermid)
                    .ExecuteNonQuery()

                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            If Sqlcomm.Connection IsNot Nothing Then Sqlcomm.Connection.Close()
            Sqlcomm.Dispose()
        End Try
        Return 0
    End Function
End Class
