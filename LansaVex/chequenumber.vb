''' <summary>
''' Holds a cheque record and moves it to and from MySQL, together with linked norrarix,
''' shippingagent, employee and freightcurrency objects. The add, edit and delete methods send the
''' instance's own property values to stored procedures. searchchequenumber builds a parameterised
''' text search, and the select methods read rows back into new chequenumber instances. Each method
''' calls connect() first, uses the connection _cn only when it returns True, and closes it in
''' Finally. Errors are shown in a message box and reported as False, 0 or Nothing.
''' </summary>
<Serializable>
Public Class chequenumber
    Private _chequenumberid As Integer
    Public Property chequenumberid() As Integer
        Get
            Return _chequenumberid
        End Get
        Set(ByVal Value As Integer)
            _chequenumberid = Value
        End Set
    End Property
    Private _Bank As String
    Public Property Bank() As String
        Get
            Return _Bank
        End Get
        Set(ByVal Value As String)
            _Bank = Value
        End Set
    End Property
    Private _Number As String

    Public Property Number() As String
        Get
            Return _Number
        End Get
        Set(ByVal Value As String)
            _Number = Value
        End Set
    End Property

    ''' <summary>
    ''' addchequenumber and editchequenumber read its norrarixid, so it must be set before either is
    ''' called. The read methods fill it with a norrarix built from the row's norrarixid.
    ''' </summary>
    Private _norrarix As norrarix
    Public Property mynorrarix() As norrarix
        Get
            Return _norrarix
        End Get
        Set(ByVal Value As norrarix)
            _norrarix = Value
        End Set
    End Property

    Private _chequeamount As Decimal
    Public Property chequeamount() As Decimal
        Get
            Return _chequeamount
        End Get
        Set(ByVal Value As Decimal)
            _chequeamount = Value
        End Set
    End Property

    Private _paymentid As Integer
    Public Property paymentid() As Integer
        Get
            Return _paymentid
        End Get
        Set(ByVal Value As Integer)
            _paymentid = Value
        End Set
    End Property
    Private _Transaction As String
    Public Property Transaction() As String
        Get
            Return _Transaction
        End Get
        Set(ByVal Value As String)
            _Transaction = Value
        End Set
    End Property


    Private _chqDate As Date
    Public Property ChqDate() As Date
        Get
            Return _chqDate
        End Get
        Set(ByVal Value As Date)
            _chqDate = Value
        End Set
    End Property

    Private _shippingagent As shippingagent
    Public Property Shippingagent() As shippingagent
        Get
            Return _shippingagent
        End Get
        Set(ByVal Value As shippingagent)
            _shippingagent = Value
        End Set
    End Property

    ''' <summary>
    ''' Exposed through Recipient below. selectChequeTransactions fills it with an employee made
    ''' from the row's name columns.
    ''' </summary>
    Private _recipient As employee

    Private _TransNo As Integer
    Public Property TransNo() As Integer
        Get
            Return _TransNo
        End Get
        Set(ByVal Value As Integer)
            _TransNo = Value
        End Set
    End Property
    Private _Transtype As String
    Public Property Transtype() As String
        Get
            Return _Transtype
        End Get
        Set(ByVal Value As String)
            _Transtype = Value
        End Set
    End Property

    Public Property Recipient() As employee
        Get
            Return _recipient
        End Get
        Set(ByVal Value As employee)
            _recipient = Value
        End Set
    End Property
    ''' <summary>
    ''' An auto-implemented property. selectChequeTransactions sets it from row data holding only a
    ''' currency id and symbol.
    ''' </summary>
    Property Currency As freightcurrency

    ''' <summary>
    ''' Every argument is optional, so callers pass only the leading values they have. The search
    ''' and select methods supply id, number, bank and a norrarix, which leaves paymentid and
    ''' chequeamount at 0, the object references Nothing and the strings empty.
    ''' </summary>
    Public Sub New(Optional ByVal pchequenumberid As Integer = Nothing, Optional pNumber As String = "", Optional pBank As String = "", Optional pnorrarixid As norrarix = Nothing, Optional ppaymentid As Integer = Nothing,
                   Optional pchequeamount As Decimal = Nothing, Optional pAgentName As shippingagent = Nothing, Optional pChqDate As Date = Nothing, Optional ByVal pTransaction As String = "", Optional ByVal pRecipient As employee = Nothing, Optional pTransNo As Integer = 0,
                   Optional pTransType As String = "", Optional pCurrency As freightcurrency = Nothing)
        Me._chequenumberid = pchequenumberid
        Me._Number = pNumber
        Me._Bank = pBank
        Me._norrarix = pnorrarixid
        Me._chequeamount = pchequeamount
        Me._paymentid = ppaymentid
        Me.Shippingagent = pAgentName
        Me.ChqDate = pChqDate
        Me.Transaction = pTransaction
        Me.Recipient = pRecipient
        Me.TransNo = pTransNo
        Me.Transtype = pTransType
        Me.Currency = pCurrency

    End Sub


    ''' <summary>
    ''' Sends the number, the upper-cased bank, the norrarix id, the payment id and the amount.
    ''' ChqDate, Transaction, TransNo, Transtype, the agent, the recipient and the currency are not
    ''' passed by this call. Returns True only when the procedure ran.
    ''' </summary>
    Public Function addchequenumber() As Boolean

        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Dim myTI As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo

        Try
            If connect() = True Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addchequenumber"
                    .Parameters.AddWithValue("pNumber", Number)
                    ' Bank must not be Nothing, and mynorrarix on the next line must be set.
                    ' Either failure is caught and reported as False. The bank name is stored in
                    ' upper case.
                    .Parameters.AddWithValue("pBank", Bank.ToUpper)
                    .Parameters.AddWithValue("pNorrarixid", Me.mynorrarix.norrarixid)
                    .Parameters.AddWithValue("ppaymentid", paymentid)
                    .Parameters.AddWithValue("pchequeamount", chequeamount)
                    .ExecuteNonQuery()
                End With
                Return True

            End If
        Catch ex As Exception

            MsgBox(ex.Message, False)
            Return False

        Finally
            ' Runs after any Return in the Try block. Connection stays Nothing when connect()
            ' failed, so the check keeps Close from being called on it.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
        Return False

    End Function

    ''' <summary>
    ''' Matches each space-separated word against both Bank and Number, and a match in either column
    ''' is enough. A blank search yields a single "%%" parameter, which matches every joined row
    ''' whose Bank or Number is not null.
    ''' </summary>
    Public Function searchchequenumber(sql As String) As ArrayList

        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() = True Then

                With cmd

                    .Connection = _cn
                    Dim wordSep = ""
                    Dim columnSep = ""
                    Dim queries = ""
                    Dim columns = New String() {"Bank", "Number"}
                    Dim i = 0

                    For Each keyword As String In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        queries += wordSep
                        columnSep = ""
                        For Each col As String In columns
                            queries += columnSep + col + " like @k" & i
                            columnSep = " or "
                        Next col
                        .Parameters.AddWithValue("@k" & i, "%" + keyword + "%")
                        i += 1
                        ' Word groups are joined with OR, so adding words widens the result
                        ' instead of narrowing it.
                        wordSep = ") or ("
                    Next keyword
                    ' The comma join is an inner join, so cheques whose norrarixid has no ocean
                    ' house row are never found. For "ABC 12" the filter reads ((Bank like @k0 or
                    ' Number like @k0) or (Bank like @k1 or Number like @k1)), with @k0 = "%ABC%"
                    ' and @k1 = "%12%".
                    queries = "select * from chequenumbers ch, norrarixs oh where oh.norrarixid = ch.norrarixid and ((" + queries + "))"

                    .CommandText = queries
                    .CommandType = CommandType.Text
                    Dim list As New ArrayList()
                    Dim read As MySql.Data.MySqlClient.MySqlDataReader

                    read = .ExecuteReader
                    While read.Read
                        ' Only id, Number, Bank and norrarixid are read from each row, so the
                        ' amount, payment id and other fields of the returned cheques stay at
                        ' their defaults.
                        Dim m As New chequenumber(read.Item("chequenumberid"), read.Item("Number"), read.Item("Bank"), New norrarix(CInt(read.Item("norrarixid"))))

                        list.Add(m)
                    End While
                    read.Close()
                    Return list

                End With

            End If
        Catch ex As Exception

            MsgBox(ex.Message, False)
            ' Nothing means an error or no connection, while no matches gives an empty list.
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads every row of the selectchequenumber procedure into cheques that hold only id, number,
    ''' bank and norrarix id, the same fields the search reads.
    ''' </summary>
    Public Function selectchequenumber() As ArrayList

        Dim read As MySql.Data.MySqlClient.MySqlDataReader
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() = True Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectchequenumber"
                    read = .ExecuteReader
                    Dim list As New ArrayList()
                    While read.Read
                        Dim m As New chequenumber(read.Item("chequenumberid"), read.Item("Number"), read.Item("Bank"), New norrarix(read.Item("norrarixid")))

                        list.Add(m)
                    End While
                    read.Close()
                    Return list
                End With

            End If
        Catch ex As Exception
            ' This Catch has no Return. After the message and the Finally block, control reaches
            ' the Return Nothing below.
            MsgBox(ex.Message)

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Sends Number, Bank and the norrarix id; unlike addchequenumber, the bank is not upper-cased.
    ''' If connect() returns False, control reaches End Function with no Return, so the Boolean
    ''' default False comes back.
    ''' </summary>
    Public Function editchequenumber() As Boolean

        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() = True Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editchequenumber"
                    .Parameters.AddWithValue("pNumber", Number)
                    .Parameters.AddWithValue("pBank", Bank)
                    .Parameters.AddWithValue("pNorrarixid", Me.mynorrarix.norrarixid)

                    .ExecuteNonQuery()

                End With
                Return True

            End If
        Catch ex As Exception

            MsgBox(ex.Message, False)
            Return False

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try

    End Function

    ''' <summary>
    ''' Returns the count that ExecuteNonQuery reports for the procedure, or 0 after an error or a
    ''' failed connect(). A 0 alone does not tell a failure from a call that affected no rows.
    ''' </summary>
    Public Function deletechequenumber() As Integer

        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() = True Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletechequenumber"
                    .Parameters.AddWithValue("pchequenumberid", Me.chequenumberid)
                    Return .ExecuteNonQuery()

                End With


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

    ''' <summary>
    ''' Loads the cheques of the SelectOutGoingCheques procedure for pdate1 to pdate2, passed as
    ''' pDatefrom and pDateto. Only the reader is opened asynchronously; the rows are then read with
    ''' the synchronous Read. The Task's result is the list, or Nothing after an error or a failed
    ''' connect(), and Finally closes the connection once the body has finished.
    ''' </summary>
    Public Async Function selectChequeTransactions(pdate1 As Date, pdate2 As Date) As Task(Of ArrayList)

        Dim read As MySql.Data.MySqlClient.MySqlDataReader
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectOutGoingCheques"
                    .Parameters.AddWithValue("pDatefrom", pdate1)
                    .Parameters.AddWithValue("pDateto", pdate2)
                    read = Await .ExecuteReaderAsync
                    Dim list As New ArrayList()
                    While read.Read
                        ' The procedure must return columns named chequeid, Number, Bankname,
                        ' norrarixid, Clientname, Housebilloflading, payid, chequeamount,
                        ' ShippingLinename, chequedate, transaction, employeename,
                        ' employeeLastName, Transno, TransType, CurrencyId and CurrencySymbol. A
                        ' missing or renamed column throws and ends in the Catch, and so does a
                        ' NULL that cannot convert to the constructor's parameter type.
                        Dim cheque As New chequenumber(read.Item("chequeid"), read.Item("Number"), read.Item("Bankname"), New norrarix(read.Item("norrarixid"),
                                                                                                                                     New client(Nothing, read.Item("Clientname")), "", Nothing, read.Item("Housebilloflading")),
                                                       read.Item("payid"), read.Item("chequeamount"), New shippingagent(Nothing, read.Item("ShippingLinename")), read.Item("chequedate"), read.Item("transaction"),
                                                        New employee(Nothing, read.Item("employeename"), "", "", "", "", "", Nothing, Nothing, "", read.Item("employeeLastName"), read.Item("employeeLastName"), "", "", "", "", "", "", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "", "ON DUTY", Nothing, Nothing, "", Nothing, Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False), read.Item("Transno"),
                                                     read.Item("TransType"), New freightcurrency(read.Item("CurrencyId"), "", Nothing, read.Item("CurrencySymbol")))
                        ' Each cheque added here carries partial nested objects. Its norrarix
                        ' holds the id, a client with only the name, and the Housebilloflading
                        ' value. The shipping agent has only its name, and the currency only its
                        ' id and symbol. The employee is built from employeename and
                        ' employeeLastName, with the latter passed into two neighbouring
                        ' parameters and the literal "ON DUTY" among its arguments.
                        list.Add(cheque)
                    End While
                    read.Close()
                    Return list
                End With

            End If
        Catch ex As Exception

            MsgBox(ex.Message, False)
            Return Nothing

        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
        Return Nothing
    End Function

End Class
