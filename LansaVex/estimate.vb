' Keeps one estimate's amounts, tax, levy, bank charge, currency and approval tracking in memory,
' and moves them to and from MySQL through stored procedures plus one query built in
' searchestimate. Each data method runs only when connect() returns True. It binds a MySqlCommand
' to _cn, takes its parameters from this instance's own properties, and closes the connection in
' Finally. Exceptions are shown with MsgBox and not rethrown, so callers see Nothing, False or 0
' instead. The instance a method runs on acts as its input: estimateid, client, norrarix or user
' must be set first, and lookups hand back new estimate objects built through the positional
' constructor.
Imports MySql.Data.MySqlClient

''' <summary>
''' Binary serialization of an estimate also serializes its norrarix, client, User and
''' freightcurrency, so those types must be serializable as well.
''' </summary>
<Serializable()>
Public Class estimate
    ''' <summary>
    ''' Names the stored row for editestimate (both overloads), EditestimateDetails,
    ''' addSupplementaryestimate, deleteestimate, selectEstimateBankRate and
    ''' selectestimateCurrencyById, so it must hold a saved id before any of them is called.
    ''' </summary>
    Private _estimateid As Integer
    ''' <summary>
    ''' addestimate and checkestimate_exist send its norrarixid, and totalestimate reads through it
    ''' to oceanmaster. When it is Nothing, those calls throw inside their Try and end in the Catch.
    ''' </summary>
    Private _norrarix As norrarix
    ''' <summary>
    ''' Supplies pclientid to addestimate, selectestimate, selectopenestimate, checkestimate_exist
    ''' and the currency overload of editestimate; that overload also sends its ContactPerson.
    ''' </summary>
    Private _client As client
    ''' <summary>
    ''' estimateamount, totaltax and TotalLevy are stored and sent as they stand; nothing in this
    ''' class derives one from another.
    ''' </summary>
    Private _estimateamount As Decimal
    Private _estimatedate As DateTime
    Private _user As User
    Private _notes As String
    Private _totaltax As Decimal
    Private _TotalLevy As Decimal
    ''' <summary>
    ''' BankRatePercent and BankRate are filled only by selectEstimateBankRate, from the
    ''' BankChargePercent and BankCharge columns. Neither editestimate overload sends them; the
    ''' currency overload takes its bank charge rate as an argument instead.
    ''' </summary>
    Private _BankRatePercent As Decimal
    Private _BankRate As Decimal
    ''' <summary>
    ''' Lookups fill this with a freightcurrency made from a currency symbol alone. The currency
    ''' overload of editestimate sends the currency id passed to it, not this object.
    ''' </summary>
    Private _Currency As freightcurrency
    Private _validityDate As DateTime
    ''' <summary>
    ''' addestimate receives this from the server through an output parameter; editestimate writes
    ''' it back unchanged.
    ''' </summary>
    Private _estimateNumber As String
    Public Property ValidityDate() As DateTime
        Get
            Return _validityDate
        End Get
        Set(ByVal Value As DateTime)
            _validityDate = Value
        End Set
    End Property
    Public Property estimateid() As Integer
        Get
            Return _estimateid
        End Get
        Set(ByVal Value As Integer)
            _estimateid = Value
        End Set
    End Property
    Public Property client() As client
        Get
            Return _client
        End Get
        Set(ByVal Value As client)
            _client = Value
        End Set
    End Property
    Public Property norrarix() As norrarix
        Get
            Return _norrarix
        End Get
        Set(ByVal Value As norrarix)
            _norrarix = Value
        End Set
    End Property
    Public Property estimateamount() As Decimal
        Get
            Return _estimateamount
        End Get
        Set(ByVal Value As Decimal)
            _estimateamount = Value
        End Set
    End Property
    Public Property user() As User
        Get
            Return _user
        End Get
        Set(ByVal Value As User)
            _user = Value
        End Set
    End Property
    Public Property estimatedate() As DateTime
        Get
            Return _estimatedate
        End Get
        Set(ByVal Value As DateTime)
            _estimatedate = Value
        End Set
    End Property
    Public Property notes() As String
        Get
            Return _notes
        End Get
        Set(ByVal Value As String)
            _notes = Value
        End Set
    End Property
    Public Property totaltax() As Decimal
        Get
            Return _totaltax
        End Get
        Set(ByVal Value As Decimal)
            _totaltax = Value
        End Set
    End Property

    Public Property TotalLevy() As Decimal
        Get
            Return _TotalLevy
        End Get
        Set(ByVal Value As Decimal)
            _TotalLevy = Value
        End Set
    End Property

    Public Property BankRatePercent() As Decimal
        Get
            Return _BankRatePercent
        End Get
        Set(ByVal Value As Decimal)
            _BankRatePercent = Value
        End Set
    End Property
    Public Property BankRate() As Decimal
        Get
            Return _BankRate
        End Get
        Set(ByVal Value As Decimal)
            _BankRate = Value
        End Set
    End Property
    Public Property Currency() As freightcurrency
        Get
            Return _Currency
        End Get
        Set(ByVal Value As freightcurrency)
            _Currency = Value
        End Set
    End Property
    Public Property EstimateNumber() As String
        Get
            Return _estimateNumber
        End Get
        Set(ByVal Value As String)
            _estimateNumber = Value
        End Set
    End Property

    ''' <summary>
    ''' These four figures have no constructor parameter, so they stay 0 until assigned. Only the
    ''' currency overload of editestimate sends them.
    ''' </summary>
    Public Property FreightMarkupBuying As Decimal
    Public Property FreightMarkupSelling As Decimal
    Public Property ProfitShareToAgent As Decimal
    Public Property FreightMargin As Decimal
    ''' <summary>
    ''' QuoteRequestDate through Remarks are saved only by EditestimateDetails, while QtyInvoice is
    ''' saved only by the currency overload of editestimate.
    ''' </summary>
    Public Property QuoteRequestDate As DateTime
    Public Property DateSent As DateTime
    Public Property Approved As Boolean
    Public Property ReasonNotApproved As String
    Public Property Remarks As String
    Public Property QtyInvoice As Boolean

    ''' <summary>
    ''' Every parameter is optional, and callers skip them with empty commas, so this order is the
    ''' contract: position 10 is pBankRate and 11 is pBankRatePercent, the reverse of the property
    ''' order. An omitted DateTime becomes DateTime.MinValue, strings default to empty and numbers
    ''' to 0. Some values go straight to fields and others through setters; since each setter only
    ''' stores its value, both routes end the same.
    ''' </summary>
    Sub New(Optional ByVal pestimateid As Integer = 0, Optional ByVal pestimateamount As Decimal = 0, Optional ByVal pnorrarix As norrarix = Nothing, Optional ByVal pclient As client = Nothing, Optional ByVal puser As User = Nothing, Optional ByVal pestimatedate As DateTime = Nothing, Optional ByVal pnotes As String = "", Optional ByVal ptotaltax As Decimal = 0, Optional ByVal pTotalLevy As Decimal = 0, Optional pBankRate As Decimal = 0, Optional ByVal pBankRatePercent As Decimal = 0, Optional pCurrency As freightcurrency = Nothing, Optional ByVal pValidity As DateTime = Nothing, Optional ByVal pEstimateNumber As String = "", Optional quoteRequestDate As DateTime = Nothing, Optional dateSent As DateTime = Nothing, Optional approved As Boolean = False, Optional reasonNotApproved As String = "", Optional remarks As String = "", Optional pQtyInvoice As Boolean = False)
        Me.QuoteRequestDate = quoteRequestDate
        Me.DateSent = dateSent
        Me.Approved = approved
        Me.ReasonNotApproved = reasonNotApproved
        Me.Remarks = remarks
        _estimateid = pestimateid
        _estimateamount = pestimateamount
        _norrarix = pnorrarix
        _client = pclient
        _user = puser
        _estimatedate = pestimatedate
        _totaltax = ptotaltax
        TotalLevy = pTotalLevy
        BankRate = pBankRate
        BankRatePercent = pBankRatePercent
        Currency = pCurrency
        ValidityDate = pValidity
        EstimateNumber = pEstimateNumber
        QtyInvoice = pQtyInvoice

    End Sub

    ''' <summary>
    ''' The server assigns both the id and the estimate number through output parameters;
    ''' norrarix, client and user must be set, or the NullReferenceException is shown and Nothing
    ''' is returned.
    ''' </summary>
    Public Function addestimate() As estimate
        Dim cmd As New MySqlCommand
        Dim ft As Globalization.TextInfo
        ft = New Globalization.CultureInfo("en-US", False).TextInfo
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addestimate"

                    ' Only the norrarix, client and user ids go in. Amount, dates, tax and notes
                    ' are not part of this insert; editestimate sends them for an existing id.
                    .Parameters.AddWithValue("phouseid", norrarix.norrarixid)
                    .Parameters.AddWithValue("pclientid", client.clientid)
                    .Parameters.AddWithValue("puserid", user.userid)
                    'Estimate number was added. 04/13/2021
                    .Parameters.Add("pestimatenumber", MySqlDbType.VarChar)
                    ' Both output parameters are declared without a value. ExecuteNonQuery fills
                    ' their Value from the procedure, so they are read only after that call.
                    .Parameters("pestimatenumber").Direction = ParameterDirection.Output
                    .Parameters.Add("pestimateid", MySqlDbType.Int32)
                    .Parameters("pestimateid").Direction = ParameterDirection.Output
                    .ExecuteNonQuery()

                    ' The 13 commas skip twelve parameters, putting the id at position 1 and the
                    ' estimate number at position 14 (pEstimateNumber). The instance addestimate
                    ' ran on is not updated, so the new id exists only on the returned object.
                    Dim est As New estimate(.Parameters("pestimateid").Value, , , , , , , , , , , , , .Parameters("pestimatenumber").Value)
                    Return est
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            ' Finally runs on every exit, including the Return inside Try and the one in Catch, so
            ' the connection is closed after each call.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached only when connect() returns False, because every path through the Try either
        ' returns or is caught.
        Return Nothing
    End Function


    ''' <summary>
    ''' sql is a phrase of search words, not SQL text. Each word is sent as a parameter value, and
    ''' any % or _ it holds acts as a LIKE wildcard. A Nothing argument makes sql.Trim throw, which
    ''' is caught and returns Nothing.
    ''' </summary>
    Public Function searchestimate(ByVal sql As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then

                With cmd
                    .Connection = _cn
                    Dim wordSep As String = ""
                    Dim f_or As String = ""
                    Dim sqlText As String = ""
                    ' The three entries give each word three LIKE tests.
                    ' estimatenorrarix.norrarixid is used as a column name exactly as written.
                    Dim fields() As String = {"estimate", "estimatenorrarix.norrarixid", "estimatefax"}
                    Dim wordIndex As Integer = 0
                    ' Extra spaces are dropped. Only an empty search string gives an empty word,
                    ' and "%%" then matches every row whose field is not null.
                    For Each wrd In If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                        ' On the first word wordSep is still empty, so no ") or (" is put before
                        ' the first group; from then on it joins the groups.
                        sqlText &= wordSep
                        ' Reset for every word, so the first field of each group has no leading "
                        ' or ".
                        f_or = ""
                        For Each field In fields
                            sqlText &= f_or
                            ' Each word gets its own group of LIKE tests over all three fields.
                            ' For "ab cd" the text becomes "select * from estimates where
                            ' ((estimate like @word0 or estimatenorrarix.norrarixid like
                            ' @word0 or estimatefax like @word0) or (estimate like @word1 or
                            ' ...))", so a row matches if any word matches any field.
                            sqlText &= field & " like @word" & wordIndex
                            f_or = " or "
                        Next
                        ' Word k binds to @wordk because the index follows wordIndex, and the
                        ' percent signs make it a contains-match. For example, "ab" becomes %ab%
                        ' and matches any value with ab anywhere in it.
                        .Parameters.AddWithValue("@word" & wordIndex, "%" & wrd & "%")
                        wordIndex += 1
                        wordSep = ") or ("

                    Next
                    ' The outer "((" and "))" pair with the ") or (" separators. One word gives
                    ' ((x or y or z)), and two give ((x or y or z) or (x or y or z)), so the
                    ' parentheses stay balanced for any word count.
                    sqlText = "select * from estimates where ((" & sqlText & "))"
                    .CommandText = sqlText
                    .CommandType = CommandType.Text

                    Dim arlestimates As New ArrayList
                    Dim rdr As MySqlDataReader = .ExecuteReader

                    Do While rdr.Read
                        ' Only estimateId is copied; every other field of each result keeps its
                        ' constructor default.
                        Dim qte As New estimate(rdr("estimateId"))
                        arlestimates.Add(qte)
                    Loop
                    rdr.Close()

                    Return arlestimates
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing

    End Function

    ''' <summary>
    ''' Sends the current client's id and adds one estimate per returned row. Each item is built
    ''' with no arguments, so the list's Count reflects the rows while each item holds only default
    ''' values.
    ''' </summary>
    Public Function selectestimate() As ArrayList

        Dim cmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() = True Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectestimate"
                    ' client must be set, or the NullReferenceException is shown and Nothing is
                    ' returned.
                    .Parameters.AddWithValue("pclientid", client.clientid)

                    rdr = .ExecuteReader
                    Dim arlestimate As New ArrayList

                    Do While rdr.Read
                        Dim pestimate As New estimate
                        arlestimate.Add(pestimate)
                    Loop
                    rdr.Close()
                    Return arlestimate
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Works like selectestimate but is keyed by the ocean master id reached through norrarix; each
    ''' row adds one default-valued estimate.
    ''' </summary>
    Public Function totalestimate() As ArrayList

        Dim cmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() = True Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "totalestimates"
                    ' Needs norrarix and its oceanmaster to be set; otherwise the
                    ' NullReferenceException is shown and Nothing is returned.
                    .Parameters.AddWithValue("pmasterid", norrarix.oceanmaster.oceanmasterid)

                    rdr = .ExecuteReader
                    Dim arlestimate As New ArrayList

                    Do While rdr.Read
                        Dim pestimate As New estimate
                        arlestimate.Add(pestimate)
                    Loop
                    rdr.Close()
                    Return arlestimate
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Same pattern as selectestimate with a different procedure. The list length equals the number
    ''' of rows for the client's id, and the items carry defaults only.
    ''' </summary>
    Public Function selectopenestimate() As ArrayList

        Dim cmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() = True Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectopenestimates"
                    .Parameters.AddWithValue("pclientid", client.clientid)

                    rdr = .ExecuteReader
                    Dim arlestimate As New ArrayList

                    Do While rdr.Read
                        Dim pestimate As New estimate
                        arlestimate.Add(pestimate)
                    Loop
                    rdr.Close()
                    Return arlestimate
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Needs both client and norrarix set. An empty list means the procedure returned no rows for
    ''' that pair, so callers can test Count for existence.
    ''' </summary>
    Public Function checkestimate_exist() As ArrayList
        Dim cmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() = True Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "checkestimate_exist"
                    .Parameters.AddWithValue("pclientid", client.clientid)
                    .Parameters.AddWithValue("phseid", norrarix.norrarixid)
                    rdr = .ExecuteReader
                    Dim arlestimate As New ArrayList

                    Do While rdr.Read
                        Dim pestimate As New estimate
                        arlestimate.Add(pestimate)
                    Loop
                    rdr.Close()
                    Return arlestimate
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Takes no input from this instance. The column read as "norrarix.norrarixid" must come back
    ''' from the procedure under that exact name, or the reader throws and Nothing is returned.
    ''' </summary>
    Public Function selectpackageestimate() As ArrayList

        Dim cmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() = True Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpackageestimate"

                    rdr = .ExecuteReader
                    Dim arlestimate As New ArrayList

                    Do While rdr.Read
                        ' Blank positions 5 to 7 skip user, date and notes, so tax lands in
                        ' position 8, ptotaltax. The norrarix and client get only their ids.
                        Dim pestimate As New estimate(rdr("estimateId"), rdr("amount"), New norrarix(rdr("norrarix.norrarixid")), New client(rdr("clientid")), , , , rdr("tax"))
                        arlestimate.Add(pestimate)
                    Loop
                    rdr.Close()
                    Return arlestimate
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing

    End Function

    ''' <summary>
    ''' Reads by estimateid. If several rows come back the last one wins, and with none the result
    ''' stays Nothing.
    ''' </summary>
    Public Function selectEstimateBankRate() As estimate

        Dim cmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Try
            If connect() = True Then

                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectEstimateBankRate"
                    .Parameters.AddWithValue("pEstimateID", estimateid)
                    rdr = .ExecuteReader
                    Dim est As estimate = Nothing
                    Do While rdr.Read
                        ' Positions 10 to 12 carry BankCharge into BankRate, BankChargePercent
                        ' into BankRatePercent, and a currency holding only its symbol. Passing
                        ' Nothing for the date gives DateTime.MinValue.
                        est = New estimate(rdr("estimateId"), 0, Nothing, Nothing, Nothing, Nothing, "", 0, 0, rdr("BankCharge"), rdr("BankChargePercent"), New freightcurrency(Nothing, "", 0, rdr("CurrencySymbol")))
                    Loop
                    rdr.Close()
                    Return est
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing

    End Function

    ''' <summary>
    ''' Writes this instance's header values to the row named by estimateid and returns True once
    ''' ExecuteNonQuery succeeds. Return Nothing in the Catch converts to False for a Boolean. When
    ''' connect() fails, the function ends without a Return and also gives False.
    ''' </summary>
    Public Function editestimate() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editestimate"

                    .Parameters.AddWithValue("pestimateid", estimateid)
                    .Parameters.AddWithValue("pestimatedate", estimatedate)
                    .Parameters.AddWithValue("pnotes", notes)
                    .Parameters.AddWithValue("pestimateamount", estimateamount)
                    .Parameters.AddWithValue("ptotaltax", totaltax)
                    .Parameters.AddWithValue("ptotalLevy", TotalLevy)
                    .Parameters.AddWithValue("pValidityDate", ValidityDate)
                    .Parameters.AddWithValue("pEstimateNumber", EstimateNumber)


                    .ExecuteNonQuery()

                    Return True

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
    ''' Updates the same row as the other overload and also sends client, contact person, user, the
    ''' four freight and profit figures and QtyInvoice. Currency id, rate, withholding tax and bank
    ''' charge rate come from the arguments rather than from fields.
    ''' </summary>
    Public Function editestimate(ByVal curID As Integer, ByVal curRate As Decimal,
                                 ByVal whtax As Decimal, ByVal bnkChrg As Decimal) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editestimateCurrencyDravaVik"

                    .Parameters.AddWithValue("pestimateid", estimateid)
                    .Parameters.AddWithValue("pestimatedate", estimatedate)
                    .Parameters.AddWithValue("pValiditydate", ValidityDate)
                    .Parameters.AddWithValue("pnotes", notes)
                    ' client and user are dereferenced here, so both must be set; otherwise the
                    ' exception message is shown and the result is False.
                    .Parameters.AddWithValue("pContactPerson", client.ContactPerson)
                    .Parameters.AddWithValue("pClientID", client.clientid)
                    .Parameters.AddWithValue("pestimateamount", estimateamount)
                    .Parameters.AddWithValue("ptotalLevy", TotalLevy)
                    .Parameters.AddWithValue("ptotaltax", totaltax)
                    .Parameters.AddWithValue("puserid", user.userid)
                    .Parameters.AddWithValue("pCurrencyid", curID)
                    .Parameters.AddWithValue("pcurrencyRate", curRate)
                    .Parameters.AddWithValue("pwht", whtax)
                    .Parameters.AddWithValue("pBankChargeRate", bnkChrg)
                    .Parameters.AddWithValue("pFreightMarkupBuying", FreightMarkupBuying)
                    .Parameters.AddWithValue("pFreightMarkupSelling", FreightMarkupSelling)
                    .Parameters.AddWithValue("pProfitShareToAgent", ProfitShareToAgent)
                    .Parameters.AddWithValue("pFreightMargin", FreightMargin)
                    .Parameters.AddWithValue("pQtyInvoice", QtyInvoice)

                    .ExecuteNonQuery()

                    Return True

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
    ''' Saves only the approval tracking fields for estimateid, using the Input-suffixed names the
    ''' procedure's parameters carry. The False results follow the same rules as editestimate.
    ''' </summary>
    Public Function EditestimateDetails() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "UpdateEstimateDetails"
                    .Parameters.AddWithValue("quoteRequestDateInput", QuoteRequestDate)
                    .Parameters.AddWithValue("dateSentInput", DateSent)
                    .Parameters.AddWithValue("approvedInput", Approved)
                    .Parameters.AddWithValue("reasonNotApprovedInput", ReasonNotApproved)
                    .Parameters.AddWithValue("remarksInput", Remarks)
                    .Parameters.AddWithValue("estimateIdInput", estimateid)

                    .ExecuteNonQuery()

                    Return True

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
    ''' Flags the row given by estimateid with supp; this instance keeps no copy of the flag.
    ''' </summary>
    Public Function addSupplementaryestimate(ByVal supp As Boolean) As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addsupplementaryestimate"

                    .Parameters.AddWithValue("pestimateid1", estimateid)
                    .Parameters.AddWithValue("psupplementary", supp)

                    .ExecuteNonQuery()

                    Return True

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
    ''' The bill of lading string goes to the procedure unchanged, and each result carries only its
    ''' estimateid.
    ''' </summary>
    Public Function selectestimatebybilloflading(ByVal hsebilloflading As String) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectestimatesbyBillofLading"
                    .Parameters.AddWithValue("pbilloflading", hsebilloflading)
                    Dim arlestimates As New ArrayList
                    Dim rdr As MySqlDataReader = .ExecuteReader
                    Do While rdr.Read
                        Dim po As New estimate(rdr("estimateid"))
                        arlestimates.Add(po)
                    Loop
                    rdr.Close()
                    Return arlestimates
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns the last row read, or Nothing when estimateid has no row.
    ''' </summary>
    Public Function selectestimateCurrencyById() As estimate
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectestimateCurrencyById"
                    .Parameters.AddWithValue("pEstimateId", estimateid)

                    Dim est As estimate = Nothing

                    Dim rdr As MySqlDataReader = .ExecuteReader
                    Do While rdr.Read
                        ' The norrarix gets its id at position 1 and HouseBillofLading at position
                        ' 5. The client gets id and name. With positions 5 to 7 blank, tax lands
                        ' in totaltax.
                        est = New estimate(rdr("estimateId"), rdr("amount"),
                                           New norrarix(rdr("norrarixid"), Nothing, "", Nothing,
                                                          rdr("HouseBillofLading")),
                                           New client(rdr("clientid"), rdr("ClientName")),
                                           , , , rdr("tax"))
                    Loop
                    rdr.Close()
                    Return est
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Sends the two dates and the client id. This is the one lookup here that fills nearly every
    ''' field, including the approval tracking fields and QtyInvoice.
    ''' </summary>
    Public Function selectestimateList(ByVal adate1 As Date, ByVal adate2 As Date, ByVal clid As Integer) As ArrayList
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectEstimatesbyIntervalClient"

                    .Parameters.AddWithValue("pdate1", adate1)
                    .Parameters.AddWithValue("pdate2", adate2)
                    .Parameters.AddWithValue("pClientId", clid)

                    Dim rdr As MySqlDataReader = .ExecuteReader
                    Dim arlestimates As New ArrayList
                    Do While rdr.Read
                        ' Only estimateamount and totaltax are tested for DBNull and mapped to 0.
                        ' IIf evaluates both arms, and that works because reading a column never
                        ' throws. A null in another column, such as estimatedate or Validity,
                        ' fails its conversion; the message is then shown and Nothing is returned.
                        ' Positions 9 to 11 are blank, so TotalLevy, BankRate and BankRatePercent
                        ' stay 0.
                        Dim po As New estimate(rdr("estimateid"), IIf(rdr("estimateamount") Is DBNull.Value, 0, rdr("estimateamount")),
                                               New norrarix(rdr("norrarixid"),
                                                              New client(rdr("clientid"), rdr("clientname")),
                                                              "", New OceanMaster(, , , , rdr("billoflading"), , , , , , , , , , , , , , rdr("containernumber"), , , , , , , , , , , rdr("jobType")),
                                                              rdr("housebilloflading")),
                                               New client(rdr("clientid"), rdr("clientname")),
                                               New User(, rdr("FullName"),
                                                        , , , , , True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False),
                                                        rdr("estimatedate"), rdr("estimatenotes"), IIf(rdr("totaltax") Is DBNull.Value, 0, rdr("totaltax")), , , ,
                                               New freightcurrency(Nothing, "", 0, rdr("CurrencySymbol")),
                                               rdr("Validity"), rdr("EstimateNumber"), rdr("QuoteRequestDate"), rdr("DateSent"), rdr("Approved"), rdr("ReasonNotApproved"), rdr("Remarks"), rdr("QtyInvoice"))
                        ' The client is built twice from the same id and name, once inside the
                        ' norrarix and once for the estimate, giving two separate objects.
                        arlestimates.Add(po)
                    Loop
                    rdr.Close()
                    Return arlestimates
                End With
            End If

        Catch ex As Exception
            ' This Catch has no Return, so control leaves Finally and reaches the Return Nothing
            ' below.
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Returns 1 after the procedure runs and 0 when it throws. When connect() is False, the
    ''' function ends without a Return and yields the Integer default, so 0 covers both failures.
    ''' </summary>
    Public Function deleteestimate() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteestimate"
                    .Parameters.AddWithValue("pestimateid", estimateid)

                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' The reader is opened asynchronously, but rows are read synchronously. estid keeps the estNo
    ''' of the last row read, stays 0 when there are no rows, and Return Nothing also gives 0 for a
    ''' Task(Of Integer).
    ''' </summary>
    Public Async Function CheckMarketingEstimate() As Task(Of Integer)
        Dim cmd As New MySqlCommand
        Dim rdr As MySqlDataReader
        Dim estid As Integer

        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectMarketingEstimates"
                    rdr = Await .ExecuteReaderAsync
                    Do While rdr.Read
                        ' Each row overwrites estid, so with three rows only the third estNo is
                        ' returned.
                        estid = rdr("estNo")
                    Loop
                    rdr.Close()
                    Return estid
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
        End Try
        Return Nothing
    End Function
End Class
